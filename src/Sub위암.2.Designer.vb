Imports tallaLia.Models

Partial Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents Tool관찰소견내시경1 As ToolStomachOpinion
    Friend WithEvents Tab위암 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents Tab내시경검사 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Tab위장조영검사 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Tool검진일자내시경 As ToolDate
    Friend WithEvents ToolDoctors내시경 As ToolDoctors
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool장애인내시경 As ToolItems
    Friend WithEvents ToolPDoctors내시경 As ToolDoctors
    Friend WithEvents Tool병리의사내시경 As ToolDoctors
    Friend WithEvents Tool판정일자내시경 As ToolDate
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolPanJeungGubun내시경 As CancerTools
    Friend WithEvents ToolAdvisory내시경 As ToolAdvisory
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolAdvisory조영 As ToolAdvisory
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool관찰소견조영기타 As ToolStomachOpinion
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolPDoctors조영 As ToolDoctors
    Friend WithEvents ToolDoctors조영 As ToolDoctors
    Friend WithEvents Tool검진일자조영 As ToolDate
    Friend WithEvents Tool장애인조영 As ToolItems
    Friend WithEvents Tool판정일자조영 As ToolDate
    Friend WithEvents ToolPanjeungGubun조영 As CancerTools
    Friend WithEvents Tool판독의뢰여부조영 As ToolComboBox
    Friend WithEvents Tool검사방법조영 As ToolComboBox
    Friend WithEvents Tool검진장소조영 As ToolComboBox
    Friend WithEvents Tool조영제 As ToolComboBox
    Friend WithEvents Tool조직검사내시경 As ToolComboBox
    Friend WithEvents Tool검진장소내시경 As ToolComboBox
    Friend WithEvents Sub위암판정1 As Sub위암판정
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl위장조영검사 As DevExpress.XtraEditors.PanelControl
End Class
