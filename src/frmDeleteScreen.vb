' Hosts one of two delete panels inside pnlBody, chosen by the type passed to the constructor. On
' Load the matching panel is created through its lazy property and told to load its data. The
' select-all button forwards to that same panel. The delete button calls the panel's Delete and,
' only when it returns True, sets the public _isDelete flag and closes the form so the caller can
' read the flag.
Imports tallaLia.Models
Imports DevExpress.XtraEditors
Imports cspModCommon.modCommon

Public Class frmDeleteScreen
    Private _isLoaded As Boolean = False
    Private _info As CombinedSearchKind
    Private _gumJin As New Models.ExamGumJinModel
    Private _type As DeleteGumjinType
    ''' <summary>
    ''' Stays False when the form is closed with cmdExit or when Delete returns False.
    ''' </summary>
    Public _isDelete As Boolean = False

    Public Sub New(info As CombinedSearchKind, gumjin As Models.ExamGumJinModel, type As DeleteGumjinType)
        InitializeComponent()
        _info = info
        _gumJin = gumjin
        _type = type
    End Sub

    ''' <summary>
    ''' Leaves _info and _type unset, so _gumJin keeps the empty model created at its declaration.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private _일반검진 As GeneralDelete
    Private ReadOnly Property 일반검진 As GeneralDelete
        Get
            ' The panel is built only on first access and reused afterwards.
            ' LockWindowUpdate(Me.Handle) stops the form repainting while the panel is added, and
            ' IntPtr.Zero turns repainting back on.
            If _일반검진 Is Nothing Then
                LockWindowUpdate(Me.Handle)

                _일반검진 = New GeneralDelete(_info, _gumJin)
                _일반검진.Dock = DockStyle.Fill
                _일반검진.BackColor = Color.Transparent

                SetFocusBorderColorEvents(_일반검진)
                pnlBody.Controls.Add(_일반검진)

                LockWindowUpdate(IntPtr.Zero)
            End If

            Return _일반검진
        End Get
    End Property
    Private _암검진 As CancerDelete
    Private ReadOnly Property 암검진 As CancerDelete
        Get
            ' Same lazy pattern as the other panel, with the same repaint lock around adding it.
            If _암검진 Is Nothing Then
                LockWindowUpdate(Me.Handle)

                _암검진 = New CancerDelete(_info, _gumJin)
                _암검진.Dock = DockStyle.Fill
                _암검진.BackColor = Color.Transparent
                SetFocusBorderColorEvents(_암검진)
                pnlBody.Controls.Add(_암검진)

                LockWindowUpdate(IntPtr.Zero)
            End If
            Return _암검진
        End Get
    End Property

    ''' <summary>삭제 버튼 클릭</summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' A _type that matches neither case does nothing, and the form stays open.
        Select Case _type
            Case DeleteGumjinType.일반검진
                If 일반검진.Delete() = False Then Exit Sub
                _isDelete = True
                Me.Close()
            Case DeleteGumjinType.암검진
                If 암검진.Delete() Then
                    _isDelete = True
                    Me.Close()
                End If
        End Select
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmDeleteScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGumjinKind()
        _isLoaded = True
    End Sub

    Private Sub LoadGumjinKind()
        Select Case _type
            Case DeleteGumjinType.일반검진
                일반검진.LoadGeneral()
            Case DeleteGumjinType.암검진
                암검진.LoadCancer()
        End Select
    End Sub

    Private Sub btnAllSelect_Click(sender As Object, e As EventArgs) Handles btnAllSelect.Click
        Select Case _type
            Case DeleteGumjinType.일반검진
                일반검진.AllCheckedGeneral()
            Case DeleteGumjinType.암검진
                암검진.AllCheckedCancer()
        End Select
    End Sub
End Class
