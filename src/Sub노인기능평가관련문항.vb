' Binds ten yes/no combo controls on a user control to the matching fields of a questionnaire
' model. The constructor fills every combo with the same two items after the designer has built
' the controls. LoadModel copies model values onto the screen, and SetModel copies the screen back
' into the model. ValidModel checks the model's fields rather than the controls, so choices made
' on screen are only seen after SetModel has copied them over.
Imports tallaLia.Models
Imports cspModCommon

Public Class Sub노인기능평가관련문항
    Implements ISetModel(Of ExamGenQuestionnaireModel)

    ''' <summary>
    ''' AddComboBoxItems must run after InitializeComponent, because the ToolItems controls it fills
    ''' are created there and would still be Nothing before that call.
    ''' </summary>
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        AddComboBoxItems()

    End Sub
    ''' <summary>
    ''' Only the current selections are reset to Nothing; the combo items added in the constructor
    ''' stay, and the model is left untouched.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGenQuestionnaireModel).Clear
        ToolItems1.CmbValue = Nothing
        ToolItems2.CmbValue = Nothing
        ToolItems3_1.CmbValue = Nothing
        ToolItems3_2.CmbValue = Nothing
        ToolItems3_3.CmbValue = Nothing
        ToolItems3_4.CmbValue = Nothing
        ToolItems3_5.CmbValue = Nothing
        ToolItems3_6.CmbValue = Nothing
        ToolItems4.CmbValue = Nothing
        ToolItems5.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Items are checked in a fixed order (1, 2, 3-1 to 3-6, 4, 5), and the check stops at the
    ''' first enabled control whose model field is empty. That item's message is shown, and its
    ''' combo is handed to errorCallback so the caller can act on it, such as by focusing it.
    ''' Disabled controls are skipped whatever their field holds. For example, with item 2 disabled
    ''' and both Noin2 and Noin3_1 empty, only the 3-1 message appears.
    ''' </summary>
    Public Function ValidModel(question As ExamGenQuestionnaireModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).ValidModel

        If ToolItems1.CmbEnabled AndAlso question.Noin1.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 1 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems1.cmb)
            Return False
        ElseIf ToolItems2.CmbEnabled AndAlso question.Noin2.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 2 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems2.cmb)
            Return False
        ElseIf ToolItems3_1.CmbEnabled AndAlso question.Noin3_1.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-1 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_1.cmb)
            Return False
        ElseIf ToolItems3_2.CmbEnabled AndAlso question.Noin3_2.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-2 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_2.cmb)
            Return False
        ElseIf ToolItems3_3.CmbEnabled AndAlso question.Noin3_3.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-3 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_3.cmb)
            Return False
        ElseIf ToolItems3_4.CmbEnabled AndAlso question.Noin3_4.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-4 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_4.cmb)
            Return False
        ElseIf ToolItems3_5.CmbEnabled AndAlso question.Noin3_5.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-5 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_5.cmb)
            Return False
        ElseIf ToolItems3_6.CmbEnabled AndAlso question.Noin3_6.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 3-6 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3_6.cmb)
            Return False
        ElseIf ToolItems4.CmbEnabled AndAlso question.Noin4.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 4 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems4.cmb)
            Return False
        ElseIf ToolItems5.CmbEnabled AndAlso question.Noin5.IsEmpty Then
            modCommon.Msg("문진표(일반) 노인기능평가 관련 문항 5 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems5.cmb)
            Return False
        Else
            Return True

        End If
    End Function

    ''' <summary>
    ''' Nothing is validated here, and the result is always True, so callers run ValidModel on the
    ''' model separately.
    ''' </summary>
    Public Function SetModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).SetModel

        CommitModel(question)
        Return True
    End Function
    ''' <summary>
    ''' Each field is overwritten one-to-one with its control's value, including Nothing for an
    ''' unselected or cleared combo, and disabled controls are copied too.
    ''' </summary>
    Private Sub CommitModel(question As ExamGenQuestionnaireModel)
        question.Noin1 = ToolItems1.CmbValue
        question.Noin2 = ToolItems2.CmbValue
        question.Noin3_1 = ToolItems3_1.CmbValue
        question.Noin3_2 = ToolItems3_2.CmbValue
        question.Noin3_3 = ToolItems3_3.CmbValue
        question.Noin3_4 = ToolItems3_4.CmbValue
        question.Noin3_5 = ToolItems3_5.CmbValue
        question.Noin3_6 = ToolItems3_6.CmbValue
        question.Noin4 = ToolItems4.CmbValue
        question.Noin5 = ToolItems5.CmbValue
    End Sub
    ''' <summary>
    ''' Uses the same control-to-field pairing as CommitModel in reverse, so a load followed by a
    ''' commit leaves the fields as they were; always returns True.
    ''' </summary>
    Public Function LoadModel(q As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).LoadModel
        ToolItems1.CmbValue = q.Noin1
        ToolItems2.CmbValue = q.Noin2
        ToolItems3_1.CmbValue = q.Noin3_1
        ToolItems3_2.CmbValue = q.Noin3_2
        ToolItems3_3.CmbValue = q.Noin3_3
        ToolItems3_4.CmbValue = q.Noin3_4
        ToolItems3_5.CmbValue = q.Noin3_5
        ToolItems3_6.CmbValue = q.Noin3_6
        ToolItems4.CmbValue = q.Noin4
        ToolItems5.CmbValue = q.Noin5

        Return True
    End Function
    ''' <summary>
    ''' Every control gets the same pair of entries, code "1" for yes and "2" for no. Each entry
    ''' also carries a numbered display text and a short label.
    ''' </summary>
    Private Sub AddComboBoxItems()
        Dim ic = ToolItems1
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems2
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_1
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_2
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_3
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_4
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_5
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems3_6
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")

        ic = ToolItems4
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
        ic = ToolItems5
        ic.AddCmbItem("1", "1. 예", "예")
        ic.AddCmbItem("2", "2. 아니요", "아니요")
    End Sub


End Class
