<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolGeneral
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
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.cmb1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.txtValue1 = New DevExpressLib.TextEditL.TextEditCst()
        Me.cmb2 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.txtValue2 = New DevExpressLib.TextEditL.TextEditCst()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.lbName)
        Me.StackPanel1.Controls.Add(Me.cmb1)
        Me.StackPanel1.Controls.Add(Me.txtValue1)
        Me.StackPanel1.Controls.Add(Me.cmb2)
        Me.StackPanel1.Controls.Add(Me.txtValue2)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(674, 42)
        Me.StackPanel1.TabIndex = 0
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
        Me.lbName.Location = New System.Drawing.Point(3, 8)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(146, 19)
        Me.lbName.TabIndex = 0
        Me.lbName.Text = "값1"
        '
        'cmb1
        '
        Me.cmb1.Location = New System.Drawing.Point(155, 4)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb1.Size = New System.Drawing.Size(100, 28)
        Me.cmb1.TabIndex = 1
        '
        'txtValue1
        '
        Me.txtValue1.Location = New System.Drawing.Point(261, 3)
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtValue1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtValue1.Size = New System.Drawing.Size(100, 28)
        Me.txtValue1.TabIndex = 2
        '
        'cmb2
        '
        Me.cmb2.Location = New System.Drawing.Point(367, 4)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb2.Size = New System.Drawing.Size(100, 28)
        Me.cmb2.TabIndex = 3
        '
        'txtValue2
        '
        Me.txtValue2.Location = New System.Drawing.Point(473, 3)
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtValue2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtValue2.Size = New System.Drawing.Size(100, 28)
        Me.txtValue2.TabIndex = 4
        '
        'ToolGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Name = "ToolGeneral"
        Me.Size = New System.Drawing.Size(674, 42)
        Me.StackPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmb1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents txtValue1 As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents cmb2 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents txtValue2 As DevExpressLib.TextEditL.TextEditCst

End Class
