' A composite editor built from the combo box cmb1 and three child tool controls, Tool일반, Tool정밀
' and Tool기준치. Its properties pass values straight through to cmb1 or to those children, so the
' host reads and writes one control. Each change to cmb1 decides which children are enabled.
' Value-change events from cmb1 and the children are raised again as this control's own events, so
' hosts never need to subscribe to the children.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports DevExpress.XtraEditors.ComboBoxEdit
Imports DevExpress.Utils.Layout
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevComponents.DotNetBar.Controls
Imports AutoIt

Public Class ToolLiverSogyeon
    Inherits DevExpress.XtraEditors.XtraUserControl
#Region "Event"
    Public Event ChangedCmbValue1(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ChangedCmbValue2(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ChangedCmbValue3(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ChangedTextValue1(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ChangedTextValue2(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "변수"
    '한번 실행되면 재실행하지않기위해 선언 / Lazy 기능을 위해 선언
    '데이터를 한번실행후 다시실행 할경우 처음값으로 복귀하기때문에 선언해야함
    Private _obCollectionLazy1 As Lazy(Of CollectionEvents) = New Lazy(Of CollectionEvents)(Function()
                                                                                                ' The wrapper is created the first time Items1 is
                                                                                                ' read or set, and it stays bound to cmb1 from then
                                                                                                ' on.
                                                                                                Return New CollectionEvents(cmb1)
                                                                                            End Function)

#End Region


#Region "속성"

    <DefaultValue("")>
    Public Property Value1 As String
        Get
            ' Value1 and CmbValue3 both belong to Tool정밀, while Value2 is the Value1 of Tool기준치.
            Return Tool정밀.Value1
        End Get
        Set(value As String)
            Tool정밀.Value1 = value
        End Set
    End Property

    <DefaultValue("")>
    Public Property Value2 As String
        Get
            Return Tool기준치.Value1
        End Get
        Set(value As String)
            Tool기준치.Value1 = value
        End Set
    End Property

    Public Property CmbValue1 As String
        Get
            ' The text comes from the selected item's Value, not from the text shown in the combo
            ' box.
            Return CStr(GetCmbItem())
        End Get
        Set(value As String)
            SetValue(cmb1, value)
        End Set
    End Property

    Public Property CmbValue2 As String
        Get
            Return Tool일반.CmbValue
        End Get
        Set(value As String)
            Tool일반.CmbValue = value
        End Set
    End Property

    Public Property CmbValue3 As String
        Get
            Return Tool정밀.CmbValue
        End Get
        Set(value As String)
            Tool정밀.CmbValue = value
        End Set
    End Property

    Private Function GetCmbItem() As Object
        ' When no item is selected, or its Value is Nothing, this returns "" so that callers never
        ' get Nothing.
        Return If(cmb1.GetItem.Value, "")
    End Function

    '콤보박스 양식으로 변환해서 넣어주기위해 지원
    Private Sub SetValue(ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit, value As String)
        cmb.SetValue(value)
    End Sub


    ''' <summary>
    ''' Content serialization makes the designer write out the collection's items instead of
    ''' assigning a new collection.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property Items1 As ObservableCollection(Of ItemsCollection)
        Get
            Return _obCollectionLazy1.Value.Items
        End Get
        Set(value As ObservableCollection(Of ItemsCollection))
            _obCollectionLazy1.Value.Items = value
        End Set
    End Property
#End Region

    Private Sub cmb1_EditValueChanged(sender As Object, e As EventArgs) Handles cmb1.EditValueChanged
        ' For example, "1" enables Tool일반 and disables the other two, and "2" or "3" do the
        ' reverse. Any other value disables all three, including "" when nothing is selected.
        Dim num As Boolean = CmbValue1 = "1"
        Tool일반.AllEnabled = num

        Dim num2 As Boolean = CmbValue1 = "2" OrElse CmbValue1 = "3"
        Tool정밀.AllEnabled = num2
        Tool기준치.AllEnabled = num2

        ' The event is raised after the enabled states change, so handlers already see the new
        ' layout.
        RaiseEvent ChangedCmbValue1(sender, e)
    End Sub

    Private Sub cmb2_EditValueChanged(sender As Object, e As EventArgs) Handles Tool일반.ComboBoxEditValueChanged
        ' The sender passed on is the one Tool일반 supplied, not this control.
        RaiseEvent ChangedCmbValue2(sender, e)
    End Sub

    Private Sub cmb3_EditValueChanged(sender As Object, e As EventArgs) Handles Tool정밀.ComboBoxEditValueChanged
        RaiseEvent ChangedCmbValue3(sender, e)
    End Sub

    Private Sub Tool정밀_TextValue1EditValueChanged(sender As Object, e As EventArgs) Handles Tool정밀.TextValue1EditValueChanged
        RaiseEvent ChangedTextValue1(sender, e)
    End Sub

    Private Sub Tool기준치_TextValue1EditValueChanged(sender As Object, e As EventArgs) Handles Tool기준치.TextValue1EditValueChanged
        RaiseEvent ChangedTextValue2(sender, e)
    End Sub

    Private Sub cmb_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb1.KeyDown
        'Escape, Backspace 키이벤트로 값 제거

        '타입 변환
        Dim cmb = DirectCast(sender, DevExpress.XtraEditors.ComboBoxEdit)

        If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Back Then
            ' Escape and Backspace both reset the combo box through the same SetValue extension
            ' used by CmbValue1. This also triggers EditValueChanged and so updates the enabled
            ' states.
            cmb.SetValue(CStr(0))
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus by sending a Tab keystroke through AutoItX.
            AutoItX.Send("{tab}", 0)
        End If
    End Sub

End Class
