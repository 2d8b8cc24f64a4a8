' Reads and writes the lifestyle prescription rows of one table, covering the smoking, alcohol,
' exercise, nutrition and overweight sections, with each row found either by its own rx_auto key
' or by its rx_eiauto link. Save is the main entry point: it looks up the row's key through
' FindAutoByEiAuto, inserts when none exists, and otherwise hands off to Update only if the stored
' row differs. The five DeleteUpdate methods reset one section in place while leaving the other
' sections untouched. Every write except an unchanged Save is followed or preceded by a
' LogManager.SaveLog entry keyed by rx_eiauto and the current user's ID.
Imports tallaLia.Models
Imports cspModCommon

Public Class ExamRxLifeStyleRepository
    ''' <summary>
    ''' Returns the row whose rx_auto matches, or Nothing when no row does. Save relies on this to
    ''' compare the stored row before updating it.
    ''' </summary>
    Public Shared Function FindByAuto(ByVal auto As Integer) As ExamRxLifeStyleModel
        Return QueryFirstOrDefault(Of ExamRxLifeStyleModel)(
                $"SELECT *
FROM {TABLE생활습관처방전}
WHERE rx_auto = @auto ",
                New With {.auto = auto})
    End Function

    ''' <summary>
    ''' Selects only rx_auto, so the other properties of the returned model stay at their defaults
    ''' and serve only as a carrier for the key.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(ByVal eiAuto As Integer) As Integer
        Dim model = QueryFirstOrDefault(Of ExamRxLifeStyleModel)(
                $"
SELECT rx_auto FROM {TABLE생활습관처방전}
WHERE rx_eiauto = @eiAuto",
                New With {.eiAuto = eiAuto})

        ' When no row matches, model is Nothing, the null-conditional yields Nothing, and If turns
        ' that into 0. For example, an eiAuto with no prescription returns 0, which Save treats as
        ' "insert".
        Return If(model?.Auto, 0)
    End Function

    ''' <summary>
    ''' Same lookup as FindAutoByEiAuto but returns the whole row. If several rows share the
    ''' rx_eiauto, only the first one the query yields comes back.
    ''' </summary>
    Public Shared Function FindByEiAuto(ByVal eiAuto As Integer) As ExamRxLifeStyleModel
        Return QueryFirstOrDefault(Of ExamRxLifeStyleModel)(
                $"SELECT *
FROM {TABLE생활습관처방전}
WHERE rx_eiauto = @eiAuto",
                New With {.eiAuto = eiAuto})
    End Function

    ''' <summary>
    ''' Upserts by rx_eiauto. It uses up to three round trips: a key lookup, a full read when the
    ''' row exists, and then an insert or an update. It may set lifeStyle.Auto as a side effect.
    ''' </summary>
    Public Shared Sub Save(ByVal lifeStyle As ExamRxLifeStyleModel)
        Dim auto As Integer = FindAutoByEiAuto(lifeStyle.Eiauto)

        ' A result of 0 covers both "no row found" and a row whose key is not positive. Either way
        ' the code takes the insert branch.
        If auto <= 0 Then
            ' REPLACE INTO inserts a new row. If the table has a unique key that clashes, MySQL
            ' deletes the old row first and then inserts. Each @name is matched to the lifeStyle
            ' property of that name, so the column list and the parameter list must stay in the
            ' same order and have the same length. rx_indate is stamped by the server as a
            ' 14-digit yyyymmddhhmmss string.
            Execute(
                $"
            REPLACE INTO {TABLE생활습관처방전} (
                rx_eiauto, rx_sk_status, rx_sk_1, rx_sk_2, rx_sk_3, rx_sk_4_1, rx_sk_4_2, rx_sk_4_2_1, rx_sk_4_2_2, rx_sk_4_2_3, 
                rx_sk_4_3, rx_sk_4_4, rx_sk_4_5, rx_sk_4_5kita, rx_sk_5_1, rx_sk_5_2, rx_sk_5_3, rx_sk_5_4, rx_sk_5_5, rx_sk_5_6, 
                rx_sk_5_6kita, rx_sk_6kita, 
                rx_ac_status, rx_ac_score, rx_ac_0_1, rx_ac_0_2, rx_ac_0_3, rx_ac_0_4, rx_ac_0_5, 
                rx_ac_0_6, rx_ac_0_7, rx_ac_0_8, rx_ac_0_8kita, rx_ac_1, rx_ac_2_1, rx_ac_2_2_1, rx_ac_2_2_2, rx_ac_2_2_3, 
                rx_ac_2_3_1, rx_ac_2_3_2, rx_ac_3kita, 
                rx_ex_status, rx_ex_1, rx_ex_2_1_1, rx_ex_2_1_2, rx_ex_2_1_3, rx_ex_2_1_4, 
                rx_ex_2_1_5, rx_ex_2_1_6, rx_ex_2_1_7, rx_ex_2_1_8, rx_ex_2_1_9, rx_ex_2_1_10, rx_ex_2_1_11, rx_ex_2_11kita, 
                rx_ex_2_2, rx_ex_2_2kita, rx_ex_2_3, rx_ex_3_1, rx_ex_3_2, rx_ex_3_3, rx_ex_3_4, rx_ex_3_5, rx_ex_3_6, 
                rx_ex_3_7, rx_ex_3_8, rx_ex_3_9, rx_ex_3_10, rx_ex_3_11, rx_ex_3_12, rx_ex_3_12Kita, rx_ex_4kita, 
                rx_nu_status, rx_nu_1, rx_nu_2_1, rx_nu_2_2, rx_nu_2_3, rx_nu_2_4, rx_nu_2_5, rx_nu_2_6, rx_nu_2_7, rx_nu_2_8, rx_nu_2_9, rx_nu_2_10, rx_nu_3_1, rx_nu_3_2, 
                rx_nu_3_3, rx_nu_3_4, rx_nu_3_5, rx_nu_3_6, rx_nu_3_7, rx_nu_3_8, rx_nu_3_9, rx_nu_3_10, rx_nu_3_10kita, rx_nu_4kita, 
                rx_ow_status, rx_ow_1, rx_ow_2, rx_ow_3, rx_ow_4_status, rx_ow_4p_low, 
                rx_ow_4kg_goal, rx_ow_4_month, rx_ow_4kg_loss, rx_ow_5_1, rx_ow_5_2, rx_ow_5_3, rx_ow_5_4, rx_ow_5_5, rx_ow_5_6, 
                rx_ow_5_7, rx_ow_5_8, rx_ow_5_9, rx_ow_5_9kita, rx_ow_6_1, rx_ow_6_2, rx_ow_6_3, rx_ow_6_4, rx_ow_6_5, 
                rx_ow_6_6, rx_ow_6_7, rx_ow_6_8, rx_ow_6_9, rx_ow_6_10, rx_ow_6_11, rx_ow_6_11kita, rx_ow_7kita, 
                rx_inuser, rx_indate
            ) VALUES (
                @Eiauto, @SkStatus, @Sk, @SkNicotineDependence, @SkCessationPlan, @SkEducation, @SkPrescription, @SkNicotine, @SkBupropion, @SkVarenicline,
                @SkProgram, @SkDocument, @SkOther, @SkOtherText, @SkSufficientWater, @SkSnack, @SkBathShower, @SkMeditation, @SkWalking, @SkOther2,
                @SkOtherText2, @SkOtherText3,
                @AcStatus, @AcScore, @Ac0_1, @Ac0_2, @Ac0_3, @Ac0_4, @Ac0_5,
                @Ac0_6, @Ac0_7, @Ac0_8, @Ac0_8Text, @AcAlcoholState, @Ac2_1, @Ac2_2_1, @Ac2_2_2, @Ac2_2_3,
                @Ac2_3_1, @Ac2_3_2, @Ac3kita, 
                @ExStatus, @ExExerciseLevel, @ExFastWalking, @ExWalking, @ExClimbing,
                @ExSwimming, @ExAquaticExercise, @ExCycling, @ExAerobics, @ExDance, @ExYoga, @ExStrengthTraining, @ExOther, @ExOtherText2_11,
                @ExExerciseTime, @ExExerciseTimeText, @ExExerciseFrequency, @ExObesityOverweight, @ExStress, @ExHypertension, @ExDiabetes,
                @ExHeartDisease, @ExStroke, @ExDyslipidemia, @ExOsteoporosis, @ExJointPainBackPain, @ExFalls, @ExDepression, @ExOtherKita,
                @ExOtherText3_12, @ExOtherText4, 
                @NuStatus, @Nu1, @Nu2_1, @Nu2_2, @Nu2_3, @Nu2_4, @Nu2_5, @Nu2_6, @Nu2_7, @Nu2_8, @Nu2_9, @Nu2_10, @Nu3_1, @Nu3_2,
                @Nu3_3, @Nu3_4, @Nu3_5, @Nu3_6, @Nu3_7, @Nu3_8, @Nu3_9, @Nu3_10, @Nu3_10kita, @NuOtherKita, 
                @OwStatus, @Ow1, @Ow2, @Ow3, @Ow4Status, @Ow4pLow, @Ow4kgGoal, @Ow4Month, @Ow4kgLoss, @Ow5_1, @Ow5_2, @Ow5_3, @Ow5_4,
                @Ow5_5, @Ow5_6, @Ow5_7, @Ow5_8, @Ow5_9, @Ow5_9kita, @Ow6_1, @Ow6_2, @Ow6_3, @Ow6_4, @Ow6_5, @Ow6_6, @Ow6_7, @Ow6_8,
                @Ow6_9, @Ow6_10, @Ow6_11, @Ow6_11kita, @Ow7kita,
                @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
            )", lifeStyle)
            ' Logged only after the insert has run, so a failing Execute leaves no INSERT log
            ' entry.
            LogManager.SaveLog(SaveLogKind.INSERT, $"{TABLE생활습관처방전}", $"rx_eiauto", lifeStyle.Eiauto, Main.MUsrR.ID)
        Else
            ' Compares the freshly read row with the incoming one. When IsEqual reports them
            ' equal, nothing is written and no UPDATE log entry is made.
            If Not FindByAuto(auto).IsEqual(lifeStyle) Then
                ' Update filters on rx_auto, so the key must be copied onto the incoming model
                ' before the call. Without this step its WHERE clause would not match the stored
                ' row.
                lifeStyle.Auto = auto

                Update(lifeStyle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every section column of the row selected by LifeStyle.Auto, so callers other than
    ''' Save must set Auto first. It leaves rx_eiauto, rx_inuser and rx_indate as stored, and
    ''' instead stamps rx_upuser from Upuser and rx_update with the server time.
    ''' </summary>
    Public Shared Sub Update(ByVal LifeStyle As ExamRxLifeStyleModel)
        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_sk_status = @SkStatus,
