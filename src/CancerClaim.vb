Public Class CancerClaim

    Public Sub Clear()
        Me.Tool총액.Value = Nothing
        Me.Tool청구액.Value = Nothing
        Me.Tool보건소.Value = Nothing
        Me.Tool본인.Value = Nothing
    End Sub

    Public Sub LoadClaim(eiAuto As Integer, yuhyung As String, Optional sebu As String = "")
        ' Resets the four fields first, so a failed lookup leaves none of the previous claim's
        ' amounts showing.
        Clear()

        ' The lookup uses all three arguments; if it returns Nothing, the fields stay empty and
        ' the method returns early.
        Dim exam As Models.ExamCostModel = ExamCostRepository.FindOne(eiAuto, yuhyung, sebu)
        If exam Is Nothing Then
            Clear()
            Return
        End If

        ' Each amount is assigned as its ToString text.
        Me.Tool총액.Value = exam.Total.ToString()
        Me.Tool청구액.Value = exam.Cheonggu.ToString()
        Me.Tool보건소.Value = exam.Bogeon.ToString()
        Me.Tool본인.Value = exam.Bonin.ToString()
    End Sub

End Class
