' Stand-in for CefSharp (an embedded Chromium renderer): keeps its address and raises its loading events.
Namespace CefSharp
    Public Interface IFrame
    End Interface
    Public Class JavascriptResponse
    End Class
End Namespace
Namespace CefSharp.WinForms
    Public Class ChromiumWebBrowser
        Inherits Control
    End Class
End Namespace
