' A user control that wraps a FarPoint Spread grid and an exit button and relays their input to
' the host as custom events. A click on a non-header cell or Enter in the grid passes the cell's
' Tag as a string, and the exit button's click is passed on unchanged. On load the grid takes
' focus so Enter works at once.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Public Class ToolThoraxGubun
    Public Event CustomSprSpreadCellClick(ByVal tagValue As String, ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) 'spread 클릭버튼용 커스텀 이벤트

    Public Event CustomSprSpreadKeyDown(ByVal tagValue As String, ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event CustomButtenClick(sender As Object, e As EventArgs)
    Private _isLoaded As Boolean = False
    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return sprSpread.ActiveSheet
        End Get
    End Property

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub sprSpread_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprSpread.CellClick
        If Not e.ColumnHeader Then
            ' A cell with no Tag gives an empty string, so the handler always receives text.
            Dim tagValue As String = If(Sv.Cells(e.Row, e.Column).Tag, "")

            RaiseEvent CustomSprSpreadCellClick(tagValue.ToString, sender, e)
        End If
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent CustomButtenClick(sender, e)
    End Sub
    Private Sub sprSpread_KeyDown(sender As Object, e As KeyEventArgs) Handles sprSpread.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' KeyEventArgs carries no cell position, so the tag comes from the sheet's active
            ' cell.
            Dim tagValue As String = If(Sv.Cells(Sv.ActiveRowIndex, Sv.ActiveColumnIndex).Tag, "")

            RaiseEvent CustomSprSpreadKeyDown(tagValue.ToString, sender, e)
        End If
    End Sub

    Private Sub ToolThoraxGubun_Load(sender As Object, e As EventArgs) Handles Me.Load
        sprSpread.Focus()
        _isLoaded = True
    End Sub

End Class
