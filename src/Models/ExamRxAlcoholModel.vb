' Maps one database row of rx_ columns onto properties through Column attributes, and compares two
' such records. Most string properties start as "0" or "", so a new instance already holds a full
' set of values before anything is loaded. IsCompare and IsEqual check the same eighteen answer
' fields, Score through Rx3kita. IsEqual also checks Status and guards against a Nothing argument.
' Neither method looks at Auto, Eiauto, Inuser, Indate, UpUser or Update, so records that differ
' only in keys or audit columns still match.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
''' <summary>
''' The Column attributes give the mapping to rx_ column names, so a property can be renamed freely
''' but its attribute must keep the column name. Two new instances match under both methods whatever
''' their Auto and Eiauto, because all compared defaults are the same.
''' </summary>
Public Class ExamRxAlcoholModel
    ''' <summary>
    ''' rx_auto
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_auto")>
    Public Property Auto As Integer

    ''' <summary>
    ''' rx_eiauto
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_eiauto")>
    Public Property Eiauto As Integer

    ''' <summary>
    ''' rx_status
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_status")>
    Public Property Status As String = "0"

    ''' <summary>
    ''' rx_score
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_score")>
    Public Property Score As String = ""

    ''' <summary>
    ''' rx_disease1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease1")>
    Public Property Disease1 As String = "0"

    ''' <summary>
    ''' rx_disease2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease2")>
    Public Property Disease2 As String = "0"

    ''' <summary>
    ''' rx_disease3
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease3")>
    Public Property Disease3 As String = "0"

    ''' <summary>
    ''' rx_disease4
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease4")>
    Public Property Disease4 As String = "0"

    ''' <summary>
    ''' rx_disease5
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease5")>
    Public Property Disease5 As String = "0"

    ''' <summary>
    ''' rx_disease6
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease6")>
    Public Property Disease6 As String = "0"

    ''' <summary>
    ''' rx_disease7
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease7")>
    Public Property Disease7 As String = "0"

    ''' <summary>
    ''' rx_disease8
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease8")>
    Public Property Disease8 As String = "0"

    ''' <summary>
    ''' rx_disease8_kita
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_disease8_kita")>
    Public Property Disease8Text As String = ""

    ''' <summary>
    ''' rx_1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_1")>
    Public Property AlcoholState As String = ""

    ''' <summary>
    ''' rx_2_1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_1")>
    Public Property Rx2_1 As String = "0"

    ''' <summary>
    ''' rx_2_2_1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_2_1")>
    Public Property Rx2_2_1 As String = "0"

    ''' <summary>
    ''' rx_2_2_2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_2_2")>
    Public Property Rx2_2_2 As String = "0"

    ''' <summary>
    ''' rx_2_2_3
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_2_3")>
    Public Property Rx2_2_3 As String = "0"

    ''' <summary>
    ''' rx_2_3_1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_3_1")>
    Public Property Rx2_3_1 As String = "0"

    ''' <summary>
    ''' rx_2_3_2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2_3_2")>
    Public Property Rx2_3_2 As String = "0"

    ''' <summary>
    ''' rx_3kita
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_3kita")>
    Public Property Rx3kita As String = ""

    ''' <summary>
    ''' rx_inuser
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_inuser")>
    Public Property Inuser As String = ""

    ''' <summary>
    ''' rx_indate
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_indate")>
    Public Property Indate As Date

    ''' <summary>
    ''' rx_upuser
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_upuser")>
    Public Property UpUser As String = ""

    ''' <summary>
    ''' rx_update
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_update")>
    Public Property Update As Date

    ''' <summary>
    ''' Returns True only when all eighteen answer fields match, leaving out Status. For example,
    ''' two records that differ only in Status, "0" against "1", give True here but False from
    ''' IsEqual. The argument must not be Nothing, because its first property read raises
    ''' NullReferenceException.
    ''' </summary>
    Public Function IsCompare(rxAlcohol As ExamRxAlcoholModel) As Boolean
        ' Each check returns at the first field that differs, so the order only affects how soon
        ' the result is found. Because these are VB string comparisons, a property holding Nothing
        ' counts as equal to one holding "".
        If Me.Score <> rxAlcohol.Score Then Return False
        If Me.Disease1 <> rxAlcohol.Disease1 Then Return False
        If Me.Disease2 <> rxAlcohol.Disease2 Then Return False
        If Me.Disease3 <> rxAlcohol.Disease3 Then Return False
        If Me.Disease4 <> rxAlcohol.Disease4 Then Return False
        If Me.Disease5 <> rxAlcohol.Disease5 Then Return False
        If Me.Disease6 <> rxAlcohol.Disease6 Then Return False
        If Me.Disease7 <> rxAlcohol.Disease7 Then Return False
        If Me.Disease8 <> rxAlcohol.Disease8 Then Return False
        If Me.Disease8Text <> rxAlcohol.Disease8Text Then Return False
        If Me.AlcoholState <> rxAlcohol.AlcoholState Then Return False
        If Me.Rx2_1 <> rxAlcohol.Rx2_1 Then Return False
        If Me.Rx2_2_1 <> rxAlcohol.Rx2_2_1 Then Return False
        If Me.Rx2_2_2 <> rxAlcohol.Rx2_2_2 Then Return False
        If Me.Rx2_2_3 <> rxAlcohol.Rx2_2_3 Then Return False
        If Me.Rx2_3_1 <> rxAlcohol.Rx2_3_1 Then Return False
        If Me.Rx2_3_2 <> rxAlcohol.Rx2_3_2 Then Return False
        ' A field added to the model is ignored by this method until a line is added here and in
        ' IsEqual.
        If Me.Rx3kita <> rxAlcohol.Rx3kita Then Return False
        ' Reached only when every one of the eighteen checks above found equal values.
        Return True
    End Function

    ''' <summary>
    ''' Same field set as IsCompare plus Status, nineteen fields in all, so a change of status alone
    ''' makes two records unequal.
    ''' </summary>
    Public Function IsEqual(rxAlcohol As ExamRxAlcoholModel) As Boolean
        ' A Nothing argument gives False instead of an exception, so this method can take a record
        ' that was never loaded.
        If rxAlcohol Is Nothing Then Return False

        ' AndAlso stops at the first pair that differs. The = operator on strings treats Nothing
        ' and "" as equal, so a record read back with a null column still equals one holding the
        ' "" default.
        Return (Me.Status = rxAlcohol.Status AndAlso
                Me.Score = rxAlcohol.Score AndAlso
                Me.Disease1 = rxAlcohol.Disease1 AndAlso
                Me.Disease2 = rxAlcohol.Disease2 AndAlso
                Me.Disease3 = rxAlcohol.Disease3 AndAlso
                Me.Disease4 = rxAlcohol.Disease4 AndAlso
                Me.Disease5 = rxAlcohol.Disease5 AndAlso
                Me.Disease6 = rxAlcohol.Disease6 AndAlso
                Me.Disease7 = rxAlcohol.Disease7 AndAlso
                Me.Disease8 = rxAlcohol.Disease8 AndAlso
                Me.Disease8Text = rxAlcohol.Disease8Text AndAlso
                Me.AlcoholState = rxAlcohol.AlcoholState AndAlso
                Me.Rx2_1 = rxAlcohol.Rx2_1 AndAlso
                Me.Rx2_2_1 = rxAlcohol.Rx2_2_1 AndAlso
                Me.Rx2_2_2 = rxAlcohol.Rx2_2_2 AndAlso
                Me.Rx2_2_3 = rxAlcohol.Rx2_2_3 AndAlso
                Me.Rx2_3_1 = rxAlcohol.Rx2_3_1 AndAlso
                Me.Rx2_3_2 = rxAlcohol.Rx2_3_2 AndAlso
                Me.Rx3kita = rxAlcohol.Rx3kita)
    End Function

End Class
End Namespace
