' Edits question 7 of a questionnaire model, with sub-items 7-1 and 7-2, and implements ISetModel
' so a host can clear, load, validate and commit it. LoadModel copies the model into the period
' combo, the count box and two child controls, and CommitModel copies them back in the same order.
' Period "4" clears and switches off the child controls, disables the count and passes validation
' on its own. Enter moves focus by sending a Tab keystroke through AutoIt.
Imports AutoIt
Imports cspModCommon
Imports DevExpress.XtraEditors
Imports DevExpressLib
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class Sub음주관련문항
    Implements Models.ISetModel(Of Models.ExamGenQuestionnaireModel)

    Public Sub New()
        InitializeComponent()
        ' Items must exist before cmb7_KeyPress checks typed digits against them.
        AddComboBoxItems()
    End Sub

    Public Sub Clear() Implements Models.ISetModel(Of Models.ExamGenQuestionnaireModel).Clear
        cmb7.SetValue(0)
        txt횟수7.Text = Nothing
        Tool음주량7_1.Clear()
        Tool음주량7_2.Clear()
    End Sub

    Public Function ValidModel(question As Models.ExamGenQuestionnaireModel, errorCallback As Action(Of Control)) As Boolean Implements Models.ISetModel(Of Models.ExamGenQuestionnaireModel).ValidModel
        ' Checks run in order: period, count, 7-1, 7-2. The first failure shows a message, passes
        ' the control to errorCallback and returns False.
        If question.AlcoholJugi.IsEmpty Then
            Msg("문진표(일반) 음주 관련 문항 7 번 [주기]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
            errorCallback(cmb7)
            Return False
        Else
            ' Period "4" skips the count and sub-item checks.
            If question.AlcoholJugi = "4" Then Return True

            '2022-04-08 음주관련문항의 횟수가 0 인 경우 저장막기
            If question.Alcohol7.IsEmpty Then
                Msg("문진표(일반) 음주 관련 문항 7 번 [횟수]를 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(txt횟수7)
                Return False
            ElseIf Tool음주량7_1.ValidModel7_1(question) Then
                Msg("문진표(일반) 음주 관련 문항 7-1 번을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(Tool음주량7_1)
                Return False
            ElseIf Tool음주량7_2.ValidModel7_2(question) Then
                Msg("문진표(일반) 음주 관련 문항 7-2 번을 확인해주세요..! ", MessageBoxButtons.OK, 1, "")
                errorCallback(Tool음주량7_2)
                Return False
            End If

            Return True
        End If
    End Function

    Public Function SetModel(question As Models.ExamGenQuestionnaireModel) As Boolean Implements Models.ISetModel(Of Models.ExamGenQuestionnaireModel).SetModel
        ' Nothing is checked here, so callers must run ValidModel first.
        CommitModel(question)
        Return True
    End Function

    Private Sub CommitModel(question As Models.ExamGenQuestionnaireModel)
        question.AlcoholJugi = cmb7.GetValue
        question.Alcohol7 = txt횟수7.Text.Trim
        Tool음주량7_1.SetModel7_1(question)
        Tool음주량7_2.SetModel7_2(question)
    End Sub

    Public Function LoadModel(question As Models.ExamGenQuestionnaireModel) As Boolean Implements Models.ISetModel(Of Models.ExamGenQuestionnaireModel).LoadModel
        cmb7.SetValue(question.AlcoholJugi)
        ' The count is assigned after the combo so that cmb7_EditValueChanged, if it fires, cannot
        ' wipe the loaded count.
        txt횟수7.Text = question.Alcohol7
        Tool음주량7_1.LoadModel7_1(question)
        Tool음주량7_2.LoadModel7_2(question)
        Dim isClear = cmb7.GetValue = "4"
        ' The children are only switched off for "4". For other periods their current state is
        ' kept.
        If isClear Then
            Tool음주량7_1.SwitchOn(Not isClear)
            Tool음주량7_2.SwitchOn(Not isClear)
        End If
        Return True
    End Function

    Private Sub cmb7_EditValueChanged(sender As Object, e As EventArgs) Handles cmb7.EditValueChanged
        Dim isClear = cmb7.GetValue = "4"
        If isClear Then
            Tool음주량7_1.Clear()
            Tool음주량7_2.Clear()
        End If
        ' Every period change empties the count because the count's limit depends on the period.
        Me.txt횟수7.Text = Nothing
        txt횟수7.Enabled = Not isClear
        Tool음주량7_1.SwitchOn(Not isClear)
        Tool음주량7_2.SwitchOn(Not isClear)
    End Sub

    Private Sub AddComboBoxItems()
        cmb7.AddItem("1", "1. 일주일에", 1)
        cmb7.AddItem("2", "2. 한달에", 4)
        cmb7.AddItem("3", "3. 1년에", 48)
        cmb7.AddItem("4", "4. 술을마시지않음", 0)
    End Sub

    Private Sub cmb7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb7.KeyPress
        ' A digit with a matching item selects it directly: "3" selects the yearly item, while "5"
        ' is swallowed. All other keys are swallowed too.
        If Char.IsDigit(e.KeyChar) AndAlso Not e.KeyChar = ChrW(Keys.Back) Then
            If Me.cmb7.Properties.Items.Cast(Of ComboBoxEditL.ComboItem).Any(Function(item) item.Value = e.KeyChar.ToString) Then
                Me.cmb7.SetValue(e.KeyChar)
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txt횟수7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt횟수7.KeyPress
        Dim txtEdit = DirectCast(sender, TextEdit)
        ' The limit follows the period: 7 for "1", 30 for "2" and 365 for "3". No limit is set
        ' when no period is selected.
        Select Case cmb7.GetValue
            Case "1"
                txtEdit.MaxValue(e, 7)
            Case "2"
                txtEdit.MaxValue(e, 30)
            Case "3"
                txtEdit.MaxValue(e, 365)
        End Select
    End Sub

    Private Sub cmb7_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb7.KeyDown
        ' Escape or Backspace resets the selection to 0, as Clear does.
        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back Then Me.cmb7.SetValue(0)
        If e.KeyCode = Keys.Enter Then AutoItX.Send("{tab}", 0)
    End Sub

    Private Sub txt횟수7_KeyDown(sender As Object, e As KeyEventArgs) Handles txt횟수7.KeyDown
        If e.KeyCode = Keys.Enter Then AutoItX.Send("{tab}", 0)
    End Sub

End Class
