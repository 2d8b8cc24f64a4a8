' XML shapes for deserializing a DATALIST document. Its ROWDATA element holds repeated ROW
' elements, and each maps to a Row with one string per named child element.
Imports System.Xml.Serialization

<XmlRoot("DATALIST")>
Public Class DataList
    ''' <summary>
    ''' XmlArray together with XmlArrayItem means the ROW items sit inside a ROWDATA wrapper rather
    ''' than directly under DATALIST.
    ''' </summary>
    <XmlArray("ROWDATA")>
    <XmlArrayItem("ROW")>
    Public Property RowData As List(Of Row)

End Class

Public Class Row
    <XmlElement("OBJT_FNM")>
    Public Property ObjectFullName As String
    <XmlElement("BZ_YYYY")>
    Public Property BusinessYear As String
    <XmlElement("BRCH_NM")>
    Public Property BranchName As String
    <XmlElement("HIC_NO")>
    Public Property HicNumber As String
    <XmlElement("HC_CLCD_NM")>
    Public Property HealthCareClassificationName As String
    <XmlElement("ISRP_SPCD")>
    Public Property InsuranceRecipientSpecialCode As String
    <XmlElement("HSYM_NM")>
    Public Property HealthSymptomName As String
    <XmlElement("HSYM")>
    Public Property HealthSymptom As String
    <XmlElement("MESSAGE")>
    Public Property Message As String

End Class
