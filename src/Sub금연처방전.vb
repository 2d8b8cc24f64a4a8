Public Class Sub금연처방전
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
