' Saves the obesity-habit answers and prescriptions in TABLE생활습관비만, keyed by ow_eiauto. Save asks
' FindAutoByEiAuto for the row key, inserts when it is 0 or less, and otherwise compares the
' stored row from FindByAuto with the incoming model through IsEqual, calling Update only on a
' difference. Insert, Update and Delete each log through LogManager.SaveLog.
Imports tallaLia.Models
Imports cspModCommon

Public Class ExamOverWeightRepository

    Public Shared Function FindByAuto(auto As Integer) As ExamOverWeightModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관비만}
WHERE ow_auto = @auto "

        Dim data = QueryFirstOrDefault(Of ExamOverWeightModel)(sql, New With {.auto = auto})

        Return data

    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim sql =
    $"
SELECT ow_auto FROM {TABLE생활습관비만}
WHERE ow_eiauto = {eiAuto}"

        Dim data = QueryFirstOrDefault(Of ExamOverWeightModel)(sql, New With {.eiAuto = eiAuto})

        ' Returns 0 when no row has the given ow_eiauto, because If replaces the Nothing from
        ' data?.Auto.
        Return If(data?.Auto, 0)

    End Function

    ''' <summary>
    ''' Duplicates on ow_eiauto resolve to the row with the latest ow_indate.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamOverWeightModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관비만}
WHERE ow_eiauto = @eiAuto
ORDER BY ow_indate DESC LIMIT 1"

        Dim data = QueryFirstOrDefault(Of ExamOverWeightModel)(sql, New With {.eiAuto = eiAuto})

        Return data
    End Function

    Public Shared Sub Save(overWeight As ExamOverWeightModel)
        ' eiAuto receives the ow_auto row key, not the ow_eiauto value.
        Dim eiAuto = ExamOverWeightRepository.FindAutoByEiAuto(overWeight.Eiauto)

        If eiAuto <= 0 Then

            ' ow_indate is set from the database clock in yyyyMMddHHmmss form. The @ placeholders
            ' are filled from the matching properties of overWeight.
            Dim sql =
$"
REPLACE INTO {TABLE생활습관비만} (
ow_eiauto, ow_1, ow_2, ow_3, ow_evaluation, ow_presc1, ow_presc2, ow_presc3, 
ow_presc4, ow_presc5, ow_presc6, ow_presc7, ow_inuser, ow_indate
) VALUES (
@Eiauto, @Item1, @Item2, @Item3, @Evaluation, @Prescription1, @Prescription2, 
@Prescription3, @Prescription4, @Prescription5, @Prescription6, @Prescription7, 
@Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)"
            Execute(sql, overWeight)
            LogManager.SaveLog(SaveLogKind.신규, TABLE생활습관비만, "ow_eiauto", overWeight.Eiauto, Main.MUsrR.ID)
        Else
            Dim old = FindByAuto(eiAuto)
            Dim new_ = overWeight

            If old.IsEqual(new_) Then Exit Sub

            ' new_ aliases overWeight, so the caller's model gets the row key that Update uses in
            ' WHERE ow_auto = @Auto.
            new_.Auto = eiAuto
            Update(new_)
        End If

    End Sub

    Public Shared Sub Update(overWeight As ExamOverWeightModel)
        Dim sql =
        $"
UPDATE {TABLE생활습관비만} SET
ow_1 = @Item1, ow_2 = @Item2, ow_3 = @Item3, ow_evaluation = @Evaluation, 
ow_presc1 = @Prescription1, ow_presc2 = @Prescription2, ow_presc3 = @Prescription3, 
ow_presc4 = @Prescription4, ow_presc5 = @Prescription5, ow_presc6 = @Prescription6, 
ow_presc7 = @Prescription7, ow_upuser = @UpUser, ow_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE ow_auto = @Auto"

        Execute(sql, overWeight)
        LogManager.SaveLog(SaveLogKind.수정, TABLE생활습관비만, "ow_eiauto", overWeight.Eiauto, Main.MUsrR.ID)
    End Sub


    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry precedes the DELETE and is written even when nothing is removed.
        LogManager.SaveLog(SaveLogKind.삭제, TABLE생활습관비만, "ow_eiauto", eiAuto, Main.MUsrR.ID)

        Dim sql =
$"
DELETE FROM {TABLE생활습관비만}
WHERE ow_eiauto = @eiauto"

        Execute(sql, New With {.eiauto = eiAuto})

    End Sub
End Class
