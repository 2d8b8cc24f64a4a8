' Loads exam_injuk rows joined to exam_sugum and exam_jupsu, and maps each row into a
' CombinedInjukJupsu holding the three models. One query reads every record. The others limit
' ej_ymd to an inclusive range and, unless radio is "00", limit es_exam_jongryu to values built
' from radio. The two grouped queries return one entry per ei_name and ei_jumin, while
' GetCombinedSuGumList keeps every joined row.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Public Class CommonCombinedRepository
    Public Shared Function GetCombinedExamList() As List(Of CombinedInjukJupsu)
        Dim sql As String
        sql = $" 
SELECT DISTINCT ei.*,{Decryptsql("ei.ei_jumin", "ei_jumin")}, es.*, ej.* FROM exam_injuk ei 
INNER JOIN exam_sugum es
ON ei_auto = es_eiauto 
INNER JOIN exam_jupsu ej
ON ei_auto = ej_eiauto 
GROUP BY ei_name, ei_jumin 
ORDER BY ej.ej_ymd DESC 
"
        ' Columns split at es_auto and then ej_auto into the injuk, sugum and jupsu models, in the
        ' order the SELECT lists the tables.
        Dim Data = DatabaseModule.Query(Of ExamInjukModel, ExamSugumModel, ExamJupsuModel, CombinedInjukJupsu)(sql, Function(injuk, sugum, jupsu)
                                                                              Return New CombinedInjukJupsu With
                                                                              {
                                                                                  .Injuk = injuk,
                                                                                  .SuGum = sugum,
                                                                                  .Jupsu = jupsu
                                                                              }
                                                                          End Function, splitOn:="es_auto, ej_auto")

        Return Data
    End Function
    ''' <summary>
    ''' 수검자 정보 기하기
    ''' </summary>
    ''' <param name="radio">종류 선택 00 타일 숫자 종류</param>
    Public Shared Function GetCombinedList(radio As String, symd As String, eymd As String) As List(Of CombinedInjukJupsu)
        Dim sql As String
        sql = $" 
SELECT DISTINCT ei.*,{Decryptsql("ei.ei_jumin", "ei_jumin")}, es.*, ej.* FROM exam_injuk ei 
INNER JOIN exam_sugum es
ON ei_auto = es_eiauto 
INNER JOIN exam_jupsu ej
ON ei_auto = ej_eiauto 
WHERE ej.ej_ymd >= @symd 
AND ej.ej_ymd <= @eymd "

        ' "00" means no kind filter. Any other value goes through FormatValuesForSQL, and its
        ' output is written straight into the SQL text, so only symd and eymd travel as
        ' parameters.
        If radio <> "00" Then
            sql &= $" AND es.es_exam_jongryu IN({FormatValuesForSQL(radio)})"
        End If

        ' Grouping keeps one row per person here, unlike GetCombinedSuGumList, which returns every
        ' joined row.
        sql &= " GROUP BY ei_name, ei_jumin "

        sql &= " ORDER BY ej.ej_ymd DESC "
        Dim Data = DatabaseModule.Query(Of ExamInjukModel, ExamSugumModel, ExamJupsuModel, CombinedInjukJupsu)(sql, Function(injuk, sugum, jupsu)
                                                                              Return New CombinedInjukJupsu With
                                                                              {
                                                                                  .Injuk = injuk,
                                                                                  .SuGum = sugum,
                                                                                  .Jupsu = jupsu
                                                                              }
                                                                          End Function, New With {symd, eymd}, splitOn:="es_auto, ej_auto")

        Return Data
    End Function

    Public Shared Function GetCombinedSuGumList(radio As String, symd As String, eymd As String) As List(Of CombinedInjukJupsu)
        Dim sql As String
        ' Without DISTINCT or GROUP BY, every joined combination becomes its own entry. For
        ' example, a person with two sugum rows and three jupsu rows in range yields six entries.
        sql = $" 
SELECT  ei.*,{Decryptsql("ei.ei_jumin", "ei_jumin")}, es.*, ej.* FROM exam_injuk ei 
INNER JOIN exam_sugum es
ON ei_auto = es_eiauto 
INNER JOIN exam_jupsu ej
ON ei_auto = ej_eiauto 
WHERE ej.ej_ymd >= @symd 
AND ej.ej_ymd <= @eymd "

        If radio <> "00" Then
            sql &= $" AND es.es_exam_jongryu IN({FormatValuesForSQL(radio)})"
        End If

        ' Within one reception date, entries are ordered by ei_chart, so a person's combinations
        ' sit next to each other.
        sql &= " ORDER BY ej.ej_ymd DESC, ei.ei_chart"

        Dim Data = DatabaseModule.Query(Of ExamInjukModel, ExamSugumModel, ExamJupsuModel, CombinedInjukJupsu)(sql, Function(injuk, sugum, jupsu)
                                                                                                                    Return New CombinedInjukJupsu With
                                                                              {
                                                                                  .Injuk = injuk,
                                                                                  .SuGum = sugum,
                                                                                  .Jupsu = jupsu
                                                                              }
                                                                                                                End Function, New With {symd, eymd}, splitOn:="es_auto, ej_auto")

        Return Data

    End Function
End Class
