<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub요검사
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
        Me.grp요검사 = New DevExpress.XtraEditors.GroupControl()
        Me.요검사요단백 = New tallaLia.Toolcheckup()
        CType(Me.grp요검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp요검사.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp요검사
        '
        Me.grp요검사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp요검사.Appearance.Options.UseBackColor = True
        Me.grp요검사.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp요검사.AppearanceCaption.Options.UseFont = True
        Me.grp요검사.Controls.Add(Me.요검사요단백)
        Me.grp요검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp요검사.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.grp요검사.Location = New System.Drawing.Point(0, 0)
        Me.grp요검사.Name = "grp요검사"
        Me.grp요검사.Size = New System.Drawing.Size(651, 64)
        Me.grp요검사.TabIndex = 13
        Me.grp요검사.Text = "요검사"
        '
        '요검사요단백
        '
        Me.요검사요단백.AllEnabled = True
        Me.요검사요단백.AllowDecimal = False
        Me.요검사요단백.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.요검사요단백.Appearance.Options.UseBackColor = True
        Me.요검사요단백.CheckEnabled = True
        Me.요검사요단백.ChkValueText = "CheckEdit1"
        Me.요검사요단백.ChkValueVisible = False
        Me.요검사요단백.CmbEnabled = True
        Me.요검사요단백.CmbNumerValue = ""
        Me.요검사요단백.CmbValue = ""
        Me.요검사요단백.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.요검사요단백.Dock = System.Windows.Forms.DockStyle.Top
        Me.요검사요단백.FistLbText = "요단백"
        Me.요검사요단백.LbFontColor = System.Drawing.Color.Black
        Me.요검사요단백.LbunitText = "값2"
        Me.요검사요단백.LbUnitVisible = False
        Me.요검사요단백.Location = New System.Drawing.Point(2, 23)
        Me.요검사요단백.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.요검사요단백.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.요검사요단백.LookAndFeel.UseDefaultLookAndFeel = False
        Me.요검사요단백.Mask1 = Nothing
        Me.요검사요단백.Mask2 = Nothing
        Me.요검사요단백.MaxLength = 5
        Me.요검사요단백.Name = "요검사요단백"
        Me.요검사요단백.Size = New System.Drawing.Size(647, 39)
        Me.요검사요단백.TabIndex = 13
        Me.요검사요단백.TxtEnabled1 = True
        Me.요검사요단백.TxtEnabled2 = True
        Me.요검사요단백.TxtValue1ReadOnly = False
        Me.요검사요단백.TxtValue1Size = New System.Drawing.Size(40, 20)
        Me.요검사요단백.TxtValue1Visible = False
        Me.요검사요단백.TxtValue2ReadOnly = False
        Me.요검사요단백.TxtValue2Visible = False
        Me.요검사요단백.YmdEnabled = True
        Me.요검사요단백.YmdValue = ""
        Me.요검사요단백.YmdVisible = False
        '
        'sub요검사
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp요검사)
        Me.Name = "sub요검사"
        Me.Size = New System.Drawing.Size(651, 64)
        CType(Me.grp요검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp요검사.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp요검사 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 요검사요단백 As Toolcheckup

End Class
