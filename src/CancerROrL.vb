Public Class CancerROrL
    Inherits DevExpress.XtraEditors.XtraUserControl
    Public Event Chk1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk3ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk4ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk5ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk6ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk7ChangedEditValue(sender As Object, e As EventArgs)
    Public Event TextKitaChangedEditValue(sender As Object, e As EventArgs)
End Class
