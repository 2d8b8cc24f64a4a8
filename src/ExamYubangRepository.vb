Imports cspModCommon
Imports tallaLia.Models

''' <summary>
''' Breast cancer screening (TABLE유방암), one row per examinee (yb_eiauto).
''' </summary>
Public Class ExamYubangRepository
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamYubangModel
        ' Returns Nothing when the examinee has no breast screening row. The Decryptsql expression
        ' is selected next to * for yb_panjumin.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamYubangModel)($"SELECT *, {modCommon.Decryptsql("yb_panjumin", "yb_panjumin")}
FROM {DatabaseModule.TABLE유방암}
WHERE yb_eiauto = @eiAuto", New With {.eiAuto = eiAuto})
        ' A non-blank Panjumin is decrypted once more on the client, so callers receive it in
        ' plain form.
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")
        Return result
    End Function

    Public Shared Function FindYmd(eiAuto As Integer) As ExamYubangModel
        ' Fills only Ymd and Pwd. Every other property of the returned model keeps its default
        ' value.
        Return DatabaseModule.QueryFirstOrDefault(Of ExamYubangModel)($"SELECT yb_ymd, yb_pwd
FROM {DatabaseModule.TABLE유방암}
WHERE yb_eiauto = @eiAuto", New With {.eiAuto = eiAuto})
    End Function

    ''' <summary>
    ''' Works as an upsert keyed by yb_eiauto: it inserts when no row exists, updates when the
    ''' stored row differs under IsEqual, and otherwise writes nothing and logs nothing.
    ''' </summary>
    Public Shared Sub Save(yubang As ExamYubangModel)
        ' The loaded row goes through FindByEiAuto, so its Panjumin is decrypted. That is the same
        ' plain form yubang.Panjumin carries, since Save encrypts it itself.
        Dim old = FindByEiAuto(yubang.Eiauto)
        If old Is Nothing Then
            ' The insert binds every field by name from the model. The exception is Panjumin,
            ' which goes into the SQL text through Encryptsql, and yb_indate, which comes from the
            ' database clock.
            DatabaseModule.Execute($"
INSERT INTO {DatabaseModule.TABLE유방암}(
yb_eiauto, yb_ymd, yb_panymd, yb_place, yb_bodypart, yb_panorder, yb_bunpo, yb_prior,
yb_fee, yb_pwd, yb_doctor, yb_meonheo, yb_pandoctor, yb_panmeonheo, yb_panjumin, yb_method,
yb_pansogyeon1, yb_right1_1, yb_right1_2, yb_right1_3, yb_right1_4, yb_right1_5, yb_right1_6, yb_right1_7,
yb_right1_7text, yb_left1_1, yb_left1_2, yb_left1_3, yb_left1_4, yb_left1_5, yb_left1_6, yb_left1_7,
yb_left1_7text, yb_pansogyeon2, yb_right2_1, yb_right2_2, yb_right2_3, yb_right2_4, yb_right2_5, yb_right2_6,
yb_right2_7, yb_right2_7text, yb_left2_1, yb_left2_2, yb_left2_3, yb_left2_4, yb_left2_5, yb_left2_6,
yb_left2_7, yb_left2_7text, yb_pansogyeon3, yb_right3_1, yb_right3_2, yb_right3_3, yb_right3_4, yb_right3_5,
yb_right3_6, yb_right3_7, yb_right3_7text, yb_left3_1, yb_left3_2, yb_left3_3, yb_left3_4, yb_left3_5,
yb_left3_6, yb_left3_7, yb_left3_7text, yb_kita, yb_pangubun, yb_memo, yb_inuser, yb_indate
) VALUES (
@Eiauto, @Ymd, @Panymd, @Place, @Bodypart, @Panorder, @Bunpo, @Prior,
@Fee, @Pwd, @Doctor, @Meonheo, @Pandoctor, @Panmeonheo, {modCommon.Encryptsql(yubang.Panjumin)}, @Method,
@Pansogyeon1, @Right1_1, @Right1_2, @Right1_3, @Right1_4, @Right1_5, @Right1_6, @Right1_7,
@Right1_7text, @Left1_1, @Left1_2, @Left1_3, @Left1_4, @Left1_5, @Left1_6, @Left1_7,
@Left1_7text, @Pansogyeon2, @Right2_1, @Right2_2, @Right2_3, @Right2_4, @Right2_5, @Right2_6,
@Right2_7, @Right2_7text, @Left2_1, @Left2_2, @Left2_3, @Left2_4, @Left2_5, @Left2_6,
@Left2_7, @Left2_7text, @Pansogyeon3, @Right3_1, @Right3_2, @Right3_3, @Right3_4, @Right3_5,
@Right3_6, @Right3_7, @Right3_7text, @Left3_1, @Left3_2, @Left3_3, @Left3_4, @Left3_5,
@Left3_6, @Left3_7, @Left3_7text, @Kita, @Pangubun, @Memo, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
)", yubang)
            ' The insert log is keyed by the examinee, not by the new yb_auto.
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE유방암, "yb_eiauto", yubang.Eiauto, MUsrR.ID)
        ElseIf old.IsEqual(yubang) = False Then
            ' The UPDATE targets yb_auto, so the stored key is copied onto the caller's model.
            ' Without this, a model that came from a form with no Auto would match no row. The
            ' caller's object is changed as a side effect.
            yubang.Auto = old.Auto
            ' Rewrites every result column in one statement but leaves yb_eiauto, yb_inuser and
            ' yb_indate untouched. yb_upuser is taken from the model's Upuser, not from MUsrR.ID.
            DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE유방암} SET
yb_ymd = @Ymd, yb_panymd = @Panymd, yb_place = @Place, yb_bodypart = @Bodypart,
yb_panorder = @Panorder, yb_bunpo = @Bunpo, yb_prior = @Prior, yb_fee = @Fee,
yb_pwd = @Pwd, yb_doctor = @Doctor, yb_meonheo = @Meonheo, yb_pandoctor = @Pandoctor,
yb_panmeonheo = @Panmeonheo, yb_panjumin = {modCommon.Encryptsql(yubang.Panjumin)}, yb_method = @Method, yb_pansogyeon1 = @Pansogyeon1,
yb_right1_1 = @Right1_1, yb_right1_2 = @Right1_2, yb_right1_3 = @Right1_3, yb_right1_4 = @Right1_4,
yb_right1_5 = @Right1_5, yb_right1_6 = @Right1_6, yb_right1_7 = @Right1_7, yb_right1_7text = @Right1_7text,
yb_left1_1 = @Left1_1, yb_left1_2 = @Left1_2, yb_left1_3 = @Left1_3, yb_left1_4 = @Left1_4,
yb_left1_5 = @Left1_5, yb_left1_6 = @Left1_6, yb_left1_7 = @Left1_7, yb_left1_7text = @Left1_7text,
yb_pansogyeon2 = @Pansogyeon2, yb_right2_1 = @Right2_1, yb_right2_2 = @Right2_2, yb_right2_3 = @Right2_3,
yb_right2_4 = @Right2_4, yb_right2_5 = @Right2_5, yb_right2_6 = @Right2_6, yb_right2_7 = @Right2_7,
yb_right2_7text = @Right2_7text, yb_left2_1 = @Left2_1, yb_left2_2 = @Left2_2, yb_left2_3 = @Left2_3,
yb_left2_4 = @Left2_4, yb_left2_5 = @Left2_5, yb_left2_6 = @Left2_6, yb_left2_7 = @Left2_7,
yb_left2_7text = @Left2_7text, yb_pansogyeon3 = @Pansogyeon3, yb_right3_1 = @Right3_1, yb_right3_2 = @Right3_2,
yb_right3_3 = @Right3_3, yb_right3_4 = @Right3_4, yb_right3_5 = @Right3_5, yb_right3_6 = @Right3_6,
yb_right3_7 = @Right3_7, yb_right3_7text = @Right3_7text, yb_left3_1 = @Left3_1, yb_left3_2 = @Left3_2,
yb_left3_3 = @Left3_3, yb_left3_4 = @Left3_4, yb_left3_5 = @Left3_5, yb_left3_6 = @Left3_6,
yb_left3_7 = @Left3_7, yb_left3_7text = @Left3_7text, yb_kita = @Kita, yb_pangubun = @Pangubun,
yb_memo = @Memo, yb_upuser = @Upuser, yb_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE yb_auto = @Auto", yubang)
            ' The update log records MUsrR.ID, which may differ from the Upuser written to the
            ' row.
            LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE유방암, "yb_eiauto", yubang.Eiauto, MUsrR.ID)
        End If
    End Sub

    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        ' As in the other repositories, the delete log is written before the DELETE runs.
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE유방암, "yb_eiauto", eiAuto, MUsrR.ID)
        ' Deletes every row with this yb_eiauto, so FindByEiAuto returns Nothing afterwards and
        ' the next Save inserts again.
        DatabaseModule.Execute($"DELETE FROM {DatabaseModule.TABLE유방암} WHERE yb_eiauto = @eiAuto", New With {.eiAuto = eiAuto})
    End Sub
End Class
