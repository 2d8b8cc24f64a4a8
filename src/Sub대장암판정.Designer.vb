<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sub대장암판정
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 데 사용되는 Dispose를 재정의합니다.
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
    'Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ToolItem1 As ItemsCollection = New ItemsCollection()
        Dim ToolItem2 As ItemsCollection = New ItemsCollection()
        Dim ToolItem3 As ItemsCollection = New ItemsCollection()
        Dim ToolItem4 As ItemsCollection = New ItemsCollection()
        Dim ToolItem5 As ItemsCollection = New ItemsCollection()
        Dim ToolItem6 As ItemsCollection = New ItemsCollection()
        Dim ToolItem7 As ItemsCollection = New ItemsCollection()
        Dim ToolItem8 As ItemsCollection = New ItemsCollection()
        Dim ToolItem9 As ItemsCollection = New ItemsCollection()
        Dim ToolItem10 As ItemsCollection = New ItemsCollection()
        Me.pnlKita = New DevExpress.XtraEditors.PanelControl()
        Me.txtkita7_5 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chk7_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlCancer = New DevExpress.XtraEditors.PanelControl()
        Me.txt6_11 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chk6_11 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_1_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_1_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_1_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool포셉 = New tallaLia.ToolComboBox()
        Me.Tool판정 = New tallaLia.ToolComboBox()
        CType(Me.pnlKita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKita.SuspendLayout()
        CType(Me.txtkita7_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.pnlCancer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCancer.SuspendLayout()
        CType(Me.txt6_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlKita
        '
        Me.pnlKita.Controls.Add(Me.txtkita7_5)
        Me.pnlKita.Controls.Add(Me.chk7_5)
        Me.pnlKita.Controls.Add(Me.chk7_4)
        Me.pnlKita.Controls.Add(Me.chk7_3)
        Me.pnlKita.Controls.Add(Me.chk7_2)
        Me.pnlKita.Controls.Add(Me.chk7_1)
        Me.pnlKita.Controls.Add(Me.PanelControl3)
        Me.pnlKita.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlKita.Enabled = False
        Me.pnlKita.Location = New System.Drawing.Point(0, 320)
        Me.pnlKita.Name = "pnlKita"
        Me.pnlKita.Size = New System.Drawing.Size(391, 165)
        Me.pnlKita.TabIndex = 23
        '
        'txtkita7_5
        '
        Me.txtkita7_5.Enabled = False
        Me.txtkita7_5.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtkita7_5.IsStopKey = False
        Me.txtkita7_5.Location = New System.Drawing.Point(200, 128)
        Me.txtkita7_5.Name = "txtkita7_5"
        Me.txtkita7_5.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtkita7_5.NoTextBorderWidth = 3
        Me.txtkita7_5.Properties.AutoHeight = False
        Me.txtkita7_5.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtkita7_5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtkita7_5.Size = New System.Drawing.Size(181, 28)
        Me.txtkita7_5.TabIndex = 28
        '
        'chk7_5
        '
        Me.chk7_5.Location = New System.Drawing.Point(93, 132)
        Me.chk7_5.Name = "chk7_5"
        Me.chk7_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_5.Properties.Appearance.Options.UseFont = True
        Me.chk7_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_5.Properties.AutoWidth = True
        Me.chk7_5.Properties.Caption = "5. 직접기입"
        Me.chk7_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk7_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_5.Size = New System.Drawing.Size(94, 22)
        Me.chk7_5.TabIndex = 27
        '
        'chk7_4
        '
        Me.chk7_4.Location = New System.Drawing.Point(93, 100)
        Me.chk7_4.Name = "chk7_4"
        Me.chk7_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_4.Properties.Appearance.Options.UseFont = True
        Me.chk7_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_4.Properties.AutoWidth = True
        Me.chk7_4.Properties.Caption = "4. 말단회장부위암"
        Me.chk7_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk7_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_4.Size = New System.Drawing.Size(133, 22)
        Me.chk7_4.TabIndex = 26
        '
        'chk7_3
        '
        Me.chk7_3.Location = New System.Drawing.Point(93, 70)
        Me.chk7_3.Name = "chk7_3"
        Me.chk7_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_3.Properties.Appearance.Options.UseFont = True
        Me.chk7_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_3.Properties.AutoWidth = True
        Me.chk7_3.Properties.Caption = "3. 항문암"
        Me.chk7_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk7_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_3.Size = New System.Drawing.Size(81, 22)
        Me.chk7_3.TabIndex = 24
        '
        'chk7_2
        '
        Me.chk7_2.Location = New System.Drawing.Point(93, 40)
        Me.chk7_2.Name = "chk7_2"
        Me.chk7_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_2.Properties.Appearance.Options.UseFont = True
        Me.chk7_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_2.Properties.AutoWidth = True
        Me.chk7_2.Properties.Caption = "2. 비상피성종양"
        Me.chk7_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk7_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_2.Size = New System.Drawing.Size(120, 22)
        Me.chk7_2.TabIndex = 22
        '
        'chk7_1
        '
        Me.chk7_1.Location = New System.Drawing.Point(93, 10)
        Me.chk7_1.Name = "chk7_1"
        Me.chk7_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_1.Properties.Appearance.Options.UseFont = True
        Me.chk7_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_1.Properties.AutoWidth = True
        Me.chk7_1.Properties.Caption = "1. 신경내분비종양"
        Me.chk7_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk7_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_1.Size = New System.Drawing.Size(133, 22)
        Me.chk7_1.TabIndex = 20
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.LookAndFeel.SkinName = "WXI"
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(80, 161)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.TabStop = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(76, 157)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "7. 기타"
        '
        'pnlCancer
        '
        Me.pnlCancer.Controls.Add(Me.txt6_11)
        Me.pnlCancer.Controls.Add(Me.chk6_11)
        Me.pnlCancer.Controls.Add(Me.chk6_10)
        Me.pnlCancer.Controls.Add(Me.chk6_8)
        Me.pnlCancer.Controls.Add(Me.chk6_9)
        Me.pnlCancer.Controls.Add(Me.chk6_6)
        Me.pnlCancer.Controls.Add(Me.chk6_7)
        Me.pnlCancer.Controls.Add(Me.chk6_4)
        Me.pnlCancer.Controls.Add(Me.chk6_5)
        Me.pnlCancer.Controls.Add(Me.chk6_3)
        Me.pnlCancer.Controls.Add(Me.chk6_2)
        Me.pnlCancer.Controls.Add(Me.chk6_1_3)
        Me.pnlCancer.Controls.Add(Me.chk6_1_2)
        Me.pnlCancer.Controls.Add(Me.chk6_1_1)
        Me.pnlCancer.Controls.Add(Me.pnlHeader)
        Me.pnlCancer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCancer.Enabled = False
        Me.pnlCancer.Location = New System.Drawing.Point(0, 75)
        Me.pnlCancer.Name = "pnlCancer"
        Me.pnlCancer.Size = New System.Drawing.Size(391, 245)
        Me.pnlCancer.TabIndex = 22
        '
        'txt6_11
        '
        Me.txt6_11.Enabled = False
        Me.txt6_11.FocusBorderColor = System.Drawing.Color.Blue
        Me.txt6_11.IsStopKey = False
        Me.txt6_11.Location = New System.Drawing.Point(200, 212)
        Me.txt6_11.Name = "txt6_11"
        Me.txt6_11.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txt6_11.NoTextBorderWidth = 3
        Me.txt6_11.Properties.AutoHeight = False
        Me.txt6_11.Properties.LookAndFeel.SkinName = "WXI"
        Me.txt6_11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt6_11.Size = New System.Drawing.Size(181, 28)
        Me.txt6_11.TabIndex = 18
        '
        'chk6_11
        '
        Me.chk6_11.Location = New System.Drawing.Point(93, 216)
        Me.chk6_11.Name = "chk6_11"
        Me.chk6_11.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_11.Properties.Appearance.Options.UseFont = True
        Me.chk6_11.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_11.Properties.AutoWidth = True
        Me.chk6_11.Properties.Caption = "11. 직접기입"
        Me.chk6_11.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_11.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_11.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_11.Size = New System.Drawing.Size(101, 22)
        Me.chk6_11.TabIndex = 17
        '
        'chk6_10
        '
        Me.chk6_10.Location = New System.Drawing.Point(93, 186)
        Me.chk6_10.Name = "chk6_10"
        Me.chk6_10.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_10.Properties.Appearance.Options.UseFont = True
        Me.chk6_10.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_10.Properties.AutoWidth = True
        Me.chk6_10.Properties.Caption = "10. 신경내분비종양"
        Me.chk6_10.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_10.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_10.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_10.Size = New System.Drawing.Size(140, 22)
        Me.chk6_10.TabIndex = 15
        '
        'chk6_8
        '
        Me.chk6_8.Location = New System.Drawing.Point(93, 156)
        Me.chk6_8.Name = "chk6_8"
        Me.chk6_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_8.Properties.Appearance.Options.UseFont = True
        Me.chk6_8.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_8.Properties.AutoWidth = True
        Me.chk6_8.Properties.Caption = "8. 미분화암종"
        Me.chk6_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_8.Size = New System.Drawing.Size(107, 22)
        Me.chk6_8.TabIndex = 13
        '
        'chk6_9
        '
        Me.chk6_9.Location = New System.Drawing.Point(261, 156)
        Me.chk6_9.Name = "chk6_9"
        Me.chk6_9.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_9.Properties.Appearance.Options.UseFont = True
        Me.chk6_9.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_9.Properties.AutoWidth = True
        Me.chk6_9.Properties.Caption = "9. 악성림프종"
        Me.chk6_9.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_9.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_9.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_9.Size = New System.Drawing.Size(107, 22)
        Me.chk6_9.TabIndex = 14
        '
        'chk6_6
        '
        Me.chk6_6.Location = New System.Drawing.Point(93, 126)
        Me.chk6_6.Name = "chk6_6"
        Me.chk6_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_6.Properties.Appearance.Options.UseFont = True
        Me.chk6_6.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_6.Properties.AutoWidth = True
        Me.chk6_6.Properties.Caption = "6. 소세포암종"
        Me.chk6_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_6.Size = New System.Drawing.Size(107, 22)
        Me.chk6_6.TabIndex = 11
        '
        'chk6_7
        '
        Me.chk6_7.Location = New System.Drawing.Point(261, 126)
        Me.chk6_7.Name = "chk6_7"
        Me.chk6_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_7.Properties.Appearance.Options.UseFont = True
        Me.chk6_7.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_7.Properties.AutoWidth = True
        Me.chk6_7.Properties.Caption = "7. 수질암종"
        Me.chk6_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_7.Size = New System.Drawing.Size(94, 22)
        Me.chk6_7.TabIndex = 12
        '
        'chk6_4
        '
        Me.chk6_4.Location = New System.Drawing.Point(93, 96)
        Me.chk6_4.Name = "chk6_4"
        Me.chk6_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_4.Properties.Appearance.Options.UseFont = True
        Me.chk6_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_4.Properties.AutoWidth = True
        Me.chk6_4.Properties.Caption = "4. 샘편평상피암종"
        Me.chk6_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_4.Size = New System.Drawing.Size(133, 22)
        Me.chk6_4.TabIndex = 9
        '
        'chk6_5
        '
        Me.chk6_5.Location = New System.Drawing.Point(261, 96)
        Me.chk6_5.Name = "chk6_5"
        Me.chk6_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_5.Properties.Appearance.Options.UseFont = True
        Me.chk6_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_5.Properties.AutoWidth = True
        Me.chk6_5.Properties.Caption = "5. 편평상피암종"
        Me.chk6_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_5.Size = New System.Drawing.Size(120, 22)
        Me.chk6_5.TabIndex = 10
        '
        'chk6_3
        '
        Me.chk6_3.Location = New System.Drawing.Point(261, 66)
        Me.chk6_3.Name = "chk6_3"
        Me.chk6_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_3.Properties.Appearance.Options.UseFont = True
        Me.chk6_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_3.Properties.AutoWidth = True
        Me.chk6_3.Properties.Caption = "3. 반지세포암종"
        Me.chk6_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_3.Size = New System.Drawing.Size(120, 22)
        Me.chk6_3.TabIndex = 8
        '
        'chk6_2
        '
        Me.chk6_2.Location = New System.Drawing.Point(93, 66)
        Me.chk6_2.Name = "chk6_2"
        Me.chk6_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_2.Properties.Appearance.Options.UseFont = True
        Me.chk6_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_2.Properties.AutoWidth = True
        Me.chk6_2.Properties.Caption = "2. 점액(샘)암종"
        Me.chk6_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_2.Size = New System.Drawing.Size(117, 22)
        Me.chk6_2.TabIndex = 7
        '
        'chk6_1_3
        '
        Me.chk6_1_3.Location = New System.Drawing.Point(261, 36)
        Me.chk6_1_3.Name = "chk6_1_3"
        Me.chk6_1_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_1_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_1_3.Properties.Appearance.Options.UseFont = True
        Me.chk6_1_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_1_3.Properties.AutoWidth = True
        Me.chk6_1_3.Properties.Caption = "1-3. (저분화)"
        Me.chk6_1_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_1_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_1_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_1_3.Size = New System.Drawing.Size(105, 22)
        Me.chk6_1_3.TabIndex = 6
        '
        'chk6_1_2
        '
        Me.chk6_1_2.Location = New System.Drawing.Point(93, 36)
        Me.chk6_1_2.Name = "chk6_1_2"
        Me.chk6_1_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_1_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_1_2.Properties.Appearance.Options.UseFont = True
        Me.chk6_1_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_1_2.Properties.AutoWidth = True
        Me.chk6_1_2.Properties.Caption = "1-2. (중분화)"
        Me.chk6_1_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_1_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_1_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_1_2.Size = New System.Drawing.Size(105, 22)
        Me.chk6_1_2.TabIndex = 5
        '
        'chk6_1_1
        '
        Me.chk6_1_1.Location = New System.Drawing.Point(93, 6)
        Me.chk6_1_1.Name = "chk6_1_1"
        Me.chk6_1_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6_1_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6_1_1.Properties.Appearance.Options.UseFont = True
        Me.chk6_1_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk6_1_1.Properties.AutoWidth = True
        Me.chk6_1_1.Properties.Caption = "1-1. 샘암종(고분화)"
        Me.chk6_1_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox2
        Me.chk6_1_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6_1_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6_1_1.Size = New System.Drawing.Size(144, 22)
        Me.chk6_1_1.TabIndex = 4
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.pnlHeader.Controls.Add(Me.LabelControl1)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(2, 2)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(80, 241)
        Me.pnlHeader.TabIndex = 2
        Me.pnlHeader.TabStop = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(76, 237)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "6. 암"
        '
        'Tool포셉
        '
        Me.Tool포셉.CmbValue = ""
        Me.Tool포셉.ComboBoxEbabled = True
        Me.Tool포셉.CustomSize = New System.Drawing.Size(240, 30)
        Me.Tool포셉.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool포셉.HeaderSize = New System.Drawing.Size(140, 36)
        Me.Tool포셉.HeaderValue = "포셉(재사용,1회용)"
        ToolItem1.Data = Nothing
        ToolItem1.ItemName = "재사용"
        ToolItem1.Score = 0
        ToolItem1.Text = "0. 재사용"
        ToolItem1.Value = "0"
        ToolItem2.Data = Nothing
        ToolItem2.ItemName = "1회용"
        ToolItem2.Score = 0
        ToolItem2.Text = "1. 1회용"
        ToolItem2.Value = "1"
        ToolItem3.Data = Nothing
        ToolItem3.ItemName = "미사용"
        ToolItem3.Score = 0
        ToolItem3.Text = "9. 미사용"
        ToolItem3.Value = "9"
        Me.Tool포셉.Items.Add(ToolItem1)
        Me.Tool포셉.Items.Add(ToolItem2)
        Me.Tool포셉.Items.Add(ToolItem3)
        Me.Tool포셉.Location = New System.Drawing.Point(0, 35)
        Me.Tool포셉.LookAndFeel.SkinName = "WXI"
        Me.Tool포셉.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool포셉.Name = "Tool포셉"
        Me.Tool포셉.Size = New System.Drawing.Size(391, 40)
        Me.Tool포셉.TabIndex = 21
        Me.Tool포셉.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool판정
        '
        Me.Tool판정.CmbValue = ""
        Me.Tool판정.ComboBoxEbabled = True
        Me.Tool판정.CustomSize = New System.Drawing.Size(300, 30)
        Me.Tool판정.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판정.HeaderSize = New System.Drawing.Size(80, 36)
        Me.Tool판정.HeaderValue = "판정"
        ToolItem4.Data = Nothing
        ToolItem4.ItemName = "이상소견없음"
        ToolItem4.Score = 0
        ToolItem4.Text = "1. 이상소견없음"
        ToolItem4.Value = "1"
        ToolItem5.Data = Nothing
        ToolItem5.ItemName = "염증성 또는 증식성 병변"
        ToolItem5.Score = 0
        ToolItem5.Text = "2. 염증성 또는 증식성 병변"
        ToolItem5.Value = "2"
        ToolItem6.Data = Nothing
        ToolItem6.ItemName = "저도샘종 혹은 이형성"
        ToolItem6.Score = 0
        ToolItem6.Text = "3. 저도샘종 혹은 이형성"
        ToolItem6.Value = "3"
        ToolItem7.Data = Nothing
        ToolItem7.ItemName = "고도샘종 혹은 이형성"
        ToolItem7.Score = 0
        ToolItem7.Text = "4. 고도샘종 혹은 이형성"
        ToolItem7.Value = "4"
        ToolItem8.Data = Nothing
        ToolItem8.ItemName = "암의심"
        ToolItem8.Score = 0
        ToolItem8.Text = "5. 암의심"
        ToolItem8.Value = "5"
        ToolItem9.Data = Nothing
        ToolItem9.ItemName = "암"
        ToolItem9.Score = 0
        ToolItem9.Text = "6. 암"
        ToolItem9.Value = "6"
        ToolItem10.Data = Nothing
        ToolItem10.ItemName = "기타"
        ToolItem10.Score = 0
        ToolItem10.Text = "7. 기타"
        ToolItem10.Value = "7"
        Me.Tool판정.Items.Add(ToolItem4)
        Me.Tool판정.Items.Add(ToolItem5)
        Me.Tool판정.Items.Add(ToolItem6)
        Me.Tool판정.Items.Add(ToolItem7)
        Me.Tool판정.Items.Add(ToolItem8)
        Me.Tool판정.Items.Add(ToolItem9)
        Me.Tool판정.Items.Add(ToolItem10)
        Me.Tool판정.Location = New System.Drawing.Point(0, 0)
        Me.Tool판정.LookAndFeel.SkinName = "WXI"
        Me.Tool판정.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판정.Name = "Tool판정"
        Me.Tool판정.Size = New System.Drawing.Size(391, 35)
        Me.Tool판정.TabIndex = 20
        Me.Tool판정.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub대장암판정
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlKita)
        Me.Controls.Add(Me.pnlCancer)
        Me.Controls.Add(Me.Tool포셉)
        Me.Controls.Add(Me.Tool판정)
        Me.Name = "Sub대장암판정"
        Me.Size = New System.Drawing.Size(391, 486)
        CType(Me.pnlKita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKita.ResumeLayout(False)
        Me.pnlKita.PerformLayout()
        CType(Me.txtkita7_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.pnlCancer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCancer.ResumeLayout(False)
        Me.pnlCancer.PerformLayout()
        CType(Me.txt6_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_1_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_1_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_1_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlKita As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtkita7_5 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents chk7_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlCancer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt6_11 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents chk6_11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_1_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_1_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_1_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool포셉 As ToolComboBox
    Friend WithEvents Tool판정 As ToolComboBox
End Class
