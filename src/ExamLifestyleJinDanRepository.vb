' Keeps one lifestyle assessment row per lj_eiauto, holding an overall status, five per-area
' prescription statuses, and the name and licence columns of the doctor. Save inserts when no row
' exists and otherwise always overwrites through Update. The five UpdateStatus methods each change
' a single area's status directly by lj_eiauto, without loading the row. None of these methods
' writes a LogManager entry.
Imports tallaLia.Models

Public Class ExamLifestyleJinDanRepository

    ''' <summary>
    ''' Selects only lj_auto, so only Auto is populated. The row chosen among duplicates is left to
    ''' the database.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim findAuto As ExamLifestyleJinDanModel = DatabaseModule.QueryFirstOrDefault(Of ExamLifestyleJinDanModel)($"
SELECT lj_auto FROM {TABLE생활습관진단}
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto})

        If findAuto Is Nothing = False Then
            Return findAuto.Auto
        End If

        ' In an Integer function, Nothing is 0, which Save reads as "no row".
        Return Nothing
    End Function
    ''' <summary>
    ''' The newest row wins because lj_indate is a fixed-width year-to-second string sorted in
    ''' descending order.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamLifestyleJinDanModel
        Dim lifestyleJinDanItem As ExamLifestyleJinDanModel = DatabaseModule.QueryFirstOrDefault(Of ExamLifestyleJinDanModel)($"SELECT *
FROM {TABLE생활습관진단}
WHERE lj_eiauto = @eiAuto
ORDER BY lj_indate DESC LIMIT 1", New With {.eiAuto = eiAuto})
        Return lifestyleJinDanItem
    End Function

    ''' <summary>
    ''' Unlike the other exam repositories, Save does not compare with the stored row, so an
    ''' existing row is rewritten and its lj_update restamped on every call.
    ''' </summary>
    Public Shared Sub Save(lifestyleJinDan As ExamLifestyleJinDanModel)
        Dim findAuto As Integer = FindAutoByEiAuto(lifestyleJinDan.EiAuto)
        ' Any value of 0 or below takes the insert branch.
        If findAuto <= 0 Then
            DatabaseModule.Execute($"
REPLACE INTO {TABLE생활습관진단} 
(
lj_eiauto, lj_status, lj_rxsmoking_status, lj_rxalcohol_status, 
lj_rxexercise_status, lj_rxnutrition_status, lj_rxoverweight_status, lj_doctorname, lj_doctormeonheo, 
lj_inuser, lj_indate
) 
VALUES 
(
@Eiauto, @Status, @RxsmokingStatus, @RxalcoholStatus, 
@RxexerciseStatus, @RxnutritionStatus, @RxoverweightStatus, @DoctorName, @Doctormeonheo, 
@InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)
", lifestyleJinDan)
            ' Returning here keeps the insert path from also running Update.
            Return
        End If
        ' Update matches on @Auto, so the found id is placed on the model first.
        lifestyleJinDan.Auto = findAuto
        Update(lifestyleJinDan)
    End Sub

    ''' <summary>
    ''' Overwrites every status and doctor column and stamps lj_upuser and lj_update. lj_eiauto and
    ''' the insert columns keep their values.
    ''' </summary>
    Public Shared Sub Update(lifestyleJinDan As ExamLifestyleJinDanModel)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_status = @Status,
lj_rxsmoking_status = @RxsmokingStatus,
lj_rxalcohol_status = @RxalcoholStatus,
lj_rxexercise_status = @RxexerciseStatus,
lj_rxnutrition_status = @RxnutritionStatus,
lj_rxoverweight_status = @RxoverweightStatus,
lj_doctorname = @DoctorName,
lj_doctormeonheo = @Doctormeonheo,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_auto = @Auto", lifestyleJinDan)
    End Sub
    ''' <summary>
    ''' Matches on lj_eiauto rather than lj_auto, so every row with that key is changed. UpUser
    ''' comes from MUsrR.ID instead of from a model.
    ''' </summary>
    Public Shared Sub UpdateStatusSmoking(eiAuto As Integer, RxsmokingStatus As String)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_rxsmoking_status = @RxsmokingStatus,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto, .RxsmokingStatus = RxsmokingStatus, .UpUser = MUsrR.ID})
    End Sub

    ''' <summary>
    ''' Same pattern as UpdateStatusSmoking, but it changes only the alcohol status.
    ''' </summary>
    Public Shared Sub UpdateStatusAlcohol(eiAuto As Integer, rxAlcoholStatus As String)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_rxalcohol_status = @RxalcoholStatus,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto, .RxalcoholStatus = rxAlcoholStatus, .UpUser = MUsrR.ID})
    End Sub
    ''' <summary>
    ''' Same pattern, but it changes only the exercise status.
    ''' </summary>
    Public Shared Sub UpdateStatusExercise(eiAuto As Integer, rxExerciseStatus As String)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_rxexercise_status = @RxexerciseStatus,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto, .RxexerciseStatus = rxExerciseStatus, .UpUser = MUsrR.ID})
    End Sub

    ''' <summary>
    ''' Same pattern, but it changes only the nutrition status.
    ''' </summary>
    Public Shared Sub UpdateStatusNutrition(eiAuto As Integer, rxNutritionStatus As String)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_rxnutrition_status = @RxnutritionStatus,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto, .RxnutritionStatus = rxNutritionStatus, .UpUser = MUsrR.ID})
    End Sub

    ''' <summary>
    ''' Same pattern, but it changes only the overweight status.
    ''' </summary>
    Public Shared Sub UpdateStatusOverweight(eiAuto As Integer, rxOverweightStatus As String)
        DatabaseModule.Execute($"
UPDATE {TABLE생활습관진단}  SET 
lj_rxoverweight_status = @RxoverweightStatus,
lj_upuser = @UpUser,
lj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE lj_eiauto = @eiAuto", New With {.eiAuto = eiAuto, .RxoverweightStatus = rxOverweightStatus, .UpUser = MUsrR.ID})
    End Sub

    ''' <summary>
    ''' A hard delete of every row with this lj_eiauto. Unlike the other exam repositories, it
    ''' writes no log entry.
    ''' </summary>
    Public Shared Sub Delete(eiAuto As Integer)
        DatabaseModule.Execute($"
DELETE FROM {TABLE생활습관진단}
WHERE lj_eiauto = @eiauto", New With {.eiAuto = eiAuto})
    End Sub
End Class
