' XML root DATALIST wrapping a single ROWDATA error entry.
Imports System.Xml.Serialization

Namespace Models
<XmlRoot("DATALIST")>
Public Class ErrorResponseDtoList
    <XmlElement("ROWDATA")>
    Public Property RowData As ErrorResponseDto
End Class
End Namespace
