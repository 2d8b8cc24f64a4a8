Imports cspModComSpread

Public Class frmHealthClaim

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Each call returns the spread's currently active sheet, so ListLoad writes to whichever sheet
    ''' is active when it runs.
    ''' </summary>
    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return sprCost.ActiveSheet
        End Get
    End Property

    Dim _isLoaded As Boolean = False
    Private Sub frmHealthClaim_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListLoad()
        _isLoaded = True
    End Sub

    Private Sub ListLoad()
        ' The query argument is a fixed literal, so every load shows the same set of claims.
        Dim list As List(Of Models.ExamHealthClaimModel) = ExamHealthClaimRepository.FindByYmd("20240101")
        Dim nRow As Integer = 0

        ' Clearing rows first makes a reload replace the grid instead of appending; an empty list
        ' leaves it empty.
        Sv.RowCount = 0

        For Each item In list
            ' The row is added before the cells are written, so nRow always points at the new last
            ' row.
            Sv.RowCount += 1

            modComSpread.CellX(Sv, nRow, "Auto").Value = item.Auto
            modComSpread.CellX(Sv, nRow, "검진항목").Value = item.Gubun
            modComSpread.CellX(Sv, nRow, "코드").Value = item.Code
            modComSpread.CellX(Sv, nRow, "비용").Value = item.Kumak
            nRow += 1
        Next
    End Sub

End Class
