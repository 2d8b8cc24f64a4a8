<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolDoctors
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
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.txtNumber = New DevExpressLib.TextEditL.TextEditCst()
        Me.btnsearch = New DevExpress.XtraEditors.SimpleButton()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.txtNumber)
        Me.StackPanel1.Controls.Add(Me.btnsearch)
        Me.StackPanel1.Controls.Add(Me.txtName)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(140, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(472, 34)
        Me.StackPanel1.TabIndex = 1
        '
        'txtNumber
        '
        Me.txtNumber.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtNumber.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNumber.IsStopKey = False
        Me.txtNumber.Location = New System.Drawing.Point(3, 3)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtNumber.NoTextBorderWidth = 3
        Me.txtNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNumber.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNumber.Properties.AutoHeight = False
        Me.txtNumber.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtNumber.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumber.Properties.ReadOnly = True
        Me.txtNumber.Size = New System.Drawing.Size(100, 28)
        Me.txtNumber.TabIndex = 4
        '
        'btnsearch
        '
        Me.btnsearch.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnsearch.ImageOptions.SvgImage = Global.tallaLia.My.Resources.Resources.actions_zoom3
        Me.btnsearch.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnsearch.Location = New System.Drawing.Point(106, 3)
        Me.btnsearch.LookAndFeel.SkinName = "WXI"
        Me.btnsearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnsearch.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(32, 28)
        Me.btnsearch.TabIndex = 304
        Me.btnsearch.TabStop = False
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(138, 3)
        Me.txtName.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.Appearance.Options.UseTextOptions = True
        Me.txtName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtName.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtName.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.txtName.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtName.Properties.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(100, 28)
        Me.txtName.TabIndex = 5
        Me.txtName.TabStop = False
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
        Me.pnlHeader.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(140, 34)
        Me.pnlHeader.TabIndex = 1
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
        Me.lbTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(136, 30)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "의사"
        '
        'ToolDoctors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "ToolDoctors"
        Me.Size = New System.Drawing.Size(612, 34)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnsearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNumber As DevExpressLib.TextEditL.TextEditCst

End Class
