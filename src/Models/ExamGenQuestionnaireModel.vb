' Holds one set of questionnaire answers as strings tied to gq_ column names, and derives yes/no
' judgements from them. The row-data constructor fills the properties by passing each question
' code through ConvertCode, so only codes with a case there end up stored. Most judgement
' functions read the properties directly. IsAlcohol also reads birth date and sex from Injuk, so
' SetInjuk must run before it. The alcohol check turns each drink answer into a fraction of a
' limit that depends on age, sex and reporting period, and SetJson hands answers plus exam
' information to GenQuestionModelCreator for indented JSON output.
Imports System.ComponentModel.DataAnnotations.Schema
Imports Newtonsoft
Imports cspModCommon

Namespace Models

Public Class ExamGenQuestionnaireModel
    ''' <summary>
    ''' The Column attributes carry the gq_ table column names, so a property rename does not change
    ''' the column it maps to.
    ''' </summary>
    <Column("gq_auto")> Public Property Auto As Integer
    <Column("gq_eiauto")> Public Property Eiauto As Integer
    ''' <summary>
    ''' The Dis1 and Med1 groups start at "0" rather than "", so Is질병진단 and Is약물치료 read them as
    ''' not-"1" when no row supplied a value.
    ''' </summary>
    <Column("gq_dis1_1")> Public Property Dis1_1 As String = "0"
    <Column("gq_dis1_2")> Public Property Dis1_2 As String = "0"
    <Column("gq_dis1_3")> Public Property Dis1_3 As String = "0"
    <Column("gq_dis1_4")> Public Property Dis1_4 As String = "0"
    <Column("gq_dis1_5")> Public Property Dis1_5 As String = "0"
    <Column("gq_dis1_6")> Public Property Dis1_6 As String = "0"
    <Column("gq_dis1_7")> Public Property Dis1_7 As String = "0"
    <Column("gq_med1_1")> Public Property Med1_1 As String = "0"
    <Column("gq_med1_2")> Public Property Med1_2 As String = "0"
    <Column("gq_med1_3")> Public Property Med1_3 As String = "0"
    <Column("gq_med1_4")> Public Property Med1_4 As String = "0"
    <Column("gq_med1_5")> Public Property Med1_5 As String = "0"
    <Column("gq_med1_6")> Public Property Med1_6 As String = "0"
    <Column("gq_med1_7")> Public Property Med1_7 As String = "0"
    <Column("gq_dis2_1")> Public Property Dis2_1 As String = "0"
    <Column("gq_dis2_2")> Public Property Dis2_2 As String = "0"
    <Column("gq_dis2_3")> Public Property Dis2_3 As String = "0"
    <Column("gq_dis2_4")> Public Property Dis2_4 As String = "0"
    <Column("gq_dis2_5")> Public Property Dis2_5 As String = "0"
    ''' <summary>
    ''' From here on, answers default to "", which the Parse helpers receive unchanged when no row
    ''' set them.
    ''' </summary>
    <Column("gq_dis3")> Public Property Dis3 As String = ""
    <Column("gq_smoking4")> Public Property Smoking4 As String = ""
    <Column("gq_smoking4_1")> Public Property Smoking4_1 As String = ""
    <Column("gq_smoking_total4_1")> Public Property SmokingTotal4_1 As String = ""
    <Column("gq_smoking_g4_1")> Public Property Smokingg4_1 As String = ""
    <Column("gq_smoking_y4_1")> Public Property Smokingy4_1 As String = ""
    <Column("gq_smoking5")> Public Property Smoking5 As String = ""
    <Column("gq_smoking5_1")> Public Property Smoking5_1 As String = ""
    <Column("gq_smoking_total5_1")> Public Property SmokingTotal5_1 As String = ""
    <Column("gq_smoking_g5_1")> Public Property Smokingg5_1 As String = ""
    <Column("gq_smoking_y5_1")> Public Property Smokingy5_1 As String = ""
    <Column("gq_smoking6")> Public Property Smoking6 As String = ""
    <Column("gq_smoking6_1")> Public Property Smoking6_1 As String = ""
    <Column("gq_alcohol_jugi")> Public Property AlcoholJugi As String = ""
    <Column("gq_alcohol7")> Public Property Alcohol7 As String = ""
    <Column("gq_beerj7_1")> Public Property Beerj7_1 As String = ""
    <Column("gq_beerb7_1")> Public Property Beerb7_1 As String = ""
    <Column("gq_beerc7_1")> Public Property Beerc7_1 As String = ""
    <Column("gq_beercc7_1")> Public Property Beercc7_1 As String = ""
    <Column("gq_sojuj7_1")> Public Property Sojuj7_1 As String = ""
    <Column("gq_sojub7_1")> Public Property Sojub7_1 As String = ""
    <Column("gq_sojuc7_1")> Public Property Sojuc7_1 As String = ""
    <Column("gq_sojucc7_1")> Public Property Sojucc7_1 As String = ""
    <Column("gq_whiskeyj7_1")> Public Property Whiskeyj7_1 As String = ""
    <Column("gq_whiskeyb7_1")> Public Property Whiskeyb7_1 As String = ""
    <Column("gq_whiskeyc7_1")> Public Property Whiskeyc7_1 As String = ""
    <Column("gq_whiskeycc7_1")> Public Property Whiskeycc7_1 As String = ""
    <Column("gq_makgeollij7_1")> Public Property Makgeollij7_1 As String = ""
    <Column("gq_makgeollib7_1")> Public Property Makgeollib7_1 As String = ""
    <Column("gq_makgeollic7_1")> Public Property Makgeollic7_1 As String = ""
    <Column("gq_makgeollicc7_1")> Public Property Makgeollicc7_1 As String = ""
    <Column("gq_winej7_1")> Public Property Winej7_1 As String = ""
    <Column("gq_wineb7_1")> Public Property Wineb7_1 As String = ""
    <Column("gq_winec7_1")> Public Property Winec7_1 As String = ""
    <Column("gq_winecc7_1")> Public Property Winecc7_1 As String = ""
    <Column("gq_beerj7_2")> Public Property Beerj7_2 As String = ""
    <Column("gq_beerb7_2")> Public Property Beerb7_2 As String = ""
    <Column("gq_beerc7_2")> Public Property Beerc7_2 As String = ""
    <Column("gq_beercc7_2")> Public Property Beercc7_2 As String = ""
    <Column("gq_sojuj7_2")> Public Property Sojuj7_2 As String = ""
    <Column("gq_sojub7_2")> Public Property Sojub7_2 As String = ""
    <Column("gq_sojuc7_2")> Public Property Sojuc7_2 As String = ""
    <Column("gq_sojucc7_2")> Public Property Sojucc7_2 As String = ""
    <Column("gq_whiskeyj7_2")> Public Property Whiskeyj7_2 As String = ""
    <Column("gq_whiskeyb7_2")> Public Property Whiskeyb7_2 As String = ""
    <Column("gq_whiskeyc7_2")> Public Property Whiskeyc7_2 As String = ""
    <Column("gq_whiskeycc7_2")> Public Property Whiskeycc7_2 As String = ""
    <Column("gq_makgeollij7_2")> Public Property Makgeollij7_2 As String = ""
    <Column("gq_makgeollib7_2")> Public Property Makgeollib7_2 As String = ""
    <Column("gq_makgeollic7_2")> Public Property Makgeollic7_2 As String = ""
    <Column("gq_makgeollicc7_2")> Public Property Makgeollicc7_2 As String = ""
    <Column("gq_winej7_2")> Public Property Winej7_2 As String = ""
    <Column("gq_wineb7_2")> Public Property Wineb7_2 As String = ""
    <Column("gq_winec7_2")> Public Property Winec7_2 As String = ""
    <Column("gq_winecc7_2")> Public Property Winecc7_2 As String = ""
    <Column("gq_exday8_1")> Public Property Exday8_1 As String = ""
    <Column("gq_extime8_2")> Public Property Extime8_2 As String = ""
    <Column("gq_exmin8_2")> Public Property Exmin8_2 As String = ""
    <Column("gq_exday9_1")> Public Property Exday9_1 As String = ""
    <Column("gq_extime9_2")> Public Property Extime9_2 As String = ""
    <Column("gq_exmin9_2")> Public Property Exmin9_2 As String = ""
    <Column("gq_exday10")> Public Property Exday10 As String = ""
    <Column("gq_noin1")> Public Property Noin1 As String = ""
    <Column("gq_noin2")> Public Property Noin2 As String = ""
    <Column("gq_noin3_1")> Public Property Noin3_1 As String = ""
    <Column("gq_noin3_2")> Public Property Noin3_2 As String = ""
    <Column("gq_noin3_3")> Public Property Noin3_3 As String = ""
    <Column("gq_noin3_4")> Public Property Noin3_4 As String = ""
    <Column("gq_noin3_5")> Public Property Noin3_5 As String = ""
    <Column("gq_noin3_6")> Public Property Noin3_6 As String = ""
    <Column("gq_noin4")> Public Property Noin4 As String = ""
    <Column("gq_noin5")> Public Property Noin5 As String = ""
    <Column("gq_inuser")> Public Property Inuser As String = ""
    ''' <summary>
    ''' Without an initializer these Date fields keep the Date type's default until something
    ''' assigns them.
    ''' </summary>
    <Column("gq_indate")> Public Property Indate As Date
    <Column("gq_upuser")> Public Property UpUser As String = ""
    <Column("gq_update")> Public Property Update As Date

    ''' <summary>
    ''' Backing store for Injuk, set only through SetInjuk; it stays Nothing for a freshly
    ''' constructed model.
    ''' </summary>
    Private Property _injuk As ExamInjukModel

    Public ReadOnly Property Injuk As ExamInjukModel
        Get
            Return _injuk
        End Get
    End Property

    ''' <summary>
    ''' Rows are applied in list order, and AnswerCode wins unless it is empty, in which case
    ''' AnswerValue is stored instead. For example, a row with QuestionCode "A9001002", AnswerCode
    ''' "" and AnswerValue "1" sets Dis1_1 to "1". A later row with the same code overwrites an
    ''' earlier one.
    ''' </summary>
    Sub New(data As QuestionnaireRowData)
        data.Rows.ForEach(Sub(api)
                              Call ConvertCode(api.QuestionCode, If(StringModule.IsEmpty(api.AnswerCode), api.AnswerValue, api.AnswerCode))
                          End Sub)
    End Sub

    ''' <summary>
    ''' Leaves every property at its initializer value and Injuk as Nothing.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>
    ''' Works only on its arguments: info goes in through SetInformation, then question through
    ''' SetGenQuestion, and the creator's model is serialized with indentation. The instance's own
    ''' answers are not read unless it is passed as question.
    ''' </summary>
    Public Function SetJson(info As CombinedIjEj, question As ExamGenQuestionnaireModel) As String
        Dim creator As New GenQuestionModelCreator()
        creator.SetInformation(info)
        creator.SetGenQuestion(question)
        Return $"{Json.JsonConvert.SerializeObject(creator.GetQuestionModel(), Json.Formatting.Indented)}"
    End Function

    ''' <summary>
    ''' Returns Me so the call can be chained after construction, for example New
    ''' ExamGenQuestionnaireModel(data).SetInjuk(injuk).
    ''' </summary>
    Public Function SetInjuk(injuk As ExamInjukModel) As ExamGenQuestionnaireModel
        _injuk = injuk
        Return Me
    End Function

    ''' <summary>
    ''' Compares the questionnaire answers field by field with string =, leaving out Auto, Eiauto,
    ''' the inuser/indate/upuser/update fields and Injuk. In Visual Basic, string = treats Nothing
    ''' and "" as equal, so a property cleared to Nothing still matches an empty one. The AndAlso
    ''' chain stops at the first difference.
    ''' </summary>
    Friend Function IsEqual(question As ExamGenQuestionnaireModel) As Boolean
        If question Is Nothing Then Return False

        Return Dis1_1 = question.Dis1_1 AndAlso
            Dis1_2 = question.Dis1_2 AndAlso
            Dis1_3 = question.Dis1_3 AndAlso
            Dis1_4 = question.Dis1_4 AndAlso
            Dis1_5 = question.Dis1_5 AndAlso
            Dis1_6 = question.Dis1_6 AndAlso
            Dis1_7 = question.Dis1_7 AndAlso
            Med1_1 = question.Med1_1 AndAlso
            Med1_2 = question.Med1_2 AndAlso
            Med1_3 = question.Med1_3 AndAlso
            Med1_4 = question.Med1_4 AndAlso
            Med1_5 = question.Med1_5 AndAlso
            Med1_6 = question.Med1_6 AndAlso
            Med1_7 = question.Med1_7 AndAlso
            Dis2_1 = question.Dis2_1 AndAlso
            Dis2_2 = question.Dis2_2 AndAlso
            Dis2_3 = question.Dis2_3 AndAlso
            Dis2_4 = question.Dis2_4 AndAlso
            Dis2_5 = question.Dis2_5 AndAlso
            Dis3 = question.Dis3 AndAlso
            Smoking4 = question.Smoking4 AndAlso
            Smoking4_1 = question.Smoking4_1 AndAlso
            SmokingTotal4_1 = question.SmokingTotal4_1 AndAlso
            Smokingg4_1 = question.Smokingg4_1 AndAlso
            Smokingy4_1 = question.Smokingy4_1 AndAlso
            Smoking5 = question.Smoking5 AndAlso
            Smoking5_1 = question.Smoking5_1 AndAlso
            SmokingTotal5_1 = question.SmokingTotal5_1 AndAlso
            Smokingg5_1 = question.Smokingg5_1 AndAlso
            Smokingy5_1 = question.Smokingy5_1 AndAlso
            Smoking6 = question.Smoking6 AndAlso
            Smoking6_1 = question.Smoking6_1 AndAlso
            AlcoholJugi = question.AlcoholJugi AndAlso
            Alcohol7 = question.Alcohol7 AndAlso
            Beerj7_1 = question.Beerj7_1 AndAlso
            Beerb7_1 = question.Beerb7_1 AndAlso
            Beerc7_1 = question.Beerc7_1 AndAlso
            Beercc7_1 = question.Beercc7_1 AndAlso
            Sojuj7_1 = question.Sojuj7_1 AndAlso
            Sojub7_1 = question.Sojub7_1 AndAlso
            Sojuc7_1 = question.Sojuc7_1 AndAlso
            Sojucc7_1 = question.Sojucc7_1 AndAlso
            Whiskeyj7_1 = question.Whiskeyj7_1 AndAlso
            Whiskeyb7_1 = question.Whiskeyb7_1 AndAlso
            Whiskeyc7_1 = question.Whiskeyc7_1 AndAlso
            Whiskeycc7_1 = question.Whiskeycc7_1 AndAlso
            Makgeollij7_1 = question.Makgeollij7_1 AndAlso
            Makgeollib7_1 = question.Makgeollib7_1 AndAlso
            Makgeollic7_1 = question.Makgeollic7_1 AndAlso
            Makgeollicc7_1 = question.Makgeollicc7_1 AndAlso
            Winej7_1 = question.Winej7_1 AndAlso
            Wineb7_1 = question.Wineb7_1 AndAlso
            Winec7_1 = question.Winec7_1 AndAlso
            Winecc7_1 = question.Winecc7_1 AndAlso
            Beerj7_2 = question.Beerj7_2 AndAlso
            Beerb7_2 = question.Beerb7_2 AndAlso
            Beerc7_2 = question.Beerc7_2 AndAlso
            Beercc7_2 = question.Beercc7_2 AndAlso
            Sojuj7_2 = question.Sojuj7_2 AndAlso
            Sojub7_2 = question.Sojub7_2 AndAlso
            Sojuc7_2 = question.Sojuc7_2 AndAlso
            Sojucc7_2 = question.Sojucc7_2 AndAlso
            Whiskeyj7_2 = question.Whiskeyj7_2 AndAlso
            Whiskeyb7_2 = question.Whiskeyb7_2 AndAlso
            Whiskeyc7_2 = question.Whiskeyc7_2 AndAlso
            Whiskeycc7_2 = question.Whiskeycc7_2 AndAlso
            Makgeollij7_2 = question.Makgeollij7_2 AndAlso
            Makgeollib7_2 = question.Makgeollib7_2 AndAlso
            Makgeollic7_2 = question.Makgeollic7_2 AndAlso
            Makgeollicc7_2 = question.Makgeollicc7_2 AndAlso
            Winej7_2 = question.Winej7_2 AndAlso
            Wineb7_2 = question.Wineb7_2 AndAlso
            Winec7_2 = question.Winec7_2 AndAlso
            Winecc7_2 = question.Winecc7_2 AndAlso
            Exday8_1 = question.Exday8_1 AndAlso
            Extime8_2 = question.Extime8_2 AndAlso
            Exmin8_2 = question.Exmin8_2 AndAlso
            Exday9_1 = question.Exday9_1 AndAlso
            Extime9_2 = question.Extime9_2 AndAlso
            Exmin9_2 = question.Exmin9_2 AndAlso
            Exday10 = question.Exday10 AndAlso
            Noin1 = question.Noin1 AndAlso
            Noin2 = question.Noin2 AndAlso
            Noin3_1 = question.Noin3_1 AndAlso
            Noin3_2 = question.Noin3_2 AndAlso
            Noin3_3 = question.Noin3_3 AndAlso
            Noin3_4 = question.Noin3_4 AndAlso
            Noin3_5 = question.Noin3_5 AndAlso
            Noin3_6 = question.Noin3_6 AndAlso
            Noin4 = question.Noin4 AndAlso
            Noin5 = question.Noin5
    End Function

    ''' <summary>
    ''' True as soon as any of the seven Dis1 answers is exactly "1"; any other value, including "0"
    ''' or "", counts as no.
    ''' </summary>
    Friend Function Is질병진단() As Boolean
        If Dis1_1 = "1" OrElse Dis1_2 = "1" OrElse Dis1_3 = "1" OrElse Dis1_4 = "1" OrElse
            Dis1_5 = "1" OrElse Dis1_6 = "1" OrElse Dis1_7 = "1" Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Same rule as Is질병진단, applied to the seven Med1 answers.
    ''' </summary>
    Friend Function Is약물치료() As Boolean
        If Med1_1 = "1" OrElse Med1_2 = "1" OrElse Med1_3 = "1" OrElse Med1_4 = "1" OrElse
           Med1_5 = "1" OrElse Med1_6 = "1" OrElse Med1_7 = "1" Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Turns an hour count into minutes, for example 2 becomes 120.
    ''' </summary>
    Private Function ConvertTimeToMin(time As Integer) As Integer
        Return time * 60
    End Function

