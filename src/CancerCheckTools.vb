Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' A questionnaire answer: header, a combo and six check boxes that can be ticked while the combo
''' holds "2" (있음). Check values are "2" (checked) and "1", as the questionnaire stores them.
''' </summary>
Public Class CancerCheckTools

    ''' <summary>
    ''' Lazy, so CollectionEvents gets cmb after InitializeComponent has created it.
    ''' </summary>
    Private ReadOnly _obCollectionLazy As New Lazy(Of CollectionEvents)(Function() New CollectionEvents(cmb))
    Private _checkEnableds As Boolean = True

    Public Property UnderlineColor As Color = Color.Silver

    <DefaultValue("")>
    Public Property HeaderValue As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Size of the combo.
    ''' </summary>
    Public Property CustomSize As Size
        Get
            Return cmb.Size
        End Get
        Set(value As Size)
            cmb.Size = value
        End Set
    End Property

    Public Property CmbValue As String
        Get
            Return CmbItemValue(cmb)
        End Get
        Set(value As String)
            cmb.SetValue(value)
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Items As ObservableCollection(Of ItemsCollection)
        Get
            Return _obCollectionLazy.Value.Items
        End Get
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
            For Each chk In {chk1, chk2, chk3, chk4, chk5, chk6}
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

    Public Property CheckValue1 As String
        Get
            Return If(chk1.Checked, "2", "1")
        End Get
        Set(value As String)
            chk1.Checked = SetCancerChk(value)
        End Set
    End Property

    Public Property CheckValue2 As String
        Get
            Return If(chk2.Checked, "2", "1")
        End Get
        Set(value As String)
            chk2.Checked = SetCancerChk(value)
        End Set
    End Property

    Public Property CheckValue3 As String
        Get
            Return If(chk3.Checked, "2", "1")
        End Get
        Set(value As String)
            chk3.Checked = SetCancerChk(value)
        End Set
    End Property

    Public Property CheckValue4 As String
        Get
            Return If(chk4.Checked, "2", "1")
        End Get
        Set(value As String)
            chk4.Checked = SetCancerChk(value)
        End Set
    End Property

    Public Property CheckValue5 As String
        Get
            Return If(chk5.Checked, "2", "1")
        End Get
        Set(value As String)
            chk5.Checked = SetCancerChk(value)
        End Set
    End Property

    Public Property CheckValue6 As String
        Get
            Return If(chk6.Checked, "2", "1")
        End Get
        Set(value As String)
            chk6.Checked = SetCancerChk(value)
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

    Private Sub cmb_EditValueChanged(sender As Object, e As EventArgs) Handles cmb.EditValueChanged
        CheckEnableds = CmbValue = "2"
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb.KeyDown
        CmbKeyDown(sender, e)
    End Sub

    Private Sub cmb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmb.KeyPress
        CmbKeyPress(sender, e)
    End Sub

    Private Sub StackPanel1_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(StackPanel1, UnderlineColor, e)
    End Sub
End Class
