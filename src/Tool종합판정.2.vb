' Displays and checks the overall exam judgment for one ExamGeneralModel. It shows a normal
' checkbox, four finding categories with sub-item checkboxes, and free-text boxes for suspected
' disease, existing disease and lifestyle. LoadpanJeong resets the control and maps each model
' flag to a checkbox, and ValidTotalPanJeung reports the first missing required entry. Checking
' normal reaches the category panels and recolors the labels only once _isLoaded is True, and
' CheckedJeungSag falls back to normal when no category is checked.
Imports tallaLia.Models
Imports DevExpress.XtraEditors
Imports DevExpressLib
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports cspModCommon

Partial Public Class Tool종합판정
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ISetModel(Of ExamGeneralModel)

    ''' <summary>
    ''' Gates chk정상1_CheckedChanged; while False, checkbox changes made in code, such as in
    ''' LoadpanJeong, skip the panel handling and recoloring.
    ''' </summary>
    Private Property _isLoaded As Boolean = False

    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()


        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        FirstSetting()

        ' Registers each required text box with its enclosing panel in FocusPaintInjector.
        Dim paint As New FocusPaintInjector()
        paint.Add(txt의심질환, pnlText의심질환)
        paint.Add(txt유질환, pnlText유질환)
        paint.Add(txt생활습관관리, pnlText생활습관)
    End Sub

    Private Sub FirstSetting()
        '콤보아이템 셋
        AddComboBoxItems()
    End Sub

    Private Sub chk정상1_CheckedChanged(sender As Object, e As EventArgs) Handles chk정상1.CheckedChanged
        If Not _isLoaded Then Return

        If chk정상1.Checked Then

            ' Checking normal sends the normal panel and the three category panels to
            ' CheckedControls with False, so normal is not left combined with other selections.
            CheckedControls(pnl정상, False)

            CheckedControls(pnl의심질환의심, False)
            CheckedControls(pnl질환의심R2, False)
            CheckedControls(pnl유질환, False)
        End If

        ' CheckState is converted to Boolean: Unchecked (0) gives False, while Checked (1) and
        ' Indeterminate (2) give True. The active side is drawn in OrangeRed, either normal alone
        ' or the four category boxes, and the other side in dark gray RGB 27,27,27.
        If chk정상1.CheckState Then
            chk정상1.ForeColor = Color.OrangeRed
            chk정상b2.ForeColor = Color.FromArgb(27, 27, 27)
            chk일반질환의심3.ForeColor = Color.FromArgb(27, 27, 27)
            chk고혈압당뇨병질환의심4.ForeColor = Color.FromArgb(27, 27, 27)
            chk유질환5.ForeColor = Color.FromArgb(27, 27, 27)
        Else
            chk정상1.ForeColor = Color.FromArgb(27, 27, 27)
            chk정상b2.ForeColor = Color.OrangeRed
            chk일반질환의심3.ForeColor = Color.OrangeRed
            chk고혈압당뇨병질환의심4.ForeColor = Color.OrangeRed
            chk유질환5.ForeColor = Color.OrangeRed
        End If

    End Sub

    ''' <summary>
    ''' Defaults the judgment to normal when none of the four category checkboxes is set. For
    ''' example, if all four are False, chk정상1 becomes checked, which also runs its CheckedChanged
    ''' handler.
    ''' </summary>
    Private Sub CheckedJeungSag()


        Dim normalChecked = chk정상b2.Checked
        Dim normalConcernChecked = chk일반질환의심3.Checked
        Dim hyperDiabetesConcernChecked = chk고혈압당뇨병질환의심4.Checked
        Dim yuConcernChecked = chk유질환5.Checked

        If Not normalChecked AndAlso
            Not normalConcernChecked AndAlso
            Not hyperDiabetesConcernChecked AndAlso
            Not yuConcernChecked Then
            chk정상1.Checked = True
        End If
    End Sub

    Private Sub ComboBoxEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb기타질환관리2_10.KeyPress

        Dim ce As ComboBoxEdit = CType(sender, ComboBoxEdit)

        ' Only a digit equal to the Value of a listed item is accepted and set as the combo value;
        ' typing 3 selects the item whose Value is 3. Every other key, including letters and
        ' Backspace, is swallowed through Handled.
        If Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> Chr(Keys.Back) Then

            If ce.Properties.Items.Cast(Of ComboBoxEditL.ComboItem).Any(Function(t) e.KeyChar = t.Value) Then
                ce.SetValue(e.KeyChar)
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message, focuses that
    ''' editor and returns False. The three text-box checks apply only while their panel is enabled,
    ''' and True means every applicable entry is filled.
    ''' </summary>
    Public Function ValidTotalPanJeung()
        If chk기타질환관리2_10.Checked AndAlso IsEmpty(cmb기타질환관리2_10.GetValue) Then
            modCommon.Msg("기타질환관리 값을 확인하세요.", MessageBoxButtons.OK, 1, "")
            cmb기타질환관리2_10.Focus()
            Return False
        ElseIf chk기타질환3_10.Checked AndAlso IsEmpty(txt기타질환3_10.EditValue) Then
            modCommon.Msg("일반질환의심 기타질환 관리 값을 확인하세요.", MessageBoxButtons.OK, 1, "")
            txt기타질환3_10.Focus()
            Return False
        ElseIf pnlText의심질환.Enabled AndAlso IsEmpty(txt의심질환.EditValue) Then
            modCommon.Msg("의심질환 필수 입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txt의심질환.Focus()
            Return False
        ElseIf pnlText유질환.Enabled AndAlso IsEmpty(txt유질환.EditValue) Then
            modCommon.Msg("유질환 필수 입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txt유질환.Focus()
            Return False
        ElseIf pnlText생활습관.Enabled AndAlso IsEmpty(txt생활습관관리.EditValue) Then
            modCommon.Msg("생활습관 필수 입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txt생활습관관리.Focus()
            Return False
        End If

        Return True
    End Function

    Public Sub LoadpanJeong(general As ExamGeneralModel)
        ' Resets the control before the new exam's values are applied.
        Clear()
        _eiAuto = general.EiAuto

        ' Bone density items are enabled and tabbable only when a record is found for this exam
        ' and its 골밀도대상 flag is True; a missing record disables them.
        Dim bonInfo As ExamGumJinModel = ExamGumJinRepository.FindGumJinCodeZZ(general.EiAuto)

        Dim bone = bonInfo IsNot Nothing AndAlso bonInfo.골밀도대상
        chk골다공증관리2_8.Enabled = bone
        chk골다공증관리2_8.TabStop = bone
        chk골다공증3_7.Enabled = bone
        chk골다공증3_7.TabStop = bone

        ' The lifestyle panel is enabled, and so required by ValidTotalPanJeung, only when the
        ' model reports lifestyle.
        Dim lifeStyle = general.IsLifeStyle()
        pnlText생활습관.Enabled = lifeStyle
        If lifeStyle Then
            txt생활습관관리.Focus()
        End If

        ' Each flag is a string: exactly "1" checks the box, and any other value, including
        ' Nothing, leaves it unchecked.
        chk정상1.Checked = general.P_ANormal = "1"
        chk정상b2.Checked = general.P_BNormal = "1"
        chk비만2_1.Checked = general.P_B1 = "1"
        chk혈압2_2.Checked = general.P_B2 = "1"
        chk이상지질혈증2_3.Checked = general.P_B3 = "1"
        chk간기능2_4.Checked = general.P_B4 = "1"
        chk당뇨2_5.Checked = general.P_B5 = "1"
        chk신장기능2_6.Checked = general.P_B6 = "1"
        chk빈혈2_7.Checked = general.P_B7 = "1"
        chk골다공증관리2_8.Checked = general.P_B8 = "1"
        chk비활동성폐결핵2_9.Checked = general.P_B9 = "1"
        chk기타질환관리2_10.Checked = general.P_B10 = "1"
        ' The other-disease code is set on the combo whatever the state of its checkbox.
        cmb기타질환관리2_10.SetValue(general.P_B10kita)

        chk일반질환의심3.Checked = general.P_R1NormalConcern = "1"
        chk폐결핵3_1.Checked = general.P_R1_1 = "1"
        chk기타흉부질환3_2.Checked = general.P_R1_2 = "1"
        chk이상지질혈증3_3.Checked = general.P_R1_3 = "1"
        chk간질환3_4.Checked = general.P_R1_4 = "1"
        chk신장질환3_5.Checked = general.P_R1_5 = "1"
        chk빈혈증3_6.Checked = general.P_R1_6 = "1"
        chk골다공증3_7.Checked = general.P_R1_7 = "1"
        chk난청3_8.Checked = general.P_R1_8 = "1"
        chk비만3_9.Checked = general.P_R1_9 = "1"
        chk기타질환3_10.Checked = general.P_R1_10 = "1"
        txt기타질환3_10.EditValue = general.P_R1KitaText

        chk고혈압당뇨병질환의심4.Checked = general.P_R2HyperDiabetesConcern = "1"
        chk고혈압4_1.Checked = general.P_R2Hyper = "1"
        chk당뇨병4_2.Checked = general.P_R2Diabetes = "1"

        chk유질환5.Checked = general.P_DYouConcern = "1"
        chk고혈압5_1.Checked = general.P_D1 = "1"
        chk당뇨5_2.Checked = general.P_D2 = "1"
        chk이상지질혈증5_3.Checked = general.P_D3 = "1"
        chk폐결핵5_4.Checked = general.P_D4 = "1"

        txt의심질환.EditValue = general.P_TNormalConcern
        txt유질환.EditValue = general.P_TNormalYouConcern
        txt생활습관관리.EditValue = general.P_TLifestylePanJeong
        txt기타.EditValue = general.P_TKita


    End Sub

End Class
