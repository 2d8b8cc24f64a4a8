Imports cspModCommon
Imports cspModComSpread.modComSpread

''' <summary>The consent form and the fee table, as the hospital program opens them.</summary>
<Collection("db")>
Public Class AgreementTests
    Private Shared _chart As Integer = 5000

    ''' <summary>A patient in the host's wj table, resident number encrypted as the host stores it.</summary>
    Private Shared Function Patient(name As String, jumin As String) As String
        TestDb.Start()
        _chart += 1
        Exec(WSREC.DBDir, $"INSERT INTO wj (wj_chart, wj_csuname, wj_jumin) VALUES (@chart, @name, {modCommon.Encryptsql(jumin)})", New With {.chart = CStr(_chart), name})
        Return CStr(_chart)
    End Function

    ''' <summary>CallSetting as the hospital calls it; signed; 전체 동의 (the save button).</summary>
    Private Shared Function SaveConsent(chart As String) As tallaLia.frmAgreement
        Dim frm As New tallaLia.frmAgreement()
        frm.CallSetting(chart, "01")
        frm.Show()
        frm.txtDName.Text = "대리인"
        frm.btnSign.PerformClick()
        frm.btnNameSign.PerformClick()
        frm.btnDSign.PerformClick()
        frm.cmdSave.PerformClick()
        Return frm
    End Function

    Private Shared Function Row(name As String) As Dictionary(Of String, Object)
        Dim d = CType(tallaLia.DatabaseModule.QueryFirstOrDefault(Of Object)("exam", "SELECT * FROM exam_form WHERE ef_name = @name", New With {name}), IDictionary(Of String, Object))
        Return If(d Is Nothing, Nothing, New Dictionary(Of String, Object)(d))
    End Function

    ''' <summary>The patient and institution fill the form; 전체 동의 keeps every consent as agreed (as the form and
    ''' its printout show), today for two years, with the signatures, and closes.</summary>
    <Fact>
    Public Sub SaveKeepsTheTickedConsentsForTwoYears()
        Dim chart = Patient("동의갑", "8101011234567")
        Using frm = SaveConsent(chart)
            Assert.Equal("동의갑", frm.txtName.Text)
            Assert.Equal("810101-1******", frm.spr18.ActiveSheet.Cells("주민번호").Value)
            Assert.Equal(tallaLia.GetYkiho("01"), frm.spr18.ActiveSheet.Cells("검진기관명").Value)
            Assert.False(frm.Visible)
        End Using
        Dim r = Row("동의갑")
        Assert.Equal({True, True, True, True, True, True}, {"general", "cancer", "infant", "num1", "num2", "num3"}.Select(Function(c) CBool(r("ef_" & c))))
        Assert.Equal(Format(Date.Now, "yyyyMMdd"), r("ef_symd"))
        Assert.Equal(Format(Date.Now.AddYears(2), "yyyyMMdd"), r("ef_eymd"))
        Assert.Equal("대리인", r("ef_infantname"))
        Assert.NotNull(r("ef_nameSign"))
        Assert.NotNull(r("ef_proxySign"))
        ' The general result and the linkage files look the consent up by the plain number.
        Assert.Equal(r("ef_symd"), tallaLia.ExamFormRepository.FindByJumin("8101011234567")?.Symd)
    End Sub

    ''' <summary>Without the examinee's signature nothing is saved and the form stays open.</summary>
    <Fact>
    Public Sub ConsentWithoutSignatureIsRefused()
        Dim chart = Patient("동의을", "8202022345678")
        Environment.SetEnvironmentVariable("TALLALIA_SIGNPAD", "none")
        Try
            TakeMessages()
            Using frm = SaveConsent(chart)
                Assert.True(frm.Visible)
                Assert.Contains("수검자 사인이 없습니다..!!", TakeMessages())
            End Using
        Finally
            Environment.SetEnvironmentVariable("TALLALIA_SIGNPAD", Nothing)
        End Try
        Assert.Null(Row("동의을"))
    End Sub

    ''' <summary>ListLoad finds the saved consent of the chart (and none for a patient without one).</summary>
    <Fact>
    Public Sub ListLoadShowsTheSavedConsent()
        Dim chart = Patient("동의병", "8303031234567")
        SaveConsent(chart).Dispose()
        Using frm As New tallaLia.frmAgreement()
            Assert.False(frm.ListLoad(Patient("동의정", "8404042345678")))
            Assert.True(frm.ListLoad(chart))
            Assert.Equal({True, True, True, True, True, True}, {frm.chkGen, frm.chkcancer, frm.chkInfant, frm.chk1, frm.chk3, frm.chk5}.Select(Function(c) c.Checked))
            Assert.Equal("동의병", frm.txtName.Text)
            Assert.Equal("대리인", frm.txtDName.Text)
            Assert.NotNull(frm.PicName.Image)
            Assert.Equal(CStr(Date.Now.Year), frm.spr18.ActiveSheet.Cells("년").Value)
        End Using
    End Sub

    ''' <summary>출력 prints the filled form: the page the PDF printer (~/PDF) makes carries its texts.</summary>
    <Fact>
    Public Sub PrintPrintsTheForm()
        Dim since = Date.Now.AddSeconds(-1)
        Using frm As New tallaLia.frmAgreement()
            frm.CallSetting(Patient("동의무", "8505051234567"), "01")
            frm.Show()
            frm.btnPrint.PerformClick()
        End Using
        Dim text = PrintedText(since, "동의무")
        Assert.Contains("건강검진 사후관리를 위한 결과활용 동의서", text)
        Assert.Contains("850505-1******", text)
        Assert.Contains($"{Date.Now.Year}년", text)
        ' A long explanation line is printed whole, as the screen shows it, not cut at its cell's right edge.
        Assert.Contains("인지기능 저하 등이 의심되거나 질환이", System.Text.RegularExpressions.Regex.Replace(text, "\s+", " "))
    End Sub

    ''' <summary>The fee table and the consent form, saved and reloaded, from a hospital program that never opened the screening window (its own process, here
    ''' an AppDomain): the fee table shows the rows' codes and the saved consent reloads through CallLoadAgreement.</summary>
    <Fact>
    Public Sub HostEntriesWithoutTheScreeningWindow()
        Dim chart = Patient("동의기", "8606061234567")
        SaveConsent(chart).Dispose()
        Dim code = Scalar(Of String)("exam", "SELECT hc_code FROM exam_healthclaim WHERE hc_ymd = '20240101' ORDER BY hc_auto LIMIT 1")
        Dim domain = AppDomain.CreateDomain("host", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            Dim host = CType(domain.CreateInstanceAndUnwrap(GetType(HostProgram).Assembly.FullName, GetType(HostProgram).FullName), HostProgram)
            Assert.Equal({code, "동의기", "대리인"}, host.Open(chart))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Public Class HostProgram
        Inherits MarshalByRefObject
        Public Function Open(chart As String) As String()
            DbConLoad(True)
            Dim shown As New List(Of String)
            Using frm As New tallaLia.frmHealthClaim()
                frm.Show()
                shown.Add(CStr(CellX(frm.sprCost.ActiveSheet, 0, "코드").Value))
            End Using
            OnDialog(Of tallaLia.frmAgreement)(Sub(f) shown.AddRange({f.txtName.Text, f.txtDName.Text}))
            tallaLia.FormCallerModule.CallLoadAgreement(chart)
            Return shown.ToArray()
        End Function
    End Class

    ''' <summary>frmHealthClaim lists the 2024 fee rows.</summary>
    <Fact>
    Public Sub FeeTableListsThe2024Fees()
        Dim fees = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_healthclaim WHERE hc_ymd = '20240101'")
        Using frm As New tallaLia.frmHealthClaim()
            frm.Show()
            Dim sv = frm.sprCost.ActiveSheet
            Assert.Equal(fees, CLng(sv.RowCount))
            Dim auto = CInt(CellX(sv, 0, "Auto").Value)
            Assert.Equal(Scalar(Of String)("exam", "SELECT hc_code FROM exam_healthclaim WHERE hc_auto = @auto", New With {auto}), CStr(CellX(sv, 0, "코드").Value))
        End Using
    End Sub
End Class
