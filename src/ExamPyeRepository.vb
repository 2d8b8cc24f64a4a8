Imports tallaLia.Models
Imports cspModCommon
Imports Dapper

''' <summary>
''' Reads and writes rows of DatabaseModule.TABLE폐암, keyed by pe_auto or by pe_eiauto alone. Save is
''' the write entry point: FindAutoByEiAuto decides whether to insert a new row. When a row exists,
''' Save loads it with FindByAuto and calls Update only if IsEqual finds a difference. Three
''' columns, pe_jumin, pe_panjumin and pe_sangdamjumin, are written through modCommon.Encryptsql
''' fragments and read back through Decryptsql plus DecryptValue, so a column added to one side
''' needs the other. Inserts, updates and deletes each write a LogManager.SaveLog entry keyed by
''' pe_eiauto.
''' </summary>
Public Class ExamPyeRepository
    Public Shared Function FindByAuto(auto As Integer) As ExamPyeModel
        ' One Decryptsql fragment is appended after SELECT * for each of the three protected
        ' columns; Nothing is returned when no row has this pe_auto.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamPyeModel)($"SELECT *, 
{modCommon.Decryptsql("pe_jumin", "pe_jumin")}, 
{modCommon.Decryptsql("pe_panjumin", "pe_panjumin")},
{modCommon.Decryptsql("pe_sangdamjumin", "pe_sangdamjumin")}
FROM {DatabaseModule.TABLE폐암}
WHERE pe_auto = @Auto", New With {.auto = auto})

        ' Each of the three values is decrypted on its own and only when non-blank. For example, a
        ' row with Jumin set but SangdamJumin empty has Jumin decrypted and SangdamJumin left
        ' untouched. The ?. guards turn all three lines into no-ops when result is Nothing.
        If Not String.IsNullOrWhiteSpace(result?.Jumin) Then result.Jumin = modCommon.DecryptValue(result.Jumin, "")
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")
        If Not String.IsNullOrWhiteSpace(result?.SangdamJumin) Then result.SangdamJumin = modCommon.DecryptValue(result.SangdamJumin, "")

        Return result
    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        ' Selects only pe_auto, and the lookup uses pe_eiauto with no second key.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamPyeModel)($"
SELECT pe_auto FROM {DatabaseModule.TABLE폐암}
WHERE pe_eiauto = @eiAuto ", New With {.eiauto = eiAuto})

        ' A missing row yields 0, which Save treats as the signal to insert.
        Return If(result?.Auto, 0)
    End Function
    ''' <summary>
    ''' Returns the full row for this eiauto, with the three protected columns handled exactly as in
    ''' FindByAuto.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamPyeModel
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamPyeModel)($"
SELECT *,
{modCommon.Decryptsql("pe_jumin", "pe_jumin")}, 
{modCommon.Decryptsql("pe_panjumin", "pe_panjumin")},
{modCommon.Decryptsql("pe_sangdamjumin", "pe_sangdamjumin")}
FROM {DatabaseModule.TABLE폐암}
WHERE pe_eiauto = @eiAuto", New With {.eiauto = eiAuto})
        If Not String.IsNullOrWhiteSpace(result?.Jumin) Then result.Jumin = modCommon.DecryptValue(result.Jumin, "")
        If Not String.IsNullOrWhiteSpace(result?.Panjumin) Then result.Panjumin = modCommon.DecryptValue(result.Panjumin, "")
        If Not String.IsNullOrWhiteSpace(result?.SangdamJumin) Then result.SangdamJumin = modCommon.DecryptValue(result.SangdamJumin, "")


        Return result
    End Function

    ''' <summary>
    ''' Returns only pe_ymd and pe_pwd; every other property, including the three Jumin fields,
    ''' stays at its default.
    ''' </summary>
    Public Shared Function FindYmd(eiAuto As Integer) As ExamPyeModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamPyeModel)($"
SELECT pe_ymd, pe_pwd
FROM {DatabaseModule.TABLE폐암}
WHERE pe_eiauto = @eiAuto", New With {.eiauto = eiAuto})
    End Function

    Public Shared Sub Save(pye As ExamPyeModel)
        ' Existence is decided by Eiauto only; the caller's pye.Auto is not consulted.
        Dim peAuto = ExamPyeRepository.FindAutoByEiAuto(pye.Eiauto)

        If peAuto <= 0 Then
            ' REPLACE INTO with pe_auto omitted from the column list. The three protected values
            ' are interpolated as Encryptsql fragments, while every other value is a Dapper
            ' parameter taken from the matching pye property. pe_indate is set by the server in
            ' the yyyymmddhhmmss form of DATE_FORMAT.
            DatabaseModule.Execute($"
REPLACE INTO {DatabaseModule.TABLE폐암} (
pe_eiauto, pe_ymd, pe_panymd, pe_place, pe_method, pe_prior, pe_fee, pe_pwd, pe_doctor,
pe_meonheo, pe_jumin, pe_pandoctor, pe_panmeonheo, pe_panjumin, pe_ct, pe_prevct, pe_prevyear, 
pe_prevmonth, pe_yumu1, pe_position1, pe_point1, pe_seongsang1, pe_size1, pe_sizemm1, pe_gumsa1, pe_gumsastatus1, pe_yumu2, 
pe_position2, pe_point2, pe_seongsang2, pe_size2, pe_sizemm2, pe_gumsa2, pe_gumsastatus2, pe_yumu3, pe_position3, pe_point3, 
pe_seongsang3, pe_size3, pe_sizemm3, pe_gumsa3, pe_gumsastatus3, pe_yumu4, pe_position4, pe_point4, pe_seongsang4, pe_size4, pe_sizemm4, 
pe_gumsa4, pe_gumsastatus4, pe_yumu5, pe_position5, pe_point5, pe_seongsang5, pe_size5, pe_sizemm5, pe_gumsa5, pe_gumsastatus5, pe_yumu6, 
pe_position6, pe_point6, pe_seongsang6, pe_size6, pe_sizemm6, pe_gumsa6, pe_gumsastatus6, pe_gidoyumu, pe_gidobunlyu, 
pe_gidoposition, pe_gidogumsa, pe_gidosisa, pe_gidosisatext, pe_gidochk1, pe_gidochk2, pe_gidochk3, pe_gidochk4, 
pe_gidochk5, pe_gidochk6, pe_gidochk7, pe_gidochk8, pe_gidochk9, pe_gidochk9text, 
pe_gidobihack, pe_pangubun, pe_pankind, pe_kitachk6, pe_kitachk6text, pe_panmemo, 
pe_kitamemo,  pe_sangdamymd, pe_sangdamplace, pe_sangdamdoctor, pe_sangdammeonheo, pe_sangdamjumin,
pe_sangdam, pe_geumsang, pe_smokingyumu, pe_smokingyear, pe_smokingmonth, pe_sangdamyumu, 
pe_sangdamtime, pe_rxyumu, pe_rxchk1, pe_rxchk2, pe_rxchk3, pe_rxchk4, pe_rxchk5, 
pe_rxchk5text, pe_jegongyumu, pe_yeongyeyumu, pe_gigwanchk1, pe_gigwanchk2, 
pe_gigwanchk3, pe_gigwanchk4, pe_gigwanchk5, pe_gigwanchk6, pe_gigwanchk6text, 
pe_inuser, pe_indate
)
VALUES   
(
@Eiauto, @Ymd, @Panymd, @Place, @Method, @Prior, @Fee, @Pwd, @Doctor,
@Meonheo, {modCommon.Encryptsql(pye.Jumin)}, @Pandoctor, @Panmeonheo, {modCommon.Encryptsql(pye.Panjumin)}, @Ct, @Prevct, @Prevyear,
@Prevmonth, @Yumu1, @Position1, @Point1, @Seongsang1, @Size1, @Sizemm1, @Gumsa1, @GumsaStatus1, @Yumu2,
@Position2, @Point2, @Seongsang2, @Size2, @Sizemm2, @Gumsa2, @GumsaStatus2, @Yumu3, @Position3, @Point3,
@Seongsang3, @Size3, @Sizemm3, @Gumsa3, @GumsaStatus3, @Yumu4, @Position4, @Point4, @Seongsang4, @Size4, @Sizemm4,
@Gumsa4, @GumsaStatus4, @Yumu5, @Position5, @Point5, @Seongsang5, @Size5, @Sizemm5, @Gumsa5, @GumsaStatus5, @Yumu6,
@Position6, @Point6, @Seongsang6, @Size6, @Sizemm6, @Gumsa6, @GumsaStatus6, @Gidoyumu, @Gidobunlyu,
@Gidoposition, @Gidogumsa, @Gidosisa, @Gidosisatext, @Gidochk1, @Gidochk2, @Gidochk3, @Gidochk4,
@Gidochk5, @Gidochk6, @Gidochk7, @Gidochk8, @Gidochk9, @Gidochk9text,
@Gidobihack, @Pangubun, @Pankind, @Kitachk6, @Kitachk6text, @Panmemo,
@Kitamemo, @SangdamYmd, @SangdamPlace, @SangdamDoctor, @SangdamMeonheo, {modCommon.Encryptsql(pye.SangdamJumin)},
@Sangdam, @Geumsang, @Smokingyumu, @Smokingyear, @Smokingmonth, @Sangdamyumu,
@Sangdamtime, @Rxyumu, @Rxchk1, @Rxchk2, @Rxchk3, @Rxchk4, @Rxchk5,
@Rxchk5text, @Jegongyumu, @Yeongyeyumu, @Gigwanchk1, @Gigwanchk2, 
@Gigwanchk3, @Gigwanchk4, @Gigwanchk5, @Gigwanchk6, @Gigwanchk6text, 
@Inuser, DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')
)", pye)

            ' This log call covers only the insert path; the update path logs inside Update.
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE폐암, "pe_eiauto", pye.Eiauto, MUsrR.ID)
        Else
            ' The stored row is reloaded through FindByAuto so that its protected fields are
            ' decrypted before IsEqual compares them with the caller's plain values.
            Dim peDb = ExamPyeRepository.FindByAuto(peAuto)

            If peDb.IsEqual(pye) = False Then
                ' Update matches WHERE pe_auto = @auto, so the found key must be copied onto the
                ' model first.
                pye.Auto = peAuto
                ExamPyeRepository.Update(pye)
            End If
        End If
    End Sub

    Public Shared Sub Update(pye As ExamPyeModel)
        ' Rewrites every listed column, including pe_eiauto, for the row whose pe_auto equals
        ' pye.Auto. pe_inuser and pe_indate are the columns stamped here, so after an update they
        ' hold the latest writer and time.
        DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE폐암} SET
