' Stand-in for DevExpress.XtraBars (fluent form, bar manager, pop-up menu, navigation frame, tab pane,
' accordion), built on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraTab

Namespace DevExpress.XtraBars
    Public Enum BarItemPaintStyle
        [Default]
        Caption
        CaptionGlyph
    End Enum

    ''' <summary>Keeps the bar items and dock controls of a form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        ''' <summary>
        ''' These lists are only kept: no bar or dock area is built from them, unlike DevExpress,
        ''' where the manager creates and docks its bars on its Form.
        ''' </summary>
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
    End Class

    Public Class BarItem
        Inherits Component
        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
        Public Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
        Friend Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class
    Public Class BarStaticItem
        Inherits BarItem
    End Class
    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class
    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    ''' <summary>A context menu of bar items; clicking one raises its ItemClick.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property Manager As BarManager
        Public Property Name As String
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub ShowPopup(screenPoint As Point)
            Dim menu As New ContextMenuStrip
            For Each link In LinksPersistInfo
                Dim item = link.Item
                menu.Items.Add(item.Caption, item.ImageOptions.Image, Sub(s, e) item.PerformClick())
            Next
            menu.Show(screenPoint)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Enum ButtonStyle
        [Default]
        PushButton
        CheckButton
    End Enum
    Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem
    Public Class FluentDesignForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property FluentDesignFormControl As FluentDesignFormControl
        Public Property ControlContainer As FluentDesignFormContainer
        ''' <summary>Its FluentDesignFormControl is its title bar, so the window has no caption of its own: a Size the code
        ''' sets (frmCodeRegister's 1012×614) holds the designer's ClientSize (1010×613), not 26 px less.</summary>
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
        End Sub
    End Class
    Public Class FluentDesignFormContainer
        Inherits DevExpress.XtraEditors.XtraScrollableControl
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
    End Class
    ''' <summary>The title bar of a fluent form; shows the form's caption.</summary>
    Public Class FluentDesignFormControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Private _form As FluentDesignForm
        Public Sub New()
            Dock = DockStyle.Top
        End Sub
        Public Property FluentDesignForm As FluentDesignForm
            Get
                Return _form
            End Get
            Set(value As FluentDesignForm)
                _form = value
                If value IsNot Nothing Then AddHandler value.TextChanged, Sub(s, e) Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' Only the caption is drawn. This title bar has no window buttons and no drag handling, so
        ''' the borderless form can't be moved or closed from it, unlike DevExpress, whose fluent
        ''' title bar does both.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _form IsNot Nothing Then TextRenderer.DrawText(e.Graphics, _form.Text, Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Enum ElementStyle
        Group
        Item
    End Enum
    Public Enum ItemShowMode
        [Default]
        Image
        Text
        ImageAndText
    End Enum
    Public Enum ScrollBarMode
        [Default]
        Touch
        Fluent
        Auto
        Hidden
    End Enum

    Public Interface INavigationPageBase
        Property Caption As String
    End Interface
    Public Class NavigationPageBase
        Inherits DevExpress.XtraEditors.XtraScrollableControl
        Implements INavigationPageBase
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Private _caption As String
        ''' <summary>A page the designer gives no caption is captioned with its name.</summary>
        Public Property Caption As String Implements INavigationPageBase.Caption
            Get
                Return If(_caption, Name)
            End Get
            Set(value As String)
                _caption = value
                TryCast(Parent, PageHost)?.UpdatePages()
            End Set
        End Property
        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
    End Class
    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class
    Public Class PageProperties
        Public Property ShowMode As ItemShowMode
    End Class
    Public Class TabNavigationPage
        Inherits NavigationPageBase
        Public ReadOnly Property Properties As New PageProperties
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Property ItemShowMode As ItemShowMode
        ''' <summary>The header text of the page in its tab pane.</summary>
        Public Property PageText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    ''' <summary>Shows its SelectedPage only; the tab pane adds header buttons.</summary>
    Public Class NavigationFrame
        Inherits PageHost
        Public ReadOnly Property Pages As PageCollection(Of NavigationPageBase)
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property TransitionAnimationProperties As New TransitionAnimationProperties
        ''' <summary>
        ''' TransitionType and TransitionAnimationProperties are only kept, so pages switch at once,
        ''' unlike DevExpress, which animates the change of page.
        ''' </summary>
        Public Property TransitionType As DevExpress.Utils.Animation.Transitions
        Public Event SelectedPageChanged(sender As Object, e As SelectedPageChangedEventArgs)
        Public Event SelectedPageChanging(sender As Object, e As SelectedPageChangingEventArgs)
        Public Event SelectedPageIndexChanged As EventHandler
        Public Sub New()
            Me.New(False)
        End Sub
        Protected Sub New(withHeader As Boolean)
            MyBase.New(withHeader)
            Pages = New PageCollection(Of NavigationPageBase)(Me)
            Appearance = New AppearanceObject(Me)
        End Sub
        Public Property SelectedPage As NavigationPageBase
            Get
                Return DirectCast(SelectedControl, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                SelectControl(value)
            End Set
        End Property
        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(SelectedPage)
            End Get
            Set(value As Integer)
                SelectControl(Pages(value))
            End Set
        End Property
        Protected Overrides Function OnPageChanging(oldPage As Control, newPage As Control) As Boolean
            Dim e As New SelectedPageChangingEventArgs(DirectCast(newPage, NavigationPageBase))
            RaiseEvent SelectedPageChanging(Me, e)
            Return e.Cancel
        End Function
        Protected Overrides Sub OnPageChanged(oldPage As Control, newPage As Control)
            RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(DirectCast(newPage, NavigationPageBase)))
            RaiseEvent SelectedPageIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class
    Public Class TabPane
        Inherits NavigationFrame
        Public ReadOnly Property AppearanceButton As New StateAppearances
        Public ReadOnly Property PageProperties As New PageProperties
        Public Property RegularSize As Size
        Public Sub New()
            MyBase.New(True)
            SetHeaderHeight(41) ' every pane's designer size is its page's plus 41 px of buttons
        End Sub
        Protected Overrides Function HeaderText(page As Control) As String
            Return If(String.IsNullOrEmpty(page.Text), DirectCast(page, NavigationPageBase).Caption, page.Text)
        End Function
    End Class
    Public Class TransitionAnimationProperties
        Public Property FrameInterval As Integer
    End Class
    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As NavigationPageBase
        Public Sub New(page As NavigationPageBase)
            Me.Page = page
        End Sub
    End Class
    Public Class SelectedPageChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Page As NavigationPageBase
        Public Sub New(page As NavigationPageBase)
            Me.Page = page
        End Sub
    End Class

    Public Class NavigationBarItem
        Inherits Component
        Public Property Name As String
        Public Property Text As String
    End Class

    ''' <summary>
    ''' A vertical menu of elements: a group element shows its child elements while Expanded and toggles on
    ''' click; clicking an item raises its Click and the control's ElementClick.
    ''' </summary>
    Public Class AccordionControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize
        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public ReadOnly Property Appearance As New AccordionControlAppearances
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' ScrollBarMode is only kept, and the panel always uses the standard WinForms scroll bar
        ''' from AutoScroll, unlike DevExpress, where this mode changes or hides the scroll bar.
        ''' </summary>
        Public Property ScrollBarMode As ScrollBarMode
        Public Event ElementClick(sender As Object, e As ElementClickEventArgs)
        Public Sub New()
            Elements = New AccordionControlElementCollection(Me)
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub
        Friend Sub Rebuild()
            SuspendLayout()
            Controls.Clear()
            If Not Appearance.AccordionControl.BackColor.IsEmpty Then BackColor = Appearance.AccordionControl.BackColor
            AddElements(Elements, 0)
            ResumeLayout()
        End Sub
        Private Sub AddElements(items As IEnumerable(Of AccordionControlElement), depth As Integer)
            For Each el In items
                If Not el.Visible Then Continue For
                Dim c As Control
                If TypeOf el Is AccordionControlSeparator Then
                    c = New Label With {.Height = 1, .BorderStyle = BorderStyle.FixedSingle}
                Else
                    Dim element = el
                    Dim b As New Button With {.Text = el.Text, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft,
                        .Padding = New Padding(depth * 16, 0, 0, 0), .Height = 32, .Image = el.ImageOptions.Image, .ImageAlign = ContentAlignment.MiddleLeft,
                        .TextImageRelation = TextImageRelation.ImageBeforeText}
                    b.FlatAppearance.BorderSize = 0
                    ' Only the Normal, Default and Hovered appearances are used, and Normal only
                    ' when it sets a colour. Pressed is never applied, unlike DevExpress, which
                    ' shows it while an element is pressed.
                    Dim look = If(el.Appearance.Normal.Options.UseForeColor OrElse el.Appearance.Normal.Options.UseBackColor, el.Appearance.Normal, el.Appearance.Default)
                    If Not look.ForeColor.IsEmpty Then b.ForeColor = look.ForeColor
                    If Not look.BackColor.IsEmpty Then b.BackColor = look.BackColor
                    If el.Appearance.Default.Font IsNot Nothing Then b.Font = el.Appearance.Default.Font
                    If Not el.Appearance.Hovered.BackColor.IsEmpty Then b.FlatAppearance.MouseOverBackColor = el.Appearance.Hovered.BackColor
                    AddHandler b.Click, Sub(s, e) OnElementClick(element)
                    c = b
                End If
                c.Margin = New Padding(0)
                c.Width = Math.Max(0, ClientSize.Width - SystemInformation.VerticalScrollBarWidth)
                Controls.Add(c)
                If el.Style = ElementStyle.Group AndAlso el.Expanded Then AddElements(el.Elements, depth + 1)
            Next
        End Sub
        Private Sub OnElementClick(element As AccordionControlElement)
            Dim e As New ElementClickEventArgs(element)
            RaiseEvent ElementClick(Me, e)
            element.PerformClick()
            If element.Style = ElementStyle.Group Then element.Expanded = Not element.Expanded
        End Sub
        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            For Each c As Control In Controls
                c.Width = Math.Max(0, ClientSize.Width - SystemInformation.VerticalScrollBarWidth)
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class
    Public Class AccordionControlAppearances
        Public ReadOnly Property AccordionControl As New AppearanceObject
    End Class

    Public Class AccordionControlElement
        Inherits Component
        Private _expanded, _visible As Boolean
        Private _text As String
        Friend Owner As AccordionControl
        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public ReadOnly Property Appearance As New StateAppearances
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Property Name As String
        Public Property Style As ElementStyle = ElementStyle.Group
        Public Event Click As EventHandler
        Public Sub New()
            _visible = True
            Elements = New AccordionControlElementCollection(Nothing) With {.Parent = Me}
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : Owner?.Rebuild()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value : Owner?.Rebuild()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Owner?.Rebuild()
            End Set
        End Property
        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
        Friend Sub SetOwner(owner As AccordionControl)
            Me.Owner = owner
            For Each el In Elements
                el.SetOwner(owner)
            Next
        End Sub
    End Class
    Public Class AccordionControlSeparator
        Inherits AccordionControlElement
    End Class
    Public Class AccordionControlElementCollection
        Inherits List(Of AccordionControlElement)
        Private ReadOnly _control As AccordionControl
        Friend Parent As AccordionControlElement
        Friend Sub New(control As AccordionControl)
            _control = control
        End Sub
        ''' <summary>
        ''' Only AddRange attaches an owner and rebuilds. An element added with Add or Insert gets
        ''' no owner, so its property changes don't redraw, and it shows only after some later
        ''' Rebuild. In DevExpress, any added element shows.
        ''' </summary>
        Public Shadows Sub AddRange(items As IEnumerable(Of AccordionControlElement))
            MyBase.AddRange(items)
            Dim owner = If(_control, Parent?.Owner)
            If owner Is Nothing Then Return
            For Each el In items
                el.SetOwner(owner)
            Next
            owner.Rebuild()
        End Sub
    End Class
    Public Class ElementClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Element As AccordionControlElement
        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub
    End Class
End Namespace
