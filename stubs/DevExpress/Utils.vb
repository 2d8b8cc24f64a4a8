' Stand-in for DevExpress.Utils (appearance objects, alignment enums, layout panels, flyout panel, SVG images,
' look-and-feel settings, mask manager types), built on System.Windows.Forms.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum GroupStyle
        [Default]
        Title
        Card
        Light
        UltraFlat
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum SvgImageColorizationMode
        [Default]
        Full
        CommonItemColor
    End Enum
    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    ''' <summary>Look settings of a control or of one of its parts; applied to the owner control where set.</summary>
    Public Class AppearanceObject
        Private ReadOnly _owner As Control
        Private _back, _back2, _fore As Color
        Private _font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        ''' <summary>
        ''' FontSizeDelta and FontStyleDelta are only kept. Apply never changes the font by them,
        ''' unlike DevExpress, which enlarges or restyles the font by these deltas.
        ''' </summary>
        Public Property FontSizeDelta As Integer
        Public Property FontStyleDelta As FontStyle
        Public Sub New(Optional owner As Control = Nothing)
            _owner = owner
            TextOptions = New TextOptions(Me)
        End Sub
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = True : Apply()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _back2
            End Get
            Set(value As Color)
                ' BackColor2 is only stored and Apply never reads it, so no gradient is drawn,
                ' unlike DevExpress, which blends BackColor into BackColor2.
                _back2 = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = True : Apply()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = True : Apply()
            End Set
        End Property
        ''' <summary>Copies the set colors, font and text alignment onto the owner control; a user control's fore color stays
        ''' on its appearance: it draws no text of its own, and the editors it holds paint theirs in their own colors.</summary>
        Friend Sub Apply()
            If _owner Is Nothing Then Return
            If Not _back.IsEmpty Then _owner.BackColor = _back
            If Not _fore.IsEmpty AndAlso Not TypeOf _owner Is UserControl Then _owner.ForeColor = _fore
            If _font IsNot Nothing Then _owner.Font = _font
            ' Alignment is applied whether or not Options.UseTextOptions is set, unlike
            ' DevExpress, which uses TextOptions only when UseTextOptions is True.
            If TextOptions.HAlignment = HorzAlignment.Default AndAlso TextOptions.VAlignment = VertAlignment.Default Then Return
            Dim h = If(TextOptions.HAlignment = HorzAlignment.Center, 1, If(TextOptions.HAlignment = HorzAlignment.Far, 2, 0))
            Dim v = If(TextOptions.VAlignment = VertAlignment.Top, 0, If(TextOptions.VAlignment = VertAlignment.Bottom, 2, 1))
            If TypeOf _owner Is TextBox Then
                DirectCast(_owner, TextBox).TextAlign = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}(h)
            ElseIf TypeOf _owner Is Label Then
                DirectCast(_owner, Label).TextAlign = CType(CInt(Math.Pow(16, v)) * (1 << h), ContentAlignment)
            ElseIf TypeOf _owner Is ButtonBase Then
                DirectCast(_owner, ButtonBase).TextAlign = CType(CInt(Math.Pow(16, v)) * (1 << h), ContentAlignment)
            End If
        End Sub
    End Class
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class
    Public Class TextOptions
        Private ReadOnly _appearance As AppearanceObject
        Private _h As HorzAlignment, _v As VertAlignment
        Friend Sub New(appearance As AppearanceObject)
            _appearance = appearance
        End Sub
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : _appearance.Apply()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : _appearance.Apply()
            End Set
        End Property
        ''' <summary>
        ''' WordWrap is only kept and reaches no control, unlike DevExpress, where it decides
        ''' whether the element's text wraps.
        ''' </summary>
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Appearances of the states of an element (accordion items, tab pane buttons).</summary>
    Public Class StateAppearances
        Public ReadOnly Property [Default] As New AppearanceObject
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
    End Class

    ''' <summary>Image settings of a label, button, tab or bar item.</summary>
    Public Class ImageOptions
        Private ReadOnly _owner As Control
        Private _image As Image
        Public Sub New(Optional owner As Control = Nothing)
            _owner = owner
        End Sub
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If TypeOf _owner Is Label Then DirectCast(_owner, Label).Image = value
                If TypeOf _owner Is ButtonBase Then DirectCast(_owner, ButtonBase).Image = value
            End Set
        End Property
        Public Property LargeImage As Image
        ''' <summary>
        ''' SvgImage, SvgImageSize and SvgImageColorizationMode are kept but never drawn, and
        ''' LargeImage reaches no control. DevExpress renders the SVG as the item's image.
        ''' </summary>
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
        Private _alignment As ContentAlignment
        Public Property Alignment As ContentAlignment
            Get
                Return _alignment
            End Get
            Set(value As ContentAlignment)
                _alignment = value
                If TypeOf _owner Is Label Then DirectCast(_owner, Label).ImageAlign = value
            End Set
        End Property
        Public Property ImageToTextAlignment As XtraEditors.ImageAlignToText
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    ''' <summary>A panel that shows as a pop-up under its owner control.</summary>
    Public Class FlyoutPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property OwnerControl As Control
        Public Sub New()
            Visible = False
        End Sub
        ''' <summary>
        ''' The panel is shown in place, inside its own parent and under the owner's bottom-left
        ''' corner, with no beak. If OwnerControl or Parent is Nothing, it shows where it already
        ''' stands. DevExpress instead shows the content in a separate pop-up form.
        ''' </summary>
        Public Sub ShowBeakForm()
            If OwnerControl IsNot Nothing AndAlso Parent IsNot Nothing Then
                Location = Parent.PointToClient(OwnerControl.PointToScreen(New Point(0, OwnerControl.Height)))
            End If
            Visible = True
            BringToFront()
        End Sub
        Public Sub HideBeakForm()
            Visible = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class FlyoutPanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Property FlyoutPanel As FlyoutPanel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Friend Module DesignedBounds
        ''' <summary>A user control put in a stand-in container keeps the bounds its designer gave it, as the stand-ins themselves do
        ''' (XtraForm.ScaleControl): one that scales by its font (AutoScaleMode.Font, laid out in 굴림 at 7×12) would be enlarged
        ''' by the substitute font (9×17) whenever its font changes after its host has placed it.</summary>
        Friend Sub Keep(c As Control)
            Dim cc = TryCast(c, ContainerControl)
            If cc IsNot Nothing AndAlso cc.AutoScaleMode = AutoScaleMode.Font Then cc.AutoScaleMode = AutoScaleMode.None
        End Sub
    End Module
End Namespace

Namespace DevExpress.Utils.Layout
    Public Enum StackPanelLayoutDirection
        LeftToRight
        RightToLeft
        TopDown
        BottomUp
    End Enum
    Public Enum TablePanelEntityStyle
        Absolute
        Relative
        AutoSize
    End Enum

    ''' <summary>Lays its children out in a row or a column; a stretched child fills the cross direction.</summary>
    Public Class StackPanel
        Inherits FlowLayoutPanel
        Implements ISupportInitialize
        Private ReadOnly _stretched As New HashSet(Of Control)
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub New()
            Appearance = New AppearanceObject(Me)
            WrapContents = False
        End Sub
        ''' <summary>Keeps the designer's bounds, as XtraForm.ScaleControl.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        End Sub
        Protected Overrides ReadOnly Property ScaleChildren As Boolean
            Get
                Return False
            End Get
        End Property
        Public Property LayoutDirection As StackPanelLayoutDirection
            Get
                Return CType(Array.IndexOf({FlowDirection.LeftToRight, FlowDirection.RightToLeft, FlowDirection.TopDown, FlowDirection.BottomUp}, FlowDirection), StackPanelLayoutDirection)
            End Get
            Set(value As StackPanelLayoutDirection)
                FlowDirection = {FlowDirection.LeftToRight, FlowDirection.RightToLeft, FlowDirection.TopDown, FlowDirection.BottomUp}(value)
            End Set
        End Property
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            DesignedBounds.Keep(e.Control)
        End Sub
        Public Sub SetStretched(control As Control, stretched As Boolean)
            If stretched Then _stretched.Add(control) Else _stretched.Remove(control)
            PerformLayout()
        End Sub
        ''' <summary>A stretched control takes the room its shown siblings leave along the panel's direction
        ''' (whether a sibling shows is known only while the panel shows). A control docked Fill spans the panel across its
        ''' direction, keeping its size along it (the flow layout would give a row of such controls no height at all).</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Dim vertical = FlowDirection = FlowDirection.TopDown OrElse FlowDirection = FlowDirection.BottomUp
            For Each c In If(Visible, _stretched, New HashSet(Of Control))
                If Not Controls.Contains(c) Then Continue For
                Dim room = If(vertical, ClientSize.Height - Padding.Vertical - c.Margin.Vertical, ClientSize.Width - Padding.Horizontal - c.Margin.Horizontal)
                For Each o As Control In Controls
                    If o IsNot c AndAlso o.Visible Then room -= If(vertical, o.Height + o.Margin.Vertical, o.Width + o.Margin.Horizontal)
                Next
                If vertical Then c.Height = Math.Max(0, room) Else c.Width = Math.Max(0, room)
            Next
            MyBase.OnLayout(e)
            For Each c As Control In Controls
                If c.Dock <> DockStyle.Fill Then Continue For
                If vertical Then c.Width = Math.Max(0, ClientSize.Width - Padding.Horizontal - c.Margin.Horizontal) Else c.Height = Math.Max(0, ClientSize.Height - Padding.Vertical - c.Margin.Vertical)
            Next
        End Sub
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then PerformLayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A grid of rows and columns; its Columns/Rows become the table's styles.</summary>
    Public Class TablePanel
        Inherits TableLayoutPanel
        Implements ISupportInitialize
        Public ReadOnly Property Columns As New TablePanelEntityCollection(Of TablePanelColumn)(Me)
        Public ReadOnly Property Rows As New TablePanelEntityCollection(Of TablePanelRow)(Me)
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Shadows Property BorderStyle As XtraEditors.Controls.BorderStyles
            Get
                Return If(CellBorderStyle = TableLayoutPanelCellBorderStyle.None, XtraEditors.Controls.BorderStyles.NoBorder, XtraEditors.Controls.BorderStyles.Simple)
            End Get
            Set(value As XtraEditors.Controls.BorderStyles)
                CellBorderStyle = If(value = XtraEditors.Controls.BorderStyles.Simple, TableLayoutPanelCellBorderStyle.Single, TableLayoutPanelCellBorderStyle.None)
            End Set
        End Property
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            DesignedBounds.Keep(e.Control)
        End Sub
        ''' <summary>
        ''' The styles are rebuilt only by AddRange. Adding, inserting or removing a single column
        ''' or row leaves the table's styles as they were, unlike DevExpress, where any change to
        ''' Columns or Rows re-lays the table.
        ''' </summary>
        Friend Sub ApplyStyles()
            ColumnStyles.Clear() : RowStyles.Clear()
            ColumnCount = Math.Max(1, Columns.Count) : RowCount = Math.Max(1, Rows.Count)
            For Each c In Columns
                ColumnStyles.Add(New ColumnStyle(c.SizeType, c.Size))
            Next
            For Each r In Rows
                RowStyles.Add(New RowStyle(r.SizeType, r.Size))
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class TablePanelEntity
        Public Property Style As TablePanelEntityStyle
        Public Property Size As Single
        Public Sub New(style As TablePanelEntityStyle, size As Single)
            Me.Style = style : Me.Size = size
        End Sub
        Friend ReadOnly Property SizeType As SizeType
            Get
                Return If(Style = TablePanelEntityStyle.Absolute, SizeType.Absolute, If(Style = TablePanelEntityStyle.Relative, SizeType.Percent, SizeType.AutoSize))
            End Get
        End Property
    End Class
    Public Class TablePanelColumn
        Inherits TablePanelEntity
        Public Sub New(style As TablePanelEntityStyle, width As Single)
            MyBase.New(style, width)
        End Sub
    End Class
    Public Class TablePanelRow
        Inherits TablePanelEntity
        Public Sub New(style As TablePanelEntityStyle, height As Single)
            MyBase.New(style, height)
        End Sub
    End Class
    Public Class TablePanelEntityCollection(Of T As TablePanelEntity)
        Inherits List(Of T)
        Private ReadOnly _owner As TablePanel
        Friend Sub New(owner As TablePanel)
            _owner = owner
        End Sub
        Public Shadows Sub AddRange(items As IEnumerable(Of T))
            MyBase.AddRange(items)
            _owner.ApplyStyles()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>An SVG image resource, kept as given.</summary>
    Public Class SvgImage
    End Class
End Namespace

Namespace DevExpress.Utils.Animation
    Public Enum Transitions
        Dissolve
        Fade
        Push
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>Skin settings of a control; look only, kept as set.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinMaskColor As Color
        Public Property TouchUIMode As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>Marks a numeric mask in MaskSettings.</summary>
    Public Class NumericMaskManager
    End Class
End Namespace
