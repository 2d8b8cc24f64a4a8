' Binds a form section of seven physical-activity answers to an ExamGenQuestionnaireModel: day
' counts for items 8-1, 9-1 and 10, and hour/minute pairs for 8-2 and 9-2. LoadModel copies model
' values into the input controls, and SetModel copies them back through CommitModel. ValidModel
' reads the model rather than the controls, so the model must be committed before validation can
' see what is on screen. Key-press handlers cap each box at 7, 24 or 59.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread
Imports cspVarSetup
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors

''' <summary>
''' 문진표(일반) 신체활동관련 문항
''' </summary>
Public Class Sub신체활동관련문항
    Implements ISetModel(Of ExamGenQuestionnaireModel)

    ''' <summary>
    ''' Resets all seven inputs to Nothing, covering both the hour and minute parts of 8-2 and 9-2.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGenQuestionnaireModel).Clear
        ToolTextYmd8_1.DayValue = Nothing
        ToolTextYmd8_2.TimeValue = Nothing
        ToolTextYmd8_2.MinuteValue = Nothing


        ToolTextYmd9_1.DayValue = Nothing
        ToolTextYmd9_2.TimeValue = Nothing
        ToolTextYmd9_2.MinuteValue = Nothing


        ToolTextYmd10.DayValue = Nothing


    End Sub


    ''' <summary>
    ''' Stops at the first missing answer. It shows a message, passes the offending inner text box
    ''' to errorCallback so the caller can focus it, and returns False.
    ''' </summary>
    Public Function ValidModel(question As ExamGenQuestionnaireModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).ValidModel

        ' Because of the ElseIf, the 8-2 pair is checked only when 8-1 has a day count.
        If question.Exday8_1.IsEmpty Then
            Msg("문진표(일반) 신체활동(운동) 8-1 [일]수를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolTextYmd8_1.txtDay)
            Return False

        ElseIf question.Extime8_2.IsEmpty AndAlso question.Exmin8_2.IsEmpty Then

            ' A pair fails only when both parts are empty, so 1 hour with blank minutes passes.
            ' When both are empty, the hour box is the one reported.
            If question.Extime8_2.IsEmpty Then
                Msg("문진표(일반) 신체활동(운동) 8-2 [시간]을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(ToolTextYmd8_2.txtTime)
                Return False
            End If

            If question.Exmin8_2.IsEmpty Then
                Msg("문진표(일반) 신체활동(운동) 8-2 [분]을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(ToolTextYmd8_2.txtMinute)
                Return False
            End If

        End If


        ' Item 9 is reached only if item 8 passed, and it follows the same day-then-pair rule.
        If question.Exday9_1.IsEmpty Then
            Msg("문진표(일반) 신체활동(운동) 9-1 [일]수를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolTextYmd9_1.txtDay)
            Return False

        ElseIf question.Extime9_2.IsEmpty AndAlso question.Exmin9_2.IsEmpty Then

            If question.Extime9_2.IsEmpty Then
                Msg("문진표(일반) 신체활동(운동) 9-2 [시간]을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(ToolTextYmd9_2.txtTime)
                Return False
            End If

            If question.Exmin9_2.IsEmpty Then
                Msg("문진표(일반) 신체활동(운동) 9-2 [분]을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(ToolTextYmd9_2.txtMinute)
                Return False
            End If

        End If


        ' Item 10 has only a day count, with no time pair.
        If question.Exday10.IsEmpty Then
            Msg("문진표(일반) 신체활동(운동) 10 [일]수를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(ToolTextYmd10.txtDay)
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Always returns True, because no validation happens here.
    ''' </summary>
    Public Function SetModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).SetModel

        CommitModel(question)

        Return True
    End Function

    Public Function LoadModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).LoadModel


        ToolTextYmd8_1.DayValue = question.Exday8_1
        ToolTextYmd8_2.TimeValue = question.Extime8_2
        ToolTextYmd8_2.MinuteValue = question.Exmin8_2


        ToolTextYmd9_1.DayValue = question.Exday9_1
        ToolTextYmd9_2.TimeValue = question.Extime9_2
        ToolTextYmd9_2.MinuteValue = question.Exmin9_2


        ToolTextYmd10.DayValue = question.Exday10


        Return True
    End Function

    ''' <summary>
    ''' Uses the same seven field pairings as LoadModel, in the opposite direction, so a new field
    ''' must be added to both.
    ''' </summary>
    Private Sub CommitModel(question As ExamGenQuestionnaireModel)


        question.Exday8_1 = ToolTextYmd8_1.DayValue
        question.Extime8_2 = ToolTextYmd8_2.TimeValue
        question.Exmin8_2 = ToolTextYmd8_2.MinuteValue


        question.Exday9_1 = ToolTextYmd9_1.DayValue
        question.Extime9_2 = ToolTextYmd9_2.TimeValue
        question.Exmin9_2 = ToolTextYmd9_2.MinuteValue


        question.Exday10 = ToolTextYmd10.DayValue

    End Sub

    ''' <summary>
    ''' One handler is shared by the three day boxes and passes 7 as the upper bound. It assumes the
    ''' event argument is a KeyPressEventArgs.
    ''' </summary>
    Private Sub ToolTextYmd10_ChangedTextEditValueMaxDay(sender As Object, e As EventArgs) Handles ToolTextYmd8_1.ChangedTextEditValueMaxDay, ToolTextYmd9_1.ChangedTextEditValueMaxDay, ToolTextYmd10.ChangedTextEditValueMaxDay
        DevExpressModule.MaxValue(CType(sender, TextEdit), CType(e, KeyPressEventArgs), 7)
    End Sub

    ''' <summary>
    ''' Shared by both hour boxes, with an upper bound of 24.
    ''' </summary>
    Private Sub ToolTextYmd9_2_ChangedTextEditValueMaxTime(sender As Object, e As EventArgs) Handles ToolTextYmd8_2.ChangedTextEditValueMaxTime, ToolTextYmd9_2.ChangedTextEditValueMaxTime
        DevExpressModule.MaxValue(CType(sender, TextEdit), CType(e, KeyPressEventArgs), 24)
    End Sub

    ''' <summary>
    ''' Shared by both minute boxes, with an upper bound of 59.
    ''' </summary>
    Private Sub ToolTextYmd9_2_ChangedTextEditValueMaxMinute(sender As Object, e As EventArgs) Handles ToolTextYmd8_2.ChangedTextEditValueMaxMinute, ToolTextYmd9_2.ChangedTextEditValueMaxMinute
        DevExpressModule.MaxValue(CType(sender, TextEdit), CType(e, KeyPressEventArgs), 59)
    End Sub
End Class
