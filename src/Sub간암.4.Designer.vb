Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Items8 As New ItemsCollection()
        Dim Items9 As New ItemsCollection()
        Dim Items10 As New ItemsCollection()
        Dim Items11 As New ItemsCollection()
        Dim Items12 As New ItemsCollection()
        Dim Items13 As New ItemsCollection()
        Dim Items14 As New ItemsCollection()
        Dim Items15 As New ItemsCollection()
        Dim Items16 As New ItemsCollection()
        Dim Items17 As New ItemsCollection()
        Dim Items18 As New ItemsCollection()
        Dim Items19 As New ItemsCollection()
        Dim Items20 As New ItemsCollection()
        Dim Items21 As New ItemsCollection()
        Dim Items22 As New ItemsCollection()
        Dim Items23 As New ItemsCollection()
        Dim Items24 As New ItemsCollection()
        Dim Items25 As New ItemsCollection()
        Dim Items26 As New ItemsCollection()
        Dim Items27 As New ItemsCollection()
        Dim Items28 As New ItemsCollection()
        Dim Items29 As New ItemsCollection()
        Dim Items30 As New ItemsCollection()
        Dim Items31 As New ItemsCollection()
        Dim Items32 As New ItemsCollection()
        Dim Items33 As New ItemsCollection()
        Dim Items34 As New ItemsCollection()
        Dim Items35 As New ItemsCollection()
        Dim Items36 As New ItemsCollection()
        Dim Items37 As New ItemsCollection()
        Dim Items38 As New ItemsCollection()
        Dim Items39 As New ItemsCollection()
        Dim Items40 As New ItemsCollection()
        Dim Items41 As New ItemsCollection()
        Dim Items42 As New ItemsCollection()
        Dim Items43 As New ItemsCollection()
        Dim Items44 As New ItemsCollection()
        Dim Items45 As New ItemsCollection()
        Dim Items46 As New ItemsCollection()
        Dim Items47 As New ItemsCollection()
        Dim Items48 As New ItemsCollection()
        Dim Items49 As New ItemsCollection()
        Dim Items50 As New ItemsCollection()
        Dim Items51 As New ItemsCollection()
        Dim Items52 As New ItemsCollection()
        Dim Items53 As New ItemsCollection()
        Dim Items54 As New ItemsCollection()
        Dim Items55 As New ItemsCollection()
        Dim Items56 As New ItemsCollection()
        Dim Items57 As New ItemsCollection()
        Dim Items58 As New ItemsCollection()
        Dim Items59 As New ItemsCollection()
        Dim Items60 As New ItemsCollection()
        Dim Items61 As New ItemsCollection()
        Dim Items62 As New ItemsCollection()
        Dim Items63 As New ItemsCollection()
        Dim Items64 As New ItemsCollection()
        Dim Items65 As New ItemsCollection()
        Dim Items66 As New ItemsCollection()
        Dim Items67 As New ItemsCollection()
        Dim Items68 As New ItemsCollection()
        '
        'chkUn2_1
        '
        Me.chkUn2_1.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_1.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_1.Properties.AutoWidth = True
        Me.chkUn2_1.Properties.Caption = "Ⅰ"
        Me.chkUn2_1.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_1.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_1.TabIndex = 111
        '
        'chkUn2_2
        '
        Me.chkUn2_2.Enabled = False
        Me.chkUn2_2.Location = New System.Drawing.Point(147, 8)
        Me.chkUn2_2.Name = "chkUn2_2"
        Me.chkUn2_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_2.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_2.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_2.Properties.AutoWidth = True
        Me.chkUn2_2.Properties.Caption = "Ⅱ"
        Me.chkUn2_2.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_2.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_2.TabIndex = 112
        '
        'chkUn2_3
        '
        Me.chkUn2_3.Enabled = False
        Me.chkUn2_3.Location = New System.Drawing.Point(194, 8)
        Me.chkUn2_3.Name = "chkUn2_3"
        Me.chkUn2_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_3.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_3.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_3.Properties.AutoWidth = True
        Me.chkUn2_3.Properties.Caption = "Ⅲ"
        Me.chkUn2_3.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_3.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_3.TabIndex = 113
        '
        'chkUn2_4
        '
        Me.chkUn2_4.Enabled = False
        Me.chkUn2_4.Location = New System.Drawing.Point(241, 8)
        Me.chkUn2_4.Name = "chkUn2_4"
        Me.chkUn2_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_4.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_4.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_4.Properties.AutoWidth = True
        Me.chkUn2_4.Properties.Caption = "Ⅳ"
        Me.chkUn2_4.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_4.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_4.TabIndex = 114
        '
        'chkUn2_5
        '
        Me.chkUn2_5.Enabled = False
        Me.chkUn2_5.Location = New System.Drawing.Point(288, 8)
        Me.chkUn2_5.Name = "chkUn2_5"
        Me.chkUn2_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_5.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_5.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_5.Properties.AutoWidth = True
        Me.chkUn2_5.Properties.Caption = "Ⅴ"
        Me.chkUn2_5.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_5.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_5.TabIndex = 115
        '
        'chkUn2_6
        '
        Me.chkUn2_6.Enabled = False
        Me.chkUn2_6.Location = New System.Drawing.Point(335, 8)
        Me.chkUn2_6.Name = "chkUn2_6"
        Me.chkUn2_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_6.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_6.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_6.Properties.AutoWidth = True
        Me.chkUn2_6.Properties.Caption = "Ⅵ"
        Me.chkUn2_6.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_6.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_6.TabIndex = 116
        '
        'chkUn2_7
        '
        Me.chkUn2_7.Enabled = False
        Me.chkUn2_7.Location = New System.Drawing.Point(382, 8)
        Me.chkUn2_7.Name = "chkUn2_7"
        Me.chkUn2_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_7.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_7.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_7.Properties.AutoWidth = True
        Me.chkUn2_7.Properties.Caption = "Ⅶ"
        Me.chkUn2_7.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_7.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_7.TabIndex = 117
        '
        'chkUn2_8
        '
        Me.chkUn2_8.Enabled = False
        Me.chkUn2_8.Location = New System.Drawing.Point(429, 8)
        Me.chkUn2_8.Name = "chkUn2_8"
        Me.chkUn2_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn2_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn2_8.Properties.Appearance.Options.UseFont = True
        Me.chkUn2_8.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn2_8.Properties.AutoWidth = True
        Me.chkUn2_8.Properties.Caption = "Ⅷ"
        Me.chkUn2_8.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn2_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn2_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn2_8.Size = New System.Drawing.Size(41, 22)
        Me.chkUn2_8.TabIndex = 118
        '
        'StackPanel10
        '
        Me.StackPanel10.Controls.Add(Me.PanelControl18)
        Me.StackPanel10.Controls.Add(Me.chkUn1_1)
        Me.StackPanel10.Controls.Add(Me.chkUn1_2)
        Me.StackPanel10.Controls.Add(Me.chkUn1_3)
        Me.StackPanel10.Controls.Add(Me.chkUn1_4)
        Me.StackPanel10.Controls.Add(Me.chkUn1_5)
        Me.StackPanel10.Controls.Add(Me.chkUn1_6)
        Me.StackPanel10.Controls.Add(Me.chkUn1_7)
        Me.StackPanel10.Controls.Add(Me.chkUn1_8)
        Me.StackPanel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel10.Location = New System.Drawing.Point(114, 2)
        Me.StackPanel10.Name = "StackPanel10"
        Me.StackPanel10.Size = New System.Drawing.Size(547, 37)
        Me.StackPanel10.TabIndex = 35
        '
        'PanelControl18
        '
        Me.PanelControl18.Appearance.Options.UseTextOptions = True
        Me.PanelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl18.Controls.Add(Me.LabelControl14)
        Me.PanelControl18.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl18.LookAndFeel.SkinName = "WXI"
        Me.PanelControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl18.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(94, 36)
        Me.PanelControl18.TabIndex = 103
        Me.PanelControl18.TabStop = True
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl14.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl14.Size = New System.Drawing.Size(90, 32)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "① 1cm미만"
        '
        'chkUn1_1
        '
        Me.chkUn1_1.Enabled = False
        Me.chkUn1_1.Location = New System.Drawing.Point(100, 7)
        Me.chkUn1_1.Name = "chkUn1_1"
        Me.chkUn1_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_1.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_1.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_1.Properties.AutoWidth = True
        Me.chkUn1_1.Properties.Caption = "Ⅰ"
        Me.chkUn1_1.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_1.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_1.TabIndex = 104
        '
        'chkUn1_2
        '
        Me.chkUn1_2.Enabled = False
        Me.chkUn1_2.Location = New System.Drawing.Point(147, 7)
        Me.chkUn1_2.Name = "chkUn1_2"
        Me.chkUn1_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_2.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_2.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_2.Properties.AutoWidth = True
        Me.chkUn1_2.Properties.Caption = "Ⅱ"
        Me.chkUn1_2.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_2.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_2.TabIndex = 105
        '
        'chkUn1_3
        '
        Me.chkUn1_3.Enabled = False
        Me.chkUn1_3.Location = New System.Drawing.Point(194, 7)
        Me.chkUn1_3.Name = "chkUn1_3"
        Me.chkUn1_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_3.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_3.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_3.Properties.AutoWidth = True
        Me.chkUn1_3.Properties.Caption = "Ⅲ"
        Me.chkUn1_3.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_3.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_3.TabIndex = 106
        '
        'chkUn1_4
        '
        Me.chkUn1_4.Enabled = False
        Me.chkUn1_4.Location = New System.Drawing.Point(241, 7)
        Me.chkUn1_4.Name = "chkUn1_4"
        Me.chkUn1_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_4.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_4.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_4.Properties.AutoWidth = True
        Me.chkUn1_4.Properties.Caption = "Ⅳ"
        Me.chkUn1_4.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_4.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_4.TabIndex = 107
        '
        'chkUn1_5
        '
        Me.chkUn1_5.Enabled = False
        Me.chkUn1_5.Location = New System.Drawing.Point(288, 7)
        Me.chkUn1_5.Name = "chkUn1_5"
        Me.chkUn1_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_5.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_5.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_5.Properties.AutoWidth = True
        Me.chkUn1_5.Properties.Caption = "Ⅴ"
        Me.chkUn1_5.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_5.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_5.TabIndex = 108
        '
        'chkUn1_6
        '
        Me.chkUn1_6.Enabled = False
        Me.chkUn1_6.Location = New System.Drawing.Point(335, 7)
        Me.chkUn1_6.Name = "chkUn1_6"
        Me.chkUn1_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_6.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_6.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_6.Properties.AutoWidth = True
        Me.chkUn1_6.Properties.Caption = "Ⅵ"
        Me.chkUn1_6.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_6.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_6.TabIndex = 109
        '
        'chkUn1_7
        '
        Me.chkUn1_7.Enabled = False
        Me.chkUn1_7.Location = New System.Drawing.Point(382, 7)
        Me.chkUn1_7.Name = "chkUn1_7"
        Me.chkUn1_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_7.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_7.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_7.Properties.AutoWidth = True
        Me.chkUn1_7.Properties.Caption = "Ⅶ"
        Me.chkUn1_7.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_7.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_7.TabIndex = 110
        '
        'chkUn1_8
        '
        Me.chkUn1_8.Enabled = False
        Me.chkUn1_8.Location = New System.Drawing.Point(429, 7)
        Me.chkUn1_8.Name = "chkUn1_8"
        Me.chkUn1_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUn1_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUn1_8.Properties.Appearance.Options.UseFont = True
        Me.chkUn1_8.Properties.Appearance.Options.UseForeColor = True
        Me.chkUn1_8.Properties.AutoWidth = True
        Me.chkUn1_8.Properties.Caption = "Ⅷ"
        Me.chkUn1_8.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkUn1_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUn1_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUn1_8.Size = New System.Drawing.Size(41, 22)
        Me.chkUn1_8.TabIndex = 111
        '
        'PanelControl19
        '
        Me.PanelControl19.Appearance.Options.UseTextOptions = True
        Me.PanelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl19.Controls.Add(Me.LabelControl15)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl19.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl19.LookAndFeel.SkinName = "WXI"
        Me.PanelControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl19.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(112, 73)
        Me.PanelControl19.TabIndex = 102
        Me.PanelControl19.TabStop = True
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl15.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl15.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl15.Size = New System.Drawing.Size(108, 69)
        Me.LabelControl15.TabIndex = 0
        Me.LabelControl15.Text = "1. 병변위치"
        '
        'PanelControl20
        '
        Me.PanelControl20.Appearance.Options.UseTextOptions = True
        Me.PanelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl20.Controls.Add(Me.LabelControl16)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl20.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl20.LookAndFeel.SkinName = "WXI"
        Me.PanelControl20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(84, 112)
        Me.PanelControl20.TabIndex = 101
        Me.PanelControl20.TabStop = True
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl16.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl16.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl16.Size = New System.Drawing.Size(80, 108)
        Me.LabelControl16.TabIndex = 0
        Me.LabelControl16.Text = "간종괴"
        '
        'grp혈청알파태아단백검사하반기
        '
        Me.grp혈청알파태아단백검사하반기.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp혈청알파태아단백검사하반기.Appearance.Options.UseBackColor = True
        Me.grp혈청알파태아단백검사하반기.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp혈청알파태아단백검사하반기.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp혈청알파태아단백검사하반기.AppearanceCaption.Options.UseFont = True
        Me.grp혈청알파태아단백검사하반기.AppearanceCaption.Options.UseForeColor = True
        Me.grp혈청알파태아단백검사하반기.Controls.Add(Me.Tool소견하반기1)
        Me.grp혈청알파태아단백검사하반기.Cursor = System.Windows.Forms.Cursors.Default
        Me.grp혈청알파태아단백검사하반기.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp혈청알파태아단백검사하반기.GroupStyle = CType(1, DevExpress.Utils.GroupStyle)
        Me.grp혈청알파태아단백검사하반기.Location = New System.Drawing.Point(0, 63)
        Me.grp혈청알파태아단백검사하반기.Name = "grp혈청알파태아단백검사하반기"
        Me.grp혈청알파태아단백검사하반기.Size = New System.Drawing.Size(751, 181)
        Me.grp혈청알파태아단백검사하반기.TabIndex = 32
        Me.grp혈청알파태아단백검사하반기.Text = "혈청알파태아단백검사"
        '
        'Tool소견하반기1
        '
        Me.Tool소견하반기1.CmbValue1 = ""
        Me.Tool소견하반기1.CmbValue2 = ""
        Me.Tool소견하반기1.CmbValue3 = ""
        Me.Tool소견하반기1.Dock = System.Windows.Forms.DockStyle.Fill
        Items8.Data = Nothing
        Items8.ItemName = "일반(정성법)"
        Items8.Score = CType(0, Short)
        Items8.Text = "1. 일반(정성법)"
        Items8.Value = CType("1", String)
        Items9.Data = Nothing
        Items9.ItemName = "정밀(EIA)"
        Items9.Score = CType(0, Short)
        Items9.Text = "2. 정밀(EIA)"
        Items9.Value = CType("2", String)
        Items10.Data = Nothing
        Items10.ItemName = "정밀(RIA)"
        Items10.Score = CType(0, Short)
        Items10.Text = "3. 정밀(RIA)"
        Items10.Value = CType("3", String)
        Me.Tool소견하반기1.Items1.Add(Items8)
        Me.Tool소견하반기1.Items1.Add(Items9)
        Me.Tool소견하반기1.Items1.Add(Items10)
        Me.Tool소견하반기1.Location = New System.Drawing.Point(2, 29)
        Me.Tool소견하반기1.Name = "Tool소견하반기1"
        Me.Tool소견하반기1.Size = New System.Drawing.Size(747, 150)
        Me.Tool소견하반기1.TabIndex = 33
        '
        'Tool초음파하반기
        '
        Me.Tool초음파하반기.AllEnabled = True
        Me.Tool초음파하반기.AllVisible = True
        Me.Tool초음파하반기.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool초음파하반기.Appearance.Options.UseBackColor = True
        Me.Tool초음파하반기.CmbEnabled1 = True
        Me.Tool초음파하반기.CmbEnabled2 = True
        Me.Tool초음파하반기.CmbEnabled3 = True
        Me.Tool초음파하반기.CmbEnabled4 = True
        Me.Tool초음파하반기.CmbEnabled5 = True
        Me.Tool초음파하반기.CmbEnabled6 = True
        Me.Tool초음파하반기.CmbEnabled7 = True
        Me.Tool초음파하반기.CmbEnableds = True
        Me.Tool초음파하반기.CmbValue1 = ""
        Me.Tool초음파하반기.CmbValue2 = ""
        Me.Tool초음파하반기.CmbValue3 = ""
        Me.Tool초음파하반기.CmbValue4 = ""
        Me.Tool초음파하반기.CmbValue5 = ""
        Me.Tool초음파하반기.CmbValue6 = ""
        Me.Tool초음파하반기.CmbValue7 = ""
        Me.Tool초음파하반기.CmbVisible1 = True
        Me.Tool초음파하반기.CmbVisible2 = True
        Me.Tool초음파하반기.CmbVisible3 = True
        Me.Tool초음파하반기.CmbVisible4 = True
        Me.Tool초음파하반기.CmbVisible5 = True
        Me.Tool초음파하반기.CmbVisible6 = True
        Me.Tool초음파하반기.CmbVisible7 = True
        Me.Tool초음파하반기.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool초음파하반기.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool초음파하반기.HeaderVaule = "초음파검사/검사소견"
        Me.Tool초음파하반기.HeaderVisible = True
        Items11.Data = Nothing
        Items11.ItemName = "1"
        Items11.Score = CType(0, Short)
        Items11.Text = "1. 정상"
        Items11.Value = CType("1", String)
        Items12.Data = Nothing
        Items12.ItemName = "지방간"
        Items12.Score = CType(0, Short)
        Items12.Text = "2. 지방간"
        Items12.Value = CType("2", String)
        Items13.Data = Nothing
        Items13.ItemName = "거친에코"
        Items13.Score = CType(0, Short)
        Items13.Text = "3. 거친에코"
        Items13.Value = CType("3", String)
        Items14.Data = Nothing
        Items14.ItemName = "간경변"
        Items14.Score = CType(0, Short)
        Items14.Text = "4. 간경변"
        Items14.Value = CType("4", String)
        Items15.Data = Nothing
        Items15.ItemName = "간낭종"
        Items15.Score = CType(0, Short)
        Items15.Text = "5. 간낭종"
        Items15.Value = CType("5", String)
        Items16.Data = Nothing
        Items16.ItemName = "1cm 미만 종괴"
        Items16.Score = CType(0, Short)
        Items16.Text = "6. 1cm 미만 종괴"
        Items16.Value = CType("6", String)
        Items17.Data = Nothing
        Items17.ItemName = "1cm 이상 고형 종괴"
        Items17.Score = CType(0, Short)
        Items17.Text = "7. 1cm 이상 고형 종괴"
        Items17.Value = CType("7", String)
        Items18.Data = Nothing
        Items18.ItemName = "기타"
        Items18.Score = CType(0, Short)
        Items18.Text = "8. 기타"
        Items18.Value = CType("8", String)
        Me.Tool초음파하반기.Items1.Add(Items11)
        Me.Tool초음파하반기.Items1.Add(Items12)
        Me.Tool초음파하반기.Items1.Add(Items13)
        Me.Tool초음파하반기.Items1.Add(Items14)
        Me.Tool초음파하반기.Items1.Add(Items15)
        Me.Tool초음파하반기.Items1.Add(Items16)
        Me.Tool초음파하반기.Items1.Add(Items17)
        Me.Tool초음파하반기.Items1.Add(Items18)
        Items19.Data = Nothing
        Items19.ItemName = "정상"
        Items19.Score = CType(0, Short)
        Items19.Text = "1. 정상"
        Items19.Value = CType("1", String)
        Items20.Data = Nothing
        Items20.ItemName = "지방간"
        Items20.Score = CType(0, Short)
        Items20.Text = "2. 지방간"
        Items20.Value = CType("2", String)
        Items21.Data = Nothing
        Items21.ItemName = "거친에코"
        Items21.Score = CType(0, Short)
        Items21.Text = "3. 거친에코"
        Items21.Value = CType("3", String)
        Items22.Data = Nothing
        Items22.ItemName = "간경변"
        Items22.Score = CType(0, Short)
        Items22.Text = "4. 간경변"
        Items22.Value = CType("4", String)
        Items23.Data = Nothing
        Items23.ItemName = "간낭종"
        Items23.Score = CType(0, Short)
        Items23.Text = "5. 간낭종"
        Items23.Value = CType("5", String)
        Items24.Data = Nothing
        Items24.ItemName = "1cm 미만 종괴"
        Items24.Score = CType(0, Short)
        Items24.Text = "6. 1cm 미만 종괴"
        Items24.Value = CType("6", String)
        Items25.Data = Nothing
        Items25.ItemName = "1cm 이상 고형 종괴"
        Items25.Score = CType(0, Short)
        Items25.Text = "7. 1cm 이상 고형 종괴"
        Items25.Value = CType("7", String)
        Items26.Data = Nothing
        Items26.ItemName = "기타"
        Items26.Score = CType(0, Short)
        Items26.Text = "8. 기타"
        Items26.Value = CType("8", String)
        Me.Tool초음파하반기.Items2.Add(Items19)
        Me.Tool초음파하반기.Items2.Add(Items20)
        Me.Tool초음파하반기.Items2.Add(Items21)
        Me.Tool초음파하반기.Items2.Add(Items22)
        Me.Tool초음파하반기.Items2.Add(Items23)
        Me.Tool초음파하반기.Items2.Add(Items24)
        Me.Tool초음파하반기.Items2.Add(Items25)
        Me.Tool초음파하반기.Items2.Add(Items26)
        Items27.Data = Nothing
        Items27.ItemName = "정상"
        Items27.Score = CType(0, Short)
        Items27.Text = "1. 정상"
        Items27.Value = CType("1", String)
        Items28.Data = Nothing
        Items28.ItemName = "지방간"
        Items28.Score = CType(0, Short)
        Items28.Text = "2. 지방간"
        Items28.Value = CType("2", String)
        Items29.Data = Nothing
        Items29.ItemName = "거친에코"
        Items29.Score = CType(0, Short)
        Items29.Text = "3. 거친에코"
        Items29.Value = CType("3", String)
        Items30.Data = Nothing
        Items30.ItemName = "간경변"
        Items30.Score = CType(0, Short)
        Items30.Text = "4. 간경변"
        Items30.Value = CType("4", String)
        Items31.Data = Nothing
        Items31.ItemName = "간낭종"
        Items31.Score = CType(0, Short)
        Items31.Text = "5. 간낭종"
        Items31.Value = CType("5", String)
        Items32.Data = Nothing
        Items32.ItemName = "1cm 미만 종괴"
        Items32.Score = CType(0, Short)
        Items32.Text = "6. 1cm 미만 종괴"
        Items32.Value = CType("6", String)
        Items33.Data = Nothing
        Items33.ItemName = "1cm 이상 고형 종괴"
        Items33.Score = CType(0, Short)
        Items33.Text = "7. 1cm 이상 고형 종괴"
        Items33.Value = CType("7", String)
        Items34.Data = Nothing
        Items34.ItemName = "기타"
        Items34.Score = CType(0, Short)
        Items34.Text = "8. 기타"
        Items34.Value = CType("8", String)
        Me.Tool초음파하반기.Items3.Add(Items27)
        Me.Tool초음파하반기.Items3.Add(Items28)
        Me.Tool초음파하반기.Items3.Add(Items29)
        Me.Tool초음파하반기.Items3.Add(Items30)
        Me.Tool초음파하반기.Items3.Add(Items31)
        Me.Tool초음파하반기.Items3.Add(Items32)
        Me.Tool초음파하반기.Items3.Add(Items33)
        Me.Tool초음파하반기.Items3.Add(Items34)
        Items35.Data = Nothing
        Items35.ItemName = "정상"
        Items35.Score = CType(0, Short)
        Items35.Text = "1. 정상"
        Items35.Value = CType("1", String)
        Items36.Data = Nothing
        Items36.ItemName = "지방간"
        Items36.Score = CType(0, Short)
        Items36.Text = "2. 지방간"
        Items36.Value = CType("2", String)
        Items37.Data = Nothing
        Items37.ItemName = "거친에코"
        Items37.Score = CType(0, Short)
        Items37.Text = "3. 거친에코"
        Items37.Value = CType("3", String)
        Items38.Data = Nothing
        Items38.ItemName = "간경변"
        Items38.Score = CType(0, Short)
        Items38.Text = "4. 간경변"
        Items38.Value = CType("4", String)
        Items39.Data = Nothing
        Items39.ItemName = "간낭종"
        Items39.Score = CType(0, Short)
        Items39.Text = "5. 간낭종"
        Items39.Value = CType("5", String)
        Items40.Data = Nothing
        Items40.ItemName = "1cm 미만 종괴"
        Items40.Score = CType(0, Short)
        Items40.Text = "6. 1cm 미만 종괴"
        Items40.Value = CType("6", String)
        Items41.Data = Nothing
        Items41.ItemName = "1cm 이상 고형 종괴"
        Items41.Score = CType(0, Short)
        Items41.Text = "7. 1cm 이상 고형 종괴"
        Items41.Value = CType("7", String)
        Items42.Data = Nothing
        Items42.ItemName = "기타"
        Items42.Score = CType(0, Short)
        Items42.Text = "8. 기타"
        Items42.Value = CType("8", String)
        Me.Tool초음파하반기.Items4.Add(Items35)
        Me.Tool초음파하반기.Items4.Add(Items36)
        Me.Tool초음파하반기.Items4.Add(Items37)
        Me.Tool초음파하반기.Items4.Add(Items38)
        Me.Tool초음파하반기.Items4.Add(Items39)
        Me.Tool초음파하반기.Items4.Add(Items40)
        Me.Tool초음파하반기.Items4.Add(Items41)
        Me.Tool초음파하반기.Items4.Add(Items42)
        Items43.Data = Nothing
        Items43.ItemName = "정상"
        Items43.Score = CType(0, Short)
        Items43.Text = "1. 정상"
        Items43.Value = CType("1", String)
        Items44.Data = Nothing
        Items44.ItemName = "지방간"
        Items44.Score = CType(0, Short)
        Items44.Text = "2. 지방간"
        Items44.Value = CType("2", String)
        Items45.Data = Nothing
        Items45.ItemName = "거친에코"
        Items45.Score = CType(0, Short)
        Items45.Text = "3. 거친에코"
        Items45.Value = CType("3", String)
        Items46.Data = Nothing
        Items46.ItemName = "간경변"
        Items46.Score = CType(0, Short)
        Items46.Text = "4. 간경변"
        Items46.Value = CType("4", String)
        Items47.Data = Nothing
        Items47.ItemName = "간낭종"
        Items47.Score = CType(0, Short)
        Items47.Text = "5. 간낭종"
        Items47.Value = CType("5", String)
        Items48.Data = Nothing
        Items48.ItemName = "1cm 미만 종괴"
        Items48.Score = CType(0, Short)
        Items48.Text = "6. 1cm 미만 종괴"
        Items48.Value = CType("6", String)
        Items49.Data = Nothing
        Items49.ItemName = "1cm 이상 고형 종괴"
        Items49.Score = CType(0, Short)
        Items49.Text = "7. 1cm  이상 고형 종괴"
        Items49.Value = CType("7", String)
        Items50.Data = Nothing
        Items50.ItemName = "기타"
        Items50.Score = CType(0, Short)
        Items50.Text = "8. 기타"
        Items50.Value = CType("8", String)
        Me.Tool초음파하반기.Items5.Add(Items43)
        Me.Tool초음파하반기.Items5.Add(Items44)
        Me.Tool초음파하반기.Items5.Add(Items45)
        Me.Tool초음파하반기.Items5.Add(Items46)
        Me.Tool초음파하반기.Items5.Add(Items47)
        Me.Tool초음파하반기.Items5.Add(Items48)
        Me.Tool초음파하반기.Items5.Add(Items49)
        Me.Tool초음파하반기.Items5.Add(Items50)
        Items51.Data = Nothing
        Items51.ItemName = "정상"
        Items51.Score = CType(0, Short)
        Items51.Text = "1. 정상"
        Items51.Value = CType("1", String)
        Items52.Data = Nothing
        Items52.ItemName = "지방간"
        Items52.Score = CType(0, Short)
        Items52.Text = "2. 지방간"
        Items52.Value = CType("2", String)
        Items53.Data = Nothing
        Items53.ItemName = "거친에코"
        Items53.Score = CType(0, Short)
        Items53.Text = "3. 거친에코"
        Items53.Value = CType("3", String)
        Items54.Data = Nothing
        Items54.ItemName = "간경변"
        Items54.Score = CType(0, Short)
        Items54.Text = "4. 간경변"
        Items54.Value = CType("4", String)
        Items55.Data = Nothing
        Items55.ItemName = "간낭종"
        Items55.Score = CType(0, Short)
        Items55.Text = "5. 간낭종"
        Items55.Value = CType("5", String)
        Items56.Data = Nothing
        Items56.ItemName = "1cm 미만 종괴"
        Items56.Score = CType(0, Short)
        Items56.Text = "6. 1cm 미만 종괴"
        Items56.Value = CType("6", String)
        Items57.Data = Nothing
        Items57.ItemName = "1cm 이상 고형 종괴"
        Items57.Score = CType(0, Short)
        Items57.Text = "7. 1cm 이상 고형 종괴"
        Items57.Value = CType("7", String)
        Items58.Data = Nothing
        Items58.ItemName = "기타"
        Items58.Score = CType(0, Short)
        Items58.Text = "8. 기타"
        Items58.Value = CType("8", String)
        Me.Tool초음파하반기.Items6.Add(Items51)
        Me.Tool초음파하반기.Items6.Add(Items52)
        Me.Tool초음파하반기.Items6.Add(Items53)
        Me.Tool초음파하반기.Items6.Add(Items54)
        Me.Tool초음파하반기.Items6.Add(Items55)
        Me.Tool초음파하반기.Items6.Add(Items56)
        Me.Tool초음파하반기.Items6.Add(Items57)
        Me.Tool초음파하반기.Items6.Add(Items58)
        Items59.Data = Nothing
        Items59.ItemName = "정상"
        Items59.Score = CType(0, Short)
        Items59.Text = "1. 정상"
        Items59.Value = CType("1", String)
        Items60.Data = Nothing
        Items60.ItemName = "지방간"
        Items60.Score = CType(0, Short)
        Items60.Text = "2. 지방간"
        Items60.Value = CType("2", String)
        Items61.Data = Nothing
        Items61.ItemName = "거친에코"
        Items61.Score = CType(0, Short)
        Items61.Text = "3. 거친에코"
        Items61.Value = CType("3", String)
        Items62.Data = Nothing
        Items62.ItemName = "간경변"
        Items62.Score = CType(0, Short)
        Items62.Text = "4. 간경변"
        Items62.Value = CType("4", String)
        Items63.Data = Nothing
        Items63.ItemName = "간낭종"
        Items63.Score = CType(0, Short)
        Items63.Text = "5. 간낭종"
        Items63.Value = CType("5", String)
        Items64.Data = Nothing
        Items64.ItemName = "1cm 미만 종괴"
        Items64.Score = CType(0, Short)
        Items64.Text = "6. 1cm 미만 종괴"
        Items64.Value = CType("6", String)
        Items65.Data = Nothing
        Items65.ItemName = "1cm 이상 고형 종괴"
        Items65.Score = CType(0, Short)
        Items65.Text = "7. 1cm 이상 고형 종괴"
        Items65.Value = CType("7", String)
        Items66.Data = Nothing
        Items66.ItemName = "기타"
        Items66.Score = CType(0, Short)
        Items66.Text = "8. 기타"
        Items66.Value = CType("8", String)
        Me.Tool초음파하반기.Items7.Add(Items59)
        Me.Tool초음파하반기.Items7.Add(Items60)
        Me.Tool초음파하반기.Items7.Add(Items61)
        Me.Tool초음파하반기.Items7.Add(Items62)
        Me.Tool초음파하반기.Items7.Add(Items63)
        Me.Tool초음파하반기.Items7.Add(Items64)
        Me.Tool초음파하반기.Items7.Add(Items65)
        Me.Tool초음파하반기.Items7.Add(Items66)
        Me.Tool초음파하반기.LbLineVisible = False
        Me.Tool초음파하반기.LbText1 = "체중감소("
        Me.Tool초음파하반기.LbText2 = ")Kg"
        Me.Tool초음파하반기.LbTextEnabled = True
        Me.Tool초음파하반기.LbTextVisible = False
        Me.Tool초음파하반기.LbUnitEnabled = True
        Me.Tool초음파하반기.LbUnitVisible = False
        Me.Tool초음파하반기.LbValue = "text"
        Me.Tool초음파하반기.Location = New System.Drawing.Point(0, 0)
        Me.Tool초음파하반기.Mask1 = Nothing
        Me.Tool초음파하반기.Mask2 = Nothing
        Me.Tool초음파하반기.Name = "Tool초음파하반기"
        Me.Tool초음파하반기.Size = New System.Drawing.Size(751, 63)
        Me.Tool초음파하반기.TabIndex = 31
        Me.Tool초음파하반기.TextEnabled = True
        Me.Tool초음파하반기.TextUint = ""
        Me.Tool초음파하반기.TextunitEnabled = True
        Me.Tool초음파하반기.TextUnitOptions = False
        Me.Tool초음파하반기.TextUnitStretched = True
        Me.Tool초음파하반기.TextUnitVisible = False
        Me.Tool초음파하반기.TextValueOptions = False
        Me.Tool초음파하반기.TextVisible = False
        Me.Tool초음파하반기.UnderlineColor = System.Drawing.Color.Silver
        '
        'PanelControl22
        '
        Me.PanelControl22.Controls.Add(Me.StackPanel3)
        Me.PanelControl22.Controls.Add(Me.StackPanel4)
        Me.PanelControl22.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl22.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(1088, 71)
        Me.PanelControl22.TabIndex = 9
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool판정일자하반기)
        Me.StackPanel3.Controls.Add(Me.Tool판정의사하반기)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(2, 36)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(1084, 34)
        Me.StackPanel3.TabIndex = 28
        '
        'Tool판정일자하반기
        '
        Me.Tool판정일자하반기.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool판정일자하반기.HeaderValue = "판정일자"
        Me.Tool판정일자하반기.Location = New System.Drawing.Point(253, 1)
        Me.Tool판정일자하반기.Margin = New System.Windows.Forms.Padding(253, 3, 3, 3)
        Me.Tool판정일자하반기.Name = "Tool판정일자하반기"
        Me.Tool판정일자하반기.Size = New System.Drawing.Size(244, 32)
        Me.Tool판정일자하반기.TabIndex = 29
        Me.Tool판정일자하반기.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자하반기.YmdValue = "20240705"
        '
        'Tool판정의사하반기
        '
        Me.Tool판정의사하반기.DoctorEnabled = True
        Me.Tool판정의사하반기.DoctorJumin = ""
        Me.Tool판정의사하반기.DoctorName = ""
        Me.Tool판정의사하반기.DoctorNumber = ""
        Me.Tool판정의사하반기.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool판정의사하반기.HeaderVaule = "판정의사"
        Me.Tool판정의사하반기.IsStopKey = False
        Me.Tool판정의사하반기.Location = New System.Drawing.Point(503, 1)
        Me.Tool판정의사하반기.Name = "Tool판정의사하반기"
        Me.Tool판정의사하반기.Size = New System.Drawing.Size(360, 32)
        Me.Tool판정의사하반기.TabIndex = 30
        Me.Tool판정의사하반기.UnderlineColor = System.Drawing.Color.Transparent
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.Tool검진장소하반기)
        Me.StackPanel4.Controls.Add(Me.Tool검진일자하반기)
        Me.StackPanel4.Controls.Add(Me.Tool검사의사하반기)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(1084, 34)
        Me.StackPanel4.TabIndex = 24
        '
        'Tool검진장소하반기
        '
        Me.Tool검진장소하반기.CmbValue = ""
        Me.Tool검진장소하반기.ComboBoxEbabled = True
        Me.Tool검진장소하반기.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검진장소하반기.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool검진장소하반기.HeaderValue = "검진장소"
        Items67.Data = Nothing
        Items67.ItemName = "출장"
        Items67.Score = CType(0, Short)
        Items67.Text = "1. 출장"
        Items67.Value = CType("1", String)
        Items68.Data = Nothing
        Items68.ItemName = "내원"
        Items68.Score = CType(0, Short)
        Items68.Text = "2. 내원"
        Items68.Value = CType("2", String)
        Me.Tool검진장소하반기.Items.Add(Items67)
        Me.Tool검진장소하반기.Items.Add(Items68)
        Me.Tool검진장소하반기.Location = New System.Drawing.Point(3, 1)
        Me.Tool검진장소하반기.LookAndFeel.SkinName = "WXI"
        Me.Tool검진장소하반기.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검진장소하반기.Name = "Tool검진장소하반기"
        Me.Tool검진장소하반기.Size = New System.Drawing.Size(244, 32)
        Me.Tool검진장소하반기.TabIndex = 25
        Me.Tool검진장소하반기.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자하반기
        '
        Me.Tool검진일자하반기.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool검진일자하반기.HeaderValue = "검진일자"
        Me.Tool검진일자하반기.Location = New System.Drawing.Point(253, 1)
        Me.Tool검진일자하반기.Name = "Tool검진일자하반기"
        Me.Tool검진일자하반기.Size = New System.Drawing.Size(244, 32)
        Me.Tool검진일자하반기.TabIndex = 26
        Me.Tool검진일자하반기.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자하반기.YmdValue = "20240705"
        '
        'Tool검사의사하반기
        '
        Me.Tool검사의사하반기.DoctorEnabled = True
        Me.Tool검사의사하반기.DoctorJumin = ""
        Me.Tool검사의사하반기.DoctorName = ""
        Me.Tool검사의사하반기.DoctorNumber = ""
        Me.Tool검사의사하반기.HeaderSize = New System.Drawing.Size(117, 36)
        Me.Tool검사의사하반기.HeaderVaule = "검사의사"
        Me.Tool검사의사하반기.IsStopKey = False
    End Sub
End Class
