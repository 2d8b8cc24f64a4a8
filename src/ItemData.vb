''' <summary>
''' Plain name and score pair; unset Score stays 0, Name Nothing.
''' </summary>
Public Class ItemData
    ' 항목별 점수
    Public Property Score As Integer

    ' 항목
    Public Property Name As String
End Class
