' Stand-in for FarPoint (GrapeCity) Spread for WinForms: FpSpread, a working grid on System.Windows.Forms. The active
' sheet is shown in a DataGridView (virtual mode, reading the sheet model), with a strip of sheet tabs when there
' are several sheets; clicks raise CellClick/CellDoubleClick with the sheet's row and column; sheets print through
' a PrintDocument.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread
    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public ReadOnly Property RowHeader As Boolean
        Public Property Cancel As Boolean
        ''' <summary>
        ''' The constructor takes no view argument here, unlike Spread's CellClickEventArgs, whose
        ''' constructor takes the SpreadView as its first argument.
        ''' </summary>
        Public Sub New(row As Integer, column As Integer, x As Integer, y As Integer, button As MouseButtons, columnHeader As Boolean, rowHeader As Boolean)
            Me.Row = row : Me.Column = column : Me.X = x : Me.Y = y : Me.Button = button
            Me.ColumnHeader = columnHeader : Me.RowHeader = rowHeader
        End Sub
    End Class

    Public Class SheetViewCollection
        Inherits ObjectModel.Collection(Of SheetView)
        Private ReadOnly _owner As FpSpread
        Friend Sub New(owner As FpSpread)
            _owner = owner
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As SheetView
            Get
                Return Me.FirstOrDefault(Function(s) s.SheetName = name)
            End Get
        End Property
        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets
                Add(s)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As SheetView)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.RefreshLater(Nothing)
        End Sub
    End Class

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Event CellClick(sender As Object, e As CellClickEventArgs)
        Public Event CellDoubleClick(sender As Object, e As CellClickEventArgs)
        Public Event ActiveSheetChanged As EventHandler

        Private WithEvents Grid As New DataGridView
        Private ReadOnly Tabs As New ToolStrip With {.Dock = DockStyle.Bottom, .GripStyle = ToolStripGripStyle.Hidden}
        Private _activeIndex As Integer
        Private _pending, _updating As Boolean
        Private _spans As New List(Of Point)

        Public ReadOnly Property Sheets As SheetViewCollection
        Public ReadOnly Property NamedStyles As New NamedStyleCollection
        Public ReadOnly Property TabStrip As New TabStripInfo
        Public ReadOnly Property HorizontalScrollBar As New ScrollBarInfo
        Public ReadOnly Property VerticalScrollBar As New ScrollBarInfo
        Public Property TabStripPolicy As TabStripPolicy
        Public Property TabStripInsertTab As Boolean
        ''' <summary>
        ''' TabStripRatio is only stored, and nothing here sizes the tab strip from it, unlike
        ''' Spread, where it sets how much of the bottom bar goes to the sheet tabs and how much to
        ''' the horizontal scroll bar.
        ''' </summary>
        Public Property TabStripRatio As Double
        ''' <summary>
        ''' TextTipPolicy is only stored, and no tips are shown here, unlike Spread, where it
        ''' decides when a tip with the full text of a cell appears.
        ''' </summary>
        Public Property TextTipPolicy As TextTipPolicy
        Public Property TouchSelectionGripperLineColor As Color
        ''' <summary>
        ''' The scroll bar policies are only stored, and nothing here applies them to the grid,
        ''' unlike Spread, where they decide whether each scroll bar shows always, only as needed or
        ''' never.
        ''' </summary>
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
        Public Property PaintActiveCellInSelection As Boolean
        Public Property Skin As SpreadSkin
        Public Property FocusRenderer As Object

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Grid.Dock = DockStyle.Fill
            Grid.VirtualMode = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.AllowUserToResizeRows = False
            Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            Grid.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.EnableResizing
            Grid.BackgroundColor = Color.White
            Controls.Add(Grid)
            Controls.Add(Tabs)
        End Sub

        Public Property BorderStyle As BorderStyle
            Get
                Return Grid.BorderStyle
            End Get
            Set(value As BorderStyle)
                Grid.BorderStyle = value
            End Set
        End Property

        Public Property ActiveSheetIndex As Integer
            Get
                Return _activeIndex
            End Get
            Set(value As Integer)
                If value = _activeIndex Then Return
                _activeIndex = value
                RefreshLater(Nothing)
                RaiseEvent ActiveSheetChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ActiveSheet As SheetView
            Get
                Return If(_activeIndex < Sheets.Count, Sheets(_activeIndex), Nothing)
            End Get
            Set(value As SheetView)
                ActiveSheetIndex = Sheets.IndexOf(value)
            End Set
        End Property

        ''' <summary>
        ''' This method does nothing here, unlike Spread, which makes the viewport at the given row
        ''' and column the active one.
        ''' </summary>
        Public Sub SetActiveViewport(row As Integer, column As Integer, Optional third As Integer = 0)
        End Sub
        ''' <summary>
        ''' This method ignores its arguments here, unlike Spread, which scrolls the given viewport
        ''' so that the given column is its leftmost.
        ''' </summary>
        Public Sub SetViewportLeftColumn(viewport As Integer, column As Integer, Optional third As Integer = 0)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshLater(Nothing)
        End Sub

