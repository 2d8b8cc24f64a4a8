' Builds the JSON request body for a service call and defines the XML shape of its reply. The
' constructor fills all seven fields from a WjModel, the two caller arguments, and lookups through
' ApiModule.GetAPIKey and SoonChangedModule.GetYkiho. ToDict returns the same values under the
' same key names. The reply classes nest DATALIST, ROWDATA and repeated ROW elements for
' XmlSerializer.
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports cspModCommon

Public Class GumjinApiDto
    <JsonProperty("SVC_TKN_KEY")>
    Public Property ApiKey As String
    <JsonProperty("HCC_NO")>
    Public Property Ykiho As String
    <JsonProperty("RRNO")>
    Public Property Jumin As String
    <JsonProperty("BZ_YYYY")>
    Public Property Year As String
    <JsonProperty("OBJT_FNM")>
    Public Property Name As String
    <JsonProperty("REQUEST_GB")>
    Public Property Request As String
    <JsonProperty("SVC_TYPE")>
    Public Property Type As String

    ''' <summary>
    ''' Both lookups pass "01". Year is the first four characters of today's yyyyMMdd string, so it
    ''' is the current year when the object is built, not a value from wj.
    ''' </summary>
    Public Sub New(wj As WjModel, requestGubun As String, svcType As String)
        Dim today = Date.Today.ToString("yyyyMMdd")
        Dim ykihoValue = SoonChangedModule.GetYkiho("01")
        Dim apiKeyValue = ApiModule.GetAPIKey("01")

        ApiKey = apiKeyValue
        Ykiho = ykihoValue
        Jumin = wj.jumin
        Year = Microsoft.VisualBasic.Left(today, 4)
        Name = wj.csuname
        Request = requestGubun
        Type = svcType
    End Sub

    ''' <summary>
    ''' These keys repeat the JsonProperty names by hand. Renaming one place without the other makes
    ''' the dictionary and the serialized JSON disagree.
    ''' </summary>
    Public Function ToDict() As Dictionary(Of String, String)
        Return New Dictionary(Of String, String) From {
            {"SVC_TKN_KEY", ApiKey},
            {"HCC_NO", Ykiho},
            {"RRNO", Jumin},
            {"BZ_YYYY", Year},
            {"OBJT_FNM", Name},
            {"REQUEST_GB", Request},
            {"SVC_TYPE", Type}
        }
    End Function
End Class

<XmlRoot("DATALIST")>
Public Class GumjinDataList
    <XmlElement("ROWDATA")>
    Public Property RowData As New GumjinDataRowData()
End Class

Public Class GumjinDataRowData
    <XmlElement("ROW")>
    Public Property Rows As New List(Of GumjinDataDto)
End Class
