<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sub인지기능장애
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
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolScore = New tallaLia.Toolcheckup()
        Me.ToolItems14 = New tallaLia.ToolItems()
        Me.ToolItems15 = New tallaLia.ToolItems()
        Me.ToolItems12 = New tallaLia.ToolItems()
        Me.ToolItems13 = New tallaLia.ToolItems()
        Me.ToolItems10 = New tallaLia.ToolItems()
        Me.ToolItems11 = New tallaLia.ToolItems()
        Me.ToolItems9 = New tallaLia.ToolItems()
        Me.ToolItems8 = New tallaLia.ToolItems()
        Me.ToolItems7 = New tallaLia.ToolItems()
        Me.ToolItems6 = New tallaLia.ToolItems()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.ToolItems2 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.ToolEvaluation)
        Me.pnlBody.Controls.Add(Me.ToolScore)
        Me.pnlBody.Controls.Add(Me.ToolItems14)
        Me.pnlBody.Controls.Add(Me.ToolItems15)
        Me.pnlBody.Controls.Add(Me.ToolItems12)
        Me.pnlBody.Controls.Add(Me.ToolItems13)
        Me.pnlBody.Controls.Add(Me.ToolItems10)
        Me.pnlBody.Controls.Add(Me.ToolItems11)
        Me.pnlBody.Controls.Add(Me.ToolItems9)
        Me.pnlBody.Controls.Add(Me.ToolItems8)
        Me.pnlBody.Controls.Add(Me.ToolItems7)
        Me.pnlBody.Controls.Add(Me.ToolItems6)
        Me.pnlBody.Controls.Add(Me.ToolItems5)
        Me.pnlBody.Controls.Add(Me.ToolItems4)
        Me.pnlBody.Controls.Add(Me.ToolItems3)
        Me.pnlBody.Controls.Add(Me.ToolItems2)
        Me.pnlBody.Controls.Add(Me.ToolItems1)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 3)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(677, 906)
        Me.pnlBody.TabIndex = 198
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
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 577)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(673, 35)
        Me.ToolEvaluation.TabIndex = 16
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
        Me.ToolScore.Location = New System.Drawing.Point(2, 542)
        Me.ToolScore.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolScore.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolScore.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolScore.Mask1 = Nothing
        Me.ToolScore.Mask2 = Nothing
        Me.ToolScore.MaxLength = 4
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(673, 35)
        Me.ToolScore.TabIndex = 215
        Me.ToolScore.TxtValue1ReadOnly = False
        Me.ToolScore.TxtValue1Visible = False
        Me.ToolScore.TxtValue2Visible = False
        Me.ToolScore.YmdValue = ""
        Me.ToolScore.YmdVisible = False
        '
        'ToolItems14
        '
        Me.ToolItems14.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems14.Appearance.Options.UseBackColor = True
        Me.ToolItems14.CmbNumerValue = ""
        Me.ToolItems14.CmbValue = ""
        Me.ToolItems14.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems14.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems14.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems14.LbText = "15. 내복이나 옷이 더러워져도 갈아입지 않으려고 한다."
        Me.ToolItems14.Location = New System.Drawing.Point(2, 506)
        Me.ToolItems14.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems14.Name = "ToolItems14"
        Me.ToolItems14.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems14.TabIndex = 15
        Me.ToolItems14.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems15
        '
        Me.ToolItems15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems15.Appearance.Options.UseBackColor = True
        Me.ToolItems15.CmbNumerValue = ""
        Me.ToolItems15.CmbValue = ""
        Me.ToolItems15.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems15.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems15.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems15.LbText = "14. 혼자 대중교통 수단을 이용하여 목적지에 가기 힘들다."
        Me.ToolItems15.Location = New System.Drawing.Point(2, 470)
        Me.ToolItems15.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems15.Name = "ToolItems15"
        Me.ToolItems15.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems15.TabIndex = 14
        Me.ToolItems15.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems12
        '
        Me.ToolItems12.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems12.Appearance.Options.UseBackColor = True
        Me.ToolItems12.CmbNumerValue = ""
        Me.ToolItems12.CmbValue = ""
        Me.ToolItems12.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems12.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems12.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems12.LbText = "13. 상황에 맞게 스스로 옷을 선택하여 입지 못한다."
        Me.ToolItems12.Location = New System.Drawing.Point(2, 434)
        Me.ToolItems12.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems12.Name = "ToolItems12"
        Me.ToolItems12.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems12.TabIndex = 13
        Me.ToolItems12.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems13
        '
        Me.ToolItems13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems13.Appearance.Options.UseBackColor = True
        Me.ToolItems13.CmbNumerValue = ""
        Me.ToolItems13.CmbValue = ""
        Me.ToolItems13.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems13.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems13.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems13.LbText = "12. 예전에 비해 방이나 집안의 정리정돈을 하지 못 한다."
        Me.ToolItems13.Location = New System.Drawing.Point(2, 398)
        Me.ToolItems13.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems13.Name = "ToolItems13"
        Me.ToolItems13.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems13.TabIndex = 12
        Me.ToolItems13.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems10
        '
        Me.ToolItems10.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems10.Appearance.Options.UseBackColor = True
        Me.ToolItems10.CmbNumerValue = ""
        Me.ToolItems10.CmbValue = ""
        Me.ToolItems10.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems10.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems10.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems10.LbText = "11. 이전에 잘 다루던 기구의 사용이 서툴러졌다."
        Me.ToolItems10.Location = New System.Drawing.Point(2, 362)
        Me.ToolItems10.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems10.Name = "ToolItems10"
        Me.ToolItems10.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems10.TabIndex = 11
        Me.ToolItems10.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems11
        '
        Me.ToolItems11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems11.Appearance.Options.UseBackColor = True
        Me.ToolItems11.CmbNumerValue = ""
        Me.ToolItems11.CmbValue = ""
        Me.ToolItems11.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems11.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems11.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems11.LbText = "10. 예전에 비해 성격이 변했다."
        Me.ToolItems11.Location = New System.Drawing.Point(2, 326)
        Me.ToolItems11.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems11.Name = "ToolItems11"
        Me.ToolItems11.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems11.TabIndex = 10
        Me.ToolItems11.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems9
        '
        Me.ToolItems9.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems9.Appearance.Options.UseBackColor = True
        Me.ToolItems9.CmbNumerValue = ""
        Me.ToolItems9.CmbValue = ""
        Me.ToolItems9.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems9.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems9.LbText = "9. 예전에 비해서 계산능력이 떨어졌다."
        Me.ToolItems9.Location = New System.Drawing.Point(2, 290)
        Me.ToolItems9.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems9.Name = "ToolItems9"
        Me.ToolItems9.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems9.TabIndex = 9
        Me.ToolItems9.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems8
        '
        Me.ToolItems8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems8.Appearance.Options.UseBackColor = True
        Me.ToolItems8.CmbNumerValue = ""
        Me.ToolItems8.CmbValue = ""
        Me.ToolItems8.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems8.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems8.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems8.LbText = "8. 길을 잃거나 헤맨 적이 있다."
        Me.ToolItems8.Location = New System.Drawing.Point(2, 254)
        Me.ToolItems8.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems8.Name = "ToolItems8"
        Me.ToolItems8.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems8.TabIndex = 8
        Me.ToolItems8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems7
        '
        Me.ToolItems7.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems7.Appearance.Options.UseBackColor = True
        Me.ToolItems7.CmbNumerValue = ""
        Me.ToolItems7.CmbValue = ""
        Me.ToolItems7.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems7.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems7.LbText = "7. 대화 중 내용이 이해되지 않아 반복해서 물어 본다."
        Me.ToolItems7.Location = New System.Drawing.Point(2, 218)
        Me.ToolItems7.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems7.Name = "ToolItems7"
        Me.ToolItems7.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems7.TabIndex = 7
        Me.ToolItems7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems6
        '
        Me.ToolItems6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems6.Appearance.Options.UseBackColor = True
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems6.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6.LbText = "6. 물건이나, 사람의 이름을 대기가 힘들어 머뭇거린다."
        Me.ToolItems6.Location = New System.Drawing.Point(2, 182)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems6.TabIndex = 6
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems5
        '
        Me.ToolItems5.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems5.Appearance.Options.UseBackColor = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems5.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.LbText = "5. 물건을 가지러 갔다가 잊어버리고 그냥 온다."
        Me.ToolItems5.Location = New System.Drawing.Point(2, 146)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems5.TabIndex = 5
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4
        '
        Me.ToolItems4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems4.Appearance.Options.UseBackColor = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems4.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.LbText = "4. 약속을 하고서 잊어버린다."
        Me.ToolItems4.Location = New System.Drawing.Point(2, 110)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems4.TabIndex = 4
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems3
        '
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems3.Appearance.Options.UseBackColor = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems3.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3.LbText = "3. 같은 질문을 반복해서 한다."
        Me.ToolItems3.Location = New System.Drawing.Point(2, 74)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems3.TabIndex = 3
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2
        '
        Me.ToolItems2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseBackColor = True
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems2.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems2.LbText = "2. 자기가 놔둔 물건을 찾지 못 한다"
        Me.ToolItems2.Location = New System.Drawing.Point(2, 38)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems2.TabIndex = 2
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.ComboBoxSize = New System.Drawing.Size(180, 18)
        Me.ToolItems1.CustomSize = New System.Drawing.Size(481, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems1.LbText = "1. 오늘이 몇 월이고, 무슨 요일인지를 잘 모른다"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(673, 36)
        Me.ToolItems1.TabIndex = 1
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Silver
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(677, 3)
        Me.lbTop.TabIndex = 150
        '
        'Sub인지기능장애
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub인지기능장애"
        Me.Size = New System.Drawing.Size(677, 909)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents ToolItems9 As ToolItems
    Friend WithEvents ToolItems8 As ToolItems
    Friend WithEvents ToolItems7 As ToolItems
    Friend WithEvents ToolItems6 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents ToolItems2 As ToolItems
    Friend WithEvents ToolItems14 As ToolItems
    Friend WithEvents ToolItems15 As ToolItems
    Friend WithEvents ToolItems12 As ToolItems
    Friend WithEvents ToolItems13 As ToolItems
    Friend WithEvents ToolItems10 As ToolItems
    Friend WithEvents ToolItems11 As ToolItems
    Friend WithEvents ToolEvaluation As Toolcheckup
    Friend WithEvents ToolScore As Toolcheckup
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
End Class
