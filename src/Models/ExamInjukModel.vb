' Describes one record as a plain data class whose properties are bound to ei_-prefixed database
' columns through Column attributes, so the property names can differ from the stored column
' names.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamInjukModel
    <Column("ei_auto")>
    Public Property Auto As Integer
    <Column("ei_yyyy")>
    Public Property Yyyy As String = ""
    <Column("ei_saup")>
    Public Property Saup As String = ""
    <Column("ei_name")>
    Public Property Name As String = ""
    <Column("ei_jumin")>
    Public Property Jumin As String = ""
    <Column("ei_birth")>
    Public Property Birth As String = ""
    <Column("ei_sex")>
    Public Property Sex As String = ""
    <Column("ei_chart")>
    Public Property Chart As String = ""
    <Column("ei_jisa")>
    Public Property Jisa As String = ""
    <Column("ei_jungno")>
    Public Property Jungno As String = ""
    <Column("ei_gubun")>
    Public Property Gubun As String = ""
    <Column("ei_jindan_target")>
    Public Property Jindan_target As String = ""
    <Column("ei_health_center_name")>
    Public Property Health_center_name As String = ""
    <Column("ei_health_center_kiho")>
    Public Property Health_center_kiho As String = ""
    <Column("ei_searchdate")>
    Public Property Searchdate As String = ""
    <Column("ei_zipcode")>
    Public Property Zipcode As String = ""
    <Column("ei_juso")>
    Public Property Juso As String = ""
    <Column("ei_detailjuso")>
    Public Property Detailjuso As String = ""
    <Column("ei_email")>
    Public Property Email As String = ""
    <Column("ei_phone")>
    Public Property Phone As String = ""
    <Column("ei_mobile")>
    Public Property Mobile As String = ""
    <Column("ei_susin")>
    Public Property Susin As String = ""
    ''' <summary>
    ''' Unlike every other property, LifeStyle has no Column attribute, so it is not bound to an ei_
    ''' column name; it starts as False.
    ''' </summary>
    Public Property LifeStyle As Boolean = False
End Class
End Namespace
