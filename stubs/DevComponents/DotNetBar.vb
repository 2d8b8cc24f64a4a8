' Stand-in for DevComponents DotNetBar controls, built on System.Windows.Forms.
Namespace DevComponents.DotNetBar
    Public Class LabelX
        Inherits Label
    End Class
    Public Class ButtonX
        Inherits Button
    End Class
    Public Class PanelEx
        Inherits Panel
    End Class
    Public Class TabStrip
        Inherits Control
    End Class
    Public Class TabItem
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox
    End Class
    Public Class TextBoxX
        Inherits TextBox
    End Class
    Public Class RichTextBoxEx
        Inherits RichTextBox
    End Class
End Namespace
Namespace DevComponents.Editors
    Public Class IntegerInput
        Inherits NumericUpDown
    End Class
End Namespace
