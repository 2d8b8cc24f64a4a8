''' <summary>
''' Checks numeric text typed into form fields, returning the result of ErrMsg on the first failure
''' and True otherwise. A value must be numeric and positive, and when both bounds are supplied it
''' must also fall within the range for its field name.
''' </summary>
Public Module ValidateModule
    Public Function ValidNumericAndNonNegative(inputvalue As String, inputname As String, Optional sartrange As Double = 0, Optional endrange As Double = 0) As Boolean
        ' "0", non-numeric text and negative values all fail before any range check.
        If inputvalue = "0" OrElse Not IsNumeric(inputvalue) OrElse CDbl(inputvalue) < 0 Then

            Return ErrMsg($"{inputname} 입력하세요.")

        End If
        ' A bound of 0 turns range checking off entirely.
        If sartrange <> 0 AndAlso endrange <> 0 Then
            Select Case inputname
                Case "신장", "몸무게"
                    ' Upper bound is exclusive here and 999.9 is always accepted; with range 100
                    ' to 250, 250 fails but 999.9 passes.
                    If (CDbl(inputvalue) < sartrange OrElse Not CDbl(inputvalue) < endrange) _
                        AndAlso Not CDbl(inputvalue) = 999.9 Then
                        Return ErrMsg($"{inputname} 입력값 : {sartrange} ~ {endrange} 사이 입니다. {vbCrLf}{inputname} 값을 다시 확인하십시오. [계측불가시 999.9]")
                    End If
                Case "시력(좌)"
                    ' Same exclusive upper bound, with 9.9 always accepted.
                    If (CDbl(inputvalue) < sartrange OrElse Not CDbl(inputvalue) < endrange) AndAlso
                        Not CDbl(inputvalue) = 9.9 Then
                        Return ErrMsg($"{inputname} 입력값 : {sartrange} ~ {endrange} 사이 입니다. {vbCrLf}{inputname} 값을 다시 확인하십시오. [실명, 맹인은 9.9]")
                    End If
                Case Else
                    ' Other fields use inclusive bounds on both ends.
                    If CDbl(inputvalue) < sartrange OrElse CDbl(inputvalue) > endrange Then
                        Return ErrMsg($"{inputname} 입력값 : {sartrange} ~ {endrange} 사이 입니다. {vbCrLf}{inputname} 값을 다시 확인하십시오.")
                    End If
            End Select
        End If
        Return True
    End Function
    Public Sub FocusErrorControl(errorControl As Control)

        errorControl.Focus()

    End Sub
End Module
