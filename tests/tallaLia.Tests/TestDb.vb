Imports MySql.Data.MySqlClient
Imports cspModCommon

''' <summary>
''' Brings the program's database path up once for all tests, on fresh databases: the host's
''' DbConLoad, then clsStartMain.InitializeMain as Sub Main runs it.
''' </summary>
Public Module TestDb
    Private _started As Boolean

    Public Sub Start()
        If _started Then Return
        Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "Yes")
        ' The program reads the insurer's address once (ApiPaths): the tests' stand-in listens there, on a free port.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Environment.SetEnvironmentVariable("NHISAPI_PORT", CStr(port))
        Environment.SetEnvironmentVariable("TALLALIA_NHIS_URL", "http://127.0.0.1:" & port)
        Using con As New MySqlConnection(ConnectionString())
            con.Open()
            For Each schema As String In {"exam", "examlog", WSREC.DBDir}
                Using cmd As New MySqlCommand($"DROP DATABASE IF EXISTS `{schema}`", con)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        DbConLoad(True)
        Call New tallaLia.clsStartMain().InitializeMain()
        _started = True
    End Sub

    Private Function ConnectionString() As String
        Dim env = Function(n As String, d As String) If(Environment.GetEnvironmentVariable(n), d)
        Return $"Server={env("TALLALIA_DB_HOST", "127.0.0.1")};Port={env("TALLALIA_DB_PORT", "3306")};User ID={env("TALLALIA_DB_USER", "tallalia")};Password={env("TALLALIA_DB_PASSWORD", "tallalia")};CharSet=utf8mb4;SslMode=None"
    End Function

    ''' <summary>Runs SQL on the program's shared connection, in the given database.</summary>
    Public Function Exec(db As String, sql As String, Optional param As Object = Nothing) As Integer
        Start()
        Return tallaLia.DatabaseModule.Execute(db, sql, param)
    End Function

    Public Function Scalar(Of T)(db As String, sql As String, Optional param As Object = Nothing) As T
        Start()
        Return tallaLia.DatabaseModule.QueryFirstOrDefault(Of T)(db, sql, param)
    End Function

    ''' <summary>Messages the host's Msg answered since the last call.</summary>
    Public Function TakeMessages() As List(Of String)
        SyncLock LastMessages
            Dim list = LastMessages.ToList()
            LastMessages.Clear()
            Return list
        End SyncLock
    End Function

    ''' <summary>The text (pdftotext) of a page the PDF printer (~/PDF) wrote since the given time that holds the given
    ''' text, waiting up to 30 s for it; "" if none came.</summary>
    Public Function PrintedText(since As Date, holds As String) As String
        Dim text = ""
        Dim sw = Stopwatch.StartNew()
        Do Until text.Contains(holds) OrElse sw.ElapsedMilliseconds > 30000
            Threading.Thread.Sleep(500)
            Dim dir = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
            For Each pdf In If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir, "*.pdf"), New String() {}).Where(Function(f) IO.File.GetLastWriteTime(f) >= since)
                Using p = Process.Start(New ProcessStartInfo("pdftotext", $"""{pdf}"" -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Dim t = p.StandardOutput.ReadToEnd()
                    If t.Contains(holds) Then text = t
                End Using
            Next
        Loop
        Return text
    End Function
End Module