#Region "더 건강한 삶"
    ''' <summary>
    ''' Adds the first activity's weekly minutes, counted twice, to the second's and compares the
    ''' result with 150. For example, Exday8_1 "3", Extime8_2 "0" and Exmin8_2 "25" give 75 minutes.
    ''' Doubled, that is 150, so the result is True even with no second activity.
    ''' </summary>
    Friend Function Is신체활동() As Boolean
        Dim cond As Integer = Is신체활동8_1()
        Dim rec As Integer = Is신체활동9_1()

        Dim result As Integer = cond * 2 + rec

        If result >= 150 Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Weekly minutes equal days multiplied by (hours × 60 + minutes). For example, day "2", hours
    ''' "1" and minutes "30" give 2 × 90 = 180.
    ''' </summary>
    Private Function Is신체활동8_1() As Integer
        Dim day As Integer = ParseInteger(Exday8_1)
        Dim time As Integer = ConvertTimeToMin(ParseInteger(Extime8_2))
        Dim min As Integer = ParseInteger(Exmin8_2)

        Dim sum As Integer = (time + min)
        Dim week As Integer = day * sum

        Return week
    End Function

    ''' <summary>
    ''' Same calculation as Is신체활동8_1, on the Exday9_1, Extime9_2 and Exmin9_2 answers; its result
    ''' is added without weighting.
    ''' </summary>
    Private Function Is신체활동9_1() As Integer
        Dim day As Integer = ParseInteger(Exday9_1)
        Dim time As Integer = ConvertTimeToMin(ParseInteger(Extime9_2))
        Dim min As Integer = ParseInteger(Exmin9_2)

        Dim sum As Integer = (time + min)
        Dim week As Integer = day * sum

        Return week
    End Function

    Friend Function Is근력운동() As Boolean
        If Exday10 >= "2" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Only Smoking4 and Smoking4_1 decide this, and both must match. The other smoking answers are
    ''' stored and compared in IsEqual but not consulted here.
    ''' </summary>
    Friend Function Is흡연() As Boolean
        If Smoking4 = "2" AndAlso Smoking4_1 = "1" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Age 0 selects the 4/3 pair whatever the real age. CalculateTotalSumDrinks2 passes 0 on
    ''' purpose, and an age of 0 from GetAgeSexSeek would also land here. Under 65, only "M" gets 14
    ''' and every other value gets 7. From 65 up, only "F" gets 3 and every other value gets 7.
    ''' </summary>
    Private Function StandardDrinks(age As Integer, sex As String)
        If age = 0 Then
            If sex = "M" Then
                Return 4
            Else
                Return 3
            End If
        ElseIf age < 65 Then
            If sex = "M" Then
                Return 14
            Else
                Return 7
            End If
        Else
            If sex = "F" Then
                Return 3
            Else
                Return 7
            End If
        End If
    End Function

    ''' <summary>
    ''' GetBaseML has no explicit case for 소주; that member falls into its Case Else.
    ''' </summary>
    Public Enum DrinkType
        소주
        맥주
        양주
        막걸리
        와인
    End Enum

    ''' <summary>
    ''' CC is the raw-volume amount: CalcDrink divides it directly and applies no per-unit
    ''' multiplier.
    ''' </summary>
    Public Enum AmountType
        잔
        병
        CC
        캔
    End Enum

    ''' <summary>
    ''' The underlying values are multipliers. CalcDrink multiplies StandardDrinks by them, so a
    ''' monthly answer is measured against 4 times the weekly limit and a yearly one against 48
    ''' times.
    ''' </summary>
    Public Enum TermType
        주 = 1
        월 = 4
        년 = 48
    End Enum

    ''' <summary>
    ''' Returns the share of the limit that one answer uses, where 1 means exactly at the limit. The
    ''' denominator is StandardDrinks × term × Item1 of GetBaseML. For example, 7 of 소주 잔, weekly,
    ''' age 30, "M": denominator 14 × 1 × 90 = 1260, result 7 × 90 / 1260 = 0.5. With monthly
    ''' reporting, the same answer gives 630 / 5040 = 0.125.
    ''' </summary>
    Private Function CalcDrink(drinkType As DrinkType, amountType As AmountType, termType As TermType, value As Decimal, age As Integer, sex As String, Optional count As Integer = 1) As Decimal
        ' count scales the reported amount before conversion, so a count of 0 makes every answer
        ' contribute 0.
        value *= count
        Dim weeklyDrinkingStandards As Integer = StandardDrinks(age, sex) * termType

        Dim equal = GetBaseML(drinkType, amountType)
        ' Item1 is non-zero for every drink type in GetBaseML, and StandardDrinks and the term are
        ' never zero, so this divisor cannot be zero.
        Dim one = weeklyDrinkingStandards * equal.Item1
        Dim result As Decimal

        ' The cases are checked top to bottom, so beer 잔 is handled before the general amount
        ' rules.
        Select Case True
            ' Beer 잔 uses Item3 instead of Item1. For example, 7 glasses weekly for a 30-year-old
            ' "M": 7 × 200 / (14 × 350) ≈ 0.286.
            Case drinkType = DrinkType.맥주 AndAlso amountType = AmountType.잔
                result = (value * equal.Item3) / one
            ' For anything other than beer, 캔 answers are discarded whatever their value.
            Case drinkType <> DrinkType.맥주 AndAlso amountType = AmountType.캔
                result = 0
            Case Else
                Select Case amountType
                    ' Only beer reaches this branch with 캔 (Item1 per can); every other drink
                    ' reaches it with 잔.
                    Case AmountType.잔, AmountType.캔
                        result = (value * equal.Item1) / one
                    Case AmountType.병
                        result = (value * equal.Item2) / one
                    Case Else
                        ' CC values are treated as volume already, so 630 of 소주 CC weekly for "M"
                        ' gives 630 / 1260 = 0.5, matching 7 잔.
                        result = value / one
                End Select
        End Select

        Return result
    End Function

    ''' <summary>
    ''' The triple is (Item1, Item2, Item3). Item1 is the per-잔/캔 multiplier and also sets the
    ''' denominator in CalcDrink. Item2 is used for 병. Item3 is non-zero only for beer, where it
    ''' serves beer 잔. The amountType argument does not affect the result.
    ''' </summary>
    Public Function GetBaseML(drinkType As DrinkType, amountType As AmountType) As (Integer, Integer, Integer)
        Dim j = 0, b = 0, c As Integer = 0

        Select Case drinkType
            Case DrinkType.맥주
                j = 350
                b = 500
                c = 200
            Case DrinkType.양주
                j = 45 : b = 500
            Case DrinkType.와인
                j = 150 : b = 750
            Case DrinkType.막걸리
                j = 300 : b = 750
            Case Else
                j = 90 : b = 360
        End Select

        Return (j, b, c)
    End Function

    ''' <summary>
    ''' Empty strings are skipped before parsing, and each remaining string is parsed as Decimal
    ''' with ParseAny and added to the total.
    ''' </summary>
    Friend Function SumAlcoholList(alcoholList As List(Of String)) As Decimal
        Return alcoholList.Where(Function(s) Not StringModule.IsEmpty(s)).Sum(Function(s) ParseAny(Of Decimal)(s))
    End Function

    ''' <summary>
    ''' Age is computed against today's date on each call. Injuk must already be set, or reading
    ''' Birth throws a NullReferenceException.
    ''' </summary>
    Private Function GetAgeSexSeek() As (Integer, String)
        Dim age As Integer = AgeCalculate2(Format(Date.Now, "yyyyMMdd"), Injuk.Birth)
        Dim sex As String = Injuk.Sex

        Return (age, sex)
    End Function

    ''' <summary>
    ''' "2" maps to monthly, "3" to yearly, and anything else, including "" or an unexpected code,
    ''' is treated as weekly.
    ''' </summary>
    Private Function GetJugi() As TermType
        Select Case AlcoholJugi
            Case "2" : Return TermType.월
            Case "3" : Return TermType.년
            Case Else : Return TermType.주
        End Select
    End Function

    ''' <summary>
    ''' Returns True only when both the period-based totals (the 7_1 answers) and the 7_2 totals
    ''' stay at or below 1.
    ''' </summary>
    Public Function IsAlcohol() As Boolean
        Dim info = GetAgeSexSeek()
        Dim jugi = GetJugi()
        ' Alcohol7 becomes the count that multiplies every 7_1 answer in CalcDrink.
        Dim count = ParseAny(Of Integer)(Alcohol7)

        Dim result1 = CalculateTotalSumDrinks1(jugi, info.Item1, info.Item2, count)
        ' The 7_2 answers always use the weekly term and ignore AlcoholJugi.
        Dim result2 = CalculateTotalSumDrinks2(TermType.주, info.Item2)

        ' Non-short-circuit And; both totals are already computed, so evaluation order has no
        ' effect here.
        Return result1 And result2
    End Function

    ''' <summary>
    ''' Sums the five drink types' 7_1 answers at the respondent's age, sex, term and count. A total
    ''' at or below 1 means the combined intake fits within the limit. For example, 0.5 from 소주 plus
    ''' 0.5 from beer is still True.
    ''' </summary>
    Private Function CalculateTotalSumDrinks1(jugi As TermType, age As Integer, sex As String, count As Integer) As Boolean
        Dim soju = CalculateTotalRows(DrinkType.소주, Sojuj7_1, Sojub7_1, Sojuc7_1, Sojucc7_1, jugi, count, age, sex)
        Dim beer = CalculateTotalRows(DrinkType.맥주, Beerj7_1, Beerb7_1, Beerc7_1, Beercc7_1, jugi, count, age, sex)
        Dim yang = CalculateTotalRows(DrinkType.양주, Whiskeyj7_1, Whiskeyb7_1, Whiskeyc7_1, Whiskeycc7_1, jugi, count, age, sex)
        Dim mak = CalculateTotalRows(DrinkType.막걸리, Makgeollij7_1, Makgeollib7_1, Makgeollic7_1, Makgeollicc7_1, jugi, count, age, sex)
        Dim wine = CalculateTotalRows(DrinkType.와인, Winej7_1, Wineb7_1, Winec7_1, Winecc7_1, jugi, count, age, sex)

        Return soju + beer + yang + mak + wine <= 1
    End Function

    ''' <summary>
    ''' Uses count 1 and age 0, so these amounts are measured against the per-occasion limit of 4
    ''' glasses for "M" and 3 otherwise. IsAlcohol passes the weekly term, so that limit is not scaled.
    ''' </summary>
    Private Function CalculateTotalSumDrinks2(jugi As TermType, sex As String) As Boolean
        Dim soju = CalculateTotalRows(DrinkType.소주, Sojuj7_2, Sojub7_2, Sojuc7_2, Sojucc7_2, jugi, 1, 0, sex)
        Dim beer = CalculateTotalRows(DrinkType.맥주, Beerj7_2, Beerb7_2, Beerc7_2, Beercc7_2, jugi, 1, 0, sex)
        Dim yang = CalculateTotalRows(DrinkType.양주, Whiskeyj7_2, Whiskeyb7_2, Whiskeyc7_2, Whiskeycc7_2, jugi, 1, 0, sex)
        Dim mak = CalculateTotalRows(DrinkType.막걸리, Makgeollij7_2, Makgeollib7_2, Makgeollic7_2, Makgeollicc7_2, jugi, 1, 0, sex)
        Dim wine = CalculateTotalRows(DrinkType.와인, Winej7_2, Wineb7_2, Winec7_2, Winecc7_2, jugi, 1, 0, sex)

        Return soju + beer + yang + mak + wine <= 1
    End Function

    ''' <summary>
    ''' The four value strings are read in the order 잔, 병, 캔, CC. Because valueC feeds the 캔 rule, a
    ''' non-beer drink's third field always adds 0.
    ''' </summary>
    Private Function CalculateTotalRows(DrinkType As DrinkType,
                                        valueJ As String, valueB As String, valueC As String, valueCC As String,
                                        jugi As TermType, count As Integer, age As Integer, sex As String)
        Dim result1 = CalcDrink(DrinkType, AmountType.잔, jugi, ParseDecimal(valueJ), age, sex, count)
        Dim result2 = CalcDrink(DrinkType, AmountType.병, jugi, ParseDecimal(valueB), age, sex, count)
        Dim result3 = CalcDrink(DrinkType, AmountType.캔, jugi, ParseDecimal(valueC), age, sex, count)
        Dim result4 = CalcDrink(DrinkType, AmountType.CC, jugi, ParseDecimal(valueCC), age, sex, count)
        Return result1 + result2 + result3 + result4
    End Function
