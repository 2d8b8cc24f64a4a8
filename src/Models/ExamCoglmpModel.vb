' Maps one row of cl_-prefixed columns to an object holding fifteen string items, a score, an
' evaluation and audit fields, and offers two checks over those values. IsEqual compares only the
' item, score and evaluation content. CheckData reports whether any of the fifteen items is empty.
' Neither method reads Auto, Eiauto or the user and date columns.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamCoglmpModel
    ''' <summary>
    ''' Each Column attribute binds a property to its database column, so renaming a property keeps
    ''' the mapping but changing the attribute string moves it to another column.
    ''' </summary>
    <Column("cl_auto")>
    Public Property Auto As Integer
    <Column("cl_eiauto")>
    Public Property Eiauto As Integer
    <Column("cl_1")>
    Public Property Item1 As String = ""
    <Column("cl_2")>
    Public Property Item2 As String = ""
    <Column("cl_3")>
    Public Property Item3 As String = ""
    <Column("cl_4")>
    Public Property Item4 As String = ""
    <Column("cl_5")>
    Public Property Item5 As String = ""
    <Column("cl_6")>
    Public Property Item6 As String = ""
    <Column("cl_7")>
    Public Property Item7 As String = ""
    <Column("cl_8")>
    Public Property Item8 As String = ""
    <Column("cl_9")>
    Public Property Item9 As String = ""
    <Column("cl_10")>
    Public Property Item10 As String = ""
    <Column("cl_11")>
    Public Property Item11 As String = ""
    <Column("cl_12")>
    Public Property Item12 As String = ""
    <Column("cl_13")>
    Public Property Item13 As String = ""
    <Column("cl_14")>
    Public Property Item14 As String = ""
    <Column("cl_15")>
    Public Property Item15 As String = ""
    <Column("cl_score")>
    Public Property Score As String = ""
    <Column("cl_evaluation")>
    Public Property Evaluation As String = ""
    <Column("cl_inuser")>
    Public Property InUser As String = ""
    <Column("cl_indate")>
    Public Property InDate As Date
    <Column("cl_upuser")>
    Public Property UpUser As String = ""
    <Column("cl_update")>
    Public Property UpdateDate As Date

    ''' <summary>
    ''' Returns False for Nothing, otherwise True only when Item1 to Item15, Score and Evaluation
    ''' all match. The VB string = operator treats Nothing and an empty string as equal, so Nothing
    ''' on one side and "" on the other still counts as a match. Example: two records that differ
    ''' only in Auto and UpdateDate give True.
    ''' </summary>
    Public Function IsEqual(coglmp As ExamCoglmpModel) As Boolean

        If (coglmp Is Nothing) Then Return False

        If (Me.Item1 = coglmp.Item1 AndAlso
            Me.Item2 = coglmp.Item2 AndAlso
            Me.Item3 = coglmp.Item3 AndAlso
            Me.Item4 = coglmp.Item4 AndAlso
            Me.Item5 = coglmp.Item5 AndAlso
            Me.Item6 = coglmp.Item6 AndAlso
            Me.Item7 = coglmp.Item7 AndAlso
            Me.Item8 = coglmp.Item8 AndAlso
            Me.Item9 = coglmp.Item9 AndAlso
            Me.Item10 = coglmp.Item10 AndAlso
            Me.Item11 = coglmp.Item11 AndAlso
            Me.Item12 = coglmp.Item12 AndAlso
            Me.Item13 = coglmp.Item13 AndAlso
            Me.Item14 = coglmp.Item14 AndAlso
            Me.Item15 = coglmp.Item15 AndAlso
            Me.Score = coglmp.Score AndAlso
            Me.Evaluation = coglmp.Evaluation) Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Returns True, not False, when at least one of Item1 to Item15 is empty by
    ''' StringModule.IsEmpty, so a True result flags the record as incomplete. OrElse stops at the
    ''' first empty item. Score and Evaluation are never checked here.
    ''' </summary>
    Public Function CheckData() As Boolean
        Return (StringModule.IsEmpty(Me.Item1) OrElse
                StringModule.IsEmpty(Me.Item2) OrElse
                StringModule.IsEmpty(Me.Item3) OrElse
                StringModule.IsEmpty(Me.Item4) OrElse
                StringModule.IsEmpty(Me.Item5) OrElse
                StringModule.IsEmpty(Me.Item6) OrElse
                StringModule.IsEmpty(Me.Item7) OrElse
                StringModule.IsEmpty(Me.Item8) OrElse
                StringModule.IsEmpty(Me.Item9) OrElse
                StringModule.IsEmpty(Me.Item10) OrElse
                StringModule.IsEmpty(Me.Item11) OrElse
                StringModule.IsEmpty(Me.Item12) OrElse
                StringModule.IsEmpty(Me.Item13) OrElse
                StringModule.IsEmpty(Me.Item14) OrElse
                StringModule.IsEmpty(Me.Item15))
    End Function


End Class
End Namespace
