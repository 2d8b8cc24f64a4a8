Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' A finding: header on the left, then up to four rows: a combo, check boxes 1 to 5, check boxes 6 to
''' 10, and the 기타 check box with its free text. Check values are "1" (checked) and "0".
''' </summary>
Public Class ToolStomachOpinion
    ''' <summary>
    ''' Raised from cmb's EditValueChanged with the combo as sender. This includes changes made
    ''' through CmbValue.
    ''' </summary>
    Public Event ChangedCmbValue(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Chk1 to Chk10 are raised by the one shared chk_CheckedChanged handler, chosen by each box's
    ''' index in Chks.
    ''' </summary>
    Public Event Chk1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk3ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk4ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk5ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk6ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk7ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk8ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk9ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk10ChangedEditValue(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Raised from chkkita's handler only after TextEnabled has been updated.
    ''' </summary>
    Public Event ChkKitaChangedEditValue(sender As Object, e As EventArgs)
    Public Event TextKitaChangedEditValue(sender As Object, e As EventArgs)

    ''' <summary>
    ''' Lazy, so CollectionEvents gets cmb after InitializeComponent has created it.
    ''' </summary>
    Private ReadOnly _obCollectionLazy As New Lazy(Of CollectionEvents)(Function() New CollectionEvents(cmb))

    ''' <summary>
    ''' Order matters: positions 0 to 9 select the Chk1 to Chk10 events in chk_CheckedChanged.
    ''' chkkita sits at position 10 and no case there handles it. A new array is built on every
    ''' read.
    ''' </summary>
    Protected Overrides ReadOnly Property Chks As CheckEdit()
        Get
            Return {chk1, chk2, chk3, chk4, chk5, chk6, chk7, chk8, chk9, chk10, chkkita}
        End Get
    End Property

    <DefaultValue("")>
    Public Property HeaderVaule As String
        Get
            ' Header text lives in lbTop. HeaderSize resizes pnlHeader, not the label.
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    Public Property HeaderSize As Size
        Get
            Return pnlHeader.Size
        End Get
        Set(value As Size)
            pnlHeader.Size = value
        End Set
    End Property

    ''' <summary>
    ''' Size of the combo.
    ''' </summary>
    Public Property CustomSize As Size
        Get
            Return cmb.Size
        End Get
        Set(value As Size)
            ' Resizes only the combo. The header and the check rows keep their sizes.
            cmb.Size = value
        End Set
    End Property

    Public Property BodyVisible1 As Boolean
        Get
            ' Hides or shows one StackPanel with every control inside it. The values of hidden
            ' check boxes can still be read and set.
            Return StackPanel1.Visible
        End Get
        Set(value As Boolean)
            StackPanel1.Visible = value
        End Set
    End Property

    Public Property BodyVisible2 As Boolean
        Get
            Return StackPanel2.Visible
        End Get
        Set(value As Boolean)
            StackPanel2.Visible = value
        End Set
    End Property

    Public Property BodyVisible3 As Boolean
        Get
            Return StackPanel3.Visible
        End Get
        Set(value As Boolean)
            StackPanel3.Visible = value
        End Set
    End Property

    Public Property BodyVisible4 As Boolean
        Get
            Return StackPanel4.Visible
        End Get
        Set(value As Boolean)
            StackPanel4.Visible = value
        End Set
    End Property

    Public Property CmbValue As String
        Get
            ' Read through CmbItemValue and written through SetValue, so this reads the same way
            ' as ToolGeneral's CmbValue1.
            Return CmbItemValue(cmb)
        End Get
        Set(value As String)
            cmb.SetValue(value)
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items As ObservableCollection(Of ItemsCollection)
        Get
            ' The first read creates the CollectionEvents around cmb. Later reads return that same
            ' collection. The Content serialization attribute makes the designer write out the
            ' collection's items rather than the property itself.
            Return _obCollectionLazy.Value.Items
        End Get
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText7 As String
        Get
            Return chk7.Text
        End Get
        Set(value As String)
            chk7.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText8 As String
        Get
            Return chk8.Text
        End Get
        Set(value As String)
            chk8.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText9 As String
        Get
            Return chk9.Text
        End Get
        Set(value As String)
            chk9.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText10 As String
        Get
            Return chk10.Text
        End Get
        Set(value As String)
            chk10.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxKitaText As String
        Get
            Return chkkita.Text
        End Get
        Set(value As String)
            chkkita.Text = value
        End Set
    End Property

    Public Property CheckEnabled7 As Boolean
        Get
            Return chk7.Enabled
        End Get
        Set(value As Boolean)
            chk7.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled8 As Boolean
        Get
            Return chk8.Enabled
        End Get
        Set(value As Boolean)
            chk8.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled9 As Boolean
        Get
            Return chk9.Enabled
        End Get
        Set(value As Boolean)
            chk9.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled10 As Boolean
        Get
            Return chk10.Enabled
        End Get
        Set(value As Boolean)
            chk10.Enabled = value
        End Set
    End Property

    Public Property CheckEnabledKita As Boolean
        Get
            Return chkkita.Enabled
        End Get
        Set(value As Boolean)
            chkkita.Enabled = value
        End Set
    End Property

    Public Property CheckValue7 As String
        Get
            Return GetChk(chk7)
        End Get
        Set(value As String)
            ' Setting Checked to a new state raises CheckedChanged, so a programmatic set also
            ' fires Chk7ChangedEditValue. Setting the value it already has fires nothing.
            chk7.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue8 As String
        Get
            Return GetChk(chk8)
        End Get
        Set(value As String)
            chk8.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue9 As String
        Get
            Return GetChk(chk9)
        End Get
        Set(value As String)
            chk9.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue10 As String
        Get
            Return GetChk(chk10)
        End Get
        Set(value As String)
            chk10.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValueKita As String
        Get
            Return GetChk(chkkita)
        End Get
        Set(value As String)
            ' A change here also enables or disables the 기타 text through chkkita_CheckedChanged,
            ' then raises ChkKitaChangedEditValue.
            chkkita.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckVisible7 As Boolean
        Get
            Return chk7.Visible
        End Get
        Set(value As Boolean)
            chk7.Visible = value
        End Set
    End Property

    Public Property CheckVisible8 As Boolean
        Get
            Return chk8.Visible
        End Get
        Set(value As Boolean)
            chk8.Visible = value
        End Set
    End Property

    Public Property CheckVisible9 As Boolean
        Get
            Return chk9.Visible
        End Get
        Set(value As Boolean)
            chk9.Visible = value
        End Set
    End Property

    Public Property CheckVisible10 As Boolean
        Get
            Return chk10.Visible
        End Get
        Set(value As Boolean)
            chk10.Visible = value
        End Set
    End Property

    Public Property CheckVisibleKita As Boolean
        Get
            Return chkkita.Visible
        End Get
        Set(value As Boolean)
            chkkita.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The 기타 free text.
    ''' </summary>
    <DefaultValue("")>
    Public Property TextBoxKita As String
        Get
            ' Unchecking 기타 disables this text but does not clear it, so the old text is still
            ' returned while the box is unchecked.
            Return txtValue.Text
        End Get
        Set(value As String)
            txtValue.Text = value
        End Set
    End Property

    Public Property TextEnabled As Boolean
        Get
            Return txtValue.Enabled
        End Get
        Set(value As Boolean)
            ' chkkita_CheckedChanged overwrites this each time 기타 changes, so a value set here
            ' holds only until the next change of chkkita.
            txtValue.Enabled = value
        End Set
    End Property

    Private Sub cmb_EditValueChanged(sender As Object, e As EventArgs) Handles cmb.EditValueChanged
        RaiseEvent ChangedCmbValue(sender, e)
    End Sub

    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged, chk2.CheckedChanged, chk3.CheckedChanged, chk4.CheckedChanged, chk5.CheckedChanged, chk6.CheckedChanged, chk7.CheckedChanged, chk8.CheckedChanged, chk9.CheckedChanged, chk10.CheckedChanged
        ' sender is looked up in a fresh Chks array. For example, chk7 is at index 6 and raises
        ' Chk7ChangedEditValue. A sender not found gives -1, and chkkita's index 10 is not listed,
        ' so neither raises anything here.
        Select Case Array.IndexOf(Chks, sender)
            Case 0 : RaiseEvent Chk1ChangedEditValue(sender, e)
            Case 1 : RaiseEvent Chk2ChangedEditValue(sender, e)
            Case 2 : RaiseEvent Chk3ChangedEditValue(sender, e)
            Case 3 : RaiseEvent Chk4ChangedEditValue(sender, e)
            Case 4 : RaiseEvent Chk5ChangedEditValue(sender, e)
            Case 5 : RaiseEvent Chk6ChangedEditValue(sender, e)
            Case 6 : RaiseEvent Chk7ChangedEditValue(sender, e)
            Case 7 : RaiseEvent Chk8ChangedEditValue(sender, e)
            Case 8 : RaiseEvent Chk9ChangedEditValue(sender, e)
            Case 9 : RaiseEvent Chk10ChangedEditValue(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' The 기타 text can be typed while 기타 is checked.
    ''' </summary>
    Private Sub chkkita_CheckedChanged(sender As Object, e As EventArgs) Handles chkkita.CheckedChanged
        ' TextEnabled is set before the event is raised, so listeners already see the text enabled
        ' or disabled to match the check.
        TextEnabled = chkkita.Checked
        RaiseEvent ChkKitaChangedEditValue(sender, e)
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        ' Raised for programmatic sets through TextBoxKita as well as for typing.
        RaiseEvent TextKitaChangedEditValue(sender, e)
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb.KeyDown
        CmbKeyDown(sender, e)
    End Sub

    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb.KeyPress
        CmbKeyPress(sender, e)
    End Sub

    Private Sub StackPanel_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint, StackPanel2.Paint, StackPanel3.Paint, StackPanel4.Paint
        ' Each of the four row panels draws its own underline in UnderlineColor whenever it
        ' repaints, so the line follows the row's size and visibility.
        DrawUnderline(DirectCast(sender, Control), UnderlineColor, e)
    End Sub
End Class
