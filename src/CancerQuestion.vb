' Enables or disables follow-up controls in seven question rows based on each row's combo box
' answer. Each row's change event passes the changed combo box to IsValue. The resulting flag sets
' that row's CmbEnableds, so every row is handled separately with no shared state. Row seven also
' drives a label.
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class CancerQuestion


    Private Function IsValue(cmb As ComboBoxEdit) As Boolean
        ' Returns True only for "2", so any other value turns the row's controls off.
        Return cmb.GetValue() = "2"
    End Function

    Private Sub CancerTools1_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools1.ChangedCmbValue1
        ' CType throws if the event sender is not a ComboBoxEdit.
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools1.CmbEnableds = IsValue(cmb)

    End Sub

    Private Sub CancerTools2_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools2.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools2.CmbEnableds = IsValue(cmb)

    End Sub

    Private Sub CancerTools3_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools3.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools3.CmbEnableds = IsValue(cmb)


    End Sub

    Private Sub CancerTools4_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools4.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools4.CmbEnableds = IsValue(cmb)


    End Sub

    Private Sub CancerTools5_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools5.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools5.CmbEnableds = IsValue(cmb)


    End Sub

    Private Sub CancerTools6_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools6.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools6.CmbEnableds = IsValue(cmb)


    End Sub

    Private Sub CancerTools7_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools7.ChangedCmbValue1
        Dim cmb = CType(sender, ComboBoxEdit)
        CancerTools7.CmbEnableds = IsValue(cmb)
        ' The label follows the same flag as row seven's combo boxes.
        ToolLabel1.TextEnabled = IsValue(cmb)

    End Sub
End Class
