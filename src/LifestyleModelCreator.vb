' Builds one LifestyleModel for a single exam and returns it as indented JSON. SetJson drives the
' work: it looks up the general record, the lifestyle-info record, five questionnaire records and
' one prescription record by fl.EiAuto, fills the identity fields, then fills each of the smoking,
' alcohol, exercise, nutrition and overweight sections, and finally fills the doctor and date
' fields. Each section and its prescription part are written only when that questionnaire record
' exists and its IsEmptyCheck returns True. Every Set method writes into the one private
' _lifestyle instance, so a field keeps its value until some later call overwrites it. Values are
' copied as they are, with one exception: the doctor's Jumin passes through FormatJuminBrith.
Imports tallaLia.Models
Imports cspModCommon.ConvertModule
Imports Newtonsoft.Json

Public Class LifestyleModelCreator
    ''' <summary>
    ''' Shared target of every Set method, created once per creator. SetJson never resets it, so a
    ''' second SetJson call on the same creator keeps any section the second call skips.
    ''' </summary>
    Private _lifestyle As New LifestyleModel

    ''' <summary>
    ''' Takes the year and the Jumin and Jungno values from info.Injuk. info and info.Injuk are
    ''' dereferenced without a check, so either being Nothing throws NullReferenceException.
    ''' </summary>
    Public Sub SetInformation(info As CombinedIjEj)

        ' FileType, SPACE234 and End235 are fixed literals written on every call. No input changes
        ' them.
        _lifestyle.FileType = "3"
        _lifestyle.Yyyy = info.Injuk.Yyyy
        _lifestyle.Jumin = info.Injuk.Jumin
        _lifestyle.Jungno = info.Injuk.Jungno
        _lifestyle.SPACE234 = " "
        _lifestyle.End235 = "E"

    End Sub
    ''' <summary>
    ''' Copies the smoking questionnaire answers, score, evaluation and the Nicdep and Presc values
    ''' one to one into the Sk_ fields. smoking is not checked for Nothing here; SetJson checks it
    ''' before calling.
    ''' </summary>
    Public Sub SetSmoking(smoking As ExamSmokingModel)

        _lifestyle.Sk_Item1 = smoking.Item1
        _lifestyle.Sk_Item2 = smoking.Item2
        _lifestyle.Sk_Item3 = smoking.Item3
        _lifestyle.Sk_Item4 = smoking.Item4
        _lifestyle.Sk_Item5 = smoking.Item5
        _lifestyle.Sk_Item6 = smoking.Item6
        _lifestyle.Sk_Item7 = smoking.Item7
        _lifestyle.Sk_Item8 = smoking.Item8
        _lifestyle.Sk_Score = smoking.Score
        _lifestyle.Sk_Evaluation = smoking.Evaluation
        _lifestyle.Sk_Nicdep = smoking.Nicdep
        _lifestyle.Sk_Presc = smoking.Presc

    End Sub
    ''' <summary>
    ''' Alcohol question 2 has two sub-answers, Item2_1 and Item2_2, which go to separate Ac_
    ''' fields. The other answers, the score, the evaluation and Presc map one to one.
    ''' </summary>
    Public Sub SetAlcohol(alcohol As ExamAlcoholModel)

        _lifestyle.Ac_Item1 = alcohol.Item1
        _lifestyle.Ac_Item2_1 = alcohol.Item2_1
        _lifestyle.Ac_Item2_2 = alcohol.Item2_2
        _lifestyle.Ac_Item3 = alcohol.Item3
        _lifestyle.Ac_Item4 = alcohol.Item4
        _lifestyle.Ac_Item5 = alcohol.Item5
        _lifestyle.Ac_Item6 = alcohol.Item6
        _lifestyle.Ac_Item7 = alcohol.Item7
        _lifestyle.Ac_Item8 = alcohol.Item8
        _lifestyle.Ac_Item9 = alcohol.Item9
        _lifestyle.Ac_Item10 = alcohol.Item10
        _lifestyle.Ac_Score = alcohol.Score
        _lifestyle.Ac_Evaluation = alcohol.Evaluation
        _lifestyle.Ac_Presc = alcohol.Presc

    End Sub
    ''' <summary>
    ''' Day, hour and minute parts of each exercise answer are kept as separate fields (for example
    ''' Item1_3Time and Item1_3Min). Nothing is combined into a total, so a reader of the model must
    ''' combine them itself.
    ''' </summary>
    Public Sub SetExercise(exercise As ExamExerciseModel)

        _lifestyle.Ex_Item1_1 = exercise.Item1_1
        _lifestyle.Ex_Item1_2Day = exercise.Item1_2Day
        _lifestyle.Ex_Item1_3Time = exercise.Item1_3Time
        _lifestyle.Ex_Item1_3Min = exercise.Item1_3Min
        _lifestyle.Ex_Item1_4 = exercise.Item1_4
        _lifestyle.Ex_Item1_5Day = exercise.Item1_5Day
        _lifestyle.Ex_Item1_6Time = exercise.Item1_6Time
        _lifestyle.Ex_Item1_6Min = exercise.Item1_6Min
        _lifestyle.Ex_Item2_1 = exercise.Item2_1
        _lifestyle.Ex_Item2_2Day = exercise.Item2_2Day
        _lifestyle.Ex_Item2_3Time = exercise.Item2_3Time
        _lifestyle.Ex_Item2_3Min = exercise.Item2_3Min
        _lifestyle.Ex_Item3_1 = exercise.Item3_1
        _lifestyle.Ex_Item3_2Day = exercise.Item3_2Day
        _lifestyle.Ex_Item3_3Time = exercise.Item3_3Time
        _lifestyle.Ex_Item3_3Min = exercise.Item3_3Min
        _lifestyle.Ex_Item3_4 = exercise.Item3_4
        _lifestyle.Ex_Item3_5Day = exercise.Item3_5Day
        _lifestyle.Ex_Item3_6Time = exercise.Item3_6Time
        _lifestyle.Ex_Item3_6Min = exercise.Item3_6Min
        _lifestyle.Ex_Item4_1Time = exercise.Item4_1Time
        _lifestyle.Ex_Item4_1Min = exercise.Item4_1Min
        _lifestyle.Ex_Item5 = exercise.Item5
        _lifestyle.Ex_Item6 = exercise.Item6
        _lifestyle.Ex_Item7 = exercise.Item7
        _lifestyle.Ex_Item8 = exercise.Item8
        _lifestyle.Ex_Item9 = exercise.Item9
        _lifestyle.Ex_Item10 = exercise.Item10
        _lifestyle.Ex_Item11 = exercise.Item11
        _lifestyle.Ex_Item12 = exercise.Item12
        _lifestyle.Ex_Score = exercise.Score
        _lifestyle.Ex_Evaluation = exercise.Evaluation
        _lifestyle.Ex_PrescKind = exercise.PrescKind
        _lifestyle.Ex_PrescCount = exercise.PrescCount
        _lifestyle.Ex_PrescTime = exercise.PrescTime

    End Sub
    ''' <summary>
    ''' The source's Prescription-prefixed properties land in shorter Nu_ names: Advice1 to 3,
    ''' Restraint1 to 3, GoodHabits1 and 2, and Linkage. These are separate from the Item fields
    ''' that SetRxNutrition writes.
    ''' </summary>
    Public Sub SetNutrition(nutrition As ExamNutritionModel)

        _lifestyle.Nu_Item1 = nutrition.Item1
        _lifestyle.Nu_Item2 = nutrition.Item2
        _lifestyle.Nu_Item3 = nutrition.Item3
        _lifestyle.Nu_Item4 = nutrition.Item4
        _lifestyle.Nu_Item5 = nutrition.Item5
        _lifestyle.Nu_Item6 = nutrition.Item6
        _lifestyle.Nu_Item7 = nutrition.Item7
        _lifestyle.Nu_Item8 = nutrition.Item8
        _lifestyle.Nu_Item9 = nutrition.Item9
        _lifestyle.Nu_Item10 = nutrition.Item10
        _lifestyle.Nu_Item11 = nutrition.Item11
        _lifestyle.Nu_Score = nutrition.Score
        _lifestyle.Nu_Evaluation = nutrition.Evaluation
        _lifestyle.Nu_Advice1 = nutrition.PrescriptionAdvice1
        _lifestyle.Nu_Advice2 = nutrition.PrescriptionAdvice2
        _lifestyle.Nu_Advice3 = nutrition.PrescriptionAdvice3
        _lifestyle.Nu_Restraint1 = nutrition.PrescriptionRestraint1
        _lifestyle.Nu_Restraint2 = nutrition.PrescriptionRestraint2
        _lifestyle.Nu_Restraint3 = nutrition.PrescriptionRestraint3
        _lifestyle.Nu_GoodHabits1 = nutrition.PrescriptionGoodHabits1
        _lifestyle.Nu_GoodHabits2 = nutrition.PrescriptionGoodHabits2
        _lifestyle.Nu_Linkage = nutrition.PrescriptionLinkage

    End Sub
    ''' <summary>
    ''' Despite the parameter name, this takes the overweight questionnaire model. Its Prescription1
    ''' to 7 go to Ow_Prescription fields, which are distinct from the Rx fields that
    ''' SetRxOverWeight fills.
    ''' </summary>
    Public Sub SetOverWeight(rxOverWeight As ExamOverWeightModel)

        _lifestyle.Ow_Item1 = rxOverWeight.Item1
        _lifestyle.Ow_Item2 = rxOverWeight.Item2
        _lifestyle.Ow_Item3 = rxOverWeight.Item3
        _lifestyle.Ow_Evaluation = rxOverWeight.Evaluation
        _lifestyle.Ow_Prescription1 = rxOverWeight.Prescription1
        _lifestyle.Ow_Prescription2 = rxOverWeight.Prescription2
        _lifestyle.Ow_Prescription3 = rxOverWeight.Prescription3
        _lifestyle.Ow_Prescription4 = rxOverWeight.Prescription4
        _lifestyle.Ow_Prescription5 = rxOverWeight.Prescription5
        _lifestyle.Ow_Prescription6 = rxOverWeight.Prescription6
        _lifestyle.Ow_Prescription7 = rxOverWeight.Prescription7

    End Sub


    ''' <summary>
    ''' Fills the exam dates, place, result method and doctor fields. general only decides whether
    ''' these fields are copied or blanked; its own properties are never read. A Nothing lsInfo
    ''' blanks them as well.
    ''' </summary>
    Public Sub SetDoctorJupsuYmd(lsInfo As ExamLifestyleInfoModel, general As ExamGeneralModel)

        ' With no general-exam record or no lifestyle info, every exam date, place and doctor field
        ' is written as "" so none holds an earlier value.
        If general Is Nothing OrElse lsInfo Is Nothing Then
            ' This branch is taken when either record is Nothing. So a present lsInfo is still
            ' ignored here whenever general is Nothing.
            _lifestyle.GumJinYmd = ""
            _lifestyle.PanjeungYmd = ""
            _lifestyle.GumJinPlace = ""
            _lifestyle.ResultsMethod = ""
            _lifestyle.ResultsYmd = ""
            _lifestyle.GumJinDoctorLicenseNumber = ""
            _lifestyle.GumJinDoctorName = ""
            _lifestyle.GumJinDoctorJumin = ""
            ' For example, with general = Nothing and lsInfo present, every field here becomes "".
            ' The later If then sets LifeStyleDoctorName back to lsInfo.Doctorname.
            _lifestyle.LifeStyleDoctorName = ""
        Else
            _lifestyle.GumJinYmd = lsInfo.Gumjinymd
            _lifestyle.PanjeungYmd = lsInfo.Panjeongymd
            ' Source and target names differ: Placegubun becomes GumJinPlace, Resultmethodymd
            ' becomes ResultsYmd, and Doctormeonheo becomes GumJinDoctorLicenseNumber.
            _lifestyle.GumJinPlace = lsInfo.Placegubun
            _lifestyle.ResultsMethod = lsInfo.Resultmethod
            _lifestyle.ResultsYmd = lsInfo.Resultmethodymd
            _lifestyle.GumJinDoctorLicenseNumber = lsInfo.Doctormeonheo
            _lifestyle.GumJinDoctorName = lsInfo.Doctorname
            ' This is the only field here that is transformed rather than copied. Whatever
            ' FormatJuminBrith returns is stored as-is.
            _lifestyle.GumJinDoctorJumin = FormatJuminBrith(lsInfo.Doctorjumin)
        End If
        ' This runs after the If on both branches, so LifeStyleDoctorName ends up as
        ' lsInfo.Doctorname whenever lsInfo exists.
        If lsInfo IsNot Nothing Then _lifestyle.LifeStyleDoctorName = lsInfo.Doctorname

    End Sub

    ''' <summary>
    ''' Writes the smoking prescription fields. The Then and Else branches cover the same list of
    ''' fields, so a field added to one branch must be added to the other, or it could keep a stale
    ''' value when the status check fails.
    ''' </summary>
    Public Sub SetRxSmoking(rxLifestyle As ExamRxLifeStyleModel)

        ' AndAlso short-circuits, so IsRxSkStatus is never called on Nothing. A missing record and
        ' a failed status check both lead to the blanking branch.
        If rxLifestyle IsNot Nothing AndAlso rxLifestyle.IsRxSkStatus() Then
            _lifestyle.SkStatus = rxLifestyle.SkStatus
            _lifestyle.Smoking = rxLifestyle.Sk
            _lifestyle.NicotineDependence = rxLifestyle.SkNicotineDependence
            _lifestyle.SmokingCessationPlan = rxLifestyle.SkCessationPlan
            _lifestyle.CounselingAndEducation = rxLifestyle.SkEducation
            _lifestyle.MedicationPrescription = rxLifestyle.SkPrescription
            _lifestyle.NicotineReplacementTherapy = rxLifestyle.SkNicotine
            _lifestyle.Bupropion = rxLifestyle.SkBupropion
            _lifestyle.Varenicline = rxLifestyle.SkVarenicline
            _lifestyle.SmokingProgram = rxLifestyle.SkProgram
            _lifestyle.SmokingDocument = rxLifestyle.SkDocument
            ' Several targets are renamed rather than mirrored: SkOther becomes SkOther4_5,
            ' SkOther2 becomes Other5_6, and SkOtherText3 becomes OtherText3. The pairing must be
            ' kept when fields are edited.
            _lifestyle.SkOther4_5 = rxLifestyle.SkOther
            _lifestyle.OtherText4_5 = rxLifestyle.SkOtherText
            _lifestyle.SufficientWater = rxLifestyle.SkSufficientWater
            _lifestyle.Snack = rxLifestyle.SkSnack
            _lifestyle.BathShower = rxLifestyle.SkBathShower
            _lifestyle.Meditation = rxLifestyle.SkMeditation
            _lifestyle.Walking5_5 = rxLifestyle.SkWalking
            _lifestyle.Other5_6 = rxLifestyle.SkOther2
            _lifestyle.OtherText5_6 = rxLifestyle.SkOtherText2
            _lifestyle.OtherText3 = rxLifestyle.SkOtherText3
        Else

            ' Every smoking prescription field becomes "" rather than staying at its previous
            ' value or the model default. The JSON then shows empty strings for this section.
            _lifestyle.SkStatus = ""
            _lifestyle.Smoking = ""
            _lifestyle.NicotineDependence = ""
            _lifestyle.SmokingCessationPlan = ""
            _lifestyle.CounselingAndEducation = ""
            _lifestyle.MedicationPrescription = ""
            _lifestyle.NicotineReplacementTherapy = ""
            _lifestyle.Bupropion = ""
            _lifestyle.Varenicline = ""
            _lifestyle.SmokingProgram = ""
            _lifestyle.SmokingDocument = ""
            _lifestyle.SkOther4_5 = ""
            _lifestyle.OtherText4_5 = ""
            _lifestyle.SufficientWater = ""
            _lifestyle.Snack = ""
            _lifestyle.BathShower = ""
            _lifestyle.Meditation = ""
            _lifestyle.Walking5_5 = ""
            _lifestyle.Other5_6 = ""
            _lifestyle.OtherText5_6 = ""
            _lifestyle.OtherText3 = ""
        End If

    End Sub
    ''' <summary>
    ''' Works the same way as SetRxSmoking but is gated by IsRxAcStatus. Both branches write the
    ''' same field list.
    ''' </summary>
    Public Sub SetRxAlcohol(rxLifestyle As ExamRxLifeStyleModel)

        If rxLifestyle IsNot Nothing AndAlso rxLifestyle.IsRxAcStatus() Then
            _lifestyle.AcStatus = rxLifestyle.AcStatus
            _lifestyle.AcScore = rxLifestyle.AcScore
            ' The source fields Ac0_1 to Ac0_8 map in order to AcDisease1 to 8, with Ac0_8Text
            ' going to Disease8Text. Ac3kita goes to Rx3Other.
            _lifestyle.AcDisease1 = rxLifestyle.Ac0_1
            _lifestyle.AcDisease2 = rxLifestyle.Ac0_2
            _lifestyle.AcDisease3 = rxLifestyle.Ac0_3
            _lifestyle.AcDisease4 = rxLifestyle.Ac0_4
            _lifestyle.AcDisease5 = rxLifestyle.Ac0_5
            _lifestyle.AcDisease6 = rxLifestyle.Ac0_6
            _lifestyle.AcDisease7 = rxLifestyle.Ac0_7
            _lifestyle.AcDisease8 = rxLifestyle.Ac0_8
            _lifestyle.Disease8Text = rxLifestyle.Ac0_8Text
            _lifestyle.AlcoholState = rxLifestyle.AcAlcoholState
            ' The Rx2_ targets take the alcohol prescription's Ac2_ values. They are separate from
            ' the overweight Rx1 to Rx7kita fields written in SetRxOverWeight.
            _lifestyle.Rx2_1 = rxLifestyle.Ac2_1
            _lifestyle.Rx2_2_1 = rxLifestyle.Ac2_2_1
            _lifestyle.Rx2_2_2 = rxLifestyle.Ac2_2_2
            _lifestyle.Rx2_2_3 = rxLifestyle.Ac2_2_3
            _lifestyle.Rx2_3_1 = rxLifestyle.Ac2_3_1
            _lifestyle.Rx2_3_2 = rxLifestyle.Ac2_3_2
            _lifestyle.Rx3Other = rxLifestyle.Ac3kita
        Else

            ' When there is no prescription record or the alcohol status check fails, each alcohol
            ' prescription field is set to "".
            _lifestyle.AcStatus = ""
            _lifestyle.AcScore = ""
            _lifestyle.AcDisease1 = ""
            _lifestyle.AcDisease2 = ""
            _lifestyle.AcDisease3 = ""
            _lifestyle.AcDisease4 = ""
            _lifestyle.AcDisease5 = ""
            _lifestyle.AcDisease6 = ""
            _lifestyle.AcDisease7 = ""
            _lifestyle.AcDisease8 = ""
            _lifestyle.Disease8Text = ""
            _lifestyle.AlcoholState = ""
            _lifestyle.Rx2_1 = ""
            _lifestyle.Rx2_2_1 = ""
            _lifestyle.Rx2_2_2 = ""
            _lifestyle.Rx2_2_3 = ""
            _lifestyle.Rx2_3_1 = ""
            _lifestyle.Rx2_3_2 = ""
            _lifestyle.Rx3Other = ""
        End If

    End Sub

    ''' <summary>
    ''' Gated by IsRxExStatus on the shared prescription record. Both branches list the same
    ''' exercise fields, in the same order.
    ''' </summary>
    Public Sub SetRxExercise(rxLifestyle As ExamRxLifeStyleModel)

        If rxLifestyle IsNot Nothing AndAlso rxLifestyle.IsRxExStatus() Then

            _lifestyle.ExStatus = rxLifestyle.ExStatus
            _lifestyle.ExerciseLevel = rxLifestyle.ExExerciseLevel
            _lifestyle.FastWalking = rxLifestyle.ExFastWalking
            _lifestyle.Walking = rxLifestyle.ExWalking
            _lifestyle.Climbing = rxLifestyle.ExClimbing
            _lifestyle.Swimming = rxLifestyle.ExSwimming
            _lifestyle.AquaticExercise = rxLifestyle.ExAquaticExercise
            _lifestyle.Cycling = rxLifestyle.ExCycling
            _lifestyle.Aerobics = rxLifestyle.ExAerobics
            _lifestyle.Dance = rxLifestyle.ExDance
            _lifestyle.Yoga = rxLifestyle.ExYoga
            _lifestyle.StrengthTraining = rxLifestyle.ExStrengthTraining
            ' Three "other" groups are kept apart by suffix. Other and OtherText2_11 take ExOther
            ' and ExOtherText2_11. OtherKita3_12 and OtherText3_12 take the condition list's other
            ' entry. OtherText4 takes ExOtherText4.
            _lifestyle.Other = rxLifestyle.ExOther
            _lifestyle.OtherText2_11 = rxLifestyle.ExOtherText2_11
            _lifestyle.ExerciseTime = rxLifestyle.ExExerciseTime
            _lifestyle.ExerciseTimeText = rxLifestyle.ExExerciseTimeText
            _lifestyle.ExerciseFrequency = rxLifestyle.ExExerciseFrequency
            _lifestyle.ObesityOverweight = rxLifestyle.ExObesityOverweight
            _lifestyle.Stress = rxLifestyle.ExStress
            _lifestyle.Hypertension = rxLifestyle.ExHypertension
            _lifestyle.Diabetes = rxLifestyle.ExDiabetes
            _lifestyle.HeartDisease = rxLifestyle.ExHeartDisease
            _lifestyle.Stroke = rxLifestyle.ExStroke
            _lifestyle.Dyslipidemia = rxLifestyle.ExDyslipidemia
            _lifestyle.Osteoporosis = rxLifestyle.ExOsteoporosis
            _lifestyle.JointPainBackPain = rxLifestyle.ExJointPainBackPain
            _lifestyle.Falls = rxLifestyle.ExFalls
            _lifestyle.Depression = rxLifestyle.ExDepression
            _lifestyle.OtherKita3_12 = rxLifestyle.ExOtherKita
            _lifestyle.OtherText3_12 = rxLifestyle.ExOtherText3_12
            _lifestyle.OtherText4 = rxLifestyle.ExOtherText4
        Else

            ' When the exercise status check fails, each exercise prescription field is set to "".
            ' Nothing is left from an earlier state.
            _lifestyle.ExStatus = ""
            _lifestyle.ExerciseLevel = ""
            _lifestyle.FastWalking = ""
            _lifestyle.Walking = ""
            _lifestyle.Climbing = ""
            _lifestyle.Swimming = ""
            _lifestyle.AquaticExercise = ""
            _lifestyle.Cycling = ""
            _lifestyle.Aerobics = ""
            _lifestyle.Dance = ""
            _lifestyle.Yoga = ""
            _lifestyle.StrengthTraining = ""
            _lifestyle.Other = ""
            _lifestyle.OtherText2_11 = ""
            _lifestyle.ExerciseTime = ""
            _lifestyle.ExerciseTimeText = ""
            _lifestyle.ExerciseFrequency = ""
            _lifestyle.ObesityOverweight = ""
            _lifestyle.Stress = ""
            _lifestyle.Hypertension = ""
            _lifestyle.Diabetes = ""
            _lifestyle.HeartDisease = ""
            _lifestyle.Stroke = ""
            _lifestyle.Dyslipidemia = ""
            _lifestyle.Osteoporosis = ""
            _lifestyle.JointPainBackPain = ""
            _lifestyle.Falls = ""
            _lifestyle.Depression = ""
            _lifestyle.OtherKita3_12 = ""
            _lifestyle.OtherText3_12 = ""
            _lifestyle.OtherText4 = ""
        End If
    End Sub

    ''' <summary>
    ''' Gated by IsRxNuStatus. The model's plain Item1 and Item2_1 to Item2_10 hold the nutrition
    ''' prescription and are distinct from the Nu_Item questionnaire fields.
    ''' </summary>
    Public Sub SetRxNutrition(rxLifestyle As ExamRxLifeStyleModel)

        If rxLifestyle IsNot Nothing AndAlso rxLifestyle.IsRxNuStatus() Then
            _lifestyle.NuStatus = rxLifestyle.NuStatus
            _lifestyle.Item1 = rxLifestyle.Nu1
            _lifestyle.Item2_1 = rxLifestyle.Nu2_1
            _lifestyle.Item2_2 = rxLifestyle.Nu2_2
            _lifestyle.Item2_3 = rxLifestyle.Nu2_3
            _lifestyle.Item2_4 = rxLifestyle.Nu2_4
            _lifestyle.Item2_5 = rxLifestyle.Nu2_5
            _lifestyle.Item2_6 = rxLifestyle.Nu2_6
            _lifestyle.Item2_7 = rxLifestyle.Nu2_7
            _lifestyle.Item2_8 = rxLifestyle.Nu2_8
            _lifestyle.Item2_9 = rxLifestyle.Nu2_9
            _lifestyle.Item2_10 = rxLifestyle.Nu2_10
            ' Nu3_1 to Nu3_10 map in order to Disease1 to Disease10, and Nu3_10kita maps to
            ' Disease10kita.
            _lifestyle.Disease1 = rxLifestyle.Nu3_1
            _lifestyle.Disease2 = rxLifestyle.Nu3_2
            _lifestyle.Disease3 = rxLifestyle.Nu3_3
            _lifestyle.Disease4 = rxLifestyle.Nu3_4
            _lifestyle.Disease5 = rxLifestyle.Nu3_5
            _lifestyle.Disease6 = rxLifestyle.Nu3_6
            _lifestyle.Disease7 = rxLifestyle.Nu3_7
            _lifestyle.Disease8 = rxLifestyle.Nu3_8
            _lifestyle.Disease9 = rxLifestyle.Nu3_9
            _lifestyle.Disease10 = rxLifestyle.Nu3_10
            _lifestyle.Disease10kita = rxLifestyle.Nu3_10kita
            _lifestyle.OtherKita = rxLifestyle.NuOtherKita
        Else
            ' Each nutrition prescription field is set to "" when there is no record or the status
            ' check fails.
            _lifestyle.NuStatus = ""
            _lifestyle.Item1 = ""
            _lifestyle.Item2_1 = ""
            _lifestyle.Item2_2 = ""
            _lifestyle.Item2_3 = ""
            _lifestyle.Item2_4 = ""
            _lifestyle.Item2_5 = ""
            _lifestyle.Item2_6 = ""
            _lifestyle.Item2_7 = ""
            _lifestyle.Item2_8 = ""
            _lifestyle.Item2_9 = ""
            _lifestyle.Item2_10 = ""
            _lifestyle.Disease1 = ""
            _lifestyle.Disease2 = ""
            _lifestyle.Disease3 = ""
            _lifestyle.Disease4 = ""
            _lifestyle.Disease5 = ""
            _lifestyle.Disease6 = ""
            _lifestyle.Disease7 = ""
            _lifestyle.Disease8 = ""
            _lifestyle.Disease9 = ""
            _lifestyle.Disease10 = ""
            _lifestyle.Disease10kita = ""
            _lifestyle.OtherKita = ""
        End If
    End Sub
    ''' <summary>
    ''' Gated by IsRxOwStatus. Ow1 to Ow7kita map to the model's Rx1 to Rx7kita, with the group
    ''' number kept, for example Ow5_9kita to Rx5_9kita.
    ''' </summary>
    Public Sub SetRxOverWeight(rxLifestyle As ExamRxLifeStyleModel)

        If rxLifestyle IsNot Nothing AndAlso rxLifestyle.IsRxOwStatus() Then
            _lifestyle.OwStatus = rxLifestyle.OwStatus
            _lifestyle.Rx1 = rxLifestyle.Ow1
            _lifestyle.Rx2 = rxLifestyle.Ow2
            _lifestyle.Rx3 = rxLifestyle.Ow3
            ' The Ow4 group is copied as separate values (status, pLow, kgGoal, Month, kgLoss).
            ' Nothing is computed from them here.
            _lifestyle.Rx4Status = rxLifestyle.Ow4Status
            _lifestyle.Rx4pLow = rxLifestyle.Ow4pLow
            _lifestyle.Rx4kgGoal = rxLifestyle.Ow4kgGoal
            _lifestyle.Rx4Month = rxLifestyle.Ow4Month
            _lifestyle.Rx4kgLoss = rxLifestyle.Ow4kgLoss
            _lifestyle.Rx5_1 = rxLifestyle.Ow5_1
            _lifestyle.Rx5_2 = rxLifestyle.Ow5_2
            _lifestyle.Rx5_3 = rxLifestyle.Ow5_3
            _lifestyle.Rx5_4 = rxLifestyle.Ow5_4
            _lifestyle.Rx5_5 = rxLifestyle.Ow5_5
            _lifestyle.Rx5_6 = rxLifestyle.Ow5_6
            _lifestyle.Rx5_7 = rxLifestyle.Ow5_7
            _lifestyle.Rx5_8 = rxLifestyle.Ow5_8
            _lifestyle.Rx5_9 = rxLifestyle.Ow5_9
            _lifestyle.Rx5_9kita = rxLifestyle.Ow5_9kita
            _lifestyle.Rx6_1 = rxLifestyle.Ow6_1
            _lifestyle.Rx6_2 = rxLifestyle.Ow6_2
            _lifestyle.Rx6_3 = rxLifestyle.Ow6_3
            _lifestyle.Rx6_4 = rxLifestyle.Ow6_4
            _lifestyle.Rx6_5 = rxLifestyle.Ow6_5
            _lifestyle.Rx6_6 = rxLifestyle.Ow6_6
            _lifestyle.Rx6_7 = rxLifestyle.Ow6_7
            _lifestyle.Rx6_8 = rxLifestyle.Ow6_8
            _lifestyle.Rx6_9 = rxLifestyle.Ow6_9
            _lifestyle.Rx6_10 = rxLifestyle.Ow6_10
            _lifestyle.Rx6_11 = rxLifestyle.Ow6_11
            _lifestyle.Rx6_11kita = rxLifestyle.Ow6_11kita
            _lifestyle.Rx7kita = rxLifestyle.Ow7kita
        Else
            ' Each overweight prescription field is set to "" when there is no record or the
            ' status check fails.
            _lifestyle.OwStatus = ""
            _lifestyle.Rx1 = ""
            _lifestyle.Rx2 = ""
            _lifestyle.Rx3 = ""
            _lifestyle.Rx4Status = ""
            _lifestyle.Rx4pLow = ""
            _lifestyle.Rx4kgGoal = ""
            _lifestyle.Rx4Month = ""
            _lifestyle.Rx4kgLoss = ""
            _lifestyle.Rx5_1 = ""
            _lifestyle.Rx5_2 = ""
            _lifestyle.Rx5_3 = ""
            _lifestyle.Rx5_4 = ""
            _lifestyle.Rx5_5 = ""
            _lifestyle.Rx5_6 = ""
            _lifestyle.Rx5_7 = ""
            _lifestyle.Rx5_8 = ""
            _lifestyle.Rx5_9 = ""
            _lifestyle.Rx5_9kita = ""
            _lifestyle.Rx6_1 = ""
            _lifestyle.Rx6_2 = ""
            _lifestyle.Rx6_3 = ""
            _lifestyle.Rx6_4 = ""
            _lifestyle.Rx6_5 = ""
            _lifestyle.Rx6_6 = ""
            _lifestyle.Rx6_7 = ""
            _lifestyle.Rx6_8 = ""
            _lifestyle.Rx6_9 = ""
            _lifestyle.Rx6_10 = ""
            _lifestyle.Rx6_11 = ""
            _lifestyle.Rx6_11kita = ""
            _lifestyle.Rx7kita = ""
        End If
    End Sub

    ''' <summary>
    ''' Returns the live _lifestyle reference, not a copy. Changes a caller makes to it show up in
    ''' anything that serializes it later.
    ''' </summary>
    Public Function GetLifestyle() As LifestyleModel

        Return _lifestyle

    End Function

    ''' <summary>
    ''' fl is dereferenced at once, so a Nothing fl throws before any lookup runs. info goes
    ''' straight to SetInformation and must also be non-Nothing. The result is the indented JSON of
    ''' the filled model.
    ''' </summary>
    Public Function SetJson(info As CombinedIjEj, fl As ExamFileListModel) As String

        ' Any lookup may come back Nothing. Each one is checked before use; lsInfo is checked
        ' inside SetDoctorJupsuYmd.
        Dim general = ExamGeneralRepository.FindByEiAuto(fl.EiAuto)
        Dim lsInfo = ExamLifestyleInfoRepository.FindByEiAuto(fl.EiAuto)

        Dim smk = ExamSmokingRepository.FindByEiAuto(fl.EiAuto)
        Dim alc = ExamAlcoholRepository.FindByEiAuto(fl.EiAuto)
        Dim exercise = ExamExerciseRepository.FindByEiAuto(fl.EiAuto)
        Dim nutrition = ExamNutritionRepository.FindByEiAuto(fl.EiAuto)
        Dim overweight = ExamOverWeightRepository.FindByEiAuto(fl.EiAuto)

        ' One prescription record feeds all five SetRx methods. Each method reads only its own
        ' status check and field group.
        Dim rxLifestyle = ExamRxLifeStyleRepository.FindByEiAuto(fl.EiAuto)

        ' The identity fields are filled regardless of which records were found.
        SetInformation(info)

        ' A section is written only when the record exists and IsEmptyCheck returns True.
        ' Otherwise neither its questionnaire fields nor its prescription fields are touched and
        ' they keep their current values. If the gate passes but rxLifestyle is Nothing, the
        ' answers are copied and every smoking prescription field becomes "".
        If smk IsNot Nothing AndAlso smk.IsEmptyCheck() Then
            SetSmoking(smk)
            SetRxSmoking(rxLifestyle)
        End If

        ' The alcohol section follows the same gate. Its prescription part can still come out
        ' blank if IsRxAcStatus fails.
        If alc IsNot Nothing AndAlso alc.IsEmptyCheck() Then
            SetAlcohol(alc)
            SetRxAlcohol(rxLifestyle)
        End If

        ' The exercise section follows the same gate. The exercise prescription part depends on
        ' IsRxExStatus as well.
        If exercise IsNot Nothing AndAlso exercise.IsEmptyCheck() Then
            SetExercise(exercise)
            SetRxExercise(rxLifestyle)
        End If


        ' The nutrition section follows the same gate. The nutrition prescription part depends on
        ' IsRxNuStatus.
        If nutrition IsNot Nothing AndAlso nutrition.IsEmptyCheck() Then
            SetNutrition(nutrition)
            SetRxNutrition(rxLifestyle)
        End If

        ' The overweight section follows the same gate. The overweight prescription part depends
        ' on IsRxOwStatus.
        If overweight IsNot Nothing AndAlso overweight.IsEmptyCheck() Then
            SetOverWeight(overweight)
            SetRxOverWeight(rxLifestyle)
        End If


        ' Runs whether or not any section was written, so the doctor and date fields are always
        ' set, either copied or blanked.
        SetDoctorJupsuYmd(lsInfo, general)

        ' Formatting.Indented adds line breaks and indentation to the Json.NET output. The
        ' interpolated string returns that same text unchanged.
        Dim json = $"{JsonConvert.SerializeObject(GetLifestyle(), formatting:=Formatting.Indented)}"

        Return json

    End Function

End Class
