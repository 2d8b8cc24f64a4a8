' Keeps a form section in step with a CancerController. The section has a 판정 combo, a 포셉 combo,
' thirteen 6.x check boxes with a 6.11 text, and five 7.x boxes with a 7.5 text. DataLoad copies
' an ExamDaeJangModel into the controls and Clear empties them. After that, each control's change
' handler pushes its one new value to the controller through SetDaejang, tagged Sub대장암SelPage.내시경,
' with the value placed by argument position and Nothing passed everywhere else. The 판정 value
' decides which panel is enabled, and the 6.11 and 7.5 boxes decide whether their text boxes are.
' SetController must run before any edit can reach the controller.
Imports tallaLia.Models

''' <summary>
''' Of the shown members, only SetController carries an Implements clause. DataLoad, Clear and
''' DaeJangPanValidate are public members that callers reach on this class directly.
''' </summary>
Public Class Sub대장암판정
    Implements ICancerView
    ''' <summary>
    ''' This stays Nothing until SetController runs. Every handler calls through ?., so a change
    ''' raised before then is dropped instead of throwing a null reference error.
    ''' </summary>
    Dim _cont As CancerController

    ''' <summary>
    ''' This overwrites any earlier controller, and from the next change on, values go only to the
    ''' one given here.
    ''' </summary>
    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        _cont = controller
    End Sub

    ''' <summary>
    ''' Maps an error kind onto the control that should carry it, then throws the exception it was
    ''' handed. For the four listed kinds the method never returns normally. Any other kind matches
    ''' no Case, so the method returns without throwing and ex is not raised.
    ''' </summary>
    Public Sub DaeJangPanValidate(ex As CancerException, type As CancerException.DaeJangEErrorType)
        Select Case type
            Case CancerException.DaeJangEErrorType.판정
                ' Throw needs an exception object, so SetControl must return one. The two combo
                ' cases attach the inner cmb of the tool control, not the tool control itself.
                Throw ex.SetControl(Tool판정.cmb)
            Case CancerException.DaeJangEErrorType.포셉
                Throw ex.SetControl(Tool포셉.cmb)
            Case CancerException.DaeJangEErrorType.암6Text
                ' The free-text errors point at the text boxes, not at their check boxes chk6_11
                ' and chk7_5.
                Throw ex.SetControl(txt6_11)
            Case CancerException.DaeJangEErrorType.기타사항7Text
                Throw ex.SetControl(txtkita7_5)
        End Select
    End Sub

    ''' <summary>
    ''' Copies a stored record into the controls. Each box whose state changes raises its
    ''' CheckedChanged handler and so makes a SetDaejang call, which means loading also sends the
    ''' loaded values to the controller one at a time whenever _cont is set.
    ''' </summary>
    Public Sub DataLoad(daejang As ExamDaeJangModel)
        ' 판정 is set first. If the combo raises ChangedCmbValue for it, the two panels are enabled
        ' or disabled before the boxes inside them are filled.
        Tool판정.CmbValue = daejang.Panjeung
        Tool포셉.CmbValue = daejang.Reusable
        ' SetChk turns each stored value into the Boolean that Checked needs. The handlers below
        ' use GetChk on the box for the opposite direction.
        chk6_1_1.Checked = ConvertModule.SetChk(daejang.Cancer6_1_1)
        chk6_1_2.Checked = ConvertModule.SetChk(daejang.Cancer6_1_2)
        chk6_1_3.Checked = ConvertModule.SetChk(daejang.Cancer6_1_3)
        chk6_2.Checked = ConvertModule.SetChk(daejang.Cancer6_2)
        chk6_3.Checked = ConvertModule.SetChk(daejang.Cancer6_3)
        chk6_4.Checked = ConvertModule.SetChk(daejang.Cancer6_4)
        chk6_5.Checked = ConvertModule.SetChk(daejang.Cancer6_5)
        chk6_6.Checked = ConvertModule.SetChk(daejang.Cancer6_6)
        chk6_7.Checked = ConvertModule.SetChk(daejang.Cancer6_7)
        chk6_8.Checked = ConvertModule.SetChk(daejang.Cancer6_8)
        chk6_9.Checked = ConvertModule.SetChk(daejang.Cancer6_9)
        chk6_10.Checked = ConvertModule.SetChk(daejang.Cancer6_10)
        ' chk6_11 is set before txt6_11. If this unticks it, its handler empties and disables the
        ' text box, and the stored text is then written on the next line, so that emptying cannot
        ' wipe the loaded text.
        chk6_11.Checked = ConvertModule.SetChk(daejang.Cancer6_11)
        ' When the text differs from what the box held, this raises txt6_11.EditValueChanged,
        ' which sends the text in slot 89.
        txt6_11.Text = daejang.Cancer6_11Text
        chk7_1.Checked = ConvertModule.SetChk(daejang.Etc7_1)
        chk7_2.Checked = ConvertModule.SetChk(daejang.Etc7_2)
        chk7_3.Checked = ConvertModule.SetChk(daejang.Etc7_3)
        chk7_4.Checked = ConvertModule.SetChk(daejang.Etc7_4)
        ' The same order holds for 7.5: the box first, then the text, so the unticking handler
        ' cannot erase the text loaded after it.
        chk7_5.Checked = ConvertModule.SetChk(daejang.Etc7_5)
        ' A loaded 7.5 text lands even when chk7_5 is unticked, leaving text in a box that its
        ' handler may have disabled.
        txtkita7_5.Text = daejang.Etc7_5Text
    End Sub

    ''' <summary>
    ''' Resets every control that DataLoad fills, in the same order, and never touches the panels or
    ''' the text boxes' Enabled state directly.
    ''' </summary>
    Public Sub Clear()
        ' An empty 판정 equals neither "6" nor "7". When ChangedCmbValue runs for it, both panels
        ' end up disabled.
        Tool판정.CmbValue = ""
        Tool포셉.CmbValue = ""
        ' For the Boolean Checked property, Nothing converts to False, so each box ends unticked.
        ' Only a box that was ticked changes state, and so only that box raises its handler and
        ' reports to the controller.
        chk6_1_1.Checked = Nothing
        chk6_1_2.Checked = Nothing
        chk6_1_3.Checked = Nothing
        chk6_2.Checked = Nothing
        chk6_3.Checked = Nothing
        chk6_4.Checked = Nothing
        chk6_5.Checked = Nothing
        chk6_6.Checked = Nothing
        chk6_7.Checked = Nothing
        chk6_8.Checked = Nothing
        chk6_9.Checked = Nothing
        chk6_10.Checked = Nothing
        ' If 6.11 was ticked, unticking it here already empties txt6_11 through its handler. The
        ' explicit empty text on the next line covers a box that was already unticked yet still
        ' held text, as DataLoad can leave it.
        chk6_11.Checked = Nothing
        ' Emptying a non-empty text raises EditValueChanged, so the controller receives an empty
        ' 6.11 text in slot 89.
        txt6_11.Text = ""
        chk7_1.Checked = Nothing
        chk7_2.Checked = Nothing
        chk7_3.Checked = Nothing
        chk7_4.Checked = Nothing
        ' Unticking 7.5 runs chk7_5_CheckedChanged, which empties and disables txtkita7_5 before
        ' the line below.
        chk7_5.Checked = Nothing
        ' This covers the 7.5 text when the box was already unticked, and like 6.11 it reports the
        ' empty text in slot 95 when the text changes.
        txtkita7_5.Text = ""
    End Sub

    ''' <summary>
    ''' The 6.x panel is enabled only for "6" and the 7.x panel only for "7". Any other value, ""
    ''' included, disables both.
    ''' </summary>
    Private Sub Tool판정_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판정.ChangedCmbValue
        ' Each comparison is an exact string match. With "6", val암 is True and val기타 is False, so
        ' pnlCancer opens and pnlKita closes; with "7", the reverse happens.
        Dim val암 = Tool판정.CmbValue = "6"
        Dim val기타 = Tool판정.CmbValue = "7"
        ' Disabling a panel leaves the boxes and texts inside it as they are. Nothing here unticks
        ' them or sends them again.
        pnlCancer.Enabled = val암
        pnlKita.Enabled = val기타

        ' SetDaejang takes its values by position. After the page value come 95 slots, and this
        ' view fills only slots 74 to 95. 판정 goes in slot 74 and 포셉 in 75. The thirteen 6.x boxes
        ' go in 76 to 88, the 6.11 text in 89, the five 7.x boxes in 90 to 94 and the 7.5 text in
        ' 95. Every other slot is passed as Nothing, so adding or dropping a single Nothing moves
        ' the value onto a different field.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Tool판정.CmbValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '포셉
    Private Sub Tool포셉_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool포셉.ChangedCmbValue
        ' The designer's items give 포셉 the values "0", "1" or "9", and it holds "" after Clear.
        ' Whatever value is current goes into slot 75 as it is.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Tool포셉.CmbValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '판정6
    '6.1.1
    Private Sub chk6_1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_1_1.CheckedChanged
        ' The 6.x handlers differ only in which slot carries the value. 6_1_1 uses slot 76 and
        ' each following box takes the next slot, up to 6_11 in slot 88. The slot follows the item
        ' number, not the screen layout, even though 6_7 sits beside 6_6 and 6_9 beside 6_8.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, ConvertModule.GetChk(chk6_1_1), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.1.2
    Private Sub chk6_1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_1_2.CheckedChanged
        ' The value is the fourth entry after the 73 leading Nothing slots, which puts 6.1.2 in
        ' slot 77 (73 + 4).
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_1_2), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.1.3
    Private Sub chk6_1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_1_3.CheckedChanged
        ' The value is the fifth entry after the 73 leading slots, so 6.1.3 lands in slot 78.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_1_3), Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '6.2
    Private Sub chk6_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_2.CheckedChanged
        ' The value is the sixth entry after the leading 73, which gives 6.2 slot 79.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_2), Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.3
    Private Sub chk6_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_3.CheckedChanged
        ' The value is the seventh entry after the leading 73, so 6.3 goes in slot 80.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_3), Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '6.4
    Private Sub chk6_4_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_4.CheckedChanged
        ' The value is the eighth entry after the leading 73, so 6.4 goes in slot 81.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_4), Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.5
    Private Sub chk6_5_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_5.CheckedChanged
        ' The value is the ninth entry after the leading 73, so 6.5 goes in slot 82.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_5), Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.6
    Private Sub chk6_6_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_6.CheckedChanged
        ' The value is the last entry on the first row after the leading 73, its tenth, so 6.6
        ' goes in slot 83.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_6),
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '6.7
    Private Sub chk6_7_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_7.CheckedChanged
        ' The value opens the second row after the leading 73, so 6.7 is the eleventh entry and
        ' lands in slot 84. The next row of the argument list starts here, which makes this
        ' position easy to misplace when editing.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            ConvertModule.GetChk(chk6_7), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.8
    Private Sub chk6_8_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_8.CheckedChanged
        ' The value is the second entry on the second row, twelfth overall after the leading 73,
        ' so 6.8 lands in slot 85.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, ConvertModule.GetChk(chk6_8), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.9
    Private Sub chk6_9_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_9.CheckedChanged
        ' The value is the thirteenth entry after the leading 73, so 6.9 goes in slot 86.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, ConvertModule.GetChk(chk6_9), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.10
    Private Sub chk6_10_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_10.CheckedChanged
        ' The value is the fourteenth entry after the leading 73, so 6.10 goes in slot 87.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_10), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub


    '6.11
    Private Sub chk6_11_CheckedChanged(sender As Object, e As EventArgs) Handles chk6_11.CheckedChanged
        ' The state is read once, so the emptying and the Enabled change below both use the new
        ' value.
        Dim val = chk6_11.Checked
        ' When the box is unticked, the text is emptied before the controller call below. If the
        ' box held text, that change raises txt6_11.EditValueChanged. The controller then receives
        ' the empty text in slot 89 first and the unticked box in slot 88 second.
        If val = False Then txt6_11.Text = ""
        ' The text box is usable only while the box is ticked. Re-ticking brings it back empty
        ' whenever an earlier untick cleared it.
        txt6_11.Enabled = val
        ' The value is the fifteenth entry after the leading 73, so 6.11 goes in slot 88, just
        ' before its own text in slot 89.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk6_11), Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '6.11 text
    Private Sub txtkita7_11_EditValueChanged(sender As Object, e As EventArgs) Handles txt6_11.EditValueChanged
        ' This handler is wired to txt6_11, not to the 7.5 box, and sends the 6.11 free text in
        ' slot 89. It runs on every text change, including the emptying done by
        ' chk6_11_CheckedChanged, and also while loading or clearing.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, txt6_11.Text, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '판정7
    '7.1
    Private Sub chk7_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_1.CheckedChanged
        ' The 7.x boxes continue after the 6.11 text. 7_1 uses slot 90, and each following box
        ' takes the next slot, up to 7_4 in 93.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk7_1), Nothing, Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '7.2
    Private Sub chk7_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_2.CheckedChanged
        ' The value is the eighteenth entry after the leading 73, so 7.2 goes in slot 91.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk7_2), Nothing, Nothing,
            Nothing, Nothing)
    End Sub

    '7.3
    Private Sub chk7_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_3.CheckedChanged
        ' The value is the nineteenth entry after the leading 73, so 7.3 goes in slot 92.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk7_3), Nothing,
            Nothing, Nothing)
    End Sub

    '7.4
    Private Sub chk7_4_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_4.CheckedChanged
        ' The value is the last entry on the second row, twentieth after the leading 73, so 7.4
        ' goes in slot 93.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chk7_4),
            Nothing, Nothing)
    End Sub

    '7.5
    Private Sub chk7_5_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_5.CheckedChanged
        ' The state is read once so that the emptying and the Enabled change agree.
        Dim val = chk7_5.Checked
        ' This works like 6.11. Unticking empties txtkita7_5 first, which sends the empty text in
        ' slot 95 before the unticked box goes in slot 94.
        If val = False Then txtkita7_5.Text = ""
        ' As with 6.11, txtkita7_5 accepts input only while 7.5 is ticked.
        txtkita7_5.Enabled = val
        ' The value is the first entry on the third row, twenty-first after the leading 73, so 7.5
        ' goes in slot 94. The single Nothing after it keeps slot 95, the 7.5 text, out of this
        ' call.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            ConvertModule.GetChk(chk7_5), Nothing)
    End Sub

    '7.5 text
    Private Sub txtkita7_5_EditValueChanged(sender As Object, e As EventArgs) Handles txtkita7_5.EditValueChanged
        ' This sends the 7.5 free text in slot 95, the last slot. It also runs when
        ' chk7_5_CheckedChanged empties the box.
        _cont?.SetDaejang(Sub대장암SelPage.내시경,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, txtkita7_5.Text)
    End Sub
End Class
