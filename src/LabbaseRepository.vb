Imports cspModCommon.modCommon
Imports tallaLia.Models

''' <summary>
''' The host's base table labbase in WSREC.DBDir. Reservation rooms are its lb_index 'U' rows
''' (lb_code the room code kept in yk_gubun, lb_myung its name, lb_subcode its hours).
''' </summary>
Public Class LabbaseRepository
    ''' <summary>
    ''' The screening room (검진실): the first room whose name holds "검진"; Nothing when none is set up.
    ''' </summary>
    Public Shared Function FindByGumjin() As LabbaseModel
        Return DatabaseModule.QueryFirstOrDefault(Of LabbaseModel)(WSREC.DBDir, "SELECT * FROM labbase
WHERE lb_index = 'U' AND lb_myung LIKE CONCAT('%', @name, '%')
ORDER BY lb_code LIMIT 1", New With {.name = "검진"})
    End Function
End Class
