' Handles the events of the liver exam-entry control and forwards each edited value to the
' controller _cont. First-half (상반기) editors go to SetGanIndex0_* setters and second-half (하반기)
' editors go to SetGanIndex1_* setters. Every editor handler returns early until Sub간암_Load sets
' _isLoaded, so changes made to the editors before Load are not forwarded. A change to one of the
' seven ultrasound combos of a half first passes through CheckDuplicateValues, which empties a
' repeated code and routes the value by combo name. It then passes through ControlsEnableds, which
' turns three checkbox groups on or off depending on whether any combo holds "6", "7" or "8". The
' enable helpers here clear a group before disabling it, and the cleared values reach the
' controller through the same CheckedChanged and EditValueChanged handlers, while SelPage decides
' which half the shared helpers act on.
Imports System.Runtime.CompilerServices
Imports tallaLia.Models
Imports cspVarSetup
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports tallaLia.ConvertModule

Partial Public Class Sub간암
    Inherits XtraUserControl
    Implements ICancerView, ISub간암

    '초음파 (상반기)

#Region "IsCheckEnabled - 스크리닝 체크 후 검진 내용 활성화 "

    ''' <summary>
    ''' Turns the second-half group tied to code "7" on or off. ControlsEnableds passes True when
    ''' any second-half ultrasound combo holds "7". The panel, eight check boxes and three size
    ''' boxes all follow the one flag.
    ''' </summary>
    Private Sub IsCheckUnEnabled2(isEnabled As Boolean)

        ' Only a disable clears the group; an enable leaves current entries as they are. The clear
        ' raises the controls' change events, so once loaded, handlers such as
        ' chkUn2_1_CheckedChanged send the unchecked state to the controller.
        If isEnabled = False Then
            ChkUnClear2()
        End If

        ' TabStop follows Enabled so keyboard focus skips the panel while its contents are off.
        StackPanel6.Enabled = isEnabled
        StackPanel6.TabStop = isEnabled

        chkUn2_1.Enabled = isEnabled
        chkUn2_2.Enabled = isEnabled
        chkUn2_3.Enabled = isEnabled
        chkUn2_4.Enabled = isEnabled
        chkUn2_5.Enabled = isEnabled
        chkUn2_6.Enabled = isEnabled
        chkUn2_7.Enabled = isEnabled
        chkUn2_8.Enabled = isEnabled

        txtUn2_1.Enabled = isEnabled
        txtUn2_2.Enabled = isEnabled
        txtUn2_3.Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' Turns the first-half group tied to code "8" on or off, called from ControlsEnableds while
    ''' SelPage is 상반기. txtUpkita6 and txtUpkita7 are not set here; they follow their check boxes
    ''' through CheckEdit6_CheckedChanged and CheckEdit7_CheckedChanged.
    ''' </summary>
    Private Sub IsCheckUpKitaEnabled(isEnabled As Boolean)

        If isEnabled = False Then
            ' Unchecking chkUpKita6 and chkUpKita7 here runs their handlers, which also disable
            ' and empty txtUpkita6 and txtUpkita7, so once loaded a disabled group leaves no free
            ' text behind.
            ChkUpKitaClear()
        End If

        PanelControl3.Enabled = isEnabled
        PanelControl3.TabStop = isEnabled

        chkUpKita1.Enabled = isEnabled
        chkUpKita2.Enabled = isEnabled

        chkUpKita3.Enabled = isEnabled
        chkUpKita4.Enabled = isEnabled
        chkUpKita5.Enabled = isEnabled
        chkUpKita6.Enabled = isEnabled
        chkUpKita7.Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' Second-half counterpart of IsCheckUpKitaEnabled, driven by code "8" when SelPage is not 상반기;
    ''' the seven chkUnKita boxes are cleared before they are disabled.
    ''' </summary>
    Private Sub IsCheckUnKitaEnabled(isEnabled As Boolean)

        If isEnabled = False Then
            ChkUnKitaClear()
        End If

        PanelControl8.Enabled = isEnabled
        PanelControl8.TabStop = isEnabled

        chkUnKita1.Enabled = isEnabled
        chkUnKita2.Enabled = isEnabled

        chkUnKita3.Enabled = isEnabled
        chkUnKita4.Enabled = isEnabled
        chkUnKita5.Enabled = isEnabled
        chkUnKita6.Enabled = isEnabled
        chkUnKita7.Enabled = isEnabled
    End Sub

