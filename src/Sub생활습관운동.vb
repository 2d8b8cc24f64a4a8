Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' 생활습관 | 운동 서브화면. Same shape as its siblings (흡연/음주/영양/비만): the model is rebuilt from the
''' controls for saving and for change detection against the last loaded or saved record.
''' </summary>
Public Class Sub생활습관운동

    ''' <summary>
    ''' Baseline for change detection: the record last loaded by LoadModel or written by Save. It
    ''' stays Nothing until LoadModel runs. CheckDataChanged calls IsCompare on it, so LoadModel
    ''' must run before SaveOfMove or Save.
    ''' </summary>
    Private _prevData As ExamExerciseModel

    ''' <summary>
    ''' Builds a new model from the controls on every call, so editing the screen never alters
    ''' _prevData. Eiauto ties the record to the given injuk record, and both the insert user and
    ''' the update user are set to MUsrR.ID.
    ''' </summary>
    Public Function SetModel(inJuk As ExamInjukModel) As ExamExerciseModel
        Return New ExamExerciseModel With {
            .Eiauto = inJuk.Auto,
            .Inuser = MUsrR.ID,
            .UpUser = MUsrR.ID,
            .Item1_1 = ToolItems1_1.CmbValue,
            .Item1_2Day = txt1_2Day.Text,
            .Item1_3Time = txt1_3Time.Text,
            .Item1_3Min = txt1_3Min.Text,
            .Item1_4 = ToolItems1_4.CmbValue,
            .Item1_5Day = txt1_5Day.Text,
            .Item1_6Time = txt1_6Time.Text,
            .Item1_6Min = txt1_6Min.Text,
            .Item2_1 = ToolItems2_1.CmbValue,
            .Item2_2Day = txt2_2Day.Text,
            .Item2_3Time = txt2_3Time.Text,
            .Item2_3Min = txt2_3Min.Text,
            .Item3_1 = ToolItems3_1.CmbValue,
            .Item3_2Day = txt3_2Day.Text,
            .Item3_3Time = txt3_3Time.Text,
            .Item3_3Min = txt3_3Min.Text,
            .Item3_4 = ToolItems3_4.CmbValue,
            .Item3_5Day = txt3_5Day.Text,
            .Item3_6Time = txt3_6Time.Text,
            .Item3_6Min = txt3_6Min.Text,
            .Item4_1Time = txt4_1Time.Text,
            .Item4_1Min = txt4_1Min.Text,
            .Item5 = txtItem5.Text,
            .Item6 = txtItem6.Text,
            .Item7 = txtItem7.Text,
            .Item8 = txtItem8.Text,
            .Item9 = txtItem9.Text,
            .Item10 = ToolItems10.CmbValue,
            .Item11 = ToolItems11.CmbValue,
            .Item12 = ToolItems12.CmbValue,
            .Score = ToolScore.Value1,
            .Evaluation = ToolEvaluation.CmbValue,
            .PrescKind = ToolPrescKind.Value1,
            .PrescCount = ToolPrescCount.Value1,
            .PrescTime = ToolPrescTime.Value1
        }
    End Function

    ''' <summary>
    ''' Rebuilds the model from the screen and compares it with the baseline through the model's
    ''' IsCompare. It returns True when they differ.
    ''' </summary>
    Private Function CheckDataChanged(inJuk As ExamInjukModel) As Boolean
        Return Not _prevData.IsCompare(SetModel(inJuk))
    End Function

    ''' <summary>
    ''' Returns No without asking when nothing changed. Otherwise it asks Yes/No/Cancel, with title
    ''' placed in the message. Yes saves without validation, No reloads the stored record and drops
    ''' the edits, and Cancel leaves the controls as they are. The user's answer is returned to the
    ''' caller in every case.
    ''' </summary>
    Public Function SaveOfMove(inJuk As ExamInjukModel, Optional title As String = Nothing) As DialogResult
        If Not CheckDataChanged(inJuk) Then Return DialogResult.No

        Dim result = modCommon.Msg($"작성중인 {title} 내용이 있습니다. 저장하시겠습니까?", MessageBoxButtons.YesNoCancel, 1, "")
        If result = DialogResult.Yes Then
            ' Save is called without a callback, so ValidModel is skipped. The status becomes "1"
            ' or "0", never "2", and Save's return value is ignored.
            Save(inJuk)
        ElseIf result = DialogResult.No Then
            ' Reloading also resets _prevData, so a later CheckDataChanged sees no change.
            LoadModel(inJuk)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Passing onValidError turns on validation and the "2" status. Without it, even an incomplete
    ''' record is written. It returns False only when validation fails.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing) As Boolean
        Dim hasValidCheck = onValidError IsNot Nothing
        Dim exercise As ExamExerciseModel = SetModel(inJuk)
        ' Validation runs before the change check, so invalid data returns False even on an
        ' unchanged screen.
        If hasValidCheck AndAlso Not ValidModel(exercise, onValidError) Then Return False
        ' An unchanged screen is not written again, but a validated save still raises the status of
        ' a complete record to "2".
        If Not CheckDataChanged(inJuk) Then
            If hasValidCheck AndAlso exercise.SaveCheckData(exercise) Then ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "운동", "2")
            Return True
        End If

        ' Reached only when the screen differs from the baseline.
        ExamExerciseRepository.Save(exercise)

        ' "2" when saved through validation, "1" when saved without it, "0" when incomplete.
        If exercise.SaveCheckData(exercise) Then
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "운동", If(hasValidCheck, "2", "1"))
        Else
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "운동", "0")
        End If

        ' Loads the prescription record for the same Eiauto. When none exists, a new one is made
        ' in memory and is stored only if the user agrees to the level update below.
        Dim lifeStyle As ExamRxLifeStyleModel = ExamRxLifeStyleRepository.FindByEiAuto(exercise.Eiauto)
        If lifeStyle Is Nothing Then
            lifeStyle = New ExamRxLifeStyleModel()
            lifeStyle.Eiauto = exercise.Eiauto
        End If
        ' Keeps the prescription's exercise level in step with this screen's evaluation. The user
        ' is asked only when the two values differ, and answering No leaves the prescription as it
        ' was.
        If exercise.Evaluation <> lifeStyle.ExExerciseLevel Then
            Dim result = modCommon.Msg("생활습관(운동) 평가란이 변경 되었습니다. 운동 처방전 [운동 수준]을 수정 하시겠습니까..?",
                                       MessageBoxButtons.YesNo, 1, "")
            If result = DialogResult.Yes Then
                lifeStyle.ExExerciseLevel = exercise.Evaluation
                ExamRxLifeStyleRepository.Save(lifeStyle)
            End If
        End If

        ' The baseline moves only after a real write. A validation failure returns earlier and
        ' keeps the old baseline.
        _prevData = exercise
        Return True
    End Function

    ''' <summary>
    ''' Clears first, then fills every control from the stored record. When no record exists, a
    ''' blank model is shown and becomes the baseline, so an untouched empty screen counts as
    ''' unchanged. The loaded model is also returned to the caller.
    ''' </summary>
    Public Function LoadModel(inJuk As ExamInjukModel) As ExamExerciseModel
        Clear()
        Dim exercise As ExamExerciseModel = ExamExerciseRepository.FindByEiAuto(inJuk.Auto)
        If exercise Is Nothing Then exercise = New ExamExerciseModel

        ToolItems1_1.CmbValue = exercise.Item1_1
        txt1_2Day.Text = exercise.Item1_2Day
        txt1_3Time.Text = exercise.Item1_3Time
        txt1_3Min.Text = exercise.Item1_3Min
        ToolItems1_4.CmbValue = exercise.Item1_4
        txt1_5Day.Text = exercise.Item1_5Day
        txt1_6Time.Text = exercise.Item1_6Time
        txt1_6Min.Text = exercise.Item1_6Min
        ToolItems2_1.CmbValue = exercise.Item2_1
        txt2_2Day.Text = exercise.Item2_2Day
        txt2_3Time.Text = exercise.Item2_3Time
        txt2_3Min.Text = exercise.Item2_3Min
        ToolItems3_1.CmbValue = exercise.Item3_1
        txt3_2Day.Text = exercise.Item3_2Day
        txt3_3Time.Text = exercise.Item3_3Time
        txt3_3Min.Text = exercise.Item3_3Min
        ToolItems3_4.CmbValue = exercise.Item3_4
        txt3_5Day.Text = exercise.Item3_5Day
        txt3_6Time.Text = exercise.Item3_6Time
        txt3_6Min.Text = exercise.Item3_6Min
        txt4_1Time.Text = exercise.Item4_1Time
        txt4_1Min.Text = exercise.Item4_1Min
        txtItem5.Text = exercise.Item5
        txtItem6.Text = exercise.Item6
        txtItem7.Text = exercise.Item7
        txtItem8.Text = exercise.Item8
        txtItem9.Text = exercise.Item9
        ToolItems10.CmbValue = exercise.Item10
        ToolItems11.CmbValue = exercise.Item11
        ToolItems12.CmbValue = exercise.Item12
        ToolScore.Value1 = exercise.Score
        ToolEvaluation.CmbValue = exercise.Evaluation
        ToolPrescKind.Value1 = exercise.PrescKind
        ToolPrescCount.Value1 = exercise.PrescCount
        ToolPrescTime.Value1 = exercise.PrescTime

        _prevData = exercise
        Return exercise
    End Function

    ''' <summary>
    ''' Sets every control to Nothing but leaves _prevData alone. After Clear alone, the screen
    ''' differs from any loaded record that has data.
    ''' </summary>
    Public Sub Clear()
        ToolItems1_1.CmbValue = Nothing
        txt1_2Day.Text = Nothing
        txt1_3Time.Text = Nothing
        txt1_3Min.Text = Nothing
        ToolItems1_4.CmbValue = Nothing
        txt1_5Day.Text = Nothing
        txt1_6Time.Text = Nothing
        txt1_6Min.Text = Nothing
        ToolItems2_1.CmbValue = Nothing
        txt2_2Day.Text = Nothing
        txt2_3Time.Text = Nothing
        txt2_3Min.Text = Nothing
        ToolItems3_1.CmbValue = Nothing
        txt3_2Day.Text = Nothing
        txt3_3Time.Text = Nothing
        txt3_3Min.Text = Nothing
        ToolItems3_4.CmbValue = Nothing
        txt3_5Day.Text = Nothing
        txt3_6Time.Text = Nothing
        txt3_6Min.Text = Nothing
        txt4_1Time.Text = Nothing
        txt4_1Min.Text = Nothing
        txtItem5.Text = Nothing
        txtItem6.Text = Nothing
        txtItem7.Text = Nothing
        txtItem8.Text = Nothing
        txtItem9.Text = Nothing
        ToolItems10.CmbValue = Nothing
        ToolItems11.CmbValue = Nothing
        ToolItems12.CmbValue = Nothing
        ToolScore.Value1 = Nothing
        ToolEvaluation.CmbValue = Nothing
        ToolPrescKind.Value1 = Nothing
        ToolPrescCount.Value1 = Nothing
        ToolPrescTime.Value1 = Nothing
    End Sub

    ''' <summary>
    ''' Same rules and order as ExamExerciseModel.SaveCheckData: the day and time answers of a group
    ''' are required only when its question is answered "1" (예). Evaluation and prescription follow.
    ''' </summary>
    Public Function ValidModel(e As ExamExerciseModel, errorCallback As Action(Of Control)) As Boolean
        ' Helper: a non-empty value passes. An empty one shows a message naming the item, hands
        ' its control to errorCallback and fails. errorCallback must not be Nothing, and Save
        ' calls this method only when a callback was given.
        Dim c = Function(value As String, title As String, ctrl As Control) As Boolean
                    If Not StringModule.IsEmpty(value) Then Return True
                    modCommon.Msg($"생활습관(운동) {title} 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                    errorCallback.Invoke(ctrl)
                    Return False
                End Function
        ' The AndAlso chain stops at the first failure, so only one message appears. Example:
        ' Item1_1 = "2" makes e.Item1_1 <> "1" True, and OrElse skips the day, hour and minute
        ' checks. Item1_1 = "1" with an empty minute box shows "1 번 [분]" and passes txt1_3Min to
        ' the callback. The user-facing numbers 1 to 14 follow screen order, not the Item names:
        ' Item1_4 is "2 번".
        Return c(e.Item1_1, "1 번", ToolItems1_1.cmb) AndAlso
            (e.Item1_1 <> "1" OrElse (c(e.Item1_2Day, "1 번 [일]", txt1_2Day) AndAlso c(e.Item1_3Time, "1 번 [시간]", txt1_3Time) AndAlso c(e.Item1_3Min, "1 번 [분]", txt1_3Min))) AndAlso
            c(e.Item1_4, "2 번", ToolItems1_4.cmb) AndAlso
            (e.Item1_4 <> "1" OrElse (c(e.Item1_5Day, "2 번 [일]", txt1_5Day) AndAlso c(e.Item1_6Time, "2 번 [시간]", txt1_6Time) AndAlso c(e.Item1_6Min, "2 번 [분]", txt1_6Min))) AndAlso
            c(e.Item2_1, "3 번", ToolItems2_1.cmb) AndAlso
            (e.Item2_1 <> "1" OrElse (c(e.Item2_2Day, "3 번 [일]", txt2_2Day) AndAlso c(e.Item2_3Time, "3 번 [시간]", txt2_3Time) AndAlso c(e.Item2_3Min, "3 번 [분]", txt2_3Min))) AndAlso
            c(e.Item3_1, "4 번", ToolItems3_1.cmb) AndAlso
            (e.Item3_1 <> "1" OrElse (c(e.Item3_2Day, "4 번 [일]", txt3_2Day) AndAlso c(e.Item3_3Time, "4 번 [시간]", txt3_3Time) AndAlso c(e.Item3_3Min, "4 번 [분]", txt3_3Min))) AndAlso
            c(e.Item3_4, "5 번", ToolItems3_4.cmb) AndAlso
            (e.Item3_4 <> "1" OrElse (c(e.Item3_5Day, "5 번 [일]", txt3_5Day) AndAlso c(e.Item3_6Time, "5 번 [시간]", txt3_6Time) AndAlso c(e.Item3_6Min, "5 번 [분]", txt3_6Min))) AndAlso
            c(e.Item4_1Time, "6 번 [시간]", txt4_1Time) AndAlso c(e.Item4_1Min, "6 번 [분]", txt4_1Min) AndAlso
            c(e.Item5, "7 번", txtItem5) AndAlso c(e.Item6, "8 번", txtItem6) AndAlso c(e.Item7, "9 번", txtItem7) AndAlso
            c(e.Item8, "10 번", txtItem8) AndAlso c(e.Item9, "11 번", txtItem9) AndAlso
            c(e.Item10, "12 번", ToolItems10.cmb) AndAlso c(e.Item11, "13 번", ToolItems11.cmb) AndAlso c(e.Item12, "14 번", ToolItems12.cmb) AndAlso
            c(e.Evaluation, "[평가]", ToolEvaluation.cmbvalue1) AndAlso c(e.PrescKind, "[처방 종류]", ToolPrescKind.txtValue1) AndAlso
            c(e.PrescCount, "[처방 횟수/강도/지속]", ToolPrescCount.txtValue1) AndAlso c(e.PrescTime, "[처방 총 시간]", ToolPrescTime.txtValue1)
    End Function

End Class
