' Shows, on nine labels, whether a checkup record is eligible for general screening items or what
' the charge is for cancer screening items. LoadZZ and LoadCancer are the entry points. Each first
' resets every value label through Clear, then sets the header captions, then looks up data by the
' record's Auto value and paints the labels. ConvertTarget paints from "1"/other flags and
' ConvertCnacerTarget paints from a charge string, both using the same yellow-on-blue versus
' white-on-black colours.
Imports tallaLia.Models

Public Class ToolGumjinScreen
    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    ''' <summary>
    ''' These captions follow the same order in which ConvertTargets fills the value labels, so
    ''' lbTop5 (정신건강) heads the label fed from A105.
    ''' </summary>
    Private Sub LoadSetting()
        lbTop1.Text = "이상지질혈증"
        lbTop2.Text = "B형간염"
        lbTop3.Text = "골밀도"
        lbTop4.Text = "인지기능"
        lbTop5.Text = "정신건강"
        lbTop6.Text = "생활습관"
        lbTop7.Text = "노인신체"
        lbTop8.Text = "치면세균막"
        lbTop9.Text = "C형간염"
    End Sub
    ''' <summary>
    ''' Passing "0" sets every value label to 대상아님 (not a target) on white, so nothing from a
    ''' previously shown record remains.
    ''' </summary>
    Private Sub Clear()
        ConvertTargets("0")
    End Sub
    Private Sub LoadCancerSetting()
        lbTop1.Text = "위암(조영)"
        lbTop2.Text = "위암(내시경)"
        lbTop3.Text = "대장암(잠혈)"
        lbTop4.Text = "대장암(내시경)"
        lbTop5.Text = "간암상반기"
        lbTop6.Text = "간암하반기"
        lbTop7.Text = "유방암"
        lbTop8.Text = "자궁경부암"
        lbTop9.Text = "폐암"
    End Sub
    Public Sub LoadZZ(inJuk As ExamInjukModel)
        Clear()
        LoadSetting()

        Dim noCancer As String = "0"

        ' If no record is found, every label is set to not-target through the "0" value in
        ' noCancer.
        Dim entity = ExamGumJinRepository.FindGumJinCodeZZ(inJuk.Auto)


        If entity IsNot Nothing Then
            ConvertTargets(entity)
        Else
            ConvertTargets(noCancer)
        End If
    End Sub

    Public Sub LoadCancer(inJuk As ExamInjukModel)
        Clear()
        LoadCancerSetting()

        ' Each row's Yuhyung decides which labels it paints, and codes outside D1–D7 are skipped.
        ' D1 and D2 each paint two labels. A later row with the same code overwrites an earlier
        ' one, and labels with no matching row keep the state Clear gave them.
        Dim entities = ExamGumJinRepository.FindGumJinCancer(inJuk.Auto)
        For Each entity In entities


            Select Case entity.Yuhyung
                Case "D1"
                    ConvertCnacerTarget(lb이상지질혈증, entity.SbaRatCd)
                    ConvertCnacerTarget(lbB형간염, entity.SbaRatCd)
                Case "D2"
                    ConvertCnacerTarget(lb골밀도, entity.SbaRatCd)
                    ConvertCnacerTarget(lb인지기능, entity.SbaRatCd)
                Case "D3"
                    ConvertCnacerTarget(lb노인신체, entity.SbaRatCd)
                Case "D4"
                    ConvertCnacerTarget(lb정신건강, entity.SbaRatCd)
                Case "D5"
                    ConvertCnacerTarget(lb치면세균막, entity.SbaRatCd)
                Case "D6"
                    ConvertCnacerTarget(lb생활습관, entity.SbaRatCd)
                Case "D7"
                    ConvertCnacerTarget(lbC형간염, entity.SbaRatCd)

            End Select
        Next


    End Sub
    ''' <summary>
    ''' Maps fields A101 to A109 one-to-one, in order, onto the nine value labels.
    ''' </summary>
    Private Sub ConvertTargets(gumJin As ExamGumJinModel)
        ConvertTarget(lb이상지질혈증, gumJin.A101)
        ConvertTarget(lbB형간염, gumJin.A102)
        ConvertTarget(lb골밀도, gumJin.A103)
        ConvertTarget(lb인지기능, gumJin.A104)
        ConvertTarget(lb정신건강, gumJin.A105)
        ConvertTarget(lb생활습관, gumJin.A106)
        ConvertTarget(lb노인신체, gumJin.A107)
        ConvertTarget(lb치면세균막, gumJin.A108)
        ConvertTarget(lbC형간염, gumJin.A109)
    End Sub

    Private Sub ConvertTargets(defaultValue As String)
        ConvertTarget(lb이상지질혈증, defaultValue)
        ConvertTarget(lbB형간염, defaultValue)
        ConvertTarget(lb골밀도, defaultValue)
        ConvertTarget(lb인지기능, defaultValue)
        ConvertTarget(lb정신건강, defaultValue)
        ConvertTarget(lb생활습관, defaultValue)
        ConvertTarget(lb노인신체, defaultValue)
        ConvertTarget(lb치면세균막, defaultValue)
        ConvertTarget(lbC형간염, defaultValue)
    End Sub

    Private Sub ConvertTarget(lb As DevExpress.XtraEditors.LabelControl, value As String)
        ' Only the exact string "1" counts as a target. "0", an empty string, Nothing or any other
        ' text all show 대상아님.
        Dim isTarget As Boolean = value = "1"
        Dim targetBackgroundColour As Color = Color.Yellow
        Dim noTargetBackgroundColour As Color = Color.White
        Dim targetForgroundColour As Color = Color.Blue
        Dim noTargetForgroundColour As Color = Color.Black
        lb.Text = If(isTarget, "대상", "대상아님")
        lb.BackColor = If(isTarget, targetBackgroundColour, noTargetBackgroundColour)
        lb.ForeColor = If(isTarget, targetForgroundColour, noTargetForgroundColour)
    End Sub

    Private Sub ConvertCnacerTarget(lb As DevExpress.XtraEditors.LabelControl, value As String)
        ' Only the exact text "무료" shows 본인부담없음 (no co-payment) with the highlight colours. Any
        ' other value, including Nothing, shows 본인부담10%.
        Dim isTarget As Boolean = value = "무료"
        Dim targetBackgroundColour As Color = Color.Yellow
        Dim noTargetBackgroundColour As Color = Color.White
        Dim targetForgroundColour As Color = Color.Blue
        Dim noTargetForgroundColour As Color = Color.Black
        lb.Text = If(isTarget, "본인부담없음", "본인부담10%")
        lb.BackColor = If(isTarget, targetBackgroundColour, noTargetBackgroundColour)
        lb.ForeColor = If(isTarget, targetForgroundColour, noTargetForgroundColour)
    End Sub
End Class
