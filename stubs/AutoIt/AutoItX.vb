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
            Dim keys = sb.ToString()
            ' Without a window manager (e.g. plain Xvfb) no window is active and SendKeys reaches
            ' nothing; a Tab is then carried out on the focused form the way WinForms handles Tab.
            If Form.ActiveForm Is Nothing AndAlso (keys = "{TAB}" OrElse keys = "+{TAB}") Then
                Dim owner = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.ContainsFocus)
                If owner IsNot Nothing Then
                    ' Queued like a real keystroke; the focused control is looked up when it is handled.
                    owner.BeginInvoke(New Action(Sub() TabFrom(owner, keys = "{TAB}")))
                    Return 1
                End If
            End If
            SendKeys.Send(keys)
            Return 1
        End Function

        Private Shared Sub TabFrom(f As Form, forward As Boolean)
            Dim leaf As Control = f
            While TypeOf leaf Is ContainerControl AndAlso DirectCast(leaf, ContainerControl).ActiveControl IsNot Nothing
                leaf = DirectCast(leaf, ContainerControl).ActiveControl
            End While
            f.SelectNextControl(leaf, forward, True, True, True)
        End Sub
    End Class
End Namespace
