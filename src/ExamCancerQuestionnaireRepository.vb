' Reads, upserts and deletes the questionnaire row stored per eiAuto value in the table named by
' DatabaseModule.TABLE암문진표, mapping rows to and from ExamCancerQuestionnaireModel. Save first
' calls FindAutoByEiAuto to learn whether a row already exists. It then either inserts a new row,
' or copies the found cq_auto into the model and hands it to Update, which matches rows by cq_auto
' alone. Insert, update and delete each write an entry through LogManager.SaveLog, keyed by
' cq_eiauto and the current user from Main.MUsrR.ID. Statement parameters are bound by name,
' either from the model's properties or from a small anonymous object.
Imports tallaLia.Models

Public Class ExamCancerQuestionnaireRepository

    ''' <summary>
    '''  eiAuto로 암문진표의 AUTO값 가져오기
    ''' </summary>
    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer

        ' Only cq_auto is selected, so the returned model carries nothing but Auto and its other
        ' properties keep their defaults. If several rows share this eiAuto, whichever row the
        ' database returns first is used.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamCancerQuestionnaireModel)($"
SELECT cq_auto FROM {DatabaseModule.TABLE암문진표}
WHERE cq_eiauto = @eiAuto", New With {.eiAuto = eiAuto}
)

        ' A missing row yields 0, which Save reads as "nothing stored yet". For example, eiAuto 17
        ' with no row returns 0 and sends Save down the insert branch.
        If result Is Nothing Then Return 0

        Return result.Auto
    End Function

    ''' <summary>
    '''  eiAuto로 암문진표 검색
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamCancerQuestionnaireModel

        ' Returns Nothing when no row has this eiAuto, so callers must check the result before
        ' reading its properties.
        Return DatabaseModule.QueryFirstOrDefault(Of ExamCancerQuestionnaireModel)($"SELECT *
FROM {DatabaseModule.TABLE암문진표}
WHERE cq_eiauto = @eiAuto",
New With {.eiAuto = eiAuto}
)
    End Function

    ''' <summary>
    '''  암문진표 저장
    ''' </summary>
    Public Shared Sub Save(question As ExamCancerQuestionnaireModel)
        ' The lookup must come first because Update finds its row only by cq_auto, a value the
        ' incoming model may not carry.
        Dim dbAuto As Integer = FindAutoByEiAuto(question.Eiauto)
        ' 저장된 데이터가 없을 경우 insert
        If dbAuto <= 0 Then
            ' Each @name is filled from the matching property of question. cq_auto is not listed,
            ' so the table supplies it. cq_inuser comes from InUser, and cq_indate is stamped from
            ' the database clock as a 14-digit yyyyMMddHHmmss string.
            DatabaseModule.Execute($"
                    REPLACE INTO {DatabaseModule.TABLE암문진표} (
                        cq_eiauto, cq_1_sel, cq_1_text, cq_2_sel, cq_2_text,
                        cq_3_gc, cq_3_gc_me, cq_3_gc_parents, cq_3_gc_bro, cq_3_gc_sis, cq_3_gc_kids,
                        cq_3_bc, cq_3_bc_me, cq_3_bc_parents, cq_3_bc_bro, cq_3_bc_sis, cq_3_bc_kids,
                        cq_3_crc, cq_3_crc_me, cq_3_crc_parents, cq_3_crc_bro, cq_3_crc_sis, cq_3_crc_kids,
                        cq_3_hcc, cq_3_hcc_me, cq_3_hcc_parents, cq_3_hcc_bro, cq_3_hcc_sis, cq_3_hcc_kids,
                        cq_3_cc, cq_3_cc_me, cq_3_cc_parents, cq_3_cc_bro, cq_3_cc_sis, cq_3_cc_kids,
                        cq_3_lc, cq_3_lc_me, cq_3_lc_parents, cq_3_lc_bro, cq_3_lc_sis, cq_3_lc_kids,
                        cq_3_kita, cq_3_kita_kind, cq_3_kita_me, cq_3_kita_parents, cq_3_kita_bro, cq_3_kita_sis, cq_3_kita_kids,
                        cq_4_1_sel, cq_4_2_sel, cq_4_3_sel, cq_4_4_sel, cq_4_5_sel, cq_4_6_sel, cq_4_7_sel, cq_4_8_sel,
                        cq_5_sel, cq_5_1_chk, cq_5_2_chk, cq_5_3_chk, cq_5_4_chk, cq_5_5_chk,
                        cq_6_sel, cq_6_1_chk, cq_6_2_chk, cq_6_3_chk, cq_6_4_chk, cq_6_5_chk,
                        cq_7_sel, cq_7_1_chk, cq_7_2_chk, cq_7_3_chk, cq_7_4_chk, cq_7_5_chk,
                        cq_8_sel, cq_8_1_chk, cq_8_2_chk, cq_8_3_chk, cq_8_4_chk, cq_8_5_chk, cq_8_6_chk,
                        cq_9_sel, cq_9_age, cq_10_sel, cq_10_age, cq_11_sel, cq_12_sel, cq_13_sel, cq_14_sel, cq_15_sel,
                        cq_inuser, cq_indate
                    ) VALUES (
                        @Eiauto, @Sel1, @Sel1Text, @Sel2, @Sel2Text,
                        @Sel3_GC, @Sel3_GC_Me, @Sel3_GC_Parents, @Sel3_GC_Bro, @Sel3_GC_Sis, @Sel3_GC_Kids,
                        @Sel3_BC, @Sel3_BC_Me, @Sel3_BC_Parents, @Sel3_BC_Bro, @Sel3_BC_Sis, @Sel3_BC_Kids,
                        @Sel3_CRC, @Sel3_CRC_Me, @Sel3_CRC_Parents, @Sel3_CRC_Bro, @Sel3_CRC_Sis, @Sel3_CRC_Kids,
                        @Sel3_HCC, @Sel3_HCC_Me, @Sel3_HCC_Parents, @Sel3_HCC_Bro, @Sel3_HCC_Sis, @Sel3_HCC_Kids,
                        @Sel3_CC, @Sel3_CC_Me, @Sel3_CC_Parents, @Sel3_CC_Bro, @Sel3_CC_Sis, @Sel3_CC_Kids,
                        @Sel3_LC, @Sel3_LC_Me, @Sel3_LC_Parents, @Sel3_LC_Bro, @Sel3_LC_Sis, @Sel3_LC_Kids,
                        @Sel3_Other, @Sel3_Otherkind, @Sel3_Other_Me, @Sel3_Other_Parents, @Sel3_Other_Bro, @Sel3_Other_Sis, @Sel3_Other_Kids,
                        @Sel4_1, @Sel4_2, @Sel4_3, @Sel4_4, @Sel4_5, @Sel4_6, @Sel4_7, @Sel4_8,
                        @Sel5, @Sel5_1_Chk, @Sel5_2_Chk, @Sel5_3_Chk, @Sel5_4_Chk, @Sel5_5_Chk,
                        @Sel6, @Sel6_1_Chk, @Sel6_2_Chk, @Sel6_3_Chk, @Sel6_4_Chk, @Sel6_5_Chk,
                        @Sel7, @Sel7_1_Chk, @Sel7_2_Chk, @Sel7_3_Chk, @Sel7_4_Chk, @Sel7_5_Chk,
                        @Sel8, @Sel8_1_Chk, @Sel8_2_Chk, @Sel8_3_Chk, @Sel8_4_Chk, @Sel8_5_Chk, @Sel8_6_Chk,
                        @Sel9, @Sel9_Age, @Sel10, @Sel10_Age, @Sel11, @Sel12, @Sel13, @Sel14, @Sel15,
                        @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
                    )",
                question
            )

            ' The log call follows the statement, so if Execute throws, no insert log entry is
            ' written.
            LogManager.SaveLog(cspModCommon.SaveLogKind.INSERT_TYPE,
            DatabaseModule.TABLE암문진표,
            "cq_eiauto",
            question.Eiauto,
            Main.MUsrR.ID
            )
        Else
            ' 저장된 데이터가 있을 경우 update
            question.Auto = dbAuto
            ' Example: a stored row with cq_auto 42 makes dbAuto 42, the model's Auto becomes 42,
            ' and Update rewrites that row. No equality check skips unchanged data here, so every
            ' save of an existing row writes an update log entry.
            Update(question)
        End If
    End Sub

    ''' <summary>
    ''' Callers must set question.Auto first, because the WHERE clause uses only cq_auto, and a
    ''' value matching no cq_auto changes nothing. cq_eiauto, cq_inuser and cq_indate are left
    ''' untouched, while cq_upuser and cq_update record this change.
    ''' </summary>
    Public Shared Sub Update(question As ExamCancerQuestionnaireModel)
        DatabaseModule.Execute($"
        UPDATE {DatabaseModule.TABLE암문진표} SET
            cq_1_sel = @Sel1, cq_1_text = @Sel1Text, cq_2_sel = @Sel2, cq_2_text = @Sel2Text, 
            cq_3_gc = @Sel3_GC, cq_3_gc_me = @Sel3_GC_Me, cq_3_gc_parents = @Sel3_GC_Parents, cq_3_gc_bro = @Sel3_GC_Bro, cq_3_gc_sis = @Sel3_GC_Sis, cq_3_gc_kids = @Sel3_GC_Kids,
            cq_3_bc = @Sel3_BC, cq_3_bc_me = @Sel3_BC_Me, cq_3_bc_parents = @Sel3_BC_Parents, cq_3_bc_bro = @Sel3_BC_Bro, cq_3_bc_sis = @Sel3_BC_Sis, cq_3_bc_kids = @Sel3_BC_Kids,
            cq_3_crc = @Sel3_CRC, cq_3_crc_me = @Sel3_CRC_Me, cq_3_crc_parents = @Sel3_CRC_Parents, cq_3_crc_bro = @Sel3_CRC_Bro, cq_3_crc_sis = @Sel3_CRC_Sis, cq_3_crc_kids = @Sel3_CRC_Kids,
            cq_3_hcc = @Sel3_HCC, cq_3_hcc_me = @Sel3_HCC_Me, cq_3_hcc_parents = @Sel3_HCC_Parents, cq_3_hcc_bro = @Sel3_HCC_Bro, cq_3_hcc_sis = @Sel3_HCC_Sis, cq_3_hcc_kids = @Sel3_HCC_Kids,
            cq_3_cc = @Sel3_CC, cq_3_cc_me = @Sel3_CC_Me, cq_3_cc_parents = @Sel3_CC_Parents, cq_3_cc_bro = @Sel3_CC_Bro, cq_3_cc_sis = @Sel3_CC_Sis, cq_3_cc_kids = @Sel3_CC_Kids,
            cq_3_lc = @Sel3_LC, cq_3_lc_me = @Sel3_LC_Me, cq_3_lc_parents = @Sel3_LC_Parents, cq_3_lc_bro = @Sel3_LC_Bro, cq_3_lc_sis = @Sel3_LC_Sis, cq_3_lc_kids = @Sel3_LC_Kids,
            cq_3_kita = @Sel3_Other, cq_3_kita_kind = @Sel3_Otherkind, cq_3_kita_me = @Sel3_Other_Me, cq_3_kita_parents = @Sel3_Other_Parents, cq_3_kita_bro = @Sel3_Other_Bro, cq_3_kita_sis = @Sel3_Other_Sis, cq_3_kita_kids = @Sel3_Other_Kids,
            cq_4_1_sel = @Sel4_1, cq_4_2_sel = @Sel4_2, cq_4_3_sel = @Sel4_3, cq_4_4_sel = @Sel4_4, cq_4_5_sel = @Sel4_5, cq_4_6_sel = @Sel4_6, cq_4_7_sel = @Sel4_7, cq_4_8_sel = @Sel4_8,
            cq_5_sel = @Sel5, cq_5_1_chk = @Sel5_1_Chk, cq_5_2_chk = @Sel5_2_Chk, cq_5_3_chk = @Sel5_3_Chk, cq_5_4_chk = @Sel5_4_Chk, cq_5_5_chk = @Sel5_5_Chk,
            cq_6_sel = @Sel6, cq_6_1_chk = @Sel6_1_Chk, cq_6_2_chk = @Sel6_2_Chk, cq_6_3_chk = @Sel6_3_Chk, cq_6_4_chk = @Sel6_4_Chk, cq_6_5_chk = @Sel6_5_Chk,
            cq_7_sel = @Sel7, cq_7_1_chk = @Sel7_1_Chk, cq_7_2_chk = @Sel7_2_Chk, cq_7_3_chk = @Sel7_3_Chk, cq_7_4_chk = @Sel7_4_Chk, cq_7_5_chk = @Sel7_5_Chk,
            cq_8_sel = @Sel8, cq_8_1_chk = @Sel8_1_Chk, cq_8_2_chk = @Sel8_2_Chk, cq_8_3_chk = @Sel8_3_Chk, cq_8_4_chk = @Sel8_4_Chk, cq_8_5_chk = @Sel8_5_Chk, cq_8_6_chk = @Sel8_6_Chk,
            cq_9_sel = @Sel9, cq_9_age = @Sel9_Age, cq_10_sel = @Sel10, cq_10_age = @Sel10_Age, cq_11_sel = @Sel11, cq_12_sel = @Sel12, cq_13_sel = @Sel13, cq_14_sel = @Sel14, cq_15_sel = @Sel15,
            cq_upuser = @UpUser, cq_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
        WHERE cq_auto = @Auto",
            question
        )

        ' The log entry is keyed by Eiauto rather than Auto, so entries from Save's insert and
        ' update paths share one key. It is written even when the UPDATE matched no row.
        LogManager.SaveLog(cspModCommon.SaveLogKind.UPDATE_TYPE,
            DatabaseModule.TABLE암문진표,
            "cq_eiauto",
            question.Eiauto,
            Main.MUsrR.ID
        )
    End Sub

    ''' <summary>
    '''  해당 eiAuto로 암문진표 전체 삭제
    ''' </summary>
    ''' <param name="eiAuto">삭제할 eiAuto</param>
    Public Shared Sub DeleteByEiauto(eiAuto As Integer)
        ' The delete log entry is written before the DELETE runs, so it is recorded even when no
        ' row matches or the statement then fails.
        LogManager.SaveLog(cspModCommon.SaveLogKind.DELETE_TYPE,
           DatabaseModule.TABLE암문진표,
           "cq_eiauto",
           eiAuto,
           Main.MUsrR.ID
       )

        ' Removes every row with this eiAuto, not just the first one the Find methods would
        ' return.
        DatabaseModule.Execute($"
DELETE FROM {DatabaseModule.TABLE암문진표}
WHERE cq_eiauto = @eiAuto",
       New With {.eiAuto = eiAuto}
   )
    End Sub
End Class
