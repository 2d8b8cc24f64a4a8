Imports tallaLia.Models

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Sub대장암
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements ICancerView, ISub대장암

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the designer components
        ' throws, so the control's own resources are still released.
        Try
            ' components can be Nothing, so it is checked first; when disposing is False, no
            ' managed objects are touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class is disposed last, after the components this control owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary> 암 검진 조회용 객체 : 외부에서 할당할 것 </summary>
    Private _cont As CancerController
    Private _isLoaded As Boolean
End Class
