Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents Tab간암 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents Tab간암상반기 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool판정일자상반기 As ToolDate
    Friend WithEvents Tool판정의사상반기 As ToolDoctors
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool검진장소상반기 As ToolComboBox
    Friend WithEvents Tool검진일자상반기 As ToolDate
    Friend WithEvents Tool검사의사상반기 As ToolDoctors
    Friend WithEvents Tab간암하반기 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grp혈청알파태아단백검사상반기 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Tool소견상반기1 As ToolLiverSogyeon
    Friend WithEvents Tool초음파상반기 As CancerTools
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel8 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel9 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel7 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUp2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp2_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUp1_6 As DevExpress.XtraEditors.CheckEdit

End Class
