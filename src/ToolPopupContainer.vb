Public Class ToolPopupContainer
    Inherits DevExpress.XtraEditors.XtraUserControl
    Public Event PopupEditKeyPress(tagValue As String, sender As Object, e As KeyPressEventArgs)
    Public Event TextValue1EditValueChanged(sender As Object, e As EventArgs)
End Class
