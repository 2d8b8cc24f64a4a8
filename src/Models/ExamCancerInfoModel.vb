' Maps one row of cancer exam fee data through Column attributes onto paired Fee/Prior string
' properties for each category, plus an extra DaejangCheonggu field. IsEqual compares two
' instances field by field to detect a change. Each category has its own Validate method, which
' throws CancerException on the first failed check: first an empty Fee for that category, then a
' same-date duplicate reported by CostModule.CheckCancerYmdAndFee. Callers read the exception's
' error type to see which check failed.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    Public Class ExamCancerInfoModel
        <Column("ci_auto")>
        Public Property Auto As Integer
        <Column("ci_eiauto")>
        Public Property Eiauto As Integer
        <Column("ci_wi_fee")>
        Public Property WiFee As String = ""
        <Column("ci_wi_prior")>
        Public Property WiPrior As String = "0"
        <Column("ci_ganup_fee")>
        Public Property GanupFee As String = ""
        <Column("ci_ganup_prior")>
        Public Property GanupPrior As String = "0"
        <Column("ci_gandown_fee")>
        Public Property GandownFee As String = ""
        <Column("ci_gandown_prior")>
        Public Property GandownPrior As String = "0"
        <Column("ci_daejang_fee")>
        Public Property DaejangFee As String = ""
        <Column("ci_daejang_prior")>
        Public Property DaejangPrior As String = "0"
        <Column("ci_daejang_cheonggu")>
        Public Property DaejangCheonggu As String = "0"
        <Column("ci_yubang_fee")>
        Public Property YubangFee As String = ""
        <Column("ci_yubang_prior")>
        Public Property YubangPrior As String = "0"
        <Column("ci_womb_fee")>
        Public Property WombFee As String = ""
        <Column("ci_womb_prior")>
        Public Property WombPrior As String = "0"
        <Column("ci_pye_fee")>
        Public Property PyeFee As String = ""
        <Column("ci_pye_prior")>
        Public Property PyePrior As String = "0"
        ''' <summary>
        ''' Auto is not compared, so two rows with different keys but the same Eiauto and field
        ''' values count as equal; a Nothing argument gives False rather than an exception.
        ''' </summary>
        Public Function IsEqual(cancerInfo As ExamCancerInfoModel) As Boolean
            If cancerInfo Is Nothing Then Return False

            If Me.Eiauto <> cancerInfo.Eiauto Then Return False
            ' VB's string <> treats Nothing and "" as equal, so a Fee set to Nothing matches an
            ' empty Fee here.
            If Me.WiFee <> cancerInfo.WiFee Then Return False
            If Me.WiPrior <> cancerInfo.WiPrior Then Return False
            If Me.GanupFee <> cancerInfo.GanupFee Then Return False
            If Me.GanupPrior <> cancerInfo.GanupPrior Then Return False
            If Me.GandownFee <> cancerInfo.GandownFee Then Return False
            If Me.GandownPrior <> cancerInfo.GandownPrior Then Return False
            If Me.DaejangFee <> cancerInfo.DaejangFee Then Return False
            If Me.DaejangPrior <> cancerInfo.DaejangPrior Then Return False
            If Me.DaejangCheonggu <> cancerInfo.DaejangCheonggu Then Return False
            If Me.YubangFee <> cancerInfo.YubangFee Then Return False
            If Me.YubangPrior <> cancerInfo.YubangPrior Then Return False
            If Me.WombFee <> cancerInfo.WombFee Then Return False
            If Me.WombPrior <> cancerInfo.WombPrior Then Return False
            If Me.PyeFee <> cancerInfo.PyeFee Then Return False
            If Me.PyePrior <> cancerInfo.PyePrior Then Return False

            Return True
        End Function
        ''' <summary>
        ''' The page only picks the message label: 조영 gives the first label, and every other value
        ''' gives the second.
        ''' </summary>
        Public Sub WiValidate(page As Sub위암SelPage, eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            Dim msgName As String = If(page = Sub위암SelPage.조영, "위암(조영)", "위암(내시경)")

            ' The empty check runs before the duplicate check, so CheckCancerYmdAndFee is only
            ' reached once WiFee has a value.
            If StringModule.IsEmpty(WiFee) Then Throw New CancerException($"{msgName} [상담료]를 확인해주세요.", CancerException.WiEErrorType.상담료)
            ' The duplicate check is given the eiAuto, ymd and cancerInfo arguments, not this
            ' instance's own Eiauto.
            If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.상담료)

        End Sub
        Public Sub GanValidate(page As Sub간암SelPage, eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            Dim msgName As String = If(page = Sub간암SelPage.상반기, "간암(상반기)", "간암(하반기)")

            ' The page decides which Fee is checked: 상반기 tests GanupFee and 하반기 tests GandownFee.
            ' A page value that is neither skips both checks and returns normally.
            If page = Sub간암SelPage.상반기 Then
                If StringModule.IsEmpty(GanupFee) Then Throw New CancerException($"{msgName} [상담료]를 확인해주세요.", CancerException.WiEErrorType.문제없음)
                If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.문제없음)
            ElseIf page = Sub간암SelPage.하반기 Then
                If StringModule.IsEmpty(GandownFee) Then Throw New CancerException($"{msgName} [상담료]를 확인해주세요.", CancerException.WiEErrorType.문제없음)
                If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.문제없음)
            End If

        End Sub
        Public Sub DaejangValidate(page As Sub대장암SelPage, eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            ' Unlike GanValidate, both pages check the same DaejangFee; the page changes only the
            ' message. DaejangCheonggu is never checked here.
            Dim msgName As String = If(page = Sub대장암SelPage.분변잠혈, "대장암(분변잠혈검사)", "대장암(내시경)")

            If StringModule.IsEmpty(DaejangFee) Then Throw New CancerException($"{msgName} [상담료]를 확인해주세요.", CancerException.WiEErrorType.판정일자)
            If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.판정일자)

        End Sub
        Public Sub YubangValidate(eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            ' These failures carry error type 소견1_4, while the Womb and Pye validators use 문제없음.
            If StringModule.IsEmpty(YubangFee) Then Throw New CancerException($"유방암 [상담료]를 확인해주세요.", CancerException.WiEErrorType.소견1_4)
            If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.소견1_4)
        End Sub
        ''' <summary>
        ''' Takes no page argument, so one message label covers every call.
        ''' </summary>
        Public Sub WombValidate(eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            If StringModule.IsEmpty(WombFee) Then Throw New CancerException($"자궁경부암 [상담료]를 확인해주세요.", CancerException.WiEErrorType.문제없음)
            If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.문제없음)
        End Sub
        Public Sub PyeValidate(eiAuto As Integer, ymd As String, cancerInfo As ExamCancerInfoModel)
            If StringModule.IsEmpty(PyeFee) Then Throw New CancerException($"폐암 [상담료]를 확인해주세요.", CancerException.WiEErrorType.문제없음)
            If CostModule.CheckCancerYmdAndFee(eiAuto, ymd, cancerInfo) Then Throw New CancerException($"암 항목 중에 같은 날짜의 [상담료]가 중복입니다 다시 확인해주세요.", CancerException.WiEErrorType.문제없음)
        End Sub
    End Class
End Namespace
