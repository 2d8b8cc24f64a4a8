Public Class Sub폐암
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
