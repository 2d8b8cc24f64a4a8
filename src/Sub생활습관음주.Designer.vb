<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub생활습관음주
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
        Dim ItemsCollection1 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection2 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection3 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection4 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection5 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection6 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection7 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection8 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection9 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection10 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection11 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection12 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection13 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection14 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection15 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection16 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection17 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection18 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection19 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection20 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection21 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection22 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection23 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection24 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection25 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection26 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection27 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection28 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection29 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection30 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection31 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection32 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection33 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection34 As ItemsCollection = New ItemsCollection()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.ToolPresc = New tallaLia.Toolcheckup()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolScore = New tallaLia.Toolcheckup()
        Me.ToolItems10 = New tallaLia.ToolItems()
        Me.ToolItems9 = New tallaLia.ToolItems()
        Me.ToolItems8 = New tallaLia.ToolItems()
        Me.ToolItems7 = New tallaLia.ToolItems()
        Me.ToolItems6 = New tallaLia.ToolItems()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.ToolItems2_2 = New tallaLia.ToolItems()
        Me.ToolItems2_1 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.ToolPresc)
        Me.pnlBody.Controls.Add(Me.ToolEvaluation)
        Me.pnlBody.Controls.Add(Me.ToolScore)
        Me.pnlBody.Controls.Add(Me.ToolItems10)
        Me.pnlBody.Controls.Add(Me.ToolItems9)
        Me.pnlBody.Controls.Add(Me.ToolItems8)
        Me.pnlBody.Controls.Add(Me.ToolItems7)
        Me.pnlBody.Controls.Add(Me.ToolItems6)
        Me.pnlBody.Controls.Add(Me.ToolItems5)
        Me.pnlBody.Controls.Add(Me.ToolItems4)
        Me.pnlBody.Controls.Add(Me.ToolItems3)
        Me.pnlBody.Controls.Add(Me.ToolItems2_2)
        Me.pnlBody.Controls.Add(Me.ToolItems2_1)
        Me.pnlBody.Controls.Add(Me.ToolItems1)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 0)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1158, 664)
        Me.pnlBody.TabIndex = 0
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
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "상담교육"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 상담교육"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "약물치료"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 약물치료"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "연계(금주 클리닉등)"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 연계(금주 클리닉등)"
        ItemsCollection3.Value = "3"
        Me.ToolPresc.Items.Add(ItemsCollection1)
        Me.ToolPresc.Items.Add(ItemsCollection2)
        Me.ToolPresc.Items.Add(ItemsCollection3)
        Me.ToolPresc.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolPresc.LbunitText = "값2"
        Me.ToolPresc.LbUnitVisible = False
        Me.ToolPresc.Location = New System.Drawing.Point(2, 468)
        Me.ToolPresc.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolPresc.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolPresc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolPresc.Mask1 = Nothing
        Me.ToolPresc.Mask2 = Nothing
        Me.ToolPresc.MaxLength = 4
        Me.ToolPresc.Name = "ToolPresc"
        Me.ToolPresc.Size = New System.Drawing.Size(1154, 35)
        Me.ToolPresc.TabIndex = 177
        Me.ToolPresc.TxtValue1ReadOnly = False
        Me.ToolPresc.TxtValue1Visible = False
        Me.ToolPresc.TxtValue2Visible = False
        Me.ToolPresc.YmdValue = ""
        Me.ToolPresc.YmdVisible = False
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
        Me.ToolEvaluation.ComboBoxSize = New System.Drawing.Size(160, 18)
        Me.ToolEvaluation.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolEvaluation.FistLbText = "평가 ☞"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "비음주자"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 비음주자"
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "적정음주"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 적정음주"
        ItemsCollection5.Value = "2"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "위험음주"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "3. 위험음주"
        ItemsCollection6.Value = "3"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "알코올사용장애의심"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "4. 알코올사용장애의심"
        ItemsCollection7.Value = "4"
        Me.ToolEvaluation.Items.Add(ItemsCollection4)
        Me.ToolEvaluation.Items.Add(ItemsCollection5)
        Me.ToolEvaluation.Items.Add(ItemsCollection6)
        Me.ToolEvaluation.Items.Add(ItemsCollection7)
        Me.ToolEvaluation.LbFontColor = System.Drawing.Color.Black
        Me.ToolEvaluation.LbunitText = "값2"
        Me.ToolEvaluation.LbUnitVisible = False
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 433)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(1154, 35)
        Me.ToolEvaluation.TabIndex = 175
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
        Me.ToolScore.Location = New System.Drawing.Point(2, 398)
        Me.ToolScore.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolScore.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolScore.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolScore.Mask1 = Nothing
        Me.ToolScore.Mask2 = Nothing
        Me.ToolScore.MaxLength = 4
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(1154, 35)
        Me.ToolScore.TabIndex = 176
        Me.ToolScore.TabStop = False
        Me.ToolScore.TxtValue1ReadOnly = True
        Me.ToolScore.TxtValue1Visible = False
        Me.ToolScore.TxtValue2Visible = False
        Me.ToolScore.YmdValue = ""
        Me.ToolScore.YmdVisible = False
        '
        'ToolItems10
        '
        Me.ToolItems10.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems10.Appearance.Options.UseBackColor = True
        Me.ToolItems10.CmbNumerValue = ""
        Me.ToolItems10.CmbValue = ""
        Me.ToolItems10.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems10.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "전혀 없었다(0점)"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 전혀 없었다(0점)"
        ItemsCollection8.Value = "1"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "과거에는 있었지만, 지난 1년 동안에는 없었다(2점)"
        ItemsCollection9.Score = 2
        ItemsCollection9.Text = "2. 과거에는 있었지만, 지난 1년 동안에는 없었다(2점)"
        ItemsCollection9.Value = "2"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "지난 1년 동안에 있었다(4점)"
        ItemsCollection10.Score = 4
        ItemsCollection10.Text = "3. 지난 1년 동안에 있었다(4점)"
        ItemsCollection10.Value = "3"
        Me.ToolItems10.Items.Add(ItemsCollection8)
        Me.ToolItems10.Items.Add(ItemsCollection9)
        Me.ToolItems10.Items.Add(ItemsCollection10)
        Me.ToolItems10.LbText = "10. 가족이나 의사가 당신의 음주에 대해 걱정을 하거나, 또는 '술을 끊거나 " &
    " 줄이라'는 권고를 한 적이 있습니까?"
        Me.ToolItems10.Location = New System.Drawing.Point(2, 362)
        Me.ToolItems10.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems10.Name = "ToolItems10"
        Me.ToolItems10.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems10.TabIndex = 10
        Me.ToolItems10.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems9
        '
        Me.ToolItems9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems9.Appearance.Options.UseBackColor = True
        Me.ToolItems9.CmbNumerValue = ""
        Me.ToolItems9.CmbValue = ""
        Me.ToolItems9.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems9.Items.Add(ItemsCollection8)
        Me.ToolItems9.Items.Add(ItemsCollection9)
        Me.ToolItems9.Items.Add(ItemsCollection10)
        Me.ToolItems9.LbText = "9. 당신의 음주로 인해 본인이 다치거나, 또는 가족이나 타인이 다친 적이 있습니" &
    "까?"
        Me.ToolItems9.Location = New System.Drawing.Point(2, 326)
        Me.ToolItems9.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems9.Name = "ToolItems9"
        Me.ToolItems9.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems9.TabIndex = 9
        Me.ToolItems9.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems8
        '
        Me.ToolItems8.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems8.Appearance.Options.UseBackColor = True
        Me.ToolItems8.CmbNumerValue = ""
        Me.ToolItems8.CmbValue = ""
        Me.ToolItems8.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems8.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "전혀 없다(0점)"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "1. 전혀 없다(0점)"
        ItemsCollection11.Value = "1"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "한 달에 한 번 미만(1점)"
        ItemsCollection12.Score = 1
        ItemsCollection12.Text = "2. 한 달에 한 번 미만(1점)"
        ItemsCollection12.Value = "2"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "한 달에 한 번 정도(2점)"
        ItemsCollection13.Score = 2
        ItemsCollection13.Text = "3. 한 달에 한 번 정도(2점)"
        ItemsCollection13.Value = "3"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "일주일에 한 번 정도(3점)"
        ItemsCollection14.Score = 3
        ItemsCollection14.Text = "4. 일주일에 한 번 정도(3점)"
        ItemsCollection14.Value = "4"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "거의 매일(4점)"
        ItemsCollection15.Score = 4
        ItemsCollection15.Text = "5. 거의 매일(4점)"
        ItemsCollection15.Value = "5"
        Me.ToolItems8.Items.Add(ItemsCollection11)
        Me.ToolItems8.Items.Add(ItemsCollection12)
        Me.ToolItems8.Items.Add(ItemsCollection13)
        Me.ToolItems8.Items.Add(ItemsCollection14)
        Me.ToolItems8.Items.Add(ItemsCollection15)
        Me.ToolItems8.LbText = "8. 지난 1년간, 술이 깬 후에 취중의 일을 기억할 수 없었던 적이 있습니까?"
        Me.ToolItems8.Location = New System.Drawing.Point(2, 290)
        Me.ToolItems8.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems8.Name = "ToolItems8"
        Me.ToolItems8.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems8.TabIndex = 8
        Me.ToolItems8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems7
        '
        Me.ToolItems7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems7.Appearance.Options.UseBackColor = True
        Me.ToolItems7.CmbNumerValue = ""
        Me.ToolItems7.CmbValue = ""
        Me.ToolItems7.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems7.Items.Add(ItemsCollection11)
        Me.ToolItems7.Items.Add(ItemsCollection12)
        Me.ToolItems7.Items.Add(ItemsCollection13)
        Me.ToolItems7.Items.Add(ItemsCollection14)
        Me.ToolItems7.Items.Add(ItemsCollection15)
        Me.ToolItems7.LbText = "7. 지난 1년간, 음주 후 술을 마신것에 대해 후회한 적이 있습니까?"
        Me.ToolItems7.Location = New System.Drawing.Point(2, 254)
        Me.ToolItems7.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems7.Name = "ToolItems7"
        Me.ToolItems7.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems7.TabIndex = 7
        Me.ToolItems7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems6
        '
        Me.ToolItems6.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems6.Appearance.Options.UseBackColor = True
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6.Items.Add(ItemsCollection11)
        Me.ToolItems6.Items.Add(ItemsCollection12)
        Me.ToolItems6.Items.Add(ItemsCollection13)
        Me.ToolItems6.Items.Add(ItemsCollection14)
        Me.ToolItems6.Items.Add(ItemsCollection15)
        Me.ToolItems6.LbText = "6. 지난 1년간,과음 후 다음날 아침 정신을 차리기 위해 해장술을 마신 적이 있습" &
    "니까?"
        Me.ToolItems6.Location = New System.Drawing.Point(2, 218)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems6.TabIndex = 6
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems5
        '
        Me.ToolItems5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems5.Appearance.Options.UseBackColor = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.Items.Add(ItemsCollection11)
        Me.ToolItems5.Items.Add(ItemsCollection12)
        Me.ToolItems5.Items.Add(ItemsCollection13)
        Me.ToolItems5.Items.Add(ItemsCollection14)
        Me.ToolItems5.Items.Add(ItemsCollection15)
        Me.ToolItems5.LbText = "5. 지난 1년간,음주때문에 일상생활에 지장을 받은 적이 있습니까?"
        Me.ToolItems5.Location = New System.Drawing.Point(2, 182)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems5.TabIndex = 5
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4
        '
        Me.ToolItems4.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems4.Appearance.Options.UseBackColor = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.Items.Add(ItemsCollection11)
        Me.ToolItems4.Items.Add(ItemsCollection12)
        Me.ToolItems4.Items.Add(ItemsCollection13)
        Me.ToolItems4.Items.Add(ItemsCollection14)
        Me.ToolItems4.Items.Add(ItemsCollection15)
        Me.ToolItems4.LbText = "4. 지난 1년간, 일단 술을 마시기 시작하여 자제가 안 된 적이 있습니까?"
        Me.ToolItems4.Location = New System.Drawing.Point(2, 146)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems4.TabIndex = 4
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems3
        '
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems3.Appearance.Options.UseBackColor = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "전혀 없다(0점)"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "1. 전혀 없다(0점)"
        ItemsCollection16.Value = "1"
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "한 달에 한 번 미만(1점)"
        ItemsCollection17.Score = 1
        ItemsCollection17.Text = "2. 한 달에 한 번 미만(1점)"
        ItemsCollection17.Value = "2"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "한 달에 한 번 정도(2점)"
        ItemsCollection18.Score = 2
        ItemsCollection18.Text = "3. 한 달에 한 번 정도(2점)"
        ItemsCollection18.Value = "3"
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "일주일에 한 번 정도(3점)"
        ItemsCollection19.Score = 3
        ItemsCollection19.Text = "4. 일주일에 한 번 정도(3점)"
        ItemsCollection19.Value = "4"
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "거의 매일(4점)"
        ItemsCollection20.Score = 4
        ItemsCollection20.Text = "5. 거의 매일(4점)"
        ItemsCollection20.Value = "5"
        Me.ToolItems3.Items.Add(ItemsCollection16)
        Me.ToolItems3.Items.Add(ItemsCollection17)
        Me.ToolItems3.Items.Add(ItemsCollection18)
        Me.ToolItems3.Items.Add(ItemsCollection19)
        Me.ToolItems3.Items.Add(ItemsCollection20)
        Me.ToolItems3.LbText = "3. 한 번의 술좌석에서 소주 1병을 초과 또는 맥주 5캔(생맥주 2000cc이상)이상을" &
    " 마시는 횟수는? (알코올 60g 해당/양주,와인,막걸리는 각 5잔 이상)"
        Me.ToolItems3.Location = New System.Drawing.Point(2, 110)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems3.TabIndex = 3
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2_2
        '
        Me.ToolItems2_2.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems2_2.Appearance.Options.UseBackColor = True
        Me.ToolItems2_2.CmbNumerValue = ""
        Me.ToolItems2_2.CmbValue = ""
        Me.ToolItems2_2.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems2_2.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "반병 이하(0점)"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "1. 반병 이하(0점)"
        ItemsCollection21.Value = "1"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "1병 이하(1점)"
        ItemsCollection22.Score = 1
        ItemsCollection22.Text = "2. 1병 이하(1점)"
        ItemsCollection22.Value = "2"
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "1.5병정도(2점)"
        ItemsCollection23.Score = 2
        ItemsCollection23.Text = "3. 1.5병정도(2점)"
        ItemsCollection23.Value = "3"
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "7~9잔(3점)"
        ItemsCollection24.Score = 3
        ItemsCollection24.Text = "4. 7~9잔(3점)"
        ItemsCollection24.Value = "4"
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "10잔 이상(4점)"
        ItemsCollection25.Score = 4
        ItemsCollection25.Text = "5. 10잔 이상(4점)"
        ItemsCollection25.Value = "5"
        Me.ToolItems2_2.Items.Add(ItemsCollection21)
        Me.ToolItems2_2.Items.Add(ItemsCollection22)
        Me.ToolItems2_2.Items.Add(ItemsCollection23)
        Me.ToolItems2_2.Items.Add(ItemsCollection24)
        Me.ToolItems2_2.Items.Add(ItemsCollection25)
        Me.ToolItems2_2.LbText = "2-2. 기타의 술(양주1잔/와인1잔/막걸리 한사발/캔맥주 1캔 /작은 병맥주 1병 1잔" &
    "으로 생맥주 500은 1.3 잔으로 계산)"
        Me.ToolItems2_2.Location = New System.Drawing.Point(2, 74)
        Me.ToolItems2_2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2_2.Name = "ToolItems2_2"
        Me.ToolItems2_2.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems2_2.TabIndex = 2
        Me.ToolItems2_2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2_1
        '
        Me.ToolItems2_1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2_1.Appearance.Options.UseBackColor = True
        Me.ToolItems2_1.CmbNumerValue = ""
        Me.ToolItems2_1.CmbValue = ""
        Me.ToolItems2_1.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems2_1.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection26.Data = Nothing
        ItemsCollection26.ItemName = "반병 이하(0점)"
        ItemsCollection26.Score = 0
        ItemsCollection26.Text = "1. 반병 이하(0점)"
        ItemsCollection26.Value = "1"
        ItemsCollection27.Data = Nothing
        ItemsCollection27.ItemName = "1병 이하(1점)"
        ItemsCollection27.Score = 1
        ItemsCollection27.Text = "2. 1병 이하(1점)"
        ItemsCollection27.Value = "2"
        ItemsCollection28.Data = Nothing
        ItemsCollection28.ItemName = "1.5병정도(2점)"
        ItemsCollection28.Score = 2
        ItemsCollection28.Text = "3. 1.5병정도(2점)"
        ItemsCollection28.Value = "3"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "2병정도(3점)"
        ItemsCollection29.Score = 3
        ItemsCollection29.Text = "4. 2병정도(3점)"
        ItemsCollection29.Value = "4"
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "2.5병 이상(4점)"
        ItemsCollection30.Score = 4
        ItemsCollection30.Text = "5. 2.5병 이상(4점)"
        ItemsCollection30.Value = "5"
        Me.ToolItems2_1.Items.Add(ItemsCollection26)
        Me.ToolItems2_1.Items.Add(ItemsCollection27)
        Me.ToolItems2_1.Items.Add(ItemsCollection28)
        Me.ToolItems2_1.Items.Add(ItemsCollection29)
        Me.ToolItems2_1.Items.Add(ItemsCollection30)
        Me.ToolItems2_1.LbText = "2-1. 술(소주)을 마시는 날은 보통 몇잔을 마십니까?"
        Me.ToolItems2_1.Location = New System.Drawing.Point(2, 38)
        Me.ToolItems2_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2_1.Name = "ToolItems2_1"
        Me.ToolItems2_1.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems2_1.TabIndex = 1
        Me.ToolItems2_1.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.CustomSize = New System.Drawing.Size(984, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "한 달에 1번 이하(1점)"
        ItemsCollection31.Score = 1
        ItemsCollection31.Text = "1. 한 달에 1번 이하(1점)"
        ItemsCollection31.Value = "1"
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "한 달에 2~4번(2점)"
        ItemsCollection32.Score = 2
        ItemsCollection32.Text = "2. 한 달에 2~4번(2점)"
        ItemsCollection32.Value = "2"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "일주일에 2~3번(3점)"
        ItemsCollection33.Score = 3
        ItemsCollection33.Text = "3. 일주일에 2~3번(3점)"
        ItemsCollection33.Value = "3"
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "일주일에 4번 이상(4점)"
        ItemsCollection34.Score = 4
        ItemsCollection34.Text = "4. 일주일에 4번 이상(4점)"
        ItemsCollection34.Value = "4"
        Me.ToolItems1.Items.Add(ItemsCollection31)
        Me.ToolItems1.Items.Add(ItemsCollection32)
        Me.ToolItems1.Items.Add(ItemsCollection33)
        Me.ToolItems1.Items.Add(ItemsCollection34)
        Me.ToolItems1.LbText = "1.술을 마시는 횟수는 어느 정도입니까?"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(1154, 36)
        Me.ToolItems1.TabIndex = 0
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
        Me.lbTop.Size = New System.Drawing.Size(1158, 3)
        Me.lbTop.TabIndex = 155
        '
        'Sub생활습관음주
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbTop)
        Me.Controls.Add(Me.pnlBody)
        Me.Name = "Sub생활습관음주"
        Me.Size = New System.Drawing.Size(1158, 664)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems10 As ToolItems
    Friend WithEvents ToolItems9 As ToolItems
    Friend WithEvents ToolItems8 As ToolItems
    Friend WithEvents ToolItems7 As ToolItems
    Friend WithEvents ToolItems6 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents ToolItems2_2 As ToolItems
    Friend WithEvents ToolItems2_1 As ToolItems
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents ToolPresc As Toolcheckup
    Friend WithEvents ToolEvaluation As Toolcheckup
    Friend WithEvents ToolScore As Toolcheckup
End Class
