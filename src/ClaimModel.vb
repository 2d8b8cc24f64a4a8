' Holds one record as a flat set of string properties, each bound by a Newtonsoft.Json attribute
' to a positional key from ITEM0 to ITEM143, so a serialized instance is a single JSON object
' whose keys carry no meaning of their own. Every property starts as an empty string. A new
' instance therefore serializes with "" rather than null for each key, and deserializing JSON that
' lacks a key leaves that property at "". The class has no methods or checks, so any value, length
' or format rule must be applied by whatever fills or reads it. The JSON key, not the property
' name, is what crosses the wire: renaming a property changes nothing in the JSON, while editing
' an attribute string changes the format.
Imports Newtonsoft.Json

''' <summary>
''' No JsonProperty here sets an Order, so Json.NET writes properties in the order reflection
''' returns them. Declarations follow key order except ITEM141, which sits after ITEM41. Moving a
''' declaration can move its key in the output, though readers that match keys by name are
''' unaffected.
''' </summary>
Public Class ClaimModel         
    ''' <summary>
    ''' Each ITEMn key is used once in this class. If two properties were given the same
    ''' JsonProperty name, Json.NET would throw while building the contract, so a new field needs a
    ''' key not used anywhere below.
    ''' </summary>
    <JsonProperty("ITEM0")>
    Public Property FileType As String = ""

    <JsonProperty("ITEM1")>
    Public Property Yyyy As String = ""

    <JsonProperty("ITEM2")>
    Public Property Jumin As String = ""

    <JsonProperty("ITEM3")>
    Public Property Jungno As String = ""

    <JsonProperty("ITEM4")>
    Public Property Height As String = ""

    <JsonProperty("ITEM5")>
    Public Property Weight As String = ""

    <JsonProperty("ITEM6")>
    Public Property LeftVision As String = ""

    <JsonProperty("ITEM7")>
    Public Property RightVision As String = ""

    <JsonProperty("ITEM8")>
    Public Property LeftHearing As String = ""

    <JsonProperty("ITEM9")>
    Public Property RightHearing As String = ""

    <JsonProperty("ITEM10")>
    Public Property Waist As String = ""

    ''' <summary>
    ''' Stored as text like the height and weight beside it, and nothing here computes or checks it.
    ''' A value such as "22.5" is carried as given, with no link to Height or Weight.
    ''' </summary>
    <JsonProperty("ITEM11")>
    Public Property BMI As String = ""

    <JsonProperty("ITEM12")>
    Public Property BloodPressureHigh As String = ""

    <JsonProperty("ITEM13")>
    Public Property BloodPressureLow As String = ""

    <JsonProperty("ITEM14")>
    Public Property YodanBaeg As String = ""

    <JsonProperty("ITEM15")>
    Public Property Hemoglobin As String = ""

    <JsonProperty("ITEM16")>
    Public Property FastingGlucose As String = ""

    <JsonProperty("ITEM17")>
    Public Property TotalCholesterol As String = ""

    <JsonProperty("ITEM18")>
    Public Property NeutralFat As String = ""

    <JsonProperty("ITEM19")>
    Public Property HDLCholesterol As String = ""

    <JsonProperty("ITEM20")>
    Public Property LDLCholesterol As String = ""

    ''' <summary>
    ''' Kept under its own key, separate from LDLCholesterol at ITEM20. The two are set and
    ''' serialized independently, and neither is filled from the other.
    ''' </summary>
    <JsonProperty("ITEM21")>
    Public Property MeasuredLDLCholesterol As String = ""

    <JsonProperty("ITEM22")>
    Public Property SerumCreatinine As String = ""

    <JsonProperty("ITEM23")>
    Public Property AST As String = ""

    <JsonProperty("ITEM24")>
    Public Property ALT As String = ""

    <JsonProperty("ITEM25")>
    Public Property GammaGTP As String = ""

    ''' <summary>
    ''' The method and the EGFR value at ITEM27 are separate strings. Changing one leaves the other
    ''' as it was, because the class does not tie them together.
    ''' </summary>
    <JsonProperty("ITEM26")>
    Public Property EGFRCalculationMethod As String = ""

    <JsonProperty("ITEM27")>
    Public Property EGFR As String = ""

    <JsonProperty("ITEM28")>
    Public Property HBsAgTestType As String = ""

    <JsonProperty("ITEM29")>
    Public Property HBsAgTestResult As String = ""

    <JsonProperty("ITEM30")>
    Public Property HBsAgTestValue As String = ""

    <JsonProperty("ITEM31")>
    Public Property HBsAgTestCriteria As String = ""

    <JsonProperty("ITEM32")>
    Public Property AntiHBsTestType As String = ""

    <JsonProperty("ITEM33")>
    Public Property AntiHBsTestResult As String = ""

    <JsonProperty("ITEM34")>
    Public Property AntiHBsTestValue As String = ""

    <JsonProperty("ITEM35")>
    Public Property AntiHBsTestCriteria As String = ""

    <JsonProperty("ITEM36")>
    Public Property HepatitisTestResult As String = ""

    <JsonProperty("ITEM37")>
    Public Property LowerBodyFunction As String = ""

    <JsonProperty("ITEM38")>
    Public Property WalkingDisability As String = ""

    <JsonProperty("ITEM39")>
    Public Property BalanceAbilityTestType As String = ""

    <JsonProperty("ITEM40")>
    Public Property BalanceAbilityTestResult As String = ""

    <JsonProperty("ITEM41")>
    Public Property ChestXRayType As String = ""

    ''' <summary>
    ''' Its key is ITEM141 rather than the next number, yet it is declared between ITEM41 and
    ''' ITEM42. It is therefore written between them, not near the end. Any new field should take an
    ''' unused key rather than renumber its neighbours, since consumers match on these exact
    ''' strings.
    ''' </summary>
    <JsonProperty("ITEM141")>
    Public Property ChestXRayReferral As String = ""

    <JsonProperty("ITEM42")>
    Public Property ChestXRayResult As String = ""

    <JsonProperty("ITEM43")>
    Public Property BoneDensityTestReferral As String = ""

    <JsonProperty("ITEM44")>
    Public Property Yoyangkiho As String = ""

    <JsonProperty("ITEM45")>
    Public Property BoneDensityTestType As String = ""

    <JsonProperty("ITEM46")>
    Public Property BoneDensityTestResult As String = ""

    <JsonProperty("ITEM47")>
    Public Property MeasuredArea As String = ""

    <JsonProperty("ITEM48")>
    Public Property TScore As String = ""

    ''' <summary>
    ''' Bound to ITEM49 and handled as an ordinary string with a default of "". Under default
    ''' serializer settings its key is always written, even when nothing has been assigned.
    ''' </summary>
    <JsonProperty("ITEM49")>
    Public Property Space49 As String = ""

    <JsonProperty("ITEM50")>
    Public Property Pastjindan As String = ""

    <JsonProperty("ITEM51")>
    Public Property Pastcure As String = ""

    <JsonProperty("ITEM52")>
    Public Property Smoking As String = ""

    <JsonProperty("ITEM53")>
    Public Property Alcohol As String = ""

    <JsonProperty("ITEM54")>
    Public Property Physical As String = ""

    <JsonProperty("ITEM55")>
    Public Property Exercise As String = ""

    <JsonProperty("ITEM56")>
    Public Property Space56 As String = ""

    <JsonProperty("ITEM57")>
    Public Property Space57 As String = ""

    <JsonProperty("ITEM58")>
    Public Property Depression1 As String = ""

    <JsonProperty("ITEM59")>
    Public Property Depression2 As String = ""

    <JsonProperty("ITEM60")>
    Public Property Depression3 As String = ""

    <JsonProperty("ITEM61")>
    Public Property Depression4 As String = ""

    <JsonProperty("ITEM62")>
    Public Property Depression5 As String = ""

    <JsonProperty("ITEM63")>
    Public Property Depression6 As String = ""

    <JsonProperty("ITEM64")>
    Public Property Depression7 As String = ""

    <JsonProperty("ITEM65")>
    Public Property Depression8 As String = ""

    <JsonProperty("ITEM66")>
    Public Property Depression9 As String = ""

    ''' <summary>
    ''' Stored beside Depression1 to Depression9 but not derived from them. Changing an answer does
    ''' not update this property or Depression_Score, since nothing in this class recomputes either.
    ''' </summary>
    <JsonProperty("ITEM67")>
    Public Property DepressionPHQ9 As String = ""

    <JsonProperty("ITEM68")>
    Public Property Depression_Score As String = ""

    <JsonProperty("ITEM69")>
    Public Property Depression_PHQ9Question9 As String = ""

    <JsonProperty("ITEM70")>
    Public Property Depression_Guidance As String = ""

    <JsonProperty("ITEM71")>
    Public Property CognitiveImpairment1 As String = ""

    <JsonProperty("ITEM72")>
    Public Property CognitiveImpairment2 As String = ""

    <JsonProperty("ITEM73")>
    Public Property CognitiveImpairment3 As String = ""

    <JsonProperty("ITEM74")>
    Public Property CognitiveImpairment4 As String = ""

    <JsonProperty("ITEM75")>
    Public Property CognitiveImpairment5 As String = ""

    <JsonProperty("ITEM76")>
    Public Property CognitiveImpairment6 As String = ""

    <JsonProperty("ITEM77")>
    Public Property CognitiveImpairment7 As String = ""

    <JsonProperty("ITEM78")>
    Public Property CognitiveImpairment8 As String = ""

    <JsonProperty("ITEM79")>
    Public Property CognitiveImpairment9 As String = ""

    <JsonProperty("ITEM80")>
    Public Property CognitiveImpairment10 As String = ""

    <JsonProperty("ITEM81")>
    Public Property CognitiveImpairment11 As String = ""

    <JsonProperty("ITEM82")>
    Public Property CognitiveImpairment12 As String = ""

    <JsonProperty("ITEM83")>
    Public Property CognitiveImpairment13 As String = ""

    <JsonProperty("ITEM84")>
    Public Property CognitiveImpairment14 As String = ""

    <JsonProperty("ITEM85")>
    Public Property CognitiveImpairment15 As String = ""

    ''' <summary>
    ''' Like the depression score above, this and CognitiveImpairment_Score are plain strings. Their
    ''' values are not tied to CognitiveImpairment1 to CognitiveImpairment15.
    ''' </summary>
    <JsonProperty("ITEM86")>
    Public Property CognitiveImpairment_KDSQ_C As String = ""

    <JsonProperty("ITEM87")>
    Public Property CognitiveImpairment_Score As String = ""

    <JsonProperty("ITEM88")>
    Public Property ANormal As String = ""

    <JsonProperty("ITEM89")>
    Public Property BNormal As String = ""

    <JsonProperty("ITEM90")>
    Public Property DiseaseR1 As String = ""

    <JsonProperty("ITEM91")>
    Public Property DiabetesR2 As String = ""

    <JsonProperty("ITEM92")>
    Public Property DYouConcern As String = ""

    <JsonProperty("ITEM93")>
    Public Property B1 As String = ""

    <JsonProperty("ITEM94")>
    Public Property B2 As String = ""

    <JsonProperty("ITEM95")>
    Public Property B3 As String = ""

    <JsonProperty("ITEM96")>
    Public Property B4 As String = ""

    <JsonProperty("ITEM97")>
    Public Property B5 As String = ""

    <JsonProperty("ITEM98")>
    Public Property B6 As String = ""

    ''' <summary>
    ''' Lowercase b7 breaks the casing of its neighbours, but only the ITEM99 key appears in the
    ''' JSON. Because Visual Basic names are case-insensitive, no other member of this class can
    ''' also be named B7.
    ''' </summary>
    <JsonProperty("ITEM99")>
    Public Property b7 As String = ""

    <JsonProperty("ITEM100")>
    Public Property B8 As String = ""

    <JsonProperty("ITEM101")>
    Public Property B9 As String = ""

    <JsonProperty("ITEM102")>
    Public Property B10 As String = ""

    <JsonProperty("ITEM103")>
    Public Property B10Kitacmb As String = ""

    <JsonProperty("ITEM104")>
    Public Property R1_1 As String = ""

    <JsonProperty("ITEM105")>
    Public Property R1_2 As String = ""

    <JsonProperty("ITEM106")>
    Public Property R1_3 As String = ""

    <JsonProperty("ITEM107")>
    Public Property R1_4 As String = ""

    <JsonProperty("ITEM108")>
    Public Property R1_5 As String = ""

    <JsonProperty("ITEM109")>
    Public Property R1_6 As String = ""

    <JsonProperty("ITEM110")>
    Public Property R1_7 As String = ""

    <JsonProperty("ITEM111")>
    Public Property R1_8 As String = ""

    <JsonProperty("ITEM112")>
    Public Property R1_9 As String = ""

    <JsonProperty("ITEM113")>
    Public Property R1_10 As String = ""

    ''' <summary>
    ''' A free-text key beside R1_1 to R1_10. Like every property here, it has no length limit or
    ''' content check, and an explicit JSON null stores Nothing in place of the "" default.
    ''' </summary>
    <JsonProperty("ITEM114")>
    Public Property R1_10KitaText As String = ""

    <JsonProperty("ITEM115")>
    Public Property R2Hyper As String = ""

    <JsonProperty("ITEM116")>
    Public Property R2Diabetes As String = ""

    <JsonProperty("ITEM117")>
    Public Property D1 As String = ""

    <JsonProperty("ITEM118")>
    Public Property D2 As String = ""

    <JsonProperty("ITEM119")>
    Public Property D3 As String = ""

    <JsonProperty("ITEM120")>
    Public Property D4 As String = ""

    <JsonProperty("ITEM121")>
    Public Property ConcernComments As String = ""

    <JsonProperty("ITEM122")>
    Public Property YouConcern_Comments As String = ""

    <JsonProperty("ITEM123")>
    Public Property TLifestyleComments As String = ""

    <JsonProperty("ITEM124")>
    Public Property OtherComments As String = ""

    ''' <summary>
    ''' Dates are held as plain strings here, as are the ResultMethodYmd and UseofResultYmd keys
    ''' below. This class does no parsing or format check on them.
    ''' </summary>
    <JsonProperty("ITEM125")>
    Public Property GumjinYmdDate As String = ""

    <JsonProperty("ITEM126")>
    Public Property PanJengYmdDate As String = ""

    <JsonProperty("ITEM127")>
    Public Property PlaceGubun As String = ""

    <JsonProperty("ITEM128")>
    Public Property ResultMethod As String = ""

    <JsonProperty("ITEM129")>
    Public Property ResultMethodYmd As String = ""

    ''' <summary>
    ''' The license number, name and Jumin for one doctor sit in three separate keys, ITEM130 to
    ''' ITEM132, and ITEM133 to ITEM135 repeat the pattern. Nothing here keeps each group
    ''' consistent.
    ''' </summary>
    <JsonProperty("ITEM130")>
    Public Property PanJengDoctorLicenseNumber As String = ""

    <JsonProperty("ITEM131")>
    Public Property PanJengDoctorName As String = ""

    <JsonProperty("ITEM132")>
    Public Property PanJengDoctorJumin As String = ""

    <JsonProperty("ITEM133")>
    Public Property GumJinDoctorLicenseNumber As String = ""

    <JsonProperty("ITEM134")>
    Public Property GumJinDoctorName As String = ""

    <JsonProperty("ITEM135")>
    Public Property GumJinDoctorJumin As String = ""

    <JsonProperty("ITEM136")>
    Public Property UseofResult As String = ""

    <JsonProperty("ITEM137")>
    Public Property UseofResultYmd As String = ""

    ''' <summary>
    ''' Stored separately from LeftVision and RightVision, and CorrectedHearing likewise from the
    ''' hearing keys. Setting one does not affect the others.
    ''' </summary>
    <JsonProperty("ITEM138")>
    Public Property CorrectedVision As String = ""

    <JsonProperty("ITEM139")>
    Public Property CorrectedHearing As String = ""

    <JsonProperty("ITEM140")>
    Public Property JangaepYeon As String = ""

    ''' <summary>
    ''' Continues the numbering after ITEM141 used above, so keys up to ITEM143 are all taken. A
    ''' further field would start at an unused key beyond them.
    ''' </summary>
    <JsonProperty("ITEM142")>
    Public Property Space142 As String = ""

    ''' <summary>
    ''' Despite its name, End143 has no special role in serialization. It is written and read like
    ''' every other property, and ITEM143 is simply the highest key this class declares.
    ''' </summary>
    <JsonProperty("ITEM143")>
    Public Property End143 As String = ""
    End Class
