<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User암검진문진표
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

    'Windows 폼 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows 폼 디자이너에 필요합니다.
    '수정하려면 Windows 폼 디자이너를 사용하십시오.  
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
        Dim ItemsCollection35 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection36 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection37 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection38 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection39 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection40 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection41 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection42 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection43 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection44 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection45 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection46 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection47 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection48 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection49 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection50 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection51 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection52 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection53 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection54 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection55 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection56 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection57 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection58 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection59 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection60 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection61 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection62 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection63 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection64 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection65 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection66 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection67 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection68 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection69 As ItemsCollection = New ItemsCollection()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.grp암문진표 = New DevExpress.XtraEditors.GroupControl()
        Me.CancerTools15 = New tallaLia.CancerTools()
        Me.CancerTools14 = New tallaLia.CancerTools()
        Me.CancerTools13 = New tallaLia.CancerTools()
        Me.CancerTools12 = New tallaLia.CancerTools()
        Me.CancerTools11 = New tallaLia.CancerTools()
        Me.CancerTools10 = New tallaLia.CancerTools()
        Me.CancerTools9 = New tallaLia.CancerTools()
        Me.CancerCheckTools8 = New tallaLia.CancerCheckTools()
        Me.CancerCheckTools7 = New tallaLia.CancerCheckTools()
        Me.CancerCheckTools6 = New tallaLia.CancerCheckTools()
        Me.CancerCheckTools5 = New tallaLia.CancerCheckTools()
        Me.CancerTools5 = New tallaLia.CancerTools()
        Me.ToolItems4_8 = New tallaLia.ToolItems()
        Me.ToolItems4_7 = New tallaLia.ToolItems()
        Me.ToolItems4_6 = New tallaLia.ToolItems()
        Me.ToolItems4_5 = New tallaLia.ToolItems()
        Me.ToolItems4_4 = New tallaLia.ToolItems()
        Me.ToolItems4_3 = New tallaLia.ToolItems()
        Me.ToolItems4_2 = New tallaLia.ToolItems()
        Me.ToolItems4_1 = New tallaLia.ToolItems()
        Me.CancerTools4 = New tallaLia.CancerTools()
        Me.CancerQuestion3 = New tallaLia.CancerQuestion()
        Me.CancerTools3 = New tallaLia.CancerTools()
        Me.CancerTools2 = New tallaLia.CancerTools()
        Me.CancerTools1 = New tallaLia.CancerTools()
        CType(Me.grp암문진표, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp암문진표.SuspendLayout()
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
        Me.lbTop.Size = New System.Drawing.Size(915, 3)
        Me.lbTop.TabIndex = 24
        '
        'grp암문진표
        '
        Me.grp암문진표.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp암문진표.Appearance.Options.UseBackColor = True
        Me.grp암문진표.Appearance.Options.UseForeColor = True
        Me.grp암문진표.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp암문진표.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp암문진표.AppearanceCaption.Options.UseFont = True
        Me.grp암문진표.AppearanceCaption.Options.UseForeColor = True
        Me.grp암문진표.Controls.Add(Me.CancerTools15)
        Me.grp암문진표.Controls.Add(Me.CancerTools14)
        Me.grp암문진표.Controls.Add(Me.CancerTools13)
        Me.grp암문진표.Controls.Add(Me.CancerTools12)
        Me.grp암문진표.Controls.Add(Me.CancerTools11)
        Me.grp암문진표.Controls.Add(Me.CancerTools10)
        Me.grp암문진표.Controls.Add(Me.CancerTools9)
        Me.grp암문진표.Controls.Add(Me.CancerCheckTools8)
        Me.grp암문진표.Controls.Add(Me.CancerCheckTools7)
        Me.grp암문진표.Controls.Add(Me.CancerCheckTools6)
        Me.grp암문진표.Controls.Add(Me.CancerCheckTools5)
        Me.grp암문진표.Controls.Add(Me.CancerTools5)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_8)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_7)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_6)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_5)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_4)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_3)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_2)
        Me.grp암문진표.Controls.Add(Me.ToolItems4_1)
        Me.grp암문진표.Controls.Add(Me.CancerTools4)
        Me.grp암문진표.Controls.Add(Me.CancerQuestion3)
        Me.grp암문진표.Controls.Add(Me.CancerTools3)
        Me.grp암문진표.Controls.Add(Me.CancerTools2)
        Me.grp암문진표.Controls.Add(Me.CancerTools1)
        Me.grp암문진표.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp암문진표.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp암문진표.Location = New System.Drawing.Point(0, 3)
        Me.grp암문진표.LookAndFeel.SkinName = "WXI"
        Me.grp암문진표.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp암문진표.Name = "grp암문진표"
        Me.grp암문진표.Size = New System.Drawing.Size(915, 1251)
        Me.grp암문진표.TabIndex = 25
        Me.grp암문진표.Text = "* 암 검진 문항"
        '
        'CancerTools15
        '
        Me.CancerTools15.AllEnabled = True
        Me.CancerTools15.AllVisible = True
        Me.CancerTools15.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools15.Appearance.Options.UseBackColor = True
        Me.CancerTools15.CmbEnabled1 = False
        Me.CancerTools15.CmbEnabled2 = True
        Me.CancerTools15.CmbEnabled3 = True
        Me.CancerTools15.CmbEnabled4 = True
        Me.CancerTools15.CmbEnabled5 = True
        Me.CancerTools15.CmbEnabled6 = True
        Me.CancerTools15.CmbEnabled7 = True
        Me.CancerTools15.CmbEnableds = True
        Me.CancerTools15.CmbValue1 = ""
        Me.CancerTools15.CmbValue2 = ""
        Me.CancerTools15.CmbValue3 = ""
        Me.CancerTools15.CmbValue4 = ""
        Me.CancerTools15.CmbValue5 = ""
        Me.CancerTools15.CmbValue6 = ""
        Me.CancerTools15.CmbValue7 = ""
        Me.CancerTools15.CmbVisible1 = True
        Me.CancerTools15.CmbVisible2 = False
        Me.CancerTools15.CmbVisible3 = False
        Me.CancerTools15.CmbVisible4 = False
        Me.CancerTools15.CmbVisible5 = False
        Me.CancerTools15.CmbVisible6 = False
        Me.CancerTools15.CmbVisible7 = False
        Me.CancerTools15.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools15.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools15.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools15.HeaderVisible = False
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "1"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 피임약을 복용한 적 없음"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "2"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 1년미만 복용"
        ItemsCollection2.Value = "2"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "3"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "3. 1년이상 복용"
        ItemsCollection3.Value = "3"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "4"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "4. 모르겠음"
        ItemsCollection4.Value = "4"
        Me.CancerTools15.Items1.Add(ItemsCollection1)
        Me.CancerTools15.Items1.Add(ItemsCollection2)
        Me.CancerTools15.Items1.Add(ItemsCollection3)
        Me.CancerTools15.Items1.Add(ItemsCollection4)
        Me.CancerTools15.LbLineVisible = True
        Me.CancerTools15.LbText1 = ""
        Me.CancerTools15.LbText2 = ""
        Me.CancerTools15.LbTextEnabled = True
        Me.CancerTools15.LbTextVisible = False
        Me.CancerTools15.LbUnitEnabled = False
        Me.CancerTools15.LbUnitVisible = False
        Me.CancerTools15.LbValue = "[15] 피임약 복용하고 계시거나 과거에 복용하신 적이 있습니까?"
        Me.CancerTools15.Location = New System.Drawing.Point(2, 1199)
        Me.CancerTools15.Mask1 = Nothing
        Me.CancerTools15.Mask2 = Nothing
        Me.CancerTools15.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools15.Name = "CancerTools15"
        Me.CancerTools15.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools15.TabIndex = 22
        Me.CancerTools15.TabStop = False
        Me.CancerTools15.TextEnabled = True
        Me.CancerTools15.TextUint = ""
        Me.CancerTools15.TextunitEnabled = True
        Me.CancerTools15.TextUnitOptions = False
        Me.CancerTools15.TextUnitStretched = True
        Me.CancerTools15.TextUnitVisible = False
        Me.CancerTools15.TextValueOptions = False
        Me.CancerTools15.TextVisible = False
        Me.CancerTools15.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools14
        '
        Me.CancerTools14.AllEnabled = True
        Me.CancerTools14.AllVisible = True
        Me.CancerTools14.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools14.Appearance.Options.UseBackColor = True
        Me.CancerTools14.CmbEnabled1 = True
        Me.CancerTools14.CmbEnabled2 = True
        Me.CancerTools14.CmbEnabled3 = True
        Me.CancerTools14.CmbEnabled4 = True
        Me.CancerTools14.CmbEnabled5 = True
        Me.CancerTools14.CmbEnabled6 = True
        Me.CancerTools14.CmbEnabled7 = True
        Me.CancerTools14.CmbEnableds = True
        Me.CancerTools14.CmbValue1 = ""
        Me.CancerTools14.CmbValue2 = ""
        Me.CancerTools14.CmbValue3 = ""
        Me.CancerTools14.CmbValue4 = ""
        Me.CancerTools14.CmbValue5 = ""
        Me.CancerTools14.CmbValue6 = ""
        Me.CancerTools14.CmbValue7 = ""
        Me.CancerTools14.CmbVisible1 = True
        Me.CancerTools14.CmbVisible2 = False
        Me.CancerTools14.CmbVisible3 = False
        Me.CancerTools14.CmbVisible4 = False
        Me.CancerTools14.CmbVisible5 = False
        Me.CancerTools14.CmbVisible6 = False
        Me.CancerTools14.CmbVisible7 = False
        Me.CancerTools14.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools14.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools14.HeaderVisible = False
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "1"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "1. 예"
        ItemsCollection5.Value = "1"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "2"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "2. 아니요"
        ItemsCollection6.Value = "2"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "3"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "3. 모르겠음"
        ItemsCollection7.Value = "3"
        Me.CancerTools14.Items1.Add(ItemsCollection5)
        Me.CancerTools14.Items1.Add(ItemsCollection6)
        Me.CancerTools14.Items1.Add(ItemsCollection7)
        Me.CancerTools14.LbLineVisible = True
        Me.CancerTools14.LbText1 = ""
        Me.CancerTools14.LbText2 = ""
        Me.CancerTools14.LbTextEnabled = True
        Me.CancerTools14.LbTextVisible = False
        Me.CancerTools14.LbUnitEnabled = False
        Me.CancerTools14.LbUnitVisible = False
        Me.CancerTools14.LbValue = "[14] 과거에 유방에 양성 종양으로 진단 받은적이 있습니까?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerTools14.Location = New System.Drawing.Point(2, 1166)
        Me.CancerTools14.Mask1 = Nothing
        Me.CancerTools14.Mask2 = Nothing
        Me.CancerTools14.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools14.Name = "CancerTools14"
        Me.CancerTools14.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools14.TabIndex = 21
        Me.CancerTools14.TextEnabled = True
        Me.CancerTools14.TextUint = ""
        Me.CancerTools14.TextunitEnabled = True
        Me.CancerTools14.TextUnitOptions = False
        Me.CancerTools14.TextUnitStretched = True
        Me.CancerTools14.TextUnitVisible = False
        Me.CancerTools14.TextValueOptions = False
        Me.CancerTools14.TextVisible = False
        Me.CancerTools14.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools13
        '
        Me.CancerTools13.AllEnabled = True
        Me.CancerTools13.AllVisible = True
        Me.CancerTools13.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools13.Appearance.Options.UseBackColor = True
        Me.CancerTools13.CmbEnabled1 = False
        Me.CancerTools13.CmbEnabled2 = True
        Me.CancerTools13.CmbEnabled3 = True
        Me.CancerTools13.CmbEnabled4 = True
        Me.CancerTools13.CmbEnabled5 = True
        Me.CancerTools13.CmbEnabled6 = True
        Me.CancerTools13.CmbEnabled7 = True
        Me.CancerTools13.CmbEnableds = True
        Me.CancerTools13.CmbValue1 = ""
        Me.CancerTools13.CmbValue2 = ""
        Me.CancerTools13.CmbValue3 = ""
        Me.CancerTools13.CmbValue4 = ""
        Me.CancerTools13.CmbValue5 = ""
        Me.CancerTools13.CmbValue6 = ""
        Me.CancerTools13.CmbValue7 = ""
        Me.CancerTools13.CmbVisible1 = True
        Me.CancerTools13.CmbVisible2 = False
        Me.CancerTools13.CmbVisible3 = False
        Me.CancerTools13.CmbVisible4 = False
        Me.CancerTools13.CmbVisible5 = False
        Me.CancerTools13.CmbVisible6 = False
        Me.CancerTools13.CmbVisible7 = False
        Me.CancerTools13.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools13.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools13.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools13.HeaderVisible = False
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "1"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 6개월미만"
        ItemsCollection8.Value = "1"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "2"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "2. 6개월 ~ 1년미만"
        ItemsCollection9.Value = "2"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "3"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "3. 1년이상"
        ItemsCollection10.Value = "3"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "4"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "4. 수유한적 없음"
        ItemsCollection11.Value = "4"
        Me.CancerTools13.Items1.Add(ItemsCollection8)
        Me.CancerTools13.Items1.Add(ItemsCollection9)
        Me.CancerTools13.Items1.Add(ItemsCollection10)
        Me.CancerTools13.Items1.Add(ItemsCollection11)
        Me.CancerTools13.LbLineVisible = True
        Me.CancerTools13.LbText1 = ""
        Me.CancerTools13.LbText2 = ""
        Me.CancerTools13.LbTextEnabled = True
        Me.CancerTools13.LbTextVisible = False
        Me.CancerTools13.LbUnitEnabled = False
        Me.CancerTools13.LbUnitVisible = False
        Me.CancerTools13.LbValue = "[13] 모유 수유 여부 및 총 수유기간은?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerTools13.Location = New System.Drawing.Point(2, 1133)
        Me.CancerTools13.Mask1 = Nothing
        Me.CancerTools13.Mask2 = Nothing
        Me.CancerTools13.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools13.Name = "CancerTools13"
        Me.CancerTools13.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools13.TabIndex = 20
        Me.CancerTools13.TabStop = False
        Me.CancerTools13.TextEnabled = True
        Me.CancerTools13.TextUint = ""
        Me.CancerTools13.TextunitEnabled = True
        Me.CancerTools13.TextUnitOptions = False
        Me.CancerTools13.TextUnitStretched = True
        Me.CancerTools13.TextUnitVisible = False
        Me.CancerTools13.TextValueOptions = False
        Me.CancerTools13.TextVisible = False
        Me.CancerTools13.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools12
        '
        Me.CancerTools12.AllEnabled = True
        Me.CancerTools12.AllVisible = True
        Me.CancerTools12.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools12.Appearance.Options.UseBackColor = True
        Me.CancerTools12.CmbEnabled1 = False
        Me.CancerTools12.CmbEnabled2 = True
        Me.CancerTools12.CmbEnabled3 = True
        Me.CancerTools12.CmbEnabled4 = True
        Me.CancerTools12.CmbEnabled5 = True
        Me.CancerTools12.CmbEnabled6 = True
        Me.CancerTools12.CmbEnabled7 = True
        Me.CancerTools12.CmbEnableds = True
        Me.CancerTools12.CmbValue1 = ""
        Me.CancerTools12.CmbValue2 = ""
        Me.CancerTools12.CmbValue3 = ""
        Me.CancerTools12.CmbValue4 = ""
        Me.CancerTools12.CmbValue5 = ""
        Me.CancerTools12.CmbValue6 = ""
        Me.CancerTools12.CmbValue7 = ""
        Me.CancerTools12.CmbVisible1 = True
        Me.CancerTools12.CmbVisible2 = False
        Me.CancerTools12.CmbVisible3 = False
        Me.CancerTools12.CmbVisible4 = False
        Me.CancerTools12.CmbVisible5 = False
        Me.CancerTools12.CmbVisible6 = False
        Me.CancerTools12.CmbVisible7 = False
        Me.CancerTools12.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools12.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools12.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools12.HeaderVisible = False
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "1"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "1. 1명"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "2"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "2. 2명이상"
        ItemsCollection13.Value = "2"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "3"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "3. 출산한 적 없음"
        ItemsCollection14.Value = "3"
        Me.CancerTools12.Items1.Add(ItemsCollection12)
        Me.CancerTools12.Items1.Add(ItemsCollection13)
        Me.CancerTools12.Items1.Add(ItemsCollection14)
        Me.CancerTools12.LbLineVisible = True
        Me.CancerTools12.LbText1 = ""
        Me.CancerTools12.LbText2 = ""
        Me.CancerTools12.LbTextEnabled = True
        Me.CancerTools12.LbTextVisible = False
        Me.CancerTools12.LbUnitEnabled = False
        Me.CancerTools12.LbUnitVisible = False
        Me.CancerTools12.LbValue = "[12] 자녀를 몇 명 출산 하셨습니까?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerTools12.Location = New System.Drawing.Point(2, 1100)
        Me.CancerTools12.Mask1 = Nothing
        Me.CancerTools12.Mask2 = Nothing
        Me.CancerTools12.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools12.Name = "CancerTools12"
        Me.CancerTools12.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools12.TabIndex = 19
        Me.CancerTools12.TabStop = False
        Me.CancerTools12.TextEnabled = True
        Me.CancerTools12.TextUint = ""
        Me.CancerTools12.TextunitEnabled = True
        Me.CancerTools12.TextUnitOptions = False
        Me.CancerTools12.TextUnitStretched = True
        Me.CancerTools12.TextUnitVisible = False
        Me.CancerTools12.TextValueOptions = False
        Me.CancerTools12.TextVisible = False
        Me.CancerTools12.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools11
        '
        Me.CancerTools11.AllEnabled = True
        Me.CancerTools11.AllVisible = True
        Me.CancerTools11.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools11.Appearance.Options.UseBackColor = True
        Me.CancerTools11.CmbEnabled1 = False
        Me.CancerTools11.CmbEnabled2 = True
        Me.CancerTools11.CmbEnabled3 = True
        Me.CancerTools11.CmbEnabled4 = True
        Me.CancerTools11.CmbEnabled5 = True
        Me.CancerTools11.CmbEnabled6 = True
        Me.CancerTools11.CmbEnabled7 = True
        Me.CancerTools11.CmbEnableds = True
        Me.CancerTools11.CmbValue1 = ""
        Me.CancerTools11.CmbValue2 = ""
        Me.CancerTools11.CmbValue3 = ""
        Me.CancerTools11.CmbValue4 = ""
        Me.CancerTools11.CmbValue5 = ""
        Me.CancerTools11.CmbValue6 = ""
        Me.CancerTools11.CmbValue7 = ""
        Me.CancerTools11.CmbVisible1 = True
        Me.CancerTools11.CmbVisible2 = False
        Me.CancerTools11.CmbVisible3 = False
        Me.CancerTools11.CmbVisible4 = False
        Me.CancerTools11.CmbVisible5 = False
        Me.CancerTools11.CmbVisible6 = False
        Me.CancerTools11.CmbVisible7 = False
        Me.CancerTools11.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools11.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools11.HeaderVaule = "sg"
        Me.CancerTools11.HeaderVisible = False
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "1"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "1. 호르몬 제제를 복용한 적 없음"
        ItemsCollection15.Value = "1"
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "2"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "2. 2년미만 복용"
        ItemsCollection16.Value = "2"
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "3"
        ItemsCollection17.Score = 0
        ItemsCollection17.Text = "3. 2년이상 ~ 5년미만 복용"
        ItemsCollection17.Value = "3"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "4"
        ItemsCollection18.Score = 0
        ItemsCollection18.Text = "4. 5년이상 복용"
        ItemsCollection18.Value = "4"
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "5"
        ItemsCollection19.Score = 0
        ItemsCollection19.Text = "5. 모르겠음"
        ItemsCollection19.Value = "5"
        Me.CancerTools11.Items1.Add(ItemsCollection15)
        Me.CancerTools11.Items1.Add(ItemsCollection16)
        Me.CancerTools11.Items1.Add(ItemsCollection17)
        Me.CancerTools11.Items1.Add(ItemsCollection18)
        Me.CancerTools11.Items1.Add(ItemsCollection19)
        Me.CancerTools11.LbLineVisible = True
        Me.CancerTools11.LbText1 = ""
        Me.CancerTools11.LbText2 = ""
        Me.CancerTools11.LbTextEnabled = True
        Me.CancerTools11.LbTextVisible = False
        Me.CancerTools11.LbUnitEnabled = False
        Me.CancerTools11.LbUnitVisible = False
        Me.CancerTools11.LbValue = "[11] 폐경후 증상 완화를 위해 호르몬 제제를 복용하시고 계시거나 과거에 복용하신 적이" & _
    " 있습니까?"
        Me.CancerTools11.Location = New System.Drawing.Point(2, 1067)
        Me.CancerTools11.Mask1 = Nothing
        Me.CancerTools11.Mask2 = Nothing
        Me.CancerTools11.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools11.Name = "CancerTools11"
        Me.CancerTools11.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools11.TabIndex = 18
        Me.CancerTools11.TabStop = False
        Me.CancerTools11.TextEnabled = True
        Me.CancerTools11.TextUint = ""
        Me.CancerTools11.TextunitEnabled = True
        Me.CancerTools11.TextUnitOptions = False
        Me.CancerTools11.TextUnitStretched = True
        Me.CancerTools11.TextUnitVisible = False
        Me.CancerTools11.TextValueOptions = False
        Me.CancerTools11.TextVisible = False
        Me.CancerTools11.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools10
        '
        Me.CancerTools10.AllEnabled = True
        Me.CancerTools10.AllVisible = True
        Me.CancerTools10.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools10.Appearance.Options.UseBackColor = True
        Me.CancerTools10.CmbEnabled1 = False
        Me.CancerTools10.CmbEnabled2 = True
        Me.CancerTools10.CmbEnabled3 = True
        Me.CancerTools10.CmbEnabled4 = True
        Me.CancerTools10.CmbEnabled5 = True
        Me.CancerTools10.CmbEnabled6 = True
        Me.CancerTools10.CmbEnabled7 = True
        Me.CancerTools10.CmbEnableds = True
        Me.CancerTools10.CmbValue1 = ""
        Me.CancerTools10.CmbValue2 = ""
        Me.CancerTools10.CmbValue3 = ""
        Me.CancerTools10.CmbValue4 = ""
        Me.CancerTools10.CmbValue5 = ""
        Me.CancerTools10.CmbValue6 = ""
        Me.CancerTools10.CmbValue7 = ""
        Me.CancerTools10.CmbVisible1 = True
        Me.CancerTools10.CmbVisible2 = False
        Me.CancerTools10.CmbVisible3 = False
        Me.CancerTools10.CmbVisible4 = False
        Me.CancerTools10.CmbVisible5 = False
        Me.CancerTools10.CmbVisible6 = False
        Me.CancerTools10.CmbVisible7 = False
        Me.CancerTools10.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools10.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools10.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools10.HeaderVisible = False
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "1"
        ItemsCollection20.Score = 0
        ItemsCollection20.Text = "1. 아직 월경이 있음"
        ItemsCollection20.Value = "1"
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "2"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "2. 자궁적출술을 하였음"
        ItemsCollection21.Value = "2"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "3"
        ItemsCollection22.Score = 0
        ItemsCollection22.Text = "3. 폐경되었음"
        ItemsCollection22.Value = "3"
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "4"
        ItemsCollection23.Score = 0
        ItemsCollection23.Text = "4. 병력으로 월경하지 않음"
        ItemsCollection23.Value = "4"
        Me.CancerTools10.Items1.Add(ItemsCollection20)
        Me.CancerTools10.Items1.Add(ItemsCollection21)
        Me.CancerTools10.Items1.Add(ItemsCollection22)
        Me.CancerTools10.Items1.Add(ItemsCollection23)
        Me.CancerTools10.LbLineVisible = True
        Me.CancerTools10.LbText1 = "(폐경연령 : "
        Me.CancerTools10.LbText2 = ")세"
        Me.CancerTools10.LbTextEnabled = True
        Me.CancerTools10.LbTextVisible = True
        Me.CancerTools10.LbUnitEnabled = True
        Me.CancerTools10.LbUnitVisible = True
        Me.CancerTools10.LbValue = "[10] 현재 월경의 상태는 어떠십니까?"
        Me.CancerTools10.Location = New System.Drawing.Point(2, 1034)
        Me.CancerTools10.Mask1 = Nothing
        Me.CancerTools10.Mask2 = "##0"
        Me.CancerTools10.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools10.Name = "CancerTools10"
        Me.CancerTools10.Size = New System.Drawing.Size(911, 33)
        Me.CancerTools10.TabIndex = 17
        Me.CancerTools10.TabStop = False
        Me.CancerTools10.TextEnabled = True
        Me.CancerTools10.TextUint = ""
        Me.CancerTools10.TextunitEnabled = False
        Me.CancerTools10.TextUnitOptions = False
        Me.CancerTools10.TextUnitStretched = False
        Me.CancerTools10.TextUnitVisible = True
        Me.CancerTools10.TextValueOptions = False
        Me.CancerTools10.TextVisible = False
        Me.CancerTools10.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools9
        '
        Me.CancerTools9.AllEnabled = True
        Me.CancerTools9.AllVisible = True
        Me.CancerTools9.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools9.Appearance.Options.UseBackColor = True
        Me.CancerTools9.CmbEnabled1 = True
        Me.CancerTools9.CmbEnabled2 = True
        Me.CancerTools9.CmbEnabled3 = True
        Me.CancerTools9.CmbEnabled4 = True
        Me.CancerTools9.CmbEnabled5 = True
        Me.CancerTools9.CmbEnabled6 = True
        Me.CancerTools9.CmbEnabled7 = True
        Me.CancerTools9.CmbEnableds = True
        Me.CancerTools9.CmbValue1 = ""
        Me.CancerTools9.CmbValue2 = ""
        Me.CancerTools9.CmbValue3 = ""
        Me.CancerTools9.CmbValue4 = ""
        Me.CancerTools9.CmbValue5 = ""
        Me.CancerTools9.CmbValue6 = ""
        Me.CancerTools9.CmbValue7 = ""
        Me.CancerTools9.CmbVisible1 = True
        Me.CancerTools9.CmbVisible2 = False
        Me.CancerTools9.CmbVisible3 = False
        Me.CancerTools9.CmbVisible4 = False
        Me.CancerTools9.CmbVisible5 = False
        Me.CancerTools9.CmbVisible6 = False
        Me.CancerTools9.CmbVisible7 = False
        Me.CancerTools9.CustomSize = New System.Drawing.Size(200, 30)
        Me.CancerTools9.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools9.HeaderVaule = "[9] 유방암 및 자궁경부암 관련 문항(여성분들만 응답)"
        Me.CancerTools9.HeaderVisible = True
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "1"
        ItemsCollection24.Score = 0
        ItemsCollection24.Text = "1. *세"
        ItemsCollection24.Value = "1"
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "2"
        ItemsCollection25.Score = 0
        ItemsCollection25.Text = "2. 초경이 없었음"
        ItemsCollection25.Value = "2"
        Me.CancerTools9.Items1.Add(ItemsCollection24)
        Me.CancerTools9.Items1.Add(ItemsCollection25)
        Me.CancerTools9.LbLineVisible = True
        Me.CancerTools9.LbText1 = "("
        Me.CancerTools9.LbText2 = ")세"
        Me.CancerTools9.LbTextEnabled = True
        Me.CancerTools9.LbTextVisible = True
        Me.CancerTools9.LbUnitEnabled = True
        Me.CancerTools9.LbUnitVisible = True
        Me.CancerTools9.LbValue = "[9] 월경을 언제 시작하셨습니까?"
        Me.CancerTools9.Location = New System.Drawing.Point(2, 970)
        Me.CancerTools9.Mask1 = Nothing
        Me.CancerTools9.Mask2 = "##0"
        Me.CancerTools9.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools9.Name = "CancerTools9"
        Me.CancerTools9.Size = New System.Drawing.Size(911, 64)
        Me.CancerTools9.TabIndex = 16
        Me.CancerTools9.TextEnabled = True
        Me.CancerTools9.TextUint = ""
        Me.CancerTools9.TextunitEnabled = False
        Me.CancerTools9.TextUnitOptions = False
        Me.CancerTools9.TextUnitStretched = False
        Me.CancerTools9.TextUnitVisible = True
        Me.CancerTools9.TextValueOptions = False
        Me.CancerTools9.TextVisible = False
        Me.CancerTools9.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerCheckTools8
        '
        Me.CancerCheckTools8.CheckBoxText1 = "만성폐쇄성폐질환" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckBoxText2 = "폐결핵" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckBoxText3 = "폐결절" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckBoxText4 = "간질성 폐질환" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckBoxText5 = "진폐증" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckBoxText6 = "기타" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools8.CheckEnabled1 = False
        Me.CancerCheckTools8.CheckEnabled2 = False
        Me.CancerCheckTools8.CheckEnabled3 = False
        Me.CancerCheckTools8.CheckEnabled4 = False
        Me.CancerCheckTools8.CheckEnabled5 = False
        Me.CancerCheckTools8.CheckEnabled6 = False
        Me.CancerCheckTools8.CheckEnableds = False
        Me.CancerCheckTools8.CheckValue1 = "1"
        Me.CancerCheckTools8.CheckValue2 = "1"
        Me.CancerCheckTools8.CheckValue3 = "1"
        Me.CancerCheckTools8.CheckValue4 = "1"
        Me.CancerCheckTools8.CheckValue5 = "1"
        Me.CancerCheckTools8.CheckValue6 = "1"
        Me.CancerCheckTools8.CheckVisible1 = True
        Me.CancerCheckTools8.CheckVisible2 = True
        Me.CancerCheckTools8.CheckVisible3 = True
        Me.CancerCheckTools8.CheckVisible4 = True
        Me.CancerCheckTools8.CheckVisible5 = True
        Me.CancerCheckTools8.CheckVisible6 = True
        Me.CancerCheckTools8.CmbValue = ""
        Me.CancerCheckTools8.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerCheckTools8.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerCheckTools8.HeaderValue = "[8] 폐질환"
        ItemsCollection26.Data = Nothing
        ItemsCollection26.ItemName = "1"
        ItemsCollection26.Score = 0
        ItemsCollection26.Text = "1. 없음"
        ItemsCollection26.Value = "1"
        ItemsCollection27.Data = Nothing
        ItemsCollection27.ItemName = "2"
        ItemsCollection27.Score = 0
        ItemsCollection27.Text = "2. 있음"
        ItemsCollection27.Value = "2"
        Me.CancerCheckTools8.Items.Add(ItemsCollection26)
        Me.CancerCheckTools8.Items.Add(ItemsCollection27)
        Me.CancerCheckTools8.Location = New System.Drawing.Point(2, 936)
        Me.CancerCheckTools8.Name = "CancerCheckTools8"
        Me.CancerCheckTools8.Size = New System.Drawing.Size(911, 34)
        Me.CancerCheckTools8.TabIndex = 15
        Me.CancerCheckTools8.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerCheckTools7
        '
        Me.CancerCheckTools7.CheckBoxText1 = "B형간염바이러스보유자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools7.CheckBoxText2 = "만성B형간염" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools7.CheckBoxText3 = "만성C형간염" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools7.CheckBoxText4 = "간경변" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools7.CheckBoxText5 = "기타"
        Me.CancerCheckTools7.CheckBoxText6 = "5"
        Me.CancerCheckTools7.CheckEnabled1 = False
        Me.CancerCheckTools7.CheckEnabled2 = False
        Me.CancerCheckTools7.CheckEnabled3 = False
        Me.CancerCheckTools7.CheckEnabled4 = False
        Me.CancerCheckTools7.CheckEnabled5 = False
        Me.CancerCheckTools7.CheckEnabled6 = False
        Me.CancerCheckTools7.CheckEnableds = False
        Me.CancerCheckTools7.CheckValue1 = "1"
        Me.CancerCheckTools7.CheckValue2 = "1"
        Me.CancerCheckTools7.CheckValue3 = "1"
        Me.CancerCheckTools7.CheckValue4 = "1"
        Me.CancerCheckTools7.CheckValue5 = "1"
        Me.CancerCheckTools7.CheckValue6 = "1"
        Me.CancerCheckTools7.CheckVisible1 = True
        Me.CancerCheckTools7.CheckVisible2 = True
        Me.CancerCheckTools7.CheckVisible3 = True
        Me.CancerCheckTools7.CheckVisible4 = True
        Me.CancerCheckTools7.CheckVisible5 = True
        Me.CancerCheckTools7.CheckVisible6 = False
        Me.CancerCheckTools7.CmbValue = ""
        Me.CancerCheckTools7.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerCheckTools7.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerCheckTools7.HeaderValue = "[7] 간질환"
        ItemsCollection28.Data = Nothing
        ItemsCollection28.ItemName = "1"
        ItemsCollection28.Score = 0
        ItemsCollection28.Text = "1. 없음"
        ItemsCollection28.Value = "1"
        ItemsCollection29.Data = Nothing
        ItemsCollection29.ItemName = "2"
        ItemsCollection29.Score = 0
        ItemsCollection29.Text = "2. 있음"
        ItemsCollection29.Value = "2"
        Me.CancerCheckTools7.Items.Add(ItemsCollection28)
        Me.CancerCheckTools7.Items.Add(ItemsCollection29)
        Me.CancerCheckTools7.Location = New System.Drawing.Point(2, 902)
        Me.CancerCheckTools7.Name = "CancerCheckTools7"
        Me.CancerCheckTools7.Size = New System.Drawing.Size(911, 34)
        Me.CancerCheckTools7.TabIndex = 14
        Me.CancerCheckTools7.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerCheckTools6
        '
        Me.CancerCheckTools6.CheckBoxText1 = "대장용종"
        Me.CancerCheckTools6.CheckBoxText2 = "궤양성 대장염"
        Me.CancerCheckTools6.CheckBoxText3 = "크론병"
        Me.CancerCheckTools6.CheckBoxText4 = "치질(치핵,치열)"
        Me.CancerCheckTools6.CheckBoxText5 = "기타"
        Me.CancerCheckTools6.CheckBoxText6 = "5"
        Me.CancerCheckTools6.CheckEnabled1 = False
        Me.CancerCheckTools6.CheckEnabled2 = False
        Me.CancerCheckTools6.CheckEnabled3 = False
        Me.CancerCheckTools6.CheckEnabled4 = False
        Me.CancerCheckTools6.CheckEnabled5 = False
        Me.CancerCheckTools6.CheckEnabled6 = False
        Me.CancerCheckTools6.CheckEnableds = False
        Me.CancerCheckTools6.CheckValue1 = "1"
        Me.CancerCheckTools6.CheckValue2 = "1"
        Me.CancerCheckTools6.CheckValue3 = "1"
        Me.CancerCheckTools6.CheckValue4 = "1"
        Me.CancerCheckTools6.CheckValue5 = "1"
        Me.CancerCheckTools6.CheckValue6 = "1"
        Me.CancerCheckTools6.CheckVisible1 = True
        Me.CancerCheckTools6.CheckVisible2 = True
        Me.CancerCheckTools6.CheckVisible3 = True
        Me.CancerCheckTools6.CheckVisible4 = True
        Me.CancerCheckTools6.CheckVisible5 = True
        Me.CancerCheckTools6.CheckVisible6 = False
        Me.CancerCheckTools6.CmbValue = ""
        Me.CancerCheckTools6.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerCheckTools6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerCheckTools6.HeaderValue = "[6] 대장항문질환"
        ItemsCollection30.Data = Nothing
        ItemsCollection30.ItemName = "1"
        ItemsCollection30.Score = 0
        ItemsCollection30.Text = "1. 없음"
        ItemsCollection30.Value = "1"
        ItemsCollection31.Data = Nothing
        ItemsCollection31.ItemName = "2"
        ItemsCollection31.Score = 0
        ItemsCollection31.Text = "2. 있음"
        ItemsCollection31.Value = "2"
        Me.CancerCheckTools6.Items.Add(ItemsCollection30)
        Me.CancerCheckTools6.Items.Add(ItemsCollection31)
        Me.CancerCheckTools6.Location = New System.Drawing.Point(2, 868)
        Me.CancerCheckTools6.Name = "CancerCheckTools6"
        Me.CancerCheckTools6.Size = New System.Drawing.Size(911, 34)
        Me.CancerCheckTools6.TabIndex = 13
        Me.CancerCheckTools6.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerCheckTools5
        '
        Me.CancerCheckTools5.CheckBoxText1 = "위궤양" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools5.CheckBoxText2 = "위축성 위염" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools5.CheckBoxText3 = "장상피화생" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools5.CheckBoxText4 = "위용종" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CancerCheckTools5.CheckBoxText5 = "기타"
        Me.CancerCheckTools5.CheckBoxText6 = "5"
        Me.CancerCheckTools5.CheckEnabled1 = False
        Me.CancerCheckTools5.CheckEnabled2 = False
        Me.CancerCheckTools5.CheckEnabled3 = False
        Me.CancerCheckTools5.CheckEnabled4 = False
        Me.CancerCheckTools5.CheckEnabled5 = False
        Me.CancerCheckTools5.CheckEnabled6 = False
        Me.CancerCheckTools5.CheckEnableds = False
        Me.CancerCheckTools5.CheckValue1 = "1"
        Me.CancerCheckTools5.CheckValue2 = "1"
        Me.CancerCheckTools5.CheckValue3 = "1"
        Me.CancerCheckTools5.CheckValue4 = "1"
        Me.CancerCheckTools5.CheckValue5 = "1"
        Me.CancerCheckTools5.CheckValue6 = "1"
        Me.CancerCheckTools5.CheckVisible1 = True
        Me.CancerCheckTools5.CheckVisible2 = True
        Me.CancerCheckTools5.CheckVisible3 = True
        Me.CancerCheckTools5.CheckVisible4 = True
        Me.CancerCheckTools5.CheckVisible5 = True
        Me.CancerCheckTools5.CheckVisible6 = False
        Me.CancerCheckTools5.CmbValue = ""
        Me.CancerCheckTools5.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerCheckTools5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerCheckTools5.HeaderValue = "[5] 위장질환"
        ItemsCollection32.Data = Nothing
        ItemsCollection32.ItemName = "1"
        ItemsCollection32.Score = 0
        ItemsCollection32.Text = "1. 없음"
        ItemsCollection32.Value = "1"
        ItemsCollection33.Data = Nothing
        ItemsCollection33.ItemName = "2"
        ItemsCollection33.Score = 0
        ItemsCollection33.Text = "2. 있음"
        ItemsCollection33.Value = "2"
        Me.CancerCheckTools5.Items.Add(ItemsCollection32)
        Me.CancerCheckTools5.Items.Add(ItemsCollection33)
        Me.CancerCheckTools5.Location = New System.Drawing.Point(2, 834)
        Me.CancerCheckTools5.Name = "CancerCheckTools5"
        Me.CancerCheckTools5.Size = New System.Drawing.Size(911, 34)
        Me.CancerCheckTools5.TabIndex = 12
        Me.CancerCheckTools5.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools5
        '
        Me.CancerTools5.AllEnabled = True
        Me.CancerTools5.AllVisible = False
        Me.CancerTools5.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools5.Appearance.Options.UseBackColor = True
        Me.CancerTools5.CmbEnabled1 = True
        Me.CancerTools5.CmbEnabled2 = True
        Me.CancerTools5.CmbEnabled3 = True
        Me.CancerTools5.CmbEnabled4 = True
        Me.CancerTools5.CmbEnabled5 = True
        Me.CancerTools5.CmbEnabled6 = True
        Me.CancerTools5.CmbEnabled7 = True
        Me.CancerTools5.CmbEnableds = True
        Me.CancerTools5.CmbValue1 = ""
        Me.CancerTools5.CmbValue2 = ""
        Me.CancerTools5.CmbValue3 = ""
        Me.CancerTools5.CmbValue4 = ""
        Me.CancerTools5.CmbValue5 = ""
        Me.CancerTools5.CmbValue6 = ""
        Me.CancerTools5.CmbValue7 = ""
        Me.CancerTools5.CmbVisible1 = False
        Me.CancerTools5.CmbVisible2 = False
        Me.CancerTools5.CmbVisible3 = False
        Me.CancerTools5.CmbVisible4 = False
        Me.CancerTools5.CmbVisible5 = False
        Me.CancerTools5.CmbVisible6 = False
        Me.CancerTools5.CmbVisible7 = False
        Me.CancerTools5.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerTools5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools5.HeaderVaule = "[5] 위암, 대장암, 간암, 폐암, 관련 문항"
        Me.CancerTools5.HeaderVisible = True
        Me.CancerTools5.LbLineVisible = False
        Me.CancerTools5.LbText1 = "체중감소("
        Me.CancerTools5.LbText2 = ")Kg"
        Me.CancerTools5.LbTextEnabled = True
        Me.CancerTools5.LbTextVisible = False
        Me.CancerTools5.LbUnitEnabled = True
        Me.CancerTools5.LbUnitVisible = False
        Me.CancerTools5.LbValue = "text"
        Me.CancerTools5.Location = New System.Drawing.Point(2, 805)
        Me.CancerTools5.Mask1 = Nothing
        Me.CancerTools5.Mask2 = Nothing
        Me.CancerTools5.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools5.Name = "CancerTools5"
        Me.CancerTools5.Size = New System.Drawing.Size(911, 29)
        Me.CancerTools5.TabIndex = 12
        Me.CancerTools5.TabStop = False
        Me.CancerTools5.TextEnabled = True
        Me.CancerTools5.TextUint = ""
        Me.CancerTools5.TextunitEnabled = True
        Me.CancerTools5.TextUnitOptions = False
        Me.CancerTools5.TextUnitStretched = True
        Me.CancerTools5.TextUnitVisible = False
        Me.CancerTools5.TextValueOptions = False
        Me.CancerTools5.TextVisible = False
        Me.CancerTools5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_8
        '
        Me.ToolItems4_8.AllEnabled = True
        Me.ToolItems4_8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_8.Appearance.Options.UseBackColor = True
        Me.ToolItems4_8.Appearance.Options.UseForeColor = True
        Me.ToolItems4_8.CmbEnabled = True
        Me.ToolItems4_8.CmbNumerValue = ""
        Me.ToolItems4_8.CmbStopKey = False
        Me.ToolItems4_8.CmbValue = ""
        Me.ToolItems4_8.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_8.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_8.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection34.Data = Nothing
        ItemsCollection34.ItemName = "1"
        ItemsCollection34.Score = 0
        ItemsCollection34.Text = "1. 한적없다"
        ItemsCollection34.Value = "1"
        ItemsCollection35.Data = Nothing
        ItemsCollection35.ItemName = "2"
        ItemsCollection35.Score = 0
        ItemsCollection35.Text = "2. 6개월이내"
        ItemsCollection35.Value = "2"
        ItemsCollection36.Data = Nothing
        ItemsCollection36.ItemName = "3"
        ItemsCollection36.Score = 0
        ItemsCollection36.Text = "3. 6개월에서 1년사이"
        ItemsCollection36.Value = "3"
        ItemsCollection37.Data = Nothing
        ItemsCollection37.ItemName = "4"
        ItemsCollection37.Score = 0
        ItemsCollection37.Text = "4. 1년보다 오래전에"
        ItemsCollection37.Value = "4"
        Me.ToolItems4_8.Items.Add(ItemsCollection34)
        Me.ToolItems4_8.Items.Add(ItemsCollection35)
        Me.ToolItems4_8.Items.Add(ItemsCollection36)
        Me.ToolItems4_8.Items.Add(ItemsCollection37)
        Me.ToolItems4_8.LbText = "[간암] 간초음파"
        Me.ToolItems4_8.Location = New System.Drawing.Point(2, 769)
        Me.ToolItems4_8.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_8.Name = "ToolItems4_8"
        Me.ToolItems4_8.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_8.TabIndex = 11
        Me.ToolItems4_8.TextEnabled = True
        Me.ToolItems4_8.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_8.TextVaule = ""
        Me.ToolItems4_8.TextVisible = False
        Me.ToolItems4_8.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_7
        '
        Me.ToolItems4_7.AllEnabled = True
        Me.ToolItems4_7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_7.Appearance.Options.UseBackColor = True
        Me.ToolItems4_7.Appearance.Options.UseForeColor = True
        Me.ToolItems4_7.CmbEnabled = True
        Me.ToolItems4_7.CmbNumerValue = ""
        Me.ToolItems4_7.CmbStopKey = False
        Me.ToolItems4_7.CmbValue = ""
        Me.ToolItems4_7.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_7.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_7.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection38.Data = Nothing
        ItemsCollection38.ItemName = "1"
        ItemsCollection38.Score = 0
        ItemsCollection38.Text = "1. 10년이상 또는 한적없음  "
        ItemsCollection38.Value = "1"
        ItemsCollection39.Data = Nothing
        ItemsCollection39.ItemName = "2"
        ItemsCollection39.Score = 0
        ItemsCollection39.Text = "2. 1년미만"
        ItemsCollection39.Value = "2"
        ItemsCollection40.Data = Nothing
        ItemsCollection40.ItemName = "3"
        ItemsCollection40.Score = 0
        ItemsCollection40.Text = "3. 1년이상 ~ 2년미만"
        ItemsCollection40.Value = "3"
        ItemsCollection41.Data = Nothing
        ItemsCollection41.ItemName = "4"
        ItemsCollection41.Score = 0
        ItemsCollection41.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection41.Value = "4"
        Me.ToolItems4_7.Items.Add(ItemsCollection38)
        Me.ToolItems4_7.Items.Add(ItemsCollection39)
        Me.ToolItems4_7.Items.Add(ItemsCollection40)
        Me.ToolItems4_7.Items.Add(ItemsCollection41)
        Me.ToolItems4_7.LbText = "[폐암] 흉부CT"
        Me.ToolItems4_7.Location = New System.Drawing.Point(2, 733)
        Me.ToolItems4_7.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_7.Name = "ToolItems4_7"
        Me.ToolItems4_7.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_7.TabIndex = 10
        Me.ToolItems4_7.TextEnabled = True
        Me.ToolItems4_7.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_7.TextVaule = ""
        Me.ToolItems4_7.TextVisible = False
        Me.ToolItems4_7.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_6
        '
        Me.ToolItems4_6.AllEnabled = True
        Me.ToolItems4_6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_6.Appearance.Options.UseBackColor = True
        Me.ToolItems4_6.Appearance.Options.UseForeColor = True
        Me.ToolItems4_6.CmbEnabled = True
        Me.ToolItems4_6.CmbNumerValue = ""
        Me.ToolItems4_6.CmbStopKey = False
        Me.ToolItems4_6.CmbValue = ""
        Me.ToolItems4_6.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_6.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_6.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection42.Data = Nothing
        ItemsCollection42.ItemName = "1"
        ItemsCollection42.Score = 0
        ItemsCollection42.Text = "1. 10년이상 또는 한적없음   "
        ItemsCollection42.Value = "1"
        ItemsCollection43.Data = Nothing
        ItemsCollection43.ItemName = "2"
        ItemsCollection43.Score = 0
        ItemsCollection43.Text = "2. 1년미만"
        ItemsCollection43.Value = "2"
        ItemsCollection44.Data = Nothing
        ItemsCollection44.ItemName = "3"
        ItemsCollection44.Score = 0
        ItemsCollection44.Text = "3. 1년이상 ~ 2년미만 "
        ItemsCollection44.Value = "3"
        ItemsCollection45.Data = Nothing
        ItemsCollection45.ItemName = "4"
        ItemsCollection45.Score = 0
        ItemsCollection45.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection45.Value = "4"
        Me.ToolItems4_6.Items.Add(ItemsCollection42)
        Me.ToolItems4_6.Items.Add(ItemsCollection43)
        Me.ToolItems4_6.Items.Add(ItemsCollection44)
        Me.ToolItems4_6.Items.Add(ItemsCollection45)
        Me.ToolItems4_6.LbText = "[자궁경부암] 자궁경부세포검사"
        Me.ToolItems4_6.Location = New System.Drawing.Point(2, 697)
        Me.ToolItems4_6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_6.Name = "ToolItems4_6"
        Me.ToolItems4_6.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_6.TabIndex = 9
        Me.ToolItems4_6.TextEnabled = True
        Me.ToolItems4_6.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_6.TextVaule = ""
        Me.ToolItems4_6.TextVisible = False
        Me.ToolItems4_6.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_5
        '
        Me.ToolItems4_5.AllEnabled = True
        Me.ToolItems4_5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_5.Appearance.Options.UseBackColor = True
        Me.ToolItems4_5.Appearance.Options.UseForeColor = True
        Me.ToolItems4_5.CmbEnabled = True
        Me.ToolItems4_5.CmbNumerValue = ""
        Me.ToolItems4_5.CmbStopKey = False
        Me.ToolItems4_5.CmbValue = ""
        Me.ToolItems4_5.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_5.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_5.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection46.Data = Nothing
        ItemsCollection46.ItemName = "1"
        ItemsCollection46.Score = 0
        ItemsCollection46.Text = "1. 10년이상 또는 한적없음   "
        ItemsCollection46.Value = "1"
        ItemsCollection47.Data = Nothing
        ItemsCollection47.ItemName = "2"
        ItemsCollection47.Score = 0
        ItemsCollection47.Text = "2. 1년미만"
        ItemsCollection47.Value = "2"
        ItemsCollection48.Data = Nothing
        ItemsCollection48.ItemName = "3"
        ItemsCollection48.Score = 0
        ItemsCollection48.Text = "3. 1년이상 ~ 2년미만    "
        ItemsCollection48.Value = "3"
        ItemsCollection49.Data = Nothing
        ItemsCollection49.ItemName = "4"
        ItemsCollection49.Score = 0
        ItemsCollection49.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection49.Value = "4"
        Me.ToolItems4_5.Items.Add(ItemsCollection46)
        Me.ToolItems4_5.Items.Add(ItemsCollection47)
        Me.ToolItems4_5.Items.Add(ItemsCollection48)
        Me.ToolItems4_5.Items.Add(ItemsCollection49)
        Me.ToolItems4_5.LbText = "[대장암] 대장내시경"
        Me.ToolItems4_5.Location = New System.Drawing.Point(2, 661)
        Me.ToolItems4_5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_5.Name = "ToolItems4_5"
        Me.ToolItems4_5.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_5.TabIndex = 8
        Me.ToolItems4_5.TextEnabled = True
        Me.ToolItems4_5.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_5.TextVaule = ""
        Me.ToolItems4_5.TextVisible = False
        Me.ToolItems4_5.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_4
        '
        Me.ToolItems4_4.AllEnabled = True
        Me.ToolItems4_4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_4.Appearance.Options.UseBackColor = True
        Me.ToolItems4_4.Appearance.Options.UseForeColor = True
        Me.ToolItems4_4.CmbEnabled = True
        Me.ToolItems4_4.CmbNumerValue = ""
        Me.ToolItems4_4.CmbStopKey = False
        Me.ToolItems4_4.CmbValue = ""
        Me.ToolItems4_4.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_4.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_4.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection50.Data = Nothing
        ItemsCollection50.ItemName = "1"
        ItemsCollection50.Score = 0
        ItemsCollection50.Text = "1. 10년이상 또는 한적없음   "
        ItemsCollection50.Value = "1"
        ItemsCollection51.Data = Nothing
        ItemsCollection51.ItemName = "2"
        ItemsCollection51.Score = 0
        ItemsCollection51.Text = "2. 1년미만"
        ItemsCollection51.Value = "2"
        ItemsCollection52.Data = Nothing
        ItemsCollection52.ItemName = "3"
        ItemsCollection52.Score = 0
        ItemsCollection52.Text = "3. 1년이상 ~ 2년미만 "
        ItemsCollection52.Value = "3"
        ItemsCollection53.Data = Nothing
        ItemsCollection53.ItemName = "4"
        ItemsCollection53.Score = 0
        ItemsCollection53.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection53.Value = "4"
        Me.ToolItems4_4.Items.Add(ItemsCollection50)
        Me.ToolItems4_4.Items.Add(ItemsCollection51)
        Me.ToolItems4_4.Items.Add(ItemsCollection52)
        Me.ToolItems4_4.Items.Add(ItemsCollection53)
        Me.ToolItems4_4.LbText = "[대장암] 분변잠혈반응검사"
        Me.ToolItems4_4.Location = New System.Drawing.Point(2, 625)
        Me.ToolItems4_4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_4.Name = "ToolItems4_4"
        Me.ToolItems4_4.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_4.TabIndex = 7
        Me.ToolItems4_4.TextEnabled = True
        Me.ToolItems4_4.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_4.TextVaule = ""
        Me.ToolItems4_4.TextVisible = False
        Me.ToolItems4_4.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_3
        '
        Me.ToolItems4_3.AllEnabled = True
        Me.ToolItems4_3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_3.Appearance.Options.UseBackColor = True
        Me.ToolItems4_3.Appearance.Options.UseForeColor = True
        Me.ToolItems4_3.CmbEnabled = True
        Me.ToolItems4_3.CmbNumerValue = ""
        Me.ToolItems4_3.CmbStopKey = False
        Me.ToolItems4_3.CmbValue = ""
        Me.ToolItems4_3.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_3.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_3.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection54.Data = Nothing
        ItemsCollection54.ItemName = "1"
        ItemsCollection54.Score = 0
        ItemsCollection54.Text = "1. 10년이상 또는 한적없음 "
        ItemsCollection54.Value = "1"
        ItemsCollection55.Data = Nothing
        ItemsCollection55.ItemName = "2"
        ItemsCollection55.Score = 0
        ItemsCollection55.Text = "2. 1년미만"
        ItemsCollection55.Value = "2"
        ItemsCollection56.Data = Nothing
        ItemsCollection56.ItemName = "3"
        ItemsCollection56.Score = 0
        ItemsCollection56.Text = "3. 1년이상 ~ 2년미만 "
        ItemsCollection56.Value = "3"
        ItemsCollection57.Data = Nothing
        ItemsCollection57.ItemName = "4"
        ItemsCollection57.Score = 0
        ItemsCollection57.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection57.Value = "4"
        Me.ToolItems4_3.Items.Add(ItemsCollection54)
        Me.ToolItems4_3.Items.Add(ItemsCollection55)
        Me.ToolItems4_3.Items.Add(ItemsCollection56)
        Me.ToolItems4_3.Items.Add(ItemsCollection57)
        Me.ToolItems4_3.LbText = "[유방암] 유방촬영"
        Me.ToolItems4_3.Location = New System.Drawing.Point(2, 589)
        Me.ToolItems4_3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_3.Name = "ToolItems4_3"
        Me.ToolItems4_3.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_3.TabIndex = 6
        Me.ToolItems4_3.TextEnabled = True
        Me.ToolItems4_3.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_3.TextVaule = ""
        Me.ToolItems4_3.TextVisible = False
        Me.ToolItems4_3.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_2
        '
        Me.ToolItems4_2.AllEnabled = True
        Me.ToolItems4_2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_2.Appearance.Options.UseBackColor = True
        Me.ToolItems4_2.Appearance.Options.UseForeColor = True
        Me.ToolItems4_2.CmbEnabled = True
        Me.ToolItems4_2.CmbNumerValue = ""
        Me.ToolItems4_2.CmbStopKey = False
        Me.ToolItems4_2.CmbValue = ""
        Me.ToolItems4_2.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_2.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_2.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection58.Data = Nothing
        ItemsCollection58.ItemName = "1"
        ItemsCollection58.Score = 0
        ItemsCollection58.Text = "1. 10년이상 또는 한적없음   "
        ItemsCollection58.Value = "1"
        ItemsCollection59.Data = Nothing
        ItemsCollection59.ItemName = "2"
        ItemsCollection59.Score = 0
        ItemsCollection59.Text = "2. 1년미만"
        ItemsCollection59.Value = "2"
        ItemsCollection60.Data = Nothing
        ItemsCollection60.ItemName = "3"
        ItemsCollection60.Score = 0
        ItemsCollection60.Text = "3. 1년이상 ~ 2년미만 "
        ItemsCollection60.Value = "3"
        ItemsCollection61.Data = Nothing
        ItemsCollection61.ItemName = "4"
        ItemsCollection61.Score = 0
        ItemsCollection61.Text = "4. 2년이상 ~ 10년미만"
        ItemsCollection61.Value = "4"
        Me.ToolItems4_2.Items.Add(ItemsCollection58)
        Me.ToolItems4_2.Items.Add(ItemsCollection59)
        Me.ToolItems4_2.Items.Add(ItemsCollection60)
        Me.ToolItems4_2.Items.Add(ItemsCollection61)
        Me.ToolItems4_2.LbText = "[위암] 위내시경"
        Me.ToolItems4_2.Location = New System.Drawing.Point(2, 553)
        Me.ToolItems4_2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_2.Name = "ToolItems4_2"
        Me.ToolItems4_2.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_2.TabIndex = 5
        Me.ToolItems4_2.TextEnabled = True
        Me.ToolItems4_2.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_2.TextVaule = ""
        Me.ToolItems4_2.TextVisible = False
        Me.ToolItems4_2.UnderlineColor = System.Drawing.Color.Silver
        '
        'ToolItems4_1
        '
        Me.ToolItems4_1.AllEnabled = True
        Me.ToolItems4_1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolItems4_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolItems4_1.Appearance.Options.UseBackColor = True
        Me.ToolItems4_1.Appearance.Options.UseForeColor = True
        Me.ToolItems4_1.CmbEnabled = True
        Me.ToolItems4_1.CmbNumerValue = ""
        Me.ToolItems4_1.CmbStopKey = False
        Me.ToolItems4_1.CmbValue = ""
        Me.ToolItems4_1.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4_1.CustomSize = New System.Drawing.Size(741, 23)
        Me.ToolItems4_1.Dock = System.Windows.Forms.DockStyle.Top
        ItemsCollection62.Data = Nothing
        ItemsCollection62.ItemName = "1"
        ItemsCollection62.Score = 0
        ItemsCollection62.Text = "1. 10년이상 또는 한적없음"
        ItemsCollection62.Value = "1"
        ItemsCollection63.Data = Nothing
        ItemsCollection63.ItemName = "2"
        ItemsCollection63.Score = 0
        ItemsCollection63.Text = "2. 1년미만"
        ItemsCollection63.Value = "2"
        ItemsCollection64.Data = Nothing
        ItemsCollection64.ItemName = "3"
        ItemsCollection64.Score = 0
        ItemsCollection64.Text = "3. 1년이상 ~ 2년미만"
        ItemsCollection64.Value = "3"
        ItemsCollection65.Data = Nothing
        ItemsCollection65.ItemName = "4"
        ItemsCollection65.Score = 0
        ItemsCollection65.Text = "4. 2년이상 ~ 10년 미만"
        ItemsCollection65.Value = "4"
        Me.ToolItems4_1.Items.Add(ItemsCollection62)
        Me.ToolItems4_1.Items.Add(ItemsCollection63)
        Me.ToolItems4_1.Items.Add(ItemsCollection64)
        Me.ToolItems4_1.Items.Add(ItemsCollection65)
        Me.ToolItems4_1.LbText = "[위암] 위장조영검사"
        Me.ToolItems4_1.Location = New System.Drawing.Point(2, 517)
        Me.ToolItems4_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_1.Name = "ToolItems4_1"
        Me.ToolItems4_1.Size = New System.Drawing.Size(911, 36)
        Me.ToolItems4_1.TabIndex = 4
        Me.ToolItems4_1.TextEnabled = True
        Me.ToolItems4_1.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4_1.TextVaule = ""
        Me.ToolItems4_1.TextVisible = False
        Me.ToolItems4_1.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools4
        '
        Me.CancerTools4.AllEnabled = True
        Me.CancerTools4.AllVisible = False
        Me.CancerTools4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools4.Appearance.Options.UseBackColor = True
        Me.CancerTools4.CmbEnabled1 = True
        Me.CancerTools4.CmbEnabled2 = True
        Me.CancerTools4.CmbEnabled3 = True
        Me.CancerTools4.CmbEnabled4 = True
        Me.CancerTools4.CmbEnabled5 = True
        Me.CancerTools4.CmbEnabled6 = True
        Me.CancerTools4.CmbEnabled7 = True
        Me.CancerTools4.CmbEnableds = True
        Me.CancerTools4.CmbValue1 = ""
        Me.CancerTools4.CmbValue2 = ""
        Me.CancerTools4.CmbValue3 = ""
        Me.CancerTools4.CmbValue4 = ""
        Me.CancerTools4.CmbValue5 = ""
        Me.CancerTools4.CmbValue6 = ""
        Me.CancerTools4.CmbValue7 = ""
        Me.CancerTools4.CmbVisible1 = False
        Me.CancerTools4.CmbVisible2 = False
        Me.CancerTools4.CmbVisible3 = False
        Me.CancerTools4.CmbVisible4 = False
        Me.CancerTools4.CmbVisible5 = False
        Me.CancerTools4.CmbVisible6 = False
        Me.CancerTools4.CmbVisible7 = False
        Me.CancerTools4.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerTools4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools4.HeaderVaule = "[4] 귀하는 다음의 검사를 받은 적이 있습니까?"
        Me.CancerTools4.HeaderVisible = True
        Me.CancerTools4.LbLineVisible = False
        Me.CancerTools4.LbText1 = "체중감소("
        Me.CancerTools4.LbText2 = ")Kg"
        Me.CancerTools4.LbTextEnabled = True
        Me.CancerTools4.LbTextVisible = False
        Me.CancerTools4.LbUnitEnabled = True
        Me.CancerTools4.LbUnitVisible = False
        Me.CancerTools4.LbValue = "text"
        Me.CancerTools4.Location = New System.Drawing.Point(2, 488)
        Me.CancerTools4.Mask1 = Nothing
        Me.CancerTools4.Mask2 = Nothing
        Me.CancerTools4.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools4.Name = "CancerTools4"
        Me.CancerTools4.Size = New System.Drawing.Size(911, 29)
        Me.CancerTools4.TabIndex = 4
        Me.CancerTools4.TabStop = False
        Me.CancerTools4.TextEnabled = True
        Me.CancerTools4.TextUint = ""
        Me.CancerTools4.TextunitEnabled = True
        Me.CancerTools4.TextUnitOptions = False
        Me.CancerTools4.TextUnitStretched = True
        Me.CancerTools4.TextUnitVisible = False
        Me.CancerTools4.TextValueOptions = False
        Me.CancerTools4.TextVisible = False
        Me.CancerTools4.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerQuestion3
        '
        Me.CancerQuestion3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerQuestion3.Location = New System.Drawing.Point(2, 213)
        Me.CancerQuestion3.Name = "CancerQuestion3"
        Me.CancerQuestion3.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.CancerQuestion3.Size = New System.Drawing.Size(911, 275)
        Me.CancerQuestion3.TabIndex = 3
        '
        'CancerTools3
        '
        Me.CancerTools3.AllEnabled = True
        Me.CancerTools3.AllVisible = False
        Me.CancerTools3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools3.Appearance.Options.UseBackColor = True
        Me.CancerTools3.CmbEnabled1 = True
        Me.CancerTools3.CmbEnabled2 = True
        Me.CancerTools3.CmbEnabled3 = True
        Me.CancerTools3.CmbEnabled4 = True
        Me.CancerTools3.CmbEnabled5 = True
        Me.CancerTools3.CmbEnabled6 = True
        Me.CancerTools3.CmbEnabled7 = True
        Me.CancerTools3.CmbEnableds = True
        Me.CancerTools3.CmbValue1 = ""
        Me.CancerTools3.CmbValue2 = ""
        Me.CancerTools3.CmbValue3 = ""
        Me.CancerTools3.CmbValue4 = ""
        Me.CancerTools3.CmbValue5 = ""
        Me.CancerTools3.CmbValue6 = ""
        Me.CancerTools3.CmbValue7 = ""
        Me.CancerTools3.CmbVisible1 = False
        Me.CancerTools3.CmbVisible2 = False
        Me.CancerTools3.CmbVisible3 = False
        Me.CancerTools3.CmbVisible4 = False
        Me.CancerTools3.CmbVisible5 = False
        Me.CancerTools3.CmbVisible6 = False
        Me.CancerTools3.CmbVisible7 = False
        Me.CancerTools3.CustomSize = New System.Drawing.Size(100, 30)
        Me.CancerTools3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools3.HeaderVaule = "[3] 과거 병력(본인, 형제, 자매, 자녀)복수개 선택 가능"
        Me.CancerTools3.HeaderVisible = True
        Me.CancerTools3.LbLineVisible = False
        Me.CancerTools3.LbText1 = "체중감소("
        Me.CancerTools3.LbText2 = ")Kg"
        Me.CancerTools3.LbTextEnabled = True
        Me.CancerTools3.LbTextVisible = False
        Me.CancerTools3.LbUnitEnabled = True
        Me.CancerTools3.LbUnitVisible = False
        Me.CancerTools3.LbValue = "text"
        Me.CancerTools3.Location = New System.Drawing.Point(2, 183)
        Me.CancerTools3.Mask1 = Nothing
        Me.CancerTools3.Mask2 = Nothing
        Me.CancerTools3.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools3.Name = "CancerTools3"
        Me.CancerTools3.Size = New System.Drawing.Size(911, 30)
        Me.CancerTools3.TabIndex = 3
        Me.CancerTools3.TabStop = False
        Me.CancerTools3.TextEnabled = True
        Me.CancerTools3.TextUint = ""
        Me.CancerTools3.TextunitEnabled = True
        Me.CancerTools3.TextUnitOptions = False
        Me.CancerTools3.TextUnitStretched = True
        Me.CancerTools3.TextUnitVisible = False
        Me.CancerTools3.TextValueOptions = False
        Me.CancerTools3.TextVisible = False
        Me.CancerTools3.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools2
        '
        Me.CancerTools2.AllEnabled = True
        Me.CancerTools2.AllVisible = True
        Me.CancerTools2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools2.Appearance.Options.UseBackColor = True
        Me.CancerTools2.CmbEnabled1 = True
        Me.CancerTools2.CmbEnabled2 = True
        Me.CancerTools2.CmbEnabled3 = True
        Me.CancerTools2.CmbEnabled4 = True
        Me.CancerTools2.CmbEnabled5 = True
        Me.CancerTools2.CmbEnabled6 = True
        Me.CancerTools2.CmbEnabled7 = True
        Me.CancerTools2.CmbEnableds = True
        Me.CancerTools2.CmbValue1 = ""
        Me.CancerTools2.CmbValue2 = ""
        Me.CancerTools2.CmbValue3 = ""
        Me.CancerTools2.CmbValue4 = ""
        Me.CancerTools2.CmbValue5 = ""
        Me.CancerTools2.CmbValue6 = ""
        Me.CancerTools2.CmbValue7 = ""
        Me.CancerTools2.CmbVisible1 = True
        Me.CancerTools2.CmbVisible2 = False
        Me.CancerTools2.CmbVisible3 = False
        Me.CancerTools2.CmbVisible4 = False
        Me.CancerTools2.CmbVisible5 = False
        Me.CancerTools2.CmbVisible6 = False
        Me.CancerTools2.CmbVisible7 = False
        Me.CancerTools2.CustomSize = New System.Drawing.Size(150, 30)
        Me.CancerTools2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools2.HeaderVaule = "[2] 지난 6개월 간 특별한 이유 없이 5kg 이상의 체중감소가 있었습니까?"
        Me.CancerTools2.HeaderVisible = True
        ItemsCollection66.Data = Nothing
        ItemsCollection66.ItemName = "1"
        ItemsCollection66.Score = 0
        ItemsCollection66.Text = "1. 아니요"
        ItemsCollection66.Value = "1"
        ItemsCollection67.Data = Nothing
        ItemsCollection67.ItemName = "2"
        ItemsCollection67.Score = 0
        ItemsCollection67.Text = "2. 체중감소"
        ItemsCollection67.Value = "2"
        Me.CancerTools2.Items1.Add(ItemsCollection66)
        Me.CancerTools2.Items1.Add(ItemsCollection67)
        Me.CancerTools2.LbLineVisible = False
        Me.CancerTools2.LbText1 = "체중감소("
        Me.CancerTools2.LbText2 = ")Kg"
        Me.CancerTools2.LbTextEnabled = True
        Me.CancerTools2.LbTextVisible = True
        Me.CancerTools2.LbUnitEnabled = True
        Me.CancerTools2.LbUnitVisible = True
        Me.CancerTools2.LbValue = "text"
        Me.CancerTools2.Location = New System.Drawing.Point(2, 106)
        Me.CancerTools2.Mask1 = Nothing
        Me.CancerTools2.Mask2 = "##0"
        Me.CancerTools2.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools2.Name = "CancerTools2"
        Me.CancerTools2.Size = New System.Drawing.Size(911, 77)
        Me.CancerTools2.TabIndex = 2
        Me.CancerTools2.TextEnabled = True
        Me.CancerTools2.TextUint = ""
        Me.CancerTools2.TextunitEnabled = False
        Me.CancerTools2.TextUnitOptions = False
        Me.CancerTools2.TextUnitStretched = False
        Me.CancerTools2.TextUnitVisible = True
        Me.CancerTools2.TextValueOptions = False
        Me.CancerTools2.TextVisible = False
        Me.CancerTools2.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerTools1
        '
        Me.CancerTools1.AllEnabled = True
        Me.CancerTools1.AllVisible = True
        Me.CancerTools1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.CancerTools1.Appearance.Options.UseBackColor = True
        Me.CancerTools1.CmbEnabled1 = True
        Me.CancerTools1.CmbEnabled2 = True
        Me.CancerTools1.CmbEnabled3 = True
        Me.CancerTools1.CmbEnabled4 = True
        Me.CancerTools1.CmbEnabled5 = True
        Me.CancerTools1.CmbEnabled6 = True
        Me.CancerTools1.CmbEnabled7 = True
        Me.CancerTools1.CmbEnableds = True
        Me.CancerTools1.CmbValue1 = ""
        Me.CancerTools1.CmbValue2 = ""
        Me.CancerTools1.CmbValue3 = ""
        Me.CancerTools1.CmbValue4 = ""
        Me.CancerTools1.CmbValue5 = ""
        Me.CancerTools1.CmbValue6 = ""
        Me.CancerTools1.CmbValue7 = ""
        Me.CancerTools1.CmbVisible1 = True
        Me.CancerTools1.CmbVisible2 = False
        Me.CancerTools1.CmbVisible3 = False
        Me.CancerTools1.CmbVisible4 = False
        Me.CancerTools1.CmbVisible5 = False
        Me.CancerTools1.CmbVisible6 = False
        Me.CancerTools1.CmbVisible7 = False
        Me.CancerTools1.CustomSize = New System.Drawing.Size(150, 30)
        Me.CancerTools1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CancerTools1.HeaderVaule = "[1] 현재 신체 어느 부위에든 불편한 증상이 있습니까?"
        Me.CancerTools1.HeaderVisible = True
        ItemsCollection68.Data = Nothing
        ItemsCollection68.ItemName = "1"
        ItemsCollection68.Score = 0
        ItemsCollection68.Text = "1. 예"
        ItemsCollection68.Value = "1"
        ItemsCollection69.Data = Nothing
        ItemsCollection69.ItemName = "2"
        ItemsCollection69.Score = 0
        ItemsCollection69.Text = "2. 아니요"
        ItemsCollection69.Value = "2"
        Me.CancerTools1.Items1.Add(ItemsCollection68)
        Me.CancerTools1.Items1.Add(ItemsCollection69)
        Me.CancerTools1.LbLineVisible = False
        Me.CancerTools1.LbText1 = "체중감소("
        Me.CancerTools1.LbText2 = ")Kg"
        Me.CancerTools1.LbTextEnabled = True
        Me.CancerTools1.LbTextVisible = False
        Me.CancerTools1.LbUnitEnabled = True
        Me.CancerTools1.LbUnitVisible = False
        Me.CancerTools1.LbValue = "text"
        Me.CancerTools1.Location = New System.Drawing.Point(2, 29)
        Me.CancerTools1.Mask1 = Nothing
        Me.CancerTools1.Mask2 = Nothing
        Me.CancerTools1.MaximumSize = New System.Drawing.Size(9999, 77)
        Me.CancerTools1.Name = "CancerTools1"
        Me.CancerTools1.Size = New System.Drawing.Size(911, 77)
        Me.CancerTools1.TabIndex = 1
        Me.CancerTools1.TextEnabled = False
        Me.CancerTools1.TextUint = ""
        Me.CancerTools1.TextunitEnabled = True
        Me.CancerTools1.TextUnitOptions = False
        Me.CancerTools1.TextUnitStretched = True
        Me.CancerTools1.TextUnitVisible = False
        Me.CancerTools1.TextValueOptions = True
        Me.CancerTools1.TextVisible = True
        Me.CancerTools1.UnderlineColor = System.Drawing.Color.Silver
        '
        'User암검진문진표
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp암문진표)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "User암검진문진표"
        Me.Size = New System.Drawing.Size(915, 1254)
        CType(Me.grp암문진표, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp암문진표.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp암문진표 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CancerTools1 As CancerTools
    Friend WithEvents CancerTools2 As CancerTools
    Friend WithEvents CancerTools4 As CancerTools
    Friend WithEvents CancerTools3 As CancerTools
    Friend WithEvents ToolItems4_6 As ToolItems
    Friend WithEvents ToolItems4_5 As ToolItems
    Friend WithEvents ToolItems4_4 As ToolItems
    Friend WithEvents ToolItems4_3 As ToolItems
    Friend WithEvents ToolItems4_2 As ToolItems
    Friend WithEvents ToolItems4_1 As ToolItems
    Friend WithEvents ToolItems4_8 As ToolItems
    Friend WithEvents ToolItems4_7 As ToolItems
    Friend WithEvents CancerQuestion3 As CancerQuestion
    Friend WithEvents CancerTools5 As CancerTools
    Friend WithEvents CancerCheckTools5 As CancerCheckTools
    Friend WithEvents CancerCheckTools6 As CancerCheckTools
    Friend WithEvents CancerCheckTools8 As CancerCheckTools
    Friend WithEvents CancerCheckTools7 As CancerCheckTools
    Friend WithEvents CancerTools9 As CancerTools
    Friend WithEvents CancerTools15 As CancerTools
    Friend WithEvents CancerTools14 As CancerTools
    Friend WithEvents CancerTools13 As CancerTools
    Friend WithEvents CancerTools12 As CancerTools
    Friend WithEvents CancerTools11 As CancerTools
    Friend WithEvents CancerTools10 As CancerTools
End Class
