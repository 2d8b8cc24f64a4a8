''' <summary>The 생활습관 and 생활습관 처방전 tabs of a 생활습관평가대상.</summary>
<Collection("db")>
Public Class LifestyleTests
    ''' <summary>A 생활습관평가대상 opened with its general questionnaire saved, on the 생활습관 tab.</summary>
    Private Shared Function OpenLifestyle(r As Reception.Entered, smoker As Boolean, Optional drinker As Boolean = False) As tallaLia.frmMain
        Dim f = MainScreen.Open(r)
        Answers.FillGeneral(f, smoker, drinker)
        f.cmdSave.PerformClick()
        Assert.Contains("문진표[일반]가 저장되었습니다..!!", TakeMessages())
        f.Tab일반.SelectedTabPage = f.TabPage생활습관
        Return f
    End Function

    ''' <summary>저장 on 흡연 writes exam_smoking with its score, the 흡연 status, after asking the
    ''' prescription's nicotine dependence, and the lifestyle info with the doctor picked and the ZZ cost.</summary>
    <Fact>
    Public Sub SmokingSavesWithInfoCostAndPrescription()
        Dim r = Reception.Enter("생활흡연", "7606061234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=True)
            Assert.Same(f.TabPage흡연, f.TabSub생활습관.SelectedTabPage)
            f.sub생활습관정보.검진정보검진일자.YmdValue = "20261111"
            f.sub생활습관정보.검진정보검진장소.CmbValue = "1"
            ' The doctor picked in the doctor search that 의사 opens.
            PickDoctor(AddressOf f.sub생활습관정보.btnDoctorSearch.PerformClick)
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
            Assert.Equal("20261111|1|김의사|12345", Db(Of String)("SELECT CONCAT_WS('|', li_gumjinymd, li_placegubun, li_doctorname, li_doctormeonheo) FROM exam_lifestyleinfo WHERE li_eiauto = @ei", r))
            Assert.Equal(1L, Db(Of Long)("SELECT COUNT(*) FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'ZZ'", r))
        End Using
    End Sub

    ''' <summary>On the screen: every answer list and check box of the tabs, the 처방전's 비만 part and the doctor search
    ''' lie where the user sees them or scrolls to them.</summary>
    <Fact>
    Public Sub AnswersLieOnScreen()
        Dim r = Reception.Enter("생활화면", "7111111234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=True, drinker:=True)
            Assert.True(OnScreen(f.sub생활습관정보.btnDoctorSearch))
            For Each p In {f.TabPage흡연, f.TabPage음주, f.TabPage운동, f.TabPage영양, f.TabPage비만}
                f.TabSub생활습관.SelectedTabPage = p
                TakeMessages()
                Assert.All(All(Of Control)(p).Where(Function(c) TypeOf c Is ComboBox OrElse TypeOf c Is CheckBox), Sub(c) Assert.True(OnScreen(c), $"{p.Text}: {c.Name} in {c.Parent.Name}"))
            Next
            f.Tab일반.SelectedTabPage = f.TabPage생활습관처방전
            Assert.True(OnScreen(f.TabPage생활습관처방전.Controls.OfType(Of tallaLia.Sub생활습관처방전)().First().Sub비만처방전1.chkStatus))
        End Using
    End Sub

    ''' <summary>The refusals: a non-smoker's 흡연 and a non-drinker's 음주 save nothing.</summary>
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
    ''' <summary>Eight glasses of soju at one time is past the one-occasion limit also for one who drinks once a month, so 음주 saves.</summary>
    <Fact>
    Public Sub MonthlyDrinkerPastTheOneOccasionLimitIsADrinker()
        Dim r = Reception.Enter("생활월음주", "7505051234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = MainScreen.Open(r)
            With Answers.FillGeneral(f, drinker:=True).Sub음주관련문항1
                .cmb7.SetValue("2")
                .txt횟수7.Text = "1"
                .Tool음주량7_1.txt소주잔.Text = "8"
                .Tool음주량7_2.txt소주잔.Text = "8"
            End With
            f.cmdSave.PerformClick()
            Assert.Contains("문진표[일반]가 저장되었습니다..!!", TakeMessages())
            f.Tab일반.SelectedTabPage = f.TabPage생활습관
            f.TabSub생활습관.SelectedTabPage = f.TabPage음주
            TakeMessages()
            AnswerAll(f.TabPage음주.Controls(0))
            f.cmdSave.PerformClick()
            Assert.Contains("생활습관[음주]이 저장되었습니다..!!", TakeMessages())
        End Using
    End Sub
    ''' <summary>Every answer list of a panel set to its entry "2" (the "no" or second choice) and every box given 1, as the user enters them.</summary>
    Private Shared Sub AnswerAll(c As Control)
        For Each x As Control In c.Controls
            If TypeOf x Is tallaLia.ToolItems Then
                DirectCast(x, tallaLia.ToolItems).CmbValue = "2"
            ElseIf x.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) OrElse TypeOf x Is DevExpressLib.TextEditL.TextEditCst Then
                x.Text = "1"
            Else
                AnswerAll(x)
            End If
        Next
    End Sub

    ''' <summary>저장 on 음주 (a drinker's), 운동, 영양 and 비만 writes each table and its lifestyle status; and leaving a
    ''' changed sub-tab asks to save it first.</summary>
    <Fact>
    Public Sub ExerciseNutritionAndObesitySave()
        Dim r = Reception.Enter("생활운동", "7808081234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=False, drinker:=True)
            For Each c In {(f.TabPage음주, "음주", "exam_alcohol", "ac", "es_ls_alcohol"), (f.TabPage운동, "운동", "exam_exercise", "ex", "es_ls_exercise"), (f.TabPage영양, "영양", "exam_nutrition", "nu", "es_ls_nutrition"),
                           (f.TabPage비만, "비만", "exam_overweight", "ow", "es_ls_overweight")}
                f.TabSub생활습관.SelectedTabPage = c.Item1
                TakeMessages()
                AnswerAll(c.Item1.Controls(0))
                f.cmdSave.PerformClick()
                Assert.Contains($"생활습관[{c.Item2}]이 저장되었습니다..!!", TakeMessages())
                Assert.Equal(1L, Db(Of Long)($"SELECT COUNT(*) FROM {c.Item3} WHERE {c.Item4}_eiauto = @ei", r))
                Assert.Equal(c.Item2 & "1", c.Item2 & Db(Of String)($"SELECT {c.Item5} FROM exam_status WHERE es_eiauto = @ei", r))
            Next
            ' Four assessments cost the first fee (B 6-1) and three further ones (B 6-2).
            Assert.Equal(Scalar(Of Integer)("exam", "SELECT (SELECT hc_kumak FROM exam_healthclaim WHERE hc_gubun = 'B' AND hc_code = '6-1' ORDER BY hc_ymd DESC LIMIT 1) + 3 * (SELECT hc_kumak FROM exam_healthclaim WHERE hc_gubun = 'B' AND hc_code = '6-2' ORDER BY hc_ymd DESC LIMIT 1)"),
                         Db(Of Integer)("SELECT ct_total FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'ZZ'", r))
            ' A change on 비만 left unsaved is saved on leaving the tab (the host answers Yes).
            Dim p = f.TabPage비만.Controls.OfType(Of tallaLia.Sub생활습관비만)().First()
            p.ToolItems1.CmbValue = "1"
            f.TabSub생활습관.SelectedTabPage = f.TabPage운동
            Assert.NotEmpty(TakeMessages())
            Assert.Equal("1", Db(Of String)("SELECT ow_1 FROM exam_overweight WHERE ow_eiauto = @ei", r))
        End Using
    End Sub
    ''' <summary>저장 on 생활습관 처방전 refuses a prescription with no part written, and saves the parts written
    ''' into exam_rxlifestyle with the ZZ progress.</summary>
    <Fact>
    Public Sub PrescriptionNeedsOnePartAndSavesIt()
        Dim r = Reception.Enter("생활처방", "7909091234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=False)
            f.Tab일반.SelectedTabPage = f.TabPage생활습관처방전
            Dim rx = f.TabPage생활습관처방전.Controls.OfType(Of tallaLia.Sub생활습관처방전)().First()
            TakeMessages()
            f.cmdSave.PerformClick()
            Assert.Equal({"작성된 처방전이 최소 1개 이상이여야 합니다..!"}, TakeMessages())
            Assert.Equal(0L, Db(Of Long)("SELECT COUNT(*) FROM exam_rxlifestyle WHERE rx_eiauto = @ei", r))
            rx.Sub운동처방전1.chkStatus.Checked = True
            rx.Sub운동처방전1.ToolLevel.CmbValue = "2"
            f.cmdSave.PerformClick()
            Assert.Contains("생활습관[처방전]이  저장되었습니다..!!", TakeMessages())
            Assert.Equal("1|2|0", Db(Of String)("SELECT CONCAT_WS('|', rx_ex_status, rx_ex_1, rx_sk_status) FROM exam_rxlifestyle WHERE rx_eiauto = @ei", r))
            Assert.Equal(10, Db(Of Integer)("SELECT es_ls_pr FROM exam_status WHERE es_eiauto = @ei", r))
        End Using
    End Sub
    ''' <summary>The rule: 결과확정 checks each written part of the prescription (저장 alone keeps it); an exercise
    ''' part without its time is refused there and the 처방전 tab comes up. The five assessments, stored by 저장
    ''' (status 1) and not edited since, are checked by 결과확정 before the prescription and raised to status 2.</summary>
    <Fact>
    Public Sub ConfirmRefusesAnIncompletePrescription()
        Dim r = Reception.Enter("생활확정", "7410101234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=True, drinker:=True)
            f.sub생활습관정보.검진정보검진일자.YmdValue = "20261111"
            f.sub생활습관정보.검진정보검진장소.CmbValue = "1"
            PickDoctor(AddressOf f.sub생활습관정보.btnDoctorSearch.PerformClick)
            For Each p In {f.TabPage흡연, f.TabPage음주, f.TabPage운동, f.TabPage영양, f.TabPage비만}
                f.TabSub생활습관.SelectedTabPage = p
                AnswerAll(p.Controls(0))
                For Each t In All(Of tallaLia.Toolcheckup)(p).Where(Function(c) c.CmbValue1Visible AndAlso c.Enabled AndAlso c.CmbValue = "")
                    t.CmbValue = "1"
                Next
                f.cmdSave.PerformClick()
            Next
            Assert.Equal("1|1|1|1|1", Db(Of String)("SELECT CONCAT_WS('|', es_ls_smoking, es_ls_alcohol, es_ls_exercise, es_ls_nutrition, es_ls_overweight) FROM exam_status WHERE es_eiauto = @ei", r))
            f.Tab일반.SelectedTabPage = f.TabPage생활습관처방전
            Dim rx = f.TabPage생활습관처방전.Controls.OfType(Of tallaLia.Sub생활습관처방전)().First()
            rx.Sub운동처방전1.chkStatus.Checked = True
            rx.Sub운동처방전1.ToolLevel.CmbValue = "2"
            f.cmdSave.PerformClick()
            GeneralTests.Measure(f)
        End Using
        Using f = MainScreen.Open(r)
            GeneralTests.Consult(f, r)
            TakeMessages()
            f.btnPanjeung.PerformClick()
            Assert.Contains("생활습관처방전(운동) 2-2 번 [운동 시간]항목을 확인해주세요..! ", TakeMessages())
            Assert.Same(f.TabPage생활습관처방전, f.Tab일반.SelectedTabPage)
            Assert.NotEqual("20", GeneralTests.Status(r))
            Assert.Equal("2|2|2|2|2", Db(Of String)("SELECT CONCAT_WS('|', es_ls_smoking, es_ls_alcohol, es_ls_exercise, es_ls_nutrition, es_ls_overweight) FROM exam_status WHERE es_eiauto = @ei", r))
        End Using
    End Sub
    ''' <summary>On the screen: 금연 처방전's title, headings and check-box captions are drawn in a colour that shows.</summary>
    <Fact>
    Public Sub SmokingPrescriptionTextShows()
        Dim r = Reception.Enter("생활금연", "7212121234567", "20261111", {"A0", "ZZ"}, flags:="000001")
        Using f = OpenLifestyle(r, smoker:=True)
            f.Tab일반.SelectedTabPage = f.TabPage생활습관처방전
            Dim sk = f.TabPage생활습관처방전.Controls.OfType(Of tallaLia.Sub생활습관처방전)().First().Sub금연처방전1
            Dim texts = All(Of Control)(sk).Where(Function(c) c.Text <> "" AndAlso (TypeOf c Is Label OrElse TypeOf c Is CheckBox)).ToList()
            Assert.True(texts.Count >= 17, CStr(texts.Count))
            Assert.All(texts, Sub(c) Assert.True(c.ForeColor.A = 255, $"{c.Name}: {c.ForeColor}"))
        End Using
    End Sub
End Class
