Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' What CancerROrL, ToolStomachOpinion and CancerCheckTools share: numbered check boxes (Chks, in
''' order) whose text, enabled state, value and visibility are set one by one (1 to 6 here, the rest in
''' the control that has them) or enabled all together, and the underline colour of their rows.
''' Check values are "1" (checked) and "0" unless a control stores others.
''' </summary>
Public Class CheckBoxTools
    Inherits XtraUserControl

    ''' <summary>
    ''' Last value set through CheckEnableds. CheckEnabledN changes one box without updating it, so
    ''' the getter can differ from the boxes' real states.
    ''' </summary>
    Private _checkEnableds As Boolean = True

    ''' <summary>
    ''' Empty in this base, so any numbered property here would index past the end and throw
    ''' IndexOutOfRangeException. Each subclass overrides it with its boxes in order, and the
    ''' properties numbered N reach box N as Chks(N-1).
    ''' </summary>
    Protected Overridable ReadOnly Property Chks As CheckEdit()
        Get
            Return {}
        End Get
    End Property

    ''' <summary>
    ''' Overridable pair that decides the stored form of a box. The CheckValueN properties go only
    ''' through this pair, so a subclass changes its codes in one place; CancerCheckTools returns
    ''' "2" or "1" here.
    ''' </summary>
    Protected Overridable Function ValueOf(chk As CheckEdit) As String
        Return GetChk(chk)
    End Function

    ''' <summary>
    ''' Reverse of ValueOf. A subclass overriding one should override both, so that a value read and
    ''' written back leaves the box as it was.
    ''' </summary>
    Protected Overridable Function IsChecked(value As String) As Boolean
        Return SetChk(value)
    End Function

    Public Property UnderlineColor As Color = Color.Silver

    ''' <summary>
    ''' Every check box together; checked values are kept.
    ''' </summary>
    Public Property CheckEnableds As Boolean
        Get
            Return _checkEnableds
        End Get
        Set(value As Boolean)
            ' Field first, then each box in Chks. CancerCheckTools sets this from its combo: combo
            ' value "2" enables all six boxes, any other value disables them, and their ticks
            ' stay.
            _checkEnableds = value
            For Each chk In Chks
                chk.Enabled = value
            Next
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText1 As String
        Get
            Return Chks(0).Text
        End Get
        Set(value As String)
            Chks(0).Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText2 As String
        Get
            Return Chks(1).Text
        End Get
        Set(value As String)
            Chks(1).Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText3 As String
        Get
            Return Chks(2).Text
        End Get
        Set(value As String)
            Chks(2).Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText4 As String
        Get
            Return Chks(3).Text
        End Get
        Set(value As String)
            Chks(3).Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText5 As String
        Get
            Return Chks(4).Text
        End Get
        Set(value As String)
            Chks(4).Text = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property CheckBoxText6 As String
        Get
            Return Chks(5).Text
        End Get
        Set(value As String)
            Chks(5).Text = value
        End Set
    End Property

    Public Property CheckEnabled1 As Boolean
        Get
            Return Chks(0).Enabled
        End Get
        Set(value As Boolean)
            Chks(0).Enabled = value
        End Set
    End Property

    Public Property CheckEnabled2 As Boolean
        Get
            Return Chks(1).Enabled
        End Get
        Set(value As Boolean)
            Chks(1).Enabled = value
        End Set
    End Property

    Public Property CheckEnabled3 As Boolean
        Get
            Return Chks(2).Enabled
        End Get
        Set(value As Boolean)
            Chks(2).Enabled = value
        End Set
    End Property

    Public Property CheckEnabled4 As Boolean
        Get
            Return Chks(3).Enabled
        End Get
        Set(value As Boolean)
            Chks(3).Enabled = value
        End Set
    End Property

    Public Property CheckEnabled5 As Boolean
        Get
            Return Chks(4).Enabled
        End Get
        Set(value As Boolean)
            Chks(4).Enabled = value
        End Set
    End Property

    Public Property CheckEnabled6 As Boolean
        Get
            Return Chks(5).Enabled
        End Get
        Set(value As Boolean)
            Chks(5).Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' For example, in CancerCheckTools a ticked chk1 reads "2", and writing "2" back goes through
    ''' IsChecked and ticks it again.
    ''' </summary>
    Public Property CheckValue1 As String
        Get
            Return ValueOf(Chks(0))
        End Get
        Set(value As String)
            Chks(0).Checked = IsChecked(value)
        End Set
    End Property

    Public Property CheckValue2 As String
        Get
            Return ValueOf(Chks(1))
        End Get
        Set(value As String)
            Chks(1).Checked = IsChecked(value)
        End Set
    End Property

    Public Property CheckValue3 As String
        Get
            Return ValueOf(Chks(2))
        End Get
        Set(value As String)
            Chks(2).Checked = IsChecked(value)
        End Set
    End Property

    Public Property CheckValue4 As String
        Get
            Return ValueOf(Chks(3))
        End Get
        Set(value As String)
            Chks(3).Checked = IsChecked(value)
        End Set
    End Property

    Public Property CheckValue5 As String
        Get
            Return ValueOf(Chks(4))
        End Get
        Set(value As String)
            Chks(4).Checked = IsChecked(value)
        End Set
    End Property

    Public Property CheckValue6 As String
        Get
            Return ValueOf(Chks(5))
        End Get
        Set(value As String)
            Chks(5).Checked = IsChecked(value)
        End Set
    End Property

    ''' <summary>
    ''' Visibility of a single box; hiding it leaves Checked unchanged, so CheckValue1 still reports
    ''' its value.
    ''' </summary>
    Public Property CheckVisible1 As Boolean
        Get
            Return Chks(0).Visible
        End Get
        Set(value As Boolean)
            Chks(0).Visible = value
        End Set
    End Property

    Public Property CheckVisible2 As Boolean
        Get
            Return Chks(1).Visible
        End Get
        Set(value As Boolean)
            Chks(1).Visible = value
        End Set
    End Property

    Public Property CheckVisible3 As Boolean
        Get
            Return Chks(2).Visible
        End Get
        Set(value As Boolean)
            Chks(2).Visible = value
        End Set
    End Property

    Public Property CheckVisible4 As Boolean
        Get
            Return Chks(3).Visible
        End Get
        Set(value As Boolean)
            Chks(3).Visible = value
        End Set
    End Property

    Public Property CheckVisible5 As Boolean
        Get
            Return Chks(4).Visible
        End Get
        Set(value As Boolean)
            Chks(4).Visible = value
        End Set
    End Property

    Public Property CheckVisible6 As Boolean
        Get
            Return Chks(5).Visible
        End Get
        Set(value As Boolean)
            Chks(5).Visible = value
        End Set
    End Property
End Class
