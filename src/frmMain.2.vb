' Sets up the main health-checkup form and decides which tab pages and embedded user controls are
' open for the selected exam. The constructor fills the shared state fields, builds the designer
' controls and then runs FristSetting, which wires the focus and spread helpers and builds
' _cancerTabPageMap. SetConditionEnabled and IsEnabledCancer read the checkup type (Yuhyung) of
' the exam and of its orders, and switch pages and sub-tabs on or off. They reach the cancer
' panels through lazy properties that build each panel on first access and hand it the shared
' _cont controller. When a control gains focus, the Enter handlers walk up to its tab page and
' scroll it so the control shows with a small margin.
Imports System.ComponentModel
Imports tallaLia.CommonModule
Imports tallaLia.Models
Imports cspModCommon
Imports cspModComSpread

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' The state fields are filled before InitializeComponent, and FristSetting runs after it
    ''' because it uses designer-created controls such as xTab, navMain and ExaMineeSearch1, which
    ''' would still be Nothing before that call.
    ''' </summary>
    Public Sub New()
        _mUsrR = Nothing
        _isLoaded = False
        _seleniumManager = New SeleniumManager()
        _info = New CombinedSearchKind()
        _gumJin = New ExamGumJinModel()
        _orderList = New List(Of ExamGumjinOrderModel)()
        _status = New ExamStatusModel()
        _log = New Logger()
        previousTabStack = New Stack(Of DevExpress.XtraTab.XtraTabPage)()
        ProName = "건강검진"

        InitializeComponent()

        FristSetting()
    End Sub

    ''' <summary>
    ''' Recursively attaches Control_Enter to every descendant of the given control, not to the
    ''' control itself. AddHandler does not check for an existing subscription, so calling this
    ''' twice on the same tree makes each Enter fire the handler twice.
    ''' </summary>
    Private Sub AddEnterEventHandlers(Control As Control)
        For Each ctrl As Control In Control.Controls
            AddHandler ctrl.Enter, AddressOf Control_Enter

            If ctrl.HasChildren Then
                AddEnterEventHandlers(ctrl)
            End If
        Next
    End Sub

