''' <summary>
''' Four interfaces each expose a read-only SelPage typed by their matching two-member enum below,
''' so callers can read which value an implementer has selected; the remaining enums are plain keys
''' and status codes.
''' </summary>
Public Interface ISub폐암
    ReadOnly Property SelPage As Sub폐암SelPage
End Interface

Public Interface ISub위암
    ReadOnly Property SelPage As Sub위암SelPage
End Interface

Public Interface ISub간암
    ReadOnly Property SelPage As Sub간암SelPage
End Interface

Public Interface ISub대장암
    ReadOnly Property SelPage As Sub대장암SelPage
End Interface

#Region "ActiveX"
Public Enum SeleniumType
    공인인증서코드
    공인인증서비밀번호
    공인인증서로그인실패
    포털아이디
    포털비밀번호
    포털로그인실패
    포털로그인버튼
    포털ElID
    포털ElPwd
    공인인증서ElSuject
    공인인증서ElPwd
    공인인증서ElOkBtn
End Enum
#End Region

#Region "폐암"
Public Enum Sub폐암SelPage
    CT
    상담
End Enum
#End Region

#Region "위암"
Public Enum Sub위암SelPage
    내시경
    조영
End Enum
#End Region

#Region "간암"
Public Enum Sub간암SelPage
    상반기
    하반기
End Enum
#End Region

#Region "대장암"
Public Enum Sub대장암SelPage
    분변잠혈
    내시경
End Enum
#End Region

#Region "결과서 출력"
''' <summary>
''' The three status enums share identical values spaced by 10, from NONE = 0 to DOWN_LOAD = 40, so
''' stages compare by order and a numeric value converts between them unchanged.
''' </summary>
Public Enum GeneralPrStatus
    NONE = 0
    WRITING = 10
    RESULT = 20
    CREATE_FILE = 30
    DOWN_LOAD = 40
End Enum

Public Enum IfPrStatus
    NONE = 0
    WRITING = 10
    RESULT = 20
    CREATE_FILE = 30
    DOWN_LOAD = 40
End Enum

Public Enum LifestylePrStatus
    NONE = 0
    WRITING = 10
    RESULT = 20
    CREATE_FILE = 30
    DOWN_LOAD = 40
End Enum
#End Region
