<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub위암판정
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 디자이너의 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sub위암판정))
        Me.pnlCancer = New DevExpress.XtraEditors.PanelControl()
        Me.txtkita7_11 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chk7_11 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_10_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_10_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_1_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_1_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7_1_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlKita = New DevExpress.XtraEditors.PanelControl()
        Me.txtkita8_8 = New DevExpressLib.TextEditL.TextEditCst()
        Me.chk8_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Tool포셉 = New tallaLia.ToolComboBox()
        Me.Tool판정 = New tallaLia.ToolComboBox()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        CType(Me.pnlCancer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCancer.SuspendLayout()
        CType(Me.txtkita7_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_10_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_10_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk7_1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.pnlKita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKita.SuspendLayout()
        CType(Me.txtkita8_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCancer
        '
        Me.pnlCancer.Controls.Add(Me.txtkita7_11)
        Me.pnlCancer.Controls.Add(Me.chk7_11)
        Me.pnlCancer.Controls.Add(Me.chk7_10_1)
        Me.pnlCancer.Controls.Add(Me.chk7_10_2)
        Me.pnlCancer.Controls.Add(Me.chk7_8)
        Me.pnlCancer.Controls.Add(Me.chk7_9)
        Me.pnlCancer.Controls.Add(Me.chk7_6)
        Me.pnlCancer.Controls.Add(Me.chk7_7)
        Me.pnlCancer.Controls.Add(Me.chk7_4)
        Me.pnlCancer.Controls.Add(Me.chk7_5)
        Me.pnlCancer.Controls.Add(Me.chk7_3)
        Me.pnlCancer.Controls.Add(Me.chk7_2)
        Me.pnlCancer.Controls.Add(Me.chk7_1_3)
        Me.pnlCancer.Controls.Add(Me.chk7_1_2)
        Me.pnlCancer.Controls.Add(Me.chk7_1_1)
        Me.pnlCancer.Controls.Add(Me.pnlHeader)
        Me.pnlCancer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCancer.Enabled = False
        Me.pnlCancer.Location = New System.Drawing.Point(0, 114)
        Me.pnlCancer.Name = "pnlCancer"
        Me.pnlCancer.Size = New System.Drawing.Size(475, 245)
        Me.pnlCancer.TabIndex = 3
        '
        'txtkita7_11
        '
        Me.txtkita7_11.Enabled = False
        Me.txtkita7_11.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtkita7_11.IsStopKey = False
        Me.txtkita7_11.Location = New System.Drawing.Point(201, 212)
        Me.txtkita7_11.Name = "txtkita7_11"
        Me.txtkita7_11.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtkita7_11.NoTextBorderWidth = 3
        Me.txtkita7_11.Properties.AutoHeight = False
        Me.txtkita7_11.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtkita7_11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtkita7_11.Size = New System.Drawing.Size(256, 28)
        Me.txtkita7_11.TabIndex = 18
        '
        'chk7_11
        '
        Me.chk7_11.Location = New System.Drawing.Point(93, 216)
        Me.chk7_11.Name = "chk7_11"
        Me.chk7_11.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_11.Properties.Appearance.Options.UseFont = True
        Me.chk7_11.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_11.Properties.AutoWidth = True
        Me.chk7_11.Properties.Caption = "11. 직접기입"
        Me.chk7_11.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_11.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_11.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_11.Size = New System.Drawing.Size(101, 22)
        Me.chk7_11.TabIndex = 17
        '
        'chk7_10_1
        '
        Me.chk7_10_1.Location = New System.Drawing.Point(93, 186)
        Me.chk7_10_1.Name = "chk7_10_1"
        Me.chk7_10_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_10_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_10_1.Properties.Appearance.Options.UseFont = True
        Me.chk7_10_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_10_1.Properties.AutoWidth = True
        Me.chk7_10_1.Properties.Caption = "10-1 위림프종(저도)"
        Me.chk7_10_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_10_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_10_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_10_1.Size = New System.Drawing.Size(147, 22)
        Me.chk7_10_1.TabIndex = 15
        '
        'chk7_10_2
        '
        Me.chk7_10_2.Location = New System.Drawing.Point(306, 186)
        Me.chk7_10_2.Name = "chk7_10_2"
        Me.chk7_10_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_10_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_10_2.Properties.Appearance.Options.UseFont = True
        Me.chk7_10_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_10_2.Properties.AutoWidth = True
        Me.chk7_10_2.Properties.Caption = "10.-2 위림프종(고도)"
        Me.chk7_10_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_10_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_10_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_10_2.Size = New System.Drawing.Size(151, 22)
        Me.chk7_10_2.TabIndex = 16
        '
        'chk7_8
        '
        Me.chk7_8.Location = New System.Drawing.Point(93, 156)
        Me.chk7_8.Name = "chk7_8"
        Me.chk7_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_8.Properties.Appearance.Options.UseFont = True
        Me.chk7_8.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_8.Properties.AutoWidth = True
        Me.chk7_8.Properties.Caption = "8. 미분화암종"
        Me.chk7_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_8.Size = New System.Drawing.Size(107, 22)
        Me.chk7_8.TabIndex = 13
        '
        'chk7_9
        '
        Me.chk7_9.Location = New System.Drawing.Point(306, 156)
        Me.chk7_9.Name = "chk7_9"
        Me.chk7_9.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_9.Properties.Appearance.Options.UseFont = True
        Me.chk7_9.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_9.Properties.AutoWidth = True
        Me.chk7_9.Properties.Caption = "9. 신경내분비종양"
        Me.chk7_9.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_9.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_9.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_9.Size = New System.Drawing.Size(133, 22)
        Me.chk7_9.TabIndex = 14
        '
        'chk7_6
        '
        Me.chk7_6.Location = New System.Drawing.Point(93, 126)
        Me.chk7_6.Name = "chk7_6"
        Me.chk7_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_6.Properties.Appearance.Options.UseFont = True
        Me.chk7_6.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_6.Properties.AutoWidth = True
        Me.chk7_6.Properties.Caption = "6. 편평상피암종"
        Me.chk7_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_6.Size = New System.Drawing.Size(120, 22)
        Me.chk7_6.TabIndex = 11
        '
        'chk7_7
        '
        Me.chk7_7.Location = New System.Drawing.Point(306, 126)
        Me.chk7_7.Name = "chk7_7"
        Me.chk7_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_7.Properties.Appearance.Options.UseFont = True
        Me.chk7_7.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_7.Properties.AutoWidth = True
        Me.chk7_7.Properties.Caption = "7. 소세포암종"
        Me.chk7_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_7.Size = New System.Drawing.Size(107, 22)
        Me.chk7_7.TabIndex = 12
        '
        'chk7_4
        '
        Me.chk7_4.Location = New System.Drawing.Point(93, 96)
        Me.chk7_4.Name = "chk7_4"
        Me.chk7_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_4.Properties.Appearance.Options.UseFont = True
        Me.chk7_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_4.Properties.AutoWidth = True
        Me.chk7_4.Properties.Caption = "4. 점액(샘)암종"
        Me.chk7_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_4.Size = New System.Drawing.Size(117, 22)
        Me.chk7_4.TabIndex = 9
        '
        'chk7_5
        '
        Me.chk7_5.Location = New System.Drawing.Point(306, 96)
        Me.chk7_5.Name = "chk7_5"
        Me.chk7_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_5.Properties.Appearance.Options.UseFont = True
        Me.chk7_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_5.Properties.AutoWidth = True
        Me.chk7_5.Properties.Caption = "5. 샘편평상피암종"
        Me.chk7_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_5.Size = New System.Drawing.Size(133, 22)
        Me.chk7_5.TabIndex = 10
        '
        'chk7_3
        '
        Me.chk7_3.Location = New System.Drawing.Point(306, 66)
        Me.chk7_3.Name = "chk7_3"
        Me.chk7_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_3.Properties.Appearance.Options.UseFont = True
        Me.chk7_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_3.Properties.AutoWidth = True
        Me.chk7_3.Properties.Caption = "3. 반지세포암종"
        Me.chk7_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_3.Size = New System.Drawing.Size(120, 22)
        Me.chk7_3.TabIndex = 8
        '
        'chk7_2
        '
        Me.chk7_2.Location = New System.Drawing.Point(93, 66)
        Me.chk7_2.Name = "chk7_2"
        Me.chk7_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_2.Properties.Appearance.Options.UseFont = True
        Me.chk7_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_2.Properties.AutoWidth = True
        Me.chk7_2.Properties.Caption = "2. 유두상샘암종"
        Me.chk7_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_2.Size = New System.Drawing.Size(120, 22)
        Me.chk7_2.TabIndex = 7
        '
        'chk7_1_3
        '
        Me.chk7_1_3.Location = New System.Drawing.Point(306, 36)
        Me.chk7_1_3.Name = "chk7_1_3"
        Me.chk7_1_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_1_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_1_3.Properties.Appearance.Options.UseFont = True
        Me.chk7_1_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_1_3.Properties.AutoWidth = True
        Me.chk7_1_3.Properties.Caption = "1-3. (저분화)"
        Me.chk7_1_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_1_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_1_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_1_3.Size = New System.Drawing.Size(105, 22)
        Me.chk7_1_3.TabIndex = 6
        '
        'chk7_1_2
        '
        Me.chk7_1_2.Location = New System.Drawing.Point(93, 36)
        Me.chk7_1_2.Name = "chk7_1_2"
        Me.chk7_1_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_1_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_1_2.Properties.Appearance.Options.UseFont = True
        Me.chk7_1_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_1_2.Properties.AutoWidth = True
        Me.chk7_1_2.Properties.Caption = "1-2. (중분화)"
        Me.chk7_1_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_1_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_1_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_1_2.Size = New System.Drawing.Size(105, 22)
        Me.chk7_1_2.TabIndex = 5
        '
        'chk7_1_1
        '
        Me.chk7_1_1.Location = New System.Drawing.Point(93, 6)
        Me.chk7_1_1.Name = "chk7_1_1"
        Me.chk7_1_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk7_1_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk7_1_1.Properties.Appearance.Options.UseFont = True
        Me.chk7_1_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk7_1_1.Properties.AutoWidth = True
        Me.chk7_1_1.Properties.Caption = "1-1. 관상샘암종(고분화)"
        Me.chk7_1_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk7_1_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk7_1_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk7_1_1.Size = New System.Drawing.Size(170, 22)
        Me.chk7_1_1.TabIndex = 4
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(76, 237)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "7. 암"
        '
        'pnlKita
        '
        Me.pnlKita.Controls.Add(Me.txtkita8_8)
        Me.pnlKita.Controls.Add(Me.chk8_8)
        Me.pnlKita.Controls.Add(Me.chk8_7)
        Me.pnlKita.Controls.Add(Me.chk8_5)
        Me.pnlKita.Controls.Add(Me.chk8_6)
        Me.pnlKita.Controls.Add(Me.chk8_4)
        Me.pnlKita.Controls.Add(Me.chk8_3)
        Me.pnlKita.Controls.Add(Me.chk8_2)
        Me.pnlKita.Controls.Add(Me.chk8_1)
        Me.pnlKita.Controls.Add(Me.PanelControl3)
        Me.pnlKita.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlKita.Enabled = False
        Me.pnlKita.Location = New System.Drawing.Point(0, 359)
        Me.pnlKita.Name = "pnlKita"
        Me.pnlKita.Size = New System.Drawing.Size(475, 165)
        Me.pnlKita.TabIndex = 19
        '
        'txtkita8_8
        '
        Me.txtkita8_8.Enabled = False
        Me.txtkita8_8.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtkita8_8.IsStopKey = False
        Me.txtkita8_8.Location = New System.Drawing.Point(200, 128)
        Me.txtkita8_8.Name = "txtkita8_8"
        Me.txtkita8_8.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtkita8_8.NoTextBorderWidth = 3
        Me.txtkita8_8.Properties.AutoHeight = False
        Me.txtkita8_8.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtkita8_8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtkita8_8.Size = New System.Drawing.Size(257, 28)
        Me.txtkita8_8.TabIndex = 28
        '
        'chk8_8
        '
        Me.chk8_8.Location = New System.Drawing.Point(93, 132)
        Me.chk8_8.Name = "chk8_8"
        Me.chk8_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_8.Properties.Appearance.Options.UseFont = True
        Me.chk8_8.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_8.Properties.AutoWidth = True
        Me.chk8_8.Properties.Caption = "8. 직접기입"
        Me.chk8_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_8.Size = New System.Drawing.Size(94, 22)
        Me.chk8_8.TabIndex = 27
        '
        'chk8_7
        '
        Me.chk8_7.Location = New System.Drawing.Point(93, 100)
        Me.chk8_7.Name = "chk8_7"
        Me.chk8_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_7.Properties.Appearance.Options.UseFont = True
        Me.chk8_7.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_7.Properties.AutoWidth = True
        Me.chk8_7.Properties.Caption = "7. 십이지장점막하종양"
        Me.chk8_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_7.Size = New System.Drawing.Size(159, 22)
        Me.chk8_7.TabIndex = 26
        '
        'chk8_5
        '
        Me.chk8_5.Location = New System.Drawing.Point(93, 70)
        Me.chk8_5.Name = "chk8_5"
        Me.chk8_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_5.Properties.Appearance.Options.UseFont = True
        Me.chk8_5.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_5.Properties.AutoWidth = True
        Me.chk8_5.Properties.Caption = "5. 십이지장궤양"
        Me.chk8_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_5.Size = New System.Drawing.Size(120, 22)
        Me.chk8_5.TabIndex = 24
        '
        'chk8_6
        '
        Me.chk8_6.Location = New System.Drawing.Point(306, 70)
        Me.chk8_6.Name = "chk8_6"
        Me.chk8_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_6.Properties.Appearance.Options.UseFont = True
        Me.chk8_6.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_6.Properties.AutoWidth = True
        Me.chk8_6.Properties.Caption = "6. 십이지장암종"
        Me.chk8_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_6.Size = New System.Drawing.Size(120, 22)
        Me.chk8_6.TabIndex = 25
        '
        'chk8_4
        '
        Me.chk8_4.Location = New System.Drawing.Point(306, 40)
        Me.chk8_4.Name = "chk8_4"
        Me.chk8_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_4.Properties.Appearance.Options.UseFont = True
        Me.chk8_4.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_4.Properties.AutoWidth = True
        Me.chk8_4.Properties.Caption = "4. 식도좀막하종양"
        Me.chk8_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_4.Size = New System.Drawing.Size(133, 22)
        Me.chk8_4.TabIndex = 23
        '
        'chk8_3
        '
        Me.chk8_3.Location = New System.Drawing.Point(93, 40)
        Me.chk8_3.Name = "chk8_3"
        Me.chk8_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_3.Properties.Appearance.Options.UseFont = True
        Me.chk8_3.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_3.Properties.AutoWidth = True
        Me.chk8_3.Properties.Caption = "3. 식도암종"
        Me.chk8_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_3.Size = New System.Drawing.Size(94, 22)
        Me.chk8_3.TabIndex = 22
        '
        'chk8_2
        '
        Me.chk8_2.Location = New System.Drawing.Point(306, 10)
        Me.chk8_2.Name = "chk8_2"
        Me.chk8_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_2.Properties.Appearance.Options.UseFont = True
        Me.chk8_2.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_2.Properties.AutoWidth = True
        Me.chk8_2.Properties.Caption = "2. 식도염"
        Me.chk8_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_2.Size = New System.Drawing.Size(81, 22)
        Me.chk8_2.TabIndex = 21
        '
        'chk8_1
        '
        Me.chk8_1.Location = New System.Drawing.Point(93, 10)
        Me.chk8_1.Name = "chk8_1"
        Me.chk8_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk8_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk8_1.Properties.Appearance.Options.UseFont = True
        Me.chk8_1.Properties.Appearance.Options.UseForeColor = True
        Me.chk8_1.Properties.AutoWidth = True
        Me.chk8_1.Properties.Caption = "1. 위의비상피성종양"
        Me.chk8_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chk8_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk8_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk8_1.Size = New System.Drawing.Size(146, 22)
        Me.chk8_1.TabIndex = 20
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(76, 157)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "8. 기타"
        '
        'Tool포셉
        '
        Me.Tool포셉.CmbValue = ""
        Me.Tool포셉.ComboBoxEbabled = False
        Me.Tool포셉.CustomSize = New System.Drawing.Size(320, 30)
        Me.Tool포셉.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool포셉.HeaderSize = New System.Drawing.Size(140, 36)
        Me.Tool포셉.HeaderValue = "포셉(재사용,1회용)"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "재사용"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "0. 재사용"
        ItemsCollection1.Value = "0"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "1회용"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "1. 1회용"
        ItemsCollection2.Value = "1"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "미사용"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "9. 미사용"
        ItemsCollection3.Value = "9"
        Me.Tool포셉.Items.Add(ItemsCollection1)
        Me.Tool포셉.Items.Add(ItemsCollection2)
        Me.Tool포셉.Items.Add(ItemsCollection3)
        Me.Tool포셉.Location = New System.Drawing.Point(0, 74)
        Me.Tool포셉.LookAndFeel.SkinName = "WXI"
        Me.Tool포셉.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool포셉.Name = "Tool포셉"
        Me.Tool포셉.Size = New System.Drawing.Size(475, 40)
        Me.Tool포셉.TabIndex = 2
        Me.Tool포셉.TabStop = False
        Me.Tool포셉.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool판정
        '
        Me.Tool판정.CmbValue = ""
        Me.Tool판정.ComboBoxEbabled = False
        Me.Tool판정.CustomSize = New System.Drawing.Size(380, 30)
        Me.Tool판정.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool판정.HeaderSize = New System.Drawing.Size(80, 36)
        Me.Tool판정.HeaderValue = "판정"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "이상소견없음"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 이상소견없음"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "위염"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "21. 위염"
        ItemsCollection5.Value = "21"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "위축성위염"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "22. 위축성위염"
        ItemsCollection6.Value = "22"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "장상피화생"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "23. 장상피화생"
        ItemsCollection7.Value = "23"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "염증성또는증식성병변"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "3. 염증성또는증식성병변"
        ItemsCollection8.Value = "3"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "저도샘종 또는 이형성"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "4. 저도샘종 또는 이형성"
        ItemsCollection9.Value = "4"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "고도샘종 또는 이형성"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "5. 고도샘종 또는 이형성"
        ItemsCollection10.Value = "5"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "암의심"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "6. 암의심"
        ItemsCollection11.Value = "6"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "암"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "7. 암"
        ItemsCollection12.Value = "7"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "기타"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "8. 기타"
        ItemsCollection13.Value = "8"
        Me.Tool판정.Items.Add(ItemsCollection4)
        Me.Tool판정.Items.Add(ItemsCollection5)
        Me.Tool판정.Items.Add(ItemsCollection6)
        Me.Tool판정.Items.Add(ItemsCollection7)
        Me.Tool판정.Items.Add(ItemsCollection8)
        Me.Tool판정.Items.Add(ItemsCollection9)
        Me.Tool판정.Items.Add(ItemsCollection10)
        Me.Tool판정.Items.Add(ItemsCollection11)
        Me.Tool판정.Items.Add(ItemsCollection12)
        Me.Tool판정.Items.Add(ItemsCollection13)
        Me.Tool판정.Location = New System.Drawing.Point(0, 39)
        Me.Tool판정.LookAndFeel.SkinName = "WXI"
        Me.Tool판정.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool판정.Name = "Tool판정"
        Me.Tool판정.Size = New System.Drawing.Size(475, 35)
        Me.Tool판정.TabIndex = 1
        Me.Tool판정.TabStop = False
        Me.Tool판정.UnderlineColor = System.Drawing.Color.Silver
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
        Me.lbName.Location = New System.Drawing.Point(3, 10)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(91, 19)
        Me.lbName.TabIndex = 1
        Me.lbName.Tag = ""
        Me.lbName.Text = "조직진단"
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.lbName)
        Me.spnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.spnlTop.Location = New System.Drawing.Point(0, 0)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(475, 39)
        Me.spnlTop.TabIndex = 0
        '
        'Sub위암판정
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlKita)
        Me.Controls.Add(Me.pnlCancer)
        Me.Controls.Add(Me.Tool포셉)
        Me.Controls.Add(Me.Tool판정)
        Me.Controls.Add(Me.spnlTop)
        Me.Name = "Sub위암판정"
        Me.Size = New System.Drawing.Size(475, 527)
        CType(Me.pnlCancer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCancer.ResumeLayout(False)
        Me.pnlCancer.PerformLayout()
        CType(Me.txtkita7_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_10_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_10_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_1_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_1_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk7_1_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.pnlKita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKita.ResumeLayout(False)
        Me.pnlKita.PerformLayout()
        CType(Me.txtkita8_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tool판정 As ToolComboBox
    Friend WithEvents Tool포셉 As ToolComboBox
    Friend WithEvents pnlCancer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtkita7_11 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents chk7_11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_10_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_10_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_1_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_1_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7_1_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlKita As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtkita8_8 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents chk8_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
End Class
