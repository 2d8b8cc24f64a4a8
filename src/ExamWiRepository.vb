Imports cspModCommon
Imports tallaLia.Models

Public Class ExamWiRepository
    ''' <summary>
    ''' Looks up one row by its wi_auto key and returns Nothing when no row matches; the
    ''' resident-number field is handled in two stages, first by the column expression that
    ''' Decryptsql adds to the select list and then in code.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamWiModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWiModel)($"SELECT *, {modCommon.Decryptsql("wi_panjumin", "wi_panjumin")} FROM {DatabaseModule.TABLE위암}
WHERE wi_auto = @Auto", New With {.Auto = auto})
        ' The ?. check skips a missing row as well as an empty value, so DecryptValue is only
        ' called on a non-blank string. Its result replaces the field on the returned model.
        If Not String.IsNullOrWhiteSpace(result?.PanJumin) Then
            result.PanJumin = modCommon.DecryptValue(result.PanJumin, "")
        End If
        Return result
    End Function

    ''' <summary>
    ''' The key is the pair of wi_eiauto and wi_gubun, so one eiAuto can own one row per gubun
    ''' value. The method returns 0 when nothing matches, and Save reads that 0 as the signal to
    ''' insert.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer, gubun As String) As Integer
        ' Only wi_auto is selected, so every other property of the throwaway model keeps its
        ' default.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWiModel)($"
