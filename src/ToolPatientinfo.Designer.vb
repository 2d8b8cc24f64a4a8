<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolPatientinfo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '이 프로시저는 Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToolPatientinfo))
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.lbJuso = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.lbEmail = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbPhone = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.lbMobile = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lbArea = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.lbjungNum = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lbChart = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lbSexAge = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbyyyy = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lbJumin = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ToolGumjinScreen1 = New tallaLia.ToolGumjinScreen()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.LabelControl12)
        Me.StackPanel3.Controls.Add(Me.lbJuso)
        Me.StackPanel3.Controls.Add(Me.LabelControl18)
        Me.StackPanel3.Controls.Add(Me.lbEmail)
        Me.StackPanel3.Location = New System.Drawing.Point(0, 68)
        Me.StackPanel3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.StackPanel3.LookAndFeel.SkinName = "WXI"
        Me.StackPanel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(1258, 34)
        Me.StackPanel3.TabIndex = 293
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl12.ImageOptions.Image = CType(resources.GetObject("LabelControl12.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl12.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl12.TabIndex = 285
        Me.LabelControl12.Tag = ""
        Me.LabelControl12.Text = "주소"
        '
        'lbJuso
        '
        Me.lbJuso.Appearance.BackColor = System.Drawing.Color.White
        Me.lbJuso.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbJuso.Appearance.Options.UseBackColor = True
        Me.lbJuso.Appearance.Options.UseFont = True
        Me.lbJuso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbJuso.Location = New System.Drawing.Point(118, 6)
        Me.lbJuso.Name = "lbJuso"
        Me.lbJuso.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbJuso.Size = New System.Drawing.Size(626, 21)
        Me.lbJuso.TabIndex = 286
        Me.lbJuso.Text = "                                               " &
    "                                                                 " &
    "   "
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl18.ImageOptions.Image = CType(resources.GetObject("LabelControl18.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl18.Location = New System.Drawing.Point(750, 7)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl18.TabIndex = 277
        Me.LabelControl18.Tag = ""
        Me.LabelControl18.Text = "이메일"
        '
        'lbEmail
        '
        Me.lbEmail.Appearance.BackColor = System.Drawing.Color.White
        Me.lbEmail.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbEmail.Appearance.Options.UseBackColor = True
        Me.lbEmail.Appearance.Options.UseFont = True
        Me.lbEmail.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbEmail.Location = New System.Drawing.Point(865, 6)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbEmail.Size = New System.Drawing.Size(377, 21)
        Me.lbEmail.TabIndex = 283
        Me.lbEmail.Text = "                                "
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl4.ImageOptions.Image = CType(resources.GetObject("LabelControl4.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl4.Location = New System.Drawing.Point(252, 7)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl4.TabIndex = 278
        Me.LabelControl4.Tag = ""
        Me.LabelControl4.Text = "전화번호"
        '
        'lbPhone
        '
        Me.lbPhone.Appearance.BackColor = System.Drawing.Color.White
        Me.lbPhone.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbPhone.Appearance.Options.UseBackColor = True
        Me.lbPhone.Appearance.Options.UseFont = True
        Me.lbPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbPhone.Location = New System.Drawing.Point(367, 6)
        Me.lbPhone.Name = "lbPhone"
        Me.lbPhone.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbPhone.Size = New System.Drawing.Size(128, 21)
        Me.lbPhone.TabIndex = 284
        Me.lbPhone.Text = "                                "
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl22.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl22.ImageOptions.Image = CType(resources.GetObject("LabelControl22.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl22.Location = New System.Drawing.Point(501, 7)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl22.TabIndex = 289
        Me.LabelControl22.Tag = ""
        Me.LabelControl22.Text = "휴대폰번호"
        '
        'lbMobile
        '
        Me.lbMobile.Appearance.BackColor = System.Drawing.Color.White
        Me.lbMobile.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbMobile.Appearance.Options.UseBackColor = True
        Me.lbMobile.Appearance.Options.UseFont = True
        Me.lbMobile.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbMobile.Location = New System.Drawing.Point(616, 6)
        Me.lbMobile.Name = "lbMobile"
        Me.lbMobile.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbMobile.Size = New System.Drawing.Size(128, 21)
        Me.lbMobile.TabIndex = 290
        Me.lbMobile.Text = "                                "
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.LabelControl13)
        Me.StackPanel2.Controls.Add(Me.lbArea)
        Me.StackPanel2.Controls.Add(Me.LabelControl4)
        Me.StackPanel2.Controls.Add(Me.lbPhone)
        Me.StackPanel2.Controls.Add(Me.LabelControl22)
        Me.StackPanel2.Controls.Add(Me.lbMobile)
        Me.StackPanel2.Controls.Add(Me.LabelControl17)
        Me.StackPanel2.Controls.Add(Me.lbjungNum)
        Me.StackPanel2.Location = New System.Drawing.Point(0, 34)
        Me.StackPanel2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.StackPanel2.LookAndFeel.SkinName = "WXI"
        Me.StackPanel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(1258, 34)
        Me.StackPanel2.TabIndex = 292
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl13.ImageOptions.Image = CType(resources.GetObject("LabelControl13.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl13.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl13.TabIndex = 276
        Me.LabelControl13.Tag = ""
        Me.LabelControl13.Text = "지역"
        '
        'lbArea
        '
        Me.lbArea.Appearance.BackColor = System.Drawing.Color.White
        Me.lbArea.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbArea.Appearance.Options.UseBackColor = True
        Me.lbArea.Appearance.Options.UseFont = True
        Me.lbArea.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbArea.Location = New System.Drawing.Point(118, 6)
        Me.lbArea.Name = "lbArea"
        Me.lbArea.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbArea.Size = New System.Drawing.Size(128, 21)
        Me.lbArea.TabIndex = 279
        Me.lbArea.Text = "                                "
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl17.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl17.ImageOptions.Image = CType(resources.GetObject("LabelControl17.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl17.Location = New System.Drawing.Point(750, 7)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl17.TabIndex = 276
        Me.LabelControl17.Tag = ""
        Me.LabelControl17.Text = "증번호"
        '
        'lbjungNum
        '
        Me.lbjungNum.Appearance.BackColor = System.Drawing.Color.White
        Me.lbjungNum.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbjungNum.Appearance.Options.UseBackColor = True
        Me.lbjungNum.Appearance.Options.UseFont = True
        Me.lbjungNum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbjungNum.Location = New System.Drawing.Point(865, 6)
        Me.lbjungNum.Name = "lbjungNum"
        Me.lbjungNum.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbjungNum.Size = New System.Drawing.Size(128, 21)
        Me.lbjungNum.TabIndex = 279
        Me.lbjungNum.Text = "                                "
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl3.ImageOptions.Image = CType(resources.GetObject("LabelControl3.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl3.Location = New System.Drawing.Point(252, 7)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl3.TabIndex = 277
        Me.LabelControl3.Tag = ""
        Me.LabelControl3.Text = "대상자 성명"
        '
        'lbName
        '
        Me.lbName.Appearance.BackColor = System.Drawing.Color.White
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.Options.UseBackColor = True
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbName.Location = New System.Drawing.Point(367, 6)
        Me.lbName.Name = "lbName"
        Me.lbName.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbName.Size = New System.Drawing.Size(128, 21)
        Me.lbName.TabIndex = 283
        Me.lbName.Text = "                                "
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl8.ImageOptions.Image = CType(resources.GetObject("LabelControl8.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl8.Location = New System.Drawing.Point(501, 7)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl8.TabIndex = 277
        Me.LabelControl8.Tag = ""
        Me.LabelControl8.Text = "차트번호"
        '
        'lbChart
        '
        Me.lbChart.Appearance.BackColor = System.Drawing.Color.White
        Me.lbChart.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbChart.Appearance.Options.UseBackColor = True
        Me.lbChart.Appearance.Options.UseFont = True
        Me.lbChart.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbChart.Location = New System.Drawing.Point(616, 6)
        Me.lbChart.Name = "lbChart"
        Me.lbChart.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbChart.Size = New System.Drawing.Size(128, 21)
        Me.lbChart.TabIndex = 283
        Me.lbChart.Text = "                                "
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl14.ImageOptions.Image = CType(resources.GetObject("LabelControl14.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl14.Location = New System.Drawing.Point(999, 7)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl14.TabIndex = 277
        Me.LabelControl14.Tag = ""
        Me.LabelControl14.Text = "성별/나이"
        '
        'lbSexAge
        '
        Me.lbSexAge.Appearance.BackColor = System.Drawing.Color.White
        Me.lbSexAge.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbSexAge.Appearance.Options.UseBackColor = True
        Me.lbSexAge.Appearance.Options.UseFont = True
        Me.lbSexAge.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbSexAge.Location = New System.Drawing.Point(1114, 6)
        Me.lbSexAge.Name = "lbSexAge"
        Me.lbSexAge.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbSexAge.Size = New System.Drawing.Size(128, 21)
        Me.lbSexAge.TabIndex = 283
        Me.lbSexAge.Text = "                                "
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.LabelControl2)
        Me.StackPanel1.Controls.Add(Me.lbyyyy)
        Me.StackPanel1.Controls.Add(Me.LabelControl3)
        Me.StackPanel1.Controls.Add(Me.lbName)
        Me.StackPanel1.Controls.Add(Me.LabelControl8)
        Me.StackPanel1.Controls.Add(Me.lbChart)
        Me.StackPanel1.Controls.Add(Me.LabelControl7)
        Me.StackPanel1.Controls.Add(Me.lbJumin)
        Me.StackPanel1.Controls.Add(Me.LabelControl14)
        Me.StackPanel1.Controls.Add(Me.lbSexAge)
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.StackPanel1.LookAndFeel.SkinName = "WXI"
        Me.StackPanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(1258, 34)
        Me.StackPanel1.TabIndex = 291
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
        Me.LabelControl2.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl2.TabIndex = 276
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "검진사업년도"
        '
        'lbyyyy
        '
        Me.lbyyyy.Appearance.BackColor = System.Drawing.Color.White
        Me.lbyyyy.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbyyyy.Appearance.Options.UseBackColor = True
        Me.lbyyyy.Appearance.Options.UseFont = True
        Me.lbyyyy.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbyyyy.Location = New System.Drawing.Point(118, 6)
        Me.lbyyyy.Name = "lbyyyy"
        Me.lbyyyy.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbyyyy.Size = New System.Drawing.Size(128, 21)
        Me.lbyyyy.TabIndex = 279
        Me.lbyyyy.Text = "                                "
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl7.ImageOptions.Image = CType(resources.GetObject("LabelControl7.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl7.Location = New System.Drawing.Point(750, 7)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl7.TabIndex = 276
        Me.LabelControl7.Tag = ""
        Me.LabelControl7.Text = "주민등록번호"
        '
        'lbJumin
        '
        Me.lbJumin.Appearance.BackColor = System.Drawing.Color.White
        Me.lbJumin.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbJumin.Appearance.Options.UseBackColor = True
        Me.lbJumin.Appearance.Options.UseFont = True
        Me.lbJumin.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbJumin.Location = New System.Drawing.Point(865, 6)
        Me.lbJumin.Name = "lbJumin"
        Me.lbJumin.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbJumin.Size = New System.Drawing.Size(128, 21)
        Me.lbJumin.TabIndex = 279
        Me.lbJumin.Text = "                                "
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1260, 160)
        Me.XtraTabControl1.TabIndex = 298
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Controls.Add(Me.StackPanel3)
        Me.XtraTabPage1.Controls.Add(Me.StackPanel2)
        Me.XtraTabPage1.Controls.Add(Me.StackPanel1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1258, 135)
        Me.XtraTabPage1.Text = "환자정보"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.AutoScroll = True
        Me.XtraTabPage2.Controls.Add(Me.ToolGumjinScreen1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1258, 118)
        Me.XtraTabPage2.Text = "검진 상세정보"
        '
        'ToolGumjinScreen1
        '
        Me.ToolGumjinScreen1.Location = New System.Drawing.Point(9, 7)
        Me.ToolGumjinScreen1.Name = "ToolGumjinScreen1"
        Me.ToolGumjinScreen1.Size = New System.Drawing.Size(1258, 89)
        Me.ToolGumjinScreen1.TabIndex = 0
        '
        'ToolPatientinfo
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "ToolPatientinfo"
        Me.Size = New System.Drawing.Size(1260, 160)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbJuso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbPhone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbSexAge As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbChart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbjungNum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbArea As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbJumin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbyyyy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ToolGumjinScreen1 As ToolGumjinScreen
End Class
