Public Module StringModule
    ''' <summary>
    ''' 문자열 체크
    ''' </summary>
    ''' <param name="input"></param>
    ''' <returns></returns>
    <Runtime.CompilerServices.Extension>
    Public Function IsEmpty(input As String) As Boolean
        ' Nothing, "" and whitespace-only text all count as empty.
        Return String.IsNullOrWhiteSpace(input)
    End Function

End Module
