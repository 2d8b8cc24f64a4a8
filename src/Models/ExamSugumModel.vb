' Holds one record whose properties are bound through Column attributes to es_-prefixed columns;
' the two Integer properties start at 0 and every string starts empty, never Nothing.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamSugumModel
    <Column("es_auto")>
    Public Property Es_auto As Integer

    <Column("es_eiauto")>
    Public Property Es_eiauto As Integer

    <Column("es_exam_ymd")>
    Public Property Es_exam_ymd As String = ""

    <Column("es_exam_place")>
    Public Property Es_exam_place As String = ""

    <Column("es_exam_code")>
    Public Property Es_exam_code As String = ""

    <Column("es_exam_myung")>
    Public Property Es_exam_myung As String = ""

    <Column("es_exam_jongryu")>
    Public Property Es_exam_jongryu As String = ""
End Class
End Namespace
