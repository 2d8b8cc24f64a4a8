Imports tallaLia.Models

''' <summary>
''' 운동 처방전 part of Sub생활습관처방전. It reads and writes its own rx_ fields of the shared
''' ExamRxLifeStyleModel; its status check box decides whether the section counts as written.
''' </summary>
Public Class Sub운동처방전

    ''' <summary>
    ''' Copies each control into its Ex field of the model: check boxes go through
    ''' ConvertModule.GetChk, the three combo tools give CmbValue, and text boxes give Text as is.
    ''' LoadModel and Clear touch the same controls in the same order, so a new field needs a line
    ''' in all three methods.
    ''' </summary>
    Public Sub SetModel(m As ExamRxLifeStyleModel)
        m.ExStatus = ConvertModule.GetChk(chkStatus)
        m.ExExerciseLevel = ToolLevel.CmbValue
        m.ExFastWalking = ConvertModule.GetChk(chk2_1)
        m.ExWalking = ConvertModule.GetChk(chk2_2)
        m.ExClimbing = ConvertModule.GetChk(chk2_3)
        m.ExSwimming = ConvertModule.GetChk(chk2_4)
        m.ExAquaticExercise = ConvertModule.GetChk(chk2_5)
        m.ExCycling = ConvertModule.GetChk(chk2_6)
        m.ExAerobics = ConvertModule.GetChk(chk2_7)
        m.ExDance = ConvertModule.GetChk(chk2_8)
        m.ExYoga = ConvertModule.GetChk(chk2_9)
        m.ExStrengthTraining = ConvertModule.GetChk(chk2_10)
        m.ExOther = ConvertModule.GetChk(chk2_11)
        ' The text is stored whatever chk2_11 holds; this method does not tie the two together.
        m.ExOtherText2_11 = txt2_11.Text
        m.ExExerciseTime = ToolTime.CmbValue
        ' txt2_2 pairs with ToolTime as free text for the exercise time, not with chk2_2;
        ' ValidModel likewise sends 운동2_2번운동시간 errors to ToolTime.
        m.ExExerciseTimeText = txt2_2.Text
        m.ExExerciseFrequency = ToolFrequency.CmbValue
        m.ExObesityOverweight = ConvertModule.GetChk(chk3_1)
        m.ExStress = ConvertModule.GetChk(chk3_2)
        m.ExHypertension = ConvertModule.GetChk(chk3_3)
        m.ExDiabetes = ConvertModule.GetChk(chk3_4)
        m.ExHeartDisease = ConvertModule.GetChk(chk3_5)
        m.ExStroke = ConvertModule.GetChk(chk3_6)
        m.ExDyslipidemia = ConvertModule.GetChk(chk3_7)
        m.ExOsteoporosis = ConvertModule.GetChk(chk3_8)
        m.ExJointPainBackPain = ConvertModule.GetChk(chk3_9)
        m.ExFalls = ConvertModule.GetChk(chk3_10)
        m.ExDepression = ConvertModule.GetChk(chk3_11)
        m.ExOtherKita = ConvertModule.GetChk(chk3_12)
        m.ExOtherText3_12 = txt3_12.Text
        ' txt4 has no check box of its own, so its text is written on every call.
        m.ExOtherText4 = txt4.Text
    End Sub

    ''' <summary>
    ''' Reverses SetModel: ConvertModule.SetChk turns each stored value back into a Checked state,
    ''' and combo and text controls take the model values directly.
    ''' </summary>
    Public Sub LoadModel(m As ExamRxLifeStyleModel)
        chkStatus.Checked = ConvertModule.SetChk(m.ExStatus)
        ToolLevel.CmbValue = m.ExExerciseLevel
        chk2_1.Checked = ConvertModule.SetChk(m.ExFastWalking)
        chk2_2.Checked = ConvertModule.SetChk(m.ExWalking)
        chk2_3.Checked = ConvertModule.SetChk(m.ExClimbing)
        chk2_4.Checked = ConvertModule.SetChk(m.ExSwimming)
        chk2_5.Checked = ConvertModule.SetChk(m.ExAquaticExercise)
        chk2_6.Checked = ConvertModule.SetChk(m.ExCycling)
        chk2_7.Checked = ConvertModule.SetChk(m.ExAerobics)
        chk2_8.Checked = ConvertModule.SetChk(m.ExDance)
        chk2_9.Checked = ConvertModule.SetChk(m.ExYoga)
        chk2_10.Checked = ConvertModule.SetChk(m.ExStrengthTraining)
        chk2_11.Checked = ConvertModule.SetChk(m.ExOther)
        txt2_11.Text = m.ExOtherText2_11
        ToolTime.CmbValue = m.ExExerciseTime
        txt2_2.Text = m.ExExerciseTimeText
        ToolFrequency.CmbValue = m.ExExerciseFrequency
        chk3_1.Checked = ConvertModule.SetChk(m.ExObesityOverweight)
        chk3_2.Checked = ConvertModule.SetChk(m.ExStress)
        chk3_3.Checked = ConvertModule.SetChk(m.ExHypertension)
        chk3_4.Checked = ConvertModule.SetChk(m.ExDiabetes)
        chk3_5.Checked = ConvertModule.SetChk(m.ExHeartDisease)
        chk3_6.Checked = ConvertModule.SetChk(m.ExStroke)
        chk3_7.Checked = ConvertModule.SetChk(m.ExDyslipidemia)
        chk3_8.Checked = ConvertModule.SetChk(m.ExOsteoporosis)
        chk3_9.Checked = ConvertModule.SetChk(m.ExJointPainBackPain)
        chk3_10.Checked = ConvertModule.SetChk(m.ExFalls)
        chk3_11.Checked = ConvertModule.SetChk(m.ExDepression)
        chk3_12.Checked = ConvertModule.SetChk(m.ExOtherKita)
        txt3_12.Text = m.ExOtherText3_12
        txt4.Text = m.ExOtherText4
    End Sub

    Public Sub Clear()
        ' Resets only the controls and leaves any model untouched; a later SetModel call is what
        ' writes this blank state into a model, as unchecked boxes, Nothing combos and empty
        ' strings.
        chkStatus.Checked = False
        ToolLevel.CmbValue = Nothing
        chk2_1.Checked = False
        chk2_2.Checked = False
        chk2_3.Checked = False
        chk2_4.Checked = False
        chk2_5.Checked = False
        chk2_6.Checked = False
        chk2_7.Checked = False
        chk2_8.Checked = False
        chk2_9.Checked = False
        chk2_10.Checked = False
        chk2_11.Checked = False
        txt2_11.Text = ""
        ToolTime.CmbValue = Nothing
        txt2_2.Text = ""
        ToolFrequency.CmbValue = Nothing
        chk3_1.Checked = False
        chk3_2.Checked = False
        chk3_3.Checked = False
        chk3_4.Checked = False
        chk3_5.Checked = False
        chk3_6.Checked = False
        chk3_7.Checked = False
        chk3_8.Checked = False
        chk3_9.Checked = False
        chk3_10.Checked = False
        chk3_11.Checked = False
        chk3_12.Checked = False
        txt3_12.Text = ""
        txt4.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the model's own check and rethrows its first failure with the control to focus.
    ''' </summary>
    Public Sub ValidModel(m As ExamRxLifeStyleModel)
        Try
            ' Only RxLifestyleException is caught, so any other exception from ValidateExercise
            ' passes through unchanged.
            m.ValidateExercise()
        Catch ex As RxLifestyleException
            ' Each error type picks the control the caller should focus, and the original message
            ' is passed on unchanged.
            Select Case ex.ErrorType
                Case EErrorType.운동1번운동수준
                    ' For the combo tools the inner cmb is handed over rather than the tool
                    ' itself.
                    Throw New ReturnCtrlException(ex.Message, ToolLevel.cmb)
                Case EErrorType.운동2_11번기타
                    Throw New ReturnCtrlException(ex.Message, txt2_11)
                Case EErrorType.운동2_2번운동시간
                    Throw New ReturnCtrlException(ex.Message, ToolTime.cmb)
                Case EErrorType.운동2_3번운동횟수
                    Throw New ReturnCtrlException(ex.Message, ToolFrequency.cmb)
                Case EErrorType.운동3_12번운동횟수
                    ' 운동3_12번운동횟수 is routed to txt3_12, the free text beside chk3_12.
                    Throw New ReturnCtrlException(ex.Message, txt3_12)
                Case Else
                    ' Any error type without its own case, including values later added to
                    ' EErrorType, falls back to the status check box.
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
            End Select
        End Try
    End Sub

End Class
