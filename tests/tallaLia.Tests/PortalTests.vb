Imports System.IO
Imports System.Net.Http
Imports cspModCommon

''' <summary>
''' The insurer's stand-in (stubs/NhisApi) run for the tests on 127.0.0.1 (NHISAPI_PORT, a free port TestDb picks), with a temp
''' data folder the tests fill, and the program's settings (baselist) that match it.
''' </summary>
Public Module NhisStandIn
    Public Const SvcKey As String = "svc-key-t", HccNo As String = "11100011", PortalId As String = "portal-t", PortalPw As String = "pw-t"
    Public Const CertSubject As String = "cn=tester,ou=hospital", CertPw As String = "cert-t"
    Public Url As String
    Public Data As String
    Private _proc As Process

    Public Sub Start()
        TestDb.Start()
        Setting("검진실", "검진API인증키1", SvcKey)
        Setting("소속", "1", HccNo)
        Setting("검진실", "포털아이디", PortalId)
        Setting("검진실", "포털비밀번호", PortalPw)
        Setting("접수실", "certCode", CertSubject)
        Setting("접수실", "certPwd", CertPw)
        If _proc IsNot Nothing Then Return
        Data = Path.Combine(Path.GetTempPath(), "nhisapi-test-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Data)
        ' The port of a run just ended may still be held: tried again for a while (TestDb set the program's address to it).
        Dim port = CInt(If(Environment.GetEnvironmentVariable("NHISAPI_PORT"), "8096"))
        For attempt = 0 To 9
            Url = $"http://127.0.0.1:{port}"
            Dim exe = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/NhisApi/bin/Debug/net48/NhisApi.exe"))
            Dim psi As New ProcessStartInfo("mono", $"""{exe}""") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
            For Each kv In {("PORT", CStr(port)), ("DATA", Data), ("SVC_KEY", SvcKey), ("HCC_NO", HccNo), ("PORTAL_ID", PortalId),
                            ("PORTAL_PW", PortalPw), ("CERT_SUBJECT", CertSubject), ("CERT_PW", CertPw)}
                psi.EnvironmentVariables("NHISAPI_" & kv.Item1) = kv.Item2
            Next
            _proc = Process.Start(psi)
            _proc.BeginOutputReadLine()
            _proc.BeginErrorReadLine()
            While Not _proc.HasExited
                Try
                    Post("/nhisapi/expire", "x=1")
                    Dim p = _proc
                    AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not p.HasExited Then p.Kill()
                    AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not p.HasExited Then p.Kill()
                    Return
                Catch ex As Exception
                    Threading.Thread.Sleep(100)
                End Try
            End While
            Threading.Thread.Sleep(1000)
        Next
    End Sub

    Public Sub Setting(section As String, key As String, value As String)
        Exec(WSREC.DBDir, "REPLACE INTO baselist (bl_gubun, bl_code, bl_myung) VALUES (@section, @code, @value)", New With {section, .code = key, value})
    End Sub

    ''' <summary>The screening targets the insurer holds for the examinee this year (HC_TGT_PTTN_NM).</summary>
    Public Sub Targets(jumin As String, ParamArray names As String())
        Dim folder = Path.Combine(Data, jumin)
        Directory.CreateDirectory(folder)
        File.WriteAllLines(Path.Combine(folder, "targets.tsv"),
                           {"BZ_YYYY" & vbTab & "HC_TGT_PTTN_NM"}.Concat(names.Select(Function(n) Date.Today.Year & vbTab & n)))
    End Sub

    Public Function Post(pathAndQuery As String, body As String) As String
        Using c As New HttpClient
            Dim r = c.PostAsync(Url & pathAndQuery, New StringContent(body, Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result
            Return r.Content.ReadAsStringAsync().Result
        End Using
    End Function

    ''' <summary>Opens the portal session as the sign-in page's two steps do.</summary>
    Public Sub SignIn()
        Dim token = Post("/nxui/login.do", $"id={PortalId}&password={PortalPw}")
        Post("/nxui/cert.do", $"token={token}&subject={Uri.EscapeDataString(CertSubject)}&password={CertPw}")
    End Sub
End Module

