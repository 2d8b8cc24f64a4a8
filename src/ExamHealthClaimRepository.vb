Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Screening fee table TABLE검진비용: one amount per (gubun, code) for each fee year, the year
''' named by the first day it applies from (hc_ymd, e.g. "20240101").
''' </summary>
Public Class ExamHealthClaimRepository
    ''' <summary>
    ''' The amount of the newest fee year that has the item; 0 when no year has it.
    ''' </summary>
    Public Shared Function FindOne(gubun As String, code As String) As Integer
        Return DatabaseModule.QueryFirstOrDefault(Of Integer)($"SELECT IFNULL(hc_kumak, 0) FROM {DatabaseModule.TABLE검진비용}
WHERE hc_gubun = @gubun AND hc_code = @code
ORDER BY hc_ymd DESC LIMIT 1", New With {.gubun = gubun, .code = code})
    End Function

    Public Shared Function FindByYmd(ymd As String) As List(Of ExamHealthClaimModel)
        Return DatabaseModule.Query(Of ExamHealthClaimModel)($"SELECT * FROM {DatabaseModule.TABLE검진비용}
WHERE hc_ymd = @ymd ORDER BY hc_auto", New With {.ymd = ymd}).ToList()
    End Function

    Public Shared Function Exist(ymd As String) As Boolean
        Return DatabaseModule.QueryFirstOrDefault(Of Integer)($"SELECT COUNT(*) FROM {DatabaseModule.TABLE검진비용}
WHERE hc_ymd = @ymd", New With {.ymd = ymd}) > 0
    End Function

    ''' <summary>
    ''' Runs the fee rows file of ymd's year, Schema\healthclaim{yyyy}.sql beside the program. Its
    ''' INSERT IGNORE leaves rows already there as they are.
    ''' </summary>
    Public Shared Sub InsertQuery(ymd As String)
        DatabaseModule.Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema", $"healthclaim{Strings.Left(ymd, 4)}.sql")))
        LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE검진비용, "hc_ymd", ymd, MUsrR.ID)
    End Sub
End Class
