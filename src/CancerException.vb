''' <summary>
''' Exception for validation failures that carries a message plus, optionally, the input control at
''' fault or a WiEErrorType value naming the failing field, so a catch block can report the message
''' and point back at the input. Each constructor fills at most one of the two properties.
''' SetControl returns the same instance, so a control can be attached while throwing. The nested
''' enums list field identifiers for several exam forms, each numbered from zero in declaration
''' order.
''' </summary>
Public Class CancerException : Inherits Exception
    ''' <summary>
    ''' Nothing unless it was set by the control constructor or by SetControl, so handlers must
    ''' check for Nothing before focusing or highlighting it.
    ''' </summary>
    Public Property Control As Control
    ''' <summary>
    ''' When the message-only or control constructor is used, this keeps the enum default, its first
    ''' member 문제없음 with value 0.
    ''' </summary>
    Public Property ErrorType As WiEErrorType

    Public Sub New(message As String, errType As WiEErrorType)
        MyBase.New(message)
        ErrorType = errType
    End Sub

    Public Sub New(message As String, ctrl As Control)
        MyBase.New(message)
        Control = ctrl
    End Sub

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    ''' <summary>
    ''' Overwrites any control set earlier and returns Me, so it can be chained as Throw New
    ''' CancerException(msg).SetControl(txt).
    ''' </summary>
    Public Function SetControl(ctrl As Control) As CancerException
        Control = ctrl
        Return Me
    End Function

    ''' <summary>
    ''' No member has an explicit value, so values run 0, 1, 2 in order (문제없음 is 0 and 소견1 is 20).
    ''' Inserting or reordering a member shifts every later value, which matters wherever these
    ''' values are stored or compared as numbers.
    ''' </summary>
    Public Enum WiEErrorType
        문제없음
        검진구분
        검진일자
        검진장소
        판정구분
        판정내용
        조직
        진단의사
        진단면허
        의사
        면허
        조영제
        검사방법
        PACS요청
        판정일자
        판정의사
        판정면허
        판정주민번호
        판독의뢰여부
        장애인안전편의관리
        소견1
        소견1_1
        소견1_2
        소견1_3
        소견1_4
        소견1_5
        소견1_6
        소견1_7
        소견1_8
        소견2
        소견2_1
        소견2_2
        소견2_3
        소견2_4
        소견2_5
        소견2_6
        소견2_7
        소견2_8
        소견3
        소견3_1
        소견3_2
        소견3_3
        소견3_4
        소견3_5
        소견3_6
        소견3_7
        소견3_8
        기타9Check
        기타1
        기타2
        기타3
        기타4
        기타5
        기타6
        기타7
        기타8
        기타텍스트
        권고사항
        기존위암환자
        상담료
        판정
        포셉
        Cancer7_11Text
        기타8_1
        기타8_2
        기타8_3
        기타8_4
        기타8_5
        기타8_6
        기타8_7
        기타8_8
        기타8_텍스트
    End Enum
    ''' <summary>
    ''' Names repeated across these enums are separate members of separate types with different
    ''' numbers, for example 상담료 is 0 here but 24 in YubangEErrorType, so compare them only within
    ''' one enum.
    ''' </summary>
    Enum WombEErrorType
        상담료
        검진장소
        검진일자
        판정일자
        검체채취의사이름
        검체채취의사면허번호
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        병리진단의사이름
        병리진단의사면허번호
        검체상태
        자궁경부선상피세포
        유형별진단
        유형별진단Text
        편평상피
        편평상피세포이상
        선상피
        선상피세포이상
        추가소견
        추가소견Text
        중복검체상태
        중복자궁경부선상피세포
        중복유형별진단
        중복유형별진단Text
        중복편평상피
        중복편평상피세포이상
        중복선상피
        중복선상피세포이상
        중복추가소견
        중복추가소견Text
        판정구분
        판정내용
        권고사항
    End Enum
    ''' <summary>
    ''' Findings come in three groups: 판독소견N followed by its two _7Text members, for N from 1 to 3.
    ''' A fourth group inserted before 판독소견직접기입 would renumber it and every member after it.
    ''' </summary>
    Enum YubangEErrorType
        검진장소
        검진일자
        판정일자
        판독의사이름
        판독의사면허번호
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        촬영부위
        검사방법
        판독의뢰여부
        유방실질분포량
        판독소견1
        소견오른쪽1_7Text
        소견왼쪽1_7Text
        판독소견2
        소견오른쪽2_7Text
        소견왼쪽2_7Text
        판독소견3
        소견오른쪽3_7Text
        소견왼쪽3_7Text
        판독소견직접기입
        판정구분
        권고사항
        상담료

    End Enum

    ''' <summary>
    ''' Each of the seven entries from 위암 to 기타 is followed by the same five members, from 본인 to 자녀;
    ''' 기타 also gets 기타Text. Keep that shape when adding an entry so the groups stay aligned.
    ''' </summary>
    Enum CancerQuestionnaireEErrorType

        문항1
        문항1Text
        문항2
        문항2Text

        위암
        위암본인
        위암부모
        위암형제
        위암자매
        위암자녀

        유방암
        유방암본인
        유방암부모
        유방암형제
        유방암자매
        유방암자녀

        대장암
        대장암본인
        대장암부모
        대장암형제
        대장암자매
        대장암자녀

        간암
        간암본인
        간암부모
        간암형제
        간암자매
        간암자녀

        자궁경부암
        자궁경부암본인
        자궁경부암부모
        자궁경부암형제
        자궁경부암자매
        자궁경부암자녀

        폐암
        폐암본인
        폐암부모
        폐암형제
        폐암자매
        폐암자녀
        기타
        기타본인
        기타부모
        기타형제
        기타자매
        기타자녀
        기타Text

        위암위장조영검사
        위암위내시경
        유방암유방촬영
        대장암분변잠혈반응검사
        대장암대장이중조영검사
        대장암대장내시경
        자궁경부암자궁경부세포검사
        폐암흉부CT
        간암간초음파
        위장질환
        대장항문질환
        간질환
        폐질환

        문항9
        문항9Text
        문항10
        문항10Text
        문항11
        문항12
        문항13
        문항14
        문항15
    End Enum

    ''' <summary>
    ''' The six 폐결절소견 blocks are eight members each and start at 15, so block n begins at 15 + 8 ×
    ''' (n - 1). For example, 폐결절소견유무2 is 23 and 폐결절소견유무6 is 55.
    ''' </summary>
    Enum PyeEErrorType

        상담료
        검진장소
        검진일자
        판독의사이름
        판독의사면허번호
        판독의사주민번호

        검사방법
        판정일자
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        선량
        이전CT유무
        이전CT년도
        이전CT월

        폐결절소견유무1
        폐결절소견위치1
        폐결절소견특징1
        폐결절소견성상1
        폐결절소견크기1
        폐결절소견크기mm1
        폐결절소견추적검사1
        폐결절소견추적검사상태1

        폐결절소견유무2
        폐결절소견위치2
        폐결절소견특징2
        폐결절소견성상2
        폐결절소견크기2
        폐결절소견크기mm2
        폐결절소견추적검사2
        폐결절소견추적검사상태2

        폐결절소견유무3
        폐결절소견위치3
        폐결절소견특징3
        폐결절소견성상3
        폐결절소견크기3
        폐결절소견크기mm3
        폐결절소견추적검사3
        폐결절소견추적검사상태3

        폐결절소견유무4
        폐결절소견위치4
        폐결절소견특징4
        폐결절소견성상4
        폐결절소견크기4
        폐결절소견크기mm4
        폐결절소견추적검사4
        폐결절소견추적검사상태4

        폐결절소견유무5
        폐결절소견위치5
        폐결절소견특징5
        폐결절소견성상5
        폐결절소견크기5
        폐결절소견크기mm5
        폐결절소견추적검사5
        폐결절소견추적검사상태5

        폐결절소견유무6
        폐결절소견위치6
        폐결절소견특징6
        폐결절소견성상6
        폐결절소견크기6
        폐결절소견크기mm6
        폐결절소견추적검사6
        폐결절소견추적검사상태6

        기도결절유무
        기도결절위치
        기도결절분류
        기도결절검사소견

        폐암시사소견
        폐암시사소견Text
        의미있는소견기타Text

        비활동성폐결핵

        판정구분
        판정단위
        판정기타
        판정기타Text
        판정권고사항
        폐결절권고사항

        상담장소
        상담일자
        상담의사이름
        상담의사면허번호
        상담의사주민번호
        폐암상담내용

        금연상담내용
        흡연여부
        금연기간년도
        금연기간개월

        상담여부
        상담시간
        처방여부
        처방종류기타Text
        제공여부
        연계여부
        연계기관Text
    End Enum

    Enum GanEErrorType
        상담료
        기존간암환자
        장애인안전편의관리
        검진장소
        검진일자
        판정일자
        검사의사이름
        검사의사면허번호
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        초음파검사소견
        관찰소견1
        관찰소견일반
        관찰소견정밀값
        관찰소견정밀단위
        관찰소견기준치
        병변위치1cm미만
        병변위치1cm이상
        병변크기1
        병변크기2
        병변크기3
        기타6Text
        기타7Text
        판정구분
        판정구분Text
        권고사항
    End Enum
    ''' <summary>
    ''' 판정 and 포셉 also exist in WiEErrorType but with other values: 32 and 33 here against 60 and 61
    ''' there.
    ''' </summary>
    Enum DaeJangEErrorType
        검진일자
        검진장소
        판정구분
        판정내용
        조직검사
        검사의사이름
        검사의사면허번호
        판정일자
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        장애인안전편의관리
        청구여부
        기존대장암환자
        상담료
        병리진단의사이름
        병리진단의사면허번호
        검사방법
        검사결과
        검사결과수치
        참고치
        장정결도
        맹장삽입여부
        대장용종
        절제처치
        전처치재료
        관찰소견1
        관찰소견2
        관찰소견3
        기타5
        기타5Text
        권고사항

        판정
        포셉

        암6
        암6Text
        기타사항7
        기타사항7Text
    End Enum
End Class
