' Returns the checkup API key for a saup code. Codes "01" to "04" each read their own numbered key
' from the base list, and any other code falls back to the eligibility-check API key setting.
Option Explicit On
Option Strict On

Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Net.Security
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography.X509Certificates
Imports cspModCommon
Imports cspModCommon.LegacyFunctions
Imports Newtonsoft.Json

Module ApiModule
    Public Function GetAPIKey(saup As String) As String
        Select Case saup
            Case "01" : Return (clsBaseList.Seeks("검진실", "검진API인증키1", "bl_myung"))
            Case "02" : Return (clsBaseList.Seeks("검진실", "검진API인증키2", "bl_myung"))
            Case "03" : Return (clsBaseList.Seeks("검진실", "검진API인증키3", "bl_myung"))
            Case "04" : Return (clsBaseList.Seeks("검진실", "검진API인증키4", "bl_myung"))
            ' Nothing, an empty string or an unpadded code such as "1" ends up here. Trim is
            ' applied only to this fallback; the four looked-up keys are returned as found.
            Case Else : Return (Trim(BaseListR.검진실.자격확인API인증키))
        End Select
    End Function

End Module
