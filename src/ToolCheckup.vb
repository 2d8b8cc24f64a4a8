' Wraps a name label, two numeric text editors, a combo box, a check box, a unit label and a date
' editor (Ymd) into one composite control, and exposes their values, visibility, sizes and enabled
' or read-only states as properties. Most setters store the value in a backing field and push it
' to the matching child control, and the getters return that field, so a change made directly on a
' child control does not show up in these properties. Child control events are handled here first
' (mask comma adjustment, key filtering, Enter moving focus with synthetic Tab keystrokes) and
' then passed on through this control's public events. Several setters also write Me.TabStop, so
' whichever of those setters runs last decides whether the control is a tab stop.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Globalization
Imports tallaLia.Models
Imports DevExpress.Utils.Drawing
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports DevExpressLib.Controls

Public Class Toolcheckup


    ''' <summary>
    ''' Public events that pass on child control events, each raised after this class's own handling
    ''' so subscribers see any changes already made, such as e.Handled set by the combo key filter.
    ''' </summary>
    Public Event ComboBoxEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event CheckEditCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextValue1EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextValue2EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event TextValue1EditLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event CmbKeyDownEvent(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event CmbKeyPressEvent(ByVal sender As Object, ByVal e As KeyPressEventArgs)

    ''' <summary>
    ''' Lazy is needed because field initializers run before InitializeComponent, when cmbvalue1 is
    ''' still Nothing; the CollectionEvents wrapper is built only on the first access to Items,
    ''' after the child controls exist.
    ''' </summary>
    Dim _obCollectionLazy As New Lazy(Of CollectionEvents)(Function() New CollectionEvents(cmbvalue1))
    Dim _cmbItems As New ObservableCollection(Of ItemsCollection)
    Dim _allowDecimal As Boolean = False

    Dim _MaxLength As Integer = 4

    Dim _Mask1 As String
    Dim _Mask2 As String

    Private Property _txtStopKey1 As Boolean = False
    Private Property _txtStopKey2 As Boolean = False
    Private Property _cmbStopKey1 As Boolean = False
    Private Property _ymdStopKey As Boolean = False

    Private Property _lbNameVisible As Boolean = True
    Private Property _txtValue1Visible As Boolean = True
    Private Property _cmbValue1Visible As Boolean = True
    Private Property _txtValue2Visible As Boolean = True
    Private Property _lbUnitVisible As Boolean = True
    Private Property _chkValueVisible As Boolean = True
    Private Property _ymdVisible As Boolean = True


    ''' <summary>
    ''' These sizes are what the size getters return until the matching setter runs; the constructor
    ''' does not push them to the child controls.
    ''' </summary>
    Dim _txtValue1Size As Size = New Size(100, 26)
    Dim _lbSize As New Size(146, 26)
    Dim _ymdSize As New Size(100, 26)
    Dim _txtValue2Size As Size = New Size(100, 26)
    Dim _customSize As Size = New Size(150, 26)

    Dim _txtValue1ReadOnly As Boolean = False
    Dim _txtValue2ReadOnly As Boolean = False


    Private Property _cmbEnabled As Boolean = True
    Dim _txtEnabled1 As Boolean = True
    Dim _txtEnabled2 As Boolean = True
    Private Property _checkEnabled As Boolean = True
    Private Property _ymdEnabled As Boolean = True
    Dim _allEnabled As Boolean = True
    ''' <summary>
    ''' Used only by LbFontColor, which colours the unit label and not the name label.
    ''' </summary>
    Dim _fontColor As Color = Color.FromArgb(91, 91, 106)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Gives the selected combo item as a tuple of value, text, Data.Name and Data.Score. When
    ''' nothing with a non-blank value is selected, Return Nothing turns into the default tuple
    ''' (Nothing, Nothing, Nothing, 0), so callers should check Item1 and not compare the whole
    ''' tuple with Nothing.
    ''' </summary>
    Public Function GetItem() As (String, String, String, Integer)
        Dim item = cmbvalue1.GetItem
        If String.IsNullOrWhiteSpace(item.Value) Then
            Return Nothing
        End If
        Return (item.Value, item.Text, item.Data.Name, item.Data.Score)
    End Function

    Public Function GetCmb() As Object
        Return cmbvalue1
    End Function

#Region "Property"

    Public Property [MaxLength] As Integer
        Get
            Return _MaxLength
        End Get
        Set(value As Integer)
            _MaxLength = value
        End Set
    End Property

    Public Property AllowDecimal As Boolean
        Get
            Return _allowDecimal
        End Get
        Set(value As Boolean)
            _allowDecimal = value
        End Set
    End Property

    ''' <summary>
    ''' VB compares Nothing as an empty string here, so both Nothing and "" take the clear branch.
    ''' </summary>
    Public Property Mask1 As String
        Get
            Return _Mask1
        End Get
        Set(value As String)
            _Mask1 = value
            ' Setting a mask switches the editor to the numeric mask manager.
            If value <> Nothing Then
                MaskSetting(txtValue1, value)
            Else
                ' Clearing empties only the mask expression, so the editor keeps the numeric
                ' manager type.
                MaskSettingClear(txtValue1)
            End If
        End Set
    End Property

    Public Property Mask2 As String
        Get
            Return _Mask2
        End Get
        Set(value As String)
            _Mask2 = value
            If value <> Nothing Then
                MaskSetting(txtValue2, value)
            Else
                MaskSettingClear(txtValue2)
            End If
        End Set
    End Property


    Public Property TextStopKey1 As Boolean
        Get
            Return _txtStopKey1
        End Get
        Set(value As Boolean)
            ' The flag goes to the child editor's IsStopKey first and then to the backing field
            ' that the getter reads, so the two stay in step only when this setter is used.
            txtValue1.IsStopKey = value
            _txtStopKey1 = value
        End Set
    End Property

    Public Property TextStopKey2 As Boolean
        Get
            Return _txtStopKey2
        End Get
        Set(value As Boolean)
            txtValue2.IsStopKey = value
            _txtStopKey2 = value
        End Set
    End Property

    Public Property CmbStopKey As Boolean
        Get
            Return _cmbStopKey1
        End Get
        Set(value As Boolean)
            cmbvalue1.IsStopKey = value
            _cmbStopKey1 = value
        End Set
    End Property

    Public Property YmdStopKey As Boolean
        Get
            Return _ymdStopKey
        End Get
        Set(value As Boolean)
            Ymd.IsStopKey = value
            _ymdStopKey = value
        End Set
    End Property


    Private Sub MaskSetting(ByVal Controls As DevExpress.XtraEditors.TextEdit, ByVal value As String)
        Controls.Properties.MaskSettings.MaskManagerType = GetType(DevExpress.Data.Mask.NumericMaskManager)
        Controls.Properties.MaskSettings.MaskExpression = value
    End Sub

    Private Sub MaskSettingClear(ByVal Controls As DevExpress.XtraEditors.TextEdit)
        Controls.Properties.MaskSettings.MaskExpression = ""
    End Sub


    <DefaultValue("")>
    Public Property FistLbText As String
        Get
            Return lbName.Text
        End Get
        Set(ByVal value As String)
            lbName.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property Value1 As String
        Get
            ' Value1 and Value2 return trimmed text, so a value written with surrounding spaces
            ' does not read back the same.
            Return txtValue1.Text.Trim
        End Get
        Set(ByVal value As String)
            txtValue1.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property Value2 As String
        Get
            Return txtValue2.Text.Trim
        End Get
        Set(ByVal value As String)
            txtValue2.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property LbunitText As String
        Get
            Return lbunit.Text
        End Get
        Set(ByVal value As String)
            lbunit.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property ChkValueText As String
        Get
            Return chkValue.Text
        End Get
        Set(ByVal value As String)
            chkValue.Text = value
        End Set
    End Property


    Public Property YmdValue As String
        Get
            ' The date is returned as an eight-digit year-month-day string.
            Return Format(Ymd.EditValue, "yyyyMMdd")
        End Get
        Set(ByVal value As String)
            ' Both Nothing and an empty string clear the date. Any other string must match
            ' yyyyMMdd exactly, or ParseExact throws a FormatException.
            If value IsNot Nothing AndAlso value <> "" Then
                Ymd.EditValue = DateTime.ParseExact(value, "yyyyMMdd", CultureInfo.InvariantCulture)
            Else
                Ymd.EditValue = Nothing
            End If
        End Set
    End Property

    <DefaultValue("0")>
    Public Property ChkValue1 As String
        Get
            ' The check state reads as the string "0" or "1". The setter hands its text to
            ' ConvertModule.SetChk to get the Boolean.
            If chkValue.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
        Set(ByVal value As String)
            chkValue.Checked = ConvertModule.SetChk(value)
        End Set
    End Property


    Public Function Check()
        Return ""
    End Function


    ''' <summary>
    ''' CmbValue and CmbNumerValue share one setter path but read different parts of the selected
    ''' item: CmbValue returns its Value and CmbNumerValue returns its Data, each as "" when that
    ''' part is Nothing.
    ''' </summary>
    Public Property CmbValue As String
        Get
            Return GetCmbItem()
        End Get
        Set(ByVal value As String)
            SetValue(cmbvalue1, value)
        End Set
    End Property

    Public Property CmbNumerValue As String
        Get
            Return GetCmbNumerTextItem()
        End Get
        Set(ByVal value As String)
            SetValue(cmbvalue1, value)
        End Set
    End Property

    Private Function GetCmbItem()
        Dim item = cmbvalue1.GetItem.Value
        ' If(item, "") turns a Nothing value into an empty string, so callers never get Nothing
        ' from CmbValue.
        Return If(item, "")
    End Function

    Public Function cmbGetItem() As DevExpressLib.ComboBoxEditL.ComboItem
        Dim item = cmbvalue1.GetItem
        Return item
    End Function

    Private Function GetCmbNumerTextItem()
        Dim item = cmbvalue1.GetItem.Data
        Return If(item, "")
    End Function


    Private Sub SetValue(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal value As String)
        cmb.SetValue(value)
    End Sub

    ''' <summary>
    ''' Looks up the selected item's Data among the DoctorModel list kept in the combo's Tag and
    ''' returns the first model whose Code matches, or Nothing if none does. Tag must hold a List(Of
    ''' DoctorModel); any other object makes CType throw, and a Nothing Tag makes FirstOrDefault
    ''' throw ArgumentNullException.
    ''' </summary>
    Public Function TagDoctors() As DoctorModel
        Dim yj = cmbvalue1.GetItem.Data
        Dim array = CType(cmbvalue1.Tag, List(Of DoctorModel))
        Dim model = array.FirstOrDefault(Function(doc) doc.Code = yj)
        Return model
    End Function


    Public Property LbNameVisible As Boolean
        Get
            Return _lbNameVisible
        End Get
        Set(value As Boolean)
            _lbNameVisible = value
            lbName.Visible = value
        End Set
    End Property


    <DefaultValue(True)>
    Public Property TxtValue1Visible As Boolean
        Get
            Return _txtValue1Visible
        End Get
        Set(value As Boolean)
            _txtValue1Visible = value
            txtValue1.Visible = value
        End Set
    End Property

    <DefaultValue(True)>
    Public Property CmbValue1Visible As Boolean
        Get
            Return _cmbValue1Visible
        End Get
        Set(value As Boolean)
            _cmbValue1Visible = value
            cmbvalue1.Visible = value
        End Set
    End Property

    <DefaultValue(True)>
    Public Property TxtValue2Visible As Boolean
        Get
            Return _txtValue2Visible
        End Get
        Set(value As Boolean)
            _txtValue2Visible = value
            txtValue2.Visible = value
        End Set
    End Property


    <DefaultValue(True)>
    Public Property LbUnitVisible As Boolean
        Get
            Return _lbUnitVisible
        End Get
        Set(value As Boolean)
            _lbUnitVisible = value
            lbunit.Visible = value
        End Set
    End Property

    <DefaultValue(True)>
    Public Property ChkValueVisible As Boolean
        Get
            Return _chkValueVisible
        End Get
        Set(value As Boolean)
            _chkValueVisible = value
            chkValue.Visible = value
        End Set
    End Property

    <DefaultValue(True)>
    Public Property YmdVisible As Boolean
        Get
            Return _ymdVisible
        End Get
        Set(value As Boolean)
            _ymdVisible = value
            Ymd.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Adds an entry to the combo through the library extension. Its value is what the digit key
    ''' filter in cmbValue1_KeyPress matches against.
    ''' </summary>
    Public Sub AddCmbItem(ByVal value As String, ByVal text As String, ByVal data As String)
        cmbvalue1.AddItem(value, text, data)
    End Sub