SELECT wi_auto FROM {DatabaseModule.TABLE위암}
WHERE wi_eiauto = @eiAuto
AND wi_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})

        ' If no row comes back, result is Nothing and result?.Auto is Nothing, so the If falls
        ' back to 0.
        Return If(result?.Auto, 0)
    End Function

    ''' <summary>
    ''' Same lookup as FindByAuto, but by the eiAuto and gubun pair. It returns Nothing when no row
    ''' matches.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer, gubun As String) As ExamWiModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWiModel)($"SELECT *, {modCommon.Decryptsql("wi_panjumin", "wi_panjumin")}
FROM {DatabaseModule.TABLE위암}
WHERE wi_eiauto = @eiAuto
AND wi_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})
        If Not String.IsNullOrWhiteSpace(result?.PanJumin) Then
            result.PanJumin = modCommon.DecryptValue(result.PanJumin, "")
        End If
        Return result
    End Function

    ''' <summary>
    ''' The returned model carries only the date and pwd columns, and all other properties stay at
    ''' their defaults. Callers must not treat it as a full record, and it is Nothing when no row
    ''' exists.
    ''' </summary>
    Public Shared Function FindYmd(eiAuto As Integer, gubun As String) As ExamWiModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamWiModel)($"SELECT wi_ymd, wi_pwd
FROM {DatabaseModule.TABLE위암}
WHERE wi_eiauto = @eiAuto
AND wi_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun})
        Return result
    End Function

    ''' <summary>
    ''' Upserts by the eiAuto and gubun pair. With no existing row it inserts; with one it writes
    ''' only when IsEqual reports a difference, so an unchanged save leaves wi_upuser, wi_update and
    ''' the log untouched.
    ''' </summary>
    Public Shared Sub Save(wi As ExamWiModel)
        Dim auto = FindAutoByEiAuto(wi.Eiauto, wi.Gubun)
        If auto <= 0 Then
            ' PanJumin is not bound as a parameter. The text that Encryptsql builds from
            ' wi.PanJumin is placed directly into the VALUES list, while every other value binds
            ' from wi's properties by name. wi_indate is set by the database as a 14-digit
            ' year-to-second string.
            DatabaseModule.Execute($"
REPLACE INTO {DatabaseModule.TABLE위암}(
wi_eiauto, wi_gubun, wi_ymd, wi_place,
wi_pangubun, wi_panText, wi_jojic, wi_jindandoctor, wi_jindanmeonheo,
wi_doctor, wi_meonheo, wi_joyung, wi_method, wi_pacs_request,
wi_panymd, wi_pandoctor, wi_panmeonheo, wi_panjumin, wi_pandock,
wi_pwd, wi_sogyeon1, wi_sogyeon1_1, wi_sogyeon1_2, wi_sogyeon1_3,
wi_sogyeon1_4, wi_sogyeon1_5, wi_sogyeon1_6, wi_sogyeon1_7, wi_sogyeon1_8,
wi_sogyeon2, wi_sogyeon2_1, wi_sogyeon2_2, wi_sogyeon2_3, wi_sogyeon2_4,
wi_sogyeon2_5, wi_sogyeon2_6, wi_sogyeon2_7, wi_sogyeon2_8, wi_sogyeon3,
wi_sogyeon3_1, wi_sogyeon3_2, wi_sogyeon3_3, wi_sogyeon3_4, wi_sogyeon3_5,
wi_sogyeon3_6, wi_sogyeon3_7, wi_sogyeon3_8, wi_etc1, wi_etc2,
wi_etc3, wi_etc4, wi_etc5, wi_etc6, wi_etc7,
wi_etc8, wi_etc8_text, wi_memo, wi_prior, wi_fee,
wi_panjeung, wi_reusable, wi_cancer7_1_1, wi_cancer7_1_2, wi_cancer7_1_3,
wi_cancer7_2, wi_cancer7_3, wi_cancer7_4, wi_cancer7_5, wi_cancer7_6,
wi_cancer7_7, wi_cancer7_8, wi_cancer7_9, wi_cancer7_10_1, wi_cancer7_10_2,
wi_cancer7_11, wi_cancer7_11Text, wi_etc8_1, wi_etc8_2, wi_etc8_3,
wi_etc8_4, wi_etc8_5, wi_etc8_6, wi_etc8_7, wi_etc8_8,wi_etc8_8text,
wi_inuser, wi_indate
)
VALUES 
(
@Eiauto, @Gubun, @Ymd, @Place,
@Pangubun, @PanText, @Jojic, @Jindandoctor, @Jindanmeonheo,
@Doctor, @Meonheo, @Joyung, @Method, @PacsRequest,
@Panymd, @Pandoctor, @Panmeonheo, {modCommon.Encryptsql(wi.PanJumin)}, @PanDock,
@Pwd, @sogyeon1, @sogyeon1_1, @sogyeon1_2, @sogyeon1_3,
@sogyeon1_4, @sogyeon1_5, @sogyeon1_6, @sogyeon1_7, @sogyeon1_8,
@sogyeon2, @sogyeon2_1, @sogyeon2_2, @sogyeon2_3, @sogyeon2_4,
@sogyeon2_5, @sogyeon2_6, @sogyeon2_7, @sogyeon2_8, @sogyeon3,
@sogyeon3_1, @sogyeon3_2, @sogyeon3_3, @sogyeon3_4, @sogyeon3_5,
@sogyeon3_6, @sogyeon3_7, @sogyeon3_8, @Etc1, @Etc2,
@Etc3, @Etc4, @Etc5, @Etc6, @Etc7,
@Etc8, @Etc8Text, @Memo, @Prior, @Fee,
@PanJeung, @Reusable, @Cancer7_1_1, @Cancer7_1_2, @Cancer7_1_3,
@Cancer7_2, @Cancer7_3, @Cancer7_4, @Cancer7_5, @Cancer7_6,
@Cancer7_7, @Cancer7_8, @Cancer7_9, @Cancer7_10_1, @Cancer7_10_2,
@Cancer7_11, @Cancer7_11Text, @Etc8_1, @Etc8_2, @Etc8_3,
@Etc8_4, @Etc8_5, @Etc8_6, @Etc8_7, @Etc8_8, @Etc8_8text,
@InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)", wi)
            ' Insert logs identify the row by both key columns, matching how FindAutoByEiAuto
            ' located it.
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE위암, "wi_eiauto", "wi_gubun", wi.Eiauto, wi.Gubun, MUsrR.ID)
        Else
            Dim old = FindByAuto(auto)
            ' Because old comes from FindByAuto, its PanJumin has already been through decryption,
            ' so the comparison is made against the plaintext form that wi holds.
            If old.IsEqual(wi) = False Then
                ' UpDate matches on @Auto, so the found key must be copied onto wi first; this
                ' also changes the caller's object.
                wi.Auto = auto
                Call UpDate(wi)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every listed column of the row whose wi_auto equals wi.Auto, including the eiAuto
    ''' and gubun key columns themselves, and stamps wi_upuser and wi_update. The caller must set
    ''' Auto beforehand, as Save does.
    ''' </summary>
    Public Shared Sub UpDate(wi As ExamWiModel)
        Call DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE위암} SET
