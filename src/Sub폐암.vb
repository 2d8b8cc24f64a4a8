Imports tallaLia.Models

''' <summary>
''' 폐암(CT) screen, sibling of Sub위암/Sub간암/Sub대장암. Edits go to the controller through SetPye;
''' the controller raises OnPyeLoaded/OnPyeValidate/OnPyeClear back.
''' </summary>
Public Class Sub폐암
    Implements ICancerView, ISub폐암

    ''' <summary>
    ''' Set once by SetController. Every edit handler calls it once _isLoaded is True, so
    ''' SetController must run before the user can change a field after Load.
    ''' </summary>
    Private _cont As CancerController
    ''' <summary>
    ''' Set only in the Load handler and never cleared again. Change events raised while the
    ''' designer builds and fills the controls are ignored, and only later edits reach the
    ''' controller.
    ''' </summary>
    Private _isLoaded As Boolean = False

    ''' <summary>
    ''' Handing the form to SetFocusBorderColorEvents must follow InitializeComponent, because
    ''' InitializeComponent is what creates the child controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        DrawModule.SetFocusBorderColorEvents(Me)
    End Sub

    ''' <summary>
    ''' Tells which page is showing by comparing page names.
    ''' </summary>
    Public ReadOnly Property SelPage As Sub폐암SelPage Implements ISub폐암.SelPage
        Get
            ' Any page other than TabCT, including none matching, reports 상담.
            If Tab폐암.SelectedPage.Name = TabCT.Name Then Return Sub폐암SelPage.CT
            Return Sub폐암SelPage.상담
        End Get
    End Property

    ''' <summary>
    ''' Call this once per view. Each call adds the three handlers again without removing earlier
    ''' ones, so a repeat call would make every controller event run its handler twice.
    ''' </summary>
    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        _cont = controller
        AddHandler _cont.OnPyeLoaded, AddressOf HandlePyeLoaded
        AddHandler _cont.OnPyeValidate, AddressOf HandleValidate
        AddHandler _cont.OnPyeClear, AddressOf HandlePyeClear
    End Sub

    ''' <summary>
    ''' From this point the edit handlers forward changes to the controller.
    ''' </summary>
    Private Sub Sub폐암_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Status 0 means no record (no tab image); 20 and above is submitted; 40 locks the screen.
    ''' </summary>
    Public Sub IsTabEnabledCT(status As String, isPageEnabled As Boolean)
        ' ParseInteger runs on the same status three times, once per test. With "20", isSubmitted
        ' is True, isJaTarget is False and the tab image shows as submitted. With "40", both are
        ' True and the three panels below are disabled.
        Dim isSubmitted = ParseInteger(status) >= 20
        Dim isJaTarget = ParseInteger(status) = 40
        ' A status of 0 clears the tab image instead of showing the unsubmitted image, so no
        ' record and not yet submitted look different on the tab.
        If ParseInteger(status) = 0 Then ClearNavTabImage(TabCT) Else ChangeNavTabImage(TabCT, isSubmitted)
        ' Whether the CT page can be used is the caller's choice. The panel locks come only from
        ' status 40.
        Me.TabCT.Enabled = isPageEnabled
        Me.pnlCT.Enabled = Not isJaTarget
        Me.pnl상담.Enabled = Not isJaTarget
        Me.spnlTop.Enabled = Not isJaTarget
        ' The CT page is always brought forward, whatever page was showing before.
        Me.Tab폐암.SelectedPage = Me.TabCT
    End Sub

#Region "Controller events"
    ''' <summary>
    ''' Handles the controller's OnPyeLoaded event. It fills the fields first and then loads the
    ''' claim tool for the same record, keyed by its Eiauto.
    ''' </summary>
    Private Sub HandlePyeLoaded(pye As ExamPyeModel, cancerInfo As ExamCancerInfoModel)
        ShowPye(pye, cancerInfo)
        Me.ToolClaim.LoadClaim(pye.Eiauto, "D7", "09")
    End Sub

    ''' <summary>
    ''' Copies one record into every control. The fee and its priority check come from cancerInfo,
    ''' and everything else comes from pye. _isLoaded stays True during these assignments, so if a
    ''' tool raises its change event for a value set in code, that value travels back through
    ''' SetPye.
    ''' </summary>
    Private Sub ShowPye(pye As ExamPyeModel, cancerInfo As ExamCancerInfoModel)
        Me.ToolFee.CmbValue = cancerInfo.PyeFee
        Me.ToolFee.ChkValue1 = cancerInfo.PyePrior
        Me.Tool검진장소.CmbValue = pye.Place
        Me.Tool검진일자.YmdValue = pye.Ymd
        Me.Tool판정일자.YmdValue = pye.Panymd
        Me.ToolPwd.CmbValue = pye.Pwd
        Me.Tool판정의사.DoctorName = pye.Doctor
        Me.Tool판정의사.DoctorNumber = pye.Meonheo
        Me.Tool판정의사.DoctorJumin = pye.Jumin
        Me.Tool판독의사.DoctorName = pye.Pandoctor
        Me.Tool판독의사.DoctorNumber = pye.Panmeonheo
        Me.Tool판독의사.DoctorJumin = pye.Panjumin
        Me.Tool검사방법.CmbValue = pye.Method
        ' Dose and nodule sizes are Decimal? and pass through DecText, so Nothing and 0 both show
        ' as an empty box. When edited, the box text is sent as typed (see
        ' txtCt_EditValueChanged).
        Me.txtCt.Text = DecText(pye.Ct)
        Me.Tool이전CT.CmbValue = pye.Prevct
        Me.txtPrevYear.Text = pye.Prevyear
        Me.txtPrevMonth.Text = pye.Prevmonth
        ' The six rows are filled in the order ToolPye1 to ToolPye6. ErrorControl and
        ' ToolPye_Changed rely on the same order when they map a row to its field numbers 1 to 6.
        LoadNodule(ToolPye1, pye.Yumu1, pye.Position1, pye.Point1, pye.Seongsang1, pye.Size1, pye.Sizemm1, pye.Gumsa1, pye.GumsaStatus1)
        LoadNodule(ToolPye2, pye.Yumu2, pye.Position2, pye.Point2, pye.Seongsang2, pye.Size2, pye.Sizemm2, pye.Gumsa2, pye.GumsaStatus2)
        LoadNodule(ToolPye3, pye.Yumu3, pye.Position3, pye.Point3, pye.Seongsang3, pye.Size3, pye.Sizemm3, pye.Gumsa3, pye.GumsaStatus3)
        LoadNodule(ToolPye4, pye.Yumu4, pye.Position4, pye.Point4, pye.Seongsang4, pye.Size4, pye.Sizemm4, pye.Gumsa4, pye.GumsaStatus4)
        LoadNodule(ToolPye5, pye.Yumu5, pye.Position5, pye.Point5, pye.Seongsang5, pye.Size5, pye.Sizemm5, pye.Gumsa5, pye.GumsaStatus5)
        LoadNodule(ToolPye6, pye.Yumu6, pye.Position6, pye.Point6, pye.Seongsang6, pye.Size6, pye.Sizemm6, pye.Gumsa6, pye.GumsaStatus6)
        ' The airway nodule tool takes its seventeen values here, the same set ToolGido_Changed
        ' sends back in one call.
        With Me.ToolGido
            .유무 = pye.Gidoyumu
            .위치 = pye.Gidoposition
            .분류 = pye.Gidobunlyu
            .추적검사소견 = pye.Gidogumsa
            .폐암시사소견 = pye.GidoSisa
            .폐암시사소견Text = pye.GidoSisatext
            .의미있는소견1 = pye.Gidochk1
            .의미있는소견2 = pye.Gidochk2
            .의미있는소견3 = pye.Gidochk3
            .의미있는소견4 = pye.Gidochk4
            .의미있는소견5 = pye.Gidochk5
            .의미있는소견6 = pye.Gidochk6
            .의미있는소견7 = pye.Gidochk7
            .의미있는소견8 = pye.Gidochk8
            .의미있는소견9 = pye.Gidochk9
            .의미있는소견Text = pye.Gidochk9text
            .비활동성폐결핵 = pye.Gidobihack
        End With
        Me.Tool판정구분.CmbValue = pye.Pangubun
        Me.Tool판정단위.CmbValue = pye.Pankind
        ' The stored flag goes through SetChk on the way in. Kita6_Changed turns it back with
        ' GetChk, so both directions share one encoding.
        Me.chkKita6.Checked = ConvertModule.SetChk(pye.Kitachk6)
        Me.txtKita6.Text = pye.Kitachk6text
        Me.ToolAdvisory판정.Value = pye.Panmemo
        Me.ToolAdvisory폐결절.Value = pye.Kitamemo
        Me.Tool상담장소.CmbValue = pye.SangdamPlace
        Me.Tool상담일자.YmdValue = pye.SangdamYmd
        Me.Tool상담의사.DoctorName = pye.SangdamDoctor
        Me.Tool상담의사.DoctorNumber = pye.SangdamMeonheo
        Me.Tool상담의사.DoctorJumin = pye.SangdamJumin
        Me.ToolAdvisory상담.Value = pye.Sangdam
        Me.ToolAdvisory금연상담.Value = pye.Geumsang
        ' The smoking checklist takes its twenty-one values here, the same set
        ' CancerSmokingCheckList1_Changed sends back in one call.
        With Me.CancerSmokingCheckList1
            .흡연여부 = pye.Smokingyumu
            .금연기간Year = pye.Smokingyear
            .금연기간Month = pye.SmokingMonth
            .상담여부 = pye.Sangdamyumu
            .상담시간 = pye.Sangdamtime
            .처방여부 = pye.Rxyumu
            .처방종류1 = pye.Rxchk1
            .처방종류2 = pye.Rxchk2
            .처방종류3 = pye.Rxchk3
            .처방종류4 = pye.Rxchk4
            .처방종류기타 = pye.Rxchk5
            .처방종류기타Text = pye.Rxchk5text
            .제공여부 = pye.Jegongyumu
            .연계여부 = pye.Yeongyeyumu
            .연계기관1 = pye.Gigwanchk1
            .연계기관2 = pye.Gigwanchk2
            .연계기관3 = pye.Gigwanchk3
            .연계기관4 = pye.Gigwanchk4
            .연계기관5 = pye.Gigwanchk5
            .연계기관기타 = pye.Gigwanchk6
            .연계기관기타Text = pye.Gigwanchk6text
        End With
    End Sub

    ''' <summary>
    ''' Loads one nodule row. The parameter order follows the row's eight fields, which is also the
    ''' order ErrorControl uses for the eight error codes of a nodule.
    ''' </summary>
    Private Sub LoadNodule(tool As CancerPyeTool, yumu As String, position As String, point As String, seongsang As String,
                           size As Decimal?, sizemm As Decimal?, gumsa As String, gumsaStatus As String)
        tool.유무 = yumu
        tool.위치 = position
        tool.특징 = point
        tool.성상 = seongsang
        ' Both sizes are shown through DecText, so a size of 0 cannot be told apart from a missing
        ' one on screen.
        tool.크기 = DecText(size)
        tool.크기mm = DecText(sizemm)
        tool.추적검사소견1 = gumsa
        tool.추적검사소견2 = gumsaStatus
    End Sub

    ''' <summary>
    ''' A missing or zero decimal shows as an empty box.
    ''' </summary>
    Private Function DecText(value As Decimal?) As String
        ' For example, 1.5 shows as "1.5", while 0 or Nothing shows as "".
        Return If(value.HasValue AndAlso value.Value <> 0, value.Value.ToString(), "")
    End Function

    ''' <summary>
    ''' Rethrows the first failed rule with the control to focus, after showing the page that holds it.
    ''' </summary>
    Private Sub HandleValidate(pye As ExamPyeModel, cancerInfo As ExamCancerInfoModel)
        ' Handles the controller's OnPyeValidate event. Only CancerException is turned into a
        ' focus target here; any other exception passes up unchanged.
        Try
            ' The cancer-info rules run before the record's own rules, so a failure there is
            ' reported first and pye.Validate is not reached.
            cancerInfo.PyeValidate(pye.Eiauto, pye.Ymd, cancerInfo)
            pye.Validate()
        Catch ex As CancerException
            ' The error code is cast to PyeEErrorType, so this assumes every CancerException
            ' thrown by these two checks carries a code from that enum.
            Dim ctrl = ErrorControl(CType(ex.ErrorType, CancerException.PyeEErrorType))
            ' Control.Contains checks descendants at any depth. A target anywhere inside pnl상담
            ' opens the 상담 page, and every other target opens the CT page, so the control is
            ' visible before it is focused.
            Me.Tab폐암.SelectedPage = If(Me.pnl상담.Contains(ctrl), Me.Tab상담, Me.TabCT)
            ' The exception returned by SetControl is thrown, carrying the control to focus.
            Throw ex.SetControl(ctrl)
        End Try
    End Sub

    ''' <summary>
    ''' Maps an error code to the control that should take focus. The forty-eight nodule codes are
    ''' resolved by arithmetic, and every other code is matched by name.
    ''' </summary>
    Private Function ErrorControl(type As CancerException.PyeEErrorType) As Control
        ' The range test depends on the nodule codes being contiguous, from 폐결절소견유무1 to
        ' 폐결절소견추적검사상태6: six rows of eight codes, forty-eight in all.
        If type >= CancerException.PyeEErrorType.폐결절소견유무1 AndAlso type <= CancerException.PyeEErrorType.폐결절소견추적검사상태6 Then
            ' Eight codes per nodule, in the order 유무, 위치, 특징, 성상, 크기, 크기mm, 추적검사, 추적검사상태.
            Dim index = type - CancerException.PyeEErrorType.폐결절소견유무1
            ' Dividing the offset by 8 picks the row. For the code eleven past 폐결절소견유무1, index is
            ' 11, and 11 \ 8 = 1 gives ToolPye2.
            Dim tool = {ToolPye1, ToolPye2, ToolPye3, ToolPye4, ToolPye5, ToolPye6}(index \ 8)
            ' The remainder picks the field within the row. For index 11, 11 Mod 8 = 3 gives
            ' Tool성상.cmb, the fourth field. The first element is cast to Control so the array is
            ' typed as Control.
            Return {CType(tool.Tool유무.cmb, Control), tool.Tool위치.cmb, tool.Tool특징.cmb, tool.Tool성상.cmb,
                    tool.txtSize, tool.txtmm, tool.Tool추적검사소견.cmb1, tool.Tool추적검사소견.cmb2}(index Mod 8)
        End If
        Select Case type
            Case CancerException.PyeEErrorType.상담료 : Return ToolFee.cmbvalue1
            Case CancerException.PyeEErrorType.검진장소 : Return Tool검진장소.cmb
            Case CancerException.PyeEErrorType.검진일자 : Return Tool검진일자.Ymd
            ' Each doctor picker has three codes (name, licence number and resident number), and
            ' all three focus its search button.
            Case CancerException.PyeEErrorType.판독의사이름, CancerException.PyeEErrorType.판독의사면허번호,
                 CancerException.PyeEErrorType.판독의사주민번호 : Return Tool판독의사.btnsearch
            Case CancerException.PyeEErrorType.검사방법 : Return Tool검사방법.cmb
            Case CancerException.PyeEErrorType.판정일자 : Return Tool판정일자.Ymd
            Case CancerException.PyeEErrorType.판정의사이름, CancerException.PyeEErrorType.판정의사면허번호,
                 CancerException.PyeEErrorType.판정의사주민번호 : Return Tool판정의사.btnsearch
            Case CancerException.PyeEErrorType.선량 : Return txtCt
            Case CancerException.PyeEErrorType.이전CT유무 : Return Tool이전CT.cmb
            Case CancerException.PyeEErrorType.이전CT년도 : Return txtPrevYear
            Case CancerException.PyeEErrorType.이전CT월 : Return txtPrevMonth
            Case CancerException.PyeEErrorType.기도결절유무 : Return ToolGido.Tool유무.cmb
            Case CancerException.PyeEErrorType.기도결절위치 : Return ToolGido.txt위치
            Case CancerException.PyeEErrorType.기도결절분류 : Return ToolGido.Tool분류.cmb
            Case CancerException.PyeEErrorType.기도결절검사소견 : Return ToolGido.Tool추적검사소견.cmb
            Case CancerException.PyeEErrorType.폐암시사소견 : Return ToolGido.Tool폐암시사소견.cmb1
            Case CancerException.PyeEErrorType.폐암시사소견Text : Return ToolGido.Tool폐암시사소견.txtValue
            Case CancerException.PyeEErrorType.의미있는소견기타Text : Return ToolGido.Tool의미있는소견.txtValue
            Case CancerException.PyeEErrorType.비활동성폐결핵 : Return ToolGido.Tool비활동성폐결핵.cmb
            Case CancerException.PyeEErrorType.판정구분 : Return Tool판정구분.cmb
            Case CancerException.PyeEErrorType.판정단위 : Return Tool판정단위.cmb
            Case CancerException.PyeEErrorType.판정기타 : Return chkKita6
            Case CancerException.PyeEErrorType.판정기타Text : Return txtKita6
            Case CancerException.PyeEErrorType.판정권고사항 : Return ToolAdvisory판정.txtValue
            Case CancerException.PyeEErrorType.폐결절권고사항 : Return ToolAdvisory폐결절.txtValue
            Case CancerException.PyeEErrorType.상담장소 : Return Tool상담장소.cmb
            Case CancerException.PyeEErrorType.상담일자 : Return Tool상담일자.Ymd
            Case CancerException.PyeEErrorType.상담의사이름, CancerException.PyeEErrorType.상담의사면허번호,
                 CancerException.PyeEErrorType.상담의사주민번호 : Return Tool상담의사.btnsearch
            Case CancerException.PyeEErrorType.폐암상담내용 : Return ToolAdvisory상담.txtValue
            Case CancerException.PyeEErrorType.금연상담내용 : Return ToolAdvisory금연상담.txtValue
            Case CancerException.PyeEErrorType.흡연여부 : Return CancerSmokingCheckList1.Tool흡연여부.cmb
            Case CancerException.PyeEErrorType.금연기간년도 : Return CancerSmokingCheckList1.txtskYear
            Case CancerException.PyeEErrorType.금연기간개월 : Return CancerSmokingCheckList1.txtskMonth
            Case CancerException.PyeEErrorType.상담여부 : Return CancerSmokingCheckList1.Tool상담여부.cmb
            Case CancerException.PyeEErrorType.상담시간 : Return CancerSmokingCheckList1.Tool상담시간.cmb
            Case CancerException.PyeEErrorType.처방여부 : Return CancerSmokingCheckList1.Tool처방여부.cmb
            Case CancerException.PyeEErrorType.처방종류기타Text : Return CancerSmokingCheckList1.Tool처방의종류.txtValue
            Case CancerException.PyeEErrorType.제공여부 : Return CancerSmokingCheckList1.Tool제공여부.cmb
            Case CancerException.PyeEErrorType.연계여부 : Return CancerSmokingCheckList1.Tool연계여부.cmb
            ' Any code not listed above falls here and focuses the linked-institution text box.
            ' That includes the prescription and institution check-box codes, and any code added
            ' to the enum later.
            Case Else : Return CancerSmokingCheckList1.Tool연계기관.txtValue
        End Select
    End Function

    ''' <summary>
    ''' Enabled states are restored before the values are reset, so a screen locked by status 40 is
    ''' editable again after a clear.
    ''' </summary>
    Private Sub HandlePyeClear()
        ' Handles the controller's OnPyeClear event. The tab image is cleared as for status 0, and
        ' the CT page is brought forward.
        ClearNavTabImage(TabCT)
        Me.Tab폐암.SelectedPage = Me.TabCT
        ' Undoes both kinds of lock IsTabEnabledCT can apply: the page flag and the three panels
        ' disabled by status 40.
        Me.TabCT.Enabled = True
        Me.pnlCT.Enabled = True
        Me.pnl상담.Enabled = True
        Me.spnlTop.Enabled = True

        ' A blank model shows every field empty.
        ShowPye(New ExamPyeModel, New ExamCancerInfoModel)
        ' The claim tool is cleared separately, because ShowPye does not touch it.
        Me.ToolClaim.Clear()
    End Sub
#End Region

#Region "Edits to the controller"
    ''' <summary>
    ''' Each handler below forwards only when _isLoaded is True, and passes just the named SetPye
    ''' arguments for its own control.
    ''' </summary>
    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        ' Only the fee combo's value is sent here; its priority check has its own handler below.
        If _isLoaded Then _cont.SetPye(fee:=ToolFee.CmbValue)
    End Sub

    Private Sub ToolFee_CheckEditCheckChanged(sender As Object, e As EventArgs) Handles ToolFee.CheckEditCheckChanged
        If _isLoaded Then _cont.SetPye(prior:=ToolFee.ChkValue1)
    End Sub

    Private Sub Tool검진장소_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(place:=Tool검진장소.CmbValue)
    End Sub

    Private Sub Tool검진일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자.YmdEditValueChanged
        If _isLoaded Then _cont.SetPye(ymd:=Tool검진일자.YmdValue)
    End Sub

    Private Sub Tool판정일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자.YmdEditValueChanged
        If _isLoaded Then _cont.SetPye(panymd:=Tool판정일자.YmdValue)
    End Sub

    Private Sub ToolPwd_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolPwd.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(pwd:=ToolPwd.CmbValue)
    End Sub

    Private Sub Tool판정의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정의사.ChangedTextValueChanged
        ' The doctor's name, licence number and resident number are always sent together, so a
        ' change in any one of them resends all three.
        If _isLoaded Then _cont.SetPye(doctor:=Tool판정의사.DoctorName, meonheo:=Tool판정의사.DoctorNumber, jumin:=Tool판정의사.DoctorJumin)
    End Sub

    Private Sub Tool판독의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판독의사.ChangedTextValueChanged
        If _isLoaded Then _cont.SetPye(pandoctor:=Tool판독의사.DoctorName, panmeonheo:=Tool판독의사.DoctorNumber, panjumin:=Tool판독의사.DoctorJumin)
    End Sub

    Private Sub Tool검사방법_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검사방법.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(method:=Tool검사방법.CmbValue)
    End Sub

    Private Sub txtCt_EditValueChanged(sender As Object, e As EventArgs) Handles txtCt.EditValueChanged
        ' Sends the raw text rather than a number, so whatever the box holds, including "", goes
        ' to the controller.
        If _isLoaded Then _cont.SetPye(ct:=txtCt.Text)
    End Sub

    Private Sub Tool이전CT_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool이전CT.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(prevct:=Tool이전CT.CmbValue)
    End Sub

    ''' <summary>
    ''' Year and month share one handler.
    ''' </summary>
    Private Sub txtPrev_EditValueChanged(sender As Object, e As EventArgs) Handles txtPrevYear.EditValueChanged, txtPrevMonth.EditValueChanged
        ' Both boxes are sent on every edit to either one, so the controller always gets the pair
        ' as the screen shows it.
        If _isLoaded Then _cont.SetPye(prevyear:=txtPrevYear.Text, prevmonth:=txtPrevMonth.Text)
    End Sub

    ''' <summary>
    ''' Any edit in a nodule row sends that whole row.
    ''' </summary>
    Private Sub ToolPye_Changed(sender As Object, e As EventArgs) Handles _
        ToolPye1.Cmb유무ChangedEditValue, ToolPye1.Cmb위치ChangedEditValue, ToolPye1.Cmb특징ChangedEditValue, ToolPye1.Cmb성상ChangedEditValue,
        ToolPye1.Cmb추적검사소견1ChangedEditValue, ToolPye1.Cmb추적검사소견2ChangedEditValue, ToolPye1.크기TextChangedEditValue, ToolPye1.크기mmTextChangedEditValue,
        ToolPye2.Cmb유무ChangedEditValue, ToolPye2.Cmb위치ChangedEditValue, ToolPye2.Cmb특징ChangedEditValue, ToolPye2.Cmb성상ChangedEditValue,
        ToolPye2.Cmb추적검사소견1ChangedEditValue, ToolPye2.Cmb추적검사소견2ChangedEditValue, ToolPye2.크기TextChangedEditValue, ToolPye2.크기mmTextChangedEditValue,
        ToolPye3.Cmb유무ChangedEditValue, ToolPye3.Cmb위치ChangedEditValue, ToolPye3.Cmb특징ChangedEditValue, ToolPye3.Cmb성상ChangedEditValue,
        ToolPye3.Cmb추적검사소견1ChangedEditValue, ToolPye3.Cmb추적검사소견2ChangedEditValue, ToolPye3.크기TextChangedEditValue, ToolPye3.크기mmTextChangedEditValue,
        ToolPye4.Cmb유무ChangedEditValue, ToolPye4.Cmb위치ChangedEditValue, ToolPye4.Cmb특징ChangedEditValue, ToolPye4.Cmb성상ChangedEditValue,
        ToolPye4.Cmb추적검사소견1ChangedEditValue, ToolPye4.Cmb추적검사소견2ChangedEditValue, ToolPye4.크기TextChangedEditValue, ToolPye4.크기mmTextChangedEditValue,
        ToolPye5.Cmb유무ChangedEditValue, ToolPye5.Cmb위치ChangedEditValue, ToolPye5.Cmb특징ChangedEditValue, ToolPye5.Cmb성상ChangedEditValue,
        ToolPye5.Cmb추적검사소견1ChangedEditValue, ToolPye5.Cmb추적검사소견2ChangedEditValue, ToolPye5.크기TextChangedEditValue, ToolPye5.크기mmTextChangedEditValue,
        ToolPye6.Cmb유무ChangedEditValue, ToolPye6.Cmb위치ChangedEditValue, ToolPye6.Cmb특징ChangedEditValue, ToolPye6.Cmb성상ChangedEditValue,
        ToolPye6.Cmb추적검사소견1ChangedEditValue, ToolPye6.Cmb추적검사소견2ChangedEditValue, ToolPye6.크기TextChangedEditValue, ToolPye6.크기mmTextChangedEditValue
        ' Edits made before Load are ignored, like every other handler here.
        If Not _isLoaded Then Return
        ' The row passes its inner editor on as sender.
        Dim t = ToolOf(Of CancerPyeTool)(sender)
        ' Rows are matched by reference against the six row fields. If t matches none of them,
        ' nothing is sent. The matched row's eight values go out with the argument names numbered
        ' for that row.
        Select Case True
            Case t Is ToolPye1 : _cont.SetPye(yumu1:=t.유무, position1:=t.위치, point1:=t.특징, seongsang1:=t.성상, size1:=t.크기, sizemm1:=t.크기mm, gumsa1:=t.추적검사소견1, gumsastatus1:=t.추적검사소견2)
            Case t Is ToolPye2 : _cont.SetPye(yumu2:=t.유무, position2:=t.위치, point2:=t.특징, seongsang2:=t.성상, size2:=t.크기, sizemm2:=t.크기mm, gumsa2:=t.추적검사소견1, gumsastatus2:=t.추적검사소견2)
            Case t Is ToolPye3 : _cont.SetPye(yumu3:=t.유무, position3:=t.위치, point3:=t.특징, seongsang3:=t.성상, size3:=t.크기, sizemm3:=t.크기mm, gumsa3:=t.추적검사소견1, gumsastatus3:=t.추적검사소견2)
            Case t Is ToolPye4 : _cont.SetPye(yumu4:=t.유무, position4:=t.위치, point4:=t.특징, seongsang4:=t.성상, size4:=t.크기, sizemm4:=t.크기mm, gumsa4:=t.추적검사소견1, gumsastatus4:=t.추적검사소견2)
            Case t Is ToolPye5 : _cont.SetPye(yumu5:=t.유무, position5:=t.위치, point5:=t.특징, seongsang5:=t.성상, size5:=t.크기, sizemm5:=t.크기mm, gumsa5:=t.추적검사소견1, gumsastatus5:=t.추적검사소견2)
            Case t Is ToolPye6 : _cont.SetPye(yumu6:=t.유무, position6:=t.위치, point6:=t.특징, seongsang6:=t.성상, size6:=t.크기, sizemm6:=t.크기mm, gumsa6:=t.추적검사소견1, gumsastatus6:=t.추적검사소견2)
        End Select
    End Sub

    Private Sub ToolGido_Changed(sender As Object, e As EventArgs) Handles ToolGido.Text위치ChangedEditValue, ToolGido.Cmb유무ChangedEditValue,
        ToolGido.Cmb분류ChangedEditValue, ToolGido.Cmb추적검사소견ChangedEditValue, ToolGido.Cmb폐암시사소견ChangedEditValue,
        ToolGido.Chk의미있는소견1ChangedEditValue, ToolGido.Chk의미있는소견2ChangedEditValue, ToolGido.Chk의미있는소견3ChangedEditValue,
        ToolGido.Chk의미있는소견4ChangedEditValue, ToolGido.Chk의미있는소견5ChangedEditValue, ToolGido.Chk의미있는소견6ChangedEditValue,
        ToolGido.Chk의미있는소견7ChangedEditValue, ToolGido.Chk의미있는소견8ChangedEditValue, ToolGido.Chk의미있는소견9ChangedEditValue,
        ToolGido.Text의미있는소견9ChangedEditValue, ToolGido.Text폐암시사소견ChangedEditValue, ToolGido.Cmb비활동성폐결핵ChangedEditValue
        ' Whatever airway field changed, all seventeen values are sent, so the controller never
        ' holds a mix of old and new airway fields.
        If Not _isLoaded Then Return
        With ToolGido
            _cont.SetPye(gidoyumu:=.유무, gidoposition:=.위치, gidobunlyu:=.분류, gidogumsa:=.추적검사소견, gidosisa:=.폐암시사소견,
                         gidoSisatext:=.폐암시사소견Text, gidochk1:=.의미있는소견1, gidochk2:=.의미있는소견2, gidochk3:=.의미있는소견3,
                         gidochk4:=.의미있는소견4, gidochk5:=.의미있는소견5, gidochk6:=.의미있는소견6, gidochk7:=.의미있는소견7,
                         gidochk8:=.의미있는소견8, gidochk9:=.의미있는소견9, gidochk9text:=.의미있는소견Text, gidobihack:=.비활동성폐결핵)
        End With
    End Sub

    ''' <summary>
    ''' Both result combos are sent together whenever either one changes.
    ''' </summary>
    Private Sub Tool판정_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판정구분.ChangedCmbValue, Tool판정단위.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(pangubun:=Tool판정구분.CmbValue, pankind:=Tool판정단위.CmbValue)
    End Sub

    Private Sub Kita6_Changed(sender As Object, e As EventArgs) Handles chkKita6.CheckedChanged, txtKita6.EditValueChanged
        ' The check is encoded with GetChk, the inverse of the SetChk used in ShowPye. The text is
        ' sent even when the box is unchecked.
        If _isLoaded Then _cont.SetPye(kitachk6:=ConvertModule.GetChk(chkKita6), kitachk6text:=txtKita6.Text)
    End Sub

    Private Sub ToolAdvisory판정_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory판정.MemoEditValueChanged
        If _isLoaded Then _cont.SetPye(panmemo:=ToolAdvisory판정.Value)
    End Sub

    Private Sub ToolAdvisory폐결절_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory폐결절.MemoEditValueChanged
        If _isLoaded Then _cont.SetPye(kitamemo:=ToolAdvisory폐결절.Value)
    End Sub

    Private Sub Tool상담장소_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool상담장소.ChangedCmbValue
        If _isLoaded Then _cont.SetPye(sangdamPlace:=Tool상담장소.CmbValue)
    End Sub

    Private Sub Tool상담일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool상담일자.YmdEditValueChanged
        If _isLoaded Then _cont.SetPye(sangdamYmd:=Tool상담일자.YmdValue)
    End Sub

    Private Sub Tool상담의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool상담의사.ChangedTextValueChanged
        If _isLoaded Then _cont.SetPye(sangdamDoctor:=Tool상담의사.DoctorName, sangdamMeonheo:=Tool상담의사.DoctorNumber, sangdamJumin:=Tool상담의사.DoctorJumin)
    End Sub

    Private Sub ToolAdvisory상담_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory상담.MemoEditValueChanged
        If _isLoaded Then _cont.SetPye(sangdam:=ToolAdvisory상담.Value)
    End Sub

    Private Sub ToolAdvisory금연상담_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory금연상담.MemoEditValueChanged
        If _isLoaded Then _cont.SetPye(geumsang:=ToolAdvisory금연상담.Value)
    End Sub

    Private Sub CancerSmokingCheckList1_Changed(sender As Object, e As EventArgs) Handles CancerSmokingCheckList1.Cmb흡연여부ChangedEditValue,
        CancerSmokingCheckList1.CmbYearTextChangedEditValue, CancerSmokingCheckList1.CmbMonthTextChangedEditValue,
        CancerSmokingCheckList1.Cmb상담여부ChangedEditValue, CancerSmokingCheckList1.Cmb상담시간ChangedEditValue,
        CancerSmokingCheckList1.Cmb처방여부ChangedEditValue, CancerSmokingCheckList1.Chk비레니클린ChangedEditValue,
        CancerSmokingCheckList1.Chk부프로피온ChangedEditValue, CancerSmokingCheckList1.Chk니코틴패치ChangedEditValue,
        CancerSmokingCheckList1.Chk니코틴껌로젠지ChangedEditValue, CancerSmokingCheckList1.Chk기타ChangedEditValue,
        CancerSmokingCheckList1.Chk기타TextChangedEditValue, CancerSmokingCheckList1.Cmb제공여부ChangedEditValue,
        CancerSmokingCheckList1.Cmb연계여부ChangedEditValue, CancerSmokingCheckList1.Chk병원내금연클리닉ChangedEditValue,
        CancerSmokingCheckList1.Chk타의료기관금연클리닉ChangedEditValue, CancerSmokingCheckList1.Chk보건소금연클리닉ChangedEditValue,
        CancerSmokingCheckList1.Chk금연콜센터ChangedEditValue, CancerSmokingCheckList1.Chk금연캠프ChangedEditValue,
        CancerSmokingCheckList1.Chk연계기관기타ChangedEditValue, CancerSmokingCheckList1.Chk연계기관기타TextChangedEditValue
        ' Any change in the checklist resends all twenty-one smoking, prescription and linkage
        ' values at once.
        If Not _isLoaded Then Return
        With CancerSmokingCheckList1
            _cont.SetPye(smokingyumu:=.흡연여부, Smokingyear:=.금연기간Year, SmokingMonth:=.금연기간Month, sangdamyumu:=.상담여부,
                         sangdamtime:=.상담시간, rxyumu:=.처방여부, rxchk1:=.처방종류1, rxchk2:=.처방종류2, rxchk3:=.처방종류3,
                         rxchk4:=.처방종류4, rxchk5:=.처방종류기타, rxchk5text:=.처방종류기타Text, jegongyumu:=.제공여부,
                         yeongyeyumu:=.연계여부, gigwanchk1:=.연계기관1, gigwanchk2:=.연계기관2, gigwanchk3:=.연계기관3,
                         gigwanchk4:=.연계기관4, gigwanchk5:=.연계기관5, gigwanchk6:=.연계기관기타, gigwanchk6text:=.연계기관기타Text)
        End With
    End Sub
#End Region

End Class
