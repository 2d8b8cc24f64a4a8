<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancerSmokingCheckList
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
        Dim ItemsCollection13 As ItemsCollection = New ItemsCollection()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtskYear = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtskMonth = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool흡연여부 = New tallaLia.ToolComboBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool상담시간 = New tallaLia.ToolComboBox()
        Me.Tool상담여부 = New tallaLia.ToolComboBox()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool처방의종류 = New tallaLia.ToolStomachOpinion()
        Me.Tool처방여부 = New tallaLia.ToolComboBox()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool제공여부 = New tallaLia.ToolComboBox()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool연계기관 = New tallaLia.ToolStomachOpinion()
        Me.Tool연계여부 = New tallaLia.ToolComboBox()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtskYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtskMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl6.Controls.Add(Me.lbName)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.LookAndFeel.SkinName = "WXI"
        Me.PanelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(140, 64)
        Me.PanelControl6.TabIndex = 12
        Me.PanelControl6.TabStop = True
        '
        'lbName
        '
        Me.lbName.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseBackColor = True
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbName.Location = New System.Drawing.Point(2, 2)
        Me.lbName.Name = "lbName"
        Me.lbName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbName.Size = New System.Drawing.Size(136, 60)
        Me.lbName.TabIndex = 0
        Me.lbName.Text = "0. 금연현황         "
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.StackPanel3)
        Me.PanelControl1.Controls.Add(Me.Tool흡연여부)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(726, 68)
        Me.PanelControl1.TabIndex = 14
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.PanelControl2)
        Me.StackPanel3.Controls.Add(Me.txtskYear)
        Me.StackPanel3.Controls.Add(Me.LabelControl3)
        Me.StackPanel3.Controls.Add(Me.txtskMonth)
        Me.StackPanel3.Controls.Add(Me.LabelControl4)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel3.Location = New System.Drawing.Point(142, 34)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(582, 32)
        Me.StackPanel3.TabIndex = 33
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.Options.UseTextOptions = True
        Me.PanelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.LookAndFeel.SkinName = "WXI"
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(130, 32)
        Me.PanelControl2.TabIndex = 13
        Me.PanelControl2.TabStop = True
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
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(126, 28)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "금연기간"
        '
        'txtskYear
        '
        Me.txtskYear.Enabled = False
        Me.txtskYear.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtskYear.IsStopKey = False
        Me.txtskYear.Location = New System.Drawing.Point(136, 2)
        Me.txtskYear.Name = "txtskYear"
        Me.txtskYear.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtskYear.NoTextBorderWidth = 3
        Me.txtskYear.Properties.Appearance.Options.UseTextOptions = True
        Me.txtskYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtskYear.Properties.AutoHeight = False
        Me.txtskYear.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtskYear.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtskYear.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtskYear.Properties.MaskSettings.Set("mask", "####")
        Me.txtskYear.Properties.MaxLength = 4
        Me.txtskYear.Size = New System.Drawing.Size(73, 28)
        Me.txtskYear.TabIndex = 29
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(215, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(12, 12)
        Me.LabelControl3.TabIndex = 30
        Me.LabelControl3.Text = "년"
        '
        'txtskMonth
        '
        Me.txtskMonth.Enabled = False
        Me.txtskMonth.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtskMonth.IsStopKey = False
        Me.txtskMonth.Location = New System.Drawing.Point(233, 2)
        Me.txtskMonth.Name = "txtskMonth"
        Me.txtskMonth.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtskMonth.NoTextBorderWidth = 3
        Me.txtskMonth.Properties.Appearance.Options.UseTextOptions = True
        Me.txtskMonth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtskMonth.Properties.AutoHeight = False
        Me.txtskMonth.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtskMonth.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtskMonth.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtskMonth.Properties.MaskSettings.Set("mask", "0#")
        Me.txtskMonth.Properties.MaxLength = 2
        Me.txtskMonth.Size = New System.Drawing.Size(45, 28)
        Me.txtskMonth.TabIndex = 31
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(284, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl4.TabIndex = 32
        Me.LabelControl4.Text = "개월"
        '
        'Tool흡연여부
        '
        Me.Tool흡연여부.CmbValue = ""
        Me.Tool흡연여부.ComboBoxEbabled = True
        Me.Tool흡연여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool흡연여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool흡연여부.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool흡연여부.HeaderValue = "흡연여부"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "흡연중"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 흡연중"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "금연중"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 금연중"
        ItemsCollection2.Value = "2"
        Me.Tool흡연여부.Items.Add(ItemsCollection1)
        Me.Tool흡연여부.Items.Add(ItemsCollection2)
        Me.Tool흡연여부.Location = New System.Drawing.Point(142, 2)
        Me.Tool흡연여부.LookAndFeel.SkinName = "WXI"
        Me.Tool흡연여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool흡연여부.Name = "Tool흡연여부"
        Me.Tool흡연여부.Size = New System.Drawing.Size(582, 32)
        Me.Tool흡연여부.TabIndex = 15
        Me.Tool흡연여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Tool상담시간)
        Me.PanelControl3.Controls.Add(Me.Tool상담여부)
        Me.PanelControl3.Controls.Add(Me.PanelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 68)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(726, 68)
        Me.PanelControl3.TabIndex = 15
        '
        'Tool상담시간
        '
        Me.Tool상담시간.CmbValue = ""
        Me.Tool상담시간.ComboBoxEbabled = False
        Me.Tool상담시간.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool상담시간.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool상담시간.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool상담시간.HeaderValue = "상담시간"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "3분미만"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "1. 3분미만"
        ItemsCollection3.Value = "1"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "3분이상5분미만"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "2. 3분이상5분미만"
        ItemsCollection4.Value = "2"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "5분이상"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "3. 5분이상"
        ItemsCollection5.Value = "3"
        Me.Tool상담시간.Items.Add(ItemsCollection3)
        Me.Tool상담시간.Items.Add(ItemsCollection4)
        Me.Tool상담시간.Items.Add(ItemsCollection5)
        Me.Tool상담시간.Location = New System.Drawing.Point(142, 34)
        Me.Tool상담시간.LookAndFeel.SkinName = "WXI"
        Me.Tool상담시간.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool상담시간.Name = "Tool상담시간"
        Me.Tool상담시간.Size = New System.Drawing.Size(582, 32)
        Me.Tool상담시간.TabIndex = 16
        Me.Tool상담시간.TabStop = False
        Me.Tool상담시간.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool상담여부
        '
        Me.Tool상담여부.CmbValue = ""
        Me.Tool상담여부.ComboBoxEbabled = False
        Me.Tool상담여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool상담여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool상담여부.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool상담여부.HeaderValue = "상담여부"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "상담 함"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "1. 상담 함"
        ItemsCollection6.Value = "1"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "2"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "2. 상담 안함"
        ItemsCollection7.Value = "2"
        Me.Tool상담여부.Items.Add(ItemsCollection6)
        Me.Tool상담여부.Items.Add(ItemsCollection7)
        Me.Tool상담여부.Location = New System.Drawing.Point(142, 2)
        Me.Tool상담여부.LookAndFeel.SkinName = "WXI"
        Me.Tool상담여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool상담여부.Name = "Tool상담여부"
        Me.Tool상담여부.Size = New System.Drawing.Size(582, 32)
        Me.Tool상담여부.TabIndex = 15
        Me.Tool상담여부.TabStop = False
        Me.Tool상담여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.Options.UseTextOptions = True
        Me.PanelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl5.Controls.Add(Me.LabelControl7)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.LookAndFeel.SkinName = "WXI"
        Me.PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(140, 64)
        Me.PanelControl5.TabIndex = 12
        Me.PanelControl5.TabStop = True
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(136, 60)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "1. 금연상담시간   "
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Tool처방의종류)
        Me.PanelControl4.Controls.Add(Me.Tool처방여부)
        Me.PanelControl4.Controls.Add(Me.PanelControl7)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 136)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(726, 113)
        Me.PanelControl4.TabIndex = 16
        '
        'Tool처방의종류
        '
        Me.Tool처방의종류.BodyVisible1 = False
        Me.Tool처방의종류.BodyVisible2 = True
        Me.Tool처방의종류.BodyVisible3 = False
        Me.Tool처방의종류.BodyVisible4 = True
        Me.Tool처방의종류.CheckBoxKitaText = "기타"
        Me.Tool처방의종류.CheckBoxText1 = "바레니클린"
        Me.Tool처방의종류.CheckBoxText10 = "10"
        Me.Tool처방의종류.CheckBoxText2 = "부프로피온"
        Me.Tool처방의종류.CheckBoxText3 = "니코틴패치"
        Me.Tool처방의종류.CheckBoxText4 = "니코틴껌/로젠지"
        Me.Tool처방의종류.CheckBoxText5 = "5"
        Me.Tool처방의종류.CheckBoxText6 = "6"
        Me.Tool처방의종류.CheckBoxText7 = "7"
        Me.Tool처방의종류.CheckBoxText8 = "8"
        Me.Tool처방의종류.CheckBoxText9 = "9"
        Me.Tool처방의종류.CheckEnabled1 = False
        Me.Tool처방의종류.CheckEnabled10 = False
        Me.Tool처방의종류.CheckEnabled2 = False
        Me.Tool처방의종류.CheckEnabled3 = False
        Me.Tool처방의종류.CheckEnabled4 = False
        Me.Tool처방의종류.CheckEnabled5 = False
        Me.Tool처방의종류.CheckEnabled6 = False
        Me.Tool처방의종류.CheckEnabled7 = False
        Me.Tool처방의종류.CheckEnabled8 = False
        Me.Tool처방의종류.CheckEnabled9 = False
        Me.Tool처방의종류.CheckEnabledKita = False
        Me.Tool처방의종류.CheckEnableds = False
        Me.Tool처방의종류.CheckValue1 = "0"
        Me.Tool처방의종류.CheckValue10 = "0"
        Me.Tool처방의종류.CheckValue2 = "0"
        Me.Tool처방의종류.CheckValue3 = "0"
        Me.Tool처방의종류.CheckValue4 = "0"
        Me.Tool처방의종류.CheckValue5 = "0"
        Me.Tool처방의종류.CheckValue6 = "0"
        Me.Tool처방의종류.CheckValue7 = "0"
        Me.Tool처방의종류.CheckValue8 = "0"
        Me.Tool처방의종류.CheckValue9 = "0"
        Me.Tool처방의종류.CheckValueKita = "0"
        Me.Tool처방의종류.CheckVisible1 = True
        Me.Tool처방의종류.CheckVisible10 = True
        Me.Tool처방의종류.CheckVisible2 = True
        Me.Tool처방의종류.CheckVisible3 = True
        Me.Tool처방의종류.CheckVisible4 = True
        Me.Tool처방의종류.CheckVisible5 = False
        Me.Tool처방의종류.CheckVisible6 = True
        Me.Tool처방의종류.CheckVisible7 = True
        Me.Tool처방의종류.CheckVisible8 = True
        Me.Tool처방의종류.CheckVisible9 = True
        Me.Tool처방의종류.CheckVisibleKita = True
        Me.Tool처방의종류.CmbValue = ""
        Me.Tool처방의종류.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool처방의종류.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tool처방의종류.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool처방의종류.HeaderVaule = "처방의 종류"
        Me.Tool처방의종류.Location = New System.Drawing.Point(142, 34)
        Me.Tool처방의종류.Name = "Tool처방의종류"
        Me.Tool처방의종류.Size = New System.Drawing.Size(582, 77)
        Me.Tool처방의종류.TabIndex = 17
        Me.Tool처방의종류.TextBoxKita = ""
        Me.Tool처방의종류.TextEnabled = False
        Me.Tool처방의종류.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool처방여부
        '
        Me.Tool처방여부.CmbValue = ""
        Me.Tool처방여부.ComboBoxEbabled = False
        Me.Tool처방여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool처방여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool처방여부.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool처방여부.HeaderValue = "처방여부"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "처방 함"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 처방 함"
        ItemsCollection8.Value = "1"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "처방 안함"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "2. 처방 안함"
        ItemsCollection9.Value = "2"
        Me.Tool처방여부.Items.Add(ItemsCollection8)
        Me.Tool처방여부.Items.Add(ItemsCollection9)
        Me.Tool처방여부.Location = New System.Drawing.Point(142, 2)
        Me.Tool처방여부.LookAndFeel.SkinName = "WXI"
        Me.Tool처방여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool처방여부.Name = "Tool처방여부"
        Me.Tool처방여부.Size = New System.Drawing.Size(582, 32)
        Me.Tool처방여부.TabIndex = 15
        Me.Tool처방여부.TabStop = False
        Me.Tool처방여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.Options.UseTextOptions = True
        Me.PanelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl7.Controls.Add(Me.LabelControl2)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.LookAndFeel.SkinName = "WXI"
        Me.PanelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(140, 109)
        Me.PanelControl7.TabIndex = 12
        Me.PanelControl7.TabStop = True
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
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(136, 105)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "2. 금연약물처방   "
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.Tool제공여부)
        Me.PanelControl8.Controls.Add(Me.PanelControl9)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 249)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(726, 35)
        Me.PanelControl8.TabIndex = 17
        '
        'Tool제공여부
        '
        Me.Tool제공여부.CmbValue = ""
        Me.Tool제공여부.ComboBoxEbabled = False
        Me.Tool제공여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool제공여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool제공여부.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool제공여부.HeaderValue = "제공여부"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "제공 함"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "1. 제공 함"
        ItemsCollection10.Value = "1"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "제공 안함"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "2. 제공 안함"
        ItemsCollection11.Value = "2"
        Me.Tool제공여부.Items.Add(ItemsCollection10)
        Me.Tool제공여부.Items.Add(ItemsCollection11)
        Me.Tool제공여부.Location = New System.Drawing.Point(142, 2)
        Me.Tool제공여부.LookAndFeel.SkinName = "WXI"
        Me.Tool제공여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool제공여부.Name = "Tool제공여부"
        Me.Tool제공여부.Size = New System.Drawing.Size(582, 32)
        Me.Tool제공여부.TabIndex = 15
        Me.Tool제공여부.TabStop = False
        Me.Tool제공여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.Options.UseTextOptions = True
        Me.PanelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl9.Controls.Add(Me.LabelControl5)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl9.LookAndFeel.SkinName = "WXI"
        Me.PanelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(140, 31)
        Me.PanelControl9.TabIndex = 12
        Me.PanelControl9.TabStop = True
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(136, 27)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "3. 금연교육자료   "
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.Tool연계기관)
        Me.PanelControl10.Controls.Add(Me.Tool연계여부)
        Me.PanelControl10.Controls.Add(Me.PanelControl11)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 284)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(726, 149)
        Me.PanelControl10.TabIndex = 18
        '
        'Tool연계기관
        '
        Me.Tool연계기관.BodyVisible1 = False
        Me.Tool연계기관.BodyVisible2 = True
        Me.Tool연계기관.BodyVisible3 = True
        Me.Tool연계기관.BodyVisible4 = True
        Me.Tool연계기관.CheckBoxKitaText = "기타"
        Me.Tool연계기관.CheckBoxText1 = "병원내 금연클리닉"
        Me.Tool연계기관.CheckBoxText10 = "10"
        Me.Tool연계기관.CheckBoxText2 = "타의료기관 금연클리닉"
        Me.Tool연계기관.CheckBoxText3 = "보건소금연클리닉"
        Me.Tool연계기관.CheckBoxText4 = "니코틴껌/로젠지"
        Me.Tool연계기관.CheckBoxText5 = "5"
        Me.Tool연계기관.CheckBoxText6 = "금연콜센터"
        Me.Tool연계기관.CheckBoxText7 = "금연캠프"
        Me.Tool연계기관.CheckBoxText8 = "8"
        Me.Tool연계기관.CheckBoxText9 = "9"
        Me.Tool연계기관.CheckEnabled1 = False
        Me.Tool연계기관.CheckEnabled10 = False
        Me.Tool연계기관.CheckEnabled2 = False
        Me.Tool연계기관.CheckEnabled3 = False
        Me.Tool연계기관.CheckEnabled4 = False
        Me.Tool연계기관.CheckEnabled5 = False
        Me.Tool연계기관.CheckEnabled6 = False
        Me.Tool연계기관.CheckEnabled7 = False
        Me.Tool연계기관.CheckEnabled8 = False
        Me.Tool연계기관.CheckEnabled9 = False
        Me.Tool연계기관.CheckEnabledKita = False
        Me.Tool연계기관.CheckEnableds = False
        Me.Tool연계기관.CheckValue1 = "0"
        Me.Tool연계기관.CheckValue10 = "0"
        Me.Tool연계기관.CheckValue2 = "0"
        Me.Tool연계기관.CheckValue3 = "0"
        Me.Tool연계기관.CheckValue4 = "0"
        Me.Tool연계기관.CheckValue5 = "0"
        Me.Tool연계기관.CheckValue6 = "0"
        Me.Tool연계기관.CheckValue7 = "0"
        Me.Tool연계기관.CheckValue8 = "0"
        Me.Tool연계기관.CheckValue9 = "0"
        Me.Tool연계기관.CheckValueKita = "0"
        Me.Tool연계기관.CheckVisible1 = True
        Me.Tool연계기관.CheckVisible10 = False
        Me.Tool연계기관.CheckVisible2 = True
        Me.Tool연계기관.CheckVisible3 = True
        Me.Tool연계기관.CheckVisible4 = False
        Me.Tool연계기관.CheckVisible5 = False
        Me.Tool연계기관.CheckVisible6 = True
        Me.Tool연계기관.CheckVisible7 = True
        Me.Tool연계기관.CheckVisible8 = False
        Me.Tool연계기관.CheckVisible9 = False
        Me.Tool연계기관.CheckVisibleKita = True
        Me.Tool연계기관.CmbValue = ""
        Me.Tool연계기관.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool연계기관.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tool연계기관.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool연계기관.HeaderVaule = "연계기관"
        Me.Tool연계기관.Location = New System.Drawing.Point(142, 34)
        Me.Tool연계기관.Name = "Tool연계기관"
        Me.Tool연계기관.Size = New System.Drawing.Size(582, 113)
        Me.Tool연계기관.TabIndex = 17
        Me.Tool연계기관.TextBoxKita = ""
        Me.Tool연계기관.TextEnabled = False
        Me.Tool연계기관.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool연계여부
        '
        Me.Tool연계여부.CmbValue = ""
        Me.Tool연계여부.ComboBoxEbabled = False
        Me.Tool연계여부.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool연계여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool연계여부.HeaderSize = New System.Drawing.Size(130, 36)
        Me.Tool연계여부.HeaderValue = "연계여부"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "연계 함"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "1. 연계 함"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "연계 안함"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "2. 연계 안함"
        ItemsCollection13.Value = "2"
        Me.Tool연계여부.Items.Add(ItemsCollection12)
        Me.Tool연계여부.Items.Add(ItemsCollection13)
        Me.Tool연계여부.Location = New System.Drawing.Point(142, 2)
        Me.Tool연계여부.LookAndFeel.SkinName = "WXI"
        Me.Tool연계여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool연계여부.Name = "Tool연계여부"
        Me.Tool연계여부.Size = New System.Drawing.Size(582, 32)
        Me.Tool연계여부.TabIndex = 15
        Me.Tool연계여부.TabStop = False
        Me.Tool연계여부.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.Options.UseTextOptions = True
        Me.PanelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl11.Controls.Add(Me.LabelControl6)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl11.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl11.LookAndFeel.SkinName = "WXI"
        Me.PanelControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(140, 145)
        Me.PanelControl11.TabIndex = 12
        Me.PanelControl11.TabStop = True
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(136, 141)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "4. 금연치료연계  "
        '
        'CancerSmokingCheckList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.PanelControl8)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CancerSmokingCheckList"
        Me.Size = New System.Drawing.Size(726, 435)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        Me.StackPanel3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.txtskYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtskMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool흡연여부 As ToolComboBox
    Friend WithEvents txtskYear As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtskMonth As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool상담시간 As ToolComboBox
    Friend WithEvents Tool상담여부 As ToolComboBox
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool처방여부 As ToolComboBox
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool처방의종류 As ToolStomachOpinion
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool제공여부 As ToolComboBox
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool연계기관 As ToolStomachOpinion
    Friend WithEvents Tool연계여부 As ToolComboBox
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
