Imports System.Reflection

''' <summary>Jobs 14–20, 40, 42, 43: the 일반검진 page of frmMain.</summary>
<Collection("db")>
Public Class GeneralTests
    ''' <summary>frmMain as the host shows it, with the examinee opened by a double-click on its row in ExaMineeSearch1.</summary>
    Friend Shared Function OpenMain(r As Reception.Entered, Optional yuhyung As String = "A0") As tallaLia.frmMain
        ' The hospital's reservation hours (labbase 'U'), which the main page's Reservation reads.
        Exec(cspModCommon.WSREC.DBDir, "INSERT IGNORE INTO labbase (lb_index, lb_code, lb_subcode) VALUES ('U', '1', '0900'), ('U', '2', '1800')")
        Dim frm = New tallaLia.clsStartMain().InitializeMainForm(Nothing)
        frm.Show()
        Application.DoEvents()
        Dim search = frm.ExaMineeSearch1
        Dim d = Date.ParseExact(r.Ymd, "yyyyMMdd", Nothing)
        search.dateSymd.EditValue = d
        search.dateEymd.EditValue = d
        search.ListLoadExaminee()
        Dim sheet = search.sprChkUp.ActiveSheet
        Dim row = Enumerable.Range(0, sheet.RowCount).First(Function(i) CStr(cspModComSpread.modComSpread.CellX(sheet, i, "수진자명").Value) = r.Name AndAlso
                                                                CType(cspModComSpread.modComSpread.CellX(sheet, i, "검진구분").Tag, tallaLia.Models.ExamGumJinModel).Yuhyung = yuhyung)
        Dim grid = search.sprChkUp.Controls.OfType(Of DataGridView)().First()
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))})
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>The one control of type T under root (frmMain builds its pages' controls on first use).</summary>
    Friend Shared Function Find(Of T As Control)(root As Control) As T
        For Each c As Control In root.Controls
            If TypeOf c Is T Then Return CType(c, T)
            Dim f = Find(Of T)(c)
            If f IsNot Nothing Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>A questionnaire row, as 문진표 saving leaves it (the general tabs need one).</summary>
    Friend Shared Sub Questionnaire(r As Reception.Entered)
        Exec("exam", "INSERT INTO exam_genquestionnaire (gq_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
    End Sub

    Friend Shared Function Status(r As Reception.Entered) As String
        Return Scalar(Of String)("exam", "SELECT es_gen_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
    End Function

    ''' <summary>Job 14 (with 19's BMI and 43's cost): typed results saved as status 10, the cost stored and shown.</summary>
    <Fact>
    Public Sub SaveStoresResultsStatusAndCost()
        Exec("exam", "UPDATE exam_healthclaim SET hc_kumak = CASE hc_code WHEN '1-1' THEN 1000 WHEN '1-2' THEN 200 ELSE 0 END WHERE hc_gubun = 'A'")
        Dim r = Reception.Enter("저장일", "7001011234567", "20261204", {"A0"})
        Questionnaire(r)
        Using frm = OpenMain(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim user = Find(Of tallaLia.User일반검진)(frm)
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

    ''' <summary>Job 43's day rule: a date in the hospital's gh table drops fee 1-2.</summary>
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

    ''' <summary>The gates of 저장 (14) and 결과확정 (40): no questionnaire, status 0 (nothing to confirm), status 40 (blocks both).</summary>
    <Fact>
    Public Sub StatusGatesOfSaveAndConfirm()
        Dim r = Reception.Enter("관문", "7203031234567", "20261206", {"A0"})
        Using frm = OpenMain(r)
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
        End Using
    End Sub

    ''' <summary>Job 15: 불러오기 fills fields from the hospital's lab rows through exam_mapping; Yes fills only empty fields, No overwrites.</summary>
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
        Using frm = OpenMain(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            Dim m = Find(Of tallaLia.User일반검진)(frm).Sub계측검사1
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
End Class
