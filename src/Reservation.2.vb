' Drives a health-screening reservation screen: a patient search fills the form, and the checked
' exam boxes plus a chosen date, time and doctor are saved as one booking with one exam row per
' checked item. A month calendar sheet is drawn week by week. In it each day uses a four-column
' group: the day number, a labbase name holding that day's bookings in its Tag, and the booking
' count. The constructor runs setup, loads data and starts a timer whose ticks reload the data.
' Clear resets the form after each search and after each successful booking, and leaves the exam
' boxes disabled.
Imports tallaLia.Models
Imports cspModCommon
Imports cspModels.Exam
Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports FarPoint.Win.Spread

Imports System.ComponentModel
Imports System.Data.Common
Imports System.Drawing.Drawing2D

Imports System.Threading.Thread

Partial Public Class Reservation
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        If LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        ' The designer check above stops before this point, so the designer never runs setup,
        ' loading or the timer. Setup comes before the first load, and the timer starts last, so
        ' each tick repeats that load.
        FristSetting()
        LoadData()
        StartTimer()
    End Sub

    Private ReadOnly Property Sv As SheetView
        Get
            Return sprSchedule.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property DSv As SheetView
        Get
            Return sprDay.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property HSv As SheetView
        Get
            Return sprHistory.ActiveSheet
        End Get
    End Property

    ''' <summary>
    ''' Maps the selected top tab to an index by its page name: 1 for the page named Tab월간, 0 for
    ''' any other page.
    ''' </summary>
    Private Readonly Property TabPageIndex As Integer
        Get
            Dim Result As Integer

            Select Case TabTop.SelectedPage.Name
                Case "Tab월간"
                    Result = 1
                Case Else
                    Result = 0
            End Select

            Return Result
        End Get
    End Property

    Private Sub FristSetting()
        SpreadSetting()
        Clear()
        dateYmd.EditValue = Date.Now
        lbYmd.Text = $"{Date.Now.Year}년{Date.Now.Month}월"
        SetComboboxDoctor()
        cmbyuhung.SelectedIndex = 0
        ToolCalJinchal.CmbValue = ""
        ToolStatuts.CmbValue = ""
        ToolGumjin.CmbValue = ""
        TabTop.SelectedPageIndex = 0
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' When the interval has been widened, the next tick puts DefaultInterval (15 s) back
        ' before reloading, so a widened interval lasts one period.
        If isExtended Then
            Timer1.Interval = DefaultInterval
            isExtended = False
        End If
        LoadData()
    End Sub

    Private Sub StartTimer(Optional change As Boolean = False)
        ' The interval is reset to the default on every start.
        Timer1.Interval = DefaultInterval
        Timer1.Start()
    End Sub

    Private Sub SetComboboxDoctor()
        ' Each exam entry carries "yuhyung,sebu" as its data, the same pairs ProcessReservation
        ' writes for the checkboxes; for example 위암(내시경) is D1 with sebu 15.
        ToolGumjin.AddCmbItem("", "※ 전체 ※", "")
        ToolGumjin.AddCmbItem("1", "일반검진", "A0,01")
        ToolGumjin.AddCmbItem("2", "생애검진", "A5,01")
        ToolGumjin.AddCmbItem("3", "위암(조영)", "D1,04")
        ToolGumjin.AddCmbItem("4", "위암(내시경)", "D1,15")
        ToolGumjin.AddCmbItem("5", "대장암(잠혈)", "D2,05")
        ToolGumjin.AddCmbItem("6", "대장암(내시경)", "D2,17")
        ToolGumjin.AddCmbItem("7", "유방암", "D3,06")
        ToolGumjin.AddCmbItem("8", "자궁경부암", "D5,07")
        ToolGumjin.AddCmbItem("9", "간암상반기", "D4,08")
        ToolGumjin.AddCmbItem("10", "간암하반기", "D6,11")
        ToolGumjin.AddCmbItem("11", "폐암", "D7,09")
        ' ToolDoctor is the list whose selected DoctorModel becomes the booking's Jinchal in
        ' ProcessReservation.
        AddItemsDoctors(ToolCalJinchal.GetCmb, True)
        AddItemsDoctors(ToolDoctor.GetCmb, False)
        ToolStatuts.AddCmbItem("", "※ 전체 ※", "")
        ' "1" keeps the bookings with yk_check "1", which the lists show as 접수 (내원완료).
        ToolStatuts.AddCmbItem("1", "접수완료", "")
        ToolStatuts.AddCmbItem("2", "접수대기", "")
    End Sub

    Private Sub SpreadSetting()
        SpreadHeaderSpan()
    End Sub

    Private Sub SpreadHeaderSpan()
        With Sv
            ' Header row 0 gets seven spans of four columns, one per weekday; i = 2 covers columns
            ' 8–11. DrawCalendar's column loop relies on this 28-column layout.
            For i As Integer = 0 To 6
                .AddColumnHeaderSpanCell(0, i * 4, 1, 4)
            Next
        End With
    End Sub

    Private ReadOnly Property Ymd As String
        Get
            ' Returns empty when the editor has no valid date. Callers compare this string
            ' directly, and the fixed-width yyyyMMdd form keeps lexical order equal to date order.
            If dateYmd.EditValue IsNot Nothing AndAlso IsDate(dateYmd.EditValue) Then
                Return CDate(dateYmd.EditValue).ToString("yyyyMMdd")
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Private ReadOnly Property Time As String
        Get
            ' HHmm, or empty without a valid time; ProcessReservation appends "00" to make HHmmss.
            If Time1.EditValue IsNot Nothing AndAlso IsDate(Time1.EditValue) Then
                Return CDate(Time1.EditValue).ToString("HHmm")
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Private ReadOnly Property YmdNow As String
        Get
            Return Date.Now.ToString("yyyyMMdd")
        End Get
    End Property

    Private ReadOnly Property TimeNow As String
        Get
            ' Six digits including seconds; btnYeyag compares only its first four against Time.
            Return Date.Now.ToString("HHmmss")
        End Get
    End Property

    Private Function LoadPatient()
        ' BtnSearch treats a Nothing result as no patient chosen and changes nothing.
        Dim Result = Ref.CspSeek.PatientSearch("")
        Return Result
    End Function

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Dim patient = LoadPatient()
        If patient Is Nothing Then Exit Sub
        Clear()
        ' The column list asks for wj_jumin through Decryptsql; the age and sex below are both
        ' derived from that jumin value.
        Dim model = WjData.GetModel(patient.Chart, $"wj_csuname, wj_birthday, {Decryptsql("wj_jumin", "wj_jumin")}, wj_tel, wj_post, wj_bunji, wj_juso, wj_jinchal, wj_hptel", Nothing, False)
        txtChart.Text = patient.Chart
        txtName.Text = model.csuname
        txtBirth.Text = sFormat(model.birthday, "0000·00·00")
        ' Age is the first three characters of NaiGaesan's result for today's date, parsed as an
        ' integer.
        Dim Age As Integer = ParseInteger(Strings.Left(NaiGaesan(Date.Today.ToString("yyyyMMdd"), model.jumin), 3))
        Dim SEX As String = sexSeek(model.jumin)
        txtAgeSex.Text = $"{SEX} / {Age} 세"
        ' The mobile number is preferred and the landline used only when it is empty, the same
        ' rule ProcessReservation applies to HpTel.
        txtNumber.Text = If(IsEmpty(model.hptel), FormatPhoneNumber(model.tel), FormatPhoneNumber(model.hptel))
        txtJuso.Text = $"{model.juso}"
        txtSebuJuso.Text = $"{model.bunji}"
        cmbyuhung.SelectedIndex = 0
        SeletedDoctor(model.jinchal)
        LoadGumsaAPI(model)
    End Sub

    Private Sub Clear()
        ' Emptying the history sheet and CheckedItems drops anything still shown for the previous
        ' patient.
        HSv.RowCount = 0
        txtName.Text = ""
        txtChart.Text = ""
        txtBirth.Text = ""
        txtAgeSex.Text = ""
        txtNumber.Text = ""
        txtJuso.Text = ""
        txtSebuJuso.Text = ""
        txtSayu.Text = ""
        CheckedItems.Clear()
        cmbyuhung.SelectedIndex = 0

        chk일반검진.Checked = False
        ' The text goes back to 일반 because ProcessReservation reads this text to choose between A5
        ' and A0.
        chk일반검진.Text = "일반"
        chk위암조영.Checked = False
        chk위암내시경.Checked = False
        chk대장암잠혈.Checked = False
        chk대장암내시경.Checked = False
        chk유방암.Checked = False
        chk자궁경부암.Checked = False
        chk폐암.Checked = False
        chk간암.Checked = False

        ToolDoctor.CmbValue = Nothing
        ' The exam boxes end disabled, and a booking still needs at least one of them checked.
        IsCheckboxEnabled(False)
    End Sub

    Private Function AreAllCheckboxesChecked() As Boolean
        ' Returns True when at least one of the nine exam boxes is checked, stopping at the first
        ' one found.
        Return chk일반검진.Checked OrElse
        chk위암조영.Checked OrElse
        chk위암내시경.Checked OrElse
           chk대장암잠혈.Checked OrElse
           chk대장암내시경.Checked OrElse
           chk유방암.Checked OrElse
           chk자궁경부암.Checked OrElse
           chk폐암.Checked OrElse
           chk간암.Checked
    End Function

    Private Sub IsCheckboxEnabled(isEnabled As Boolean)
        chk일반검진.Enabled = isEnabled
        chk위암조영.Enabled = isEnabled
        chk위암내시경.Enabled = isEnabled
        chk대장암잠혈.Enabled = isEnabled
        chk대장암내시경.Enabled = isEnabled
        chk유방암.Enabled = isEnabled
        chk자궁경부암.Enabled = isEnabled
        chk폐암.Enabled = isEnabled
        chk간암.Enabled = isEnabled
    End Sub

    Private Sub CheckboxClear()
        ' Does the same checkbox reset as Clear, but leaves the patient fields and the boxes'
        ' enabled state untouched.
        CheckedItems.Clear()
        chk일반검진.Checked = False
        chk일반검진.Text = "일반"
        chk위암조영.Checked = False
        chk위암내시경.Checked = False
        chk대장암잠혈.Checked = False
        chk대장암내시경.Checked = False
        chk유방암.Checked = False
        chk자궁경부암.Checked = False
        chk폐암.Checked = False
        chk간암.Checked = False
    End Sub

    Private Sub btnYeyag_Click(sender As Object, e As EventArgs) Handles btnYeyag.Click
        Dim chart As String = txtChart.Text

        If IsEmpty(chart) Then
            Msg("차트번호가 없습니다. 수검자를 조회 해주세요..!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' Plain string comparison of yyyyMMdd values. An empty Ymd sorts before any date, so a
        ' missing date is also refused here.
        If YmdNow > Ymd Then
            Msg("과거날짜로 예약은 불가능합니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' Same-day bookings compare HHmm. At 14:05 the current value is "1405", so a chosen "1330"
        ' is refused; an empty Time is refused the same way.
        If YmdNow = Ymd AndAlso Strings.Left(TimeNow, 4) > Time Then
            Msg("과거시간 예약은 불가능합니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        If Not AreAllCheckboxesChecked() Then
            Msg("검사항목을 한개이상 체크해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim resdult = ProcessReservation(chart)

        ' CBool is needed because ProcessReservation declares no return type. The form is cleared
        ' and reloaded only after a True result.
        If CBool(resdult) Then
            Clear()
            LoadData()
            Msg("예약이 완료되었습니다..!!", MessageBoxButtons.OK, 1, "")
        End If
    End Sub

    Private Function ProcessReservation(chart As String)
        ' The doctor comes from the data of ToolDoctor's selected item. Without one, focus moves
        ' there and nothing is written.
        Dim selectedDoctor As DoctorModel = ToolDoctor.CmbGetItem.Data
        If selectedDoctor Is Nothing Then
            ToolDoctor.cmb.Focus()
            Msg("검진의를 확인해주세요..!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        ' An existing booking for this chart on the chosen date is either replaced or kept. On
        ' Yes, UpdateDc runs on it and its exam rows for that date are deleted before the new
        ' booking is written; on No the whole reservation stops.
        If YkRepository.IsExist(Ymd, chart) Then
            If Msg("오늘 일자에 예약되어 있습니다. 다시 예약 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                Dim model = YkRepository.Find(Ymd, chart)
                YkRepository.UpdateDc(model)
                ExamYkRepository.Delete(model.Auto, Ymd)
            Else
                Return False
            End If
        End If

        Dim wjItem = WjData.GetModel(chart, $"wj_csuname, wj_birthday, {Decryptsql("wj_jumin", "wj_jumin")}, wj_tel, wj_post, wj_bunji, wj_juso, wj_jinchal, wj_hptel", Nothing, False)

        ' The booking takes the doctor chosen in ToolDoctor rather than the patient's stored one.
        Dim ykItem As New YkModel() With {
            .SuName = wjItem.csuname,
            .Chart = chart,
            .Sayu = txtSayu.Text,
            .RTF = txtSayu.Rtf,
            .Ymd = Ymd,
            .Time = Time & "00",
            .Dymd = YmdNow,
            .Dtime = TimeNow,
            .UserName = Main.MUsrR.ID,
            .Jinchal = selectedDoctor.Code,
            .HpTel = If(IsEmpty(wjItem.hptel), wjItem.tel, wjItem.hptel),
            .Juso = wjItem.juso,
            .SebuJuso = wjItem.bunji
        }
        ' Gubun is the labbase code that UpdateCellColors passes to FindOfList, so the calendar
        ' counts bookings under this same code.
        Dim labbase = LabbaseRepository.FindByGumjin
        ykItem.Gubun = labbase.Code
        ' YuHyung is copied from the patient's latest bh record up to the booking date.
        Dim bhItem = BhData.GetModel_LastYmd(ykItem.Chart, ykItem.Ymd, " * ")
        ykItem.YuHyung = bhItem.yuhyung
        ' The booking is saved before its exam rows, which link to it through ykItem.Auto.
        YkRepository.Save(ykItem)

        ' Keyed by sebu code with the yuhyung code as value. Every box adds a distinct key, so Add
        ' cannot collide: both 위암 boxes share D1 but use keys 04 and 15.
        Dim selectedItems As New Dictionary(Of String, String)

        If chk일반검진.Checked Then
            ' Box text 생애검진 selects A5; any other text, such as 일반 after Clear, selects A0.
            selectedItems.Add("01", If(chk일반검진.Text = "생애검진", "A5", "A0"))
        End If

        If chk위암조영.Checked Then
            selectedItems.Add("04", "D1")
        End If

        If chk위암내시경.Checked Then
            selectedItems.Add("15", "D1")
        End If

        If chk대장암잠혈.Checked Then
            selectedItems.Add("05", "D2")
        End If

        If chk대장암내시경.Checked Then
            selectedItems.Add("17", "D2")
        End If

        If chk유방암.Checked Then
            selectedItems.Add("06", "D3")
        End If

        If chk자궁경부암.Checked Then
            selectedItems.Add("07", "D5")
        End If

        If chk폐암.Checked Then
            selectedItems.Add("09", "D7")
        End If

        If chk간암.Checked Then
            ' The liver entry depends on the box text: 간암상반기 gives 08/D4 and 간암하반기 gives 11/D6.
            ' Any other text adds no row for that box.
            If chk간암.Text = "간암상반기" Then
                selectedItems.Add("08", "D4")
            End If
            If chk간암.Text = "간암하반기" Then
                selectedItems.Add("11", "D6")
            End If
        End If

        ' Writes one ExamYk row per dictionary entry, with the current user as both insert and
        ' update user.
        For Each item As KeyValuePair(Of String, String) In selectedItems
            Dim sebu = item.Key
            Dim yuhyung = item.Value
            ExamYkRepository.Save(New ExamYkModel() With {
                .YkAuto = ykItem.Auto,
                .Ymd = Ymd,
                .Yuhyung = yuhyung,
                .Sebu = sebu,
                .InUser = Main.MUsrR.ID,
                .UpUser = Main.MUsrR.ID
            })
        Next

        Return True
    End Function

    Private _isLoaded As Boolean = False
    Private _notEnvent As Boolean = False
    ''' <summary>
    ''' Timer intervals in milliseconds: 15000 is 15 s and 30000 is 30 s.
    ''' </summary>
    Private DefaultInterval As Integer = 15000
    Private ExtendedInterval As Integer = 30000
    Private isExtended As Boolean = False
    Private Sub CalendarControl1_EditValueChanged(sender As Object, e As EventArgs)
        If Not _isLoaded Then Exit Sub
    End Sub

    Private Sub Reservation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
    End Sub

    Private Sub DrawCalendar(NowDate As DateTime)
        ' GetStartDate returns the day before the first cell, because the inner loop adds a day
        ' before drawing each cell.
        Dim DayOfStart = GetStartDate(NowDate) '달력 현재날짜
        Dim holidayList = GhRepository.FindbyYmd(Format(NowDate, "yyyyMM"))
        Dim labbase = LabbaseRepository.FindByGumjin

        ' Old values and tags are wiped and recorded extra rows removed before the week blocks are
        ' redrawn.
        ClearCellColors()
        RemoveExtraRows()

        ' A week block starts every 7 + rowcounts rows. Only the first row of each block gets the
        ' top border and the day cells.
        For i As Integer = 0 To Sv.RowCount - 1 Step 7 + rowcounts
            SetRowBorders(i)

            ' col takes 0, 4, 8 … 24: seven day groups matching the header spans.
            For col = 0 To 27 Step 4
                DayOfStart = DayOfStart.AddDays(1)

                ' Days from the adjacent months are drawn grey and get no holiday colouring.
                If Format(NowDate, "yyyyMM") <> Format(DayOfStart, "yyyyMM") Then
                    SetCellStyle(i, col, DayOfStart, Color.Gray)
                Else
                    SetCellStyle(i, col, DayOfStart, Color.Black)
                    SetCellHolidayColor(i, col, DayOfStart, holidayList)
                End If

                ' Booking counts are filled for every cell, including adjacent-month days.
                UpdateCellColors(Format(DayOfStart, "yyyyMMdd"), labbase, i, col)
            Next
        Next
    End Sub

    Private Sub DrawTime()

        For i As Integer = 0 To DSv.RowCount - 1

        Next
    End Sub

    Private OriginalRowList As New List(Of Integer)

    Private Sub RemoveExtraRows()
        If OriginalRowList Is Nothing OrElse OriginalRowList.Count <= 0 Then Return
        ' Walks the list from its last entry to its first. When rows were recorded in ascending
        ' order, removing a higher row never shifts a lower one still to be removed. Indices at or
        ' past the current RowCount are skipped.
        For i As Integer = OriginalRowList.Count - 1 To 0 Step -1
            Dim row = OriginalRowList(i)

            If row < Sv.RowCount Then
                Sv.RemoveRows(row, 1)
            End If
        Next

        ' Emptied so a later redraw does not remove the same rows again.
        OriginalRowList.Clear()
    End Sub

    Private Sub ClearCellColors()
        ' Resetting every cell clears the previous month's day numbers, booking lists in Tag, and
        ' colours before the redraw.
        For r As Integer = 0 To Sv.RowCount - 1
            For c As Integer = 0 To Sv.ColumnCount - 1
                Sv.Cells(r, c).Value = Nothing
                Sv.Cells(r, c).Tag = Nothing
                Sv.Cells(r, c).BackColor = Color.White
                Sv.Cells(r, c).ForeColor = Color.Black

            Next
        Next
    End Sub

    Private Sub SetRowBorders(Row As Integer)
        ' Only the top side is set: a 1 px solid grey (100,100,100) line that separates week
        ' blocks.
        Sv.Rows(Row).Border = New FarPoint.Win.ComplexBorder(Nothing, New FarPoint.Win.ComplexBorderSide(System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer)), 1, System.Drawing.Drawing2D.DashStyle.Solid), Nothing, Nothing)
    End Sub

    Public rTxt As New RichTextBox
    Private currentDate As Date = Date.Today
    ''' <summary>
    ''' Emptied by both Clear and CheckboxClear.
    ''' </summary>
    Private CheckedItems As New List(Of String)

    ''' <summary>
    ''' Fills a day's group: col+1 holds the labbase name with the booking list in its Tag, and
    ''' col+2 holds the count. Three bookings show "3명" in blue; none shows "0명" in grey
    ''' (153,153,153).
    ''' </summary>
    Public Sub UpdateCellColors(sDate As String, lb As LabbaseModel, Row As Integer, Col As Integer)
        If lb Is Nothing Then Return

        ' Returns the bookings for that yyyyMMdd date under the labbase code.
        Dim lst = YkRepository.FindOfList(sDate, lb?.Code)

        Sv.Cells(Row, Col + 1).Value = lb?.Myung
        Sv.Cells(Row, Col + 1).Tag = lst

        Sv.Cells(Row, Col + 2).Value = $"{lst.Count}명"

        Dim cellColor = If(lst.Count = 0, Color.FromArgb(153, 153, 153), Color.Blue)
        SetCellForeColor(Sv, Row, Col + 1, cellColor)
        SetCellForeColor(Sv, Row, Col + 2, cellColor)

    End Sub

    Private Sub SetCellForeColor(Sv As Object, row As Integer, col As Integer, cellColor As Color)
        ' The sheet parameter is typed Object, so this call is late-bound. The parameter hides the
        ' Sv property, so the sheet passed in is the one coloured.
        Sv.Cells(row, col).ForeColor = cellColor
    End Sub

    Private Function GetStartDate(NowDate As DateTime) As DateTime
        ' Weekday with 1 counts Sunday = 1 … Saturday = 7. Subtracting it from the 1st gives the
        ' Saturday before the week holding the 1st. For example, a 1st on Wednesday gives 4, so
        ' after the +1 in DrawCalendar the grid starts on the Sunday three days earlier; a 1st on
        ' Sunday starts the grid on the 1st itself.
        Dim DayofWeekF = Weekday(CDate(Format(NowDate, "yyyy-MM-01")), 1)
        Dim DayofCalenA = DateAdd("d", -DayofWeekF, Format(NowDate, "yyyy-MM-01"))

        Return DayofCalenA
    End Function

    Private Sub SetCellStyle(Row As Integer, col As Integer, sDay As DateTime, textColor As Color)
        With Sv
            ' Shows the day number and keeps the full yyyyMMdd in the Tag.
            .Cells(Row, col).Value = sDay.Day
            .Cells(Row, col).Tag = Format(sDay, "yyyyMMdd")
            .Cells(Row, col).Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold)
            .Cells(Row, col).ForeColor = textColor
            ' Left and top borders go on every day group except the first, whose left edge is the
            ' sheet's own edge.
            If col <> 0 Then .Cells(Row, col).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer)), 1, System.Drawing.Drawing2D.DashStyle.Solid), New FarPoint.Win.ComplexBorderSide(System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer)), 1, System.Drawing.Drawing2D.DashStyle.Solid), Nothing, Nothing)
        End With
    End Sub

End Class
