Public Class Sub비만처방전
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
