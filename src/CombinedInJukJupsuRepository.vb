Imports tallaLia.Models
Imports cspModCommon.modCommon
Public Class CombinedInJukJupsuRepository
    ''' <summary>
    ''' An empty saup matches every workplace. A non-empty dc excludes receptions whose ej_dc equals
    ''' it. Results are newest date first, then ej_auto ascending.
    ''' </summary>
    Public Shared Function GetCombinedInjukJupsuList(symd As String, eymd As String, saup As String, Optional dc As String = Nothing) As List(Of CombinedSearchKind)
        Dim sql As String
        ' DISTINCT removes repeated examinee and reception row pairs from the join. The Decryptsql
        ' fragment supplies the column named ei_jumin that the mapper later reads into Jumin.
        sql = $"
SELECT DISTINCT ei.*, 
{Decryptsql("ei.ei_jumin", "ei_jumin")},
ej.* 
FROM exam_injuk ei 
INNER JOIN exam_jupsu ej ON ei_auto = ej_eiauto 
WHERE ej.ej_ymd >= @symd 
AND ej.ej_ymd <= @eymd
"
        ' Each optional filter starts with AND, so either, both or neither can follow the fixed
        ' WHERE date range. A saup of "A1" adds only the workplace clause. An empty saup adds
        ' nothing.
        If IsEmpty(saup) = False Then
            ' The trailing space keeps this clause apart from the dc clause that may follow.
            sql &= "AND ei.ei_saup = @saup "
        End If
        If IsEmpty(dc) = False Then
            ' There is no trailing space here, so the ORDER BY text below must start with its own
            ' leading space to stay separate.
            sql &= "AND ej.ej_dc <> @dc"
        End If
        sql += " ORDER by ej.ej_ymd DESC , ej.ej_auto  "

        ' The splitOn value divides each joined row at ej_auto: earlier columns fill the
        ' ExamInjukModel and ej_auto onward fill the ExamJupsuModel. All four values always go in
        ' the parameter object, even when a clause that uses them was skipped.
        Dim data = DatabaseModule.Query(Of ExamInjukModel, ExamJupsuModel, CombinedSearchKind)(sql, Function(injuk As ExamInjukModel, jupsu As ExamJupsuModel) As CombinedSearchKind
                                                                                                        ' Jumin is overwritten per row with the DecryptValue
                                                                                                        ' result, passing "" as the second argument, before
                                                                                                        ' the pair is wrapped.
                                                                                                        injuk.Jumin = cspModCommon.modCommon.DecryptValue(injuk.Jumin, "")
                                                                                                        Return New CombinedSearchKind With
                                                                                                            {
                                                                                                                .Injuk = injuk,
                                                                                                                .Jupsu = jupsu,
                                                                                                                .OrderList = Nothing
                                                                                                            }
                                                                                                    End Function, New With {symd, eymd, saup, dc}, splitOn:="ej_auto")
        Return data
    End Function

    ''' <summary>
    ''' Gives one examinee's reception on a single date. It returns Nothing when there is none, and
    ''' if several match, only the first row the database returns is kept.
    ''' </summary>
    Public Shared Function GetCombinedInjukJupsu(eiauto As Integer, JupsuYmd As String) As CombinedIjEj
        Dim sql As String
        ' The examinee key is an Integer written straight into the SQL text, while the date goes
        ' in as the @JupsuYmd parameter.
        sql = $"
Select DISTINCT ei.*, 
{Decryptsql("ei.ei_jumin", "ei_jumin")},
ej.* 
FROM exam_injuk ei 
INNER JOIN exam_jupsu ej ON ei_auto = ej_eiauto
WHERE ei_auto = {eiauto}
AND ej.ej_ymd = @JupsuYmd"

        ' The mapping and split match the list query. The lambda runs for every returned row, even
        ' though FirstOrDefault keeps only one.
        Dim data = DatabaseModule.Query(Of ExamInjukModel, ExamJupsuModel, CombinedIjEj)(sql, Function(injuk As ExamInjukModel, jupsu As ExamJupsuModel) As CombinedIjEj
                                                                                                  injuk.Jumin = cspModCommon.modCommon.DecryptValue(injuk.Jumin, "")
                                                                                                  Return New CombinedIjEj With
                                                                                                      {
                                                                                                          .Injuk = injuk,
                                                                                                          .Jupsu = jupsu
                                                                                                      }
                                                                                              End Function, New With {JupsuYmd}, splitOn:="ej_auto").FirstOrDefault()
        Return data
    End Function
End Class
