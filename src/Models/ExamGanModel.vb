' Holds one liver-cancer exam record, mapping each property to a gan_ column through Column
' attributes, with string defaults of "" or "0" so the checks below compare text rather than meet
' unset fields. IsEqual compares the exam-entry fields of two records, and DeepCopy hands the
' whole instance to ConvertModule.DeepCopyClass. Validate walks the fields in a fixed order and
' throws a CancerException at the first rule that fails, so only one problem is reported per call.
' CheckAllAndAlso, CheckAllOrElse and ThrowCancerIfEmpty are the small helpers that Validate
' builds its rules from.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
''' <summary>
'''  ExamGANModel Table
''' </summary>
Public Class ExamGanModel
    ''' <summary>
    ''' Auto and Eiauto are left out of IsEqual, so two records with different values here still
    ''' compare equal when their entry fields match.
    ''' </summary>
    <Column("gan_auto")>
    Public Property Auto As Integer

    <Column("gan_eiauto")>
    Public Property Eiauto As Integer

    ''' <summary>
    ''' 구분 (0 : 상반기 , 1: 하반기 {6개월 이후})
    ''' </summary>
    ''' <returns></returns>
    <Column("gan_gubun")>
    Public Property Gubun As String = ""

    ''' <summary>
    ''' Ymd and PanYmd are kept as strings, and Validate only requires them to be non-empty; it does
    ''' not parse them as dates.
    ''' </summary>
    <Column("gan_ymd")>
    Public Property Ymd As String = ""

    <Column("gan_panymd")>
    Public Property PanYmd As String = ""

    <Column("gan_place")>
    Public Property Place As String = ""

    <Column("gan_prior")>
    Public Property Prior As String = ""

    <Column("gan_fee")>
    Public Property Fee As String = ""

    ''' <summary>
    ''' Pwd is compared in IsEqual but has no rule in Validate.
    ''' </summary>
    <Column("gan_pwd")>
    Public Property Pwd As String = ""

    <Column("gan_doctor")>
    Public Property Doctor As String = ""

    <Column("gan_meonheo")>
    Public Property Meonheo As String = ""

    <Column("gan_pandoctor")>
    Public Property PanDoctor As String = ""

    <Column("gan_panmeonheo")>
    Public Property PanMeonheo As String = ""

    <Column("gan_panjumin")>
    Public Property Panjumin As String = ""

    ''' <summary>
    ''' 관찰소견 1.일반 2.정밀
    ''' </summary>
    ''' <returns></returns>
    <Column("gan_afp")>
    Public Property AFP As String = ""

    ''' <summary>
    ''' 일반소견
    ''' </summary>
    ''' <returns></returns>
    <Column("gan_general")>
    Public Property General As String = ""

    ''' <summary>
    ''' PrecisionValue, PrecisionUnit and Standards are only required by Validate when AFP is "2".
    ''' </summary>
    <Column("gan_precision_value")>
    Public Property PrecisionValue As String = ""

    <Column("gan_precision_unit")>
    Public Property PrecisionUnit As String = ""

    <Column("gan_standards")>
    Public Property Standards As String = ""

    ''' <summary>
    ''' 초음파검사 검사소견 1개를 선택하세요. 
    ''' <para>                      1	정상간</para>
    ''' <para>                      2	악성 양성</para>
    ''' <para>                      3	급속성 간염</para>
    ''' <para>                      4	만성 간염</para>
    ''' <para>                      5	유증상 간염</para>
    ''' <para>                      6	병면 발견-> 병변 크기</para>
    ''' <para>                      7	병면미발견</para>
    ''' <para>                      8	기타</para>
    ''' </summary>
    ''' <returns></returns>
    <Column("gan_sogyeon1")>
    Public Property Sogyeon1 As String = ""

    ''' <summary>
    ''' Validate treats Sogyeon1 to Sogyeon7 as one set: at least one must be filled, and any slot
    ''' holding "6", "7" or "8" turns on the matching follow-up checks.
    ''' </summary>
    <Column("gan_sogyeon2")>
    Public Property Sogyeon2 As String = ""

    <Column("gan_sogyeon3")>
    Public Property Sogyeon3 As String = ""

    <Column("gan_sogyeon4")>
    Public Property Sogyeon4 As String = ""

    <Column("gan_sogyeon5")>
    Public Property Sogyeon5 As String = ""

    <Column("gan_sogyeon6")>
    Public Property Sogyeon6 As String = ""

    <Column("gan_sogyeon7")>
    Public Property Sogyeon7 As String = ""

    ''' <summary>
    ''' 체크박스 선택 
    ''' <para>                      0	미선택</para>
    ''' <para>                      1	선택</para>
    ''' </summary>
    ''' <returns></returns>
    <Column("gan_liver1_1")>
    Public Property Liver1_1 As String = "0"

    ''' <summary>
    ''' The Liver1_* boxes are checked only when some Sogyeon slot is "6"; that check looks at
    ''' Liver1_1 to Liver1_7, so Liver1_8 alone does not satisfy it.
    ''' </summary>
    <Column("gan_liver1_2")>
    Public Property Liver1_2 As String = "0"

    <Column("gan_liver1_3")>
    Public Property Liver1_3 As String = "0"

    <Column("gan_liver1_4")>
    Public Property Liver1_4 As String = "0"

    <Column("gan_liver1_5")>
    Public Property Liver1_5 As String = "0"

    <Column("gan_liver1_6")>
    Public Property Liver1_6 As String = "0"

    <Column("gan_liver1_7")>
    Public Property Liver1_7 As String = "0"

    <Column("gan_liver1_8")>
    Public Property Liver1_8 As String = "0"

    ''' <summary>
    ''' The Liver2_* boxes are checked only when some Sogyeon slot is "7"; Liver2_8 is not among the
    ''' boxes that check looks at.
    ''' </summary>
    <Column("gan_liver2_1")>
    Public Property Liver2_1 As String = "0"

    <Column("gan_liver2_2")>
    Public Property Liver2_2 As String = "0"

    <Column("gan_liver2_3")>
    Public Property Liver2_3 As String = "0"

    <Column("gan_liver2_4")>
    Public Property Liver2_4 As String = "0"

    <Column("gan_liver2_5")>
    Public Property Liver2_5 As String = "0"

    <Column("gan_liver2_6")>
    Public Property Liver2_6 As String = "0"

    <Column("gan_liver2_7")>
    Public Property Liver2_7 As String = "0"

    <Column("gan_liver2_8")>
    Public Property Liver2_8 As String = "0"

    ''' <summary>
    ''' Lesion sizes are Decimal, so Validate turns them to text and treats a result of exactly "0"
    ''' as blank; a zero that keeps a scale, such as 0.0, formats as "0.0" and so counts as filled.
    ''' </summary>
    <Column("gan_lesionsize1")>
    Public Property LesionSize1 As Decimal = 0

    <Column("gan_lesionsize2")>
    Public Property LesionSize2 As Decimal = 0

    <Column("gan_lesionsize3")>
    Public Property LesionSize3 As Decimal = 0

    ''' <summary>
    ''' Of the Etc flags, only Etc6 and Etc7 have companion text that Validate requires, and only
    ''' when a Sogyeon slot is "8".
    ''' </summary>
    <Column("gan_etc1")>
    Public Property Etc1 As String = "0"

    <Column("gan_etc2")>
    Public Property Etc2 As String = "0"

    <Column("gan_etc3")>
    Public Property Etc3 As String = "0"

    <Column("gan_etc4")>
    Public Property Etc4 As String = "0"

    <Column("gan_etc5")>
    Public Property Etc5 As String = "0"

    <Column("gan_etc6")>
    Public Property Etc6 As String = "0"

    <Column("gan_etc6text")>
    Public Property Etc6Text As String = ""

    <Column("gan_etc7")>
    Public Property Etc7 As String = "0"

    <Column("gan_etc7text")>
    Public Property Etc7Text As String = ""

    ''' <summary>
    ''' PanGubun is always required, and the value "4" also makes PanText required.
    ''' </summary>
    <Column("gan_pangubun")>
    Public Property PanGubun As String = ""

    <Column("gan_pantext")>
    Public Property PanText As String = ""

    <Column("gan_memo")>
    Public Property Memo As String = ""

    ''' <summary>
    ''' The InUser, InDate, UpUser and UpdateDate audit fields are excluded from IsEqual.
    ''' </summary>
    <Column("gan_inuser")>
    Public Property InUser As String = ""

    <Column("gan_indate")>
    Public Property InDate As Date

    <Column("gan_upuser")>
    Public Property UpUser As String = ""

    <Column("gan_update")>
    Public Property UpdateDate As Date

    ''' <summary>
    ''' Returns False for Nothing; otherwise ANDs the field comparisons, stopping at the first field
    ''' that differs, using VB string equality, which follows the Option Compare setting.
    ''' </summary>
    Public Function IsEqual(gan As ExamGanModel) As Boolean
        If gan Is Nothing Then Return False

        Return Gubun = gan.Gubun AndAlso
            Ymd = gan.Ymd AndAlso
            PanYmd = gan.PanYmd AndAlso
            Place = gan.Place AndAlso
            Prior = gan.Prior AndAlso
            Fee = gan.Fee AndAlso
            Pwd = gan.Pwd AndAlso
            Doctor = gan.Doctor AndAlso
            Meonheo = gan.Meonheo AndAlso
            PanDoctor = gan.PanDoctor AndAlso
            PanMeonheo = gan.PanMeonheo AndAlso
            Panjumin = gan.Panjumin AndAlso
            AFP = gan.AFP AndAlso
            General = gan.General AndAlso
            PrecisionValue = gan.PrecisionValue AndAlso
            PrecisionUnit = gan.PrecisionUnit AndAlso
            Standards = gan.Standards AndAlso
            Sogyeon1 = gan.Sogyeon1 AndAlso
            Sogyeon2 = gan.Sogyeon2 AndAlso
            Sogyeon3 = gan.Sogyeon3 AndAlso
            Sogyeon4 = gan.Sogyeon4 AndAlso
            Sogyeon5 = gan.Sogyeon5 AndAlso
            Sogyeon6 = gan.Sogyeon6 AndAlso
            Sogyeon7 = gan.Sogyeon7 AndAlso
            Liver1_1 = gan.Liver1_1 AndAlso
            Liver1_2 = gan.Liver1_2 AndAlso
            Liver1_3 = gan.Liver1_3 AndAlso
            Liver1_4 = gan.Liver1_4 AndAlso
            Liver1_5 = gan.Liver1_5 AndAlso
            Liver1_6 = gan.Liver1_6 AndAlso
            Liver1_7 = gan.Liver1_7 AndAlso
            Liver1_8 = gan.Liver1_8 AndAlso
            Liver2_1 = gan.Liver2_1 AndAlso
            Liver2_2 = gan.Liver2_2 AndAlso
            Liver2_3 = gan.Liver2_3 AndAlso
            Liver2_4 = gan.Liver2_4 AndAlso
            Liver2_5 = gan.Liver2_5 AndAlso
            Liver2_6 = gan.Liver2_6 AndAlso
            Liver2_7 = gan.Liver2_7 AndAlso
            Liver2_8 = gan.Liver2_8 AndAlso
            LesionSize1 = gan.LesionSize1 AndAlso
            LesionSize2 = gan.LesionSize2 AndAlso
            LesionSize3 = gan.LesionSize3 AndAlso
            Etc1 = gan.Etc1 AndAlso
            Etc2 = gan.Etc2 AndAlso
            Etc3 = gan.Etc3 AndAlso
            Etc4 = gan.Etc4 AndAlso
            Etc5 = gan.Etc5 AndAlso
            Etc6 = gan.Etc6 AndAlso
            Etc6Text = gan.Etc6Text AndAlso
            Etc7 = gan.Etc7 AndAlso
            Etc7Text = gan.Etc7Text AndAlso
            PanGubun = gan.PanGubun AndAlso
            PanText = gan.PanText AndAlso
            Memo = gan.Memo
    End Function

    ''' <summary>
    ''' The result is whatever ConvertModule.DeepCopyClass returns for this instance, so how deep
    ''' the copy goes depends on that helper.
    ''' </summary>
    Public Function DeepCopy() As ExamGanModel
        Return ConvertModule.DeepCopyClass(Me)
    End Function

    ''' <summary>
    ''' Returns normally only when every rule passes, and throws on the first failure. For example,
    ''' with Ymd and Place both empty, only the 검진일자 error is raised, because the date check comes
    ''' first.
    ''' </summary>
    Public Sub Validate(page As Sub간암SelPage)
        ' GAN은 상반기,하반기 구분 이름은 같으므로 exam error post 역시 같게하려면 page 이름으로 구분해야함.
        Dim pageStrName As String = If(page = Sub간암SelPage.상반기, "간암(상반기)", "간암(하반기)")

        ' Ymd and PanYmd are tested here before the GanEErrorType checks below. An empty date is
        ' reported with its GanEErrorType date category.
        If StringModule.IsEmpty(Me.Ymd) Then
            ' The page name is put in front of every message, so the two half-year pages give
            ' different text for the same error type.
            Throw New CancerException($"{pageStrName} [검진일자]를 확인해주세요.", CancerException.GanEErrorType.검진일자)
        End If
        If StringModule.IsEmpty(Me.PanYmd) Then
            Throw New CancerException($"{pageStrName} [판정일자]를 확인해주세요.", CancerException.GanEErrorType.판정일자)
        End If
        Me.ThrowCancerIfEmpty(Me.Ymd, CancerException.GanEErrorType.검진일자, $"{pageStrName} [검진일자]를 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.PanYmd, CancerException.GanEErrorType.판정일자, $"{pageStrName} [검진일자]를 확인해주세요.")
        ' Each remaining required field goes through ThrowCancerIfEmpty, which converts it with
        ' CStr before the StringModule.IsEmpty test.
        Me.ThrowCancerIfEmpty(Me.Place, CancerException.GanEErrorType.검진장소, $"{pageStrName} [검진장소]를 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.Fee, CancerException.GanEErrorType.상담료, $"{pageStrName} [상담료]를 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.Doctor, CancerException.GanEErrorType.검사의사이름, $"{pageStrName} [검사의사 이름]을 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.Meonheo, CancerException.GanEErrorType.검사의사면허번호, $"{pageStrName} [검사의사 면허번호]를 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.PanDoctor, CancerException.GanEErrorType.판정의사이름, $"{pageStrName} [판정의사 이름]을 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.PanMeonheo, CancerException.GanEErrorType.판정의사면허번호, $"{pageStrName} [판정의사 면허번호]를 확인해주세요.")
        Me.ThrowCancerIfEmpty(Me.Panjumin, CancerException.GanEErrorType.판정의사주민번호, $"{pageStrName} [판정의사 주민번호]를 확인해주세요.")
        ' Fails only when all seven slots are empty. For example, Sogyeon4 = "1" with the others
        ' "" passes.
        If StringModule.IsEmpty(Me.Sogyeon1) AndAlso
           StringModule.IsEmpty(Me.Sogyeon2) AndAlso
           StringModule.IsEmpty(Me.Sogyeon3) AndAlso
           StringModule.IsEmpty(Me.Sogyeon4) AndAlso
           StringModule.IsEmpty(Me.Sogyeon5) AndAlso
           StringModule.IsEmpty(Me.Sogyeon6) AndAlso
           StringModule.IsEmpty(Me.Sogyeon7) Then
            Throw New CancerException($"{pageStrName} [초음파검사 검사소견]을 한개 이상 선택해주세요.", CancerException.WiEErrorType.조영제)
        End If
        Me.ThrowCancerIfEmpty(Me.AFP, CancerException.GanEErrorType.관찰소견1, $"{pageStrName} [관찰소견]을 확인해주세요.")
        ' AFP "1" requires General, and "2" requires the three precision fields; any other
        ' non-empty AFP value passes with no further checks.
        If Me.AFP = "1" Then
            Me.ThrowCancerIfEmpty(Me.General, CancerException.GanEErrorType.관찰소견일반, $"{pageStrName} [관찰 소견 일반]을 확인해주세요.")
        ElseIf Me.AFP = "2" Then
            Me.ThrowCancerIfEmpty(Me.PrecisionValue, CancerException.GanEErrorType.관찰소견정밀값, $"{pageStrName} [관찰 소견 정밀]를 확인해주세요.")
            Me.ThrowCancerIfEmpty(Me.PrecisionUnit, CancerException.GanEErrorType.관찰소견정밀단위, $"{pageStrName} [관찰소견 정밀단위]를 확인해주세요.")
            Me.ThrowCancerIfEmpty(Me.Standards, CancerException.GanEErrorType.관찰소견기준치, $"{pageStrName} [관찰소견 기준치]을 확인해주세요.")
            If StringModule.IsEmpty(Me.PrecisionValue) Then
                Throw New CancerException($"{pageStrName} [관찰 소견 정밀수치]를 확인해주세요.", CancerException.WiEErrorType.판정의사)
            End If
            If StringModule.IsEmpty(Me.PrecisionUnit) Then
                Throw New CancerException($"{pageStrName} [관찰 소견 기준치]를 확인해주세요.", CancerException.WiEErrorType.판정면허)
            End If
            If StringModule.IsEmpty(Me.Standards) Then
                Throw New CancerException($"{pageStrName} [병변 위치 1cm 미만]을 확인해주세요.", CancerException.WiEErrorType.판정주민번호)
            End If
        End If

        ' 로직
        If CheckAllOrElse("6", Me.Sogyeon1, Me.Sogyeon2, Me.Sogyeon3, Me.Sogyeon4, Me.Sogyeon5, Me.Sogyeon6, Me.Sogyeon7) AndAlso CheckAllAndAlso("0", Me.Liver1_1, Me.Liver1_2, Me.Liver1_3, Me.Liver1_4, Me.Liver1_5, Me.Liver1_6, Me.Liver1_7) Then
            ' Raised when any Sogyeon slot is "6" and every one of Liver1_1 to Liver1_7 is still
            ' "0". For example, Sogyeon2 = "6" with no box ticked throws, while ticking Liver1_3 =
            ' "1" passes.
            Throw New CancerException($"{pageStrName} [병변 위치 1cm 미만]항목에 한개 이상 선택해주세요.", CancerException.WiEErrorType.판정주민번호)
        End If
        ' A "7" in any slot requires at least one Liver2_1 to Liver2_7 box to be ticked, and then
        ' at least one non-zero lesion size.
        If CheckAllOrElse("7", Me.Sogyeon1, Me.Sogyeon2, Me.Sogyeon3, Me.Sogyeon4, Me.Sogyeon5, Me.Sogyeon6, Me.Sogyeon7) Then
            If CheckAllAndAlso("0", Me.Liver2_1, Me.Liver2_2, Me.Liver2_3, Me.Liver2_4, Me.Liver2_5, Me.Liver2_6, Me.Liver2_7) Then
                Throw New CancerException($"{pageStrName} [병변 위치 1cm 이상]항목에 한개 이상 선택해주세요.", CancerException.WiEErrorType.판독의뢰여부)
            End If
            ' 선택되어 있다면 병변크기를 적어주어야 한다.
            Dim s1 = If(Me.LesionSize1.ToString() = "0", "", Me.LesionSize1.ToString())
            Dim s2 = If(Me.LesionSize2.ToString() = "0", "", Me.LesionSize2.ToString())
            Dim s3 = If(Me.LesionSize3.ToString() = "0", "", Me.LesionSize3.ToString())
            ' Throws only when all three sizes are blank. For example, sizes 0, 0 and 1.5 give s3
            ' = "1.5" and pass; sizes 0, 0 and 0 pass s1, which is "" and not Nothing, so the call
            ' raises 병변크기1.
            If CheckAllAndAlso("", s1, s2, s3) Then
                Me.ThrowCancerIfEmpty(If(s1, Me.LesionSize1.ToString()), CancerException.GanEErrorType.병변크기1, $"{pageStrName} [1. 병변 크기]를 확인해주세요.")
            End If
        End If
        ' A "8" in any slot makes the Etc6 and Etc7 texts required, each only when its own flag is
        ' "1".
        If CheckAllOrElse("8", Me.Sogyeon1, Me.Sogyeon2, Me.Sogyeon3, Me.Sogyeon4, Me.Sogyeon5, Me.Sogyeon6, Me.Sogyeon7) Then
            If Me.Etc6 = "1" Then
                Me.ThrowCancerIfEmpty(Me.Etc6Text, CancerException.GanEErrorType.기타6Text, $"{pageStrName} [기타 6 내용]를 입력해주세요.")
            End If
            If Me.Etc7 = "1" Then
                Me.ThrowCancerIfEmpty(Me.Etc7Text, CancerException.GanEErrorType.기타7Text, $"{pageStrName} [기타 7 내용]를 입력해주세요.")
            End If
        End If
        ' These last checks run for every record, whatever the Sogyeon values are, so a missing
        ' PanGubun is reported only after all the earlier rules have passed.
        Me.ThrowCancerIfEmpty(Me.PanGubun, CancerException.GanEErrorType.판정구분, $"{pageStrName} [판정구분]을 확인해주세요.")
        If (Me.PanGubun = "4") Then
            Me.ThrowCancerIfEmpty(Me.PanText, CancerException.GanEErrorType.판정구분Text, $"{pageStrName} [판정 내용]을 확인해주세요.")
        End If
        ' Memo is the final required field, so an empty Memo surfaces only once everything above
        ' is filled.
        Me.ThrowCancerIfEmpty(Me.Memo, CancerException.GanEErrorType.권고사항, $"{pageStrName} [권고사항]를 확인해주세요.")
    End Sub

    ''' <summary>
    ''' True only when every argument equals value; with no arguments, All returns True.
    ''' </summary>
    Private Function CheckAllAndAlso(value As String, ParamArray valueArray As String()) As Boolean
        Return valueArray.All(Function(v) v = value)
    End Function

    ''' <summary>
    ''' True when at least one argument equals value; with no arguments, Any returns False.
    ''' </summary>
    Private Function CheckAllOrElse(value As String, ParamArray valueArray As String()) As Boolean
        Return valueArray.Any(Function(v) v = value)
    End Function

    ''' <summary>
    ''' 빈 문자열이면 무조건 Cancerexception 오류를 발생 시킨다.
    ''' </summary>
    ''' <param name="value"></param>
    Private Sub ThrowCancerIfEmpty(value As Object, type As CancerException.GanEErrorType, message As String)
        ' Whether a value counts as empty is decided by StringModule.IsEmpty on the CStr result,
        ' and the caller's message and error type are passed unchanged into the exception.
        If StringModule.IsEmpty(CStr(value)) Then
            Throw New CancerException(message, type)
        End If
    End Sub
End Class
End Namespace
