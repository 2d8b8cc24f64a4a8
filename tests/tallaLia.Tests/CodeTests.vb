Imports System.Reflection
Imports cspModCommon
Imports FarPoint.Win.Spread

''' <summary>Phrase codes (코드등록, 약속코드), the doctor search and the lab-item mapping (맵핑).</summary>
<Collection("db")>
Public Class CodeTests

    ''' <summary>A mouse click on a grid cell, as the Spread stand-in's grid receives it.</summary>
    Private Shared Sub ClickCell(spread As FpSpread, row As Integer, col As Integer, Optional twice As Boolean = False)
        Application.DoEvents() ' the grid shows the sheet's rows once the queued refresh has run
        Dim grid = spread.Controls.OfType(Of DataGridView)().First()
        ' The click goes through reflection because OnCellMouseClick and OnCellMouseDoubleClick
        ' are protected members of DataGridView. This way the grid's own handlers run as they
        ' would for a real click. When twice is set, the double-click method is used with a click
        ' count of 2. DataGridViewCellMouseEventArgs takes the column before the row, so col and
        ' row are passed in that order.
        GetType(DataGridView).GetMethod(If(twice, "OnCellMouseDoubleClick", "OnCellMouseClick"), BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellMouseEventArgs(col, row, 1, 1, New MouseEventArgs(MouseButtons.Left, If(twice, 2, 1), 1, 1, 0))})
    End Sub

    ''' <summary>
    ''' Returns the index of the first row whose cell in the named column has the given text. First
    ''' throws when no row matches, so a missing row fails the test here rather than as a wrong
    ''' click later.
    ''' </summary>
    Private Shared Function RowOf(sv As SheetView, col As String, value As String) As Integer
        Return Enumerable.Range(0, sv.RowCount).First(Function(i) CStr(cspModComSpread.modComSpread.CellX(sv, i, col).Value) = value)
    End Function

    <Fact>
    Public Sub CodeRegisterOpensPrefilledSavesListsAndDeletes()
        TestDb.Start()
        ' These results are filled inside the dialog callback and asserted only after the Using
        ' block has closed.
        Dim listed As Boolean, afterDelete As Boolean, saved As Long, deleted As Long
        Using tool As New tallaLia.Tool종합판정()
            tool.chk폐결핵3_1.Checked = True ' the note and its buttons open with a ticked box
            tool.txt의심질환.Text = "고혈압 의심"
            ' The callback is registered first, and the form it acts on opens when btnAdd의심질환 is
            ' pressed further down.
            OnDialog(Of tallaLia.frmCodeRegister)(
                Sub(f)
                    ' The name field arrives prefilled from the tool's txt의심질환 text set above.
                    Assert.Equal("고혈압 의심", f.txtMyung.Text)
                    f.cmdSave.PerformClick() ' no code yet: refused
                    f.txtCode.EditValue = "901"
                    f.cmdSave.PerformClick()
                    ' Checks that exactly one row went in under 검진구분 '01' and 구분 '01' with the
                    ' prefilled name.
                    saved = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_cr WHERE cr_gumjingubun = '01' AND cr_subgubun = '01' AND cr_code = '901' AND cr_myung = '고혈압 의심'")
                    Dim sv = f.sprSpread.ActiveSheet
                    ' Double-clicks column 1 of the saved code's row, and listed then checks that
                    ' the name field holds that row's name again.
                    ClickCell(f.sprSpread, RowOf(sv, "코드", "901"), 1, True)
                    listed = f.txtMyung.Text = "고혈압 의심"
                    f.btnDelete.PerformClick()
                    deleted = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_cr WHERE cr_code = '901'")
                    ' sv is the sheet taken before the delete, so this checks that the list was
                    ' refreshed without code 901.
                    afterDelete = Enumerable.Range(0, sv.RowCount).Any(Function(i) CStr(cspModComSpread.modComSpread.CellX(sv, i, "코드").Value) = "901")
                End Sub)
            ' Drains earlier messages so the assertion below sees only what this dialog produced.
            TakeMessages()
            tool.btnAdd의심질환.PerformClick()
        End Using
        ' Only the save without a code gives a message; the second save, the double-click and the
        ' delete add none.
        Assert.Equal({"코드를 확인해주세요..!"}, TakeMessages())
        Assert.Equal(1L, saved)
        Assert.True(listed)
        Assert.Equal(0L, deleted)
        Assert.False(afterDelete)
    End Sub

    <Fact>
    Public Sub AppointmentCodeTakesUpToThreeCodesWithin600Bytes()
        TestDb.Start()
        ' l builds a string of 100 copies of one syllable, used as a long code name.
        Dim l = Function(c As Char) New String(c, 100)
        For Each cr In {("1", l("가"c)), ("2", l("나"c)), ("3", l("다"c)), ("4", "짧은코드"), ("A", "기타")}
            ' Writes five codes under 구분 '02': three long names, one short name and one extra.
            ' REPLACE keeps a rerun from failing on an existing key.
            Exec("exam", "REPLACE INTO exam_cr (cr_gumjingubun, cr_subgubun, cr_code, cr_myung) VALUES ('01', '02', @code, @myung)", New With {.code = cr.Item1, .myung = cr.Item2})
        Next
        Dim stillOpen As Boolean
        Using tool As New tallaLia.Tool종합판정()
            tool.chk고혈압5_1.Checked = True
            OnDialog(Of tallaLia.frmAppointmentCode)(
                Sub(f)
                    Dim sv = f.Sv
                    ' Ticks column 3 of each row. The fourth tick is what gives the three-code
                    ' limit message asserted below.
                    For Each code In {"1", "2", "3", "4"} ' three long codes, then a fourth
                        ClickCell(f.sprSpread, RowOf(sv, "순번", code), 3)
                    Next
                    f.btnSelect.PerformClick() ' 3 x 103 characters = 618 bytes
                    ' Records that the over-long selection did not close the form.
                    stillOpen = f.Visible
                    ' After this, 1, 2 and 4 are ticked: two long names and 짧은코드. The second
                    ' selection accepts them and writes each name after " * ", as asserted at the
                    ' end.
                    ClickCell(f.sprSpread, RowOf(sv, "순번", "3"), 3) ' untick
                    ClickCell(f.sprSpread, RowOf(sv, "순번", "4"), 3)
                    f.btnSelect.PerformClick()
                End Sub)
            TakeMessages()
            tool.btn유질환.PerformClick()
            Assert.True(stillOpen)
            ' The count limit from the fourth tick comes first, then the length refusal from the
            ' first 선택.
            Assert.Equal({"3개까지만 선택가능합니다..!!", "입력 가능한 글자 범위를 초과하였습니다..!!"}, TakeMessages())
            Assert.Equal($" * {l("가"c)} * {l("나"c)} * 짧은코드", tool.txt유질환.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DoctorSearchFindsAndPicksTheHostsDoctor()
        TestDb.Start()
        ' One doctor row under code D77, found by both searches below.
        Exec(WSREC.DBDir, "REPLACE INTO doctor (doctor_code, doctor_ymd, doctor_name, doctor_meonheo, doctor_etc2, doctor_etc4, doctor_gumjin)
VALUES ('D77', '20200101', '이의사', '12345', '7001011234567', 'Q1', 1)")
        ' One callback serves both searches: it double-clicks column 3 on the D77 row of the
        ' search grid.
        Dim pick = Sub(f As tallaLia.frmDoctorSeek) ClickCell(f.SpreadSeek1.sprSpread, RowOf(f.SpreadSeek1.Sv, "코드", "D77"), 3, True)
        Using doctors As New tallaLia.ToolDoctors(), life As New tallaLia.ToolLifestyleInfo()
            ' OnDialog is called again before each button, one registration per search.
            OnDialog(pick)
            doctors.btnsearch.PerformClick()
            ' ToolDoctors exposes name, license and resident number, while ToolLifestyleInfo shows
            ' only name and license.
            Assert.Equal({"이의사", "12345", "7001011234567"}, {doctors.DoctorName, doctors.DoctorNumber, doctors.DoctorJumin})
            OnDialog(pick)
            life.btnDoctorSearch.PerformClick()
            Assert.Equal({"이의사", "12345"}, {life.lbDoctorName.Text, life.lbDoctorLicense.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SavedMappingIsWhatTheImportReads()
        ' The ch and la tables are split by month and named with today's yyyyMM, matching the
        ' reception date passed here.
        Dim r = Reception.Enter("박맵핑", "7505051234567", Date.Today.ToString("yyyyMMdd"), {"A0"})
        Dim ym = Date.Today.ToString("yyyyMM")
        Exec(WSREC.DBDir, "REPLACE INTO kgs VALUES ('HB100', '01', '혈색소검사', 'Hb')")
        Exec(WSREC.DBDir, "REPLACE INTO ys (ys_code, ys_jungji, ys_myung) VALUES ('HB100', '', '혈색소검사')")
        Exec(WSREC.DBDir, $"INSERT INTO ch{ym} (ch_chart, ch_ymd, ch_gubun, ch_yscode) VALUES (@Chart, @Ymd, '03', 'HB100')", New With {r.Chart, r.Ymd})
        ' The result 14.2 for sub-code 01 is tied to the largest ch_auto, which is the order row
        ' inserted just above.
        Exec(WSREC.DBDir, $"INSERT INTO la{ym} (la_chauto, la_subcode, la_values, la_chk) VALUES ((SELECT MAX(ch_auto) FROM ch{ym}), '01', '14.2', '1')")
        Using frm As New tallaLia.frmMapping()
            OnDialog(Of tallaLia.frmMapping)(
                Sub(f)
                    ' Column 2 on mapping code 9 picks the target. The double-click on HB100 in
                    ' the kgs grid then assigns it before 저장.
                    ClickCell(f.sprMapping, RowOf(f.sprMapping.ActiveSheet, "코드", "9"), 2) ' 혈색소
                    ClickCell(f.sprKgs, RowOf(f.sprKgs.ActiveSheet, "검사코드", "HB100"), 3, True)
                    f.btnSave.PerformClick()
                End Sub)
            frm.ShowDialog()
        End Using
        ' Only the chart and the reception date are set, and the assertion below shows this is
        ' enough to find the result.
        Dim info As New tallaLia.Models.CombinedSearchKind With {
            .Injuk = New tallaLia.Models.ExamInjukModel With {.Chart = r.Chart},
            .Jupsu = New tallaLia.Models.ExamJupsuModel With {.Ymd = r.Ymd}}
        ' Single fails unless code 9 appears exactly once under 검진구분 01.
        Dim mp = tallaLia.ExamMappingRepository.FindOfMappingList("01").Single(Function(m) m.Code = "9")
        Assert.Equal({"HB100", "01"}, {mp.YCode, mp.SubCode})
        ' Reading with the mapping just saved returns the stored 14.2, which ties the mapping
        ' screen to the import.
        Assert.Equal("14.2", tallaLia.ExamMappingRepository.FindOfMapping(info, mp))
    End Sub

    ''' <summary>On the screen: 코드등록's 검진구분 and 구분 stay where clicks reach them as the form sizes itself for the category.</summary>
    <Fact>
    Public Sub CodeRegisterCategoryListsStayOnTheForm()
        TestDb.Start()
        Using f As New tallaLia.frmCodeRegister()
            f.FristSetting()
            f.Show()
            ' Both categories are tried because the form resizes for each one. gubun is passed as
            ' the assertion message to name the failing value.
            For Each gubun In {"1", "2"}
                f.cmbGumJinGubun.SetValue(gubun)
                Application.DoEvents()
                Assert.True(Reaches(f.cmbGumJinGubun) AndAlso Reaches(f.cmbSubGubun), gubun)
            Next
        End Using
    End Sub

    ''' <summary>On the screen: the search button beside 권고사항 takes clicks over its whole face, and 약속코드 shows its byte count.</summary>
    <Fact>
    Public Sub AdvisorySearchButtonAndByteCountShow()
        TestDb.Start()
        ' The tool is docked to fill a host with a 328x194 client area, so the button is laid out
        ' at that size.
        Using host As New Form With {.ClientSize = New Size(328, 194)}, tool As New tallaLia.ToolAdvisory With {.Dock = DockStyle.Fill}
            host.Controls.Add(tool)
            host.Show()
            Application.DoEvents()
            Assert.True(Reaches(tool.btnSearch))
        End Using
        Using f As New tallaLia.frmAppointmentCode()
            f.FristSetting("01")
            f.Show()
            f.txtEdit.Text = "권고사항"
            Application.DoEvents()
            ' The four syllables of 권고사항 are counted as 8.
            Assert.Equal("8", f.lbValue.Text)
            ' The label must be at least as wide as the unpadded text "8" in its own font, so the
            ' count is not clipped.
            Assert.True(f.lbValue.Width >= TextRenderer.MeasureText("8", f.lbValue.Font, Size.Empty, TextFormatFlags.NoPadding).Width AndAlso Reaches(f.lbValue))
        End Using
    End Sub

    ''' <summary>구분 shows its value though the form rebuilds its list on each change: on opening from 코드, after a pick, and
    ''' after 검진구분 goes back to 01, the cancer entry kept, which 저장 then writes.</summary>
    <Fact>
    Public Sub CodeRegisterSubCategoryShowsItsValue()
        Dim shown As New List(Of String), saved As Long
        Using main = MainScreen.Open()
            OnDialog(Of tallaLia.frmCodeRegister)(
                Sub(f)
                    ' shown records the 구분 text at three points, checked in order after the form
                    ' closes.
                    shown.Add(f.cmbSubGubun.Text)
                    f.cmbSubGubun.SetValue("2")
                    shown.Add(f.cmbSubGubun.Text)
                    f.cmbGumJinGubun.SetValue("2")
                    f.cmbSubGubun.SetValue("1") ' 위암(조영)
                    f.cmbGumJinGubun.SetValue("1")
                    ' Coming back to 검진구분 1 keeps the cancer entry, which shows as "01. 위암(조영)".
                    shown.Add(f.cmbSubGubun.Text)
                    f.txtCode.EditValue = "941"
                    f.cmdSave.PerformClick()
                    ' That kept entry is stored as cr_subgubun '04' under 검진구분 '01'.
                    saved = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_cr WHERE cr_gumjingubun = '01' AND cr_subgubun = '04' AND cr_code = '941'")
                End Sub)
            main.cmdCode.PerformClick()
        End Using
        Assert.Equal({"01. 의심질환", "02. 유질환", "01. 위암(조영)"}, shown)
        Assert.Equal(1L, saved)
    End Sub
End Class
