Partial Class Tool종합판정
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tool종합판정))
        Me.grp종합판정 = New DevExpress.XtraEditors.GroupControl()
        Me.pnlText기타 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd기타 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn기타 = New DevExpress.XtraEditors.SimpleButton()
        Me.txt기타 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlText생활습관 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd생활습관 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn생활습관관리 = New DevExpress.XtraEditors.SimpleButton()
        Me.txt생활습관관리 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlText유질환 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd유질환 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn유질환 = New DevExpress.XtraEditors.SimpleButton()
        Me.txt유질환 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlText의심질환 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd의심질환 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn의심질환 = New DevExpress.XtraEditors.SimpleButton()
        Me.txt의심질환 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnl유질환 = New DevExpress.XtraEditors.PanelControl()
        Me.chk유질환5 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlFour = New DevExpress.XtraEditors.PanelControl()
        Me.chk고혈압5_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk이상지질혈증5_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk당뇨5_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk폐결핵5_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnl질환의심R2 = New DevExpress.XtraEditors.PanelControl()
        Me.chk고혈압당뇨병질환의심4 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlThree = New DevExpress.XtraEditors.PanelControl()
        Me.chk당뇨병4_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk고혈압4_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnl의심질환의심 = New DevExpress.XtraEditors.PanelControl()
        Me.chk일반질환의심3 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlTwo = New DevExpress.XtraEditors.PanelControl()
        Me.txt기타질환3_10 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chk기타질환3_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk폐결핵3_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk비만3_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk난청3_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk이상지질혈증3_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk골다공증3_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk간질환3_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk빈혈증3_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk신장질환3_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk기타흉부질환3_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnl정상 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.chk정상1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk정상b2 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlOne = New DevExpress.XtraEditors.PanelControl()
        Me.cmb기타질환관리2_10 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.chk빈혈2_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk신장기능2_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk기타질환관리2_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk비활동성폐결핵2_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk이상지질혈증2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk혈압2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk간기능2_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk당뇨2_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk비만2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk골다공증관리2_8 = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.grp종합판정, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp종합판정.SuspendLayout()
        CType(Me.pnlText기타, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlText기타.SuspendLayout()
        CType(Me.txt기타.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlText생활습관, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlText생활습관.SuspendLayout()
        CType(Me.txt생활습관관리.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlText유질환, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlText유질환.SuspendLayout()
        CType(Me.txt유질환.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlText의심질환, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlText의심질환.SuspendLayout()
        CType(Me.txt의심질환.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl유질환, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl유질환.SuspendLayout()
        CType(Me.chk유질환5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlFour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFour.SuspendLayout()
        CType(Me.chk고혈압5_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk이상지질혈증5_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk당뇨5_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk폐결핵5_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl질환의심R2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl질환의심R2.SuspendLayout()
        CType(Me.chk고혈압당뇨병질환의심4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlThree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlThree.SuspendLayout()
        CType(Me.chk당뇨병4_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk고혈압4_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl의심질환의심, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl의심질환의심.SuspendLayout()
        CType(Me.chk일반질환의심3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTwo.SuspendLayout()
        CType(Me.txt기타질환3_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk기타질환3_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk폐결핵3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk비만3_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk난청3_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk이상지질혈증3_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk골다공증3_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk간질환3_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk빈혈증3_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk신장질환3_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk기타흉부질환3_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl정상, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl정상.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.chk정상1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk정상b2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlOne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOne.SuspendLayout()
        CType(Me.cmb기타질환관리2_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk빈혈2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk신장기능2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk기타질환관리2_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk비활동성폐결핵2_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk이상지질혈증2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk혈압2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk간기능2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk당뇨2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk비만2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk골다공증관리2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grp종합판정
        '
        Me.grp종합판정.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp종합판정.Appearance.Options.UseBackColor = True
        Me.grp종합판정.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp종합판정.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp종합판정.AppearanceCaption.Options.UseFont = True
        Me.grp종합판정.AppearanceCaption.Options.UseForeColor = True
        Me.grp종합판정.Controls.Add(Me.pnlText기타)
        Me.grp종합판정.Controls.Add(Me.pnlText생활습관)
        Me.grp종합판정.Controls.Add(Me.pnlText유질환)
        Me.grp종합판정.Controls.Add(Me.pnlText의심질환)
        Me.grp종합판정.Controls.Add(Me.pnl유질환)
        Me.grp종합판정.Controls.Add(Me.pnl질환의심R2)
        Me.grp종합판정.Controls.Add(Me.pnl의심질환의심)
        Me.grp종합판정.Controls.Add(Me.pnl정상)
        ButtonImageOptions1.SvgImage = CType(resources.GetObject("ButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        ButtonImageOptions1.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.Full
        ButtonImageOptions1.SvgImageSize = New System.Drawing.Size(20, 20)
        Me.grp종합판정.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("판정", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.grp종합판정.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.grp종합판정.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp종합판정.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp종합판정.Location = New System.Drawing.Point(0, 0)
        Me.grp종합판정.Name = "grp종합판정"
        Me.grp종합판정.Size = New System.Drawing.Size(522, 1188)
        Me.grp종합판정.TabIndex = 0
        Me.grp종합판정.Text = "종합판정"
        '
        'pnlText기타
        '
        Me.pnlText기타.Controls.Add(Me.btnAdd기타)
        Me.pnlText기타.Controls.Add(Me.btn기타)
        Me.pnlText기타.Controls.Add(Me.txt기타)
        Me.pnlText기타.Controls.Add(Me.LabelControl4)
        Me.pnlText기타.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlText기타.Location = New System.Drawing.Point(2, 985)
        Me.pnlText기타.Name = "pnlText기타"
        Me.pnlText기타.Size = New System.Drawing.Size(518, 182)
        Me.pnlText기타.TabIndex = 8
        '
        'btnAdd기타
        '
        Me.btnAdd기타.ImageOptions.Image = My.Resources.Resources.feature_16x16
        Me.btnAdd기타.Location = New System.Drawing.Point(461, 3)
        Me.btnAdd기타.Name = "btnAdd기타"
        Me.btnAdd기타.Size = New System.Drawing.Size(22, 20)
        Me.btnAdd기타.TabIndex = 308
        Me.btnAdd기타.TabStop = False
        '
        'btn기타
        '
        Me.btn기타.ImageOptions.Image = My.Resources.Resources.find_16x16
        Me.btn기타.Location = New System.Drawing.Point(490, 3)
        Me.btn기타.Name = "btn기타"
        Me.btn기타.Size = New System.Drawing.Size(22, 20)
        Me.btn기타.TabIndex = 306
        Me.btn기타.TabStop = False
        '
        'txt기타
        '
        Me.txt기타.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txt기타.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt기타.Location = New System.Drawing.Point(2, 29)
        Me.txt기타.Name = "txt기타"
        Me.txt기타.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt기타.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt기타.Size = New System.Drawing.Size(514, 151)
        Me.txt기타.TabIndex = 38
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl4.ImageOptions.Image = CType(resources.GetObject("LabelControl4.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl4.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 19)
        Me.LabelControl4.TabIndex = 277
        Me.LabelControl4.Tag = ""
        Me.LabelControl4.Text = "기타"
        '
        'pnlText생활습관
        '
        Me.pnlText생활습관.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlText생활습관.Appearance.Options.UseBackColor = True
        Me.pnlText생활습관.Controls.Add(Me.btnAdd생활습관)
        Me.pnlText생활습관.Controls.Add(Me.btn생활습관관리)
        Me.pnlText생활습관.Controls.Add(Me.txt생활습관관리)
        Me.pnlText생활습관.Controls.Add(Me.LabelControl3)
        Me.pnlText생활습관.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlText생활습관.Enabled = False
        Me.pnlText생활습관.Location = New System.Drawing.Point(2, 803)
        Me.pnlText생활습관.Name = "pnlText생활습관"
        Me.pnlText생활습관.Size = New System.Drawing.Size(518, 182)
        Me.pnlText생활습관.TabIndex = 7
        '
        'btnAdd생활습관
        '
        Me.btnAdd생활습관.ImageOptions.Image = My.Resources.Resources.feature_16x16
        Me.btnAdd생활습관.Location = New System.Drawing.Point(461, 4)
        Me.btnAdd생활습관.Name = "btnAdd생활습관"
        Me.btnAdd생활습관.Size = New System.Drawing.Size(22, 20)
        Me.btnAdd생활습관.TabIndex = 307
        Me.btnAdd생활습관.TabStop = False
        '
        'btn생활습관관리
        '
        Me.btn생활습관관리.ImageOptions.Image = My.Resources.Resources.find_16x16
        Me.btn생활습관관리.Location = New System.Drawing.Point(490, 4)
        Me.btn생활습관관리.Name = "btn생활습관관리"
        Me.btn생활습관관리.Size = New System.Drawing.Size(22, 20)
        Me.btn생활습관관리.TabIndex = 306
        Me.btn생활습관관리.TabStop = False
        '
        'txt생활습관관리
        '
        Me.txt생활습관관리.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txt생활습관관리.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt생활습관관리.Location = New System.Drawing.Point(2, 29)
        Me.txt생활습관관리.Name = "txt생활습관관리"
        Me.txt생활습관관리.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt생활습관관리.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt생활습관관리.Size = New System.Drawing.Size(514, 151)
        Me.txt생활습관관리.TabIndex = 37
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl3.ImageOptions.Image = CType(resources.GetObject("LabelControl3.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl3.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(117, 19)
        Me.LabelControl3.TabIndex = 277
        Me.LabelControl3.Tag = ""
        Me.LabelControl3.Text = "생활습관 관리"
        '
        'pnlText유질환
        '
        Me.pnlText유질환.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlText유질환.Appearance.Options.UseBackColor = True
        Me.pnlText유질환.Controls.Add(Me.btnAdd유질환)
        Me.pnlText유질환.Controls.Add(Me.btn유질환)
        Me.pnlText유질환.Controls.Add(Me.txt유질환)
        Me.pnlText유질환.Controls.Add(Me.LabelControl1)
        Me.pnlText유질환.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlText유질환.Enabled = False
        Me.pnlText유질환.Location = New System.Drawing.Point(2, 621)
        Me.pnlText유질환.Name = "pnlText유질환"
        Me.pnlText유질환.Size = New System.Drawing.Size(518, 182)
        Me.pnlText유질환.TabIndex = 6
        '
        'btnAdd유질환
        '
        Me.btnAdd유질환.ImageOptions.Image = My.Resources.Resources.feature_16x16
        Me.btnAdd유질환.Location = New System.Drawing.Point(461, 4)
        Me.btnAdd유질환.Name = "btnAdd유질환"
        Me.btnAdd유질환.Size = New System.Drawing.Size(22, 20)
        Me.btnAdd유질환.TabIndex = 306
        Me.btnAdd유질환.TabStop = False
        '
        'btn유질환
        '
        Me.btn유질환.ImageOptions.Image = My.Resources.Resources.find_16x16
        Me.btn유질환.Location = New System.Drawing.Point(489, 4)
        Me.btn유질환.Name = "btn유질환"
        Me.btn유질환.Size = New System.Drawing.Size(22, 20)
        Me.btn유질환.TabIndex = 305
        Me.btn유질환.TabStop = False
        '
        'txt유질환
        '
        Me.txt유질환.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txt유질환.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt유질환.Location = New System.Drawing.Point(2, 29)
        Me.txt유질환.Name = "txt유질환"
        Me.txt유질환.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt유질환.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt유질환.Size = New System.Drawing.Size(514, 151)
        Me.txt유질환.TabIndex = 36
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl1.ImageOptions.Image = CType(resources.GetObject("LabelControl1.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl1.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 19)
        Me.LabelControl1.TabIndex = 277
        Me.LabelControl1.Tag = ""
        Me.LabelControl1.Text = "유질환"
        '
        'pnlText의심질환
        '
        Me.pnlText의심질환.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlText의심질환.Appearance.Options.UseBackColor = True
        Me.pnlText의심질환.Controls.Add(Me.btnAdd의심질환)
        Me.pnlText의심질환.Controls.Add(Me.btn의심질환)
        Me.pnlText의심질환.Controls.Add(Me.txt의심질환)
        Me.pnlText의심질환.Controls.Add(Me.LabelControl2)
        Me.pnlText의심질환.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlText의심질환.Enabled = False
        Me.pnlText의심질환.Location = New System.Drawing.Point(2, 439)
        Me.pnlText의심질환.Name = "pnlText의심질환"
        Me.pnlText의심질환.Size = New System.Drawing.Size(518, 182)
        Me.pnlText의심질환.TabIndex = 5
        '
        'btnAdd의심질환
        '
        Me.btnAdd의심질환.ImageOptions.Image = My.Resources.Resources.feature_16x16
        Me.btnAdd의심질환.Location = New System.Drawing.Point(461, 4)
        Me.btnAdd의심질환.Name = "btnAdd의심질환"
        Me.btnAdd의심질환.Size = New System.Drawing.Size(22, 20)
        Me.btnAdd의심질환.TabIndex = 307
        Me.btnAdd의심질환.TabStop = False
        '
        'btn의심질환
        '
        Me.btn의심질환.ImageOptions.Image = My.Resources.Resources.find_16x16
        Me.btn의심질환.Location = New System.Drawing.Point(489, 4)
        Me.btn의심질환.LookAndFeel.SkinName = "WXI"
        Me.btn의심질환.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn의심질환.Name = "btn의심질환"
        Me.btn의심질환.Size = New System.Drawing.Size(22, 20)
        Me.btn의심질환.TabIndex = 303
        Me.btn의심질환.TabStop = False
        '
        'txt의심질환
        '
        Me.txt의심질환.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txt의심질환.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt의심질환.Location = New System.Drawing.Point(2, 29)
        Me.txt의심질환.Name = "txt의심질환"
        Me.txt의심질환.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt의심질환.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt의심질환.Size = New System.Drawing.Size(514, 151)
        Me.txt의심질환.TabIndex = 35
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.ImageOptions.Image = CType(resources.GetObject("LabelControl2.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl2.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 19)
        Me.LabelControl2.TabIndex = 277
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "의심질환"
        '
        'pnl유질환
        '
        Me.pnl유질환.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnl유질환.Appearance.Options.UseBackColor = True
        Me.pnl유질환.Controls.Add(Me.chk유질환5)
        Me.pnl유질환.Controls.Add(Me.pnlFour)
        Me.pnl유질환.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl유질환.Location = New System.Drawing.Point(2, 391)
        Me.pnl유질환.Name = "pnl유질환"
        Me.pnl유질환.Size = New System.Drawing.Size(518, 48)
        Me.pnl유질환.TabIndex = 4
        '
        'chk유질환5
        '
        Me.chk유질환5.Location = New System.Drawing.Point(5, 12)
        Me.chk유질환5.Name = "chk유질환5"
        Me.chk유질환5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk유질환5.Properties.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.chk유질환5.Properties.Appearance.Options.UseFont = True
        Me.chk유질환5.Properties.Appearance.Options.UseForeColor = True
        Me.chk유질환5.Properties.Caption = "5. 유질환(D)"
        Me.chk유질환5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk유질환5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk유질환5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk유질환5.Size = New System.Drawing.Size(112, 22)
        Me.chk유질환5.TabIndex = 30
        '
        'pnlFour
        '
        Me.pnlFour.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlFour.Appearance.Options.UseBackColor = True
        Me.pnlFour.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlFour.Controls.Add(Me.chk고혈압5_1)
        Me.pnlFour.Controls.Add(Me.chk이상지질혈증5_3)
        Me.pnlFour.Controls.Add(Me.chk당뇨5_2)
        Me.pnlFour.Controls.Add(Me.chk폐결핵5_4)
        Me.pnlFour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFour.Location = New System.Drawing.Point(2, 2)
        Me.pnlFour.Name = "pnlFour"
        Me.pnlFour.Size = New System.Drawing.Size(514, 44)
        Me.pnlFour.TabIndex = 30
        '
        'chk고혈압5_1
        '
        Me.chk고혈압5_1.Location = New System.Drawing.Point(116, 11)
        Me.chk고혈압5_1.Name = "chk고혈압5_1"
        Me.chk고혈압5_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk고혈압5_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk고혈압5_1.Properties.Appearance.Options.UseFont = True
        Me.chk고혈압5_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk고혈압5_1.Properties.Caption = "1. 고혈압"
        Me.chk고혈압5_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk고혈압5_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk고혈압5_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk고혈압5_1.Size = New System.Drawing.Size(91, 22)
        Me.chk고혈압5_1.TabIndex = 31
        '
        'chk이상지질혈증5_3
        '
        Me.chk이상지질혈증5_3.Location = New System.Drawing.Point(287, 11)
        Me.chk이상지질혈증5_3.Name = "chk이상지질혈증5_3"
        Me.chk이상지질혈증5_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk이상지질혈증5_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk이상지질혈증5_3.Properties.Appearance.Options.UseFont = True
        Me.chk이상지질혈증5_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk이상지질혈증5_3.Properties.Caption = "3. 이상지질혈증"
        Me.chk이상지질혈증5_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk이상지질혈증5_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk이상지질혈증5_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk이상지질혈증5_3.Size = New System.Drawing.Size(126, 22)
        Me.chk이상지질혈증5_3.TabIndex = 33
        '
        'chk당뇨5_2
        '
        Me.chk당뇨5_2.Location = New System.Drawing.Point(211, 11)
        Me.chk당뇨5_2.Name = "chk당뇨5_2"
        Me.chk당뇨5_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk당뇨5_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk당뇨5_2.Properties.Appearance.Options.UseFont = True
        Me.chk당뇨5_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk당뇨5_2.Properties.Caption = "2. 당뇨"
        Me.chk당뇨5_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk당뇨5_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk당뇨5_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk당뇨5_2.Size = New System.Drawing.Size(71, 22)
        Me.chk당뇨5_2.TabIndex = 32
        '
        'chk폐결핵5_4
        '
        Me.chk폐결핵5_4.Location = New System.Drawing.Point(421, 11)
        Me.chk폐결핵5_4.Name = "chk폐결핵5_4"
        Me.chk폐결핵5_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk폐결핵5_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk폐결핵5_4.Properties.Appearance.Options.UseFont = True
        Me.chk폐결핵5_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk폐결핵5_4.Properties.Caption = "4. 폐결핵"
        Me.chk폐결핵5_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk폐결핵5_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk폐결핵5_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk폐결핵5_4.Size = New System.Drawing.Size(88, 22)
        Me.chk폐결핵5_4.TabIndex = 34
        '
        'pnl질환의심R2
        '
        Me.pnl질환의심R2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnl질환의심R2.Appearance.Options.UseBackColor = True
        Me.pnl질환의심R2.Controls.Add(Me.chk고혈압당뇨병질환의심4)
        Me.pnl질환의심R2.Controls.Add(Me.pnlThree)
        Me.pnl질환의심R2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl질환의심R2.Location = New System.Drawing.Point(2, 345)
        Me.pnl질환의심R2.Name = "pnl질환의심R2"
        Me.pnl질환의심R2.Size = New System.Drawing.Size(518, 46)
        Me.pnl질환의심R2.TabIndex = 3
        '
        'chk고혈압당뇨병질환의심4
        '
        Me.chk고혈압당뇨병질환의심4.Location = New System.Drawing.Point(5, 13)
        Me.chk고혈압당뇨병질환의심4.Name = "chk고혈압당뇨병질환의심4"
        Me.chk고혈압당뇨병질환의심4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk고혈압당뇨병질환의심4.Properties.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.chk고혈압당뇨병질환의심4.Properties.Appearance.Options.UseFont = True
        Me.chk고혈압당뇨병질환의심4.Properties.Appearance.Options.UseForeColor = True
        Me.chk고혈압당뇨병질환의심4.Properties.Caption = "4. 고혈압, 당뇨병 질환의심(R2)"
        Me.chk고혈압당뇨병질환의심4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk고혈압당뇨병질환의심4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk고혈압당뇨병질환의심4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk고혈압당뇨병질환의심4.Size = New System.Drawing.Size(228, 22)
        Me.chk고혈압당뇨병질환의심4.TabIndex = 27
        '
        'pnlThree
        '
        Me.pnlThree.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlThree.Appearance.Options.UseBackColor = True
        Me.pnlThree.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlThree.Controls.Add(Me.chk당뇨병4_2)
        Me.pnlThree.Controls.Add(Me.chk고혈압4_1)
        Me.pnlThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlThree.Location = New System.Drawing.Point(2, 2)
        Me.pnlThree.Name = "pnlThree"
        Me.pnlThree.Size = New System.Drawing.Size(514, 42)
        Me.pnlThree.TabIndex = 28
        '
        'chk당뇨병4_2
        '
        Me.chk당뇨병4_2.Location = New System.Drawing.Point(364, 9)
        Me.chk당뇨병4_2.Name = "chk당뇨병4_2"
        Me.chk당뇨병4_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk당뇨병4_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk당뇨병4_2.Properties.Appearance.Options.UseFont = True
        Me.chk당뇨병4_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk당뇨병4_2.Properties.Caption = "2. 당뇨병"
        Me.chk당뇨병4_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk당뇨병4_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk당뇨병4_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk당뇨병4_2.Size = New System.Drawing.Size(95, 22)
        Me.chk당뇨병4_2.TabIndex = 29
        '
        'chk고혈압4_1
        '
        Me.chk고혈압4_1.Location = New System.Drawing.Point(252, 9)
        Me.chk고혈압4_1.Name = "chk고혈압4_1"
        Me.chk고혈압4_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk고혈압4_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk고혈압4_1.Properties.Appearance.Options.UseFont = True
        Me.chk고혈압4_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk고혈압4_1.Properties.Caption = "1. 고혈압"
        Me.chk고혈압4_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk고혈압4_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk고혈압4_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk고혈압4_1.Size = New System.Drawing.Size(95, 22)
        Me.chk고혈압4_1.TabIndex = 28
        '
        'pnl의심질환의심
        '
        Me.pnl의심질환의심.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnl의심질환의심.Appearance.Options.UseBackColor = True
        Me.pnl의심질환의심.Controls.Add(Me.chk일반질환의심3)
        Me.pnl의심질환의심.Controls.Add(Me.pnlTwo)
        Me.pnl의심질환의심.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl의심질환의심.Location = New System.Drawing.Point(2, 172)
        Me.pnl의심질환의심.Name = "pnl의심질환의심"
        Me.pnl의심질환의심.Size = New System.Drawing.Size(518, 173)
        Me.pnl의심질환의심.TabIndex = 2
        '
        'chk일반질환의심3
        '
        Me.chk일반질환의심3.Location = New System.Drawing.Point(5, 7)
        Me.chk일반질환의심3.Name = "chk일반질환의심3"
        Me.chk일반질환의심3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk일반질환의심3.Properties.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.chk일반질환의심3.Properties.Appearance.Options.UseFont = True
        Me.chk일반질환의심3.Properties.Appearance.Options.UseForeColor = True
        Me.chk일반질환의심3.Properties.Caption = "3. 일반질환의심(R1)"
        Me.chk일반질환의심3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk일반질환의심3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk일반질환의심3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk일반질환의심3.Size = New System.Drawing.Size(164, 22)
        Me.chk일반질환의심3.TabIndex = 15
        '
        'pnlTwo
        '
        Me.pnlTwo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlTwo.Appearance.Options.UseBackColor = True
        Me.pnlTwo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTwo.Controls.Add(Me.txt기타질환3_10)
        Me.pnlTwo.Controls.Add(Me.chk기타질환3_10)
        Me.pnlTwo.Controls.Add(Me.chk폐결핵3_1)
        Me.pnlTwo.Controls.Add(Me.chk비만3_9)
        Me.pnlTwo.Controls.Add(Me.chk난청3_8)
        Me.pnlTwo.Controls.Add(Me.chk이상지질혈증3_3)
        Me.pnlTwo.Controls.Add(Me.chk골다공증3_7)
        Me.pnlTwo.Controls.Add(Me.chk간질환3_4)
        Me.pnlTwo.Controls.Add(Me.chk빈혈증3_6)
        Me.pnlTwo.Controls.Add(Me.chk신장질환3_5)
        Me.pnlTwo.Controls.Add(Me.chk기타흉부질환3_2)
        Me.pnlTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTwo.Location = New System.Drawing.Point(2, 2)
        Me.pnlTwo.Name = "pnlTwo"
        Me.pnlTwo.Size = New System.Drawing.Size(514, 169)
        Me.pnlTwo.TabIndex = 16
        '
        'txt기타질환3_10
        '
        Me.txt기타질환3_10.Enabled = False
        Me.txt기타질환3_10.FocusBorderColor = System.Drawing.Color.Blue
        Me.txt기타질환3_10.IsStopKey = False
        Me.txt기타질환3_10.Location = New System.Drawing.Point(121, 136)
        Me.txt기타질환3_10.Name = "txt기타질환3_10"
        Me.txt기타질환3_10.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txt기타질환3_10.NoTextBorderWidth = 3
        Me.txt기타질환3_10.Size = New System.Drawing.Size(355, 18)
        Me.txt기타질환3_10.TabIndex = 26
        '
        'chk기타질환3_10
        '
        Me.chk기타질환3_10.Location = New System.Drawing.Point(3, 136)
        Me.chk기타질환3_10.Name = "chk기타질환3_10"
        Me.chk기타질환3_10.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk기타질환3_10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk기타질환3_10.Properties.Appearance.Options.UseFont = True
        Me.chk기타질환3_10.Properties.Appearance.Options.UseForeColor = True
        Me.chk기타질환3_10.Properties.Caption = "10. 기타질환"
        Me.chk기타질환3_10.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk기타질환3_10.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk기타질환3_10.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk기타질환3_10.Size = New System.Drawing.Size(112, 22)
        Me.chk기타질환3_10.TabIndex = 25
        '
        'chk폐결핵3_1
        '
        Me.chk폐결핵3_1.Location = New System.Drawing.Point(3, 37)
        Me.chk폐결핵3_1.Name = "chk폐결핵3_1"
        Me.chk폐결핵3_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk폐결핵3_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk폐결핵3_1.Properties.Appearance.Options.UseFont = True
        Me.chk폐결핵3_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk폐결핵3_1.Properties.Caption = "1. 폐결핵"
        Me.chk폐결핵3_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk폐결핵3_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk폐결핵3_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk폐결핵3_1.Size = New System.Drawing.Size(93, 22)
        Me.chk폐결핵3_1.TabIndex = 16
        '
        'chk비만3_9
        '
        Me.chk비만3_9.Location = New System.Drawing.Point(118, 103)
        Me.chk비만3_9.Name = "chk비만3_9"
        Me.chk비만3_9.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk비만3_9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk비만3_9.Properties.Appearance.Options.UseFont = True
        Me.chk비만3_9.Properties.Appearance.Options.UseForeColor = True
        Me.chk비만3_9.Properties.Caption = "9. 비만"
        Me.chk비만3_9.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk비만3_9.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk비만3_9.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk비만3_9.Size = New System.Drawing.Size(95, 22)
        Me.chk비만3_9.TabIndex = 24
        '
        'chk난청3_8
        '
        Me.chk난청3_8.Location = New System.Drawing.Point(3, 103)
        Me.chk난청3_8.Name = "chk난청3_8"
        Me.chk난청3_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk난청3_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk난청3_8.Properties.Appearance.Options.UseFont = True
        Me.chk난청3_8.Properties.Appearance.Options.UseForeColor = True
        Me.chk난청3_8.Properties.Caption = "8. 난청"
        Me.chk난청3_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk난청3_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk난청3_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk난청3_8.Size = New System.Drawing.Size(81, 22)
        Me.chk난청3_8.TabIndex = 23
        '
        'chk이상지질혈증3_3
        '
        Me.chk이상지질혈증3_3.Location = New System.Drawing.Point(259, 37)
        Me.chk이상지질혈증3_3.Name = "chk이상지질혈증3_3"
        Me.chk이상지질혈증3_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk이상지질혈증3_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk이상지질혈증3_3.Properties.Appearance.Options.UseFont = True
        Me.chk이상지질혈증3_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk이상지질혈증3_3.Properties.Caption = "3. 이상지질혈증"
        Me.chk이상지질혈증3_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk이상지질혈증3_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk이상지질혈증3_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk이상지질혈증3_3.Size = New System.Drawing.Size(133, 22)
        Me.chk이상지질혈증3_3.TabIndex = 18
        '
        'chk골다공증3_7
        '
        Me.chk골다공증3_7.Location = New System.Drawing.Point(259, 70)
        Me.chk골다공증3_7.Name = "chk골다공증3_7"
        Me.chk골다공증3_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk골다공증3_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk골다공증3_7.Properties.Appearance.Options.UseFont = True
        Me.chk골다공증3_7.Properties.Appearance.Options.UseForeColor = True
        Me.chk골다공증3_7.Properties.Caption = "7. 골다공증(54/66세 여)"
        Me.chk골다공증3_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk골다공증3_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk골다공증3_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk골다공증3_7.Size = New System.Drawing.Size(207, 22)
        Me.chk골다공증3_7.TabIndex = 22
        '
        'chk간질환3_4
        '
        Me.chk간질환3_4.Location = New System.Drawing.Point(404, 37)
        Me.chk간질환3_4.Name = "chk간질환3_4"
        Me.chk간질환3_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk간질환3_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk간질환3_4.Properties.Appearance.Options.UseFont = True
        Me.chk간질환3_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk간질환3_4.Properties.Caption = "4. 간질환"
        Me.chk간질환3_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk간질환3_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk간질환3_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk간질환3_4.Size = New System.Drawing.Size(91, 22)
        Me.chk간질환3_4.TabIndex = 19
        '
        'chk빈혈증3_6
        '
        Me.chk빈혈증3_6.Location = New System.Drawing.Point(118, 70)
        Me.chk빈혈증3_6.Name = "chk빈혈증3_6"
        Me.chk빈혈증3_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk빈혈증3_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk빈혈증3_6.Properties.Appearance.Options.UseFont = True
        Me.chk빈혈증3_6.Properties.Appearance.Options.UseForeColor = True
        Me.chk빈혈증3_6.Properties.Caption = "6. 빈혈증"
        Me.chk빈혈증3_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk빈혈증3_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk빈혈증3_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk빈혈증3_6.Size = New System.Drawing.Size(95, 22)
        Me.chk빈혈증3_6.TabIndex = 21
        '
        'chk신장질환3_5
        '
        Me.chk신장질환3_5.Location = New System.Drawing.Point(3, 70)
        Me.chk신장질환3_5.Name = "chk신장질환3_5"
        Me.chk신장질환3_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk신장질환3_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk신장질환3_5.Properties.Appearance.Options.UseFont = True
        Me.chk신장질환3_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk신장질환3_5.Properties.Caption = "5. 신장질환"
        Me.chk신장질환3_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk신장질환3_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk신장질환3_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk신장질환3_5.Size = New System.Drawing.Size(105, 22)
        Me.chk신장질환3_5.TabIndex = 20
        '
        'chk기타흉부질환3_2
        '
        Me.chk기타흉부질환3_2.Location = New System.Drawing.Point(118, 37)
        Me.chk기타흉부질환3_2.Name = "chk기타흉부질환3_2"
        Me.chk기타흉부질환3_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk기타흉부질환3_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk기타흉부질환3_2.Properties.Appearance.Options.UseFont = True
        Me.chk기타흉부질환3_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk기타흉부질환3_2.Properties.Caption = "2. 기타흉부질환"
        Me.chk기타흉부질환3_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk기타흉부질환3_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk기타흉부질환3_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk기타흉부질환3_2.Size = New System.Drawing.Size(132, 22)
        Me.chk기타흉부질환3_2.TabIndex = 17
        '
        'pnl정상
        '
        Me.pnl정상.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnl정상.Appearance.Options.UseBackColor = True
        Me.pnl정상.Controls.Add(Me.PanelControl2)
        Me.pnl정상.Controls.Add(Me.chk정상b2)
        Me.pnl정상.Controls.Add(Me.pnlOne)
        Me.pnl정상.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl정상.Location = New System.Drawing.Point(2, 25)
        Me.pnl정상.Name = "pnl정상"
        Me.pnl정상.Size = New System.Drawing.Size(518, 147)
        Me.pnl정상.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.chk정상1)
        Me.PanelControl2.Location = New System.Drawing.Point(7, 8)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(76, 28)
        Me.PanelControl2.TabIndex = 0
        '
        'chk정상1
        '
        Me.chk정상1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk정상1.EditValue = True
        Me.chk정상1.Location = New System.Drawing.Point(0, 0)
        Me.chk정상1.Name = "chk정상1"
        Me.chk정상1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk정상1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk정상1.Properties.Appearance.Options.UseFont = True
        Me.chk정상1.Properties.Appearance.Options.UseForeColor = True
        Me.chk정상1.Properties.Caption = "1. 정상"
        Me.chk정상1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk정상1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk정상1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk정상1.Size = New System.Drawing.Size(76, 28)
        Me.chk정상1.TabIndex = 1
        '
        'chk정상b2
        '
        Me.chk정상b2.Location = New System.Drawing.Point(89, 11)
        Me.chk정상b2.Name = "chk정상b2"
        Me.chk정상b2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk정상b2.Properties.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.chk정상b2.Properties.Appearance.Options.UseFont = True
        Me.chk정상b2.Properties.Appearance.Options.UseForeColor = True
        Me.chk정상b2.Properties.Caption = "2. 정상B"
        Me.chk정상b2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk정상b2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk정상b2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk정상b2.Size = New System.Drawing.Size(92, 22)
        Me.chk정상b2.TabIndex = 2
        '
        'pnlOne
        '
        Me.pnlOne.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlOne.Appearance.Options.UseBackColor = True
        Me.pnlOne.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOne.Controls.Add(Me.cmb기타질환관리2_10)
        Me.pnlOne.Controls.Add(Me.chk빈혈2_7)
        Me.pnlOne.Controls.Add(Me.chk신장기능2_6)
        Me.pnlOne.Controls.Add(Me.chk기타질환관리2_10)
        Me.pnlOne.Controls.Add(Me.chk비활동성폐결핵2_9)
        Me.pnlOne.Controls.Add(Me.chk이상지질혈증2_3)
        Me.pnlOne.Controls.Add(Me.chk혈압2_2)
        Me.pnlOne.Controls.Add(Me.chk간기능2_4)
        Me.pnlOne.Controls.Add(Me.chk당뇨2_5)
        Me.pnlOne.Controls.Add(Me.chk비만2_1)
        Me.pnlOne.Controls.Add(Me.chk골다공증관리2_8)
        Me.pnlOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOne.Location = New System.Drawing.Point(2, 2)
        Me.pnlOne.Name = "pnlOne"
        Me.pnlOne.Size = New System.Drawing.Size(514, 143)
        Me.pnlOne.TabIndex = 3
        '
        'cmb기타질환관리2_10
        '
        Me.cmb기타질환관리2_10.Enabled = False
        Me.cmb기타질환관리2_10.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmb기타질환관리2_10.IsStopKey = False
        Me.cmb기타질환관리2_10.Location = New System.Drawing.Point(234, 108)
        Me.cmb기타질환관리2_10.Name = "cmb기타질환관리2_10"
        Me.cmb기타질환관리2_10.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmb기타질환관리2_10.NoTextBorderWidth = 3
        Me.cmb기타질환관리2_10.Properties.AutoHeight = False
        Me.cmb기타질환관리2_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmb기타질환관리2_10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmb기타질환관리2_10.Size = New System.Drawing.Size(158, 23)
        Me.cmb기타질환관리2_10.TabIndex = 13
        '
        'chk빈혈2_7
        '
        Me.chk빈혈2_7.Location = New System.Drawing.Point(380, 42)
        Me.chk빈혈2_7.Name = "chk빈혈2_7"
        Me.chk빈혈2_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk빈혈2_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk빈혈2_7.Properties.Appearance.Options.UseFont = True
        Me.chk빈혈2_7.Properties.Appearance.Options.UseForeColor = True
        Me.chk빈혈2_7.Properties.Caption = "7. 빈혈"
        Me.chk빈혈2_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk빈혈2_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk빈혈2_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk빈혈2_7.Size = New System.Drawing.Size(79, 22)
        Me.chk빈혈2_7.TabIndex = 9
        '
        'chk신장기능2_6
        '
        Me.chk신장기능2_6.Location = New System.Drawing.Point(270, 42)
        Me.chk신장기능2_6.Name = "chk신장기능2_6"
        Me.chk신장기능2_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk신장기능2_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk신장기능2_6.Properties.Appearance.Options.UseFont = True
        Me.chk신장기능2_6.Properties.Appearance.Options.UseForeColor = True
        Me.chk신장기능2_6.Properties.Caption = "6. 신장기능"
        Me.chk신장기능2_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk신장기능2_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk신장기능2_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk신장기능2_6.Size = New System.Drawing.Size(104, 22)
        Me.chk신장기능2_6.TabIndex = 8
        '
        'chk기타질환관리2_10
        '
        Me.chk기타질환관리2_10.Location = New System.Drawing.Point(87, 108)
        Me.chk기타질환관리2_10.Name = "chk기타질환관리2_10"
        Me.chk기타질환관리2_10.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk기타질환관리2_10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk기타질환관리2_10.Properties.Appearance.Options.UseFont = True
        Me.chk기타질환관리2_10.Properties.Appearance.Options.UseForeColor = True
        Me.chk기타질환관리2_10.Properties.Caption = "10. 기타질환관리"
        Me.chk기타질환관리2_10.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk기타질환관리2_10.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk기타질환관리2_10.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk기타질환관리2_10.Size = New System.Drawing.Size(141, 22)
        Me.chk기타질환관리2_10.TabIndex = 12
        '
        'chk비활동성폐결핵2_9
        '
        Me.chk비활동성폐결핵2_9.Location = New System.Drawing.Point(315, 75)
        Me.chk비활동성폐결핵2_9.Name = "chk비활동성폐결핵2_9"
        Me.chk비활동성폐결핵2_9.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk비활동성폐결핵2_9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk비활동성폐결핵2_9.Properties.Appearance.Options.UseFont = True
        Me.chk비활동성폐결핵2_9.Properties.Appearance.Options.UseForeColor = True
        Me.chk비활동성폐결핵2_9.Properties.Caption = "9. 비활동성 폐결핵"
        Me.chk비활동성폐결핵2_9.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk비활동성폐결핵2_9.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk비활동성폐결핵2_9.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk비활동성폐결핵2_9.Size = New System.Drawing.Size(151, 22)
        Me.chk비활동성폐결핵2_9.TabIndex = 11
        '
        'chk이상지질혈증2_3
        '
        Me.chk이상지질혈증2_3.Location = New System.Drawing.Point(361, 9)
        Me.chk이상지질혈증2_3.Name = "chk이상지질혈증2_3"
        Me.chk이상지질혈증2_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk이상지질혈증2_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk이상지질혈증2_3.Properties.Appearance.Options.UseFont = True
        Me.chk이상지질혈증2_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk이상지질혈증2_3.Properties.Caption = "3. 이상지질혈증"
        Me.chk이상지질혈증2_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk이상지질혈증2_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk이상지질혈증2_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk이상지질혈증2_3.Size = New System.Drawing.Size(130, 22)
        Me.chk이상지질혈증2_3.TabIndex = 5
        '
        'chk혈압2_2
        '
        Me.chk혈압2_2.Location = New System.Drawing.Point(270, 9)
        Me.chk혈압2_2.Name = "chk혈압2_2"
        Me.chk혈압2_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk혈압2_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk혈압2_2.Properties.Appearance.Options.UseFont = True
        Me.chk혈압2_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk혈압2_2.Properties.Caption = "2. 혈압"
        Me.chk혈압2_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk혈압2_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk혈압2_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk혈압2_2.Size = New System.Drawing.Size(79, 22)
        Me.chk혈압2_2.TabIndex = 4
        '
        'chk간기능2_4
        '
        Me.chk간기능2_4.Location = New System.Drawing.Point(87, 42)
        Me.chk간기능2_4.Name = "chk간기능2_4"
        Me.chk간기능2_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk간기능2_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk간기능2_4.Properties.Appearance.Options.UseFont = True
        Me.chk간기능2_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk간기능2_4.Properties.Caption = "4. 간기능"
        Me.chk간기능2_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk간기능2_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk간기능2_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk간기능2_4.Size = New System.Drawing.Size(92, 22)
        Me.chk간기능2_4.TabIndex = 6
        '
        'chk당뇨2_5
        '
        Me.chk당뇨2_5.Location = New System.Drawing.Point(185, 42)
        Me.chk당뇨2_5.Name = "chk당뇨2_5"
        Me.chk당뇨2_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk당뇨2_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk당뇨2_5.Properties.Appearance.Options.UseFont = True
        Me.chk당뇨2_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk당뇨2_5.Properties.Caption = "5. 당뇨"
        Me.chk당뇨2_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk당뇨2_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk당뇨2_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk당뇨2_5.Size = New System.Drawing.Size(79, 22)
        Me.chk당뇨2_5.TabIndex = 7
        '
        'chk비만2_1
        '
        Me.chk비만2_1.Location = New System.Drawing.Point(185, 9)
        Me.chk비만2_1.Name = "chk비만2_1"
        Me.chk비만2_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk비만2_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk비만2_1.Properties.Appearance.Options.UseFont = True
        Me.chk비만2_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk비만2_1.Properties.Caption = "1. 비만"
        Me.chk비만2_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk비만2_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk비만2_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk비만2_1.Size = New System.Drawing.Size(79, 22)
        Me.chk비만2_1.TabIndex = 3
        '
        'chk골다공증관리2_8
        '
        Me.chk골다공증관리2_8.Location = New System.Drawing.Point(87, 75)
        Me.chk골다공증관리2_8.Name = "chk골다공증관리2_8"
        Me.chk골다공증관리2_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk골다공증관리2_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk골다공증관리2_8.Properties.Appearance.Options.UseFont = True
        Me.chk골다공증관리2_8.Properties.Appearance.Options.UseForeColor = True
        Me.chk골다공증관리2_8.Properties.Caption = "8. 골다공증관리(54/66세 여)"
        Me.chk골다공증관리2_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk골다공증관리2_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk골다공증관리2_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk골다공증관리2_8.Size = New System.Drawing.Size(219, 22)
        Me.chk골다공증관리2_8.TabIndex = 10
        '
        'Tool종합판정
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp종합판정)
        Me.Name = "Tool종합판정"
        Me.Size = New System.Drawing.Size(522, 1188)
        CType(Me.grp종합판정, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp종합판정.ResumeLayout(False)
        CType(Me.pnlText기타, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlText기타.ResumeLayout(False)
        CType(Me.txt기타.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlText생활습관, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlText생활습관.ResumeLayout(False)
        CType(Me.txt생활습관관리.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlText유질환, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlText유질환.ResumeLayout(False)
        CType(Me.txt유질환.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlText의심질환, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlText의심질환.ResumeLayout(False)
        CType(Me.txt의심질환.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl유질환, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl유질환.ResumeLayout(False)
        CType(Me.chk유질환5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlFour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFour.ResumeLayout(False)
        CType(Me.chk고혈압5_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk이상지질혈증5_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk당뇨5_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk폐결핵5_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl질환의심R2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl질환의심R2.ResumeLayout(False)
        CType(Me.chk고혈압당뇨병질환의심4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlThree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlThree.ResumeLayout(False)
        CType(Me.chk당뇨병4_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk고혈압4_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl의심질환의심, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl의심질환의심.ResumeLayout(False)
        CType(Me.chk일반질환의심3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTwo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTwo.ResumeLayout(False)
        CType(Me.txt기타질환3_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk기타질환3_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk폐결핵3_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk비만3_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk난청3_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk이상지질혈증3_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk골다공증3_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk간질환3_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk빈혈증3_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk신장질환3_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk기타흉부질환3_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl정상, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl정상.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.chk정상1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk정상b2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlOne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOne.ResumeLayout(False)
        CType(Me.cmb기타질환관리2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk빈혈2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk신장기능2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk기타질환관리2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk비활동성폐결핵2_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk이상지질혈증2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk혈압2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk간기능2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk당뇨2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk비만2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk골다공증관리2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
