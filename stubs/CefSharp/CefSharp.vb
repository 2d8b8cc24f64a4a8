' Stand-in for CefSharp (an embedded Chromium renderer): keeps its address and raises its loading events.
Namespace CefSharp
    Public NotInheritable Class Cef
        Public Shared Sub EnableHighDPISupport()
            ' WinForms under this stand-in draws at the system's scale; nothing to switch on.
        End Sub
    End Class

    Public Interface IFrame
        Function EvaluateScriptAsync(script As String) As Task(Of JavascriptResponse)
    End Interface

    ''' <summary>Result of a script run; the stand-in renders no page and runs no script.</summary>
    Public Class JavascriptResponse
    End Class

    Public Class LoadingStateChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property IsLoading As Boolean
        Public Sub New(isLoading As Boolean)
            Me.IsLoading = isLoading
        End Sub
    End Class
End Namespace
Namespace CefSharp.WinForms
    ''' <summary>A plain control that keeps its address, shows it, and raises loading events on Load.</summary>
    Public Class ChromiumWebBrowser
        Inherits Control
        Public Event LoadingStateChanged As EventHandler(Of LoadingStateChangedEventArgs)
        Public ReadOnly Property Address As String
        Private ReadOnly _frame As New MainFrame

        Public Sub New(address As String)
            Me.Address = address
        End Sub

        Public Sub Load(url As String)
            _Address = url
            Text = url
            RaiseEvent LoadingStateChanged(Me, New LoadingStateChangedEventArgs(True))
            RaiseEvent LoadingStateChanged(Me, New LoadingStateChangedEventArgs(False))
        End Sub

        Public Function GetMainFrame() As IFrame
            Return _frame
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Load(Address)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Address, Font, ClientRectangle, ForeColor, TextFormatFlags.Left)
        End Sub

        Private Class MainFrame
            Implements IFrame
            Public Function EvaluateScriptAsync(script As String) As Task(Of JavascriptResponse) Implements IFrame.EvaluateScriptAsync
                Return Task.FromResult(New JavascriptResponse())
            End Function
        End Class
    End Class
End Namespace
