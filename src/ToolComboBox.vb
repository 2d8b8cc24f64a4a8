' A reusable control that puts a header label and an underlined panel above a DevExpress
' ComboBoxEdit named cmb. Sizes, header text and the selected value pass straight through to the
' inner controls. Items are kept in a lazily created CollectionEvents bound to cmb. Keyboard input
' is limited to digits that match an item's Value. Every edit-value change is re-raised to the
' host form as ChangedCmbValue.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class ToolComboBox

    Public Event ChangedCmbValue(sender As Object, e As EventArgs)
    Public Property UnderlineColor As Color = Color.Silver
    ''' <summary>
    ''' The initializer must match the DefaultValue attribute on CustomSize so the designer skips
    ''' serializing an unchanged size; the same holds for _headerSize.
    ''' </summary>
    Private _CustomSize As Size = New Size(100, 30)
    Private _headerSize As Size = New Size(128, 36)
    ''<Summary> 컨트롤 사이즈</Summary>
    <DefaultValue(GetType(Size), "100, 30")>
    Public Property CustomSize As Size
        Get
            Return _CustomSize
        End Get
        Set(value As Size)
            _CustomSize = value
            cmb.Size = value
        End Set
    End Property
    ''<Summary> 헤더 사이즈</Summary>
    <DefaultValue(GetType(Size), "128, 36")>
    Public Property HeaderSize As Size
        Get
            Return _headerSize
        End Get
        Set(value As Size)
            _headerSize = value
            pnlHeader.Size = value
        End Set
    End Property
    Public Property HeaderValue As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Null, empty and whitespace-only input all collapse to "" before reaching SetValue; for
    ''' example "  " is stored as "".
    ''' </summary>
    Public Property CmbValue As String
        Get
            Return cmb.GetValue()
        End Get
        Set(value As String)
            If String.IsNullOrWhiteSpace(value) OrElse value Is Nothing Then
                Me.SetValue(cmb, "")
            Else
                Me.SetValue(cmb, value)
            End If
        End Set
    End Property
    Private Sub SetValue(cmb As ComboBoxEdit, value As String)
        cmb.SetValue(value)
    End Sub
    Public Sub AddCmbItem(cmb As ComboBoxEdit, value As String, text As String, data As String)
        cmb.AddItem(value, text, data)
    End Sub

    Public Function CmbGetItem() As ComboItem
        Return cmb.GetItem()
    End Function
    ''' <summary>
    ''' Content serialization makes the designer write the collection's entries instead of assigning
    ''' a new collection object.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property Items As ObservableCollection(Of ItemsCollection)
        Get
            Return _obCollectionLazy.Value.Items
        End Get
        Set(obj As ObservableCollection(Of ItemsCollection))
            _obCollectionLazy.Value.Items = obj
        End Set
    End Property
    Private Property _comboBoxEbabled As Boolean = True

    ''' <summary>
    ''' Disabling clears the value first, then disables cmb and drops the control from the tab
    ''' order; re-enabling does not bring back the cleared value.
    ''' </summary>
    Public Property ComboBoxEbabled As Boolean
        Get
            Return _comboBoxEbabled
        End Get
        Set(value As Boolean)
            If value = False Then
                cmb.SetValue("")
            End If
            _comboBoxEbabled = value
            cmb.Enabled = value
            TabStop = value
        End Set
    End Property

    ''' <summary>
    ''' Lazy defers building CollectionEvents until Items is first read, so the lambda reads cmb at
    ''' that moment rather than during field initialization.
    ''' </summary>
    Private ReadOnly _obCollectionLazy As New Lazy(Of CollectionEvents)(Function() New CollectionEvents(cmb))
    ''' <summary>
    ''' Despite its name, this handler paints the underline on StackPanel1, using the current
    ''' UnderlineColor.
    ''' </summary>
    Private Sub lbTop_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(Me.StackPanel1, Me.UnderlineColor, e)
    End Sub

    ''' <summary>
    ''' Escape or Backspace resets the selection through SetValue(0); Enter sends a Tab keystroke
    ''' through AutoIt so focus moves to the next control.
    ''' </summary>
    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb.KeyDown
        Dim cbx = DirectCast(sender, ComboBoxEdit)
        If (e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back) Then
            cbx.SetValue(0)
        End If

        If (e.KeyCode = Keys.Enter) Then
            AutoIt.AutoItX.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Only a digit key equal to some item's Value is applied. With items valued "1" and "3",
    ''' typing 3 selects that item, while 5 or a letter is swallowed by setting Handled.
    ''' </summary>
    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb.KeyPress
        If (Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back)) Then
            Dim cbx = DirectCast(sender, ComboBoxEdit)
            If (cbx.Properties.Items.Cast(Of ComboItem)().Any(Function(item) item.Value = e.KeyChar.ToString())) Then
                cbx.SetValue(e.KeyChar)
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub cmb_EditValueChanged(sender As Object, e As EventArgs) Handles cmb.EditValueChanged
        ' 부모 이벤트 호출
        RaiseEvent ChangedCmbValue(sender, e)
    End Sub
End Class
