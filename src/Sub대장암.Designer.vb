Partial Class Sub대장암
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim lvi1 As ItemsCollection = New ItemsCollection()
        Dim lvi2 As ItemsCollection = New ItemsCollection()
        Dim lvi3 As ItemsCollection = New ItemsCollection()
        Dim lvi4 As ItemsCollection = New ItemsCollection()
        Dim lvi5 As ItemsCollection = New ItemsCollection()
        Dim lvi6 As ItemsCollection = New ItemsCollection()
        Dim lvi7 As ItemsCollection = New ItemsCollection()
        Dim lvi8 As ItemsCollection = New ItemsCollection()
        Dim lvi9 As ItemsCollection = New ItemsCollection()
        Dim lvi10 As ItemsCollection = New ItemsCollection()
        Dim lvi11 As ItemsCollection = New ItemsCollection()
        Dim lvi12 As ItemsCollection = New ItemsCollection()
        Dim lvi13 As ItemsCollection = New ItemsCollection()
        Dim lvi14 As ItemsCollection = New ItemsCollection()
        Dim lvi15 As ItemsCollection = New ItemsCollection()
        Dim lvi16 As ItemsCollection = New ItemsCollection()
        Dim lvi17 As ItemsCollection = New ItemsCollection()
        Dim lvi18 As ItemsCollection = New ItemsCollection()
        Dim lvi19 As ItemsCollection = New ItemsCollection()
        Dim lvi20 As ItemsCollection = New ItemsCollection()
        Dim lvi21 As ItemsCollection = New ItemsCollection()
        Dim lvi22 As ItemsCollection = New ItemsCollection()
        Dim lvi23 As ItemsCollection = New ItemsCollection()
        Dim lvi24 As ItemsCollection = New ItemsCollection()
        Dim lvi25 As ItemsCollection = New ItemsCollection()
        Dim lvi26 As ItemsCollection = New ItemsCollection()
        Dim lvi27 As ItemsCollection = New ItemsCollection()
        Dim lvi28 As ItemsCollection = New ItemsCollection()
        Dim lvi29 As ItemsCollection = New ItemsCollection()
        Dim lvi30 As ItemsCollection = New ItemsCollection()
        Dim lvi31 As ItemsCollection = New ItemsCollection()
        Dim lvi32 As ItemsCollection = New ItemsCollection()
        Dim lvi33 As ItemsCollection = New ItemsCollection()
        Dim lvi34 As ItemsCollection = New ItemsCollection()
        Dim lvi35 As ItemsCollection = New ItemsCollection()
        Dim lvi36 As ItemsCollection = New ItemsCollection()
        Dim lvi37 As ItemsCollection = New ItemsCollection()
        Dim lvi38 As ItemsCollection = New ItemsCollection()
        Dim lvi39 As ItemsCollection = New ItemsCollection()
        Dim lvi40 As ItemsCollection = New ItemsCollection()
        Dim lvi41 As ItemsCollection = New ItemsCollection()
        Dim lvi42 As ItemsCollection = New ItemsCollection()
        Dim lvi43 As ItemsCollection = New ItemsCollection()
        Dim lvi44 As ItemsCollection = New ItemsCollection()
        Dim lvi45 As ItemsCollection = New ItemsCollection()
        Dim lvi46 As ItemsCollection = New ItemsCollection()
        Dim lvi47 As ItemsCollection = New ItemsCollection()
        Dim lvi48 As ItemsCollection = New ItemsCollection()
        Dim lvi49 As ItemsCollection = New ItemsCollection()
        Me.Tab대장암 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.Tab분변잠혈검사 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnl잠혈 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tab대장내시경검사 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnl대장내시경검사 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt대장용종 = New DevExpressLib.TextEditL.TextEditCst()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel7 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel6 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel5 = New DevExpress.Utils.Layout.StackPanel()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.chkCheonggu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrior = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolFee = New tallaLia.Toolcheckup()
        Me.Sub대장암판정1 = New tallaLia.Sub대장암판정()
        Me.ToolAdvisory잠혈 = New tallaLia.ToolAdvisory()
        Me.ToolPanJeungGubun잠혈 = New tallaLia.CancerTools()
        Me.ToolClaim잠혈 = New tallaLia.CancerClaim()
        Me.Tool참고치잠혈 = New tallaLia.Toolcheckup()
        Me.Tool검사결과잠혈 = New tallaLia.Toolcheckup()
        Me.Tool검사방법잠혈 = New tallaLia.Toolcheckup()
        Me.ToolPwd잠혈 = New tallaLia.ToolItems()
        Me.Tool판정일자잠혈 = New tallaLia.ToolDate()
        Me.ToolPDoctors잠혈 = New tallaLia.ToolDoctors()
        Me.Tool검진장소잠혈 = New tallaLia.ToolComboBox()
        Me.Tool검진일자잠혈 = New tallaLia.ToolDate()
        Me.ToolDoctors잠혈 = New tallaLia.ToolDoctors()
        Me.ToolAdvisory내시경 = New tallaLia.ToolAdvisory()
        Me.Tool판정구분내시경 = New tallaLia.CancerTools()
        Me.ToolClaim내시경 = New tallaLia.CancerClaim()
        Me.Tool관찰소견기타 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견3 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견2 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견1 = New tallaLia.ToolStomachOpinion()
        Me.Tool장정결도내시경 = New tallaLia.ToolComboBox()
        Me.Tool맹장삽입여부내시경 = New tallaLia.ToolComboBox()
        Me.Tool절제처치내시경 = New tallaLia.ToolComboBox()
        Me.Tool전처치재료내시경 = New tallaLia.ToolComboBox()
        Me.Tool조직검사내시경 = New tallaLia.ToolComboBox()
        Me.Tool병리진단내시경 = New tallaLia.ToolDoctors()
        Me.ToolPwd내시경 = New tallaLia.ToolItems()
        Me.Tool판정일자내시경 = New tallaLia.ToolDate()
        Me.Tool판정의사내시경 = New tallaLia.ToolDoctors()
        Me.Tool검진장소내시경 = New tallaLia.ToolComboBox()
        Me.Tool검진일자내시경 = New tallaLia.ToolDate()
        Me.Tool검사의사내시경 = New tallaLia.ToolDoctors()
        CType(Me.Tab대장암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab대장암.SuspendLayout()
        Me.Tab분변잠혈검사.SuspendLayout()
        CType(Me.pnl잠혈, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl잠혈.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.Tab대장내시경검사.SuspendLayout()
        CType(Me.pnl대장내시경검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl대장내시경검사.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.txt대장용종.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel7.SuspendLayout()
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel6.SuspendLayout()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel5.SuspendLayout()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        CType(Me.chkCheonggu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab대장암
        '
        Me.Tab대장암.AppearanceButton.Hovered.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.Tab대장암.AppearanceButton.Hovered.Options.UseFont = True
        Me.Tab대장암.AppearanceButton.Pressed.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Tab대장암.AppearanceButton.Pressed.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Tab대장암.AppearanceButton.Pressed.Options.UseFont = True
        Me.Tab대장암.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.Tab대장암.Controls.Add(Me.Tab분변잠혈검사)
        Me.Tab대장암.Controls.Add(Me.Tab대장내시경검사)
        Me.Tab대장암.Dock = System.Windows.Forms.DockStyle.Left
        Me.Tab대장암.Location = New System.Drawing.Point(0, 0)
        Me.Tab대장암.LookAndFeel.SkinName = "WXI"
        Me.Tab대장암.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tab대장암.Name = "Tab대장암"
        Me.Tab대장암.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab대장암.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Tab분변잠혈검사, Me.Tab대장내시경검사})
        Me.Tab대장암.RegularSize = New System.Drawing.Size(856, 719)
        Me.Tab대장암.SelectedPage = Me.Tab분변잠혈검사
        Me.Tab대장암.Size = New System.Drawing.Size(856, 719)
        Me.Tab대장암.TabIndex = 3
        '
        'Tab분변잠혈검사
        '
        Me.Tab분변잠혈검사.Caption = "TabNavigationPage1"
        Me.Tab분변잠혈검사.Controls.Add(Me.pnl잠혈)
        Me.Tab분변잠혈검사.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab분변잠혈검사.Name = "Tab분변잠혈검사"
        Me.Tab분변잠혈검사.PageText = "분변잠혈검사"
        Me.Tab분변잠혈검사.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab분변잠혈검사.Size = New System.Drawing.Size(856, 678)
        '
        'pnl잠혈
        '
        Me.pnl잠혈.Controls.Add(Me.pnlTop)
        Me.pnl잠혈.Controls.Add(Me.PanelControl1)
        Me.pnl잠혈.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl잠혈.Location = New System.Drawing.Point(0, 0)
        Me.pnl잠혈.Name = "pnl잠혈"
        Me.pnl잠혈.Size = New System.Drawing.Size(856, 678)
        Me.pnl잠혈.TabIndex = 1
        '
        'pnlTop
        '
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.PanelControl3)
        Me.pnlTop.Controls.Add(Me.PanelControl2)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTop.Location = New System.Drawing.Point(2, 72)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(852, 604)
        Me.pnlTop.TabIndex = 4
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ToolAdvisory잠혈)
        Me.PanelControl3.Controls.Add(Me.ToolPanJeungGubun잠혈)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(560, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(292, 604)
        Me.PanelControl3.TabIndex = 13
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ToolClaim잠혈)
        Me.PanelControl2.Controls.Add(Me.Tool참고치잠혈)
        Me.PanelControl2.Controls.Add(Me.Tool검사결과잠혈)
        Me.PanelControl2.Controls.Add(Me.Tool검사방법잠혈)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 604)
        Me.PanelControl2.TabIndex = 9
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.StackPanel2)
        Me.PanelControl1.Controls.Add(Me.StackPanel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(852, 70)
        Me.PanelControl1.TabIndex = 2
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.ToolPwd잠혈)
        Me.StackPanel2.Controls.Add(Me.Tool판정일자잠혈)
        Me.StackPanel2.Controls.Add(Me.ToolPDoctors잠혈)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(2, 36)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel2.TabIndex = 5
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool검진장소잠혈)
        Me.StackPanel1.Controls.Add(Me.Tool검진일자잠혈)
        Me.StackPanel1.Controls.Add(Me.ToolDoctors잠혈)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel1.TabIndex = 1
        '
        'Tab대장내시경검사
        '
        Me.Tab대장내시경검사.Caption = "TabNavigationPage2"
        Me.Tab대장내시경검사.Controls.Add(Me.pnl대장내시경검사)
        Me.Tab대장내시경검사.Name = "Tab대장내시경검사"
        Me.Tab대장내시경검사.PageText = "대장내시경검사"
        Me.Tab대장내시경검사.Size = New System.Drawing.Size(856, 678)
        '
        'pnl대장내시경검사
        '
        Me.pnl대장내시경검사.Controls.Add(Me.PanelControl8)
        Me.pnl대장내시경검사.Controls.Add(Me.PanelControl5)
        Me.pnl대장내시경검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl대장내시경검사.Location = New System.Drawing.Point(0, 0)
        Me.pnl대장내시경검사.Name = "pnl대장내시경검사"
        Me.pnl대장내시경검사.Size = New System.Drawing.Size(856, 678)
        Me.pnl대장내시경검사.TabIndex = 1
        '
        'PanelControl8
        '
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.PanelControl6)
        Me.PanelControl8.Controls.Add(Me.PanelControl4)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl8.Location = New System.Drawing.Point(2, 145)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(852, 531)
        Me.PanelControl8.TabIndex = 5
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.ToolAdvisory내시경)
        Me.PanelControl6.Controls.Add(Me.Tool판정구분내시경)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(634, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(218, 531)
        Me.PanelControl6.TabIndex = 40
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.ToolClaim내시경)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견기타)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견3)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견2)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견1)
        Me.PanelControl4.Controls.Add(Me.StackPanel3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(634, 531)
        Me.PanelControl4.TabIndex = 32
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool장정결도내시경)
        Me.StackPanel3.Controls.Add(Me.Tool맹장삽입여부내시경)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(630, 34)
        Me.StackPanel3.TabIndex = 33
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.StackPanel4)
        Me.PanelControl5.Controls.Add(Me.StackPanel7)
        Me.PanelControl5.Controls.Add(Me.StackPanel6)
        Me.PanelControl5.Controls.Add(Me.StackPanel5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(852, 143)
        Me.PanelControl5.TabIndex = 4
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.PanelControl10)
        Me.StackPanel4.Controls.Add(Me.txt대장용종)
        Me.StackPanel4.Controls.Add(Me.lbunit)
        Me.StackPanel4.Controls.Add(Me.Tool절제처치내시경)
        Me.StackPanel4.Controls.Add(Me.Tool전처치재료내시경)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(2, 104)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel4.TabIndex = 28
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.Options.UseTextOptions = True
        Me.PanelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl10.Controls.Add(Me.LabelControl3)
        Me.PanelControl10.Location = New System.Drawing.Point(3, 1)
        Me.PanelControl10.LookAndFeel.SkinName = "WXI"
        Me.PanelControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(117, 32)
        Me.PanelControl10.TabIndex = 106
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
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(113, 28)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "대장용종"
        '
        'txt대장용종
        '
        Me.txt대장용종.Enabled = False
        Me.txt대장용종.FocusBorderColor = System.Drawing.Color.Blue
        Me.txt대장용종.IsStopKey = False
        Me.txt대장용종.Location = New System.Drawing.Point(126, 3)
        Me.txt대장용종.Name = "txt대장용종"
        Me.txt대장용종.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txt대장용종.NoTextBorderWidth = 3
        Me.txt대장용종.Properties.Appearance.Options.UseTextOptions = True
        Me.txt대장용종.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt대장용종.Properties.AutoHeight = False
        Me.txt대장용종.Properties.LookAndFeel.SkinName = "WXI"
        Me.txt대장용종.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt대장용종.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txt대장용종.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txt대장용종.Properties.MaskSettings.Set("mask", "###")
        Me.txt대장용종.Size = New System.Drawing.Size(81, 28)
        Me.txt대장용종.TabIndex = 29
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbunit.Location = New System.Drawing.Point(213, 10)
        Me.lbunit.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(19, 13)
        Me.lbunit.TabIndex = 108
        Me.lbunit.Text = "cm"
        '
        'StackPanel7
        '
        Me.StackPanel7.Controls.Add(Me.Tool조직검사내시경)
        Me.StackPanel7.Controls.Add(Me.Tool병리진단내시경)
        Me.StackPanel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel7.Location = New System.Drawing.Point(2, 70)
        Me.StackPanel7.Name = "StackPanel7"
        Me.StackPanel7.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel7.TabIndex = 25
        '
        'StackPanel6
        '
        Me.StackPanel6.Controls.Add(Me.ToolPwd내시경)
        Me.StackPanel6.Controls.Add(Me.Tool판정일자내시경)
        Me.StackPanel6.Controls.Add(Me.Tool판정의사내시경)
        Me.StackPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel6.Location = New System.Drawing.Point(2, 36)
        Me.StackPanel6.Name = "StackPanel6"
        Me.StackPanel6.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel6.TabIndex = 21
        '
        'StackPanel5
        '
        Me.StackPanel5.Controls.Add(Me.Tool검진장소내시경)
        Me.StackPanel5.Controls.Add(Me.Tool검진일자내시경)
        Me.StackPanel5.Controls.Add(Me.Tool검사의사내시경)
        Me.StackPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel5.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel5.Name = "StackPanel5"
        Me.StackPanel5.Size = New System.Drawing.Size(848, 34)
        Me.StackPanel5.TabIndex = 17
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.chkCheonggu)
        Me.spnlTop.Controls.Add(Me.chkPrior)
        Me.spnlTop.Controls.Add(Me.ToolFee)
        Me.spnlTop.Location = New System.Drawing.Point(290, 3)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(566, 35)
        Me.spnlTop.TabIndex = 10
        '
        'chkCheonggu
        '
        Me.chkCheonggu.Location = New System.Drawing.Point(3, 6)
        Me.chkCheonggu.Name = "chkCheonggu"
        Me.chkCheonggu.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCheonggu.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkCheonggu.Properties.Appearance.Options.UseFont = True
        Me.chkCheonggu.Properties.Appearance.Options.UseForeColor = True
        Me.chkCheonggu.Properties.AutoWidth = True
        Me.chkCheonggu.Properties.Caption = "조직검사 별도 청구"
        Me.chkCheonggu.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle3
        Me.chkCheonggu.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkCheonggu.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkCheonggu.Size = New System.Drawing.Size(139, 22)
        Me.chkCheonggu.TabIndex = 22
        '
        'chkPrior
        '
        Me.chkPrior.Location = New System.Drawing.Point(148, 6)
        Me.chkPrior.Name = "chkPrior"
        Me.chkPrior.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPrior.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkPrior.Properties.Appearance.Options.UseFont = True
        Me.chkPrior.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrior.Properties.AutoWidth = True
        Me.chkPrior.Properties.Caption = "기존 대장암환자"
        Me.chkPrior.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle3
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrior.Size = New System.Drawing.Size(122, 22)
        Me.chkPrior.TabIndex = 23
        '
        'ToolFee
        '
        Me.ToolFee.AllEnabled = True
        Me.ToolFee.AllowDecimal = False
        Me.ToolFee.CheckEnabled = True
        Me.ToolFee.ChkValueText = "기존 간암환자"
        Me.ToolFee.ChkValueVisible = False
        Me.ToolFee.CmbEnabled = True
        Me.ToolFee.CmbNumerValue = ""
        Me.ToolFee.CmbStopKey = False
        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.ToolFee.FistLbText = "상담료"
        lvi1.Data = Nothing
        lvi1.ItemName = "미포함"
        lvi1.Score = 0
        lvi1.Text = "0. 미포함"
        lvi1.Value = "0"
        lvi2.Data = Nothing
        lvi2.ItemName = "포함"
        lvi2.Score = 0
        lvi2.Text = "1. 포함"
        lvi2.Value = "1"
        Me.ToolFee.Items.Add(lvi1)
        Me.ToolFee.Items.Add(lvi2)
        Me.ToolFee.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolFee.LbNameVisible = True
        Me.ToolFee.LbSize = New System.Drawing.Size(100, 19)
        Me.ToolFee.LbunitText = "값2"
        Me.ToolFee.LbUnitVisible = False
        Me.ToolFee.Location = New System.Drawing.Point(276, 3)
        Me.ToolFee.MappingTextTag1 = Nothing
        Me.ToolFee.MappingTextTag2 = Nothing
        Me.ToolFee.Mask1 = Nothing
        Me.ToolFee.Mask2 = Nothing
        Me.ToolFee.MaxLength = 4
        Me.ToolFee.Name = "ToolFee"
        Me.ToolFee.Size = New System.Drawing.Size(274, 28)
        Me.ToolFee.TabIndex = 24
        Me.ToolFee.TextStopKey1 = False
        Me.ToolFee.TextStopKey2 = False
        Me.ToolFee.TxtEnabled1 = True
        Me.ToolFee.TxtEnabled2 = True
        Me.ToolFee.TxtValue1ReadOnly = False
        Me.ToolFee.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.ToolFee.TxtValue1Visible = False
        Me.ToolFee.TxtValue2ReadOnly = False
        Me.ToolFee.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.ToolFee.TxtValue2Visible = False
        Me.ToolFee.YmdEnabled = True
        Me.ToolFee.YmdSize = New System.Drawing.Size(100, 26)
        Me.ToolFee.YmdStopKey = False
        Me.ToolFee.YmdValue = ""
        Me.ToolFee.YmdVisible = False
        '
        'Sub대장암판정1
        '
        Me.Sub대장암판정1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sub대장암판정1.Enabled = False
        Me.Sub대장암판정1.Location = New System.Drawing.Point(856, 0)
        Me.Sub대장암판정1.Name = "Sub대장암판정1"
        Me.Sub대장암판정1.Size = New System.Drawing.Size(394, 719)
        Me.Sub대장암판정1.TabIndex = 16
        Me.Sub대장암판정1.Visible = False
        '
        'ToolAdvisory잠혈
        '
        Me.ToolAdvisory잠혈.CreateGubun = "02"
        Me.ToolAdvisory잠혈.CreateKind = "05"
        Me.ToolAdvisory잠혈.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolAdvisory잠혈.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory잠혈.GumjinGubun = "02"
        Me.ToolAdvisory잠혈.GumjinKind = "05"
        Me.ToolAdvisory잠혈.Header = "권고사항"
        Me.ToolAdvisory잠혈.IsKey = False
        Me.ToolAdvisory잠혈.Location = New System.Drawing.Point(2, 62)
        Me.ToolAdvisory잠혈.Name = "ToolAdvisory잠혈"
        Me.ToolAdvisory잠혈.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory잠혈.NoTextBorderWidth = 3
        Me.ToolAdvisory잠혈.Size = New System.Drawing.Size(288, 540)
        Me.ToolAdvisory잠혈.TabIndex = 15
        Me.ToolAdvisory잠혈.Value = ""
        '
        'ToolPanJeungGubun잠혈
        '
        Me.ToolPanJeungGubun잠혈.AllEnabled = True
        Me.ToolPanJeungGubun잠혈.AllVisible = True
        Me.ToolPanJeungGubun잠혈.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ToolPanJeungGubun잠혈.Appearance.Options.UseBackColor = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled1 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled2 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled3 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled4 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled5 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled6 = True
        Me.ToolPanJeungGubun잠혈.CmbEnabled7 = True
        Me.ToolPanJeungGubun잠혈.CmbEnableds = True
        Me.ToolPanJeungGubun잠혈.CmbValue1 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue2 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue3 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue4 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue5 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue6 = ""
        Me.ToolPanJeungGubun잠혈.CmbValue7 = ""
        Me.ToolPanJeungGubun잠혈.CmbVisible1 = True
        Me.ToolPanJeungGubun잠혈.CmbVisible2 = False
        Me.ToolPanJeungGubun잠혈.CmbVisible3 = False
        Me.ToolPanJeungGubun잠혈.CmbVisible4 = False
        Me.ToolPanJeungGubun잠혈.CmbVisible5 = False
        Me.ToolPanJeungGubun잠혈.CmbVisible6 = False
        Me.ToolPanJeungGubun잠혈.CmbVisible7 = False
        Me.ToolPanJeungGubun잠혈.CustomSize = New System.Drawing.Size(285, 30)
        Me.ToolPanJeungGubun잠혈.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPanJeungGubun잠혈.HeaderVaule = "판정구분"
        Me.ToolPanJeungGubun잠혈.HeaderVisible = True
        lvi3.Data = Nothing
        lvi3.ItemName = "잠혈반응 없음"
        lvi3.Score = 0
        lvi3.Text = "6. 잠혈반응 없음"
        lvi3.Value = "6"
        lvi4.Data = Nothing
        lvi4.ItemName = "잠혈반응 있음"
        lvi4.Score = 0
        lvi4.Text = "7. 잠혈반응 있음"
        lvi4.Value = "7"
        Me.ToolPanJeungGubun잠혈.Items1.Add(lvi3)
        Me.ToolPanJeungGubun잠혈.Items1.Add(lvi4)
        Me.ToolPanJeungGubun잠혈.LbLineVisible = False
        Me.ToolPanJeungGubun잠혈.LbText1 = "체중감소("
        Me.ToolPanJeungGubun잠혈.LbText2 = ")Kg"
        Me.ToolPanJeungGubun잠혈.LbTextEnabled = True
        Me.ToolPanJeungGubun잠혈.LbTextVisible = False
        Me.ToolPanJeungGubun잠혈.LbUnitEnabled = True
        Me.ToolPanJeungGubun잠혈.LbUnitVisible = False
        Me.ToolPanJeungGubun잠혈.LbValue = "text"
        Me.ToolPanJeungGubun잠혈.Location = New System.Drawing.Point(2, 2)
        Me.ToolPanJeungGubun잠혈.Mask1 = Nothing
        Me.ToolPanJeungGubun잠혈.Mask2 = Nothing
        Me.ToolPanJeungGubun잠혈.Name = "ToolPanJeungGubun잠혈"
        Me.ToolPanJeungGubun잠혈.Size = New System.Drawing.Size(288, 60)
        Me.ToolPanJeungGubun잠혈.TabIndex = 14
        Me.ToolPanJeungGubun잠혈.TextEnabled = False
        Me.ToolPanJeungGubun잠혈.TextUint = ""
        Me.ToolPanJeungGubun잠혈.TextunitEnabled = True
        Me.ToolPanJeungGubun잠혈.TextUnitOptions = False
        Me.ToolPanJeungGubun잠혈.TextUnitStretched = True
        Me.ToolPanJeungGubun잠혈.TextUnitVisible = False
        Me.ToolPanJeungGubun잠혈.TextValueOptions = False
        Me.ToolPanJeungGubun잠혈.TextVisible = False
        Me.ToolPanJeungGubun잠혈.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolClaim잠혈
        '
        Me.ToolClaim잠혈.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolClaim잠혈.Location = New System.Drawing.Point(2, 564)
        Me.ToolClaim잠혈.Name = "ToolClaim잠혈"
        Me.ToolClaim잠혈.Size = New System.Drawing.Size(556, 38)
        Me.ToolClaim잠혈.TabIndex = 22
        Me.ToolClaim잠혈.TabStop = False
        '
        'Tool참고치잠혈
        '
        Me.Tool참고치잠혈.AllEnabled = True
        Me.Tool참고치잠혈.AllowDecimal = False
        Me.Tool참고치잠혈.CheckEnabled = True
        Me.Tool참고치잠혈.ChkValueText = "체크박스"
        Me.Tool참고치잠혈.ChkValueVisible = False
        Me.Tool참고치잠혈.CmbEnabled = True
        Me.Tool참고치잠혈.CmbNumerValue = ""
        Me.Tool참고치잠혈.CmbStopKey = False
        Me.Tool참고치잠혈.CmbValue = ""
        Me.Tool참고치잠혈.CmbValue1Visible = False
        Me.Tool참고치잠혈.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.Tool참고치잠혈.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool참고치잠혈.FistLbText = "참고치"
        Me.Tool참고치잠혈.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool참고치잠혈.LbNameVisible = True
        Me.Tool참고치잠혈.LbSize = New System.Drawing.Size(100, 19)
        Me.Tool참고치잠혈.LbunitText = "ng/ml"
        Me.Tool참고치잠혈.Location = New System.Drawing.Point(2, 72)
        Me.Tool참고치잠혈.MappingTextTag1 = Nothing
        Me.Tool참고치잠혈.MappingTextTag2 = Nothing
        Me.Tool참고치잠혈.Mask1 = Nothing
        Me.Tool참고치잠혈.Mask2 = "#####0"
        Me.Tool참고치잠혈.MaxLength = 4
        Me.Tool참고치잠혈.Name = "Tool참고치잠혈"
        Me.Tool참고치잠혈.Size = New System.Drawing.Size(556, 35)
        Me.Tool참고치잠혈.TabIndex = 12
        Me.Tool참고치잠혈.TextStopKey1 = False
        Me.Tool참고치잠혈.TextStopKey2 = False
        Me.Tool참고치잠혈.TxtEnabled1 = True
        Me.Tool참고치잠혈.TxtEnabled2 = False
        Me.Tool참고치잠혈.TxtValue1ReadOnly = False
        Me.Tool참고치잠혈.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool참고치잠혈.TxtValue1Visible = False
        Me.Tool참고치잠혈.TxtValue2ReadOnly = False
        Me.Tool참고치잠혈.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool참고치잠혈.YmdEnabled = True
        Me.Tool참고치잠혈.YmdSize = New System.Drawing.Size(100, 26)
        Me.Tool참고치잠혈.YmdStopKey = False
        Me.Tool참고치잠혈.YmdValue = ""
        Me.Tool참고치잠혈.YmdVisible = False
        '
        'Tool검사결과잠혈
        '
        Me.Tool검사결과잠혈.AllEnabled = True
        Me.Tool검사결과잠혈.AllowDecimal = False
        Me.Tool검사결과잠혈.CheckEnabled = True
        Me.Tool검사결과잠혈.ChkValueText = "체크박스"
        Me.Tool검사결과잠혈.ChkValueVisible = False
        Me.Tool검사결과잠혈.CmbEnabled = True
        Me.Tool검사결과잠혈.CmbNumerValue = ""
        Me.Tool검사결과잠혈.CmbStopKey = False
        Me.Tool검사결과잠혈.CmbValue = ""
        Me.Tool검사결과잠혈.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.Tool검사결과잠혈.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool검사결과잠혈.FistLbText = "검사결과"
        lvi5.Data = Nothing
        lvi5.ItemName = "음성"
        lvi5.Score = 0
        lvi5.Text = "1. 음성"
        lvi5.Value = "1"
        lvi6.Data = Nothing
        lvi6.ItemName = "양성"
        lvi6.Score = 0
        lvi6.Text = "2. 양성"
        lvi6.Value = "2"
        Me.Tool검사결과잠혈.Items.Add(lvi5)
        Me.Tool검사결과잠혈.Items.Add(lvi6)
        Me.Tool검사결과잠혈.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool검사결과잠혈.LbNameVisible = True
        Me.Tool검사결과잠혈.LbSize = New System.Drawing.Size(100, 19)
        Me.Tool검사결과잠혈.LbunitText = "ng/ml"
        Me.Tool검사결과잠혈.Location = New System.Drawing.Point(2, 37)
        Me.Tool검사결과잠혈.MappingTextTag1 = Nothing
        Me.Tool검사결과잠혈.MappingTextTag2 = Nothing
        Me.Tool검사결과잠혈.Mask1 = Nothing
        Me.Tool검사결과잠혈.Mask2 = "#####0"
        Me.Tool검사결과잠혈.MaxLength = 4
        Me.Tool검사결과잠혈.Name = "Tool검사결과잠혈"
        Me.Tool검사결과잠혈.Size = New System.Drawing.Size(556, 35)
        Me.Tool검사결과잠혈.TabIndex = 11
        Me.Tool검사결과잠혈.TextStopKey1 = False
        Me.Tool검사결과잠혈.TextStopKey2 = False
        Me.Tool검사결과잠혈.TxtEnabled1 = True
        Me.Tool검사결과잠혈.TxtEnabled2 = False
        Me.Tool검사결과잠혈.TxtValue1ReadOnly = False
        Me.Tool검사결과잠혈.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool검사결과잠혈.TxtValue1Visible = False
        Me.Tool검사결과잠혈.TxtValue2ReadOnly = False
        Me.Tool검사결과잠혈.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool검사결과잠혈.YmdEnabled = True
        Me.Tool검사결과잠혈.YmdSize = New System.Drawing.Size(100, 26)
        Me.Tool검사결과잠혈.YmdStopKey = False
        Me.Tool검사결과잠혈.YmdValue = ""
        Me.Tool검사결과잠혈.YmdVisible = False
        '
        'Tool검사방법잠혈
        '
        Me.Tool검사방법잠혈.AllEnabled = True
        Me.Tool검사방법잠혈.AllowDecimal = False
        Me.Tool검사방법잠혈.CheckEnabled = True
        Me.Tool검사방법잠혈.ChkValueText = "체크박스"
        Me.Tool검사방법잠혈.ChkValueVisible = False
        Me.Tool검사방법잠혈.CmbEnabled = True
        Me.Tool검사방법잠혈.CmbNumerValue = ""
        Me.Tool검사방법잠혈.CmbStopKey = False
        Me.Tool검사방법잠혈.CmbValue = ""
        Me.Tool검사방법잠혈.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.Tool검사방법잠혈.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool검사방법잠혈.FistLbText = "검사방법"
        lvi7.Data = Nothing
        lvi7.ItemName = "정성검사"
        lvi7.Score = 0
        lvi7.Text = "1. 정성검사"
        lvi7.Value = "1"
        lvi8.Data = Nothing
        lvi8.ItemName = "정량검사"
        lvi8.Score = 0
        lvi8.Text = "2. 정량검사"
        lvi8.Value = "2"
        Me.Tool검사방법잠혈.Items.Add(lvi7)
        Me.Tool검사방법잠혈.Items.Add(lvi8)
        Me.Tool검사방법잠혈.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool검사방법잠혈.LbNameVisible = True
        Me.Tool검사방법잠혈.LbSize = New System.Drawing.Size(100, 19)
        Me.Tool검사방법잠혈.LbunitText = "값2"
        Me.Tool검사방법잠혈.LbUnitVisible = False
        Me.Tool검사방법잠혈.Location = New System.Drawing.Point(2, 2)
        Me.Tool검사방법잠혈.MappingTextTag1 = Nothing
        Me.Tool검사방법잠혈.MappingTextTag2 = Nothing
        Me.Tool검사방법잠혈.Mask1 = Nothing
        Me.Tool검사방법잠혈.Mask2 = Nothing
        Me.Tool검사방법잠혈.MaxLength = 4
        Me.Tool검사방법잠혈.Name = "Tool검사방법잠혈"
        Me.Tool검사방법잠혈.Size = New System.Drawing.Size(556, 35)
        Me.Tool검사방법잠혈.TabIndex = 10
        Me.Tool검사방법잠혈.TextStopKey1 = False
        Me.Tool검사방법잠혈.TextStopKey2 = False
        Me.Tool검사방법잠혈.TxtEnabled1 = True
        Me.Tool검사방법잠혈.TxtEnabled2 = True
        Me.Tool검사방법잠혈.TxtValue1ReadOnly = False
        Me.Tool검사방법잠혈.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool검사방법잠혈.TxtValue1Visible = False
        Me.Tool검사방법잠혈.TxtValue2ReadOnly = False
        Me.Tool검사방법잠혈.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool검사방법잠혈.TxtValue2Visible = False
        Me.Tool검사방법잠혈.YmdEnabled = True
        Me.Tool검사방법잠혈.YmdSize = New System.Drawing.Size(100, 26)
        Me.Tool검사방법잠혈.YmdStopKey = False
        Me.Tool검사방법잠혈.YmdValue = ""
        Me.Tool검사방법잠혈.YmdVisible = False
        '
        'ToolPwd잠혈
        '
        Me.ToolPwd잠혈.AllEnabled = True
        Me.ToolPwd잠혈.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolPwd잠혈.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolPwd잠혈.Appearance.Options.UseBackColor = True
        Me.ToolPwd잠혈.Appearance.Options.UseForeColor = True
        Me.ToolPwd잠혈.CmbEnabled = True
        Me.ToolPwd잠혈.CmbNumerValue = ""
        Me.ToolPwd잠혈.CmbStopKey = True
        Me.ToolPwd잠혈.CmbValue = ""
        Me.ToolPwd잠혈.ComboBoxSize = New System.Drawing.Size(125, 26)
        Me.ToolPwd잠혈.CustomSize = New System.Drawing.Size(107, 36)
        lvi9.Data = Nothing
        lvi9.ItemName = "미해당"
        lvi9.Score = 0
        lvi9.Text = "0. 미해당"
        lvi9.Value = "0"
        lvi10.Data = Nothing
        lvi10.ItemName = "해당"
        lvi10.Score = 0
        lvi10.Text = "1. 해당"
        lvi10.Value = "1"
        Me.ToolPwd잠혈.Items.Add(lvi9)
        Me.ToolPwd잠혈.Items.Add(lvi10)
        Me.ToolPwd잠혈.LbText = "장애인 안전편의관리"
        Me.ToolPwd잠혈.Location = New System.Drawing.Point(3, -1)
        Me.ToolPwd잠혈.MaximumSize = New System.Drawing.Size(9999, 49)
        Me.ToolPwd잠혈.Name = "ToolPwd잠혈"
        Me.ToolPwd잠혈.Size = New System.Drawing.Size(244, 36)
        Me.ToolPwd잠혈.TabIndex = 6
        Me.ToolPwd잠혈.TextEnabled = True
        Me.ToolPwd잠혈.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolPwd잠혈.TextVaule = ""
        Me.ToolPwd잠혈.TextVisible = False
        Me.ToolPwd잠혈.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정일자잠혈
        '
        Me.Tool판정일자잠혈.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정일자잠혈.HeaderValue = "판정일자"
        Me.Tool판정일자잠혈.Location = New System.Drawing.Point(253, 1)
        Me.Tool판정일자잠혈.Name = "Tool판정일자잠혈"
        Me.Tool판정일자잠혈.Size = New System.Drawing.Size(219, 32)
        Me.Tool판정일자잠혈.TabIndex = 7
        Me.Tool판정일자잠혈.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자잠혈.YmdValue = ""
        '
        'ToolPDoctors잠혈
        '
        Me.ToolPDoctors잠혈.DoctorEnabled = True
        Me.ToolPDoctors잠혈.DoctorJumin = ""
        Me.ToolPDoctors잠혈.DoctorName = ""
        Me.ToolPDoctors잠혈.DoctorNumber = ""
        Me.ToolPDoctors잠혈.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolPDoctors잠혈.HeaderVaule = "판정의사"
        Me.ToolPDoctors잠혈.IsStopKey = False
        Me.ToolPDoctors잠혈.Location = New System.Drawing.Point(478, 1)
        Me.ToolPDoctors잠혈.Name = "ToolPDoctors잠혈"
        Me.ToolPDoctors잠혈.Size = New System.Drawing.Size(360, 32)
        Me.ToolPDoctors잠혈.TabIndex = 8
        Me.ToolPDoctors잠혈.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진장소잠혈
        '
        Me.Tool검진장소잠혈.CmbValue = ""
        Me.Tool검진장소잠혈.ComboBoxEbabled = True
        Me.Tool검진장소잠혈.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소잠혈.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소잠혈.HeaderValue = "검진장소"
        lvi11.Data = Nothing
        lvi11.ItemName = "출장"
        lvi11.Score = 0
        lvi11.Text = "1. 출장"
        lvi11.Value = "1"
        lvi12.Data = Nothing
        lvi12.ItemName = "내원"
        lvi12.Score = 0
        lvi12.Text = "2. 내원"
        lvi12.Value = "2"
        Me.Tool검진장소잠혈.Items.Add(lvi11)
        Me.Tool검진장소잠혈.Items.Add(lvi12)
        Me.Tool검진장소잠혈.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소잠혈.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소잠혈.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소잠혈.Name = "Tool검진장소잠혈"
        Me.Tool검진장소잠혈.Size = New System.Drawing.Size(244, 32)
        Me.Tool검진장소잠혈.TabIndex = 2
        Me.Tool검진장소잠혈.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자잠혈
        '
        Me.Tool검진일자잠혈.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진일자잠혈.HeaderValue = "검진일자"
        Me.Tool검진일자잠혈.Location = New System.Drawing.Point(253, 1)
        Me.Tool검진일자잠혈.Name = "Tool검진일자잠혈"
        Me.Tool검진일자잠혈.Size = New System.Drawing.Size(219, 32)
        Me.Tool검진일자잠혈.TabIndex = 3
        Me.Tool검진일자잠혈.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자잠혈.YmdValue = ""
        '
        'ToolDoctors잠혈
        '
        Me.ToolDoctors잠혈.DoctorEnabled = True
        Me.ToolDoctors잠혈.DoctorJumin = ""
        Me.ToolDoctors잠혈.DoctorName = ""
        Me.ToolDoctors잠혈.DoctorNumber = ""
        Me.ToolDoctors잠혈.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolDoctors잠혈.HeaderVaule = "검사의사"
        Me.ToolDoctors잠혈.IsStopKey = False
        Me.ToolDoctors잠혈.Location = New System.Drawing.Point(478, 1)
        Me.ToolDoctors잠혈.Name = "ToolDoctors잠혈"
        Me.ToolDoctors잠혈.Size = New System.Drawing.Size(360, 32)
        Me.ToolDoctors잠혈.TabIndex = 4
        Me.ToolDoctors잠혈.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolAdvisory내시경
        '
        Me.ToolAdvisory내시경.CreateGubun = "02"
        Me.ToolAdvisory내시경.CreateKind = "17"
        Me.ToolAdvisory내시경.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolAdvisory내시경.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory내시경.GumjinGubun = "02"
        Me.ToolAdvisory내시경.GumjinKind = "17"
        Me.ToolAdvisory내시경.Header = "권고사항"
        Me.ToolAdvisory내시경.IsKey = False
        Me.ToolAdvisory내시경.Location = New System.Drawing.Point(2, 62)
        Me.ToolAdvisory내시경.Name = "ToolAdvisory내시경"
        Me.ToolAdvisory내시경.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory내시경.NoTextBorderWidth = 3
        Me.ToolAdvisory내시경.Size = New System.Drawing.Size(214, 467)
        Me.ToolAdvisory내시경.TabIndex = 42
        Me.ToolAdvisory내시경.Value = ""
        '
        'Tool판정구분내시경
        '
        Me.Tool판정구분내시경.AllEnabled = True
        Me.Tool판정구분내시경.AllVisible = True
        Me.Tool판정구분내시경.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool판정구분내시경.Appearance.Options.UseBackColor = True
        Me.Tool판정구분내시경.CmbEnabled1 = True
        Me.Tool판정구분내시경.CmbEnabled2 = True
        Me.Tool판정구분내시경.CmbEnabled3 = True
        Me.Tool판정구분내시경.CmbEnabled4 = True
        Me.Tool판정구분내시경.CmbEnabled5 = True
        Me.Tool판정구분내시경.CmbEnabled6 = True
        Me.Tool판정구분내시경.CmbEnabled7 = True
        Me.Tool판정구분내시경.CmbEnableds = True
        Me.Tool판정구분내시경.CmbValue1 = ""
        Me.Tool판정구분내시경.CmbValue2 = ""
        Me.Tool판정구분내시경.CmbValue3 = ""
        Me.Tool판정구분내시경.CmbValue4 = ""
        Me.Tool판정구분내시경.CmbValue5 = ""
        Me.Tool판정구분내시경.CmbValue6 = ""
        Me.Tool판정구분내시경.CmbValue7 = ""
        Me.Tool판정구분내시경.CmbVisible1 = True
        Me.Tool판정구분내시경.CmbVisible2 = False
        Me.Tool판정구분내시경.CmbVisible3 = False
        Me.Tool판정구분내시경.CmbVisible4 = False
        Me.Tool판정구분내시경.CmbVisible5 = False
        Me.Tool판정구분내시경.CmbVisible6 = False
        Me.Tool판정구분내시경.CmbVisible7 = False
        Me.Tool판정구분내시경.CustomSize = New System.Drawing.Size(80, 30)
        Me.Tool판정구분내시경.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판정구분내시경.HeaderVaule = "판정구분"
        Me.Tool판정구분내시경.HeaderVisible = True
        lvi13.Data = Nothing
        lvi13.ItemName = "이상소견없음"
        lvi13.Score = 0
        lvi13.Text = "1. 이상소견없음"
        lvi13.Value = "1"
        lvi14.Data = Nothing
        lvi14.ItemName = "대장용종"
        lvi14.Score = 0
        lvi14.Text = "2. 대장용종"
        lvi14.Value = "2"
        lvi15.Data = Nothing
        lvi15.ItemName = "대장암의심"
        lvi15.Score = 0
        lvi15.Text = "3. 대장암의심"
        lvi15.Value = "3"
        lvi16.Data = Nothing
        lvi16.ItemName = "대장암"
        lvi16.Score = 0
        lvi16.Text = "4. 대장암"
        lvi16.Value = "4"
        lvi17.Data = Nothing
        lvi17.ItemName = "기타"
        lvi17.Score = 0
        lvi17.Text = "5. 기타"
        lvi17.Value = "5"
        Me.Tool판정구분내시경.Items1.Add(lvi13)
        Me.Tool판정구분내시경.Items1.Add(lvi14)
        Me.Tool판정구분내시경.Items1.Add(lvi15)
        Me.Tool판정구분내시경.Items1.Add(lvi16)
        Me.Tool판정구분내시경.Items1.Add(lvi17)
        Me.Tool판정구분내시경.LbLineVisible = False
        Me.Tool판정구분내시경.LbText1 = "체중감소("
        Me.Tool판정구분내시경.LbText2 = ")Kg"
        Me.Tool판정구분내시경.LbTextEnabled = True
        Me.Tool판정구분내시경.LbTextVisible = False
        Me.Tool판정구분내시경.LbUnitEnabled = True
        Me.Tool판정구분내시경.LbUnitVisible = False
        Me.Tool판정구분내시경.LbValue = "text"
        Me.Tool판정구분내시경.Location = New System.Drawing.Point(2, 2)
        Me.Tool판정구분내시경.Mask1 = Nothing
        Me.Tool판정구분내시경.Mask2 = Nothing
        Me.Tool판정구분내시경.Name = "Tool판정구분내시경"
        Me.Tool판정구분내시경.Size = New System.Drawing.Size(214, 60)
        Me.Tool판정구분내시경.TabIndex = 41
        Me.Tool판정구분내시경.TextEnabled = False
        Me.Tool판정구분내시경.TextUint = ""
        Me.Tool판정구분내시경.TextunitEnabled = True
        Me.Tool판정구분내시경.TextUnitOptions = False
        Me.Tool판정구분내시경.TextUnitStretched = True
        Me.Tool판정구분내시경.TextUnitVisible = False
        Me.Tool판정구분내시경.TextValueOptions = True
        Me.Tool판정구분내시경.TextVisible = True
        Me.Tool판정구분내시경.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolClaim내시경
        '
        Me.ToolClaim내시경.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolClaim내시경.Location = New System.Drawing.Point(2, 493)
        Me.ToolClaim내시경.Name = "ToolClaim내시경"
        Me.ToolClaim내시경.Size = New System.Drawing.Size(630, 36)
        Me.ToolClaim내시경.TabIndex = 23
        Me.ToolClaim내시경.TabStop = False
        '
        'Tool관찰소견기타
        '
        Me.Tool관찰소견기타.BodyVisible1 = False
        Me.Tool관찰소견기타.BodyVisible2 = True
        Me.Tool관찰소견기타.BodyVisible3 = True
        Me.Tool관찰소견기타.BodyVisible4 = True
        Me.Tool관찰소견기타.CheckBoxKitaText = "10. 직접기입"
        Me.Tool관찰소견기타.CheckBoxText1 = "1. 치핵"
        Me.Tool관찰소견기타.CheckBoxText10 = " -"
        Me.Tool관찰소견기타.CheckBoxText2 = "2. 비특이성 장염"
        Me.Tool관찰소견기타.CheckBoxText3 = "3. 허혈성 장염"
        Me.Tool관찰소견기타.CheckBoxText4 = "4. 궤양성 대장"
        Me.Tool관찰소견기타.CheckBoxText5 = "5. 크론병"
        Me.Tool관찰소견기타.CheckBoxText6 = "6. 장결핵"
        Me.Tool관찰소견기타.CheckBoxText7 = "7. 대장게실증"
        Me.Tool관찰소견기타.CheckBoxText8 = "8. 대장 점막하종양"
        Me.Tool관찰소견기타.CheckBoxText9 = "9. 림프구 증식"
        Me.Tool관찰소견기타.CheckEnabled1 = False
        Me.Tool관찰소견기타.CheckEnabled10 = False
        Me.Tool관찰소견기타.CheckEnabled2 = False
        Me.Tool관찰소견기타.CheckEnabled3 = False
        Me.Tool관찰소견기타.CheckEnabled4 = False
        Me.Tool관찰소견기타.CheckEnabled5 = False
        Me.Tool관찰소견기타.CheckEnabled6 = False
        Me.Tool관찰소견기타.CheckEnabled7 = False
        Me.Tool관찰소견기타.CheckEnabled8 = False
        Me.Tool관찰소견기타.CheckEnabled9 = False
        Me.Tool관찰소견기타.CheckEnabledKita = False
        Me.Tool관찰소견기타.CheckEnableds = False
        Me.Tool관찰소견기타.CheckValue1 = "0"
        Me.Tool관찰소견기타.CheckValue10 = "0"
        Me.Tool관찰소견기타.CheckValue2 = "0"
        Me.Tool관찰소견기타.CheckValue3 = "0"
        Me.Tool관찰소견기타.CheckValue4 = "0"
        Me.Tool관찰소견기타.CheckValue5 = "0"
        Me.Tool관찰소견기타.CheckValue6 = "0"
        Me.Tool관찰소견기타.CheckValue7 = "0"
        Me.Tool관찰소견기타.CheckValue8 = "0"
        Me.Tool관찰소견기타.CheckValue9 = "0"
        Me.Tool관찰소견기타.CheckValueKita = "0"
        Me.Tool관찰소견기타.CheckVisible1 = True
        Me.Tool관찰소견기타.CheckVisible10 = False
        Me.Tool관찰소견기타.CheckVisible2 = True
        Me.Tool관찰소견기타.CheckVisible3 = True
        Me.Tool관찰소견기타.CheckVisible4 = True
        Me.Tool관찰소견기타.CheckVisible5 = True
        Me.Tool관찰소견기타.CheckVisible6 = True
        Me.Tool관찰소견기타.CheckVisible7 = True
        Me.Tool관찰소견기타.CheckVisible8 = True
        Me.Tool관찰소견기타.CheckVisible9 = True
        Me.Tool관찰소견기타.CheckVisibleKita = True
        Me.Tool관찰소견기타.CmbValue = ""
        Me.Tool관찰소견기타.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견기타.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견기타.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견기타.HeaderVaule = "5. 기타"
        Me.Tool관찰소견기타.Location = New System.Drawing.Point(2, 378)
        Me.Tool관찰소견기타.Name = "Tool관찰소견기타"
        Me.Tool관찰소견기타.Size = New System.Drawing.Size(630, 115)
        Me.Tool관찰소견기타.TabIndex = 39
        Me.Tool관찰소견기타.TabStop = False
        Me.Tool관찰소견기타.TextBoxKita = ""
        Me.Tool관찰소견기타.TextEnabled = False
        Me.Tool관찰소견기타.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견3
        '
        Me.Tool관찰소견3.BodyVisible1 = True
        Me.Tool관찰소견3.BodyVisible2 = True
        Me.Tool관찰소견3.BodyVisible3 = True
        Me.Tool관찰소견3.BodyVisible4 = False
        Me.Tool관찰소견3.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견3.CheckBoxText1 = "1. 회장말단부"
        Me.Tool관찰소견3.CheckBoxText10 = "10. 항문"
        Me.Tool관찰소견3.CheckBoxText2 = "2. 맹장"
        Me.Tool관찰소견3.CheckBoxText3 = "3. 상행 결장"
        Me.Tool관찰소견3.CheckBoxText4 = "4. 간 만곡"
        Me.Tool관찰소견3.CheckBoxText5 = "5. 횡행 결장"
        Me.Tool관찰소견3.CheckBoxText6 = "6. 비 만곡"
        Me.Tool관찰소견3.CheckBoxText7 = "7. 하행 결장"
        Me.Tool관찰소견3.CheckBoxText8 = "8. 에스 결장"
        Me.Tool관찰소견3.CheckBoxText9 = "9. 직장"
        Me.Tool관찰소견3.CheckEnabled1 = False
        Me.Tool관찰소견3.CheckEnabled10 = False
        Me.Tool관찰소견3.CheckEnabled2 = False
        Me.Tool관찰소견3.CheckEnabled3 = False
        Me.Tool관찰소견3.CheckEnabled4 = False
        Me.Tool관찰소견3.CheckEnabled5 = False
        Me.Tool관찰소견3.CheckEnabled6 = False
        Me.Tool관찰소견3.CheckEnabled7 = False
        Me.Tool관찰소견3.CheckEnabled8 = False
        Me.Tool관찰소견3.CheckEnabled9 = False
        Me.Tool관찰소견3.CheckEnabledKita = False
        Me.Tool관찰소견3.CheckEnableds = False
        Me.Tool관찰소견3.CheckValue1 = "0"
        Me.Tool관찰소견3.CheckValue10 = "0"
        Me.Tool관찰소견3.CheckValue2 = "0"
        Me.Tool관찰소견3.CheckValue3 = "0"
        Me.Tool관찰소견3.CheckValue4 = "0"
        Me.Tool관찰소견3.CheckValue5 = "0"
        Me.Tool관찰소견3.CheckValue6 = "0"
        Me.Tool관찰소견3.CheckValue7 = "0"
        Me.Tool관찰소견3.CheckValue8 = "0"
        Me.Tool관찰소견3.CheckValue9 = "0"
        Me.Tool관찰소견3.CheckValueKita = "0"
        Me.Tool관찰소견3.CheckVisible1 = True
        Me.Tool관찰소견3.CheckVisible10 = True
        Me.Tool관찰소견3.CheckVisible2 = True
        Me.Tool관찰소견3.CheckVisible3 = True
        Me.Tool관찰소견3.CheckVisible4 = True
        Me.Tool관찰소견3.CheckVisible5 = True
        Me.Tool관찰소견3.CheckVisible6 = True
        Me.Tool관찰소견3.CheckVisible7 = True
        Me.Tool관찰소견3.CheckVisible8 = True
        Me.Tool관찰소견3.CheckVisible9 = True
        Me.Tool관찰소견3.CheckVisibleKita = True
        Me.Tool관찰소견3.CmbValue = ""
        Me.Tool관찰소견3.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견3.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견3.HeaderVaule = "관찰소견3 병변 위치3"
        lvi18.Data = Nothing
        lvi18.ItemName = "이상소견없음"
        lvi18.Score = 0
        lvi18.Text = "1. 이상소견없음"
        lvi18.Value = "1"
        lvi19.Data = Nothing
        lvi19.ItemName = "대장용종"
        lvi19.Score = 0
        lvi19.Text = "2. 대장용종"
        lvi19.Value = "2"
        lvi20.Data = Nothing
        lvi20.ItemName = "대장암의심"
        lvi20.Score = 0
        lvi20.Text = "3. 대장암의심"
        lvi20.Value = "3"
        lvi21.Data = Nothing
        lvi21.ItemName = "대장암"
        lvi21.Score = 0
        lvi21.Text = "4. 대장암"
        lvi21.Value = "4"
        lvi22.Data = Nothing
        lvi22.ItemName = "기타"
        lvi22.Score = 0
        lvi22.Text = "5. 기타"
        lvi22.Value = "5"
        Me.Tool관찰소견3.Items.Add(lvi18)
        Me.Tool관찰소견3.Items.Add(lvi19)
        Me.Tool관찰소견3.Items.Add(lvi20)
        Me.Tool관찰소견3.Items.Add(lvi21)
        Me.Tool관찰소견3.Items.Add(lvi22)
        Me.Tool관찰소견3.Location = New System.Drawing.Point(2, 264)
        Me.Tool관찰소견3.Name = "Tool관찰소견3"
        Me.Tool관찰소견3.Size = New System.Drawing.Size(630, 114)
        Me.Tool관찰소견3.TabIndex = 38
        Me.Tool관찰소견3.TextBoxKita = ""
        Me.Tool관찰소견3.TextEnabled = True
        Me.Tool관찰소견3.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견2
        '
        Me.Tool관찰소견2.BodyVisible1 = True
        Me.Tool관찰소견2.BodyVisible2 = True
        Me.Tool관찰소견2.BodyVisible3 = True
        Me.Tool관찰소견2.BodyVisible4 = False
        Me.Tool관찰소견2.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견2.CheckBoxText1 = "1. 회장말단부"
        Me.Tool관찰소견2.CheckBoxText10 = "10. 항문"
        Me.Tool관찰소견2.CheckBoxText2 = "2. 맹장"
        Me.Tool관찰소견2.CheckBoxText3 = "3. 상행 결장"
        Me.Tool관찰소견2.CheckBoxText4 = "4. 간 만곡"
        Me.Tool관찰소견2.CheckBoxText5 = "5. 횡행 결장"
        Me.Tool관찰소견2.CheckBoxText6 = "6. 비 만곡"
        Me.Tool관찰소견2.CheckBoxText7 = "7. 하행 결장"
        Me.Tool관찰소견2.CheckBoxText8 = "8. 에스 결장"
        Me.Tool관찰소견2.CheckBoxText9 = "9. 직장"
        Me.Tool관찰소견2.CheckEnabled1 = False
        Me.Tool관찰소견2.CheckEnabled10 = False
        Me.Tool관찰소견2.CheckEnabled2 = False
        Me.Tool관찰소견2.CheckEnabled3 = False
        Me.Tool관찰소견2.CheckEnabled4 = False
        Me.Tool관찰소견2.CheckEnabled5 = False
        Me.Tool관찰소견2.CheckEnabled6 = False
        Me.Tool관찰소견2.CheckEnabled7 = False
        Me.Tool관찰소견2.CheckEnabled8 = False
        Me.Tool관찰소견2.CheckEnabled9 = False
        Me.Tool관찰소견2.CheckEnabledKita = False
        Me.Tool관찰소견2.CheckEnableds = False
        Me.Tool관찰소견2.CheckValue1 = "0"
        Me.Tool관찰소견2.CheckValue10 = "0"
        Me.Tool관찰소견2.CheckValue2 = "0"
        Me.Tool관찰소견2.CheckValue3 = "0"
        Me.Tool관찰소견2.CheckValue4 = "0"
        Me.Tool관찰소견2.CheckValue5 = "0"
        Me.Tool관찰소견2.CheckValue6 = "0"
        Me.Tool관찰소견2.CheckValue7 = "0"
        Me.Tool관찰소견2.CheckValue8 = "0"
        Me.Tool관찰소견2.CheckValue9 = "0"
        Me.Tool관찰소견2.CheckValueKita = "0"
        Me.Tool관찰소견2.CheckVisible1 = True
        Me.Tool관찰소견2.CheckVisible10 = True
        Me.Tool관찰소견2.CheckVisible2 = True
        Me.Tool관찰소견2.CheckVisible3 = True
        Me.Tool관찰소견2.CheckVisible4 = True
        Me.Tool관찰소견2.CheckVisible5 = True
        Me.Tool관찰소견2.CheckVisible6 = True
        Me.Tool관찰소견2.CheckVisible7 = True
        Me.Tool관찰소견2.CheckVisible8 = True
        Me.Tool관찰소견2.CheckVisible9 = True
        Me.Tool관찰소견2.CheckVisibleKita = True
        Me.Tool관찰소견2.CmbValue = ""
        Me.Tool관찰소견2.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견2.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견2.HeaderVaule = "관찰소견2 병변 위치2"
        lvi23.Data = Nothing
        lvi23.ItemName = "이상소견없음"
        lvi23.Score = 0
        lvi23.Text = "1. 이상소견없음"
        lvi23.Value = "1"
        lvi24.Data = Nothing
        lvi24.ItemName = "대장용종"
        lvi24.Score = 0
        lvi24.Text = "2. 대장용종"
        lvi24.Value = "2"
        lvi25.Data = Nothing
        lvi25.ItemName = "대장암의심"
        lvi25.Score = 0
        lvi25.Text = "3. 대장암의심"
        lvi25.Value = "3"
        lvi26.Data = Nothing
        lvi26.ItemName = "대장암"
        lvi26.Score = 0
        lvi26.Text = "4. 대장암"
        lvi26.Value = "4"
        lvi27.Data = Nothing
        lvi27.ItemName = "기타"
        lvi27.Score = 0
        lvi27.Text = "5. 기타"
        lvi27.Value = "5"
        Me.Tool관찰소견2.Items.Add(lvi23)
        Me.Tool관찰소견2.Items.Add(lvi24)
        Me.Tool관찰소견2.Items.Add(lvi25)
        Me.Tool관찰소견2.Items.Add(lvi26)
        Me.Tool관찰소견2.Items.Add(lvi27)
        Me.Tool관찰소견2.Location = New System.Drawing.Point(2, 150)
        Me.Tool관찰소견2.Name = "Tool관찰소견2"
        Me.Tool관찰소견2.Size = New System.Drawing.Size(630, 114)
        Me.Tool관찰소견2.TabIndex = 37
        Me.Tool관찰소견2.TextBoxKita = ""
        Me.Tool관찰소견2.TextEnabled = True
        Me.Tool관찰소견2.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견1
        '
        Me.Tool관찰소견1.BodyVisible1 = True
        Me.Tool관찰소견1.BodyVisible2 = True
        Me.Tool관찰소견1.BodyVisible3 = True
        Me.Tool관찰소견1.BodyVisible4 = False
        Me.Tool관찰소견1.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견1.CheckBoxText1 = "1. 회장말단부"
        Me.Tool관찰소견1.CheckBoxText10 = "10. 항문"
        Me.Tool관찰소견1.CheckBoxText2 = "2. 맹장"
        Me.Tool관찰소견1.CheckBoxText3 = "3. 상행 결장"
        Me.Tool관찰소견1.CheckBoxText4 = "4. 간 만곡"
        Me.Tool관찰소견1.CheckBoxText5 = "5. 횡행 결장"
        Me.Tool관찰소견1.CheckBoxText6 = "6. 비 만곡"
        Me.Tool관찰소견1.CheckBoxText7 = "7. 하행 결장"
        Me.Tool관찰소견1.CheckBoxText8 = "8. 에스 결장"
        Me.Tool관찰소견1.CheckBoxText9 = "9. 직장"
        Me.Tool관찰소견1.CheckEnabled1 = False
        Me.Tool관찰소견1.CheckEnabled10 = False
        Me.Tool관찰소견1.CheckEnabled2 = False
        Me.Tool관찰소견1.CheckEnabled3 = False
        Me.Tool관찰소견1.CheckEnabled4 = False
        Me.Tool관찰소견1.CheckEnabled5 = False
        Me.Tool관찰소견1.CheckEnabled6 = False
        Me.Tool관찰소견1.CheckEnabled7 = False
        Me.Tool관찰소견1.CheckEnabled8 = False
        Me.Tool관찰소견1.CheckEnabled9 = False
        Me.Tool관찰소견1.CheckEnabledKita = False
        Me.Tool관찰소견1.CheckEnableds = False
        Me.Tool관찰소견1.CheckValue1 = "0"
        Me.Tool관찰소견1.CheckValue10 = "0"
        Me.Tool관찰소견1.CheckValue2 = "0"
        Me.Tool관찰소견1.CheckValue3 = "0"
        Me.Tool관찰소견1.CheckValue4 = "0"
        Me.Tool관찰소견1.CheckValue5 = "0"
        Me.Tool관찰소견1.CheckValue6 = "0"
        Me.Tool관찰소견1.CheckValue7 = "0"
        Me.Tool관찰소견1.CheckValue8 = "0"
        Me.Tool관찰소견1.CheckValue9 = "0"
        Me.Tool관찰소견1.CheckValueKita = "0"
        Me.Tool관찰소견1.CheckVisible1 = True
        Me.Tool관찰소견1.CheckVisible10 = True
        Me.Tool관찰소견1.CheckVisible2 = True
        Me.Tool관찰소견1.CheckVisible3 = True
        Me.Tool관찰소견1.CheckVisible4 = True
        Me.Tool관찰소견1.CheckVisible5 = True
        Me.Tool관찰소견1.CheckVisible6 = True
        Me.Tool관찰소견1.CheckVisible7 = True
        Me.Tool관찰소견1.CheckVisible8 = True
        Me.Tool관찰소견1.CheckVisible9 = True
        Me.Tool관찰소견1.CheckVisibleKita = True
        Me.Tool관찰소견1.CmbValue = ""
        Me.Tool관찰소견1.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견1.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견1.HeaderVaule = "관찰소견1 병변 위치1"
        lvi28.Data = Nothing
        lvi28.ItemName = "이상소견없음"
        lvi28.Score = 0
        lvi28.Text = "1. 이상소견없음"
        lvi28.Value = "1"
        lvi29.Data = Nothing
        lvi29.ItemName = "대장용종"
        lvi29.Score = 0
        lvi29.Text = "2. 대장용종"
        lvi29.Value = "2"
        lvi30.Data = Nothing
        lvi30.ItemName = "대장암의심"
        lvi30.Score = 0
        lvi30.Text = "3. 대장암의심"
        lvi30.Value = "3"
        lvi31.Data = Nothing
        lvi31.ItemName = "대장암"
        lvi31.Score = 0
        lvi31.Text = "4. 대장암"
        lvi31.Value = "4"
        lvi32.Data = Nothing
        lvi32.ItemName = "기타"
        lvi32.Score = 0
        lvi32.Text = "5. 기타"
        lvi32.Value = "5"
        Me.Tool관찰소견1.Items.Add(lvi28)
        Me.Tool관찰소견1.Items.Add(lvi29)
        Me.Tool관찰소견1.Items.Add(lvi30)
        Me.Tool관찰소견1.Items.Add(lvi31)
        Me.Tool관찰소견1.Items.Add(lvi32)
        Me.Tool관찰소견1.Location = New System.Drawing.Point(2, 36)
        Me.Tool관찰소견1.Name = "Tool관찰소견1"
        Me.Tool관찰소견1.Size = New System.Drawing.Size(630, 114)
        Me.Tool관찰소견1.TabIndex = 36
        Me.Tool관찰소견1.TextBoxKita = ""
        Me.Tool관찰소견1.TextEnabled = True
        Me.Tool관찰소견1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool장정결도내시경
        '
        Me.Tool장정결도내시경.CmbValue = ""
        Me.Tool장정결도내시경.ComboBoxEbabled = True
        Me.Tool장정결도내시경.CustomSize = New System.Drawing.Size(150, 30)
        Me.Tool장정결도내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool장정결도내시경.HeaderValue = "장정결도"
        lvi33.Data = Nothing
        lvi33.ItemName = "적절"
        lvi33.Score = 0
        lvi33.Text = "1. 적절"
        lvi33.Value = "1"
        lvi34.Data = Nothing
        lvi34.ItemName = "부적절"
        lvi34.Score = 0
        lvi34.Text = "2. 부적절"
        lvi34.Value = "2"
        Me.Tool장정결도내시경.Items.Add(lvi33)
        Me.Tool장정결도내시경.Items.Add(lvi34)
        Me.Tool장정결도내시경.Location = New System.Drawing.Point(0, 1)
        Me.Tool장정결도내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool장정결도내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool장정결도내시경.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool장정결도내시경.Name = "Tool장정결도내시경"
        Me.Tool장정결도내시경.Size = New System.Drawing.Size(247, 32)
        Me.Tool장정결도내시경.TabIndex = 34
        Me.Tool장정결도내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool맹장삽입여부내시경
        '
        Me.Tool맹장삽입여부내시경.CmbValue = ""
        Me.Tool맹장삽입여부내시경.ComboBoxEbabled = True
        Me.Tool맹장삽입여부내시경.CustomSize = New System.Drawing.Size(150, 30)
        Me.Tool맹장삽입여부내시경.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool맹장삽입여부내시경.HeaderValue = "맹장삽입여부"
        lvi35.Data = Nothing
        lvi35.ItemName = "유"
        lvi35.Score = 0
        lvi35.Text = "1. 유"
        lvi35.Value = "1"
        lvi36.Data = Nothing
        lvi36.ItemName = "무"
        lvi36.Score = 0
        lvi36.Text = "2. 무"
        lvi36.Value = "2"
        Me.Tool맹장삽입여부내시경.Items.Add(lvi35)
        Me.Tool맹장삽입여부내시경.Items.Add(lvi36)
        Me.Tool맹장삽입여부내시경.Location = New System.Drawing.Point(253, 1)
        Me.Tool맹장삽입여부내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool맹장삽입여부내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool맹장삽입여부내시경.Name = "Tool맹장삽입여부내시경"
        Me.Tool맹장삽입여부내시경.Size = New System.Drawing.Size(289, 32)
        Me.Tool맹장삽입여부내시경.TabIndex = 35
        Me.Tool맹장삽입여부내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool절제처치내시경
        '
        Me.Tool절제처치내시경.CmbValue = ""
        Me.Tool절제처치내시경.ComboBoxEbabled = True
        Me.Tool절제처치내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool절제처치내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool절제처치내시경.HeaderValue = "절제처치"
        lvi37.Data = Nothing
        lvi37.ItemName = "실시"
        lvi37.Score = 0
        lvi37.Text = "1. 실시"
        lvi37.Value = "1"
        lvi38.Data = Nothing
        lvi38.ItemName = "미실시"
        lvi38.Score = 0
        lvi38.Text = "2. 미실시"
        lvi38.Value = "2"
        Me.Tool절제처치내시경.Items.Add(lvi37)
        Me.Tool절제처치내시경.Items.Add(lvi38)
        Me.Tool절제처치내시경.Location = New System.Drawing.Point(253, 1)
        Me.Tool절제처치내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool절제처치내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool절제처치내시경.Name = "Tool절제처치내시경"
        Me.Tool절제처치내시경.Size = New System.Drawing.Size(219, 32)
        Me.Tool절제처치내시경.TabIndex = 30
        Me.Tool절제처치내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool전처치재료내시경
        '
        Me.Tool전처치재료내시경.CmbValue = ""
        Me.Tool전처치재료내시경.ComboBoxEbabled = True
        Me.Tool전처치재료내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool전처치재료내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool전처치재료내시경.HeaderValue = "전처치재료"
        lvi39.Data = Nothing
        lvi39.ItemName = "4L"
        lvi39.Score = 0
        lvi39.Text = "1. 4L"
        lvi39.Value = "1"
        lvi40.Data = Nothing
        lvi40.ItemName = "2L"
        lvi40.Score = 0
        lvi40.Text = "2. 2L"
        lvi40.Value = "2"
        lvi41.Data = Nothing
        lvi41.ItemName = "354㎖"
        lvi41.Score = 0
        lvi41.Text = "3. 354㎖"
        lvi41.Value = "3"
        lvi42.Data = Nothing
        lvi42.ItemName = "45.26g"
        lvi42.Score = 0
        lvi42.Text = "4. 45.26g"
        lvi42.Value = "4"
        lvi43.Data = Nothing
        lvi43.ItemName = "1L"
        lvi43.Score = 0
        lvi43.Text = "5. 1L"
        lvi43.Value = "5"
        lvi44.Data = Nothing
        lvi44.ItemName = "기타"
        lvi44.Score = 0
        lvi44.Text = "9. 기타"
        lvi44.Value = "9"
        Me.Tool전처치재료내시경.Items.Add(lvi39)
        Me.Tool전처치재료내시경.Items.Add(lvi40)
        Me.Tool전처치재료내시경.Items.Add(lvi41)
        Me.Tool전처치재료내시경.Items.Add(lvi42)
        Me.Tool전처치재료내시경.Items.Add(lvi43)
        Me.Tool전처치재료내시경.Items.Add(lvi44)
        Me.Tool전처치재료내시경.Location = New System.Drawing.Point(478, 1)
        Me.Tool전처치재료내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool전처치재료내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool전처치재료내시경.Name = "Tool전처치재료내시경"
        Me.Tool전처치재료내시경.Size = New System.Drawing.Size(221, 32)
        Me.Tool전처치재료내시경.TabIndex = 31
        Me.Tool전처치재료내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool조직검사내시경
        '
        Me.Tool조직검사내시경.CmbValue = ""
        Me.Tool조직검사내시경.ComboBoxEbabled = True
        Me.Tool조직검사내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool조직검사내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool조직검사내시경.HeaderValue = "조직검사"
        lvi45.Data = Nothing
        lvi45.ItemName = "시행"
        lvi45.Score = 0
        lvi45.Text = "1. 시행"
        lvi45.Value = "1"
        lvi46.Data = Nothing
        lvi46.ItemName = "미시행"
        lvi46.Score = 0
        lvi46.Text = "2. 미시행"
        lvi46.Value = "2"
        Me.Tool조직검사내시경.Items.Add(lvi45)
        Me.Tool조직검사내시경.Items.Add(lvi46)
        Me.Tool조직검사내시경.Location = New System.Drawing.Point(253, 1)
        Me.Tool조직검사내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool조직검사내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool조직검사내시경.Margin = New System.Windows.Forms.Padding(253, 3, 3, 3)
        Me.Tool조직검사내시경.Name = "Tool조직검사내시경"
        Me.Tool조직검사내시경.Size = New System.Drawing.Size(219, 32)
        Me.Tool조직검사내시경.TabIndex = 26
        Me.Tool조직검사내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool병리진단내시경
        '
        Me.Tool병리진단내시경.DoctorEnabled = True
        Me.Tool병리진단내시경.DoctorJumin = ""
        Me.Tool병리진단내시경.DoctorName = ""
        Me.Tool병리진단내시경.DoctorNumber = ""
        Me.Tool병리진단내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool병리진단내시경.HeaderVaule = "병리진단"
        Me.Tool병리진단내시경.IsStopKey = False
        Me.Tool병리진단내시경.Location = New System.Drawing.Point(478, 1)
        Me.Tool병리진단내시경.Name = "Tool병리진단내시경"
        Me.Tool병리진단내시경.Size = New System.Drawing.Size(360, 32)
        Me.Tool병리진단내시경.TabIndex = 27
        Me.Tool병리진단내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolPwd내시경
        '
        Me.ToolPwd내시경.AllEnabled = True
        Me.ToolPwd내시경.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolPwd내시경.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolPwd내시경.Appearance.Options.UseBackColor = True
        Me.ToolPwd내시경.Appearance.Options.UseForeColor = True
        Me.ToolPwd내시경.CmbEnabled = True
        Me.ToolPwd내시경.CmbNumerValue = ""
        Me.ToolPwd내시경.CmbStopKey = True
        Me.ToolPwd내시경.CmbValue = ""
        Me.ToolPwd내시경.ComboBoxSize = New System.Drawing.Size(125, 26)
        Me.ToolPwd내시경.CustomSize = New System.Drawing.Size(107, 36)
        lvi47.Data = Nothing
        lvi47.ItemName = "미해당"
        lvi47.Score = 0
        lvi47.Text = "0. 미해당"
        lvi47.Value = "0"
        lvi48.Data = Nothing
        lvi48.ItemName = "해당"
        lvi48.Score = 0
        lvi48.Text = "1. 해당"
        lvi48.Value = "1"
        Me.ToolPwd내시경.Items.Add(lvi47)
        Me.ToolPwd내시경.Items.Add(lvi48)
        Me.ToolPwd내시경.LbText = "장애인 안전편의관리"
        Me.ToolPwd내시경.Location = New System.Drawing.Point(3, -1)
        Me.ToolPwd내시경.MaximumSize = New System.Drawing.Size(9999, 49)
        Me.ToolPwd내시경.Name = "ToolPwd내시경"
        Me.ToolPwd내시경.Size = New System.Drawing.Size(244, 36)
        Me.ToolPwd내시경.TabIndex = 22
        Me.ToolPwd내시경.TextEnabled = True
        Me.ToolPwd내시경.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolPwd내시경.TextVaule = ""
        Me.ToolPwd내시경.TextVisible = False
        Me.ToolPwd내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정일자내시경
        '
        Me.Tool판정일자내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정일자내시경.HeaderValue = "판정일자"
        Me.Tool판정일자내시경.Location = New System.Drawing.Point(253, 1)
        Me.Tool판정일자내시경.Name = "Tool판정일자내시경"
        Me.Tool판정일자내시경.Size = New System.Drawing.Size(219, 32)
        Me.Tool판정일자내시경.TabIndex = 23
        Me.Tool판정일자내시경.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자내시경.YmdValue = "20240710"
        '
        'Tool판정의사내시경
        '
        Me.Tool판정의사내시경.DoctorEnabled = True
        Me.Tool판정의사내시경.DoctorJumin = ""
        Me.Tool판정의사내시경.DoctorName = ""
        Me.Tool판정의사내시경.DoctorNumber = ""
        Me.Tool판정의사내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정의사내시경.HeaderVaule = "판정의사"
        Me.Tool판정의사내시경.IsStopKey = False
        Me.Tool판정의사내시경.Location = New System.Drawing.Point(478, 1)
        Me.Tool판정의사내시경.Name = "Tool판정의사내시경"
        Me.Tool판정의사내시경.Size = New System.Drawing.Size(360, 32)
        Me.Tool판정의사내시경.TabIndex = 24
        Me.Tool판정의사내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진장소내시경
        '
        Me.Tool검진장소내시경.CmbValue = ""
        Me.Tool검진장소내시경.ComboBoxEbabled = True
        Me.Tool검진장소내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소내시경.HeaderValue = "검진장소"
        lvi49.Data = Nothing
        lvi49.ItemName = "내원"
        lvi49.Score = 0
        lvi49.Text = "2. 내원"
        lvi49.Value = "2"
        Me.Tool검진장소내시경.Items.Add(lvi49)
        Me.Tool검진장소내시경.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소내시경.Name = "Tool검진장소내시경"
        Me.Tool검진장소내시경.Size = New System.Drawing.Size(244, 32)
        Me.Tool검진장소내시경.TabIndex = 18
        Me.Tool검진장소내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자내시경
        '
        Me.Tool검진일자내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진일자내시경.HeaderValue = "검진일자"
        Me.Tool검진일자내시경.Location = New System.Drawing.Point(253, 1)
        Me.Tool검진일자내시경.Name = "Tool검진일자내시경"
        Me.Tool검진일자내시경.Size = New System.Drawing.Size(219, 32)
        Me.Tool검진일자내시경.TabIndex = 19
        Me.Tool검진일자내시경.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자내시경.YmdValue = "20240710"
        '
        'Tool검사의사내시경
        '
        Me.Tool검사의사내시경.DoctorEnabled = True
        Me.Tool검사의사내시경.DoctorJumin = ""
        Me.Tool검사의사내시경.DoctorName = ""
        Me.Tool검사의사내시경.DoctorNumber = ""
        Me.Tool검사의사내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검사의사내시경.HeaderVaule = "검사의사"
        Me.Tool검사의사내시경.IsStopKey = False
        Me.Tool검사의사내시경.Location = New System.Drawing.Point(478, 1)
        Me.Tool검사의사내시경.Name = "Tool검사의사내시경"
        Me.Tool검사의사내시경.Size = New System.Drawing.Size(360, 32)
        Me.Tool검사의사내시경.TabIndex = 20
        Me.Tool검사의사내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Sub대장암
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.spnlTop)
        Me.Controls.Add(Me.Sub대장암판정1)
        Me.Controls.Add(Me.Tab대장암)
        Me.Name = "Sub대장암"
        Me.Size = New System.Drawing.Size(1250, 719)
        CType(Me.Tab대장암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab대장암.ResumeLayout(False)
        Me.Tab분변잠혈검사.ResumeLayout(False)
        CType(Me.pnl잠혈, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl잠혈.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.Tab대장내시경검사.ResumeLayout(False)
        CType(Me.pnl대장내시경검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl대장내시경검사.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        Me.StackPanel4.PerformLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.txt대장용종.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel7.ResumeLayout(False)
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel6.ResumeLayout(False)
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel5.ResumeLayout(False)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.spnlTop.PerformLayout()
        CType(Me.chkCheonggu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Sub대장암판정1 As Sub대장암판정
    Friend WithEvents Tab대장암 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents Tab분변잠혈검사 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Tab대장내시경검사 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents ToolFee As Toolcheckup
    Private WithEvents pnl잠혈 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Private WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Private WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Private WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Private WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Private WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents ToolAdvisory잠혈 As ToolAdvisory
    Friend WithEvents ToolPanJeungGubun잠혈 As CancerTools
    Friend WithEvents ToolClaim잠혈 As CancerClaim
    Friend WithEvents Tool참고치잠혈 As Toolcheckup
    Friend WithEvents Tool검사결과잠혈 As Toolcheckup
    Friend WithEvents Tool검사방법잠혈 As Toolcheckup
    Friend WithEvents ToolPwd잠혈 As ToolItems
    Friend WithEvents Tool판정일자잠혈 As ToolDate
    Friend WithEvents ToolPDoctors잠혈 As ToolDoctors
    Friend WithEvents Tool검진장소잠혈 As ToolComboBox
    Friend WithEvents Tool검진일자잠혈 As ToolDate
    Friend WithEvents ToolDoctors잠혈 As ToolDoctors
    Private WithEvents pnl대장내시경검사 As DevExpress.XtraEditors.PanelControl
    Private WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Private WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolAdvisory내시경 As ToolAdvisory
    Friend WithEvents Tool판정구분내시경 As CancerTools
    Private WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Private WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents ToolClaim내시경 As CancerClaim
    Friend WithEvents Tool관찰소견기타 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견3 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견2 As ToolStomachOpinion
    Friend WithEvents Tool관찰소견1 As ToolStomachOpinion
    Friend WithEvents Tool장정결도내시경 As ToolComboBox
    Friend WithEvents Tool맹장삽입여부내시경 As ToolComboBox
    Private WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Private WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Private WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Private WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt대장용종 As DevExpressLib.TextEditL.TextEditCst
    Private WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Private WithEvents StackPanel7 As DevExpress.Utils.Layout.StackPanel
    Private WithEvents StackPanel6 As DevExpress.Utils.Layout.StackPanel
    Private WithEvents StackPanel5 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool절제처치내시경 As ToolComboBox
    Friend WithEvents Tool전처치재료내시경 As ToolComboBox
    Friend WithEvents Tool조직검사내시경 As ToolComboBox
    Friend WithEvents Tool병리진단내시경 As ToolDoctors
    Friend WithEvents ToolPwd내시경 As ToolItems
    Friend WithEvents Tool판정일자내시경 As ToolDate
    Friend WithEvents Tool판정의사내시경 As ToolDoctors
    Friend WithEvents Tool검진장소내시경 As ToolComboBox
    Friend WithEvents Tool검진일자내시경 As ToolDate
    Friend WithEvents Tool검사의사내시경 As ToolDoctors
    Friend WithEvents chkCheonggu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrior As DevExpress.XtraEditors.CheckEdit
End Class
