' Computes clinical values and questionnaire scores for an exam record. BMI, LDL and three eGFR
' variants are calculated directly from their numeric inputs and rounded to the precision each
' result is returned at. The questionnaire totals share one pattern: each answer code string goes
' through a small lookup function that turns it into a point string, ConvertModule.ParseInteger
' converts the points, the points are summed, and the total is returned as a string. The
' depression and cognitive totals can then be passed into their evaluation functions to get a band
' code. No state is kept between calls.
Imports cspModCommon
Friend Module CalculateModule
    ''' <summary>
    ''' BMI 계산 체중/(신장(m)의 제곱)
    ''' </summary>
    ''' <param name="weight">체중(kg)</param>
    ''' <param name="height">신장(cm)</param>
    ''' <returns></returns>
    Public Function CalculateBMI(weight As Decimal, height As Decimal) As Decimal
        ' 0 으로 나누기 체크
        If (height = 0) Then
            ' Height arrives in centimetres and is divided by 100 below; e.g. 70 kg and 175 cm
            ' give 70 / 3.0625 = 22.857, rounded to one decimal as 22.9 (Math.Round on Decimal
            ' sends a midpoint to the even digit). A zero height returns 0 here because Decimal
            ' division by zero would throw.
            Return 0
        End If
        ' 키를 m 단위로 변환
        Dim heightInMeters As Decimal = height / 100

        ' BMI 계산
        Dim bmi As Decimal = weight / (heightInMeters * heightInMeters)
        ' BMI 반환
        Return Math.Round(bmi, 1)
    End Function

    ''' <summary>
    ''' LDL 계산
    ''' </summary>
    ''' <param name="totalCholesterol">총콜레스테롤(mg/dl)</param>
    ''' <param name="triglycerides">중성지방(mg/dl)</param>
    ''' <param name="hdlCholesterol">HDL 콜레스테롤(mg/dl)</param>
    ''' <returns>반환되는 LDL은 정수입니다.</returns>
    Public Function CalculateLDL(totalCholesterol As Decimal, triglycerides As Decimal, hdlCholesterol As Decimal) As Integer
        ' LDL = 총콜레스테롤 – (중성지방/5) – HDL콜레스테롤

        Dim ldl As Decimal = totalCholesterol - ((triglycerides * 1) / 5) - hdlCholesterol

        ' E.g. total 200, triglycerides 150 and HDL 50 give 200 - 30 - 50 = 120. A negative result
        ' is clamped to 0 before rounding, and Math.Round sends a .5 midpoint to the even integer,
        ' so 120.5 becomes 120.
        Return Convert.ToInt32(Math.Round(If(ldl < 0, 0, ldl)))
    End Function

    ''' <summary>
    ''' CKD-EPI 2024 eGFR 계산
    ''' </summary>
    ''' <param name="scr">창조아닌듯</param>
    ''' <param name="age">나이</param>
    ''' <param name="sex">성별(M 혹은 F)</param>
    ''' <returns></returns>
    Public Function CalculateCKD_EPI2024(scr As Decimal, age As Integer, sex As String) As Integer
        ' Any sex value other than exactly "M", including "m", "F" or Nothing, takes the female
        ' kappa, alpha and the 1.012 factor.
        Dim kappa As Double = If(sex = "M", 0.9, 0.7) ' 종속 변수
        Dim alpha As Double = If(sex = "M", -0.302, -0.241) ' 종속 변수
        ' At most one of term1 and term2 differs from 1. Below kappa the Min term carries alpha
        ' and the Max term is 1; above kappa it is the other way round. This splits the curve at
        ' the sex threshold without an If.
        Dim term1 As Double = Math.Min(scr / kappa, 1) ^ alpha
        Dim term2 As Double = Math.Max(scr / kappa, 1) ^ (-1.2)
        Dim term3 As Double = 0.9938 ^ age
        Dim term4 As Double = If(sex = "M", 1, 1.012)

        ' eGFR 계산
        Dim eGFR As Double = 142 * term1 * term2 * term3 * term4

        ' For a man with scr 1.0 and age 50: scr/kappa = 1.111, term1 = 1, term2 = 1.111^-1.2 ≈
        ' 0.881 and term3 = 0.9938^50 ≈ 0.733. That gives 142 × 0.881 × 0.733 ≈ 91.7, which is
        ' rounded and converted to the Integer 92.
        Return Math.Round(eGFR)
    End Function

    ''' <summary>
    ''' CKD-EPI 2009 eGFR 계산
    ''' </summary>
    ''' <param name="scr">창조아닌듯</param>
    ''' <param name="age">나이</param>
    ''' <param name="sex">성별(M 혹은 F)</param>
    ''' <returns></returns>
    Public Function CalculateCKD_EPI2009(scr As Decimal, age As Integer, sex As String) As Integer
        Dim eGFR As Double

        ' CKD-EPI 2009 공식에 따라 계산
        If sex = "M" Then
            ' The exponent is chosen by comparing scr with the sex threshold, the same split the
            ' 2024 function makes with Min/Max; the male branch runs only for exactly "M".
            If scr <= 0.9 Then
                eGFR = 141 * (scr / 0.9) ^ (-0.411) * 0.993 ^ age
            Else
                eGFR = 141 * (scr / 0.9) ^ (-1.209) * 0.993 ^ age
            End If
        Else
            ' For a woman with scr 0.7 and age 40 this branch gives 144 × 1 × 0.993^40 ≈ 144 ×
            ' 0.755 = 108.7, which the Floor below truncates to 108.
            If scr <= 0.7 Then
                eGFR = 144 * (scr / 0.7) ^ (-0.329) * 0.993 ^ age
            Else
                eGFR = 144 * (scr / 0.7) ^ (-1.209) * 0.993 ^ age
            End If
        End If

        ' 무한대일 경우 0 반환
        If (Double.IsInfinity(eGFR)) Then
            ' A scr of 0 makes 0 / kappa raised to a negative exponent evaluate to positive
            ' infinity, and that is reported as 0 instead of being converted to Integer.
            Return 0
        End If
        ' eGFR은 소수점을 버림
        Return Math.Floor(eGFR)
    End Function

    '1(남자: Crea 0.9, 141*(Crea/0.9)^(-0.411)*0.993^age/ 여자: Crea 0.7, 144*(Crea/0.7)^(-0.329)*0.993^age)   / Math.Round(eGFR)보정필수.........
    Public Function eGFRCalculateCKD(Crea As Decimal, Age As Integer, Sex As String) As Integer
        Dim kappa As Double
        Dim alpha As Double
        Dim ratio As Double

        ' Sex is upper-cased first, so "m" and "f" are accepted here, unlike in the two functions
        ' above; any other value returns -1 instead of a rate.
        Select Case UCase(Sex)
            Case "M" '남자
                ratio = 141.0
                kappa = 0.9
                ' The exponent switches at kappa, giving the same values as the
                ' CalculateCKD_EPI2009 branches.
                alpha = IIf(Crea <= kappa, -0.411, -1.209)
            Case "F" '여자
                ratio = 144.0
                kappa = 0.7
                alpha = IIf(Crea <= kappa, -0.329, -1.209)
            Case Else '나머지 값은 구할수 없습니다
                Return -1
        End Select


        Dim eGFRVal As Double = ratio * (Crea / kappa) ^ alpha * (0.993 ^ Age)
        ' The raw rate goes through modCommon.RoundD with the arguments shown and then through
        ' Math.Round, and the Double result is implicitly narrowed to Integer.
        Dim rs As Integer = Math.Round(cspModCommon.modCommon.RoundD(eGFRVal, 2, False, ""))
        Return rs
    End Function

    ''' <summary>
    ''' 흡연 계산
    ''' </summary>
    ''' <param name="smoking">흡연여부 모델</param>
    ''' <returns></returns>
    Public Function SmokingCalculateTotalScore(smoking As Models.ExamSmokingModel) As String
        ' Item1 and Item2 do not contribute. Items 3 and 6 are reverse-scored (answer 1 gives 3,
        ' down to 4 giving 0). Items 4, 5, 7 and 8 score 1 only for "1". The total therefore runs
        ' from 0 to 10; e.g. answers 1, 1, 2, 3, 2, 1 give 3+1+0+1+0+1 = 6.
        Dim score As Integer = 0
        score += ParseInteger(LsCalculateScoreMax(smoking.Item3))
        score += ParseInteger(LsCalculateYesOrNo(smoking.Item4))
        score += ParseInteger(LsCalculateYesOrNo(smoking.Item5))
        score += ParseInteger(LsCalculateScoreMax(smoking.Item6))
        score += ParseInteger(LsCalculateYesOrNo(smoking.Item7))
        score += ParseInteger(LsCalculateYesOrNo(smoking.Item8))
        Return score.ToString()
    End Function
    ''' <summary>
    ''' 음주 계산
    ''' </summary>
    ''' <param name="alcohol">음주여부 모델</param>
    ''' <returns></returns>
    Public Function AlcoholCalculateTotalScore(alcohol As Models.ExamAlcoholModel) As String
        Dim score As Integer = 0
        ' Item1 is parsed directly rather than mapped, so its stored value is itself the points.
        ' Items 2_1 through 8 map answers 1–5 to 0–4, and items 9 and 10 map 1–3 to 0, 2, 4.
        ' Answers outside those sets reach ParseInteger as an empty string.
        score += ParseInteger(alcohol.Item1)
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item2_1))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item2_2))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item3))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item4))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item5))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item6))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item7))
        score += ParseInteger(LsCalculateScoreAC(alcohol.Item8))
        score += ParseInteger(LsCalculateScoreAC024(alcohol.Item9))
        score += ParseInteger(LsCalculateScoreAC024(alcohol.Item10))
        Return score.ToString()
    End Function
    ''' <summary>
    ''' 영양불량 계산
    ''' </summary>
    ''' <param name="nutrition">영양불량 모델</param>
    ''' <returns></returns>
    Public Function NutritionCalculateTotalScore(nutrition As Models.ExamNutritionModel) As String
        ' Items 1–4, 9 and 10 score 5, 3, 1 for answers 1, 2, 3, and items 5–8 and 11 score the
        ' reverse 1, 3, 5, so with all eleven answered the total lies between 11 and 55.
        Dim score As Integer = 0
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item1))
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item2))
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item3))
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item4))
        score += ParseInteger(LsCalculateScoreNu135(nutrition.Item5))
        score += ParseInteger(LsCalculateScoreNu135(nutrition.Item6))
        score += ParseInteger(LsCalculateScoreNu135(nutrition.Item7))
        score += ParseInteger(LsCalculateScoreNu135(nutrition.Item8))
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item9))
        score += ParseInteger(LsCalculateScoreNu531(nutrition.Item10))
        score += ParseInteger(LsCalculateScoreNu135(nutrition.Item11))
        Return score.ToString()
    End Function

    ''' <summary>
    ''' A reverse four-point scale used by the smoking items; any code other than "1" to "4" yields
    ''' an empty string. Like the other lookups here, it declares no return type, so the string
    ''' comes back as Object.
    ''' </summary>
    Public Function LsCalculateScoreMax(score As String)
        Select Case (score)
            Case "1"
                Return "3"
            Case "2"
                Return "2"
            Case "3"
                Return "1"
            Case "4"
                Return "0"
            Case Else
                Return ""
        End Select
    End Function
    Public Function LsCalculateScoreMin(score As String)
        Select Case (score)
            Case "1"
                Return "0"
            Case "2"
                Return "1"
            Case "3"
                Return "2"
            Case "4"
                Return "3"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Anything other than exactly "1", including Nothing or an empty string, scores "0", so an
    ''' unanswered yes/no item adds nothing.
    ''' </summary>
    Public Function LsCalculateYesOrNo(score As String)
        Return If(score = "1", "1", "0")
    End Function
    Public Function LsCalculateScoreAC(score As String)
        Select Case (score)
            Case "1"
                Return "0"
            Case "2"
                Return "1"
            Case "3"
                Return "2"
            Case "4"
                Return "3"
            Case "5"
                Return "4"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Answers 1–3 are weighted 0, 2, 4 instead of 0, 1, 2, so each step on the last two alcohol
    ''' items counts double.
    ''' </summary>
    Public Function LsCalculateScoreAC024(score As String)
        Select Case (score)
            Case "1"
                Return "0"
            Case "2"
                Return "2"
            Case "3"
                Return "4"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Descending scale: a lower answer code earns more points. Codes other than "1" to "3" yield
    ''' an empty string.
    ''' </summary>
    Public Function LsCalculateScoreNu531(score As String)
        Select Case (score)
            Case "1"
                Return "5"
            Case "2"
                Return "3"
            Case "3"
                Return "1"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' The mirror of LsCalculateScoreNu531: a higher answer code earns more points.
    ''' </summary>
    Public Function LsCalculateScoreNu135(score As String)
        Select Case (score)
            Case "1"
                Return "1"
            Case "2"
                Return "3"
            Case "3"
                Return "5"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' PHQ-9 (우울증)
    ''' </summary>
    ''' <param name="depression"></param>
    ''' <returns></returns>
    Public Function DepressionCalculateTotalScore(depression As Models.ExamDepressionModel) As String
        ' Nine items at 0–3 points each give a total of 0–27, the range that
        ' DepressionEvaluationValue bands.
        Dim score As Integer = 0
        score += ParseInteger(AddCalculateScore(depression.Item1))
        score += ParseInteger(AddCalculateScore(depression.Item2))
        score += ParseInteger(AddCalculateScore(depression.Item3))
        score += ParseInteger(AddCalculateScore(depression.Item4))
        score += ParseInteger(AddCalculateScore(depression.Item5))
        score += ParseInteger(AddCalculateScore(depression.Item6))
        score += ParseInteger(AddCalculateScore(depression.Item7))
        score += ParseInteger(AddCalculateScore(depression.Item8))
        score += ParseInteger(AddCalculateScore(depression.Item9))

        Return score.ToString()
    End Function

    Public Function AddCalculateScore(score As String)
        Select Case (score)


            ' Answer codes 1–4 map to 0–3 points. Both the depression and cognitive totals share
            ' this mapping, and any other code yields an empty string.
            Case "1" '1) 전혀 없음
                Return "0"
            Case "2" '2) 며칠 동안
                Return "1"
            Case "3" '3) 7일 이상
                Return "2"
            Case "4" '4) 거의 매일
                Return "3"
            Case Else
                Return ""
        End Select
    End Function

    Public Function DepressionEvaluationValue(score As String)
        ' Cases are tested in order, so each one covers the span above the previous bound: 0–4
        ' gives "1", 5–9 gives "2", 10–19 gives "3", 20–27 gives "4", and anything above 27 gives
        ' "0". A negative score lands in the first case; e.g. "12" returns "3".
        Select Case (ConvertModule.ParseInteger(score))
            Case Is <= 4
                Return "1"
            Case Is <= 9
                Return "2"
            Case Is <= 19
                Return "3"
            Case Is <= 27
                Return "4"
            Case Else
                Return "0"
        End Select
    End Function

    ''' <summary>
    ''' 인지기능장애
    ''' </summary>
    ''' <param name="coglmp"></param>
    ''' <returns></returns>
    Public Function CoglmpCalculateTotalScore(coglmp As Models.ExamCoglmpModel) As String
        ' Fifteen items scored 0–3 each through AddCalculateScore, so the total ranges from 0 to
        ' 45.
        Dim score As Integer = 0
        score += ParseInteger(AddCalculateScore(coglmp.Item1))
        score += ParseInteger(AddCalculateScore(coglmp.Item2))
        score += ParseInteger(AddCalculateScore(coglmp.Item3))
        score += ParseInteger(AddCalculateScore(coglmp.Item4))
        score += ParseInteger(AddCalculateScore(coglmp.Item5))
        score += ParseInteger(AddCalculateScore(coglmp.Item6))
        score += ParseInteger(AddCalculateScore(coglmp.Item7))
        score += ParseInteger(AddCalculateScore(coglmp.Item8))
        score += ParseInteger(AddCalculateScore(coglmp.Item9))
        score += ParseInteger(AddCalculateScore(coglmp.Item10))
        score += ParseInteger(AddCalculateScore(coglmp.Item11))
        score += ParseInteger(AddCalculateScore(coglmp.Item12))
        score += ParseInteger(AddCalculateScore(coglmp.Item13))
        score += ParseInteger(AddCalculateScore(coglmp.Item14))
        score += ParseInteger(AddCalculateScore(coglmp.Item15))

        Return score.ToString()
    End Function
    Public Function CoglmpEvaluationValue(score As String)
        Select Case (ConvertModule.ParseInteger(score))
            ' A total of 5 or less returns "1" and anything higher returns "2"; e.g. "6" gives
            ' "2".
            Case Is <= 5
                Return "1"
            Case Else
                Return "2"
        End Select

    End Function

End Module
