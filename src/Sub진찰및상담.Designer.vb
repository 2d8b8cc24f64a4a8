<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub진찰및상담
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 정리를 재정의합니다.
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
        Me.grp진찰및상담 = New DevExpress.XtraEditors.GroupControl()
        Me.grp검진정보 = New DevExpress.XtraEditors.GroupControl()
        Me.결과활용동의일자 = New tallaLia.Toolcheckup()
        Me.결과활용동의여부 = New tallaLia.Toolcheckup()
        Me.검진정보결과통보일자 = New tallaLia.Toolcheckup()
        Me.검진정보결과통보방법 = New tallaLia.Toolcheckup()
        Me.검진정보판정일자 = New tallaLia.Toolcheckup()
        Me.검진정보장애인편의관리 = New tallaLia.Toolcheckup()
        Me.검진정보검진장소 = New tallaLia.Toolcheckup()
        Me.검진정보판정의사 = New tallaLia.Toolcheckup()
        Me.검진정보문진의사 = New tallaLia.Toolcheckup()
        Me.검진정보검진일자 = New tallaLia.Toolcheckup()
        Me.grp생활습관 = New DevExpress.XtraEditors.GroupControl()
        Me.생활습관근력운동필요 = New tallaLia.Toolcheckup()
        Me.생활습관신체활동필요 = New tallaLia.Toolcheckup()
        Me.생활습관절주필요 = New tallaLia.Toolcheckup()
        Me.생활습관금연필요 = New tallaLia.Toolcheckup()
        Me.grp과거병력 = New DevExpress.XtraEditors.GroupControl()
        Me.과거병력약물치료여부 = New tallaLia.Toolcheckup()
        Me.과거병력진단여부 = New tallaLia.Toolcheckup()
        CType(Me.grp진찰및상담, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp진찰및상담.SuspendLayout()
        CType(Me.grp검진정보, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp검진정보.SuspendLayout()
        CType(Me.grp생활습관, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp생활습관.SuspendLayout()
        CType(Me.grp과거병력, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp과거병력.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp진찰및상담
        '
        Me.grp진찰및상담.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp진찰및상담.Appearance.Options.UseBackColor = True
        Me.grp진찰및상담.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp진찰및상담.AppearanceCaption.Options.UseFont = True
        Me.grp진찰및상담.Controls.Add(Me.grp검진정보)
        Me.grp진찰및상담.Controls.Add(Me.grp생활습관)
        Me.grp진찰및상담.Controls.Add(Me.grp과거병력)
        Me.grp진찰및상담.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp진찰및상담.Location = New System.Drawing.Point(0, 0)
        Me.grp진찰및상담.Name = "grp진찰및상담"
        Me.grp진찰및상담.Size = New System.Drawing.Size(655, 423)
        Me.grp진찰및상담.TabIndex = 0
        Me.grp진찰및상담.Text = "진찰 및 상담"
        '
        'grp검진정보
        '
        Me.grp검진정보.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp검진정보.Appearance.Options.UseBackColor = True
        Me.grp검진정보.Appearance.Options.UseFont = True
        Me.grp검진정보.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp검진정보.AppearanceCaption.Options.UseFont = True
        Me.grp검진정보.Controls.Add(Me.결과활용동의일자)
        Me.grp검진정보.Controls.Add(Me.결과활용동의여부)
        Me.grp검진정보.Controls.Add(Me.검진정보결과통보일자)
        Me.grp검진정보.Controls.Add(Me.검진정보결과통보방법)
        Me.grp검진정보.Controls.Add(Me.검진정보판정일자)
        Me.grp검진정보.Controls.Add(Me.검진정보장애인편의관리)
        Me.grp검진정보.Controls.Add(Me.검진정보검진장소)
        Me.grp검진정보.Controls.Add(Me.검진정보판정의사)
        Me.grp검진정보.Controls.Add(Me.검진정보문진의사)
        Me.grp검진정보.Controls.Add(Me.검진정보검진일자)
        Me.grp검진정보.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp검진정보.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.grp검진정보.Location = New System.Drawing.Point(2, 197)
        Me.grp검진정보.Name = "grp검진정보"
        Me.grp검진정보.Size = New System.Drawing.Size(651, 221)
        Me.grp검진정보.TabIndex = 9
        Me.grp검진정보.Text = "검진정보"
        '
        '결과활용동의일자
        '
        Me.결과활용동의일자.AllEnabled = True
        Me.결과활용동의일자.AllowDecimal = False
        Me.결과활용동의일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.결과활용동의일자.Appearance.Options.UseBackColor = True
        Me.결과활용동의일자.CheckEnabled = True
        Me.결과활용동의일자.ChkValueText = "CheckEdit1"
        Me.결과활용동의일자.ChkValueVisible = False
        Me.결과활용동의일자.CmbEnabled = True
        Me.결과활용동의일자.CmbNumerValue = ""
        Me.결과활용동의일자.CmbStopKey = True
        Me.결과활용동의일자.CmbValue = ""
        Me.결과활용동의일자.CmbValue1Visible = False
        Me.결과활용동의일자.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.결과활용동의일자.FistLbText = "결과활용동의 일자"
        Me.결과활용동의일자.LbFontColor = System.Drawing.Color.Black
        Me.결과활용동의일자.LbNameVisible = True
        Me.결과활용동의일자.LbSize = New System.Drawing.Size(146, 26)
        Me.결과활용동의일자.LbunitText = "값2"
        Me.결과활용동의일자.LbUnitVisible = False
        Me.결과활용동의일자.Location = New System.Drawing.Point(324, 117)
        Me.결과활용동의일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.결과활용동의일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.결과활용동의일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.결과활용동의일자.MappingTextTag1 = Nothing
        Me.결과활용동의일자.MappingTextTag2 = Nothing
        Me.결과활용동의일자.Mask1 = Nothing
        Me.결과활용동의일자.Mask2 = Nothing
        Me.결과활용동의일자.MaxLength = 5
        Me.결과활용동의일자.Name = "결과활용동의일자"
        Me.결과활용동의일자.Size = New System.Drawing.Size(312, 34)
        Me.결과활용동의일자.TabIndex = 19
        Me.결과활용동의일자.TextStopKey1 = False
        Me.결과활용동의일자.TextStopKey2 = False
        Me.결과활용동의일자.TxtEnabled1 = True
        Me.결과활용동의일자.TxtEnabled2 = True
        Me.결과활용동의일자.TxtValue1ReadOnly = False
        Me.결과활용동의일자.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.결과활용동의일자.TxtValue1Visible = False
        Me.결과활용동의일자.TxtValue2ReadOnly = False
        Me.결과활용동의일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.결과활용동의일자.TxtValue2Visible = False
        Me.결과활용동의일자.YmdEnabled = True
        Me.결과활용동의일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.결과활용동의일자.YmdStopKey = True
        Me.결과활용동의일자.YmdValue = ""
        '
        '결과활용동의여부
        '
        Me.결과활용동의여부.AllEnabled = True
        Me.결과활용동의여부.AllowDecimal = False
        Me.결과활용동의여부.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.결과활용동의여부.Appearance.Options.UseBackColor = True
        Me.결과활용동의여부.CheckEnabled = True
        Me.결과활용동의여부.ChkValueText = "동의"
        Me.결과활용동의여부.CmbEnabled = True
        Me.결과활용동의여부.CmbNumerValue = ""
        Me.결과활용동의여부.CmbStopKey = False
        Me.결과활용동의여부.CmbValue = ""
        Me.결과활용동의여부.CmbValue1Visible = False
        Me.결과활용동의여부.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.결과활용동의여부.FistLbText = "결과활용동의 여부"
        Me.결과활용동의여부.LbFontColor = System.Drawing.Color.Black
        Me.결과활용동의여부.LbNameVisible = True
        Me.결과활용동의여부.LbSize = New System.Drawing.Size(146, 26)
        Me.결과활용동의여부.LbunitText = "값2"
        Me.결과활용동의여부.LbUnitVisible = False
        Me.결과활용동의여부.Location = New System.Drawing.Point(324, 85)
        Me.결과활용동의여부.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.결과활용동의여부.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.결과활용동의여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.결과활용동의여부.MappingTextTag1 = Nothing
        Me.결과활용동의여부.MappingTextTag2 = Nothing
        Me.결과활용동의여부.Mask1 = Nothing
        Me.결과활용동의여부.Mask2 = Nothing
        Me.결과활용동의여부.MaxLength = 5
        Me.결과활용동의여부.Name = "결과활용동의여부"
        Me.결과활용동의여부.Size = New System.Drawing.Size(320, 34)
        Me.결과활용동의여부.TabIndex = 18
        Me.결과활용동의여부.TextStopKey1 = False
        Me.결과활용동의여부.TextStopKey2 = False
        Me.결과활용동의여부.TxtEnabled1 = True
        Me.결과활용동의여부.TxtEnabled2 = True
        Me.결과활용동의여부.TxtValue1ReadOnly = False
        Me.결과활용동의여부.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.결과활용동의여부.TxtValue1Visible = False
        Me.결과활용동의여부.TxtValue2ReadOnly = False
        Me.결과활용동의여부.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.결과활용동의여부.TxtValue2Visible = False
        Me.결과활용동의여부.YmdEnabled = True
        Me.결과활용동의여부.YmdSize = New System.Drawing.Size(100, 26)
        Me.결과활용동의여부.YmdStopKey = False
        Me.결과활용동의여부.YmdValue = ""
        Me.결과활용동의여부.YmdVisible = False
        '
        '검진정보결과통보일자
        '
        Me.검진정보결과통보일자.AllEnabled = True
        Me.검진정보결과통보일자.AllowDecimal = False
        Me.검진정보결과통보일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보결과통보일자.Appearance.Options.UseBackColor = True
        Me.검진정보결과통보일자.CheckEnabled = True
        Me.검진정보결과통보일자.ChkValueText = "CheckEdit1"
        Me.검진정보결과통보일자.ChkValueVisible = False
        Me.검진정보결과통보일자.CmbEnabled = True
        Me.검진정보결과통보일자.CmbNumerValue = ""
        Me.검진정보결과통보일자.CmbStopKey = False
        Me.검진정보결과통보일자.CmbValue = ""
        Me.검진정보결과통보일자.CmbValue1Visible = False
        Me.검진정보결과통보일자.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보결과통보일자.FistLbText = "결과통보일자"
        Me.검진정보결과통보일자.LbFontColor = System.Drawing.Color.Black
        Me.검진정보결과통보일자.LbNameVisible = True
        Me.검진정보결과통보일자.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보결과통보일자.LbunitText = "값2"
        Me.검진정보결과통보일자.LbUnitVisible = False
        Me.검진정보결과통보일자.Location = New System.Drawing.Point(324, 53)
        Me.검진정보결과통보일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보결과통보일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보결과통보일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보결과통보일자.MappingTextTag1 = Nothing
        Me.검진정보결과통보일자.MappingTextTag2 = Nothing
        Me.검진정보결과통보일자.Mask1 = Nothing
        Me.검진정보결과통보일자.Mask2 = Nothing
        Me.검진정보결과통보일자.MaxLength = 5
        Me.검진정보결과통보일자.Name = "검진정보결과통보일자"
        Me.검진정보결과통보일자.Size = New System.Drawing.Size(312, 34)
        Me.검진정보결과통보일자.TabIndex = 17
        Me.검진정보결과통보일자.TextStopKey1 = False
        Me.검진정보결과통보일자.TextStopKey2 = False
        Me.검진정보결과통보일자.TxtEnabled1 = True
        Me.검진정보결과통보일자.TxtEnabled2 = True
        Me.검진정보결과통보일자.TxtValue1ReadOnly = False
        Me.검진정보결과통보일자.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.검진정보결과통보일자.TxtValue1Visible = False
        Me.검진정보결과통보일자.TxtValue2ReadOnly = False
        Me.검진정보결과통보일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보결과통보일자.TxtValue2Visible = False
        Me.검진정보결과통보일자.YmdEnabled = True
        Me.검진정보결과통보일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보결과통보일자.YmdStopKey = True
        Me.검진정보결과통보일자.YmdValue = ""
        '
        '검진정보결과통보방법
        '
        Me.검진정보결과통보방법.AllEnabled = True
        Me.검진정보결과통보방법.AllowDecimal = False
        Me.검진정보결과통보방법.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보결과통보방법.Appearance.Options.UseBackColor = True
        Me.검진정보결과통보방법.CheckEnabled = True
        Me.검진정보결과통보방법.ChkValueText = "체크박스"
        Me.검진정보결과통보방법.ChkValueVisible = False
        Me.검진정보결과통보방법.CmbEnabled = True
        Me.검진정보결과통보방법.CmbNumerValue = ""
        Me.검진정보결과통보방법.CmbStopKey = False
        Me.검진정보결과통보방법.CmbValue = ""
        Me.검진정보결과통보방법.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보결과통보방법.FistLbText = "결과통보 방법"
        Me.검진정보결과통보방법.LbFontColor = System.Drawing.Color.Black
        Me.검진정보결과통보방법.LbNameVisible = True
        Me.검진정보결과통보방법.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보결과통보방법.LbunitText = "값2"
        Me.검진정보결과통보방법.LbUnitVisible = False
        Me.검진정보결과통보방법.Location = New System.Drawing.Point(324, 21)
        Me.검진정보결과통보방법.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보결과통보방법.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보결과통보방법.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보결과통보방법.MappingTextTag1 = Nothing
        Me.검진정보결과통보방법.MappingTextTag2 = Nothing
        Me.검진정보결과통보방법.Mask1 = Nothing
        Me.검진정보결과통보방법.Mask2 = Nothing
        Me.검진정보결과통보방법.MaxLength = 5
        Me.검진정보결과통보방법.Name = "검진정보결과통보방법"
        Me.검진정보결과통보방법.Size = New System.Drawing.Size(320, 34)
        Me.검진정보결과통보방법.TabIndex = 16
        Me.검진정보결과통보방법.TextStopKey1 = False
        Me.검진정보결과통보방법.TextStopKey2 = False
        Me.검진정보결과통보방법.TxtEnabled1 = True
        Me.검진정보결과통보방법.TxtEnabled2 = True
        Me.검진정보결과통보방법.TxtValue1ReadOnly = False
        Me.검진정보결과통보방법.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.검진정보결과통보방법.TxtValue1Visible = False
        Me.검진정보결과통보방법.TxtValue2ReadOnly = False
        Me.검진정보결과통보방법.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보결과통보방법.TxtValue2Visible = False
        Me.검진정보결과통보방법.YmdEnabled = True
        Me.검진정보결과통보방법.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보결과통보방법.YmdStopKey = False
        Me.검진정보결과통보방법.YmdValue = ""
        Me.검진정보결과통보방법.YmdVisible = False
        '
        '검진정보판정일자
        '
        Me.검진정보판정일자.AllEnabled = True
        Me.검진정보판정일자.AllowDecimal = False
        Me.검진정보판정일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보판정일자.Appearance.Options.UseBackColor = True
        Me.검진정보판정일자.CheckEnabled = True
        Me.검진정보판정일자.ChkValueText = "CheckEdit1"
        Me.검진정보판정일자.ChkValueVisible = False
        Me.검진정보판정일자.CmbEnabled = True
        Me.검진정보판정일자.CmbNumerValue = ""
        Me.검진정보판정일자.CmbStopKey = False
        Me.검진정보판정일자.CmbValue = ""
        Me.검진정보판정일자.CmbValue1Visible = False
        Me.검진정보판정일자.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보판정일자.FistLbText = "판정일자"
        Me.검진정보판정일자.LbFontColor = System.Drawing.Color.Black
        Me.검진정보판정일자.LbNameVisible = True
        Me.검진정보판정일자.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보판정일자.LbunitText = "값2"
        Me.검진정보판정일자.LbUnitVisible = False
        Me.검진정보판정일자.Location = New System.Drawing.Point(5, 53)
        Me.검진정보판정일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보판정일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보판정일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보판정일자.MappingTextTag1 = Nothing
        Me.검진정보판정일자.MappingTextTag2 = Nothing
        Me.검진정보판정일자.Mask1 = Nothing
        Me.검진정보판정일자.Mask2 = Nothing
        Me.검진정보판정일자.MaxLength = 5
        Me.검진정보판정일자.Name = "검진정보판정일자"
        Me.검진정보판정일자.Size = New System.Drawing.Size(325, 34)
        Me.검진정보판정일자.TabIndex = 11
        Me.검진정보판정일자.TextStopKey1 = False
        Me.검진정보판정일자.TextStopKey2 = False
        Me.검진정보판정일자.TxtEnabled1 = True
        Me.검진정보판정일자.TxtEnabled2 = True
        Me.검진정보판정일자.TxtValue1ReadOnly = False
        Me.검진정보판정일자.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보판정일자.TxtValue1Visible = False
        Me.검진정보판정일자.TxtValue2ReadOnly = False
        Me.검진정보판정일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보판정일자.TxtValue2Visible = False
        Me.검진정보판정일자.YmdEnabled = True
        Me.검진정보판정일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보판정일자.YmdStopKey = False
        Me.검진정보판정일자.YmdValue = ""
        '
        '검진정보장애인편의관리
        '
        Me.검진정보장애인편의관리.AllEnabled = True
        Me.검진정보장애인편의관리.AllowDecimal = False
        Me.검진정보장애인편의관리.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보장애인편의관리.Appearance.Options.UseBackColor = True
        Me.검진정보장애인편의관리.CheckEnabled = True
        Me.검진정보장애인편의관리.ChkValueText = "해당"
        Me.검진정보장애인편의관리.ChkValueVisible = False
        Me.검진정보장애인편의관리.CmbEnabled = True
        Me.검진정보장애인편의관리.CmbNumerValue = ""
        Me.검진정보장애인편의관리.CmbStopKey = True
        Me.검진정보장애인편의관리.CmbValue = ""
        Me.검진정보장애인편의관리.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보장애인편의관리.FistLbText = "장애인편의관리"
        Me.검진정보장애인편의관리.LbFontColor = System.Drawing.Color.Black
        Me.검진정보장애인편의관리.LbNameVisible = True
        Me.검진정보장애인편의관리.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보장애인편의관리.LbunitText = "값2"
        Me.검진정보장애인편의관리.LbUnitVisible = False
        Me.검진정보장애인편의관리.Location = New System.Drawing.Point(5, 178)
        Me.검진정보장애인편의관리.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보장애인편의관리.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보장애인편의관리.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보장애인편의관리.MappingTextTag1 = Nothing
        Me.검진정보장애인편의관리.MappingTextTag2 = Nothing
        Me.검진정보장애인편의관리.Mask1 = Nothing
        Me.검진정보장애인편의관리.Mask2 = Nothing
        Me.검진정보장애인편의관리.MaxLength = 5
        Me.검진정보장애인편의관리.Name = "검진정보장애인편의관리"
        Me.검진정보장애인편의관리.Size = New System.Drawing.Size(312, 34)
        Me.검진정보장애인편의관리.TabIndex = 15
        Me.검진정보장애인편의관리.TextStopKey1 = False
        Me.검진정보장애인편의관리.TextStopKey2 = False
        Me.검진정보장애인편의관리.TxtEnabled1 = True
        Me.검진정보장애인편의관리.TxtEnabled2 = True
        Me.검진정보장애인편의관리.TxtValue1ReadOnly = False
        Me.검진정보장애인편의관리.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.검진정보장애인편의관리.TxtValue1Visible = False
        Me.검진정보장애인편의관리.TxtValue2ReadOnly = False
        Me.검진정보장애인편의관리.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보장애인편의관리.TxtValue2Visible = False
        Me.검진정보장애인편의관리.YmdEnabled = True
        Me.검진정보장애인편의관리.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보장애인편의관리.YmdStopKey = False
        Me.검진정보장애인편의관리.YmdValue = ""
        Me.검진정보장애인편의관리.YmdVisible = False
        '
        '검진정보검진장소
        '
        Me.검진정보검진장소.AllEnabled = True
        Me.검진정보검진장소.AllowDecimal = False
        Me.검진정보검진장소.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보검진장소.Appearance.Options.UseBackColor = True
        Me.검진정보검진장소.CheckEnabled = True
        Me.검진정보검진장소.ChkValueText = "CheckEdit1"
        Me.검진정보검진장소.ChkValueVisible = False
        Me.검진정보검진장소.CmbEnabled = True
        Me.검진정보검진장소.CmbNumerValue = ""
        Me.검진정보검진장소.CmbStopKey = False
        Me.검진정보검진장소.CmbValue = ""
        Me.검진정보검진장소.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보검진장소.FistLbText = "검진장소"
        Me.검진정보검진장소.LbFontColor = System.Drawing.Color.Black
        Me.검진정보검진장소.LbNameVisible = True
        Me.검진정보검진장소.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보검진장소.LbunitText = "값2"
        Me.검진정보검진장소.LbUnitVisible = False
        Me.검진정보검진장소.Location = New System.Drawing.Point(5, 85)
        Me.검진정보검진장소.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보검진장소.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보검진장소.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보검진장소.MappingTextTag1 = Nothing
        Me.검진정보검진장소.MappingTextTag2 = Nothing
        Me.검진정보검진장소.Mask1 = Nothing
        Me.검진정보검진장소.Mask2 = Nothing
        Me.검진정보검진장소.MaxLength = 5
        Me.검진정보검진장소.Name = "검진정보검진장소"
        Me.검진정보검진장소.Size = New System.Drawing.Size(325, 34)
        Me.검진정보검진장소.TabIndex = 12
        Me.검진정보검진장소.TextStopKey1 = False
        Me.검진정보검진장소.TextStopKey2 = False
        Me.검진정보검진장소.TxtEnabled1 = True
        Me.검진정보검진장소.TxtEnabled2 = True
        Me.검진정보검진장소.TxtValue1ReadOnly = False
        Me.검진정보검진장소.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.검진정보검진장소.TxtValue1Visible = False
        Me.검진정보검진장소.TxtValue2ReadOnly = False
        Me.검진정보검진장소.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보검진장소.TxtValue2Visible = False
        Me.검진정보검진장소.YmdEnabled = True
        Me.검진정보검진장소.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보검진장소.YmdStopKey = False
        Me.검진정보검진장소.YmdValue = ""
        Me.검진정보검진장소.YmdVisible = False
        '
        '검진정보판정의사
        '
        Me.검진정보판정의사.AllEnabled = True
        Me.검진정보판정의사.AllowDecimal = False
        Me.검진정보판정의사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보판정의사.Appearance.Options.UseBackColor = True
        Me.검진정보판정의사.CheckEnabled = True
        Me.검진정보판정의사.ChkValueText = "CheckEdit1"
        Me.검진정보판정의사.ChkValueVisible = False
        Me.검진정보판정의사.CmbEnabled = True
        Me.검진정보판정의사.CmbNumerValue = ""
        Me.검진정보판정의사.CmbStopKey = False
        Me.검진정보판정의사.CmbValue = ""
        Me.검진정보판정의사.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보판정의사.FistLbText = "판정의사"
        Me.검진정보판정의사.LbFontColor = System.Drawing.Color.Black
        Me.검진정보판정의사.LbNameVisible = True
        Me.검진정보판정의사.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보판정의사.LbunitText = "값2"
        Me.검진정보판정의사.LbUnitVisible = False
        Me.검진정보판정의사.Location = New System.Drawing.Point(5, 146)
        Me.검진정보판정의사.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보판정의사.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보판정의사.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보판정의사.MappingTextTag1 = Nothing
        Me.검진정보판정의사.MappingTextTag2 = Nothing
        Me.검진정보판정의사.Mask1 = Nothing
        Me.검진정보판정의사.Mask2 = Nothing
        Me.검진정보판정의사.MaxLength = 5
        Me.검진정보판정의사.Name = "검진정보판정의사"
        Me.검진정보판정의사.Size = New System.Drawing.Size(312, 34)
        Me.검진정보판정의사.TabIndex = 14
        Me.검진정보판정의사.TextStopKey1 = False
        Me.검진정보판정의사.TextStopKey2 = False
        Me.검진정보판정의사.TxtEnabled1 = True
        Me.검진정보판정의사.TxtEnabled2 = True
        Me.검진정보판정의사.TxtValue1ReadOnly = False
        Me.검진정보판정의사.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보판정의사.TxtValue1Visible = False
        Me.검진정보판정의사.TxtValue2ReadOnly = False
        Me.검진정보판정의사.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보판정의사.TxtValue2Visible = False
        Me.검진정보판정의사.YmdEnabled = True
        Me.검진정보판정의사.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보판정의사.YmdStopKey = False
        Me.검진정보판정의사.YmdValue = ""
        Me.검진정보판정의사.YmdVisible = False
        '
        '검진정보문진의사
        '
        Me.검진정보문진의사.AllEnabled = True
        Me.검진정보문진의사.AllowDecimal = False
        Me.검진정보문진의사.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보문진의사.Appearance.Options.UseBackColor = True
        Me.검진정보문진의사.CheckEnabled = True
        Me.검진정보문진의사.ChkValueText = "CheckEdit1"
        Me.검진정보문진의사.ChkValueVisible = False
        Me.검진정보문진의사.CmbEnabled = True
        Me.검진정보문진의사.CmbNumerValue = ""
        Me.검진정보문진의사.CmbStopKey = False
        Me.검진정보문진의사.CmbValue = ""
        Me.검진정보문진의사.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보문진의사.FistLbText = "문진의사"
        Me.검진정보문진의사.LbFontColor = System.Drawing.Color.Black
        Me.검진정보문진의사.LbNameVisible = True
        Me.검진정보문진의사.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보문진의사.LbunitText = "값2"
        Me.검진정보문진의사.LbUnitVisible = False
        Me.검진정보문진의사.Location = New System.Drawing.Point(5, 114)
        Me.검진정보문진의사.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보문진의사.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보문진의사.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보문진의사.MappingTextTag1 = Nothing
        Me.검진정보문진의사.MappingTextTag2 = Nothing
        Me.검진정보문진의사.Mask1 = Nothing
        Me.검진정보문진의사.Mask2 = Nothing
        Me.검진정보문진의사.MaxLength = 5
        Me.검진정보문진의사.Name = "검진정보문진의사"
        Me.검진정보문진의사.Size = New System.Drawing.Size(312, 34)
        Me.검진정보문진의사.TabIndex = 13
        Me.검진정보문진의사.TextStopKey1 = False
        Me.검진정보문진의사.TextStopKey2 = False
        Me.검진정보문진의사.TxtEnabled1 = True
        Me.검진정보문진의사.TxtEnabled2 = True
        Me.검진정보문진의사.TxtValue1ReadOnly = False
        Me.검진정보문진의사.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보문진의사.TxtValue1Visible = False
        Me.검진정보문진의사.TxtValue2ReadOnly = False
        Me.검진정보문진의사.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보문진의사.TxtValue2Visible = False
        Me.검진정보문진의사.YmdEnabled = True
        Me.검진정보문진의사.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보문진의사.YmdStopKey = False
        Me.검진정보문진의사.YmdValue = ""
        Me.검진정보문진의사.YmdVisible = False
        '
        '검진정보검진일자
        '
        Me.검진정보검진일자.AllEnabled = True
        Me.검진정보검진일자.AllowDecimal = False
        Me.검진정보검진일자.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.검진정보검진일자.Appearance.Options.UseBackColor = True
        Me.검진정보검진일자.CheckEnabled = True
        Me.검진정보검진일자.ChkValueText = "CheckEdit1"
        Me.검진정보검진일자.ChkValueVisible = False
        Me.검진정보검진일자.CmbEnabled = True
        Me.검진정보검진일자.CmbNumerValue = ""
        Me.검진정보검진일자.CmbStopKey = False
        Me.검진정보검진일자.CmbValue = ""
        Me.검진정보검진일자.CmbValue1Visible = False
        Me.검진정보검진일자.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.검진정보검진일자.FistLbText = "검진일자"
        Me.검진정보검진일자.LbFontColor = System.Drawing.Color.Black
        Me.검진정보검진일자.LbNameVisible = True
        Me.검진정보검진일자.LbSize = New System.Drawing.Size(146, 26)
        Me.검진정보검진일자.LbunitText = "값2"
        Me.검진정보검진일자.LbUnitVisible = False
        Me.검진정보검진일자.Location = New System.Drawing.Point(5, 21)
        Me.검진정보검진일자.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.검진정보검진일자.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.검진정보검진일자.LookAndFeel.UseDefaultLookAndFeel = False
        Me.검진정보검진일자.MappingTextTag1 = Nothing
        Me.검진정보검진일자.MappingTextTag2 = Nothing
        Me.검진정보검진일자.Mask1 = Nothing
        Me.검진정보검진일자.Mask2 = Nothing
        Me.검진정보검진일자.MaxLength = 5
        Me.검진정보검진일자.Name = "검진정보검진일자"
        Me.검진정보검진일자.Size = New System.Drawing.Size(325, 34)
        Me.검진정보검진일자.TabIndex = 10
        Me.검진정보검진일자.TextStopKey1 = False
        Me.검진정보검진일자.TextStopKey2 = False
        Me.검진정보검진일자.TxtEnabled1 = True
        Me.검진정보검진일자.TxtEnabled2 = True
        Me.검진정보검진일자.TxtValue1ReadOnly = False
        Me.검진정보검진일자.TxtValue1Size = New System.Drawing.Size(60, 28)
        Me.검진정보검진일자.TxtValue1Visible = False
        Me.검진정보검진일자.TxtValue2ReadOnly = False
        Me.검진정보검진일자.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.검진정보검진일자.TxtValue2Visible = False
        Me.검진정보검진일자.YmdEnabled = True
        Me.검진정보검진일자.YmdSize = New System.Drawing.Size(100, 26)
        Me.검진정보검진일자.YmdStopKey = False
        Me.검진정보검진일자.YmdValue = ""
        '
        'grp생활습관
        '
        Me.grp생활습관.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp생활습관.Appearance.Options.UseBackColor = True
        Me.grp생활습관.Appearance.Options.UseFont = True
        Me.grp생활습관.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp생활습관.AppearanceCaption.Options.UseFont = True
        Me.grp생활습관.Controls.Add(Me.생활습관근력운동필요)
        Me.grp생활습관.Controls.Add(Me.생활습관신체활동필요)
        Me.grp생활습관.Controls.Add(Me.생활습관절주필요)
        Me.grp생활습관.Controls.Add(Me.생활습관금연필요)
        Me.grp생활습관.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp생활습관.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.grp생활습관.Location = New System.Drawing.Point(2, 87)
        Me.grp생활습관.Name = "grp생활습관"
        Me.grp생활습관.Size = New System.Drawing.Size(651, 110)
        Me.grp생활습관.TabIndex = 4
        Me.grp생활습관.Text = "생활습관(비흡연, 비음주는 비해당으로 표기)"
        '
        '생활습관근력운동필요
        '
        Me.생활습관근력운동필요.AllEnabled = False
        Me.생활습관근력운동필요.AllowDecimal = False
        Me.생활습관근력운동필요.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관근력운동필요.Appearance.Options.UseBackColor = True
        Me.생활습관근력운동필요.CheckEnabled = False
        Me.생활습관근력운동필요.ChkValueText = "CheckEdit1"
        Me.생활습관근력운동필요.ChkValueVisible = False
        Me.생활습관근력운동필요.CmbEnabled = False
        Me.생활습관근력운동필요.CmbNumerValue = ""
        Me.생활습관근력운동필요.CmbStopKey = False
        Me.생활습관근력운동필요.CmbValue = ""
        Me.생활습관근력운동필요.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.생활습관근력운동필요.FistLbText = "근력운동필요"
        Me.생활습관근력운동필요.LbFontColor = System.Drawing.Color.Black
        Me.생활습관근력운동필요.LbNameVisible = True
        Me.생활습관근력운동필요.LbSize = New System.Drawing.Size(146, 26)
        Me.생활습관근력운동필요.LbunitText = "값2"
        Me.생활습관근력운동필요.LbUnitVisible = False
        Me.생활습관근력운동필요.Location = New System.Drawing.Point(332, 63)
        Me.생활습관근력운동필요.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관근력운동필요.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관근력운동필요.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관근력운동필요.MappingTextTag1 = Nothing
        Me.생활습관근력운동필요.MappingTextTag2 = Nothing
        Me.생활습관근력운동필요.Mask1 = Nothing
        Me.생활습관근력운동필요.Mask2 = Nothing
        Me.생활습관근력운동필요.MaxLength = 5
        Me.생활습관근력운동필요.Name = "생활습관근력운동필요"
        Me.생활습관근력운동필요.Size = New System.Drawing.Size(312, 34)
        Me.생활습관근력운동필요.TabIndex = 8
        Me.생활습관근력운동필요.TabStop = False
        Me.생활습관근력운동필요.TextStopKey1 = False
        Me.생활습관근력운동필요.TextStopKey2 = False
        Me.생활습관근력운동필요.TxtEnabled1 = False
        Me.생활습관근력운동필요.TxtEnabled2 = False
        Me.생활습관근력운동필요.TxtValue1ReadOnly = False
        Me.생활습관근력운동필요.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.생활습관근력운동필요.TxtValue1Visible = False
        Me.생활습관근력운동필요.TxtValue2ReadOnly = False
        Me.생활습관근력운동필요.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관근력운동필요.TxtValue2Visible = False
        Me.생활습관근력운동필요.YmdEnabled = False
        Me.생활습관근력운동필요.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관근력운동필요.YmdStopKey = False
        Me.생활습관근력운동필요.YmdValue = ""
        Me.생활습관근력운동필요.YmdVisible = False
        '
        '생활습관신체활동필요
        '
        Me.생활습관신체활동필요.AllEnabled = False
        Me.생활습관신체활동필요.AllowDecimal = False
        Me.생활습관신체활동필요.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관신체활동필요.Appearance.Options.UseBackColor = True
        Me.생활습관신체활동필요.CheckEnabled = False
        Me.생활습관신체활동필요.ChkValueText = "CheckEdit1"
        Me.생활습관신체활동필요.ChkValueVisible = False
        Me.생활습관신체활동필요.CmbEnabled = False
        Me.생활습관신체활동필요.CmbNumerValue = ""
        Me.생활습관신체활동필요.CmbStopKey = False
        Me.생활습관신체활동필요.CmbValue = ""
        Me.생활습관신체활동필요.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.생활습관신체활동필요.FistLbText = "신체활동필요"
        Me.생활습관신체활동필요.LbFontColor = System.Drawing.Color.Black
        Me.생활습관신체활동필요.LbNameVisible = True
        Me.생활습관신체활동필요.LbSize = New System.Drawing.Size(146, 26)
        Me.생활습관신체활동필요.LbunitText = "값2"
        Me.생활습관신체활동필요.LbUnitVisible = False
        Me.생활습관신체활동필요.Location = New System.Drawing.Point(5, 63)
        Me.생활습관신체활동필요.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관신체활동필요.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관신체활동필요.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관신체활동필요.MappingTextTag1 = Nothing
        Me.생활습관신체활동필요.MappingTextTag2 = Nothing
        Me.생활습관신체활동필요.Mask1 = Nothing
        Me.생활습관신체활동필요.Mask2 = Nothing
        Me.생활습관신체활동필요.MaxLength = 5
        Me.생활습관신체활동필요.Name = "생활습관신체활동필요"
        Me.생활습관신체활동필요.Size = New System.Drawing.Size(312, 34)
        Me.생활습관신체활동필요.TabIndex = 7
        Me.생활습관신체활동필요.TabStop = False
        Me.생활습관신체활동필요.TextStopKey1 = False
        Me.생활습관신체활동필요.TextStopKey2 = False
        Me.생활습관신체활동필요.TxtEnabled1 = False
        Me.생활습관신체활동필요.TxtEnabled2 = False
        Me.생활습관신체활동필요.TxtValue1ReadOnly = False
        Me.생활습관신체활동필요.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.생활습관신체활동필요.TxtValue1Visible = False
        Me.생활습관신체활동필요.TxtValue2ReadOnly = False
        Me.생활습관신체활동필요.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관신체활동필요.TxtValue2Visible = False
        Me.생활습관신체활동필요.YmdEnabled = False
        Me.생활습관신체활동필요.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관신체활동필요.YmdStopKey = False
        Me.생활습관신체활동필요.YmdValue = ""
        Me.생활습관신체활동필요.YmdVisible = False
        '
        '생활습관절주필요
        '
        Me.생활습관절주필요.AllEnabled = False
        Me.생활습관절주필요.AllowDecimal = False
        Me.생활습관절주필요.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관절주필요.Appearance.Options.UseBackColor = True
        Me.생활습관절주필요.CheckEnabled = False
        Me.생활습관절주필요.ChkValueText = "CheckEdit1"
        Me.생활습관절주필요.ChkValueVisible = False
        Me.생활습관절주필요.CmbEnabled = False
        Me.생활습관절주필요.CmbNumerValue = ""
        Me.생활습관절주필요.CmbStopKey = False
        Me.생활습관절주필요.CmbValue = ""
        Me.생활습관절주필요.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.생활습관절주필요.FistLbText = "절주필요"
        Me.생활습관절주필요.LbFontColor = System.Drawing.Color.Black
        Me.생활습관절주필요.LbNameVisible = True
        Me.생활습관절주필요.LbSize = New System.Drawing.Size(146, 26)
        Me.생활습관절주필요.LbunitText = "값2"
        Me.생활습관절주필요.LbUnitVisible = False
        Me.생활습관절주필요.Location = New System.Drawing.Point(332, 28)
        Me.생활습관절주필요.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관절주필요.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관절주필요.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관절주필요.MappingTextTag1 = Nothing
        Me.생활습관절주필요.MappingTextTag2 = Nothing
        Me.생활습관절주필요.Mask1 = Nothing
        Me.생활습관절주필요.Mask2 = Nothing
        Me.생활습관절주필요.MaxLength = 5
        Me.생활습관절주필요.Name = "생활습관절주필요"
        Me.생활습관절주필요.Size = New System.Drawing.Size(312, 34)
        Me.생활습관절주필요.TabIndex = 6
        Me.생활습관절주필요.TabStop = False
        Me.생활습관절주필요.TextStopKey1 = False
        Me.생활습관절주필요.TextStopKey2 = False
        Me.생활습관절주필요.TxtEnabled1 = False
        Me.생활습관절주필요.TxtEnabled2 = False
        Me.생활습관절주필요.TxtValue1ReadOnly = False
        Me.생활습관절주필요.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.생활습관절주필요.TxtValue1Visible = False
        Me.생활습관절주필요.TxtValue2ReadOnly = False
        Me.생활습관절주필요.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관절주필요.TxtValue2Visible = False
        Me.생활습관절주필요.YmdEnabled = False
        Me.생활습관절주필요.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관절주필요.YmdStopKey = False
        Me.생활습관절주필요.YmdValue = ""
        Me.생활습관절주필요.YmdVisible = False
        '
        '생활습관금연필요
        '
        Me.생활습관금연필요.AllEnabled = False
        Me.생활습관금연필요.AllowDecimal = False
        Me.생활습관금연필요.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.생활습관금연필요.Appearance.Options.UseBackColor = True
        Me.생활습관금연필요.CheckEnabled = False
        Me.생활습관금연필요.ChkValueText = "CheckEdit1"
        Me.생활습관금연필요.ChkValueVisible = False
        Me.생활습관금연필요.CmbEnabled = False
        Me.생활습관금연필요.CmbNumerValue = ""
        Me.생활습관금연필요.CmbStopKey = False
        Me.생활습관금연필요.CmbValue = ""
        Me.생활습관금연필요.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.생활습관금연필요.FistLbText = "금연필요"
        Me.생활습관금연필요.LbFontColor = System.Drawing.Color.Black
        Me.생활습관금연필요.LbNameVisible = True
        Me.생활습관금연필요.LbSize = New System.Drawing.Size(146, 26)
        Me.생활습관금연필요.LbunitText = "값2"
        Me.생활습관금연필요.LbUnitVisible = False
        Me.생활습관금연필요.Location = New System.Drawing.Point(5, 28)
        Me.생활습관금연필요.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.생활습관금연필요.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.생활습관금연필요.LookAndFeel.UseDefaultLookAndFeel = False
        Me.생활습관금연필요.MappingTextTag1 = Nothing
        Me.생활습관금연필요.MappingTextTag2 = Nothing
        Me.생활습관금연필요.Mask1 = Nothing
        Me.생활습관금연필요.Mask2 = Nothing
        Me.생활습관금연필요.MaxLength = 5
        Me.생활습관금연필요.Name = "생활습관금연필요"
        Me.생활습관금연필요.Size = New System.Drawing.Size(312, 34)
        Me.생활습관금연필요.TabIndex = 5
        Me.생활습관금연필요.TabStop = False
        Me.생활습관금연필요.TextStopKey1 = False
        Me.생활습관금연필요.TextStopKey2 = False
        Me.생활습관금연필요.TxtEnabled1 = False
        Me.생활습관금연필요.TxtEnabled2 = False
        Me.생활습관금연필요.TxtValue1ReadOnly = False
        Me.생활습관금연필요.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.생활습관금연필요.TxtValue1Visible = False
        Me.생활습관금연필요.TxtValue2ReadOnly = False
        Me.생활습관금연필요.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.생활습관금연필요.TxtValue2Visible = False
        Me.생활습관금연필요.YmdEnabled = False
        Me.생활습관금연필요.YmdSize = New System.Drawing.Size(100, 26)
        Me.생활습관금연필요.YmdStopKey = False
        Me.생활습관금연필요.YmdValue = ""
        Me.생활습관금연필요.YmdVisible = False
        '
        'grp과거병력
        '
        Me.grp과거병력.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp과거병력.Appearance.Options.UseBackColor = True
        Me.grp과거병력.Appearance.Options.UseFont = True
        Me.grp과거병력.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp과거병력.AppearanceCaption.Options.UseFont = True
        Me.grp과거병력.Controls.Add(Me.과거병력약물치료여부)
        Me.grp과거병력.Controls.Add(Me.과거병력진단여부)
        Me.grp과거병력.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp과거병력.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.grp과거병력.Location = New System.Drawing.Point(2, 23)
        Me.grp과거병력.Name = "grp과거병력"
        Me.grp과거병력.Size = New System.Drawing.Size(651, 64)
        Me.grp과거병력.TabIndex = 1
        Me.grp과거병력.Text = "과거병력"
        '
        '과거병력약물치료여부
        '
        Me.과거병력약물치료여부.AllEnabled = True
        Me.과거병력약물치료여부.AllowDecimal = False
        Me.과거병력약물치료여부.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.과거병력약물치료여부.Appearance.Options.UseBackColor = True
        Me.과거병력약물치료여부.CheckEnabled = True
        Me.과거병력약물치료여부.ChkValueText = "CheckEdit1"
        Me.과거병력약물치료여부.ChkValueVisible = False
        Me.과거병력약물치료여부.CmbEnabled = True
        Me.과거병력약물치료여부.CmbNumerValue = ""
        Me.과거병력약물치료여부.CmbStopKey = False
        Me.과거병력약물치료여부.CmbValue = ""
        Me.과거병력약물치료여부.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.과거병력약물치료여부.FistLbText = "약물치료여부"
        Me.과거병력약물치료여부.LbFontColor = System.Drawing.Color.Black
        Me.과거병력약물치료여부.LbNameVisible = True
        Me.과거병력약물치료여부.LbSize = New System.Drawing.Size(146, 26)
        Me.과거병력약물치료여부.LbunitText = "값2"
        Me.과거병력약물치료여부.LbUnitVisible = False
        Me.과거병력약물치료여부.Location = New System.Drawing.Point(332, 20)
        Me.과거병력약물치료여부.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.과거병력약물치료여부.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.과거병력약물치료여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.과거병력약물치료여부.MappingTextTag1 = Nothing
        Me.과거병력약물치료여부.MappingTextTag2 = Nothing
        Me.과거병력약물치료여부.Mask1 = Nothing
        Me.과거병력약물치료여부.Mask2 = Nothing
        Me.과거병력약물치료여부.MaxLength = 5
        Me.과거병력약물치료여부.Name = "과거병력약물치료여부"
        Me.과거병력약물치료여부.Size = New System.Drawing.Size(312, 34)
        Me.과거병력약물치료여부.TabIndex = 3
        Me.과거병력약물치료여부.TextStopKey1 = False
        Me.과거병력약물치료여부.TextStopKey2 = False
        Me.과거병력약물치료여부.TxtEnabled1 = True
        Me.과거병력약물치료여부.TxtEnabled2 = True
        Me.과거병력약물치료여부.TxtValue1ReadOnly = False
        Me.과거병력약물치료여부.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.과거병력약물치료여부.TxtValue1Visible = False
        Me.과거병력약물치료여부.TxtValue2ReadOnly = False
        Me.과거병력약물치료여부.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.과거병력약물치료여부.TxtValue2Visible = False
        Me.과거병력약물치료여부.YmdEnabled = True
        Me.과거병력약물치료여부.YmdSize = New System.Drawing.Size(100, 26)
        Me.과거병력약물치료여부.YmdStopKey = False
        Me.과거병력약물치료여부.YmdValue = ""
        Me.과거병력약물치료여부.YmdVisible = False
        '
        '과거병력진단여부
        '
        Me.과거병력진단여부.AllEnabled = True
        Me.과거병력진단여부.AllowDecimal = False
        Me.과거병력진단여부.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.과거병력진단여부.Appearance.Options.UseBackColor = True
        Me.과거병력진단여부.CheckEnabled = True
        Me.과거병력진단여부.ChkValueText = "CheckEdit1"
        Me.과거병력진단여부.ChkValueVisible = False
        Me.과거병력진단여부.CmbEnabled = True
        Me.과거병력진단여부.CmbNumerValue = ""
        Me.과거병력진단여부.CmbStopKey = False
        Me.과거병력진단여부.CmbValue = ""
        Me.과거병력진단여부.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.과거병력진단여부.FistLbText = "진단여부"
        Me.과거병력진단여부.LbFontColor = System.Drawing.Color.Black
        Me.과거병력진단여부.LbNameVisible = True
        Me.과거병력진단여부.LbSize = New System.Drawing.Size(146, 26)
        Me.과거병력진단여부.LbunitText = "값2"
        Me.과거병력진단여부.LbUnitVisible = False
        Me.과거병력진단여부.Location = New System.Drawing.Point(5, 20)
        Me.과거병력진단여부.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.과거병력진단여부.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.과거병력진단여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.과거병력진단여부.MappingTextTag1 = Nothing
        Me.과거병력진단여부.MappingTextTag2 = Nothing
        Me.과거병력진단여부.Mask1 = Nothing
        Me.과거병력진단여부.Mask2 = Nothing
        Me.과거병력진단여부.MaxLength = 5
        Me.과거병력진단여부.Name = "과거병력진단여부"
        Me.과거병력진단여부.Size = New System.Drawing.Size(312, 34)
        Me.과거병력진단여부.TabIndex = 2
        Me.과거병력진단여부.TextStopKey1 = False
        Me.과거병력진단여부.TextStopKey2 = False
        Me.과거병력진단여부.TxtEnabled1 = True
        Me.과거병력진단여부.TxtEnabled2 = True
        Me.과거병력진단여부.TxtValue1ReadOnly = False
        Me.과거병력진단여부.TxtValue1Size = New System.Drawing.Size(40, 28)
        Me.과거병력진단여부.TxtValue1Visible = False
        Me.과거병력진단여부.TxtValue2ReadOnly = False
        Me.과거병력진단여부.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.과거병력진단여부.TxtValue2Visible = False
        Me.과거병력진단여부.YmdEnabled = True
        Me.과거병력진단여부.YmdSize = New System.Drawing.Size(100, 26)
        Me.과거병력진단여부.YmdStopKey = False
        Me.과거병력진단여부.YmdValue = ""
        Me.과거병력진단여부.YmdVisible = False
        '
        'Sub진찰및상담
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp진찰및상담)
        Me.Name = "Sub진찰및상담"
        Me.Size = New System.Drawing.Size(655, 423)
        CType(Me.grp진찰및상담, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp진찰및상담.ResumeLayout(False)
        CType(Me.grp검진정보, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp검진정보.ResumeLayout(False)
        CType(Me.grp생활습관, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp생활습관.ResumeLayout(False)
        CType(Me.grp과거병력, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp과거병력.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp진찰및상담 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grp검진정보 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 검진정보판정일자 As Toolcheckup
    Friend WithEvents 검진정보장애인편의관리 As Toolcheckup
    Friend WithEvents 검진정보검진장소 As Toolcheckup
    Friend WithEvents 검진정보판정의사 As Toolcheckup
    Friend WithEvents 검진정보문진의사 As Toolcheckup
    Friend WithEvents 검진정보검진일자 As Toolcheckup
    Friend WithEvents grp생활습관 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 생활습관절주필요 As Toolcheckup
    Friend WithEvents 생활습관금연필요 As Toolcheckup
    Friend WithEvents grp과거병력 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 과거병력약물치료여부 As Toolcheckup
    Friend WithEvents 과거병력진단여부 As Toolcheckup
    Friend WithEvents 생활습관근력운동필요 As Toolcheckup
    Friend WithEvents 생활습관신체활동필요 As Toolcheckup
    Friend WithEvents 결과활용동의일자 As Toolcheckup
    Friend WithEvents 결과활용동의여부 As Toolcheckup
    Friend WithEvents 검진정보결과통보일자 As Toolcheckup
    Friend WithEvents 검진정보결과통보방법 As Toolcheckup
End Class
