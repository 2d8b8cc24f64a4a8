' Designer-side part of a DevExpress user control bound to an ExamGeneralModel through ISetModel,
' declaring its panel, labels and buttons and releasing the components container on disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Tool종합판정
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements Models.ISetModel(Of Models.ExamGeneralModel)

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class dispose even if releasing the container throws.
        Try
            ' Skipped when disposing is False, as on a finalizer call, or when no container was
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other parts of this class handle these controls' events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents pnlText기타 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn기타 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn생활습관관리 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn유질환 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd유질환 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd의심질환 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd기타 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd생활습관 As DevExpress.XtraEditors.SimpleButton

End Class
