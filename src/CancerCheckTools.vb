Public Class CancerCheckTools
    Inherits DevExpress.XtraEditors.XtraUserControl
End Class
