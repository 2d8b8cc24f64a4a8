' Reads and writes detail rows that link a record from the list table (fd_flauto) to a parent key
' (fd_fiauto) and to exam keys (fd_eiauto, fd_ejauto), with type and sub-item columns. Rows are
' only ever inserted or hard-deleted in bulk by parent key, and none of these calls writes a log
' entry.
Imports cspModCommon
Imports tallaLia.Models

Public Class ExamFileDetailsRepository
    Public Shared Function FindByFiAuto(fiAuto As Integer) As List(Of ExamFileDetailsModel)
        Return DatabaseModule.Query(Of ExamFileDetailsModel)($"SELECT *
FROM {TABLE자료연계수검자검진항목}
WHERE fd_fiauto = @FiAuto ", New With {.FiAuto = fiAuto})
    End Function
    Public Shared Function FindByFlAuto(flAuto As Integer) As List(Of ExamFileDetailsModel)
        Return DatabaseModule.Query(Of ExamFileDetailsModel)($"SELECT *
FROM {TABLE자료연계수검자검진항목}
WHERE fd_flauto = @FlAuto ", New With {.FlAuto = flAuto})
    End Function

    ''' <summary>
    ''' Narrows the rows of one fd_fiauto to a single fd_eiauto. An empty list means there is no
    ''' match.
    ''' </summary>
    Public Shared Function Find(fiAuto As Integer, eiAuto As Integer) As List(Of ExamFileDetailsModel)
        Return DatabaseModule.Query(Of ExamFileDetailsModel)($"
SELECT * FROM {TABLE자료연계수검자검진항목}
WHERE fd_fiauto = @FiAuto
AND fd_eiauto = @eiAuto ", New With {.fiAuto = fiAuto, .eiAuto = eiAuto})
    End Function

    ''' <summary>
    ''' A plain INSERT with no existence check, so calling it twice with the same values stores two
    ''' rows.
    ''' </summary>
    Public Shared Sub Save(fd As ExamFileDetailsModel)
        DatabaseModule.Execute($"INSERT INTO {TABLE자료연계수검자검진항목}(
fd_fiauto, fd_flauto, fd_eiauto, fd_ejauto, fd_yuhyung, fd_Sebu) 
VALUES (
@FiAuto, @FlAuto, @EiAuto, @EjAuto, @Yuhyung, @Sebu
)", fd)
    End Sub

    ''' <summary>
    ''' Removes all detail rows under the given fd_fiauto at once.
    ''' </summary>
    Public Shared Sub DeletebyFiAuto(fiAuto As Integer)
        DatabaseModule.Execute($"DELETE FROM {TABLE자료연계수검자검진항목}
    WHERE fd_fiauto = @FiAuto", New With {.FiAuto = fiAuto})
    End Sub
    ''' <summary>
    ''' Removes all detail rows that point to one list record.
    ''' </summary>
    Public Shared Sub DeletebyFlAuto(flAuto As Integer)
        DatabaseModule.Execute($"DELETE FROM {TABLE자료연계수검자검진항목}
    WHERE fd_flauto = @FlAuto", New With {.FlAuto = flAuto})
    End Sub
End Class
