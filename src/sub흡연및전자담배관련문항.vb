' A user control for the general questionnaire's smoking and e-cigarette questions 4, 4-1, 5, 5-1,
' 6 and 6-1, kept in an ExamGenQuestionnaireModel. The constructor fills the combo boxes.
' LoadModel copies the model into the controls, and SetModel copies the controls back into the
' model. ValidModel then checks the model's fields and stops at the first missing answer, passing
' its control to errorCallback. The change handlers disable and clear follow-up inputs when a
' parent answer is "1" (no), so stale follow-up values are not committed.
Imports tallaLia.Models
Imports cspModCommon

Public Class sub흡연및전자담배관련문항
    Implements ISetModel(Of ExamGenQuestionnaireModel)

    ''' <summary>
    ''' Combo items are added here, before any LoadModel call, so stored codes such as "1" or "2"
    ''' have a matching item to select.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddComboBoxItems()
        FocusTest(Me)
    End Sub

    ''' <summary>
    ''' Resets every answer control, including all three text parts of each ToolTextYmd, so the next
    ''' commit writes Nothing for the whole section.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGenQuestionnaireModel).Clear
        ' ToolItems 컨트롤 Clear
        ToolItems4.CmbValue = Nothing
        ToolItems4_1.CmbValue = Nothing

        ' ToolTextYmd 컨트롤 Clear
        ToolTextYmd4_1.TimeValue = Nothing
        ToolTextYmd4_1.MinuteValue = Nothing
        ToolTextYmd4_1.DayValue = Nothing

        ' ToolItems 컨트롤 Clear
        ToolItems5.CmbValue = Nothing
        ToolItems5_1.CmbValue = Nothing

        ' ToolTextYmd 컨트롤 Clear
        ToolTextYmd5_1.TimeValue = Nothing
        ToolTextYmd5_1.MinuteValue = Nothing
        ToolTextYmd5_1.DayValue = Nothing

        ' ToolItems 컨트롤 Clear
        ToolItems6.CmbValue = Nothing
        ToolItems6_1.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Reads the model, not the controls, so on-screen input is only seen after SetModel has copied
    ''' it in. Checks run in screen order (4, 4-1, 5, 5-1, 6, 6-1), and the first failure shows a
    ''' message, sends focus through errorCallback and returns False.
    ''' </summary>
    Public Function ValidModel(question As ExamGenQuestionnaireModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).ValidModel

        If IsEmpty(question.Smoking4) Then
            Msg("문진표(일반) 흡연 관련 문항 4 번을 확인해주세요..! ")
            errorCallback(ToolItems4.cmb)
            Return False
        End If

        ' Code "2" means yes; follow-ups for question 4 are required only then.
        If question.Smoking4 = "2" Then
            ' The outer test only gates the block; the inner checks pick which of the three fields
            ' to report, in the order answer, total years, cigarettes per day.
            If IsEmpty(question.Smoking4_1) OrElse IsEmpty(question.SmokingTotal4_1) OrElse IsEmpty(question.Smokingg4_1) Then
                If IsEmpty(question.Smoking4_1) Then
                    Msg("문진표(일반) 흡연 관련 문항 4-1 번을 확인해주세요..! ")
                    errorCallback(ToolItems4_1.cmb)
                    Return False
                End If

                If IsEmpty(question.SmokingTotal4_1) Then
                    Msg("문진표(일반) 흡연 관련 문항 4-1 [총 몇년]을 확인해주세요..! ")
                    errorCallback(ToolTextYmd4_1.txtTime)
                    Return False
                End If

                If IsEmpty(question.Smokingg4_1) Then
                    Msg("문진표(일반) 흡연 관련 문항 4-1 [하루 평균 몇 개비]를 확인해주세요..! ")
                    errorCallback(ToolTextYmd4_1.txtMinute)
                    Return False
                End If
            End If

            ' Example: Smoking4 "2", Smoking4_1 "2", total "10", per day "20" and years since
            ' quitting empty fails here and focuses txtDay. With Smoking4_1 "1" this check is
            ' skipped.
            If question.Smoking4_1 = "2" AndAlso IsEmpty(question.Smokingy4_1) Then
                Msg("문진표(일반) 흡연 관련 문항 4-1 [끊은지 몇년]을 확인해주세요..! ")
                errorCallback(ToolTextYmd4_1.txtDay)
                Return False
            End If
        End If

        If IsEmpty(question.Smoking5) Then
            Msg("문진표(일반) 흡연 관련 문항 5 번을 확인해주세요..! ")
            errorCallback(ToolItems5.cmb)
            Return False
        End If

        ' The same rules as question 4, except 5-1's answer is tested outside the OrElse gate; the
        ' reporting order is unchanged.
        If question.Smoking5 = "2" Then
            If IsEmpty(question.Smoking5_1) Then
                Msg("문진표(일반) 흡연 관련 문항 5-1 번을 확인해주세요..! ")
                errorCallback(ToolItems5_1.cmb)
                Return False
            End If

            If IsEmpty(question.SmokingTotal5_1) OrElse IsEmpty(question.Smokingg5_1) Then
                If IsEmpty(question.SmokingTotal5_1) Then
                    Msg("문진표(일반) 흡연 관련 문항 5-1 [총 몇년]을 확인해주세요..! ")
                    errorCallback(ToolTextYmd5_1.txtTime)
                    Return False
                End If

                If IsEmpty(question.Smokingg5_1) Then
                    Msg("문진표(일반) 흡연 관련 문항 5-1 [하루 평균 몇 개비]를 확인해주세요..! ")
                    errorCallback(ToolTextYmd5_1.txtMinute)
                    Return False
                End If
            End If

            If question.Smoking5_1 = "2" AndAlso IsEmpty(question.Smokingy5_1) Then
                Msg("문진표(일반) 흡연 관련 문항 5-1 [끊은지 몇년]을 확인해주세요..! ")
                errorCallback(ToolTextYmd5_1.txtDay)
                Return False
            End If
        End If

        ' Question 6 has a single follow-up, required only when the answer is "2".
        If IsEmpty(question.Smoking6) Then
            Msg("문진표(일반) 흡연 관련 문항 6 번을 확인해주세요..! ")
            errorCallback(ToolItems6.cmb)
            Return False
        ElseIf question.Smoking6 = "2" AndAlso IsEmpty(question.Smoking6_1) Then
            Msg("문진표(일반) 흡연 관련 문항 6-1 번을 확인해주세요..! ")
            errorCallback(ToolItems6_1.cmb)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Never fails: it always commits and returns True, leaving validation to ValidModel.
    ''' </summary>
    Public Function SetModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).SetModel
        CommitModel(question)
        Return True
    End Function

    ''' <summary>
    ''' TimeValue holds the total years, MinuteValue the cigarettes per day and DayValue the years
    ''' since quitting, as ValidModel's messages name them.
    ''' </summary>
    Private Sub CommitModel(question As ExamGenQuestionnaireModel)
        question.Smoking4 = ToolItems4.CmbValue
        question.Smoking4_1 = ToolItems4_1.CmbValue
        question.SmokingTotal4_1 = ToolTextYmd4_1.TimeValue
        question.Smokingg4_1 = ToolTextYmd4_1.MinuteValue
        question.Smokingy4_1 = ToolTextYmd4_1.DayValue
        question.Smoking5 = ToolItems5.CmbValue
        question.Smoking5_1 = ToolItems5_1.CmbValue
        question.SmokingTotal5_1 = ToolTextYmd5_1.TimeValue
        question.Smokingg5_1 = ToolTextYmd5_1.MinuteValue
        question.Smokingy5_1 = ToolTextYmd5_1.DayValue
        question.Smoking6 = ToolItems6.CmbValue
        question.Smoking6_1 = ToolItems6_1.CmbValue
    End Sub


    ''' <summary>
    ''' Parent answers are assigned before their follow-ups. If setting CmbValue raises
    ''' ChangedCmbValue, the parent handler's clearing therefore runs before the follow-up values
    ''' are written, not after.
    ''' </summary>
    Public Function LoadModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).LoadModel
        ToolItems4.CmbValue = question.Smoking4
        ToolItems4_1.CmbValue = question.Smoking4_1
        ToolTextYmd4_1.TimeValue = question.SmokingTotal4_1
        ToolTextYmd4_1.MinuteValue = question.Smokingg4_1
        ToolTextYmd4_1.DayValue = question.Smokingy4_1
        ToolItems5.CmbValue = question.Smoking5
        ToolItems5_1.CmbValue = question.Smoking5_1
        ToolTextYmd5_1.TimeValue = question.SmokingTotal5_1
        ToolTextYmd5_1.MinuteValue = question.Smokingg5_1
        ToolTextYmd5_1.DayValue = question.Smokingy5_1
        ToolItems6.CmbValue = question.Smoking6
        ToolItems6_1.CmbValue = question.Smoking6_1
        Return True
    End Function

    ''' <summary>
    ''' Any code other than "1" enables 4-1 and its three text fields. Answering "1" disables them
    ''' and empties them, so CommitModel writes nothing for them.
    ''' </summary>
    Private Sub ToolItems4_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems4.ChangedCmbValue
        Const NO_SMOKING4 As String = "1"

        Dim isAbleSmoking4 = (ToolItems4.CmbValue <> NO_SMOKING4)
        ToolItems4_1.CmbEnabled = isAbleSmoking4
        ToolTextYmd4_1.EnabledTextTime = isAbleSmoking4
        ' The years-since-quitting field is enabled with the others here;
        ' ToolItems4_1_ChangedCmbValue narrows it to the quit answer when 4-1 changes.
        ToolTextYmd4_1.EnabledTextDay = isAbleSmoking4
        ToolTextYmd4_1.EnabledTextMinute = isAbleSmoking4

        If Not isAbleSmoking4 Then
            ToolItems4_1.CmbValue = Nothing
            ToolTextYmd4_1.TimeValue = Nothing
            ToolTextYmd4_1.MinuteValue = Nothing
            ToolTextYmd4_1.DayValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The same rule as question 4, applied to 5-1 and its text fields.
    ''' </summary>
    Private Sub ToolItems5_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems5.ChangedCmbValue
        Const NO_SMOKING5 As String = "1"

        Dim isAbleSmoking5 = (ToolItems5.CmbValue <> NO_SMOKING5)
        ToolItems5_1.CmbEnabled = isAbleSmoking5
        ToolTextYmd5_1.EnabledTextTime = isAbleSmoking5
        ToolTextYmd5_1.EnabledTextDay = isAbleSmoking5
        ToolTextYmd5_1.EnabledTextMinute = isAbleSmoking5

        If Not isAbleSmoking5 Then
            ToolItems5_1.CmbValue = Nothing
            ToolTextYmd5_1.TimeValue = Nothing
            ToolTextYmd5_1.MinuteValue = Nothing
            ToolTextYmd5_1.DayValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Question 6 only drives its single follow-up combo.
    ''' </summary>
    Private Sub ToolItems6_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems6.ChangedCmbValue
        Const NO_SMOKING6 As String = "1"

        Dim isAbleSmoking6 = (ToolItems6.CmbValue <> NO_SMOKING6)
        ' Disabling 6-1 empties it (ToolItems.CmbEnabled), as 4-1 and 5-1 are emptied in their handlers.
        ToolItems6_1.AllEnabled = isAbleSmoking6
    End Sub

    ''' <summary>
    ''' The first argument of each item is the code stored in the model and compared in ValidModel
    ''' and the change handlers ("1" no, "2" yes or quit).
    ''' </summary>
    Private Sub AddComboBoxItems()
        ' ToolItem 기본 ComboBox 값 설정
        ToolItems4.AddCmbItem("1", "1. 아니요", "아니요")
        ToolItems4.AddCmbItem("2", "2. 예", "예")
        ToolItems4_1.AddCmbItem("1", "1. 현재피움", "현재피움")
        ToolItems4_1.AddCmbItem("2", "2. 과거에 는피웠으나 현재 피우지 않음", "과거에는 피웠으나 현재 피우지 않음")
        ToolItems5.AddCmbItem("1", "1. 아니요", "아니요")
        ToolItems5.AddCmbItem("2", "2. 예", "예")
        ToolItems5_1.AddCmbItem("1", "1. 현재피움", "현재피움")
        ToolItems5_1.AddCmbItem("2", "2. 과거에는 피웠으나 현재 피우지 않음", "과거에는 피웠으나 현재 피우지 않음")
        ToolItems6.AddCmbItem("1", "1. 아니요", "아니요")
        ToolItems6.AddCmbItem("2", "2. 예", "예")
        ToolItems6_1.AddCmbItem("1", "1. 아니요", "아니요")
        ToolItems6_1.AddCmbItem("2", "2. 월1~2회", "월1~2회")
        ToolItems6_1.AddCmbItem("3", "3. 월3~9회", "월3~9회")
        ToolItems6_1.AddCmbItem("4", "4. 월10~29회", "월10~29회")
        ToolItems6_1.AddCmbItem("5", "5. 매일", "매일")
    End Sub

    ''' <summary>
    ''' Only answer "2" (quit) enables years since quitting; any other answer empties it, so it is
    ''' not committed for a current smoker.
    ''' </summary>
    Private Sub ToolItems4_1_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems4_1.ChangedCmbValue
        Const IS_QUIT_SMOKING As String = "2" ' 과거에는 피웠으나 현재 피우지 않음
        Dim isQuitSmoking = (ToolItems4_1.CmbValue = IS_QUIT_SMOKING)
        ToolTextYmd4_1.EnabledTextDay = isQuitSmoking

        If Not isQuitSmoking Then
            ToolTextYmd4_1.DayValue = ""
        End If
    End Sub

    ''' <summary>
    ''' The same rule as 4-1, applied to 5-1's years-since-quitting field.
    ''' </summary>
    Private Sub ToolItems5_1_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolItems5_1.ChangedCmbValue
        Const IS_QUIT_SMOKING As String = "2" ' 과거에는 피웠으나 현재 피우지 않음
        Dim isQuitSmoking = (ToolItems5_1.CmbValue = IS_QUIT_SMOKING)
        ToolTextYmd5_1.EnabledTextDay = isQuitSmoking

        If Not isQuitSmoking Then
            ToolTextYmd5_1.DayValue = ""
        End If
    End Sub
End Class
