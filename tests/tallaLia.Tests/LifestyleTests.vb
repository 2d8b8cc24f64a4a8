''' <summary>Jobs 25–32 and 45: the 생활습관 and 생활습관 처방전 tabs of a 생활습관평가대상.</summary>
<Collection("db")>
Public Class LifestyleTests
    Private Shared Function Db(Of T)(sql As String, r As Reception.Entered) As T
        Return Scalar(Of T)("exam", sql, New With {.ei = r.EiAuto})
    End Function

    ''' <summary>A 생활습관평가대상 opened with its general questionnaire saved, on the 생활습관 tab.</summary>
    Private Shared Function OpenLifestyle(r As Reception.Entered, smoker As Boolean) As tallaLia.frmMain
        Dim f = MainScreen.Open(r)
        MainScreen.FillGeneral(f, smoker)
        f.cmdSave.PerformClick()
        Assert.Contains("문진표[일반]가 저장되었습니다..!!", TakeMessages())
        f.Tab일반.SelectedTabPage = f.TabPage생활습관
        Return f
    End Function

    ''' <summary>Jobs 25, 26 and 45: 저장 on 흡연 writes exam_smoking with its score, the 흡연 status, after asking the
    ''' prescription's nicotine dependence, and the lifestyle info with the ZZ cost.</summary>
    <Fact>
    Public Sub SmokingSavesWithInfoCostAndPrescription()
        Dim r = Reception.Enter("생활흡연", "7606061234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=True)
            Assert.Same(f.TabPage흡연, f.TabSub생활습관.SelectedTabPage)
            f.sub생활습관정보.검진정보검진일자.YmdValue = "20261111"
            f.sub생활습관정보.검진정보검진장소.CmbValue = "1"
            Dim p = f.TabPage흡연.Controls.OfType(Of tallaLia.Sub생활습관흡연)().First()
            For Each t In {p.ToolItems1, p.ToolItems2, p.ToolItems3, p.ToolItems4, p.ToolItems5, p.ToolItems6, p.ToolItems7, p.ToolItems8}
                t.CmbValue = "1"
            Next
            Assert.Equal("3", p.ToolNicdep.CmbValue)
            f.cmdSave.PerformClick()
            Assert.Equal({"생활습관(흠연) 니코틴 의존도가 변경 되었습니다. 흡연 처방전 [니코틴 의존도]를 수정 하시겠습니까..?", "생활습관[흡연]이 저장되었습니다..!!"}, TakeMessages())
            Assert.Equal("1|1|7|3", Db(Of String)("SELECT CONCAT_WS('|', sk_1, sk_8, sk_score, sk_nicdep) FROM exam_smoking WHERE sk_eiauto = @ei", r))
            Assert.Equal("1", Db(Of String)("SELECT es_ls_smoking FROM exam_status WHERE es_eiauto = @ei", r))
            Assert.Equal("3", Db(Of String)("SELECT rx_sk_2 FROM exam_rxlifestyle WHERE rx_eiauto = @ei", r))
            Assert.Equal("20261111|1", Db(Of String)("SELECT CONCAT_WS('|', li_gumjinymd, li_placegubun) FROM exam_lifestyleinfo WHERE li_eiauto = @ei", r))
            Assert.Equal(1L, Db(Of Long)("SELECT COUNT(*) FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'ZZ'", r))
        End Using
    End Sub

    ''' <summary>Jobs 26 and 27's refusals: a non-smoker's 흡연 and a non-drinker's 음주 save nothing.</summary>
    <Fact>
    Public Sub NonSmokerAndNonDrinkerAreRefused()
        Dim r = Reception.Enter("생활비흡연", "7707071234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=False)
            f.cmdSave.PerformClick()
            Assert.Equal({"생활습관[흡연] 비해당 대상자 입니다."}, TakeMessages())
            f.TabSub생활습관.SelectedTabPage = f.TabPage음주
            TakeMessages()
            f.cmdSave.PerformClick()
            Assert.Equal({"생활습관[음주] 비해당 대상자 입니다."}, TakeMessages())
            Assert.Equal(0L, Db(Of Long)("SELECT (SELECT COUNT(*) FROM exam_smoking WHERE sk_eiauto = @ei) + (SELECT COUNT(*) FROM exam_alcohol WHERE ac_eiauto = @ei)", r))
        End Using
    End Sub
End Class
