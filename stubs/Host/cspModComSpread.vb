' Stand-in for the maker's host library cspModComSpread (its helpers for FarPoint Spread sheets: cell by column tag,
' header-click sort, column search box, keeping the active row across a reload, printing, form set-up).
Imports FarPoint.Win.Spread

Namespace cspModComSpread
    Public Module modComSpread
        ''' <summary>The last sort of each sheet: column and direction.</summary>
        Friend ReadOnly Sorts As New Dictionary(Of SheetView, KeyValuePair(Of Integer, Boolean))

        ''' <summary>The cell in the row of the column whose Tag (or header text) is columnTag.</summary>
        Public Function CellX(sv As SheetView, row As Integer, columnTag As String) As Cell
            Return sv.Cells(row, sv.Columns(columnTag).Index)
        End Function

        ''' <summary>A header click sorts by that column; a second click on it reverses the order.</summary>
        Public Sub SpreadSort(spr As FpSpread, e As CellClickEventArgs)
            Dim sv = spr.ActiveSheet
            Dim last As KeyValuePair(Of Integer, Boolean)
            Dim ascending = Not (Sorts.TryGetValue(sv, last) AndAlso last.Key = e.Column AndAlso last.Value)
            Sorts(sv) = New KeyValuePair(Of Integer, Boolean)(e.Column, ascending)
            sv.SortRows(e.Column, ascending, True)
        End Sub

        ''' <summary>A small find box over one column: each Find moves the active cell to the next row whose
        ''' text contains the search text.</summary>
        Public Sub SprSearchShow(spr As FpSpread, sheetIndex As Integer, column As Integer, headerText As String)
            Dim sv = spr.Sheets(sheetIndex)
            Dim frm As New Form With {.Text = $"{headerText?.Trim} 찾기", .FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.Manual,
                .Location = Control.MousePosition, .ClientSize = New Size(260, 34), .ShowInTaskbar = False}
            Dim txt As New TextBox With {.Location = New Point(6, 6), .Width = 170}
            Dim btn As New Button With {.Text = "찾기", .Location = New Point(182, 5), .Width = 70}
            AddHandler btn.Click, Sub()
                                      For i = 1 To sv.RowCount
                                          Dim r = (Math.Max(sv.ActiveRowIndex, -1) + i) Mod sv.RowCount
                                          If sv.Cells(r, column).Text.Contains(txt.Text) Then
                                              sv.SetActiveCell(r, column)
                                              Exit For
                                          End If
                                      Next
                                  End Sub
            frm.AcceptButton = btn
            frm.Controls.AddRange({txt, btn})
            frm.Show(spr.FindForm())
        End Sub

        ''' <summary>Every spread of the form shows the arrow cursor.</summary>
        Public Sub SpreadSetCursor(form As Control)
            For Each c As Control In form.Controls
                If TypeOf c Is FpSpread Then c.Cursor = Cursors.Default
                SpreadSetCursor(c)
            Next
        End Sub

        ''' <summary>Every text box of the form selects its whole text when it gets the focus.</summary>
        Public Sub SetTextBoxesInFormToSelectAll(form As Control)
            For Each c As Control In form.Controls
                Dim box = TryCast(c, TextBoxBase)
                If box IsNot Nothing Then AddHandler box.Enter, Sub() box.BeginInvoke(New MethodInvoker(AddressOf box.SelectAll))
                SetTextBoxesInFormToSelectAll(c)
            Next
        End Sub
    End Module

    Public Class clsSpread
        ''' <summary>Keeps a sheet's active row (by the tag, else the value, of its key column) and its sort across
        ''' a reload: FixRows(True) before clearing, FixRows(False) after filling, then SortRows_SetActiveCell.</summary>
        Public Class Remember
            Private ReadOnly _sv As SheetView
            Private ReadOnly _keyColumn As Integer
            Private ReadOnly _keepSort As Boolean
            Private _tag, _value As Object
            Private _activeColumn As Integer

            Public Sub New(sv As SheetView, keyColumn As Integer, keepSort As Boolean)
                _sv = sv
                _keyColumn = keyColumn
                _keepSort = keepSort
            End Sub

            ''' <summary>True (before the rows are cleared) notes the active row's key; the grid redraws by itself after False.</summary>
            Public Sub FixRows(fix As Boolean)
                If fix Then
                    _activeColumn = _sv.ActiveColumnIndex
                    If _sv.ActiveRowIndex >= 0 AndAlso _sv.ActiveRowIndex < _sv.RowCount Then
                        Dim c = _sv.Cells(_sv.ActiveRowIndex, _keyColumn)
                        _tag = c.Tag
                        _value = c.Value
                    End If
                End If
            End Sub

            ''' <summary>Sorts again as last sorted (when kept) and makes the remembered row active again.</summary>
            Public Sub SortRows_SetActiveCell(setActive As Boolean)
                Dim last As KeyValuePair(Of Integer, Boolean)
                If _keepSort AndAlso Sorts.TryGetValue(_sv, last) Then _sv.SortRows(last.Key, last.Value, False)
                If Not setActive OrElse (_tag Is Nothing AndAlso _value Is Nothing) Then Return
                For r = 0 To _sv.RowCount - 1
                    Dim c = _sv.Cells(r, _keyColumn)
                    If If(_tag IsNot Nothing, Equals(c.Tag, _tag), Equals(c.Value, _value)) Then
                        _sv.SetActiveCell(r, _activeColumn)
                        Return
                    End If
                Next
            End Sub
        End Class
    End Class

    Public Class clsSpreadPrint
        ''' <summary>Prints a sheet of the spread with a title line (and a second line) as its header.</summary>
        Public Shared Sub SpreadPrint(spr As FpSpread, sheetIndex As Integer, title As String, subTitle As String, preview As Boolean,
                                      header As PrintHeader, footer As PrintHeader)
            Dim info = spr.Sheets(sheetIndex).PrintInfo
            info.Header = $"/c/fz""14""{title}/n/c{subTitle}"
            info.Preview = preview
            info.ShowColumnHeader = header <> PrintHeader.None
            spr.SafePrint(spr, sheetIndex)
        End Sub
    End Class
End Namespace
