' Declares the designer half of a DevExpress Fluent Design form, holding a FarPoint Spread grid
' with one sheet, CheckEdit boxes in group controls, text boxes, picture boxes, several buttons
' and two private string fields. The Dispose override releases the designer's component container
' before handing off to the base form. Every control field is declared WithEvents, so Handles
' clauses can attach event code to it.
Imports cspModCommon.CommFunction
Imports FarPoint.Win
Imports FarPoint.Win.Spread.CellType
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAgreement
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True) and only when a
            ' container was created; the finalizer path skips them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    ''' <summary>
    ''' spr18 is the Spread control and spr18_Sheet1 is the SheetView that holds its cells.
    ''' </summary>
    Friend WithEvents spr18 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr18_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grp3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grp2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grp1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkcancer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkInfant As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAll As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' chk1 through chk6 and the other CheckEdit fields are separate controls, so each keeps its
    ''' own checked state.
    ''' </summary>
    Friend WithEvents chk6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grp As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lb1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRelationship As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDSign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNameSign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpPick As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' PicDName and PicName are separate PictureEdit controls, each holding its own image.
    ''' </summary>
    Friend WithEvents PicDName As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PicName As DevExpress.XtraEditors.PictureEdit

    ''' <summary>
    ''' Dim at class level makes both fields private to the form, and they stay Nothing until
    ''' assigned.
    ''' </summary>
    Dim _jumin As String, _wjJumin As String

End Class
