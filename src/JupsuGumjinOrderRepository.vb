''' <summary>
''' Returns, as two-string tuples, the distinct go_yuhyung and go_sebuyuhyung pairs for one
''' ej_eiauto on one ej_ymd, skipping receptions with ej_dc '1' and yuhyung 'ZZ'.
''' </summary>
Public Class JupsuGumjinOrderRepository

    Public Shared Function FindByEiautoYmd(eiauto As Integer, ymd As String) As List(Of (String, String))
        Return DatabaseModule.Query(Of (String, String))($"
    SELECT DISTINCT go_yuhyung, go_sebuyuhyung FROM {TABLE접수}
    INNER JOIN {TABLE검진오더} 
    ON ej_auto = go_ejauto
    WHERE ej_eiauto = @eiauto
    AND ej_dc <> '1'  
    AND ej_ymd = @ymd
    AND go_yuhyung <> 'ZZ'", New With {eiauto, ymd}).ToList
    End Function

End Class
