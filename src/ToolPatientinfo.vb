Imports tallaLia.Models
Imports cspModCommon
Imports cspModCommon.modCommon

Public Class ToolPatientinfo
    Private ReadOnly Property Ymd As String
        Get
            ' Today's date as yyyyMMdd, recomputed on each read; ListLoad passes it to NaiGaesan
            ' as the reference date for the age.
            Return Format(Date.Now, "yyyyMMdd")
        End Get
    End Property
    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    ''' <summary>
    ''' Fills the header labels from inJuk, then hands the same record to ToolGumjinScreen1, with
    ''' yuhyung choosing which loader runs.
    ''' </summary>
    Sub ListLoad(inJuk As ExamInjukModel, yuhyung As String)

        ' With no patient, the labels are cleared before returning.
        If inJuk Is Nothing Then
            Clear()
            Msg("환자 장보가 없습니다..!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Clear()

        lbyyyy.Text = inJuk.Yyyy
        lbJumin.Text = FormatModule.FormatJumin(inJuk.Jumin)
        lbArea.Text = inJuk.Gubun
        lbName.Text = inJuk.Name
        lbChart.Text = inJuk.Chart
        lbjungNum.Text = inJuk.Jungno
        lbPhone.Text = ConvertModule.FormatPhoneNumber(inJuk.Phone)
        lbMobile.Text = ConvertModule.FormatPhoneNumber(inJuk.Mobile)
        lbEmail.Text = inJuk.Email
        lbJuso.Text = inJuk.Juso

        ' The age is the first three characters of NaiGaesan's result, parsed as an integer.
        Dim iAge = ConvertModule.ParseInteger(Strings.Left(modCommon.NaiGaesan(Ymd, inJuk.Jumin), 3))
        Dim sex = modCommon.sexSeek(inJuk.Jumin)
        lbSexAge.Text = String.Format("{0} / {1} 세", sex, iAge)

        ' Only the codes D1 to D7 reach LoadCancer; every other value, including Nothing, goes to
        ' LoadZZ.
        Select Case yuhyung
            Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
                ToolGumjinScreen1.LoadCancer(inJuk)
            Case Else
                ToolGumjinScreen1.LoadZZ(inJuk)
        End Select
    End Sub

    ''' <summary>
    ''' Blanks the same eleven labels that ListLoad sets, so a label added there should also be
    ''' added here.
    ''' </summary>
    Sub Clear()
        lbyyyy.Text = ""
        lbJumin.Text = ""
        lbArea.Text = ""
        lbName.Text = ""
        lbChart.Text = ""
        lbjungNum.Text = ""
        lbPhone.Text = ""
        lbMobile.Text = ""
        lbEmail.Text = ""
        lbJuso.Text = ""
        lbSexAge.Text = ""
    End Sub
End Class
