' Keeps one nine-item questionnaire record per dp_eiauto, together with a separate result for item
' nine, a score, an evaluation and a guidance status. Save looks up the existing dp_auto. It
' inserts when none is found. Otherwise it reloads the stored row and sends an UPDATE only when
' IsEqual reports a difference. Inserts, updates and deletes each leave a LogManager entry keyed
' by dp_eiauto and the current user's ID.
Imports cspModCommon
Imports tallaLia.Models

Public Class ExamDepressionRepository

#Region "FIND"
    ''' <summary>
    ''' Returns the full row, or Nothing when dp_auto is unknown. Save uses it as the baseline for
    ''' its change check.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamDepressionModel

        Dim item As ExamDepressionModel = DatabaseModule.QueryFirstOrDefault(Of ExamDepressionModel)($"SELECT *
FROM {TABLE정신건강검사}
WHERE dp_auto = @auto ", New With {.auto = auto})
        Return item
    End Function
    ''' <summary>
    ''' Fills only Auto, because only dp_auto is selected. With no ORDER BY, the choice among
    ''' duplicate keys is left to the database.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer

        Dim findAuto As ExamDepressionModel = DatabaseModule.QueryFirstOrDefault(Of ExamDepressionModel)($"
SELECT dp_auto FROM {TABLE정신건강검사}
WHERE dp_eiauto = @eiAuto", New With {.eiAuto = eiAuto})

        If findAuto Is Nothing = False Then
            Return findAuto.Auto
        End If

        ' Returning Nothing from an Integer function gives 0, the sentinel that Save treats as "no
        ' row yet".
        Return Nothing
    End Function

    ''' <summary>
    ''' Sorting the yyyyMMddHHmmss-style dp_indate string in descending order returns the most
    ''' recently inserted row.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamDepressionModel
        Dim depressionItem As ExamDepressionModel = DatabaseModule.QueryFirstOrDefault(Of ExamDepressionModel)($"SELECT *
FROM {TABLE정신건강검사}
WHERE dp_eiauto = @eiAuto
ORDER BY dp_indate DESC LIMIT 1", New With {.eiAuto = eiAuto})
        Return depressionItem
    End Function
#End Region
    Public Shared Sub Save(depression As ExamDepressionModel)
        Dim findAuto As Integer = FindAutoByEiAuto(depression.Eiauto)
        ' A result of 0 or below means no stored row, so a new one is inserted.
        If findAuto <= 0 Then
            ' REPLACE INTO behaves as an insert unless a unique key clashes, in which case the old
            ' row is deleted first. dp_indate is set by the server.
            DatabaseModule.Execute($"
REPLACE INTO {TABLE정신건강검사} (
dp_eiauto, dp_1, dp_2, dp_3, dp_4, dp_5, dp_6, dp_7, dp_8, dp_9, 
dp_9_result, dp_score, dp_evaluation, dp_guidestatus, dp_inuser, dp_indate 
) VALUES (
@Eiauto, @Item1, @Item2, @Item3, @Item4, @Item5, @Item6, @Item7, 
@Item8, @Item9, @Item9Result, @Score, @Evaluation, @GuideStatus, 
@InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')   
)", depression)

            LogManager.SaveLog(SaveLogKind.Insert, TABLE정신건강검사, "dp_eiauto", depression.Eiauto, MUsrR.ID)
        Else
            Dim oldItem = FindByAuto(findAuto)
            ' Skipping the write when the rows match also skips the update log entry.
            Dim isSame As Boolean = oldItem.IsEqual(depression)

            If isSame = False Then
                ' The id found by the lookup is copied onto the model so that Update's WHERE
                ' clause on @auto targets the existing row.
                depression.Auto = findAuto
                Update(depression)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rewrites every answer and result column and stamps dp_upuser and dp_update. The insert-time
    ''' columns and dp_eiauto are left alone.
    ''' </summary>
    Public Shared Sub Update(depression As ExamDepressionModel)
        DatabaseModule.Execute($"
UPDATE {TABLE정신건강검사} SET
dp_1 = @Item1, dp_2 = @Item2, dp_3 = @Item3, dp_4 = @Item4, 
dp_5 = @Item5, dp_6 = @Item6, dp_7 = @Item7, dp_8 = @Item8, 
dp_9 = @Item9, dp_9_result = @Item9Result, dp_score = @Score, 
dp_evaluation = @Evaluation, dp_guidestatus = @GuideStatus, 
dp_upuser = @UpUser, dp_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE dp_auto = @auto", depression)

        LogManager.SaveLog(SaveLogKind.Update, TABLE정신건강검사, "dp_eiauto", depression.Eiauto, MUsrR.ID)
    End Sub
    Public Shared Sub Delete(eiAuto As Integer)
        ' The delete is logged before it runs.
        LogManager.SaveLog(SaveLogKind.Delete, TABLE정신건강검사, "dp_eiauto", eiAuto, MUsrR.ID)
        ' Deletes all rows with this dp_eiauto.
        DatabaseModule.Execute($"
DELETE FROM {TABLE정신건강검사}
WHERE dp_eiauto = @eiauto", New With {.eiAuto = eiAuto})
    End Sub
End Class
