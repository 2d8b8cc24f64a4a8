' Posts Munjin and Gumjin requests to the API and returns the typed reply, or Nothing when the
' request fails. Each public fetch turns its DTO into a dictionary and passes it to
' HandleApiRequest with a retry callback. HandleApiRequest posts once. If HandleException marks
' the session as expired, it runs the callback, which logs in through SeleniumManager and posts
' the same fields again.
Imports tallaLia.Models
Imports cspModCommon

Public Class Api
    Private Sub HandleException(ex As MyException, ByRef isNotLogin As Boolean)
        ' An HTTP 200 reply with this error code means the session expired; the flag lets the
        ' caller log in again and repeat the request. Any other error reply shows its message.
        If ex.ErrorResponse.StatusCode = 200 AndAlso ex.ErrorResponse.ErrorCode = "api.t.e.0015" Then
            isNotLogin = True
        ElseIf Not String.IsNullOrEmpty(ex.ErrorResponse.ErrorMessage) Then
            Msg(ex.ErrorResponse.ErrorMessage, MessageBoxButtons.OK, 1, "")
        Else
            ErrLog2($"API Error - Code: {ex.ErrorResponse.ErrorCode}, Message: {ex.ErrorResponse.ErrorMessage}", False)
        End If
    End Sub

    Public Async Function FetchMunjinAPI(injuk As ExamInjukModel, pwd As String) As Task(Of QuestionnaireDataList)
        Dim dto As New MunjinApiDto(injuk, pwd)
        Dim data = dto.ToDict()
        ' The retry lambda calls ToDict again, so the retry posts the same fields as the first
        ' attempt.
        Return Await HandleApiRequest(Of QuestionnaireDataList)(ApiPaths.MUNJIN_URL, data, Function() RetryLogin(Of QuestionnaireDataList)(ApiPaths.MUNJIN_URL, dto.ToDict()))
    End Function

    Public Async Function FetchGumjinAPI(wj As WjModel, gumjinRequest As String, gumjinType As String) As Task(Of GumjinDataList)
        Dim dto As New GumjinApiDto(wj, gumjinRequest, gumjinType)
        Dim data = dto.ToDict()
        Return Await HandleApiRequest(Of GumjinDataList)(ApiPaths.GUMJIN_URL, data, Function() RetryLogin(Of GumjinDataList)(ApiPaths.GUMJIN_URL, dto.ToDict()))
    End Function

    Private Async Function HandleApiRequest(Of T)(url As String, data As Dictionary(Of String, String), retryLoginFunc As Func(Of Task(Of T))) As Task(Of T)
        Dim isNotLogin As Boolean = False
        Try
            Return Await ApiBase.PostAsync(Of Object, T)(url, data)
        Catch ex As MyException
            HandleException(ex, isNotLogin)
        Catch ex2 As Exception
        End Try

        ' A retry happens only when the session-expired flag is set and a callback was given;
        ' other errors fall through to Nothing.
        If isNotLogin AndAlso retryLoginFunc IsNot Nothing Then
            Try
                Return Await retryLoginFunc.Invoke()
            Catch ex As MyException
                ' If the retry also reports an expired session, the flag is set again but nothing
                ' reruns, so the result is Nothing.
                HandleException(ex, isNotLogin)
            Catch ex2 As Exception
            End Try
        End If
        ' Callers must handle Nothing, which is returned for every failed or abandoned request.
        Return Nothing
    End Function

    Private Async Function RetryLogin(Of T)(url As String, injuk As ExamInjukModel, pwd As String) As Task(Of T)
        Dim seleniumManager As New SeleniumManager()
        Dim success = Await Task.Run(Function() seleniumManager.Start(True))
        If success Then
            Dim dto As New MunjinApiDto(injuk, pwd)
            Dim data = dto.ToDict()
            Return Await ApiBase.PostAsync(Of Object, T)(url, data)
        End If
        Return Nothing
    End Function
    Private Async Function RetryLogin(Of T)(url As String, data As Object) As Task(Of T)
        Dim seleniumManager As New SeleniumManager()
        ' The login runs on a background task so the caller's thread is not held; a False result
        ' skips the post.
        Dim success = Await Task.Run(Function() seleniumManager.Start(True))
        If success Then
            ' The data must be a Dictionary(Of String, String). Any other type throws, which
            ' HandleApiRequest catches and turns into Nothing.
            Return Await ApiBase.PostAsync(Of Object, T)(url, DirectCast(data, Dictionary(Of String, String)))
        End If
        Return Nothing
    End Function

End Class
