' Stand-in for the maker's DevExpressLib (DevExpress editor wrappers: combo items with values, editors that mark
' empty and focused fields, focus painting, the drink-row injector), built on the DevExpress stand-in.
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors

Namespace DevExpressLib
    ''' <summary>
    ''' Marks an editor on its parent's surface: a border in FocusBorderColor while it has the focus, and in
    ''' NoTextBackground while it is empty; NoTextBorderWidth is the border's width.
    ''' </summary>
    Public Interface IMarkedEditor
        Property FocusBorderColor As Color
        Property NoTextBackground As Color
        Property NoTextBorderWidth As Integer
    End Interface
    Friend Class EditorMarker
        Private ReadOnly _edit As Control
        Private ReadOnly _look As IMarkedEditor
        Private _parent As Control
        Public Sub New(edit As Control)
            _edit = edit
            _look = DirectCast(edit, IMarkedEditor)
            AddHandler edit.ParentChanged, AddressOf Attach
            AddHandler edit.Enter, AddressOf Repaint
            AddHandler edit.Leave, AddressOf Repaint
            AddHandler edit.TextChanged, AddressOf Repaint
            AddHandler edit.VisibleChanged, AddressOf Repaint
        End Sub
        Private Sub Attach(sender As Object, e As EventArgs)
            If _parent IsNot Nothing Then RemoveHandler _parent.Paint, AddressOf PaintBorder
            _parent = _edit.Parent
            If _parent IsNot Nothing Then AddHandler _parent.Paint, AddressOf PaintBorder
        End Sub
        Private ReadOnly Property Bounds As Rectangle
            Get
                Dim r = _edit.Bounds
                r.Inflate(_look.NoTextBorderWidth + 1, _look.NoTextBorderWidth + 1)
                Return r
            End Get
        End Property
        Private Sub Repaint(sender As Object, e As EventArgs)
            _parent?.Invalidate(Bounds)
        End Sub
        Private Sub PaintBorder(sender As Object, e As PaintEventArgs)
            If Not _edit.Visible OrElse _look.NoTextBorderWidth <= 0 Then Return
            Dim color As Color
            If _edit.ContainsFocus Then
                color = _look.FocusBorderColor
            ElseIf String.IsNullOrEmpty(_edit.Text) AndAlso _edit.Enabled Then
                color = _look.NoTextBackground
            Else
                Return
            End If
            Dim r = _edit.Bounds
            r.Inflate(_look.NoTextBorderWidth \ 2 + 1, _look.NoTextBorderWidth \ 2 + 1)
            Using pen As New Pen(color, _look.NoTextBorderWidth)
                e.Graphics.DrawRectangle(pen, r)
            End Using
        End Sub
    End Class

    ''' <summary>Paints a focus border inside a panel while the memo edit it holds has the focus.</summary>
    Public Class FocusPaintInjector
        Public Property FocusBorderColor As Color = Color.Blue
        Public Sub Add(memo As MemoEdit, panel As PanelControl)
            AddHandler memo.Enter, Sub(s, e) panel.Invalidate()
            AddHandler memo.Leave, Sub(s, e) panel.Invalidate()
            AddHandler panel.Paint, Sub(s, e)
                                        If Not memo.ContainsFocus Then Return
                                        Using pen As New Pen(FocusBorderColor, 2)
                                            e.Graphics.DrawRectangle(pen, 1, 1, panel.ClientSize.Width - 2, panel.ClientSize.Height - 2)
                                        End Using
                                    End Sub
        End Sub
    End Class
End Namespace

Namespace DevExpressLib.TextEditL
    Public Class TextEditCst
        Inherits TextEdit
        Implements IMarkedEditor
        Private ReadOnly _marker As New EditorMarker(Me)
        Public Property IsStopKey As Boolean
        Public Property FocusBorderColor As Color = Color.Blue Implements IMarkedEditor.FocusBorderColor
        Public Property NoTextBackground As Color = Color.FromArgb(255, 192, 203) Implements IMarkedEditor.NoTextBackground
        Public Property NoTextBorderWidth As Integer = 3 Implements IMarkedEditor.NoTextBorderWidth
    End Class
End Namespace

Namespace DevExpressLib.Controls
    Public Class DateEditSg
        Inherits DateEdit
        Implements IMarkedEditor
        Private ReadOnly _marker As New EditorMarker(Me)
        Public Property IsStopKey As Boolean
        Public Property FocusBorderColor As Color = Color.Blue Implements IMarkedEditor.FocusBorderColor
        Public Property NoTextBackground As Color = Color.FromArgb(255, 192, 203) Implements IMarkedEditor.NoTextBackground
        Public Property NoTextBorderWidth As Integer = 3 Implements IMarkedEditor.NoTextBorderWidth
    End Class
End Namespace

Namespace DevExpressLib.ComboBoxEditL
    ''' <summary>A list entry with the text shown, a value and attached data.</summary>
    Public Class ComboItem
        Public Property Text As String
        Public Property Value As String
        Public Property Data As Object
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Value-based access to the ComboItem entries of a ComboBoxEdit.</summary>
    Public Module Extensions
        ''' <summary>Adds an entry with its value, the text shown and attached data.</summary>
        <Extension>
        Public Sub AddItem(cmb As ComboBoxEdit, value As String, text As String, Optional data As Object = Nothing)
            cmb.Items.Add(New ComboItem With {.Value = value, .Text = text, .Data = data})
        End Sub
        ''' <summary>Selects the entry whose value is given; no entry selected when none has it.</summary>
        <Extension>
        Public Sub SetValue(cmb As ComboBoxEdit, value As String)
            For i = 0 To cmb.Items.Count - 1
                Dim item = TryCast(cmb.Items(i), ComboItem)
                If item IsNot Nothing AndAlso item.Value = value Then
                    cmb.SelectedIndex = i
                    Return
                End If
            Next
            cmb.EditValue = Nothing
        End Sub
        ''' <summary>The value of the entry held as the editor's value, or "" when none.</summary>
        <Extension>
        Public Function GetValue(cmb As ComboBoxEdit) As String
            Dim item = TryCast(cmb.EditValue, ComboItem)
            Return If(item Is Nothing, "", item.Value)
        End Function
    End Module

    Public Class ComboBoxEditL
        Inherits ComboBoxEdit
        Implements IMarkedEditor
        Private ReadOnly _marker As New EditorMarker(Me)
        Public Property IsStopKey As Boolean
        Public Shadows Event SelectedValueChanged As EventHandler
        Public Sub AddItem(value As String, text As String, Optional data As Object = Nothing)
            Extensions.AddItem(Me, value, text, data)
        End Sub
        ''' <summary>The entry held as the editor's value (kept when the list is rebuilt); an empty entry when none.</summary>
        Public Function GetItem() As ComboItem
            Return If(TryCast(EditValue, ComboItem), New ComboItem)
        End Function
        Public Function GetValue() As String
            Return Extensions.GetValue(Me)
        End Function
        Public Sub SetValue(value As String)
            Extensions.SetValue(Me, value)
        End Sub
        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent SelectedValueChanged(Me, e)
        End Sub
        Public Property FocusBorderColor As Color = Color.Blue Implements IMarkedEditor.FocusBorderColor
        Public Property NoTextBackground As Color = Color.FromArgb(255, 192, 203) Implements IMarkedEditor.NoTextBackground
        Public Property NoTextBorderWidth As Integer = 3 Implements IMarkedEditor.NoTextBorderWidth
    End Class
End Namespace

''' <summary>
''' Ties the four amount editors of one drink row (glasses, bottles, cans, cc): a row holds its amount in one
''' unit, so typing into one editor clears the other three.
''' </summary>
Public Class TexteditItemsInjector
    Public Sub Add(잔 As TextEdit, 병 As TextEdit, 캔 As TextEdit, CC As TextEdit)
        Dim row = {잔, 병, 캔, CC}
        For Each edit In row
            Dim current = edit
            AddHandler edit.TextChanged, Sub(s, e)
                                             If Not current.Focused OrElse current.Text = "" Then Return
                                             For Each other In row
                                                 If other IsNot current Then other.Text = ""
                                             Next
                                         End Sub
        Next
    End Sub
End Class
