Imports tallaLia.Models

''' <summary>
''' Validation failure raised while checking a lifestyle record or prescription; ErrorType names
''' the failing field.
''' </summary>
Public Class RxLifestyleException : Inherits Exception
    Public Property ErrorType As EErrorType

    Public Sub New(message As String, errType As EErrorType)
        MyBase.New(message)
        ErrorType = errType
    End Sub
End Class
