<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User문진표
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 디자이너에 사용할 컴포넌트 목록을 지우는 데 사용하는 Dispose를 재정의합니다.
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
        Me.Sub노인기능평가관련문항1 = New tallaLia.Sub노인기능평가관련문항()
        Me.Sub신체활동관련문항1 = New tallaLia.Sub신체활동관련문항()
        Me.Sub흡연및전자담배관련문항1 = New tallaLia.sub흡연및전자담배관련문항()
        Me.Sub음주관련문항1 = New tallaLia.Sub음주관련문항()
        Me.Sub질환력1 = New tallaLia.sub질환력()
        Me.SuspendLayout()
        '
        'Sub노인기능평가관련문항1
        '
        Me.Sub노인기능평가관련문항1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Sub노인기능평가관련문항1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.Sub노인기능평가관련문항1.Appearance.Options.UseBackColor = True
        Me.Sub노인기능평가관련문항1.Appearance.Options.UseForeColor = True
        Me.Sub노인기능평가관련문항1.Location = New System.Drawing.Point(3, 1291)
        Me.Sub노인기능평가관련문항1.Name = "Sub노인기능평가관련문항1"
        Me.Sub노인기능평가관련문항1.Size = New System.Drawing.Size(771, 435)
        Me.Sub노인기능평가관련문항1.TabIndex = 5
        '
        'Sub신체활동관련문항1
        '
        Me.Sub신체활동관련문항1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Sub신체활동관련문항1.Appearance.Options.UseBackColor = True
        Me.Sub신체활동관련문항1.Location = New System.Drawing.Point(3, 1071)
        Me.Sub신체활동관련문항1.Name = "Sub신체활동관련문항1"
        Me.Sub신체활동관련문항1.Size = New System.Drawing.Size(771, 214)
        Me.Sub신체활동관련문항1.TabIndex = 4
        '
        'Sub흡연및전자담배관련문항1
        '
        Me.Sub흡연및전자담배관련문항1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Sub흡연및전자담배관련문항1.Appearance.Options.UseBackColor = True
        Me.Sub흡연및전자담배관련문항1.Location = New System.Drawing.Point(3, 269)
        Me.Sub흡연및전자담배관련문항1.Name = "Sub흡연및전자담배관련문항1"
        Me.Sub흡연및전자담배관련문항1.Size = New System.Drawing.Size(771, 323)
        Me.Sub흡연및전자담배관련문항1.TabIndex = 2
        '
        'Sub음주관련문항1
        '
        Me.Sub음주관련문항1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Sub음주관련문항1.Appearance.Options.UseBackColor = True
        Me.Sub음주관련문항1.Location = New System.Drawing.Point(3, 598)
        Me.Sub음주관련문항1.Name = "Sub음주관련문항1"
        Me.Sub음주관련문항1.Size = New System.Drawing.Size(771, 467)
        Me.Sub음주관련문항1.TabIndex = 3
        '
        'Sub질환력1
        '
        Me.Sub질환력1.Location = New System.Drawing.Point(3, 3)
        Me.Sub질환력1.Name = "Sub질환력1"
        Me.Sub질환력1.Size = New System.Drawing.Size(771, 260)
        Me.Sub질환력1.TabIndex = 1
        '
        'User문진표
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Sub노인기능평가관련문항1)
        Me.Controls.Add(Me.Sub신체활동관련문항1)
        Me.Controls.Add(Me.Sub흡연및전자담배관련문항1)
        Me.Controls.Add(Me.Sub음주관련문항1)
        Me.Controls.Add(Me.Sub질환력1)
        Me.Name = "User문진표"
        Me.Size = New System.Drawing.Size(1544, 1976)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sub질환력1 As sub질환력
    Friend WithEvents Sub음주관련문항1 As Sub음주관련문항
    Friend WithEvents Sub흡연및전자담배관련문항1 As sub흡연및전자담배관련문항
    Friend WithEvents Sub신체활동관련문항1 As Sub신체활동관련문항
    Friend WithEvents Sub노인기능평가관련문항1 As Sub노인기능평가관련문항

End Class
