' Sends GET and POST calls through one shared HttpClient and turns each response body into a typed
' object. GET and the header-taking POST send and read JSON. The other two POST overloads read the
' reply as XML with XmlSerializer. The form-encoded POST first reads the body as an error wrapper
' and throws when it holds an error code, then reads the same text again as the requested type.
' Caught failures go to the exception logging service before being thrown again.
Imports System.IO
Imports System.Net.Http
Imports System.Xml.Linq
Imports Newtonsoft.Json
Imports cspLogs.Exceptions.ExceptionLogService
Imports tallaLia.Models

Public Class ApiBase
    ''' <summary>
    ''' Created once and reused by every call and every instance. Per-call headers go on each
    ''' HttpRequestMessage, not on the client, so they do not carry over into later requests.
    ''' </summary>
    Private Shared ReadOnly client As New HttpClient()

    ''' <summary>
    ''' Passes the exception to the logging service and returns the same instance, so callers can
    ''' write Throw on the result. The logging call's return value is discarded, so this method does
    ''' not wait on it.
    ''' </summary>
    Private Shared Function HandleHttpRequestException(ex As Exception) As Exception
        ' 예외 로깅
        Dim d As New cspLogs.Exceptions.ExceptionLogService()
        Call d.LoggingErrorAsync(ex)
        Return ex
    End Function
    ''' <summary>
    ''' Same as above but keeps the MyException type; the form-post overload calls it for status
    ''' codes of 500 and above.
    ''' </summary>
    Private Shared Function RequestMyException(ex As MyException) As MyException
        Dim d As New cspLogs.Exceptions.ExceptionLogService()
        Call d.LoggingErrorAsync(ex)
        Return ex
    End Function

    ''' <summary>
    ''' Takes the first ERROR_CODE and ERROR_MSG elements found anywhere in the document. A missing
    ''' element gives Nothing through the ?. operator, while malformed XML makes XDocument.Parse
    ''' throw.
    ''' </summary>
    Function GetErrorDetails(xmlResponse As String) As ErrorResponseDto
        Dim doc As XDocument = XDocument.Parse(xmlResponse)
        Dim errorCode = doc.Descendants("ERROR_CODE").FirstOrDefault()?.Value
        Dim errorMessage = doc.Descendants("ERROR_MSG").FirstOrDefault()?.Value

        Dim errorResponse As New ErrorResponseDto With {
            .ErrorCode = errorCode,
            .ErrorMessage = errorMessage
        }
        Return errorResponse
    End Function
    Shared Async Function GetAsync(Of TResponse)(url As String, Optional headers As Dictionary(Of String, String) = Nothing) As Task(Of TResponse)
        Try
            ' 요청 생성 및 헤더 설정
            Dim request As New HttpRequestMessage(HttpMethod.Get, url)

            ' HttpRequestHeaders.Add rejects content headers such as Content-Type, so only
            ' request-level headers can be passed here.
            If headers IsNot Nothing Then
                For Each header As KeyValuePair(Of String, String) In headers
                    request.Headers.Add(header.Key, header.Value)
                Next
            End If

            ' API 호출
            Dim response As HttpResponseMessage = Await client.SendAsync(request)

            ' 응답 상태 확인
            response.EnsureSuccessStatusCode()

            ' 응답 데이터 읽기
            Dim jsonR As String = Await response.Content.ReadAsStringAsync()
            Dim responseData = JsonConvert.DeserializeObject(Of TResponse)(jsonR)
            Return responseData
        Catch ex As Net.Http.HttpRequestException
            ' Only HttpRequestException is logged here, which includes the non-2xx case from
            ' EnsureSuccessStatusCode. Errors from JSON deserialization pass up without logging.
            Throw HandleHttpRequestException(ex)
        End Try
    End Function
    Shared Async Function PostAsync(Of TRequest, TResponse)(url As String, data As TRequest) As Task(Of TResponse)
        Try
            ' 요청 데이터를 직렬화
            Dim json As String = JsonConvert.SerializeObject(data)
            Dim contentData = New StringContent(json, System.Text.Encoding.UTF8, "application/json")

            ' API 호출
            Dim response As HttpResponseMessage = Await client.PostAsync(url, contentData)

            ' 응답 상태 확인
            response.EnsureSuccessStatusCode()

            ' 응답 데이터 읽기
            Dim xmlR As String = Await response.Content.ReadAsStringAsync()
            ' The XML root element must match what TResponse declares; for example,
            ' QuestionnaireDataList expects DATALIST.
            Dim serializer As New Xml.Serialization.XmlSerializer(GetType(TResponse))
            Using reader As New StringReader(xmlR)
                Dim responseData = CType(serializer.Deserialize(reader), TResponse)
                Return responseData
            End Using
        Catch ex As Net.Http.HttpRequestException
            Throw HandleHttpRequestException(ex)
        End Try
    End Function
    ''' <summary>
    ''' Posts the dictionary as application/x-www-form-urlencoded, for example the result of
    ''' MunjinApiDto.ToDict().
    ''' </summary>
    Shared Async Function PostAsync(Of TRequest, TResponse)(url As String, data As Dictionary(Of String, String)) As Task(Of TResponse)
        Try
            Dim contentData = New FormUrlEncodedContent(data)

            ' API 호출
            Dim response As HttpResponseMessage = Await client.PostAsync(url, contentData)

            ' 응답 상태 확인
            response.EnsureSuccessStatusCode()

            ' 응답 데이터 읽기
            Dim xmlR As String = Await response.Content.ReadAsStringAsync()
            ' The body is read as an error wrapper first. Because XmlSerializer skips unknown
            ' elements, a DATALIST body whose ROWDATA holds only ROW data still parses, just with
            ' an empty ErrorCode.
            Dim serializer As New Xml.Serialization.XmlSerializer(GetType(ErrorResponseDtoList))
            Dim reqErrorDtoWrapper As ErrorResponseDtoList
            Using reader As New StringReader(xmlR)
                reqErrorDtoWrapper = CType(serializer.Deserialize(reader), ErrorResponseDtoList)
            End Using
            Dim errorDto As ErrorResponseDto = reqErrorDtoWrapper.RowData
            ' This runs only after EnsureSuccessStatusCode has passed, so the status copied here
            ' is in the 2xx range.
            If errorDto IsNot Nothing Then errorDto.StatusCode = response.StatusCode
            ' For example, ROWDATA containing ERROR_CODE X and ERROR_MSG Y throws MyException with
            ' "API Error - Code: X, Message: Y".
            If errorDto IsNot Nothing AndAlso Not String.IsNullOrEmpty(errorDto.ErrorCode) Then
                Dim msg = $"API Error - Code: {errorDto.ErrorCode}, Message: {errorDto.ErrorMessage}"
                Throw New MyException(errorDto, msg)
            End If

            ' xmlR=errorDto 검증 실패했을경우, 타입 변환해서 보냄
            serializer = New Xml.Serialization.XmlSerializer(GetType(TResponse))
            ' A new StringReader is needed because the first one has already been consumed and
            ' disposed.
            Using reader As New StringReader(xmlR)
                Dim responseData = CType(serializer.Deserialize(reader), TResponse)
                Return responseData
            End Using
        Catch ex As MyException
            ' A status of 500 or more is logged and the method returns Nothing. Anything lower is
            ' thrown again as a new MyException with the same response and message.
            If ex.ErrorResponse.StatusCode >= 500 Then
                RequestMyException(ex)
            Else
                Throw New MyException(ex.ErrorResponse, ex.Message)
            End If
            Return Nothing
        Catch ex As Exception
            ' Every other failure is logged and thrown again, including transport errors and
            ' XmlSerializer's InvalidOperationException.
            Throw HandleHttpRequestException(ex)
        End Try
    End Function
    Shared Async Function PostAsync(Of TRequest, TResponse)(url As String, data As TRequest, Optional headers As Dictionary(Of String, String) = Nothing) As Task(Of TResponse)
        Try
            ' 요청 데이터를 직렬화
            Dim json As String = JsonConvert.SerializeObject(data)
            Dim contentData = New StringContent(json, System.Text.Encoding.UTF8, "application/json")
            ' Attaching the content to an explicit request allows custom headers to be sent.
            ' Unlike the XML overloads, the reply here is read as JSON.
            Dim request As New HttpRequestMessage(HttpMethod.Post, url) With {.Content = contentData}

            If headers IsNot Nothing Then
                For Each header As KeyValuePair(Of String, String) In headers
                    request.Headers.Add(header.Key, header.Value)
                Next
            End If

            ' API 호출
            Dim response As HttpResponseMessage = Await client.SendAsync(request)

            ' 응답 상태 확인
            response.EnsureSuccessStatusCode()

            ' 응답 데이터 읽기
            Dim jsonR As String = Await response.Content.ReadAsStringAsync()
            Return JsonConvert.DeserializeObject(Of TResponse)(jsonR)
        Catch ex As Net.Http.HttpRequestException
            Throw HandleHttpRequestException(ex)
        End Try
    End Function
End Class
