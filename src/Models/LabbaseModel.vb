' Holds one row of lb_ columns, each property mapped to its column by the Column attribute, with
' no logic of its own.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class LabbaseModel
    ''' <summary>
    ''' No property has an initializer, so a new instance holds Nothing in every string and 0 in Dup
    ''' until filled.
    ''' </summary>
    <Column("lb_index")>
    Public Property Index() As String
    <Column("lb_gubun")>
    Public Property Gubun() As String
    <Column("lb_code")>
    Public Property Code() As String
    <Column("lb_subcode")>
    Public Property SubCode() As String
    <Column("lb_dup")>
    Public Property Dup() As Integer
    <Column("lb_myung")>
    Public Property Myung() As String
    <Column("lb_chamgo")>
    Public Property Chamgo() As String
    <Column("lb_enable")>
    Public Property Enable() As String
    <Column("lb_etc1")>
    Public Property Etc1() As String
    <Column("lb_etc2")>
    Public Property Etc2() As String
    <Column("lb_etc3")>
    Public Property Etc3() As String

End Class
End Namespace
