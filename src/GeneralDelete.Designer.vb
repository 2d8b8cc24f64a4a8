<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralDelete
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 데 사용되는 Dispose 메서드를 재정의합니다.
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chk비만 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk영양 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk운동 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk음주 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk흡연 = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chk비만처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk영양처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk운동처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk음주처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk흡연처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.chk일반문진표 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk일반추가 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk생활습관 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk생활습관처방전 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chk비만.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk영양.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk운동.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk음주.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk흡연.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chk비만처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk영양처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk운동처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk음주처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk흡연처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.chk일반문진표.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk일반추가.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk생활습관.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk생활습관처방전.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.StackPanel2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.lbunit)
        Me.PanelControl1.Controls.Add(Me.lbTop)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(452, 215)
        Me.PanelControl1.TabIndex = 128
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.chk비만)
        Me.GroupControl2.Controls.Add(Me.chk영양)
        Me.GroupControl2.Controls.Add(Me.chk운동)
        Me.GroupControl2.Controls.Add(Me.chk음주)
        Me.GroupControl2.Controls.Add(Me.chk흡연)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.UltraFlat
        Me.GroupControl2.Location = New System.Drawing.Point(7, 96)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(211, 113)
        Me.GroupControl2.TabIndex = 126
        Me.GroupControl2.Text = "생활습관"
        '
        'chk비만
        '
        Me.chk비만.Location = New System.Drawing.Point(108, 52)
        Me.chk비만.Name = "chk비만"
        Me.chk비만.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk비만.Properties.Appearance.Options.UseForeColor = True
        Me.chk비만.Properties.Caption = "비만"
        Me.chk비만.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk비만.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk비만.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk비만.Size = New System.Drawing.Size(80, 22)
        Me.chk비만.TabIndex = 9
        '
        'chk영양
        '
        Me.chk영양.Location = New System.Drawing.Point(108, 24)
        Me.chk영양.Name = "chk영양"
        Me.chk영양.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk영양.Properties.Appearance.Options.UseForeColor = True
        Me.chk영양.Properties.Caption = "영양"
        Me.chk영양.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk영양.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk영양.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk영양.Size = New System.Drawing.Size(80, 22)
        Me.chk영양.TabIndex = 8
        '
        'chk운동
        '
        Me.chk운동.Location = New System.Drawing.Point(12, 80)
        Me.chk운동.Name = "chk운동"
        Me.chk운동.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk운동.Properties.Appearance.Options.UseForeColor = True
        Me.chk운동.Properties.Caption = "운동"
        Me.chk운동.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk운동.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk운동.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk운동.Size = New System.Drawing.Size(77, 22)
        Me.chk운동.TabIndex = 7
        '
        'chk음주
        '
        Me.chk음주.Location = New System.Drawing.Point(12, 52)
        Me.chk음주.Name = "chk음주"
        Me.chk음주.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk음주.Properties.Appearance.Options.UseForeColor = True
        Me.chk음주.Properties.Caption = "음주"
        Me.chk음주.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk음주.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk음주.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk음주.Size = New System.Drawing.Size(77, 22)
        Me.chk음주.TabIndex = 6
        '
        'chk흡연
        '
        Me.chk흡연.Location = New System.Drawing.Point(12, 24)
        Me.chk흡연.Name = "chk흡연"
        Me.chk흡연.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk흡연.Properties.Appearance.Options.UseForeColor = True
        Me.chk흡연.Properties.Caption = "흡연"
        Me.chk흡연.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk흡연.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk흡연.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk흡연.Size = New System.Drawing.Size(77, 22)
        Me.chk흡연.TabIndex = 5
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chk비만처방전)
        Me.GroupControl1.Controls.Add(Me.chk영양처방전)
        Me.GroupControl1.Controls.Add(Me.chk운동처방전)
        Me.GroupControl1.Controls.Add(Me.chk음주처방전)
        Me.GroupControl1.Controls.Add(Me.chk흡연처방전)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.UltraFlat
        Me.GroupControl1.Location = New System.Drawing.Point(233, 96)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(211, 113)
        Me.GroupControl1.TabIndex = 126
        Me.GroupControl1.Text = "생활습관 처방전"
        '
        'chk비만처방전
        '
        Me.chk비만처방전.Location = New System.Drawing.Point(112, 52)
        Me.chk비만처방전.Name = "chk비만처방전"
        Me.chk비만처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk비만처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk비만처방전.Properties.Caption = "비만처방전"
        Me.chk비만처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk비만처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk비만처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk비만처방전.Size = New System.Drawing.Size(94, 22)
        Me.chk비만처방전.TabIndex = 14
        '
        'chk영양처방전
        '
        Me.chk영양처방전.Location = New System.Drawing.Point(112, 24)
        Me.chk영양처방전.Name = "chk영양처방전"
        Me.chk영양처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk영양처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk영양처방전.Properties.Caption = "영양처방전"
        Me.chk영양처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk영양처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk영양처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk영양처방전.Size = New System.Drawing.Size(94, 22)
        Me.chk영양처방전.TabIndex = 13
        '
        'chk운동처방전
        '
        Me.chk운동처방전.Location = New System.Drawing.Point(12, 80)
        Me.chk운동처방전.Name = "chk운동처방전"
        Me.chk운동처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk운동처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk운동처방전.Properties.Caption = "운동처방전"
        Me.chk운동처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk운동처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk운동처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk운동처방전.Size = New System.Drawing.Size(91, 22)
        Me.chk운동처방전.TabIndex = 12
        '
        'chk음주처방전
        '
        Me.chk음주처방전.Location = New System.Drawing.Point(12, 52)
        Me.chk음주처방전.Name = "chk음주처방전"
        Me.chk음주처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk음주처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk음주처방전.Properties.Caption = "음주처방전"
        Me.chk음주처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk음주처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk음주처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk음주처방전.Size = New System.Drawing.Size(91, 22)
        Me.chk음주처방전.TabIndex = 11
        '
        'chk흡연처방전
        '
        Me.chk흡연처방전.Location = New System.Drawing.Point(12, 24)
        Me.chk흡연처방전.Name = "chk흡연처방전"
        Me.chk흡연처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk흡연처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk흡연처방전.Properties.Caption = "흡연처방전"
        Me.chk흡연처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk흡연처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk흡연처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk흡연처방전.Size = New System.Drawing.Size(91, 22)
        Me.chk흡연처방전.TabIndex = 10
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Location = New System.Drawing.Point(17, 79)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(426, 13)
        Me.LabelControl2.TabIndex = 127
        Me.LabelControl2.Text = "※ 청구(반송된 경우는 제외) 및 지급이 완료된 자료는 삭제되지 않습니다."
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.chk일반문진표)
        Me.StackPanel2.Controls.Add(Me.chk일반추가)
        Me.StackPanel2.Controls.Add(Me.chk생활습관)
        Me.StackPanel2.Controls.Add(Me.chk생활습관처방전)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(2, 41)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(448, 41)
        Me.StackPanel2.TabIndex = 123
        '
        'chk일반문진표
        '
        Me.chk일반문진표.Location = New System.Drawing.Point(15, 9)
        Me.chk일반문진표.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.chk일반문진표.Name = "chk일반문진표"
        Me.chk일반문진표.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk일반문진표.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk일반문진표.Properties.Appearance.Options.UseFont = True
        Me.chk일반문진표.Properties.Appearance.Options.UseForeColor = True
        Me.chk일반문진표.Properties.Caption = "문진표"
        Me.chk일반문진표.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk일반문진표.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk일반문진표.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk일반문진표.Size = New System.Drawing.Size(79, 22)
        Me.chk일반문진표.TabIndex = 1
        '
        'chk일반추가
        '
        Me.chk일반추가.Location = New System.Drawing.Point(100, 9)
        Me.chk일반추가.Name = "chk일반추가"
        Me.chk일반추가.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk일반추가.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk일반추가.Properties.Appearance.Options.UseFont = True
        Me.chk일반추가.Properties.Appearance.Options.UseForeColor = True
        Me.chk일반추가.Properties.Caption = "일반/추가"
        Me.chk일반추가.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk일반추가.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk일반추가.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk일반추가.Size = New System.Drawing.Size(93, 22)
        Me.chk일반추가.TabIndex = 2
        '
        'chk생활습관
        '
        Me.chk생활습관.Location = New System.Drawing.Point(199, 9)
        Me.chk생활습관.Name = "chk생활습관"
        Me.chk생활습관.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk생활습관.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk생활습관.Properties.Appearance.Options.UseFont = True
        Me.chk생활습관.Properties.Appearance.Options.UseForeColor = True
        Me.chk생활습관.Properties.Caption = "생활습관"
        Me.chk생활습관.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk생활습관.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk생활습관.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk생활습관.Size = New System.Drawing.Size(91, 22)
        Me.chk생활습관.TabIndex = 3
        '
        'chk생활습관처방전
        '
        Me.chk생활습관처방전.Location = New System.Drawing.Point(296, 9)
        Me.chk생활습관처방전.Name = "chk생활습관처방전"
        Me.chk생활습관처방전.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk생활습관처방전.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk생활습관처방전.Properties.Appearance.Options.UseFont = True
        Me.chk생활습관처방전.Properties.Appearance.Options.UseForeColor = True
        Me.chk생활습관처방전.Properties.Caption = "생활습관 처방전"
        Me.chk생활습관처방전.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgColor2
        Me.chk생활습관처방전.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk생활습관처방전.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk생활습관처방전.Size = New System.Drawing.Size(129, 22)
        Me.chk생활습관처방전.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(448, 3)
        Me.LabelControl1.TabIndex = 126
        '
        'lbunit
        '
        Me.lbunit.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseBackColor = True
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.Appearance.Options.UseTextOptions = True
        Me.lbunit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbunit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbunit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbunit.Location = New System.Drawing.Point(2, 5)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(448, 33)
        Me.lbunit.TabIndex = 125
        Me.lbunit.Text = "삭제할 내용을 선택하십시오."
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(448, 3)
        Me.lbTop.TabIndex = 124
        '
        'GeneralDelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "GeneralDelete"
        Me.Size = New System.Drawing.Size(452, 215)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chk비만.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk영양.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk운동.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk음주.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk흡연.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chk비만처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk영양처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk운동처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk음주처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk흡연처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.chk일반문진표.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk일반추가.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk생활습관.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk생활습관처방전.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chk비만 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk영양 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk운동 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk음주 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk흡연 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chk비만처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk영양처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk운동처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk음주처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk흡연처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chk일반문진표 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk일반추가 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk생활습관 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk생활습관처방전 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
End Class
