' Relays each user edit on the two 위암 tab pages to the controller held in _cont, with one event
' handler per control and one setter per field. Edits on the 내시경 page go to the SetWiIndex0_*
' setters, edits on the 조영 page go to the SetWiIndex1_* setters, and the fee tool and tab switch
' feed both. Every edit handler returns at once until the Load event sets _isLoaded, so values
' written into controls while the form is built or filled are not echoed back to the controller.
' Beyond plain forwarding, the code enforces a few UI rules. The three finding slots on a page may
' not share a code, code "9" in any slot unlocks the 기타 group, a 조직검사 code of "1" unlocks the
' pathologist and judgement controls, and a 판정 code of "5" unlocks its free text.
Imports tallaLia.Models

Partial Public Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView
    Implements ISub위암
    ''' <summary>
    ''' Runs on each page switch once loaded, and re-points the shared fee tool and the record's
    ''' sub-code at the page selected by SelPage.
    ''' </summary>
    Private Sub Tab위암_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles Tab위암.SelectedPageChanged
        If Not _isLoaded Then Exit Sub
        ' Only the 내시경 page shows the Sub위암판정1 judgement panel; every other page hides it.
        Dim isVisible = SelPage = Sub위암SelPage.내시경
        Sub위암판정1.Visible = isVisible

        ' ToolFee's enabled state mirrors the exam panel of the selected page. A page that is
        ' neither 내시경 nor 조영 leaves ToolFee.Enabled as it was.
        If SelPage = Sub위암SelPage.내시경 Then
            ToolFee.Enabled = pnl위내시경검사.Enabled
        ElseIf SelPage = Sub위암SelPage.조영 Then
            ToolFee.Enabled = pnl위장조영검사.Enabled
        End If

        ' The sub-code goes to the index 0 record on 내시경 and to the index 1 record in every other
        ' case, so any further page would also land on index 1. These are the only calls here that
        ' use ?., so they are skipped without error while _cont is Nothing.
        If isVisible Then
            _cont?.SetWiIndex0_Gubun(SelPage.ToSubCode)
        Else
            _cont?.SetWiIndex1_Gubun(SelPage.ToSubCode)
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag that every other handler checks; before this runs, control edits are not
    ''' forwarded.
    ''' </summary>
    Private Sub Sub위암_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' The fee check box feeds only the page-independent SetWi_Prior; no per-page copy is kept.
    ''' </summary>
    Private Sub ToolFee_CheckEditCheckChanged(sender As Object, e As EventArgs) Handles ToolFee.CheckEditCheckChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWi_Prior(ToolFee.ChkValue1)
    End Sub

    ''' <summary>
    ''' The fee code is stored twice: once at the shared level and once on the record of the page
    ''' selected when the change happens. A later page switch does not copy the value to the other
    ''' record.
    ''' </summary>
    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWi_Fee(ToolFee.CmbValue)
        If SelPage = Sub위암SelPage.내시경 Then _cont.SetWiIndex0_Fee(ToolFee.CmbValue) Else _cont.SetWiIndex1_Fee(ToolFee.CmbValue)
    End Sub



