' Maps one record of rx_-prefixed columns onto a class through Column attributes, with numbered
' string flags defaulting to "0" and free-text fields defaulting to empty. Two methods compare the
' editable content with another instance field by field and return False at the first mismatch.
' IsEqual also checks Status and accepts a Nothing argument, while IsCompare does neither. Neither
' method looks at Auto, Eiauto or the inuser, indate, upuser and update audit columns, so two
' records that differ only in those still count as matching.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamRxNutritionModel
    <Column("rx_auto")>
    Public Property Auto As Integer

    <Column("rx_eiauto")>
    Public Property Eiauto As Integer

    ''' <summary>
    ''' Starts as "0" like the flag columns, so two freshly built instances compare equal under
    ''' IsEqual.
    ''' </summary>
    <Column("rx_status")>
    Public Property Status As String = "0"

    '-------------1
    <Column("rx_1")>
    Public Property Item1 As String = ""
    ''' <summary>
    ''' Ten check values are kept as strings rather than Boolean, and the methods below compare them
    ''' as plain strings, so "0" and "" count as different values.
    ''' </summary>
    <Column("rx_2_1")>
    Public Property Item2_1 As String = "0"   'チェック
    <Column("rx_2_2")>
    Public Property Item2_2 As String = "0"   'チェック
    <Column("rx_2_3")>
    Public Property Item2_3 As String = "0"   'チェック
    <Column("rx_2_4")>
    Public Property Item2_4 As String = "0"   'チェック
    <Column("rx_2_5")>
    Public Property Item2_5 As String = "0"   'チェック
    <Column("rx_2_6")>
    Public Property Item2_6 As String = "0"   'チェック
    <Column("rx_2_7")>
    Public Property Item2_7 As String = "0"   'チェック
    <Column("rx_2_8")>
    Public Property Item2_8 As String = "0"   'チェック
    <Column("rx_2_9")>
    Public Property Item2_9 As String = "0"   'チェック
    <Column("rx_2_10")>
    Public Property Item2_10 As String = "0"   'チェック

    <Column("rx_3_1")>
    Public Property Disease1 As String = "0"
    <Column("rx_3_2")>
    Public Property Disease2 As String = "0"
    <Column("rx_3_3")>
    Public Property Disease3 As String = "0"
    <Column("rx_3_4")>
    Public Property Disease4 As String = "0"
    <Column("rx_3_5")>
    Public Property Disease5 As String = "0"
    <Column("rx_3_6")>
    Public Property Disease6 As String = "0"
    <Column("rx_3_7")>
    Public Property Disease7 As String = "0"
    <Column("rx_3_8")>
    Public Property Disease8 As String = "0"
    <Column("rx_3_9")>
    Public Property Disease9 As String = "0"
    <Column("rx_3_10")>
    Public Property Disease10 As String = "0"
    ''' <summary>
    ''' Free-text companion to the tenth rx_3 flag; it defaults to empty, unlike the flags.
    ''' </summary>
    <Column("rx_3_10kita")>
    Public Property Disease10kita As String = ""

    <Column("rx_4kita")>
    Public Property OtherKita As String = ""

    ''' <summary>
    ''' Audit columns that the comparison methods ignore, so a record whose only changes are here is
    ''' never reported as different.
    ''' </summary>
    <Column("rx_inuser")>
    Public Property Inuser As String = ""
    <Column("rx_indate")>
    Public Property Indate As Date
    <Column("rx_upuser")>
    Public Property UpUser As String = ""
    <Column("rx_update")>
    Public Property Update As Date

    '-------------1

    ''' <summary>
    ''' 内容を比較
    ''' </summary>
    Public Function IsCompare(ByVal rxNutrition As ExamRxNutritionModel) As Boolean
        ' Requires a non-Nothing argument, since the first member access would throw. VB string <>
        ' treats Nothing and "" as equal, so a field left Nothing matches one set to empty.
        If (Item1 <> rxNutrition.Item1) Then Return False
        If (Item2_1 <> rxNutrition.Item2_1) Then Return False
        If (Item2_2 <> rxNutrition.Item2_2) Then Return False
        If (Item2_3 <> rxNutrition.Item2_3) Then Return False
        If (Item2_4 <> rxNutrition.Item2_4) Then Return False
        If (Item2_5 <> rxNutrition.Item2_5) Then Return False
        If (Item2_6 <> rxNutrition.Item2_6) Then Return False
        If (Item2_7 <> rxNutrition.Item2_7) Then Return False
        If (Item2_8 <> rxNutrition.Item2_8) Then Return False
        If (Item2_9 <> rxNutrition.Item2_9) Then Return False
        If (Item2_10 <> rxNutrition.Item2_10) Then Return False
        If (Disease1 <> rxNutrition.Disease1) Then Return False
        If (Disease2 <> rxNutrition.Disease2) Then Return False
        If (Disease3 <> rxNutrition.Disease3) Then Return False
        If (Disease4 <> rxNutrition.Disease4) Then Return False
        If (Disease5 <> rxNutrition.Disease5) Then Return False
        If (Disease6 <> rxNutrition.Disease6) Then Return False
        If (Disease7 <> rxNutrition.Disease7) Then Return False
        If (Disease8 <> rxNutrition.Disease8) Then Return False
        If (Disease9 <> rxNutrition.Disease9) Then Return False
        If (Disease10 <> rxNutrition.Disease10) Then Return False
        If (Disease10kita <> rxNutrition.Disease10kita) Then Return False

        If (OtherKita <> rxNutrition.OtherKita) Then Return False

        ' Reached only when every content field matched. Status is not checked, so two records
        ' with identical items but Status "1" and "0" give True here yet False from IsEqual.
        Return True
    End Function

    ''' <summary>
    ''' 一致
    ''' </summary>
    Public Function IsEqual(ByVal rxNutrition As ExamRxNutritionModel) As Boolean
        ' Guards against Nothing so callers can pass a possibly missing record and get False
        ' instead of an exception.
        If (rxNutrition Is Nothing) Then Return False

        ' Status is checked first, and this check plus the Nothing guard are the only differences
        ' from IsCompare.
        If (Status <> rxNutrition.Status) Then Return False

        If (Item1 <> rxNutrition.Item1) Then Return False
        If (Item2_1 <> rxNutrition.Item2_1) Then Return False
        If (Item2_2 <> rxNutrition.Item2_2) Then Return False
        If (Item2_3 <> rxNutrition.Item2_3) Then Return False
        If (Item2_4 <> rxNutrition.Item2_4) Then Return False
        If (Item2_5 <> rxNutrition.Item2_5) Then Return False
        If (Item2_6 <> rxNutrition.Item2_6) Then Return False
        If (Item2_7 <> rxNutrition.Item2_7) Then Return False
        If (Item2_8 <> rxNutrition.Item2_8) Then Return False
        If (Item2_9 <> rxNutrition.Item2_9) Then Return False
        If (Item2_10 <> rxNutrition.Item2_10) Then Return False

        If (Disease1 <> rxNutrition.Disease1) Then Return False
        If (Disease2 <> rxNutrition.Disease2) Then Return False
        If (Disease3 <> rxNutrition.Disease3) Then Return False
        If (Disease4 <> rxNutrition.Disease4) Then Return False
        If (Disease5 <> rxNutrition.Disease5) Then Return False
        If (Disease6 <> rxNutrition.Disease6) Then Return False
        If (Disease7 <> rxNutrition.Disease7) Then Return False
        If (Disease8 <> rxNutrition.Disease8) Then Return False
        If (Disease9 <> rxNutrition.Disease9) Then Return False
        If (Disease10 <> rxNutrition.Disease10) Then Return False
        If (Disease10kita <> rxNutrition.Disease10kita) Then Return False

        ' The order of checks affects only how soon a mismatch returns, not the result. A new
        ' content column added to the class must be added here and in IsCompare to take part in
        ' comparison.
        If (OtherKita <> rxNutrition.OtherKita) Then Return False

        Return True
    End Function
End Class
End Namespace
