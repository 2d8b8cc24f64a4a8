Imports tallaLia.Models

''' <summary>
''' 비만 처방전 part of Sub생활습관처방전. It reads and writes its own rx_ fields of the shared
''' ExamRxLifeStyleModel; its status check box decides whether the section counts as written.
''' </summary>
Public Class Sub비만처방전

    ''' <summary>
    ''' Writes this section's fields into the model the caller passes in instead of building a new
    ''' one, so one shared ExamRxLifeStyleModel collects every prescription section before saving.
    ''' Fields of other sections are not touched. Check boxes go through ConvertModule.GetChk, combo
    ''' tools through CmbValue, and text boxes are copied as typed.
    ''' </summary>
    Public Sub SetModel(m As ExamRxLifeStyleModel)
        m.OwStatus = ConvertModule.GetChk(chkStatus)
        m.Ow1 = ToolOw1.CmbValue
        m.Ow2 = ToolOw2.CmbValue
        m.Ow3 = ToolOw3.CmbValue
        m.Ow4Status = ConvertModule.GetChk(chk4Status)
        m.Ow4pLow = txt4pLow.Text
        m.Ow4kgGoal = txt4kgGoal.Text
        m.Ow4Month = txt4Month.Text
        m.Ow4kgLoss = txt4kgLoss.Text
        m.Ow5_1 = ConvertModule.GetChk(chk5_1)
        m.Ow5_2 = ConvertModule.GetChk(chk5_2)
        m.Ow5_3 = ConvertModule.GetChk(chk5_3)
        m.Ow5_4 = ConvertModule.GetChk(chk5_4)
        m.Ow5_5 = ConvertModule.GetChk(chk5_5)
        m.Ow5_6 = ConvertModule.GetChk(chk5_6)
        m.Ow5_7 = ConvertModule.GetChk(chk5_7)
        m.Ow5_8 = ConvertModule.GetChk(chk5_8)
        m.Ow5_9 = ConvertModule.GetChk(chk5_9)
        m.Ow5_9kita = txt5_9.Text
        m.Ow6_1 = ConvertModule.GetChk(chk6_1)
        m.Ow6_2 = ConvertModule.GetChk(chk6_2)
        m.Ow6_3 = ConvertModule.GetChk(chk6_3)
        m.Ow6_4 = ConvertModule.GetChk(chk6_4)
        m.Ow6_5 = ConvertModule.GetChk(chk6_5)
        m.Ow6_6 = ConvertModule.GetChk(chk6_6)
        m.Ow6_7 = ConvertModule.GetChk(chk6_7)
        m.Ow6_8 = ConvertModule.GetChk(chk6_8)
        m.Ow6_9 = ConvertModule.GetChk(chk6_9)
        m.Ow6_10 = ConvertModule.GetChk(chk6_10)
        m.Ow6_11 = ConvertModule.GetChk(chk6_11)
        m.Ow6_11kita = txt6_11.Text
        m.Ow7kita = txt7.Text
    End Sub

    ''' <summary>
    ''' Mirrors SetModel field for field, using ConvertModule.SetChk as the inverse of GetChk. A
    ''' field added to SetModel must also be added here and to Clear, or it will be saved but not
    ''' shown again, or shown but not reset.
    ''' </summary>
    Public Sub LoadModel(m As ExamRxLifeStyleModel)
        chkStatus.Checked = ConvertModule.SetChk(m.OwStatus)
        ToolOw1.CmbValue = m.Ow1
        ToolOw2.CmbValue = m.Ow2
        ToolOw3.CmbValue = m.Ow3
        chk4Status.Checked = ConvertModule.SetChk(m.Ow4Status)
        txt4pLow.Text = m.Ow4pLow
        txt4kgGoal.Text = m.Ow4kgGoal
        txt4Month.Text = m.Ow4Month
        txt4kgLoss.Text = m.Ow4kgLoss
        chk5_1.Checked = ConvertModule.SetChk(m.Ow5_1)
        chk5_2.Checked = ConvertModule.SetChk(m.Ow5_2)
        chk5_3.Checked = ConvertModule.SetChk(m.Ow5_3)
        chk5_4.Checked = ConvertModule.SetChk(m.Ow5_4)
        chk5_5.Checked = ConvertModule.SetChk(m.Ow5_5)
        chk5_6.Checked = ConvertModule.SetChk(m.Ow5_6)
        chk5_7.Checked = ConvertModule.SetChk(m.Ow5_7)
        chk5_8.Checked = ConvertModule.SetChk(m.Ow5_8)
        chk5_9.Checked = ConvertModule.SetChk(m.Ow5_9)
        txt5_9.Text = m.Ow5_9kita
        chk6_1.Checked = ConvertModule.SetChk(m.Ow6_1)
        chk6_2.Checked = ConvertModule.SetChk(m.Ow6_2)
        chk6_3.Checked = ConvertModule.SetChk(m.Ow6_3)
        chk6_4.Checked = ConvertModule.SetChk(m.Ow6_4)
        chk6_5.Checked = ConvertModule.SetChk(m.Ow6_5)
        chk6_6.Checked = ConvertModule.SetChk(m.Ow6_6)
        chk6_7.Checked = ConvertModule.SetChk(m.Ow6_7)
        chk6_8.Checked = ConvertModule.SetChk(m.Ow6_8)
        chk6_9.Checked = ConvertModule.SetChk(m.Ow6_9)
        chk6_10.Checked = ConvertModule.SetChk(m.Ow6_10)
        chk6_11.Checked = ConvertModule.SetChk(m.Ow6_11)
        txt6_11.Text = m.Ow6_11kita
        txt7.Text = m.Ow7kita
    End Sub

    ''' <summary>
    ''' Resets every control that SetModel and LoadModel use. A SetModel call right after Clear
    ''' therefore reads only unchecked boxes, empty combos and empty text.
    ''' </summary>
    Public Sub Clear()
        chkStatus.Checked = False
        ToolOw1.CmbValue = Nothing
        ToolOw2.CmbValue = Nothing
        ToolOw3.CmbValue = Nothing
        chk4Status.Checked = False
        txt4pLow.Text = ""
        txt4kgGoal.Text = ""
        txt4Month.Text = ""
        txt4kgLoss.Text = ""
        chk5_1.Checked = False
        chk5_2.Checked = False
        chk5_3.Checked = False
        chk5_4.Checked = False
        chk5_5.Checked = False
        chk5_6.Checked = False
        chk5_7.Checked = False
        chk5_8.Checked = False
        chk5_9.Checked = False
        txt5_9.Text = ""
        chk6_1.Checked = False
        chk6_2.Checked = False
        chk6_3.Checked = False
        chk6_4.Checked = False
        chk6_5.Checked = False
        chk6_6.Checked = False
        chk6_7.Checked = False
        chk6_8.Checked = False
        chk6_9.Checked = False
        chk6_10.Checked = False
        chk6_11.Checked = False
        txt6_11.Text = ""
        txt7.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the model's own check and rethrows its first failure with the control to focus.
    ''' </summary>
    Public Sub ValidModel(m As ExamRxLifeStyleModel)
        ' The rules live in the model's ValidateOverWeight. This method only turns the model's
        ' first failure into a ReturnCtrlException that carries the control to focus.
        Try
            m.ValidateOverWeight()
        Catch ex As RxLifestyleException
            ' Each error type points to the control the user must correct. Combo tools pass their
            ' inner cmb so that focus lands on the editable combo itself.
            Select Case ex.ErrorType
                Case EErrorType.비만1번체중
                    Throw New ReturnCtrlException(ex.Message, ToolOw1.cmb)
                Case EErrorType.비만2번복부비만
                    Throw New ReturnCtrlException(ex.Message, ToolOw2.cmb)
                Case EErrorType.비만3번질병발생위험
                    Throw New ReturnCtrlException(ex.Message, ToolOw3.cmb)
                Case EErrorType.비만4번퍼센트까지낮춤
                    Throw New ReturnCtrlException(ex.Message, txt4pLow)
                Case EErrorType.비만4번Kg목표
                    Throw New ReturnCtrlException(ex.Message, txt4kgGoal)
                Case EErrorType.비만4번개월
                    Throw New ReturnCtrlException(ex.Message, txt4Month)
                ' The 비만Kg감량 error maps to the fourth item's kg-loss box, the last of the four
                ' text fields in item 4.
                Case EErrorType.비만Kg감량
                    Throw New ReturnCtrlException(ex.Message, txt4kgLoss)
                Case EErrorType.비만5_9번기타
                    Throw New ReturnCtrlException(ex.Message, txt5_9)
                Case EErrorType.비만6_11번기타
                    Throw New ReturnCtrlException(ex.Message, txt6_11)
                ' Any error type not listed above points to the status check box. Only
                ' RxLifestyleException is caught here, so any other exception passes through
                ' unchanged.
                Case Else
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
            End Select
        End Try
    End Sub

End Class
