<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub골밀도검사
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
        Me.grp골밀도검사 = New DevExpress.XtraEditors.GroupControl()
        Me.골밀도검사검사결과 = New tallaLia.Toolcheckup()
        Me.골밀도검사T점수 = New tallaLia.Toolcheckup()
        Me.골밀도검사측정부위 = New tallaLia.Toolcheckup()
        Me.골밀도검사검사방법 = New tallaLia.Toolcheckup()
        Me.골밀도검사의뢰기관기호 = New tallaLia.Toolcheckup()
        Me.골밀도검사검사의뢰여부 = New tallaLia.Toolcheckup()
        CType(Me.grp골밀도검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp골밀도검사.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp골밀도검사
        '
        Me.grp골밀도검사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp골밀도검사.Appearance.Options.UseBackColor = True
        Me.grp골밀도검사.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp골밀도검사.AppearanceCaption.Options.UseFont = True
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사검사결과)
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사T점수)
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사측정부위)
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사검사방법)
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사의뢰기관기호)
        Me.grp골밀도검사.Controls.Add(Me.골밀도검사검사의뢰여부)
        Me.grp골밀도검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp골밀도검사.Location = New System.Drawing.Point(0, 0)
        Me.grp골밀도검사.Name = "grp골밀도검사"
        Me.grp골밀도검사.Size = New System.Drawing.Size(753, 229)
        Me.grp골밀도검사.TabIndex = 16
        Me.grp골밀도검사.Text = "골밀도검사  (54/66세 여성)"
        '
        '골밀도검사검사결과
        '
        Me.골밀도검사검사결과.AllEnabled = True
        Me.골밀도검사검사결과.AllowDecimal = False
        Me.골밀도검사검사결과.CheckEnabled = True
        Me.골밀도검사검사결과.ChkValueText = "CheckEdit1"
        Me.골밀도검사검사결과.ChkValueVisible = False
        Me.골밀도검사검사결과.CmbEnabled = True
        Me.골밀도검사검사결과.CmbNumerValue = ""
        Me.골밀도검사검사결과.CmbValue = ""
        Me.골밀도검사검사결과.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사검사결과.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사검사결과.FistLbText = "검사결과"
        Me.골밀도검사검사결과.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사검사결과.LbunitText = "mg/dl"
        Me.골밀도검사검사결과.LbUnitVisible = False
        Me.골밀도검사검사결과.Location = New System.Drawing.Point(2, 188)
        Me.골밀도검사검사결과.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사검사결과.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사검사결과.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사검사결과.MappingTextTag1 = Nothing
        Me.골밀도검사검사결과.MappingTextTag2 = Nothing
        Me.골밀도검사검사결과.Mask1 = Nothing
        Me.골밀도검사검사결과.Mask2 = Nothing
        Me.골밀도검사검사결과.MaxLength = 5
        Me.골밀도검사검사결과.Name = "골밀도검사검사결과"
        Me.골밀도검사검사결과.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사검사결과.TabIndex = 6
        Me.골밀도검사검사결과.TxtEnabled1 = True
        Me.골밀도검사검사결과.TxtEnabled2 = True
        Me.골밀도검사검사결과.TxtValue1ReadOnly = False
        Me.골밀도검사검사결과.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.골밀도검사검사결과.TxtValue1Visible = False
        Me.골밀도검사검사결과.TxtValue2ReadOnly = False
        Me.골밀도검사검사결과.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사검사결과.TxtValue2Visible = False
        Me.골밀도검사검사결과.YmdEnabled = True
        Me.골밀도검사검사결과.YmdValue = ""
        Me.골밀도검사검사결과.YmdVisible = False
        '
        '골밀도검사T점수
        '
        Me.골밀도검사T점수.AllEnabled = False
        Me.골밀도검사T점수.AllowDecimal = False
        Me.골밀도검사T점수.CheckEnabled = False
        Me.골밀도검사T점수.ChkValueText = "CheckEdit1"
        Me.골밀도검사T점수.ChkValueVisible = False
        Me.골밀도검사T점수.CmbEnabled = False
        Me.골밀도검사T점수.CmbNumerValue = ""
        Me.골밀도검사T점수.CmbValue = ""
        Me.골밀도검사T점수.CmbValue1Visible = False
        Me.골밀도검사T점수.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사T점수.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사T점수.FistLbText = "T점수"
        Me.골밀도검사T점수.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사T점수.LbunitText = "g/dl"
        Me.골밀도검사T점수.LbUnitVisible = False
        Me.골밀도검사T점수.Location = New System.Drawing.Point(2, 155)
        Me.골밀도검사T점수.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사T점수.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사T점수.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사T점수.MappingTextTag1 = "01,20"
        Me.골밀도검사T점수.MappingTextTag2 = Nothing
        Me.골밀도검사T점수.Mask1 = "0.#"
        Me.골밀도검사T점수.Mask2 = Nothing
        Me.골밀도검사T점수.MaxLength = 5
        Me.골밀도검사T점수.Name = "골밀도검사T점수"
        Me.골밀도검사T점수.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사T점수.TabIndex = 5
        Me.골밀도검사T점수.TabStop = False
        Me.골밀도검사T점수.TxtEnabled1 = False
        Me.골밀도검사T점수.TxtEnabled2 = False
        Me.골밀도검사T점수.TxtValue1ReadOnly = False
        Me.골밀도검사T점수.TxtValue1Size = New System.Drawing.Size(150, 28)
        Me.골밀도검사T점수.TxtValue2ReadOnly = False
        Me.골밀도검사T점수.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사T점수.TxtValue2Visible = False
        Me.골밀도검사T점수.YmdEnabled = False
        Me.골밀도검사T점수.YmdValue = ""
        Me.골밀도검사T점수.YmdVisible = False
        '
        '골밀도검사측정부위
        '
        Me.골밀도검사측정부위.AllEnabled = True
        Me.골밀도검사측정부위.AllowDecimal = False
        Me.골밀도검사측정부위.CheckEnabled = True
        Me.골밀도검사측정부위.ChkValueText = "CheckEdit1"
        Me.골밀도검사측정부위.ChkValueVisible = False
        Me.골밀도검사측정부위.CmbEnabled = True
        Me.골밀도검사측정부위.CmbNumerValue = ""
        Me.골밀도검사측정부위.CmbValue = ""
        Me.골밀도검사측정부위.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사측정부위.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사측정부위.FistLbText = "측정부위"
        Me.골밀도검사측정부위.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사측정부위.LbunitText = "mg/dl"
        Me.골밀도검사측정부위.LbUnitVisible = False
        Me.골밀도검사측정부위.Location = New System.Drawing.Point(2, 122)
        Me.골밀도검사측정부위.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사측정부위.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사측정부위.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사측정부위.MappingTextTag1 = Nothing
        Me.골밀도검사측정부위.MappingTextTag2 = Nothing
        Me.골밀도검사측정부위.Mask1 = Nothing
        Me.골밀도검사측정부위.Mask2 = Nothing
        Me.골밀도검사측정부위.MaxLength = 5
        Me.골밀도검사측정부위.Name = "골밀도검사측정부위"
        Me.골밀도검사측정부위.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사측정부위.TabIndex = 4
        Me.골밀도검사측정부위.TxtEnabled1 = True
        Me.골밀도검사측정부위.TxtEnabled2 = True
        Me.골밀도검사측정부위.TxtValue1ReadOnly = False
        Me.골밀도검사측정부위.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.골밀도검사측정부위.TxtValue1Visible = False
        Me.골밀도검사측정부위.TxtValue2ReadOnly = False
        Me.골밀도검사측정부위.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사측정부위.TxtValue2Visible = False
        Me.골밀도검사측정부위.YmdEnabled = True
        Me.골밀도검사측정부위.YmdValue = ""
        Me.골밀도검사측정부위.YmdVisible = False
        '
        '골밀도검사검사방법
        '
        Me.골밀도검사검사방법.AllEnabled = True
        Me.골밀도검사검사방법.AllowDecimal = False
        Me.골밀도검사검사방법.CheckEnabled = True
        Me.골밀도검사검사방법.ChkValueText = "CheckEdit1"
        Me.골밀도검사검사방법.ChkValueVisible = False
        Me.골밀도검사검사방법.CmbEnabled = True
        Me.골밀도검사검사방법.CmbNumerValue = ""
        Me.골밀도검사검사방법.CmbValue = ""
        Me.골밀도검사검사방법.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사검사방법.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사검사방법.FistLbText = "검사방법"
        Me.골밀도검사검사방법.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사검사방법.LbunitText = "mg/dl"
        Me.골밀도검사검사방법.LbUnitVisible = False
        Me.골밀도검사검사방법.Location = New System.Drawing.Point(2, 89)
        Me.골밀도검사검사방법.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사검사방법.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사검사방법.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사검사방법.MappingTextTag1 = Nothing
        Me.골밀도검사검사방법.MappingTextTag2 = Nothing
        Me.골밀도검사검사방법.Mask1 = Nothing
        Me.골밀도검사검사방법.Mask2 = Nothing
        Me.골밀도검사검사방법.MaxLength = 5
        Me.골밀도검사검사방법.Name = "골밀도검사검사방법"
        Me.골밀도검사검사방법.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사검사방법.TabIndex = 3
        Me.골밀도검사검사방법.TxtEnabled1 = True
        Me.골밀도검사검사방법.TxtEnabled2 = True
        Me.골밀도검사검사방법.TxtValue1ReadOnly = False
        Me.골밀도검사검사방법.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.골밀도검사검사방법.TxtValue1Visible = False
        Me.골밀도검사검사방법.TxtValue2ReadOnly = False
        Me.골밀도검사검사방법.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사검사방법.TxtValue2Visible = False
        Me.골밀도검사검사방법.YmdEnabled = True
        Me.골밀도검사검사방법.YmdValue = ""
        Me.골밀도검사검사방법.YmdVisible = False
        '
        '골밀도검사의뢰기관기호
        '
        Me.골밀도검사의뢰기관기호.AllEnabled = True
        Me.골밀도검사의뢰기관기호.AllowDecimal = False
        Me.골밀도검사의뢰기관기호.CheckEnabled = True
        Me.골밀도검사의뢰기관기호.ChkValueText = "CheckEdit1"
        Me.골밀도검사의뢰기관기호.ChkValueVisible = False
        Me.골밀도검사의뢰기관기호.CmbEnabled = True
        Me.골밀도검사의뢰기관기호.CmbNumerValue = ""
        Me.골밀도검사의뢰기관기호.CmbValue = ""
        Me.골밀도검사의뢰기관기호.CmbValue1Visible = False
        Me.골밀도검사의뢰기관기호.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사의뢰기관기호.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사의뢰기관기호.FistLbText = "의뢰기관기호"
        Me.골밀도검사의뢰기관기호.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사의뢰기관기호.LbunitText = "mg/dl"
        Me.골밀도검사의뢰기관기호.LbUnitVisible = False
        Me.골밀도검사의뢰기관기호.Location = New System.Drawing.Point(2, 56)
        Me.골밀도검사의뢰기관기호.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사의뢰기관기호.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사의뢰기관기호.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사의뢰기관기호.MappingTextTag1 = Nothing
        Me.골밀도검사의뢰기관기호.MappingTextTag2 = Nothing
        Me.골밀도검사의뢰기관기호.Mask1 = "#########"
        Me.골밀도검사의뢰기관기호.Mask2 = Nothing
        Me.골밀도검사의뢰기관기호.MaxLength = 8
        Me.골밀도검사의뢰기관기호.Name = "골밀도검사의뢰기관기호"
        Me.골밀도검사의뢰기관기호.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사의뢰기관기호.TabIndex = 2
        Me.골밀도검사의뢰기관기호.TxtEnabled1 = True
        Me.골밀도검사의뢰기관기호.TxtEnabled2 = True
        Me.골밀도검사의뢰기관기호.TxtValue1ReadOnly = False
        Me.골밀도검사의뢰기관기호.TxtValue1Size = New System.Drawing.Size(150, 28)
        Me.골밀도검사의뢰기관기호.TxtValue2ReadOnly = False
        Me.골밀도검사의뢰기관기호.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사의뢰기관기호.TxtValue2Visible = False
        Me.골밀도검사의뢰기관기호.YmdEnabled = True
        Me.골밀도검사의뢰기관기호.YmdValue = ""
        Me.골밀도검사의뢰기관기호.YmdVisible = False
        '
        '골밀도검사검사의뢰여부
        '
        Me.골밀도검사검사의뢰여부.AllEnabled = True
        Me.골밀도검사검사의뢰여부.AllowDecimal = False
        Me.골밀도검사검사의뢰여부.CheckEnabled = True
        Me.골밀도검사검사의뢰여부.ChkValueText = "CheckEdit1"
        Me.골밀도검사검사의뢰여부.ChkValueVisible = False
        Me.골밀도검사검사의뢰여부.CmbEnabled = True
        Me.골밀도검사검사의뢰여부.CmbNumerValue = ""
        Me.골밀도검사검사의뢰여부.CmbValue = ""
        Me.골밀도검사검사의뢰여부.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.골밀도검사검사의뢰여부.Dock = System.Windows.Forms.DockStyle.Top
        Me.골밀도검사검사의뢰여부.FistLbText = "검사의뢰여부"
        Me.골밀도검사검사의뢰여부.LbFontColor = System.Drawing.Color.Black
        Me.골밀도검사검사의뢰여부.LbunitText = "mg/dl"
        Me.골밀도검사검사의뢰여부.LbUnitVisible = False
        Me.골밀도검사검사의뢰여부.Location = New System.Drawing.Point(2, 23)
        Me.골밀도검사검사의뢰여부.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.골밀도검사검사의뢰여부.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.골밀도검사검사의뢰여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.골밀도검사검사의뢰여부.MappingTextTag1 = Nothing
        Me.골밀도검사검사의뢰여부.MappingTextTag2 = Nothing
        Me.골밀도검사검사의뢰여부.Mask1 = Nothing
        Me.골밀도검사검사의뢰여부.Mask2 = Nothing
        Me.골밀도검사검사의뢰여부.MaxLength = 5
        Me.골밀도검사검사의뢰여부.Name = "골밀도검사검사의뢰여부"
        Me.골밀도검사검사의뢰여부.Size = New System.Drawing.Size(749, 33)
        Me.골밀도검사검사의뢰여부.TabIndex = 1
        Me.골밀도검사검사의뢰여부.TxtEnabled1 = True
        Me.골밀도검사검사의뢰여부.TxtEnabled2 = True
        Me.골밀도검사검사의뢰여부.TxtValue1ReadOnly = False
        Me.골밀도검사검사의뢰여부.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.골밀도검사검사의뢰여부.TxtValue1Visible = False
        Me.골밀도검사검사의뢰여부.TxtValue2ReadOnly = False
        Me.골밀도검사검사의뢰여부.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.골밀도검사검사의뢰여부.TxtValue2Visible = False
        Me.골밀도검사검사의뢰여부.YmdEnabled = True
        Me.골밀도검사검사의뢰여부.YmdValue = ""
        Me.골밀도검사검사의뢰여부.YmdVisible = False
        '
        'sub골밀도검사
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp골밀도검사)
        Me.Name = "sub골밀도검사"
        Me.Size = New System.Drawing.Size(753, 229)
        CType(Me.grp골밀도검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp골밀도검사.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp골밀도검사 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 골밀도검사검사의뢰여부 As Toolcheckup
    Friend WithEvents 골밀도검사의뢰기관기호 As Toolcheckup
    Friend WithEvents 골밀도검사검사방법 As Toolcheckup
    Friend WithEvents 골밀도검사측정부위 As Toolcheckup
    Friend WithEvents 골밀도검사T점수 As Toolcheckup
    Friend WithEvents 골밀도검사검사결과 As Toolcheckup
End Class
