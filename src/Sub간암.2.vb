' Binds one ExamGanModel per half-year tab, 상반기 and 하반기, to a DevExpress user control, and points
' validation failures back at the editor involved. A CancerController is attached through
' SetController. Its two load events each fill one tab, its clear event resets both tabs, and its
' validate event runs the model's Validate for whichever tab is selected. The fee, prior and pwd
' editors are shared by both halves: only the 상반기 load writes them, but both clear routines reset
' them. Status codes passed to the IsTabPageEnabled methods set each tab's nav image and decide
' whether its panel and the shared top panel accept input.
Imports tallaLia.Models
Imports cspModCommon
Imports DevExpress.XtraEditors
Partial Public Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView, ISub간암

    ''' <summary>
    ''' Both lists start empty here. The constructor, through FristSetting, replaces them with lists
    ''' of the seven ultrasound combo editors of the 상반기 and 하반기 tabs.
    ''' </summary>
    Private Property ComboBoxUpValues As New List(Of ComboBoxEdit)
    Private Property ComboBoxUnValues As New List(Of ComboBoxEdit)

    Private _isLoaded As Boolean = False
    ''' <summary>
    ''' Worked out from the tab control on every read. Only a selected page whose Name equals
    ''' Tab간암상반기's maps to 상반기, and any other page maps to 하반기.
    ''' </summary>
    Public ReadOnly Property SelPage As Sub간암SelPage Implements ISub간암.SelPage
        Get
            If Tab간암.SelectedPage.Name = Tab간암상반기.Name Then
                Return Sub간암SelPage.상반기
            Else
                Return Sub간암SelPage.하반기
            End If
        End Get
    End Property
#Region "생성자"
    Public Sub New()
        InitializeComponent()
        ' FristSetting reads the designer-created editors such as Tool초음파상반기.cmb1, so it has to
        ' run after InitializeComponent has created them.
        FristSetting()
    End Sub

#End Region

