' An Exception carrying an optional Control, set by the two-argument constructor and otherwise
' left Nothing.
Namespace Models
Public Class ReturnCtrlException
    Inherits Exception

    Public Property Control As Control

    Public Sub New(message As String, control As Control)
        MyBase.New(message)
        Me.Control = control
    End Sub
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
End Namespace
