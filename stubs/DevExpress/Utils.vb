' Stand-in for DevExpress.Utils (layout panels, flyout panel, SVG images), built on System.Windows.Forms.
Namespace DevExpress.Utils
    Public Class FlyoutPanel
        Inherits Panel
    End Class
    Public Class FlyoutPanelControl
        Inherits Panel
    End Class
End Namespace
Namespace DevExpress.Utils.Layout
    Public Class StackPanel
        Inherits FlowLayoutPanel
    End Class
    Public Class TablePanel
        Inherits TableLayoutPanel
    End Class
End Namespace
Namespace DevExpress.Utils.Svg
    Public Class SvgImage
    End Class
End Namespace
