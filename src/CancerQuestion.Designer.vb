<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancerQuestion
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
        Dim ItemsCollection15 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection16 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection17 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection18 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection19 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection20 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection21 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection22 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection23 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection24 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection25 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection26 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection27 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection28 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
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
        Dim ItemsCollection61 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection62 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection63 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection64 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection65 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection66 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection67 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection68 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection69 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection70 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection71 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection72 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection73 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection74 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection75 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection76 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection77 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection78 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection79 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection80 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection81 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection82 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection83 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection84 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection85 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection86 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection87 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection88 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection89 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection90 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection91 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ToolLabel1 = New tallaLia.ToolLabel()
        Me.CancerTools7 = New tallaLia.CancerTools()
        Me.CancerTools6 = New tallaLia.CancerTools()
        Me.CancerTools5 = New tallaLia.CancerTools()
        Me.CancerTools4 = New tallaLia.CancerTools()
        Me.CancerTools3 = New tallaLia.CancerTools()
        Me.CancerTools2 = New tallaLia.CancerTools()
        Me.CancerTools1 = New tallaLia.CancerTools()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.LabelControl5)
        Me.StackPanel1.Controls.Add(Me.LabelControl4)
        Me.StackPanel1.Controls.Add(Me.LabelControl3)
        Me.StackPanel1.Controls.Add(Me.LabelControl2)
        Me.StackPanel1.Controls.Add(Me.LabelControl12)
        Me.StackPanel1.Controls.Add(Me.LabelControl10)
        Me.StackPanel1.Controls.Add(Me.LabelControl11)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(765, 37)
        Me.StackPanel1.TabIndex = 0
        Me.StackPanel1.TabStop = True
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
        Me.LabelControl5.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(3, 1)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(102, 35)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "암의종류"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(109, 1)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "유무"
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
        Me.LabelControl3.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(218, 1)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "본인"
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
        Me.LabelControl2.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(327, 1)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "부모"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl12.Location = New System.Drawing.Point(436, 1)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl12.TabIndex = 5
        Me.LabelControl12.Text = "형제"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(545, 1)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "자매"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(654, 1)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(105, 35)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "자녀"
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.LabelControl1)
        Me.StackPanel2.Controls.Add(Me.LabelControl6)
        Me.StackPanel2.Controls.Add(Me.LabelControl7)
        Me.StackPanel2.Controls.Add(Me.LabelControl8)
        Me.StackPanel2.Controls.Add(Me.LabelControl9)
        Me.StackPanel2.Controls.Add(Me.LabelControl13)
        Me.StackPanel2.Controls.Add(Me.ToolLabel1)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.StackPanel2.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.TopDown
        Me.StackPanel2.Location = New System.Drawing.Point(0, 37)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(106, 234)
        Me.StackPanel2.TabIndex = 7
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
        Me.LabelControl1.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "위암"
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
        Me.LabelControl6.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(3, 36)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "유방암"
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
        Me.LabelControl7.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(3, 69)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "대장암"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(3, 102)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl8.TabIndex = 5
        Me.LabelControl8.Text = "간암"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl9.Location = New System.Drawing.Point(3, 135)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl9.TabIndex = 6
        Me.LabelControl9.Text = "자궁경부암"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl13.Location = New System.Drawing.Point(3, 168)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(100, 30)
        Me.LabelControl13.TabIndex = 7
        Me.LabelControl13.Text = "폐암"
        '
        'ToolLabel1
        '
        Me.ToolLabel1.AllowDecimal = False
        Me.ToolLabel1.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ToolLabel1.Appearance.Font = New System.Drawing.Font("굴림", 1.0!)
        Me.ToolLabel1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolLabel1.Appearance.Options.UseBackColor = True
        Me.ToolLabel1.Appearance.Options.UseFont = True
        Me.ToolLabel1.Appearance.Options.UseForeColor = True
        Me.ToolLabel1.CustomSize = New System.Drawing.Size(30, 15)
        Me.ToolLabel1.CustomTextSize = New System.Drawing.Size(70, 28)
        Me.ToolLabel1.LbErrorColor = False
        Me.ToolLabel1.LbunitText = "기타"
        Me.ToolLabel1.Location = New System.Drawing.Point(3, 201)
        Me.ToolLabel1.LookAndFeel.SkinName = "WXI"
        Me.ToolLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.ToolLabel1.Mask1 = Nothing
        Me.ToolLabel1.MaxLength = 4
        Me.ToolLabel1.Name = "ToolLabel1"
        Me.ToolLabel1.Size = New System.Drawing.Size(100, 30)
        Me.ToolLabel1.TabIndex = 8
        Me.ToolLabel1.TabStop = False
        Me.ToolLabel1.TextEnabled = False
        Me.ToolLabel1.Value = ""
        '
        'CancerTools7
        '
        Me.CancerTools7.AllEnabled = True
        Me.CancerTools7.AllVisible = True
        Me.CancerTools7.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools7.Appearance.Options.UseBackColor = True
        Me.CancerTools7.CmbEnabled1 = True
        Me.CancerTools7.CmbEnabled2 = False
        Me.CancerTools7.CmbEnabled3 = False
        Me.CancerTools7.CmbEnabled4 = False
        Me.CancerTools7.CmbEnabled5 = False
        Me.CancerTools7.CmbEnabled6 = False
        Me.CancerTools7.CmbEnabled7 = True
        Me.CancerTools7.CmbEnableds = False
        Me.CancerTools7.CmbValue1 = ""
        Me.CancerTools7.CmbValue2 = ""
        Me.CancerTools7.CmbValue3 = ""
        Me.CancerTools7.CmbValue4 = ""
        Me.CancerTools7.CmbValue5 = ""
        Me.CancerTools7.CmbValue6 = ""
        Me.CancerTools7.CmbValue7 = ""
        Me.CancerTools7.CmbVisible1 = True
        Me.CancerTools7.CmbVisible2 = True
        Me.CancerTools7.CmbVisible3 = True
        Me.CancerTools7.CmbVisible4 = True
        Me.CancerTools7.CmbVisible5 = True
        Me.CancerTools7.CmbVisible6 = True
        Me.CancerTools7.CmbVisible7 = False
        Me.CancerTools7.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools7.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools7.HeaderVaule = "Header"
        Me.CancerTools7.HeaderVisible = False
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "1"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 없다"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "2"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 있다"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "3"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 모름"
        ItemsCollection3.Value = "3"
        Me.CancerTools7.Items1.Add(ItemsCollection1)
        Me.CancerTools7.Items1.Add(ItemsCollection2)
        Me.CancerTools7.Items1.Add(ItemsCollection3)
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "1"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 무"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "1"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 유"
        ItemsCollection5.Value = "2"
        Me.CancerTools7.Items2.Add(ItemsCollection4)
        Me.CancerTools7.Items2.Add(ItemsCollection5)
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "1"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "1. 무"
        ItemsCollection6.Value = "1"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "2"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "2. 유"
        ItemsCollection7.Value = "2"
        Me.CancerTools7.Items3.Add(ItemsCollection6)
        Me.CancerTools7.Items3.Add(ItemsCollection7)
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "1"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 무"
        ItemsCollection8.Value = "1"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "2"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "2. 유"
        ItemsCollection9.Value = "2"
        Me.CancerTools7.Items4.Add(ItemsCollection8)
        Me.CancerTools7.Items4.Add(ItemsCollection9)
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "1"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "1. 무"
        ItemsCollection10.Value = "1"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "2"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "2. 유"
        ItemsCollection11.Value = "2"
        Me.CancerTools7.Items5.Add(ItemsCollection10)
        Me.CancerTools7.Items5.Add(ItemsCollection11)
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "1"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "1. 무"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "2"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "2. 유"
        ItemsCollection13.Value = "2"
        Me.CancerTools7.Items6.Add(ItemsCollection12)
        Me.CancerTools7.Items6.Add(ItemsCollection13)
        Me.CancerTools7.LbLineVisible = False
        Me.CancerTools7.LbText1 = "체중감소("
        Me.CancerTools7.LbText2 = ")Kg"
        Me.CancerTools7.LbTextEnabled = True
        Me.CancerTools7.LbTextVisible = False
        Me.CancerTools7.LbUnitEnabled = True
        Me.CancerTools7.LbUnitVisible = False
        Me.CancerTools7.LbValue = "text"
        Me.CancerTools7.Location = New System.Drawing.Point(106, 235)
        Me.CancerTools7.Mask1 = Nothing
        Me.CancerTools7.Mask2 = Nothing
        Me.CancerTools7.Name = "CancerTools7"
        Me.CancerTools7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools7.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools7.TabIndex = 8
        Me.CancerTools7.TextEnabled = True
        Me.CancerTools7.TextUint = ""
        Me.CancerTools7.TextunitEnabled = True
        Me.CancerTools7.TextUnitVisible = False
        Me.CancerTools7.TextVisible = False
        Me.CancerTools7.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools6
        '
        Me.CancerTools6.AllEnabled = True
        Me.CancerTools6.AllVisible = True
        Me.CancerTools6.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools6.Appearance.Options.UseBackColor = True
        Me.CancerTools6.CmbEnabled1 = True
        Me.CancerTools6.CmbEnabled2 = False
        Me.CancerTools6.CmbEnabled3 = False
        Me.CancerTools6.CmbEnabled4 = False
        Me.CancerTools6.CmbEnabled5 = False
        Me.CancerTools6.CmbEnabled6 = False
        Me.CancerTools6.CmbEnabled7 = True
        Me.CancerTools6.CmbEnableds = False
        Me.CancerTools6.CmbValue1 = ""
        Me.CancerTools6.CmbValue2 = ""
        Me.CancerTools6.CmbValue3 = ""
        Me.CancerTools6.CmbValue4 = ""
        Me.CancerTools6.CmbValue5 = ""
        Me.CancerTools6.CmbValue6 = ""
        Me.CancerTools6.CmbValue7 = ""
        Me.CancerTools6.CmbVisible1 = True
        Me.CancerTools6.CmbVisible2 = True
        Me.CancerTools6.CmbVisible3 = True
        Me.CancerTools6.CmbVisible4 = True
        Me.CancerTools6.CmbVisible5 = True
        Me.CancerTools6.CmbVisible6 = True
        Me.CancerTools6.CmbVisible7 = False
        Me.CancerTools6.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools6.HeaderVaule = "Header"
        Me.CancerTools6.HeaderVisible = False
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "1"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "1. 없다"
        ItemsCollection14.Value = "1"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "2"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "2. 있다"
        ItemsCollection15.Value = "2"
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "3"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "3. 모름"
        ItemsCollection16.Value = "3"
        Me.CancerTools6.Items1.Add(ItemsCollection14)
        Me.CancerTools6.Items1.Add(ItemsCollection15)
        Me.CancerTools6.Items1.Add(ItemsCollection16)
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "1"
        ItemsCollection17.Score = 0
        ItemsCollection17.Text = "1. 무"
        ItemsCollection17.Value = "1"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "1"
        ItemsCollection18.Score = 0
        ItemsCollection18.Text = "2. 유"
        ItemsCollection18.Value = "2"
        Me.CancerTools6.Items2.Add(ItemsCollection17)
        Me.CancerTools6.Items2.Add(ItemsCollection18)
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "1"
        ItemsCollection19.Score = 0
        ItemsCollection19.Text = "1. 무"
        ItemsCollection19.Value = "1"
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "2"
        ItemsCollection20.Score = 0
        ItemsCollection20.Text = "2. 유"
        ItemsCollection20.Value = "2"
        Me.CancerTools6.Items3.Add(ItemsCollection19)
        Me.CancerTools6.Items3.Add(ItemsCollection20)
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "1"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "1. 무"
        ItemsCollection21.Value = "1"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "2"
        ItemsCollection22.Score = 0
        ItemsCollection22.Text = "2. 유"
        ItemsCollection22.Value = "2"
        Me.CancerTools6.Items4.Add(ItemsCollection21)
        Me.CancerTools6.Items4.Add(ItemsCollection22)
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "1"
        ItemsCollection23.Score = 0
        ItemsCollection23.Text = "1. 무"
        ItemsCollection23.Value = "1"
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "2"
        ItemsCollection24.Score = 0
        ItemsCollection24.Text = "2. 유"
        ItemsCollection24.Value = "2"
        Me.CancerTools6.Items5.Add(ItemsCollection23)
        Me.CancerTools6.Items5.Add(ItemsCollection24)
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "1"
        ItemsCollection25.Score = 0
        ItemsCollection25.Text = "1. 무"
        ItemsCollection25.Value = "1"
        ItemsCollection26.Data = Nothing
        ItemsCollection26.ItemName = "2"
        ItemsCollection26.Score = 0
        ItemsCollection26.Text = "2. 유"
        ItemsCollection26.Value = "2"
        Me.CancerTools6.Items6.Add(ItemsCollection25)
        Me.CancerTools6.Items6.Add(ItemsCollection26)
        Me.CancerTools6.LbLineVisible = False
        Me.CancerTools6.LbText1 = "체중감소("
        Me.CancerTools6.LbText2 = ")Kg"
        Me.CancerTools6.LbTextEnabled = True
        Me.CancerTools6.LbTextVisible = False
        Me.CancerTools6.LbUnitEnabled = True
        Me.CancerTools6.LbUnitVisible = False
        Me.CancerTools6.LbValue = "text"
        Me.CancerTools6.Location = New System.Drawing.Point(106, 202)
        Me.CancerTools6.Mask1 = Nothing
        Me.CancerTools6.Mask2 = Nothing
        Me.CancerTools6.Name = "CancerTools6"
        Me.CancerTools6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools6.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools6.TabIndex = 6
        Me.CancerTools6.TextEnabled = True
        Me.CancerTools6.TextUint = ""
        Me.CancerTools6.TextunitEnabled = True
        Me.CancerTools6.TextUnitVisible = False
        Me.CancerTools6.TextVisible = False
        Me.CancerTools6.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools5
        '
        Me.CancerTools5.AllEnabled = True
        Me.CancerTools5.AllVisible = True
        Me.CancerTools5.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools5.Appearance.Options.UseBackColor = True
        Me.CancerTools5.CmbEnabled1 = True
        Me.CancerTools5.CmbEnabled2 = False
        Me.CancerTools5.CmbEnabled3 = False
        Me.CancerTools5.CmbEnabled4 = False
        Me.CancerTools5.CmbEnabled5 = False
        Me.CancerTools5.CmbEnabled6 = False
        Me.CancerTools5.CmbEnabled7 = True
        Me.CancerTools5.CmbEnableds = False
        Me.CancerTools5.CmbValue1 = ""
        Me.CancerTools5.CmbValue2 = ""
        Me.CancerTools5.CmbValue3 = ""
        Me.CancerTools5.CmbValue4 = ""
        Me.CancerTools5.CmbValue5 = ""
        Me.CancerTools5.CmbValue6 = ""
        Me.CancerTools5.CmbValue7 = ""
        Me.CancerTools5.CmbVisible1 = True
        Me.CancerTools5.CmbVisible2 = True
        Me.CancerTools5.CmbVisible3 = True
        Me.CancerTools5.CmbVisible4 = True
        Me.CancerTools5.CmbVisible5 = True
        Me.CancerTools5.CmbVisible6 = True
        Me.CancerTools5.CmbVisible7 = False
        Me.CancerTools5.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools5.HeaderVaule = "Header"
        Me.CancerTools5.HeaderVisible = False
        ItemsCollection27.Data = Nothing
        ItemsCollection27.ItemName = "1"
        ItemsCollection27.Score = 0
        ItemsCollection27.Text = "1. 없다"
        ItemsCollection27.Value = "1"
        ItemsCollection28.Data = Nothing
        ItemsCollection28.ItemName = "2"
        ItemsCollection28.Score = 0
        ItemsCollection28.Text = "2. 있다"
        ItemsCollection28.Value = "2"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "3"
        ItemsCollection29.Score = 0
        ItemsCollection29.Text = "3. 모름"
        ItemsCollection29.Value = "3"
        Me.CancerTools5.Items1.Add(ItemsCollection27)
        Me.CancerTools5.Items1.Add(ItemsCollection28)
        Me.CancerTools5.Items1.Add(ItemsCollection29)
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "1"
        ItemsCollection30.Score = 0
        ItemsCollection30.Text = "1. 무"
        ItemsCollection30.Value = "1"
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "1"
        ItemsCollection31.Score = 0
        ItemsCollection31.Text = "2. 유"
        ItemsCollection31.Value = "2"
        Me.CancerTools5.Items2.Add(ItemsCollection30)
        Me.CancerTools5.Items2.Add(ItemsCollection31)
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "1"
        ItemsCollection32.Score = 0
        ItemsCollection32.Text = "1. 무"
        ItemsCollection32.Value = "1"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "2"
        ItemsCollection33.Score = 0
        ItemsCollection33.Text = "2. 유"
        ItemsCollection33.Value = "2"
        Me.CancerTools5.Items3.Add(ItemsCollection32)
        Me.CancerTools5.Items3.Add(ItemsCollection33)
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "1"
        ItemsCollection34.Score = 0
        ItemsCollection34.Text = "1. 무"
        ItemsCollection34.Value = "1"
        ItemsCollection35.Data = Nothing
        ItemsCollection35.ItemName = "2"
        ItemsCollection35.Score = 0
        ItemsCollection35.Text = "2. 유"
        ItemsCollection35.Value = "2"
        Me.CancerTools5.Items4.Add(ItemsCollection34)
        Me.CancerTools5.Items4.Add(ItemsCollection35)
        ItemsCollection36.Data = Nothing
        ItemsCollection36.ItemName = "1"
        ItemsCollection36.Score = 0
        ItemsCollection36.Text = "1. 무"
        ItemsCollection36.Value = "1"
        ItemsCollection37.Data = Nothing
        ItemsCollection37.ItemName = "2"
        ItemsCollection37.Score = 0
        ItemsCollection37.Text = "2. 유"
        ItemsCollection37.Value = "2"
        Me.CancerTools5.Items5.Add(ItemsCollection36)
        Me.CancerTools5.Items5.Add(ItemsCollection37)
        ItemsCollection38.Data = Nothing
        ItemsCollection38.ItemName = "1"
        ItemsCollection38.Score = 0
        ItemsCollection38.Text = "1. 무"
        ItemsCollection38.Value = "1"
        ItemsCollection39.Data = Nothing
        ItemsCollection39.ItemName = "2"
        ItemsCollection39.Score = 0
        ItemsCollection39.Text = "2. 유"
        ItemsCollection39.Value = "2"
        Me.CancerTools5.Items6.Add(ItemsCollection38)
        Me.CancerTools5.Items6.Add(ItemsCollection39)
        Me.CancerTools5.LbLineVisible = False
        Me.CancerTools5.LbText1 = "체중감소("
        Me.CancerTools5.LbText2 = ")Kg"
        Me.CancerTools5.LbTextEnabled = True
        Me.CancerTools5.LbTextVisible = False
        Me.CancerTools5.LbUnitEnabled = True
        Me.CancerTools5.LbUnitVisible = False
        Me.CancerTools5.LbValue = "text"
        Me.CancerTools5.Location = New System.Drawing.Point(106, 169)
        Me.CancerTools5.Mask1 = Nothing
        Me.CancerTools5.Mask2 = Nothing
        Me.CancerTools5.Name = "CancerTools5"
        Me.CancerTools5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools5.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools5.TabIndex = 5
        Me.CancerTools5.TextEnabled = True
        Me.CancerTools5.TextUint = ""
        Me.CancerTools5.TextunitEnabled = True
        Me.CancerTools5.TextUnitVisible = False
        Me.CancerTools5.TextVisible = False
        Me.CancerTools5.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools4
        '
        Me.CancerTools4.AllEnabled = True
        Me.CancerTools4.AllVisible = True
        Me.CancerTools4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools4.Appearance.Options.UseBackColor = True
        Me.CancerTools4.CmbEnabled1 = True
        Me.CancerTools4.CmbEnabled2 = False
        Me.CancerTools4.CmbEnabled3 = False
        Me.CancerTools4.CmbEnabled4 = False
        Me.CancerTools4.CmbEnabled5 = False
        Me.CancerTools4.CmbEnabled6 = False
        Me.CancerTools4.CmbEnabled7 = True
        Me.CancerTools4.CmbEnableds = False
        Me.CancerTools4.CmbValue1 = ""
        Me.CancerTools4.CmbValue2 = ""
        Me.CancerTools4.CmbValue3 = ""
        Me.CancerTools4.CmbValue4 = ""
        Me.CancerTools4.CmbValue5 = ""
        Me.CancerTools4.CmbValue6 = ""
        Me.CancerTools4.CmbValue7 = ""
        Me.CancerTools4.CmbVisible1 = True
        Me.CancerTools4.CmbVisible2 = True
        Me.CancerTools4.CmbVisible3 = True
        Me.CancerTools4.CmbVisible4 = True
        Me.CancerTools4.CmbVisible5 = True
        Me.CancerTools4.CmbVisible6 = True
        Me.CancerTools4.CmbVisible7 = False
        Me.CancerTools4.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools4.HeaderVaule = "Header"
        Me.CancerTools4.HeaderVisible = False
        ItemsCollection40.Data = Nothing
        ItemsCollection40.ItemName = "1"
        ItemsCollection40.Score = 0
        ItemsCollection40.Text = "1. 없다"
        ItemsCollection40.Value = "1"
        ItemsCollection41.Data = Nothing
        ItemsCollection41.ItemName = "2"
        ItemsCollection41.Score = 0
        ItemsCollection41.Text = "2. 있다"
        ItemsCollection41.Value = "2"
        ItemsCollection42.Data = Nothing
        ItemsCollection42.ItemName = "3"
        ItemsCollection42.Score = 0
        ItemsCollection42.Text = "3. 모름"
        ItemsCollection42.Value = "3"
        Me.CancerTools4.Items1.Add(ItemsCollection40)
        Me.CancerTools4.Items1.Add(ItemsCollection41)
        Me.CancerTools4.Items1.Add(ItemsCollection42)
        ItemsCollection43.Data = Nothing
        ItemsCollection43.ItemName = "1"
        ItemsCollection43.Score = 0
        ItemsCollection43.Text = "1. 무"
        ItemsCollection43.Value = "1"
        ItemsCollection44.Data = Nothing
        ItemsCollection44.ItemName = "1"
        ItemsCollection44.Score = 0
        ItemsCollection44.Text = "2. 유"
        ItemsCollection44.Value = "2"
        Me.CancerTools4.Items2.Add(ItemsCollection43)
        Me.CancerTools4.Items2.Add(ItemsCollection44)
        ItemsCollection45.Data = Nothing
        ItemsCollection45.ItemName = "1"
        ItemsCollection45.Score = 0
        ItemsCollection45.Text = "1. 무"
        ItemsCollection45.Value = "1"
        ItemsCollection46.Data = Nothing
        ItemsCollection46.ItemName = "2"
        ItemsCollection46.Score = 0
        ItemsCollection46.Text = "2. 유"
        ItemsCollection46.Value = "2"
        Me.CancerTools4.Items3.Add(ItemsCollection45)
        Me.CancerTools4.Items3.Add(ItemsCollection46)
        ItemsCollection47.Data = Nothing
        ItemsCollection47.ItemName = "1"
        ItemsCollection47.Score = 0
        ItemsCollection47.Text = "1. 무"
        ItemsCollection47.Value = "1"
        ItemsCollection48.Data = Nothing
        ItemsCollection48.ItemName = "2"
        ItemsCollection48.Score = 0
        ItemsCollection48.Text = "2. 유"
        ItemsCollection48.Value = "2"
        Me.CancerTools4.Items4.Add(ItemsCollection47)
        Me.CancerTools4.Items4.Add(ItemsCollection48)
        ItemsCollection49.Data = Nothing
        ItemsCollection49.ItemName = "1"
        ItemsCollection49.Score = 0
        ItemsCollection49.Text = "1. 무"
        ItemsCollection49.Value = "1"
        ItemsCollection50.Data = Nothing
        ItemsCollection50.ItemName = "2"
        ItemsCollection50.Score = 0
        ItemsCollection50.Text = "2. 유"
        ItemsCollection50.Value = "2"
        Me.CancerTools4.Items5.Add(ItemsCollection49)
        Me.CancerTools4.Items5.Add(ItemsCollection50)
        ItemsCollection51.Data = Nothing
        ItemsCollection51.ItemName = "1"
        ItemsCollection51.Score = 0
        ItemsCollection51.Text = "1. 무"
        ItemsCollection51.Value = "1"
        ItemsCollection52.Data = Nothing
        ItemsCollection52.ItemName = "2"
        ItemsCollection52.Score = 0
        ItemsCollection52.Text = "2. 유"
        ItemsCollection52.Value = "2"
        Me.CancerTools4.Items6.Add(ItemsCollection51)
        Me.CancerTools4.Items6.Add(ItemsCollection52)
        Me.CancerTools4.LbLineVisible = False
        Me.CancerTools4.LbText1 = "체중감소("
        Me.CancerTools4.LbText2 = ")Kg"
        Me.CancerTools4.LbTextEnabled = True
        Me.CancerTools4.LbTextVisible = False
        Me.CancerTools4.LbUnitEnabled = True
        Me.CancerTools4.LbUnitVisible = False
        Me.CancerTools4.LbValue = "text"
        Me.CancerTools4.Location = New System.Drawing.Point(106, 136)
        Me.CancerTools4.Mask1 = Nothing
        Me.CancerTools4.Mask2 = Nothing
        Me.CancerTools4.Name = "CancerTools4"
        Me.CancerTools4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools4.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools4.TabIndex = 4
        Me.CancerTools4.TextEnabled = True
        Me.CancerTools4.TextUint = ""
        Me.CancerTools4.TextunitEnabled = True
        Me.CancerTools4.TextUnitVisible = False
        Me.CancerTools4.TextVisible = False
        Me.CancerTools4.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools3
        '
        Me.CancerTools3.AllEnabled = True
        Me.CancerTools3.AllVisible = True
        Me.CancerTools3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools3.Appearance.Options.UseBackColor = True
        Me.CancerTools3.CmbEnabled1 = True
        Me.CancerTools3.CmbEnabled2 = False
        Me.CancerTools3.CmbEnabled3 = False
        Me.CancerTools3.CmbEnabled4 = False
        Me.CancerTools3.CmbEnabled5 = False
        Me.CancerTools3.CmbEnabled6 = False
        Me.CancerTools3.CmbEnabled7 = True
        Me.CancerTools3.CmbEnableds = False
        Me.CancerTools3.CmbValue1 = ""
        Me.CancerTools3.CmbValue2 = ""
        Me.CancerTools3.CmbValue3 = ""
        Me.CancerTools3.CmbValue4 = ""
        Me.CancerTools3.CmbValue5 = ""
        Me.CancerTools3.CmbValue6 = ""
        Me.CancerTools3.CmbValue7 = ""
        Me.CancerTools3.CmbVisible1 = True
        Me.CancerTools3.CmbVisible2 = True
        Me.CancerTools3.CmbVisible3 = True
        Me.CancerTools3.CmbVisible4 = True
        Me.CancerTools3.CmbVisible5 = True
        Me.CancerTools3.CmbVisible6 = True
        Me.CancerTools3.CmbVisible7 = False
        Me.CancerTools3.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools3.HeaderVaule = "Header"
        Me.CancerTools3.HeaderVisible = False
        ItemsCollection53.Data = Nothing
        ItemsCollection53.ItemName = "1"
        ItemsCollection53.Score = 0
        ItemsCollection53.Text = "1. 없다"
        ItemsCollection53.Value = "1"
        ItemsCollection54.Data = Nothing
        ItemsCollection54.ItemName = "2"
        ItemsCollection54.Score = 0
        ItemsCollection54.Text = "2. 있다"
        ItemsCollection54.Value = "2"
        ItemsCollection55.Data = Nothing
        ItemsCollection55.ItemName = "3"
        ItemsCollection55.Score = 0
        ItemsCollection55.Text = "3. 모름"
        ItemsCollection55.Value = "3"
        Me.CancerTools3.Items1.Add(ItemsCollection53)
        Me.CancerTools3.Items1.Add(ItemsCollection54)
        Me.CancerTools3.Items1.Add(ItemsCollection55)
        ItemsCollection56.Data = Nothing
        ItemsCollection56.ItemName = "1"
        ItemsCollection56.Score = 0
        ItemsCollection56.Text = "1. 무"
        ItemsCollection56.Value = "1"
        ItemsCollection57.Data = Nothing
        ItemsCollection57.ItemName = "1"
        ItemsCollection57.Score = 0
        ItemsCollection57.Text = "2. 유"
        ItemsCollection57.Value = "2"
        Me.CancerTools3.Items2.Add(ItemsCollection56)
        Me.CancerTools3.Items2.Add(ItemsCollection57)
        ItemsCollection58.Data = Nothing
        ItemsCollection58.ItemName = "1"
        ItemsCollection58.Score = 0
        ItemsCollection58.Text = "1. 무"
        ItemsCollection58.Value = "1"
        ItemsCollection59.Data = Nothing
        ItemsCollection59.ItemName = "2"
        ItemsCollection59.Score = 0
        ItemsCollection59.Text = "2. 유"
        ItemsCollection59.Value = "2"
        Me.CancerTools3.Items3.Add(ItemsCollection58)
        Me.CancerTools3.Items3.Add(ItemsCollection59)
        ItemsCollection60.Data = Nothing
        ItemsCollection60.ItemName = "1"
        ItemsCollection60.Score = 0
        ItemsCollection60.Text = "1. 무"
        ItemsCollection60.Value = "1"
        ItemsCollection61.Data = Nothing
        ItemsCollection61.ItemName = "2"
        ItemsCollection61.Score = 0
        ItemsCollection61.Text = "2. 유"
        ItemsCollection61.Value = "2"
        Me.CancerTools3.Items4.Add(ItemsCollection60)
        Me.CancerTools3.Items4.Add(ItemsCollection61)
        ItemsCollection62.Data = Nothing
        ItemsCollection62.ItemName = "1"
        ItemsCollection62.Score = 0
        ItemsCollection62.Text = "1. 무"
        ItemsCollection62.Value = "1"
        ItemsCollection63.Data = Nothing
        ItemsCollection63.ItemName = "2"
        ItemsCollection63.Score = 0
        ItemsCollection63.Text = "2. 유"
        ItemsCollection63.Value = "2"
        Me.CancerTools3.Items5.Add(ItemsCollection62)
        Me.CancerTools3.Items5.Add(ItemsCollection63)
        ItemsCollection64.Data = Nothing
        ItemsCollection64.ItemName = "1"
        ItemsCollection64.Score = 0
        ItemsCollection64.Text = "1. 무"
        ItemsCollection64.Value = "1"
        ItemsCollection65.Data = Nothing
        ItemsCollection65.ItemName = "2"
        ItemsCollection65.Score = 0
        ItemsCollection65.Text = "2. 유"
        ItemsCollection65.Value = "2"
        Me.CancerTools3.Items6.Add(ItemsCollection64)
        Me.CancerTools3.Items6.Add(ItemsCollection65)
        Me.CancerTools3.LbLineVisible = False
        Me.CancerTools3.LbText1 = "체중감소("
        Me.CancerTools3.LbText2 = ")Kg"
        Me.CancerTools3.LbTextEnabled = True
        Me.CancerTools3.LbTextVisible = False
        Me.CancerTools3.LbUnitEnabled = True
        Me.CancerTools3.LbUnitVisible = False
        Me.CancerTools3.LbValue = "text"
        Me.CancerTools3.Location = New System.Drawing.Point(106, 103)
        Me.CancerTools3.Mask1 = Nothing
        Me.CancerTools3.Mask2 = Nothing
        Me.CancerTools3.Name = "CancerTools3"
        Me.CancerTools3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools3.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools3.TabIndex = 3
        Me.CancerTools3.TextEnabled = True
        Me.CancerTools3.TextUint = ""
        Me.CancerTools3.TextunitEnabled = True
        Me.CancerTools3.TextUnitVisible = False
        Me.CancerTools3.TextVisible = False
        Me.CancerTools3.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools2
        '
        Me.CancerTools2.AllEnabled = True
        Me.CancerTools2.AllVisible = True
        Me.CancerTools2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools2.Appearance.Options.UseBackColor = True
        Me.CancerTools2.CmbEnabled1 = True
        Me.CancerTools2.CmbEnabled2 = False
        Me.CancerTools2.CmbEnabled3 = False
        Me.CancerTools2.CmbEnabled4 = False
        Me.CancerTools2.CmbEnabled5 = False
        Me.CancerTools2.CmbEnabled6 = False
        Me.CancerTools2.CmbEnabled7 = True
        Me.CancerTools2.CmbEnableds = False
        Me.CancerTools2.CmbValue1 = ""
        Me.CancerTools2.CmbValue2 = ""
        Me.CancerTools2.CmbValue3 = ""
        Me.CancerTools2.CmbValue4 = ""
        Me.CancerTools2.CmbValue5 = ""
        Me.CancerTools2.CmbValue6 = ""
        Me.CancerTools2.CmbValue7 = ""
        Me.CancerTools2.CmbVisible1 = True
        Me.CancerTools2.CmbVisible2 = True
        Me.CancerTools2.CmbVisible3 = True
        Me.CancerTools2.CmbVisible4 = True
        Me.CancerTools2.CmbVisible5 = True
        Me.CancerTools2.CmbVisible6 = True
        Me.CancerTools2.CmbVisible7 = False
        Me.CancerTools2.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools2.HeaderVaule = "Header"
        Me.CancerTools2.HeaderVisible = False
        ItemsCollection66.Data = Nothing
        ItemsCollection66.ItemName = "1"
        ItemsCollection66.Score = 0
        ItemsCollection66.Text = "1. 없다"
        ItemsCollection66.Value = "1"
        ItemsCollection67.Data = Nothing
        ItemsCollection67.ItemName = "2"
        ItemsCollection67.Score = 0
        ItemsCollection67.Text = "2. 있다"
        ItemsCollection67.Value = "2"
        ItemsCollection68.Data = Nothing
        ItemsCollection68.ItemName = "3"
        ItemsCollection68.Score = 0
        ItemsCollection68.Text = "3. 모름"
        ItemsCollection68.Value = "3"
        Me.CancerTools2.Items1.Add(ItemsCollection66)
        Me.CancerTools2.Items1.Add(ItemsCollection67)
        Me.CancerTools2.Items1.Add(ItemsCollection68)
        ItemsCollection69.Data = Nothing
        ItemsCollection69.ItemName = "1"
        ItemsCollection69.Score = 0
        ItemsCollection69.Text = "1. 무"
        ItemsCollection69.Value = "1"
        ItemsCollection70.Data = Nothing
        ItemsCollection70.ItemName = "1"
        ItemsCollection70.Score = 0
        ItemsCollection70.Text = "2. 유"
        ItemsCollection70.Value = "2"
        Me.CancerTools2.Items2.Add(ItemsCollection69)
        Me.CancerTools2.Items2.Add(ItemsCollection70)
        ItemsCollection71.Data = Nothing
        ItemsCollection71.ItemName = "1"
        ItemsCollection71.Score = 0
        ItemsCollection71.Text = "1. 무"
        ItemsCollection71.Value = "1"
        ItemsCollection72.Data = Nothing
        ItemsCollection72.ItemName = "2"
        ItemsCollection72.Score = 0
        ItemsCollection72.Text = "2. 유"
        ItemsCollection72.Value = "2"
        Me.CancerTools2.Items3.Add(ItemsCollection71)
        Me.CancerTools2.Items3.Add(ItemsCollection72)
        ItemsCollection73.Data = Nothing
        ItemsCollection73.ItemName = "1"
        ItemsCollection73.Score = 0
        ItemsCollection73.Text = "1. 무"
        ItemsCollection73.Value = "1"
        ItemsCollection74.Data = Nothing
        ItemsCollection74.ItemName = "2"
        ItemsCollection74.Score = 0
        ItemsCollection74.Text = "2. 유"
        ItemsCollection74.Value = "2"
        Me.CancerTools2.Items4.Add(ItemsCollection73)
        Me.CancerTools2.Items4.Add(ItemsCollection74)
        ItemsCollection75.Data = Nothing
        ItemsCollection75.ItemName = "1"
        ItemsCollection75.Score = 0
        ItemsCollection75.Text = "1. 무"
        ItemsCollection75.Value = "1"
        ItemsCollection76.Data = Nothing
        ItemsCollection76.ItemName = "2"
        ItemsCollection76.Score = 0
        ItemsCollection76.Text = "2. 유"
        ItemsCollection76.Value = "2"
        Me.CancerTools2.Items5.Add(ItemsCollection75)
        Me.CancerTools2.Items5.Add(ItemsCollection76)
        ItemsCollection77.Data = Nothing
        ItemsCollection77.ItemName = "1"
        ItemsCollection77.Score = 0
        ItemsCollection77.Text = "1. 무"
        ItemsCollection77.Value = "1"
        ItemsCollection78.Data = Nothing
        ItemsCollection78.ItemName = "2"
        ItemsCollection78.Score = 0
        ItemsCollection78.Text = "2. 유"
        ItemsCollection78.Value = "2"
        Me.CancerTools2.Items6.Add(ItemsCollection77)
        Me.CancerTools2.Items6.Add(ItemsCollection78)
        Me.CancerTools2.LbLineVisible = False
        Me.CancerTools2.LbText1 = "체중감소("
        Me.CancerTools2.LbText2 = ")Kg"
        Me.CancerTools2.LbTextEnabled = True
        Me.CancerTools2.LbTextVisible = False
        Me.CancerTools2.LbUnitEnabled = True
        Me.CancerTools2.LbUnitVisible = False
        Me.CancerTools2.LbValue = "text"
        Me.CancerTools2.Location = New System.Drawing.Point(106, 70)
        Me.CancerTools2.Mask1 = Nothing
        Me.CancerTools2.Mask2 = Nothing
        Me.CancerTools2.Name = "CancerTools2"
        Me.CancerTools2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools2.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools2.TabIndex = 2
        Me.CancerTools2.TextEnabled = True
        Me.CancerTools2.TextUint = ""
        Me.CancerTools2.TextunitEnabled = True
        Me.CancerTools2.TextUnitVisible = False
        Me.CancerTools2.TextVisible = False
        Me.CancerTools2.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools1
        '
        Me.CancerTools1.AllEnabled = True
        Me.CancerTools1.AllVisible = True
        Me.CancerTools1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools1.Appearance.Options.UseBackColor = True
        Me.CancerTools1.CmbEnabled1 = True
        Me.CancerTools1.CmbEnabled2 = False
        Me.CancerTools1.CmbEnabled3 = False
        Me.CancerTools1.CmbEnabled4 = False
        Me.CancerTools1.CmbEnabled5 = False
        Me.CancerTools1.CmbEnabled6 = False
        Me.CancerTools1.CmbEnabled7 = True
        Me.CancerTools1.CmbEnableds = False
        Me.CancerTools1.CmbValue1 = ""
        Me.CancerTools1.CmbValue2 = ""
        Me.CancerTools1.CmbValue3 = ""
        Me.CancerTools1.CmbValue4 = ""
        Me.CancerTools1.CmbValue5 = ""
        Me.CancerTools1.CmbValue6 = ""
        Me.CancerTools1.CmbValue7 = ""
        Me.CancerTools1.CmbVisible1 = True
        Me.CancerTools1.CmbVisible2 = True
        Me.CancerTools1.CmbVisible3 = True
        Me.CancerTools1.CmbVisible4 = True
        Me.CancerTools1.CmbVisible5 = True
        Me.CancerTools1.CmbVisible6 = True
        Me.CancerTools1.CmbVisible7 = False
        Me.CancerTools1.CustomSize = New System.Drawing.Size(103, 42)
        Me.CancerTools1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools1.HeaderVaule = "Header"
        Me.CancerTools1.HeaderVisible = False
        ItemsCollection79.Data = Nothing
        ItemsCollection79.ItemName = "1"
        ItemsCollection79.Score = 0
        ItemsCollection79.Text = "1. 없다"
        ItemsCollection79.Value = "1"
        ItemsCollection80.Data = Nothing
        ItemsCollection80.ItemName = "2"
        ItemsCollection80.Score = 0
        ItemsCollection80.Text = "2. 있다"
        ItemsCollection80.Value = "2"
        ItemsCollection81.Data = Nothing
        ItemsCollection81.ItemName = "3"
        ItemsCollection81.Score = 0
        ItemsCollection81.Text = "3. 모름"
        ItemsCollection81.Value = "3"
        Me.CancerTools1.Items1.Add(ItemsCollection79)
        Me.CancerTools1.Items1.Add(ItemsCollection80)
        Me.CancerTools1.Items1.Add(ItemsCollection81)
        ItemsCollection82.Data = Nothing
        ItemsCollection82.ItemName = "1"
        ItemsCollection82.Score = 0
        ItemsCollection82.Text = "1. 무"
        ItemsCollection82.Value = "1"
        ItemsCollection83.Data = Nothing
        ItemsCollection83.ItemName = "1"
        ItemsCollection83.Score = 0
        ItemsCollection83.Text = "2. 유"
        ItemsCollection83.Value = "2"
        Me.CancerTools1.Items2.Add(ItemsCollection82)
        Me.CancerTools1.Items2.Add(ItemsCollection83)
        ItemsCollection84.Data = Nothing
        ItemsCollection84.ItemName = "1"
        ItemsCollection84.Score = 0
        ItemsCollection84.Text = "1. 무"
        ItemsCollection84.Value = "1"
        ItemsCollection85.Data = Nothing
        ItemsCollection85.ItemName = "2"
        ItemsCollection85.Score = 0
        ItemsCollection85.Text = "2. 유"
        ItemsCollection85.Value = "2"
        Me.CancerTools1.Items3.Add(ItemsCollection84)
        Me.CancerTools1.Items3.Add(ItemsCollection85)
        ItemsCollection86.Data = Nothing
        ItemsCollection86.ItemName = "1"
        ItemsCollection86.Score = 0
        ItemsCollection86.Text = "1. 무"
        ItemsCollection86.Value = "1"
        ItemsCollection87.Data = Nothing
        ItemsCollection87.ItemName = "2"
        ItemsCollection87.Score = 0
        ItemsCollection87.Text = "2. 유"
        ItemsCollection87.Value = "2"
        Me.CancerTools1.Items4.Add(ItemsCollection86)
        Me.CancerTools1.Items4.Add(ItemsCollection87)
        ItemsCollection88.Data = Nothing
        ItemsCollection88.ItemName = "1"
        ItemsCollection88.Score = 0
        ItemsCollection88.Text = "1. 무"
        ItemsCollection88.Value = "1"
        ItemsCollection89.Data = Nothing
        ItemsCollection89.ItemName = "2"
        ItemsCollection89.Score = 0
        ItemsCollection89.Text = "2. 유"
        ItemsCollection89.Value = "2"
        Me.CancerTools1.Items5.Add(ItemsCollection88)
        Me.CancerTools1.Items5.Add(ItemsCollection89)
        ItemsCollection90.Data = Nothing
        ItemsCollection90.ItemName = "1"
        ItemsCollection90.Score = 0
        ItemsCollection90.Text = "1. 무"
        ItemsCollection90.Value = "1"
        ItemsCollection91.Data = Nothing
        ItemsCollection91.ItemName = "2"
        ItemsCollection91.Score = 0
        ItemsCollection91.Text = "2. 유"
        ItemsCollection91.Value = "2"
        Me.CancerTools1.Items6.Add(ItemsCollection90)
        Me.CancerTools1.Items6.Add(ItemsCollection91)
        Me.CancerTools1.LbLineVisible = False
        Me.CancerTools1.LbText1 = "체중감소("
        Me.CancerTools1.LbText2 = ")Kg"
        Me.CancerTools1.LbTextEnabled = True
        Me.CancerTools1.LbTextVisible = False
        Me.CancerTools1.LbUnitEnabled = True
        Me.CancerTools1.LbUnitVisible = False
        Me.CancerTools1.LbValue = "text"
        Me.CancerTools1.Location = New System.Drawing.Point(106, 37)
        Me.CancerTools1.Mask1 = Nothing
        Me.CancerTools1.Mask2 = Nothing
        Me.CancerTools1.Name = "CancerTools1"
        Me.CancerTools1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.CancerTools1.Size = New System.Drawing.Size(659, 33)
        Me.CancerTools1.TabIndex = 1
        Me.CancerTools1.TextEnabled = True
        Me.CancerTools1.TextUint = ""
        Me.CancerTools1.TextunitEnabled = True
        Me.CancerTools1.TextUnitVisible = False
        Me.CancerTools1.TextVisible = False
        Me.CancerTools1.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerQuestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CancerTools7)
        Me.Controls.Add(Me.CancerTools6)
        Me.Controls.Add(Me.CancerTools5)
        Me.Controls.Add(Me.CancerTools4)
        Me.Controls.Add(Me.CancerTools3)
        Me.Controls.Add(Me.CancerTools2)
        Me.Controls.Add(Me.CancerTools1)
        Me.Controls.Add(Me.StackPanel2)
        Me.Controls.Add(Me.StackPanel1)
        Me.Name = "CancerQuestion"
        Me.Size = New System.Drawing.Size(765, 271)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CancerTools1 As CancerTools
    Friend WithEvents ToolLabel1 As ToolLabel
    Friend WithEvents CancerTools2 As CancerTools
    Friend WithEvents CancerTools3 As CancerTools
    Friend WithEvents CancerTools4 As CancerTools
    Friend WithEvents CancerTools5 As CancerTools
    Friend WithEvents CancerTools6 As CancerTools
    Friend WithEvents CancerTools7 As CancerTools
End Class
