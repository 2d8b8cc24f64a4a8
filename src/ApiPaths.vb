Option Explicit On
Option Strict On

Public Class ApiPaths
    ''' <summary>
    ''' The insurer's host: environment variable TALLALIA_NHIS_URL (read at each request), by default the insurer's own.
    ''' </summary>
    Public Shared ReadOnly Property NHIS_URL As String
        Get
            Return If(Environment.GetEnvironmentVariable("TALLALIA_NHIS_URL"), "https://sis.nhis.or.kr").TrimEnd("/"c)
        End Get
    End Property
    ''' <summary>
    ''' Endpoints under NHIS_URL; a path change here affects every caller.
    ''' </summary>
    Public Shared ReadOnly Property MUNJIN_URL As String
        Get
            Return NHIS_URL & "/openapi/hpte100/selectWebMunjinList.do"
        End Get
    End Property
    Public Shared ReadOnly Property GUMJIN_URL As String
        Get
            Return NHIS_URL & "/openapi/hpte100/provideHccInfo.do"
        End Get
    End Property
    Public Shared ReadOnly Property SUGUM_URL As String
        Get
            Return NHIS_URL & "/openapi/hpte100/insertDoneHccInfo.do"
        End Get
    End Property
End Class
