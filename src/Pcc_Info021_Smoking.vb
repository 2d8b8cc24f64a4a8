' Shows and edits the smoking section of a lifestyle questionnaire: eight answer combos plus
' evaluation, nicotine dependence and prescription choices, saved as an ExamSmokingModel keyed by
' the exam's Auto value. LoadModel fills the controls from ExamSmokingRepository and keeps the
' result in _prevData. SetModel reads the controls back into a fresh model, and CheckDataChanged
' compares the two so Save and SaveOfMove can skip the write or prompt the user. Items 3 to 8
' carry point values whose sum drives the score label and the suggested dependence band. Save also
' updates the section's completion status and can copy a changed dependence into the lifestyle
' prescription record.
Imports tallaLia.Models
Imports cspModCommon

Public Class Sub생활습관흡연

    ''' <summary>
    ''' Baseline of the last loaded or saved values. CheckDataChanged compares against it, so
    ''' LoadModel or Save must have run before any change check.
    ''' </summary>
    Private _prevData As ExamSmokingModel

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' Both labels start blank; the score label is filled later by LoadModel or by the
        ' item-change handler.
        ToolScore.LbunitText = Nothing
        ToolNicdep.LbunitText = Nothing
        ' The choices must exist before LoadModel assigns stored codes to the combos.
        AddComboBoxItems()

    End Sub

    ''' <summary>
    ''' Builds a new model from the current control state, so every call reflects unsaved edits. The
    ''' score is recalculated from the selected items rather than read from the label, and both user
    ''' fields take the current user's ID.
    ''' </summary>
    Public Function SetModel(inJuk As ExamInjukModel) As Object

        Dim smoking As New ExamSmokingModel
        With smoking
            .Eiauto = inJuk.Auto
            .Inuser = Main.MUsrR.ID
            .UpUser = Main.MUsrR.ID
            .Item1 = ToolItems1.CmbValue
            .Item2 = ToolItems2.CmbValue
            .Item3 = ToolItems3.CmbValue
            .Item4 = ToolItems4.CmbValue
            .Item5 = ToolItems5.CmbValue
            .Item6 = ToolItems6.CmbValue
            .Item7 = ToolItems7.CmbValue
            .Item8 = ToolItems8.CmbValue
            .Score = CalculateTotalScore()
            .Evaluation = ToolEvaluation.CmbValue
            .Nicdep = ToolNicdep.CmbValue
            .Presc = ToolPresc.CmbValue
        End With
        Return smoking
    End Function

    ''' <summary>
    ''' True when the on-screen values differ from the baseline, that is, when IsCompare against the
    ''' model just built returns False.
    ''' </summary>
    Private Function CheckDataChanged(inJuk As ExamInjukModel) As Boolean
        Dim newModel As ExamSmokingModel = SetModel(inJuk)
        Return Not _prevData.IsCompare(newModel)
    End Function

    ''' <summary>
    ''' Move Tab Save
    ''' </summary>
    Public Function SaveOfMove(inJuk As Models.ExamInjukModel, question As ExamGenQuestionnaireModel, Optional title As String = Nothing) As DialogResult

        ' Nothing has changed, so No is returned without a prompt; the caller receives the user's
        ' answer in the other cases and can decide whether to leave the tab.
        Dim changed = CheckDataChanged(inJuk)
        If Not changed Then
            Return DialogResult.No
        End If

        Dim res = Msg(String.Format("작성중인 {0} 내용이 있습니다. 저장하시겠습니까?", title), MessageBoxButtons.YesNoCancel,
                          1, "")
        ' Yes saves without a validation callback, so the status becomes 1 or 0, never 2. No
        ' reloads from the repository to discard the edits. Cancel leaves the form as it is.
        If (res = DialogResult.Yes) Then
            Save(inJuk, question)
        ElseIf (res = DialogResult.No) Then
            LoadModel(inJuk)
        End If
        Return res

    End Function

    Public Function Save(inJuk As ExamInjukModel, Optional question As ExamGenQuestionnaireModel = Nothing, Optional onValidError As Action(Of Control) = Nothing) As Boolean

        ' Passing onValidError turns on field validation and also lets a complete record reach
        ' status 2. Without it, the record is saved even with blank fields.
        Dim validError As Boolean = onValidError IsNot Nothing
        ' A save is refused when a questionnaire is given and it does not flag the person for the
        ' smoking section.
        If question IsNot Nothing AndAlso Not question.Is흡연 Then
            Msg("생활습관[흡연] 대상자가 아닙니다..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        Dim smoking As ExamSmokingModel = SetModel(inJuk)
        If validError AndAlso Not ValidModel(smoking, onValidError) Then
            Return False
        End If
        ' An unchanged form returns success without writing, so the prescription prompt is skipped
        ' too; a validated save still raises the completion status of a complete record to "2".
        If Not CheckDataChanged(inJuk) Then
            If validError AndAlso smoking.SaveCheckData(smoking) Then ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "흡연", "2")
            Return True
        End If
        ExamSmokingRepository.Save(smoking)

        ' 완료 상태 갱신
        If smoking.SaveCheckData(smoking) Then
            If validError Then
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "흡연", "2")
            Else
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "흡연", "1")
            End If
        Else
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "흡연", "0")
        End If

        ' Loads the linked prescription record, or starts a new one tied to the same Eiauto, so
        ' its nicotine dependence code can be compared.
        Dim Rx = ExamRxLifeStyleRepository.FindByEiAuto(smoking.Eiauto)
        If Rx Is Nothing Then Rx = New ExamRxLifeStyleModel With {.Eiauto = smoking.Eiauto}
        ' AndAlso means the user is asked only when the codes differ, and the prescription,
        ' including a newly created one, is written only on Yes.
        If smoking.Nicdep <> Rx.SkNicotineDependence AndAlso
            Msg("생활습관(흠연) 니코틴 의존도가 변경 되었습니다. 흡연 처방전 [니코틴 의존도]를 수정 하시겠습니까..?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
            Rx.SkNicotineDependence = smoking.Nicdep
            ExamRxLifeStyleRepository.Save(Rx)
        End If

        ' The saved model becomes the new baseline, so an immediate tab move reports no changes.
        _prevData = smoking
        Return True
    End Function
    Public Function LoadModel(inJuk As ExamInjukModel) As ExamSmokingModel

        ' Clear also blanks the dependence label, which this method does not refill.
        Clear()
        Dim smoking = ExamSmokingRepository.FindByEiAuto(inJuk.Auto)
        ' With no stored record, an empty model is shown and also becomes the baseline.
        If smoking Is Nothing Then smoking = New ExamSmokingModel

        ToolItems1.CmbValue = smoking.Item1
        ToolItems2.CmbValue = smoking.Item2
        ToolItems3.CmbValue = smoking.Item3
        ToolItems4.CmbValue = smoking.Item4
        ToolItems5.CmbValue = smoking.Item5
        ToolItems6.CmbValue = smoking.Item6
        ToolItems7.CmbValue = smoking.Item7
        ToolItems8.CmbValue = smoking.Item8
        ' The score shown is the stored value, not one recalculated from the items.
        ToolScore.LbunitText = $"     {smoking.Score} 점"
        ToolEvaluation.CmbValue = smoking.Evaluation
        ToolNicdep.CmbValue = smoking.Nicdep
        ToolPresc.CmbValue = smoking.Presc

        _prevData = smoking
        Return smoking
    End Function

    ''' <summary>
    ''' Resets every combo and both labels but leaves _prevData alone. A later change check
    ''' therefore still compares against the last load or save.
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
        ToolScore.LbunitText = Nothing
        ToolEvaluation.CmbValue = Nothing
        ToolNicdep.LbunitText = Nothing
        ToolNicdep.CmbValue = Nothing
        ToolPresc.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Checks fields in form order and stops at the first empty one, showing a message and passing
    ''' that field's control to the callback. Nicotine dependence is not checked here, since the
    ''' item-change handler sets it from the score.
    ''' </summary>
    Public Function ValidModel(smoking As ExamSmokingModel, errorCallback As Action(Of Control)) As Boolean
        If IsEmpty(smoking.Item1) Then
            Msg("생활습관(흡연) 1 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems1.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item2) Then
            Msg("생활습관(흡연) 2 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems2.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item3) Then
            Msg("생활습관(흡연) 3 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems3.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item4) Then
            Msg("생활습관(흡연) 4 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems4.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item5) Then
            Msg("생활습관(흡연) 5 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems5.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item6) Then
            Msg("생활습관(흡연) 6 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems6.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item7) Then
            Msg("생활습관(흡연) 7 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems7.cmb)
            Return False
        ElseIf IsEmpty(smoking.Item8) Then
            Msg("생활습관(흡연) 8 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems8.cmb)
            Return False
        ElseIf IsEmpty(smoking.Evaluation) Then
            Msg("생활습관(흡연) [평가]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolEvaluation.cmbvalue1)
            Return False
        ElseIf IsEmpty(smoking.Presc) Then
            Msg("생활습관(흡연) [처방]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolPresc.cmbvalue1)
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Sums the Data points of the selected answers in items 3 to 8; the data of items 1 and 2 is
    ''' text and does not count. The maximum is 3+1+1+3+1+1 = 10, the top of the high band. For
    ''' example, 6-30 minutes (2) + yes (1) + other (0) + 11-20 (1) + no + no gives 4.
    ''' </summary>
    Private Function CalculateTotalScore() As String
        Dim score As Integer = 0

        score += ToolItems3.CmbGetItem.Data
        score += ToolItems4.CmbGetItem.Data
        score += ToolItems5.CmbGetItem.Data
        score += ToolItems6.CmbGetItem.Data
        score += ToolItems7.CmbGetItem.Data
        score += ToolItems8.CmbGetItem.Data

        Return score.ToString()
    End Function

    Private Sub AddComboBoxItems()

        ' Each entry is code, display text and data. The code is what CmbValue stores in the
        ' model, and for items 3 to 8 the data is the point value summed by CalculateTotalScore.
        ToolItems1.AddCmbItem("1", "1. 1개월 안에 금연할 계획이 있다.", "1개월 안에 금연할 계획이 있다.")
        ToolItems1.AddCmbItem("2", "2. 6개월 안에 금연할 계획이 있다.", "6개월 안에 금연할 계획이 있다.")
        ToolItems1.AddCmbItem("3", "3. 6개월 이내는 아니지만 언젠가는 금연할 생각이 있다.", "6개월 이내는 아니지만 언젠가는 금연할 생각이 있다.")
        ToolItems1.AddCmbItem("4", "4. 현재로서는 전혀 금연할 생각이 없다.", "현재로서는 전혀 금연할 생각이 없다.")
        ToolItems2.AddCmbItem("1", "1. 0(전혀 아님)", "0(전혀 아님)")
        ToolItems2.AddCmbItem("2", "2. 1", "1")
        ToolItems2.AddCmbItem("3", "3. 2", "2")
        ToolItems2.AddCmbItem("4", "4. 3", "3")
        ToolItems2.AddCmbItem("5", "5. 4", "4")
        ToolItems2.AddCmbItem("6", "6. 5", "5")
        ToolItems2.AddCmbItem("7", "7. 6", "6")
        ToolItems2.AddCmbItem("8", "8. 7(매우 확신)", "7(매우 확신)")
        ToolItems3.AddCmbItem("1", "1. 5분 이내(3점)", 3)
        ToolItems3.AddCmbItem("2", "2. 6-30분 사이(2점)", 2)
        ToolItems3.AddCmbItem("3", "3. 31-60분 사이(1점)", 1)
        ToolItems3.AddCmbItem("4", "4. 60분이후(0점)", 0)
        ToolItems4.AddCmbItem("1", "1. 예(1점)", 1)
        ToolItems4.AddCmbItem("2", "2. 아니요(0점)", 0)
        ToolItems5.AddCmbItem("1", "1. 아침 첫 담배(1점)", 1)
        ToolItems5.AddCmbItem("2", "2. 다른 나머지(0점)", 0)
        ToolItems6.AddCmbItem("1", "1. 10개비 이하(0점)", 0)
        ToolItems6.AddCmbItem("2", "2. 11-20개비(1점)", 1)
        ToolItems6.AddCmbItem("3", "3. 21-30개비(2점)", 2)
        ToolItems6.AddCmbItem("4", "4. 31개비 이상(3점)", 3)
        ToolItems7.AddCmbItem("1", "1. 예(1점)", 1)
        ToolItems7.AddCmbItem("2", "2. 아니요(0점)", 0)
        ToolItems8.AddCmbItem("1", "1. 예(1점)", 1)
        ToolItems8.AddCmbItem("2", "2. 아니요(0점)", 0)
        ToolEvaluation.AddCmbItem("1", "1. 비흡연자", "비흡연자")
        ToolEvaluation.AddCmbItem("2", "2. 과거흡연자", "과거흡연자")
        ToolEvaluation.AddCmbItem("3", "3. 현재흡연자", "현재흡연자")
        ToolEvaluation.AddCmbItem("4", "4. 전자담배단독사용자", "전자담배단독사용자")
        ' These band ranges match the thresholds used in ToolItems_ChangedCmbValue.
        ToolNicdep.AddCmbItem("1", "1. 낮음(0~3점) ", "낮음(0~3점) ")
        ToolNicdep.AddCmbItem("2", "2. 중간(4~6점)", "중간(4~6점)")
        ToolNicdep.AddCmbItem("3", "3. 높음(7~10점)", "높음(7~10점)")
        ToolPresc.AddCmbItem("1", "1. 상담, 교육", "상담, 교육")
        ToolPresc.AddCmbItem("2", "2. 약물치료(니코틴 대체요법 등)", "약물치료(니코틴 대체요법 등)")
        ToolPresc.AddCmbItem("3", "3. 연계(클리닉등", "연계(클리닉등")
    End Sub

    Private Sub ToolItems_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems1.ChangedCmbValue, ToolItems2.ChangedCmbValue, ToolItems3.ChangedCmbValue,
                                                                                    ToolItems4.ChangedCmbValue, ToolItems5.ChangedCmbValue, ToolItems6.ChangedCmbValue,
                                                                                    ToolItems7.ChangedCmbValue, ToolItems8.ChangedCmbValue

        ' Any item change recalculates the score and overwrites the dependence choice with the
        ' band it falls in, so a manual pick lasts only until the next item change. For example, a
        ' score of 4 fails the <= 3 test and passes <= 6, giving code 2 (middle).
        Dim score = CalculateTotalScore()
        ToolScore.LbunitText = $"     {score} 점"
        If (score <= 3) Then
            ToolNicdep.CmbValue = "1"
        ElseIf (score <= 6) Then
            ToolNicdep.CmbValue = "2"
        ElseIf (score <= 10) Then
            ToolNicdep.CmbValue = "3"
        End If
        ' The label repeats the chosen band's display text next to the combo.
        ToolNicdep.LbunitText = ToolNicdep.cmbGetItem.Text

    End Sub

End Class
