' Reads exam_injuk rows joined to their exam_jupsu rows within an inclusive ej_ymd range,
' optionally narrowed by gubun and state. The search variant also joins exam_gumjin and can filter
' by a yuhyung prefix. Each method appends an AND clause only for each non-empty filter, passes
' every filter value as a named parameter, and maps each result row into a
' CombinedInjukJupsuGumJinList. Both methods are shared and keep no state, so they can be called
' in any order.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Public Class CombinedInjukJupsuGumJinListRepository
    Public Shared Function GetCombinedGumJinList(targetGunbun As String, state As String, symd As String, eymd As String) As List(Of CombinedInjukJupsuGumJinList)
        Dim sql As String
        sql = $"
SELECT DISTINCT ei.*, 
{Decryptsql("ei.ei_jumin", "ei_jumin")},
ej.* 
FROM exam_injuk ei 
INNER JOIN exam_jupsu ej ON ei_auto = ej_eiauto 
WHERE ej.ej_ymd >= @symd 
AND ej.ej_ymd <= @eymd "

        ' An empty targetGunbun leaves the gubun unrestricted. The value is still passed in the
        ' parameter object but is then never referenced by the SQL.
        If Not IsEmpty(targetGunbun) Then
            sql &= " AND ei.ei_gubun = @targetGunbun"
        End If
        If Not IsEmpty(state) Then
            sql &= " AND ej.ej_state = @state"
        End If

        ' Newest reception date comes first, and rows with the same date are ordered by ei_chart.
        sql &= " ORDER BY ej.ej_ymd DESC, ei.ei_chart"


        ' Each row is split at ej_auto. Columns before it fill the injuk model, including the
        ' Decryptsql column placed ahead of ej.*. Columns from ej_auto on fill the jupsu model.
        Dim data = DatabaseModule.Query(Of ExamInjukModel, ExamJupsuModel, CombinedInjukJupsuGumJinList)(sql, Function(injuk, jupsu)

                                                                                                                Return New CombinedInjukJupsuGumJinList With
                                                                                                                {
                                                                                                                    .Injuk = injuk,
                                                                                                                    .Jupsu = jupsu
                                                                                                                }
                                                                                                            End Function, New With {symd, eymd, targetGunbun, state}, splitOn:="ej_auto")

        Return data
    End Function

    Public Shared Function SearchCombinedGumJin(targetGunbun As String, yuhyung As String, state As String, symd As String, eymd As String) As List(Of CombinedInjukJupsuGumJinList)
        Dim sql As String
        sql = $"Select DISTINCT ei.*, {Decryptsql("ei.ei_jumin", "ei_jumin")}, ej.* , eg.*
    FROM exam_injuk ei 
    INNER Join exam_jupsu ej ON ei_auto = ej_eiauto 
    INNER JOIN exam_gumjin eg ON ei_auto = eg_eiauto 
    WHERE ej.ej_ymd >= @symd 
    AND ej.ej_ymd <= @eymd "

        If Not IsEmpty(targetGunbun) Then
            sql &= " AND ei.ei_gubun = @targetGunbun"
        End If
        ' This is a prefix match. A yuhyung of 'A' keeps gumjin rows whose eg_yuhyung starts with
        ' A, such as 'A1' or 'AB'.
        If Not IsEmpty(yuhyung) Then
            sql &= " AND eg.eg_yuhyung LIKE CONCAT(@yuhyung, '%')"
        End If
        If Not IsEmpty(state) Then
            sql &= " AND ej.ej_state = @state"
        End If

        ' Grouping leaves one row per ei_name and ei_jumin pair, so a person with several
        ' receptions or gumjin rows in the range appears only once.
        sql &= " GROUP BY ei_name, ei_jumin "
        sql &= " ORDER BY ej.ej_ymd DESC, ei.ei_chart"


        ' The row splits into three objects at ej_auto and eg_auto. GumJinList therefore receives
        ' only the single gumjin row that remained after grouping, not every gumjin row of the
        ' person.
        Dim data = DatabaseModule.Query(Of ExamInjukModel, ExamJupsuModel, ExamGumJinModel, CombinedInjukJupsuGumJinList)(sql, Function(injuk, jupsu, gumJin)

                                                                                                                    Return New CombinedInjukJupsuGumJinList With
                                                                                                                    {
                                                                                                                        .Injuk = injuk,
                                                                                                                        .Jupsu = jupsu,
                                                                                                                        .GumJinList = New List(Of ExamGumJinModel) From {gumJin}
                                                                                                                    }
                                                                                                                End Function, New With {symd, eymd, targetGunbun, yuhyung, state}, splitOn:="ej_auto, eg_auto")

        Return data
    End Function


End Class
