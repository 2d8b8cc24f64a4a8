<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub생활습관비만
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Control은 폼 디자이너를 지원하는 데 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Code Editor를 사용하여 수정하지 마십시오.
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
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.chkPrescription7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrescription1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.ToolItems2 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.chkPrescription7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrescription1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbTop.Size = New System.Drawing.Size(880, 3)
        Me.lbTop.TabIndex = 154
        '
        'pnlBody
        '
        Me.pnlBody.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlBody.Appearance.Options.UseBackColor = True
        Me.pnlBody.Controls.Add(Me.PanelControl14)
        Me.pnlBody.Controls.Add(Me.ToolEvaluation)
        Me.pnlBody.Controls.Add(Me.ToolItems3)
        Me.pnlBody.Controls.Add(Me.ToolItems2)
        Me.pnlBody.Controls.Add(Me.ToolItems1)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 3)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(880, 501)
        Me.pnlBody.TabIndex = 0
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl14.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.PanelControl14.Appearance.Options.UseBackColor = True
        Me.PanelControl14.Appearance.Options.UseForeColor = True
        Me.PanelControl14.Controls.Add(Me.chkPrescription7)
        Me.PanelControl14.Controls.Add(Me.chkPrescription6)
        Me.PanelControl14.Controls.Add(Me.chkPrescription5)
        Me.PanelControl14.Controls.Add(Me.chkPrescription4)
        Me.PanelControl14.Controls.Add(Me.chkPrescription3)
        Me.PanelControl14.Controls.Add(Me.chkPrescription2)
        Me.PanelControl14.Controls.Add(Me.chkPrescription1)
        Me.PanelControl14.Controls.Add(Me.LabelControl21)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(2, 145)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(876, 134)
        Me.PanelControl14.TabIndex = 5
        '
        'chkPrescription7
        '
        Me.chkPrescription7.Location = New System.Drawing.Point(146, 105)
        Me.chkPrescription7.Name = "chkPrescription7"
        Me.chkPrescription7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription7.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription7.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription7.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription7.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription7.Properties.Caption = "7. 기타"
        Me.chkPrescription7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription7.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription7.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription7.Size = New System.Drawing.Size(77, 22)
        Me.chkPrescription7.TabIndex = 12
        '
        'chkPrescription6
        '
        Me.chkPrescription6.Location = New System.Drawing.Point(347, 72)
        Me.chkPrescription6.Name = "chkPrescription6"
        Me.chkPrescription6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription6.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription6.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription6.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription6.Properties.Caption = "6. 연계(비만클리닉)"
        Me.chkPrescription6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription6.Size = New System.Drawing.Size(152, 22)
        Me.chkPrescription6.TabIndex = 11
        '
        'chkPrescription5
        '
        Me.chkPrescription5.Location = New System.Drawing.Point(146, 72)
        Me.chkPrescription5.Name = "chkPrescription5"
        Me.chkPrescription5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription5.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription5.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription5.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription5.Properties.Caption = "5. 운동처방을 참고하기"
        Me.chkPrescription5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription5.Size = New System.Drawing.Size(195, 22)
        Me.chkPrescription5.TabIndex = 10
        '
        'chkPrescription4
        '
        Me.chkPrescription4.Location = New System.Drawing.Point(347, 40)
        Me.chkPrescription4.Name = "chkPrescription4"
        Me.chkPrescription4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription4.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription4.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription4.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription4.Properties.Caption = "4. 외식, 패스트푸드 줄이기"
        Me.chkPrescription4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription4.Size = New System.Drawing.Size(152, 22)
        Me.chkPrescription4.TabIndex = 9
        '
        'chkPrescription3
        '
        Me.chkPrescription3.Location = New System.Drawing.Point(146, 40)
        Me.chkPrescription3.Name = "chkPrescription3"
        Me.chkPrescription3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription3.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription3.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription3.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription3.Properties.Caption = "3. 음주량과 횟수를 줄이기"
        Me.chkPrescription3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription3.Size = New System.Drawing.Size(195, 22)
        Me.chkPrescription3.TabIndex = 8
        '
        'chkPrescription2
        '
        Me.chkPrescription2.Location = New System.Drawing.Point(347, 7)
        Me.chkPrescription2.Name = "chkPrescription2"
        Me.chkPrescription2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription2.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription2.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription2.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription2.Properties.Caption = "2. 간식과 야식을 줄이기"
        Me.chkPrescription2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription2.Size = New System.Drawing.Size(181, 22)
        Me.chkPrescription2.TabIndex = 7
        '
        'chkPrescription1
        '
        Me.chkPrescription1.Location = New System.Drawing.Point(146, 7)
        Me.chkPrescription1.Name = "chkPrescription1"
        Me.chkPrescription1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkPrescription1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrescription1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkPrescription1.Properties.Appearance.Options.UseBackColor = True
        Me.chkPrescription1.Properties.Appearance.Options.UseFont = True
        Me.chkPrescription1.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrescription1.Properties.Caption = "1. 식사량 줄이기"
        Me.chkPrescription1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCircle1
        Me.chkPrescription1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkPrescription1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkPrescription1.Size = New System.Drawing.Size(138, 22)
        Me.chkPrescription1.TabIndex = 6
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl21.ImageOptions.Image = Global.tallaLia.My.Resources.Resources.pagenext_16x16
        Me.LabelControl21.Location = New System.Drawing.Point(5, 7)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(118, 19)
        Me.LabelControl21.TabIndex = 111
        Me.LabelControl21.Tag = ""
        Me.LabelControl21.Text = "처방"
        '
        'ToolEvaluation
        '
        Me.ToolEvaluation.AllEnabled = True
        Me.ToolEvaluation.AllowDecimal = False
        Me.ToolEvaluation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolEvaluation.Appearance.Options.UseBackColor = True
        Me.ToolEvaluation.CheckEnabled = True
        Me.ToolEvaluation.ChkValueText = "CheckEdit1"
        Me.ToolEvaluation.ChkValueVisible = False
        Me.ToolEvaluation.CmbEnabled = True
        Me.ToolEvaluation.CmbNumerValue = ""
        Me.ToolEvaluation.CmbValue = ""
        Me.ToolEvaluation.ComboBoxSize = New System.Drawing.Size(160, 26)
        Me.ToolEvaluation.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolEvaluation.FistLbText = "평가 ☞"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "정상체중"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 정상체중"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "과체중"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 과체중"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "비만"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 비만"
        ItemsCollection3.Value = "3"
        Me.ToolEvaluation.Items.Add(ItemsCollection1)
        Me.ToolEvaluation.Items.Add(ItemsCollection2)
        Me.ToolEvaluation.Items.Add(ItemsCollection3)
        Me.ToolEvaluation.LbFontColor = System.Drawing.Color.Black
        Me.ToolEvaluation.LbunitText = "값2"
        Me.ToolEvaluation.LbUnitVisible = False
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 110)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolEvaluation.MappingTextTag1 = Nothing
        Me.ToolEvaluation.MappingTextTag2 = Nothing
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(876, 35)
        Me.ToolEvaluation.TabIndex = 4
        Me.ToolEvaluation.TxtEnabled1 = True
        Me.ToolEvaluation.TxtEnabled2 = True
        Me.ToolEvaluation.TxtValue1ReadOnly = False
        Me.ToolEvaluation.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.ToolEvaluation.TxtValue1Visible = False
        Me.ToolEvaluation.TxtValue2ReadOnly = False
        Me.ToolEvaluation.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.ToolEvaluation.TxtValue2Visible = False
        Me.ToolEvaluation.YmdEnabled = True
        Me.ToolEvaluation.YmdValue = ""
        Me.ToolEvaluation.YmdVisible = False
        '
        'ToolItems3
        '
        Me.ToolItems3.AllEnabled = True
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems3.Appearance.Options.UseBackColor = True
        Me.ToolItems3.CmbEnabled = True
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems3.CustomSize = New System.Drawing.Size(664, 23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "별로 관심이 없다."
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "1. 별로 관심이 없다."
        ItemsCollection4.Value = "1"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "어느 정도 관심이 있다,"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "2. 어느 정도 관심이 있다."
        ItemsCollection5.Value = "2"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "매우 관심이 있다."
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "3. 매우 관심이 있다."
        ItemsCollection6.Value = "3"
        Me.ToolItems3.Items.Add(ItemsCollection4)
        Me.ToolItems3.Items.Add(ItemsCollection5)
        Me.ToolItems3.Items.Add(ItemsCollection6)
        Me.ToolItems3.LbText = "3. 당신은 체중감량을통해 정상체중을 지속적으로 유지하는데 관심이 있습니까?"
        Me.ToolItems3.Location = New System.Drawing.Point(2, 74)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(876, 36)
        Me.ToolItems3.TabIndex = 3
        Me.ToolItems3.TextEnabled = True
        Me.ToolItems3.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3.TextVaule = ""
        Me.ToolItems3.TextVisible = False
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2
        '
        Me.ToolItems2.AllEnabled = True
        Me.ToolItems2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseBackColor = True
        Me.ToolItems2.CmbEnabled = True
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems2.CustomSize = New System.Drawing.Size(664, 23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "전혀 해 본 적이 없다"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "1. 전혀 해 본 적이 없다."
        ItemsCollection7.Value = "1"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "1-3회"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "2. 1-3회"
        ItemsCollection8.Value = "2"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "4회 이상"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "3. 4회 이상"
        ItemsCollection9.Value = "3"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "항상 노력하고 있다."
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "4. 항상 노력하고 있다."
        ItemsCollection10.Value = "4"
        Me.ToolItems2.Items.Add(ItemsCollection7)
        Me.ToolItems2.Items.Add(ItemsCollection8)
        Me.ToolItems2.Items.Add(ItemsCollection9)
        Me.ToolItems2.Items.Add(ItemsCollection10)
        Me.ToolItems2.LbText = "2. 당신은 현재까지 체중감량을 몇차례나 시도해보았습니까?"
        Me.ToolItems2.Location = New System.Drawing.Point(2, 38)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(876, 36)
        Me.ToolItems2.TabIndex = 2
        Me.ToolItems2.TextEnabled = True
        Me.ToolItems2.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems2.TextVaule = ""
        Me.ToolItems2.TextVisible = False
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.AllEnabled = True
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = True
        Me.ToolItems1.CmbEnabled = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems1.CustomSize = New System.Drawing.Size(664, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "예"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "1. 예"
        ItemsCollection11.Value = "1"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "아니요"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "2. 아니요"
        ItemsCollection12.Value = "2"
        Me.ToolItems1.Items.Add(ItemsCollection11)
        Me.ToolItems1.Items.Add(ItemsCollection12)
        Me.ToolItems1.LbText = "1. 현재 체중이 10대후반이나 20대 초반이었을때와 비교하여 10kg이상 늘었습니까?"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(876, 36)
        Me.ToolItems1.TabIndex = 1
        Me.ToolItems1.TextEnabled = True
        Me.ToolItems1.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems1.TextVaule = ""
        Me.ToolItems1.TextVisible = False
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub생활습관비만
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub생활습관비만"
        Me.Size = New System.Drawing.Size(880, 504)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.chkPrescription7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrescription1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolItems3 As ToolItems
    Friend WithEvents ToolItems2 As ToolItems
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPrescription7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrescription1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolEvaluation As Toolcheckup
End Class
