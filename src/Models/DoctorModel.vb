' Maps one doctor record to database columns. Each property carries a Column attribute that names
' its doctor_-prefixed column, so the property names can differ from the stored ones. The class
' has no logic and no default values, so unset strings and the two byte arrays stay Nothing. Sign
' and Jik are the only binary columns; everything else, including Ymd, is held as text.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class DoctorModel
    ''' <summary>
    ''' Column comes from System.ComponentModel.DataAnnotations.Schema. A mapper that honours it
    ''' reads and writes doctor_code here, so renaming the property is harmless but editing the
    ''' string breaks the mapping.
    ''' </summary>
    <Column("doctor_code")>
    Public Property Code As String
    <Column("doctor_ymd")>
    Public Property Ymd As String
    <Column("doctor_saup")>
    Public Property Saup As String
    <Column("doctor_jungji")>
    Public Property Jungji As String
    <Column("doctor_myung")>
    Public Property Myung As String
    <Column("doctor_name")>
    Public Property Name As String
    <Column("doctor_meonheo")>
    Public Property Meonheo As String
    <Column("doctor_kwamok")>
    Public Property Kwamok As String
    <Column("doctor_jong")>
    Public Property Jong As String
    <Column("doctor_jinryogye")>
    Public Property Jinryogye As String
    <Column("doctor_tel")>
    Public Property Tel As String
    <Column("doctor_hptel")>
    Public Property Hptel As String
    <Column("doctor_email")>
    Public Property Email As String
    <Column("doctor_post")>
    Public Property Post As String
    <Column("doctor_bunji")>
    Public Property Bunji As String
    <Column("doctor_university")>
    Public Property University As String
    <Column("doctor_hakbun")>
    Public Property Hakbun As String
    <Column("doctor_drugkey")>
    Public Property Drugkey As String
    <Column("doctor_drugenckey")>
    Public Property Drugenckey As String
    <Column("doctor_etc1")>
    Public Property Etc1 As String
    <Column("doctor_etc2")>
    Public Property Etc2 As String
    <Column("doctor_etc3")>
    Public Property Etc3 As String
    <Column("doctor_user")>
    Public Property User As String
    <Column("doctor_sign")>
    Public Property Sign As Byte()
    <Column("doctor_jik")>
    Public Property Jik As Byte()
    <Column("doctor_etc4")>
    Public Property Etc4 As String
    <Column("doctor_etc5")>
    Public Property Etc5 As String
    <Column("doctor_etc6")>
    Public Property Etc6 As String
    <Column("doctor_kind")>
    Public Property Kind As String
    <Column("doctor_skwamok")>
    Public Property Skwamok As String
    <Column("doctor_etc7")>
    Public Property Etc7 As String
    <Column("doctor_etc8")>
    Public Property Etc8 As String
    <Column("doctor_etc9")>
    Public Property Etc9 As String
    <Column("doctor_etc10")>
    Public Property Etc10 As String
    <Column("doctor_bubcode")>
    Public Property Bubcode As String
    <Column("doctor_etc11")>
    Public Property Etc11 As String
    <Column("doctor_etc12")>
    Public Property Etc12 As String
    <Column("doctor_etc13")>
    Public Property Etc13 As String
    <Column("doctor_etc14")>
    Public Property Etc14 As String
    ''' <summary>
    ''' Any new property needs its own Column attribute to keep the doctor_ naming. Without one, a
    ''' convention-based mapper falls back to the bare property name.
    ''' </summary>
    <Column("doctor_etc15")>
    Public Property Etc15 As String
End Class
End Namespace
