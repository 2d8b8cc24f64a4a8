<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancerPyeGido
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows 디자이너에 필요합니다.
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
        Dim ItemsCollection14 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection15 As ItemsCollection = New ItemsCollection()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool분류 = New ToolComboBox()
        Me.Tool추적검사소견 = New ToolComboBox()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool유무 = New ToolComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt위치 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool비활동성폐결핵 = New ToolComboBox()
        Me.Tool의미있는소견 = New ToolStomachOpinion()
        Me.StackPanel5 = New DevExpress.Utils.Layout.StackPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool폐암시사소견 = New CancerTools()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.txt위치.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.StackPanel2)
        Me.PanelControl5.Controls.Add(Me.StackPanel1)
        Me.PanelControl5.Controls.Add(Me.PanelControl6)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.LookAndFeel.SkinName = "WXI"
        Me.PanelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(855, 66)
        Me.PanelControl5.TabIndex = 1
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Tool분류)
        Me.StackPanel2.Controls.Add(Me.Tool추적검사소견)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(117, 32)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(738, 32)
        Me.StackPanel2.TabIndex = 4
        '
        'Tool분류
        '
        Me.Tool분류.CmbValue = ""
        Me.Tool분류.ComboBoxEbabled = True
        Me.Tool분류.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool분류.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool분류.HeaderValue = "분류"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "분절 또는 근위부"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 분절 또는 근위부"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "세분절"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 세분절"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "분비물"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 분비물"
        ItemsCollection3.Value = "3"
        Me.Tool분류.Items.Add(ItemsCollection1)
        Me.Tool분류.Items.Add(ItemsCollection2)
        Me.Tool분류.Items.Add(ItemsCollection3)
        Me.Tool분류.Location = New System.Drawing.Point(1, 0)
        Me.Tool분류.LookAndFeel.SkinName = "WXI"
        Me.Tool분류.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool분류.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Tool분류.Name = "Tool분류"
        Me.Tool분류.Size = New System.Drawing.Size(350, 32)
        Me.Tool분류.TabIndex = 5
        Me.Tool분류.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool추적검사소견
        '
        Me.Tool추적검사소견.CmbValue = ""
        Me.Tool추적검사소견.ComboBoxEbabled = True
        Me.Tool추적검사소견.CustomSize = New System.Drawing.Size(180, 30)
        Me.Tool추적검사소견.HeaderSize = New System.Drawing.Size(110, 36)
        Me.Tool추적검사소견.HeaderValue = "추적검사소견"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "변화 없음"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 변화 없음"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "새로 생김"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 새로 생김"
        ItemsCollection5.Value = "2"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "커짐"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "3. 커짐"
        ItemsCollection6.Value = "3"
        Me.Tool추적검사소견.Items.Add(ItemsCollection4)
        Me.Tool추적검사소견.Items.Add(ItemsCollection5)
        Me.Tool추적검사소견.Items.Add(ItemsCollection6)
        Me.Tool추적검사소견.Location = New System.Drawing.Point(357, 0)
        Me.Tool추적검사소견.LookAndFeel.SkinName = "WXI"
        Me.Tool추적검사소견.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool추적검사소견.Name = "Tool추적검사소견"
        Me.Tool추적검사소견.Size = New System.Drawing.Size(309, 32)
        Me.Tool추적검사소견.TabIndex = 6
        Me.Tool추적검사소견.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool유무)
        Me.StackPanel1.Controls.Add(Me.LabelControl2)
        Me.StackPanel1.Controls.Add(Me.txt위치)
        Me.StackPanel1.Controls.Add(Me.LabelControl1)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(117, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(738, 32)
        Me.StackPanel1.TabIndex = 1
        '
        'Tool유무
        '
        Me.Tool유무.CmbValue = ""
        Me.Tool유무.ComboBoxEbabled = True
        Me.Tool유무.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool유무.HeaderSize = New System.Drawing.Size(90, 36)
        Me.Tool유무.HeaderValue = "유무"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "없음"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "1. 없음"
        ItemsCollection7.Value = "1"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "있음"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "2. 있음"
        ItemsCollection8.Value = "2"
        Me.Tool유무.Items.Add(ItemsCollection7)
        Me.Tool유무.Items.Add(ItemsCollection8)
        Me.Tool유무.Location = New System.Drawing.Point(1, 0)
        Me.Tool유무.LookAndFeel.SkinName = "WXI"
        Me.Tool유무.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool유무.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Tool유무.Name = "Tool유무"
        Me.Tool유무.Size = New System.Drawing.Size(350, 32)
        Me.Tool유무.TabIndex = 2
        Me.Tool유무.UnderlineColor = System.Drawing.Color.Transparent
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(357, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 12)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "위치("
        '
        'txt위치
        '
        Me.txt위치.FocusBorderColor = System.Drawing.Color.Blue
        Me.txt위치.IsStopKey = False
        Me.txt위치.Location = New System.Drawing.Point(392, 2)
        Me.txt위치.Name = "txt위치"
        Me.txt위치.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txt위치.NoTextBorderWidth = 3
        Me.txt위치.Properties.Appearance.Options.UseTextOptions = True
        Me.txt위치.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt위치.Properties.AutoHeight = False
        Me.txt위치.Properties.LookAndFeel.SkinName = "WXI"
        Me.txt위치.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt위치.Size = New System.Drawing.Size(332, 28)
        Me.StackPanel1.SetStretched(Me.txt위치, True)
        Me.txt위치.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(730, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(5, 12)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = ")"
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl6.Controls.Add(Me.lbName)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.LookAndFeel.SkinName = "WXI"
        Me.PanelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(117, 66)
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
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbName.Location = New System.Drawing.Point(2, 2)
        Me.lbName.Name = "lbName"
        Me.lbName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbName.Size = New System.Drawing.Size(113, 62)
        Me.lbName.TabIndex = 0
        Me.lbName.Text = "기도 결절"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Tool비활동성폐결핵)
        Me.PanelControl1.Controls.Add(Me.Tool의미있는소견)
        Me.PanelControl1.Controls.Add(Me.StackPanel5)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.SkinName = "WXI"
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(855, 261)
        Me.PanelControl1.TabIndex = 30
        '
        'Tool비활동성폐결핵
        '
        Me.Tool비활동성폐결핵.CmbValue = ""
        Me.Tool비활동성폐결핵.ComboBoxEbabled = True
        Me.Tool비활동성폐결핵.CustomSize = New System.Drawing.Size(250, 30)
        Me.Tool비활동성폐결핵.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tool비활동성폐결핵.HeaderSize = New System.Drawing.Size(118, 36)
        Me.Tool비활동성폐결핵.HeaderValue = "비활동성폐결핵"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "있음"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "1. 있음"
        ItemsCollection9.Value = "1"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "없음"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "2. 없음"
        ItemsCollection10.Value = "2"
        Me.Tool비활동성폐결핵.Items.Add(ItemsCollection9)
        Me.Tool비활동성폐결핵.Items.Add(ItemsCollection10)
        Me.Tool비활동성폐결핵.Location = New System.Drawing.Point(70, 220)
        Me.Tool비활동성폐결핵.LookAndFeel.SkinName = "WXI"
        Me.Tool비활동성폐결핵.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool비활동성폐결핵.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Tool비활동성폐결핵.Name = "Tool비활동성폐결핵"
        Me.Tool비활동성폐결핵.Size = New System.Drawing.Size(785, 41)
        Me.Tool비활동성폐결핵.TabIndex = 10
        Me.Tool비활동성폐결핵.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool의미있는소견
        '
        Me.Tool의미있는소견.BodyVisible1 = False
        Me.Tool의미있는소견.BodyVisible2 = True
        Me.Tool의미있는소견.BodyVisible3 = True
        Me.Tool의미있는소견.BodyVisible4 = True
        Me.Tool의미있는소견.CheckBoxKitaText = "9. 기타"
        Me.Tool의미있는소견.CheckBoxText1 = "1. 없음"
        Me.Tool의미있는소견.CheckBoxText10 = "10"
        Me.Tool의미있는소견.CheckBoxText2 = "2. 관상동맥석회화(중등도이상)"
        Me.Tool의미있는소견.CheckBoxText3 = "3. 폐기종(중등도이상)"
        Me.Tool의미있는소견.CheckBoxText4 = "4. 간질성 폐이상"
        Me.Tool의미있는소견.CheckBoxText5 = "5"
        Me.Tool의미있는소견.CheckBoxText6 = "5. 폐렴 및 활동성 폐결핵"
        Me.Tool의미있는소견.CheckBoxText7 = "6. 폐외악성물"
        Me.Tool의미있는소견.CheckBoxText8 = "7. 대동맥류(≥4.5cm)"
        Me.Tool의미있는소견.CheckBoxText9 = "8. 다량의 흉수 또는 심낭 삼출"
        Me.Tool의미있는소견.CheckEnabled1 = True
        Me.Tool의미있는소견.CheckEnabled10 = True
        Me.Tool의미있는소견.CheckEnabled2 = True
        Me.Tool의미있는소견.CheckEnabled3 = True
        Me.Tool의미있는소견.CheckEnabled4 = True
        Me.Tool의미있는소견.CheckEnabled5 = True
        Me.Tool의미있는소견.CheckEnabled6 = True
        Me.Tool의미있는소견.CheckEnabled7 = True
        Me.Tool의미있는소견.CheckEnabled8 = True
        Me.Tool의미있는소견.CheckEnabled9 = True
        Me.Tool의미있는소견.CheckEnabledKita = True
        Me.Tool의미있는소견.CheckEnableds = True
        Me.Tool의미있는소견.CheckValue1 = "0"
        Me.Tool의미있는소견.CheckValue10 = "0"
        Me.Tool의미있는소견.CheckValue2 = "0"
        Me.Tool의미있는소견.CheckValue3 = "0"
        Me.Tool의미있는소견.CheckValue4 = "0"
        Me.Tool의미있는소견.CheckValue5 = "0"
        Me.Tool의미있는소견.CheckValue6 = "0"
        Me.Tool의미있는소견.CheckValue7 = "0"
        Me.Tool의미있는소견.CheckValue8 = "0"
        Me.Tool의미있는소견.CheckValue9 = "0"
        Me.Tool의미있는소견.CheckValueKita = "0"
        Me.Tool의미있는소견.CheckVisible1 = True
        Me.Tool의미있는소견.CheckVisible10 = False
        Me.Tool의미있는소견.CheckVisible2 = True
        Me.Tool의미있는소견.CheckVisible3 = True
        Me.Tool의미있는소견.CheckVisible4 = True
        Me.Tool의미있는소견.CheckVisible5 = False
        Me.Tool의미있는소견.CheckVisible6 = True
        Me.Tool의미있는소견.CheckVisible7 = True
        Me.Tool의미있는소견.CheckVisible8 = True
        Me.Tool의미있는소견.CheckVisible9 = True
        Me.Tool의미있는소견.CheckVisibleKita = True
        Me.Tool의미있는소견.CmbValue = ""
        Me.Tool의미있는소견.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool의미있는소견.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool의미있는소견.HeaderVaule = "의미있는 소견"
        Me.Tool의미있는소견.Location = New System.Drawing.Point(70, 101)
        Me.Tool의미있는소견.Name = "Tool의미있는소견"
        Me.Tool의미있는소견.Size = New System.Drawing.Size(785, 119)
        Me.Tool의미있는소견.TabIndex = 9
        Me.Tool의미있는소견.TextBoxKita = ""
        Me.Tool의미있는소견.TextEnabled = True
        Me.Tool의미있는소견.UnderlineColor = System.Drawing.Color.Silver
        '
        'StackPanel5
        '
        Me.StackPanel5.Controls.Add(Me.PanelControl3)
        Me.StackPanel5.Controls.Add(Me.Tool폐암시사소견)
        Me.StackPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel5.Location = New System.Drawing.Point(70, 66)
        Me.StackPanel5.Name = "StackPanel5"
        Me.StackPanel5.Size = New System.Drawing.Size(785, 35)
        Me.StackPanel5.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Location = New System.Drawing.Point(1, 0)
        Me.PanelControl3.LookAndFeel.SkinName = "WXI"
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(117, 34)
        Me.PanelControl3.TabIndex = 30
        Me.PanelControl3.TabStop = True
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
        Me.LabelControl6.Size = New System.Drawing.Size(113, 30)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "폐암시사 소견"
        '
        'Tool폐암시사소견
        '
        Me.Tool폐암시사소견.AllEnabled = True
        Me.Tool폐암시사소견.AllVisible = True
        Me.Tool폐암시사소견.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool폐암시사소견.Appearance.Options.UseBackColor = True
        Me.Tool폐암시사소견.CmbEnabled1 = True
        Me.Tool폐암시사소견.CmbEnabled2 = True
        Me.Tool폐암시사소견.CmbEnabled3 = True
        Me.Tool폐암시사소견.CmbEnabled4 = True
        Me.Tool폐암시사소견.CmbEnabled5 = True
        Me.Tool폐암시사소견.CmbEnabled6 = True
        Me.Tool폐암시사소견.CmbEnabled7 = True
        Me.Tool폐암시사소견.CmbEnableds = True
        Me.Tool폐암시사소견.CmbValue1 = ""
        Me.Tool폐암시사소견.CmbValue2 = ""
        Me.Tool폐암시사소견.CmbValue3 = ""
        Me.Tool폐암시사소견.CmbValue4 = ""
        Me.Tool폐암시사소견.CmbValue5 = ""
        Me.Tool폐암시사소견.CmbValue6 = ""
        Me.Tool폐암시사소견.CmbValue7 = ""
        Me.Tool폐암시사소견.CmbVisible1 = True
        Me.Tool폐암시사소견.CmbVisible2 = False
        Me.Tool폐암시사소견.CmbVisible3 = False
        Me.Tool폐암시사소견.CmbVisible4 = False
        Me.Tool폐암시사소견.CmbVisible5 = False
        Me.Tool폐암시사소견.CmbVisible6 = False
        Me.Tool폐암시사소견.CmbVisible7 = False
        Me.Tool폐암시사소견.CustomSize = New System.Drawing.Size(180, 30)
        Me.Tool폐암시사소견.HeaderVaule = "판정구분"
        Me.Tool폐암시사소견.HeaderVisible = False
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "해당없음"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "1. 해당없음"
        ItemsCollection11.Value = "1"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "폐경화"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "2. 폐경화"
        ItemsCollection12.Value = "2"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "무기폐"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "3. 무기폐"
        ItemsCollection13.Value = "3"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "림프절비대"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "4. 림프절비대"
        ItemsCollection14.Value = "4"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "기타"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "5. 기타"
        ItemsCollection15.Value = "5"
        Me.Tool폐암시사소견.Items1.Add(ItemsCollection11)
        Me.Tool폐암시사소견.Items1.Add(ItemsCollection12)
        Me.Tool폐암시사소견.Items1.Add(ItemsCollection13)
        Me.Tool폐암시사소견.Items1.Add(ItemsCollection14)
        Me.Tool폐암시사소견.Items1.Add(ItemsCollection15)
        Me.Tool폐암시사소견.LbLineVisible = False
        Me.Tool폐암시사소견.LbText1 = "체중감소("
        Me.Tool폐암시사소견.LbText2 = ")Kg"
        Me.Tool폐암시사소견.LbTextEnabled = True
        Me.Tool폐암시사소견.LbTextVisible = False
        Me.Tool폐암시사소견.LbUnitEnabled = True
        Me.Tool폐암시사소견.LbUnitVisible = False
        Me.Tool폐암시사소견.LbValue = "text"
        Me.Tool폐암시사소견.Location = New System.Drawing.Point(124, 1)
        Me.Tool폐암시사소견.Mask1 = Nothing
        Me.Tool폐암시사소견.Mask2 = Nothing
        Me.Tool폐암시사소견.Name = "Tool폐암시사소견"
        Me.Tool폐암시사소견.Size = New System.Drawing.Size(632, 32)
        Me.Tool폐암시사소견.TabIndex = 8
        Me.Tool폐암시사소견.TextEnabled = False
        Me.Tool폐암시사소견.TextUint = ""
        Me.Tool폐암시사소견.TextunitEnabled = True
        Me.Tool폐암시사소견.TextUnitOptions = False
        Me.Tool폐암시사소견.TextUnitStretched = True
        Me.Tool폐암시사소견.TextUnitVisible = False
        Me.Tool폐암시사소견.TextValueOptions = True
        Me.Tool폐암시사소견.TextVisible = True
        Me.Tool폐암시사소견.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.Options.UseTextOptions = True
        Me.PanelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl2.LookAndFeel.SkinName = "WXI"
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(70, 195)
        Me.PanelControl2.TabIndex = 10
        Me.PanelControl2.TabStop = True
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
        Me.LabelControl5.Size = New System.Drawing.Size(66, 191)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "폐결" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "절외"
        '
        'CancerPyeGido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CancerPyeGido"
        Me.Size = New System.Drawing.Size(855, 264)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.txt위치.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel5.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool분류 As ToolComboBox
    Friend WithEvents Tool추적검사소견 As ToolComboBox
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool유무 As ToolComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt위치 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel5 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool폐암시사소견 As CancerTools
    Friend WithEvents Tool의미있는소견 As ToolStomachOpinion
    Friend WithEvents Tool비활동성폐결핵 As ToolComboBox
End Class
