<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancerTextBox
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CancerTextBox))
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.txtValue = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.Options.UseTextOptions = True
        Me.PanelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.PanelControl6.Controls.Add(Me.lbName)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(0, 26)
        Me.PanelControl6.LookAndFeel.SkinName = "WXI"
        Me.PanelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(117, 160)
        Me.PanelControl6.TabIndex = 11
        Me.PanelControl6.TabStop = True
        '
        'lbName
        '
        Me.lbName.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseBackColor = True
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbName.Location = New System.Drawing.Point(2, 2)
        Me.lbName.Name = "lbName"
        Me.lbName.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbName.Size = New System.Drawing.Size(113, 156)
        Me.lbName.TabIndex = 0
        Me.lbName.Text = "상담내용   "
        '
        'lbTop
        '
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbTop.ImageOptions.Image = CType(resources.GetObject("lbTop.ImageOptions.Image"), System.Drawing.Image)
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(458, 26)
        Me.lbTop.TabIndex = 27
        Me.lbTop.Tag = ""
        Me.lbTop.Text = "값1"
        '
        'txtValue
        '
        Me.txtValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValue.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtValue.Location = New System.Drawing.Point(117, 26)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtValue.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtValue.Size = New System.Drawing.Size(341, 160)
        Me.txtValue.TabIndex = 28
        '
        'CancerTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "CancerTextBox"
        Me.Size = New System.Drawing.Size(458, 186)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValue As DevExpress.XtraEditors.MemoEdit
End Class
