' Backs a lifestyle nutrition questionnaire panel made of eleven scored answer selectors, an
' evaluation selector and nine prescription checkboxes. SetModel turns the controls into an
' ExamNutritionModel, and LoadModel fills them back from the stored record. LoadModel and Save
' both keep the last loaded or saved model in _prevData, and CheckDataChanged compares that with a
' fresh snapshot, so LoadModel must run before SaveOfMove or Save. Save writes the record, sets
' the shared nutrition completion status and, after asking the user, may copy the evaluation into
' the lifestyle prescription record. Change handlers keep the total score label and the checkbox
' colours current while the user edits.
Imports cspModCommon
Imports tallaLia.Models

Public Class Sub생활습관영양

    ''' <summary>
    ''' Baseline for change detection, set only by LoadModel and by a completed write in Save; Clear
    ''' leaves it untouched.
    ''' </summary>
    Private _prevData As ExamNutritionModel

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        Call InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        ToolScore.LbunitText = Nothing
    End Sub

    ''' <summary>
    ''' Builds a new model from the current control state, so each call is a fresh snapshot; Score
    ''' is recomputed from the selectors rather than read from the label, and both user fields get
    ''' the current user's ID.
    ''' </summary>
    Public Function SetModel(inJuk As ExamInjukModel)
        Return New ExamNutritionModel With {
                         .Eiauto = inJuk.Auto,
                        .Inuser = MUsrR.ID,
                        .UpUser = MUsrR.ID,
                        .Item1 = ToolItems1.CmbValue,
                        .Item2 = ToolItems2.CmbValue,
                        .Item3 = ToolItems3.CmbValue,
                        .Item4 = ToolItems4.CmbValue,
                        .Item5 = ToolItems5.CmbValue,
                        .Item6 = ToolItems6.CmbValue,
                        .Item7 = ToolItems7.CmbValue,
                        .Item8 = ToolItems8.CmbValue,
                        .Item9 = ToolItems9.CmbValue,
                        .Item10 = ToolItems10.CmbValue,
                        .Item11 = ToolItems11.CmbValue,
                        .Score = CalculateTotalScore(),
                        .Evaluation = ToolEvaluation.CmbValue,
                        .PrescriptionAdvice1 = ConvertModule.GetChk(chkAdvice1),
                        .PrescriptionAdvice2 = ConvertModule.GetChk(chkAdvice2),
                        .PrescriptionAdvice3 = ConvertModule.GetChk(chkAdvice3),
                        .PrescriptionRestraint1 = ConvertModule.GetChk(chkRestraint1),
                        .PrescriptionRestraint2 = ConvertModule.GetChk(chkRestraint2),
                        .PrescriptionRestraint3 = ConvertModule.GetChk(chkRestraint3),
                        .PrescriptionGoodHabits1 = ConvertModule.GetChk(chkGoodHabits1),
                        .PrescriptionGoodHabits2 = ConvertModule.GetChk(chkGoodHabits2),
                        .PrescriptionLinkage = ConvertModule.GetChk(chkLinkage)
                    }
    End Function

    ''' <summary>
    ''' True when the controls differ from _prevData by the model's own IsCompare; _prevData must
    ''' already be set.
    ''' </summary>
    Private Function CheckDataChanged(inJuk As ExamInjukModel) As Boolean
        Dim newItem As ExamNutritionModel = SetModel(inJuk)
        Return Not _prevData.IsCompare(newItem)
    End Function

    Public Function SaveOfMove(inJuk As ExamInjukModel, Optional title As String = Nothing) As DialogResult
        ' Nothing edited means nothing to ask, and No tells the caller there was no save.
        If Not CheckDataChanged(inJuk) Then Return DialogResult.No

        ' Offers Yes (save), No (discard) or Cancel; Cancel falls through and is simply returned.
        Dim result = modCommon.Msg($"작성중인 {title} 내용이 있습니다. 저장하시겠습니까?", MessageBoxButtons.YesNoCancel, 1, "")
        If result = DialogResult.Yes Then
            ' Saves without a validation callback, so no field checks run and a complete sheet
            ' gets status "1" instead of "2"; Save's return value is not used here.
            Save(inJuk)
        ElseIf result = DialogResult.No Then
            ' Discarding reloads the stored record, which also resets _prevData so the panel no
            ' longer counts as changed.
            LoadModel(inJuk)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Returns False only when validation fails; validation runs only if onValidError is given, and
    ''' it is passed the control to focus.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing)
        Dim hasValidCheck = onValidError IsNot Nothing
        Dim nutrition As ExamNutritionModel = SetModel(inJuk)
        If hasValidCheck AndAlso Not ValidModel(nutrition, onValidError) Then Return False
        ' An unchanged sheet returns True without writing and without the lifestyle prompt; a
        ' validated save still raises the nutrition status of a complete sheet to "2".
        If Not CheckDataChanged(inJuk) Then
            If hasValidCheck AndAlso nutrition.SaveCheckData(nutrition) Then ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "영양", "2")
            Return True
        End If

        ' Only reached when the data really changed, so unchanged sheets are never rewritten.
        ExamNutritionRepository.Save(nutrition)

        ' Completion status from SaveCheckData: complete and validated gives "2", complete but
        ' unvalidated gives "1", incomplete gives "0".
        If nutrition.SaveCheckData(nutrition) Then
            If hasValidCheck Then
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "영양", "2")
            Else
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "영양", "1")
            End If
        Else
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "영양", "0")
        End If

        ' A missing lifestyle record gets a new model tied to the same exam key, so the comparison
        ' below still has a target.
        Dim lifeStyle As ExamRxLifeStyleModel = ExamRxLifeStyleRepository.FindByEiAuto(nutrition.Eiauto)
        If lifeStyle Is Nothing Then
            lifeStyle = New ExamRxLifeStyleModel()
            lifeStyle.Eiauto = nutrition.Eiauto
        End If

        ' The evaluation is stored on the opposite scale, e.g. Evaluation "1" becomes "3"; an
        ' empty evaluation gives Nothing.
        Dim checkValue As String = ConvertCheckData(nutrition.Evaluation)
        ' VB string comparison treats Nothing as "", so an empty evaluation against an empty or
        ' missing Nu1 does not prompt.
        If checkValue <> lifeStyle.Nu1 Then
            Dim result = modCommon.Msg("생활습관(영양) 평가란이 변경 되었습니다. 영양 처방전 식습관 생활을 수정 하시겠습니까..?",
                                               MessageBoxButtons.YesNo, 1, "")
            If result = DialogResult.Yes Then
                lifeStyle.Nu1 = checkValue
                ' Only Nu1 is changed; declining leaves the lifestyle record unwritten, but the
                ' nutrition save above stands.
                ExamRxLifeStyleRepository.Save(lifeStyle)
            End If
        End If

        ' Becomes the new baseline whether or not the user accepted the lifestyle update.
        _prevData = nutrition
        Return True
    End Function

    ''' <summary>
    ''' Reverses the three-step scale: "1"→"3", "2"→"2", "3"→"1"; any other value, including empty,
    ''' maps to Nothing.
    ''' </summary>
    Private Function ConvertCheckData(value As String)
        Select Case value
            Case "1"
                Return "3"
            Case "2"
                Return "2"
            Case "3"
                Return "1"
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Clears first so no stale values survive a record that leaves fields empty, then shows the
    ''' stored record or a blank model and returns it.
    ''' </summary>
    Public Function LoadModel(inJuk As ExamInjukModel) As ExamNutritionModel
        Clear()
        Dim nutrition As ExamNutritionModel = ExamNutritionRepository.FindByEiAuto(inJuk.Auto)

        If (nutrition Is Nothing) Then
            ' A blank model still becomes the baseline, so a new exam compares against empty
            ' fields.
            nutrition = New ExamNutritionModel
        End If

        ToolItems1.CmbValue = nutrition.Item1
        ToolItems2.CmbValue = nutrition.Item2
        ToolItems3.CmbValue = nutrition.Item3
        ToolItems4.CmbValue = nutrition.Item4
        ToolItems5.CmbValue = nutrition.Item5
        ToolItems6.CmbValue = nutrition.Item6
        ToolItems7.CmbValue = nutrition.Item7
        ToolItems8.CmbValue = nutrition.Item8
        ToolItems9.CmbValue = nutrition.Item9
        ToolItems10.CmbValue = nutrition.Item10
        ToolItems11.CmbValue = nutrition.Item11
        ' Shows the stored score; it is written after the selectors, so if setting them fires the
        ' change handler, this value still ends up in the label.
        ToolScore.LbunitText = $"     {nutrition.Score} 점"
        ToolEvaluation.CmbValue = nutrition.Evaluation
        chkAdvice1.Checked = ConvertModule.SetChk(nutrition.PrescriptionAdvice1)
        chkAdvice2.Checked = ConvertModule.SetChk(nutrition.PrescriptionAdvice2)
        chkAdvice3.Checked = ConvertModule.SetChk(nutrition.PrescriptionAdvice3)
        chkRestraint1.Checked = ConvertModule.SetChk(nutrition.PrescriptionRestraint1)
        chkRestraint2.Checked = ConvertModule.SetChk(nutrition.PrescriptionRestraint2)
        chkRestraint3.Checked = ConvertModule.SetChk(nutrition.PrescriptionRestraint3)
        chkGoodHabits1.Checked = ConvertModule.SetChk(nutrition.PrescriptionGoodHabits1)
        chkGoodHabits2.Checked = ConvertModule.SetChk(nutrition.PrescriptionGoodHabits2)
        chkLinkage.Checked = ConvertModule.SetChk(nutrition.PrescriptionLinkage)

        _prevData = nutrition
        Return nutrition
    End Function

    ''' <summary>
    ''' Resets only the controls; callers that need a new baseline must follow it with LoadModel.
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
        ToolScore.LbunitText = Nothing
        ToolEvaluation.CmbValue = Nothing
        chkAdvice1.Checked = False
        chkAdvice2.Checked = False
        chkAdvice3.Checked = False
        chkRestraint1.Checked = False
        chkRestraint2.Checked = False
        chkRestraint3.Checked = False
        chkGoodHabits1.Checked = False
        chkGoodHabits2.Checked = False
        chkLinkage.Checked = False
    End Sub

    ''' <summary>
    ''' Checks the answers in order and stops at the first empty one, showing its message and
    ''' passing its inner editor to the callback; the checkboxes are optional and never checked.
    ''' </summary>
    Public Function ValidModel(nutrition As ExamNutritionModel, errorCallback As Action(Of Control)) As Boolean
        If StringModule.IsEmpty(nutrition.Item1) Then
            modCommon.Msg("생활습관(영양) 1 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems1.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item2) Then
            modCommon.Msg("생활습관(영양) 2 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems2.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item3) Then
            modCommon.Msg("생활습관(영양) 3 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems3.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item4) Then
            modCommon.Msg("생활습관(영양) 4 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems4.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item5) Then
            modCommon.Msg("생활습관(영양) 5 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems5.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item6) Then
            modCommon.Msg("생활습관(영양) 6 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems6.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item7) Then
            modCommon.Msg("생활습관(영양) 7 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems7.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item8) Then
            modCommon.Msg("생활습관(영양) 8 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems8.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item9) Then
            modCommon.Msg("생활습관(영양) 9 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems9.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item10) Then
            modCommon.Msg("생활습관(영양) 10 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems10.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Item11) Then
            modCommon.Msg("생활습관(영양) 11 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems11.cmb)
            Return False
        End If
        If StringModule.IsEmpty(nutrition.Evaluation) Then
            modCommon.Msg("생활습관(영양) [평가]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            ' The evaluation selector exposes its editor as cmbvalue1, not cmb like the item
            ' selectors.
            errorCallback.Invoke(ToolEvaluation.cmbvalue1)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds the Item4 part of each selector's GetItem result, e.g. points 2, 1 and 0 on three items
    ''' with the rest 0 give "3"; it is returned as text because the model's Score is text.
    ''' </summary>
    Private Function CalculateTotalScore() As String
        Dim score = 0
        score += ToolItems1.GetItem().Item4
        score += ToolItems2.GetItem().Item4
        score += ToolItems3.GetItem().Item4
        score += ToolItems4.GetItem().Item4
        score += ToolItems5.GetItem().Item4
        score += ToolItems6.GetItem().Item4
        score += ToolItems7.GetItem().Item4
        score += ToolItems8.GetItem().Item4
        score += ToolItems9.GetItem().Item4
        score += ToolItems10.GetItem().Item4
        score += ToolItems11.GetItem().Item4

        Return score.ToString()
    End Function

    ''' <summary>
    ''' One handler for all eleven selectors, so the label follows every answer change with the same
    ''' padded format LoadModel uses.
    ''' </summary>
    Private Sub ToolItems11_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems1.ChangedCmbValue, ToolItems2.ChangedCmbValue, ToolItems3.ChangedCmbValue, ToolItems4.ChangedCmbValue, ToolItems5.ChangedCmbValue, ToolItems6.ChangedCmbValue, ToolItems7.ChangedCmbValue, ToolItems8.ChangedCmbValue, ToolItems9.ChangedCmbValue, ToolItems10.ChangedCmbValue, ToolItems11.ChangedCmbValue
        Dim totalScore = CalculateTotalScore()
        ToolScore.LbunitText = $"     {totalScore} 점"
    End Sub

    ''' <summary>
    ''' Shared by all nine prescription checkboxes; a checked box turns orange-red and an unchecked
    ''' one goes back to near-black.
    ''' </summary>
    Private Sub chkAdvices_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdvice1.CheckedChanged, chkAdvice2.CheckedChanged, chkAdvice3.CheckedChanged, chkGoodHabits1.CheckedChanged, chkGoodHabits2.CheckedChanged, chkLinkage.CheckedChanged, chkRestraint1.CheckedChanged, chkRestraint2.CheckedChanged, chkRestraint3.CheckedChanged
        ' Assumes every sender is a CheckEdit, which holds for the controls listed in Handles.
        Dim checkbox As DevExpress.XtraEditors.CheckEdit = sender

        If checkbox.Checked Then
            checkbox.ForeColor = Color.OrangeRed
        Else
            checkbox.ForeColor = Color.FromArgb(27, 27, 27)
        End If

    End Sub
End Class
