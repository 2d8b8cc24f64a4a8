Imports DevExpress.XtraEditors

''' <summary>
''' A Toolcheckup whose combo is replaced by a popup text: the code typed in txtValue1 is shown as
''' text in txtPopUp, and a click on txtPopUp opens PopupControl below it to pick from.
''' </summary>
Public Class ToolPopupContainer
    ''' <summary>
    ''' Raised for Enter in the popup text, with the code in txtValue1.
    ''' </summary>
    Public Event PopupEditKeyPress(tagValue As String, sender As Object, e As KeyPressEventArgs)

    Private _popupControl As PopupContainerControl
    Private _popEnabled As Boolean = True

    ''' <summary>
    ''' The container opened by the popup text; it stays hidden until then.
    ''' </summary>
    Public Property PopupControl As PopupContainerControl
        Get
            Return _popupControl
        End Get
        Set(value As PopupContainerControl)
            _popupControl = value
            value.Visible = False
        End Set
    End Property

    ''' <summary>
    ''' Set with an item's text, e.g. "03. 비활동성"; read back as its two-digit code, "03".
    ''' </summary>
    Public Property PopUpText As String
        Get
            Return Strings.Left(txtPopUp.Text, 2)
        End Get
        Set(value As String)
            txtPopUp.Text = value
        End Set
    End Property

    Public Property PopUpSize As Size
        Get
            Return txtPopUp.Size
        End Get
        Set(value As Size)
            txtPopUp.Size = value
        End Set
    End Property

    Public Property PopStopkey As Boolean
        Get
            Return txtPopUp.IsStopKey
        End Get
        Set(value As Boolean)
            txtPopUp.IsStopKey = value
        End Set
    End Property

    ''' <summary>
    ''' The code box and the popup text together.
    ''' </summary>
    Public Property PopEnabled As Boolean
        Get
            Return _popEnabled
        End Get
        Set(value As Boolean)
            _popEnabled = value
            txtValue1.Enabled = value
            txtPopUp.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' The item of PopupControl whose tag holds the code value, or an empty item.
    ''' </summary>
    Public Function SetPopUp(value As String) As PopUpEditModel
        Return PopUpModule.Setvalue(PopupControl, value)
    End Function

    Public Sub Close()
        PopupControl.Visible = False
    End Sub

    ''' <summary>The container opens over the form, not clipped by the panel that holds it.</summary>
    Private Sub txtPopUp_Click(sender As Object, e As EventArgs) Handles txtPopUp.Click
        Dim form = FindForm()
        form.Controls.Add(PopupControl)
        Dim at = form.PointToClient(txtPopUp.PointToScreen(New Point(0, txtPopUp.Height)))
        ' Where there is no room below the text, it opens above it.
        If at.Y + PopupControl.Height > form.ClientSize.Height Then at.Y -= PopupControl.Height + txtPopUp.Height
        PopupControl.Location = at
        PopupControl.Visible = True
        PopupControl.BringToFront()
        PopupControl.Focus()
    End Sub

    Private Sub txtPopUp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPopUp.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            RaiseEvent PopupEditKeyPress(Value1, sender, e)
        End If
    End Sub
End Class