#Region "Display"
        ''' <summary>Redraws once, after the code that changed the model has run.</summary>
        Friend Sub RefreshLater(sheet As SheetView)
            If _pending OrElse (sheet IsNot Nothing AndAlso sheet IsNot ActiveSheet) Then Return
            _pending = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf RefreshNow))
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _pending = True
            BeginInvoke(New MethodInvoker(AddressOf RefreshNow))
        End Sub

        Private Sub RefreshNow()
            _pending = False
            _updating = True
            Dim names = Sheets.Select(Function(s) s.SheetName).ToList
            If Tabs.Items.Count <> names.Count OrElse Enumerable.Range(0, names.Count).Any(Function(i) Tabs.Items(i).Text <> names(i)) Then
                Tabs.Items.Clear()
                For i = 0 To names.Count - 1
                    Dim index = i
                    Tabs.Items.Add(New ToolStripButton(names(i), Nothing, Sub() ActiveSheetIndex = index))
                Next
            End If
            For i = 0 To Tabs.Items.Count - 1
                CType(Tabs.Items(i), ToolStripButton).Checked = i = _activeIndex
            Next
            Tabs.Visible = TabStripPolicy = TabStripPolicy.Always OrElse (TabStripPolicy = TabStripPolicy.AsNeeded AndAlso Sheets.Count > 1)
            Dim sv = ActiveSheet
            If sv Is Nothing Then
                Grid.RowCount = 0
                Grid.ColumnCount = 0
                _updating = False
                Return
            End If
            Dim ro = sv.OperationMode = OperationMode.ReadOnly OrElse sv.OperationMode = OperationMode.RowMode OrElse sv.OperationMode = OperationMode.SingleSelect
            Grid.SelectionMode = If(ro OrElse sv.SelectionUnit = Model.SelectionUnit.Row, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
            Grid.MultiSelect = sv.OperationMode = OperationMode.ExtendedSelect OrElse sv.OperationMode = OperationMode.MultiSelect
            If Grid.ColumnCount <> sv.ColumnCount Then Grid.RowCount = 0 : Grid.ColumnCount = sv.ColumnCount
            Dim hrows = sv.ColumnHeader.Rows.List
            For c = 0 To sv.ColumnCount - 1
                Dim col = sv.Columns.List(c), gc = Grid.Columns(c)
                Dim w = CInt(If(col.Width < 0, sv.Columns.Default.Width, col.Width))
                gc.SortMode = DataGridViewColumnSortMode.NotSortable
                gc.HeaderText = String.Join(vbLf, hrows.Select(Function(r) sv.ColumnHeader.Cells.Peek(r.Index, c)?.Text).Where(Function(t) Not String.IsNullOrEmpty(t)).Select(Function(t) t.Trim))
                gc.Visible = col.Visible AndAlso w > 0
                gc.Width = Math.Max(w, 5)
            Next
            Grid.ColumnHeadersVisible = sv.ColumnHeader.Visible AndAlso hrows.Count > 0
            If Grid.ColumnHeadersVisible Then Grid.ColumnHeadersHeight = Math.Max(CInt(hrows.Sum(Function(r) If(r.Height < 0, sv.ColumnHeader.Rows.Default.Height, r.Height))), 4)
            Grid.RowHeadersVisible = sv.RowHeader.Visible AndAlso sv.RowHeader.ColumnCount > 0
            If Grid.RowHeadersVisible Then Grid.RowHeadersWidth = Math.Max(CInt(sv.RowHeader.Columns.List.Sum(Function(c) If(c.Width < 0, 40, c.Width))), 4)
            ' A grid without columns holds no rows.
            Dim rowCount = If(sv.ColumnCount = 0, 0, sv.RowCount)
            ' Mono keeps its first shown row past the rows that remain and drops the scroll bar: fewer rows show from the top.
            If rowCount < Grid.RowCount AndAlso Grid.CurrentCell IsNot Nothing Then Grid.CurrentCell = Grid(Grid.CurrentCell.ColumnIndex, 0)
            If Grid.RowCount <> rowCount Then Grid.RowCount = rowCount
            For r = 0 To rowCount - 1
                Dim row = sv.Rows.List(r), gr = Grid.Rows(r)
                Dim h = CInt(If(row.Height < 0, sv.Rows.Default.Height, row.Height))
                If gr.Height <> Math.Max(h, 3) Then gr.Height = Math.Max(h, 3)
                If gr.Visible <> (row.Visible AndAlso h > 0) Then gr.Visible = row.Visible AndAlso h > 0
                If Grid.RowHeadersVisible Then
                    Dim head = sv.RowHeader.Cells.Peek(r, 0)
                    gr.HeaderCell.Value = If(head?.Value Is Nothing, (r + 1).ToString, head.Text)
                End If
            Next
            Dim ar = sv.ActiveRowIndex, ac = Math.Max(sv.ActiveColumnIndex, 0)
            If ar >= 0 AndAlso ar < Grid.RowCount AndAlso ac < Grid.ColumnCount AndAlso Grid.Rows(ar).Visible Then
                If Not Grid.Columns(ac).Visible Then ac = Grid.Columns.Cast(Of DataGridViewColumn).Where(Function(g) g.Visible).Select(Function(g) g.Index).DefaultIfEmpty(-1).First
                If ac >= 0 Then Grid.CurrentCell = Grid(ac, ar)
            ElseIf Grid.CurrentCell IsNot Nothing Then
                sv.SetActive(Grid.CurrentCell.RowIndex, Grid.CurrentCell.ColumnIndex)
            End If
            _spans = sv.Rows.List.SelectMany(Function(row, r) row.Data.Where(Function(kv) kv.Value.ColumnSpan > 1 OrElse kv.Value.RowSpan > 1).Select(Function(kv) New Point(kv.Key, r))).ToList
            Grid.Invalidate()
            _updating = False
        End Sub

        ''' <summary>A cell spanning several cells is drawn over them, after the grid has drawn its cells.</summary>
        Private Sub Grid_Paint(sender As Object, e As PaintEventArgs) Handles Grid.Paint
            Dim sv = ActiveSheet
            If sv Is Nothing Then Return
            For Each p In _spans
                If p.Y >= sv.RowCount OrElse p.X >= sv.ColumnCount OrElse Not Grid.Columns(p.X).Visible OrElse Not Grid.Rows(p.Y).Visible Then Continue For
                Dim cell = CellOf(p.Y, p.X)
                Dim x = Grid.GetColumnDisplayRectangle(p.X, False), y = Grid.GetRowDisplayRectangle(p.Y, False)
                If x.Width = 0 OrElse y.Height = 0 Then Continue For
                Dim w = Enumerable.Range(p.X, Math.Min(cell.ColumnSpan, sv.ColumnCount - p.X)).Where(Function(c) Grid.Columns(c).Visible).Sum(Function(c) Grid.Columns(c).Width)
                Dim h = Enumerable.Range(p.Y, Math.Min(cell.RowSpan, sv.RowCount - p.Y)).Where(Function(r) Grid.Rows(r).Visible).Sum(Function(r) Grid.Rows(r).Height)
                Dim rc As New Rectangle(x.X, y.Y, w - 1, h - 1)
                Dim style As New DataGridViewCellStyle(Grid.DefaultCellStyle)
                Grid_CellFormatting(Grid, New DataGridViewCellFormattingEventArgs(p.X, p.Y, Nothing, GetType(String), style))
                Using b As New SolidBrush(If(style.BackColor.IsEmpty, Color.White, style.BackColor))
                    e.Graphics.FillRectangle(b, rc)
                End Using
                e.Graphics.DrawRectangle(Pens.LightGray, rc)
                Dim img = TryCast(cell.Value, Image)
                If img IsNot Nothing Then e.Graphics.DrawImage(img, rc) : Continue For
                Dim a = CInt(style.Alignment)
                Dim flags = TextFormatFlags.WordBreak Or If((a And &H444) <> 0, TextFormatFlags.Right, If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left)) Or
                    If(a >= &H100, TextFormatFlags.Bottom, If(a >= &H10, TextFormatFlags.VerticalCenter, TextFormatFlags.Top))
                Dim ct = TypeOfCell(p.Y, p.X)
                TextRenderer.DrawText(e.Graphics, If(ct Is Nothing, Convert.ToString(cell.Value), ct.Format(cell.Value)), If(style.Font, Font), rc, If(style.ForeColor.IsEmpty, Color.Black, style.ForeColor), flags)
            Next
        End Sub

        Private Function CellOf(r As Integer, c As Integer) As Cell
            Return ActiveSheet.Cells.Peek(r, c)
        End Function

        ''' <summary>The first set value among the cell, its row, its column and the sheet's default style.</summary>
        Private Function Pick(Of T)(r As Integer, c As Integer, f As Func(Of Styled, T), unset As T) As T
            Dim sv = ActiveSheet
            For Each s As Styled In {CellOf(r, c), sv.Rows.List(r), sv.Columns.List(c)}
                If s IsNot Nothing AndAlso Not Equals(f(s), unset) Then Return f(s)
            Next
            Return unset
        End Function

        Private Function TypeOfCell(r As Integer, c As Integer) As BaseCellType
            Return Pick(r, c, Function(s) s.CellType, Nothing)
        End Function

        Private Function IsLocked(r As Integer, c As Integer) As Boolean
            Dim sv = ActiveSheet
            For Each s As Styled In {CellOf(r, c), sv.Rows.List(r), sv.Columns.List(c)}
                If s IsNot Nothing AndAlso s._locked.HasValue Then Return s._locked.Value
            Next
            Return sv.DefaultStyle.Locked
        End Function

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs) Handles Grid.CellValueNeeded
            Dim sv = ActiveSheet
            If sv Is Nothing OrElse e.RowIndex >= sv.RowCount OrElse e.ColumnIndex >= sv.ColumnCount Then Return
            Dim v = CellOf(e.RowIndex, e.ColumnIndex)?.Value
            If TypeOf v Is Image Then Return
            Dim ct = TypeOfCell(e.RowIndex, e.ColumnIndex)
            Dim text = If(ct Is Nothing, Convert.ToString(v), ct.Format(v))
            ' A merged column shows a value once over the rows that repeat it.
            If sv.Columns.List(e.ColumnIndex).MergePolicy <> MergePolicy.None AndAlso e.RowIndex > 0 AndAlso Equals(v, CellOf(e.RowIndex - 1, e.ColumnIndex)?.Value) Then text = ""
            e.Value = text
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Grid.CellFormatting
            Dim sv = ActiveSheet
            If sv Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.RowIndex >= sv.RowCount OrElse e.ColumnIndex >= sv.ColumnCount Then Return
            Dim r = e.RowIndex, c = e.ColumnIndex
            Dim bc = Pick(r, c, Function(s) s.BackColor, Color.Empty)
            Dim fc = Pick(r, c, Function(s) s.ForeColor, Color.Empty)
            Dim f = Pick(r, c, Function(s) s.Font, Nothing)
            If bc <> Color.Empty Then e.CellStyle.BackColor = bc
            If fc <> Color.Empty Then e.CellStyle.ForeColor = fc
            If f IsNot Nothing Then e.CellStyle.Font = f
            Dim ha = Pick(r, c, Function(s) s.HorizontalAlignment, CellHorizontalAlignment.General)
            Dim va = Pick(r, c, Function(s) s.VerticalAlignment, CellVerticalAlignment.General)
            If TypeOf TypeOfCell(r, c) Is CheckBoxCellType AndAlso ha = CellHorizontalAlignment.General Then ha = CellHorizontalAlignment.Center
            Dim hi = Array.IndexOf({CellHorizontalAlignment.Left, CellHorizontalAlignment.Center, CellHorizontalAlignment.Right}, ha)
            Dim vi = Array.IndexOf({CellVerticalAlignment.Top, CellVerticalAlignment.Center, CellVerticalAlignment.Bottom}, va)
            e.CellStyle.Alignment = CType(CInt(2 ^ (Math.Max(hi, 0) + 4 * If(vi < 0, 1, vi))), DataGridViewContentAlignment)
            e.CellStyle.WrapMode = DataGridViewTriState.True
        End Sub

        ''' <summary>Images held as cell values are drawn into the cell.</summary>
        Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles Grid.CellPainting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse ActiveSheet Is Nothing OrElse e.RowIndex >= ActiveSheet.RowCount Then Return
            Dim img = TryCast(CellOf(e.RowIndex, e.ColumnIndex)?.Value, Image)
            If img IsNot Nothing Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                e.Graphics.DrawImage(img, e.CellBounds)
                e.Handled = True
                Return
            End If
            ' Text is drawn clipped to the cell: Mono's grid leaves out a text wider than its cell.
            Dim text = Convert.ToString(e.FormattedValue)
            If text = "" Then Return
            e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim a = CInt(e.CellStyle.Alignment)
            Dim flags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or
                If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, If((a And &H444) <> 0, TextFormatFlags.Right, TextFormatFlags.Left)) Or
                If((a And &H70) <> 0, TextFormatFlags.VerticalCenter, If((a And &H700) <> 0, TextFormatFlags.Bottom, TextFormatFlags.Top)) Or
                If(text.Contains(" ") OrElse text.Contains(vbLf), TextFormatFlags.WordBreak, TextFormatFlags.SingleLine)
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            TextRenderer.DrawText(e.Graphics, text, e.CellStyle.Font, Rectangle.Inflate(e.CellBounds, -2, -1),
                                  If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), flags)
            e.Handled = True
        End Sub

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles Grid.CellBeginEdit
            Dim sv = ActiveSheet
            e.Cancel = sv.OperationMode = OperationMode.ReadOnly OrElse sv.OperationMode = OperationMode.RowMode OrElse sv.OperationMode = OperationMode.SingleSelect OrElse
                (sv.Protect AndAlso IsLocked(e.RowIndex, e.ColumnIndex)) OrElse TypeOf TypeOfCell(e.RowIndex, e.ColumnIndex) Is CheckBoxCellType OrElse
                TypeOf TypeOfCell(e.RowIndex, e.ColumnIndex) Is ButtonCellType
        End Sub

        Private Sub Grid_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs) Handles Grid.CellValuePushed
            Dim ct = TypeOfCell(e.RowIndex, e.ColumnIndex)
            ActiveSheet.Cells(e.RowIndex, e.ColumnIndex).Value = If(TypeOf ct Is NumberCellType AndAlso IsNumeric(e.Value), CObj(CDbl(e.Value)), e.Value)
        End Sub

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs) Handles Grid.CurrentCellChanged
            If _updating OrElse Grid.CurrentCell Is Nothing OrElse ActiveSheet Is Nothing Then Return
            ActiveSheet.SetActive(Grid.CurrentCell.RowIndex, Grid.CurrentCell.ColumnIndex)
        End Sub

        ' A header click comes as a header event (and, on .NET, as a cell event too): data cells are taken from the
        ' cell events and headers from the header events, so each click is raised once.
        Private Sub Grid_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grid.CellMouseClick
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then Clicked(e, False)
        End Sub
        Private Sub Grid_HeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grid.ColumnHeaderMouseClick, Grid.RowHeaderMouseClick
            Clicked(e, False)
        End Sub
        Private Sub Grid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grid.CellMouseDoubleClick
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then Clicked(e, True)
        End Sub
        Private Sub Grid_HeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grid.ColumnHeaderMouseDoubleClick, Grid.RowHeaderMouseDoubleClick
            Clicked(e, True)
        End Sub

        Private Sub Clicked(e As DataGridViewCellMouseEventArgs, isDouble As Boolean)
            Dim sv = ActiveSheet
            If sv Is Nothing Then Return
            Dim cellClick = e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0
            If cellClick Then sv.SetActive(e.RowIndex, e.ColumnIndex)
            ' An editable check box cell flips on a left click.
            If Not isDouble AndAlso cellClick AndAlso e.Button = MouseButtons.Left AndAlso TypeOf TypeOfCell(e.RowIndex, e.ColumnIndex) Is CheckBoxCellType AndAlso
                Not (sv.Protect AndAlso IsLocked(e.RowIndex, e.ColumnIndex)) AndAlso sv.OperationMode = OperationMode.Normal Then
                Dim cell = sv.Cells(e.RowIndex, e.ColumnIndex)
                cell.Value = Not (cell.Value IsNot Nothing AndAlso CBool(cell.Value))
            End If
            Dim args As New CellClickEventArgs(Math.Max(e.RowIndex, 0), Math.Max(e.ColumnIndex, 0), e.X, e.Y, e.Button, e.RowIndex < 0, e.ColumnIndex < 0)
            If isDouble Then RaiseEvent CellDoubleClick(Me, args) Else RaiseEvent CellClick(Me, args)
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid.KeyDown
            OnKeyDown(e)
        End Sub