#End Region

    ''' <summary>
    ''' Maps one question code to the property that stores it. The codes are compared as exact
    ''' strings.
    ''' </summary>
    Private Sub ConvertCode(code As String, value As String)
        Select Case code
            Case "A9001002" : Dis1_1 = value
            Case "A9001003" : Dis1_2 = value
            Case "A9001004" : Dis1_3 = value
            Case "A9001005" : Dis1_4 = value
            Case "A9001006" : Dis1_5 = value
            Case "A9001007" : Dis1_6 = value
            Case "A9001008" : Dis1_7 = value
            Case "A9001009" : Med1_1 = value
            Case "A9001010" : Med1_2 = value
            Case "A9001011" : Med1_3 = value
            Case "A9001012" : Med1_4 = value
            Case "A9001013" : Med1_5 = value
            Case "A9001014" : Med1_6 = value
            Case "A9001015" : Med1_7 = value
            Case "A9001017" : Dis2_1 = value
            Case "A9001018" : Dis2_2 = value
            Case "A9001019" : Dis2_3 = value
            Case "A9001020" : Dis2_4 = value
            Case "A9001021" : Dis2_5 = value
            Case "A9001022" : Dis3 = value
            Case "A9002002" : Smoking4 = value
            Case "A9002003" : Smoking4_1 = value
            Case "A9002004" : SmokingTotal4_1 = value
            Case "A9002005" : Smokingg4_1 = value
            Case "A9002006" : Smokingy4_1 = value
            Case "A9002007" : Smoking5 = value
            Case "A9002008" : Smoking5_1 = value
            Case "A9002009" : SmokingTotal5_1 = value
            Case "A9002010" : Smokingg5_1 = value
            Case "A9002011" : Smokingy5_1 = value
            Case "A9002012" : Smoking6 = value
            Case "A9002013" : Smoking6_1 = value
            Case "A9003004" : AlcoholJugi = value
            Case "A9003005" : Alcohol7 = value
            Case "A9003007" : Sojuj7_1 = value
            Case "A9003008" : Sojub7_1 = value
            Case "A9003009" : Sojuc7_1 = value
            Case "A9003010" : Sojucc7_1 = value
            Case "A9003011" : Beerj7_1 = value
            Case "A9003012" : Beerb7_1 = value
            Case "A9003013" : Beerc7_1 = value
            Case "A9003014" : Beercc7_1 = value
            Case "A9003015" : Whiskeyj7_1 = value
            Case "A9003016" : Whiskeyb7_1 = value
            Case "A9003017" : Whiskeyc7_1 = value
            Case "A9003018" : Whiskeycc7_1 = value
            Case "A9003019" : Makgeollij7_1 = value
            Case "A9003020" : Makgeollib7_1 = value
            Case "A9003021" : Makgeollic7_1 = value
            Case "A9003022" : Makgeollicc7_1 = value
            Case "A9003023" '' 없는 항목인듯
            Case "A9003024" : Winej7_1 = value
            Case "A9003025" : Wineb7_1 = value
            Case "A9003026" : Winec7_1 = value
            Case "A9003027" : Winecc7_1 = value
            Case "A9003029" : Sojuj7_2 = value
            Case "A9003030" : Sojub7_2 = value
            Case "A9003031" : Sojuc7_2 = value
            Case "A9003032" : Sojucc7_2 = value
            Case "A9003033" : Beerj7_2 = value
            Case "A9003034" : Beerb7_2 = value
            Case "A9003035" : Beerc7_2 = value
            Case "A9003036" : Beercc7_2 = value
            Case "A9003037" : Whiskeyj7_2 = value
            Case "A9003038" : Whiskeyb7_2 = value
            Case "A9003039" : Whiskeyc7_2 = value
            Case "A9003040" : Whiskeycc7_2 = value
            Case "A9003041" : Makgeollij7_2 = value
            Case "A9003042" : Makgeollib7_2 = value
            Case "A9003043" : Makgeollic7_2 = value
            Case "A9003044" : Makgeollicc7_2 = value
            Case "A9003046" : Winej7_2 = value
            Case "A9003047" : Wineb7_2 = value
            Case "A9003048" : Winec7_2 = value
            Case "A9003049" : Winecc7_2 = value
            Case "A9004005" : Exday8_1 = value
            Case "A9004006" : Extime8_2 = value
            Case "A9004007" : Exmin8_2 = value
            Case "A9004008" : Exday9_1 = value
            Case "A9004009" : Extime9_2 = value
            Case "A9004010" : Exmin9_2 = value
            Case "A9004011" : Exday10 = value
            Case "A9007001" : Noin1 = value
            Case "A9007003" : Noin2 = value
            Case "A9007004" : Noin3_1 = value
            Case "A9007005" : Noin3_2 = value
            Case "A9007006" : Noin3_3 = value
            Case "A9007007" : Noin3_4 = value
            Case "A9007008" : Noin3_5 = value
            Case "A9007013" : Noin3_6 = value
            Case "A9007014" : Noin4 = value
            Case "A9007015" : Noin5 = value
            ' Codes with no case, including gaps in the numbering, are silently ignored, so
            ' unknown rows never raise an error.
            Case Else
        End Select
    End Sub
End Class
End Namespace
