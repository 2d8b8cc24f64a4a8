<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CancerROrL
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
        Me.chk1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk7 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.pnlHeader.SuspendLayout()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(90, 43)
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
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "Header"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.chk1)
        Me.StackPanel1.Controls.Add(Me.chk2)
        Me.StackPanel1.Controls.Add(Me.chk3)
        Me.StackPanel1.Controls.Add(Me.chk4)
        Me.StackPanel1.Controls.Add(Me.chk5)
        Me.StackPanel1.Controls.Add(Me.chk6)
        Me.StackPanel1.Controls.Add(Me.chk7)
        Me.StackPanel1.Controls.Add(Me.txtValue)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(90, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(1030, 43)
        Me.StackPanel1.TabIndex = 0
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
        Me.chk6.Location = New System.Drawing.Point(553, 6)
        Me.chk6.Name = "chk6"
        Me.chk6.Properties.AutoWidth = True
        Me.chk6.Properties.Caption = "chk6"
        Me.chk6.Size = New System.Drawing.Size(100, 22)
        Me.chk6.TabIndex = 6
        '
        'chk7
        '
        Me.chk7.Location = New System.Drawing.Point(663, 6)
        Me.chk7.Name = "chk7"
        Me.chk7.Properties.AutoWidth = True
        Me.chk7.Properties.Caption = "chk7"
        Me.chk7.Size = New System.Drawing.Size(100, 22)
        Me.chk7.TabIndex = 7
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(773, 3)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(250, 28)
        Me.txtValue.TabIndex = 8
        '
        'CancerROrL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "CancerROrL"
        Me.Size = New System.Drawing.Size(1120, 43)
        Me.pnlHeader.ResumeLayout(False)
        Me.StackPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chk1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit

End Class
