' Stand-in for FarPoint (GrapeCity) Spread for WinForms, a working grid on System.Windows.Forms.
Namespace FarPoint.Win.Spread
    Public Class FpSpread
        Inherits Control
        Public Event CellClick(sender As Object, e As CellClickEventArgs)
        Public Event CellDoubleClick(sender As Object, e As CellClickEventArgs)
        Public Event ActiveSheetChanged As EventHandler
    End Class
    Public Class SheetView
    End Class
    Public Class CellClickEventArgs
        Inherits EventArgs
    End Class
End Namespace
