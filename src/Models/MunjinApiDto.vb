' Carries five request fields, named for the API both in the JSON attributes and in the form
' dictionary built by ToDict.
Imports Newtonsoft.Json

Namespace Models
Public Class MunjinApiDto
    <JsonProperty("SVC_TKN_KEY")>
    Public Property ApiKey As String
    <JsonProperty("HCC_NO")>
    Public Property Ykiho As String
    <JsonProperty("RRNO")>
    Public Property Jumin As String
    <JsonProperty("BZ_YYYY")>
    Public Property Year As String
    <JsonProperty("PASSWORD")>
    Public Property Pwd As String
    Sub New()

    End Sub

    ''' <summary>
    ''' Looks up a record for today's date in yyyyMMdd form and derives the Ykiho and API key from
    ''' it. It then copies Jumin and Yyyy from injuk and uses pin as the password.
    ''' </summary>
    Sub New(injuk As ExamInjukModel, pin As String)
        Dim ptToday = Date.Today.ToString("yyyyMMdd")
        Dim jinchalManager = DoctorRepository.JinchalSaupSeek(MUsrR.Jinchal, ptToday, "")
        Dim apiYkiho = SoonChangedModule.GetYkiho(jinchalManager)
        Dim apiKey = ApiModule.GetAPIKey(jinchalManager)
        Me.ApiKey = apiKey
        Me.Ykiho = apiYkiho
        Me.Jumin = injuk.Jumin
        Me.Year = injuk.Yyyy
        Me.Pwd = pin
    End Sub

    ''' <summary>
    ''' The keys match the JsonProperty names, so form and JSON posts send the same field names.
    ''' Nothing values are stored as they are.
    ''' </summary>
    Function ToDict() As Dictionary(Of String, String)
        Dim dict As New Dictionary(Of String, String) From {
            {"SVC_TKN_KEY", ApiKey},
            {"HCC_NO", Ykiho},
            {"RRNO", Jumin},
            {"BZ_YYYY", Year},
            {"PASSWORD", Pwd}
        }
        Return dict
    End Function

End Class
End Namespace
