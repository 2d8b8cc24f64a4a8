<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub질환력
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

    '참고: 아래 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grp질환력 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lb2 = New DevExpress.XtraEditors.LabelControl()
        Me.lb1 = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료7 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료6 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료5 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료4 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료3 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.chk약물치료2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단7 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl28 = New DevExpress.XtraEditors.PanelControl()
        Me.chk기타 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl29 = New DevExpress.XtraEditors.PanelControl()
        Me.chk당뇨병 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl30 = New DevExpress.XtraEditors.PanelControl()
        Me.chk고혈압 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl31 = New DevExpress.XtraEditors.PanelControl()
        Me.chk심근경색 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl32 = New DevExpress.XtraEditors.PanelControl()
        Me.chk뇌졸중 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl33 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단6 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단5 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단4 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단3 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.chk진단1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grp질환력, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp질환력.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.chk약물치료7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.chk약물치료1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.chk약물치료6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.chk약물치료5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.chk약물치료4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.chk약물치료3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.chk약물치료2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.chk진단7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl28.SuspendLayout()
        CType(Me.chk기타.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl29.SuspendLayout()
        CType(Me.chk당뇨병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl30.SuspendLayout()
        CType(Me.chk고혈압.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl31.SuspendLayout()
        CType(Me.chk심근경색.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl32.SuspendLayout()
        CType(Me.chk뇌졸중.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl33.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.chk진단6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.chk진단5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.chk진단4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.chk진단3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.chk진단2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.chk진단1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp질환력
        '
        Me.grp질환력.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp질환력.Appearance.Options.UseBackColor = True
        Me.grp질환력.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp질환력.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp질환력.AppearanceCaption.Options.UseFont = True
        Me.grp질환력.AppearanceCaption.Options.UseForeColor = True
        Me.grp질환력.Controls.Add(Me.PanelControl1)
        Me.grp질환력.Cursor = System.Windows.Forms.Cursors.Default
        Me.grp질환력.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp질환력.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp질환력.Location = New System.Drawing.Point(0, 3)
        Me.grp질환력.Name = "grp질환력"
        Me.grp질환력.Size = New System.Drawing.Size(813, 256)
        Me.grp질환력.TabIndex = 0
        Me.grp질환력.Text = "질환력(과거력, 가족력)관련문항"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.lb2)
        Me.PanelControl1.Controls.Add(Me.lb1)
        Me.PanelControl1.Controls.Add(Me.ToolItems3)
        Me.PanelControl1.Controls.Add(Me.PanelControl18)
        Me.PanelControl1.Controls.Add(Me.PanelControl24)
        Me.PanelControl1.Controls.Add(Me.PanelControl19)
        Me.PanelControl1.Controls.Add(Me.PanelControl20)
        Me.PanelControl1.Controls.Add(Me.PanelControl21)
        Me.PanelControl1.Controls.Add(Me.PanelControl22)
        Me.PanelControl1.Controls.Add(Me.PanelControl26)
        Me.PanelControl1.Controls.Add(Me.PanelControl23)
        Me.PanelControl1.Controls.Add(Me.PanelControl17)
        Me.PanelControl1.Controls.Add(Me.PanelControl9)
        Me.PanelControl1.Controls.Add(Me.PanelControl28)
        Me.PanelControl1.Controls.Add(Me.PanelControl29)
        Me.PanelControl1.Controls.Add(Me.PanelControl30)
        Me.PanelControl1.Controls.Add(Me.PanelControl31)
        Me.PanelControl1.Controls.Add(Me.PanelControl32)
        Me.PanelControl1.Controls.Add(Me.PanelControl33)
        Me.PanelControl1.Controls.Add(Me.PanelControl16)
        Me.PanelControl1.Controls.Add(Me.PanelControl15)
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.PanelControl14)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Controls.Add(Me.PanelControl13)
        Me.PanelControl1.Controls.Add(Me.PanelControl25)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl12)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl11)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.PanelControl10)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(809, 231)
        Me.PanelControl1.TabIndex = 0
        '
        'lb2
        '
        Me.lb2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lb2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb2.Appearance.Options.UseBackColor = True
        Me.lb2.Appearance.Options.UseFont = True
        Me.lb2.Appearance.Options.UseForeColor = True
        Me.lb2.Appearance.Options.UseTextOptions = True
        Me.lb2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lb2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb2.Location = New System.Drawing.Point(8, 123)
        Me.lb2.Name = "lb2"
        Me.lb2.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb2.Size = New System.Drawing.Size(572, 23)
        Me.lb2.TabIndex = 30
        Me.lb2.Text = "2. 부모, 형제, 자매 중에 다음 질환을 앓았거나 사망한 경우?"
        '
        'lb1
        '
        Me.lb1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lb1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb1.Appearance.Options.UseBackColor = True
        Me.lb1.Appearance.Options.UseFont = True
        Me.lb1.Appearance.Options.UseForeColor = True
        Me.lb1.Appearance.Options.UseTextOptions = True
        Me.lb1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lb1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb1.Location = New System.Drawing.Point(5, 1)
        Me.lb1.Name = "lb1"
        Me.lb1.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb1.Size = New System.Drawing.Size(572, 23)
        Me.lb1.TabIndex = 29
        Me.lb1.Text = "1. 다음과 같은 질병으로 진단을 받았거나, 현재 약물 치료 중이십니까?"
        '
        'ToolItems3
        '
        Me.ToolItems3.AllEnabled = True
        Me.ToolItems3.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3.Appearance.Options.UseForeColor = True
        Me.ToolItems3.CmbEnabled = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3.CustomSize = New System.Drawing.Size(498, 23)
        Me.ToolItems3.LbText = "3. B형간염 바이러스 보유자?"
        Me.ToolItems3.Location = New System.Drawing.Point(5, 186)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(668, 36)
        Me.ToolItems3.TabIndex = 20
        Me.ToolItems3.TextEnabled = True
        Me.ToolItems3.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3.TextVaule = ""
        Me.ToolItems3.TextVisible = False
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl18
        '
        Me.PanelControl18.Appearance.Options.UseTextOptions = True
        Me.PanelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl18.Controls.Add(Me.chk약물치료7)
        Me.PanelControl18.Location = New System.Drawing.Point(617, 89)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl18.TabIndex = 14
        '
        'chk약물치료7
        '
        Me.chk약물치료7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료7.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료7.Name = "chk약물치료7"
        Me.chk약물치료7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료7.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료7.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료7.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료7.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료7.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료7.Properties.Caption = "7"
        Me.chk약물치료7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료7.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료7.TabIndex = 14
        '
        'PanelControl24
        '
        Me.PanelControl24.Appearance.Options.UseTextOptions = True
        Me.PanelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl24.Controls.Add(Me.chk약물치료1)
        Me.PanelControl24.Location = New System.Drawing.Point(125, 89)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl24.TabIndex = 8
        '
        'chk약물치료1
        '
        Me.chk약물치료1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료1.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료1.Name = "chk약물치료1"
        Me.chk약물치료1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료1.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료1.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료1.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료1.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료1.Properties.Caption = "1"
        Me.chk약물치료1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료1.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료1.TabIndex = 8
        '
        'PanelControl19
        '
        Me.PanelControl19.Appearance.Options.UseTextOptions = True
        Me.PanelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl19.Controls.Add(Me.chk약물치료6)
        Me.PanelControl19.Location = New System.Drawing.Point(535, 89)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl19.TabIndex = 13
        '
        'chk약물치료6
        '
        Me.chk약물치료6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료6.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료6.Name = "chk약물치료6"
        Me.chk약물치료6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료6.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료6.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료6.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료6.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료6.Properties.Caption = "6"
        Me.chk약물치료6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료6.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료6.TabIndex = 13
        '
        'PanelControl20
        '
        Me.PanelControl20.Appearance.Options.UseTextOptions = True
        Me.PanelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl20.Controls.Add(Me.chk약물치료5)
        Me.PanelControl20.Location = New System.Drawing.Point(453, 89)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl20.TabIndex = 12
        '
        'chk약물치료5
        '
        Me.chk약물치료5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료5.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료5.Name = "chk약물치료5"
        Me.chk약물치료5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료5.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료5.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료5.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료5.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료5.Properties.Caption = "5"
        Me.chk약물치료5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료5.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료5.TabIndex = 12
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.Options.UseTextOptions = True
        Me.PanelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl21.Controls.Add(Me.chk약물치료4)
        Me.PanelControl21.Location = New System.Drawing.Point(371, 89)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl21.TabIndex = 11
        '
        'chk약물치료4
        '
        Me.chk약물치료4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료4.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료4.Name = "chk약물치료4"
        Me.chk약물치료4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료4.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료4.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료4.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료4.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료4.Properties.Caption = "4"
        Me.chk약물치료4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료4.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료4.TabIndex = 11
        '
        'PanelControl22
        '
        Me.PanelControl22.Appearance.Options.UseTextOptions = True
        Me.PanelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl22.Controls.Add(Me.chk약물치료3)
        Me.PanelControl22.Location = New System.Drawing.Point(289, 89)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl22.TabIndex = 10
        '
        'chk약물치료3
        '
        Me.chk약물치료3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료3.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료3.Name = "chk약물치료3"
        Me.chk약물치료3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료3.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료3.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료3.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료3.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료3.Properties.Caption = "3"
        Me.chk약물치료3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료3.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료3.TabIndex = 10
        '
        'PanelControl26
        '
        Me.PanelControl26.Appearance.Options.UseTextOptions = True
        Me.PanelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl26.Controls.Add(Me.chk약물치료2)
        Me.PanelControl26.Location = New System.Drawing.Point(207, 89)
        Me.PanelControl26.Name = "PanelControl26"
        Me.PanelControl26.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl26.TabIndex = 9
        '
        'chk약물치료2
        '
        Me.chk약물치료2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk약물치료2.Location = New System.Drawing.Point(2, 2)
        Me.chk약물치료2.Name = "chk약물치료2"
        Me.chk약물치료2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk약물치료2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk약물치료2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk약물치료2.Properties.Appearance.Options.UseBackColor = True
        Me.chk약물치료2.Properties.Appearance.Options.UseFont = True
        Me.chk약물치료2.Properties.Appearance.Options.UseForeColor = True
        Me.chk약물치료2.Properties.Appearance.Options.UseTextOptions = True
        Me.chk약물치료2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk약물치료2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk약물치료2.Properties.Caption = "2"
        Me.chk약물치료2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk약물치료2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk약물치료2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk약물치료2.Size = New System.Drawing.Size(78, 28)
        Me.chk약물치료2.TabIndex = 9
        '
        'PanelControl23
        '
        Me.PanelControl23.Appearance.Options.UseTextOptions = True
        Me.PanelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl23.Location = New System.Drawing.Point(207, 89)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl23.TabIndex = 9
        '
        'PanelControl17
        '
        Me.PanelControl17.Appearance.Options.UseTextOptions = True
        Me.PanelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl17.Controls.Add(Me.chk진단7)
        Me.PanelControl17.Location = New System.Drawing.Point(617, 57)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl17.TabIndex = 7
        '
        'chk진단7
        '
        Me.chk진단7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단7.Location = New System.Drawing.Point(2, 2)
        Me.chk진단7.Name = "chk진단7"
        Me.chk진단7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단7.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단7.Properties.Appearance.Options.UseFont = True
        Me.chk진단7.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단7.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단7.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단7.Properties.Caption = "7"
        Me.chk진단7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단7.Size = New System.Drawing.Size(78, 28)
        Me.chk진단7.TabIndex = 7
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.Options.UseTextOptions = True
        Me.PanelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl9.Controls.Add(Me.LabelControl8)
        Me.PanelControl9.Location = New System.Drawing.Point(617, 26)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl9.TabIndex = 8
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
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "기타" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(암포함)"
        '
        'PanelControl28
        '
        Me.PanelControl28.Appearance.Options.UseTextOptions = True
        Me.PanelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl28.Controls.Add(Me.chk기타)
        Me.PanelControl28.Location = New System.Drawing.Point(582, 147)
        Me.PanelControl28.Name = "PanelControl28"
        Me.PanelControl28.Size = New System.Drawing.Size(117, 37)
        Me.PanelControl28.TabIndex = 19
        '
        'chk기타
        '
        Me.chk기타.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk기타.Location = New System.Drawing.Point(2, 2)
        Me.chk기타.Name = "chk기타"
        Me.chk기타.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk기타.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk기타.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk기타.Properties.Appearance.Options.UseBackColor = True
        Me.chk기타.Properties.Appearance.Options.UseFont = True
        Me.chk기타.Properties.Appearance.Options.UseForeColor = True
        Me.chk기타.Properties.Appearance.Options.UseTextOptions = True
        Me.chk기타.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk기타.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk기타.Properties.Caption = "기타(암포함)"
        Me.chk기타.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk기타.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk기타.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk기타.Size = New System.Drawing.Size(113, 33)
        Me.chk기타.TabIndex = 19
        '
        'PanelControl29
        '
        Me.PanelControl29.Appearance.Options.UseTextOptions = True
        Me.PanelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl29.Controls.Add(Me.chk당뇨병)
        Me.PanelControl29.Location = New System.Drawing.Point(496, 147)
        Me.PanelControl29.Name = "PanelControl29"
        Me.PanelControl29.Size = New System.Drawing.Size(86, 37)
        Me.PanelControl29.TabIndex = 18
        '
        'chk당뇨병
        '
        Me.chk당뇨병.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk당뇨병.Location = New System.Drawing.Point(2, 2)
        Me.chk당뇨병.Name = "chk당뇨병"
        Me.chk당뇨병.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk당뇨병.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk당뇨병.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk당뇨병.Properties.Appearance.Options.UseBackColor = True
        Me.chk당뇨병.Properties.Appearance.Options.UseFont = True
        Me.chk당뇨병.Properties.Appearance.Options.UseForeColor = True
        Me.chk당뇨병.Properties.Appearance.Options.UseTextOptions = True
        Me.chk당뇨병.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk당뇨병.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk당뇨병.Properties.Caption = "당뇨병"
        Me.chk당뇨병.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk당뇨병.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk당뇨병.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk당뇨병.Size = New System.Drawing.Size(82, 33)
        Me.chk당뇨병.TabIndex = 18
        '
        'PanelControl30
        '
        Me.PanelControl30.Appearance.Options.UseTextOptions = True
        Me.PanelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl30.Controls.Add(Me.chk고혈압)
        Me.PanelControl30.Location = New System.Drawing.Point(397, 147)
        Me.PanelControl30.Name = "PanelControl30"
        Me.PanelControl30.Size = New System.Drawing.Size(99, 37)
        Me.PanelControl30.TabIndex = 17
        '
        'chk고혈압
        '
        Me.chk고혈압.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk고혈압.Location = New System.Drawing.Point(2, 2)
        Me.chk고혈압.Name = "chk고혈압"
        Me.chk고혈압.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk고혈압.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk고혈압.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk고혈압.Properties.Appearance.Options.UseBackColor = True
        Me.chk고혈압.Properties.Appearance.Options.UseFont = True
        Me.chk고혈압.Properties.Appearance.Options.UseForeColor = True
        Me.chk고혈압.Properties.Appearance.Options.UseTextOptions = True
        Me.chk고혈압.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk고혈압.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk고혈압.Properties.Caption = "고혈압"
        Me.chk고혈압.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk고혈압.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk고혈압.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk고혈압.Size = New System.Drawing.Size(95, 33)
        Me.chk고혈압.TabIndex = 17
        '
        'PanelControl31
        '
        Me.PanelControl31.Appearance.Options.UseTextOptions = True
        Me.PanelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl31.Controls.Add(Me.chk심근경색)
        Me.PanelControl31.Location = New System.Drawing.Point(250, 147)
        Me.PanelControl31.Name = "PanelControl31"
        Me.PanelControl31.Size = New System.Drawing.Size(147, 37)
        Me.PanelControl31.TabIndex = 16
        '
        'chk심근경색
        '
        Me.chk심근경색.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk심근경색.Location = New System.Drawing.Point(2, 2)
        Me.chk심근경색.Name = "chk심근경색"
        Me.chk심근경색.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk심근경색.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk심근경색.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk심근경색.Properties.Appearance.Options.UseBackColor = True
        Me.chk심근경색.Properties.Appearance.Options.UseFont = True
        Me.chk심근경색.Properties.Appearance.Options.UseForeColor = True
        Me.chk심근경색.Properties.Appearance.Options.UseTextOptions = True
        Me.chk심근경색.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk심근경색.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk심근경색.Properties.Caption = "심근경색/협심증"
        Me.chk심근경색.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk심근경색.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk심근경색.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk심근경색.Size = New System.Drawing.Size(143, 33)
        Me.chk심근경색.TabIndex = 16
        '
        'PanelControl32
        '
        Me.PanelControl32.Appearance.Options.UseTextOptions = True
        Me.PanelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl32.Controls.Add(Me.chk뇌졸중)
        Me.PanelControl32.Location = New System.Drawing.Point(125, 147)
        Me.PanelControl32.Name = "PanelControl32"
        Me.PanelControl32.Size = New System.Drawing.Size(125, 37)
        Me.PanelControl32.TabIndex = 15
        '
        'chk뇌졸중
        '
        Me.chk뇌졸중.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk뇌졸중.Location = New System.Drawing.Point(2, 2)
        Me.chk뇌졸중.Name = "chk뇌졸중"
        Me.chk뇌졸중.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk뇌졸중.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk뇌졸중.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk뇌졸중.Properties.Appearance.Options.UseBackColor = True
        Me.chk뇌졸중.Properties.Appearance.Options.UseFont = True
        Me.chk뇌졸중.Properties.Appearance.Options.UseForeColor = True
        Me.chk뇌졸중.Properties.Appearance.Options.UseTextOptions = True
        Me.chk뇌졸중.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk뇌졸중.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk뇌졸중.Properties.Caption = "뇌졸중(중풍)"
        Me.chk뇌졸중.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk뇌졸중.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk뇌졸중.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk뇌졸중.Size = New System.Drawing.Size(121, 33)
        Me.chk뇌졸중.TabIndex = 15
        '
        'PanelControl33
        '
        Me.PanelControl33.Appearance.Options.UseTextOptions = True
        Me.PanelControl33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl33.Controls.Add(Me.LabelControl11)
        Me.PanelControl33.Location = New System.Drawing.Point(43, 147)
        Me.PanelControl33.Name = "PanelControl33"
        Me.PanelControl33.Size = New System.Drawing.Size(82, 37)
        Me.PanelControl33.TabIndex = 18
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
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(78, 33)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "있음"
        '
        'PanelControl16
        '
        Me.PanelControl16.Appearance.Options.UseTextOptions = True
        Me.PanelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl16.Controls.Add(Me.chk진단6)
        Me.PanelControl16.Location = New System.Drawing.Point(535, 57)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl16.TabIndex = 6
        '
        'chk진단6
        '
        Me.chk진단6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단6.Location = New System.Drawing.Point(2, 2)
        Me.chk진단6.Name = "chk진단6"
        Me.chk진단6.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단6.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단6.Properties.Appearance.Options.UseFont = True
        Me.chk진단6.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단6.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단6.Properties.Caption = "6"
        Me.chk진단6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단6.Size = New System.Drawing.Size(78, 28)
        Me.chk진단6.TabIndex = 6
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.Options.UseTextOptions = True
        Me.PanelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl15.Controls.Add(Me.chk진단5)
        Me.PanelControl15.Location = New System.Drawing.Point(453, 57)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl15.TabIndex = 5
        '
        'chk진단5
        '
        Me.chk진단5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단5.Location = New System.Drawing.Point(2, 2)
        Me.chk진단5.Name = "chk진단5"
        Me.chk진단5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단5.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단5.Properties.Appearance.Options.UseFont = True
        Me.chk진단5.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단5.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단5.Properties.Caption = "5"
        Me.chk진단5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단5.Size = New System.Drawing.Size(78, 28)
        Me.chk진단5.TabIndex = 5
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.Options.UseTextOptions = True
        Me.PanelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl8.Controls.Add(Me.LabelControl7)
        Me.PanelControl8.Location = New System.Drawing.Point(535, 26)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl8.TabIndex = 7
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
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "폐결핵"
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.Options.UseTextOptions = True
        Me.PanelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl14.Controls.Add(Me.chk진단4)
        Me.PanelControl14.Location = New System.Drawing.Point(371, 57)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl14.TabIndex = 4
        '
        'chk진단4
        '
        Me.chk진단4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단4.Location = New System.Drawing.Point(2, 2)
        Me.chk진단4.Name = "chk진단4"
        Me.chk진단4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단4.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단4.Properties.Appearance.Options.UseFont = True
        Me.chk진단4.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단4.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단4.Properties.Caption = "4"
        Me.chk진단4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단4.Size = New System.Drawing.Size(78, 28)
        Me.chk진단4.TabIndex = 4
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.Options.UseTextOptions = True
        Me.PanelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl7.Controls.Add(Me.LabelControl6)
        Me.PanelControl7.Location = New System.Drawing.Point(453, 26)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl7.TabIndex = 6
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
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "이상" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "지질혈증"
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.Options.UseTextOptions = True
        Me.PanelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl13.Controls.Add(Me.chk진단3)
        Me.PanelControl13.Location = New System.Drawing.Point(289, 57)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl13.TabIndex = 3
        '
        'chk진단3
        '
        Me.chk진단3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단3.Location = New System.Drawing.Point(2, 2)
        Me.chk진단3.Name = "chk진단3"
        Me.chk진단3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단3.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단3.Properties.Appearance.Options.UseFont = True
        Me.chk진단3.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단3.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단3.Properties.Caption = "3"
        Me.chk진단3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단3.Size = New System.Drawing.Size(78, 28)
        Me.chk진단3.TabIndex = 3
        '
        'PanelControl25
        '
        Me.PanelControl25.Appearance.Options.UseTextOptions = True
        Me.PanelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl25.Controls.Add(Me.LabelControl10)
        Me.PanelControl25.Location = New System.Drawing.Point(43, 89)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(82, 32)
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
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "약물치료"
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl6.Controls.Add(Me.LabelControl5)
        Me.PanelControl6.Location = New System.Drawing.Point(371, 26)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl6.TabIndex = 5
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
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "당뇨병"
        '
        'PanelControl12
        '
        Me.PanelControl12.Appearance.Options.UseTextOptions = True
        Me.PanelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl12.Controls.Add(Me.chk진단2)
        Me.PanelControl12.Location = New System.Drawing.Point(207, 57)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl12.TabIndex = 2
        '
        'chk진단2
        '
        Me.chk진단2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단2.Location = New System.Drawing.Point(2, 2)
        Me.chk진단2.Name = "chk진단2"
        Me.chk진단2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단2.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단2.Properties.Appearance.Options.UseFont = True
        Me.chk진단2.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단2.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단2.Properties.Caption = "2"
        Me.chk진단2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단2.Size = New System.Drawing.Size(78, 28)
        Me.chk진단2.TabIndex = 2
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.Options.UseTextOptions = True
        Me.PanelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl5.Controls.Add(Me.LabelControl4)
        Me.PanelControl5.Location = New System.Drawing.Point(289, 26)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl5.TabIndex = 4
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
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "고혈압"
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.Options.UseTextOptions = True
        Me.PanelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl11.Controls.Add(Me.chk진단1)
        Me.PanelControl11.Location = New System.Drawing.Point(125, 57)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl11.TabIndex = 1
        '
        'chk진단1
        '
        Me.chk진단1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chk진단1.Location = New System.Drawing.Point(2, 2)
        Me.chk진단1.Name = "chk진단1"
        Me.chk진단1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.chk진단1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진단1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk진단1.Properties.Appearance.Options.UseBackColor = True
        Me.chk진단1.Properties.Appearance.Options.UseFont = True
        Me.chk진단1.Properties.Appearance.Options.UseForeColor = True
        Me.chk진단1.Properties.Appearance.Options.UseTextOptions = True
        Me.chk진단1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chk진단1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chk진단1.Properties.Caption = "1"
        Me.chk진단1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.chk진단1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk진단1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk진단1.Size = New System.Drawing.Size(78, 28)
        Me.chk진단1.TabIndex = 1
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.Options.UseTextOptions = True
        Me.PanelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Location = New System.Drawing.Point(207, 26)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl4.TabIndex = 3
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
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "심근경색" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "협심증"
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.Options.UseTextOptions = True
        Me.PanelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl10.Controls.Add(Me.LabelControl9)
        Me.PanelControl10.Location = New System.Drawing.Point(43, 57)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl10.TabIndex = 1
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
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl9.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "진단"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.Options.UseTextOptions = True
        Me.PanelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(125, 26)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl3.TabIndex = 2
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
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "뇌졸중" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(중풍)"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.Options.UseTextOptions = True
        Me.PanelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(43, 26)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(82, 32)
        Me.PanelControl2.TabIndex = 1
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 28)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "있음"
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(813, 3)
        Me.lbTop.TabIndex = 15
        '
        'sub질환력
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp질환력)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "sub질환력"
        Me.Size = New System.Drawing.Size(813, 259)
        CType(Me.grp질환력, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp질환력.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.chk약물치료7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.chk약물치료1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.chk약물치료6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.chk약물치료5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.chk약물치료4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.chk약물치료3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.chk약물치료2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.chk진단7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.chk기타.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.chk당뇨병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl30.ResumeLayout(False)
        CType(Me.chk고혈압.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl31.ResumeLayout(False)
        CType(Me.chk심근경색.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl32.ResumeLayout(False)
        CType(Me.chk뇌졸중.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl33.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.chk진단6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.chk진단5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.chk진단4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.chk진단3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.chk진단2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.chk진단1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp질환력 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl31 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl33 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk진단1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk약물치료3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk진단2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk기타 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk당뇨병 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk고혈압 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk심근경색 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk뇌졸중 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chk약물치료2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lb2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb1 As DevExpress.XtraEditors.LabelControl

End Class
