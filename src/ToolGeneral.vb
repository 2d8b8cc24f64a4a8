Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' A Toolcheckup-like row with two combos: label, combo 1, text 1, combo 2, text 2.
''' </summary>
Public Class ToolGeneral
    ''' <summary>
    ''' Index 0 is combo 1 and index 1 is combo 2. CmbEnabled1 and CmbEnabled2 read their state from
    ''' here, not from cmb.Enabled. Both start True, so a freshly built control reports both combos
    ''' as enabled.
    ''' </summary>
    Private ReadOnly _cmbEnabled As Boolean() = {True, True}
    ''' <summary>
    ''' Cached Enabled state of the text boxes. Index 0 is txtValue1 and index 1 is txtValue2.
    ''' TxtEnabled1 and TxtEnabled2 return these flags, so the getters only reflect what those
    ''' setters last wrote.
    ''' </summary>
    Private ReadOnly _txtEnabled As Boolean() = {True, True}
    ''' <summary>
    ''' Holds the mask strings passed to Mask1 and Mask2, so their getters return exactly what was
    ''' set. Each slot stays Nothing until its setter runs.
    ''' </summary>
    Private ReadOnly _mask(1) As String
    ''' <summary>
    ''' Cached copies of the Tag strings written to txtValue1 and txtValue2 by MappingTextTag1 and
    ''' MappingTextTag2.
    ''' </summary>
    Private ReadOnly _tag(1) As String
    ''' <summary>
    ''' Only the AllEnabled setter writes this. Setting CmbEnabled1 = False alone leaves AllEnabled
    ''' reading True.
    ''' </summary>
    Private _allEnabled As Boolean = True

    Public Property MaxLength As Integer = 4

    <DefaultValue("")>
    Public Property FistLbText As String
        Get
            Return lbName.Text
        End Get
        Set(value As String)
            lbName.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Disabling clears every value; enabling again does not restore them.
    ''' </summary>
    Public Property AllEnabled As Boolean
        Get
            Return _allEnabled
        End Get
        Set(value As Boolean)
            ' Each of the four setters writes Me.TabStop, so after this block TabStop equals
            ' value. With False, both combos are set to "" and both texts are blanked before
            ' _allEnabled is stored.
            CmbEnabled1 = value
            CmbEnabled2 = value
            TxtEnabled1 = value
            TxtEnabled2 = value
            _allEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' Setting read-only also sets TabStop to its inverse, as in Toolcheckup.
    ''' </summary>
    Public Property TxtValue1ReadOnly As Boolean
        Get
            Return txtValue1.ReadOnly
        End Get
        Set(value As Boolean)
            txtValue1.ReadOnly = value
            ' This is the whole control's TabStop, not txtValue1's own. Any later Enabled setter
            ' overwrites it: ReadOnly True followed by TxtEnabled1 = True leaves TabStop True.
            Me.TabStop = Not value
        End Set
    End Property

    Public Property CmbValue1 As String
        Get
            ' Read through CmbItemValue, while CmbNumerValue1 reads the selected item's Data. Both
            ' setters go through the same SetValue call on cmb1.
            Return CmbItemValue(cmb1)
        End Get
        Set(value As String)
            cmb1.SetValue(value)
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the selected item's Data, or "" when there is none.
    ''' </summary>
    Public Property CmbNumerValue1 As String
        Get
            Return If(cmb1.GetItem.Data, "")
        End Get
        Set(value As String)
            cmb1.SetValue(value)
        End Set
    End Property

    Public Sub AddCmbItem1(value As String, text As String, data As String)
        cmb1.AddItem(value, text, data)
    End Sub

    ''' <summary>
    ''' Disabling clears the selection; TabStop follows the last Enabled setter, as in Toolcheckup.
    ''' </summary>
    Public Property CmbEnabled1 As Boolean
        Get
            Return _cmbEnabled(0)
        End Get
        Set(value As Boolean)
            ' The flag is stored before the combo changes, so the getter already reports the new
            ' state while SetValue("") runs.
            _cmbEnabled(0) = value
            cmb1.Enabled = value
            ' The selection is cleared only on disable. Enabling again leaves the combo on ""
            ' until a value is set.
            If value = False Then
                cmb1.SetValue("")
            End If
            ' The control's TabStop follows this setter. It is later overwritten by whichever
            ' Enabled or ReadOnly setter runs next.
            Me.TabStop = value
        End Set
    End Property

    Public Property CmbValue1Visible As Boolean
        Get
            Return cmb1.Visible
        End Get
        Set(value As Boolean)
            cmb1.Visible = value
        End Set
    End Property

    Public Property ComboBoxSize1 As Size
        Get
            Return cmb1.Size
        End Get
        Set(value As Size)
            cmb1.Size = value
        End Set
    End Property

    Public Property CmbStopKey1 As Boolean
        Get
            Return cmb1.IsStopKey
        End Get
        Set(value As Boolean)
            cmb1.IsStopKey = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property TxtValue1Text As String
        Get
            Return txtValue1.Text
        End Get
        Set(value As String)
            txtValue1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Disabling clears the text.
    ''' </summary>
    Public Property TxtEnabled1 As Boolean
        Get
            Return _txtEnabled(0)
        End Get
        Set(value As Boolean)
            ' Same order as the combo setters: cache, then the control's Enabled, then the clear
            ' on False, then TabStop.
            _txtEnabled(0) = value
            txtValue1.Enabled = value
            If value = False Then
                txtValue1.Text = ""
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property TxtValue1Visible As Boolean
        Get
            Return txtValue1.Visible
        End Get
        Set(value As Boolean)
            txtValue1.Visible = value
        End Set
    End Property

    Public Property TxtValue1Size As Size
        Get
            Return txtValue1.Size
        End Get
        Set(value As Size)
            txtValue1.Size = value
        End Set
    End Property

    Public Property TextStopKey1 As Boolean
        Get
            Return txtValue1.IsStopKey
        End Get
        Set(value As Boolean)
            txtValue1.IsStopKey = value
        End Set
    End Property

    Public Property Mask1 As String
        Get
            Return _mask(0)
        End Get
        Set(value As String)
            ' The string is cached first and then applied to txtValue1 through SetNumericMask.
            ' Reading Mask1 returns the cached string, not anything read back from the editor.
            _mask(0) = value
            SetNumericMask(txtValue1, value)
        End Set
    End Property

    Public Property MappingTextTag1 As String
        Get
            Return _tag(0)
        End Get
        Set(value As String)
            ' The same string goes to txtValue1.Tag and to the cache, so MappingTextTag1 and the
            ' editor's Tag match after each set.
            txtValue1.Tag = value
            _tag(0) = value
        End Set
    End Property

    Public Property CmbValue2 As String
        Get
            Return CmbItemValue(cmb2)
        End Get
        Set(value As String)
            cmb2.SetValue(value)
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the selected item's Data, or "" when there is none.
    ''' </summary>
    Public Property CmbNumerValue2 As String
        Get
            Return If(cmb2.GetItem.Data, "")
        End Get
        Set(value As String)
            cmb2.SetValue(value)
        End Set
    End Property

    Public Sub AddCmbItem2(value As String, text As String, data As String)
        cmb2.AddItem(value, text, data)
    End Sub

    ''' <summary>
    ''' Disabling clears the selection; TabStop follows the last Enabled setter, as in Toolcheckup.
    ''' </summary>
    Public Property CmbEnabled2 As Boolean
        Get
            Return _cmbEnabled(1)
        End Get
        Set(value As Boolean)
            ' Mirror of CmbEnabled1 for cmb2 and slot 1 of _cmbEnabled.
            _cmbEnabled(1) = value
            cmb2.Enabled = value
            If value = False Then
                cmb2.SetValue("")
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property CmbValue2Visible As Boolean
        Get
            Return cmb2.Visible
        End Get
        Set(value As Boolean)
            cmb2.Visible = value
        End Set
    End Property

    Public Property ComboBoxSize2 As Size
        Get
            Return cmb2.Size
        End Get
        Set(value As Size)
            cmb2.Size = value
        End Set
    End Property

    Public Property CmbStopKey2 As Boolean
        Get
            Return cmb2.IsStopKey
        End Get
        Set(value As Boolean)
            cmb2.IsStopKey = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property TxtValue2Text As String
        Get
            Return txtValue2.Text
        End Get
        Set(value As String)
            txtValue2.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Disabling clears the text.
    ''' </summary>
    Public Property TxtEnabled2 As Boolean
        Get
            Return _txtEnabled(1)
        End Get
        Set(value As Boolean)
            ' Mirror of TxtEnabled1 for txtValue2 and slot 1 of _txtEnabled.
            _txtEnabled(1) = value
            txtValue2.Enabled = value
            If value = False Then
                txtValue2.Text = ""
            End If
            Me.TabStop = value
        End Set
    End Property

    Public Property TxtValue2Visible As Boolean
        Get
            Return txtValue2.Visible
        End Get
        Set(value As Boolean)
            txtValue2.Visible = value
        End Set
    End Property

    Public Property TxtValue2Size As Size
        Get
            Return txtValue2.Size
        End Get
        Set(value As Size)
            txtValue2.Size = value
        End Set
    End Property

    Public Property TextStopKey2 As Boolean
        Get
            Return txtValue2.IsStopKey
        End Get
        Set(value As Boolean)
            txtValue2.IsStopKey = value
        End Set
    End Property

    Public Property Mask2 As String
        Get
            Return _mask(1)
        End Get
        Set(value As String)
            ' Mirror of Mask1 for txtValue2 and slot 1 of _mask.
            _mask(1) = value
            SetNumericMask(txtValue2, value)
        End Set
    End Property

    Public Property MappingTextTag2 As String
        Get
            Return _tag(1)
        End Get
        Set(value As String)
            ' Mirror of MappingTextTag1 for txtValue2 and slot 1 of _tag.
            txtValue2.Tag = value
            _tag(1) = value
        End Set
    End Property

    ''' <summary>
    ''' One handler serves both combos. The sender passed to CmbKeyDown is the combo that received
    ''' the key.
    ''' </summary>
    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb1.KeyDown, cmb2.KeyDown
        CmbKeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' Shared by both combos. The key char handling is left to CmbKeyPress with the sending combo.
    ''' </summary>
    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb1.KeyPress, cmb2.KeyPress
        CmbKeyPress(sender, e)
    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue1.KeyDown, txtValue2.KeyDown
        ' Enter in either text box sends a Tab keystroke through AutoItX, so focus moves to the
        ' next control in tab order. The KeyEventArgs is not marked handled, so the text box still
        ' gets the Enter key itself.
        If e.KeyCode = Keys.Enter Then
            AutoIt.AutoItX.Send("{tab}")
        End If
    End Sub
End Class
