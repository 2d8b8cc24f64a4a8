Partial Class Sub위암
    Inherits DevExpress.XtraEditors.XtraUserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Items_Collection1 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection2 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection3 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection4 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection5 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection17 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection18 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection19 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection20 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection23 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection21 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection22 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection24 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection25 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection26 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection27 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection28 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection29 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection30 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection31 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection32 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection33 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection34 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection35 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection36 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection37 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection38 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection39 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection40 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection41 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection42 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection43 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection44 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection45 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection46 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection47 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection48 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection49 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection50 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection51 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection52 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection53 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection54 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection55 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection56 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection57 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection58 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection59 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection60 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection61 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection62 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection63 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection64 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection65 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection66 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection67 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection68 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection69 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection70 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection71 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection72 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection73 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection74 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection75 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection76 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection77 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection78 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection79 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection80 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection81 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection82 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection83 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection84 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection85 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection86 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection87 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection88 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection89 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection90 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection91 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection105 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection106 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection107 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection108 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection109 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection110 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection111 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection92 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection93 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection94 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection95 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection96 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection97 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection98 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection99 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection100 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection101 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection102 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection103 As ItemsCollection = New ItemsCollection()
        Dim Items_Collection104 As ItemsCollection = New ItemsCollection()
        Me.Tab위암 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.Tab내시경검사 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.pnl위내시경검사 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolAdvisory내시경 = New tallaLia.ToolAdvisory()
        Me.ToolPanJeungGubun내시경 = New tallaLia.CancerTools()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolClaim내시경 = New tallaLia.CancerClaim()
        Me.Tool관찰소견내시경기타 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견내시경3 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견내시경2 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견내시경1 = New tallaLia.ToolStomachOpinion()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool장애인내시경 = New tallaLia.ToolItems()
        Me.Tool병리의사내시경 = New tallaLia.ToolDoctors()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool조직검사내시경 = New tallaLia.ToolComboBox()
        Me.Tool판정일자내시경 = New tallaLia.ToolDate()
        Me.ToolPDoctors내시경 = New tallaLia.ToolDoctors()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소내시경 = New tallaLia.ToolComboBox()
        Me.Tool검진일자내시경 = New tallaLia.ToolDate()
        Me.ToolDoctors내시경 = New tallaLia.ToolDoctors()
        Me.Tab위장조영검사 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnl위장조영검사 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolAdvisory조영 = New tallaLia.ToolAdvisory()
        Me.ToolPanjeungGubun조영 = New tallaLia.CancerTools()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolClaim조영 = New tallaLia.CancerClaim()
        Me.Tool관찰소견조영기타 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견조영3 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견조영2 = New tallaLia.ToolStomachOpinion()
        Me.Tool관찰소견조영1 = New tallaLia.ToolStomachOpinion()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool조영제 = New tallaLia.ToolComboBox()
        Me.Tool판독의뢰여부조영 = New tallaLia.ToolComboBox()
        Me.Tool장애인조영 = New tallaLia.ToolItems()
        Me.StackPanel6 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검사방법조영 = New tallaLia.ToolComboBox()
        Me.Tool판정일자조영 = New tallaLia.ToolDate()
        Me.ToolPDoctors조영 = New tallaLia.ToolDoctors()
        Me.StackPanel5 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소조영 = New tallaLia.ToolComboBox()
        Me.Tool검진일자조영 = New tallaLia.ToolDate()
        Me.ToolDoctors조영 = New tallaLia.ToolDoctors()
        Me.ToolFee = New tallaLia.Toolcheckup()
        Me.Sub위암판정1 = New tallaLia.Sub위암판정()
        CType(Me.Tab위암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab위암.SuspendLayout()
        Me.Tab내시경검사.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.pnl위내시경검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl위내시경검사.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.Tab위장조영검사.SuspendLayout()
        CType(Me.pnl위장조영검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl위장조영검사.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel6.SuspendLayout()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab위암
        '
        Me.Tab위암.AppearanceButton.Hovered.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.Tab위암.AppearanceButton.Hovered.Options.UseFont = True
        Me.Tab위암.AppearanceButton.Pressed.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Tab위암.AppearanceButton.Pressed.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Tab위암.AppearanceButton.Pressed.Options.UseFont = True
        Me.Tab위암.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.Tab위암.Controls.Add(Me.Tab내시경검사)
        Me.Tab위암.Controls.Add(Me.Tab위장조영검사)
        Me.Tab위암.Dock = System.Windows.Forms.DockStyle.Left
        Me.Tab위암.Location = New System.Drawing.Point(0, 0)
        Me.Tab위암.LookAndFeel.SkinName = "WXI"
        Me.Tab위암.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tab위암.Name = "Tab위암"
        Me.Tab위암.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab위암.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Tab내시경검사, Me.Tab위장조영검사})
        Me.Tab위암.RegularSize = New System.Drawing.Size(803, 649)
        Me.Tab위암.SelectedPage = Me.Tab내시경검사
        Me.Tab위암.Size = New System.Drawing.Size(803, 649)
        Me.Tab위암.TabIndex = 1
        '
        'Tab내시경검사
        '
        Me.Tab내시경검사.Caption = "TabNavigationPage1"
        Me.Tab내시경검사.Controls.Add(Me.pnlTop)
        Me.Tab내시경검사.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab내시경검사.Name = "Tab내시경검사"
        Me.Tab내시경검사.PageText = "위내시경검사"
        Me.Tab내시경검사.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Tab내시경검사.Size = New System.Drawing.Size(803, 608)
        '
        'pnlTop
        '
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.pnl위내시경검사)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(803, 608)
        Me.pnlTop.TabIndex = 11
        '
        'pnl위내시경검사
        '
        Me.pnl위내시경검사.Controls.Add(Me.PanelControl3)
        Me.pnl위내시경검사.Controls.Add(Me.PanelControl2)
        Me.pnl위내시경검사.Controls.Add(Me.PanelControl1)
        Me.pnl위내시경검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl위내시경검사.Location = New System.Drawing.Point(0, 0)
        Me.pnl위내시경검사.Name = "pnl위내시경검사"
        Me.pnl위내시경검사.Size = New System.Drawing.Size(803, 608)
        Me.pnl위내시경검사.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ToolAdvisory내시경)
        Me.PanelControl3.Controls.Add(Me.ToolPanJeungGubun내시경)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(555, 108)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(246, 498)
        Me.PanelControl3.TabIndex = 18
        '
        'ToolAdvisory내시경
        '
        Me.ToolAdvisory내시경.CreateGubun = "2"
        Me.ToolAdvisory내시경.CreateKind = ""
        Me.ToolAdvisory내시경.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolAdvisory내시경.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory내시경.GumjinGubun = "02"
        Me.ToolAdvisory내시경.GumjinKind = "15"
        Me.ToolAdvisory내시경.Header = "권고사항"
        Me.ToolAdvisory내시경.IsKey = False
        Me.ToolAdvisory내시경.Location = New System.Drawing.Point(2, 62)
        Me.ToolAdvisory내시경.Name = "ToolAdvisory내시경"
        Me.ToolAdvisory내시경.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory내시경.NoTextBorderWidth = 3
        Me.ToolAdvisory내시경.Size = New System.Drawing.Size(242, 434)
        Me.ToolAdvisory내시경.TabIndex = 19
        Me.ToolAdvisory내시경.Value = ""
        '
        'ToolPanJeungGubun내시경
        '
        Me.ToolPanJeungGubun내시경.AllEnabled = True
        Me.ToolPanJeungGubun내시경.AllVisible = True
        Me.ToolPanJeungGubun내시경.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ToolPanJeungGubun내시경.Appearance.Options.UseBackColor = True
        Me.ToolPanJeungGubun내시경.CmbEnabled1 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled2 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled3 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled4 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled5 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled6 = True
        Me.ToolPanJeungGubun내시경.CmbEnabled7 = True
        Me.ToolPanJeungGubun내시경.CmbEnableds = True
        Me.ToolPanJeungGubun내시경.CmbValue1 = ""
        Me.ToolPanJeungGubun내시경.CmbValue2 = ""
        Me.ToolPanJeungGubun내시경.CmbValue3 = ""
        Me.ToolPanJeungGubun내시경.CmbValue4 = ""
        Me.ToolPanJeungGubun내시경.CmbValue5 = ""
        Me.ToolPanJeungGubun내시경.CmbValue6 = ""
        Me.ToolPanJeungGubun내시경.CmbValue7 = ""
        Me.ToolPanJeungGubun내시경.CmbVisible1 = True
        Me.ToolPanJeungGubun내시경.CmbVisible2 = False
        Me.ToolPanJeungGubun내시경.CmbVisible3 = False
        Me.ToolPanJeungGubun내시경.CmbVisible4 = False
        Me.ToolPanJeungGubun내시경.CmbVisible5 = False
        Me.ToolPanJeungGubun내시경.CmbVisible6 = False
        Me.ToolPanJeungGubun내시경.CmbVisible7 = False
        Me.ToolPanJeungGubun내시경.CustomSize = New System.Drawing.Size(80, 30)
        Me.ToolPanJeungGubun내시경.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPanJeungGubun내시경.HeaderVaule = "판정구분"
        Me.ToolPanJeungGubun내시경.HeaderVisible = True
        Items_Collection1.Data = Nothing
        Items_Collection1.ItemName = "이상소견없음 또는 위염"
        Items_Collection1.Score = 0
        Items_Collection1.Text = "1. 이상소견없음 또는 위염"
        Items_Collection1.Value = "1"
        Items_Collection2.Data = Nothing
        Items_Collection2.ItemName = "양성질환"
        Items_Collection2.Score = 0
        Items_Collection2.Text = "2. 양성질환"
        Items_Collection2.Value = "2"
        Items_Collection3.Data = Nothing
        Items_Collection3.ItemName = "위암 의심"
        Items_Collection3.Score = 0
        Items_Collection3.Text = "3. 위암의심"
        Items_Collection3.Value = "3"
        Items_Collection4.Data = Nothing
        Items_Collection4.ItemName = "위암"
        Items_Collection4.Score = 0
        Items_Collection4.Text = "4. 위암"
        Items_Collection4.Value = "4"
        Items_Collection5.Data = Nothing
        Items_Collection5.ItemName = "기타"
        Items_Collection5.Score = 0
        Items_Collection5.Text = "5. 기타"
        Items_Collection5.Value = "5"
        Me.ToolPanJeungGubun내시경.Items1.Add(Items_Collection1)
        Me.ToolPanJeungGubun내시경.Items1.Add(Items_Collection2)
        Me.ToolPanJeungGubun내시경.Items1.Add(Items_Collection3)
        Me.ToolPanJeungGubun내시경.Items1.Add(Items_Collection4)
        Me.ToolPanJeungGubun내시경.Items1.Add(Items_Collection5)
        Me.ToolPanJeungGubun내시경.LbLineVisible = False
        Me.ToolPanJeungGubun내시경.LbText1 = "체중감소("
        Me.ToolPanJeungGubun내시경.LbText2 = ")Kg"
        Me.ToolPanJeungGubun내시경.LbTextEnabled = True
        Me.ToolPanJeungGubun내시경.LbTextVisible = False
        Me.ToolPanJeungGubun내시경.LbUnitEnabled = True
        Me.ToolPanJeungGubun내시경.LbUnitVisible = False
        Me.ToolPanJeungGubun내시경.LbValue = "text"
        Me.ToolPanJeungGubun내시경.Location = New System.Drawing.Point(2, 2)
        Me.ToolPanJeungGubun내시경.Mask1 = Nothing
        Me.ToolPanJeungGubun내시경.Mask2 = Nothing
        Me.ToolPanJeungGubun내시경.Name = "ToolPanJeungGubun내시경"
        Me.ToolPanJeungGubun내시경.Size = New System.Drawing.Size(242, 60)
        Me.ToolPanJeungGubun내시경.TabIndex = 18
        Me.ToolPanJeungGubun내시경.TextEnabled = False
        Me.ToolPanJeungGubun내시경.TextUint = ""
        Me.ToolPanJeungGubun내시경.TextunitEnabled = True
        Me.ToolPanJeungGubun내시경.TextUnitOptions = False
        Me.ToolPanJeungGubun내시경.TextUnitStretched = True
        Me.ToolPanJeungGubun내시경.TextUnitVisible = False
        Me.ToolPanJeungGubun내시경.TextValueOptions = True
        Me.ToolPanJeungGubun내시경.TextVisible = True
        Me.ToolPanJeungGubun내시경.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ToolClaim내시경)
        Me.PanelControl2.Controls.Add(Me.Tool관찰소견내시경기타)
        Me.PanelControl2.Controls.Add(Me.Tool관찰소견내시경3)
        Me.PanelControl2.Controls.Add(Me.Tool관찰소견내시경2)
        Me.PanelControl2.Controls.Add(Me.Tool관찰소견내시경1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(2, 108)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(553, 498)
        Me.PanelControl2.TabIndex = 12
        '
        'ToolClaim내시경
        '
        Me.ToolClaim내시경.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolClaim내시경.Location = New System.Drawing.Point(2, 458)
        Me.ToolClaim내시경.Name = "ToolClaim내시경"
        Me.ToolClaim내시경.Size = New System.Drawing.Size(549, 38)
        Me.ToolClaim내시경.TabIndex = 21
        Me.ToolClaim내시경.TabStop = False
        '
        'Tool관찰소견내시경기타
        '
        Me.Tool관찰소견내시경기타.BodyVisible1 = False
        Me.Tool관찰소견내시경기타.BodyVisible2 = True
        Me.Tool관찰소견내시경기타.BodyVisible3 = True
        Me.Tool관찰소견내시경기타.BodyVisible4 = True
        Me.Tool관찰소견내시경기타.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견내시경기타.CheckBoxText1 = "1. 식도/위정맥류"
        Me.Tool관찰소견내시경기타.CheckBoxText10 = "10"
        Me.Tool관찰소견내시경기타.CheckBoxText2 = "2. 식도염"
        Me.Tool관찰소견내시경기타.CheckBoxText3 = "3. 식도점막하종양"
        Me.Tool관찰소견내시경기타.CheckBoxText4 = "4. 식도암"
        Me.Tool관찰소견내시경기타.CheckBoxText5 = ""
        Me.Tool관찰소견내시경기타.CheckBoxText6 = "5. 십이지장궤양"
        Me.Tool관찰소견내시경기타.CheckBoxText7 = "6. 십이지장악성종양"
        Me.Tool관찰소견내시경기타.CheckBoxText8 = "7. 십이지장점막하종양"
        Me.Tool관찰소견내시경기타.CheckBoxText9 = ""
        Me.Tool관찰소견내시경기타.CheckEnabled1 = False
        Me.Tool관찰소견내시경기타.CheckEnabled10 = False
        Me.Tool관찰소견내시경기타.CheckEnabled2 = False
        Me.Tool관찰소견내시경기타.CheckEnabled3 = False
        Me.Tool관찰소견내시경기타.CheckEnabled4 = False
        Me.Tool관찰소견내시경기타.CheckEnabled5 = False
        Me.Tool관찰소견내시경기타.CheckEnabled6 = False
        Me.Tool관찰소견내시경기타.CheckEnabled7 = False
        Me.Tool관찰소견내시경기타.CheckEnabled8 = False
        Me.Tool관찰소견내시경기타.CheckEnabled9 = False
        Me.Tool관찰소견내시경기타.CheckEnabledKita = False
        Me.Tool관찰소견내시경기타.CheckEnableds = False
        Me.Tool관찰소견내시경기타.CheckValue1 = "0"
        Me.Tool관찰소견내시경기타.CheckValue10 = "0"
        Me.Tool관찰소견내시경기타.CheckValue2 = "0"
        Me.Tool관찰소견내시경기타.CheckValue3 = "0"
        Me.Tool관찰소견내시경기타.CheckValue4 = "0"
        Me.Tool관찰소견내시경기타.CheckValue5 = "0"
        Me.Tool관찰소견내시경기타.CheckValue6 = "0"
        Me.Tool관찰소견내시경기타.CheckValue7 = "0"
        Me.Tool관찰소견내시경기타.CheckValue8 = "0"
        Me.Tool관찰소견내시경기타.CheckValue9 = "0"
        Me.Tool관찰소견내시경기타.CheckValueKita = "0"
        Me.Tool관찰소견내시경기타.CheckVisible1 = True
        Me.Tool관찰소견내시경기타.CheckVisible10 = False
        Me.Tool관찰소견내시경기타.CheckVisible2 = True
        Me.Tool관찰소견내시경기타.CheckVisible3 = True
        Me.Tool관찰소견내시경기타.CheckVisible4 = True
        Me.Tool관찰소견내시경기타.CheckVisible5 = False
        Me.Tool관찰소견내시경기타.CheckVisible6 = True
        Me.Tool관찰소견내시경기타.CheckVisible7 = True
        Me.Tool관찰소견내시경기타.CheckVisible8 = True
        Me.Tool관찰소견내시경기타.CheckVisible9 = False
        Me.Tool관찰소견내시경기타.CheckVisibleKita = True
        Me.Tool관찰소견내시경기타.CmbValue = ""
        Me.Tool관찰소견내시경기타.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견내시경기타.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견내시경기타.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견내시경기타.HeaderVaule = "9. 기타"
        Me.Tool관찰소견내시경기타.Location = New System.Drawing.Point(2, 344)
        Me.Tool관찰소견내시경기타.Name = "Tool관찰소견내시경기타"
        Me.Tool관찰소견내시경기타.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견내시경기타.TabIndex = 16
        Me.Tool관찰소견내시경기타.TabStop = False
        Me.Tool관찰소견내시경기타.TextBoxKita = ""
        Me.Tool관찰소견내시경기타.TextEnabled = False
        Me.Tool관찰소견내시경기타.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견내시경3
        '
        Me.Tool관찰소견내시경3.BodyVisible1 = True
        Me.Tool관찰소견내시경3.BodyVisible2 = True
        Me.Tool관찰소견내시경3.BodyVisible3 = True
        Me.Tool관찰소견내시경3.BodyVisible4 = False
        Me.Tool관찰소견내시경3.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견내시경3.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견내시경3.CheckBoxText10 = "10"
        Me.Tool관찰소견내시경3.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견내시경3.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견내시경3.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견내시경3.CheckBoxText5 = "-"
        Me.Tool관찰소견내시경3.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견내시경3.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견내시경3.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견내시경3.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견내시경3.CheckEnabled1 = False
        Me.Tool관찰소견내시경3.CheckEnabled10 = False
        Me.Tool관찰소견내시경3.CheckEnabled2 = False
        Me.Tool관찰소견내시경3.CheckEnabled3 = False
        Me.Tool관찰소견내시경3.CheckEnabled4 = False
        Me.Tool관찰소견내시경3.CheckEnabled5 = False
        Me.Tool관찰소견내시경3.CheckEnabled6 = False
        Me.Tool관찰소견내시경3.CheckEnabled7 = False
        Me.Tool관찰소견내시경3.CheckEnabled8 = False
        Me.Tool관찰소견내시경3.CheckEnabled9 = False
        Me.Tool관찰소견내시경3.CheckEnabledKita = False
        Me.Tool관찰소견내시경3.CheckEnableds = False
        Me.Tool관찰소견내시경3.CheckValue1 = "0"
        Me.Tool관찰소견내시경3.CheckValue10 = "0"
        Me.Tool관찰소견내시경3.CheckValue2 = "0"
        Me.Tool관찰소견내시경3.CheckValue3 = "0"
        Me.Tool관찰소견내시경3.CheckValue4 = "0"
        Me.Tool관찰소견내시경3.CheckValue5 = "0"
        Me.Tool관찰소견내시경3.CheckValue6 = "0"
        Me.Tool관찰소견내시경3.CheckValue7 = "0"
        Me.Tool관찰소견내시경3.CheckValue8 = "0"
        Me.Tool관찰소견내시경3.CheckValue9 = "0"
        Me.Tool관찰소견내시경3.CheckValueKita = "0"
        Me.Tool관찰소견내시경3.CheckVisible1 = True
        Me.Tool관찰소견내시경3.CheckVisible10 = False
        Me.Tool관찰소견내시경3.CheckVisible2 = True
        Me.Tool관찰소견내시경3.CheckVisible3 = True
        Me.Tool관찰소견내시경3.CheckVisible4 = True
        Me.Tool관찰소견내시경3.CheckVisible5 = False
        Me.Tool관찰소견내시경3.CheckVisible6 = True
        Me.Tool관찰소견내시경3.CheckVisible7 = True
        Me.Tool관찰소견내시경3.CheckVisible8 = True
        Me.Tool관찰소견내시경3.CheckVisible9 = True
        Me.Tool관찰소견내시경3.CheckVisibleKita = True
        Me.Tool관찰소견내시경3.CmbValue = ""
        Me.Tool관찰소견내시경3.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견내시경3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견내시경3.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견내시경3.HeaderVaule = "관찰소견3"
        Items_Collection17.Data = Nothing
        Items_Collection17.ItemName = "이상소견없음"
        Items_Collection17.Score = 0
        Items_Collection17.Text = "1. 이상소견없음"
        Items_Collection17.Value = "1"
        Items_Collection18.Data = Nothing
        Items_Collection18.ItemName = "위염"
        Items_Collection18.Score = 0
        Items_Collection18.Text = "21. 위염"
        Items_Collection18.Value = "21"
        Items_Collection19.Data = Nothing
        Items_Collection19.ItemName = "위축성위염"
        Items_Collection19.Score = 0
        Items_Collection19.Text = "22. 위축성위염"
        Items_Collection19.Value = "22"
        Items_Collection20.Data = Nothing
        Items_Collection20.ItemName = "장상피화생"
        Items_Collection20.Score = 0
        Items_Collection20.Text = "23. 장상피화생"
        Items_Collection20.Value = "23"
        Items_Collection23.Data = Nothing
        Items_Collection23.ItemName = "위암의심"
        Items_Collection23.Score = 0
        Items_Collection23.Text = "3. 위암의심"
        Items_Collection23.Value = "3"
        Items_Collection21.Data = Nothing
        Items_Collection21.ItemName = "조기위암"
        Items_Collection21.Score = 0
        Items_Collection21.Text = "4. 조기위암"
        Items_Collection21.Value = "4"
        Items_Collection22.Data = Nothing
        Items_Collection22.ItemName = "진행위암"
        Items_Collection22.Score = 0
        Items_Collection22.Text = "5. 진행위암"
        Items_Collection22.Value = "5"
        Items_Collection24.Data = Nothing
        Items_Collection24.ItemName = "양성위궤양"
        Items_Collection24.Score = 0
        Items_Collection24.Text = "6. 양성위궤양"
        Items_Collection24.Value = "6"
        Items_Collection25.Data = Nothing
        Items_Collection25.ItemName = "위용종"
        Items_Collection25.Score = 0
        Items_Collection25.Text = "71. 위용종"
        Items_Collection25.Value = "7"
        Items_Collection26.Data = Nothing
        Items_Collection26.ItemName = "위선종"
        Items_Collection26.Score = 0
        Items_Collection26.Text = "72. 위선종"
        Items_Collection26.Value = "72"
        Items_Collection27.Data = Nothing
        Items_Collection27.ItemName = "위점막하종양"
        Items_Collection27.Score = 0
        Items_Collection27.Text = "8. 위점막하종양"
        Items_Collection27.Value = "8"
        Items_Collection28.Data = Nothing
        Items_Collection28.ItemName = "기타"
        Items_Collection28.Score = 0
        Items_Collection28.Text = "9. 기타"
        Items_Collection28.Value = "9"
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection17)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection18)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection19)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection20)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection23)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection21)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection22)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection24)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection25)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection26)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection27)
        Me.Tool관찰소견내시경3.Items.Add(Items_Collection28)
        Me.Tool관찰소견내시경3.Location = New System.Drawing.Point(2, 230)
        Me.Tool관찰소견내시경3.Name = "Tool관찰소견내시경3"
        Me.Tool관찰소견내시경3.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견내시경3.TabIndex = 15
        Me.Tool관찰소견내시경3.TextBoxKita = ""
        Me.Tool관찰소견내시경3.TextEnabled = True
        Me.Tool관찰소견내시경3.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견내시경2
        '
        Me.Tool관찰소견내시경2.BodyVisible1 = True
        Me.Tool관찰소견내시경2.BodyVisible2 = True
        Me.Tool관찰소견내시경2.BodyVisible3 = True
        Me.Tool관찰소견내시경2.BodyVisible4 = False
        Me.Tool관찰소견내시경2.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견내시경2.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견내시경2.CheckBoxText10 = "10"
        Me.Tool관찰소견내시경2.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견내시경2.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견내시경2.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견내시경2.CheckBoxText5 = "-"
        Me.Tool관찰소견내시경2.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견내시경2.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견내시경2.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견내시경2.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견내시경2.CheckEnabled1 = False
        Me.Tool관찰소견내시경2.CheckEnabled10 = False
        Me.Tool관찰소견내시경2.CheckEnabled2 = False
        Me.Tool관찰소견내시경2.CheckEnabled3 = False
        Me.Tool관찰소견내시경2.CheckEnabled4 = False
        Me.Tool관찰소견내시경2.CheckEnabled5 = False
        Me.Tool관찰소견내시경2.CheckEnabled6 = False
        Me.Tool관찰소견내시경2.CheckEnabled7 = False
        Me.Tool관찰소견내시경2.CheckEnabled8 = False
        Me.Tool관찰소견내시경2.CheckEnabled9 = False
        Me.Tool관찰소견내시경2.CheckEnabledKita = False
        Me.Tool관찰소견내시경2.CheckEnableds = False
        Me.Tool관찰소견내시경2.CheckValue1 = "0"
        Me.Tool관찰소견내시경2.CheckValue10 = "0"
        Me.Tool관찰소견내시경2.CheckValue2 = "0"
        Me.Tool관찰소견내시경2.CheckValue3 = "0"
        Me.Tool관찰소견내시경2.CheckValue4 = "0"
        Me.Tool관찰소견내시경2.CheckValue5 = "0"
        Me.Tool관찰소견내시경2.CheckValue6 = "0"
        Me.Tool관찰소견내시경2.CheckValue7 = "0"
        Me.Tool관찰소견내시경2.CheckValue8 = "0"
        Me.Tool관찰소견내시경2.CheckValue9 = "0"
        Me.Tool관찰소견내시경2.CheckValueKita = "0"
        Me.Tool관찰소견내시경2.CheckVisible1 = True
        Me.Tool관찰소견내시경2.CheckVisible10 = False
        Me.Tool관찰소견내시경2.CheckVisible2 = True
        Me.Tool관찰소견내시경2.CheckVisible3 = True
        Me.Tool관찰소견내시경2.CheckVisible4 = True
        Me.Tool관찰소견내시경2.CheckVisible5 = False
        Me.Tool관찰소견내시경2.CheckVisible6 = True
        Me.Tool관찰소견내시경2.CheckVisible7 = True
        Me.Tool관찰소견내시경2.CheckVisible8 = True
        Me.Tool관찰소견내시경2.CheckVisible9 = True
        Me.Tool관찰소견내시경2.CheckVisibleKita = True
        Me.Tool관찰소견내시경2.CmbValue = ""
        Me.Tool관찰소견내시경2.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견내시경2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견내시경2.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견내시경2.HeaderVaule = "관찰소견2"
        Items_Collection29.Data = Nothing
        Items_Collection29.ItemName = "이상소견없음"
        Items_Collection29.Score = 0
        Items_Collection29.Text = "1. 이상소견없음"
        Items_Collection29.Value = "1"
        Items_Collection30.Data = Nothing
        Items_Collection30.ItemName = "위염"
        Items_Collection30.Score = 0
        Items_Collection30.Text = "21. 위염"
        Items_Collection30.Value = "21"
        Items_Collection31.Data = Nothing
        Items_Collection31.ItemName = "위축성위염"
        Items_Collection31.Score = 0
        Items_Collection31.Text = "22. 위축성위염"
        Items_Collection31.Value = "22"
        Items_Collection32.Data = Nothing
        Items_Collection32.ItemName = "장상피화생"
        Items_Collection32.Score = 0
        Items_Collection32.Text = "23. 장상피화생"
        Items_Collection32.Value = "23"
        Items_Collection33.Data = Nothing
        Items_Collection33.ItemName = "위암의심"
        Items_Collection33.Score = 0
        Items_Collection33.Text = "3. 위암의심"
        Items_Collection33.Value = "3"
        Items_Collection34.Data = Nothing
        Items_Collection34.ItemName = "조기위암"
        Items_Collection34.Score = 0
        Items_Collection34.Text = "4. 조기위암"
        Items_Collection34.Value = "4"
        Items_Collection35.Data = Nothing
        Items_Collection35.ItemName = "진행위암"
        Items_Collection35.Score = 0
        Items_Collection35.Text = "5. 진행위암"
        Items_Collection35.Value = "5"
        Items_Collection36.Data = Nothing
        Items_Collection36.ItemName = "양성위궤양"
        Items_Collection36.Score = 0
        Items_Collection36.Text = "6. 양성위궤양"
        Items_Collection36.Value = "6"
        Items_Collection37.Data = Nothing
        Items_Collection37.ItemName = "위용종"
        Items_Collection37.Score = 0
        Items_Collection37.Text = "71. 위용종"
        Items_Collection37.Value = "7"
        Items_Collection38.Data = Nothing
        Items_Collection38.ItemName = "위선종"
        Items_Collection38.Score = 0
        Items_Collection38.Text = "72. 위선종"
        Items_Collection38.Value = "72"
        Items_Collection39.Data = Nothing
        Items_Collection39.ItemName = "위점막하종양"
        Items_Collection39.Score = 0
        Items_Collection39.Text = "8. 위점막하종양"
        Items_Collection39.Value = "8"
        Items_Collection40.Data = Nothing
        Items_Collection40.ItemName = "기타"
        Items_Collection40.Score = 0
        Items_Collection40.Text = "9. 기타"
        Items_Collection40.Value = "9"
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection29)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection30)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection31)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection32)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection33)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection34)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection35)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection36)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection37)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection38)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection39)
        Me.Tool관찰소견내시경2.Items.Add(Items_Collection40)
        Me.Tool관찰소견내시경2.Location = New System.Drawing.Point(2, 116)
        Me.Tool관찰소견내시경2.Name = "Tool관찰소견내시경2"
        Me.Tool관찰소견내시경2.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견내시경2.TabIndex = 14
        Me.Tool관찰소견내시경2.TextBoxKita = ""
        Me.Tool관찰소견내시경2.TextEnabled = True
        Me.Tool관찰소견내시경2.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견내시경1
        '
        Me.Tool관찰소견내시경1.BodyVisible1 = True
        Me.Tool관찰소견내시경1.BodyVisible2 = True
        Me.Tool관찰소견내시경1.BodyVisible3 = True
        Me.Tool관찰소견내시경1.BodyVisible4 = False
        Me.Tool관찰소견내시경1.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견내시경1.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견내시경1.CheckBoxText10 = "10"
        Me.Tool관찰소견내시경1.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견내시경1.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견내시경1.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견내시경1.CheckBoxText5 = "-"
        Me.Tool관찰소견내시경1.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견내시경1.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견내시경1.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견내시경1.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견내시경1.CheckEnabled1 = False
        Me.Tool관찰소견내시경1.CheckEnabled10 = False
        Me.Tool관찰소견내시경1.CheckEnabled2 = False
        Me.Tool관찰소견내시경1.CheckEnabled3 = False
        Me.Tool관찰소견내시경1.CheckEnabled4 = False
        Me.Tool관찰소견내시경1.CheckEnabled5 = False
        Me.Tool관찰소견내시경1.CheckEnabled6 = False
        Me.Tool관찰소견내시경1.CheckEnabled7 = False
        Me.Tool관찰소견내시경1.CheckEnabled8 = False
        Me.Tool관찰소견내시경1.CheckEnabled9 = False
        Me.Tool관찰소견내시경1.CheckEnabledKita = False
        Me.Tool관찰소견내시경1.CheckEnableds = False
        Me.Tool관찰소견내시경1.CheckValue1 = "0"
        Me.Tool관찰소견내시경1.CheckValue10 = "0"
        Me.Tool관찰소견내시경1.CheckValue2 = "0"
        Me.Tool관찰소견내시경1.CheckValue3 = "0"
        Me.Tool관찰소견내시경1.CheckValue4 = "0"
        Me.Tool관찰소견내시경1.CheckValue5 = "0"
        Me.Tool관찰소견내시경1.CheckValue6 = "0"
        Me.Tool관찰소견내시경1.CheckValue7 = "0"
        Me.Tool관찰소견내시경1.CheckValue8 = "0"
        Me.Tool관찰소견내시경1.CheckValue9 = "0"
        Me.Tool관찰소견내시경1.CheckValueKita = "0"
        Me.Tool관찰소견내시경1.CheckVisible1 = True
        Me.Tool관찰소견내시경1.CheckVisible10 = False
        Me.Tool관찰소견내시경1.CheckVisible2 = True
        Me.Tool관찰소견내시경1.CheckVisible3 = True
        Me.Tool관찰소견내시경1.CheckVisible4 = True
        Me.Tool관찰소견내시경1.CheckVisible5 = False
        Me.Tool관찰소견내시경1.CheckVisible6 = True
        Me.Tool관찰소견내시경1.CheckVisible7 = True
        Me.Tool관찰소견내시경1.CheckVisible8 = True
        Me.Tool관찰소견내시경1.CheckVisible9 = True
        Me.Tool관찰소견내시경1.CheckVisibleKita = True
        Me.Tool관찰소견내시경1.CmbValue = ""
        Me.Tool관찰소견내시경1.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견내시경1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견내시경1.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견내시경1.HeaderVaule = "관찰소견1"
        Items_Collection41.Data = Nothing
        Items_Collection41.ItemName = "이상소견없음"
        Items_Collection41.Score = 0
        Items_Collection41.Text = "1. 이상소견없음"
        Items_Collection41.Value = "1"
        Items_Collection42.Data = Nothing
        Items_Collection42.ItemName = "위염"
        Items_Collection42.Score = 0
        Items_Collection42.Text = "21. 위염"
        Items_Collection42.Value = "21"
        Items_Collection43.Data = Nothing
        Items_Collection43.ItemName = "위축성위염"
        Items_Collection43.Score = 0
        Items_Collection43.Text = "22. 위축성위염"
        Items_Collection43.Value = "22"
        Items_Collection44.Data = Nothing
        Items_Collection44.ItemName = "장상피화생"
        Items_Collection44.Score = 0
        Items_Collection44.Text = "23. 장상피화생"
        Items_Collection44.Value = "23"
        Items_Collection45.Data = Nothing
        Items_Collection45.ItemName = "위암의심"
        Items_Collection45.Score = 0
        Items_Collection45.Text = "3. 위암의심"
        Items_Collection45.Value = "3"
        Items_Collection46.Data = Nothing
        Items_Collection46.ItemName = "조기위암"
        Items_Collection46.Score = 0
        Items_Collection46.Text = "4. 조기위암"
        Items_Collection46.Value = "4"
        Items_Collection47.Data = Nothing
        Items_Collection47.ItemName = "진행위암"
        Items_Collection47.Score = 0
        Items_Collection47.Text = "5. 진행위암"
        Items_Collection47.Value = "5"
        Items_Collection48.Data = Nothing
        Items_Collection48.ItemName = "양성위궤양"
        Items_Collection48.Score = 0
        Items_Collection48.Text = "6. 양성위궤양"
        Items_Collection48.Value = "6"
        Items_Collection49.Data = Nothing
        Items_Collection49.ItemName = "위용종"
        Items_Collection49.Score = 0
        Items_Collection49.Text = "71. 위용종"
        Items_Collection49.Value = "7"
        Items_Collection50.Data = Nothing
        Items_Collection50.ItemName = "위선종"
        Items_Collection50.Score = 0
        Items_Collection50.Text = "72. 위선종"
        Items_Collection50.Value = "72"
        Items_Collection51.Data = Nothing
        Items_Collection51.ItemName = "위점막하종양"
        Items_Collection51.Score = 0
        Items_Collection51.Text = "8. 위점막하종양"
        Items_Collection51.Value = "8"
        Items_Collection52.Data = Nothing
        Items_Collection52.ItemName = "기타"
        Items_Collection52.Score = 0
        Items_Collection52.Text = "9. 기타"
        Items_Collection52.Value = "9"
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection41)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection42)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection43)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection44)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection45)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection46)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection47)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection48)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection49)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection50)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection51)
        Me.Tool관찰소견내시경1.Items.Add(Items_Collection52)
        Me.Tool관찰소견내시경1.Location = New System.Drawing.Point(2, 2)
        Me.Tool관찰소견내시경1.Name = "Tool관찰소견내시경1"
        Me.Tool관찰소견내시경1.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견내시경1.TabIndex = 13
        Me.Tool관찰소견내시경1.TextBoxKita = ""
        Me.Tool관찰소견내시경1.TextEnabled = True
        Me.Tool관찰소견내시경1.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.StackPanel3)
        Me.PanelControl1.Controls.Add(Me.StackPanel2)
        Me.PanelControl1.Controls.Add(Me.StackPanel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(799, 106)
        Me.PanelControl1.TabIndex = 2
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool장애인내시경)
        Me.StackPanel3.Controls.Add(Me.Tool병리의사내시경)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(2, 70)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel3.TabIndex = 9
        '
        'Tool장애인내시경
        '
        Me.Tool장애인내시경.AllEnabled = True
        Me.Tool장애인내시경.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tool장애인내시경.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.Tool장애인내시경.Appearance.Options.UseBackColor = True
        Me.Tool장애인내시경.Appearance.Options.UseForeColor = True
        Me.Tool장애인내시경.CmbEnabled = True
        Me.Tool장애인내시경.CmbNumerValue = ""
        Me.Tool장애인내시경.CmbStopKey = True
        Me.Tool장애인내시경.CmbValue = ""
        Me.Tool장애인내시경.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.Tool장애인내시경.CustomSize = New System.Drawing.Size(154, 23)
        Items_Collection53.Data = Nothing
        Items_Collection53.ItemName = "미해당"
        Items_Collection53.Score = 0
        Items_Collection53.Text = "0. 미해당"
        Items_Collection53.Value = "0"
        Items_Collection54.Data = Nothing
        Items_Collection54.ItemName = "해당"
        Items_Collection54.Score = 0
        Items_Collection54.Text = "1. 해당"
        Items_Collection54.Value = "1"
        Me.Tool장애인내시경.Items.Add(Items_Collection53)
        Me.Tool장애인내시경.Items.Add(Items_Collection54)
        Me.Tool장애인내시경.LbText = "장애인 안전편의관리"
        Me.Tool장애인내시경.Location = New System.Drawing.Point(3, -1)
        Me.Tool장애인내시경.Margin = New System.Windows.Forms.Padding(3, 3, 105, 3)
        Me.Tool장애인내시경.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.Tool장애인내시경.Name = "Tool장애인내시경"
        Me.Tool장애인내시경.Size = New System.Drawing.Size(324, 36)
        Me.Tool장애인내시경.TabIndex = 10
        Me.Tool장애인내시경.TextEnabled = True
        Me.Tool장애인내시경.TextSize = New System.Drawing.Size(100, 28)
        Me.Tool장애인내시경.TextVaule = ""
        Me.Tool장애인내시경.TextVisible = False
        Me.Tool장애인내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool병리의사내시경
        '
        Me.Tool병리의사내시경.DoctorEnabled = True
        Me.Tool병리의사내시경.DoctorJumin = ""
        Me.Tool병리의사내시경.DoctorName = ""
        Me.Tool병리의사내시경.DoctorNumber = ""
        Me.Tool병리의사내시경.HeaderSize = New System.Drawing.Size(105, 36)
        Me.Tool병리의사내시경.HeaderVaule = "병리진단의사"
        Me.Tool병리의사내시경.IsStopKey = True
        Me.Tool병리의사내시경.Location = New System.Drawing.Point(435, 1)
        Me.Tool병리의사내시경.Name = "Tool병리의사내시경"
        Me.Tool병리의사내시경.Size = New System.Drawing.Size(360, 32)
        Me.Tool병리의사내시경.TabIndex = 11
        Me.Tool병리의사내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Tool조직검사내시경)
        Me.StackPanel2.Controls.Add(Me.Tool판정일자내시경)
        Me.StackPanel2.Controls.Add(Me.ToolPDoctors내시경)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(2, 36)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel2.TabIndex = 5
        '
        'Tool조직검사내시경
        '
        Me.Tool조직검사내시경.CmbValue = ""
        Me.Tool조직검사내시경.ComboBoxEbabled = True
        Me.Tool조직검사내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool조직검사내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool조직검사내시경.HeaderValue = "조직검사"
        Items_Collection55.Data = Nothing
        Items_Collection55.ItemName = "시행"
        Items_Collection55.Score = 0
        Items_Collection55.Text = "1. 시행"
        Items_Collection55.Value = "1"
        Items_Collection56.Data = Nothing
        Items_Collection56.ItemName = "미시행"
        Items_Collection56.Score = 0
        Items_Collection56.Text = "2. 미시행"
        Items_Collection56.Value = "2"
        Me.Tool조직검사내시경.Items.Add(Items_Collection55)
        Me.Tool조직검사내시경.Items.Add(Items_Collection56)
        Me.Tool조직검사내시경.Location = New System.Drawing.Point(3, 1)
        Me.Tool조직검사내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool조직검사내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool조직검사내시경.Name = "Tool조직검사내시경"
        Me.Tool조직검사내시경.Size = New System.Drawing.Size(217, 32)
        Me.Tool조직검사내시경.TabIndex = 6
        Me.Tool조직검사내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정일자내시경
        '
        Me.Tool판정일자내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정일자내시경.HeaderValue = "판정일자"
        Me.Tool판정일자내시경.Location = New System.Drawing.Point(226, 1)
        Me.Tool판정일자내시경.Name = "Tool판정일자내시경"
        Me.Tool판정일자내시경.Size = New System.Drawing.Size(217, 32)
        Me.Tool판정일자내시경.TabIndex = 7
        Me.Tool판정일자내시경.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자내시경.YmdValue = ""
        '
        'ToolPDoctors내시경
        '
        Me.ToolPDoctors내시경.DoctorEnabled = True
        Me.ToolPDoctors내시경.DoctorJumin = ""
        Me.ToolPDoctors내시경.DoctorName = ""
        Me.ToolPDoctors내시경.DoctorNumber = ""
        Me.ToolPDoctors내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolPDoctors내시경.HeaderVaule = "판정의사"
        Me.ToolPDoctors내시경.IsStopKey = False
        Me.ToolPDoctors내시경.Location = New System.Drawing.Point(449, 1)
        Me.ToolPDoctors내시경.Name = "ToolPDoctors내시경"
        Me.ToolPDoctors내시경.Size = New System.Drawing.Size(360, 32)
        Me.ToolPDoctors내시경.TabIndex = 8
        Me.ToolPDoctors내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool검진장소내시경)
        Me.StackPanel1.Controls.Add(Me.Tool검진일자내시경)
        Me.StackPanel1.Controls.Add(Me.ToolDoctors내시경)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel1.TabIndex = 1
        '
        'Tool검진장소내시경
        '
        Me.Tool검진장소내시경.CmbValue = ""
        Me.Tool검진장소내시경.ComboBoxEbabled = True
        Me.Tool검진장소내시경.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소내시경.HeaderValue = "검진장소"
        Items_Collection57.Data = Nothing
        Items_Collection57.ItemName = "내원"
        Items_Collection57.Score = 0
        Items_Collection57.Text = "2. 내원"
        Items_Collection57.Value = "2"
        Me.Tool검진장소내시경.Items.Add(Items_Collection57)
        Me.Tool검진장소내시경.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소내시경.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소내시경.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소내시경.Name = "Tool검진장소내시경"
        Me.Tool검진장소내시경.Size = New System.Drawing.Size(217, 32)
        Me.Tool검진장소내시경.TabIndex = 2
        Me.Tool검진장소내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자내시경
        '
        Me.Tool검진일자내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진일자내시경.HeaderValue = "검진일자"
        Me.Tool검진일자내시경.Location = New System.Drawing.Point(226, 1)
        Me.Tool검진일자내시경.Name = "Tool검진일자내시경"
        Me.Tool검진일자내시경.Size = New System.Drawing.Size(217, 32)
        Me.Tool검진일자내시경.TabIndex = 3
        Me.Tool검진일자내시경.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자내시경.YmdValue = ""
        '
        'ToolDoctors내시경
        '
        Me.ToolDoctors내시경.DoctorEnabled = True
        Me.ToolDoctors내시경.DoctorJumin = ""
        Me.ToolDoctors내시경.DoctorName = ""
        Me.ToolDoctors내시경.DoctorNumber = ""
        Me.ToolDoctors내시경.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolDoctors내시경.HeaderVaule = "검사의사"
        Me.ToolDoctors내시경.IsStopKey = False
        Me.ToolDoctors내시경.Location = New System.Drawing.Point(449, 1)
        Me.ToolDoctors내시경.Name = "ToolDoctors내시경"
        Me.ToolDoctors내시경.Size = New System.Drawing.Size(360, 32)
        Me.ToolDoctors내시경.TabIndex = 4
        Me.ToolDoctors내시경.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tab위장조영검사
        '
        Me.Tab위장조영검사.Caption = "TabNavigationPage2"
        Me.Tab위장조영검사.Controls.Add(Me.pnl위장조영검사)
        Me.Tab위장조영검사.Name = "Tab위장조영검사"
        Me.Tab위장조영검사.PageText = "위장조영검사"
        Me.Tab위장조영검사.Size = New System.Drawing.Size(803, 608)
        '
        'pnl위장조영검사
        '
        Me.pnl위장조영검사.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnl위장조영검사.Controls.Add(Me.PanelControl7)
        Me.pnl위장조영검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl위장조영검사.Location = New System.Drawing.Point(0, 0)
        Me.pnl위장조영검사.Name = "pnl위장조영검사"
        Me.pnl위장조영검사.Size = New System.Drawing.Size(803, 608)
        Me.pnl위장조영검사.TabIndex = 33
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.PanelControl6)
        Me.PanelControl7.Controls.Add(Me.PanelControl4)
        Me.PanelControl7.Controls.Add(Me.PanelControl5)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(803, 608)
        Me.PanelControl7.TabIndex = 1
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.ToolAdvisory조영)
        Me.PanelControl6.Controls.Add(Me.ToolPanjeungGubun조영)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(555, 108)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(246, 498)
        Me.PanelControl6.TabIndex = 39
        '
        'ToolAdvisory조영
        '
        Me.ToolAdvisory조영.CreateGubun = ""
        Me.ToolAdvisory조영.CreateKind = ""
        Me.ToolAdvisory조영.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolAdvisory조영.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory조영.GumjinGubun = "02"
        Me.ToolAdvisory조영.GumjinKind = "04"
        Me.ToolAdvisory조영.Header = "권고사항"
        Me.ToolAdvisory조영.IsKey = False
        Me.ToolAdvisory조영.Location = New System.Drawing.Point(2, 62)
        Me.ToolAdvisory조영.Name = "ToolAdvisory조영"
        Me.ToolAdvisory조영.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory조영.NoTextBorderWidth = 3
        Me.ToolAdvisory조영.Size = New System.Drawing.Size(242, 434)
        Me.ToolAdvisory조영.TabIndex = 41
        Me.ToolAdvisory조영.Value = ""
        '
        'ToolPanjeungGubun조영
        '
        Me.ToolPanjeungGubun조영.AllEnabled = True
        Me.ToolPanjeungGubun조영.AllVisible = True
        Me.ToolPanjeungGubun조영.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ToolPanjeungGubun조영.Appearance.Options.UseBackColor = True
        Me.ToolPanjeungGubun조영.CmbEnabled1 = True
        Me.ToolPanjeungGubun조영.CmbEnabled2 = True
        Me.ToolPanjeungGubun조영.CmbEnabled3 = True
        Me.ToolPanjeungGubun조영.CmbEnabled4 = True
        Me.ToolPanjeungGubun조영.CmbEnabled5 = True
        Me.ToolPanjeungGubun조영.CmbEnabled6 = True
        Me.ToolPanjeungGubun조영.CmbEnabled7 = True
        Me.ToolPanjeungGubun조영.CmbEnableds = True
        Me.ToolPanjeungGubun조영.CmbValue1 = ""
        Me.ToolPanjeungGubun조영.CmbValue2 = ""
        Me.ToolPanjeungGubun조영.CmbValue3 = ""
        Me.ToolPanjeungGubun조영.CmbValue4 = ""
        Me.ToolPanjeungGubun조영.CmbValue5 = ""
        Me.ToolPanjeungGubun조영.CmbValue6 = ""
        Me.ToolPanjeungGubun조영.CmbValue7 = ""
        Me.ToolPanjeungGubun조영.CmbVisible1 = True
        Me.ToolPanjeungGubun조영.CmbVisible2 = False
        Me.ToolPanjeungGubun조영.CmbVisible3 = False
        Me.ToolPanjeungGubun조영.CmbVisible4 = False
        Me.ToolPanjeungGubun조영.CmbVisible5 = False
        Me.ToolPanjeungGubun조영.CmbVisible6 = False
        Me.ToolPanjeungGubun조영.CmbVisible7 = False
        Me.ToolPanjeungGubun조영.CustomSize = New System.Drawing.Size(80, 30)
        Me.ToolPanjeungGubun조영.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPanjeungGubun조영.HeaderVaule = "판정구분"
        Me.ToolPanjeungGubun조영.HeaderVisible = True
        Items_Collection58.Data = Nothing
        Items_Collection58.ItemName = "이상소견없음 또는 위염"
        Items_Collection58.Score = 0
        Items_Collection58.Text = "1. 이상소견없음 또는 위염"
        Items_Collection58.Value = "1"
        Items_Collection59.Data = Nothing
        Items_Collection59.ItemName = "양성질환"
        Items_Collection59.Score = 0
        Items_Collection59.Text = "2. 양성질환"
        Items_Collection59.Value = "2"
        Items_Collection60.Data = Nothing
        Items_Collection60.ItemName = "위암의심"
        Items_Collection60.Score = 0
        Items_Collection60.Text = "3. 위암의심"
        Items_Collection60.Value = "3"
        Items_Collection61.Data = Nothing
        Items_Collection61.ItemName = "위암"
        Items_Collection61.Score = 0
        Items_Collection61.Text = "4. 위암"
        Items_Collection61.Value = "4"
        Items_Collection62.Data = Nothing
        Items_Collection62.ItemName = "기타"
        Items_Collection62.Score = 0
        Items_Collection62.Text = "5. 기타"
        Items_Collection62.Value = "5"
        Me.ToolPanjeungGubun조영.Items1.Add(Items_Collection58)
        Me.ToolPanjeungGubun조영.Items1.Add(Items_Collection59)
        Me.ToolPanjeungGubun조영.Items1.Add(Items_Collection60)
        Me.ToolPanjeungGubun조영.Items1.Add(Items_Collection61)
        Me.ToolPanjeungGubun조영.Items1.Add(Items_Collection62)
        Me.ToolPanjeungGubun조영.LbLineVisible = False
        Me.ToolPanjeungGubun조영.LbText1 = "체중감소("
        Me.ToolPanjeungGubun조영.LbText2 = ")Kg"
        Me.ToolPanjeungGubun조영.LbTextEnabled = True
        Me.ToolPanjeungGubun조영.LbTextVisible = False
        Me.ToolPanjeungGubun조영.LbUnitEnabled = True
        Me.ToolPanjeungGubun조영.LbUnitVisible = False
        Me.ToolPanjeungGubun조영.LbValue = "text"
        Me.ToolPanjeungGubun조영.Location = New System.Drawing.Point(2, 2)
        Me.ToolPanjeungGubun조영.Mask1 = Nothing
        Me.ToolPanjeungGubun조영.Mask2 = Nothing
        Me.ToolPanjeungGubun조영.Name = "ToolPanjeungGubun조영"
        Me.ToolPanjeungGubun조영.Size = New System.Drawing.Size(242, 60)
        Me.ToolPanjeungGubun조영.TabIndex = 40
        Me.ToolPanjeungGubun조영.TextEnabled = False
        Me.ToolPanjeungGubun조영.TextUint = ""
        Me.ToolPanjeungGubun조영.TextunitEnabled = True
        Me.ToolPanjeungGubun조영.TextUnitOptions = False
        Me.ToolPanjeungGubun조영.TextUnitStretched = True
        Me.ToolPanjeungGubun조영.TextUnitVisible = False
        Me.ToolPanjeungGubun조영.TextValueOptions = False
        Me.ToolPanjeungGubun조영.TextVisible = True
        Me.ToolPanjeungGubun조영.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.ToolClaim조영)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견조영기타)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견조영3)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견조영2)
        Me.PanelControl4.Controls.Add(Me.Tool관찰소견조영1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(2, 108)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(553, 498)
        Me.PanelControl4.TabIndex = 34
        '
        'ToolClaim조영
        '
        Me.ToolClaim조영.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolClaim조영.Location = New System.Drawing.Point(2, 458)
        Me.ToolClaim조영.Name = "ToolClaim조영"
        Me.ToolClaim조영.Size = New System.Drawing.Size(549, 38)
        Me.ToolClaim조영.TabIndex = 39
        Me.ToolClaim조영.TabStop = False
        '
        'Tool관찰소견조영기타
        '
        Me.Tool관찰소견조영기타.BodyVisible1 = False
        Me.Tool관찰소견조영기타.BodyVisible2 = True
        Me.Tool관찰소견조영기타.BodyVisible3 = True
        Me.Tool관찰소견조영기타.BodyVisible4 = True
        Me.Tool관찰소견조영기타.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견조영기타.CheckBoxText1 = "1. 식도/위정맥류"
        Me.Tool관찰소견조영기타.CheckBoxText10 = "10"
        Me.Tool관찰소견조영기타.CheckBoxText2 = "2. 식도염"
        Me.Tool관찰소견조영기타.CheckBoxText3 = "3. 식도점막하종양"
        Me.Tool관찰소견조영기타.CheckBoxText4 = "4. 식도암"
        Me.Tool관찰소견조영기타.CheckBoxText5 = ""
        Me.Tool관찰소견조영기타.CheckBoxText6 = "5. 십이지장궤양"
        Me.Tool관찰소견조영기타.CheckBoxText7 = "6. 십이지장악성종양"
        Me.Tool관찰소견조영기타.CheckBoxText8 = "7. 십이지장점막하종양"
        Me.Tool관찰소견조영기타.CheckBoxText9 = "8. 직접기입"
        Me.Tool관찰소견조영기타.CheckEnabled1 = False
        Me.Tool관찰소견조영기타.CheckEnabled10 = False
        Me.Tool관찰소견조영기타.CheckEnabled2 = False
        Me.Tool관찰소견조영기타.CheckEnabled3 = False
        Me.Tool관찰소견조영기타.CheckEnabled4 = False
        Me.Tool관찰소견조영기타.CheckEnabled5 = False
        Me.Tool관찰소견조영기타.CheckEnabled6 = False
        Me.Tool관찰소견조영기타.CheckEnabled7 = False
        Me.Tool관찰소견조영기타.CheckEnabled8 = False
        Me.Tool관찰소견조영기타.CheckEnabled9 = False
        Me.Tool관찰소견조영기타.CheckEnabledKita = False
        Me.Tool관찰소견조영기타.CheckEnableds = False
        Me.Tool관찰소견조영기타.CheckValue1 = "0"
        Me.Tool관찰소견조영기타.CheckValue10 = "0"
        Me.Tool관찰소견조영기타.CheckValue2 = "0"
        Me.Tool관찰소견조영기타.CheckValue3 = "0"
        Me.Tool관찰소견조영기타.CheckValue4 = "0"
        Me.Tool관찰소견조영기타.CheckValue5 = "0"
        Me.Tool관찰소견조영기타.CheckValue6 = "0"
        Me.Tool관찰소견조영기타.CheckValue7 = "0"
        Me.Tool관찰소견조영기타.CheckValue8 = "0"
        Me.Tool관찰소견조영기타.CheckValue9 = "0"
        Me.Tool관찰소견조영기타.CheckValueKita = "0"
        Me.Tool관찰소견조영기타.CheckVisible1 = True
        Me.Tool관찰소견조영기타.CheckVisible10 = False
        Me.Tool관찰소견조영기타.CheckVisible2 = True
        Me.Tool관찰소견조영기타.CheckVisible3 = True
        Me.Tool관찰소견조영기타.CheckVisible4 = True
        Me.Tool관찰소견조영기타.CheckVisible5 = False
        Me.Tool관찰소견조영기타.CheckVisible6 = True
        Me.Tool관찰소견조영기타.CheckVisible7 = True
        Me.Tool관찰소견조영기타.CheckVisible8 = True
        Me.Tool관찰소견조영기타.CheckVisible9 = False
        Me.Tool관찰소견조영기타.CheckVisibleKita = True
        Me.Tool관찰소견조영기타.CmbValue = ""
        Me.Tool관찰소견조영기타.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견조영기타.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견조영기타.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견조영기타.HeaderVaule = "9. 기타"
        Me.Tool관찰소견조영기타.Location = New System.Drawing.Point(2, 344)
        Me.Tool관찰소견조영기타.Name = "Tool관찰소견조영기타"
        Me.Tool관찰소견조영기타.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견조영기타.TabIndex = 38
        Me.Tool관찰소견조영기타.TextBoxKita = ""
        Me.Tool관찰소견조영기타.TextEnabled = False
        Me.Tool관찰소견조영기타.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견조영3
        '
        Me.Tool관찰소견조영3.BodyVisible1 = True
        Me.Tool관찰소견조영3.BodyVisible2 = True
        Me.Tool관찰소견조영3.BodyVisible3 = True
        Me.Tool관찰소견조영3.BodyVisible4 = False
        Me.Tool관찰소견조영3.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견조영3.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견조영3.CheckBoxText10 = "10"
        Me.Tool관찰소견조영3.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견조영3.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견조영3.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견조영3.CheckBoxText5 = "-"
        Me.Tool관찰소견조영3.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견조영3.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견조영3.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견조영3.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견조영3.CheckEnabled1 = False
        Me.Tool관찰소견조영3.CheckEnabled10 = False
        Me.Tool관찰소견조영3.CheckEnabled2 = False
        Me.Tool관찰소견조영3.CheckEnabled3 = False
        Me.Tool관찰소견조영3.CheckEnabled4 = False
        Me.Tool관찰소견조영3.CheckEnabled5 = False
        Me.Tool관찰소견조영3.CheckEnabled6 = False
        Me.Tool관찰소견조영3.CheckEnabled7 = False
        Me.Tool관찰소견조영3.CheckEnabled8 = False
        Me.Tool관찰소견조영3.CheckEnabled9 = False
        Me.Tool관찰소견조영3.CheckEnabledKita = False
        Me.Tool관찰소견조영3.CheckEnableds = False
        Me.Tool관찰소견조영3.CheckValue1 = "0"
        Me.Tool관찰소견조영3.CheckValue10 = "0"
        Me.Tool관찰소견조영3.CheckValue2 = "0"
        Me.Tool관찰소견조영3.CheckValue3 = "0"
        Me.Tool관찰소견조영3.CheckValue4 = "0"
        Me.Tool관찰소견조영3.CheckValue5 = "0"
        Me.Tool관찰소견조영3.CheckValue6 = "0"
        Me.Tool관찰소견조영3.CheckValue7 = "0"
        Me.Tool관찰소견조영3.CheckValue8 = "0"
        Me.Tool관찰소견조영3.CheckValue9 = "0"
        Me.Tool관찰소견조영3.CheckValueKita = "0"
        Me.Tool관찰소견조영3.CheckVisible1 = True
        Me.Tool관찰소견조영3.CheckVisible10 = False
        Me.Tool관찰소견조영3.CheckVisible2 = True
        Me.Tool관찰소견조영3.CheckVisible3 = True
        Me.Tool관찰소견조영3.CheckVisible4 = True
        Me.Tool관찰소견조영3.CheckVisible5 = False
        Me.Tool관찰소견조영3.CheckVisible6 = True
        Me.Tool관찰소견조영3.CheckVisible7 = True
        Me.Tool관찰소견조영3.CheckVisible8 = True
        Me.Tool관찰소견조영3.CheckVisible9 = True
        Me.Tool관찰소견조영3.CheckVisibleKita = True
        Me.Tool관찰소견조영3.CmbValue = ""
        Me.Tool관찰소견조영3.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견조영3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견조영3.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견조영3.HeaderVaule = "관찰소견3"
        Items_Collection63.Data = Nothing
        Items_Collection63.ItemName = "이상소견없음"
        Items_Collection63.Score = 0
        Items_Collection63.Text = "1. 이상소견없음"
        Items_Collection63.Value = "1"
        Items_Collection64.Data = Nothing
        Items_Collection64.ItemName = "위염"
        Items_Collection64.Score = 0
        Items_Collection64.Text = "21. 위염"
        Items_Collection64.Value = "21"
        Items_Collection65.Data = Nothing
        Items_Collection65.ItemName = "위축성위염"
        Items_Collection65.Score = 0
        Items_Collection65.Text = "22. 위축성위염"
        Items_Collection65.Value = "22"
        Items_Collection66.Data = Nothing
        Items_Collection66.ItemName = "장상피화생"
        Items_Collection66.Score = 0
        Items_Collection66.Text = "23. 장상피화생"
        Items_Collection66.Value = "23"
        Items_Collection67.Data = Nothing
        Items_Collection67.ItemName = "위암의심"
        Items_Collection67.Score = 0
        Items_Collection67.Text = "3. 위암의심"
        Items_Collection67.Value = "3"
        Items_Collection68.Data = Nothing
        Items_Collection68.ItemName = "조기위암"
        Items_Collection68.Score = 0
        Items_Collection68.Text = "4. 조기위암"
        Items_Collection68.Value = "4"
        Items_Collection69.Data = Nothing
        Items_Collection69.ItemName = "진행위암"
        Items_Collection69.Score = 0
        Items_Collection69.Text = "5. 진행위암"
        Items_Collection69.Value = "5"
        Items_Collection70.Data = Nothing
        Items_Collection70.ItemName = "양성위궤양"
        Items_Collection70.Score = 0
        Items_Collection70.Text = "6. 양성위궤양"
        Items_Collection70.Value = "6"
        Items_Collection71.Data = Nothing
        Items_Collection71.ItemName = "위용종"
        Items_Collection71.Score = 0
        Items_Collection71.Text = "71. 위용종"
        Items_Collection71.Value = "7"
        Items_Collection72.Data = Nothing
        Items_Collection72.ItemName = "위선종"
        Items_Collection72.Score = 0
        Items_Collection72.Text = "72. 위선종"
        Items_Collection72.Value = "72"
        Items_Collection73.Data = Nothing
        Items_Collection73.ItemName = "위점막하종양"
        Items_Collection73.Score = 0
        Items_Collection73.Text = "8. 위점막하종양"
        Items_Collection73.Value = "8"
        Items_Collection74.Data = Nothing
        Items_Collection74.ItemName = "기타"
        Items_Collection74.Score = 0
        Items_Collection74.Text = "9. 기타"
        Items_Collection74.Value = "9"
        Me.Tool관찰소견조영3.Items.Add(Items_Collection63)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection64)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection65)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection66)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection67)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection68)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection69)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection70)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection71)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection72)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection73)
        Me.Tool관찰소견조영3.Items.Add(Items_Collection74)
        Me.Tool관찰소견조영3.Location = New System.Drawing.Point(2, 230)
        Me.Tool관찰소견조영3.Name = "Tool관찰소견조영3"
        Me.Tool관찰소견조영3.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견조영3.TabIndex = 37
        Me.Tool관찰소견조영3.TextBoxKita = ""
        Me.Tool관찰소견조영3.TextEnabled = True
        Me.Tool관찰소견조영3.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견조영2
        '
        Me.Tool관찰소견조영2.BodyVisible1 = True
        Me.Tool관찰소견조영2.BodyVisible2 = True
        Me.Tool관찰소견조영2.BodyVisible3 = True
        Me.Tool관찰소견조영2.BodyVisible4 = False
        Me.Tool관찰소견조영2.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견조영2.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견조영2.CheckBoxText10 = "10"
        Me.Tool관찰소견조영2.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견조영2.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견조영2.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견조영2.CheckBoxText5 = "-"
        Me.Tool관찰소견조영2.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견조영2.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견조영2.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견조영2.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견조영2.CheckEnabled1 = False
        Me.Tool관찰소견조영2.CheckEnabled10 = False
        Me.Tool관찰소견조영2.CheckEnabled2 = False
        Me.Tool관찰소견조영2.CheckEnabled3 = False
        Me.Tool관찰소견조영2.CheckEnabled4 = False
        Me.Tool관찰소견조영2.CheckEnabled5 = False
        Me.Tool관찰소견조영2.CheckEnabled6 = False
        Me.Tool관찰소견조영2.CheckEnabled7 = False
        Me.Tool관찰소견조영2.CheckEnabled8 = False
        Me.Tool관찰소견조영2.CheckEnabled9 = False
        Me.Tool관찰소견조영2.CheckEnabledKita = False
        Me.Tool관찰소견조영2.CheckEnableds = False
        Me.Tool관찰소견조영2.CheckValue1 = "0"
        Me.Tool관찰소견조영2.CheckValue10 = "0"
        Me.Tool관찰소견조영2.CheckValue2 = "0"
        Me.Tool관찰소견조영2.CheckValue3 = "0"
        Me.Tool관찰소견조영2.CheckValue4 = "0"
        Me.Tool관찰소견조영2.CheckValue5 = "0"
        Me.Tool관찰소견조영2.CheckValue6 = "0"
        Me.Tool관찰소견조영2.CheckValue7 = "0"
        Me.Tool관찰소견조영2.CheckValue8 = "0"
        Me.Tool관찰소견조영2.CheckValue9 = "0"
        Me.Tool관찰소견조영2.CheckValueKita = "0"
        Me.Tool관찰소견조영2.CheckVisible1 = True
        Me.Tool관찰소견조영2.CheckVisible10 = False
        Me.Tool관찰소견조영2.CheckVisible2 = True
        Me.Tool관찰소견조영2.CheckVisible3 = True
        Me.Tool관찰소견조영2.CheckVisible4 = True
        Me.Tool관찰소견조영2.CheckVisible5 = False
        Me.Tool관찰소견조영2.CheckVisible6 = True
        Me.Tool관찰소견조영2.CheckVisible7 = True
        Me.Tool관찰소견조영2.CheckVisible8 = True
        Me.Tool관찰소견조영2.CheckVisible9 = True
        Me.Tool관찰소견조영2.CheckVisibleKita = True
        Me.Tool관찰소견조영2.CmbValue = ""
        Me.Tool관찰소견조영2.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견조영2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견조영2.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견조영2.HeaderVaule = "관찰소견2"
        Items_Collection75.Data = Nothing
        Items_Collection75.ItemName = "이상소견없음"
        Items_Collection75.Score = 0
        Items_Collection75.Text = "1. 이상소견없음"
        Items_Collection75.Value = "1"
        Items_Collection76.Data = Nothing
        Items_Collection76.ItemName = "위염"
        Items_Collection76.Score = 0
        Items_Collection76.Text = "21. 위염"
        Items_Collection76.Value = "21"
        Items_Collection77.Data = Nothing
        Items_Collection77.ItemName = "위축성위염"
        Items_Collection77.Score = 0
        Items_Collection77.Text = "22. 위축성위염"
        Items_Collection77.Value = "22"
        Items_Collection78.Data = Nothing
        Items_Collection78.ItemName = "장상피화생"
        Items_Collection78.Score = 0
        Items_Collection78.Text = "23. 장상피화생"
        Items_Collection78.Value = "23"
        Items_Collection79.Data = Nothing
        Items_Collection79.ItemName = "위암의심"
        Items_Collection79.Score = 0
        Items_Collection79.Text = "3. 위암의심"
        Items_Collection79.Value = "3"
        Items_Collection80.Data = Nothing
        Items_Collection80.ItemName = "조기위암"
        Items_Collection80.Score = 0
        Items_Collection80.Text = "4. 조기위암"
        Items_Collection80.Value = "4"
        Items_Collection81.Data = Nothing
        Items_Collection81.ItemName = "진행위암"
        Items_Collection81.Score = 0
        Items_Collection81.Text = "5. 진행위암"
        Items_Collection81.Value = "5"
        Items_Collection82.Data = Nothing
        Items_Collection82.ItemName = "양성위궤양"
        Items_Collection82.Score = 0
        Items_Collection82.Text = "6. 양성위궤양"
        Items_Collection82.Value = "6"
        Items_Collection83.Data = Nothing
        Items_Collection83.ItemName = "위용종"
        Items_Collection83.Score = 0
        Items_Collection83.Text = "71. 위용종"
        Items_Collection83.Value = "7"
        Items_Collection84.Data = Nothing
        Items_Collection84.ItemName = "위선종"
        Items_Collection84.Score = 0
        Items_Collection84.Text = "72. 위선종"
        Items_Collection84.Value = "72"
        Items_Collection85.Data = Nothing
        Items_Collection85.ItemName = "위점막하종양"
        Items_Collection85.Score = 0
        Items_Collection85.Text = "8. 위점막하종양"
        Items_Collection85.Value = "8"
        Items_Collection86.Data = Nothing
        Items_Collection86.ItemName = "기타"
        Items_Collection86.Score = 0
        Items_Collection86.Text = "9. 기타"
        Items_Collection86.Value = "9"
        Me.Tool관찰소견조영2.Items.Add(Items_Collection75)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection76)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection77)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection78)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection79)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection80)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection81)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection82)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection83)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection84)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection85)
        Me.Tool관찰소견조영2.Items.Add(Items_Collection86)
        Me.Tool관찰소견조영2.Location = New System.Drawing.Point(2, 116)
        Me.Tool관찰소견조영2.Name = "Tool관찰소견조영2"
        Me.Tool관찰소견조영2.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견조영2.TabIndex = 36
        Me.Tool관찰소견조영2.TextBoxKita = ""
        Me.Tool관찰소견조영2.TextEnabled = True
        Me.Tool관찰소견조영2.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool관찰소견조영1
        '
        Me.Tool관찰소견조영1.BodyVisible1 = True
        Me.Tool관찰소견조영1.BodyVisible2 = True
        Me.Tool관찰소견조영1.BodyVisible3 = True
        Me.Tool관찰소견조영1.BodyVisible4 = False
        Me.Tool관찰소견조영1.CheckBoxKitaText = "8. 직접기입"
        Me.Tool관찰소견조영1.CheckBoxText1 = "1. 위저부"
        Me.Tool관찰소견조영1.CheckBoxText10 = "10"
        Me.Tool관찰소견조영1.CheckBoxText2 = "2. 위체부"
        Me.Tool관찰소견조영1.CheckBoxText3 = "3. 위전정부"
        Me.Tool관찰소견조영1.CheckBoxText4 = "4. 위분문부"
        Me.Tool관찰소견조영1.CheckBoxText5 = "-"
        Me.Tool관찰소견조영1.CheckBoxText6 = "5. 소만"
        Me.Tool관찰소견조영1.CheckBoxText7 = "6. 대만"
        Me.Tool관찰소견조영1.CheckBoxText8 = "7. 전벽"
        Me.Tool관찰소견조영1.CheckBoxText9 = "8. 후벽"
        Me.Tool관찰소견조영1.CheckEnabled1 = False
        Me.Tool관찰소견조영1.CheckEnabled10 = False
        Me.Tool관찰소견조영1.CheckEnabled2 = False
        Me.Tool관찰소견조영1.CheckEnabled3 = False
        Me.Tool관찰소견조영1.CheckEnabled4 = False
        Me.Tool관찰소견조영1.CheckEnabled5 = False
        Me.Tool관찰소견조영1.CheckEnabled6 = False
        Me.Tool관찰소견조영1.CheckEnabled7 = False
        Me.Tool관찰소견조영1.CheckEnabled8 = False
        Me.Tool관찰소견조영1.CheckEnabled9 = False
        Me.Tool관찰소견조영1.CheckEnabledKita = False
        Me.Tool관찰소견조영1.CheckEnableds = False
        Me.Tool관찰소견조영1.CheckValue1 = "0"
        Me.Tool관찰소견조영1.CheckValue10 = "0"
        Me.Tool관찰소견조영1.CheckValue2 = "0"
        Me.Tool관찰소견조영1.CheckValue3 = "0"
        Me.Tool관찰소견조영1.CheckValue4 = "0"
        Me.Tool관찰소견조영1.CheckValue5 = "0"
        Me.Tool관찰소견조영1.CheckValue6 = "0"
        Me.Tool관찰소견조영1.CheckValue7 = "0"
        Me.Tool관찰소견조영1.CheckValue8 = "0"
        Me.Tool관찰소견조영1.CheckValue9 = "0"
        Me.Tool관찰소견조영1.CheckValueKita = "0"
        Me.Tool관찰소견조영1.CheckVisible1 = True
        Me.Tool관찰소견조영1.CheckVisible10 = False
        Me.Tool관찰소견조영1.CheckVisible2 = True
        Me.Tool관찰소견조영1.CheckVisible3 = True
        Me.Tool관찰소견조영1.CheckVisible4 = True
        Me.Tool관찰소견조영1.CheckVisible5 = False
        Me.Tool관찰소견조영1.CheckVisible6 = True
        Me.Tool관찰소견조영1.CheckVisible7 = True
        Me.Tool관찰소견조영1.CheckVisible8 = True
        Me.Tool관찰소견조영1.CheckVisible9 = True
        Me.Tool관찰소견조영1.CheckVisibleKita = True
        Me.Tool관찰소견조영1.CmbValue = ""
        Me.Tool관찰소견조영1.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool관찰소견조영1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool관찰소견조영1.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool관찰소견조영1.HeaderVaule = "관찰소견1"
        Items_Collection87.Data = Nothing
        Items_Collection87.ItemName = "이상소견없음"
        Items_Collection87.Score = 0
        Items_Collection87.Text = "1. 이상소견없음"
        Items_Collection87.Value = "1"
        Items_Collection88.Data = Nothing
        Items_Collection88.ItemName = "위염"
        Items_Collection88.Score = 0
        Items_Collection88.Text = "21. 위염"
        Items_Collection88.Value = "21"
        Items_Collection89.Data = Nothing
        Items_Collection89.ItemName = "위축성위염"
        Items_Collection89.Score = 0
        Items_Collection89.Text = "22. 위축성위염"
        Items_Collection89.Value = "22"
        Items_Collection90.Data = Nothing
        Items_Collection90.ItemName = "장상피화생"
        Items_Collection90.Score = 0
        Items_Collection90.Text = "23. 장상피화생"
        Items_Collection90.Value = "23"
        Items_Collection91.Data = Nothing
        Items_Collection91.ItemName = "위암의심"
        Items_Collection91.Score = 0
        Items_Collection91.Text = "3. 위암의심"
        Items_Collection91.Value = "3"
        Items_Collection105.Data = Nothing
        Items_Collection105.ItemName = "조기위암"
        Items_Collection105.Score = 0
        Items_Collection105.Text = "4. 조기위암"
        Items_Collection105.Value = "4"
        Items_Collection106.Data = Nothing
        Items_Collection106.ItemName = "진행위암"
        Items_Collection106.Score = 0
        Items_Collection106.Text = "5. 진행위암"
        Items_Collection106.Value = "5"
        Items_Collection107.Data = Nothing
        Items_Collection107.ItemName = "양성위궤양"
        Items_Collection107.Score = 0
        Items_Collection107.Text = "6. 양성위궤양"
        Items_Collection107.Value = "6"
        Items_Collection108.Data = Nothing
        Items_Collection108.ItemName = "위용종"
        Items_Collection108.Score = 0
        Items_Collection108.Text = "71. 위용종"
        Items_Collection108.Value = "7"
        Items_Collection109.Data = Nothing
        Items_Collection109.ItemName = "위선종"
        Items_Collection109.Score = 0
        Items_Collection109.Text = "72. 위선종"
        Items_Collection109.Value = "72"
        Items_Collection110.Data = Nothing
        Items_Collection110.ItemName = "위점막하종양"
        Items_Collection110.Score = 0
        Items_Collection110.Text = "8. 위점막하종양"
        Items_Collection110.Value = "8"
        Items_Collection111.Data = Nothing
        Items_Collection111.ItemName = "기타"
        Items_Collection111.Score = 0
        Items_Collection111.Text = "9. 기타"
        Items_Collection111.Value = "9"
        Me.Tool관찰소견조영1.Items.Add(Items_Collection87)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection88)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection89)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection90)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection91)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection105)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection106)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection107)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection108)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection109)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection110)
        Me.Tool관찰소견조영1.Items.Add(Items_Collection111)
        Me.Tool관찰소견조영1.Location = New System.Drawing.Point(2, 2)
        Me.Tool관찰소견조영1.Name = "Tool관찰소견조영1"
        Me.Tool관찰소견조영1.Size = New System.Drawing.Size(549, 114)
        Me.Tool관찰소견조영1.TabIndex = 35
        Me.Tool관찰소견조영1.TextBoxKita = ""
        Me.Tool관찰소견조영1.TextEnabled = True
        Me.Tool관찰소견조영1.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.StackPanel4)
        Me.PanelControl5.Controls.Add(Me.StackPanel6)
        Me.PanelControl5.Controls.Add(Me.StackPanel5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(799, 106)
        Me.PanelControl5.TabIndex = 3
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.Tool조영제)
        Me.StackPanel4.Controls.Add(Me.Tool판독의뢰여부조영)
        Me.StackPanel4.Controls.Add(Me.Tool장애인조영)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(2, 70)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel4.TabIndex = 29
        '
        'Tool조영제
        '
        Me.Tool조영제.CmbValue = ""
        Me.Tool조영제.ComboBoxEbabled = True
        Me.Tool조영제.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool조영제.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool조영제.HeaderValue = "조영제"
        Items_Collection92.Data = Nothing
        Items_Collection92.ItemName = "300g"
        Items_Collection92.Score = 0
        Items_Collection92.Text = "1. 300g"
        Items_Collection92.Value = "1"
        Items_Collection93.Data = Nothing
        Items_Collection93.ItemName = "340g"
        Items_Collection93.Score = 0
        Items_Collection93.Text = "2. 340g"
        Items_Collection93.Value = "2"
        Me.Tool조영제.Items.Add(Items_Collection92)
        Me.Tool조영제.Items.Add(Items_Collection93)
        Me.Tool조영제.Location = New System.Drawing.Point(3, 1)
        Me.Tool조영제.LookAndFeel.SkinName = "WXI"
        Me.Tool조영제.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool조영제.Name = "Tool조영제"
        Me.Tool조영제.Size = New System.Drawing.Size(217, 32)
        Me.Tool조영제.TabIndex = 30
        Me.Tool조영제.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판독의뢰여부조영
        '
        Me.Tool판독의뢰여부조영.CmbValue = ""
        Me.Tool판독의뢰여부조영.ComboBoxEbabled = True
        Me.Tool판독의뢰여부조영.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool판독의뢰여부조영.HeaderSize = New System.Drawing.Size(110, 36)
        Me.Tool판독의뢰여부조영.HeaderValue = "판독의뢰 여부"
        Items_Collection94.Data = Nothing
        Items_Collection94.ItemName = "유"
        Items_Collection94.Score = 0
        Items_Collection94.Text = "1. 유"
        Items_Collection94.Value = "1"
        Items_Collection95.Data = Nothing
        Items_Collection95.ItemName = "무"
        Items_Collection95.Score = 0
        Items_Collection95.Text = "2. 무"
        Items_Collection95.Value = "2"
        Me.Tool판독의뢰여부조영.Items.Add(Items_Collection94)
        Me.Tool판독의뢰여부조영.Items.Add(Items_Collection95)
        Me.Tool판독의뢰여부조영.Location = New System.Drawing.Point(226, 1)
        Me.Tool판독의뢰여부조영.LookAndFeel.SkinName = "WXI"
        Me.Tool판독의뢰여부조영.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판독의뢰여부조영.Name = "Tool판독의뢰여부조영"
        Me.Tool판독의뢰여부조영.Size = New System.Drawing.Size(241, 32)
        Me.Tool판독의뢰여부조영.TabIndex = 31
        Me.Tool판독의뢰여부조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool장애인조영
        '
        Me.Tool장애인조영.AllEnabled = True
        Me.Tool장애인조영.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tool장애인조영.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.Tool장애인조영.Appearance.Options.UseBackColor = True
        Me.Tool장애인조영.Appearance.Options.UseForeColor = True
        Me.Tool장애인조영.CmbEnabled = True
        Me.Tool장애인조영.CmbNumerValue = ""
        Me.Tool장애인조영.CmbStopKey = True
        Me.Tool장애인조영.CmbValue = ""
        Me.Tool장애인조영.ComboBoxSize = New System.Drawing.Size(130, 26)
        Me.Tool장애인조영.CustomSize = New System.Drawing.Size(158, 23)
        Items_Collection96.Data = Nothing
        Items_Collection96.ItemName = "미해당"
        Items_Collection96.Score = 0
        Items_Collection96.Text = "0. 미해당"
        Items_Collection96.Value = "0"
        Items_Collection97.Data = Nothing
        Items_Collection97.ItemName = "해당"
        Items_Collection97.Score = 0
        Items_Collection97.Text = "1. 해당"
        Items_Collection97.Value = "1"
        Me.Tool장애인조영.Items.Add(Items_Collection96)
        Me.Tool장애인조영.Items.Add(Items_Collection97)
        Me.Tool장애인조영.LbText = "장애인 안전편의관리"
        Me.Tool장애인조영.Location = New System.Drawing.Point(473, -1)
        Me.Tool장애인조영.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.Tool장애인조영.Name = "Tool장애인조영"
        Me.Tool장애인조영.Size = New System.Drawing.Size(300, 36)
        Me.Tool장애인조영.TabIndex = 32
        Me.Tool장애인조영.TextEnabled = True
        Me.Tool장애인조영.TextSize = New System.Drawing.Size(100, 28)
        Me.Tool장애인조영.TextVaule = ""
        Me.Tool장애인조영.TextVisible = False
        Me.Tool장애인조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel6
        '
        Me.StackPanel6.Controls.Add(Me.Tool검사방법조영)
        Me.StackPanel6.Controls.Add(Me.Tool판정일자조영)
        Me.StackPanel6.Controls.Add(Me.ToolPDoctors조영)
        Me.StackPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel6.Location = New System.Drawing.Point(2, 36)
        Me.StackPanel6.Name = "StackPanel6"
        Me.StackPanel6.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel6.TabIndex = 25
        '
        'Tool검사방법조영
        '
        Me.Tool검사방법조영.CmbValue = ""
        Me.Tool검사방법조영.ComboBoxEbabled = True
        Me.Tool검사방법조영.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검사방법조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검사방법조영.HeaderValue = "검사방법"
        Items_Collection98.Data = Nothing
        Items_Collection98.ItemName = "직접촬영"
        Items_Collection98.Score = 0
        Items_Collection98.Text = "1. 직접촬영"
        Items_Collection98.Value = "1"
        Items_Collection99.Data = Nothing
        Items_Collection99.ItemName = "CR/DR"
        Items_Collection99.Score = 0
        Items_Collection99.Text = "2. CR/DR"
        Items_Collection99.Value = "2"
        Items_Collection100.Data = Nothing
        Items_Collection100.ItemName = "Full Pacs"
        Items_Collection100.Score = 0
        Items_Collection100.Text = "3. Full Pacs"
        Items_Collection100.Value = "3"
        Me.Tool검사방법조영.Items.Add(Items_Collection98)
        Me.Tool검사방법조영.Items.Add(Items_Collection99)
        Me.Tool검사방법조영.Items.Add(Items_Collection100)
        Me.Tool검사방법조영.Location = New System.Drawing.Point(3, 1)
        Me.Tool검사방법조영.LookAndFeel.SkinName = "WXI"
        Me.Tool검사방법조영.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검사방법조영.Name = "Tool검사방법조영"
        Me.Tool검사방법조영.Size = New System.Drawing.Size(217, 32)
        Me.Tool검사방법조영.TabIndex = 26
        Me.Tool검사방법조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정일자조영
        '
        Me.Tool판정일자조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정일자조영.HeaderValue = "판정일자"
        Me.Tool판정일자조영.Location = New System.Drawing.Point(226, 1)
        Me.Tool판정일자조영.Name = "Tool판정일자조영"
        Me.Tool판정일자조영.Size = New System.Drawing.Size(217, 32)
        Me.Tool판정일자조영.TabIndex = 27
        Me.Tool판정일자조영.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자조영.YmdValue = ""
        '
        'ToolPDoctors조영
        '
        Me.ToolPDoctors조영.DoctorEnabled = True
        Me.ToolPDoctors조영.DoctorJumin = ""
        Me.ToolPDoctors조영.DoctorName = ""
        Me.ToolPDoctors조영.DoctorNumber = ""
        Me.ToolPDoctors조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolPDoctors조영.HeaderVaule = "판정의사"
        Me.ToolPDoctors조영.IsStopKey = False
        Me.ToolPDoctors조영.Location = New System.Drawing.Point(449, 1)
        Me.ToolPDoctors조영.Name = "ToolPDoctors조영"
        Me.ToolPDoctors조영.Size = New System.Drawing.Size(334, 32)
        Me.ToolPDoctors조영.TabIndex = 28
        Me.ToolPDoctors조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel5
        '
        Me.StackPanel5.Controls.Add(Me.Tool검진장소조영)
        Me.StackPanel5.Controls.Add(Me.Tool검진일자조영)
        Me.StackPanel5.Controls.Add(Me.ToolDoctors조영)
        Me.StackPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel5.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel5.Name = "StackPanel5"
        Me.StackPanel5.Size = New System.Drawing.Size(795, 34)
        Me.StackPanel5.TabIndex = 21
        '
        'Tool검진장소조영
        '
        Me.Tool검진장소조영.CmbValue = ""
        Me.Tool검진장소조영.ComboBoxEbabled = True
        Me.Tool검진장소조영.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소조영.HeaderValue = "검진장소"
        Items_Collection101.Data = Nothing
        Items_Collection101.ItemName = "출장"
        Items_Collection101.Score = 0
        Items_Collection101.Text = "1. 출장"
        Items_Collection101.Value = "1"
        Items_Collection102.Data = Nothing
        Items_Collection102.ItemName = "내원"
        Items_Collection102.Score = 0
        Items_Collection102.Text = "2. 내원"
        Items_Collection102.Value = "2"
        Me.Tool검진장소조영.Items.Add(Items_Collection101)
        Me.Tool검진장소조영.Items.Add(Items_Collection102)
        Me.Tool검진장소조영.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소조영.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소조영.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소조영.Name = "Tool검진장소조영"
        Me.Tool검진장소조영.Size = New System.Drawing.Size(217, 32)
        Me.Tool검진장소조영.TabIndex = 22
        Me.Tool검진장소조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자조영
        '
        Me.Tool검진일자조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진일자조영.HeaderValue = "검진일자"
        Me.Tool검진일자조영.Location = New System.Drawing.Point(226, 1)
        Me.Tool검진일자조영.Name = "Tool검진일자조영"
        Me.Tool검진일자조영.Size = New System.Drawing.Size(217, 32)
        Me.Tool검진일자조영.TabIndex = 23
        Me.Tool검진일자조영.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자조영.YmdValue = ""
        '
        'ToolDoctors조영
        '
        Me.ToolDoctors조영.DoctorEnabled = True
        Me.ToolDoctors조영.DoctorJumin = ""
        Me.ToolDoctors조영.DoctorName = ""
        Me.ToolDoctors조영.DoctorNumber = ""
        Me.ToolDoctors조영.HeaderSize = New System.Drawing.Size(90, 36)
        Me.ToolDoctors조영.HeaderVaule = "검사의사"
        Me.ToolDoctors조영.IsStopKey = False
        Me.ToolDoctors조영.Location = New System.Drawing.Point(449, 1)
        Me.ToolDoctors조영.Name = "ToolDoctors조영"
        Me.ToolDoctors조영.Size = New System.Drawing.Size(334, 32)
        Me.ToolDoctors조영.TabIndex = 24
        Me.ToolDoctors조영.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolFee
        '
        Me.ToolFee.AllEnabled = True
        Me.ToolFee.AllowDecimal = False
        Me.ToolFee.CheckEnabled = True
        Me.ToolFee.ChkValueText = "기존 위암환자"
        Me.ToolFee.CmbEnabled = True
        Me.ToolFee.CmbNumerValue = ""
        Me.ToolFee.CmbStopKey = False
        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.ToolFee.FistLbText = "상담료"
        Items_Collection103.Data = Nothing
        Items_Collection103.ItemName = "미포함"
        Items_Collection103.Score = 0
        Items_Collection103.Text = "0. 미포함"
        Items_Collection103.Value = "0"
        Items_Collection104.Data = Nothing
        Items_Collection104.ItemName = "포함"
        Items_Collection104.Score = 0
        Items_Collection104.Text = "1. 포함"
        Items_Collection104.Value = "1"
        Me.ToolFee.Items.Add(Items_Collection103)
        Me.ToolFee.Items.Add(Items_Collection104)
        Me.ToolFee.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolFee.LbNameVisible = True
        Me.ToolFee.LbSize = New System.Drawing.Size(100, 19)
        Me.ToolFee.LbunitText = "값2"
        Me.ToolFee.LbUnitVisible = False
        Me.ToolFee.Location = New System.Drawing.Point(385, 4)
        Me.ToolFee.MappingTextTag1 = Nothing
        Me.ToolFee.MappingTextTag2 = Nothing
        Me.ToolFee.Mask1 = Nothing
        Me.ToolFee.Mask2 = Nothing
        Me.ToolFee.MaxLength = 4
        Me.ToolFee.Name = "ToolFee"
        Me.ToolFee.Size = New System.Drawing.Size(406, 35)
        Me.ToolFee.TabIndex = 21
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
        'Sub위암판정1
        '
        Me.Sub위암판정1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sub위암판정1.Location = New System.Drawing.Point(803, 0)
        Me.Sub위암판정1.Name = "Sub위암판정1"
        Me.Sub위암판정1.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Sub위암판정1.Size = New System.Drawing.Size(475, 649)
        Me.Sub위암판정1.TabIndex = 20
        '
        'Sub위암
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.ToolFee)
        Me.Controls.Add(Me.Sub위암판정1)
        Me.Controls.Add(Me.Tab위암)
        Me.Name = "Sub위암"
        Me.Size = New System.Drawing.Size(1278, 649)
        CType(Me.Tab위암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab위암.ResumeLayout(False)
        Me.Tab내시경검사.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pnl위내시경검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl위내시경검사.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.Tab위장조영검사.ResumeLayout(False)
        CType(Me.pnl위장조영검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl위장조영검사.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel6.ResumeLayout(False)
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
