' Holds a set of exam status flags and codes, each mapped to an es_-prefixed column through the
' Column attribute, and answers threshold questions about them. Most areas pair a Boolean Qn flag
' with a string Pr code that defaults to "0". The lifestyle area also has per-item codes, each
' with an Rx counterpart, plus three doctor strings. The query methods pass the string codes
' through ParseInteger and compare the result with a caller-supplied value, and most of them also
' require the area's Qn flag. IsEqual compares two instances field by field, and
' ConvertStatusValue chooses which code to test from a type code and a sub-code.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamStatusModel
    ''' <summary>
    ''' Auto is left out of IsEqual, so two instances with different Auto values but the same status
    ''' fields count as equal.
    ''' </summary>
    <Column("es_auto")>
    Public Property Auto As Integer
    ''' <summary>
    ''' EiAuto is the first field IsEqual tests, so statuses that belong to different EiAuto values
    ''' never compare equal.
    ''' </summary>
    <Column("es_eiauto")>
    Public Property EiAuto As Integer

    ''' <summary>
    ''' Qn flags start False and Pr codes start "0", so a new instance passes the unflagged checks
    ''' below only for thresholds of at least whatever ParseInteger returns for "0".
    ''' </summary>
    <Column("es_gen_qn")>
    Public Property GeneralQn As Boolean = False
    <Column("es_gen_pr")>
    Public Property GeneralPr As String = "0"
    <Column("es_gen_gumsa")>
    Public Property Gengumsa As Boolean = False

    <Column("es_dep_qn")>
    Public Property DepressQn As Boolean = False
    <Column("es_dep_pr")>
    Public Property DepressPr As String = "0"

    <Column("es_cog_qn")>
    Public Property CoglmpQn As Boolean = False
    <Column("es_cog_pr")>
    Public Property CoglmpPr As String = "0"

    <Column("es_ls_qn")>
    Public Property LifestyleQn As Boolean = False
    <Column("es_ls_pr")>
    Public Property LifestylePr As String = "0"


    ''' <summary>
    ''' Each lifestyle item has a plain code and an Rx code. IsLifeStyleStatus() and the
    ''' Is...Status() helpers read only the plain codes, while IsEqual compares both.
    ''' </summary>
    <Column("es_ls_smoking")>
    Public Property LifestyleSmoking As String = "0"
    <Column("es_ls_rxsmoking")>
    Public Property LifestyleRxSmoking As String = "0"
    <Column("es_ls_alcohol")>
    Public Property LifestyleAlcohol As String = "0"
    <Column("es_ls_rxalcohol")>
    Public Property LifestyleRxAlcohol As String = "0"
    <Column("es_ls_exercise")>
    Public Property LifestyleExercise As String = "0"
    <Column("es_ls_rxexercise")>
    Public Property LifestyleRxExercise As String = "0"
    <Column("es_ls_nutrition")>
    Public Property LifestyleNutrition As String = "0"
    <Column("es_ls_rxnutrition")>
    Public Property LifestyleRxNutrition As String = "0"
    <Column("es_ls_overweight")>
    Public Property LifestyleOverweight As String = "0"
    <Column("es_ls_rxoverweight")>
    Public Property LifestyleRxOverweight As String = "0"

    ''' <summary>
    ''' The doctor strings start as "" rather than Nothing. They are compared in IsEqual but in no
    ''' threshold test.
    ''' </summary>
    <Column("es_ls_doctorname")>
    Public Property LifeStyleDoctorName As String = ""
    <Column("es_ls_doctormeonheo")>
    Public Property LifeStyleDoctorMeonheo As String = ""
    <Column("es_ls_doctorjumin")>
    Public Property LifeStyleDoctorJumin As String = ""


    <Column("es_oral_qn")>
    Public Property OralQn As Boolean = False
    <Column("es_oral_pr")>
    Public Property OralPr As String = "0"
    <Column("es_cancer_qn")>
    Public Property CancerQn As Boolean = False
    <Column("es_cancer_pr")>
    Public Property CancerPr As String = "0"
    <Column("es_wi_joyeong")>
    Public Property WiJoyeong As String = "0"
    <Column("es_wi_naesigyeong")>
    Public Property WiNaesigyeong As String = "0"
    <Column("es_gan_up")>
    Public Property GanUp As String = "0"
    <Column("es_gan_down")>
    Public Property GanDown As String = "0"
    <Column("es_daegang_Bunbyeon")>
    Public Property DaegangBunbyeon As String = "0"
    <Column("es_daegang_naesigyeong")>
    Public Property DaegangNaesigyeong As String = "0"
    <Column("es_yubang")>
    Public Property Yubang As String = "0"
    <Column("es_womb")>
    Public Property Womb As String = "0"
    <Column("es_pye_ct")>
    Public Property PyeCT As String = "0"
    <Column("es_pye_sangdam")>
    Public Property PyeSangdam As String = "0"

    <Column("es_infant_qn")>
    Public Property InfantQn As Boolean = False
    <Column("es_infant_pr")>
    Public Property InfantPr As String = "0"

    ''' <summary>
    ''' Neither the insert and update users nor their timestamps take part in IsEqual, so changing
    ''' only these fields still leaves two instances equal.
    ''' </summary>
    <Column("es_inuser")>
    Public Property Inuser As String = ""
    <Column("es_indate")>
    Public Property Indate As DateTime
    <Column("es_upuser")>
    Public Property UpUser As String = ""
    <Column("es_update")>
    Public Property [Update] As DateTime

    ''' <summary>
    ''' Returns True only when EiAuto and every status, lifestyle and doctor field match. Auto and
    ''' the four audit fields are ignored. String fields use Visual Basic's = operator, so Nothing
    ''' and "" are treated as equal.
    ''' </summary>
    Public Function IsEqual(status As ExamStatusModel) As Boolean
        ' A missing instance never equals an existing one, which keeps the member access below
        ' from failing on Nothing.
        If status Is Nothing Then Return False
        If (Me.EiAuto = status.EiAuto AndAlso
            Me.GeneralQn = status.GeneralQn AndAlso
            Me.GeneralPr = status.GeneralPr AndAlso
            Me.Gengumsa = status.Gengumsa AndAlso
            Me.DepressQn = status.DepressQn AndAlso
            Me.DepressPr = status.DepressPr AndAlso
            Me.CoglmpQn = status.CoglmpQn AndAlso
            Me.CoglmpPr = status.CoglmpPr AndAlso
            Me.LifestyleQn = status.LifestyleQn AndAlso
            Me.LifestylePr = status.LifestylePr AndAlso
            Me.LifestyleSmoking = status.LifestyleSmoking AndAlso
            Me.LifestyleRxSmoking = status.LifestyleRxSmoking AndAlso
            Me.LifestyleAlcohol = status.LifestyleAlcohol AndAlso
            Me.LifestyleRxAlcohol = status.LifestyleRxAlcohol AndAlso
            Me.LifestyleExercise = status.LifestyleExercise AndAlso
            Me.LifestyleRxExercise = status.LifestyleRxExercise AndAlso
            Me.LifestyleNutrition = status.LifestyleNutrition AndAlso
            Me.LifestyleRxNutrition = status.LifestyleRxNutrition AndAlso
            Me.LifestyleOverweight = status.LifestyleOverweight AndAlso
            Me.LifestyleRxOverweight = status.LifestyleRxOverweight AndAlso
            Me.LifeStyleDoctorName = status.LifeStyleDoctorName AndAlso
            Me.LifeStyleDoctorMeonheo = status.LifeStyleDoctorMeonheo AndAlso
            Me.LifeStyleDoctorJumin = status.LifeStyleDoctorJumin AndAlso
            Me.OralQn = status.OralQn AndAlso
            Me.OralPr = status.OralPr AndAlso
            Me.CancerQn = status.CancerQn AndAlso
            Me.CancerPr = status.CancerPr AndAlso
            Me.WiJoyeong = status.WiJoyeong AndAlso
            Me.WiNaesigyeong = status.WiNaesigyeong AndAlso
            Me.GanUp = status.GanUp AndAlso
            Me.GanDown = status.GanDown AndAlso
            Me.DaegangBunbyeon = status.DaegangBunbyeon AndAlso
            Me.DaegangNaesigyeong = status.DaegangNaesigyeong AndAlso
            Me.Yubang = status.Yubang AndAlso
            Me.Womb = status.Womb AndAlso
            Me.PyeCT = status.PyeCT AndAlso
            Me.PyeSangdam = status.PyeSangdam AndAlso
            Me.InfantQn = status.InfantQn AndAlso
            Me.InfantPr = status.InfantPr
            ) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' True only when all five plain lifestyle codes are exactly "0". Any other text, including "
    ''' 0" or "00", makes it False, and the Rx codes and LifestylePr are not consulted.
    ''' </summary>
    Public Function IsLifeStyleStatus() As Boolean
        If Me.LifestyleSmoking = "0" AndAlso
            Me.LifestyleAlcohol = "0" AndAlso
            Me.LifestyleExercise = "0" AndAlso
            Me.LifestyleNutrition = "0" AndAlso
            Me.LifestyleOverweight = "0" Then Return True
        Return False
    End Function
    ''' <summary>
    ''' True when at least one of thirteen codes parses to value or more. OrElse stops at the first
    ''' hit. For example, with value 2, GeneralPr "1" and CancerPr "3", the check stops at CancerPr
    ''' and returns True. DepressPr, CoglmpPr, InfantPr and PyeSangdam are not among the thirteen.
    ''' </summary>
    Public Function IsStatusPr(value As Integer)
        Return ParseInteger(Me.GeneralPr) >= value OrElse
            ParseInteger(Me.LifestylePr) >= value OrElse
            ParseInteger(Me.CancerPr) >= value OrElse
            ParseInteger(Me.WiJoyeong) >= value OrElse
            ParseInteger(Me.WiNaesigyeong) >= value OrElse
            ParseInteger(Me.DaegangBunbyeon) >= value OrElse
            ParseInteger(Me.DaegangNaesigyeong) >= value OrElse
            ParseInteger(Me.Yubang) >= value OrElse
            ParseInteger(Me.GanUp) >= value OrElse
            ParseInteger(Me.GanDown) >= value OrElse
            ParseInteger(Me.Womb) >= value OrElse
            ParseInteger(Me.PyeCT) >= value OrElse
            ParseInteger(Me.OralPr) >= value
    End Function
    ''' <summary>
    ''' Exact-match test across only four codes: GeneralPr, LifestylePr, CancerPr and OralPr. For
    ''' example, with value 1 and OralPr "1", it returns True even when the other three differ.
    ''' </summary>
    Public Function IsStatusPrUn(value As Integer)
        Return ParseInteger(Me.GeneralPr) = value OrElse
            ParseInteger(Me.LifestylePr) = value OrElse
            ParseInteger(Me.CancerPr) = value OrElse
            ParseInteger(Me.OralPr) = value
    End Function
    ''' <summary>
    ''' This overload, unlike the one without a parameter, ignores both LifestyleQn and the per-item
    ''' codes. It only checks that LifestylePr does not exceed value.
    ''' </summary>
    Public Function IsLifeStyleStatus(value As Integer) As Boolean
        If ParseInteger(Me.LifestylePr) <= value Then : Return True : Else : Return False : End If
    End Function

    ''' <summary>
    ''' Needs both conditions: with GeneralQn False the result is False whatever GeneralPr holds.
    ''' With GeneralQn True, GeneralPr "2" and value 3, it returns True.
    ''' </summary>
    Public Function IsGeneralStatus(value As Integer) As Boolean
        If Me.GeneralQn AndAlso
            ParseInteger(Me.GeneralPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' The same comparison as IsGeneralStatus without the GeneralQn gate, so it can be True for an
    ''' area whose flag is off.
    ''' </summary>
    Public Function IsGeneralStatusPr(value As Integer) As Boolean
        If ParseInteger(Me.GeneralPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Performs the same less-than-or-equal test as IsGeneralStatusPr, so for GeneralPr "1" and
    ''' value 2 both return True.
    ''' </summary>
    Public Function IsEqualGeneralStatusPr(value As Integer) As Boolean
        If ParseInteger(Me.GeneralPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The cancer-area checks from here down to IsPyeStatus are all gated by CancerQn. When that
    ''' flag is False, every one of them returns False regardless of its codes.
    ''' </summary>
    Public Function IsCancerStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.CancerPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True if either of the two codes is within value. For example, WiJoyeong "5", WiNaesigyeong
    ''' "1" and value 2 give True. Use the two methods below to test one code alone.
    ''' </summary>
    Public Function IsWiStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            (ParseInteger(Me.WiJoyeong) <= value OrElse
            ParseInteger(Me.WiNaesigyeong) <= value) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsWiJoyeongStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.WiJoyeong) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsWiNaesigyeongStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.WiNaesigyeong) <= value Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses the same either-code rule as IsWiStatus, applied to DaegangBunbyeon and
    ''' DaegangNaesigyeong.
    ''' </summary>
    Public Function IsDaegangStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            (ParseInteger(Me.DaegangBunbyeon) <= value OrElse
            ParseInteger(Me.DaegangNaesigyeong) <= value) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsDaegangBunbyeonStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.DaegangBunbyeon) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsDaegangNaesigyeongStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.DaegangNaesigyeong) <= value Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses the same either-code rule, applied to GanUp and GanDown, with the single-code versions
    ''' below.
    ''' </summary>
    Public Function IsGanStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            (ParseInteger(Me.GanUp) <= value OrElse
            ParseInteger(Me.GanDown) <= value) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsGanUpStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.GanUp) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsGanDownStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.GanDown) <= value Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function IsYubangStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.Yubang) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function IsWombStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.Womb) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Only PyeCT is compared; PyeSangdam does not affect the result.
    ''' </summary>
    Public Function IsPyeStatus(value As Integer) As Boolean
        If Me.CancerQn AndAlso
            ParseInteger(Me.PyeCT) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Gated by OralQn rather than CancerQn, even though OralPr also appears in the cancer-free
    ''' checks IsStatusPr and IsStatusPrUn.
    ''' </summary>
    Public Function IsOralStatus(value As Integer) As Boolean
        If Me.OralQn AndAlso
            ParseInteger(Me.OralPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' InfantPr is consulted only here and in ConvertStatusValue's neighbours; no other threshold
    ''' method reads it.
    ''' </summary>
    Public Function IsInfantStatus(value As Integer) As Boolean
        If Me.InfantQn AndAlso
            ParseInteger(Me.InfantPr) <= value Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' The five lifestyle helpers test for the exact string "1", so codes such as "2" give False
    ''' even though they are not "0" either.
    ''' </summary>
    Public Function IsSmokingStatus() As Boolean
        Return Me.LifestyleSmoking = "1"
    End Function
    Public Function IsAlcoholStatus() As Boolean
        Return Me.LifestyleAlcohol = "1"
    End Function
    Public Function IsExerciseStatus() As Boolean
        Return Me.LifestyleExercise = "1"
    End Function
    Public Function IsNutritionStatus() As Boolean
        Return Me.LifestyleNutrition = "1"
    End Function
    Public Function IsOverweightStatus() As Boolean
        Return Me.LifestyleOverweight = "1"
    End Function

    ''' <summary>
    ''' Maps the type code to one field and returns whether that field parses to exactly value. For
    ''' example, ("d1", 2, "04") upper-cases to D1 and, with sub-code "04", compares WiJoyeong,
    ''' returning True when WiJoyeong is "2". Codes that are not listed return False.
    ''' </summary>
    Public Function ConvertStatusValue(yuhyung As String, value As Integer, sebu As String) As Boolean
        ' UCase makes the match case-insensitive for yuhyung. The sebu comparisons below are
        ' exact.
        Select Case UCase(yuhyung)
            Case "A0", "A5"
                If ParseInteger(Me.GeneralPr) <> value Then Return False
                Return True
            Case "C1"
                If ParseInteger(Me.OralPr) <> value Then Return False
                Return True
            Case "B0"

            ' Sub-code "04" selects WiJoyeong. Any other sub-code, including Nothing, falls back
            ' to WiNaesigyeong.
            Case "D1"
                If sebu = "04" Then
                    If ParseInteger(Me.WiJoyeong) <> value Then Return False
                    Return True
                End If
                If ParseInteger(Me.WiNaesigyeong) <> value Then Return False
                Return True
            Case "D2"
                ' Sub-code "05" selects DaegangBunbyeon. Any other sub-code falls back to
                ' DaegangNaesigyeong.
                If sebu = "05" Then
                    If ParseInteger(Me.DaegangBunbyeon) <> value Then Return False
                    Return True
                End If
                If ParseInteger(Me.DaegangNaesigyeong) <> value Then Return False
                Return True
            Case "D3"
                If ParseInteger(Me.Yubang) <> value Then Return False
                Return True
            Case "D4"
                If ParseInteger(Me.GanUp) <> value Then Return False
                Return True
            Case "D5"
                If ParseInteger(Me.Womb) <> value Then Return False
                Return True
            Case "D6"
                If ParseInteger(Me.GanDown) <> value Then Return False
                Return True
            Case "D7"
                If ParseInteger(Me.PyeCT) <> value Then Return False
                Return True
            Case "E1"

            Case "E2"
            Case "E3"
            Case "E4"
            Case "E5"
            Case "E6"
            Case "E7"
            Case "F1"
            Case "F2"
            Case "F3"
            Case "F4"

            Case "P1"
            Case "Q1"
            Case "R1"
            ' Visual Basic cases do not fall through, so only ZZ compares LifestylePr. The cases
            ' with no statements above it end at the final Return False.
            Case "ZZ"
                If ParseInteger(Me.LifestylePr) = value Then Return True
        End Select
        ' Reached by unlisted codes, by the cases with no statements, and by ZZ when LifestylePr
        ' does not parse to value.
        Return False
    End Function
End Class
End Namespace
