' Stand-in for the maker's host library cspModCommon (common functions of the hospital program).
Namespace cspModCommon
    Public Enum SaveLogKind
        신규
        수정
        삭제
        저장
        추가
        정보삭제
        Insert
        Update
        Delete
        Change
        INSERT_TYPE
        UPDATE_TYPE
        DELETE_TYPE
    End Enum
End Namespace
Namespace cspVarSetup
    Public Class clsVarSetup
        Public Structure userRecord
            Public ID As String
            Public Jinchal As String
        End Structure
    End Class
End Namespace
Namespace cspModCommon
    Public Class WjModel
    End Class
End Namespace
