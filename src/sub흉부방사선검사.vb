' Binds the chest radiography part of an exam form to an ExamGeneralModel through ISetModel:
' LoadModel copies model fields into the controls, SetModel copies them back, ValidModel checks
' them, and Clear empties the controls. The shot-type combo decides whether the reading-request
' combo is in use, and only type "4" (Full Pacs) enables it, validates it and stores it. Reading
' results are picked from a popup whose spread and key handlers look up the code with GetItem,
' fill the popup's text and value, and close it.
Imports cspCommClass
Imports tallaLia.Models
Imports cspModels.Enums
Imports System.ComponentModel.DataAnnotations
Imports ConvenientLib
Public Class sub흉부방사선검사
    Implements ISetModel(Of ExamGeneralModel)

    Public Event PopUpEditKeyPress(sender As Object, e As KeyPressEventArgs)
    Public Event CustomEnter(sender As Object, e As EventArgs)

    Sub New()
        InitializeComponent()
        AddComboBoxItems()
        FocusTest(Me)
    End Sub

    ''' <summary>
    ''' Validation reads the model's fields, not the controls, so the model must already hold the
    ''' current input for the check to match the screen. Each check runs only while its control is
    ''' enabled and stops at the first failure, handing that control to errorCallback.
    ''' </summary>
    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        '촬영구분 체크
        If 흉부방사선검사촬영구분.CmbEnabled Then
            If Not ValidateModule.ValidNumericAndNonNegative(general.F_Shotgubun, "흉부방사선검사 촬영구분", 0, 0) Then
                errorCallback(흉부방사선검사촬영구분.cmbvalue1)
                Return False
            End If
        End If

        'Full Pacs 선택시 판독 의뢰 유무 값 체크
        If 흉부방사선검사판독의뢰여부.CmbEnabled Then
            ' The reading-request flag matters only for Full Pacs, matching CommitModel, which
            ' blanks it for other shot types.
            If general.F_Shotgubun = "4" Then
                If Not ValidateModule.ValidNumericAndNonNegative(general.F_Pandogexist, "흉부방사선검사 판독의뢰여부", 0, 0) Then
                    errorCallback(흉부방사선검사판독의뢰여부.cmbvalue1)
                    Return False
                End If
            End If

        End If

        If 흉부방사선검사판독결과.PopEnabled Then
            If Not ValidateModule.ValidNumericAndNonNegative(general.F_Pandogresult, "흉부방사선검사 판독결과", 0, 0) Then
                errorCallback(흉부방사선검사판독결과.txtValue1)
                Return False
            End If
        End If


        Return True
    End Function

    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel

        CommitModel(general)
        Return True
    End Function

    ''' <summary>
    ''' For example, shot type "2" stores an empty reading-request value even if that combo still
    ''' shows a choice.
    ''' </summary>
    Private Sub CommitModel(general As ExamGeneralModel)
        general.F_Shotgubun = 흉부방사선검사촬영구분.CmbValue
        general.F_Pandogexist = If(general.F_Shotgubun = "4", 흉부방사선검사판독의뢰여부.CmbValue, "")
        general.F_Pandogresult = 흉부방사선검사판독결과.PopUpText
    End Sub

    ''' <summary>
    ''' The popup text is looked up from the stored code with GetItem, because the model keeps only
    ''' the code.
    ''' </summary>
    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        흉부방사선검사촬영구분.CmbValue = general.F_Shotgubun
        흉부방사선검사판독의뢰여부.CmbValue = general.F_Pandogexist
        흉부방사선검사판독결과.Value1 = general.F_Pandogresult
        흉부방사선검사판독결과.PopUpText = GetItem(흉부방사선검사판독결과, general.F_Pandogresult).Text

        Return True
    End Function

    Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        흉부방사선검사촬영구분.CmbValue = Nothing
        흉부방사선검사판독의뢰여부.CmbValue = Nothing
        흉부방사선검사판독결과.PopUpText = Nothing
        흉부방사선검사판독결과.Value1 = Nothing
    End Sub

    Private Sub AddComboBoxItems()
        흉부방사선검사촬영구분.AddCmbItem("1", "1. 직촬(14X14)", "직촬(14X14)")
        흉부방사선검사촬영구분.AddCmbItem("2", "2. 직촬(14X17)", "직촬(14X17)")
        흉부방사선검사촬영구분.AddCmbItem("3", "3. cr/ dr", "cr/ dr")
        흉부방사선검사촬영구분.AddCmbItem("4", "4. Full Pacs", "Full Pacs")
        흉부방사선검사촬영구분.AddCmbItem("5", "5. 미촬영", "미촬영")

        흉부방사선검사판독의뢰여부.AddCmbItem("1", "1. 유", "유")
        흉부방사선검사판독의뢰여부.AddCmbItem("2", "2. 무", "무")

        흉부방사선검사판독결과2.AddCmbItem("01", "01. 정상", "01")
        흉부방사선검사판독결과2.AddCmbItem("02", "02. 사진불량", "02")
        흉부방사선검사판독결과2.AddCmbItem("03", "03. 비활동성", "03")
        흉부방사선검사판독결과2.AddCmbItem("07", "07. 폐결핵의증", "07")
        흉부방사선검사판독결과2.AddCmbItem("08", "08. 비결핵성질환", "08")
        흉부방사선검사판독결과2.AddCmbItem("09", "09. 순환기계질환", "09")
        흉부방사선검사판독결과2.AddCmbItem("10", "10. 진단미정", "10")
        흉부방사선검사판독결과2.AddCmbItem("11", "11. 미촬영", "11")
        흉부방사선검사판독결과2.AddCmbItem("12", "12. 유질환자", "12")
        흉부방사선검사판독결과2.AddCmbItem("13", "13. 비활동성 폐결핵", "13")
        흉부방사선검사판독결과2.AddCmbItem("80", "80. 비결핵성질환, 진단미정", "80")
        흉부방사선검사판독결과2.AddCmbItem("83", "83. 비결핵성질환, 비활동성", "83")
        흉부방사선검사판독결과2.AddCmbItem("87", "87. 비결핵성질환, 폐걸핵의증", "87")
        흉부방사선검사판독결과2.AddCmbItem("89", "89. 비결핵성질환, 순환기계질환", "89")
        흉부방사선검사판독결과2.AddCmbItem("90", "90. 순환기계질환, 진단미정", "90")
        흉부방사선검사판독결과2.AddCmbItem("93", "93. 순환기계질환, 비활동성", "93")
        흉부방사선검사판독결과2.AddCmbItem("97", "97. 순환기계질환, 폐걸핵의증", "97")
    End Sub

    ''' <summary>
    ''' Passes the combo's Enter on to whoever listens to CustomEnter.
    ''' </summary>
    Private Sub 흉부방사선검사판독결과_Enter(sender As Object, e As EventArgs) Handles 흉부방사선검사판독결과2.Enter
        RaiseEvent CustomEnter(sender, e)

    End Sub
    Friend Sub SetResultValue(value As String)
        흉부방사선검사판독결과2.CmbValue = value
    End Sub

    ''' <summary>
    ''' Pads the typed code to two digits so that a numeric 7 selects item "07".
    ''' </summary>
    Private Sub 흉부방사선검사판독결과_TextValue1_EditValueChanged(sender As Object, e As EventArgs) Handles 흉부방사선검사판독결과2.TextValue1EditValueChanged
        Dim edit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)

        흉부방사선검사판독결과2.CmbValue = Format(edit.EditValue, "00")
    End Sub

    ''' <summary>
    ''' Clicking or pressing a key in the spread picks the row's code, fills the popup and closes
    ''' it.
    ''' </summary>
    Private Sub ToolThoraxGubun1_CustomSprSpread_CellClick(tagValue As String, sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles ToolThoraxGubun1.CustomSprSpreadCellClick
        PanJeungGetItem(tagValue, True)
    End Sub

    Private Sub ToolThoraxGubun1_CustomButtenClick(sender As Object, e As EventArgs) Handles ToolThoraxGubun1.CustomButtenClick
        흉부방사선검사판독결과.Close()
    End Sub

    ''' <summary>
    ''' Keeps the popup text in step with a code typed straight into its value box.
    ''' </summary>
    Private Sub 흉부방사선검사판독결과1_TextValue1EditValueChanged(sender As Object, e As EventArgs) Handles 흉부방사선검사판독결과.TextValue1EditValueChanged
        Dim edit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)

        Dim item = GetItem(흉부방사선검사판독결과, CStr(edit.EditValue))

        흉부방사선검사판독결과.PopUpText = item.Text
    End Sub
    Private Sub ToolThoraxGubun1_CustomSprSpreadKeyDown(tagValue As String, sender As Object, e As KeyEventArgs) Handles ToolThoraxGubun1.CustomSprSpreadKeyDown
        PanJeungGetItem(tagValue, True)
    End Sub

    Private Sub 흉부방사선검사판독결과1_PopupEditKeyPress(tagValue As String, sender As Object, e As KeyPressEventArgs) Handles 흉부방사선검사판독결과.PopupEditKeyPress
        PanJeungGetItem(tagValue, True)
    End Sub

    ''' <summary>
    ''' Writes both the shown text and the value from the same GetItem result, so the two cannot
    ''' disagree. When closed is True the popup is closed as well.
    ''' </summary>
    Private Sub PanJeungGetItem(code As String, Optional closed As Boolean = False)
        Dim item = GetItem(흉부방사선검사판독결과, code)

        흉부방사선검사판독결과.PopUpText = item.Text
        흉부방사선검사판독결과.Value1 = item.Value

        If closed Then 흉부방사선검사판독결과.Close()
    End Sub

    ''' <summary>
    ''' Enables the reading-request combo only for Full Pacs ("4"), matching ValidModel and
    ''' CommitModel.
    ''' </summary>
    Private Sub 흉부방사선검사촬영구분_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles 흉부방사선검사촬영구분.ComboBoxEditValueChanged

        Dim isVisible = 흉부방사선검사촬영구분.CmbValue = "4"
        흉부방사선검사판독의뢰여부.AllEnabled = isVisible
    End Sub

    ''' <summary>
    ''' Since ValidModel checks only enabled controls, passing False here also turns off their
    ''' validation. It sets the reading-request combo directly, regardless of the current shot type.
    ''' </summary>
    Public Sub SetConditionEnabled(isEnabled As Boolean)
        흉부방사선검사촬영구분.CmbEnabled = isEnabled
        흉부방사선검사판독결과.PopEnabled = isEnabled
        흉부방사선검사판독의뢰여부.CmbEnabled = isEnabled
    End Sub
End Class
