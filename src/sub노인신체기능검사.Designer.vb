<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub노인신체기능검사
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
        Me.grp노인신체기능검사 = New DevExpress.XtraEditors.GroupControl()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.노인신체기능검사평형성 = New tallaLia.Toolcheckup()
        Me.노인신체기능검사보행장애 = New tallaLia.Toolcheckup()
        Me.노인신체기능검사하지기능 = New tallaLia.Toolcheckup()
        CType(Me.grp노인신체기능검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp노인신체기능검사.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp노인신체기능검사
        '
        Me.grp노인신체기능검사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp노인신체기능검사.Appearance.Options.UseBackColor = True
        Me.grp노인신체기능검사.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp노인신체기능검사.AppearanceCaption.Options.UseFont = True
        Me.grp노인신체기능검사.Controls.Add(Me.lbunit)
        Me.grp노인신체기능검사.Controls.Add(Me.노인신체기능검사평형성)
        Me.grp노인신체기능검사.Controls.Add(Me.노인신체기능검사보행장애)
        Me.grp노인신체기능검사.Controls.Add(Me.노인신체기능검사하지기능)
        Me.grp노인신체기능검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp노인신체기능검사.Location = New System.Drawing.Point(0, 0)
        Me.grp노인신체기능검사.Name = "grp노인신체기능검사"
        Me.grp노인신체기능검사.Size = New System.Drawing.Size(789, 122)
        Me.grp노인신체기능검사.TabIndex = 0
        Me.grp노인신체기능검사.Text = "노인신체기능검사  (60/70/80세)"
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbunit.Location = New System.Drawing.Point(227, 37)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(26, 13)
        Me.lbunit.TabIndex = 5
        Me.lbunit.Text = "정상"
        Me.lbunit.Visible = False
        '
        '노인신체기능검사평형성
        '
        Me.노인신체기능검사평형성.AllEnabled = True
        Me.노인신체기능검사평형성.AllowDecimal = False
        Me.노인신체기능검사평형성.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.노인신체기능검사평형성.Appearance.Options.UseBackColor = True
        Me.노인신체기능검사평형성.CheckEnabled = True
        Me.노인신체기능검사평형성.ChkValueText = "CheckEdit1"
        Me.노인신체기능검사평형성.ChkValueVisible = False
        Me.노인신체기능검사평형성.CmbEnabled = True
        Me.노인신체기능검사평형성.CmbNumerValue = ""
        Me.노인신체기능검사평형성.CmbStopKey = False
        Me.노인신체기능검사평형성.YmdStopKey = False
        Me.노인신체기능검사평형성.CmbValue = ""
        Me.노인신체기능검사평형성.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.노인신체기능검사평형성.Dock = System.Windows.Forms.DockStyle.Top
        Me.노인신체기능검사평형성.FistLbText = "평형성"
        Me.노인신체기능검사평형성.LbFontColor = System.Drawing.Color.Black
        Me.노인신체기능검사평형성.LbunitText = "초"
        Me.노인신체기능검사평형성.Location = New System.Drawing.Point(2, 83)
        Me.노인신체기능검사평형성.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.노인신체기능검사평형성.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.노인신체기능검사평형성.LookAndFeel.UseDefaultLookAndFeel = False
        Me.노인신체기능검사평형성.MappingTextTag1 = Nothing
        Me.노인신체기능검사평형성.MappingTextTag2 = Nothing
        Me.노인신체기능검사평형성.Mask1 = Nothing
        Me.노인신체기능검사평형성.Mask2 = "##"
        Me.노인신체기능검사평형성.MaxLength = 2
        Me.노인신체기능검사평형성.Name = "노인신체기능검사평형성"
        Me.노인신체기능검사평형성.Size = New System.Drawing.Size(785, 30)
        Me.노인신체기능검사평형성.TabIndex = 3
        Me.노인신체기능검사평형성.TextStopKey1 = False
        Me.노인신체기능검사평형성.TextStopKey2 = False
        Me.노인신체기능검사평형성.TxtEnabled1 = True
        Me.노인신체기능검사평형성.TxtEnabled2 = True
        Me.노인신체기능검사평형성.TxtValue1ReadOnly = False
        Me.노인신체기능검사평형성.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.노인신체기능검사평형성.TxtValue1Visible = False
        Me.노인신체기능검사평형성.TxtValue2ReadOnly = False
        Me.노인신체기능검사평형성.TxtValue2Size = New System.Drawing.Size(40, 28)
        Me.노인신체기능검사평형성.YmdEnabled = True
        Me.노인신체기능검사평형성.YmdValue = ""
        Me.노인신체기능검사평형성.YmdVisible = False
        '
        '노인신체기능검사보행장애
        '
        Me.노인신체기능검사보행장애.AllEnabled = True
        Me.노인신체기능검사보행장애.AllowDecimal = False
        Me.노인신체기능검사보행장애.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.노인신체기능검사보행장애.Appearance.Options.UseBackColor = True
        Me.노인신체기능검사보행장애.CheckEnabled = True
        Me.노인신체기능검사보행장애.ChkValueText = "CheckEdit1"
        Me.노인신체기능검사보행장애.ChkValueVisible = False
        Me.노인신체기능검사보행장애.CmbEnabled = True
        Me.노인신체기능검사보행장애.CmbNumerValue = ""
        Me.노인신체기능검사보행장애.CmbStopKey = False
        Me.노인신체기능검사보행장애.YmdStopKey = False
        Me.노인신체기능검사보행장애.CmbValue = ""
        Me.노인신체기능검사보행장애.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.노인신체기능검사보행장애.Dock = System.Windows.Forms.DockStyle.Top
        Me.노인신체기능검사보행장애.FistLbText = "(보행장애)"
        Me.노인신체기능검사보행장애.LbFontColor = System.Drawing.Color.Black
        Me.노인신체기능검사보행장애.LbunitText = "mg/dl"
        Me.노인신체기능검사보행장애.LbUnitVisible = False
        Me.노인신체기능검사보행장애.Location = New System.Drawing.Point(2, 53)
        Me.노인신체기능검사보행장애.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.노인신체기능검사보행장애.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.노인신체기능검사보행장애.LookAndFeel.UseDefaultLookAndFeel = False
        Me.노인신체기능검사보행장애.MappingTextTag1 = Nothing
        Me.노인신체기능검사보행장애.MappingTextTag2 = Nothing
        Me.노인신체기능검사보행장애.Mask1 = Nothing
        Me.노인신체기능검사보행장애.Mask2 = Nothing
        Me.노인신체기능검사보행장애.MaxLength = 5
        Me.노인신체기능검사보행장애.Name = "노인신체기능검사보행장애"
        Me.노인신체기능검사보행장애.Size = New System.Drawing.Size(785, 30)
        Me.노인신체기능검사보행장애.TabIndex = 2
        Me.노인신체기능검사보행장애.TextStopKey1 = False
        Me.노인신체기능검사보행장애.TextStopKey2 = False
        Me.노인신체기능검사보행장애.TxtEnabled1 = True
        Me.노인신체기능검사보행장애.TxtEnabled2 = True
        Me.노인신체기능검사보행장애.TxtValue1ReadOnly = False
        Me.노인신체기능검사보행장애.TxtValue1Size = New System.Drawing.Size(40, 20)
        Me.노인신체기능검사보행장애.TxtValue1Visible = False
        Me.노인신체기능검사보행장애.TxtValue2ReadOnly = False
        Me.노인신체기능검사보행장애.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.노인신체기능검사보행장애.TxtValue2Visible = False
        Me.노인신체기능검사보행장애.YmdEnabled = True
        Me.노인신체기능검사보행장애.YmdValue = ""
        Me.노인신체기능검사보행장애.YmdVisible = False
        '
        '노인신체기능검사하지기능
        '
        Me.노인신체기능검사하지기능.AllEnabled = True
        Me.노인신체기능검사하지기능.AllowDecimal = False
        Me.노인신체기능검사하지기능.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.노인신체기능검사하지기능.Appearance.Options.UseBackColor = True
        Me.노인신체기능검사하지기능.CheckEnabled = True
        Me.노인신체기능검사하지기능.ChkValueText = "CheckEdit1"
        Me.노인신체기능검사하지기능.ChkValueVisible = False
        Me.노인신체기능검사하지기능.CmbEnabled = True
        Me.노인신체기능검사하지기능.CmbNumerValue = ""
        Me.노인신체기능검사하지기능.CmbStopKey = False
        Me.노인신체기능검사하지기능.YmdStopKey = False
        Me.노인신체기능검사하지기능.CmbValue = ""
        Me.노인신체기능검사하지기능.CmbValue1Visible = False
        Me.노인신체기능검사하지기능.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.노인신체기능검사하지기능.Dock = System.Windows.Forms.DockStyle.Top
        Me.노인신체기능검사하지기능.FistLbText = "하지기능"
        Me.노인신체기능검사하지기능.LbFontColor = System.Drawing.Color.Black
        Me.노인신체기능검사하지기능.LbunitText = "초"
        Me.노인신체기능검사하지기능.Location = New System.Drawing.Point(2, 23)
        Me.노인신체기능검사하지기능.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.노인신체기능검사하지기능.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.노인신체기능검사하지기능.LookAndFeel.UseDefaultLookAndFeel = False
        Me.노인신체기능검사하지기능.MappingTextTag1 = Nothing
        Me.노인신체기능검사하지기능.MappingTextTag2 = Nothing
        Me.노인신체기능검사하지기능.Mask1 = "##"
        Me.노인신체기능검사하지기능.Mask2 = Nothing
        Me.노인신체기능검사하지기능.MaxLength = 2
        Me.노인신체기능검사하지기능.Name = "노인신체기능검사하지기능"
        Me.노인신체기능검사하지기능.Size = New System.Drawing.Size(785, 30)
        Me.노인신체기능검사하지기능.TabIndex = 1
        Me.노인신체기능검사하지기능.TextStopKey1 = False
        Me.노인신체기능검사하지기능.TextStopKey2 = False
        Me.노인신체기능검사하지기능.TxtEnabled1 = True
        Me.노인신체기능검사하지기능.TxtEnabled2 = True
        Me.노인신체기능검사하지기능.TxtValue1ReadOnly = False
        Me.노인신체기능검사하지기능.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.노인신체기능검사하지기능.TxtValue2ReadOnly = False
        Me.노인신체기능검사하지기능.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.노인신체기능검사하지기능.TxtValue2Visible = False
        Me.노인신체기능검사하지기능.YmdEnabled = True
        Me.노인신체기능검사하지기능.YmdValue = ""
        Me.노인신체기능검사하지기능.YmdVisible = False
        '
        'sub노인신체기능검사
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp노인신체기능검사)
        Me.Name = "sub노인신체기능검사"
        Me.Size = New System.Drawing.Size(789, 122)
        CType(Me.grp노인신체기능검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp노인신체기능검사.ResumeLayout(False)
        Me.grp노인신체기능검사.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp노인신체기능검사 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 노인신체기능검사하지기능 As Toolcheckup
    Friend WithEvents 노인신체기능검사보행장애 As Toolcheckup
    Friend WithEvents 노인신체기능검사평형성 As Toolcheckup
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl

End Class