#End Region

#Region "Printing"
        ''' <summary>Prints a sheet (or shows its preview when PrintInfo.Preview) fitted to the page width.</summary>
        Public Sub SafePrint(spread As FpSpread, sheetIndex As Integer)
            Dim sv = spread.Sheets(sheetIndex)
            Dim info = sv.PrintInfo
            Dim cols = sv.Columns.List.Where(Function(c) c.Visible AndAlso c.Width <> 0).ToList
            Dim widthOf = Function(c As Column) If(c.Width < 0, sv.Columns.Default.Width, c.Width)
            Dim heightOf = Function(r As Row) If(r.Height < 0, sv.Rows.Default.Height, r.Height)
            Dim nextRow = 0, page = 0
            Using doc As New PrintDocument
                doc.DefaultPageSettings.Landscape = info.Orientation = PrintOrientation.Landscape
                If info.Margin IsNot Nothing Then doc.DefaultPageSettings.Margins = New Margins(info.Margin.Left, info.Margin.Right, info.Margin.Top, info.Margin.Bottom)
                AddHandler doc.BeginPrint, Sub()
                                                  nextRow = 0
                                                  page = 0
                                              End Sub
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        page += 1
                        ' Mono's printer graphics places text in points whatever the page unit: the page is drawn in points, and a
                        ' grid pixel is at most 3/4 point (96 to the inch) as on screen, fonts scaled with it.
                        Dim m = e.MarginBounds, g = e.Graphics
                        g.PageUnit = GraphicsUnit.Point
                        Dim b As New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F), y As Single = b.Top
                        For Each line In HeaderLines(info.Header, page)
                            Using f As New Font(Font.FontFamily, line.Item2)
                                For Each part In line.Item1
                                    Dim sz = g.MeasureString(part.Value, f)
                                    Dim x = If(part.Key = "c", b.Left + (b.Width - sz.Width) / 2, If(part.Key = "r", b.Right - sz.Width, b.Left))
                                    g.DrawString(part.Value, f, Brushes.Black, x, y)
                                Next
                                y += f.GetHeight(g)
                            End Using
                        Next
                        Dim scale = Math.Min(0.75F, b.Width / Math.Max(1.0F, cols.Sum(widthOf)))
                        ' Each cell is drawn over the columns and rows it spans, its font scaled with the grid and its text clipped to it.
                        ' The font is sized in world units, the page's points: one sized in points Mono draws 4/3 as large (taken as
                        ' pixels), so a line the screen holds in its cell ran past the cell's right edge and was cut.
                        Dim drawRow = Sub(rows As RowList, r As Integer)
                                          Dim row = rows.List(r), x As Single = b.Left
                                          For Each c In cols
                                              Dim cell As Cell = Nothing
                                              row.Data.TryGetValue(c.Index, cell)
                                              If Not Covered(rows, r, c.Index) Then
                                                  Dim cs = If(cell Is Nothing, 1, cell.ColumnSpan), rs = If(cell Is Nothing, 1, cell.RowSpan)
                                                  Dim rc As New RectangleF(x, y, cols.Where(Function(k) k.Index >= c.Index AndAlso k.Index < c.Index + cs).Sum(widthOf) * scale,
                                                                           rows.List.Skip(r).Take(rs).Where(Function(k) k.Visible).Sum(heightOf) * scale)
                                                  g.DrawRectangle(Pens.Gray, rc.X, rc.Y, rc.Width, rc.Height)
                                                  Dim styles As Styled() = {cell, row, c}
                                                  Dim ct = styles.Select(Function(st) st?.CellType).FirstOrDefault(Function(t) t IsNot Nothing)
                                                  Dim v = cell?.Value
                                                  If TypeOf v Is Image Then
                                                      g.DrawImage(CType(v, Image), rc)
                                                  ElseIf v IsNot Nothing Then
                                                      Dim f = If(styles.Select(Function(st) st?.Font).FirstOrDefault(Function(t) t IsNot Nothing), If(sv.DefaultStyle.Font, spread.Font))
                                                      Dim ha = styles.Select(Function(st) If(st Is Nothing, CellHorizontalAlignment.General, st.HorizontalAlignment)).FirstOrDefault(Function(a) a <> CellHorizontalAlignment.General)
                                                      Dim va = styles.Select(Function(st) If(st Is Nothing, CellVerticalAlignment.General, st.VerticalAlignment)).FirstOrDefault(Function(a) a <> CellVerticalAlignment.General)
                                                      If TypeOf ct Is CheckBoxCellType AndAlso ha = CellHorizontalAlignment.General Then ha = CellHorizontalAlignment.Center
                                                      Dim fc = styles.Select(Function(st) If(st Is Nothing, Color.Empty, st.ForeColor)).FirstOrDefault(Function(k) Not k.IsEmpty)
                                                      Using sf As New StringFormat With {.Alignment = CType(Math.Max(0, CInt(ha) - 1), StringAlignment),
                                                                                        .LineAlignment = If(va = CellVerticalAlignment.General, StringAlignment.Center, CType(CInt(va) - 1, StringAlignment))},
                                                            sized As New Font(f.FontFamily, f.SizeInPoints * scale / 0.75F, f.Style, GraphicsUnit.World), brush As New SolidBrush(If(fc.IsEmpty, Color.Black, fc))
                                                          g.SetClip(rc)
                                                          g.DrawString(If(ct Is Nothing, Convert.ToString(v), ct.Format(v)), sized, brush, rc, sf)
                                                          g.ResetClip()
                                                      End Using
                                                  End If
                                              End If
                                              x += widthOf(c) * scale
                                          Next
                                          y += heightOf(row) * scale
                                      End Sub
                        If info.ShowColumnHeader Then
                            For r = 0 To sv.ColumnHeader.Rows.Count - 1
                                drawRow(sv.ColumnHeader.Rows, r)
                            Next
                        End If
                        While nextRow < sv.RowCount AndAlso y + heightOf(sv.Rows.List(nextRow)) * scale <= b.Bottom
                            If sv.Rows.List(nextRow).Visible Then drawRow(sv.Rows, nextRow)
                            nextRow += 1
                        End While
                        e.HasMorePages = nextRow < sv.RowCount
                    End Sub
                If info.Preview Then
                    Using dlg As New PrintPreviewDialog With {.Document = doc}
                        dlg.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub

        ''' <summary>Whether the cell lies under another cell that spans over it.</summary>
        Private Shared Function Covered(rows As RowList, r As Integer, c As Integer) As Boolean
            For i = 0 To r
                For Each kv In rows.List(i).Data
                    If (i <> r OrElse kv.Key <> c) AndAlso i + kv.Value.RowSpan > r AndAlso kv.Key <= c AndAlso kv.Key + kv.Value.ColumnSpan > c Then Return True
                Next
            Next
            Return False
        End Function

        ''' <summary>Header codes: /n new line, /l /c /r left/centre/right, /p page number, /fz"size" font size,
        ''' other /f.. codes dropped.</summary>
        Private Shared Function HeaderLines(header As String, page As Integer) As List(Of Tuple(Of List(Of KeyValuePair(Of String, String)), Single))
            Dim result As New List(Of Tuple(Of List(Of KeyValuePair(Of String, String)), Single))
            For Each line In If(header, "").Split({"/n"}, StringSplitOptions.None)
                Dim size = 10.0F
                Dim m = Regex.Match(line, "/fz""(\d+)""")
                If m.Success Then size = CSng(m.Groups(1).Value)
                line = Regex.Replace(line, "/f[a-z]""[^""]*""|/f[a-z]?\d", "").Replace("/p", page.ToString)
                Dim parts As New List(Of KeyValuePair(Of String, String))
                For Each seg As Match In Regex.Matches("/l" & line, "/([lcr])((?:(?!/[lcr]).)*)")
                    If seg.Groups(2).Value.Trim <> "" Then parts.Add(New KeyValuePair(Of String, String)(seg.Groups(1).Value, seg.Groups(2).Value))
                Next
                result.Add(Tuple.Create(parts, size))
            Next
            Return result
        End Function
#End Region
    End Class
End Namespace
