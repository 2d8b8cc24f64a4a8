''' <summary>
''' Holds one cancer-screening questionnaire record as a flat set of string fields that
''' Newtonsoft.Json reads and writes under the keys ITEM0 through ITEM106 instead of the property
''' names. Every property is a String with an initial value, so a new instance, or a JSON object
''' that leaves out a key, still yields "" rather than Nothing. Space is the one exception that
''' starts as a single blank, and EndMark the one that starts as "E". The ITEM number, not the
''' property name, links each value to the other side of the serialization, so keep that numbering
''' intact when adding, removing or reordering properties. Answers stay raw strings, and the class
''' does no parsing, validation or range checking of its own.
''' </summary>
Public Class CancerQuestionModel


    ''' <summary>
    ''' ITEM0 starts a numbering that runs upward with no gaps to ITEM106. Inserting a property in
    ''' the middle means renumbering every key after it, or taking a number past ITEM106.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM0")>
    Public Property FileType() As String = "" '파일타입

    ''' <summary>
    ''' The "" initializers only cover keys that are absent. Under Newtonsoft's default settings an
    ''' explicit JSON null under a key replaces the default with Nothing, so readers cannot assume
    ''' any property is non-null after deserialization.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM1")>
    Public Property Yyyy() As String = "" '검진년도

    ''' <summary>
    ''' Stored as a plain String with no format check or masking, so whatever text arrives under
    ''' ITEM2 is written back out unchanged.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM2")>
    Public Property Jumin() As String = "" '주민번호

    <Newtonsoft.Json.JsonProperty("ITEM3")>
    Public Property Jungno() As String = "" '개인 식별기호

    ''' <summary>
    ''' ITEM4 to ITEM6 and ITEM7 to ITEM9 each split a phone number into three separate strings.
    ''' Joining the parts, and adding any separator, is left to the caller.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM4")>
    Public Property PhoneAreaCode() As String = "" '휴대전화지역번호

    <Newtonsoft.Json.JsonProperty("ITEM5")>
    Public Property PhoneCountryCode() As String = "" '휴대전화국번

    <Newtonsoft.Json.JsonProperty("ITEM6")>
    Public Property PhoneNumber() As String = "" '휴대전화번호

    <Newtonsoft.Json.JsonProperty("ITEM7")>
    Public Property MobileAreaCode() As String = "" '전화번호지역번호

    <Newtonsoft.Json.JsonProperty("ITEM8")>
    Public Property MobileCountryCode() As String = "" '전화번호국번

    <Newtonsoft.Json.JsonProperty("ITEM9")>
    Public Property MobileNumber() As String = "" '전화번호

    <Newtonsoft.Json.JsonProperty("ITEM10")>
    Public Property Email() As String = "" '전자우편

    <Newtonsoft.Json.JsonProperty("ITEM11")>
    Public Property ResultMethod() As String = "" '결과통보수단

    ''' <summary>
    ''' Sel1/Sel1Text and Sel2/Sel2Text pair a coded answer with a free-text companion on
    ''' consecutive keys. Nothing here ties the text to the code, so either may be filled alone.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM12")>
    Public Property Sel1() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM13")>
    Public Property Sel1Text() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM14")>
    Public Property Sel2() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM15")>
    Public Property Sel2Text() As String = "" '질문
