<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements Models.ICancerView, ISub위암

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base class is still disposed even if releasing the
        ' components throws.
        Try
            ' Components are released only on explicit disposal (disposing True), and only when
            ' the designer actually created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel6 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel5 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    ''' <summary>
    ''' Declaring these WithEvents lets other partial parts handle their events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Tool관찰소견내시경기타 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견내시경3 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견내시경2 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견조영3 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견조영2 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견조영1 As ToolStomachOpinion
    Friend WithEvents ToolClaim내시경 As CancerClaim
    Friend WithEvents ToolClaim조영 As CancerClaim
    Friend WithEvents ToolFee As Toolcheckup
    Friend WithEvents pnl위내시경검사 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Not declared WithEvents, so its events cannot be handled with Handles clauses.
    ''' </summary>
    Private _cont As CancerController

End Class
