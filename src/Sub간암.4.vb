' Relays edits on this screen to _cont, one setter per control, and switches between two tab
' pages, 상반기 and 하반기. Every handler returns at once while _isLoaded is false, so values put into
' the controls during loading are not written back. ToolFee and Toolpwd are shared by both pages,
' so their handlers pick the GanIndex0 or GanIndex1 setter from SelPage. A page change writes that
' page's gubun code, refreshes the shared editors from LoadGanModel, and makes spnlTop follow the
' enabled state of the page's panel. The module at the end maps SelPage to the same gubun codes.
Imports System.Windows.Forms
Imports tallaLia.Models
Imports cspModCommon
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpressLib.TextEditL

Partial Public Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView, ISub간암

#Region "Constructor"

#End Region

#Region "Initialize"


#End Region

#Region "ChangeSender"

    Private Sub chkUn2_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_2.CheckedChanged
        ' _isLoaded must become true only after the controls are filled, or filling them would
        ' send every loaded value back through these setters.
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_2(chkUn2_2.GetChk())
    End Sub

    Private Sub chkUn2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_3.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_3(chkUn2_3.GetChk())
    End Sub

    Private Sub chkUn2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_4.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_4(chkUn2_4.GetChk())
    End Sub

    Private Sub chkUn2_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_5.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_5(chkUn2_5.GetChk())
    End Sub

    Private Sub chkUn2_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_6.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_6(chkUn2_6.GetChk())
    End Sub

    Private Sub chkUn2_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_7.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_7(chkUn2_7.GetChk())
    End Sub

    Private Sub chkUn2_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_8.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Liver2_8(chkUn2_8.GetChk())
    End Sub

    Private Sub txtUn2_1_EditValueChanged(sender As Object, e As EventArgs) Handles txtUn2_1.EditValueChanged
        If _isLoaded = False Then Exit Sub
        ' The setter gets whatever ConvertModule.ParseDecimal returns for the text as it is right
        ' now, so each intermediate edit is passed on, not just the final value.
        _cont.SetGanIndex1_LesionSize1(ConvertModule.ParseDecimal(txtUn2_1.Text))
    End Sub

    Private Sub txtUn2_2_EditValueChanged(sender As Object, e As EventArgs) Handles txtUn2_2.EditValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_LesionSize2(ConvertModule.ParseDecimal(txtUn2_2.Text))
    End Sub

    Private Sub txtUn2_3_EditValueChanged(sender As Object, e As EventArgs) Handles txtUn2_3.EditValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_LesionSize3(ConvertModule.ParseDecimal(txtUn2_3.Text))
    End Sub

    Private Sub chkUnKita1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita1.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc1(chkUnKita1.GetChk())
    End Sub

    Private Sub chkUnKita2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita2.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc2(chkUnKita2.GetChk())
    End Sub

    Private Sub chkUnKita3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita3.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc3(chkUnKita3.GetChk())
    End Sub

    Private Sub chkUnKita4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita4.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc4(chkUnKita4.GetChk())
    End Sub

    Private Sub chkUnKita5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita5.CheckedChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc5(chkUnKita5.GetChk())
    End Sub

    Private Sub chkUnKita6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita6.CheckedChanged
        If _isLoaded = False Then Exit Sub
        ' The text box can be used only while its check box is ticked. Unticking clears the text,
        ' which fires txtUnkita6_EditValueChanged, so _cont gets SetGanIndex1_Etc6Text("") first
        ' and the check value second.
        txtUnkita6.Enabled = chkUnKita6.Checked
        If chkUnKita6.Checked = False Then txtUnkita6.Text = ""

        _cont.SetGanIndex1_Etc6(chkUnKita6.GetChk())
    End Sub

    Private Sub txtUnkita6_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnkita6.EditValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc6Text(txtUnkita6.Text)
    End Sub

    Private Sub chkUnKita7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnKita7.CheckedChanged
        If _isLoaded = False Then Exit Sub
        ' Same pairing as chkUnKita6: the text is cleared and sent to _cont before
        ' SetGanIndex1_Etc7 stores the check value.
        txtUnkita7.Enabled = chkUnKita7.Checked
        If chkUnKita7.Checked = False Then txtUnkita7.Text = ""

        _cont.SetGanIndex1_Etc7(chkUnKita7.GetChk())
    End Sub

    Private Sub txtUnkita7_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnkita7.EditValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Etc7Text(txtUnkita7.Text)
    End Sub

    Private Sub ToolPanJeungGubun하반기_ChangedCmbValue1(sender As Object, e As EventArgs) Handles ToolPanJeungGubun하반기.ChangedCmbValue1
        If _isLoaded = False Then Exit Sub
        ' Only combo value "4" enables the text part. Picking another value disables it but leaves
        ' its text and the stored PanText as they are.
        Dim isEtc = ToolPanJeungGubun하반기.CmbValue1 = "4"
        ToolPanJeungGubun하반기.TextEnabled = isEtc
        _cont.SetGanIndex1_PanGubun(ToolPanJeungGubun하반기.CmbValue1)
    End Sub

    Private Sub ToolPanJeungGubun하반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPanJeungGubun하반기.ChangedTextValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_PanText(ToolPanJeungGubun하반기.TextValue)
    End Sub

    Private Sub ToolAdvisory하반기_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory하반기.MemoEditValueChanged
        If _isLoaded = False Then Exit Sub
        _cont.SetGanIndex1_Memo(ToolAdvisory하반기.Value)
    End Sub

    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        If _isLoaded = False Then Exit Sub
        ' Only 상반기 goes to the GanIndex0 setter. Every other SelPage value, 하반기 included, goes to
        ' GanIndex1.
        Select Case SelPage
            Case Sub간암SelPage.상반기
                _cont.SetGanIndex0_Fee(ToolFee.CmbValue)
            Case Else
                _cont.SetGanIndex1_Fee(ToolFee.CmbValue)
        End Select
    End Sub

    Private Sub ToolFee_CheckEditCheckChanged(sender As Object, e As EventArgs) Handles ToolFee.CheckEditCheckChanged
        If _isLoaded = False Then Exit Sub
        Select Case SelPage
            Case Sub간암SelPage.상반기
                _cont.SetGanIndex0_Prior(ToolFee.ChkValue1)
            Case Else
                _cont.SetGanIndex1_Prior(ToolFee.ChkValue1)
        End Select
    End Sub

    Private Sub Toolpwd_ChangedCmbValue(sender As Object, e As EventArgs) Handles Toolpwd.ChangedCmbValue
        If _isLoaded = False Then Exit Sub
        Select Case SelPage
            Case Sub간암SelPage.상반기
                _cont.SetGanIndex0_Pwd(Toolpwd.CmbValue)
            Case Else
                _cont.SetGanIndex1_Pwd(Toolpwd.CmbValue)
        End Select
    End Sub

    ''' <summary>
    ''' Guards the tab change before it happens. Once the control is loaded, a disabled half
    ''' cannot be selected.
    ''' </summary>
    Private Sub Tab간암_SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs) Handles Tab간암.SelectedPageChanging
        ' Before loading completes, no check is made, so any page, disabled or not, can be
        ' selected then.
        If _isLoaded = False Then Exit Sub
        If Not e.Page.Enabled Then e.Cancel = True
    End Sub
