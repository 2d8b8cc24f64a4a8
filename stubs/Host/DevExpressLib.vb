' Stand-in for the maker's DevExpressLib (DevExpress editor wrappers), built on the DevExpress stand-in.
Namespace DevExpressLib.ComboBoxEditL
    Public Class ComboItem
    End Class
    Public Class ComboBoxEditL
        Inherits DevExpress.XtraEditors.ComboBoxEdit
        Public Event SelectedValueChanged As EventHandler
    End Class
End Namespace
Namespace DevExpressLib.TextEditL
    Public Class TextEditCst
        Inherits DevExpress.XtraEditors.TextEdit
    End Class
End Namespace
Namespace DevExpressLib.Controls
    Public Class DateEditSg
        Inherits DevExpress.XtraEditors.DateEdit
    End Class
End Namespace
