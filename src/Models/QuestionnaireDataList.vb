' Maps DATALIST/ROWDATA/ROW. Both levels start as new objects, so a body without these elements
' yields an empty Rows list rather than Nothing.
Imports System.Xml.Serialization

Namespace Models
<XmlRoot("DATALIST")>
Public Class QuestionnaireDataList
    <XmlElement("ROWDATA")>
    Public Property RowData As QuestionnaireRowData = New QuestionnaireRowData()
End Class

Public Class QuestionnaireRowData
    <XmlElement("ROW")>
    Public Property Rows As List(Of QuestionnaireDto) = New List(Of QuestionnaireDto)()
    End Class
End Namespace
