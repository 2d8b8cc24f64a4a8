' Maps one row of the exam.exam_womb table onto properties through Column attributes, keeping
' nearly every value as a string code or text that defaults to "" or "0". IsEqual compares the
' record's content fields. DeepCopy hands the instance to the shared DeepCopyClass helper.
' Validate walks the fields in a fixed order and throws a CancerException at the first required
' value that is empty. Which later fields count as required depends on coded values already
' checked: Yujindan, Psangpi, Ssangpi, Sogyeon, Duplicate, Pangubun and their J-prefixed
' counterparts.
Imports Dapper
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Net.Http

Namespace Models
    <Table("exam_womb", schema:="exam")>
    Public Class ExamWombModel
        ''' <summary>
        ''' Auto is left out of IsEqual, so two records that differ only here compare as equal.
        ''' </summary>
        <Column("wb_auto")> Public Property Auto As Integer
        <Column("wb_eiauto")> Public Property Eiauto As Integer
        <Column("wb_ymd")> Public Property Ymd As String = ""
        <Column("wb_panymd")> Public Property Panymd As String = ""
        <Column("wb_place")> Public Property Place As String = ""
        ''' <summary>
        ''' Prior and Duplicate start as "0" rather than "". A new Duplicate of "0" makes Validate
        ''' skip the whole J-prefixed block.
        ''' </summary>
        <Column("wb_prior")> Public Property Prior As String = "0"
        <Column("wb_fee")> Public Property Fee As String = ""
        <Column("wb_pwd")> Public Property Pwd As String = ""
        <Column("wb_gdoctor")> Public Property Gdoctor As String = ""
        <Column("wb_gmeonheo")> Public Property Gmeonheo As String = ""
        <Column("wb_jdoctor")> Public Property Jdoctor As String = ""
        <Column("wb_jmeonheo")> Public Property Jmeonheo As String = ""
        <Column("wb_pandoctor")> Public Property Pandoctor As String = ""
        <Column("wb_panmeonheo")> Public Property Panmeonheo As String = ""
        <Column("wb_panjumin")> Public Property Panjumin As String = ""
        <Column("wb_duplicate")> Public Property Duplicate As String = "0"
        <Column("wb_samplestatus")> Public Property Samplestatus As String = ""
        <Column("wb_presencecell")> Public Property PresenceCell As String = ""
        <Column("wb_yujindan")> Public Property Yujindan As String = ""
        <Column("wb_yujindantext")> Public Property Yujindantext As String = ""
        <Column("wb_psangpi")> Public Property Psangpi As String = ""
        <Column("wb_psangpicell")> Public Property Psangpicell As String = ""
        <Column("wb_ssangpi")> Public Property Ssangpi As String = ""
        <Column("wb_ssangpicell")> Public Property Ssangpicell As String = ""
        <Column("wb_sogyeon")> Public Property Sogyeon As String = ""
        <Column("wb_sogyeontext")> Public Property SogyeonText As String = ""
        <Column("wb_jsamplestatus")> Public Property Jsamplestatus As String = ""
        <Column("wb_jpresencecell")> Public Property Jpresencecell As String = ""
        <Column("wb_jyujindan")> Public Property Jyujindan As String = ""
        <Column("wb_jyujindantext")> Public Property Jyujindantext As String = ""
        <Column("wb_jpsangpi")> Public Property Jpsangpi As String = ""
        <Column("wb_jpsangpicell")> Public Property Jpsangpicell As String = ""
        <Column("wb_jssangpi")> Public Property Jssangpi As String = ""
        <Column("wb_jssangpicell")> Public Property Jssangpicell As String = ""
        <Column("wb_jsogyeon")> Public Property Jsogyeon As String = ""
        <Column("wb_jsogyeontext")> Public Property JsogyeonText As String = ""
        <Column("wb_pangubun")> Public Property Pangubun As String = ""
        <Column("wb_pantext")> Public Property Pantext As String = ""
        <Column("wb_memo")> Public Property Memo As String = ""
        ''' <summary>
        ''' The four audit fields have no defaults, so they can hold Nothing. IsEqual ignores them,
        ''' so changes to them alone never make two records unequal.
        ''' </summary>
        <Column("wb_inuser")> Public Property Inuser As String
        <Column("wb_indate")> Public Property Indate As Date?
        <Column("wb_upuser")> Public Property Upuser As String
        <Column("wb_update")> Public Property Update As Date?

        ''' <summary>
        ''' Returns False for Nothing. Otherwise it ANDs a field-by-field string comparison and
        ''' stops at the first mismatch. VB's String = treats Nothing and "" as equal, so a Nothing
        ''' field matches an empty one.
        ''' </summary>
        Public Function IsEqual(womb As ExamWombModel) As Boolean
            If womb Is Nothing Then Return False

            Return Eiauto = womb.Eiauto AndAlso
                    Ymd = womb.Ymd AndAlso
                    Panymd = womb.Panymd AndAlso
                    Place = womb.Place AndAlso
                    Prior = womb.Prior AndAlso
                    Fee = womb.Fee AndAlso
                    Pwd = womb.Pwd AndAlso
                    Gdoctor = womb.Gdoctor AndAlso
                    Gmeonheo = womb.Gmeonheo AndAlso
                    Jdoctor = womb.Jdoctor AndAlso
                    Jmeonheo = womb.Jmeonheo AndAlso
                    Pandoctor = womb.Pandoctor AndAlso
                    Panmeonheo = womb.Panmeonheo AndAlso
                    Panjumin = womb.Panjumin AndAlso
                    Duplicate = womb.Duplicate AndAlso
                    Samplestatus = womb.Samplestatus AndAlso
                    PresenceCell = womb.PresenceCell AndAlso
                    Yujindan = womb.Yujindan AndAlso
                    Yujindantext = womb.Yujindantext AndAlso
                    Psangpi = womb.Psangpi AndAlso
                    Psangpicell = womb.Psangpicell AndAlso
                    Ssangpi = womb.Ssangpi AndAlso
                    Ssangpicell = womb.Ssangpicell AndAlso
                    Sogyeon = womb.Sogyeon AndAlso
                    SogyeonText = womb.SogyeonText AndAlso
                    Jsamplestatus = womb.Jsamplestatus AndAlso
                    Jpresencecell = womb.Jpresencecell AndAlso
                    Jyujindan = womb.Jyujindan AndAlso
                    Jyujindantext = womb.Jyujindantext AndAlso
                    Jpsangpi = womb.Jpsangpi AndAlso
                    Jpsangpicell = womb.Jpsangpicell AndAlso
                    Jssangpi = womb.Jssangpi AndAlso
                    Jssangpicell = womb.Jssangpicell AndAlso
                    Jsogyeon = womb.Jsogyeon AndAlso
                    JsogyeonText = womb.JsogyeonText AndAlso
                    Pangubun = womb.Pangubun AndAlso
                    Pantext = womb.Pantext AndAlso
                    Memo = womb.Memo
        End Function
        ''' <summary>
        ''' The returned instance is whatever DeepCopyClass builds from Me. Its field-by-field
        ''' behaviour depends entirely on that helper.
        ''' </summary>
        Public Function DeepCopy() As ExamWombModel
            Return DeepCopyClass(Of ExamWombModel)(Me)
        End Function

        ''' <summary>
        ''' True when every entry in valueArray equals value, and True for an empty array because
        ''' All holds vacuously. Validate always passes one entry, so CheckAllAndAlso(Yujindan, "2")
        ''' reduces to Yujindan = "2".
        ''' </summary>
        Private Function CheckAllAndAlso(value As String, ParamArray valueArray() As String) As Boolean
            Return valueArray.All(Function(v) v = value)
        End Function

        ''' <summary>
        ''' True when at least one entry equals value. An empty array yields False because Any finds
        ''' no match.
        ''' </summary>
        Private Function CheckAllOrElse(value As String, ParamArray valueArray() As String) As Boolean
            Return valueArray.Any(Function(v) v = value)
        End Function

        ''' <summary>
        ''' value is turned into a string with CStr before the IsEmpty test. The WombEErrorType code
        ''' is converted with CType by its underlying value into the WiEErrorType that the
        ''' CancerException constructor takes.
        ''' </summary>
        Private Sub ThrowCancerIfEmpty(value As Object, type As CancerException.WombEErrorType, message As String)
            If IsEmpty(CStr(value)) Then
                Throw New CancerException(message, CType(type, CancerException.WiEErrorType))
            End If
        End Sub

        ''' <summary>
        ''' Checks stop at the first failure, so the order of calls decides which message the user
        ''' sees. For example, if Fee and Ymd are both empty, only the 상담료 error is raised. Ymd is
        ''' reported only once Fee is filled.
        ''' </summary>
        Public Sub Validate()
            ' Every message is prefixed with this label.
            Dim _type = "자궁경부암"

            ThrowCancerIfEmpty(Fee, CancerException.WombEErrorType.상담료, $"{_type} [상담료]를 확인해주세요.")
            ThrowCancerIfEmpty(Ymd, CancerException.WombEErrorType.검진일자, $"{_type} [검진일자]를 확인해주세요.")
            ThrowCancerIfEmpty(Place, CancerException.WombEErrorType.검진장소, $"{_type} [검진장소]를 확인해주세요.")
            ThrowCancerIfEmpty(Panymd, CancerException.WombEErrorType.판정일자, $"{_type} [판정일자]를 확인해주세요.")
            ThrowCancerIfEmpty(Gdoctor, CancerException.WombEErrorType.검체채취의사이름, $"{_type} [검체채취의사이름]를 확인해주세요.")
            ThrowCancerIfEmpty(Gmeonheo, CancerException.WombEErrorType.검체채취의사면허번호, $"{_type} [검체채취의사면허번호]를 확인해주세요.")
            ThrowCancerIfEmpty(Pandoctor, CancerException.WombEErrorType.판정의사이름, $"{_type} [판정의사이름]를 확인해주세요.")
            ThrowCancerIfEmpty(Panmeonheo, CancerException.WombEErrorType.판정의사면허번호, $"{_type} [판정의사면허번호]를 확인해주세요.")
            ThrowCancerIfEmpty(Panjumin, CancerException.WombEErrorType.판정의사주민번호, $"{_type} [판정의사주민번호]를 확인해주세요.")
            ThrowCancerIfEmpty(Jdoctor, CancerException.WombEErrorType.병리진단의사이름, $"{_type} [병리진단의사이름]를 확인해주세요.")
            ThrowCancerIfEmpty(Jmeonheo, CancerException.WombEErrorType.병리진단의사면허번호, $"{_type} [병리진단의사면허번호]를 확인해주세요.")
            ThrowCancerIfEmpty(Samplestatus, CancerException.WombEErrorType.검체상태, $"{_type} [검체상태]를 확인해주세요.")
            ThrowCancerIfEmpty(PresenceCell, CancerException.WombEErrorType.자궁경부선상피세포, $"{_type} [자궁경부선상피세포]를 확인해주세요.")
            ThrowCancerIfEmpty(Yujindan, CancerException.WombEErrorType.유형별진단, $"{_type} [유형별진단]를 확인해주세요.")
            ' Yujindan "2" makes Psangpi and Ssangpi required. "3" requires only Yujindantext. Any
            ' other non-empty code needs neither.
            If CheckAllAndAlso(Yujindan, "2") Then
                ThrowCancerIfEmpty(Psangpi, CancerException.WombEErrorType.편평상피, $"{_type} [편평상피]를 확인해주세요.")
                ' Psangpicell is demanded only when Psangpi is "1". Any other Psangpi value leaves
                ' Psangpicell optional. The same rule links Ssangpi to Ssangpicell below.
                If CheckAllAndAlso(Psangpi, "1") Then
                    ThrowCancerIfEmpty(Psangpicell, CancerException.WombEErrorType.편평상피세포이상, $"{_type} [편평상피세포이상]를 확인해주세요.")
                End If
                ThrowCancerIfEmpty(Ssangpi, CancerException.WombEErrorType.선상피, $"{_type} [선상피]를 확인해주세요.")
                If CheckAllAndAlso(Ssangpi, "1") Then
                    ThrowCancerIfEmpty(Ssangpicell, CancerException.WombEErrorType.선상피세포이상, $"{_type} [선상피세포이상]를 확인해주세요.")

                End If
            ElseIf CheckAllAndAlso(Yujindan, "3") Then
                ' This branch is reached only for Yujindan "3", so Yujindantext may stay empty for
                ' every other code.
                ThrowCancerIfEmpty(Yujindantext, CancerException.WombEErrorType.유형별진단Text,
                                       $"{_type} [유형별진단Text]를 확인해주세요.")
            End If
            ' Sogyeon is required whatever Yujindan holds. It is checked only after the Yujindan
            ' branch passes.
            ThrowCancerIfEmpty(Sogyeon, CancerException.WombEErrorType.추가소견, $"{_type} [추가소견]를 확인해주세요.")
            ' SogyeonText must be filled only when Sogyeon is "7".
            If CheckAllAndAlso(Sogyeon, "7") Then
                ThrowCancerIfEmpty(SogyeonText, CancerException.WombEErrorType.추가소견Text, $"{_type} [추가소견 내용]를 입력해주세요.")
            End If

            ' Only Duplicate "1" activates the J-prefixed checks, which mirror the block above in
            ' the same order and with the same trigger codes. Any other value, including the
            ' default "0", leaves every J field unchecked.
            If CheckAllAndAlso(Duplicate, "1") Then
                ThrowCancerIfEmpty(Jsamplestatus, CancerException.WombEErrorType.중복검체상태, $"{_type} [(중복)검체상태]를 확인해주세요.")
                ThrowCancerIfEmpty(Jpresencecell, CancerException.WombEErrorType.중복자궁경부선상피세포, $"{_type} [(중복) 자궁경부선상피세포]를 확인해주세요.")
                ThrowCancerIfEmpty(Jyujindan, CancerException.WombEErrorType.중복유형별진단, $"{_type} [(중복) 중복유형별진단]를 확인해주세요.")
                ' As above, Jyujindan "2" requires Jpsangpi and Jssangpi, and "3" requires
                ' Jyujindantext.
                If CheckAllAndAlso(Jyujindan, "2") Then
                    ThrowCancerIfEmpty(Jpsangpi, CancerException.WombEErrorType.중복편평상피, $"{_type} [(중복) 편평상피]를 확인해주세요.")
                    ' Jpsangpicell is demanded only when Jpsangpi is "1".
                    If CheckAllAndAlso(Jpsangpi, "1") Then
                        ThrowCancerIfEmpty(Jpsangpicell, CancerException.WombEErrorType.중복편평상피세포이상, $"{_type} [(중복) 편평상피세포이상]를 확인해주세요.")
                    End If
                    ThrowCancerIfEmpty(Jssangpi, CancerException.WombEErrorType.중복선상피, $"{_type} [(중복) 선상피]를 확인해주세요.")
                    ' Jssangpicell is demanded only when Jssangpi is "1".
                    If CheckAllAndAlso(Jssangpi, "1") Then
                        ThrowCancerIfEmpty(Jssangpicell, CancerException.WombEErrorType.중복선상피세포이상, $"{_type} [(중복) 선상피세포이상]를 확인해주세요.")
                    End If
                ElseIf CheckAllAndAlso(Jyujindan, "3") Then
                    ThrowCancerIfEmpty(Jyujindantext, CancerException.WombEErrorType.중복유형별진단Text,
                                       $"{_type} [(중복) 유형별진단Text]를 확인해주세요.")
                End If
                ' Jsogyeon is required whenever the J block runs. JsogyeonText is added only for
                ' code "7".
                ThrowCancerIfEmpty(Jsogyeon, CancerException.WombEErrorType.중복추가소견, $"{_type} [(중복) 추가소견]를 확인해주세요.")
                If CheckAllAndAlso(Jsogyeon, "7") Then
                    ThrowCancerIfEmpty(JsogyeonText, CancerException.WombEErrorType.중복추가소견Text, $"{_type} [(중복) 추가소견 내용]를 입력해주세요.")
                End If
            End If
            ' Pangubun is checked after the whole J block. A record with Duplicate "1" therefore
            ' reports a missing J field before a missing Pangubun.
            ThrowCancerIfEmpty(Pangubun, CancerException.WombEErrorType.판정구분, $"{_type} [판정내용]를 확인해주세요.")
            ' Pantext becomes required only when Pangubun is "6".
            If CheckAllAndAlso(Pangubun, "6") Then
                ThrowCancerIfEmpty(Pantext, CancerException.WombEErrorType.판정내용, $"{_type} [판정내용]를 확인해주세요.")
            End If
            ' Memo is always required. Because it is the last check, its error appears only when
            ' every earlier check has passed.
            ThrowCancerIfEmpty(Memo, CancerException.WombEErrorType.권고사항, $"{_type} [권고사항]를 확인해주세요.")
        End Sub

    End Class


End Namespace
