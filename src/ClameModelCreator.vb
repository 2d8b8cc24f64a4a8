''' <summary>
''' Builds one ClaimModel from an exam's stored records and turns it into indented JSON. SetJson
''' looks up the general, coglmp, depression and gumjin records by the file list entry's EiAuto. It
''' then runs SetInformation, SetGeneral, SetCoglmp and SetDePression in turn, and each writes its
''' own group of fields onto the single ClaimModel held in _claim. Flags on the gumjin record
''' decide, group by group, whether measured values are copied or replaced with empty strings.
''' GetClameModel returns that same instance, so any later Set call changes the object a caller
''' already holds.
''' </summary>
Public Class ClameModelCreator
    ''' <summary>
    ''' Created once per creator and overwritten in place by every Set call. Reusing a creator for a
    ''' second exam reuses this object, so any field a Set method does not assign keeps the earlier
    ''' exam's value.
    ''' </summary>
    Private _claim As ClaimModel
    Public Sub New()
        _claim = New ClaimModel()
    End Sub

    Public Sub SetInformation(info As Models.CombinedIjEj)

        ' FileType is the fixed string "2" and is not read from info. Only the Injuk part of the
        ' combined record feeds this group.
        _claim.FileType = "2"
        _claim.Yyyy = info.Injuk.Yyyy
        _claim.Jumin = info.Injuk.Jumin
        _claim.Jungno = info.Injuk.Jungno
    End Sub

    Public Sub SetGeneral(general As Models.ExamGeneralModel, gumjin As Models.ExamGumJinModel)

        _claim.Height = general.A_Height
        _claim.Weight = general.A_Weight
        _claim.LeftVision = general.A_LVision
        _claim.RightVision = general.A_RVision
        _claim.LeftHearing = general.A_LHearing
        _claim.RightHearing = general.A_RHearing

        _claim.Waist = general.A_Waist
        _claim.BMI = general.A_Bmi
        _claim.BloodPressureHigh = general.A_PressureMax
        _claim.BloodPressureLow = general.A_PressureMin
        _claim.CorrectedVision = general.A_VisionStatus
        _claim.CorrectedHearing = general.A_HearingStatus

        _claim.YodanBaeg = general.B_Yodanbaeg

        _claim.Hemoglobin = general.C_Hemoglobin
        _claim.FastingGlucose = general.C_FastingGlucose
        ' Each optional section is gated by a gumjin flag. If gumjin is Nothing, the
        ' null-conditional test evaluates as false and the Else branch runs. Writing "" instead of
        ' skipping the assignment means the JSON carries empty strings for these fields and no
        ' stale value survives on a reused instance.
        If gumjin?.이상지질대상 Then
            _claim.TotalCholesterol = ConvertEmpty(general.C_TotalCholesterol.ToString())
            ' NeutralFat is passed to ConvertEmpty as is, while the other four lipid values go
            ' through ToString first.
            _claim.NeutralFat = ConvertEmpty(general.C_NeutralFat)
            _claim.HDLCholesterol = ConvertEmpty(general.C_Hdl.ToString())
            _claim.LDLCholesterol = ConvertEmpty(general.C_Ldl.ToString())
            _claim.MeasuredLDLCholesterol = ConvertEmpty(general.C_LdlValue.ToString())
        Else
            _claim.TotalCholesterol = ""
            _claim.NeutralFat = ""
            _claim.HDLCholesterol = ""
            _claim.LDLCholesterol = ""
            _claim.MeasuredLDLCholesterol = ""
        End If

        _claim.SerumCreatinine = general.C_SerumCreatinine
        _claim.AST = general.C_Ast
        _claim.ALT = general.C_Alt
        _claim.GammaGTP = general.C_Gtp
        _claim.EGFRCalculationMethod = general.C_Gfr
        _claim.EGFR = general.C_GfrValue

        ' Both the HBsAg and Anti-HBs groups take their test type from the same D_HepantTestType
        ' value.
        If gumjin?.B형간염대상 Then
            _claim.HBsAgTestType = general.D_HepantTestType
            _claim.HBsAgTestResult = general.D_Npr
            _claim.HBsAgTestValue = general.D_Ptv
            _claim.HBsAgTestCriteria = general.D_Ptc

            _claim.AntiHBsTestType = general.D_HepantTestType
            _claim.AntiHBsTestResult = general.D_Apr
            _claim.AntiHBsTestValue = general.D_Aptv
            _claim.AntiHBsTestCriteria = general.D_Aptc
            _claim.HepatitisTestResult = general.D_HeptestResult
        Else
            _claim.HBsAgTestType = ""
            _claim.HBsAgTestResult = ""
            _claim.HBsAgTestValue = ""
            _claim.HBsAgTestCriteria = ""

            _claim.AntiHBsTestType = ""
            _claim.AntiHBsTestResult = ""
            _claim.AntiHBsTestValue = ""
            _claim.AntiHBsTestCriteria = ""
            _claim.HepatitisTestResult = ""
        End If

        ' Same gating pattern as the lipid block. When the flag is off, all four physical-function
        ' fields are cleared.
        If gumjin?.노인신체기능대상 Then
            _claim.LowerBodyFunction = general.E_Hajigineung
            _claim.WalkingDisability = general.E_Bohaeng
            _claim.BalanceAbilityTestType = general.E_Equity
            _claim.BalanceAbilityTestResult = general.E_EquityResult
        Else
            _claim.LowerBodyFunction = ""
            _claim.WalkingDisability = ""
            _claim.BalanceAbilityTestType = ""
            _claim.BalanceAbilityTestResult = ""
        End If
        ' The chest X-ray type and result are copied for every exam, with no gumjin flag.
        _claim.ChestXRayType = general.F_Shotgubun
        ' The referral value is kept only when F_Shotgubun is exactly "4". For example, "4" copies
        ' F_Pandogexist, while "1" or an empty string stores "".
        _claim.ChestXRayReferral = If(general.F_Shotgubun = "4", general.F_Pandogexist, "")
        _claim.ChestXRayResult = general.F_Pandogresult

        ' Inside the gated block, the T-score is further restricted to G_Bonemethod "1". Method
        ' "1" copies G_Scoret, and any other method stores "" even though the bone density flag is
        ' set.
        If gumjin?.골밀도대상 Then
            _claim.BoneDensityTestReferral = general.G_Request
            _claim.Yoyangkiho = general.G_Yoyangkiho
            _claim.BoneDensityTestType = general.G_Bonemethod
            _claim.BoneDensityTestResult = general.G_Boneresult
            _claim.MeasuredArea = general.G_Measurementsite
            _claim.TScore = If(general.G_Bonemethod = "1", general.G_Scoret, "")
        Else
            _claim.BoneDensityTestReferral = ""
            _claim.Yoyangkiho = ""
            _claim.BoneDensityTestType = ""
            _claim.BoneDensityTestResult = ""
            _claim.MeasuredArea = ""
            _claim.TScore = ""
        End If
        ' Space49 is always a single space and End143 is always "E". Both are fixed literals, not
        ' copied from general.
        _claim.Space49 = " "
        _claim.Pastjindan = general.J_Pastjindan
        _claim.Pastcure = general.J_Pastcure
        _claim.Smoking = general.J_Smoking
        _claim.Alcohol = general.J_Alcohol
        _claim.Physical = general.J_Physical
        _claim.Exercise = general.J_Exercise
        _claim.Space56 = general.Space56
        _claim.Space57 = general.Space57
        _claim.GumjinYmdDate = general.J_GumjinYmd
        _claim.PanJengYmdDate = general.J_PanjeongYmd
        _claim.PlaceGubun = general.J_PlaceGubun
        _claim.ResultMethod = general.J_ResultMethod
        _claim.ResultMethodYmd = general.J_ResultMethodYmd
        _claim.PanJengDoctorLicenseNumber = general.J_PdoctorMeonheo
        _claim.PanJengDoctorName = general.J_Pdoctorname
        ' Both doctor Jumin values pass through FormatJuminBrith rather than being copied raw like
        ' the names and license numbers.
        _claim.PanJengDoctorJumin = FormatJuminBrith(general.J_Pdoctorjumin)
        _claim.GumJinDoctorLicenseNumber = general.J_JdoctorMeonheo
        _claim.GumJinDoctorName = general.J_JdoctorName
        _claim.GumJinDoctorJumin = FormatJuminBrith(general.J_JdoctorJumin)
        _claim.UseofResult = general.J_UseofResult
        _claim.UseofResultYmd = general.J_UseofResultYmd
        _claim.JangaepYeon = general.J_Pwd
        _claim.Space142 = general.Space142
        _claim.End143 = "E"

        ' The P_ judgement fields are copied without any gumjin flag, so they are filled for every
        ' exam. Note that b7 is spelled in lowercase on the claim side.
        _claim.ANormal = general.P_ANormal
        _claim.BNormal = general.P_BNormal
        _claim.B1 = general.P_B1
        _claim.B2 = general.P_B2
        _claim.B3 = general.P_B3
        _claim.B4 = general.P_B4
        _claim.B5 = general.P_B5
        _claim.B6 = general.P_B6
        _claim.b7 = general.P_B7
        _claim.B8 = general.P_B8
        _claim.B9 = general.P_B9
        _claim.B10 = general.P_B10
        _claim.B10Kitacmb = general.P_B10kita

        _claim.DiseaseR1 = general.P_R1NormalConcern
        _claim.R1_1 = general.P_R1_1
        _claim.R1_2 = general.P_R1_2
        _claim.R1_3 = general.P_R1_3
        _claim.R1_4 = general.P_R1_4
        _claim.R1_5 = general.P_R1_5
        _claim.R1_6 = general.P_R1_6
        _claim.R1_7 = general.P_R1_7
        _claim.R1_8 = general.P_R1_8
        _claim.R1_9 = general.P_R1_9
        _claim.R1_10 = general.P_R1_10
        _claim.R1_10KitaText = general.P_R1KitaText
        _claim.DiabetesR2 = general.P_R2HyperDiabetesConcern
        _claim.R2Hyper = general.P_R2Hyper
        _claim.R2Diabetes = general.P_R2Diabetes
        _claim.DYouConcern = general.P_DYouConcern
        _claim.D1 = general.P_D1
        _claim.D2 = general.P_D2
        _claim.D3 = general.P_D3
        _claim.D4 = general.P_D4
        _claim.ConcernComments = general.P_TNormalConcern
        _claim.YouConcern_Comments = general.P_TNormalYouConcern
        _claim.TLifestyleComments = general.P_TLifestylePanJeong
        _claim.OtherComments = general.P_TKita

    End Sub

    ''' <summary>
    ''' coglmp is read only when the gumjin flag is set. If the flag is off, coglmp is never
    ''' touched, so a Nothing coglmp is tolerated in that case.
    ''' </summary>
    Public Sub SetCoglmp(coglmp As Models.ExamCoglmpModel, gumjin As Models.ExamGumJinModel)
        If gumjin?.인지기능대상 Then

            _claim.CognitiveImpairment1 = coglmp.Item1
            _claim.CognitiveImpairment2 = coglmp.Item2
            _claim.CognitiveImpairment3 = coglmp.Item3
            _claim.CognitiveImpairment4 = coglmp.Item4
            _claim.CognitiveImpairment5 = coglmp.Item5
            _claim.CognitiveImpairment6 = coglmp.Item6
            _claim.CognitiveImpairment7 = coglmp.Item7
            _claim.CognitiveImpairment8 = coglmp.Item8
            _claim.CognitiveImpairment9 = coglmp.Item9
            _claim.CognitiveImpairment10 = coglmp.Item10
            _claim.CognitiveImpairment11 = coglmp.Item11
            _claim.CognitiveImpairment12 = coglmp.Item12
            _claim.CognitiveImpairment13 = coglmp.Item13
            _claim.CognitiveImpairment14 = coglmp.Item14
            _claim.CognitiveImpairment15 = coglmp.Item15
            ' The evaluation and score are copied as stored. Nothing here recomputes them from
            ' Item1 to Item15.
            _claim.CognitiveImpairment_KDSQ_C = coglmp.Evaluation
            _claim.CognitiveImpairment_Score = coglmp.Score
        Else
            _claim.CognitiveImpairment1 = ""
            _claim.CognitiveImpairment2 = ""
            _claim.CognitiveImpairment3 = ""
            _claim.CognitiveImpairment4 = ""
            _claim.CognitiveImpairment5 = ""
            _claim.CognitiveImpairment6 = ""
            _claim.CognitiveImpairment7 = ""
            _claim.CognitiveImpairment8 = ""
            _claim.CognitiveImpairment9 = ""
            _claim.CognitiveImpairment10 = ""
            _claim.CognitiveImpairment11 = ""
            _claim.CognitiveImpairment12 = ""
            _claim.CognitiveImpairment13 = ""
            _claim.CognitiveImpairment14 = ""
            _claim.CognitiveImpairment15 = ""
            _claim.CognitiveImpairment_KDSQ_C = ""
            _claim.CognitiveImpairment_Score = ""
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as SetCoglmp. The depression record is read only when its gumjin flag
    ''' is set, and otherwise all thirteen fields become "".
    ''' </summary>
    Public Sub SetDePression(depression As Models.ExamDepressionModel, gumjin As Models.ExamGumJinModel)
        If gumjin?.우울증대상 Then

            _claim.Depression1 = depression.Item1
            _claim.Depression2 = depression.Item2
            _claim.Depression3 = depression.Item3
            _claim.Depression4 = depression.Item4
            _claim.Depression5 = depression.Item5
            _claim.Depression6 = depression.Item6
            _claim.Depression7 = depression.Item7
            _claim.Depression8 = depression.Item8
            _claim.Depression9 = depression.Item9
            _claim.DepressionPHQ9 = depression.Evaluation
            _claim.Depression_Score = depression.Score
            ' The question-nine result and guidance status are copied alongside the score as
            ' separate fields, not derived from Item9.
            _claim.Depression_PHQ9Question9 = depression.Item9Result
            _claim.Depression_Guidance = depression.GuideStatus
        Else
            _claim.Depression1 = ""
            _claim.Depression2 = ""
            _claim.Depression3 = ""
            _claim.Depression4 = ""
            _claim.Depression5 = ""
            _claim.Depression6 = ""
            _claim.Depression7 = ""
            _claim.Depression8 = ""
            _claim.Depression9 = ""
            _claim.DepressionPHQ9 = ""
            _claim.Depression_Score = ""
            _claim.Depression_PHQ9Question9 = ""
            _claim.Depression_Guidance = ""
        End If
    End Sub

    ''' <summary>
    ''' Returns the live _claim reference, not a snapshot. Callers see any changes made by later Set
    ''' calls on this creator.
    ''' </summary>
    Public Function GetClameModel() As ClaimModel
        Return _claim
    End Function

    Public Function SetJson(info As Models.CombinedIjEj, fl As Models.ExamFileListModel) As String
        ' All four lookups use the same fl.EiAuto key, so the general, cognitive, depression and
        ' gumjin records all belong to one exam entry.
        Dim general As Models.ExamGeneralModel = ExamGeneralRepository.FindByEiAuto(fl.EiAuto)
        Dim coglmp As Models.ExamCoglmpModel = ExamCoglmpRepository.FindByEiAuto(fl.EiAuto)
        Dim depression As Models.ExamDepressionModel = ExamDepressionRepository.FindByEiAuto(fl.EiAuto)
        Dim gumjin As Models.ExamGumJinModel = ExamGumJinRepository.FindGumJinCodeZZ(fl.EiAuto)

        ' Each Set method writes a separate set of claim fields, so the shown order does not
        ' change the result. All four must still run before serialization, or their fields keep
        ' whatever value the instance already had.
        SetInformation(info)
        SetGeneral(general, gumjin)
        SetCoglmp(coglmp, gumjin)
        SetDePression(depression, gumjin)
        ' Serializes the claim with Newtonsoft.Json using indented formatting. The interpolated
        ' string only wraps the JSON text and adds nothing to it.
        Return $"{Newtonsoft.Json.JsonConvert.SerializeObject(GetClameModel(), Newtonsoft.Json.Formatting.Indented)}"
    End Function

End Class
