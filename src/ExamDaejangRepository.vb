' Reads, upserts and deletes rows in the table named by DatabaseModule.TABLE대장암. Each row is
' identified both by the pair of eiAuto and gubun and by its own dj_auto. Save looks up dj_auto
' for the pair and inserts when there is none. Otherwise it reloads the stored row through
' FindByAuto, compares it with IsEqual, and calls UpDate only when the two differ. The dj_panjumin
' column goes through modCommon helpers in both directions: writes place Encryptsql's output in
' the SQL text, and reads add a Decryptsql expression and then apply DecryptValue in code.
Imports tallaLia.Models

Public Class ExamDaejangRepository

    ''' <summary>
    '''  대장암의 AUTO값으로 검색
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamDaeJangModel
        ' Selects every column plus a Decryptsql expression built for dj_panjumin. The result is
        ' Nothing when no row has this dj_auto.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamDaeJangModel)($"SELECT *, {cspModCommon.modCommon.Decryptsql("dj_panjumin", "dj_panjumin")} FROM {DatabaseModule.TABLE대장암}
WHERE dj_auto = @Auto",
New With {.Auto = auto}
)

        ' The ?. operator guards against a missing row: when result is Nothing the blank test is
        ' true, nothing is dereferenced, and Nothing is returned. A non-blank Panjumin is replaced
        ' by DecryptValue's output with an empty second argument.
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = cspModCommon.modCommon.DecryptValue(result.Panjumin, "")

        Return result
    End Function

    ''' <summary>
    '''  eiAuto와 구분값으로 대장암의 AUTO값 가져오기
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer, gubun As String) As Integer

        ' Both eiAuto and gubun must match, so one eiAuto can own several rows, one per gubun
        ' value. Only dj_auto is read.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamDaeJangModel)($"
