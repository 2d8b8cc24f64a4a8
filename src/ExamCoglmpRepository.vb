' Persists a fifteen-item scored record, with its total score and evaluation, as rows keyed by
' cl_eiauto. Save is the entry point. It asks FindAutoByEiAuto whether a row exists and inserts
' one when none does. Otherwise it loads the stored row with FindByAuto, compares it with the
' incoming model, and calls Update only if they differ. Each insert, update and delete writes a
' LogManager entry keyed by cl_eiauto and the current user's ID.
Imports cspModCommon
Imports tallaLia.Models

Public Class ExamCoglmpRepository

#Region "FIND"
    ''' <summary>
    ''' Loads every column so that Save can compare the stored row with the incoming model field by
    ''' field. Returns Nothing when no row matches.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamCoglmpModel

        Dim item As ExamCoglmpModel = DatabaseModule.QueryFirstOrDefault(Of ExamCoglmpModel)($"SELECT *
FROM {TABLE인지기능장애}
WHERE cl_auto = @auto ", New With {.auto = auto})
        Return item
    End Function
    ''' <summary>
    ''' Only cl_auto is selected, so the returned model carries just its Auto and its other
    ''' properties stay at their defaults. There is no ORDER BY, so when several rows share the key,
    ''' the database decides which one is returned.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer

        Dim findAuto As ExamCoglmpModel = DatabaseModule.QueryFirstOrDefault(Of ExamCoglmpModel)($"
SELECT cl_auto FROM {TABLE인지기능장애}
WHERE cl_eiauto = @eiAuto", New With {.eiAuto = eiAuto})

        If findAuto Is Nothing = False Then
            Return findAuto.Auto
        End If

        ' Nothing converted to Integer is 0, so a missing row yields 0, which Save treats as the
        ' insert case.
        Return Nothing
    End Function

    ''' <summary>
    ''' cl_indate holds a fixed-width year-to-second digit string, so a descending sort puts the
    ''' newest row first, and LIMIT 1 keeps only that row.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamCoglmpModel
        Dim coglmpItem As ExamCoglmpModel = DatabaseModule.QueryFirstOrDefault(Of ExamCoglmpModel)($"SELECT *
FROM {TABLE인지기능장애}
WHERE cl_eiauto = @eiAuto
ORDER BY cl_indate DESC LIMIT 1", New With {.eiAuto = eiAuto})
        Return coglmpItem
    End Function
#End Region
    Public Shared Sub Save(coglmp As ExamCoglmpModel)
        Dim findAuto As Integer = FindAutoByEiAuto(coglmp.Eiauto)
        ' Any id at or below zero, including the 0 returned when no row matches, takes the insert
        ' path.
        If findAuto <= 0 Then
            ' REPLACE INTO inserts a row, or first deletes a row that clashes on a unique key.
            ' cl_indate is stamped from the database server's clock.
            DatabaseModule.Execute($"
REPLACE INTO {TABLE인지기능장애} (
cl_eiauto, cl_1, cl_2, cl_3, cl_4, cl_5, cl_6, cl_7, cl_8, cl_9, 
cl_10, cl_11, cl_12, cl_13, cl_14, cl_15, cl_score, cl_evaluation, 
cl_inuser, cl_indate 
) VALUES (
@Eiauto, @Item1, @Item2, @Item3, @Item4, @Item5, @Item6, @Item7, 
@Item8, @Item9, @Item10, @Item11, @Item12, @Item13, @Item14, @Item15, 
@Score, @Evaluation, @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)", coglmp)

            LogManager.SaveLog(SaveLogKind.Insert, TABLE인지기능장애, "cl_eiauto", coglmp.Eiauto, MUsrR.ID)
        Else
            Dim oldItem = FindByAuto(findAuto)
            ' When the stored row equals the incoming one, nothing is written and no log entry is
            ' made.
            Dim isSame As Boolean = oldItem.IsEqual(coglmp)

            If isSame = False Then
                ' Update's WHERE clause matches on @auto, so the found id must be copied onto the
                ' model before the call.
                coglmp.Auto = findAuto
                Update(coglmp)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaves cl_eiauto, cl_inuser and cl_indate unchanged and stamps cl_upuser and cl_update. The
    ''' model's Auto must already identify the row.
    ''' </summary>
    Public Shared Sub Update(coglmp As ExamCoglmpModel)
        DatabaseModule.Execute($"
            UPDATE {TABLE인지기능장애} SET
                cl_1 = @Item1, cl_2 = @Item2, cl_3 = @Item3, cl_4 = @Item4, 
                cl_5 = @Item5, cl_6 = @Item6, cl_7 = @Item7, cl_8 = @Item8, 
                cl_9 = @Item9, cl_10 = @Item10, cl_11 = @Item11, cl_12 = @Item12, 
                cl_13 = @Item13, cl_14 = @Item14, cl_15 = @Item15, cl_score = @Score, 
                cl_evaluation = @Evaluation, cl_upuser = @UpUser, cl_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
            WHERE cl_auto = @auto", coglmp)

        LogManager.SaveLog(SaveLogKind.Update, TABLE인지기능장애, "cl_eiauto", coglmp.Eiauto, MUsrR.ID)
    End Sub
    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry is written before the rows are removed.
        LogManager.SaveLog(SaveLogKind.Delete, TABLE인지기능장애, "cl_eiauto", eiAuto, MUsrR.ID)
        ' Removes every row carrying this cl_eiauto, not only the newest one.
        DatabaseModule.Execute($"
DELETE FROM {TABLE인지기능장애}
WHERE cl_eiauto = @eiauto", New With {.eiAuto = eiAuto})
    End Sub
End Class
