' Holds one eight-item smoking questionnaire row per sk_eiauto, with its score, evaluation,
' dependence value and prescription. Save finds the existing sk_auto. If there is none, it inserts
' a row. If one exists, it reloads the full row and updates only when IsEqual reports a
' difference. Inserts, updates and deletes log through LogManager with sk_eiauto and the current
' user's ID.
Imports cspModCommon
Imports tallaLia.Models

Public Class ExamSmokingRepository

#Region "FIND"
    Public Shared Function FindByAuto(auto As Integer) As ExamSmokingModel

        Dim item As ExamSmokingModel = DatabaseModule.QueryFirstOrDefault(Of ExamSmokingModel)($"SELECT *
FROM {TABLE생활습관흡연}
WHERE sk_auto = @auto ", New With {.auto = auto})
        Return item
    End Function
    ''' <summary>
    ''' Only sk_auto is read back, so the model's other fields stay at their defaults, and there is
    ''' no ordering among duplicates.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer

        Dim findAuto As ExamSmokingModel = DatabaseModule.QueryFirstOrDefault(Of ExamSmokingModel)($"
SELECT sk_auto FROM {TABLE생활습관흡연}
WHERE sk_eiauto = @eiAuto", New With {.eiAuto = eiAuto})

        If findAuto Is Nothing = False Then
            Return findAuto.Auto
        End If

        ' Nothing becomes 0 for an Integer return, which signals "not found" to Save.
        Return Nothing
    End Function

    ''' <summary>
    ''' The descending sort on the sk_indate digit string returns the latest row.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamSmokingModel
        Dim smokingItem As ExamSmokingModel = DatabaseModule.QueryFirstOrDefault(Of ExamSmokingModel)($"SELECT *
FROM {TABLE생활습관흡연}
WHERE sk_eiauto = @eiAuto
ORDER BY sk_indate DESC LIMIT 1", New With {.eiAuto = eiAuto})
        Return smokingItem
    End Function
#End Region
    Public Shared Sub Save(smoking As ExamSmokingModel)
        Dim findAuto As Integer = FindAutoByEiAuto(smoking.Eiauto)
        ' Ids of 0 or less, including the not-found 0, lead to an insert.
        If findAuto <= 0 Then
            ' REPLACE INTO inserts, replacing any row that clashes on a unique key. sk_indate
            ' comes from the server's now().
            DatabaseModule.Execute($"
REPLACE INTO {TABLE생활습관흡연} (
sk_eiauto, sk_1, sk_2, sk_3, sk_4, sk_5, sk_6, sk_7, sk_8, 
sk_score, sk_evaluation, sk_nicdep, sk_presc, sk_inuser, sk_indate 
) 
VALUES
(
@Eiauto, @Item1, @Item2, @Item3, @Item4, @Item5, @Item6, @Item7, 
@Item8, @Score, @Evaluation, @Nicdep, @Presc, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)", smoking)

            LogManager.SaveLog(SaveLogKind.Insert, TABLE생활습관흡연, "sk_eiauto", smoking.Eiauto, MUsrR.ID)
        Else
            Dim oldItem = FindByAuto(findAuto)
            ' An unchanged record results in neither a write nor a log entry.
            Dim isSame As Boolean = oldItem.IsEqual(smoking)

            If isSame = False Then
                ' The id must be set because Update's WHERE clause uses @Auto.
                smoking.Auto = findAuto
                Update(smoking)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the items, score, evaluation, dependence and prescription columns, plus sk_upuser
    ''' and sk_update. The insert-time columns are kept.
    ''' </summary>
    Public Shared Sub Update(smoking As ExamSmokingModel)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관흡연} SET
sk_1 = @Item1, sk_2 = @Item2, sk_3 = @Item3, sk_4 = @Item4, 
sk_5 = @Item5, sk_6 = @Item6, sk_7 = @Item7, sk_8 = @Item8, 
sk_score = @Score, sk_evaluation = @Evaluation, 
sk_nicdep = @Nicdep, sk_presc = @Presc, 
sk_upuser = @UpUser, sk_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE sk_auto = @Auto", smoking)

        LogManager.SaveLog(SaveLogKind.Update, TABLE생활습관흡연, "sk_eiauto", smoking.Eiauto, MUsrR.ID)
    End Sub
    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry precedes the delete, which removes every row with this sk_eiauto.
        LogManager.SaveLog(SaveLogKind.Delete, TABLE생활습관흡연, "sk_eiauto", eiAuto, MUsrR.ID)
        DatabaseModule.Execute($"
DELETE FROM {TABLE생활습관흡연}
WHERE sk_eiauto = @eiauto", New With {.eiAuto = eiAuto})
    End Sub
End Class
