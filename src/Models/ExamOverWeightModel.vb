' Holds one over-weight exam record, with each property mapped to an "ow_" column through the
' Column attribute. The instance methods do two jobs. IsCompare and IsEqual check whether the
' answer fields match another record. SaveCheckData, IsEmptyCheck and IsDataEmpty decide whether
' the answers are complete or blank. The key, link, user and date columns are never compared or
' checked, so audit changes alone do not count as a content change.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    Public Class ExamOverWeightModel
        <Column("ow_auto")>
        Public Property Auto As Integer
        <Column("ow_eiauto")>
        Public Property Eiauto As Integer
        <Column("ow_1")>
        Public Property Item1 As String = ""
        <Column("ow_2")>
        Public Property Item2 As String = ""
        <Column("ow_3")>
        Public Property Item3 As String = ""
        <Column("ow_evaluation")>
        Public Property Evaluation As String = ""
        ''' <summary>
        ''' The seven prescription fields start as "0" rather than "", and none of the emptiness
        ''' checks look at them.
        ''' </summary>
        <Column("ow_presc1")>
        Public Property Prescription1 As String = "0"
        <Column("ow_presc2")>
        Public Property Prescription2 As String = "0"
        <Column("ow_presc3")>
        Public Property Prescription3 As String = "0"
        <Column("ow_presc4")>
        Public Property Prescription4 As String = "0"
        <Column("ow_presc5")>
        Public Property Prescription5 As String = "0"
        <Column("ow_presc6")>
        Public Property Prescription6 As String = "0"
        <Column("ow_presc7")>
        Public Property Prescription7 As String = "0"
        <Column("ow_inuser")>
        Public Property Inuser As String = ""
        <Column("ow_indate")>
        Public Property Indate As Date
        <Column("ow_upuser")>
        Public Property UpUser As String = ""
        <Column("ow_update")>
        Public Property Update As Date
        ''' <summary>
        ''' Returns False at the first differing field among Item1–Item3, Evaluation and
        ''' Prescription1–Prescription7. Under VB string comparison a Nothing string equals "", so a
        ''' null field and a blank field count as the same.
        ''' </summary>
        Public Function IsCompare(overWeight As ExamOverWeightModel) As Boolean
            If Me.Item1 <> overWeight.Item1 Then Return False
            If Me.Item2 <> overWeight.Item2 Then Return False
            If Me.Item3 <> overWeight.Item3 Then Return False
            If Me.Evaluation <> overWeight.Evaluation Then Return False
            If Me.Prescription1 <> overWeight.Prescription1 Then Return False
            If Me.Prescription2 <> overWeight.Prescription2 Then Return False
            If Me.Prescription3 <> overWeight.Prescription3 Then Return False
            If Me.Prescription4 <> overWeight.Prescription4 Then Return False
            If Me.Prescription5 <> overWeight.Prescription5 Then Return False
            If Me.Prescription6 <> overWeight.Prescription6 Then Return False
            If Me.Prescription7 <> overWeight.Prescription7 Then Return False
            Return True
        End Function
        ''' <summary>
        ''' Validates the record passed in, not this instance: it returns False if Item1, Item2 or
        ''' Item3 is empty. Evaluation and the prescriptions are not required, so Item1="A",
        ''' Item2="B", Item3="C" with a blank Evaluation still returns True.
        ''' </summary>
        Public Function SaveCheckData(overWeight As ExamOverWeightModel) As Boolean

            If StringModule.IsEmpty(overWeight.Item1) Then
                Return False
            ElseIf StringModule.IsEmpty(overWeight.Item2) Then
                Return False
            ElseIf StringModule.IsEmpty(overWeight.Item3) Then
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Returns True only when Item1, Item2, Item3 and Evaluation of this instance are all
        ''' non-empty, and False as soon as one is empty.
        ''' </summary>
        Public Function IsEmptyCheck() As Boolean
            If StringModule.IsEmpty(Item1) Then
                Return False
            ElseIf StringModule.IsEmpty(Item2) Then
                Return False
            ElseIf StringModule.IsEmpty(Item3) Then
                Return False
            ElseIf StringModule.IsEmpty(Evaluation) Then
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' True only when all four answer fields are empty. Prescriptions are ignored, so a record
        ''' with only Prescription1="1" still counts as empty.
        ''' </summary>
        Public Function IsDataEmpty() As Boolean
            Return StringModule.IsEmpty(Item1) AndAlso
                   StringModule.IsEmpty(Item2) AndAlso
                   StringModule.IsEmpty(Item3) AndAlso
                   StringModule.IsEmpty(Evaluation)
        End Function
        ''' <summary>
        ''' Compares the same eleven fields as IsCompare, but a Nothing argument returns False
        ''' instead of being dereferenced.
        ''' </summary>
        Public Function IsEqual(overWeight As ExamOverWeightModel) As Boolean
            If overWeight Is Nothing Then Return False

            Return Item1 = overWeight.Item1 AndAlso
                   Item2 = overWeight.Item2 AndAlso
                   Item3 = overWeight.Item3 AndAlso
                   Evaluation = overWeight.Evaluation AndAlso
                   Prescription1 = overWeight.Prescription1 AndAlso
                   Prescription2 = overWeight.Prescription2 AndAlso
                   Prescription3 = overWeight.Prescription3 AndAlso
                   Prescription4 = overWeight.Prescription4 AndAlso
                   Prescription5 = overWeight.Prescription5 AndAlso
                   Prescription6 = overWeight.Prescription6 AndAlso
                   Prescription7 = overWeight.Prescription7
        End Function
    End Class
End Namespace
