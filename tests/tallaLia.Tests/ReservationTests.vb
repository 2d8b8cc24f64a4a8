Imports System.Reflection
Imports cspModCommon
Imports cspModComSpread.modComSpread

''' <summary>The Reservation control of the 메인화면 page.</summary>
<Collection("db")>
Public Class ReservationTests
    ''' <summary>
    ''' Chart numbers for the host's wj patients start above 7000 and grow with each Patient call,
    ''' so every test gets a chart no earlier test used. The field is shared across instances, and
    ''' the "db" collection keeps these tests from running in parallel with each other.
    ''' </summary>
    Private Shared _chart As Integer = 7000

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. It signs in to
    ''' NhisStandIn, sets the host user, and rewrites the room hours and the two doctors, so each
    ''' test starts from the same baseline.
    ''' </summary>
    Public Sub New()
        NhisStandIn.Start()
        NhisStandIn.SignIn()
        ' The user the host signs in with (InitializeMainForm's usrR).
        tallaLia.Main.MUsrR = New cspVarSetup.clsVarSetup.userRecord With {.ID = "tester"}
        ' The screening room's hours (labbase 'U' rows) and two screening doctors.
        Exec(WSREC.DBDir, "REPLACE INTO labbase (lb_index, lb_code, lb_subcode, lb_myung) VALUES ('U', '01', '0900', '검진실'), ('U', '01', '1800', '검진실')")
        ' REPLACE is used instead of INSERT so that repeating this before every test overwrites
        ' existing rows instead of failing on them. D1 and D2 are the doctors the tests book with,
        ' and their doctor_meonheo values are what the doctor filter of the day list matches.
        Exec(WSREC.DBDir, "REPLACE INTO doctor (doctor_code, doctor_ymd, doctor_myung, doctor_name, doctor_meonheo, doctor_etc2, doctor_etc4, doctor_gumjin)
VALUES ('D1', '20000101', '1진료실', '김의사', '11111', '1', '1', 1), ('D2', '20000101', '2진료실', '이의사', '22222', '1', '1', 1)")
    End Sub

    ''' <summary>A patient in the host's wj table, with the targets the insurer holds for them.</summary>
    Private Shared Function Patient(name As String, jumin As String, doctor As String, ParamArray targets As String()) As String
        ' The counter is bumped before it is used, so the first patient gets chart 7001.
        _chart += 1
        ' The jumin is embedded through Encryptsql instead of being passed as a parameter. The
        ' birthday is "19" plus the first six digits, so "8001011234567" gives "19800101".
        ' wj_jinchal holds the doctor code that Search later shows as the selected doctor.
        Exec(WSREC.DBDir, $"INSERT INTO wj (wj_chart, wj_csuname, wj_birthday, wj_jumin, wj_hptel, wj_juso, wj_jinchal)
VALUES (@chart, @name, @birth, {Encryptsql(jumin)}, '01012345678', '서울', @doctor)", New With {.chart = CStr(_chart), name, .birth = "19" & jumin.Substring(0, 6), doctor})
        ' These are the exams the insurer reports for this jumin. Search waits until one of four
        ' exam boxes is enabled, so a patient with none of those targets makes every Search run
        ' into the 15-second limit.
        NhisStandIn.Targets(jumin, targets)
        Return CStr(_chart)
    End Function

    ''' <summary>
    ''' The control is hosted full size in a visible 1400×900 form, and DoEvents lets creation and
    ''' Load finish before the test touches it. Pump is installed after Show because creating
    ''' WinForms controls can replace the thread's synchronization context. Without Pump, the
    ''' control's awaits would not resume on this thread.
    ''' </summary>
    Private Shared Function Open() As tallaLia.Reservation
        Dim f As New Form With {.Width = 1400, .Height = 900, .ShowInTaskbar = False}
        Dim r As New tallaLia.Reservation With {.Dock = DockStyle.Fill}
        f.Controls.Add(r)
        f.Show()
        Application.DoEvents()
        Threading.SynchronizationContext.SetSynchronizationContext(Pump)
        Return r
    End Function

    ''' <summary>
    ''' The control's awaits come back on the test's thread, as in the program's message loop (Mono's
    ''' WinForms context posts to the thread that made its first control, which may be another test's).
    ''' </summary>
    Private Class PumpContext : Inherits Threading.SynchronizationContext
        ''' <summary>
        ''' Post only queues the callback. Nothing runs until WaitFor drains the queue, so
        ''' continuations run on the test thread in the order they were posted.
        ''' </summary>
        Public ReadOnly Queue As New Concurrent.ConcurrentQueue(Of Action)
        Public Overrides Sub Post(d As Threading.SendOrPostCallback, state As Object)
            Queue.Enqueue(Sub() d(state))
        End Sub
    End Class
    ''' <summary>
    ''' A single shared instance: every test and every Open installs the same queue, and WaitFor
    ''' drains it.
    ''' </summary>
    Private Shared ReadOnly Pump As New PumpContext

    ''' <summary>
    ''' Polls cond while pumping both Windows messages and the Pump queue about every 20 ms. After
    ''' 15000 ms it returns silently, so a condition that never comes true shows up as a failed
    ''' assertion afterwards, not as a timeout.
    ''' </summary>
    Private Shared Sub WaitFor(cond As Func(Of Boolean))
        Dim sw = Stopwatch.StartNew()
        Dim a As Action = Nothing
        ' cond is checked before each round, so a condition that already holds costs no pumping at
        ' all.
        While Not cond() AndAlso sw.ElapsedMilliseconds < 15000
            Application.DoEvents()
            ' Drains the whole queue, including actions queued by the actions it runs, before
            ' sleeping again.
            While Pump.Queue.TryDequeue(a)
                a()
            End While
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Searches the patient with 조회 (the host's search dialog, answered with the chart) and waits for the insurer's answer.</summary>
    Private Shared Sub Search(r As tallaLia.Reservation, chart As String)
        ' PerformClick shows the search dialog modally and blocks until it closes, so the answer
        ' has to come from this timer. The timer ticks inside the dialog's modal loop, finds the
        ' dialog by its caption, puts the chart into its only TextBox and closes it with OK.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "환자 검색")
                               If dlg Is Nothing Then Return
                               ' Stopped before the dialog is filled, so a later tick cannot
                               ' answer a second dialog or a closed one.
                               t.Stop()
                               dlg.Controls.OfType(Of TextBox).Single().Text = chart
                               dlg.DialogResult = DialogResult.OK
                               ' Reinstalls Pump after the modal loop, so that the continuations
                               ' run after the dialog closes are queued where WaitFor can run
                               ' them.
                               Threading.SynchronizationContext.SetSynchronizationContext(Pump)
                           End Sub
        t.Start()
        r.BtnSearch.PerformClick()
        ' Disposed only after PerformClick returns, which is when the dialog has already been
        ' answered.
        t.Dispose()
        ' The insurer's answer arrives asynchronously. Any one of these four boxes becoming
        ' enabled is taken as the sign that it has been applied.
        WaitFor(Function() r.chk일반검진.Enabled OrElse r.chk위암조영.Enabled OrElse r.chk대장암잠혈.Enabled OrElse r.chk유방암.Enabled)
    End Sub

    ''' <summary>Searches, ticks the boxes, sets day and time and presses 예약.</summary>
    Private Shared Sub Book(r As tallaLia.Reservation, chart As String, day As Date, hhmm As String, ParamArray boxes As String())
        ' Each name in boxes is a control name searched through the whole control tree, and it
        ' must match exactly one CheckBox.
        Search(r, chart)
        For Each b In boxes
            r.Controls.Find(b, True).OfType(Of CheckBox).Single().Checked = True
        Next
        r.dateYmd.EditValue = day
        ' "HHmm" parses "1000" as 10:00 on today's date. BookingWritesTheReservationAndItsExams
        ' reads that time back from yk_yktime as "100000".
        r.Time1.EditValue = Date.ParseExact(hhmm, "HHmm", Nothing)
        r.btnYeyag.PerformClick()
    End Sub

    ''' <summary>
    ''' The yyyyMMdd form is what the assertions compare yk_ykymd and gh_ymd against.
    ''' </summary>
    Private Shared Function Ymd(d As Date) As String
        Return d.ToString("yyyyMMdd")
    End Function

    ''' <summary>
    ''' Lists the exams of the chart's bookings on that day that are not cancelled, as
    ''' "yuhyung/sebu" sorted by sebu. A booking of 생애검진, 위암(내시경) and 간암 reads {"A5/01", "D6/11",
    ''' "D1/15"}. The query joins the exam schema's exam_yk to the host's yk.
    ''' </summary>
    Private Shared Function Exams(chart As String, day As Date) As String()
        Return DatabaseModule.Query(Of String)(WSREC.DBDir, "SELECT CONCAT(ey_yuhyung, '/', ey_sebu) FROM exam.exam_yk JOIN yk ON ey_ykauto = yk_auto
WHERE yk_chart = @chart AND yk_ykymd = @ymd AND yk_dc <> '1' ORDER BY ey_sebu", New With {chart, .ymd = Ymd(day)}).ToArray()
    End Function

    ''' <summary>
    ''' Returns the first sheet row whose 차트번호 cell holds the chart. First throws if no row does,
    ''' which fails the test at that point.
    ''' </summary>
    Private Shared Function Row(sv As FarPoint.Win.Spread.SheetView, chart As String) As Integer
        Return Enumerable.Range(0, sv.RowCount).First(Function(i) CStr(CellX(sv, i, "차트번호").Value) = chart)
    End Function

    ''' <summary>A double click on a cell of the grid, as the mouse gives it.</summary>
    Private Shared Sub DoubleClick(spread As FarPoint.Win.Spread.FpSpread, row As Integer, col As Integer)
        ' DoEvents first lets pending layout and loading finish. The FpSpread here wraps a
        ' DataGridView in its private _Grid field, and calling that grid's protected
        ' OnCellMouseDoubleClick raises the same handlers a real left-button double click would.
        ' The event arguments take the column before the row.
        Application.DoEvents()
        Dim grid = CType(GetType(FarPoint.Win.Spread.FpSpread).GetField("_Grid", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spread), DataGridView)
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
            {New DataGridViewCellMouseEventArgs(col, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
    End Sub

    ''' <summary>The text the grid shows in a cell.</summary>
    Private Shared Function Shown(spread As FarPoint.Win.Spread.FpSpread, row As Integer, col As Integer) As String
        ' FormattedValue is the text after the grid's formatting. The 사유 cell holds RTF in yk_rtf,
        ' and this is how the tests see the plain text the list shows.
        Application.DoEvents()
        Dim grid = CType(GetType(FarPoint.Win.Spread.FpSpread).GetField("_Grid", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spread), DataGridView)
        Return CStr(grid(col, row).FormattedValue)
    End Function

    ''' <summary>
    ''' Reads the day sheet top to bottom and drops empty half-hour slots, leaving the charts booked
    ''' in the order they are listed.
    ''' </summary>
    Private Shared Function DayCharts(r As tallaLia.Reservation) As List(Of String)
        Dim sv = r.sprDay.ActiveSheet
        Return Enumerable.Range(0, sv.RowCount).Select(Function(i) CStr(CellX(sv, i, "차트번호").Value)).Where(Function(c) c <> "").ToList()
    End Function

    ''' <summary>
    ''' Birth "19800101" is shown as "1980·01·01", and mobile "01012345678" is split 3-4-4. The
    ''' seventh jumin digit is 1 here, and the age/sex text is expected to begin with "M". The
    ''' second Search checks that the same open form picks up the changed wj row.
    ''' </summary>
    <Fact>
    Public Sub SearchFillsTheForm()
        Dim chart = Patient("박예약", "8001011234567", "D2", "일반")
        Dim r = Open()
        Search(r, chart)
        Assert.Equal({chart, "박예약", "1980·01·01", "010-1234-5678", "서울"}, {r.txtChart.Text, r.txtName.Text, r.txtBirth.Text, r.txtNumber.Text, r.txtJuso.Text})
        Assert.StartsWith("M / ", r.txtAgeSex.Text)
        Assert.Equal("D2", CType(r.ToolDoctor.CmbGetItem().Data, tallaLia.Models.DoctorModel).Code)
        ' Without a mobile number the landline shows, a ten-digit one split 3-3-4.
        Exec(WSREC.DBDir, "UPDATE wj SET wj_hptel = '', wj_tel = '0311234567' WHERE wj_chart = @chart", New With {chart})
        Search(r, chart)
        Assert.Equal("031-123-4567", r.txtNumber.Text)
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' Three doctors sit around today: D8 stops tomorrow, D9 stopped yesterday, and D6 only starts
    ''' tomorrow. Finally removes all three, so later tests again see only D1 and D2.
    ''' </summary>
    <Fact>
    Public Sub DoctorListsKeepADoctorUntilTheStopDate()
        Exec(WSREC.DBDir, "REPLACE INTO doctor (doctor_code, doctor_ymd, doctor_jungji, doctor_name, doctor_meonheo, doctor_etc2, doctor_etc4, doctor_gumjin)
VALUES ('D8', '20000101', @tomorrow, '정의사', '88888', '1', '1', 1), ('D9', '20000101', @yesterday, '종의사', '99999', '1', '1', 1),
('D6', @tomorrow, @later, '후의사', '77777', '1', '1', 1)",
             New With {.tomorrow = Ymd(Date.Today.AddDays(1)), .yesterday = Ymd(Date.Today.AddDays(-1)), .later = Ymd(Date.Today.AddDays(30))})
        Try
            Dim codes = tallaLia.DoctorRepository.FindDoctors().Select(Function(d) d.Code).ToList()
            Assert.Contains("D8", codes)
            Assert.DoesNotContain("D9", codes)
            ' Registered only from tomorrow: not listed yet, stop date or not.
            Assert.DoesNotContain("D6", codes)
        Finally
            Exec(WSREC.DBDir, "DELETE FROM doctor WHERE doctor_code IN ('D6', 'D8', 'D9')")
        End Try
    End Sub

    ''' <summary>
    ''' Moves every doctor except D1 into doctor_kept, so only D1 remains, even though the patient's
    ''' own doctor is D2. The Finally copies them back. The ?. operators turn a missing selection
    ''' into a failed Equal instead of a NullReferenceException.
    ''' </summary>
    <Fact>
    Public Sub SearchWithOneDoctorSelectsThatDoctor()
        Dim chart = Patient("단독의", "7701011234567", "D2", "유방암")
        Exec(WSREC.DBDir, "DROP TABLE IF EXISTS doctor_kept; CREATE TABLE doctor_kept AS SELECT * FROM doctor WHERE doctor_code <> 'D1'; DELETE FROM doctor WHERE doctor_code <> 'D1'")
        Try
            Dim r = Open()
            Search(r, chart)
            Assert.Equal("D1", CType(r.ToolDoctor.CmbGetItem()?.Data, tallaLia.Models.DoctorModel)?.Code)
            r.ParentForm.Close()
        Finally
            Exec(WSREC.DBDir, "INSERT INTO doctor SELECT * FROM doctor_kept; DROP TABLE doctor_kept")
        End Try
    End Sub

    ''' <summary>
    ''' Targets 생애검진, 위암 and 간암하반기. The one 위암 target enables both stomach boxes, the 일반검진 and 간암
    ''' boxes take the target names as their text, and the four exams not listed stay disabled.
    ''' </summary>
    <Fact>
    Public Sub SearchEnablesTheExamsTheInsurerLists()
        Dim chart = Patient("최자격", "7502022345678", "D1", "생애검진", "위암", "간암하반기")
        Dim r = Open()
        Search(r, chart)
        Assert.Equal({True, True, True, True}, {r.chk일반검진.Enabled, r.chk위암조영.Enabled, r.chk위암내시경.Enabled, r.chk간암.Enabled})
        Assert.Equal({"생애검진", "간암하반기"}, {r.chk일반검진.Text, r.chk간암.Text})
        Assert.Equal({False, False, False, False}, {r.chk대장암잠혈.Enabled, r.chk유방암.Enabled, r.chk자궁경부암.Enabled, r.chk폐암.Enabled})
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' TakeMessages is called once before the booking to discard messages left from earlier, so the
    ''' later assertion sees only this booking's confirmation. The expected row has a time of 10:00
    ''' stored as "100000", doctor D1 and gubun "01". The three ticked boxes become three exam_yk
    ''' rows.
    ''' </summary>
    <Fact>
    Public Sub BookingWritesTheReservationAndItsExams()
        Dim chart = Patient("정예약", "7003031234567", "D1", "생애검진", "위암", "간암하반기")
        Dim day = Date.Today.AddDays(3)
        Dim r = Open()
        TakeMessages()
        Search(r, chart)
        r.txtSayu.Text = "공복 내원"
        For Each b In {r.chk일반검진, r.chk위암내시경, r.chk간암}
            b.Checked = True
        Next
        r.dateYmd.EditValue = day
        r.Time1.EditValue = Date.ParseExact("1000", "HHmm", Nothing)
        r.btnYeyag.PerformClick()
        Assert.Equal({"예약이 완료되었습니다..!!"}, TakeMessages())
        Assert.Equal("100000/D1/01/정예약", Scalar(Of String)(WSREC.DBDir, "SELECT CONCAT(yk_yktime, '/', yk_jinchal, '/', yk_gubun, '/', yk_suname) FROM yk WHERE yk_chart = @chart AND yk_dc <> '1'", New With {chart}))
        Assert.Equal({"A5/01", "D6/11", "D1/15"}, Exams(chart, day))
        ' The stored RTF of the 사유 (the ticked exams before the staff's note) reads back as its text.
        Using box As New RichTextBox With {.Rtf = Scalar(Of String)(WSREC.DBDir, "SELECT yk_rtf FROM yk WHERE yk_chart = @chart AND yk_dc <> '1'", New With {chart})}
            ' The staff's note "공복 내원" reads back as "공복내원", after the ticked exam names. TrimEnd
            ' drops the line feed RichTextBox leaves after the last paragraph.
            Assert.Equal("생애검진, 위암(내시경), 간암하반기, 공복내원", box.Text.TrimEnd(ChrW(10)))
        End Using
        ' An empty chart box shows that the form is cleared after a booking.
        Assert.Equal("", r.txtChart.Text)
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' The first three attempts each fail on a different rule: a past day, no box ticked (Book with
    ''' no names), and no doctor. The three messages come in that order, and no yk row is written.
    ''' Then the same day is booked twice: the second booking asks to re-book, and afterwards only
    ''' the 11:30 booking is live.
    ''' </summary>
    <Fact>
    Public Sub BookingRefusesPastDayNoExamNoDoctorAndReplacesTheSameDay()
        Dim chart = Patient("한규칙", "6804041234567", "D1", "일반", "유방암")
        Dim day = Date.Today.AddDays(4)
        Dim r = Open()
        TakeMessages()
        Book(r, chart, Date.Today.AddDays(-1), "1000", "chk유방암")
        Book(r, chart, day, "1000")
        r.chk유방암.Checked = True
        r.ToolDoctor.CmbValue = ""
        r.btnYeyag.PerformClick()
        Assert.Equal({"과거날짜로 예약은 불가능합니다.", "검사항목을 한개이상 체크해주세요.", "검진의를 확인해주세요..!!"}, TakeMessages())
        Assert.Equal(0L, Scalar(Of Long)(WSREC.DBDir, "SELECT COUNT(*) FROM yk WHERE yk_chart = @chart", New With {chart}))

        Book(r, chart, day, "1000", "chk유방암")
        Book(r, chart, day, "1130", "chk일반검진")
        Assert.Contains("오늘 일자에 예약되어 있습니다. 다시 예약 하시겠습니까?", TakeMessages())
        Assert.Equal("113000", Scalar(Of String)(WSREC.DBDir, "SELECT GROUP_CONCAT(yk_yktime) FROM yk WHERE yk_chart = @chart AND yk_dc <> '1'", New With {chart}))
        ' The replaced 10:00 booking stays as exactly one row marked yk_dc '1' instead of being
        ' deleted. Its 유방암 exam is gone, leaving the 일반검진 exam A0/01.
        Assert.Equal(1L, Scalar(Of Long)(WSREC.DBDir, "SELECT COUNT(*) FROM yk WHERE yk_chart = @chart AND yk_dc = '1'", New With {chart}))
        Assert.Equal({"A0/01"}, Exams(chart, day))
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' The patient's row is made the active cell before 예약취소. The test expects three results: the
    ''' yk row marked '1', every exam_yk row of the chart removed, and the chart gone from the day
    ''' list.
    ''' </summary>
    <Fact>
    Public Sub CancelFromTheDayList()
        Dim chart = Patient("윤취소", "7105051234567", "D1", "유방암")
        Dim day = Date.Today.AddDays(5)
        Dim r = Open()
        Book(r, chart, day, "0930", "chk유방암")
        ' The day list is read only after the date is set, so the sheet shows the booked day.
        r.dateYmd.EditValue = day
        Dim sv = r.sprDay.ActiveSheet
        sv.SetActiveCell(Row(sv, chart), 0)
        r.예약취소.PerformClick()
        Assert.Equal("1", Scalar(Of String)(WSREC.DBDir, "SELECT yk_dc FROM yk WHERE yk_chart = @chart", New With {chart}))
        Assert.Equal(0L, Scalar(Of Long)(WSREC.DBDir, "SELECT COUNT(*) FROM exam.exam_yk JOIN yk ON ey_ykauto = yk_auto WHERE yk_chart = @chart", New With {chart}))
        Assert.DoesNotContain(chart, DayCharts(r))
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' Booking a at 09:10 and b at 14:00 fills a's slot at 09:00 and b's at 14:00. 09:00 through
    ''' 18:30 in half hours gives (18.5 − 9) × 2 + 1 = 20 rows. Both booked rows keep a height of
    ''' 25, so a long reason does not make a row taller. The doctor filter matches doctor_meonheo,
    ''' so "22222" keeps only D2's patient b.
    ''' </summary>
    <Fact>
    Public Sub DayScheduleByTheRoomsHoursWithDoctorExamFilterAndTimer()
        Dim a = Patient("오일정", "6906061234567", "D1", "유방암")
        Dim b = Patient("구일정", "6907072234567", "D2", "유방암", "위암")
        Dim day = Date.Today.AddDays(6)
        Dim r = Open()
        Book(r, a, day, "0910", "chk유방암")
        ' The hospital's own program wrote a's reason as RTF (Korean as \uN?): the list shows its text, in a one-line row.
        Exec(WSREC.DBDir, "UPDATE yk SET yk_sayu = 'CT 촬영', yk_rtf = @rtf WHERE yk_chart = @a",
             New With {a, .rtf = "{\rtf1\ansi\ansicpg949\deff0{\fonttbl{\f0\fnil\fcharset129 Gulim;}}" & vbCrLf & "\viewkind4\uc1\pard\lang1042\f0\fs18 CT \u-13012?\u-14847?\par" & vbCrLf & "}"})
        Book(r, b, day, "1400", "chk유방암", "chk위암내시경")
        r.dateYmd.EditValue = day
        Dim sv = r.sprDay.ActiveSheet
        ' Half-hour rows from the room's first hour (09:00) to 30 minutes past its last (18:00).
        Assert.Equal(20, sv.RowCount)
        Assert.Equal({"09:00", "18:30", "09:00", "14:00"}, {sv.RowHeader.Cells(0, 0).Value, sv.RowHeader.Cells(19, 0).Value,
                     sv.RowHeader.Cells(Row(sv, a), 0).Value, sv.RowHeader.Cells(Row(sv, b), 0).Value}.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"09:10", "오일정", "1진료실", "CT 촬영"}, {CStr(CellX(sv, Row(sv, a), "시간").Value), CStr(CellX(sv, Row(sv, a), "이름").Value), CStr(CellX(sv, Row(sv, a), "진료실").Value), Shown(r.sprDay, Row(sv, a), sv.Columns("사유").Index)})
        Assert.Equal({"유방암, 위암(내시경)", "25", "25"}, {Shown(r.sprDay, Row(sv, b), sv.Columns("사유").Index), CStr(sv.Rows(Row(sv, a)).Height), CStr(sv.Rows(Row(sv, b)).Height)})
        r.ToolCalJinchal.CmbValue = "22222"
        Assert.Equal({b}, DayCharts(r))
        r.ToolCalJinchal.CmbValue = ""
        Assert.Equal({a, b}, DayCharts(r))
        ' The exam filter keeps the bookings that hold that exam: 위암(내시경), then 위암(조영).
        r.ToolGumjin.CmbValue = "4"
        Assert.Equal({b}, DayCharts(r))
        r.ToolGumjin.CmbValue = "3"
        Assert.Empty(DayCharts(r))
        r.ToolGumjin.CmbValue = ""
        ' The status filter: a booking checked in (yk_check '1') is 접수완료, the other 접수대기.
        Exec(WSREC.DBDir, "UPDATE yk SET yk_check = '1' WHERE yk_chart = @b", New With {b})
        r.ToolStatuts.GetCmb.SelectedIndex = 1
        Assert.Equal({"접수완료", b}, {r.ToolStatuts.GetCmb.Text, DayCharts(r).Single()})
        r.ToolStatuts.GetCmb.SelectedIndex = 2
        Assert.Equal({"접수대기", a}, {r.ToolStatuts.GetCmb.Text, DayCharts(r).Single()})
        r.ToolStatuts.CmbValue = ""
        ' The timer reloads: a booking cancelled elsewhere leaves the list.
        Exec(WSREC.DBDir, "UPDATE yk SET yk_dc = '1' WHERE yk_chart = @a", New With {a})
        ' Timer's protected OnTick is called through reflection to raise Tick at once instead of
        ' waiting for the interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(r.Timer1, {EventArgs.Empty})
        Assert.Equal({b}, DayCharts(r))
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' month is the first day of the month two ahead. (10 − DayOfWeek) Mod 7 moves to its first
    ''' Wednesday: a month starting on Monday (1) gives 9 Mod 7 = 2, the 3rd, and one starting on
    ''' Wednesday gives 0. The holiday is set on the Thursday after it, and the two btnNext clicks
    ''' move from the current month to this one.
    ''' </summary>
    <Fact>
    Public Sub MonthCalendarShowsHolidaysAndBookings()
        Dim c = Patient("월간예", "7208081234567", "D1", "유방암")
        Dim month = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(2)
        Dim day = month.AddDays((10 - month.DayOfWeek) Mod 7)
        Exec(WSREC.DBDir, "REPLACE INTO gh (gh_saup, gh_ymd) VALUES ('01', @ymd)", New With {.ymd = Ymd(day.AddDays(1))})
        Dim r = Open()
        Book(r, c, day, "1000", "chk유방암")
        r.TabTop.SelectedPageIndex = 1
        r.btnNext.PerformClick()
        r.btnNext.PerformClick()
        Assert.Equal($"{month.Year}년{month.Month}월", r.lbYmd.Text)
        Dim sv = r.sprSchedule.ActiveSheet
        ' Each day block is four columns wide, so only columns 0, 4, …, 24 are searched for the
        ' heading cell whose Tag is the yyyyMMdd string. The heading shows the room at +1 and the
        ' count at +2, and the row below shows the time, the name and the status.
        Dim at = Function(d As Date) Enumerable.Range(0, sv.RowCount).SelectMany(Function(i) Enumerable.Range(0, 7).Select(Function(k) (i, k * 4))).
                     First(Function(p) TypeOf sv.Cells(p.Item1, p.Item2).Tag Is String AndAlso CStr(sv.Cells(p.Item1, p.Item2).Tag) = Ymd(d))
        Dim cell = at(day)
        Assert.Equal({"검진실", "1명", "10:00", "월간예", "대기"}, {sv.Cells(cell.Item1, cell.Item2 + 1).Value, sv.Cells(cell.Item1, cell.Item2 + 2).Value,
                     sv.Cells(cell.Item1 + 1, cell.Item2).Value, sv.Cells(cell.Item1 + 1, cell.Item2 + 1).Value, sv.Cells(cell.Item1 + 1, cell.Item2 + 2).Value}.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal(Color.Blue, sv.Cells(cell.Item1, cell.Item2 + 2).ForeColor)
        ' Wednesday in black, the holiday after it in red.
        Assert.Equal({Color.Black, Color.Red}, {sv.Cells(cell.Item1, cell.Item2).ForeColor, sv.Cells(at(day.AddDays(1)).Item1, at(day.AddDays(1)).Item2).ForeColor})
        ' 예약취소 on a day's heading cancels nothing.
        sv.SetActiveCell(cell.Item1, cell.Item2)
        r.예약취소.PerformClick()
        Assert.Equal(1L, Scalar(Of Long)(WSREC.DBDir, "SELECT COUNT(*) FROM yk WHERE yk_chart = @c AND yk_dc <> '1'", New With {c}))
        ' btnPost moves back one month, and btnToday returns to the current month from anywhere.
        r.btnPost.PerformClick()
        Assert.Equal($"{month.AddMonths(-1).Year}년{month.AddMonths(-1).Month}월", r.lbYmd.Text)
        r.btnToday.PerformClick()
        Assert.Equal($"{Date.Today.Year}년{Date.Today.Month}월", r.lbYmd.Text)
        r.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' The later day is booked first, so the history shows both bookings with the opened day listed
    ''' first. The wait is on 위암내시경 because the insurer's targets enable it only after the reopened
    ''' booking's search has been answered.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickOpensTheBookingWithItsExamsAndHistory()
        Dim d = Patient("재열람", "7309091234567", "D2", "위암", "유방암")
        Dim day = Date.Today.AddDays(7)
        Dim r = Open()
        Book(r, d, day.AddDays(1), "0900", "chk유방암")
        Book(r, d, day, "1030", "chk위암조영", "chk유방암")
        Assert.Equal("위암(조영), 유방암", Scalar(Of String)(WSREC.DBDir, "SELECT yk_sayu FROM yk WHERE yk_chart = @d AND yk_ykymd = @ymd", New With {d, .ymd = Ymd(day)}))
        r.dateYmd.EditValue = day
        DoubleClick(r.sprDay, Row(r.sprDay.ActiveSheet, d), 0)
        WaitFor(Function() r.chk위암내시경.Enabled)
        Assert.Equal({d, "재열람", "10:30", "D2"}, {r.txtChart.Text, r.txtName.Text, CDate(r.Time1.EditValue).ToString("HH:mm"), CType(r.ToolDoctor.CmbGetItem().Data, tallaLia.Models.DoctorModel).Code})
        Assert.Equal({True, True, False, False}, {r.chk위암조영.Checked, r.chk유방암.Checked, r.chk위암내시경.Checked, r.chk일반검진.Checked})
        Dim hsv = r.sprHistory.ActiveSheet
        Assert.Equal({Ymd(day), Ymd(day.AddDays(1))}, Enumerable.Range(0, hsv.RowCount).Select(Function(i) CStr(CellX(hsv, i, "예약일자").Value).Replace("-", "")).ToArray())
        r.ParentForm.Close()
    End Sub

    ''' <summary>A booking opened from the day list or the month grid keeps its own 사유, and no exam ticked
    ''' before the form was cleared or another booking opened is added to the next 사유.</summary>
    <Fact>
    Public Sub ReasonNamesOnlyTheExamsOfThisBooking()
        Dim p = Patient("앞사유", "6610101234567", "D1", "생애검진", "위암")
        Dim q = Patient("뒤사유", "6711112234567", "D1", "유방암")
        Dim day = Date.Today.AddDays(8)
        Dim sayu = Function(c As String) Scalar(Of String)(WSREC.DBDir, "SELECT yk_sayu FROM yk WHERE yk_chart = @c AND yk_dc <> '1'", New With {c})
        Dim r = Open()
        Book(r, p, day, "0900", "chk일반검진")
        r.dateYmd.EditValue = day
        DoubleClick(r.sprDay, Row(r.sprDay.ActiveSheet, p), 0)
        WaitFor(Function() r.chk일반검진.Text = "생애검진")
        r.btnYeyag.PerformClick()
        Book(r, q, day, "1000", "chk유방암")
        Assert.Equal({"생애검진", "유방암"}, {sayu(p), sayu(q)})
        Search(r, p)
        r.chk위암내시경.Checked = True
        r.TabTop.SelectedPageIndex = 1
        For i = 1 To day.Month - Date.Today.Month + 12 * (day.Year - Date.Today.Year)
            r.btnNext.PerformClick()
        Next
        Dim sv = r.sprSchedule.ActiveSheet
        Dim cell = Enumerable.Range(0, sv.RowCount).SelectMany(Function(i) Enumerable.Range(0, sv.ColumnCount).Select(Function(k) (i, k))).
            First(Function(c) TryCast(sv.Cells(c.Item1, c.Item2).Tag, tallaLia.Models.YkModel)?.Chart = p)
        DoubleClick(r.sprSchedule, cell.Item1, cell.Item2)
        WaitFor(Function() r.chk위암조영.Enabled)
        r.chk위암조영.Checked = True
        r.btnYeyag.PerformClick()
        Assert.Equal("위암(조영), 생애검진", sayu(p))
        r.ParentForm.Close()
    End Sub

    ''' <summary>Booking the same day again with no doctor chosen is refused before the day's booking is cancelled.</summary>
    <Fact>
    Public Sub RebookingWithoutADoctorKeepsTheBooking()
        Dim chart = Patient("의사무", "6512121234567", "D1", "유방암")
        Dim day = Date.Today.AddDays(9)
        Dim r = Open()
        Book(r, chart, day, "1000", "chk유방암")
        TakeMessages()
        Search(r, chart)
        r.chk유방암.Checked = True
        r.ToolDoctor.CmbValue = ""
        r.dateYmd.EditValue = day
        r.Time1.EditValue = Date.ParseExact("1100", "HHmm", Nothing)
        r.btnYeyag.PerformClick()
        Assert.Equal({"D3/06"}, Exams(chart, day))
        Assert.Equal({"검진의를 확인해주세요..!!"}, TakeMessages())
        r.ParentForm.Close()
    End Sub

    ''' <summary>The day list prints as 건강검진 예약현황, with today's 출력일자 and its bookings (the PDF printer's page).</summary>
    <Fact>
    Public Sub PrintPrintsTheDaySchedule()
        Dim chart = Patient("인쇄예", "6409091234567", "D1", "유방암")
        Dim day = Date.Today.AddDays(10)
        Dim r = Open()
        Book(r, chart, day, "1030", "chk유방암")
        r.dateYmd.EditValue = day
        Dim since = Date.Now.AddSeconds(-1)
        r.Print(True)
        r.ParentForm.Close()
        Dim text = PrintedText(since, "인쇄예")
        Assert.Contains("건강검진 예약현황", text)
        Assert.Contains("출력일자 " & Date.Today.ToString("yyyy-MM-dd"), text)
        Assert.Matches($"10:30\s+내원 전\s+대기\s+{chart}\s+인쇄예", text)
    End Sub

    ''' <summary>On the screen: the month view's heading shows, as wide as its "yyyy년M월", inside its bar.</summary>
    <Fact>
    Public Sub MonthHeadingShowsTheWholeMonth()
        Dim r = Open()
        r.TabTop.SelectedPageIndex = 1
        Application.DoEvents()
        Dim heading = r.lbYmd
        Assert.True(heading.Visible AndAlso heading.Width >= TextRenderer.MeasureText(heading.Text, heading.Font, Size.Empty, TextFormatFlags.NoPadding).Width AndAlso
                    heading.Right <= heading.Parent.ClientSize.Width, heading.Text)
        r.ParentForm.Close()
    End Sub
End Class
