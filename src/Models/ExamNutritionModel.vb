' Holds one nutrition exam record whose properties map to nu_ prefixed database columns through
' Column attributes, and offers checks over its answers. Eleven item answers, a score, an
' evaluation and nine prescription fields make up the content, while Auto, Eiauto and the insert
' and update user and date fields are bookkeeping that no method reads. IsCompare and IsEqual
' decide whether two records hold the same content, and SaveCheckData, IsEmptyCheck and
' IsDataEmpty test completeness or blankness through the IsEmpty helper. No method changes any
' property.
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema


Namespace Models
Public Class ExamNutritionModel


    <Column("nu_auto")>
    Public Property Auto As Integer
    <Column("nu_eiauto")>
    Public Property Eiauto As Integer
    <Column("nu_1")>
    Public Property Item1 As String = ""
    <Column("nu_2")>
    Public Property Item2 As String = ""
    <Column("nu_3")>
    Public Property Item3 As String = ""
    <Column("nu_4")>
    Public Property Item4 As String = ""
    <Column("nu_5")>
    Public Property Item5 As String = ""
    <Column("nu_6")>
    Public Property Item6 As String = ""
    <Column("nu_7")>
    Public Property Item7 As String = ""
    <Column("nu_8")>
    Public Property Item8 As String = ""
    <Column("nu_9")>
    Public Property Item9 As String = ""
    <Column("nu_10")>
    Public Property Item10 As String = ""
    <Column("nu_11")>
    Public Property Item11 As String = ""
    <Column("nu_score")>
    Public Property Score As String = "0"
    <Column("nu_evaluation")>
    Public Property Evaluation As String = ""
    <Column("nu_presc_advice1")>
    Public Property PrescriptionAdvice1 As String = "0"
    <Column("nu_presc_advice2")>
    Public Property PrescriptionAdvice2 As String = "0"
    <Column("nu_presc_advice3")>
    Public Property PrescriptionAdvice3 As String = "0"
    <Column("nu_presc_restraint1")>
    Public Property PrescriptionRestraint1 As String = "0"
    <Column("nu_presc_restraint2")>
    Public Property PrescriptionRestraint2 As String = "0"
    <Column("nu_presc_restraint3")>
    Public Property PrescriptionRestraint3 As String = "0"
    <Column("nu_presc_good_habits1")>
    Public Property PrescriptionGoodHabits1 As String = "0"
    <Column("nu_presc_good_habits2")>
    Public Property PrescriptionGoodHabits2 As String = "0"
    <Column("nu_presc_linkage")>
    Public Property PrescriptionLinkage As String = "0"
    <Column("nu_inuser")>
    Public Property Inuser As String = ""
    <Column("nu_indate")>
    Public Property Indate As Date
    <Column("nu_upuser")>
    Public Property UpUser As String = ""
    <Column("nu_update")>
    Public Property Update As Date


    ''' <summary>
    ''' Compares the 22 content fields in order and returns False at the first difference. Unlike
    ''' IsEqual it has no Nothing guard, so passing Nothing throws a NullReferenceException on the
    ''' first property read. VB string comparison treats Nothing and "" as equal here.
    ''' </summary>
    Public Function IsCompare(nutrition As ExamNutritionModel) As Boolean

        If Me.Item1 <> nutrition.Item1 Then Return False
        If Me.Item2 <> nutrition.Item2 Then Return False
        If Me.Item3 <> nutrition.Item3 Then Return False
        If Me.Item4 <> nutrition.Item4 Then Return False
        If Me.Item5 <> nutrition.Item5 Then Return False
        If Me.Item6 <> nutrition.Item6 Then Return False
        If Me.Item7 <> nutrition.Item7 Then Return False
        If Me.Item8 <> nutrition.Item8 Then Return False
        If Me.Item9 <> nutrition.Item9 Then Return False
        If Me.Item10 <> nutrition.Item10 Then Return False
        If Me.Item11 <> nutrition.Item11 Then Return False

        If Me.Score <> nutrition.Score Then Return False
        If Me.Evaluation <> nutrition.Evaluation Then Return False
        If Me.PrescriptionAdvice1 <> nutrition.PrescriptionAdvice1 Then Return False
        If Me.PrescriptionAdvice2 <> nutrition.PrescriptionAdvice2 Then Return False
        If Me.PrescriptionAdvice3 <> nutrition.PrescriptionAdvice3 Then Return False
        If Me.PrescriptionRestraint1 <> nutrition.PrescriptionRestraint1 Then Return False
        If Me.PrescriptionRestraint2 <> nutrition.PrescriptionRestraint2 Then Return False
        If Me.PrescriptionRestraint3 <> nutrition.PrescriptionRestraint3 Then Return False
        If Me.PrescriptionGoodHabits1 <> nutrition.PrescriptionGoodHabits1 Then Return False
        If Me.PrescriptionGoodHabits2 <> nutrition.PrescriptionGoodHabits2 Then Return False
        If Me.PrescriptionLinkage <> nutrition.PrescriptionLinkage Then Return False


        Return True
    End Function

    ''' <summary>
    ''' Reads only the record passed in, never Me. It returns False as soon as IsEmpty reports any
    ''' of Item1 to Item11 as empty, and True only when all eleven pass. Score, Evaluation and the
    ''' prescriptions are not consulted.
    ''' </summary>
    Public Function SaveCheckData(nutrition As ExamNutritionModel) As Boolean
        If IsEmpty(nutrition.Item1) Then Return False
        If IsEmpty(nutrition.Item2) Then Return False
        If IsEmpty(nutrition.Item3) Then Return False
        If IsEmpty(nutrition.Item4) Then Return False
        If IsEmpty(nutrition.Item5) Then Return False
        If IsEmpty(nutrition.Item6) Then Return False
        If IsEmpty(nutrition.Item7) Then Return False
        If IsEmpty(nutrition.Item8) Then Return False
        If IsEmpty(nutrition.Item9) Then Return False
        If IsEmpty(nutrition.Item10) Then Return False
        If IsEmpty(nutrition.Item11) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Despite the name, True means nothing checked is empty. It checks Item1 through Item10 plus
    ''' Score and Evaluation of this instance. A single empty value makes it return False, for
    ''' example an otherwise complete record with a blank Evaluation.
    ''' </summary>
    Public Function IsEmptyCheck() As Boolean
        If IsEmpty(Item1) Then Return False
        If IsEmpty(Item2) Then Return False
        If IsEmpty(Item3) Then Return False
        If IsEmpty(Item4) Then Return False
        If IsEmpty(Item5) Then Return False
        If IsEmpty(Item6) Then Return False
        If IsEmpty(Item7) Then Return False
        If IsEmpty(Item8) Then Return False
        If IsEmpty(Item9) Then Return False
        If IsEmpty(Item10) Then Return False
        If IsEmpty(Score) Then Return False
        If IsEmpty(Evaluation) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Returns True only when all eleven items and Evaluation are empty and Score is still exactly
    ''' "0". Prescription fields are ignored, so a record that has only prescriptions set still
    ''' counts as empty. AndAlso stops at the first value that is not blank.
    ''' </summary>
    Public Function IsDataEmpty() As Boolean
        If IsEmpty(Item1) AndAlso
           IsEmpty(Item2) AndAlso
           IsEmpty(Item3) AndAlso
           IsEmpty(Item4) AndAlso
           IsEmpty(Item5) AndAlso
           IsEmpty(Item6) AndAlso
           IsEmpty(Item7) AndAlso
           IsEmpty(Item8) AndAlso
           IsEmpty(Item9) AndAlso
           IsEmpty(Item10) AndAlso
           IsEmpty(Item11) AndAlso
           Score = "0" AndAlso
           IsEmpty(Evaluation) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Checks the same 22 fields as IsCompare but returns False for Nothing instead of throwing.
    ''' The trailing True only ends the AndAlso chain and does not change the result.
    ''' </summary>
    Function IsEqual(nutrition As ExamNutritionModel) As Boolean
        If nutrition Is Nothing Then Return False
        If Item1 = nutrition.Item1 AndAlso
           Item2 = nutrition.Item2 AndAlso
           Item3 = nutrition.Item3 AndAlso
           Item4 = nutrition.Item4 AndAlso
           Item5 = nutrition.Item5 AndAlso
           Item6 = nutrition.Item6 AndAlso
           Item7 = nutrition.Item7 AndAlso
           Item8 = nutrition.Item8 AndAlso
           Item9 = nutrition.Item9 AndAlso
           Item10 = nutrition.Item10 AndAlso
           Item11 = nutrition.Item11 AndAlso
           Score = nutrition.Score AndAlso
           Evaluation = nutrition.Evaluation AndAlso
           PrescriptionAdvice1 = nutrition.PrescriptionAdvice1 AndAlso
           PrescriptionAdvice2 = nutrition.PrescriptionAdvice2 AndAlso
           PrescriptionAdvice3 = nutrition.PrescriptionAdvice3 AndAlso
           PrescriptionRestraint1 = nutrition.PrescriptionRestraint1 AndAlso
           PrescriptionRestraint2 = nutrition.PrescriptionRestraint2 AndAlso
           PrescriptionRestraint3 = nutrition.PrescriptionRestraint3 AndAlso
           PrescriptionGoodHabits1 = nutrition.PrescriptionGoodHabits1 AndAlso
           PrescriptionGoodHabits2 = nutrition.PrescriptionGoodHabits2 AndAlso
           PrescriptionLinkage = nutrition.PrescriptionLinkage AndAlso
           True Then Return True
        Return False
    End Function

End Class
End Namespace
