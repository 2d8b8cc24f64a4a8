' Hosts five child prescription controls that together edit one lifestyle prescription record for
' an exam intake. LoadRxLifestyle fills every child from the stored record, or from a blank one,
' and Clear resets them all. Save collects every child's input into a single ExamRxLifeStyleModel,
' stops if no prescription is written, can run per-section checks against the questionnaire, and
' then stores the model through ExamRxLifeStyleRepository.
Imports cspModCommon
Public Class Sub생활습관처방전
    Dim _doctor As Models.DoctorModel
    Dim _doctorJumin As String = Nothing

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Me._doctorJumin = Nothing
    End Sub

    ''' <summary>
    ''' Returns False when the save is refused and True after the record has been stored.
    ''' </summary>
    Public Function Save(inJuk As Models.ExamInjukModel, Optional result As Boolean = False)
        If Not SavePrescriptions(inJuk, result) Then
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' All five children write into the same model instance, so it carries the whole prescription
    ''' set; the audit fields take the logged-in user's ID from Main.MUsrR.
    ''' </summary>
    Private Function LifeStyleSetModel(inJuk As Models.ExamInjukModel) As Models.ExamRxLifeStyleModel
        Dim lifeStyle = New Models.ExamRxLifeStyleModel
        lifeStyle.Eiauto = inJuk.Auto
        lifeStyle.Inuser = Main.MUsrR.ID
        lifeStyle.UpUser = Main.MUsrR.ID

        Sub금연처방전1.SetModel(lifeStyle)
        Sub음주절주처방1.SetModel(lifeStyle)
        Sub운동처방전1.SetModel(lifeStyle)
        Sub영양처방전1.SetModel(lifeStyle)
        Sub비만처방전1.SetModel(lifeStyle)

        Return lifeStyle
    End Function


    Private Function SavePrescriptions(inJuk As Models.ExamInjukModel, Optional result As Boolean = False) As Boolean
        '생활습관 처방 Model
        Dim lifeStyle = LifeStyleSetModel(inJuk)

        ' The message shown says at least one prescription must be written; in that case nothing
        ' is stored and the caller gets False.
        If lifeStyle.IsRxstatus Then
            modCommon.Msg("작성된 처방전이 최소 1개 이상이여야 합니다..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' Checks run only when the caller passes True; with the default False the model is saved
        ' without consulting the questionnaire.
        If result Then
            AssertValid(inJuk, lifeStyle)
        End If

        ExamRxLifeStyleRepository.Save(lifeStyle)
        Return True
    End Function


    ''' <summary>
    ''' When no exam status exists for this intake, the doctor value already held is left unchanged.
    ''' </summary>
    Public Sub LoadPrescriptions(inJuk As Models.ExamInjukModel)
        Dim _examStatus = ExamStatusRepository.FindByEiAuto(inJuk.Auto)

        If _examStatus Is Nothing Then
            Exit Sub
        End If

        '의사주민
        Me._doctorJumin = _examStatus.LifeStyleDoctorJumin
    End Sub

    Private Sub AssertValid(inJuk As Models.ExamInjukModel, rxLifeStyle As Models.ExamRxLifeStyleModel)
        ' Each section is checked only when its own status flag is set; the smoking and drinking
        ' sections are also gated by questionnaire answers.
        Dim genQ = ExamGenQuestionnaireRepository.FindByEiAuto(inJuk.Auto).SetInjuk(inJuk)

        Dim drinkcheck As String = If(genQ.IsAlcohol, "1", "2")

        If rxLifeStyle.IsRxSkStatus AndAlso genQ.Is흡연 Then
            Sub금연처방전1.ValidModel(rxLifeStyle, genQ) '금연 처방
        End If

        If rxLifeStyle.IsRxAcStatus AndAlso drinkcheck = "2" Then
            Sub음주절주처방1.ValidModel(rxLifeStyle, genQ) '음주/절주 처방
        End If

        If rxLifeStyle.IsRxExStatus Then
            Sub운동처방전1.ValidModel(rxLifeStyle) '운동 처방
        End If

        If rxLifeStyle.IsRxNuStatus Then
            Sub영양처방전1.ValidModel(rxLifeStyle) '영양 처방
        End If

        If rxLifeStyle.IsRxOwStatus Then
            Sub비만처방전1.ValidModel(rxLifeStyle) '체중조절 처방
        End If
    End Sub

    Public Sub LoadRxLifestyle(inJuk As Models.ExamInjukModel)
        Dim rxLifeStyle = ExamRxLifeStyleRepository.FindByEiAuto(inJuk.Auto)

        ' With no stored record, a blank model keyed to this intake is used, so every child still
        ' loads a model rather than Nothing.
        If rxLifeStyle Is Nothing Then
            rxLifeStyle = New Models.ExamRxLifeStyleModel
            rxLifeStyle.Eiauto = inJuk.Auto
        End If

        Sub금연처방전1.LoadModel(rxLifeStyle)
        Sub음주절주처방1.LoadModel(rxLifeStyle)
        Sub운동처방전1.LoadModel(rxLifeStyle)
        Sub영양처방전1.LoadModel(rxLifeStyle)
        Sub비만처방전1.LoadModel(rxLifeStyle)
    End Sub

    Public Sub Clear()
        Sub금연처방전1.Clear()
        Sub음주절주처방1.Clear()
        Sub운동처방전1.Clear()
        Sub영양처방전1.Clear()
        Sub비만처방전1.Clear()

        ' Also forgets the doctor value set by LoadPrescriptions.
        Me._doctorJumin = Nothing
    End Sub

End Class
