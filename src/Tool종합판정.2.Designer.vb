Partial Class Tool종합판정
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents chk정상1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grp종합판정 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pnl의심질환의심 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk기타질환관리2_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk비활동성폐결핵2_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnl정상 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk빈혈2_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk신장기능2_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk당뇨2_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk간기능2_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk이상지질혈증2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk혈압2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk비만2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk정상b2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlText의심질환 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl유질환 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk폐결핵5_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk이상지질혈증5_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk당뇨5_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk고혈압5_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk유질환5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnl질환의심R2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk당뇨병4_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk고혈압4_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk고혈압당뇨병질환의심4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk기타질환3_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk비만3_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk난청3_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk골다공증3_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk빈혈증3_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk신장질환3_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk간질환3_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk이상지질혈증3_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk기타흉부질환3_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk폐결핵3_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk일반질환의심3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn의심질환 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlText유질환 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt유질환 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
