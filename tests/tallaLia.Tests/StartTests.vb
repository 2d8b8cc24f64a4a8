Imports System.Reflection
Imports cspModCommon

''' <summary>The start path, ShowMain's gates, the audit row of a write.</summary>
<Collection("db")>
Public Class StartTests
    ''' <summary>
    ''' The exam and examlog schemas are expected to hold 34 and 33 tables. Equal counts of fee rows
    ''' and of distinct (hc_gubun, hc_code) pairs for 20240101 mean the second InitializeMain added
    ''' no duplicate pair, and fees &gt; 0 shows the fees were seeded at all.
    ''' </summary>
    <Fact>
    Public Sub StartCreatesEveryTableAndSeedsTheFeesOnce()
        TestDb.Start()
        ' A second start (as every new window does) must not add the fee rows again.
        Call New tallaLia.clsStartMain().InitializeMain()
        Assert.Equal(34L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'exam'"))
        Assert.Equal(33L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'examlog'"))
        Dim fees = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_healthclaim WHERE hc_ymd = '20240101'")
        Assert.True(fees > 0)
        Assert.Equal(fees, Scalar(Of Long)("exam", "SELECT COUNT(DISTINCT hc_gubun, hc_code) FROM exam_healthclaim WHERE hc_ymd = '20240101'"))
    End Sub

    ''' <summary>
    ''' ShowMain has three outcomes: no 검진사용 row in baselist refuses, TALLALIA_AUTH_DENY = "1"
    ''' refuses, and otherwise one window opens. Two calls in a row still leave a single window,
    ''' owned by the signed-in user.
    ''' </summary>
    <Fact>
    Public Sub ShowMainRefusesWhenSwitchedOffOrDeniedAndOpensOneWindow()
        MainScreen.Prepare()
        Dim user As New cspVarSetup.clsVarSetup.userRecord With {.ID = "tester"}
        Dim start As New tallaLia.clsStartMain()
        Exec(WSREC.DBDir, "DELETE FROM baselist WHERE bl_gubun = '검진실' AND bl_code = '검진사용'")
        TakeMessages()
        start.ShowMain(user)
        Assert.Equal({"검진실 사용 설정이 되어있지 않습니다. 관리자에게 문의하세요."}, TakeMessages())
        Assert.Empty(MainScreen.OpenWindows())

        Exec(WSREC.DBDir, "INSERT INTO baselist (bl_gubun, bl_code, bl_myung) VALUES ('검진실', '검진사용', '1')")
        Environment.SetEnvironmentVariable("TALLALIA_AUTH_DENY", "1")
        Try
            start.ShowMain(user)
        Finally
            ' Cleared in Finally so that later ShowMain calls, in this test and in others, are not
            ' denied.
            Environment.SetEnvironmentVariable("TALLALIA_AUTH_DENY", Nothing)
        End Try
        Assert.Equal({"tester 님은 [건강검진] 사용 권한이 없습니다."}, TakeMessages())
        Assert.Empty(MainScreen.OpenWindows())

        start.ShowMain(user)
        start.ShowMain(user)
        Dim windows = MainScreen.OpenWindows()
        Try
            Dim main = Assert.Single(windows)
            Assert.Equal("tester", DirectCast(main, tallaLia.frmMain)._mUsrR.ID)
        Finally
            ' Windows are disposed even when an assertion fails, so later tests start with none
            ' open.
            windows.ForEach(Sub(w) w.Dispose())
        End Try
    End Sub

    ''' <summary>
    ''' Each tuple holds the side button's text, the navigation page it must select, and the xTab
    ''' page caption expected afterwards.
    ''' </summary>
    <Fact>
    Public Sub SideMenuElementsShowTheirPages()
        Using main = MainScreen.Open()
            For Each item In {("메인화면", main.Navpg메인화면, "메인화면"), ("암 검진", main.Navpg암검진, "암검진"),
                              ("검진결과 자료연계", main.Navpg검진결과자료연계, "검진자료연계"), ("일반검진", main.Navpg일반검진, "일반검진")}
                main.AccordionControl1.Controls.OfType(Of Button)().Single(Function(b) b.Text = item.Item1).PerformClick()
                Assert.Same(item.Item2, main.navMain.SelectedPage)
                Assert.Equal(item.Item3, main.xTab.SelectedTabPage.Text)
            Next
            ' The shared examinee list moves along to the page.
            Assert.Same(main.Navpg일반검진, main.ExaMineeSearch1.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClearsThePage()
        ' Reception.Enter writes one examinee received today with the general order A0, which
        ' MainScreen.OpenExaminee then opens by name.
        Dim r = Reception.Enter("취소환자", "7003031234567", Today.ToString("yyyyMMdd"), {"A0"})
        Using main = MainScreen.Open()
            MainScreen.OpenExaminee(main, r.Name)
            Assert.Equal(r.Name, main.PatientinfoTools1.lbName.Text)
            main.Tab일반.SelectedTabPage = main.TabPage일반검진
            main.cmdCancel.PerformClick()
            Assert.Equal("", main.PatientinfoTools1.lbName.Text)
            Assert.Same(main.TabPage일반문진표, main.Tab일반.SelectedTabPage)
        End Using
    End Sub

    ''' <summary>
    ''' The window must be disposed by the click itself and no longer counted among the open
    ''' windows.
    ''' </summary>
    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim main = MainScreen.Open()
        main.cmdExit.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.Empty(MainScreen.OpenWindows())
    End Sub

    <Fact>
    Public Sub RepositoryWriteLeavesItsAuditRow()
        ' One reception with three orders: A0, D1 with sebu 15, and D2 with sebu 05. The two log
        ' counts add up to three Update rows, one for each order of the reception, including the
        ' A0 order that stays uncancelled.
        Dim r = Reception.Enter("기록환자", "6004041234567", "20261104", {"A0", "D1:15", "D2:05"})
        tallaLia.ExamGumjinOrderRepository.UpdateDcYuhyung(r.JupsuAuto, "D")
        ' The log holds the rows as written: both cancer orders cancelled, the general one not.
        Assert.Equal(2L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM examlog.exam_gumjinorderlog WHERE go_ejauto = @ej AND log_kind = 'Update' AND go_dc = '1'", New With {.ej = r.JupsuAuto}))
        Assert.Equal(1L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM examlog.exam_gumjinorderlog WHERE go_ejauto = @ej AND log_kind = 'Update' AND go_dc = '0'", New With {.ej = r.JupsuAuto}))
    End Sub
End Class

''' <summary>frmMain as the program builds it, and the examinee list's own events.</summary>
