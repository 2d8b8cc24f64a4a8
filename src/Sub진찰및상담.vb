' A form control edits the consultation and exam-info fields of an ExamGeneralModel through
' ISetModel. LoadModel first fills both doctor combo lists and then copies the model into the
' controls. When the result-notice method or the consent flag is empty, it falls back to
' ExamInjukRepository and ExamFormRepository. SetModel copies the control values back into the
' model. ValidModel checks the model rather than the controls, so SetModel has to run first if the
' values on screen are to be checked.
Imports tallaLia.Models
Imports cspModCommon

Public Class Sub진찰및상담
    Implements ISetModel(Of ExamGeneralModel)

    ''' <summary>
    ''' Items are added here once, so later Clear or LoadModel calls only change the selections. The
    ''' exam and judgement dates start at today's date.
    ''' </summary>
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        AddComboBoxItems()
        검진정보검진일자.YmdValue = Format(DateTime.Now, "yyyyMMdd")
        검진정보판정일자.YmdValue = Format(DateTime.Now, "yyyyMMdd")
    End Sub

    ''' <summary>
    ''' Unlike the constructor, this leaves both exam dates empty rather than setting them to today.
    ''' </summary>
    Public Sub Clear()
        과거병력진단여부.CmbValue = Nothing
        과거병력약물치료여부.CmbValue = Nothing
        생활습관금연필요.CmbValue = Nothing
        생활습관절주필요.CmbValue = Nothing
        생활습관신체활동필요.CmbValue = Nothing
        생활습관근력운동필요.CmbValue = Nothing
        검진정보검진일자.YmdValue = Nothing
        검진정보판정일자.YmdValue = Nothing
        검진정보문진의사.CmbValue = Nothing
        검진정보판정의사.CmbValue = Nothing
        검진정보검진장소.CmbValue = Nothing
        검진정보장애인편의관리.CmbValue = Nothing
        검진정보결과통보방법.CmbValue = Nothing
        검진정보결과통보일자.YmdValue = Nothing
        결과활용동의여부.ChkValue1 = False
        결과활용동의일자.YmdValue = Nothing
    End Sub

    ''' <summary>
    ''' Each item passes a key, a display text and a data value. CmbValue round-trips the key,
    ''' except for 검진정보장애인편의관리, where CommitModel stores the data value instead: 비해당 has key "2" but
    ''' is saved as "0". 결과통보방법 offers only keys "2" and "4".
    ''' </summary>
    Private Sub AddComboBoxItems()
        과거병력진단여부.AddCmbItem("1", "1. 무", "무")
        과거병력진단여부.AddCmbItem("2", "2. 유", "유")
        과거병력약물치료여부.AddCmbItem("1", "1. 무", "무")
        과거병력약물치료여부.AddCmbItem("2", "2. 유", "유")
        생활습관금연필요.AddCmbItem("1", "1. 비해당", "비해당")
        생활습관금연필요.AddCmbItem("2", "2. 해당", "해당")
        생활습관절주필요.AddCmbItem("1", "1. 비해당", "비해당")
        생활습관절주필요.AddCmbItem("2", "2. 해당", "해당")
        생활습관신체활동필요.AddCmbItem("1", "1. 비해당", "비해당")
        생활습관신체활동필요.AddCmbItem("2", "2. 해당", "해당")
        생활습관근력운동필요.AddCmbItem("1", "1. 비해당", "비해당")
        생활습관근력운동필요.AddCmbItem("2", "2. 해당", "해당")
        검진정보장애인편의관리.AddCmbItem("1", "1. 해당", "1")
        검진정보장애인편의관리.AddCmbItem("2", "2. 비해당", "0")
        검진정보검진장소.AddCmbItem("1", "1. 출장", "출장")
        검진정보검진장소.AddCmbItem("2", "2. 내원", "내원")
        검진정보결과통보방법.AddCmbItem("2", "2. 주소지", "주소지")
        검진정보결과통보방법.AddCmbItem("4", "4. 이메일", "이메일")
    End Sub

    ''' <summary>
    ''' The consent date can be edited only while the box is checked. Checking the box stamps
    ''' today's date. Unchecking it disables the date but keeps the old value, and CommitModel still
    ''' writes that value.
    ''' </summary>
    Private Sub 결과활용동의여부_CheckEditCheckChanged(sender As Object, e As EventArgs) Handles 결과활용동의여부.CheckEditCheckChanged
        Dim checkEdit = CType(sender, DevExpress.XtraEditors.CheckEdit)
        결과활용동의일자.YmdEnabled = checkEdit.Checked
        If checkEdit.Checked Then
            결과활용동의일자.YmdValue = Format(DateTime.Now, "yyyyMMdd")
        End If
    End Sub

    Private Sub ISetModel_Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        Clear()
    End Sub

    ''' <summary> 해당 데이터가 유효한지 점검 </summary>
    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        ' Checks run in a fixed order, and only the first failure is reported. It passes its
        ' control to errorCallback, and the method returns False. A judging-doctor ID whose
        ' formatted form is not exactly 13 characters is rejected before any other field is
        ' checked.
        If IsEmpty(general.J_Pdoctorjumin) OrElse FormatJuminBrith(general.J_Pdoctorjumin).Length <> 13 Then
            Msg("의사 등록 주민번호가 올바른지 다시 확인해 주세요..!!", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(검진정보판정의사.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Pastjindan, "과거병력진단 여부", 0, 0) Then
            errorCallback.Invoke(과거병력진단여부.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Pastcure, "과거병력 약물치료 여부", 0, 0) Then
            errorCallback.Invoke(과거병력약물치료여부.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Smoking, "생활습관 금연 필요", 0, 0) Then
            errorCallback.Invoke(생활습관금연필요.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Alcohol, "생활습관 절주 필요", 0, 0) Then
            errorCallback.Invoke(생활습관절주필요.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Physical, "생활습관 신체활동 필요", 0, 0) Then
            errorCallback.Invoke(생활습관신체활동필요.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_Exercise, "생활습관 근력운동 필요", 0, 0) Then
            errorCallback.Invoke(생활습관근력운동필요.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_GumjinYmd, "검진정보 검진일자", 0, 0) Then
            errorCallback.Invoke(검진정보검진일자.Ymd)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_PanjeongYmd, "검진정보 판정일자", 0, 0) Then
            errorCallback.Invoke(검진정보판정일자.Ymd)
            Return False
        ElseIf IsEmpty(general.J_JdoctorName) Then
            Msg("검진정보 문진의사를 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(검진정보문진의사.cmbvalue1)
            Return False
        ElseIf IsEmpty(general.J_Pdoctorname) Then
            Msg("검진정보 판정의사를 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(검진정보판정의사.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_PlaceGubun, "검진정보검진장소", 0, 0) Then
            errorCallback.Invoke(검진정보검진장소.cmbvalue1)
            Return False
        ElseIf Not ValidNumericAndNonNegative(general.J_ResultMethod, "검진정보 통보 방법", 0, 0) Then
            errorCallback.Invoke(검진정보결과통보방법.cmbvalue1)
            Return False
        ElseIf general.J_UseofResult = "1" AndAlso Not ValidNumericAndNonNegative(general.J_UseofResultYmd, "검진정보 결과활용 동의 일자", 0, 0) Then
            errorCallback.Invoke(결과활용동의일자.Ymd)
            Return False
        End If
        Return True
    End Function

    Private Sub CommitModel(general As ExamGeneralModel)
        general.J_Pastjindan = 과거병력진단여부.CmbValue
        general.J_Pastcure = 과거병력약물치료여부.CmbValue
        general.J_Smoking = 생활습관금연필요.CmbValue
        general.J_Alcohol = 생활습관절주필요.CmbValue
        general.J_Physical = 생활습관신체활동필요.CmbValue
        general.J_Exercise = 생활습관근력운동필요.CmbValue
        general.J_GumjinYmd = 검진정보검진일자.YmdValue
        general.J_PanjeongYmd = 검진정보판정일자.YmdValue

        ' The selected item's Data is used as a DoctorModel. Its name, Meonheo and Etc2 are
        ' copied, or "" for each when no doctor is selected.
        Dim doctor As DoctorModel = 검진정보문진의사.cmbGetItem().Data

        general.J_JdoctorName = If(doctor IsNot Nothing, doctor?.Name, "")
        general.J_JdoctorMeonheo = If(doctor Is Nothing, "", doctor.Meonheo)
        general.J_JdoctorJumin = If(doctor Is Nothing, "", doctor.Etc2)


        ' The same pattern applies to the judging doctor. Its Etc2 becomes J_Pdoctorjumin, which
        ' ValidModel checks for length.
        Dim pDoctor As DoctorModel = 검진정보판정의사.cmbGetItem().Data

        general.J_Pdoctorname = If(pDoctor IsNot Nothing, pDoctor?.Name, "")
        general.J_PdoctorMeonheo = If(pDoctor Is Nothing, "", pDoctor.Meonheo)
        general.J_Pdoctorjumin = If(pDoctor Is Nothing, "", pDoctor.Etc2)


        general.J_PlaceGubun = 검진정보검진장소.CmbValue
        ' The data value ("1" or "0") is stored here, not the combo key, and "" is stored when
        ' nothing is selected.
        general.J_Pwd = CStr(If(검진정보장애인편의관리.cmbGetItem().Data, ""))
        general.J_ResultMethod = 검진정보결과통보방법.CmbValue
        general.J_ResultMethodYmd = 검진정보결과통보일자.YmdValue
        ' J_UseofResult 1은 동의, 0은 비동의(체크되지 않음)을 뜻하고 2는 미확인이라는 뜻이기 때문에 주의
        general.J_UseofResult = 결과활용동의여부.ChkValue1
        general.J_UseofResultYmd = 결과활용동의일자.YmdValue
    End Sub

    ''' <summary>
    ''' This always returns True; validation is left to ValidModel.
    ''' </summary>
    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        CommitModel(general)
        Return True
    End Function

    ''' <summary>
    ''' Doctor lists are rebuilt on every call and before the null check, so the combos are filled
    ''' even when this returns False for a missing model.
    ''' </summary>
    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        '닥터관련 설정 이곳에서 일괄 처리
        AddItemsDoctors(검진정보문진의사.GetCmb(), False)
        AddItemsDoctors(검진정보판정의사.GetCmb(), False)

        If general Is Nothing Then  '아직 생성되지 않음
            Return False
        End If
        과거병력진단여부.CmbValue = general.J_Pastjindan
        과거병력약물치료여부.CmbValue = general.J_Pastcure
        생활습관금연필요.CmbValue = general.J_Smoking
        생활습관절주필요.CmbValue = general.J_Alcohol
        생활습관신체활동필요.CmbValue = general.J_Physical
        생활습관근력운동필요.CmbValue = general.J_Exercise
        검진정보검진일자.YmdValue = general.J_GumjinYmd
        검진정보판정일자.YmdValue = general.J_PanjeongYmd
        검진정보문진의사.CmbValue = general.J_JdoctorMeonheo
        검진정보판정의사.CmbValue = general.J_PdoctorMeonheo
        검진정보검진장소.CmbValue = general.J_PlaceGubun
        '장애인 편의 관리 콤보박스에서는 비해당이 '2'(데이터 '0')이므로 j_Pwd가 '0'인 데이터를 '2'로 표시
        검진정보장애인편의관리.CmbValue = If(general.J_Pwd = "0", "2", general.J_Pwd)
        ' The injuk record feeds both fallbacks below: the notice method and the Jumin used to
        ' look up a form.
        Dim injuk = ExamInjukRepository.FindByAuto(general.EiAuto)
        ' A stored method wins. Otherwise, injuk.Susin is converted through ConvertSusin, and if
        ' Susin is empty the combo keeps its current selection.
        If IsEmpty(general.J_ResultMethod) Then
            '값이 없을 경우 인적사항에서 가져옴
            If Not IsEmpty(injuk.Susin) Then
                검진정보결과통보방법.CmbValue = ConvertSusin(injuk.Susin)
            End If
        Else
            검진정보결과통보방법.CmbValue = general.J_ResultMethod
        End If

        검진정보결과통보일자.YmdValue = general.J_ResultMethodYmd
        ' With no stored consent, consent is set to "1" with the form's Symd as its date when a
        ' form exists for the Jumin. If no form exists, the checkbox and date are left unchanged.
        If IsEmpty(general.J_UseofResult) Then
            '값이 없을 경우 판정신청서가 있는지 확인한다.
            Dim exam = ExamFormRepository.FindByJumin(injuk.Jumin)
            If exam IsNot Nothing Then
                결과활용동의여부.ChkValue1 = "1"
                결과활용동의일자.YmdValue = exam.Symd
            End If
        Else
            결과활용동의여부.ChkValue1 = general.J_UseofResult
            결과활용동의일자.YmdValue = general.J_UseofResultYmd
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only the four lifestyle combos are toggled; every other field stays editable.
    ''' </summary>
    Public Sub SetConditionEnabled(isEnabled As Boolean)
        생활습관금연필요.CmbEnabled = isEnabled
        생활습관절주필요.CmbEnabled = isEnabled
        생활습관신체활동필요.CmbEnabled = isEnabled
        생활습관근력운동필요.CmbEnabled = isEnabled
    End Sub
End Class
