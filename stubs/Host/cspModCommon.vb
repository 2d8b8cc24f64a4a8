' Stand-in for the maker's host library cspModCommon (common functions of the hospital program): the shared
' MySQL connection, messages, MariaDB AES encryption, host settings (baselist table), age/sex/format helpers.
' Settings (environment variables): TALLALIA_DB_HOST (127.0.0.1), TALLALIA_DB_PORT (3306), TALLALIA_DB_USER and
' TALLALIA_DB_PASSWORD (tallalia), TALLALIA_DB_NAME (hospital, = WSREC.DBDir), TALLALIA_AES_KEY, TALLALIA_MSG_ANSWER.
' AuthChk/authReadFromID stand in for the host's sign-in/permission service: a plain stand-in that allows everything unless
' TALLALIA_AUTH_DENY is set (any value) and denies it.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports cspVarSetup.clsVarSetup

Namespace cspModCommon
    Public Enum SaveLogKind
        신규
        수정
        삭제
        저장
        추가
        정보삭제
        Insert
        Update
        Delete
        Change
        INSERT_TYPE
        UPDATE_TYPE
        DELETE_TYPE
    End Enum

    Public Module modCommon
        Public myCon As MySqlConnection
        Public WSREC As New WsRec With {.DBDir = Setting("TALLALIA_DB_NAME", "hospital")}
        Public ProgName As String = "건강검진"
        ''' <summary>Texts answered through TALLALIA_MSG_ANSWER (no box shown).</summary>
        Public LastMessages As New List(Of String)

        Friend Function Setting(name As String, defaultValue As String) As String
            Dim v = Environment.GetEnvironmentVariable(name)
            Return If(String.IsNullOrEmpty(v), defaultValue, v)
        End Function

        Private ReadOnly Property AesKey As String
            Get
                Return MySqlHelper.EscapeString(Setting("TALLALIA_AES_KEY", "tallaLia-host-key"))
            End Get
        End Property

        ''' <summary>Opens the shared connection and creates the host database and its tables when missing.</summary>
        Public Sub DbConLoad(open As Boolean)
            If Not open Then
                myCon?.Close()
                Return
            End If
            If myCon Is Nothing Then
                Dim cs As New MySqlConnectionStringBuilder With {
                    .Server = Setting("TALLALIA_DB_HOST", "127.0.0.1"), .Port = CUInt(Setting("TALLALIA_DB_PORT", "3306")),
                    .UserID = Setting("TALLALIA_DB_USER", "tallalia"), .Password = Setting("TALLALIA_DB_PASSWORD", "tallalia"),
                    .CharacterSet = "utf8mb4", .AllowUserVariables = True, .SslMode = MySqlSslMode.Disabled}
                myCon = New MySqlConnection(cs.ConnectionString)
            End If
            If myCon.State = ConnectionState.Open Then Return
            myCon.Open()
            ExecuteSql(myCon, $"CREATE DATABASE IF NOT EXISTS `{WSREC.DBDir}` CHARACTER SET utf8mb4")
            myCon.ChangeDatabase(WSREC.DBDir)
            ' Monthly tables (ch/la + yyyyMM) are made for the current month.
            Dim ddl = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HostSchema.sql"))
            ExecuteSql(myCon, ddl.Replace("{yyyyMM}", Date.Today.ToString("yyyyMM")))
        End Sub

        Friend Sub ExecuteSql(con As MySqlConnection, sql As String, ParamArray args() As Object)
            Using cmd As New MySqlCommand(sql, con)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function Scalar(sql As String, ParamArray args() As Object) As Object
            Using cmd As New MySqlCommand(sql, myCon)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Reads the first row of a host query into a record whose field names are the columns without prefix.</summary>
        Friend Function ReadRecord(Of T As New)(sql As String, prefix As String, ParamArray args() As Object) As T
            Dim found As Boolean
            Return FindRecord(Of T)(found, sql, prefix, args)
        End Function

        Friend Function FindRecord(Of T As New)(ByRef found As Boolean, sql As String, prefix As String, ParamArray args() As Object) As T
            Dim rec As New T
            Using cmd As New MySqlCommand(sql, myCon)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                Using r = cmd.ExecuteReader()
                    found = r.Read()
                    If found Then FillRecord(rec, r, prefix)
                End Using
            End Using
            Return rec
        End Function

        Friend Sub FillRecord(rec As Object, r As IDataRecord, prefix As String)
            For i = 0 To r.FieldCount - 1
                Dim name = r.GetName(i)
                If name.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then name = name.Substring(prefix.Length)
                Dim f = rec.GetType().GetField(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                If f IsNot Nothing Then f.SetValue(rec, If(r.IsDBNull(i), "", r.GetValue(i).ToString()))
            Next
        End Sub

        Public Function Msg(text As String, Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional kind As Integer = 1, Optional caption As String = "") As DialogResult
            Dim answer = Environment.GetEnvironmentVariable("TALLALIA_MSG_ANSWER")
            If Not String.IsNullOrEmpty(answer) Then
                SyncLock LastMessages
                    LastMessages.Add(text)
                End SyncLock
                Return CType([Enum].Parse(GetType(DialogResult), answer, True), DialogResult)
            End If
            Dim icon = If(kind = 1, MessageBoxIcon.Information, If(kind = 2, MessageBoxIcon.Question,
                       If(kind = 3, MessageBoxIcon.Warning, If(kind = 4, MessageBoxIcon.Error, MessageBoxIcon.None))))
            ' Without a window manager nothing gives the keyboard back when the box closes: the control that had it takes it again.
            Dim had = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.ContainsFocus).Select(AddressOf FocusedIn).FirstOrDefault()
            Dim result = MessageBox.Show(text, caption, buttons, icon)
            had?.Focus()
            Return result
        End Function

        Private Function FocusedIn(c As Control) As Control
            If c.Focused Then Return c
            Return c.Controls.Cast(Of Control)().Where(Function(k) k.ContainsFocus).Select(AddressOf FocusedIn).FirstOrDefault()
        End Function

        ''' <summary>SQL value expression that stores value AES-encrypted (hex). The value is spliced as given.</summary>
        Public Function Encryptsql(value As String) As String
            Return $"HEX(AES_ENCRYPT('{value}', '{AesKey}'))"
        End Function

        ''' <summary>SQL select expression that decrypts column under alias.</summary>
        Public Function Decryptsql(column As String, [alias] As String) As String
            Return $"CAST(AES_DECRYPT(UNHEX({column}), '{AesKey}') AS CHAR) AS {[alias]}"
        End Function

        ''' <summary>Decrypts a stored (hex) value; a value that is not a ciphertext of the key comes back as it is.</summary>
        Public Function DecryptValue(value As String, key As String) As String
            If String.IsNullOrEmpty(value) OrElse value.Length Mod 32 <> 0 OrElse Not value.All(AddressOf Uri.IsHexDigit) Then Return value
            If String.IsNullOrEmpty(key) Then key = Setting("TALLALIA_AES_KEY", "tallaLia-host-key")
            ' MariaDB's AES_ENCRYPT: AES-128-ECB, PKCS7, the key folded into 16 bytes by XOR. Done here, not on
            ' myCon, because callers decrypt while a reader is still open on it.
            Dim k(15) As Byte
            Dim kb = Text.Encoding.UTF8.GetBytes(key)
            For i = 0 To kb.Length - 1
                k(i Mod 16) = k(i Mod 16) Xor kb(i)
            Next
            Dim data = Enumerable.Range(0, value.Length \ 2).Select(Function(i) Convert.ToByte(value.Substring(i * 2, 2), 16)).ToArray()
            Try
                Using aes = Security.Cryptography.Aes.Create()
                    aes.Mode = Security.Cryptography.CipherMode.ECB
                    aes.Padding = Security.Cryptography.PaddingMode.PKCS7
                    aes.Key = k
                    Using dec = aes.CreateDecryptor()
                        Return Text.Encoding.UTF8.GetString(dec.TransformFinalBlock(data, 0, data.Length))
                    End Using
                End Using
            Catch ex As Security.Cryptography.CryptographicException
                Return value
            End Try
        End Function

        Public Function My_SELECT(con As MySqlConnection, sql As String, db As String) As DataTable
            con.ChangeDatabase(db)
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(sql, con)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Public Function My_Reader(con As MySqlConnection, sql As String, db As String) As MySqlDataReader
            con.ChangeDatabase(db)
            Return New MySqlCommand(sql, con).ExecuteReader()
        End Function

        Public Function MyReader(con As MySqlConnection, sql As String, db As String) As MySqlDataReader
            Return My_Reader(con, sql, db)
        End Function

        ''' <summary>Host settings (baselist rows: bl_gubun = section, bl_code = key, bl_myung = value).</summary>
        Public ReadOnly Property BaseListR As New BaseListRec
        Public ReadOnly Property BaseListData As BaseListRec
            Get
                Return BaseListR
            End Get
        End Property

        ''' <summary>소속 records 1-3; Yoyangno from baselist section "소속", key = the number.</summary>
        Public ReadOnly Property WKSREC As KwaSuRec()
            Get
                Return Enumerable.Range(0, 4).Select(Function(i) New KwaSuRec With {.Saup = i,
                    .Yoyangno = LegacyFunctions.clsBaseList.Seeks("소속", CStr(i), "bl_myung")}).ToArray()
            End Get
        End Property

        Public Function [get](Of T)(items As IList(Of T), index As Integer) As T
            Return items(index)
        End Function

        Public Function AuthChk(user As userRecord, progName As String, mode As String, Optional showMsg As Boolean = True) As Boolean
            Dim ok = AuthService.Allowed(progName, mode)
            If Not ok AndAlso showMsg Then Msg($"{user.ID} 님은 [{progName}] 권한이 없습니다.", MessageBoxButtons.OK, 1, "")
            Return ok
        End Function

        ''' <summary>Age in full years at ymd (yyyyMMdd) from a resident number (century from its 7th digit).</summary>
        Public Function NaiGaesan(ymd As String, jumin As String) As String
            Dim digits = New String((If(jumin, "")).Where(AddressOf Char.IsDigit).ToArray())
            If digits.Length < 7 Then Return ""
            Dim century = Select_Century(digits(6))
            Return AgeCalculate(ymd, (century + CInt(digits.Substring(0, 2))).ToString() & digits.Substring(2, 4))
        End Function

        Private Function Select_Century(c As Char) As Integer
            Select Case c
                Case "1"c, "2"c, "5"c, "6"c : Return 1900
                Case "3"c, "4"c, "7"c, "8"c : Return 2000
                Case Else : Return 1800
            End Select
        End Function

        Public Function sexSeek(jumin As String) As String
            Dim digits = New String((If(jumin, "")).Where(AddressOf Char.IsDigit).ToArray())
            If digits.Length < 7 Then Return ""
            Return If(CInt(digits.Substring(6, 1)) Mod 2 = 1, "M", "F")
        End Function

        Public Function AgeCalculate(ymd As String, birthday As String) As String
            Return AgeCalculate2(ymd, birthday).ToString()
        End Function

        Public Function AgeCalculate2(ymd As String, birth As String) As Integer
            If Len(ymd) < 8 OrElse Len(birth) < 8 Then Return 0
            Dim age = CInt(Left(ymd, 4)) - CInt(Left(birth, 4))
            If Mid(ymd, 5, 4) < Mid(birth, 5, 4) Then age -= 1
            Return age
        End Function

        Public Function RoundD(value As Double, digits As Integer, flag As Boolean, fmt As String) As Double
            Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>Puts the characters of value into the '0' places of mask; other mask characters stay.</summary>
        Public Function sFormat(value As String, mask As String) As String
            If String.IsNullOrEmpty(value) Then Return ""
            Dim sb As New Text.StringBuilder, i = 0
            For Each m In mask
                If m = "0"c Then
                    If i >= value.Length Then Exit For
                    sb.Append(value(i)) : i += 1
                Else
                    sb.Append(m)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Escapes text for an SQL string literal.</summary>
        Public Function sqlStr(text As String, mode As Integer) As String
            Return MySqlHelper.EscapeString(If(text, ""))
        End Function

        Public Function myVal(text As String) As Double
            Return Val(If(text, "").Replace(",", ""))
        End Function

        Private _locked As Control
        ''' <summary>Freezes layout of the window (IntPtr.Zero releases it), WinForms' SuspendLayout in place of the Win32 call.</summary>
        Public Function LockWindowUpdate(hWnd As IntPtr) As Boolean
            If hWnd = IntPtr.Zero Then
                _locked?.ResumeLayout(True)
                _locked?.Invalidate(True)
                _locked = Nothing
            Else
                _locked = Control.FromHandle(hWnd)
                _locked?.SuspendLayout()
            End If
            Return True
        End Function

        Public Sub ErrLog2(message As String, flag As Boolean)
            WriteLog("ErrLog.txt", message)
            If flag Then Msg(message, MessageBoxButtons.OK, 4, "")
        End Sub

        Friend Sub WriteLog(fileName As String, text As String)
            Dim dir = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
            Directory.CreateDirectory(dir)
            SyncLock LastMessages
                File.AppendAllText(Path.Combine(dir, fileName), $"{Date.Now:yyyy-MM-dd HH:mm:ss} {text}{Environment.NewLine}")
            End SyncLock
        End Sub
    End Module

    ''' <summary>Host settings by department; each property reads its baselist row when asked.</summary>
    Public Class BaseListRec
        Public ReadOnly Property 검진실 As New 검진실Rec
        Public ReadOnly Property 접수실 As New 접수실Rec

        Friend Shared Function Flag(section As String, key As String) As Boolean
            Dim v = LegacyFunctions.clsBaseList.Seeks(section, key, "bl_myung").Trim()
            Return v = "1" OrElse v.Equals("Y", StringComparison.OrdinalIgnoreCase) OrElse v.Equals("True", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Class 검진실Rec
            Public ReadOnly Property 검진사용 As Boolean
                Get
                    Return Flag("검진실", "검진사용")
                End Get
            End Property
            Public ReadOnly Property 자격확인사용 As Boolean
                Get
                    Return Flag("검진실", "자격확인사용")
                End Get
            End Property
            Public ReadOnly Property 자격확인API인증키 As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("검진실", "자격확인API인증키", "bl_myung")
                End Get
            End Property
            Public ReadOnly Property 검진기관기호 As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("검진실", "검진기관기호", "bl_myung")
                End Get
            End Property
            Public ReadOnly Property 포털아이디 As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("검진실", "포털아이디", "bl_myung")
                End Get
            End Property
            Public ReadOnly Property 포털비밀번호 As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("검진실", "포털비밀번호", "bl_myung")
                End Get
            End Property
        End Class

        Public Class 접수실Rec
            Public ReadOnly Property 예약현황시간간격 As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("접수실", "예약현황시간간격", "bl_myung")
                End Get
            End Property
            Public ReadOnly Property certCode As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("접수실", "certCode", "bl_myung")
                End Get
            End Property
            Public ReadOnly Property certPwd As String
                Get
                    Return LegacyFunctions.clsBaseList.Seeks("접수실", "certPwd", "bl_myung")
                End Get
            End Property
        End Class
    End Class

    Public Module LegacyFunctions
        Public Class CreateTableRecord
            Public Property Database As String
            Public Property Table As String
            Public Property Comment As String
            Public Sub New(database As String, table As String, comment As String)
                Me.Database = database : Me.Table = table : Me.Comment = comment
            End Sub
        End Class

        ''' <summary>Creates each missing table from Schema/&lt;database&gt;/&lt;table&gt;.sql in the program's folder.</summary>
        Public Sub TableCreate(con As MySqlConnection, tables As List(Of CreateTableRecord))
            For Each t In tables
                Dim count As Object
                Using cmd As New MySqlCommand("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = @db AND TABLE_NAME = @t", con)
                    cmd.Parameters.AddWithValue("@db", t.Database)
                    cmd.Parameters.AddWithValue("@t", t.Table)
                    count = cmd.ExecuteScalar()
                End Using
                If CInt(count) > 0 Then Continue For
                ExecuteSql(con, $"CREATE DATABASE IF NOT EXISTS `{t.Database}` CHARACTER SET utf8mb4")
                con.ChangeDatabase(t.Database)
                ExecuteSql(con, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema", t.Database, t.Table & ".sql")))
            Next
        End Sub

        Public Function authReadFromID(user As userRecord, progTitle As String, showMsg As Boolean) As Boolean
            Dim ok = AuthService.Allowed(progTitle, "R")
            If Not ok AndAlso showMsg Then Msg($"{user.ID} 님은 [{progTitle}] 사용 권한이 없습니다.", MessageBoxButtons.OK, 1, "")
            Return ok
        End Function

        Public Class clsBaseList
            ''' <summary>One column of the baselist row (section, key) in the host database; "" when there is none.</summary>
            Public Shared Function Seeks(section As String, key As String, column As String) As String
                Dim v = Scalar($"SELECT `{column}` FROM `{WSREC.DBDir}`.baselist WHERE bl_gubun = @p0 AND bl_code = @p1 LIMIT 1", section, key)
                Return If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            End Function
        End Class
    End Module

    Public Class CsLog
        ''' <summary>Copies the rows of db.table selected by filter ("AND ...") into examlog.&lt;table&gt;log with kind, user and time.</summary>
        Public Shared Sub Save(db As String, table As String, kind As SaveLogKind, userId As String, filter As String)
            Dim cols As New List(Of String)
            Using cmd As New MySqlCommand("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = @db AND TABLE_NAME = @t ORDER BY ORDINAL_POSITION", myCon)
                cmd.Parameters.AddWithValue("@db", db)
                cmd.Parameters.AddWithValue("@t", table)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        cols.Add($"`{r.GetString(0)}`")
                    End While
                End Using
            End Using
            Dim list = String.Join(", ", cols)
            ExecuteSql(myCon, $"INSERT INTO examlog.`{table}log` ({list}, log_kind, log_user, log_time) SELECT {list}, @p0, @p1, NOW() FROM `{db}`.`{table}` WHERE 1=1 {filter}",
                       kind.ToString(), If(userId, ""))
        End Sub
    End Class

    ''' <summary>Patient master record (host table wj); fields are the wj_ columns without prefix.</summary>
    Public Class WjModel
        Public chart As String = "", csuname As String = "", birthday As String = "", jumin As String = "", sex As String = ""
        Public tel As String = "", hptel As String = "", post As String = "", juso As String = "", bunji As String = ""
        Public jinchal As String = "", etc1 As String = ""
    End Class

    Public Class WjData
        ''' <summary>The patient's row with the given select list (wj_ columns or aliases); an empty record when there is none.</summary>
        Public Shared Function GetModel(chart As String, columns As String, Optional con As MySqlConnection = Nothing, Optional showMsg As Boolean = True) As WjModel
            Dim found As Boolean
            Dim rec = FindRecord(Of WjModel)(found, $"SELECT {columns} FROM `{WSREC.DBDir}`.wj WHERE wj_chart = @p0", "wj_", If(chart, ""))
            If Not found AndAlso showMsg Then
                Msg($"[{chart}] 환자 정보가 없습니다.", MessageBoxButtons.OK, 1, "")
            End If
            Return rec
        End Function
    End Class

    ''' <summary>Insurance record (host table bh).</summary>
    Public Class BhModel
        Public chart As String = "", ymd As String = "", yuhyung As String = ""
    End Class

    Public Class BhData
        ''' <summary>The patient's newest bh row on or before ymd; an empty record when there is none.</summary>
        Public Shared Function GetModel_LastYmd(chart As String, ymd As String, columns As String) As BhModel
            Return ReadRecord(Of BhModel)($"SELECT {columns} FROM `{WSREC.DBDir}`.bh WHERE bh_chart = @p0 AND bh_ymd <= @p1 ORDER BY bh_ymd DESC LIMIT 1", "bh_", chart, ymd)
        End Function
    End Class

    ''' <summary>Stands in for the signature pad: there is no pad, so the buffer is a blank (white) image, or
    ''' Nothing (nothing signed) when TALLALIA_SIGNPAD is "none".</summary>
    Public Class clsSign
        Public Shared Sub SetupSignpad()
        End Sub

        Public Shared Function GetSignBuffer() As Byte()
            If Setting("TALLALIA_SIGNPAD", "") = "none" Then Return Nothing
            Using bmp As New Bitmap(300, 100), g = Graphics.FromImage(bmp), ms As New MemoryStream
                g.Clear(Color.White)
                bmp.Save(ms, Imaging.ImageFormat.Png)
                Return ms.ToArray()
            End Using
        End Function
    End Class

    ''' <summary>Stand-in for the host's sign-in/permission service: allows everything unless TALLALIA_AUTH_DENY is set
    ''' (any value), as the README says.</summary>
    Friend Module AuthService
        Function Allowed(prog As String, mode As String) As Boolean
            Return Setting("TALLALIA_AUTH_DENY", "") = ""
        End Function
    End Module
End Namespace
