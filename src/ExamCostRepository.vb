Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Cost of one screening of an examinee (TABLE비용), keyed by eiauto, type and sub-type.
''' </summary>
Public Class ExamCostRepository
    ''' <summary>
    ''' A null sebu is queried as an empty string, so a missing sub-type finds a row stored with an
    ''' empty one. Returns Nothing when no row matches and the first row when several do.
    ''' </summary>
    Public Shared Function FindOne(eiAuto As Integer, yuhyung As String, sebu As String) As ExamCostModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamCostModel)($"SELECT * FROM {DatabaseModule.TABLE비용}
WHERE ct_eiauto = @eiAuto AND ct_yuhyung = @yuhyung AND ct_sebuyuhyung = @sebu",
            New With {.eiAuto = eiAuto, .yuhyung = yuhyung, .sebu = If(sebu, "")})
    End Function

    Public Shared Sub Save(cost As ExamCostModel)
        ' Looks up by the same key. If there is no row, it inserts; if the row is not equal by
        ' IsEqual, it updates; if it is equal, nothing is written or logged.
        Dim old = FindOne(cost.Eiauto, cost.Yuhyung, cost.SebuYuhyung)
        If old Is Nothing Then
            DatabaseModule.Execute($"
INSERT INTO {DatabaseModule.TABLE비용}(ct_eiauto, ct_yuhyung, ct_sebuyuhyung, ct_total, ct_jinlyo, ct_cheonggu, ct_bogeon, ct_bonin)
VALUES (@Eiauto, @Yuhyung, @SebuYuhyung, @Total, @Jinlyo, @Cheonggu, @Bogeon, @Bonin)", cost)
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE비용, "ct_eiauto", "ct_yuhyung", cost.Eiauto, cost.Yuhyung, MUsrR.ID)
        ElseIf Not old.IsEqual(cost) Then
            ' The UPDATE is keyed by ct_auto, so the found row's key is copied onto the caller's
            ' cost first; this changes the object passed in.
            cost.Auto = old.Auto
            DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE비용} SET
ct_total = @Total, ct_jinlyo = @Jinlyo, ct_cheonggu = @Cheonggu, ct_bogeon = @Bogeon, ct_bonin = @Bonin
WHERE ct_auto = @Auto", cost)
            LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE비용, "ct_eiauto", "ct_yuhyung", cost.Eiauto, cost.Yuhyung, MUsrR.ID)
        End If
    End Sub
End Class
