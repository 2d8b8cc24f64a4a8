Partial Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.PnlBack = New System.Windows.Forms.Panel()
        Me.navMain = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.Navpg일반검진 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Tab일반 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage일반문진표 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage일반검진 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage일반추가검진 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabSub추가검진 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage정신건강검사 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage인지기능장애 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage생활습관 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabSub생활습관 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage흡연 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage음주 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage운동 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage영양 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage비만 = New DevExpress.XtraTab.XtraTabPage()
        Me.sub생활습관정보 = New ToolLifestyleInfo()
        Me.TabPage생활습관처방전 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage심뇌혈관질환위험평가 = New DevExpress.XtraTab.XtraTabPage()
        Me.Wait = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.PatientinfoTools1 = New ToolPatientinfo()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.ExaMineeSearch1 = New ExaMineeSearch()
        Me.Navpg검진참고치 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg검진결과자료연계 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg검진소견관리 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg통보내역 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg통보하기 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg영유아검진 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg건강검진현황 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Navpg메인화면 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Reservation1 = New Reservation()
        Me.Navpg암검진 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Tab암 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage암문진표 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage위암 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage간암 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage대장암 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage유방암 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage자궁경부암 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage폐암 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.xTab = New DevExpress.XtraTab.XtraTabControl()
        Me.pnlSubBtn = New DevExpress.XtraEditors.PanelControl()
        Me.btnLoad = New DevExpress.XtraEditors.DropDownButton()
        Me.Popup불러오기 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnWebLoad = New DevExpress.XtraBars.BarStaticItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnLoad1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPanjeung = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCode = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMapPing = New DevExpress.XtraEditors.DropDownButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPortalLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement4 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator4 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlSeparator5 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlSeparator6 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement6 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element건강검진현황 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator7 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element일반검진 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element암검진 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element영유아검진 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element검진참고치 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element검진소견관리 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator8 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element통보하기 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element통보내역 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator1 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Element검진결과자료연계 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator9 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.SubB형간염표면1 = New subB형간염표면()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.AccordionControlSeparator2 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlSeparator3 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel6 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel7 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel5 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel11 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel8 = New DevExpress.Utils.Layout.StackPanel()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem3 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem4 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem5 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem6 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem7 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem8 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        Me.PnlBack.SuspendLayout()
        CType(Me.navMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navMain.SuspendLayout()
        Me.Navpg일반검진.SuspendLayout()
        CType(Me.Tab일반, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab일반.SuspendLayout()
        Me.TabPage일반추가검진.SuspendLayout()
        CType(Me.tabSub추가검진, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSub추가검진.SuspendLayout()
        Me.TabPage생활습관.SuspendLayout()
        CType(Me.TabSub생활습관, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSub생활습관.SuspendLayout()
        Me.Navpg메인화면.SuspendLayout()
        Me.Navpg암검진.SuspendLayout()
        CType(Me.Tab암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab암.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        CType(Me.xTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSubBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSubBtn.SuspendLayout()
        CType(Me.Popup불러오기, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FluentDesignFormContainer1.Appearance.Options.UseBackColor = True
        Me.FluentDesignFormContainer1.Controls.Add(Me.PnlBack)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 33)
        Me.FluentDesignFormContainer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1811, 794)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'PnlBack
        '
        Me.PnlBack.BackColor = System.Drawing.Color.Transparent
        Me.PnlBack.Controls.Add(Me.navMain)
        Me.PnlBack.Controls.Add(Me.pnlTop)
        Me.PnlBack.Controls.Add(Me.AccordionControl1)
        Me.PnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlBack.Location = New System.Drawing.Point(0, 0)
        Me.PnlBack.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PnlBack.Name = "PnlBack"
        Me.PnlBack.Size = New System.Drawing.Size(1811, 794)
        Me.PnlBack.TabIndex = 277
        '
        'navMain
        '
        Me.navMain.Appearance.BackColor = System.Drawing.Color.White
        Me.navMain.Appearance.Options.UseBackColor = True
        Me.navMain.Controls.Add(Me.Navpg일반검진)
        Me.navMain.Controls.Add(Me.Navpg검진참고치)
        Me.navMain.Controls.Add(Me.Navpg검진결과자료연계)
        Me.navMain.Controls.Add(Me.Navpg검진소견관리)
        Me.navMain.Controls.Add(Me.Navpg통보내역)
        Me.navMain.Controls.Add(Me.Navpg통보하기)
        Me.navMain.Controls.Add(Me.Navpg영유아검진)
        Me.navMain.Controls.Add(Me.Navpg건강검진현황)
        Me.navMain.Controls.Add(Me.Navpg메인화면)
        Me.navMain.Controls.Add(Me.Navpg암검진)
        Me.navMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navMain.Location = New System.Drawing.Point(210, 31)
        Me.navMain.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.navMain.LookAndFeel.SkinName = "WXI"
        Me.navMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.navMain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.navMain.Name = "navMain"
        Me.navMain.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Navpg일반검진, Me.Navpg메인화면, Me.Navpg건강검진현황, Me.Navpg영유아검진, Me.Navpg통보하기, Me.Navpg통보내역, Me.Navpg검진소견관리, Me.Navpg검진결과자료연계, Me.Navpg검진참고치, Me.Navpg암검진})
        Me.navMain.SelectedPage = Me.Navpg일반검진
        Me.navMain.Size = New System.Drawing.Size(1601, 763)
        Me.navMain.TabIndex = 0
        Me.navMain.Text = "NavigationFrame1"
        Me.navMain.TransitionAnimationProperties.FrameInterval = 2000
        Me.navMain.TransitionType = CType(2, DevExpress.Utils.Animation.Transitions)
        '
        'Navpg일반검진
        '
        Me.Navpg일반검진.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Navpg일반검진.Appearance.Options.UseBackColor = True
        Me.Navpg일반검진.Controls.Add(Me.Tab일반)
        Me.Navpg일반검진.Controls.Add(Me.Wait)
        Me.Navpg일반검진.Controls.Add(Me.PatientinfoTools1)
        Me.Navpg일반검진.Controls.Add(Me.SplitterControl1)
        Me.Navpg일반검진.Controls.Add(Me.ExaMineeSearch1)
        Me.Navpg일반검진.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.Navpg일반검진.LookAndFeel.SkinName = "WXI"
        Me.Navpg일반검진.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Navpg일반검진.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg일반검진.Name = "Navpg일반검진"
        Me.Navpg일반검진.Size = New System.Drawing.Size(1601, 763)
        '
        'Tab일반
        '
        Me.Tab일반.AllowDrop = True
        Me.Tab일반.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tab일반.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tab일반.Appearance.Options.UseBackColor = True
        Me.Tab일반.Appearance.Options.UseFont = True
        Me.Tab일반.AppearancePage.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tab일반.AppearancePage.Header.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.Tab일반.AppearancePage.Header.Options.UseFont = True
        Me.Tab일반.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab일반.Location = New System.Drawing.Point(462, 154)
        Me.Tab일반.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tab일반.Name = "Tab일반"
        Me.Tab일반.SelectedTabPage = Me.TabPage일반문진표
        Me.Tab일반.Size = New System.Drawing.Size(1139, 609)
        Me.Tab일반.TabIndex = 0
        Me.Tab일반.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage일반문진표, Me.TabPage일반검진, Me.TabPage일반추가검진, Me.TabPage생활습관, Me.TabPage생활습관처방전, Me.TabPage심뇌혈관질환위험평가})
        '
        'TabPage일반문진표
        '
        Me.TabPage일반문진표.Appearance.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage일반문진표.Appearance.Header.Options.UseFont = True
        Me.TabPage일반문진표.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage일반문진표.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage일반문진표.AutoScroll = True
        Me.TabPage일반문진표.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage일반문진표.Name = "TabPage일반문진표"
        Me.TabPage일반문진표.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage일반문진표.Text = "문진표(일반)"
        '
        'TabPage일반검진
        '
        Me.TabPage일반검진.Appearance.Header.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage일반검진.Appearance.Header.Options.UseFont = True
        Me.TabPage일반검진.AutoScroll = True
        Me.TabPage일반검진.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage일반검진.Name = "TabPage일반검진"
        Me.TabPage일반검진.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage일반검진.Text = "일반검진"
        '
        'TabPage일반추가검진
        '
        Me.TabPage일반추가검진.Controls.Add(Me.tabSub추가검진)
        Me.TabPage일반추가검진.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage일반추가검진.Name = "TabPage일반추가검진"
        Me.TabPage일반추가검진.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage일반추가검진.Text = "추가검진"
        '
        'tabSub추가검진
        '
        Me.tabSub추가검진.AppearancePage.Header.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabSub추가검진.AppearancePage.Header.Options.UseFont = True
        Me.tabSub추가검진.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSub추가검진.Location = New System.Drawing.Point(0, 0)
        Me.tabSub추가검진.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabSub추가검진.Name = "tabSub추가검진"
        Me.tabSub추가검진.SelectedTabPage = Me.TabPage정신건강검사
        Me.tabSub추가검진.Size = New System.Drawing.Size(1137, 578)
        Me.tabSub추가검진.TabIndex = 0
        Me.tabSub추가검진.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage정신건강검사, Me.TabPage인지기능장애})
        '
        'TabPage정신건강검사
        '
        Me.TabPage정신건강검사.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage정신건강검사.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage정신건강검사.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage정신건강검사.Name = "TabPage정신건강검사"
        Me.TabPage정신건강검사.Size = New System.Drawing.Size(1135, 547)
        Me.TabPage정신건강검사.Text = "정신건강검사(우울증)"
        '
        'TabPage인지기능장애
        '
        Me.TabPage인지기능장애.AutoScroll = True
        Me.TabPage인지기능장애.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage인지기능장애.Name = "TabPage인지기능장애"
        Me.TabPage인지기능장애.Size = New System.Drawing.Size(1135, 547)
        Me.TabPage인지기능장애.Text = "인지기능장애"
        '
        'TabPage생활습관
        '
        Me.TabPage생활습관.Controls.Add(Me.TabSub생활습관)
        Me.TabPage생활습관.Controls.Add(Me.sub생활습관정보)
        Me.TabPage생활습관.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage생활습관.Name = "TabPage생활습관"
        Me.TabPage생활습관.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage생활습관.Text = "생활습관"
        '
        'TabSub생활습관
        '
        Me.TabSub생활습관.AppearancePage.Header.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabSub생활습관.AppearancePage.Header.Options.UseFont = True
        Me.TabSub생활습관.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabSub생활습관.Location = New System.Drawing.Point(0, 34)
        Me.TabSub생활습관.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabSub생활습관.Name = "TabSub생활습관"
        Me.TabSub생활습관.SelectedTabPage = Me.TabPage흡연
        Me.TabSub생활습관.Size = New System.Drawing.Size(1137, 544)
        Me.TabSub생활습관.TabIndex = 2
        Me.TabSub생활습관.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage흡연, Me.TabPage음주, Me.TabPage운동, Me.TabPage영양, Me.TabPage비만})
        '
        'TabPage흡연
        '
        Me.TabPage흡연.AutoScroll = True
        Me.TabPage흡연.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage흡연.Name = "TabPage흡연"
        Me.TabPage흡연.Size = New System.Drawing.Size(1135, 513)
        Me.TabPage흡연.Text = "흡연"
        '
        'TabPage음주
        '
        Me.TabPage음주.AutoScroll = True
        Me.TabPage음주.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage음주.Name = "TabPage음주"
        Me.TabPage음주.Size = New System.Drawing.Size(1135, 513)
        Me.TabPage음주.Text = "음주"
        '
        'TabPage운동
        '
        Me.TabPage운동.AutoScroll = True
        Me.TabPage운동.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage운동.Name = "TabPage운동"
        Me.TabPage운동.Size = New System.Drawing.Size(1135, 513)
        Me.TabPage운동.Text = "운동"
        '
        'TabPage영양
        '
        Me.TabPage영양.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage영양.Name = "TabPage영양"
        Me.TabPage영양.Size = New System.Drawing.Size(1135, 513)
        Me.TabPage영양.Text = "영양"
        '
        'TabPage비만
        '
        Me.TabPage비만.AutoScroll = True
        Me.TabPage비만.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage비만.Name = "TabPage비만"
        Me.TabPage비만.Size = New System.Drawing.Size(1135, 513)
        Me.TabPage비만.Text = "비만"
        '
        'sub생활습관정보
        '
        Me.sub생활습관정보.Dock = System.Windows.Forms.DockStyle.Top
        Me.sub생활습관정보.Location = New System.Drawing.Point(0, 0)
        Me.sub생활습관정보.Name = "sub생활습관정보"
        Me.sub생활습관정보.Size = New System.Drawing.Size(1137, 34)
        Me.sub생활습관정보.TabIndex = 3
        '
        'TabPage생활습관처방전
        '
        Me.TabPage생활습관처방전.AutoScroll = True
        Me.TabPage생활습관처방전.Name = "TabPage생활습관처방전"
        Me.TabPage생활습관처방전.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage생활습관처방전.Text = "생활습관 처방전"
        '
        'TabPage심뇌혈관질환위험평가
        '
        Me.TabPage심뇌혈관질환위험평가.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage심뇌혈관질환위험평가.Name = "TabPage심뇌혈관질환위험평가"
        Me.TabPage심뇌혈관질환위험평가.PageVisible = False
        Me.TabPage심뇌혈관질환위험평가.Size = New System.Drawing.Size(1137, 578)
        Me.TabPage심뇌혈관질환위험평가.Text = "심뇌혈관질환위혐평가"
        '
        'Wait
        '
        Me.Wait.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Wait.Appearance.Options.UseBackColor = True
        Me.Wait.AppearanceCaption.FontSizeDelta = 15
        Me.Wait.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.Wait.AppearanceCaption.Options.UseFont = True
        Me.Wait.Caption = "잠시만 기다려주세요."
        Me.Wait.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Wait.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wait.Location = New System.Drawing.Point(462, 154)
        Me.Wait.Name = "Wait"
        Me.Wait.Size = New System.Drawing.Size(1139, 609)
        Me.Wait.TabIndex = 0
        Me.Wait.Text = "ProgressPanel1"
        Me.Wait.Visible = False
        '
        'PatientinfoTools1
        '
        Me.PatientinfoTools1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PatientinfoTools1.Appearance.Options.UseBackColor = True
        Me.PatientinfoTools1.AutoScroll = True
        Me.PatientinfoTools1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PatientinfoTools1.Location = New System.Drawing.Point(462, 0)
        Me.PatientinfoTools1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PatientinfoTools1.Name = "PatientinfoTools1"
        Me.PatientinfoTools1.Size = New System.Drawing.Size(1139, 154)
        Me.PatientinfoTools1.TabIndex = 0
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(446, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(16, 763)
        Me.SplitterControl1.TabIndex = 2
        Me.SplitterControl1.TabStop = False
        '
        'ExaMineeSearch1
        '
        Me.ExaMineeSearch1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ExaMineeSearch1.Appearance.Options.UseBackColor = True
        Me.ExaMineeSearch1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ExaMineeSearch1.Location = New System.Drawing.Point(0, 0)
        Me.ExaMineeSearch1.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ExaMineeSearch1.LookAndFeel.SkinName = "WXI"
        Me.ExaMineeSearch1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ExaMineeSearch1.Name = "ExaMineeSearch1"
        Me.ExaMineeSearch1.Size = New System.Drawing.Size(446, 763)
        Me.ExaMineeSearch1.TabIndex = 1
        '
        'Navpg검진참고치
        '
        Me.Navpg검진참고치.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg검진참고치.Name = "Navpg검진참고치"
        Me.Navpg검진참고치.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg검진결과자료연계
        '
        Me.Navpg검진결과자료연계.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg검진결과자료연계.Name = "Navpg검진결과자료연계"
        Me.Navpg검진결과자료연계.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg검진소견관리
        '
        Me.Navpg검진소견관리.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg검진소견관리.Name = "Navpg검진소견관리"
        Me.Navpg검진소견관리.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg통보내역
        '
        Me.Navpg통보내역.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg통보내역.Name = "Navpg통보내역"
        Me.Navpg통보내역.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg통보하기
        '
        Me.Navpg통보하기.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg통보하기.Name = "Navpg통보하기"
        Me.Navpg통보하기.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg영유아검진
        '
        Me.Navpg영유아검진.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg영유아검진.Name = "Navpg영유아검진"
        Me.Navpg영유아검진.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg건강검진현황
        '
        Me.Navpg건강검진현황.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg건강검진현황.Name = "Navpg건강검진현황"
        Me.Navpg건강검진현황.Size = New System.Drawing.Size(1601, 763)
        '
        'Navpg메인화면
        '
        Me.Navpg메인화면.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Navpg메인화면.Appearance.Options.UseBackColor = True
        Me.Navpg메인화면.Controls.Add(Me.Reservation1)
        Me.Navpg메인화면.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Navpg메인화면.Name = "Navpg메인화면"
        Me.Navpg메인화면.Size = New System.Drawing.Size(1601, 763)
        '
        'Reservation1
        '
        Me.Reservation1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reservation1.Location = New System.Drawing.Point(0, 0)
        Me.Reservation1.Name = "Reservation1"
        Me.Reservation1.Size = New System.Drawing.Size(1601, 763)
        Me.Reservation1.TabIndex = 0
        '
        'Navpg암검진
        '
        Me.Navpg암검진.Controls.Add(Me.Tab암)
        Me.Navpg암검진.Controls.Add(Me.SplitterControl2)
        Me.Navpg암검진.Name = "Navpg암검진"
        Me.Navpg암검진.Size = New System.Drawing.Size(1601, 763)
        '
        'Tab암
        '
        Me.Tab암.AllowDrop = True
        Me.Tab암.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tab암.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tab암.Appearance.Options.UseBackColor = True
        Me.Tab암.Appearance.Options.UseFont = True
        Me.Tab암.AppearancePage.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tab암.AppearancePage.Header.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.Tab암.AppearancePage.Header.Options.UseFont = True
        Me.Tab암.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab암.Location = New System.Drawing.Point(16, 0)
        Me.Tab암.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tab암.Name = "Tab암"
        Me.Tab암.SelectedTabPage = Me.TabPage암문진표
        Me.Tab암.Size = New System.Drawing.Size(1585, 763)
        Me.Tab암.TabIndex = 1
        Me.Tab암.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage암문진표, Me.TabPage위암, Me.TabPage간암, Me.TabPage대장암, Me.TabPage유방암, Me.TabPage자궁경부암, Me.TabPage폐암})
        '
        'TabPage암문진표
        '
        Me.TabPage암문진표.Appearance.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage암문진표.Appearance.Header.Options.UseFont = True
        Me.TabPage암문진표.AutoScroll = True
        Me.TabPage암문진표.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage암문진표.Name = "TabPage암문진표"
        Me.TabPage암문진표.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage암문진표.Text = "문진표(암)"
        '
        'TabPage위암
        '
        Me.TabPage위암.Appearance.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage위암.Appearance.Header.Options.UseFont = True
        Me.TabPage위암.AutoScroll = True
        Me.TabPage위암.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage위암.Name = "TabPage위암"
        Me.TabPage위암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage위암.Text = "위암"
        '
        'TabPage간암
        '
        Me.TabPage간암.AutoScroll = True
        Me.TabPage간암.Name = "TabPage간암"
        Me.TabPage간암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage간암.Text = "간암"
        '
        'TabPage대장암
        '
        Me.TabPage대장암.Appearance.Header.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TabPage대장암.Appearance.Header.Options.UseFont = True
        Me.TabPage대장암.AutoScroll = True
        Me.TabPage대장암.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage대장암.Name = "TabPage대장암"
        Me.TabPage대장암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage대장암.Text = "대장암"
        '
        'TabPage유방암
        '
        Me.TabPage유방암.AutoScroll = True
        Me.TabPage유방암.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage유방암.Name = "TabPage유방암"
        Me.TabPage유방암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage유방암.Text = "유방암"
        '
        'TabPage자궁경부암
        '
        Me.TabPage자궁경부암.AutoScroll = True
        Me.TabPage자궁경부암.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage자궁경부암.Name = "TabPage자궁경부암"
        Me.TabPage자궁경부암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage자궁경부암.Text = "자궁경부암"
        '
        'TabPage폐암
        '
        Me.TabPage폐암.AutoScroll = True
        Me.TabPage폐암.Name = "TabPage폐암"
        Me.TabPage폐암.Size = New System.Drawing.Size(1583, 732)
        Me.TabPage폐암.Text = "폐암"
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(16, 763)
        Me.SplitterControl2.TabIndex = 3
        Me.SplitterControl2.TabStop = False
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.xTab)
        Me.pnlTop.Controls.Add(Me.pnlSubBtn)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(210, 0)
        Me.pnlTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1601, 31)
        Me.pnlTop.TabIndex = 2
        '
        'xTab
        '
        Me.xTab.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.xTab.Appearance.Options.UseBackColor = True
        Me.xTab.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.xTab.AppearancePage.Header.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.xTab.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.xTab.AppearancePage.Header.Options.UseBackColor = True
        Me.xTab.AppearancePage.Header.Options.UseFont = True
        Me.xTab.AppearancePage.Header.Options.UseForeColor = True
        Me.xTab.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xTab.AppearancePage.HeaderActive.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.xTab.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.White
        Me.xTab.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.xTab.AppearancePage.HeaderActive.Options.UseFont = True
        Me.xTab.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.xTab.AppearancePage.HeaderHotTracked.BackColor = System.Drawing.Color.LightGray
        Me.xTab.AppearancePage.HeaderHotTracked.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.xTab.AppearancePage.HeaderHotTracked.Options.UseBackColor = True
        Me.xTab.AppearancePage.HeaderHotTracked.Options.UseForeColor = True
        Me.xTab.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xTab.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xTab.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
        Me.xTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xTab.Location = New System.Drawing.Point(0, 0)
        Me.xTab.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.xTab.LookAndFeel.SkinName = "WXI"
        Me.xTab.LookAndFeel.UseDefaultLookAndFeel = False
        Me.xTab.Name = "xTab"
        Me.xTab.Size = New System.Drawing.Size(977, 31)
        Me.xTab.TabIndex = 295
        Me.xTab.TabStop = False
        '
        'pnlSubBtn
        '
        Me.pnlSubBtn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pnlSubBtn.Appearance.Options.UseBackColor = True
        Me.pnlSubBtn.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlSubBtn.Controls.Add(Me.btnLoad)
        Me.pnlSubBtn.Controls.Add(Me.btnLoad1)
        Me.pnlSubBtn.Controls.Add(Me.cmdSave)
        Me.pnlSubBtn.Controls.Add(Me.btnPanjeung)
        Me.pnlSubBtn.Controls.Add(Me.cmdCode)
        Me.pnlSubBtn.Controls.Add(Me.cmdMapPing)
        Me.pnlSubBtn.Controls.Add(Me.btnDelete)
        Me.pnlSubBtn.Controls.Add(Me.cmdCancel)
        Me.pnlSubBtn.Controls.Add(Me.cmdExit)
        Me.pnlSubBtn.Controls.Add(Me.btnPortalLogin)
        Me.pnlSubBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlSubBtn.Location = New System.Drawing.Point(977, 0)
        Me.pnlSubBtn.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.pnlSubBtn.LookAndFeel.SkinName = "WXI"
        Me.pnlSubBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlSubBtn.Name = "pnlSubBtn"
        Me.pnlSubBtn.Size = New System.Drawing.Size(624, 31)
        Me.pnlSubBtn.TabIndex = 0
        '
        'btnLoad
        '
        Me.btnLoad.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnLoad.DropDownControl = Me.Popup불러오기
        Me.btnLoad.ImageOptions.Image = My.Resources.Resources.article_16x16
        Me.btnLoad.Location = New System.Drawing.Point(0, 0)
        Me.btnLoad.MenuManager = Me.BarManager1
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(108, 31)
        Me.btnLoad.TabIndex = 118
        Me.btnLoad.Text = "불러오기"
        '
        'Popup불러오기
        '
        Me.Popup불러오기.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnWebLoad)})
        Me.Popup불러오기.Manager = Me.BarManager1
        Me.Popup불러오기.Name = "Popup불러오기"
        '
        'btnWebLoad
        '
        Me.btnWebLoad.Caption = "Web문진표 불러오기"
        Me.btnWebLoad.Id = 4
        Me.btnWebLoad.ImageOptions.Image = My.Resources.Resources.boresume_16x16
        Me.btnWebLoad.ImageOptions.LargeImage = My.Resources.Resources.boresume_32x32
        Me.btnWebLoad.Name = "btnWebLoad"
        Me.btnWebLoad.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnWebLoad})
        Me.BarManager1.MaxItemId = 5
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1811, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 827)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1811, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 794)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1811, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 794)
        '
        'btnLoad1
        '
        Me.btnLoad1.Appearance.Options.UseFont = True
        Me.btnLoad1.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btnLoad1.Location = New System.Drawing.Point(4, 2)
        Me.btnLoad1.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnLoad1.Name = "btnLoad1"
        Me.btnLoad1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnLoad1.Size = New System.Drawing.Size(88, 24)
        Me.btnLoad1.TabIndex = 0
        Me.btnLoad1.Text = "불러오기&Q"
        Me.btnLoad1.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdSave.ImageOptions.Image = CType(resources.GetObject("cmdSave.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(108, 0)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(71, 31)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "저장&S"
        '
        'btnPanjeung
        '
        Me.btnPanjeung.Appearance.Options.UseFont = True
        Me.btnPanjeung.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPanjeung.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btnPanjeung.Location = New System.Drawing.Point(179, 0)
        Me.btnPanjeung.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnPanjeung.Name = "btnPanjeung"
        Me.btnPanjeung.Size = New System.Drawing.Size(90, 31)
        Me.btnPanjeung.TabIndex = 2
        Me.btnPanjeung.Text = "결과확정&R"
        '
        'cmdCode
        '
        Me.cmdCode.Appearance.Options.UseFont = True
        Me.cmdCode.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCode.ImageOptions.Image = My.Resources.Resources.barcode_16x16
        Me.cmdCode.Location = New System.Drawing.Point(269, 0)
        Me.cmdCode.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdCode.Name = "cmdCode"
        Me.cmdCode.Size = New System.Drawing.Size(71, 31)
        Me.cmdCode.TabIndex = 3
        Me.cmdCode.Text = "코드등록"
        '
        'cmdMapPing
        '
        Me.cmdMapPing.Appearance.Options.UseFont = True
        Me.cmdMapPing.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdMapPing.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.cmdMapPing.ImageOptions.Image = My.Resources.Resources.converttorange_16x16
        Me.cmdMapPing.Location = New System.Drawing.Point(340, 0)
        Me.cmdMapPing.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdMapPing.Name = "cmdMapPing"
        Me.cmdMapPing.Size = New System.Drawing.Size(71, 31)
        Me.cmdMapPing.TabIndex = 4
        Me.cmdMapPing.Text = "맵핑"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnDelete.ImageOptions.Image = My.Resources.Resources.trash_16x16
        Me.btnDelete.Location = New System.Drawing.Point(411, 0)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(71, 31)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "삭제&D"
        '
        'cmdCancel
        '
        Me.cmdCancel.Appearance.Options.UseFont = True
        Me.cmdCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancel.ImageOptions.Image = CType(resources.GetObject("cmdCancel.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdCancel.Location = New System.Drawing.Point(482, 0)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(71, 31)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "취소&C"
        '
        'cmdExit
        '
        Me.cmdExit.Appearance.Options.UseFont = True
        Me.cmdExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExit.ImageOptions.Image = CType(resources.GetObject("cmdExit.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdExit.Location = New System.Drawing.Point(553, 0)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(71, 31)
        Me.cmdExit.TabIndex = 7
        Me.cmdExit.Text = "종료&X"
        '
        'btnPortalLogin
        '
        Me.btnPortalLogin.Appearance.Options.UseFont = True
        Me.btnPortalLogin.ImageOptions.Image = My.Resources.Resources.iconsetstars3_16x16
        Me.btnPortalLogin.Location = New System.Drawing.Point(94, 2)
        Me.btnPortalLogin.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnPortalLogin.Name = "btnPortalLogin"
        Me.btnPortalLogin.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPortalLogin.Size = New System.Drawing.Size(88, 24)
        Me.btnPortalLogin.TabIndex = 117
        Me.btnPortalLogin.Text = "포털로그인"
        Me.btnPortalLogin.Visible = False
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Appearance.AccordionControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseBackColor = True
        Me.AccordionControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement4, Me.AccordionControlSeparator6, Me.AccordionControlElement6, Me.AccordionControlElement1, Me.AccordionControlElement2, Me.AccordionControlElement3, Me.AccordionControlSeparator9})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.AccordionControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AccordionControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.[Auto]
        Me.AccordionControl1.Size = New System.Drawing.Size(210, 794)
        Me.AccordionControl1.TabIndex = 0
        '
        'AccordionControlElement4
        '
        Me.AccordionControlElement4.Appearance.Default.Font = New System.Drawing.Font("돋움", 12.0!, System.Drawing.FontStyle.Bold)
        Me.AccordionControlElement4.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement4.Appearance.Default.Options.UseFont = True
        Me.AccordionControlElement4.Appearance.Default.Options.UseForeColor = True
        Me.AccordionControlElement4.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.AccordionControlElement4.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement4.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement4.Appearance.Hovered.Options.UseForeColor = True
        Me.AccordionControlElement4.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControlElement4.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement4.Appearance.Normal.Options.UseBackColor = True
        Me.AccordionControlElement4.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement4.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlSeparator4, Me.AccordionControlSeparator5})
        Me.AccordionControlElement4.Expanded = True
        Me.AccordionControlElement4.ImageOptions.Image = My.Resources.Resources._48x48
        Me.AccordionControlElement4.Name = "AccordionControlElement4"
        Me.AccordionControlElement4.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement4.Text = "메인화면"
        '
        'AccordionControlSeparator4
        '
        Me.AccordionControlSeparator4.Name = "AccordionControlSeparator4"
        Me.AccordionControlSeparator4.Visible = False
        '
        'AccordionControlSeparator5
        '
        Me.AccordionControlSeparator5.Name = "AccordionControlSeparator5"
        Me.AccordionControlSeparator5.Visible = False
        '
        'AccordionControlSeparator6
        '
        Me.AccordionControlSeparator6.Name = "AccordionControlSeparator6"
        '
        'AccordionControlElement6
        '
        Me.AccordionControlElement6.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.AccordionControlElement6.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement6.Appearance.Default.Options.UseFont = True
        Me.AccordionControlElement6.Appearance.Default.Options.UseForeColor = True
        Me.AccordionControlElement6.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.AccordionControlElement6.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement6.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement6.Appearance.Hovered.Options.UseForeColor = True
        Me.AccordionControlElement6.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControlElement6.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement6.Appearance.Normal.Options.UseBackColor = True
        Me.AccordionControlElement6.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement6.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Element건강검진현황, Me.AccordionControlSeparator7})
        Me.AccordionControlElement6.Expanded = True
        Me.AccordionControlElement6.Name = "AccordionControlElement6"
        Me.AccordionControlElement6.Text = "건강검진"
        Me.AccordionControlElement6.Visible = False
        '
        'Element건강검진현황
        '
        Me.Element건강검진현황.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element건강검진현황.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element건강검진현황.Appearance.Default.Options.UseFont = True
        Me.Element건강검진현황.Appearance.Default.Options.UseForeColor = True
        Me.Element건강검진현황.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element건강검진현황.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element건강검진현황.Appearance.Hovered.Options.UseBackColor = True
        Me.Element건강검진현황.Appearance.Hovered.Options.UseForeColor = True
        Me.Element건강검진현황.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element건강검진현황.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element건강검진현황.Appearance.Normal.Options.UseBackColor = True
        Me.Element건강검진현황.Appearance.Normal.Options.UseForeColor = True
        Me.Element건강검진현황.Name = "Element건강검진현황"
        Me.Element건강검진현황.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element건강검진현황.Text = "건강검진현황"
        '
        'AccordionControlSeparator7
        '
        Me.AccordionControlSeparator7.Name = "AccordionControlSeparator7"
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.AccordionControlElement1.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement1.Appearance.Default.Options.UseFont = True
        Me.AccordionControlElement1.Appearance.Default.Options.UseForeColor = True
        Me.AccordionControlElement1.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.AccordionControlElement1.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement1.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement1.Appearance.Hovered.Options.UseForeColor = True
        Me.AccordionControlElement1.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControlElement1.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement1.Appearance.Normal.Options.UseBackColor = True
        Me.AccordionControlElement1.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Element일반검진, Me.Element암검진, Me.Element영유아검진, Me.Element검진참고치, Me.Element검진소견관리, Me.AccordionControlSeparator8})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "검진결과"
        '
        'Element일반검진
        '
        Me.Element일반검진.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element일반검진.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element일반검진.Appearance.Default.Options.UseFont = True
        Me.Element일반검진.Appearance.Default.Options.UseForeColor = True
        Me.Element일반검진.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element일반검진.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element일반검진.Appearance.Hovered.Options.UseBackColor = True
        Me.Element일반검진.Appearance.Hovered.Options.UseForeColor = True
        Me.Element일반검진.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element일반검진.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element일반검진.Appearance.Normal.Options.UseBackColor = True
        Me.Element일반검진.Appearance.Normal.Options.UseForeColor = True
        Me.Element일반검진.Name = "Element일반검진"
        Me.Element일반검진.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element일반검진.Text = "일반검진"
        '
        'Element암검진
        '
        Me.Element암검진.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element암검진.Appearance.Default.Options.UseForeColor = True
        Me.Element암검진.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element암검진.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element암검진.Appearance.Hovered.Options.UseBackColor = True
        Me.Element암검진.Appearance.Hovered.Options.UseForeColor = True
        Me.Element암검진.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element암검진.Appearance.Normal.Options.UseBackColor = True
        Me.Element암검진.Name = "Element암검진"
        Me.Element암검진.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element암검진.Text = "암 검진"
        '
        'Element영유아검진
        '
        Me.Element영유아검진.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element영유아검진.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element영유아검진.Appearance.Default.Options.UseFont = True
        Me.Element영유아검진.Appearance.Default.Options.UseForeColor = True
        Me.Element영유아검진.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element영유아검진.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element영유아검진.Appearance.Hovered.Options.UseBackColor = True
        Me.Element영유아검진.Appearance.Hovered.Options.UseForeColor = True
        Me.Element영유아검진.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element영유아검진.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element영유아검진.Appearance.Normal.Options.UseBackColor = True
        Me.Element영유아검진.Appearance.Normal.Options.UseForeColor = True
        Me.Element영유아검진.Name = "Element영유아검진"
        Me.Element영유아검진.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element영유아검진.Text = "영유아 검진"
        Me.Element영유아검진.Visible = False
        '
        'Element검진참고치
        '
        Me.Element검진참고치.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element검진참고치.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element검진참고치.Appearance.Default.Options.UseFont = True
        Me.Element검진참고치.Appearance.Default.Options.UseForeColor = True
        Me.Element검진참고치.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element검진참고치.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element검진참고치.Appearance.Hovered.Options.UseBackColor = True
        Me.Element검진참고치.Appearance.Hovered.Options.UseForeColor = True
        Me.Element검진참고치.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element검진참고치.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element검진참고치.Appearance.Normal.Options.UseBackColor = True
        Me.Element검진참고치.Appearance.Normal.Options.UseForeColor = True
        Me.Element검진참고치.Name = "Element검진참고치"
        Me.Element검진참고치.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element검진참고치.Text = "검진참고치"
        Me.Element검진참고치.Visible = False
        '
        'Element검진소견관리
        '
        Me.Element검진소견관리.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element검진소견관리.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element검진소견관리.Appearance.Default.Options.UseFont = True
        Me.Element검진소견관리.Appearance.Default.Options.UseForeColor = True
        Me.Element검진소견관리.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element검진소견관리.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element검진소견관리.Appearance.Hovered.Options.UseBackColor = True
        Me.Element검진소견관리.Appearance.Hovered.Options.UseForeColor = True
        Me.Element검진소견관리.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element검진소견관리.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element검진소견관리.Appearance.Normal.Options.UseBackColor = True
        Me.Element검진소견관리.Appearance.Normal.Options.UseForeColor = True
        Me.Element검진소견관리.Name = "Element검진소견관리"
        Me.Element검진소견관리.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element검진소견관리.Text = "검진소견 관리"
        Me.Element검진소견관리.Visible = False
        '
        'AccordionControlSeparator8
        '
        Me.AccordionControlSeparator8.Name = "AccordionControlSeparator8"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.AccordionControlElement2.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement2.Appearance.Default.Options.UseFont = True
        Me.AccordionControlElement2.Appearance.Default.Options.UseForeColor = True
        Me.AccordionControlElement2.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.AccordionControlElement2.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement2.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement2.Appearance.Hovered.Options.UseForeColor = True
        Me.AccordionControlElement2.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControlElement2.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement2.Appearance.Normal.Options.UseBackColor = True
        Me.AccordionControlElement2.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement2.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Element통보하기, Me.Element통보내역, Me.AccordionControlSeparator1})
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Text = "검진 결과 통보"
        Me.AccordionControlElement2.Visible = False
        '
        'Element통보하기
        '
        Me.Element통보하기.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element통보하기.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element통보하기.Appearance.Default.Options.UseFont = True
        Me.Element통보하기.Appearance.Default.Options.UseForeColor = True
        Me.Element통보하기.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element통보하기.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element통보하기.Appearance.Hovered.Options.UseBackColor = True
        Me.Element통보하기.Appearance.Hovered.Options.UseForeColor = True
        Me.Element통보하기.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element통보하기.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element통보하기.Appearance.Normal.Options.UseBackColor = True
        Me.Element통보하기.Appearance.Normal.Options.UseForeColor = True
        Me.Element통보하기.Name = "Element통보하기"
        Me.Element통보하기.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element통보하기.Text = "통보하기"
        '
        'Element통보내역
        '
        Me.Element통보내역.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element통보내역.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element통보내역.Appearance.Default.Options.UseFont = True
        Me.Element통보내역.Appearance.Default.Options.UseForeColor = True
        Me.Element통보내역.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element통보내역.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element통보내역.Appearance.Hovered.Options.UseBackColor = True
        Me.Element통보내역.Appearance.Hovered.Options.UseForeColor = True
        Me.Element통보내역.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element통보내역.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element통보내역.Appearance.Normal.Options.UseBackColor = True
        Me.Element통보내역.Appearance.Normal.Options.UseForeColor = True
        Me.Element통보내역.Name = "Element통보내역"
        Me.Element통보내역.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element통보내역.Text = "통보내역"
        '
        'AccordionControlSeparator1
        '
        Me.AccordionControlSeparator1.Name = "AccordionControlSeparator1"
        '
        'AccordionControlElement3
        '
        Me.AccordionControlElement3.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.AccordionControlElement3.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement3.Appearance.Default.Options.UseFont = True
        Me.AccordionControlElement3.Appearance.Default.Options.UseForeColor = True
        Me.AccordionControlElement3.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.AccordionControlElement3.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement3.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement3.Appearance.Hovered.Options.UseForeColor = True
        Me.AccordionControlElement3.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.AccordionControlElement3.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControlElement3.Appearance.Normal.Options.UseBackColor = True
        Me.AccordionControlElement3.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement3.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Element검진결과자료연계})
        Me.AccordionControlElement3.Expanded = True
        Me.AccordionControlElement3.Name = "AccordionControlElement3"
        Me.AccordionControlElement3.Text = "검진 자료연계"
        '
        'Element검진결과자료연계
        '
        Me.Element검진결과자료연계.Appearance.Default.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Element검진결과자료연계.Appearance.Default.ForeColor = System.Drawing.Color.White
        Me.Element검진결과자료연계.Appearance.Default.Options.UseFont = True
        Me.Element검진결과자료연계.Appearance.Default.Options.UseForeColor = True
        Me.Element검진결과자료연계.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Element검진결과자료연계.Appearance.Hovered.ForeColor = System.Drawing.Color.White
        Me.Element검진결과자료연계.Appearance.Hovered.Options.UseBackColor = True
        Me.Element검진결과자료연계.Appearance.Hovered.Options.UseForeColor = True
        Me.Element검진결과자료연계.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Element검진결과자료연계.Appearance.Normal.ForeColor = System.Drawing.Color.White
        Me.Element검진결과자료연계.Appearance.Normal.Options.UseBackColor = True
        Me.Element검진결과자료연계.Appearance.Normal.Options.UseForeColor = True
        Me.Element검진결과자료연계.Name = "Element검진결과자료연계"
        Me.Element검진결과자료연계.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Element검진결과자료연계.Text = "검진결과 자료연계"
        '
        'AccordionControlSeparator9
        '
        Me.AccordionControlSeparator9.Name = "AccordionControlSeparator9"
        '
        'SubB형간염표면1
        '
        Me.SubB형간염표면1.Enabled = False
        Me.SubB형간염표면1.Location = New System.Drawing.Point(3, 3)
        Me.SubB형간염표면1.Name = "SubB형간염표면1"
        Me.SubB형간염표면1.Size = New System.Drawing.Size(487, 183)
        Me.SubB형간염표면1.TabIndex = 0
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit1})
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1811, 33)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'AccordionControlSeparator2
        '
        Me.AccordionControlSeparator2.Name = "AccordionControlSeparator2"
        '
        'AccordionControlSeparator3
        '
        Me.AccordionControlSeparator3.Name = "AccordionControlSeparator3"
        '
        'StackPanel4
        '
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel4.Location = New System.Drawing.Point(2, 22)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(600, 31)
        Me.StackPanel4.TabIndex = 3
        '
        'StackPanel6
        '
        Me.StackPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel6.Location = New System.Drawing.Point(2, 22)
        Me.StackPanel6.Name = "StackPanel6"
        Me.StackPanel6.Size = New System.Drawing.Size(600, 28)
        Me.StackPanel6.TabIndex = 3
        '
        'StackPanel7
        '
        Me.StackPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel7.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.StackPanel7.Location = New System.Drawing.Point(2, 22)
        Me.StackPanel7.Name = "StackPanel7"
        Me.StackPanel7.Size = New System.Drawing.Size(600, 129)
        Me.StackPanel7.TabIndex = 3
        '
        'StackPanel5
        '
        Me.StackPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel5.Location = New System.Drawing.Point(0, 77)
        Me.StackPanel5.Name = "StackPanel5"
        Me.StackPanel5.Size = New System.Drawing.Size(600, 31)
        Me.StackPanel5.TabIndex = 14
        '
        'StackPanel11
        '
        Me.StackPanel11.Location = New System.Drawing.Point(0, 40)
        Me.StackPanel11.Name = "StackPanel11"
        Me.StackPanel11.Size = New System.Drawing.Size(600, 31)
        Me.StackPanel11.TabIndex = 6
        '
        'StackPanel8
        '
        Me.StackPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel8.Location = New System.Drawing.Point(0, 3)
        Me.StackPanel8.Name = "StackPanel8"
        Me.StackPanel8.Size = New System.Drawing.Size(600, 31)
        Me.StackPanel8.TabIndex = 4
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "Item1"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "Item2"
        '
        'NavigationBarItem3
        '
        Me.NavigationBarItem3.Name = "NavigationBarItem3"
        Me.NavigationBarItem3.Text = "Item1"
        '
        'NavigationBarItem4
        '
        Me.NavigationBarItem4.Name = "NavigationBarItem4"
        Me.NavigationBarItem4.Text = "Item2"
        '
        'NavigationBarItem5
        '
        Me.NavigationBarItem5.Name = "NavigationBarItem5"
        Me.NavigationBarItem5.Text = "Item1"
        '
        'NavigationBarItem6
        '
        Me.NavigationBarItem6.Name = "NavigationBarItem6"
        Me.NavigationBarItem6.Text = "Item2"
        '
        'NavigationBarItem7
        '
        Me.NavigationBarItem7.Name = "NavigationBarItem7"
        Me.NavigationBarItem7.Text = "Item1"
        '
        'NavigationBarItem8
        '
        Me.NavigationBarItem8.Name = "NavigationBarItem8"
        Me.NavigationBarItem8.Text = "Item2"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(991, 9)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'frmMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1811, 827)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.DoubleBuffered = True
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.IconOptions.Image = CType(resources.GetObject("frmMain.IconOptions.Image"), System.Drawing.Image)
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "건강검진"
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        Me.PnlBack.ResumeLayout(False)
        CType(Me.navMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navMain.ResumeLayout(False)
        Me.Navpg일반검진.ResumeLayout(False)
        CType(Me.Tab일반, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab일반.ResumeLayout(False)
        Me.TabPage일반추가검진.ResumeLayout(False)
        CType(Me.tabSub추가검진, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSub추가검진.ResumeLayout(False)
        Me.TabPage생활습관.ResumeLayout(False)
        CType(Me.TabSub생활습관, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSub생활습관.ResumeLayout(False)
        Me.Navpg메인화면.ResumeLayout(False)
        Me.Navpg암검진.ResumeLayout(False)
        CType(Me.Tab암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab암.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        CType(Me.xTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSubBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSubBtn.ResumeLayout(False)
        CType(Me.Popup불러오기, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
