Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Visual Studio의 코드 편집기를 사용하여 수정하지 마십시오.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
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
        Dim ItemsCollection24 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection25 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection26 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection27 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection28 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection29 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection30 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection31 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection32 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection33 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection34 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection35 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection36 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection37 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection38 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection39 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection40 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection41 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection42 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection43 As ItemsCollection = New ItemsCollection()
        Me.txtUp2_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUp2_2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtUp2_2.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtUp2_2.Properties.MaskSettings.Set("mask", "#.#")
        Me.txtUp2_2.Size = New System.Drawing.Size(56, 28)
        Me.txtUp2_2.TabIndex = 16
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl6.Location = New System.Drawing.Point(380, 11)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl6.TabIndex = 107
        Me.LabelControl6.Text = "cm"
        Me.txtUp2_3.Enabled = False
        Me.txtUp2_3.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtUp2_3.IsStopKey = False
        Me.txtUp2_3.Location = New System.Drawing.Point(422, 4)
        Me.txtUp2_3.Name = "txtUp2_3"
        Me.txtUp2_3.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtUp2_3.NoTextBorderWidth = 3
        Me.txtUp2_3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUp2_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUp2_3.Properties.AutoHeight = False
        Me.txtUp2_3.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtUp2_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUp2_3.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtUp2_3.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtUp2_3.Properties.MaskSettings.Set("mask", "#.#")
        Me.txtUp2_3.Size = New System.Drawing.Size(56, 28)
        Me.txtUp2_3.TabIndex = 17
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl7.Location = New System.Drawing.Point(484, 11)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl7.TabIndex = 109
        Me.LabelControl7.Text = "cm"
        Me.PanelControl11.Controls.Add(Me.StackPanel9)
        Me.PanelControl11.Controls.Add(Me.StackPanel7)
        Me.PanelControl11.Controls.Add(Me.PanelControl9)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(86, 2)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(663, 77)
        Me.PanelControl11.TabIndex = 11
        Me.StackPanel9.Controls.Add(Me.PanelControl4)
        Me.StackPanel9.Controls.Add(Me.chkUp2_1)
        Me.StackPanel9.Controls.Add(Me.chkUp2_2)
        Me.StackPanel9.Controls.Add(Me.chkUp2_3)
        Me.StackPanel9.Controls.Add(Me.chkUp2_4)
        Me.StackPanel9.Controls.Add(Me.chkUp2_5)
        Me.StackPanel9.Controls.Add(Me.chkUp2_6)
        Me.StackPanel9.Controls.Add(Me.chkUp2_7)
        Me.StackPanel9.Controls.Add(Me.chkUp2_8)
        Me.StackPanel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel9.Location = New System.Drawing.Point(114, 39)
        Me.StackPanel9.Name = "StackPanel9"
        Me.StackPanel9.Size = New System.Drawing.Size(547, 38)
        Me.StackPanel9.TabIndex = 13
        Me.PanelControl4.Appearance.Options.UseTextOptions = True
        Me.PanelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 1)
        Me.PanelControl4.LookAndFeel.SkinName = "WXI"
        Me.PanelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(94, 36)
        Me.PanelControl4.TabIndex = 119
        Me.PanelControl4.TabStop = True
        Me.LabelControl5.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(90, 32)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "② 1cm이상"
        Me.chkUp2_1.Enabled = False
        Me.chkUp2_1.Location = New System.Drawing.Point(100, 8)
        Me.chkUp2_1.Name = "chkUp2_1"
        Me.chkUp2_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_1.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_1.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_1.Properties.AutoWidth = True
        Me.chkUp2_1.Properties.Caption = "Ⅰ"
        Me.chkUp2_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_1.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_1.TabIndex = 111
        Me.chkUp2_2.Enabled = False
        Me.chkUp2_2.Location = New System.Drawing.Point(147, 8)
        Me.chkUp2_2.Name = "chkUp2_2"
        Me.chkUp2_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_2.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_2.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_2.Properties.AutoWidth = True
        Me.chkUp2_2.Properties.Caption = "Ⅱ"
        Me.chkUp2_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_2.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_2.TabIndex = 112
        Me.chkUp2_3.Enabled = False
        Me.chkUp2_3.Location = New System.Drawing.Point(194, 8)
        Me.chkUp2_3.Name = "chkUp2_3"
        Me.chkUp2_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_3.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_3.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_3.Properties.AutoWidth = True
        Me.chkUp2_3.Properties.Caption = "Ⅲ"
        Me.chkUp2_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_3.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_3.TabIndex = 113
        Me.chkUp2_4.Enabled = False
        Me.chkUp2_4.Location = New System.Drawing.Point(241, 8)
        Me.chkUp2_4.Name = "chkUp2_4"
        Me.chkUp2_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_4.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_4.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_4.Properties.AutoWidth = True
        Me.chkUp2_4.Properties.Caption = "Ⅳ"
        Me.chkUp2_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_4.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_4.TabIndex = 114
        Me.chkUp2_5.Enabled = False
        Me.chkUp2_5.Location = New System.Drawing.Point(288, 8)
        Me.chkUp2_5.Name = "chkUp2_5"
        Me.chkUp2_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_5.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_5.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_5.Properties.AutoWidth = True
        Me.chkUp2_5.Properties.Caption = "Ⅴ"
        Me.chkUp2_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_5.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_5.TabIndex = 115
        Me.chkUp2_6.Enabled = False
        Me.chkUp2_6.Location = New System.Drawing.Point(335, 8)
        Me.chkUp2_6.Name = "chkUp2_6"
        Me.chkUp2_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_6.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_6.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_6.Properties.AutoWidth = True
        Me.chkUp2_6.Properties.Caption = "Ⅵ"
        Me.chkUp2_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_6.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_6.TabIndex = 116
        Me.chkUp2_7.Enabled = False
        Me.chkUp2_7.Location = New System.Drawing.Point(382, 8)
        Me.chkUp2_7.Name = "chkUp2_7"
        Me.chkUp2_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_7.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_7.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_7.Properties.AutoWidth = True
        Me.chkUp2_7.Properties.Caption = "Ⅶ"
        Me.chkUp2_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_7.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_7.TabIndex = 117
        Me.chkUp2_8.Enabled = False
        Me.chkUp2_8.Location = New System.Drawing.Point(429, 8)
        Me.chkUp2_8.Name = "chkUp2_8"
        Me.chkUp2_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp2_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp2_8.Properties.Appearance.Options.UseFont = True
        Me.chkUp2_8.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp2_8.Properties.AutoWidth = True
        Me.chkUp2_8.Properties.Caption = "Ⅷ"
        Me.chkUp2_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp2_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp2_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp2_8.Size = New System.Drawing.Size(41, 22)
        Me.chkUp2_8.TabIndex = 118
        Me.StackPanel7.Controls.Add(Me.PanelControl12)
        Me.StackPanel7.Controls.Add(Me.chkUp1_1)
        Me.StackPanel7.Controls.Add(Me.chkUp1_2)
        Me.StackPanel7.Controls.Add(Me.chkUp1_3)
        Me.StackPanel7.Controls.Add(Me.chkUp1_4)
        Me.StackPanel7.Controls.Add(Me.chkUp1_5)
        Me.StackPanel7.Controls.Add(Me.chkUp1_6)
        Me.StackPanel7.Controls.Add(Me.chkUp1_7)
        Me.StackPanel7.Controls.Add(Me.chkUp1_8)
        Me.StackPanel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel7.Location = New System.Drawing.Point(114, 2)
        Me.StackPanel7.Name = "StackPanel7"
        Me.StackPanel7.Size = New System.Drawing.Size(547, 37)
        Me.StackPanel7.TabIndex = 12
        Me.PanelControl12.Appearance.Options.UseTextOptions = True
        Me.PanelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl12.Controls.Add(Me.LabelControl4)
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.LookAndFeel.SkinName = "WXI"
        Me.PanelControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl12.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(94, 36)
        Me.PanelControl12.TabIndex = 103
        Me.PanelControl12.TabStop = True
        Me.LabelControl4.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(90, 32)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "① 1cm미만"
        Me.chkUp1_1.Enabled = False
        Me.chkUp1_1.Location = New System.Drawing.Point(100, 7)
        Me.chkUp1_1.Name = "chkUp1_1"
        Me.chkUp1_1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_1.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_1.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_1.Properties.AutoWidth = True
        Me.chkUp1_1.Properties.Caption = "Ⅰ"
        Me.chkUp1_1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_1.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_1.TabIndex = 104
        Me.chkUp1_2.Enabled = False
        Me.chkUp1_2.Location = New System.Drawing.Point(147, 7)
        Me.chkUp1_2.Name = "chkUp1_2"
        Me.chkUp1_2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_2.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_2.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_2.Properties.AutoWidth = True
        Me.chkUp1_2.Properties.Caption = "Ⅱ"
        Me.chkUp1_2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_2.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_2.TabIndex = 105
        Me.chkUp1_3.Enabled = False
        Me.chkUp1_3.Location = New System.Drawing.Point(194, 7)
        Me.chkUp1_3.Name = "chkUp1_3"
        Me.chkUp1_3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_3.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_3.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_3.Properties.AutoWidth = True
        Me.chkUp1_3.Properties.Caption = "Ⅲ"
        Me.chkUp1_3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_3.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_3.TabIndex = 106
        Me.chkUp1_4.Enabled = False
        Me.chkUp1_4.Location = New System.Drawing.Point(241, 7)
        Me.chkUp1_4.Name = "chkUp1_4"
        Me.chkUp1_4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_4.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_4.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_4.Properties.AutoWidth = True
        Me.chkUp1_4.Properties.Caption = "Ⅳ"
        Me.chkUp1_4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_4.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_4.TabIndex = 107
        Me.chkUp1_5.Enabled = False
        Me.chkUp1_5.Location = New System.Drawing.Point(288, 7)
        Me.chkUp1_5.Name = "chkUp1_5"
        Me.chkUp1_5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_5.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_5.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_5.Properties.AutoWidth = True
        Me.chkUp1_5.Properties.Caption = "Ⅴ"
        Me.chkUp1_5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_5.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_5.TabIndex = 108
        Me.chkUp1_6.Enabled = False
        Me.chkUp1_6.Location = New System.Drawing.Point(335, 7)
        Me.chkUp1_6.Name = "chkUp1_6"
        Me.chkUp1_6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_6.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_6.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_6.Properties.AutoWidth = True
        Me.chkUp1_6.Properties.Caption = "Ⅵ"
        Me.chkUp1_6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_6.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_6.TabIndex = 109
        Me.chkUp1_7.Enabled = False
        Me.chkUp1_7.Location = New System.Drawing.Point(382, 7)
        Me.chkUp1_7.Name = "chkUp1_7"
        Me.chkUp1_7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_7.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_7.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_7.Properties.AutoWidth = True
        Me.chkUp1_7.Properties.Caption = "Ⅶ"
        Me.chkUp1_7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_7.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_7.TabIndex = 110
        Me.chkUp1_8.Enabled = False
        Me.chkUp1_8.Location = New System.Drawing.Point(429, 7)
        Me.chkUp1_8.Name = "chkUp1_8"
        Me.chkUp1_8.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUp1_8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkUp1_8.Properties.Appearance.Options.UseFont = True
        Me.chkUp1_8.Properties.Appearance.Options.UseForeColor = True
        Me.chkUp1_8.Properties.AutoWidth = True
        Me.chkUp1_8.Properties.Caption = "Ⅷ"
        Me.chkUp1_8.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox5
        Me.chkUp1_8.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkUp1_8.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkUp1_8.Size = New System.Drawing.Size(41, 22)
        Me.chkUp1_8.TabIndex = 111
        Me.PanelControl9.Appearance.Options.UseTextOptions = True
        Me.PanelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl9.Controls.Add(Me.LabelControl2)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl9.LookAndFeel.SkinName = "WXI"
        Me.PanelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl9.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(112, 73)
        Me.PanelControl9.TabIndex = 102
        Me.PanelControl9.TabStop = True
        Me.LabelControl2.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.AppearanceDisabled.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(108, 69)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "1. 병변위치"
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(2, 2)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(84, 112)
        Me.pnlHeader.TabIndex = 101
        Me.pnlHeader.TabStop = True
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(80, 108)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "간종괴"
        Me.grp혈청알파태아단백검사상반기.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp혈청알파태아단백검사상반기.Appearance.Options.UseBackColor = True
        Me.grp혈청알파태아단백검사상반기.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp혈청알파태아단백검사상반기.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp혈청알파태아단백검사상반기.AppearanceCaption.Options.UseFont = True
        Me.grp혈청알파태아단백검사상반기.AppearanceCaption.Options.UseForeColor = True
        Me.grp혈청알파태아단백검사상반기.Controls.Add(Me.Tool소견상반기1)
        Me.grp혈청알파태아단백검사상반기.Cursor = System.Windows.Forms.Cursors.Default
        Me.grp혈청알파태아단백검사상반기.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp혈청알파태아단백검사상반기.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp혈청알파태아단백검사상반기.Location = New System.Drawing.Point(0, 63)
        Me.grp혈청알파태아단백검사상반기.Name = "grp혈청알파태아단백검사상반기"
        Me.grp혈청알파태아단백검사상반기.Size = New System.Drawing.Size(751, 181)
        Me.grp혈청알파태아단백검사상반기.TabIndex = 9
        Me.grp혈청알파태아단백검사상반기.Text = "혈청알파태아단백검사"
        Me.Tool소견상반기1.CmbValue1 = ""
        Me.Tool소견상반기1.CmbValue2 = ""
        Me.Tool소견상반기1.CmbValue3 = ""
        Me.Tool소견상반기1.Dock = System.Windows.Forms.DockStyle.Fill
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "일반(정성법)"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 일반(정성법)"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "정밀(EIA)"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 정밀(EIA)"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "정밀(RIA)"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 정밀(RIA)"
        ItemsCollection3.Value = "3"
        Me.Tool소견상반기1.Items1.Add(ItemsCollection1)
        Me.Tool소견상반기1.Items1.Add(ItemsCollection2)
        Me.Tool소견상반기1.Items1.Add(ItemsCollection3)
        Me.Tool소견상반기1.Location = New System.Drawing.Point(2, 29)
        Me.Tool소견상반기1.Name = "Tool소견상반기1"
        Me.Tool소견상반기1.Size = New System.Drawing.Size(747, 150)
        Me.Tool소견상반기1.TabIndex = 10
        Me.Tool초음파상반기.AllEnabled = True
        Me.Tool초음파상반기.AllVisible = True
        Me.Tool초음파상반기.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool초음파상반기.Appearance.Options.UseBackColor = True
        Me.Tool초음파상반기.CmbEnabled1 = True
        Me.Tool초음파상반기.CmbEnabled2 = True
        Me.Tool초음파상반기.CmbEnabled3 = True
        Me.Tool초음파상반기.CmbEnabled4 = True
        Me.Tool초음파상반기.CmbEnabled5 = True
        Me.Tool초음파상반기.CmbEnabled6 = True
        Me.Tool초음파상반기.CmbEnabled7 = True
        Me.Tool초음파상반기.CmbEnableds = True
        Me.Tool초음파상반기.CmbValue1 = ""
        Me.Tool초음파상반기.CmbValue2 = ""
        Me.Tool초음파상반기.CmbValue3 = ""
        Me.Tool초음파상반기.CmbValue4 = ""
        Me.Tool초음파상반기.CmbValue5 = ""
        Me.Tool초음파상반기.CmbValue6 = ""
        Me.Tool초음파상반기.CmbValue7 = ""
        Me.Tool초음파상반기.CmbVisible1 = True
        Me.Tool초음파상반기.CmbVisible2 = True
        Me.Tool초음파상반기.CmbVisible3 = True
        Me.Tool초음파상반기.CmbVisible4 = True
        Me.Tool초음파상반기.CmbVisible5 = True
        Me.Tool초음파상반기.CmbVisible6 = True
        Me.Tool초음파상반기.CmbVisible7 = True
        Me.Tool초음파상반기.CustomSize = New System.Drawing.Size(100, 30)
        Me.Tool초음파상반기.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool초음파상반기.HeaderVaule = "초음파검사/검사소견"
        Me.Tool초음파상반기.HeaderVisible = True
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "1"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 정상"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "지방간"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 지방간"
        ItemsCollection5.Value = "2"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "거친에코"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "3. 거친에코"
        ItemsCollection6.Value = "3"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "간경변"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "4. 간경변"
        ItemsCollection7.Value = "4"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "간남종"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "5. 간남종"
        ItemsCollection8.Value = "5"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "1cm 미만 종괴"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "6. 1cm 미만 종괴"
        ItemsCollection9.Value = "6"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "1cm 이상 고형 종괴"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "7. 1cm 이상 고형 종괴"
        ItemsCollection10.Value = "7"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "기타"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "8. 기타"
        ItemsCollection11.Value = "8"
        Me.Tool초음파상반기.Items1.Add(ItemsCollection4)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection5)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection6)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection7)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection8)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection9)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection10)
        Me.Tool초음파상반기.Items1.Add(ItemsCollection11)
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "정상"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "1. 정상"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "지방간"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "2. 지방간"
        ItemsCollection13.Value = "2"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "거친에코"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "3. 거친에코"
        ItemsCollection14.Value = "3"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "간경변"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "4. 간경변"
        ItemsCollection15.Value = "4"
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "간남종"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "5. 간남종"
        ItemsCollection16.Value = "5"
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "1cm 미만 종괴"
        ItemsCollection17.Score = 0
        ItemsCollection17.Text = "6. 1cm 미만 종괴"
        ItemsCollection17.Value = "6"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "1cm 이상 고형 종괴"
        ItemsCollection18.Score = 0
        ItemsCollection18.Text = "7. 1cm 이상 고형 종괴"
        ItemsCollection18.Value = "7"
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "기타"
        ItemsCollection19.Score = 0
        ItemsCollection19.Text = "8. 기타"
        ItemsCollection19.Value = "8"
        Me.Tool초음파상반기.Items2.Add(ItemsCollection12)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection13)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection14)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection15)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection16)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection17)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection18)
        Me.Tool초음파상반기.Items2.Add(ItemsCollection19)
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "정상"
        ItemsCollection20.Score = 0
        ItemsCollection20.Text = "1. 정상"
        ItemsCollection20.Value = "1"
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "지방간"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "2. 지방간"
        ItemsCollection21.Value = "2"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "거친에코"
        ItemsCollection22.Score = 0
        ItemsCollection22.Text = "3. 거친에코"
        ItemsCollection22.Value = "3"
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "간경변"
        ItemsCollection23.Score = 0
        ItemsCollection23.Text = "4. 간경변"
        ItemsCollection23.Value = "4"
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "간낭종"
        ItemsCollection24.Score = 0
        ItemsCollection24.Text = "5. 간낭종"
        ItemsCollection24.Value = "5"
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "1cm 미만 종괴"
        ItemsCollection25.Score = 0
        ItemsCollection25.Text = "6. 1cm 미만 종괴"
        ItemsCollection25.Value = "6"
        ItemsCollection26.Data = Nothing
        ItemsCollection26.ItemName = "1cm 이상 고형 종괴"
        ItemsCollection26.Score = 0
        ItemsCollection26.Text = "7. 1cm 이상 고형 종괴"
        ItemsCollection26.Value = "7"
        ItemsCollection27.Data = Nothing
        ItemsCollection27.ItemName = "기타"
        ItemsCollection27.Score = 0
        ItemsCollection27.Text = "8. 기타"
        ItemsCollection27.Value = "8"
        Me.Tool초음파상반기.Items3.Add(ItemsCollection20)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection21)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection22)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection23)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection24)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection25)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection26)
        Me.Tool초음파상반기.Items3.Add(ItemsCollection27)
        ItemsCollection28.Data = Nothing
        ItemsCollection28.ItemName = "정상"
        ItemsCollection28.Score = 0
        ItemsCollection28.Text = "1. 정상"
        ItemsCollection28.Value = "1"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "지방간"
        ItemsCollection29.Score = 0
        ItemsCollection29.Text = "2. 지방간"
        ItemsCollection29.Value = "2"
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "거친에코"
        ItemsCollection30.Score = 0
        ItemsCollection30.Text = "3. 거친에코"
        ItemsCollection30.Value = "3"
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "간경변"
        ItemsCollection31.Score = 0
        ItemsCollection31.Text = "4. 간경변"
        ItemsCollection31.Value = "4"
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "간낭종"
        ItemsCollection32.Score = 0
        ItemsCollection32.Text = "5. 간낭종"
        ItemsCollection32.Value = "5"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "1cm 미만 종괴"
        ItemsCollection33.Score = 0
        ItemsCollection33.Text = "6. 1cm 미만 종괴"
        ItemsCollection33.Value = "6"
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "1cm 이상 고형 종괴"
        ItemsCollection34.Score = 0
        ItemsCollection34.Text = "7. 1cm 이상 고형 종괴"
        ItemsCollection34.Value = "7"
        ItemsCollection35.Data = Nothing
        ItemsCollection35.ItemName = "기타"
        ItemsCollection35.Score = 0
        ItemsCollection35.Text = "8. 기타"
        ItemsCollection35.Value = "8"
        Me.Tool초음파상반기.Items4.Add(ItemsCollection28)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection29)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection30)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection31)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection32)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection33)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection34)
        Me.Tool초음파상반기.Items4.Add(ItemsCollection35)
        ItemsCollection36.Data = Nothing
        ItemsCollection36.ItemName = "정상"
        ItemsCollection36.Score = 0
        ItemsCollection36.Text = "1. 정상"
        ItemsCollection36.Value = "1"
        ItemsCollection37.Data = Nothing
        ItemsCollection37.ItemName = "지방간"
        ItemsCollection37.Score = 0
        ItemsCollection37.Text = "2. 지방간"
        ItemsCollection37.Value = "2"
        ItemsCollection38.Data = Nothing
        ItemsCollection38.ItemName = "거친에코"
        ItemsCollection38.Score = 0
        ItemsCollection38.Text = "3. 거친에코"
        ItemsCollection38.Value = "3"
        ItemsCollection39.Data = Nothing
        ItemsCollection39.ItemName = "간경변"
        ItemsCollection39.Score = 0
        ItemsCollection39.Text = "4. 간경변"
        ItemsCollection39.Value = "4"
        ItemsCollection40.Data = Nothing
        ItemsCollection40.ItemName = "간낭종"
        ItemsCollection40.Score = 0
        ItemsCollection40.Text = "5. 간낭종"
        ItemsCollection40.Value = "5"
        ItemsCollection41.Data = Nothing
        ItemsCollection41.ItemName = "1cm 미만 종괴"
        ItemsCollection41.Score = 0
        ItemsCollection41.Text = "6. 1cm 미만 종괴"
        ItemsCollection41.Value = "6"
        ItemsCollection42.Data = Nothing
        ItemsCollection42.ItemName = "1cm 이상 고형 종괴"
        ItemsCollection42.Score = 0
        ItemsCollection42.Text = "7. 1cm  이상 고형 종괴"
        ItemsCollection42.Value = "7"
        ItemsCollection43.Data = Nothing
        ItemsCollection43.ItemName = "기타"
        ItemsCollection43.Score = 0
        ItemsCollection43.Text = "8. 기타"
        ItemsCollection43.Value = "8"
        Me.Tool초음파상반기.Items5.Add(ItemsCollection36)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection37)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection38)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection39)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection40)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection41)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection42)
        Me.Tool초음파상반기.Items5.Add(ItemsCollection43)
    End Sub

End Class