SELECT dj_auto FROM {DatabaseModule.TABLE대장암}
WHERE dj_eiauto = @eiAuto
AND dj_gubun = @gubun", New With {.eiAuto = eiAuto, .gubun = gubun}
)

        ' No row for the pair gives 0, which Save treats as "insert needed".
        If result Is Nothing Then Return 0

        Return result.Auto
    End Function

    ''' <summary>
    '''  eiAuto로 대장암 검색
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer, gubun As String) As ExamDaeJangModel
        ' Uses the same key pair as FindAutoByEiAuto but loads the full row. Panjumin gets the
        ' same handling as in FindByAuto, and the result is Nothing when the pair has no row.
        Dim result As ExamDaeJangModel = DatabaseModule.QueryFirstOrDefault(Of ExamDaeJangModel)($"SELECT *, {cspModCommon.modCommon.Decryptsql("dj_panjumin", "dj_panjumin")}
FROM {DatabaseModule.TABLE대장암}
WHERE dj_eiauto = @eiAuto
AND dj_gubun = @gubun",
New With {.eiAuto = eiAuto, .gubun = gubun}
)

        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = cspModCommon.modCommon.DecryptValue(result.Panjumin, "")

        Return result
    End Function

    ''' <summary>
    ''' Only dj_ymd and dj_pwd are selected, so every other property of the returned model keeps its
    ''' default. The result is Nothing when the pair has no row.
    ''' </summary>
    Public Shared Function FindYmd(eiAuto As Integer, gubun As String) As ExamDaeJangModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamDaeJangModel)($"SELECT dj_ymd, dj_pwd
FROM {DatabaseModule.TABLE대장암}
WHERE dj_eiauto = @eiAuto
AND dj_gubun = @gubun",
New With {.eiAuto = eiAuto, .gubun = gubun}
)
    End Function

    ''' <summary>
    '''  대장암 저장
    ''' </summary>
    Public Shared Sub Save(daeJang As ExamDaeJangModel)
        ' Example: if eiAuto 17 with this gubun is stored as dj_auto 42, the lookup returns 42 and
        ' leads to the compare-and-update branch. With no such row it returns 0 and the insert
        ' runs.
        Dim dbAuto As Integer = FindAutoByEiAuto(daeJang.Eiauto, daeJang.Gubun)
        ' 저장된 데이터가 없을 경우 insert
        If dbAuto <= 0 Then

            ' dj_auto is left out so the table assigns it. dj_panjumin is not a bound parameter:
            ' the text Encryptsql builds from Panjumin goes into the SQL string itself. The other
            ' @names come from daeJang's properties, and dj_indate is a 14-digit yyyyMMddHHmmss
            ' string from the database clock.
            DatabaseModule.Execute($"
REPLACE INTO {DatabaseModule.TABLE대장암}(
dj_eiauto, dj_gubun, dj_ymd, dj_panymd, dj_place, dj_cheonggu, dj_prior, dj_fee, dj_pwd, 
dj_doctor, dj_meonheo, dj_pandoctor, dj_panmeonheo, dj_panjumin, dj_jindandoctor, dj_jindanmeonheo, dj_method, 
dj_result, dj_value, dj_chamgo, dj_jojic, dj_bowel, dj_caecum, dj_polyp, dj_jeolje, dj_materials, dj_sogyeon1, dj_sogyeon1_1, 
dj_sogyeon1_2, dj_sogyeon1_3, dj_sogyeon1_4, dj_sogyeon1_5, dj_sogyeon1_6, dj_sogyeon1_7, dj_sogyeon1_8, dj_sogyeon1_9, 
dj_sogyeon1_10, dj_sogyeon2, dj_sogyeon2_1, dj_sogyeon2_2, dj_sogyeon2_3, dj_sogyeon2_4, dj_sogyeon2_5, dj_sogyeon2_6, 
dj_sogyeon2_7, dj_sogyeon2_8, dj_sogyeon2_9, dj_sogyeon2_10, dj_sogyeon3, dj_sogyeon3_1, dj_sogyeon3_2, dj_sogyeon3_3, 
dj_sogyeon3_4, dj_sogyeon3_5, dj_sogyeon3_6, dj_sogyeon3_7, dj_sogyeon3_8, dj_sogyeon3_9, dj_sogyeon3_10, dj_etc5_1, dj_etc5_2, 
dj_etc5_3, dj_etc5_4, dj_etc5_5, dj_etc5_6, dj_etc5_7, dj_etc5_8, dj_etc5_9, dj_etc5_10, dj_etc5_10text, dj_pangubun, dj_pantext, 
dj_memo, dj_panjeung, dj_reusable, dj_cancer6_1_1, dj_cancer6_1_2, dj_cancer6_1_3, dj_cancer6_2, dj_cancer6_3, dj_cancer6_4, 
dj_cancer6_5, dj_cancer6_6, dj_cancer6_7, dj_cancer6_8, dj_cancer6_9, dj_cancer6_10, dj_cancer6_11, dj_cancer6_11text, dj_etc7_1, 
dj_etc7_2, dj_etc7_3, dj_etc7_4, dj_etc7_5, dj_etc7_5text, dj_inuser, dj_indate
)VALUES (
@Eiauto, @Gubun, @Ymd, @Panymd, @Place, @Cheonggu, @Prior, @Fee, @Pwd, 
@Doctor, @Meonheo, @Pandoctor, @Panmeonheo, {cspModCommon.modCommon.Encryptsql(daeJang.Panjumin)}, @Jindandoctor, @Jindanmeonheo, @Method, 
@Result, @Value, @Chamgo, @Jojic, @Bowel, @Caecum, @Polyp, @Jeolje, @Materials, @Sogyeon1, @Sogyeon1_1, 
@Sogyeon1_2, @Sogyeon1_3, @Sogyeon1_4, @Sogyeon1_5, @Sogyeon1_6, @Sogyeon1_7, @Sogyeon1_8, @Sogyeon1_9, 
@Sogyeon1_10, @Sogyeon2, @Sogyeon2_1, @Sogyeon2_2, @Sogyeon2_3, @Sogyeon2_4, @Sogyeon2_5, @Sogyeon2_6, 
@Sogyeon2_7, @Sogyeon2_8, @Sogyeon2_9, @Sogyeon2_10, @Sogyeon3, @Sogyeon3_1, @Sogyeon3_2, @Sogyeon3_3, 
@Sogyeon3_4, @Sogyeon3_5, @Sogyeon3_6, @Sogyeon3_7, @Sogyeon3_8, @Sogyeon3_9, @Sogyeon3_10, @Etc5_1, @Etc5_2, 
@Etc5_3, @Etc5_4, @Etc5_5, @Etc5_6, @Etc5_7, @Etc5_8, @Etc5_9, @Etc5_10, @Etc5_10text, @Pangubun, @Pantext, 
@Memo, @Panjeung, @Reusable, @Cancer6_1_1, @Cancer6_1_2, @Cancer6_1_3, @Cancer6_2, @Cancer6_3, @Cancer6_4, 
@Cancer6_5, @Cancer6_6, @Cancer6_7, @Cancer6_8, @Cancer6_9, @Cancer6_10, @Cancer6_11, @Cancer6_11text, @Etc7_1, 
@Etc7_2, @Etc7_3, @Etc7_4, @Etc7_5, @Etc7_5text, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
)",
daeJang)

            ' This log entry records both key columns and their values, whereas DeleteByEiauto
            ' logs eiAuto alone.
            LogManager.SaveLog(cspModCommon.SaveLogKind.INSERT_TYPE,
            DatabaseModule.TABLE대장암,
            "dj_eiauto",
            "dj_gubun",
            daeJang.Eiauto,
            daeJang.Gubun,
            Main.MUsrR.ID
            )
        Else
            ' The stored row is reloaded through FindByAuto, so the model that IsEqual compares
            ' holds the Panjumin value after DecryptValue rather than the stored form.
            Dim db = FindByAuto(dbAuto)

            ' 저장된 데이터와 비교해봤을 때 속성값이 같을 경우 종료
            If db.IsEqual(daeJang) Then Exit Sub

            ' 속성값이 다를 경우 update
            daeJang.Auto = dbAuto
            ' Auto must be set before UpDate, whose WHERE clause matches on dj_auto only. An
            ' unchanged model has already exited above, with no statement run and no log entry
            ' written.
            UpDate(daeJang)
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every listed column, including dj_eiauto and dj_gubun, on the row whose dj_auto
    ''' equals daeJang.Auto. Panjumin is again placed into the SQL text through Encryptsql, and
    ''' dj_upuser is filled from the Inuser property.
    ''' </summary>
    Public Shared Sub UpDate(daeJang As ExamDaeJangModel)
        DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE대장암} SET
