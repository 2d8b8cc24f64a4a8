Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents txtUn2_1 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUn2_2 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUn2_3 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel6 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUn2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn2_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StackPanel10 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUn1_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUn1_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp혈청알파태아단백검사하반기 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Tool소견하반기1 As ToolLiverSogyeon
    Friend WithEvents Tool초음파하반기 As CancerTools
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool판정일자하반기 As ToolDate
    Friend WithEvents Tool판정의사하반기 As ToolDoctors
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
End Class
