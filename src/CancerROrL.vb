Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Lesion location of one side: header on the left, seven check boxes and the free text of the
''' seventh (직접기입). Check values are "1" (checked) and "0".
''' </summary>
Public Class CancerROrL
    Public Event Chk1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk3ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk4ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk5ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk6ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Chk7ChangedEditValue(sender As Object, e As EventArgs)
    Public Event TextKitaChangedEditValue(sender As Object, e As EventArgs)

    Private _checkEnableds As Boolean = True

    Private ReadOnly Property Chks As CheckEdit()
        Get
            Return {chk1, chk2, chk3, chk4, chk5, chk6, chk7}
        End Get
    End Property

    Public Property UnderlineColor As Color = Color.Silver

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

    ''' <summary>
    ''' Every check box together; checked values are kept.
    ''' </summary>
    Public Property CheckEnableds As Boolean
        Get
            Return _checkEnableds
        End Get
        Set(value As Boolean)
            _checkEnableds = value
            For Each chk In Chks
                chk.Enabled = value
            Next
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText1 As String
        Get
            Return chk1.Text
        End Get
        Set(value As String)
            chk1.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText2 As String
        Get
            Return chk2.Text
        End Get
        Set(value As String)
            chk2.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText3 As String
        Get
            Return chk3.Text
        End Get
        Set(value As String)
            chk3.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText4 As String
        Get
            Return chk4.Text
        End Get
        Set(value As String)
            chk4.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText5 As String
        Get
            Return chk5.Text
        End Get
        Set(value As String)
            chk5.Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText6 As String
        Get
            Return chk6.Text
        End Get
        Set(value As String)
            chk6.Text = value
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

    Public Property CheckEnabled1 As Boolean
        Get
            Return chk1.Enabled
        End Get
        Set(value As Boolean)
            chk1.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled2 As Boolean
        Get
            Return chk2.Enabled
        End Get
        Set(value As Boolean)
            chk2.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled3 As Boolean
        Get
            Return chk3.Enabled
        End Get
        Set(value As Boolean)
            chk3.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled4 As Boolean
        Get
            Return chk4.Enabled
        End Get
        Set(value As Boolean)
            chk4.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled5 As Boolean
        Get
            Return chk5.Enabled
        End Get
        Set(value As Boolean)
            chk5.Enabled = value
        End Set
    End Property

    Public Property CheckEnabled6 As Boolean
        Get
            Return chk6.Enabled
        End Get
        Set(value As Boolean)
            chk6.Enabled = value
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

    Public Property CheckValue1 As String
        Get
            Return GetChk(chk1)
        End Get
        Set(value As String)
            chk1.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue2 As String
        Get
            Return GetChk(chk2)
        End Get
        Set(value As String)
            chk2.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue3 As String
        Get
            Return GetChk(chk3)
        End Get
        Set(value As String)
            chk3.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue4 As String
        Get
            Return GetChk(chk4)
        End Get
        Set(value As String)
            chk4.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue5 As String
        Get
            Return GetChk(chk5)
        End Get
        Set(value As String)
            chk5.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue6 As String
        Get
            Return GetChk(chk6)
        End Get
        Set(value As String)
            chk6.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckValue7 As String
        Get
            Return GetChk(chk7)
        End Get
        Set(value As String)
            chk7.Checked = SetChk(value)
        End Set
    End Property

    Public Property CheckVisible1 As Boolean
        Get
            Return chk1.Visible
        End Get
        Set(value As Boolean)
            chk1.Visible = value
        End Set
    End Property

    Public Property CheckVisible2 As Boolean
        Get
            Return chk2.Visible
        End Get
        Set(value As Boolean)
            chk2.Visible = value
        End Set
    End Property

    Public Property CheckVisible3 As Boolean
        Get
            Return chk3.Visible
        End Get
        Set(value As Boolean)
            chk3.Visible = value
        End Set
    End Property

    Public Property CheckVisible4 As Boolean
        Get
            Return chk4.Visible
        End Get
        Set(value As Boolean)
            chk4.Visible = value
        End Set
    End Property

    Public Property CheckVisible5 As Boolean
        Get
            Return chk5.Visible
        End Get
        Set(value As Boolean)
            chk5.Visible = value
        End Set
    End Property

    Public Property CheckVisible6 As Boolean
        Get
            Return chk6.Visible
        End Get
        Set(value As Boolean)
            chk6.Visible = value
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
        If sender Is chk7 Then TextEnabled = chk7.Checked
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
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub
End Class
