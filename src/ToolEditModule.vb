Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' Key and mask handling shared by the combo/text tools, the same as ToolComboBox and Toolcheckup do
''' for their own editors.
''' </summary>
Module ToolEditModule

    ''' <summary>
    ''' Escape or Backspace resets the selection to 0; Enter moves to the next control with a Tab.
    ''' </summary>
    Public Sub CmbKeyDown(sender As Object, e As KeyEventArgs)
        Dim cmb = DirectCast(sender, ComboBoxEdit)
        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back Then
            cmb.SetValue(0)
        End If

        If e.KeyCode = Keys.Enter Then
            AutoIt.AutoItX.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Only a digit that equals an item's Value selects that item; every other key is swallowed.
    ''' </summary>
    Public Sub CmbKeyPress(sender As Object, e As KeyPressEventArgs)
        Dim cmb = DirectCast(sender, ComboBoxEdit)
        If Char.IsDigit(e.KeyChar) AndAlso cmb.Properties.Items.Cast(Of ComboItem)().Any(Function(item) item.Value = e.KeyChar.ToString()) Then
            cmb.SetValue(e.KeyChar)
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Nothing or "" clears the mask, any other text becomes a numeric mask (as Toolcheckup.Mask1).
    ''' </summary>
    Public Sub SetNumericMask(txt As TextEdit, value As String)
        If value <> Nothing Then
            txt.Properties.MaskSettings.MaskManagerType = GetType(DevExpress.Data.Mask.NumericMaskManager)
        End If
        txt.Properties.MaskSettings.MaskExpression = If(value, "")
    End Sub

    ''' <summary>
    ''' The selected item's Value, or "" when nothing is selected.
    ''' </summary>
    Public Function CmbItemValue(cmb As ComboBoxEditL) As String
        Return If(cmb.GetItem.Value, "")
    End Function

    ''' <summary>
    ''' The underline the tools draw on their last pixel row.
    ''' </summary>
    Public Sub DrawUnderline(panel As Control, color As Color, e As PaintEventArgs)
        Dim y As Integer = panel.Height - 1
        Using pen As New Pen(color, 1)
            e.Graphics.DrawLine(pen, New Point(0, y), New Point(panel.Width, y))
        End Using
    End Sub
End Module
