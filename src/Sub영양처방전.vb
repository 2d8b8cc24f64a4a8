Public Class Sub영양처방전
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
