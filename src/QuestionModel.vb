Imports Newtonsoft.Json

''' <summary>
''' Data record for the questionnaire. Each property is sent under the key in its JsonProperty
''' attribute (ITEM0 to ITEM107), not under its own name.
''' </summary>
Public Class QuestionModel
    '''<summary>
    ''' 파일구분
    ''' </summary>
    <JsonProperty("ITEM0")>
    Public Property FileType As String = ""

    '''<summary>
    ''' 청구년도
    ''' </summary>
    <JsonProperty("ITEM1")>
    Public Property Yyyy As String = ""

    '''<summary>
    ''' 주민번호
    ''' </summary>
    <JsonProperty("ITEM2")>
    Public Property Jumin As String = ""

    '''<summary>
    ''' 정신질환ID
    ''' </summary>
    <JsonProperty("ITEM3")>
    Public Property Jungno As String = ""

    '''<summary>
    ''' 지역번호
    ''' </summary>
    <JsonProperty("ITEM4")>
    Public Property Phone_AreaCode As String = ""

    '''<summary>
    ''' 국번호
    ''' </summary>
    <JsonProperty("ITEM5")>
    Public Property Phone_CountryCode As String = ""

    '''<summary>
    ''' 전화번호
    ''' </summary>
    <JsonProperty("ITEM6")>
    Public Property Phone_Number As String = ""

    '''<summary>
    ''' 지역번호(휴대폰)
    ''' </summary>
    <JsonProperty("ITEM7")>
    Public Property MPhone_AreaCode As String = ""

    '''<summary>
    ''' 국번호(휴대폰)
    ''' </summary>
    <JsonProperty("ITEM8")>
    Public Property MPhone_CountryCode As String = ""

    '''<summary>
    ''' 전화번호(휴대폰)
    ''' </summary>
    <JsonProperty("ITEM9")>
    Public Property MPhone_Number As String = ""

    '''<summary>
    ''' 이메일주소
    ''' </summary>
    <JsonProperty("ITEM10")>
    Public Property EmailAddress As String = ""

    '''<summary>
    ''' 통신수단권
    ''' </summary>
    <JsonProperty("ITEM11")>
    Public Property SendMethod As String = ""

    '''<summary>
    ''' 정신보건사업 참여 대상 정신질환자 선정절차 및 그 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM12")>
    Public Property Dis1_1 As String = ""

    '''<summary>
    ''' 상담 및 교육ㆍ정보제공, ACT사례관리 서비스의 내용 중 본인의 욕구와 부족한 사항에 대한 평가
    ''' </summary>
    <JsonProperty("ITEM13")>
    Public Property Dis1_2 As String = ""

    '''<summary>
    ''' 재사정을 위해서는 시설 및 서비스 이용이 일정기간 제한됨을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM14")>
    Public Property Dis1_3 As String = ""

    '''<summary>
    ''' 사례관리 수행 과정에서 '동의하지 않을 경우'후속서비스 적용에 중대한 제한이 있음을 인지하고 숙지하였다.
    ''' </summary>
    <JsonProperty("ITEM15")>
    Public Property Dis1_4 As String = ""

    '''<summary>
    ''' 기타 정신보건사업 참여 대상 정신질환자 선정절차 및 그 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM16")>
    Public Property Dis1_5 As String = ""

    '''<summary>
    ''' 류머티즘 관절염 치료제를 사용하시고 있습니까?
    ''' </summary>
    <JsonProperty("ITEM17")>
    Public Property Dis1_6 As String = ""

    '''<summary>
    ''' 방사선 치료를 받으셨거나 항암제 복용환자입니까?
    ''' </summary>
    <JsonProperty("ITEM18")>
    Public Property Dis1_7 As String = ""

    '''<summary>
    ''' 『서약서』의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM19")>
    Public Property Med1_1 As String = ""

    '''<summary>
    ''' 「교육․정보제공 동의」의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM20")>
    Public Property Med1_2 As String = ""

    '''<summary>
    ''' 「건강검진 비용 보전에 관한 동의」의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM21")>
    Public Property Med1_3 As String = ""

    '''<summary>
    ''' 「개인정보의 수집 및 이용에 대한 동의서 」의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM22")>
    Public Property Med1_4 As String = ""

    '''<summary>
    ''' 「고유식별정보 수집 및 이용, 제공에 대한 동의 」의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM23")>
    Public Property Med1_5 As String = ""

    '''<summary>
    ''' 「민감정보(건강정보) 수집 및 이용, 제공에 대한 동의 」의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM24")>
    Public Property Med1_6 As String = ""

    '''<summary>
    ''' 기타 정신보건사업 참여 사전 설명 및 동의서의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM25")>
    Public Property Med1_7 As String = ""

    '''<summary>
    ''' 시설 및 서비스 선택 시 불이익 등 권리에 대해 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM26")>
    Public Property Dis2_1 As String = ""

    '''<summary>
    ''' 생활시설(사회복귀시설, 요양시설), 공동생활가정 이용 시 “『서약서』의 내용 검토 후 서명하여야 한다.
    ''' </summary>
    <JsonProperty("ITEM27")>
    Public Property Dis2_2 As String = ""

    '''<summary>
    ''' 생활시설(사회복귀시설, 요양시설), 공동생활가정에 대한 정보와 지방자치단체별 시설 목록에 대한 내용을 제공하였다.
    ''' </summary>
    <JsonProperty("ITEM28")>
    Public Property Dis2_3 As String = ""

    '''<summary>
    ''' 필요시 근거리 등의 추가로 거주지역을 결정할 수 있음을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM29")>
    Public Property Dis2_4 As String = ""

    '''<summary>
    ''' 기타 시설선택에 대한 사전 설명 및 동의서의 내용을 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM30")>
    Public Property Dis2_5 As String = ""

    '''<summary>
    ''' 신체손상 등에 따른 부작용 책임 범위에 대해 인지하였다.
    ''' </summary>
    <JsonProperty("ITEM31")>
    Public Property Dis3 As String = ""

    '''<summary>
    ''' 흡연여부
    ''' </summary>
    <JsonProperty("ITEM32")>
    Public Property Smoking4 As String = ""

    '''<summary>
    ''' 1일 평균 흡연량
    ''' </summary>
    <JsonProperty("ITEM33")>
    Public Property Smoking4_1 As String = ""

    '''<summary>
    ''' 전체
    ''' </summary>
    <JsonProperty("ITEM34")>
    Public Property SmokingTotal4_1 As String = ""

    '''<summary>
    ''' 군입대 전
    ''' </summary>
    <JsonProperty("ITEM35")>
    Public Property Smokingg4_1 As String = ""

    '''<summary>
    ''' 군입대 후
    ''' </summary>
    <JsonProperty("ITEM36")>
    Public Property Smokingy4_1 As String = ""

    '''<summary>
    ''' 과거 1개월간 흡연여부
    ''' </summary>
    <JsonProperty("ITEM37")>
    Public Property Smoking5 As String = ""

    '''<summary>
    ''' 1일 평균 흡연량
    ''' </summary>
    <JsonProperty("ITEM38")>
    Public Property Smoking5_1 As String = ""

    '''<summary>
    ''' 전체
    ''' </summary>
    <JsonProperty("ITEM39")>
    Public Property SmokingTotal5_1 As String = ""

    '''<summary>
    ''' 군입대 전
    ''' </summary>
    <JsonProperty("ITEM40")>
    Public Property Smokingg5_1 As String = ""

    '''<summary>
    ''' 군입대 후
    ''' </summary>
    <JsonProperty("ITEM41")>
    Public Property Smokingy5_1 As String = ""

    '''<summary>
    ''' 금연시도여부
    ''' </summary>
    <JsonProperty("ITEM42")>
    Public Property Smoking6 As String = ""

    '''<summary>
    ''' 금연경험기간
    ''' </summary>
    <JsonProperty("ITEM43")>
    Public Property Smoking6_1 As String = ""

    '''<summary>
    ''' 음주여부
    ''' </summary>
    <JsonProperty("ITEM44")>
    Public Property AlcoholJugi As String = ""

    '''<summary>
    ''' 음주경험
    ''' </summary>
    <JsonProperty("ITEM45")>
    Public Property Alcohol7 As String = ""

    '''<summary>
    ''' 소주 초음주연령-전체
    ''' </summary>
    <JsonProperty("ITEM46")>
    Public Property Sojuj7_1 As String = ""

    '''<summary>
    ''' 소주 최근음주연령 - 전체
    ''' </summary>
    <JsonProperty("ITEM47")>
    Public Property Sojub7_1 As String = ""

    '''<summary>
    ''' 소주 평균음주량 - 전체
    ''' </summary>
    <JsonProperty("ITEM48")>
    Public Property Sojuc7_1 As String = ""

    '''<summary>
    ''' 소주 음주횟수 - 전체
    ''' </summary>
    <JsonProperty("ITEM49")>
    Public Property Sojucc7_1 As String = ""

    '''<summary>
    ''' 맥주 초음주연령-전체
    ''' </summary>
    <JsonProperty("ITEM50")>
    Public Property Beerj7_1 As String = ""

    '''<summary>
    ''' 맥주 최근음주연령 - 전체
    ''' </summary>
    <JsonProperty("ITEM51")>
    Public Property Beerb7_1 As Object

    '''<summary>
    ''' 맥주 평균음주량 - 전체
    ''' </summary>
    <JsonProperty("ITEM52")>
    Public Property Beerc7_1 As String = ""

    '''<summary>
    ''' 맥주 음주횟수 - 전체
    ''' </summary>
    <JsonProperty("ITEM53")>
    Public Property Beercc7_1 As String = ""

    '''<summary>
    ''' 양주 초음주연령-전체
    ''' </summary>
    <JsonProperty("ITEM54")>
    Public Property Whiskeyj7_1 As String = ""

    '''<summary>
    ''' 양주 최근음주연령 - 전체
    ''' </summary>
    <JsonProperty("ITEM55")>
    Public Property Whiskeyb7_1 As String = ""

    '''<summary>
    ''' 양주 평균음주량 - 전체
    ''' </summary>
    <JsonProperty("ITEM56")>
    Public Property Whiskeyc7_1 As String = ""

    '''<summary>
    ''' 양주 음주횟수 - 전체
    ''' </summary>
    <JsonProperty("ITEM57")>
    Public Property Whiskeycc7_1 As String = ""

    '''<summary>
    ''' 막걸리 초음주연령-전체
    ''' </summary>
    <JsonProperty("ITEM58")>
    Public Property Makgeollij7_1 As String = ""

    '''<summary>
    ''' 막걸리 최근음주연령 - 전체
    ''' </summary>
    <JsonProperty("ITEM59")>
    Public Property Makgeollib7_1 As String = ""

    '''<summary>
    ''' 막걸리 평균음주량 - 전체
    ''' </summary>
    <JsonProperty("ITEM60")>
    Public Property Makgeollic7_1 As String = ""

    '''<summary>
    ''' 막걸리 음주횟수 - 전체
    ''' </summary>
    <JsonProperty("ITEM61")>
    Public Property Makgeollicc7_1 As String = ""

    '''<summary>
    ''' 기타 초음주연령-전체
    ''' </summary>
    <JsonProperty("ITEM62")>
    Public Property Winej7_1 As String = ""

    '''<summary>
    ''' 기타 최근음주연령 - 전체
    ''' </summary>
    <JsonProperty("ITEM63")>
    Public Property Wineb7_1 As String = ""

    '''<summary>
    ''' 기타 평균음주량 - 전체
    ''' </summary>
    <JsonProperty("ITEM64")>
    Public Property Winec7_1 As String = ""

    '''<summary>
    ''' 기타 음주횟수 - 전체
    ''' </summary>
    <JsonProperty("ITEM65")>
    Public Property Winecc7_1 As String = ""

    '''<summary>
    ''' 소주 초음주연령-군입대 전
    ''' </summary>
    <JsonProperty("ITEM66")>
    Public Property Sojuj7_2 As String = ""

    '''<summary>
    ''' 소주 최근음주연령 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM67")>
    Public Property Sojub7_2 As String = ""

    '''<summary>
    ''' 소주 평균음주량 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM68")>
    Public Property Sojuc7_2 As String = ""

    '''<summary>
    ''' 소주 음주횟수 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM69")>
    Public Property Sojucc7_2 As String = ""

    '''<summary>
    ''' 맥주 초음주연령-군입대 전
    ''' </summary>
    <JsonProperty("ITEM70")>
    Public Property Beerj7_2 As String = ""

    '''<summary>
    ''' 맥주 최근음주연령 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM71")>
    Public Property Beerb7_2 As Object

    '''<summary>
    ''' 맥주 평균음주량 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM72")>
    Public Property Beerc7_2 As String = ""

    '''<summary>
    ''' 맥주 음주횟수 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM73")>
    Public Property Beercc7_2 As String = ""

    '''<summary>
    ''' 양주 초음주연령-군입대 전
    ''' </summary>
    <JsonProperty("ITEM74")>
    Public Property Whiskeyj7_2 As String = ""

    '''<summary>
    ''' 양주 최근음주연령 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM75")>
    Public Property Whiskeyb7_2 As String = ""

    '''<summary>
    ''' 양주 평균음주량 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM76")>
    Public Property Whiskeyc7_2 As String = ""

    '''<summary>
    ''' 양주 음주횟수 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM77")>
    Public Property Whiskeycc7_2 As String = ""

    '''<summary>
    ''' 막걸리 초음주연령-군입대 전
    ''' </summary>
    <JsonProperty("ITEM78")>
    Public Property Makgeollij7_2 As String = ""

    '''<summary>
    ''' 막걸리 최근음주연령 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM79")>
    Public Property Makgeollib7_2 As String = ""

    '''<summary>
    ''' 막걸리 평균음주량 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM80")>
    Public Property Makgeollic7_2 As String = ""

    '''<summary>
    ''' 막걸리 음주횟수 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM81")>
    Public Property Makgeollicc7_2 As String = ""

    '''<summary>
    ''' 기타 초음주연령-군입대 전
    ''' </summary>
    <JsonProperty("ITEM82")>
    Public Property Winej7_2 As String = ""

    '''<summary>
    ''' 기타 최근음주연령 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM83")>
    Public Property Wineb7_2 As String = ""

    '''<summary>
    ''' 기타 평균음주량 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM84")>
    Public Property Winec7_2 As String = ""

    '''<summary>
    ''' 기타 음주횟수 - 군입대 전
    ''' </summary>
    <JsonProperty("ITEM85")>
    Public Property Winecc7_2 As String = ""

    '''<summary>
    ''' 최근30일 운동일수
    ''' </summary>
    <JsonProperty("ITEM86")>
    Public Property Exday8_1 As String = ""

    '''<summary>
    ''' 최근30일 운동시간 
    ''' </summary>
    <JsonProperty("ITEM87")>
    Public Property Extime8_2 As String = ""

    '''<summary>
    ''' 최근30일 운동분
    ''' </summary>
    <JsonProperty("ITEM88")>
    Public Property Exmin8_2 As String = ""

    '''<summary>
    ''' 평소 운동일수
    ''' </summary>
    <JsonProperty("ITEM89")>
    Public Property Exday9_1 As String = ""

    '''<summary>
    ''' 평소 운동시간 
    ''' </summary>
    <JsonProperty("ITEM90")>
    Public Property Extime9_2 As String = ""

    '''<summary>
    ''' 평소 운동분
    ''' </summary>
    <JsonProperty("ITEM91")>
    Public Property Exmin9_2 As String = ""

    '''<summary>
    ''' 하루 좌식시간
    ''' </summary>
    <JsonProperty("ITEM92")>
    Public Property Exday10 As String = ""

    '''<summary>
    ''' 식사횟수
    ''' </summary>
    <JsonProperty("ITEM93")>
    Public Property Noin1 As String = ""

    '''<summary>
    ''' 식사여부
    ''' </summary>
    <JsonProperty("ITEM94")>
    Public Property Noin2 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -소화제
    ''' </summary>
    <JsonProperty("ITEM95")>
    Public Property Noin3_1 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -진통제 
    ''' </summary>
    <JsonProperty("ITEM96")>
    Public Property Noin3_2 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -흥분제
    ''' </summary>
    <JsonProperty("ITEM97")>
    Public Property Noin3_3 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -식욕억제제
    ''' </summary>
    <JsonProperty("ITEM98")>
    Public Property Noin3_4 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -항생제
    ''' </summary>
    <JsonProperty("ITEM99")>
    Public Property Noin3_5 As String = ""

    '''<summary>
    ''' 건강에 위협이 되는 요인 -해당사항없음
    ''' </summary>
    <JsonProperty("ITEM100")>
    Public Property Noin3_6 As String = ""

    '''<summary>
    ''' 복용기간
    ''' </summary>
    <JsonProperty("ITEM101")>
    Public Property Noin4 As String = ""

    '''<summary>
    ''' 용량
    ''' </summary>
    <JsonProperty("ITEM102")>
    Public Property Noin5 As String = ""

    '''<summary>
    ''' 우편번호
    ''' </summary>
    <JsonProperty("ITEM103")>
    Public Property ZipCode As String = ""

    '''<summary>
    ''' 주소
    ''' </summary>
    <JsonProperty("ITEM104")>
    Public Property Address As String = ""

    '''<summary>
    ''' 상세주소
    ''' </summary>
    <JsonProperty("ITEM105")>
    Public Property DetailedAddress As String = ""

    '''<summary>
    ''' 공란106
    ''' </summary>
    <JsonProperty("ITEM106")>
    Public Property SPACE106 As String = ""

    '''<summary>
    ''' 끝107
    ''' </summary>
    <JsonProperty("ITEM107")>
    Public Property End107 As String = ""

End Class
