<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolClaim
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
        Me.txtClaim = New DevExpress.XtraEditors.TextEdit()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtClaim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtClaim
        '
        Me.txtClaim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtClaim.Location = New System.Drawing.Point(3, 2)
        Me.txtClaim.Name = "txtClaim"
        Me.txtClaim.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txtClaim.Properties.Appearance.Options.UseFont = True
        Me.txtClaim.Properties.Appearance.Options.UseTextOptions = True
        Me.txtClaim.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtClaim.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtClaim.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.txtClaim.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtClaim.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtClaim.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtClaim.Properties.MaskSettings.Set("mask", "n0")
        Me.txtClaim.Properties.ReadOnly = True
        Me.txtClaim.Properties.UseMaskAsDisplayFormat = True
        Me.txtClaim.Size = New System.Drawing.Size(72, 28)
        Me.txtClaim.TabIndex = 5
        Me.txtClaim.TabStop = False
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.txtClaim)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(59, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(80, 33)
        Me.StackPanel1.TabIndex = 2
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
        Me.pnlHeader.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(59, 33)
        Me.pnlHeader.TabIndex = 3
        Me.pnlHeader.TabStop = True
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.Appearance.Options.UseTextOptions = True
        Me.lbTop.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(55, 29)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "청구액"
        '
        'ToolClaim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "ToolClaim"
        Me.Size = New System.Drawing.Size(139, 33)
        CType(Me.txtClaim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtClaim As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
End Class
