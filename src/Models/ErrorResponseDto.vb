' One XML error row plus an HTTP status that code sets after parsing.
Imports System.Xml.Serialization

Namespace Models
Public Class ErrorResponseDto
    Public Property StatusCode As Integer
    <XmlElement("ERROR_CODE")>
    Public Property ErrorCode As String
    <XmlElement("ERROR_MSG")>
    Public Property ErrorMessage As String
End Class
End Namespace