#Region " 내시경 "
    ''' <summary>
    ''' Reads all three slots first, so the rules below judge the state that already includes the
    ''' new choice. The value is sent to the controller last, after any clearing.
    ''' </summary>
    Private Sub Tool관찰소견내시경1_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        Dim cmbVal1 = Tool관찰소견내시경1.CmbValue
        Dim cmbVal2 = Tool관찰소견내시경2.CmbValue
        Dim cmbVal3 = Tool관찰소견내시경3.CmbValue
        ' With "9" this slot's checkboxes are disabled and the 기타 group is enabled. Any other code
        ' re-enables this slot's checkboxes, and 기타 stays enabled only while another slot holds "9".
        ' TabStop follows, so keyboard focus reaches 기타 only when it is in use.
        Tool관찰소견내시경1.CheckEnableds = cmbVal1 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견내시경기타.CheckEnableds = is기타

        Tool관찰소견내시경기타.TabStop = is기타


        ' Duplicate rule: if this slot now matches either other slot, this slot is emptied and the
        ' other slots keep their codes. Example: slots 2 and 3 hold "2" and "4", and picking "4"
        ' here clears slot 1, so Nothing is sent below. VB string = treats Nothing and "" as
        ' equal, so two empty slots also match, and the clear is then a no-op.
        If cmbVal1 = cmbVal2 OrElse cmbVal1 = cmbVal3 Then
            Tool관찰소견내시경1.CmbValue = Nothing
        End If

        ' Reads the control again instead of cmbVal1, so a rejected duplicate reaches the
        ' controller as Nothing rather than as the duplicate code.
        _cont.SetWiIndex0_sogyeon1(Tool관찰소견내시경1.CmbValue)


    End Sub

    ''' <summary>
    ''' Slot 2 version of the slot 1 handler: the same "9" and duplicate rules, sent through
    ''' SetWiIndex0_sogyeon2.
    ''' </summary>
    Private Sub Tool관찰소견내시경2_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        Dim cmbVal1 = Tool관찰소견내시경1.CmbValue
        Dim cmbVal2 = Tool관찰소견내시경2.CmbValue
        Dim cmbVal3 = Tool관찰소견내시경3.CmbValue
        Tool관찰소견내시경2.CheckEnableds = cmbVal2 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견내시경기타.CheckEnableds = is기타

        Tool관찰소견내시경기타.TabStop = is기타


        ' Only the slot being edited is ever emptied; slots 1 and 3 are compared but never changed
        ' here.
        If cmbVal2 = cmbVal1 OrElse cmbVal2 = cmbVal3 Then
            Tool관찰소견내시경2.CmbValue = Nothing
        End If

        ' Sent after the duplicate check, so a duplicate arrives as Nothing.
        _cont.SetWiIndex0_sogyeon2(Tool관찰소견내시경2.CmbValue)
    End Sub

    ''' <summary>
    ''' Slot 3 version of the two handlers above, sent through SetWiIndex0_sogyeon3.
    ''' </summary>
    Private Sub Tool관찰소견내시경3_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        Dim cmbVal1 = Tool관찰소견내시경1.CmbValue
        Dim cmbVal2 = Tool관찰소견내시경2.CmbValue
        Dim cmbVal3 = Tool관찰소견내시경3.CmbValue
        Tool관찰소견내시경3.CheckEnableds = cmbVal3 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견내시경기타.CheckEnableds = is기타

        Tool관찰소견내시경기타.TabStop = is기타


        ' Slot 3 is the one cleared on a match; slots 1 and 2 keep their codes.
        If cmbVal3 = cmbVal1 OrElse cmbVal3 = cmbVal2 Then
            Tool관찰소견내시경3.CmbValue = Nothing
        End If

        _cont.SetWiIndex0_sogyeon3(Tool관찰소견내시경3.CmbValue)
    End Sub

    ''' <summary>
    ''' Sends the biopsy code first, then tests it for "1". That single flag gates both the
    ''' pathologist picker and the Sub위암판정1 panel.
    ''' </summary>
    Private Sub Tool조직검사내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool조직검사내시경.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Jojic(Tool조직검사내시경.CmbValue)

        Dim Val = (Tool조직검사내시경.CmbValue = "1")
        Tool병리의사내시경.DoctorEnabled = Val
        ' When the code is not "1", the picker's current name and number are sent again here, so
        ' the record's pathologist fields match what the now-disabled picker shows. With code "1",
        ' later picker edits arrive through Tool병리의사내시경_ChangedTextValueChanged.
        If Not Val Then
            _cont.SetWiIndex0_Jindandoctor(Tool병리의사내시경.DoctorName)
            _cont.SetWiIndex0_Jindanmeonheo(Tool병리의사내시경.DoctorNumber)
        End If

        ' Any code other than "1", including an empty one, disables the judgement panel and then
        ' calls Clear(True) on it. Picking "1" again re-enables the panel, but this handler
        ' restores none of the cleared values.
        Sub위암판정1.SetEnabled(Val)
        If Not Val Then
            Sub위암판정1.Clear(True)
        End If

    End Sub

    ''' <summary>
    ''' Plain one-to-one relay of the exam place code onto the index 0 record; the handlers down to
    ''' the memo follow the same pattern.
    ''' </summary>
    Private Sub Tool검진장소내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소내시경.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Place(Tool검진장소내시경.CmbValue)
    End Sub

    ''' <summary>
    ''' Exam date. YmdValue is passed on as the control returns it, with no format or range check
    ''' here.
    ''' </summary>
    Private Sub Tool검진일자내시경_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자내시경.YmdEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Ymd(Tool검진일자내시경.YmdValue)
    End Sub

    ''' <summary>
    ''' Judgement date. Nothing here checks it against the exam date.
    ''' </summary>
    Private Sub Tool판정일자내시경_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자내시경.YmdEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Panymd(Tool판정일자내시경.YmdValue)
    End Sub

    ''' <summary>
    ''' Exam doctor. The name and the number go to two separate setters, name first, on each text
    ''' change.
    ''' </summary>
    Private Sub ToolDoctors내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolDoctors내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Doctor(ToolDoctors내시경.DoctorName)
        _cont.SetWiIndex0_Meonheo(ToolDoctors내시경.DoctorNumber)
    End Sub

    ''' <summary>
    ''' Judging doctor. The name, number and DoctorJumin go to three setters in that order.
    ''' </summary>
    Private Sub ToolPDoctors내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPDoctors내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Pandoctor(ToolPDoctors내시경.DoctorName)
        _cont.SetWiIndex0_Panmeonheo(ToolPDoctors내시경.DoctorNumber)
        _cont.SetWiIndex0_PanJumin(ToolPDoctors내시경.DoctorJumin)
    End Sub

    ''' <summary>
    ''' Pathologist picker edits. The same two setters are also called from the biopsy handler
    ''' whenever its code is not "1".
    ''' </summary>
    Private Sub Tool병리의사내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool병리의사내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Jindandoctor(Tool병리의사내시경.DoctorName)
        _cont.SetWiIndex0_Jindanmeonheo(Tool병리의사내시경.DoctorNumber)
    End Sub

    ''' <summary>
    ''' Forwards the Tool장애인내시경 code unchanged to SetWiIndex0_Pwd.
    ''' </summary>
    Private Sub Tool장애인내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool장애인내시경.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Pwd(Tool장애인내시경.CmbValue)
    End Sub
    ''' <summary>
    ''' Code "5" is the only value that enables the free-text box. Picking another code disables the
    ''' box, but this handler neither clears the text nor calls SetWiIndex0_PanText, so earlier text
    ''' is not withdrawn here.
    ''' </summary>
    Private Sub ToolPanJeungGubun내시경_ChangedCmbValue1(sender As Object, e As EventArgs) Handles ToolPanJeungGubun내시경.ChangedCmbValue1
        If Not _isLoaded Then Exit Sub

        Dim Val = (ToolPanJeungGubun내시경.CmbValue1 = "5")
        ToolPanJeungGubun내시경.TextEnabled = Val
        ' The code is sent after the text box state is set, whatever the code is.
        _cont.SetWiIndex0_Pangubun(ToolPanJeungGubun내시경.CmbValue1)

    End Sub

    ''' <summary>
    ''' The free text has its own setter, separate from the code, and is sent on each text change.
    ''' </summary>
    Private Sub ToolPanJeungGubun내시경_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPanJeungGubun내시경.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_PanText(ToolPanJeungGubun내시경.TextValue)
    End Sub

    ''' <summary>
    ''' Advisory memo. The whole Value is sent on each edit-value change.
    ''' </summary>
    Private Sub ToolAdvisory내시경_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory내시경.MemoEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Memo(ToolAdvisory내시경.Value)
    End Sub


    ''' <summary>
    ''' Check box handlers map control numbers to setter suffixes. The control has no Chk5 handler
    ''' here, so Chk1–Chk4 feed _1–_4 and Chk6–Chk9 shift down by one to feed _5–_8. Example: Chk7
    ''' on slot 1 calls SetWiIndex0_sogyeon1_6.
    ''' </summary>
    Private Sub Tool관찰소견내시경1_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_1(Tool관찰소견내시경1.CheckValue1)
    End Sub
    Private Sub Tool관찰소견내시경1_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_2(Tool관찰소견내시경1.CheckValue2)
    End Sub
    Private Sub Tool관찰소견내시경1_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_3(Tool관찰소견내시경1.CheckValue3)
    End Sub
    Private Sub Tool관찰소견내시경1_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_4(Tool관찰소견내시경1.CheckValue4)
    End Sub
    ''' <summary>
    ''' First of the shifted pairs: Chk6 feeds suffix _5 and CheckValue6 is the value read.
    ''' </summary>
    Private Sub Tool관찰소견내시경1_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_5(Tool관찰소견내시경1.CheckValue6)
    End Sub
    Private Sub Tool관찰소견내시경1_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_6(Tool관찰소견내시경1.CheckValue7)
    End Sub
    Private Sub Tool관찰소견내시경1_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_7(Tool관찰소견내시경1.CheckValue8)
    End Sub
    ''' <summary>
    ''' Last of slot 1's boxes: Chk9 fills suffix _8.
    ''' </summary>
    Private Sub Tool관찰소견내시경1_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경1.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon1_8(Tool관찰소견내시경1.CheckValue9)
    End Sub

    ''' <summary>
    ''' Slot 2 check boxes, with the same shift from Chk number to suffix as slot 1.
    ''' </summary>
    Private Sub Tool관찰소견내시경2_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_1(Tool관찰소견내시경2.CheckValue1)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_2(Tool관찰소견내시경2.CheckValue2)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_3(Tool관찰소견내시경2.CheckValue3)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_4(Tool관찰소견내시경2.CheckValue4)
    End Sub
    ''' <summary>
    ''' Chk6 feeds suffix _5 here too.
    ''' </summary>
    Private Sub Tool관찰소견내시경2_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_5(Tool관찰소견내시경2.CheckValue6)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_6(Tool관찰소견내시경2.CheckValue7)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_7(Tool관찰소견내시경2.CheckValue8)
    End Sub
    Private Sub Tool관찰소견내시경2_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경2.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon2_8(Tool관찰소견내시경2.CheckValue9)
    End Sub

    ''' <summary>
    ''' Slot 3 check boxes, with the same shift from Chk number to suffix.
    ''' </summary>
    Private Sub Tool관찰소견내시경3_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_1(Tool관찰소견내시경3.CheckValue1)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_2(Tool관찰소견내시경3.CheckValue2)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_3(Tool관찰소견내시경3.CheckValue3)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_4(Tool관찰소견내시경3.CheckValue4)
    End Sub
    ''' <summary>
    ''' Chk6 feeds suffix _5, as on slots 1 and 2.
    ''' </summary>
    Private Sub Tool관찰소견내시경3_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_5(Tool관찰소견내시경3.CheckValue6)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_6(Tool관찰소견내시경3.CheckValue7)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_7(Tool관찰소견내시경3.CheckValue8)
    End Sub
    Private Sub Tool관찰소견내시경3_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경3.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_sogyeon3_8(Tool관찰소견내시경3.CheckValue9)
    End Sub


    ''' <summary>
    ''' 기타 group boxes feed Etc1–Etc8: Chk1–Chk4 go to Etc1–Etc4, Chk6–Chk8 go to Etc5–Etc7, and the
    ''' Kita box goes to Etc8. The group's CheckEnableds is true only while some finding slot holds
    ''' "9".
    ''' </summary>
    Private Sub Tool관찰소견내시경기타_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc1(Tool관찰소견내시경기타.CheckValue1)
    End Sub
    Private Sub Tool관찰소견내시경기타_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc2(Tool관찰소견내시경기타.CheckValue2)
    End Sub
    Private Sub Tool관찰소견내시경기타_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc3(Tool관찰소견내시경기타.CheckValue3)
    End Sub
    Private Sub Tool관찰소견내시경기타_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc4(Tool관찰소견내시경기타.CheckValue4)
    End Sub
    ''' <summary>
    ''' Shifted mapping starts here: Chk6 goes to Etc5.
    ''' </summary>
    Private Sub Tool관찰소견내시경기타_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc5(Tool관찰소견내시경기타.CheckValue6)
    End Sub
    Private Sub Tool관찰소견내시경기타_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc6(Tool관찰소견내시경기타.CheckValue7)
    End Sub
    Private Sub Tool관찰소견내시경기타_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc7(Tool관찰소견내시경기타.CheckValue8)
    End Sub

    ''' <summary>
    ''' The Kita box fills the last position, Etc8; its companion text is sent separately through
    ''' Etc8Text.
    ''' </summary>
    Private Sub Tool관찰소견내시경기타_ChkKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.ChkKitaChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc8(Tool관찰소견내시경기타.CheckValueKita)
    End Sub

    ''' <summary>
    ''' The Kita text is forwarded on each change, whether or not the Kita box is checked.
    ''' </summary>
    Private Sub Tool관찰소견내시경기타_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견내시경기타.TextKitaChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex0_Etc8Text(Tool관찰소견내시경기타.TextBoxKita)
    End Sub

#End Region


#Region " 조영 "
    ''' <summary>
    ''' The contrast finding combos send the value before the duplicate check. The "9" and
    ''' duplicate rules match the endoscopy slots.
    ''' </summary>
    Private Sub Tool관찰소견조영1_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        ' Example: slots 2 and 3 hold "1" and "2", and picking "2" here sends "2" first; the block
        ' below then empties this slot.
        _cont.SetWiIndex1_sogyeon1(Tool관찰소견조영1.CmbValue)

        Dim cmbVal1 = Tool관찰소견조영1.CmbValue
        Dim cmbVal2 = Tool관찰소견조영2.CmbValue
        Dim cmbVal3 = Tool관찰소견조영3.CmbValue
        ' Uses the value read before clearing, so picking "9" always disables this slot's boxes,
        ' even when "9" is rejected as a duplicate just below.
        Tool관찰소견조영1.CheckEnableds = cmbVal1 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견조영기타.CheckEnableds = is기타

        Tool관찰소견조영기타.TabStop = is기타

        ' Only this slot is ever emptied; slots 2 and 3 are only compared.
        If cmbVal1 = cmbVal2 OrElse cmbVal1 = cmbVal3 Then
            Tool관찰소견조영1.CmbValue = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Slot 2 version of the slot 1 handler; it also sends the value before judging duplicates.
    ''' </summary>
    Private Sub Tool관찰소견조영2_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2(Tool관찰소견조영2.CmbValue)
        Dim cmbVal1 = Tool관찰소견조영1.CmbValue
        Dim cmbVal2 = Tool관찰소견조영2.CmbValue
        Dim cmbVal3 = Tool관찰소견조영3.CmbValue
        Tool관찰소견조영2.CheckEnableds = cmbVal2 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견조영기타.CheckEnableds = is기타

        Tool관찰소견조영기타.TabStop = is기타

        ' Only slot 2 is emptied on a match with slot 1 or 3.
        If cmbVal2 = cmbVal1 OrElse cmbVal2 = cmbVal3 Then
            Tool관찰소견조영2.CmbValue = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Slot 3 version; it sends first and then applies the same "9" and duplicate rules.
    ''' </summary>
    Private Sub Tool관찰소견조영3_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3(Tool관찰소견조영3.CmbValue)
        Dim cmbVal1 = Tool관찰소견조영1.CmbValue
        Dim cmbVal2 = Tool관찰소견조영2.CmbValue
        Dim cmbVal3 = Tool관찰소견조영3.CmbValue
        Tool관찰소견조영3.CheckEnableds = cmbVal3 <> "9"
        Dim is기타 As Boolean = cmbVal1 = "9" OrElse cmbVal2 = "9" OrElse cmbVal3 = "9"
        Tool관찰소견조영기타.CheckEnableds = is기타

        Tool관찰소견조영기타.TabStop = is기타

        ' Only slot 3 is emptied on a match with slot 1 or 2.
        If cmbVal3 = cmbVal1 OrElse cmbVal3 = cmbVal2 Then
            Tool관찰소견조영3.CmbValue = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Exam place for the index 1 record. This and the following handlers each relay one value, as
    ''' on the 내시경 page.
    ''' </summary>
    Private Sub Tool검진장소조영_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소조영.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Place(Tool검진장소조영.CmbValue)
    End Sub
    ''' <summary>
    ''' Method code, sent through SetWiIndex1_Method; the 내시경 page sends no such field.
    ''' </summary>
    Private Sub Tool검사방법조영_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검사방법조영.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Method(Tool검사방법조영.CmbValue)
    End Sub
    ''' <summary>
    ''' Tool조영제 code. Like the method code, it is forwarded only from this page.
    ''' </summary>
    Private Sub Tool조영제_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool조영제.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Joyung(Tool조영제.CmbValue)
    End Sub

    ''' <summary>
    ''' Exam date, passed as the control returns it.
    ''' </summary>
    Private Sub Tool검진일자조영_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자조영.YmdEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Ymd(Tool검진일자조영.YmdValue)
    End Sub
    ''' <summary>
    ''' Judgement date, with no check against the exam date.
    ''' </summary>
    Private Sub Tool판정일자조영_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자조영.YmdEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Panymd(Tool판정일자조영.YmdValue)
    End Sub
    ''' <summary>
    ''' Tool판독의뢰여부조영 code goes to SetWiIndex1_PanDock. This page has no biopsy gate, so nothing here
    ''' enables or clears other controls.
    ''' </summary>
    Private Sub Tool판독의뢰여부조영_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판독의뢰여부조영.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_PanDock(Tool판독의뢰여부조영.CmbValue)
    End Sub

    ''' <summary>
    ''' Exam doctor for index 1: name then number, as two calls.
    ''' </summary>
    Private Sub ToolDoctors조영_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolDoctors조영.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Doctor(ToolDoctors조영.DoctorName)
        _cont.SetWiIndex1_Meonheo(ToolDoctors조영.DoctorNumber)
    End Sub

    ''' <summary>
    ''' Judging doctor for index 1: name, number and DoctorJumin, in that order.
    ''' </summary>
    Private Sub ToolPDoctors조영_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPDoctors조영.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Pandoctor(ToolPDoctors조영.DoctorName)
        _cont.SetWiIndex1_Panmeonheo(ToolPDoctors조영.DoctorNumber)
        _cont.SetWiIndex1_PanJumin(ToolPDoctors조영.DoctorJumin)
    End Sub

    ''' <summary>
    ''' Forwards the Tool장애인조영 code unchanged to SetWiIndex1_Pwd.
    ''' </summary>
    Private Sub Tool장애인조영_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool장애인조영.ChangedCmbValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Pwd(Tool장애인조영.CmbValue)
    End Sub
    ''' <summary>
    ''' Contrast slot 1 check boxes, with the same shift as the 내시경 slots: Chk1–Chk4 feed _1–_4 and
    ''' Chk6–Chk9 feed _5–_8.
    ''' </summary>
    Private Sub Tool관찰소견조영1_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_1(Tool관찰소견조영1.CheckValue1)
    End Sub
    Private Sub Tool관찰소견조영1_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_2(Tool관찰소견조영1.CheckValue2)
    End Sub
    Private Sub Tool관찰소견조영1_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_3(Tool관찰소견조영1.CheckValue3)
    End Sub
    Private Sub Tool관찰소견조영1_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_4(Tool관찰소견조영1.CheckValue4)
    End Sub
    Private Sub Tool관찰소견조영1_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_5(Tool관찰소견조영1.CheckValue6)
    End Sub
    Private Sub Tool관찰소견조영1_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_6(Tool관찰소견조영1.CheckValue7)
    End Sub
    Private Sub Tool관찰소견조영1_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_7(Tool관찰소견조영1.CheckValue8)
    End Sub
    Private Sub Tool관찰소견조영1_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영1.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon1_8(Tool관찰소견조영1.CheckValue9)
    End Sub

    ''' <summary>
    ''' Contrast slot 2 check boxes, with the same shift.
    ''' </summary>
    Private Sub Tool관찰소견조영2_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_1(Tool관찰소견조영2.CheckValue1)
    End Sub
    Private Sub Tool관찰소견조영2_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_2(Tool관찰소견조영2.CheckValue2)
    End Sub
    Private Sub Tool관찰소견조영2_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_3(Tool관찰소견조영2.CheckValue3)
    End Sub
    Private Sub Tool관찰소견조영2_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_4(Tool관찰소견조영2.CheckValue4)
    End Sub
    Private Sub Tool관찰소견조영2_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_5(Tool관찰소견조영2.CheckValue6)
    End Sub
    Private Sub Tool관찰소견조영2_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_6(Tool관찰소견조영2.CheckValue7)
    End Sub
    Private Sub Tool관찰소견조영2_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_7(Tool관찰소견조영2.CheckValue8)
    End Sub
    Private Sub Tool관찰소견조영2_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영2.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon2_8(Tool관찰소견조영2.CheckValue9)
    End Sub

    ''' <summary>
    ''' Contrast slot 3 check boxes, with the same shift.
    ''' </summary>
    Private Sub Tool관찰소견조영3_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_1(Tool관찰소견조영3.CheckValue1)
    End Sub
    Private Sub Tool관찰소견조영3_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_2(Tool관찰소견조영3.CheckValue2)
    End Sub
    Private Sub Tool관찰소견조영3_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_3(Tool관찰소견조영3.CheckValue3)
    End Sub
    Private Sub Tool관찰소견조영3_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_4(Tool관찰소견조영3.CheckValue4)
    End Sub
    Private Sub Tool관찰소견조영3_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_5(Tool관찰소견조영3.CheckValue6)
    End Sub
    Private Sub Tool관찰소견조영3_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_6(Tool관찰소견조영3.CheckValue7)
    End Sub
    Private Sub Tool관찰소견조영3_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_7(Tool관찰소견조영3.CheckValue8)
    End Sub
    Private Sub Tool관찰소견조영3_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영3.Chk9ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_sogyeon3_8(Tool관찰소견조영3.CheckValue9)
    End Sub


    ''' <summary>
    ''' 기타 group for the index 1 record, mapped onto Etc1–Etc8 with the same shift as on the 내시경
    ''' page.
    ''' </summary>
    Private Sub Tool관찰소견조영기타_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk1ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc1(Tool관찰소견조영기타.CheckValue1)
    End Sub
    Private Sub Tool관찰소견조영기타_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk2ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc2(Tool관찰소견조영기타.CheckValue2)
    End Sub
    Private Sub Tool관찰소견조영기타_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk3ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc3(Tool관찰소견조영기타.CheckValue3)
    End Sub
    Private Sub Tool관찰소견조영기타_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk4ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc4(Tool관찰소견조영기타.CheckValue4)
    End Sub
    ''' <summary>
    ''' Chk6 goes to Etc5 here as well.
    ''' </summary>
    Private Sub Tool관찰소견조영기타_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk6ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc5(Tool관찰소견조영기타.CheckValue6)
    End Sub
    Private Sub Tool관찰소견조영기타_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk7ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc6(Tool관찰소견조영기타.CheckValue7)
    End Sub
    Private Sub Tool관찰소견조영기타_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.Chk8ChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc7(Tool관찰소견조영기타.CheckValue8)
    End Sub

    ''' <summary>
    ''' The Kita box maps to Etc8.
    ''' </summary>
    Private Sub Tool관찰소견조영기타_ChkKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.ChkKitaChangedEditValue
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Etc8(Tool관찰소견조영기타.CheckValueKita)
    End Sub

    ''' <summary>
    ''' Same "5" rule as the 내시경 판정 combo: only code "5" enables the text box, and the code is then
    ''' sent to the index 1 record.
    ''' </summary>
    Private Sub ToolPanjeungGubun조영_ChangedCmbValue1(sender As Object, e As EventArgs) Handles ToolPanjeungGubun조영.ChangedCmbValue1
        If Not _isLoaded Then Exit Sub

        Dim Val = (ToolPanjeungGubun조영.CmbValue1 = "5")
        ToolPanjeungGubun조영.TextEnabled = Val
        _cont.SetWiIndex1_Pangubun(ToolPanjeungGubun조영.CmbValue1)

    End Sub
    ''' <summary>
    ''' Free text for the "5" case, sent on its own.
    ''' </summary>
    Private Sub ToolPanjeungGubun조영_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPanjeungGubun조영.ChangedTextValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_PanText(ToolPanjeungGubun조영.TextValue)
    End Sub

    ''' <summary>
    ''' Advisory memo for the index 1 record, sent whole on each change.
    ''' </summary>
    Private Sub ToolAdvisory조영_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory조영.MemoEditValueChanged
        If Not _isLoaded Then Exit Sub
        _cont.SetWiIndex1_Memo(ToolAdvisory조영.Value)
    End Sub

#End Region

End Class
