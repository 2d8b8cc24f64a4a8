<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolLifestyleInfo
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToolLifestyleInfo))
        Dim ItemsCollection1 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection2 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection3 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection4 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection5 As ItemsCollection = New ItemsCollection()
        Me.spnl생활습관Top = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbDoctorLicense = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbDoctorName = New DevExpress.XtraEditors.LabelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.btnDoctorSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.검진정보검진일자 = New tallaLia.Toolcheckup()
        Me.검진정보판정일자 = New tallaLia.Toolcheckup()
        Me.검진정보검진장소 = New tallaLia.Toolcheckup()
        Me.생활습관결과통보방법 = New tallaLia.Toolcheckup()
        Me.생활습관결과통보일 = New tallaLia.Toolcheckup()
        Me.Tool총액 = New tallaLia.ToolClaim()
        CType(Me.spnl생활습관Top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnl생활습관Top.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'spnl생활습관Top
        '
        Me.spnl생활습관Top.Controls.Add(Me.검진정보검진일자)
        Me.spnl생활습관Top.Controls.Add(Me.검진정보판정일자)
        Me.spnl생활습관Top.Controls.Add(Me.검진정보검진장소)
        Me.spnl생활습관Top.Controls.Add(Me.생활습관결과통보방법)
        Me.spnl생활습관Top.Controls.Add(Me.생활습관결과통보일)
        Me.spnl생활습관Top.Controls.Add(Me.PanelControl1)
        Me.spnl생활습관Top.Controls.Add(Me.Tool총액)
        Me.spnl생활습관Top.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spnl생활습관Top.Location = New System.Drawing.Point(0, 0)
        Me.spnl생활습관Top.Name = "spnl생활습관Top"
        Me.spnl생활습관Top.Size = New System.Drawing.Size(1848, 47)
        Me.spnl생활습관Top.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.lbDoctorLicense)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.lbDoctorName)
        Me.PanelControl1.Controls.Add(Me.lbName)
        Me.PanelControl1.Controls.Add(Me.btnDoctorSearch)
        Me.PanelControl1.Location = New System.Drawing.Point(1092, 11)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(220, 25)
        Me.PanelControl1.TabIndex = 6
        '
        'lbDoctorLicense
        '
        Me.lbDoctorLicense.Appearance.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDoctorLicense.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbDoctorLicense.Appearance.Options.UseFont = True
        Me.lbDoctorLicense.Appearance.Options.UseForeColor = True
        Me.lbDoctorLicense.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbDoctorLicense.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbDoctorLicense.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbDoctorLicense.Location = New System.Drawing.Point(336, 0)
        Me.lbDoctorLicense.Name = "lbDoctorLicense"
        Me.lbDoctorLicense.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lbDoctorLicense.Size = New System.Drawing.Size(88, 25)
        Me.lbDoctorLicense.TabIndex = 7
        Me.lbDoctorLicense.Text = "0123456"
        Me.lbDoctorLicense.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.ImageOptions.Image = CType(resources.GetObject("LabelControl2.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl2.Location = New System.Drawing.Point(218, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(118, 25)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "검진면허번호 :"
        Me.LabelControl2.Visible = False
        '
        'lbDoctorName
        '
        Me.lbDoctorName.Appearance.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbDoctorName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbDoctorName.Appearance.Options.UseFont = True
        Me.lbDoctorName.Appearance.Options.UseForeColor = True
        Me.lbDoctorName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbDoctorName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbDoctorName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbDoctorName.Location = New System.Drawing.Point(130, 0)
        Me.lbDoctorName.Name = "lbDoctorName"
        Me.lbDoctorName.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.lbDoctorName.Size = New System.Drawing.Size(88, 25)
        Me.lbDoctorName.TabIndex = 5
        Me.lbDoctorName.Text = "홍길동"
        '
        'lbName
        '
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbName.ImageOptions.Image = CType(resources.GetObject("lbName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbName.Location = New System.Drawing.Point(25, 0)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(105, 25)
        Me.lbName.TabIndex = 2
        Me.lbName.Tag = ""
        Me.lbName.Text = "검진의사명 :"
        '
        'btnDoctorSearch
        '
        Me.btnDoctorSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDoctorSearch.Appearance.Options.UseBackColor = True
        Me.btnDoctorSearch.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDoctorSearch.AppearanceHovered.Options.UseBackColor = True
        Me.btnDoctorSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDoctorSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnDoctorSearch.ImageOptions.SvgImage = My.Resources.Resources.actions_zoom
        Me.btnDoctorSearch.ImageOptions.SvgImageSize = New System.Drawing.Size(18, 18)
        Me.btnDoctorSearch.Location = New System.Drawing.Point(0, 0)
        Me.btnDoctorSearch.LookAndFeel.SkinName = "WXI"
        Me.btnDoctorSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDoctorSearch.Name = "btnDoctorSearch"
        Me.btnDoctorSearch.Size = New System.Drawing.Size(25, 25)
        Me.btnDoctorSearch.TabIndex = 6
        '
        '검진정보검진일자
        '
        Me.검진정보검진일자.AllEnabled = True
        Me.검진정보검진일자.AllowDecimal = False
        Me.검진정보검진일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보검진일자.Appearance.Options.UseBackColor = True
        Me.검진정보검진일자.CheckEnabled = True
        Me.검진정보검진일자.ChkValueText = "CheckEdit1"
        Me.검진정보검진일자.ChkValueVisible = False
        Me.검진정보검진일자.CmbEnabled = True
        Me.검진정보검진일자.CmbNumerValue = ""
        Me.검진정보검진일자.CmbStopKey = False
        Me.검진정보검진일자.CmbValue = ""
        Me.검진정보검진일자.CmbValue1Visible = False
        Me.검진정보검진일자.ComboBoxSize = New System.Drawing.Size(90, 26)
        Me.검진정보검진일자.FistLbText = "검진/판정일자"
        Me.검진정보검진일자.LbFontColor = System.Drawing.Color.Black
        Me.검진정보검진일자.LbNameVisible = True
        Me.검진정보검진일자.LbSize = New System.Drawing.Size(120, 19)
        Me.검진정보검진일자.LbunitText = "값2"
        Me.검진정보검진일자.LbUnitVisible = False
        Me.검진정보검진일자.Location = New System.Drawing.Point(3, 6)
        Me.검진정보검진일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보검진일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보검진일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보검진일자.MappingTextTag1 = Nothing
        Me.검진정보검진일자.MappingTextTag2 = Nothing
        Me.검진정보검진일자.Mask1 = Nothing
        Me.검진정보검진일자.Mask2 = Nothing
        Me.검진정보검진일자.MaxLength = 5
        Me.검진정보검진일자.Name = "검진정보검진일자"
        Me.검진정보검진일자.Size = New System.Drawing.Size(233, 34)
        Me.검진정보검진일자.TabIndex = 1
        Me.검진정보검진일자.TextStopKey1 = False
        Me.검진정보검진일자.TextStopKey2 = False
        Me.검진정보검진일자.TxtEnabled1 = True
        Me.검진정보검진일자.TxtEnabled2 = True
        Me.검진정보검진일자.TxtValue1ReadOnly = False
        Me.검진정보검진일자.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보검진일자.TxtValue1Visible = False
        Me.검진정보검진일자.TxtValue2ReadOnly = False
        Me.검진정보검진일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보검진일자.TxtValue2Visible = False
        Me.검진정보검진일자.YmdEnabled = True
        Me.검진정보검진일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보검진일자.YmdStopKey = False
        Me.검진정보검진일자.YmdValue = ""
        '
        '검진정보판정일자
        '
        Me.검진정보판정일자.AllEnabled = True
        Me.검진정보판정일자.AllowDecimal = False
        Me.검진정보판정일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보판정일자.Appearance.Options.UseBackColor = True
        Me.검진정보판정일자.CheckEnabled = True
        Me.검진정보판정일자.ChkValueText = "CheckEdit1"
        Me.검진정보판정일자.ChkValueVisible = False
        Me.검진정보판정일자.CmbEnabled = True
        Me.검진정보판정일자.CmbNumerValue = ""
        Me.검진정보판정일자.CmbStopKey = False
        Me.검진정보판정일자.CmbValue = ""
        Me.검진정보판정일자.CmbValue1Visible = False
        Me.검진정보판정일자.ComboBoxSize = New System.Drawing.Size(20, 26)
        Me.검진정보판정일자.FistLbText = "판정일자"
        Me.검진정보판정일자.LbFontColor = System.Drawing.Color.Black
        Me.검진정보판정일자.LbNameVisible = True
        Me.검진정보판정일자.LbSize = New System.Drawing.Size(80, 19)
        Me.검진정보판정일자.LbunitText = "값2"
        Me.검진정보판정일자.LbUnitVisible = False
        Me.검진정보판정일자.Location = New System.Drawing.Point(242, 6)
        Me.검진정보판정일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보판정일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보판정일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보판정일자.MappingTextTag1 = Nothing
        Me.검진정보판정일자.MappingTextTag2 = Nothing
        Me.검진정보판정일자.Mask1 = Nothing
        Me.검진정보판정일자.Mask2 = Nothing
        Me.검진정보판정일자.MaxLength = 5
        Me.검진정보판정일자.Name = "검진정보판정일자"
        Me.검진정보판정일자.Size = New System.Drawing.Size(195, 34)
        Me.검진정보판정일자.TabIndex = 2
        Me.검진정보판정일자.TextStopKey1 = False
        Me.검진정보판정일자.TextStopKey2 = False
        Me.검진정보판정일자.TxtEnabled1 = True
        Me.검진정보판정일자.TxtEnabled2 = True
        Me.검진정보판정일자.TxtValue1ReadOnly = False
        Me.검진정보판정일자.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보판정일자.TxtValue1Visible = False
        Me.검진정보판정일자.TxtValue2ReadOnly = False
        Me.검진정보판정일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보판정일자.TxtValue2Visible = False
        Me.검진정보판정일자.Visible = False
        Me.검진정보판정일자.YmdEnabled = True
        Me.검진정보판정일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보판정일자.YmdStopKey = False
        Me.검진정보판정일자.YmdValue = ""
        '
        '검진정보검진장소
        '
        Me.검진정보검진장소.AllEnabled = True
        Me.검진정보검진장소.AllowDecimal = False
        Me.검진정보검진장소.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보검진장소.Appearance.Options.UseBackColor = True
        Me.검진정보검진장소.CheckEnabled = True
        Me.검진정보검진장소.ChkValueText = "CheckEdit1"
        Me.검진정보검진장소.ChkValueVisible = False
        Me.검진정보검진장소.CmbEnabled = True
        Me.검진정보검진장소.CmbNumerValue = ""
        Me.검진정보검진장소.CmbStopKey = False
        Me.검진정보검진장소.CmbValue = ""
        Me.검진정보검진장소.ComboBoxSize = New System.Drawing.Size(100, 26)
        Me.검진정보검진장소.FistLbText = "검진장소"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "1"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 출장"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "2"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 내원"
        ItemsCollection2.Value = "2"
        Me.검진정보검진장소.Items.Add(ItemsCollection1)
        Me.검진정보검진장소.Items.Add(ItemsCollection2)
        Me.검진정보검진장소.LbFontColor = System.Drawing.Color.Black
        Me.검진정보검진장소.LbNameVisible = True
        Me.검진정보검진장소.LbSize = New System.Drawing.Size(80, 19)
        Me.검진정보검진장소.LbunitText = "값2"
        Me.검진정보검진장소.LbUnitVisible = False
        Me.검진정보검진장소.Location = New System.Drawing.Point(443, 6)
        Me.검진정보검진장소.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보검진장소.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보검진장소.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보검진장소.MappingTextTag1 = Nothing
        Me.검진정보검진장소.MappingTextTag2 = Nothing
        Me.검진정보검진장소.Mask1 = Nothing
        Me.검진정보검진장소.Mask2 = Nothing
        Me.검진정보검진장소.MaxLength = 5
        Me.검진정보검진장소.Name = "검진정보검진장소"
        Me.검진정보검진장소.Size = New System.Drawing.Size(196, 34)
        Me.검진정보검진장소.TabIndex = 3
        Me.검진정보검진장소.TextStopKey1 = False
        Me.검진정보검진장소.TextStopKey2 = False
        Me.검진정보검진장소.TxtEnabled1 = True
        Me.검진정보검진장소.TxtEnabled2 = True
        Me.검진정보검진장소.TxtValue1ReadOnly = False
        Me.검진정보검진장소.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.검진정보검진장소.TxtValue1Visible = False
        Me.검진정보검진장소.TxtValue2ReadOnly = False
        Me.검진정보검진장소.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보검진장소.TxtValue2Visible = False
        Me.검진정보검진장소.YmdEnabled = True
        Me.검진정보검진장소.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보검진장소.YmdStopKey = False
        Me.검진정보검진장소.YmdValue = ""
        Me.검진정보검진장소.YmdVisible = False
        '
        '생활습관결과통보방법
        '
        Me.생활습관결과통보방법.AllEnabled = True
        Me.생활습관결과통보방법.AllowDecimal = False
        Me.생활습관결과통보방법.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관결과통보방법.Appearance.Options.UseBackColor = True
        Me.생활습관결과통보방법.CheckEnabled = True
        Me.생활습관결과통보방법.ChkValueText = "CheckEdit1"
        Me.생활습관결과통보방법.ChkValueVisible = False
        Me.생활습관결과통보방법.CmbEnabled = True
        Me.생활습관결과통보방법.CmbNumerValue = ""
        Me.생활습관결과통보방법.CmbStopKey = False
        Me.생활습관결과통보방법.CmbValue = ""
        Me.생활습관결과통보방법.ComboBoxSize = New System.Drawing.Size(100, 26)
        Me.생활습관결과통보방법.FistLbText = "결과통보방법"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "1"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "1. 사업장"
        ItemsCollection3.Value = "1"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "2"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "2. 주소지"
        ItemsCollection4.Value = "2"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "3"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "3. 내원"
        ItemsCollection5.Value = "3"
        Me.생활습관결과통보방법.Items.Add(ItemsCollection3)
        Me.생활습관결과통보방법.Items.Add(ItemsCollection4)
        Me.생활습관결과통보방법.Items.Add(ItemsCollection5)
        Me.생활습관결과통보방법.LbFontColor = System.Drawing.Color.Black
        Me.생활습관결과통보방법.LbNameVisible = True
        Me.생활습관결과통보방법.LbSize = New System.Drawing.Size(110, 19)
        Me.생활습관결과통보방법.LbunitText = "값2"
        Me.생활습관결과통보방법.LbUnitVisible = False
        Me.생활습관결과통보방법.Location = New System.Drawing.Point(645, 6)
        Me.생활습관결과통보방법.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관결과통보방법.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관결과통보방법.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관결과통보방법.MappingTextTag1 = Nothing
        Me.생활습관결과통보방법.MappingTextTag2 = Nothing
        Me.생활습관결과통보방법.Mask1 = Nothing
        Me.생활습관결과통보방법.Mask2 = Nothing
        Me.생활습관결과통보방법.MaxLength = 5
        Me.생활습관결과통보방법.Name = "생활습관결과통보방법"
        Me.생활습관결과통보방법.Size = New System.Drawing.Size(226, 34)
        Me.생활습관결과통보방법.TabIndex = 4
        Me.생활습관결과통보방법.TextStopKey1 = False
        Me.생활습관결과통보방법.TextStopKey2 = False
        Me.생활습관결과통보방법.TxtEnabled1 = True
        Me.생활습관결과통보방법.TxtEnabled2 = True
        Me.생활습관결과통보방법.TxtValue1ReadOnly = False
        Me.생활습관결과통보방법.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.생활습관결과통보방법.TxtValue1Visible = False
        Me.생활습관결과통보방법.TxtValue2ReadOnly = False
        Me.생활습관결과통보방법.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관결과통보방법.TxtValue2Visible = False
        Me.생활습관결과통보방법.YmdEnabled = True
        Me.생활습관결과통보방법.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관결과통보방법.YmdStopKey = False
        Me.생활습관결과통보방법.YmdValue = ""
        Me.생활습관결과통보방법.YmdVisible = False
        '
        '생활습관결과통보일
        '
        Me.생활습관결과통보일.AllEnabled = True
        Me.생활습관결과통보일.AllowDecimal = False
        Me.생활습관결과통보일.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관결과통보일.Appearance.Options.UseBackColor = True
        Me.생활습관결과통보일.CheckEnabled = True
        Me.생활습관결과통보일.ChkValueText = "CheckEdit1"
        Me.생활습관결과통보일.ChkValueVisible = False
        Me.생활습관결과통보일.CmbEnabled = True
        Me.생활습관결과통보일.CmbNumerValue = ""
        Me.생활습관결과통보일.CmbStopKey = False
        Me.생활습관결과통보일.CmbValue = ""
        Me.생활습관결과통보일.CmbValue1Visible = False
        Me.생활습관결과통보일.ComboBoxSize = New System.Drawing.Size(100, 26)
        Me.생활습관결과통보일.FistLbText = " 결과통보일"
        Me.생활습관결과통보일.LbFontColor = System.Drawing.Color.Black
        Me.생활습관결과통보일.LbNameVisible = True
        Me.생활습관결과통보일.LbSize = New System.Drawing.Size(95, 19)
        Me.생활습관결과통보일.LbunitText = "값2"
        Me.생활습관결과통보일.LbUnitVisible = False
        Me.생활습관결과통보일.Location = New System.Drawing.Point(877, 6)
        Me.생활습관결과통보일.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관결과통보일.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관결과통보일.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관결과통보일.MappingTextTag1 = Nothing
        Me.생활습관결과통보일.MappingTextTag2 = Nothing
        Me.생활습관결과통보일.Mask1 = Nothing
        Me.생활습관결과통보일.Mask2 = Nothing
        Me.생활습관결과통보일.MaxLength = 5
        Me.생활습관결과통보일.Name = "생활습관결과통보일"
        Me.생활습관결과통보일.Size = New System.Drawing.Size(209, 34)
        Me.생활습관결과통보일.TabIndex = 5
        Me.생활습관결과통보일.TextStopKey1 = False
        Me.생활습관결과통보일.TextStopKey2 = False
        Me.생활습관결과통보일.TxtEnabled1 = True
        Me.생활습관결과통보일.TxtEnabled2 = True
        Me.생활습관결과통보일.TxtValue1ReadOnly = False
        Me.생활습관결과통보일.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.생활습관결과통보일.TxtValue1Visible = False
        Me.생활습관결과통보일.TxtValue2ReadOnly = False
        Me.생활습관결과통보일.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관결과통보일.TxtValue2Visible = False
        Me.생활습관결과통보일.YmdEnabled = True
        Me.생활습관결과통보일.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관결과통보일.YmdStopKey = False
        Me.생활습관결과통보일.YmdValue = ""
        '
        'Tool총액
        '
        Me.Tool총액.HeaderVaule = "총금액"
        Me.Tool총액.Location = New System.Drawing.Point(1318, 7)
        Me.Tool총액.Name = "Tool총액"
        Me.Tool총액.Size = New System.Drawing.Size(138, 32)
        Me.Tool총액.TabIndex = 12
        Me.Tool총액.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool총액.Value = "0"
        '
        'ToolLifestyleInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spnl생활습관Top)
        Me.Name = "ToolLifestyleInfo"
        Me.Size = New System.Drawing.Size(1848, 47)
        CType(Me.spnl생활습관Top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnl생활습관Top.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents spnl생활습관Top As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents 검진정보검진일자 As Toolcheckup
    Friend WithEvents 검진정보판정일자 As Toolcheckup
    Friend WithEvents 검진정보검진장소 As Toolcheckup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbDoctorLicense As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbDoctorName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDoctorSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents 생활습관결과통보방법 As Toolcheckup
    Friend WithEvents 생활습관결과통보일 As Toolcheckup
    Friend WithEvents Tool총액 As ToolClaim
End Class
