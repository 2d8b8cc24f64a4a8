' Passes edits in the Tool관찰소견조영기타 text box to the controller once the control has loaded, and
' maps a Sub위암SelPage value to a two-character sub code.
Imports tallaLia.Models

Partial Public Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView
    Implements ISub위암

    Private Sub Tool관찰소견조영기타_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool관찰소견조영기타.TextKitaChangedEditValue
        ' Edits raised before _isLoaded is set are dropped rather than sent to _cont.
        If (_isLoaded) Then _cont.SetWiIndex1_Etc8Text(Tool관찰소견조영기타.TextBoxKita)
    End Sub
End Class

Public Module Sub위암Extensions

    <Runtime.CompilerServices.Extension>
    Public Function ToSubCode(selPage As Sub위암SelPage) As String
        ' Only 조영 maps to "04"; every other value falls through to "15".
        Select Case selPage
            Case Sub위암SelPage.조영 : Return "04"
            Case Else : Return "15"
        End Select
    End Function
End Module
