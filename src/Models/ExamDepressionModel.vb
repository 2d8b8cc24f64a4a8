' Maps one dp_ row: two integer keys, nine item answers plus an item 9 result, score, evaluation,
' guide status and audit fields. IsEqual compares only the answer and result content. CheckData
' tells whether any answer is still blank. A caller can use IsEqual to decide whether anything
' worth saving changed, and CheckData to find incomplete input, without the keys or audit stamps
' affecting either check.
Imports ConvenientLib
Imports System.ComponentModel.DataAnnotations.Schema
Namespace Models
Public Class ExamDepressionModel
    ''' <summary>
    ''' Auto and Eiauto stay 0 until set. The DateTime fields start at DateTime.MinValue because
    ''' they have no initializer.
    ''' </summary>
    <Column("dp_auto")> Property Auto As Integer
    <Column("dp_eiauto")> Property Eiauto As Integer
    <Column("dp_1")> Property Item1 As String = "" 'dp_1
    <Column("dp_2")> Property Item2 As String = ""
    <Column("dp_3")> Property Item3 As String = ""
    <Column("dp_4")> Property Item4 As String = ""
    <Column("dp_5")> Property Item5 As String = ""
    <Column("dp_6")> Property Item6 As String = ""
    <Column("dp_7")> Property Item7 As String = ""
    <Column("dp_8")> Property Item8 As String = ""
    <Column("dp_9")> Property Item9 As String = ""
    <Column("dp_9_result")> Property Item9Result As String = ""
    <Column("dp_score")> Property Score As String = ""
    <Column("dp_evaluation")> Property Evaluation As String = ""
    <Column("dp_guidestatus")> Property GuideStatus As String = ""
    <Column("dp_inuser")> Property InUser As String = ""
    <Column("dp_indate")> Property InDate As DateTime
    <Column("dp_upuser")> Property UpUser As String = ""
    <Column("dp_update")> Property UpDate As DateTime

    ''' <summary>
    ''' Leaves out Auto, Eiauto, InUser, InDate, UpUser and UpDate, so a reloaded row that differs
    ''' only in keys or audit stamps still counts as equal. AndAlso stops at the first mismatch.
    ''' </summary>
    Public Function IsEqual(depression As ExamDepressionModel) As Boolean
        If depression Is Nothing Then Return False
        Return Item1 = depression.Item1 AndAlso
                    Item2 = depression.Item2 AndAlso
                    Item3 = depression.Item3 AndAlso
                    Item4 = depression.Item4 AndAlso
                    Item5 = depression.Item5 AndAlso
                    Item6 = depression.Item6 AndAlso
                    Item7 = depression.Item7 AndAlso
                    Item8 = depression.Item8 AndAlso
                    Item9 = depression.Item9 AndAlso
                    Item9Result = depression.Item9Result AndAlso
                    Score = depression.Score AndAlso
                    Evaluation = depression.Evaluation AndAlso
                    GuideStatus = depression.GuideStatus
    End Function


    ''' <summary>
    ''' Returns True when any of the ten fields Item1 through Item9Result is empty by
    ''' StringModule.IsEmpty, so True means incomplete. For example, with Item4 blank it returns
    ''' True without checking Item5 onward. Score, Evaluation and GuideStatus are not checked.
    ''' </summary>
    Public Function CheckData() As Boolean
        Return StringModule.IsEmpty(Item1) OrElse
                    StringModule.IsEmpty(Item2) OrElse
                    StringModule.IsEmpty(Item3) OrElse
                    StringModule.IsEmpty(Item4) OrElse
                    StringModule.IsEmpty(Item5) OrElse
                    StringModule.IsEmpty(Item6) OrElse
                    StringModule.IsEmpty(Item7) OrElse
                    StringModule.IsEmpty(Item8) OrElse
                    StringModule.IsEmpty(Item9) OrElse
                    StringModule.IsEmpty(Item9Result)
    End Function
End Class
End Namespace
