<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sub생활습관처방전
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
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.Sub비만처방전1 = New tallaLia.Sub비만처방전()
        Me.Sub영양처방전1 = New tallaLia.Sub영양처방전()
        Me.Sub운동처방전1 = New tallaLia.Sub운동처방전()
        Me.Sub음주절주처방1 = New tallaLia.Sub음주절주처방()
        Me.Sub금연처방전1 = New tallaLia.Sub금연처방전()
        Me.SuspendLayout()
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(1491, 3)
        Me.lbTop.TabIndex = 155
        '
        'Sub비만처방전1
        '
        Me.Sub비만처방전1.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.Sub비만처방전1.Appearance.Options.UseFont = True
        Me.Sub비만처방전1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Sub비만처방전1.Location = New System.Drawing.Point(1149, 3)
        Me.Sub비만처방전1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sub비만처방전1.Name = "Sub비만처방전1"
        Me.Sub비만처방전1.Size = New System.Drawing.Size(342, 1107)
        Me.Sub비만처방전1.TabIndex = 5
        '
        'Sub영양처방전1
        '
        Me.Sub영양처방전1.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.Sub영양처방전1.Appearance.Options.UseFont = True
        Me.Sub영양처방전1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Sub영양처방전1.Location = New System.Drawing.Point(846, 3)
        Me.Sub영양처방전1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sub영양처방전1.Name = "Sub영양처방전1"
        Me.Sub영양처방전1.Size = New System.Drawing.Size(303, 1107)
        Me.Sub영양처방전1.TabIndex = 4
        '
        'Sub운동처방전1
        '
        Me.Sub운동처방전1.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.Sub운동처방전1.Appearance.Options.UseFont = True
        Me.Sub운동처방전1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Sub운동처방전1.Location = New System.Drawing.Point(566, 3)
        Me.Sub운동처방전1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sub운동처방전1.Name = "Sub운동처방전1"
        Me.Sub운동처방전1.Size = New System.Drawing.Size(280, 1107)
        Me.Sub운동처방전1.TabIndex = 3
        '
        'Sub음주절주처방1
        '
        Me.Sub음주절주처방1.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.Sub음주절주처방1.Appearance.Options.UseFont = True
        Me.Sub음주절주처방1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Sub음주절주처방1.Location = New System.Drawing.Point(281, 3)
        Me.Sub음주절주처방1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sub음주절주처방1.Name = "Sub음주절주처방1"
        Me.Sub음주절주처방1.Size = New System.Drawing.Size(285, 1107)
        Me.Sub음주절주처방1.TabIndex = 2
        '
        'Sub금연처방전1
        '
        Me.Sub금연처방전1.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.Sub금연처방전1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.Sub금연처방전1.Appearance.Options.UseFont = True
        Me.Sub금연처방전1.Appearance.Options.UseForeColor = True
        Me.Sub금연처방전1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Sub금연처방전1.Location = New System.Drawing.Point(0, 3)
        Me.Sub금연처방전1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sub금연처방전1.Name = "Sub금연처방전1"
        Me.Sub금연처방전1.Size = New System.Drawing.Size(281, 1107)
        Me.Sub금연처방전1.TabIndex = 1
        '
        'Sub생활습관처방전
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Sub비만처방전1)
        Me.Controls.Add(Me.Sub영양처방전1)
        Me.Controls.Add(Me.Sub운동처방전1)
        Me.Controls.Add(Me.Sub음주절주처방1)
        Me.Controls.Add(Me.Sub금연처방전1)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub생활습관처방전"
        Me.Size = New System.Drawing.Size(1491, 1110)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Sub비만처방전1 As Sub비만처방전
    Friend WithEvents Sub영양처방전1 As Sub영양처방전
    Friend WithEvents Sub운동처방전1 As Sub운동처방전
    Friend WithEvents Sub음주절주처방1 As Sub음주절주처방
    Friend WithEvents Sub금연처방전1 As Sub금연처방전
End Class
