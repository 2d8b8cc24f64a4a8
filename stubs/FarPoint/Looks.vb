' Stand-in for FarPoint (GrapeCity) Spread for WinForms: its look-only settings (borders, grid lines, named styles,
' skins, renderers) and enums, kept as plain values; the grid (Spread.vb) applies colours, fonts and alignment.
Imports System.Drawing.Drawing2D

Namespace FarPoint.Win
    Public Enum VisualStyles
        Auto
        [On]
        Off
    End Enum
    Public Enum HorizontalAlignment
        Left
        Center
        Right
    End Enum
    Public Enum VerticalAlignment
        Top
        Center
        Bottom
    End Enum
    Public Enum BackStyle
        Solid
        Gradient
    End Enum
    Public Enum RenderStyle
        Normal
        Stretch
    End Enum
    Public Enum ComplexBorderSideStyle
        None
        ThinLine
        DoubleLine
    End Enum

    Public Class Border
    End Class
    Public Class EmptyBorder
        Inherits Border
    End Class
    ''' <summary>One side: a style, a colour and a width, given in any of the orders the designers use.</summary>
    Public Class ComplexBorderSide
        Public Property Style As ComplexBorderSideStyle
        Public Property Color As Color = Color.Black
        Public Property Width As Integer = 1
        Public Sub New(ParamArray parts As Object())
            For Each p In parts
                If TypeOf p Is ComplexBorderSideStyle Then Style = CType(p, ComplexBorderSideStyle)
                If TypeOf p Is Color Then Color = CType(p, Color) : If Style = ComplexBorderSideStyle.None Then Style = ComplexBorderSideStyle.ThinLine
                If TypeOf p Is Integer Then Width = CInt(p)
            Next
        End Sub
    End Class
    ''' <summary>Left, top, right and bottom sides (one side given: all four).</summary>
    Public Class ComplexBorder
        Inherits Border
        Public ReadOnly Sides(3) As ComplexBorderSide
        Public Sub New(ParamArray parts As Object())
            For i = 0 To 3
                Sides(i) = CType(If(parts.Length = 1, parts(0), If(i < parts.Length, TryCast(parts(i), ComplexBorderSide), Nothing)), ComplexBorderSide)
            Next
        End Sub
    End Class
End Namespace

