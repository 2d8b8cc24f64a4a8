' Drives the reservation screen's events. Clicks on the schedule, day-list and history grids
' either pick a date or load a reservation through LoadDoubleClickData. Changes to the doctor,
' status, exam-type and tab filters each call LoadData to refresh. The exam checkboxes share the
' CheckedItems list with the reason text box, and an async API result decides which of them are
' enabled. Resize handlers stretch the grids' rows and columns to fill their controls, and Print
' sets up a one-page-wide printout of the day list. Most handlers return early until _isLoaded is
' set.
Imports System.Net.Http
Imports cspLogs
Imports cspModCommon.modCommon
Imports cspModels
Imports ConvenientLib
Imports cspModCommon
Imports cspModComSpread
Imports DevComponents.DotNetBar.Controls
Imports nc = cspModCommon.modCommon
Imports sp = FarPoint.Win.Spread

Partial Public Class Reservation
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Scans from the clicked cell back toward the top-left for a cell whose Tag is an 8-character
    ''' yyyyMMdd string. Each row is scanned from column eCol leftward, starting at eRow and moving
    ''' up. The first match sets the date, and the time becomes the current hour and minute. If
    ''' nothing matches, both editors keep their values.
    ''' </summary>
    Private Sub ClickYmd(eRow As Integer, eCol As Integer)
        For r As Integer = eRow To 0 Step -1
            For c As Integer = eCol To 0 Step -1
                Dim cellTag As Object = Sv.Cells(r, c).Tag
                If cellTag IsNot Nothing AndAlso TypeOf cellTag Is String AndAlso cellTag.ToString().Length = 8 Then
                    Dim ymdDate = DateTime.ParseExact(CStr(cellTag), "yyyyMMdd", Nothing)
                    dateYmd.EditValue = ymdDate
                    ' Formatting Now as HHmm and parsing it back drops seconds and milliseconds.
                    Dim nowTime = DateTime.ParseExact(Date.Now.ToString("HHmm"), "HHmm", Nothing)
                    Time1.EditValue = nowTime
                    Exit Sub
                End If
            Next
        Next
    End Sub

    Private Sub sprHistory_CellDoubleClick(sender As Object, e As sp.CellClickEventArgs) Handles sprHistory.CellDoubleClick
        ' LoadHistory stores the YkModel itself in the date cell's Tag, so the row needs no second
        ' lookup.
        Dim yk = DirectCast(CellX(HSv, e.Row, "예약일자").Tag, Models.YkModel)
        If yk Is Nothing Then Exit Sub
        LoadDoubleClickData(yk)
    End Sub

    Private Sub LoadHistory(chart As String)
        Dim yks = YkRepository.FindByChart(chart)

        ' Clearing the rows first keeps a previous chart's history from surviving the refill.
        HSv.RowCount = 0
        Dim row As Integer = 0
        For Each yk In yks
            HSv.RowCount += 1
            CellX(HSv, row, "예약일자").Tag = yk
            Dim ymdDate = DateTime.ParseExact(CType(yk.Ymd, String), "yyyyMMdd", Nothing)
            CellX(HSv, row, "예약일자").Value = ymdDate.ToString("yyyy-MM-dd")
            ' Only the first four characters of Time are used, so "143000" becomes "1430" and
            ' displays as 14:30.
            Dim ykTime = DateTime.ParseExact(Strings.Left(yk.Time, 4), "HHmm", Nothing)
            CellX(HSv, row, "예약시간").Value = ykTime.ToString("HH:mm")
            CellX(HSv, row, "예약사유").Value = yk.Sayu
            row += 1
        Next
    End Sub

    Private Sub 예약취소_Click(sender As Object, e As EventArgs) Handles 예약취소.Click
        Dim yk As Models.YkModel
        ' On tab 0 the reservation comes from the Auto column of the active day-list row; on other
        ' tabs it comes from the Tag of the active schedule cell.
        If TabPageIndex = 0 Then
            yk = CType(CellX(DSv, DSv.ActiveRowIndex, "Auto").Tag, Models.YkModel)
        Else
            yk = TryCast(Sv.Cells(Sv.ActiveRowIndex, Sv.ActiveColumnIndex).Tag, Models.YkModel)
        End If

        ' This test is false when nothing was found, so an empty selection does nothing.
        If TypeOf yk Is Models.YkModel Then
            If Msg($"{yk.SuName}님의 예약을 취소하시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.Yes Then Exit Sub

            ' The record is fetched again by the form's Ymd and the chart before it is updated,
            ' and the exam reservation keyed by its Auto is deleted. The screen is then reloaded.
            Dim yk2 = YkRepository.Find(Ymd, yk.Chart)
            YkRepository.UpdateDc(yk2)
            ExamYkRepository.Delete(yk2.Auto, Ymd)
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' One handler for all nine exam boxes. It strips the old joined list from the reason, updates
    ''' CheckedItems, and puts the new list in front. Example: with reason "위암조영, 재검" and 위암조영
    ''' checked, checking 유방암 removes "위암조영" to leave "재검", then gives "위암조영, 유방암, 재검".
    ''' </summary>
    Private Sub chk일반검진_CheckedChanged(sender As Object, e As EventArgs) Handles chk간암.CheckedChanged, chk유방암.CheckedChanged, chk폐암.CheckedChanged, chk대장암내시경.CheckedChanged, chk자궁경부암.CheckedChanged, chk위암내시경.CheckedChanged, chk대장암잠혈.CheckedChanged, chk위암조영.CheckedChanged, chk일반검진.CheckedChanged
        If _isLoaded = False OrElse _notEnvent = True Then Exit Sub

        Dim chkBox As CheckBoxX = DirectCast(sender, CheckBoxX)
        Dim currentText As String = Me.txtSayu.Text
        Dim collectedText As String = String.Join(", ", Me.CheckedItems)
        ' The old list is removed only if its exact joined text still appears. If the user edited
        ' it, the old text stays and the new list is prepended as well.
        If Not collectedText.IsEmpty() AndAlso currentText.Contains(collectedText) Then
            currentText = currentText.Replace(collectedText, "").Trim().Trim(","c)
        End If

        If chkBox.Checked Then
            If CheckedItems.Contains(chkBox.Text) = False Then
                CheckedItems.Add(chkBox.Text)
            End If
        Else
            If CheckedItems.Contains(chkBox.Text) Then
                CheckedItems.Remove(chkBox.Text)
            End If
        End If

        collectedText = String.Join(", ", Me.CheckedItems)
        If String.IsNullOrEmpty(collectedText) Then
            ' Every space in the remaining user text is removed here and in the combined case
            ' below.
            Me.txtSayu.Text = currentText.Replace(" ", "")
        Else
            If String.IsNullOrEmpty(currentText) Then
                Me.txtSayu.Text = collectedText
            Else
                Me.txtSayu.Text = String.Format("{0}, {1}", collectedText, currentText.Replace(" ", ""))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the selected doctor's code, or an empty string when the chosen item has no
    ''' DoctorModel.
    ''' </summary>
    Private Property _docCode As String

    Private Sub ToolJinchal_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolCalJinchal.ChangedCmbValue
        If _isLoaded = False Then Exit Sub
        Dim doc As Models.DoctorModel = If(TypeOf ToolCalJinchal.CmbGetItem().Data Is Models.DoctorModel, ToolCalJinchal.CmbGetItem().Data, Nothing)
        _docCode = If(doc Is Nothing, "", doc.Code)
        LoadData()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Clear()
        LoadData()
    End Sub

    Private Sub ToolStatuts_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolStatuts.ChangedCmbValue
        If _isLoaded = False Then Exit Sub
        LoadData()
    End Sub

    Private Sub AdjustSpreadSize()
        ' Suspending layout lets all row and column sizes apply in one layout pass.
        sprSchedule.SuspendLayout()

        Dim rowHeaderWidth As Integer = 22 ' RowHeader의 넓이
        Dim totalWidth As Integer = sprSchedule.Size.Width - rowHeaderWidth - 6
        Dim totalHeight As Integer = sprSchedule.Size.Height - 1

        Dim totalRows = Sv.RowCount
        Dim totalColumns = Sv.ColumnCount

        If totalRows > 0 AndAlso totalColumns > 0 Then
            ' 스크롤바 넓이 계산
            Dim verticalBarWidth = If(Sv.RowCount > (totalHeight / 10), SystemInformation.VerticalScrollBarArrowHeight, 0)

            ' Example: a control 301 high gives totalHeight 300, so 6 rows are 50 each.
            Dim rowHeight As Integer = CInt((totalHeight - verticalBarWidth) / totalRows)

            Dim originalColWidth As Single = totalWidth / totalColumns
            Dim correctColWidth = originalColWidth * totalColumns

            ' This is the rounding remainder. Because the Single width times the column count
            ' normally gives totalWidth back, it is usually 0 and no column is adjusted.
            Dim extraWidth As Integer = totalWidth - CInt(correctColWidth)
            Dim intervalCol As Single = If(extraWidth = 0, 0, totalColumns / extraWidth)

            For r = 0 To totalRows - 1
                Sv.Rows(r).Height = rowHeight
            Next

            For c = 0 To totalColumns - 1
                Dim adjustedColWidth = originalColWidth

                ' Every Floor(|intervalCol|)-th column gets one pixel more or less. If that floor
                ' is 0, the Double Mod gives NaN, the test fails and no column changes.
                If c Mod Math.Floor(Math.Abs(intervalCol)) = 0 AndAlso extraWidth <> 0 Then
                    adjustedColWidth += If(extraWidth > 0, 1, -1)
                End If

                '점크기 초과 에러
                adjustedColWidth = Math.Max(1.0F, Math.Min(9999999.0F, adjustedColWidth))

                Sv.Columns(c).Width = adjustedColWidth
            Next
        End If

        sprSchedule.ResumeLayout()
    End Sub

    Private Sub sprSchedule_SizeChanged(sender As Object, e As EventArgs) Handles sprSchedule.SizeChanged
        AdjustSpreadSize()
    End Sub

    Private Sub TabTop_SelectedPageIndexChanged(sender As Object, e As EventArgs) Handles TabTop.SelectedPageIndexChanged
        If _isLoaded = False Then Exit Sub
        LoadData()
    End Sub

    Public Sub Print(Optional LengthPrint As Boolean = False)
        ' Spread header codes: font, size, bold/italic/underline flags. Style1 is the large
        ' underlined title and Style2 is the small body text.
        Const Style1 As String = "/fn""돋움""/fz""18""/fb1/fi0/fu1/fk0/fs1"
        Const Style2 As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        Dim Header As String = $"/f1/c{Style1}건강검진 예약현황/n /n"

        With sprDay.Sheets(0)
            .PrintInfo = New sp.PrintInfo With
                {
                    .Header = Header & "/l" & Style2 & "출력일자 " & Format(Date.Now, "yyyy-MM-dd") & "/r" & Style2 & "#Page :/p/n ",
                    .UseMax = False,
                    .SmartPrintRules = New sp.SmartPrintRulesCollection From {
                    New sp.ScaleRule(sp.ResetOption.Current, 1.0F, 0.3F, 0.01F)
                    },
                    .SmartPrintPagesWide = 1,
                    .SmartPrintPagesTall = 1000,
                    .Centering = sp.Centering.Horizontal,
                    .UseSmartPrint = True,
                    .Margin = New sp.PrintMargin(20, 30, 20, 30, 0, 0)
                }
        End With

        ' True prints landscape; otherwise portrait.
        If LengthPrint = True Then
            sprDay.Sheets(0).PrintInfo.Orientation = sp.PrintOrientation.Landscape
        Else
            sprDay.Sheets(0).PrintInfo.Orientation = sp.PrintOrientation.Portrait
        End If

        sprDay.SafePrint(sprDay, 0)
    End Sub

    Private Sub sprDay_CellDoubleClick(sender As Object, e As sp.CellClickEventArgs) Handles sprDay.CellDoubleClick
        If TabPageIndex = 0 Then
            Dim yk = TryCast(CellX(DSv, e.Row, "Auto").Tag, Models.YkModel)
            If yk Is Nothing Then Exit Sub
            LoadDoubleClickData(yk)
        End If
    End Sub

    Private Sub sprDay_CellClick(sender As Object, e As sp.CellClickEventArgs) Handles sprDay.CellClick
        If TabPageIndex = 0 Then
            ' A right-click opens the context menu only on a day-list row that holds a
            ' reservation.
            If TypeOf CellX(DSv, e.Row, "Auto").Tag Is Models.YkModel AndAlso e.Button = MouseButtons.Right Then
                cmsReservation.Show(MousePosition)
            End If
        End If
    End Sub

    Private Sub sprDay_SizeChanged(sender As Object, e As EventArgs) Handles sprDay.SizeChanged
        ' Design widths that total 955. Each column gets its share of the width minus 80. For
        ' example, a width of 560 leaves 480, so the first column gets 70/955×480 ≈ 35.
        Dim columnWidths As Integer() = {
            70, 66, 39, 82, 68, 96, 53, 75, 85, 247, 74
        }

        Dim totalOriginalWidth As Integer = columnWidths.Sum()
        Dim totalAvailableWidth As Integer = sprDay.Width - 80

        For col As Integer = 0 To columnWidths.Length - 1
            Dim calculatedWidth As Integer = CInt(columnWidths(col) / totalOriginalWidth * totalAvailableWidth)
            ' A control narrower than 80 would give negative widths, so they are clamped to 0.
            DSv.Columns(col).Width = If(calculatedWidth < 0, 0, calculatedWidth)
        Next
    End Sub

    Private Sub ToolGumjin_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolGumjin.ChangedCmbValue
        If _isLoaded = False Then Exit Sub
        LoadData()
    End Sub

    ''' <summary>
    ''' Returns the bookable range through ST and ET, defaulting to 09:00–19:00. It reads the
    ''' smallest and largest lb_subcode for lb_index 'U'. If both are 0, it shows a message, keeps
    ''' the defaults and returns False.
    ''' </summary>
    Friend Function AllTimeSeek(ByRef ST As Date, ByRef ET As Date) As Boolean
        Dim flag = True
        ST = "09:00" '시작일은 초기화
        ET = "19:00" '끝나는 시간은 초기화
        Dim SQL As String
        Dim dt As DataTable

        SQL = " SELECT ifnull(min(lb_subcode), 0) as mincode, ifnull(max(lb_subcode), 0) as maxcode FROM labbase "
        SQL = SQL & " WHERE lb_index ='U' "
        SQL = SQL & " ORDER by lb_code "
        dt = My_SELECT(myCon, SQL, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                If (Trim(.Item("mincode") & "") = "0") And (Trim(.Item("maxcode") & "") = "0") Then
                    MsgBox(" 예약분류별 시간설정을 먼저 확인하세요!", MsgBoxStyle.Information, "예 시 회 사(주)")
                    flag = False
                Else
                    If Trim(.Item("mincode") & "") <> "" Then
                        ' The start keeps only the hour, so a minimum of "0830" gives 08:00.
                        ST = Strings.Left(Trim(.Item("mincode") & ""), 2) & ":00"
                    End If
                    ' The maximum is formatted as hh:mm and extended 30 minutes, so 1800 gives an
                    ' end of 18:30.
                    ET = Format(myVal(CStr(.Item("maxcode"))), "00:00")
                    ET = ET.AddMinutes(30)
                End If
            End With
        End If
        dt.Dispose()
        dt = Nothing

        Return flag
    End Function

    ''' <summary>
    ''' Async Sub: callers don't wait for it, and if the API returns Nothing the checkboxes keep
    ''' their current state.
    ''' </summary>
    Private Async Sub LoadGumsaAPI(wj As WjModel)
        Dim result = Await New Api().FetchGumjinAPI(wj, "2", "1")
        If result Is Nothing Then Exit Sub
        ' All boxes are first set with False, and then only the exam types in the result are
        ' enabled.
        IsCheckboxEnabled(False)
        For Each data As GumjinDataDto In result.RowData.Rows
            Select Case data.YuhyungMyung
                ' Both names map to one checkbox whose caption becomes the returned name.
                ' CheckedItems then records that caption when the box is checked. The liver-cancer
                ' halves work the same way.
                Case "일반", "생애검진"
                    Me.chk일반검진.Text = data.YuhyungMyung
                    Me.chk일반검진.Enabled = True
                Case "위암"
                    Me.chk위암조영.Enabled = True
                    Me.chk위암내시경.Enabled = True
                Case "대장암"
                    Me.chk대장암잠혈.Enabled = True
                    Me.chk대장암내시경.Enabled = True
                Case "유방암"
                    Me.chk유방암.Enabled = True
                Case "간암상반기", "간암하반기"
                    Me.chk간암.Text = data.YuhyungMyung
                    Me.chk간암.Enabled = True
                Case "자궁경부암"
                    Me.chk자궁경부암.Enabled = True
                Case "폐암"
                    Me.chk폐암.Enabled = True
            End Select
        Next
    End Sub


End Class
