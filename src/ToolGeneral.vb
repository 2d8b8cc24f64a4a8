Public Class ToolGeneral
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
