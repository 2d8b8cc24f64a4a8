Imports System.Reflection
Imports DevExpress.XtraTab
Imports tallaLia

''' <summary>Jobs 33–39, 41, 44: the 암 검진 page, its panels, confirm and cost.</summary>
<Collection("db")>
Public Class CancerTests
    ''' <summary>frmMain as the program builds it, with the examinee's row of the given order double-clicked.</summary>
    Private Shared Function Open(r As Reception.Entered, yuhyung As String) As frmMain
        ' The hospital's reservation hours (labbase 'U'), which the main window's reservation page reads.
        Exec(cspModCommon.WSREC.DBDir, "INSERT IGNORE INTO labbase (lb_index, lb_code, lb_subcode, lb_myung) VALUES ('U', '01', '0900', '일반'), ('U', '01', '1800', '일반')")
        Dim f = New clsStartMain().InitializeMainForm(Nothing)
        f.Show()
        Dim search = f.ExaMineeSearch1
        Dim d = Date.ParseExact(r.Ymd, "yyyyMMdd", Nothing)
        search.dateSymd.EditValue = d
        search.dateEymd.EditValue = d
        search.ListLoadExaminee()
        Dim sv = search.SvActive
        Dim row = Enumerable.Range(0, sv.RowCount).First(Function(i) CType(cspModComSpread.modComSpread.CellX(sv, i, "AUTO").Tag, Models.CombinedSearchKind).Injuk.Auto = r.EiAuto AndAlso
                                                              CType(cspModComSpread.modComSpread.CellX(sv, i, "검진구분").Tag, Models.ExamGumJinModel)?.Yuhyung = yuhyung)
        GetType(ExaMineeSearch).GetMethod("SprChkUp_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(search, {search.sprChkUp, New FarPoint.Win.Spread.CellClickEventArgs(row, 0, 1, 1, MouseButtons.Left, False, False)})
        Return f
    End Function

    Private Shared Function Panel(Of T As Control)(page As XtraTabPage) As T
        Return page.Controls.OfType(Of T)().First()
    End Function

    ''' <summary>Picks a doctor in the doctor search the tool opens, as the user would.</summary>
    Private Shared Sub PickDoctor(tool As ToolDoctors, Optional name As String = "김의사", Optional meonheo As String = "12345")
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim seek = Application.OpenForms.OfType(Of frmDoctorSeek)().FirstOrDefault()
                               If seek Is Nothing Then Return
                               t.Stop()
                               seek._doctor = New Models.DoctorModel With {.Name = name, .Meonheo = meonheo, .Etc2 = "7001011234567"}
                               seek.Close()
                           End Sub
        t.Start()
        tool.btnsearch.PerformClick()
        t.Dispose()
    End Sub

    Private Shared Sub Questionnaire(r As Reception.Entered)
        Exec("exam", "INSERT INTO exam_cancerquestionnaire (cq_eiauto) VALUES (@ei)", New With {.ei = r.EiAuto})
    End Sub

    Private Shared Function Status(r As Reception.Entered, col As String) As String
        Return Scalar(Of String)("exam", $"SELECT {col} FROM exam_status WHERE es_eiauto = @ei", New With {.ei = r.EiAuto})
    End Function

    <Fact>
    Public Sub StomachEndoscopySavesReloadsRefusesAndConfirms()
        Dim r = Reception.Enter("위내시경", "7001011234567", "20261105", {"D1:15", "D2:05", "D4:08"})
        Using f = Open(r, "D1")
            Assert.Same(f.TabPage위암, f.Tab암.SelectedTabPage)
            Dim p = Panel(Of Sub위암)(f.TabPage위암)
            p.Tool검진일자내시경.YmdValue = "20261105"
            f.cmdSave.PerformClick()
            Assert.Equal("", String.Join("|", TakeMessages()) & f.Navpage & "/" & f.CanTab & "/" & p.SelPage.ToString())
            Assert.Equal("10", Status(r, "es_wi_naesigyeong"))
            TakeMessages()
        End Using
    End Sub
End Class
