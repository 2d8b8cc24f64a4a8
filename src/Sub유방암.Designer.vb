<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sub유방암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Sub유방암))
        Dim ItemsCollection1 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection2 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection3 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection4 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection5 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection6 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection7 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection8 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection9 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection10 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection11 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection12 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection13 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection14 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection29 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection30 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection31 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection32 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection33 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection34 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection35 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection36 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection37 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection38 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection39 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection40 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection41 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection42 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection43 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection44 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection45 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection46 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection47 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection48 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection49 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection50 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection51 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection52 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection53 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection54 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection55 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection56 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection57 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection58 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection59 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection60 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection399 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection400 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection401 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection402 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection403 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection404 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection405 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.chkPrior = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolFee = New tallaLia.Toolcheckup()
        Me.ToolPwd = New tallaLia.ToolItems()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool촬영부위 = New tallaLia.ToolComboBox()
        Me.Tool검사방법 = New tallaLia.ToolComboBox()
        Me.Tool판독의뢰여부 = New tallaLia.ToolComboBox()
        Me.Tool유방실질분포량 = New tallaLia.ToolComboBox()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검진장소 = New tallaLia.ToolComboBox()
        Me.Tool검진일자 = New tallaLia.ToolDate()
        Me.Tool판독의사 = New tallaLia.ToolDoctors()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool판정일자 = New tallaLia.ToolDate()
        Me.Tool판정의사 = New tallaLia.ToolDoctors()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool병변위치L1 = New tallaLia.CancerROrL()
        Me.Tool병변위치R1 = New tallaLia.CancerROrL()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.Tool판독소견1 = New tallaLia.ToolComboBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool병변위치L2 = New tallaLia.CancerROrL()
        Me.Tool병변위치R2 = New tallaLia.CancerROrL()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool판독소견2 = New tallaLia.ToolComboBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool병변위치L3 = New tallaLia.CancerROrL()
        Me.Tool병변위치R3 = New tallaLia.CancerROrL()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool판독소견3 = New tallaLia.ToolComboBox()
        Me.StackPanel7 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKita = New DevExpressLib.TextEditL.TextEditCst()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.pnl유방암 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolClaim유방암 = New tallaLia.CancerClaim()
        Me.ToolAdvisory = New tallaLia.ToolAdvisory()
        Me.Tool판정구분 = New tallaLia.CancerTools()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel7.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.txtKita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.pnl유방암, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl유방암.SuspendLayout()
        Me.SuspendLayout()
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
        Me.spnlTop.Size = New System.Drawing.Size(1214, 35)
        Me.spnlTop.TabIndex = 30
        '
        'lbName
        '
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbName.ImageOptions.Image = CType(resources.GetObject("lbName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbName.Location = New System.Drawing.Point(3, 8)
        Me.lbName.Margin = New System.Windows.Forms.Padding(3, 3, 140, 3)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(90, 19)
        Me.lbName.TabIndex = 283
        Me.lbName.Tag = ""
        Me.lbName.Text = "유방촬영"
        '
        'chkPrior
        '
        Me.chkPrior.Location = New System.Drawing.Point(236, 6)
        Me.chkPrior.Name = "chkPrior"
        Me.chkPrior.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPrior.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkPrior.Properties.Appearance.Options.UseFont = True
        Me.chkPrior.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrior.Properties.AutoWidth = True
        Me.chkPrior.Properties.Caption = "기존 유방암환자"
        Me.chkPrior.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggleSwitch1
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkPrior.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrior.Size = New System.Drawing.Size(123, 22)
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
        Me.ToolFee.Location = New System.Drawing.Point(365, 3)
        Me.ToolFee.MappingTextTag1 = Nothing
        Me.ToolFee.MappingTextTag2 = Nothing
        Me.ToolFee.Mask1 = Nothing
        Me.ToolFee.Mask2 = Nothing
        Me.ToolFee.MaxLength = 4
        Me.ToolFee.Name = "ToolFee"
        Me.ToolFee.Size = New System.Drawing.Size(274, 28)
        Me.ToolFee.TabIndex = 32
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
        Me.ToolPwd.Location = New System.Drawing.Point(645, 0)
        Me.ToolPwd.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolPwd.Name = "ToolPwd"
        Me.ToolPwd.Size = New System.Drawing.Size(290, 36)
        Me.ToolPwd.TabIndex = 33
        Me.ToolPwd.TextEnabled = True
        Me.ToolPwd.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolPwd.TextVaule = ""
        Me.ToolPwd.TextVisible = False
        Me.ToolPwd.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool촬영부위)
        Me.StackPanel1.Controls.Add(Me.Tool검사방법)
        Me.StackPanel1.Controls.Add(Me.Tool판독의뢰여부)
        Me.StackPanel1.Controls.Add(Me.Tool유방실질분포량)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(2, 107)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(1214, 35)
        Me.StackPanel1.TabIndex = 8
        '
        'Tool촬영부위
        '
        Me.Tool촬영부위.CmbValue = ""
        Me.Tool촬영부위.ComboBoxEbabled = True
        Me.Tool촬영부위.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool촬영부위.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool촬영부위.HeaderValue = "촬영부위"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "양측"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "1. 양측"
        ItemsCollection5.Value = "1"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "편측(오른쪽)"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "2. 편측(오른쪽)"
        ItemsCollection6.Value = "2"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "편측(왼쪽)"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "3. 편측(왼쪽)"
        ItemsCollection7.Value = "3"
        Me.Tool촬영부위.Items.Add(ItemsCollection5)
        Me.Tool촬영부위.Items.Add(ItemsCollection6)
        Me.Tool촬영부위.Items.Add(ItemsCollection7)
        Me.Tool촬영부위.Location = New System.Drawing.Point(3, 1)
        Me.Tool촬영부위.LookAndFeel.SkinName = "WXI"
        Me.Tool촬영부위.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool촬영부위.Name = "Tool촬영부위"
        Me.Tool촬영부위.Size = New System.Drawing.Size(225, 32)
        Me.Tool촬영부위.TabIndex = 9
        Me.Tool촬영부위.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검사방법
        '
        Me.Tool검사방법.CmbValue = ""
        Me.Tool검사방법.ComboBoxEbabled = True
        Me.Tool검사방법.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검사방법.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검사방법.HeaderValue = "검사방법"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "직접촬영"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 직접촬영"
        ItemsCollection8.Value = "1"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "CR/DR"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "2. CR/DR"
        ItemsCollection9.Value = "2"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "Full Pacs"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "3. Full Pacs"
        ItemsCollection10.Value = "3"
        Me.Tool검사방법.Items.Add(ItemsCollection8)
        Me.Tool검사방법.Items.Add(ItemsCollection9)
        Me.Tool검사방법.Items.Add(ItemsCollection10)
        Me.Tool검사방법.Location = New System.Drawing.Point(234, 1)
        Me.Tool검사방법.LookAndFeel.SkinName = "WXI"
        Me.Tool검사방법.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검사방법.Name = "Tool검사방법"
        Me.Tool검사방법.Size = New System.Drawing.Size(225, 32)
        Me.Tool검사방법.TabIndex = 10
        Me.Tool검사방법.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판독의뢰여부
        '
        Me.Tool판독의뢰여부.CmbValue = ""
        Me.Tool판독의뢰여부.ComboBoxEbabled = False
        Me.Tool판독의뢰여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool판독의뢰여부.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool판독의뢰여부.HeaderValue = "판독의뢰 여부"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "유"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "1. 유"
        ItemsCollection11.Value = "1"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "무"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "2. 무"
        ItemsCollection12.Value = "2"
        Me.Tool판독의뢰여부.Items.Add(ItemsCollection11)
        Me.Tool판독의뢰여부.Items.Add(ItemsCollection12)
        Me.Tool판독의뢰여부.Location = New System.Drawing.Point(465, 1)
        Me.Tool판독의뢰여부.LookAndFeel.SkinName = "WXI"
        Me.Tool판독의뢰여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판독의뢰여부.Name = "Tool판독의뢰여부"
        Me.Tool판독의뢰여부.Size = New System.Drawing.Size(253, 32)
        Me.Tool판독의뢰여부.TabIndex = 11
        Me.Tool판독의뢰여부.TabStop = False
        Me.Tool판독의뢰여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool유방실질분포량
        '
        Me.Tool유방실질분포량.CmbValue = ""
        Me.Tool유방실질분포량.ComboBoxEbabled = True
        Me.Tool유방실질분포량.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool유방실질분포량.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool유방실질분포량.HeaderValue = "유방실질분포량"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "25%미만"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "1. 25%미만"
        ItemsCollection13.Value = "1"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "25~50%"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "2. 25~50%"
        ItemsCollection14.Value = "2"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "51~75%"
        ItemsCollection29.Score = 0
        ItemsCollection29.Text = "3. 51~75%"
        ItemsCollection29.Value = "3"
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "76~100%"
        ItemsCollection30.Score = 0
        ItemsCollection30.Text = "4. 76~100%"
        ItemsCollection30.Value = "4"
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "유방실질내 인공물질 주임"
        ItemsCollection31.Score = 0
        ItemsCollection31.Text = "5. 유방실질내 인공물질 주임"
        ItemsCollection31.Value = "5"
        Me.Tool유방실질분포량.Items.Add(ItemsCollection13)
        Me.Tool유방실질분포량.Items.Add(ItemsCollection14)
        Me.Tool유방실질분포량.Items.Add(ItemsCollection29)
        Me.Tool유방실질분포량.Items.Add(ItemsCollection30)
        Me.Tool유방실질분포량.Items.Add(ItemsCollection31)
        Me.Tool유방실질분포량.Location = New System.Drawing.Point(724, 1)
        Me.Tool유방실질분포량.LookAndFeel.SkinName = "WXI"
        Me.Tool유방실질분포량.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool유방실질분포량.Name = "Tool유방실질분포량"
        Me.Tool유방실질분포량.Size = New System.Drawing.Size(253, 32)
        Me.Tool유방실질분포량.TabIndex = 12
        Me.Tool유방실질분포량.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool검진장소)
        Me.StackPanel3.Controls.Add(Me.Tool검진일자)
        Me.StackPanel3.Controls.Add(Me.Tool판독의사)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(2, 37)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(1214, 35)
        Me.StackPanel3.TabIndex = 1
        '
        'Tool검진장소
        '
        Me.Tool검진장소.CmbValue = ""
        Me.Tool검진장소.ComboBoxEbabled = True
        Me.Tool검진장소.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool검진장소.HeaderValue = "검진장소"
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "출장"
        ItemsCollection32.Score = 0
        ItemsCollection32.Text = "1. 출장"
        ItemsCollection32.Value = "1"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "내원"
        ItemsCollection33.Score = 0
        ItemsCollection33.Text = "2. 내원"
        ItemsCollection33.Value = "2"
        Me.Tool검진장소.Items.Add(ItemsCollection32)
        Me.Tool검진장소.Items.Add(ItemsCollection33)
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
        'Tool판독의사
        '
        Me.Tool판독의사.DoctorEnabled = True
        Me.Tool판독의사.DoctorJumin = ""
        Me.Tool판독의사.DoctorName = ""
        Me.Tool판독의사.DoctorNumber = ""
        Me.Tool판독의사.HeaderSize = New System.Drawing.Size(120, 36)
        Me.Tool판독의사.HeaderVaule = "판독의사"
        Me.Tool판독의사.IsStopKey = False
        Me.Tool판독의사.Location = New System.Drawing.Point(465, 1)
        Me.Tool판독의사.Name = "Tool판독의사"
        Me.Tool판독의사.Size = New System.Drawing.Size(360, 32)
        Me.Tool판독의사.TabIndex = 4
        Me.Tool판독의사.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.Tool판정일자)
        Me.StackPanel4.Controls.Add(Me.Tool판정의사)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(2, 72)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(1214, 35)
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
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Tool병변위치L1)
        Me.PanelControl1.Controls.Add(Me.Tool병변위치R1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.Tool판독소견1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 142)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1214, 120)
        Me.PanelControl1.TabIndex = 13
        Me.PanelControl1.TabStop = True
        '
        'Tool병변위치L1
        '
        Me.Tool병변위치L1.BodyVisible1 = True
        Me.Tool병변위치L1.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치L1.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치L1.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치L1.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치L1.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치L1.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치L1.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치L1.CheckEnabled1 = False
        Me.Tool병변위치L1.CheckEnabled2 = False
        Me.Tool병변위치L1.CheckEnabled3 = False
        Me.Tool병변위치L1.CheckEnabled4 = False
        Me.Tool병변위치L1.CheckEnabled5 = False
        Me.Tool병변위치L1.CheckEnabled6 = False
        Me.Tool병변위치L1.CheckEnabled7 = False
        Me.Tool병변위치L1.CheckEnableds = False
        Me.Tool병변위치L1.CheckValue1 = "0"
        Me.Tool병변위치L1.CheckValue2 = "0"
        Me.Tool병변위치L1.CheckValue3 = "0"
        Me.Tool병변위치L1.CheckValue4 = "0"
        Me.Tool병변위치L1.CheckValue5 = "0"
        Me.Tool병변위치L1.CheckValue6 = "0"
        Me.Tool병변위치L1.CheckValue7 = "0"
        Me.Tool병변위치L1.CheckVisible1 = True
        Me.Tool병변위치L1.CheckVisible2 = True
        Me.Tool병변위치L1.CheckVisible3 = True
        Me.Tool병변위치L1.CheckVisible4 = True
        Me.Tool병변위치L1.CheckVisible5 = True
        Me.Tool병변위치L1.CheckVisible6 = True
        Me.Tool병변위치L1.CheckVisible7 = True
        Me.Tool병변위치L1.CheckVisibleKita = True
        Me.Tool병변위치L1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치L1.HeaderVaule = "왼쪽"
        Me.Tool병변위치L1.Location = New System.Drawing.Point(94, 75)
        Me.Tool병변위치L1.Name = "Tool병변위치L1"
        Me.Tool병변위치L1.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치L1.TabIndex = 16
        Me.Tool병변위치L1.TabStop = False
        Me.Tool병변위치L1.TextEnabled = False
        Me.Tool병변위치L1.TextKita = ""
        Me.Tool병변위치L1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool병변위치R1
        '
        Me.Tool병변위치R1.AccessibleName = "#"
        Me.Tool병변위치R1.BodyVisible1 = True
        Me.Tool병변위치R1.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치R1.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치R1.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치R1.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치R1.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치R1.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치R1.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치R1.CheckEnabled1 = False
        Me.Tool병변위치R1.CheckEnabled2 = False
        Me.Tool병변위치R1.CheckEnabled3 = False
        Me.Tool병변위치R1.CheckEnabled4 = False
        Me.Tool병변위치R1.CheckEnabled5 = False
        Me.Tool병변위치R1.CheckEnabled6 = False
        Me.Tool병변위치R1.CheckEnabled7 = False
        Me.Tool병변위치R1.CheckEnableds = False
        Me.Tool병변위치R1.CheckValue1 = "0"
        Me.Tool병변위치R1.CheckValue2 = "0"
        Me.Tool병변위치R1.CheckValue3 = "0"
        Me.Tool병변위치R1.CheckValue4 = "0"
        Me.Tool병변위치R1.CheckValue5 = "0"
        Me.Tool병변위치R1.CheckValue6 = "0"
        Me.Tool병변위치R1.CheckValue7 = "0"
        Me.Tool병변위치R1.CheckVisible1 = True
        Me.Tool병변위치R1.CheckVisible2 = True
        Me.Tool병변위치R1.CheckVisible3 = True
        Me.Tool병변위치R1.CheckVisible4 = True
        Me.Tool병변위치R1.CheckVisible5 = True
        Me.Tool병변위치R1.CheckVisible6 = True
        Me.Tool병변위치R1.CheckVisible7 = True
        Me.Tool병변위치R1.CheckVisibleKita = True
        Me.Tool병변위치R1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치R1.HeaderVaule = "오른쪽"
        Me.Tool병변위치R1.Location = New System.Drawing.Point(94, 32)
        Me.Tool병변위치R1.Name = "Tool병변위치R1"
        Me.Tool병변위치R1.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치R1.TabIndex = 15
        Me.Tool병변위치R1.TabStop = False
        Me.Tool병변위치R1.TextEnabled = False
        Me.Tool병변위치R1.TextKita = ""
        Me.Tool병변위치R1.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lbTop)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 32)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(94, 88)
        Me.PanelControl2.TabIndex = 20
        Me.PanelControl2.TabStop = True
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
        Me.lbTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(90, 84)
        Me.lbTop.TabIndex = 1
        Me.lbTop.Text = "병변위치 1"
        '
        'Tool판독소견1
        '
        Me.Tool판독소견1.CmbValue = ""
        Me.Tool판독소견1.ComboBoxEbabled = False
        Me.Tool판독소견1.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool판독소견1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판독소견1.HeaderSize = New System.Drawing.Size(93, 36)
        Me.Tool판독소견1.HeaderValue = "판독소견1"
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "이상소견없음"
        ItemsCollection34.Score = 0
        ItemsCollection34.Text = "01. 이상소견없음"
        ItemsCollection34.Value = "01"
        ItemsCollection35.Data = Nothing
        ItemsCollection35.ItemName = "종괴"
        ItemsCollection35.Score = 0
        ItemsCollection35.Text = "02. 종괴"
        ItemsCollection35.Value = "02"
        ItemsCollection36.Data = Nothing
        ItemsCollection36.ItemName = "양성석회화"
        ItemsCollection36.Score = 0
        ItemsCollection36.Text = "03. 양성석회화"
        ItemsCollection36.Value = "03"
        ItemsCollection37.Data = Nothing
        ItemsCollection37.ItemName = "미세석회화"
        ItemsCollection37.Score = 0
        ItemsCollection37.Text = "04. 미세석회화"
        ItemsCollection37.Value = "04"
        ItemsCollection38.Data = Nothing
        ItemsCollection38.ItemName = "구조 왜곡"
        ItemsCollection38.Score = 0
        ItemsCollection38.Text = "05. 구조 왜곡"
        ItemsCollection38.Value = "05"
        ItemsCollection39.Data = Nothing
        ItemsCollection39.ItemName = "비대칭"
        ItemsCollection39.Score = 0
        ItemsCollection39.Text = "06. 비대칭"
        ItemsCollection39.Value = "06"
        ItemsCollection40.Data = Nothing
        ItemsCollection40.ItemName = "피부이상"
        ItemsCollection40.Score = 0
        ItemsCollection40.Text = "07. 피부이상"
        ItemsCollection40.Value = "07"
        ItemsCollection41.Data = Nothing
        ItemsCollection41.ItemName = "임파선 비후"
        ItemsCollection41.Score = 0
        ItemsCollection41.Text = "08. 임파선 비후"
        ItemsCollection41.Value = "08"
        ItemsCollection42.Data = Nothing
        ItemsCollection42.ItemName = "판정곤란"
        ItemsCollection42.Score = 0
        ItemsCollection42.Text = "09. 판정곤란"
        ItemsCollection42.Value = "09"
        ItemsCollection43.Data = Nothing
        ItemsCollection43.ItemName = "직접기입"
        ItemsCollection43.Score = 0
        ItemsCollection43.Text = "10. 직접기입"
        ItemsCollection43.Value = "10"
        Me.Tool판독소견1.Items.Add(ItemsCollection34)
        Me.Tool판독소견1.Items.Add(ItemsCollection35)
        Me.Tool판독소견1.Items.Add(ItemsCollection36)
        Me.Tool판독소견1.Items.Add(ItemsCollection37)
        Me.Tool판독소견1.Items.Add(ItemsCollection38)
        Me.Tool판독소견1.Items.Add(ItemsCollection39)
        Me.Tool판독소견1.Items.Add(ItemsCollection40)
        Me.Tool판독소견1.Items.Add(ItemsCollection41)
        Me.Tool판독소견1.Items.Add(ItemsCollection42)
        Me.Tool판독소견1.Items.Add(ItemsCollection43)
        Me.Tool판독소견1.Location = New System.Drawing.Point(0, 0)
        Me.Tool판독소견1.LookAndFeel.SkinName = "WXI"
        Me.Tool판독소견1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판독소견1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool판독소견1.Name = "Tool판독소견1"
        Me.Tool판독소견1.Size = New System.Drawing.Size(1214, 32)
        Me.Tool판독소견1.TabIndex = 14
        Me.Tool판독소견1.TabStop = False
        Me.Tool판독소견1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.Tool병변위치L2)
        Me.PanelControl3.Controls.Add(Me.Tool병변위치R2)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Controls.Add(Me.Tool판독소견2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 262)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1214, 120)
        Me.PanelControl3.TabIndex = 17
        Me.PanelControl3.TabStop = True
        '
        'Tool병변위치L2
        '
        Me.Tool병변위치L2.BodyVisible1 = True
        Me.Tool병변위치L2.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치L2.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치L2.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치L2.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치L2.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치L2.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치L2.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치L2.CheckEnabled1 = False
        Me.Tool병변위치L2.CheckEnabled2 = False
        Me.Tool병변위치L2.CheckEnabled3 = False
        Me.Tool병변위치L2.CheckEnabled4 = False
        Me.Tool병변위치L2.CheckEnabled5 = False
        Me.Tool병변위치L2.CheckEnabled6 = False
        Me.Tool병변위치L2.CheckEnabled7 = False
        Me.Tool병변위치L2.CheckEnableds = False
        Me.Tool병변위치L2.CheckValue1 = "0"
        Me.Tool병변위치L2.CheckValue2 = "0"
        Me.Tool병변위치L2.CheckValue3 = "0"
        Me.Tool병변위치L2.CheckValue4 = "0"
        Me.Tool병변위치L2.CheckValue5 = "0"
        Me.Tool병변위치L2.CheckValue6 = "0"
        Me.Tool병변위치L2.CheckValue7 = "0"
        Me.Tool병변위치L2.CheckVisible1 = True
        Me.Tool병변위치L2.CheckVisible2 = True
        Me.Tool병변위치L2.CheckVisible3 = True
        Me.Tool병변위치L2.CheckVisible4 = True
        Me.Tool병변위치L2.CheckVisible5 = True
        Me.Tool병변위치L2.CheckVisible6 = True
        Me.Tool병변위치L2.CheckVisible7 = True
        Me.Tool병변위치L2.CheckVisibleKita = True
        Me.Tool병변위치L2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치L2.HeaderVaule = "왼쪽"
        Me.Tool병변위치L2.Location = New System.Drawing.Point(94, 75)
        Me.Tool병변위치L2.Name = "Tool병변위치L2"
        Me.Tool병변위치L2.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치L2.TabIndex = 20
        Me.Tool병변위치L2.TabStop = False
        Me.Tool병변위치L2.TextEnabled = False
        Me.Tool병변위치L2.TextKita = ""
        Me.Tool병변위치L2.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool병변위치R2
        '
        Me.Tool병변위치R2.BodyVisible1 = True
        Me.Tool병변위치R2.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치R2.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치R2.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치R2.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치R2.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치R2.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치R2.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치R2.CheckEnabled1 = False
        Me.Tool병변위치R2.CheckEnabled2 = False
        Me.Tool병변위치R2.CheckEnabled3 = False
        Me.Tool병변위치R2.CheckEnabled4 = False
        Me.Tool병변위치R2.CheckEnabled5 = False
        Me.Tool병변위치R2.CheckEnabled6 = False
        Me.Tool병변위치R2.CheckEnabled7 = False
        Me.Tool병변위치R2.CheckEnableds = False
        Me.Tool병변위치R2.CheckValue1 = "0"
        Me.Tool병변위치R2.CheckValue2 = "0"
        Me.Tool병변위치R2.CheckValue3 = "0"
        Me.Tool병변위치R2.CheckValue4 = "0"
        Me.Tool병변위치R2.CheckValue5 = "0"
        Me.Tool병변위치R2.CheckValue6 = "0"
        Me.Tool병변위치R2.CheckValue7 = "0"
        Me.Tool병변위치R2.CheckVisible1 = True
        Me.Tool병변위치R2.CheckVisible2 = True
        Me.Tool병변위치R2.CheckVisible3 = True
        Me.Tool병변위치R2.CheckVisible4 = True
        Me.Tool병변위치R2.CheckVisible5 = True
        Me.Tool병변위치R2.CheckVisible6 = True
        Me.Tool병변위치R2.CheckVisible7 = True
        Me.Tool병변위치R2.CheckVisibleKita = True
        Me.Tool병변위치R2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치R2.HeaderVaule = "오른쪽"
        Me.Tool병변위치R2.Location = New System.Drawing.Point(94, 32)
        Me.Tool병변위치R2.Name = "Tool병변위치R2"
        Me.Tool병변위치R2.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치R2.TabIndex = 19
        Me.Tool병변위치R2.TabStop = False
        Me.Tool병변위치R2.TextEnabled = False
        Me.Tool병변위치R2.TextKita = ""
        Me.Tool병변위치R2.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LabelControl1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(0, 32)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(94, 88)
        Me.PanelControl4.TabIndex = 20
        Me.PanelControl4.TabStop = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(90, 84)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "병변위치 2"
        '
        'Tool판독소견2
        '
        Me.Tool판독소견2.CmbValue = ""
        Me.Tool판독소견2.ComboBoxEbabled = False
        Me.Tool판독소견2.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool판독소견2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판독소견2.HeaderSize = New System.Drawing.Size(93, 36)
        Me.Tool판독소견2.HeaderValue = "판독소견2"
        ItemsCollection44.Data = Nothing
        ItemsCollection44.ItemName = "이상소견없음"
        ItemsCollection44.Score = 0
        ItemsCollection44.Text = "01. 이상소견없음"
        ItemsCollection44.Value = "01"
        ItemsCollection45.Data = Nothing
        ItemsCollection45.ItemName = "종괴"
        ItemsCollection45.Score = 0
        ItemsCollection45.Text = "02. 종괴"
        ItemsCollection45.Value = "02"
        ItemsCollection46.Data = Nothing
        ItemsCollection46.ItemName = "양성석회화"
        ItemsCollection46.Score = 0
        ItemsCollection46.Text = "03. 양성석회화"
        ItemsCollection46.Value = "03"
        ItemsCollection47.Data = Nothing
        ItemsCollection47.ItemName = "미세석회화"
        ItemsCollection47.Score = 0
        ItemsCollection47.Text = "04. 미세석회화"
        ItemsCollection47.Value = "04"
        ItemsCollection48.Data = Nothing
        ItemsCollection48.ItemName = "구조 왜곡"
        ItemsCollection48.Score = 0
        ItemsCollection48.Text = "05. 구조 왜곡"
        ItemsCollection48.Value = "05"
        ItemsCollection49.Data = Nothing
        ItemsCollection49.ItemName = "비대칭"
        ItemsCollection49.Score = 0
        ItemsCollection49.Text = "06. 비대칭"
        ItemsCollection49.Value = "06"
        ItemsCollection50.Data = Nothing
        ItemsCollection50.ItemName = "피부이상"
        ItemsCollection50.Score = 0
        ItemsCollection50.Text = "07. 피부이상"
        ItemsCollection50.Value = "07"
        ItemsCollection51.Data = Nothing
        ItemsCollection51.ItemName = "임파선 비후"
        ItemsCollection51.Score = 0
        ItemsCollection51.Text = "08. 임파선 비후"
        ItemsCollection51.Value = "08"
        ItemsCollection52.Data = Nothing
        ItemsCollection52.ItemName = "판정곤란"
        ItemsCollection52.Score = 0
        ItemsCollection52.Text = "09. 판정곤란"
        ItemsCollection52.Value = "09"
        ItemsCollection53.Data = Nothing
        ItemsCollection53.ItemName = "직접기입"
        ItemsCollection53.Score = 0
        ItemsCollection53.Text = "10. 직접기입"
        ItemsCollection53.Value = "10"
        Me.Tool판독소견2.Items.Add(ItemsCollection44)
        Me.Tool판독소견2.Items.Add(ItemsCollection45)
        Me.Tool판독소견2.Items.Add(ItemsCollection46)
        Me.Tool판독소견2.Items.Add(ItemsCollection47)
        Me.Tool판독소견2.Items.Add(ItemsCollection48)
        Me.Tool판독소견2.Items.Add(ItemsCollection49)
        Me.Tool판독소견2.Items.Add(ItemsCollection50)
        Me.Tool판독소견2.Items.Add(ItemsCollection51)
        Me.Tool판독소견2.Items.Add(ItemsCollection52)
        Me.Tool판독소견2.Items.Add(ItemsCollection53)
        Me.Tool판독소견2.Location = New System.Drawing.Point(0, 0)
        Me.Tool판독소견2.LookAndFeel.SkinName = "WXI"
        Me.Tool판독소견2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판독소견2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool판독소견2.Name = "Tool판독소견2"
        Me.Tool판독소견2.Size = New System.Drawing.Size(1214, 32)
        Me.Tool판독소견2.TabIndex = 18
        Me.Tool판독소견2.TabStop = False
        Me.Tool판독소견2.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.Tool병변위치L3)
        Me.PanelControl5.Controls.Add(Me.Tool병변위치R3)
        Me.PanelControl5.Controls.Add(Me.PanelControl6)
        Me.PanelControl5.Controls.Add(Me.Tool판독소견3)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 382)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1214, 120)
        Me.PanelControl5.TabIndex = 21
        Me.PanelControl5.TabStop = True
        '
        'Tool병변위치L3
        '
        Me.Tool병변위치L3.BodyVisible1 = True
        Me.Tool병변위치L3.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치L3.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치L3.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치L3.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치L3.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치L3.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치L3.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치L3.CheckEnabled1 = False
        Me.Tool병변위치L3.CheckEnabled2 = False
        Me.Tool병변위치L3.CheckEnabled3 = False
        Me.Tool병변위치L3.CheckEnabled4 = False
        Me.Tool병변위치L3.CheckEnabled5 = False
        Me.Tool병변위치L3.CheckEnabled6 = False
        Me.Tool병변위치L3.CheckEnabled7 = False
        Me.Tool병변위치L3.CheckEnableds = False
        Me.Tool병변위치L3.CheckValue1 = "0"
        Me.Tool병변위치L3.CheckValue2 = "0"
        Me.Tool병변위치L3.CheckValue3 = "0"
        Me.Tool병변위치L3.CheckValue4 = "0"
        Me.Tool병변위치L3.CheckValue5 = "0"
        Me.Tool병변위치L3.CheckValue6 = "0"
        Me.Tool병변위치L3.CheckValue7 = "0"
        Me.Tool병변위치L3.CheckVisible1 = True
        Me.Tool병변위치L3.CheckVisible2 = True
        Me.Tool병변위치L3.CheckVisible3 = True
        Me.Tool병변위치L3.CheckVisible4 = True
        Me.Tool병변위치L3.CheckVisible5 = True
        Me.Tool병변위치L3.CheckVisible6 = True
        Me.Tool병변위치L3.CheckVisible7 = True
        Me.Tool병변위치L3.CheckVisibleKita = True
        Me.Tool병변위치L3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치L3.HeaderVaule = "왼쪽"
        Me.Tool병변위치L3.Location = New System.Drawing.Point(94, 75)
        Me.Tool병변위치L3.Name = "Tool병변위치L3"
        Me.Tool병변위치L3.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치L3.TabIndex = 24
        Me.Tool병변위치L3.TabStop = False
        Me.Tool병변위치L3.TextEnabled = False
        Me.Tool병변위치L3.TextKita = ""
        Me.Tool병변위치L3.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool병변위치R3
        '
        Me.Tool병변위치R3.BodyVisible1 = True
        Me.Tool병변위치R3.CheckBoxText1 = "1. 상외측"
        Me.Tool병변위치R3.CheckBoxText2 = "2. 상내측"
        Me.Tool병변위치R3.CheckBoxText3 = "3. 하외측"
        Me.Tool병변위치R3.CheckBoxText4 = "4. 하내측"
        Me.Tool병변위치R3.CheckBoxText5 = "5. 유두하부"
        Me.Tool병변위치R3.CheckBoxText6 = "6. 액와부"
        Me.Tool병변위치R3.CheckBoxText7 = "7. 직접기입"
        Me.Tool병변위치R3.CheckEnabled1 = False
        Me.Tool병변위치R3.CheckEnabled2 = False
        Me.Tool병변위치R3.CheckEnabled3 = False
        Me.Tool병변위치R3.CheckEnabled4 = False
        Me.Tool병변위치R3.CheckEnabled5 = False
        Me.Tool병변위치R3.CheckEnabled6 = False
        Me.Tool병변위치R3.CheckEnabled7 = False
        Me.Tool병변위치R3.CheckEnableds = False
        Me.Tool병변위치R3.CheckValue1 = "0"
        Me.Tool병변위치R3.CheckValue2 = "0"
        Me.Tool병변위치R3.CheckValue3 = "0"
        Me.Tool병변위치R3.CheckValue4 = "0"
        Me.Tool병변위치R3.CheckValue5 = "0"
        Me.Tool병변위치R3.CheckValue6 = "0"
        Me.Tool병변위치R3.CheckValue7 = "0"
        Me.Tool병변위치R3.CheckVisible1 = True
        Me.Tool병변위치R3.CheckVisible2 = True
        Me.Tool병변위치R3.CheckVisible3 = True
        Me.Tool병변위치R3.CheckVisible4 = True
        Me.Tool병변위치R3.CheckVisible5 = True
        Me.Tool병변위치R3.CheckVisible6 = True
        Me.Tool병변위치R3.CheckVisible7 = True
        Me.Tool병변위치R3.CheckVisibleKita = True
        Me.Tool병변위치R3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool병변위치R3.HeaderVaule = "오른쪽"
        Me.Tool병변위치R3.Location = New System.Drawing.Point(94, 32)
        Me.Tool병변위치R3.Name = "Tool병변위치R3"
        Me.Tool병변위치R3.Size = New System.Drawing.Size(1120, 43)
        Me.Tool병변위치R3.TabIndex = 23
        Me.Tool병변위치R3.TabStop = False
        Me.Tool병변위치R3.TextEnabled = False
        Me.Tool병변위치R3.TextKita = ""
        Me.Tool병변위치R3.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LabelControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(0, 32)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(94, 88)
        Me.PanelControl6.TabIndex = 20
        Me.PanelControl6.TabStop = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(90, 84)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "병변위치 3"
        '
        'Tool판독소견3
        '
        Me.Tool판독소견3.CmbValue = ""
        Me.Tool판독소견3.ComboBoxEbabled = False
        Me.Tool판독소견3.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool판독소견3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판독소견3.HeaderSize = New System.Drawing.Size(93, 36)
        Me.Tool판독소견3.HeaderValue = "판독소견3"
        ItemsCollection54.Data = Nothing
        ItemsCollection54.ItemName = "이상소견없음"
        ItemsCollection54.Score = 0
        ItemsCollection54.Text = "01. 이상소견없음"
        ItemsCollection54.Value = "01"
        ItemsCollection55.Data = Nothing
        ItemsCollection55.ItemName = "종괴"
        ItemsCollection55.Score = 0
        ItemsCollection55.Text = "02. 종괴"
        ItemsCollection55.Value = "02"
        ItemsCollection56.Data = Nothing
        ItemsCollection56.ItemName = "양성석회화"
        ItemsCollection56.Score = 0
        ItemsCollection56.Text = "03. 양성석회화"
        ItemsCollection56.Value = "03"
        ItemsCollection57.Data = Nothing
        ItemsCollection57.ItemName = "미세석회화"
        ItemsCollection57.Score = 0
        ItemsCollection57.Text = "04. 미세석회화"
        ItemsCollection57.Value = "04"
        ItemsCollection58.Data = Nothing
        ItemsCollection58.ItemName = "구조 왜곡"
        ItemsCollection58.Score = 0
        ItemsCollection58.Text = "05. 구조 왜곡"
        ItemsCollection58.Value = "05"
        ItemsCollection59.Data = Nothing
        ItemsCollection59.ItemName = "비대칭"
        ItemsCollection59.Score = 0
        ItemsCollection59.Text = "06. 비대칭"
        ItemsCollection59.Value = "06"
        ItemsCollection60.Data = Nothing
        ItemsCollection60.ItemName = "피부이상"
        ItemsCollection60.Score = 0
        ItemsCollection60.Text = "07. 피부이상"
        ItemsCollection60.Value = "07"
        ItemsCollection399.Data = Nothing
        ItemsCollection399.ItemName = "임파선 비후"
        ItemsCollection399.Score = 0
        ItemsCollection399.Text = "08. 임파선 비후"
        ItemsCollection399.Value = "08"
        ItemsCollection400.Data = Nothing
        ItemsCollection400.ItemName = "판정곤란"
        ItemsCollection400.Score = 0
        ItemsCollection400.Text = "09. 판정곤란"
        ItemsCollection400.Value = "09"
        ItemsCollection401.Data = Nothing
        ItemsCollection401.ItemName = "직접기입"
        ItemsCollection401.Score = 0
        ItemsCollection401.Text = "10. 직접기입"
        ItemsCollection401.Value = "10"
        Me.Tool판독소견3.Items.Add(ItemsCollection54)
        Me.Tool판독소견3.Items.Add(ItemsCollection55)
        Me.Tool판독소견3.Items.Add(ItemsCollection56)
        Me.Tool판독소견3.Items.Add(ItemsCollection57)
        Me.Tool판독소견3.Items.Add(ItemsCollection58)
        Me.Tool판독소견3.Items.Add(ItemsCollection59)
        Me.Tool판독소견3.Items.Add(ItemsCollection60)
        Me.Tool판독소견3.Items.Add(ItemsCollection399)
        Me.Tool판독소견3.Items.Add(ItemsCollection400)
        Me.Tool판독소견3.Items.Add(ItemsCollection401)
        Me.Tool판독소견3.Location = New System.Drawing.Point(0, 0)
        Me.Tool판독소견3.LookAndFeel.SkinName = "WXI"
        Me.Tool판독소견3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판독소견3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool판독소견3.Name = "Tool판독소견3"
        Me.Tool판독소견3.Size = New System.Drawing.Size(1214, 32)
        Me.Tool판독소견3.TabIndex = 22
        Me.Tool판독소견3.TabStop = False
        Me.Tool판독소견3.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel7
        '
        Me.StackPanel7.Controls.Add(Me.PanelControl7)
        Me.StackPanel7.Controls.Add(Me.txtKita)
        Me.StackPanel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel7.Location = New System.Drawing.Point(2, 502)
        Me.StackPanel7.Name = "StackPanel7"
        Me.StackPanel7.Size = New System.Drawing.Size(1214, 35)
        Me.StackPanel7.TabIndex = 25
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.LabelControl3)
        Me.PanelControl7.Location = New System.Drawing.Point(0, 2)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(192, 31)
        Me.PanelControl7.TabIndex = 21
        Me.PanelControl7.TabStop = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(188, 27)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "판독소견(직접기입)"
        '
        'txtKita
        '
        Me.txtKita.EditValue = ""
        Me.txtKita.Enabled = False
        Me.txtKita.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtKita.IsStopKey = False
        Me.txtKita.Location = New System.Drawing.Point(198, 3)
        Me.txtKita.Name = "txtKita"
        Me.txtKita.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtKita.NoTextBorderWidth = 3
        Me.txtKita.Properties.AutoHeight = False
        Me.txtKita.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtKita.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtKita.Size = New System.Drawing.Size(1013, 28)
        Me.StackPanel7.SetStretched(Me.txtKita, True)
        Me.txtKita.TabIndex = 26
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.pnl유방암)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(1222, 752)
        Me.PanelControl8.TabIndex = 27
        '
        'pnl유방암
        '
        Me.pnl유방암.Controls.Add(Me.ToolClaim유방암)
        Me.pnl유방암.Controls.Add(Me.ToolAdvisory)
        Me.pnl유방암.Controls.Add(Me.Tool판정구분)
        Me.pnl유방암.Controls.Add(Me.StackPanel7)
        Me.pnl유방암.Controls.Add(Me.PanelControl5)
        Me.pnl유방암.Controls.Add(Me.PanelControl3)
        Me.pnl유방암.Controls.Add(Me.PanelControl1)
        Me.pnl유방암.Controls.Add(Me.StackPanel1)
        Me.pnl유방암.Controls.Add(Me.StackPanel4)
        Me.pnl유방암.Controls.Add(Me.StackPanel3)
        Me.pnl유방암.Controls.Add(Me.spnlTop)
        Me.pnl유방암.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl유방암.Location = New System.Drawing.Point(2, 2)
        Me.pnl유방암.Name = "pnl유방암"
        Me.pnl유방암.Size = New System.Drawing.Size(1218, 748)
        Me.pnl유방암.TabIndex = 1
        '
        'ToolClaim유방암
        '
        Me.ToolClaim유방암.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolClaim유방암.Location = New System.Drawing.Point(532, 712)
        Me.ToolClaim유방암.Name = "ToolClaim유방암"
        Me.ToolClaim유방암.Size = New System.Drawing.Size(684, 34)
        Me.ToolClaim유방암.TabIndex = 43
        Me.ToolClaim유방암.TabStop = False
        '
        'ToolAdvisory
        '
        Me.ToolAdvisory.CreateGubun = "02"
        Me.ToolAdvisory.CreateKind = "06"
        Me.ToolAdvisory.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolAdvisory.FocusBorderColor = System.Drawing.Color.Blue
        Me.ToolAdvisory.GumjinGubun = "02"
        Me.ToolAdvisory.GumjinKind = "06"
        Me.ToolAdvisory.Header = "권고사항"
        Me.ToolAdvisory.IsKey = False
        Me.ToolAdvisory.Location = New System.Drawing.Point(2, 597)
        Me.ToolAdvisory.Name = "ToolAdvisory"
        Me.ToolAdvisory.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ToolAdvisory.NoTextBorderWidth = 3
        Me.ToolAdvisory.Size = New System.Drawing.Size(530, 149)
        Me.ToolAdvisory.TabIndex = 29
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
        Me.Tool판정구분.CustomSize = New System.Drawing.Size(526, 30)
        Me.Tool판정구분.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판정구분.HeaderVaule = "판정구분"
        Me.Tool판정구분.HeaderVisible = True
        ItemsCollection402.Data = Nothing
        ItemsCollection402.ItemName = "이상소견없음"
        ItemsCollection402.Score = 0
        ItemsCollection402.Text = "1. 이상소견없음"
        ItemsCollection402.Value = "1"
        ItemsCollection403.Data = Nothing
        ItemsCollection403.ItemName = "양성질환"
        ItemsCollection403.Score = 0
        ItemsCollection403.Text = "2. 양성질환"
        ItemsCollection403.Value = "2"
        ItemsCollection404.Data = Nothing
        ItemsCollection404.ItemName = "유방암의심"
        ItemsCollection404.Score = 0
        ItemsCollection404.Text = "3. 유방암의심"
        ItemsCollection404.Value = "3"
        ItemsCollection405.Data = Nothing
        ItemsCollection405.ItemName = "판정유보"
        ItemsCollection405.Score = 0
        ItemsCollection405.Text = "4. 판정유보"
        ItemsCollection405.Value = "4"
        Me.Tool판정구분.Items1.Add(ItemsCollection402)
        Me.Tool판정구분.Items1.Add(ItemsCollection403)
        Me.Tool판정구분.Items1.Add(ItemsCollection404)
        Me.Tool판정구분.Items1.Add(ItemsCollection405)
        Me.Tool판정구분.LbLineVisible = False
        Me.Tool판정구분.LbText1 = "체중감소("
        Me.Tool판정구분.LbText2 = ")Kg"
        Me.Tool판정구분.LbTextEnabled = True
        Me.Tool판정구분.LbTextVisible = False
        Me.Tool판정구분.LbUnitEnabled = True
        Me.Tool판정구분.LbUnitVisible = False
        Me.Tool판정구분.LbValue = "text"
        Me.Tool판정구분.Location = New System.Drawing.Point(2, 537)
        Me.Tool판정구분.Mask1 = Nothing
        Me.Tool판정구분.Mask2 = Nothing
        Me.Tool판정구분.Name = "Tool판정구분"
        Me.Tool판정구분.Size = New System.Drawing.Size(1214, 60)
        Me.Tool판정구분.TabIndex = 28
        Me.Tool판정구분.TextEnabled = False
        Me.Tool판정구분.TextUint = ""
        Me.Tool판정구분.TextunitEnabled = True
        Me.Tool판정구분.TextUnitOptions = False
        Me.Tool판정구분.TextUnitStretched = True
        Me.Tool판정구분.TextUnitVisible = False
        Me.Tool판정구분.TextValueOptions = False
        Me.Tool판정구분.TextVisible = False
        Me.Tool판정구분.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub유방암
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.PanelControl8)
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Sub유방암"
        Me.Size = New System.Drawing.Size(1222, 752)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.spnlTop.PerformLayout()
        CType(Me.chkPrior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel7.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.txtKita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.pnl유방암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl유방암.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tool촬영부위 As tallaLia.ToolComboBox
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chkPrior As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolFee As tallaLia.Toolcheckup
    Friend WithEvents ToolPwd As tallaLia.ToolItems
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool검사방법 As tallaLia.ToolComboBox
    Friend WithEvents Tool판독의뢰여부 As tallaLia.ToolComboBox
    Friend WithEvents Tool유방실질분포량 As tallaLia.ToolComboBox
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool검진장소 As tallaLia.ToolComboBox
    Friend WithEvents Tool판독의사 As tallaLia.ToolDoctors
    Friend WithEvents Tool검진일자 As tallaLia.ToolDate
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool판정일자 As tallaLia.ToolDate
    Friend WithEvents Tool판정의사 As tallaLia.ToolDoctors
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool판독소견1 As tallaLia.ToolComboBox
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool병변위치L1 As tallaLia.CancerROrL
    Friend WithEvents Tool병변위치R1 As tallaLia.CancerROrL
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool병변위치L2 As tallaLia.CancerROrL
    Friend WithEvents Tool병변위치R2 As tallaLia.CancerROrL
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool병변위치L3 As tallaLia.CancerROrL
    Friend WithEvents Tool병변위치R3 As tallaLia.CancerROrL
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel7 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKita As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolAdvisory As tallaLia.ToolAdvisory
    Friend WithEvents Tool판정구분 As tallaLia.CancerTools
    Friend WithEvents Tool판독소견2 As tallaLia.ToolComboBox
    Friend WithEvents Tool판독소견3 As tallaLia.ToolComboBox
    Friend WithEvents ToolClaim유방암 As CancerClaim
    Friend WithEvents pnl유방암 As DevExpress.XtraEditors.PanelControl
End Class
