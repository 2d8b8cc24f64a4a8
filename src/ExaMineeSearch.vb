' Lists examinee exam orders on three sheets (waiting, complete and registration-cancelled) and
' lets the user cancel single exam items or whole registrations. SearchKinds fetches combined
' registration records for the date range and business selector and caches them in _combineds.
' ListLoadExaminee, or SearchName for a name or ID search, picks a filter for the active sheet and
' passes it to LoadKind, which writes one row per order. LoadKind stores the source objects in
' cell Tags, and the double-click handler and cancel buttons read them back from those Tags.
' Timer1 reloads the active sheet periodically, and _isLoaded keeps change events from reloading
' before Load.
Imports System.ComponentModel
Imports tallaLia.Models
Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class ExaMineeSearch

	''' <summary>
	''' Sends the row's combined record, the exam record matching the order type (Nothing when none
	''' matched), the record's exam list, and that registration's order list after the radio filter.
	''' </summary>
	Public Event SpreadDobleClickEvent(info As CombinedSearchKind, gumjin As ExamGumJinModel,
									   gumjinList As List(Of ExamGumJinModel), orderList As List(Of ExamGumjinOrderModel))

	Public ReadOnly Property Sv As SheetView
		Get
			' The sheets are found by name, so these names must match the sheet names set up in
			' the spread.
			Return sprChkUp.Sheets("대기")
		End Get
	End Property

	Public ReadOnly Property Svc As SheetView
		Get
			Return sprChkUp.Sheets("완료")
		End Get
	End Property

	Public ReadOnly Property SvCancel As SheetView
		Get
			Return sprChkUp.Sheets("접수취소")
		End Get
	End Property
	#Region "조회기간"

	Public ReadOnly Property Symd As String
		Get
			Return Format$(dateSymd.EditValue, "yyyyMMdd")
		End Get
	End Property

	Public ReadOnly Property Eymd As String
		Get
			Return Format$(dateEymd.EditValue, "yyyyMMdd")
		End Get
	End Property

	Public ReadOnly Property Ymd As String
		Get
			Return Format$(Date.Now, "yyyyMMdd")
		End Get
	End Property

	#End Region

	Public ReadOnly Property SearchText As String
		Get
			' Hyphens are removed so a typed ID like "900101-1" can match the unhyphenated Jumin
			' values.
			Return txtName.Text.Trim.Replace("-", "")
		End Get
	End Property

	Public ReadOnly Property Saup As String
		Get
			Return cmbSaup.GetValue()
		End Get
	End Property

	''' <summary>
	''' Index 1 maps to Svc and index 2 to SvCancel; every other index, including 0, falls back to
	''' Sv.
	''' </summary>
	Public ReadOnly Property SvActive() As SheetView
		Get
			Dim x As SheetView = Nothing
			Select Case sprChkUp.ActiveSheetIndex
				Case 1
					x = Svc
				Case 2
					x = SvCancel
				Case Else
					x = Sv
			End Select
			Return x
		End Get

	End Property

	Private ReadOnly Property SvList As List(Of SheetView)
		Get
			Return New List(Of SheetView) From {Sv, Svc, SvCancel}
		End Get
	End Property


	#Region "Initializing"

	Private _isLoaded As Boolean = False

	Private _combineds As List(Of CombinedSearchKind)

	''' <summary>
	''' Timer intervals in milliseconds; after an Enter search the next tick waits 30 s instead of
	''' 15 s, and Timer1_Tick restores the default.
	''' </summary>
	Private DefaultInterval As Integer = 15000
	Private ExtendedInterval As Integer = 30000
	Private isExtended As Boolean = False

	Public Sub New()
		InitializeComponent()
		' In the designer, repository calls, the timer and merge setup are skipped.
		If LicenseManager.UsageMode <> LicenseUsageMode.Designtime Then
			FirstSetting()
			StartTimer(False)
			' Adjacent rows with equal date, name and ID in these columns are merged, so one
			' patient's several orders show as a group.
			SvList.ForEach(Sub(sv) SpreadModule.SetMergeAll(sv, "검진일자", "수진자명", "주민등록번호"))
		End If
	End Sub

	Private Sub FirstSetting()

		Clear()

		AddComboitemsSaup()

	End Sub

	Private Sub AddComboitemsSaup()
		Dim saups As List(Of String) = DoctorRepository.FindSaupList()
		' The "All" entry (empty value) exists only with two or more businesses, so SelectedIndex
		' 0 picks it; with one business, index 0 is that business and the selector panel is
		' hidden.
		If saups.Count > 1 Then cmbSaup.AddItem("", "▒ 전체 ▒")
		saups.ForEach(Sub(saup) cmbSaup.AddItem(saup, $"{saup} 사업자"))
		cmbSaup.SelectedIndex = 0
		If saups.Count = 1 Then StackPanel1.Visible = False
	End Sub
	#End Region

	Public Sub Clear()
		SvList.ForEach(Sub(sv) 
						   sv.RowCount = 0
					   End Sub)
		' The default range runs from the first day of the current month to today.
		dateSymd.EditValue = New Date(Date.Now.Year, Date.Now.Month, 1)
		dateEymd.EditValue = Date.Now
	End Sub

	Public Sub ListLoadExaminee()
		Dim infos = SearchKinds()
		Select Case sprChkUp.ActiveSheetIndex
			Case 0
				' Sheets 0 and 1 drop registrations whose Dc is "1"; only sheet 2 keeps them and
				' reads cancelled orders.
				LoadKind(SvActive, infos, AddressOf WaitingKindFilter, False, needsOrder:=False)
			Case 1
				LoadKind(SvActive, infos, AddressOf CompleteKindFilter, False, needsOrder:=False)
			Case 2
				LoadKind(SvActive, infos, AddressOf JupsuCanelFilter, True, needsOrder:=True)
		End Select
	End Sub

	Private Sub LoadKind(sv As SheetView, infos As List(Of CombinedSearchKind), filter As Func(Of CombinedSearchKind, ExamGumjinOrderModel, Boolean), isCancel As Boolean, needsOrder As Boolean)
		' The rebuild is bracketed by the Remember helper: FixRows(True) before the rows are
		' cleared and FixRows(False) after they are written.
		Dim rm As New clsSpread.Remember(sv, sv.Columns("검진일자").Index, True)
		rm.FixRows(True)
		sv.RowCount = 0
		Dim rowIndex = 0

		#Region "새로 불러오는 부분"
		Dim sg = CStr(RadioSelect.EditValue)
		For Each g As CombinedSearchKind In If(needsOrder, infos, infos.Where(Function(x) x.Jupsu.Dc <> "1"))
			Dim orderlist As List(Of ExamGumjinOrderModel) 
			Dim gumjins As List(Of ExamGumJinModel)
			' isCancel chooses between cancelled and normal orders and exam records for the same
			' registration Auto.
			orderlist = If(isCancel, ExamGumjinOrderRepository.FindByOrdercancel(g.Jupsu.Auto), ExamGumjinOrderRepository.FindByConditions(g.Jupsu.Auto))
			gumjins = If(isCancel, g.JupsuCancelGumjin(g), g.JupsuGumjin(g))

			' The radio value acts as a prefix on the order type; for example, "D" keeps D1 to D7,
			' and an empty value keeps every order.
			If Not IsEmpty(sg) Then
				orderlist = orderlist.Where(Function(ord) ord.Yuhyung.StartsWith(sg)).ToList
			End If
			For Each o As ExamGumjinOrderModel In orderlist
				' A filter returning True hides the order.
				If filter(g, o) Then Continue For

				' This match is by order type only and may be Nothing.
				Dim gumjin As ExamGumJinModel = gumjins.Find(Function(gj) gj.Yuhyung = o.Yuhyung)

				sv.RowCount += 1
				Dim jupsuYmd = g.Jupsu.Ymd

				' The Tags hold the source objects that the double-click handler and cancel
				' buttons read back from the active row.
				CellX(sv, rowIndex, "AUTO").Tag = g

				CellX(sv, rowIndex, "검진일자").Tag = o.Auto
				CellX(sv, rowIndex, "검진일자").Value = jupsuYmd
				' Rows registered today are highlighted; both sides are yyyyMMdd strings.
				CellX(sv, rowIndex, "검진일자").BackColor = If(Ymd = g.Jupsu.Ymd, Color.FromArgb(255, 220, 160), Color.White)

				CellX(sv, rowIndex, "수진자명").Tag = g.GumJinList
				CellX(sv, rowIndex, "수진자명").Value = g.Injuk.Name
				CellX(sv, rowIndex, "주민등록번호").Tag = orderlist
				' Only the first seven Jumin characters are shown; for example, "9001011" becomes
				' "900101-1".
				CellX(sv, rowIndex, "주민등록번호").Value = sFormat(Strings.Left(g.Injuk.Jumin, 7), "000000-0")
				CellX(sv, rowIndex, "검진구분").Tag = gumjin
				CellX(sv, rowIndex, "검진구분").Value = ConvertGumJinName(o.Yuhyung, o.SebuYuhyung)
				CellX(sv, rowIndex, "상태(일반)").Tag = g.Status
				CellX(sv, rowIndex, "상태(일반)").Value = If(needsOrder, "접수취소", ConvertStatusName(o.Yuhyung, g.Status, o.SebuYuhyung))
				CellX(sv, rowIndex, "상태(일반)").ForeColor = If(needsOrder, Color.FromArgb(27, 27, 27), ChangeResultColor(o.Yuhyung, g.Status, o.SebuYuhyung))
				If needsOrder Then CellX(sv, rowIndex, "취소일자").Value = sFormat(o.DcDate, "0000-00-00 00:00:00")
				rowIndex += 1
			Next
		Next
		#End Region

		rm.FixRows(False)
		If isCancel Then
			rm.SortRows_SetActiveCell(True)
		End If
	End Sub



	''' <summary>
	''' Returns True to hide. A0/A5 are hidden when the questionnaire flag is set and GeneralPr is
	''' outside 0–19; for example, Pr "25" with the flag set is hidden, and with the flag clear the
	''' row always shows. D codes are hidden unless progress 0–19 matches, and C1 likewise. ZZ is
	''' always hidden, and unlisted types are always shown.
	''' </summary>
	Private Function WaitingKindFilter(info As CombinedSearchKind, order As ExamGumjinOrderModel) As Boolean
		Dim status = info.Status
		Select Case UCase(order.Yuhyung)
			Case "A0", "A5"
				Return status.GeneralQn AndAlso (ParseInteger(status.GeneralPr) < 0 OrElse ParseInteger(status.GeneralPr) > 19)
			Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
				' Each cancer row reads its own exam's progress (the column SaveStatusPr writes).
				Return Not Enumerable.Range(0, 20).Any(Function(v) status.ConvertStatusValue(order.Yuhyung, v, order.SebuYuhyung))
			Case "C1"
				Return ParseInteger(status.OralPr) < 0 OrElse ParseInteger(status.OralPr) > 19
			Case "ZZ"
				Return order.Yuhyung = "ZZ"
			Case Else
				Return False
		End Select
	End Function

	''' <summary>
	''' Mirrors WaitingKindFilter for progress 20–49: Range(20, 30) covers 20 through 49. A0/A5 show
	''' only when the questionnaire flag is set.
	''' </summary>
	Private Function CompleteKindFilter(info As CombinedSearchKind, order As ExamGumjinOrderModel) As Boolean
		Dim status = info.Status
		Select Case UCase(order.Yuhyung)
			Case "A0", "A5"
				Return Not status.GeneralQn OrElse (ParseInteger(status.GeneralPr) < 20 OrElse ParseInteger(status.GeneralPr) > 49)
			Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
				Return Not Enumerable.Range(20, 30).Any(Function(v) status.ConvertStatusValue(order.Yuhyung, v, order.SebuYuhyung))
			Case "C1"
				Return ParseInteger(status.OralPr) < 20 OrElse ParseInteger(status.OralPr) > 49
			Case "ZZ"
				Return order.Yuhyung = "ZZ"
			Case Else
				Return False
		End Select
	End Function

	''' <summary>
	''' On the cancelled sheet every order except ZZ is shown.
	''' </summary>
	Private Function JupsuCanelFilter(info As CombinedSearchKind, order As ExamGumjinOrderModel) As Boolean
		Return order.Yuhyung = "ZZ"
	End Function

	Private Function SearchKinds() As List(Of CombinedSearchKind)
		Dim x As New CombinedSearchKind
		' Every call replaces the cache that SearchName filters.
		_combineds = x.AddOrderList(Symd, Eymd, Saup, Nothing)
		Return _combineds
	End Function

	#Region "Events"

	Private Sub SprChkUp_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprChkUp.CellDoubleClick
		' Double-clicks on the column header are ignored.
		If e.ColumnHeader Then Return
		Dim s As SheetView = CType(sender, FpSpread).ActiveSheet
		Dim gumjin As CombinedSearchKind = CType(CellX(s, e.Row, "AUTO").Tag, CombinedSearchKind)
		Dim jubsu As ExamGumJinModel = CType(CellX(s, e.Row, "검진구분").Tag, ExamGumJinModel)
		Dim gumjinList As List(Of ExamGumjinModel) = CType(CellX(s, e.Row, "수진자명").Tag, List(Of ExamGumjinModel))
		Dim orderList As List(Of ExamGumjinOrderModel) = CType(CellX(s, e.Row, "주민등록번호").Tag, List(Of ExamGumjinOrderModel))

		RaiseEvent SpreadDobleClickEvent(gumjin, jubsu, gumjinList, orderList)

	End Sub

	Private Sub SearchAnyAll_EditValueChanged(sender As Object, e As EventArgs) Handles RadioSelect.EditValueChanged
		If _isLoaded Then ListLoadExaminee()
	End Sub

	Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
		' The extended interval lasts for one tick only. The reload below discards any name
		' filter.
		If isExtended Then
			Timer1.Interval = DefaultInterval
			isExtended = False
		End If
		ListLoadExaminee()
	End Sub

	Private Sub StartTimer(Optional change As Boolean = False)
		Timer1.Interval = DefaultInterval
		Timer1.Start()
	End Sub

	Private Sub ExaMineeSearch_Load(sender As Object, e As EventArgs) Handles Me.Load
		' Setting this in Load, not in New, stops the date and business changes made during
		' construction from triggering reloads.
		_isLoaded = True
	End Sub

	Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
		' Empty text reloads from the repositories; otherwise SearchName filters the cached
		' records.
		If IsEmpty(txtName.Text) Then
			ListLoadExaminee()
		Else
			SearchName()
		End If
	End Sub

	Private Sub SearchName()
		If _combineds Is Nothing Then SearchKinds()
		' This filters the last fetched set in memory; it queries again only when no cache exists
		' yet, so the results reflect the most recent SearchKinds range.
		Dim filtered = _combineds.Where(Function(c) c.Injuk.Name.Contains(SearchText) OrElse c.Injuk.Jumin.Contains(SearchText)).ToList
		Select Case sprChkUp.ActiveSheetIndex
			Case 0
				LoadKind(SvActive, filtered, AddressOf WaitingKindFilter, False, needsOrder:=False)
			Case 1
				LoadKind(SvActive, filtered, AddressOf CompleteKindFilter, False, needsOrder:=False)
			Case 2
				LoadKind(SvActive, filtered, AddressOf JupsuCanelFilter, True, needsOrder:=True)
		End Select
	End Sub

	Private Sub SearchName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
		' Text that is blank, or only hyphens, is ignored.
		If IsEmpty(SearchText) Then Return
		If e.KeyCode = Keys.Enter Then
			#Region "연장?"
			' The interval is lengthened before searching so the filtered result stays up longer
			' before a tick reloads the unfiltered list.
			Timer1.Interval = ExtendedInterval
			isExtended = True

			SearchName()
			#End Region
		End If
	End Sub
	Private Sub dateSymd_EditValueChanged(sender As Object, e As EventArgs) Handles dateSymd.EditValueChanged, dateEymd.EditValueChanged
		If _isLoaded Then ListLoadExaminee()
	End Sub

	Private Sub sprChkUp_ActiveSheetChanged(sender As Object, e As EventArgs) Handles sprChkUp.ActiveSheetChanged
		If _isLoaded Then ListLoadExaminee()
	End Sub

	Private Sub sprChkUp_CellClick(sender As Object, e As CellClickEventArgs) Handles sprChkUp.CellClick
		Dim sheet As FpSpread = CType(sender, FpSpread)
		If e.ColumnHeader Then
			SpreadSort(CType(sender, FpSpread), e)
			' A right click on a header opens the column search with that header's text.
			If e.Button = MouseButtons.Right Then SprSearchShow(sheet, sheet.ActiveSheetIndex, e.Column, sheet.ActiveSheet.ColumnHeader.Cells(0, e.Column).Text)
		End If
		' The context menu is offered on every sheet except the cancelled one (index 2).
		If sheet.ActiveSheetIndex <> 2 AndAlso e.Button = MouseButtons.Right Then ctmsMenu.Show(MousePosition)
	End Sub

	Private Sub btnJupsuCanel_Click(sender As Object, e As EventArgs) Handles btnJupsuCanel.Click
		Try
			Dim gum As ExamGumJinModel
			' On sheet 0 the Tags are read from Sv's active row; on any other sheet they are read
			' from Svc.
			Dim sInfo As CombinedSearchKind = CType(If(sprChkUp.ActiveSheetIndex = 0, CellX(Sv, Sv.ActiveRowIndex, "AUTO").Tag, CellX(Svc, Svc.ActiveRowIndex, "AUTO").Tag), CombinedSearchKind)
			gum = CType(If(sprChkUp.ActiveSheetIndex = 0, CellX(Sv, Sv.ActiveRowIndex, "검진구분").Tag, CellX(Svc, Svc.ActiveRowIndex, "검진구분").Tag), ExamGumJinModel)

			If Msg($"건강검진 {sInfo.Injuk.Name}님의 [{ConvertGumJinName(gum.Yuhyung, gum.SebuCode)}]를 취소 하시겠습니까 ?", MessageBoxButtons.YesNo, 2, "") = DialogResult.Yes Then
				Dim gumjins As List(Of String) = New List(Of String) From {"D1", "D2", "D3", "D4", "D5", "D6", "D7"}
				' Any cancer code D1–D7 is passed to UpdateDcYuhyung as "D". This changes the
				' Tag's model in place; the reload below rebuilds the rows.
				If gumjins.Any(Function(y) y = gum.Yuhyung) Then gum.Yuhyung = "D"

				ExamGumjinOrderRepository.UpdateDcYuhyung(sInfo.Jupsu.Auto, gum.Yuhyung)
				' The order list is read after the update above. The registration itself is
				' cancelled only when that list is empty.
				Dim orders = ExamGumjinOrderRepository.FindGumJinOrderList(sInfo.Jupsu.Auto)
				If orders.Count = 0 Then ExamJupsuRepository.UpdateDc(sInfo.Jupsu.Auto)

				ListLoadExaminee()
			End If
		Catch e1 As Exception
			Msg("접수취소가 실패하였습니다..", MessageBoxButtons.OK, 1, "")
		End Try
	End Sub

	Private Sub btnJupsuAllCanel_Click(sender As Object, e As EventArgs) Handles btnJupsuAllCanel.Click
		Try
			Dim sInfo As CombinedSearchKind = CType(If(sprChkUp.ActiveSheetIndex = 0, CellX(Sv, Sv.ActiveRowIndex, "AUTO").Tag, CellX(Svc, Svc.ActiveRowIndex, "AUTO").Tag), CombinedSearchKind)
			If Msg($"{sInfo.Injuk.Name}님의 검진 항목 전체가 취소됩니다, 취소 하시겠습니까 ?", MessageBoxButtons.YesNo, 2, "") = DialogResult.Yes Then
				' The registration and its orders are both marked by Jupsu.Auto, regardless of
				' their exam progress.
				ExamJupsuRepository.UpdateDc(sInfo.Jupsu.Auto)
				ExamGumjinOrderRepository.UpdateDc(sInfo.Jupsu.Auto)

				ListLoadExaminee()
			End If
		Catch e1 As Exception
			Msg("접수취소가 실패하였습니다..", MessageBoxButtons.OK, 1, "")
		End Try
	End Sub
	#End Region

	Private Sub cmbSaup_EditValueChanged(sender As Object, e As EventArgs) Handles cmbSaup.EditValueChanged
		' A business change reloads the active sheet once Load has run.
		If _isLoaded Then ListLoadExaminee()
	End Sub
End Class
