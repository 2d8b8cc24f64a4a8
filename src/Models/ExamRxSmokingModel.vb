' Maps one smoking-related row of rx_-prefixed columns: a status, three answer fields, a set of
' option flags that default to "0" with free-text companions, and audit fields. IsCompare checks
' the content fields one at a time and leaves Status out. IsEqual returns False for Nothing and
' also requires Status to match. Neither method looks at Auto, Eiauto or the user and date
' columns, so records that differ only in those compare as equal.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamRxSmokingModel
    <Column("rx_auto")>
    Public Property Auto As Integer
    <Column("rx_eiauto")>
    Public Property Eiauto As Integer
    ''' <summary>
    ''' Status starts as "0" and is the only field that IsEqual checks and IsCompare does not.
    ''' </summary>
    <Column("rx_status")>
    Public Property Status As String = "0"
    <Column("rx_1")>
    Public Property Smoking As String = ""
    <Column("rx_2")>
    Public Property NicotineDependence As String = ""
    <Column("rx_3")>
    Public Property SmokingCessationPlan As String = ""
    ''' <summary>
    ''' Option flags are strings that default to "0". Both comparisons use plain string equality, so
    ''' "0", "" and "00" all count as different values.
    ''' </summary>
    <Column("rx_4_1")>
    Public Property CounselingAndEducation As String = "0"
    <Column("rx_4_2")>
    Public Property MedicationPrescription As String = "0"
    ''' <summary>
    ''' The three drug columns sit under rx_4_2 by name, but nothing here ties them to
    ''' MedicationPrescription. Each is compared on its own.
    ''' </summary>
    <Column("rx_4_2_1")>
    Public Property NicotineReplacementTherapy As String = "0"
    <Column("rx_4_2_2")>
    Public Property Bupropion As String = "0"
    <Column("rx_4_2_3")>
    Public Property Varenicline As String = "0"
    <Column("rx_4_3")>
    Public Property SmokingProgram As String = "0"
    <Column("rx_4_4")>
    Public Property SmokingDocument As String = "0"
    <Column("rx_4_5")>
    Public Property Other As String = "0"
    ''' <summary>
    ''' OtherText pairs with the Other flag by column name. It is compared even when Other is "0",
    ''' so leftover text alone makes two records differ.
    ''' </summary>
    <Column("rx_4_5kita")>
    Public Property OtherText As String = ""
    <Column("rx_5_1")>
    Public Property SufficientWater As String = "0"
    <Column("rx_5_2")>
    Public Property Snack As String = "0"
    <Column("rx_5_3")>
    Public Property BathShower As String = "0"
    <Column("rx_5_4")>
    Public Property Meditation As String = "0"
    <Column("rx_5_5")>
    Public Property Walking As String = "0"
    <Column("rx_5_6")>
    Public Property Other2 As String = "0"
    <Column("rx_5_6kita")>
    Public Property OtherText2 As String = ""
    ''' <summary>
    ''' OtherText3 has no flag of its own and is compared as plain text in both methods.
    ''' </summary>
    <Column("rx_6kita")>
    Public Property OtherText3 As String = ""
    <Column("rx_inuser")>
    Public Property Inuser As String = ""
    <Column("rx_indate")>
    Public Property Indate As Date
    <Column("rx_upuser")>
    Public Property UpUser As String = ""
    <Column("rx_update")>
    Public Property Update As Date

    ''' <summary>
    ''' Walks the content fields in declaration order and returns False at the first mismatch.
    ''' Example: two records equal in every field except Status ("0" against "1") give True here but
    ''' False from IsEqual.
    ''' </summary>
    Public Function IsCompare(
            rxSmoking As ExamRxSmokingModel) As Boolean

        If Me.Smoking <> rxSmoking.Smoking Then Return False
        If Me.NicotineDependence <> rxSmoking.NicotineDependence Then Return False
        If Me.SmokingCessationPlan <> rxSmoking.SmokingCessationPlan Then Return False
        If Me.CounselingAndEducation <> rxSmoking.CounselingAndEducation Then Return False
        If Me.MedicationPrescription <> rxSmoking.MedicationPrescription Then Return False
        If Me.NicotineReplacementTherapy <> rxSmoking.NicotineReplacementTherapy Then Return False
        If Me.Bupropion <> rxSmoking.Bupropion Then Return False
        If Me.Varenicline <> rxSmoking.Varenicline Then Return False
        If Me.SmokingProgram <> rxSmoking.SmokingProgram Then Return False
        If Me.SmokingDocument <> rxSmoking.SmokingDocument Then Return False
        If Me.Other <> rxSmoking.Other Then Return False
        If Me.OtherText <> rxSmoking.OtherText Then Return False
        If Me.SufficientWater <> rxSmoking.SufficientWater Then Return False
        If Me.Snack <> rxSmoking.Snack Then Return False
        If Me.BathShower <> rxSmoking.BathShower Then Return False
        If Me.Meditation <> rxSmoking.Meditation Then Return False
        If Me.Walking <> rxSmoking.Walking Then Return False
        If Me.Other2 <> rxSmoking.Other2 Then Return False
        If Me.OtherText2 <> rxSmoking.OtherText2 Then Return False
        If Me.OtherText3 <> rxSmoking.OtherText3 Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Returns False for Nothing, then requires Status and every content field to match in one
    ''' AndAlso chain, which stops evaluating at the first difference.
    ''' </summary>
    Public Function IsEqual(
        rxSmoking As ExamRxSmokingModel) As Boolean

        If rxSmoking Is Nothing Then Return False

        If Me.Status = rxSmoking.Status AndAlso
           Me.Smoking = rxSmoking.Smoking AndAlso
           Me.NicotineDependence = rxSmoking.NicotineDependence AndAlso
           Me.SmokingCessationPlan = rxSmoking.SmokingCessationPlan AndAlso
           Me.CounselingAndEducation = rxSmoking.CounselingAndEducation AndAlso
           Me.MedicationPrescription = rxSmoking.MedicationPrescription AndAlso
           Me.NicotineReplacementTherapy = rxSmoking.NicotineReplacementTherapy AndAlso
           Me.Bupropion = rxSmoking.Bupropion AndAlso
           Me.Varenicline = rxSmoking.Varenicline AndAlso
           Me.SmokingProgram = rxSmoking.SmokingProgram AndAlso
           Me.SmokingDocument = rxSmoking.SmokingDocument AndAlso
           Me.Other = rxSmoking.Other AndAlso
           Me.OtherText = rxSmoking.OtherText AndAlso
           Me.SufficientWater = rxSmoking.SufficientWater AndAlso
           Me.Snack = rxSmoking.Snack AndAlso
           Me.BathShower = rxSmoking.BathShower AndAlso
           Me.Meditation = rxSmoking.Meditation AndAlso
           Me.Walking = rxSmoking.Walking AndAlso
           Me.Other2 = rxSmoking.Other2 AndAlso
           Me.OtherText2 = rxSmoking.OtherText2 AndAlso
           Me.OtherText3 = rxSmoking.OtherText3 Then
            Return True
        End If

        Return False

    End Function

End Class
End Namespace
