' Holds one smoking exam record: eight item answers, a score, an evaluation, a Nicdep value and a
' Presc value, with each property mapped to an "sk_" column. IsCompare and IsEqual compare content
' fields only and skip the key, link, user and date columns. SaveCheckData and IsEmptyCheck test
' completeness, both through StringModule.IsEmpty, with SaveCheckData going through the private
' IsEmpties helper. IsDataEmpty tests whether the record is blank and treats the default Score "0"
' as blank. Each check uses its own set of required fields, so changing one does not change the
' others.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    Public Class ExamSmokingModel
        <Column("sk_auto")>
        Public Property Auto As Integer
        <Column("sk_eiauto")>
        Public Property Eiauto As Integer
        <Column("sk_1")>
        Public Property Item1 As String = ""
        <Column("sk_2")>
        Public Property Item2 As String = ""
        <Column("sk_3")>
        Public Property Item3 As String = ""
        <Column("sk_4")>
        Public Property Item4 As String = ""
        <Column("sk_5")>
        Public Property Item5 As String = ""
        <Column("sk_6")>
        Public Property Item6 As String = ""
        <Column("sk_7")>
        Public Property Item7 As String = ""
        <Column("sk_8")>
        Public Property Item8 As String = ""
        ''' <summary>
        ''' Score is stored as text and defaults to "0". IsDataEmpty relies on this exact string to
        ''' treat an untouched record as blank.
        ''' </summary>
        <Column("sk_score")>
        Public Property Score As String = "0"
        <Column("sk_evaluation")>
        Public Property Evaluation As String = ""
        <Column("sk_nicdep")>
        Public Property Nicdep As String = ""
        <Column("sk_presc")>
        Public Property Presc As String = ""
        <Column("sk_inuser")>
        Public Property Inuser As String = ""
        <Column("sk_indate")>
        Public Property Indate As Date
        <Column("sk_upuser")>
        Public Property UpUser As String = ""
        <Column("sk_update")>
        Public Property Update As Date
        ''' <summary>
        ''' Returns False at the first mismatch across the eight items, Score, Evaluation, Nicdep
        ''' and Presc. Score is compared as text, so "05" and "5" differ.
        ''' </summary>
        Public Function IsCompare(smoking As ExamSmokingModel) As Boolean
            If Me.Item1 <> smoking.Item1 Then Return False
            If Me.Item2 <> smoking.Item2 Then Return False
            If Me.Item3 <> smoking.Item3 Then Return False
            If Me.Item4 <> smoking.Item4 Then Return False
            If Me.Item5 <> smoking.Item5 Then Return False
            If Me.Item6 <> smoking.Item6 Then Return False
            If Me.Item7 <> smoking.Item7 Then Return False
            If Me.Item8 <> smoking.Item8 Then Return False
            If Me.Score <> smoking.Score Then Return False
            If Me.Evaluation <> smoking.Evaluation Then Return False
            If Me.Nicdep <> smoking.Nicdep Then Return False
            If Me.Presc <> smoking.Presc Then Return False
            Return True
        End Function
        ''' <summary>
        ''' Returns True as soon as any argument is reported empty by StringModule.IsEmpty. With no
        ''' arguments the loop does not run and the result is False.
        ''' </summary>
        Private Function IsEmpties(ParamArray inputs As String()) As Boolean
            For Each inp In inputs
                If StringModule.IsEmpty(inp) Then Return True
            Next
            Return False
        End Function
        ''' <summary>
        ''' Checks only the eight item answers of the record passed in, not this instance. Score,
        ''' Evaluation, Nicdep and Presc may be blank and the result is still True.
        ''' </summary>
        Public Function SaveCheckData(smoking As ExamSmokingModel) As Boolean
            If IsEmpties(smoking.Item1, smoking.Item2, smoking.Item3, smoking.Item4, smoking.Item5, smoking.Item6, smoking.Item7, smoking.Item8) Then
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Stricter than SaveCheckData: all eight items plus Score, Evaluation, Nicdep and Presc of
        ''' this instance must be non-empty for a True result.
        ''' </summary>
        Public Function IsEmptyCheck() As Boolean
            If StringModule.IsEmpty(Item1) Then
                Return False
            ElseIf StringModule.IsEmpty(Item2) Then
                Return False
            ElseIf StringModule.IsEmpty(Item3) Then
                Return False
            ElseIf StringModule.IsEmpty(Item4) Then
                Return False
            ElseIf StringModule.IsEmpty(Item5) Then
                Return False
            ElseIf StringModule.IsEmpty(Item6) Then
                Return False
            ElseIf StringModule.IsEmpty(Item7) Then
                Return False
            ElseIf StringModule.IsEmpty(Item8) Then
                Return False
            ElseIf StringModule.IsEmpty(Score) Then
                Return False
            ElseIf StringModule.IsEmpty(Evaluation) Then
                Return False
            ElseIf StringModule.IsEmpty(Nicdep) Then
                Return False
            ElseIf StringModule.IsEmpty(Presc) Then
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' True only when every field is at its blank state. For example, all items empty with
        ''' Score "0" gives True, but the same record with Score "3" gives False. A Score of "" is
        ''' not "0", so it also makes the result False.
        ''' </summary>
        Public Function IsDataEmpty() As Boolean
            Return StringModule.IsEmpty(Item1) AndAlso
                   StringModule.IsEmpty(Item2) AndAlso
                   StringModule.IsEmpty(Item3) AndAlso
                   StringModule.IsEmpty(Item4) AndAlso
                   StringModule.IsEmpty(Item5) AndAlso
                   StringModule.IsEmpty(Item6) AndAlso
                   StringModule.IsEmpty(Item7) AndAlso
                   StringModule.IsEmpty(Item8) AndAlso
                   Score = "0" AndAlso
                   StringModule.IsEmpty(Evaluation) AndAlso
                   StringModule.IsEmpty(Nicdep) AndAlso
                   StringModule.IsEmpty(Presc)
        End Function
        ''' <summary>
        ''' Uses the same twelve-field comparison as IsCompare but returns False for a Nothing
        ''' argument. All conditions are joined with AndAlso, so evaluation stops at the first
        ''' mismatch.
        ''' </summary>
        Public Function IsEqual(smoking As ExamSmokingModel) As Boolean
            If smoking Is Nothing Then Return False

            Return Item1 = smoking.Item1 AndAlso
                   Item2 = smoking.Item2 AndAlso
                   Item3 = smoking.Item3 AndAlso
                   Item4 = smoking.Item4 AndAlso
                   Item5 = smoking.Item5 AndAlso
                   Item6 = smoking.Item6 AndAlso
                   Item7 = smoking.Item7 AndAlso
                   Item8 = smoking.Item8 AndAlso
                   Score = smoking.Score AndAlso
                   Evaluation = smoking.Evaluation AndAlso
                   Nicdep = smoking.Nicdep AndAlso
                   Presc = smoking.Presc
        End Function
    End Class
End Namespace
