Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Orders of a reception (TABLE검진오더, go_ejauto = ej_auto). A cancelled order has go_dc '1'.
''' </summary>
Public Class ExamGumjinOrderRepository
    ''' <summary>
    ''' Builds the query from a condition fragment that is pasted into the SQL text as is, while the
    ''' values travel in param. Every finder below passes a fixed fragment with @-placeholders, and
    ''' each list comes back sorted by go_auto ascending.
    ''' </summary>
    Private Shared Function FindWhere(condition As String, param As Object) As List(Of ExamGumjinOrderModel)
        Return DatabaseModule.Query(Of ExamGumjinOrderModel)($"SELECT * FROM {DatabaseModule.TABLE검진오더}
WHERE {condition} ORDER BY go_auto", param).ToList()
    End Function

    Public Shared Function FindByEiautoList(jupsuAuto As Integer) As List(Of ExamGumjinOrderModel)
        ' Keeps the reception's orders whose go_dc is not '1'. Under SQL comparison rules, a row
        ' whose go_dc is NULL matches neither this filter nor FindByOrdercancel's go_dc = '1'.
        Return FindWhere("go_ejauto = @jupsuAuto AND go_dc <> '1'", New With {.jupsuAuto = jupsuAuto})
    End Function

    ''' <summary>
    ''' Runs the same query as FindByEiautoList and returns the same list, so a change to the filter
    ''' has to be repeated in each copy.
    ''' </summary>
    Public Shared Function FindGumJinOrderList(jupsuAuto As Integer) As List(Of ExamGumjinOrderModel)
        Return FindWhere("go_ejauto = @jupsuAuto AND go_dc <> '1'", New With {.jupsuAuto = jupsuAuto})
    End Function

    ''' <summary>
    ''' This is a third copy of the same non-cancelled filter.
    ''' </summary>
    Public Shared Function FindByConditions(jupsuAuto As Integer) As List(Of ExamGumjinOrderModel)
        Return FindWhere("go_ejauto = @jupsuAuto AND go_dc <> '1'", New With {.jupsuAuto = jupsuAuto})
    End Function

    ''' <summary>
    ''' Returns only the cancelled orders of the reception, the rows UpdateDcYuhyung has marked.
    ''' </summary>
    Public Shared Function FindByOrdercancel(jupsuAuto As Integer) As List(Of ExamGumjinOrderModel)
        Return FindWhere("go_ejauto = @jupsuAuto AND go_dc = '1'", New With {.jupsuAuto = jupsuAuto})
    End Function

    Public Shared Function FindByJupsuAutos(jupsuAutos As IEnumerable(Of Integer)) As List(Of ExamGumjinOrderModel)
        ' An empty input returns an empty list without touching the database.
        If Not jupsuAutos.Any() Then Return New List(Of ExamGumjinOrderModel)
        ' The keys are bound as one list parameter for the IN clause. For example, {3, 7} returns
        ' the non-cancelled orders of both receptions in one go_auto-ordered list.
        Return FindWhere("go_ejauto IN @jupsuAutos AND go_dc <> '1'", New With {.jupsuAutos = jupsuAutos.ToList()})
    End Function

    ''' <summary>
    ''' Cancels every order of the reception.
    ''' </summary>
    Public Shared Sub UpdateDc(jupsuAuto As Integer)
        ' An empty prefix turns the pattern into '%', which matches every non-NULL go_yuhyung of
        ' the reception.
        UpdateDcYuhyung(jupsuAuto, "")
    End Sub

    ''' <summary>
    ''' Cancels the reception's orders whose type starts with yuhyung ("D" cancels every cancer order).
    ''' </summary>
    Public Shared Sub UpdateDcYuhyung(jupsuAuto As Integer, yuhyung As String)
        ' The prefix is matched with LIKE, so "D" becomes 'D%'. A '%' or '_' inside yuhyung acts
        ' as a wildcard. Rows that are already cancelled also match and get a new go_dcuser and
        ' go_dcdate.
        DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE검진오더} SET
go_dc = '1',
go_dcuser = @user,
go_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE go_ejauto = @jupsuAuto
AND go_yuhyung LIKE CONCAT(@yuhyung, '%')", New With {.user = MUsrR.ID, .jupsuAuto = jupsuAuto, .yuhyung = yuhyung})
        ' The log is written after the update and records only the reception key, not which type
        ' prefix was cancelled.
        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE검진오더, "go_ejauto", jupsuAuto, MUsrR.ID)
    End Sub
End Class