#Region "가족력"
    ''' <summary>
    ''' Each named cancer group below takes six consecutive keys: a group-level value, then me,
    ''' parents, brothers, sisters and children. Group n, counting GC as 0, therefore starts at
    ''' ITEM16 + 6n, for example BC at 22, CRC at 28 and LC at 16 + 6*5 = 46.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM16")>
    Public Property Sel3_GC() As String = "" '가족력/위장
    <Newtonsoft.Json.JsonProperty("ITEM17")>
    Public Property Sel3_GC_Me() As String = "" '가족력/위장-본인
    <Newtonsoft.Json.JsonProperty("ITEM18")>
    Public Property Sel3_GC_Parents() As String = "" '가족력/위장-부모
    <Newtonsoft.Json.JsonProperty("ITEM19")>
    Public Property Sel3_GC_Bro() As String = "" '가족력/위장-형제
    <Newtonsoft.Json.JsonProperty("ITEM20")>
    Public Property Sel3_GC_Sis() As String = "" '가족력/위장-자매
    <Newtonsoft.Json.JsonProperty("ITEM21")>
    Public Property Sel3_GC_Kids() As String = "" '가족력/위장-자식

    <Newtonsoft.Json.JsonProperty("ITEM22")>
    Public Property Sel3_BC() As String = "" '가족력/유방
    <Newtonsoft.Json.JsonProperty("ITEM23")>
    Public Property Sel3_BC_Me() As String = "" '가족력/유방-본인
    <Newtonsoft.Json.JsonProperty("ITEM24")>
    Public Property Sel3_BC_Parents() As String = "" '가족력/유방-부모
    <Newtonsoft.Json.JsonProperty("ITEM25")>
    Public Property Sel3_BC_Bro() As String = "" '가족력/유방-형제
    <Newtonsoft.Json.JsonProperty("ITEM26")>
    Public Property Sel3_BC_Sis() As String = "" '가족력/유방-자매
    <Newtonsoft.Json.JsonProperty("ITEM27")>
    Public Property Sel3_BC_Kids() As String = "" '가족력/유방-자식

    <Newtonsoft.Json.JsonProperty("ITEM28")>
    Public Property Sel3_CRC() As String = "" '가족력/대장
    <Newtonsoft.Json.JsonProperty("ITEM29")>
    Public Property Sel3_CRC_Me() As String = "" '가족력/대장-본인
    <Newtonsoft.Json.JsonProperty("ITEM30")>
    Public Property Sel3_CRC_Parents() As String = "" '가족력/대장-부모
    <Newtonsoft.Json.JsonProperty("ITEM31")>
    Public Property Sel3_CRC_Bro() As String = "" '가족력/대장-형제
    <Newtonsoft.Json.JsonProperty("ITEM32")>
    Public Property Sel3_CRC_Sis() As String = "" '가족력/대장-자매
    <Newtonsoft.Json.JsonProperty("ITEM33")>
    Public Property Sel3_CRC_Kids() As String = "" '가족력/대장-자식

    <Newtonsoft.Json.JsonProperty("ITEM34")>
    Public Property Sel3_CC() As String = "" '가족력/자궁경부
    <Newtonsoft.Json.JsonProperty("ITEM35")>
    Public Property Sel3_CC_Me() As String = "" '가족력/자궁경부-본인
    <Newtonsoft.Json.JsonProperty("ITEM36")>
    Public Property Sel3_CC_Parents() As String = "" '가족력/자궁경부-부모
    <Newtonsoft.Json.JsonProperty("ITEM37")>
    Public Property Sel3_CC_Bro() As String = "" '가족력/자궁경부-형제
    <Newtonsoft.Json.JsonProperty("ITEM38")>
    Public Property Sel3_CC_Sis() As String = "" '가족력/자궁경부-자매
    <Newtonsoft.Json.JsonProperty("ITEM39")>
    Public Property Sel3_CC_Kids() As String = "" '가족력/자궁경부-자식

    <Newtonsoft.Json.JsonProperty("ITEM40")>
    Public Property Sel3_HCC() As String = "" '가족력/간암
    <Newtonsoft.Json.JsonProperty("ITEM41")>
    Public Property Sel3_HCC_Me() As String = "" '가족력/간암-본인
    <Newtonsoft.Json.JsonProperty("ITEM42")>
    Public Property Sel3_HCC_Parents() As String = "" '가족력/간암-부모
    <Newtonsoft.Json.JsonProperty("ITEM43")>
    Public Property Sel3_HCC_Bro() As String = "" '가족력/간암-형제
    <Newtonsoft.Json.JsonProperty("ITEM44")>
    Public Property Sel3_HCC_Sis() As String = "" '가족력/간암-자매
    <Newtonsoft.Json.JsonProperty("ITEM45")>
    Public Property Sel3_HCC_Kids() As String = "" '가족력/간암-자식

    <Newtonsoft.Json.JsonProperty("ITEM46")>
    Public Property Sel3_LC() As String = "" '가족력/폐암
    <Newtonsoft.Json.JsonProperty("ITEM47")>
    Public Property Sel3_LC_Me() As String = "" '가족력/폐암-본인
    <Newtonsoft.Json.JsonProperty("ITEM48")>
    Public Property Sel3_LC_Parents() As String = "" '가족력/폐암-부모
    <Newtonsoft.Json.JsonProperty("ITEM49")>
    Public Property Sel3_LC_Bro() As String = "" '가족력/폐암-형제
    <Newtonsoft.Json.JsonProperty("ITEM50")>
    Public Property Sel3_LC_Sis() As String = "" '가족력/폐암-자매
    <Newtonsoft.Json.JsonProperty("ITEM51")>
    Public Property Sel3_LC_Kids() As String = "" '가족력/폐암-자식

    ''' <summary>
    ''' This group breaks the six-key pattern. Sel3_Otherkind at ITEM53 sits right after the group
    ''' value, so the group spans seven keys, ITEM52 to ITEM58. Me lands at start + 2 instead of
    ''' start + 1 as in the groups above.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM52")>
    Public Property Sel3_Other() As String = "" '기타'
    <Newtonsoft.Json.JsonProperty("ITEM53")>
    Public Property Sel3_Otherkind() As String = "" '구분'
    <Newtonsoft.Json.JsonProperty("ITEM54")>
    Public Property Sel3_Other_Me() As String = "" ' 기타-질병
    <Newtonsoft.Json.JsonProperty("ITEM55")>
    Public Property Sel3_Other_Parents() As String = "" '기타-부모
    <Newtonsoft.Json.JsonProperty("ITEM56")>
    Public Property Sel3_Other_Bro() As String = "" '기타-형제
    <Newtonsoft.Json.JsonProperty("ITEM57")>
    Public Property Sel3_Other_Sis() As String = "" '기타-자매
    <Newtonsoft.Json.JsonProperty("ITEM58")>
    Public Property Sel3_Other_Kids() As String = "" '기타-자식

