' Stand-in for the maker's host library cspVarSetup (the hospital program's shared records: signed-in user, system, 소속).
Namespace cspVarSetup
    Public Class clsVarSetup
        Public Structure userRecord
            Public ID As String
            Public Jinchal As String
        End Structure

        ''' <summary>System record; DBDir is the host database (setting TALLALIA_DB_NAME).</summary>
        Public Class WsRec
            Public DBDir As String
        End Class

        ''' <summary>One 소속 (affiliation): its care-institution number.</summary>
        Public Structure KwaSuRec
            Public Saup As Integer
            Public Yoyangno As String
        End Structure
    End Class
End Namespace
