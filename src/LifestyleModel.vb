''' <summary>
''' Holds one flat record of 236 text values and gives each a fixed Newtonsoft.Json key, ITEM0
''' through ITEM235, so Newtonsoft's serializer can write the record to a JSON object or read it
''' back. The class has no methods and no logic: every member is a String auto-property that starts
''' as "", and its JSON key comes only from its JsonProperty attribute, never from its VB name. The
''' number in each key equals the property's position counting from zero, so declaration order and
''' attribute numbers move together. Deserializing an object that lacks some keys leaves those
''' properties at "".
''' </summary>
Public Class LifestyleModel
    ''' <summary>
    ''' Only this attribute sets the JSON key. Renaming the VB property leaves the wire format
    ''' alone, while editing the string changes which JSON field binds here. Keys must stay
    ''' distinct, because Newtonsoft refuses to build a contract for a type where two members claim
    ''' the same name.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM0")>
    Public Property FileType As String = ""
    ''' <summary>
    ''' Key ITEM1 belongs to Yyyy, so a JSON field called ITEM1 lands here, not on the later
    ''' property named Item1. Property names carry no key information, so look a field up by its
    ''' attribute.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM1")>
    Public Property Yyyy As String = ""
    ''' <summary>
    ''' Jumin, like every member, is plain text. No length, format or check is applied, so whatever
    ''' string the JSON carries is kept as is, and a JSON null makes the value Nothing rather than
    ''' "".
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM2")>
    Public Property Jumin As String = ""
    ''' <summary>
    ''' With Newtonsoft's default settings, serializing a fresh instance writes all 236 keys, each
    ''' with "", because default-valued members are included. A member set to Nothing is written as
    ''' null.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM3")>
    Public Property Jungno As String = ""
    ''' <summary>
    ''' Sk_Item1 to Sk_Item8 take the consecutive keys ITEM4 to ITEM11, so the key of Sk_ItemK is
    ''' ITEM(K + 3); for example, Sk_Item5 is ITEM8. Inserting a property inside this run needs
    ''' either an out-of-sequence key or a renumbering of every later key. Renumbering stops JSON
    ''' already produced with the old keys from binding correctly.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM4")>
    Public Property Sk_Item1 As String = ""
    ''' <summary>
    ''' Deserializing {"ITEM5":"2"} sets Sk_Item2 to "2" and leaves the other 235 properties at "",
    ''' since Newtonsoft assigns only members whose keys appear. Under default settings, keys not
    ''' declared here, such as ITEM236, are ignored.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM5")>
    Public Property Sk_Item2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM6")>
    Public Property Sk_Item3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM7")>
    Public Property Sk_Item4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM8")>
    Public Property Sk_Item5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM9")>
    Public Property Sk_Item6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM10")>
    Public Property Sk_Item7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM11")>
    Public Property Sk_Item8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM12")>
    Public Property Sk_Evaluation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM13")>
    Public Property Sk_Nicdep As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM14")>
    Public Property Sk_Presc As String = ""
    ''' <summary>
    ''' Sk_Score at ITEM15 closes the Sk_ run that began at ITEM4. Like the other score-named fields
    ''' it is a String, so a caller wanting a number must parse it, and Integer.Parse throws on the
    ''' default "".
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM15")>
    Public Property Sk_Score As String = ""
    ''' <summary>
    ''' The Ac_ run spans ITEM16 to ITEM29. Its second item is split into Ac_Item2_1 and Ac_Item2_2,
    ''' which shifts every later key, so Ac_Item3 is ITEM19, not ITEM18. Within this run the key
    ''' cannot be worked out from the item number alone.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM16")>
    Public Property Ac_Item1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM17")>
    Public Property Ac_Item2_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM18")>
    Public Property Ac_Item2_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM19")>
    Public Property Ac_Item3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM20")>
    Public Property Ac_Item4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM21")>
    Public Property Ac_Item5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM22")>
    Public Property Ac_Item6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM23")>
    Public Property Ac_Item7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM24")>
    Public Property Ac_Item8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM25")>
    Public Property Ac_Item9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM26")>
    Public Property Ac_Item10 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM27")>
    Public Property Ac_Evaluation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM28")>
    Public Property Ac_Presc As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM29")>
    Public Property Ac_Score As String = ""
    ''' <summary>
    ''' The Ex_ run, ITEM30 through ITEM64, is the longest prefix group at 35 keys. Suffixes such as
    ''' Day, Time and Min split one item into several fields with their own keys. For example,
    ''' Ex_Item1_3Time and Ex_Item1_3Min are ITEM32 and ITEM33 and are stored separately, with no
    ''' combined value.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM30")>
    Public Property Ex_Item1_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM31")>
    Public Property Ex_Item1_2Day As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM32")>
    Public Property Ex_Item1_3Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM33")>
    Public Property Ex_Item1_3Min As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM34")>
    Public Property Ex_Item1_4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM35")>
    Public Property Ex_Item1_5Day As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM36")>
    Public Property Ex_Item1_6Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM37")>
    Public Property Ex_Item1_6Min As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM38")>
    Public Property Ex_Item2_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM39")>
    Public Property Ex_Item2_2Day As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM40")>
    Public Property Ex_Item2_3Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM41")>
    Public Property Ex_Item2_3Min As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM42")>
    Public Property Ex_Item3_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM43")>
    Public Property Ex_Item3_2Day As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM44")>
    Public Property Ex_Item3_3Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM45")>
    Public Property Ex_Item3_3Min As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM46")>
    Public Property Ex_Item3_4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM47")>
    Public Property Ex_Item3_5Day As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM48")>
    Public Property Ex_Item3_6Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM49")>
    Public Property Ex_Item3_6Min As String = ""
    ''' <summary>
    ''' Time and Min fields are independent strings. Nothing here checks their range or keeps a pair
    ''' consistent, so a value like "90" in a Min field is stored unchanged.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM50")>
    Public Property Ex_Item4_1Time As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM51")>
    Public Property Ex_Item4_1Min As String = ""
    ''' <summary>
    ''' From Ex_Item5 at ITEM52 the Ex_ items are single fields again, one key each up to Ex_Item12
    ''' at ITEM59. In this stretch the key is ITEM(K + 47); for example, Ex_Item9 is ITEM56.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM52")>
    Public Property Ex_Item5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM53")>
    Public Property Ex_Item6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM54")>
    Public Property Ex_Item7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM55")>
    Public Property Ex_Item8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM56")>
    Public Property Ex_Item9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM57")>
    Public Property Ex_Item10 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM58")>
    Public Property Ex_Item11 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM59")>
    Public Property Ex_Item12 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM60")>
    Public Property Ex_Evaluation As String = ""
    ''' <summary>
    ''' After Ex_Evaluation, the prescription is split across three strings for kind, time and
    ''' count, at ITEM61 to ITEM63, before Ex_Score at ITEM64. The class does not require all three
    ''' to be filled together.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM61")>
    Public Property Ex_PrescKind As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM62")>
    Public Property Ex_PrescTime As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM63")>
    Public Property Ex_PrescCount As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM64")>
    Public Property Ex_Score As String = ""
    ''' <summary>
    ''' The Nu_ run covers ITEM65 to ITEM86, 22 keys. It holds eleven numbered items, Nu_Evaluation
    ''' at ITEM76, then the Advice, Restraint and GoodHabits families, whose numbers restart at 1,
    ''' so Nu_Advice1 is ITEM77 and Nu_Restraint1 is ITEM80. Nu_Linkage and Nu_Score come last.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM65")>
    Public Property Nu_Item1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM66")>
    Public Property Nu_Item2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM67")>
    Public Property Nu_Item3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM68")>
    Public Property Nu_Item4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM69")>
    Public Property Nu_Item5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM70")>
    Public Property Nu_Item6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM71")>
    Public Property Nu_Item7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM72")>
    Public Property Nu_Item8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM73")>
    Public Property Nu_Item9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM74")>
    Public Property Nu_Item10 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM75")>
    Public Property Nu_Item11 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM76")>
    Public Property Nu_Evaluation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM77")>
    Public Property Nu_Advice1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM78")>
    Public Property Nu_Advice2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM79")>
    Public Property Nu_Advice3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM80")>
    Public Property Nu_Restraint1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM81")>
    Public Property Nu_Restraint2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM82")>
    Public Property Nu_Restraint3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM83")>
    Public Property Nu_GoodHabits1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM84")>
    Public Property Nu_GoodHabits2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM85")>
    Public Property Nu_Linkage As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM86")>
    Public Property Nu_Score As String = ""
    ''' <summary>
    ''' Ow_ is the last prefixed run, ITEM87 to ITEM97. Unlike the others it has no score field and
    ''' ends instead with seven Ow_Prescription fields at ITEM91 to ITEM97.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM87")>
    Public Property Ow_Item1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM88")>
    Public Property Ow_Item2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM89")>
    Public Property Ow_Item3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM90")>
    Public Property Ow_Evaluation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM91")>
    Public Property Ow_Prescription1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM92")>
    Public Property Ow_Prescription2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM93")>
    Public Property Ow_Prescription3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM94")>
    Public Property Ow_Prescription4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM95")>
    Public Property Ow_Prescription5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM96")>
    Public Property Ow_Prescription6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM97")>
    Public Property Ow_Prescription7 As String = ""
    ''' <summary>
    ''' From ITEM98 the properties carry no prefix. Names ending in Ymd hold text only, because the
    ''' class neither parses nor formats them, so any text the JSON supplies survives a round trip
    ''' unchanged, and an absent key gives "".
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM98")>
    Public Property GumJinYmd As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM99")>
    Public Property PanjeungYmd As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM100")>
    Public Property GumJinPlace As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM101")>
    Public Property ResultsMethod As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM102")>
    Public Property ResultsYmd As String = ""
    ''' <summary>
    ''' The three GumJinDoctor fields at ITEM103 to ITEM105 are independent strings. Nothing links
    ''' the name to the license number or requires both to be present.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM103")>
    Public Property GumJinDoctorLicenseNumber As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM104")>
    Public Property GumJinDoctorName As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM105")>
    Public Property GumJinDoctorJumin As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM106")>
    Public Property LifeStyleDoctorName As String = ""
    ''' <summary>
    ''' SkStatus at ITEM107 opens a second group whose names echo the Sk_ run. The two groups share
    ''' no keys, and the class never copies or reconciles values between them, so setting an Sk_
    ''' field does not change anything here.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM107")>
    Public Property SkStatus As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM108")>
    Public Property Smoking As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM109")>
    Public Property NicotineDependence As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM110")>
    Public Property SmokingCessationPlan As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM111")>
    Public Property CounselingAndEducation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM112")>
    Public Property MedicationPrescription As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM113")>
    Public Property NicotineReplacementTherapy As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM114")>
    Public Property Bupropion As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM115")>
    Public Property Varenicline As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM116")>
    Public Property SmokingProgram As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM117")>
    Public Property SmokingDocument As String = ""
    ''' <summary>
    ''' A flag-like field and its free-text companion sit on adjacent keys, ITEM118 and ITEM119.
    ''' They are paired only by position, and the class does not clear the text when the flag is "".
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM118")>
    Public Property SkOther4_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM119")>
    Public Property OtherText4_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM120")>
    Public Property SufficientWater As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM121")>
    Public Property Snack As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM122")>
    Public Property BathShower As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM123")>
    Public Property Meditation As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM124")>
    Public Property Walking5_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM125")>
    Public Property Other5_6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM126")>
    Public Property OtherText5_6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM127")>
    Public Property OtherText3 As String = ""
    ''' <summary>
    ''' AcStatus and AcScore at ITEM128 and ITEM129 are separate from Ac_Score at ITEM29. The VB
    ''' names AcScore and Ac_Score differ only by an underscore, so binding the wrong one in calling
    ''' code still compiles.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM128")>
    Public Property AcStatus As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM129")>
    Public Property AcScore As String = ""
    ''' <summary>
    ''' AcDisease1 to AcDisease8 take ITEM130 to ITEM137, so the key is ITEM(K + 129). The free text
    ''' for the eighth sits right after it as Disease8Text at ITEM138.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM130")>
    Public Property AcDisease1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM131")>
    Public Property AcDisease2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM132")>
    Public Property AcDisease3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM133")>
    Public Property AcDisease4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM134")>
    Public Property AcDisease5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM135")>
    Public Property AcDisease6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM136")>
    Public Property AcDisease7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM137")>
    Public Property AcDisease8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM138")>
    Public Property Disease8Text As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM139")>
    Public Property AlcoholState As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM140")>
    Public Property Rx2_1 As String = ""
    ''' <summary>
    ''' Rx2_2_1 and the fields after it use nested-looking names, but their keys simply continue
    ''' from ITEM141 to ITEM145. The JSON stays one flat object, and nothing groups these fields in
    ''' code.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM141")>
    Public Property Rx2_2_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM142")>
    Public Property Rx2_2_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM143")>
    Public Property Rx2_2_3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM144")>
    Public Property Rx2_3_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM145")>
    Public Property Rx2_3_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM146")>
    Public Property Rx3Other As String = ""
    ''' <summary>
    ''' ExStatus at ITEM147 starts an exercise-named group that shares no keys with the Ex_ run at
    ''' ITEM30 to ITEM64.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM147")>
    Public Property ExStatus As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM148")>
    Public Property ExerciseLevel As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM149")>
    Public Property FastWalking As String = ""
    ''' <summary>
    ''' Each named activity, from FastWalking at ITEM149 to StrengthTraining at ITEM158, has its own
    ''' key, so any number of them can be set at once. The class keeps no list or count of which are
    ''' set.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM150")>
    Public Property Walking As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM151")>
    Public Property Climbing As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM152")>
    Public Property Swimming As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM153")>
    Public Property AquaticExercise As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM154")>
    Public Property Cycling As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM155")>
    Public Property Aerobics As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM156")>
    Public Property Dance As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM157")>
    Public Property Yoga As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM158")>
    Public Property StrengthTraining As String = ""
    ''' <summary>
    ''' Other, at ITEM159, is a plain property despite its generic name. It is unrelated to Other5_6
    ''' at ITEM125 and OtherKita at ITEM201, and its text companion is OtherText2_11 at ITEM160.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM159")>
    Public Property Other As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM160")>
    Public Property OtherText2_11 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM161")>
    Public Property ExerciseTime As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM162")>
    Public Property ExerciseTimeText As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM163")>
    Public Property ExerciseFrequency As String = ""
    ''' <summary>
    ''' The eleven fields from ObesityOverweight at ITEM164 to Depression at ITEM174 share no keys
    ''' with AcDisease1 to AcDisease8 or Disease1 to Disease10. Each group is written and read
    ''' independently.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM164")>
    Public Property ObesityOverweight As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM165")>
    Public Property Stress As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM166")>
    Public Property Hypertension As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM167")>
    Public Property Diabetes As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM168")>
    Public Property HeartDisease As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM169")>
    Public Property Stroke As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM170")>
    Public Property Dyslipidemia As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM171")>
    Public Property Osteoporosis As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM172")>
    Public Property JointPainBackPain As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM173")>
    Public Property Falls As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM174")>
    Public Property Depression As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM175")>
    Public Property OtherKita3_12 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM176")>
    Public Property OtherText3_12 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM177")>
    Public Property OtherText4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM178")>
    Public Property NuStatus As String = ""
    ''' <summary>
    ''' Item2_1 to Item2_10 run from ITEM180 to ITEM189, so Item2_K is ITEM(K + 179). For example,
    ''' Item2_4 is ITEM183, while Item1 just above it is ITEM179.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM179")>
    Public Property Item1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM180")>
    Public Property Item2_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM181")>
    Public Property Item2_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM182")>
    Public Property Item2_3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM183")>
    Public Property Item2_4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM184")>
    Public Property Item2_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM185")>
    Public Property Item2_6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM186")>
    Public Property Item2_7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM187")>
    Public Property Item2_8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM188")>
    Public Property Item2_9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM189")>
    Public Property Item2_10 As String = ""
    ''' <summary>
    ''' Disease1 to Disease10 take ITEM190 to ITEM199, so DiseaseK is ITEM(K + 189). Disease10kita
    ''' and OtherKita follow at ITEM200 and ITEM201.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM190")>
    Public Property Disease1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM191")>
    Public Property Disease2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM192")>
    Public Property Disease3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM193")>
    Public Property Disease4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM194")>
    Public Property Disease5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM195")>
    Public Property Disease6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM196")>
    Public Property Disease7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM197")>
    Public Property Disease8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM198")>
    Public Property Disease9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM199")>
    Public Property Disease10 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM200")>
    Public Property Disease10kita As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM201")>
    Public Property OtherKita As String = ""
    ''' <summary>
    ''' OwStatus at ITEM202 opens the final group, followed by Rx1 to Rx3 at ITEM203 to ITEM205.
    ''' These are distinct from the Ow_Prescription fields at ITEM91 to ITEM97.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM202")>
    Public Property OwStatus As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM203")>
    Public Property Rx1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM204")>
    Public Property Rx2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM205")>
    Public Property Rx3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM206")>
    Public Property Rx4Status As String = ""
    ''' <summary>
    ''' Rx4pLow, Rx4kgGoal, Rx4Month and Rx4kgLoss hold numeric-sounding values as text, and the
    ''' class computes nothing from them. A goal and a loss that disagree are both stored as given,
    ''' and arithmetic on them must first parse the strings.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM207")>
    Public Property Rx4pLow As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM208")>
    Public Property Rx4kgGoal As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM209")>
    Public Property Rx4Month As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM210")>
    Public Property Rx4kgLoss As String = ""
    ''' <summary>
    ''' Rx5_1 to Rx5_9 take ITEM211 to ITEM219, so Rx5_K is ITEM(K + 210). Their text companion is
    ''' Rx5_9kita at ITEM220.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM211")>
    Public Property Rx5_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM212")>
    Public Property Rx5_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM213")>
    Public Property Rx5_3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM214")>
    Public Property Rx5_4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM215")>
    Public Property Rx5_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM216")>
    Public Property Rx5_6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM217")>
    Public Property Rx5_7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM218")>
    Public Property Rx5_8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM219")>
    Public Property Rx5_9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM220")>
    Public Property Rx5_9kita As String = ""
    ''' <summary>
    ''' Rx6_1 to Rx6_11 take ITEM221 to ITEM231, so Rx6_K is ITEM(K + 220); for example, Rx6_11 is
    ''' ITEM231. Its text companion is Rx6_11kita at ITEM232.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM221")>
    Public Property Rx6_1 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM222")>
    Public Property Rx6_2 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM223")>
    Public Property Rx6_3 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM224")>
    Public Property Rx6_4 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM225")>
    Public Property Rx6_5 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM226")>
    Public Property Rx6_6 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM227")>
    Public Property Rx6_7 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM228")>
    Public Property Rx6_8 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM229")>
    Public Property Rx6_9 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM230")>
    Public Property Rx6_10 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM231")>
    Public Property Rx6_11 As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM232")>
    Public Property Rx6_11kita As String = ""
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM233")>
    Public Property Rx7kita As String = ""
    ''' <summary>
    ''' SPACE234 is an ordinary String property, written and read under ITEM234 like any other
    ''' member. Its name repeats its own key number.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM234")>
    Public Property SPACE234 As String = ""
    ''' <summary>
    ''' End235 takes the final key, ITEM235. A property appended after it would take ITEM236 to keep
    ''' each key's number equal to its zero-based position, while reusing or skipping a number would
    ''' break that rule.
    ''' </summary>
    <Newtonsoft.Json.JsonPropertyAttribute("ITEM235")>
    Public Property End235 As String = ""
End Class
