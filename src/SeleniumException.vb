''' <summary>
''' Failure of a portal (Selenium) step; ErrorType names the setting or step that failed.
''' </summary>
Public Class SeleniumException : Inherits Exception
    Public Property ErrorType As SeleniumType

    Public Sub New(message As String, type As SeleniumType)
        MyBase.New(message)
        ErrorType = type
    End Sub
End Class
