''' <summary>
''' Binds one exam model's 판정 and 포셉 combo values, two groups of check boxes (the 7_ group and the
''' 8_ group) and their two free-text boxes to the screen, and keeps a CancerController informed of
''' every edit. LoadData pushes a model into the controls, Save copies them back, and Clear and
''' IsClear reset them. After the Load event, each control's change handler forwards the new value
''' to the controller through a matching SetWiIndex0_ method, so SetController has to run first. The
''' 판정 value decides which group is usable: "7" enables pnlCancer and "8" enables pnlKita, and
''' changing it unchecks the other group. WiPanValidate turns a validation error type into an
''' exception tied to the control at fault.
''' </summary>
Public Class Sub위암판정
	Implements Models.ICancerView

	''' <summary>
	''' Stays False until the Load event runs, and every change handler returns early while it is
	''' False, so changes made while the control is being built reach neither the controller nor
	''' IsClear. Once it is True, value changes made by LoadData or Clear also pass through the
	''' handlers.
	''' </summary>
	Private _isLoaded As Boolean = False
	''' <summary>
	''' Set only through SetController; every handler except the one for txtkita8_8 calls it without
	''' a null check.
	''' </summary>
	Private _cont As CancerController

	Public Sub New()
		'This call is required by the designer 
		InitializeComponent()

	End Sub

	''' <summary>
	''' Must run before any value changes after Load, because the handlers then call _cont.
	''' </summary>
	Public Sub SetController(controller As CancerController) Implements Models.ICancerView.SetController
		_cont = controller
	End Sub
	''' <summary>
	''' Copies the current control state into wi field by field; the two text boxes are copied as
	''' they are, and after Load they have already been emptied whenever their check box was
	''' unchecked.
	''' </summary>
	Public Sub Save(wi As Models.ExamWiModel)
		wi.PanJeung = Tool판정.CmbValue
		wi.Reusable = Tool포셉.CmbValue

		wi.Cancer7_1_1 = GetChk(chk7_1_1)
		wi.Cancer7_1_2 = GetChk(chk7_1_2)
		wi.Cancer7_1_3 = GetChk(chk7_1_3)
		wi.Cancer7_2 = GetChk(chk7_2)
		wi.Cancer7_3 = GetChk(chk7_3)
		wi.Cancer7_4 = GetChk(chk7_4)
		wi.Cancer7_5 = GetChk(chk7_5)
		wi.Cancer7_6 = GetChk(chk7_6)
		wi.Cancer7_7 = GetChk(chk7_7)
		wi.Cancer7_8 = GetChk(chk7_8)
		wi.Cancer7_9 = GetChk(chk7_9)
		wi.Cancer7_10_1 = GetChk(chk7_10_1)
		wi.Cancer7_10_2 = GetChk(chk7_10_2)
		wi.Cancer7_11 = GetChk(chk7_11)

		wi.Cancer7_11Text = txtkita7_11.Text

		wi.Etc8_1 = GetChk(chk8_1)
		wi.Etc8_2 = GetChk(chk8_2)
		wi.Etc8_3 = GetChk(chk8_3)
		wi.Etc8_4 = GetChk(chk8_4)
		wi.Etc8_5 = GetChk(chk8_5)
		wi.Etc8_6 = GetChk(chk8_6)
		wi.Etc8_7 = GetChk(chk8_7)
		wi.Etc8_8 = GetChk(chk8_8)

		wi.Etc8_8Text = txtkita8_8.Text
	End Sub

	''' <summary>
	''' Fills the controls from wi, the reverse of Save. The 판정 combo is assigned before the check
	''' boxes, so if its change handler runs, IsClear acts on the old boxes before the loaded values
	''' are written, not after.
	''' </summary>
	Public Sub LoadData(wi As Models.ExamWiModel)
		Tool판정.CmbValue = wi.PanJeung
		Tool포셉.CmbValue = wi.Reusable

		chk7_1_1.Checked = SetChk(wi.Cancer7_1_1)
		chk7_1_2.Checked = SetChk(wi.Cancer7_1_2)
		chk7_1_3.Checked = SetChk(wi.Cancer7_1_3)
		chk7_2.Checked = SetChk(wi.Cancer7_2)
		chk7_3.Checked = SetChk(wi.Cancer7_3)
		chk7_4.Checked = SetChk(wi.Cancer7_4)
		chk7_5.Checked = SetChk(wi.Cancer7_5)
		chk7_6.Checked = SetChk(wi.Cancer7_6)
		chk7_7.Checked = SetChk(wi.Cancer7_7)
		chk7_8.Checked = SetChk(wi.Cancer7_8)
		chk7_9.Checked = SetChk(wi.Cancer7_9)
		chk7_10_1.Checked = SetChk(wi.Cancer7_10_1)
		chk7_10_2.Checked = SetChk(wi.Cancer7_10_2)
		chk7_11.Checked = SetChk(wi.Cancer7_11)

		txtkita7_11.Text = wi.Cancer7_11Text

		chk8_1.Checked = SetChk(wi.Etc8_1)
		chk8_2.Checked = SetChk(wi.Etc8_2)
		chk8_3.Checked = SetChk(wi.Etc8_3)
		chk8_4.Checked = SetChk(wi.Etc8_4)
		chk8_5.Checked = SetChk(wi.Etc8_5)
		chk8_6.Checked = SetChk(wi.Etc8_6)
		chk8_7.Checked = SetChk(wi.Etc8_7)
		chk8_8.Checked = SetChk(wi.Etc8_8)

		txtkita8_8.Text = wi.Etc8_8Text


	End Sub

	''' <summary>
	''' Resets every control; both combo values become "", which matches neither "7" nor "8", so
	''' after Load IsClear also runs through the 판정 handler.
	''' </summary>
	Public Sub Clear(Optional clearAll As Boolean = False)
		Tool판정.CmbValue = ""
		Tool포셉.CmbValue = ""

		chk7_1_1.Checked = False
		chk7_1_2.Checked = False
		chk7_1_3.Checked = False
		chk7_2.Checked = False
		chk7_3.Checked = False
		chk7_4.Checked = False
		chk7_5.Checked = False
		chk7_6.Checked = False
		chk7_7.Checked = False
		chk7_8.Checked = False
		chk7_9.Checked = False
		chk7_10_1.Checked = False
		chk7_10_2.Checked = False
		chk7_11.Checked = False

		txtkita7_11.Text = ""

		chk8_1.Checked = False
		chk8_2.Checked = False
		chk8_3.Checked = False
		chk8_4.Checked = False
		chk8_5.Checked = False
		chk8_6.Checked = False
		chk8_7.Checked = False
		chk8_8.Checked = False

		txtkita8_8.Text = ""
	End Sub

	''' <summary>
	''' Keeps check marks only in the group that matches 판정: with "7" the 8_ boxes are unchecked,
	''' with "8" the 7_ boxes are, and with any other value, such as "", both groups are. The text
	''' boxes are not touched here, but unchecking chk7_11 or chk8_8 empties them through their
	''' handlers once loaded.
	''' </summary>
	Public Sub IsClear()
		If Tool판정.CmbValue <> "7" Then
			chk7_1_1.Checked = False
			chk7_1_2.Checked = False
			chk7_1_3.Checked = False
			chk7_2.Checked = False
			chk7_3.Checked = False
			chk7_4.Checked = False
			chk7_5.Checked = False
			chk7_6.Checked = False
			chk7_7.Checked = False
			chk7_8.Checked = False
			chk7_9.Checked = False
			chk7_10_1.Checked = False
			chk7_10_2.Checked = False
			chk7_11.Checked = False
		End If

		If Tool판정.CmbValue <> "8" Then
			chk8_1.Checked = False
			chk8_2.Checked = False
			chk8_3.Checked = False
			chk8_4.Checked = False
			chk8_5.Checked = False
			chk8_6.Checked = False
			chk8_7.Checked = False
			chk8_8.Checked = False
		End If
	End Sub
	''' <summary>
	''' Attaches the control that matches type to ex through SetControl and throws what that
	''' returns. For example, 포셉 throws with Tool포셉.cmb attached. A type not listed here returns
	''' without throwing.
	''' </summary>
	Public Sub WiPanValidate(ex As CancerException, type As CancerException.WiEErrorType)
		Select Case type
			Case CancerException.WiEErrorType.판정
				Throw ex.SetControl(Tool판정.cmb)
			Case CancerException.WiEErrorType.포셉
				Throw ex.SetControl(Tool포셉.cmb)
			Case CancerException.WiEErrorType.Cancer7_11Text
				Throw ex.SetControl(txtkita7_11)
			Case CancerException.WiEErrorType.기타8_텍스트
				Throw ex.SetControl(txtkita8_8)
		End Select
	End Sub

	''' <summary>
	''' Affects only the two combo boxes; panels, check boxes and text boxes keep their state.
	''' </summary>
	Public Sub SetEnabled(isEnabled As Boolean)
		Tool판정.ComboBoxEbabled = isEnabled
		Tool포셉.ComboBoxEbabled = isEnabled
	End Sub


	''' <summary>
	''' IsClear runs before the controller gets the new 판정 value, so each box it unchecks reports
	''' False through its own handler first. With "8", pnlCancer is disabled, pnlKita is enabled and
	''' all 7_ boxes are cleared.
	''' </summary>
	Private Sub Tool판정_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판정.ChangedCmbValue
		If _isLoaded = False Then Return
		IsClear()

		pnlCancer.Enabled = Tool판정.CmbValue = "7"
		pnlKita.Enabled = Tool판정.CmbValue = "8"
		_cont.SetWiIndex0_PanJeung(Tool판정.CmbValue)
	End Sub

	Private Sub Tool포셉_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool포셉.ChangedCmbValue
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Reusable(Tool포셉.CmbValue)
	End Sub

	''' <summary>
	''' The text box is editable only while chk7_11 is checked. Unchecking it empties the text
	''' before the flag is sent, so the controller never keeps text for an unchecked item.
	''' </summary>
	Private Sub chk7_11_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_11.CheckedChanged
		If _isLoaded = False Then Return
		Dim isChk = chk7_11.Checked
		txtkita7_11.Enabled = isChk

		If isChk = False Then
			txtkita7_11.Text = ""
		End If

		_cont.SetWiIndex0_Cancer7_11(GetChk(chk7_11))
	End Sub

	''' <summary>
	''' Same rule as chk7_11, applied to the 8_ group's last box and txtkita8_8.
	''' </summary>
	Private Sub chk8_8_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_8.CheckedChanged
		If _isLoaded = False Then Return
		Dim isChk = chk8_8.Checked
		txtkita8_8.Enabled = isChk

		If isChk = False Then
			txtkita8_8.Text = ""
		End If

		_cont.SetWiIndex0_Etc8_8(GetChk(chk8_8))
	End Sub

	''' <summary>
	''' Each plain check box handler forwards only its own box's new state to the matching
	''' controller setter; only chk7_11 and chk8_8 also change other controls.
	''' </summary>
	Private Sub chk7_1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_1_1.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_1_1(GetChk(chk7_1_1))
	End Sub

	Private Sub chk7_1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_1_2.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_1_2(GetChk(chk7_1_2))
	End Sub

	Private Sub chk7_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_2.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_2(GetChk(chk7_2))
	End Sub

	Private Sub chk7_4_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_4.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_4(GetChk(chk7_4))
	End Sub

	Private Sub chk7_6_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_6.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_6(GetChk(chk7_6))
	End Sub

	Private Sub chk7_8_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_8.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_8(GetChk(chk7_8))
	End Sub

	Private Sub chk7_10_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_10_1.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_10_1(GetChk(chk7_10_1))
	End Sub

	Private Sub chk7_10_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_10_2.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_10_2(GetChk(chk7_10_2))
	End Sub

	Private Sub chk7_9_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_9.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_9(GetChk(chk7_9))
	End Sub

	Private Sub chk7_7_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_7.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_7(GetChk(chk7_7))
	End Sub

	Private Sub chk7_5_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_5.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_5(GetChk(chk7_5))
	End Sub

	Private Sub chk7_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_3.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_3(GetChk(chk7_3))
	End Sub

	Private Sub chk7_1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk7_1_3.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_1_3(GetChk(chk7_1_3))
	End Sub

	''' <summary>
	''' The 8_ group handlers follow the same one-line pattern; chk8_8 has its own handler above
	''' because it also controls txtkita8_8.
	''' </summary>
	Private Sub chk8_1_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_1.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_1(GetChk(chk8_1))
	End Sub

	Private Sub chk8_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_2.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_2(GetChk(chk8_2))
	End Sub

	Private Sub chk8_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_3.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_3(GetChk(chk8_3))
	End Sub

	Private Sub chk8_4_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_4.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_4(GetChk(chk8_4))
	End Sub

	Private Sub chk8_5_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_5.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_5(GetChk(chk8_5))
	End Sub

	Private Sub chk8_6_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_6.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_6(GetChk(chk8_6))
	End Sub

	Private Sub chk8_7_CheckedChanged(sender As Object, e As EventArgs) Handles chk8_7.CheckedChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Etc8_7(GetChk(chk8_7))
	End Sub

	''' <summary>
	''' Sends every edit, including the "" set when chk7_11 is unchecked.
	''' </summary>
	Private Sub txtkita7_11_EditValueChanged(sender As Object, e As EventArgs) Handles txtkita7_11.EditValueChanged
		If _isLoaded = False Then Return
		_cont.SetWiIndex0_Cancer7_11Text(txtkita7_11.Text)
	End Sub

	Private Sub txtkita8_8_EditValueChanged(sender As Object, e As EventArgs) Handles txtkita8_8.EditValueChanged
		If _isLoaded = False Then Return
		' The null-conditional call skips the update when no controller has been set.
		_cont?.SetWiIndex0_Etc8_8Text(txtkita8_8.Text)
	End Sub

	''' <summary>
	''' From here on, every change handler acts; changes raised before this point are ignored.
	''' </summary>
	Private Sub Sub위암판정_Load(sender As Object, e As EventArgs) Handles Me.Load
		_isLoaded = True
	End Sub
End Class
