Imports cspModCommon.modCommon
Imports tallaLia.Models

''' <summary>
''' The host's holiday table gh in WSREC.DBDir (gh_ymd yyyyMMdd).
''' </summary>
Public Class GhRepository
    Private Const TABLE공휴일 As String = "gh"

    Public Shared Function IsExist(ymd As String) As Boolean
        Return DatabaseModule.QueryFirstOrDefault(Of Integer)(WSREC.DBDir, $"SELECT COUNT(*) FROM {TABLE공휴일}
WHERE gh_ymd = @ymd", New With {.ymd = ymd}) > 0
    End Function

    ''' <summary>
    ''' The holidays of the month yyyyMM.
    ''' </summary>
    Public Shared Function FindbyYmd(yyyyMM As String) As List(Of GhModel)
        Return DatabaseModule.Query(Of GhModel)(WSREC.DBDir, $"SELECT * FROM {TABLE공휴일}
WHERE gh_ymd LIKE CONCAT(@yyyyMM, '%') ORDER BY gh_ymd", New With {.yyyyMM = yyyyMM}).ToList()
    End Function
End Class
