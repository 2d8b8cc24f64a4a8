''' <summary>Jobs 9–13: the examinee list of a period.</summary>
<Collection("db")>
Public Class ListTests
    <Fact>
    Public Sub PeriodListShowsEnteredExaminees()
        Dim ymd = "20261103"
        Dim a = Reception.Enter("홍길동", "8001011234567", ymd, {"A0"})
        Dim b = Reception.Enter("김영희", "8502022345678", ymd, {"A0", "D1:15"})
        Using search As New tallaLia.ExaMineeSearch()
            search.dateSymd.EditValue = New Date(2026, 11, 3)
            search.dateEymd.EditValue = New Date(2026, 11, 3)
            search.ListLoadExaminee()
            Dim names = Enumerable.Range(0, search.SvActive.RowCount).Select(Function(i) CStr(cspModComSpread.modComSpread.CellX(search.SvActive, i, "수진자명").Value)).ToList()
            Assert.Contains("홍길동", names)
            Assert.Contains("김영희", names)
        End Using
    End Sub
End Class
