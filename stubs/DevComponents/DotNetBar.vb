' Stand-in for DevComponents DotNetBar controls, built on System.Windows.Forms.
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eBorderType
        None
        SingleLine
    End Enum
    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        PanelBackground
        ItemText
    End Enum
    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2010
        OfficeMobile2014
    End Enum
    Public Enum eButtonColor
        Office2007WithBackground
    End Enum
    Public Enum eImagePosition
        Top
        Bottom
    End Enum
    Public Enum eShortcut
        None
        F2
    End Enum

    ''' <summary>A colour given either directly or by a colour-scheme part.</summary>
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Look-only style settings of a DotNetBar control, kept as plain values.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property Border As eBorderType
        Public Property Alignment As StringAlignment
        Public Property GradientAngle As Integer
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FontBold As Boolean
            Get
                Return Font.Bold
            End Get
            Set(value As Boolean)
                Font = New Font(Font, If(value, Font.Style Or FontStyle.Bold, Font.Style And Not FontStyle.Bold))
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Solid borders set in BackgroundStyle are drawn as a frame.
            Dim s = BackgroundStyle
            Dim r = ClientRectangle
            ' Every side is drawn in the label's ForeColor, and only where that side is Solid. The
            ' BorderColor, back colours, gradient and corner type in BackgroundStyle are kept but
            ' never painted, unlike DotNetBar, which paints the label from its whole style.
            ControlPaint.DrawBorder(e.Graphics, r,
                ForeColor, If(s.BorderLeft = eStyleBorderType.Solid, s.BorderLeftWidth, 0), ButtonBorderStyle.Solid,
                ForeColor, If(s.BorderTop = eStyleBorderType.Solid, s.BorderTopWidth, 0), ButtonBorderStyle.Solid,
                ForeColor, If(s.BorderRight = eStyleBorderType.Solid, s.BorderRightWidth, 0), ButtonBorderStyle.Solid,
                ForeColor, If(s.BorderBottom = eStyleBorderType.Solid, s.BorderBottomWidth, 0), ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        ''' <summary>
        ''' Style, ColorTable and CustomColorName are only kept, so the button paints as a standard
        ''' WinForms button, unlike DotNetBar, which colours it by these settings.
        ''' </summary>
        Public Property Style As eDotNetBarStyle
        Public Property ColorTable As eButtonColor
        Public Property CustomColorName As String = ""
        Public Property ImagePosition As eImagePosition
        ''' <summary>Icon-font glyph; kept as a value (WinForms has no icon font).</summary>
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color = Color.Empty
    End Class

    Public Class PanelEx
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property DisabledBackColor As Color = Color.Empty
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only a SingleLine border is drawn, always in ControlDark. The colours in Style,
            ' CanvasColor and DisabledBackColor are kept but not painted, unlike DotNetBar, which
            ' draws the panel from them.
            If Style.Border = eBorderType.SingleLine Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class TabItem
        Inherits System.ComponentModel.Component
        Public Property Text As String = ""
    End Class

    ''' <summary>A strip of tabs: shows its TabItems as buttons and raises SelectedTabChanged.</summary>
    Public Class TabStrip
        Inherits Control
        Private _selected As TabItem
        Public ReadOnly Property Tabs As New TabsCollection(Me)
        Public Event SelectedTabChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Height = 26
        End Sub

        Public Property SelectedTab As TabItem
            Get
                Return _selected
            End Get
            Set(value As TabItem)
                If value Is _selected Then Return
                _selected = value
                Invalidate()
                RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Function TabBounds(g As Graphics) As List(Of Rectangle)
            Dim list As New List(Of Rectangle)
            Dim x = 0
            For Each t In Tabs
                Dim w = CInt(g.MeasureString(t.Text, Font).Width) + 16
                list.Add(New Rectangle(x, 0, w, Height - 1))
                x += w
            Next
            Return list
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim rects = TabBounds(e.Graphics)
            For i = 0 To Tabs.Count - 1
                Dim r = rects(i)
                e.Graphics.FillRectangle(If(Tabs(i) Is _selected, SystemBrushes.Window, SystemBrushes.Control), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, Tabs(i).Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Using g = CreateGraphics()
                Dim rects = TabBounds(g)
                For i = 0 To rects.Count - 1
                    If rects(i).Contains(e.Location) Then SelectedTab = Tabs(i)
                Next
            End Using
        End Sub

        Public Class TabsCollection
            Inherits System.Collections.ObjectModel.Collection(Of TabItem)
            Private ReadOnly _owner As TabStrip
            Friend Sub New(owner As TabStrip)
                _owner = owner
            End Sub
            Protected Overrides Sub RemoveItem(index As Integer)
                Dim removed = Me(index)
                MyBase.RemoveItem(index)
                If _owner.SelectedTab Is removed Then _owner.SelectedTab = If(Count > 0, Me(Math.Min(index, Count - 1)), Nothing)
                _owner.Invalidate()
            End Sub
            Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
                MyBase.InsertItem(index, item)
                _owner.Invalidate()
            End Sub
        End Class
    End Class
End Namespace
Namespace DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class
    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color = Color.Empty
        ''' <summary>When True, Enter is swallowed so a single-line box does not beep.</summary>
        Public Property PreventEnterBeep As Boolean
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If PreventEnterBeep AndAlso e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class
    Public Class RichTextBoxEx
        Inherits RichTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>The box's RTF as Mono writes it, save that a character above 255 (which Mono writes as \' and its
        ''' whole hex code, read back as one byte and text) is written as \uN? with N its signed 16-bit code.</summary>
        Public Shadows Property Rtf As String
            Get
                Dim value = MyBase.Rtf
                For Each c In Text.Select(Function(ch) AscW(ch)).Where(Function(n) n > 255).Distinct().OrderByDescending(Function(n) n)
                    value = value.Replace("\'" & Hex(c), "\u" & If(c > 32767, c - 65536, c) & "?")
                Next
                Return value
            End Get
            Set(value As String)
                MyBase.Rtf = value
            End Set
        End Property
    End Class
End Namespace
Namespace DevComponents.Editors
    ''' <summary>Holds an Integer Value between MinValue and MaxValue, with an up/down box.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        ''' <summary>
        ''' ShowUpDown is only kept: the NumericUpDown spinner shows whatever its value, unlike
        ''' DotNetBar, which hides the up/down buttons when it is False.
        ''' </summary>
        Public Property ShowUpDown As Boolean = True
        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property
        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(value As Integer)
                Minimum = value
            End Set
        End Property
        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(value As Integer)
                Maximum = value
            End Set
        End Property
    End Class
    Public Class InputButtonSettings
        Public Property Shortcut As DevComponents.DotNetBar.eShortcut
    End Class
End Namespace