pe_eiauto = @Eiauto,
pe_ymd = @Ymd,
pe_panymd = @Panymd,
pe_place = @Place,
pe_method = @Method,
pe_prior = @Prior,
pe_fee = @Fee,
pe_pwd = @Pwd,
pe_doctor = @Doctor,
pe_meonheo = @Meonheo,
pe_jumin = {modCommon.Encryptsql(pye.Jumin)},
pe_pandoctor = @Pandoctor,
pe_panmeonheo = @Panmeonheo,
pe_panjumin ={modCommon.Encryptsql(pye.Panjumin)},
pe_ct = @Ct,
pe_prevct = @Prevct,
pe_prevyear = @Prevyear,
pe_prevmonth = @Prevmonth,
pe_yumu1 = @Yumu1,
pe_position1 = @Position1,
pe_point1 = @Point1,
pe_seongsang1 = @Seongsang1,
pe_size1 = @Size1,
pe_sizemm1 = @Sizemm1,
pe_gumsa1 = @Gumsa1,
pe_gumsastatus1 = @GumsaStatus1,
pe_yumu2 = @Yumu2,
pe_position2 = @Position2,
pe_point2 = @Point2,
pe_seongsang2 = @Seongsang2,
pe_size2 = @Size2,
pe_sizemm2 = @Sizemm2,
pe_gumsa2 = @Gumsa2,
pe_gumsastatus2 = @GumsaStatus2,
pe_yumu3 = @Yumu3,
pe_position3 = @Position3,
pe_point3 = @Point3,
pe_seongsang3 = @Seongsang3,
pe_size3 = @Size3,
pe_sizemm3 = @Sizemm3,
pe_gumsa3 = @Gumsa3,
pe_gumsastatus3 = @GumsaStatus3,
pe_yumu4 = @Yumu4,
pe_position4 = @Position4,
pe_point4 = @Point4,
pe_seongsang4 = @Seongsang4,
pe_size4 = @Size4,
pe_sizemm4 = @Sizemm4,
pe_gumsa4 = @Gumsa4,
pe_gumsastatus4 = @GumsaStatus4,
pe_yumu5 = @Yumu5,
pe_position5 = @Position5,
pe_point5 = @Point5,
pe_seongsang5 = @Seongsang5,
pe_size5 = @Size5,
pe_sizemm5 = @Sizemm5,
pe_gumsa5 = @Gumsa5,
pe_gumsastatus5 = @GumsaStatus5,
pe_yumu6 = @Yumu6,
pe_position6 = @Position6,
pe_point6 = @Point6,
pe_seongsang6 = @Seongsang6,
pe_size6 = @Size6,
pe_sizemm6 = @Sizemm6,
pe_gumsa6 = @Gumsa6,
pe_gumsastatus6 = @GumsaStatus6,
pe_gidoyumu = @Gidoyumu,
pe_gidobunlyu = @Gidobunlyu,
pe_gidoposition = @Gidoposition,
pe_gidogumsa = @Gidogumsa,
pe_gidosisa = @Gidosisa,
pe_gidosisatext = @Gidosisatext,
pe_gidochk1 = @Gidochk1,
pe_gidochk2 = @Gidochk2,
pe_gidochk3 = @Gidochk3,
pe_gidochk4 = @Gidochk4,
pe_gidochk5 = @Gidochk5,
pe_gidochk6 = @Gidochk6,
pe_gidochk7 = @Gidochk7,
pe_gidochk8 = @Gidochk8,
pe_gidochk9 = @Gidochk9,
pe_gidochk9text = @Gidochk9text,
pe_gidobihack = @Gidobihack,
pe_pangubun = @Pangubun,
pe_pankind = @Pankind,
pe_kitachk6 = @Kitachk6,
pe_kitachk6text = @Kitachk6text,
pe_panmemo = @Panmemo,
pe_kitamemo = @Kitamemo,
pe_sangdamymd = @SangdamYmd,
pe_sangdamplace = @SangdamPlace,
pe_sangdamdoctor = @SangdamDoctor,
pe_sangdammeonheo = @SangdamMeonheo,
pe_sangdamjumin = {modCommon.Encryptsql(pye.SangdamJumin)},
pe_sangdam = @Sangdam,
pe_geumsang = @Geumsang,
pe_smokingyumu = @Smokingyumu,
pe_smokingyear = @Smokingyear, 
pe_smokingmonth = @Smokingmonth, 
pe_sangdamyumu = @Sangdamyumu,
pe_sangdamtime = @Sangdamtime,
pe_rxyumu = @Rxyumu,
pe_rxchk1 = @Rxchk1,
pe_rxchk2 = @Rxchk2,
pe_rxchk3 = @Rxchk3,
pe_rxchk4 = @Rxchk4,
pe_rxchk5 = @Rxchk5,
pe_rxchk5text = @Rxchk5text,
pe_jegongyumu = @Jegongyumu,
pe_yeongyeyumu = @Yeongyeyumu,
pe_gigwanchk1 = @Gigwanchk1,
pe_gigwanchk2 = @Gigwanchk2,
pe_gigwanchk3 = @Gigwanchk3,
pe_gigwanchk4 = @Gigwanchk4,
pe_gigwanchk5 = @Gigwanchk5,
pe_gigwanchk6 = @Gigwanchk6,
pe_gigwanchk6text = @Gigwanchk6text,
pe_inuser = @Inuser,
pe_indate = DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')
WHERE pe_auto = @auto", pye)

        ' Logged after the UPDATE statement, keyed by pye.Eiauto rather than by pe_auto.
        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE폐암, "pe_eiauto", pye.Eiauto, MUsrR.ID)
    End Sub

    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        ' The delete log is written before the DELETE runs, so an entry appears even when no row
        ' matches.
        LogManager.SaveLog(SaveLogKind.Delete, DatabaseModule.TABLE폐암, "pe_eiauto", eiAuto, MUsrR.ID)
        ' Removes every row with the given pe_eiauto, with no further filter.
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE폐암}
WHERE pe_eiauto = @eiAuto ", New With {.eiauto = eiAuto})
    End Sub
End Class
