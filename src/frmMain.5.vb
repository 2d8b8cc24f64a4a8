Imports DevExpress.XtraBars.Navigation
Imports tallaLia.Models
Imports DevExpress.Utils
Imports cspModCommon.modCommon
Imports cspModels
Imports cspRefInterface
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmMain
	Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
	Implements ICancerView
	''' <summary>
	''' These four handlers pass a tab title and a navigation page to
	''' _xtabManager.CreateOrSelectTab. The title does not always match the element name: the
	''' 검진결과자료연계 element opens a tab titled 검진자료연계, and AccordionControlElement4 opens 메인화면.
	''' </summary>
	Private Sub Element통보하기_Click(sender As Object, e As EventArgs) Handles Element통보하기.Click
		_xtabManager.CreateOrSelectTab("통보하기", Navpg통보하기)
	End Sub

	Private Sub Element통보내역_Click(sender As Object, e As EventArgs) Handles Element통보내역.Click
		_xtabManager.CreateOrSelectTab("통보내역", Navpg통보내역)
	End Sub

	Private Sub Element검진결과자료연계_Click(sender As Object, e As EventArgs) Handles Element검진결과자료연계.Click
		_xtabManager.CreateOrSelectTab("검진자료연계", Navpg검진결과자료연계)
	End Sub

	Private Sub AccordionControlElement4_Click(sender As Object, e As EventArgs) Handles AccordionControlElement4.Click
		_xtabManager.CreateOrSelectTab("메인화면", Navpg메인화면)
	End Sub

	Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
		Close()
	End Sub

	''' <summary>
	''' The "D" permission check through AuthChk runs before anything else, so a user without it is
	''' stopped on every page. Only the general and cancer pages delete anything; the main and
	''' status pages return early, and the remaining pages match but do nothing.
	''' </summary>
	Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
		If AuthChk(MUsrR, ProgName, "D", False) = False Then
			Msg($"{MUsrR.ID} 님께서는 삭제할 권한이 없습니다..!!")
			Return
		End If
		Select Case Navpage
			Case Navpg메인화면.Caption, Navpg건강검진현황.Caption
				Return
			Case Navpg일반검진.Caption
				' A delete needs a loaded examinee: _info together with both its Injuk and Jupsu
				' parts. Without them there is nothing to pass to CallerDelete.
				If _info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing Then
					Msg("환자를 선택해주세요..!")
					Return
				End If
				' GeneralPr is parsed to an integer. Exactly 40 blocks the delete, and 20 or more
				' asks for confirmation, so "25" gets the Yes/No prompt while "10" deletes with no
				' prompt. The 40 test must stay first, or a downloaded examinee would only get the
				' prompt.
				Dim status As Integer = ParseInteger(_status.GeneralPr)
				If status = 40 Then
					Msg("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 취소하고 수정해주세요..!!")
					Return
				End If
				If status >= 20 AndAlso Msg("이미 확정이 완료된 수검자 입니다. 계속해서 삭제를 진행 하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then
					Return
				End If
				' The list is reloaded only when isDelete is True after CallerDelete returns. A
				' cancelled or failed delete leaves the screen as it was.
				Dim isDelete As Boolean = False
				CallerDelete(_info, _gumJin, DeleteGumjinType.일반검진, isDelete)
				If isDelete Then
					ReListLoad(_info, Nothing)
				End If
			Case Navpg암검진.Caption
				If _info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing Then
					Msg("환자를 선택해주세요..!")
					Return
				End If

				' The same two gates as the general branch apply here, but they are evaluated by
				' CancerPageValue against the cancer tab that is currently selected. They do not
				' look at the examinee's other cancers.
				If CancerPageValue(CancerPrStatus.DOWN_LOAD) Then
					Msg("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 취소하고 수정해주세요..!!")
					Return
				End If

				If CancerPageValue(CancerPrStatus.RESULT) Then
					If Msg("이미 확정이 완료된 수검자 입니다. 계속해서 삭제를 진행 하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then
						Return
					End If
				End If

				Dim isDelete As Boolean = False
				CallerDelete(_info, _gumJin, DeleteGumjinType.암검진, isDelete)
				If isDelete Then
					' The page is cleared and reloaded from the fields already held: _gumJin,
					' _status and _orderList. _status is not re-read here before IsEnabledCancer
					' uses it.
					ClearCancer(True)
					ListLoadCancer(_info, _gumJin, _status, _orderList)
					' The tabs follow the examinee's orders again, as when the examinee was opened.
					IsEnabledCancer(_info.Injuk, _status, _orderList)
				End If
			Case Navpg영유아검진.Caption
			Case Navpg검진참고치.Caption
			Case Navpg검진소견관리.Caption
			Case Navpg통보하기.Caption
			Case Navpg통보내역.Caption
			Case Navpg검진결과자료연계.Caption
		End Select
	End Sub
	''' <summary>
	''' This returns True when a status field of the tab named by CanTab has reached the given
	''' stage. Each case matches either the tab page's Name or its Korean caption. For stomach,
	''' liver and colorectal, either of the two fields reaching the stage is enough. Any other tab,
	''' such as the questionnaire tab, falls through to False, so both delete gates pass there.
	''' </summary>
	Private Function CancerPageValue(cancerPr As CancerPrStatus) As Boolean
		Select Case CanTab
			Case TabPage위암.Name, "위암"
				Return (ParseInteger(_status.WiJoyeong) >= cancerPr OrElse ParseInteger(_status.WiNaesigyeong) >= cancerPr)
			Case TabPage간암.Name, "간암"
				Return (ParseInteger(_status.GanUp) >= cancerPr OrElse ParseInteger(_status.GanDown) >= cancerPr)
			Case TabPage대장암.Name, "대장암"
				Return (ParseInteger(_status.DaegangBunbyeon) >= cancerPr OrElse ParseInteger(_status.DaegangNaesigyeong) >= cancerPr)
			Case TabPage유방암.Name, "유방암"
				Return (ParseInteger(_status.Yubang) >= cancerPr)
			Case TabPage자궁경부암.Name, "자궁경부암"
				Return (ParseInteger(_status.Womb) >= cancerPr)
			Case TabPage폐암.Name, "폐암"
				Return (ParseInteger(_status.PyeCT) >= cancerPr)
		End Select
		Return False
	End Function
	''' <summary>
	''' The current page's inputs are cleared first. After that, the four tab controls always return
	''' to their first pages, on every page including the main page.
	''' </summary>
	Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
		Select Case Navpage
			Case Navpg메인화면.Caption, Navpg건강검진현황.Caption
			Case Navpg일반검진.Caption
				' Controls are re-enabled after clearing, so the next examinee can be edited even
				' if the previous one had left them disabled.
				ClearGeneral()
				AllEnabledContorls(True)
			Case Navpg암검진.Caption
				ClearCancer(True)
			Case Navpg영유아검진.Caption
			Case Navpg검진참고치.Caption
			Case Navpg검진소견관리.Caption
			Case Navpg통보하기.Caption
			Case Navpg통보내역.Caption
			Case Navpg검진결과자료연계.Caption
				User자료연계.Clear()
		End Select

		Tab일반.SelectedTabPage = TabPage일반문진표
		tabSub추가검진.SelectedTabPage = TabPage정신건강검사
		TabSub생활습관.SelectedTabPage = TabPage흡연
		Tab암.SelectedTabPage = TabPage암문진표
	End Sub

	''' <summary>
	''' A double-click in the search grid forwards the chosen examinee, exam, cancer exams and
	''' orders unchanged to MoveTabPageAndLoad.
	''' </summary>
	Private Sub ExaMineeSearch1_SpreadDobleClickEvent(info As CombinedSearchKind, gumjin As ExamGumJinModel, cancerList As List(Of ExamGumJinModel), orderList As List(Of ExamGumjinOrderModel)) Handles ExaMineeSearch1.SpreadDobleClickEvent
		MoveTabPageAndLoad(info, gumjin, cancerList, orderList)
	End Sub

	''' <summary>
	''' Status is read fresh from the repository by gumjin.Eiauto. Yuhyung is upper-cased, so "a0"
	''' matches "A0". Only the A0, A5 and ZZ cases change control state here; the other listed types
	''' leave the controls as they are.
	''' </summary>
	Private Sub CheckInputState(gumjin As ExamGumJinModel)
		Dim status = ExamStatusRepository.FindByEiAuto(gumjin.Eiauto)

		Dim yuhyung As String = UCase(gumjin.Yuhyung)
		Select Case yuhyung
			Case "A0", "A5", "ZZ"
				' Every general-exam user control takes the same flag, which IsGeneralStatusPr
				' returns for 39.
				Dim pr = status.IsGeneralStatusPr(39)
				User일반문진표.Enabled = pr
				User일반검진.Enabled = pr
				Sub정신건강검사.Enabled = pr
				Sub인지기능장애.Enabled = pr
				Sub생활습관흡연.Enabled = pr
				Sub생활습관음주.Enabled = pr
				Sub생활습관운동.Enabled = pr
				Sub생활습관영양.Enabled = pr
				Sub생활습관비만.Enabled = pr
				Sub생활습관처방전.Enabled = pr
			Case "C1"
				Dim pr = _status.IsOralStatus(39)

			Case "B0"
			Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
				Dim pr = _status.IsCancerStatus(39)

			Case "E1", "E2", "E3", "E4", "E5", "E6", "E7"
			Case "F1", "F2", "F3", "F4"
			Case "P1"
			Case "Q1"
			Case "R1"
		End Select
	End Sub

	''' <summary>
	''' This toggles only the ten top-level user controls. AllEnabledContorls also walks the tab
	''' controls, each control's children, and the diagnosis section through JindanEnabled.
	''' </summary>
	Private Sub IsEnabledUserContorls(isEnabled As Boolean)
		User일반문진표.Enabled = isEnabled
		User일반검진.Enabled = isEnabled
		Sub정신건강검사.Enabled = isEnabled
		Sub인지기능장애.Enabled = isEnabled
		Sub생활습관흡연.Enabled = isEnabled
		Sub생활습관음주.Enabled = isEnabled
		Sub생활습관운동.Enabled = isEnabled
		Sub생활습관영양.Enabled = isEnabled
		Sub생활습관비만.Enabled = isEnabled
		Sub생활습관처방전.Enabled = isEnabled
	End Sub
	Private Sub AllEnabledContorls(isEnabled As Boolean)
		IsEnabledUserContorls(isEnabled)
		AllTabDisableControls(Tab일반, isEnabled)
		AllTabDisableControls(tabSub추가검진, isEnabled)
		AllTabDisableControls(TabSub생활습관, isEnabled)
		AllDisableControls(User일반문진표, isEnabled)
		AllDisableControls(User일반검진, isEnabled)
		User일반검진.JindanEnabled(isEnabled)
		AllDisableControls(Sub정신건강검사, isEnabled)
		AllDisableControls(Sub인지기능장애, isEnabled)
		AllDisableControls(Sub생활습관흡연, isEnabled)
		AllDisableControls(Sub생활습관음주, isEnabled)
		AllDisableControls(Sub생활습관운동, isEnabled)
		AllDisableControls(Sub생활습관영양, isEnabled)
		AllDisableControls(Sub생활습관비만, isEnabled)
		AllDisableControls(Sub생활습관처방전, isEnabled)
	End Sub

	''' <summary>
	''' Despite its name, this handler is wired to cmdMapPing. The mapping form opens modally, and
	''' Using disposes it after it closes.
	''' </summary>
	Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdMapPing.Click
		Using frm As New frmMapping()
			frm.ShowDialog()
		End Using
	End Sub

	''' <summary>
	''' Wired to cmdCode, not a print button; it opens code registration through CallerCodeRegsiter.
	''' </summary>
	Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdCode.Click
		CallerCodeRegsiter()
	End Sub
	''' <summary>
	''' GetType Is compares exact types, so only plain AccordionControlElement items pass. Instances
	''' of derived types are left out.
	''' </summary>
	Private Function GetSubElements(elements As AccordionControlElementCollection) As List(Of AccordionControlElement)
		Return elements.Where(Function(x) x.[GetType]() Is GetType(AccordionControlElement)).ToList()
	End Function

	''' <summary>
	''' Every element is first reset to the default colours, and only then is the clicked element
	''' painted. The result is that only one element stays highlighted.
	''' </summary>
	Private Sub AccordionControl1_ElementClick(sender As Object, e As ElementClickEventArgs) Handles AccordionControl1.ElementClick
		Dim selectedColor = Color.FromArgb(141, 146, 153) ' 선택된 요소의 배경색
		Dim selectedForeColor = Color.White ' 선택된 요소의 전경색 (텍스트 색상)

		Dim elements = GetSubElements(AccordionControl1.Elements)

		SetElementSelectedColor(elements)
		e.Element.Appearance.Normal.BackColor = selectedColor
		e.Element.Appearance.Normal.ForeColor = selectedForeColor

	End Sub

	''' <summary>
	''' The method recurses depth-first, so the children of each element are reset before the
	''' element itself, at every depth of the menu.
	''' </summary>
	Private Sub SetElementSelectedColor(elements As List(Of AccordionControlElement))

		For Each element In elements
			Dim subElements = GetSubElements(element.Elements)
			If subElements.Count > 0 Then
				SetElementSelectedColor(subElements)
			End If
			element.Appearance.Normal.BackColor = Color.FromArgb(62, 69, 77)
			element.Appearance.Normal.ForeColor = Color.White
		Next
	End Sub

	''' <summary>
	''' This saves the selected cancer tab as a draft, passing False to the _cont save methods,
	''' where PanjeungSave암검진 passes True to confirm. The stomach, liver and colorectal saves show
	''' no message here.
	''' </summary>
	Private Sub Save암검진()
		Select Case CanTab
			Case TabPage암문진표.Name, "문진표(암)"
				' A successful questionnaire save also sets the cancer questionnaire flag in the
				' status table through UpdateCancerQn.
				Dim isSave = Sub암검진문진표.Save(_info.Injuk, True)
				If isSave Then
					ExamStatusRepository.UpdateCancerQn(_info.Injuk.Auto, True)
					Msg("문진표[암]이 저장되었습니다..!!")
				End If
			Case TabPage위암.Name, "위암"
				If _cont.SaveWi(False) Then
					_cont.LoadWi()
				End If
			Case TabPage간암.Name, "간암"
				If _cont.Savegan(False) Then
					_cont.LoadGan()
				End If
			Case TabPage대장암.Name, "대장암"
				If _cont.SaveDaejang(False) Then
					_cont.LoadDaejang()
				End If
			Case TabPage유방암.Name, "유방암"
				If _cont.SaveYubang(False) Then
					_cont.LoadYubang()
					Msg("[유방암]이 저장되었습니다..!!")
				End If
			Case TabPage자궁경부암.Name, "자궁경부암"
				If _cont.SaveWomb(False) Then
					_cont.LoadWomb()
					Msg("[자궁경부암]이 저장되었습니다..!!")
				End If
			Case TabPage폐암.Name, "폐암"
				If _cont.SavePye(False) Then
					_cont.LoadPye()
					Msg("[폐암]이 저장되었습니다..!!")
				End If
		End Select
		' Status is re-read even when the save failed or no tab matched. This keeps the tab
		' enabling in IsEnabledCancer and the delete gates in step with the database.
		_status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
		IsEnabledCancer(_info.Injuk, _status, _orderList, True)
	End Sub
	Private Sub PanjeungSave암검진()
		' A result cannot be confirmed until a cancer questionnaire exists. FindAutoByEiAuto
		' returning 0 means there is none, and the user is moved to the questionnaire tab.
		If ExamCancerQuestionnaireRepository.FindAutoByEiAuto(_info.Injuk.Auto) = 0 Then
			Msg($"작성된 문진표가 없습니다. {vbCrLf}문진표를 작성 후 진행 해주세요..!!")
			Tab암.SelectedTabPage = TabPage암문진표
			Return
		End If

		Select Case CanTab
			Case TabPage암문진표.Name, "문진표(암)"
				Dim isSave = Sub암검진문진표.Save(_info.Injuk, True)
				If isSave Then
					ExamStatusRepository.UpdateCancerQn(_info.Injuk.Auto, True)
					Msg("[암문진표] 결과확정 되었습니다..!!")
				End If
			Case TabPage위암.Name, "위암"
				If _cont.SaveWi(True) Then
					_cont.LoadWi()
				End If
			Case TabPage간암.Name, "간암"
				If _cont.Savegan(True) Then
					_cont.LoadGan()
				End If
			Case TabPage대장암.Name, "대장암"
				If _cont.SaveDaejang(True) Then
					_cont.LoadDaejang()
				End If
			Case TabPage유방암.Name, "유방암"
				If _cont.SaveYubang(True) Then
					_cont.LoadYubang()
					Msg("[유방암] 결과확정 되었습니다..!!")
				End If
			Case TabPage자궁경부암.Name, "자궁경부암"
				If _cont.SaveWomb(True) Then
					_cont.LoadWomb()
					Msg("[자궁경부암] 결과확정 되었습니다..!!")
				End If
			Case TabPage폐암.Name, "폐암"
				If _cont.SavePye(True) Then
					_cont.LoadPye()
					Msg("[폐암] 결과확정 되었습니다..!!")
				End If
		End Select
		' The re-read after confirming lets CancerPageValue see the advanced stage. A later delete
		' on this tab then triggers the confirmation prompt.
		_status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
		IsEnabledCancer(_info.Injuk, _status, _orderList, True)
	End Sub
End Class
