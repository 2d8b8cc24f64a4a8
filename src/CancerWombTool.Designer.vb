<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancerWombTool
    Inherits System.Windows.Forms.UserControl

    'UserControl은(는) Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Dim ItemsCollection1 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection2 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection3 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection4 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection5 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection6 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection7 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection8 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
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
        Dim ItemsCollection19 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection20 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection21 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection22 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection23 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection24 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection25 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool검체상태 = New tallaLia.ToolComboBox()
        Me.Tool자궁경부선상피세포 = New tallaLia.ToolComboBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool선상피세포이상 = New tallaLia.ToolComboBox()
        Me.Tool선상피 = New tallaLia.ToolComboBox()
        Me.Tool편평상피세포이상 = New tallaLia.ToolComboBox()
        Me.Tool편평상피 = New tallaLia.ToolComboBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.Tool추가소견 = New tallaLia.CancerTools()
        Me.Tool유형별진단 = New tallaLia.CancerTools()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool검체상태)
        Me.StackPanel1.Controls.Add(Me.Tool자궁경부선상피세포)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(604, 35)
        Me.StackPanel1.TabIndex = 3
        '
        'Tool검체상태
        '
        Me.Tool검체상태.CmbValue = ""
        Me.Tool검체상태.ComboBoxEbabled = True
        Me.Tool검체상태.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool검체상태.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool검체상태.HeaderValue = "검체상태"
        ItemsCollection1.Data = Nothing
        ItemsCollection1.ItemName = "적절"
        ItemsCollection1.Score = 0
        ItemsCollection1.Text = "1. 적절"
        ItemsCollection1.Value = "1"
        ItemsCollection2.Data = Nothing
        ItemsCollection2.ItemName = "부적절"
        ItemsCollection2.Score = 0
        ItemsCollection2.Text = "2. 부적절"
        ItemsCollection2.Value = "2"
        Me.Tool검체상태.Items.Add(ItemsCollection1)
        Me.Tool검체상태.Items.Add(ItemsCollection2)
        Me.Tool검체상태.Location = New System.Drawing.Point(3, 1)
        Me.Tool검체상태.LookAndFeel.SkinName = "WXI"
        Me.Tool검체상태.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool검체상태.Name = "Tool검체상태"
        Me.Tool검체상태.Size = New System.Drawing.Size(308, 32)
        Me.Tool검체상태.TabIndex = 2
        Me.Tool검체상태.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool자궁경부선상피세포
        '
        Me.Tool자궁경부선상피세포.CmbValue = ""
        Me.Tool자궁경부선상피세포.ComboBoxEbabled = True
        Me.Tool자궁경부선상피세포.CustomSize = New System.Drawing.Size(120, 30)
        Me.Tool자궁경부선상피세포.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool자궁경부선상피세포.HeaderValue = "자궁경부 선상피세포"
        ItemsCollection3.Data = Nothing
        ItemsCollection3.ItemName = "유"
        ItemsCollection3.Score = 0
        ItemsCollection3.Text = "1. 유"
        ItemsCollection3.Value = "1"
        ItemsCollection4.Data = Nothing
        ItemsCollection4.ItemName = "무"
        ItemsCollection4.Score = 0
        ItemsCollection4.Text = "2. 무"
        ItemsCollection4.Value = "2"
        Me.Tool자궁경부선상피세포.Items.Add(ItemsCollection3)
        Me.Tool자궁경부선상피세포.Items.Add(ItemsCollection4)
        Me.Tool자궁경부선상피세포.Location = New System.Drawing.Point(317, 1)
        Me.Tool자궁경부선상피세포.LookAndFeel.SkinName = "WXI"
        Me.Tool자궁경부선상피세포.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool자궁경부선상피세포.Name = "Tool자궁경부선상피세포"
        Me.Tool자궁경부선상피세포.Size = New System.Drawing.Size(288, 32)
        Me.Tool자궁경부선상피세포.TabIndex = 3
        Me.Tool자궁경부선상피세포.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Tool선상피세포이상)
        Me.PanelControl1.Controls.Add(Me.Tool선상피)
        Me.PanelControl1.Controls.Add(Me.Tool편평상피세포이상)
        Me.PanelControl1.Controls.Add(Me.Tool편평상피)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 95)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(604, 129)
        Me.PanelControl1.TabIndex = 23
        '
        'Tool선상피세포이상
        '
        Me.Tool선상피세포이상.CmbValue = ""
        Me.Tool선상피세포이상.ComboBoxEbabled = False
        Me.Tool선상피세포이상.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool선상피세포이상.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool선상피세포이상.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool선상피세포이상.HeaderValue = "세포이상"
        ItemsCollection5.Data = Nothing
        ItemsCollection5.ItemName = "일반"
        ItemsCollection5.Score = 0
        ItemsCollection5.Text = "1. 일반"
        ItemsCollection5.Value = "1"
        ItemsCollection6.Data = Nothing
        ItemsCollection6.ItemName = "종양성"
        ItemsCollection6.Score = 0
        ItemsCollection6.Text = "2. 종양성"
        ItemsCollection6.Value = "2"
        Me.Tool선상피세포이상.Items.Add(ItemsCollection5)
        Me.Tool선상피세포이상.Items.Add(ItemsCollection6)
        Me.Tool선상피세포이상.Location = New System.Drawing.Point(94, 96)
        Me.Tool선상피세포이상.LookAndFeel.SkinName = "WXI"
        Me.Tool선상피세포이상.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool선상피세포이상.Name = "Tool선상피세포이상"
        Me.Tool선상피세포이상.Size = New System.Drawing.Size(510, 32)
        Me.Tool선상피세포이상.TabIndex = 24
        Me.Tool선상피세포이상.TabStop = False
        Me.Tool선상피세포이상.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool선상피
        '
        Me.Tool선상피.CmbValue = ""
        Me.Tool선상피.ComboBoxEbabled = False
        Me.Tool선상피.CustomSize = New System.Drawing.Size(350, 30)
        Me.Tool선상피.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool선상피.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool선상피.HeaderValue = "선상피"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "비정형 선상피세포"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "1. 비정형 선상피세포"
        ItemsCollection7.Value = "1"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "상피내 선암종"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "2. 상피내 선암종"
        ItemsCollection8.Value = "2"
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "침윤성 선암종"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "3. 침윤성 선암종"
        ItemsCollection9.Value = "3"
        Me.Tool선상피.Items.Add(ItemsCollection7)
        Me.Tool선상피.Items.Add(ItemsCollection8)
        Me.Tool선상피.Items.Add(ItemsCollection9)
        Me.Tool선상피.Location = New System.Drawing.Point(94, 64)
        Me.Tool선상피.LookAndFeel.SkinName = "WXI"
        Me.Tool선상피.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool선상피.Name = "Tool선상피"
        Me.Tool선상피.Size = New System.Drawing.Size(510, 32)
        Me.Tool선상피.TabIndex = 23
        Me.Tool선상피.TabStop = False
        Me.Tool선상피.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool편평상피세포이상
        '
        Me.Tool편평상피세포이상.CmbValue = ""
        Me.Tool편평상피세포이상.ComboBoxEbabled = False
        Me.Tool편평상피세포이상.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool편평상피세포이상.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool편평상피세포이상.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool편평상피세포이상.HeaderValue = "세포이상"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "일반"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "1. 일반"
        ItemsCollection10.Value = "1"
        ItemsCollection11.Data = Nothing
        ItemsCollection11.ItemName = "고위험"
        ItemsCollection11.Score = 0
        ItemsCollection11.Text = "2. 고위험"
        ItemsCollection11.Value = "2"
        Me.Tool편평상피세포이상.Items.Add(ItemsCollection10)
        Me.Tool편평상피세포이상.Items.Add(ItemsCollection11)
        Me.Tool편평상피세포이상.Location = New System.Drawing.Point(94, 32)
        Me.Tool편평상피세포이상.LookAndFeel.SkinName = "WXI"
        Me.Tool편평상피세포이상.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool편평상피세포이상.Name = "Tool편평상피세포이상"
        Me.Tool편평상피세포이상.Size = New System.Drawing.Size(510, 32)
        Me.Tool편평상피세포이상.TabIndex = 22
        Me.Tool편평상피세포이상.TabStop = False
        Me.Tool편평상피세포이상.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool편평상피
        '
        Me.Tool편평상피.CmbValue = ""
        Me.Tool편평상피.ComboBoxEbabled = False
        Me.Tool편평상피.CustomSize = New System.Drawing.Size(350, 30)
        Me.Tool편평상피.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool편평상피.HeaderSize = New System.Drawing.Size(150, 36)
        Me.Tool편평상피.HeaderValue = "편평상피"
        ItemsCollection12.Data = Nothing
        ItemsCollection12.ItemName = "비정형 편평상피세포"
        ItemsCollection12.Score = 0
        ItemsCollection12.Text = "1. 비정형 편평상피세포"
        ItemsCollection12.Value = "1"
        ItemsCollection13.Data = Nothing
        ItemsCollection13.ItemName = "저등급 편평상피내 병변"
        ItemsCollection13.Score = 0
        ItemsCollection13.Text = "2. 저등급 편평상피내 병변"
        ItemsCollection13.Value = "2"
        ItemsCollection14.Data = Nothing
        ItemsCollection14.ItemName = "고등급 편평상피내 병변"
        ItemsCollection14.Score = 0
        ItemsCollection14.Text = "3. 고등급 편평상피내 병변"
        ItemsCollection14.Value = "3"
        ItemsCollection15.Data = Nothing
        ItemsCollection15.ItemName = "침윤성 편평세포암종"
        ItemsCollection15.Score = 0
        ItemsCollection15.Text = "4. 침윤성 편평세포암종"
        ItemsCollection15.Value = "4"
        Me.Tool편평상피.Items.Add(ItemsCollection12)
        Me.Tool편평상피.Items.Add(ItemsCollection13)
        Me.Tool편평상피.Items.Add(ItemsCollection14)
        Me.Tool편평상피.Items.Add(ItemsCollection15)
        Me.Tool편평상피.Location = New System.Drawing.Point(94, 0)
        Me.Tool편평상피.LookAndFeel.SkinName = "WXI"
        Me.Tool편평상피.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Tool편평상피.Name = "Tool편평상피"
        Me.Tool편평상피.Size = New System.Drawing.Size(510, 32)
        Me.Tool편평상피.TabIndex = 21
        Me.Tool편평상피.TabStop = False
        Me.Tool편평상피.UnderlineColor = System.Drawing.Color.Transparent
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lbTop)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(94, 129)
        Me.PanelControl2.TabIndex = 20
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.Appearance.Options.UseTextOptions = True
        Me.lbTop.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(90, 125)
        Me.lbTop.TabIndex = 1
        Me.lbTop.Text = "상피세포" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    이상"
        '
        'Tool추가소견
        '
        Me.Tool추가소견.AllEnabled = True
        Me.Tool추가소견.AllVisible = True
        Me.Tool추가소견.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool추가소견.Appearance.Options.UseBackColor = True
        Me.Tool추가소견.CmbEnabled1 = True
        Me.Tool추가소견.CmbEnabled2 = True
        Me.Tool추가소견.CmbEnabled3 = True
        Me.Tool추가소견.CmbEnabled4 = True
        Me.Tool추가소견.CmbEnabled5 = True
        Me.Tool추가소견.CmbEnabled6 = True
        Me.Tool추가소견.CmbEnabled7 = True
        Me.Tool추가소견.CmbEnableds = True
        Me.Tool추가소견.CmbValue1 = ""
        Me.Tool추가소견.CmbValue2 = ""
        Me.Tool추가소견.CmbValue3 = ""
        Me.Tool추가소견.CmbValue4 = ""
        Me.Tool추가소견.CmbValue5 = ""
        Me.Tool추가소견.CmbValue6 = ""
        Me.Tool추가소견.CmbValue7 = ""
        Me.Tool추가소견.CmbVisible1 = True
        Me.Tool추가소견.CmbVisible2 = False
        Me.Tool추가소견.CmbVisible3 = False
        Me.Tool추가소견.CmbVisible4 = False
        Me.Tool추가소견.CmbVisible5 = False
        Me.Tool추가소견.CmbVisible6 = False
        Me.Tool추가소견.CmbVisible7 = False
        Me.Tool추가소견.CustomSize = New System.Drawing.Size(180, 30)
        Me.Tool추가소견.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool추가소견.HeaderVaule = "추가소견"
        Me.Tool추가소견.HeaderVisible = True
        ItemsCollection16.Data = Nothing
        ItemsCollection16.ItemName = "반응성 세포변화"
        ItemsCollection16.Score = 0
        ItemsCollection16.Text = "1. 반응성 세포변화"
        ItemsCollection16.Value = "1"
        ItemsCollection17.Data = Nothing
        ItemsCollection17.ItemName = "트리코모나스"
        ItemsCollection17.Score = 0
        ItemsCollection17.Text = "2. 트리코모나스"
        ItemsCollection17.Value = "2"
        ItemsCollection18.Data = Nothing
        ItemsCollection18.ItemName = "캔디다"
        ItemsCollection18.Score = 0
        ItemsCollection18.Text = "3. 캔디다"
        ItemsCollection18.Value = "3"
        ItemsCollection19.Data = Nothing
        ItemsCollection19.ItemName = "방선균"
        ItemsCollection19.Score = 0
        ItemsCollection19.Text = "4. 방선균"
        ItemsCollection19.Value = "4"
        ItemsCollection20.Data = Nothing
        ItemsCollection20.ItemName = "헤르페스 바이러스"
        ItemsCollection20.Score = 0
        ItemsCollection20.Text = "5. 헤르페스 바이러스"
        ItemsCollection20.Value = "5"
        ItemsCollection21.Data = Nothing
        ItemsCollection21.ItemName = "질세균 분포 변화"
        ItemsCollection21.Score = 0
        ItemsCollection21.Text = "6. 질세균 분포 변화"
        ItemsCollection21.Value = "6"
        ItemsCollection22.Data = Nothing
        ItemsCollection22.ItemName = "직접기입"
        ItemsCollection22.Score = 0
        ItemsCollection22.Text = "7. 직접기입"
        ItemsCollection22.Value = "7"
        Me.Tool추가소견.Items1.Add(ItemsCollection16)
        Me.Tool추가소견.Items1.Add(ItemsCollection17)
        Me.Tool추가소견.Items1.Add(ItemsCollection18)
        Me.Tool추가소견.Items1.Add(ItemsCollection19)
        Me.Tool추가소견.Items1.Add(ItemsCollection20)
        Me.Tool추가소견.Items1.Add(ItemsCollection21)
        Me.Tool추가소견.Items1.Add(ItemsCollection22)
        Me.Tool추가소견.LbLineVisible = False
        Me.Tool추가소견.LbText1 = "체중감소("
        Me.Tool추가소견.LbText2 = ")Kg"
        Me.Tool추가소견.LbTextEnabled = True
        Me.Tool추가소견.LbTextVisible = False
        Me.Tool추가소견.LbUnitEnabled = True
        Me.Tool추가소견.LbUnitVisible = False
        Me.Tool추가소견.LbValue = "text"
        Me.Tool추가소견.Location = New System.Drawing.Point(0, 224)
        Me.Tool추가소견.Mask1 = Nothing
        Me.Tool추가소견.Mask2 = Nothing
        Me.Tool추가소견.Name = "Tool추가소견"
        Me.Tool추가소견.Size = New System.Drawing.Size(604, 60)
        Me.Tool추가소견.TabIndex = 24
        Me.Tool추가소견.TextEnabled = False
        Me.Tool추가소견.TextUint = ""
        Me.Tool추가소견.TextunitEnabled = True
        Me.Tool추가소견.TextUnitOptions = False
        Me.Tool추가소견.TextUnitVisible = False
        Me.Tool추가소견.TextValueOptions = True
        Me.Tool추가소견.TextVisible = True
        Me.Tool추가소견.UnderlineColor = System.Drawing.Color.Silver
        '
        'Tool유형별진단
        '
        Me.Tool유형별진단.AllEnabled = True
        Me.Tool유형별진단.AllVisible = True
        Me.Tool유형별진단.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Tool유형별진단.Appearance.Options.UseBackColor = True
        Me.Tool유형별진단.CmbEnabled1 = True
        Me.Tool유형별진단.CmbEnabled2 = True
        Me.Tool유형별진단.CmbEnabled3 = True
        Me.Tool유형별진단.CmbEnabled4 = True
        Me.Tool유형별진단.CmbEnabled5 = True
        Me.Tool유형별진단.CmbEnabled6 = True
        Me.Tool유형별진단.CmbEnabled7 = True
        Me.Tool유형별진단.CmbEnableds = True
        Me.Tool유형별진단.CmbValue1 = ""
        Me.Tool유형별진단.CmbValue2 = ""
        Me.Tool유형별진단.CmbValue3 = ""
        Me.Tool유형별진단.CmbValue4 = ""
        Me.Tool유형별진단.CmbValue5 = ""
        Me.Tool유형별진단.CmbValue6 = ""
        Me.Tool유형별진단.CmbValue7 = ""
        Me.Tool유형별진단.CmbVisible1 = True
        Me.Tool유형별진단.CmbVisible2 = False
        Me.Tool유형별진단.CmbVisible3 = False
        Me.Tool유형별진단.CmbVisible4 = False
        Me.Tool유형별진단.CmbVisible5 = False
        Me.Tool유형별진단.CmbVisible6 = False
        Me.Tool유형별진단.CmbVisible7 = False
        Me.Tool유형별진단.CustomSize = New System.Drawing.Size(150, 30)
        Me.Tool유형별진단.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tool유형별진단.HeaderVaule = "유형별 진단"
        Me.Tool유형별진단.HeaderVisible = True
        ItemsCollection23.Data = Nothing
        ItemsCollection23.ItemName = "음성"
        ItemsCollection23.Score = 0
        ItemsCollection23.Text = "1. 음성"
        ItemsCollection23.Value = "1"
        ItemsCollection24.Data = Nothing
        ItemsCollection24.ItemName = "상피세포 이상"
        ItemsCollection24.Score = 0
        ItemsCollection24.Text = "2. 상피세포 이상"
        ItemsCollection24.Value = "2"
        ItemsCollection25.Data = Nothing
        ItemsCollection25.ItemName = "기타(자궁내막세포출현 등)"
        ItemsCollection25.Score = 0
        ItemsCollection25.Text = "3. 기타(자궁내막세포출현 등)"
        ItemsCollection25.Value = "3"
        Me.Tool유형별진단.Items1.Add(ItemsCollection23)
        Me.Tool유형별진단.Items1.Add(ItemsCollection24)
        Me.Tool유형별진단.Items1.Add(ItemsCollection25)
        Me.Tool유형별진단.LbLineVisible = False
        Me.Tool유형별진단.LbText1 = "체중감소("
        Me.Tool유형별진단.LbText2 = ")Kg"
        Me.Tool유형별진단.LbTextEnabled = True
        Me.Tool유형별진단.LbTextVisible = False
        Me.Tool유형별진단.LbUnitEnabled = True
        Me.Tool유형별진단.LbUnitVisible = False
        Me.Tool유형별진단.LbValue = "text"
        Me.Tool유형별진단.Location = New System.Drawing.Point(0, 35)
        Me.Tool유형별진단.Mask1 = Nothing
        Me.Tool유형별진단.Mask2 = Nothing
        Me.Tool유형별진단.Name = "Tool유형별진단"
        Me.Tool유형별진단.Size = New System.Drawing.Size(604, 60)
        Me.Tool유형별진단.TabIndex = 16
        Me.Tool유형별진단.TextEnabled = False
        Me.Tool유형별진단.TextUint = ""
        Me.Tool유형별진단.TextunitEnabled = True
        Me.Tool유형별진단.TextUnitOptions = False
        Me.Tool유형별진단.TextUnitVisible = False
        Me.Tool유형별진단.TextValueOptions = False
        Me.Tool유형별진단.TextVisible = True
        Me.Tool유형별진단.UnderlineColor = System.Drawing.Color.Silver
        '
        'CancerWombTool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Tool추가소견)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Tool유형별진단)
        Me.Controls.Add(Me.StackPanel1)
        Me.Name = "CancerWombTool"
        Me.Size = New System.Drawing.Size(604, 285)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tool검체상태 As ToolComboBox
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool자궁경부선상피세포 As ToolComboBox
    Friend WithEvents Tool유형별진단 As CancerTools
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool선상피세포이상 As ToolComboBox
    Friend WithEvents Tool선상피 As ToolComboBox
    Friend WithEvents Tool편평상피세포이상 As ToolComboBox
    Friend WithEvents Tool편평상피 As ToolComboBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tool추가소견 As CancerTools
End Class
