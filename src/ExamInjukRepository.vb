' Reads person rows from TABLE인적 by ei_auto into ExamInjukModel, with ei_jumin decrypted by
' Decryptsql inside the SQL.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports Dapper
Imports MySql.Data.MySqlClient

Public Class ExamInjukRepository

    ''' <summary>
    ''' 인적사항 데이타 핸들링(수검자 주민번호)
    ''' </summary>
    Public Shared Function FindjuminList(auto As Integer) As ExamInjukModel
        ' Only ei_jumin and ei_name are selected, so other properties keep their defaults, and
        ' unlike FindByAuto no DecryptValue pass follows.
        Return QueryFirstOrDefault(Of ExamInjukModel)($"
SELECT {Decryptsql("ei_jumin", "ei_jumin")}, ei_name FROM {TABLE인적}
WHERE ei_auto = {auto} ")
    End Function

    ''' <summary>
    ''' 인적사항 데이타 핸들링
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamInjukModel
        Dim ex = QueryFirstOrDefault(Of ExamInjukModel)($" 
SELECT ei_auto, ei_yyyy, ei_name, {Decryptsql("ei_jumin", "ei_jumin")}, ei_birth, ei_sex,
ei_chart, ei_jisa, ei_jungno, ei_gubun, ei_jindan_target, ei_health_center_name,
ei_health_center_kiho, ei_searchdate, ei_zipcode, ei_juso, ei_detailjuso, ei_email, ei_phone,
ei_mobile, ei_susin
FROM {TABLE인적}
WHERE ei_auto = {auto} ")
        ' A Jumin that StringModule.IsEmpty finds non-empty gets a second DecryptValue pass after
        ' the SQL-side Decryptsql.
        If Not StringModule.IsEmpty(ex.Jumin) Then
            ex.Jumin = DecryptValue(ex.Jumin, "")
        End If

        Return ex

    End Function

End Class
