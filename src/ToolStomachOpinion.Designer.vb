<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolStomachOpinion
    Inherits CheckBoxTools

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
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.chk1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkkita = New DevExpress.XtraEditors.CheckEdit()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(90, 36)
        Me.pnlHeader.TabIndex = 100
        Me.pnlHeader.TabStop = True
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
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "Header"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.cmb)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(90, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(459, 36)
        Me.StackPanel1.TabIndex = 0
        '
        'cmb
        '
        Me.cmb.Location = New System.Drawing.Point(3, 3)
        Me.cmb.Name = "cmb"
        Me.cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb.Size = New System.Drawing.Size(200, 30)
        Me.cmb.TabIndex = 0
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.chk1)
        Me.StackPanel2.Controls.Add(Me.chk2)
        Me.StackPanel2.Controls.Add(Me.chk3)
        Me.StackPanel2.Controls.Add(Me.chk4)
        Me.StackPanel2.Controls.Add(Me.chk5)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(90, 36)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(459, 36)
        Me.StackPanel2.TabIndex = 1
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.chk6)
        Me.StackPanel3.Controls.Add(Me.chk7)
        Me.StackPanel3.Controls.Add(Me.chk8)
        Me.StackPanel3.Controls.Add(Me.chk9)
        Me.StackPanel3.Controls.Add(Me.chk10)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(90, 72)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(459, 36)
        Me.StackPanel3.TabIndex = 2
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.chkkita)
        Me.StackPanel4.Controls.Add(Me.txtValue)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel4.Location = New System.Drawing.Point(90, 108)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(459, 36)
        Me.StackPanel4.TabIndex = 3
        '
        'chk1
        '
        Me.chk1.Location = New System.Drawing.Point(3, 6)
        Me.chk1.Name = "chk1"
        Me.chk1.Properties.AutoWidth = True
        Me.chk1.Properties.Caption = "chk1"
        Me.chk1.Size = New System.Drawing.Size(100, 22)
        Me.chk1.TabIndex = 1
        '
        'chk2
        '
        Me.chk2.Location = New System.Drawing.Point(113, 6)
        Me.chk2.Name = "chk2"
        Me.chk2.Properties.AutoWidth = True
        Me.chk2.Properties.Caption = "chk2"
        Me.chk2.Size = New System.Drawing.Size(100, 22)
        Me.chk2.TabIndex = 2
        '
        'chk3
        '
        Me.chk3.Location = New System.Drawing.Point(223, 6)
        Me.chk3.Name = "chk3"
        Me.chk3.Properties.AutoWidth = True
        Me.chk3.Properties.Caption = "chk3"
        Me.chk3.Size = New System.Drawing.Size(100, 22)
        Me.chk3.TabIndex = 3
        '
        'chk4
        '
        Me.chk4.Location = New System.Drawing.Point(333, 6)
        Me.chk4.Name = "chk4"
        Me.chk4.Properties.AutoWidth = True
        Me.chk4.Properties.Caption = "chk4"
        Me.chk4.Size = New System.Drawing.Size(100, 22)
        Me.chk4.TabIndex = 4
        '
        'chk5
        '
        Me.chk5.Location = New System.Drawing.Point(443, 6)
        Me.chk5.Name = "chk5"
        Me.chk5.Properties.AutoWidth = True
        Me.chk5.Properties.Caption = "chk5"
        Me.chk5.Size = New System.Drawing.Size(100, 22)
        Me.chk5.TabIndex = 5
        '
        'chk6
        '
        Me.chk6.Location = New System.Drawing.Point(3, 6)
        Me.chk6.Name = "chk6"
        Me.chk6.Properties.AutoWidth = True
        Me.chk6.Properties.Caption = "chk6"
        Me.chk6.Size = New System.Drawing.Size(100, 22)
        Me.chk6.TabIndex = 1
        '
        'chk7
        '
        Me.chk7.Location = New System.Drawing.Point(113, 6)
        Me.chk7.Name = "chk7"
        Me.chk7.Properties.AutoWidth = True
        Me.chk7.Properties.Caption = "chk7"
        Me.chk7.Size = New System.Drawing.Size(100, 22)
        Me.chk7.TabIndex = 2
        '
        'chk8
        '
        Me.chk8.Location = New System.Drawing.Point(223, 6)
        Me.chk8.Name = "chk8"
        Me.chk8.Properties.AutoWidth = True
        Me.chk8.Properties.Caption = "chk8"
        Me.chk8.Size = New System.Drawing.Size(100, 22)
        Me.chk8.TabIndex = 3
        '
        'chk9
        '
        Me.chk9.Location = New System.Drawing.Point(333, 6)
        Me.chk9.Name = "chk9"
        Me.chk9.Properties.AutoWidth = True
        Me.chk9.Properties.Caption = "chk9"
        Me.chk9.Size = New System.Drawing.Size(100, 22)
        Me.chk9.TabIndex = 4
        '
        'chk10
        '
        Me.chk10.Location = New System.Drawing.Point(443, 6)
        Me.chk10.Name = "chk10"
        Me.chk10.Properties.AutoWidth = True
        Me.chk10.Properties.Caption = "chk10"
        Me.chk10.Size = New System.Drawing.Size(100, 22)
        Me.chk10.TabIndex = 5
        '
        'chkkita
        '
        Me.chkkita.Location = New System.Drawing.Point(3, 6)
        Me.chkkita.Name = "chkkita"
        Me.chkkita.Properties.AutoWidth = True
        Me.chkkita.Properties.Caption = "chkkita"
        Me.chkkita.Size = New System.Drawing.Size(100, 22)
        Me.chkkita.TabIndex = 1
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(113, 3)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(300, 28)
        Me.txtValue.TabIndex = 2
        '
        'ToolStomachOpinion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel4)
        Me.Controls.Add(Me.StackPanel3)
        Me.Controls.Add(Me.StackPanel2)
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "ToolStomachOpinion"
        Me.Size = New System.Drawing.Size(549, 144)
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmb As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chk1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkkita As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit

End Class
