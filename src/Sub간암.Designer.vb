Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Items1 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim Items2 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim Items3 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim Items4 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.Tab간암 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.Tab간암상반기 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnl간암상반기 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolAdvisory상반기 = New tallaLia.ToolAdvisory()
        Me.ToolPanJeungGubun상반기 = New tallaLia.CancerTools()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.ToolClaim간암상반기 = New tallaLia.CancerClaim()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txtUpkita7 = New DevExpressLib.TextEditL.TextEditCst()
        Me.txtUpkita6 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chkUpKita7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUpKita2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel8 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUp2_1 = New DevExpressLib.TextEditL.TextEditCst()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.txtUp2_2 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUp2_3 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel9 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUp2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp2_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.StackPanel7 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUp1_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUp1_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.grp혈청알파태아단백검사상반기 = New DevExpress.XtraEditors.GroupControl()
        Me.Tool소견상반기1 = New tallaLia.ToolLiverSogyeon()
        Me.Tool초음파상반기 = New tallaLia.CancerTools()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool판정일자상반기 = New tallaLia.ToolDate()
        Me.Tool판정의사상반기 = New tallaLia.ToolDoctors()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소상반기 = New tallaLia.ToolComboBox()
        Me.Tool검진일자상반기 = New tallaLia.ToolDate()
        Me.Tool검사의사상반기 = New tallaLia.ToolDoctors()
        Me.Tab간암하반기 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnl간암하반기 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolAdvisory하반기 = New tallaLia.ToolAdvisory()
        Me.ToolPanJeungGubun하반기 = New tallaLia.CancerTools()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolClaim간암하반기 = New tallaLia.CancerClaim()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.txtUnkita7 = New DevExpressLib.TextEditL.TextEditCst()
        Me.txtUnkita6 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chkUnKita7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnKita2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel5 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUn2_1 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUn2_2 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUn2_3 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel6 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUn2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn2_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.StackPanel10 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUn1_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUn1_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.grp혈청알파태아단백검사하반기 = New DevExpress.XtraEditors.GroupControl()
        Me.Tool소견하반기1 = New tallaLia.ToolLiverSogyeon()
        Me.Tool초음파하반기 = New tallaLia.CancerTools()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool판정일자하반기 = New tallaLia.ToolDate()
        Me.Tool판정의사하반기 = New tallaLia.ToolDoctors()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소하반기 = New tallaLia.ToolComboBox()
        Me.Tool검진일자하반기 = New tallaLia.ToolDate()
        Me.Tool검사의사하반기 = New tallaLia.ToolDoctors()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.ToolFee = New tallaLia.Toolcheckup()
        Me.Toolpwd = New tallaLia.ToolItems()
        CType(Me.Tab간암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab간암.SuspendLayout()
        Me.Tab간암상반기.SuspendLayout()
        CType(Me.pnl간암상반기, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl간암상반기.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtUpkita7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpkita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUpKita2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.StackPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel8.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.txtUp2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUp2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUp2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.StackPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel9.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.chkUp2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel7.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.chkUp1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUp1_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.grp혈청알파태아단백검사상반기, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp혈청알파태아단백검사상반기.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.Tab간암하반기.SuspendLayout()
        CType(Me.pnl간암하반기, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl간암하반기.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.txtUnkita7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnkita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnKita2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel5.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.txtUn2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUn2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUn2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel6.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.chkUn2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel10.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.chkUn1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUn1_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.grp혈청알파태아단백검사하반기, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp혈청알파태아단백검사하반기.SuspendLayout()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab간암
        '
        Me.Tab간암.AppearanceButton.Hovered.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.Tab간암.AppearanceButton.Hovered.Options.UseFont = True
        Me.Tab간암.AppearanceButton.Pressed.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Tab간암.AppearanceButton.Pressed.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Tab간암.AppearanceButton.Pressed.Options.UseFont = True
        Me.Tab간암.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.Tab간암.Controls.Add(Me.Tab간암상반기)
        Me.Tab간암.Controls.Add(Me.Tab간암하반기)
        Me.Tab간암.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab간암.Location = New System.Drawing.Point(0, 0)
        Me.Tab간암.LookAndFeel.SkinName = "WXI"
        Me.Tab간암.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tab간암.Name = "Tab간암"
        Me.Tab간암.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab간암.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Tab간암상반기, Me.Tab간암하반기})
        Me.Tab간암.RegularSize = New System.Drawing.Size(1092, 634)
        Me.Tab간암.SelectedPage = Me.Tab간암상반기
        Me.Tab간암.Size = New System.Drawing.Size(1092, 634)
        Me.Tab간암.TabIndex = 2
        Me.Tab간암.Text = "*"
        '
        'Tab간암상반기
        '
        Me.Tab간암상반기.AutoScroll = True
        Me.Tab간암상반기.Caption = "TabNavigationPage1"
        Me.Tab간암상반기.Controls.Add(Me.pnl간암상반기)
        Me.Tab간암상반기.Name = "Tab간암상반기"
        Me.Tab간암상반기.PageText = "상반기"
        Me.Tab간암상반기.Size = New System.Drawing.Size(1092, 593)
        '
        'pnl간암상반기
        '
        Me.pnl간암상반기.Controls.Add(Me.PanelControl5)
        Me.pnl간암상반기.Controls.Add(Me.pnlTop)
        Me.pnl간암상반기.Controls.Add(Me.PanelControl1)
        Me.pnl간암상반기.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl간암상반기.Location = New System.Drawing.Point(0, 0)
        Me.pnl간암상반기.Name = "pnl간암상반기"
        Me.pnl간암상반기.Size = New System.Drawing.Size(1092, 593)
        Me.pnl간암상반기.TabIndex = 1
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.ToolAdvisory상반기)
        Me.PanelControl5.Controls.Add(Me.ToolPanJeungGubun상반기)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(753, 73)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(337, 518)
        Me.PanelControl5.TabIndex = 21
        '
        'ToolAdvisory상반기
        '
        Me.ToolAdvisory상반기.CreateGubun = "02"
        Me.ToolAdvisory상반기.CreateKind = "08"
        Me.ToolAdvisory상반기.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolAdvisory상반기.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory상반기.GumjinGubun = "02"
        Me.ToolAdvisory상반기.GumjinKind = "08"
        Me.ToolAdvisory상반기.Header = "권고사항"
        Me.ToolAdvisory상반기.IsKey = False
        Me.ToolAdvisory상반기.Location = New System.Drawing.Point(2, 62)
        Me.ToolAdvisory상반기.Name = "ToolAdvisory상반기"
        Me.ToolAdvisory상반기.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory상반기.NoTextBorderWidth = 3
        Me.ToolAdvisory상반기.Size = New System.Drawing.Size(333, 454)
        Me.ToolAdvisory상반기.TabIndex = 23
        Me.ToolAdvisory상반기.Value = ""
        '
        'ToolPanJeungGubun상반기
        '
        Me.ToolPanJeungGubun상반기.AllEnabled = True
        Me.ToolPanJeungGubun상반기.AllVisible = True
        Me.ToolPanJeungGubun상반기.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ToolPanJeungGubun상반기.Appearance.Options.UseBackColor = True
        Me.ToolPanJeungGubun상반기.CmbEnabled1 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled2 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled3 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled4 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled5 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled6 = True
        Me.ToolPanJeungGubun상반기.CmbEnabled7 = True
        Me.ToolPanJeungGubun상반기.CmbEnableds = True
        Me.ToolPanJeungGubun상반기.CmbValue1 = ""
        Me.ToolPanJeungGubun상반기.CmbValue2 = ""
        Me.ToolPanJeungGubun상반기.CmbValue3 = ""
        Me.ToolPanJeungGubun상반기.CmbValue4 = ""
        Me.ToolPanJeungGubun상반기.CmbValue5 = ""
        Me.ToolPanJeungGubun상반기.CmbValue6 = ""
        Me.ToolPanJeungGubun상반기.CmbValue7 = ""
        Me.ToolPanJeungGubun상반기.CmbVisible1 = True
        Me.ToolPanJeungGubun상반기.CmbVisible2 = False
        Me.ToolPanJeungGubun상반기.CmbVisible3 = False
        Me.ToolPanJeungGubun상반기.CmbVisible4 = False
        Me.ToolPanJeungGubun상반기.CmbVisible5 = False
        Me.ToolPanJeungGubun상반기.CmbVisible6 = False
        Me.ToolPanJeungGubun상반기.CmbVisible7 = False
        Me.ToolPanJeungGubun상반기.CustomSize = New System.Drawing.Size(80, 30)
        Me.ToolPanJeungGubun상반기.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPanJeungGubun상반기.HeaderVaule = "판정구분"
        Me.ToolPanJeungGubun상반기.HeaderVisible = True
        Items1.Data = Nothing
        Items1.ItemName = "간암 의심소견 없음"
        Items1.Score = 0
        Items1.Text = "1. 간암 의심소견 없음"
        Items1.Value = "1"
        Items2.Data = Nothing
        Items2.ItemName = "추적검사 요망(3개월 이내)"
        Items2.Score = 0
        Items2.Text = "2. 추적검사 요망(3개월 이내)"
        Items2.Value = "2"
        Items3.Data = Nothing
        Items3.ItemName = "간암 의심(정밀 검사 요망)"
        Items3.Score = 0
        Items3.Text = "3. 간암 의심(정밀 검사 요망)"
        Items3.Value = "3"
        Items4.Data = Nothing
        Items4.ItemName = "기타"
        Items4.Score = 0
        Items4.Text = "4. 기타"
        Items4.Value = "4"
        Me.ToolPanJeungGubun상반기.Items1.Add(Items1)
        Me.ToolPanJeungGubun상반기.Items1.Add(Items2)
        Me.ToolPanJeungGubun상반기.Items1.Add(Items3)
        Me.ToolPanJeungGubun상반기.Items1.Add(Items4)
        Me.ToolPanJeungGubun상반기.LbLineVisible = False
        Me.ToolPanJeungGubun상반기.LbText1 = "체중감소("
        Me.ToolPanJeungGubun상반기.LbText2 = ")Kg"
        Me.ToolPanJeungGubun상반기.LbTextEnabled = True
        Me.ToolPanJeungGubun상반기.LbTextVisible = False
        Me.ToolPanJeungGubun상반기.LbUnitEnabled = True
        Me.ToolPanJeungGubun상반기.LbUnitVisible = False
        Me.ToolPanJeungGubun상반기.LbValue = "text"
        Me.ToolPanJeungGubun상반기.Location = New System.Drawing.Point(2, 2)
        Me.ToolPanJeungGubun상반기.Mask1 = Nothing
        Me.ToolPanJeungGubun상반기.Mask2 = Nothing
        Me.ToolPanJeungGubun상반기.Name = "ToolPanJeungGubun상반기"
        Me.ToolPanJeungGubun상반기.Size = New System.Drawing.Size(333, 60)
        Me.ToolPanJeungGubun상반기.TabIndex = 22
        Me.ToolPanJeungGubun상반기.TextEnabled = False
        Me.ToolPanJeungGubun상반기.TextUint = ""
        Me.ToolPanJeungGubun상반기.TextunitEnabled = True
        Me.ToolPanJeungGubun상반기.TextUnitOptions = False
        Me.ToolPanJeungGubun상반기.TextUnitStretched = True
        Me.ToolPanJeungGubun상반기.TextUnitVisible = False
        Me.ToolPanJeungGubun상반기.TextValueOptions = True
        Me.ToolPanJeungGubun상반기.TextVisible = True
        Me.ToolPanJeungGubun상반기.UnderlineColor = System.Drawing.Color.Silver
        '
        'pnlTop
        '
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.ToolClaim간암상반기)
        Me.pnlTop.Controls.Add(Me.PanelControl3)
        Me.pnlTop.Controls.Add(Me.PanelControl2)
        Me.pnlTop.Controls.Add(Me.grp혈청알파태아단백검사상반기)
        Me.pnlTop.Controls.Add(Me.Tool초음파상반기)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlTop.Location = New System.Drawing.Point(2, 73)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(751, 518)
        Me.pnlTop.TabIndex = 4
        '
        'ToolClaim간암상반기
        '
        Me.ToolClaim간암상반기.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolClaim간암상반기.Location = New System.Drawing.Point(0, 483)
        Me.ToolClaim간암상반기.Name = "ToolClaim간암상반기"
        Me.ToolClaim간암상반기.Size = New System.Drawing.Size(751, 35)
        Me.ToolClaim간암상반기.TabIndex = 23
        Me.ToolClaim간암상반기.TabStop = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txtUpkita7)
        Me.PanelControl3.Controls.Add(Me.txtUpkita6)
        Me.PanelControl3.Controls.Add(Me.chkUpKita7)
        Me.PanelControl3.Controls.Add(Me.chkUpKita6)
        Me.PanelControl3.Controls.Add(Me.chkUpKita5)
        Me.PanelControl3.Controls.Add(Me.chkUpKita1)
        Me.PanelControl3.Controls.Add(Me.chkUpKita4)
        Me.PanelControl3.Controls.Add(Me.chkUpKita3)
        Me.PanelControl3.Controls.Add(Me.chkUpKita2)
        Me.PanelControl3.Controls.Add(Me.PanelControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 360)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(751, 123)
        Me.PanelControl3.TabIndex = 18
        '
        'txtUpkita7
        '
        Me.txtUpkita7.Enabled = False
        Me.txtUpkita7.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtUpkita7.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtUpkita7.IsStopKey = False
        Me.txtUpkita7.Location = New System.Drawing.Point(263, 83)
        Me.txtUpkita7.Name = "txtUpkita7"
        Me.txtUpkita7.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtUpkita7.NoTextBorderWidth = 3
        Me.txtUpkita7.Properties.AutoHeight = False
        Me.txtUpkita7.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtUpkita7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUpkita7.Size = New System.Drawing.Size(438, 28)
        Me.txtUpkita7.TabIndex = 114
        '
        'txtUpkita6
        '
        Me.txtUpkita6.Enabled = False
        Me.txtUpkita6.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtUpkita6.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtUpkita6.IsStopKey = False
        Me.txtUpkita6.Location = New System.Drawing.Point(263, 46)
        Me.txtUpkita6.Name = "txtUpkita6"
        Me.txtUpkita6.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtUpkita6.NoTextBorderWidth = 3
        Me.txtUpkita6.Properties.AutoHeight = False
        Me.txtUpkita6.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtUpkita6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUpkita6.Size = New System.Drawing.Size(438, 28)
        Me.txtUpkita6.TabIndex = 112
        '
        'chkUpKita7
        '
        Me.chkUpKita7.Enabled = False
        Me.chkUpKita7.Location = New System.Drawing.Point(104, 86)
        Me.chkUpKita7.Name = "chkUpKita7"
        Me.chkUpKita7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita7.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita7.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita7.Properties.AutoWidth = True
        Me.chkUpKita7.Properties.Caption = "7.기타(직접기술)"
        Me.chkUpKita7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita7.Size = New System.Drawing.Size(127, 22)
        Me.chkUpKita7.TabIndex = 113
        '
        'chkUpKita6
        '
        Me.chkUpKita6.Enabled = False
        Me.chkUpKita6.Location = New System.Drawing.Point(104, 49)
        Me.chkUpKita6.Name = "chkUpKita6"
        Me.chkUpKita6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita6.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita6.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita6.Properties.AutoWidth = True
        Me.chkUpKita6.Properties.Caption = "6.담낭이상(직접기술)"
        Me.chkUpKita6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita6.Size = New System.Drawing.Size(153, 22)
        Me.chkUpKita6.TabIndex = 111
        '
        'chkUpKita5
        '
        Me.chkUpKita5.Enabled = False
        Me.chkUpKita5.Location = New System.Drawing.Point(516, 12)
        Me.chkUpKita5.Name = "chkUpKita5"
        Me.chkUpKita5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita5.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita5.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita5.Properties.AutoWidth = True
        Me.chkUpKita5.Properties.Caption = "5. 간문맥 혹은 간정맥 혈전"
        Me.chkUpKita5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita5.Size = New System.Drawing.Size(185, 22)
        Me.chkUpKita5.TabIndex = 110
        '
        'chkUpKita1
        '
        Me.chkUpKita1.Enabled = False
        Me.chkUpKita1.Location = New System.Drawing.Point(104, 12)
        Me.chkUpKita1.Name = "chkUpKita1"
        Me.chkUpKita1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita1.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita1.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita1.Properties.AutoWidth = True
        Me.chkUpKita1.Properties.Caption = "1. 담관확장"
        Me.chkUpKita1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita1.Size = New System.Drawing.Size(95, 22)
        Me.chkUpKita1.TabIndex = 105
        '
        'chkUpKita4
        '
        Me.chkUpKita4.Enabled = False
        Me.chkUpKita4.Location = New System.Drawing.Point(415, 12)
        Me.chkUpKita4.Name = "chkUpKita4"
        Me.chkUpKita4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita4.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita4.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita4.Properties.AutoWidth = True
        Me.chkUpKita4.Properties.Caption = "4. 비장종대"
        Me.chkUpKita4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita4.Size = New System.Drawing.Size(95, 22)
        Me.chkUpKita4.TabIndex = 108
        '
        'chkUpKita3
        '
        Me.chkUpKita3.Enabled = False
        Me.chkUpKita3.Location = New System.Drawing.Point(336, 12)
        Me.chkUpKita3.Name = "chkUpKita3"
        Me.chkUpKita3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita3.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita3.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita3.Properties.AutoWidth = True
        Me.chkUpKita3.Properties.Caption = "3. 복수"
        Me.chkUpKita3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita3.Size = New System.Drawing.Size(69, 22)
        Me.chkUpKita3.TabIndex = 107
        '
        'chkUpKita2
        '
        Me.chkUpKita2.Enabled = False
        Me.chkUpKita2.Location = New System.Drawing.Point(205, 12)
        Me.chkUpKita2.Name = "chkUpKita2"
        Me.chkUpKita2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUpKita2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUpKita2.Properties.Appearance.Options.UseFont = True
        Me.chkUpKita2.Properties.Appearance.Options.UseForeColor = True
        Me.chkUpKita2.Properties.AutoWidth = True
        Me.chkUpKita2.Properties.Caption = "2. 간내담관 결석"
        Me.chkUpKita2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox1
        Me.chkUpKita2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUpKita2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUpKita2.Size = New System.Drawing.Size(125, 22)
        Me.chkUpKita2.TabIndex = 106
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.Options.UseTextOptions = True
        Me.PanelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl7.Controls.Add(Me.LabelControl1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.LookAndFeel.SkinName = "WXI"
        Me.PanelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(84, 119)
        Me.PanelControl7.TabIndex = 101
        Me.PanelControl7.TabStop = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(80, 115)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "기타"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.StackPanel8)
        Me.PanelControl2.Controls.Add(Me.PanelControl11)
        Me.PanelControl2.Controls.Add(Me.pnlHeader)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 244)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(751, 116)
        Me.PanelControl2.TabIndex = 11
        '
        'StackPanel8
        '
        Me.StackPanel8.Controls.Add(Me.PanelControl10)
        Me.StackPanel8.Controls.Add(Me.txtUp2_1)
        Me.StackPanel8.Controls.Add(Me.lbunit)
        Me.StackPanel8.Controls.Add(Me.txtUp2_2)
        Me.StackPanel8.Controls.Add(Me.LabelControl6)
        Me.StackPanel8.Controls.Add(Me.txtUp2_3)
        Me.StackPanel8.Controls.Add(Me.LabelControl7)
        Me.StackPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel8.Location = New System.Drawing.Point(86, 79)
        Me.StackPanel8.Name = "StackPanel8"
        Me.StackPanel8.Size = New System.Drawing.Size(663, 36)
        Me.StackPanel8.TabIndex = 14
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.Options.UseTextOptions = True
        Me.PanelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl10.Controls.Add(Me.LabelControl3)
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.LookAndFeel.SkinName = "WXI"
        Me.PanelControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl10.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(208, 37)
        Me.PanelControl10.TabIndex = 103
        Me.PanelControl10.TabStop = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(204, 33)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "2. 병변크기"
        '
        'txtUp2_1
        '
        Me.txtUp2_1.Enabled = False
        Me.txtUp2_1.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtUp2_1.IsStopKey = False
        Me.txtUp2_1.Location = New System.Drawing.Point(214, 4)
        Me.txtUp2_1.Name = "txtUp2_1"
        Me.txtUp2_1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtUp2_1.NoTextBorderWidth = 3
        Me.txtUp2_1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUp2_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUp2_1.Properties.AutoHeight = False
        Me.txtUp2_1.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtUp2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUp2_1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtUp2_1.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtUp2_1.Properties.MaskSettings.Set("mask", "#.#")
        Me.txtUp2_1.Size = New System.Drawing.Size(56, 28)
        Me.txtUp2_1.TabIndex = 15
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbunit.Location = New System.Drawing.Point(276, 11)
        Me.lbunit.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(19, 13)
        Me.lbunit.TabIndex = 105
        Me.lbunit.Text = "cm"
        '
        'txtUp2_2
        '
        Me.txtUp2_2.Enabled = False
        Me.txtUp2_2.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtUp2_2.IsStopKey = False
        Me.txtUp2_2.Location = New System.Drawing.Point(318, 4)
        Me.txtUp2_2.Name = "txtUp2_2"
        Me.txtUp2_2.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtUp2_2.NoTextBorderWidth = 3
        Me.txtUp2_2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUp2_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUp2_2.Properties.AutoHeight = False
        Me.txtUp2_2.Properties.LookAndFeel.SkinName = "WXI"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
