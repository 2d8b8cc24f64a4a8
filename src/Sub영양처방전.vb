Imports tallaLia.Models

''' <summary>
''' 영양 처방전 part of Sub생활습관처방전. It reads and writes its own rx_ fields of the shared
''' ExamRxLifeStyleModel; its status check box decides whether the section counts as written.
''' </summary>
Public Class Sub영양처방전

    ''' <summary>
    ''' Writes this section's fields into the shared model the caller passes in and leaves other
    ''' sections' fields as they are. Check boxes go through ConvertModule.GetChk, the combo tool
    ''' through CmbValue, and text boxes are copied as typed.
    ''' </summary>
    Public Sub SetModel(m As ExamRxLifeStyleModel)
        m.NuStatus = ConvertModule.GetChk(chkStatus)
        m.Nu1 = ToolNu1.CmbValue
        m.Nu2_1 = ConvertModule.GetChk(chk2_1)
        m.Nu2_2 = ConvertModule.GetChk(chk2_2)
        m.Nu2_3 = ConvertModule.GetChk(chk2_3)
        m.Nu2_4 = ConvertModule.GetChk(chk2_4)
        m.Nu2_5 = ConvertModule.GetChk(chk2_5)
        m.Nu2_6 = ConvertModule.GetChk(chk2_6)
        m.Nu2_7 = ConvertModule.GetChk(chk2_7)
        m.Nu2_8 = ConvertModule.GetChk(chk2_8)
        m.Nu2_9 = ConvertModule.GetChk(chk2_9)
        m.Nu2_10 = ConvertModule.GetChk(chk2_10)
        m.Nu3_1 = ConvertModule.GetChk(chk3_1)
        m.Nu3_2 = ConvertModule.GetChk(chk3_2)
        m.Nu3_3 = ConvertModule.GetChk(chk3_3)
        m.Nu3_4 = ConvertModule.GetChk(chk3_4)
        m.Nu3_5 = ConvertModule.GetChk(chk3_5)
        m.Nu3_6 = ConvertModule.GetChk(chk3_6)
        m.Nu3_7 = ConvertModule.GetChk(chk3_7)
        m.Nu3_8 = ConvertModule.GetChk(chk3_8)
        m.Nu3_9 = ConvertModule.GetChk(chk3_9)
        m.Nu3_10 = ConvertModule.GetChk(chk3_10)
        m.Nu3_10kita = txt3_10.Text
        m.NuOtherKita = txt4.Text
    End Sub

    ''' <summary>
    ''' Mirrors SetModel field for field, using ConvertModule.SetChk. A new field has to be added to
    ''' SetModel, LoadModel and Clear together, or it will not round-trip or reset.
    ''' </summary>
    Public Sub LoadModel(m As ExamRxLifeStyleModel)
        chkStatus.Checked = ConvertModule.SetChk(m.NuStatus)
        ToolNu1.CmbValue = m.Nu1
        chk2_1.Checked = ConvertModule.SetChk(m.Nu2_1)
        chk2_2.Checked = ConvertModule.SetChk(m.Nu2_2)
        chk2_3.Checked = ConvertModule.SetChk(m.Nu2_3)
        chk2_4.Checked = ConvertModule.SetChk(m.Nu2_4)
        chk2_5.Checked = ConvertModule.SetChk(m.Nu2_5)
        chk2_6.Checked = ConvertModule.SetChk(m.Nu2_6)
        chk2_7.Checked = ConvertModule.SetChk(m.Nu2_7)
        chk2_8.Checked = ConvertModule.SetChk(m.Nu2_8)
        chk2_9.Checked = ConvertModule.SetChk(m.Nu2_9)
        chk2_10.Checked = ConvertModule.SetChk(m.Nu2_10)
        chk3_1.Checked = ConvertModule.SetChk(m.Nu3_1)
        chk3_2.Checked = ConvertModule.SetChk(m.Nu3_2)
        chk3_3.Checked = ConvertModule.SetChk(m.Nu3_3)
        chk3_4.Checked = ConvertModule.SetChk(m.Nu3_4)
        chk3_5.Checked = ConvertModule.SetChk(m.Nu3_5)
        chk3_6.Checked = ConvertModule.SetChk(m.Nu3_6)
        chk3_7.Checked = ConvertModule.SetChk(m.Nu3_7)
        chk3_8.Checked = ConvertModule.SetChk(m.Nu3_8)
        chk3_9.Checked = ConvertModule.SetChk(m.Nu3_9)
        chk3_10.Checked = ConvertModule.SetChk(m.Nu3_10)
        txt3_10.Text = m.Nu3_10kita
        txt4.Text = m.NuOtherKita
    End Sub

    ''' <summary>
    ''' Resets every control SetModel reads. A SetModel call right after Clear stores only unchecked
    ''' boxes, an empty combo and empty text.
    ''' </summary>
    Public Sub Clear()
        chkStatus.Checked = False
        ToolNu1.CmbValue = Nothing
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
        txt3_10.Text = ""
        txt4.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the model's own check and rethrows its first failure with the control to focus.
    ''' </summary>
    Public Sub ValidModel(m As ExamRxLifeStyleModel)
        ' The rules are in the model's ValidateNutrition. Here its first failure is only rethrown
        ' as a ReturnCtrlException that names the control to focus.
        Try
            m.ValidateNutrition()
        Catch ex As RxLifestyleException
            ' Only two error types have their own control. The combo case passes the inner cmb so
            ' focus reaches the editable combo.
            Select Case ex.ErrorType
                Case EErrorType.영양1번
                    Throw New ReturnCtrlException(ex.Message, ToolNu1.cmb)
                Case EErrorType.영양10번기타
                    Throw New ReturnCtrlException(ex.Message, txt3_10)
                ' Every other nutrition error, including any not listed here, points to the status
                ' check box. Exceptions other than RxLifestyleException are not caught and pass
                ' through unchanged.
                Case Else
                    Throw New ReturnCtrlException(ex.Message, chkStatus)
            End Select
        End Try
    End Sub

End Class
