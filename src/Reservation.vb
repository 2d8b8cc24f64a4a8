' Designer half of the Reservation user control, a DevExpress XtraUserControl, declaring its
' WithEvents controls (a tab pane with Tab일간 and Tab월간 pages, a FarPoint spread with its sheet, a
' timer, a font-size input and tool items), two DateTime fields and a public row count, and
' releasing the designer's component container on disposal.
Imports DevExpressLib

Imports Dapper
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports ConvenientLib
Imports WebDriver
Imports cspModels.Models
Imports cspModels.Models.Karte
Imports System.Diagnostics

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Reservation
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the component container
        ' throws.
        Try
            ' Managed components are released only when disposing is True; on the finalizer path
            ' they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStatuts As tallaLia.ToolItems
    Friend WithEvents TabTop As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents Tab일간 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Tab월간 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents sprDay As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprDay_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents iiFontSize As DevComponents.Editors.IntegerInput
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents ToolGumjin As ToolItems

    Private sTime As DateTime
    Private eTime As DateTime
    Public rowcounts As Integer

End Class