#End Region

    Public Property TxtValue1Size As Size
        Get
            Return _txtValue1Size
        End Get
        Set(value As Size)
            _txtValue1Size = value
            txtValue1.Size = value
        End Set
    End Property

    Public Property LbSize As Size
        Get
            Return _lbSize
        End Get
        Set(value As Size)
            _lbSize = value
            lbName.Size = value
        End Set
    End Property

    Public Property YmdSize As Size
        Get
            Return _ymdSize
        End Get
        Set(value As Size)
            _ymdSize = value
            Ymd.Size = value
        End Set
    End Property

    Public Property TxtValue2Size As Size
        Get
            Return _txtValue2Size
        End Get
        Set(value As Size)
            _txtValue2Size = value
            txtValue2.Size = value
        End Set
    End Property


    Public Property ComboBoxSize As Size
        Get
            Return _customSize
        End Get
        Set(value As Size)
            _customSize = value
            cmbvalue1.Size = value
        End Set
    End Property

    Public Property TxtValue1ReadOnly As Boolean
        Get
            Return _txtValue1ReadOnly
        End Get
        Set(value As Boolean)
            _txtValue1ReadOnly = value
            txtValue1.ReadOnly = value
            ' Making the editor read-only turns TabStop off; making it writable turns it back on.
            ' Any later enabled or read-only setter overwrites this.
            Me.TabStop = Not value
        End Set
    End Property

    Public Property TxtValue2ReadOnly As Boolean
        Get
            Return _txtValue2ReadOnly
        End Get
        Set(value As Boolean)
            _txtValue2ReadOnly = value
            txtValue2.ReadOnly = value
            Me.TabStop = Not value
        End Set
    End Property


    Public Property CmbEnabled As Boolean
        Get
            Return _cmbEnabled
        End Get
        Set(value As Boolean)
            _cmbEnabled = value
            cmbvalue1.Enabled = value
            ' Disabling the combo also clears its selection, so a disabled field never keeps a
            ' stale value.
            If value = False Then
                cmbvalue1.SetValue("")
            End If
            Me.TabStop = value
        End Set
    End Property


    Public Property TxtEnabled1 As Boolean
        Get
            Return _txtEnabled1
        End Get
        Set(value As Boolean)
            _txtEnabled1 = value
            txtValue1.Enabled = value
            ' Disabling an editor empties its text, so Value1 reads as "" afterwards.
            If value = False Then
                txtValue1.Text = ""
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property TxtEnabled2 As Boolean
        Get
            Return _txtEnabled2
        End Get
        Set(value As Boolean)
            _txtEnabled2 = value
            txtValue2.Enabled = value
            If value = False Then
                txtValue2.Text = ""
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property CheckEnabled As Boolean
        Get
            Return _checkEnabled
        End Get
        Set(value As Boolean)
            _checkEnabled = value
            chkValue.Enabled = value
            If value = False Then
                ' Disabling the check box unchecks it, so ChkValue1 then reads "0".
                chkValue.Checked = False
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property YmdEnabled As Boolean
        Get
            Return _ymdEnabled
        End Get
        Set(value As Boolean)
            _ymdEnabled = value
            Ymd.Enabled = value
            If value = False Then
                ' Disabling the date editor clears its date.
                Ymd.EditValue = Nothing
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property AllEnabled As Boolean
        Get
            Return _allEnabled
        End Get
        Set(value As Boolean)
            ' Runs each part setter in turn, so every part gets the same flag and its
            ' clear-on-disable behaviour. Each of them writes TabStop, so afterwards TabStop
            ' equals value.
            CmbEnabled = value
            TxtEnabled1 = value
            TxtEnabled2 = value
            CheckEnabled = value
            YmdEnabled = value
            _allEnabled = value
        End Set
    End Property


    ''' <summary>
    ''' Content serialization makes the designer write out the items inside the collection instead
    ''' of assigning a new collection.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Property Items As ObservableCollection(Of ItemsCollection)
        Get
            ' Reading or writing Items is what creates the lazy CollectionEvents for cmbvalue1.
            Return _obCollectionLazy.Value.Items
        End Get
        Set(ByVal value As ObservableCollection(Of ItemsCollection))
            _obCollectionLazy.Value.Items = value
        End Set
    End Property

    ''' <summary>
    ''' Shared Leave handler for all five child editors. The invalidate and refresh repaint the area
    ''' after focus leaves. TextValue1EditLeave is raised for every one of these controls, so
    ''' subscribers must use sender to tell which control was left.
    ''' </summary>
    Private Sub Controls_Leave(sender As Object, e As EventArgs) Handles chkValue.Leave, cmbvalue1.Leave, txtValue1.Leave, txtValue2.Leave, Ymd.Leave
        sender.Invalidate()
        Me.Refresh()
        RaiseEvent TextValue1EditLeave(sender, e)
    End Sub


    ''' <summary>
    ''' Draws a 3-pixel frame on the parent's surface, offset one pixel outside the control's
    ''' bounds. CreateGraphics drawing is not kept, so the frame disappears on the parent's next
    ''' repaint.
    ''' </summary>
    Private Sub DrawBorder(ByVal controls As Control)
        Using g = controls.Parent.CreateGraphics
            Dim border As New Rectangle(controls.Left - 1, controls.Top - 1, controls.Width + 1, controls.Height + 1)
            Dim pen As New Pen(Color.Blue, 3) '색깔,두께
            g.DrawRectangle(pen, border)
        End Using
    End Sub

    ''' <summary>
    ''' Lets a caller check several fields with one counter. Each empty combo value draws the error
    ''' border and adds one to cancel, so the caller can treat cancel &gt; 0 as failed validation.
    ''' </summary>
    Public Sub DrawcmbError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(cmbvalue1.GetValue) Then
            DrawModule.ErrorDrawBorder(cmbvalue1)
            cancel += 1
        End If

    End Sub

    Public Property LbFontColor As Color
        Get
            Return _fontColor
        End Get
        Set(value As Color)
            _fontColor = value
            lbunit.ForeColor = value
            ' Invalidate makes the new colour appear without waiting for another repaint.
            Me.Invalidate()
        End Set
    End Property


    Private Sub NumericTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtValue1.KeyPress, txtValue2.KeyPress
        Dim get_txt = CType(sender, DevExpress.XtraEditors.TextEdit).Text

    End Sub

    Private Sub txtValue1_Leave(sender As Object, e As EventArgs) Handles txtValue1.Leave, txtValue2.Leave
        Dim txt = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Strings.Left(txt.Text, 1).Replace(".", "") = "." Then
            Replace(txt.Text, ".", "")
        End If

        ' A value of exactly "0" is cleared when the editor loses focus, so zero shows as an empty
        ' field.
        If txt.EditValue = "0" Then
            txt.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Only digit keys get through. A digit selects the combo item whose Value is that single
    ''' character; for example pressing 3 selects the item with Value "3". A digit with no matching
    ''' item, and every non-digit key, is marked handled so the editor ignores it.
    ''' </summary>
    Private Sub cmbValue1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbvalue1.KeyPress
        Dim cmb = CType(sender, DevExpress.XtraEditors.ComboBoxEdit)
        If Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            If cmb.Properties.Items.Cast(Of DevExpressLib.ComboBoxEditL.ComboItem).Any(Function(item) item.Value = e.KeyChar.ToString()) Then
                cmb.SetValue(e.KeyChar)
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
        ' Raised after the filter has run, so subscribers see e.Handled already set.
        RaiseEvent CmbKeyPressEvent(sender, e)
    End Sub


    Private Sub Value_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue1.KeyDown, txtValue2.KeyDown
        Dim txt = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' Enter moves focus forward by sending synthetic Tab keystrokes through AutoIt to the
        ' focused window. When the check box is visible a second Tab is sent, so focus skips past
        ' it to the next control.
        If e.KeyCode = Keys.Enter Then
            If Me.ChkValueVisible Then
                AutoIt.AutoItX.Send("{tab}")
            End If

            AutoIt.AutoItX.Send("{tab}")
        End If
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbvalue1.KeyDown
        Dim cmb = CType(sender, DevExpress.XtraEditors.ComboBoxEdit)
        ' Escape and Backspace both reset the combo through SetValue(0). This happens before
        ' CmbKeyDownEvent is raised, so subscribers see the reset value.
        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back Then
            cmb.SetValue(0)
        End If

        ' Enter moves focus the same way as in the text editors: one Tab, plus one more when the
        ' check box is visible.
        If e.KeyCode = Keys.Enter Then
            If Me.ChkValueVisible Then
                AutoIt.AutoItX.Send("{tab}")
            End If

            AutoIt.AutoItX.Send("{tab}")

        End If
        RaiseEvent CmbKeyDownEvent(sender, e)
    End Sub


    Private Sub txtValue1_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue1.EditValueChanged
        ' MoveMaskComma runs before the event is raised, so subscribers get the value after that
        ' adjustment.
        DevExpressModule.MoveMaskComma(sender, e)
        RaiseEvent TextValue1EditValueChanged(sender, e)
    End Sub

    Private Sub txtValue2_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue2.EditValueChanged
        DevExpressModule.MoveMaskComma(sender, e)
        RaiseEvent TextValue2EditValueChanged(sender, e)
    End Sub

    Private Sub cmbvalue1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbvalue1.EditValueChanged
        RaiseEvent ComboBoxEditValueChanged(sender, e)
    End Sub

    Private Sub chkValue_CheckedChanged(sender As Object, e As EventArgs) Handles chkValue.CheckedChanged
        RaiseEvent CheckEditCheckChanged(sender, e)
    End Sub

    Private Sub Ymd_KeyDown(sender As Object, e As KeyEventArgs) Handles Ymd.KeyDown
        ' The date editor sends only a single Tab on Enter because it does not skip the check box.
        If e.KeyCode = Keys.Enter Then
            AutoIt.AutoItX.Send("{tab}")
        End If

        If e.KeyCode = Keys.Escape Then
            ' Escape clears the date, so YmdValue then reads as empty.
            Ymd.EditValue = Nothing
        End If
    End Sub

    Private Sub Ymd_Enter(sender As Object, e As EventArgs) Handles Ymd.Enter
        Dim dte = CType(sender, DevExpress.XtraEditors.DateEdit)
        ' CStr of a Nothing EditValue gives an empty string, so an empty date editor is filled
        ' with the current date and time when it gets focus.
        If StringModule.IsEmpty(CStr(dte.EditValue)) Then
            dte.EditValue = Now
        End If
    End Sub

    Private Property _tag1 As String

    ''' <summary>
    ''' The tag is stored both on txtValue1.Tag and in the backing field, and the getter reads the
    ''' field. Code that writes txtValue1.Tag directly is therefore not seen by this property.
    ''' </summary>
    Public Property MappingTextTag1 As String
        Get
            Return _tag1
        End Get
        Set(value As String)
            Me.txtValue1.Tag = value
            _tag1 = value
        End Set
    End Property


    Private Property _tag2 As String

    Public Property MappingTextTag2 As String
        Get
            Return _tag2
        End Get
        Set(value As String)
            ' Same two-place storage as MappingTextTag1, but for txtValue2.
            Me.txtValue2.Tag = value
            _tag2 = value
        End Set
    End Property
End Class
