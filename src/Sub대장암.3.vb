' Binds a two-tab screening user control, with Tab분변잠혈검사 and an endoscopy page, to a
' CancerController. SetController passes the controller to the child Sub대장암판정1, registers this
' view with it and subscribes to its load, validate and clear events, so it must run before any of
' those events can reach this control. On validation the models are checked against the page
' SelPage reports, and a failing CancerException is rethrown with an input control from that same
' page attached. HandleDaejangLoaded0 copies the loaded records into the 잠혈 controls and the
' shared checkbox and fee controls.
Imports tallaLia.Models
Imports cspModCommon.ConvertModule
Imports cspModCommon.DrawModule

Partial Public Class Sub대장암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements Models.ICancerView, ISub대장암

    ''' <summary>
    ''' Derived from the selected tab rather than stored, so it reflects whatever page is showing
    ''' when validation runs.
    ''' </summary>
    Public ReadOnly Property SelPage As Sub대장암SelPage Implements ISub대장암.SelPage
        Get
            ' Pages are compared by Name, so any selected page other than Tab분변잠혈검사 yields 내시경.
            If Tab대장암.SelectedPage.Name = Tab분변잠혈검사.Name Then
                Return Sub대장암SelPage.분변잠혈
            Else
                Return Sub대장암SelPage.내시경
            End If
        End Get
    End Property

    Public Sub New()
        _isLoaded = False
        InitializeComponent()
        ' Called after InitializeComponent, once the designer-created child controls exist.
        SetFocusBorderColorEvents(Me)
    End Sub
    'SetController() : Controller와 연결함수
    Public Sub SetController(ByVal controller As CancerController) Implements Models.ICancerView.SetController
        ' The stored controller is the one whose events drive the handlers below.
        _cont = controller
        ' The child control gets the same controller before this view subscribes, so both are
        ' attached before events are handled.
        Sub대장암판정1.SetController(controller)
        _cont.SetSub대장암(Me)
        ' Nothing here removes these handlers; calling SetController twice subscribes each one
        ' twice, and it then runs twice per event.
        AddHandler _cont.OnDaejangLoadedIndex0, AddressOf HandleDaejangLoaded0
        AddHandler _cont.OnDaejangLoadedIndex1, AddressOf HandleDaejangLoaded1
        AddHandler _cont.OnDaeJangValidate, AddressOf HandleValidate
        AddHandler _cont.OnDaejangClear, AddressOf HandleDaejangClear
    End Sub

    ''' <summary>
    ''' Validates both models for the current page; on a CancerException it picks the input control
    ''' matching ErrorType and page, then throws the result of SetControl for that control.
    ''' </summary>
    Private Sub HandleValidate(ByVal daeJang As ExamDaeJangModel, ByVal cancerInfo As ExamCancerInfoModel)
        ' Read once before the Try, so the page used to choose controls in the Catch is the same
        ' page passed to validation.
        Dim chk잠혈 = SelPage = Sub대장암SelPage.분변잠혈 '분변잠혈 점검
        Try
            ' cancerInfo is checked first with daeJang.Eiauto and daeJang.Ymd; daeJang.Validate is
            ' reached only if that call does not throw.
            cancerInfo.DaejangValidate(SelPage, daeJang.Eiauto, daeJang.Ymd, cancerInfo)
            daeJang.Validate(SelPage)
        Catch ex As CancerException
            With ex
                Select Case .ErrorType
                    Case CancerException.WiEErrorType.문제없음
                        ' In the paired cases the If picks the 잠혈 control when chk잠혈 is true,
                        ' otherwise its 내시경 counterpart; for example, ErrorType 문제없음 on the
                        ' endoscopy page targets Tool검진일자내시경.Ymd.
                        Throw .SetControl(If(chk잠혈, Tool검진일자잠혈.Ymd, Tool검진일자내시경.Ymd))
                    Case CancerException.WiEErrorType.검진구분
                        Throw .SetControl(If(chk잠혈, Tool검진장소잠혈.cmb, Tool검진장소내시경.cmb))
                    Case CancerException.WiEErrorType.검진일자
                        Throw .SetControl(If(chk잠혈, ToolPanJeungGubun잠혈.cmb1, Tool판정구분내시경.cmb1))
                    Case CancerException.WiEErrorType.검진장소
                        ' Some branches name one control whatever the page, here an endoscopy
                        ' control and further down 잠혈 controls or the shared chkCheonggu, chkPrior
                        ' and ToolFee.
                        Throw .SetControl(Tool판정구분내시경.txtValue)
                    Case CancerException.WiEErrorType.판정구분
                        Throw .SetControl(Tool조직검사내시경.cmb)
                    Case CancerException.WiEErrorType.판정내용
                        Throw .SetControl(If(chk잠혈, ToolDoctors잠혈.btnsearch, Tool검사의사내시경.btnsearch))
                    Case CancerException.WiEErrorType.조직
                        Throw .SetControl(If(chk잠혈, ToolDoctors잠혈.btnsearch, Tool검사의사내시경.btnsearch))
                    Case CancerException.WiEErrorType.진단의사
                        Throw .SetControl(If(chk잠혈, Tool판정일자잠혈.Ymd, Tool판정일자내시경.Ymd))
                    Case CancerException.WiEErrorType.진단면허
                        Throw .SetControl(If(chk잠혈, ToolPDoctors잠혈.btnsearch, Tool판정의사내시경.btnsearch))
                    Case CancerException.WiEErrorType.의사
                        Throw .SetControl(If(chk잠혈, ToolPDoctors잠혈.btnsearch, Tool판정의사내시경.btnsearch))
                    Case CancerException.WiEErrorType.면허
                        Throw .SetControl(If(chk잠혈, ToolPDoctors잠혈.btnsearch, Tool판정의사내시경.btnsearch))
                    Case CancerException.WiEErrorType.조영제
                        Throw .SetControl(If(chk잠혈, ToolPwd잠혈.cmb, ToolPwd내시경.cmb))
                    Case CancerException.WiEErrorType.검사방법
                        Throw .SetControl(chkCheonggu)
                    Case CancerException.WiEErrorType.PACS요청
                        Throw .SetControl(chkPrior)
                    Case CancerException.WiEErrorType.판정일자
                        Throw .SetControl(ToolFee.cmbvalue1)
                    Case CancerException.WiEErrorType.판정의사
                        Throw .SetControl(Tool병리진단내시경.btnsearch)
                    Case CancerException.WiEErrorType.판정면허
                        Throw .SetControl(Tool병리진단내시경.btnsearch)
                    Case CancerException.WiEErrorType.판정주민번호
                        Throw .SetControl(Tool검사방법잠혈.cmbvalue1)
                    Case CancerException.WiEErrorType.판독의뢰여부
                        Throw .SetControl(Tool검사결과잠혈.cmbvalue1)
                    Case CancerException.WiEErrorType.장애인안전편의관리
                        Throw .SetControl(Tool검사결과잠혈.txtValue2)
                    Case CancerException.WiEErrorType.소견1
                        Throw .SetControl(Tool참고치잠혈.txtValue2)
                    Case CancerException.WiEErrorType.소견1_1
                        Throw .SetControl(Tool장정결도내시경.cmb)
                    Case CancerException.WiEErrorType.소견1_2
                        Throw .SetControl(Tool맹장삽입여부내시경.cmb)
                    Case CancerException.WiEErrorType.소견1_3
                        Throw .SetControl(txt대장용종)
                    Case CancerException.WiEErrorType.소견1_4
                        Throw .SetControl(Tool절제처치내시경.cmb)
                    Case CancerException.WiEErrorType.소견1_5
                        Throw .SetControl(Tool전처치재료내시경.cmb)
                    Case CancerException.WiEErrorType.소견1_6
                        Throw .SetControl(Tool관찰소견1.cmb)
                    Case CancerException.WiEErrorType.소견1_7
                        Throw .SetControl(Tool관찰소견2.cmb)
                    Case CancerException.WiEErrorType.소견1_8
                        Throw .SetControl(Tool관찰소견3.cmb)
                    Case CancerException.WiEErrorType.소견2
                        Throw .SetControl(Tool관찰소견기타)
                    Case CancerException.WiEErrorType.소견2_1
                        Throw .SetControl(Tool관찰소견기타.txtValue)
                    Case CancerException.WiEErrorType.소견2_2
                        Throw .SetControl(If(chk잠혈, ToolAdvisory잠혈.txtValue, ToolAdvisory내시경.txtValue))
                    Case CancerException.WiEErrorType.소견2_3
                        ' From 소견2_3 on, the exception is not thrown here but handed to the child
                        ' Sub대장암판정1 together with a DaeJangEErrorType.
                        Sub대장암판정1.DaeJangPanValidate(ex, CancerException.DaeJangEErrorType.판정)
                    Case CancerException.WiEErrorType.소견2_4
                        Sub대장암판정1.DaeJangPanValidate(ex, CancerException.DaeJangEErrorType.포셉)
                    Case CancerException.WiEErrorType.소견2_6
                        Sub대장암판정1.DaeJangPanValidate(ex, CancerException.DaeJangEErrorType.암6Text)
                    Case CancerException.WiEErrorType.소견2_8
                        Sub대장암판정1.DaeJangPanValidate(ex, CancerException.DaeJangEErrorType.기타사항7Text)
                End Select
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Copies the daeJang fields into the 잠혈 page controls and cancerInfo's DaejangPrior and
    ''' DaejangFee into the shared chkPrior and ToolFee, then loads the claim panel.
    ''' </summary>
    Private Sub HandleDaejangLoaded0(ByVal daeJang As ExamDaeJangModel, ByVal cancerInfo As ExamCancerInfoModel)
        ' SetChk turns the stored values into the Boolean that Checked takes.
        Me.chkCheonggu.Checked = SetChk(daeJang.Cheonggu)
        Me.chkPrior.Checked = SetChk(cancerInfo.DaejangPrior) 'PACS 요청
        Me.ToolFee.CmbValue = cancerInfo.DaejangFee
        Me.ToolPwd잠혈.CmbValue = daeJang.Pwd
        Me.Tool검진일자잠혈.YmdValue = daeJang.Ymd
        Me.Tool판정일자잠혈.YmdValue = daeJang.Panymd
        Me.ToolDoctors잠혈.DoctorName = daeJang.Doctor
        Me.ToolDoctors잠혈.DoctorNumber = daeJang.Meonheo
        Me.ToolPDoctors잠혈.DoctorName = daeJang.Pandoctor
        Me.ToolPDoctors잠혈.DoctorNumber = daeJang.Panmeonheo
        ' The judging doctor control carries a third field, DoctorJumin, besides name and number.
        Me.ToolPDoctors잠혈.DoctorJumin = daeJang.Panjumin
        Me.Tool검진장소잠혈.CmbValue = daeJang.Place
        Me.Tool검사방법잠혈.CmbValue = daeJang.Method
        Me.Tool검사결과잠혈.CmbValue = daeJang.Result
        ' The result control holds two values: CmbValue from Result and Value2 from the record's
        ' Value.
        Me.Tool검사결과잠혈.Value2 = daeJang.Value
        Me.Tool참고치잠혈.Value2 = daeJang.Chamgo
        Me.ToolPanJeungGubun잠혈.CmbValue1 = daeJang.Pangubun
        Me.ToolPanJeungGubun잠혈.TextValue = daeJang.Pantext
        Me.ToolAdvisory잠혈.Value = daeJang.Memo

        ' Claim data is loaded last, keyed by the record's Eiauto plus two fixed code strings.
        Me.ToolClaim잠혈.LoadClaim(daeJang.Eiauto, "D2", "05")
    End Sub
End Class
