' Maps one row of the exam.exam_pye table onto an object whose string, nullable decimal and
' nullable date properties hold one examination record. Most string columns default to "" and the
' check-flag columns default to "0". IsEqual compares the content columns of two instances field
' by field, leaving out the key and the insert/update audit columns, so callers can tell whether a
' loaded record has been edited. DeepCopy hands the instance to DeepCopyClass. Validate walks the
' fields in a fixed order and raises a CancerException, carrying a PyeEErrorType and a message, at
' the first missing or out-of-range value, so a call reports only one problem and the order of
' checks decides which one.
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.ComponentModel.DataAnnotations

Namespace Models

    ''' <summary>
    ''' The Table attribute binds the class to exam_pye in the exam schema, and each Column
    ''' attribute binds one property to its column. A property can be renamed without touching the
    ''' mapping, but a Column name must match the database column exactly.
    ''' </summary>
    <Table("exam_pye", Schema:="exam")>
    Public Class ExamPyeModel
#Region "DB필드"

        ''' <summary>
        ''' Auto is not compared in IsEqual, so two records that differ only in this value still
        ''' count as equal.
        ''' </summary>
        <Column("pe_auto")>
        Public Property Auto As Integer
        ''' <summary>
        ''' Unlike Auto, Eiauto takes part in IsEqual, so moving a record to another Eiauto value
        ''' counts as a change.
        ''' </summary>
        <Column("pe_eiauto")>
        Public Property Eiauto As Integer
        <Column("pe_ymd")>
        Public Property Ymd As String = ""
        <Column("pe_panymd")>
        Public Property Panymd As String = ""
        <Column("pe_place")>
        Public Property Place As String = ""
        <Column("pe_method")>
        Public Property Method As String = ""
        <Column("pe_prior")>
        Public Property Prior As String = ""
        <Column("pe_fee")>
        Public Property Fee As String = ""
        <Column("pe_pwd")>
        Public Property Pwd As String = ""
        <Column("pe_doctor")>
        Public Property Doctor As String = ""
        <Column("pe_meonheo")>
        Public Property Meonheo As String = ""
        <Column("pe_jumin")>
        Public Property Jumin As String = ""
        <Column("pe_pandoctor")>
        Public Property Pandoctor As String = ""
        <Column("pe_panmeonheo")>
        Public Property Panmeonheo As String = ""
        <Column("pe_panjumin")>
        Public Property Panjumin As String = ""
        ''' <summary>
        ''' Ct starts as Nothing rather than zero. Validate treats a Ct equal to zero as missing,
        ''' and IsEqual compares it with Nullable.Equals instead of the string operator.
        ''' </summary>
        <Column("pe_ct")>
        Public Property Ct As Decimal? = Nothing
        <Column("pe_prevct")>
        Public Property Prevct As String = ""
        <Column("pe_prevyear")>
        Public Property Prevyear As String = ""
        <Column("pe_prevmonth")>
        Public Property Prevmonth As String = ""
        <Column("pe_yumu1")>
        Public Property Yumu1 As String = ""
        <Column("pe_position1")>
        Public Property Position1 As String = ""
        <Column("pe_point1")>
        Public Property Point1 As String = ""
        <Column("pe_seongsang1")>
        Public Property Seongsang1 As String = ""
        ''' <summary>
        ''' The six Size and six Sizemm columns are nullable decimals starting at Nothing.
        ''' ThrowCancerIfEmpty takes an Object parameter so that these values can be passed to it
        ''' directly.
        ''' </summary>
        <Column("pe_size1")>
        Public Property Size1 As Decimal? = Nothing
        <Column("pe_sizemm1")>
        Public Property Sizemm1 As Decimal? = Nothing
        <Column("pe_gumsa1")>
        Public Property Gumsa1 As String = ""
        <Column("pe_gumsastatus1")>
        Public Property GumsaStatus1 As String = ""
        <Column("pe_yumu2")>
        Public Property Yumu2 As String = ""
        <Column("pe_position2")>
        Public Property Position2 As String = ""
        <Column("pe_point2")>
        Public Property Point2 As String = ""
        <Column("pe_seongsang2")>
        Public Property Seongsang2 As String = ""
        <Column("pe_size2")>
        Public Property Size2 As Decimal? = Nothing
        <Column("pe_sizemm2")>
        Public Property Sizemm2 As Decimal? = Nothing
        <Column("pe_gumsa2")>
        Public Property Gumsa2 As String = ""
        <Column("pe_gumsastatus2")>
        Public Property GumsaStatus2 As String = ""
        <Column("pe_yumu3")>
        Public Property Yumu3 As String = ""
        <Column("pe_position3")>
        Public Property Position3 As String = ""
        <Column("pe_point3")>
        Public Property Point3 As String = ""
        <Column("pe_seongsang3")>
        Public Property Seongsang3 As String = ""
        <Column("pe_size3")>
        Public Property Size3 As Decimal? = Nothing
        <Column("pe_sizemm3")>
        Public Property Sizemm3 As Decimal? = Nothing
        <Column("pe_gumsa3")>
        Public Property Gumsa3 As String = ""
        <Column("pe_gumsastatus3")>
        Public Property GumsaStatus3 As String = ""
        <Column("pe_yumu4")>
        Public Property Yumu4 As String = ""
        <Column("pe_position4")>
        Public Property Position4 As String = ""
        <Column("pe_point4")>
        Public Property Point4 As String = ""
        <Column("pe_seongsang4")>
        Public Property Seongsang4 As String = ""
        <Column("pe_size4")>
        Public Property Size4 As Decimal? = Nothing
        <Column("pe_sizemm4")>
        Public Property Sizemm4 As Decimal? = Nothing
        <Column("pe_gumsa4")>
        Public Property Gumsa4 As String = ""
        <Column("pe_gumsastatus4")>
        Public Property GumsaStatus4 As String = ""
        <Column("pe_yumu5")>
        Public Property Yumu5 As String = ""
        <Column("pe_position5")>
        Public Property Position5 As String = ""
        <Column("pe_point5")>
        Public Property Point5 As String = ""
        <Column("pe_seongsang5")>
        Public Property Seongsang5 As String = ""
        <Column("pe_size5")>
        Public Property Size5 As Decimal? = Nothing
        <Column("pe_sizemm5")>
        Public Property Sizemm5 As Decimal? = Nothing
        <Column("pe_gumsa5")>
        Public Property Gumsa5 As String = ""
        <Column("pe_gumsastatus5")>
        Public Property GumsaStatus5 As String = ""
        <Column("pe_yumu6")>
        Public Property Yumu6 As String = ""
        <Column("pe_position6")>
        Public Property Position6 As String = ""
        <Column("pe_point6")>
        Public Property Point6 As String = ""
        <Column("pe_seongsang6")>
        Public Property Seongsang6 As String = ""
        <Column("pe_size6")>
        Public Property Size6 As Decimal? = Nothing
        <Column("pe_sizemm6")>
        Public Property Sizemm6 As Decimal? = Nothing
        <Column("pe_gumsa6")>
        Public Property Gumsa6 As String = ""
        <Column("pe_gumsastatus6")>
        Public Property GumsaStatus6 As String = ""
        <Column("pe_gidoyumu")>
        Public Property Gidoyumu As String = ""
        <Column("pe_gidobunlyu")>
        Public Property Gidobunlyu As String = ""
        <Column("pe_gidoposition")>
        Public Property Gidoposition As String = ""
        <Column("pe_gidogumsa")>
        Public Property Gidogumsa As String = ""
        <Column("pe_gidosisa")>
        Public Property GidoSisa As String = ""
        <Column("pe_gidosisatext")>
        Public Property GidoSisatext As String = ""
        ''' <summary>
        ''' Gidochk1 to Gidochk9 default to "0". Validate reads only Gidochk9 among them, and
        ''' requires Gidochk9text when that flag is "1"; the others are stored and compared but
        ''' never validated.
        ''' </summary>
        <Column("pe_gidochk1")>
        Public Property Gidochk1 As String = "0"
        <Column("pe_gidochk2")>
        Public Property Gidochk2 As String = "0"
        <Column("pe_gidochk3")>
        Public Property Gidochk3 As String = "0"
        <Column("pe_gidochk4")>
        Public Property Gidochk4 As String = "0"
        <Column("pe_gidochk5")>
        Public Property Gidochk5 As String = "0"
        <Column("pe_gidochk6")>
        Public Property Gidochk6 As String = "0"
        <Column("pe_gidochk7")>
        Public Property Gidochk7 As String = "0"
        <Column("pe_gidochk8")>
        Public Property Gidochk8 As String = "0"
        <Column("pe_gidochk9")>
        Public Property Gidochk9 As String = "0"
        <Column("pe_gidochk9text")>
        Public Property Gidochk9text As String = ""
        <Column("pe_gidobihack")>
        Public Property Gidobihack As String = ""
        <Column("pe_pangubun")>
        Public Property Pangubun As String = ""
        <Column("pe_pankind")>
        Public Property Pankind As String = ""
        ''' <summary>
        ''' When Kitachk6 is "1", Validate requires Kitachk6text. Any other value, including the
        ''' default "0", leaves the text optional.
        ''' </summary>
        <Column("pe_kitachk6")>
        Public Property Kitachk6 As String = "0"
        <Column("pe_kitachk6text")>
        Public Property Kitachk6text As String = ""
        <Column("pe_panmemo")>
        Public Property Panmemo As String = ""
        <Column("pe_kitamemo")>
        Public Property Kitamemo As String = ""
        <Column("pe_sangdamymd")>
        Public Property SangdamYmd As String = ""
        <Column("pe_sangdamplace")>
        Public Property SangdamPlace As String = ""
        <Column("pe_sangdamdoctor")>
        Public Property SangdamDoctor As String = ""
        <Column("pe_sangdammeonheo")>
        Public Property SangdamMeonheo As String = ""
        <Column("pe_sangdamjumin")>
        Public Property SangdamJumin As String = ""
        <Column("pe_sangdam")>
        Public Property Sangdam As String = ""
        <Column("pe_geumsang")>
        Public Property Geumsang As String = ""
        <Column("pe_smokingyumu")>
        Public Property Smokingyumu As String = ""
        <Column("pe_smokingyear")>
        Public Property Smokingyear As String = ""
        <Column("pe_smokingmonth")>
        Public Property SmokingMonth As String = ""
        <Column("pe_sangdamyumu")>
        Public Property Sangdamyumu As String = ""
        <Column("pe_sangdamtime")>
        Public Property Sangdamtime As String = ""
        <Column("pe_rxyumu")>
        Public Property Rxyumu As String = ""
        ''' <summary>
        ''' Rxchk1 to Rxchk5 default to "0". When Rxyumu is "1", Validate treats all five still
        ''' being "0" as no prescription kind selected.
        ''' </summary>
        <Column("pe_rxchk1")>
        Public Property Rxchk1 As String = "0"
        <Column("pe_rxchk2")>
        Public Property Rxchk2 As String = "0"
        <Column("pe_rxchk3")>
        Public Property Rxchk3 As String = "0"
        <Column("pe_rxchk4")>
        Public Property Rxchk4 As String = "0"
        <Column("pe_rxchk5")>
        Public Property Rxchk5 As String = "0"
        <Column("pe_rxchk5text")>
        Public Property Rxchk5text As String = ""
        <Column("pe_jegongyumu")>
        Public Property Jegongyumu As String = ""
        <Column("pe_yeongyeyumu")>
        Public Property Yeongyeyumu As String = ""
        ''' <summary>
        ''' Gigwanchk1 to Gigwanchk6 follow the same rule as the Rxchk flags. When Yeongyeyumu is
        ''' "1", all six being "0" means no linked institution was chosen.
        ''' </summary>
        <Column("pe_gigwanchk1")>
        Public Property Gigwanchk1 As String = "0"
        <Column("pe_gigwanchk2")>
        Public Property Gigwanchk2 As String = "0"
        <Column("pe_gigwanchk3")>
        Public Property Gigwanchk3 As String = "0"
        <Column("pe_gigwanchk4")>
        Public Property Gigwanchk4 As String = "0"
        <Column("pe_gigwanchk5")>
        Public Property Gigwanchk5 As String = "0"
        <Column("pe_gigwanchk6")>
        Public Property Gigwanchk6 As String = "0"
        <Column("pe_gigwanchk6text")>
        Public Property Gigwanchk6text As String = ""
        ''' <summary>
        ''' Inuser, Indate, Upuser and Update are left out of both IsEqual and Validate. Changing
        ''' only these fields never makes a record look edited or invalid.
        ''' </summary>
        <Column("pe_inuser")>
        Public Property Inuser As String = ""
        ''' <summary>
        ''' Indate and Update have no initializer, so they stay Nothing until something assigns
        ''' them.
        ''' </summary>
        <Column("pe_indate")>
        Public Property Indate As Date?
        <Column("pe_upuser")>
        Public Property Upuser As String = ""
        <Column("pe_update")>
        Public Property Update As Date?

#End Region

#Region "메서드 "

        ''' <summary>
        ''' Returns False for a Nothing argument and at the first field that differs, and returns
        ''' True only when every listed field matches. Strings are compared with the VB = operator,
        ''' which treats Nothing and "" as equal, so a property cleared to Nothing still matches the
        ''' default "". A new content column must get its own line here, or edits to that column
        ''' will go undetected. Example: two records that differ only in Upuser return True.
        ''' </summary>
        Public Function IsEqual(pye As ExamPyeModel) As Boolean
            If pye Is Nothing Then Return False
            If Eiauto <> pye.Eiauto Then Return False
            If Ymd <> pye.Ymd Then Return False
            If Panymd <> pye.Panymd Then Return False
            If Place <> pye.Place Then Return False
            If Method <> pye.Method Then Return False
            If Prior <> pye.Prior Then Return False
            If Fee <> pye.Fee Then Return False
            If Pwd <> pye.Pwd Then Return False
            If Doctor <> pye.Doctor Then Return False
            If Meonheo <> pye.Meonheo Then Return False
            If Jumin <> pye.Jumin Then Return False
            If Pandoctor <> pye.Pandoctor Then Return False
            If Panmeonheo <> pye.Panmeonheo Then Return False
            If Panjumin <> pye.Panjumin Then Return False
            ' Nullable.Equals returns True when both values are Nothing, or when both have values
            ' that are equal. Nothing never equals a number, so a Ct of Nothing against a Ct of 0
            ' returns False. Decimal equality ignores trailing zeros, so 1.0 and 1.00 match.
            If Not Nullable.Equals(Ct, pye.Ct) Then Return False
            If Prevct <> pye.Prevct Then Return False
            If Prevyear <> pye.Prevyear Then Return False
            If Prevmonth <> pye.Prevmonth Then Return False
            If Yumu1 <> pye.Yumu1 Then Return False
            If Position1 <> pye.Position1 Then Return False
            If Point1 <> pye.Point1 Then Return False
            If Seongsang1 <> pye.Seongsang1 Then Return False
            ' Size and Sizemm use the same nullable comparison as Ct, for each of the six numbered
            ' slots.
            If Not Nullable.Equals(Size1, pye.Size1) Then Return False
            If Not Nullable.Equals(Sizemm1, pye.Sizemm1) Then Return False
            If Gumsa1 <> pye.Gumsa1 Then Return False
            If GumsaStatus1 <> pye.GumsaStatus1 Then Return False
            If Yumu2 <> pye.Yumu2 Then Return False
            If Position2 <> pye.Position2 Then Return False
            If Point2 <> pye.Point2 Then Return False
            If Seongsang2 <> pye.Seongsang2 Then Return False
            If Not Nullable.Equals(Size2, pye.Size2) Then Return False
            If Not Nullable.Equals(Sizemm2, pye.Sizemm2) Then Return False
            If Gumsa2 <> pye.Gumsa2 Then Return False
            If GumsaStatus2 <> pye.GumsaStatus2 Then Return False
            If Yumu3 <> pye.Yumu3 Then Return False
            If Position3 <> pye.Position3 Then Return False
            If Point3 <> pye.Point3 Then Return False
            If Seongsang3 <> pye.Seongsang3 Then Return False
            If Not Nullable.Equals(Size3, pye.Size3) Then Return False
            If Not Nullable.Equals(Sizemm3, pye.Sizemm3) Then Return False
            If Gumsa3 <> pye.Gumsa3 Then Return False
            If GumsaStatus3 <> pye.GumsaStatus3 Then Return False
            If Yumu4 <> pye.Yumu4 Then Return False
            If Position4 <> pye.Position4 Then Return False
            If Point4 <> pye.Point4 Then Return False
            If Seongsang4 <> pye.Seongsang4 Then Return False
            If Not Nullable.Equals(Size4, pye.Size4) Then Return False
            If Not Nullable.Equals(Sizemm4, pye.Sizemm4) Then Return False
            If Gumsa4 <> pye.Gumsa4 Then Return False
            If GumsaStatus4 <> pye.GumsaStatus4 Then Return False
            If Yumu5 <> pye.Yumu5 Then Return False
            If Position5 <> pye.Position5 Then Return False
            If Point5 <> pye.Point5 Then Return False
            If Seongsang5 <> pye.Seongsang5 Then Return False
            If Not Nullable.Equals(Size5, pye.Size5) Then Return False
            If Not Nullable.Equals(Sizemm5, pye.Sizemm5) Then Return False
            If Gumsa5 <> pye.Gumsa5 Then Return False
            If GumsaStatus5 <> pye.GumsaStatus5 Then Return False
            If Yumu6 <> pye.Yumu6 Then Return False
            If Position6 <> pye.Position6 Then Return False
            If Point6 <> pye.Point6 Then Return False
            If Seongsang6 <> pye.Seongsang6 Then Return False
            If Not Nullable.Equals(Size6, pye.Size6) Then Return False
            If Not Nullable.Equals(Sizemm6, pye.Sizemm6) Then Return False
            If Gumsa6 <> pye.Gumsa6 Then Return False
            If GumsaStatus6 <> pye.GumsaStatus6 Then Return False
            If Gidoyumu <> pye.Gidoyumu Then Return False
            If Gidobunlyu <> pye.Gidobunlyu Then Return False
            If Gidoposition <> pye.Gidoposition Then Return False
            If Gidogumsa <> pye.Gidogumsa Then Return False
            If GidoSisa <> pye.GidoSisa Then Return False
            If GidoSisatext <> pye.GidoSisatext Then Return False
            If Gidochk1 <> pye.Gidochk1 Then Return False
            If Gidochk2 <> pye.Gidochk2 Then Return False
            If Gidochk3 <> pye.Gidochk3 Then Return False
            If Gidochk4 <> pye.Gidochk4 Then Return False
            If Gidochk5 <> pye.Gidochk5 Then Return False
            If Gidochk6 <> pye.Gidochk6 Then Return False
            If Gidochk7 <> pye.Gidochk7 Then Return False
            If Gidochk8 <> pye.Gidochk8 Then Return False
            If Gidochk9 <> pye.Gidochk9 Then Return False
            If Gidochk9text <> pye.Gidochk9text Then Return False
            If Gidobihack <> pye.Gidobihack Then Return False
            If Pangubun <> pye.Pangubun Then Return False
            If Pankind <> pye.Pankind Then Return False
            If Kitachk6 <> pye.Kitachk6 Then Return False
            If Kitachk6text <> pye.Kitachk6text Then Return False
            If Panmemo <> pye.Panmemo Then Return False
            If SangdamYmd <> pye.SangdamYmd Then Return False
            If SangdamDoctor <> pye.SangdamDoctor Then Return False
            If SangdamMeonheo <> pye.SangdamMeonheo Then Return False
            If SangdamJumin <> pye.SangdamJumin Then Return False
            If SangdamPlace <> pye.SangdamPlace Then Return False
            If Kitamemo <> pye.Kitamemo Then Return False
            If Sangdam <> pye.Sangdam Then Return False
            If Geumsang <> pye.Geumsang Then Return False
            If Smokingyumu <> pye.Smokingyumu Then Return False
            If Smokingyear <> pye.Smokingyear Then Return False
            If SmokingMonth <> pye.SmokingMonth Then Return False
            If Sangdamyumu <> pye.Sangdamyumu Then Return False
            If Sangdamtime <> pye.Sangdamtime Then Return False
            If Rxyumu <> pye.Rxyumu Then Return False
            If Rxchk1 <> pye.Rxchk1 Then Return False
            If Rxchk2 <> pye.Rxchk2 Then Return False
            If Rxchk3 <> pye.Rxchk3 Then Return False
            If Rxchk4 <> pye.Rxchk4 Then Return False
            If Rxchk5 <> pye.Rxchk5 Then Return False
            If Rxchk5text <> pye.Rxchk5text Then Return False
            If Jegongyumu <> pye.Jegongyumu Then Return False
            If Yeongyeyumu <> pye.Yeongyeyumu Then Return False
            If Gigwanchk1 <> pye.Gigwanchk1 Then Return False
            If Gigwanchk2 <> pye.Gigwanchk2 Then Return False
            If Gigwanchk3 <> pye.Gigwanchk3 Then Return False
            If Gigwanchk4 <> pye.Gigwanchk4 Then Return False
            If Gigwanchk5 <> pye.Gigwanchk5 Then Return False
            If Gigwanchk6 <> pye.Gigwanchk6 Then Return False
            If Gigwanchk6text <> pye.Gigwanchk6text Then Return False
            Return True
        End Function

        ''' <summary>
        ''' Delegates to DeepCopyClass with this instance and returns whatever that call produces,
        ''' typed as ExamPyeModel.
        ''' </summary>
        Public Function DeepCopy() As ExamPyeModel
            Return DeepCopyClass(Me)
        End Function

