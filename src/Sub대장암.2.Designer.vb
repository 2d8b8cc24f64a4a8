Partial Class Sub대장암
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
