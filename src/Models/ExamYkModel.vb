' Holds one row of ey_ columns, each property mapped by the Column attribute, with nullable
' DateTime stamps and most strings defaulting to empty. IsEqual gives a partial equality over
' YkAuto, Yuhyung and Sebu only.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamYkModel
    <Column("ey_auto")>
    Public Property Auto As Integer

    <Column("ey_ykauto")>
    Public Property YkAuto As Integer

    <Column("ey_ymd")>
    Public Property Ymd As String

    <Column("ey_yuhyung")>
    Public Property Yuhyung As String = ""

    <Column("ey_sebu")>
    Public Property Sebu As String = ""

    <Column("ey_inuser")>
    Public Property InUser As String = ""

    ''' <summary>
    ''' Nullable, so an unset stamp is Nothing rather than a default DateTime.
    ''' </summary>
    <Column("ey_indate")>
    Public Property InDate As DateTime?

    <Column("ey_upuser")>
    Public Property UpUser As String = ""

    <Column("ey_update")>
    Public Property Update As DateTime?

    ''' <summary>
    ''' Records that differ only in Auto, Ymd or the user and date stamps compare as equal, and a
    ''' Nothing argument gives False.
    ''' </summary>
    Public Function IsEqual(examYk As ExamYkModel) As Boolean
        If examYk Is Nothing Then
            Return False
        End If
        Return YkAuto = examYk.YkAuto AndAlso Yuhyung = examYk.Yuhyung AndAlso Sebu = examYk.Sebu
    End Function
End Class
End Namespace
