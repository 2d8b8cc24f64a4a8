Public Class ToolStomachOpinion
    Inherits DevExpress.XtraEditors.XtraUserControl
    Public Event ChangedCmbValue(sender As Object, e As EventArgs)
    Public Event Chk1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk3ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk4ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk5ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk6ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk7ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk8ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk9ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk10ChangedEditValue(sender As Object, e As EventArgs)
    Public Event ChkKitaChangedEditValue(sender As Object, e As EventArgs)
    Public Event TextKitaChangedEditValue(sender As Object, e As EventArgs)
End Class
