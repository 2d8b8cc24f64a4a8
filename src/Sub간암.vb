' Designer-side part of a DevExpress user control implementing ICancerView and ISub간암; it declares
' the first- and second-half claim editors and panels, the second-half place, date and doctor
' tools, and a CancerController field.
Imports tallaLia.Models

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements Models.ICancerView, ISub간암

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base control is disposed even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on explicit disposal (disposing True), not on
            ' the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tool검진장소하반기 As ToolComboBox
    Friend WithEvents Tool검진일자하반기 As ToolDate
    Friend WithEvents Tool검사의사하반기 As ToolDoctors
    Friend WithEvents ToolClaim간암상반기 As CancerClaim
    Friend WithEvents ToolClaim간암하반기 As CancerClaim
    Friend WithEvents pnl간암상반기 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl간암하반기 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Unlike the controls above, this field is not WithEvents, so no Handles clauses can bind to
    ''' its events.
    ''' </summary>
    Dim _cont As CancerController

End Class