#End Region

#Region "ChangeCancer"
    Private Sub Tab간암_SelectedPageChanged(sender As Object, e As SelectedPageChangedEventArgs) Handles Tab간암.SelectedPageChanged
        If _isLoaded = False Then Exit Sub

        ' These codes match ToSubCode: "08" for 상반기 and "11" for the other page.
        If SelPage = Sub간암SelPage.상반기 Then
            _cont?.SetGanIndex0_Gubun("08")
        Else
            _cont?.SetGanIndex1_Gubun("11")
        End If

        ' The shared fee and pwd editors are reloaded after the gubun is written, so they show the
        ' model that LoadGanModel returns once the page has changed.
        CommonTitle()

        ' spnlTop follows the panel of the selected page. If SelPage is neither named value,
        ' spnlTop keeps its current state.
        If SelPage = Sub간암SelPage.상반기 Then
            spnlTop.Enabled = pnl간암상반기.Enabled
        ElseIf SelPage = Sub간암SelPage.하반기 Then
            spnlTop.Enabled = pnl간암하반기.Enabled
        End If
    End Sub

    Private Sub CommonTitle()
        Dim Ganmd = _cont.LoadGanModel()
        ' With no model, the editors are reset to an empty fee, a "0" prior flag and an empty pwd,
        ' so values from the previous page are not left on screen.
        If Ganmd Is Nothing Then
            ToolFee.CmbValue = ""
            ToolFee.ChkValue1 = "0"
            Toolpwd.CmbValue = ""
            Exit Sub
        End If
        ' Fee, Prior and Pwd are copied as they are, so a model field that is Nothing reaches the
        ' editor unchanged.
        ToolFee.CmbValue = Ganmd.Fee
        ToolFee.ChkValue1 = Ganmd.Prior
        Toolpwd.CmbValue = Ganmd.Pwd
    End Sub

#End Region
End Class
''' <summary>
''' Gives SelPage a ToSubCode extension that turns the selected page into the same gubun code the
''' tab handler writes.
''' </summary>
Public Module Sub간암Extensions

    <Runtime.CompilerServices.Extension>
    Public Function ToSubCode(selPage As Sub간암SelPage) As String
        ' Code starts empty, but Case Else covers every value not matched before it, so the
        ' function never returns the empty string.
        Dim Code = ""
        ' For example, 상반기 returns "08", while 하반기, or any integer cast to Sub간암SelPage that has
        ' no name, returns "11".
        Select Case selPage
            Case Sub간암SelPage.상반기
                Code = "08"
            Case Else
                Code = "11"
        End Select
        Return Code
    End Function
End Module
