<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toolcheckup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Toolcheckup))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.txtValue1 = New DevExpressLib.TextEditL.TextEditCst()
        Me.cmbvalue1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.txtValue2 = New DevExpressLib.TextEditL.TextEditCst()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.chkValue = New DevExpress.XtraEditors.CheckEdit()
        Me.Ymd = New DevExpressLib.Controls.DateEditSg()
        Me.Panel1.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.txtValue1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbvalue1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.StackPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 35)
        Me.Panel1.TabIndex = 0
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.lbName)
        Me.StackPanel1.Controls.Add(Me.txtValue1)
        Me.StackPanel1.Controls.Add(Me.cmbvalue1)
        Me.StackPanel1.Controls.Add(Me.txtValue2)
        Me.StackPanel1.Controls.Add(Me.lbunit)
        Me.StackPanel1.Controls.Add(Me.chkValue)
        Me.StackPanel1.Controls.Add(Me.Ymd)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(712, 35)
        Me.StackPanel1.TabIndex = 278
        '
        'lbName
        '
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbName.ImageOptions.Image = CType(resources.GetObject("lbName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbName.Location = New System.Drawing.Point(3, 8)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(146, 19)
        Me.lbName.TabIndex = 0
        Me.lbName.Tag = ""
        Me.lbName.Text = "값1"
        '
        'txtValue1
        '
        Me.txtValue1.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtValue1.IsStopKey = False
        Me.txtValue1.Location = New System.Drawing.Point(155, 3)
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtValue1.NoTextBorderWidth = 3
        Me.txtValue1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtValue1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtValue1.Properties.AutoHeight = False
        Me.txtValue1.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtValue1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtValue1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtValue1.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtValue1.Size = New System.Drawing.Size(100, 28)
        Me.txtValue1.TabIndex = 1
        '
        'cmbvalue1
        '
        Me.cmbvalue1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmbvalue1.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbvalue1.IsStopKey = False
        Me.cmbvalue1.Location = New System.Drawing.Point(261, 4)
        Me.cmbvalue1.Name = "cmbvalue1"
        Me.cmbvalue1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbvalue1.NoTextBorderWidth = 3
        Me.cmbvalue1.Properties.AutoComplete = False
        Me.cmbvalue1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbvalue1.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmbvalue1.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmbvalue1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbvalue1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbvalue1.Size = New System.Drawing.Size(150, 26)
        Me.cmbvalue1.TabIndex = 2
        '
        'txtValue2
        '
        Me.txtValue2.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtValue2.IsStopKey = False
        Me.txtValue2.Location = New System.Drawing.Point(417, 3)
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtValue2.NoTextBorderWidth = 3
        Me.txtValue2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtValue2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtValue2.Properties.AutoHeight = False
        Me.txtValue2.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtValue2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtValue2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtValue2.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtValue2.Size = New System.Drawing.Size(100, 28)
        Me.txtValue2.TabIndex = 9
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbunit.Location = New System.Drawing.Point(523, 11)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(20, 13)
        Me.lbunit.TabIndex = 4
        Me.lbunit.Text = "값2"
        '
        'chkValue
        '
        Me.chkValue.Location = New System.Drawing.Point(549, 6)
        Me.chkValue.Name = "chkValue"
        Me.chkValue.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkValue.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkValue.Properties.Appearance.Options.UseFont = True
        Me.chkValue.Properties.Appearance.Options.UseForeColor = True
        Me.chkValue.Properties.AutoWidth = True
        Me.chkValue.Properties.Caption = "체크박스"
        Me.chkValue.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chkValue.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkValue.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkValue.Size = New System.Drawing.Size(79, 22)
        Me.chkValue.TabIndex = 5
        '
        'Ymd
        '
        Me.Ymd.EditValue = Nothing
        Me.Ymd.FocusBorderColor = System.Drawing.Color.Blue
        Me.Ymd.IsStopKey = False
        Me.Ymd.Location = New System.Drawing.Point(634, 3)
        Me.Ymd.Name = "Ymd"
        Me.Ymd.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.Ymd.NoTextBorderWidth = 3
        Me.Ymd.Properties.AutoHeight = False
        Me.Ymd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Ymd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Ymd.Properties.LookAndFeel.SkinName = "WXI"
        Me.Ymd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        CType(Me.Ymd.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaskSettings.Set("useAdvancingCaret", True)
        Me.Ymd.Size = New System.Drawing.Size(150, 28)
        Me.Ymd.TabIndex = 10
        '
        'Toolcheckup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Toolcheckup"
        Me.Size = New System.Drawing.Size(712, 35)
        Me.Panel1.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.txtValue1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbvalue1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkValue As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbvalue1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents txtValue1 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents txtValue2 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents Ymd As DevExpressLib.Controls.DateEditSg
End Class
