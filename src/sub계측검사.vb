' Binds the measurement part of the exam screen to an ExamGeneralModel. That part covers height,
' weight, BMI, waist, vision, hearing and blood pressure. LoadModel fills the editors from the
' model, SetModel copies the editors back through CommitModel, and Clear empties them. ValidModel
' checks the model's values, not the editors, so it reflects on-screen input only after SetModel
' has run. BMI is recomputed from weight and height whenever those editors change or lose focus,
' and its unit label shows a category from GetBMIResult.
Imports System.Windows.Forms

Imports tallaLia.Models

Public Class sub계측검사
    Implements ISetModel(Of ExamGeneralModel)

    ''' <summary>
    ''' The hearing combos are filled only after InitializeComponent, because the controls do not
    ''' exist before that call.
    ''' </summary>
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        AddComboBoxItems()
    End Sub


    ''' <summary>
    ''' Checks run in screen order and stop at the first failure, returning False. The failing
    ''' editor goes to errorCallback so the caller can point the user at it, which means at most one
    ''' problem is reported per call.
    ''' </summary>
    Private Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        '01.검사 - 자동영역 - 계측
        If ValidateModule.ValidNumericAndNonNegative(general.A_Height, "신장", 1, 300) = False Then
            errorCallback(계측검사신장.txtValue1)
            Return False
        End If

        If ValidateModule.ValidNumericAndNonNegative(general.A_Weight, "체중", 1, 500) = False Then
            errorCallback(계측검사체중.txtValue1)
            Return False
        End If

        If ValidateModule.ValidNumericAndNonNegative(general.A_Waist, "허리둘레", 1, 999.9) = False Then
            errorCallback(계측검사허리둘레.txtValue1)
            Return False
        End If

        If ValidateModule.ValidNumericAndNonNegative(general.A_LVision, "시력(좌)", 0.1, 2.5) = False Then
            errorCallback(계측검사시력좌.txtValue1)
            Return False
        End If

        If ValidateModule.ValidNumericAndNonNegative(general.A_RVision, "시력(우)", 0.1, 2.5) = False Then
            errorCallback(계측검사시력우.txtValue1)
            Return False
        End If

        '*청력검사 콤보박스 에러반환 추가.
        If ValidateModule.ValidNumericAndNonNegative(general.A_LHearing, "청력(좌)") = False Then
            errorCallback(계측검사청력좌.txtValue1)
            Return False
        End If

        If ValidateModule.ValidNumericAndNonNegative(general.A_RHearing, "청력(우)") = False Then
            errorCallback(계측검사청력우.txtValue1)
            Return False
        End If

        ' Blood pressure is checked only while the maximum editor is enabled, which
        ' SetConditionEnabled decides; when it is disabled, validation succeeds whatever the
        ' pressure fields hold.
        If 계측검사혈압Max.TxtEnabled1 = True AndAlso 계측검사혈압Max.TxtEnabled1 = True Then
            ' A value below 1, empty or non-numeric counts as not entered, so a maximum of 0 fails
            ' here. With both present, the maximum must exceed the minimum: 120/80 passes, while
            ' 80/80 fails with the third message. The result of ErrMsg becomes the return value.
            If general.A_PressureMax < 1 OrElse (StringModule.IsEmpty(general.A_PressureMax)) OrElse (IsNumeric(general.A_PressureMax) = False) Then
                errorCallback(계측검사혈압Max.txtValue1)
                Return ErrMsg("혈압(최고)을 입력하세요.")
            ElseIf general.A_PressureMin < 1 OrElse (StringModule.IsEmpty(general.A_PressureMin)) OrElse (IsNumeric(general.A_PressureMin) = False) Then
                errorCallback(계측검사혈압Min.txtValue1)
                Return ErrMsg("혈압(최저)을 입력하세요.")
            ElseIf general.A_PressureMax <= general.A_PressureMin Then
                errorCallback(계측검사혈압Max.txtValue1)
                Return ErrMsg($"최고 혈압이 최저 혈압보다 같거나 작습니다. {vbCrLf}혈압을 다시 확인하십시오.")
            End If

            Return True
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Copies the editors into the model without validating and always reports success.
    ''' </summary>
    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        '화면상의 컨트롤 데이터를 모델로 저장합니다.

        CommitModel(general)
        Return True
    End Function

    ''' <summary>
    ''' BMI is stored as displayed in its editor rather than recalculated. Vision and hearing status
    ''' come only from the right-side controls' check values.
    ''' </summary>
    Private Sub CommitModel(general As ExamGeneralModel)
        '01.검사 - 자동영역 - 계측
        general.A_Height = ParseDecimal(계측검사신장.Value1)
        general.A_Weight = ParseDecimal(계측검사체중.Value1)
        general.A_Bmi = ParseDecimal(계측검사체질량지수.Value1)
        general.A_Waist = ParseDecimal(계측검사허리둘레.Value1)
        general.A_VisionStatus = 계측검사시력우.ChkValue1
        general.A_LVision = ParseDecimal(계측검사시력좌.Value1)
        general.A_RVision = ParseDecimal(계측검사시력우.Value1)
        general.A_LHearing = 계측검사청력좌.CmbValue
        general.A_RHearing = 계측검사청력우.CmbValue
        general.A_HearingStatus = 계측검사청력우.ChkValue1
        ' Blood pressure is parsed as whole numbers, while the other measurements are parsed as
        ' decimals.
        general.A_PressureMax = ParseInteger(계측검사혈압Max.Value1)
        general.A_PressureMin = ParseInteger(계측검사혈압Min.Value1)
    End Sub

    ''' <summary>
    ''' Returns False only for Nothing. The BMI editor is filled from CalculateBMI on the stored
    ''' weight and height rather than from A_Bmi.
    ''' </summary>
    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        If general Is Nothing Then
            Return False
        End If

        '01.검사 - 자동영역 - 계측
        계측검사신장.Value1 = ConvertEmpty(general.A_Height)
        계측검사체중.Value1 = ConvertEmpty(general.A_Weight)
        계측검사체질량지수.Value1 = ConvertEmpty(CalculateBMI(general.A_Weight, general.A_Height))
        계측검사허리둘레.Value1 = ConvertEmpty(general.A_Waist)
        계측검사시력우.ChkValue1 = (general.A_VisionStatus)
        계측검사시력좌.Value1 = ConvertEmpty(general.A_LVision)
        계측검사시력우.Value1 = ConvertEmpty(general.A_RVision)
        계측검사청력좌.CmbValue = ConvertEmpty(general.A_LHearing)
        계측검사청력우.CmbValue = ConvertEmpty(general.A_RHearing)
        계측검사청력우.ChkValue1 = (general.A_HearingStatus)
        계측검사혈압Max.Value1 = ConvertEmpty(general.A_PressureMax)
        계측검사혈압Min.Value1 = ConvertEmpty(general.A_PressureMin)

        Return True
    End Function

    ''' <summary>
    ''' Resets every value and both check states; the hearing combos keep their item lists.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        계측검사신장.Value1 = Nothing
        계측검사체중.Value1 = Nothing
        계측검사체질량지수.Value1 = Nothing
        계측검사허리둘레.Value1 = Nothing
        계측검사시력우.ChkValue1 = Nothing
        계측검사시력우.Value1 = Nothing
        계측검사시력좌.Value1 = Nothing
        계측검사청력좌.CmbValue = Nothing
        계측검사청력우.CmbValue = Nothing
        계측검사청력우.ChkValue1 = Nothing
        계측검사혈압Max.Value1 = Nothing
        계측검사혈압Min.Value1 = Nothing
    End Sub

