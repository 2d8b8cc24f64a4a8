Public Class Sub음주절주처방
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
