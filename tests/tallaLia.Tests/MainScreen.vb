Imports System.Reflection
Imports cspModCommon
Imports cspModComSpread.modComSpread

''' <summary>frmMain as the program builds it, and the ways the tests reach into it.</summary>
Public Module MainScreen
    ''' <summary>The reservation page on the main screen needs its time rows ('U') in the host's labbase, as an operator enters them.</summary>
    Public Sub Prepare()
        TestDb.Start()
        Exec(WSREC.DBDir, "INSERT IGNORE INTO labbase (lb_index, lb_code, lb_subcode, lb_myung) VALUES ('U', '01', '0900', '검진실'), ('U', '01', '1800', '검진실')")
    End Sub

    Public Function Open() As tallaLia.frmMain
        Prepare()
        Dim main = New tallaLia.clsStartMain().InitializeMainForm(Nothing)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public Function OpenWindows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "건강검진").ToList()
    End Function

    ''' <summary>Lists today's examinees on the given sheet and double-clicks the first row of the name.</summary>
    Public Sub OpenExaminee(main As tallaLia.frmMain, name As String, Optional sheet As Integer = 0)
        Dim search = main.ExaMineeSearch1
        search.sprChkUp.ActiveSheetIndex = sheet
        search.dateSymd.EditValue = Today
        search.dateEymd.EditValue = Today
        search.ListLoadExaminee()
        Dim row = RowOf(search, name)
        Assert.True(row >= 0, $"{name} is not listed")
        Raise(search.sprChkUp, "CellDoubleClick", search.sprChkUp, New FarPoint.Win.Spread.CellClickEventArgs(row, 0, 0, 0, MouseButtons.Left, False, False))
    End Sub

    Public Function RowOf(search As tallaLia.ExaMineeSearch, name As String, Optional yuhyungName As String = Nothing) As Integer
        Dim sv = search.SvActive
        Return Enumerable.Range(0, sv.RowCount).Where(Function(i) CStr(cspModComSpread.modComSpread.CellX(sv, i, "수진자명").Value) = name AndAlso
            (yuhyungName Is Nothing OrElse CStr(cspModComSpread.modComSpread.CellX(sv, i, "검진구분").Value).StartsWith(yuhyungName))).DefaultIfEmpty(-1).First()
    End Function

    Public Function Names(search As tallaLia.ExaMineeSearch) As List(Of String)
        Dim sv = search.SvActive
        Return Enumerable.Range(0, sv.RowCount).Select(Function(i) CStr(cspModComSpread.modComSpread.CellX(sv, i, "수진자명").Value)).ToList()
    End Function

    ''' <summary>Raises a control's event: its own event field, or else its On… method.</summary>
    Public Sub Raise(target As Object, eventName As String, ParamArray args() As Object)
        Dim t = target.GetType()
        While t IsNot Nothing
            Dim f = t.GetField(eventName & "Event", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then
                CType(f.GetValue(target), [Delegate])?.DynamicInvoke(args)
                Return
            End If
            t = t.BaseType
        End While
        target.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args.Last()})
    End Sub
    ''' <summary>frmMain with the examinee's row of the given order double-clicked in its list (sheet 0 대기, 1 완료).</summary>
    Public Function Open(r As Reception.Entered, Optional yuhyung As String = "A0", Optional sheet As Integer = 0) As tallaLia.frmMain
        Dim f = Open()
        Dim s = f.ExaMineeSearch1
        s.sprChkUp.ActiveSheetIndex = sheet
        s.dateSymd.EditValue = Date.ParseExact(r.Ymd, "yyyyMMdd", Nothing)
        s.dateEymd.EditValue = s.dateSymd.EditValue
        s.ListLoadExaminee()
        Dim row = Enumerable.Range(0, s.SvActive.RowCount).First(Function(i) CType(CellX(s.SvActive, i, "AUTO").Tag, tallaLia.Models.CombinedSearchKind).Injuk.Auto = r.EiAuto AndAlso
                                                                      CType(CellX(s.SvActive, i, "검진구분").Tag, tallaLia.Models.ExamGumJinModel)?.Yuhyung = yuhyung)
        GetType(tallaLia.ExaMineeSearch).GetMethod("SprChkUp_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(s, {s.sprChkUp, New FarPoint.Win.Spread.CellClickEventArgs(row, 0, 1, 1, MouseButtons.Left, False, False)})
        Application.DoEvents()
        TakeMessages()
        Return f
    End Function

    ''' <summary>The first control of type T under root that matches.</summary>
    Public Function Find(Of T As Control)(root As Control, Optional match As Func(Of T, Boolean) = Nothing) As T
        For Each c As Control In root.Controls
            If TypeOf c Is T AndAlso (match Is Nothing OrElse match(CType(c, T))) Then Return CType(c, T)
            Dim f = Find(c, match)
            If f IsNot Nothing Then Return f
        Next
        Return Nothing
    End Function
    ''' <summary>The shown controls of type T under root.</summary>
    Public Function All(Of T As Control)(root As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each c As Control In root.Controls
            If TypeOf c Is T AndAlso c.Visible Then found.Add(CType(c, T))
            found.AddRange(All(Of T)(c))
        Next
        Return found
    End Function
    ''' <summary>Whether c shows where a user sees it or scrolls to it: inside each parent (a scrolling parent's scroll range,
    ''' and then that parent's own view) up to its window, and on the screen.</summary>
    Public Function OnScreen(c As Control) As Boolean
        Dim r = c.Bounds
        While c.Parent IsNot Nothing
            Dim p = c.Parent, s = TryCast(p, ScrollableControl)
            Dim scrolls = s IsNot Nothing AndAlso s.AutoScroll
            If Not c.Visible OrElse Not If(scrolls, s.DisplayRectangle, p.ClientRectangle).Contains(r) Then Return False
            r = If(scrolls, p.Bounds, If(p.Parent Is Nothing, p.RectangleToScreen(r), p.Parent.RectangleToClient(p.RectangleToScreen(r))))
            c = p
        End While
        Return Screen.FromControl(c).Bounds.Contains(r)
    End Function
    ''' <summary>Acts on the dialog of type T once it shows (after the click that opens it), then closes it if still open.</summary>
    Public Sub OnDialog(Of T As Form)(act As Action(Of T))
        Dim h As EventHandler = Nothing
        h = Sub()
                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                If f Is Nothing OrElse Not f.Visible Then Return
                RemoveHandler Application.Idle, h
                Try
                    act(f)
                Finally
                    If f.Visible Then f.Close()
                End Try
            End Sub
        AddHandler Application.Idle, h
    End Sub

    ''' <summary>Picks a doctor in the doctor search that open shows, as the user would.</summary>
    Public Sub PickDoctor(open As Action)
        OnDialog(Of tallaLia.frmDoctorSeek)(Sub(seek) seek._doctor = New tallaLia.Models.DoctorModel With {.Name = "김의사", .Meonheo = "12345", .Etc2 = "7001011234567"})
        open()
    End Sub

    ''' <summary>The window at the 1920×1080 the pages are laid out for.</summary>
    Public Sub FullHd(f As Form)
        f.WindowState = FormWindowState.Normal
        f.Bounds = New Rectangle(0, 0, 1920, 1080)
        Application.DoEvents()
    End Sub
    ''' <summary>Whether clicks on c reach it: at its middle and halfway to each corner, going down from its window, the control
    ''' found is c (or inside it), not a parent that clips it or a control lying over it.</summary>
    Public Function Reaches(c As Control) As Boolean
        Dim w = c.Width, h = c.Height
        For Each p In {New Point(w \ 2, h \ 2), New Point(w \ 4, h \ 4), New Point(w * 3 \ 4, h \ 4), New Point(w \ 4, h * 3 \ 4), New Point(w * 3 \ 4, h * 3 \ 4)}
            Dim at = c.PointToScreen(p)
            Dim hit As Control = c.TopLevelControl
            Dim n = hit
            While n IsNot Nothing
                hit = n
                n = hit.GetChildAtPoint(hit.PointToClient(at), GetChildAtPointSkip.Invisible)
            End While
            While hit IsNot Nothing AndAlso hit IsNot c
                hit = hit.Parent
            End While
            If hit Is Nothing Then Return False
        Next
        Return True
    End Function
End Module
