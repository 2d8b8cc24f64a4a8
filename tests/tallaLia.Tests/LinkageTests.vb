Imports cspModComSpread.modComSpread
Imports tallaLia.Models

''' <summary>The 검진결과 자료연계 page (ExamDataLinkage).</summary>
<Collection("db")>
Public Class LinkageTests
    Private Shared ReadOnly Today As String = Format(Date.Now, "yyyyMMdd")

    ''' <summary>frmMain as the host shows it, with 검진결과 자료연계 clicked in its menu.</summary>
    Private Shared Function OpenLinkage(ByRef frm As tallaLia.frmMain) As tallaLia.ExamDataLinkage
        ' frm is passed ByRef so the caller gets the main form back and can close it in its
        ' Finally, while the function returns the page.
        frm = MainScreen.Open()
        ' The menu entry is found by its caption, so renaming the button's text breaks every test
        ' that opens the page this way.
        MainScreen.Find(Of Button)(frm, Function(b) b.Text = "검진결과 자료연계").PerformClick()
        ' Pumps pending window messages so anything the click left queued is handled before the
        ' page is looked up.
        Application.DoEvents()
        ' The predicate accepts any control, so whichever ExamDataLinkage Find reaches first under
        ' frm is returned.
        Return MainScreen.Find(Of tallaLia.ExamDataLinkage)(frm, Function(c) True)
    End Function


    ''' <summary>A general checkup with its results, confirmed (GeneralPr 20), as the 일반검진 판정 leaves it.</summary>
    Private Shared Function Confirmed(name As String, jumin As String, height As String, Optional ymd As String = Nothing, Optional pr As String = "20") As Reception.Entered
        ' Each call enters a fresh reception with the single general order A0, on ymd or else on
        ' the shared Today string.
        Dim r = Reception.Enter(name, jumin, If(ymd, Today), {"A0"})
        ' Height goes in as text and weight is fixed at 60, so a value such as "171.5" can be
        ' checked unchanged in the downloaded JSON.
        Exec("exam", "INSERT INTO exam_general (eg_eiauto, eg_a_height, eg_a_weight) VALUES (@ei, @height, 60)", New With {.ei = r.EiAuto, height})
        ' pr defaults to "20" (confirmed); the filter test passes "10" to get an examinee still
        ' being written.
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_gen_pr) VALUES (@ei, @pr)", New With {.ei = r.EiAuto, pr})
        Return r
    End Function

    ''' <summary>
    ''' Re-reads the stored general progress each call; the tests expect 30 after filing, 40 after
    ''' download and 20 after deletion.
    ''' </summary>
    Private Shared Function GenPr(r As Reception.Entered) As String
        Return Scalar(Of String)("exam", "SELECT es_gen_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
    End Function

    Private Shared Function Rows(sv As FarPoint.Win.Spread.SheetView, column As String) As List(Of String)
        ' Looks the column up by its header text and reads it for every row of the sheet, in row
        ' order.
        Return Enumerable.Range(0, sv.RowCount).Select(Function(i) CStr(CellX(sv, i, column).Value)).ToList()
    End Function

    Private Shared Sub Tick(sv As FarPoint.Win.Spread.SheetView, column As String, value As String)
        ' Ticks check column "C" on the first row whose column equals value; value must be in the
        ' sheet, since IndexOf gives -1 otherwise.
        CellX(sv, Rows(sv, column).IndexOf(value), "C").Value = True
    End Sub

    ''' <summary>The page opens from the menu; 조회 finds the confirmed examinees; 취소 clears it.</summary>
    <Fact>
    Public Sub MenuOpensThePageThatFindsConfirmedExaminees()
        Dim a = Confirmed("연계갑", "7001011234567", "170")
        Dim b = Confirmed("연계을", "7202022345678", "160")
        Dim frm As tallaLia.frmMain = Nothing
        Dim dl = OpenLinkage(frm)
        Try
            Assert.NotNull(dl)
            ' Picks the second result-state choice before searching; the cancer test's summary
            ' calls this filter 결과확정.
            dl.cmbResultYn.SelectedIndex = 1
            dl.btnSearch.PerformClick()
            Dim charts = Rows(dl.sprSuGum_Sheet1, "차트번호")
            Assert.Contains(a.Chart, charts)
            Assert.Contains(b.Chart, charts)
            ' 취소 belongs to the main form, not the page, yet it empties the page's examinee grid.
            frm.cmdCancel.PerformClick()
            Assert.Equal(0, dl.sprSuGum_Sheet1.RowCount)
        Finally
            ' In Finally so the main form is closed even when an assertion fails.
            frm.Close()
        End Try
    End Sub

    ''' <summary>연계자료 생성 files both examinees (30), the list shows the file, the download
    ''' writes their records as JSON (40), and one is deleted from the file (back to 20).</summary>
    <Fact>
    Public Sub CreateListDownloadAndDelete()
        Dim a = Confirmed("연계병", "6803031234567", "171.5")
        Dim b = Confirmed("연계정", "6904042345678", "158.5")
        ' other is confirmed but never ticked, so its progress staying at 20 shows filing touches
        ' only the ticked rows.
        Dim other = Confirmed("연계무", "6505051234567", "150")
        ' a is judged 고혈압·당뇨병 질환의심 with neither disease ticked.
        Exec("exam", "UPDATE exam_general SET eg_p_r2_concern = '1' WHERE eg_eiauto = @ei", New With {.ei = a.EiAuto})
        Dim frm As tallaLia.frmMain = Nothing
        Dim dl = OpenLinkage(frm)
        Try
            ' Searched with the page's default filters; all three confirmed examinees of today are
            ' listed.
            dl.btnSearch.PerformClick()
            Tick(dl.sprSuGum_Sheet1, "차트번호", a.Chart)
            Tick(dl.sprSuGum_Sheet1, "차트번호", b.Chart)
            dl.btnFileCreate.PerformClick()
            ' Only a and b move to 30; the untouched one stays at 20.
            Assert.Equal({"20", "30", "30"}, {GenPr(other), GenPr(a), GenPr(b)})

            ' Reloads the file list so the new file appears on sprFile_Sheet1.
            dl.btnFileYmd.PerformClick()
            ' The file's name is taken from the database: a's entry in exam_filelist joined to its
            ' exam_file row with fi_dc '0'.
            Dim name = Scalar(Of String)("exam", "SELECT fi_filename FROM exam_file f JOIN exam_filelist l ON l.fl_fiauto = f.fi_auto WHERE l.fl_eiauto = @ei AND fi_dc = '0'", New With {.ei = a.EiAuto})
            Assert.Contains(name, Rows(dl.sprFile_Sheet1, "파일명"))
            Dim fi = dl.ListFiles(Today, Today).Find(Function(f) f.FileName = name)
            ' b's chart is among the entries of a's file, so both ticked examinees went into one
            ' file.
            Assert.Contains(b.Chart, dl.ShowFileInfo(fi).Select(Function(fl) fl.Chart))

            Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "t5-linkage-" & a.Chart)
            IO.Directory.CreateDirectory(folder)
            ' With an explicit list DownloadFiles returns the paths it wrote; one file record
            ' gives exactly one path.
            Dim path = dl.DownloadFiles(folder, {fi}.ToList()).Single()
            ' The file is written under the chosen folder with the stored name as is.
            Assert.Equal(IO.Path.Combine(folder, name), path)
            ' The content is a JSON array of objects, one per examinee, matched here by resident
            ' number in ITEM2.
            Dim items = Newtonsoft.Json.Linq.JArray.Parse(IO.File.ReadAllText(path)).Cast(Of Newtonsoft.Json.Linq.JObject)().ToList()
            Assert.Equal("171.5", CStr(items.First(Function(x) CStr(x("ITEM2")) = a.Jumin)("ITEM4")))
            Assert.Equal("158.5", CStr(items.First(Function(x) CStr(x("ITEM2")) = b.Jumin)("ITEM4")))
            ' ITEM91 "1" and ITEM116 "0" for a follow from the eg_p_r2_concern '1' set above.
            Assert.Equal({"1", "0"}, {CStr(items.First(Function(x) CStr(x("ITEM2")) = a.Jumin)("ITEM91")), CStr(items.First(Function(x) CStr(x("ITEM2")) = a.Jumin)("ITEM116"))})
            ' Downloading moves both filed examinees on to 40.
            Assert.Equal({"40", "40"}, {GenPr(a), GenPr(b)})
            dl.ListFiles(Today, Today)
            ' After download the file is listed on the second sheet rather than the first.
            Assert.Contains(name, Rows(dl.sprFile_Sheet2, "파일명"))

            ' Reloads the entry grid for this file before an entry is ticked.
            dl.ShowFileInfo(fi)
            Tick(dl.sprFileInfo_Sheet1, "차트번호", a.Chart)
            dl.DeleteSelectFileList.PerformClick()
            Assert.DoesNotContain(a.Chart, Rows(dl.sprFileInfo_Sheet1, "차트번호"))
            Assert.Contains(b.Chart, Rows(dl.sprFileInfo_Sheet1, "차트번호"))
            ' Deleting one entry sends only that examinee back to 20; b stays at 40 in the same
            ' file.
            Assert.Equal({"20", "40"}, {GenPr(a), GenPr(b)})
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>A cancer exam counts by its own progress column: found with 결과확정 (20) under 전체 and 암검진, filed (30),
    ''' downloaded (40) onto sheet 완료, which 생성완료 shows, downloaded again and deleted from there (back to 20).</summary>
    <Fact>
    Public Sub CancerExamIsFoundFiledDownloadedAndDeletedFromSheetDone()
        ' Only a cancer order, so the page must track this exam by es_wi_joyeong rather than
        ' es_gen_pr.
        Dim r = Reception.Enter("연계위암", "6707071234567", Today, {"D1:04"})
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_cancer_qn, es_wi_joyeong) VALUES (@ei, '1', '20')", New With {.ei = r.EiAuto})
        ' Re-queries on every call so each assertion sees what the page last wrote.
        Dim pr = Function() Reception.Db(Of String)("SELECT es_wi_joyeong FROM exam_status WHERE es_eiauto = @ei", r)
        Dim frm As tallaLia.frmMain = Nothing
        Dim dl = OpenLinkage(frm)
        Try
            dl.cmbResultYn.SelectedIndex = 1
            dl.btnSearch.PerformClick()
            Assert.Contains(r.Chart, Rows(dl.sprSuGum_Sheet1, "차트번호"))
            ' Index 4 narrows the search to cancer exams (암검진 in the summary).
            dl.cmbGumJin.SelectedIndex = 4
            dl.btnSearch.PerformClick()
            Tick(dl.sprSuGum_Sheet1, "차트번호", r.Chart)
            dl.btnFileCreate.PerformClick()
            Assert.Equal("30", pr())

            Dim name = Reception.Db(Of String)("SELECT fi_filename FROM exam_file f JOIN exam_filelist l ON l.fl_fiauto = f.fi_auto WHERE l.fl_eiauto = @ei AND fi_dc = '0'", r)
            Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "t-linkage-" & r.Chart)
            IO.Directory.CreateDirectory(folder)
            ' This time the download goes through the grid: DownloadFiles without a list acts on
            ' the ticked file rows.
            Tick(dl.sprFile_Sheet1, "파일명", name)
            dl.DownloadFiles(folder)
            dl.btnFileYmd.PerformClick()
            Assert.Equal("40", pr())

            ' Checking chkCreate switches sprFile's active sheet, so the sheet is re-read through
            ' ActiveSheet.
            dl.chkCreate.Checked = True
            Dim sv = dl.sprFile.ActiveSheet
            Assert.Contains(name, Rows(sv, "파일명"))
            Tick(sv, "파일명", name)
            ' Downloading again from the done sheet still writes exactly one file.
            Assert.Single(dl.DownloadFiles(folder))
            ' Raises a left click on the file's row so the page takes it as the clicked file
            ' before 삭제.
            MainScreen.Raise(dl.sprFile, "CellClick", dl.sprFile, New FarPoint.Win.Spread.CellClickEventArgs(Rows(sv, "파일명").IndexOf(name), 5, 0, 0, MouseButtons.Left, False, False))
            dl.DeleteFile.PerformClick()
            Assert.DoesNotContain(name, Rows(dl.sprFile.ActiveSheet, "파일명"))
            ' Deleting the whole file brings the cancer progress back from 40 to 20.
            Assert.Equal("20", pr())
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>The selection filters: target, type, confirm state, created or not, name or chart.</summary>
    <Fact>
    Public Sub SearchFiltersByTargetTypeStateCreatedAndName()
        ' A fixed day and names all starting 필터 keep these three apart from other examinees in the
        ' shared database.
        Dim ymd = "20261020"
        Dim done = Confirmed("필터확정", "6101011234567", "165", ymd)
        Dim writing = Confirmed("필터작성", "6202022345678", "166", ymd, "10")
        Dim cancer = Reception.Enter("필터암", "6303031234567", ymd, {"D1:04"})
        Exec("exam", "UPDATE exam_injuk SET ei_gubun = '의료급여' WHERE ei_auto = @ei", New With {.ei = cancer.EiAuto})
        ' The page is built directly, without the main form, and disposed by Using.
        Using dl As New tallaLia.ExamDataLinkage()
            ' Wraps SearchExaminees over the single day with an empty sixth argument and returns
            ' chart numbers in result order.
            Dim find = Function(target As String, yuhyung As String, state As String, name As String, created As Boolean?) _
                dl.SearchExaminees(ymd, ymd, target, yuhyung, state, "", name, created).Select(Function(s) s.Injuk.Chart).ToList()
            Assert.Equal(3, find("", "", "", "필터", Nothing).Count)
            Assert.Equal({cancer.Chart}, find("의료급여", "", "", "", Nothing))
            ' "D" picks the D1 cancer order and neither A0 examinee.
            Assert.Equal({cancer.Chart}, find("", "D", "", "", Nothing))
            ' State "20" leaves out writing (10) and cancer, which has no exam_status row.
            Assert.Equal({done.Chart}, find("", "A0", "20", "", Nothing))
            Assert.Equal({done.Chart}, find("", "", "20", "", Nothing))
            ' The name argument also accepts a chart number.
            Assert.Equal({writing.Chart}, find("", "", "", writing.Chart, Nothing))
            ' Files done directly by EiAuto, without ticking a grid, so the created flag can be
            ' tested.
            dl.CreateFiles({done.EiAuto}.ToList())
            Assert.Equal({done.Chart}, find("", "", "", "필터", True))
            ' Both sides are sorted so the check ignores result order.
            Assert.Equal({writing.Chart, cancer.Chart}.OrderBy(Function(c) c), find("", "", "", "필터", False).OrderBy(Function(c) c))
        End Using
    End Sub

    ''' <summary>File names K_YCR_GT_D: the institution's number, year, claim 01, region T (건강보험) or X (의료급여),
    ''' checkup kind and type, the creation day.</summary>
    <Fact>
    Public Sub FileNamesFollowTargetAndType()
        ' Starts the test database before GetYkiho reads the institution number for saup 01.
        TestDb.Start()
        Dim kiho = tallaLia.GetYkiho("01")
        Dim day = Format(Date.Now, "yyMMdd")
        ' The name is built from saup, year, target and order type only; the third argument is
        ' False for every case.
        Dim name = Function(gubun As String, yuhyung As String) FileInfoObject.Create(New ExamInjukModel With {.Saup = "01", .Yyyy = "2026", .Gubun = gubun},
                                                                                  New ExamGumJinModel With {.Yuhyung = yuhyung}, False).FileFullName
        ' Worked example: year 2026 gives 26, then claim 01, T for 건강보험, then 01 and 11 for A0,
        ' then today's yyMMdd.
        Assert.Equal($"{kiho}_2601T_0111_{day}", name("건강보험", "A0"))
        ' A5 yields the same 0111 as A0.
        Assert.Equal($"{kiho}_2601T_0111_{day}", name("건강보험", "A5"))
        ' ZZ keeps kind 01 but gives type 12.
        Assert.Equal($"{kiho}_2601T_0112_{day}", name("건강보험", "ZZ"))
        ' D3 under 건강보험 gives 04 and 30.
        Assert.Equal($"{kiho}_2601T_0430_{day}", name("건강보험", "D3"))
        ' D1 under 의료급여 gives region X with 05 and 30.
        Assert.Equal($"{kiho}_2601X_0530_{day}", name("의료급여", "D1"))
        ' C1 under 의료급여 gives X with 06 and 20.
        Assert.Equal($"{kiho}_2601X_0620_{day}", name("의료급여", "C1"))
    End Sub
End Class
