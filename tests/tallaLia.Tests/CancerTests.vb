Imports System.Reflection
Imports DevExpress.XtraTab
Imports tallaLia

''' <summary>The 암 검진 page, its panels, confirm and cost.</summary>
<Collection("db")>
Public Class CancerTests

    ''' <summary>
    ''' Takes the first control of type T placed directly on the tab page; each cancer page in these
    ''' tests holds its Sub panel there. First throws if the page has no such control, so a wrong
    ''' page fails here rather than with a null reference later.
    ''' </summary>
    Private Shared Function Panel(Of T As Control)(page As XtraTabPage) As T
        Return page.Controls.OfType(Of T)().First()
    End Function

    ''' <summary>
    ''' A bare questionnaire row, with only its cq_eiauto set to the reception's EiAuto, is enough
    ''' for the tests that confirm; ConfirmNeedsQuestionnaireAndSaveRespectsTheStatusGate leaves it
    ''' out and gets the questionnaire refusal instead.
    ''' </summary>
    Private Shared Sub Questionnaire(r As Reception.Entered)
        Exec("exam", "INSERT INTO exam_cancerquestionnaire (cq_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
    End Sub

    ''' <summary>
    ''' The column name is pasted into the SQL, so col must be one of the exam_status columns these
    ''' tests pass. In the assertions "10" follows a save, "20" a confirm and "40" a downloaded
    ''' exam.
    ''' </summary>
    Private Shared Function Status(r As Reception.Entered, col As String) As String
        Return Db(Of String)($"SELECT {col} FROM exam_status WHERE es_eiauto = @ei", r)
    End Function

    ''' <summary>Selects the entry of the given value, as the user picks it from the list.</summary>
    Private Shared Sub Choose(cmb As DevExpress.XtraEditors.ComboBoxEdit, value As String)
        ' Gathers the code values of the list's ComboItems, not their display texts; the tests
        ' pass codes such as "1" or "02".
        Dim values = cmb.Items.OfType(Of DevExpressLib.ComboBoxEditL.ComboItem)().Select(Function(x) x.Value).ToList()
        ' A value the list lacks fails here, and the message names the parent tool and lists every
        ' value on offer, so a changed code table shows at once.
        Assert.True(values.Contains(value), $"{cmb.Parent?.Name}: {String.Join(",", values)}")
        ' Sets the value through the library's SetValue, as a pick from the list would.
        DevExpressLib.ComboBoxEditL.SetValue(cmb, value)
    End Sub

    ''' <summary>The control the window's focus is on.</summary>
    Private Shared Function FocusOf(f As frmMain) As Control
        Dim c As Control = f
        ' Walks down the chain of ActiveControl links through nested container controls and stops
        ' at the first control that is not a container, or that has no active control. The result
        ' is the innermost control holding focus, which the tests compare with the field that a
        ' refusal should point the user at.
        Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        Loop
        Return c
    End Function

    ''' <summary>Confirms through 결과확정 and gives the messages shown.</summary>
    Private Shared Function Confirm(f As frmMain) As String
        ' Drains the messages already queued so that the result holds only what this one 결과확정
        ' click produced.
        TakeMessages()
        f.btnPanjeung.PerformClick()
        ' The messages are joined with "|", so the tests can look for one phrase with Contains
        ' whatever the number of messages.
        Return String.Join("|", TakeMessages())
    End Function

    ''' <summary>Confirms through 결과확정 with its message box shown, closed with its button as the user does.</summary>
    Private Shared Sub ConfirmSeen(f As frmMain)
        ' A Tick event with an Interval is a Windows Forms timer, so it fires on the UI thread; it
        ' can still run while PerformClick is blocked, because the modal message box pumps
        ' messages.
        Dim t As New Timer With {.Interval = 100}
        ' Each tick looks for a modal open form and clicks its first button, closing the box the
        ' way a user would; while no modal form is open the tick does nothing.
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)?.Controls.OfType(Of Button)().FirstOrDefault()?.PerformClick()
        ' With the variable cleared the message box is really shown, so the focus that the box
        ' hands back when it closes is exercised, which Confirm cannot test.
        Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", Nothing)
        Try
            t.Start()
            f.btnPanjeung.PerformClick()
        Finally
            ' The timer is disposed and the variable set back to "Yes" even when the click throws.
            t.Dispose()
            Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "Yes")
        End Try
    End Sub

    ''' <summary>위 내시경 on D1 "15".</summary>
    <Fact>
    Public Sub StomachEndoscopySavesReloadsRefusesAndConfirms()
        ' The D2 and D4 orders come with the D1 one, so the 대장암 and 간암 pages open too while 유방암
        ' stays disabled, as checked below.
        Dim r = Reception.Enter("위내시경", "7001011234567", "20261105", {"D1:15", "D2:05", "D4:08"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D1")
            Assert.Same(f.TabPage위암, f.Tab암.SelectedTabPage)
            Assert.True(f.TabPage대장암.PageEnabled AndAlso f.TabPage간암.PageEnabled AndAlso Not f.TabPage유방암.PageEnabled)
            Dim p = Panel(Of Sub위암)(f.TabPage위암)
            p.Tool검진일자내시경.YmdValue = "20261105"
            Choose(p.Tool검진장소내시경.cmb, "2")
            ' The first save only stores what was typed and sets status "10"; the 결과확정 steps run
            ' on a reopened screen to show the values survive a reload.
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_wi_naesigyeong"))
        End Using
        Using f = MainScreen.Open(r, "D1")
            Dim p = Panel(Of Sub위암)(f.TabPage위암)
            Assert.Equal("20261105", p.Tool검진일자내시경.YmdValue)
            Assert.Equal("2", p.Tool검진장소내시경.CmbValue)
            ' Each Confirm below names one missing field and moves focus onto it; filling that
            ' field lets the next Confirm reach the next missing one, down to "결과 확정" once nothing
            ' is missing.
            Assert.Contains("상담료", Confirm(f))
            Assert.Same(p.ToolFee.cmbvalue1, FocusOf(f))
            Choose(p.ToolFee.cmbvalue1, "1")
            Choose(p.ToolPanJeungGubun내시경.cmb1, "1")
            PickDoctor(AddressOf p.ToolDoctors내시경.btnsearch.PerformClick)
            p.Tool판정일자내시경.YmdValue = "20261106"
            PickDoctor(AddressOf p.ToolPDoctors내시경.btnsearch.PerformClick)
            Choose(p.Tool관찰소견내시경2.cmb, "9")
            Choose(p.Tool관찰소견내시경1.cmb, "1")
            ' Slot 2 still holds "9", so its 기타 boxes stay open for the finding it needs.
            Assert.True(p.Tool관찰소견내시경기타.chk1.Enabled)
            p.Tool관찰소견내시경기타.chk1.Checked = True
            Assert.Contains("권고사항", Confirm(f))
            Assert.Same(p.ToolAdvisory내시경.txtValue, FocusOf(f))
            ' Same check as the Confirm before it, with the message box shown and closed by its
            ' button, so focus returns to the advisory box as checked next.
            ConfirmSeen(f)
            Assert.True(p.ToolAdvisory내시경.txtValue.Focused)
            p.ToolAdvisory내시경.Value = "정기검진 권고"
            Choose(p.Tool조직검사내시경.cmb, "2")
            Assert.Contains("결과 확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_wi_naesigyeong"))
            ' The fee picked as "1" is stored in exam_cancerinfo on confirm.
            Assert.Equal("1", Db(Of String)("SELECT ci_wi_fee FROM exam_cancerinfo WHERE ci_eiauto = @ei", r))
            Assert.NotEqual("", p.ToolClaim내시경.Tool총액.Value)
        End Using
    End Sub
    ''' <summary>대장 내시경 on D2 "17", the panel's own load and change handlers.</summary>
    <Fact>
    Public Sub ColonoscopySavesReloadsRefusesAndConfirms()
        ' Only the 내시경 order "17" is given, so the panel opens on its 내시경 page with the 분변잠혈 tab
        ' disabled.
        Dim r = Reception.Enter("대장내시경", "6502022345678", Today.ToString("yyyyMMdd"), {"D2:17"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D2")
            Assert.Same(f.TabPage대장암, f.Tab암.SelectedTabPage)
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.Equal(Sub대장암SelPage.내시경, p.SelPage)
            Assert.False(p.Tab분변잠혈검사.Enabled)
            p.Tool검진일자내시경.YmdValue = "20261105"
            Choose(p.Tool장정결도내시경.cmb, "1")
            Choose(p.Tool관찰소견1.cmb, "1")
            ' Finding "1" in slot 1 opens only that slot's boxes; the polyp count and slot 2's
            ' boxes stay closed until a finding that needs them is picked.
            Assert.True(p.Tool관찰소견1.chk1.Enabled AndAlso Not p.txt대장용종.Enabled AndAlso Not p.Tool관찰소견2.chk1.Enabled)
            p.Tool관찰소견1.CheckValue1 = "1"
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_daegang_naesigyeong"))
        End Using
        Using f = MainScreen.Open(r, "D2")
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.Equal("20261105", p.Tool검진일자내시경.YmdValue)
            Assert.Equal("1", p.Tool장정결도내시경.CmbValue)
            Assert.Equal("1", p.Tool관찰소견1.CheckValue1)
            Assert.Contains("상담료", Confirm(f))
            Assert.Same(p.ToolFee.cmbvalue1, FocusOf(f))
            Choose(p.ToolFee.cmbvalue1, "1")
            Choose(p.Tool검진장소내시경.cmb, "2")
            p.Tool판정일자내시경.YmdValue = "20261106"
            PickDoctor(AddressOf p.Tool검사의사내시경.btnsearch.PerformClick)
            PickDoctor(AddressOf p.Tool판정의사내시경.btnsearch.PerformClick)
            Choose(p.Tool판정구분내시경.cmb1, "1")
            ' With the doctors given, the refusal moves on to the pathology doctor and puts focus
            ' on its search button.
            Assert.Contains("진단의사", Confirm(f))
            Assert.Same(p.Tool병리진단내시경.btnsearch, FocusOf(f))
            PickDoctor(AddressOf p.Tool병리진단내시경.btnsearch.PerformClick)
            Choose(p.Tool조직검사내시경.cmb, "2")
            Choose(p.Tool맹장삽입여부내시경.cmb, "1")
            ' Changing slot 1 to "2" opens the polyp count box, which the later query reads back
            ' as dj_polyp.
            Choose(p.Tool관찰소견1.cmb, "2")
            Assert.True(p.txt대장용종.Enabled AndAlso p.txt대장용종.Visible)
            p.txt대장용종.Text = "12"
            Choose(p.Tool관찰소견2.cmb, "3")
            p.Tool관찰소견2.CheckValue10 = "1"
            Choose(p.Tool절제처치내시경.cmb, "1")
            Choose(p.Tool전처치재료내시경.cmb, "1")
            Choose(p.Sub대장암판정1.Tool판정.cmb, "1")
            Choose(p.Sub대장암판정1.Tool포셉.cmb, "1")
            p.ToolAdvisory내시경.Value = "추적검사 권고"
            Assert.Contains("결과 확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_daegang_naesigyeong"))
            ' Expected "12|1": the polyp count typed here and slot 2's tenth tick, both in the
            ' "17" row of exam_daejang.
            Assert.Equal("12|1", Db(Of String)("SELECT CONCAT(dj_polyp, '|', dj_sogyeon2_10) FROM exam_daejang WHERE dj_eiauto = @ei AND dj_gubun = '17'", r))
            Assert.NotEqual("", p.ToolClaim내시경.Tool총액.Value)
        End Using
        ' Opened with no examinee, so the reload goes through the 암 검진 list rather than straight
        ' to the reception.
        Using f = MainScreen.Open()
            ' The first examinee after a start, opened from the 암 검진 page's 완료 list: the judgement panel shows what was confirmed.
            f.AccordionControl1.Controls.OfType(Of Button)().Single(Function(b) b.Text = "암 검진").PerformClick()
            ' The 1 picks the list's 완료 sheet, where a confirmed exam appears.
            OpenExaminee(f, r.Name, 1)
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.True(p.Sub대장암판정1.Visible AndAlso p.txt대장용종.Enabled)
            Assert.Equal("12|1|1|1", String.Join("|", p.txt대장용종.Text, p.Sub대장암판정1.Tool판정.CmbValue, p.Sub대장암판정1.Tool포셉.CmbValue, p.Tool관찰소견2.CheckValue10))
            ' Emptying the only "2" finding (Backspace) takes its count and its ticks away with it.
            MainScreen.Raise(p.Tool관찰소견1.cmb, "KeyDown", New KeyEventArgs(Keys.Back))
            f.cmdSave.PerformClick()
            ' Expected "|0": an empty polyp count and slot 1's first tick cleared after the
            ' Backspace and the save.
            Assert.Equal("|0", Db(Of String)("SELECT CONCAT(dj_polyp, '|', dj_sogyeon1_1) FROM exam_daejang WHERE dj_eiauto = @ei AND dj_gubun = '17'", r))
        End Using
    End Sub
    ''' <summary>간암 상반기 on D4 "08".</summary>
    <Fact>
    Public Sub LiverFirstHalfSavesReloadsRefusesAndConfirms()
        ' Fee rows of their own, removed again in Finally so the other tests find the table as
        ' before. The total asserted at the end is 33600 + 7900 + 2300 = 43800: the two D4 rows
        ' plus the D row 1-3, with 장애인 picked as "해당" below.
        Exec("exam", "INSERT INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES ('20991231', 'D4', '1-1', 33600), ('20991231', 'D4', '1-2', 7900), ('20991231', 'D', '1-3', 2300)")
        Try
            Dim r = Reception.Enter("간암", "6803031234567", "20261105", {"D4:08"})
            Questionnaire(r)
            Using f = MainScreen.Open(r, "D4")
                Assert.Same(f.TabPage간암, f.Tab암.SelectedTabPage)
                Dim p = Panel(Of Sub간암)(f.TabPage간암)
                p.Tool검진일자상반기.YmdValue = "20261105"
                Choose(p.Tool초음파상반기.cmb1, "1")
                f.cmdSave.PerformClick()
                ' Status "10" after the first save; the next save, with nothing changed but the
                ' 관찰소견, must still write gan_afp.
                Assert.Equal("10", Status(r, "es_gan_up"))
                ' A change of the 관찰소견 alone is saved too.
                Choose(p.Tool소견상반기1.cmb1, "1")
                f.cmdSave.PerformClick()
                Assert.Equal("1", Db(Of String)("SELECT gan_afp FROM exam_gan WHERE gan_eiauto = @ei", r))
            End Using
            Using f = MainScreen.Open(r, "D4")
                Dim p = Panel(Of Sub간암)(f.TabPage간암)
                Assert.Equal("20261105", p.Tool검진일자상반기.YmdValue)
                Assert.Equal("1", p.Tool초음파상반기.CmbValue1)
                Assert.Contains("판정일자", Confirm(f))
                Assert.Same(p.Tool판정일자상반기.Ymd, FocusOf(f))
                p.Tool판정일자상반기.YmdValue = "20261106"
                Choose(p.ToolFee.cmbvalue1, "1")
                Dim pwd = p.Toolpwd.cmb
                ' The 장애인 entry is found by its display text ending in ". 해당", so the test does
                ' not depend on the code behind it.
                Choose(pwd, pwd.Items.OfType(Of DevExpressLib.ComboBoxEditL.ComboItem)().Single(Function(x) x.Text.EndsWith(". 해당")).Value)
                Choose(p.Tool검진장소상반기.cmb, "2")
                PickDoctor(AddressOf p.Tool검사의사상반기.btnsearch.PerformClick)
                PickDoctor(AddressOf p.Tool판정의사상반기.btnsearch.PerformClick)
                Choose(p.Tool소견상반기1.cmb1, "1")
                Choose(p.Tool소견상반기1.Tool일반.cmbvalue1, "1")
                Choose(p.ToolPanJeungGubun상반기.cmb1, "1")
                p.ToolAdvisory상반기.Value = "정기검진 권고"
                Assert.Contains("결과 확정", Confirm(f))
                Assert.Equal("20", Status(r, "es_gan_up"))
                Assert.NotEqual("", p.ToolClaim간암상반기.Tool총액.Value)
                ' ct_total for this reception's D4 "08" row: 33600 + 7900 + 2300 = 43800.
                Assert.Equal(43800, Db(Of Integer)("SELECT ct_total FROM exam_cost WHERE ct_eiauto = @ei AND ct_yuhyung = 'D4' AND ct_sebuyuhyung = '08'", r))
            End Using
        Finally
            Exec("exam", "DELETE FROM exam_healthclaim WHERE hc_ymd = '20991231'")
        End Try
    End Sub
    ''' <summary>A reopened 간암 하반기 (D6 "11") shows its saved 판정구분, 판정내용 and 권고사항, and its
    ''' 상담료 and 장애인 in the shared header, as the first examinee after a start and after another 하반기 examinee.</summary>
    <Fact>
    Public Sub LiverSecondHalfReopensItsJudgement()
        Dim r = Reception.Enter("간하반", "6904041234567", Today.ToString("yyyyMMdd"), {"D6:11"})
        ' A second examinee on the same day and order, left unsaved, to be opened between two
        ' openings of r.
        Dim other = Reception.Enter("간하반타", "6905051234567", r.Ymd, {"D6:11"})
        Using f = MainScreen.Open(r, "D6")
            Dim p = Panel(Of Sub간암)(f.TabPage간암)
            p.Tool검진일자하반기.YmdValue = r.Ymd
            Choose(p.ToolPanJeungGubun하반기.cmb1, "4")
            p.ToolPanJeungGubun하반기.txtValue.Text = "추적검사"
            p.ToolAdvisory하반기.Value = "정기검진 권고"
            ' 상담료 "0" and 장애인 "1" are kept in the header strip the 하반기 panel shares, and are
            ' checked on reopening.
            Choose(p.ToolFee.cmbvalue1, "0")
            Choose(p.Toolpwd.cmb, "1")
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_gan_down"))
        End Using
        Using f = MainScreen.Open()
            ' The first examinee after a start, opened from the 암 검진 page, and then again after another 하반기 examinee.
            f.AccordionControl1.Controls.OfType(Of Button)().Single(Function(b) b.Text = "암 검진").PerformClick()
            OpenExaminee(f, r.Name)
            Dim p = Panel(Of Sub간암)(f.TabPage간암)
            Assert.Equal("4|추적검사|정기검진 권고|0|1", String.Join("|", p.ToolPanJeungGubun하반기.CmbValue1, p.ToolPanJeungGubun하반기.TextValue, p.ToolAdvisory하반기.Value, p.ToolFee.CmbValue, p.Toolpwd.CmbValue))
            ' Opening the other examinee and then r again must bring back r's saved header values,
            ' not what the other examinee's screen left behind.
            OpenExaminee(f, other.Name)
            OpenExaminee(f, r.Name)
            Assert.Equal("0|1", p.ToolFee.CmbValue & "|" & p.Toolpwd.CmbValue)
        End Using
    End Sub
    ''' <summary>유방암 on D3, the lesion boxes of CancerROrL.</summary>
    <Fact>
    Public Sub BreastSavesReloadsRefusesAndConfirms()
        Dim r = Reception.Enter("유방암", "7004042234567", "20261105", {"D3:06"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D3")
            Assert.Same(f.TabPage유방암, f.Tab암.SelectedTabPage)
            Dim p = Panel(Of Sub유방암)(f.TabPage유방암)
            p.Tool검진일자.YmdValue = "20261105"
            Choose(p.Tool촬영부위.cmb, "2")
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_yubang"))
        End Using
        Using f = MainScreen.Open(r, "D3")
            Dim p = Panel(Of Sub유방암)(f.TabPage유방암)
            Assert.Equal("20261105", p.Tool검진일자.YmdValue)
            Assert.Equal("2", p.Tool촬영부위.CmbValue)
            Assert.Contains("상담료", Confirm(f))
            Assert.Same(p.ToolFee.cmbvalue1, FocusOf(f))
            Choose(p.ToolFee.cmbvalue1, "1")
            Choose(p.Tool검진장소.cmb, "2")
            p.Tool판정일자.YmdValue = "20261106"
            PickDoctor(AddressOf p.Tool판독의사.btnsearch.PerformClick)
            PickDoctor(AddressOf p.Tool판정의사.btnsearch.PerformClick)
            ' Reading finding "02" makes a lesion position required, so the next Confirm names
            ' 병변위치1 오른쪽 and puts focus back on the reading list.
            Choose(p.Tool판독소견1.cmb, "02")
            Assert.Contains("병변위치1 오른쪽", Confirm(f))
            Assert.Same(p.Tool판독소견1.cmb, FocusOf(f))
            ' Ticking the first right-side box meets that rule; it is saved as yb_right1_1 "1".
            p.Tool병변위치R1.CheckValue1 = "1"
            Choose(p.Tool검사방법.cmb, "1")
            Choose(p.Tool유방실질분포량.cmb, "1")
            Choose(p.Tool판정구분.cmb1, "1")
            p.ToolAdvisory.Value = "정기검진 권고"
            Assert.Contains("결과확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_yubang"))
            Assert.Equal("1", Db(Of String)("SELECT yb_right1_1 FROM exam_yubang WHERE yb_eiauto = @ei", r))
            Assert.NotEqual("", p.ToolClaim유방암.Tool총액.Value)
        End Using
    End Sub
    ''' <summary>자궁경부암 on D5, CancerWombTool.</summary>
    <Fact>
    Public Sub CervixSavesReloadsRefusesAndConfirms()
        Dim r = Reception.Enter("자궁경부암", "7505052234567", "20261105", {"D5:07"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D5")
            Assert.Same(f.TabPage자궁경부암, f.Tab암.SelectedTabPage)
            Dim p = Panel(Of Sub자궁경부암)(f.TabPage자궁경부암)
            p.Tool검진일자.YmdValue = "20261105"
            Choose(p.Tool자궁.Tool검체상태.cmb, "1")
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_womb"))
        End Using
        Using f = MainScreen.Open(r, "D5")
            Dim p = Panel(Of Sub자궁경부암)(f.TabPage자궁경부암)
            Assert.Equal("20261105", p.Tool검진일자.YmdValue)
            Assert.Equal("1", p.Tool자궁.Tool검체상태.CmbValue)
            Assert.Contains("상담료", Confirm(f))
            Assert.Same(p.ToolFee.cmbvalue1, FocusOf(f))
            Choose(p.ToolFee.cmbvalue1, "1")
            Choose(p.Tool검진장소.cmb, "2")
            p.Tool판정일자.YmdValue = "20261106"
            PickDoctor(AddressOf p.Tool검체채취.btnsearch.PerformClick)
            PickDoctor(AddressOf p.Tool판정의사.btnsearch.PerformClick)
            ' Once the sampling and judging doctors are given, the refusal moves on to the
            ' pathology doctor and puts focus on its search button.
            Assert.Contains("병리진단의사", Confirm(f))
            Assert.Same(p.Tool병리진단.btnsearch, FocusOf(f))
            PickDoctor(AddressOf p.Tool병리진단.btnsearch.PerformClick)
            Choose(p.Tool자궁.Tool자궁경부선상피세포.cmb, "1")
            Choose(p.Tool자궁.Tool유형별진단.cmb1, "1")
            Choose(p.Tool자궁.Tool추가소견.cmb1, "1")
            Choose(p.Tool판정구분.cmb1, "1")
            p.ToolAdvisory.Value = "정기검진 권고"
            Assert.Contains("결과확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_womb"))
            Assert.NotEqual("", p.ToolClaim자궁경부암.Tool총액.Value)
        End Using
    End Sub
    ''' <summary>On the screen: every answer list of CancerWombTool, the 추가소견 one that 결과확정 asks for among them, lies
    ''' where the user sees it or scrolls to it.</summary>
    <Fact>
    Public Sub CervixAnswersLieOnScreen()
        Dim r = Reception.Enter("자궁화면", "7606062234567", "20261105", {"D5:07"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D5")
            ' Every ComboBox under CancerWombTool must pass OnScreen; the failure message names
            ' the tool that holds the list.
            Assert.All(All(Of ComboBox)(Panel(Of Sub자궁경부암)(f.TabPage자궁경부암).Tool자궁), Sub(c) Assert.True(OnScreen(c), c.Parent.Parent.Name))
        End Using
    End Sub
    ''' <summary>폐암 low-dose CT on D7 "09", the new Sub폐암.</summary>
    <Fact>
    Public Sub LungSavesReloadsRefusesAndConfirms()
        Dim r = Reception.Enter("폐암", "6006061234567", "20261105", {"D7:09"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D7")
            Assert.Same(f.TabPage폐암, f.Tab암.SelectedTabPage)
            Dim p = Panel(Of Sub폐암)(f.TabPage폐암)
            p.Tool검진일자.YmdValue = "20261105"
            Choose(p.ToolPye1.Tool유무.cmb, "1")
            f.cmdSave.PerformClick()
            Assert.Equal("10", Status(r, "es_pye_ct"))
        End Using
        Using f = MainScreen.Open(r, "D7")
            Dim p = Panel(Of Sub폐암)(f.TabPage폐암)
            Assert.Equal("20261105", p.Tool검진일자.YmdValue)
            Assert.Equal("1", p.ToolPye1.Tool유무.CmbValue)
            Choose(p.ToolFee.cmbvalue1, "1")
            Choose(p.Tool검진장소.cmb, "2")
            p.Tool판정일자.YmdValue = "20261106"
            PickDoctor(AddressOf p.Tool판정의사.btnsearch.PerformClick)
            PickDoctor(AddressOf p.Tool판독의사.btnsearch.PerformClick)
            Choose(p.Tool검사방법.cmb, "1")
            ' Exam method "1" makes the CT dose required: focus goes to txtCt, and "1.5" is typed
            ' there.
            Assert.Contains("선량", Confirm(f))
            Assert.Same(p.txtCt, FocusOf(f))
            p.txtCt.Text = "1.5"
            Choose(p.Tool이전CT.cmb, "2")
            Choose(p.ToolGido.Tool유무.cmb, "1")
            Choose(p.ToolGido.Tool폐암시사소견.cmb1, "1")
            Choose(p.ToolGido.Tool비활동성폐결핵.cmb, "1")
            Choose(p.Tool판정구분.cmb, "1")
            p.ToolAdvisory판정.Value = "정기검진 권고"
            p.ToolAdvisory폐결절.Value = "이상 없음"
            ' The refusal names the counselling place and puts focus on its list even though it
            ' sits on another tab; the tab is switched next, as the user would.
            Assert.Contains("상담장소", Confirm(f))
            Assert.Same(p.Tool상담장소.cmb, FocusOf(f))
            p.Tab폐암.SelectedPage = p.Tab상담
            Choose(p.Tool상담장소.cmb, "1")
            p.Tool상담일자.YmdValue = "20261106"
            PickDoctor(AddressOf p.Tool상담의사.btnsearch.PerformClick)
            p.ToolAdvisory상담.Value = "폐암 상담"
            p.ToolAdvisory금연상담.Value = "금연 상담"
            Choose(p.CancerSmokingCheckList1.Tool흡연여부.cmb, "1")
            ' Smoking answer "1" makes the counselling answer required; once it is set to "2" the
            ' confirm goes through.
            Assert.Contains("상담여부", Confirm(f))
            Choose(p.CancerSmokingCheckList1.Tool상담여부.cmb, "2")
            Assert.Contains("결과확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_pye_ct"))
            Assert.NotEqual("", p.ToolClaim.Tool총액.Value)
        End Using
    End Sub
    ''' <summary>The tabs follow the orders and their sub-types (조영 "04", 잠혈 "05", 하반기 "11").</summary>
    <Fact>
    Public Sub OrdersEnableTheirTabsAndSubTypePages()
        ' Sub-type orders: 04 is 조영, 05 is 분변잠혈 and 11 is 하반기; only 위암, 대장암 and 간암 have orders
        ' here.
        Dim r = Reception.Enter("탭", "5507071234567", "20261105", {"D1:04", "D2:05", "D6:11"})
        Using f = MainScreen.Open(r, "D1")
            Assert.Same(f.TabPage위암, f.Tab암.SelectedTabPage)
            Assert.True(f.TabPage대장암.PageEnabled AndAlso f.TabPage간암.PageEnabled)
            Assert.False(f.TabPage유방암.PageEnabled OrElse f.TabPage자궁경부암.PageEnabled OrElse f.TabPage폐암.PageEnabled)
            Dim wi = Panel(Of Sub위암)(f.TabPage위암)
            ' Each panel opens on the page of its order and disables the other page, so the
            ' unordered sub-type cannot be filled.
            Assert.Equal(Sub위암SelPage.조영, wi.SelPage)
            Assert.False(wi.Tab내시경검사.Enabled)
            Dim dj = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.Equal(Sub대장암SelPage.분변잠혈, dj.SelPage)
            Assert.False(dj.Tab대장내시경검사.Enabled)
            Dim gan = Panel(Of Sub간암)(f.TabPage간암)
            Assert.Equal(Sub간암SelPage.하반기, gan.SelPage)
            Assert.False(gan.Tab간암상반기.Enabled)
        End Using
    End Sub
    ''' <summary>Fee table amounts, the 진찰료 (D 1-2 only on a day not in gh) and the split by payment ratio, as CancerClaim shows them.</summary>
    <Fact>
    Public Sub CostSplitsByPaymentRatioAndDay()
        ' Fee rows for this test, removed in Finally. Both receptions pick fee "1", so the D row
        ' 1-1 (10000) counts for both; the D row 1-2 (2000) only counts for a, whose day is not in
        ' gh.
        Exec("exam", "INSERT INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES ('20991231', 'D', '1-1', 10000), ('20991231', 'D', '1-2', 2000), ('20991231', 'D1', '2', 50000)")
        Try
            ' Reception a: ratio "10%", on 20261105, a day not entered in gh.
            Dim a = Reception.Enter("비용가", "6101011234567", "20261105", {"D1:15"})
            Exec("exam", "UPDATE exam_gumjin SET eg_sba_rat_cd = '10%' WHERE eg_eiauto = @ei", New With {.ei = a.EiAuto})
            ' Reception b: ratio "무료", a health centre code, and its day 20261107 entered in gh
            ' below.
            Dim b = Reception.Enter("비용나", "6202021234567", "20261107", {"D1:15"})
            Exec("exam", "UPDATE exam_gumjin SET eg_sba_rat_cd = '무료' WHERE eg_eiauto = @ei", New With {.ei = b.EiAuto})
            Exec("exam", "UPDATE exam_injuk SET ei_health_center_kiho = '31000' WHERE ei_auto = @ei", New With {.ei = b.EiAuto})
            Exec(cspModCommon.WSREC.DBDir, "INSERT INTO gh (gh_ymd) VALUES ('20261107')")
            ' Totals: a 50000 + 10000 + 2000 = 62000, b 50000 + 10000 = 60000. Claim and the 10%
            ' split cover the 50000 of the D1 row: 45000 claimed, and the other 5000 paid by the
            ' patient for a and by the 보건소 for b.
            For Each x In {(a, "62000", "45000", "0", "5000"), (b, "60000", "45000", "5000", "0")}
                Using f = MainScreen.Open(x.Item1, "D1")
                    Dim p = Panel(Of Sub위암)(f.TabPage위암)
                    p.Tool검진일자내시경.YmdValue = x.Item1.Ymd
                    Choose(p.ToolFee.cmbvalue1, "1")
                    f.cmdSave.PerformClick()
                    With p.ToolClaim내시경
                        ' Order of the expected values: 총액, 청구액, 보건소, 본인.
                        Assert.Equal({x.Item2, x.Item3, x.Item4, x.Item5}, { .Tool총액.Value, .Tool청구액.Value, .Tool보건소.Value, .Tool본인.Value})
                    End With
                End Using
            Next
        Finally
            Exec("exam", "DELETE FROM exam_healthclaim WHERE hc_ymd = '20991231'")
        End Try
    End Sub

    ''' <summary>The 폐암 상담료 the user picks as "포함" is the one billed (CancerController bills fee "1").</summary>
    <Fact>
    Public Sub LungFeeShownAsIncludedIsBilled()
        ' Only the two D rows are added, so the total checked is 10000 + 2000 = 12000.
        Exec("exam", "INSERT INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES ('20991231', 'D', '1-1', 10000), ('20991231', 'D', '1-2', 2000)")
        Try
            Dim r = Reception.Enter("폐상담", "6111111234567", "20261105", {"D7:09"})
            Using f = MainScreen.Open(r, "D7")
                Dim p = Panel(Of Sub폐암)(f.TabPage폐암)
                p.Tool검진일자.YmdValue = "20261105"
                Dim cmb = p.ToolFee.cmbvalue1
                ' The entry is found by its text ending in ". 포함", so the test checks that the
                ' entry the user sees as included is the one billed, whatever its code.
                Choose(cmb, cmb.Items.OfType(Of DevExpressLib.ComboBoxEditL.ComboItem)().Single(Function(x) x.Text.EndsWith(". 포함")).Value)
                f.cmdSave.PerformClick()
                ' 12000 = 10000 (D 1-1) + 2000 (D 1-2).
                Assert.Equal("12000", p.ToolClaim.Tool총액.Value)
            End Using
        Finally
            Exec("exam", "DELETE FROM exam_healthclaim WHERE hc_ymd = '20991231'")
        End Try
    End Sub

    ''' <summary>The 간암 상담료 the user picks as "포함" is the one billed, as on the other panels.</summary>
    <Fact>
    Public Sub LiverFeeShownAsIncludedIsBilled()
        Exec("exam", "INSERT INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES ('20991231', 'D', '1-1', 10000), ('20991231', 'D', '1-2', 2000)")
        Try
            Dim r = Reception.Enter("간상담", "6212121234567", "20261105", {"D4:08"})
            Using f = MainScreen.Open(r, "D4")
                Dim p = Panel(Of Sub간암)(f.TabPage간암)
                p.Tool검진일자상반기.YmdValue = "20261105"
                Dim cmb = p.ToolFee.cmbvalue1
                ' As on 폐암, the "포함" entry is found by its text; the expected 12000 is again 10000
                ' + 2000.
                Choose(cmb, cmb.Items.OfType(Of DevExpressLib.ComboBoxEditL.ComboItem)().Single(Function(x) x.Text.EndsWith(". 포함")).Value)
                f.cmdSave.PerformClick()
                Assert.Equal("12000", p.ToolClaim간암상반기.Tool총액.Value)
            End Using
        Finally
            Exec("exam", "DELETE FROM exam_healthclaim WHERE hc_ymd = '20991231'")
        End Try
    End Sub

    ''' <summary>대장암 bills on its first save, 내시경 and 잠혈 alike; 잠혈's 장애인 안전편의관리 picked as "해당" bills the add-on.</summary>
    <Fact>
    Public Sub ColorectalBillsOnItsFirstSave()
        ' Fee rows for this test, removed in Finally: 내시경 uses the D2 rows 2-1 and 2-7, 잠혈 uses
        ' the D2 row 1-1 and the D row 1-3.
        Exec("exam", "INSERT INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES ('20991231', 'D2', '1-1', 5000), ('20991231', 'D2', '2-1', 80000), ('20991231', 'D2', '2-7', 4900), ('20991231', 'D', '1-3', 2300)")
        Try
            Dim r = Reception.Enter("대장첫", "6303031234567", "20261105", {"D2:05", "D2:17"})
            Using f = MainScreen.Open(r, "D2")
                Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
                p.Tool검진일자내시경.YmdValue = "20261105"
                f.cmdSave.PerformClick()
                ' First save of 내시경, without a confirm: 80000 + 4900 = 84900.
                Assert.Equal("84900", p.ToolClaim내시경.Tool총액.Value)
                p.Tab대장암.SelectedPage = p.Tab분변잠혈검사
                p.Tool검진일자잠혈.YmdValue = "20261105"
                Choose(p.Tool검사방법잠혈.cmbvalue1, "1")
                Dim pwd = p.ToolPwd잠혈.cmb
                Choose(pwd, pwd.Items.OfType(Of DevExpressLib.ComboBoxEditL.ComboItem)().Single(Function(x) x.Text.EndsWith(". 해당")).Value)
                f.cmdSave.PerformClick()
                ' 잠혈 with 장애인 "해당": 5000 + 2300 = 7300.
                Assert.Equal("7300", p.ToolClaim잠혈.Tool총액.Value)
            End Using
        Finally
            Exec("exam", "DELETE FROM exam_healthclaim WHERE hc_ymd = '20991231'")
        End Try
    End Sub

    ''' <summary>결과확정 needs the cancer questionnaire; the status gate refuses a downloaded exam (40) and asks before a confirmed one (20) goes back to 10.</summary>
    <Fact>
    Public Sub ConfirmNeedsQuestionnaireAndSaveRespectsTheStatusGate()
        Dim r = Reception.Enter("상태", "6304041234567", "20261105", {"D4:08"})
        Using f = MainScreen.Open(r, "D4")
            ' No questionnaire row was added, so confirm refuses and switches the tabs to the
            ' questionnaire page.
            Assert.Contains("작성된 문진표가 없습니다", Confirm(f))
            Assert.Same(f.TabPage암문진표, f.Tab암.SelectedTabPage)
            f.Tab암.SelectedTabPage = f.TabPage간암
            f.cmdSave.PerformClick()
            ' Status "40" is set directly in the table to stand for an exam whose file was
            ' downloaded.
            Exec("exam", "UPDATE exam_status SET es_gan_up = '40' WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
            TakeMessages()
            f.cmdSave.PerformClick()
            ' The save is refused with a message about the file download and the status stays
            ' "40".
            Assert.Contains("파일 다운로드", String.Join("|", TakeMessages()))
            Assert.Equal("40", Status(r, "es_gan_up"))
            ' Status "20", a confirmed exam: this save asks first and, as the next assert shows,
            ' goes through and brings the status back to "10".
            Exec("exam", "UPDATE exam_status SET es_gan_up = '20' WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
            f.cmdSave.PerformClick()
            Assert.Contains("이미 결과확인", String.Join("|", TakeMessages()))
            Assert.Equal("10", Status(r, "es_gan_up"))
        End Using
    End Sub

    ''' <summary>Among the cancer exams of one day exactly one charges the 상담료 (fee "1").</summary>
    <Fact>
    Public Sub SameDayConsultationFeeIsChargedOnce()
        Dim r = Reception.Enter("상담료", "6405051234567", "20261105", {"D1:15", "D4:08"})
        Questionnaire(r)
        ' Both exams, 위 and 간, are on the same day, so only one may carry fee "1".
        Using f = MainScreen.Open(r, "D4")
            Dim gan = Panel(Of Sub간암)(f.TabPage간암)
            gan.Tool검진일자상반기.YmdValue = "20261105"
            Choose(gan.ToolFee.cmbvalue1, "1")
            f.cmdSave.PerformClick()
            f.Tab암.SelectedTabPage = f.TabPage위암
            Dim wi = Panel(Of Sub위암)(f.TabPage위암)
            wi.Tool검진일자내시경.YmdValue = "20261105"
            Choose(wi.ToolFee.cmbvalue1, "1")
            f.cmdSave.PerformClick()
            ' Both lists are saved with "1", so confirm reports the duplicate and puts focus on
            ' the 위암 fee list.
            Assert.Contains("중복", Confirm(f))
            Assert.Same(wi.ToolFee.cmbvalue1, FocusOf(f))
            Choose(wi.ToolFee.cmbvalue1, "0")
            ' With 위암 on "0", only 간암 charges the fee and the duplicate message is gone.
            Assert.DoesNotContain("중복", Confirm(f))
            Choose(gan.ToolFee.cmbvalue1, "0")
            ' With both lists on "0" none charges the fee and the 중복 message comes back, so the
            ' rule asks for exactly one; the 간암 choice counts here even though it was not saved.
            Assert.Contains("중복", Confirm(f))
        End Using
    End Sub
    ''' <summary>With both colorectal orders each tab saves and reloads its own record (잠혈 "05" beside 내시경 "17").</summary>
    <Fact>
    Public Sub ColorectalTabsKeepTheirOwnRecords()
        Dim r = Reception.Enter("대장둘", "6606061234567", "20261105", {"D2:05", "D2:17"})
        Using f = MainScreen.Open(r, "D2")
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            ' Different dates on the two tabs, 20261106 for 내시경 and 20261105 for 잠혈, so the reload
            ' below shows each record kept its own.
            p.Tool검진일자내시경.YmdValue = "20261106"
            f.cmdSave.PerformClick()
            p.Tab대장암.SelectedPage = p.Tab분변잠혈검사
            p.Tool검진일자잠혈.YmdValue = "20261105"
            Choose(p.Tool검사방법잠혈.cmbvalue1, "1")
            f.cmdSave.PerformClick()
            ' The 잠혈 record has its own status column, es_daegang_Bunbyeon.
            Assert.Equal("10", Status(r, "es_daegang_Bunbyeon"))
        End Using
        Using f = MainScreen.Open(r, "D2")
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.Equal("20261105", p.Tool검진일자잠혈.YmdValue)
            Assert.Equal("1", p.Tool검사방법잠혈.CmbValue)
            Assert.Equal("20261106", p.Tool검진일자내시경.YmdValue)
        End Using
    End Sub
    ''' <summary>분변잠혈 by 정량검사 ("2") takes its value and reference value, confirms, and reloads them editable.</summary>
    <Fact>
    Public Sub StoolQuantitativeTestTakesItsValues()
        Dim r = Reception.Enter("정량", "6707071234567", "20261105", {"D2:05"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D2")
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Choose(p.ToolFee.cmbvalue1, "1")
            p.Tool검진일자잠혈.YmdValue = "20261105"
            Choose(p.Tool검진장소잠혈.cmb, "2")
            p.Tool판정일자잠혈.YmdValue = "20261106"
            PickDoctor(AddressOf p.ToolDoctors잠혈.btnsearch.PerformClick)
            PickDoctor(AddressOf p.ToolPDoctors잠혈.btnsearch.PerformClick)
            Choose(p.ToolPanJeungGubun잠혈.cmb1, "6")
            Choose(p.Tool검사결과잠혈.cmbvalue1, "1")
            ' 검사방법 "2" is 정량검사, which opens the second value boxes of the result and the reference
            ' value.
            Choose(p.Tool검사방법잠혈.cmbvalue1, "2")
            ' The result value is then required: focus goes to the result's second box.
            Assert.Contains("검사결과수치", Confirm(f))
            Assert.Same(p.Tool검사결과잠혈.txtValue2, FocusOf(f))
            Assert.True(p.Tool검사결과잠혈.txtValue2.Enabled AndAlso p.Tool참고치잠혈.txtValue2.Enabled)
            p.Tool검사결과잠혈.Value2 = "120"
            p.Tool참고치잠혈.Value2 = "100"
            p.ToolAdvisory잠혈.Value = "정기검진 권고"
            Assert.Contains("결과 확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_daegang_Bunbyeon"))
        End Using
        ' The 1 opens the examinee from the list's 완료 sheet, where it sits once confirmed.
        Using f = MainScreen.Open(r, "D2", 1) ' confirmed: on the 완료 sheet
            Dim p = Panel(Of Sub대장암)(f.TabPage대장암)
            Assert.Equal({"120", "100"}, {p.Tool검사결과잠혈.Value2, p.Tool참고치잠혈.Value2})
            ' On a confirmed exam the two value boxes stay enabled, so the values can still be
            ' changed.
            Assert.True(p.Tool검사결과잠혈.txtValue2.Enabled AndAlso p.Tool참고치잠혈.txtValue2.Enabled)
        End Using
    End Sub
    ''' <summary>위장조영 on D1 "04" is its own page, record ("04") and status; once confirmed it is on the list's 완료 sheet.</summary>
    <Fact>
    Public Sub StomachContrastRefusesAndConfirms()
        Dim r = Reception.Enter("위조영", "5808081234567", "20261105", {"D1:04"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D1")
            Dim p = Panel(Of Sub위암)(f.TabPage위암)
            Choose(p.ToolFee.cmbvalue1, "1")
            p.Tool검진일자조영.YmdValue = "20261105"
            Choose(p.Tool검진장소조영.cmb, "2")
            Choose(p.ToolPanjeungGubun조영.cmb1, "1")
            PickDoctor(AddressOf p.ToolDoctors조영.btnsearch.PerformClick)
            p.Tool판정일자조영.YmdValue = "20261106"
            PickDoctor(AddressOf p.ToolPDoctors조영.btnsearch.PerformClick)
            Choose(p.Tool조영제.cmb, "1")
            Choose(p.Tool검사방법조영.cmb, "1")
            ' After the other 조영 fields, the reading-request answer is required and gets focus.
            Assert.Contains("판독의뢰", Confirm(f))
            Assert.Same(p.Tool판독의뢰여부조영.cmb, FocusOf(f))
            Choose(p.Tool판독의뢰여부조영.cmb, "1")
            Choose(p.Tool관찰소견조영1.cmb, "1")
            p.ToolAdvisory조영.Value = "정기검진 권고"
            Assert.Contains("결과 확정", Confirm(f))
            Assert.Equal("20", Status(r, "es_wi_joyeong"))
            ' Only the 조영 status moves; the 내시경 status of the same reception stays "0".
            Assert.Equal("0", Status(r, "es_wi_naesigyeong"))
            ' The list's 완료 sheet reads the exam's own progress.
            f.ExaMineeSearch1.sprChkUp.ActiveSheetIndex = 1
            f.ExaMineeSearch1.btnSearch.PerformClick()
            ' RowOf gives a negative number when no row has this name and exam label.
            Assert.True(MainScreen.RowOf(f.ExaMineeSearch1, r.Name, "위암(조영)") >= 0)
            Assert.Equal("20261105", Db(Of String)("SELECT wi_ymd FROM exam_wi WHERE wi_eiauto = @ei AND wi_gubun = '04'", r))
        End Using
    End Sub

    ''' <summary>On the screen: the 검진일자 and 검사의사 row of 간암, 대장암 and 위암 lies below the 상담료/장애인 strip, where clicks reach it.</summary>
    <Fact>
    Public Sub DateAndDoctorRowsLieBelowTheFeeStrip()
        Dim r = Reception.Enter("탭머리", "5708081234567", "20261105", {"D4:08", "D2:05", "D1:15"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D4")
            ' Sizes the window with FullHd before the layout checks, so the result does not depend
            ' on the test machine's window size.
            FullHd(f)
            Dim gan = Panel(Of Sub간암)(f.TabPage간암), dj = Panel(Of Sub대장암)(f.TabPage대장암), wi = Panel(Of Sub위암)(f.TabPage위암)
            For Each row In {(f.TabPage간암, New Control() {gan.Tool검진일자상반기.Ymd, gan.Tool검사의사상반기.btnsearch}),
                             (f.TabPage대장암, New Control() {dj.Tool검진일자잠혈.Ymd, dj.ToolDoctors잠혈.btnsearch}),
                             (f.TabPage위암, New Control() {wi.Tool검진일자내시경.Ymd, wi.ToolDoctors내시경.btnsearch})}
                ' Each page's date box and doctor button are checked with that page in front.
                f.Tab암.SelectedTabPage = row.Item1
                ' Lets the tab change and its layout run before the controls are checked.
                Application.DoEvents()
                Assert.All(row.Item2, Sub(c) Assert.True(Reaches(c), $"{row.Item1.Text} {c.Parent.Name}"))
            Next
        End Using
    End Sub

    ''' <summary>On the screen: the doctor picked on 위암 shows in the middle of its name box, as the box centres it.</summary>
    <Fact>
    Public Sub PickedDoctorShowsInItsNameBox()
        Dim r = Reception.Enter("위의사", "5909091234567", "20261105", {"D1:15"})
        Using f = MainScreen.Open(r, "D1")
            Dim p = Panel(Of Sub위암)(f.TabPage위암)
            PickDoctor(AddressOf p.ToolDoctors내시경.btnsearch.PerformClick)
            Dim box = p.ToolDoctors내시경.txtName
            Application.DoEvents()
            ' Screen x positions of the first and the last glyph of the name.
            Dim first = box.GetPositionFromCharIndex(0).X, last = box.GetPositionFromCharIndex(box.TextLength - 1).X
            ' The distance from the first to the last glyph spans TextLength - 1 glyphs, so
            ' scaling it by TextLength / (TextLength - 1) gives the whole name's width; for 김의사,
            ' with first at 40 and last at 64, 24 * 3 \ 2 = 36.
            Dim width = (last - first) * box.TextLength \ (box.TextLength - 1) ' 김의사: glyphs of one width
            Assert.Equal("김의사", box.Text)
            ' Left margin minus right margin: with first 40, width 36 and a client width of 116,
            ' the right margin is 116 - 40 - 36 = 40 and the difference is 0, within the ±4
            ' allowed.
            Assert.InRange(first - (box.ClientSize.Width - first - width), -4, 4) ' as much room left of the name as right of it
        End Using
    End Sub

    ''' <summary>On the screen: the date boxes (ToolDate, a plain UserControl scaled by its font) keep their designed 217×32
    ''' on 위암, so 검사의사 follows right after; on 자궁경부암 the 병리진단 row ends inside the page.</summary>
    <Fact>
    Public Sub DateBoxesKeepTheirDesignedSize()
        Dim r = Reception.Enter("날짜칸", "5708081234567", "20261105", {"D1:04", "D5:07"})
        Questionnaire(r)
        Using f = MainScreen.Open(r, "D1")
            FullHd(f)
            Dim wi = Panel(Of Sub위암)(f.TabPage위암), womb = Panel(Of Sub자궁경부암)(f.TabPage자궁경부암)
            ' The designed size of the date box must survive the font scaling and the FullHd
            ' window.
            Assert.Equal(New Size(217, 32), wi.Tool검진일자조영.Size)
            ' The doctor tool begins 6 pixels after the date box, so a larger date box would push
            ' it right.
            Assert.Equal(wi.Tool검진일자조영.Right + 6, wi.ToolDoctors조영.Left)
            f.Tab암.SelectedTabPage = f.TabPage자궁경부암
            Application.DoEvents()
            ' Checked after switching to 자궁경부암 and letting the layout run; the message gives the
            ' bounds found.
            Assert.True(womb.Tool병리진단.Right <= womb.Tool병리진단.Parent.ClientSize.Width, womb.Tool병리진단.Bounds.ToString())
        End Using
    End Sub
End Class
