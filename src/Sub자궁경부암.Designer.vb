<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub자궁경부암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sub자궁경부암))
        Dim ItemsCollection1 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection2 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection3 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection4 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection5 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection6 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection7 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection8 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection9 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection10 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection11 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection12 As ItemsCollection = New ItemsCollection()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.RadioSelect = New DevExpress.XtraEditors.RadioGroup()
        Me.TablePanel1 = New DevExpress.Utils.Layout.TablePanel()
        Me.Tool중복자궁 = New tallaLia.CancerWombTool()
        Me.Tool자궁 = New tallaLia.CancerWombTool()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.chkPrior = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolFee = New tallaLia.Toolcheckup()
        Me.ToolPwd = New tallaLia.ToolItems()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool판정일자 = New tallaLia.ToolDate()
        Me.Tool판정의사 = New tallaLia.ToolDoctors()
        Me.Tool병리진단 = New tallaLia.ToolDoctors()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소 = New tallaLia.ToolComboBox()
        Me.Tool검진일자 = New tallaLia.ToolDate()
        Me.Tool검체채취 = New tallaLia.ToolDoctors()
        Me.ToolClaim자궁경부암 = New tallaLia.CancerClaim()
        Me.ToolAdvisory = New tallaLia.ToolAdvisory()
        Me.Tool판정구분 = New tallaLia.CancerTools()
        Me.pnl자궁경부암 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.RadioSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel1.SuspendLayout()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.pnl자궁경부암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl자궁경부암.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(97, 51)
        Me.pnlHeader.TabIndex = 10
        Me.pnlHeader.TabStop = True
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.Appearance.Options.UseTextOptions = True
        Me.lbTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(93, 47)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "중복자궁"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.RadioSelect)
        Me.PanelControl1.Controls.Add(Me.pnlHeader)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 107)
        Me.PanelControl1.LookAndFeel.SkinName = "WXI"
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1221, 51)
        Me.PanelControl1.TabIndex = 6
        '
        'RadioSelect
        '
        Me.RadioSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioSelect.EditValue = "0"
        Me.RadioSelect.Location = New System.Drawing.Point(97, 0)
        Me.RadioSelect.Name = "RadioSelect"
        Me.RadioSelect.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioSelect.Properties.Appearance.Options.UseBackColor = True
        Me.RadioSelect.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioSelect.Properties.Columns = 2
        Me.RadioSelect.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.RadioSelect.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "해당없음"), New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "해당")})
        Me.RadioSelect.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.RadioSelect.Properties.LookAndFeel.SkinName = "WXI"
        Me.RadioSelect.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RadioSelect.Size = New System.Drawing.Size(1124, 51)
        Me.RadioSelect.TabIndex = 7
        '
        'TablePanel1
        '
        Me.TablePanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TablePanel1.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 30.1!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 29.9!)})
        Me.TablePanel1.Controls.Add(Me.Tool중복자궁)
        Me.TablePanel1.Controls.Add(Me.Tool자궁)
        Me.TablePanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TablePanel1.Location = New System.Drawing.Point(2, 158)
        Me.TablePanel1.LookAndFeel.SkinName = "WXI"
        Me.TablePanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TablePanel1.Name = "TablePanel1"
        Me.TablePanel1.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 50.0!)})
        Me.TablePanel1.Size = New System.Drawing.Size(1221, 289)
        Me.TablePanel1.TabIndex = 11
        '
        'Tool중복자궁
        '
        Me.TablePanel1.SetColumn(Me.Tool중복자궁, 1)
        Me.Tool중복자궁.Enabled = False
        Me.Tool중복자궁.Location = New System.Drawing.Point(616, 3)
        Me.Tool중복자궁.Name = "Tool중복자궁"
        Me.TablePanel1.SetRow(Me.Tool중복자궁, 0)
        Me.Tool중복자궁.Size = New System.Drawing.Size(602, 283)
        Me.Tool중복자궁.TabIndex = 13
        Me.Tool중복자궁.검체상태 = ""
        Me.Tool중복자궁.선상피 = ""
        Me.Tool중복자궁.선상피세포이상 = ""
        Me.Tool중복자궁.유형별진단 = ""
        Me.Tool중복자궁.유형별진단Text = ""
        Me.Tool중복자궁.자궁경부선상피세포 = ""
        Me.Tool중복자궁.추가소견 = ""
        Me.Tool중복자궁.추가소견Text = ""
        Me.Tool중복자궁.편평상피 = ""
        Me.Tool중복자궁.편평상피세포이상 = ""
        '
        'Tool자궁
        '
        Me.TablePanel1.SetColumn(Me.Tool자궁, 0)
        Me.Tool자궁.Location = New System.Drawing.Point(3, 3)
        Me.Tool자궁.Name = "Tool자궁"
        Me.TablePanel1.SetRow(Me.Tool자궁, 0)
        Me.Tool자궁.Size = New System.Drawing.Size(607, 283)
        Me.Tool자궁.TabIndex = 12
        Me.Tool자궁.검체상태 = ""
        Me.Tool자궁.선상피 = ""
        Me.Tool자궁.선상피세포이상 = ""
        Me.Tool자궁.유형별진단 = ""
        Me.Tool자궁.유형별진단Text = ""
        Me.Tool자궁.자궁경부선상피세포 = ""
        Me.Tool자궁.추가소견 = ""
        Me.Tool자궁.추가소견Text = ""
        Me.Tool자궁.편평상피 = ""
        Me.Tool자궁.편평상피세포이상 = ""
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.lbName)
        Me.spnlTop.Controls.Add(Me.chkPrior)
        Me.spnlTop.Controls.Add(Me.ToolFee)
        Me.spnlTop.Controls.Add(Me.ToolPwd)
        Me.spnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.spnlTop.Location = New System.Drawing.Point(2, 2)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(1221, 35)
        Me.spnlTop.TabIndex = 19
        '
        'lbName
        '
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbName.ImageOptions.Image = CType(resources.GetObject("lbName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbName.Location = New System.Drawing.Point(3, 8)
        Me.lbName.Margin = New System.Windows.Forms.Padding(3, 3, 140, 3)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(137, 19)
        Me.lbName.TabIndex = 283
        Me.lbName.Tag = ""
        Me.lbName.Text = "자궁경부 세포검사"
        '
        'chkPrior
        '
        Me.chkPrior.Location = New System.Drawing.Point(283, 6)
        Me.chkPrior.Name = "chkPrior"
        Me.chkPrior.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPrior.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkPrior.Properties.Appearance.Options.UseFont = True
        Me.chkPrior.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrior.Properties.AutoWidth = True
        Me.chkPrior.Properties.Caption = "기존 자궁경부암환자"
        Me.chkPrior.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrior.Size = New System.Drawing.Size(148, 22)
        Me.chkPrior.TabIndex = 23
        '
        'ToolFee
        '
        Me.ToolFee.AllEnabled = True
        Me.ToolFee.AllowDecimal = False
        Me.ToolFee.CheckEnabled = True
        Me.ToolFee.ChkValueText = "체크박스"
        Me.ToolFee.ChkValueVisible = False
        Me.ToolFee.CmbEnabled = True
        Me.ToolFee.CmbNumerValue = ""
        Me.ToolFee.CmbStopKey = False
        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.ToolFee.FistLbText = "상담료"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "미포함"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "0. 미포함"
        ItemsCollection1.Value = "0"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "포함"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "1. 포함"
        ItemsCollection2.Value = "1"
        Me.ToolFee.Items.Add(ItemsCollection1)
        Me.ToolFee.Items.Add(ItemsCollection2)
        Me.ToolFee.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolFee.LbNameVisible = True
        Me.ToolFee.LbSize = New System.Drawing.Size(100, 19)
        Me.ToolFee.LbunitText = "값2"
        Me.ToolFee.LbUnitVisible = False
        Me.ToolFee.Location = New System.Drawing.Point(437, 3)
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
        'ToolPwd
        '
        Me.ToolPwd.AllEnabled = True
        Me.ToolPwd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolPwd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolPwd.Appearance.Options.UseBackColor = True
        Me.ToolPwd.Appearance.Options.UseForeColor = True
        Me.ToolPwd.CmbEnabled = True
        Me.ToolPwd.CmbNumerValue = ""
        Me.ToolPwd.CmbStopKey = True
        Me.ToolPwd.CmbValue = ""
        Me.ToolPwd.ComboBoxSize = New System.Drawing.Size(125, 26)
        Me.ToolPwd.CustomSize = New System.Drawing.Size(153, 23)
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "미해당"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "0. 미해당"
        ItemsCollection3.Value = "0"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "해당"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 해당"
        ItemsCollection4.Value = "1"
        Me.ToolPwd.Items.Add(ItemsCollection3)
        Me.ToolPwd.Items.Add(ItemsCollection4)
        Me.ToolPwd.LbText = "장애인 안전편의관리"
        Me.ToolPwd.Location = New System.Drawing.Point(717, 0)
        Me.ToolPwd.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolPwd.Name = "ToolPwd"
        Me.ToolPwd.Size = New System.Drawing.Size(290, 36)
        Me.ToolPwd.TabIndex = 25
        Me.ToolPwd.TextEnabled = True
        Me.ToolPwd.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolPwd.TextVaule = ""
        Me.ToolPwd.TextVisible = False
        Me.ToolPwd.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.Tool판정일자)
        Me.StackPanel4.Controls.Add(Me.Tool판정의사)
        Me.StackPanel4.Controls.Add(Me.Tool병리진단)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(2, 72)
        Me.StackPanel4.LookAndFeel.SkinName = "WXI"
        Me.StackPanel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(1221, 35)
        Me.StackPanel4.TabIndex = 5
        '
        'Tool판정일자
        '
        Me.Tool판정일자.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool판정일자.HeaderValue = "판정일자"
        Me.Tool판정일자.Location = New System.Drawing.Point(234, 1)
        Me.Tool판정일자.Margin = New System.Windows.Forms.Padding(234, 3, 3, 3)
        Me.Tool판정일자.Name = "Tool판정일자"
        Me.Tool판정일자.Size = New System.Drawing.Size(225, 32)
        Me.Tool판정일자.TabIndex = 6
        Me.Tool판정일자.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자.YmdValue = ""
        '
        'Tool판정의사
        '
        Me.Tool판정의사.DoctorEnabled = True
        Me.Tool판정의사.DoctorJumin = ""
        Me.Tool판정의사.DoctorName = ""
        Me.Tool판정의사.DoctorNumber = ""
        Me.Tool판정의사.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool판정의사.HeaderVaule = "판정의사"
        Me.Tool판정의사.IsStopKey = False
        Me.Tool판정의사.Location = New System.Drawing.Point(465, 1)
        Me.Tool판정의사.Name = "Tool판정의사"
        Me.Tool판정의사.Size = New System.Drawing.Size(360, 32)
        Me.Tool판정의사.TabIndex = 7
        Me.Tool판정의사.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool병리진단
        '
        Me.Tool병리진단.DoctorEnabled = True
        Me.Tool병리진단.DoctorJumin = ""
        Me.Tool병리진단.DoctorName = ""
        Me.Tool병리진단.DoctorNumber = ""
        Me.Tool병리진단.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool병리진단.HeaderVaule = "병리진단"
        Me.Tool병리진단.IsStopKey = False
        Me.Tool병리진단.Location = New System.Drawing.Point(831, 1)
        Me.Tool병리진단.Name = "Tool병리진단"
        Me.Tool병리진단.Size = New System.Drawing.Size(360, 32)
        Me.Tool병리진단.TabIndex = 8
        Me.Tool병리진단.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool검진장소)
        Me.StackPanel3.Controls.Add(Me.Tool검진일자)
        Me.StackPanel3.Controls.Add(Me.Tool검체채취)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(2, 37)
        Me.StackPanel3.LookAndFeel.SkinName = "WXI"
        Me.StackPanel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(1221, 35)
        Me.StackPanel3.TabIndex = 1
        '
        'Tool검진장소
        '
        Me.Tool검진장소.CmbValue = ""
        Me.Tool검진장소.ComboBoxEbabled = True
        Me.Tool검진장소.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소.HeaderValue = "검진장소"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "출장"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "1. 출장"
        ItemsCollection5.Value = "1"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "내원"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "2. 내원"
        ItemsCollection6.Value = "2"
        Me.Tool검진장소.Items.Add(ItemsCollection5)
        Me.Tool검진장소.Items.Add(ItemsCollection6)
        Me.Tool검진장소.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소.Name = "Tool검진장소"
        Me.Tool검진장소.Size = New System.Drawing.Size(225, 32)
        Me.Tool검진장소.TabIndex = 2
        Me.Tool검진장소.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자
        '
        Me.Tool검진일자.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진일자.HeaderValue = "검진일자"
        Me.Tool검진일자.Location = New System.Drawing.Point(234, 1)
        Me.Tool검진일자.Name = "Tool검진일자"
        Me.Tool검진일자.Size = New System.Drawing.Size(225, 32)
        Me.Tool검진일자.TabIndex = 3
        Me.Tool검진일자.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자.YmdValue = ""
        '
        'Tool검체채취
        '
        Me.Tool검체채취.DoctorEnabled = True
        Me.Tool검체채취.DoctorJumin = ""
        Me.Tool검체채취.DoctorName = ""
        Me.Tool검체채취.DoctorNumber = ""
        Me.Tool검체채취.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool검체채취.HeaderVaule = "검체채취"
        Me.Tool검체채취.IsStopKey = False
        Me.Tool검체채취.Location = New System.Drawing.Point(465, 1)
        Me.Tool검체채취.Name = "Tool검체채취"
        Me.Tool검체채취.Size = New System.Drawing.Size(360, 32)
        Me.Tool검체채취.TabIndex = 4
        Me.Tool검체채취.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolClaim자궁경부암
        '
        Me.ToolClaim자궁경부암.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolClaim자궁경부암.Location = New System.Drawing.Point(532, 736)
        Me.ToolClaim자궁경부암.Name = "ToolClaim자궁경부암"
        Me.ToolClaim자궁경부암.Size = New System.Drawing.Size(691, 39)
        Me.ToolClaim자궁경부암.TabIndex = 44
        Me.ToolClaim자궁경부암.TabStop = False
        '
        'ToolAdvisory
        '
        Me.ToolAdvisory.CreateGubun = "02"
        Me.ToolAdvisory.CreateKind = "07"
        Me.ToolAdvisory.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolAdvisory.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory.GumjinGubun = "02"
        Me.ToolAdvisory.GumjinKind = "07"
        Me.ToolAdvisory.Header = "권고사항"
        Me.ToolAdvisory.IsKey = False
        Me.ToolAdvisory.Location = New System.Drawing.Point(2, 507)
        Me.ToolAdvisory.Name = "ToolAdvisory"
        Me.ToolAdvisory.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory.NoTextBorderWidth = 3
        Me.ToolAdvisory.Size = New System.Drawing.Size(530, 268)
        Me.ToolAdvisory.TabIndex = 15
        Me.ToolAdvisory.Value = ""
        '
        'Tool판정구분
        '
        Me.Tool판정구분.AllEnabled = True
        Me.Tool판정구분.AllVisible = True
        Me.Tool판정구분.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool판정구분.Appearance.Options.UseBackColor = True
        Me.Tool판정구분.CmbEnabled1 = True
        Me.Tool판정구분.CmbEnabled2 = True
        Me.Tool판정구분.CmbEnabled3 = True
        Me.Tool판정구분.CmbEnabled4 = True
        Me.Tool판정구분.CmbEnabled5 = True
        Me.Tool판정구분.CmbEnabled6 = True
        Me.Tool판정구분.CmbEnabled7 = True
        Me.Tool판정구분.CmbEnableds = True
        Me.Tool판정구분.CmbValue1 = ""
        Me.Tool판정구분.CmbValue2 = ""
        Me.Tool판정구분.CmbValue3 = ""
        Me.Tool판정구분.CmbValue4 = ""
        Me.Tool판정구분.CmbValue5 = ""
        Me.Tool판정구분.CmbValue6 = ""
        Me.Tool판정구분.CmbValue7 = ""
        Me.Tool판정구분.CmbVisible1 = True
        Me.Tool판정구분.CmbVisible2 = False
        Me.Tool판정구분.CmbVisible3 = False
        Me.Tool판정구분.CmbVisible4 = False
        Me.Tool판정구분.CmbVisible5 = False
        Me.Tool판정구분.CmbVisible6 = False
        Me.Tool판정구분.CmbVisible7 = False
        Me.Tool판정구분.CustomSize = New System.Drawing.Size(300, 30)
        Me.Tool판정구분.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판정구분.HeaderVaule = "판정구분"
        Me.Tool판정구분.HeaderVisible = True
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "이상소견없음"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "1. 이상소견없음"
        ItemsCollection7.Value = "1"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "반응성 소견 및 감염성 질환"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "2. 반응성 소견 및 감염성 질환"
        ItemsCollection8.Value = "2"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "비정형 상피세포이상"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "3. 비정형 상피세포이상"
        ItemsCollection9.Value = "3"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "자궁경부암 전구단계의심"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "4. 자궁경부암 전구단계의심"
        ItemsCollection10.Value = "4"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "자궁경부암 의심"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "5. 자궁경부암 의심"
        ItemsCollection11.Value = "5"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "기타"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "6. 기타"
        ItemsCollection12.Value = "6"
        Me.Tool판정구분.Items1.Add(ItemsCollection7)
        Me.Tool판정구분.Items1.Add(ItemsCollection8)
        Me.Tool판정구분.Items1.Add(ItemsCollection9)
        Me.Tool판정구분.Items1.Add(ItemsCollection10)
        Me.Tool판정구분.Items1.Add(ItemsCollection11)
        Me.Tool판정구분.Items1.Add(ItemsCollection12)
        Me.Tool판정구분.LbLineVisible = False
        Me.Tool판정구분.LbText1 = "체중감소("
        Me.Tool판정구분.LbText2 = ")Kg"
        Me.Tool판정구분.LbTextEnabled = True
        Me.Tool판정구분.LbTextVisible = False
        Me.Tool판정구분.LbUnitEnabled = True
        Me.Tool판정구분.LbUnitVisible = False
        Me.Tool판정구분.LbValue = "text"
        Me.Tool판정구분.Location = New System.Drawing.Point(2, 447)
        Me.Tool판정구분.Mask1 = Nothing
        Me.Tool판정구분.Mask2 = Nothing
        Me.Tool판정구분.Name = "Tool판정구분"
        Me.Tool판정구분.Size = New System.Drawing.Size(1221, 60)
        Me.Tool판정구분.TabIndex = 14
        Me.Tool판정구분.TextEnabled = False
        Me.Tool판정구분.TextUint = ""
        Me.Tool판정구분.TextunitEnabled = True
        Me.Tool판정구분.TextUnitOptions = False
        Me.Tool판정구분.TextUnitStretched = True
        Me.Tool판정구분.TextUnitVisible = False
        Me.Tool판정구분.TextValueOptions = True
        Me.Tool판정구분.TextVisible = True
        Me.Tool판정구분.UnderlineColor = System.Drawing.Color.Silver
        '
        'pnl자궁경부암
        '
        Me.pnl자궁경부암.Controls.Add(Me.ToolClaim자궁경부암)
        Me.pnl자궁경부암.Controls.Add(Me.ToolAdvisory)
        Me.pnl자궁경부암.Controls.Add(Me.Tool판정구분)
        Me.pnl자궁경부암.Controls.Add(Me.TablePanel1)
        Me.pnl자궁경부암.Controls.Add(Me.PanelControl1)
        Me.pnl자궁경부암.Controls.Add(Me.StackPanel4)
        Me.pnl자궁경부암.Controls.Add(Me.StackPanel3)
        Me.pnl자궁경부암.Controls.Add(Me.spnlTop)
        Me.pnl자궁경부암.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl자궁경부암.Location = New System.Drawing.Point(0, 0)
        Me.pnl자궁경부암.Name = "pnl자궁경부암"
        Me.pnl자궁경부암.Size = New System.Drawing.Size(1225, 777)
        Me.pnl자궁경부암.TabIndex = 1
        '
        'Sub자궁경부암
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.pnl자궁경부암)
        Me.Name = "Sub자궁경부암"
        Me.Size = New System.Drawing.Size(1225, 777)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.RadioSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel1.ResumeLayout(False)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.spnlTop.PerformLayout()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.pnl자궁경부암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl자궁경부암.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RadioSelect As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Tool자궁 As CancerWombTool
    Friend WithEvents TablePanel1 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents Tool중복자궁 As CancerWombTool
    Friend WithEvents ToolAdvisory As ToolAdvisory
    Friend WithEvents Tool판정구분 As CancerTools
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPrior As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolFee As Toolcheckup
    Friend WithEvents ToolPwd As ToolItems
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool판정일자 As ToolDate
    Friend WithEvents Tool병리진단 As ToolDoctors
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool검진장소 As ToolComboBox
    Friend WithEvents Tool검진일자 As ToolDate
    Friend WithEvents Tool검체채취 As ToolDoctors
    Friend WithEvents Tool판정의사 As ToolDoctors
    Friend WithEvents ToolClaim자궁경부암 As CancerClaim
    Friend WithEvents pnl자궁경부암 As DevExpress.XtraEditors.PanelControl

End Class
