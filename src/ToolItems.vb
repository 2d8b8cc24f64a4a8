' A user control that puts a label, a DevExpress combo box of ComboItem entries and a text box in
' StackPanel1, and exposes their text, sizes and enabled states as its own properties. Typing into
' the combo only picks an item whose value is that digit, Escape or Backspace reset it, and Enter
' sends a Tab key press. The Enabled properties share one TabStop flag, so whichever was set last
' decides it. Items reaches the combo through a lazily built CollectionEvents, and ChangedCmbValue
' re-raises the combo's selection changes.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Design
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class ToolItems

    Public Event ChangedCmbValue(sender As Object, e As EventArgs)
    ''' <summary>
    ''' The lambda reads cmb only when Items is first used, not while fields are being initialized.
    ''' </summary>
    Private ReadOnly _obCollectionLazy As New Lazy(Of CollectionEvents)(
Function() New CollectionEvents(cmb))


    Private _UnderlineColor As Color = Color.Silver
    Private _allEnabled As Boolean = True
    Private _cmbEnabled As Boolean = True
    Private _textEnabled As Boolean = True
    Private _textVisible As Boolean = False


    ''' <summary>
    ''' Caches the last value given to CmbStopKey, so the getter does not reflect cmb.IsStopKey if
    ''' that is changed directly.
    ''' </summary>
    Private Property _isStopKey As Boolean = False


    Public Property CmbStopKey As Boolean
        Set(value As Boolean)
            cmb.IsStopKey = value
            _isStopKey = value
        End Set
        Get
            Return _isStopKey
        End Get
    End Property

    ''' <summary>
    ''' Only stores the colour; StackPanel1 picks it up on its next Paint, so a change shows only
    ''' after that panel repaints.
    ''' </summary>
    Public Property UnderlineColor As Color
        Set(value As Color)
            _UnderlineColor = value
        End Set
        Get
            Return _UnderlineColor
        End Get
    End Property


    <DefaultValue("")>
    <Editor("System.ComponentModel.Design.MultilineStringEditor, System.Design, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(UITypeEditor))>
    Public Property LbText() As String
        Set(ByVal value As String)
            lb.Text = value
        End Set
        Get
            Return lb.Text
        End Get
    End Property

    Public Property CmbValue As String

        Set(ByVal value As String)
            ' Blank or whitespace input is turned into "", so the combo gets an empty value
            ' instead of spaces.
            If String.IsNullOrWhiteSpace(value) OrElse value Is Nothing Then
                SetValue(cmb, "")
            Else
                SetValue(cmb, value)
            End If

        End Set
        Get
            Return GetCmbItem()
        End Get
    End Property

    Public Property CmbNumerValue As String
        Set(ByVal value As String)
            SetValue(cmb, value)
        End Set
        Get
            ' Returns the first two characters of the selected item's text, e.g. text "03 Foo"
            ' gives "03".
            Return GetCmbNumerTextItem()
        End Get
    End Property

    Public Property TextVaule As String
        Set(ByVal value As String)
            txtValue.Text = value
        End Set
        Get
            Return txtValue.Text
        End Get
    End Property

    Private Function GetCmbItem() As Object
        ' Turns a Nothing item value into "", so CmbValue never returns Nothing.
        Return If(cmb.GetItem.Value, "")
    End Function

    Private Function GetCmbNumerTextItem() As Object
        Return If(Strings.Left(cmb.GetItem.Text, 2), "")
    End Function

    Private Sub SetValue(cmb As DevExpress.XtraEditors.ComboBoxEdit, ByVal value As String)

        cmb.SetValue(value)

    End Sub

    Public Sub AddCmbItem(ByVal value As String, ByVal text As String, ByVal data As String)
        cmb.AddItem(value, text, data)
    End Sub
    Public Function CmbGetItem() As ComboItem
        Return cmb.GetItem
    End Function

    Public Function GetItem() As (Value As String, Text As String, DataName As String, DataScore As Integer)

        Dim item = cmb.GetItem()
        ' With no value selected, the tuple comes back empty and item.Data is never read;
        ' DataScore then holds 0, since Nothing converts to 0 for an Integer.
        If (String.IsNullOrWhiteSpace(item.Value)) Then
            Return (Nothing, Nothing, Nothing, Nothing)
        End If

        Return (item.Value, item.Text, item.Data.Name, item.Data.Score)
    End Function


    Public Function GetCmb() As DevExpress.XtraEditors.ComboBoxEdit
        Return cmb
    End Function

    ''' <summary>
    ''' Adds one to the caller's counter when the combo is blank, so one counter can be passed
    ''' through several rows and checked once at the end.
    ''' </summary>
    Public Sub DrawcmbError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(cmb.GetValue()) Then
            DrawModule.ErrorDrawBorder(cmb)
            cancel += 1
        End If
    End Sub

    Private Sub Controls_Leave(sender As Object, e As EventArgs) Handles cmb.Leave
        ' Late-bound call on the sender, followed by a full refresh, so borders drawn on the combo
        ' are cleared when focus leaves it.
        sender.Invalidate()
        Refresh()
    End Sub

    Private Sub DrawBorder(controls As Control)

        Using g As Graphics = controls.Parent.CreateGraphics
            Dim rect As New Rectangle(controls.Left - 1, controls.Top - 1, controls.Width + 1, controls.Height + 1)
            Dim mypen As New Pen(Color.Blue, 3)
            g.DrawRectangle(mypen, rect)
        End Using
    End Sub


    <DefaultValue(GetType(Size), "100, 20")>
    Public Property CustomSize() As Size
        Get
            Return lb.Size
        End Get
        Set(value As Size)
            lb.Size = value
        End Set
    End Property

    <DefaultValue(GetType(Size), "158, 18")>
    Public Property ComboBoxSize() As Size
        Get
            Return cmb.Size
        End Get
        Set(value As Size)
            cmb.Size = value
        End Set
    End Property

    <DefaultValue(GetType(Size), "100, 18")>
    Public Property TextSize() As Size
        Get
            Return txtValue.Size
        End Get
        Set(value As Size)
            txtValue.Size = value
        End Set
    End Property


    '============= Paint =============
    Private Sub StackPanel1_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub
    Private Sub LabelControl1_Resize(sender As Object, e As EventArgs) Handles lb.Resize
        ' Fits the control to the label plus 13 pixels, e.g. a 20-pixel label gives height 33, and
        ' caps the maximum height at that value.
        Dim h As Integer = lb.Height + 13
        Me.Height = h ' Control 自動調整高
        Me.MaximumSize = New Size(9999, h)
    End Sub

    ''' <summary>
    ''' Makes the designer write out the collection's contents rather than assign a new collection.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property Items As ObservableCollection(Of ItemsCollection)
        Get
            Return _obCollectionLazy.Value.Items
        End Get
        Set(value As ObservableCollection(Of ItemsCollection))
            _obCollectionLazy.Value.Items = value
        End Set
    End Property

    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb.KeyPress

        ' Only digit keys get through. Backspace and other keys are swallowed here; Backspace is
        ' handled in KeyDown, which fires first.
        If Char.IsDigit(e.KeyChar) AndAlso Not e.KeyChar = ChrW(8) Then
            ' Matches the typed character against whole item values, so only items with a
            ' one-digit value can be chosen by typing.
            If cmb.Properties.Items.Cast(Of ComboItem).Any(Function(item) item.Value = e.KeyChar.ToString()) Then
                cmb.SetValue(e.KeyChar)
            Else
                e.Handled = True
            End If

        Else
            e.Handled = True
        End If

    End Sub

    Private Sub cmb_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmb.SelectedValueChanged
        RaiseEvent ChangedCmbValue(sender, e)
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb.KeyDown

        Dim cmbItem = DirectCast(sender, ComboBoxEdit)
        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back Then
            ' Empties the selection with the same call that CmbEnabled uses.
            cmbItem.SetValue(0)
        End If

        If e.KeyCode = Keys.Enter Then
            ' Moves focus on by sending a simulated Tab key; with mode 0, "{tab}" is read as the
            ' Tab key rather than as literal text.
            AutoIt.AutoItX.Send("{tab}", 0)
        End If
    End Sub

    '-----BooleanAll----

    Public Property AllEnabled() As Boolean
        Set(ByVal value As Boolean)

            ' Goes through CmbEnabled, so the combo is emptied and TabStop updated; the text box
            ' is set directly, which keeps its text and leaves TabStop alone.
            CmbEnabled = value
            txtValue.Enabled = value

            _allEnabled = value
        End Set

        Get

            Return _allEnabled
        End Get

    End Property

    Public Property CmbEnabled() As Boolean
        Set(ByVal value As Boolean)

            _cmbEnabled = value
            cmb.Enabled = value
            If Not value Then cmb.SetValue(0) ' A disabled row is emptied; an enabled row keeps its choice.
            Me.TabStop = value
        End Set

        Get
            Return _cmbEnabled
        End Get
    End Property
    Public Property TextEnabled() As Boolean
        Set(ByVal value As Boolean)

            _textEnabled = value
            txtValue.Enabled = value
            ' Clears the text on every set, whether enabling or disabling.
            txtValue.Text = Nothing
            Me.TabStop = value
        End Set

        Get
            Return _textEnabled
        End Get
    End Property

    Public Property TextVisible() As Boolean
        Set(ByVal value As Boolean)

            _textVisible = value
            txtValue.Visible = value

        End Set

        Get
            Return _textVisible
        End Get
    End Property

End Class
