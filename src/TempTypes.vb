''' <summary>
''' Enums for cancer report progress codes spaced by ten, cancer screening kinds numbered 0 to 8,
''' and two delete kinds.
''' </summary>
Public Enum CancerPrStatus
    NONE = 0
    WRITING = 10
    RESULT = 20
    CREATE_FILE = 30
    DOWN_LOAD = 40
End Enum

Public Enum CancerType
    위암조영 = 0
    위암내시경 = 1
    대장암잠혈 = 2
    대장암내시경 = 3
    간암상반기 = 4
    간암하반기 = 5
    유방암 = 6
    자궁경부암 = 7
    폐암 = 8
End Enum

Public Enum DeleteGumjinType
    일반검진
    암검진
End Enum
