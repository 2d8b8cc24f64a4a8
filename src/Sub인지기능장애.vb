' Drives a 15-question cognitive screening form. Each question is a combo box scored 0, 1 or 2,
' and the total decides a two-way evaluation. Any answer change recomputes the total and
' pre-selects the evaluation. Save copies the form into a new ExamCoglmpModel through SetModel,
' optionally runs ValidModel, then hands the model to ExamCoglmpRepository. LoadModel reverses the
' flow. Model fields Item10 to Item15 map crosswise to ToolItems11/10, 13/12 and 15/14. SetModel,
' LoadModel and ValidModel all share that pairing and must be changed together.
Imports tallaLia.Models
Imports cspModCommon.modCommon

Public Class Sub인지기능장애
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' Sets the unit label to a bare "점" suffix so the score field shows only the unit until
        ' the first answer change writes a total into it. The combo lists are filled last, after
        ' the designer controls exist.
        ToolScore.LbunitText = "      점"
        ToolEvaluation.LbunitText = Nothing
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        AddComboBoxItems()
    End Sub
    ''' <summary>
    ''' Resets every answer, the evaluation and both labels. ToolScore.Value1 is not touched here,
    ''' so LoadModel overwrites it only when a record is found.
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
        ToolItems10.CmbValue = Nothing
        ToolItems11.CmbValue = Nothing
        ToolItems12.CmbValue = Nothing
        ToolItems13.CmbValue = Nothing
        ToolItems14.CmbValue = Nothing
        ToolItems15.CmbValue = Nothing
        ToolScore.LbunitText = Nothing
        ToolEvaluation.CmbValue = Nothing
        ToolEvaluation.LbunitText = Nothing
    End Sub

    'Model Save 용도 ...2024.03.11
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing) As Object
        ' Validation runs only when the caller supplies a callback. Without one, the model is
        ' saved even with blank answers.
        Dim isvalid As Boolean = onValidError IsNot Nothing
        ' A new model is built on every call rather than loaded, so the repository receives a
        ' fresh object carrying Eiauto as its link to the exam record.
        Dim coglmp As New ExamCoglmpModel
        SetModel(inJuk, coglmp)
        'Model Valid ~!!
        If isvalid = True AndAlso ValidModel(coglmp, onValidError) = False Then Return False

        'Model Save~!!
        ExamCoglmpRepository.Save(coglmp)
        ' Both outcomes are Boolean values returned through the Object return type. A False from
        ' validation means nothing was written.
        Return True
    End Function

    'Model Set 용도 ...2024.03.11
    Private Sub SetModel(inJuk As ExamInjukModel, coglmp As ExamCoglmpModel)
        ' Both the inserting and the updating user are set to the current login, whether or not a
        ' record already exists.
        coglmp.Eiauto = inJuk.Auto
        coglmp.InUser = Main.MUsrR.ID
        coglmp.UpUser = Main.MUsrR.ID
        coglmp.Item1 = ToolItems1.CmbValue
        coglmp.Item2 = ToolItems2.CmbValue
        coglmp.Item3 = ToolItems3.CmbValue
        coglmp.Item4 = ToolItems4.CmbValue
        coglmp.Item5 = ToolItems5.CmbValue
        coglmp.Item6 = ToolItems6.CmbValue
        coglmp.Item7 = ToolItems7.CmbValue
        coglmp.Item8 = ToolItems8.CmbValue
        coglmp.Item9 = ToolItems9.CmbValue
        ' Model Item10 comes from ToolItems11 and Item11 from ToolItems10, and the same swap
        ' applies to 12/13 and 14/15. LoadModel and ValidModel rely on this exact pairing.
        coglmp.Item10 = ToolItems11.CmbValue
        coglmp.Item11 = ToolItems10.CmbValue
        coglmp.Item12 = ToolItems13.CmbValue
        coglmp.Item13 = ToolItems12.CmbValue
        coglmp.Item14 = ToolItems15.CmbValue
        coglmp.Item15 = ToolItems14.CmbValue
        ' The stored score is recomputed from the current selections, not read from the ToolScore
        ' display.
        coglmp.Score = CalculateTotalScore()
        coglmp.Evaluation = ToolEvaluation.CmbValue
    End Sub


    'Model Load 용도 ...2024.03.11
    Public Function LoadModel(inJuk As ExamInjukModel) As Object
        ' Clearing first means a missing record leaves a blank form instead of the previous exam's
        ' answers.
        Clear()
        Dim coglmp = ExamCoglmpRepository.FindByEiAuto(inJuk.Auto)
        ' No saved record returns False, so callers can tell an empty exam from a loaded one.
        If coglmp Is Nothing Then Return False
        ToolItems1.CmbValue = coglmp.Item1
        ToolItems2.CmbValue = coglmp.Item2
        ToolItems3.CmbValue = coglmp.Item3
        ToolItems4.CmbValue = coglmp.Item4
        ToolItems5.CmbValue = coglmp.Item5
        ToolItems6.CmbValue = coglmp.Item6
        ToolItems7.CmbValue = coglmp.Item7
        ToolItems8.CmbValue = coglmp.Item8
        ToolItems9.CmbValue = coglmp.Item9
        ' Mirrors the crosswise mapping in SetModel, so a saved record reloads into the same
        ' controls it came from.
        ToolItems11.CmbValue = coglmp.Item10
        ToolItems10.CmbValue = coglmp.Item11
        ToolItems13.CmbValue = coglmp.Item12
        ToolItems12.CmbValue = coglmp.Item13
        ToolItems15.CmbValue = coglmp.Item14
        ToolItems14.CmbValue = coglmp.Item15
        ' The saved score goes into Value1 as the stored string, not through the recalculation
        ' path.
        ToolScore.Value1 = coglmp.Score
        ToolEvaluation.CmbValue = coglmp.Evaluation
        Return True
    End Function


    'Model Valid 용도 ...2024.03.11
    Public Function ValidModel(coglmp As ExamCoglmpModel, errorCallback As Action(Of Control)) As Boolean
        ' Checks run in question order and stop at the first enabled combo whose model value is
        ' empty. Only that one control is reported, with a message and a callback for focusing it.
        ' Disabled combos are never required.
        If (ToolItems1.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item1) Then
            Msg("인지기능장애(추가검진) 1 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems1.cmb)
            Return False
        ElseIf (ToolItems2.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item2) Then
            Msg("인지기능장애(추가검진) 2 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems2.cmb)
            Return False
        ElseIf (ToolItems3.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item3) Then
            Msg("인지기능장애(추가검진) 3 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems3.cmb)
            Return False
        ElseIf (ToolItems4.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item4) Then
            Msg("인지기능장애(추가검진) 4 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems4.cmb)
            Return False
        ElseIf (ToolItems5.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item5) Then
            Msg("인지기능장애(추가검진) 5 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems5.cmb)
            Return False
        ElseIf (ToolItems6.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item6) Then
            Msg("인지기능장애(추가검진) 6 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems6.cmb)
            Return False
        ElseIf (ToolItems7.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item7) Then
            Msg("인지기능장애(추가검진) 7 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems7.cmb)
            Return False
        ElseIf (ToolItems8.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item8) Then
            Msg("인지기능장애(추가검진) 8 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems8.cmb)
            Return False
        ElseIf (ToolItems9.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item9) Then
            Msg("인지기능장애(추가검진) 9 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems9.cmb)
            Return False
        ElseIf (ToolItems11.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item10) Then
            Msg("인지기능장애(추가검진) 10 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems11.cmb)
            Return False
        ElseIf (ToolItems10.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item11) Then
            Msg("인지기능장애(추가검진) 11 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems10.cmb)
            Return False
        ElseIf (ToolItems13.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item12) Then
            Msg("인지기능장애(추가검진) 12 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems13.cmb)
            Return False
        ElseIf (ToolItems12.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item13) Then
            Msg("인지기능장애(추가검진) 13 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems12.cmb)
            Return False
        ElseIf (ToolItems15.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item14) Then
            Msg("인지기능장애(추가검진) 14 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems15.cmb)
            Return False
        ElseIf (ToolItems14.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Item15) Then
            Msg("인지기능장애(추가검진) 15 번째 항목을 확인해주세요..! ")
            errorCallback(ToolItems14.cmb)
            Return False
        ElseIf (ToolEvaluation.CmbEnabled = True) AndAlso StringModule.IsEmpty(coglmp.Evaluation) Then
            Msg("인지기능장애(추가검진) 14 번째 항목을 확인해주세요..! ")
            errorCallback(ToolEvaluation.cmbvalue1)
            Return False
        End If
        ' True is reached only when no enabled field is empty.
        Return True
    End Function


    ' 총 점수 계산 함수
    Private Function CalculateTotalScore() As String
        ' Sums the Data value of each selected answer, which is 0, 1 or 2. That gives a range of 0
        ' to 30. For example, three answers at 2 and two at 1 give 8. The order of the additions
        ' is irrelevant, so the 10–15 swap does not matter here.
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
        totalScore += ToolItems10.CmbGetItem.Data
        totalScore += ToolItems11.CmbGetItem.Data
        totalScore += ToolItems12.CmbGetItem.Data
        totalScore += ToolItems13.CmbGetItem.Data
        totalScore += ToolItems14.CmbGetItem.Data
        totalScore += ToolItems15.CmbGetItem.Data

        ' Returned as text because the model's Score field and the display label both take
        ' strings.
        Return totalScore.ToString
    End Function

    ''' <summary>
    ''' Each answer combo gets the same three entries: a key of "1" to "3", a display label, and the
    ''' point value as Data. CalculateTotalScore reads that Data.
    ''' </summary>
    Private Sub AddComboBoxItems()
        ' 콤보박스 아이템 추가
        ToolItems1.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems1.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems1.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems2.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems2.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems2.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems3.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems3.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems3.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems4.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems4.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems4.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems5.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems5.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems5.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems6.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems6.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems6.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems7.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems7.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems7.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems8.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems8.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems8.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems9.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems9.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems9.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems10.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems10.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems10.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems11.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems11.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems11.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems12.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems12.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems12.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems13.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems13.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems13.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems14.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems14.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems14.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ToolItems15.AddCmbItem("1", "1. 아니다(0점)", 0)
        ToolItems15.AddCmbItem("2", "2. 가끔(조금)그렇다(1점)", 1)
        ToolItems15.AddCmbItem("3", "3. 자주(많이)그렇다(2점)", 2)

        ' For the evaluation, Data holds the result text instead of a number, and only the keys
        ' "1" and "2" are used by the change handler.
        ToolEvaluation.AddCmbItem("1", "1. 특이소견없음", "특이소견없음")
        ToolEvaluation.AddCmbItem("2", "2. 인지기능저하", "인지기능저하")
    End Sub

    ' 문항 값 변경 이벤트 핸들러
    Private Sub ToolItems1_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems1.ChangedCmbValue, ToolItems9.ChangedCmbValue, ToolItems8.ChangedCmbValue, ToolItems7.ChangedCmbValue, ToolItems6.ChangedCmbValue, ToolItems5.ChangedCmbValue, ToolItems4.ChangedCmbValue, ToolItems3.ChangedCmbValue, ToolItems2.ChangedCmbValue, ToolItems14.ChangedCmbValue, ToolItems15.ChangedCmbValue, ToolItems12.ChangedCmbValue, ToolItems13.ChangedCmbValue, ToolItems10.ChangedCmbValue, ToolItems11.ChangedCmbValue
        ' One handler serves all 15 answer combos, so changing any answer refreshes both the total
        ' and the suggested evaluation.
        Dim totalScore As String
        totalScore = CalculateTotalScore()
        ToolScore.LbunitText = String.Format("     {0} 점", totalScore)

        ' The string total is converted to a number for this comparison. A total of 5 selects key
        ' "1", while 6 or more selects key "2". The user can still change the evaluation combo
        ' afterwards.
        If totalScore <= 5 Then
            ToolEvaluation.CmbValue = "1"
        Else
            ToolEvaluation.CmbValue = "2"
        End If
        ' The evaluation label copies the text of whichever entry was just selected, keeping it in
        ' step with the automatic choice.
        ToolEvaluation.LbunitText = ToolEvaluation.cmbGetItem.Text
    End Sub

End Class
