<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub음주관련문항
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.grp음주 = New DevExpress.XtraEditors.GroupControl()
        Me.txt횟수7 = New DevExpressLib.TextEditL.TextEditCst()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lb7_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lb7 = New DevExpress.XtraEditors.LabelControl()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.cmb7 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.Tool음주량7_2 = New tallaLia.Tool음주량()
        Me.Tool음주량7_1 = New tallaLia.Tool음주량()
        CType(Me.grp음주, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp음주.SuspendLayout()
        CType(Me.txt횟수7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(713, 3)
        Me.lbTop.TabIndex = 22
        '
        'grp음주
        '
        Me.grp음주.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp음주.Appearance.Options.UseBackColor = True
        Me.grp음주.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp음주.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp음주.AppearanceCaption.Options.UseFont = True
        Me.grp음주.AppearanceCaption.Options.UseForeColor = True
        Me.grp음주.Controls.Add(Me.txt횟수7)
        Me.grp음주.Controls.Add(Me.LabelControl1)
        Me.grp음주.Controls.Add(Me.lb7_1)
        Me.grp음주.Controls.Add(Me.lb7)
        Me.grp음주.Controls.Add(Me.lbunit)
        Me.grp음주.Controls.Add(Me.cmb7)
        Me.grp음주.Controls.Add(Me.Tool음주량7_2)
        Me.grp음주.Controls.Add(Me.Tool음주량7_1)
        Me.grp음주.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp음주.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp음주.Location = New System.Drawing.Point(0, 3)
        Me.grp음주.Name = "grp음주"
        Me.grp음주.Size = New System.Drawing.Size(713, 465)
        Me.grp음주.TabIndex = 0
        Me.grp음주.Text = "음주관련문항"
        '
        'txt횟수7
        '
        Me.txt횟수7.FocusBorderColor = System.Drawing.Color.Blue
        Me.txt횟수7.IsStopKey = False
        Me.txt횟수7.Location = New System.Drawing.Point(615, 31)
        Me.txt횟수7.Name = "txt횟수7"
        Me.txt횟수7.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txt횟수7.NoTextBorderWidth = 3
        Me.txt횟수7.Properties.Appearance.Options.UseTextOptions = True
        Me.txt횟수7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txt횟수7.Properties.AutoHeight = False
        Me.txt횟수7.Properties.LookAndFeel.SkinName = "WXI"
        Me.txt횟수7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt횟수7.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txt횟수7.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txt횟수7.Properties.MaskSettings.Set("mask", "###")
        Me.txt횟수7.Size = New System.Drawing.Size(60, 28)
        Me.txt횟수7.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(11, 256)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.LabelControl1.Size = New System.Drawing.Size(444, 23)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "7-2.하루 동안 가장 많이 마셨던 음주량은 어느 정도입니까?"
        '
        'lb7_1
        '
        Me.lb7_1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb7_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb7_1.Appearance.Options.UseFont = True
        Me.lb7_1.Appearance.Options.UseForeColor = True
        Me.lb7_1.Appearance.Options.UseTextOptions = True
        Me.lb7_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lb7_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb7_1.Location = New System.Drawing.Point(11, 58)
        Me.lb7_1.Name = "lb7_1"
        Me.lb7_1.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb7_1.Size = New System.Drawing.Size(395, 23)
        Me.lb7_1.TabIndex = 40
        Me.lb7_1.Text = "7-1.술을 마시는 날은 보통 어느 정도 마십니까?"
        '
        'lb7
        '
        Me.lb7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb7.Appearance.Options.UseFont = True
        Me.lb7.Appearance.Options.UseForeColor = True
        Me.lb7.Appearance.Options.UseTextOptions = True
        Me.lb7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lb7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb7.Location = New System.Drawing.Point(11, 30)
        Me.lb7.Name = "lb7"
        Me.lb7.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb7.Size = New System.Drawing.Size(395, 23)
        Me.lb7.TabIndex = 39
        Me.lb7.Text = "7. 술을 마시는 횟수는 어느 정도입니까?"
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.Location = New System.Drawing.Point(678, 41)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(14, 13)
        Me.lbunit.TabIndex = 38
        Me.lbunit.Text = "회"
        '
        'cmb7
        '
        Me.cmb7.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmb7.IsStopKey = False
        Me.cmb7.Location = New System.Drawing.Point(467, 31)
        Me.cmb7.Name = "cmb7"
        Me.cmb7.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmb7.NoTextBorderWidth = 3
        Me.cmb7.Properties.AutoComplete = False
        Me.cmb7.Properties.AutoHeight = False
        Me.cmb7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.cmb7.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmb7.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmb7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmb7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb7.Size = New System.Drawing.Size(142, 28)
        Me.cmb7.TabIndex = 1
        '
        'Tool음주량7_2
        '
        Me.Tool음주량7_2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Tool음주량7_2.Appearance.Options.UseForeColor = True
        Me.Tool음주량7_2.Isenabled = True
        Me.Tool음주량7_2.Location = New System.Drawing.Point(11, 283)
        Me.Tool음주량7_2.Name = "Tool음주량7_2"
        Me.Tool음주량7_2.Size = New System.Drawing.Size(695, 167)
        Me.Tool음주량7_2.TabIndex = 4
        '
        'Tool음주량7_1
        '
        Me.Tool음주량7_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Tool음주량7_1.Appearance.Options.UseForeColor = True
        Me.Tool음주량7_1.Isenabled = True
        Me.Tool음주량7_1.Location = New System.Drawing.Point(11, 87)
        Me.Tool음주량7_1.Name = "Tool음주량7_1"
        Me.Tool음주량7_1.Size = New System.Drawing.Size(695, 167)
        Me.Tool음주량7_1.TabIndex = 3
        '
        'Sub음주관련문항
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp음주)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub음주관련문항"
        Me.Size = New System.Drawing.Size(713, 468)
        CType(Me.grp음주, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp음주.ResumeLayout(False)
        Me.grp음주.PerformLayout()
        CType(Me.txt횟수7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp음주 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Tool음주량7_1 As Tool음주량
    Friend WithEvents Tool음주량7_2 As Tool음주량
    Friend WithEvents cmb7 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb7_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt횟수7 As DevExpressLib.TextEditL.TextEditCst
End Class
