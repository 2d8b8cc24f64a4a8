Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Downloads the examinee's web questionnaire (password from the examinee) and loads the answers
''' into the questionnaire view that opened it; nothing is saved until that view is saved.
''' </summary>
Public Class frmQuestionnaireLoad

    Private ReadOnly _injuk As ExamInjukModel
    Private ReadOnly _view As Control

    Public Sub New(injuk As ExamInjukModel, view As Control)
        InitializeComponent()
        _injuk = injuk
        _view = view
    End Sub

    Private Async Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        If StringModule.IsEmpty(txtPwd.Text) Then
            Msg("Web 문진표 비밀번호를 입력해주세요..!", MessageBoxButtons.OK, 1, "")
            txtPwd.Focus()
            Exit Sub
        End If

        btnLoad.Enabled = False
        Dim result = Await New Api().FetchMunjinAPI(_injuk, txtPwd.Text)
        btnLoad.Enabled = True
        ' Api logs the service's error reply and returns Nothing; an empty row list means no
        ' questionnaire was submitted under this password.
        If result Is Nothing OrElse result.RowData.Rows.Count = 0 Then
            Msg("Web 문진표를 불러오지 못했습니다. 비밀번호와 제출 여부를 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        If TypeOf _view Is User암검진문진표 Then
            DirectCast(_view, User암검진문진표).ApiLoadCancerQuestion(New ExamCancerQuestionnaireModel(result.RowData))
        Else
            DirectCast(_view, User문진표).ApiLoadGenQuestion(New ExamGenQuestionnaireModel(result.RowData))
        End If
        Msg("Web 문진표를 불러왔습니다. 확인 후 저장해주세요..!", MessageBoxButtons.OK, 1, "")
        Close()
    End Sub

    Private Sub txtPwd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPwd.KeyDown
        If e.KeyCode = Keys.Enter AndAlso btnLoad.Enabled Then btnLoad_Click(btnLoad, EventArgs.Empty)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
