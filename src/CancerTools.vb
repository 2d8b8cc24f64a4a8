Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' One answer row of the cancer screens: an optional header line, an optional question line, up to
''' seven combos, a free text (txtValue) and a unit text (txtUnit) between two labels.
''' </summary>
Public Class CancerTools
    ''' <summary>
    ''' Seven events, one per combo, raised from cmb_EditValueChanged. ChangedCmbValueN belongs to
    ''' the combo at index N-1 of Cmbs, and its sender is that combo.
    ''' </summary>
    Public Event ChangedCmbValue1(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue2(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue3(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue4(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue5(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue6(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue7(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Raised from txtValue_EditValueChanged only; txtUnit has no matching event, so changes to the
    ''' unit text are not reported.
    ''' </summary>
    Public Event ChangedTextValueChanged(sender As Object, e As EventArgs)

    ''' <summary>
    ''' Lazy, so each CollectionEvents gets its combo after InitializeComponent has created it.
    ''' </summary>
    Private ReadOnly _collections As Lazy(Of CollectionEvents)() =
        Enumerable.Range(0, 7).Select(Function(i) New Lazy(Of CollectionEvents)(Function() New CollectionEvents(Cmbs(i)))).ToArray()

    ''' <summary>
    ''' Remembers the last AllEnabled value. The getter returns this field, not Me.Enabled, so
    ''' changing Enabled directly makes the two differ.
    ''' </summary>
    Private _allEnabled As Boolean = True
    ''' <summary>
    ''' Remembers the last CmbEnableds value only. The CmbEnabledN setters change single combos
    ''' without touching it.
    ''' </summary>
    Private _cmbEnableds As Boolean = True
    ''' <summary>
    ''' Starts equal to the DefaultValue of CustomSize, 100 by 30, so the designer writes CustomSize
    ''' only when it differs. The combos get this size only when CustomSize is set; until then they
    ''' keep their designer size.
    ''' </summary>
    Private _customSize As New Size(100, 30)
    ''' <summary>
    ''' Last masks handed to SetNumericMask, kept so Mask1 and Mask2 read back exactly what was set.
    ''' </summary>
    Private _mask1 As String
    Private _mask2 As String

    ''' <summary>
    ''' Built anew on each access, always in the order cmb1 to cmb7. The index here ties a combo to
    ''' its ChangedCmbValue event and to its Lazy in _collections, so the order must match both.
    ''' </summary>
    Private ReadOnly Property Cmbs As ComboBoxEditL()
        Get
            Return {cmb1, cmb2, cmb3, cmb4, cmb5, cmb6, cmb7}
        End Get
    End Property

    ''' <summary>
    ''' Passed to DrawUnderline from pnlBody_Paint. It is an auto property, so a new colour shows at
    ''' pnlBody's next paint.
    ''' </summary>
    Public Property UnderlineColor As Color = Color.Silver
    Public Property TextValueOptions As Boolean
    Public Property TextUnitOptions As Boolean
    Public Property TextUnitStretched As Boolean

#Region "Header"
    <DefaultValue("")>
    Public Property HeaderVaule As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Switches pnlHeader only; pnlBody is switched separately by AllVisible.
    ''' </summary>
    Public Property HeaderVisible As Boolean
        Get
            Return pnlHeader.Visible
        End Get
        Set(value As Boolean)
            pnlHeader.Visible = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property LbValue As String
        Get
            Return lbLine.Text
        End Get
        Set(value As String)
            lbLine.Text = value
        End Set
    End Property

    Public Property LbLineVisible As Boolean
        Get
            Return lbLine.Visible
        End Get
        Set(value As Boolean)
            lbLine.Visible = value
        End Set
    End Property
#End Region

#Region "Whole row"
    ''' <summary>
    ''' Enables or disables the row as a whole; the children keep their own settings and values.
    ''' </summary>
    Public Property AllEnabled As Boolean
        Get
            Return _allEnabled
        End Get
        Set(value As Boolean)
            ' The field is written before Enabled so that code reacting to the Enabled change
            ' already reads the new AllEnabled.
            _allEnabled = value
            Me.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Switches pnlBody only; pnlHeader stays as HeaderVisible set it.
    ''' </summary>
    Public Property AllVisible As Boolean
        Get
            Return pnlBody.Visible
        End Get
        Set(value As Boolean)
            pnlBody.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Size of every combo.
    ''' </summary>
    <DefaultValue(GetType(Size), "100, 30")>
    Public Property CustomSize As Size
        Get
            Return _customSize
        End Get
        Set(value As Size)
            ' Stored first, then copied to each of the seven combos, hidden ones included. A combo
            ' resized on its own later is not tracked back into this field.
            _customSize = value
            For Each cmb In Cmbs
                cmb.Size = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Combos 2 to 7 together; combo 1 is the answer that decides them.
    ''' </summary>
    Public Property CmbEnableds As Boolean
        Get
            Return _cmbEnableds
        End Get
        Set(value As Boolean)
            ' Skip(1) leaves cmb1 as it is. Setting False disables cmb2 to cmb7 while cmb1 stays
            ' usable, so the deciding answer can still be changed.
            _cmbEnableds = value
            For Each cmb In Cmbs.Skip(1)
                cmb.Enabled = value
            Next
        End Set
    End Property
#End Region

#Region "Combos"
    ''' <summary>
    ''' Read through CmbItemValue and written through the SetValue extension, the same helpers
    ''' CancerCheckTools uses for its combo, so both controls read and write combo values the same
    ''' way. CmbValue2 to CmbValue7 follow this pattern, each touching only its own combo.
    ''' </summary>
    Public Property CmbValue1 As String
        Get
            Return CmbItemValue(cmb1)
        End Get
        Set(value As String)
            cmb1.SetValue(value)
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

    Public Property CmbValue3 As String
        Get
            Return CmbItemValue(cmb3)
        End Get
        Set(value As String)
            cmb3.SetValue(value)
        End Set
    End Property

    Public Property CmbValue4 As String
        Get
            Return CmbItemValue(cmb4)
        End Get
        Set(value As String)
            cmb4.SetValue(value)
        End Set
    End Property

    Public Property CmbValue5 As String
        Get
            Return CmbItemValue(cmb5)
        End Get
        Set(value As String)
            cmb5.SetValue(value)
        End Set
    End Property

    Public Property CmbValue6 As String
        Get
            Return CmbItemValue(cmb6)
        End Get
        Set(value As String)
            cmb6.SetValue(value)
        End Set
    End Property

    Public Property CmbValue7 As String
        Get
            Return CmbItemValue(cmb7)
        End Get
        Set(value As String)
            cmb7.SetValue(value)
        End Set
    End Property

    ''' <summary>
    ''' Sets one combo only and leaves CmbEnableds alone. For example, after CmbEnableds = False and
    ''' then CmbEnabled3 = True, cmb3 is enabled while CmbEnableds still reads False.
    ''' </summary>
    Public Property CmbEnabled1 As Boolean
        Get
            Return cmb1.Enabled
        End Get
        Set(value As Boolean)
            cmb1.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled2 As Boolean
        Get
            Return cmb2.Enabled
        End Get
        Set(value As Boolean)
            cmb2.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled3 As Boolean
        Get
            Return cmb3.Enabled
        End Get
        Set(value As Boolean)
            cmb3.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled4 As Boolean
        Get
            Return cmb4.Enabled
        End Get
        Set(value As Boolean)
            cmb4.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled5 As Boolean
        Get
            Return cmb5.Enabled
        End Get
        Set(value As Boolean)
            cmb5.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled6 As Boolean
        Get
            Return cmb6.Enabled
        End Get
        Set(value As Boolean)
            cmb6.Enabled = value
        End Set
    End Property

    Public Property CmbEnabled7 As Boolean
        Get
            Return cmb7.Enabled
        End Get
        Set(value As Boolean)
            cmb7.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Hides a single combo; its value and size stay as they are, and it still raises its
    ''' ChangedCmbValue event if its value is changed in code.
    ''' </summary>
    Public Property CmbVisible1 As Boolean
        Get
            Return cmb1.Visible
        End Get
        Set(value As Boolean)
            cmb1.Visible = value
        End Set
    End Property

    Public Property CmbVisible2 As Boolean
        Get
            Return cmb2.Visible
        End Get
        Set(value As Boolean)
            cmb2.Visible = value
        End Set
    End Property

    Public Property CmbVisible3 As Boolean
        Get
            Return cmb3.Visible
        End Get
        Set(value As Boolean)
            cmb3.Visible = value
        End Set
    End Property

    Public Property CmbVisible4 As Boolean
        Get
            Return cmb4.Visible
        End Get
        Set(value As Boolean)
            cmb4.Visible = value
        End Set
    End Property

    Public Property CmbVisible5 As Boolean
        Get
            Return cmb5.Visible
        End Get
        Set(value As Boolean)
            cmb5.Visible = value
        End Set
    End Property

    Public Property CmbVisible6 As Boolean
        Get
            Return cmb6.Visible
        End Get
        Set(value As Boolean)
            cmb6.Visible = value
        End Set
    End Property

    Public Property CmbVisible7 As Boolean
        Get
            Return cmb7.Visible
        End Get
        Set(value As Boolean)
            cmb7.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer add the items one by one to the watched collection.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items1 As ObservableCollection(Of ItemsCollection)
        Get
            ' Index 0 of _collections belongs to Cmbs(0), which is cmb1. The first read creates
            ' the CollectionEvents for that combo, so it must not happen before the combos exist.
            Return _collections(0).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items2 As ObservableCollection(Of ItemsCollection)
        Get
            Return _collections(1).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items3 As ObservableCollection(Of ItemsCollection)
        Get
            Return _collections(2).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items4 As ObservableCollection(Of ItemsCollection)
        Get
            Return _collections(3).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items5 As ObservableCollection(Of ItemsCollection)
        Get
            Return _collections(4).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items6 As ObservableCollection(Of ItemsCollection)
        Get
            Return _collections(5).Value.Items
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items7 As ObservableCollection(Of ItemsCollection)
        Get
            ' The last index, 6, must stay in step with the seven entries of Cmbs and the
            ' Enumerable.Range(0, 7) that builds _collections; Items2 to Items6 use indices 1 to 5
            ' the same way.
            Return _collections(6).Value.Items
        End Get
    End Property
#End Region

#Region "Texts"
    ''' <summary>
    ''' The free text after the combos.
    ''' </summary>
    <DefaultValue("")>
    Public Property TextValue As String
        Get
            Return txtValue.Text
        End Get
        Set(value As String)
            txtValue.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Disabling keeps the text.
    ''' </summary>
    Public Property TextEnabled As Boolean
        Get
            Return txtValue.Enabled
        End Get
        Set(value As Boolean)
            txtValue.Enabled = value
        End Set
    End Property

    Public Property TextVisible As Boolean
        Get
            Return txtValue.Visible
        End Get
        Set(value As Boolean)
            txtValue.Visible = value
        End Set
    End Property

    Public Property Mask1 As String
        Get
            Return _mask1
        End Get
        Set(value As String)
            _mask1 = value
            ' The string is stored, then passed to SetNumericMask for txtValue; Mask2 does the
            ' same for txtUnit with its own field.
            SetNumericMask(txtValue, value)
        End Set
    End Property

    ''' <summary>
    ''' The number between LbText1 and LbText2, e.g. the kg of "체중감소( )Kg".
    ''' </summary>
    <DefaultValue("")>
    Public Property TextUint As String
        Get
            Return txtUnit.Text
        End Get
        Set(value As String)
            txtUnit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Affects txtUnit only. lbText and lbUnit around it keep their own state through LbTextEnabled
    ''' and LbUnitEnabled, so disabling the whole unit part means setting all three.
    ''' </summary>
    Public Property TextunitEnabled As Boolean
        Get
            Return txtUnit.Enabled
        End Get
        Set(value As Boolean)
            txtUnit.Enabled = value
        End Set
    End Property

    Public Property TextUnitVisible As Boolean
        Get
            Return txtUnit.Visible
        End Get
        Set(value As Boolean)
            txtUnit.Visible = value
        End Set
    End Property

    Public Property Mask2 As String
        Get
            Return _mask2
        End Get
        Set(value As String)
            _mask2 = value
            SetNumericMask(txtUnit, value)
        End Set
    End Property

    <DefaultValue("")>
    Public Property LbText1 As String
        Get
            Return lbText.Text
        End Get
        Set(value As String)
            lbText.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property LbText2 As String
        Get
            Return lbUnit.Text
        End Get
        Set(value As String)
            lbUnit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Affects lbText only; lbUnit has its own LbUnitEnabled.
    ''' </summary>
    Public Property LbTextEnabled As Boolean
        Get
            Return lbText.Enabled
        End Get
        Set(value As Boolean)
            lbText.Enabled = value
        End Set
    End Property

    Public Property LbTextVisible As Boolean
        Get
            Return lbText.Visible
        End Get
        Set(value As Boolean)
            lbText.Visible = value
        End Set
    End Property

    Public Property LbUnitEnabled As Boolean
        Get
            Return lbUnit.Enabled
        End Get
        Set(value As Boolean)
            lbUnit.Enabled = value
        End Set
    End Property

    Public Property LbUnitVisible As Boolean
        Get
            Return lbUnit.Visible
        End Get
        Set(value As Boolean)
            lbUnit.Visible = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The sender passed on is the combo itself.
    ''' </summary>
    Private Sub cmb_EditValueChanged(sender As Object, e As EventArgs) Handles cmb1.EditValueChanged, cmb2.EditValueChanged, cmb3.EditValueChanged, cmb4.EditValueChanged, cmb5.EditValueChanged, cmb6.EditValueChanged, cmb7.EditValueChanged
        ' Array.IndexOf finds the sender's place in Cmbs, e.g. cmb4 gives 3 and raises
        ' ChangedCmbValue4. A sender not in Cmbs gives -1, and nothing is raised.
        Select Case Array.IndexOf(Cmbs, sender)
            Case 0 : RaiseEvent ChangedCmbValue1(sender, e)
            Case 1 : RaiseEvent ChangedCmbValue2(sender, e)
            Case 2 : RaiseEvent ChangedCmbValue3(sender, e)
            Case 3 : RaiseEvent ChangedCmbValue4(sender, e)
            Case 4 : RaiseEvent ChangedCmbValue5(sender, e)
            Case 5 : RaiseEvent ChangedCmbValue6(sender, e)
            Case 6 : RaiseEvent ChangedCmbValue7(sender, e)
        End Select
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        RaiseEvent ChangedTextValueChanged(sender, e)
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb1.KeyDown, cmb2.KeyDown, cmb3.KeyDown, cmb4.KeyDown, cmb5.KeyDown, cmb6.KeyDown, cmb7.KeyDown
        ' Key handling is shared with CancerCheckTools through CmbKeyDown and CmbKeyPress, so
        ' every combo here answers keys as that control's combo does.
        CmbKeyDown(sender, e)
    End Sub

    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb1.KeyPress, cmb2.KeyPress, cmb3.KeyPress, cmb4.KeyPress, cmb5.KeyPress, cmb6.KeyPress, cmb7.KeyPress
        CmbKeyPress(sender, e)
    End Sub

    Private Sub pnlBody_Paint(sender As Object, e As PaintEventArgs) Handles pnlBody.Paint
        ' Underline under pnlBody in UnderlineColor; while AllVisible hides pnlBody, the panel is
        ' not painted and no line is drawn.
        DrawUnderline(pnlBody, UnderlineColor, e)
    End Sub
End Class
