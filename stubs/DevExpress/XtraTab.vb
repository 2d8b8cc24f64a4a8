' Stand-in for DevExpress.XtraTab (tab control and pages), built on System.Windows.Forms.
Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)
        Public Event SelectedPageChanging(sender As Object, e As TabPageChangingEventArgs)
    End Class
    Public Class XtraTabPage
        Inherits TabPage
    End Class
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class
    Public Class TabPageChangingEventArgs
        Inherits System.ComponentModel.CancelEventArgs
    End Class
End Namespace
Namespace DevExpress.XtraWaitForm
    Public Class ProgressPanel
        Inherits Panel
    End Class
End Namespace
