<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sub혈액검사
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 데 사용되는 Dispose를 재정의합니다.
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
        Me.grp혈액검사 = New DevExpress.XtraEditors.GroupControl()
        Me.혈액검사신사구체여과율 = New tallaLia.Toolcheckup()
        Me.혈액검사GTP = New tallaLia.Toolcheckup()
        Me.혈액검사ALT = New tallaLia.Toolcheckup()
        Me.혈액검사AST = New tallaLia.Toolcheckup()
        Me.혈액검사혈청크레아티닌 = New tallaLia.Toolcheckup()
        Me.혈액검사LDL = New tallaLia.Toolcheckup()
        Me.혈액검사중성지방 = New tallaLia.Toolcheckup()
        Me.혈액검사HDL = New tallaLia.Toolcheckup()
        Me.혈액검사총콜레스테롤 = New tallaLia.Toolcheckup()
        Me.혈액검사공복혈당 = New tallaLia.Toolcheckup()
        Me.혈액검사혈색소 = New tallaLia.Toolcheckup()
        CType(Me.grp혈액검사, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp혈액검사.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp혈액검사
        '
        Me.grp혈액검사.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp혈액검사.AppearanceCaption.Options.UseFont = True
        Me.grp혈액검사.Controls.Add(Me.혈액검사신사구체여과율)
        Me.grp혈액검사.Controls.Add(Me.혈액검사GTP)
        Me.grp혈액검사.Controls.Add(Me.혈액검사ALT)
        Me.grp혈액검사.Controls.Add(Me.혈액검사AST)
        Me.grp혈액검사.Controls.Add(Me.혈액검사혈청크레아티닌)
        Me.grp혈액검사.Controls.Add(Me.혈액검사LDL)
        Me.grp혈액검사.Controls.Add(Me.혈액검사중성지방)
        Me.grp혈액검사.Controls.Add(Me.혈액검사HDL)
        Me.grp혈액검사.Controls.Add(Me.혈액검사총콜레스테롤)
        Me.grp혈액검사.Controls.Add(Me.혈액검사공복혈당)
        Me.grp혈액검사.Controls.Add(Me.혈액검사혈색소)
        Me.grp혈액검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp혈액검사.Location = New System.Drawing.Point(0, 0)
        Me.grp혈액검사.Name = "grp혈액검사"
        Me.grp혈액검사.Size = New System.Drawing.Size(352, 397)
        Me.grp혈액검사.TabIndex = 2
        Me.grp혈액검사.Text = "혈액검사"
        '
        '혈액검사신사구체여과율
        '
        Me.혈액검사신사구체여과율.AllEnabled = True
        Me.혈액검사신사구체여과율.AllowDecimal = False
        Me.혈액검사신사구체여과율.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사신사구체여과율.Appearance.Options.UseBackColor = True
        Me.혈액검사신사구체여과율.CheckEnabled = True
        Me.혈액검사신사구체여과율.ChkValueText = "CheckEdit1"
        Me.혈액검사신사구체여과율.ChkValueVisible = False
        Me.혈액검사신사구체여과율.CmbEnabled = True
        Me.혈액검사신사구체여과율.CmbNumerValue = ""
        Me.혈액검사신사구체여과율.CmbValue = ""
        Me.혈액검사신사구체여과율.ComboBoxSize = New System.Drawing.Size(60, 26)
        Me.혈액검사신사구체여과율.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사신사구체여과율.FistLbText = "신사구체여과율"
        Me.혈액검사신사구체여과율.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사신사구체여과율.LbunitText = "㎖/min/1.73㎡"
        Me.혈액검사신사구체여과율.Location = New System.Drawing.Point(2, 353)
        Me.혈액검사신사구체여과율.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사신사구체여과율.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사신사구체여과율.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사신사구체여과율.MappingTextTag1 = Nothing
        Me.혈액검사신사구체여과율.MappingTextTag2 = Nothing
        Me.혈액검사신사구체여과율.Mask1 = "#"
        Me.혈액검사신사구체여과율.Mask2 = "####"
        Me.혈액검사신사구체여과율.MaxLength = 4
        Me.혈액검사신사구체여과율.Name = "혈액검사신사구체여과율"
        Me.혈액검사신사구체여과율.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사신사구체여과율.TabIndex = 11
        Me.혈액검사신사구체여과율.TxtEnabled1 = True
        Me.혈액검사신사구체여과율.TxtEnabled2 = False
        Me.혈액검사신사구체여과율.TxtValue1ReadOnly = False
        Me.혈액검사신사구체여과율.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사신사구체여과율.TxtValue1Visible = False
        Me.혈액검사신사구체여과율.TxtValue2ReadOnly = True
        Me.혈액검사신사구체여과율.TxtValue2Size = New System.Drawing.Size(40, 28)
        Me.혈액검사신사구체여과율.YmdEnabled = True
        Me.혈액검사신사구체여과율.YmdValue = ""
        Me.혈액검사신사구체여과율.YmdVisible = False
        '
        '혈액검사GTP
        '
        Me.혈액검사GTP.AllEnabled = True
        Me.혈액검사GTP.AllowDecimal = False
        Me.혈액검사GTP.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사GTP.Appearance.Options.UseBackColor = True
        Me.혈액검사GTP.CheckEnabled = True
        Me.혈액검사GTP.ChkValueText = "CheckEdit1"
        Me.혈액검사GTP.ChkValueVisible = False
        Me.혈액검사GTP.CmbEnabled = True
        Me.혈액검사GTP.CmbNumerValue = ""
        Me.혈액검사GTP.CmbValue = ""
        Me.혈액검사GTP.CmbValue1Visible = False
        Me.혈액검사GTP.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사GTP.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사GTP.FistLbText = "감마지티피(y-GTP)"
        Me.혈액검사GTP.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사GTP.LbunitText = "U/L"
        Me.혈액검사GTP.Location = New System.Drawing.Point(2, 320)
        Me.혈액검사GTP.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사GTP.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사GTP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사GTP.MappingTextTag1 = "01,18"
        Me.혈액검사GTP.MappingTextTag2 = Nothing
        Me.혈액검사GTP.Mask1 = "####"
        Me.혈액검사GTP.Mask2 = Nothing
        Me.혈액검사GTP.MaxLength = 4
        Me.혈액검사GTP.Name = "혈액검사GTP"
        Me.혈액검사GTP.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사GTP.TabIndex = 10
        Me.혈액검사GTP.TxtEnabled1 = True
        Me.혈액검사GTP.TxtEnabled2 = True
        Me.혈액검사GTP.TxtValue1ReadOnly = False
        Me.혈액검사GTP.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사GTP.TxtValue2ReadOnly = False
        Me.혈액검사GTP.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사GTP.TxtValue2Visible = False
        Me.혈액검사GTP.YmdEnabled = True
        Me.혈액검사GTP.YmdValue = ""
        Me.혈액검사GTP.YmdVisible = False
        '
        '혈액검사ALT
        '
        Me.혈액검사ALT.AllEnabled = True
        Me.혈액검사ALT.AllowDecimal = False
        Me.혈액검사ALT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사ALT.Appearance.Options.UseBackColor = True
        Me.혈액검사ALT.CheckEnabled = True
        Me.혈액검사ALT.ChkValueText = "CheckEdit1"
        Me.혈액검사ALT.ChkValueVisible = False
        Me.혈액검사ALT.CmbEnabled = True
        Me.혈액검사ALT.CmbNumerValue = ""
        Me.혈액검사ALT.CmbValue = ""
        Me.혈액검사ALT.CmbValue1Visible = False
        Me.혈액검사ALT.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사ALT.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사ALT.FistLbText = "ALT(SGPT)"
        Me.혈액검사ALT.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사ALT.LbunitText = "U/L"
        Me.혈액검사ALT.Location = New System.Drawing.Point(2, 287)
        Me.혈액검사ALT.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사ALT.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사ALT.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사ALT.MappingTextTag1 = "01,17"
        Me.혈액검사ALT.MappingTextTag2 = Nothing
        Me.혈액검사ALT.Mask1 = "####"
        Me.혈액검사ALT.Mask2 = Nothing
        Me.혈액검사ALT.MaxLength = 4
        Me.혈액검사ALT.Name = "혈액검사ALT"
        Me.혈액검사ALT.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사ALT.TabIndex = 9
        Me.혈액검사ALT.TxtEnabled1 = True
        Me.혈액검사ALT.TxtEnabled2 = True
        Me.혈액검사ALT.TxtValue1ReadOnly = False
        Me.혈액검사ALT.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사ALT.TxtValue2ReadOnly = False
        Me.혈액검사ALT.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사ALT.TxtValue2Visible = False
        Me.혈액검사ALT.YmdEnabled = True
        Me.혈액검사ALT.YmdValue = ""
        Me.혈액검사ALT.YmdVisible = False
        '
        '혈액검사AST
        '
        Me.혈액검사AST.AllEnabled = True
        Me.혈액검사AST.AllowDecimal = False
        Me.혈액검사AST.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사AST.Appearance.Options.UseBackColor = True
        Me.혈액검사AST.CheckEnabled = True
        Me.혈액검사AST.ChkValueText = "CheckEdit1"
        Me.혈액검사AST.ChkValueVisible = False
        Me.혈액검사AST.CmbEnabled = True
        Me.혈액검사AST.CmbNumerValue = ""
        Me.혈액검사AST.CmbValue = ""
        Me.혈액검사AST.CmbValue1Visible = False
        Me.혈액검사AST.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사AST.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사AST.FistLbText = "AST(SGOT)"
        Me.혈액검사AST.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사AST.LbunitText = "U/L"
        Me.혈액검사AST.Location = New System.Drawing.Point(2, 254)
        Me.혈액검사AST.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사AST.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사AST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사AST.MappingTextTag1 = "01,16"
        Me.혈액검사AST.MappingTextTag2 = Nothing
        Me.혈액검사AST.Mask1 = "####"
        Me.혈액검사AST.Mask2 = Nothing
        Me.혈액검사AST.MaxLength = 4
        Me.혈액검사AST.Name = "혈액검사AST"
        Me.혈액검사AST.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사AST.TabIndex = 8
        Me.혈액검사AST.TxtEnabled1 = True
        Me.혈액검사AST.TxtEnabled2 = True
        Me.혈액검사AST.TxtValue1ReadOnly = False
        Me.혈액검사AST.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사AST.TxtValue2ReadOnly = False
        Me.혈액검사AST.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사AST.TxtValue2Visible = False
        Me.혈액검사AST.YmdEnabled = True
        Me.혈액검사AST.YmdValue = ""
        Me.혈액검사AST.YmdVisible = False
        '
        '혈액검사혈청크레아티닌
        '
        Me.혈액검사혈청크레아티닌.AllEnabled = True
        Me.혈액검사혈청크레아티닌.AllowDecimal = True
        Me.혈액검사혈청크레아티닌.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사혈청크레아티닌.Appearance.Options.UseBackColor = True
        Me.혈액검사혈청크레아티닌.CheckEnabled = True
        Me.혈액검사혈청크레아티닌.ChkValueText = "CheckEdit1"
        Me.혈액검사혈청크레아티닌.ChkValueVisible = False
        Me.혈액검사혈청크레아티닌.CmbEnabled = True
        Me.혈액검사혈청크레아티닌.CmbNumerValue = ""
        Me.혈액검사혈청크레아티닌.CmbValue = ""
        Me.혈액검사혈청크레아티닌.CmbValue1Visible = False
        Me.혈액검사혈청크레아티닌.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사혈청크레아티닌.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사혈청크레아티닌.FistLbText = "혈청크레아티닌"
        Me.혈액검사혈청크레아티닌.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사혈청크레아티닌.LbunitText = "mg/dl"
        Me.혈액검사혈청크레아티닌.Location = New System.Drawing.Point(2, 221)
        Me.혈액검사혈청크레아티닌.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사혈청크레아티닌.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사혈청크레아티닌.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사혈청크레아티닌.MappingTextTag1 = "01,15"
        Me.혈액검사혈청크레아티닌.MappingTextTag2 = Nothing
        Me.혈액검사혈청크레아티닌.Mask1 = "##0.0"
        Me.혈액검사혈청크레아티닌.Mask2 = Nothing
        Me.혈액검사혈청크레아티닌.MaxLength = 5
        Me.혈액검사혈청크레아티닌.Name = "혈액검사혈청크레아티닌"
        Me.혈액검사혈청크레아티닌.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사혈청크레아티닌.TabIndex = 7
        Me.혈액검사혈청크레아티닌.TxtEnabled1 = True
        Me.혈액검사혈청크레아티닌.TxtEnabled2 = True
        Me.혈액검사혈청크레아티닌.TxtValue1ReadOnly = False
        Me.혈액검사혈청크레아티닌.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사혈청크레아티닌.TxtValue2ReadOnly = False
        Me.혈액검사혈청크레아티닌.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사혈청크레아티닌.TxtValue2Visible = False
        Me.혈액검사혈청크레아티닌.YmdEnabled = True
        Me.혈액검사혈청크레아티닌.YmdValue = ""
        Me.혈액검사혈청크레아티닌.YmdVisible = False
        '
        '혈액검사LDL
        '
        Me.혈액검사LDL.AllEnabled = True
        Me.혈액검사LDL.AllowDecimal = False
        Me.혈액검사LDL.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사LDL.Appearance.Options.UseBackColor = True
        Me.혈액검사LDL.CheckEnabled = True
        Me.혈액검사LDL.ChkValueText = "CheckEdit1"
        Me.혈액검사LDL.ChkValueVisible = False
        Me.혈액검사LDL.CmbEnabled = True
        Me.혈액검사LDL.CmbNumerValue = ""
        Me.혈액검사LDL.CmbValue = ""
        Me.혈액검사LDL.CmbValue1Visible = False
        Me.혈액검사LDL.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사LDL.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사LDL.FistLbText = "LDL-콜레스테롤"
        Me.혈액검사LDL.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사LDL.LbunitText = "mg/dl"
        Me.혈액검사LDL.Location = New System.Drawing.Point(2, 188)
        Me.혈액검사LDL.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사LDL.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사LDL.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사LDL.MappingTextTag1 = Nothing
        Me.혈액검사LDL.MappingTextTag2 = "01,14"
        Me.혈액검사LDL.Mask1 = "####"
        Me.혈액검사LDL.Mask2 = "####"
        Me.혈액검사LDL.MaxLength = 4
        Me.혈액검사LDL.Name = "혈액검사LDL"
        Me.혈액검사LDL.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사LDL.TabIndex = 6
        Me.혈액검사LDL.TxtEnabled1 = False
        Me.혈액검사LDL.TxtEnabled2 = False
        Me.혈액검사LDL.TxtValue1ReadOnly = True
        Me.혈액검사LDL.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사LDL.TxtValue2ReadOnly = False
        Me.혈액검사LDL.TxtValue2Size = New System.Drawing.Size(60, 28)
        Me.혈액검사LDL.YmdEnabled = True
        Me.혈액검사LDL.YmdValue = ""
        Me.혈액검사LDL.YmdVisible = False
        '
        '혈액검사중성지방
        '
        Me.혈액검사중성지방.AllEnabled = True
        Me.혈액검사중성지방.AllowDecimal = False
        Me.혈액검사중성지방.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사중성지방.Appearance.Options.UseBackColor = True
        Me.혈액검사중성지방.CheckEnabled = True
        Me.혈액검사중성지방.ChkValueText = "CheckEdit1"
        Me.혈액검사중성지방.ChkValueVisible = False
        Me.혈액검사중성지방.CmbEnabled = True
        Me.혈액검사중성지방.CmbNumerValue = ""
        Me.혈액검사중성지방.CmbValue = ""
        Me.혈액검사중성지방.CmbValue1Visible = False
        Me.혈액검사중성지방.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사중성지방.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사중성지방.FistLbText = "중성지방"
        Me.혈액검사중성지방.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사중성지방.LbunitText = "mg/dl"
        Me.혈액검사중성지방.Location = New System.Drawing.Point(2, 155)
        Me.혈액검사중성지방.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사중성지방.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사중성지방.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사중성지방.MappingTextTag1 = "01,13"
        Me.혈액검사중성지방.MappingTextTag2 = Nothing
        Me.혈액검사중성지방.Mask1 = "####"
        Me.혈액검사중성지방.Mask2 = Nothing
        Me.혈액검사중성지방.MaxLength = 4
        Me.혈액검사중성지방.Name = "혈액검사중성지방"
        Me.혈액검사중성지방.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사중성지방.TabIndex = 5
        Me.혈액검사중성지방.TxtEnabled1 = True
        Me.혈액검사중성지방.TxtEnabled2 = True
        Me.혈액검사중성지방.TxtValue1ReadOnly = False
        Me.혈액검사중성지방.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사중성지방.TxtValue2ReadOnly = False
        Me.혈액검사중성지방.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사중성지방.TxtValue2Visible = False
        Me.혈액검사중성지방.YmdEnabled = True
        Me.혈액검사중성지방.YmdValue = ""
        Me.혈액검사중성지방.YmdVisible = False
        '
        '혈액검사HDL
        '
        Me.혈액검사HDL.AllEnabled = True
        Me.혈액검사HDL.AllowDecimal = False
        Me.혈액검사HDL.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사HDL.Appearance.Options.UseBackColor = True
        Me.혈액검사HDL.CheckEnabled = True
        Me.혈액검사HDL.ChkValueText = "CheckEdit1"
        Me.혈액검사HDL.ChkValueVisible = False
        Me.혈액검사HDL.CmbEnabled = True
        Me.혈액검사HDL.CmbNumerValue = ""
        Me.혈액검사HDL.CmbValue = ""
        Me.혈액검사HDL.CmbValue1Visible = False
        Me.혈액검사HDL.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사HDL.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사HDL.FistLbText = "HDL-콜레스테롤"
        Me.혈액검사HDL.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사HDL.LbunitText = "mg/dl"
        Me.혈액검사HDL.Location = New System.Drawing.Point(2, 122)
        Me.혈액검사HDL.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사HDL.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사HDL.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사HDL.MappingTextTag1 = "01,12"
        Me.혈액검사HDL.MappingTextTag2 = Nothing
        Me.혈액검사HDL.Mask1 = "####"
        Me.혈액검사HDL.Mask2 = Nothing
        Me.혈액검사HDL.MaxLength = 4
        Me.혈액검사HDL.Name = "혈액검사HDL"
        Me.혈액검사HDL.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사HDL.TabIndex = 4
        Me.혈액검사HDL.TxtEnabled1 = True
        Me.혈액검사HDL.TxtEnabled2 = True
        Me.혈액검사HDL.TxtValue1ReadOnly = False
        Me.혈액검사HDL.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사HDL.TxtValue2ReadOnly = False
        Me.혈액검사HDL.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사HDL.TxtValue2Visible = False
        Me.혈액검사HDL.YmdEnabled = True
        Me.혈액검사HDL.YmdValue = ""
        Me.혈액검사HDL.YmdVisible = False
        '
        '혈액검사총콜레스테롤
        '
        Me.혈액검사총콜레스테롤.AllEnabled = True
        Me.혈액검사총콜레스테롤.AllowDecimal = False
        Me.혈액검사총콜레스테롤.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사총콜레스테롤.Appearance.Options.UseBackColor = True
        Me.혈액검사총콜레스테롤.CheckEnabled = True
        Me.혈액검사총콜레스테롤.ChkValueText = "CheckEdit1"
        Me.혈액검사총콜레스테롤.ChkValueVisible = False
        Me.혈액검사총콜레스테롤.CmbEnabled = True
        Me.혈액검사총콜레스테롤.CmbNumerValue = ""
        Me.혈액검사총콜레스테롤.CmbValue = ""
        Me.혈액검사총콜레스테롤.CmbValue1Visible = False
        Me.혈액검사총콜레스테롤.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사총콜레스테롤.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사총콜레스테롤.FistLbText = "총콜레스테롤"
        Me.혈액검사총콜레스테롤.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사총콜레스테롤.LbunitText = "mg/dl"
        Me.혈액검사총콜레스테롤.Location = New System.Drawing.Point(2, 89)
        Me.혈액검사총콜레스테롤.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사총콜레스테롤.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사총콜레스테롤.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사총콜레스테롤.MappingTextTag1 = "01,11"
        Me.혈액검사총콜레스테롤.MappingTextTag2 = Nothing
        Me.혈액검사총콜레스테롤.Mask1 = "####"
        Me.혈액검사총콜레스테롤.Mask2 = Nothing
        Me.혈액검사총콜레스테롤.MaxLength = 4
        Me.혈액검사총콜레스테롤.Name = "혈액검사총콜레스테롤"
        Me.혈액검사총콜레스테롤.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사총콜레스테롤.TabIndex = 3
        Me.혈액검사총콜레스테롤.TxtEnabled1 = True
        Me.혈액검사총콜레스테롤.TxtEnabled2 = True
        Me.혈액검사총콜레스테롤.TxtValue1ReadOnly = False
        Me.혈액검사총콜레스테롤.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사총콜레스테롤.TxtValue2ReadOnly = False
        Me.혈액검사총콜레스테롤.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사총콜레스테롤.TxtValue2Visible = False
        Me.혈액검사총콜레스테롤.YmdEnabled = True
        Me.혈액검사총콜레스테롤.YmdValue = ""
        Me.혈액검사총콜레스테롤.YmdVisible = False
        '
        '혈액검사공복혈당
        '
        Me.혈액검사공복혈당.AllEnabled = True
        Me.혈액검사공복혈당.AllowDecimal = False
        Me.혈액검사공복혈당.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사공복혈당.Appearance.Options.UseBackColor = True
        Me.혈액검사공복혈당.CheckEnabled = True
        Me.혈액검사공복혈당.ChkValueText = "CheckEdit1"
        Me.혈액검사공복혈당.ChkValueVisible = False
        Me.혈액검사공복혈당.CmbEnabled = True
        Me.혈액검사공복혈당.CmbNumerValue = ""
        Me.혈액검사공복혈당.CmbValue = ""
        Me.혈액검사공복혈당.CmbValue1Visible = False
        Me.혈액검사공복혈당.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사공복혈당.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사공복혈당.FistLbText = "공복혈당"
        Me.혈액검사공복혈당.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사공복혈당.LbunitText = "mg/dl"
        Me.혈액검사공복혈당.Location = New System.Drawing.Point(2, 56)
        Me.혈액검사공복혈당.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사공복혈당.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사공복혈당.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사공복혈당.MappingTextTag1 = "01,10"
        Me.혈액검사공복혈당.MappingTextTag2 = Nothing
        Me.혈액검사공복혈당.Mask1 = "###"
        Me.혈액검사공복혈당.Mask2 = Nothing
        Me.혈액검사공복혈당.MaxLength = 3
        Me.혈액검사공복혈당.Name = "혈액검사공복혈당"
        Me.혈액검사공복혈당.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사공복혈당.TabIndex = 2
        Me.혈액검사공복혈당.TxtEnabled1 = True
        Me.혈액검사공복혈당.TxtEnabled2 = True
        Me.혈액검사공복혈당.TxtValue1ReadOnly = False
        Me.혈액검사공복혈당.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사공복혈당.TxtValue2ReadOnly = False
        Me.혈액검사공복혈당.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사공복혈당.TxtValue2Visible = False
        Me.혈액검사공복혈당.YmdEnabled = True
        Me.혈액검사공복혈당.YmdValue = ""
        Me.혈액검사공복혈당.YmdVisible = False
        '
        '혈액검사혈색소
        '
        Me.혈액검사혈색소.AllEnabled = True
        Me.혈액검사혈색소.AllowDecimal = True
        Me.혈액검사혈색소.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.혈액검사혈색소.Appearance.Options.UseBackColor = True
        Me.혈액검사혈색소.CheckEnabled = True
        Me.혈액검사혈색소.ChkValueText = "CheckEdit1"
        Me.혈액검사혈색소.ChkValueVisible = False
        Me.혈액검사혈색소.CmbEnabled = True
        Me.혈액검사혈색소.CmbNumerValue = ""
        Me.혈액검사혈색소.CmbValue = ""
        Me.혈액검사혈색소.CmbValue1Visible = False
        Me.혈액검사혈색소.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.혈액검사혈색소.Dock = System.Windows.Forms.DockStyle.Top
        Me.혈액검사혈색소.FistLbText = "혈색소"
        Me.혈액검사혈색소.LbFontColor = System.Drawing.Color.Black
        Me.혈액검사혈색소.LbunitText = "g/dl"
        Me.혈액검사혈색소.Location = New System.Drawing.Point(2, 23)
        Me.혈액검사혈색소.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.혈액검사혈색소.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.혈액검사혈색소.LookAndFeel.UseDefaultLookAndFeel = False
        Me.혈액검사혈색소.MappingTextTag1 = "01,9"
        Me.혈액검사혈색소.MappingTextTag2 = Nothing
        Me.혈액검사혈색소.Mask1 = "#0.0"
        Me.혈액검사혈색소.Mask2 = Nothing
        Me.혈액검사혈색소.MaxLength = 4
        Me.혈액검사혈색소.Name = "혈액검사혈색소"
        Me.혈액검사혈색소.Size = New System.Drawing.Size(348, 33)
        Me.혈액검사혈색소.TabIndex = 1
        Me.혈액검사혈색소.TxtEnabled1 = True
        Me.혈액검사혈색소.TxtEnabled2 = True
        Me.혈액검사혈색소.TxtValue1ReadOnly = False
        Me.혈액검사혈색소.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.혈액검사혈색소.TxtValue2ReadOnly = False
        Me.혈액검사혈색소.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.혈액검사혈색소.TxtValue2Visible = False
        Me.혈액검사혈색소.YmdEnabled = True
        Me.혈액검사혈색소.YmdValue = ""
        Me.혈액검사혈색소.YmdVisible = False
        '
        'sub혈액검사
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp혈액검사)
        Me.Name = "sub혈액검사"
        Me.Size = New System.Drawing.Size(352, 397)
        CType(Me.grp혈액검사, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp혈액검사.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp혈액검사 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 혈액검사중성지방 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사공복혈당 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사ALT As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사총콜레스테롤 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사신사구체여과율 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사HDL As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사GTP As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사혈색소 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사AST As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사혈청크레아티닌 As tallaLia.Toolcheckup
    Friend WithEvents 혈액검사LDL As tallaLia.Toolcheckup
End Class
