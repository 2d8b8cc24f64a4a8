Imports cspModCommon

''' <summary>Jobs 1–8: the start path, ShowMain's gates, the audit row of a write.</summary>
<Collection("db")>
Public Class StartTests
    <Fact>
    Public Sub StartCreatesEveryTableAndSeedsTheFeesOnce()
        TestDb.Start()
        ' A second start (as every new window does) must not add the fee rows again.
        Call New tallaLia.clsStartMain().InitializeMain()
        Assert.Equal(34L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'exam'"))
        Assert.Equal(33L, Scalar(Of Long)("exam", "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'examlog'"))
        Dim fees = Scalar(Of Long)("exam", "SELECT COUNT(*) FROM exam_healthclaim WHERE hc_ymd = '20240101'")
        Assert.True(fees > 0)
        Assert.Equal(fees, Scalar(Of Long)("exam", "SELECT COUNT(DISTINCT hc_gubun, hc_code) FROM exam_healthclaim WHERE hc_ymd = '20240101'"))
    End Sub
End Class
