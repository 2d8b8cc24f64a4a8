' Holds one record that XmlSerializer fills from XML elements. Each property is bound by its
' XmlElement attribute, so the element names, not the property names, must match the incoming
' document. Every field is a String, so codes, flags and period values arrive as raw text and
' callers must convert them.
Option Explicit On
Option Strict On
Imports Newtonsoft.Json
Imports System.Xml
Imports System.Xml.Serialization

Public Class GumjinDataDto

    ''' <summary>
    ''' A property can be renamed without affecting XML binding, but changing an attribute's element
    ''' name breaks matching. Elements missing from the input leave their property Nothing.
    ''' </summary>
    <XmlElement("OBJT_FNM")>
    Public Property Name As String

    <XmlElement("BZ_YYYY")>
    Public Property Year As String

    <XmlElement("HIC_NO")>
    Public Property Ykiho As String

    <XmlElement("HC_CLCD_NM")>
    Public Property RegionMyung As String

    <XmlElement("ISRP_SPCD")>
    Public Property Jindan As String

    <XmlElement("HSYM_NM")>
    Public Property BogeonMyung As String

    <XmlElement("HC_TGT_PTTN_CD")>
    Public Property Yuhyung As String

    <XmlElement("HC_TGT_PTTN_NM")>
    Public Property YuhyungMyung As String

    <XmlElement("PYAM_PAY_PTTN_CD")>
    Public Property BoheomYuhyung As String

    <XmlElement("SBA_RAT_CD")>
    Public Property CostCode As String

    ''' <summary>
    ''' Y/N-style indicators such as this one and LIMIT_YN stay as text, so comparisons must match
    ''' the exact characters received.
    ''' </summary>
    <XmlElement("SUGUMYN")>
    Public Property SugumYn As String

    <XmlElement("A101")>
    Public Property A101 As String

    <XmlElement("A102")>
    Public Property A102 As String

    <XmlElement("A103")>
    Public Property A103 As String

    <XmlElement("A104")>
    Public Property A104 As String

    <XmlElement("A105")>
    Public Property A105 As String

    <XmlElement("A106")>
    Public Property A106 As String

    <XmlElement("A107")>
    Public Property A107 As String

    <XmlElement("A108")>
    Public Property A108 As String

    <XmlElement("A109")>
    Public Property A109 As String

    ''' <summary>
    ''' The start and end values are kept unparsed, and no date format is checked here.
    ''' </summary>
    <XmlElement("HC_FR_DT")>
    Public Property GumjinSymd As String

    <XmlElement("HC_TO_DT")>
    Public Property GumjinEymd As String

    <XmlElement("LIMIT_YN")>
    Public Property GumjinStatusYn As String

    <XmlElement("CTYPE")>
    Public Property CTest As String

    <XmlElement("BTYPE")>
    Public Property BTest As String
End Class
