' Holds one health-exam result row: body measurements, lab values, hepatitis, physical-function,
' imaging, bone-density, lifestyle answers and judgment flags, each bound to an eg_ column by its
' Column attribute. An instance is created empty or filled from an IDataReader through
' DataReaderEx.SetProperties. Isequal compares the entered values of two rows. IsInputdata checks
' that required fields are filled; which optional groups count as required depends on an
' ExamGumJinModel it fetches from ExamGumJinRepository. The ValidateHealthData_A to _F methods
' check one section of a given row, stop at the first failure, and report it through ErrMsg.
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Reflection
Imports ConvenientLib.Common.Sqls

Namespace Models
    ''' <summary>
    ''' Property prefixes follow the column prefixes: A_ maps to eg_a_*, C_ to eg_c_*, and so on
    ''' through P_. The validation and completeness methods below work on these same letter groups,
    ''' so a new field usually belongs in the group whose prefix it shares.
    ''' </summary>
    Public Class ExamGeneralModel
        ''' <summary>
        ''' Auto and EiAuto are the row's identifiers. Isequal does not compare them, and
        ''' ExcludedFields lists them so that AreAllPropertiesNullable skips them.
        ''' </summary>
        <Column("eg_auto")>
        Public Property Auto As Integer
        <Column("eg_eiauto")>
        Public Property EiAuto As Integer
        ''' <summary>
        ''' Status is not compared by Isequal and not required by IsInputdata, so a change to it
        ''' alone leaves two rows equal.
        ''' </summary>
        <Column("eg_status")>
        Public Property Status As String = ""
        ''' <summary>
        ''' Every A_ field is required by IsInputdata regardless of the exam lookup.
        ''' ValidateHealthData_A sign-checks most of them, but it never checks A_Height,
        ''' A_VisionStatus or A_HearingStatus.
        ''' </summary>
        <Column("eg_a_height")>
        Public Property A_Height As Decimal
        <Column("eg_a_weight")>
        Public Property A_Weight As Decimal
        <Column("eg_a_lvision")>
        Public Property A_LVision As Decimal
        <Column("eg_a_rvision")>
        Public Property A_RVision As Decimal
        <Column("eg_a_vision_status")>
        Public Property A_VisionStatus As String = ""
        ''' <summary>
        ''' Hearing is stored as text, unlike the Decimal vision fields, so ValidateHealthData_A
        ''' parses these values with IsNumeric.
        ''' </summary>
        <Column("eg_a_lhearing")>
        Public Property A_LHearing As String = ""
        <Column("eg_a_rhearing")>
        Public Property A_RHearing As String = ""
        <Column("eg_a_hearing_status")>
        Public Property A_HearingStatus As String = ""
        <Column("eg_a_waist")>
        Public Property A_Waist As Decimal
        <Column("eg_a_bmi")>
        Public Property A_Bmi As Decimal
        <Column("eg_a_pressure_max")>
        Public Property A_PressureMax As Integer
        <Column("eg_a_pressure_min")>
        Public Property A_PressureMin As Integer

        ''' <summary>
        ''' Required by IsInputdata in every case, but none of the ValidateHealthData methods check
        ''' it.
        ''' </summary>
        <Column("eg_b_yodanbaeg")>
        Public Property B_Yodanbaeg As String = ""

        ''' <summary>
        ''' Hemoglobin, fasting glucose, creatinine, AST, ALT, GTP and both GFR fields are always
        ''' required by IsInputdata. The four cholesterol fields are required only when the exam
        ''' lookup sets 이상지질대상.
        ''' </summary>
        <Column("eg_c_hemoglobin")>
        Public Property C_Hemoglobin As Decimal '혈색소
        <Column("eg_c_fasting_glucose")>
        Public Property C_FastingGlucose As Integer ' 공복 혈당
        <Column("eg_c_total_cholesterol")>
        Public Property C_TotalCholesterol As Integer '총 콜레스테롤
        <Column("eg_c_neutral_fat")>
        Public Property C_NeutralFat As Integer '중성 지방
        <Column("eg_c_hdl")>
        Public Property C_Hdl As Integer 'HDL 콜레스테롤
        <Column("eg_c_ldl")>
        Public Property C_Ldl As Integer 'LDL 콜레스테롤
        <Column("eg_c_ldl_value")>
        Public Property C_LdlValue As Integer 'LDL 콜레스테롤 실측정값
        <Column("eg_c_serum_creatinine")>
        Public Property C_SerumCreatinine As Decimal '혈청 크레아티닌
        <Column("eg_c_ast")>
        Public Property C_Ast As Integer 'AST(SGOT)
        <Column("eg_c_alt")>
        Public Property C_Alt As Integer 'ALT(SGPT)
        <Column("eg_c_gtp")>
        Public Property C_Gtp As Integer '감마지티피(y-GTP)
        ''' <summary>
        ''' C_Gfr is text and C_GfrValue is a number. IsInputdata requires both, but no
        ''' ValidateHealthData method checks either.
        ''' </summary>
        <Column("eg_c_gfr_method")>
        Public Property C_Gfr As String = "" '추정 사구체 여과율(eCFR) 산출 방법
        <Column("eg_c_gfr_value")>
        Public Property C_GfrValue As Integer '추정 사구체 여과율(eCFR)

        ''' <summary>
        ''' The whole D_ group is required by IsInputdata only when 이상지질대상's sibling flag B형간염대상 is
        ''' set. ValidateHealthData_D checks only D_Npr and D_Apr.
        ''' </summary>
        <Column("eg_d_heptest_type")>
        Public Property D_HeptestType As String = "" ' B형 간염 검사 유형
        <Column("eg_d_npr")>
        Public Property D_Npr As String = ""
        <Column("eg_d_ptv")>
        Public Property D_Ptv As String = ""
        <Column("eg_d_ptc")>
        Public Property D_Ptc As String = ""
        <Column("eg_d_hepant_test_type")>
        Public Property D_HepantTestType As String = ""
        <Column("eg_d_apr")>
        Public Property D_Apr As String = ""
        <Column("eg_d_aptv")>
        Public Property D_Aptv As String = ""
        <Column("eg_d_aptc")>
        Public Property D_Aptc As String = ""
        <Column("eg_d_heptest_result")>
        Public Property D_HeptestResult As String = ""

        ''' <summary>
        ''' IsInputdata requires the E_ fields together with the F_ fields, all under the 노인신체기능대상
        ''' flag. ValidateHealthData_E and _F check only some of them.
        ''' </summary>
        <Column("eg_e_hajigineung")>
        Public Property E_Hajigineung As Integer '하지 기능
        <Column("eg_e_bohaeng")>
        Public Property E_Bohaeng As String = "" '보행 장애
        <Column("eg_e_equity")>
        Public Property E_Equity As String = ""
        <Column("eg_e_equity_result")>
        Public Property E_EquityResult As Integer

        <Column("eg_f_shotgubun")>
        Public Property F_Shotgubun As String = "" ' 촬영 구분
        <Column("eg_f_pandogexist")>
        Public Property F_Pandogexist As String = "" ' 판독 결과 여부
        <Column("eg_f_pandogresult")>
        Public Property F_Pandogresult As String = "" '판독 결과


        ''' <summary>
        ''' IsInputdata requires the G_ fields when 골밀도대상 is set. G_Scoret is required only when
        ''' G_Bonemethod is "1".
        ''' </summary>
        <Column("eg_g_request")>
        Public Property G_Request As String = ""
        <Column("eg_g_yoyangkiho")>
        Public Property G_Yoyangkiho As String = ""
        <Column("eg_g_bonemethod")>
        Public Property G_Bonemethod As String = ""
        <Column("eg_g_boneresult")>
        Public Property G_Boneresult As String = ""
        <Column("eg_g_measurementsite")>
        Public Property G_Measurementsite As String = ""
        <Column("eg_g_scoret")>
        Public Property G_Scoret As Decimal


        ''' <summary>
        ''' IsInputdata does not require any J_ field. J_Alcohol, J_Smoking, J_Exercise and
        ''' J_Physical drive IsLifeStyle, and Isequal compares every J_ field.
        ''' </summary>
        <Column("eg_j_pastjindan")>
        Public Property J_Pastjindan As String = ""

        '약물 치료 여부
        <Column("eg_j_pastcure")>
        Public Property J_Pastcure As String = ""

        '흡연 여부
        <Column("eg_j_smoking")>
        Public Property J_Smoking As String = ""

        '음주 여부
        <Column("eg_j_alcohol")>
        Public Property J_Alcohol As String = ""

        '신체 활동
        <Column("eg_j_physical")>
        Public Property J_Physical As String = ""

        '식생활
        <Column("eg_j_exercise")>
        Public Property J_Exercise As String = ""

        '검진일자
        <Column("eg_j_gumjinymd")>
        Public Property J_GumjinYmd As String = ""

        '판정일자
        <Column("eg_j_panjeongymd")>
        Public Property J_PanjeongYmd As String = ""

        '장소구분
        <Column("eg_j_placegubun")>
        Public Property J_PlaceGubun As String = ""

        '결과획득방법
        <Column("eg_j_resultmethod")>
        Public Property J_ResultMethod As String = ""

        '결과획득일자
        <Column("eg_j_resultmethodymd")>
        Public Property J_ResultMethodYmd As String = ""

        '직분(결과통보)
        <Column("eg_j_pdoctormeonheo")>
        Public Property J_PdoctorMeonheo As String = ""

        '성명(결과통보)
        <Column("eg_j_pdoctorname")>
        Public Property J_Pdoctorname As String = ""

        '주민번호(결과통보)
        <Column("eg_j_pdoctorjumin")>
        Public Property J_Pdoctorjumin As String = ""

        '직분(금진기관장)
        <Column("eg_j_jdoctormeonheo")>
        Public Property J_JdoctorMeonheo As String = ""

        '성명(금진기관장)
        <Column("eg_j_jdoctorname")>
        Public Property J_JdoctorName As String = ""

        '주민번호(금진기관장)
        <Column("eg_j_jdoctorjumin")>
        Public Property J_JdoctorJumin As String = ""

        '건강관리사업 활용 여부
        <Column("eg_j_useofresult")>
        Public Property J_UseofResult As String = ""

        '건강관리사업 활용 여부 일자
        <Column("eg_j_useofresultymd")>
        Public Property J_UseofResultYmd As String = ""

        '암호
        <Column("eg_j_pwd")>
        Public Property J_Pwd As String = ""

        ''' <summary>
        ''' The judgment flags are "0"/"1" strings. A new row starts with P_ANormal "1" and every
        ''' other flag "0", and the free-text fields start empty. Isequal compares all of them, so
        ''' changing a default changes which fresh rows compare equal.
        ''' </summary>
        <Column("eg_p_anormal")>
        Public Property P_ANormal As String = "1"
        <Column("eg_p_bnormal")>
        Public Property P_BNormal As String = "0"
        <Column("eg_p_b_1")>
        Public Property P_B1 As String = "0"
        <Column("eg_p_b_2")>
        Public Property P_B2 As String = "0"
        <Column("eg_p_b_3")>
        Public Property P_B3 As String = "0"
        <Column("eg_p_b_4")>
        Public Property P_B4 As String = "0"
        <Column("eg_p_b_5")>
        Public Property P_B5 As String = "0"
        <Column("eg_p_b_6")>
        Public Property P_B6 As String = "0"
        <Column("eg_p_b_7")>
        Public Property P_B7 As String = "0"
        <Column("eg_p_b_8")>
        Public Property P_B8 As String = "0"
        <Column("eg_p_b_9")>
        Public Property P_B9 As String = "0"
        <Column("eg_p_b_10")>
        Public Property P_B10 As String = "0"
        <Column("eg_p_b_10kita")>
        Public Property P_B10kita As String = ""
        <Column("eg_p_r1_concern")>
        Public Property P_R1NormalConcern As String = "0"
        <Column("eg_p_r1_1")>
        Public Property P_R1_1 As String = "0"
        <Column("eg_p_r1_2")>
        Public Property P_R1_2 As String = "0"
        <Column("eg_p_r1_3")>
        Public Property P_R1_3 As String = "0"
        <Column("eg_p_r1_4")>
        Public Property P_R1_4 As String = "0"
        <Column("eg_p_r1_5")>
        Public Property P_R1_5 As String = "0"
        <Column("eg_p_r1_6")>
        Public Property P_R1_6 As String = "0"
        <Column("eg_p_r1_7")>
        Public Property P_R1_7 As String = "0"
        <Column("eg_p_r1_8")>
        Public Property P_R1_8 As String = "0"
        <Column("eg_p_r1_9")>
        Public Property P_R1_9 As String = "0"
        <Column("eg_p_r1_10")>
        Public Property P_R1_10 As String = "0"
        <Column("eg_p_r1_kitatext")>
        Public Property P_R1KitaText As String = ""
        <Column("eg_p_r2_concern")>
        Public Property P_R2HyperDiabetesConcern As String = "0"
        <Column("eg_p_r2_Hyper")>
        Public Property P_R2Hyper As String = "0"
        <Column("eg_p_r2_diabetes")>
        Public Property P_R2Diabetes As String = "0"
        <Column("eg_p_d_youConcern")>
        Public Property P_DYouConcern As String = "0"
        <Column("eg_p_d_1")>
        Public Property P_D1 As String = "0"
        <Column("eg_p_d_2")>
        Public Property P_D2 As String = "0"
        <Column("eg_p_d_3")>
        Public Property P_D3 As String = "0"
        <Column("eg_p_d_4")>
        Public Property P_D4 As String = "0"
        <Column("eg_p_text_concern")>
        Public Property P_TNormalConcern As String = ""
        <Column("eg_p_text_youconcern")>
        Public Property P_TNormalYouConcern As String = ""
        <Column("eg_p_text_Lifestyle")>
        Public Property P_TLifestylePanJeong As String = ""
        <Column("eg_p_text_kita")>
        Public Property P_TKita As String = ""


        ''' <summary>
        ''' The audit fields are stored as text and are not part of Isequal, so saving a row a
        ''' second time does not make it differ from its earlier copy.
        ''' </summary>
        <Column("eg_inuser")>
        Public Property InUser As String = ""
        <Column("eg_indate")>
        Public Property InDate As String = ""
        <Column("eg_upuser")>
        Public Property UpUser As String = ""
        <Column("eg_update")>
        Public Property UpDate As String = ""
        ''' <summary>
        ''' These three properties have no Column attribute and default to a single space, not an
        ''' empty string like the other text fields.
        ''' </summary>
        Public Property Space56 As String = " "
        Public Property Space57 As String = " "
        Public Property Space142 As String = " "

        ''' <summary>
        ''' _gumjin is private and has no assignment in this class. IsInputdata does not read it; it
        ''' fetches its own ExamGumJinModel by the eiAuto argument.
        ''' </summary>
        Private Property _gumjin As ExamGumJinModel
        Public ReadOnly Property Gumjin As ExamGumJinModel
            Get
                Return _gumjin
            End Get
        End Property


        ''' <summary>
        ''' Compares the entered values field by field with AndAlso, so it stops at the first
        ''' difference. Auto, EiAuto, Status, the audit fields, the Space fields and Gumjin are not
        ''' compared. For example, two rows that differ only in UpDate return True. VB string
        ''' equality treats Nothing as equal to "". Passing Nothing as general throws at the first
        ''' field access.
        ''' </summary>
        Public Function Isequal(general As ExamGeneralModel) As Boolean
            Return A_Height = general.A_Height AndAlso
                    A_Weight = general.A_Weight AndAlso
                    A_LVision = general.A_LVision AndAlso
                    A_RVision = general.A_RVision AndAlso
                    A_VisionStatus = general.A_VisionStatus AndAlso
                    A_LHearing = general.A_LHearing AndAlso
                    A_RHearing = general.A_RHearing AndAlso
                    A_HearingStatus = general.A_HearingStatus AndAlso
                    A_Waist = general.A_Waist AndAlso
                    A_Bmi = general.A_Bmi AndAlso
                    A_PressureMax = general.A_PressureMax AndAlso
                    A_PressureMin = general.A_PressureMin AndAlso
                    B_Yodanbaeg = general.B_Yodanbaeg AndAlso
                    C_Hemoglobin = general.C_Hemoglobin AndAlso
                    C_FastingGlucose = general.C_FastingGlucose AndAlso
                    C_TotalCholesterol = general.C_TotalCholesterol AndAlso
                    C_NeutralFat = general.C_NeutralFat AndAlso
                    C_Hdl = general.C_Hdl AndAlso
                    C_Ldl = general.C_Ldl AndAlso
                    C_LdlValue = general.C_LdlValue AndAlso
                    C_SerumCreatinine = general.C_SerumCreatinine AndAlso
                    C_Ast = general.C_Ast AndAlso
                    C_Alt = general.C_Alt AndAlso
                    C_Gtp = general.C_Gtp AndAlso
                    C_Gfr = general.C_Gfr AndAlso
                    C_GfrValue = general.C_GfrValue AndAlso
                    D_HeptestType = general.D_HeptestType AndAlso
                    D_Npr = general.D_Npr AndAlso
                    D_Ptv = general.D_Ptv AndAlso
                    D_Ptc = general.D_Ptc AndAlso
                    D_HepantTestType = general.D_HepantTestType AndAlso
                    D_Apr = general.D_Apr AndAlso
                    D_Aptv = general.D_Aptv AndAlso
                    D_Aptc = general.D_Aptc AndAlso
                    D_HeptestResult = general.D_HeptestResult AndAlso
                    E_Hajigineung = general.E_Hajigineung AndAlso
                    E_Bohaeng = general.E_Bohaeng AndAlso
                    E_Equity = general.E_Equity AndAlso
                    E_EquityResult = general.E_EquityResult AndAlso
                    F_Shotgubun = general.F_Shotgubun AndAlso
                    F_Pandogexist = general.F_Pandogexist AndAlso
                    F_Pandogresult = general.F_Pandogresult AndAlso
                    G_Request = general.G_Request AndAlso
                    G_Yoyangkiho = general.G_Yoyangkiho AndAlso
                    G_Bonemethod = general.G_Bonemethod AndAlso
                    G_Boneresult = general.G_Boneresult AndAlso
                    G_Measurementsite = general.G_Measurementsite AndAlso
                    G_Scoret = general.G_Scoret AndAlso
                    J_Pastjindan = general.J_Pastjindan AndAlso
                    J_Pastcure = general.J_Pastcure AndAlso
                    J_Smoking = general.J_Smoking AndAlso
                    J_Alcohol = general.J_Alcohol AndAlso
                    J_Physical = general.J_Physical AndAlso
                    J_Exercise = general.J_Exercise AndAlso
                    J_GumjinYmd = general.J_GumjinYmd AndAlso
                    J_PanjeongYmd = general.J_PanjeongYmd AndAlso
                    J_PlaceGubun = general.J_PlaceGubun AndAlso
                    J_ResultMethod = general.J_ResultMethod AndAlso
                    J_ResultMethodYmd = general.J_ResultMethodYmd AndAlso
                    J_PdoctorMeonheo = general.J_PdoctorMeonheo AndAlso
                    J_Pdoctorname = general.J_Pdoctorname AndAlso
                    J_Pdoctorjumin = general.J_Pdoctorjumin AndAlso
                    J_JdoctorMeonheo = general.J_JdoctorMeonheo AndAlso
                    J_JdoctorName = general.J_JdoctorName AndAlso
                    J_JdoctorJumin = general.J_JdoctorJumin AndAlso
                    J_UseofResult = general.J_UseofResult AndAlso
                    J_UseofResultYmd = general.J_UseofResultYmd AndAlso
                    J_Pwd = general.J_Pwd AndAlso
                    P_ANormal = general.P_ANormal AndAlso
                    P_BNormal = general.P_BNormal AndAlso
                    P_B1 = general.P_B1 AndAlso
                    P_B2 = general.P_B2 AndAlso
                    P_B3 = general.P_B3 AndAlso
                    P_B4 = general.P_B4 AndAlso
                    P_B5 = general.P_B5 AndAlso
                    P_B6 = general.P_B6 AndAlso
                    P_B7 = general.P_B7 AndAlso
                    P_B8 = general.P_B8 AndAlso
                    P_B9 = general.P_B9 AndAlso
                    P_B10 = general.P_B10 AndAlso
                    P_B10kita = general.P_B10kita AndAlso
                    P_R1NormalConcern = general.P_R1NormalConcern AndAlso
                    P_R1_1 = general.P_R1_1 AndAlso
                    P_R1_2 = general.P_R1_2 AndAlso
                    P_R1_3 = general.P_R1_3 AndAlso
                    P_R1_4 = general.P_R1_4 AndAlso
                    P_R1_5 = general.P_R1_5 AndAlso
                    P_R1_6 = general.P_R1_6 AndAlso
                    P_R1_7 = general.P_R1_7 AndAlso
                    P_R1_8 = general.P_R1_8 AndAlso
                    P_R1_9 = general.P_R1_9 AndAlso
                    P_R1_10 = general.P_R1_10 AndAlso
                    P_R1KitaText = general.P_R1KitaText AndAlso
                    P_R2HyperDiabetesConcern = general.P_R2HyperDiabetesConcern AndAlso
                    P_R2Hyper = general.P_R2Hyper AndAlso
                    P_R2Diabetes = general.P_R2Diabetes AndAlso
                    P_DYouConcern = general.P_DYouConcern AndAlso
                    P_D1 = general.P_D1 AndAlso
                    P_D2 = general.P_D2 AndAlso
                    P_D3 = general.P_D3 AndAlso
                    P_D4 = general.P_D4 AndAlso
                    P_TNormalConcern = general.P_TNormalConcern AndAlso
                    P_TNormalYouConcern = general.P_TNormalYouConcern AndAlso
                    P_TLifestylePanJeong = general.P_TLifestylePanJeong AndAlso
                    P_TKita = general.P_TKita

        End Function

        ''' <summary>
        ''' The fixed groups are checked first and return False on the first empty field, as judged
        ''' by IsEmpty. The optional groups are checked only if the lookup by the eiAuto argument
        ''' finds a record, not by this row's own EiAuto property. If the lookup returns Nothing,
        ''' only the fixed fields decide the result.
        ''' </summary>
        Public Function IsInputdata(eiAuto As Integer) As Boolean
            ' 입력된 데이터가 모두 채워져 있는지 확인
            If IsEmpty(A_Height) OrElse
               IsEmpty(A_Weight) OrElse
               IsEmpty(A_LVision) OrElse
               IsEmpty(A_RVision) OrElse
               IsEmpty(A_VisionStatus) OrElse
               IsEmpty(A_LHearing) OrElse
               IsEmpty(A_RHearing) OrElse
               IsEmpty(A_HearingStatus) OrElse
               IsEmpty(A_Waist) OrElse
               IsEmpty(A_Bmi) OrElse
               IsEmpty(A_PressureMax) OrElse
               IsEmpty(A_PressureMin) OrElse
               IsEmpty(B_Yodanbaeg) OrElse
               IsEmpty(C_Hemoglobin) OrElse
               IsEmpty(C_FastingGlucose) OrElse
               IsEmpty(C_SerumCreatinine) OrElse
               IsEmpty(C_Ast) OrElse
               IsEmpty(C_Alt) OrElse
               IsEmpty(C_Gtp) OrElse
               IsEmpty(C_Gfr) OrElse
               IsEmpty(C_GfrValue) Then

                Return False
            End If

            ' The lookup result decides which sections this exam must contain. Each flag below
            ' adds one group of required fields.
            Dim gumjinInfo As ExamGumJinModel
            gumjinInfo = ExamGumJinRepository.FindGumJinCodeZZ(eiAuto)
            If gumjinInfo IsNot Nothing Then
                ' When 이상지질대상 is set, all five cholesterol fields must be filled. For example, a
                ' row with LDL filled but C_LdlValue empty returns False here.
                If gumjinInfo.이상지질대상 Then
                    If IsEmpty(C_TotalCholesterol) OrElse
                        IsEmpty(C_NeutralFat) OrElse
                        IsEmpty(C_Hdl) OrElse
                        IsEmpty(C_Ldl) OrElse
                        IsEmpty(C_LdlValue) Then
                        Return False

                    End If
                End If

                ' Each of the nine hepatitis fields must be filled, including both test types and
                ' the final result.
                If gumjinInfo.B형간염대상 Then
                    If IsEmpty(D_HeptestType) OrElse
               IsEmpty(D_Npr) OrElse
               IsEmpty(D_Ptv) OrElse
               IsEmpty(D_Ptc) OrElse
               IsEmpty(D_HepantTestType) OrElse
               IsEmpty(D_Apr) OrElse
               IsEmpty(D_Aptv) OrElse
               IsEmpty(D_Aptc) OrElse
               IsEmpty(D_HeptestResult) Then

                        Return False

                    End If
                End If

                ' This flag requires the imaging F_ fields as well as the E_ physical-function
                ' fields, so an exam flagged only for 노인신체기능대상 still needs F_Shotgubun and the
                ' reading fields.
                If gumjinInfo.노인신체기능대상 Then
                    If IsEmpty(E_Hajigineung) OrElse
                        IsEmpty(E_Bohaeng) OrElse
                        IsEmpty(E_Equity) OrElse
                        IsEmpty(E_EquityResult) OrElse
                        IsEmpty(F_Shotgubun) OrElse
                        IsEmpty(F_Pandogexist) OrElse
                        IsEmpty(F_Pandogresult) Then
                        Return False

                    End If
                End If

                ' The five descriptive bone-density fields are required first. G_Scoret is checked
                ' separately below because it depends on the chosen method.
                If gumjinInfo.골밀도대상 Then
                    If IsEmpty(G_Request) OrElse
                        IsEmpty(G_Yoyangkiho) OrElse
                        IsEmpty(G_Bonemethod) OrElse
                        IsEmpty(G_Boneresult) OrElse
                        IsEmpty(G_Measurementsite) Then
                        Return False

                    End If

                    ' Only method "1" needs a T-score. For example, G_Bonemethod "2" with G_Scoret
                    ' 0 can still pass, while "1" with an empty score returns False.
                    If G_Bonemethod = "1" Then
                        If IsEmpty(G_Scoret) Then
                            Return False

                        End If
                    End If
                End If
            End If
            ' 빈 값이 없으면 True 반환
            Return True
        End Function


        ''' <summary>
        ''' Validates the given row, which need not be Me. The checks run in a fixed order: weight,
        ''' vision, hearing, waist, BMI, blood pressure, hemoglobin, then fasting glucose. At the
        ''' first failure it returns whatever ErrMsg returns for that message; if every check passes
        ''' it returns True. A failing sign check also writes 0 (or Nothing for hearing) back into
        ''' general, so the caller's object changes even though validation fails.
        ''' </summary>
        Public Function ValidateHealthData_A(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If Not IsNumeric(general.A_Weight) Then
                Return ErrMsg("몸무게를 숫자로 입력하세요.")
            End If

            ' Zero fails as well as negatives. For example, A_Weight = -3.5 is reset to 0 before
            ' the message is shown.
            If general.A_Weight <= 0 Then
                general.A_Weight = 0
                Return ErrMsg("몸무게는 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.A_LVision) OrElse
               Not IsNumeric(general.A_RVision) Then
                Return ErrMsg("시력을 숫자로 입력하세요.")
            End If

            ' If either eye fails, both values are reset. For example, left 1.0 and right 0 leave
            ' both at 0.
            If general.A_LVision <= 0 OrElse
               general.A_RVision <= 0 Then
                general.A_LVision = 0
                general.A_RVision = 0
                Return ErrMsg("시력은 양수를 입력하세요.")

            End If

            ' Hearing values are strings, so IsNumeric really parses them here. For example, "15"
            ' passes, while "abc" or an empty string stops at this numeric message.
            If Not IsNumeric(general.A_LHearing) OrElse
               Not IsNumeric(general.A_RHearing) Then
                Return ErrMsg("청력을 숫자로 입력하세요.")
            End If

            If String.IsNullOrEmpty(general.A_LHearing) OrElse
                String.IsNullOrEmpty(general.A_RHearing) Then
                general.A_LHearing = Nothing
                general.A_RHearing = Nothing
                Return ErrMsg("청력을 입력하세요.")

            End If
            If Not IsNumeric(general.A_Waist) Then
                Return ErrMsg("허리 둘레를 숫자로 입력하세요.")
            End If

            If general.A_Waist <= 0 Then
                general.A_Waist = 0
                Return ErrMsg("허리 둘레는 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.A_Bmi) Then
                Return ErrMsg("체질량 지수를 숫자로 입력하세요.")
            End If

            If general.A_Bmi <= 0 Then
                general.A_Bmi = 0
                Return ErrMsg("체질량 지수는 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.A_PressureMax) OrElse
               Not IsNumeric(general.A_PressureMin) Then
                Return ErrMsg("혈압을 숫자로 입력하세요.")
            End If

            ' Both pressures are cleared when either one is nonpositive. For example, max 120 with
            ' min 0 leaves 0/0 in general.
            If general.A_PressureMax <= 0 OrElse
               general.A_PressureMin <= 0 Then
                general.A_PressureMax = 0
                general.A_PressureMin = 0

                Return ErrMsg("혈압은 양수를 입력하세요.")

            End If



            ' ValidateHealthData_C repeats the same hemoglobin and fasting-glucose checks, so a
            ' change to one of these rules should be made in both places.
            If Not IsNumeric(general.C_Hemoglobin) Then
                Return ErrMsg("혈색소를 숫자로 입력하세요.")
            End If

            If general.C_Hemoglobin <= 0 Then
                general.C_Hemoglobin = 0
                Return ErrMsg("혈색소는 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_FastingGlucose) Then
                Return ErrMsg("공복 혈당을 숫자로 입력하세요.")
            End If

            If general.C_FastingGlucose <= 0 Then
                general.C_FastingGlucose = 0
                Return ErrMsg("공복 혈당은 양수를 입력하세요.")
            End If


            Return True
        End Function

        ''' <summary>
        ''' Covers the lipid and liver lab values, from total cholesterol to GTP, in that order,
        ''' with the same pattern as ValidateHealthData_A. Each field must be positive, a failing
        ''' field is reset to 0 on general, and the first failure's ErrMsg result is returned.
        ''' </summary>
        Public Function ValidateHealthData_B(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If Not IsNumeric(general.C_TotalCholesterol) Then
                Return ErrMsg("총 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_TotalCholesterol <= 0 Then
                general.C_TotalCholesterol = 0
                Return ErrMsg("총 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_NeutralFat) Then
                Return ErrMsg("중성지방을 숫자로 입력하세요.")
            End If

            If general.C_NeutralFat <= 0 Then
                general.C_NeutralFat = 0
                Return ErrMsg("중성지방은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Hdl) Then
                Return ErrMsg("HDL 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_Hdl <= 0 Then
                general.C_Hdl = 0
                Return ErrMsg("HDL 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Ldl) Then
                Return ErrMsg("LDL 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_Ldl <= 0 Then
                general.C_Ldl = 0
                Return ErrMsg("LDL 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_LdlValue) Then
                Return ErrMsg("LDL 콜레스테롤 실측정값을 숫자로 입력하세요.")
            End If

            If general.C_LdlValue <= 0 Then
                general.C_LdlValue = 0
                Return ErrMsg("LDL 콜레스테롤 실측정값은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_SerumCreatinine) Then
                Return ErrMsg("혈청 크레아티닌을 숫자로 입력하세요.")
            End If

            If general.C_SerumCreatinine <= 0 Then
                general.C_SerumCreatinine = 0
                Return ErrMsg("혈청 크레아티닌은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Ast) Then
                Return ErrMsg("AST(SGOT)를 숫자로 입력하세요.")
            End If

            If general.C_Ast <= 0 Then
                general.C_Ast = 0
                Return ErrMsg("AST(SGOT)은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Alt) Then
                Return ErrMsg("ALT(SGPT)를 숫자로 입력하세요.")
            End If

            If general.C_Alt <= 0 Then
                general.C_Alt = 0
                Return ErrMsg("ALT(SGPT)은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Gtp) Then
                Return ErrMsg("감마지피티(y-GFR)를 숫자로 입력하세요.")
            End If

            If general.C_Gtp <= 0 Then
                general.C_Gtp = 0
                Return ErrMsg("감마지피티(y-GFR)은 양수를 입력하세요.")
            End If

            Return True
        End Function


        ''' <summary>
        ''' Checks hemoglobin and fasting glucose and then the same sequence as
        ''' ValidateHealthData_B. A caller that uses both A and C therefore checks those two values
        ''' twice.
        ''' </summary>
        Public Function ValidateHealthData_C(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If Not IsNumeric(general.C_Hemoglobin) Then
                Return ErrMsg("혈색소를 숫자로 입력하세요.")
            End If

            If general.C_Hemoglobin <= 0 Then
                general.C_Hemoglobin = 0
                Return ErrMsg("혈색소는 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_FastingGlucose) Then
                Return ErrMsg("공복 혈당을 숫자로 입력하세요.")
            End If

            If general.C_FastingGlucose <= 0 Then
                general.C_FastingGlucose = 0
                Return ErrMsg("공복 혈당은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_TotalCholesterol) Then
                Return ErrMsg("총 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_TotalCholesterol <= 0 Then
                general.C_TotalCholesterol = 0
                Return ErrMsg("총 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_NeutralFat) Then
                Return ErrMsg("중성지방을 숫자로 입력하세요.")
            End If

            If general.C_NeutralFat <= 0 Then
                general.C_NeutralFat = 0
                Return ErrMsg("중성지방은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Hdl) Then
                Return ErrMsg("HDL 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_Hdl <= 0 Then
                general.C_Hdl = 0
                Return ErrMsg("HDL 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Ldl) Then
                Return ErrMsg("LDL 콜레스테롤을 숫자로 입력하세요.")
            End If

            If general.C_Ldl <= 0 Then
                general.C_Ldl = 0
                Return ErrMsg("LDL 콜레스테롤은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_LdlValue) Then
                Return ErrMsg("LDL 콜레스테롤 실측정값을 숫자로 입력하세요.")
            End If

            If general.C_LdlValue <= 0 Then
                general.C_LdlValue = 0
                Return ErrMsg("LDL 콜레스테롤 실측정값은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_SerumCreatinine) Then
                Return ErrMsg("혈청 크레아티닌을 숫자로 입력하세요.")
            End If

            If general.C_SerumCreatinine <= 0 Then
                general.C_SerumCreatinine = 0
                Return ErrMsg("혈청 크레아티닌은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Ast) Then
                Return ErrMsg("AST(SGOT)를 숫자로 입력하세요.")
            End If

            If general.C_Ast <= 0 Then
                general.C_Ast = 0
                Return ErrMsg("AST(SGOT)은 양수를 입력하세요.")
            End If


            If Not IsNumeric(general.C_Alt) Then
                Return ErrMsg("ALT(SGPT)를 숫자로 입력하세요.")
            End If

            If general.C_Alt <= 0 Then
                general.C_Alt = 0
                Return ErrMsg("ALT(SGPT)은 양수를 입력하세요.")
            End If

            If Not IsNumeric(general.C_Gtp) Then
                Return ErrMsg("감마지피티(y-GFR)를 숫자로 입력하세요.")
            End If

            If general.C_Gtp <= 0 Then
                general.C_Gtp = 0
                Return ErrMsg("감마지피티(y-GFR)은 양수를 입력하세요.")
            End If

            Return True
        End Function

        ''' <summary>
        ''' Requires only the two result strings D_Npr and D_Apr to be non-empty. The other
        ''' hepatitis fields that IsInputdata demands are not checked here, and nothing in general
        ''' is modified.
        ''' </summary>
        Public Function ValidateHealthData_D(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If String.IsNullOrEmpty(general.D_Npr) Then
                Return ErrMsg("B형 간염표면항원 검사결과를 입력하세요.")
            End If

            If String.IsNullOrEmpty(general.D_Apr) Then
                Return ErrMsg("B형 간염표면항체 검사결과를 입력하세요.")
            End If

            Return True
        End Function


        ''' <summary>
        ''' Requires E_Hajigineung to be numeric and E_Bohaeng to be non-empty. E_Equity and
        ''' E_EquityResult are left unchecked.
        ''' </summary>
        Public Function ValidateHealthData_E(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If Not IsNumeric(general.E_Hajigineung) Then
                Return ErrMsg("하지 기능을 숫자로 입력하세요.")
            End If

            If String.IsNullOrEmpty(general.E_Bohaeng) Then
                Return ErrMsg("보행 장애를 입력하세요.")
            End If

            Return True
        End Function


        ''' <summary>
        ''' Requires F_Shotgubun and F_Pandogexist to be non-empty. F_Pandogresult is not checked
        ''' here, although IsInputdata requires it under the physical-function flag.
        ''' </summary>
        Public Function ValidateHealthData_F(general As ExamGeneralModel) As Boolean
            Dim strErr As String
            strErr = ""

            If String.IsNullOrEmpty(general.F_Shotgubun) Then
                Return ErrMsg("촬영 구분을 입력하세요.")
            End If

            If String.IsNullOrEmpty(general.F_Pandogexist) Then
                Return ErrMsg("판독 결과여부를 입력하세요.")
            End If

            Return True
        End Function


        ''' <summary>
        ''' Builds a new list on every call. The entries must match property names exactly, because
        ''' List.Contains compares strings case-sensitively: "auto" would not exclude Auto.
        ''' </summary>
        Private Function ExcludedFields() As List(Of String)
            ' 비교에서 제외할 필드 목록
            Dim excludedList As New List(Of String)()

            excludedList.Add("Auto")
            excludedList.Add("EiAuto")

            If excludedList Is Nothing Then
                Return Nothing
            End If

            Return excludedList
        End Function

        ''' <summary>
        ''' Walks the public properties of the runtime type of cls by reflection. It returns False
        ''' at the first value-type property that is not Nullable(Of T) and is not in
        ''' ExcludedFields. Strings and Gumjin are reference types and always pass. With the current
        ''' declarations, A_Height (Decimal) is one of the properties checked, so an
        ''' ExamGeneralModel yields False. Passing Nothing as cls throws at GetType.
        ''' </summary>
        Public Function AreAllPropertiesNullable(cls As ExamGeneralModel) As Boolean
            ' 제외 대상 필드 목록 조회
            If ExcludedFields() Is Nothing Then
                Return False ' 제외 대상 필드 목록 조회 실패
            End If

            ' 클래스의 모든 속성 가져오기
            Dim properties As PropertyInfo() = cls.GetType().GetProperties()

            ' 각 속성의 널 허용 여부 확인
            For Each prop As PropertyInfo In properties
                ' 제외 대상이 아닌 속성만 확인
                If Not ExcludedFields().Contains(prop.Name) Then
                    ' 속성이 값 형식(Value Type)이면서 Nullable이 아닌 경우
                    If prop.PropertyType.IsValueType AndAlso Nullable.GetUnderlyingType(prop.PropertyType) Is Nothing Then
                        ' Property order from GetProperties is not guaranteed, so which field
                        ' triggers this return can vary, but the Boolean result does not.
                        Return False ' 적어도 하나의 필드가 널을 허용하지 않음
                    End If
                End If
            Next

            ' 모든 필드가 널 허용 형식임
            Return True
        End Function


        ''' <summary>
        ''' True when any of the four lifestyle answers equals the string "2". For example,
        ''' J_Smoking "2" with the other three "1" gives True. Empty or Nothing answers never match.
        ''' </summary>
        Public Function IsLifeStyle() As Boolean
            Return J_Alcohol = "2" OrElse J_Smoking = "2" OrElse J_Exercise = "2" OrElse J_Physical = "2"
        End Function

        ''' <summary>
        ''' Leaves every field at its declared default: empty strings, "0"/"1" judgment flags,
        ''' single spaces for the Space fields, and 0 for the numbers.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Defaults are applied before this body runs, so any column the reader does not supply
        ''' keeps its declared default value.
        ''' </summary>
        Public Sub New(dr As IDataReader)
            ' Filling is delegated entirely to DataReaderEx.SetProperties with this instance and
            ' the open reader. The Column attributes above are the only column names this class
            ' declares for that mapping.
            DataReaderEx.SetProperties(Of ExamGeneralModel)(Me, dr)
        End Sub
    End Class


End Namespace
