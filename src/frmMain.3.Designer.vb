Partial Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Friend WithEvents Navpg검진결과자료연계 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Navpg검진참고치 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents TabPage일반추가검진 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage생활습관 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage심뇌혈관질환위험평가 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSub추가검진 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPage정신건강검사 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage인지기능장애 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabSub생활습관 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPage흡연 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage음주 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage운동 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage영양 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage비만 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Element암검진 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ExaMineeSearch1 As ExaMineeSearch
    Friend WithEvents Navpg암검진 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Wait As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents Tab암 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPage암문진표 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage위암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage대장암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage유방암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage자궁경부암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents pnlSubBtn As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMapPing As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents cmdCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPanjeung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLoad1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPage생활습관처방전 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sub생활습관정보 As ToolLifestyleInfo
    Friend WithEvents TabPage간암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage폐암 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPortalLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
