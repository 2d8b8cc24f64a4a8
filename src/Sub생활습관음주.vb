' A user control for the alcohol part of a lifestyle questionnaire: eleven scored combo items (1,
' 2-1, 2-2, 3 to 10), an evaluation and a prescription, with a live total score. LoadModel fills
' the controls from the repository and keeps a snapshot in _prevData. SetModel builds a fresh
' model from the controls, and CheckDataChanged compares it with that snapshot. This comparison
' decides whether SaveOfMove prompts and whether Save writes. Save can validate, persists the
' record, sets the lifestyle status to "0", "1" or "2", and can copy the score to the prescription
' record.
Imports cspModCommon

''' <summary>
''' 생활습관 | 음주 서브화면
''' </summary>
Public Class Sub생활습관음주 : Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Snapshot of the last loaded or saved record, used to detect unsaved edits. It stays Nothing
    ''' until LoadModel or a completed Save assigns it.
    ''' </summary>
    Private _prevData As Models.ExamAlcoholModel

    Public Sub New()
        InitializeComponent()
        ' Blanks the score label so no total shows before items are picked or a record is loaded.
        ToolScore.LbunitText = Nothing
    End Sub

    ''' <summary>
    ''' Reads every value from the controls at call time. Both user fields get the current user's
    ''' ID, and Score is recomputed from the items rather than read from the label.
    ''' </summary>
    Public Function SetModel(inJuk As Models.ExamInjukModel)
        Dim model As New Models.ExamAlcoholModel With {
            .Eiauto = inJuk.Auto,
            .Inuser = MUsrR.ID,
            .UpUser = MUsrR.ID,
            .Item1 = ToolItems1.CmbValue,
            .Item2_1 = ToolItems2_1.CmbValue,
            .Item2_2 = ToolItems2_2.CmbValue,
            .Item3 = ToolItems3.CmbValue,
            .Item4 = ToolItems4.CmbValue,
            .Item5 = ToolItems5.CmbValue,
            .Item6 = ToolItems6.CmbValue,
            .Item7 = ToolItems7.CmbValue,
            .Item8 = ToolItems8.CmbValue,
            .Item9 = ToolItems9.CmbValue,
            .Item10 = ToolItems10.CmbValue,
            .Score = CalculateTotalScore(),
            .Evaluation = ToolEvaluation.CmbValue,
            .Presc = ToolPresc.CmbValue
        }

        Return model
    End Function

    Private Function CheckDataChanged(inJuk As Models.ExamInjukModel) As Boolean
        Dim currentData As Models.ExamAlcoholModel = SetModel(inJuk)

        ' True means the controls no longer match the snapshot.
        Return (_prevData.IsCompare(currentData) = False)
    End Function

    Public Function SaveOfMove(inJuk As Models.ExamInjukModel, question As Models.ExamGenQuestionnaireModel, Optional title As String = Nothing) As DialogResult
        ' With no edits there is no prompt, and No is returned so the caller carries on as if the
        ' user had declined to save.
        If CheckDataChanged(inJuk) = False Then Return DialogResult.No

        ' Yes saves without a validation callback, so ValidModel is skipped. No reloads the stored
        ' record and discards the edits. Cancel leaves the controls as they are and hands Cancel
        ' back so the caller can stay.
        Dim answer = Msg($"작성중인 {title} 내용이 있습니다. 저장하시겠습니까?", MessageBoxButtons.YesNoCancel, 1, "")
        If answer = DialogResult.Yes Then
            Save(inJuk, question)
        ElseIf answer = DialogResult.No Then
            LoadModel(inJuk)
        End If
        Return answer
    End Function

    Public Function Save(inJuk As Models.ExamInjukModel, Optional question As Models.ExamGenQuestionnaireModel = Nothing, Optional onValidError As Action(Of Control) = Nothing)
        ' A questionnaire flagged "1" blocks the save with a message. When no questionnaire is
        ' passed, this check is skipped.
        If question IsNot Nothing AndAlso question.IsAlcohol = "1" Then
            Msg("생활습관(음주/절주) 대상자가 아닙니다..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' Passing a callback turns on validation and also marks the save as complete, which
        ' selects status "2" instead of "1" below.
        Dim isCheck As Boolean = (onValidError IsNot Nothing)
        Dim alcohol As Models.ExamAlcoholModel = SetModel(inJuk)
        If isCheck Then
            If ValidModel(alcohol, onValidError) = False Then
                Return False
            End If
        End If

        ' When nothing differs from the last loaded or saved record, this returns True early, so
        ' it skips the repository save and the prescription prompt. A validated save still raises
        ' the status of a complete record to "2".
        If CheckDataChanged(inJuk) = False Then
            If isCheck AndAlso alcohol.SaveCheckData(alcohol) Then ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "음주", "2")
            Return True
        End If

        ' The record is written before the status update and before the prescription prompt.
        ExamAlcoholRepository.Save(alcohol)

        ' Status becomes "2" for a validated save and "1" for an unvalidated one when
        ' SaveCheckData passes. It becomes "0" when SaveCheckData fails.
        If alcohol.SaveCheckData(alcohol) Then
            ' 저장된 health 문진 체크
            If isCheck Then
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "음주", "2")
            Else
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "음주", "1")
            End If
        Else
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "음주", "0")
        End If

        '생활습관[음주] 점수 처방테이블 UPDATE
        Dim rxLifeStyle = ExamRxLifeStyleRepository.FindByEiAuto(alcohol.Eiauto)
        ' When no prescription record exists, a new one keyed to the same Eiauto is used, so the
        ' score comparison still runs.
        If rxLifeStyle Is Nothing Then
            rxLifeStyle = New Models.ExamRxLifeStyleModel
            rxLifeStyle.Eiauto = alcohol.Eiauto
        End If
        ' For example, with Score "7" and a stored AcScore of "5", the user is asked. Yes writes 7
        ' and saves the prescription record, while No leaves it unchanged.
        If alcohol.Score <> rxLifeStyle.AcScore Then
            Dim result = modCommon.Msg("생활습관(음주) 점수가 변경 되었습니다. 음주 처방전 [점수]를 수정 하시겠습니까..?", MessageBoxButtons.YesNo, 1, "")
            If result = Windows.Forms.DialogResult.Yes Then
                rxLifeStyle.AcScore = alcohol.Score
                ExamRxLifeStyleRepository.Save(rxLifeStyle)
            End If
        End If

        ' The snapshot is updated whatever the prescription answer was, so later change checks
        ' compare against what was just saved.
        _prevData = alcohol

        Return True
    End Function

    Public Function LoadModel(inJuk As Models.ExamInjukModel) As Models.ExamAlcoholModel
        ' A missing record is replaced by an empty model, so the controls and the snapshot both
        ' take that model's defaults.
        Clear()

        Dim alcohol = ExamAlcoholRepository.FindByEiAuto(inJuk.Auto)
        If alcohol Is Nothing Then alcohol = New Models.ExamAlcoholModel
        ToolItems1.CmbValue = alcohol.Item1
        ToolItems2_1.CmbValue = alcohol.Item2_1
        ToolItems2_2.CmbValue = alcohol.Item2_2
        ToolItems3.CmbValue = alcohol.Item3
        ToolItems4.CmbValue = alcohol.Item4
        ToolItems5.CmbValue = alcohol.Item5
        ToolItems6.CmbValue = alcohol.Item6
        ToolItems7.CmbValue = alcohol.Item7
        ToolItems8.CmbValue = alcohol.Item8
        ToolItems9.CmbValue = alcohol.Item9
        ToolItems10.CmbValue = alcohol.Item10
        ' The label shows the stored score, not a value recomputed from the loaded items.
        ToolScore.LbunitText = $"     {alcohol.Score} 점"
        ToolEvaluation.CmbValue = alcohol.Evaluation
        ToolPresc.CmbValue = alcohol.Presc

        _prevData = alcohol

        Return alcohol

    End Function

    ''' <summary>
    ''' Sums the fourth tuple element of each item's selected entry. For example, picks worth 1, 2
    ''' and 4 with all other items at 0 give "7". The result is returned as text to match the
    ''' model's Score.
    ''' </summary>
    Private Function CalculateTotalScore() As String
        Dim total As Integer = 0
        total += ToolItems1.GetItem.Item4
        total += ToolItems2_1.GetItem.Item4
        total += ToolItems2_2.GetItem.Item4
        total += ToolItems3.GetItem.Item4
        total += ToolItems4.GetItem.Item4
        total += ToolItems5.GetItem.Item4
        total += ToolItems6.GetItem.Item4
        total += ToolItems7.GetItem.Item4
        total += ToolItems8.GetItem.Item4
        total += ToolItems9.GetItem.Item4
        total += ToolItems10.GetItem.Item4
        Return total.ToString()
    End Function

    ''' <summary>
    ''' Resets only the controls. _prevData is left as it is, so a change check after Clear compares
    ''' empty controls with the old snapshot.
    ''' </summary>
    Public Sub Clear()
        ToolItems1.CmbValue = Nothing
        ToolItems2_1.CmbValue = Nothing
        ToolItems2_2.CmbValue = Nothing
        ToolItems3.CmbValue = Nothing
        ToolItems4.CmbValue = Nothing
        ToolItems5.CmbValue = Nothing
        ToolItems6.CmbValue = Nothing
        ToolItems7.CmbValue = Nothing
        ToolItems8.CmbValue = Nothing
        ToolItems9.CmbValue = Nothing
        ToolItems10.CmbValue = Nothing
        ToolScore.LbunitText = Nothing
        ToolEvaluation.CmbValue = Nothing
        ToolPresc.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Fields are checked in a fixed order, and the check stops at the first empty one. Each item
    ''' passes its cmb to the callback, while evaluation and prescription pass cmbvalue1, so the
    ''' caller can focus the offending control.
    ''' </summary>
    Public Function ValidModel(alcohol As Models.ExamAlcoholModel, errorCallback As Action(Of Control)) As Boolean
        If IsEmpty(alcohol.Item1) Then
            Msg("생활습관(음주) 1 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems1.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item2_1) Then
            Msg("생활습관(음주) 2-1 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems2_1.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item2_2) Then
            Msg("생활습관(음주) 2-2 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems2_2.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item3) Then
            Msg("생활습관(음주) 3 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems3.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item4) Then
            Msg("생활습관(음주) 4 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems4.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item5) Then
            Msg("생활습관(음주) 5 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems5.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item6) Then
            Msg("생활습관(음주) 6 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems6.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item7) Then
            Msg("생활습관(음주) 7 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems7.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item8) Then
            Msg("생활습관(음주) 8 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems8.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item9) Then
            Msg("생활습관(음주) 9 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems9.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Item10) Then
            Msg("생활습관(음주) 10 번 항목을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolItems10.cmb)
            Return False
        ElseIf IsEmpty(alcohol.Evaluation) Then
            Msg("생활습관(음주) [평가]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolEvaluation.cmbvalue1)
            Return False
        ElseIf IsEmpty(alcohol.Presc) Then
            Msg("생활습관(음주) [처방]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(Me.ToolPresc.cmbvalue1)
            Return False
        End If
        Return True
    End Function

    Private Sub ToolItems_ChangedCmbValue(sender As Object, e As EventArgs) Handles _
        ToolItems1.ChangedCmbValue,
        ToolItems2_1.ChangedCmbValue,
        ToolItems2_2.ChangedCmbValue,
        ToolItems3.ChangedCmbValue,
        ToolItems4.ChangedCmbValue,
        ToolItems5.ChangedCmbValue,
        ToolItems6.ChangedCmbValue,
        ToolItems7.ChangedCmbValue,
        ToolItems8.ChangedCmbValue,
        ToolItems9.ChangedCmbValue,
        ToolItems10.ChangedCmbValue

        ' Runs on a change to any of the eleven scored items, so the label follows the live
        ' selection. Evaluation and prescription changes do not trigger it.
        Dim total As String = CalculateTotalScore()
        ToolScore.LbunitText = $"     {total} 점"
    End Sub

End Class
