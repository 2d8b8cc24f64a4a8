' Maps one exam form row onto flags for three form kinds, three numbered flags, a date range, two
' signature images and insert/update audit fields. IsEquals compares only the three form kind
' flags.
Imports System.ComponentModel.DataAnnotations.Schema
Namespace Models
    Public Class ExamFormModel
        <Column("ef_auto")>
        Public Property Auto As Integer
        <Column("ef_name")>
        Public Property Name As String = ""
        <Column("ef_infantname")>
        Public Property Infantname As String = ""
        <Column("ef_jumin")>
        Public Property Jumin As String = ""
        <Column("ef_general")>
        Public Property General As Boolean = False
        <Column("ef_cancer")>
        Public Property Cancer As Boolean = False
        <Column("ef_infant")>
        Public Property Infant As Boolean = False
        <Column("ef_num1")>
        Public Property Num1 As Boolean = False
        <Column("ef_num2")>
        Public Property Num2 As Boolean = False
        <Column("ef_num3")>
        Public Property Num3 As Boolean = False
        ''' <summary>
        ''' Symd and Eymd are kept as raw strings and are not parsed or checked in this class.
        ''' </summary>
        <Column("ef_symd")>
        Public Property Symd As String = ""
        <Column("ef_eymd")>
        Public Property Eymd As String = ""
        <Column("ef_relationship")>
        Public Property Relationship As String = ""
        <Column("ef_yoyangkiho")>
        Public Property Yoyangkiho As String = ""
        ''' <summary>
        ''' The signature byte arrays have no initializer and stay Nothing until assigned, unlike
        ''' the string fields, which start as "".
        ''' </summary>
        <Column("ef_nameSign")>
        Public Property NameSign As Byte()
        <Column("ef_proxySign")>
        Public Property ProxySign As Byte()
        <Column("ef_inuser")>
        Public Property InUser As String = ""
        ''' <summary>
        ''' The audit DateTimes default to DateTime's default value when no value is loaded.
        ''' </summary>
        <Column("ef_indate")>
        Public Property InDate As DateTime
        <Column("ef_upuser")>
        Public Property UpUser As String = ""
        <Column("ef_update")>
        Public Property UpDate As DateTime
        ''' <summary>
        ''' Only General, Cancer and Infant are compared, so changes to names, dates or signatures
        ''' alone still compare equal; the result comes back as a boxed Boolean.
        ''' </summary>
        Public Function IsEquals(other As ExamFormModel) As Object
            Return Me.General = other.General AndAlso Me.Cancer = other.Cancer AndAlso Me.Infant = other.Infant
        End Function
    End Class
End Namespace
