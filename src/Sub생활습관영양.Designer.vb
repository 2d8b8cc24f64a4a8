<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub생활습관영양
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
        Dim ItemsCollection9 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection10 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection11 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection12 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection13 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection14 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection15 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection16 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection17 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection18 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection1 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection2 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection3 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection4 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection5 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection6 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection7 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection8 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection19 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection20 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection21 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection22 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection23 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection24 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection25 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection26 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection27 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection28 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection29 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection30 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection31 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection32 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection33 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection34 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection35 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection36 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkRestraint3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGoodHabits2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRestraint2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGoodHabits1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRestraint1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.chkLinkage = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAdvice3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAdvice2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAdvice1 = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolEvaluation = New tallaLia.Toolcheckup()
        Me.ToolScore = New tallaLia.Toolcheckup()
        Me.ToolItems11 = New tallaLia.ToolItems()
        Me.ToolItems10 = New tallaLia.ToolItems()
        Me.ToolItems9 = New tallaLia.ToolItems()
        Me.ToolItems8 = New tallaLia.ToolItems()
        Me.ToolItems7 = New tallaLia.ToolItems()
        Me.ToolItems6 = New tallaLia.ToolItems()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.ToolItems3 = New tallaLia.ToolItems()
        Me.ToolItems2 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.chkRestraint3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGoodHabits2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRestraint2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGoodHabits1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRestraint1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.chkLinkage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdvice3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdvice2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdvice1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType( _
            CType(128, Byte),Integer),CType(CType(128, Byte),Integer),CType(CType(255, Byte),Integer))
        Me.lbTop.Appearance.Options.UseBackColor = true
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0,0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(1117,3)
        Me.lbTop.TabIndex = 154
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.PanelControl8)
        Me.pnlBody.Controls.Add(Me.PanelControl7)
        Me.pnlBody.Controls.Add(Me.ToolEvaluation)
        Me.pnlBody.Controls.Add(Me.ToolScore)
        Me.pnlBody.Controls.Add(Me.ToolItems11)
        Me.pnlBody.Controls.Add(Me.ToolItems10)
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
        Me.pnlBody.Location = New System.Drawing.Point(0,3)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1117,799)
        Me.pnlBody.TabIndex = 0
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl8.Appearance.Options.UseBackColor = true
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.LabelControl8)
        Me.PanelControl8.Controls.Add(Me.LabelControl3)
        Me.PanelControl8.Controls.Add(Me.chkRestraint3)
        Me.PanelControl8.Controls.Add(Me.chkGoodHabits2)
        Me.PanelControl8.Controls.Add(Me.chkRestraint2)
        Me.PanelControl8.Controls.Add(Me.chkGoodHabits1)
        Me.PanelControl8.Controls.Add(Me.chkRestraint1)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2,506)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(1113,62)
        Me.PanelControl8.TabIndex = 16
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseBackColor = true
        Me.LabelControl8.Appearance.Options.UseFont = true
        Me.LabelControl8.Appearance.Options.UseTextOptions = true
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl8.ImageOptions.Image = My.Resources.Resources.pagenext_16x16
        Me.LabelControl8.Location = New System.Drawing.Point(5,38)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(147,19)
        Me.LabelControl8.TabIndex = 116
        Me.LabelControl8.Tag = ""
        Me.LabelControl8.Text = "처방(올바른식습관)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseBackColor = true
        Me.LabelControl3.Appearance.Options.UseFont = true
        Me.LabelControl3.Appearance.Options.UseTextOptions = true
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl3.ImageOptions.Image = My.Resources.Resources.pagenext_16x16
        Me.LabelControl3.Location = New System.Drawing.Point(5,10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(147,19)
        Me.LabelControl3.TabIndex = 115
        Me.LabelControl3.Tag = ""
        Me.LabelControl3.Text = "처방(절제)"
        '
        'chkRestraint3
        '
        Me.chkRestraint3.Location = New System.Drawing.Point(375,8)
        Me.chkRestraint3.Name = "chkRestraint3"
        Me.chkRestraint3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkRestraint3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRestraint3.Properties.Appearance.Options.UseFont = true
        Me.chkRestraint3.Properties.Appearance.Options.UseForeColor = true
        Me.chkRestraint3.Properties.Caption = "3. 염분, 소금"
        Me.chkRestraint3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkRestraint3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkRestraint3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkRestraint3.Size = New System.Drawing.Size(121,22)
        Me.chkRestraint3.TabIndex = 20
        '
        'chkGoodHabits2
        '
        Me.chkGoodHabits2.Location = New System.Drawing.Point(375,37)
        Me.chkGoodHabits2.Name = "chkGoodHabits2"
        Me.chkGoodHabits2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkGoodHabits2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGoodHabits2.Properties.Appearance.Options.UseFont = true
        Me.chkGoodHabits2.Properties.Appearance.Options.UseForeColor = true
        Me.chkGoodHabits2.Properties.Caption = "2. 골고루먹기"
        Me.chkGoodHabits2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkGoodHabits2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkGoodHabits2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkGoodHabits2.Size = New System.Drawing.Size(121,22)
        Me.chkGoodHabits2.TabIndex = 22
        '
        'chkRestraint2
        '
        Me.chkRestraint2.Location = New System.Drawing.Point(262,8)
        Me.chkRestraint2.Name = "chkRestraint2"
        Me.chkRestraint2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkRestraint2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRestraint2.Properties.Appearance.Options.UseFont = true
        Me.chkRestraint2.Properties.Appearance.Options.UseForeColor = true
        Me.chkRestraint2.Properties.Caption = "2. 단순당"
        Me.chkRestraint2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkRestraint2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkRestraint2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkRestraint2.Size = New System.Drawing.Size(99,22)
        Me.chkRestraint2.TabIndex = 19
        '
        'chkGoodHabits1
        '
        Me.chkGoodHabits1.Location = New System.Drawing.Point(165,37)
        Me.chkGoodHabits1.Name = "chkGoodHabits1"
        Me.chkGoodHabits1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkGoodHabits1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGoodHabits1.Properties.Appearance.Options.UseFont = true
        Me.chkGoodHabits1.Properties.Appearance.Options.UseForeColor = true
        Me.chkGoodHabits1.Properties.Caption = "1. 아침식사거르지않기"
        Me.chkGoodHabits1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkGoodHabits1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkGoodHabits1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkGoodHabits1.Size = New System.Drawing.Size(173,22)
        Me.chkGoodHabits1.TabIndex = 21
        '
        'chkRestraint1
        '
        Me.chkRestraint1.Location = New System.Drawing.Point(165,8)
        Me.chkRestraint1.Name = "chkRestraint1"
        Me.chkRestraint1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkRestraint1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRestraint1.Properties.Appearance.Options.UseFont = true
        Me.chkRestraint1.Properties.Appearance.Options.UseForeColor = true
        Me.chkRestraint1.Properties.Caption = "1. 지방"
        Me.chkRestraint1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkRestraint1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkRestraint1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkRestraint1.Size = New System.Drawing.Size(78,22)
        Me.chkRestraint1.TabIndex = 18
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl7.Appearance.Options.UseBackColor = true
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.LabelControl5)
        Me.PanelControl7.Controls.Add(Me.chkLinkage)
        Me.PanelControl7.Controls.Add(Me.LabelControl2)
        Me.PanelControl7.Controls.Add(Me.chkAdvice3)
        Me.PanelControl7.Controls.Add(Me.chkAdvice2)
        Me.PanelControl7.Controls.Add(Me.chkAdvice1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2,468)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1113,38)
        Me.PanelControl7.TabIndex = 12
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.Options.UseBackColor = true
        Me.LabelControl5.Appearance.Options.UseFont = true
        Me.LabelControl5.Appearance.Options.UseTextOptions = true
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl5.ImageOptions.Image = My.Resources.Resources.pagenext_16x16
        Me.LabelControl5.Location = New System.Drawing.Point(488,9)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(118,19)
        Me.LabelControl5.TabIndex = 120
        Me.LabelControl5.Tag = ""
        Me.LabelControl5.Text = "처방(연계)"
        '
        'chkLinkage
        '
        Me.chkLinkage.Location = New System.Drawing.Point(626,9)
        Me.chkLinkage.Name = "chkLinkage"
        Me.chkLinkage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkLinkage.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkLinkage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkLinkage.Properties.Appearance.Options.UseBackColor = true
        Me.chkLinkage.Properties.Appearance.Options.UseFont = true
        Me.chkLinkage.Properties.Appearance.Options.UseForeColor = true
        Me.chkLinkage.Properties.Caption = "1. 영양교실"
        Me.chkLinkage.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkLinkage.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkLinkage.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkLinkage.Size = New System.Drawing.Size(99,22)
        Me.chkLinkage.TabIndex = 17
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseBackColor = true
        Me.LabelControl2.Appearance.Options.UseFont = true
        Me.LabelControl2.Appearance.Options.UseTextOptions = true
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.ImageOptions.Image = My.Resources.Resources.pagenext_16x16
        Me.LabelControl2.Location = New System.Drawing.Point(5,9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(147,19)
        Me.LabelControl2.TabIndex = 114
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "처방(추천)"
        '
        'chkAdvice3
        '
        Me.chkAdvice3.Location = New System.Drawing.Point(375,9)
        Me.chkAdvice3.Name = "chkAdvice3"
        Me.chkAdvice3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAdvice3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkAdvice3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAdvice3.Properties.Appearance.Options.UseBackColor = true
        Me.chkAdvice3.Properties.Appearance.Options.UseFont = true
        Me.chkAdvice3.Properties.Appearance.Options.UseForeColor = true
        Me.chkAdvice3.Properties.Caption = "3. 야채"
        Me.chkAdvice3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkAdvice3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkAdvice3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkAdvice3.Size = New System.Drawing.Size(72,22)
        Me.chkAdvice3.TabIndex = 16
        '
        'chkAdvice2
        '
        Me.chkAdvice2.Location = New System.Drawing.Point(262,9)
        Me.chkAdvice2.Name = "chkAdvice2"
        Me.chkAdvice2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAdvice2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkAdvice2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAdvice2.Properties.Appearance.Options.UseBackColor = true
        Me.chkAdvice2.Properties.Appearance.Options.UseFont = true
        Me.chkAdvice2.Properties.Appearance.Options.UseForeColor = true
        Me.chkAdvice2.Properties.Caption = "2. 단백질류"
        Me.chkAdvice2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkAdvice2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkAdvice2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkAdvice2.Size = New System.Drawing.Size(99,22)
        Me.chkAdvice2.TabIndex = 15
        '
        'chkAdvice1
        '
        Me.chkAdvice1.Location = New System.Drawing.Point(165,9)
        Me.chkAdvice1.Name = "chkAdvice1"
        Me.chkAdvice1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAdvice1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkAdvice1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAdvice1.Properties.Appearance.Options.UseBackColor = true
        Me.chkAdvice1.Properties.Appearance.Options.UseFont = true
        Me.chkAdvice1.Properties.Appearance.Options.UseForeColor = true
        Me.chkAdvice1.Properties.Caption = "1. 유제품"
        Me.chkAdvice1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkAdvice1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(119,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.chkAdvice1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkAdvice1.Size = New System.Drawing.Size(91,22)
        Me.chkAdvice1.TabIndex = 14
        '
        'ToolEvaluation
        '
        Me.ToolEvaluation.AllEnabled = true
        Me.ToolEvaluation.AllowDecimal = false
        Me.ToolEvaluation.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolEvaluation.Appearance.Options.UseBackColor = true
        Me.ToolEvaluation.CheckEnabled = true
        Me.ToolEvaluation.ChkValueText = "CheckEdit1"
        Me.ToolEvaluation.ChkValueVisible = false
        Me.ToolEvaluation.CmbEnabled = true
        Me.ToolEvaluation.CmbNumerValue = ""
        Me.ToolEvaluation.CmbStopKey = false
        Me.ToolEvaluation.CmbValue = ""
        Me.ToolEvaluation.ComboBoxSize = New System.Drawing.Size(160,26)
        Me.ToolEvaluation.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolEvaluation.FistLbText = "평가 ☞"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "양호"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "1. 양호"
        ItemsCollection9.Value = "1"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "보통"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "2. 보통"
        ItemsCollection10.Value = "2"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "불량"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "3. 불량"
        ItemsCollection11.Value = "3"
        Me.ToolEvaluation.Items.Add(ItemsCollection9)
        Me.ToolEvaluation.Items.Add(ItemsCollection10)
        Me.ToolEvaluation.Items.Add(ItemsCollection11)
        Me.ToolEvaluation.LbFontColor = System.Drawing.Color.Black
        Me.ToolEvaluation.LbNameVisible = true
        Me.ToolEvaluation.LbunitText = "값2"
        Me.ToolEvaluation.LbUnitVisible = false
        Me.ToolEvaluation.Location = New System.Drawing.Point(2,433)
        Me.ToolEvaluation.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ToolEvaluation.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolEvaluation.LookAndFeel.UseDefaultLookAndFeel = false
        Me.ToolEvaluation.MappingTextTag1 = Nothing
        Me.ToolEvaluation.MappingTextTag2 = Nothing
        Me.ToolEvaluation.Mask1 = Nothing
        Me.ToolEvaluation.Mask2 = Nothing
        Me.ToolEvaluation.MaxLength = 4
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(1113,35)
        Me.ToolEvaluation.TabIndex = 11
        Me.ToolEvaluation.TextStopKey1 = false
        Me.ToolEvaluation.TextStopKey2 = false
        Me.ToolEvaluation.TxtEnabled1 = true
        Me.ToolEvaluation.TxtEnabled2 = true
        Me.ToolEvaluation.TxtValue1ReadOnly = false
        Me.ToolEvaluation.TxtValue1Size = New System.Drawing.Size(100,28)
        Me.ToolEvaluation.TxtValue1Visible = false
        Me.ToolEvaluation.TxtValue2ReadOnly = false
        Me.ToolEvaluation.TxtValue2Size = New System.Drawing.Size(100,28)
        Me.ToolEvaluation.TxtValue2Visible = false
        Me.ToolEvaluation.YmdEnabled = true
        Me.ToolEvaluation.YmdStopKey = false
        Me.ToolEvaluation.YmdValue = ""
        Me.ToolEvaluation.YmdVisible = false
        '
        'ToolScore
        '
        Me.ToolScore.AllEnabled = true
        Me.ToolScore.AllowDecimal = false
        Me.ToolScore.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolScore.Appearance.Options.UseBackColor = true
        Me.ToolScore.CheckEnabled = true
        Me.ToolScore.ChkValueText = "CheckEdit1"
        Me.ToolScore.ChkValueVisible = false
        Me.ToolScore.CmbEnabled = true
        Me.ToolScore.CmbNumerValue = ""
        Me.ToolScore.CmbStopKey = false
        Me.ToolScore.CmbValue = ""
        Me.ToolScore.CmbValue1Visible = false
        Me.ToolScore.ComboBoxSize = New System.Drawing.Size(150,26)
        Me.ToolScore.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolScore.FistLbText = "점수 ☞"
        Me.ToolScore.LbFontColor = System.Drawing.Color.Black
        Me.ToolScore.LbNameVisible = true
        Me.ToolScore.LbunitText = "값2"
        Me.ToolScore.Location = New System.Drawing.Point(2,398)
        Me.ToolScore.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ToolScore.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ToolScore.LookAndFeel.UseDefaultLookAndFeel = false
        Me.ToolScore.MappingTextTag1 = Nothing
        Me.ToolScore.MappingTextTag2 = Nothing
        Me.ToolScore.Mask1 = Nothing
        Me.ToolScore.Mask2 = Nothing
        Me.ToolScore.MaxLength = 4
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(1113,35)
        Me.ToolScore.TabIndex = 999
        Me.ToolScore.TextStopKey1 = false
        Me.ToolScore.TextStopKey2 = false
        Me.ToolScore.TxtEnabled1 = true
        Me.ToolScore.TxtEnabled2 = true
        Me.ToolScore.TxtValue1ReadOnly = true
        Me.ToolScore.TxtValue1Size = New System.Drawing.Size(100,28)
        Me.ToolScore.TxtValue1Visible = false
        Me.ToolScore.TxtValue2ReadOnly = false
        Me.ToolScore.TxtValue2Size = New System.Drawing.Size(100,28)
        Me.ToolScore.TxtValue2Visible = false
        Me.ToolScore.YmdEnabled = true
        Me.ToolScore.YmdStopKey = false
        Me.ToolScore.YmdValue = ""
        Me.ToolScore.YmdVisible = false
        '
        'ToolItems11
        '
        Me.ToolItems11.AllEnabled = true
        Me.ToolItems11.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems11.Appearance.Options.UseBackColor = true
        Me.ToolItems11.CmbEnabled = true
        Me.ToolItems11.CmbNumerValue = ""
        Me.ToolItems11.CmbStopKey = false
        Me.ToolItems11.CmbValue = ""
        Me.ToolItems11.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems11.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems11.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "1.주 5회 이상(1점)"
        ItemsCollection17.Score = 1
        ItemsCollection17.Text = "1. 주 5회 이상(1점)"
        ItemsCollection17.Value = "1"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "주 2-4회 (3점)"
        ItemsCollection18.Score = 3
        ItemsCollection18.Text = "2. 주 2-4회 (3점)"
        ItemsCollection18.Value = "2"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "주 1회 이하(5점)"
        ItemsCollection1.Score = 5
        ItemsCollection1.Text = "3. 주 1회 이하(5점)"
        ItemsCollection1.Value = "3"
        Me.ToolItems11.Items.Add(ItemsCollection17)
        Me.ToolItems11.Items.Add(ItemsCollection18)
        Me.ToolItems11.Items.Add(ItemsCollection1)
        Me.ToolItems11.LbText = "11. 외식(직장에서 제공되는 식사 제외)을 얼마나 자주 하십니까?"
        Me.ToolItems11.Location = New System.Drawing.Point(2,362)
        Me.ToolItems11.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems11.Name = "ToolItems11"
        Me.ToolItems11.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems11.TabIndex = 10
        Me.ToolItems11.TextEnabled = true
        Me.ToolItems11.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems11.TextVaule = ""
        Me.ToolItems11.TextVisible = false
        Me.ToolItems11.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems10
        '
        Me.ToolItems10.AllEnabled = true
        Me.ToolItems10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems10.Appearance.Options.UseBackColor = true
        Me.ToolItems10.CmbEnabled = true
        Me.ToolItems10.CmbNumerValue = ""
        Me.ToolItems10.CmbStopKey = false
        Me.ToolItems10.CmbValue = ""
        Me.ToolItems10.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems10.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems10.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "5종류 (5점)"
        ItemsCollection12.Score = 5
        ItemsCollection12.Text = "1. 5종류 (5점)"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "4종류 (3점)"
        ItemsCollection13.Score = 3
        ItemsCollection13.Text = "2. 4종류 (3점)"
        ItemsCollection13.Value = "2"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "3종류 이하(1점)"
        ItemsCollection14.Score = 1
        ItemsCollection14.Text = "3. 3종류 이하(1점)"
        ItemsCollection14.Value = "3"
        Me.ToolItems10.Items.Add(ItemsCollection12)
        Me.ToolItems10.Items.Add(ItemsCollection13)
        Me.ToolItems10.Items.Add(ItemsCollection14)
        Me.ToolItems10.LbText = "10. 곡류(밥, 빵류), 고기·생선·달걀·콩류, 채소류, 과일류, 우유류 등 총 5종류 식품중에서 하루에 보통 몇 종류의 식품을 드십니까?"
        Me.ToolItems10.Location = New System.Drawing.Point(2,326)
        Me.ToolItems10.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems10.Name = "ToolItems10"
        Me.ToolItems10.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems10.TabIndex = 9
        Me.ToolItems10.TextEnabled = true
        Me.ToolItems10.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems10.TextVaule = ""
        Me.ToolItems10.TextVisible = false
        Me.ToolItems10.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems9
        '
        Me.ToolItems9.AllEnabled = true
        Me.ToolItems9.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems9.Appearance.Options.UseBackColor = true
        Me.ToolItems9.CmbEnabled = true
        Me.ToolItems9.CmbNumerValue = ""
        Me.ToolItems9.CmbStopKey = false
        Me.ToolItems9.CmbValue = ""
        Me.ToolItems9.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems9.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems9.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "항상 그런 편이다(5점)"
        ItemsCollection15.Score = 5
        ItemsCollection15.Text = "1. 항상 그런 편이다(5점)"
        ItemsCollection15.Value = "1"
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "보통이다(3점)"
        ItemsCollection16.Score = 3
        ItemsCollection16.Text = "2. 보통이다(3점)"
        ItemsCollection16.Value = "2"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "아닌 편이다(1점)"
        ItemsCollection2.Score = 1
        ItemsCollection2.Text = "3. 아닌 편이다(1점)"
        ItemsCollection2.Value = "3"
        Me.ToolItems9.Items.Add(ItemsCollection15)
        Me.ToolItems9.Items.Add(ItemsCollection16)
        Me.ToolItems9.Items.Add(ItemsCollection2)
        Me.ToolItems9.LbText = "9. 식사를 매일 정해진 시간에 한다."
        Me.ToolItems9.Location = New System.Drawing.Point(2,290)
        Me.ToolItems9.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems9.Name = "ToolItems9"
        Me.ToolItems9.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems9.TabIndex = 8
        Me.ToolItems9.TextEnabled = true
        Me.ToolItems9.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems9.TextVaule = ""
        Me.ToolItems9.TextVisible = false
        Me.ToolItems9.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems8
        '
        Me.ToolItems8.AllEnabled = true
        Me.ToolItems8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems8.Appearance.Options.UseBackColor = true
        Me.ToolItems8.CmbEnabled = true
        Me.ToolItems8.CmbNumerValue = ""
        Me.ToolItems8.CmbStopKey = false
        Me.ToolItems8.CmbValue = ""
        Me.ToolItems8.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems8.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems8.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "항상 그런 편이다(1점)"
        ItemsCollection19.Score = 1
        ItemsCollection19.Text = "1. 항상 그런 편이다(1점)"
        ItemsCollection19.Value = "1"
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "보통이다(3점)"
        ItemsCollection20.Score = 3
        ItemsCollection20.Text = "2. 보통이다(3점)"
        ItemsCollection20.Value = "2"
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "아닌 편이다(5점)"
        ItemsCollection21.Score = 5
        ItemsCollection21.Text = "3. 아닌 편이다(5점)"
        ItemsCollection21.Value = "3"
        Me.ToolItems8.Items.Add(ItemsCollection19)
        Me.ToolItems8.Items.Add(ItemsCollection20)
        Me.ToolItems8.Items.Add(ItemsCollection21)
        Me.ToolItems8.LbText = "8. 젓갈, 장아찌, 자반 등을 매일 먹는다."
        Me.ToolItems8.Location = New System.Drawing.Point(2,254)
        Me.ToolItems8.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems8.Name = "ToolItems8"
        Me.ToolItems8.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems8.TabIndex = 7
        Me.ToolItems8.TextEnabled = true
        Me.ToolItems8.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems8.TextVaule = ""
        Me.ToolItems8.TextVisible = false
        Me.ToolItems8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems7
        '
        Me.ToolItems7.AllEnabled = true
        Me.ToolItems7.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems7.Appearance.Options.UseBackColor = true
        Me.ToolItems7.CmbEnabled = true
        Me.ToolItems7.CmbNumerValue = ""
        Me.ToolItems7.CmbStopKey = false
        Me.ToolItems7.CmbValue = ""
        Me.ToolItems7.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems7.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems7.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "항상 그런 편이다(1점)"
        ItemsCollection22.Score = 1
        ItemsCollection22.Text = "1. 항상 그런 편이다(1점)"
        ItemsCollection22.Value = "1"
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "보통이다(3점)"
        ItemsCollection23.Score = 3
        ItemsCollection23.Text = "2. 보통이다(3점)"
        ItemsCollection23.Value = "2"
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "아닌 편이다(5점)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ItemsCollection24.Score = 5
        ItemsCollection24.Text = "3. 아닌 편이다(5점)"
        ItemsCollection24.Value = "3"
        Me.ToolItems7.Items.Add(ItemsCollection22)
        Me.ToolItems7.Items.Add(ItemsCollection23)
        Me.ToolItems7.Items.Add(ItemsCollection24)
        Me.ToolItems7.LbText = "7. 아이스크림, 케이크, 과자, 음료수(믹스커피, 콜라, 식혜 등)중 1가지를 매일 먹는다."
        Me.ToolItems7.Location = New System.Drawing.Point(2,218)
        Me.ToolItems7.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems7.Name = "ToolItems7"
        Me.ToolItems7.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems7.TabIndex = 6
        Me.ToolItems7.TextEnabled = true
        Me.ToolItems7.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems7.TextVaule = ""
        Me.ToolItems7.TextVisible = false
        Me.ToolItems7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems6
        '
        Me.ToolItems6.AllEnabled = true
        Me.ToolItems6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems6.Appearance.Options.UseBackColor = true
        Me.ToolItems6.CmbEnabled = true
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbStopKey = false
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems6.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "주 4회 이상(1점)"
        ItemsCollection25.Score = 1
        ItemsCollection25.Text = "1. 주 4회 이상(1점)"
        ItemsCollection25.Value = "1"
        ItemsCollection26.Data = Nothing
        ItemsCollection26.ItemName = "주 2-3회 (3점)"
        ItemsCollection26.Score = 3
        ItemsCollection26.Text = "2. 주 2-3회 (3점)"
        ItemsCollection26.Value = "2"
        ItemsCollection27.Data = Nothing
        ItemsCollection27.ItemName = "주 1회 이하(5점)"
        ItemsCollection27.Score = 5
        ItemsCollection27.Text = "3. 주 1회 이하(5점)"
        ItemsCollection27.Value = "3"
        Me.ToolItems6.Items.Add(ItemsCollection25)
        Me.ToolItems6.Items.Add(ItemsCollection26)
        Me.ToolItems6.Items.Add(ItemsCollection27)
        Me.ToolItems6.LbText = "6. 콜레스테롤이 많은 식품(삽겹살, 달걀노른자, 오징어 등)을 얼마나 자주 먹습니" & _ 
            "까?"
        Me.ToolItems6.Location = New System.Drawing.Point(2,182)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems6.TabIndex = 5
        Me.ToolItems6.TextEnabled = true
        Me.ToolItems6.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems6.TextVaule = ""
        Me.ToolItems6.TextVisible = false
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems5
        '
        Me.ToolItems5.AllEnabled = true
        Me.ToolItems5.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems5.Appearance.Options.UseBackColor = true
        Me.ToolItems5.CmbEnabled = true
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbStopKey = false
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems5.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection28.Data = Nothing
        ItemsCollection28.ItemName = "주 4회 이상(1점)"
        ItemsCollection28.Score = 1
        ItemsCollection28.Text = "1. 주 4회 이상(1점)"
        ItemsCollection28.Value = "1"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "주 2-3회 (3점)"
        ItemsCollection29.Score = 3
        ItemsCollection29.Text = "2. 주 2-3회 (3점)"
        ItemsCollection29.Value = "2"
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "주 1회 이하(5점)"
        ItemsCollection30.Score = 5
        ItemsCollection30.Text = "3. 주 1회 이하(5점)"
        ItemsCollection30.Value = "3"
        Me.ToolItems5.Items.Add(ItemsCollection28)
        Me.ToolItems5.Items.Add(ItemsCollection29)
        Me.ToolItems5.Items.Add(ItemsCollection30)
        Me.ToolItems5.LbText = "5. 튀김이나 볶음 요리를 얼마나 자주 먹습니까?"
        Me.ToolItems5.Location = New System.Drawing.Point(2,146)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems5.TabIndex = 4
        Me.ToolItems5.TextEnabled = true
        Me.ToolItems5.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems5.TextVaule = ""
        Me.ToolItems5.TextVisible = false
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4
        '
        Me.ToolItems4.AllEnabled = true
        Me.ToolItems4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems4.Appearance.Options.UseBackColor = true
        Me.ToolItems4.CmbEnabled = true
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbStopKey = false
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems4.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "항상 그런 편이다(5점)"
        ItemsCollection3.Score = 5
        ItemsCollection3.Text = "1. 항상 그런 편이다(5점)"
        ItemsCollection3.Value = "1"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "보통이다(3점)"
        ItemsCollection4.Score = 3
        ItemsCollection4.Text = "2. 보통이다(3점)"
        ItemsCollection4.Value = "2"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "아닌 편이다(1점)"
        ItemsCollection5.Score = 1
        ItemsCollection5.Text = "3. 아닌 편이다(1점)"
        ItemsCollection5.Value = "3"
        Me.ToolItems4.Items.Add(ItemsCollection3)
        Me.ToolItems4.Items.Add(ItemsCollection4)
        Me.ToolItems4.Items.Add(ItemsCollection5)
        Me.ToolItems4.LbText = "4. 과일(1개)을 매일 먹는다.(갈아먹는 형태 포함)"
        Me.ToolItems4.Location = New System.Drawing.Point(2,110)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems4.TabIndex = 3
        Me.ToolItems4.TextEnabled = true
        Me.ToolItems4.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems4.TextVaule = ""
        Me.ToolItems4.TextVisible = false
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems3
        '
        Me.ToolItems3.AllEnabled = true
        Me.ToolItems3.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems3.Appearance.Options.UseBackColor = true
        Me.ToolItems3.CmbEnabled = true
        Me.ToolItems3.CmbNumerValue = ""
        Me.ToolItems3.CmbStopKey = false
        Me.ToolItems3.CmbValue = ""
        Me.ToolItems3.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems3.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems3.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "항상 그런 편이다(5점)"
        ItemsCollection6.Score = 5
        ItemsCollection6.Text = "1. 항상 그런 편이다(5점)"
        ItemsCollection6.Value = "1"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "보통이다(3점)"
        ItemsCollection7.Score = 3
        ItemsCollection7.Text = "2. 보통이다(3점)"
        ItemsCollection7.Value = "2"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "아닌 편이다(1점)"
        ItemsCollection8.Score = 1
        ItemsCollection8.Text = "3. 아닌 편이다(1점)"
        ItemsCollection8.Value = "3"
        Me.ToolItems3.Items.Add(ItemsCollection6)
        Me.ToolItems3.Items.Add(ItemsCollection7)
        Me.ToolItems3.Items.Add(ItemsCollection8)
        Me.ToolItems3.LbText = "3. 김치 이외의 채소를 식사할 때마다 먹는다."
        Me.ToolItems3.Location = New System.Drawing.Point(2,74)
        Me.ToolItems3.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems3.Name = "ToolItems3"
        Me.ToolItems3.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems3.TabIndex = 2
        Me.ToolItems3.TextEnabled = true
        Me.ToolItems3.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems3.TextVaule = ""
        Me.ToolItems3.TextVisible = false
        Me.ToolItems3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems2
        '
        Me.ToolItems2.AllEnabled = true
        Me.ToolItems2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseBackColor = true
        Me.ToolItems2.CmbEnabled = true
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbStopKey = false
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems2.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "항상 그런 편이다(5점)"
        ItemsCollection31.Score = 5
        ItemsCollection31.Text = "1. 항상 그런 편이다(5점)"
        ItemsCollection31.Value = "1"
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "보통이다(3점)"
        ItemsCollection32.Score = 3
        ItemsCollection32.Text = "2. 보통이다(3점)"
        ItemsCollection32.Value = "2"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "아닌 편이다(1점)"
        ItemsCollection33.Score = 1
        ItemsCollection33.Text = "3. 아닌 편이다(1점)"
        ItemsCollection33.Value = "3"
        Me.ToolItems2.Items.Add(ItemsCollection31)
        Me.ToolItems2.Items.Add(ItemsCollection32)
        Me.ToolItems2.Items.Add(ItemsCollection33)
        Me.ToolItems2.LbText = "2. 육류, 생선, 달걀, 콩, 두부 등으로 된 음식을 매일 3회이상 먹는다."
        Me.ToolItems2.Location = New System.Drawing.Point(2,38)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems2.TabIndex = 1
        Me.ToolItems2.TextEnabled = true
        Me.ToolItems2.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems2.TextVaule = ""
        Me.ToolItems2.TextVisible = false
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems1
        '
        Me.ToolItems1.AllEnabled = true
        Me.ToolItems1.Appearance.BackColor = System.Drawing.Color.White
        Me.ToolItems1.Appearance.Options.UseBackColor = true
        Me.ToolItems1.CmbEnabled = true
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbStopKey = false
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.ComboBoxSize = New System.Drawing.Size(200,26)
        Me.ToolItems1.CustomSize = New System.Drawing.Size(901,23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "항상 그런 편이다(5점)"
        ItemsCollection34.Score = 5
        ItemsCollection34.Text = "1. 항상 그런 편이다(5점)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ItemsCollection34.Value = "1"
        ItemsCollection35.Data = Nothing
        ItemsCollection35.ItemName = "보통이다(3점)"
        ItemsCollection35.Score = 3
        ItemsCollection35.Text = "2. 보통이다(3점)"
        ItemsCollection35.Value = "2"
        ItemsCollection36.Data = Nothing
        ItemsCollection36.ItemName = "아닌 편이다(1점)"
        ItemsCollection36.Score = 1
        ItemsCollection36.Text = "3. 아닌 편이다(1점)"
        ItemsCollection36.Value = "3"
        Me.ToolItems1.Items.Add(ItemsCollection34)
        Me.ToolItems1.Items.Add(ItemsCollection35)
        Me.ToolItems1.Items.Add(ItemsCollection36)
        Me.ToolItems1.LbText = "1. 우유나 칼슘강화두유, 기타 유제품(요구르트 등)을 매일 1컵(200ml)이상 마신다"& _ 
            "."
        Me.ToolItems1.Location = New System.Drawing.Point(2,2)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999,36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(1113,36)
        Me.ToolItems1.TabIndex = 0
        Me.ToolItems1.TextEnabled = true
        Me.ToolItems1.TextSize = New System.Drawing.Size(100,28)
        Me.ToolItems1.TextVaule = ""
        Me.ToolItems1.TextVisible = false
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Silver
        '
        'Sub생활습관영양
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!,12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub생활습관영양"
        Me.Size = New System.Drawing.Size(1117,802)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(false)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(false)
        CType(Me.chkRestraint3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGoodHabits2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRestraint2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGoodHabits1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRestraint1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(false)
        CType(Me.chkLinkage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdvice3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdvice2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdvice1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolItems1 As tallaLia.ToolItems
    Friend WithEvents ToolItems11 As tallaLia.ToolItems
    Friend WithEvents ToolItems10 As tallaLia.ToolItems
    Friend WithEvents ToolItems9 As tallaLia.ToolItems
    Friend WithEvents ToolItems8 As tallaLia.ToolItems
    Friend WithEvents ToolItems7 As tallaLia.ToolItems
    Friend WithEvents ToolItems6 As tallaLia.ToolItems
    Friend WithEvents ToolItems5 As tallaLia.ToolItems
    Friend WithEvents ToolItems4 As tallaLia.ToolItems
    Friend WithEvents ToolItems3 As tallaLia.ToolItems
    Friend WithEvents ToolItems2 As tallaLia.ToolItems
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLinkage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAdvice3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAdvice2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAdvice1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkRestraint3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGoodHabits2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRestraint2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGoodHabits1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRestraint1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolEvaluation As tallaLia.Toolcheckup
    Friend WithEvents ToolScore As tallaLia.Toolcheckup
End Class
