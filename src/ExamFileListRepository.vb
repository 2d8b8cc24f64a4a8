' Manages list rows identified by fl_auto, each tied to a parent fl_fiauto and carrying a receipt
' date, chart number, name, birth date and lifestyle flag. Deletion is soft: Delete sets fl_dc to
' '1', and only Find and FindByEfAuto filter on fl_dc = '0'. Save inserts a row, reads back the
' generated id and writes it onto the model.
Imports cspModCommon
Imports tallaLia.Models

Public Class ExamFileListRepository
    ''' <summary>
    ''' Returns the row even if it has been soft-deleted.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamFileListModel
        Dim item As ExamFileListModel = DatabaseModule.QueryFirstOrDefault(Of ExamFileListModel)($"SELECT *
FROM {TABLE자료연계수검자목록}
WHERE fl_auto = @auto ", New With {.auto = auto})
        Return item
    End Function

    ''' <summary>
    ''' Same lookup as FindByAuto, but it returns Nothing for a soft-deleted row.
    ''' </summary>
    Public Shared Function Find(auto As Integer) As ExamFileListModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamFileListModel)($"
SELECT * FROM {TABLE자료연계수검자목록}
WHERE fl_auto = @Auto
AND fl_dc = '0'", New With {.auto = auto})
    End Function

    ''' <summary>
    ''' Despite its name, this filters on fl_fiauto, and it excludes soft-deleted rows.
    ''' </summary>
    Public Shared Function FindByEfAuto(fiAuto As Integer) As List(Of ExamFileListModel)
        Return DatabaseModule.Query(Of ExamFileListModel)($"
SELECT * FROM {TABLE자료연계수검자목록}
WHERE fl_fiauto = @FiAuto
AND fl_dc = '0'", New With {.fiAuto = fiAuto})
    End Function

    ''' <summary>
    ''' Has no fl_dc filter, so soft-deleted rows on that date are included.
    ''' </summary>
    Public Shared Function FindByJupsuYmd(jupsuYmd As String) As List(Of ExamFileListModel)
        Return DatabaseModule.Query(Of ExamFileListModel)($"
SELECT * FROM {TABLE자료연계수검자목록}
WHERE fl_jupsuymd = @JupsuYmd ", New With {.JupsuYmd = jupsuYmd})
    End Function

    Public Shared Sub Save(dataLinkageTestee As ExamFileListModel)
        ' LAST_INSERT_ID returns the id generated by the preceding INSERT on the same connection,
        ' so both statements are sent together in one command.
        Dim insertAuto As Integer = DatabaseModule.QuerySingle(Of Integer)($"
INSERT INTO {TABLE자료연계수검자목록} (
fl_fiauto, fl_eiauto, fl_ejauto, fl_jupsuymd, fl_chart, fl_name, fl_birthdate, fl_lifestyle, fl_dc, fl_inuser, fl_indate 
)
VALUES 
(
@fiAuto, @eiAuto, @EjAuto, @JupsuYmd, @Chart, @Name, @BirthDate, @Lifestyle, @Dc, @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
);
SELECT LAST_INSERT_ID();", dataLinkageTestee)

        ' Callers can use the model's Auto straight away, for example as fd_flauto on detail rows.
        dataLinkageTestee.Auto = insertAuto

        LogManager.SaveLog(SaveLogKind.Insert, TABLE자료연계수검자목록, "fl_eiauto", dataLinkageTestee.EiAuto, MUsrR.ID)
    End Sub
    ''' <summary>
    ''' Does not change fl_fiauto, fl_eiauto or fl_ejauto, and writes no log entry. Restoring a row
    ''' requires setting Dc back to '0'.
    ''' </summary>
    Public Shared Sub Update(testee As ExamFileListModel)
        DatabaseModule.Execute($"
UPDATE {TABLE자료연계수검자목록} 
SET 
fl_jupsuymd = @JupsuYmd, 
fl_chart = @Chart, 
fl_name = @Name, 
fl_birthdate = @BirthDate, 
fl_lifestyle = @Lifestyle, 
fl_dc = @Dc, 
fl_upuser = @UpUser, 
fl_update =  DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE fl_auto = @Auto
", testee)
    End Sub
    ''' <summary>
    ''' The row stays in the table, and the log records its fl_auto before fl_dc is flipped.
    ''' </summary>
    Public Shared Sub Delete(auto As Integer)
        LogManager.SaveLog(SaveLogKind.Delete, TABLE자료연계수검자목록, "fl_auto", auto, MUsrR.ID)
        DatabaseModule.Execute($"UPDATE {TABLE자료연계수검자목록} SET fl_dc = '1' WHERE fl_auto = @Auto", New With {.auto = auto})
    End Sub
End Class
