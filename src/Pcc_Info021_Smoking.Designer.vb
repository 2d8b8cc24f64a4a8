<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub생활습관흡연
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolPresc = New tallaLia.Toolcheckup()
        Me.ToolNicdep = New tallaLia.Toolcheckup()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolScore = New tallaLia.Toolcheckup()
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
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(845, 3)
        Me.lbTop.TabIndex = 155
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ToolPresc)
        Me.PanelControl1.Controls.Add(Me.ToolNicdep)
        Me.PanelControl1.Controls.Add(Me.ToolEvaluation)
        Me.PanelControl1.Controls.Add(Me.ToolScore)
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
        Me.PanelControl1.Size = New System.Drawing.Size(845, 708)
        Me.PanelControl1.TabIndex = 156
        '
        'ToolPresc
        '
        Me.ToolPresc.AllowDecimal = False
        Me.ToolPresc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolPresc.Appearance.Options.UseBackColor = True
        Me.ToolPresc.ChkValueText = "CheckEdit1"
        Me.ToolPresc.ChkValueVisible = False
        Me.ToolPresc.CmbEnabled = True
        Me.ToolPresc.CmbNumerValue = ""
        Me.ToolPresc.CmbValue = ""
        Me.ToolPresc.ComboBoxSize = New System.Drawing.Size(160, 18)
        Me.ToolPresc.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolPresc.FistLbText = "처방 ☞"
        Me.ToolPresc.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolPresc.LbunitText = "값2"
        Me.ToolPresc.LbUnitVisible = False
        Me.ToolPresc.Location = New System.Drawing.Point(2, 395)
        Me.ToolPresc.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolPresc.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolPresc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolPresc.Mask1 = Nothing
        Me.ToolPresc.Mask2 = Nothing
        Me.ToolPresc.MaxLength = 4
        Me.ToolPresc.Name = "ToolPresc"
        Me.ToolPresc.Size = New System.Drawing.Size(841, 35)
        Me.ToolPresc.TabIndex = 9
        Me.ToolPresc.TxtValue1ReadOnly = False
        Me.ToolPresc.TxtValue1Visible = False
        Me.ToolPresc.TxtValue2Visible = False
        Me.ToolPresc.YmdValue = ""
        Me.ToolPresc.YmdVisible = False
        '
        'ToolNicdep
        '
        Me.ToolNicdep.AllowDecimal = False
        Me.ToolNicdep.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolNicdep.Appearance.Options.UseBackColor = True
        Me.ToolNicdep.ChkValueText = "CheckEdit1"
        Me.ToolNicdep.ChkValueVisible = False
        Me.ToolNicdep.CmbEnabled = True
        Me.ToolNicdep.CmbNumerValue = ""
        Me.ToolNicdep.CmbValue = ""
        Me.ToolNicdep.CmbValue1Visible = False
        Me.ToolNicdep.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.ToolNicdep.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolNicdep.FistLbText = "니코틴의존도 ☞"
        Me.ToolNicdep.LbFontColor = System.Drawing.Color.Black
        Me.ToolNicdep.LbunitText = "값2"
        Me.ToolNicdep.Location = New System.Drawing.Point(2, 360)
        Me.ToolNicdep.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolNicdep.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolNicdep.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolNicdep.Mask1 = Nothing
        Me.ToolNicdep.Mask2 = Nothing
        Me.ToolNicdep.MaxLength = 4
        Me.ToolNicdep.Name = "ToolNicdep"
        Me.ToolNicdep.Size = New System.Drawing.Size(841, 35)
        Me.ToolNicdep.TabIndex = 10
        Me.ToolNicdep.TabStop = False
        Me.ToolNicdep.TxtValue1ReadOnly = True
        Me.ToolNicdep.TxtValue1Visible = False
        Me.ToolNicdep.TxtValue2Visible = False
        Me.ToolNicdep.YmdValue = ""
        Me.ToolNicdep.YmdVisible = False
        '
        'ToolEvaluation
        '
        Me.ToolEvaluation.AllowDecimal = False
        Me.ToolEvaluation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolEvaluation.Appearance.Options.UseBackColor = True
        Me.ToolEvaluation.ChkValueText = "CheckEdit1"
        Me.ToolEvaluation.ChkValueVisible = False
        Me.ToolEvaluation.CmbEnabled = True
        Me.ToolEvaluation.CmbNumerValue = ""
        Me.ToolEvaluation.CmbValue = ""
        Me.ToolEvaluation.ComboBoxSize = New System.Drawing.Size(160, 18)
        Me.ToolEvaluation.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolEvaluation.FistLbText = "평가 ☞"
        Me.ToolEvaluation.LbFontColor = System.Drawing.Color.Black
        Me.ToolEvaluation.LbunitText = "값2"
        Me.ToolEvaluation.LbUnitVisible = False
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 325)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(841, 35)
        Me.ToolEvaluation.TabIndex = 8
        Me.ToolEvaluation.TxtValue1ReadOnly = False
        Me.ToolEvaluation.TxtValue1Visible = False
        Me.ToolEvaluation.TxtValue2Visible = False
        Me.ToolEvaluation.YmdValue = ""
        Me.ToolEvaluation.YmdVisible = False
        '
        'ToolScore
        '
        Me.ToolScore.AllowDecimal = False
        Me.ToolScore.Appearance.BackColor = System.Drawing.Color.White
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
        Me.ToolScore.Location = New System.Drawing.Point(2, 290)
        Me.ToolScore.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolScore.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolScore.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolScore.Mask1 = Nothing
        Me.ToolScore.Mask2 = Nothing
        Me.ToolScore.MaxLength = 4
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(841, 35)
        Me.ToolScore.TabIndex = 8
        Me.ToolScore.TabStop = False
        Me.ToolScore.TxtValue1ReadOnly = True
        Me.ToolScore.TxtValue1Visible = False
        Me.ToolScore.TxtValue2Visible = False
        Me.ToolScore.YmdValue = ""
        Me.ToolScore.YmdVisible = False
        '
        'ToolItems8
        '
        Me.ToolItems8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems8.Appearance.Options.UseBackColor = True
        Me.ToolItems8.CmbNumerValue = ""
        Me.ToolItems8.CmbValue = ""
        Me.ToolItems8.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems8.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems8.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems8.LbText = "8. 하루 중 대부분을 누워 지낼 만큼 몹시 아프다면 담배를 피우시겠습니까?"
        Me.ToolItems8.Location = New System.Drawing.Point(2, 254)
        Me.ToolItems8.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems8.Name = "ToolItems8"
        Me.ToolItems8.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems8.TabIndex = 7
        Me.ToolItems8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems7
        '
        Me.ToolItems7.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems7.Appearance.Options.UseBackColor = True
        Me.ToolItems7.CmbNumerValue = ""
        Me.ToolItems7.CmbValue = ""
        Me.ToolItems7.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems7.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems7.LbText = "7. 아침에 일어나서 첫 몇시간 동안에, 하루 중 다른 시간보다 더 자주 담배를 피우십니까?"
        Me.ToolItems7.Location = New System.Drawing.Point(2, 218)
        Me.ToolItems7.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems7.Name = "ToolItems7"
        Me.ToolItems7.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems7.TabIndex = 6
        Me.ToolItems7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems6
        '
        Me.ToolItems6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems6.Appearance.Options.UseBackColor = True
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems6.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6.LbText = "6. 하루에 담배를 몇 개비나 피우십니까?"
        Me.ToolItems6.Location = New System.Drawing.Point(2, 182)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems6.TabIndex = 5
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems5
        '
        Me.ToolItems5.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems5.Appearance.Options.UseBackColor = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems5.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.LbText = "5. 어떤 경우의 담배가 가장 포기하기 싫으시겠습니까?"
        Me.ToolItems5.Location = New System.Drawing.Point(2, 146)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems5.TabIndex = 4
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4
        '
        Me.ToolItems4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems4.Appearance.Options.UseBackColor = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems4.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.LbText = "4. 당신은 금연구역, 예를 들면 교회, 극장, 도서관 등에서 흡연을 참기가 어렵습니까?"
        Me.ToolItems4.Location = New System.Drawing.Point(2, 110)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems4.TabIndex = 3
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems3
        '
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems3.Appearance.Options.UseBackColor = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems3.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3.LbText = "3. 아침에 일어나서 얼마 만에 첫 번째 담배를 피십니까?"
        Me.ToolItems3.Location = New System.Drawing.Point(2, 74)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems3.TabIndex = 2
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2
        '
        Me.ToolItems2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseBackColor = True
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems2.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems2.LbText = "2. 만약 오늘 당장 금연을 하신다면 금연성공을 얼마나 확신하십니까?"
        Me.ToolItems2.Location = New System.Drawing.Point(2, 38)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems2.TabIndex = 1
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.ComboBoxSize = New System.Drawing.Size(200, 18)
        Me.ToolItems1.CustomSize = New System.Drawing.Size(629, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems1.LbText = "1. 앞으로 1개월 이내에 담배를 끊을 계획이 있으십니까?"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(841, 36)
        Me.ToolItems1.TabIndex = 0
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub생활습관흡연
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub생활습관흡연"
        Me.Size = New System.Drawing.Size(845, 711)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolItems8 As ToolItems
    Friend WithEvents ToolItems7 As ToolItems
    Friend WithEvents ToolItems6 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents ToolItems2 As ToolItems
    Friend WithEvents ToolPresc As Toolcheckup
    Friend WithEvents ToolNicdep As Toolcheckup
    Friend WithEvents ToolEvaluation As Toolcheckup
    Friend WithEvents ToolScore As Toolcheckup
End Class
