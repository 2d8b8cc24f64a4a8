' Stand-in for DevExpress.XtraBars (fluent form, bar manager, navigation controls), built on System.Windows.Forms.
Namespace DevExpress.XtraBars
    Public Class BarManager
        Inherits System.ComponentModel.Component
    End Class
    Public Class BarDockControl
        Inherits Control
    End Class
    Public Class BarItem
        Inherits System.ComponentModel.Component
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
    End Class
    Public Class BarStaticItem
        Inherits BarItem
    End Class
    Public Class PopupMenu
        Inherits System.ComponentModel.Component
    End Class
    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class
End Namespace
Namespace DevExpress.XtraBars.Docking2010
    Public Class BaseButtonEventArgs
        Inherits EventArgs
    End Class
End Namespace
Namespace DevExpress.XtraBars.FluentDesignSystem
    Public Class FluentDesignForm
        Inherits DevExpress.XtraEditors.XtraForm
    End Class
    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class
    Public Class FluentDesignFormControl
        Inherits Control
    End Class
End Namespace
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControl
        Inherits Control
        Public Event ElementClick(sender As Object, e As ElementClickEventArgs)
    End Class
    Public Class AccordionControlElement
        Inherits System.ComponentModel.Component
        Public Event Click As EventHandler
    End Class
    Public Class AccordionControlSeparator
        Inherits AccordionControlElement
    End Class
    Public Class AccordionControlElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of AccordionControlElement)
    End Class
    Public Class ElementClickEventArgs
        Inherits EventArgs
    End Class
    Public Class NavigationFrame
        Inherits Panel
    End Class
    Public Class NavigationPage
        Inherits Panel
    End Class
    Public Class TabPane
        Inherits Panel
        Public Event SelectedPageChanged(sender As Object, e As SelectedPageChangedEventArgs)
        Public Event SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs)
        Public Event SelectedPageIndexChanged As EventHandler
    End Class
    Public Class TabNavigationPage
        Inherits NavigationPage
    End Class
    Public Class NavigationBarItem
        Inherits System.ComponentModel.Component
    End Class
    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
    End Class
    Public Class SelectedPageChangingEventArgs
        Inherits System.ComponentModel.CancelEventArgs
    End Class
End Namespace
