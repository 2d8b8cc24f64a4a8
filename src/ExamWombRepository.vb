Imports cspModCommon
Imports tallaLia.Models

Public Class ExamWombRepository
    ''' <summary>
    ''' Returns Nothing when no wb_auto matches. The resident-number field gets the Decryptsql
    ''' column expression in SQL, then DecryptValue in code when non-blank.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamWombModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWombModel)($"
SELECT *, {modCommon.Decryptsql("wb_panjumin", "wb_panjumin")} FROM {DatabaseModule.TABLE자궁경부암}
WHERE wb_auto = @Auto ", New With {.Auto = auto})
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then
            result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")
        End If
        Return result
    End Function

    ''' <summary>
    ''' Unlike the wi table, rows here are keyed by eiAuto alone. A missing row yields 0, which Save
    ''' treats as the insert case.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWombModel)($"
SELECT wb_auto FROM {DatabaseModule.TABLE자궁경부암}
WHERE wb_eiauto = @eiAuto ", New With {.eiAuto = eiAuto})

        Return If(result?.Auto, 0)
    End Function

    ''' <summary>
    ''' Returns the full row for eiAuto with the resident number passed through the same two
    ''' decryption steps as FindByAuto, or Nothing if absent.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamWombModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWombModel)($"
SELECT *, {modCommon.Decryptsql("wb_panjumin", "wb_panjumin")} FROM {DatabaseModule.TABLE자궁경부암}
WHERE wb_eiauto = @eiAuto ", New With {.eiAuto = eiAuto})
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then
            result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")
        End If
        Return result
    End Function

    ''' <summary>
    ''' Only wb_ymd is filled on the returned model; the result is Nothing when no row exists.
    ''' </summary>
    Public Shared Function FindYmd(eiAuto As Integer) As ExamWombModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWombModel)($"
SELECT wb_ymd FROM {DatabaseModule.TABLE자궁경부암}
WHERE wb_eiauto = @eiAuto ", New With {.eiAuto = eiAuto})
        Return result
    End Function


    ''' <summary>
    ''' Inserts when no row exists for womb.Eiauto. Otherwise it updates only if IsEqual finds a
    ''' difference from the stored, already-decrypted row, and it sets womb.Auto so that Update's
    ''' WHERE clause matches.
    ''' </summary>
    Public Shared Sub Save(womb As ExamWombModel)
        Dim auto = FindAutoByEiAuto(womb.Eiauto)
        If auto <= 0 Then
            ' The Encryptsql output for Panjumin is written into the SQL text, while the other
            ' values bind from womb's properties by name. wb_indate comes from the database clock.
            DatabaseModule.Execute($"
REPLACE INTO {DatabaseModule.TABLE자궁경부암} 
(
wb_eiauto, wb_ymd, wb_panymd, wb_place, wb_prior, wb_fee, wb_pwd, wb_gdoctor, wb_gmeonheo, 
wb_jdoctor, wb_jmeonheo, wb_pandoctor, wb_panmeonheo, wb_panjumin, wb_duplicate, wb_samplestatus, 
wb_presencecell, wb_yujindan, wb_yujindantext, wb_psangpi, wb_psangpicell, wb_ssangpi, wb_ssangpicell, wb_sogyeon, wb_sogyeontext,
wb_jsamplestatus, wb_jpresencecell, wb_jyujindan, wb_jyujindantext, wb_jpsangpi, wb_jpsangpicell, 
wb_jssangpi, wb_jssangpicell, wb_jsogyeon, wb_jsogyeontext, wb_pangubun, wb_pantext, wb_memo, wb_inuser, wb_indate 
)                                   
VALUES 
(
@Eiauto, @Ymd, @Panymd, @Place, @Prior, @Fee, @Pwd, @Gdoctor, @Gmeonheo, 
@Jdoctor, @Jmeonheo, @Pandoctor, @Panmeonheo, {modCommon.Encryptsql(womb.Panjumin)}, @Duplicate, @Samplestatus, 
@PresenceCell, @Yujindan, @Yujindantext, @Psangpi, @Psangpicell, @Ssangpi, @Ssangpicell, @Sogyeon, @SogyeonText,
@Jsamplestatus, @Jpresencecell, @Jyujindan, @Jyujindantext, @Jpsangpi, @Jpsangpicell, 
@Jssangpi, @Jssangpicell, @Jsogyeon, @Jsogyeontext, @Pangubun, @Pantext, @Memo, @Inuser, DATE_FORMAT(NOW(), '%Y%m%d%H%i%s') 
)", womb)
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE자궁경부암, "wb_eiauto", womb.Eiauto, MUsrR.ID)
        Else
            Dim old = FindByAuto(auto)
            If old.IsEqual(womb) = False Then
                womb.Auto = auto
                Call Update(womb)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requires womb.Auto to identify the row. Every column is overwritten from womb, and wb_upuser
    ''' and wb_update are stamped.
    ''' </summary>
    Public Shared Sub Update(womb As ExamWombModel)
        Call DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE자궁경부암} SET
wb_eiauto = @Eiauto,
wb_ymd = @Ymd,
wb_panymd = @Panymd,
wb_place = @Place,
wb_prior = @Prior,
wb_fee = @Fee,
wb_pwd = @Pwd,
wb_gdoctor = @Gdoctor,
wb_gmeonheo = @Gmeonheo,
wb_jdoctor = @Jdoctor,
wb_jmeonheo = @Jmeonheo,
wb_pandoctor = @Pandoctor,
wb_panmeonheo = @Panmeonheo,
wb_panjumin = {modCommon.Encryptsql(womb.Panjumin)},
wb_duplicate = @Duplicate,
wb_samplestatus = @Samplestatus,
wb_presencecell = @PresenceCell,
wb_yujindan = @Yujindan,
wb_yujindantext = @Yujindantext,
wb_psangpi = @Psangpi,
wb_psangpicell = @Psangpicell,
wb_ssangpi = @Ssangpi,
wb_ssangpicell = @Ssangpicell,
wb_sogyeon =  @Sogyeon, 
wb_sogyeontext = @SogyeonText,
wb_jsamplestatus = @Jsamplestatus,
wb_jpresencecell = @Jpresencecell,
wb_jyujindan = @Jyujindan,
wb_jyujindantext = @Jyujindantext,
wb_jpsangpi = @Jpsangpi,
wb_jpsangpicell = @Jpsangpicell,
wb_jssangpi = @Jssangpi,
wb_jssangpicell = @Jssangpicell,
wb_jsogyeon =  @Jsogyeon, 
wb_jsogyeontext = @JsogyeonText,
wb_pangubun = @Pangubun,
wb_pantext = @Pantext,
wb_memo = @Memo,
wb_upuser = @Upuser,
wb_update = DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')
WHERE wb_auto = @Auto
", womb)
        ' Update logs carry only the eiAuto key, consistent with the insert and delete logs for
        ' this table.
        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE자궁경부암, "wb_eiauto", womb.Eiauto, MUsrR.ID)
    End Sub

    ''' <summary>
    ''' The log is written before the delete runs; all rows with this eiAuto are removed.
    ''' </summary>
    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE자궁경부암, "wb_eiauto", eiAuto, MUsrR.ID)
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE자궁경부암}
WHERE wb_eiauto = @eiAuto ", New With {.eiAuto = eiAuto})
    End Sub
End Class
