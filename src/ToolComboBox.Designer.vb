<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolComboBox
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.cmb = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(140, 36)
        Me.pnlHeader.TabIndex = 2
        Me.pnlHeader.TabStop = True
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.Appearance.Options.UseTextOptions = True
        Me.lbTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(136, 32)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "술종류"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.cmb)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(140, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(271, 36)
        Me.StackPanel1.TabIndex = 3
        '
        'cmb
        '
        Me.cmb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmb.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmb.IsStopKey = False
        Me.cmb.Location = New System.Drawing.Point(3, 5)
        Me.cmb.Name = "cmb"
        Me.cmb.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmb.NoTextBorderWidth = 3
        Me.cmb.Properties.AutoComplete = False
        Me.cmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmb.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmb.Size = New System.Drawing.Size(120, 26)
        Me.cmb.TabIndex = 2
        '
        'ToolComboBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ToolComboBox"
        Me.Size = New System.Drawing.Size(411, 36)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.cmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmb As DevExpressLib.ComboBoxEditL.ComboBoxEditL

End Class