wi_eiauto = @Eiauto,
wi_gubun = @Gubun,
wi_ymd = @Ymd,
wi_place = @Place,
wi_pangubun = @Pangubun,
wi_panText = @PanText,
wi_jojic = @Jojic,
wi_jindandoctor = @Jindandoctor,
wi_jindanmeonheo = @Jindanmeonheo,
wi_doctor = @Doctor,
wi_meonheo = @Meonheo,
wi_joyung = @Joyung,
wi_method = @Method,
wi_pacs_request = @PacsRequest,
wi_panymd = @Panymd,
wi_pandoctor = @Pandoctor,
wi_panmeonheo = @Panmeonheo,
wi_panJumin = {modCommon.Encryptsql(wi.PanJumin)},
wi_pandock = @PanDock,
wi_pwd = @Pwd,
wi_sogyeon1 = @sogyeon1,
wi_sogyeon1_1 = @sogyeon1_1,
wi_sogyeon1_2 = @sogyeon1_2,
wi_sogyeon1_3 = @sogyeon1_3,
wi_sogyeon1_4 = @sogyeon1_4,
wi_sogyeon1_5 = @sogyeon1_5,
wi_sogyeon1_6 = @sogyeon1_6,
wi_sogyeon1_7 = @sogyeon1_7,
wi_sogyeon1_8 = @sogyeon1_8,
wi_sogyeon2 = @sogyeon2,
wi_sogyeon2_1 = @sogyeon2_1,
wi_sogyeon2_2 = @sogyeon2_2,
wi_sogyeon2_3 = @sogyeon2_3,
wi_sogyeon2_4 = @sogyeon2_4,
wi_sogyeon2_5 = @sogyeon2_5,
wi_sogyeon2_6 = @sogyeon2_6,
wi_sogyeon2_7 = @sogyeon2_7,
wi_sogyeon2_8 = @sogyeon2_8,
wi_sogyeon3 = @sogyeon3,
wi_sogyeon3_1 = @sogyeon3_1,
wi_sogyeon3_2 = @sogyeon3_2,
wi_sogyeon3_3 = @sogyeon3_3,
wi_sogyeon3_4 = @sogyeon3_4,
wi_sogyeon3_5 = @sogyeon3_5,
wi_sogyeon3_6 = @sogyeon3_6,
wi_sogyeon3_7 = @sogyeon3_7,
wi_sogyeon3_8 = @sogyeon3_8,
wi_etc1 = @Etc1,
wi_etc2 = @Etc2,
wi_etc3 = @Etc3,
wi_etc4 = @Etc4,
wi_etc5 = @Etc5,
wi_etc6 = @Etc6,
wi_etc7 = @Etc7,
wi_etc8 = @Etc8,
wi_etc8_text = @Etc8Text,
wi_memo = @Memo,
wi_prior = @Prior,
wi_fee = @Fee,
wi_panjeung = @PanJeung,
wi_reusable = @Reusable,
wi_cancer7_1_1 = @Cancer7_1_1,
wi_cancer7_1_2 = @Cancer7_1_2,
wi_cancer7_1_3 = @Cancer7_1_3,
wi_cancer7_2 = @Cancer7_2,
wi_cancer7_3 = @Cancer7_3,
wi_cancer7_4 = @Cancer7_4,
wi_cancer7_5 = @Cancer7_5,
wi_cancer7_6 = @Cancer7_6,
wi_cancer7_7 = @Cancer7_7,
wi_cancer7_8 = @Cancer7_8,
wi_cancer7_9 = @Cancer7_9,
wi_cancer7_10_1 = @Cancer7_10_1,
wi_cancer7_10_2 = @Cancer7_10_2,
wi_cancer7_11 = @Cancer7_11,
wi_cancer7_11Text = @Cancer7_11Text,
wi_etc8_1 = @Etc8_1,
wi_etc8_2 = @Etc8_2,
wi_etc8_3 = @Etc8_3,
wi_etc8_4 = @Etc8_4,
wi_etc8_5 = @Etc8_5,
wi_etc8_6 = @Etc8_6,
wi_etc8_7 = @Etc8_7,
wi_etc8_8 = @Etc8_8,
wi_etc8_8text = @Etc8_8text,
wi_upuser = @UpUser,
wi_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE wi_auto = @Auto
", wi)
        ' The log is identified by eiAuto and gubun rather than wi_auto, the same way as insert
        ' logs.
        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE위암, "wi_eiauto", "wi_gubun", wi.Eiauto, wi.Gubun, MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Removes every row for eiAuto whatever its gubun, so all gubun variants go at once. The log
    ''' entry is written before the delete and carries only the eiAuto key.
    ''' </summary>
    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE위암, "wi_eiauto", eiAuto, MUsrR.ID)
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE위암}
WHERE wi_eiauto = @eiAuto ", New With {.eiAuto = eiAuto})
    End Sub
End Class
