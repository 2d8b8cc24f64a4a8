''' <summary>
''' Extends ComboItem so each entry also carries a name and an integer score.
''' </summary>
Public Class ItemsCollection
    Inherits DevExpressLib.ComboBoxEditL.ComboItem
    Public Property ItemName As String
    Public Property Score As Integer
End Class
