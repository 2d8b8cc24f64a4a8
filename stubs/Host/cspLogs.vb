' Stand-in for the maker's host library cspLogs (exception logging): appends the exception to Log/Exception.txt.
Namespace cspLogs.Exceptions
    Public Class ExceptionLogService
        Public Function LoggingErrorAsync(ex As Exception) As Task
            Return Task.Run(Sub() cspModCommon.modCommon.WriteLog("Exception.txt", ex.ToString()))
        End Function
    End Class
End Namespace
