<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolGumjinScreen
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
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl35 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl37 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl38 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.lbC형간염 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.lb치면세균막 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.lb이상지질혈증 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.lb노인신체 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.lb정신건강 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.lbB형간염 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.lb골밀도 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.lb생활습관 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.lb인지기능 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl35.SuspendLayout()
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl37.SuspendLayout()
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl38.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl12
        '
        Me.PanelControl12.Appearance.Options.UseTextOptions = True
        Me.PanelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl12.Controls.Add(Me.lbTop5)
        Me.PanelControl12.Location = New System.Drawing.Point(558, 3)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl12.TabIndex = 10
        '
        'lbTop5
        '
        Me.lbTop5.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop5.Appearance.Options.UseBackColor = True
        Me.lbTop5.Appearance.Options.UseFont = True
        Me.lbTop5.Appearance.Options.UseForeColor = True
        Me.lbTop5.Appearance.Options.UseTextOptions = True
        Me.lbTop5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop5.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop5.AppearanceDisabled.Options.UseFont = True
        Me.lbTop5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop5.Location = New System.Drawing.Point(2, 2)
        Me.lbTop5.Name = "lbTop5"
        Me.lbTop5.Size = New System.Drawing.Size(136, 36)
        Me.lbTop5.TabIndex = 0
        Me.lbTop5.Text = "정신건강"
        '
        'PanelControl27
        '
        Me.PanelControl27.Appearance.Options.UseTextOptions = True
        Me.PanelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl27.Controls.Add(Me.lbTop4)
        Me.PanelControl27.Location = New System.Drawing.Point(419, 3)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl27.TabIndex = 9
        '
        'lbTop4
        '
        Me.lbTop4.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop4.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop4.Appearance.Options.UseBackColor = True
        Me.lbTop4.Appearance.Options.UseFont = True
        Me.lbTop4.Appearance.Options.UseForeColor = True
        Me.lbTop4.Appearance.Options.UseTextOptions = True
        Me.lbTop4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop4.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop4.AppearanceDisabled.Options.UseFont = True
        Me.lbTop4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop4.Location = New System.Drawing.Point(2, 2)
        Me.lbTop4.Name = "lbTop4"
        Me.lbTop4.Size = New System.Drawing.Size(136, 36)
        Me.lbTop4.TabIndex = 0
        Me.lbTop4.Text = "인지기능"
        '
        'PanelControl35
        '
        Me.PanelControl35.Appearance.Options.UseTextOptions = True
        Me.PanelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl35.Controls.Add(Me.lbTop3)
        Me.PanelControl35.Location = New System.Drawing.Point(280, 3)
        Me.PanelControl35.Name = "PanelControl35"
        Me.PanelControl35.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl35.TabIndex = 8
        '
        'lbTop3
        '
        Me.lbTop3.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop3.Appearance.Options.UseBackColor = True
        Me.lbTop3.Appearance.Options.UseFont = True
        Me.lbTop3.Appearance.Options.UseForeColor = True
        Me.lbTop3.Appearance.Options.UseTextOptions = True
        Me.lbTop3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop3.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop3.AppearanceDisabled.Options.UseFont = True
        Me.lbTop3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop3.Location = New System.Drawing.Point(2, 2)
        Me.lbTop3.Name = "lbTop3"
        Me.lbTop3.Size = New System.Drawing.Size(136, 36)
        Me.lbTop3.TabIndex = 0
        Me.lbTop3.Text = "골밀도"
        '
        'PanelControl37
        '
        Me.PanelControl37.Appearance.Options.UseTextOptions = True
        Me.PanelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl37.Controls.Add(Me.lbTop2)
        Me.PanelControl37.Location = New System.Drawing.Point(141, 3)
        Me.PanelControl37.Name = "PanelControl37"
        Me.PanelControl37.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl37.TabIndex = 7
        '
        'lbTop2
        '
        Me.lbTop2.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop2.Appearance.Options.UseBackColor = True
        Me.lbTop2.Appearance.Options.UseFont = True
        Me.lbTop2.Appearance.Options.UseForeColor = True
        Me.lbTop2.Appearance.Options.UseTextOptions = True
        Me.lbTop2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop2.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop2.AppearanceDisabled.Options.UseFont = True
        Me.lbTop2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop2.Location = New System.Drawing.Point(2, 2)
        Me.lbTop2.Name = "lbTop2"
        Me.lbTop2.Size = New System.Drawing.Size(136, 36)
        Me.lbTop2.TabIndex = 0
        Me.lbTop2.Text = "B형간염"
        '
        'PanelControl38
        '
        Me.PanelControl38.Appearance.Options.UseTextOptions = True
        Me.PanelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl38.Controls.Add(Me.lbTop1)
        Me.PanelControl38.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl38.Name = "PanelControl38"
        Me.PanelControl38.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl38.TabIndex = 6
        '
        'lbTop1
        '
        Me.lbTop1.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop1.Appearance.Options.UseBackColor = True
        Me.lbTop1.Appearance.Options.UseFont = True
        Me.lbTop1.Appearance.Options.UseForeColor = True
        Me.lbTop1.Appearance.Options.UseTextOptions = True
        Me.lbTop1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop1.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop1.AppearanceDisabled.Options.UseFont = True
        Me.lbTop1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop1.Location = New System.Drawing.Point(2, 2)
        Me.lbTop1.Name = "lbTop1"
        Me.lbTop1.Size = New System.Drawing.Size(136, 36)
        Me.lbTop1.TabIndex = 0
        Me.lbTop1.Text = "이상지질혈증"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PanelControl14)
        Me.PanelControl1.Controls.Add(Me.PanelControl11)
        Me.PanelControl1.Controls.Add(Me.PanelControl15)
        Me.PanelControl1.Controls.Add(Me.PanelControl13)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.PanelControl9)
        Me.PanelControl1.Controls.Add(Me.PanelControl10)
        Me.PanelControl1.Controls.Add(Me.PanelControl38)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl12)
        Me.PanelControl1.Controls.Add(Me.PanelControl37)
        Me.PanelControl1.Controls.Add(Me.PanelControl35)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl27)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1272, 89)
        Me.PanelControl1.TabIndex = 12
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.Options.UseTextOptions = True
        Me.PanelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl14.Controls.Add(Me.lbC형간염)
        Me.PanelControl14.Location = New System.Drawing.Point(1114, 43)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl14.TabIndex = 21
        '
        'lbC형간염
        '
        Me.lbC형간염.Appearance.BackColor = System.Drawing.Color.White
        Me.lbC형간염.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbC형간염.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbC형간염.Appearance.Options.UseBackColor = True
        Me.lbC형간염.Appearance.Options.UseFont = True
        Me.lbC형간염.Appearance.Options.UseForeColor = True
        Me.lbC형간염.Appearance.Options.UseTextOptions = True
        Me.lbC형간염.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbC형간염.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbC형간염.AppearanceDisabled.Options.UseFont = True
        Me.lbC형간염.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbC형간염.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbC형간염.Location = New System.Drawing.Point(2, 2)
        Me.lbC형간염.Name = "lbC형간염"
        Me.lbC형간염.Size = New System.Drawing.Size(136, 36)
        Me.lbC형간염.TabIndex = 0
        Me.lbC형간염.Text = " "
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.Options.UseTextOptions = True
        Me.PanelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl11.Controls.Add(Me.lb치면세균막)
        Me.PanelControl11.Location = New System.Drawing.Point(975, 43)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl11.TabIndex = 19
        '
        'lb치면세균막
        '
        Me.lb치면세균막.Appearance.BackColor = System.Drawing.Color.White
        Me.lb치면세균막.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb치면세균막.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb치면세균막.Appearance.Options.UseBackColor = True
        Me.lb치면세균막.Appearance.Options.UseFont = True
        Me.lb치면세균막.Appearance.Options.UseForeColor = True
        Me.lb치면세균막.Appearance.Options.UseTextOptions = True
        Me.lb치면세균막.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb치면세균막.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb치면세균막.AppearanceDisabled.Options.UseFont = True
        Me.lb치면세균막.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb치면세균막.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb치면세균막.Location = New System.Drawing.Point(2, 2)
        Me.lb치면세균막.Name = "lb치면세균막"
        Me.lb치면세균막.Size = New System.Drawing.Size(136, 36)
        Me.lb치면세균막.TabIndex = 0
        Me.lb치면세균막.Text = " "
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.Options.UseTextOptions = True
        Me.PanelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl15.Controls.Add(Me.lbTop9)
        Me.PanelControl15.Location = New System.Drawing.Point(1114, 3)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl15.TabIndex = 20
        '
        'lbTop9
        '
        Me.lbTop9.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop9.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop9.Appearance.Options.UseBackColor = True
        Me.lbTop9.Appearance.Options.UseFont = True
        Me.lbTop9.Appearance.Options.UseForeColor = True
        Me.lbTop9.Appearance.Options.UseTextOptions = True
        Me.lbTop9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop9.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop9.AppearanceDisabled.Options.UseFont = True
        Me.lbTop9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop9.Location = New System.Drawing.Point(2, 2)
        Me.lbTop9.Name = "lbTop9"
        Me.lbTop9.Size = New System.Drawing.Size(136, 36)
        Me.lbTop9.TabIndex = 0
        Me.lbTop9.Text = "C형간염"
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.Options.UseTextOptions = True
        Me.PanelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl13.Controls.Add(Me.lbTop8)
        Me.PanelControl13.Location = New System.Drawing.Point(975, 3)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl13.TabIndex = 18
        '
        'lbTop8
        '
        Me.lbTop8.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop8.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop8.Appearance.Options.UseBackColor = True
        Me.lbTop8.Appearance.Options.UseFont = True
        Me.lbTop8.Appearance.Options.UseForeColor = True
        Me.lbTop8.Appearance.Options.UseTextOptions = True
        Me.lbTop8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop8.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop8.AppearanceDisabled.Options.UseFont = True
        Me.lbTop8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop8.Location = New System.Drawing.Point(2, 2)
        Me.lbTop8.Name = "lbTop8"
        Me.lbTop8.Size = New System.Drawing.Size(136, 36)
        Me.lbTop8.TabIndex = 0
        Me.lbTop8.Text = "치면세균막"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.Options.UseTextOptions = True
        Me.PanelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl4.Controls.Add(Me.lb이상지질혈증)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 43)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl4.TabIndex = 11
        '
        'lb이상지질혈증
        '
        Me.lb이상지질혈증.Appearance.BackColor = System.Drawing.Color.White
        Me.lb이상지질혈증.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb이상지질혈증.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb이상지질혈증.Appearance.Options.UseBackColor = True
        Me.lb이상지질혈증.Appearance.Options.UseFont = True
        Me.lb이상지질혈증.Appearance.Options.UseForeColor = True
        Me.lb이상지질혈증.Appearance.Options.UseTextOptions = True
        Me.lb이상지질혈증.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb이상지질혈증.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb이상지질혈증.AppearanceDisabled.Options.UseFont = True
        Me.lb이상지질혈증.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb이상지질혈증.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb이상지질혈증.Location = New System.Drawing.Point(2, 2)
        Me.lb이상지질혈증.Name = "lb이상지질혈증"
        Me.lb이상지질혈증.Size = New System.Drawing.Size(136, 36)
        Me.lb이상지질혈증.TabIndex = 0
        Me.lb이상지질혈증.Text = " "
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.Options.UseTextOptions = True
        Me.PanelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl5.Controls.Add(Me.lb노인신체)
        Me.PanelControl5.Location = New System.Drawing.Point(836, 43)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl5.TabIndex = 16
        '
        'lb노인신체
        '
        Me.lb노인신체.Appearance.BackColor = System.Drawing.Color.White
        Me.lb노인신체.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb노인신체.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb노인신체.Appearance.Options.UseBackColor = True
        Me.lb노인신체.Appearance.Options.UseFont = True
        Me.lb노인신체.Appearance.Options.UseForeColor = True
        Me.lb노인신체.Appearance.Options.UseTextOptions = True
        Me.lb노인신체.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb노인신체.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb노인신체.AppearanceDisabled.Options.UseFont = True
        Me.lb노인신체.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb노인신체.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb노인신체.Location = New System.Drawing.Point(2, 2)
        Me.lb노인신체.Name = "lb노인신체"
        Me.lb노인신체.Size = New System.Drawing.Size(136, 36)
        Me.lb노인신체.TabIndex = 0
        Me.lb노인신체.Text = " "
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl6.Controls.Add(Me.lb정신건강)
        Me.PanelControl6.Location = New System.Drawing.Point(558, 43)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl6.TabIndex = 17
        '
        'lb정신건강
        '
        Me.lb정신건강.Appearance.BackColor = System.Drawing.Color.White
        Me.lb정신건강.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb정신건강.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb정신건강.Appearance.Options.UseBackColor = True
        Me.lb정신건강.Appearance.Options.UseFont = True
        Me.lb정신건강.Appearance.Options.UseForeColor = True
        Me.lb정신건강.Appearance.Options.UseTextOptions = True
        Me.lb정신건강.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb정신건강.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb정신건강.AppearanceDisabled.Options.UseFont = True
        Me.lb정신건강.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb정신건강.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb정신건강.Location = New System.Drawing.Point(2, 2)
        Me.lb정신건강.Name = "lb정신건강"
        Me.lb정신건강.Size = New System.Drawing.Size(136, 36)
        Me.lb정신건강.TabIndex = 0
        Me.lb정신건강.Text = " "
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.Options.UseTextOptions = True
        Me.PanelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl7.Controls.Add(Me.lbB형간염)
        Me.PanelControl7.Location = New System.Drawing.Point(141, 43)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl7.TabIndex = 12
        '
        'lbB형간염
        '
        Me.lbB형간염.Appearance.BackColor = System.Drawing.Color.White
        Me.lbB형간염.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbB형간염.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbB형간염.Appearance.Options.UseBackColor = True
        Me.lbB형간염.Appearance.Options.UseFont = True
        Me.lbB형간염.Appearance.Options.UseForeColor = True
        Me.lbB형간염.Appearance.Options.UseTextOptions = True
        Me.lbB형간염.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbB형간염.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbB형간염.AppearanceDisabled.Options.UseFont = True
        Me.lbB형간염.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbB형간염.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbB형간염.Location = New System.Drawing.Point(2, 2)
        Me.lbB형간염.Name = "lbB형간염"
        Me.lbB형간염.Size = New System.Drawing.Size(136, 36)
        Me.lbB형간염.TabIndex = 0
        Me.lbB형간염.Text = " "
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.Options.UseTextOptions = True
        Me.PanelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl8.Controls.Add(Me.lb골밀도)
        Me.PanelControl8.Location = New System.Drawing.Point(280, 43)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl8.TabIndex = 13
        '
        'lb골밀도
        '
        Me.lb골밀도.Appearance.BackColor = System.Drawing.Color.White
        Me.lb골밀도.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb골밀도.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb골밀도.Appearance.Options.UseBackColor = True
        Me.lb골밀도.Appearance.Options.UseFont = True
        Me.lb골밀도.Appearance.Options.UseForeColor = True
        Me.lb골밀도.Appearance.Options.UseTextOptions = True
        Me.lb골밀도.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb골밀도.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb골밀도.AppearanceDisabled.Options.UseFont = True
        Me.lb골밀도.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb골밀도.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb골밀도.Location = New System.Drawing.Point(2, 2)
        Me.lb골밀도.Name = "lb골밀도"
        Me.lb골밀도.Size = New System.Drawing.Size(136, 36)
        Me.lb골밀도.TabIndex = 0
        Me.lb골밀도.Text = " "
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.Options.UseTextOptions = True
        Me.PanelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl9.Controls.Add(Me.lb생활습관)
        Me.PanelControl9.Location = New System.Drawing.Point(697, 43)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl9.TabIndex = 14
        '
        'lb생활습관
        '
        Me.lb생활습관.Appearance.BackColor = System.Drawing.Color.White
        Me.lb생활습관.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb생활습관.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb생활습관.Appearance.Options.UseBackColor = True
        Me.lb생활습관.Appearance.Options.UseFont = True
        Me.lb생활습관.Appearance.Options.UseForeColor = True
        Me.lb생활습관.Appearance.Options.UseTextOptions = True
        Me.lb생활습관.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb생활습관.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb생활습관.AppearanceDisabled.Options.UseFont = True
        Me.lb생활습관.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb생활습관.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb생활습관.Location = New System.Drawing.Point(2, 2)
        Me.lb생활습관.Name = "lb생활습관"
        Me.lb생활습관.Size = New System.Drawing.Size(136, 36)
        Me.lb생활습관.TabIndex = 0
        Me.lb생활습관.Text = " "
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.Options.UseTextOptions = True
        Me.PanelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl10.Controls.Add(Me.lb인지기능)
        Me.PanelControl10.Location = New System.Drawing.Point(419, 43)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl10.TabIndex = 15
        '
        'lb인지기능
        '
        Me.lb인지기능.Appearance.BackColor = System.Drawing.Color.White
        Me.lb인지기능.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb인지기능.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb인지기능.Appearance.Options.UseBackColor = True
        Me.lb인지기능.Appearance.Options.UseFont = True
        Me.lb인지기능.Appearance.Options.UseForeColor = True
        Me.lb인지기능.Appearance.Options.UseTextOptions = True
        Me.lb인지기능.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lb인지기능.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb인지기능.AppearanceDisabled.Options.UseFont = True
        Me.lb인지기능.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb인지기능.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb인지기능.Location = New System.Drawing.Point(2, 2)
        Me.lb인지기능.Name = "lb인지기능"
        Me.lb인지기능.Size = New System.Drawing.Size(136, 36)
        Me.lb인지기능.TabIndex = 0
        Me.lb인지기능.Text = " "
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl3.Controls.Add(Me.lbTop7)
        Me.PanelControl3.Location = New System.Drawing.Point(836, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl3.TabIndex = 10
        '
        'lbTop7
        '
        Me.lbTop7.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop7.Appearance.Options.UseBackColor = True
        Me.lbTop7.Appearance.Options.UseFont = True
        Me.lbTop7.Appearance.Options.UseForeColor = True
        Me.lbTop7.Appearance.Options.UseTextOptions = True
        Me.lbTop7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop7.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop7.AppearanceDisabled.Options.UseFont = True
        Me.lbTop7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop7.Location = New System.Drawing.Point(2, 2)
        Me.lbTop7.Name = "lbTop7"
        Me.lbTop7.Size = New System.Drawing.Size(136, 36)
        Me.lbTop7.TabIndex = 0
        Me.lbTop7.Text = "노인신체"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.Options.UseTextOptions = True
        Me.PanelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl2.Controls.Add(Me.lbTop6)
        Me.PanelControl2.Location = New System.Drawing.Point(697, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(140, 40)
        Me.PanelControl2.TabIndex = 9
        '
        'lbTop6
        '
        Me.lbTop6.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop6.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop6.Appearance.Options.UseBackColor = True
        Me.lbTop6.Appearance.Options.UseFont = True
        Me.lbTop6.Appearance.Options.UseForeColor = True
        Me.lbTop6.Appearance.Options.UseTextOptions = True
        Me.lbTop6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop6.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop6.AppearanceDisabled.Options.UseFont = True
        Me.lbTop6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop6.Location = New System.Drawing.Point(2, 2)
        Me.lbTop6.Name = "lbTop6"
        Me.lbTop6.Size = New System.Drawing.Size(136, 36)
        Me.lbTop6.TabIndex = 0
        Me.lbTop6.Text = "생활습관"
        '
        'ToolGumjinScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "ToolGumjinScreen"
        Me.Size = New System.Drawing.Size(1272, 89)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl35.ResumeLayout(False)
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl37.ResumeLayout(False)
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl38.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl37 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl38 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb이상지질혈증 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb노인신체 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb정신건강 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbB형간염 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb골밀도 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb생활습관 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb인지기능 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbC형간염 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lb치면세균막 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop8 As DevExpress.XtraEditors.LabelControl

End Class
