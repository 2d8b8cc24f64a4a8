' A DevExpress-based user control with three numeric text editors (txtTime, txtMinute, txtDay),
' each with its own label, plus a caption label lb and a label lbAll, laid out in StackPanel1,
' which draws an underline on every paint. The public properties pass text, visibility, enabled
' state, numeric masks and stop-key flags through to the inner editors, and the value getters
' return trimmed text. Key handling clears a one-character editor on Backspace or Delete and turns
' Enter into a Tab keystroke. Every key press runs DevExpressModule.MoveMaskComma first and then
' raises that editor's own event. Callers validate by passing one counter through the Draw*Error
' methods.
Imports System.ComponentModel
Imports DevExpress
Imports System.Windows.Forms

Public Class ToolTextYmd

    ''' <summary>
    ''' Raised from the matching KeyPress handler after MoveMaskComma has run. The e argument is the
    ''' original KeyPressEventArgs typed as EventArgs, so a handler must cast it to reach KeyChar or
    ''' Handled.
    ''' </summary>
    Event ChangedTextEditValueMaxTime(sender As Object, e As EventArgs)
    Event ChangedTextEditValueMaxMinute(sender As Object, e As EventArgs)
    Event ChangedTextEditValueMaxDay(sender As Object, e As EventArgs)


    ''' <summary>
    ''' StackPanel1_Paint reads this on each repaint. The setter does not invalidate the control, so
    ''' a new color appears only at the next paint.
    ''' </summary>
    Dim _underlineColor As Color = Color.Silver
    Public Property MaxLength As Integer = 4

    ''' <summary>
    ''' 밑줄 색상 변경
    ''' </summary>
    Public Property UnderlineColor() As Color
        Get
            Return _underlineColor
        End Get
        Set(ByVal value As Color)
            _underlineColor = value
        End Set
    End Property

    ''' <summary>
    ''' The setter pushes the flag to txtTime.IsStopKey before storing it. The getter returns the
    ''' stored copy, so it drifts from the editor if IsStopKey is changed on txtTime directly.
    ''' </summary>
    Private Property _txtTimeStopKey As Boolean = False
    Public Property TextTimeStopKey As Boolean
        Get
            Return _txtTimeStopKey
        End Get
        Set(ByVal value As Boolean)
            txtTime.IsStopKey = value
            _txtTimeStopKey = value
        End Set
    End Property
    Private Property _txtMinuteStopKey As Boolean = False
    Public Property TextMinuteStopKey As Boolean
        Get
            Return _txtMinuteStopKey
        End Get
        Set(ByVal value As Boolean)
            txtMinute.IsStopKey = value
            _txtMinuteStopKey = value
        End Set
    End Property
    Private Property _txtDayStopKey As Boolean = False
    Public Property TextDayStopKey As Boolean
        Get
            Return _txtDayStopKey
        End Get
        Set(ByVal value As Boolean)
            txtDay.IsStopKey = value
            _txtDayStopKey = value
        End Set
    End Property

    ''' <summary>
    ''' Text changes can resize lb, and any resize of lb runs LabelControl1_Resize, which recomputes
    ''' this control's height.
    ''' </summary>
    <DefaultValue("")>
    <Editor("System.ComponentModel.Design.MultilineStringEditor, System.Design, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(System.Drawing.Design.UITypeEditor))>
    Public Property TextLabel As String
        Get
            Return Me.lb.Text
        End Get
        Set(ByVal value As String)
            Me.lb.Text = value
        End Set
    End Property

    Public Property TextlbAll As String
        Get
            Return Me.lbAll.Text
        End Get
        Set(ByVal value As String)
            Me.lbAll.Text = value
        End Set
    End Property

    Public Property TextlbTime As String
        Get
            Return Me.lbTime.Text
        End Get
        Set(ByVal value As String)
            Me.lbTime.Text = value
        End Set
    End Property

    Public Property TextlbMinute As String
        Get
            Return Me.lbMinute.Text
        End Get
        Set(ByVal value As String)
            Me.lbMinute.Text = value
        End Set
    End Property

    Public Property TextlbDay As String
        Get
            Return Me.lbDay.Text
        End Get
        Set(ByVal value As String)
            Me.lbDay.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Trimming makes a whitespace-only entry read as empty, which DrawTimeError depends on. The
    ''' setter writes the value untrimmed.
    ''' </summary>
    Public Property TimeValue As String
        Get
            Return Me.txtTime.Text.Trim
        End Get
        Set(ByVal value As String)
            Me.txtTime.Text = value
        End Set
    End Property

    Public Property DayValue As String
        Get
            Return Me.txtDay.Text.Trim
        End Get
        Set(ByVal value As String)
            Me.txtDay.Text = value
        End Set
    End Property
    Public Property MinuteValue As String
        Get
            Return Me.txtMinute.Text.Trim
        End Get
        Set(ByVal value As String)
            Me.txtMinute.Text = value
        End Set
    End Property

    ''' <summary>
    ''' In VB, a String compared with Nothing treats Nothing as "", so both Nothing and "" take the
    ''' clear branch and anything else installs a numeric mask.
    ''' </summary>
    Public Property Mask1 As String
        Get
            Return _Mask1
        End Get
        Set(ByVal value As String)
            _Mask1 = value
            If Not value = Nothing Then
                MaskSetting(Me.txtTime, value)
            Else
                MaskSettingClear(Me.txtTime)
            End If
        End Set
    End Property
    Public Property Mask2 As String
        Get
            Return _Mask2
        End Get
        Set(ByVal value As String)
            _Mask2 = value
            If Not value = Nothing Then
                MaskSetting(txtMinute, value)
            Else
                MaskSettingClear(txtMinute)
            End If
        End Set
    End Property
    Public Property Mask3 As String
        Get
            Return _Mask3
        End Get
        Set(ByVal value As String)
            _Mask3 = value
            If Not value = Nothing Then
                MaskSetting(Me.txtDay, value)
            Else
                MaskSettingClear(Me.txtDay)
            End If
        End Set
    End Property

    Dim _Mask1 As String
    Dim _Mask2 As String
    Dim _Mask3 As String
    ''' <summary>
    ''' The manager type is set before the expression so that the expression is read as a numeric
    ''' mask. MaskSettingClear empties only the expression and leaves the manager type numeric.
    ''' </summary>
    Private Sub MaskSetting(Controls As DevExpress.XtraEditors.TextEdit, value As String)
        Controls.Properties.MaskSettings.MaskManagerType = GetType(DevExpress.Data.Mask.NumericMaskManager)
        Controls.Properties.MaskSettings.MaskExpression = value
    End Sub
    Private Sub MaskSettingClear(Controls As DevExpress.XtraEditors.TextEdit)
        Controls.Properties.MaskSettings.MaskExpression = ""
    End Sub

    ''' <summary>
    ''' Each Visible* setter shows or hides the editor and its label together, so a field never
    ''' appears without its caption.
    ''' </summary>
    Private Property _VisibleTextTime As Boolean = True
    ''' <summary>
    ''' 분, 시, 일 보이게
    ''' </summary>
    ''' <returns></returns>
    <DefaultValue(True)>
    Public Property VisibleTextTime As Boolean
        Get
            Return _VisibleTextTime
        End Get
        Set(ByVal value As Boolean)
            _VisibleTextTime = value
            Me.txtTime.Visible = value
            Me.lbTime.Visible = value
        End Set
    End Property

    Private Property _VisibleTextDay As Boolean = True
    <DefaultValue(True)>
    Public Property VisibleTextDay As Boolean
        Get
            Return _VisibleTextDay
        End Get
        Set(ByVal value As Boolean)
            _VisibleTextDay = value
            Me.txtDay.Visible = value
            Me.lbDay.Visible = value
        End Set
    End Property

    Private Property _VisibleTextMinute As Boolean = True
    <DefaultValue(True)>
    Public Property VisibleTextMinute As Boolean
        Get
            Return _VisibleTextMinute
        End Get
        Set(ByVal value As Boolean)
            _VisibleTextMinute = value
            Me.txtMinute.Visible = value
            Me.lbMinute.Visible = value
        End Set
    End Property

    Private Property _VisibleLbAll As Boolean = True
    <DefaultValue(True)>
    Public Property VisibleLbAll As Boolean
        Get
            Return _VisibleLbAll
        End Get
        Set(ByVal value As Boolean)
            _VisibleLbAll = value
            Me.lbAll.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Every set clears the editor's text, whether it is enabling or disabling. Every set also
    ''' overwrites the whole control's TabStop, a value shared with the other Enabled* setters and
    ''' EnabledPnlStack. For example, EnabledTextTime = False followed by EnabledTextDay = True
    ''' leaves TabStop True.
    ''' </summary>
    Private Property _EnabledTextTime As Boolean = True
    <DefaultValue(True)>
    Public Property EnabledTextTime As Boolean
        Get
            Return _EnabledTextTime
        End Get
        Set(ByVal value As Boolean)
            _EnabledTextTime = value
            Me.txtTime.Enabled = value
            Me.lbTime.Enabled = value
            Me.txtTime.Text = Nothing
            Me.TabStop = value
        End Set
    End Property
    Private Property _EnabledTextDay As Boolean = True
    <DefaultValue(True)>
    Public Property EnabledTextDay As Boolean
        Get
            Return _EnabledTextDay
        End Get
        Set(ByVal value As Boolean)
            _EnabledTextDay = value
            Me.txtDay.Enabled = value
            Me.lbDay.Enabled = value
            Me.txtDay.Text = Nothing
            Me.TabStop = value

        End Set
    End Property

    Private Property _EnabledTextMinute As Boolean = True
    <DefaultValue(True)>
    Public Property EnabledTextMinute As Boolean
        Get
            Return _EnabledTextMinute
        End Get
        Set(ByVal value As Boolean)
            _EnabledTextMinute = value
            Me.txtMinute.Enabled = value
            Me.lbMinute.Enabled = value
            Me.txtMinute.Text = Nothing
            Me.TabStop = value
        End Set
    End Property

    Private Property _EnabledLbAll As Boolean = True
    <DefaultValue(True)>
    Public Property EnabledLbAll As Boolean
        Get
            Return _EnabledLbAll
        End Get
        Set(ByVal value As Boolean)
            _EnabledLbAll = value
            Me.lbAll.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the enabled state of StackPanel1 and, like the editor setters, overwrites the control's
    ''' shared TabStop with the same value.
    ''' </summary>
    Private Property _EnabledPnlStack As Boolean = True
    <DefaultValue(True)>
    Public Property EnabledPnlStack As Boolean
        Get
            Return _EnabledPnlStack
        End Get
        Set(ByVal value As Boolean)
            _EnabledPnlStack = value
            Me.StackPanel1.Enabled = value
            Me.TabStop = value
        End Set
    End Property

    ''' <summary>
    ''' The caller passes one counter by reference through any mix of these three methods. Each
    ''' empty or whitespace-only field gets an error border and adds 1. For example, with cancel =
    ''' 0, an empty time and a filled day, calling DrawTimeError and DrawDayError leaves cancel = 1.
    ''' </summary>
    Public Sub DrawTimeError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(Me.TimeValue) Then
            DrawModule.ErrorDrawBorder(Me.txtTime)
            cancel += 1
        End If
    End Sub
    Public Sub DrawMinError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(Me.MinuteValue) Then
            DrawModule.ErrorDrawBorder(Me.txtMinute)
            cancel += 1
        End If
    End Sub
    Public Sub DrawDayError(ByRef cancel As Integer)
        If String.IsNullOrWhiteSpace(Me.DayValue) Then
            DrawModule.ErrorDrawBorder(Me.txtDay)
            cancel += 1
        End If
    End Sub

    ''' <summary>
    ''' 밑줄 재표시
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Controls_Leave(sender As Object, e As EventArgs) Handles txtTime.Leave, txtMinute.Leave, txtDay.Leave
        ' sender is typed Object, so Invalidate is late-bound. Refresh then repaints this control
        ' at once rather than waiting for the next paint.
        sender.Invalidate()
        Refresh()
    End Sub


    ''' <summary>
    ''' Draws a 3-pixel blue rectangle on the parent's surface, one pixel outside the control's left
    ''' and top edges. Because it uses CreateGraphics rather than a Paint handler, the outline
    ''' disappears the next time the parent repaints.
    ''' </summary>
    Private Sub DrawBorder(ByVal controls As Control)
        Using graphics As Graphics = controls.Parent.CreateGraphics()
            Dim rectangle As Rectangle = New Rectangle(controls.Left - 1, controls.Top - 1, controls.Width + 1, controls.Height + 1)
            Dim pen As Pen = New Pen(Color.Blue, 3)
            graphics.DrawRectangle(pen, rectangle)
        End Using
    End Sub

    ''' <summary>
    ''' 밑줄
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub StackPanel1_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        ' The color is read on every paint, so UnderlineColor takes effect whenever the panel next
        ' repaints.
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub

    ''' <summary>
    ''' 라인에 따라서 높이 변경
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub LabelControl1_Resize(sender As Object, e As EventArgs) Handles lb.Resize
        ' The height is the label height plus 13 pixels, and the maximum height is pinned to the
        ' same value. For example, a 17-pixel label gives a height and maximum height of 30 while
        ' width stays free up to 9999, so the control cannot be made taller by hand.
        Dim value As Integer = Me.lb.Height + 13
        Me.Height = value
        Me.MaximumSize = New System.Drawing.Size(9999, value)
    End Sub

    ''' <summary>
    ''' 엔터 누르면 탭키
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTime.KeyDown, txtMinute.KeyDown, txtDay.KeyDown
        Dim textEdit = DirectCast(sender, XtraEditors.TextEdit)

        ' KeyDown runs before the editor handles the key. When exactly one character remains,
        ' Backspace or Delete sets Text to Nothing regardless of caret position. For example, "5"
        ' with the caret before it is still cleared by Backspace.
        If e.KeyCode = Keys.Back OrElse e.KeyCode = Keys.Delete Then

            If textEdit.Text.Length = 1 Then
                textEdit.Text = Nothing
            End If

        End If

        If e.KeyCode = Keys.Enter Then
            ' AutoItX sends a Tab keystroke so that focus moves to the next control in tab order.
            ' e.Handled is not set, so the editor still receives the Enter key.
            AutoIt.AutoItX.Send("{tab}", 0)
        End If

    End Sub

    Private Sub txtTime_EditValueKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTime.KeyPress
        ' The event is raised only after MoveMaskComma has processed the key, so subscribers see
        ' any change it made to e.
        DevExpressModule.MoveMaskComma(sender, e)

        RaiseEvent ChangedTextEditValueMaxTime(sender, e)
    End Sub
    Private Sub txtMinute_EditValueKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMinute.KeyPress
        DevExpressModule.MoveMaskComma(sender, e)


        RaiseEvent ChangedTextEditValueMaxMinute(sender, e)
    End Sub
    Private Sub txtDay_EditValueKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDay.KeyPress
        DevExpressModule.MoveMaskComma(sender, e)

        RaiseEvent ChangedTextEditValueMaxDay(sender, e)
    End Sub

    ''' <summary>
    ''' A single handler serves all three editors. DirectCast requires sender to be a TextEdit, so
    ''' only TextEdit events should be attached here.
    ''' </summary>
    Private Sub txtTime_EditValueChanged(sender As Object, e As EventArgs) Handles txtTime.EditValueChanged, txtMinute.EditValueChanged, txtDay.EditValueChanged
        DevExpressModule.MoveMaskComma(DirectCast(sender, XtraEditors.TextEdit), e)

    End Sub
End Class
