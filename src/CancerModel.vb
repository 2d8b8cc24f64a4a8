''' <summary>
''' Flat record for one person. Every field is a String auto-property keyed by a fixed "ITEMn" JSON
''' name, and no property validates, trims or pads its value. The widths, code lists and ranges in
''' the trailing comments describe the submission layout; they are not checks, and a value outside
''' them is serialized unchanged. The order of properties in this file is not key order: keys 605 to
''' 635 sit beside the fields they belong with, so find a field by its attribute, not by its
''' position. Key names must stay unique, because Json.NET refuses a type on which two members map
''' to the same name. When reading, Json.NET matches by name, ignores keys that have no property,
''' and leaves a property at its default when its key is absent. Every default is "" except ITEM636
''' and ITEM637, so a fresh instance writes each field as an empty string. A property set to
''' Nothing, or read from a JSON null, is written back as null instead.
''' </summary>
Public Class CancerModel
    ''' <summary>
    ''' ITEM0 to ITEM3 identify the record. ITEM4 to ITEM9 each share a name with one section below
    ''' (Wi, DaeJang, Gan, Yubang, Womb, Pye), in the order those sections appear.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM0")>
    Public Property FileType As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM1")>
    Public Property Yyyy As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM2")>
    Public Property Jumin As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM3")>
    Public Property Jungno As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM4")>
    Public Property Wi As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM5")>
    Public Property DaeJang As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM6")>
    Public Property Gan As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM7")>
    Public Property Yubang As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM8")>
    Public Property Womb As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM9")>
    Public Property Pye As String = ""

    ' 공통내역입니다.
    <Newtonsoft.Json.JsonProperty("ITEM10")>
    Public Property BogeonGiho As String = ""    '보건기호	숫자	1	ip2	없음	없음	-	불가	013	활성	20171106
    ''' <summary>
    ''' The codes are two digits, "00" to "04". They are kept as a String so that "01" goes out with
    ''' its leading zero; an Integer property would serialize it as 1. The same holds for every
    ''' "00"/"01" judgment-type field below.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM11")>
    Public Property WiMethod As String = ""  '위촬영방법	문자	1	ip5	00: 실시안함  01:상부위장관 조영검사  02:상부위장관 내시경검사 03: 상부위장관 조영 및 내시경검사 04: 점막절제술	-		불가	014	활성	20171106
    ''' <summary>
    ''' ITEM629 is numbered far above its neighbours but is declared with the contrast-exam fields.
    ''' The attribute, not the line position, decides which key a value is written under.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM629")>
    Public Property JoyeongPanDock As String = ""

    ''' <summary>
    ''' Contrast findings come in three groups of nine consecutive keys. Each group has a header,
    ''' seven position flags, and a 50-character name for the _7 "other" flag. Group n's header is
    ''' ITEM12 + 9(n-1), and sub-field k is header + k. For example, JoyeongSogyeon2_3 = 21 + 3 =
    ''' ITEM24, and JoyeongSogyeon3_8 = 30 + 8 = ITEM38.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM12")>
    Public Property JoyeongSogyeon1 As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM13")>
    Public Property JoyeongSogyeon1_1 As String = ""    ' 조영검사병변의위치있음상	    문자	1	cd1	0 : 해당없음 1 : 있음 -	 없음	불가	062	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM14")>
    Public Property JoyeongSogyeon1_2 As String = ""    ' 조영검사병변의위치있음중	    문자	1	cd1	0 : 해당없음 1 : 있음 -	 없음	불가	063	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM15")>
    Public Property JoyeongSogyeon1_3 As String = ""    ' 조영검사병변의위치있음하	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	064	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM16")>
    Public Property JoyeongSogyeon1_4 As String = ""    ' 조영검사병변의위치있음식도	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	065	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM17")>
    Public Property JoyeongSogyeon1_5 As String = ""    ' 조영검사병변의위치있음좌측	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	066	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM18")>
    Public Property JoyeongSogyeon1_6 As String = ""    ' 조영검사병변의위치있음우측	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	067	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM19")>
    Public Property JoyeongSogyeon1_7 As String = ""    ' 조영검사병변의위치있음기타	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	068	활성	20170412
    ''' <summary>
    ''' The _8 name is independent of the _7 flag. Nothing here clears it when _7 is "0" or requires
    ''' it when _7 is "1", so callers must keep the pair consistent. The same applies to every
    ''' "Text" or _8 name field in the class.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM20")>
    Public Property JoyeongSogyeon1_8 As String = ""    ' 조영검사병변의위치있음기타명	문자	50	cd3	0 : 해당없음 1 : 있음  -	 없음	불가	069	활성	20170412

    ''' <summary>
    ''' This is the second contrast header, ITEM12 + 9 = ITEM21. Its eight sub-fields run from
    ''' ITEM22 to ITEM29.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM21")>
    Public Property JoyeongSogyeon2 As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM22")>
    Public Property JoyeongSogyeon2_1 As String = ""    ' 조영검사종괴음영있음상	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	070	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM23")>
    Public Property JoyeongSogyeon2_2 As String = ""    ' 조영검사종괴음영있음중	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	071	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM24")>
    Public Property JoyeongSogyeon2_3 As String = ""    ' 조영검사종괴음영있음하	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	072	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM25")>
    Public Property JoyeongSogyeon2_4 As String = ""    ' 조영검사종괴음영있음식도	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	073	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM26")>
    Public Property JoyeongSogyeon2_5 As String = ""    ' 조영검사종괴음영있음좌측	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	074	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM27")>
    Public Property JoyeongSogyeon2_6 As String = ""    ' 조영검사종괴음영있음우측	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	075	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM28")>
    Public Property JoyeongSogyeon2_7 As String = ""    ' 조영검사종괴음영있음기타	    문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	076	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM29")>
    Public Property JoyeongSogyeon2_8 As String = ""    ' 조영검사종괴음영있음기타명	문자	50	cd3	0 : 해당없음 1 : 있음  -	 없음	불가	077	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM30")>
    Public Property JoyeongSogyeon3 As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM31")>
    Public Property JoyeongSogyeon3_1 As String = ""    ' 조영검사협착있음상	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	078	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM32")>
    Public Property JoyeongSogyeon3_2 As String = ""    ' 조영검사협착있음중	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	079	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM33")>
    Public Property JoyeongSogyeon3_3 As String = ""    ' 조영검사협착있음하	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	080	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM34")>
    Public Property JoyeongSogyeon3_4 As String = ""    ' 조영검사협착있음식도	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	081	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM35")>
    Public Property JoyeongSogyeon3_5 As String = ""    ' 조영검사협착있음좌측	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	082	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM36")>
    Public Property JoyeongSogyeon3_6 As String = ""    ' 조영검사협착있음우측	        문자	1	cd1	0 : 해당없음 1 : 있음  -	 없음	불가	083	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM37")>
    Public Property JoyeongSogyeon3_7 As String = ""    ' 조영검사협착있음기타	        문자	1	cd1	0 : 해당없음 1 : 있음 - 	 없음	불가	084	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM38")>
    Public Property JoyeongSogyeon3_8 As String = ""    ' 조영검사협착있음기타명	    문자	50	cd3		 없음	불가	085	활성	20170412

    ''' <summary>
    ''' Unlike the three groups above, these eight keys have no header. The set starts directly at
    ''' ITEM39 and ends with the 50-character name at ITEM46.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM39")>
    Public Property JoyeongKita9_1 As String = ""    ' 조영검사기타있음팽대부	    문자	1	cd1			불가	086	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM40")>
    Public Property JoyeongKita9_2 As String = ""    ' 조영검사기타있음유문부	    문자	1	cd1			불가	087	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM41")>
    Public Property JoyeongKita9_3 As String = ""    ' 조영검사기타있음전정부	    문자	1	cd1			불가	088	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM42")>
    Public Property JoyeongKita9_4 As String = ""    ' 조영검사기타있음체부	        문자	1	cd1			불가	089	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM43")>
    Public Property JoyeongKita9_5 As String = ""    ' 조영검사기타있음우상부	    문자	1	cd1			불가	090	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM44")>
    Public Property JoyeongKita9_6 As String = ""    ' 조영검사기타있음괴	        문자	1	cd1			불가	091	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM45")>
    Public Property JoyeongKita9_7 As String = ""    ' 조영검사기타있음기타	        문자	1	cd1			불가	092	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM46")>
    Public Property JoyeongKita9_8 As String = ""    ' 조영검사기타있음기타명	    문자	50	ip3			불가	093	활성	20170412
    ''' <summary>
    ''' No width is listed for this free-text field, and none is enforced, so it is sent at whatever
    ''' length it is given.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM47")>
    Public Property JoyeongKitaText As String = ""    ' 조영검사기타소견	문자		ip11						활성	20180319
    ''' <summary>
    ''' Each exam keeps its own institution and exam-date keys: this pair, ITEM114/115, ITEM144/145,
    ''' ITEM192/193, ITEM267/268 and so on. Their trailing comments repeat the same spec row, so
    ''' only the key tells which exam a value belongs to.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM48")>
    Public Property JoyeongPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM49")>
    Public Property JoyeongYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM50")>
    Public Property JoyeongJoyung As String = ""    '조영대조제	문자		ip35	00: 해당없음  01:바륨 02:비이온성 조영제 03: 바륨 및 비이온성조영제		-이동	이동	015	삭제	20171026

    ''' <summary>
    ''' From here to ITEM86, the endoscopy block mirrors the contrast block key for key at +39.
    ''' ITEM12 → ITEM51, JoyeongSogyeon3_5 ITEM35 → NaesigyeongSogyeon3_5 ITEM74, and
    ''' JoyeongKitaText ITEM47 → NaesigyeongkitaText ITEM86. The mirror stops there: the fields
    ''' after ITEM86 have no contrast counterpart at that offset.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM51")>
    Public Property NaesigyeongSogyeon1 As String = ""

    ''' <summary>
    ''' Endoscopy flags are not booleans. By their listed codes they take "0", "1" or "2", and the
    ''' _7 flags also take "3", whereas the contrast flags stop at "1". Each group's code list is
    ''' split across the trailing comments of _1 to _3. A control that maps only checked or
    ''' unchecked cannot carry "2" or "3".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM52")>
    Public Property NaesigyeongSogyeon1_1 As String = ""    '내시경검사병변의위치있음상	문자	1	cd1	0 : 해당없음 1 : 있음		-	-	불가	094	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM53")>
    Public Property NaesigyeongSogyeon1_2 As String = ""    '내시경검사병변의위치있음중	문자	1	cd1	1 : 있음 	-	-	불가	095	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM54")>
    Public Property NaesigyeongSogyeon1_3 As String = ""    '내시경검사병변의위치있음하	문자	1	cd1	2 : 의증	-	-	불가	096	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM55")>
    Public Property NaesigyeongSogyeon1_4 As String = ""    '내시경검사병변의위치있음식도	문자	1	cd1	0 : 해당없음 1 : 있음   2 : 의증  -	-	불가	097	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM56")>
    Public Property NaesigyeongSogyeon1_5 As String = ""    '내시경검사병변의위치있음좌측	문자	1	cd1	0 : 해당없음 1 : 있음   2 : 의증  -	-	불가	098	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM57")>
    Public Property NaesigyeongSogyeon1_6 As String = ""    '내시경검사병변의위치있음우측	문자	1	cd1	0 : 해당없음 1 : 있음   2 : 의증	-	-	불가	099	활성	20170412
    ''' <summary>
    ''' Only the _7 flags of the endoscopy groups list "3" (ITEM58, ITEM67, ITEM76).
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM58")>
    Public Property NaesigyeongSogyeon1_7 As String = ""    '내시경검사병변의위치있음기타	문자	1	cd1	0 : 해당없음 1 : 있음  2 : 의증  3 : 방문일 과거결과 참고	-	-	불가	100	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM59")>
    Public Property NaesigyeongSogyeon1_8 As String = ""    '내시경검사병변의위치있음기타명	문자	50	cd3	-	-	-	불가	101	활성	20170412

    ''' <summary>
    ''' This header keeps the same nine-key stride as the contrast groups: ITEM51 + 9 = ITEM60, with
    ''' its _8 name at ITEM68.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM60")>
    Public Property NaesigyeongSogyeon2 As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM61")>
    Public Property NaesigyeongSogyeon2_1 As String = ""    '내시경검사종괴음영있음상	문자	1	cd1	0 : 해당없음 1 : 있음     2 : 의증-	-	불가	102	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM62")>
    Public Property NaesigyeongSogyeon2_2 As String = ""    '내시경검사종괴음영있음중	문자	1	cd1	1 : 있음 	-	-	불가	103	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM63")>
    Public Property NaesigyeongSogyeon2_3 As String = ""    '내시경검사종괴음영있음하	문자	1	cd1	2 : 의증  	-	-	불가	104	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM64")>
    Public Property NaesigyeongSogyeon2_4 As String = ""    '내시경검사종괴음영있음식도	문자	1	cd1	0 : 해당없음 1 : 있음    2 : 의증		-	불가	105	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM65")>
    Public Property NaesigyeongSogyeon2_5 As String = ""    '내시경검사종괴음영있음좌측	문자	1	cd1	0 : 해당없음 1 : 있음   2 : 의증		-	불가	106	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM66")>
    Public Property NaesigyeongSogyeon2_6 As String = ""    '내시경검사종괴음영있음우측	문자	1	cd1	0 : 해당없음 1 : 있음  2 : 의증   		-	불가	107	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM67")>
    Public Property NaesigyeongSogyeon2_7 As String = ""    '내시경검사종괴음영있음기타	문자	1	cd1	0 : 해당없음 1 : 있음  2 : 의증  	3 : 방문일 과거결과 참고  	-	불가	108	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM68")>
    Public Property NaesigyeongSogyeon2_8 As String = ""    '내시경검사종괴음영있음기타명	문자	50	cd3	-		-	불가	109	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM69")>
    Public Property NaesigyeongSogyeon3 As String = ""

    <Newtonsoft.Json.JsonProperty("ITEM70")>
    Public Property NaesigyeongSogyeon3_1 As String = ""    '내시경검사협착있음상	문자	1	cd1	0 : 해당없음 1 : 있음     2 : 의증  -	-	불가	110	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM71")>
    Public Property NaesigyeongSogyeon3_2 As String = ""    '내시경검사협착있음중	문자	1	cd1	1 : 있음 	-	-	불가	111	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM72")>
    Public Property NaesigyeongSogyeon3_3 As String = ""    '내시경검사협착있음하	문자	1	cd1	2 : 의증  	-	-	불가	112	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM73")>
    Public Property NaesigyeongSogyeon3_4 As String = ""    '내시경검사협착있음식도	문자	1	cd1	0 : 해당없음 1 : 있음    2 : 의증	-	-	불가	113	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM74")>
    Public Property NaesigyeongSogyeon3_5 As String = ""    '내시경검사협착있음좌측	문자	1	cd1		-	-	불가	114	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM75")>
    Public Property NaesigyeongSogyeon3_6 As String = ""    '내시경검사협착있음우측	문자	1	cd1		-	-	불가	115	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM76")>
    Public Property NaesigyeongSogyeon3_7 As String = ""    '내시경검사협착있음기타	문자	1	cd1	0 : 해당없음 1 : 있음  2 : 의증    3 : 방문일 과거결과 참고  	-	불가	116	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM77")>
    Public Property NaesigyeongSogyeon3_8 As String = ""    '내시경검사협착있음기타명	문자	50	cd3		-	-	불가	117	활성	20170412

    ''' <summary>
    ''' These eight keys mirror JoyeongKita9_1 to _8 (ITEM39-46) at +39. Like those, they have no
    ''' header key.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM78")>
    Public Property Naesigyeongkita9_1 As String = ""    '내시경검사기타있음출혈	문자	1	cd1			불가	118	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM79")>
    Public Property Naesigyeongkita9_2 As String = ""    '내시경검사기타있음염증	문자	1	cd1			불가	119	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM80")>
    Public Property Naesigyeongkita9_3 As String = ""    '내시경검사기타있음이물	문자	1	cd1			불가	120	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM81")>
    Public Property Naesigyeongkita9_4 As String = ""    '내시경검사기타있음Dieulafoy옹	문자	1	cd1			불가	121	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM82")>
    Public Property Naesigyeongkita9_5 As String = ""    '내시경검사기타있음식도열공	문자	1	cd1			불가	122	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM83")>
    Public Property Naesigyeongkita9_6 As String = ""    '내시경검사기타있음체부만곡	문자	1	cd1			불가	123	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM84")>
    Public Property Naesigyeongkita9_7 As String = ""    '내시경검사기타있음기타	문자	1	cd1			불가	124	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM85")>
    Public Property Naesigyeongkita9_8 As String = ""    '내시경검사기타있음기타명	문자	50	cd3			불가	125	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM86")>
    Public Property NaesigyeongkitaText As String = ""    '내시경검사기타소견	문자		ip11						활성	20180319
    ''' <summary>
    ''' Jojic and Forceps are separate keys. The Forceps codes refer to a biopsy, yet nothing here
    ''' checks Forceps against Jojic.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM87")>
    Public Property NaesigyeongJojic As String = ""    '조직검사	문자	1	ip51	0 : 시행안함 1 : 시행		-				010	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM88")>
    Public Property NaesigyeongForceps As String = ""    'Forceps사용	문자	1	ip72	0 : 실시안함 1 : 조직검사 시행 후 실시  2 : 조직검사를 목적으로 실시				-	011	활성	20171026

    ''' <summary>
    ''' This is a single-character judgment code: 0 to 6, and 9. Codes 7 and 8 are not listed.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM89")>
    Public Property NaesigyeongPanjeung As String = ""    '내시경검사판정	문자	1	ip42	0 : 정상 1 : 위염 2 : Erosion 3 : Ulcer 4 : Polyp 5 : Submucosal tumor 6 : Malignancy 9 : 기타				-	012	활성	20171026

    ''' <summary>
    ''' 이상소견입니다. cd1 입니다.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM90")>
    Public Property WiCancer7_1_1 As String = ""    ' 이상소견위암의심병변제1형	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	126	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM91")>
    Public Property WiCancer7_1_2 As String = ""    ' 이상소견위암의심병변제2-1형	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	127	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM92")>
    Public Property WiCancer7_1_3 As String = ""    ' 이상소견위암의심병변제2-2형	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	128	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM93")>
    Public Property WiCancer7_2 As String = ""    ' 이상소견위염	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	129	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM94")>
    Public Property WiCancer7_3 As String = ""    ' 이상소견위궤양	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	130	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM95")>
    Public Property WiCancer7_10_1 As String = ""    ' 이상소견위식도역류성질환	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	131	활성	20170412
    ''' <summary>
    ''' This is the only code list in this findings group that starts at 1 rather than 0, so a
    ''' record that never sets it sends an empty string, not a code.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM96")>
    Public Property WiCancer7_10_2 As String = ""    ' 이상소견위식도역류성질환-형태	문자	1	cd1	1: LA Grade A 2 : LA Grade B 3 : LA Grade C 4 : LA Grade D	 없음	불가	628	활성	20171106
    <Newtonsoft.Json.JsonProperty("ITEM97")>
    Public Property WiCancer7_4 As String = ""    ' 이상소견위식도열공	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	132	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM98")>
    Public Property WiCancer7_5 As String = ""    ' 이상소견위체부만곡	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	133	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM99")>
    Public Property WiCancer7_6 As String = ""    ' 이상소견용종	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	134	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM100")>
    Public Property WiCancer7_7 As String = ""    ' 이상소견점막하종양	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	135	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM101")>
    Public Property WiCancer7_8 As String = ""    ' 이상소견십이지장궤양	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	136	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM102")>
    Public Property WiCancer7_9 As String = ""    ' 이상소견상행결장암	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	137	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM103")>
    Public Property WiCancer7_11Kita As String = ""    ' 상부위장관조영및내시경검사이상소견기타	문자	1	cd1	 0 : 해당없음 1 : 있음  2 : 의증	 없음	불가	138	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM104")>
    Public Property WiCancer7_11KitaText As String = ""    ' 상부위장관조영및내시경검사이상소견기타명	문자	50	cd3

    ''' <summary>
    ''' 재촬영권고항목
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM105")>
    Public Property WiKita8_1 As String = ""    '검사미완료	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	139	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM106")>
    Public Property WiKita8_2 As String = ""    '이물질묻어있음	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	140	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM107")>
    Public Property WiKita8_3 As String = ""    '위부분확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	141	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM108")>
    Public Property WiKita8_4 As String = ""    '위상부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	142	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM109")>
    Public Property WiKita8_5 As String = ""    '위중부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	143	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM110")>
    Public Property WiKita8_6 As String = ""    '위하부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	144	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM111")>
    Public Property WiKita8_7 As String = ""    '분문부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	145	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM112")>
    Public Property WiKita8_8Kita As String = ""    '기타	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	146	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM113")>
    Public Property WiKita8_8KitaText As String = ""    '기타명	문자	50	cd3	 0 : 미선택 1 : 선택  2	 없음	불가	147	활성	20170412

    ''' <summary>
    ''' These endoscopy institution and date keys lie outside the +39 mirror of the contrast block;
    ''' their contrast counterparts are ITEM48 and ITEM49.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM114")>
    Public Property NaesigyeongPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM115")>
    Public Property NaesigyeongYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026
    ''' <summary>
    ''' Every section has its own priority key with codes 0 to 2: ITEM116, ITEM269, ITEM344,
    ''' ITEM398, ITEM467, ITEM500 and ITEM596. Unlike most fields, its comment lists no type code.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM116")>
    Public Property WiPrior As String = ""    '우선판독대상	문자	1		 0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함	 없음	불가	148	활성	20170412
    ''' <summary>
    ''' 조영_판정 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM117")>
    Public Property JoyeongPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	149	활성	20170412
    ''' <summary>
    ''' The contrast judgment text and memo (ITEM118-119) and the endoscopy pair (ITEM121-122) share
    ''' one spec row in their comments; only the key separates them.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM118")>
    Public Property JoyeongPanText As String = ""    '판정소견	문자		ip8					불가	150	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM119")>
    Public Property JoyeongMemo As String = ""    '기타사항	문자		ip8					불가	151	활성	20170412
    ''' <summary>
    ''' 내시경_판정구분
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM120")>
    Public Property NaesigyeongPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	149	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM121")>
    Public Property NaesigyeongPanText As String = ""    '판정소견	문자		ip8					불가	150	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM122")>
    Public Property NaesigyeongMemo As String = ""    '기타사항	문자		ip8					불가	151	활성	20170412
    ''' <summary>
    ''' This is the judgment date, kept as text with no format check. It is a different key from
    ''' JoyeongYmd (ITEM49), the exam date.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM123")>
    Public Property JoyeongPanYmd As String = ""    '판정일자	문자		성별(0~3) ip344					불가	152	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM124")>
    Public Property JoyeongPanMeonheo As String = ""    '판정의사면허번호	문자		ip123					불가	153	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM125")>
    Public Property JoyeongPanName As String = ""    '판정의사성명	문자		ip43					불가	154	활성	20171026
    ''' <summary>
    ''' The trailing comment lists fourteen characters. The same width appears on every PanJumin and
    ''' Pwd key in the class, and none of them is length-checked here.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM126")>
    Public Property JoyeongPanJumin As String = ""    '판정의사주민번호	문자	14	pw	 	-	-	불가	155	활성	20171102

    ''' <summary>
    ''' The endoscopy judging doctor repeats the four fields of ITEM123-126, four keys later at
    ''' ITEM127-130.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM127")>
    Public Property NaesigyeongPanYmd As String = ""    '판정일자	문자		성별(0~3) ip344					불가	152	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM128")>
    Public Property NaesigyeongPanMeonheo As String = ""    '판정의사면허번호	문자		ip123					불가	153	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM129")>
    Public Property NaesigyeongPanName As String = ""    '판정의사성명	문자		ip43					불가	154	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM130")>
    Public Property NaesigyeongPanJumin As String = ""    '판정의사주민번호	문자	14	pw					불가	155	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM131")>
    Public Property WiFee As String = ""    '장애인비급여보건활동지원료상부위장관	문자	1	ip6	0 : 해당없음 1 : 해당 		-	-	신고자료(조영검사/내시경검사)	불가	156	활성	20170227

    ''' <summary>
    ''' 판독의사
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM132")>
    Public Property JoyeongPandokMeonheo As String = ""    '(조영검사) 판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM133")>
    Public Property JoyeongPandokName As String = ""    '(조영검사) 판독의사성명	문자		ip43					불가	158	활성	20171026

    ''' <summary>
    ''' 내시경 판독의사 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM134")>
    Public Property NaesigyeongMeonheo As String = ""    '(내시경검사) 판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM135")>
    Public Property NaesigyeongName As String = ""    '33  (내시경검사) 판독의사성명	문자		ip43					불가	158	활성	20171026
    ''' <summary>
    ''' Endoscopy has three doctor pairs: judging (ITEM128/129), reading (ITEM134/135) and this
    ''' diagnosing pair. Each pair is set independently; none is derived from another.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM136")>
    Public Property NaesigyeongJindanMeonheo As String = ""    '(내시경검사) 진단의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM137")>
    Public Property NaesigyeongJindanName As String = ""    '(내시경검사) 진단의사성명	문자		ip43					불가	158	활성	20171026

    ''' <summary>
    ''' Each exam has a separate password-type key: ITEM138 here and ITEM139 for endoscopy, then
    ''' ITEM298, 300, 354, 408, 476, 512 and 597 in the later sections.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM138")>
    Public Property JoyeongPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM139")>
    Public Property NaesigyeongPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026 

    ''' <summary>
    ''' Method and result (ITEM141) are single-character codes, and each has its own "0". Setting
    ''' one does not set the other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM140")>
    Public Property BunbyeonMethod As String = ""    '분변잠혈반응검사실시방법	문자	1	ip25	0 : 실시안함  1 : 면역법  2 : 화학법  3 : 화학면역법	-			불가	014	활성	20171106
    <Newtonsoft.Json.JsonProperty("ITEM141")>
    Public Property BunbyeonResult As String = ""    '분변잠혈검사결과	문자	1	ip26	0 : 해당없음  1 : (-)음성  2 : (+)양성		-			불가	015	활성	20171106
    <Newtonsoft.Json.JsonProperty("ITEM142")>
    Public Property BunbyeonChamgo As String = ""    '참고치	문자		ip78		-			불가	016	활성	20171106
    ''' <summary>
    ''' The measured value is kept as typed text. It is not parsed or converted here, and the
    ''' reference value in ITEM142 is a separate string.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM143")>
    Public Property BunbyeonValue As String = ""    '측정값분변잠혈검사단위	문자		num		-			불가	017	활성	20171106 

    <Newtonsoft.Json.JsonProperty("ITEM144")>
    Public Property BunbyeonPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM145")>
    Public Property BunbyeonYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026

    <Newtonsoft.Json.JsonProperty("ITEM146")>
    Public Property JoyeongMethod As String = ""    '대장조영대조제	문자		ip33					불가	015	활성	20171026

    ''' <summary>
    ''' The double-contrast keys are not contiguous. After ITEM147 and ITEM148 the next keys are
    ''' ITEM158, ITEM169, ITEM180, ITEM181 and ITEM192. Keys 149-157, 159-168, 170-179 and 182-191
    ''' have no property, so they are never written, and by default Json.NET drops them when
    ''' reading.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM147")>
    Public Property DoubleContrastColonographyInterpretation1 As String = ""    '이중조영대장검사판독구분대장	문자	1	cd3	0 : 해당없음 1 : 있음	-		-	불가	016	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM148")>
    Public Property DoubleContrastColonographyLesionLocation1 As String = ""    '이중조영대장검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	017	활성	20171026
    ''' <summary>
    ''' This is the second lesion-location slot. Its trailing comment is the same as ITEM148 and
    ''' ITEM169, so only the key separates the three slots.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM158")>
    Public Property DoubleContrastColonographyLesionLocation2 As String = ""    '이중조영대장검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	017	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM169")>
    Public Property DoubleContrastColonographyLesionLocation3 As String = ""    '이중조영대장검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	017	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM180")>
    Public Property DoubleContrastColonographyPolypSize As String = ""    '이중조영대장검사폴립의크기대장	문자	1	ip39	0 : 해당없음 1 : 있음		-		불가	057	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM181")>
    Public Property DoubleContrastColonographyOtherFindings As String = ""    '이중조영대장검사기타소견대장	문자	1	ip11					불가	058	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM192")>
    Public Property DoubleContrastColonographyLocation As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM193")>
    Public Property DoubleContrastColonographyDate As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026

    ''' <summary>
    ''' This is a placeholder. It holds "" unless assigned, which keeps ITEM194 occupied between
    ''' ITEM193 and ITEM195. Giving it a meaning changes what every reader of ITEM194 receives.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM194")>
    Public Property Blank As String = ""    '빈칸 (재활용 가능)

    <Newtonsoft.Json.JsonProperty("ITEM195")>
    Public Property DnaesigyeongCaecum As String = ""    '대장내시경검사실시방법맹장도달여부대장	문자	1	ip24	0 : 해당없음 1 : 도달 2 : 부분실패	-		-	불가	018	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM196")>
    Public Property DnaesigyeongBowel As String = ""    '대장내시경검사실시방법장정결도대장	문자	1	ip30	0 : 해당없음 1 : 양호 2 : 불량	-			불가	019	활성	20171026

    ''' <summary>
    ''' Colonoscopy lesion locations use three slots of eleven keys: a header, nine "num" positions
    ''' and an "other" flag (_10). Slot n's header is ITEM197 + 11(n-1), and position k is header +
    ''' k. For example, Location3_5 = 219 + 5 = ITEM224.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM197")>
    Public Property DnaesigyeongSogyeon1 As String = ""    '대장내시경검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	020	활성	20171026

    ''' <summary>
    ''' The _1 to _9 flags are listed as "num" and _10 as "cd1", but all are one-character strings
    ''' here, so the model does not show the type difference.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM198")>
    Public Property Location1_1 As String = ""    '대장내시경검사병변의위치있음직장S결장	문자	1	num		-			불가	021	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM199")>
    Public Property Location1_2 As String = ""    '대장내시경검사병변의위치있음하행결장	문자	1	num		-			불가	022	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM200")>
    Public Property Location1_3 As String = ""    '대장내시경검사병변의위치있음횡행결장	문자	1	num		-			불가	023	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM201")>
    Public Property Location1_4 As String = ""    '대장내시경검사병변의위치있음우측	문자	1	num		-			불가	024	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM202")>
    Public Property Location1_5 As String = ""    '대장내시경검사병변의위치있음맹장	문자	1	num		-			불가	025	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM203")>
    Public Property Location1_6 As String = ""    '대장내시경검사병변의위치있음회장	문자	1	num		-			불가	026	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM204")>
    Public Property Location1_7 As String = ""    '대장내시경검사병변의위치있음충수	문자	1	num		-			불가	027	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM205")>
    Public Property Location1_8 As String = ""    '대장내시경검사병변의위치있음상행결장	문자	1	num		-			불가	028	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM206")>
    Public Property Location1_9 As String = ""    '대장내시경검사병변의위치있음비점막하	문자	1	num		-			불가	029	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM207")>
    Public Property Location1_10 As String = ""    '대장내시경검사병변의위치있음기타	문자	1	cd1	-	-		0 : 아니오 1 : 예	불가	645	활성	20190918

    ''' <summary>
    ''' This is the slot 2 header: ITEM197 + 11 = ITEM208. Its flags run from ITEM209 to ITEM218.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM208")>
    Public Property DnaesigyeongLocation2 As String = ""    '대장내시경검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	020	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM209")>
    Public Property Location2_1 As String = ""    '대장내시경검사병변의위치있음직장S결장	문자	1	num		-			불가	021	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM210")>
    Public Property Location2_2 As String = ""    '대장내시경검사병변의위치있음하행결장	문자	1	num		-			불가	022	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM211")>
    Public Property Location2_3 As String = ""    '대장내시경검사병변의위치있음횡행결장	문자	1	num		-			불가	023	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM212")>
    Public Property Location2_4 As String = ""    '대장내시경검사병변의위치있음우측	문자	1	num		-			불가	024	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM213")>
    Public Property Location2_5 As String = ""    '대장내시경검사병변의위치있음맹장	문자	1	num		-			불가	025	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM214")>
    Public Property Location2_6 As String = ""    '대장내시경검사병변의위치있음회장	문자	1	num		-			불가	026	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM215")>
    Public Property Location2_7 As String = ""    '대장내시경검사병변의위치있음충수	문자	1	num		-			불가	027	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM216")>
    Public Property Location2_8 As String = ""    '대장내시경검사병변의위치있음상행결장	문자	1	num		-			불가	028	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM217")>
    Public Property Location2_9 As String = ""    '대장내시경검사병변의위치있음비점막하	문자	1	num		-			불가	029	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM218")>
    Public Property Location2_10 As String = ""    '대장내시경검사병변의위치있음기타	문자	1	cd1	-	-		0 : 아니오 1 : 예	불가	646	활성	20190918

    ''' <summary>
    ''' This is the slot 3 header: ITEM197 + 22 = ITEM219. Its flags run from ITEM220 to ITEM229.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM219")>
    Public Property DnaesigyeongLocation3 As String = ""    '대장내시경검사병변의위치대장	문자	50	cd3 OR ip15	0 : 해당없음 1 : 있음	-			불가	020	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM220")>
    Public Property Location3_1 As String = ""    '대장내시경검사병변의위치있음직장S결장	문자	1	num		-			불가	021	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM221")>
    Public Property Location3_2 As String = ""    '대장내시경검사병변의위치있음하행결장	문자	1	num		-			불가	022	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM222")>
    Public Property Location3_3 As String = ""    '대장내시경검사병변의위치있음횡행결장	문자	1	num		-			불가	023	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM223")>
    Public Property Location3_4 As String = ""    '대장내시경검사병변의위치있음우측	문자	1	num		-			불가	024	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM224")>
    Public Property Location3_5 As String = ""    '대장내시경검사병변의위치있음맹장	문자	1	num		-			불가	025	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM225")>
    Public Property Location3_6 As String = ""    '대장내시경검사병변의위치있음회장	문자	1	num		-			불가	026	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM226")>
    Public Property Location3_7 As String = ""    '대장내시경검사병변의위치있음충수	문자	1	num		-			불가	027	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM227")>
    Public Property Location3_8 As String = ""    '대장내시경검사병변의위치있음상행결장	문자	1	num		-			불가	028	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM228")>
    Public Property Location3_9 As String = ""    '대장내시경검사병변의위치있음비점막하	문자	1	num		-			불가	029	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM229")>
    Public Property Location3_10 As String = ""    '대장내시경검사병변의위치있음기타	문자	1	cd1	-	-		0 : 아니오 1 : 예	불가	647	활성	20190918

    ''' <summary>
    ''' Size, resection and pathology keys share one listed type, but each has its own code list.
    ''' ITEM231 and ITEM232 accept a "2" that ITEM230 does not list.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM230")>
    Public Property DnaesigyeongSize As String = ""    '대장내시경검사증식성병변의크기대장	문자	1	ip34	0 : 해당없음 1 : 있음	-		-	불가	030	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM231")>
    Public Property DnaesigyeongJeolje As String = ""    '대장내시경검사점막절제술대장	문자	1	ip34	0 : 시행하지않음 1 : 시행  2 : 실시후 1년 이내 시행한 사항				-	031	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM232")>
    Public Property DnaesigyeongMaterials As String = ""    '대장내시경검사채취한조직의병리학검사대장	문자	1	ip34	0 : 시행하지않음 1 : 시행  2 : 실시후 1년 이내 시행한 사항 또는 질병으로 인한 실시				-	032	활성	20171026

    ''' <summary>
    ''' 대장내시경_이상소견
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM233")>
    Public Property DnaesigyeongKita5_1 As String = ""    '대장내시경검사이상소견대장	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	033	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM234")>
    Public Property DnaesigyeongKita5_2 As String = ""    '대장내시경검사이상소견대장게실	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	034	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM235")>
    Public Property DnaesigyeongKita5_3 As String = ""    '대장내시경검사이상소견대장염	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	035	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM236")>
    Public Property DnaesigyeongKita5_4 As String = ""    '대장내시경검사이상소견대장: 용종	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	036	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM237")>
    Public Property DnaesigyeongKita5_5 As String = ""    '대장내시경검사이상소견대장: 점막하종양	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	037	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM238")>
    Public Property DnaesigyeongKita5_6 As String = ""    '대장내시경검사이상소견대장: 암	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	038	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM239")>
    Public Property DnaesigyeongKita5_7 As String = ""    '대장내시경검사이상소견대장: 치핵	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	039	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM240")>
    Public Property DnaesigyeongKita5_8 As String = ""    '대장내시경검사이상소견대장: 치열 심한 경우	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	040	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM241")>
    Public Property DnaesigyeongKita5_9 As String = ""    '대장내시경검사이상소견대장 : 좌측연하곤란있음 	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	041	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM242")>
    Public Property DnaesigyeongKita5_10 As String = ""    '대장내시경검사이상소견대장 : 기타	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	042	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM243")>
    Public Property DnaesigyeongKita5_10text As String = ""    '대장내시경검사이상소견대장_기타	문자	50	cd3	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	043	활성	20170413

    <Newtonsoft.Json.JsonProperty("ITEM244")>
    Public Property DnaesigyeongJojic As String = ""    '조직검사	문자	1	ip51	0 : 시행안함 1 : 시행		-		010	활성	20171026
    ''' <summary>
    ''' ITEM609 sits between ITEM244 and ITEM245; its number does not follow its neighbours.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM609")>
    Public Property BunbyeonCheonggu As String = ""    '분변잠혈청구기호 	문자 1 ip131 0 : 해당없음 1 : 청구 
    <Newtonsoft.Json.JsonProperty("ITEM245")>
    Public Property Forceps As String = ""    'Forceps사용	문자	1	ip72	0 : 실시안함 1 : 조직검사 시행 후 실시  2 : 조직검사를 목적으로 실시				-	011	활성	20171026
    ''' <summary>
    ''' The listed codes are 0, 2 and 3; "1" is not listed. This "0" is a result, unlike the
    ''' double-contrast judgment ITEM273, where "0" means none.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM246")>
    Public Property DnaesigyeongPanjeung As String = ""    '대장내시경검사판정대장	문자	1	ip128	0 : 정상 2 : 의심 3 : 암	-			불가	012	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM247")>
    Public Property DCancer6_1_1 As String = ""    '암의심병변여부대장암의심병변6-1형대장	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	044	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM248")>
    Public Property DCancer6_1_2 As String = ""    '암의심병변여부대장암의심병변6-2-1형대장	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	045	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM249")>
    Public Property DCancer6_1_3 As String = ""    '암의심병변여부대장암의심병변6-2-2형대장	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	046	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM250")>
    Public Property DCancer6_2 As String = ""    '대장암	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	047	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM251")>
    Public Property DCancer6_3 As String = ""    '선종	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	048	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM252")>
    Public Property DCancer6_4 As String = ""    '광범위성 용종증	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	049	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM253")>
    Public Property DCancer6_5 As String = ""    '용으로 적절히 제거되지 않은용종	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	050	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM254")>
    Public Property DCancer6_6 As String = ""    '점막하종양	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	051	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM255")>
    Public Property DCancer6_7 As String = ""    '과형성폴립	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	052	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM256")>
    Public Property DCancer6_8 As String = ""    '이물	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	053	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM257")>
    Public Property DCancer6_9 As String = ""    '대장게실	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	054	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM258")>
    Public Property DCancer6_10 As String = ""    '대장염	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	055	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM259")>
    Public Property DCancer6_11 As String = ""    '기타	문자	1	cd1	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	056	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM260")>
    Public Property DCancer6_11Text As String = ""    '기타명	문자	50	cd3	 0 : 해당없음 1 : 있음   2 : 의증	 없음	불가	056	활성	20170413 

    ''' <summary>
    ''' 재촬영 권고 항목 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM261")>
    Public Property DKita7_1 As String = ""    '검사미완료	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	057	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM262")>
    Public Property DKita7_2 As String = ""    '분변묻어있음	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	058	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM263")>
    Public Property DKita7_3 As String = ""    '직장부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	059	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM264")>
    Public Property DKita7_4 As String = ""    'S상결장부확인불가	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	060	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM265")>
    Public Property DKita7_5 As String = ""    '기타	문자	1	cd1	 0 : 미선택 1 : 선택  2	 없음	불가	061	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM266")>
    Public Property DKita7_5Text As String = ""    '기타명	문자	50	cd3	 0 : 미선택 1 : 선택  2	 없음	불가	061	활성	20170413

    <Newtonsoft.Json.JsonProperty("ITEM267")>
    Public Property DnaesigyeongPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM268")>
    Public Property DnaesigyeongYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM269")>
    Public Property DaejangPrior As String = ""    '우선판독대상	문자	1		 0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함	 없음	불가	062	활성	20170413

    ''' <summary>
    ''' Three colon exams each keep their own judgment set. Type, text and memo are at ITEM270-272,
    ''' ITEM273-275 and ITEM276-278. Date, licence, name and ID are at ITEM279-282, ITEM283-286 and
    ''' ITEM287-290.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM270")>
    Public Property BunbyeonPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	063	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM271")>
    Public Property BunbyeonPanText As String = ""    '판정소견	문자		ip8				불가	064	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM272")>
    Public Property BunbyeonMemo As String = ""    '기타사항	문자		ip8				불가	065	활성	20170413

    ''' <summary>
    ''' These codes list 0 as none and 1 as normal, while the colonoscopy judgment ITEM246 uses 0
    ''' for normal. The same digit therefore means different things in these two keys, so never copy
    ''' a value between them without mapping it.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM273")>
    Public Property DoubleContrastColonographyComprehensiveJudgment As String = ""    '이중조영대장검사종합판정 	문자 1 ip116 0 : 해당없음, 1 : 정상, 2 : 의심, 3 : 암 	-	
    ''' <summary>
    ''' By its listed codes, this is a one-character polyp-size band: "1" under 5 mm, "2" from 5 mm
    ''' up to under 10 mm, and "3" for 10 mm or more.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM274")>
    Public Property DoubleContrastColonographyComprehensiveJudgmentOther As String = ""    '이중조영대장검사종합판정	문자	1	ip9	폴립의 크기 : 0 : 해당없음, 1 : 5 mm 미만 , 2 : 5 mm 이상 10 mm 미만 3: 10 mm 이상 	-	-	불가	073	활성	20171026
    ''' <summary>
    ''' The recommendation codes are 1 to 3, with no "0" listed, so an unset value stays "".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM275")>
    Public Property DoubleContrastColonographyRecommendations As String = ""    '이중조영대장검사권고사항	문자	1	ip5	1 : 보건소 제공 비급여항목 의뢰 2 : 추적검사 권고 3 : 다른 기관 의뢰 권고 	-	-	불가	074	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM276")>
    Public Property DnaesigyeongPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	063	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM277")>
    Public Property DnaesigyeongPangText As String = ""    '판정소견	문자		ip8				불가	064	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM278")>
    Public Property DnaesigyeongMemo As String = ""    '기타사항	문자		ip8				불가	065	활성	20170413

    <Newtonsoft.Json.JsonProperty("ITEM279")>
    Public Property BunbyeonPanYmd As String = ""    '예비검진판정일자	문자		성별(0~3) ip344					불가	152	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM280")>
    Public Property BunbyeonPanMeonheo As String = ""    '예비검진판정의사면허번호	문자		ip123					불가	153	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM281")>
    Public Property BunbyeonPanName As String = ""    '예비검진판정의사성명	문자		ip43					불가	154	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM282")>
    Public Property BunbyeonPanJumin As String = ""    '예비검진판정의사주민번호	문자	14	pw			-	-	불가	155	활성	20171026
    ''' <summary>
    ''' This is the only judgment date in this section with a listed width of 8; nothing checks it.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM283")>
    Public Property DoubleContrastColonographyJudgmentDate As String = ""    '이중조영대장검사판정일자 	문자 8 ip344 	-	-
    <Newtonsoft.Json.JsonProperty("ITEM284")>
    Public Property DoubleContrastColonographyJudgmentDoctorLicenseNumber As String = ""    '이중조영대장검사판정의사면허번호      	문자		ip123					불가	153	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM285")>
    Public Property DoubleContrastColonographyJudgmentDoctorName As String = ""    '이중조영대장검사판정의사성명 	문자 	ip43	 		-	-	-	-
    <Newtonsoft.Json.JsonProperty("ITEM286")>
    Public Property DoubleContrastColonographyJudgmentDoctorIDNumber As String = ""    '이중조영대장검사판정의사주민번호	문자	14 	pw 				불가	155	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM287")>
    Public Property DnaesigyeongPanYmd As String = ""    '예비검진판정일자	문자		성별(0~3) ip344					불가	152	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM288")>
    Public Property DnaesigyeongPanMeonheo As String = ""    '예비검진판정의사면허번호	문자		ip123					불가	153	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM289")>
    Public Property DnaesigyeongPanName As String = ""    '예비검진판정의사성명	문자		ip43					불가	154	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM290")>
    Public Property DnaesigyeongPanJumin As String = ""    '예비검진판정의사주민번호	문자	14	pw			-	-	불가	155	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM291")>
    Public Property BunbyeonFee As String = ""    '장애인비급여보건활동지원료대장	문자	1	ip94	0 : 해당없음 1 : 해당 		-	-	불가	093	활성	20191224 
    ''' <summary>
    ''' This section keeps two reading-doctor pairs, ITEM292/293 and ITEM294/295. They are separate
    ''' keys and are not derived from each other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM292")>
    Public Property ColonCancerReadingDoctorLicenseNumber As String = ""    '대장암판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM293")>
    Public Property ColonCancerReadingDoctorName As String = ""    '대장암판독의사성명	문자		ip43					불가	158	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM294")>
    Public Property DaeJangMeonheo As String = ""    '(이중조영대장검사) 판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM295")>
    Public Property DaeJangName As String = ""    '(이중조영대장검사) 판독의사성명	문자		ip43					불가	158	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM296")>
    Public Property DnaesigyeongJindanMeonheo As String = ""    '예비검진진단의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM297")>
    Public Property DnaesigyeongJindanName As String = ""    '예비검진진단의사성명	문자		ip43					불가	158	활성	20171026


    <Newtonsoft.Json.JsonProperty("ITEM298")>
    Public Property BunbyeonPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026
    ''' <summary>
    ''' ITEM299 is numbered between the password-type keys ITEM298 and ITEM300; only its key ties it
    ''' to its exam.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM299")>
    Public Property DisabilitySafetyConvenienceFeeDoubleContrastColonography As String = ""    '장애인비급여보건활동지원료이중조영대장검사	문자 1 ip6 	-	-	신고자료(이중조영대장검사/대장내시경검사)	-
    <Newtonsoft.Json.JsonProperty("ITEM300")>
    Public Property DnaesigyeongPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026


    ' 초음파
    <Newtonsoft.Json.JsonProperty("ITEM301")>
    Public Property GanUpSogyeon1 As String = ""    '종양있음	    문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	094	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM302")>
    Public Property GanUpSogyeon2 As String = ""    '유두상돌기소견	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	095	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM303")>
    Public Property GanUpSogyeon3 As String = ""    '문맥혈전	문자	1	cd1	0 : 해당없음 1 : 있음  	-	없음	불가	096	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM304")>
    Public Property GanUpSogyeon4 As String = ""    '단순낭종	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	097	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM305")>
    Public Property GanUpSogyeon5 As String = ""    '다발성낭종	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	098	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM306")>
    Public Property GanUpSogyeon6 As String = ""    '소결절	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	099	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM307")>
    Public Property GanUpSogyeon7 As String = ""    '혈관종	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	불가	100	활성	20170412

    ''' <summary>
    ''' There are two groups of eight keys, Under1cm (ITEM308-315) and Over1cm (ITEM316-323), each
    ''' with seven flags and a 50-character name. Nothing prevents flags in both groups from being
    ''' set.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM308")>
    Public Property GanUpLiver1Under1cm1 As String = ""    '간Under1cm1안쪽엽이하상 	문자 1 cd1 0 : 해당없음 1 : 있음 	-	없음
    <Newtonsoft.Json.JsonProperty("ITEM309")>
    Public Property GanUpLiver1Under1cm2 As String = ""    '간Under1cm1안쪽엽이하중	문자	1	cd1			불가	160	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM310")>
    Public Property GanUpLiver1Under1cm3 As String = ""    '간Under1cm1안쪽엽이하하 	문자 1 cd1 0 : 해당없음 1 : 있음 	-	없음
    <Newtonsoft.Json.JsonProperty("ITEM311")>
    Public Property GanUpLiver1Under1cm4 As String = ""    '간Under1cm1안쪽엽이하식도 	문자 1 cd1 0 : 해당없음 1 : 있음 	-	없음
    <Newtonsoft.Json.JsonProperty("ITEM312")>
    Public Property GanUpLiver1Under1cm5 As String = ""    '간Under1cm1안쪽엽이하좌측 	문자 1 cd1 0 : 해당없음 1 : 있음 	-	없음
    <Newtonsoft.Json.JsonProperty("ITEM313")>
    Public Property GanUpLiver1Under1cm6 As String = ""    '간Under1cm1안쪽엽이하우측	문자	1	cd1			불가	165	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM314")>
    Public Property GanUpLiver1Under1cm7 As String = ""    '간Under1cm1안쪽엽이하기타	문자	1	cd1			불가	166	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM315")>
    Public Property GanUpLiver1Under1cm8 As String = ""    '간Under1cm1안쪽엽이하기타명	문자	50	cd3			불가	167	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM316")>
    Public Property GanUpLiver1Over1cm1 As String = ""    '간1Over_1cm안쪽엽이상상	문자	1	cd1			불가	168	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM317")>
    Public Property GanUpLiver1Over1cm2 As String = ""    '간1Over_1cm안쪽엽이상중	문자	1	cd1			불가	169	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM318")>
    Public Property GanUpLiver1Over1cm3 As String = ""    '간1Over_1cm안쪽엽이상하	문자	1	cd1			불가	170	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM319")>
    Public Property GanUpLiver1Over1cm4 As String = ""    '간1Over_1cm안쪽엽이상식도	문자	1	cd1			불가	171	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM320")>
    Public Property GanUpLiver1Over1cm5 As String = ""    '간1Over_1cm안쪽엽이상좌측	문자	1	cd1			불가	172	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM321")>
    Public Property GanUpLiver1Over1cm6 As String = ""    '간1Over_1cm안쪽엽이상우측	문자	1	cd1			불가	173	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM322")>
    Public Property GanUpLiver1Over1cm7 As String = ""    '간1Over_1cm안쪽엽이상기타	문자	1	cd1			불가	174	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM323")>
    Public Property GanUpLiver1Over1cm8 As String = ""    '간1Over_1cm안쪽엽이상기타명	문자	50	cd3			불가	175	활성	20170412

    ''' <summary>
    ''' The three size flags are independent keys. Nothing here makes them mutually exclusive.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM324")>
    Public Property GanUpLiverSize1 As String = ""    '간반경4.5cm이상	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	176	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM325")>
    Public Property GanUpLiverSize2 As String = ""    '간반경7cm이상	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	177	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM326")>
    Public Property GanUpLiverSize3 As String = ""    '간크기정보없음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	178	활성	20170412

    ''' <summary>
    ''' 초음파_기타소견 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM327")>
    Public Property GanUpLiverKita1 As String = ""    '간용적이물로인한전방음영있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	179	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM328")>
    Public Property GanUpLiverKita2 As String = ""    '간지방있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	180	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM329")>
    Public Property GanUpLiverKita3 As String = ""    '간혈관종	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	181	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM330")>
    Public Property GanUpLiverKita4 As String = ""    '간담석증	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	182	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM331")>
    Public Property GanUpLiverKita5 As String = ""    '담낭용종	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	183	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM332")>
    Public Property GanUpLiverKita6 As String = ""    '간기타항목	문자	1	cd1	0 : 해당없음 1 : 있음 	-		해당항목의 상세	불가	184	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM333")>
    Public Property GanUpLiverKita7 As String = ""    '간기타소견추가	문자	1	cd1	-	-	-	불가	605	활성	20190816
    ''' <summary>
    ''' The free-text partners of Kita6 and Kita7 are listed at 500 characters, against 50 for most
    ''' "other" names. The model caps neither.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM334")>
    Public Property GanUpLiverKita6Text As String = ""    '간기타항목 입력란	문자	500	-	-	-	-	불가	-	활성	20190606
    <Newtonsoft.Json.JsonProperty("ITEM335")>
    Public Property GanUpLiverKita7Text As String = ""    '간기타소견추가 입력란	문자	500	-	-	-	-	불가	-	활성	20190816

    ''' <summary>
    ''' Method "0" is listed as not performed. Methods "1" and "2" share their names with the
    ''' General key ITEM337 and the Precision keys ITEM338-339.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM336")>
    Public Property GanUpMethod As String = ""    '간초음파검사실시방법	문자	1	ip96	0 : 실시하지 않음 1 : 일반영상  2 : 정밀영상	-	없음		010	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM337")>
    Public Property GanUpGeneral As String = ""    '일반영상장비	문자	1	ip37	0 : 실시하지 않음 1 : Scan 5mm 2 : Scan 2.5mm		-		없음	011	삭제	20171026
    ''' <summary>
    ''' This is a two-character value. The String keeps "05" as "05", where a numeric property would
    ''' write 5, and the listed none value "00" stays distinct from "".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM338")>
    Public Property GanUpPrecisionValue As String = ""    '정밀영상장비수치	문자	2	num(0~99)	00 : 해당없음 1 ~ : 사용된 장비의 MHz		-		없음		없음	불가	012	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM339")>
    Public Property GanUpPrecisionUnit As String = ""    '정밀영상장비단위	문자	3	ip45	00 : 해당없음 10 : MHz	-	-		불가	013	삭제	20171102
    <Newtonsoft.Json.JsonProperty("ITEM340")>
    Public Property GanUpStandards As String = ""    '검사기준	문자	1	ip32	0 : 해당없음 1 : 복부 간 초음파 2 : 복부 간 및 담낭 초음파	-			불가	014	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM341")>
    Public Property GanUpPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM342")>
    Public Property GanUpYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM343")>
    Public Property GanUpPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	063	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM344")>
    Public Property GanUpPrior As String = ""    '우선판독대상	문자	1		0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함			불가	196	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM345")>
    Public Property GanUpPanText As String = ""    '판정소견	문자		ip8				불가	064	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM346")>
    Public Property GanUpMemo As String = ""    '기타사항	문자		ip8				불가	065	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM347")>
    Public Property GanUpPanYmd As String = ""    '판정일자	문자	8일	성별(0~3) ip344		-	-	불가	066	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM348")>
    Public Property GanUpPanMeonheo As String = ""    '판정의사면허번호	문자	7	ip123				불가	067	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM349")>
    Public Property GanUpPanName As String = ""    '판정의사성명	문자	50	ip43			-	불가	068	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM350")>
    Public Property GanUpPanJumin As String = ""    '판정의사주민번호	문자	14	pw			-	-	불가	069	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM351")>
    Public Property GanUpFee As String = ""    '장애인비급여보건활동지원료간초음파검사	문자	1	ip6	0 : 해당없음 1 : 해당 		-	-	신고자료(간초음파/간 및 담낭초음파)	불가	197	활성	20170227
    <Newtonsoft.Json.JsonProperty("ITEM352")>
    Public Property GanUpMeonheo As String = ""    '판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM353")>
    Public Property GanUpName As String = ""    '판독의사성명	문자		ip43					불가	158	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM354")>
    Public Property GanUpPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026

    ' 간/담낭초음파
    <Newtonsoft.Json.JsonProperty("ITEM355")>
    Public Property GanDownSogyeon1 As String = ""    '종양있음	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	198	활성	20170412
    ''' <summary>
    ''' Together with ITEM355, this block repeats ITEM301-354 key for key at +54. For example,
    ''' GanUpMethod ITEM336 ↔ GanDownMethod ITEM390, GanUpPrior ITEM344 ↔ GanDownPrior ITEM398, and
    ''' GanUpPwd ITEM354 ↔ GanDownPwd ITEM408.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM356")>
    Public Property GanDownSogyeon2 As String = ""    '유두상돌기소견	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	199	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM357")>
    Public Property GanDownSogyeon3 As String = ""    '문맥혈전	문자	1	cd1	0 : 해당없음 1 : 있음  	 -	없음	불가	200	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM358")>
    Public Property GanDownSogyeon4 As String = ""    '단순낭종	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	201	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM359")>
    Public Property GanDownSogyeon5 As String = ""    '다발성낭종	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	202	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM360")>
    Public Property GanDownSogyeon6 As String = ""    '소결절	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	203	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM361")>
    Public Property GanDownSogyeon7 As String = ""    '혈관종	문자	1	cd1	0 : 해당없음 1 : 있음 	 -	없음	불가	204	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM362")>
    Public Property GanDownLiver1Under1cm1 As String = ""    '간Under1cm1안쪽엽이하상 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM363")>
    Public Property GanDownLiver1Under1cm2 As String = ""    '간Under1cm1안쪽엽이하중 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM364")>
    Public Property GanDownLiver1Under1cm3 As String = ""    '간Under1cm1안쪽엽이하하 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM365")>
    Public Property GanDownLiver1Under1cm4 As String = ""    '간Under1cm1안쪽엽이하식도 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM366")>
    Public Property GanDownLiver1Under1cm5 As String = ""    '간Under1cm1안쪽엽이하좌측 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM367")>
    Public Property GanDownLiver1Under1cm6 As String = ""    '간Under1cm1안쪽엽이하우측 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM368")>
    Public Property GanDownLiver1Under1cm7 As String = ""    '간Under1cm1안쪽엽이하기타 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM369")>
    Public Property GanDownLiver1Under1cm8 As String = ""    '간Under1cm1안쪽엽이하기타명 	문자 50 cd3 없음	불가		없음	-

    <Newtonsoft.Json.JsonProperty("ITEM370")>
    Public Property GanDownLiver1Over1cm1 As String = ""    '간1Over_1cm안쪽엽이상상 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM371")>
    Public Property GanDownLiver1Over1cm2 As String = ""    '간1Over_1cm안쪽엽이상중 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM372")>
    Public Property GanDownLiver1Over1cm3 As String = ""    '간1Over_1cm안쪽엽이상하 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM373")>
    Public Property GanDownLiver1Over1cm4 As String = ""    '간1Over_1cm안쪽엽이상식도 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM374")>
    Public Property GanDownLiver1Over1cm5 As String = ""    '간1Over_1cm안쪽엽이상좌측 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM375")>
    Public Property GanDownLiver1Over1cm6 As String = ""    '간1Over_1cm안쪽엽이상우측 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM376")>
    Public Property GanDownLiver1Over1cm7 As String = ""    '간1Over_1cm안쪽엽이상기타 	문자 1 cd1 0 : 해당없음 1 : 있음 	 -	없음	-
    <Newtonsoft.Json.JsonProperty("ITEM377")>
    Public Property GanDownLiver1Over1cm8 As String = ""    '간1Over_1cm안쪽엽이상기타명 	문자 50 cd3 없음	불가		없음	-

    <Newtonsoft.Json.JsonProperty("ITEM378")>
    Public Property GanDownLiverSize1 As String = ""    '간반경4.5cm이상	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	225	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM379")>
    Public Property GanDownLiverSize2 As String = ""    '간반경7cm이상	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	226	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM380")>
    Public Property GanDownLiverSize3 As String = ""    '간크기정보없음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	227	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM381")>
    Public Property GanDownLiverKita1 As String = ""    '간용적이물로인한전방음영있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	228	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM382")>
    Public Property GanDownLiverKita2 As String = ""    '간지방있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	229	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM383")>
    Public Property GanDownLiverKita3 As String = ""    '간혈관종	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	230	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM384")>
    Public Property GanDownLiverKita4 As String = ""    '간담석증	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	231	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM385")>
    Public Property GanDownLiverKita5 As String = ""    '담낭용종	문자	1	cd1	0 : 해당없음 1 : 있음 	-		-	불가	232	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM386")>
    Public Property GanDownLiverKita6 As String = ""    '간기타항목	문자	1	cd1	0 : 해당없음 1 : 있음 	-		해당항목의 상세	불가	233	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM387")>
    Public Property GanDownLiverKita7 As String = ""    '간기타소견추가	문자	1	cd1	-	-	-	불가	610	활성	20190816
    <Newtonsoft.Json.JsonProperty("ITEM388")>
    Public Property GanDownLiverKita6Text As String = ""    '간기타항목 입력란	문자	500	-	-	-	-	불가	-	활성	20190606
    <Newtonsoft.Json.JsonProperty("ITEM389")>
    Public Property GanDownLiverKita7Text As String = ""    '간기타소견추가 입력란	문자	500	-	-	-	-	불가	-	활성	20190816

    <Newtonsoft.Json.JsonProperty("ITEM390")>
    Public Property GanDownMethod As String = ""    '간초음파검사실시방법	문자	1	ip96	0 : 실시하지 않음 1 : 일반영상  2 : 정밀영상	-	없음		010	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM391")>
    Public Property GanDownGeneral As String = ""    '일반영상장비	문자	1	ip37	0 : 실시하지 않음 1 : Scan 5mm 2 : Scan 2.5mm		-		없음	011	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM392")>
    Public Property GanDownPrecisionValue As String = ""    '정밀영상장비수치	문자	2	num(0~99)	00 : 해당없음 1 ~ : 사용된 장비의 MHz		-		없음		없음	불가	012	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM393")>
    Public Property GanDownPrecisionUnit As String = ""    '정밀영상장비단위	문자	3	ip45	00 : 해당없음 10 : MHz	-	-		불가	013	삭제	20171102
    <Newtonsoft.Json.JsonProperty("ITEM394")>
    Public Property GanDownStandards As String = ""    '검사기준	문자	1	ip32	0 : 해당없음 1 : 복부 간 초음파 2 : 복부 간 및 담낭 초음파	-			불가	014	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM395")>
    Public Property GanDownPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM396")>
    Public Property GanDownYmd As String = ""    '검진(연구)일	문자		num				없음	없음	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM397")>
    Public Property GanDownPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	063	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM398")>
    Public Property GanDownPrior As String = ""    '우선판독대상	문자	1		0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함			불가	196	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM399")>
    Public Property GanDownPanText As String = ""    '판정소견	문자		ip8				불가	064	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM400")>
    Public Property GanDownMemo As String = ""    '기타사항	문자		ip8				불가	065	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM401")>
    Public Property GanDownPanYmd As String = ""    '판정일자	문자	8일	성별(0~3) ip344		-	-	불가	066	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM402")>
    Public Property GanDownPanMeonheo As String = ""    '판정의사면허번호	문자	7	ip123				불가	067	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM403")>
    Public Property GanDownPanName As String = ""    '판정의사성명	문자	50	ip43			-	불가	068	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM404")>
    Public Property GanDownPanJumin As String = ""    '판정의사주민번호	문자	14	pw			-	-	불가	069	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM405")>
    Public Property GanDownFee As String = ""    '장애인비급여보건활동지원료간및담낭초음파검사	문자	1	ip6	0 : 해당없음 1 : 해당 		-	-	-	불가	234	활성	20170227
    <Newtonsoft.Json.JsonProperty("ITEM406")>
    Public Property GanDownMeonheo As String = ""    '판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM407")>
    Public Property GanDownName As String = ""    '판독의사성명	문자		ip43					불가	158	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM408")>
    Public Property GanDownPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026


    ' 유방
    <Newtonsoft.Json.JsonProperty("ITEM409")>
    Public Property YubangBunpo As String = ""    '검사분류	문자	1	cd1	0 : 해당없음 1 : 원외검사 2 : 내부검사	-		단건일경우	불가	235	활성	20170412
    ''' <summary>
    ''' This is a single-side code: "1" for right, "2" for left. One record cannot mark both sides
    ''' in this key, although the lesion flags below have separate right and left sets.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM410")>
    Public Property YubangBodypart As String = ""    '촬영부위	문자	1	cd1	0 : 해당없음 1 : 우측 2 : 좌측	-		단건일경우	불가	236	활성	20170412
    ''' <summary>
    ''' ITEM630 sits between ITEM410 and ITEM411. Its listed value is one digit, 0 to 9, and nothing
    ''' here holds the value to that range.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM630")>
    Public Property YubangPanorder As String = ""    '판독순서	문자	1	num(0~9)	0 : 해당없음 1~9 : 표시순서	-			불가	237	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM411")>
    Public Property YubangMethod As String = ""    '유방촬영실시방법	문자	1	cd1	0 : 해당없음 1 : 단건일경우  2 : 동반복합단계 3 : 확대촬영 4 : 자동노출	-	-	-	불가	238	활성	20170412

    ''' <summary>
    ''' Each breast group has a header, then seven right-side flags with a 50-character name, then
    ''' the same eight keys for the left side at +8. For example, YubangRight2_5 ITEM434 ↔
    ''' YubangLeft2_5 ITEM442.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM412")>
    Public Property YubangSogyeon1 As String = ""    '유방병변의위치있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	239	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM413")>
    Public Property YubangRight1_1 As String = ""    '유방병변의위치있음우측상내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	240	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM414")>
    Public Property YubangRight1_2 As String = ""    '유방병변의위치있음우측상내하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	241	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM415")>
    Public Property YubangRight1_3 As String = ""    '유방병변의위치있음우측하내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	242	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM416")>
    Public Property YubangRight1_4 As String = ""    '유방병변의위치있음우측하외상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	243	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM417")>
    Public Property YubangRight1_5 As String = ""    '유방병변의위치있음우측하외하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	244	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM418")>
    Public Property YubangRight1_6 As String = ""    '유방병변의위치있음우측전유두부	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	245	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM419")>
    Public Property YubangRight1_7 As String = ""    '유방병변의위치있음우측기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	246	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM420")>
    Public Property YubangRight1_7Text As String = ""    '유방병변의위치있음우측기타명	문자	50	cd3	-	-	-	불가	247	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM421")>
    Public Property YubangLeft1_1 As String = ""    '유방병변의위치있음좌측상내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	248	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM422")>
    Public Property YubangLeft1_2 As String = ""    '유방병변의위치있음좌측상내하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	249	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM423")>
    Public Property YubangLeft1_3 As String = ""    '유방병변의위치있음좌측하내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	250	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM424")>
    Public Property YubangLeft1_4 As String = ""    '유방병변의위치있음좌측하외상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	251	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM425")>
    Public Property YubangLeft1_5 As String = ""    '유방병변의위치있음좌측하외하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	252	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM426")>
    Public Property YubangLeft1_6 As String = ""    '유방병변의위치있음좌측전유두부	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	253	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM427")>
    Public Property YubangLeft1_7 As String = ""    '유방병변의위치있음좌측기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	254	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM428")>
    Public Property YubangLeft1_7Text As String = ""    '유방병변의위치있음좌측기타명	문자	50	cd3	-	-	-	불가	255	활성	20170412

    ''' <summary>
    ''' Each breast group spans one header and sixteen side keys, so headers fall at ITEM412 +
    ''' 17(n-1): 412, 429, 446.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM429")>
    Public Property YubangSogyeon2 As String = ""    '유방종괴진단BI_RADS분류있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	256	활성	20170412

    ''' <summary>
    ''' Categories _1 to _6 are separate keys, so nothing here stops more than one of them being "1"
    ''' at the same time.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM430")>
    Public Property YubangRight2_1 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS1	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	257	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM431")>
    Public Property YubangRight2_2 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS2	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	258	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM432")>
    Public Property YubangRight2_3 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS3	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	259	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM433")>
    Public Property YubangRight2_4 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS4	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	260	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM434")>
    Public Property YubangRight2_5 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS5	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	261	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM435")>
    Public Property YubangRight2_6 As String = ""    '유방종괴진단BI_RADS분류있음우측BIRADS6	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	262	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM436")>
    Public Property YubangRight2_7 As String = ""    '유방종괴진단BI_RADS분류있음우측기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	263	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM437")>
    Public Property YubangRight2_7Text As String = ""    '유방종괴진단BI_RADS분류있음우측기타명	문자	50	cd3	-	-	-	불가	264	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM438")>
    Public Property YubangLeft2_1 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS1	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	265	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM439")>
    Public Property YubangLeft2_2 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS2	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	266	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM440")>
    Public Property YubangLeft2_3 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS3	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	267	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM441")>
    Public Property YubangLeft2_4 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS4	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	268	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM442")>
    Public Property YubangLeft2_5 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS5	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	269	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM443")>
    Public Property YubangLeft2_6 As String = ""    '유방종괴진단BI_RADS분류있음좌측BIRADS6	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	270	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM444")>
    Public Property YubangLeft2_7 As String = ""    '유방종괴진단BI_RADS분류있음좌측기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	271	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM445")>
    Public Property YubangLeft2_7Text As String = ""    '유방종괴진단BI_RADS분류있음좌측기타명	문자	50	cd3	-	-	-	불가	272	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM446")>
    Public Property YubangSogyeon3 As String = ""    '유방병변의위치있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	273	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM447")>
    Public Property YubangRight3_1 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음상내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	274	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM448")>
    Public Property YubangRight3_2 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음상내하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	275	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM449")>
    Public Property YubangRight3_3 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	276	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM450")>
    Public Property YubangRight3_4 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하외상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	277	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM451")>
    Public Property YubangRight3_5 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하외하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	278	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM452")>
    Public Property YubangRight3_6 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음전유두부	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	279	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM453")>
    Public Property YubangRight3_7 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	280	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM454")>
    Public Property YubangRight3_7Text As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음기타명	문자	50	cd3	-	-	-	불가	281	활성	20170412

    <Newtonsoft.Json.JsonProperty("ITEM455")>
    Public Property YubangLeft3_1 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음상내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	282	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM456")>
    Public Property YubangLeft3_2 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음상내하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	283	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM457")>
    Public Property YubangLeft3_3 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하내상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	284	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM458")>
    Public Property YubangLeft3_4 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하외상위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	285	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM459")>
    Public Property YubangLeft3_5 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음하외하위	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	286	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM460")>
    Public Property YubangLeft3_6 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음전유두부	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	287	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM461")>
    Public Property YubangLeft3_7 As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음기타	문자	1	cd1	0 : 해당없음 1 : 있음 	-	없음	-	불가	288	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM462")>
    Public Property YubangLeft3_7Text As String = ""    '간쓸개질환의진단명과국제질병분류코드혼합있음기타명	문자	50	cd3	-	-	-	불가	289	활성	20170412

    ''' <summary>
    ''' The listed width is 3072 characters, the longest in the class. As a String it takes any
    ''' text, and no length is enforced here.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM463")>
    Public Property YubangPandokSogyeonText As String = ""    '판독소견	문자	3072	num			-	-	불가	290	활성	20170424

    <Newtonsoft.Json.JsonProperty("ITEM464")>
    Public Property YubangPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM465")>
    Public Property YubangYmd As String = ""    '검진(연구)일	문자		num				없음	 없음 	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM466")>
    Public Property YubangPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	- 	-	불가	291	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM467")>
    Public Property YubangPrior As String = ""    '우선판독대상	문자	1		0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함		-	-	-	-
    <Newtonsoft.Json.JsonProperty("ITEM468")>
    Public Property YubangMemo As String = ""    '기타사항	문자		ip8				불가	292	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM469")>
    Public Property YubangPanYmd As String = ""    '판정일자	문자	8일	성별(0~3) ip344	-	 - 	-	불가	293	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM470")>
    Public Property YubangPanMeonheo As String = ""    '판정의사면허번호	문자	7	ip123			-	불가	294	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM471")>
    Public Property YubangPanName As String = ""    '판정의사성명	문자	50	ip43			-	불가	295	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM472")>
    Public Property YubangPanJumin As String = ""    '판정의사주민번호	문자	14	pw			-	-	불가	296	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM473")>
    Public Property YubangFee As String = ""    '장애인비급여보건활동지원료유방촬영	문자	1	ip6	0 : 해당없음 1 : 해당 		-	-	-	불가	297	활성	20170227

    ''' <summary>
    ''' 판독_
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM474")>
    Public Property YubangPandokMeonheo As String = ""    '판독의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM475")>
    Public Property YubangPandokName As String = ""    '판독의사성명	문자		ip43					불가	158	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM476")>
    Public Property YubangPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026

    '1-3 부인과
    <Newtonsoft.Json.JsonProperty("ITEM477")>
    Public Property WombSamplestatus As String = ""    '표본의상태	문자	1	cd1	0 : 해당없음 1 : 만족 2 : 불만족	-	-	-	불가	298	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM478")>
    Public Property WombPresenceCell As String = ""    '상피세포의존재	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 없음	-	-	-	불가	299	활성	20170412
    ''' <summary>
    ''' The codes are 1 to 6, and 9; no "0" is listed, so leaving the key "" is the only unset
    ''' state.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM479")>
    Public Property WombYujindan As String = ""    '유진단	문자	1	ip25	1 : 음성 2 : 상피내암종제거불능 또는 의심 3 : 편평세포에서의유의미한이형성 4 : 편평세포암 5 : 선암 6 : 기타암주장의 악성세포 9 : 진단불가  -		불가	300	활성	20170412
    ''' <summary>
    ''' WombPsangpi and WombPsangpicell (ITEM480/481) carry the same trailing comment, as do
    ''' ITEM482/483. Each is a separate key, and setting one never sets the other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM480")>
    Public Property WombPsangpi As String = ""    '선암편평세포	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	301	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM481")>
    Public Property WombPsangpicell As String = ""    '선암편평세포	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	301	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM482")>
    Public Property WombSsangpi As String = ""    '선암	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	302	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM483")>
    Public Property WombSsangpicell As String = ""    '선암	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	302	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM484")>
    Public Property WombYujindanText As String = ""    '유진단그외항목	문자	50	cd3	0 : 해당없음 1 : 있음 2 : 의심	-			불가	303	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM485")>
    Public Property WombAddSogyeon As String = ""    '부인과질환관련추가소견있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-	-	해당되는경우,상세입력	불가	304	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM486")>
    Public Property WombAddSogyeonText As String = ""    '부인과질환관련추가소견그외항목	문자	50	cd3	-	-	-	해당되는경우,상세입력	불가	305	활성	20170424

    ''' <summary>
    ''' The Dup block repeats ITEM477-486 key for key at +10. For example, WombYujindan ITEM479 ↔
    ''' DupWombYujindan ITEM489, and WombAddSogyeonText ITEM486 ↔ DupWombAddSogyeonText ITEM496. The
    ''' two blocks are filled independently; nothing copies one into the other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM487")>
    Public Property DupWombSamplestatus As String = ""    '표본의상태	문자	1	cd1	0 : 해당없음 1 : 만족 2 : 불만족	-	-	-	불가	298	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM488")>
    Public Property DupWombPresenceCell As String = ""    '상피세포의존재	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 없음	-	-	-	불가	299	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM489")>
    Public Property DupWombYujindan As String = ""    '유진단	문자	1	ip25	1 : 음성 2 : 상피내암종제거불능 또는 의심 3 : 편평세포에서의유의미한이형성 4 : 편평세포암 5 : 선암 6 : 기타암주장의 악성세포 9 : 진단불가  -		불가	300	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM490")>
    Public Property DupWombPsangpi As String = ""    '선암편평세포	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	301	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM491")>
    Public Property DupWombPsangpicell As String = ""    '선암편평세포	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	301	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM492")>
    Public Property DupWombSsangpi As String = ""    '선암	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	302	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM493")>
    Public Property DupWombSsangpicell As String = ""    '선암	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의심	-	-	-	불가	302	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM494")>
    Public Property DupWombYujindanText As String = ""    '유진단그외항목	문자	50	cd3	0 : 해당없음 1 : 있음 2 : 의심	-			불가	303	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM495")>
    Public Property DupWombAddSogyeon As String = ""    '부인과질환관련추가소견있음	문자	1	cd1	0 : 해당없음 1 : 있음 	-	-	해당되는경우,상세입력	불가	304	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM496")>
    Public Property DupWombAddSogyeonText As String = ""    '부인과질환관련추가소견그외항목	문자	50	cd3	-	-	-	해당되는경우,상세입력	불가	305	활성	20170424

    <Newtonsoft.Json.JsonProperty("ITEM497")>
    Public Property WombPlace As String = ""    '실시기관명기호	문자		ip90					불가	013	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM498")>
    Public Property WombYmd As String = ""    '검진(연구)일	문자		num				없음	-	불가	014	삭제	20171026
    <Newtonsoft.Json.JsonProperty("ITEM499")>
    Public Property WombPangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행 	-	-	불가	306	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM500")>
    Public Property WombPrior As String = ""    '우선판독대상	문자	1		0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함		-	-	-	-
    <Newtonsoft.Json.JsonProperty("ITEM501")>
    Public Property WombPanText As String = ""    '판정소견	문자		ip8					불가	307	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM502")>
    Public Property WombMemo As String = ""    '기타사항	문자		ip8					불가	308	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM503")>
    Public Property WombPanYmd As String = ""    '판정일자	문자	8일	성별(0~3) ip344	-	-		불가	309	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM504")>
    Public Property WombPanmeonheo As String = ""    '판정의사면허번호	문자	7	ip123		-	-	불가	310	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM505")>
    Public Property WombPanName As String = ""    '판정의사성명	문자	50	ip43		-	-	불가	311	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM506")>
    Public Property WombPanJumin As String = ""    '판정의사주민번호	문자	14	pw	-	-	-	불가	312	활성	20171026

    <Newtonsoft.Json.JsonProperty("ITEM507")>
    Public Property WombFee As String = ""    '장애인비급여보건활동지원료자궁경부세포검사	문자	1	ip6	0 : 해당없음 1 : 해당 		-	-	-	불가	313	활성	20170227

    ''' <summary>
    ''' 예비검진진단의사 지정된 사람 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM508")>
    Public Property WombSampleGMeonheo As String = ""    '예비검진진단의사면허번호	문자		ip123					불가	157	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM509")>
    Public Property WombSampleGName As String = ""    '예비검진진단의사성명	문자		ip43					불가	158	활성	20171026
    ''' <summary>
    ''' 진단의사 면허 진단의사 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM510")>
    Public Property WombJindanMeonheo As String = ""    '(유방촬영) 진단의사면허번호	문자		ip123					불가	157	활성	20171026
    ''' <summary>
    ''' Besides the judging doctor (ITEM504-506), this section keeps two more doctor pairs,
    ''' ITEM508/509 and ITEM510/511, each filled on its own.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM511")>
    Public Property WombJindanName As String = ""    '(유방촬영) 진단의사성명	문자		ip43					불가	158	활성	20171026
    <Newtonsoft.Json.JsonProperty("ITEM512")>
    Public Property WombPwd As String = ""    '주민번호(비번)	문자	14	pw					불가	159	활성	20171026

    '1-6 폐암
    <Newtonsoft.Json.JsonProperty("ITEM513")>
    Public Property PyeMethod As String = ""    '검사방법	문자	1	ip34	01 : 단순흉부방사선X선 검사 02 : 흉부전산화단층촬영 \2017부터 사용		-		신고일 경우	불가	314	활성	20170413
    ''' <summary>
    ''' This value is kept as text, with no unit or range check.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM514")>
    Public Property PyeCTDIvol As String = ""    'CTDI_vol	문자		num				불가	5살제외 15	활성	20180824
    <Newtonsoft.Json.JsonProperty("ITEM515")>
    Public Property PyePrevct As String = ""    '영상가이드라인대비횟수	문자	1	enum	0 : 해당없음 \5 : 기준이후 1회 실시 \16 : 기준이후 2회 실시		-		신고일 경우	불가	315	활성	20170413
    ''' <summary>
    ''' Year and month are separate strings. The month range 1 to 12 is listed but not checked, and
    ''' "3" and "03" are different values to anything comparing strings.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM516")>
    Public Property PyeprevYear As String = ""    '기존연도	문자		num				불가	316	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM517")>
    Public Property PyeprevMonth As String = ""    '기존월	문자		num			1~12	불가	317	활성	20170413

    ''' <summary>
    ''' There are six site blocks of eight keys each: Yumu, Seongsang, Position, Size, Sizemm,
    ''' Point, Gumsa and GumsaStatus. Site n starts at ITEM518 + 8(n-1). For example, PyeSize4 = 518
    ''' + 24 + 3 = ITEM545, and PyeGumsaStatus6 = 558 + 7 = ITEM565.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM518")>
    Public Property PyeYumu1 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	피부	불가	318	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM519")>
    Public Property PyeSeongsang1 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	피부	불가	319	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM520")>
    Public Property PyePosition1 As String = ""    '위치	문자	1	num(0~9)		-	-	피부	불가	320	활성	20170413
    ''' <summary>
    ''' The size band here and the millimetre value in ITEM522 are independent keys; nothing derives
    ''' one from the other.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM521")>
    Public Property PyeSize1 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	피부	불가	321	활성	20170413
    ''' <summary>
    ''' This is listed as a three-digit millimetre value. It is held as a String, so a padded value
    ''' such as "007" is sent unchanged; a numeric property would drop the padding.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM522")>
    Public Property PyeSizemm1 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	피부	불가	322	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM523")>
    Public Property PyePoint1 As String = ""    '점수	문자		num		-	-	피부	불가	323	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM524")>
    Public Property PyeGumsa1 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	피부	불가	324	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM525")>
    Public Property PyeGumsaStatus1 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	325	활성	20170413

    <Newtonsoft.Json.JsonProperty("ITEM526")>
    Public Property PyeYumu2 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	갑상선	불가	326	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM527")>
    Public Property PyeSeongsang2 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	갑상선	불가	327	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM528")>
    Public Property PyePosition2 As String = ""    '위치	문자	1	num(0~9)		-	-	갑상선	불가	328	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM529")>
    Public Property PyeSize2 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	갑상선	불가	329	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM530")>
    Public Property PyeSizemm2 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	갑상선	불가	330	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM531")>
    Public Property PyePoint2 As String = ""    '점수	문자		num		-	-	갑상선	불가	331	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM532")>
    Public Property PyeGumsa2 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	갑상선	불가	332	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM533")>
    Public Property PyeGumsaStatus2 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	333	활성	20170413

    <Newtonsoft.Json.JsonProperty("ITEM534")>
    Public Property PyeYumu3 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	흉부	불가	334	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM535")>
    Public Property PyeSeongsang3 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	흉부	불가	335	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM536")>
    Public Property PyePosition3 As String = ""    '위치	문자	1	num(0~9)		-	-	흉부	불가	336	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM537")>
    Public Property PyeSize3 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	흉부	불가	337	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM538")>
    Public Property PyeSizemm3 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	흉부	불가	338	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM539")>
    Public Property PyePoint3 As String = ""    '점수	문자		num		-	-	흉부	불가	339	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM540")>
    Public Property PyeGumsa3 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	흉부	불가	340	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM541")>
    Public Property PyeGumsaStatus3 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	341	활성	20170413
    '1-6 폐암
    <Newtonsoft.Json.JsonProperty("ITEM542")>
    Public Property PyeYumu4 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	유방	불가	326	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM543")>
    Public Property PyeSeongsang4 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	유방	불가	327	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM544")>
    Public Property PyePosition4 As String = ""    '위치	문자	1	num(0~9)		-	-	유방	불가	328	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM545")>
    Public Property PyeSize4 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	유방	불가	329	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM546")>
    Public Property PyeSizemm4 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	유방	불가	330	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM547")>
    Public Property PyePoint4 As String = ""    '점수	문자		num		-	-	유방	불가	331	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM548")>
    Public Property PyeGumsa4 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	유방	불가	332	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM549")>
    Public Property PyeGumsaStatus4 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	333	활성	20170413
    '1-6 폐암
    <Newtonsoft.Json.JsonProperty("ITEM550")>
    Public Property PyeYumu5 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	복부	불가	326	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM551")>
    Public Property PyeSeongsang5 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	복부	불가	327	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM552")>
    Public Property PyePosition5 As String = ""    '위치	문자	1	num(0~9)		-	-	복부	불가	328	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM553")>
    Public Property PyeSize5 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	복부	불가	329	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM554")>
    Public Property PyeSizemm5 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	복부	불가	330	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM555")>
    Public Property PyePoint5 As String = ""    '점수	문자		num		-	-	복부	불가	331	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM556")>
    Public Property PyeGumsa5 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	복부	불가	332	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM557")>
    Public Property PyeGumsaStatus5 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	333	활성	20170413 
    '1-6 폐암
    <Newtonsoft.Json.JsonProperty("ITEM558")>
    Public Property PyeYumu6 As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	골반	불가	326	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM559")>
    Public Property PyeSeongsang6 As String = ""    '성상	문자	1	cd1	1 : 결절 2 : 국소적 미세결절 3 : 몸통에 퍼진 미세결절 4 : 휴식	0 : 해당없음 1 : 있음		-	골반	불가	327	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM560")>
    Public Property PyePosition6 As String = ""    '위치	문자	1	num(0~9)		-	-	골반	불가	328	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM561")>
    Public Property PyeSize6 As String = ""    '크기	문자	1	ip104	1 : 미세 2 : 소 3 : 중 4 : 대 5 : 매우 큼		-	-	골반	불가	329	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM562")>
    Public Property PyeSizemm6 As String = ""    'mm	문자		3자리 표기 입력하지 않으면 추후 자동 입력 		-	-	골반	불가	330	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM563")>
    Public Property PyePoint6 As String = ""    '점수	문자		num		-	-	골반	불가	331	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM564")>
    Public Property PyeGumsa6 As String = ""    '경피적추가검사항목	문자	1	cd3	0 : 해당없음 1 : 있음		-	골반	불가	332	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM565")>
    Public Property PyeGumsaStatus6 As String = ""    '경피적추가검사실시	문자	1	ip133	0 : 해당없음 1 : 결과회신 예정 2 : 시행 안함	-	-	-	불가	333	활성	20170413


    ''' <summary>
    ''' The airway finding has only presence and position here, at ITEM566 and ITEM567. Its
    ''' classification and follow-up texts are ITEM634 and ITEM635, declared just below, out of
    ''' numeric order, each listed at 100 characters.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM566")>
    Public Property PyeGidoYumu As String = ""    '소견유무	문자	1	cd1	0 : 해당없음 1 : 있음		-	기도	불가	326	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM567")>
    Public Property PyeGidoposition As String = ""    '위치	문자	1	num(0~9)		-	-	기도	불가	328	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM634")>
    Public Property PyeGidobunlyu As String = ""    ' 분류 	문자	100
    <Newtonsoft.Json.JsonProperty("ITEM635")>
    Public Property PyeGidogumsa As String = ""    '추가검사	란	문자	100
    ''' <summary>
    ''' 기타시사 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM568")>
    Public Property PyeGidoSisa As String = ""    '기타시사폐암	문자	1	cd1	0 : 해당없음 1 : 있음 2 : 의증	-	-	폐암	불가	342	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM569")>
    Public Property PyeGidoSisaText As String = ""    '기타시사폐암그외항목 	문자 	50 	cd3

    ''' <summary>
    ''' Nine flags share the same listed description, so only the key (ITEM570-578) tells them
    ''' apart. ITEM579 is the text for the ninth.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM570")>
    Public Property PyeGidochk1 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	343	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM571")>
    Public Property PyeGidochk2 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	344	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM572")>
    Public Property PyeGidochk3 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	345	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM573")>
    Public Property PyeGidochk4 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	346	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM574")>
    Public Property PyeGidochk5 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	347	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM575")>
    Public Property PyeGidochk6 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	348	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM576")>
    Public Property PyeGidochk7 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	349	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM577")>
    Public Property PyeGidochk8 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	350	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM578")>
    Public Property PyeGidochk9 As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	351	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM579")>
    Public Property PyeGidochk9Text As String = ""    '특이사항 그외항목	문자	50	cd3	0 : 해당없음 1 : 있음		-	폐암	불가	352	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM580")>
    Public Property PyeGidobihack As String = ""    '특이사항	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	353	활성	20170413
    ''' <summary>
    ''' The codes "00" and "01" are kept as two-character strings, as in the other judgment-type
    ''' keys.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM581")>
    Public Property PyePangubun As String = ""    '판정구분	문자	1	ip65	00: 해당없음 01: 판정시행  	-	-	폐암	불가	354	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM582")>
    Public Property PyePankind As String = ""    '판정종류	문자	1	ip50	00: 직접 01: 원격	-	-	폐암	불가	355	활성	20170413

    ''' <summary>
    ''' ITEM610 comes before ITEM583, its text partner. The pair is linked only by name, and the
    ''' text is not cleared when the flag is "0".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM610")>
    Public Property PyeKitachk6 As String = ""    '기타	문자	1	cd1	0 : 해당없음 1 : 있음		-	폐암	불가	356	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM583")>
    Public Property PyeKitachk6Text As String = ""    '기타 그외항목	문자	50	cd3	0 : 해당없음 1 : 있음		-	폐암	불가	357	활성	20170413
    ''' <summary>
    ''' The judgment text is listed at 512 characters and ITEM585 at 800. Neither is capped by the
    ''' model.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM584")>
    Public Property PyePanMemo As String = ""    '판정소견	문자	512	num	-	-	-	폐암	불가	358	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM585")>
    Public Property PyeKitaMemo As String = ""    '기타사항	문자	800	num	-	-	-	폐암	불가	359	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM586")>
    Public Property PyeFee As String = ""    '장애인비급여보건활동지원료단순흉부방사선촬영	문자	1	ip6	0 : 해당없음 1 : 해당 	-	-	-	불가	360	활성	20170227
    <Newtonsoft.Json.JsonProperty("ITEM587")>
    Public Property PyeYmd As String = ""    '검진(연구)일	문자		num	-	-	-	불가	361	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM588")>
    Public Property PyePlace As String = ""    '실시기관명기호	문자		ip90					불가	362	활성	20170427

    ''' <summary>
    ''' 판독의사
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM589")>
    Public Property PyePandokMeonheo As String = ""    '판독의사면허번호	문자	7	ip123	-	-	-	불가	363	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM590")>
    Public Property PyePandokName As String = ""    '판독의사성명	문자	50	ip43	-	-	-	불가	364	활성	20170412
    ''' <summary>
    ''' Unlike the reading-doctor pairs in the other sections, which have only a licence and a name,
    ''' the lung reading doctor also has an ID key, ITEM591.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM591")>
    Public Property PyePandokJumin As String = ""    '판독의사주민번호	문자	14	pw	-	-	-	불가	365	활성	20171102

    <Newtonsoft.Json.JsonProperty("ITEM592")>
    Public Property PyePanYmd As String = ""    '판정일자	문자	8일	성별(0~3) ip344	-	-	-	불가	366	활성	20170412
    ''' <summary>
    ''' 판정의사 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM593")>
    Public Property PyePanMeonheo As String = ""    '판정의사면허번호	문자	7	ip123	-	-	-	불가	367	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM594")>
    Public Property PyePanName As String = ""    '판정의사성명	문자	50	ip43	-	-	-	불가	368	활성	20170412
    <Newtonsoft.Json.JsonProperty("ITEM595")>
    Public Property PyePanJumin As String = ""    '판정의사주민번호	문자	14	pw	-	-	-	불가	369	활성	20171102

    <Newtonsoft.Json.JsonProperty("ITEM596")>
    Public Property PyePrior As String = ""    '우선판독대상	문자	1		0 : 해당없음 1 : 추적검사 필요  2 : 임상적으로 중요함		-	-	-	-

    <Newtonsoft.Json.JsonProperty("ITEM597")>
    Public Property PyePwd As String = ""    '주민번호(비번)	문자	14	pw	-	-	-	불가	370	활성	20171102

    <Newtonsoft.Json.JsonProperty("ITEM598")>
    Public Property PyeSangdam As String = ""    '상담여부 	문자 	1 	ip370 	0 : 해당없음 
    ''' <summary>
    ''' 금성상 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM599")>
    Public Property PyeGeumsang As String = ""    '금성상 	문자 	1 	ip3 	0 : 해당없음 
    ''' <summary>
    ''' 금상담일자 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM600")>
    Public Property PyeSangYmd As String = ""    '금성상 	문자 	1 	ip371 	0 : 해당없음 
    ''' <summary>
    ''' 상담기관기호 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM601")>
    Public Property PyeSangPlace As String = ""    '금성상 	문자 	1 	ip372 	0 : 해당없음   
    ''' <summary>
    ''' 상담의사면허번호 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM602")>
    Public Property PyeSangMeonheo As String = ""    '금성상 	문자 	1 	ip373 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM603")>
    Public Property PyeSangName As String = ""    '금성상 	문자 	1 	ip374 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM604")>
    Public Property PyeSangJumin As String = ""    '금성상 	문자 	1 	ip375 	0 : 해당없음 

    ''' <summary>
    ''' 폐암 문답 
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM631")>
    Public Property pyeSmokingyumu As String = "" '흡연력	문자	1	ip121	0 : 해당없음 \1 : 예 \2 : 아니요 \3 : 모름..
    ''' <summary>
    ''' Years are listed up to three characters and amount up to four. Both are kept as strings,
    ''' with no numeric parse or range check here.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM632")>
    Public Property PyeSmokingyear As String = "" '흡연년수	문자	3	num	  	없음	없음	-	-	-	-
    <Newtonsoft.Json.JsonProperty("ITEM633")>
    Public Property PyeSmokingMonth As String = "" '흡연량	문자	4	num	  	없음	없음	-	-	-	-

    ''' <summary>
    ''' ITEM611 to ITEM628 follow ITEM631 to ITEM633 in this file. The numbers, not the order,
    ''' identify them.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM611")>
    Public Property PyeSangdamyumu As String = "" '의학적 상담 여부 	문자 	1 	ip121 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM612")>
    Public Property PyeSangdamtime As String = "" '의학적 상담 실시 시간 	문자 	3 	num 	
    <Newtonsoft.Json.JsonProperty("ITEM613")>
    Public Property PyeRxyumu As String = "" '처방 여부 	문자 	1 	ip121 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM614")>
    Public Property PyeRxchk1 As String = "" '처방내용 	문자 	1 	ip376 	0 : 해당없음 
    ''' <summary>
    ''' PyeRxchk2 to PyeRxchk4 have no trailing comment. They sit between PyeRxchk1 (ITEM614) and
    ''' PyeRxchkKita (ITEM618), and the text is at ITEM619.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM615")>
    Public Property PyeRxchk2 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM616")>
    Public Property PyeRxchk3 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM617")>
    Public Property PyeRxchk4 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM618")>
    Public Property PyeRxchkKita As String = "" '기타 	문자 	1 	ip376
    <Newtonsoft.Json.JsonProperty("ITEM619")>
    Public Property PyeRxchkKitaText As String = "" '기타명 	문자 	500 	ip377 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM620")>
    Public Property PyeJegongYumu As String = "" '처방 또는 제공 여부 	문자 	1 	ip121 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM621")>
    Public Property PyeYeongyeYumu As String = "" '영양 제제 제공 여부 	문자 	1 	ip121 	0 : 해당없음 
    ''' <summary>
    ''' There are six flags (ITEM622-627) and a 500-character text (ITEM628). ITEM626 and ITEM627
    ''' both carry the "other" note, so the text is not tied to just one of them.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM622")>
    Public Property PyeGigwanchk1 As String = "" '의뢰 기관 	문자 	1 	ip379 	0 : 해당없음 
    <Newtonsoft.Json.JsonProperty("ITEM623")>
    Public Property PyeGigwanchk2 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM624")>
    Public Property PyeGigwanchk3 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM625")>
    Public Property PyeGigwanchk4 As String = ""
    <Newtonsoft.Json.JsonProperty("ITEM626")>
    Public Property PyeGigwanchk5 As String = "" '기타 	문자 	1 	ip379
    <Newtonsoft.Json.JsonProperty("ITEM627")>
    Public Property PyeGigwanchk6 As String = "" '기타 	문자 	1 	ip379
    <Newtonsoft.Json.JsonProperty("ITEM628")>
    Public Property PyeGigwanchkKitaText As String = "" '기타명 	문자 	500 	ip380 

    ''' <summary>
    ''' ITEM605 to ITEM608 are declared last, although their keys are lower than ITEM609 to ITEM635
    ''' above.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM605")>
    Public Property ResultMethod As String = ""    '결과통보방법	문자	1	ip381	0 : 해당없음 1 : OCR 2 : e-mail	-	-	불가	371	활성	20170413
    ''' <summary>
    ''' The notification date is kept as text, like every other date in the class, with no format
    ''' check.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM606")>
    Public Property ResultMethodYmd As String = ""    '결과통보방법통보(meail 전송)일	문자	8일	성별(0~3) ip344	-	-	-	불가	372	활성	20170412
    ''' <summary>
    ''' This is a single-character code from 0 to 4; "0" is the listed not-used value.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM607")>
    Public Property UseofResult As String = ""    '결과사용여부활용여부	문자	1	ip261	0 : 사용 하지않음 1 : 임상과의뢰 2 : 대상자추적 3 : 등록암환자 4 : 등록암이 아닌환자		-	-	불가	373	활성	20170413
    <Newtonsoft.Json.JsonProperty("ITEM608")>
    Public Property UseofResultYmd As String = ""    '결과활용일	문자	8일	성별(0~3) ip344	-	-	-	불가	374	활성	20170413

    ''' <summary>
    ''' This defaults to a single space, not "", so a record that never assigns it sends " ".
    ''' Changing the default changes every such record.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM636")>
    Public Property SPACE As String = " "

    ''' <summary>
    ''' END is a VB keyword, hence the brackets; the JSON key is still ITEM637. It has the highest
    ''' key number in the class and defaults to "E", the only letter default.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("ITEM637")>
    Public Property [END] As String = "E"

End Class