''' <summary>The insurer's stand-in: portal sign-in, and re-login on an expired session.</summary>
<Collection("db")>
Public Class PortalTests
    Public Sub New()
        NhisStandIn.Start()
    End Sub

    ' The requests run off the test thread, as the program's own awaits do, so no continuation waits for
    ' a window that nothing pumps.
    Private Shared Function Fetch(jumin As String) As tallaLia.GumjinDataList
        Return Task.Run(Function() New tallaLia.Api().FetchGumjinAPI(Patient(jumin), "2", "1")).Result
    End Function

    Private Shared Function Patient(jumin As String) As WjModel
        Return New WjModel With {.jumin = jumin, .csuname = "이자격"}
    End Function

    <Fact>
    Public Sub EligibilityRequestAnswersTheTargetsOfTheDataFolder()
        NhisStandIn.SignIn()
        NhisStandIn.Targets("7707071234567", "일반", "위암")
        Dim result = Fetch("7707071234567")
        Assert.Equal({"일반", "위암"}, result.RowData.Rows.Select(Function(r) r.YuhyungMyung).ToArray())
        Assert.Empty(Fetch("7707072234567").RowData.Rows)
    End Sub

    <Fact>
    Public Sub WrongServiceKeyGetsTheErrorEnvelope()
        NhisStandIn.SignIn()
        NhisStandIn.Setting("검진실", "검진API인증키1", "wrong")
        TakeMessages()
        Try
            Dim ex = Assert.Throws(Of tallaLia.Models.MyException)(
                Sub() Task.Run(Function() tallaLia.ApiBase.PostAsync(Of Object, tallaLia.GumjinDataList)(tallaLia.ApiPaths.GUMJIN_URL, New tallaLia.GumjinApiDto(Patient("7707071234567"), "2", "1").ToDict())).GetAwaiter().GetResult())
            Assert.Equal("nhisapi.e.0001", ex.ErrorResponse.ErrorCode)
            ' The program's request shows the insurer's message and gives no data.
            Assert.Null(Fetch("7707071234567"))
            Assert.Contains("인증키가 올바르지 않습니다.", TakeMessages())
        Finally
            NhisStandIn.Start()
        End Try
    End Sub

    <Fact>
    Public Sub PortalLoginSignsInAndRefusesWrongOrMissingSettings()
        NhisStandIn.Post("/nhisapi/expire", "x=1")
        TakeMessages()
        Assert.True(New tallaLia.SeleniumManager().Start(True))
        ' The session is open: the request is answered without a new sign-in.
        Dim data = New tallaLia.GumjinApiDto(Patient("7707071234567"), "2", "1").ToDict()
        Assert.NotNull(Task.Run(Function() tallaLia.ApiBase.PostAsync(Of Object, tallaLia.GumjinDataList)(tallaLia.ApiPaths.GUMJIN_URL, data)).Result)

        NhisStandIn.Setting("검진실", "포털비밀번호", "wrong")
        Assert.False(New tallaLia.SeleniumManager().Start(True))
        Assert.Contains(TakeMessages(), Function(m) m.Contains("로그인이 실패"))
        NhisStandIn.Setting("접수실", "certCode", "")
        Assert.False(New tallaLia.SeleniumManager().Start(True))
        Assert.Equal({"공인인증서가 등록되지 않았습니다."}, TakeMessages())
        NhisStandIn.Start()
    End Sub

    <Fact>
    Public Sub ExpiredSessionSignsInAgainAndAnswers()
        NhisStandIn.Targets("6606061234567", "대장암")
        NhisStandIn.Post("/nhisapi/expire", "x=1")
        Dim result = Fetch("6606061234567")
        Assert.Equal("대장암", result.RowData.Rows.Single().YuhyungMyung)

        ' The repeated request is read as the first one is: a mistyped web-questionnaire password shows the insurer's message.
        IO.File.WriteAllText(Path.Combine(NhisStandIn.Data, "6606061234567", "password.txt"), "4321")
        NhisStandIn.Post("/nhisapi/expire", "x=1")
        TakeMessages()
        Dim injuk As New tallaLia.Models.ExamInjukModel With {.Jumin = "6606061234567", .Yyyy = CStr(Date.Today.Year)}
        Assert.Null(Task.Run(Function() New tallaLia.Api().FetchMunjinAPI(injuk, "0000")).Result)
        Assert.Equal({"문진 비밀번호가 일치하지 않습니다."}, TakeMessages())
    End Sub
End Class
