' Hosts one CefSharp browser control for subclasses and tracks its loading state. SetWebBrowser
' must run first: it creates the control, and its LoadingStateChanged handler keeps _isLoading
' current for IsLoadingEnded to poll.
Imports CefSharp
Imports CefSharp.WinForms

Public MustInherit Class ChromeBrowserBase

    Private _isLoading As Boolean
    Private _cWeb As ChromiumWebBrowser

    Public MustOverride Function Navigate_Download(ymd As String) As Task
    Public MustOverride Function Navigate_Upload(excelFilePath As String) As Task(Of Boolean)

    Protected Sub New()
    End Sub

    Protected ReadOnly Property CWeb As ChromiumWebBrowser
        Get
            Return _cWeb
        End Get
    End Property

    Protected Sub SetWebBrowser(url As String)
        _cWeb = New ChromiumWebBrowser(url) With {
            .Dock = DockStyle.Fill
        }

        AddHandler CWeb.LoadingStateChanged,
            Sub(s, e)
                _isLoading = e.IsLoading
            End Sub
    End Sub

    Protected ReadOnly Property Frame As IFrame
        Get
            If CWeb Is Nothing Then Return Nothing
            Return CWeb.GetMainFrame()
        End Get
    End Property

    Protected Async Function IsLoadingEnded() As Task(Of Boolean)
        Return Await IsLoadingEnded(0)
    End Function
    ''' <summary>
    ''' Polls every 100 ms until loading stops, then adds the extra delay and always returns True;
    ''' with loading that ends at 250 ms and a 100 ms delay, it returns after about 400 ms.
    ''' </summary>
    Protected Async Function IsLoadingEnded(millisecondsDelay As Integer) As Task(Of Boolean)
        Do
            Await Task.Delay(100)
        Loop While _isLoading
        If 0 < millisecondsDelay Then
            Await Task.Delay(millisecondsDelay)
        End If
        Return True
    End Function
End Class
