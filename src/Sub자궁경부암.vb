' Binds an ExamWombModel and its ExamCancerInfoModel to an editing panel driven by a
' CancerController. The controller raises load, clear and validate events that this view handles.
' Load copies model fields into the controls and then loads the claim panel, and clear blanks
' them. Validate runs the model checks and turns a CancerException into a thrown exception tied to
' the control to focus. In the other direction, each control's change event pushes its single
' value back through SetWomb, a 39-argument call where the position picks the field and every
' other slot is Nothing; while SetController has not run, _cont?. skips every push.
Imports System.Windows.Forms
Imports tallaLia.Models
Imports cspModCommon
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

''' <summary>
''' Implements ICancerView so a CancerController can be handed in; the view keeps no model of its
''' own and sees womb and cancerInfo only as event arguments.
''' </summary>
Public Class Sub자궁경부암
    Implements ICancerView
    ''' <summary>
    ''' Stays Nothing until SetController runs; every change handler uses _cont?., so edits made
    ''' before then reach no model.
    ''' </summary>
    Private _cont As CancerController

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent because the controls it works on must already exist.
        SetFocusBorderColorEvents(Me)
    End Sub

    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        ' Handlers are only ever added, never removed, so each call adds another subscription:
        ' calling this twice with the same controller runs each handler twice per event.
        _cont = controller
        AddHandler _cont.OnwombLoaded, AddressOf HandleWombLoaded
        AddHandler _cont.OnWombValidate, AddressOf HandleValidate
        AddHandler _cont.OnwombClear, AddressOf HandleWombClear
    End Sub

    Private Sub HandleValidate(womb As ExamWombModel, cancerInfo As ExamCancerInfoModel)
        Dim tabName = "자궁경부암"
        Try
            ' WombValidate is called on cancerInfo and also receives cancerInfo as its third
            ' argument, with womb's Eiauto key and the same Ymd shown in Tool검진일자; if it throws,
            ' womb.Validate and the message are both skipped.
            cancerInfo.WombValidate(womb.Eiauto, womb.Ymd, cancerInfo)
            womb.Validate()
            ' The confirmation appears only when both checks above return without throwing;
            ' tabName is used nowhere else.
            Msg($"{tabName} 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Catch ex As CancerException
            ' Each handled ErrorType is rethrown as what ex.SetControl returns for one control, so
            ' the catcher upstream gets the error together with the control to point at. Only
            ' CancerException is caught here; any other exception passes straight through.
            Select Case ex.ErrorType
                Case CancerException.WiEErrorType.문제없음
                    Throw ex.SetControl(ToolFee.cmbvalue1)
                Case CancerException.WiEErrorType.검진구분
                    Throw ex.SetControl(Tool검진장소.cmb)
                Case CancerException.WiEErrorType.검진일자
                    Throw ex.SetControl(Tool검진일자.Ymd)
                Case CancerException.WiEErrorType.검진장소
                    Throw ex.SetControl(Tool판정일자.Ymd)
                Case CancerException.WiEErrorType.판정구분
                    Throw ex.SetControl(Tool검체채취.btnsearch)
                ' Several error types share one control: 판정구분 and 판정내용 both point at
                ' Tool검체채취.btnsearch, and 조직, 진단의사 and 진단면허 all point at Tool판정의사.btnsearch.
                Case CancerException.WiEErrorType.판정내용
                    Throw ex.SetControl(Tool검체채취.btnsearch)
                Case CancerException.WiEErrorType.조직
                    Throw ex.SetControl(Tool판정의사.btnsearch)
                Case CancerException.WiEErrorType.진단의사
                    Throw ex.SetControl(Tool판정의사.btnsearch)
                Case CancerException.WiEErrorType.진단면허
                    Throw ex.SetControl(Tool판정의사.btnsearch)
                Case CancerException.WiEErrorType.의사
                    Throw ex.SetControl(Tool병리진단.btnsearch)
                Case CancerException.WiEErrorType.면허
                    Throw ex.SetControl(Tool병리진단.btnsearch)
                ' From here the cases map to controls inside Tool자궁, in the order 검체상태, 자궁경부선상피세포,
                ' 유형별진단 combo and text, 편평상피, 편평상피세포이상, 선상피, 선상피세포이상, 추가소견 combo and text.
                Case CancerException.WiEErrorType.조영제
                    Throw ex.SetControl(Tool자궁.Tool검체상태.cmb)
                Case CancerException.WiEErrorType.검사방법
                    Throw ex.SetControl(Tool자궁.Tool자궁경부선상피세포.cmb)
                Case CancerException.WiEErrorType.PACS요청
                    Throw ex.SetControl(Tool자궁.Tool유형별진단.cmb1)
                Case CancerException.WiEErrorType.판정일자
                    Throw ex.SetControl(Tool자궁.Tool유형별진단.txtValue)
                Case CancerException.WiEErrorType.판정의사
                    Throw ex.SetControl(Tool자궁.Tool편평상피.cmb)
                Case CancerException.WiEErrorType.판정면허
                    Throw ex.SetControl(Tool자궁.Tool편평상피세포이상.cmb)
                Case CancerException.WiEErrorType.판정주민번호
                    Throw ex.SetControl(Tool자궁.Tool선상피.cmb)
                Case CancerException.WiEErrorType.판독의뢰여부
                    Throw ex.SetControl(Tool자궁.Tool선상피세포이상.cmb)
                Case CancerException.WiEErrorType.장애인안전편의관리
                    Throw ex.SetControl(Tool자궁.Tool추가소견.cmb1)
                Case CancerException.WiEErrorType.소견1
                    Throw ex.SetControl(Tool자궁.Tool추가소견.txtValue)

                ' The 소견1_1 to 소견2_1 cases repeat the Tool자궁 mapping above, in the same order, on
                ' Tool중복자궁.
                Case CancerException.WiEErrorType.소견1_1
                    Throw ex.SetControl(Tool중복자궁.Tool검체상태.cmb)
                Case CancerException.WiEErrorType.소견1_2
                    Throw ex.SetControl(Tool중복자궁.Tool자궁경부선상피세포.cmb)
                Case CancerException.WiEErrorType.소견1_3
                    Throw ex.SetControl(Tool중복자궁.Tool유형별진단.cmb1)
                Case CancerException.WiEErrorType.소견1_4
                    Throw ex.SetControl(Tool중복자궁.Tool유형별진단.txtValue)
                Case CancerException.WiEErrorType.소견1_5
                    Throw ex.SetControl(Tool중복자궁.Tool편평상피.cmb)
                Case CancerException.WiEErrorType.소견1_6
                    Throw ex.SetControl(Tool중복자궁.Tool편평상피세포이상.cmb)
                Case CancerException.WiEErrorType.소견1_7
                    Throw ex.SetControl(Tool중복자궁.Tool선상피.cmb)
                Case CancerException.WiEErrorType.소견1_8
                    Throw ex.SetControl(Tool중복자궁.Tool선상피세포이상.cmb)
                Case CancerException.WiEErrorType.소견2
                    Throw ex.SetControl(Tool중복자궁.Tool추가소견.cmb1)
                Case CancerException.WiEErrorType.소견2_1
                    Throw ex.SetControl(Tool중복자궁.Tool추가소견.txtValue)

                Case CancerException.WiEErrorType.소견2_2
                    Throw ex.SetControl(Tool판정구분.cmb1)
                Case CancerException.WiEErrorType.소견2_3
                    Throw ex.SetControl(Tool판정구분.txtValue)
                Case CancerException.WiEErrorType.소견2_4
                    Throw ex.SetControl(ToolAdvisory.txtValue)
                ' An ErrorType with no case lands in this empty branch, so the exception goes no
                ' further, the method returns normally and no confirmation message is shown.
                Case Else
            End Select
        End Try

    End Sub

    ''' <summary>
    ''' Only a status that
    ''' parses to exactly 40 locks the panel; every other value leaves it editable.
    ''' </summary>
    Public Sub IsTabPageEnabled자궁경부암(status As String)
        ' The status is parsed once and the result is applied to all three controls below.
        Dim isFinalized As Boolean = ConvertModule.ParseInteger(status) = 40
        ' Only these three controls are switched here; HandleWombClear turns the same three back
        ' on.
        ToolFee.Enabled = Not isFinalized
        chkPrior.Enabled = Not isFinalized
        pnl자궁경부암.Enabled = Not isFinalized
    End Sub

 
    Private Sub HandleWombClear()
        ' Re-enables what IsTabPageEnabled자궁경부암 may have locked, so a cleared panel stays editable
        ' until that method is called again.
        ToolFee.Enabled = True
        chkPrior.Enabled = True
        pnl자궁경부암.Enabled = True
        ' Every value blanked below is one that HandleWombLoaded fills, in the same order, so a
        ' field added to one method needs its matching line in the other.
        chkPrior.Checked = False
        ToolFee.CmbValue = ""
        ToolPwd.CmbValue = ""
        Tool검진장소.CmbValue = ""
        Tool검진일자.YmdValue = ""
        Tool판정일자.YmdValue = ""
        ' IsEnabledControl treats any value other than "1" as switching Tool중복자궁 off, but that
        ' method is reached only from RadioSelect's change handler, not from here.
        RadioSelect.EditValue = "0"

        Tool검체채취.DoctorName = ""
        Tool검체채취.DoctorNumber = ""
        Tool판정의사.DoctorName = ""
        Tool판정의사.DoctorNumber = ""
        Tool판정의사.DoctorJumin = ""
        Tool병리진단.DoctorName = ""
        Tool병리진단.DoctorNumber = ""

        ' Both groups are blanked field by field through their properties, while IsEnabledControl
        ' uses Tool중복자궁.Clear instead.
        Tool자궁.검체상태 = ""
        Tool자궁.자궁경부선상피세포 = ""
        Tool자궁.유형별진단 = ""
        Tool자궁.유형별진단Text = ""
        Tool자궁.편평상피 = ""
        Tool자궁.편평상피세포이상 = ""
        Tool자궁.선상피 = ""
        Tool자궁.선상피세포이상 = ""
        Tool자궁.추가소견 = ""
        Tool자궁.추가소견Text = ""

        Tool중복자궁.검체상태 = ""
        Tool중복자궁.자궁경부선상피세포 = ""
        Tool중복자궁.유형별진단 = ""
        Tool중복자궁.유형별진단Text = ""
        Tool중복자궁.편평상피 = ""
        Tool중복자궁.편평상피세포이상 = ""
        Tool중복자궁.선상피 = ""
        Tool중복자궁.선상피세포이상 = ""
        Tool중복자궁.추가소견 = ""
        Tool중복자궁.추가소견Text = ""

        Tool판정구분.CmbValue1 = ""
        Tool판정구분.TextValue = ""
        ToolAdvisory.Value = ""
    End Sub

    Private Sub HandleWombLoaded(womb As ExamWombModel, cancerInfo As ExamCancerInfoModel)
        ' The prior checkbox and the fee are read from cancerInfo; every other control in this
        ' method reads from womb.
        chkPrior.Checked = ConvertModule.SetChk(cancerInfo.WombPrior)
        ToolFee.CmbValue = cancerInfo.WombFee
        ToolPwd.CmbValue = womb.Pwd
        Tool검진장소.CmbValue = womb.Place
        Tool검진일자.YmdValue = womb.Ymd
        Tool판정일자.YmdValue = womb.Panymd
        ' womb.Duplicate drives RadioSelect, but whether Tool중복자궁 is enabled follows from
        ' IsEnabledControl, which this method does not call itself.
        RadioSelect.EditValue = womb.Duplicate

        ' Tool판정의사 carries a third value, DoctorJumin, while the other two doctor controls hold
        ' only name and number.
        Tool검체채취.DoctorName = womb.Gdoctor
        Tool검체채취.DoctorNumber = womb.Gmeonheo
        Tool판정의사.DoctorName = womb.Pandoctor
        Tool판정의사.DoctorNumber = womb.Panmeonheo
        Tool판정의사.DoctorJumin = womb.Panjumin
        Tool병리진단.DoctorName = womb.Jdoctor
        Tool병리진단.DoctorNumber = womb.Jmeonheo

        Tool자궁.검체상태 = womb.Samplestatus
        Tool자궁.자궁경부선상피세포 = womb.PresenceCell
        Tool자궁.유형별진단 = womb.Yujindan
        Tool자궁.유형별진단Text = womb.Yujindantext
        Tool자궁.편평상피 = womb.Psangpi
        Tool자궁.편평상피세포이상 = womb.Psangpicell
        Tool자궁.선상피 = womb.Ssangpi
        Tool자궁.선상피세포이상 = womb.Ssangpicell
        Tool자궁.추가소견 = womb.Sogyeon
        Tool자궁.추가소견Text = womb.SogyeonText

        Tool중복자궁.검체상태 = womb.Jsamplestatus
        Tool중복자궁.자궁경부선상피세포 = womb.Jpresencecell
        Tool중복자궁.유형별진단 = womb.Jyujindan
        Tool중복자궁.유형별진단Text = womb.Jyujindantext
        Tool중복자궁.편평상피 = womb.Jpsangpi
        Tool중복자궁.편평상피세포이상 = womb.Jpsangpicell
        Tool중복자궁.선상피 = womb.Jssangpi
        Tool중복자궁.선상피세포이상 = womb.Jssangpicell
        Tool중복자궁.추가소견 = womb.Jsogyeon
        Tool중복자궁.추가소견Text = womb.JsogyeonText

        Tool판정구분.CmbValue1 = womb.Pangubun
        Tool판정구분.TextValue = womb.Pantext
        ToolAdvisory.Value = womb.Memo

        ' Runs last, after every field is set, and is keyed on the same Eiauto that HandleValidate
        ' passes to WombValidate; the two string arguments are fixed here.
        ToolClaim자궁경부암.LoadClaim(womb.Eiauto, "D5", "07")
    End Sub
    ''' <summary>
    ''' Turns True on the Load event and is never reset; only RadioSelect's handler checks it, so
    ''' that handler does nothing until the form has loaded.
    ''' </summary>
    Private _isLoaded As Boolean = False
    Private Sub Sub자궁경부암_Load(sender As Object, e As EventArgs) Handles Me.Load
        _isLoaded = True
    End Sub

    Private Sub IsEnabledControl()
        ' Example: EditValue "1" enables the group; "0", as set by HandleWombClear, calls Clear
        ' and then disables the group and drops it from the tab order.
        Dim isEnabled As Boolean = RadioSelect.EditValue = "1"
        If isEnabled = False Then
            ' Clear runs only on the disable path, so switching back to "1" re-enables the group
            ' empty rather than restoring earlier values.
            Tool중복자궁.Clear()
        End If

        Tool중복자궁.Enabled = isEnabled
        Tool중복자궁.TabStop = isEnabled
    End Sub

    ''' <summary>
    ''' 중복자궁 여부 변경 --> 해당여부 관계없이 값 변경해야...
    ''' </summary>
    Private Sub RadioSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioSelect.SelectedIndexChanged
        ' Without this guard, a RadioSelect change before Load would already run IsEnabledControl
        ' and push to the controller.
        If _isLoaded = False Then Return
        ' Runs before SetWomb, so when the value is not "1" Tool중복자궁 is cleared before the choice
        ' itself is pushed.
        IsEnabledControl()
        ' RadioSelect.EditValue goes in the 16th of the 39 positions.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, RadioSelect.EditValue, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' 판정구분 변경
    ''' </summary>
    Private Sub Tool판정구분_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool판정구분.ChangedCmbValue1
        ' Example: CmbValue1 "6" enables the free-text box; "" or any other code disables it,
        ' without clearing text already typed.
        Dim isEtc = Tool판정구분.CmbValue1 = "6"
        Tool판정구분.TextEnabled = isEtc
        ' The code goes in slot 37, and the next handler sends its text in slot 38, so the two
        ' values are pushed separately.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool판정구분.CmbValue1, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 판정구분 기타 텍스트 변경
    ''' </summary>
    Private Sub Tool판정구분_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정구분.ChangedTextValueChanged
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool판정구분.TextValue, Nothing)
    End Sub

    Private Sub ToolAdvisory_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory.MemoEditValueChanged
        ' Slot 39, the last one, carries the advisory memo that HandleWombLoaded reads from
        ' womb.Memo.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ToolAdvisory.Value)
    End Sub


    Private Sub Tool검진장소_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소.ChangedCmbValue
        ' Slot 5 here; the two dates use slots 3 and 4, and slots 1 and 2 are Nothing in every
        ' call from this panel.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Tool검진장소.CmbValue, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub


    Private Sub Tool검진일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자.YmdEditValueChanged
        _cont?.SetWomb(Nothing, Nothing, Tool검진일자.YmdValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool판정일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자.YmdEditValueChanged
        _cont?.SetWomb(Nothing, Nothing, Nothing, Tool판정일자.YmdValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub
    Private Sub Tool검체채취_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool검체채취.ChangedTextValueChanged
        ' Name and number go together in slots 9 and 10 on any text change, so editing one also
        ' re-sends the other.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool검체채취.DoctorName, Tool검체채취.DoctorNumber,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool판정의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정의사.ChangedTextValueChanged
        ' Slots 13 to 15: this doctor control also sends DoctorJumin, the third value
        ' HandleWombLoaded fills for it.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Tool판정의사.DoctorName, Tool판정의사.DoctorNumber, Tool판정의사.DoctorJumin, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool병리진단_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool병리진단.ChangedTextValueChanged
        ' Slots 11 and 12 come before the 판정의사 slots, although HandleWombLoaded fills these
        ' controls in the other order.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Tool병리진단.DoctorName, Tool병리진단.DoctorNumber, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 왼쪽 정보 변경
    ''' </summary>
    Private Sub Tool자궁_Changed검체상태CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed검체상태CmbValue
        ' Tool자궁 fields take slots 17 through 26 in the same order as the Tool자궁 cases in
        ' HandleValidate, starting with 검체상태 here.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool자궁.검체상태, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed편평상피CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed편평상피CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Tool자궁.편평상피, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed편평상피세포이상CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed편평상피세포이상CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Tool자궁.편평상피세포이상, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed선상피CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed선상피CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Tool자궁.선상피, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed선상피세포이상CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed선상피세포이상CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Tool자궁.선상피세포이상, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The handler name differs from the event it handles; only the Handles clause ties them
    ''' together, so it must be kept in step when renaming.
    ''' </summary>
    Private Sub Tool자궁_Changed자궁경부선상세포CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed자궁경부선상피세포CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool자궁.자궁경부선상피세포, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed유형별진단CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed유형별진단CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool자궁.유형별진단, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed유형별진단TextEditValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed유형별진단TextEditValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool자궁.유형별진단Text,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed추가소견CmbValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed추가소견CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Tool자궁.추가소견, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁_Changed추가소견TextEditValue(sender As Object, e As EventArgs) Handles Tool자궁.Changed추가소견TextEditValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Tool자궁.추가소견Text, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ' 중복자궁

    Private Sub Tool자궁중복_Changed검체상태CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed검체상태CmbValue
        ' Tool중복자궁 fields use slots 27 through 36, each ten past its Tool자궁 counterpart: 검체상태
        ' moves from 17 to 27.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool중복자궁.검체상태, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed선상피CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed선상피CmbValue
        ' 선상피 is slot 33, ten after Tool자궁's 23.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Tool중복자궁.선상피, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed선상피세포이상CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed선상피세포이상CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Tool중복자궁.선상피세포이상, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed유형별진단CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed유형별진단CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool중복자궁.유형별진단, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed유형별진단TextEditValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed유형별진단TextEditValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool중복자궁.유형별진단Text,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed자궁경부선상세포CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed자궁경부선상피세포CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Tool중복자궁.자궁경부선상피세포, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed추가소견CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed추가소견CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Tool중복자궁.추가소견, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed추가소견TextEditValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed추가소견TextEditValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Tool중복자궁.추가소견Text, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed편평상피CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed편평상피CmbValue
        ' 편평상피 is slot 31 (21 + 10); the handlers in this group are not listed in slot order.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Tool중복자궁.편평상피, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub Tool자궁중복_Changed편평상피세포이상CmbValue(sender As Object, e As EventArgs) Handles Tool중복자궁.Changed편평상피세포이상CmbValue
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Tool중복자궁.편평상피세포이상, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub chkPrior_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrior.CheckedChanged
        ' GetChk turns the checkbox into the value for slot 6, and HandleWombLoaded uses SetChk
        ' for the reverse step from cancerInfo.WombPrior.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, ConvertModule.GetChk(chkPrior), Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        ' Slot 7. The fee is loaded from cancerInfo.WombFee, yet it is pushed through SetWomb like
        ' the womb fields.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ToolFee.CmbValue, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    Private Sub ToolPwd_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolPwd.ChangedCmbValue
        ' Slot 8, matching womb.Pwd, which HandleWombLoaded writes into this control.
        _cont?.SetWomb(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ToolPwd.CmbValue, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub
End Class
