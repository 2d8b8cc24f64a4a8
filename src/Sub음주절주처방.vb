Imports tallaLia.Models

''' <summary>
''' 음주/절주 처방전 part of Sub생활습관처방전. It reads and writes its own rx_ fields of the shared
''' ExamRxLifeStyleModel; its status check box decides whether the section counts as written.
''' </summary>
Public Class Sub음주절주처방

    ''' <summary>
    ''' Copies each control into its Ac field of the shared model. Check boxes go through
    ''' ConvertModule.GetChk, so the model holds GetChk's encoding rather than a Boolean. The score,
    ''' the texts and the state combo are copied as they stand.
    ''' </summary>
    Public Sub SetModel(m As ExamRxLifeStyleModel)
        m.AcStatus = ConvertModule.GetChk(chkStatus)
        m.AcScore = txtScore.Text
        m.Ac0_1 = ConvertModule.GetChk(chk0_1)
        m.Ac0_2 = ConvertModule.GetChk(chk0_2)
        m.Ac0_3 = ConvertModule.GetChk(chk0_3)
        m.Ac0_4 = ConvertModule.GetChk(chk0_4)
        m.Ac0_5 = ConvertModule.GetChk(chk0_5)
        m.Ac0_6 = ConvertModule.GetChk(chk0_6)
        m.Ac0_7 = ConvertModule.GetChk(chk0_7)
        m.Ac0_8 = ConvertModule.GetChk(chk0_8)
        m.Ac0_8Text = txt0_8.Text
        ' The state combo's value is stored as is. LoadModel writes it back the same way, and
        ' Clear sets it to Nothing.
        m.AcAlcoholState = ToolState.CmbValue
        m.Ac2_1 = ConvertModule.GetChk(chk2_1)
        m.Ac2_2_1 = ConvertModule.GetChk(chk2_2_1)
        m.Ac2_2_2 = ConvertModule.GetChk(chk2_2_2)
        m.Ac2_2_3 = ConvertModule.GetChk(chk2_2_3)
        m.Ac2_3_1 = ConvertModule.GetChk(chk2_3_1)
        m.Ac2_3_2 = ConvertModule.GetChk(chk2_3_2)
        m.Ac3kita = txt3.Text
    End Sub

    ''' <summary>
    ''' Mirrors SetModel field for field, with ConvertModule.SetChk undoing GetChk. A field added to
    ''' one method must be added to the other, or it is lost on a save and load round trip.
    ''' </summary>
    Public Sub LoadModel(m As ExamRxLifeStyleModel)
        chkStatus.Checked = ConvertModule.SetChk(m.AcStatus)
        txtScore.Text = m.AcScore
        chk0_1.Checked = ConvertModule.SetChk(m.Ac0_1)
        chk0_2.Checked = ConvertModule.SetChk(m.Ac0_2)
        chk0_3.Checked = ConvertModule.SetChk(m.Ac0_3)
        chk0_4.Checked = ConvertModule.SetChk(m.Ac0_4)
        chk0_5.Checked = ConvertModule.SetChk(m.Ac0_5)
        chk0_6.Checked = ConvertModule.SetChk(m.Ac0_6)
        chk0_7.Checked = ConvertModule.SetChk(m.Ac0_7)
        chk0_8.Checked = ConvertModule.SetChk(m.Ac0_8)
        txt0_8.Text = m.Ac0_8Text
        ToolState.CmbValue = m.AcAlcoholState
        chk2_1.Checked = ConvertModule.SetChk(m.Ac2_1)
        chk2_2_1.Checked = ConvertModule.SetChk(m.Ac2_2_1)
        chk2_2_2.Checked = ConvertModule.SetChk(m.Ac2_2_2)
        chk2_2_3.Checked = ConvertModule.SetChk(m.Ac2_2_3)
        chk2_3_1.Checked = ConvertModule.SetChk(m.Ac2_3_1)
        chk2_3_2.Checked = ConvertModule.SetChk(m.Ac2_3_2)
        txt3.Text = m.Ac3kita
    End Sub

    ''' <summary>
    ''' Resets exactly the controls SetModel reads. A SetModel call right after Clear therefore
    ''' writes unchecked boxes, empty texts and a Nothing state into the model.
    ''' </summary>
    Public Sub Clear()
        chkStatus.Checked = False
        txtScore.Text = ""
        chk0_1.Checked = False
        chk0_2.Checked = False
        chk0_3.Checked = False
        chk0_4.Checked = False
        chk0_5.Checked = False
        chk0_6.Checked = False
        chk0_7.Checked = False
        chk0_8.Checked = False
        txt0_8.Text = ""
        ToolState.CmbValue = Nothing
        chk2_1.Checked = False
        chk2_2_1.Checked = False
        chk2_2_2.Checked = False
        chk2_2_3.Checked = False
        chk2_3_1.Checked = False
        chk2_3_2.Checked = False
        txt3.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the model's own check and rethrows its first failure with the control to focus.
    ''' </summary>
    Public Sub ValidModel(m As ExamRxLifeStyleModel, genQ As ExamGenQuestionnaireModel)
        ' Only RxLifestyleException is caught here. Any other exception from ValidateAlcohol
        ' passes to the caller unchanged, without a control to focus.
        Try
            m.ValidateAlcohol(genQ)
        Catch ex As RxLifestyleException
            ' Each error type is mapped to the control holding the bad input. 음주대상자 and any type
            ' not listed both point at the status check box, so every caught failure still carries
            ' a control.
            Select Case ex.ErrorType
                Case EErrorType.음주대상자
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
                Case EErrorType.음주점수
                    Throw New ReturnCtrlException(ex.Message, txtScore)
                Case EErrorType.음주기타
                    Throw New ReturnCtrlException(ex.Message, txt0_8)
                Case EErrorType.음주상태
                    Throw New ReturnCtrlException(ex.Message, ToolState.cmb)
                Case Else
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
            End Select
        End Try
    End Sub

End Class
