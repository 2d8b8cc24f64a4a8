Option Explicit On
Option Strict On

Public Class ApiPaths
    ''' <summary>
    ''' Fixed endpoints; a host or path change here affects every caller.
    ''' </summary>
    Public Const MUNJIN_URL As String = "https://sis.nhis.or.kr/openapi/hpte100/selectWebMunjinList.do"
    Public Const GUMJIN_URL As String = "https://sis.nhis.or.kr/openapi/hpte100/provideHccInfo.do"
    Public Const SUGUM_URL As String = "https://sis.nhis.or.kr/openapi/hpte100/insertDoneHccInfo.do"
End Class