#Region "Event"

    ''' <summary>
    ''' Runs for every control wired by AddEnterEventHandlers and scrolls the enclosing tab page so
    ''' the newly focused control is in view.
    ''' </summary>
    Private Sub Control_Enter(sender As Object, e As EventArgs)
        ' 포커스가 설정된 컨트롤를 찾음
        Dim focusedControl As Control = CType(sender, Control)

        ' 탭 페이지를 찾아서 스크롤 위치를 조정
        AdjustScrollPositionRecursive(focusedControl)
    End Sub

    ''' <summary>
    ''' Entry overload: the focused control is both the starting point of the upward walk and the
    ''' control to bring into view.
    ''' </summary>
    Private Sub AdjustScrollPositionRecursive(ctrl As Control)
        AdjustScrollPositionRecursive(ctrl, ctrl)
    End Sub

    ''' <summary>
    ''' Walks up the parent chain until it reaches the first XtraTabPage ancestor. If that page sits
    ''' directly in an XtraTabControl, the page is scrolled to focusedControl; if not, the walk
    ''' stops there and does not look for a higher tab page. A control with no XtraTabPage ancestor
    ''' reaches a Nothing parent and nothing is scrolled.
    ''' </summary>
    Private Sub AdjustScrollPositionRecursive(ctrl As Control, focusedControl As Control)
        ' 만약 부모가 없다면 종료
        If ctrl.Parent Is Nothing Then Return

        ' 부모가 XtraTabPage일 경우
        If TypeOf ctrl.Parent Is DevExpress.XtraTab.XtraTabPage Then
            Dim targetTabPage As DevExpress.XtraTab.XtraTabPage = CType(ctrl.Parent, DevExpress.XtraTab.XtraTabPage)

            ' 만약 targetTabPage가 XtraTabControl 내에 있다면
            If targetTabPage.Parent IsNot Nothing AndAlso TypeOf targetTabPage.Parent Is DevExpress.XtraTab.XtraTabControl Then
                Dim tabControl As DevExpress.XtraTab.XtraTabControl = CType(targetTabPage.Parent, DevExpress.XtraTab.XtraTabControl)

                AdjustScrollPosition(targetTabPage, focusedControl)

                Return
            End If
        Else
            ' 부모가 XtraTabPage가 아니라면, 재귀적으로 부모를 찾아가며 확인
            AdjustScrollPositionRecursive(ctrl.Parent, focusedControl)
        End If
    End Sub

    ''' <summary>
    ''' Selects the tab page before calling Focus, because a control on a tab page that is not shown
    ''' is not visible and cannot take focus. The scroll runs last, once the page is active.
    ''' </summary>
    Private Sub FocusErrorControl(tabControl As DevExpress.XtraTab.XtraTabControl, targetTabPage As DevExpress.XtraTab.XtraTabPage, errorControl As Control)
        ' XtraTabControl에서 targetTabPage를 활성화
        tabControl.SelectedTabPage = targetTabPage

        ' errorControl에 포커스 설정
        errorControl.Focus()

        ' 스크롤 위치를 조정하여 errorControl이 적절하게 나타나도록 설정
        AdjustScrollPosition(targetTabPage, errorControl)
    End Sub

    ''' <summary>
    ''' Maps the control's location through screen coordinates into the page's client area, so
    ''' nested controls are measured against the visible area; errorControl must have a parent.
    ''' Example: Value 100 and a control at client Y 250 give scrollPosition 230, so the target is
    ''' 330. With Maximum 1000 and LargeChange 400 the upper bound is 601, so the value becomes 330.
    ''' A control at Y 5 gives -15, so the value becomes 85.
    ''' </summary>
    Private Sub AdjustScrollPosition(targetTabPage As DevExpress.XtraTab.XtraTabPage, errorControl As Control)
        ' 에러 컨트롤이 XtraTabPage 내에서 적절하게 나타나도록 스크롤 위치 조정
        Dim margin As Integer = 20

        ' 에러 컨트롤의 위치를 탭 페이지의 Client 좌표계로 변환
        Dim controlLocation As Point = targetTabPage.PointToClient(errorControl.Parent.PointToScreen(errorControl.Location))

        ' 에러 컨트롤이 탭 페이지에서 위로 스크롤되었을 때의 위치 계산
        Dim scrollPosition As Integer = controlLocation.Y - margin

        ' 스크롤 위치를 적절히 조정 (0 이하로 내려가지 않게 함)
        With targetTabPage.VerticalScroll
            ' controlLocation is in the page's scrolled view, so the current value is added; the result stays
            ' within the scroll range, from 0 to the last value that still fills the page.
            .Value = Math.Max(0, Math.Min(.Value + scrollPosition, .Maximum - .LargeChange + 1))
        End With
    End Sub

#End Region


#Region "Sub User Or Setting"

    ''' <summary>
    ''' Must run once, after InitializeComponent. It also selects the general-checkup navigation
    ''' page as the starting view.
    ''' </summary>
    Private Sub FristSetting()
        SpreadSetCursor(Me)
        SetFocusBorderColorEvents(Me)
        SetTextBoxesInFormToSelectAll(Me)
        _xtabManager = New XTabManager(xTab, navMain)

        ExaMineeSearch1.ListLoadExaminee()
        FocusTest(Me)

        ChengedElement("일반검진", Navpg일반검진)

        ' Keys are upper-case Yuhyung codes, matching the UCase lookup in IsEnabledCancer. D4 and
        ' D6 both map to TabPage간암, so an order of either type enables the same page.
        _cancerTabPageMap = New Dictionary(Of String, DevExpress.XtraTab.XtraTabPage) From {{"D1", TabPage위암},
                                                                                            {"D2", TabPage대장암},
                                                                                            {"D3", TabPage유방암},
                                                                                            {"D4", TabPage간암},
                                                                                            {"D5", TabPage자궁경부암},
                                                                                            {"D6", TabPage간암},
                                                                                            {"D7", TabPage폐암}}
    End Sub

    ''' <summary>
    ''' 조건에 따라 머뭇하쇼~
    ''' </summary>
    Private Sub SetGeneralConditionEnabled(inJuk As ExamInjukModel, gumJin As ExamGumJinModel)
        ' The ZZ record for the examinee's Auto value drives every flag below. If no record is
        ' found, zzGumJin is Nothing.
        Dim zzGumJin As ExamGumJinModel = ExamGumJinRepository.FindGumJinCodeZZ(inJuk.Auto)

        User일반문진표.SetConditionEnabled(zzGumJin)
        User일반검진.SetConditionEnabled(zzGumJin, gumJin.Yuhyung)

        ' The null-conditional yields Nothing when zzGumJin is Nothing, and If(..., False) turns
        ' that into a disabled page.
        TabPage생활습관.PageEnabled = If(zzGumJin?.생활습관평가대상, False)
        TabPage생활습관처방전.PageEnabled = If(zzGumJin?.생활습관평가대상, False)
        TabPage정신건강검사.PageEnabled = If(zzGumJin?.우울증대상, False)
        TabPage인지기능장애.PageEnabled = If(zzGumJin?.인지기능대상, False)
        ' Enabled when either the depression flag or the cognitive flag is set. For example, 우울증대상
        ' False with 인지기능대상 True still enables the page; with no ZZ record, both checks fail and
        ' the page is disabled.
        TabPage일반추가검진.PageEnabled = If(zzGumJin?.우울증대상 IsNot Nothing AndAlso zzGumJin.우울증대상, True, If(zzGumJin?.인지기능대상 IsNot Nothing AndAlso zzGumJin.인지기능대상, True, False))
    End Sub

    ''' <summary>
    ''' Dispatches on the exam's Yuhyung after UCase, so "a0" matches "A0". Only the general codes
    ''' A0, A5, B0 and ZZ run any code in this method.
    ''' </summary>
    Private Sub SetConditionEnabled(inJuk As ExamInjukModel, gumJin As ExamGumJinModel, gumjinList As List(Of ExamGumJinModel), orderList As List(Of ExamGumjinOrderModel))
        Select Case UCase(gumJin.Yuhyung)
            Case "A0", "A5", "B0", "ZZ" '일반검진 대상
                SetGeneralConditionEnabled(inJuk, gumJin)
            Case "C1" '구강

            Case "D1" '암검진 대상
            Case "D2"
            Case "D3"
            Case "D4"
            Case "D5"
            Case "D6"
            Case "D7"

            Case "E1" '영유아건강검진
            Case "E2"
            Case "E3"
            Case "E4"
            Case "E5"
            Case "E6"
            Case "E7"

            Case "F1" '노인기초
            Case "F2"
            Case "F3"

            Case "P1" '방문진료
            Case "Q1" '출장진료
            Case "R1" '치매조기검진
        End Select
    End Sub

    ''' <summary>
    ''' Resets the cancer pages, then reopens the page for each cancer order and enables its
    ''' sub-tabs from the exam status. When isTabClear is True, the pages are not disabled first, so
    ''' pages left open by an earlier call stay open.
    ''' </summary>
    Private Sub IsEnabledCancer(inJuk As ExamInjukModel, status As ExamStatusModel, orderList As List(Of ExamGumjinOrderModel), Optional isTabClear As Boolean = False)
        ' Reading Sub암검진문진표 builds that panel on the first call.
        Sub암검진문진표.SetConditionEnabled(inJuk)


        If Not isTabClear Then
            For Each tabPage In _cancerTabPageMap.Values
                tabPage.PageEnabled = False
            Next
        End If

        ' These property reads build the stomach, colon and liver panels on first use, and that
        ' also runs their _cont loads. Their sub-tabs are switched off here, so only the orders
        ' below can turn them back on.
        Sub위암.IsTabPageEnabled(False)
        Sub대장암.IsTabPageEnabled(False)
        Sub간암.IsTabPageEnabled(False)

        ' Orders whose Yuhyung is not in the map are skipped. Duplicate orders of one type just
        ' repeat the same enabling.
        For Each order As ExamGumjinOrderModel In orderList
            Dim yuhyungKey As String = UCase(order.Yuhyung)

            If _cancerTabPageMap.ContainsKey(yuhyungKey) Then
                _cancerTabPageMap(yuhyungKey).PageEnabled = True

                Select Case yuhyungKey
                    Case "D1"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.WiJoyeong, status.WiNaesigyeong)
                        ' SebuYuhyung is compared case-sensitively with exact two-digit strings:
                        ' "15" opens the endoscopy sub-tab and "04" opens the contrast sub-tab.
                        ' Any other value leaves both sub-tabs disabled.
                        If order.SebuYuhyung = "15" Then
                            Sub위암.IsTabPageEnabled내시경검사(status.WiNaesigyeong, True)
                        End If

                        If order.SebuYuhyung = "04" Then
                            Sub위암.IsTabPageEnabled위장조영검사(status.WiJoyeong, True)
                        End If
                    Case "D2"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.DaegangBunbyeon, status.DaegangNaesigyeong)
                        If order.SebuYuhyung = "05" Then
                            Sub대장암.IsTabPageEnabled분변잠혈검사(status.DaegangBunbyeon, True)
                        End If
                        If order.SebuYuhyung = "17" Then
                            Sub대장암.IsTabPageEnabled내시경검사(status.DaegangNaesigyeong, True)
                        End If
                    Case "D3"
                        ' Breast (D3) and cervical (D5) panels enable their sub-tab from the
                        ' status alone, whatever the SebuYuhyung is.
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.Yubang)
                        Sub유방암.IsTabPageEnabled유방암(status.Yubang)
                    Case "D4"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.GanUp)
                        ' For the shared liver page, "08" on a D4 order opens the first-half
                        ' sub-tab and "11" on a D6 order opens the second-half sub-tab.
                        If order.SebuYuhyung = "08" Then
                            Sub간암.IsTabPageEnabled간암상반기(status.GanUp, True)
                        End If
                    Case "D5"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.Womb)
                        Sub자궁경부암.IsTabPageEnabled자궁경부암(status.Womb)
                    Case "D6"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.GanDown)
                        If order.SebuYuhyung = "11" Then
                            Sub간암.IsTabPageEnabled간암하반기(status.GanDown, True)
                        End If
                    Case "D7"
                        IsCheckCancerStatus(_cancerTabPageMap(yuhyungKey), status.PyeCT)
                        If order.SebuYuhyung = "09" Then
                            Sub폐암.IsTabEnabledCT(status.PyeCT, True)
                        End If
                End Select
            End If
        Next
    End Sub

#End Region

#Region "Function"

    ''' <summary>
    ''' Keeps only cancer orders, that is, orders whose Yuhyung begins with "D", and preserves their
    ''' original order and any duplicates.
    ''' </summary>
    Private Function CancerOrderList(orderList As List(Of ExamGumjinOrderModel)) As List(Of ExamGumjinOrderModel)
        ' 중복되지 않는 문자열 값에 해당하는 첫 번째 요소를 사용하여 결과 목록 생성
        Dim resultList = orderList.GroupBy(Function(order) order.Yuhyung).
                                   Select(Function(group) group.First).
                                   ToList()

        ' StartsWith is case-sensitive here, unlike the UCase used elsewhere, so a lower-case "d1"
        ' is not kept. Every order's Yuhyung must be non-Nothing, or the call throws.
        Return orderList.Where(Function(g) g.Yuhyung.StartsWith("D")).ToList()
    End Function

#End Region

    ''' <summary>
    ''' The lifestyle panels below follow one pattern: build the panel on first read, wire the
    ''' focus-border events, add it to its tab page and cache it in the backing field.
    ''' LockWindowUpdate suppresses redrawing of the form while the panel is inserted and is
    ''' released with IntPtr.Zero.
    ''' </summary>
    Private ReadOnly Property Sub생활습관흡연 As Sub생활습관흡연
        Get
            If _Sub생활습관흡연1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관흡연1 = New Sub생활습관흡연
                _Sub생활습관흡연1.BackColor = Color.Transparent
                _Sub생활습관흡연1.Dock = DockStyle.Fill
                SetFocusBorderColorEvents(_Sub생활습관흡연1)

                TabPage흡연.Controls.Add(_Sub생활습관흡연1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관흡연1
        End Get
    End Property

    Private ReadOnly Property Sub생활습관음주 As Sub생활습관음주
        Get
            If _Sub생활습관음주1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관음주1 = New Sub생활습관음주
                _Sub생활습관음주1.BackColor = Color.Transparent
                _Sub생활습관음주1.Dock = DockStyle.Fill
                SetFocusBorderColorEvents(_Sub생활습관음주1)

                TabPage음주.Controls.Add(_Sub생활습관음주1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관음주1
        End Get
    End Property

    Private ReadOnly Property Sub생활습관운동 As Sub생활습관운동
        Get
            If _Sub생활습관운동1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관운동1 = New Sub생활습관운동

                ' Dock Top keeps the fixed height of 1100 while the width follows the page, unlike
                ' the Fill docking used by the sibling panels.
                _Sub생활습관운동1.Size = New Size(1300, 1100)

                _Sub생활습관운동1.BackColor = Color.Transparent
                _Sub생활습관운동1.Dock = DockStyle.Top
                SetFocusBorderColorEvents(_Sub생활습관운동1)
                TabPage운동.Controls.Add(_Sub생활습관운동1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관운동1
        End Get
    End Property


    Private ReadOnly Property Sub생활습관영양 As Sub생활습관영양
        Get
            If _Sub생활습관영양1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관영양1 = New Sub생활습관영양

                _Sub생활습관영양1.BackColor = Color.Transparent
                _Sub생활습관영양1.Dock = DockStyle.Fill
                SetFocusBorderColorEvents(_Sub생활습관영양1)
                TabPage영양.Controls.Add(_Sub생활습관영양1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관영양1
        End Get
    End Property

    Private ReadOnly Property Sub생활습관비만 As Sub생활습관비만
        Get
            If _Sub생활습관비만1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관비만1 = New Sub생활습관비만

                _Sub생활습관비만1.BackColor = Color.Transparent
                _Sub생활습관비만1.Dock = DockStyle.Fill
                SetFocusBorderColorEvents(_Sub생활습관비만1)
                TabPage비만.Controls.Add(_Sub생활습관비만1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관비만1
        End Get
    End Property

    ''' <summary>
    ''' The prescription panel is placed at (0,0) without docking, so it keeps its own size instead
    ''' of filling TabPage생활습관처방전.
    ''' </summary>
    Private ReadOnly Property Sub생활습관처방전 As Sub생활습관처방전
        Get
            If _Sub생활습관처방전1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub생활습관처방전1 = New Sub생활습관처방전

                _Sub생활습관처방전1.BackColor = Color.Transparent
                _Sub생활습관처방전1.Location = New Point(0, 0)
                SetFocusBorderColorEvents(_Sub생활습관처방전1)
                TabPage생활습관처방전.Controls.Add(_Sub생활습관처방전1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub생활습관처방전1
        End Get
    End Property


    ''' <summary>
    ''' This panel goes through FocusTest rather than SetFocusBorderColorEvents.
    ''' </summary>
    Private ReadOnly Property Sub암검진문진표 As User암검진문진표
        Get
            If _Sub암검진문진표1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _Sub암검진문진표1 = New User암검진문진표
                _Sub암검진문진표1.BackColor = Color.Transparent
                _Sub암검진문진표1.Location = New Point(0, 0)
                TabPage암문진표.Controls.Add(_Sub암검진문진표1)
                FocusTest(_Sub암검진문진표1)

                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _Sub암검진문진표1
        End Get
    End Property

    ''' <summary>
    ''' The cancer panels below share one pattern. Each is stored in its field, given the shared
    ''' _cont controller, added to its tab page and then loaded through the matching _cont call.
    ''' Try/Finally makes sure window updates are unlocked even if setup or loading throws.
    ''' </summary>
    Private ReadOnly Property Sub위암 As Sub위암
        Get
            If _Sub위암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub위암 = New Sub위암
                    newSub위암.BackColor = Color.Transparent
                    newSub위암.Location = New Point(0, 0)
                    _Sub위암1 = newSub위암

                    _Sub위암1.SetController(_cont)
                    TabPage위암.Controls.Add(newSub위암)
                    FocusTest(newSub위암)

                    ' Runs only when the panel is first created, after SetController has given the
                    ' panel the controller.
                    _cont.LoadWi()

                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub위암1
        End Get
    End Property

    ''' <summary>
    ''' The same panel serves both D4 and D6 orders, because both keys map to TabPage간암.
    ''' </summary>
    Private ReadOnly Property Sub간암 As Sub간암
        Get
            If _Sub간암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub간암 = New Sub간암
                    newSub간암.BackColor = Color.Transparent
                    newSub간암.Location = New Point(0, 0)
                    _Sub간암1 = newSub간암

                    _Sub간암1.SetController(_cont)
                    TabPage간암.Controls.Add(newSub간암)
                    FocusTest(newSub간암)

                    _cont.LoadGan()
                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub간암1
        End Get
    End Property

    Private ReadOnly Property Sub대장암 As Sub대장암
        Get
            If _Sub대장암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub대장암 = New Sub대장암
                    newSub대장암.BackColor = Color.Transparent
                    newSub대장암.Location = New Point(0, 0)
                    _Sub대장암1 = newSub대장암

                    _Sub대장암1.SetController(_cont)
                    TabPage대장암.Controls.Add(newSub대장암)

                    FocusTest(newSub대장암)

                    _cont.LoadDaejang()
                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub대장암1
        End Get
    End Property

    Private ReadOnly Property Sub유방암 As Sub유방암
        Get
            If _Sub유방암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub유방암 = New Sub유방암
                    newSub유방암.BackColor = Color.Transparent
                    newSub유방암.Location = New Point(0, 0)
                    _Sub유방암1 = newSub유방암

                    _Sub유방암1.SetController(_cont)
                    TabPage유방암.Controls.Add(newSub유방암)
                    FocusTest(newSub유방암)

                    _cont.LoadYubang()
                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub유방암1
        End Get
    End Property

    Private ReadOnly Property Sub자궁경부암 As Sub자궁경부암
        Get
            If _Sub자궁경부암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub자궁경부암 = New Sub자궁경부암
                    newSub자궁경부암.BackColor = Color.Transparent
                    newSub자궁경부암.Location = New Point(0, 0)
                    _Sub자궁경부암1 = newSub자궁경부암

                    _Sub자궁경부암1.SetController(_cont)
                    TabPage자궁경부암.Controls.Add(newSub자궁경부암)
                    FocusTest(newSub자궁경부암)
                    _cont.LoadWomb()

                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub자궁경부암1
        End Get
    End Property

    ''' <summary>
    ''' The lung-cancer panel is loaded through _cont.LoadPye once it has been added to TabPage폐암.
    ''' </summary>
    Private ReadOnly Property Sub폐암 As Sub폐암
        Get
            If _Sub폐암1 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                Try
                    Dim newSub폐암 = New Sub폐암
                    newSub폐암.BackColor = Color.Transparent
                    newSub폐암.Location = New Point(0, 0)
                    _Sub폐암1 = newSub폐암


                    _Sub폐암1.SetController(_cont)
                    TabPage폐암.Controls.Add(newSub폐암)
                    FocusTest(newSub폐암)
                    _cont.LoadPye()

                Finally
                    modCommon.LockWindowUpdate(IntPtr.Zero)
                End Try
            End If

            Return _Sub폐암1
        End Get
    End Property

    ''' <summary>
    ''' The data-linkage panel goes on the navigation page Navpg검진결과자료연계 rather than on a tab page,
    ''' and it is not passed to the focus helpers.
    ''' </summary>
    Private ReadOnly Property User자료연계 As ExamDataLinkage
        Get
            If _User자료연계 Is Nothing Then
                modCommon.LockWindowUpdate(Me.Handle)
                _User자료연계 = New ExamDataLinkage
                _User자료연계.BackColor = Color.Transparent
                _User자료연계.Dock = DockStyle.Fill
                Navpg검진결과자료연계.Controls.Add(_User자료연계)
                modCommon.LockWindowUpdate(IntPtr.Zero)
            End If

            Return _User자료연계
        End Get
    End Property

End Class
