' Persists the exercise-habit answers in TABLE생활습관운동, one row per ex_eiauto. Save checks for an
' existing row with FindAutoByEiAuto and inserts with REPLACE INTO when none is found. Otherwise
' it reloads the stored row with FindByAuto, leaves the table untouched when IsEqual finds no
' difference, and calls Update with the row key. Update and Delete write their own
' LogManager.SaveLog entries, so an update made through Save is logged by Update rather than by
' Save.
Imports tallaLia.Models
Imports cspModCommon

Public Class ExamExerciseRepository

    Public Shared Function FindByAuto(auto As Integer) As ExamExerciseModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관운동}
WHERE ex_auto = @auto "

        Dim data = QueryFirstOrDefault(Of ExamExerciseModel)(sql, New With {.auto = auto})

        Return data

    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim sql =
    $"
SELECT ex_auto FROM {TABLE생활습관운동}
WHERE ex_eiauto = {eiAuto}"

        Dim data = QueryFirstOrDefault(Of ExamExerciseModel)(sql, New With {.eiAuto = eiAuto})

        ' Returns 0 when no row matches, because data?.Auto is Nothing and If substitutes 0. With
        ' duplicate ex_eiauto rows, the query has no ORDER BY, so which key comes back is left to
        ' the database.
        Return If(data?.Auto, 0)

    End Function

    ''' <summary>
    ''' When duplicates exist, ORDER BY ex_indate DESC LIMIT 1 picks the most recently inserted row.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamExerciseModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관운동}
WHERE ex_eiauto = @eiAuto
ORDER BY ex_indate DESC LIMIT 1"

        Dim data = QueryFirstOrDefault(Of ExamExerciseModel)(sql, New With {.eiAuto = eiAuto})

        Return data
    End Function

    Public Shared Sub Save(exercise As ExamExerciseModel)
        ' Despite its name, eiAuto holds the ex_auto row key returned by FindAutoByEiAuto, not the
        ' ex_eiauto value.
        Dim eiAuto = ExamExerciseRepository.FindAutoByEiAuto(exercise.Eiauto)

        If eiAuto <= 0 Then
            ' Each @ placeholder is filled from the matching property of exercise. ex_indate is
            ' taken from the database clock in yyyyMMddHHmmss form.
            Dim sql =
$"
REPLACE INTO {TABLE생활습관운동} (
ex_eiauto, ex_1_1, ex_1_2day, ex_1_3time, ex_1_3min, ex_1_4, ex_1_5day,
ex_1_6time, ex_1_6min, ex_2_1, ex_2_2day, ex_2_3time, ex_2_3min, ex_3_1,
ex_3_2day, ex_3_3time, ex_3_3min, ex_3_4, ex_3_5day, ex_3_6time, ex_3_6min,
ex_4_1time, ex_4_1min, ex_5, ex_6, ex_7, ex_8, ex_9, ex_10, ex_11, ex_12,
ex_score, ex_evaluation, ex_presc_kind, ex_presc_count, ex_presc_time, ex_inuser,
ex_indate 
) VALUES (
@Eiauto, @Item1_1, @Item1_2Day, @Item1_3Time, @Item1_3Min, @Item1_4, @Item1_5Day,
@Item1_6Time, @Item1_6Min, @Item2_1, @Item2_2Day, @Item2_3Time, @Item2_3Min,
@Item3_1, @Item3_2Day, @Item3_3Time, @Item3_3Min, @Item3_4, @Item3_5Day, @Item3_6Time,
@Item3_6Min, @Item4_1Time, @Item4_1Min, @Item5, @Item6, @Item7, @Item8, @Item9, @Item10,
@Item11, @Item12, @Score, @Evaluation, @PrescKind, @PrescCount, @PrescTime, @Inuser,
DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)"

            Execute(sql, exercise)
            LogManager.SaveLog(SaveLogKind.신규, TABLE생활습관운동, "ex_eiauto", exercise.Eiauto, Main.MUsrR.ID)
        Else
            Dim old = ExamExerciseRepository.FindByAuto(eiAuto)
            Dim new_ = exercise

            If old.IsEqual(new_) Then Exit Sub

            ' new_ is the same object the caller passed, so the caller's model now carries the row
            ' key that Update uses in WHERE ex_auto = @Auto.
            new_.Auto = eiAuto
            Update(new_)
        End If


    End Sub

    Public Shared Sub Update(exercise As ExamExerciseModel)
        ' ex_inuser and ex_indate are left unchanged. Only ex_upuser and ex_update record this
        ' edit, and ex_update uses the database clock.
        Dim sql =
        $"
 UPDATE {TABLE생활습관운동} SET
ex_1_1 = @Item1_1, ex_1_2day = @Item1_2Day, ex_1_3time = @Item1_3Time, ex_1_3min = @Item1_3Min, 
ex_1_4 = @Item1_4, ex_1_5day = @Item1_5Day, ex_1_6time = @Item1_6Time, ex_1_6min = @Item1_6Min, 
ex_2_1 = @Item2_1, ex_2_2day = @Item2_2Day, ex_2_3time = @Item2_3Time, ex_2_3min = @Item2_3Min, 
ex_3_1 = @Item3_1, ex_3_2day = @Item3_2Day, ex_3_3time = @Item3_3Time, ex_3_3min = @Item3_3Min, 
ex_3_4 = @Item3_4, ex_3_5day = @Item3_5Day, ex_3_6time = @Item3_6Time, ex_3_6min = @Item3_6Min, 
ex_4_1time = @Item4_1Time, ex_4_1min = @Item4_1Min, ex_5 = @Item5, ex_6 = @Item6, 
ex_7 = @Item7, ex_8 = @Item8, ex_9 = @Item9, ex_10 = @Item10, ex_11 = @Item11, 
ex_12 = @Item12, ex_score = @Score, ex_evaluation = @Evaluation, ex_presc_kind = @PrescKind, 
ex_presc_count = @PrescCount, ex_presc_time = @PrescTime, ex_upuser = @UpUser, ex_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE
ex_auto = @Auto"

        Execute(sql, exercise)
        ' Logging here covers both direct callers of Update and the update branch of Save.
        LogManager.SaveLog(SaveLogKind.수정, TABLE생활습관운동, "ex_eiauto", exercise.Eiauto, Main.MUsrR.ID)

    End Sub

    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry is written first, so it exists even if the DELETE removes nothing.
        LogManager.SaveLog(SaveLogKind.삭제, TABLE생활습관운동, "ex_eiauto", eiAuto, Main.MUsrR.ID)
        Dim sql =
$"
DELETE FROM {TABLE생활습관운동}
WHERE ex_eiauto = @eiauto"

        Execute(sql, New With {.eiauto = eiAuto})

    End Sub


End Class
