' Shows reservations in two views of the Reservation control: a day grid (DSv) that lists bookings
' in fixed time slots, and a month calendar (Sv) with bookings written under each date cell.
' LoadData picks the view from TabPageIndex and is run by date changes and by the month navigation
' buttons. Both views get their rows from GetFilterYkList, which applies the status combo and the
' exam combo filters. Double-clicking a booking in the calendar fills the detail form from it. The
' views share currentDate, _docCode, OriginalRowList and the rTxt control that re-renders RTF
' reasons.
Imports System.Globalization
Imports cspModCommon
Imports cspModCommon.DoctorData
Imports cspModCommon.PatientData
Imports cspModCommon.WebNaver
Imports cspModComSpread
Imports cspModels.Exam
Imports tallaLia.Models
Imports cspModels
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports cspModels.Labbase
Imports cspModels.Mcode
Imports cspModels.MCode.Pack
Imports DevExpressLib.CheckedComboBoxEditL
Imports FarPoint.Win
Partial Public Class Reservation
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Colours a calendar cell's text from sDate: red when the date matches any entry of ghList or
    ''' is a Sunday, blue on a Saturday, black otherwise.
    ''' </summary>
    Private Sub SetCellHolidayColor(Row As Integer, Col As Integer, sDate As Date, ghList As List(Of GhModel))
        Dim isHoliday As Boolean = ghList.Any(Function(gh) gh.Date = sDate)
        With Sv
            ' Weekday counts Sunday as 1 and Saturday as 7 by default, and the ghList test comes
            ' first, so a Saturday found in ghList is shown red.
            If isHoliday OrElse Weekday(sDate) = 1 Then '일요일 or 공휴일
                .Cells(Row, Col).ForeColor = Color.Red
            ElseIf Weekday(sDate) = 7 Then
                .Cells(Row, Col).ForeColor = Color.Blue
            Else
                .Cells(Row, Col).ForeColor = Color.Black
            End If
        End With
    End Sub
    ''' <summary>
    ''' Ignored until _isLoaded is set. After that, any change of dateYmd reloads the current view,
    ''' including changes made in code by LoadDoubleClickData and btnNavigate_Click.
    ''' </summary>
    Private Sub dateYmd_EditValueChanged(sender As Object, e As EventArgs) Handles dateYmd.EditValueChanged
        If _isLoaded = False Then Return
        LoadData()
    End Sub
    ''' <summary>
    ''' Index 0 rebuilds the day grid. Index 1 redraws the calendar for currentDate before
    ''' LoadMonthData, which finds date cells and booking lists through cell Tags. Any other index
    ''' does nothing.
    ''' </summary>
    Private Sub LoadData()
        Select Case TabPageIndex
            Case 0
                LoadDayData()
            Case 1
                DrawCalendar(currentDate)
                LoadMonthData()
        End Select
    End Sub
    Private Sub sprSchedule_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprSchedule.CellDoubleClick
        If TabPageIndex = 1 Then
            ' Booking cells written by LoadMonthData hold a YkModel in their Tag. A double-click
            ' on any other cell clears the form and only selects the clicked date.
            Dim yk = TryCast(Sv.Cells(e.Row, e.Column).Tag, YkModel)
            If yk Is Nothing Then
                Clear()
                ClickYmd(e.Row, e.Column)
                Return
            End If
            ' _notEnvent stays True while the date is selected and the form is filled from the
            ' booking, and is set back to False afterwards.
            _notEnvent = True
            ClickYmd(e.Row, e.Column)
            LoadDoubleClickData(yk)
            _notEnvent = False
        End If
    End Sub
    ''' <summary>
    ''' Patient fields come from WjData with wj_jumin decrypted inside the query. Age and sex are
    ''' derived from that decrypted value, and the doctor combo is matched on yk.Jinchal.
    ''' </summary>
    Private Sub LoadDoubleClickData(yk As YkModel)
        Dim wj = WjData.GetModel(yk?.Chart, $"wj_csuname, wj_chart, wj_birthday, {modCommon.Decryptsql("wj_jumin", "wj_jumin")}, wj_tel, wj_post, wj_bunji, wj_juso, wj_jinchal, wj_hptel", Nothing, False)
        txtName.Text = wj.csuname
        txtChart.Text = wj.chart
        txtBirth.Text = sFormat(wj.birthday, "0000·00·00")
        SeletedDoctor(yk.Jinchal)
        ' Only the first three characters of NaiGaesan's result are parsed as the age.
        Dim nai = ConvertModule.ParseInteger(Strings.Left(NaiGaesan(Date.Today.ToString("yyyyMMdd"), wj.jumin), 3)) '출생년이 현재년도보다 크면 나이계산
        Dim sex = sexSeek(wj.jumin)
        txtAgeSex.Text = $"{sex} / {nai} 세"
        ' The mobile number wins; the landline is shown only when hptel is empty.
        txtNumber.Text = If(StringModule.IsEmpty(wj.hptel), wj.tel.FormatPhoneNumber(), wj.hptel.FormatPhoneNumber())
        txtJuso.Text = $"{wj.juso}"
        txtSebuJuso.Text = $"{wj.bunji}"

        '예약일
        Dim tdy = Date.ParseExact(yk?.Ymd, "yyyyMMdd", Nothing)
        ' Ymd must be "yyyyMMdd" or ParseExact throws. Assigning EditValue raises
        ' dateYmd_EditValueChanged, so a loaded control also reloads its current view here.
        dateYmd.EditValue = tdy
        ' Only the first four characters of Time are used, so "093000" becomes 09:30.
        Dim time = Date.ParseExact(Strings.Left(yk.Time, 4), "HHmm", Nothing)
        Time1.EditValue = time

        LoadGumsa(wj, yk.Auto)
        txtSayu.Text = yk.Sayu
        LoadHistory(yk.Chart)
    End Sub
    ''' <summary>
    ''' Clears and disables every exam checkbox and lets LoadGumsaAPI act on them. It then enables
    ''' and ticks one box for each stored exam row. A Yuhyung/Sebu pair not listed below changes
    ''' nothing, and several rows can tick several boxes.
    ''' </summary>
    Private Sub LoadGumsa(wj As WjModel, ykAuto As Integer)
        IsCheckboxEnabled(False)
        CheckboxClear()
        LoadGumsaAPI(wj)
        Dim exams = ExamYkRepository.Find(ykAuto, Ymd)
        For Each exam In exams
            Select Case exam.Yuhyung
                Case "A0", "A5"
                    chk일반검진.Enabled = True
                    chk일반검진.Checked = True
                ' D1 and D2 also need a listed Sebu value; any other Sebu under them ticks
                ' nothing.
                Case "D1"
                    Select Case exam.Sebu
                        Case "04"
                            chk위암조영.Enabled = True
                            chk위암조영.Checked = True
                        Case "15"
                            chk위암내시경.Enabled = True
                            chk위암내시경.Checked = True
                    End Select
                Case "D2"
                    Select Case exam.Sebu
                        Case "05"
                            chk대장암잠혈.Enabled = True
                            chk대장암잠혈.Checked = True
                        Case "17"
                            chk대장암내시경.Enabled = True
                            chk대장암내시경.Checked = True
                    End Select
                Case "D3"
                    chk유방암.Enabled = True
                    chk유방암.Checked = True
                Case "D4", "D6"
                    chk간암.Enabled = True
                    chk간암.Checked = True
                Case "D5"
                    chk자궁경부암.Enabled = True
                    chk자궁경부암.Checked = True
                Case "D7"
                    chk폐암.Enabled = True
                    chk폐암.Checked = True
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Starts from value "0". A combo with a single item just selects it. Otherwise the first item
    ''' whose DoctorModel.Code equals code is chosen, and the value stays "0" when none matches.
    ''' Items whose Data is not a DoctorModel are skipped.
    ''' </summary>
    Private Sub SeletedDoctor(code As String)
        ToolDoctor.GetCmb.SetValue("0")
        If ToolDoctor.cmb.Properties.Items.Count = 1 Then
            ToolDoctor.cmb.SelectedIndex = 0
            Return
        End If
        For Each item As ComboItem In ToolDoctor.GetCmb.Properties.Items
            If TypeOf item.Data Is DoctorModel Then
                Dim doc = CType(item.Data, DoctorModel)
                If doc?.Code = code Then
                    ToolDoctor.GetCmb.SetValue($"{item.Value}")
                    Exit Sub
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the slot length in minutes from the reception setting. An empty setting gives 30,
    ''' and a non-numeric one makes CInt throw.
    ''' </summary>
    Private Function YkTermRead() As Integer
        If modCommon.BaseListR.접수실.예약현황시간간격 = "" Then
            Return 30
        End If
        Return CInt(modCommon.BaseListR.접수실.예약현황시간간격)
    End Function
    Private Sub LoadDayData()
        ' When AllTimeSeek fails the method returns before the grid is cleared, so the previous
        ' rows remain.
        If AllTimeSeek(sTime, eTime) = False Then Return
        Dim gumjin = LabbaseRepository.FindByGumjin() '검진실
        Dim termMin = YkTermRead() '1회당 체크간격 30분
        Dim x As Integer = 0
        Dim tdy = sTime '0830
        ' One query loads all of the day's bookings for the exam-room code and the doctor filter;
        ' each slot is then cut from this list in memory.
        Dim ykList = YkRepository.Finds(Ymd, gumjin?.Code, _docCode) '당일예약

        DSv.RowCount = 0
        ' The end is inclusive: from 08:30 to 18:00 in 30-minute steps, the last slot starts at
        ' 18:00.
        While tdy <= eTime
            Dim ikTime = tdy.ToString("HHmmss")
            Dim ekTime = tdy.AddMinutes(termMin).ToString("HHmmss")
            Dim yks = GetFilterYkList(ykList, ikTime, ekTime)
            DSv.RowCount += 1
            DSv.RowHeader.Cells(x, 0).Value = Format(tdy, "HH:mm")
            Dim isEmpty = (yks.Count <= 0)
            ' x is the next row to write. An empty slot advances x past its blank row. A filled
            ' slot keeps x, so the first booking lands on the row just added and each further
            ' booking adds one. Example: x = 4 with three bookings fills rows 4, 5 and 6, leaving
            ' x = 7 and j = 3.
            If Not isEmpty Then x -= 1
            x += 1
            Dim j As Integer = 0
            If yks.Count > 0 Then
                For Each yk In yks
                    Dim isFirst = yks.FirstOrDefault().Auto = yk.Auto
                    Dim isGaein = yk.Check = "1"
                    If Not isFirst Then
                        If Not isEmpty Then DSv.RowCount += 1
                    End If
                    Dim time = Date.ParseExact(yk.Time, "HHmmss", CultureInfo.InvariantCulture)
                    DSv.RowHeader.Cells(x, 0).Value = Format(tdy, "HH:mm")

                    CellX(DSv, x, "시간").Value = $"{yk.Time.Substring(0, 2)}:{yk.Time.Substring(2, 2)}"
                    ' Check = "1" selects the 내원완료/접수 labels and any other value 내원 전/대기; the
                    ' status filter in GetFilterYkList uses the same rule.
                    CellX(DSv, x, "구분").Value = If(isGaein, "내원완료", "내원 전")
                    CellX(DSv, x, "처리").Value = If(isGaein, "접수", "대기")
                    CellX(DSv, x, "차트번호").Value = yk.Chart
                    CellX(DSv, x, "이름").Value = yk.SuName
                    CellX(DSv, x, "핸드폰번호").Value = yk.HpTel.FormatPhoneNumber
                    Dim wj = WjData.GetModel(yk.Chart, $"wj_csuname, wj_birthday, {modCommon.Decryptsql("wj_jumin", "wj_jumin")}, wj_tel, wj_post, wj_bunji, wj_juso, wj_jinchal, wj_hptel, wj_sex", Nothing, False)

                    Dim gu = New Find()
                    gu.SetData()

                    Dim naing As Integer
                    ' Val returns 0 when the first three characters of AgeCalculate's result are
                    ' not numeric.
                    naing = Val(Strings.Left(AgeCalculate(YmdNow, wj.birthday), 3)) '출생년이 현재년도보다 크면 나이계산
                    CellX(DSv, x, "성나이").Value = $"{wj.sex}/{naing}"
                    CellX(DSv, x, "생년월일").Value = sFormat(wj.birthday, "0000-00-00")
                    CellX(DSv, x, "진료실").Value = gu.GetDoctorModel(yk.Jinchal, YmdNow).myung
                    ' A reason with RTF is re-rendered in the grid's font family at the size set
                    ' in iiFontSize.
                    CellX(DSv, x, "사유").Value = GetRtfTextConvertSize(yk.Sayu, yk.RTF)
                    CellX(DSv, x, "예약한날짜").Value = sFormat(yk.Dymd, "0000-00-00")
                    CellX(DSv, x, "Auto").Value = yk.Auto
                    CellX(DSv, x, "Auto").Tag = yk
                    CellX(DSv, x, "진찰코드").Value = yk.Jinchal
                    x += 1
                    j += 1
                Next

                ' A slot with two or more bookings gets one row header spanning its rows, from x -
                ' j for j rows. A black bottom border goes on the row above the group and on the
                ' group's last row. In the example above, the header spans rows 4 to 6 and the
                ' borders go on rows 3 and 6.
                If j >= 2 Then
                    DSv.AddRowHeaderSpanCell(x - j, 0, j, 1)

                    If j > 0 Then
                        If x - j > 0 Then
                            ' Skipped when the group starts at row 0, since no row lies above it.
                            DSv.Cells(x - 1 - j, 0, x - 1 - j, DSv.ColumnCount - 1).Border = New ComplexBorder(Nothing, Nothing, New ComplexBorderSide(Color.LightGray, 1), New ComplexBorderSide(Color.Black, 1))
                        End If

                        If x > 0 Then
                            DSv.Cells(x - 1, 0, x - 1, DSv.ColumnCount - 1).Border = New ComplexBorder(Nothing, Nothing, New ComplexBorderSide(Color.LightGray, 1), New ComplexBorderSide(Color.Black, 1))
                        End If
                    End If
                End If
            End If

            tdy = tdy.AddMinutes(termMin)
        End While
        AdjustRowHeights()
    End Sub
    ''' <summary>
    ''' With type False, only bookings timed in [sYkTime, eTermTime) are kept. Times are compared as
    ''' strings, which orders correctly only when both are zero-padded HHmmss. With type True the
    ''' window is ignored, so the month view passes "0000" twice. The status combo then keeps only
    ''' Check = "1" for value "1", only the others for "2", and everything otherwise.
    ''' </summary>
    Private Function GetFilterYkList(ykList As List(Of YkModel), sYkTime As String, eTermTime As String, Optional type As Boolean = False) As List(Of YkModel)
        Dim yks As IEnumerable(Of YkModel)
        If type Then
            If ToolStatuts.CmbValue = "1" Then
                yks = ykList.Where(Function(yk) yk.Check = "1").Select(Function(yk) yk)
            ElseIf ToolStatuts.CmbValue = "2" Then
                yks = ykList.Where(Function(yk) yk.Check <> "1").Select(Function(yk) yk)
            Else
                yks = ykList.Select(Function(yk) yk)
            End If
        Else
            If ToolStatuts.CmbValue = "1" Then
                yks = ykList.Where(Function(yk) yk.Check = "1" AndAlso yk.Time >= sYkTime AndAlso yk.Time < eTermTime).Select(Function(yk) yk)
            ElseIf ToolStatuts.CmbValue = "2" Then
                yks = ykList.Where(Function(yk) yk.Check <> "1" AndAlso yk.Time >= sYkTime AndAlso yk.Time < eTermTime).Select(Function(yk) yk)
            Else
                yks = ykList.Where(Function(yk) yk.Time >= sYkTime AndAlso yk.Time < eTermTime).Select(Function(yk) yk)
            End If
        End If

        ' An empty exam combo value applies no exam filter.
        If StringModule.IsEmpty(ToolGumjin.CmbValue) = False Then

            ' The exam item's Data holds "yuhyung,sebu" and both parts must match one of the booking's
            ' exams (exam_yk); an item without Data applies no exam filter.
            Dim data = CType(ToolGumjin.CmbGetItem().Data?.Split(","c), String())
            Dim yuhyung = data?.ElementAtOrDefault(0)
            Dim sebu = data?.ElementAtOrDefault(1)

            If data IsNot Nothing Then
                ' One ExamYkRepository.Find runs per remaining booking. Because the query is
                ' deferred, these lookups happen during ToList below.
                yks = yks.Where(Function(yk) ExamYkRepository.Find(yk.Auto, yk.Ymd).Any(Function(ey) ey.Yuhyung = yuhyung AndAlso ey.Sebu = sebu))
            End If
        End If
        Return yks.ToList()
    End Function
    ''' <summary>
    ''' Height is half the UTF-8 byte count of the 사유 text plus 20, never below 25. Example: 40
    ''' Hangul characters are 120 bytes, giving 60 and a height of 80. Twenty ASCII characters give
    ''' 10 and stay at 25, and empty text also gets 25.
    ''' </summary>
    Private Sub AdjustRowHeights()
        For nRows = 0 To DSv.RowCount - 1
            Dim max As Integer
            Dim text = CellX(DSv, nRows, "사유").Text
            If Not String.IsNullOrEmpty(text) Then
                ' 열의 셀에 있는 문자열 가져오기
                Dim maxTextLength As Integer = System.Text.Encoding.UTF8.GetByteCount(text) / 2
                max = maxTextLength
            Else
                max = 5
            End If
            If max > 0 Then
                DSv.Rows(nRows).Height = If(max > 25, max + 20, 25)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns plain text when there is no RTF or it cannot be loaded. Otherwise it returns the RTF
    ''' re-emitted with all text set to sprDay's font family at the iiFontSize size. rTxt is reused
    ''' as the converter, so its contents are replaced on every call.
    ''' </summary>
    Private Function GetRtfTextConvertSize(text As String, rtf As String) As String
        ' In Visual Basic a Nothing string also equals "", so a missing RTF takes this path.
        If rtf = "" Then
            Return text
        End If
        Try
            ' Invalid RTF makes this assignment throw, and the plain text is used instead.
            rTxt.Rtf = rtf
        Catch
            Return text
        End Try
        Dim currentFont As Font = sprDay.Font
        rTxt.SelectAll() ' Select all text in the RichTextBox
        rTxt.SelectionFont = New Font(currentFont.FontFamily, CInt(iiFontSize.Value), currentFont.Style, currentFont.Unit, currentFont.GdiCharSet, currentFont.GdiVerticalFont) ' Set the font of the selected text to match the Spread's font
        Return rTxt.Rtf
    End Function
    ''' <summary>
    ''' Columns are scanned in blocks of four. A cell whose Tag is a non-empty string is a date
    ''' cell, and the cell to its right holds that day's List(Of YkModel). Bookings go into the rows
    ''' below it: time in the date column, name in the next, status in the third.
    ''' </summary>
    Private Sub LoadMonthData()
        Dim col = 0
        Do
            For row As Integer = 0 To Sv.RowCount - 1
                If TypeOf Sv.Cells(row, col).Tag Is String AndAlso StringModule.IsEmpty(CType(Sv.Cells(row, col).Tag, String)) = False Then
                    Dim ymd = CType(Sv.Cells(row, col).Tag, String)
                    Dim i As Integer = row + 1
                    Dim j As Integer = col + 1

                    ' A Tag that is neither a list nor Nothing makes CType throw here.
                    Dim ykList = CType(Sv.Cells(row, j).Tag, List(Of YkModel))
                    ' Only the status and exam filters apply, because type is True.
                    Dim yks = GetFilterYkList(ykList, "0000", "0000", True)

                    If yks Is Nothing = False AndAlso yks.Count <> 0 Then
                        Dim m As Integer = 0
                        For Each yk In yks
                            Dim isGaein = yk.Check = "1"
                            Dim exam = ExamYkRepository.IsExist(yk.Auto, yk.Ymd)
                            ' An empty _docCode shows every doctor's bookings. Bookings filtered
                            ' out here do not use up a row.
                            If StringModule.IsEmpty(_docCode) OrElse _docCode = yk.Jinchal Then
                                Dim time = $"{yk.Time.Substring(0, 2)}:{yk.Time.Substring(2, 2)}"
                                Sv.Cells(i, col).Value = time
                                ' The time and name cells keep the booking in their Tag, which
                                ' both click handlers read back.
                                Sv.Cells(i, col).Tag = yk
                                Sv.Cells(i, col).ForeColor = Color.Black
                                Sv.Cells(i, col).BackColor = Color.FromArgb(CInt(198), CInt(239), CInt(255))
                                Sv.Cells(i, j).Value = $"{yk.SuName}"
                                Sv.Cells(i, j).Tag = yk
                                Sv.Cells(i, j).BackColor = Color.LightYellow
                                Sv.Cells(i, j + 1).Value = If(isGaein, "접수", "대기")
                                Sv.Cells(i, j + 1).ForeColor = If(isGaein, Color.DarkBlue, Color.DarkGray)

                                ' From the sixth written booking onward, a row is inserted after
                                ' the current one so the next booking has a line; the last booking
                                ' inserts none. AddRows inserts across the whole sheet, so
                                ' OriginalRowList records the index and another day at that
                                ' position reuses the row. Example: eight bookings insert rows
                                ' after the 6th and 7th lines.
                                If Not OriginalRowList.Contains(i + 1) Then
                                    If m >= 5 AndAlso (yks.Count - 1) <> m Then
                                        Sv.AddRows(i + 1, 1)
                                        OriginalRowList.Add(i + 1)
                                    End If
                                End If
                                m += 1
                                i += 1
                            End If
                        Next
                    End If
                End If
            Next
            ' Stepping by four from 0 ends after 24, so seven day blocks are read.
            col += 4
        Loop Until col > 27
    End Sub
    ''' <summary>
    ''' "Previous" and "Next" move one month from currentDate, and "Today" jumps to today. Any other
    ''' tag leaves ydate at Date's default value.
    ''' </summary>
    Private Sub btnNavigate_Click(sender As Object, e As EventArgs) Handles btnToday.Click, btnPost.Click, btnNext.Click
        Dim ydate As Date
        Dim tag = sender.Tag
        If tag = "Previous" Then
            ydate = currentDate.AddMonths(-1)
        ElseIf tag = "Today" Then
            ydate = Date.Today
        ElseIf tag = "Next" Then
            ydate = currentDate.AddMonths(1)
        End If
        ' currentDate is set before dateYmd because the date change can run LoadData, which draws
        ' the calendar from currentDate. The explicit call below also covers a value that did not
        ' change and so raised no event.
        currentDate = ydate
        dateYmd.EditValue = ydate
        lbYmd.Text = $"{ydate.Year}년{ydate.Month}월"
        LoadData()
    End Sub
    ''' <summary>
    ''' Any click selects the clicked date. A right-click on a booking cell also opens
    ''' cmsReservation at the cursor's screen position.
    ''' </summary>
    Private Sub sprSchedule_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprSchedule.CellClick
        Dim yk = Sv.Cells(e.Row, e.Column).Tag
        ClickYmd(e.Row, e.Column)
        If TypeOf yk Is YkModel AndAlso e.Button = MouseButtons.Right Then
            cmsReservation.Show(MousePosition)
        End If
    End Sub
End Class
