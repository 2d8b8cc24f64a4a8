Imports tallaLia.Models
Imports DevExpress.XtraBars.Navigation

Partial Public Class Sub대장암

    ''' <summary>
    ''' Load does no data work of its own. Until it sets _isLoaded, each handler below that tests
    ''' the flag sends nothing to _cont. The enabling logic of Tool검사방법잠혈 and Tool관찰소견 runs before
    ''' that test, so it still reacts to values set earlier.
    ''' </summary>
    Private Sub Sub대장암_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Handlers below drop edits raised while the designer builds the screen. The tab may have been chosen before Load,
        ' while Tab대장암_SelectedPageChanged skipped the judgement panel, so it is shown here.
        _isLoaded = True
        ' This is the same test as in Tab대장암_SelectedPageChanged, so the two places must agree on
        ' which tab owns the judgement panel.
        Sub대장암판정1.Visible = SelPage = Sub대장암SelPage.내시경
    End Sub

    Private Sub HandleDaejangClear()
        ' The clear resets both tabs, not only the selected one, through the same Clear the rest
        ' of the screen uses.
        Clear()
    End Sub

    ''' <summary>
    ''' Fills the colonoscopy tab, in step with the colonoscopy part of Clear.
    ''' </summary>
    Private Sub HandleDaejangLoaded1(daeJang As ExamDaeJangModel, cancerInfo As ExamCancerInfoModel)
        ' Only the endoscopy tab's controls and the shared header are filled here, so the stool
        ' tab's tools keep what they had. Cheonggu comes from the exam model, and priority and fee
        ' come from the cancer info model. Both models are read without a Nothing check.
        Me.chkCheonggu.Checked = SetChk(daeJang.Cheonggu)
        Me.chkPrior.Checked = SetChk(cancerInfo.DaejangPrior)
        Me.ToolFee.CmbValue = cancerInfo.DaejangFee

        Me.ToolPwd내시경.CmbValue = daeJang.Pwd
        Me.Tool검진일자내시경.YmdValue = daeJang.Ymd
        Me.Tool판정일자내시경.YmdValue = daeJang.Panymd
        Me.Tool검진장소내시경.CmbValue = daeJang.Place
        Me.Tool검사의사내시경.DoctorName = daeJang.Doctor
        Me.Tool검사의사내시경.DoctorNumber = daeJang.Meonheo
        Me.Tool판정의사내시경.DoctorName = daeJang.Pandoctor
        Me.Tool판정의사내시경.DoctorNumber = daeJang.Panmeonheo
        Me.Tool판정의사내시경.DoctorJumin = daeJang.Panjumin
        Me.Tool병리진단내시경.DoctorName = daeJang.Jindandoctor
        Me.Tool병리진단내시경.DoctorNumber = daeJang.Jindanmeonheo
        Me.Tool조직검사내시경.CmbValue = daeJang.Jojic
        Me.Tool장정결도내시경.CmbValue = daeJang.Bowel
        Me.Tool맹장삽입여부내시경.CmbValue = daeJang.Caecum
        Me.Tool절제처치내시경.CmbValue = daeJang.Jeolje
        Me.Tool전처치재료내시경.CmbValue = daeJang.Materials
        Me.Tool판정구분내시경.CmbValue1 = daeJang.Pangubun
        Me.Tool판정구분내시경.TextValue = daeJang.Pantext
        Me.ToolAdvisory내시경.Value = daeJang.Memo

        ' The three arrays share one row index: row 0 is Tool관찰소견1 with Sogyeon1 and Sogyeon1_1 to
        ' Sogyeon1_10. checks is a 3 by 10 array whose column k holds box k+1.
        Dim sogyeons = {Tool관찰소견1, Tool관찰소견2, Tool관찰소견3}
        Dim values = {daeJang.Sogyeon1, daeJang.Sogyeon2, daeJang.Sogyeon3}
        Dim checks = {
            {daeJang.Sogyeon1_1, daeJang.Sogyeon1_2, daeJang.Sogyeon1_3, daeJang.Sogyeon1_4, daeJang.Sogyeon1_5, daeJang.Sogyeon1_6, daeJang.Sogyeon1_7, daeJang.Sogyeon1_8, daeJang.Sogyeon1_9, daeJang.Sogyeon1_10},
            {daeJang.Sogyeon2_1, daeJang.Sogyeon2_2, daeJang.Sogyeon2_3, daeJang.Sogyeon2_4, daeJang.Sogyeon2_5, daeJang.Sogyeon2_6, daeJang.Sogyeon2_7, daeJang.Sogyeon2_8, daeJang.Sogyeon2_9, daeJang.Sogyeon2_10},
            {daeJang.Sogyeon3_1, daeJang.Sogyeon3_2, daeJang.Sogyeon3_3, daeJang.Sogyeon3_4, daeJang.Sogyeon3_5, daeJang.Sogyeon3_6, daeJang.Sogyeon3_7, daeJang.Sogyeon3_8, daeJang.Sogyeon3_9, daeJang.Sogyeon3_10}}
        For i = 0 To 2
            Dim row = i
            ' The finding value is set before its boxes. Setting a finding can run
            ' Tool관찰소견_ChangedCmbValue, which zeroes the boxes of each row whose finding is empty.
            ' Writing the boxes afterwards keeps the loaded values, and a row still blank at that
            ' moment is filled in its own later pass.
            sogyeons(row).CmbValue = values(row)
            ' Columns 0 to 8 become boxes 1 to 9 through SetCheckValues. Column 9 is box 10, which
            ' SetCheckValues does not touch.
            SetCheckValues(sogyeons(row), Enumerable.Range(0, 9).Select(Function(k) checks(row, k)).ToArray())
            sogyeons(row).CheckValue10 = checks(row, 9)
        Next
        ' After the findings, which empty the count while none is "2".
        Me.txt대장용종.Text = daeJang.Polyp
        ' The 기타 row is filled only after all three findings, since each finding change empties it
        ' while none of them is "5".
        SetCheckValues(Tool관찰소견기타, {daeJang.Etc5_1, daeJang.Etc5_2, daeJang.Etc5_3, daeJang.Etc5_4, daeJang.Etc5_5, daeJang.Etc5_6, daeJang.Etc5_7, daeJang.Etc5_8, daeJang.Etc5_9})
        Tool관찰소견기타.CheckValueKita = daeJang.Etc5_10
        Tool관찰소견기타.TextBoxKita = daeJang.Etc5_10Text

        ' The judgement sub-control takes the same exam model and fills its own fields from it.
        Sub대장암판정1.DataLoad(daeJang)
        ' The endoscopy claim tool loads from Eiauto with the fixed arguments "D2" and "17";
        ' ToolClaim잠혈 is not loaded here.
        Me.ToolClaim내시경.LoadClaim(daeJang.Eiauto, "D2", "17")
    End Sub

    ''' <summary>
    ''' Writes boxes 1 to 9 from values(0) to values(8). The array needs at least nine entries, or
    ''' an IndexOutOfRangeException is thrown. Box 10 and the 기타 box are set by the callers.
    ''' </summary>
    Private Shared Sub SetCheckValues(tool As ToolStomachOpinion, values As String())
        tool.CheckValue1 = values(0) : tool.CheckValue2 = values(1) : tool.CheckValue3 = values(2)
        tool.CheckValue4 = values(3) : tool.CheckValue5 = values(4) : tool.CheckValue6 = values(5)
        tool.CheckValue7 = values(6) : tool.CheckValue8 = values(7) : tool.CheckValue9 = values(8)
    End Sub

    ''' <summary>
    ''' Enables or disables both tabs together and then selects the stool blood test tab.
    ''' </summary>
    Public Sub IsTabPageEnabled(isPageEnabled As Boolean)
        ' Both tabs take the same flag. The panel and fee locks that SetTabStatus sets at status
        ' 40 are not undone here; Clear lifts them.
        Me.Tab분변잠혈검사.Enabled = isPageEnabled
        Me.Tab대장내시경검사.Enabled = isPageEnabled
        Me.Tab대장암.SelectedPage = Me.Tab분변잠혈검사
    End Sub

    ''' <summary>
    ''' Icon from status 20 up, no icon at 0, and the tab's fields locked at 40.
    ''' </summary>
    Public Sub IsTabPageEnabled분변잠혈검사(status As String, isPageEnabled As Boolean)
        SetTabStatus(Me.Tab분변잠혈검사, Me.pnl잠혈, status, isPageEnabled)
    End Sub

    Public Sub IsTabPageEnabled내시경검사(status As String, isPageEnabled As Boolean)
        SetTabStatus(Me.Tab대장내시경검사, Me.pnl대장내시경검사, status, isPageEnabled)
        ' The judgement sub-control follows the same status-40 rule as the endoscopy panel, so a
        ' finalized colonoscopy also locks its judgement.
        Sub대장암판정1.Enabled = ParseInteger(status) <> 40
    End Sub

    ''' <summary>
    ''' Example: status "10" passes False to ChangeNavTabImage and leaves the panel and fee
    ''' editable. "30" passes True. "40" passes True and locks both the panel and the shared fee.
    ''' The tab's own Enabled comes only from isPageEnabled.
    ''' </summary>
    Private Sub SetTabStatus(tab As TabNavigationPage, pnl As Control, status As String, isPageEnabled As Boolean)
        Dim isFinalized = ParseInteger(status) = 40
        If ParseInteger(status) = 0 Then
            DevExpressModule.ClearNavTabImage(tab)
        Else
            DevExpressModule.ChangeNavTabImage(tab, ParseInteger(status) >= 20)
        End If
        tab.Enabled = isPageEnabled
        pnl.Enabled = Not isFinalized
        ' ToolFee is shared by both tabs, so the status set last decides its lock.
        ToolFee.Enabled = Not isFinalized
        ' Each call selects its tab, so when both statuses are set in turn, the tab set last is
        ' shown. That is the same tab whose lock ToolFee kept.
        Me.Tab대장암.SelectedPage = tab
    End Sub

    ''' <summary>
    ''' Returns the screen to an empty, editable state for both exam types.
    ''' </summary>
    Public Sub Clear()
        DevExpressModule.ClearNavTabImage(Me.Tab분변잠혈검사)
        DevExpressModule.ClearNavTabImage(Me.Tab대장내시경검사)
        ' Icons are cleared first. Then both tabs are enabled and the stool tab selected. Then the
        ' status-40 locks on both panels, the judgement and the fee are lifted.
        IsTabPageEnabled(True)
        Me.pnl잠혈.Enabled = True
        Me.pnl대장내시경검사.Enabled = True
        Sub대장암판정1.Enabled = True
        ToolFee.Enabled = True
        ToolClaim잠혈.Clear()
        ToolClaim내시경.Clear()

        chkCheonggu.Checked = False
        chkPrior.Checked = False
        ' Combo, date and text values return to "", while the check values of the finding tools
        ' return to the string "0".
        ToolFee.CmbValue = ""
        For Each t In {ToolPwd잠혈, ToolPwd내시경}
            t.CmbValue = ""
        Next
        For Each t In {Tool검진일자잠혈, Tool판정일자잠혈, Tool검진일자내시경, Tool판정일자내시경}
            t.YmdValue = ""
        Next
        For Each t In {ToolDoctors잠혈, ToolPDoctors잠혈, Tool검사의사내시경, Tool판정의사내시경, Tool병리진단내시경}
            t.DoctorName = ""
            t.DoctorNumber = ""
            t.DoctorJumin = ""
        Next
        For Each t In {Tool검진장소잠혈, Tool검진장소내시경, Tool조직검사내시경, Tool장정결도내시경, Tool맹장삽입여부내시경, Tool절제처치내시경, Tool전처치재료내시경}
            t.CmbValue = ""
        Next
        For Each t In {Tool검사방법잠혈, Tool검사결과잠혈, Tool참고치잠혈}
            t.CmbValue = ""
            t.Value2 = ""
        Next
        For Each t In {ToolPanJeungGubun잠혈, Tool판정구분내시경}
            t.CmbValue1 = ""
            t.TextValue = ""
        Next
        ToolAdvisory잠혈.Value = ""
        ToolAdvisory내시경.Value = ""
        txt대장용종.Text = ""
        ' There are nine zeros, exactly the boxes SetCheckValues writes. Box 10 and the 기타 check
        ' are set to "0" separately.
        Dim zeros = Enumerable.Repeat("0", 9).ToArray()
        For Each t In {Tool관찰소견1, Tool관찰소견2, Tool관찰소견3}
            t.CmbValue = ""
            SetCheckValues(t, zeros)
            t.CheckValue10 = "0"
        Next
        SetCheckValues(Tool관찰소견기타, zeros)
        Tool관찰소견기타.CheckValueKita = "0"
        Tool관찰소견기타.TextBoxKita = ""

        ' The judgement sub-control is cleared last, after its Enabled was restored above.
        Sub대장암판정1.Clear()
    End Sub

    ''' <summary>
    ''' After loading, a disabled tab cannot be selected.
    ''' </summary>
    Private Sub Tab대장암_SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs) Handles Tab대장암.SelectedPageChanging
        ' Before Load this handler cancels no change, so a tab chosen by IsTabPageEnabled or
        ' SetTabStatus during setup is not blocked here even while disabled.
        If _isLoaded AndAlso Not e.Page.Enabled Then e.Cancel = True
    End Sub

    Private Sub Tab대장암_SelectedPageChanged(sender As Object, e As SelectedPageChangedEventArgs) Handles Tab대장암.SelectedPageChanged
        If Not _isLoaded Then Exit Sub
        ' The judgement panel belongs to the colonoscopy tab only.
        Sub대장암판정1.Visible = SelPage = Sub대장암SelPage.내시경
        ' The shared fee follows the selected tab's panel lock. Example: with the stool tab at
        ' status 40 and endoscopy at 20, the fee is editable on the endoscopy tab and locked on
        ' the stool tab.
        ToolFee.Enabled = If(SelPage = Sub대장암SelPage.내시경, pnl대장내시경검사.Enabled, pnl잠혈.Enabled)
        ' The controller learns the tab and its ToSubCode code on each switch. _cont?. skips this
        ' while no controller is set, but the handlers below call _cont directly once loaded.
        _cont?.SetDaejang(SelPage, gubun:=SelPage.ToSubCode)
    End Sub

    Private Sub chkCheonggu_CheckedChanged(sender As Object, e As EventArgs) Handles chkCheonggu.CheckedChanged
        ' Each handler passes SelPage and only the named fields it changes. Shared controls such
        ' as chkCheonggu, chkPrior and ToolFee therefore write to whichever tab is selected.
        If _isLoaded Then _cont.SetDaejang(SelPage, cheonggu:=chkCheonggu.GetChk())
    End Sub

    Private Sub chkPrior_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrior.CheckedChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, prior:=chkPrior.GetChk())
    End Sub

    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, fee:=ToolFee.CmbValue)
    End Sub

    Private Sub ToolPwd_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolPwd잠혈.ChangedCmbValue, ToolPwd내시경.ChangedCmbValue
        ' One handler serves the tools of both tabs. ToolOf casts sender to the tool type, and the
        ' value is sent under SelPage, not under the tab that owns the sender.
        If _isLoaded Then _cont.SetDaejang(SelPage, pwd:=ToolOf(Of ToolItems)(sender).CmbValue)
    End Sub

    Private Sub Tool검진장소_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소잠혈.ChangedCmbValue, Tool검진장소내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, place:=ToolOf(Of ToolComboBox)(sender).CmbValue)
    End Sub

    Private Sub Tool검진일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자잠혈.YmdEditValueChanged, Tool검진일자내시경.YmdEditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, ymd:=ToolOf(Of ToolDate)(sender).YmdValue)
    End Sub

    Private Sub Tool판정일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자잠혈.YmdEditValueChanged, Tool판정일자내시경.YmdEditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, panYmd:=ToolOf(Of ToolDate)(sender).YmdValue)
    End Sub

    Private Sub Tool검사의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolDoctors잠혈.ChangedTextValueChanged, Tool검사의사내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        Dim doctor = ToolOf(Of ToolDoctors)(sender)
        ' This sends name and number only; the judging-doctor handler below also sends the Jumin.
        _cont.SetDaejang(SelPage, doctor:=doctor.DoctorName, meonheo:=doctor.DoctorNumber)
    End Sub

    Private Sub Tool판정의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPDoctors잠혈.ChangedTextValueChanged, Tool판정의사내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        Dim doctor = ToolOf(Of ToolDoctors)(sender)
        _cont.SetDaejang(SelPage, pandoctor:=doctor.DoctorName, panmeonheo:=doctor.DoctorNumber, panjumin:=doctor.DoctorJumin)
    End Sub

    Private Sub Tool병리진단내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool병리진단내시경.ChangedTextValueChanged
        ' The pathology doctor exists only on the endoscopy tab, so the control is named directly.
        If _isLoaded Then _cont.SetDaejang(SelPage, jindandoctor:=Tool병리진단내시경.DoctorName, jindanmeonheo:=Tool병리진단내시경.DoctorNumber)
    End Sub

    Private Sub Tool검사방법잠혈_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles Tool검사방법잠혈.ComboBoxEditValueChanged
        ' Only "2. 정량검사" takes the measured value and its reference value.
        Tool검사결과잠혈.TxtEnabled2 = Tool검사방법잠혈.CmbValue = "2"
        Tool참고치잠혈.TxtEnabled2 = Tool검사결과잠혈.TxtEnabled2
        If _isLoaded Then _cont.SetDaejang(SelPage, method:=Tool검사방법잠혈.CmbValue)
    End Sub

    Private Sub Tool검사결과잠혈_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles Tool검사결과잠혈.ComboBoxEditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, result:=Tool검사결과잠혈.CmbValue)
    End Sub

    Private Sub Tool검사결과잠혈_TextValue2EditValueChanged(sender As Object, e As EventArgs) Handles Tool검사결과잠혈.TextValue2EditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, value:=Tool검사결과잠혈.Value2)
    End Sub

    Private Sub Tool참고치잠혈_TextValue2EditValueChanged(sender As Object, e As EventArgs) Handles Tool참고치잠혈.TextValue2EditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, chamgo:=Tool참고치잠혈.Value2)
    End Sub

    Private Sub ToolPanJeungGubun_ChangedCmbValue1(sender As Object, e As EventArgs) Handles ToolPanJeungGubun잠혈.ChangedCmbValue1, Tool판정구분내시경.ChangedCmbValue1
        If Not _isLoaded Then Exit Sub
        ' Both tabs' judgement tools share this handler and are cast from sender.
        Dim tool = ToolOf(Of CancerTools)(sender)
        ' Only category "5" takes the free-text judgement.
        tool.TextEnabled = tool.CmbValue1 = "5"
        _cont.SetDaejang(SelPage, pangubun:=tool.CmbValue1)
    End Sub

    Private Sub Tool판정구분내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정구분내시경.ChangedTextValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, pantext:=Tool판정구분내시경.TextValue)
    End Sub

    Private Sub ToolAdvisory_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory잠혈.MemoEditValueChanged, ToolAdvisory내시경.MemoEditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, memo:=ToolOf(Of ToolAdvisory)(sender).Value)
    End Sub

    Private Sub Tool조직검사내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool조직검사내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, jojic:=Tool조직검사내시경.CmbValue)
    End Sub

    Private Sub Tool장정결도내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool장정결도내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, bowel:=Tool장정결도내시경.CmbValue)
    End Sub

    Private Sub Tool맹장삽입여부내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool맹장삽입여부내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, caecum:=Tool맹장삽입여부내시경.CmbValue)
    End Sub

    Private Sub txt대장용종_EditValueChanged(sender As Object, e As EventArgs) Handles txt대장용종.EditValueChanged
        If _isLoaded Then _cont.SetDaejang(SelPage, polyp:=txt대장용종.Text)
    End Sub

    Private Sub Tool절제처치내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool절제처치내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, jeolje:=Tool절제처치내시경.CmbValue)
    End Sub

    Private Sub Tool전처치재료내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool전처치재료내시경.ChangedCmbValue
        If _isLoaded Then _cont.SetDaejang(SelPage, materials:=Tool전처치재료내시경.CmbValue)
    End Sub

    Private Sub Tool관찰소견_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견1.ChangedCmbValue, Tool관찰소견2.ChangedCmbValue, Tool관찰소견3.ChangedCmbValue
        ' Every finding change recomputes from all three findings, not only the sender. Example:
        ' findings "2", "" and "5" enable the polyp count, the boxes of rows 1 and 3, and the 기타
        ' row. Row 2's boxes are greyed and set to "0".
        Dim sogyeons = {Tool관찰소견1, Tool관찰소견2, Tool관찰소견3}
        Dim zeros = Enumerable.Repeat("0", 9).ToArray()
        txt대장용종.Enabled = sogyeons.Any(Function(t) t.CmbValue = "2")
        If Not txt대장용종.Enabled Then txt대장용종.Text = ""
        ' A filled finding takes its location boxes, and "5. 기타" the 기타 boxes as well (ExamDaeJangModel requires them);
        ' what is greyed is emptied too, and its handler passes that on, so no greyed value is saved.
        For Each t In sogyeons
            t.CheckEnableds = t.CmbValue <> ""
            If Not t.CheckEnableds Then SetCheckValues(t, zeros) : t.CheckValue10 = "0"
        Next
        Tool관찰소견기타.CheckEnableds = sogyeons.Any(Function(t) t.CmbValue = "5")
        If Not Tool관찰소견기타.CheckEnableds Then SetCheckValues(Tool관찰소견기타, zeros) : Tool관찰소견기타.CheckValueKita = "0" : Tool관찰소견기타.TextBoxKita = ""
        ' The enabling above runs even before Load, so loaded values shape the screen; only the
        ' send to the controller waits.
        If Not _isLoaded Then Exit Sub
        Select Case True
            ' The finding is matched by comparing sender with each tool's inner cmb. A sender that
            ' matches neither of the first two is sent as sogyeon3.
            Case sender Is Tool관찰소견1.cmb : _cont.SetDaejang(SelPage, sogyeon1:=Tool관찰소견1.CmbValue)
            Case sender Is Tool관찰소견2.cmb : _cont.SetDaejang(SelPage, sogyeon2:=Tool관찰소견2.CmbValue)
            Case Else : _cont.SetDaejang(SelPage, sogyeon3:=Tool관찰소견3.CmbValue)
        End Select
    End Sub

    ''' <summary>
    ''' Box k of finding row n goes to Sogyeon{n}_{k}; box k of the 기타 row to Etc5_{k}.
    ''' </summary>
    Private Sub Tool관찰소견1_ChkChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견1.Chk1ChangedEditValue, Tool관찰소견1.Chk2ChangedEditValue, Tool관찰소견1.Chk3ChangedEditValue, Tool관찰소견1.Chk4ChangedEditValue, Tool관찰소견1.Chk5ChangedEditValue, Tool관찰소견1.Chk6ChangedEditValue, Tool관찰소견1.Chk7ChangedEditValue, Tool관찰소견1.Chk8ChangedEditValue, Tool관찰소견1.Chk9ChangedEditValue, Tool관찰소견1.Chk10ChangedEditValue
        ' Any one box change resends all ten values of row 1, so the controller gets the whole row
        ' each time.
        If Not _isLoaded Then Exit Sub
        With Tool관찰소견1
            _cont.SetDaejang(SelPage, sogyeon1_1:= .CheckValue1, sogyeon1_2:= .CheckValue2, sogyeon1_3:= .CheckValue3, sogyeon1_4:= .CheckValue4, sogyeon1_5:= .CheckValue5, sogyeon1_6:= .CheckValue6, sogyeon1_7:= .CheckValue7, sogyeon1_8:= .CheckValue8, sogyeon1_9:= .CheckValue9, sogyeon1_10:= .CheckValue10)
        End With
    End Sub

    Private Sub Tool관찰소견2_ChkChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견2.Chk1ChangedEditValue, Tool관찰소견2.Chk2ChangedEditValue, Tool관찰소견2.Chk3ChangedEditValue, Tool관찰소견2.Chk4ChangedEditValue, Tool관찰소견2.Chk5ChangedEditValue, Tool관찰소견2.Chk6ChangedEditValue, Tool관찰소견2.Chk7ChangedEditValue, Tool관찰소견2.Chk8ChangedEditValue, Tool관찰소견2.Chk9ChangedEditValue, Tool관찰소견2.Chk10ChangedEditValue
        If Not _isLoaded Then Exit Sub
        With Tool관찰소견2
            _cont.SetDaejang(SelPage, sogyeon2_1:= .CheckValue1, sogyeon2_2:= .CheckValue2, sogyeon2_3:= .CheckValue3, sogyeon2_4:= .CheckValue4, sogyeon2_5:= .CheckValue5, sogyeon2_6:= .CheckValue6, sogyeon2_7:= .CheckValue7, sogyeon2_8:= .CheckValue8, sogyeon2_9:= .CheckValue9, sogyeon2_10:= .CheckValue10)
        End With
    End Sub

    Private Sub Tool관찰소견3_ChkChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견3.Chk1ChangedEditValue, Tool관찰소견3.Chk2ChangedEditValue, Tool관찰소견3.Chk3ChangedEditValue, Tool관찰소견3.Chk4ChangedEditValue, Tool관찰소견3.Chk5ChangedEditValue, Tool관찰소견3.Chk6ChangedEditValue, Tool관찰소견3.Chk7ChangedEditValue, Tool관찰소견3.Chk8ChangedEditValue, Tool관찰소견3.Chk9ChangedEditValue, Tool관찰소견3.Chk10ChangedEditValue
        If Not _isLoaded Then Exit Sub
        With Tool관찰소견3
            _cont.SetDaejang(SelPage, sogyeon3_1:= .CheckValue1, sogyeon3_2:= .CheckValue2, sogyeon3_3:= .CheckValue3, sogyeon3_4:= .CheckValue4, sogyeon3_5:= .CheckValue5, sogyeon3_6:= .CheckValue6, sogyeon3_7:= .CheckValue7, sogyeon3_8:= .CheckValue8, sogyeon3_9:= .CheckValue9, sogyeon3_10:= .CheckValue10)
        End With
    End Sub

    Private Sub Tool관찰소견기타_ChkChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견기타.Chk1ChangedEditValue, Tool관찰소견기타.Chk2ChangedEditValue, Tool관찰소견기타.Chk3ChangedEditValue, Tool관찰소견기타.Chk4ChangedEditValue, Tool관찰소견기타.Chk5ChangedEditValue, Tool관찰소견기타.Chk6ChangedEditValue, Tool관찰소견기타.Chk7ChangedEditValue, Tool관찰소견기타.Chk8ChangedEditValue, Tool관찰소견기타.Chk9ChangedEditValue, Tool관찰소견기타.ChkKitaChangedEditValue, Tool관찰소견기타.TextKitaChangedEditValue
        If Not _isLoaded Then Exit Sub
        With Tool관찰소견기타
            ' The 기타 row resends its nine boxes, the 기타 check as etc5_10 and its text, even when
            ' only the text is edited.
            _cont.SetDaejang(SelPage, etc5_1:= .CheckValue1, etc5_2:= .CheckValue2, etc5_3:= .CheckValue3, etc5_4:= .CheckValue4, etc5_5:= .CheckValue5, etc5_6:= .CheckValue6, etc5_7:= .CheckValue7, etc5_8:= .CheckValue8, etc5_9:= .CheckValue9, etc5_10:= .CheckValueKita, etc5_10Text:= .TextBoxKita)
        End With
    End Sub
End Class
