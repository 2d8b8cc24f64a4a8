' Holds one record as a flat set of properties, each tied to a database column name through the
' Column attribute from the imported DataAnnotations.Schema namespace. Most fields are strings:
' checkbox-style items start as "0" and free-text items start as "", so a new instance already has
' a value in every string field. IsCompare and IsEqual walk the same content fields in the same
' order, but IsEqual also checks Status and accepts a Nothing argument, while IsCompare does
' neither. Neither method looks at Auto, Eiauto or the creation and update user and time fields,
' so records from different rows can still compare as matching.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
''' <summary>
''' Auto and Eiauto are Integer and start at 0, and Indate and RxUpdate are non-nullable DateTime
''' values that hold DateTime.MinValue until assigned. Numeric-looking values such as the
''' percentage, goal kilograms, month count and monthly loss are kept as strings, so both comparison
''' methods treat them as text: a goal of "60" and one of "60.0" count as different. A new content
''' property is only covered by the comparisons once it is added to both IsCompare and IsEqual.
''' </summary>
Public Class ExamRxOverWeightModel

    ''' <summary>
    ''' 自動ID
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_auto")>
    Public Property Auto As Integer

    ''' <summary>
    ''' 擴建檔
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_eiauto")>
    Public Property Eiauto As Integer

    ''' <summary>
    ''' 狀態 0 儲存 1 審核
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_status")>
    Public Property Status As String = "0"

    ''' <summary>
    ''' 說明1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_1")>
    Public Property Rx1 As String = ""

    ''' <summary>
    ''' 說明2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_2")>
    Public Property Rx2 As String = ""

    ''' <summary>
    ''' 說明3
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_3")>
    Public Property Rx3 As String = ""

    ''' <summary>
    ''' 病人 是否有意願減5% 0 無 1 有
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_4_status")>
    Public Property Rx4Status As String = "0"

    ''' <summary>
    ''' ()% 目前體重5%以下
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_4p_low")>
    Public Property Rx4pLow As String = ""

    ''' <summary>
    ''' ()kg 目標
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_4kg_goal")>
    Public Property Rx4kgGoal As String = ""

    ''' <summary>
    ''' ()個月減重
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_4_month")>
    Public Property Rx4Month As String = ""

    ''' <summary>
    ''' ()kg 每月至少減X.X kg
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_4kg_loss")>
    Public Property Rx4kgLoss As String = ""

    ''' <summary>
    ''' 強度1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_1")>
    Public Property Rx5_1 As String = "0"

    ''' <summary>
    ''' 強度2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_2")>
    Public Property Rx5_2 As String = "0"

    ''' <summary>
    ''' 強度3
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_3")>
    Public Property Rx5_3 As String = "0"

    ''' <summary>
    ''' 強度4
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_4")>
    Public Property Rx5_4 As String = "0"

    ''' <summary>
    ''' 強度5
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_5")>
    Public Property Rx5_5 As String = "0"

    ''' <summary>
    ''' 強度6
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_6")>
    Public Property Rx5_6 As String = "0"

    ''' <summary>
    ''' 強度7
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_7")>
    Public Property Rx5_7 As String = "0"

    ''' <summary>
    ''' 強度8
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_8")>
    Public Property Rx5_8 As String = "0"

    ''' <summary>
    ''' 強度9
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_9")>
    Public Property Rx5_9 As String = "0"

    ''' <summary>
    ''' 強度9其他備註
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_5_9kita")>
    Public Property Rx5_9kita As String = ""

    ''' <summary>
    ''' 內容1
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_1")>
    Public Property Rx6_1 As String = "0"

    ''' <summary>
    ''' 內容2
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_2")>
    Public Property Rx6_2 As String = "0"

    ''' <summary>
    ''' 內容3
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_3")>
    Public Property Rx6_3 As String = "0"

    ''' <summary>
    ''' 內容4
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_4")>
    Public Property Rx6_4 As String = "0"

    ''' <summary>
    ''' 內容5
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_5")>
    Public Property Rx6_5 As String = "0"

    ''' <summary>
    ''' 內容6
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_6")>
    Public Property Rx6_6 As String = "0"

    ''' <summary>
    ''' 內容7
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_7")>
    Public Property Rx6_7 As String = "0"

    ''' <summary>
    ''' 內容8
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_8")>
    Public Property Rx6_8 As String = "0"

    ''' <summary>
    ''' 內容9
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_9")>
    Public Property Rx6_9 As String = "0"

    ''' <summary>
    ''' 內容10
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_10")>
    Public Property Rx6_10 As String = "0"

    ''' <summary>
    ''' 內容11
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_11")>
    Public Property Rx6_11 As String = "0"

    ''' <summary>
    ''' 內容11其他備註
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_6_11kita")>
    Public Property Rx6_11kita As String = ""

    ''' <summary>
    ''' 其他備註
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_7kita")>
    Public Property Rx7kita As String = ""

    ''' <summary>
    ''' 建立人員
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_inuser")>
    Public Property Inuser As String = ""

    ''' <summary>
    ''' 建立日期
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_indate")>
    Public Property Indate As DateTime

    ''' <summary>
    ''' 更新人員
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_upuser")>
    Public Property UpUser As String = ""

    ''' <summary>
    ''' 更新時間
    ''' </summary>
    ''' <returns></returns>
    <Column("rx_update")>
    Public Property RxUpdate As DateTime

    ''' <summary>
    ''' Returns True only when all 31 content fields from Rx1 through Rx7kita match the given
    ''' record, checking them in declaration order and returning False at the first mismatch. Status
    ''' is not checked, so a record with Status "0" and one with Status "1" but identical content
    ''' give True. The argument must not be Nothing, because the first comparison reads
    ''' rxOverWeight.Rx1 and raises NullReferenceException on a Nothing reference.
    ''' </summary>
    Public Function IsCompare(rxOverWeight As ExamRxOverWeightModel) As Boolean
        ' VB string operators treat Nothing and "" as equal, so a field set to Nothing on one side
        ' matches an empty string on the other. For example, Me.Rx1 = "" and rxOverWeight.Rx1 =
        ' Nothing make this test False, and checking moves on to Rx2.
        If Me.Rx1 <> rxOverWeight.Rx1 Then
            ' Each ElseIf runs only after every earlier field has matched, so the order decides
            ' which mismatch ends the check but never changes the result.
            Return False
        ElseIf Me.Rx2 <> rxOverWeight.Rx2 Then
            Return False
        ElseIf Me.Rx3 <> rxOverWeight.Rx3 Then
            Return False
        ElseIf Me.Rx4Status <> rxOverWeight.Rx4Status Then
            Return False
        ElseIf Me.Rx4pLow <> rxOverWeight.Rx4pLow Then
            Return False
        ElseIf Me.Rx4kgGoal <> rxOverWeight.Rx4kgGoal Then
            Return False
        ElseIf Me.Rx4Month <> rxOverWeight.Rx4Month Then
            Return False
        ElseIf Me.Rx4kgLoss <> rxOverWeight.Rx4kgLoss Then
            Return False
        ElseIf Me.Rx5_1 <> rxOverWeight.Rx5_1 Then
            Return False
        ElseIf Me.Rx5_2 <> rxOverWeight.Rx5_2 Then
            Return False
        ElseIf Me.Rx5_3 <> rxOverWeight.Rx5_3 Then
            Return False
        ElseIf Me.Rx5_4 <> rxOverWeight.Rx5_4 Then
            Return False
        ElseIf Me.Rx5_5 <> rxOverWeight.Rx5_5 Then
            Return False
        ElseIf Me.Rx5_6 <> rxOverWeight.Rx5_6 Then
            Return False
        ElseIf Me.Rx5_7 <> rxOverWeight.Rx5_7 Then
            Return False
        ElseIf Me.Rx5_8 <> rxOverWeight.Rx5_8 Then
            Return False
        ElseIf Me.Rx5_9 <> rxOverWeight.Rx5_9 Then
            Return False
        ElseIf Me.Rx5_9kita <> rxOverWeight.Rx5_9kita Then
            Return False
        ElseIf Me.Rx6_1 <> rxOverWeight.Rx6_1 Then
            Return False
        ElseIf Me.Rx6_2 <> rxOverWeight.Rx6_2 Then
            Return False
        ElseIf Me.Rx6_3 <> rxOverWeight.Rx6_3 Then
            Return False
        ElseIf Me.Rx6_4 <> rxOverWeight.Rx6_4 Then
            Return False
        ElseIf Me.Rx6_5 <> rxOverWeight.Rx6_5 Then
            Return False
        ElseIf Me.Rx6_6 <> rxOverWeight.Rx6_6 Then
            Return False
        ElseIf Me.Rx6_7 <> rxOverWeight.Rx6_7 Then
            Return False
        ElseIf Me.Rx6_8 <> rxOverWeight.Rx6_8 Then
            Return False
        ElseIf Me.Rx6_9 <> rxOverWeight.Rx6_9 Then
            Return False
        ElseIf Me.Rx6_10 <> rxOverWeight.Rx6_10 Then
            Return False
        ElseIf Me.Rx6_11 <> rxOverWeight.Rx6_11 Then
            Return False
        ElseIf Me.Rx6_11kita <> rxOverWeight.Rx6_11kita Then
            Return False
        ElseIf Me.Rx7kita <> rxOverWeight.Rx7kita Then
            Return False
        Else
            ' Reached only when none of the 31 branches above found a difference.
            Return True
        End If
    End Function

    ''' <summary>
    ''' Performs the same content check as IsCompare as a single AndAlso chain, with Status tested
    ''' first. Because of that first test, two records that differ only in Status give False here
    ''' while IsCompare gives True for them. AndAlso stops at the first False, so later fields are
    ''' not read once a mismatch is found.
    ''' </summary>
    Public Function IsEqual(rxOverWeight As ExamRxOverWeightModel) As Boolean
        ' A Nothing argument is reported as not equal instead of throwing, unlike IsCompare, so
        ' callers can pass a record that may not exist.
        If rxOverWeight Is Nothing Then
            Return False
        Else
            ' After Status, fields follow the same order as IsCompare. Nothing and "" compare
            ' equal here too, and numeric text such as Rx4kgLoss "2" versus "2.0" compares
            ' unequal.
            Return Me.Status = rxOverWeight.Status AndAlso
                    Me.Rx1 = rxOverWeight.Rx1 AndAlso
                    Me.Rx2 = rxOverWeight.Rx2 AndAlso
                    Me.Rx3 = rxOverWeight.Rx3 AndAlso
                    Me.Rx4Status = rxOverWeight.Rx4Status AndAlso
                    Me.Rx4pLow = rxOverWeight.Rx4pLow AndAlso
                    Me.Rx4kgGoal = rxOverWeight.Rx4kgGoal AndAlso
                    Me.Rx4Month = rxOverWeight.Rx4Month AndAlso
                    Me.Rx4kgLoss = rxOverWeight.Rx4kgLoss AndAlso
                    Me.Rx5_1 = rxOverWeight.Rx5_1 AndAlso
                    Me.Rx5_2 = rxOverWeight.Rx5_2 AndAlso
                    Me.Rx5_3 = rxOverWeight.Rx5_3 AndAlso
                    Me.Rx5_4 = rxOverWeight.Rx5_4 AndAlso
                    Me.Rx5_5 = rxOverWeight.Rx5_5 AndAlso
                    Me.Rx5_6 = rxOverWeight.Rx5_6 AndAlso
                    Me.Rx5_7 = rxOverWeight.Rx5_7 AndAlso
                    Me.Rx5_8 = rxOverWeight.Rx5_8 AndAlso
                    Me.Rx5_9 = rxOverWeight.Rx5_9 AndAlso
                    Me.Rx5_9kita = rxOverWeight.Rx5_9kita AndAlso
                    Me.Rx6_1 = rxOverWeight.Rx6_1 AndAlso
                    Me.Rx6_2 = rxOverWeight.Rx6_2 AndAlso
                    Me.Rx6_3 = rxOverWeight.Rx6_3 AndAlso
                    Me.Rx6_4 = rxOverWeight.Rx6_4 AndAlso
                    Me.Rx6_5 = rxOverWeight.Rx6_5 AndAlso
                    Me.Rx6_6 = rxOverWeight.Rx6_6 AndAlso
                    Me.Rx6_7 = rxOverWeight.Rx6_7 AndAlso
                    Me.Rx6_8 = rxOverWeight.Rx6_8 AndAlso
                    Me.Rx6_9 = rxOverWeight.Rx6_9 AndAlso
                    Me.Rx6_10 = rxOverWeight.Rx6_10 AndAlso
                    Me.Rx6_11 = rxOverWeight.Rx6_11 AndAlso
                    Me.Rx6_11kita = rxOverWeight.Rx6_11kita AndAlso
                    Me.Rx7kita = rxOverWeight.Rx7kita
        End If
    End Function

End Class
End Namespace
