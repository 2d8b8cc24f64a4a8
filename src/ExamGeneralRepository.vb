' Stores and loads general exam rows in TABLE일반검진, where eg_auto identifies a row and eg_eiauto
' links it to a person record, with ExamGeneralModel carrying the data through the module's Query,
' QueryFirstOrDefault and Execute helpers. The two doctor jumin columns are encrypted inside the
' SQL itself: reads wrap them with Decryptsql, writes wrap them with Encryptsql, and some readers
' run DecryptValue again on the returned strings. Save is the entry point for writes. It looks up
' eg_auto through FindAutoByEiAuto, inserts when none is found, and otherwise calls UpdateByEiauto
' only if the row from FindByAuto differs from the model. Each write records a LogManager entry
' under Main.MUsrR.ID.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports Dapper
Imports MySql.Data.MySqlClient

''' <summary>
''' Every member is Shared and no state is kept between calls; writes keyed on eg_eiauto act on
''' every matching row, while the single-row readers return just one of them.
''' </summary>
Public Class ExamGeneralRepository

    ''' <summary>
    ''' Returns the row with the given eg_auto, or whatever QueryFirstOrDefault yields when none
    ''' matches. The jumin columns come back only as Decryptsql leaves them, with no DecryptValue
    ''' pass, and Save compares this row against the model it is saving.
    ''' </summary>
    Public Shared Function FindByAuto(auto As Integer) As ExamGeneralModel
        Return QueryFirstOrDefault(Of ExamGeneralModel)($"SELECT 
    eg_auto, eg_eiauto, eg_status, eg_a_height, eg_a_weight,
    eg_a_lvision, eg_a_rvision, eg_a_vision_status, eg_a_lhearing, eg_a_rhearing,
    eg_a_hearing_status, eg_a_waist, eg_a_bmi, eg_a_pressure_max, eg_a_pressure_min,
    eg_b_yodanbaeg, eg_c_hemoglobin, eg_c_fasting_glucose, eg_c_total_cholesterol, eg_c_neutral_fat,
    eg_c_hdl, eg_c_ldl, eg_c_ldl_value, eg_c_serum_creatinine, eg_c_ast,
    eg_c_alt, eg_c_gtp, eg_c_gfr_method, eg_c_gfr_value, eg_d_heptest_type,
    eg_d_npr, eg_d_ptv, eg_d_ptc, eg_d_hepant_test_type, eg_d_apr,
    eg_d_aptv, eg_d_aptc, eg_d_heptest_result, eg_e_hajigineung, eg_e_bohaeng,
    eg_e_equity, eg_e_equity_result, eg_f_shotgubun, eg_f_pandogexist, eg_f_pandogresult,
    eg_g_request, eg_g_yoyangkiho, eg_g_bonemethod, eg_g_boneresult, eg_g_measurementsite,
    eg_g_scoret, eg_j_pastjindan, eg_j_pastcure, eg_j_smoking, eg_j_alcohol,
    eg_j_physical, eg_j_exercise, eg_j_gumjinymd, eg_j_panjeongymd, eg_j_placegubun,
    eg_j_resultmethod, eg_j_resultmethodymd, eg_j_pdoctormeonheo, eg_j_pdoctorname, {Decryptsql("eg_j_pdoctorjumin", "eg_j_pdoctorjumin")},
    eg_j_jdoctormeonheo, eg_j_jdoctorname, {Decryptsql("eg_j_jdoctorjumin", "eg_j_jdoctorjumin")}, eg_j_useofresult, eg_j_useofresultymd,
    eg_j_pwd, eg_p_anormal, eg_p_bnormal, eg_p_b_1, eg_p_b_2,
    eg_p_b_3, eg_p_b_4, eg_p_b_5, eg_p_b_6, eg_p_b_7,
    eg_p_b_8, eg_p_b_9, eg_p_b_10, eg_p_b_10kita, eg_p_r1_concern,
    eg_p_r1_1, eg_p_r1_2, eg_p_r1_3, eg_p_r1_4, eg_p_r1_5,
    eg_p_r1_6, eg_p_r1_7, eg_p_r1_8, eg_p_r1_9, eg_p_r1_10,
    eg_p_r1_kitatext, eg_p_r2_concern, eg_p_r2_Hyper, eg_p_r2_diabetes, eg_p_d_youConcern,
    eg_p_d_1, eg_p_d_2, eg_p_d_3, eg_p_d_4, eg_p_text_concern,
    eg_p_text_youconcern, eg_p_text_Lifestyle, eg_p_text_kita, eg_inuser,
    eg_indate, eg_upuser, eg_update
FROM {TABLE일반검진}
WHERE eg_auto = @auto ", New With {.auto = auto})
    End Function

    ''' <summary>
    ''' Save relies on this lookup to decide between insert and update, treating any result &lt;= 0
    ''' as having no row yet.
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiauto As Integer) As Integer
        Dim info = QueryFirstOrDefault(Of ExamGeneralModel)($"SELECT eg_auto FROM {TABLE일반검진}
    WHERE eg_eiauto = {eiauto}", New With {.eiauto = eiauto})

        ' With no matching row info is Nothing, so info?.Auto is Nothing and If falls back to 0.
        ' With several rows sharing eiauto, the query has no ORDER BY, so the eg_auto returned is
        ' not fixed.
        Return If(info?.Auto, 0)

    End Function

    ''' <summary>
    ''' Reads eg_status of the first row for eiAuto through a raw data reader rather than the model
    ''' mapping, and the Using block disposes that reader on both return paths.
    ''' </summary>
    Public Shared Function FindByStatus(eiAuto As Integer) As String
        Dim sql = $"SELECT eg_status
FROM {TABLE일반검진}
WHERE eg_eiauto = {eiAuto} "

        Using reader = MyReader(myCon, sql, DATABASE)
            If reader.Read() Then
                ' A NULL status also yields "" because DBNull's ToString is empty, so callers
                ' cannot tell a NULL status from a missing row.
                Return reader("eg_status").ToString()
            End If

            Return ""
        End Using

    End Function

    ''' <summary>
    ''' Returns every row for eiauto with all columns via SELECT *, so unlike the other readers the
    ''' jumin columns are neither wrapped in Decryptsql nor passed through DecryptValue.
    ''' </summary>
    Public Shared Function FindGumJinList(eiauto As Integer) As List(Of ExamGeneralModel)
        Return Query(Of ExamGeneralModel)($"
SELECT * FROM {TABLE일반검진}
WHERE eg_eiauto = {eiauto}")
    End Function

    ''' <summary>
    ''' Returns the newest row for eiAuto. eg_indate is written as a fixed-width 14-digit
    ''' DATE_FORMAT string, so sorting it descending as text matches time order and the latest
    ''' insert comes first.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamGeneralModel
        Dim ex = QueryFirstOrDefault(Of ExamGeneralModel)($"SELECT 
    eg_auto, eg_eiauto, eg_status, eg_a_height, eg_a_weight,
    eg_a_lvision, eg_a_rvision, eg_a_vision_status, eg_a_lhearing, eg_a_rhearing,
    eg_a_hearing_status, eg_a_waist, eg_a_bmi, eg_a_pressure_max, eg_a_pressure_min,
    eg_b_yodanbaeg, eg_c_hemoglobin, eg_c_fasting_glucose, eg_c_total_cholesterol, eg_c_neutral_fat,
    eg_c_hdl, eg_c_ldl, eg_c_ldl_value, eg_c_serum_creatinine, eg_c_ast,
    eg_c_alt, eg_c_gtp, eg_c_gfr_method, eg_c_gfr_value, eg_d_heptest_type,
    eg_d_npr, eg_d_ptv, eg_d_ptc, eg_d_hepant_test_type, eg_d_apr,
    eg_d_aptv, eg_d_aptc, eg_d_heptest_result, eg_e_hajigineung, eg_e_bohaeng,
    eg_e_equity, eg_e_equity_result, eg_f_shotgubun, eg_f_pandogexist, eg_f_pandogresult,
    eg_g_request, eg_g_yoyangkiho, eg_g_bonemethod, eg_g_boneresult, eg_g_measurementsite,
    eg_g_scoret, eg_j_pastjindan, eg_j_pastcure, eg_j_smoking, eg_j_alcohol,
    eg_j_physical, eg_j_exercise, eg_j_gumjinymd, eg_j_panjeongymd, eg_j_placegubun,
    eg_j_resultmethod, eg_j_resultmethodymd, eg_j_pdoctormeonheo, eg_j_pdoctorname, {Decryptsql("eg_j_pdoctorjumin", "eg_j_pdoctorjumin")},
    eg_j_jdoctormeonheo, eg_j_jdoctorname, {Decryptsql("eg_j_jdoctorjumin", "eg_j_jdoctorjumin")}, eg_j_useofresult, eg_j_useofresultymd,
    eg_j_pwd, eg_p_anormal, eg_p_bnormal, eg_p_b_1, eg_p_b_2,
    eg_p_b_3, eg_p_b_4, eg_p_b_5, eg_p_b_6, eg_p_b_7,
    eg_p_b_8, eg_p_b_9, eg_p_b_10, eg_p_b_10kita, eg_p_r1_concern,
    eg_p_r1_1, eg_p_r1_2, eg_p_r1_3, eg_p_r1_4, eg_p_r1_5,
    eg_p_r1_6, eg_p_r1_7, eg_p_r1_8, eg_p_r1_9, eg_p_r1_10,
    eg_p_r1_kitatext, eg_p_r2_concern, eg_p_r2_Hyper, eg_p_r2_diabetes, eg_p_d_youConcern,
    eg_p_d_1, eg_p_d_2, eg_p_d_3, eg_p_d_4, eg_p_text_concern,
    eg_p_text_youconcern, eg_p_text_Lifestyle, eg_p_text_kita, eg_inuser,
    eg_indate, eg_upuser, eg_update
FROM {TABLE일반검진}
WHERE eg_eiauto = @eiAuto
ORDER BY eg_indate DESC LIMIT 1", New With {.eiAuto = eiAuto})
        ' After the SQL-side Decryptsql, each non-blank jumin gets a second DecryptValue pass. The
        ' ?. keeps this from throwing when no row was found: the property read gives Nothing,
        ' IsNullOrWhiteSpace returns True, and the assignment is skipped.
        If Not String.IsNullOrWhiteSpace(ex?.J_Pdoctorjumin) Then
            ex.J_Pdoctorjumin = DecryptValue(ex.J_Pdoctorjumin, "")
        End If
        If Not String.IsNullOrWhiteSpace(ex?.J_JdoctorJumin) Then
            ex.J_JdoctorJumin = DecryptValue(ex.J_JdoctorJumin, "")
        End If
        Return ex
    End Function


    ''' <summary>
    ''' Selects the same columns and applies the same DecryptValue passes as FindByEiAuto. It does
    ''' not filter on eg_status and has no ORDER BY or LIMIT, so with several rows for eiAuto the
    ''' row returned depends on the order the server produces.
    ''' </summary>
    Public Shared Function FindByresultStatus(eiAuto As Integer) As ExamGeneralModel
        Dim ex = QueryFirstOrDefault(Of ExamGeneralModel)($"SELECT
    eg_auto, eg_eiauto, eg_status, eg_a_height, eg_a_weight,
    eg_a_lvision, eg_a_rvision, eg_a_vision_status, eg_a_lhearing, eg_a_rhearing,
    eg_a_hearing_status, eg_a_waist, eg_a_bmi, eg_a_pressure_max, eg_a_pressure_min,
    eg_b_yodanbaeg, eg_c_hemoglobin, eg_c_fasting_glucose, eg_c_total_cholesterol, eg_c_neutral_fat,
    eg_c_hdl, eg_c_ldl, eg_c_ldl_value, eg_c_serum_creatinine, eg_c_ast,
    eg_c_alt, eg_c_gtp, eg_c_gfr_method, eg_c_gfr_value, eg_d_heptest_type,
    eg_d_npr, eg_d_ptv, eg_d_ptc, eg_d_hepant_test_type, eg_d_apr,
    eg_d_aptv, eg_d_aptc, eg_d_heptest_result, eg_e_hajigineung, eg_e_bohaeng,
    eg_e_equity, eg_e_equity_result, eg_f_shotgubun, eg_f_pandogexist, eg_f_pandogresult,
    eg_g_request, eg_g_yoyangkiho, eg_g_bonemethod, eg_g_boneresult, eg_g_measurementsite,
    eg_g_scoret, eg_j_pastjindan, eg_j_pastcure, eg_j_smoking, eg_j_alcohol,
    eg_j_physical, eg_j_exercise, eg_j_gumjinymd, eg_j_panjeongymd, eg_j_placegubun,
    eg_j_resultmethod, eg_j_resultmethodymd, eg_j_pdoctormeonheo, eg_j_pdoctorname, {Decryptsql("eg_j_pdoctorjumin", "eg_j_pdoctorjumin")},
    eg_j_jdoctormeonheo, eg_j_jdoctorname, {Decryptsql("eg_j_jdoctorjumin", "eg_j_jdoctorjumin")}, eg_j_useofresult, eg_j_useofresultymd,
    eg_j_pwd, eg_p_anormal, eg_p_bnormal, eg_p_b_1, eg_p_b_2,
    eg_p_b_3, eg_p_b_4, eg_p_b_5, eg_p_b_6, eg_p_b_7,
    eg_p_b_8, eg_p_b_9, eg_p_b_10, eg_p_b_10kita, eg_p_r1_concern,
    eg_p_r1_1, eg_p_r1_2, eg_p_r1_3, eg_p_r1_4, eg_p_r1_5,
    eg_p_r1_6, eg_p_r1_7, eg_p_r1_8, eg_p_r1_9, eg_p_r1_10,
    eg_p_r1_kitatext, eg_p_r2_concern, eg_p_r2_Hyper, eg_p_r2_diabetes, eg_p_d_youConcern,
    eg_p_d_1, eg_p_d_2, eg_p_d_3, eg_p_d_4, eg_p_text_concern,
    eg_p_text_youconcern, eg_p_text_Lifestyle, eg_p_text_kita, eg_inuser,
    eg_indate, eg_upuser, eg_update
FROM {TABLE일반검진}
WHERE eg_eiauto = @eiAuto
", New With {.eiAuto = eiAuto})

        ' Same guarded second decryption as in FindByEiAuto; a missing row simply returns Nothing.
        If Not String.IsNullOrWhiteSpace(ex?.J_Pdoctorjumin) Then
            ex.J_Pdoctorjumin = DecryptValue(ex.J_Pdoctorjumin, "")
        End If
        If Not String.IsNullOrWhiteSpace(ex?.J_JdoctorJumin) Then
            ex.J_JdoctorJumin = DecryptValue(ex.J_JdoctorJumin, "")
        End If
        Return ex
    End Function

    ''' <summary>
    ''' Example: EiAuto 42 with no row gives auto 0, so the REPLACE runs with the model's own Auto
    ''' value. If a row with eg_auto 7 already exists, auto is 7, and that stored row is compared
    ''' with the model before any UPDATE.
    ''' </summary>
    Public Shared Sub Save(general As ExamGeneralModel)
        Dim auto = FindAutoByEiAuto(general.EiAuto)
        If auto <= 0 Then
            ' On insert only eg_inuser and eg_indate are stamped, because eg_upuser and eg_update
            ' are absent from the column list. If the new row clashes with an existing primary or
            ' unique key, MySQL's REPLACE deletes that row and inserts this one. The jumin values
            ' are spliced into the SQL text rather than bound: an empty value becomes the literal
            ' '', and any other value is escaped and then wrapped by Encryptsql.
            Execute($" REPLACE INTO {TABLE일반검진} (
    eg_auto, eg_eiauto, eg_status, eg_a_height, eg_a_weight,
    eg_a_lvision, eg_a_rvision, eg_a_vision_status, eg_a_lhearing, eg_a_rhearing,
    eg_a_hearing_status, eg_a_waist, eg_a_bmi, eg_a_pressure_max, eg_a_pressure_min,
    eg_b_yodanbaeg, eg_c_hemoglobin, eg_c_fasting_glucose, eg_c_total_cholesterol, eg_c_neutral_fat,
    eg_c_hdl, eg_c_ldl, eg_c_ldl_value, eg_c_serum_creatinine, eg_c_ast,
    eg_c_alt, eg_c_gtp, eg_c_gfr_method, eg_c_gfr_value, eg_d_heptest_type,
    eg_d_npr, eg_d_ptv, eg_d_ptc, eg_d_hepant_test_type, eg_d_apr,
    eg_d_aptv, eg_d_aptc, eg_d_heptest_result, eg_e_hajigineung, eg_e_bohaeng,
    eg_e_equity, eg_e_equity_result, eg_f_shotgubun, eg_f_pandogexist, eg_f_pandogresult,
    eg_g_request, eg_g_yoyangkiho, eg_g_bonemethod, eg_g_boneresult, eg_g_measurementsite,
    eg_g_scoret, eg_j_pastjindan, eg_j_pastcure, eg_j_smoking, eg_j_alcohol,
    eg_j_physical, eg_j_exercise, eg_j_gumjinymd, eg_j_panjeongymd, eg_j_placegubun,
    eg_j_resultmethod, eg_j_resultmethodymd, eg_j_pdoctormeonheo, eg_j_pdoctorname, eg_j_pdoctorjumin,
    eg_j_jdoctormeonheo, eg_j_jdoctorname, eg_j_jdoctorjumin, eg_j_useofresult, eg_j_useofresultymd,
    eg_j_pwd, eg_p_anormal, eg_p_bnormal, eg_p_b_1, eg_p_b_2,
    eg_p_b_3, eg_p_b_4, eg_p_b_5, eg_p_b_6, eg_p_b_7,
    eg_p_b_8, eg_p_b_9, eg_p_b_10, eg_p_b_10kita, eg_p_r1_concern,
    eg_p_r1_1, eg_p_r1_2, eg_p_r1_3, eg_p_r1_4, eg_p_r1_5,
    eg_p_r1_6, eg_p_r1_7, eg_p_r1_8, eg_p_r1_9, eg_p_r1_10,
    eg_p_r1_kitatext, eg_p_r2_concern, eg_p_r2_Hyper, eg_p_r2_diabetes, eg_p_d_youConcern,
    eg_p_d_1, eg_p_d_2, eg_p_d_3, eg_p_d_4, eg_p_text_concern,
    eg_p_text_youconcern, eg_p_text_Lifestyle, eg_p_text_kita, eg_inuser,
    eg_indate
) VALUES (
    @Auto, @EiAuto, @Status, @A_Height, @A_Weight,
    @A_LVision, @A_RVision, @A_VisionStatus, @A_LHearing, @A_RHearing,
    @A_HearingStatus, @A_Waist, @A_Bmi, @A_PressureMax, @A_PressureMin,
    @B_Yodanbaeg, @C_Hemoglobin, @C_FastingGlucose, @C_TotalCholesterol, @C_NeutralFat,
    @C_Hdl, @C_Ldl, @C_LdlValue, @C_SerumCreatinine, @C_Ast,
    @C_Alt, @C_Gtp, @C_Gfr, @C_GfrValue, @D_HeptestType,
    @D_Npr, @D_Ptv, @D_Ptc, @D_HepantTestType, @D_Apr,
    @D_Aptv, @D_Aptc, @D_HeptestResult, @E_Hajigineung, @E_Bohaeng,
    @E_Equity, @E_EquityResult, @F_Shotgubun, @F_Pandogexist, @F_Pandogresult,
    @G_Request, @G_Yoyangkiho, @G_Bonemethod, @G_Boneresult, @G_Measurementsite,
    @G_Scoret, @J_Pastjindan, @J_Pastcure, @J_Smoking, @J_Alcohol,
    @J_Physical, @J_Exercise, @J_GumjinYmd, @J_PanjeongYmd, @J_PlaceGubun,
    @J_ResultMethod, @J_ResultMethodYmd, @J_PdoctorMeonheo, @J_Pdoctorname, {If(StringModule.IsEmpty(general.J_Pdoctorjumin), "''", Encryptsql(MySqlHelper.EscapeString(general.J_Pdoctorjumin)))},
    @J_JdoctorMeonheo, @J_JdoctorName, {If(StringModule.IsEmpty(general.J_JdoctorJumin), "''", Encryptsql(MySqlHelper.EscapeString(general.J_JdoctorJumin)))}, @J_UseofResult, @J_UseofResultYmd,
    @J_Pwd, @P_ANormal, @P_BNormal, @P_B1, @P_B2,
    @P_B3, @P_B4, @P_B5, @P_B6, @P_B7,
    @P_B8, @P_B9, @P_B10, @P_B10kita, @P_R1NormalConcern,
    @P_R1_1, @P_R1_2, @P_R1_3, @P_R1_4, @P_R1_5,
    @P_R1_6, @P_R1_7, @P_R1_8, @P_R1_9, @P_R1_10,
    @P_R1KitaText, @P_R2HyperDiabetesConcern, @P_R2Hyper, @P_R2Diabetes, @P_DYouConcern,
    @P_D1, @P_D2, @P_D3, @P_D4, @P_TNormalConcern,
    @P_TNormalYouConcern, @P_TLifestylePanJeong, @P_TKita, @InUser, DATE_FORMAT(NOW(),'%Y%m%d%H%i%s')
)", general)
            ' The insert is logged as 추가 against eg_eiauto. The Return keeps the comparison below
            ' from running on the row just inserted.
            LogManager.SaveLog(cspModCommon.SaveLogKind.추가, TABLE일반검진, "eg_eiauto", general.EiAuto, Main.MUsrR.ID)
            Return
        End If

        ' An UPDATE and its 수정 log entry happen only when Isequal reports that the stored row and
        ' the model differ, so saving an unchanged model writes nothing.
        If Not FindByAuto(auto).Isequal(general) Then
            UpdateByEiauto(general)
        End If

    End Sub

    ''' <summary>
    ''' Overwrites every listed column on all rows whose eg_eiauto matches; eg_auto is left as is.
    ''' eg_inuser and eg_indate keep their values. eg_upuser is taken from the model's InUser, not
    ''' from the logged-in user.
    ''' </summary>
    Public Shared Sub UpdateByEiauto(general As ExamGeneralModel)
        ' The jumin columns are encrypted inside the SQL exactly as in Save's insert, with an
        ' empty value stored as ''. eg_eiauto is assigned the same value it is matched on, so it
        ' never changes here.
        Execute($"UPDATE {TABLE일반검진} SET
eg_eiauto = @EiAuto, eg_status = @Status, eg_a_height = @A_Height, eg_a_weight = @A_Weight,
eg_a_lvision = @A_LVision, eg_a_rvision = @A_RVision, eg_a_vision_status = @A_VisionStatus, eg_a_lhearing = @A_LHearing, eg_a_rhearing = @A_RHearing,
eg_a_hearing_status = @A_HearingStatus, eg_a_waist = @A_Waist, eg_a_bmi = @A_Bmi, eg_a_pressure_max = @A_PressureMax, eg_a_pressure_min = @A_PressureMin,
eg_b_yodanbaeg = @B_Yodanbaeg, eg_c_hemoglobin = @C_Hemoglobin, eg_c_fasting_glucose = @C_FastingGlucose, eg_c_total_cholesterol = @C_TotalCholesterol, eg_c_neutral_fat = @C_NeutralFat,
eg_c_hdl = @C_Hdl, eg_c_ldl = @C_Ldl, eg_c_ldl_value = @C_LdlValue, eg_c_serum_creatinine = @C_SerumCreatinine, eg_c_ast = @C_Ast,
eg_c_alt = @C_Alt, eg_c_gtp = @C_Gtp, eg_c_gfr_method = @C_Gfr, eg_c_gfr_value = @C_GfrValue, eg_d_heptest_type = @D_HeptestType,
eg_d_npr = @D_Npr, eg_d_ptv = @D_Ptv, eg_d_ptc = @D_Ptc, eg_d_hepant_test_type = @D_HepantTestType, eg_d_apr = @D_Apr,
eg_d_aptv = @D_Aptv, eg_d_aptc = @D_Aptc, eg_d_heptest_result = @D_HeptestResult, eg_e_hajigineung = @E_Hajigineung, eg_e_bohaeng = @E_Bohaeng,
eg_e_equity = @E_Equity, eg_e_equity_result = @E_EquityResult, eg_f_shotgubun = @F_Shotgubun, eg_f_pandogexist = @F_Pandogexist, eg_f_pandogresult = @F_Pandogresult,
eg_g_request = @G_Request, eg_g_yoyangkiho = @G_Yoyangkiho, eg_g_bonemethod = @G_Bonemethod, eg_g_boneresult = @G_Boneresult, eg_g_measurementsite = @G_Measurementsite,
eg_g_scoret = @G_Scoret, eg_j_pastjindan = @J_Pastjindan, eg_j_pastcure = @J_Pastcure, eg_j_smoking = @J_Smoking, eg_j_alcohol = @J_Alcohol,
eg_j_physical = @J_Physical, eg_j_exercise = @J_Exercise, eg_j_gumjinymd = @J_GumjinYmd, eg_j_panjeongymd = @J_PanjeongYmd, eg_j_placegubun = @J_PlaceGubun,
eg_j_resultmethod = @J_ResultMethod, eg_j_resultmethodymd = @J_ResultMethodYmd, eg_j_pdoctormeonheo = @J_PdoctorMeonheo, eg_j_pdoctorname = @J_Pdoctorname, eg_j_pdoctorjumin = {If(StringModule.IsEmpty(general.J_Pdoctorjumin), "''", Encryptsql(MySqlHelper.EscapeString(general.J_Pdoctorjumin)))},
eg_j_jdoctormeonheo = @J_JdoctorMeonheo, eg_j_jdoctorname = @J_JdoctorName, eg_j_jdoctorjumin = {If(StringModule.IsEmpty(general.J_JdoctorJumin), "''", Encryptsql(MySqlHelper.EscapeString(general.J_JdoctorJumin)))}, eg_j_useofresult = @J_UseofResult, eg_j_useofresultymd = @J_UseofResultYmd,
eg_j_pwd = @J_Pwd, eg_p_anormal = @P_ANormal, eg_p_bnormal = @P_BNormal, eg_p_b_1 = @P_B1, eg_p_b_2 = @P_B2,
eg_p_b_3 = @P_B3, eg_p_b_4 = @P_B4, eg_p_b_5 = @P_B5, eg_p_b_6 = @P_B6, eg_p_b_7 = @P_B7,
eg_p_b_8 = @P_B8, eg_p_b_9 = @P_B9, eg_p_b_10 = @P_B10, eg_p_b_10kita = @P_B10kita, eg_p_r1_concern = @P_R1NormalConcern,
eg_p_r1_1 = @P_R1_1, eg_p_r1_2 = @P_R1_2, eg_p_r1_3 = @P_R1_3, eg_p_r1_4 = @P_R1_4, eg_p_r1_5 = @P_R1_5,
eg_p_r1_6 = @P_R1_6, eg_p_r1_7 = @P_R1_7, eg_p_r1_8 = @P_R1_8, eg_p_r1_9 = @P_R1_9, eg_p_r1_10 = @P_R1_10,
eg_p_r1_kitatext = @P_R1KitaText, eg_p_r2_concern = @P_R2HyperDiabetesConcern, eg_p_r2_Hyper = @P_R2Hyper, eg_p_r2_diabetes = @P_R2Diabetes, eg_p_d_youConcern = @P_DYouConcern,
eg_p_d_1 = @P_D1, eg_p_d_2 = @P_D2, eg_p_d_3 = @P_D3, eg_p_d_4 = @P_D4, eg_p_text_concern = @P_TNormalConcern,
eg_p_text_youconcern = @P_TNormalYouConcern, eg_p_text_Lifestyle = @P_TLifestylePanJeong, eg_p_text_kita = @P_TKita, eg_upuser = @InUser,
eg_update = DATE_FORMAT(NOW(),'%Y%m%d%H%i%s')
WHERE eg_eiauto = @EiAuto", general)
        ' The log entry is written after Execute whether or not any row matched.
        LogManager.SaveLog(cspModCommon.SaveLogKind.수정, TABLE일반검진, "eg_eiauto", general.EiAuto, Main.MUsrR.ID)
    End Sub

    Public Shared Sub Delete(eiAuto As Integer)
        ' The 정보삭제 log entry is written before the DELETE, so it exists even if no row is removed
        ' or the delete fails. Every row with this eg_eiauto is removed.
        LogManager.SaveLog(cspModCommon.SaveLogKind.정보삭제, TABLE일반검진, "eg_eiauto", eiAuto, Main.MUsrR.ID)
        Execute($"
DELETE FROM {TABLE일반검진}
WHERE eg_eiauto = @eiAuto", New With {.eiAuto = eiAuto})
    End Sub

    ''' <summary>
    ''' Sets eg_status on every row for eiAuto and stamps eg_upuser with the logged-in user's ID,
    ''' not a model value.
    ''' </summary>
    Public Shared Sub UpdateStatus(eiAuto As Integer, status As String)
        ' The early return compares against FindByStatus, which reads only the first row. Example:
        ' with no row at all, a status of "" equals the "" returned and nothing runs. A non-empty
        ' status passes the check, the UPDATE matches no row, and a 수정 log entry is still written.
        If FindByStatus(eiAuto) = status Then Return

        Execute($"
UPDATE {TABLE일반검진} SET 
eg_status = @Status,
eg_upuser = @upUser,
eg_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE eg_eiauto = @eiAuto
", New With {.eiAuto = eiAuto, .status = status, .upUser = Main.MUsrR.ID})

        ' Reached only when the stored status differed from the requested one.
        LogManager.SaveLog(cspModCommon.SaveLogKind.수정, TABLE일반검진, "eg_eiauto", eiAuto, Main.MUsrR.ID)
    End Sub

End Class