#Region "공통 메서드"
    ''' <summary>
    ''' Builds both ultrasound combo lists, then has DrawModule hook its focus border colour events
    ''' onto this control.
    ''' </summary>
    Private Sub FristSetting()
        AddComboCheckUpList()
        AddComboCheckUnList()
        DrawModule.SetFocusBorderColorEvents(Me)
    End Sub
    ''' <summary>
    ''' The controller is stored and told about this view before the four handlers are attached.
    ''' Load, clear and validate events reach this view only through these subscriptions, so this
    ''' must be called before the controller raises any of them.
    ''' </summary>
    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        _cont = controller
        _cont.SetSub간암(Me)
        AddHandler _cont.OnGanLoadedIndex0, AddressOf HandleGanLoaded0
        AddHandler _cont.OnGanLoadedIndex1, AddressOf HandleGanLoaded1
        AddHandler _cont.OnGanValidate, AddressOf HandleValidate
        AddHandler _cont.OnGanClear, AddressOf HandleGanClear

    End Sub
    Private Sub HandleValidate(gan As ExamGanModel)
        ' The page is read once, before validating, so a rethrown error points at the editors of
        ' the same half that was validated.
        Dim isUpperHalf As Boolean = SelPage = Sub간암SelPage.상반기
        Try
            Dim titleName = If(isUpperHalf, "간암(상반기)", "간암(하반기)")
            ' Validate gets the current page and reports a failure by throwing CancerException. On
            ' success the confirmation names the half, for example 간암(하반기) when the second tab is
            ' selected.
            gan.Validate(SelPage)
            Msg($"{titleName} 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Catch ex As CancerException
            ' Each error type maps to one editor, and the result of SetControl on that editor is
            ' thrown again so the caller can send focus there. The first three cases use the
            ' shared ToolFee and Toolpwd editors whatever the page is. The remaining cases pick
            ' the 상반기 or 하반기 twin through isUpperHalf. Exceptions other than CancerException are
            ' not caught here and pass through unchanged.
            Dim ago = ex.ErrorType
            Select Case ago
                Case CancerException.WiEErrorType.문제없음
                    Throw ex.SetControl(Me.ToolFee.cmbvalue1)
                Case CancerException.WiEErrorType.검진구분
                    Throw ex.SetControl(Me.ToolFee.chkValue)
                Case CancerException.WiEErrorType.검진일자
                    Throw ex.SetControl(Me.Toolpwd.cmb)
                Case CancerException.WiEErrorType.검진장소
                    Throw ex.SetControl(If(isUpperHalf, Tool검진장소상반기.cmb, Tool검진장소하반기.cmb))
                Case CancerException.WiEErrorType.판정구분
                    Throw ex.SetControl(If(isUpperHalf, Tool검진일자상반기.Ymd, Tool검진일자하반기.Ymd))
                Case CancerException.WiEErrorType.판정내용
                    Throw ex.SetControl(If(isUpperHalf, Tool판정일자상반기.Ymd, Tool판정일자하반기.Ymd))
                Case CancerException.WiEErrorType.조직
                    Throw ex.SetControl(If(isUpperHalf, Tool검사의사상반기.btnsearch, Tool검사의사하반기.btnsearch))
                Case CancerException.WiEErrorType.진단의사
                    Throw ex.SetControl(If(isUpperHalf, Tool검사의사상반기.btnsearch, Tool검사의사하반기.btnsearch))
                Case CancerException.WiEErrorType.진단면허
                    Throw ex.SetControl(If(isUpperHalf, Tool판정의사상반기.btnsearch, Tool판정의사하반기.btnsearch))
                Case CancerException.WiEErrorType.의사
                    Throw ex.SetControl(If(isUpperHalf, Tool판정의사상반기.btnsearch, Tool판정의사하반기.btnsearch))
                Case CancerException.WiEErrorType.면허
                    Throw ex.SetControl(If(isUpperHalf, Tool판정의사상반기.btnsearch, Tool판정의사하반기.btnsearch))
                Case CancerException.WiEErrorType.조영제
                    Throw ex.SetControl(If(isUpperHalf, Tool초음파상반기.cmb1, Tool초음파하반기.cmb1))
                Case CancerException.WiEErrorType.검사방법
                    Throw ex.SetControl(If(isUpperHalf, Tool소견상반기1.cmb1, Tool소견하반기1.cmb1))
                Case CancerException.WiEErrorType.PACS요청
                    Throw ex.SetControl(If(isUpperHalf, Tool소견상반기1.Tool일반.cmbvalue1, Tool소견하반기1.Tool일반.cmbvalue1))
                Case CancerException.WiEErrorType.판정일자
                    Throw ex.SetControl(If(isUpperHalf, Tool소견상반기1.Tool정밀.txtValue1, Tool소견하반기1.Tool정밀.txtValue1))
                Case CancerException.WiEErrorType.판정의사
                    Throw ex.SetControl(If(isUpperHalf, Tool소견상반기1.Tool정밀.cmbvalue1, Tool소견하반기1.Tool정밀.cmbvalue1))
                Case CancerException.WiEErrorType.판정면허
                    Throw ex.SetControl(If(isUpperHalf, Tool소견상반기1.Tool기준치.txtValue1, Tool소견하반기1.Tool기준치.txtValue1))
                Case CancerException.WiEErrorType.판정주민번호
                    Throw ex.SetControl(If(isUpperHalf, chkUp1_1, chkUn1_1))
                Case CancerException.WiEErrorType.판독의뢰여부
                    Throw ex.SetControl(If(isUpperHalf, chkUp2_1, chkUn2_1))
                Case CancerException.WiEErrorType.장애인안전편의관리
                    Throw ex.SetControl(If(isUpperHalf, txtUp2_1, txtUn2_1))

                Case CancerException.WiEErrorType.소견1
                    Throw ex.SetControl(If(isUpperHalf, txtUp2_2, txtUn2_2))

                Case CancerException.WiEErrorType.소견1_1
                    Throw ex.SetControl(If(isUpperHalf, txtUp2_3, txtUn2_3))

                Case CancerException.WiEErrorType.소견1_2
                    Throw ex.SetControl(If(isUpperHalf, txtUpkita6, txtUnkita6))

                Case CancerException.WiEErrorType.소견1_3
                    Throw ex.SetControl(If(isUpperHalf, txtUpkita7, txtUnkita7))

                Case CancerException.WiEErrorType.소견1_4
                    Throw ex.SetControl(If(isUpperHalf, ToolPanJeungGubun상반기.cmb1, ToolPanJeungGubun하반기.cmb1))

                Case CancerException.WiEErrorType.소견1_5
                    Throw ex.SetControl(If(isUpperHalf, ToolPanJeungGubun상반기.txtValue, ToolPanJeungGubun하반기.txtValue))

                Case CancerException.WiEErrorType.소견1_6
                    Throw ex.SetControl(If(isUpperHalf, ToolAdvisory상반기.txtValue, ToolAdvisory하반기.txtValue))
            End Select

        End Try
    End Sub

#End Region

#Region "이벤트"
    ''' <summary>
    ''' Fills the 상반기 tab from the model, plus the shared fee, prior and pwd editors that the 하반기
    ''' load leaves alone. SetChk turns each stored flag into the Boolean state of its check box.
    ''' </summary>
    Private Sub HandleGanLoaded0(gan As ExamGanModel)

        Me.ToolFee.CmbValue = gan.Fee
        Me.ToolFee.ChkValue1 = gan.Prior
        Me.Toolpwd.CmbValue = gan.Pwd

        Me.Tool검진장소상반기.CmbValue = gan.Place
        Me.Tool검진일자상반기.YmdValue = gan.Ymd
        Me.Tool판정일자상반기.YmdValue = gan.PanYmd
        Me.Tool검사의사상반기.DoctorName = gan.Doctor
        Me.Tool검사의사상반기.DoctorNumber = gan.Meonheo
        Me.Tool판정의사상반기.DoctorName = gan.PanDoctor
        Me.Tool판정의사상반기.DoctorNumber = gan.PanMeonheo
        Me.Tool판정의사상반기.DoctorJumin = gan.Panjumin
        Me.Tool소견상반기1.CmbValue1 = gan.AFP
        Me.Tool소견상반기1.CmbValue2 = gan.General
        Me.Tool소견상반기1.Value1 = gan.PrecisionValue
        Me.Tool소견상반기1.CmbValue3 = gan.PrecisionUnit
        Me.Tool소견상반기1.Value2 = gan.Standards

        Me.Tool초음파상반기.CmbValue1 = gan.Sogyeon1
        Me.Tool초음파상반기.CmbValue2 = gan.Sogyeon2
        Me.Tool초음파상반기.CmbValue3 = gan.Sogyeon3
        Me.Tool초음파상반기.CmbValue4 = gan.Sogyeon4
        Me.Tool초음파상반기.CmbValue5 = gan.Sogyeon5
        Me.Tool초음파상반기.CmbValue6 = gan.Sogyeon6
        Me.Tool초음파상반기.CmbValue7 = gan.Sogyeon7

        Me.chkUp1_1.Checked = SetChk(gan.Liver1_1)
        Me.chkUp1_2.Checked = SetChk(gan.Liver1_2)
        Me.chkUp1_3.Checked = SetChk(gan.Liver1_3)
        Me.chkUp1_4.Checked = SetChk(gan.Liver1_4)
        Me.chkUp1_5.Checked = SetChk(gan.Liver1_5)
        Me.chkUp1_6.Checked = SetChk(gan.Liver1_6)
        Me.chkUp1_7.Checked = SetChk(gan.Liver1_7)
        Me.chkUp1_8.Checked = SetChk(gan.Liver1_8)

        Me.chkUp2_1.Checked = SetChk(gan.Liver2_1)
        Me.chkUp2_2.Checked = SetChk(gan.Liver2_2)
        Me.chkUp2_3.Checked = SetChk(gan.Liver2_3)
        Me.chkUp2_4.Checked = SetChk(gan.Liver2_4)
        Me.chkUp2_5.Checked = SetChk(gan.Liver2_5)
        Me.chkUp2_6.Checked = SetChk(gan.Liver2_6)
        Me.chkUp2_7.Checked = SetChk(gan.Liver2_7)
        Me.chkUp2_8.Checked = SetChk(gan.Liver2_8)
        Me.txtUp2_1.Text = If(Convert.ToDouble(gan.LesionSize1) = 0, "", gan.LesionSize1)
        Me.txtUp2_2.Text = If(Convert.ToDouble(gan.LesionSize2) = 0, "", gan.LesionSize2)
        Me.txtUp2_3.Text = If(Convert.ToDouble(gan.LesionSize3) = 0, "", gan.LesionSize3)


        Me.chkUpKita1.Checked = SetChk(gan.Etc1)
        Me.chkUpKita2.Checked = SetChk(gan.Etc2)
        Me.chkUpKita3.Checked = SetChk(gan.Etc3)
        Me.chkUpKita4.Checked = SetChk(gan.Etc4)
        Me.chkUpKita5.Checked = SetChk(gan.Etc5)
        Me.chkUpKita6.Checked = SetChk(gan.Etc6)
        Me.txtUpkita6.Text = gan.Etc6Text

        Me.chkUpKita7.Checked = SetChk(gan.Etc7)
        Me.txtUpkita7.Text = gan.Etc7Text

        Me.ToolPanJeungGubun상반기.CmbValue1 = gan.PanGubun
        Me.ToolPanJeungGubun상반기.TextValue = gan.PanText
        Me.ToolAdvisory상반기.Value = gan.Memo


        ' Loads the claim panel for this record's Eiauto with the 상반기 code pair. The 하반기 handler
        ' passes a different pair to its own claim panel.
        Me.ToolClaim간암상반기.LoadClaim(gan.Eiauto, "D4", "08")

    End Sub
    ''' <summary>
    ''' Fills the 하반기 tab the same way HandleGanLoaded0 fills 상반기, except that fee, prior and pwd
    ''' are not written. They keep whatever the 상반기 load or the last clear left in them.
    ''' </summary>
    Private Sub HandleGanLoaded1(gan As ExamGanModel)
        Me.Tool검진장소하반기.CmbValue = gan.Place
        Me.Tool검진일자하반기.YmdValue = gan.Ymd
        Me.Tool판정일자하반기.YmdValue = gan.PanYmd
        Me.Tool검사의사하반기.DoctorName = gan.Doctor
        Me.Tool검사의사하반기.DoctorNumber = gan.Meonheo
        Me.Tool판정의사하반기.DoctorName = gan.PanDoctor
        Me.Tool판정의사하반기.DoctorNumber = gan.PanMeonheo
        Me.Tool판정의사하반기.DoctorJumin = gan.Panjumin
        Me.Tool소견하반기1.CmbValue1 = gan.AFP
        Me.Tool소견하반기1.CmbValue2 = gan.General
        Me.Tool소견하반기1.Value1 = gan.PrecisionValue
        Me.Tool소견하반기1.CmbValue3 = gan.PrecisionUnit
        Me.Tool소견하반기1.Value2 = gan.Standards
        Me.Tool초음파하반기.CmbValue1 = gan.Sogyeon1
        Me.Tool초음파하반기.CmbValue2 = gan.Sogyeon2
        Me.Tool초음파하반기.CmbValue3 = gan.Sogyeon3
        Me.Tool초음파하반기.CmbValue4 = gan.Sogyeon4
        Me.Tool초음파하반기.CmbValue5 = gan.Sogyeon5
        Me.Tool초음파하반기.CmbValue6 = gan.Sogyeon6
        Me.Tool초음파하반기.CmbValue7 = gan.Sogyeon7


        Me.chkUn1_1.Checked = SetChk(gan.Liver1_1)
        Me.chkUn1_2.Checked = SetChk(gan.Liver1_2)
        Me.chkUn1_3.Checked = SetChk(gan.Liver1_3)
        Me.chkUn1_4.Checked = SetChk(gan.Liver1_4)
        Me.chkUn1_5.Checked = SetChk(gan.Liver1_5)
        Me.chkUn1_6.Checked = SetChk(gan.Liver1_6)
        Me.chkUn1_7.Checked = SetChk(gan.Liver1_7)
        Me.chkUn1_8.Checked = SetChk(gan.Liver1_8)

        Me.chkUn2_1.Checked = SetChk(gan.Liver2_1)
        Me.chkUn2_2.Checked = SetChk(gan.Liver2_2)
        Me.chkUn2_3.Checked = SetChk(gan.Liver2_3)
        Me.chkUn2_4.Checked = SetChk(gan.Liver2_4)
        Me.chkUn2_5.Checked = SetChk(gan.Liver2_5)
        Me.chkUn2_6.Checked = SetChk(gan.Liver2_6)
        Me.chkUn2_7.Checked = SetChk(gan.Liver2_7)
        Me.chkUn2_8.Checked = SetChk(gan.Liver2_8)
        ' Same zero-to-blank rule as the 상반기 lesion sizes: a zero value gives an empty box, and a
        ' value that cannot be converted throws.
        Me.txtUn2_1.Text = If(Convert.ToDouble(gan.LesionSize1) = 0, "", gan.LesionSize1)
        Me.txtUn2_2.Text = If(Convert.ToDouble(gan.LesionSize2) = 0, "", gan.LesionSize2)
        Me.txtUn2_3.Text = If(Convert.ToDouble(gan.LesionSize3) = 0, "", gan.LesionSize3)


        Me.chkUnKita1.Checked = SetChk(gan.Etc1)
        Me.chkUnKita2.Checked = SetChk(gan.Etc2)
        Me.chkUnKita3.Checked = SetChk(gan.Etc3)
        Me.chkUnKita4.Checked = SetChk(gan.Etc4)
        Me.chkUnKita5.Checked = SetChk(gan.Etc5)
        Me.chkUnKita6.Checked = SetChk(gan.Etc6)
        Me.txtUnkita6.Text = gan.Etc6Text

        Me.chkUnKita7.Checked = SetChk(gan.Etc7)
        Me.txtUnkita7.Text = gan.Etc7Text

        Me.ToolPanJeungGubun하반기.CmbValue1 = gan.PanGubun
        Me.ToolPanJeungGubun하반기.TextValue = gan.PanText
        Me.ToolAdvisory하반기.Value = gan.Memo
        ' The 하반기 claim panel gets its own code pair, distinct from the one used for 상반기, for the
        ' same Eiauto.
        Me.ToolClaim간암하반기.LoadClaim(gan.Eiauto, "D6", "11")

    End Sub
    ''' <summary>
    ''' The controller's clear event resets the whole control, both halves at once.
    ''' </summary>
    Private Sub HandleGanClear()
        Clear()
    End Sub
    '전체 탭 막기
    Public Sub IsTabPageEnabled(isPageEnabled As Boolean)
        ' The same flag goes to both tabs, and the selection always returns to 상반기 whichever page
        ' was showing before.
        Me.Tab간암상반기.Enabled = isPageEnabled
        Me.Tab간암하반기.Enabled = isPageEnabled
        Me.Tab간암.SelectedPage = Me.Tab간암상반기

    End Sub
    Public Sub IsTabPageEnabled간암상반기(status As String, isPageEnabled As Boolean)
        '20 이상은 결과 값 넘어옴
        Dim isSubmitted = ParseInteger(status) >= 20
        ' Status 40 locks this tab's panel and the shared top panel even while the tab itself
        ' stays enabled. Because 40 is at least 20, it also counts as submitted.
        Dim isJaTarget = ParseInteger(status) = 40

        ' Status 0 removes the nav image, and any other value shows it with the submitted flag.
        ' For example, "10" gives the not-submitted image, while "30" or "40" gives the submitted
        ' one.
        If ParseInteger(status) = 0 Then ClearNavTabImage(Tab간암상반기) Else ChangeNavTabImage(Tab간암상반기, isSubmitted)
        Me.Tab간암상반기.Enabled = isPageEnabled
        Me.pnl간암상반기.Enabled = Not isJaTarget
        ' spnlTop is shared by both halves, so the most recent call to either IsTabPageEnabled간암
        ' method decides whether it is enabled.
        Me.spnlTop.Enabled = Not isJaTarget


        ' Selecting the page last leaves the tab whose status was just applied in front.
        Me.Tab간암.SelectedPage = Me.Tab간암상반기

    End Sub
    Public Sub IsTabPageEnabled간암하반기(status As String, isPageEnabled As Boolean)

        ' Applies the same status rules as the 상반기 method to the 하반기 tab and panel: at least 20
        ' means submitted, exactly 40 locks the panels, and 0 clears the image.
        Dim isSubmitted = ParseInteger(status) >= 20
        Dim isJaTarget = ParseInteger(status) = 40
        If ParseInteger(status) = 0 Then ClearNavTabImage(Tab간암하반기) Else ChangeNavTabImage(Tab간암하반기, isSubmitted)
        Me.Tab간암하반기.Enabled = isPageEnabled
        Me.pnl간암하반기.Enabled = Not isJaTarget
        ' Shared with the 상반기 method, so whichever half is set last wins. For example, 하반기 at
        ' status 40 locks spnlTop even if 상반기 had just enabled it.
        Me.spnlTop.Enabled = Not isJaTarget
        Me.Tab간암.SelectedPage = Me.Tab간암하반기
    End Sub
    ''' <summary>
    ''' Undoes everything the status methods change: it removes both nav images, enables every panel
    ''' and tab and selects 상반기. Only then does it empty the editors and check groups of both
    ''' halves.
    ''' </summary>
    Private Sub Clear()
        ClearNavTabImage(Tab간암상반기)
        ClearNavTabImage(Tab간암하반기)
        Me.pnl간암상반기.Enabled = True
        Me.pnl간암하반기.Enabled = True
        Me.spnlTop.Enabled = True

        Me.Tab간암상반기.Enabled = True
        Me.Tab간암하반기.Enabled = True
        Me.Tab간암.SelectedPage = Me.Tab간암상반기


        ' UpClear and UnClear both reset the shared fee and pwd editors, so they end up empty
        ' whichever of the two runs first.
        UpClear()
        ChkUpClear1()
        ChkUpClear2()
        ChkUpKitaClear()
        UnClear()
        ChkUnClear1()
        ChkUnClear2()
        ChkUnKitaClear()



    End Sub
    ''' <summary>
    ''' Empties the 상반기 editors and the shared fee and pwd editors. The prior flag goes back to "0"
    ''' rather than blank. Check boxes, lesion sizes and the claim panel are not touched here.
    ''' </summary>
    Private Sub UpClear()

        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ChkValue1 = "0"
        Me.Toolpwd.CmbValue = ""
        Me.Tool검진장소상반기.CmbValue = ""
        Me.Tool검진일자상반기.YmdValue = ""
        Me.Tool판정일자상반기.YmdValue = ""
        Me.Tool검사의사상반기.DoctorName = ""
        Me.Tool검사의사상반기.DoctorNumber = ""
        Me.Tool판정의사상반기.DoctorName = ""
        Me.Tool판정의사상반기.DoctorNumber = ""
        Me.Tool판정의사상반기.DoctorJumin = ""
        Me.Tool소견상반기1.CmbValue1 = ""
        Me.Tool소견상반기1.CmbValue2 = ""
        Me.Tool소견상반기1.Value1 = ""
        Me.Tool소견상반기1.CmbValue3 = ""
        Me.Tool소견상반기1.Value2 = ""
        Me.Tool초음파상반기.CmbValue1 = ""
        Me.Tool초음파상반기.CmbValue2 = ""
        Me.Tool초음파상반기.CmbValue3 = ""
        Me.Tool초음파상반기.CmbValue4 = ""
        Me.Tool초음파상반기.CmbValue5 = ""
        Me.Tool초음파상반기.CmbValue6 = ""
        Me.Tool초음파상반기.CmbValue7 = ""
        ' 판정구분 초기화
        Me.ToolPanJeungGubun상반기.CmbValue1 = ""
        ' 판정내용초기화
        Me.ToolPanJeungGubun상반기.TextValue = ""

        Me.ToolAdvisory상반기.Value = ""
    End Sub
    ''' <summary>
    ''' Empties the 하반기 editors the same way UpClear empties 상반기, including a second reset of the
    ''' shared fee, prior and pwd editors.
    ''' </summary>
    Private Sub UnClear()
        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ChkValue1 = "0"
        Me.Toolpwd.CmbValue = ""
        Me.Tool검진장소하반기.CmbValue = ""
        Me.Tool검진일자하반기.YmdValue = ""
        Me.Tool판정일자하반기.YmdValue = ""
        Me.Tool검사의사하반기.DoctorName = ""
        Me.Tool검사의사하반기.DoctorNumber = ""
        Me.Tool판정의사하반기.DoctorName = ""
        Me.Tool판정의사하반기.DoctorNumber = ""
        Me.Tool판정의사하반기.DoctorJumin = ""
        Me.Tool소견하반기1.CmbValue1 = ""
        Me.Tool소견하반기1.CmbValue2 = ""
        Me.Tool소견하반기1.Value1 = ""
        Me.Tool소견하반기1.CmbValue3 = ""
        Me.Tool소견하반기1.Value2 = ""
        Me.Tool초음파하반기.CmbValue1 = ""
        Me.Tool초음파하반기.CmbValue2 = ""
        Me.Tool초음파하반기.CmbValue3 = ""
        Me.Tool초음파하반기.CmbValue4 = ""
        Me.Tool초음파하반기.CmbValue5 = ""
        Me.Tool초음파하반기.CmbValue6 = ""
        Me.Tool초음파하반기.CmbValue7 = ""

        ' 판정구분 초기화
        Me.ToolPanJeungGubun하반기.CmbValue1 = ""
        ' 판정내용초기화
        Me.ToolPanJeungGubun하반기.TextValue = ""

        Me.ToolAdvisory하반기.Value = ""
    End Sub

#End Region

#Region "상수 설정 리스트"
    ''' <summary>
    ''' Collects the seven 상반기 ultrasound combo editors in cmb1 to cmb7 order. The new list replaces
    ''' the one created by the field initializer.
    ''' </summary>
    Private Sub AddComboCheckUpList()
        ComboBoxUpValues = New List(Of ComboBoxEdit) From {
            Me.Tool초음파상반기.cmb1,
            Me.Tool초음파상반기.cmb2,
            Me.Tool초음파상반기.cmb3,
            Me.Tool초음파상반기.cmb4,
            Me.Tool초음파상반기.cmb5,
            Me.Tool초음파상반기.cmb6,
            Me.Tool초음파상반기.cmb7
        }

    End Sub
    ''' <summary>
    ''' Collects the seven 하반기 ultrasound combo editors in the same cmb1 to cmb7 order as the 상반기
    ''' list.
    ''' </summary>
    Private Sub AddComboCheckUnList()
        ComboBoxUnValues = New List(Of ComboBoxEdit) From {
            Me.Tool초음파하반기.cmb1,
            Me.Tool초음파하반기.cmb2,
            Me.Tool초음파하반기.cmb3,
            Me.Tool초음파하반기.cmb4,
            Me.Tool초음파하반기.cmb5,
            Me.Tool초음파하반기.cmb6,
            Me.Tool초음파하반기.cmb7
        }

    End Sub

#End Region

#Region "체크박스 활성화 처리"
    ''' <summary>
    ''' Disabling first calls ChkUpClear1 and only then turns off the panel and its eight boxes.
    ''' Enabling skips the clear, so existing ticks stay as they were. TabStop follows Enabled, so
    ''' keyboard navigation skips the panel while it is off.
    ''' </summary>
    Private Sub IsCheckUpEnabled1(isEnabled As Boolean)
        If Not isEnabled Then
            ChkUpClear1()
        End If
        Me.StackPanel7.Enabled = isEnabled
        Me.StackPanel7.TabStop = isEnabled

        Me.chkUp1_1.Enabled = isEnabled
        Me.chkUp1_2.Enabled = isEnabled
        Me.chkUp1_3.Enabled = isEnabled
        Me.chkUp1_4.Enabled = isEnabled
        Me.chkUp1_5.Enabled = isEnabled
        Me.chkUp1_6.Enabled = isEnabled
        Me.chkUp1_7.Enabled = isEnabled
        Me.chkUp1_8.Enabled = isEnabled

    End Sub
    ''' <summary>
    ''' The 하반기 twin of IsCheckUpEnabled1. Disabling calls ChkUnClear1 before StackPanel10 and its
    ''' eight boxes are turned off, and enabling keeps the current values.
    ''' </summary>
    Private Sub IsCheckUnEnabled1(isEnabled As Boolean)
        If Not isEnabled Then
            ChkUnClear1()
        End If
        Me.StackPanel10.Enabled = isEnabled
        Me.StackPanel10.TabStop = isEnabled

        Me.chkUn1_1.Enabled = isEnabled
        Me.chkUn1_2.Enabled = isEnabled
        Me.chkUn1_3.Enabled = isEnabled
        Me.chkUn1_4.Enabled = isEnabled
        Me.chkUn1_5.Enabled = isEnabled
        Me.chkUn1_6.Enabled = isEnabled
        Me.chkUn1_7.Enabled = isEnabled
        Me.chkUn1_8.Enabled = isEnabled
    End Sub
    ''' <summary>
    ''' Covers the second 상반기 check group together with the three lesion size boxes, which are
    ''' enabled and disabled with it. Disabling calls ChkUpClear2 first, and enabling leaves current
    ''' values in place.
    ''' </summary>
    Private Sub IsCheckUpEnabled2(isEnabled As Boolean)
        If Not isEnabled Then
            ChkUpClear2()
        End If
        Me.StackPanel9.Enabled = isEnabled
        Me.StackPanel9.TabStop = isEnabled
        Me.chkUp2_1.Enabled = isEnabled
        Me.chkUp2_2.Enabled = isEnabled
        Me.chkUp2_3.Enabled = isEnabled
        Me.chkUp2_4.Enabled = isEnabled
        Me.chkUp2_5.Enabled = isEnabled
        Me.chkUp2_6.Enabled = isEnabled
        Me.chkUp2_7.Enabled = isEnabled
        Me.chkUp2_8.Enabled = isEnabled
        Me.txtUp2_1.Enabled = isEnabled
        Me.txtUp2_2.Enabled = isEnabled
        Me.txtUp2_3.Enabled = isEnabled

    End Sub


#End Region

End Class
