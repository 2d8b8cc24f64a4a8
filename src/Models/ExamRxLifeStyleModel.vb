' Holds one lifestyle prescription record and checks and compares it. The record has five
' sections: smoking, alcohol, exercise, nutrition and weight, and each section is led by a status
' flag. Every answer is a string mapped to an rx_ column; checkboxes hold "0" or "1", and
' free-text "kita" fields go with the boxes that need extra text. Each section's Validate method
' throws RxLifestyleException at the first missing answer, so the caller gets one error at a time,
' in the order the checks are written. IsEqual compares every answer field but skips the two
' integer keys and the four audit fields.
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    ''' <summary>
    ''' The property initialisers make a new instance a blank form. Every status and checkbox starts
    ''' at "0" and every free-text answer starts as an empty string. A new instance therefore counts
    ''' as having no section switched on, according to IsRxstatus.
    ''' </summary>
    Public Class ExamRxLifeStyleModel
        ''' <summary>
        ''' Auto and Eiauto are the only Integer columns. They are not part of IsEqual, so two
        ''' records with different keys but the same answers still compare equal.
        ''' </summary>
        <Column("rx_auto")>
        Public Property Auto As Integer
        <Column("rx_eiauto")>
        Public Property Eiauto As Integer

        ''' <summary>
        ''' Section flag, read by IsRxstatus and IsRxSkStatus. "0" is the default, and "1" is the
        ''' only value that IsRxSkStatus accepts.
        ''' </summary>
        <Column("rx_sk_status")>
        Public Property SkStatus As String = "0"
        ''' <summary>
        ''' Items 1 to 3 of the smoking section start empty rather than "0". ValidateSmoking
        ''' requires each of them to be filled in.
        ''' </summary>
        <Column("rx_sk_1")>
        Public Property Sk As String = ""
        <Column("rx_sk_2")>
        Public Property SkNicotineDependence As String = ""
        <Column("rx_sk_3")>
        Public Property SkCessationPlan As String = ""

        ''' <summary>
        ''' The rx_sk_4_* checkbox group. Only SkOther ("4-5") is validated: when it is "1",
        ''' SkOtherText must also be filled. The rx_sk_4_2_* boxes sit under SkPrescription by
        ''' column name, but no code here ties them to it.
        ''' </summary>
        <Column("rx_sk_4_1")>
        Public Property SkEducation As String = "0"
        <Column("rx_sk_4_2")>
        Public Property SkPrescription As String = "0"
        <Column("rx_sk_4_2_1")>
        Public Property SkNicotine As String = "0"
        <Column("rx_sk_4_2_2")>
        Public Property SkBupropion As String = "0"
        <Column("rx_sk_4_2_3")>
        Public Property SkVarenicline As String = "0"
        <Column("rx_sk_4_3")>
        Public Property SkProgram As String = "0"
        <Column("rx_sk_4_4")>
        Public Property SkDocument As String = "0"
        <Column("rx_sk_4_5")>
        Public Property SkOther As String = "0"
        <Column("rx_sk_4_5kita")>
        Public Property SkOtherText As String = ""

        ''' <summary>
        ''' The rx_sk_5_* checkbox group works the same way. SkOther2 = "1" makes SkOtherText2
        ''' required in ValidateSmoking; the other boxes are never checked.
        ''' </summary>
        <Column("rx_sk_5_1")>
        Public Property SkSufficientWater As String = "0"
        <Column("rx_sk_5_2")>
        Public Property SkSnack As String = "0"
        <Column("rx_sk_5_3")>
        Public Property SkBathShower As String = "0"
        <Column("rx_sk_5_4")>
        Public Property SkMeditation As String = "0"
        <Column("rx_sk_5_5")>
        Public Property SkWalking As String = "0"
        <Column("rx_sk_5_6")>
        Public Property SkOther2 As String = "0"
        <Column("rx_sk_5_6kita")>
        Public Property SkOtherText2 As String = ""
        ''' <summary>
        ''' SkOtherText3 has no matching checkbox and no validation. It only takes part in IsEqual.
        ''' </summary>
        <Column("rx_sk_6kita")>
        Public Property SkOtherText3 As String = ""

        ''' <summary>
        ''' Alcohol section flag, read by IsRxstatus and IsRxAcStatus.
        ''' </summary>
        <Column("rx_ac_status")>
        Public Property AcStatus As String = "0"
        ''' <summary>
        ''' The score is a free string and ValidateAlcohol only requires it to be non-empty. No
        ''' numeric range or format is checked.
        ''' </summary>
        <Column("rx_ac_score")>
        Public Property AcScore As String = ""
        ''' <summary>
        ''' The rx_ac_0_* boxes form a group in which only box 8 needs its text, Ac0_8Text, when it
        ''' is set to "1".
        ''' </summary>
        <Column("rx_ac_0_1")>
        Public Property Ac0_1 As String = "0"
        <Column("rx_ac_0_2")>
        Public Property Ac0_2 As String = "0"
        <Column("rx_ac_0_3")>
        Public Property Ac0_3 As String = "0"
        <Column("rx_ac_0_4")>
        Public Property Ac0_4 As String = "0"
        <Column("rx_ac_0_5")>
        Public Property Ac0_5 As String = "0"
        <Column("rx_ac_0_6")>
        Public Property Ac0_6 As String = "0"
        <Column("rx_ac_0_7")>
        Public Property Ac0_7 As String = "0"
        <Column("rx_ac_0_8")>
        Public Property Ac0_8 As String = "0"
        <Column("rx_ac_0_8kita")>
        Public Property Ac0_8Text As String = ""

        ''' <summary>
        ''' A required single answer, checked last in ValidateAlcohol. It is reported only after the
        ''' score and the box-8 text have both passed.
        ''' </summary>
        <Column("rx_ac_1")>
        Public Property AcAlcoholState As String = ""
        ''' <summary>
        ''' Neither the rx_ac_2_* boxes nor Ac3kita is checked by ValidateAlcohol. They only take
        ''' part in IsEqual.
        ''' </summary>
        <Column("rx_ac_2_1")>
        Public Property Ac2_1 As String = "0"
        <Column("rx_ac_2_2_1")>
        Public Property Ac2_2_1 As String = "0"
        <Column("rx_ac_2_2_2")>
        Public Property Ac2_2_2 As String = "0"
        <Column("rx_ac_2_2_3")>
        Public Property Ac2_2_3 As String = "0"
        <Column("rx_ac_2_3_1")>
        Public Property Ac2_3_1 As String = "0"
        <Column("rx_ac_2_3_2")>
        Public Property Ac2_3_2 As String = "0"

        <Column("rx_ac_3kita")>
        Public Property Ac3kita As String = ""

        ''' <summary>
        ''' Exercise section flag, read by IsRxstatus and IsRxExStatus.
        ''' </summary>
        <Column("rx_ex_status")>
        Public Property ExStatus As String = "0"
        ''' <summary>
        ''' A required answer and the first thing ValidateExercise checks.
        ''' </summary>
        <Column("rx_ex_1")>
        Public Property ExExerciseLevel As String = ""
        ''' <summary>
        ''' The rx_ex_2_1_* activity boxes. Only ExOther ("2-1-11") requires text, and that text is
        ''' stored in the column rx_ex_2_11kita, not in a 2_1_11 name.
        ''' </summary>
        <Column("rx_ex_2_1_1")>
        Public Property ExFastWalking As String = "0"
        <Column("rx_ex_2_1_2")>
        Public Property ExWalking As String = "0"
        <Column("rx_ex_2_1_3")>
        Public Property ExClimbing As String = "0"
        <Column("rx_ex_2_1_4")>
        Public Property ExSwimming As String = "0"
        <Column("rx_ex_2_1_5")>
        Public Property ExAquaticExercise As String = "0"
        <Column("rx_ex_2_1_6")>
        Public Property ExCycling As String = "0"
        <Column("rx_ex_2_1_7")>
        Public Property ExAerobics As String = "0"
        <Column("rx_ex_2_1_8")>
        Public Property ExDance As String = "0"
        <Column("rx_ex_2_1_9")>
        Public Property ExYoga As String = "0"
        <Column("rx_ex_2_1_10")>
        Public Property ExStrengthTraining As String = "0"
        <Column("rx_ex_2_1_11")>
        Public Property ExOther As String = "0"
        <Column("rx_ex_2_11kita")>
        Public Property ExOtherText2_11 As String = ""

        ''' <summary>
        ''' A required choice. When its value is "4", ExExerciseTimeText must also be filled in.
        ''' </summary>
        <Column("rx_ex_2_2")>
        Public Property ExExerciseTime As String = ""
        <Column("rx_ex_2_2kita")>
        Public Property ExExerciseTimeText As String = ""
        ''' <summary>
        ''' A required answer, checked after the time answer and its text.
        ''' </summary>
        <Column("rx_ex_2_3")>
        Public Property ExExerciseFrequency As String = ""

        ''' <summary>
        ''' The rx_ex_3_* condition boxes. Only box 12, ExOtherKita, requires its text,
        ''' ExOtherText3_12. Note that the column name uses a capital "Kita" here.
        ''' </summary>
        <Column("rx_ex_3_1")>
        Public Property ExObesityOverweight As String = "0"
        <Column("rx_ex_3_2")>
        Public Property ExStress As String = "0"
        <Column("rx_ex_3_3")>
        Public Property ExHypertension As String = "0"
        <Column("rx_ex_3_4")>
        Public Property ExDiabetes As String = "0"
        <Column("rx_ex_3_5")>
        Public Property ExHeartDisease As String = "0"
        <Column("rx_ex_3_6")>
        Public Property ExStroke As String = "0"
        <Column("rx_ex_3_7")>
        Public Property ExDyslipidemia As String = "0"
        <Column("rx_ex_3_8")>
        Public Property ExOsteoporosis As String = "0"
        <Column("rx_ex_3_9")>
        Public Property ExJointPainBackPain As String = "0"
        <Column("rx_ex_3_10")>
        Public Property ExFalls As String = "0"
        <Column("rx_ex_3_11")>
        Public Property ExDepression As String = "0"
        <Column("rx_ex_3_12")>
        Public Property ExOtherKita As String = "0"
        <Column("rx_ex_3_12Kita")>
        Public Property ExOtherText3_12 As String = ""
        ''' <summary>
        ''' Free text with no checkbox and no validation. It is compared only in IsEqual.
        ''' </summary>
        <Column("rx_ex_4kita")>
        Public Property ExOtherText4 As String = ""

        ''' <summary>
        ''' Nutrition section flag, read by IsRxstatus and IsRxNuStatus.
        ''' </summary>
        <Column("rx_nu_status")>
        Public Property NuStatus As String = "0"
        ''' <summary>
        ''' Nu1 is the only required nutrition answer. The rx_nu_2_* boxes are never validated.
        ''' </summary>
        <Column("rx_nu_1")>
        Public Property Nu1 As String = ""
        <Column("rx_nu_2_1")>
        Public Property Nu2_1 As String = "0"
        <Column("rx_nu_2_2")>
        Public Property Nu2_2 As String = "0"
        <Column("rx_nu_2_3")>
        Public Property Nu2_3 As String = "0"
        <Column("rx_nu_2_4")>
        Public Property Nu2_4 As String = "0"
        <Column("rx_nu_2_5")>
        Public Property Nu2_5 As String = "0"
        <Column("rx_nu_2_6")>
        Public Property Nu2_6 As String = "0"
        <Column("rx_nu_2_7")>
        Public Property Nu2_7 As String = "0"
        <Column("rx_nu_2_8")>
        Public Property Nu2_8 As String = "0"
        <Column("rx_nu_2_9")>
        Public Property Nu2_9 As String = "0"
        <Column("rx_nu_2_10")>
        Public Property Nu2_10 As String = "0"

        ''' <summary>
        ''' The rx_nu_3_* boxes. Only Nu3_10 = "1" makes its text, Nu3_10kita, required.
        ''' </summary>
        <Column("rx_nu_3_1")>
        Public Property Nu3_1 As String = "0"
        <Column("rx_nu_3_2")>
        Public Property Nu3_2 As String = "0"
        <Column("rx_nu_3_3")>
        Public Property Nu3_3 As String = "0"
        <Column("rx_nu_3_4")>
        Public Property Nu3_4 As String = "0"
        <Column("rx_nu_3_5")>
        Public Property Nu3_5 As String = "0"
        <Column("rx_nu_3_6")>
        Public Property Nu3_6 As String = "0"
        <Column("rx_nu_3_7")>
        Public Property Nu3_7 As String = "0"
        <Column("rx_nu_3_8")>
        Public Property Nu3_8 As String = "0"
        <Column("rx_nu_3_9")>
        Public Property Nu3_9 As String = "0"
        <Column("rx_nu_3_10")>
        Public Property Nu3_10 As String = "0"
        <Column("rx_nu_3_10kita")>
        Public Property Nu3_10kita As String = ""
        ''' <summary>
        ''' NuOtherKita is not validated and takes part only in IsEqual.
        ''' </summary>
        <Column("rx_nu_4kita")>
        Public Property NuOtherKita As String = ""

        ''' <summary>
        ''' Weight section flag, read by IsRxstatus and IsRxOwStatus.
        ''' </summary>
        <Column("rx_ow_status")>
        Public Property OwStatus As String = "0"
        ''' <summary>
        ''' Ow1 to Ow3 are required answers, checked in this order by ValidateOverWeight.
        ''' </summary>
        <Column("rx_ow_1")>
        Public Property Ow1 As String = ""
        <Column("rx_ow_2")>
        Public Property Ow2 As String = ""
        <Column("rx_ow_3")>
        Public Property Ow3 As String = ""
        ''' <summary>
        ''' This flag decides whether the four goal fields below are required. At its default "0"
        ''' all four must be filled; any other value skips them.
        ''' </summary>
        <Column("rx_ow_4_status")>
        Public Property Ow4Status As String = "0"
        ''' <summary>
        ''' The four goal values are free strings. ValidateOverWeight checks only that each one is
        ''' present, not that the numbers agree with each other.
        ''' </summary>
        <Column("rx_ow_4p_low")>
        Public Property Ow4pLow As String = ""
        <Column("rx_ow_4kg_goal")>
        Public Property Ow4kgGoal As String = ""
        <Column("rx_ow_4_month")>
        Public Property Ow4Month As String = ""
        <Column("rx_ow_4kg_loss")>
        Public Property Ow4kgLoss As String = ""
        ''' <summary>
        ''' The rx_ow_5_* boxes. Only box 9 requires its text, Ow5_9kita.
        ''' </summary>
        <Column("rx_ow_5_1")>
        Public Property Ow5_1 As String = "0"
        <Column("rx_ow_5_2")>
        Public Property Ow5_2 As String = "0"
        <Column("rx_ow_5_3")>
        Public Property Ow5_3 As String = "0"
        <Column("rx_ow_5_4")>
        Public Property Ow5_4 As String = "0"
        <Column("rx_ow_5_5")>
        Public Property Ow5_5 As String = "0"
        <Column("rx_ow_5_6")>
        Public Property Ow5_6 As String = "0"
        <Column("rx_ow_5_7")>
        Public Property Ow5_7 As String = "0"
        <Column("rx_ow_5_8")>
        Public Property Ow5_8 As String = "0"
        <Column("rx_ow_5_9")>
        Public Property Ow5_9 As String = "0"
        <Column("rx_ow_5_9kita")>
        Public Property Ow5_9kita As String = ""
        ''' <summary>
        ''' The rx_ow_6_* boxes. Only box 11 requires its text, Ow6_11kita.
        ''' </summary>
        <Column("rx_ow_6_1")>
        Public Property Ow6_1 As String = "0"
        <Column("rx_ow_6_2")>
        Public Property Ow6_2 As String = "0"
        <Column("rx_ow_6_3")>
        Public Property Ow6_3 As String = "0"
        <Column("rx_ow_6_4")>
        Public Property Ow6_4 As String = "0"
        <Column("rx_ow_6_5")>
        Public Property Ow6_5 As String = "0"
        <Column("rx_ow_6_6")>
        Public Property Ow6_6 As String = "0"
        <Column("rx_ow_6_7")>
        Public Property Ow6_7 As String = "0"
        <Column("rx_ow_6_8")>
        Public Property Ow6_8 As String = "0"
        <Column("rx_ow_6_9")>
        Public Property Ow6_9 As String = "0"
        <Column("rx_ow_6_10")>
        Public Property Ow6_10 As String = "0"
        <Column("rx_ow_6_11")>
        Public Property Ow6_11 As String = "0"
        <Column("rx_ow_6_11kita")>
        Public Property Ow6_11kita As String = ""
        ''' <summary>
        ''' Ow7kita is not validated and takes part only in IsEqual.
        ''' </summary>
        <Column("rx_ow_7kita")>
        Public Property Ow7kita As String = ""

        ''' <summary>
        ''' Audit columns. They are excluded from IsEqual, so saving the same answers again does not
        ''' make two records differ. The Date properties have no initialiser and start at Date's
        ''' default value.
        ''' </summary>
        <Column("rx_inuser")>
        Public Property Inuser As String = ""
        <Column("rx_indate")>
        Public Property Indate As Date
        <Column("rx_upuser")>
        Public Property UpUser As String = ""
        <Column("rx_update")>
        Public Property UpDate As Date

        ''' <summary>
        ''' Before any form answers are checked, the questionnaire gates the whole check. Its
        ''' Smoking4 answer must be present, and its Is흡연 must return True. Only then are items 1 to
        ''' 3 and the two "other" text pairs checked, and the method stops at the first failure.
        ''' </summary>
        Public Sub ValidateSmoking(question As ExamGenQuestionnaireModel)
            ' When Smoking4 is empty, the error for questionnaire item 4 is raised instead of the
            ' not-a-target error. This is because Is흡연 is only called once Smoking4 is known to be
            ' present.
            If Not StringModule.IsEmpty(question.Smoking4) Then
                If Not question.Is흡연() Then
                    Throw New RxLifestyleException("생활습관[흡연] 대상자가 아닙니다..!", EErrorType.흡연대상자)
                End If
            Else
                Throw New RxLifestyleException("문진표 [4번] 항목을 확인해주세요..!", EErrorType.문진표_4번)
            End If

            ' Items 1, 2 and 3 are each required, and they are checked in order. For example, if
            ' items 2 and 3 are both blank, only the item-2 error is thrown.
            If StringModule.IsEmpty(Me.Sk) Then
                Throw New RxLifestyleException("생활습관처방전(금연) 1 번 항목을 확인해주세요..! ", EErrorType.금연_1번)
            End If

            If StringModule.IsEmpty(Me.SkNicotineDependence) Then
                Throw New RxLifestyleException("생활습관처방전(금연) 2 번 항목을 확인해주세요..! ", EErrorType.금연_2번)
            End If

            If StringModule.IsEmpty(Me.SkCessationPlan) Then
                Throw New RxLifestyleException("생활습관처방전(금연) 3 번 항목을 확인해주세요..! ", EErrorType.금연_3번)
            End If

            ' The "other" rule: the text is required only when its box is exactly "1". A box
            ' holding "0" or any other value lets an empty text pass.
            If Me.SkOther = "1" AndAlso StringModule.IsEmpty(Me.SkOtherText) Then
                Throw New RxLifestyleException("생활습관처방전(금연) 4-5 번 [기타]항목을 확인해주세요..! ", EErrorType.금연_4_5번)
            End If

            If Me.SkOther2 = "1" AndAlso StringModule.IsEmpty(Me.SkOtherText2) Then
                Throw New RxLifestyleException("생활습관처방전(금연) 5-6 번  [기타]항목을 확인해주세요..! ", EErrorType.금연_5_6번)
            End If
        End Sub

        ''' <summary>
        ''' Unlike ValidateSmoking, this method consults the questionnaire with a single call and
        ''' does not check any questionnaire field for emptiness first. It then checks the score,
        ''' the box-8 text and the drinking state, in that order.
        ''' </summary>
        Public Sub ValidateAlcohol(question As ExamGenQuestionnaireModel)

            ' The inline If maps True to "1" and False to "2", and the comparison then throws for
            ' "1". In effect, the method throws whenever question.IsAlcohol() returns True.
            If If(question.IsAlcohol(), "1", "2") = "1" Then
                Throw New RxLifestyleException("생활습관처방전(음주/절주) 대상자가 아닙니다..!", EErrorType.음주대상자)
            End If

            ' A score made of any non-empty string passes this check.
            If StringModule.IsEmpty(Me.AcScore) Then
                Throw New RxLifestyleException("생활습관처방전(음주/절주) [점수]를 확인해주세요..! ", EErrorType.음주점수)
            End If

            ' Box 8 uses the same "1"-plus-text rule as the other "other" boxes.
            If Me.Ac0_8 = "1" AndAlso StringModule.IsEmpty(Me.Ac0_8Text) Then
                Throw New RxLifestyleException("생활습관처방전(음주/절주) 질환 유무 [기타]항목을 확인해주세요..! ", EErrorType.음주기타)
            End If

            If StringModule.IsEmpty(Me.AcAlcoholState) Then
                Throw New RxLifestyleException("생활습관처방전(음주/절주) 1 번 [음주상태]를 확인해주세요..! ", EErrorType.음주상태)
            End If
        End Sub

        ''' <summary>
        ''' This check uses nothing but the model's own fields. It does not read ExStatus, so it
        ''' checks the exercise fields whether or not the section is switched on.
        ''' </summary>
        Public Sub ValidateExercise()
            If StringModule.IsEmpty(Me.ExExerciseLevel) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 1 번 [운동 수준]항목을 확인해주세요..! ", EErrorType.운동1번운동수준)
            End If

            If Me.ExOther = "1" AndAlso StringModule.IsEmpty(Me.ExOtherText2_11) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 2-11 번 [기타]항목을 확인해주세요..! ", EErrorType.운동2_11번기타)
            End If

            ' The time answer must be present before its "4" case is checked. An empty time
            ' therefore gets the 2-2 error, never the text error.
            If StringModule.IsEmpty(Me.ExExerciseTime) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 2-2 번 [운동 시간]항목을 확인해주세요..! ", EErrorType.운동2_2번운동시간)
            End If

            ' Example: if ExExerciseTime is "4" and ExExerciseTimeText is blank, this throws. If
            ' the time is "3", a blank text passes.
            If Me.ExExerciseTime = "4" AndAlso StringModule.IsEmpty(Me.ExExerciseTimeText) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 2-11 번 [기타]항목을 확인해주세요..! ", EErrorType.운동2_11번기타)
            End If

            ' Frequency is checked only after the activity "other" text and the time have passed.
            If StringModule.IsEmpty(Me.ExExerciseFrequency) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 2-3 번 [운동 횟수]항목을 확인해주세요..! ", EErrorType.운동2_3번운동횟수)
            End If

            ' The box-12 text rule is the last check. A record that passes here is complete for
            ' the exercise section.
            If Me.ExOtherKita = "1" AndAlso StringModule.IsEmpty(Me.ExOtherText3_12) Then
                Throw New RxLifestyleException("생활습관처방전(운동) 3-12 번 [운동 횟수]항목을 확인해주세요..! ", EErrorType.운동3_12번운동횟수)
            End If
        End Sub

        ''' <summary>
        ''' Only two checks are made, and neither of them reads NuStatus.
        ''' </summary>
        Public Sub ValidateNutrition()
            If StringModule.IsEmpty(Me.Nu1) Then
                Throw New RxLifestyleException("생활습관처방전(영양) 1 번 항목을 확인해주세요..! ", EErrorType.영양1번)
            End If

            ' Box 10's text is required only when the box is "1".
            If Me.Nu3_10 = "1" AndAlso StringModule.IsEmpty(Me.Nu3_10kita) Then
                Throw New RxLifestyleException("생활습관처방전(영양) 10 번 [기타]항목을 확인해주세요..! ", EErrorType.영양10번기타)
            End If
        End Sub

        ''' <summary>
        ''' Ow1, Ow2 and Ow3 are always required. The goal block is required only while Ow4Status is
        ''' "0", and the two "other" text rules come last. The method does not read OwStatus.
        ''' </summary>
        Public Sub ValidateOverWeight()
            If StringModule.IsEmpty(Me.Ow1) Then
                Throw New RxLifestyleException("생활습관처방전(비만) 1 번 [체중] 항목을 확인해주세요..! ", EErrorType.비만1번체중)
            End If

            If StringModule.IsEmpty(Me.Ow2) Then
                Throw New RxLifestyleException("생활습관처방전(비만) 2 번 [복부비만] 항목을 확인해주세요..! ", EErrorType.비만2번복부비만)
            End If

            If StringModule.IsEmpty(Me.Ow3) Then
                Throw New RxLifestyleException("생활습관처방전(비만) 3 번 [질병발생위험] 항목을 확인해주세요..! ", EErrorType.비만3번질병발생위험)
            End If

            ' When Ow4Status is anything other than "0", all four goal checks are skipped and
            ' validation moves on to box 5-9. For example, "1" skips them.
            If Me.Ow4Status = "0" Then

                ' The goal fields are checked in the order percentage, kg goal, months, kg loss,
                ' and only the first empty one is reported.
                If StringModule.IsEmpty(Me.Ow4pLow) Then
                    Throw New RxLifestyleException("생활습관처방전(비만) 4 번 [% 까지 낮춤] 항목을 확인해주세요..! ", EErrorType.비만4번퍼센트까지낮춤)
                End If

                If StringModule.IsEmpty(Me.Ow4kgGoal) Then
                    Throw New RxLifestyleException("생활습관처방전(비만) 4 번 [Kg 목표] 항목을 확인해주세요..! ", EErrorType.비만4번Kg목표)
                End If

                If StringModule.IsEmpty(Me.Ow4Month) Then
                    Throw New RxLifestyleException("생활습관처방전(비만) 4 번 [개월] 항목을 확인해주세요..! ", EErrorType.비만4번개월)
                End If

                If StringModule.IsEmpty(Me.Ow4kgLoss) Then
                    Throw New RxLifestyleException("생활습관처방전(비만) 4 번 [Kg 감량] 항목을 확인해주세요..! ", EErrorType.비만Kg감량)
                End If

            End If

            ' Boxes 5-9 and 6-11 follow the same "1"-requires-text rule. Box 5-9 is checked first.
            If Me.Ow5_9 = "1" AndAlso StringModule.IsEmpty(Me.Ow5_9kita) Then
                Throw New RxLifestyleException("생활습관처방전(비만) 5-9 번  [기타]항목을 확인해주세요..! ", EErrorType.비만5_9번기타)
            End If

            If Me.Ow6_11 = "1" AndAlso StringModule.IsEmpty(Me.Ow6_11kita) Then
                Throw New RxLifestyleException("생활습관처방전(비만) 6-11 번  [기타]항목을 확인해주세요..! ", EErrorType.비만6_11번기타)
            End If
        End Sub

        ''' <summary>
        ''' This returns True only when all five flags equal "0". A flag holding any other value,
        ''' such as "2", makes it False, even though the matching IsRx*Status predicate is also
        ''' False for that value.
        ''' </summary>
        Public Function IsRxstatus() As Boolean
            Return Me.SkStatus = "0" AndAlso Me.AcStatus = "0" AndAlso Me.ExStatus = "0" AndAlso Me.NuStatus = "0" AndAlso Me.OwStatus = "0"
        End Function

        ''' <summary>
        ''' Each per-section predicate is a strict test for "1". Between them, IsRxstatus and these
        ''' five predicates do not cover every possible flag value.
        ''' </summary>
        Public Function IsRxSkStatus() As Boolean
            Return Me.SkStatus = "1"
        End Function

        Public Function IsRxAcStatus() As Boolean
            Return Me.AcStatus = "1"
        End Function

        Public Function IsRxExStatus() As Boolean
            Return Me.ExStatus = "1"
        End Function

        Public Function IsRxNuStatus() As Boolean
            Return Me.NuStatus = "1"
        End Function

        Public Function IsRxOwStatus() As Boolean
            Return Me.OwStatus = "1"
        End Function

        ''' <summary>
        ''' This returns False for Nothing. Otherwise it compares each answer field of the smoking,
        ''' alcohol, exercise, nutrition and weight sections, but not Auto, Eiauto or the audit
        ''' fields.
        ''' </summary>
        Public Function IsEqual(lifeStyle As ExamRxLifeStyleModel) As Boolean
            ' The AndAlso chain stops at the first field that differs. The VB = operator on
            ' strings treats Nothing and "" as equal, so a field that was never set matches an
            ' empty one.
            Return If(lifeStyle Is Nothing, False, Me.SkStatus = lifeStyle.SkStatus _
                AndAlso Me.Sk = lifeStyle.Sk _
                AndAlso Me.SkNicotineDependence = lifeStyle.SkNicotineDependence _
                AndAlso Me.SkCessationPlan = lifeStyle.SkCessationPlan _
                AndAlso Me.SkEducation = lifeStyle.SkEducation _
                AndAlso Me.SkPrescription = lifeStyle.SkPrescription _
                AndAlso Me.SkNicotine = lifeStyle.SkNicotine _
                AndAlso Me.SkBupropion = lifeStyle.SkBupropion _
                AndAlso Me.SkVarenicline = lifeStyle.SkVarenicline _
                AndAlso Me.SkProgram = lifeStyle.SkProgram _
                AndAlso Me.SkDocument = lifeStyle.SkDocument _
                AndAlso Me.SkOther = lifeStyle.SkOther _
                AndAlso Me.SkOtherText = lifeStyle.SkOtherText _
                AndAlso Me.SkSufficientWater = lifeStyle.SkSufficientWater _
                AndAlso Me.SkSnack = lifeStyle.SkSnack _
                AndAlso Me.SkBathShower = lifeStyle.SkBathShower _
                AndAlso Me.SkMeditation = lifeStyle.SkMeditation _
                AndAlso Me.SkWalking = lifeStyle.SkWalking _
                AndAlso Me.SkOther2 = lifeStyle.SkOther2 _
                AndAlso Me.SkOtherText2 = lifeStyle.SkOtherText2 _
                AndAlso Me.SkOtherText3 = lifeStyle.SkOtherText3 _
                AndAlso Me.AcStatus = lifeStyle.AcStatus _
                AndAlso Me.AcScore = lifeStyle.AcScore _
                AndAlso Me.Ac0_1 = lifeStyle.Ac0_1 _
                AndAlso Me.Ac0_2 = lifeStyle.Ac0_2 _
                AndAlso Me.Ac0_3 = lifeStyle.Ac0_3 _
                AndAlso Me.Ac0_4 = lifeStyle.Ac0_4 _
                AndAlso Me.Ac0_5 = lifeStyle.Ac0_5 _
                AndAlso Me.Ac0_6 = lifeStyle.Ac0_6 _
                AndAlso Me.Ac0_7 = lifeStyle.Ac0_7 _
                AndAlso Me.Ac0_8 = lifeStyle.Ac0_8 _
                AndAlso Me.Ac0_8Text = lifeStyle.Ac0_8Text _
                AndAlso Me.AcAlcoholState = lifeStyle.AcAlcoholState _
                AndAlso Me.Ac2_1 = lifeStyle.Ac2_1 _
                AndAlso Me.Ac2_2_1 = lifeStyle.Ac2_2_1 _
                AndAlso Me.Ac2_2_2 = lifeStyle.Ac2_2_2 _
                AndAlso Me.Ac2_2_3 = lifeStyle.Ac2_2_3 _
                AndAlso Me.Ac2_3_1 = lifeStyle.Ac2_3_1 _
                AndAlso Me.Ac2_3_2 = lifeStyle.Ac2_3_2 _
                AndAlso Me.Ac3kita = lifeStyle.Ac3kita _
                AndAlso Me.ExStatus = lifeStyle.ExStatus _
                AndAlso Me.ExExerciseLevel = lifeStyle.ExExerciseLevel _
                AndAlso Me.ExFastWalking = lifeStyle.ExFastWalking _
                AndAlso Me.ExWalking = lifeStyle.ExWalking _
                AndAlso Me.ExClimbing = lifeStyle.ExClimbing _
                AndAlso Me.ExSwimming = lifeStyle.ExSwimming _
                AndAlso Me.ExAquaticExercise = lifeStyle.ExAquaticExercise _
                AndAlso Me.ExCycling = lifeStyle.ExCycling _
                AndAlso Me.ExAerobics = lifeStyle.ExAerobics _
                AndAlso Me.ExDance = lifeStyle.ExDance _
                AndAlso Me.ExYoga = lifeStyle.ExYoga _
                AndAlso Me.ExStrengthTraining = lifeStyle.ExStrengthTraining _
                AndAlso Me.ExOther = lifeStyle.ExOther _
                AndAlso Me.ExOtherText2_11 = lifeStyle.ExOtherText2_11 _
                AndAlso Me.ExExerciseTime = lifeStyle.ExExerciseTime _
                AndAlso Me.ExExerciseTimeText = lifeStyle.ExExerciseTimeText _
                AndAlso Me.ExExerciseFrequency = lifeStyle.ExExerciseFrequency _
                AndAlso Me.ExObesityOverweight = lifeStyle.ExObesityOverweight _
                AndAlso Me.ExStress = lifeStyle.ExStress _
                AndAlso Me.ExHypertension = lifeStyle.ExHypertension _
                AndAlso Me.ExDiabetes = lifeStyle.ExDiabetes _
                AndAlso Me.ExHeartDisease = lifeStyle.ExHeartDisease _
                AndAlso Me.ExStroke = lifeStyle.ExStroke _
                AndAlso Me.ExDyslipidemia = lifeStyle.ExDyslipidemia _
                AndAlso Me.ExOsteoporosis = lifeStyle.ExOsteoporosis _
                AndAlso Me.ExJointPainBackPain = lifeStyle.ExJointPainBackPain _
                AndAlso Me.ExFalls = lifeStyle.ExFalls _
                AndAlso Me.ExDepression = lifeStyle.ExDepression _
                AndAlso Me.ExOtherKita = lifeStyle.ExOtherKita _
                AndAlso Me.ExOtherText3_12 = lifeStyle.ExOtherText3_12 _
                AndAlso Me.ExOtherText4 = lifeStyle.ExOtherText4 _
                AndAlso Me.NuStatus = lifeStyle.NuStatus _
                AndAlso Me.Nu1 = lifeStyle.Nu1 _
                AndAlso Me.Nu2_1 = lifeStyle.Nu2_1 _
                AndAlso Me.Nu2_2 = lifeStyle.Nu2_2 _
                AndAlso Me.Nu2_3 = lifeStyle.Nu2_3 _
                AndAlso Me.Nu2_4 = lifeStyle.Nu2_4 _
                AndAlso Me.Nu2_5 = lifeStyle.Nu2_5 _
                AndAlso Me.Nu2_6 = lifeStyle.Nu2_6 _
                AndAlso Me.Nu2_7 = lifeStyle.Nu2_7 _
                AndAlso Me.Nu2_8 = lifeStyle.Nu2_8 _
                AndAlso Me.Nu2_9 = lifeStyle.Nu2_9 _
                AndAlso Me.Nu2_10 = lifeStyle.Nu2_10 _
                AndAlso Me.Nu3_1 = lifeStyle.Nu3_1 _
                AndAlso Me.Nu3_2 = lifeStyle.Nu3_2 _
                AndAlso Me.Nu3_3 = lifeStyle.Nu3_3 _
                AndAlso Me.Nu3_4 = lifeStyle.Nu3_4 _
                AndAlso Me.Nu3_5 = lifeStyle.Nu3_5 _
                AndAlso Me.Nu3_6 = lifeStyle.Nu3_6 _
                AndAlso Me.Nu3_7 = lifeStyle.Nu3_7 _
                AndAlso Me.Nu3_8 = lifeStyle.Nu3_8 _
                AndAlso Me.Nu3_9 = lifeStyle.Nu3_9 _
                AndAlso Me.Nu3_10 = lifeStyle.Nu3_10 _
                AndAlso Me.Nu3_10kita = lifeStyle.Nu3_10kita _
                AndAlso Me.NuOtherKita = lifeStyle.NuOtherKita _
                AndAlso Me.OwStatus = lifeStyle.OwStatus _
                AndAlso Me.Ow1 = lifeStyle.Ow1 _
                AndAlso Me.Ow2 = lifeStyle.Ow2 _
                AndAlso Me.Ow3 = lifeStyle.Ow3 _
                AndAlso Me.Ow4Status = lifeStyle.Ow4Status _
                AndAlso Me.Ow4pLow = lifeStyle.Ow4pLow _
                AndAlso Me.Ow4kgGoal = lifeStyle.Ow4kgGoal _
                AndAlso Me.Ow4Month = lifeStyle.Ow4Month _
                AndAlso Me.Ow4kgLoss = lifeStyle.Ow4kgLoss _
                AndAlso Me.Ow5_1 = lifeStyle.Ow5_1 _
                AndAlso Me.Ow5_2 = lifeStyle.Ow5_2 _
                AndAlso Me.Ow5_3 = lifeStyle.Ow5_3 _
                AndAlso Me.Ow5_4 = lifeStyle.Ow5_4 _
                AndAlso Me.Ow5_5 = lifeStyle.Ow5_5 _
                AndAlso Me.Ow5_6 = lifeStyle.Ow5_6 _
                AndAlso Me.Ow5_7 = lifeStyle.Ow5_7 _
                AndAlso Me.Ow5_8 = lifeStyle.Ow5_8 _
                AndAlso Me.Ow5_9 = lifeStyle.Ow5_9 _
                AndAlso Me.Ow5_9kita = lifeStyle.Ow5_9kita _
                AndAlso Me.Ow6_1 = lifeStyle.Ow6_1 _
                AndAlso Me.Ow6_2 = lifeStyle.Ow6_2 _
                AndAlso Me.Ow6_3 = lifeStyle.Ow6_3 _
                AndAlso Me.Ow6_4 = lifeStyle.Ow6_4 _
                AndAlso Me.Ow6_5 = lifeStyle.Ow6_5 _
                AndAlso Me.Ow6_6 = lifeStyle.Ow6_6 _
                AndAlso Me.Ow6_7 = lifeStyle.Ow6_7 _
                AndAlso Me.Ow6_8 = lifeStyle.Ow6_8 _
                AndAlso Me.Ow6_9 = lifeStyle.Ow6_9 _
                AndAlso Me.Ow6_10 = lifeStyle.Ow6_10 _
                AndAlso Me.Ow6_11 = lifeStyle.Ow6_11 _
                AndAlso Me.Ow6_11kita = lifeStyle.Ow6_11kita _
                AndAlso Me.Ow7kita = lifeStyle.Ow7kita)

        End Function

    End Class
End Namespace
