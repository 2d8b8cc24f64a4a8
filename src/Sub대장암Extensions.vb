''' <summary>
''' ToSubCode maps the selected colorectal page to its exam code: 분변잠혈 gives "05", 내시경 "17".
''' </summary>
Public Module Sub대장암Extensions
    <Runtime.CompilerServices.Extension>
    Public Function ToSubCode(selPage As Sub대장암SelPage) As String
        Return If(selPage = Sub대장암SelPage.분변잠혈, "05", "17")
    End Function
End Module