Namespace GrapeCity.Spreadsheet.Win
    Public Class BaseStyleInfo
        Public Property Locked As Boolean
    End Class
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum
    Public Enum SelectionPolicy
        [Single]
        Range
        MultiRange
    End Enum
    Public Enum SelectionUnit
        Cell
        Row
        Column
    End Enum
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum
    Public Enum CellVerticalAlignment
        General
        Top
        Center
        Bottom
    End Enum
    Public Enum GridLineType
        [Default]
        None
        Flat
        FlatHorizontal
        FlatVertical
        Lowered
        Raised
        Dashed
    End Enum
    Public Enum GridLines
        None
        Horizontal
        Vertical
        Both
    End Enum
    Public Enum ScrollBarPolicy
        AsNeeded
        Always
        Never
    End Enum
    Public Enum TabStripPolicy
        AsNeeded
        Always
        Never
    End Enum
    Public Enum TabStripButtonPolicy
        AsNeeded
        Always
        Never
    End Enum
    Public Enum TextTipPolicy
        Off
        Fixed
        Floating
    End Enum
    Public Enum OperationMode
        Normal
        [ReadOnly]
        RowMode
        SingleSelect
        MultiSelect
        ExtendedSelect
    End Enum
    Public Enum NoteStyle
        Hidden
        PopupNote
        StickyNote
    End Enum
    Public Enum MergePolicy
        None
        Always
        Restricted
    End Enum

    Public Class GridLine
        Public ReadOnly Property Type As GridLineType
        Public ReadOnly Property Color As Color
        Public Sub New(type As GridLineType, Optional color As Color = Nothing)
            Me.Type = type
            Me.Color = color
        End Sub
    End Class

    ''' <summary>A style: the look of a cell, a header or a sheet's default.</summary>
    Public Class NamedStyle
        Inherits GrapeCity.Spreadsheet.Win.BaseStyleInfo
        Public Property Name As String
        Public Property Parent As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property CellType As CellType.BaseCellType
        Public Property Renderer As Object
        Public Property NoteStyle As NoteStyle
        Public Property VisualStyles As VisualStyles
        Public Sub New(Optional name As String = Nothing)
            Me.Name = name
        End Sub
    End Class
    Public Class NamedStyleCollection
        Inherits List(Of NamedStyle)
    End Class

    ''' <summary>The look-only settings of every renderer the designers configure.</summary>
    Public Class LookRenderer
        Public Property Name As String
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
        Public Property DarkColor As Color
        Public Property LightColor As Color
        Public Property AllowGradient As Boolean
        Public Property HorizontalAlignment As HorizontalAlignment
        Public Property VerticalAlignment As VerticalAlignment
        Public Property TextRotationAngle As Double
        Public Property ActiveBackgroundColor As Color
        Public Property NormalGridLineColor As Color
        Public Property SelectedActiveBackgroundColor As Color
        Public Property SelectedBackgroundColor As Color
        Public Property SelectedGridLineColor As Color
        Public Property ActiveForeColor As Color
        Public Property ActiveMouseOverForeColor As Color
        Public Property GridLineColor As Color
        Public Property NormalTriangleColor As Color
        Public Property ArrowColor As Color
        Public Property BorderActiveColor As Color
        Public Property TrackBarBackColor As Color
    End Class
    Public Class FlatScrollBarRenderer
        Inherits LookRenderer
    End Class
    Public Class EnhancedScrollBarRenderer
        Inherits LookRenderer
    End Class
    Public Class EnhancedFocusIndicatorRenderer
        Inherits LookRenderer
    End Class
    Public Class GradientSelectionRenderer
        Inherits LookRenderer
        ''' <summary>
        ''' Only the two colours are kept and mode and alpha are ignored, whereas Spread's
        ''' GradientSelectionRenderer paints the selection as a gradient in that direction with that
        ''' transparency.
        ''' </summary>
        Public Sub New(color1 As Color, color2 As Color, mode As LinearGradientMode, alpha As Integer)
            BackColor = color1
            BackColor2 = color2
        End Sub
    End Class
    Public Class EnhancedInterfaceRenderer
        Inherits LookRenderer
        Public Enum ButtonStyles
            [Default]
            Normal
            Flat
        End Enum
        Public Property ArrowColorDisabled As Color
        Public Property ArrowColorEnabled As Color
        Public Property GrayAreaColor As Color
        Public Property RangeGroupBackgroundColor As Color
        Public Property RangeGroupButtonBorderColor As Color
        Public Property RangeGroupLineColor As Color
        Public Property ScrollBoxBackgroundColor As Color
        Public Property SheetTabBorderColor As Color
        Public Property SheetTabLowerActiveColor As Color
        Public Property SheetTabLowerNormalColor As Color
        Public Property SheetTabUpperActiveColor As Color
        Public Property SheetTabUpperNormalColor As Color
        Public Property SplitBarBackgroundColor As Color
        Public Property SplitBarDarkColor As Color
        Public Property SplitBarLightColor As Color
        Public Property SplitBoxBackgroundColor As Color
        Public Property SplitBoxBorderColor As Color
        Public Property TabStripBackgroundColor As Color
        Public Property TabStripButtonBorderColor As Color
        Public Property TabStripButtonFlatStyle As FlatStyle
        Public Property TabStripButtonLowerActiveColor As Color
        Public Property TabStripButtonLowerNormalColor As Color
        Public Property TabStripButtonLowerPressedColor As Color
        Public Property TabStripButtonStyle As ButtonStyles
        Public Property TabStripButtonUpperActiveColor As Color
        Public Property TabStripButtonUpperNormalColor As Color
        Public Property TabStripButtonUpperPressedColor As Color
    End Class

    Public Class SheetSkin
        Public ReadOnly Property Name As String
        Public ReadOnly Property Values As Object()
        Public Sub New(name As String, ParamArray values As Object())
            Me.Name = name
            Me.Values = values
        End Sub
    End Class
    Public NotInheritable Class DefaultSkins
        ''' <summary>
        ''' Holds only its name and an empty value list, whereas Spread's default sheet skin carries
        ''' the colours, grid lines and styles it gives a sheet.
        ''' </summary>
        Public Shared ReadOnly [Default] As New SheetSkin("Default")
    End Class
    Public Class StatusBarSkin
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property ZoomButtonHoverColor As Color
        Public Property ZoomSliderColor As Color
        Public Property ZoomSliderHoverColor As Color
        Public Property ZoomSliderTrackColor As Color
    End Class
    Public Class SpreadSkin
        Public Property Name As String
        Public Property DefaultStyle As NamedStyle
        Public Property ColumnHeaderDefaultStyle As NamedStyle
        Public Property ColumnFooterDefaultStyle As NamedStyle
        Public Property RowHeaderDefaultStyle As NamedStyle
        Public Property CornerDefaultStyle As NamedStyle
        Public Property CornerFooterDefaultStyle As NamedStyle
        Public Property FilterBarDefaultStyle As NamedStyle
        Public Property FilterBarHeaderDefaultStyle As NamedStyle
        Public Property InterfaceRenderer As Object
        Public Property SelectionRenderer As Object
        Public Property StatusBarSkin As StatusBarSkin
    End Class
    Public NotInheritable Class DefaultSpreadSkins
        ''' <summary>
        ''' Each built-in skin here has only a name, and its default styles, renderers and status
        ''' bar skin stay Nothing, unlike Spread's built-in skins, which define them.
        ''' </summary>
        Public Shared ReadOnly [Default] As New SpreadSkin With {.Name = "Default"}
        Public Shared ReadOnly Office As New SpreadSkin With {.Name = "Office"}
        Public Shared ReadOnly Office2007 As New SpreadSkin With {.Name = "Office2007"}
        Public Shared ReadOnly Office2013 As New SpreadSkin With {.Name = "Office2013"}
    End Class

    Public Class FpScrollBarButtonCollection
        Public ReadOnly Property Names As String
        Public Sub New(names As String)
            Me.Names = names
        End Sub
    End Class
    Public Class ScrollBarInfo
        Public Property Name As String
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As Object
    End Class
    Public Class TabStripInfo
        Public Property ButtonPolicy As TabStripButtonPolicy
    End Class
End Namespace

Namespace FarPoint.Win.Spread.CellType
    ''' <summary>A cell type: how a value is shown (Format) and kept look settings.</summary>
    Public Class BaseCellType
        Inherits LookRenderer
        Public Overridable Function Format(value As Object) As String
            Return Convert.ToString(value)
        End Function
    End Class
    Public Class GeneralCellType
        Inherits BaseCellType
    End Class
    Public Class TextCellType
        Inherits BaseCellType
        Public Property MaxLength As Integer
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean
    End Class
    ''' <summary>A cell holding RTF shows the text of it. Mono's RichTextBox writes a character above 255 as \' and its whole
    ''' hex code (\'C77C, which reads back as one byte and "7C"): in the RTF it wrote, \' with four hex digits is read as that
    ''' character.</summary>
    Public Class RichTextCellType
        Inherits TextCellType
        ''' <summary>
        ''' Gives the plain text of the RTF, with line breaks at its end removed, whereas Spread's
        ''' RichTextCellType draws the formatted text. A value that does not start with {\rtf, or
        ''' one the RichTextBox rejects with ArgumentException, comes back unchanged.
        ''' </summary>
        Public Overrides Function Format(value As Object) As String
            Dim rtf = Convert.ToString(value)
            If Not rtf.StartsWith("{\rtf") Then Return rtf
            If rtf.Contains("{\*\generator Mono RichTextBox;}") Then
                rtf = Text.RegularExpressions.Regex.Replace(rtf, "\\'([0-9A-F]{4})", Function(m) $"\u{Convert.ToInt16(m.Groups(1).Value, 16)}?")
            End If
            Using box As New RichTextBox
                Try
                    box.Rtf = rtf
                Catch ex As ArgumentException
                    Return rtf
                End Try
                Return box.Text.TrimEnd(ControlChars.Cr, ControlChars.Lf)
            End Using
        End Function
    End Class
    Public Class FilterBarCellType
        Inherits BaseCellType
        Public Property FormatString As String
    End Class
    Public Class NumberCellType
        Inherits BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Property MaximumValue As Double = Double.MaxValue
        Public Property MinimumValue As Double = Double.MinValue
        Public Property Separator As String = ","
        Public Property ShowSeparator As Boolean
        Public Overrides Function Format(value As Object) As String
            If Not IsNumeric(value) Then Return MyBase.Format(value)
            ' With ShowSeparator, the "N" format uses the current culture's group separator and
            ' not the Separator property, as Spread would. So 1234.5 with DecimalPlaces 2 gives
            ' 1,234.50 under en-US, and 1234.50 through "F2" without ShowSeparator.
            Return CDbl(value).ToString(If(ShowSeparator, "N", "F") & DecimalPlaces)
        End Function
    End Class
    Public Class CheckBoxPicture
        Public Property [True] As Image
        Public Property [False] As Image
        Public Property TruePressed As Image
        Public Property FalsePressed As Image
        Public Property TrueDisabled As Image
        Public Property FalseDisabled As Image
        Public Property Indeterminate As Image
        Public Property IndeterminatePressed As Image
        Public Property IndeterminateDisabled As Image
    End Class
    Public Class CheckBoxCellType
        Inherits BaseCellType
        Public ReadOnly Property Picture As New CheckBoxPicture
        Public Overrides Function Format(value As Object) As String
            ' Gives a ballot-box character for checked or unchecked and leaves Picture unused,
            ' whereas Spread's CheckBoxCellType draws a check box or the Picture images.
            Return If(value IsNot Nothing AndAlso CBool(value), "☑", "☐")
        End Function
    End Class
    Public Class ButtonCellType
        Inherits BaseCellType
        Public Property Text As String
        Public Property ButtonColor2 As Color
        Public Property BackgroundStyle As BackStyle
        Public Overrides Function Format(value As Object) As String
            Return If(Text, MyBase.Format(value))
        End Function
    End Class
    Public Class ImageCellType
        Inherits BaseCellType
        Public Property Style As RenderStyle
        Public Property TransparencyColor As Color
        Public Property TransparencyTolerance As Integer
    End Class
    Public Class ColumnHeaderRenderer
        Inherits BaseCellType
    End Class
    Public Class EnhancedColumnHeaderRenderer
        Inherits ColumnHeaderRenderer
    End Class
    Public Class EnhancedRowHeaderRenderer
        Inherits ColumnHeaderRenderer
    End Class
    Public Class EnhancedCornerRenderer
        Inherits BaseCellType
    End Class
    Public Class FlatCornerHeaderRenderer
        Inherits BaseCellType
    End Class
    Public Class FlatCornerFooterRenderer
        Inherits FlatCornerHeaderRenderer
    End Class
End Namespace
