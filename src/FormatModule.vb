Imports cspModCommon.modCommon

Public Module FormatModule




    ''' <summary>
    ''' 주민번호 포맷적용
    ''' </summary>
    ''' <param name="Jumin"></param>
    ''' <returns></returns>
    Public Function FormatJumin(Jumin As String)
        ' The last six characters become asterisks, e.g. 000000-0000000 gives 000000-0******. A
        ' blank result returns "".
        Dim Laststr As String = sFormat(Jumin, "000000-0000000")
        If Not IsEmpty(Laststr) Then
            Return Laststr.Substring(0, Laststr.Length - 6) & New String("*"c, 6)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' SQL IN 용
    ''' </summary>
    ''' <param name="valuesString"></param>
    ''' <returns></returns>
    Public Function FormatValuesForSQL(valuesString As String) As String
        ' "고열, 오한"과 같은 문자열을 "'고열', '오한'"으로 변환합니다.
        Dim valuesArray() As String = Split(Replace(valuesString, "'", "''"), ", ")
        ' Quotes are doubled before splitting so each value stays inside its own quotes. Values
        ' split only on ", ", so "a, b" gives 'a', 'b' but "a,b" stays 'a,b'.
        Return String.Format("'{0}'", Join(valuesArray, "', '"))
    End Function

End Module
