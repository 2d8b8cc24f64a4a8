Imports System.Reflection

''' <summary>The 일반검진 page of frmMain.</summary>
<Collection("db")>
Public Class GeneralTests


    ''' <summary>A questionnaire row, as 문진표 saving leaves it (the general tabs need one).</summary>
    Friend Shared Sub Questionnaire(r As Reception.Entered)
        Exec("exam", "INSERT INTO exam_genquestionnaire (gq_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
    End Sub

    Friend Shared Function Status(r As Reception.Entered) As String
        Return Scalar(Of String)("exam", "SELECT es_gen_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
    End Function

    ''' <summary>Typed results saved as status 10, the cost stored and shown.</summary>
    <Fact>
    Public Sub SaveStoresResultsStatusAndCost()
        Exec("exam", "UPDATE exam_healthclaim SET hc_kumak = CASE hc_code WHEN '1-1' THEN 1000 WHEN '1-2' THEN 200 ELSE 0 END WHERE hc_gubun = 'A'")
        Dim r = Reception.Enter("저장일", "7001011234567", "20261204", {"A0"})
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
            Dim m = user.Sub계측검사1
            m.계측검사신장.Value1 = "170"
            m.계측검사체중.Value1 = "65"
            Assert.Equal(tallaLia.CalculateModule.CalculateBMI(65D, 170D).ToString(), m.계측검사체질량지수.Value1)
            frm.cmdSave.PerformClick()
            Assert.Contains("[일반검진]이 임시 저장되었습니다..!!", TakeMessages())
            Assert.Equal(170D, Scalar(Of Decimal)("exam", "SELECT eg_a_height FROM exam_general WHERE eg_eiauto = @ei", New With {.ei = r.EiAuto}))
            Assert.Equal("10", Status(r))
            ' The examinee's date is not in gh, so 1-2 is charged on top of 1-1.
            Assert.Equal(1200, Scalar(Of Integer)("exam", "SELECT ct_total FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'A0'", New With {.ei = r.EiAuto}))
            Assert.Equal("1200", user.Tool총액.Value)
        End Using
    End Sub

    ''' <summary>Saving and its cost for an examinee eligible for cognition and depression, neither test saved yet: the save
    ''' stores and shows the cost, the two tests not charged.</summary>
    <Fact>
    Public Sub SaveChargesNoUnsavedCognitionOrDepressionTest()
        Exec("exam", "UPDATE exam_healthclaim SET hc_kumak = CASE WHEN hc_gubun = 'A' AND hc_code = '1-1' THEN 1000 WHEN hc_code IN ('4', '5') THEN 300 ELSE 0 END WHERE hc_gubun IN ('A', 'B')")
        Dim r = Reception.Enter("미검사", "7003031234567", "20261204", {"A0", "ZZ"}, "00011")
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
            user.Sub계측검사1.계측검사신장.Value1 = "170"
            frm.cmdSave.PerformClick()
            Assert.Equal({"[일반검진]이 임시 저장되었습니다..!!"}, TakeMessages())
            Assert.Equal(1000, Scalar(Of Integer)("exam", "SELECT ct_total FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'A0'", New With {.ei = r.EiAuto}))
            Assert.Equal("1000", user.Tool총액.Value)
        End Using
    End Sub

    ''' <summary>The day rule: a date in the hospital's gh table drops fee 1-2.</summary>
    <Fact>
    Public Sub GeneralCostLeavesOutFeeOneTwoOnGhDays()
        Exec("exam", "UPDATE exam_healthclaim SET hc_kumak = CASE hc_code WHEN '1-1' THEN 1000 WHEN '1-2' THEN 200 ELSE 0 END WHERE hc_gubun = 'A'")
        Dim r = Reception.Enter("휴일비", "7102021234567", "20261205", {"A0"})
        Exec("exam", "INSERT INTO exam_general (eg_eiauto, eg_j_gumjinymd, eg_f_shotgubun) VALUES (@ei, '20261225', '5')", New With {.ei = r.EiAuto})
        Dim injuk = tallaLia.ExamInjukRepository.FindByAuto(r.EiAuto)
        tallaLia.CostModule.GeneralCost(injuk, "A0", "")
        Assert.Equal(1200, Scalar(Of Integer)("exam", "SELECT ct_jinlyo FROM exam_cost WHERE ct_eiauto = @ei", New With {.ei = r.EiAuto}))
        Exec(cspModCommon.WSREC.DBDir, "INSERT INTO gh (gh_ymd) VALUES ('20261225')")
        tallaLia.CostModule.GeneralCost(injuk, "A0", "")
        Assert.Equal(1000, Scalar(Of Integer)("exam", "SELECT ct_jinlyo FROM exam_cost WHERE ct_eiauto = @ei", New With {.ei = r.EiAuto}))
    End Sub

    ''' <summary>The gates of 저장 (14) and 결과확정 (40): no questionnaire, status 0 (nothing to confirm), 40 (blocks both), 20 (저장 asks).</summary>
    <Fact>
    Public Sub StatusGatesOfSaveAndConfirm()
        Dim r = Reception.Enter("관문", "7203031234567", "20261206", {"A0"})
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            frm.cmdSave.PerformClick()
            Assert.Contains("작성된 문진표가 없습니다.", String.Join("|", TakeMessages()))
            Questionnaire(r)
            frm.btnPanjeung.PerformClick()
            Assert.Contains("결과 확인을 위해 [검사결과]를 입력해주세요.", TakeMessages())
            Exec("exam", "UPDATE exam_status SET es_gen_pr = '40' WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
            frm.btnPanjeung.PerformClick()
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            frm.cmdSave.PerformClick()
            Dim msgs = TakeMessages()
            Assert.Equal(2, msgs.Where(Function(t) t.Contains("파일 다운로드까지")).Count())
            Assert.Equal(0L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_general WHERE eg_eiauto = @ei", New With {.ei = r.EiAuto}))
            ' At 20 (confirmed) 저장 asks first, and the save sends the record back to 10.
            Exec("exam", "UPDATE exam_status SET es_gen_pr = '20' WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
            frm.cmdSave.PerformClick()
            Assert.Contains("이미 결과확인이 확인된 환자입니다.", String.Join("|", TakeMessages()))
            Assert.Equal("10", Status(r))
        End Using
    End Sub

    ''' <summary>불러오기 fills fields from the hospital's lab rows through exam_mapping; Yes fills only empty fields, No overwrites.</summary>
    <Fact>
    Public Sub LoadMappingFillsEmptyOrOverwrites()
        Dim ymd = Date.Today.ToString("yyyyMM") & "07"
        Dim r = Reception.Enter("검사값", "7304041234567", ymd, {"A0"})
        Questionnaire(r)
        Exec("exam", "REPLACE INTO exam_mapping (mp_gubun, mp_code, mp_ycode) VALUES ('01', '4', 'W01'), ('01', '7', 'B01')")
        Dim host = cspModCommon.WSREC.DBDir, ym = ymd.Substring(0, 6)
        For Each lab In {({"W01", "81"}), ({"B01", "130"})}
            Exec(host, $"INSERT INTO ch{ym} (ch_chart, ch_ymd, ch_gubun, ch_yscode) VALUES (@chart, @ymd, '03', @code)", New With {r.Chart, ymd, .code = lab(0)})
            Exec(host, $"INSERT INTO la{ym} (la_chauto, la_values, la_chk) VALUES ((SELECT MAX(ch_auto) FROM ch{ym}), @v, '1')", New With {.v = lab(1)})
        Next
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim m = MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub계측검사1
            m.계측검사혈압Max.Value1 = "120"
            frm.btnLoad.PerformClick()
            Assert.Equal("81", m.계측검사허리둘레.Value1)
            Assert.Equal("120", m.계측검사혈압Max.Value1)
            Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "No")
            Try
                frm.btnLoad.PerformClick()
            Finally
                Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "Yes")
            End Try
            Assert.Equal("130", m.계측검사혈압Max.Value1)
            TakeMessages()
        End Using
    End Sub

    ''' <summary>The depression answers saved with their score (추가검진 저장), status dep 1, and 불러오기 brings them back.</summary>
    <Fact>
    Public Sub DepressionSavesScoreAndReloads()
        Dim r = Reception.Enter("우울검", "6704041234567", "20261211", {"A0", "ZZ"}, "00011")
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반추가검진
            frm.tabSub추가검진.SelectedTabPage = frm.TabPage정신건강검사
            Dim dep = MainScreen.Find(Of tallaLia.Sub정신건강검사)(frm)
            dep.ToolItems1.CmbValue = "4"
            dep.ToolItems2.CmbValue = "3"
            dep.ToolItems9.CmbValue = "2"
            frm.cmdSave.PerformClick()
            Assert.Contains("정신건강검사[우울증]가 저장되었습니다..!!", TakeMessages())
            Assert.Equal("6", Scalar(Of String)("exam", "SELECT dp_score FROM exam_depression WHERE dp_eiauto = @ei", New With {.ei = r.EiAuto}))
            Assert.Equal("1", Scalar(Of String)("exam", "SELECT es_dep_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto}))
            dep.Clear()
            frm.btnLoad.PerformClick()
            Assert.Equal("3", dep.ToolItems2.CmbValue)
        End Using
    End Sub

    ''' <summary>On the screen: the 정신건강검사 answer lists and the 진찰및상담 doctor lists lie where the user sees them
    ''' or scrolls to them.</summary>
    <Fact>
    Public Sub AnswersLieOnScreen()
        Dim r = Reception.Enter("화면검", "6805051234567", "20261211", {"A0", "ZZ"}, "00011")
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            With MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub진찰및상담1
                Assert.All(All(Of ComboBox)(.검진정보문진의사).Concat(All(Of ComboBox)(.검진정보판정의사)), Sub(c) Assert.True(OnScreen(c), c.Parent.Parent.Name))
            End With
            frm.Tab일반.SelectedTabPage = frm.TabPage일반추가검진
            frm.tabSub추가검진.SelectedTabPage = frm.TabPage정신건강검사
            Assert.All(All(Of ComboBox)(MainScreen.Find(Of tallaLia.Sub정신건강검사)(frm)), Sub(c) Assert.True(OnScreen(c), c.Parent.Parent.Name))
        End Using
    End Sub

    ''' <summary>The cognition answers saved with their score, each under the number its row shows, status cog 1.</summary>
    <Fact>
    Public Sub CognitionSavesScore()
        Dim r = Reception.Enter("인지검", "4505051234567", "20261211", {"A0", "ZZ"}, "00011")
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반추가검진
            frm.tabSub추가검진.SelectedTabPage = frm.TabPage인지기능장애
            Dim cog = MainScreen.Find(Of tallaLia.Sub인지기능장애)(frm)
            ' Rows are found by the number they show, as the user answers them.
            Dim row = Function(n As Integer) MainScreen.Find(Of tallaLia.ToolItems)(cog, Function(t) t.LbText.StartsWith($"{n}. "))
            row(1).CmbValue = "3"
            For n = 10 To 15
                row(n).CmbValue = CStr((n - 10) Mod 3 + 1)
            Next
            frm.cmdSave.PerformClick()
            Assert.Contains("[인지기능장애]가 저장되었습니다..!!", TakeMessages())
            Assert.Equal("8", Scalar(Of String)("exam", "SELECT cl_score FROM exam_coglmp WHERE cl_eiauto = @ei", New With {.ei = r.EiAuto}))
            Assert.Equal("123123", Scalar(Of String)("exam", "SELECT CONCAT(cl_10, cl_11, cl_12, cl_13, cl_14, cl_15) FROM exam_coglmp WHERE cl_eiauto = @ei", New With {.ei = r.EiAuto}))
            frm.btnLoad.PerformClick()
            Assert.Equal("123123", String.Concat(Enumerable.Range(10, 6).Select(Function(n) row(n).CmbValue)))
            Assert.Equal("1", Scalar(Of String)("exam", "SELECT es_cog_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto}))
        End Using
    End Sub

    ''' <summary>On the screen: LDL from total cholesterol, triglycerides and HDL as they are typed.</summary>
    <Fact>
    Public Sub LdlFollowsTheTypedLipids()
        Dim r = Reception.Enter("지질값", "6606061234567", "20261211", {"A0", "ZZ"}, "1")
        Using frm = MainScreen.Open(r)
            Dim b = MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub혈액검사1
            b.혈액검사총콜레스테롤.Value1 = "200"
            b.혈액검사HDL.Value1 = "50"
            b.혈액검사중성지방.Value1 = "150"
            Assert.Equal("120", b.혈액검사LDL.Value1)
        End Using
    End Sub

    ''' <summary>On a first visit: eGFR from the typed creatinine and 3.CKD-EPI (a man of about 56, Cr 1.3: about 61),
    ''' saved as shown.</summary>
    <Fact>
    Public Sub GfrFollowsCreatinineOnTheFirstVisit()
        Dim r = Reception.Enter("첫사구체", "7001011234567", "20261204", {"A0"})
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim b = MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub혈액검사1
            b.혈액검사신사구체여과율.CmbValue = "3"
            b.혈액검사혈청크레아티닌.Value1 = "1.3"
            Dim gfr = tallaLia.ConvertModule.ParseInteger(b.혈액검사신사구체여과율.Value2)
            Assert.InRange(gfr, 55, 65)
            frm.cmdSave.PerformClick()
            Assert.Equal(gfr, Scalar(Of Integer)("exam", "SELECT eg_c_gfr_value FROM exam_general WHERE eg_eiauto = @ei", New With {.ei = r.EiAuto}))
        End Using
    End Sub

    ''' <summary>The formulas (CalculateModule) against worked values.</summary>
    <Fact>
    Public Sub CalculateModuleFormulas()
        Assert.Equal(22.9D, tallaLia.CalculateModule.CalculateBMI(70D, 175D))
        Assert.Equal(0D, tallaLia.CalculateModule.CalculateBMI(70D, 0D))
        Assert.Equal(120, tallaLia.CalculateModule.CalculateLDL(200D, 150D, 50D))
        Assert.Equal(0, tallaLia.CalculateModule.CalculateLDL(100D, 400D, 60D))
        ' CKD-EPI 2009: 141 × (1.0/0.9)^-1.209 × 0.993^50 = 87.4; 144 × 0.993^40 = 108.7 (floored).
        Assert.Equal(87, tallaLia.CalculateModule.CalculateCKD_EPI2009(1D, 50, "M"))
        Assert.Equal(108, tallaLia.CalculateModule.CalculateCKD_EPI2009(0.7D, 40, "F"))
        Dim dep As New tallaLia.Models.ExamDepressionModel With {.Item1 = "4", .Item2 = "4", .Item3 = "2", .Item9 = "1"}
        Assert.Equal("7", tallaLia.CalculateModule.DepressionCalculateTotalScore(dep))
        Assert.Equal({"1", "2", "3", "4"}, {"4", "5", "19", "27"}.Select(Function(v) CStr(tallaLia.CalculateModule.DepressionEvaluationValue(v))))
        Assert.Equal({"1", "2"}, {"5", "6"}.Select(Function(v) CStr(tallaLia.CalculateModule.CoglmpEvaluationValue(v))))
    End Sub

    ''' <summary>Clicking the reading opens its popup; a picked cell writes its code and closes it.</summary>
    <Fact>
    Public Sub ChestXrayReadingPickedFromPopup()
        Dim r = Reception.Enter("흉부검", "6407071234567", "20261211", {"A0"})
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim x = MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub흉부방사선검사1
            Dim reading = x.흉부방사선검사판독결과
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(reading.txtPopUp, {EventArgs.Empty})
            Assert.True(reading.PopupControl.Visible)
            Application.DoEvents()
            Dim grid = x.ToolThoraxGubun1.sprSpread.Controls.OfType(Of DataGridView)().First()
            GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                Invoke(grid, {New DataGridViewCellMouseEventArgs(0, 1, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
            Assert.Equal("02", reading.Value1)
            Assert.False(reading.PopupControl.Visible)
        End Using
    End Sub

    ''' <summary>The group header button proposes the judgment from the values on screen (blood pressure bands).</summary>
    <Fact>
    Public Sub OverallJudgmentFromScreenValues()
        Dim r = Reception.Enter("판정검", "6308081234567", "20261211", {"A0"})
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
            Dim tool = user.Tool종합판정1
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Application.DoEvents()
            Dim press = Sub(max As String, min As String)
                            user.Sub계측검사1.계측검사혈압Max.Value1 = max
                            user.Sub계측검사1.계측검사혈압Min.Value1 = min
                            MainScreen.Find(Of Button)(tool.grp종합판정).PerformClick()
                        End Sub
            press("150", "95")
            Assert.True(tool.chk고혈압4_1.Checked)
            Assert.False(tool.chk혈압2_2.Checked)
            press("130", "85")
            Assert.True(tool.chk혈압2_2.Checked)
            Assert.False(tool.chk고혈압4_1.Checked)
            ' A high systolic value is suspected hypertension even with a borderline diastolic one.
            press("150", "85")
            Assert.True(tool.chk고혈압4_1.Checked)
            Assert.False(tool.chk혈압2_2.Checked)
            ' A man's normal haemoglobin is no anaemia; a high GTP counts while AST is left empty.
            user.Sub혈액검사1.혈액검사혈색소.Value1 = "14"
            user.Sub혈액검사1.혈액검사GTP.Value1 = "90"
            press("110", "70")
            Assert.False(tool.chk빈혈2_7.Checked)
            Assert.True(tool.chk간질환3_4.Checked)
        End Using
    End Sub

    ''' <summary>The measurements and lab values of a confirmable general result, saved with 저장, and the doctor
    ''' that Consult picks (the doctors' lists of 진찰및상담 are filled when the saved record is loaded again).</summary>
    Friend Shared Sub Measure(frm As tallaLia.frmMain)
        Exec(cspModCommon.WSREC.DBDir, "REPLACE INTO doctor (doctor_code, doctor_ymd, doctor_name, doctor_meonheo, doctor_etc2, doctor_etc4, doctor_gumjin)
VALUES ('D78', '20200101', '박의사', '23456', '6801011234567', 'Q1', 1)")
        frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
        Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
        With user.Sub계측검사1
            .계측검사신장.Value1 = "170" : .계측검사체중.Value1 = "65" : .계측검사허리둘레.Value1 = "80"
            .계측검사시력좌.Value1 = "1.0" : .계측검사시력우.Value1 = "1.0"
            .계측검사청력좌.CmbValue = "1" : .계측검사청력우.CmbValue = "1"
            .계측검사혈압Max.Value1 = "120" : .계측검사혈압Min.Value1 = "80"
        End With
        With user.Sub혈액검사1
            .혈액검사혈색소.Value1 = "14" : .혈액검사공복혈당.Value1 = "90" : .혈액검사혈청크레아티닌.Value1 = "1.0"
            .혈액검사AST.Value1 = "20" : .혈액검사ALT.Value1 = "20" : .혈액검사GTP.Value1 = "30" : .혈액검사신사구체여과율.CmbValue = "3"
        End With
        user.Sub흉부방사선검사1.흉부방사선검사촬영구분.CmbValue = "1"
        user.Sub요검사1.요검사요단백.CmbValue = "1"
        user.Sub흉부방사선검사1.흉부방사선검사판독결과.Value1 = "01"
        frm.cmdSave.PerformClick()
    End Sub

    ''' <summary>The 진찰및상담 answers and doctors of a confirmable general result, on the record Measure saved.</summary>
    Friend Shared Function Consult(frm As tallaLia.frmMain, r As Reception.Entered) As tallaLia.User일반검진
        frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
        Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
        With user.Sub진찰및상담1
            For Each c In { .과거병력진단여부, .과거병력약물치료여부, .생활습관금연필요, .생활습관절주필요, .생활습관신체활동필요, .생활습관근력운동필요, .검진정보검진장소, .검진정보결과통보방법}
                Assert.True(c.cmbvalue1.Enabled, c.Name)
                c.CmbValue = "1"
            Next
            .검진정보검진일자.YmdValue = r.Ymd
            .검진정보판정일자.YmdValue = r.Ymd
            .검진정보결과통보방법.CmbValue = "2"
            .검진정보문진의사.CmbValue = "23456"
            .검진정보판정의사.CmbValue = "23456"
        End With
        Return user
    End Function

    ''' <summary>결과확정 saves with validation (the 생활습관 필요 answers chosen on the editable record; creatinine 0 refused,
    ''' 0.95 taken), sets status 20 and eg_status 2 and clears the page; 취소 leaves it editable.</summary>
    <Fact>
    Public Sub ConfirmSetsTwentyAndClearsThePage()
        Dim r = Reception.Enter("확정일", "6209091234567", "20261212", {"A0"})
        Using frm = MainScreen.Open(r)
            Answer(frm)
            Measure(frm)
            TakeMessages()
        End Using
        Using frm = MainScreen.Open(r)
            Dim user = Consult(frm, r)
            user.Sub혈액검사1.혈액검사혈청크레아티닌.Value1 = "0"
            frm.btnPanjeung.PerformClick()
            Assert.Equal({"혈청크레아티닌 입력하세요."}, TakeMessages())
            user.Sub혈액검사1.혈액검사혈청크레아티닌.Value1 = "0.95" ' a normal creatinine below 1
            frm.btnPanjeung.PerformClick()
            Dim msgs = TakeMessages()
            Assert.Contains("[결과]가 확정되었습니다..!!", msgs)
            Assert.Equal("20", Status(r))
            Assert.Equal("2", Scalar(Of String)("exam", "SELECT eg_status FROM exam_general WHERE eg_eiauto = @ei", New With {.ei = r.EiAuto}))
            Assert.Equal("", user.Sub계측검사1.계측검사신장.Value1)
            ' 취소 leaves the whole page editable, 진찰및상담 included.
            frm.cmdCancel.PerformClick()
            Assert.True(user.Sub진찰및상담1.생활습관금연필요.cmbvalue1.Enabled)
        End Using
    End Sub

    ''' <summary>결과확정 with bone density (DEXA): a T-score below zero, as most are, is taken.</summary>
    <Fact>
    Public Sub ConfirmTakesANegativeTScore()
        Dim r = Reception.Enter("골밀도", "6601012234567", "20261212", {"A0", "ZZ"}, flags:="001")
        Using frm = MainScreen.Open(r)
            Answer(frm)
            Measure(frm)
            TakeMessages()
        End Using
        Using frm = MainScreen.Open(r)
            Dim user = Consult(frm, r)
            With user.Sub골밀도검사1
                .골밀도검사검사의뢰여부.CmbValue = "1" : .골밀도검사의뢰기관기호.Value1 = "12345678"
                .골밀도검사검사방법.CmbValue = "1" : .골밀도검사측정부위.CmbValue = "1"
                .골밀도검사T점수.Value1 = "-2.7" : .골밀도검사검사결과.CmbValue = "3"
            End With
            frm.btnPanjeung.PerformClick()
            Assert.Contains("[결과]가 확정되었습니다..!!", TakeMessages())
            Assert.Equal("20", Status(r))
        End Using
    End Sub

    ''' <summary>On an examinee with nothing saved yet: 진찰및상담 lists the host's doctors, so both can be picked.</summary>
    <Fact>
    Public Sub DoctorsListedBeforeTheFirstSave()
        Dim r = Reception.Enter("의사목", "6011111234567", "20261212", {"A0"})
        Exec(cspModCommon.WSREC.DBDir, "REPLACE INTO doctor (doctor_code, doctor_ymd, doctor_name, doctor_meonheo, doctor_etc2, doctor_etc4, doctor_gumjin)
VALUES ('D78', '20200101', '박의사', '23456', '6801011234567', 'Q1', 1)")
        Using frm = MainScreen.Open(r)
            With Consult(frm, r).Sub진찰및상담1
                Assert.Equal({"23456", "23456"}, { .검진정보문진의사.CmbValue, .검진정보판정의사.CmbValue})
            End With
        End Using
    End Sub

    ''' <summary>결과확정 refused for a field low on the page (no judging doctor): the page scrolls to it, within its range, so it can be clicked, focuses it and shows the refusal alone.</summary>
    <Fact>
    Public Sub RefusedConfirmFocusesFieldLowOnThePage()
        Dim r = Reception.Enter("확정불", "6110101234567", "20261212", {"A0"})
        Using frm = MainScreen.Open(r)
            FullHd(frm)
            Answer(frm)
            Measure(frm)
            TakeMessages()
            frm.btnPanjeung.PerformClick()
            Assert.Equal({"의사 등록 주민번호가 올바른지 다시 확인해 주세요..!!"}, TakeMessages())
            Dim field = MainScreen.Find(Of tallaLia.User일반검진)(frm).Sub진찰및상담1.검진정보판정의사.cmbvalue1
            Assert.True(field.Focused)
            Assert.True(MainScreen.Reaches(field))
            ' Not scrolled past the page's end (a blank band under the field).
            With frm.TabPage일반검진.VerticalScroll
                Assert.InRange(.Value, 0, .Maximum - .LargeChange + 1)
            End With
            Assert.Equal("10", Status(r))
        End Using
    End Sub

    ''' <summary>A valid questionnaire, saved on its tab.</summary>
    Friend Shared Sub Answer(frm As tallaLia.frmMain)
        Dim q = MainScreen.Find(Of tallaLia.User문진표)(frm)
        q.Sub질환력1.ToolItems3.CmbValue = "1"
        q.Sub흡연및전자담배관련문항1.ToolItems4.CmbValue = "1"
        q.Sub흡연및전자담배관련문항1.ToolItems5.CmbValue = "1"
        q.Sub흡연및전자담배관련문항1.ToolItems6.CmbValue = "1"
        q.Sub음주관련문항1.cmb7.SetValue("4")
        With q.Sub신체활동관련문항1
            .ToolTextYmd8_1.txtDay.Text = "3"
            .ToolTextYmd8_2.txtTime.Text = "1"
            .ToolTextYmd9_1.txtDay.Text = "2"
            .ToolTextYmd9_2.txtMinute.Text = "30"
            .ToolTextYmd10.txtDay.Text = "1"
        End With
        frm.Tab일반.SelectedTabPage = frm.TabPage일반문진표
        frm.cmdSave.PerformClick()
    End Sub

    ''' <summary>On the screen: 판독결과's list opens whole over the form, not inside its 128-px group.</summary>
    <Fact>
    Public Sub ChestReadingListOpensWholeOverTheForm()
        Dim r = Reception.Enter("흉부판독", "7104041234567", "20261207", {"A0"})
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            FullHd(frm)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim chest = MainScreen.Find(Of tallaLia.sub흉부방사선검사)(frm)
            Dim text = chest.흉부방사선검사판독결과.txtPopUp
            Assert.True(Reaches(text))
            Raise(text, "Click", text, EventArgs.Empty)
            Application.DoEvents()
            Assert.True(Reaches(chest.ToolThoraxGubun1.sprSpread))
        End Using
    End Sub

    ''' <summary>On the screen: 종합판정's header shows its 판정 button, whose click judges the values on screen.</summary>
    <Fact>
    Public Sub JudgmentButtonShowsInTheGroupHeader()
        Dim r = Reception.Enter("판정단추", "7205051234567", "20261207", {"A0"})
        Questionnaire(r)
        Using frm = MainScreen.Open(r)
            FullHd(frm)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim user = MainScreen.Find(Of tallaLia.User일반검진)(frm)
            user.Sub계측검사1.계측검사혈압Max.Value1 = "150"
            user.Sub계측검사1.계측검사혈압Min.Value1 = "95"
            Dim tool = user.Tool종합판정1
            Dim button = MainScreen.Find(Of Button)(tool.grp종합판정, Function(b) b.Text = "판정")
            Assert.True(Reaches(button))
            button.PerformClick()
            Assert.True(tool.chk고혈압당뇨병질환의심4.Checked)
        End Using
    End Sub
End Class
