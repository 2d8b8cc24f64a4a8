Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Registered codes (TABLE코드등록), keyed by screening type, sub-type and code.
''' </summary>
Public Class ExamCrRepository
    ''' <summary>
    ''' A null subgubun is queried as an empty string; returns an empty list when nothing matches.
    ''' </summary>
    Public Shared Function FindByRegister(gumjin As String, subgubun As String) As List(Of ExamCrModel)
        Return DatabaseModule.Query(Of ExamCrModel)($"SELECT * FROM {DatabaseModule.TABLE코드등록}
WHERE cr_gumjingubun = @gumjin AND cr_subgubun = @subgubun", New With {.gumjin = gumjin, .subgubun = If(subgubun, "")}).ToList()
    End Function

    Public Shared Sub Save(cr As ExamCrModel)
        ' Normalised on the caller's object before the lookup, so the SELECT, INSERT and UPDATE
        ' all use the same empty sub-type instead of a null.
        cr.SubGubun = If(cr.SubGubun, "")
        Dim old = DatabaseModule.QueryFirstOrDefault(Of ExamCrModel)($"SELECT * FROM {DatabaseModule.TABLE코드등록}
WHERE cr_gumjingubun = @GumJinGubun AND cr_subgubun = @SubGubun AND cr_code = @Code", cr)
        If old Is Nothing Then
            DatabaseModule.Execute($"INSERT INTO {DatabaseModule.TABLE코드등록}(cr_gumjingubun, cr_subgubun, cr_code, cr_target, cr_panjeong, cr_myung)
VALUES (@GumJinGubun, @SubGubun, @Code, @Target, @PanJeong, @Myung)", cr)
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE코드등록, "cr_gumjingubun", "cr_subgubun", "cr_code", cr.GumJinGubun, cr.SubGubun, cr.Code, MUsrR.ID)
        ElseIf Not old.IsEqual(cr) Then
            ' Updated by the three-column key rather than an auto number; only cr_target,
            ' cr_panjeong and cr_myung change.
            DatabaseModule.Execute($"UPDATE {DatabaseModule.TABLE코드등록} SET cr_target = @Target, cr_panjeong = @PanJeong, cr_myung = @Myung
WHERE cr_gumjingubun = @GumJinGubun AND cr_subgubun = @SubGubun AND cr_code = @Code", cr)
            LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE코드등록, "cr_gumjingubun", "cr_subgubun", "cr_code", cr.GumJinGubun, cr.SubGubun, cr.Code, MUsrR.ID)
        End If
    End Sub

    Public Shared Sub Delete(gumjinGubun As String, subGubun As String, code As String)
        ' The log call comes before the DELETE and runs whether or not a row matches. It gets
        ' subGubun as passed, while the query uses an empty string for null.
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE코드등록, "cr_gumjingubun", "cr_subgubun", "cr_code", gumjinGubun, subGubun, code, MUsrR.ID)
        DatabaseModule.Execute($"DELETE FROM {DatabaseModule.TABLE코드등록}
WHERE cr_gumjingubun = @gumjinGubun AND cr_subgubun = @subGubun AND cr_code = @code", New With {.gumjinGubun = gumjinGubun, .subGubun = If(subGubun, ""), .code = code})
    End Sub
End Class
