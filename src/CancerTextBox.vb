''' <summary>
''' Wraps a designer-built text editor (txtValue) and two labels, exposing their texts as
''' properties, and flags an empty value visually. While the editor is enabled and its text is empty
''' or whitespace, the paint handler draws a translucent rounded fill and border over it. The border
''' color comes from focus state, which the Enter/Leave handlers keep. Edit-value changes in the
''' editor are passed on as this control's own event.
''' </summary>
Public Class CancerTextBox

    Public Event Chk상담ChangedEditValue(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' The empty-value fill uses this color at alpha 50. The border uses it at full opacity while
    ''' the editor lacks focus.
    ''' </summary>
    Public Property NoTextBackground As Color = Color.FromArgb(255, 192, 203)
    Public Property NoTextBorderWidth As Integer = 3
    Public Property FocusBorderColor As Color = Color.Blue

    Private hasFocus As Boolean = False

    Public Sub New()

        ' 디자이너 지원에 필요합니다.
        InitializeComponent()

    End Sub


    Public Property Header As String
        Set(value As String)
            lbName.Text = value
        End Set
        Get
            Return lbName.Text
        End Get
    End Property


    Public Property TopHeader As String
        Set(value As String)
            lbTop.Text = value
        End Set
        Get
            Return lbTop.Text
        End Get
    End Property


    Public Property Value As String
        Set(value As String)
            txtValue.Text = value
        End Set
        Get
            Return txtValue.Text
        End Get
    End Property

    Dim _textEnabled As Boolean = True
    Public Property TextEnabled As Boolean
        Set(value As Boolean)
            ' Disabling clears the text, and enabling again does not restore it. The control's
            ' TabStop follows the same flag.
            If value = False Then
                txtValue.Text = ""
            End If
            _textEnabled = value
            txtValue.Enabled = value
            TabStop = value
        End Set
        Get
            Return _textEnabled
        End Get
    End Property

    Dim _LabalVisible As Boolean = True
    Public Property TopVisible As Boolean
        Set(value As Boolean)
            _LabalVisible = value
            lbTop.Visible = value
        End Set
        Get
            Return _LabalVisible
        End Get
    End Property


    Private Sub MemoEdit1_Paint(sender As Object, e As PaintEventArgs) Handles txtValue.Paint
        ' Whitespace-only text counts as empty, so it also gets the highlight.
        Dim isNull As Boolean = String.IsNullOrWhiteSpace(txtValue.Text)
        If txtValue.Enabled = True Then
            If isNull = True Then
                Dim cancerColor As Color = Color.FromArgb(50, NoTextBackground)
                ' Integer "/" yields a Double that VB rounds to Integer, so a width of 3 gives
                ' 1.5, which rounds to 2. A 100x20 editor then gets (2,2,97,17), which keeps the
                ' centered pen stroke inside the editor.
                Dim borderRect As Rectangle = New Rectangle(NoTextBorderWidth / 2, NoTextBorderWidth / 2, txtValue.Width - NoTextBorderWidth, txtValue.Height - NoTextBorderWidth)
                Dim cornerRadius As Integer = 4
                Using path As System.Drawing.Drawing2D.GraphicsPath = DrawModule.GetRoundedRectanglePath(borderRect, cornerRadius)
                    Using brush As New SolidBrush(cancerColor)
                        e.Graphics.FillPath(brush, path)
                        Using pen As New Pen(If(hasFocus, FocusBorderColor, NoTextBackground), NoTextBorderWidth)
                            e.Graphics.DrawPath(pen, path)
                        End Using
                    End Using
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' The paint handler reads this flag to choose the border color.
    ''' </summary>
    Private Sub MemoEdit1_Enter(sender As Object, e As EventArgs) Handles txtValue.Enter
        hasFocus = True
    End Sub
    Private Sub MemoEdit1_Leave(sender As Object, e As EventArgs) Handles txtValue.Leave
        hasFocus = False
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        ' The inner editor, not this control, is passed as the sender.
        RaiseEvent Chk상담ChangedEditValue(sender, e)
    End Sub
End Class
