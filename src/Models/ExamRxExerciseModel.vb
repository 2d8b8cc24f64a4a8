' Holds one exercise prescription row, with each property bound to a database column through the
' Column attribute. String defaults give a new instance "0" flags and empty text. Two methods
' compare the questionnaire answers of two instances field by field. Neither method looks at the
' Auto or Eiauto keys or at the insert and update audit fields, so rows that differ only there
' still match. IsCompare also skips Status and reads its argument unguarded, while IsEqual
' includes Status and returns False for Nothing.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamRxExerciseModel

    ''' <summary>
    ''' Auto and Eiauto are outside both comparisons, so two instances with different keys but the
    ''' same answers compare as matching.
    ''' </summary>
    <Column("rx_auto")>
    Public Property Auto As Integer
    <Column("rx_eiauto")>
    Public Property Eiauto As Integer
    ''' <summary>
    ''' Defaults to "0" and only IsEqual compares it. Two instances with identical answers but
    ''' Status "1" and "0" give True from IsCompare and False from IsEqual.
    ''' </summary>
    <Column("rx_status")>
    Public Property Status As String = "0"

    <Column("rx_1")>
    Public Property ExerciseLevel As String = ""
    ''' <summary>
    ''' The selection fields default to "0" rather than Nothing, so a field never set and one set to
    ''' "0" compare equal in both methods.
    ''' </summary>
    <Column("rx_2_1_1")>
    Public Property FastWalking As String = "0"
    <Column("rx_2_1_2")>
    Public Property Walking As String = "0"
    <Column("rx_2_1_3")>
    Public Property Climbing As String = "0"
    <Column("rx_2_1_4")>
    Public Property Swimming As String = "0"
    <Column("rx_2_1_5")>
    Public Property AquaticExercise As String = "0"
    <Column("rx_2_1_6")>
    Public Property Cycling As String = "0"
    <Column("rx_2_1_7")>
    Public Property Aerobics As String = "0"
    <Column("rx_2_1_8")>
    Public Property Dance As String = "0"
    <Column("rx_2_1_9")>
    Public Property Yoga As String = "0"
    <Column("rx_2_1_10")>
    Public Property StrengthTraining As String = "0"
    <Column("rx_2_1_11")>
    Public Property Other As String = "0"
    ''' <summary>
    ''' Free-text fields default to "". VB string equality treats Nothing and "" as the same value,
    ''' so a text left as Nothing still matches an empty one.
    ''' </summary>
    <Column("rx_2_11kita")>
    Public Property OtherText2_11 As String = ""
    <Column("rx_2_2")>
    Public Property ExerciseTime As String = ""
    <Column("rx_2_2kita")>
    Public Property ExerciseTimeText As String = ""
    <Column("rx_2_3")>
    Public Property ExerciseFrequency As String = ""
    <Column("rx_3_1")>
    Public Property ObesityOverweight As String = "0"
    <Column("rx_3_2")>
    Public Property Stress As String = "0"
    <Column("rx_3_3")>
    Public Property Hypertension As String = "0"
    <Column("rx_3_4")>
    Public Property Diabetes As String = "0"
    <Column("rx_3_5")>
    Public Property HeartDisease As String = "0"
    <Column("rx_3_6")>
    Public Property Stroke As String = "0"
    <Column("rx_3_7")>
    Public Property Dyslipidemia As String = "0"
    <Column("rx_3_8")>
    Public Property Osteoporosis As String = "0"
    <Column("rx_3_9")>
    Public Property JointPainBackPain As String = "0"
    <Column("rx_3_10")>
    Public Property Falls As String = "0"
    <Column("rx_3_11")>
    Public Property Depression As String = "0"
    <Column("rx_3_12")>
    Public Property OtherKita As String = "0"
    <Column("rx_3_12Kita")>
    Public Property OtherText3_12 As String = ""
    <Column("rx_4kita")>
    Public Property OtherText4 As String = ""
    ''' <summary>
    ''' None of the four audit fields is compared by either method, so a record saved again with
    ''' unchanged answers by another user or at another time still matches.
    ''' </summary>
    <Column("rx_inuser")>
    Public Property Inuser As String = ""
    <Column("rx_indate")>
    Public Property Indate As DateTime
    <Column("rx_upuser")>
    Public Property UpUser As String = ""
    <Column("rx_update")>
    Public Property Update As DateTime

    ''' <summary>
    ''' Returns True only when all thirty answer fields match, checking from ExerciseLevel through
    ''' OtherText4 and returning at the first difference. The argument must not be Nothing, because
    ''' its properties are read without a check. String comparison follows the Option Compare
    ''' setting, which is binary and case-sensitive unless changed, so "Yes" and "yes" differ by
    ''' default.
    ''' </summary>
    Public Function IsCompare(rxExercise As ExamRxExerciseModel) As Boolean
        If ExerciseLevel <> rxExercise.ExerciseLevel Then Return False
        If FastWalking <> rxExercise.FastWalking Then Return False
        If Walking <> rxExercise.Walking Then Return False
        If Climbing <> rxExercise.Climbing Then Return False
        If Swimming <> rxExercise.Swimming Then Return False
        If AquaticExercise <> rxExercise.AquaticExercise Then Return False
        If Cycling <> rxExercise.Cycling Then Return False
        If Aerobics <> rxExercise.Aerobics Then Return False
        If Dance <> rxExercise.Dance Then Return False
        If Yoga <> rxExercise.Yoga Then Return False
        If StrengthTraining <> rxExercise.StrengthTraining Then Return False
        If Other <> rxExercise.Other Then Return False
        If OtherText2_11 <> rxExercise.OtherText2_11 Then Return False
        If ExerciseTime <> rxExercise.ExerciseTime Then Return False
        If ExerciseTimeText <> rxExercise.ExerciseTimeText Then Return False
        If ExerciseFrequency <> rxExercise.ExerciseFrequency Then Return False
        If ObesityOverweight <> rxExercise.ObesityOverweight Then Return False
        If Stress <> rxExercise.Stress Then Return False
        If Hypertension <> rxExercise.Hypertension Then Return False
        If Diabetes <> rxExercise.Diabetes Then Return False
        If HeartDisease <> rxExercise.HeartDisease Then Return False
        If Stroke <> rxExercise.Stroke Then Return False
        If Dyslipidemia <> rxExercise.Dyslipidemia Then Return False
        If Osteoporosis <> rxExercise.Osteoporosis Then Return False
        If JointPainBackPain <> rxExercise.JointPainBackPain Then Return False
        If Falls <> rxExercise.Falls Then Return False
        If Depression <> rxExercise.Depression Then Return False
        If OtherKita <> rxExercise.OtherKita Then Return False
        If OtherText3_12 <> rxExercise.OtherText3_12 Then Return False
        If OtherText4 <> rxExercise.OtherText4 Then Return False

        ' Reached only when none of the thirty checks found a difference.
        Return True
    End Function

    ''' <summary>
    ''' Compares the same thirty fields as IsCompare plus Status, as one AndAlso chain that stops
    ''' evaluating at the first mismatch.
    ''' </summary>
    Public Function IsEqual(rxExercise As ExamRxExerciseModel) As Boolean
        ' A missing record never equals an existing one, so callers may pass Nothing without
        ' guarding.
        If rxExercise Is Nothing Then Return False

        Return Status = rxExercise.Status AndAlso
               ExerciseLevel = rxExercise.ExerciseLevel AndAlso
               FastWalking = rxExercise.FastWalking AndAlso
               Walking = rxExercise.Walking AndAlso
               Climbing = rxExercise.Climbing AndAlso
               Swimming = rxExercise.Swimming AndAlso
               AquaticExercise = rxExercise.AquaticExercise AndAlso
               Cycling = rxExercise.Cycling AndAlso
               Aerobics = rxExercise.Aerobics AndAlso
               Dance = rxExercise.Dance AndAlso
               Yoga = rxExercise.Yoga AndAlso
               StrengthTraining = rxExercise.StrengthTraining AndAlso
               Other = rxExercise.Other AndAlso
               OtherText2_11 = rxExercise.OtherText2_11 AndAlso
               ExerciseTime = rxExercise.ExerciseTime AndAlso
               ExerciseTimeText = rxExercise.ExerciseTimeText AndAlso
               ExerciseFrequency = rxExercise.ExerciseFrequency AndAlso
               ObesityOverweight = rxExercise.ObesityOverweight AndAlso
               Stress = rxExercise.Stress AndAlso
               Hypertension = rxExercise.Hypertension AndAlso
               Diabetes = rxExercise.Diabetes AndAlso
               HeartDisease = rxExercise.HeartDisease AndAlso
               Stroke = rxExercise.Stroke AndAlso
               Dyslipidemia = rxExercise.Dyslipidemia AndAlso
               Osteoporosis = rxExercise.Osteoporosis AndAlso
               JointPainBackPain = rxExercise.JointPainBackPain AndAlso
               Falls = rxExercise.Falls AndAlso
               Depression = rxExercise.Depression AndAlso
               OtherKita = rxExercise.OtherKita AndAlso
               OtherText3_12 = rxExercise.OtherText3_12 AndAlso
               OtherText4 = rxExercise.OtherText4
    End Function

End Class
End Namespace
