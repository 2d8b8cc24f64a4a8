Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Lesion location of one side: header on the left, seven check boxes and the free text of the
''' seventh (직접기입). Check values are "1" (checked) and "0".
''' </summary>
Public Class CancerROrL
    ''' <summary>
    ''' One event per check box, raised from chk_CheckedChanged whenever that box's Checked state
    ''' changes, with the box itself as sender. The number follows the box's position in Chks, so
    ''' Chk1ChangedEditValue belongs to chk1.
    ''' </summary>
    Public Event Chk1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk3ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk4ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk5ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk6ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk7ChangedEditValue(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Raised from txtValue_EditValueChanged with txtValue as sender.
    ''' </summary>
    Public Event TextKitaChangedEditValue(sender As Object, e As EventArgs)


    ''' <summary>
    ''' Seven boxes, one more than the base numbers. The base's properties 1 to 6 index this array,
    ''' and the seventh is reached only through the properties ending in 7 below. Order matters,
    ''' because chk_CheckedChanged picks each box's event by its index here.
    ''' </summary>
    Protected Overrides ReadOnly Property Chks As CheckEdit()
        Get
            Return {chk1, chk2, chk3, chk4, chk5, chk6, chk7}
        End Get
    End Property

    <DefaultValue("")>
    Public Property HeaderVaule As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    Public Property BodyVisible1 As Boolean
        Get
            Return StackPanel1.Visible
        End Get
        Set(value As Boolean)
            StackPanel1.Visible = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText7 As String
        Get
            Return chk7.Text
        End Get
        Set(value As String)
            chk7.Text = value
        End Set
    End Property

    Public Property CheckEnabled7 As Boolean
        Get
            Return chk7.Enabled
        End Get
        Set(value As Boolean)
            chk7.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Uses GetChk and SetChk directly, the same pair the base ValueOf and IsChecked use and that
    ''' this class does not override. Box 7 therefore stores the same values as boxes 1 to 6.
    ''' </summary>
    Public Property CheckValue7 As String
        Get
            Return GetChk(chk7)
        End Get
        Set(value As String)
            chk7.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckVisible7 As Boolean
        Get
            Return chk7.Visible
        End Get
        Set(value As Boolean)
            chk7.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides txtValue only; chk7 keeps its own visibility through CheckVisible7.
    ''' </summary>
    Public Property CheckVisibleKita As Boolean
        Get
            Return txtValue.Visible
        End Get
        Set(value As Boolean)
            txtValue.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The free text of the seventh box.
    ''' </summary>
    <DefaultValue("")>
    Public Property TextKita As String
        Get
            Return txtValue.Text
        End Get
        Set(value As String)
            txtValue.Text = value
        End Set
    End Property

    Public Property TextEnabled As Boolean
        Get
            Return txtValue.Enabled
        End Get
        Set(value As Boolean)
            txtValue.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' The free text can be typed while the seventh box is checked.
    ''' </summary>
    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged, chk2.CheckedChanged, chk3.CheckedChanged, chk4.CheckedChanged, chk5.CheckedChanged, chk6.CheckedChanged, chk7.CheckedChanged
        ' txtValue follows chk7: ticking enables the free text, and unticking disables it but
        ' keeps what was typed. This runs before the event is raised, so listeners of
        ' Chk7ChangedEditValue already see the new TextEnabled.
        If sender Is chk7 Then TextEnabled = chk7.Checked
        ' Array.IndexOf finds the sender's position, e.g. chk3 gives 2 and raises
        ' Chk3ChangedEditValue. A sender not in Chks gives -1 and raises nothing.
        Select Case Array.IndexOf(Chks, sender)
            Case 0 : RaiseEvent Chk1ChangedEditValue(sender, e)
            Case 1 : RaiseEvent Chk2ChangedEditValue(sender, e)
            Case 2 : RaiseEvent Chk3ChangedEditValue(sender, e)
            Case 3 : RaiseEvent Chk4ChangedEditValue(sender, e)
            Case 4 : RaiseEvent Chk5ChangedEditValue(sender, e)
            Case 5 : RaiseEvent Chk6ChangedEditValue(sender, e)
            Case 6 : RaiseEvent Chk7ChangedEditValue(sender, e)
        End Select
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        RaiseEvent TextKitaChangedEditValue(sender, e)
    End Sub

    Private Sub StackPanel1_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        ' Draws under StackPanel1 in the base UnderlineColor, so a colour change shows at the
        ' panel's next paint; hiding it with BodyVisible1 also stops this drawing.
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub
End Class
