<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub계측검사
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
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.계측검사혈압Min = New tallaLia.Toolcheckup()
        Me.계측검사혈압Max = New tallaLia.Toolcheckup()
        Me.계측검사청력우 = New tallaLia.Toolcheckup()
        Me.계측검사청력좌 = New tallaLia.Toolcheckup()
        Me.계측검사시력우 = New tallaLia.Toolcheckup()
        Me.계측검사시력좌 = New tallaLia.Toolcheckup()
        Me.계측검사허리둘레 = New tallaLia.Toolcheckup()
        Me.계측검사체질량지수 = New tallaLia.Toolcheckup()
        Me.계측검사체중 = New tallaLia.Toolcheckup()
        Me.계측검사신장 = New tallaLia.Toolcheckup()
        Me.grp계측검사 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel16.SuspendLayout()
        CType(Me.grp계측검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp계측검사.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.계측검사혈압Min)
        Me.Panel16.Controls.Add(Me.계측검사혈압Max)
        Me.Panel16.Controls.Add(Me.계측검사청력우)
        Me.Panel16.Controls.Add(Me.계측검사청력좌)
        Me.Panel16.Controls.Add(Me.계측검사시력우)
        Me.Panel16.Controls.Add(Me.계측검사시력좌)
        Me.Panel16.Controls.Add(Me.계측검사허리둘레)
        Me.Panel16.Controls.Add(Me.계측검사체질량지수)
        Me.Panel16.Controls.Add(Me.계측검사체중)
        Me.Panel16.Controls.Add(Me.계측검사신장)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(2, 23)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(339, 369)
        Me.Panel16.TabIndex = 0
        '
        '계측검사혈압Min
        '
        Me.계측검사혈압Min.AllEnabled = True
        Me.계측검사혈압Min.AllowDecimal = False
        Me.계측검사혈압Min.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사혈압Min.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사혈압Min.Appearance.Options.UseBackColor = True
        Me.계측검사혈압Min.Appearance.Options.UseForeColor = True
        Me.계측검사혈압Min.CheckEnabled = True
        Me.계측검사혈압Min.ChkValueText = "CheckEdit1"
        Me.계측검사혈압Min.ChkValueVisible = False
        Me.계측검사혈압Min.CmbEnabled = False
        Me.계측검사혈압Min.CmbNumerValue = ""
        Me.계측검사혈압Min.CmbValue = ""
        Me.계측검사혈압Min.CmbValue1Visible = False
        Me.계측검사혈압Min.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사혈압Min.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사혈압Min.FistLbText = "혈압(최저)"
        Me.계측검사혈압Min.LbFontColor = System.Drawing.Color.Black
        Me.계측검사혈압Min.LbunitText = "mm/Hg"
        Me.계측검사혈압Min.Location = New System.Drawing.Point(0, 324)
        Me.계측검사혈압Min.MappingTextTag1 = "01,8"
        Me.계측검사혈압Min.MappingTextTag2 = Nothing
        Me.계측검사혈압Min.Mask1 = "###"
        Me.계측검사혈압Min.Mask2 = Nothing
        Me.계측검사혈압Min.MaxLength = 3
        Me.계측검사혈압Min.Name = "계측검사혈압Min"
        Me.계측검사혈압Min.Size = New System.Drawing.Size(339, 36)
        Me.계측검사혈압Min.TabIndex = 10
        Me.계측검사혈압Min.TxtEnabled1 = True
        Me.계측검사혈압Min.TxtEnabled2 = True
        Me.계측검사혈압Min.TxtValue1ReadOnly = False
        Me.계측검사혈압Min.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사혈압Min.TxtValue2ReadOnly = False
        Me.계측검사혈압Min.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사혈압Min.TxtValue2Visible = False
        Me.계측검사혈압Min.YmdEnabled = True
        Me.계측검사혈압Min.YmdValue = ""
        Me.계측검사혈압Min.YmdVisible = False
        '
        '계측검사혈압Max
        '
        Me.계측검사혈압Max.AllEnabled = True
        Me.계측검사혈압Max.AllowDecimal = False
        Me.계측검사혈압Max.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사혈압Max.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사혈압Max.Appearance.Options.UseBackColor = True
        Me.계측검사혈압Max.Appearance.Options.UseForeColor = True
        Me.계측검사혈압Max.CheckEnabled = True
        Me.계측검사혈압Max.ChkValueText = "CheckEdit1"
        Me.계측검사혈압Max.ChkValueVisible = False
        Me.계측검사혈압Max.CmbEnabled = False
        Me.계측검사혈압Max.CmbNumerValue = ""
        Me.계측검사혈압Max.CmbValue = ""
        Me.계측검사혈압Max.CmbValue1Visible = False
        Me.계측검사혈압Max.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사혈압Max.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사혈압Max.FistLbText = "혈압(최고)"
        Me.계측검사혈압Max.LbFontColor = System.Drawing.Color.Black
        Me.계측검사혈압Max.LbunitText = "mm/Hg"
        Me.계측검사혈압Max.Location = New System.Drawing.Point(0, 288)
        Me.계측검사혈압Max.MappingTextTag1 = "01,7"
        Me.계측검사혈압Max.MappingTextTag2 = Nothing
        Me.계측검사혈압Max.Mask1 = "###"
        Me.계측검사혈압Max.Mask2 = Nothing
        Me.계측검사혈압Max.MaxLength = 3
        Me.계측검사혈압Max.Name = "계측검사혈압Max"
        Me.계측검사혈압Max.Size = New System.Drawing.Size(339, 36)
        Me.계측검사혈압Max.TabIndex = 9
        Me.계측검사혈압Max.TxtEnabled1 = True
        Me.계측검사혈압Max.TxtEnabled2 = True
        Me.계측검사혈압Max.TxtValue1ReadOnly = False
        Me.계측검사혈압Max.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사혈압Max.TxtValue2ReadOnly = False
        Me.계측검사혈압Max.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사혈압Max.TxtValue2Visible = False
        Me.계측검사혈압Max.YmdEnabled = True
        Me.계측검사혈압Max.YmdValue = ""
        Me.계측검사혈압Max.YmdVisible = False
        '
        '계측검사청력우
        '
        Me.계측검사청력우.AllEnabled = True
        Me.계측검사청력우.AllowDecimal = False
        Me.계측검사청력우.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사청력우.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사청력우.Appearance.Options.UseBackColor = True
        Me.계측검사청력우.Appearance.Options.UseForeColor = True
        Me.계측검사청력우.CheckEnabled = True
        Me.계측검사청력우.ChkValueText = "교정"
        Me.계측검사청력우.CmbEnabled = True
        Me.계측검사청력우.CmbNumerValue = ""
        Me.계측검사청력우.CmbValue = ""
        Me.계측검사청력우.ComboBoxSize = New System.Drawing.Size(115, 26)
        Me.계측검사청력우.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사청력우.FistLbText = "청력(우)"
        Me.계측검사청력우.LbFontColor = System.Drawing.Color.Black
        Me.계측검사청력우.LbunitText = "값2"
        Me.계측검사청력우.LbUnitVisible = False
        Me.계측검사청력우.Location = New System.Drawing.Point(0, 252)
        Me.계측검사청력우.MappingTextTag1 = Nothing
        Me.계측검사청력우.MappingTextTag2 = Nothing
        Me.계측검사청력우.Mask1 = "#.#"
        Me.계측검사청력우.Mask2 = Nothing
        Me.계측검사청력우.MaxLength = 3
        Me.계측검사청력우.Name = "계측검사청력우"
        Me.계측검사청력우.Size = New System.Drawing.Size(339, 36)
        Me.계측검사청력우.TabIndex = 8
        Me.계측검사청력우.TxtEnabled1 = True
        Me.계측검사청력우.TxtEnabled2 = True
        Me.계측검사청력우.TxtValue1ReadOnly = False
        Me.계측검사청력우.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사청력우.TxtValue1Visible = False
        Me.계측검사청력우.TxtValue2ReadOnly = False
        Me.계측검사청력우.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사청력우.TxtValue2Visible = False
        Me.계측검사청력우.YmdEnabled = True
        Me.계측검사청력우.YmdValue = ""
        Me.계측검사청력우.YmdVisible = False
        '
        '계측검사청력좌
        '
        Me.계측검사청력좌.AllEnabled = True
        Me.계측검사청력좌.AllowDecimal = False
        Me.계측검사청력좌.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사청력좌.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사청력좌.Appearance.Options.UseBackColor = True
        Me.계측검사청력좌.Appearance.Options.UseForeColor = True
        Me.계측검사청력좌.CheckEnabled = True
        Me.계측검사청력좌.ChkValueText = "CheckEdit1"
        Me.계측검사청력좌.ChkValueVisible = False
        Me.계측검사청력좌.CmbEnabled = True
        Me.계측검사청력좌.CmbNumerValue = ""
        Me.계측검사청력좌.CmbValue = ""
        Me.계측검사청력좌.ComboBoxSize = New System.Drawing.Size(115, 26)
        Me.계측검사청력좌.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사청력좌.FistLbText = "청력(좌)"
        Me.계측검사청력좌.LbFontColor = System.Drawing.Color.Black
        Me.계측검사청력좌.LbunitText = "값2"
        Me.계측검사청력좌.LbUnitVisible = False
        Me.계측검사청력좌.Location = New System.Drawing.Point(0, 216)
        Me.계측검사청력좌.MappingTextTag1 = Nothing
        Me.계측검사청력좌.MappingTextTag2 = Nothing
        Me.계측검사청력좌.Mask1 = "#.#"
        Me.계측검사청력좌.Mask2 = Nothing
        Me.계측검사청력좌.MaxLength = 3
        Me.계측검사청력좌.Name = "계측검사청력좌"
        Me.계측검사청력좌.Size = New System.Drawing.Size(339, 36)
        Me.계측검사청력좌.TabIndex = 7
        Me.계측검사청력좌.TxtEnabled1 = True
        Me.계측검사청력좌.TxtEnabled2 = True
        Me.계측검사청력좌.TxtValue1ReadOnly = False
        Me.계측검사청력좌.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사청력좌.TxtValue1Visible = False
        Me.계측검사청력좌.TxtValue2ReadOnly = False
        Me.계측검사청력좌.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사청력좌.TxtValue2Visible = False
        Me.계측검사청력좌.YmdEnabled = True
        Me.계측검사청력좌.YmdValue = ""
        Me.계측검사청력좌.YmdVisible = False
        '
        '계측검사시력우
        '
        Me.계측검사시력우.AllEnabled = True
        Me.계측검사시력우.AllowDecimal = False
        Me.계측검사시력우.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사시력우.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사시력우.Appearance.Options.UseBackColor = True
        Me.계측검사시력우.Appearance.Options.UseForeColor = True
        Me.계측검사시력우.CheckEnabled = True
        Me.계측검사시력우.ChkValueText = "교정여부"
        Me.계측검사시력우.CmbEnabled = False
        Me.계측검사시력우.CmbNumerValue = ""
        Me.계측검사시력우.CmbValue = ""
        Me.계측검사시력우.CmbValue1Visible = False
        Me.계측검사시력우.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사시력우.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사시력우.FistLbText = "시력(우)"
        Me.계측검사시력우.LbFontColor = System.Drawing.Color.Black
        Me.계측검사시력우.LbunitText = "실명, 맹인 9.9"
        Me.계측검사시력우.LbUnitVisible = False
        Me.계측검사시력우.Location = New System.Drawing.Point(0, 180)
        Me.계측검사시력우.MappingTextTag1 = "01,6"
        Me.계측검사시력우.MappingTextTag2 = Nothing
        Me.계측검사시력우.Mask1 = "0.0"
        Me.계측검사시력우.Mask2 = Nothing
        Me.계측검사시력우.MaxLength = 3
        Me.계측검사시력우.Name = "계측검사시력우"
        Me.계측검사시력우.Size = New System.Drawing.Size(339, 36)
        Me.계측검사시력우.TabIndex = 6
        Me.계측검사시력우.TxtEnabled1 = True
        Me.계측검사시력우.TxtEnabled2 = True
        Me.계측검사시력우.TxtValue1ReadOnly = False
        Me.계측검사시력우.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사시력우.TxtValue2ReadOnly = False
        Me.계측검사시력우.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사시력우.TxtValue2Visible = False
        Me.계측검사시력우.YmdEnabled = True
        Me.계측검사시력우.YmdValue = ""
        Me.계측검사시력우.YmdVisible = False
        '
        '계측검사시력좌
        '
        Me.계측검사시력좌.AllEnabled = True
        Me.계측검사시력좌.AllowDecimal = False
        Me.계측검사시력좌.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사시력좌.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사시력좌.Appearance.Options.UseBackColor = True
        Me.계측검사시력좌.Appearance.Options.UseForeColor = True
        Me.계측검사시력좌.CheckEnabled = True
        Me.계측검사시력좌.ChkValueText = "CheckEdit1"
        Me.계측검사시력좌.ChkValueVisible = False
        Me.계측검사시력좌.CmbEnabled = False
        Me.계측검사시력좌.CmbNumerValue = ""
        Me.계측검사시력좌.CmbValue = ""
        Me.계측검사시력좌.CmbValue1Visible = False
        Me.계측검사시력좌.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사시력좌.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사시력좌.FistLbText = "시력(좌)"
        Me.계측검사시력좌.LbFontColor = System.Drawing.Color.Black
        Me.계측검사시력좌.LbunitText = "실명, 명인9.9"
        Me.계측검사시력좌.Location = New System.Drawing.Point(0, 144)
        Me.계측검사시력좌.MappingTextTag1 = "01,5"
        Me.계측검사시력좌.MappingTextTag2 = Nothing
        Me.계측검사시력좌.Mask1 = "0.0"
        Me.계측검사시력좌.Mask2 = Nothing
        Me.계측검사시력좌.MaxLength = 3
        Me.계측검사시력좌.Name = "계측검사시력좌"
        Me.계측검사시력좌.Size = New System.Drawing.Size(339, 36)
        Me.계측검사시력좌.TabIndex = 5
        Me.계측검사시력좌.TxtEnabled1 = True
        Me.계측검사시력좌.TxtEnabled2 = True
        Me.계측검사시력좌.TxtValue1ReadOnly = False
        Me.계측검사시력좌.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.계측검사시력좌.TxtValue2ReadOnly = False
        Me.계측검사시력좌.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사시력좌.TxtValue2Visible = False
        Me.계측검사시력좌.YmdEnabled = True
        Me.계측검사시력좌.YmdValue = ""
        Me.계측검사시력좌.YmdVisible = False
        '
        '계측검사허리둘레
        '
        Me.계측검사허리둘레.AllEnabled = True
        Me.계측검사허리둘레.AllowDecimal = False
        Me.계측검사허리둘레.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사허리둘레.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사허리둘레.Appearance.Options.UseBackColor = True
        Me.계측검사허리둘레.Appearance.Options.UseForeColor = True
        Me.계측검사허리둘레.CheckEnabled = True
        Me.계측검사허리둘레.ChkValueText = "CheckEdit1"
        Me.계측검사허리둘레.ChkValueVisible = False
        Me.계측검사허리둘레.CmbEnabled = False
        Me.계측검사허리둘레.CmbNumerValue = ""
        Me.계측검사허리둘레.CmbValue = ""
        Me.계측검사허리둘레.CmbValue1Visible = False
        Me.계측검사허리둘레.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사허리둘레.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사허리둘레.FistLbText = "허리둘레"
        Me.계측검사허리둘레.LbFontColor = System.Drawing.Color.Black
        Me.계측검사허리둘레.LbunitText = "cm"
        Me.계측검사허리둘레.Location = New System.Drawing.Point(0, 108)
        Me.계측검사허리둘레.MappingTextTag1 = "01,4"
        Me.계측검사허리둘레.MappingTextTag2 = Nothing
        Me.계측검사허리둘레.Mask1 = "##0.0"
        Me.계측검사허리둘레.Mask2 = Nothing
        Me.계측검사허리둘레.MaxLength = 5
        Me.계측검사허리둘레.Name = "계측검사허리둘레"
        Me.계측검사허리둘레.Size = New System.Drawing.Size(339, 36)
        Me.계측검사허리둘레.TabIndex = 4
        Me.계측검사허리둘레.TxtEnabled1 = True
        Me.계측검사허리둘레.TxtEnabled2 = True
        Me.계측검사허리둘레.TxtValue1ReadOnly = False
        Me.계측검사허리둘레.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.계측검사허리둘레.TxtValue2ReadOnly = False
        Me.계측검사허리둘레.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사허리둘레.TxtValue2Visible = False
        Me.계측검사허리둘레.YmdEnabled = True
        Me.계측검사허리둘레.YmdValue = ""
        Me.계측검사허리둘레.YmdVisible = False
        '
        '계측검사체질량지수
        '
        Me.계측검사체질량지수.AllEnabled = True
        Me.계측검사체질량지수.AllowDecimal = False
        Me.계측검사체질량지수.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사체질량지수.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.계측검사체질량지수.Appearance.Options.UseBackColor = True
        Me.계측검사체질량지수.Appearance.Options.UseForeColor = True
        Me.계측검사체질량지수.CheckEnabled = True
        Me.계측검사체질량지수.ChkValueText = "본인기재"
        Me.계측검사체질량지수.ChkValueVisible = False
        Me.계측검사체질량지수.CmbEnabled = False
        Me.계측검사체질량지수.CmbNumerValue = ""
        Me.계측검사체질량지수.CmbValue = ""
        Me.계측검사체질량지수.CmbValue1Visible = False
        Me.계측검사체질량지수.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사체질량지수.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사체질량지수.FistLbText = "체질량지수"
        Me.계측검사체질량지수.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.계측검사체질량지수.LbunitText = "값2"
        Me.계측검사체질량지수.LbUnitVisible = False
        Me.계측검사체질량지수.Location = New System.Drawing.Point(0, 72)
        Me.계측검사체질량지수.MappingTextTag1 = "01,3"
        Me.계측검사체질량지수.MappingTextTag2 = Nothing
        Me.계측검사체질량지수.Mask1 = "#0.0"
        Me.계측검사체질량지수.Mask2 = Nothing
        Me.계측검사체질량지수.MaxLength = 4
        Me.계측검사체질량지수.Name = "계측검사체질량지수"
        Me.계측검사체질량지수.Size = New System.Drawing.Size(339, 36)
        Me.계측검사체질량지수.TabIndex = 3
        Me.계측검사체질량지수.TxtEnabled1 = True
        Me.계측검사체질량지수.TxtEnabled2 = True
        Me.계측검사체질량지수.TxtValue1ReadOnly = True
        Me.계측검사체질량지수.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.계측검사체질량지수.TxtValue2ReadOnly = False
        Me.계측검사체질량지수.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사체질량지수.TxtValue2Visible = False
        Me.계측검사체질량지수.YmdEnabled = True
        Me.계측검사체질량지수.YmdValue = ""
        Me.계측검사체질량지수.YmdVisible = False
        '
        '계측검사체중
        '
        Me.계측검사체중.AllEnabled = True
        Me.계측검사체중.AllowDecimal = False
        Me.계측검사체중.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사체중.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사체중.Appearance.Options.UseBackColor = True
        Me.계측검사체중.Appearance.Options.UseForeColor = True
        Me.계측검사체중.CheckEnabled = True
        Me.계측검사체중.ChkValueText = "CheckEdit1"
        Me.계측검사체중.ChkValueVisible = False
        Me.계측검사체중.CmbEnabled = False
        Me.계측검사체중.CmbNumerValue = ""
        Me.계측검사체중.CmbValue = ""
        Me.계측검사체중.CmbValue1Visible = False
        Me.계측검사체중.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사체중.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사체중.FistLbText = "체중"
        Me.계측검사체중.LbFontColor = System.Drawing.Color.Black
        Me.계측검사체중.LbunitText = "kg"
        Me.계측검사체중.Location = New System.Drawing.Point(0, 36)
        Me.계측검사체중.MappingTextTag1 = "01,2"
        Me.계측검사체중.MappingTextTag2 = Nothing
        Me.계측검사체중.Mask1 = "##0.0"
        Me.계측검사체중.Mask2 = Nothing
        Me.계측검사체중.MaxLength = 5
        Me.계측검사체중.Name = "계측검사체중"
        Me.계측검사체중.Size = New System.Drawing.Size(339, 36)
        Me.계측검사체중.TabIndex = 2
        Me.계측검사체중.TxtEnabled1 = True
        Me.계측검사체중.TxtEnabled2 = True
        Me.계측검사체중.TxtValue1ReadOnly = False
        Me.계측검사체중.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.계측검사체중.TxtValue2ReadOnly = False
        Me.계측검사체중.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사체중.TxtValue2Visible = False
        Me.계측검사체중.YmdEnabled = True
        Me.계측검사체중.YmdValue = ""
        Me.계측검사체중.YmdVisible = False
        '
        '계측검사신장
        '
        Me.계측검사신장.AllEnabled = True
        Me.계측검사신장.AllowDecimal = False
        Me.계측검사신장.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.계측검사신장.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.계측검사신장.Appearance.Options.UseBackColor = True
        Me.계측검사신장.Appearance.Options.UseForeColor = True
        Me.계측검사신장.CheckEnabled = True
        Me.계측검사신장.ChkValueText = "CheckEdit1"
        Me.계측검사신장.ChkValueVisible = False
        Me.계측검사신장.CmbEnabled = False
        Me.계측검사신장.CmbNumerValue = ""
        Me.계측검사신장.CmbValue = ""
        Me.계측검사신장.CmbValue1Visible = False
        Me.계측검사신장.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.계측검사신장.Dock = System.Windows.Forms.DockStyle.Top
        Me.계측검사신장.FistLbText = "신장"
        Me.계측검사신장.LbFontColor = System.Drawing.Color.Black
        Me.계측검사신장.LbunitText = "cm"
        Me.계측검사신장.Location = New System.Drawing.Point(0, 0)
        Me.계측검사신장.MappingTextTag1 = "01,1"
        Me.계측검사신장.MappingTextTag2 = Nothing
        Me.계측검사신장.Mask1 = "##0.0"
        Me.계측검사신장.Mask2 = Nothing
        Me.계측검사신장.MaxLength = 5
        Me.계측검사신장.Name = "계측검사신장"
        Me.계측검사신장.Size = New System.Drawing.Size(339, 36)
        Me.계측검사신장.TabIndex = 1
        Me.계측검사신장.TxtEnabled1 = True
        Me.계측검사신장.TxtEnabled2 = True
        Me.계측검사신장.TxtValue1ReadOnly = False
        Me.계측검사신장.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.계측검사신장.TxtValue2ReadOnly = False
        Me.계측검사신장.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.계측검사신장.TxtValue2Visible = False
        Me.계측검사신장.YmdEnabled = True
        Me.계측검사신장.YmdValue = ""
        Me.계측검사신장.YmdVisible = False
        '
        'grp계측검사
        '
        Me.grp계측검사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp계측검사.Appearance.Options.UseBackColor = True
        Me.grp계측검사.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp계측검사.AppearanceCaption.Options.UseFont = True
        Me.grp계측검사.Controls.Add(Me.Panel16)
        Me.grp계측검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp계측검사.Location = New System.Drawing.Point(0, 0)
        Me.grp계측검사.Name = "grp계측검사"
        Me.grp계측검사.Size = New System.Drawing.Size(343, 394)
        Me.grp계측검사.TabIndex = 0
        Me.grp계측검사.Text = "계측검사"
        '
        'sub계측검사
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp계측검사)
        Me.Name = "sub계측검사"
        Me.Size = New System.Drawing.Size(343, 394)
        Me.Panel16.ResumeLayout(False)
        CType(Me.grp계측검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp계측검사.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel16 As Panel
    Friend WithEvents 계측검사청력우 As Toolcheckup
    Friend WithEvents 계측검사혈압Min As Toolcheckup
    Friend WithEvents 계측검사신장 As Toolcheckup
    Friend WithEvents 계측검사체중 As Toolcheckup
    Friend WithEvents 계측검사체질량지수 As Toolcheckup
    Friend WithEvents 계측검사청력좌 As Toolcheckup
    Friend WithEvents 계측검사허리둘레 As Toolcheckup
    Friend WithEvents 계측검사시력우 As Toolcheckup
    Friend WithEvents 계측검사시력좌 As Toolcheckup
    Friend WithEvents 계측검사혈압Max As Toolcheckup
    Friend WithEvents grp계측검사 As DevExpress.XtraEditors.GroupControl
End Class