dj_eiauto = @Eiauto,
dj_gubun = @Gubun,
dj_ymd = @Ymd,
dj_panymd = @Panymd,
dj_place = @Place,
dj_cheonggu = @Cheonggu,
dj_prior = @Prior,
dj_fee = @Fee,
dj_pwd = @Pwd,
dj_doctor = @Doctor,
dj_meonheo = @Meonheo,
dj_pandoctor = @Pandoctor,
dj_panmeonheo = @Panmeonheo,
dj_panjumin = {cspModCommon.modCommon.Encryptsql(daeJang.Panjumin)},
dj_jindandoctor = @Jindandoctor,
dj_jindanmeonheo = @Jindanmeonheo,
dj_method = @Method,
dj_result = @Result,
dj_value = @Value,
dj_chamgo = @Chamgo,
dj_jojic = @Jojic,
dj_bowel = @Bowel,
dj_caecum = @Caecum,
dj_polyp = @Polyp,
dj_jeolje = @Jeolje,
dj_materials = @Materials,
dj_sogyeon1 = @Sogyeon1,
dj_sogyeon1_1 = @Sogyeon1_1,
dj_sogyeon1_2 = @Sogyeon1_2,
dj_sogyeon1_3 = @Sogyeon1_3,
dj_sogyeon1_4 = @Sogyeon1_4,
dj_sogyeon1_5 = @Sogyeon1_5,
dj_sogyeon1_6 = @Sogyeon1_6,
dj_sogyeon1_7 = @Sogyeon1_7,
dj_sogyeon1_8 = @Sogyeon1_8,
dj_sogyeon1_9 = @Sogyeon1_9,
dj_sogyeon1_10 = @Sogyeon1_10,
dj_sogyeon2 = @Sogyeon2,
dj_sogyeon2_1 = @Sogyeon2_1,
dj_sogyeon2_2 = @Sogyeon2_2,
dj_sogyeon2_3 = @Sogyeon2_3,
dj_sogyeon2_4 = @Sogyeon2_4,
dj_sogyeon2_5 = @Sogyeon2_5,
dj_sogyeon2_6 = @Sogyeon2_6,
dj_sogyeon2_7 = @Sogyeon2_7,
dj_sogyeon2_8 = @Sogyeon2_8,
dj_sogyeon2_9 = @Sogyeon2_9,
dj_sogyeon2_10 = @Sogyeon2_10,
dj_sogyeon3 = @Sogyeon3,
dj_sogyeon3_1 = @Sogyeon3_1,
dj_sogyeon3_2 = @Sogyeon3_2,
dj_sogyeon3_3 = @Sogyeon3_3,
dj_sogyeon3_4 = @Sogyeon3_4,
dj_sogyeon3_5 = @Sogyeon3_5,
dj_sogyeon3_6 = @Sogyeon3_6,
dj_sogyeon3_7 = @Sogyeon3_7,
dj_sogyeon3_8 = @Sogyeon3_8,
dj_sogyeon3_9 = @Sogyeon3_9,
dj_sogyeon3_10 = @Sogyeon3_10,
dj_etc5_1 = @Etc5_1,
dj_etc5_2 = @Etc5_2,
dj_etc5_3 = @Etc5_3,
dj_etc5_4 = @Etc5_4,
dj_etc5_5 = @Etc5_5,
dj_etc5_6 = @Etc5_6,
dj_etc5_7 = @Etc5_7,
dj_etc5_8 = @Etc5_8,
dj_etc5_9 = @Etc5_9,
dj_etc5_10 = @Etc5_10,
dj_etc5_10text = @Etc5_10text,
dj_pangubun = @Pangubun,
dj_pantext = @Pantext,
dj_memo = @Memo,
dj_panjeung = @Panjeung,
dj_reusable = @Reusable,
dj_cancer6_1_1 = @Cancer6_1_1,
dj_cancer6_1_2 = @Cancer6_1_2,
dj_cancer6_1_3 = @Cancer6_1_3,
dj_cancer6_2 = @Cancer6_2,
dj_cancer6_3 = @Cancer6_3,
dj_cancer6_4 = @Cancer6_4,
dj_cancer6_5 = @Cancer6_5,
dj_cancer6_6 = @Cancer6_6,
dj_cancer6_7 = @Cancer6_7,
dj_cancer6_8 = @Cancer6_8,
dj_cancer6_9 = @Cancer6_9,
dj_cancer6_10 = @Cancer6_10,
dj_cancer6_11 = @Cancer6_11,
dj_cancer6_11text = @Cancer6_11text,
dj_etc7_1 = @Etc7_1,
dj_etc7_2 = @Etc7_2,
dj_etc7_3 = @Etc7_3,
dj_etc7_4 = @Etc7_4,
dj_etc7_5 = @Etc7_5,
dj_etc7_5text = @Etc7_5text,
dj_upuser = @Inuser,
dj_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE dj_auto = @Auto
",
daeJang
)

        ' The entry is keyed by the eiAuto and gubun pair, matching the insert entry, and is
        ' written even when the UPDATE matched no row.
        LogManager.SaveLog(cspModCommon.SaveLogKind.UPDATE_TYPE,
            DatabaseModule.TABLE대장암,
            "dj_eiauto",
            "dj_gubun",
            daeJang.Eiauto,
            daeJang.Gubun,
            Main.MUsrR.ID
        )
    End Sub

    ''' <summary>
    '''  해당 eiAuto로 대장암 전체 삭제
    ''' </summary>
    ''' <param name="eiAuto">삭제할 eiAuto</param>
    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        ' Logged before deletion and with eiAuto only, because the DELETE below removes the rows
        ' for every gubun at once.
        LogManager.SaveLog(cspModCommon.SaveLogKind.DELETE_TYPE,
           DatabaseModule.TABLE대장암,
           "dj_eiauto",
           eiAuto,
           Main.MUsrR.ID
       )

        ' Deletes all rows for this eiAuto, whatever their gubun value.
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE대장암}
WHERE dj_eiauto = @eiAuto",
       New With {.eiAuto = eiAuto}
   )
    End Sub


End Class