#End Region

#Region "ChkClear - 전체 체크박스 해제"

    ''' <summary>
    ''' Unchecks the eight first-half chkUp1 boxes. After Load each change runs its CheckedChanged
    ''' handler below, which sends GetChk's result to SetGanIndex0_Liver1_1 through Liver1_8.
    ''' </summary>
    Private Sub ChkUpClear1()
        chkUp1_1.Checked = False
        chkUp1_2.Checked = False
        chkUp1_3.Checked = False
        chkUp1_4.Checked = False
        chkUp1_5.Checked = False
        chkUp1_6.Checked = False
        chkUp1_7.Checked = False
        chkUp1_8.Checked = False
    End Sub

    ''' <summary>
    ''' Besides the eight chkUp2 boxes, empties the three size boxes. Each emptied box runs its
    ''' EditValueChanged handler, so the controller receives ParseDecimal of the empty text for
    ''' LesionSize1 to LesionSize3.
    ''' </summary>
    Private Sub ChkUpClear2()
        chkUp2_1.Checked = False
        chkUp2_2.Checked = False
        chkUp2_3.Checked = False
        chkUp2_4.Checked = False
        chkUp2_5.Checked = False
        chkUp2_6.Checked = False
        chkUp2_7.Checked = False
        chkUp2_8.Checked = False

        txtUp2_1.Text = ""
        txtUp2_2.Text = ""
        txtUp2_3.Text = ""
    End Sub

    ''' <summary>
    ''' Unchecks all seven chkUpKita boxes; see IsCheckUpKitaEnabled for how boxes 6 and 7 also
    ''' empty their text boxes.
    ''' </summary>
    Private Sub ChkUpKitaClear()
        chkUpKita1.Checked = False
        chkUpKita2.Checked = False
        chkUpKita3.Checked = False
        chkUpKita4.Checked = False
        chkUpKita5.Checked = False
        chkUpKita6.Checked = False
        chkUpKita7.Checked = False
    End Sub

    ''' <summary>
    ''' Second-half counterpart of ChkUpClear1. After Load, the chkUn1 handlers forward each cleared
    ''' box to SetGanIndex1_Liver1_1 through Liver1_8.
    ''' </summary>
    Private Sub ChkUnClear1()
        chkUn1_1.Checked = False
        chkUn1_2.Checked = False
        chkUn1_3.Checked = False
        chkUn1_4.Checked = False
        chkUn1_5.Checked = False
        chkUn1_6.Checked = False
        chkUn1_7.Checked = False
        chkUn1_8.Checked = False
    End Sub

    ''' <summary>
    ''' Second-half counterpart of ChkUpClear2: the eight chkUn2 boxes and the three txtUn2 size
    ''' boxes are reset together.
    ''' </summary>
    Private Sub ChkUnClear2()
        chkUn2_1.Checked = False
        chkUn2_2.Checked = False
        chkUn2_3.Checked = False
        chkUn2_4.Checked = False
        chkUn2_5.Checked = False
        chkUn2_6.Checked = False
        chkUn2_7.Checked = False
        chkUn2_8.Checked = False

        txtUn2_1.Text = ""
        txtUn2_2.Text = ""
        txtUn2_3.Text = ""
    End Sub

    ''' <summary>
    ''' Unchecks the seven second-half chkUnKita boxes; IsCheckUnKitaEnabled calls it before
    ''' disabling them.
    ''' </summary>
    Private Sub ChkUnKitaClear()
        chkUnKita1.Checked = False
        chkUnKita2.Checked = False
        chkUnKita3.Checked = False
        chkUnKita4.Checked = False
        chkUnKita5.Checked = False
        chkUnKita6.Checked = False
        chkUnKita7.Checked = False
    End Sub

#End Region

#Region "ControlsEnabled"

    ''' <summary>
    ''' Recomputes which of three checkbox groups are usable from the combos in comboBoxList. Each
    ''' group is enabled while at least one combo holds its code: "6" for the first group, "7" for
    ''' the second and "8" for the Kita group. For example, combos holding "2", "6" and "8" enable
    ''' groups 1 and 3 and disable and clear group 2. All three groups are set on every call, so a
    ''' combo that moves from "6" to "7" turns group 1 off and group 2 on in one pass.
    ''' </summary>
    Private Sub ControlsEnableds(comboBoxList As List(Of ComboBoxEdit))

        Dim isEnabled1 = comboBoxList.Any(Function(cmb) cmb.GetValue() = "6")
        ' The half is chosen by SelPage, not by which list was passed, so callers must pass the
        ' list of the half that SelPage names; otherwise one half's groups would follow the other
        ' half's combos.
        If SelPage = Sub간암SelPage.상반기 Then
            IsCheckUpEnabled1(isEnabled1)
        Else
            IsCheckUnEnabled1(isEnabled1)
        End If

        Dim isEnabled2 = comboBoxList.Any(Function(cmb) cmb.GetValue() = "7")
        If SelPage = Sub간암SelPage.상반기 Then
            IsCheckUpEnabled2(isEnabled2)
        Else
            IsCheckUnEnabled2(isEnabled2)
        End If

        Dim isEnabled3 = comboBoxList.Any(Function(cmb) cmb.GetValue() = "8")
        If SelPage = Sub간암SelPage.상반기 Then
            IsCheckUpKitaEnabled(isEnabled3)
        Else
            IsCheckUnKitaEnabled(isEnabled3)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shared handler for the seven first-half ultrasound combos. Each ChangedCmbValueN event
    ''' arrives with the changed ComboBoxEdit as sender, which the cast below relies on.
    ''' </summary>
    Private Sub Tool초음파상반기_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool초음파상반기.ChangedCmbValue1, Tool초음파상반기.ChangedCmbValue2, Tool초음파상반기.ChangedCmbValue3, Tool초음파상반기.ChangedCmbValue4, Tool초음파상반기.ChangedCmbValue5, Tool초음파상반기.ChangedCmbValue6, Tool초음파상반기.ChangedCmbValue7
        If _isLoaded = False Then Return
        Dim comboBox = CType(sender, ComboBoxEdit)
        ' ControlsEnableds then reads every combo of the half, including one just emptied here.
        ' For example, if cmb2 moves from "8" to a "6" already held by cmb1, cmb2 is emptied; with
        ' no combo left at "8", the Kita group is disabled and cleared.
        CheckDuplicateValues(comboBox, ComboBoxUpValues)
        ControlsEnableds(ComboBoxUpValues)
    End Sub

    ''' <summary>
    ''' Second-half version of the shared combo handler; the same events also reach the per-combo
    ''' Tool초음파하반기_ChangedCmbValueN handlers further down.
    ''' </summary>
    Private Sub Tool초음파하반기_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue1, Tool초음파하반기.ChangedCmbValue2, Tool초음파하반기.ChangedCmbValue3, Tool초음파하반기.ChangedCmbValue4, Tool초음파하반기.ChangedCmbValue5, Tool초음파하반기.ChangedCmbValue6, Tool초음파하반기.ChangedCmbValue7
        If _isLoaded = False Then Return
        Dim comboBox = CType(sender, ComboBoxEdit)
        CheckDuplicateValues(comboBox, ComboBoxUnValues)
        ControlsEnableds(ComboBoxUnValues)
    End Sub

    ''' <summary>
    ''' Sets _isLoaded, so every handler forwards changes to the controller from Load onward. The half may have
    ''' been selected before Load, when Tab간암_SelectedPageChanged skipped the shared header, so it is filled here.
    ''' </summary>
    Private Sub Sub간암_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
        CommonTitle()
    End Sub

    ''' <summary>
    ''' Keeps each code to a single combo within one half. A changed combo that repeats another
    ''' combo's value is emptied. For example, if cmb1 holds "3" and the user picks "3" in cmb2,
    ''' cmb2 is reset to Nothing.
    ''' </summary>
    Private Sub CheckDuplicateValues(changedComboBox As ComboBoxEdit, comboBoxList As List(Of ComboBoxEdit))
        ' The value is read before any reset. The name both excludes the changed combo from the
        ' duplicate test and selects the setter below.
        Dim changedValue = changedComboBox.GetValue()
        Dim name = CType(changedComboBox, Control).Name

        ' The list normally contains the changed combo itself, so duplicates holds it plus any
        ' other combo with the same value; only an entry other than the changed combo itself
        ' triggers the reset.
        Dim duplicates = comboBoxList.Where(Function(cmb) cmb.GetValue() = changedValue).ToList()
        If duplicates.Any(Function(cmb) cmb.Name IsNot name) Then
            changedComboBox.SetValue(Nothing)
        End If

        ' An empty or rejected selection stops here for the second half, whose own handlers write
        ' the value. The first half has no such handlers, so the emptied value is sent below.
        If changedComboBox.GetValue() Is Nothing AndAlso SelPage <> Sub간암SelPage.상반기 Then Return

        ' Routes by the combo's Name, cmb1 to cmb7, to the matching Sogyeon setter of the half
        ' that SelPage names. The value is read back from the tool's CmbValueN property, so after
        ' a reset it is the emptied value. A name outside cmb1 to cmb7 sends nothing.
        Select Case name
            Case "cmb1"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon1(Tool초음파상반기.CmbValue1)
                Else
                    _cont.SetGanIndex1_Sogyeon1(Tool초음파하반기.CmbValue1)
                End If
            Case "cmb2"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon2(Tool초음파상반기.CmbValue2)
                Else
                    _cont.SetGanIndex1_Sogyeon2(Tool초음파하반기.CmbValue2)
                End If
            Case "cmb3"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon3(Tool초음파상반기.CmbValue3)
                Else
                    _cont.SetGanIndex1_Sogyeon3(Tool초음파하반기.CmbValue3)
                End If
            Case "cmb4"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon4(Tool초음파상반기.CmbValue4)
                Else
                    _cont.SetGanIndex1_Sogyeon4(Tool초음파하반기.CmbValue4)
                End If
            Case "cmb5"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon5(Tool초음파상반기.CmbValue5)
                Else
                    _cont.SetGanIndex1_Sogyeon5(Tool초음파하반기.CmbValue5)
                End If
            Case "cmb6"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon6(Tool초음파상반기.CmbValue6)
                Else
                    _cont.SetGanIndex1_Sogyeon6(Tool초음파하반기.CmbValue6)
                End If
            Case "cmb7"
                If SelPage = Sub간암SelPage.상반기 Then
                    _cont.SetGanIndex0_Sogyeon7(Tool초음파상반기.CmbValue7)
                Else
                    _cont.SetGanIndex1_Sogyeon7(Tool초음파하반기.CmbValue7)
                End If
        End Select


    End Sub

    '간암 - 검진장소
    Private Sub Tool검진장소상반기_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소상반기.ChangedCmbValue
        ' Place, exam date and judgement date each map straight to one SetGanIndex0 setter.
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Place(Tool검진장소상반기.CmbValue)
    End Sub

    '간암 - 검진일자
    Private Sub Tool검진일자상반기_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자상반기.YmdEditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Ymd(Tool검진일자상반기.YmdValue)
    End Sub

    '간암 - 판정일자
    Private Sub Tool판정일자상반기_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자상반기.YmdEditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_PanYmd(Tool판정일자상반기.YmdValue)
    End Sub

    '간암 - 검사의사
    Private Sub Tool검사의사상반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool검사의사상반기.ChangedTextValueChanged
        ' A single text change sends both the name and the number, so the two stay in step in the
        ' controller even when only one was edited.
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Doctor(Tool검사의사상반기.DoctorName)
        _cont.SetGanIndex0_Meonheo(Tool검사의사상반기.DoctorNumber)
    End Sub

    '간암 - 판정의사
    Private Sub Tool판정의사상반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정의사상반기.ChangedTextValueChanged
        ' Three setters run per change: name, number and DoctorJumin are all re-sent from the
        ' tool's current values.
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_PanDoctor(Tool판정의사상반기.DoctorName)
        _cont.SetGanIndex0_PanMeonheo(Tool판정의사상반기.DoctorNumber)
        _cont.SetGanIndex0_Panjumin(Tool판정의사상반기.DoctorJumin)
    End Sub

    ''' <summary>
    ''' Each Tool소견상반기1 handler maps one editor to one first-half setter: CmbValue1 to AFP,
    ''' CmbValue2 to General, Value1 to PrecisionValue, CmbValue3 to PrecisionUnit and Value2 to
    ''' Standards.
    ''' </summary>
    Private Sub Tool소견상반기1_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool소견상반기1.ChangedCmbValue1
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_AFP(Tool소견상반기1.CmbValue1)
    End Sub
    Private Sub Tool소견상반기1_ChangedCmbValue2(sender As Object, e As EventArgs) Handles Tool소견상반기1.ChangedCmbValue2
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_General(Tool소견상반기1.CmbValue2)
    End Sub
    Private Sub Tool소견상반기1_ChangedTextValue1(sender As Object, e As EventArgs) Handles Tool소견상반기1.ChangedTextValue1
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_PrecisionValue(Tool소견상반기1.Value1)
    End Sub

    Private Sub Tool소견상반기1_ChangedCmbValue3(sender As Object, e As EventArgs) Handles Tool소견상반기1.ChangedCmbValue3
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_PrecisionUnit(Tool소견상반기1.CmbValue3)
    End Sub

    Private Sub Tool소견상반기1_ChangedTextValue2(sender As Object, e As EventArgs) Handles Tool소견상반기1.ChangedTextValue2
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Standards(Tool소견상반기1.Value2)
    End Sub

    ''' <summary>
    ''' Each first-half check box below forwards GetChk of itself to the setter at the same
    ''' position, chkUp1_n to Liver1_n and chkUp2_n to Liver2_n; the clear helpers rely on this when
    ''' they uncheck a disabled group.
    ''' </summary>
    Private Sub chkUp1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_1.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_1(GetChk(chkUp1_1))
    End Sub

    Private Sub chkUp1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_2.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_2(GetChk(chkUp1_2))
    End Sub

    Private Sub chkUp1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_3.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_3(GetChk(chkUp1_3))
    End Sub

    Private Sub chkUp1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_4.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_4(GetChk(chkUp1_4))
    End Sub

    Private Sub chkUp1_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_5.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_5(GetChk(chkUp1_5))
    End Sub

    Private Sub chkUp1_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_6.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_6(GetChk(chkUp1_6))
    End Sub

    Private Sub chkUp1_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_7.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_7(GetChk(chkUp1_7))
    End Sub

    Private Sub chkUp1_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp1_8.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver1_8(GetChk(chkUp1_8))
    End Sub

    Private Sub chkUp2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_1.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_1(GetChk(chkUp2_1))
    End Sub

    Private Sub chkUp2_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_2.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_2(GetChk(chkUp2_2))
    End Sub

    Private Sub chkUp2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_3.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_3(GetChk(chkUp2_3))
    End Sub

    Private Sub chkUp2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_4.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_4(GetChk(chkUp2_4))
    End Sub

    Private Sub chkUp2_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_5.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_5(GetChk(chkUp2_5))
    End Sub

    Private Sub chkUp2_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_6.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_6(GetChk(chkUp2_6))
    End Sub

    Private Sub chkUp2_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_7.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_7(GetChk(chkUp2_7))
    End Sub

    Private Sub chkUp2_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkUp2_8.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Liver2_8(GetChk(chkUp2_8))
    End Sub

    Private Sub txtUp2_1_EditValueChanged(sender As Object, e As EventArgs) Handles txtUp2_1.EditValueChanged
        If _isLoaded = False Then Return
        ' MoveMaskComma runs before Text is read, so ParseDecimal sees the editor after that call
        ' has handled the event. The same order holds for all three size boxes.
        DevExpressModule.MoveMaskComma(txtUp2_1, e)
        _cont.SetGanIndex0_LesionSize1(ParseDecimal(txtUp2_1.Text))
    End Sub

    Private Sub txtUp2_2_EditValueChanged(sender As Object, e As EventArgs) Handles txtUp2_2.EditValueChanged
        If _isLoaded = False Then Return
        DevExpressModule.MoveMaskComma(txtUp2_2, e)
        _cont.SetGanIndex0_LesionSize2(ParseDecimal(txtUp2_2.Text))
    End Sub

    Private Sub txtUp2_3_EditValueChanged(sender As Object, e As EventArgs) Handles txtUp2_3.EditValueChanged
        If _isLoaded = False Then Return
        DevExpressModule.MoveMaskComma(txtUp2_3, e)
        _cont.SetGanIndex0_LesionSize3(ParseDecimal(txtUp2_3.Text))
    End Sub

    ''' <summary>
    ''' chkUpKita1 to chkUpKita5 map to Etc1 to Etc5 with no side effects; only boxes 6 and 7 also
    ''' drive a text box.
    ''' </summary>
    Private Sub chkUpKita1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita1.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc1(GetChk(chkUpKita1))
    End Sub

    Private Sub chkUpKita2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita2.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc2(GetChk(chkUpKita2))
    End Sub

    Private Sub chkUpKita3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita3.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc3(GetChk(chkUpKita3))
    End Sub

    Private Sub chkUpKita4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita4.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc4(GetChk(chkUpKita4))
    End Sub

    Private Sub chkUpKita5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita5.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc5(GetChk(chkUpKita5))
    End Sub

    ''' <summary>
    ''' Unchecking disables and empties txtUpkita6 before Etc6 is sent. Emptying raises
    ''' txtUpkita6_EditValueChanged, so the controller receives an empty Etc6Text first and then the
    ''' unchecked Etc6. Checking only enables the box; its text is sent as the user types.
    ''' </summary>
    Private Sub CheckEdit6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita6.CheckedChanged
        If _isLoaded = False Then Return
        txtUpkita6.Enabled = chkUpKita6.Checked
        If chkUpKita6.Checked = False Then txtUpkita6.Text = ""
        _cont.SetGanIndex0_Etc6(GetChk(chkUpKita6))
    End Sub

    ''' <summary>
    ''' Same pattern as box 6, for txtUpkita7, Etc7Text and Etc7.
    ''' </summary>
    Private Sub CheckEdit7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUpKita7.CheckedChanged
        If _isLoaded = False Then Return
        txtUpkita7.Enabled = chkUpKita7.Checked
        If chkUpKita7.Checked = False Then txtUpkita7.Text = ""
        _cont.SetGanIndex0_Etc7(GetChk(chkUpKita7))
    End Sub

    Private Sub txtUpkita6_EditValueChanged(sender As Object, e As EventArgs) Handles txtUpkita6.EditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc6Text(txtUpkita6.Text)
    End Sub

    Private Sub txtUpkita7_EditValueChanged(sender As Object, e As EventArgs) Handles txtUpkita7.EditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Etc7Text(txtUpkita7.Text)
    End Sub

    'CT
    Private Sub ToolPanJeungGubun상반기_ChangedCmbValue1(sender As Object, e As EventArgs) Handles ToolPanJeungGubun상반기.ChangedCmbValue1
        If _isLoaded = False Then Return
        ' The free-text part of ToolPanJeungGubun상반기 is usable only while CmbValue1 is "4". For
        ' example, picking "4" enables it and switching to "2" disables it. The combo value is
        ' sent whatever the text's state.
        Dim enabled = ToolPanJeungGubun상반기.CmbValue1 = "4"
        ToolPanJeungGubun상반기.TextEnabled = enabled
        _cont.SetGanIndex0_PanGubun(ToolPanJeungGubun상반기.CmbValue1)
    End Sub

    Private Sub ToolPanJeungGubun상반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles ToolPanJeungGubun상반기.ChangedTextValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_PanText(ToolPanJeungGubun상반기.TextValue)
    End Sub

    Private Sub ToolAdvisory상반기_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory상반기.MemoEditValueChanged
        ' Memo text goes to SetGanIndex0_Memo on every change after Load.
        If _isLoaded = False Then Return
        _cont.SetGanIndex0_Memo(ToolAdvisory상반기.Value)
    End Sub

#Region "하반기"

    '간암 - 검진장소
    Private Sub Tool검진장소하반기_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소하반기.ChangedCmbValue
        ' Second-half fields mirror the first half, using SetGanIndex1 setters in place of
        ' SetGanIndex0.
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Place(Tool검진장소하반기.CmbValue)
    End Sub

    '간암 - 검진일자
    Private Sub Tool검진일자하반기_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자하반기.YmdEditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Ymd(Tool검진일자하반기.YmdValue)
    End Sub

    '간암 - 판정일자
    Private Sub Tool판정일자하반기_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자하반기.YmdEditValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_PanYmd(Tool판정일자하반기.YmdValue)
    End Sub

    '간암 - 검사의사
    Private Sub Tool검사의사하반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool검사의사하반기.ChangedTextValueChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Doctor(Tool검사의사하반기.DoctorName)
        _cont.SetGanIndex1_Meonheo(Tool검사의사하반기.DoctorNumber)
    End Sub

    '간암 - 판정의사
    Private Sub Tool판정의사하반기_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정의사하반기.ChangedTextValueChanged
        ' As in the first half, all three doctor values are re-sent on any change.
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_PanDoctor(Tool판정의사하반기.DoctorName)
        _cont.SetGanIndex1_PanMeonheo(Tool판정의사하반기.DoctorNumber)
        _cont.SetGanIndex1_Panjumin(Tool판정의사하반기.DoctorJumin)
    End Sub

    ''' <summary>
    ''' These per-combo handlers share their events with Tool초음파하반기_ChangedCmbValue. Each writes
    ''' CmbValueN to the controller whatever it holds, so a non-empty value reaches
    ''' SetGanIndex1_SogyeonN from both handlers, while the shared handler alone does the duplicate
    ''' check and group enabling.
    ''' </summary>
    Private Sub Tool초음파하반기_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue1
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon1(Tool초음파하반기.CmbValue1)
    End Sub

    Private Sub Tool초음파하반기_ChangedCmbValue2(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue2
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon2(Tool초음파하반기.CmbValue2)
    End Sub


    Private Sub Tool초음파하반기_ChangedCmbValue3(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue3
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon3(Tool초음파하반기.CmbValue3)
    End Sub


    Private Sub Tool초음파하반기_ChangedCmbValue4(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue4
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon4(Tool초음파하반기.CmbValue4)
    End Sub

    Private Sub Tool초음파하반기_ChangedCmbValue5(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue5
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon5(Tool초음파하반기.CmbValue5)
    End Sub

    Private Sub Tool초음파하반기_ChangedCmbValue6(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue6
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon6(Tool초음파하반기.CmbValue6)
    End Sub

    Private Sub Tool초음파하반기_ChangedCmbValue7(sender As Object, e As EventArgs) Handles Tool초음파하반기.ChangedCmbValue7
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Sogyeon7(Tool초음파하반기.CmbValue7)
    End Sub

    ''' <summary>
    ''' Second-half counterpart of the Tool소견상반기1 mapping, feeding AFP, General, PrecisionUnit,
    ''' PrecisionValue and Standards through SetGanIndex1 setters.
    ''' </summary>
    Private Sub Tool소견하반기1_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool소견하반기1.ChangedCmbValue1
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_AFP(Tool소견하반기1.CmbValue1)
    End Sub

    Private Sub Tool소견하반기1_ChangedCmbValue2(sender As Object, e As EventArgs) Handles Tool소견하반기1.ChangedCmbValue2
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_General(Tool소견하반기1.CmbValue2)
    End Sub

    Private Sub Tool소견하반기1_ChangedCmbValue3(sender As Object, e As EventArgs) Handles Tool소견하반기1.ChangedCmbValue3
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_PrecisionUnit(Tool소견하반기1.CmbValue3)
    End Sub

    Private Sub Tool소견하반기1_ChangedTextValue1(sender As Object, e As EventArgs) Handles Tool소견하반기1.ChangedTextValue1
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_PrecisionValue(Tool소견하반기1.Value1)
    End Sub

    Private Sub Tool소견하반기1_ChangedTextValue2(sender As Object, e As EventArgs) Handles Tool소견하반기1.ChangedTextValue2
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Standards(Tool소견하반기1.Value2)
    End Sub

    ''' <summary>
    ''' chkUn1_n forwards to SetGanIndex1_Liver1_n, which ChkUnClear1 relies on when the group is
    ''' cleared.
    ''' </summary>
    Private Sub chkUn1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_1.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_1(GetChk(chkUn1_1))
    End Sub

    Private Sub chkUn1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_2.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_2(GetChk(chkUn1_2))
    End Sub

    Private Sub chkUn1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_3.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_3(GetChk(chkUn1_3))
    End Sub

    Private Sub chkUn1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_4.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_4(GetChk(chkUn1_4))
    End Sub

    Private Sub chkUn1_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_5.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_5(GetChk(chkUn1_5))
    End Sub

    Private Sub chkUn1_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_6.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_6(GetChk(chkUn1_6))
    End Sub

    Private Sub chkUn1_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_7.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_7(GetChk(chkUn1_7))
    End Sub

    Private Sub chkUn1_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn1_8.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver1_8(GetChk(chkUn1_8))
    End Sub

    ''' <summary>
    ''' Forwards chkUn2_1 to SetGanIndex1_Liver2_1, including the unchecked state set by ChkUnClear2
    ''' when the group is disabled.
    ''' </summary>
    Private Sub chkUn2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkUn2_1.CheckedChanged
        If _isLoaded = False Then Return
        _cont.SetGanIndex1_Liver2_1(GetChk(chkUn2_1))
    End Sub

#End Region


End Class
