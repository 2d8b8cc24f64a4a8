<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolLiverCancer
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
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.cmb1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL2 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL3 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL4 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL5 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ComboBoxEditL6 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.cmb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditL6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(78, 227)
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
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(74, 223)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "검사소견"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.cmb1)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL1)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL2)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL3)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL4)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL5)
        Me.StackPanel1.Controls.Add(Me.ComboBoxEditL6)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.TopDown
        Me.StackPanel1.Location = New System.Drawing.Point(78, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(166, 227)
        Me.StackPanel1.TabIndex = 3
        '
        'cmb1
        '
        Me.cmb1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmb1.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmb1.IsStopKey = False
        Me.cmb1.Location = New System.Drawing.Point(8, 3)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmb1.NoTextBorderWidth = 3
        Me.cmb1.Properties.AutoComplete = False
        Me.cmb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmb1.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmb1.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmb1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmb1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb1.Size = New System.Drawing.Size(150, 26)
        Me.cmb1.TabIndex = 2
        '
        'ComboBoxEditL1
        '
        Me.ComboBoxEditL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL1.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL1.IsStopKey = False
        Me.ComboBoxEditL1.Location = New System.Drawing.Point(8, 35)
        Me.ComboBoxEditL1.Name = "ComboBoxEditL1"
        Me.ComboBoxEditL1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL1.NoTextBorderWidth = 3
        Me.ComboBoxEditL1.Properties.AutoComplete = False
        Me.ComboBoxEditL1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL1.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL1.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL1.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL1.TabIndex = 3
        '
        'ComboBoxEditL2
        '
        Me.ComboBoxEditL2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL2.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL2.IsStopKey = False
        Me.ComboBoxEditL2.Location = New System.Drawing.Point(8, 67)
        Me.ComboBoxEditL2.Name = "ComboBoxEditL2"
        Me.ComboBoxEditL2.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL2.NoTextBorderWidth = 3
        Me.ComboBoxEditL2.Properties.AutoComplete = False
        Me.ComboBoxEditL2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL2.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL2.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL2.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL2.TabIndex = 4
        '
        'ComboBoxEditL3
        '
        Me.ComboBoxEditL3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL3.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL3.IsStopKey = False
        Me.ComboBoxEditL3.Location = New System.Drawing.Point(8, 99)
        Me.ComboBoxEditL3.Name = "ComboBoxEditL3"
        Me.ComboBoxEditL3.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL3.NoTextBorderWidth = 3
        Me.ComboBoxEditL3.Properties.AutoComplete = False
        Me.ComboBoxEditL3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL3.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL3.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL3.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL3.TabIndex = 5
        '
        'ComboBoxEditL4
        '
        Me.ComboBoxEditL4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL4.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL4.IsStopKey = False
        Me.ComboBoxEditL4.Location = New System.Drawing.Point(8, 131)
        Me.ComboBoxEditL4.Name = "ComboBoxEditL4"
        Me.ComboBoxEditL4.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL4.NoTextBorderWidth = 3
        Me.ComboBoxEditL4.Properties.AutoComplete = False
        Me.ComboBoxEditL4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL4.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL4.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL4.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL4.TabIndex = 6
        '
        'ComboBoxEditL5
        '
        Me.ComboBoxEditL5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL5.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL5.IsStopKey = False
        Me.ComboBoxEditL5.Location = New System.Drawing.Point(8, 163)
        Me.ComboBoxEditL5.Name = "ComboBoxEditL5"
        Me.ComboBoxEditL5.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL5.NoTextBorderWidth = 3
        Me.ComboBoxEditL5.Properties.AutoComplete = False
        Me.ComboBoxEditL5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL5.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL5.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL5.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL5.TabIndex = 7
        '
        'ComboBoxEditL6
        '
        Me.ComboBoxEditL6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEditL6.FocusBorderColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL6.IsStopKey = False
        Me.ComboBoxEditL6.Location = New System.Drawing.Point(8, 195)
        Me.ComboBoxEditL6.Name = "ComboBoxEditL6"
        Me.ComboBoxEditL6.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.ComboBoxEditL6.NoTextBorderWidth = 3
        Me.ComboBoxEditL6.Properties.AutoComplete = False
        Me.ComboBoxEditL6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEditL6.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.ComboBoxEditL6.Properties.LookAndFeel.SkinName = "WXI"
        Me.ComboBoxEditL6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEditL6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditL6.Size = New System.Drawing.Size(150, 26)
        Me.ComboBoxEditL6.TabIndex = 8
        '
        'ToolLiverCancer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "ToolLiverCancer"
        Me.Size = New System.Drawing.Size(244, 227)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.cmb1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditL6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmb1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL2 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL3 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL4 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL5 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents ComboBoxEditL6 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
End Class
