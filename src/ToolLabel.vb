' A reusable input control that pairs a DevExpress text editor (txtValue) with a unit label
' (lbunit) and exposes their text, size, colour, mask and state as designer properties. Most
' property setters store a backing value and then push it straight to the matching child control,
' so the child reflects the property as soon as it is set. The editor's Leave, KeyDown and
' EditValueChanged events add behaviour: a lone zero is blanked, the control is repainted, Enter
' moves focus onward, and each edit goes through MoveMaskComma. Callers check for empty input with
' DrawTextError.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class ToolLabel

    Public Sub New()
        InitializeComponent()
    End Sub

    Dim _allowDecimal As Boolean = False
    Dim _MaxLength As Integer = 4

    Public Property MaxLength() As Integer
        Get
            Return _MaxLength
        End Get
        Set(ByVal value As Integer)
            _MaxLength = value
        End Set
    End Property
    Public Property AllowDecimal() As Boolean
        Get
            Return _allowDecimal
        End Get
        Set(ByVal value As Boolean)
            _allowDecimal = value
        End Set
    End Property
    ''' <summary>
    ''' Blanks a bare "0" when focus leaves, so a zero entry shows as empty rather than as a value.
    ''' </summary>
    Private Sub txtValue1_Leave(sender As Object, e As EventArgs) Handles txtValue.Leave
        Dim t = CType(sender, TextEdit)
        If t.EditValue = "0" Then
            t.EditValue = Nothing
        End If
    End Sub

    Dim _Mask1 As String
    ''' <summary>
    ''' In VB a string compared with Nothing treats Nothing as "", so both Nothing and "" take the
    ''' clear branch, which sets the mask expression to "".
    ''' </summary>
    Public Property Mask1 As String
        Get
            Return _Mask1
        End Get
        Set(value As String)
            _Mask1 = value
            If value <> Nothing Then
                MaskSetting(txtValue, value)
            Else
                MaskSettingClear(txtValue)
            End If
        End Set
    End Property

    Private Sub NumericTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtValue.KeyPress
        Dim t = CType(sender, TextEdit)
    End Sub
    Private Sub MaskSetting(Controls As TextEdit, value As String)

        CType(Controls, DevExpress.XtraEditors.TextEdit).Properties.MaskSettings.MaskExpression = value
    End Sub
    Private Sub MaskSettingClear(Controls As TextEdit)
        CType(Controls, DevExpress.XtraEditors.TextEdit).Properties.MaskSettings.MaskExpression = ""

    End Sub
    <DefaultValue("")>
    <Editor("System.ComponentModel.Design.MultilineStringEditor, System.Design, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(System.Drawing.Design.UITypeEditor))>
    Public Property LbunitText() As String
        Get
            Return lbunit.Text
        End Get
        Set(ByVal value As String)
            lbunit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The getter trims, so input made only of spaces reads back as "".
    ''' </summary>
    Public Property Value() As String
        Get
            Return txtValue.Text.Trim
        End Get
        Set(ByVal value As String)
            txtValue.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The counter is passed ByRef so one tally can run across several controls; two empty fields
    ''' raise cancel by 2, and the caller can treat any total above zero as a failure.
    ''' </summary>
    Public Sub DrawTextError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(Value) Then
            ErrorDrawBorder(txtValue)
            cancel += 1
        End If
    End Sub

    ''' <summary>
    ''' Runs alongside txtValue1_Leave on the same event. Invalidating and refreshing repaints the
    ''' area, which wipes any border drawn earlier through CreateGraphics, because that drawing is
    ''' not kept.
    ''' </summary>
    Private Sub Controls_Leave(sender As Object, e As EventArgs) Handles txtValue.Leave
        sender.Invalidate()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Draws a 3-pixel blue frame on the parent's surface, one pixel outside the control's bounds.
    ''' It is not persistent, so the next repaint erases it.
    ''' </summary>
    Private Sub DrawBorder(ByVal controls As Control)
        Using g = controls.Parent.CreateGraphics
            Dim r = New Rectangle(controls.Left - 1, controls.Top - 1, controls.Width + 1, controls.Height + 1)
            Dim pen = New Pen(Color.Blue, 3.0F)
            g.DrawRectangle(pen, r)
        End Using
    End Sub
    Private Property _LbErrorColor As Boolean = False
    Property LbErrorColor As Boolean
        Get
            Return _LbErrorColor
        End Get
        Set(value As Boolean)
            _LbErrorColor = value
            LbErrorforeColor(value)
        End Set
    End Property
    ''' <summary>
    ''' OrangeRed marks an error; every other case resets the label to Black.
    ''' </summary>
    Private Sub LbErrorforeColor(isError As Boolean)
        If isError Then
            lbunit.ForeColor = Color.OrangeRed
        Else
            lbunit.ForeColor = Color.Black
        End If
    End Sub

    <DefaultValue(GetType(Drawing.Size), "598, 23")>
    Public Property CustomSize() As Size
        Get
            Return lbunit.Size
        End Get
        Set(ByVal value As Size)
            lbunit.Size = value
        End Set
    End Property

    <DefaultValue(GetType(Drawing.Size), "80, 20")>
    Public Property CustomTextSize() As Size
        Get
            Return txtValue.Size
        End Get
        Set(ByVal value As Size)
            txtValue.Size = value
        End Set
    End Property

    Private Property _textEnabled As Boolean = True
    ''' <summary>
    ''' The setter always clears the text, even when enabling, and it ties tab-stop to the enabled
    ''' state.
    ''' </summary>
    Property TextEnabled As Boolean
        Get
            Return _textEnabled
        End Get
        Set(value As Boolean)
            _textEnabled = value
            txtValue.Enabled = value
            txtValue.Text = Nothing
            Me.TabStop = value
        End Set
    End Property
    Private Property _visibleText As Boolean = True
    <DefaultValue(True)>
    Property VisibleText As Boolean
        Get
            Return _visibleText
        End Get
        Set(value As Boolean)
            _visibleText = value
            txtValue.Visible = value
        End Set
    End Property

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        Dim t = CType(sender, TextEdit)
        ' Enter sends a Tab keystroke through AutoItX, so focus moves to the next control just as
        ' pressing Tab would.
        If e.KeyCode = Keys.Enter Then
            AutoIt.AutoItX.Send("{tab}", 0)
        End If
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        Dim t = CType(sender, TextEdit)
        ' Every change to the edit value passes through MoveMaskComma.
        MoveMaskComma(t, e)
    End Sub

    Private Property _txtValueReadOnly As Boolean = False
    ''' <summary>
    ''' Making the editor read-only also removes this control from the tab order.
    ''' </summary>
    Public Property TxtValue1ReadOnly As Boolean
        Get
            Return _txtValueReadOnly
        End Get
        Set(ByVal readOnly1 As Boolean)
            _txtValueReadOnly = readOnly1
            txtValue.ReadOnly = readOnly1
            Me.TabStop = Not readOnly1
        End Set
    End Property

End Class
