Imports System.Reflection
Imports cspModComSpread.modComSpread

''' <summary>The program's main form as a user reaches it: built and shown, the examinee opened from the list.</summary>
Friend Module Answers

    ''' <summary>The examinee's general questionnaire page, answered as a non-drinker who exercises; smoker: a current smoker,
    ''' drinker: ten glasses of soju three times a week.</summary>
    Public Function FillGeneral(f As tallaLia.frmMain, Optional smoker As Boolean = False, Optional drinker As Boolean = False) As tallaLia.User문진표
        Dim q = f.TabPage일반문진표.Controls.OfType(Of tallaLia.User문진표)().First()
        q.Sub질환력1.ToolItems3.CmbValue = "1"
        With q.Sub흡연및전자담배관련문항1
            .ToolItems4.CmbValue = If(smoker, "2", "1")
            If smoker Then
                .ToolItems4_1.CmbValue = "1"
                .ToolTextYmd4_1.txtTime.Text = "10"
                .ToolTextYmd4_1.txtMinute.Text = "20"
            End If
            .ToolItems5.CmbValue = "1"
            .ToolItems6.CmbValue = "1"
        End With
        With q.Sub음주관련문항1
            .cmb7.SetValue(If(drinker, "1", "4"))
            If drinker Then
                .txt횟수7.Text = "3"
                .Tool음주량7_1.txt소주잔.Text = "10"
                .Tool음주량7_2.txt소주잔.Text = "10"
            End If
        End With
        With q.Sub신체활동관련문항1
            .ToolTextYmd8_1.txtDay.Text = "3"
            .ToolTextYmd8_2.txtTime.Text = "1"
            .ToolTextYmd9_1.txtDay.Text = "2"
            .ToolTextYmd9_2.txtMinute.Text = "30"
            .ToolTextYmd10.txtDay.Text = "1"
        End With
        Return q
    End Function
End Module

''' <summary>The general and cancer questionnaires and the web questionnaire import.</summary>
<Collection("db")>
Public Class QuestionnaireTests
    ''' <summary>저장 on 문진표(일반) writes exam_genquestionnaire and es_gen_qn, and 불러오기 reloads it; a 6-1 answer
    ''' given before 6 is changed to "1. 아니요" is emptied and not stored.</summary>
    <Fact>
    Public Sub GeneralQuestionnaireSavesAndReloads()
        Dim r = Reception.Enter("일반문진", "8001011234567", "20261110", {"A0"})
        Using f = MainScreen.Open(r)
            Assert.Same(f.TabPage일반문진표, f.Tab일반.SelectedTabPage)
            Dim q = Answers.FillGeneral(f, smoker:=True)
            q.Sub흡연및전자담배관련문항1.ToolItems6.CmbValue = "2"
            q.Sub흡연및전자담배관련문항1.ToolItems6_1.CmbValue = "4"
            q.Sub흡연및전자담배관련문항1.ToolItems6.CmbValue = "1"
            f.cmdSave.PerformClick()
            Assert.Contains("문진표[일반]가 저장되었습니다..!!", TakeMessages())
            Assert.Equal("2|1|10|4|3|1|", Db(Of String)("SELECT CONCAT_WS('|', gq_smoking4, gq_smoking4_1, gq_smoking_total4_1, gq_alcohol_jugi, gq_exday8_1, gq_smoking6, gq_smoking6_1) FROM exam_genquestionnaire WHERE gq_eiauto = @ei", r))
            Assert.True(Db(Of Boolean)("SELECT es_gen_qn FROM exam_status WHERE es_eiauto = @ei", r))
            q.Clear()
            f.btnLoad.PerformClick()
            Assert.Equal("2", q.Sub흡연및전자담배관련문항1.ToolItems4.CmbValue)
            Assert.Equal("3", q.Sub신체활동관련문항1.ToolTextYmd8_1.txtDay.Text)
        End Using
    End Sub

    ''' <summary>The validation: each section refuses a missing answer with its message and nothing is written;
    ''' the elderly section is asked only of a 노인신체기능대상.</summary>
    <Fact>
    Public Sub GeneralQuestionnaireRefusesMissingAnswers()
        Dim r = Reception.Enter("문진누락", "8102021234567", "20261110", {"A0"})
        Using f = MainScreen.Open(r)
            Dim q = Answers.FillGeneral(f)
            q.Sub흡연및전자담배관련문항1.ToolItems4.CmbValue = "2"
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표(일반) 흡연 관련 문항 4-1 번을 확인해주세요..! "}, TakeMessages())
            q.Sub흡연및전자담배관련문항1.ToolItems4_1.CmbValue = "1"
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표(일반) 흡연 관련 문항 4-1 [총 몇년]을 확인해주세요..! "}, TakeMessages())
            q.Sub흡연및전자담배관련문항1.ToolItems4.CmbValue = "1"
            q.Sub음주관련문항1.cmb7.SetValue("1")
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표(일반) 음주 관련 문항 7 번 [횟수]를 확인해주세요..! "}, TakeMessages())
            q.Sub음주관련문항1.cmb7.SetValue("4")
            q.Sub신체활동관련문항1.ToolTextYmd10.txtDay.Text = ""
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표(일반) 신체활동(운동) 10 [일]수를 확인해주세요..! "}, TakeMessages())
            Assert.Equal(0L, Db(Of Long)("SELECT COUNT(*) FROM exam_genquestionnaire WHERE gq_eiauto = @ei", r))
            Assert.False(q.Sub노인기능평가관련문항1.ToolItems1.CmbEnabled)
        End Using
        Dim old = Reception.Enter("노인문진", "5001011234567", "20261110", {"A0", "ZZ"}, flags:="0000001")
        Using f = MainScreen.Open(old)
            Answers.FillGeneral(f)
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표(일반) 노인기능평가 관련 문항 1 항목을 확인해주세요..! "}, TakeMessages())
        End Using
    End Sub
    ''' <summary>The 문진표(암) page of the examinee, every question a man is asked answered "1".</summary>
    Private Shared Function FillCancer(f As tallaLia.frmMain) As tallaLia.User암검진문진표
        f.Tab암.SelectedTabPage = f.TabPage암문진표
        Dim q = f.TabPage암문진표.Controls.OfType(Of tallaLia.User암검진문진표)().First()
        q.CancerTools1.CmbValue1 = "2"
        q.CancerTools2.CmbValue1 = "1"
        For Each t In {q.CancerQuestion3.CancerTools1, q.CancerQuestion3.CancerTools2, q.CancerQuestion3.CancerTools3, q.CancerQuestion3.CancerTools4,
                       q.CancerQuestion3.CancerTools5, q.CancerQuestion3.CancerTools6, q.CancerQuestion3.CancerTools7}
            t.CmbValue1 = "1"
        Next
        For Each t In {q.ToolItems4_1, q.ToolItems4_2, q.ToolItems4_4, q.ToolItems4_5, q.ToolItems4_7, q.ToolItems4_8}
            t.CmbValue = "1"
        Next
        For Each t In {q.CancerCheckTools5, q.CancerCheckTools6, q.CancerCheckTools7, q.CancerCheckTools8}
            t.CmbValue = "1"
        Next
        Return q
    End Function

    ''' <summary>저장 on 문진표(암) writes exam_cancerquestionnaire and es_cancer_qn; 불러오기 reloads it.</summary>
    <Fact>
    Public Sub CancerQuestionnaireSavesAndReloads()
        Dim r = Reception.Enter("암문진", "7001011234567", "20261110", {"D1:15"})
        Using f = MainScreen.Open(r, "D1")
            Dim q = FillCancer(f)
            q.CancerQuestion3.CancerTools1.CmbValue1 = "2"
            f.cmdSave.PerformClick()
            Assert.Equal({"[암]문진표 [과거병력 위암본인]을 확인해주세요."}, TakeMessages())
            q.CancerQuestion3.CancerTools1.CmbValue1 = "1"
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표[암]이 저장되었습니다..!!"}, TakeMessages())
            Assert.Equal("2|1", Db(Of String)("SELECT CONCAT_WS('|', cq_1_sel, cq_2_sel) FROM exam_cancerquestionnaire WHERE cq_eiauto = @ei", r))
            Assert.True(Db(Of Boolean)("SELECT es_cancer_qn FROM exam_status WHERE es_eiauto = @ei", r))
            q.Clear()
            f.btnLoad.PerformClick()
            Assert.Equal("2", q.CancerTools1.CmbValue1)
            Assert.Equal("1", q.CancerCheckTools8.CmbValue)
        End Using
    End Sub

    ''' <summary>The rule: the women's items are disabled and not asked for a man, and asked for a woman.</summary>
    <Fact>
    Public Sub CancerQuestionnaireAsksWomenOnlyOfWomen()
        Dim r = Reception.Enter("암문진여", "7202022234567", "20261110", {"D1:15"})
        Using f = MainScreen.Open(r, "D1")
            Dim q = FillCancer(f)
            Assert.True(q.ToolItems4_3.AllEnabled AndAlso q.CancerTools9.AllEnabled)
            f.cmdSave.PerformClick()
            Assert.Equal({"[암]문진표 [유방암 유방촬영]을 확인해주세요."}, TakeMessages())
        End Using
        Dim m = Reception.Enter("암문진남", "7303031234567", "20261110", {"D1:15"})
        Using f = MainScreen.Open(m, "D1")
            Dim q = FillCancer(f)
            Assert.False(q.ToolItems4_3.AllEnabled OrElse q.CancerTools9.AllEnabled)
        End Using
    End Sub
    ''' <summary>A woman's saved 4-3 유방촬영 and 4-6 자궁경부세포검사 show when she is opened again after
    ''' another examinee, and 저장 without a change is accepted.</summary>
    <Fact>
    Public Sub CancerQuestionnaireKeepsAWomansAnswersOnReopening()
        Dim r = Reception.Enter("암문진재", "7404042234567", Today.ToString("yyyyMMdd"), {"D1:15"})
        Dim other = Reception.Enter("암문진타", "7505051234567", r.Ymd, {"D1:15"})
        Using f = MainScreen.Open(r, "D1")
            Dim q = FillCancer(f)
            q.ToolItems4_3.CmbValue = "4"
            q.ToolItems4_6.CmbValue = "1"
            q.CancerTools9.CmbValue1 = "2"
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표[암]이 저장되었습니다..!!"}, TakeMessages())
            OpenExaminee(f, other.Name)
            OpenExaminee(f, r.Name)
            f.Tab암.SelectedTabPage = f.TabPage암문진표
            Assert.Equal("4|1", q.ToolItems4_3.CmbValue & "|" & q.ToolItems4_6.CmbValue)
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표[암]이 저장되었습니다..!!"}, TakeMessages())
        End Using
    End Sub
    ''' <summary>On the screen: the smoking and physical activity answers of 문진표(일반) and every answer of a
    ''' woman's 문진표(암), [9]–[15] among them, lie where the user sees them or scrolls to them.</summary>
    <Fact>
    Public Sub AnswersLieOnScreen()
        Dim r = Reception.Enter("문진화면", "7212122234567", "20261110", {"A0", "D1:15"})
        Using f = MainScreen.Open(r)
            Dim q = f.TabPage일반문진표.Controls.OfType(Of tallaLia.User문진표)().First()
            Dim answers = {q.Sub흡연및전자담배관련문항1, q.Sub신체활동관련문항1}.SelectMany(Function(g) All(Of Control)(g)).Where(Function(c) TypeOf c Is ComboBox OrElse TypeOf c Is TextBox)
            Assert.All(answers, Sub(c) Assert.True(OnScreen(c), c.Parent.Parent.Name))
        End Using
        Using f = MainScreen.Open(r, "D1")
            f.Tab암.SelectedTabPage = f.TabPage암문진표
            Assert.All(All(Of ComboBox)(f.TabPage암문진표), Sub(c) Assert.True(OnScreen(c), c.Parent.Parent.Name))
        End Using
    End Sub
    ''' <summary>문진표(일반) saved while scrolled down keeps its scroll range when the next examinee opens (on
    ''' 일반검진, the questionnaire handed in): back on the page, the wheel brings its last question into view and Q1 back.</summary>
    <Fact>
    Public Sub PageScrollsWholeForTheNextExaminee()
        Dim r = Reception.Enter("스크롤", "6303031234567", Today.ToString("yyyyMMdd"), {"A0"})
        Dim nxt = Reception.Enter("다음수검", "6404041234567", r.Ymd, {"A0"})
        Exec("exam", "UPDATE exam_gumjin SET eg_question = 1 WHERE eg_eiauto = @ei", New With {.ei = nxt.EiAuto})
        Using f = MainScreen.Open(r)
            FullHd(f)
            Dim page = f.TabPage일반문진표, q = MainScreen.Find(Of tallaLia.User문진표)(f)
            Dim wheel = Sub(delta As Integer) Raise(page, "MouseWheel", New MouseEventArgs(MouseButtons.None, 0, 10, 10, delta))
            Dim inView = Function(c As Control) page.ClientRectangle.Contains(page.RectangleToClient(c.RectangleToScreen(c.ClientRectangle)))
            wheel(-120)
            GeneralTests.Answer(f)
            Assert.Contains("문진표[일반]가 저장되었습니다..!!", TakeMessages())
            OpenExaminee(f, nxt.Name)
            Assert.Same(f.TabPage일반검진, f.Tab일반.SelectedTabPage)
            f.Tab일반.SelectedTabPage = page
            wheel(-120) : wheel(-120)
            Assert.True(inView(q.Sub노인기능평가관련문항1))
            wheel(120) : wheel(120)
            Assert.True(inView(q.Sub질환력1))
        End Using
    End Sub
    ''' <summary>On the screen: in [3] 과거 병력 the headings 유무…자녀 show over their combos, and 위암…폐암 each beside its row.</summary>
    <Fact>
    Public Sub CancerHistoryHeadingsAndLabelsLineUp()
        Dim r = Reception.Enter("병력칸", "7212122234567", "20261110", {"D1:15"})
        Using f = MainScreen.Open(r, "D1")
            f.Tab암.SelectedTabPage = f.TabPage암문진표
            Application.DoEvents()
            Dim h = f.TabPage암문진표.Controls.OfType(Of tallaLia.User암검진문진표)().First().CancerQuestion3
            Dim onScreen = Function(c As Control) c.RectangleToScreen(c.ClientRectangle)
            Dim rows = {h.CancerTools1, h.CancerTools2, h.CancerTools3, h.CancerTools4, h.CancerTools5, h.CancerTools6}
            Dim heads = {h.LabelControl4, h.LabelControl3, h.LabelControl2, h.LabelControl12, h.LabelControl10, h.LabelControl11}
            Dim combos = {rows(0).cmb1, rows(0).cmb2, rows(0).cmb3, rows(0).cmb4, rows(0).cmb5, rows(0).cmb6}
            For i = 0 To 5
                Dim hb = onScreen(heads(i)), cb = onScreen(combos(i))
                Assert.True(hb.Height >= TextRenderer.MeasureText(heads(i).Text, heads(i).Font).Height AndAlso hb.Bottom <= cb.Top AndAlso
                            hb.Left <= cb.Left AndAlso cb.Right <= hb.Right + 3, $"{heads(i).Text} {hb} over {cb}")
            Next
            For Each row In {h.LabelControl1, h.LabelControl6, h.LabelControl7, h.LabelControl8, h.LabelControl9, h.LabelControl13}.Zip(rows, Function(l, t) (l, t))
                Dim lb = onScreen(row.Item1), rb = onScreen(row.Item2)
                Assert.True(lb.Top >= rb.Top AndAlso lb.Bottom <= rb.Bottom AndAlso lb.Height >= rb.Height - 3, $"{row.Item1.Text} {lb} beside {rb}")
            Next
        End Using
    End Sub
    ''' <summary>Web문진표 불러오기 on the page's questionnaire tab, the password typed in the dialog and 불러오기 pressed.</summary>
    Private Shared Function WebLoad(f As tallaLia.frmMain, pwd As String) As List(Of String)
        Dim t As New Timer With {.Interval = 100}
        Dim typed = False
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.OfType(Of tallaLia.frmQuestionnaireLoad)().FirstOrDefault()
                               If dlg Is Nothing OrElse Not dlg.btnLoad.Enabled Then Return
                               If typed Then dlg.Close() : Return
                               dlg.txtPwd.Text = pwd
                               typed = True
                               dlg.btnLoad.PerformClick()
                           End Sub
        t.Start()
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.btnWebLoad, Nothing)
        t.Dispose()
        Return TakeMessages()
    End Function

    ''' <summary>The web answers the insurer holds come into the page (codes converted, a blank code taken from
    ''' the value) and are saved only with 저장; a wrong password shows the API's error.</summary>
    <Fact>
    Public Sub WebQuestionnaireImportsTheInsurersAnswers()
        NhisStandIn.Start()
        NhisStandIn.SignIn()
        WebImport()
    End Sub

    Private Shared Sub WebImport()
        Dim r = Reception.Enter("웹문진", "7505051234567", "20261110", {"A0"})
        Dim folder = IO.Path.Combine(NhisStandIn.Data, r.Jumin)
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "password.txt"), "4321")
        IO.File.WriteAllLines(IO.Path.Combine(folder, "munjin.tsv"), {
            "MELQ_CD" & vbTab & "MELQI_ANS_CODE" & vbTab & "MELT_STND_ANS_VAL",
            "A9002002" & vbTab & "2" & vbTab & "",
            "A9002003" & vbTab & "1" & vbTab & "",
            "A9002004" & vbTab & "" & vbTab & "12",
            "A9003004" & vbTab & "4" & vbTab & ""})
        Using f = MainScreen.Open(r)
            Dim q = Answers.FillGeneral(f)
            Assert.Contains("Web 문진표를 불러왔습니다. 확인 후 저장해주세요..!", WebLoad(f, "4321"))
            With q.Sub흡연및전자담배관련문항1
                Assert.Equal("2|1|12", .ToolItems4.CmbValue & "|" & .ToolItems4_1.CmbValue & "|" & .ToolTextYmd4_1.txtTime.Text)
            End With
            Assert.Equal(0L, Db(Of Long)("SELECT COUNT(*) FROM exam_genquestionnaire WHERE gq_eiauto = @ei", r))
            Assert.Equal({"문진 비밀번호가 일치하지 않습니다.", "Web 문진표를 불러오지 못했습니다. 비밀번호와 제출 여부를 확인해주세요..!"}, WebLoad(f, "0000"))
        End Using
    End Sub

    ''' <summary>The web import on 암 검진 → 문진표(암): the insurer's cancer answers come into the page, and 저장 keeps them.</summary>
    <Fact>
    Public Sub WebQuestionnaireFillsTheCancerPage()
        NhisStandIn.Start()
        NhisStandIn.SignIn()
        Dim r = Reception.Enter("웹암문진", "7606061234567", "20261110", {"D1:15"})
        Dim folder = IO.Path.Combine(NhisStandIn.Data, r.Jumin)
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "password.txt"), "4321")
        ' A man's every asked answer: [1] 2, the rest 1 (codes of [1]–[3], [4] and [5]–[8]).
        Dim codes = {"D9001001", "D9001003", "D9001006", "D9001012", "D9001018", "D9001024", "D9001030", "D9001037", "D9001052", "D9001044",
                     "D9001045", "D9001047", "D9001049", "D9001058", "D9001051", "D9002001", "D9003001", "D9004001", "D9006001"}
        IO.File.WriteAllLines(IO.Path.Combine(folder, "munjin.tsv"),
                              {"MELQ_CD" & vbTab & "MELQI_ANS_CODE"}.Concat(codes.Select(Function(c) c & vbTab & If(c = "D9001001", "2", "1"))))
        Using f = MainScreen.Open(r, "D1")
            f.Tab암.SelectedTabPage = f.TabPage암문진표
            Dim q = f.TabPage암문진표.Controls.OfType(Of tallaLia.User암검진문진표)().First()
            Assert.Contains("Web 문진표를 불러왔습니다. 확인 후 저장해주세요..!", WebLoad(f, "4321"))
            Assert.Equal("2|1", q.CancerTools1.CmbValue1 & "|" & q.CancerCheckTools8.CmbValue)
            f.cmdSave.PerformClick()
            Assert.Equal({"문진표[암]이 저장되었습니다..!!"}, TakeMessages())
            Assert.Equal("2|1", Db(Of String)("SELECT CONCAT_WS('|', cq_1_sel, cq_2_sel) FROM exam_cancerquestionnaire WHERE cq_eiauto = @ei", r))
        End Using
    End Sub
End Class