#Region "Method"
    ''' <summary>
    ''' Both hearing combos get the same three codes; CommitModel stores the selected code, which
    ''' ValidModel then checks as numeric.
    ''' </summary>
    Private Sub AddComboBoxItems()
        계측검사청력좌.AddCmbItem("1", "1. 정상", "정상")
        계측검사청력좌.AddCmbItem("2", "2. 질환의심", "질환의심")
        계측검사청력좌.AddCmbItem("3", "3. 측정불가", "측정불가")

        계측검사청력우.AddCmbItem("1", "1. 정상", "정상")
        계측검사청력우.AddCmbItem("2", "2. 질환의심", "질환의심")
        계측검사청력우.AddCmbItem("3", "3. 측정불가", "측정불가")
    End Sub
#End Region

#Region "Events"
#Region "신장과 체중으로 자동 계산(체질량지수)"
    ''' <summary>
    ''' Recomputes BMI when height or weight loses focus, but only when both hold text; CDec raises
    ''' an exception if either text is not a number.
    ''' </summary>
    Private Sub Bmi_Leave(sender As Object, e As EventArgs) Handles 계측검사신장.Leave, 계측검사체중.Leave
        If Not (String.IsNullOrWhiteSpace(계측검사신장.Value1)) AndAlso Not (String.IsNullOrWhiteSpace(계측검사체중.Value1)) Then
            계측검사체질량지수.Value1 = CalculateModule.CalculateBMI(CDec(계측검사체중.Value1), CDec(계측검사신장.Value1)).ToString
        End If
    End Sub

    ''' <summary>
    ''' Here the sender is the BMI editor itself. The unit label is hidden when the BMI is empty or
    ''' "0", otherwise it shows the category for the parsed value.
    ''' </summary>
    Private Sub 계측검사체질량지수_TextValue1_EditValueChanged(sender As Object, e As EventArgs) Handles 계측검사체질량지수.TextValue1EditValueChanged
        Dim TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If Not (String.IsNullOrWhiteSpace(계측검사신장.Value1)) AndAlso Not (String.IsNullOrWhiteSpace(계측검사체중.Value1)) Then
            계측검사체질량지수.Value1 = CalculateModule.CalculateBMI(CDec(계측검사체중.Value1), CDec(계측검사신장.Value1)).ToString
        End If
        Dim 체질량지수_empty = If(StringModule.IsEmpty(TextEdit.EditValue) OrElse TextEdit.EditValue = "0", True, False)
        계측검사체질량지수.LbUnitVisible = Not 체질량지수_empty
        Dim bmiValue = ConvertModule.ParseDecimal(계측검사체질량지수.Value1)
        Dim bmiResult = ConvertModule.GetBMIResult(bmiValue)
        계측검사체질량지수.LbunitText = bmiResult
    End Sub

    Private Sub 계측검사체질량지수_TextValue1EditLeave(sender As Object, e As EventArgs) Handles 계측검사체질량지수.TextValue1EditLeave
        If Not (String.IsNullOrWhiteSpace(계측검사신장.Value1)) AndAlso Not (String.IsNullOrWhiteSpace(계측검사체중.Value1)) Then
            계측검사체질량지수.Value1 = CalculateModule.CalculateBMI(CDec(계측검사체중.Value1), CDec(계측검사신장.Value1)).ToString
        End If
    End Sub

    ''' <summary>
    ''' Shared by the height and weight editors, so the empty-or-"0" test below looks at whichever
    ''' input just changed, not at the BMI editor.
    ''' </summary>
    Private Sub 계측검사체중_TextValue1EditValueChanged(sender As Object, e As EventArgs) Handles 계측검사신장.TextValue1EditValueChanged, 계측검사체중.TextValue1EditValueChanged
        Dim TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)

        If Not (String.IsNullOrWhiteSpace(계측검사신장.Value1)) AndAlso Not (String.IsNullOrWhiteSpace(계측검사체중.Value1)) Then
            계측검사체질량지수.Value1 = CalculateModule.CalculateBMI(CDec(계측검사체중.Value1), CDec(계측검사신장.Value1)).ToString
        End If
        Dim 체질량지수_empty = If(StringModule.IsEmpty(TextEdit.EditValue) OrElse TextEdit.EditValue = "0", True, False)
        계측검사체질량지수.LbUnitVisible = Not 체질량지수_empty
        Dim bmiValue = ConvertModule.ParseDecimal(계측검사체질량지수.Value1)
        Dim bmiResult = ConvertModule.GetBMIResult(bmiValue)
        계측검사체질량지수.LbunitText = bmiResult
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' The two blood pressure editors are switched together, and the BMI editor is always left
    ''' disabled because its value is computed.
    ''' </summary>
    Public Sub SetConditionEnabled(isEnabled As Boolean)
        계측검사혈압Max.TxtEnabled1 = isEnabled
        계측검사혈압Min.TxtEnabled1 = isEnabled

        계측검사체질량지수.TxtEnabled1 = False
    End Sub

End Class
