' Stand-in for the insurer's open API (/openapi/hpte100/*.do): form fields in, XML
' DATALIST/ROWDATA/ROW out, errors as ERROR_CODE/ERROR_MSG under ROWDATA. Answers come from the data folder.
Module OpenApi
    Sub Answer(ctx As HttpListenerContext, name As String, form As Dictionary(Of String, String))
        Dim f = Function(key As String) If(form.ContainsKey(key), form(key), "")
        If f("SVC_TKN_KEY") <> Setting("SVC_KEY") Then
            [Error](ctx, "nhisapi.e.0001", "인증키가 올바르지 않습니다.")
        ElseIf f("HCC_NO") <> Setting("HCC_NO") Then
            [Error](ctx, "nhisapi.e.0002", "요양기관기호가 인증키와 맞지 않습니다.")
        ElseIf Not SessionOpen() Then
            [Error](ctx, "api.t.e.0015", "세션이 만료되었습니다. 포털에 다시 로그인하십시오.")
        Else
            Dim rrno = f("RRNO").Replace("-", "")
            Dim year = f("BZ_YYYY")
            If rrno = "" OrElse Not rrno.All(AddressOf Char.IsDigit) OrElse year = "" Then
                [Error](ctx, "nhisapi.e.0003", "주민등록번호 또는 사업연도가 없습니다.")
                Return
            End If
            Dim folder = Path.Combine(DataFolder(), rrno)
            Select Case name
                Case "provideHccInfo.do"
                    Rows(ctx, ReadTsv(Path.Combine(folder, "targets.tsv"), year))
                Case "selectWebMunjinList.do"
                    Dim pwFile = Path.Combine(folder, "password.txt")
                    If Not File.Exists(pwFile) Then
                        [Error](ctx, "nhisapi.e.0005", "작성된 웹문진이 없습니다.")
                    ElseIf File.ReadAllText(pwFile).Trim() <> f("PASSWORD") Then
                        [Error](ctx, "nhisapi.e.0004", "문진 비밀번호가 일치하지 않습니다.")
                    Else
                        Rows(ctx, ReadTsv(Path.Combine(folder, "munjin.tsv"), year))
                    End If
                Case "insertDoneHccInfo.do"
                    ' The registration is kept: every posted field but the key, one line per call.
                    Directory.CreateDirectory(folder)
                    Dim fields = form.Where(Function(kv) kv.Key <> "SVC_TKN_KEY").Select(Function(kv) kv.Key & "=" & kv.Value)
                    File.AppendAllText(Path.Combine(folder, "done.txt"), DateTime.Now.ToString("s") & vbTab & String.Join(vbTab, fields) & vbLf)
                    Rows(ctx, New List(Of Dictionary(Of String, String)))
                Case Else
                    Reply(ctx, 404, "text/plain", "not found")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads a tab-separated file: first line the ROW element names, then one line per ROW. Empty
    ''' lines and lines starting with # are skipped. Where a BZ_YYYY column exists, only rows of the
    ''' requested year are kept. A missing file gives no rows.
    ''' </summary>
    Function ReadTsv(file As String, year As String) As List(Of Dictionary(Of String, String))
        Dim rows As New List(Of Dictionary(Of String, String))
        If Not IO.File.Exists(file) Then Return rows
        Dim lines = IO.File.ReadAllLines(file, Encoding.UTF8).Where(Function(l) l.Trim() <> "" AndAlso Not l.StartsWith("#")).ToList()
        If lines.Count = 0 Then Return rows
        Dim head = lines(0).Split(ChrW(9)).Select(Function(h) h.Trim()).ToArray()
        For Each line In lines.Skip(1)
            Dim cells = line.Split(ChrW(9))
            Dim row As New Dictionary(Of String, String)
            For i = 0 To head.Length - 1
                row(head(i)) = If(i < cells.Length, cells(i).Trim(), "")
            Next
            If row.ContainsKey("BZ_YYYY") AndAlso row("BZ_YYYY") <> "" AndAlso row("BZ_YYYY") <> year Then Continue For
            rows.Add(row)
        Next
        Return rows
    End Function

    Private Sub Rows(ctx As HttpListenerContext, list As List(Of Dictionary(Of String, String)))
        Dim rowData = New XElement("ROWDATA", list.Select(Function(r) New XElement("ROW", r.Select(Function(kv) New XElement(kv.Key, kv.Value)))))
        Send(ctx, rowData)
    End Sub

    Private Sub [Error](ctx As HttpListenerContext, code As String, message As String)
        Console.WriteLine($"  -> {code} {message}")
        Send(ctx, New XElement("ROWDATA", New XElement("ERROR_CODE", code), New XElement("ERROR_MSG", message)))
    End Sub

    Private Sub Send(ctx As HttpListenerContext, rowData As XElement)
        Dim doc As New XDocument(New XDeclaration("1.0", "UTF-8", Nothing), New XElement("DATALIST", rowData))
        Reply(ctx, 200, "text/xml; charset=UTF-8", doc.Declaration.ToString() & vbLf & doc.Root.ToString())
    End Sub
End Module
