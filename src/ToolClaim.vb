''' <summary>
''' Wraps a header label and a claim text box, with HeaderVaule and Value reading and writing their
''' Text directly, and passes StackPanel1 and UnderlineColor to DrawUnderline on each paint of that
''' panel.
''' </summary>
Public Class ToolClaim
    Private _underlineColor As Color = Color.Silver

    Public Property UnderlineColor As Color
        Get
            Return _underlineColor
        End Get
        Set(value As Color)
            ' No repaint is requested here, so the new colour appears only when StackPanel1 next
            ' paints.
            _underlineColor = value
        End Set
    End Property

    Public Property HeaderVaule As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    Public Property Value As String
        Get
            Return txtClaim.Text
        End Get
        Set(value As String)
            txtClaim.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this handler is bound to StackPanel1's Paint event, not lbTop's.
    ''' </summary>
    Private Sub lbTop_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub
End Class
