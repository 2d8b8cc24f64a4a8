Imports tallaLia.Models

''' <summary>
''' 금연 처방전 part of Sub생활습관처방전. It reads and writes its own rx_ fields of the shared
''' ExamRxLifeStyleModel; its status check box decides whether the section counts as written.
''' </summary>
Public Class Sub금연처방전

    ''' <summary>
    ''' SetModel only writes: it copies each control of this section into the Sk fields of the model
    ''' it is given and returns nothing. The caller keeps the model and must pass the same instance
    ''' it later validates and saves. Check boxes go through ConvertModule.GetChk, while combo
    ''' values and texts are copied as they stand, empty ones included.
    ''' </summary>
    Public Sub SetModel(m As ExamRxLifeStyleModel)
        m.SkStatus = ConvertModule.GetChk(chkStatus)
        m.Sk = ToolSk.CmbValue
        m.SkNicotineDependence = ToolNicotine.CmbValue
        m.SkCessationPlan = ToolPlan.CmbValue
        m.SkEducation = ConvertModule.GetChk(chk4_1)
        m.SkPrescription = ConvertModule.GetChk(chk4_2)
        m.SkNicotine = ConvertModule.GetChk(chk4_2_1)
        m.SkBupropion = ConvertModule.GetChk(chk4_2_2)
        m.SkVarenicline = ConvertModule.GetChk(chk4_2_3)
        m.SkProgram = ConvertModule.GetChk(chk4_3)
        m.SkDocument = ConvertModule.GetChk(chk4_4)
        m.SkOther = ConvertModule.GetChk(chk4_5)
        m.SkOtherText = txt4_5.Text
        m.SkSufficientWater = ConvertModule.GetChk(chk5_1)
        m.SkSnack = ConvertModule.GetChk(chk5_2)
        m.SkBathShower = ConvertModule.GetChk(chk5_3)
        m.SkMeditation = ConvertModule.GetChk(chk5_4)
        m.SkWalking = ConvertModule.GetChk(chk5_5)
        m.SkOther2 = ConvertModule.GetChk(chk5_6)
        m.SkOtherText2 = txt5_6.Text
        m.SkOtherText3 = txt6.Text
    End Sub

    ''' <summary>
    ''' LoadModel mirrors SetModel field for field and turns stored check values back into states
    ''' with ConvertModule.SetChk. A field added to SetModel, LoadModel or Clear must be added to
    ''' all three, or it is lost on a save and reload.
    ''' </summary>
    Public Sub LoadModel(m As ExamRxLifeStyleModel)
        chkStatus.Checked = ConvertModule.SetChk(m.SkStatus)
        ToolSk.CmbValue = m.Sk
        ToolNicotine.CmbValue = m.SkNicotineDependence
        ToolPlan.CmbValue = m.SkCessationPlan
        chk4_1.Checked = ConvertModule.SetChk(m.SkEducation)
        chk4_2.Checked = ConvertModule.SetChk(m.SkPrescription)
        chk4_2_1.Checked = ConvertModule.SetChk(m.SkNicotine)
        chk4_2_2.Checked = ConvertModule.SetChk(m.SkBupropion)
        chk4_2_3.Checked = ConvertModule.SetChk(m.SkVarenicline)
        chk4_3.Checked = ConvertModule.SetChk(m.SkProgram)
        chk4_4.Checked = ConvertModule.SetChk(m.SkDocument)
        chk4_5.Checked = ConvertModule.SetChk(m.SkOther)
        txt4_5.Text = m.SkOtherText
        chk5_1.Checked = ConvertModule.SetChk(m.SkSufficientWater)
        chk5_2.Checked = ConvertModule.SetChk(m.SkSnack)
        chk5_3.Checked = ConvertModule.SetChk(m.SkBathShower)
        chk5_4.Checked = ConvertModule.SetChk(m.SkMeditation)
        chk5_5.Checked = ConvertModule.SetChk(m.SkWalking)
        chk5_6.Checked = ConvertModule.SetChk(m.SkOther2)
        txt5_6.Text = m.SkOtherText2
        txt6.Text = m.SkOtherText3
    End Sub

    Public Sub Clear()
        ' Clear gives the combos Nothing, while the text boxes get an empty string and every check
        ' box False.
        chkStatus.Checked = False
        ToolSk.CmbValue = Nothing
        ToolNicotine.CmbValue = Nothing
        ToolPlan.CmbValue = Nothing
        chk4_1.Checked = False
        chk4_2.Checked = False
        chk4_2_1.Checked = False
        chk4_2_2.Checked = False
        chk4_2_3.Checked = False
        chk4_3.Checked = False
        chk4_4.Checked = False
        chk4_5.Checked = False
        txt4_5.Text = ""
        chk5_1.Checked = False
        chk5_2.Checked = False
        chk5_3.Checked = False
        chk5_4.Checked = False
        chk5_5.Checked = False
        chk5_6.Checked = False
        txt5_6.Text = ""
        txt6.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the model's own check and rethrows its first failure with the control to focus.
    ''' </summary>
    Public Sub ValidModel(m As ExamRxLifeStyleModel, genQ As ExamGenQuestionnaireModel)
        Try
            ' The questionnaire model goes to ValidateSmoking together with this model. Only
            ' RxLifestyleException is caught here, so any other exception leaves the method
            ' unchanged.
            m.ValidateSmoking(genQ)
        Catch ex As RxLifestyleException
            ' Each error type picks the control the user must fix. The smoker and questionnaire
            ' errors point at chkStatus, and questions 1 to 3 point at the inner cmb of their
            ' combo tools. The two 기타 errors point at txt4_5 and txt5_6. An unlisted type also
            ' falls back to chkStatus, so every failure still comes with a control to focus.
            Select Case ex.ErrorType
                Case EErrorType.흡연대상자
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
                Case EErrorType.문진표_4번
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
                Case EErrorType.금연_1번
                    Throw New ReturnCtrlException(ex.Message, ToolSk.cmb)
                Case EErrorType.금연_2번
                    Throw New ReturnCtrlException(ex.Message, ToolNicotine.cmb)
                Case EErrorType.금연_3번
                    Throw New ReturnCtrlException(ex.Message, ToolPlan.cmb)
                Case EErrorType.금연_4_5번
                    Throw New ReturnCtrlException(ex.Message, txt4_5)
                Case EErrorType.금연_5_6번
                    Throw New ReturnCtrlException(ex.Message, txt5_6)
                Case Else
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
            End Select
        End Try
    End Sub

End Class
