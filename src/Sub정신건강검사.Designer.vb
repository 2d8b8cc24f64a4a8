<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub정신건강검사
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정합니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolGuideStatus = New tallaLia.Toolcheckup()
        Me.ToolResult9 = New tallaLia.Toolcheckup()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolScore = New tallaLia.Toolcheckup()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolItems9 = New tallaLia.ToolItems()
        Me.ToolItems8 = New tallaLia.ToolItems()
        Me.ToolItems7 = New tallaLia.ToolItems()
        Me.ToolItems6 = New tallaLia.ToolItems()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.ToolItems2 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolGuideStatus
        '
        Me.ToolGuideStatus.AllowDecimal = False
        Me.ToolGuideStatus.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolGuideStatus.Appearance.Options.UseBackColor = True
        Me.ToolGuideStatus.ChkValueText = "CheckEdit1"
        Me.ToolGuideStatus.ChkValueVisible = False
        Me.ToolGuideStatus.CmbEnabled = True
        Me.ToolGuideStatus.CmbNumerValue = ""
        Me.ToolGuideStatus.CmbValue = ""
        Me.ToolGuideStatus.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.ToolGuideStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolGuideStatus.FistLbText = "안내여부 ☞"
        Me.ToolGuideStatus.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolGuideStatus.LbunitText = "값2"
        Me.ToolGuideStatus.LbUnitVisible = False
        Me.ToolGuideStatus.Location = New System.Drawing.Point(2, 431)
        Me.ToolGuideStatus.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolGuideStatus.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolGuideStatus.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolGuideStatus.Mask1 = Nothing
        Me.ToolGuideStatus.Mask2 = Nothing
        Me.ToolGuideStatus.MaxLength = 4
        Me.ToolGuideStatus.Name = "ToolGuideStatus"
        Me.ToolGuideStatus.Size = New System.Drawing.Size(1035, 35)
        Me.ToolGuideStatus.TabIndex = 9
        Me.ToolGuideStatus.TxtValue1ReadOnly = False
        Me.ToolGuideStatus.TxtValue1Visible = False
        Me.ToolGuideStatus.TxtValue2Visible = False
        Me.ToolGuideStatus.YmdValue = ""
        Me.ToolGuideStatus.YmdVisible = False
        '
        'ToolResult9
        '
        Me.ToolResult9.AllowDecimal = False
        Me.ToolResult9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolResult9.Appearance.Options.UseBackColor = True
        Me.ToolResult9.ChkValueText = "CheckEdit1"
        Me.ToolResult9.ChkValueVisible = False
        Me.ToolResult9.CmbEnabled = True
        Me.ToolResult9.CmbNumerValue = ""
        Me.ToolResult9.CmbValue = ""
        Me.ToolResult9.CmbValue1Visible = False
        Me.ToolResult9.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.ToolResult9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolResult9.FistLbText = "9번 결과 ☞"
        Me.ToolResult9.LbFontColor = System.Drawing.Color.Black
        Me.ToolResult9.LbunitText = "값2"
        Me.ToolResult9.Location = New System.Drawing.Point(2, 396)
        Me.ToolResult9.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolResult9.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolResult9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolResult9.Mask1 = Nothing
        Me.ToolResult9.Mask2 = Nothing
        Me.ToolResult9.MaxLength = 4
        Me.ToolResult9.Name = "ToolResult9"
        Me.ToolResult9.Size = New System.Drawing.Size(1035, 35)
        Me.ToolResult9.TabIndex = 13
        Me.ToolResult9.TxtValue1ReadOnly = False
        Me.ToolResult9.TxtValue1Visible = False
        Me.ToolResult9.TxtValue2Visible = False
        Me.ToolResult9.YmdValue = ""
        Me.ToolResult9.YmdVisible = False
        '
        'ToolEvaluation
        '
        Me.ToolEvaluation.AllowDecimal = False
        Me.ToolEvaluation.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolEvaluation.Appearance.Options.UseBackColor = True
        Me.ToolEvaluation.ChkValueText = "CheckEdit1"
        Me.ToolEvaluation.ChkValueVisible = False
        Me.ToolEvaluation.CmbEnabled = True
        Me.ToolEvaluation.CmbNumerValue = ""
        Me.ToolEvaluation.CmbValue = ""
        Me.ToolEvaluation.CmbValue1Visible = False
        Me.ToolEvaluation.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.ToolEvaluation.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolEvaluation.FistLbText = "검사 결과 ☞"
        Me.ToolEvaluation.LbFontColor = System.Drawing.Color.Black
        Me.ToolEvaluation.LbunitText = "값2"
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 361)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(1035, 35)
        Me.ToolEvaluation.TabIndex = 12
        Me.ToolEvaluation.TxtValue1ReadOnly = False
        Me.ToolEvaluation.TxtValue1Visible = False
        Me.ToolEvaluation.TxtValue2Visible = False
        Me.ToolEvaluation.YmdValue = ""
        Me.ToolEvaluation.YmdVisible = False
        '
        'ToolScore
        '
        Me.ToolScore.AllowDecimal = False
        Me.ToolScore.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolScore.Appearance.Options.UseBackColor = True
        Me.ToolScore.ChkValueText = "CheckEdit1"
        Me.ToolScore.ChkValueVisible = False
        Me.ToolScore.CmbEnabled = True
        Me.ToolScore.CmbNumerValue = ""
        Me.ToolScore.CmbValue = ""
        Me.ToolScore.CmbValue1Visible = False
        Me.ToolScore.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.ToolScore.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolScore.FistLbText = "점수 ☞"
        Me.ToolScore.LbFontColor = System.Drawing.Color.Black
        Me.ToolScore.LbunitText = "값2"
        Me.ToolScore.Location = New System.Drawing.Point(2, 326)
        Me.ToolScore.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolScore.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolScore.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolScore.Mask1 = Nothing
        Me.ToolScore.Mask2 = Nothing
        Me.ToolScore.MaxLength = 4
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(1035, 35)
        Me.ToolScore.TabIndex = 11
        Me.ToolScore.TxtValue1ReadOnly = False
        Me.ToolScore.TxtValue1Visible = False
        Me.ToolScore.TxtValue2Visible = False
        Me.ToolScore.YmdValue = ""
        Me.ToolScore.YmdVisible = False
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(1039, 3)
        Me.lbTop.TabIndex = 121
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ToolGuideStatus)
        Me.PanelControl1.Controls.Add(Me.ToolResult9)
        Me.PanelControl1.Controls.Add(Me.ToolEvaluation)
        Me.PanelControl1.Controls.Add(Me.ToolScore)
        Me.PanelControl1.Controls.Add(Me.ToolItems9)
        Me.PanelControl1.Controls.Add(Me.ToolItems8)
        Me.PanelControl1.Controls.Add(Me.ToolItems7)
        Me.PanelControl1.Controls.Add(Me.ToolItems6)
        Me.PanelControl1.Controls.Add(Me.ToolItems5)
        Me.PanelControl1.Controls.Add(Me.ToolItems4)
        Me.PanelControl1.Controls.Add(Me.ToolItems3)
        Me.PanelControl1.Controls.Add(Me.ToolItems2)
        Me.PanelControl1.Controls.Add(Me.ToolItems1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1039, 655)
        Me.PanelControl1.TabIndex = 142
        '
        'ToolItems9
        '
        Me.ToolItems9.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems9.Appearance.Options.UseBackColor = True
        Me.ToolItems9.CmbNumerValue = ""
        Me.ToolItems9.CmbValue = ""
        Me.ToolItems9.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems9.LbText = "9. 나는 차라리 죽는 것이 낫겠다는 등의 생각 혹은 어떤 식으로든 스스로를 자해하는 생" &
    "각들"
        Me.ToolItems9.Location = New System.Drawing.Point(2, 290)
        Me.ToolItems9.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems9.Name = "ToolItems9"
        Me.ToolItems9.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems9.TabIndex = 8
        Me.ToolItems9.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems8
        '
        Me.ToolItems8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems8.Appearance.Options.UseBackColor = True
        Me.ToolItems8.CmbNumerValue = ""
        Me.ToolItems8.CmbValue = ""
        Me.ToolItems8.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems8.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems8.LbText = "8. 남들이 알아챌 정도로 거동이나 말이 느림, 또는 반대로 너무 초조하고 안절부절 못" &
    "해서 평소보다 많이 돌아다니고 서성거림"
        Me.ToolItems8.Location = New System.Drawing.Point(2, 254)
        Me.ToolItems8.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems8.Name = "ToolItems8"
        Me.ToolItems8.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems8.TabIndex = 7
        Me.ToolItems8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems7
        '
        Me.ToolItems7.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems7.Appearance.Options.UseBackColor = True
        Me.ToolItems7.CmbNumerValue = ""
        Me.ToolItems7.CmbValue = ""
        Me.ToolItems7.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems7.LbText = "7. 신문을 읽거나 TV를 볼 때 집중하기 어려움"
        Me.ToolItems7.Location = New System.Drawing.Point(2, 218)
        Me.ToolItems7.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems7.Name = "ToolItems7"
        Me.ToolItems7.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems7.TabIndex = 6
        Me.ToolItems7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems6
        '
        Me.ToolItems6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems6.Appearance.Options.UseBackColor = True
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6.LbText = "6. 내 자신이 나쁜 사람이라는 느낌 혹은 내 자신을 실패자라고 느끼거나 나 때문에 나" &
    " 자신이나 내 가족이 불행하게 되었다는 느낌"
        Me.ToolItems6.Location = New System.Drawing.Point(2, 182)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems6.TabIndex = 5
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems5
        '
        Me.ToolItems5.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems5.Appearance.Options.UseBackColor = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.LbText = "5. 식욕 저하 혹은 과식"
        Me.ToolItems5.Location = New System.Drawing.Point(2, 146)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems5.TabIndex = 4
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4
        '
        Me.ToolItems4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems4.Appearance.Options.UseBackColor = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.LbText = "4. 피곤함, 기력이 저하됨"
        Me.ToolItems4.Location = New System.Drawing.Point(2, 110)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems4.TabIndex = 3
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems3
        '
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems3.Appearance.Options.UseBackColor = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3.LbText = "3. 잠들기 어렵거나 자꾸 깨어남, 혹은 너무 많이 잠"
        Me.ToolItems3.Location = New System.Drawing.Point(2, 74)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems3.TabIndex = 2
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2
        '
        Me.ToolItems2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseBackColor = True
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems2.LbText = "2. 가라앉은 느낌, 우울감 혹은 절망감"
        Me.ToolItems2.Location = New System.Drawing.Point(2, 38)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems2.TabIndex = 1
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.CustomSize = New System.Drawing.Size(865, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems1.LbText = "1. 일을 하는 것에 대한 흥미나 재미가 없음"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(1035, 36)
        Me.ToolItems1.TabIndex = 0
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub정신건강검사
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub정신건강검사"
        Me.Size = New System.Drawing.Size(1039, 658)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolItems9 As ToolItems
    Friend WithEvents ToolItems8 As ToolItems
    Friend WithEvents ToolItems7 As ToolItems
    Friend WithEvents ToolItems6 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents ToolItems2 As ToolItems
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents ToolGuideStatus As Toolcheckup
    Friend WithEvents ToolResult9 As Toolcheckup
    Friend WithEvents ToolEvaluation As Toolcheckup
    Friend WithEvents ToolScore As Toolcheckup
End Class
