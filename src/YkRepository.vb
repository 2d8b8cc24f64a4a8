Imports cspModCommon.modCommon
Imports tallaLia.Models

''' <summary>
''' The host's reservation table yk in WSREC.DBDir. A cancelled booking has yk_dc '1'. The host's
''' tables have no log tables in examlog, so these writes leave no SaveLog row.
''' </summary>
Public Class YkRepository
    Private Const TABLE예약 As String = "yk"

    Private Shared Function FindWhere(condition As String, param As Object) As List(Of YkModel)
        Return DatabaseModule.Query(Of YkModel)(WSREC.DBDir, $"SELECT * FROM {TABLE예약}
WHERE yk_dc <> '1' AND {condition}
ORDER BY yk_ykymd, yk_yktime, yk_auto", param).ToList()
    End Function

    Public Shared Function IsExist(ymd As String, chart As String) As Boolean
        Return Find(ymd, chart) IsNot Nothing
    End Function

    Public Shared Function Find(ymd As String, chart As String) As YkModel
        Return FindWhere("yk_ykymd = @ymd AND yk_chart = @chart", New With {.ymd = ymd, .chart = chart}).FirstOrDefault()
    End Function

    Public Shared Function FindByChart(chart As String) As List(Of YkModel)
        Return FindWhere("yk_chart = @chart", New With {.chart = chart})
    End Function

    ''' <summary>
    ''' Bookings of the day in the room code (labbase lb_code, stored in yk_gubun).
    ''' </summary>
    Public Shared Function FindOfList(ymd As String, code As String) As List(Of YkModel)
        Return FindWhere("yk_ykymd = @ymd AND yk_gubun = @code", New With {.ymd = ymd, .code = code})
    End Function

    ''' <summary>
    ''' As FindOfList, narrowed to one doctor's bookings when docCode is not empty.
    ''' </summary>
    Public Shared Function Finds(ymd As String, gumjinCode As String, docCode As String) As List(Of YkModel)
        Return FindWhere("yk_ykymd = @ymd AND yk_gubun = @gumjinCode AND (@docCode = '' OR yk_jinchal = @docCode)",
                         New With {.ymd = ymd, .gumjinCode = gumjinCode, .docCode = If(docCode, "")})
    End Function

    ''' <summary>
    ''' Inserts the booking and sets yk.Auto to its new key.
    ''' </summary>
    Public Shared Sub Save(yk As YkModel)
        yk.Auto = DatabaseModule.QuerySingle(Of Integer)(WSREC.DBDir, $"
INSERT INTO {TABLE예약}(
yk_chojin, yk_gubun, yk_chart, yk_yuhyung, yk_hptel, yk_juso, yk_sebujuso, yk_ykymd,
yk_yktime, yk_suname, yk_dymd, yk_dtime, yk_jinchal, yk_sayu, yk_rtf, yk_check, yk_username, yk_dc
) VALUES (
@Chojin, @Gubun, @Chart, @YuHyung, @HpTel, @Juso, @SebuJuso, @Ymd,
@Time, @SuName, @Dymd, @Dtime, @Jinchal, @Sayu, @RTF, @Check, @UserName, @Dc
); SELECT LAST_INSERT_ID();", yk)
    End Sub

    ''' <summary>
    ''' Cancels the booking.
    ''' </summary>
    Public Shared Sub UpdateDc(model As YkModel)
        DatabaseModule.Execute(WSREC.DBDir, $"
UPDATE {TABLE예약} SET
yk_dc = '1',
yk_dcuser = @user,
yk_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE yk_auto = @Auto", New With {.user = MUsrR.ID, .Auto = model.Auto})
    End Sub
End Class
