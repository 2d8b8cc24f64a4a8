' The form acts as the ICancerView for a CancerController, which it receives through
' SetController. It reports which tab pages and which navigation page are selected as plain
' strings. Its editor user controls are built on demand: each private getter creates its control
' the first time it is read and adds it to its own tab page. It then returns that same instance on
' every later read. Backing fields stay Nothing until their getter runs, so the editors cost
' nothing until they are used.
Imports cspModCommon
Imports tallaLia.Models
#Disable Warning BC42105 ' 함수가 값을 반환할 수 없습니다.
#Disable Warning BC42353
#Disable Warning BC42105 ' 함수가 값을 반환할 수 없습니다.
#Disable Warning BC42353
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements ICancerView
    ''' <summary>
    ''' Assigned in SetController and nowhere else in this class, so it is Nothing until that call
    ''' has been made.
    ''' </summary>
    Private _cont As CancerController
    Public _mUsrR As cspVarSetup.clsVarSetup.userRecord
    Private _isLoaded As Boolean
    Private _seleniumManager As SeleniumManager
    Private _tabManager As TabManager
    Private _xtabManager As XTabManager
    Private _info As CombinedSearchKind
    Private _gumJin As ExamGumJinModel
    Private _orderList As List(Of ExamGumjinOrderModel)
    Private _status As ExamStatusModel
    Private _log As Logger
    Private previousTabStack As Stack(Of DevExpress.XtraTab.XtraTabPage)
    Private ProName As String
    ''' <summary>
    ''' Backing fields for the lazily created editors. Each getter below fills its field once, and
    ''' the field is never reset here, so each tab page receives at most one instance of its editor.
    ''' </summary>
    Private _User일반문진표1 As User문진표
    Private _User일반검진1 As User일반검진
    Private _Sub정신건강검사1 As Sub정신건강검사
    Private _Sub인지기능장애1 As Sub인지기능장애
    Private _Sub생활습관흡연1 As Sub생활습관흡연
    Private _Sub생활습관음주1 As Sub생활습관음주
    Private _Sub생활습관운동1 As Sub생활습관운동
    Private _Sub생활습관영양1 As Sub생활습관영양
    Private _Sub생활습관비만1 As Sub생활습관비만
    Private _Sub생활습관처방전1 As Sub생활습관처방전
    Private _Sub암검진문진표1 As User암검진문진표
    Private _Sub위암1 As Sub위암
    Private _Sub간암1 As Sub간암
    Private _Sub대장암1 As Sub대장암
    Private _Sub유방암1 As Sub유방암
    Private _Sub폐암1 As Sub폐암
    Private _Sub자궁경부암1 As Sub자궁경부암
    Private _User자료연계 As ExamDataLinkage
    Private _cancerTabPageMap As Dictionary(Of String, DevExpress.XtraTab.XtraTabPage)
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents btnLoad As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnWebLoad As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Popup불러오기 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Reservation1 As Reservation

    ''' <summary>
    ''' Stores the controller so the form's other members can reach it through _cont. Calling it
    ''' again replaces the earlier controller.
    ''' </summary>
    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        _cont = controller
    End Sub
#Disable Warning CA2222 ' 속성 세터를 호출하지 않고 검색 비허용

#Disable Warning CA2222 ' 속성 세터를 호출하지 않고 검색 비허용

