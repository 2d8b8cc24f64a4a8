Public Class Sub운동처방전
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
