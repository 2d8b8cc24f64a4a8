' Designer-side part of a DevExpress user control that releases designer-held components on
' disposal and declares the control's child controls and private state.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ExamDataLinkage
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures base disposal runs even if releasing the components throws.
        Try
            ' components may be Nothing, and it is released only on explicit disposal, not from a
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSaup As DevExpressLib.ComboBoxEditL.ComboBoxEditL

    ''' <summary>
    ''' No value is assigned here, so these fields start as False, Nothing or 0.
    ''' </summary>
    Private _isLoaded As Boolean
    Private _injukInfo As List(Of Integer)
    Private _SearchList As List(Of Models.DataSugumSeachKind)
    Private DefaultInterval As Integer
    Private ExtendedInterval As Integer
    Private isExtended As Boolean
End Class
