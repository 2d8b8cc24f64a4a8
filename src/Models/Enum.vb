' Declares three enums of named keys inside Models: EErrorType, and two field lists, WiJoyeongType
' and WiNaesigyeongType, which IWiValidate's SetValidate overloads accept.
Namespace Models
    ''' <summary>
    ''' Members carry no explicit values, so each takes its zero-based position; 문제없음 is 0, the
    ''' default of an unassigned EErrorType, and inserting a member shifts every later value.
    ''' </summary>
    Public Enum EErrorType
        문제없음
        흡연대상자
        문진표_4번
        금연_1번
        금연_2번
        금연_3번
        금연_4_5번
        금연_5_6번
        음주대상자
        음주점수
        음주기타
        음주상태
        운동1번운동수준
        운동2_11번기타항목
        운동2_2번운동시간
        운동2_11번기타
        운동2_3번운동횟수
        운동3_12번운동횟수
        영양1번
        영양10번기타
        비만1번체중
        비만2번복부비만
        비만3번질병발생위험
        비만4번퍼센트까지낮춤
        비만4번Kg목표
        비만4번개월
        비만Kg감량
        비만5_9번기타
        비만6_11번기타
        생활습관검진일자
        생활습관판정일자
        생활습관검진장소
        생활습관결과통보방법
        생활습관결과통보일자
        생활습관의사이름
        생활습관의사면허번호
        생활습관의사주민번호
    End Enum

    Public Enum WiJoyeongType
        검진장소
        검진일자
        검진의사이름
        검진의사면허번호
        검사방법
        판정일자
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        조영제
        판독의뢰여부
        장애인안전편의관리
        관찰소견1
        관찰소견2
        관찰소견3
        기타9_8Text
        판정구분
        판정구분Text
        권고사항
    End Enum

    ''' <summary>
    ''' Names repeat WiJoyeongType's but positions differ: 판정구분 is 16 there and 22 here, so values
    ''' of the two types must not be cast into each other.
    ''' </summary>
    Public Enum WiNaesigyeongType
        검진장소
        검진일자
        검진의사이름
        검진의사면허번호
        조직검사
        판정일자
        판정의사이름
        판정의사면허번호
        판정의사주민번호
        병리진단의사이름
        병리진단의사면허번호
        장애인안전편의관리
        상담료
        기존위암환자
        관찰소견1
        관찰소견1Check
        관찰소견2
        관찰소견2Check
        관찰소견3
        관찰소견3Check
        기타9Check
        기타9_8Text
        판정구분
        판정구분Text
        권고사항
        판정
        포셉
        암7Check
        암7_11Text
        기타8Check
        기타8_8Text
    End Enum
End Namespace
