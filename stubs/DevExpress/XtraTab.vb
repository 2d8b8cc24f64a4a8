' Stand-in for DevExpress.XtraTab (tab control and pages) and DevExpress.XtraWaitForm (progress panel),
' built on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
    End Enum

    ''' <summary>
    ''' Shows one of its pages at a time, with an optional row of header buttons that select pages.
    ''' Shared by the tab control, the tab pane and the navigation frame.
    ''' </summary>
    Public MustInherit Class PageHost
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _pages As New List(Of Control)
        Private ReadOnly _header As FlowLayoutPanel
        Private _selected As Control
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Protected Sub New(withHeader As Boolean)
            If withHeader Then
                _header = New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .WrapContents = False}
                Controls.Add(_header)
            End If
        End Sub
        ''' <summary>A header of a fixed height (scaled with the host) instead of one as high as its buttons.</summary>
        Protected Sub SetHeaderHeight(height As Integer)
            _header.AutoSize = False
            _header.Height = height
        End Sub
        Protected ReadOnly Property PageControls As List(Of Control)
            Get
                Return _pages
            End Get
        End Property
        Friend Sub AddPages(pages As IEnumerable(Of Control))
            For Each p In pages
                If _pages.Contains(p) Then Continue For
                _pages.Add(p)
                p.Dock = DockStyle.Fill
                If Not Controls.Contains(p) Then Controls.Add(p)
                AddHandler p.TextChanged, Sub(s, e) UpdatePages()
                AddHandler p.EnabledChanged, Sub(s, e) UpdatePages()
            Next
            If _selected Is Nothing AndAlso _pages.Count > 0 Then _selected = _pages(0)
            UpdatePages()
        End Sub
        Friend Sub RemovePage(p As Control)
            _pages.Remove(p)
            Controls.Remove(p)
            If p Is _selected Then _selected = If(_pages.Count > 0, _pages(0), Nothing)
            UpdatePages()
        End Sub
        Protected ReadOnly Property SelectedControl As Control
            Get
                Return _selected
            End Get
        End Property
        ''' <summary>Selects a page; the change can be cancelled by OnPageChanging. Returns whether the page is now selected.</summary>
        Protected Function SelectControl(page As Control) As Boolean
            If page Is _selected Then Return True
            If OnPageChanging(_selected, page) Then Return False
            Dim old = _selected
            _selected = page
            UpdatePages()
            OnPageChanged(old, page)
            Return True
        End Function
        ''' <summary>Returns True to cancel the change.</summary>
        Protected MustOverride Function OnPageChanging(oldPage As Control, newPage As Control) As Boolean
        Protected MustOverride Sub OnPageChanged(oldPage As Control, newPage As Control)
        Protected Overridable Function HeaderText(page As Control) As String
            Return page.Text
        End Function
        Protected Overridable Function HeaderShown(page As Control) As Boolean
            Return True
        End Function
        Protected Overridable Function HeaderFont(page As Control) As Font
            Return Font
        End Function
        Friend Sub UpdatePages()
            For Each p In _pages
                p.Visible = p Is _selected
            Next
            If _header Is Nothing Then Return
            _header.Controls.Clear()
            For Each p In _pages
                Dim page = p
                Dim b As New Button With {.Text = HeaderText(p), .AutoSize = True, .Enabled = p.Enabled, .Visible = HeaderShown(p),
                    .FlatStyle = FlatStyle.Flat, .Margin = New Padding(0), .BackColor = If(p Is _selected, SystemColors.Window, SystemColors.Control)}
                b.Font = If(HeaderFont(p), Font)
                If p Is _selected Then b.Font = New Font(b.Font, FontStyle.Bold)
                AddHandler b.Click, Sub(s, e) SelectControl(page)
                _header.Controls.Add(b)
            Next
            _header.SendToBack()
        End Sub
        ''' <summary>
        ''' BeginInit and EndInit are empty in this stub, so pages added during initialization
        ''' update the header at once, unlike DevExpress, which holds updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Items of a page host: adding or removing one adds or removes the page.</summary>
    Public Class PageCollection(Of T As Control)
        Inherits List(Of T)
        Private ReadOnly _owner As PageHost
        Friend Sub New(owner As PageHost)
            _owner = owner
        End Sub
        Public Shadows Sub Add(page As T)
            AddRange({page})
        End Sub
        Public Shadows Sub AddRange(pages As IEnumerable(Of T))
            For Each p In pages
                If Not Contains(p) Then MyBase.Add(p)
            Next
            _owner.AddPages(pages)
        End Sub
        Public Shadows Sub Remove(page As T)
            MyBase.Remove(page)
            _owner.RemovePage(page)
        End Sub
    End Class

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As AppearanceObject
        Friend Sub New(Optional page As Control = Nothing)
            PageClient = New AppearanceObject(page)
        End Sub
    End Class

    ''' <summary>A tab control: header buttons switch the pages; SelectedPageChanging may cancel a switch.</summary>
    Public Class XtraTabControl
        Inherits PageHost
        Public ReadOnly Property TabPages As PageCollection(Of XtraTabPage)
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        ''' <summary>
        ''' The mode is only stored here, and this stub never draws a close button on any header,
        ''' unlike DevExpress, where the mode chooses which headers show one.
        ''' </summary>
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        ''' <summary>
        ''' Only stored in this stub: the header panel never wraps its buttons, unlike DevExpress,
        ''' where MultiLine lets tab headers run onto several rows.
        ''' </summary>
        Public Property MultiLine As DefaultBoolean
        ''' <summary>
        ''' Only stored in this stub, as is BorderStylePage above, so neither border setting changes
        ''' how the control is drawn.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)
        Public Event SelectedPageChanging(sender As Object, e As TabPageChangingEventArgs)
        Public Sub New()
            MyBase.New(True)
            TabPages = New PageCollection(Of XtraTabPage)(Me)
            Appearance = New AppearanceObject(Me)
        End Sub
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return DirectCast(SelectedControl, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectControl(value)
            End Set
        End Property
        Protected Overrides Function OnPageChanging(oldPage As Control, newPage As Control) As Boolean
            If newPage IsNot Nothing AndAlso Not DirectCast(newPage, XtraTabPage).PageEnabled Then Return True
            Dim e As New TabPageChangingEventArgs(DirectCast(oldPage, XtraTabPage), DirectCast(newPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, e)
            Return e.Cancel
        End Function
        Protected Overrides Sub OnPageChanged(oldPage As Control, newPage As Control)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(DirectCast(oldPage, XtraTabPage), DirectCast(newPage, XtraTabPage)))
        End Sub
        Protected Overrides Function HeaderShown(page As Control) As Boolean
            Return DirectCast(page, XtraTabPage).PageVisible
        End Function
        Protected Overrides Function HeaderFont(page As Control) As Font
            Return If(DirectCast(page, XtraTabPage).Appearance.Header.Font, AppearancePage.Header.Font)
        End Function
    End Class

    ''' <summary>A tab page; PageEnabled greys its header and contents, PageVisible hides its header.</summary>
    Public Class XtraTabPage
        Inherits DevExpress.XtraEditors.XtraScrollableControl
        Private _visible As Boolean = True
        Public ReadOnly Property Appearance As PageAppearance
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Sub New()
            Appearance = New PageAppearance(Me)
        End Sub
        Public Property PageEnabled As Boolean
            Get
                Return Enabled
            End Get
            Set(value As Boolean)
                Enabled = value
            End Set
        End Property
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                TryCast(Parent, PageHost)?.UpdatePages()
            End Set
        End Property
        ' A page tells of its visibility once its tab control is on screen, not while the designer builds it.
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            If Parent IsNot Nothing AndAlso Parent.IsHandleCreated Then MyBase.OnVisibleChanged(e)
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class
    Public Class TabPageChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ''' <summary>A panel that shows a waiting caption.</summary>
    Public Class ProgressPanel
        Inherits Panel
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        ''' <summary>
        ''' Only stored in this stub: OnPaint always centres the caption both ways, whatever this
        ''' alignment says.
        ''' </summary>
        Public Property ContentAlignment As HorzAlignment
        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' Only the caption text is drawn here, with no animated wait indicator and no description
        ''' line, unlike the DevExpress progress panel.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim f = If(AppearanceCaption.Font, Font)
            f = New Font(f.FontFamily, f.Size + AppearanceCaption.FontSizeDelta, f.Style Or AppearanceCaption.FontStyleDelta)
            TextRenderer.DrawText(e.Graphics, Text, f, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