rx_sk_1 = @Sk,
rx_sk_2 = @SkNicotineDependence,
rx_sk_3 = @SkCessationPlan,
rx_sk_4_1 = @SkEducation,
rx_sk_4_2 = @SkPrescription,
rx_sk_4_2_1 = @SkNicotine,
rx_sk_4_2_2 = @SkBupropion,
rx_sk_4_2_3 = @SkVarenicline,
rx_sk_4_3 = @SkProgram,
rx_sk_4_4 = @SkDocument,
rx_sk_4_5 = @SkOther,
rx_sk_4_5kita = @SkOtherText,
rx_sk_5_1 = @SkSufficientWater,
rx_sk_5_2 = @SkSnack,
rx_sk_5_3 = @SkBathShower,
rx_sk_5_4 = @SkMeditation,
rx_sk_5_5 = @SkWalking,
rx_sk_5_6 = @SkOther2,
rx_sk_5_6kita = @SkOtherText2,
rx_sk_6kita = @SkOtherText3,
rx_ac_status = @AcStatus,
rx_ac_score = @AcScore,
rx_ac_0_1 = @Ac0_1,
rx_ac_0_2 = @Ac0_2,
rx_ac_0_3 = @Ac0_3,
rx_ac_0_4 = @Ac0_4,
rx_ac_0_5 = @Ac0_5,
rx_ac_0_6 = @Ac0_6,
rx_ac_0_7 = @Ac0_7,
rx_ac_0_8 = @Ac0_8,
rx_ac_0_8kita = @Ac0_8Text,
rx_ac_1 = @AcAlcoholState,
rx_ac_2_1 = @Ac2_1,
rx_ac_2_2_1 = @Ac2_2_1,
rx_ac_2_2_2 = @Ac2_2_2,
rx_ac_2_2_3 = @Ac2_2_3,
rx_ac_2_3_1 = @Ac2_3_1,
rx_ac_2_3_2 = @Ac2_3_2,
rx_ac_3kita = @Ac3kita,
rx_ex_status = @ExStatus,
rx_ex_1 = @ExExerciseLevel,
rx_ex_2_1_1 = @ExFastWalking,
rx_ex_2_1_2 = @ExWalking,
rx_ex_2_1_3 = @ExClimbing,
rx_ex_2_1_4 = @ExSwimming,
rx_ex_2_1_5 = @ExAquaticExercise,
rx_ex_2_1_6 = @ExCycling,
rx_ex_2_1_7 = @ExAerobics,
rx_ex_2_1_8 = @ExDance,
rx_ex_2_1_9 = @ExYoga,
rx_ex_2_1_10 = @ExStrengthTraining,
rx_ex_2_1_11 = @ExOther,
rx_ex_2_11kita = @ExOtherText2_11,
rx_ex_2_2 = @ExExerciseTime,
rx_ex_2_2kita = @ExExerciseTimeText,
rx_ex_2_3 = @ExExerciseFrequency,
rx_ex_3_1 = @ExObesityOverweight,
rx_ex_3_2 = @ExStress,
rx_ex_3_3 = @ExHypertension,
rx_ex_3_4 = @ExDiabetes,
rx_ex_3_5 = @ExHeartDisease,
rx_ex_3_6 = @ExStroke,
rx_ex_3_7 = @ExDyslipidemia,
rx_ex_3_8 = @ExOsteoporosis,
rx_ex_3_9 = @ExJointPainBackPain,
rx_ex_3_10 = @ExFalls,
rx_ex_3_11 = @ExDepression,
rx_ex_3_12 = @ExOtherKita,
rx_ex_3_12Kita = @ExOtherText3_12,
rx_ex_4kita = @ExOtherText4,
rx_nu_status = @NuStatus,
rx_nu_1 = @Nu1,
rx_nu_2_1 = @Nu2_1,
rx_nu_2_2 = @Nu2_2,
rx_nu_2_3 = @Nu2_3,
rx_nu_2_4 = @Nu2_4,
rx_nu_2_5 = @Nu2_5,
rx_nu_2_6 = @Nu2_6,
rx_nu_2_7 = @Nu2_7,
rx_nu_2_8 = @Nu2_8,
rx_nu_2_9 = @Nu2_9,
rx_nu_2_10 = @Nu2_10,
rx_nu_3_1 = @Nu3_1,
rx_nu_3_2 = @Nu3_2,
rx_nu_3_3 = @Nu3_3,
rx_nu_3_4 = @Nu3_4,
rx_nu_3_5 = @Nu3_5,
rx_nu_3_6 = @Nu3_6,
rx_nu_3_7 = @Nu3_7,
rx_nu_3_8 = @Nu3_8,
rx_nu_3_9 = @Nu3_9,
rx_nu_3_10 = @Nu3_10,
rx_nu_3_10kita = @Nu3_10kita,
rx_nu_4kita = @NuOtherKita,
rx_ow_status = @OwStatus,
rx_ow_1 = @Ow1,
rx_ow_2 = @Ow2,
rx_ow_3 = @Ow3,
rx_ow_4_status = @Ow4Status,
rx_ow_4p_low = @Ow4pLow,
rx_ow_4kg_goal = @Ow4kgGoal,
rx_ow_4_month = @Ow4Month,
rx_ow_4kg_loss = @Ow4kgLoss,
rx_ow_5_1 = @Ow5_1,
rx_ow_5_2 = @Ow5_2,
rx_ow_5_3 = @Ow5_3,
rx_ow_5_4 = @Ow5_4,
rx_ow_5_5 = @Ow5_5,
rx_ow_5_6 = @Ow5_6,
rx_ow_5_7 = @Ow5_7,
rx_ow_5_8 = @Ow5_8,
rx_ow_5_9 = @Ow5_9,
rx_ow_5_9kita = @Ow5_9kita,
rx_ow_6_1 = @Ow6_1,
rx_ow_6_2 = @Ow6_2,
rx_ow_6_3 = @Ow6_3,
rx_ow_6_4 = @Ow6_4,
rx_ow_6_5 = @Ow6_5,
rx_ow_6_6 = @Ow6_6,
rx_ow_6_7 = @Ow6_7,
rx_ow_6_8 = @Ow6_8,
rx_ow_6_9 = @Ow6_9,
rx_ow_6_10 = @Ow6_10,
rx_ow_6_11 = @Ow6_11,
rx_ow_6_11kita = @Ow6_11kita,
rx_ow_7kita = @Ow7kita,
rx_upuser = @Upuser,
rx_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE rx_auto = @auto", LifeStyle)
        ' The log entry identifies the row by Eiauto rather than by the rx_auto used in the WHERE
        ' clause. It is written even when the update matched no row.
        LogManager.SaveLog(SaveLogKind.UPDATE, $"{TABLE생활습관처방전}", $"rx_eiauto", LifeStyle.Eiauto, Main.MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Removes every row linked to eiAuto, not just the one holding a particular rx_auto.
    ''' </summary>
    Public Shared Sub Delete(ByVal eiAuto As Integer)
        ' The DELETE log entry is written before the statement runs. It is therefore recorded even
        ' when no row exists or when the delete then fails.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)

        Execute(
        $"
 DELETE FROM {TABLE생활습관처방전}
 WHERE rx_eiauto = @Eiauto",
 New With {.Eiauto = eiAuto})
    End Sub

    ''' <summary>
    ''' Clears the smoking section of the row for eiAuto by writing a blank model's values over its
    ''' rx_sk columns. The other sections, rx_upuser and rx_update are left unchanged.
    ''' </summary>
    Public Shared Sub DeleteUpdateSmoking(ByVal eiAuto As Integer, ByVal isStatus As Boolean)
        ' A new model holds only its default property values. Every rx_sk column except the status
        ' therefore receives those defaults, and no data from the stored row is kept.
        Dim model As New ExamRxLifeStyleModel()
        With model
            .Eiauto = eiAuto

            ' With isStatus True, rx_sk_status becomes "1" while the detail columns are still
            ' cleared. With False, the status column also takes the model's default value.
            If isStatus Then
                .SkStatus = "1"
            End If
        End With

        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_sk_status = @SkStatus,
rx_sk_1 = @Sk,
rx_sk_2 = @SkNicotineDependence,
rx_sk_3 = @SkCessationPlan,
rx_sk_4_1 = @SkEducation,
rx_sk_4_2 = @SkPrescription,
rx_sk_4_2_1 = @SkNicotine,
rx_sk_4_2_2 = @SkBupropion,
rx_sk_4_2_3 = @SkVarenicline,
rx_sk_4_3 = @SkProgram,
rx_sk_4_4 = @SkDocument,
rx_sk_4_5 = @SkOther,
rx_sk_4_5kita = @SkOtherText,
rx_sk_5_1 = @SkSufficientWater,
rx_sk_5_2 = @SkSnack,
rx_sk_5_3 = @SkBathShower,
rx_sk_5_4 = @SkMeditation,
rx_sk_5_5 = @SkWalking,
rx_sk_5_6 = @SkOther2,
rx_sk_5_6kita = @SkOtherText2,
rx_sk_6kita = @SkOtherText3 
WHERE rx_eiauto = @Eiauto", model)
        ' Recorded as a DELETE even though the row itself survives the statement. The entry comes
        ' after the update has run.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Works like DeleteUpdateSmoking but for the alcohol section. It resets rx_ac_status, the
    ''' score and the rx_ac detail columns from a blank model, keyed by rx_eiauto.
    ''' </summary>
    Public Shared Sub DeleteUpdateAlcohol(ByVal eiAuto As Integer, ByVal isStatus As Boolean)
        Dim model As New ExamRxLifeStyleModel()
        With model
            .Eiauto = eiAuto

            ' The isStatus flag only decides whether rx_ac_status is stored as "1". The score and
            ' every answer column are reset in both cases.
            If isStatus Then
                .AcStatus = "1"
            End If
        End With

        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_ac_status = @AcStatus,
rx_ac_score = @AcScore,
rx_ac_0_1 = @Ac0_1,
rx_ac_0_2 = @Ac0_2,
rx_ac_0_3 = @Ac0_3,
rx_ac_0_4 = @Ac0_4,
rx_ac_0_5 = @Ac0_5,
rx_ac_0_6 = @Ac0_6,
rx_ac_0_7 = @Ac0_7,
rx_ac_0_8 = @Ac0_8,
rx_ac_0_8kita = @Ac0_8Text,
rx_ac_1 = @AcAlcoholState,
rx_ac_2_1 = @Ac2_1,
rx_ac_2_2_1 = @Ac2_2_1,
rx_ac_2_2_2 = @Ac2_2_2,
rx_ac_2_2_3 = @Ac2_2_3,
rx_ac_2_3_1 = @Ac2_3_1,
rx_ac_2_3_2 = @Ac2_3_2,
rx_ac_3kita = @Ac3kita
WHERE rx_eiauto = @Eiauto", model)
        ' Logged as a DELETE of the row's section, under the same rx_eiauto key as a full Delete.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Resets the exercise section, rx_ex_status through rx_ex_4kita, from a blank model. The other
    ''' sections and the audit columns are left as stored.
    ''' </summary>
    Public Shared Sub DeleteUpdateExercise(ByVal eiAuto As Integer, ByVal isStatus As Boolean)
        Dim model As New ExamRxLifeStyleModel()
        With model
            .Eiauto = eiAuto

            ' Keeps rx_ex_status at "1" when isStatus is True, so the section can remain marked
            ' while its answers are emptied.
            If isStatus Then
                .ExStatus = "1"
            End If
        End With

        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_ex_status = @ExStatus,
rx_ex_1 = @ExExerciseLevel,
rx_ex_2_1_1 = @ExFastWalking,
rx_ex_2_1_2 = @ExWalking,
rx_ex_2_1_3 = @ExClimbing,
rx_ex_2_1_4 = @ExSwimming,
rx_ex_2_1_5 = @ExAquaticExercise,
rx_ex_2_1_6 = @ExCycling,
rx_ex_2_1_7 = @ExAerobics,
rx_ex_2_1_8 = @ExDance,
rx_ex_2_1_9 = @ExYoga,
rx_ex_2_1_10 = @ExStrengthTraining,
rx_ex_2_1_11 = @ExOther,
rx_ex_2_11kita = @ExOtherText2_11,
rx_ex_2_2 = @ExExerciseTime,
rx_ex_2_2kita = @ExExerciseTimeText,
rx_ex_2_3 = @ExExerciseFrequency,
rx_ex_3_1 = @ExObesityOverweight,
rx_ex_3_2 = @ExStress,
rx_ex_3_3 = @ExHypertension,
rx_ex_3_4 = @ExDiabetes,
rx_ex_3_5 = @ExHeartDisease,
rx_ex_3_6 = @ExStroke,
rx_ex_3_7 = @ExDyslipidemia,
rx_ex_3_8 = @ExOsteoporosis,
rx_ex_3_9 = @ExJointPainBackPain,
rx_ex_3_10 = @ExFalls,
rx_ex_3_11 = @ExDepression,
rx_ex_3_12 = @ExOtherKita,
rx_ex_3_12Kita = @ExOtherText3_12,
rx_ex_4kita = @ExOtherText4
WHERE rx_eiauto = @Eiauto", model)
        ' Written after the update, so a failing Execute throws before any log entry is made.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Resets the nutrition section, rx_nu_status through rx_nu_4kita, by rx_eiauto from a blank
    ''' model.
    ''' </summary>
    Public Shared Sub DeleteUpdateNutrition(ByVal eiAuto As Integer, ByVal isStatus As Boolean)
        Dim model As New ExamRxLifeStyleModel()
        With model
            .Eiauto = eiAuto

            If isStatus Then
                ' With isStatus False, rx_nu_status takes the model's default value just like the
                ' detail columns.
                .NuStatus = "1"
            End If
        End With

        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_nu_status = @NuStatus,
rx_nu_1 = @Nu1,
rx_nu_2_1 = @Nu2_1,
rx_nu_2_2 = @Nu2_2,
rx_nu_2_3 = @Nu2_3,
rx_nu_2_4 = @Nu2_4,
rx_nu_2_5 = @Nu2_5,
rx_nu_2_6 = @Nu2_6,
rx_nu_2_7 = @Nu2_7,
rx_nu_2_8 = @Nu2_8,
rx_nu_2_9 = @Nu2_9,
rx_nu_2_10 = @Nu2_10,
rx_nu_3_1 = @Nu3_1,
rx_nu_3_2 = @Nu3_2,
rx_nu_3_3 = @Nu3_3,
rx_nu_3_4 = @Nu3_4,
rx_nu_3_5 = @Nu3_5,
rx_nu_3_6 = @Nu3_6,
rx_nu_3_7 = @Nu3_7,
rx_nu_3_8 = @Nu3_8,
rx_nu_3_9 = @Nu3_9,
rx_nu_3_10 = @Nu3_10,
rx_nu_3_10kita = @Nu3_10kita,
rx_nu_4kita = @NuOtherKita
WHERE rx_eiauto = @Eiauto", model)
        ' The same DELETE log kind is used for each section reset and for the full row delete.
        ' These entries are told apart only by when they occur.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Resets the overweight section, including the weight goal, weight loss and month columns, by
    ''' rx_eiauto. Those numeric-looking columns also receive the blank model's defaults.
    ''' </summary>
    Public Shared Sub DeleteUpdateOverWeight(ByVal eiAuto As Integer, ByVal isStatus As Boolean)
        Dim model As New ExamRxLifeStyleModel()
        With model
            .Eiauto = eiAuto

            If isStatus Then
                ' Marks rx_ow_status "1" when requested. rx_ow_4_status is not set here, so it is
                ' cleared along with the rest.
                .OwStatus = "1"
            End If
        End With

        Execute(
        $"
UPDATE {TABLE생활습관처방전} SET
rx_ow_status = @OwStatus,
rx_ow_1 = @Ow1,
rx_ow_2 = @Ow2,
rx_ow_3 = @Ow3,
rx_ow_4_status = @Ow4Status,
rx_ow_4p_low = @Ow4pLow,
rx_ow_4kg_goal = @Ow4kgGoal,
rx_ow_4_month = @Ow4Month,
rx_ow_4kg_loss = @Ow4kgLoss,
rx_ow_5_1 = @Ow5_1,
rx_ow_5_2 = @Ow5_2,
rx_ow_5_3 = @Ow5_3,
rx_ow_5_4 = @Ow5_4,
rx_ow_5_5 = @Ow5_5,
rx_ow_5_6 = @Ow5_6,
rx_ow_5_7 = @Ow5_7,
rx_ow_5_8 = @Ow5_8,
rx_ow_5_9 = @Ow5_9,
rx_ow_5_9kita = @Ow5_9kita,
rx_ow_6_1 = @Ow6_1,
rx_ow_6_2 = @Ow6_2,
rx_ow_6_3 = @Ow6_3,
rx_ow_6_4 = @Ow6_4,
rx_ow_6_5 = @Ow6_5,
rx_ow_6_6 = @Ow6_6,
rx_ow_6_7 = @Ow6_7,
rx_ow_6_8 = @Ow6_8,
rx_ow_6_9 = @Ow6_9,
rx_ow_6_10 = @Ow6_10,
rx_ow_6_11 = @Ow6_11,
rx_ow_6_11kita = @Ow6_11kita,
rx_ow_7kita = @Ow7kita
WHERE rx_eiauto = @Eiauto", model)
        ' Logs the section reset as a DELETE against rx_eiauto and the current user's ID, after
        ' the update has run.
        LogManager.SaveLog(SaveLogKind.DELETE, $"{TABLE생활습관처방전}", $"rx_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub
End Class
