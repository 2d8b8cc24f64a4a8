<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CancerPyeTool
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
    '코드 편집기를 사용해서는 안됩니다.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim ItemsCollection14 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection15 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection16 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection17 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection18 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection19 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection20 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection21 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection22 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection23 As ItemsCollection = New ItemsCollection()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool추적검사소견 = New tallaLia.CancerTools()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.txtSize = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtmm = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.Tool성상 = New tallaLia.ToolComboBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool특징 = New tallaLia.ToolComboBox()
        Me.Tool위치 = New tallaLia.ToolComboBox()
        Me.Tool유무 = New tallaLia.ToolComboBox()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.txtSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl5.Controls.Add(Me.PanelControl2)
        Me.PanelControl5.Controls.Add(Me.PanelControl1)
        Me.PanelControl5.Controls.Add(Me.PanelControl6)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.LookAndFeel.SkinName = "WXI"
        Me.PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(835, 99)
        Me.PanelControl5.TabIndex = 24
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.Tool추적검사소견)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.Tool성상)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(469, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(364, 95)
        Me.PanelControl2.TabIndex = 26
        '
        'Tool추적검사소견
        '
        Me.Tool추적검사소견.AllEnabled = True
        Me.Tool추적검사소견.AllVisible = True
        Me.Tool추적검사소견.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tool추적검사소견.Appearance.Options.UseBackColor = True
        Me.Tool추적검사소견.CmbEnabled1 = True
        Me.Tool추적검사소견.CmbEnabled2 = True
        Me.Tool추적검사소견.CmbEnabled3 = True
        Me.Tool추적검사소견.CmbEnabled4 = True
        Me.Tool추적검사소견.CmbEnabled5 = True
        Me.Tool추적검사소견.CmbEnabled6 = True
        Me.Tool추적검사소견.CmbEnabled7 = True
        Me.Tool추적검사소견.CmbEnableds = True
        Me.Tool추적검사소견.CmbValue1 = ""
        Me.Tool추적검사소견.CmbValue2 = ""
        Me.Tool추적검사소견.CmbValue3 = ""
        Me.Tool추적검사소견.CmbValue4 = ""
        Me.Tool추적검사소견.CmbValue5 = ""
        Me.Tool추적검사소견.CmbValue6 = ""
        Me.Tool추적검사소견.CmbValue7 = ""
        Me.Tool추적검사소견.CmbVisible1 = True
        Me.Tool추적검사소견.CmbVisible2 = True
        Me.Tool추적검사소견.CmbVisible3 = False
        Me.Tool추적검사소견.CmbVisible4 = False
        Me.Tool추적검사소견.CmbVisible5 = False
        Me.Tool추적검사소견.CmbVisible6 = False
        Me.Tool추적검사소견.CmbVisible7 = False
        Me.Tool추적검사소견.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool추적검사소견.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool추적검사소견.HeaderVaule = "Header"
        Me.Tool추적검사소견.HeaderVisible = False
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "변화 없거나 작아짐"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 변화 없거나 작아짐"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "변화 있음"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 변화 있음"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "해당 없음"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 해당 없음"
        ItemsCollection3.Value = "3"
        Me.Tool추적검사소견.Items1.Add(ItemsCollection1)
        Me.Tool추적검사소견.Items1.Add(ItemsCollection2)
        Me.Tool추적검사소견.Items1.Add(ItemsCollection3)
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "새로 생김"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 새로 생김"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "커짐"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 커짐"
        ItemsCollection5.Value = "2"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "비정형 폐낭종의 크기 이외의 진행"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "3. 비정형 폐낭종의 크기 이외의 진행"
        ItemsCollection6.Value = "3"
        Me.Tool추적검사소견.Items2.Add(ItemsCollection4)
        Me.Tool추적검사소견.Items2.Add(ItemsCollection5)
        Me.Tool추적검사소견.Items2.Add(ItemsCollection6)
        Me.Tool추적검사소견.LbLineVisible = False
        Me.Tool추적검사소견.LbText1 = "체중감소("
        Me.Tool추적검사소견.LbText2 = ")Kg"
        Me.Tool추적검사소견.LbTextEnabled = True
        Me.Tool추적검사소견.LbTextVisible = False
        Me.Tool추적검사소견.LbUnitEnabled = True
        Me.Tool추적검사소견.LbUnitVisible = False
        Me.Tool추적검사소견.LbValue = "text"
        Me.Tool추적검사소견.Location = New System.Drawing.Point(100, 64)
        Me.Tool추적검사소견.Mask1 = Nothing
        Me.Tool추적검사소견.Mask2 = Nothing
        Me.Tool추적검사소견.Name = "Tool추적검사소견"
        Me.Tool추적검사소견.Size = New System.Drawing.Size(264, 32)
        Me.Tool추적검사소견.TabIndex = 8
        Me.Tool추적검사소견.TextEnabled = True
        Me.Tool추적검사소견.TextUint = ""
        Me.Tool추적검사소견.TextunitEnabled = True
        Me.Tool추적검사소견.TextUnitOptions = False
        Me.Tool추적검사소견.TextUnitStretched = True
        Me.Tool추적검사소견.TextUnitVisible = False
        Me.Tool추적검사소견.TextValueOptions = False
        Me.Tool추적검사소견.TextVisible = False
        Me.Tool추적검사소견.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 64)
        Me.PanelControl3.LookAndFeel.SkinName = "WXI"
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(100, 31)
        Me.PanelControl3.TabIndex = 26
        Me.PanelControl3.TabStop = True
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
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(96, 27)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "추적검사소견"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.StackPanel4)
        Me.PanelControl4.Controls.Add(Me.pnlHeader)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 32)
        Me.PanelControl4.LookAndFeel.SkinName = "WXI"
        Me.PanelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(364, 32)
        Me.PanelControl4.TabIndex = 5
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.txtSize)
        Me.StackPanel4.Controls.Add(Me.LabelControl2)
        Me.StackPanel4.Controls.Add(Me.txtmm)
        Me.StackPanel4.Controls.Add(Me.LabelControl1)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel4.Location = New System.Drawing.Point(100, 0)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(264, 32)
        Me.StackPanel4.TabIndex = 5
        '
        'txtSize
        '
        Me.txtSize.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtSize.IsStopKey = False
        Me.txtSize.Location = New System.Drawing.Point(3, 2)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtSize.NoTextBorderWidth = 3
        Me.txtSize.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSize.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSize.Properties.AutoHeight = False
        Me.txtSize.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtSize.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSize.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtSize.Properties.MaskSettings.Set("mask", "###.0")
        Me.txtSize.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtSize.Size = New System.Drawing.Size(84, 28)
        Me.txtSize.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(93, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(5, 12)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "("
        '
        'txtmm
        '
        Me.txtmm.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtmm.IsStopKey = False
        Me.txtmm.Location = New System.Drawing.Point(104, 2)
        Me.txtmm.Name = "txtmm"
        Me.txtmm.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtmm.NoTextBorderWidth = 3
        Me.txtmm.Properties.Appearance.Options.UseTextOptions = True
        Me.txtmm.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtmm.Properties.AutoHeight = False
        Me.txtmm.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtmm.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtmm.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtmm.Properties.MaskSettings.Set("mask", "###.0")
        Me.txtmm.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtmm.Size = New System.Drawing.Size(56, 28)
        Me.txtmm.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(166, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 12)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = ")mm"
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
        Me.pnlHeader.Size = New System.Drawing.Size(100, 32)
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
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(96, 28)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "크기"
        '
        'Tool성상
        '
        Me.Tool성상.CmbValue = ""
        Me.Tool성상.ComboBoxEbabled = True
        Me.Tool성상.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool성상.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool성상.HeaderSize = New System.Drawing.Size(100, 36)
        Me.Tool성상.HeaderValue = "성상"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "고형"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "1. 고형"
        ItemsCollection7.Value = "1"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "부분고형"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "2. 부분고형"
        ItemsCollection8.Value = "2"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "간유리"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "3. 간유리"
        ItemsCollection9.Value = "3"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "흉막 주변 결절"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "4. 흉막 주변 결절"
        ItemsCollection10.Value = "4"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "비정형 폐낭종(두꺼운벽)"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "5. 비정형 폐낭종(두꺼운벽)"
        ItemsCollection11.Value = "5"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "비정형 폐낭종(다방성)"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "6. 비정형 폐낭종(다방성)"
        ItemsCollection12.Value = "6"
        Me.Tool성상.Items.Add(ItemsCollection7)
        Me.Tool성상.Items.Add(ItemsCollection8)
        Me.Tool성상.Items.Add(ItemsCollection9)
        Me.Tool성상.Items.Add(ItemsCollection10)
        Me.Tool성상.Items.Add(ItemsCollection11)
        Me.Tool성상.Items.Add(ItemsCollection12)
        Me.Tool성상.Location = New System.Drawing.Point(0, 0)
        Me.Tool성상.LookAndFeel.SkinName = "WXI"
        Me.Tool성상.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool성상.Name = "Tool성상"
        Me.Tool성상.Size = New System.Drawing.Size(364, 32)
        Me.Tool성상.TabIndex = 4
        Me.Tool성상.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Tool특징)
        Me.PanelControl1.Controls.Add(Me.Tool위치)
        Me.PanelControl1.Controls.Add(Me.Tool유무)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(119, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(350, 95)
        Me.PanelControl1.TabIndex = 25
        '
        'Tool특징
        '
        Me.Tool특징.CmbValue = ""
        Me.Tool특징.ComboBoxEbabled = True
        Me.Tool특징.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool특징.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool특징.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool특징.HeaderValue = "특징"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "폐암 시사소견"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "1. 폐암 시사소견"
        ItemsCollection13.Value = "1"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "양성결절 시사소견(2b)"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "2. 양성결절 시사소견(2b)"
        ItemsCollection14.Value = "2"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "해당없음"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "3. 해당없음"
        ItemsCollection15.Value = "3"
        Me.Tool특징.Items.Add(ItemsCollection13)
        Me.Tool특징.Items.Add(ItemsCollection14)
        Me.Tool특징.Items.Add(ItemsCollection15)
        Me.Tool특징.Location = New System.Drawing.Point(0, 64)
        Me.Tool특징.LookAndFeel.SkinName = "WXI"
        Me.Tool특징.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool특징.Name = "Tool특징"
        Me.Tool특징.Size = New System.Drawing.Size(350, 32)
        Me.Tool특징.TabIndex = 3
        Me.Tool특징.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool위치
        '
        Me.Tool위치.CmbValue = ""
        Me.Tool위치.ComboBoxEbabled = True
        Me.Tool위치.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool위치.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool위치.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool위치.HeaderValue = "위치"
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "우상엽"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "1. 우상엽"
        ItemsCollection16.Value = "1"
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "우종엽"
        ItemsCollection17.Score = 0
        ItemsCollection17.Text = "2. 우종엽"
        ItemsCollection17.Value = "2"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "우하엽"
        ItemsCollection18.Score = 0
        ItemsCollection18.Text = "3. 우하엽"
        ItemsCollection18.Value = "3"
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "좌상엽"
        ItemsCollection19.Score = 0
        ItemsCollection19.Text = "4. 좌상엽"
        ItemsCollection19.Value = "4"
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "좌하엽"
        ItemsCollection20.Score = 0
        ItemsCollection20.Text = "5. 좌하엽"
        ItemsCollection20.Value = "5"
        Me.Tool위치.Items.Add(ItemsCollection16)
        Me.Tool위치.Items.Add(ItemsCollection17)
        Me.Tool위치.Items.Add(ItemsCollection18)
        Me.Tool위치.Items.Add(ItemsCollection19)
        Me.Tool위치.Items.Add(ItemsCollection20)
        Me.Tool위치.Location = New System.Drawing.Point(0, 32)
        Me.Tool위치.LookAndFeel.SkinName = "WXI"
        Me.Tool위치.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool위치.Name = "Tool위치"
        Me.Tool위치.Size = New System.Drawing.Size(350, 32)
        Me.Tool위치.TabIndex = 2
        Me.Tool위치.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool유무
        '
        Me.Tool유무.CmbValue = ""
        Me.Tool유무.ComboBoxEbabled = True
        Me.Tool유무.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool유무.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool유무.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool유무.HeaderValue = "유무"
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "무"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "1. 무"
        ItemsCollection21.Value = "1"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "유"
        ItemsCollection22.Score = 0
        ItemsCollection22.Text = "2. 유"
        ItemsCollection22.Value = "2"
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "석회화 또는 지방 포함 결절"
        ItemsCollection23.Score = 0
        ItemsCollection23.Text = "3. 석회화 또는 지방 포함 결절"
        ItemsCollection23.Value = "3"
        Me.Tool유무.Items.Add(ItemsCollection21)
        Me.Tool유무.Items.Add(ItemsCollection22)
        Me.Tool유무.Items.Add(ItemsCollection23)
        Me.Tool유무.Location = New System.Drawing.Point(0, 0)
        Me.Tool유무.LookAndFeel.SkinName = "WXI"
        Me.Tool유무.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool유무.Name = "Tool유무"
        Me.Tool유무.Size = New System.Drawing.Size(350, 32)
        Me.Tool유무.TabIndex = 1
        Me.Tool유무.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl6.Controls.Add(Me.lbName)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.LookAndFeel.SkinName = "WXI"
        Me.PanelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(117, 95)
        Me.PanelControl6.TabIndex = 10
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
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbName.Location = New System.Drawing.Point(2, 2)
        Me.lbName.Name = "lbName"
        Me.lbName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbName.Size = New System.Drawing.Size(113, 91)
        Me.lbName.TabIndex = 0
        Me.lbName.Text = "폐결절소견(1)"
        '
        'CancerPyeTool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl5)
        Me.Name = "CancerPyeTool"
        Me.Size = New System.Drawing.Size(835, 99)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        Me.StackPanel4.PerformLayout()
        CType(Me.txtSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool유무 As ToolComboBox
    Friend WithEvents Tool특징 As ToolComboBox
    Friend WithEvents Tool위치 As ToolComboBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool성상 As ToolComboBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents txtSize As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtmm As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool추적검사소견 As CancerTools
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
