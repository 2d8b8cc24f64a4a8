' Opens the program's dialogs modally, such as code lookup, code registration, doctor search,
' deletion and agreements, and passes any result back into the caller's editor or ByRef flag. Each
' call builds a new form, prepares it, shows it, reads its result and then disposes it. Any
' exception is shown through Msg rather than passed on.
Imports System.Windows.Forms
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports DevExpress.XtraEditors

Public Module FormCallerModule

    ''' <summary>
    ''' 부서 출처 부르기 이건 컨트롤 형태로 보여주기 위함
    ''' </summary>
    ''' <param name="gumjin"></param>
    Public Sub CallerAppointmentCode(gumjin As String, subgubun As String, textBox As DevExpress.XtraEditors.TextEdit)
        Try
            Dim frm As New frmAppointmentCode
            ' An empty gumjin ends the call before any setup.
            If IsEmpty(gumjin) Then
                Exit Sub
            End If

            ' FristSetting runs before ListLoad, so the list is loaded into a form already set up
            ' for this gumjin.
            Call frm.FristSetting(gumjin)
            Call frm.ListLoad(gumjin, subgubun)

            frm.ShowDialog()

            If frm.DialogResult = DialogResult.OK Then
                ' The editor changes only on OK; cancelling leaves its value as it was.
                textBox.EditValue = frm.GetSelectedNames()
            End If

            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' 코드 등록 화면
    ''' </summary>
    Public Sub CallerCodeRegsiter()
        Try
            Dim frm As New frmCodeRegister()
            Call frm.FristSetting()

            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' 코드 검색 화면
    ''' </summary>
    ''' <param name="gumjin"></param>
    ''' <param name="subgubun"></param>
    ''' <param name="text"></param>
    Public Sub AddCallCodeRegsiter(gumjin As String, subgubun As String, text As String)
        Try
            Dim frm As New frmCodeRegister()
            Call frm.SetStarting(gumjin, subgubun, text)

            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' 문진의사 찾기
    ''' </summary>
    Public Sub CallerDoctorSeek()
        Try
            Dim frm As New frmDoctorSeek()
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub


    Public Sub CallerDelete(info As Models.CombinedSearchKind,
                            gumjin As Models.ExamGumJinModel,
                            type As DeleteGumjinType,
                            ByRef isClear As Boolean)
        Try
            Dim frm As New frmDeleteScreen(info, gumjin, type)

            frm.ShowDialog()

            ' _isDelete is read after the dialog closes. If an exception is thrown first, isClear
            ' keeps the caller's value.
            isClear = frm._isDelete

            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' 동의서 호출
    ''' </summary>
    ''' <param name="chart"></param>
    ''' <param name="saup"></param>
    Public Sub CallAgreement(chart As String, saup As String)
        Try
            If IsEmpty(chart) Then
                Exit Sub
            End If
            Dim frm As New frmAgreement()
            ' The setup dialog is shown only when ListLoad returns False for the chart.
            If Not frm.ListLoad(chart) Then
                frm.CallSetting(chart, saup)
                frm.ShowDialog()
            End If

            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' 동의서 호출
    ''' </summary>
    ''' <param name="chart"></param>
    Public Sub CallLoadAgreement(chart As String)
        Try
            If IsEmpty(chart) Then
                Exit Sub
            End If
            Dim frm As New frmAgreement()
            ' This is the reverse of CallAgreement: the form is shown only when ListLoad returns
            ' True, and is otherwise disposed without being shown.
            If Not frm.ListLoad(chart) Then
                frm.Dispose()
                Exit Sub
            End If
            frm.ShowDialog()

            frm.Dispose()
        Catch ex As Exception
            Msg(ex.ToString(), MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

End Module
