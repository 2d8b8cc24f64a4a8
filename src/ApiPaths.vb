Option Explicit On
Option Strict On

Public Class ApiPaths
    Public Shared ReadOnly NHIS_URL As String = If(Environment.GetEnvironmentVariable("TALLALIA_NHIS_URL"), "https://sis.nhis.or.kr").TrimEnd("/"c)
    ''' <summary>
    ''' Endpoints under NHIS_URL (environment variable TALLALIA_NHIS_URL, by default the insurer's host); a path change here affects every caller.
    ''' </summary>
    Public Shared ReadOnly MUNJIN_URL As String = NHIS_URL & "/openapi/hpte100/selectWebMunjinList.do"
    Public Shared ReadOnly GUMJIN_URL As String = NHIS_URL & "/openapi/hpte100/provideHccInfo.do"
    Public Shared ReadOnly SUGUM_URL As String = NHIS_URL & "/openapi/hpte100/insertDoneHccInfo.do"
End Class
