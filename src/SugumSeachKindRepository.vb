' Lists exam_injuk rows with each of their exam_jupsu rows in an inclusive ej_ymd range as
' CombinedSearchKind items. Optionally, only receptions with a given ej_dc value are kept. The
' order list on each item is not filled by this query.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Public Class SugumSeachKindRepository
    Public Shared Function GetCombinedInjukJupsuList(symd As String, eymd As String, Optional dc As String = Nothing) As List(Of CombinedSearchKind)
        Dim sql As String
        sql = $"
SELECT DISTINCT ei.*, 
{Decryptsql("ei.ei_jumin", "ei_jumin")},
ej.* 
FROM exam_injuk ei 
INNER JOIN exam_jupsu ej ON ei_auto = ej_eiauto 
WHERE ej.ej_ymd >= @symd 
AND ej.ej_ymd <= @eymd"
        ' dc defaults to Nothing. When it is empty, no ej_dc filter is added and every reception
        ' in range is returned.
        If IsEmpty(dc) = False Then
            sql &= " And ej.ej_dc = @dc"
        End If
        ' DESC applies only to ej_auto. Dates run ascending, and within one date the highest
        ' ej_auto comes first.
        sql += " ORDER by ej.ej_ymd, ej.ej_auto DESC "

        ' Each row is split at ej_auto into the injuk and jupsu models. OrderList is set to
        ' Nothing rather than to an empty list.
        Dim data = DatabaseModule.Query(Of ExamInjukModel, ExamJupsuModel, CombinedSearchKind)(sql, Function(injuk As ExamInjukModel, jupsu As ExamJupsuModel) As CombinedSearchKind
                                                                                                        Return New CombinedSearchKind With
                                                                                                            {
                                                                                                                .Injuk = injuk,
                                                                                                                .Jupsu = jupsu,
                                                                                                                .OrderList = Nothing
                                                                                                            }
                                                                                                    End Function, New With {symd, eymd, dc}, splitOn:="ej_auto")


        Return CType(data, List(Of CombinedSearchKind))
    End Function
End Class
