<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CancerTools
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
        Me.lbLine = New DevExpress.XtraEditors.LabelControl()
        Me.pnlBody = New DevExpress.Utils.Layout.StackPanel()
        Me.cmb1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb2 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb3 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb4 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb5 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb6 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.cmb7 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.lbText = New DevExpress.XtraEditors.LabelControl()
        Me.txtUnit = New DevExpress.XtraEditors.TextEdit()
        Me.lbUnit = New DevExpress.XtraEditors.LabelControl()
        Me.pnlHeader.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(911, 30)
        Me.pnlHeader.TabIndex = 100
        '
        'lbTop
        '
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(907, 26)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "Header"
        '
        'lbLine
        '
        Me.lbLine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbLine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbLine.Location = New System.Drawing.Point(3, 3)
        Me.lbLine.Name = "lbLine"
        Me.lbLine.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbLine.Size = New System.Drawing.Size(799, 30)
        Me.pnlBody.SetStretched(Me.lbLine, True)
        Me.lbLine.TabIndex = 101
        Me.lbLine.Text = "text"
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.lbLine)
        Me.pnlBody.Controls.Add(Me.cmb1)
        Me.pnlBody.Controls.Add(Me.cmb2)
        Me.pnlBody.Controls.Add(Me.cmb3)
        Me.pnlBody.Controls.Add(Me.cmb4)
        Me.pnlBody.Controls.Add(Me.cmb5)
        Me.pnlBody.Controls.Add(Me.cmb6)
        Me.pnlBody.Controls.Add(Me.cmb7)
        Me.pnlBody.Controls.Add(Me.txtValue)
        Me.pnlBody.Controls.Add(Me.lbText)
        Me.pnlBody.Controls.Add(Me.txtUnit)
        Me.pnlBody.Controls.Add(Me.lbUnit)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 30)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(911, 36)
        Me.pnlBody.TabIndex = 0
        '
        'cmb1
        '
        Me.cmb1.Location = New System.Drawing.Point(3, 3)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb1.Size = New System.Drawing.Size(100, 30)
        Me.cmb1.TabIndex = 0
        '
        'cmb2
        '
        Me.cmb2.Location = New System.Drawing.Point(109, 3)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb2.Size = New System.Drawing.Size(100, 30)
        Me.cmb2.TabIndex = 1
        '
        'cmb3
        '
        Me.cmb3.Location = New System.Drawing.Point(215, 3)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb3.Size = New System.Drawing.Size(100, 30)
        Me.cmb3.TabIndex = 2
        '
        'cmb4
        '
        Me.cmb4.Location = New System.Drawing.Point(321, 3)
        Me.cmb4.Name = "cmb4"
        Me.cmb4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb4.Size = New System.Drawing.Size(100, 30)
        Me.cmb4.TabIndex = 3
        '
        'cmb5
        '
        Me.cmb5.Location = New System.Drawing.Point(427, 3)
        Me.cmb5.Name = "cmb5"
        Me.cmb5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb5.Size = New System.Drawing.Size(100, 30)
        Me.cmb5.TabIndex = 4
        '
        'cmb6
        '
        Me.cmb6.Location = New System.Drawing.Point(533, 3)
        Me.cmb6.Name = "cmb6"
        Me.cmb6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb6.Size = New System.Drawing.Size(100, 30)
        Me.cmb6.TabIndex = 5
        '
        'cmb7
        '
        Me.cmb7.Location = New System.Drawing.Point(639, 3)
        Me.cmb7.Name = "cmb7"
        Me.cmb7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb7.Size = New System.Drawing.Size(100, 30)
        Me.cmb7.TabIndex = 6
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(745, 3)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(300, 28)
        Me.txtValue.TabIndex = 7
        '
        'lbText
        '
        Me.lbText.Location = New System.Drawing.Point(1051, 10)
        Me.lbText.Name = "lbText"
        Me.lbText.Size = New System.Drawing.Size(60, 14)
        Me.lbText.TabIndex = 8
        Me.lbText.Text = "("
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(1117, 3)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(60, 28)
        Me.txtUnit.TabIndex = 9
        '
        'lbUnit
        '
        Me.lbUnit.Location = New System.Drawing.Point(1183, 10)
        Me.lbUnit.Name = "lbUnit"
        Me.lbUnit.Size = New System.Drawing.Size(30, 14)
        Me.lbUnit.TabIndex = 10
        Me.lbUnit.Text = ")"
        '
        'CancerTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "CancerTools"
        Me.Size = New System.Drawing.Size(911, 66)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbLine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlBody As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmb1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb2 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb3 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb4 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb5 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb6 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents cmb7 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUnit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbUnit As DevExpress.XtraEditors.LabelControl

End Class
