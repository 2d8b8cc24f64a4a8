' Shows messages through Msg and recursively attaches an Enter handler to every nested child of a
' given control.
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup
Imports cspRefInterface.modInterface

Public Module CommonModule

    ''' <summary>
    ''' Returns False so that a failing check can end with Return ErrMsg(...).
    ''' </summary>
    Public Function ErrMsg(text As String) As Boolean
        Msg($"{text}")
        Return False
    End Function

    Public Sub FocusTest(control As Control)
        For Each ctr As Control In control.Controls
            AddHandler ctr.Enter, AddressOf EnterEvent
            ' Recursion reaches controls inside containers; the control passed in gets no handler,
            ' only its descendants.
            If ctr.Controls.Count > 0 Then
                FocusTest(ctr)
            End If
        Next
    End Sub

    Public Sub EnterEvent(sender As Object, e As EventArgs)
    End Sub

End Module