#End Region

#Region "유효성검사"

        ''' <summary>
        ''' Returns True only when every element of valueArray equals value. Enumerable.All returns
        ''' True for an empty array. Example: ("0", "0", "1") gives False, and ("0", "0", "0") gives
        ''' True.
        ''' </summary>
        Private Function CheckAllAndAlso(value As String, ParamArray valueArray As String()) As Boolean
            Return valueArray.All(Function(v) v = value)
        End Function

        ''' <summary>
        ''' Returns True when at least one element of valueArray equals value. Enumerable.Any
        ''' returns False for an empty array.
        ''' </summary>
        Private Function CheckAllOrElse(value As String, ParamArray valueArray As String()) As Boolean
            Return valueArray.Any(Function(v) v = value)
        End Function

        ''' <summary>
        ''' Throws a CancerException built from message and type whenever StringModule.IsEmpty
        ''' judges value empty; otherwise it returns and validation goes on. Every failure in
        ''' Validate is routed through this helper, so each failure surfaces as the same exception
        ''' type, told apart only by its PyeEErrorType.
        ''' </summary>
        Private Sub ThrowCancerIfEmpty(value As Object, type As CancerException.PyeEErrorType, message As String)
            If StringModule.IsEmpty(value) Then
                Throw New CancerException(message, type)
            End If
        End Sub

        ''' <summary>
        ''' Parses the text with ParseInteger and accepts 1900 through 2100 inclusive. For example,
        ''' "2100" passes and "2101" fails. Validate calls this only after the same field has passed
        ''' its emptiness check.
        ''' </summary>
        Private Function IsYYYY(value As String) As Boolean
            Dim intValue = ParseInteger(value)
            Return intValue >= 1900 AndAlso intValue <= 2100
        End Function

        ''' <summary>
        ''' Parses the text with ParseInteger and accepts 1 through 12 inclusive, so "0" and "13"
        ''' both fail.
        ''' </summary>
        Private Function IsMonth(value As String) As Boolean
            Dim intValue = ParseInteger(value)
            Return intValue >= 1 AndAlso intValue <= (12)
        End Function

        ''' <summary>
        ''' Checks the record top to bottom and throws at the first rule that fails. It returns
        ''' normally only when every rule reached has passed, and it changes no property. Many
        ''' checks depend on earlier answers ("1", "2" and so on), so a field can be required or
        ''' skipped according to another field's value. Moving a check changes which error the user
        ''' sees first.
        ''' </summary>
        Public Sub Validate()
            ' Each message is built with String.Format, which puts msg in front of the bracketed
            ' field label.
            Dim msg = "폐암"
            ' These header fields are required on every call, whatever the other answers are.
            ThrowCancerIfEmpty(Me.Fee, CancerException.PyeEErrorType.상담료, String.Format("{0} [상담료]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Ymd, CancerException.PyeEErrorType.검진일자, String.Format("{0} [검진일자]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Place, CancerException.PyeEErrorType.검진장소, String.Format("{0} [검진장소]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Panymd, CancerException.PyeEErrorType.판정일자, String.Format("{0} [판정일자]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Doctor, CancerException.PyeEErrorType.판정의사이름, String.Format("{0} [판정의사이름]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Meonheo, CancerException.PyeEErrorType.판정의사면허번호, String.Format("{0} [판정의사면허번호]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Jumin, CancerException.PyeEErrorType.판정의사주민번호, String.Format("{0} [판정의사주민번호]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Method, CancerException.PyeEErrorType.검사방법, String.Format("{0} [검사방법]를 확인해주세요.", msg))
            ' A Ct equal to zero is swapped for "" before the emptiness check, so zero fails with
            ' the same error type and message as a missing value.
            ThrowCancerIfEmpty(If(Me.Ct = "0", "", Me.Ct), CancerException.PyeEErrorType.선량, String.Format("{0} [선량]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Prevct, CancerException.PyeEErrorType.이전CT유무, String.Format("{0} [이전CT유무]를 확인해주세요.", msg))
            ' Only a Prevct of "1" requires the previous year and month. Any other non-empty value
            ' skips both. Example: Prevyear "1899" passes the emptiness check but fails IsYYYY, so
            ' the second, re-check message is raised under the same error type.
            If Me.Prevct = "1" Then
                ThrowCancerIfEmpty(Me.Prevyear, CancerException.PyeEErrorType.이전CT년도, String.Format("{0} [이전CT년도]를 확인해주세요.", msg))
                If Not IsYYYY(Me.Prevyear) Then
                    ' Passes "" as the value so that the shared helper raises the exception with
                    ' this error type and the re-check message. The same pattern is used after
                    ' every range or at-least-one check below.
                    ThrowCancerIfEmpty("", CancerException.PyeEErrorType.이전CT년도, String.Format("{0} [이전CT 년도]를 다시 한번 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Prevmonth, CancerException.PyeEErrorType.이전CT월, String.Format("{0} [이전CT월]를 확인해주세요.", msg))
                ' The month check comes only after the year has passed both of its checks. A bad
                ' year therefore hides a bad month until the year is corrected.
                If Not IsMonth(Me.Prevmonth) Then
                    ThrowCancerIfEmpty("", CancerException.PyeEErrorType.이전CT월, String.Format("{0} [이전CT 개월]을 다시 한번 확인해주세요.", msg))
                End If
            End If
            ' 모두 없어야함
            If CheckAllAndAlso("", Me.Yumu1, Me.Yumu2, Me.Yumu3, Me.Yumu4, Me.Yumu5, Me.Yumu6) Then
                ' This runs only when all six Yumu values are "", and then the check on Yumu1
                ' fails, so at least one slot must be filled. If any slot is filled, no particular
                ' slot is forced.
                ThrowCancerIfEmpty(Me.Yumu1, CancerException.PyeEErrorType.폐결절소견유무1, String.Format("{0} [폐결절소견유무1]를 확인해주세요.", msg))
            End If

            ' Slot 1 details are checked only when Yumu1 is "2". Any other value, including "",
            ' skips every Position1 to GumsaStatus1 check. Size1 is checked only once Position1 is
            ' unequal to "".
            If Me.Yumu1 = "2" Then
                ThrowCancerIfEmpty(Me.Position1, CancerException.PyeEErrorType.폐결절소견위치1, String.Format("{0} [폐결절소견위치1]를 확인해주세요.", msg))
                If Me.Position1 <> "" Then
                    ThrowCancerIfEmpty(Me.Size1, CancerException.PyeEErrorType.폐결절소견크기1, String.Format("{0} [폐결절소견크기1]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point1, CancerException.PyeEErrorType.폐결절소견특징1, String.Format("{0} [폐결절소견특징1]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang1, CancerException.PyeEErrorType.폐결절소견성상1, String.Format("{0} [폐결절소견성상1]를 확인해주세요.", msg))
                ' Sizemm1 is required only when Seongsang1 is "2". With any other value, a Nothing
                ' Sizemm1 is accepted.
                If Me.Seongsang1 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm1, CancerException.PyeEErrorType.폐결절소견크기mm1, String.Format("{0} [폐결절소견크기mm1]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa1, CancerException.PyeEErrorType.폐결절소견추적검사1, String.Format("{0} [폐결절소견추적검사1]를 확인해주세요.", msg))
                ' GumsaStatus1 is required only when Gumsa1 is "2". Gumsa1 itself must be
                ' non-empty whenever the slot is "2".
                If Me.Gumsa1 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus1, CancerException.PyeEErrorType.폐결절소견추적검사상태1, String.Format("{0} [폐결절소견추적검사상태1]를 확인해주세요.", msg))
                End If
            End If
            ' 2 유소견
            If Me.Yumu2 = "2" Then
                ' Slots 2 to 6 repeat the slot 1 rules with their own numbered properties and
                ' error types. A rule changed in one slot has to be changed in each slot for the
                ' six to behave alike.
                ThrowCancerIfEmpty(Me.Position2, CancerException.PyeEErrorType.폐결절소견위치2, String.Format("{0} [폐결절소견위치2]를 확인해주세요.", msg))
                If Me.Position2 <> "" Then
                    ThrowCancerIfEmpty(Me.Size2, CancerException.PyeEErrorType.폐결절소견크기2, String.Format("{0} [폐결절소견크기2]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point2, CancerException.PyeEErrorType.폐결절소견특징2, String.Format("{0} [폐결절소견특징2]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang2, CancerException.PyeEErrorType.폐결절소견성상2, String.Format("{0} [폐결절소견성상2]를 확인해주세요.", msg))
                If Me.Seongsang2 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm2, CancerException.PyeEErrorType.폐결절소견크기mm2, String.Format("{0} [폐결절소견크기mm2]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa2, CancerException.PyeEErrorType.폐결절소견추적검사2, String.Format("{0} [폐결절소견추적검사2]를 확인해주세요.", msg))
                If Me.Gumsa2 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus2, CancerException.PyeEErrorType.폐결절소견추적검사상태2, String.Format("{0} [폐결절소견추적검사상태2]를 확인해주세요.", msg))
                End If
            End If

            '3
            If Me.Yumu3 = "2" Then
                ' Slot 3 rules: detail checks run only when Yumu3 is "2", with Size3 gated on
                ' Position3, Sizemm3 on Seongsang3 "2" and GumsaStatus3 on Gumsa3 "2".
                ThrowCancerIfEmpty(Me.Position3, CancerException.PyeEErrorType.폐결절소견위치3, String.Format("{0} [폐결절소견위치3]를 확인해주세요.", msg))
                If Me.Position3 <> "" Then
                    ThrowCancerIfEmpty(Me.Size3, CancerException.PyeEErrorType.폐결절소견크기3, String.Format("{0} [폐결절소견크기3]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point3, CancerException.PyeEErrorType.폐결절소견특징3, String.Format("{0} [폐결절소견특징3]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang3, CancerException.PyeEErrorType.폐결절소견성상3, String.Format("{0} [폐결절소견성상3]를 확인해주세요.", msg))
                If Me.Seongsang3 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm3, CancerException.PyeEErrorType.폐결절소견크기mm3, String.Format("{0} [폐결절소견크기mm3]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa3, CancerException.PyeEErrorType.폐결절소견추적검사3, String.Format("{0} [폐결절소견추적검사3]를 확인해주세요.", msg))
                If Me.Gumsa3 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus3, CancerException.PyeEErrorType.폐결절소견추적검사상태3, String.Format("{0} [폐결절소견추적검사상태3]를 확인해주세요.", msg))
                End If
            End If
            '4
            If Me.Yumu4 = "2" Then
                ' Slot 4 rules: same gates as the other slots, applied to the properties numbered
                ' 4.
                ThrowCancerIfEmpty(Me.Position4, CancerException.PyeEErrorType.폐결절소견위치4, String.Format("{0} [폐결절소견위치4]를 확인해주세요.", msg))
                If Me.Position4 <> "" Then
                    ThrowCancerIfEmpty(Me.Size4, CancerException.PyeEErrorType.폐결절소견크기4, String.Format("{0} [폐결절소견크기4]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point4, CancerException.PyeEErrorType.폐결절소견특징4, String.Format("{0} [폐결절소견특징4]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang4, CancerException.PyeEErrorType.폐결절소견성상4, String.Format("{0} [폐결절소견성상4]를 확인해주세요.", msg))
                If Me.Seongsang4 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm4, CancerException.PyeEErrorType.폐결절소견크기mm4, String.Format("{0} [폐결절소견크기mm4]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa4, CancerException.PyeEErrorType.폐결절소견추적검사4, String.Format("{0} [폐결절소견추적검사4]를 확인해주세요.", msg))
                If Me.Gumsa4 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus4, CancerException.PyeEErrorType.폐결절소견추적검사상태4, String.Format("{0} [폐결절소견추적검사상태4]를 확인해주세요.", msg))
                End If
            End If
            ' 5
            If Me.Yumu5 = "2" Then
                ' Slot 5 rules: same gates as the other slots, applied to the properties numbered
                ' 5.
                ThrowCancerIfEmpty(Me.Position5, CancerException.PyeEErrorType.폐결절소견위치5, String.Format("{0} [폐결절소견위치5]를 확인해주세요.", msg))
                If Me.Position5 <> "" Then
                    ThrowCancerIfEmpty(Me.Size5, CancerException.PyeEErrorType.폐결절소견크기5, String.Format("{0} [폐결절소견크기5]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point5, CancerException.PyeEErrorType.폐결절소견특징5, String.Format("{0} [폐결절소견특징5]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang5, CancerException.PyeEErrorType.폐결절소견성상5, String.Format("{0} [폐결절소견성상5]를 확인해주세요.", msg))
                If Me.Seongsang5 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm5, CancerException.PyeEErrorType.폐결절소견크기mm5, String.Format("{0} [폐결절소견크기mm5]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa5, CancerException.PyeEErrorType.폐결절소견추적검사5, String.Format("{0} [폐결절소견추적검사5]를 확인해주세요.", msg))
                If Me.Gumsa5 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus5, CancerException.PyeEErrorType.폐결절소견추적검사상태5, String.Format("{0} [폐결절소견추적검사상태5]를 확인해주세요.", msg))
                End If
            End If
            ' 6
            If Me.Yumu6 = "2" Then
                ' Slot 6 rules: these are the last slot checks. Errors in any earlier slot are
                ' raised before any of these run.
                ThrowCancerIfEmpty(Me.Position6, CancerException.PyeEErrorType.폐결절소견위치6, String.Format("{0} [폐결절소견위치6]를 확인해주세요.", msg))
                If Me.Position6 <> "" Then
                    ThrowCancerIfEmpty(Me.Size6, CancerException.PyeEErrorType.폐결절소견크기6, String.Format("{0} [폐결절소견크기6]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Point6, CancerException.PyeEErrorType.폐결절소견특징6, String.Format("{0} [폐결절소견특징6]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Seongsang6, CancerException.PyeEErrorType.폐결절소견성상6, String.Format("{0} [폐결절소견성상6]를 확인해주세요.", msg))
                If Me.Seongsang6 = "2" Then
                    ThrowCancerIfEmpty(Me.Sizemm6, CancerException.PyeEErrorType.폐결절소견크기mm6, String.Format("{0} [폐결절소견크기mm6]를 확인해주세요.", msg))
                End If
                ThrowCancerIfEmpty(Me.Gumsa6, CancerException.PyeEErrorType.폐결절소견추적검사6, String.Format("{0} [폐결절소견추적검사6]를 확인해주세요.", msg))
                If Me.Gumsa6 = "2" Then
                    ThrowCancerIfEmpty(Me.GumsaStatus6, CancerException.PyeEErrorType.폐결절소견추적검사상태6, String.Format("{0} [폐결절소견추적검사상태6]를 확인해주세요.", msg))
                End If
            End If
            ' Gidoyumu is always required. When it is "2", Gidoposition and Gidobunlyu become
            ' required, and Gidogumsa is required only when Gidobunlyu is "1".
            ThrowCancerIfEmpty(Me.Gidoyumu, CancerException.PyeEErrorType.기도결절유무, String.Format("{0} [기도결절유무]를 확인해주세요.", msg))
            If Me.Gidoyumu = "2" Then
                ThrowCancerIfEmpty(Me.Gidoposition, CancerException.PyeEErrorType.기도결절위치, String.Format("{0} [기도결절위치]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Gidobunlyu, CancerException.PyeEErrorType.기도결절분류, String.Format("{0} [기도결절분류]를 확인해주세요.", msg))
                If Me.Gidobunlyu = "1" Then
                    ThrowCancerIfEmpty(Me.Gidogumsa, CancerException.PyeEErrorType.기도결절검사소견, String.Format("{0} [기도결절검사소견]를 확인해주세요.", msg))
                End If
            End If
            ' GidoSisa is always required. Only the value "5" makes GidoSisatext required.
            ThrowCancerIfEmpty(Me.GidoSisa, CancerException.PyeEErrorType.폐암시사소견, String.Format("{0} [폐암시사소견]를 확인해주세요.", msg))
            If Me.GidoSisa = "5" Then
                ThrowCancerIfEmpty(Me.GidoSisatext, CancerException.PyeEErrorType.폐암시사소견Text, String.Format("{0} [폐암시사소견 기타내용]을 입력해주세요.", msg))
            End If
            ' Gidochk9 itself may stay "0". The text is demanded only when the flag is "1".
            If Me.Gidochk9 = "1" Then
                ThrowCancerIfEmpty(Me.Gidochk9text, CancerException.PyeEErrorType.의미있는소견기타Text, String.Format("{0} [의미있는소견 기타내용]을 입력해주세요.", msg))
            End If
            ' Gidobihack and Pangubun are required on every call, after all nodule and Gido checks
            ' have passed.
            ThrowCancerIfEmpty(Me.Gidobihack, CancerException.PyeEErrorType.비활동성폐결핵, String.Format("{0} [비활동성폐결핵]를 확인해주세요.", msg))
            ThrowCancerIfEmpty(Me.Pangubun, CancerException.PyeEErrorType.판정구분, String.Format("{0} [판정구분]를 확인해주세요.", msg))
            ' Pankind is required only for Pangubun "3" or "4". For example, Pangubun "2" with an
            ' empty Pankind passes.
            If Me.Pangubun = "3" OrElse Me.Pangubun = "4" Then
                ThrowCancerIfEmpty(Me.Pankind, CancerException.PyeEErrorType.판정단위, String.Format("{0} [판정단위]를 확인해주세요.", msg))
            End If
            ' Checked after Pankind, so a missing Pankind is reported before a missing
            ' Kitachk6text.
            If Me.Kitachk6 = "1" Then
                ThrowCancerIfEmpty(Me.Kitachk6text, CancerException.PyeEErrorType.판정기타Text, String.Format("{0} [판정기타 내용]을 입력해주세요.", msg))
            End If
            ' Panmemo and Kitamemo are required on every call, whatever Method and Pangubun hold.
            ThrowCancerIfEmpty(Me.Panmemo, CancerException.PyeEErrorType.판정권고사항, String.Format("{0} [판정권고사항]를 입력해주세요.", msg))
            ThrowCancerIfEmpty(Me.Kitamemo, CancerException.PyeEErrorType.폐결절권고사항, String.Format("{0} [폐결절권고사항]를 입력해주세요.", msg))
            ' The whole counselling and smoking section runs only when Method is "1" and Pangubun
            ' is unequal to "". With any other Method, none of the Sangdam, Smoking, Rx, Jegong,
            ' Yeongye or Gigwan fields are checked.
            If Me.Method = "1" AndAlso Me.Pangubun <> "" Then
                ThrowCancerIfEmpty(Me.SangdamPlace, CancerException.PyeEErrorType.상담장소, String.Format("{0} [상담장소]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.SangdamYmd, CancerException.PyeEErrorType.상담일자, String.Format("{0} [상담일자]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.SangdamDoctor, CancerException.PyeEErrorType.상담의사이름, String.Format("{0} [상담의사이름]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.SangdamMeonheo, CancerException.PyeEErrorType.상담의사면허번호, String.Format("{0} [상담의사면허번호]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.SangdamJumin, CancerException.PyeEErrorType.상담의사주민번호, String.Format("{0} [상담의사주민번호]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Sangdam, CancerException.PyeEErrorType.폐암상담내용, String.Format("{0} [폐암상담내용]를 확인해주세요.", msg))
                ThrowCancerIfEmpty(Me.Geumsang, CancerException.PyeEErrorType.금연상담내용, String.Format("{0} [금연상담내용]를 확인해주세요.", msg))
                ' Smokingyumu is required inside this section. The value "1" leads to the
                ' Sangdamyumu branch, and any other non-empty value leads to the Else branch,
                ' which demands Smokingyear and SmokingMonth instead.
                ThrowCancerIfEmpty(Me.Smokingyumu, CancerException.PyeEErrorType.흡연여부, String.Format("{0} [흡연여부]를 확인해주세요.", msg))
                If Me.Smokingyumu = "1" Then
                    ' Sangdamyumu is required when Smokingyumu is "1". Only the value "1" requires
                    ' the fields nested under it; any other value ends validation here.
                    ThrowCancerIfEmpty(Me.Sangdamyumu, CancerException.PyeEErrorType.상담여부, String.Format("{0} [상담여부]를 확인해주세요.", msg))
                    If Me.Sangdamyumu = "1" Then
                        ' Sangdamtime and Rxyumu are required together. The prescription-kind
                        ' flags matter only when Rxyumu is "1".
                        ThrowCancerIfEmpty(Me.Sangdamtime, CancerException.PyeEErrorType.상담시간, String.Format("{0} [상담시간]를 확인해주세요.", msg))
                        ThrowCancerIfEmpty(Me.Rxyumu, CancerException.PyeEErrorType.처방여부, String.Format("{0} [처방여부]를 확인해주세요.", msg))
                        If Me.Rxyumu = "1" Then
                            ' At least one Rxchk flag must differ from "0". For example, flags
                            ' "0","0","1","0","0" pass, and all five "0" fail under the Rxyumu
                            ' error type. The Else branch then checks for the free text only when
                            ' Rxchk5 is "1".
                            If CheckAllAndAlso("0", Me.Rxchk1, Me.Rxchk2, Me.Rxchk3, Me.Rxchk4, Me.Rxchk5) Then
                                ThrowCancerIfEmpty("", CancerException.PyeEErrorType.처방여부, String.Format("{0} [처방의 종류]를 하나 이상 체크해주세요.", msg))
                            Else
                                If Me.Rxchk5 = "1" Then
                                    ThrowCancerIfEmpty(Me.Rxchk5text, CancerException.PyeEErrorType.처방종류기타Text, String.Format("{0} [처방종류기타 내용]를 입력해주세요.", msg))
                                End If
                            End If
                        End If
                        ' Jegongyumu and Yeongyeyumu are required whenever Sangdamyumu is "1",
                        ' whether Rxyumu was "1" or not.
                        ThrowCancerIfEmpty(Me.Jegongyumu, CancerException.PyeEErrorType.제공여부, String.Format("{0} [제공여부]를 확인해주세요.", msg))
                        ThrowCancerIfEmpty(Me.Yeongyeyumu, CancerException.PyeEErrorType.연계여부, String.Format("{0} [연계여부]를 확인해주세요.", msg))
                        If Me.Yeongyeyumu = "1" Then
                            ' The same at-least-one rule as the Rxchk flags, with the failure
                            ' raised under the Yeongyeyumu error type. Gigwanchk6text is required
                            ' only when Gigwanchk6 is "1".
                            If CheckAllAndAlso("0", Me.Gigwanchk1, Me.Gigwanchk2, Me.Gigwanchk3, Me.Gigwanchk4, Me.Gigwanchk5, Me.Gigwanchk6) Then
                                ThrowCancerIfEmpty("", CancerException.PyeEErrorType.연계여부, String.Format("{0} [연계기관]중에 하나 이상 체크해주세요.", msg))
                            Else
                                If Me.Gigwanchk6 = "1" Then
                                    ThrowCancerIfEmpty(Me.Gigwanchk6text, CancerException.PyeEErrorType.연계기관Text, String.Format("{0} [연계기관 내용]를 입력해주세요.", msg))
                                End If
                            End If

                        End If
                    End If
                Else
                    ' This branch is reached when Smokingyumu is non-empty and not "1". Example:
                    ' Smokingyear "2100" passes IsYYYY, then SmokingMonth "0" passes the emptiness
                    ' check but fails IsMonth and raises the re-check message under its own error
                    ' type.
                    ThrowCancerIfEmpty(Me.Smokingyear, CancerException.PyeEErrorType.금연기간년도, String.Format("{0} [금연기간 년도]를 확인해주세요.", msg))
                    If Not IsYYYY(Me.Smokingyear) Then
                        ThrowCancerIfEmpty("", CancerException.PyeEErrorType.금연기간년도, String.Format("{0} [금연기간 년도]를 다시 한번 확인해주세요.", msg))
                    End If
                    ThrowCancerIfEmpty(Me.SmokingMonth, CancerException.PyeEErrorType.금연기간개월, String.Format("{0} [금연기간 개월]를 확인해주세요.", msg))
                    ' This is the last rule in Validate. A record that gets past it returns
                    ' without an exception.
                    If Not IsMonth(Me.SmokingMonth) Then
                        ThrowCancerIfEmpty("", CancerException.PyeEErrorType.금연기간개월, String.Format("{0} [금연기간 개월]을 다시 한번 확인해주세요.", msg))
                    End If
                End If
            End If


        End Sub
#End Region

    End Class
End Namespace
