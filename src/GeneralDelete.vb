' Deletes a user-chosen set of general-exam records for one exam entry, keyed by _info.Injuk.Auto,
' and resets the matching status values. LoadGeneral reads the entry's status and enables only the
' check boxes whose data exists. AllCheckedGeneral then ticks the enabled group boxes, so it must
' run after LoadGeneral. Delete asks for confirmation, removes the records behind each ticked box
' through the repositories, and writes "0" status values through ConvertModule.
Imports cspModCommon

Public Class GeneralDelete

    Private _info As Models.CombinedSearchKind
    ''' <summary>
    ''' The constructor that takes arguments replaces this instance; with the parameterless
    ''' constructor _info stays Nothing, so LoadGeneral and Delete need the other constructor.
    ''' </summary>
    Private _gumJin As New Models.ExamGumJinModel

    Public Sub New(info As Models.CombinedSearchKind, gumjin As Models.ExamGumJinModel)
        _info = info
        _gumJin = gumjin
        InitializeComponent()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Public _isDelete As Boolean = False

    ''' <summary>
    ''' Only the four group boxes are ticked, and only when enabled; in Delete a ticked group box
    ''' takes over its per-item boxes through the Else branches.
    ''' </summary>
    Public Sub AllCheckedGeneral()
        IsChecked(chk일반문진표)
        IsChecked(chk일반추가)
        IsChecked(chk생활습관)
        IsChecked(chk생활습관처방전)
    End Sub

    ''' <summary>
    ''' Sets all fourteen boxes at once; LoadGeneral calls it with False so every box starts
    ''' disabled before the status decides which to reopen.
    ''' </summary>
    Public Sub IsCheckedEnabled(isEnabled As Boolean)
        chk일반문진표.Enabled = isEnabled
        chk일반추가.Enabled = isEnabled
        chk생활습관.Enabled = isEnabled
        chk생활습관처방전.Enabled = isEnabled
        chk흡연.Enabled = isEnabled
        chk영양.Enabled = isEnabled
        chk음주.Enabled = isEnabled
        chk비만.Enabled = isEnabled
        chk운동.Enabled = isEnabled
        chk흡연처방전.Enabled = isEnabled
        chk영양처방전.Enabled = isEnabled
        chk음주처방전.Enabled = isEnabled
        chk비만처방전.Enabled = isEnabled
        chk운동처방전.Enabled = isEnabled
    End Sub


    Public Sub LoadGeneral()
        IsCheckedEnabled(False)

        Dim status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)

        If status.GeneralQn Then
            chk일반문진표.Enabled = True
        End If

        ' Each value is parsed as an integer, so any one non-zero value enables the box; for
        ' example "0", "2", "0" enables it, while three zeros leave it disabled.
        If ConvertModule.ParseInteger(status.GeneralPr) <> 0 OrElse ConvertModule.ParseInteger(status.DepressPr) <> 0 OrElse ConvertModule.ParseInteger(status.CoglmpPr) <> 0 Then
            chk일반추가.Enabled = True
        End If

        ' The lifestyle boxes open only when IsLifeStyleStatus is False. Each item box and its
        ' prescription box share one non-zero status check, so they are enabled together.
        If status.IsLifeStyleStatus() = False Then
            chk생활습관.Enabled = True
            chk생활습관처방전.Enabled = True
            If status.LifestyleSmoking <> 0 Then
                chk흡연.Enabled = True
                chk흡연처방전.Enabled = True
            End If

            If status.LifestyleAlcohol <> 0 Then
                chk음주.Enabled = True
                chk음주처방전.Enabled = True
            End If

            If status.LifestyleExercise <> 0 Then
                chk운동.Enabled = True
                chk운동처방전.Enabled = True
            End If

            If status.LifestyleNutrition <> 0 Then
                chk영양.Enabled = True
                chk영양처방전.Enabled = True
            End If

            If status.LifestyleOverweight <> 0 Then
                chk비만.Enabled = True
                chk비만처방전.Enabled = True
            End If

        End If

    End Sub

    Public Function Delete() As Boolean
        ' True only when the user answers Yes; nothing below runs otherwise, and the function
        ' returns False.
        Dim hasDeleted As Boolean = Msg("선택 한 항목을 정말로 삭제 하시겠습니까..?", MessageBoxButtons.YesNo, 2, "") = DialogResult.Yes


        If hasDeleted Then
            ' The status is read once, before anything is deleted, so the prescription status checks
            ' below see the values as they were before this call.
            Dim status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)

            If chk일반문진표.Checked Then
                ExamGenQuestionnaireRepository.Delete(_info.Injuk.Auto)
                ExamStatusRepository.UpdateGenQn(_info.Injuk.Auto, False)
            End If

            ' Deletes the three additional-exam record sets, then clears their flags and resets
            ' the progress for _gumJin.Yuhyung and the two additional status keys.
            If chk일반추가.Checked Then
                ExamGeneralRepository.Delete(_info.Injuk.Auto)
                ExamCoglmpRepository.Delete(_info.Injuk.Auto)
                ExamDepressionRepository.Delete(_info.Injuk.Auto)

                ExamGeneralRepository.UpdateStatus(_info.Injuk.Auto, "0")
                ExamStatusRepository.UpdateGenGumsa(_info.Injuk.Auto, False)


                Call ConvertModule.SaveStatusPr(_info.Injuk.Auto, _gumJin.Yuhyung, "0", "")


                Call ConvertModule.SaveAllAdditionalStatus(_info.Injuk.Auto, "정신건강검사", "0")
                Call ConvertModule.SaveAllAdditionalStatus(_info.Injuk.Auto, "인지기능장애", "0")

            End If

            ' A ticked group box deletes all five item records and the info record, then resets
            ' every item status and the "ZZ" progress through DeleteLifeStyleStatus, whatever the
            ' item boxes say.
            If chk생활습관.Checked Then
                ExamSmokingRepository.Delete(_info.Injuk.Auto)
                ExamAlcoholRepository.Delete(_info.Injuk.Auto)
                ExamExerciseRepository.Delete(_info.Injuk.Auto)
                ExamNutritionRepository.Delete(_info.Injuk.Auto)
                ExamOverWeightRepository.Delete(_info.Injuk.Auto)
                ExamLifestyleInfoRepository.Delete(_info.Injuk.Auto)

                DeleteLifeStyleStatus()

            Else
                ' Each ticked item box deletes only that item's record and resets its own status
                ' key to "0".
                If chk흡연.Checked Then
                    ExamSmokingRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "흡연", "0")
                End If

                If chk음주.Checked Then
                    ExamAlcoholRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "음주", "0")
                End If

                If chk운동.Checked Then
                    ExamExerciseRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "운동", "0")
                End If

                If chk영양.Checked Then
                    ExamNutritionRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "영양", "0")
                End If

                If chk비만.Checked Then
                    ExamOverWeightRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "비만", "0")
                End If

                ' The lifestyle info record and the "ZZ" progress are cleared only when the
                ' status read after the item deletions says so, not because of which item boxes were checked.
                If ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto).IsLifeStyleStatus() = True Then
                    ExamLifestyleInfoRepository.Delete(_info.Injuk.Auto)

                    Call ConvertModule.SaveStatusPr(_info.Injuk.Auto, "ZZ", "0", "")
                End If

            End If

            ' A ticked group box deletes the whole prescription record. Otherwise each ticked item
            ' is removed on its own, using the flag from the status read earlier in this call. For
            ' example, deleting smoking and its prescription together still passes the smoking
            ' flag the entry had before the deletion.
            If chk생활습관처방전.Checked Then
                ExamRxLifeStyleRepository.Delete(_info.Injuk.Auto)

                DeleteLifeStyleRxStatus()
            Else
                If chk흡연처방전.Checked Then
                    Dim IsSmoking = status.IsSmokingStatus()
                    ExamRxLifeStyleRepository.DeleteUpdateSmoking(_info.Injuk.Auto, IsSmoking)
                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "흡연처방전", "0")
                End If


                If chk음주처방전.Checked Then
                    Dim IsAlcohol = status.IsAlcoholStatus()
                    ExamRxLifeStyleRepository.DeleteUpdateAlcohol(_info.Injuk.Auto, IsAlcohol)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "음주처방전", "0")
                End If

                If chk운동처방전.Checked Then
                    Dim IsExercise = status.IsExerciseStatus()
                    ExamRxLifeStyleRepository.DeleteUpdateExercise(_info.Injuk.Auto, IsExercise)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "운동처방전", "0")
                End If

                If chk영양처방전.Checked Then
                    Dim IsNutrition = status.IsNutritionStatus()
                    ExamRxLifeStyleRepository.DeleteUpdateNutrition(_info.Injuk.Auto, IsNutrition)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "영양처방전", "0")
                End If

                If chk비만처방전.Checked Then
                    Dim IsOverweight = status.IsOverweightStatus()
                    ExamRxLifeStyleRepository.DeleteUpdateOverWeight(_info.Injuk.Auto, IsOverweight)

                    Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "비만처방전", "0")
                End If

            End If
        End If

        ' Only when all four group boxes were ticked is the _gumJin.Yuhyung progress reset again,
        ' after every deletion and status write above has run.
        If hasDeleted AndAlso chk일반문진표.Checked AndAlso chk일반추가.Checked AndAlso chk생활습관.Checked AndAlso chk생활습관처방전.Checked Then
            Call ConvertModule.SaveStatusPr(_info.Injuk.Auto, _gumJin.Yuhyung, "0", "")
        End If

        ' Reports the confirmation result, so True is returned even when no box was ticked and
        ' nothing was deleted.
        Return hasDeleted
    End Function


    ''' <summary>
    ''' Writes "0" for all five item keys and for the "ZZ" progress; it does not delete records, so
    ''' callers must delete them first.
    ''' </summary>
    Private Sub DeleteLifeStyleStatus()
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "흡연", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "음주", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "운동", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "영양", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "비만", "0")

        Call ConvertModule.SaveStatusPr(_info.Injuk.Auto, "ZZ", "0", "")
    End Sub

    ''' <summary>
    ''' Writes "0" for all five prescription keys; the prescription record itself is deleted by the
    ''' caller.
    ''' </summary>
    Private Sub DeleteLifeStyleRxStatus()
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "흡연처방전", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "음주처방전", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "운동처방전", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "영양처방전", "0")
        Call ConvertModule.SaveAllLifeStyleStatus(_info.Injuk.Auto, "비만처방전", "0")
    End Sub

    ''' <summary>
    ''' Ticks a box only when it is enabled, so boxes that LoadGeneral left disabled because they
    ''' have no data stay unticked.
    ''' </summary>
    Private Sub IsChecked(checkBox As DevExpress.XtraEditors.CheckEdit)
        If checkBox.Enabled = True Then
            checkBox.Checked = True
        End If
    End Sub
End Class
