' Implements a nine-question depression screening panel in which each answer is worth 0 to 3
' points, so the total ranges from 0 to 27. Whenever an answer changes, the total is recomputed,
' shown as text and mapped to one of four evaluation bands. Save copies the controls into an
' ExamDepressionModel through SaveCommit, optionally validates it with ValidModel, then hands it
' to ExamDepressionRepository. LoadModel runs Clear first, then fills the controls from the record
' linked to the same ExamInjukModel.Auto key.
Imports tallaLia.Models
Imports cspModCommon

Public Class Sub정신건강검사

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        ToolScore.LbunitText = "      점"
        ToolEvaluation.LbunitText = Nothing
        ToolResult9.LbunitText = Nothing
        AddComboBoxItems()
    End Sub

    ''' <summary>
    ''' Resets every answer, the evaluation, the item-9 result and the guide status. The score label
    ''' is set to Nothing rather than back to the padded unit text the constructor shows.
    ''' </summary>
    Public Sub Clear()
        ToolItems1.CmbValue = Nothing
        ToolItems2.CmbValue = Nothing
        ToolItems3.CmbValue = Nothing
        ToolItems4.CmbValue = Nothing
        ToolItems5.CmbValue = Nothing
        ToolItems6.CmbValue = Nothing
        ToolItems7.CmbValue = Nothing
        ToolItems8.CmbValue = Nothing
        ToolItems9.CmbValue = Nothing
        ToolScore.LbunitText = Nothing
        ToolEvaluation.LbunitText = Nothing
        ToolEvaluation.CmbValue = Nothing
        ToolResult9.LbunitText = Nothing
        ToolResult9.CmbValue = Nothing
        ToolGuideStatus.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Validation runs only when onValidError is supplied; without it the model is saved unchecked.
    ''' The result is a Boolean returned as Object: False when validation fails and nothing is
    ''' written, True after the repository call.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing) As Object
        Dim isValid = onValidError IsNot Nothing
        Dim depression As New ExamDepressionModel
        SaveCommit(inJuk, depression)
        If isValid AndAlso Not ValidModel(depression, onValidError) Then
            Return False
        End If
        ExamDepressionRepository.Save(depression)
        Return True
    End Function

    ''' <summary>
    ''' Both the insert and update user come from the current Main.MUsrR.ID, and the record is keyed
    ''' by inJuk.Auto. Score is recomputed from the selected items, not taken from the score label.
    ''' </summary>
    Public Sub SaveCommit(inJuk As ExamInjukModel, depression As ExamDepressionModel)
        depression.Eiauto = inJuk.Auto
        depression.InUser = Main.MUsrR.ID
        depression.UpUser = Main.MUsrR.ID
        depression.Item1 = ToolItems1.CmbValue
        depression.Item2 = ToolItems2.CmbValue
        depression.Item3 = ToolItems3.CmbValue
        depression.Item4 = ToolItems4.CmbValue
        depression.Item5 = ToolItems5.CmbValue
        depression.Item6 = ToolItems6.CmbValue
        depression.Item7 = ToolItems7.CmbValue
        depression.Item8 = ToolItems8.CmbValue
        depression.Item9 = ToolItems9.CmbValue
        ' Stored as text, for example "14".
        depression.Score = CalculateTotalScore()
        depression.Evaluation = ToolEvaluation.CmbValue
        depression.Item9Result = ToolItems9.CmbValue
        depression.GuideStatus = ToolGuideStatus.CmbValue
    End Sub

    ''' <summary>
    ''' Returns False, with the controls already cleared, when no record exists for inJuk.Auto.
    ''' </summary>
    Public Function LoadModel(inJuk As ExamInjukModel) As Object
        Clear()
        Dim depression As ExamDepressionModel = ExamDepressionRepository.FindByEiAuto(inJuk.Auto)
        If depression Is Nothing Then
            Return False
        End If
        ToolItems1.CmbValue = depression.Item1
        ToolItems2.CmbValue = depression.Item2
        ToolItems3.CmbValue = depression.Item3
        ToolItems4.CmbValue = depression.Item4
        ToolItems5.CmbValue = depression.Item5
        ToolItems6.CmbValue = depression.Item6
        ToolItems7.CmbValue = depression.Item7
        ToolItems8.CmbValue = depression.Item8
        ToolItems9.CmbValue = depression.Item9
        ' Shows the stored score with the same padding and unit format the change handler uses.
        ToolScore.LbunitText = $"     {depression.Score} 점"
        ToolEvaluation.CmbValue = depression.Evaluation
        ToolResult9.CmbValue = depression.Item9Result
        ' The result label copies the display text of the restored ToolResult9 selection.
        ToolResult9.LbunitText = ToolResult9.cmbGetItem.Text
        ToolGuideStatus.CmbValue = depression.GuideStatus
        Return True
    End Function

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. Only enabled combos are checked,
    ''' and a disabled item may be left empty. Evaluation and the item-9 result are not checked. On
    ''' failure a message is shown and errorCallback receives the control of the offending entry.
    ''' </summary>
    Public Function ValidModel(depression As ExamDepressionModel, errorCallback As Action(Of Control)) As Boolean
        If ToolItems1.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item1) Then
            Msg("정신건강검사(추가검진) 1 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems1.cmb)
            Return False
        End If

        If ToolItems2.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item2) Then
            Msg("정신건강검사(추가검진) 2 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems2.cmb)
            Return False
        End If

        If ToolItems3.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item3) Then
            Msg("정신건강검사(추가검진) 3 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems3.cmb)
            Return False
        End If

        If ToolItems4.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item4) Then
            Msg("정신건강검사(추가검진) 4 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems4.cmb)
            Return False
        End If

        If ToolItems5.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item5) Then
            Msg("정신건강검사(추가검진) 5 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems5.cmb)
            Return False
        End If

        If ToolItems6.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item6) Then
            Msg("정신건강검사(추가검진) 6 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems6.cmb)
            Return False
        End If

        If ToolItems7.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item7) Then
            Msg("정신건강검사(추가검진) 7 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems7.cmb)
            Return False
        End If

        If ToolItems8.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item8) Then
            Msg("정신건강검사(추가검진) 8 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems8.cmb)
            Return False
        End If

        If ToolItems9.CmbEnabled AndAlso StringModule.IsEmpty(depression.Item9) Then
            Msg("정신건강검사(추가검진) 9 번째 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolItems9.cmb)
            Return False
        End If

        If ToolGuideStatus.CmbEnabled AndAlso StringModule.IsEmpty(depression.GuideStatus) Then
            Msg("정신건강검사(추가검진) 안내 여부를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            ' For guide status the callback receives cmbvalue1 rather than cmb.
            errorCallback(ToolGuideStatus.cmbvalue1)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds the Data value attached to each item's selected entry, which AddComboBoxItems sets to 0
    ''' through 3. Nine answers therefore sum to between 0 and 27, returned as a string.
    ''' </summary>
    Private Function CalculateTotalScore() As String
        Dim totalScore As Integer = 0

        totalScore += ToolItems1.CmbGetItem.Data
        totalScore += ToolItems2.CmbGetItem.Data
        totalScore += ToolItems3.CmbGetItem.Data
        totalScore += ToolItems4.CmbGetItem.Data
        totalScore += ToolItems5.CmbGetItem.Data
        totalScore += ToolItems6.CmbGetItem.Data
        totalScore += ToolItems7.CmbGetItem.Data
        totalScore += ToolItems8.CmbGetItem.Data
        totalScore += ToolItems9.CmbGetItem.Data

        Return totalScore.ToString()
    End Function

    Private Sub AddComboBoxItems()
        ' The arguments are code, display text and data. The code is what CmbValue stores and what
        ' SaveCommit persists; the numeric data is what CalculateTotalScore sums.
        ToolItems1.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems1.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems1.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems1.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems2.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems2.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems2.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems2.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems3.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems3.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems3.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems3.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems4.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems4.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems4.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems4.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems5.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems5.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems5.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems5.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems6.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems6.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems6.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems6.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems7.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems7.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems7.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems7.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems8.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems8.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems8.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems8.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        ToolItems9.AddCmbItem("1", "1. 전혀 아니다(0점)", 0)
        ToolItems9.AddCmbItem("2", "2. 여러날 동안(1점)", 1)
        ToolItems9.AddCmbItem("3", "3. 일주일 이상(2점)", 2)
        ToolItems9.AddCmbItem("4", "4. 거의 매일(3점)", 3)

        '우울 평가
        ToolEvaluation.AddCmbItem("1", "1. 우울증상없음", "우울증상없음")
        ToolEvaluation.AddCmbItem("2", "2. 가벼운우울", "가벼운우울")
        ToolEvaluation.AddCmbItem("3", "3. 중간정도의우울", "중간정도의우울")
        ToolEvaluation.AddCmbItem("4", "4. 심한우울", "심한우울")

        '결과9
        ToolResult9.AddCmbItem("1", "1. 전혀아니다", "전혀아니다")
        ToolResult9.AddCmbItem("2", "2. 여러날동안", "여러날동안")
        ToolResult9.AddCmbItem("3", "3. 일주일이상", "일주일이상")
        ToolResult9.AddCmbItem("4", "4. 거의매일", "거의매일")

        '안내 여부
        ToolGuideStatus.AddCmbItem("1", "1. 예", "예")
        ToolGuideStatus.AddCmbItem("2", "2. 아니오", "아니오")
    End Sub

    '콤보박스 선택 시 점수계산 및 검사결과 작성
    Private Sub ToolItems1_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems1.ChangedCmbValue, ToolItems2.ChangedCmbValue, ToolItems3.ChangedCmbValue, ToolItems4.ChangedCmbValue, ToolItems5.ChangedCmbValue, ToolItems6.ChangedCmbValue, ToolItems7.ChangedCmbValue, ToolItems8.ChangedCmbValue, ToolItems9.ChangedCmbValue
        Dim totalScore As String = CalculateTotalScore()
        ToolScore.LbunitText = $"     {totalScore} 점"

        ' Only the label is updated here; ToolResult9's own selected value is left unchanged.
        ToolResult9.LbunitText = ToolItems9.CmbGetItem.Text

        '점수 구간에 따라 평가 설정
        If totalScore <= 4 Then
            ToolEvaluation.CmbValue = "1"
        ElseIf totalScore <= 9 Then
            ToolEvaluation.CmbValue = "2"
        ElseIf totalScore <= 19 Then
            ToolEvaluation.CmbValue = "3"
        ElseIf totalScore <= 27 Then
            ToolEvaluation.CmbValue = "4"
        End If

        ' The evaluation label shows the display text of the band just chosen, for example "2.
        ' 가벼운우울".
        ToolEvaluation.LbunitText = ToolEvaluation.cmbGetItem.Text
    End Sub
End Class