#End Region

    ''' <summary>
    ''' Sel4_1 to Sel4_8 together with ColonXray fill ITEM59 to ITEM67, one string each.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM59")>
    Public Property Sel4_1() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM60")>
    Public Property Sel4_2() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM61")>
    Public Property Sel4_3() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM62")>
    Public Property Sel4_4() As String = "" '질문

    ''' <summary>
    ''' ColonXray takes ITEM63, between Sel4_4 (ITEM62) and Sel4_5 (ITEM64). The Sel4 suffixes are
    ''' therefore no guide to key order; the serializer goes only by the ITEM number.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM63")>
    Public Property ColonXray() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM64")>
    Public Property Sel4_5() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM65")>
    Public Property Sel4_6() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM66")>
    Public Property Sel4_7() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM67")>
    Public Property Sel4_8() As String = "" '질문

    ''' <summary>
    ''' Sel5 through Sel8 each pair a header answer with a run of _Chk fields on the keys that
    ''' follow. Sel5, for example, sits at ITEM68 with checks ITEM69 to ITEM73. Nothing here forces
    ''' the checks to be empty when the header answer is.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM68")>
    Public Property Sel5() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM69")>
    Public Property Sel5_1_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM70")>
    Public Property Sel5_2_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM71")>
    Public Property Sel5_3_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM72")>
    Public Property Sel5_4_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM73")>
    Public Property Sel5_5_Chk() As String = "" '질문

    ''' <summary>
    ''' Same shape as Sel5, shifted by six: the header is at ITEM74 and five checks run through
    ''' ITEM79.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM74")>
    Public Property Sel6() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM75")>
    Public Property Sel6_1_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM76")>
    Public Property Sel6_2_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM77")>
    Public Property Sel6_3_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM78")>
    Public Property Sel6_4_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM79")>
    Public Property Sel6_5_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM80")>
    Public Property Sel7() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM81")>
    Public Property Sel7_1_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM82")>
    Public Property Sel7_2_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM83")>
    Public Property Sel7_3_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM84")>
    Public Property Sel7_4_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM85")>
    Public Property Sel7_5_Chk() As String = "" '질문

    ''' <summary>
    ''' Sel8 carries six checks instead of five, so its block spans seven keys, ITEM86 to ITEM92,
    ''' and everything after it starts at ITEM93.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM86")>
    Public Property Sel8() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM87")>
    Public Property Sel8_1_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM88")>
    Public Property Sel8_2_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM89")>
    Public Property Sel8_3_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM90")>
    Public Property Sel8_4_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM91")>
    Public Property Sel8_5_Chk() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM92")>
    Public Property Sel8_6_Chk() As String = "" '질문

    ''' <summary>
    ''' Sel9 and Sel10 each keep an age next to the answer (ITEM94, ITEM96), stored as text with no
    ''' numeric conversion or range check. An age that is never set serializes as "".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM93")>
    Public Property Sel9() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM94")>
    Public Property Sel9_Age() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM95")>
    Public Property Sel10() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM96")>
    Public Property Sel10_Age() As String = "" '질문

    ''' <summary>
    ''' Sel11 to Sel15 are single answers with no companion fields, on ITEM97 to ITEM101.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM97")>
    Public Property Sel11() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM98")>
    Public Property Sel12() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM99")>
    Public Property Sel13() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM100")>
    Public Property Sel14() As String = "" '질문

    <Newtonsoft.Json.JsonProperty("ITEM101")>
    Public Property Sel15() As String = "" '질문

    ''' <summary>
    ''' The address is split across ITEM102 to ITEM104 into postal code, base address and detail.
    ''' The three parts are stored independently and are not checked against each other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM102")>
    Public Property Post() As String = "" '우편번호

    <Newtonsoft.Json.JsonProperty("ITEM103")>
    Public Property Address() As String = "" '우편번호주소

    <Newtonsoft.Json.JsonProperty("ITEM104")>
    Public Property DetailedAddress() As String = "" '상세주소

    ''' <summary>
    ''' Unlike the other fields, Space defaults to a single blank rather than "". A record that
    ''' never sets it still serializes ITEM105 as " ", and JSON that omits ITEM105 leaves it that
    ''' way.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM105")>
    Public Property Space() As String = " " '구분 ' '

    ''' <summary>
    ''' EndMark closes the key range at ITEM106 and defaults to "E". A new instance therefore writes
    ''' that value unless it is overwritten, and deserializing JSON without ITEM106 also leaves it
    ''' as "E".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM106")>
    Public Property EndMark() As String = "E" '마크

End Class
