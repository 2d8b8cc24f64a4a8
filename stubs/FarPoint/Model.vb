' Stand-in for FarPoint (GrapeCity) Spread for WinForms: the sheet model (SheetView, its cells, rows, columns, headers
' and print settings). Fetching a cell, row or column asks the owning FpSpread to redraw once the caller is done.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread
    ''' <summary>Style settings shared by cells, rows and columns; unset values (Empty/Nothing) fall through.</summary>
    Public Class Styled
        Friend _locked As Boolean?
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Overridable Property Border As Border
        Public Property CellType As BaseCellType
        Public Property Tag As Object
        Public Property VisualStyles As VisualStyles
        Public Property Locked As Boolean
            Get
                Return _locked.GetValueOrDefault
            End Get
            Set(value As Boolean)
                _locked = value
            End Set
        End Property
    End Class

    Public Class Cell
        Inherits Styled
        Friend _row As Row, _col As Integer
        Public Property Value As Object
        Public Property Note As String
        Public Property ColumnSpan As Integer = 1
        Public Property RowSpan As Integer = 1
        Public Property TabStop As Boolean = True
        ''' <summary>The value formatted by the cell's type, else (a cell of the data area) its row's or its column's, as the grid shows it.</summary>
        Public Property Text As String
            Get
                Dim ct = If(CellType, If(_row?.CellType, _row?.Owner.Sheet.Columns.List.ElementAtOrDefault(_col)?.CellType))
                Return If(ct Is Nothing, Convert.ToString(Value), ct.Format(Value))
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property
    End Class
    ''' <summary>A block of cells (Cells(r1, c1, r2, c2)): a border set on it goes to each cell.</summary>
    Public Class CellRange
        Inherits Cell
        Private ReadOnly _cells As List(Of Cell)
        Friend Sub New(cells As List(Of Cell))
            _cells = cells
        End Sub
        ''' <summary>
        ''' Only Border reaches the cells of the block, and it is read back from the first cell.
        ''' Value, colours and the other properties set on a range stay on this object, unlike
        ''' Spread, where a range cell sets them on every cell it covers.
        ''' </summary>
        Public Overrides Property Border As Border
            Get
                Return _cells(0).Border
            End Get
            Set(value As Border)
                _cells.ForEach(Sub(c) c.Border = value)
            End Set
        End Property
    End Class

    Public Class Row
        Inherits Styled
        Friend ReadOnly Data As New Dictionary(Of Integer, Cell)
        Friend ReadOnly Heads As New Dictionary(Of Integer, Cell)
        Friend Owner As RowList
        Public Property Height As Single = -1
        Public Property Visible As Boolean = True
        Public Property Resizable As Boolean = True
        Public ReadOnly Property Index As Integer
            Get
                Return Owner.List.IndexOf(Me)
            End Get
        End Property
        Friend Function GetCell(col As Integer, head As Boolean) As Cell
            Dim d = If(head, Heads, Data)
            Dim c As Cell = Nothing
            If Not d.TryGetValue(col, c) Then c = New Cell With {._row = If(head OrElse Owner?.Sheet.Rows IsNot Owner, Nothing, Me), ._col = col} : d(col) = c
            Return c
        End Function
    End Class

    Public Class Column
        Inherits Styled
        Friend Owner As ColumnList
        Public Property Width As Single = -1
        Public Property Visible As Boolean = True
        Public Property Resizable As Boolean = True
        Public Property MergePolicy As MergePolicy
        Public ReadOnly Property Index As Integer
            Get
                Return Owner.List.IndexOf(Me)
            End Get
        End Property
        ''' <summary>The header text: the column header's last row.</summary>
        Public Property Label As String
            Get
                Dim h = Owner.Sheet.ColumnHeader
                Return h.Rows.List(h.Rows.Count - 1).GetCell(Index, False).Text
            End Get
            Set(value As String)
                Dim h = Owner.Sheet.ColumnHeader
                h.Rows.List(h.Rows.Count - 1).GetCell(Index, False).Value = value
            End Set
        End Property
    End Class

    Public Class RowList
        Friend ReadOnly List As New List(Of Row)
        Friend ReadOnly Sheet As SheetView
        Public ReadOnly Property [Default] As New Row With {.Height = 20}
        Friend Sub New(sheet As SheetView)
            Me.Sheet = sheet
        End Sub
        ''' <summary>A row past the end (set up by a designer before the count) extends the rows.</summary>
        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                If index >= List.Count Then Resize(index + 1)
                Sheet.Changed()
                Return List(index)
            End Get
        End Property
        Public Function [Get](index As Integer) As Row
            Return Item(index)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Sub Add(index As Integer, count As Integer)
            For i = 1 To count
                List.Insert(index, New Row With {.Owner = Me})
            Next
            Sheet.Changed()
        End Sub
        Public Sub Remove(index As Integer, count As Integer)
            List.RemoveRange(index, count)
            Sheet.Changed()
        End Sub
        Friend Sub Resize(n As Integer)
            If n < List.Count Then List.RemoveRange(n, List.Count - n)
            While List.Count < n
                List.Add(New Row With {.Owner = Me})
            End While
            Sheet.Changed()
        End Sub
    End Class

    Public Class ColumnList
        Friend ReadOnly List As New List(Of Column)
        Friend ReadOnly Sheet As SheetView
        Public ReadOnly Property [Default] As New Column With {.Width = 60}
        Friend Sub New(sheet As SheetView)
            Me.Sheet = sheet
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                If index >= List.Count Then Resize(index + 1)
                Sheet.Changed()
                Return List(index)
            End Get
        End Property
        ''' <summary>The column whose Tag, else whose header text, is the name.</summary>
        Default Public ReadOnly Property Item(name As String) As Column
            Get
                Sheet.Changed()
                Return If(List.FirstOrDefault(Function(c) Equals(c.Tag, name)), List.FirstOrDefault(Function(c) c.Label = name))
            End Get
        End Property
        Public Function [Get](index As Integer) As Column
            Return Item(index)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
        Friend Sub Resize(n As Integer)
            If n < List.Count Then List.RemoveRange(n, List.Count - n)
            While List.Count < n
                List.Add(New Column With {.Owner = Me})
            End While
            Sheet.Changed()
        End Sub
    End Class

    ''' <summary>Cells of the data area or of a header, by row and column, by range or by tag.</summary>
    Public Class CellList
        Private ReadOnly _rows As RowList
        Private ReadOnly _head As Boolean
        Friend Sub New(rows As RowList, head As Boolean)
            _rows = rows
            _head = head
        End Sub
        Friend Function Peek(row As Integer, col As Integer) As Cell
            Dim c As Cell = Nothing
            CType(If(_head, _rows.List(row).Heads, _rows.List(row).Data), Dictionary(Of Integer, Cell)).TryGetValue(col, c)
            Return c
        End Function
        Default Public ReadOnly Property Item(row As Integer, col As Integer) As Cell
            Get
                Return _rows(row).GetCell(col, _head)
            End Get
        End Property
        Default Public ReadOnly Property Item(row As Integer, col As Integer, row2 As Integer, col2 As Integer) As Cell
            Get
                Dim l As New List(Of Cell)
                For r = row To row2
                    For c = col To col2
                        l.Add(Item(r, c))
                    Next
                Next
                Return New CellRange(l)
            End Get
        End Property
        ''' <summary>The cell whose Tag is the given text.</summary>
        Default Public ReadOnly Property Item(tag As String) As Cell
            Get
                _rows.Sheet.Changed()
                Return _rows.List.SelectMany(Function(r) If(_head, r.Heads, r.Data).Values).FirstOrDefault(Function(c) Equals(c.Tag, tag))
            End Get
        End Property
        Public Function [Get](row As Integer, col As Integer) As Cell
            Return Item(row, col)
        End Function
    End Class

    ''' <summary>A header (column header, row header, footer or filter bar) of a sheet.</summary>
    Public Class SheetHeader
        Public ReadOnly Property Rows As RowList
        Public ReadOnly Property Columns As ColumnList
        Public ReadOnly Property Cells As CellList
        Public Property DefaultStyle As New NamedStyle
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Private _visible As Boolean = True
        Friend Sub New(rows As RowList, cols As ColumnList, head As Boolean)
            Me.Rows = rows
            Columns = cols
            Cells = New CellList(rows, head)
        End Sub
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Rows.Sheet.Changed()
            End Set
        End Property
        Public Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
            Set(value As Integer)
                Rows.Resize(value)
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                Columns.Resize(value)
            End Set
        End Property
    End Class

    Public Class SheetView
        Inherits Component
        Implements ISupportInitialize
        Friend Parent As FpSpread
        Private _activeRow, _activeCol As Integer
        Public Property Rows As RowList
        Public Property Columns As ColumnList
        Public Property Cells As CellList
        Public Property ColumnHeader As SheetHeader
        Public Property RowHeader As SheetHeader
        Public Property ColumnFooter As SheetHeader
        Public Property FilterBar As SheetHeader
        Public Property DefaultStyle As NamedStyle
        Public Property SheetCornerStyle As NamedStyle
        Public Property ColumnFooterSheetCornerStyle As NamedStyle
        Public Property FilterBarHeaderStyle As NamedStyle
        Public Property NamedStyles As New NamedStyleCollection
        Public Property PrintInfo As New PrintInfo
        Public Property SheetName As String
        Public Property ActiveSkin As SheetSkin
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property OperationMode As OperationMode
        Public Property SelectionPolicy As Model.SelectionPolicy
        Public Property SelectionUnit As Model.SelectionUnit
        Public Property Protect As Boolean = True
        Public Property GrayAreaBackColor As Color
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Public Property SheetCornerHorizontalGridLine As GridLine
        Public Property SheetCornerVerticalGridLine As GridLine
        Public Property ColumnFooterSheetCornerHorizontalGridLine As GridLine
        Public Property ColumnFooterSheetCornerVerticalGridLine As GridLine
        Public Property FilterBarHeaderHorizontalGridLine As GridLine
        Public Property FilterBarHeaderVerticalGridLine As GridLine

        Public Sub New()
            Reset()
        End Sub

        ''' <summary>Back to an empty sheet with one header row and one header column.</summary>
        Public Sub Reset()
            ' Starts the sheet with no data rows or columns, whereas a sheet created by Spread
            ' already has a default number of each.
            Rows = New RowList(Me)
            Columns = New ColumnList(Me)
            Cells = New CellList(Rows, False)
            ColumnHeader = New SheetHeader(New RowList(Me), Columns, False)
            ColumnHeader.RowCount = 1
            RowHeader = New SheetHeader(Rows, New ColumnList(Me), True)
            RowHeader.ColumnCount = 1
            ColumnFooter = New SheetHeader(New RowList(Me), Columns, False)
            ColumnFooter.RowCount = 1
            FilterBar = New SheetHeader(New RowList(Me), Columns, False)
            FilterBar.RowCount = 1
            DefaultStyle = New NamedStyle
            SheetCornerStyle = New NamedStyle
            ColumnFooterSheetCornerStyle = New NamedStyle
            FilterBarHeaderStyle = New NamedStyle
            _activeRow = -1
            _activeCol = -1
            Changed()
        End Sub

        Friend Sub Changed()
            Parent?.RefreshLater(Me)
        End Sub

        Public Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
            Set(value As Integer)
                Rows.Resize(value)
                If _activeRow >= value Then _activeRow = value - 1
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                Columns.Resize(value)
            End Set
        End Property
        Public Property ActiveRowIndex As Integer
            Get
                Return _activeRow
            End Get
            Set(value As Integer)
                _activeRow = value
                Changed()
            End Set
        End Property
        Public Property ActiveColumnIndex As Integer
            Get
                Return _activeCol
            End Get
            Set(value As Integer)
                _activeCol = value
                Changed()
            End Set
        End Property
        Friend Sub SetActive(row As Integer, col As Integer)
            _activeRow = row
            _activeCol = col
        End Sub
        Public Sub SetActiveCell(row As Integer, col As Integer)
            _activeRow = row
            _activeCol = col
            Changed()
        End Sub

        Public Sub AddRows(index As Integer, count As Integer)
            Rows.Add(index, count)
        End Sub
        Public Sub RemoveRows(index As Integer, count As Integer)
            Rows.Remove(index, count)
        End Sub
        Public Sub AddColumnHeaderSpanCell(row As Integer, col As Integer, rowCount As Integer, colCount As Integer)
            Dim c = ColumnHeader.Cells(row, col)
            c.RowSpan = rowCount
            c.ColumnSpan = colCount
        End Sub
        Public Sub AddRowHeaderSpanCell(row As Integer, col As Integer, rowCount As Integer, colCount As Integer)
            Dim c = RowHeader.Cells(row, col)
            c.RowSpan = rowCount
            c.ColumnSpan = colCount
        End Sub
        ''' <summary>Equal adjacent values of the column are shown once (the grid blanks the repeats).</summary>
        Public Sub SetColumnMerge(col As Integer, policy As MergePolicy)
            Columns(col).MergePolicy = policy
        End Sub

        ''' <summary>Reorders the rows by the values of a column (numbers as numbers), keeping the active row.</summary>
        Public Sub SortRows(col As Integer, ascending As Boolean, keepActive As Boolean)
            Dim active = If(_activeRow >= 0 AndAlso _activeRow < Rows.Count, Rows.List(_activeRow), Nothing)
            Dim key = Function(r As Row) As Object
                          Dim c As Cell = Nothing
                          r.Data.TryGetValue(col, c)
                          Return c?.Value
                      End Function
            Dim cmp = Comparer(Of Object).Create(Function(a, b)
                                                     If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDbl(a).CompareTo(CDbl(b))
                                                     Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
                                                 End Function)
            Dim sorted = If(ascending, Rows.List.OrderBy(key, cmp), Rows.List.OrderByDescending(key, cmp)).ToList
            Rows.List.Clear()
            Rows.List.AddRange(sorted)
            If keepActive AndAlso active IsNot Nothing Then _activeRow = active.Index
            Changed()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub
    End Class

    Public Enum PrintOrientation
        Auto
        Portrait
        Landscape
    End Enum
    Public Enum Centering
        None
        Horizontal
        Vertical
        Both
    End Enum
    Public Enum ResetOption
        None
        Current
        All
    End Enum
    Public Enum PrintHeader
        None
        Show
    End Enum
    Public Class PrintMargin
        Public ReadOnly Top, Left, Right, Bottom, Header, Footer As Integer
        Public Sub New(top As Integer, left As Integer, right As Integer, bottom As Integer, header As Integer, footer As Integer)
            Me.Top = top : Me.Left = left : Me.Right = right : Me.Bottom = bottom : Me.Header = header : Me.Footer = footer
        End Sub
    End Class
    Public Class ScaleRule
        Public ReadOnly ResetOption As ResetOption
        Public ReadOnly StartFactor, EndFactor, Interval As Single
        Public Sub New(resetOption As ResetOption, startFactor As Single, endFactor As Single, interval As Single)
            Me.ResetOption = resetOption : Me.StartFactor = startFactor : Me.EndFactor = endFactor : Me.Interval = interval
        End Sub
    End Class
    Public Class SmartPrintRulesCollection
        Inherits List(Of ScaleRule)
    End Class
    ''' <summary>How a sheet prints: header text (with /n /l /c /r /p and /f.. codes), margins, orientation.</summary>
    Public Class PrintInfo
        Public Property Header As String
        Public Property Footer As String
        Public Property UseMax As Boolean
        Public Property SmartPrintRules As SmartPrintRulesCollection
        Public Property SmartPrintPagesWide As Integer
        Public Property SmartPrintPagesTall As Integer
        Public Property Centering As Centering
        Public Property UseSmartPrint As Boolean
        Public Property Margin As PrintMargin
        Public Property Orientation As PrintOrientation
        Public Property Preview As Boolean
        Public Property ShowColumnHeader As Boolean = True
    End Class
End Namespace
