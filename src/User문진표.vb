' Questionnaire control that spreads one ExamGenQuestionnaireModel across five section controls
' registered with an observer. It loads the model from the repository by key or from a model the
' caller passes in. Save builds the model through the observer, attaches the ExamInjukModel,
' stamps user IDs and hands it to SaveManager.
Imports tallaLia.Models
Imports tallaLia.Shareds

Public Class User문진표
    Private _setModelObserver As ISetModelObserver(Of ExamGenQuestionnaireModel)
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        ' 뷰 객체 관측자 준비
        _setModelObserver = New SetModelObserver(Of ExamGenQuestionnaireModel)
        _setModelObserver.AddListener(Me.Sub질환력1)
        _setModelObserver.AddListener(Me.Sub흡연및전자담배관련문항1)
        _setModelObserver.AddListener(Me.Sub음주관련문항1)
        _setModelObserver.AddListener(Me.Sub신체활동관련문항1)
        _setModelObserver.AddListener(Me.Sub노인기능평가관련문항1)

        '포커스 테스트
        CommonModule.FocusTest(Me)
    End Sub

    ''' <summary>
    ''' Sets the record key and the current user's ID as both inserting and updating user; Save
    ''' calls this just before the model is saved.
    ''' </summary>
    Private Sub GenQuestionModel(question As ExamGenQuestionnaireModel, inJuk As ExamInjukModel)
        question.Eiauto = inJuk.Auto
        question.Inuser = Main.MUsrR.ID
        question.UpUser = Main.MUsrR.ID
    End Sub

    Private _info As Models.CombinedSearchKind

    Private _log As New Logger()
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing) As Object
        Dim setModel As ExamGenQuestionnaireModel = _setModelObserver.CreateModel.SetInjuk(inJuk)

        ' Validation runs only when a callback is passed; without one the model goes on to save
        ' unvalidated.
        If onValidError IsNot Nothing AndAlso _setModelObserver.ValidateModel(setModel, onValidError) = False Then Return False
        If Not (setModel IsNot Nothing AndAlso inJuk IsNot Nothing) Then
            Return False
        End If

        GenQuestionModel(setModel, inJuk)
        Dim saveManager As New SaveManager

        saveManager.SaveGenQueationnaire(setModel)

        Return True
    End Function


    Public Function ListLoad(inJuk As ExamInjukModel) As Boolean
        ' Returns True even when no record exists for this key.
        ListLoadGenQuestion(inJuk.Auto)
        Return True
    End Function

    Private Function ListLoadGenQuestion(eiauto As Integer) As Boolean

        Dim genQuestion As ExamGenQuestionnaireModel = ExamGenQuestionnaireRepository.FindByEiAuto(eiauto)
        ' The logger receives the model before the null check, so it also records Nothing when no
        ' record is found.
        _log.GenQuestion = genQuestion

        ' When nothing is found, LoadModel is skipped and the sections keep whatever they showed
        ' before.
        If genQuestion Is Nothing Then Return False

        _setModelObserver.LoadModel(genQuestion)

        Return True
    End Function

    Public Function ApiLoadGenQuestion(question As ExamGenQuestionnaireModel) As Boolean
        _log.GenQuestion = question
        If question Is Nothing Then Return False

        _setModelObserver.LoadModel(question)
        Return True
    End Function

    Public Sub Clear()
        _setModelObserver.Clear()
        _info = Nothing
    End Sub

    Public Sub SetConditionEnabled(gumJin As ExamGumJinModel)
        If gumJin IsNot Nothing Then
            '65세이상 노인기능 관련평가
            DevExpressModule.AllDisableControls(Me.Sub노인기능평가관련문항1, gumJin.노인신체기능대상)
        Else
            ' Without an exam record, the elderly-function section gets False instead of the
            ' record's flag.
            DevExpressModule.AllDisableControls(Me.Sub노인기능평가관련문항1, False)
        End If
    End Sub

End Class
