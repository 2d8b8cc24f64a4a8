Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' The screenings booked with a host reservation (TABLE예약, ey_ykauto = yk_auto).
''' </summary>
Public Class ExamYkRepository
    Public Shared Function Find(ykAuto As Integer, ymd As String) As List(Of ExamYkModel)
        ' Returns the screenings of one reservation on one day (ey_ymd), sorted by ey_auto.
        Return DatabaseModule.Query(Of ExamYkModel)($"SELECT * FROM {DatabaseModule.TABLE예약}
WHERE ey_ykauto = @ykAuto AND ey_ymd = @ymd ORDER BY ey_auto", New With {.ykAuto = ykAuto, .ymd = ymd}).ToList()
    End Function

    Public Shared Function IsExist(ykAuto As Integer, ymd As String) As Boolean
        ' Loads the whole matching list and counts it in memory.
        Return Find(ykAuto, ymd).Count > 0
    End Function

    Public Shared Sub Save(examYk As ExamYkModel)
        ' Nothing is inserted or logged when a row for the same reservation and day already equals
        ' examYk under IsEqual, so saving the same booking twice leaves one row.
        If Find(examYk.YkAuto, examYk.Ymd).Any(Function(x) x.IsEqual(examYk)) Then Return
        DatabaseModule.Execute($"
INSERT INTO {DatabaseModule.TABLE예약}(ey_ykauto, ey_ymd, ey_yuhyung, ey_sebu, ey_inuser, ey_indate)
VALUES (@YkAuto, @Ymd, @Yuhyung, @Sebu, @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s'))", examYk)
        ' This overload logs two key columns with their values: the reservation and the day.
        LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE예약, "ey_ykauto", "ey_ymd", examYk.YkAuto, examYk.Ymd, MUsrR.ID)
    End Sub

    Public Shared Sub Delete(ykAuto As Integer, ymd As String)
        ' The log is written before the delete, so it is recorded even when no row matches.
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE예약, "ey_ykauto", "ey_ymd", ykAuto, ymd, MUsrR.ID)
        ' Removes every screening type booked for that reservation on that day, not just one.
        DatabaseModule.Execute($"DELETE FROM {DatabaseModule.TABLE예약}
WHERE ey_ykauto = @ykAuto AND ey_ymd = @ymd", New With {.ykAuto = ykAuto, .ymd = ymd})
    End Sub
End Class
