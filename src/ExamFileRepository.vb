Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Data-linkage files. Deletion is soft: fi_dc '1' marks a deleted row and '0' a live one.
''' </summary>
Public Class ExamFileRepository
    ''' <summary>
    ''' Live files whose creation date (yyyyMMdd) lies in the range, newest first.
    ''' </summary>
    Public Shared Function FindByCreationYmd(symd As String, eymd As String) As List(Of ExamFileModel)
        ' Dates are eight-digit yyyyMMdd strings, so the string comparisons order them as dates,
        ' and both ends are inclusive. Files from the same day come in reverse fi_auto order, so
        ' the latest saved comes first.
        Return DatabaseModule.Query(Of ExamFileModel)($"
SELECT * FROM {TABLE자료연계파일목록}
WHERE fi_creationymd >= @Symd
AND fi_creationymd <= @Eymd
AND fi_dc = '0'
ORDER BY fi_creationymd DESC, fi_auto DESC", New With {.Symd = symd, .Eymd = eymd}).ToList
    End Function

    ''' <summary>
    ''' Returns Nothing when no live file has this exact name, and CreateFiles then makes a new one;
    ''' a deleted file's name can therefore be used again.
    ''' </summary>
    Public Shared Function FindByFileName(fileName As String) As ExamFileModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamFileModel)($"
SELECT * FROM {TABLE자료연계파일목록}
WHERE fi_filename = @FileName
AND fi_dc = '0'", New With {.FileName = fileName})
    End Function

    Public Shared Sub Save(file As ExamFileModel)
        ' The insert and LAST_INSERT_ID run as one batch, and the new key is written back into
        ' file.Auto; CreateFiles uses that key for the list and detail rows.
        file.Auto = DatabaseModule.QuerySingle(Of Integer)($"
INSERT INTO {TABLE자료연계파일목록} (
fi_creationymd, fi_targetgubun, fi_gumjingubun, fi_gumjinyuhyung, fi_yuhyung, fi_filename, fi_creategubun, fi_dc, fi_inuser, fi_indate
)
VALUES
(
@CreationYmd, @TargetGubun, @GumjinGubun, @GumJinYuhyung, @Yuhyung, @FileName, @CreateGubun, @Dc, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
);
SELECT LAST_INSERT_ID();", file)

        LogManager.SaveLog(SaveLogKind.Insert, TABLE자료연계파일목록, "fi_auto", file.Auto, MUsrR.ID)
    End Sub

    Public Shared Sub Delete(auto As Integer)
        ' Only the file row is marked; its list and detail rows stay, which is why
        ' DeleteLinkageFile removes them first.
        LogManager.SaveLog(SaveLogKind.Delete, TABLE자료연계파일목록, "fi_auto", auto, MUsrR.ID)
        DatabaseModule.Execute($"UPDATE {TABLE자료연계파일목록} SET fi_dc = '1', fi_upuser = @UpUser, fi_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') WHERE fi_auto = @Auto", New With {.Auto = auto, .UpUser = MUsrR.ID})
    End Sub
End Class
