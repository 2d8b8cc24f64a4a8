Imports tallaLia.Models
Imports cspModCommon
Imports Dapper

''' <summary>
''' Reads and writes rows of DatabaseModule.TABLE간암, keyed either by gan_auto or by the pair
''' gan_eiauto plus gan_gubun. Save drives writes: FindAutoByEiAuto checks whether the pair already
''' has a row and an insert follows when it does not. Otherwise the stored row is loaded with
''' FindByAuto and UpDate runs only if IsEqual reports a difference. gan_panjumin is written through
''' a modCommon.Encryptsql fragment and read back through Decryptsql plus DecryptValue, so both
''' sides must change together. Each write and delete also records a LogManager.SaveLog entry.
''' </summary>
Public Class ExamGanRepository
    Public Shared Function FindByAuto(auto As Integer) As ExamGanModel
        ' Nothing comes back when no row has this gan_auto; the ?. check below then skips
        ' decryption and Nothing is returned to the caller.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamGanModel)($"SELECT *, {modCommon.Decryptsql("gan_panjumin", "gan_panjumin")} FROM {DatabaseModule.TABLE간암}
WHERE gan_auto = @Auto", New With {.auto = auto})

        ' Blank or whitespace values are left as read; only a non-blank Panjumin goes through
        ' DecryptValue.
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")

        Return result
    End Function


    Public Shared Function FindAutoByEiAuto(eiAuto As Integer, gubun As String) As Integer
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamGanModel)($"
SELECT gan_auto FROM {DatabaseModule.TABLE간암}
WHERE gan_eiauto = @eiAuto
AND gan_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})

        ' A missing row maps to 0, which Save reads as "no row yet" and answers with an insert.
        Return If(result?.Auto, 0)
    End Function
    ''' <summary>
    ''' Returns the full row for the (eiAuto, gubun) pair, with Panjumin decrypted the same way as
    ''' in FindByAuto.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer, gubun As String) As ExamGanModel

        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamGanModel)($"SELECT *, {modCommon.Decryptsql("gan_panjumin", "gan_panjumin")}
FROM {DatabaseModule.TABLE간암}
WHERE gan_eiauto = @eiAuto
AND gan_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})

        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")

        Return result
    End Function

    ''' <summary>
    ''' Only gan_ymd and gan_pwd are loaded; every other property keeps its default value and
    ''' Panjumin is not decrypted.
    ''' </summary>
    Public Shared Function FindYmd(eiAuto As Integer, gubun As String) As ExamGanModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamGanModel)($"SELECT gan_ymd, gan_pwd
FROM {DatabaseModule.TABLE간암}
WHERE gan_eiauto = @eiAuto
AND gan_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})
    End Function

    Public Shared Sub Save(gan As ExamGanModel)
        ' The existence check uses Eiauto and Gubun only, so each pair counts as one record; the
        ' caller's gan.Auto plays no part in the lookup.
        Dim ganAuto = ExamGanRepository.FindAutoByEiAuto(gan.Eiauto, gan.Gubun)

        If ganAuto <= 0 Then

            ' MySQL REPLACE INTO, with gan_auto left out of the column list; gan_panjumin is
            ' spliced in as an Encryptsql fragment rather than bound as a parameter, and
            ' gan_indate is set by the server as a 14-digit yyyymmddhhmmss string.
            DatabaseModule.Execute($"
    REPLACE INTO {DatabaseModule.TABLE간암}(
        gan_eiauto, gan_gubun, gan_ymd, gan_panymd, 
        gan_place, gan_prior, gan_fee, gan_pwd, gan_doctor, 
        gan_meonheo, gan_pandoctor, gan_panmeonheo, gan_panjumin, 
        gan_afp, gan_general, gan_precision_value, gan_precision_unit, 
        gan_standards, gan_sogyeon1, gan_sogyeon2, gan_sogyeon3, 
        gan_sogyeon4, gan_sogyeon5, gan_sogyeon6, gan_sogyeon7, 
        gan_liver1_1, gan_liver1_2, gan_liver1_3, gan_liver1_4, 
        gan_liver1_5, gan_liver1_6, gan_liver1_7, gan_liver1_8,
        gan_liver2_1, gan_liver2_2, gan_liver2_3, gan_liver2_4, gan_liver2_5, 
        gan_liver2_6, gan_liver2_7, gan_liver2_8, gan_lesionsize1, gan_lesionsize2, 
        gan_lesionsize3, gan_etc1, gan_etc2, gan_etc3, 
        gan_etc4, gan_etc5, gan_etc6, gan_etc6text, 
        gan_etc7, gan_etc7text, gan_pangubun, gan_pantext, 
        gan_memo, gan_inuser, gan_indate 
    ) VALUES (
        @Eiauto, @Gubun, @Ymd, @PanYmd, 
        @Place, @Prior, @Fee, @Pwd, @Doctor, 
        @Meonheo, @PanDoctor, @PanMeonheo, {modCommon.Encryptsql(gan.Panjumin)}, 
        @AFP, @General, @PrecisionValue, @PrecisionUnit, 
        @Standards, @Sogyeon1, @Sogyeon2, @Sogyeon3, 
        @Sogyeon4, @Sogyeon5, @Sogyeon6, @Sogyeon7, 
        @Liver1_1, @Liver1_2, @Liver1_3, @Liver1_4, 
        @Liver1_5, @Liver1_6, @Liver1_7, @Liver1_8,
        @Liver2_1, @Liver2_2, @Liver2_3, @Liver2_4, @Liver2_5, 
        @Liver2_6, @Liver2_7, @Liver2_8, @LesionSize1, @LesionSize2, 
        @LesionSize3, @Etc1, @Etc2, @Etc3, 
        @Etc4, @Etc5, @Etc6, @Etc6Text, 
        @Etc7, @Etc7Text, @PanGubun, @PanText, 
        @Memo, @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
    )", gan)

            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE간암, "gan_eiauto", "gan_gubun", gan.Eiauto, gan.Gubun, MUsrR.ID)
        Else
            ' If IsEqual finds the stored row unchanged, nothing is written and no log entry is
            ' made.
            Dim dbGan = ExamGanRepository.FindByAuto(ganAuto)
            If dbGan.IsEqual(gan) = False Then
                ' UpDate matches WHERE gan_auto = @Auto, so the found key must be copied onto the
                ' model first, replacing any Auto the caller supplied.
                gan.Auto = ganAuto
                ExamGanRepository.UpDate(gan)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every listed column of the row whose gan_auto equals gan.Auto. gan_eiauto is not
    ''' in the SET list while gan_gubun is, and gan_upuser and gan_update are stamped instead of the
    ''' insert columns.
    ''' </summary>
    Public Shared Sub UpDate(gan As ExamGanModel)
        DatabaseModule.Execute($"
    UPDATE {DatabaseModule.TABLE간암}  
    SET 
        gan_gubun = @Gubun, 
        gan_ymd = @Ymd, 
        gan_panymd = @PanYmd, 
        gan_place = @Place, 
        gan_prior = @Prior, 
        gan_fee = @Fee, 
        gan_pwd = @Pwd, 
        gan_doctor = @Doctor, 
        gan_meonheo = @Meonheo, 
        gan_pandoctor = @PanDoctor, 
        gan_panmeonheo = @PanMeonheo, 
        gan_panjumin = {modCommon.Encryptsql(gan.Panjumin)}, 
        gan_afp = @AFP, 
        gan_general = @General, 
        gan_precision_value = @PrecisionValue, 
        gan_precision_unit = @PrecisionUnit, 
        gan_standards = @Standards, 
        gan_sogyeon1 = @Sogyeon1, 
        gan_sogyeon2 = @Sogyeon2, 
        gan_sogyeon3 = @Sogyeon3, 
        gan_sogyeon4 = @Sogyeon4, 
        gan_sogyeon5 = @Sogyeon5, 
        gan_sogyeon6 = @Sogyeon6, 
        gan_sogyeon7 = @Sogyeon7, 
        gan_liver1_1 = @Liver1_1, 
        gan_liver1_2 = @Liver1_2, 
        gan_liver1_3 = @Liver1_3, 
        gan_liver1_4 = @Liver1_4, 
        gan_liver1_5 = @Liver1_5, 
        gan_liver1_6 = @Liver1_6, 
        gan_liver1_7 = @Liver1_7, 
        gan_liver1_8 = @Liver1_8, 
        gan_liver2_1 = @Liver2_1, 
        gan_liver2_2 = @Liver2_2, 
        gan_liver2_3 = @Liver2_3, 
        gan_liver2_4 = @Liver2_4, 
        gan_liver2_5 = @Liver2_5, 
        gan_liver2_6 = @Liver2_6, 
        gan_liver2_7 = @Liver2_7, 
        gan_liver2_8 = @Liver2_8, 
        gan_lesionsize1 = @LesionSize1, 
        gan_lesionsize2 = @LesionSize2, 
        gan_lesionsize3 = @LesionSize3, 
        gan_etc1 = @Etc1, 
        gan_etc2 = @Etc2, 
        gan_etc3 = @Etc3, 
        gan_etc4 = @Etc4, 
        gan_etc5 = @Etc5, 
        gan_etc6 = @Etc6, 
        gan_etc6text = @Etc6Text, 
        gan_etc7 = @Etc7, 
        gan_etc7text = @Etc7Text, 
        gan_pangubun = @PanGubun, 
        gan_pantext = @PanText, 
        gan_memo = @Memo, 
        gan_upuser = @UpUser, 
        gan_update = DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')
        WHERE 
        gan_auto = @Auto
    ", gan)

        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE간암, "gan_eiauto", "gan_gubun", gan.Eiauto, gan.Gubun, MUsrR.ID)
    End Sub

    Public Shared Sub DeleteGanUpByEiauto(eiAuto As Integer)
        ' The log is written before the DELETE runs, so an entry is recorded even when no row
        ' matches.
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE간암, "gan_eiauto", eiAuto, MUsrR.ID)
        ' Only rows with gan_gubun '08' for this eiAuto are removed; rows with any other gubun
        ' value stay.
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE간암}
WHERE gan_eiauto = @eiAuto
AND gan_gubun = '08' ", New With {.eiauto = eiAuto})
    End Sub

    ''' <summary>
    ''' Works like DeleteGanUpByEiauto but for gan_gubun '11'; its log call records only eiAuto, not
    ''' which gubun was removed.
    ''' </summary>
    Public Shared Sub DeleteGanDownByEiauto(eiAuto As Integer)
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE간암, "gan_eiauto", eiAuto, MUsrR.ID)

        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE간암}
WHERE gan_eiauto = @eiAuto
AND gan_gubun = '11' ", New With {.eiauto = eiAuto})
    End Sub
End Class
