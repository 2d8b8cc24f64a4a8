<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Tool음주량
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
        Me.pnl7 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl32 = New DevExpress.XtraEditors.PanelControl()
        Me.txt와인CC = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.txt막걸리CC = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl31 = New DevExpress.XtraEditors.PanelControl()
        Me.txt와인캔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.txt막걸리캔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl30 = New DevExpress.XtraEditors.PanelControl()
        Me.txt와인병 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.txt막걸리병 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl29 = New DevExpress.XtraEditors.PanelControl()
        Me.txt와인잔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl28 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.txt막걸리잔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txt양주CC = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.txt양주캔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.txt양주병 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.txt양주잔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.txt맥주CC = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.txt맥주캔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.txt맥주병 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.txt맥주잔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.txt소주CC = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.txt소주캔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.txt소주병 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl34 = New DevExpress.XtraEditors.PanelControl()
        Me.txt소주잔 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl35 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl36 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl37 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl38 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pnl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl7.SuspendLayout()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl32.SuspendLayout()
        CType(Me.txt와인CC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.txt막걸리CC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl31.SuspendLayout()
        CType(Me.txt와인캔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.txt막걸리캔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl30.SuspendLayout()
        CType(Me.txt와인병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.txt막걸리병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl29.SuspendLayout()
        CType(Me.txt와인잔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl28.SuspendLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.txt막걸리잔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txt양주CC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.txt양주캔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.txt양주병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.txt양주잔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.txt맥주CC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.txt맥주캔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.txt맥주병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.txt맥주잔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.txt소주CC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.txt소주캔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.txt소주병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl34.SuspendLayout()
        CType(Me.txt소주잔.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl35.SuspendLayout()
        CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl36.SuspendLayout()
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl37.SuspendLayout()
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl38.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl7
        '
        Me.pnl7.Controls.Add(Me.PanelControl32)
        Me.pnl7.Controls.Add(Me.PanelControl16)
        Me.pnl7.Controls.Add(Me.PanelControl31)
        Me.pnl7.Controls.Add(Me.PanelControl17)
        Me.pnl7.Controls.Add(Me.PanelControl30)
        Me.pnl7.Controls.Add(Me.PanelControl18)
        Me.pnl7.Controls.Add(Me.PanelControl29)
        Me.pnl7.Controls.Add(Me.PanelControl28)
        Me.pnl7.Controls.Add(Me.PanelControl19)
        Me.pnl7.Controls.Add(Me.PanelControl20)
        Me.pnl7.Controls.Add(Me.PanelControl1)
        Me.pnl7.Controls.Add(Me.PanelControl9)
        Me.pnl7.Controls.Add(Me.PanelControl10)
        Me.pnl7.Controls.Add(Me.PanelControl11)
        Me.pnl7.Controls.Add(Me.PanelControl15)
        Me.pnl7.Controls.Add(Me.PanelControl21)
        Me.pnl7.Controls.Add(Me.PanelControl22)
        Me.pnl7.Controls.Add(Me.PanelControl26)
        Me.pnl7.Controls.Add(Me.PanelControl24)
        Me.pnl7.Controls.Add(Me.PanelControl14)
        Me.pnl7.Controls.Add(Me.PanelControl13)
        Me.pnl7.Controls.Add(Me.PanelControl25)
        Me.pnl7.Controls.Add(Me.PanelControl12)
        Me.pnl7.Controls.Add(Me.PanelControl23)
        Me.pnl7.Controls.Add(Me.PanelControl27)
        Me.pnl7.Controls.Add(Me.PanelControl34)
        Me.pnl7.Controls.Add(Me.PanelControl35)
        Me.pnl7.Controls.Add(Me.PanelControl36)
        Me.pnl7.Controls.Add(Me.PanelControl37)
        Me.pnl7.Controls.Add(Me.PanelControl38)
        Me.pnl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl7.Location = New System.Drawing.Point(0, 0)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(694, 167)
        Me.pnl7.TabIndex = 0
        '
        'PanelControl32
        '
        Me.PanelControl32.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl32.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl32.Appearance.Options.UseBackColor = True
        Me.PanelControl32.Appearance.Options.UseTextOptions = True
        Me.PanelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl32.Controls.Add(Me.txt와인CC)
        Me.PanelControl32.Location = New System.Drawing.Point(555, 138)
        Me.PanelControl32.Name = "PanelControl32"
        Me.PanelControl32.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl32.TabIndex = 26
        '
        'txt와인CC
        '
        Me.txt와인CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt와인CC.Location = New System.Drawing.Point(2, 2)
        Me.txt와인CC.Name = "txt와인CC"
        Me.txt와인CC.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt와인CC.Properties.Appearance.Options.UseFont = True
        Me.txt와인CC.Properties.AutoHeight = False
        Me.txt와인CC.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt와인CC.Size = New System.Drawing.Size(136, 24)
        Me.txt와인CC.TabIndex = 23
        '
        'PanelControl16
        '
        Me.PanelControl16.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl16.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl16.Appearance.Options.UseBackColor = True
        Me.PanelControl16.Appearance.Options.UseTextOptions = True
        Me.PanelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl16.Controls.Add(Me.txt막걸리CC)
        Me.PanelControl16.Location = New System.Drawing.Point(555, 111)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl16.TabIndex = 22
        '
        'txt막걸리CC
        '
        Me.txt막걸리CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt막걸리CC.Location = New System.Drawing.Point(2, 2)
        Me.txt막걸리CC.Name = "txt막걸리CC"
        Me.txt막걸리CC.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt막걸리CC.Properties.Appearance.Options.UseFont = True
        Me.txt막걸리CC.Properties.AutoHeight = False
        Me.txt막걸리CC.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt막걸리CC.Size = New System.Drawing.Size(136, 24)
        Me.txt막걸리CC.TabIndex = 19
        '
        'PanelControl31
        '
        Me.PanelControl31.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl31.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl31.Appearance.Options.UseBackColor = True
        Me.PanelControl31.Appearance.Options.UseTextOptions = True
        Me.PanelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl31.Controls.Add(Me.txt와인캔)
        Me.PanelControl31.Location = New System.Drawing.Point(416, 138)
        Me.PanelControl31.Name = "PanelControl31"
        Me.PanelControl31.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl31.TabIndex = 25
        '
        'txt와인캔
        '
        Me.txt와인캔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt와인캔.Location = New System.Drawing.Point(2, 2)
        Me.txt와인캔.Name = "txt와인캔"
        Me.txt와인캔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt와인캔.Properties.Appearance.Options.UseFont = True
        Me.txt와인캔.Properties.AutoHeight = False
        Me.txt와인캔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt와인캔.Size = New System.Drawing.Size(136, 24)
        Me.txt와인캔.TabIndex = 22
        '
        'PanelControl17
        '
        Me.PanelControl17.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl17.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl17.Appearance.Options.UseBackColor = True
        Me.PanelControl17.Appearance.Options.UseTextOptions = True
        Me.PanelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl17.Controls.Add(Me.txt막걸리캔)
        Me.PanelControl17.Location = New System.Drawing.Point(416, 111)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl17.TabIndex = 21
        '
        'txt막걸리캔
        '
        Me.txt막걸리캔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt막걸리캔.Location = New System.Drawing.Point(2, 2)
        Me.txt막걸리캔.Name = "txt막걸리캔"
        Me.txt막걸리캔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt막걸리캔.Properties.Appearance.Options.UseFont = True
        Me.txt막걸리캔.Properties.AutoHeight = False
        Me.txt막걸리캔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt막걸리캔.Size = New System.Drawing.Size(136, 24)
        Me.txt막걸리캔.TabIndex = 18
        '
        'PanelControl30
        '
        Me.PanelControl30.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl30.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl30.Appearance.Options.UseBackColor = True
        Me.PanelControl30.Appearance.Options.UseTextOptions = True
        Me.PanelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl30.Controls.Add(Me.txt와인병)
        Me.PanelControl30.Location = New System.Drawing.Point(277, 138)
        Me.PanelControl30.Name = "PanelControl30"
        Me.PanelControl30.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl30.TabIndex = 24
        '
        'txt와인병
        '
        Me.txt와인병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt와인병.Location = New System.Drawing.Point(2, 2)
        Me.txt와인병.Name = "txt와인병"
        Me.txt와인병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt와인병.Properties.Appearance.Options.UseFont = True
        Me.txt와인병.Properties.AutoHeight = False
        Me.txt와인병.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt와인병.Size = New System.Drawing.Size(136, 24)
        Me.txt와인병.TabIndex = 21
        '
        'PanelControl18
        '
        Me.PanelControl18.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl18.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl18.Appearance.Options.UseBackColor = True
        Me.PanelControl18.Appearance.Options.UseTextOptions = True
        Me.PanelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl18.Controls.Add(Me.txt막걸리병)
        Me.PanelControl18.Location = New System.Drawing.Point(277, 111)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl18.TabIndex = 19
        '
        'txt막걸리병
        '
        Me.txt막걸리병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt막걸리병.Location = New System.Drawing.Point(2, 2)
        Me.txt막걸리병.Name = "txt막걸리병"
        Me.txt막걸리병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt막걸리병.Properties.Appearance.Options.UseFont = True
        Me.txt막걸리병.Properties.AutoHeight = False
        Me.txt막걸리병.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt막걸리병.Size = New System.Drawing.Size(136, 24)
        Me.txt막걸리병.TabIndex = 17
        '
        'PanelControl29
        '
        Me.PanelControl29.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl29.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl29.Appearance.Options.UseBackColor = True
        Me.PanelControl29.Appearance.Options.UseTextOptions = True
        Me.PanelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl29.Controls.Add(Me.txt와인잔)
        Me.PanelControl29.Location = New System.Drawing.Point(138, 138)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl29.TabIndex = 23
        '
        'txt와인잔
        '
        Me.txt와인잔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt와인잔.Location = New System.Drawing.Point(2, 2)
        Me.txt와인잔.Name = "txt와인잔"
        Me.txt와인잔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt와인잔.Properties.Appearance.Options.UseFont = True
        Me.txt와인잔.Properties.AutoHeight = False
        Me.txt와인잔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt와인잔.Size = New System.Drawing.Size(136, 24)
        Me.txt와인잔.TabIndex = 20
        '
        'PanelControl28
        '
        Me.PanelControl28.Appearance.Options.UseTextOptions = True
        Me.PanelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl28.Controls.Add(Me.LabelControl27)
        Me.PanelControl28.Location = New System.Drawing.Point(0, 138)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl28.TabIndex = 20
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl27.Appearance.Options.UseBackColor = True
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl27.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(136, 24)
        Me.LabelControl27.TabIndex = 0
        Me.LabelControl27.Text = "와인"
        '
        'PanelControl19
        '
        Me.PanelControl19.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl19.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl19.Appearance.Options.UseBackColor = True
        Me.PanelControl19.Appearance.Options.UseTextOptions = True
        Me.PanelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl19.Controls.Add(Me.txt막걸리잔)
        Me.PanelControl19.Location = New System.Drawing.Point(138, 111)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl19.TabIndex = 18
        '
        'txt막걸리잔
        '
        Me.txt막걸리잔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt막걸리잔.Location = New System.Drawing.Point(2, 2)
        Me.txt막걸리잔.Name = "txt막걸리잔"
        Me.txt막걸리잔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt막걸리잔.Properties.Appearance.Options.UseFont = True
        Me.txt막걸리잔.Properties.AutoHeight = False
        Me.txt막걸리잔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt막걸리잔.Size = New System.Drawing.Size(136, 24)
        Me.txt막걸리잔.TabIndex = 16
        '
        'PanelControl20
        '
        Me.PanelControl20.Appearance.Options.UseTextOptions = True
        Me.PanelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl20.Controls.Add(Me.LabelControl26)
        Me.PanelControl20.Location = New System.Drawing.Point(0, 111)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl20.TabIndex = 20
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl26.Appearance.Options.UseBackColor = True
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl26.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl26.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl26.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(136, 24)
        Me.LabelControl26.TabIndex = 0
        Me.LabelControl26.Text = "막걸리"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseTextOptions = True
        Me.PanelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl1.Controls.Add(Me.txt양주CC)
        Me.PanelControl1.Location = New System.Drawing.Point(555, 84)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl1.TabIndex = 17
        '
        'txt양주CC
        '
        Me.txt양주CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt양주CC.Location = New System.Drawing.Point(2, 2)
        Me.txt양주CC.Name = "txt양주CC"
        Me.txt양주CC.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt양주CC.Properties.Appearance.Options.UseFont = True
        Me.txt양주CC.Properties.AutoHeight = False
        Me.txt양주CC.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt양주CC.Size = New System.Drawing.Size(136, 24)
        Me.txt양주CC.TabIndex = 15
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl9.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.Appearance.Options.UseTextOptions = True
        Me.PanelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl9.Controls.Add(Me.txt양주캔)
        Me.PanelControl9.Location = New System.Drawing.Point(416, 84)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl9.TabIndex = 16
        '
        'txt양주캔
        '
        Me.txt양주캔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt양주캔.Location = New System.Drawing.Point(2, 2)
        Me.txt양주캔.Name = "txt양주캔"
        Me.txt양주캔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt양주캔.Properties.Appearance.Options.UseFont = True
        Me.txt양주캔.Properties.AutoHeight = False
        Me.txt양주캔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt양주캔.Size = New System.Drawing.Size(136, 24)
        Me.txt양주캔.TabIndex = 14
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl10.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.Appearance.Options.UseTextOptions = True
        Me.PanelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl10.Controls.Add(Me.txt양주병)
        Me.PanelControl10.Location = New System.Drawing.Point(277, 84)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl10.TabIndex = 14
        '
        'txt양주병
        '
        Me.txt양주병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt양주병.Location = New System.Drawing.Point(2, 2)
        Me.txt양주병.Name = "txt양주병"
        Me.txt양주병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt양주병.Properties.Appearance.Options.UseFont = True
        Me.txt양주병.Properties.AutoHeight = False
        Me.txt양주병.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt양주병.Size = New System.Drawing.Size(136, 24)
        Me.txt양주병.TabIndex = 13
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl11.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl11.Appearance.Options.UseBackColor = True
        Me.PanelControl11.Appearance.Options.UseTextOptions = True
        Me.PanelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl11.Controls.Add(Me.txt양주잔)
        Me.PanelControl11.Location = New System.Drawing.Point(138, 84)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl11.TabIndex = 13
        '
        'txt양주잔
        '
        Me.txt양주잔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt양주잔.Location = New System.Drawing.Point(2, 2)
        Me.txt양주잔.Name = "txt양주잔"
        Me.txt양주잔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt양주잔.Properties.Appearance.Options.UseFont = True
        Me.txt양주잔.Properties.AutoHeight = False
        Me.txt양주잔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt양주잔.Size = New System.Drawing.Size(136, 24)
        Me.txt양주잔.TabIndex = 12
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.Options.UseTextOptions = True
        Me.PanelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl15.Controls.Add(Me.LabelControl21)
        Me.PanelControl15.Location = New System.Drawing.Point(0, 84)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl15.TabIndex = 15
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl21.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(136, 24)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "양주"
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl21.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.Appearance.Options.UseTextOptions = True
        Me.PanelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl21.Controls.Add(Me.txt맥주CC)
        Me.PanelControl21.Location = New System.Drawing.Point(555, 57)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl21.TabIndex = 12
        '
        'txt맥주CC
        '
        Me.txt맥주CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt맥주CC.Location = New System.Drawing.Point(2, 2)
        Me.txt맥주CC.Name = "txt맥주CC"
        Me.txt맥주CC.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt맥주CC.Properties.Appearance.Options.UseFont = True
        Me.txt맥주CC.Properties.AutoHeight = False
        Me.txt맥주CC.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt맥주CC.Size = New System.Drawing.Size(136, 24)
        Me.txt맥주CC.TabIndex = 11
        '
        'PanelControl22
        '
        Me.PanelControl22.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl22.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl22.Appearance.Options.UseBackColor = True
        Me.PanelControl22.Appearance.Options.UseTextOptions = True
        Me.PanelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl22.Controls.Add(Me.txt맥주캔)
        Me.PanelControl22.Location = New System.Drawing.Point(416, 57)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl22.TabIndex = 11
        '
        'txt맥주캔
        '
        Me.txt맥주캔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt맥주캔.Location = New System.Drawing.Point(2, 2)
        Me.txt맥주캔.Name = "txt맥주캔"
        Me.txt맥주캔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt맥주캔.Properties.Appearance.Options.UseFont = True
        Me.txt맥주캔.Properties.AutoHeight = False
        Me.txt맥주캔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt맥주캔.Size = New System.Drawing.Size(136, 24)
        Me.txt맥주캔.TabIndex = 10
        '
        'PanelControl26
        '
        Me.PanelControl26.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl26.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl26.Appearance.Options.UseBackColor = True
        Me.PanelControl26.Appearance.Options.UseTextOptions = True
        Me.PanelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl26.Controls.Add(Me.txt맥주병)
        Me.PanelControl26.Location = New System.Drawing.Point(277, 57)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl26.TabIndex = 10
        '
        'txt맥주병
        '
        Me.txt맥주병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt맥주병.Location = New System.Drawing.Point(2, 2)
        Me.txt맥주병.Name = "txt맥주병"
        Me.txt맥주병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt맥주병.Properties.Appearance.Options.UseFont = True
        Me.txt맥주병.Properties.AutoHeight = False
        Me.txt맥주병.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt맥주병.Size = New System.Drawing.Size(136, 24)
        Me.txt맥주병.TabIndex = 9
        '
        'PanelControl24
        '
        Me.PanelControl24.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl24.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl24.Appearance.Options.UseBackColor = True
        Me.PanelControl24.Appearance.Options.UseTextOptions = True
        Me.PanelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl24.Controls.Add(Me.txt맥주잔)
        Me.PanelControl24.Location = New System.Drawing.Point(138, 57)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl24.TabIndex = 9
        '
        'txt맥주잔
        '
        Me.txt맥주잔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt맥주잔.Location = New System.Drawing.Point(2, 2)
        Me.txt맥주잔.Name = "txt맥주잔"
        Me.txt맥주잔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt맥주잔.Properties.Appearance.Options.UseFont = True
        Me.txt맥주잔.Properties.AutoHeight = False
        Me.txt맥주잔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt맥주잔.Size = New System.Drawing.Size(136, 24)
        Me.txt맥주잔.TabIndex = 8
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl14.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl14.Appearance.Options.UseBackColor = True
        Me.PanelControl14.Appearance.Options.UseTextOptions = True
        Me.PanelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl14.Controls.Add(Me.txt소주CC)
        Me.PanelControl14.Location = New System.Drawing.Point(555, 29)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl14.TabIndex = 8
        '
        'txt소주CC
        '
        Me.txt소주CC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt소주CC.Location = New System.Drawing.Point(2, 2)
        Me.txt소주CC.Name = "txt소주CC"
        Me.txt소주CC.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt소주CC.Properties.Appearance.Options.UseFont = True
        Me.txt소주CC.Properties.AutoHeight = False
        Me.txt소주CC.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt소주CC.Size = New System.Drawing.Size(136, 25)
        Me.txt소주CC.TabIndex = 7
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl13.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.Appearance.Options.UseTextOptions = True
        Me.PanelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl13.Controls.Add(Me.txt소주캔)
        Me.PanelControl13.Location = New System.Drawing.Point(416, 29)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl13.TabIndex = 7
        '
        'txt소주캔
        '
        Me.txt소주캔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt소주캔.Location = New System.Drawing.Point(2, 2)
        Me.txt소주캔.Name = "txt소주캔"
        Me.txt소주캔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt소주캔.Properties.Appearance.Options.UseFont = True
        Me.txt소주캔.Properties.AutoHeight = False
        Me.txt소주캔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt소주캔.Size = New System.Drawing.Size(136, 25)
        Me.txt소주캔.TabIndex = 6
        '
        'PanelControl25
        '
        Me.PanelControl25.Appearance.Options.UseTextOptions = True
        Me.PanelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl25.Controls.Add(Me.LabelControl10)
        Me.PanelControl25.Location = New System.Drawing.Point(0, 57)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(140, 28)
        Me.PanelControl25.TabIndex = 10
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
        Me.LabelControl10.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(136, 24)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "맥주"
        '
        'PanelControl12
        '
        Me.PanelControl12.Appearance.Options.UseTextOptions = True
        Me.PanelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl12.Controls.Add(Me.LabelControl5)
        Me.PanelControl12.Location = New System.Drawing.Point(555, 1)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl12.TabIndex = 5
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
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "CC"
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl23.Appearance.BackColor2 = System.Drawing.Color.White
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.Appearance.Options.UseTextOptions = True
        Me.PanelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl23.Controls.Add(Me.txt소주병)
        Me.PanelControl23.Location = New System.Drawing.Point(277, 29)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl23.TabIndex = 6
        '
        'txt소주병
        '
        Me.txt소주병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt소주병.Location = New System.Drawing.Point(2, 2)
        Me.txt소주병.Name = "txt소주병"
        Me.txt소주병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt소주병.Properties.Appearance.Options.UseFont = True
        Me.txt소주병.Properties.AutoHeight = False
        Me.txt소주병.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt소주병.Size = New System.Drawing.Size(136, 25)
        Me.txt소주병.TabIndex = 5
        '
        'PanelControl27
        '
        Me.PanelControl27.Appearance.Options.UseTextOptions = True
        Me.PanelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl27.Controls.Add(Me.LabelControl4)
        Me.PanelControl27.Location = New System.Drawing.Point(416, 1)
        Me.PanelControl27.Name = "PanelControl27"
        Me.PanelControl27.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl27.TabIndex = 4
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
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "캔"
        '
        'PanelControl34
        '
        Me.PanelControl34.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl34.Appearance.BackColor2 = System.Drawing.SystemColors.Window
        Me.PanelControl34.Appearance.Options.UseBackColor = True
        Me.PanelControl34.Appearance.Options.UseTextOptions = True
        Me.PanelControl34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl34.Controls.Add(Me.txt소주잔)
        Me.PanelControl34.Location = New System.Drawing.Point(138, 29)
        Me.PanelControl34.Name = "PanelControl34"
        Me.PanelControl34.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl34.TabIndex = 5
        '
        'txt소주잔
        '
        Me.txt소주잔.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt소주잔.Location = New System.Drawing.Point(2, 2)
        Me.txt소주잔.Name = "txt소주잔"
        Me.txt소주잔.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txt소주잔.Properties.Appearance.Options.UseFont = True
        Me.txt소주잔.Properties.AutoHeight = False
        Me.txt소주잔.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txt소주잔.Size = New System.Drawing.Size(136, 25)
        Me.txt소주잔.TabIndex = 4
        '
        'PanelControl35
        '
        Me.PanelControl35.Appearance.Options.UseTextOptions = True
        Me.PanelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl35.Controls.Add(Me.LabelControl3)
        Me.PanelControl35.Location = New System.Drawing.Point(277, 1)
        Me.PanelControl35.Name = "PanelControl35"
        Me.PanelControl35.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl35.TabIndex = 3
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
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "병"
        '
        'PanelControl36
        '
        Me.PanelControl36.Appearance.Options.UseTextOptions = True
        Me.PanelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl36.Controls.Add(Me.LabelControl9)
        Me.PanelControl36.Location = New System.Drawing.Point(0, 29)
        Me.PanelControl36.Name = "PanelControl36"
        Me.PanelControl36.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl36.TabIndex = 1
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
        Me.LabelControl9.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "소주"
        '
        'PanelControl37
        '
        Me.PanelControl37.Appearance.Options.UseTextOptions = True
        Me.PanelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl37.Controls.Add(Me.LabelControl2)
        Me.PanelControl37.Location = New System.Drawing.Point(138, 1)
        Me.PanelControl37.Name = "PanelControl37"
        Me.PanelControl37.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl37.TabIndex = 2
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
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "잔"
        '
        'PanelControl38
        '
        Me.PanelControl38.Appearance.Options.UseTextOptions = True
        Me.PanelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl38.Controls.Add(Me.LabelControl12)
        Me.PanelControl38.Location = New System.Drawing.Point(0, 1)
        Me.PanelControl38.Name = "PanelControl38"
        Me.PanelControl38.Size = New System.Drawing.Size(140, 29)
        Me.PanelControl38.TabIndex = 1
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
        Me.LabelControl12.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(136, 25)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "술종류"
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.HotTrack
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(694, 1)
        Me.lbTop.TabIndex = 23
        '
        'Tool음주량
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbTop)
        Me.Controls.Add(Me.pnl7)
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Tool음주량"
        Me.Size = New System.Drawing.Size(694, 167)
        CType(Me.pnl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl7.ResumeLayout(False)
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl32.ResumeLayout(False)
        CType(Me.txt와인CC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.txt막걸리CC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl31.ResumeLayout(False)
        CType(Me.txt와인캔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.txt막걸리캔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl30.ResumeLayout(False)
        CType(Me.txt와인병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.txt막걸리병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.txt와인잔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.txt막걸리잔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txt양주CC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.txt양주캔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.txt양주병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.txt양주잔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.txt맥주CC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.txt맥주캔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.txt맥주병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.txt맥주잔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.txt소주CC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.txt소주캔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.txt소주병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl34.ResumeLayout(False)
        CType(Me.txt소주잔.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl35.ResumeLayout(False)
        CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl36.ResumeLayout(False)
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl37.ResumeLayout(False)
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl38.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt와인CC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt막걸리CC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl31 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt와인캔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt막걸리캔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt와인병 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt막걸리병 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt와인잔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt막걸리잔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt양주CC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt양주캔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt양주병 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt양주잔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt맥주CC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt맥주캔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt맥주병 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt맥주잔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt소주CC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt소주캔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt소주병 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt소주잔 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl36 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl37 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl38 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
End Class
