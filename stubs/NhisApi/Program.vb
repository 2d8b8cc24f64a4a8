' Stand-in for the national health insurance service's server (sis.nhis.or.kr): runs the open-API
' stand-in (OpenApi.vb) and the portal sign-in stand-in (Portal.vb) on one HttpListener on 127.0.0.1.
Module Program
    Public Setting As New Dictionary(Of String, String)
    ''' <summary>When the portal session was opened; Nothing while no session is open.</summary>
    Public SessionOpenedAt As DateTime?

    Private ReadOnly Required As String() = {"SVC_KEY", "HCC_NO", "PORTAL_ID", "PORTAL_PW", "CERT_SUBJECT", "CERT_PW"}

    Function Main() As Integer
        For Each name In Required.Concat({"PORT", "DATA", "SESSION_SECONDS"})
            Dim v = Environment.GetEnvironmentVariable("NHISAPI_" & name)
            If Not String.IsNullOrEmpty(v) Then Setting(name) = v
        Next
        Dim missing = Required.Where(Function(n) Not Setting.ContainsKey(n)).ToList()
        If missing.Count > 0 Then
            Console.Error.WriteLine("NhisApi: set " & String.Join(", ", missing.Select(Function(n) "NHISAPI_" & n)))
            Return 2
        End If
        Dim port = If(Setting.ContainsKey("PORT"), Setting("PORT"), "8089")
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        Console.WriteLine($"NhisApi listening on http://127.0.0.1:{port}/ data={DataFolder()}")
        Do
            Dim ctx = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                Try
                    Reply(ctx, 500, "text/plain", ex.Message)
                Catch
                End Try
            End Try
        Loop
    End Function

    Function DataFolder() As String
        Return Path.GetFullPath(If(Setting.ContainsKey("DATA"), Setting("DATA"), "data"))
    End Function

    ''' <summary>True while a portal sign-in is open and not older than NHISAPI_SESSION_SECONDS (0 or unset: no expiry).</summary>
    Function SessionOpen() As Boolean
        If SessionOpenedAt Is Nothing Then Return False
        Dim secs = If(Setting.ContainsKey("SESSION_SECONDS"), CInt(Setting("SESSION_SECONDS")), 0)
        If secs > 0 AndAlso (DateTime.Now - SessionOpenedAt.Value).TotalSeconds > secs Then SessionOpenedAt = Nothing
        Return SessionOpenedAt IsNot Nothing
    End Function

    Private Sub Handle(ctx As HttpListenerContext)
        Dim req = ctx.Request
        Dim p = req.Url.AbsolutePath
        Console.WriteLine($"{DateTime.Now:HH:mm:ss} {req.HttpMethod} {p}")
        If req.HttpMethod = "GET" AndAlso p = "/nxui/index.do" Then
            Reply(ctx, 200, "text/html; charset=UTF-8", Portal.Page())
        ElseIf req.HttpMethod = "POST" AndAlso p = "/nxui/login.do" Then
            Portal.Login(ctx, ReadForm(req))
        ElseIf req.HttpMethod = "POST" AndAlso p = "/nxui/cert.do" Then
            Portal.Cert(ctx, ReadForm(req))
        ElseIf req.HttpMethod = "POST" AndAlso p = "/nhisapi/expire" Then
            SessionOpenedAt = Nothing
            Reply(ctx, 200, "text/plain", "session closed")
        ElseIf req.HttpMethod = "POST" AndAlso p.StartsWith("/openapi/hpte100/") Then
            OpenApi.Answer(ctx, p.Substring("/openapi/hpte100/".Length), ReadForm(req))
        Else
            Reply(ctx, 404, "text/plain", "not found")
        End If
    End Sub

    ''' <summary>Fields of a form-encoded body, or of a flat JSON object body.</summary>
    Function ReadForm(req As HttpListenerRequest) As Dictionary(Of String, String)
        Dim body As String
        Using r As New StreamReader(req.InputStream, Encoding.UTF8)
            body = r.ReadToEnd()
        End Using
        Dim form As New Dictionary(Of String, String)
        If If(req.ContentType, "").StartsWith("application/json") Then
            Dim obj = New System.Web.Script.Serialization.JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(body)
            For Each kv In obj
                form(kv.Key) = If(kv.Value Is Nothing, "", kv.Value.ToString())
            Next
            Return form
        End If
        For Each pair In body.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim kv = pair.Split({"="c}, 2)
            form(Unescape(kv(0))) = If(kv.Length > 1, Unescape(kv(1)), "")
        Next
        Return form
    End Function

    Private Function Unescape(s As String) As String
        Return Uri.UnescapeDataString(s.Replace("+", " "))
    End Function

    Sub Reply(ctx As HttpListenerContext, status As Integer, contentType As String, text As String)
        Dim bytes = Encoding.UTF8.GetBytes(text)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = contentType
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub
End Module
