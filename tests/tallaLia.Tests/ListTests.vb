''' <summary>The examinee list of a period.</summary>
<Collection("db")>
Public Class ListTests
    ''' <summary>
    ''' Two receptions on one fixed day must appear in the period list and once each in the combined
    ''' reception list.
    ''' </summary>
    <Fact>
    Public Sub PeriodListShowsEnteredExaminees()
        Dim ymd = "20261103"
        Dim a = Reception.Enter("홍길동", "8001011234567", ymd, {"A0"})
        Dim b = Reception.Enter("김영희", "8502022345678", ymd, {"A0", "D1:15"})
        Using search As New tallaLia.ExaMineeSearch()
            ' Start and end set to the same day so only that day's receptions are loaded.
            search.dateSymd.EditValue = New Date(2026, 11, 3)
            search.dateEymd.EditValue = New Date(2026, 11, 3)
            search.ListLoadExaminee()
            ' Reads the 수진자명 column of the active sheet for every row.
            Dim names = Enumerable.Range(0, search.SvActive.RowCount).Select(Function(i) CStr(cspModComSpread.modComSpread.CellX(search.SvActive, i, "수진자명").Value)).ToList()
            Assert.Contains("홍길동", names)
            Assert.Contains("김영희", names)
        End Using
        ' The combined reception list of the same day holds both receptions.
        Dim combined = tallaLia.SugumSeachKindRepository.GetCombinedInjukJupsuList(ymd, ymd)
        ' Both sides are sorted and filtered to the two receptions, so each must appear exactly
        ' once even though b has two orders.
        Assert.Equal({a.JupsuAuto, b.JupsuAuto}.OrderBy(Function(x) x), combined.Select(Function(c) c.Jupsu.Auto).Where(Function(x) x = a.JupsuAuto OrElse x = b.JupsuAuto).OrderBy(Function(x) x))
    End Sub

    ''' <summary>
    ''' An examinee with no exam_status row gets exactly one blank row (es_gen_pr '0'), however
    ''' often the list is loaded.
    ''' </summary>
    <Fact>
    Public Sub ListingSavesOneBlankStatusForAnExamineeWithoutOne()
        Dim r = Reception.Enter("상태없음", "7105051234567", "20261105", {"A0"})
        Using search As New tallaLia.ExaMineeSearch()
            search.dateSymd.EditValue = New Date(2026, 11, 5)
            search.dateEymd.EditValue = New Date(2026, 11, 5)
            search.ListLoadExaminee()
            ' Loading a second time must find the saved row and not insert another.
            search.ListLoadExaminee()
        End Using
        Assert.Equal(1L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_status WHERE es_eiauto = @ei AND es_gen_pr = '0'", New With {.ei = r.EiAuto}))
    End Sub

    ''' <summary>
    ''' The first sheet holds waiting orders and sheet 1 the done ones.
    ''' </summary>
    <Fact>
    Public Sub ProgressSortsOrdersIntoWaitingAndDone()
        Dim ymd = "20261106"
        Dim waiting = Reception.Enter("대기19", "7206061234567", ymd, {"A0", "ZZ"}, flags:="000001")
        Dim noQn = Reception.Enter("문진없음", "7307071234567", ymd, {"A0"})
        Dim done = Reception.Enter("완료20", "7408081234567", ymd, {"A0", "D1:15"})
        ' Set before any listing, since listing would otherwise save its own blank status row.
        SetStatus(waiting, "1", "19", "0")
        SetStatus(noQn, "0", "20", "0")
        SetStatus(done, "1", "20", "20")
        Using search As New tallaLia.ExaMineeSearch()
            search.dateSymd.EditValue = New Date(2026, 11, 6)
            search.dateEymd.EditValue = New Date(2026, 11, 6)
            search.ListLoadExaminee()
            ' ZZ orders never show; a general result counts as done only with its questionnaire.
            Assert.Equal({"대기19", "문진없음"}, MainScreen.Names(search).OrderBy(Function(n) n))
            search.sprChkUp.ActiveSheetIndex = 1
            search.ListLoadExaminee()
            ' done is listed twice on sheet 1, once per order, A0 and D1:15.
            Assert.Equal({"완료20", "완료20"}, MainScreen.Names(search))
        End Using
    End Sub

    ''' <summary>
    ''' Enter in the name box filters by name, or by the resident number's first seven digits
    ''' written with a hyphen.
    ''' </summary>
    <Fact>
    Public Sub EnterSearchesByNameOrResidentNumber()
        ' Today here is the date itself, formatted on the spot.
        Dim r1 = Reception.Enter("검색갑", "7509091234567", Today.ToString("yyyyMMdd"), {"A0"})
        Dim r2 = Reception.Enter("검색을", "7610102345678", Today.ToString("yyyyMMdd"), {"A0"})
        Using search As New tallaLia.ExaMineeSearch()
            search.ListLoadExaminee()
            Assert.Contains("검색갑", MainScreen.Names(search))
            Assert.Contains("검색을", MainScreen.Names(search))
            search.txtName.Text = "검색을"
            ' Enter is raised through KeyDown, which runs the search.
            MainScreen.Raise(search.txtName, "KeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"검색을"}, MainScreen.Names(search))
            search.txtName.Text = "750909-1"
            MainScreen.Raise(search.txtName, "KeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"검색갑"}, MainScreen.Names(search))
        End Using
    End Sub

    ''' <summary>
    ''' Opening an examinee from the list selects the general page and enables tabs according to the
    ''' flags string.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickOpensTheExamineeWithTabsFromItsFlags()
        Dim r = Reception.Enter("열기환자", "7711111234567", Today.ToString("yyyyMMdd"), {"A0", "ZZ"}, flags:="000101")
        Using main = MainScreen.Open()
            MainScreen.OpenExaminee(main, r.Name)
            ' An A0 order makes 일반검진 the selected navigation page.
            Assert.Same(main.Navpg일반검진, main.navMain.SelectedPage)
            Assert.Equal(r.Name, main.PatientinfoTools1.lbName.Text)
            Assert.Equal(r.Chart, main.PatientinfoTools1.lbChart.Text)
            ' 생활습관 (a106) and 인지기능 (a104) are on, 우울증 (a105) is off.
            Assert.True(main.TabPage생활습관.PageEnabled)
            Assert.True(main.TabPage생활습관처방전.PageEnabled)
            Assert.True(main.TabPage인지기능장애.PageEnabled)
            Assert.False(main.TabPage정신건강검사.PageEnabled)
            Assert.True(main.TabPage일반추가검진.PageEnabled)
            Dim screen = main.PatientinfoTools1.ToolGumjinScreen1
            Assert.Equal({"대상", "대상", "대상아님"}, {screen.lb생활습관.Text, screen.lb인지기능.Text, screen.lb정신건강.Text})
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOpensAnOralExaminee()
        Dim r = Reception.Enter("구강환자", "7612121234567", Today.ToString("yyyyMMdd"), {"C1"})
        ' This Open overload takes the reception and its order type directly.
        Using main = MainScreen.Open(r, "C1")
            Assert.Equal(r.Name, main.PatientinfoTools1.lbName.Text)
        End Using
    End Sub

    ''' <summary>
    ''' D1 and D3 orders enable exactly 위암 and 유방암, and the 위암 tab is selected.
    ''' </summary>
    <Fact>
    Public Sub CancerOrdersEnableTheirTabs()
        Dim r = Reception.Enter("암환자", "6812121234567", Today.ToString("yyyyMMdd"), {"D1:15", "D3"})
        Using main = MainScreen.Open()
            MainScreen.OpenExaminee(main, r.Name)
            Assert.Same(main.Navpg암검진, main.navMain.SelectedPage)
            Assert.True(main.TabPage위암.PageEnabled)
            Assert.True(main.TabPage유방암.PageEnabled)
            Assert.False(main.TabPage대장암.PageEnabled)
            Assert.False(main.TabPage간암.PageEnabled)
            Assert.False(main.TabPage폐암.PageEnabled)
            Assert.Same(main.TabPage위암, main.Tab암.SelectedTabPage)
        End Using
    End Sub

    ''' <summary>
    ''' Progress 39 leaves the general panel editable; 40 locks it.
    ''' </summary>
    <Fact>
    Public Sub PanelsLockPastProgress39()
        Dim open = Reception.Enter("진행39", "6901011234567", Today.ToString("yyyyMMdd"), {"A0"})
        Dim locked = Reception.Enter("진행40", "6902021234567", Today.ToString("yyyyMMdd"), {"A0"})
        SetStatus(open, "1", "39", "0")
        SetStatus(locked, "1", "40", "0")
        Using main = MainScreen.Open()
            ' A lambda so the panel is looked up again after each examinee is opened.
            Dim panel = Function() main.TabPage일반검진.Controls.OfType(Of tallaLia.User일반검진)().Single()
            ' Both examinees are opened from sheet 1.
            MainScreen.OpenExaminee(main, open.Name, sheet:=1)
            Assert.True(panel().Enabled)
            MainScreen.OpenExaminee(main, locked.Name, sheet:=1)
            Assert.False(panel().Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Cancelling the 위암 row cancels every D order but leaves A0 and the reception; cancelling the
    ''' last order cancels the reception.
    ''' </summary>
    <Fact>
    Public Sub CancelOneItemCancelsEveryCancerOrder()
        Dim r = Reception.Enter("항목취소", "6603031234567", Today.ToString("yyyyMMdd"), {"A0", "D1:15", "D2:05"})
        Using search As New tallaLia.ExaMineeSearch()
            search.ListLoadExaminee()
            ' Selects the examinee's 위암 row.
            search.Sv.ActiveRowIndex = MainScreen.RowOf(search, r.Name, "위암")
            ' Drains earlier messages so the Single below sees only the cancel's message.
            TakeMessages()
            search.btnJupsuCanel.PerformClick()
            Assert.Contains(r.Name, TakeMessages().Single())
            Assert.Equal("0", Scalar(Of String)("exam", "SELECT GROUP_CONCAT(go_dc ORDER BY go_yuhyung) FROM exam_gumjinorder WHERE go_ejauto = @ej AND go_yuhyung = 'A0'", New With {.ej = r.JupsuAuto}))
            Assert.Equal("1,1", Scalar(Of String)("exam", "SELECT GROUP_CONCAT(go_dc ORDER BY go_yuhyung) FROM exam_gumjinorder WHERE go_ejauto = @ej AND go_yuhyung LIKE 'D%'", New With {.ej = r.JupsuAuto}))
            Assert.Equal("0", Scalar(Of String)("exam", "SELECT ej_dc FROM exam_jupsu WHERE ej_auto = @ej", New With {.ej = r.JupsuAuto}))
            ' Only the A0 row stays on the first sheet.
            Assert.Equal(1, MainScreen.Names(search).Where(Function(n) n = r.Name).Count())
            search.sprChkUp.ActiveSheetIndex = 2
            search.ListLoadExaminee()
            ' Sheet 2 lists the two cancelled cancer orders.
            Assert.Equal(2, MainScreen.Names(search).Where(Function(n) n = r.Name).Count())
            ' Cancelling the last order left cancels the reception too.
            search.sprChkUp.ActiveSheetIndex = 0
            search.ListLoadExaminee()
            search.Sv.ActiveRowIndex = MainScreen.RowOf(search, r.Name)
            search.btnJupsuCanel.PerformClick()
            Assert.Equal("1", Scalar(Of String)("exam", "SELECT ej_dc FROM exam_jupsu WHERE ej_auto = @ej", New With {.ej = r.JupsuAuto}))
        End Using
    End Sub

    <Fact>
    Public Sub CancelWholeReception()
        Dim r = Reception.Enter("전체취소", "6504041234567", Today.ToString("yyyyMMdd"), {"A0", "D1:15"})
        ' The user the host signs in with (InitializeMainForm's usrR).
        tallaLia.Main.MUsrR = New cspVarSetup.clsVarSetup.userRecord With {.ID = "tester"}
        Using search As New tallaLia.ExaMineeSearch()
            search.ListLoadExaminee()
            search.Sv.ActiveRowIndex = MainScreen.RowOf(search, r.Name)
            search.btnJupsuAllCanel.PerformClick()
            Assert.Equal("1,tester", Scalar(Of String)("exam", "SELECT CONCAT_WS(',', ej_dc, ej_dcuser) FROM exam_jupsu WHERE ej_auto = @ej", New With {.ej = r.JupsuAuto}))
            ' Every order of the reception is cancelled along with it.
            Assert.Equal("1,1", Scalar(Of String)("exam", "SELECT GROUP_CONCAT(go_dc) FROM exam_gumjinorder WHERE go_ejauto = @ej", New With {.ej = r.JupsuAuto}))
            Assert.DoesNotContain(r.Name, MainScreen.Names(search))
            search.sprChkUp.ActiveSheetIndex = 2
            search.ListLoadExaminee()
            Assert.Contains(r.Name, MainScreen.Names(search))
            ' Updating the reception from its record writes the record's values back.
            Dim jupsu = tallaLia.ExamJupsuRepository.FindMyAuto(r.JupsuAuto)
            jupsu.Dc = "0"
            jupsu.UpUser = "tester"
            tallaLia.ExamJupsuRepository.Update(jupsu)
            ' Ymd and chart come back unchanged, so Update writes all of the record's fields, not
            ' only those set.
            Assert.Equal($"0,{r.Ymd},{r.Chart},tester", Scalar(Of String)("exam", "SELECT CONCAT_WS(',', ej_dc, ej_ymd, ej_chart, ej_upuser) FROM exam_jupsu WHERE ej_auto = @ej", New With {.ej = r.JupsuAuto}))
        End Using
    End Sub

    ''' <summary>The progress a save would have left: questionnaire flag, general and 위내시경 (D1 "15") progress.</summary>
    Private Sub SetStatus(r As Reception.Entered, genQn As String, genPr As String, cancerPr As String)
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_gen_qn, es_gen_pr, es_wi_naesigyeong) VALUES (@ei, @genQn, @genPr, @cancerPr)",
             New With {.ei = r.EiAuto, genQn, genPr, cancerPr})
    End Sub

    ''' <summary>On the screen: 전체, 일반 and 암 each take clicks over their whole face and pick their kind.</summary>
    <Fact>
    Public Sub KindRadiosEachTakeClicks()
        Using main = MainScreen.Open()
            ' FullHd is applied before Reaches checks that each radio button can be clicked over
            ' its face.
            FullHd(main)
            Dim kinds = main.ExaMineeSearch1.RadioSelect
            For Each rb In kinds.Controls.OfType(Of RadioButton)()
                Assert.True(Reaches(rb), rb.Text)
                rb.PerformClick()
                ' Each radio button selects the index equal to its position among the group's
                ' controls.
                Assert.Equal(kinds.Controls.IndexOf(rb), kinds.SelectedIndex)
            Next
        End Using
    End Sub
End Class