#Region "탭 제어"

    ''' <summary>
    ''' These tab properties return the Name of the selected page, not its caption. Callers
    ''' therefore compare the result against the page names set in the designer.
    ''' </summary>
    Public ReadOnly Property GenTab As String
        Get
            Return Tab일반.SelectedTabPage.Name
        End Get
    End Property

    Public ReadOnly Property CanTab As String
        Get
            Return Tab암.SelectedTabPage.Name
        End Get
    End Property

    Public ReadOnly Property Tab추가검진 As String
        Get
            Return tabSub추가검진.SelectedTabPage.Name
        End Get
    End Property

    Public ReadOnly Property Tab생활습관 As String
        Get
            Return TabSub생활습관.SelectedTabPage.Name
        End Get
    End Property

    ''' <summary>
    ''' Unlike the tab properties, this returns the Caption of the selected navigation page.
    ''' DirectCast throws InvalidCastException if the selected page does not implement
    ''' INavigationPageBase.
    ''' </summary>
    Public ReadOnly Property Navpage As String
        Get
            Return (DirectCast(navMain.SelectedPage, DevExpress.XtraBars.Navigation.INavigationPageBase).Caption)
        End Get
    End Property

#End Region

    Private ReadOnly Property User일반문진표() As User문진표
        Get
            If _User일반문진표1 Is Nothing Then
                ' Redrawing of the form is frozen while the editor is built and attached, so a
                ' half-laid-out control is never painted. The matching
                ' LockWindowUpdate(IntPtr.Zero) below is what lets the window repaint again.
                modCommon.LockWindowUpdate(Me.Handle)
                
                _User일반문진표1 = New User문진표
                ' A fixed size of 1155 by 1763 is used instead of docking, so this editor keeps
                ' its full height rather than shrinking to the page. The two Sub editors, by
                ' contrast, use DockStyle.Fill.
                _User일반문진표1.Size = New Size(1155, 1763)
                _User일반문진표1.BackColor = Color.Transparent
                ' Focus border handling is attached before the control is added to the page, so it
                ' is in place by the time the control first shows.
                Call DrawModule.SetFocusBorderColorEvents(Me._User일반문진표1)
                Me.TabPage일반문진표.Controls.Add(Me._User일반문진표1)
                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If
            Return _User일반문진표1
        End Get
    End Property

    Private ReadOnly Property User일반검진() As User일반검진
        Get
            If _User일반검진1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _User일반검진1 = New User일반검진
                ' This editor is pinned to the top-left corner of its page at a fixed 1250 by 1400
                ' size.
                _User일반검진1.Location = New Point(0, 0)
                _User일반검진1.Size = New Size(1250, 1400)
                _User일반검진1.BackColor = System.Drawing.Color.Transparent
                Call DrawModule.SetFocusBorderColorEvents(Me._User일반검진1)
                Me.TabPage일반검진.Controls.Add(Me._User일반검진1)
                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If
            Return _User일반검진1
        End Get
    End Property

    Private ReadOnly Property Sub정신건강검사() As Sub정신건강검사
        Get
            If _Sub정신건강검사1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub정신건강검사1 = New Sub정신건강검사
                _Sub정신건강검사1.BackColor = System.Drawing.Color.Transparent
                ' Filling the page makes this editor resize along with TabPage정신건강검사 instead of
                ' keeping a fixed size.
                _Sub정신건강검사1.Dock = System.Windows.Forms.DockStyle.Fill
                Call DrawModule.SetFocusBorderColorEvents(Me._Sub정신건강검사1)
                Me.TabPage정신건강검사.Controls.Add(Me._Sub정신건강검사1)
                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If
            Return _Sub정신건강검사1
        End Get
    End Property

    Private ReadOnly Property Sub인지기능장애() As Sub인지기능장애
        Get
            If _Sub인지기능장애1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub인지기능장애1 = New Sub인지기능장애
                _Sub인지기능장애1.BackColor = System.Drawing.Color.Transparent
                ' Docked the same way as the mental-health editor, so it follows the size of
                ' TabPage인지기능장애.
                _Sub인지기능장애1.Dock = System.Windows.Forms.DockStyle.Fill
                Call DrawModule.SetFocusBorderColorEvents(Me._Sub인지기능장애1)
                Me.TabPage인지기능장애.Controls.Add(Me._Sub인지기능장애1)
                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If
            Return _Sub인지기능장애1
        End Get
    End Property

End Class
#Enable Warning CA2222 ' 속성 세터를 호출하지 않고 검색 비허용

#Enable Warning CA2222 ' 속성 세터를 호출하지 않고 검색 비허용
