' Reads reception rows from TABLE접수 and changes their reception fields, cancellation flag or
' state. UpdateState writes the new state and then re-reads the row with FindMyAuto, so callers
' get the stored result back.
Imports tallaLia.Models
Imports cspModCommon
Public Class ExamJupsuRepository
    Public Shared Function FindMyAuto(auto As Integer) As ExamJupsuModel
        Dim sql =
                $"
    SELECT * FROM {TABLE접수}
    WHERE ej_auto = @auto"

        Dim data = QueryFirstOrDefault(Of ExamJupsuModel)(sql, New With {.auto = auto})
        Return data
    End Function

    Public Shared Function Find(eiauto As Integer) As ExamJupsuModel
        Dim sql =
                $"
    SELECT * FROM {TABLE접수}
    WHERE ej_eiauto = @Eiauto"

        Dim data = QueryFirstOrDefault(Of ExamJupsuModel)(sql, New With {.Eiauto = eiauto})
        Return data
    End Function

    Public Shared Function FindJupSuList() As List(Of ExamJupsuModel)
        Dim sql =
                $"
    SELECT * FROM {TABLE접수}"

        Dim data = Query(Of ExamJupsuModel)(sql)
        Return data
    End Function

    Public Shared Sub Update(jupsu As ExamJupsuModel)
        ' This update is keyed on ej_eiauto, not on ej_auto, so every row sharing that value
        ' receives the same fields.
        Dim sql =
$"
UPDATE {TABLE접수} 
SET 
ej_ymd = @Ymd,
ej_state = @State,
ej_chart = @Chart,
ej_yuhyung = @Yuhyung,
ej_jupsuyn = @JupsuYN,
ej_dc = @Dc,
ej_upuser = @UpUser,
ej_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE ej_eiauto = @eiAuto
"

        Execute(sql, jupsu)
    End Sub

    Public Shared Sub UpdateDc(auto As Integer)
        ' The cancellation time comes from the client machine's clock, formatted as a 14-digit
        ' yyyyMMddHHmmss string. The other statements in this file use the database's now()
        ' instead.
        Dim now As String = Format(DateTime.Now, "yyyyMMddHHmmss")
        Dim sql =
            $"
UPDATE {TABLE접수} 
SET 
ej_dc = '1',
ej_dcuser = @DcUser,
ej_dcdate = '{ now }'
WHERE ej_auto = @Auto
"

        Execute(sql, New With {.Auto = auto, .DcUser = MUsrR.ID})
    End Sub

    Public Shared Function UpdateState(auto As Integer, state As String) As ExamJupsuModel

        Dim sql =
$"
UPDATE {TABLE접수} SET
ej_state = @state,
ej_upuser = @upUser,
ej_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE ej_auto = @Auto
"

        Execute(sql, New With {.Auto = auto, .state = state, .upUser = MUsrR.ID})
        ' Returns Nothing when no row has ej_auto = auto.
        Return FindMyAuto(auto)
    End Function


End Class

Public Class ExamSugumRepository

End Class
