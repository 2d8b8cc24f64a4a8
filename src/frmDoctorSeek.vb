' Doctor picker dialog: SpreadSeek1 loads the list on Load and again on btnSearch. A double-click
' or key event stores the chosen DoctorModel in the public _doctor and closes the form. The caller
' reads _doctor afterwards; on a new instance it stays Nothing if the form was closed without a
' pick.
Imports cspModCommon.CsString
Imports cspModCommon
Imports cspModCommon.Kind
Imports DevExpress.XtraEditors.Mask.MaskSettings
Imports tallaLia.Models


Public Class frmDoctorSeek

    Public _doctor As DoctorModel
    Dim _isLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SpreadSeek1_SpreadFindDoctor_CellDoubleClick(doctor As DoctorModel) Handles SpreadSeek1.SpreadFindDoctor_CellDoubleClick
        _doctor = Nothing
        _doctor = doctor
        Close()
    End Sub

    Private Sub SpreadSeek1_SpreadFindDoctor_KeyDown(doctor As DoctorModel) Handles SpreadSeek1.SpreadFindDoctor_KeyDown
        _doctor = Nothing
        _doctor = doctor
        Close()
    End Sub

    Private Sub frmDoctorSeek_Load(sender As Object, e As EventArgs) Handles Me.Load
        SpreadSeek1.ListLoad()
        Me._isLoaded = True
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        SpreadSeek1.ListLoad()
    End Sub
End Class
