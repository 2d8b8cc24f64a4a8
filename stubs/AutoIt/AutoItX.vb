' Stand-in for AutoIt's AutoItX (key sending), done with WinForms SendKeys.
Namespace AutoIt
    Public NotInheritable Class AutoItX
        ''' <summary>
        ''' Sends keys to the focused window. mode 0: AutoIt key syntax ({tab}, ! alt, + shift, ^ ctrl);
        ''' mode 1: the text is typed as it is.
        ''' </summary>
        Public Shared Function Send(sendText As String, Optional mode As Integer = 0) As Integer
            Dim sb As New System.Text.StringBuilder
            Dim inBrace = False
            For Each c In sendText
                If mode = 1 Then
                    If "+^%~(){}[]".IndexOf(c) >= 0 Then sb.Append("{"c).Append(c).Append("}"c) Else sb.Append(c)
                    Continue For
                End If
                If c = "{"c Then inBrace = True
                If c = "}"c Then inBrace = False
                sb.Append(If(inBrace, Char.ToUpperInvariant(c), If(c = "!"c, "%"c, c)))
            Next
            SendKeys.Send(sb.ToString())
            Return 1
        End Function
    End Class
End Namespace
