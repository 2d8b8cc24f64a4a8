''' <summary>삭제 on the 일반검진 and 암 검진 pages through frmDeleteScreen.</summary>
<Collection("db")>
Public Class DeleteTests
    ''' <summary>Presses 삭제 on frmMain and, once frmDeleteScreen is up, lets tick tick its parts and presses its 삭제.</summary>
    Private Shared Sub PressDelete(frm As tallaLia.frmMain, tick As Action(Of tallaLia.frmDeleteScreen))
        ' onIdle starts as Nothing so the lambda can refer to itself when it unhooks.
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(s, e)
                     Dim dlg = Application.OpenForms.OfType(Of tallaLia.frmDeleteScreen)().FirstOrDefault()
                     ' Idle fires repeatedly, so the handler waits until the delete dialog exists
                     ' and is visible.
                     If dlg Is Nothing OrElse Not dlg.Visible Then Return
                     ' The handler is unhooked before ticking, so Idle events raised while the
                     ' boxes are ticked and 삭제 runs do not act on the dialog again.
                     RemoveHandler Application.Idle, onIdle
                     tick(dlg)
                     dlg.btnDelete.PerformClick()
                 End Sub
        AddHandler Application.Idle, onIdle
        frm.btnDelete.PerformClick()
        ' This also covers the case where the dialog never became visible. Removing a handler that
        ' is no longer attached does nothing.
        RemoveHandler Application.Idle, onIdle
    End Sub

    Private Shared Function Count(table As String, col As String, r As Reception.Entered) As Long
        ' The table and column names are placed into the SQL text, and only the examinee key is a
        ' parameter.
        Return Scalar(Of Long)("exam", $"SELECT COUNT(*) FROM {table} WHERE {col} = @ei", New With {.ei = r.EiAuto})
    End Function

    ''' <summary>The ticked 일반검진 part is deleted and its status reset (no result entered); the unticked questionnaire stays;
    ''' an examinee with progress only in 인지기능장애 can have it deleted.</summary>
    <Fact>
    Public Sub GeneralDeleteRemovesTickedParts()
        Dim r = Reception.Enter("삭제일", "6801011234567", "20261208", {"A0"})
        GeneralTests.Questionnaire(r)
        Using frm = MainScreen.Open(r)
            frm.Tab일반.SelectedTabPage = frm.TabPage일반검진
            ' A height of 160 is saved so there is a 일반검진 record and a field value for the delete
            ' to clear.
            Find(frm).Sub계측검사1.계측검사신장.Value1 = "160"
            frm.cmdSave.PerformClick()
            ' The questionnaire is marked as done so the check below can show that the unticked
            ' questionnaire survives.
            Exec("exam", "UPDATE exam_status SET es_gen_qn = 1 WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
            TakeMessages()
        End Using
        Using frm = MainScreen.Open(r)
            ' Only 일반추가 is ticked, so the questionnaire is left alone.
            PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.GeneralDelete)(dlg).chk일반추가.Checked = True)
            Assert.Equal(0L, Count("exam_general", "eg_eiauto", r))
            Assert.Equal(1L, Count("exam_genquestionnaire", "gq_eiauto", r))
            ' The status is reset to "0", es_gen_gumsa goes false, and the reopened screen's
            ' height field is empty.
            Assert.Equal("0", GeneralTests.Status(r))
            Assert.False(Scalar(Of Boolean)("exam", "SELECT es_gen_gumsa FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto}))
            Assert.Equal("", Find(frm).Sub계측검사1.계측검사신장.Value1)
        End Using
        ' Progress only in 인지기능장애: 전체선택 ticks 일반+추가, and 삭제 removes that record.
        Dim c = Reception.Enter("인지삭제", "6803031234567", "20261208", {"A0"})
        ' This examinee has only a 인지기능장애 record and progress, with nothing in 일반검진.
        Exec("exam", "INSERT INTO exam_coglmp (cl_eiauto) VALUES (@ei)", New With {.ei = c.EiAuto})
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_cog_pr) VALUES (@ei, '10')", New With {.ei = c.EiAuto})
        Using frm = MainScreen.Open(c)
            PressDelete(frm, Sub(dlg) dlg.btnAllSelect.PerformClick())
            TakeMessages()
        End Using
        Assert.Equal(0L, Count("exam_coglmp", "cl_eiauto", c))
        ' The 인지기능장애 progress is reset to "0" along with its record being removed.
        Assert.Equal("0", Scalar(Of String)("exam", "SELECT es_cog_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = c.EiAuto}))
    End Sub

    ''' <summary>Ticking each of the five lifestyle items, not the whole box, also removes the lifestyle info and its progress.</summary>
    <Fact>
    Public Sub GeneralDeleteOfEveryLifestyleItemClearsTheLifestyleInfo()
        Dim r = Reception.Enter("생활삭제", "6806061234567", "20261208", {"A0"})
        Exec("exam", "INSERT INTO exam_lifestyleinfo (li_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
        ' A cost row with type ZZ gives the examinee a cost record while the lifestyle info is
        ' deleted.
        Exec("exam", "INSERT INTO exam_cost (ct_eiauto, ct_yuhyung, ct_sebuyuhyung) VALUES (@ei, 'ZZ', '')", New With {.ei = r.EiAuto})
        ' All six lifestyle progress fields start at '10'.
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_ls_pr, es_ls_smoking, es_ls_alcohol, es_ls_exercise, es_ls_nutrition, es_ls_overweight) VALUES (@ei, '10', '10', '10', '10', '10', '10')", New With {.ei = r.EiAuto})
        Using frm = MainScreen.Open(r)
            PressDelete(frm, Sub(dlg)
                                 Dim d = MainScreen.Find(Of tallaLia.GeneralDelete)(dlg)
                                 ' The five items are ticked one by one, not through the box that
                                 ' covers them all.
                                 For Each chk In {d.chk흡연, d.chk음주, d.chk운동, d.chk영양, d.chk비만}
                                     chk.Checked = True
                                 Next
                             End Sub)
            TakeMessages()
        End Using
        Assert.Equal(0L, Count("exam_lifestyleinfo", "li_eiauto", r))
        ' With all five ticked, the overall lifestyle progress also drops to "0".
        Assert.Equal("0", Scalar(Of String)("exam", "SELECT es_ls_pr FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto}))
    End Sub

    Private Shared Function Find(frm As tallaLia.frmMain) As tallaLia.User일반검진
        Return MainScreen.Find(Of tallaLia.User일반검진)(frm)
    End Function

    ''' <summary>The gates: status 40 refuses the deletion, 20 asks first (No keeps the record).</summary>
    <Fact>
    Public Sub GeneralDeleteRefusedAtFortyAskedAtTwenty()
        Dim r = Reception.Enter("확정삭", "6902021234567", "20261209", {"A0"})
        Exec("exam", "INSERT INTO exam_general (eg_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
        ' At progress '40' the delete is refused with the download message, and the record stays.
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_gen_pr) VALUES (@ei, '40')", New With {.ei = r.EiAuto})
        Using frm = MainScreen.Open(r)
            TakeMessages()
            PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.GeneralDelete)(dlg).chk일반추가.Checked = True)
            Assert.Contains("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 취소하고 수정해주세요..!!", TakeMessages())
            Assert.Equal(1L, Count("exam_general", "eg_eiauto", r))
        End Using
        Exec("exam", "UPDATE exam_status SET es_gen_pr = '20' WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
        Using frm = MainScreen.Open(r)
            ' The confirmation is answered No, so the record must survive. Finally restores Yes
            ' even if the press throws.
            Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "No")
            Try
                PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.GeneralDelete)(dlg).chk일반추가.Checked = True)
            Finally
                Environment.SetEnvironmentVariable("TALLALIA_MSG_ANSWER", "Yes")
            End Try
            Assert.Equal(1L, Count("exam_general", "eg_eiauto", r))
            TakeMessages()
            ' With Yes in effect, the same press asks the 확정 question and then deletes.
            PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.GeneralDelete)(dlg).chk일반추가.Checked = True)
            Assert.Contains("이미 확정이 완료된 수검자 입니다. 계속해서 삭제를 진행 하시겠습니까?", TakeMessages())
            Assert.Equal(0L, Count("exam_general", "eg_eiauto", r))
        End Using
    End Sub

    ''' <summary>Deleting 유방암 removes its record and clears its own fee; the unticked 대장암 keeps record and fee;
    ''' the tabs still follow the orders.</summary>
    <Fact>
    Public Sub CancerDeleteKeepsUntickedTypesAndTheirFees()
        ' Two cancer types are ordered, 유방암 and 대장암, and both get records, progress and fees
        ' below.
        Dim r = Reception.Enter("암삭제", "6503032234567", "20261210", {"D3", "D2:05"})
        Exec("exam", "INSERT INTO exam_yubang (yb_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
        Exec("exam", "INSERT INTO exam_daejang (dj_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_yubang, es_daegang_bunbyeon) VALUES (@ei, '10', '10')", New With {.ei = r.EiAuto})
        Exec("exam", "INSERT INTO exam_cancerinfo (ci_eiauto, ci_yubang_fee, ci_daejang_fee, ci_daejang_cheonggu) VALUES (@ei, '1', '1', '1')", New With {.ei = r.EiAuto})
        Using frm = MainScreen.Open(r, "D3")
            PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.CancerDelete)(dlg).chk유방암.Checked = True)
            TakeMessages()
            ' The reloaded tabs follow the orders: a type not ordered cannot be saved over another examinee's record.
            Assert.Equal({True, True, False, False}, {frm.TabPage유방암, frm.TabPage대장암, frm.TabPage폐암, frm.TabPage위암}.Select(Function(p) p.PageEnabled))
        End Using
        Assert.Equal(0L, Count("exam_yubang", "yb_eiauto", r))
        Assert.Equal(1L, Count("exam_daejang", "dj_eiauto", r))
        Dim ci = $"SELECT CONCAT_WS('/', ci_yubang_fee, ci_daejang_fee, ci_daejang_cheonggu) FROM exam_cancerinfo WHERE ci_eiauto = {r.EiAuto}"
        ' CONCAT_WS skips NULLs, so "/1/1" shows that ci_yubang_fee became an empty string rather
        ' than NULL, while both 대장암 fields keep 1.
        Assert.Equal("/1/1", Scalar(Of String)("exam", ci))
        Assert.Equal("0", Scalar(Of String)("exam", "SELECT es_yubang FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto}))
    End Sub

    ''' <summary>Deleting 위암 and 대장암 clears their fees and priors, as for the other types; the cleared 위암 panel shows no 상담료.</summary>
    <Fact>
    Public Sub CancerDeleteClearsStomachAndColonFees()
        Dim r = Reception.Enter("위대삭제", "6705052234567", "20261210", {"D1:15", "D2:05"})
        Dim ei = New With {.ei = r.EiAuto}
        Exec("exam", "INSERT INTO exam_wi (wi_eiauto, wi_gubun) VALUES (@ei, '15')", ei)
        Exec("exam", "INSERT INTO exam_daejang (dj_eiauto, dj_gubun) VALUES (@ei, '05')", ei)
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_wi_naesigyeong, es_daegang_bunbyeon) VALUES (@ei, '10', '10')", ei)
        Exec("exam", "INSERT INTO exam_cancerinfo (ci_eiauto, ci_wi_fee, ci_wi_prior, ci_daejang_fee, ci_daejang_prior, ci_daejang_cheonggu) VALUES (@ei, '1', '1', '1', '1', '1')", ei)
        Using frm = MainScreen.Open(r, "D1")
            PressDelete(frm, Sub(dlg)
                                 Dim d = MainScreen.Find(Of tallaLia.CancerDelete)(dlg)
                                 d.chk위암.Checked = True
                                 d.chk대장암.Checked = True
                             End Sub)
            TakeMessages()
            ' After the reload, the 위암 fee selector is empty.
            Assert.Equal("", MainScreen.Find(Of tallaLia.Sub위암)(frm.TabPage위암).ToolFee.CmbValue)
        End Using
        Dim ci = $"SELECT CONCAT_WS('/', ci_wi_fee, ci_wi_prior, ci_daejang_fee, ci_daejang_prior, ci_daejang_cheonggu) FROM exam_cancerinfo WHERE ci_eiauto = {r.EiAuto}"
        ' Read in order, both fees are empty and both priors and ci_daejang_cheonggu are 0. In the
        ' earlier test, where 대장암 was not ticked, ci_daejang_cheonggu stays 1.
        Assert.Equal("/0//0/0", Scalar(Of String)("exam", ci))
    End Sub

    ''' <summary>The gate: a cancer type downloaded (40) on the current tab refuses the deletion.</summary>
    <Fact>
    Public Sub CancerDeleteRefusedAtFortyOnItsTab()
        Dim r = Reception.Enter("암사십", "6604042234567", "20261210", {"D3"})
        Exec("exam", "INSERT INTO exam_yubang (yb_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
        Exec("exam", "INSERT INTO exam_status (es_eiauto, es_yubang) VALUES (@ei, '40')", New With {.ei = r.EiAuto})
        ' The screen opens on sheet 1 so that 유방암, at progress '40', is the current tab when 삭제 is
        ' pressed.
        Using frm = MainScreen.Open(r, "D3", sheet:=1)
            TakeMessages()
            PressDelete(frm, Sub(dlg) MainScreen.Find(Of tallaLia.CancerDelete)(dlg).chk유방암.Checked = True)
            Assert.Contains("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 취소하고 수정해주세요..!!", TakeMessages())
        End Using
        ' The refused delete leaves the 유방암 record in place.
        Assert.Equal(1L, Count("exam_yubang", "yb_eiauto", r))
    End Sub
End Class
