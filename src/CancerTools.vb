Public Class CancerTools
    Inherits DevExpress.XtraEditors.XtraUserControl
    Public Event ChangedCmbValue1(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue2(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue3(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue4(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue5(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue6(sender As Object, e As EventArgs)
    Public Event ChangedCmbValue7(sender As Object, e As EventArgs)
    Public Event ChangedTextValueChanged(sender As Object, e As EventArgs)
End Class
