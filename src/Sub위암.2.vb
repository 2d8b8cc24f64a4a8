' Connects this user control to a CancerController. SetController registers the control with the
' controller, hands the same controller to Sub위암판정1, and subscribes handlers to the controller's
' load, validate and clear events. SelPage reports which tab is currently selected.
Imports System.ComponentModel
Imports tallaLia.Models
Imports DevExpress.XtraEditors

Partial Public Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView
    Implements ISub위암

    Private _isLoaded As Boolean = False

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        DrawModule.SetFocusBorderColorEvents(Me)

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    Public ReadOnly Property SelPage As Sub위암SelPage Implements ISub위암.SelPage
        Get
            ' Tabs are matched by Name. Any selected page other than Tab위장조영검사 is reported as 내시경.
            If Tab위암.SelectedPage.Name = Tab위장조영검사.Name Then
                Return Sub위암SelPage.조영
            Else
                Return Sub위암SelPage.내시경
            End If
        End Get
    End Property


    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController
        _cont = controller
        _cont.SetSub위암(Me)
        Me.Sub위암판정1.SetController(controller)

        AddHandler _cont.OnWiLoadedIndex0, AddressOf HandlewiLoaded0
        AddHandler _cont.OnWiLoadedIndex1, AddressOf HandlewiLoaded1
        AddHandler _cont.OnWiValidate, AddressOf HandleValidate
        AddHandler _cont.OnWiClear, AddressOf HandlewiClear
    End Sub
End Class
