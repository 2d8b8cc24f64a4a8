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

    Private Sub lbTop_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        ' Uses the last visible pixel row: a height of 33 gives y = 32, since y = 33 falls outside
        ' the panel.
        Dim y = StackPanel1.Height - 1
        Using underlinePen As New Pen(UnderlineColor, 1)
            e.Graphics.DrawLine(underlinePen, New Point(0, y), New Point(StackPanel1.Width, y))
        End Using
    End Sub
End Class
