Public Class Sub생활습관운동
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
