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

    Protected Overrides ReadOnly Property Chks As CheckEdit()
        Get
            Return {chk1, chk2, chk3, chk4, chk5, chk6}
        End Get
    End Property

    Protected Overrides Function ValueOf(chk As CheckEdit) As String
        Return If(chk.Checked, "2", "1")
    End Function

    Protected Overrides Function IsChecked(value As String) As Boolean
        Return SetCancerChk(value)
    End Function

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
