' A form uses this concrete browser wrapper. SetBrowser creates the docked control inside a
' parent, and Reload, Script and Wait then act on it; before that, Script returns Nothing.
Imports CefSharp

Public Class ChromeBrowserManager
    Inherits ChromeBrowserBase

    Public Sub New()
    End Sub

    ''' <summary>
    ''' High-DPI support is enabled before the browser is created.
    ''' </summary>
    Public Sub SetBrowser(url As String, parent As Control)
        Cef.EnableHighDPISupport()
        SetWebBrowser(url)
        parent.Controls.Add(CWeb)
    End Sub


    Public Sub Reload()
        CWeb.Load(CWeb.Address)
    End Sub

    Public Function Script(query As String) As Task(Of JavascriptResponse)
        Return Frame?.EvaluateScriptAsync(query)
    End Function

    Public Overrides Async Function Navigate_Download(ymd As String) As Task
        Await Task.Yield()
    End Function

    Public Overrides Async Function Navigate_Upload(excelFilePath As String) As Task(Of Boolean)
        Await Task.Yield()
        Return True
    End Function

    Public Async Function Wait() As Task
        Await IsLoadingEnded(100)
    End Function

End Class
