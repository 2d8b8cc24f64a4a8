' Translates exam-type codes into Korean display labels and reorders a JSON array of objects by
' one property, returning indented JSON text. The two functions are independent and share no
' state.
Imports Newtonsoft.Json.Linq

Module CreateJosnModule

    ''' <summary>
    ''' The code is upper-cased before matching, so "d1" and "D1" give the same label. No return
    ''' type is declared, so the result is Object. A code with no Case, such as "X9", falls out of
    ''' the Select and the function returns Nothing.
    ''' </summary>
    Public Function ConvertOrderJson(ByVal yuhyung As String)
        Select Case UCase(yuhyung)
            Case "A0"
                Return "일반검진"
            Case "A5"
                Return "생애검진"
            Case "C1"
                Return "구강검진"
            Case "B0"
                Return "생애전환"
            Case "D1"
                Return "위암"
            Case "D2"
                Return "대장암"
            Case "D3"
                Return "유방암"
            Case "D4"
                Return "간암상반기"
            Case "D5"
                Return "자궁경부암"
            Case "D6"
                Return "간암하반기"
            Case "D7"
                Return "폐암"
            Case "E1"
                Return "영유아 4개월 (생후 4~6개월)"
            Case "E2"
                Return "영유아 9개월 (생후 9~12개월)"
            Case "E3"
                Return "영유아 2세 (생후 18~24개월)"
            Case "E4"
                Return "영유아 3세 (생후 30~36개월)"
            Case "E5"
                Return "영유아 4세 (생후 42~48개월)"
            Case "E6"
                Return "영유아 5세 (생후 54~60개월)"
            Case "E7"
                Return "영유아 6세 (생후 66~71개월)"
            Case "F1"
                Return "영유아 구강 2세 (생후 18~29개월)"
            Case "F2"
                Return "영유아 구강 4세(생후 42~53개월)"
            Case "F3"
                Return "영유아 구강 5세(생후 54~65개월)"
            Case "P1"
                Return "일반검진(학교밖청소년)"
            Case "Q1"
                Return "구강검진(학교밖청소년)"
            Case "R1"
                Return "자궁경부암(학교밖청소년)"
            Case "ZZ"
                Return "연령별세부검사"
        End Select
    End Function

    ''' <summary>
    ''' Sorts with Newtonsoft's token comparison on the named property. For example,
    ''' [{"n":3},{"n":1}] sorted by "n" yields [{"n":1},{"n":3}]. An element without the property
    ''' gets a Nothing key and sorts ahead of the rest. OrderBy is stable, so ties keep their input
    ''' order. Every element must be an object, or the JObject cast fails.
    ''' </summary>
    Function SortJsonByValue(ByVal jsonString As String, ByVal propertyName As String) As String

        Dim parsedArray = JArray.Parse(jsonString)

        Dim sortedArray = parsedArray.OrderBy(Function(item) item(propertyName))
        Dim sortedJson = New JArray(sortedArray.Select(Function(item) CType(item, JObject)))

        Return sortedJson.ToString
    End Function

End Module
