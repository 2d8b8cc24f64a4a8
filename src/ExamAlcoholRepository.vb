' Reads and writes the alcohol-habit answers in TABLE생활습관음주, which are keyed by ac_eiauto. Save
' first calls FindAutoByEiAuto to look up the row key. When no row exists, Save inserts one.
' Otherwise it loads the stored row with FindByAuto, skips the write when IsEqual reports no
' change, and hands the model to Update. The insert path, the update path inside Save and Delete
' each write a LogManager.SaveLog entry under the ID from Main.MUsrR.
Imports tallaLia.Models
Imports cspModCommon

Public Class ExamAlcoholRepository

    Public Shared Function FindByAuto(auto As Integer) As ExamAlcoholModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관음주}
WHERE ac_auto = @auto "

        Dim data = QueryFirstOrDefault(Of ExamAlcoholModel)(sql, New With {.auto = auto})

        Return data

    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim sql =
    $"
SELECT ac_auto FROM {TABLE생활습관음주}
WHERE ac_eiauto = {eiAuto}"

        Dim data = QueryFirstOrDefault(Of ExamAlcoholModel)(sql, New With {.eiAuto = eiAuto})

        ' When no row matches, data is Nothing and If falls back to 0. Save treats any result of 0
        ' or less as "no row yet".
        Return If(data?.Auto, 0)

    End Function

    ''' <summary>
    ''' If several rows share one ac_eiauto, the row with the latest ac_indate is returned.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamAlcoholModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관음주}
WHERE ac_eiauto = @eiAuto
ORDER BY ac_indate DESC LIMIT 1"

        Dim data = QueryFirstOrDefault(Of ExamAlcoholModel)(sql, New With {.eiAuto = eiAuto})

        Return data
    End Function

    Public Shared Sub Save(alcohol As ExamAlcoholModel)
        Dim auto = ExamAlcoholRepository.FindAutoByEiAuto(alcohol.Eiauto)

        If auto <= 0 Then
            ' The insert runs only when no row was found. ac_indate is stamped from the database
            ' clock as a 14-digit yyyyMMddHHmmss string.
            Dim sql =
$"
REPLACE INTO {TABLE생활습관음주} (
ac_eiauto, ac_1, ac_2_1, ac_2_2, ac_3, ac_4, ac_5, ac_6, ac_7, ac_8,
ac_9, ac_10, ac_score, ac_evaluation, ac_presc, ac_inuser, ac_indate
) VALUES (
@Eiauto, @Item1, @Item2_1, @Item2_2, @Item3, @Item4, @Item5, @Item6,
@Item7, @Item8, @Item9, @Item10, @Score, @Evaluation, @Presc, @Inuser,
DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)"
            Execute(sql, alcohol)
            LogManager.SaveLog(SaveLogKind.신규, TABLE생활습관음주, "ac_eiauto", alcohol.Eiauto, Main.MUsrR.ID)
        Else
            Dim old = ExamAlcoholRepository.FindByAuto(auto)
            Dim new_ = alcohol

            If old.IsEqual(new_) Then Exit Sub

            ' new_ refers to the caller's own object, so setting Auto also changes the model that
            ' was passed in. Update needs Auto for its WHERE ac_auto clause.
            new_.Auto = auto
            Update(new_)
            LogManager.SaveLog(SaveLogKind.수정, TABLE생활습관음주, "ac_eiauto", alcohol.Eiauto, Main.MUsrR.ID)
        End If

    End Sub

    Public Shared Sub Update(alcohol As ExamAlcoholModel)
        Dim sql =
            $"
UPDATE {TABLE생활습관음주} SET
ac_1 = @Item1, ac_2_1 = @Item2_1, ac_2_2 = @Item2_2, ac_3 = @Item3,
ac_4 = @Item4, ac_5 = @Item5, ac_6 = @Item6, ac_7 = @Item7, ac_8 = @Item8,
ac_9 = @Item9, ac_10 = @Item10, ac_score = @Score, ac_evaluation = @Evaluation,
ac_presc = @Presc,ac_upuser = @UpUser, ac_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE ac_auto = @Auto"

        Execute(sql, alcohol)
    End Sub

    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry is written before the DELETE runs, so it is recorded even when no row
        ' matches eiAuto.
        LogManager.SaveLog(SaveLogKind.삭제, TABLE생활습관음주, "ac_eiauto", eiAuto, Main.MUsrR.ID)
        Dim sql =
$"
DELETE FROM {TABLE생활습관음주}
WHERE ac_eiauto = @eiauto"

        Execute(sql, New With {.eiauto = eiAuto})

    End Sub


End Class
