Imports DevExpress.XtraEditors
Imports tallaLia.Models

Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "정상", .Score = 0, .Text = "1. 정상", .Value = "1"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "지방간", .Score = 0, .Text = "2. 지방간", .Value = "2"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "거친에코", .Score = 0, .Text = "3. 거친에코", .Value = "3"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간경변", .Score = 0, .Text = "4. 간경변", .Value = "4"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간낭종", .Score = 0, .Text = "5. 간낭종", .Value = "5"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "1cm 미만 종괴", .Score = 0, .Text = "6. 1cm 미만 종괴", .Value = "6"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "1cm 이상 고형 종괴", .Score = 0, .Text = "7. 1cm 이상 고형 종괴", .Value = "7"})
        Tool초음파상반기.Items6.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "기타", .Score = 0, .Text = "8. 기타", .Value = "8"})

        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "정상", .Score = 0, .Text = "1. 정상", .Value = "1"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "지방간", .Score = 0, .Text = "2. 지방간", .Value = "2"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "거친에코", .Score = 0, .Text = "3. 거친에코", .Value = "3"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간경변", .Score = 0, .Text = "4. 간경변", .Value = "4"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간낭종", .Score = 0, .Text = "5. 간낭종", .Value = "5"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "1cm 미만 종괴", .Score = 0, .Text = "6. 1cm 미만 종괴", .Value = "6"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "1cm 이상 고형 종괴", .Score = 0, .Text = "7. 1cm 이상 고형 종괴", .Value = "7"})
        Tool초음파상반기.Items7.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "기타", .Score = 0, .Text = "8. 기타", .Value = "8"})

        Tool초음파상반기.LbLineVisible = False
        Tool초음파상반기.LbText1 = "체중감소("
        Tool초음파상반기.LbText2 = ")Kg"
        Tool초음파상반기.LbTextEnabled = True
        Tool초음파상반기.LbTextVisible = False
        Tool초음파상반기.LbUnitEnabled = True
        Tool초음파상반기.LbUnitVisible = False
        Tool초음파상반기.LbValue = "text"
        Tool초음파상반기.Location = New Point(0, 0)
        Tool초음파상반기.Mask1 = Nothing
        Tool초음파상반기.Mask2 = Nothing
        Tool초음파상반기.Name = "Tool초음파상반기"
        Tool초음파상반기.Size = New Size(751, 63)
        Tool초음파상반기.TabIndex = 8
        Tool초음파상반기.TextEnabled = True
        Tool초음파상반기.TextUint = ""
        Tool초음파상반기.TextunitEnabled = True
        Tool초음파상반기.TextUnitOptions = False
        Tool초음파상반기.TextUnitStretched = True
        Tool초음파상반기.TextUnitVisible = False
        Tool초음파상반기.TextValueOptions = False
        Tool초음파상반기.TextVisible = False
        Tool초음파상반기.UnderlineColor = Color.Silver

        PanelControl1.Controls.Add(StackPanel2)
        PanelControl1.Controls.Add(StackPanel1)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(2, 2)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(1088, 71)
        PanelControl1.TabIndex = 2

        '
        'StackPanel2
        '
        StackPanel2.Controls.Add(Tool판정일자상반기)
        StackPanel2.Controls.Add(Tool판정의사상반기)
        StackPanel2.Dock = DockStyle.Top
        StackPanel2.Location = New Point(2, 36)
        StackPanel2.Name = "StackPanel2"
        StackPanel2.Size = New Size(1084, 34)
        StackPanel2.TabIndex = 5
        '
        'Tool판정일자상반기
        '
        Tool판정일자상반기.HeaderSize = New Size(117, 36)
        Tool판정일자상반기.HeaderValue = "판정일자"
        Tool판정일자상반기.Location = New Point(253, 1)
        Tool판정일자상반기.Margin = New Padding(253, 3, 3, 3)
        Tool판정일자상반기.Name = "Tool판정일자상반기"
        Tool판정일자상반기.Size = New Size(244, 32)
        Tool판정일자상반기.TabIndex = 6
        Tool판정일자상반기.UnderlineColor = Color.Transparent
        Tool판정일자상반기.YmdValue = ""
        '
        'Tool판정의사상반기
        '
        Tool판정의사상반기.DoctorEnabled = True
        Tool판정의사상반기.DoctorJumin = ""
        Tool판정의사상반기.DoctorName = ""
        Tool판정의사상반기.DoctorNumber = ""
        Tool판정의사상반기.HeaderSize = New Size(117, 36)
        Tool판정의사상반기.HeaderVaule = "판정의사"
        Tool판정의사상반기.IsStopKey = False
        Tool판정의사상반기.Location = New Point(503, 1)
        Tool판정의사상반기.Name = "Tool판정의사상반기"
        Tool판정의사상반기.Size = New Size(360, 32)
        Tool판정의사상반기.TabIndex = 7
        Tool판정의사상반기.UnderlineColor = Color.Transparent
        '
        'StackPanel1
        '
        StackPanel1.Controls.Add(Tool검진장소상반기)
        StackPanel1.Controls.Add(Tool검진일자상반기)
        StackPanel1.Controls.Add(Tool검사의사상반기)
        StackPanel1.Dock = DockStyle.Top
        StackPanel1.Location = New Point(2, 2)
        StackPanel1.Name = "StackPanel1"
        StackPanel1.Size = New Size(1084, 34)
        StackPanel1.TabIndex = 1
        '
        'Tool검진장소상반기
        '
        Tool검진장소상반기.CmbValue = ""
        Tool검진장소상반기.ComboBoxEbabled = True
        Tool검진장소상반기.CustomSize = New Size(120, 30)
        Tool검진장소상반기.HeaderSize = New Size(117, 36)
        Tool검진장소상반기.HeaderValue = "검진장소"
        Tool검진장소상반기.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "출장", .Score = 0, .Text = "1. 출장", .Value = "1"})
        Tool검진장소상반기.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "내원", .Score = 0, .Text = "2. 내원", .Value = "2"})
        Tool검진장소상반기.Location = New Point(3, 1)
        Tool검진장소상반기.LookAndFeel.SkinName = "WXI"
        Tool검진장소상반기.LookAndFeel.UseDefaultLookAndFeel = False
        Tool검진장소상반기.Name = "Tool검진장소상반기"
        Tool검진장소상반기.Size = New Size(244, 32)
        Tool검진장소상반기.TabIndex = 2
        Tool검진장소상반기.UnderlineColor = Color.Transparent
        '
        'Tool검진일자상반기
        '
        Tool검진일자상반기.HeaderSize = New Size(117, 36)
        Tool검진일자상반기.HeaderValue = "검진일자"
        Tool검진일자상반기.Location = New Point(253, 1)
        Tool검진일자상반기.Name = "Tool검진일자상반기"
        Tool검진일자상반기.Size = New Size(244, 32)
        Tool검진일자상반기.TabIndex = 3
        Tool검진일자상반기.UnderlineColor = Color.Transparent
        Tool검진일자상반기.YmdValue = ""
        '
        'Tool검사의사상반기
        '
        Tool검사의사상반기.DoctorEnabled = True
        Tool검사의사상반기.DoctorJumin = ""
        Tool검사의사상반기.DoctorName = ""
        Tool검사의사상반기.DoctorNumber = ""
        Tool검사의사상반기.HeaderSize = New Size(117, 36)
        Tool검사의사상반기.HeaderVaule = "검사의사"
        Tool검사의사상반기.IsStopKey = False
        Tool검사의사상반기.Location = New Point(503, 1)
        Tool검사의사상반기.Name = "Tool검사의사상반기"
        Tool검사의사상반기.Size = New Size(360, 32)
        Tool검사의사상반기.TabIndex = 4
        Tool검사의사상반기.UnderlineColor = Color.Transparent
        '
        'Tab간암하반기
        '
        Tab간암하반기.AutoScroll = True
        Tab간암하반기.Caption = "TabNavigationPage2"
        Tab간암하반기.Controls.Add(pnl간암하반기)
        Tab간암하반기.Name = "Tab간암하반기"
        Tab간암하반기.PageText = "하반기"
        Tab간암하반기.Size = New Size(1092, 593)
        '
        'pnl간암하반기
        '
        pnl간암하반기.Controls.Add(PanelControl21)
        pnl간암하반기.Controls.Add(PanelControl6)
        pnl간암하반기.Controls.Add(PanelControl22)
        pnl간암하반기.Dock = DockStyle.Fill
        pnl간암하반기.Location = New Point(0, 0)
        pnl간암하반기.Name = "pnl간암하반기"
        pnl간암하반기.Size = New Size(1092, 593)
        pnl간암하반기.TabIndex = 1
        '
        'PanelControl21
        '
        PanelControl21.Controls.Add(ToolAdvisory하반기)
        PanelControl21.Controls.Add(ToolPanJeungGubun하반기)
        PanelControl21.Dock = DockStyle.Fill
        PanelControl21.Location = New Point(753, 73)
        PanelControl21.Name = "PanelControl21"
        PanelControl21.Size = New Size(337, 518)
        PanelControl21.TabIndex = 44
        '
        'ToolAdvisory하반기
        '
        ToolAdvisory하반기.CreateGubun = "02"
        ToolAdvisory하반기.CreateKind = "08"
        ToolAdvisory하반기.Dock = DockStyle.Fill
        ToolAdvisory하반기.FocusBorderColor = Color.Blue
        ToolAdvisory하반기.GumjinGubun = "02"
        ToolAdvisory하반기.GumjinKind = "08"
        ToolAdvisory하반기.Header = "권고사항"
        ToolAdvisory하반기.IsKey = False
        ToolAdvisory하반기.Location = New Point(2, 62)
        ToolAdvisory하반기.Name = "ToolAdvisory하반기"
        ToolAdvisory하반기.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        ToolAdvisory하반기.NoTextBorderWidth = 3
        ToolAdvisory하반기.Size = New Size(333, 454)
        ToolAdvisory하반기.TabIndex = 46
        ToolAdvisory하반기.Value = ""
        '
        'ToolPanJeungGubun하반기
        '
        ToolPanJeungGubun하반기.AllEnabled = True
        ToolPanJeungGubun하반기.AllVisible = True
        ToolPanJeungGubun하반기.Appearance.BackColor = SystemColors.Control
        ToolPanJeungGubun하반기.Appearance.Options.UseBackColor = True
        ToolPanJeungGubun하반기.CmbEnabled1 = True
        ToolPanJeungGubun하반기.CmbEnabled2 = True
        ToolPanJeungGubun하반기.CmbEnabled3 = True
        ToolPanJeungGubun하반기.CmbEnabled4 = True
        ToolPanJeungGubun하반기.CmbEnabled5 = True
        ToolPanJeungGubun하반기.CmbEnabled6 = True
        ToolPanJeungGubun하반기.CmbEnabled7 = True
        ToolPanJeungGubun하반기.CmbEnableds = True
        ToolPanJeungGubun하반기.CmbValue1 = ""
        ToolPanJeungGubun하반기.CmbValue2 = ""
        ToolPanJeungGubun하반기.CmbValue3 = ""
        ToolPanJeungGubun하반기.CmbValue4 = ""
        ToolPanJeungGubun하반기.CmbValue5 = ""
        ToolPanJeungGubun하반기.CmbValue6 = ""
        ToolPanJeungGubun하반기.CmbValue7 = ""
        ToolPanJeungGubun하반기.CmbVisible1 = True
        ToolPanJeungGubun하반기.CmbVisible2 = False
        ToolPanJeungGubun하반기.CmbVisible3 = False
        ToolPanJeungGubun하반기.CmbVisible4 = False
        ToolPanJeungGubun하반기.CmbVisible5 = False
        ToolPanJeungGubun하반기.CmbVisible6 = False
        ToolPanJeungGubun하반기.CmbVisible7 = False
        ToolPanJeungGubun하반기.CustomSize = New Size(80, 30)
        ToolPanJeungGubun하반기.Dock = DockStyle.Top
        ToolPanJeungGubun하반기.HeaderVaule = "판정구분"
        ToolPanJeungGubun하반기.HeaderVisible = True
        ToolPanJeungGubun하반기.Items1.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간암 의심소견 없음", .Score = 0, .Text = "1. 간암 의심소견 없음", .Value = "1"})
        ToolPanJeungGubun하반기.Items1.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "추적검사 요망(3개월 이내)", .Score = 0, .Text = "2. 추적검사 요망(3개월 이내)", .Value = "2"})
        ToolPanJeungGubun하반기.Items1.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "간암 의심(정밀 검사 요망)", .Score = 0, .Text = "3. 간암 의심(정밀 검사 요망)", .Value = "3"})
        ToolPanJeungGubun하반기.Items1.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "기타", .Score = 0, .Text = "4. 기타", .Value = "4"})
        ToolPanJeungGubun하반기.LbLineVisible = False
        ToolPanJeungGubun하반기.LbText1 = "체중감소("
        ToolPanJeungGubun하반기.LbText2 = ")Kg"
        ToolPanJeungGubun하반기.LbTextEnabled = True
        ToolPanJeungGubun하반기.LbTextVisible = False
        ToolPanJeungGubun하반기.LbUnitEnabled = True
        ToolPanJeungGubun하반기.LbUnitVisible = False
        ToolPanJeungGubun하반기.LbValue = "text"
        ToolPanJeungGubun하반기.Location = New Point(2, 2)
        ToolPanJeungGubun하반기.Mask1 = Nothing
        ToolPanJeungGubun하반기.Mask2 = Nothing
        ToolPanJeungGubun하반기.Name = "ToolPanJeungGubun하반기"
        ToolPanJeungGubun하반기.Size = New Size(333, 60)
        ToolPanJeungGubun하반기.TabIndex = 45
        ToolPanJeungGubun하반기.TextEnabled = False
        ToolPanJeungGubun하반기.TextUint = ""
        ToolPanJeungGubun하반기.TextunitEnabled = True
        ToolPanJeungGubun하반기.TextUnitOptions = False
        ToolPanJeungGubun하반기.TextUnitStretched = True
        ToolPanJeungGubun하반기.TextUnitVisible = False
        ToolPanJeungGubun하반기.TextValueOptions = True
        ToolPanJeungGubun하반기.TextVisible = True
        ToolPanJeungGubun하반기.UnderlineColor = Color.Silver
        '
        'PanelControl6
        '
        PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PanelControl6.Controls.Add(ToolClaim간암하반기)
        PanelControl6.Controls.Add(PanelControl8)
        PanelControl6.Controls.Add(PanelControl14)
        PanelControl6.Controls.Add(grp혈청알파태아단백검사하반기)
        PanelControl6.Controls.Add(Tool초음파하반기)
        PanelControl6.Dock = DockStyle.Left
        PanelControl6.Location = New Point(2, 73)
        PanelControl6.Name = "PanelControl6"
        PanelControl6.Size = New Size(751, 518)
        PanelControl6.TabIndex = 30
        '
        'ToolClaim간암하반기
        '
        ToolClaim간암하반기.Dock = DockStyle.Fill
        ToolClaim간암하반기.Location = New Point(0, 483)
        ToolClaim간암하반기.Name = "ToolClaim간암하반기"
        ToolClaim간암하반기.Size = New Size(751, 35)
        ToolClaim간암하반기.TabIndex = 42
        ToolClaim간암하반기.TabStop = False
        '
        'PanelControl8
        '
        PanelControl8.Controls.Add(txtUnkita7)
        PanelControl8.Controls.Add(txtUnkita6)
        PanelControl8.Controls.Add(chkUnKita7)
        PanelControl8.Controls.Add(chkUnKita6)
        PanelControl8.Controls.Add(chkUnKita5)
        PanelControl8.Controls.Add(chkUnKita1)
        PanelControl8.Controls.Add(chkUnKita4)
        PanelControl8.Controls.Add(chkUnKita3)
        PanelControl8.Controls.Add(chkUnKita2)
        PanelControl8.Controls.Add(PanelControl13)
        PanelControl8.Dock = DockStyle.Top
        PanelControl8.Location = New Point(0, 360)
        PanelControl8.Name = "PanelControl8"
        PanelControl8.Size = New Size(751, 123)
        PanelControl8.TabIndex = 41
        '
        'txtUnkita7
        '
        txtUnkita7.Enabled = False
        txtUnkita7.FocusBorderColor = Color.Blue
        txtUnkita7.ImeMode = ImeMode.Hangul
        txtUnkita7.IsStopKey = False
        txtUnkita7.Location = New Point(263, 83)
        txtUnkita7.Name = "txtUnkita7"
        txtUnkita7.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        txtUnkita7.NoTextBorderWidth = 3
        txtUnkita7.Properties.AutoHeight = False
        txtUnkita7.Properties.LookAndFeel.SkinName = "WXI"
        txtUnkita7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtUnkita7.Size = New Size(438, 28)
        txtUnkita7.TabIndex = 114
        '
        'txtUnkita6
        '
        txtUnkita6.Enabled = False
        txtUnkita6.FocusBorderColor = Color.Blue
        txtUnkita6.ImeMode = ImeMode.Hangul
        txtUnkita6.IsStopKey = False
        txtUnkita6.Location = New Point(263, 46)
        txtUnkita6.Name = "txtUnkita6"
        txtUnkita6.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        txtUnkita6.NoTextBorderWidth = 3
        txtUnkita6.Properties.AutoHeight = False
        txtUnkita6.Properties.LookAndFeel.SkinName = "WXI"
        txtUnkita6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtUnkita6.Size = New Size(438, 28)
        txtUnkita6.TabIndex = 112
        '
        'chkUnKita7
        '
        chkUnKita7.Enabled = False
        chkUnKita7.Location = New Point(104, 86)
        chkUnKita7.Name = "chkUnKita7"
        chkUnKita7.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita7.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita7.Properties.Appearance.Options.UseFont = True
        chkUnKita7.Properties.Appearance.Options.UseForeColor = True
        chkUnKita7.Properties.AutoWidth = True
        chkUnKita7.Properties.Caption = "7.기타(직접기술)"
        chkUnKita7.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita7.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita7.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita7.Size = New Size(127, 22)
        chkUnKita7.TabIndex = 113
        '
        'chkUnKita6
        '
        chkUnKita6.Enabled = False
        chkUnKita6.Location = New Point(104, 49)
        chkUnKita6.Name = "chkUnKita6"
        chkUnKita6.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita6.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita6.Properties.Appearance.Options.UseFont = True
        chkUnKita6.Properties.Appearance.Options.UseForeColor = True
        chkUnKita6.Properties.AutoWidth = True
        chkUnKita6.Properties.Caption = "6.담낭이상(직접기술)"
        chkUnKita6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita6.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita6.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita6.Size = New Size(153, 22)
        chkUnKita6.TabIndex = 111
        '
        'chkUnKita5
        '
        chkUnKita5.Enabled = False
        chkUnKita5.Location = New Point(516, 12)
        chkUnKita5.Name = "chkUnKita5"
        chkUnKita5.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita5.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita5.Properties.Appearance.Options.UseFont = True
        chkUnKita5.Properties.Appearance.Options.UseForeColor = True
        chkUnKita5.Properties.AutoWidth = True
        chkUnKita5.Properties.Caption = "5. 간문맥 혹은 간정맥 혈전"
        chkUnKita5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita5.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita5.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita5.Size = New Size(185, 22)
        chkUnKita5.TabIndex = 110
        '
        'chkUnKita1
        '
        chkUnKita1.Enabled = False
        chkUnKita1.Location = New Point(104, 12)
        chkUnKita1.Name = "chkUnKita1"
        chkUnKita1.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita1.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita1.Properties.Appearance.Options.UseFont = True
        chkUnKita1.Properties.Appearance.Options.UseForeColor = True
        chkUnKita1.Properties.AutoWidth = True
        chkUnKita1.Properties.Caption = "1. 담관확장"
        chkUnKita1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita1.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita1.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita1.Size = New Size(95, 22)
        chkUnKita1.TabIndex = 105
        '
        'chkUnKita4
        '
        chkUnKita4.Enabled = False
        chkUnKita4.Location = New Point(415, 12)
        chkUnKita4.Name = "chkUnKita4"
        chkUnKita4.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita4.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita4.Properties.Appearance.Options.UseFont = True
        chkUnKita4.Properties.Appearance.Options.UseForeColor = True
        chkUnKita4.Properties.AutoWidth = True
        chkUnKita4.Properties.Caption = "4. 비장종대"
        chkUnKita4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita4.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita4.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita4.Size = New Size(95, 22)
        chkUnKita4.TabIndex = 108
        '
        'chkUnKita3
        '
        chkUnKita3.Enabled = False
        chkUnKita3.Location = New Point(336, 12)
        chkUnKita3.Name = "chkUnKita3"
        chkUnKita3.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita3.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita3.Properties.Appearance.Options.UseFont = True
        chkUnKita3.Properties.Appearance.Options.UseForeColor = True
        chkUnKita3.Properties.AutoWidth = True
        chkUnKita3.Properties.Caption = "3. 복수"
        chkUnKita3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita3.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita3.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita3.Size = New Size(69, 22)
        chkUnKita3.TabIndex = 107
        '
        'chkUnKita2
        '
        chkUnKita2.Enabled = False
        chkUnKita2.Location = New Point(205, 12)
        chkUnKita2.Name = "chkUnKita2"
        chkUnKita2.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUnKita2.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        chkUnKita2.Properties.Appearance.Options.UseFont = True
        chkUnKita2.Properties.Appearance.Options.UseForeColor = True
        chkUnKita2.Properties.AutoWidth = True
        chkUnKita2.Properties.Caption = "2. 간내담관 결석"
        chkUnKita2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.CheckBox
        chkUnKita2.Properties.CheckBoxOptions.SvgColorChecked = Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        chkUnKita2.Properties.CheckBoxOptions.SvgColorUnchecked = Color.LightSlateGray
        chkUnKita2.Size = New Size(125, 22)
        chkUnKita2.TabIndex = 106
        '
        'PanelControl13
        '
        PanelControl13.Appearance.Options.UseTextOptions = True
        PanelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        PanelControl13.Controls.Add(LabelControl8)
        PanelControl13.Dock = DockStyle.Left
        PanelControl13.Location = New Point(2, 2)
        PanelControl13.LookAndFeel.SkinName = "WXI"
        PanelControl13.LookAndFeel.UseDefaultLookAndFeel = False
        PanelControl13.Name = "PanelControl13"
        PanelControl13.Size = New Size(84, 119)
        PanelControl13.TabIndex = 101
        PanelControl13.TabStop = True
        '
        'LabelControl8
        '
        LabelControl8.Appearance.BackColor = SystemColors.InactiveBorder
        LabelControl8.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Bold)
        LabelControl8.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl8.Appearance.Options.UseBackColor = True
        LabelControl8.Appearance.Options.UseFont = True
        LabelControl8.Appearance.Options.UseForeColor = True
        LabelControl8.AppearanceDisabled.Font = New Font("굴림", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        LabelControl8.AppearanceDisabled.Options.UseFont = True
        LabelControl8.AutoSizeMode = LabelAutoSizeMode.Vertical
        LabelControl8.Dock = DockStyle.Fill
        LabelControl8.Location = New Point(2, 2)
        LabelControl8.Name = "LabelControl8"
        LabelControl8.Padding = New Padding(10, 0, 0, 0)
        LabelControl8.Size = New Size(80, 115)
        LabelControl8.TabIndex = 0
        LabelControl8.Text = "기타"
        '
        'PanelControl14
        '
        PanelControl14.Controls.Add(StackPanel5)
        PanelControl14.Controls.Add(PanelControl16)
        PanelControl14.Controls.Add(PanelControl20)
        PanelControl14.Dock = DockStyle.Top
        PanelControl14.Location = New Point(0, 244)
        PanelControl14.Name = "PanelControl14"
        PanelControl14.Size = New Size(751, 116)
        PanelControl14.TabIndex = 34
        '
        'StackPanel5
        '
        StackPanel5.Controls.Add(PanelControl15)
        StackPanel5.Controls.Add(txtUn2_1)
        StackPanel5.Controls.Add(LabelControl10)
        StackPanel5.Controls.Add(txtUn2_2)
        StackPanel5.Controls.Add(LabelControl11)
        StackPanel5.Controls.Add(txtUn2_3)
        StackPanel5.Controls.Add(LabelControl12)
        StackPanel5.Dock = DockStyle.Top
        StackPanel5.Location = New Point(86, 79)
        StackPanel5.Name = "StackPanel5"
        StackPanel5.Size = New Size(663, 36)
        StackPanel5.TabIndex = 37
        '
        'PanelControl15
        '
        PanelControl15.Appearance.Options.UseTextOptions = True
        PanelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        PanelControl15.Controls.Add(LabelControl9)
        PanelControl15.Location = New Point(0, 0)
        PanelControl15.LookAndFeel.SkinName = "WXI"
        PanelControl15.LookAndFeel.UseDefaultLookAndFeel = False
        PanelControl15.Margin = New Padding(0, 3, 3, 3)
        PanelControl15.Name = "PanelControl15"
        PanelControl15.Size = New Size(208, 37)
        PanelControl15.TabIndex = 103
        PanelControl15.TabStop = True
        '
        'LabelControl9
        '
        LabelControl9.Appearance.BackColor = SystemColors.InactiveBorder
        LabelControl9.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Bold)
        LabelControl9.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl9.Appearance.Options.UseBackColor = True
        LabelControl9.Appearance.Options.UseFont = True
        LabelControl9.Appearance.Options.UseForeColor = True
        LabelControl9.AppearanceDisabled.Font = New Font("돋움", 9.75!, FontStyle.Bold)
        LabelControl9.AppearanceDisabled.Options.UseFont = True
        LabelControl9.AutoSizeMode = LabelAutoSizeMode.Vertical
        LabelControl9.Dock = DockStyle.Fill
        LabelControl9.Location = New Point(2, 2)
        LabelControl9.Margin = New Padding(3, 0, 3, 3)
        LabelControl9.Name = "LabelControl9"
        LabelControl9.Padding = New Padding(10, 0, 0, 0)
        LabelControl9.Size = New Size(204, 33)
        LabelControl9.TabIndex = 0
        LabelControl9.Text = "2. 병변크기"
        '
        'txtUn2_1
        '
        txtUn2_1.Enabled = False
        txtUn2_1.FocusBorderColor = Color.Blue
        txtUn2_1.IsStopKey = False
        txtUn2_1.Location = New Point(214, 4)
        txtUn2_1.Name = "txtUn2_1"
        txtUn2_1.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        txtUn2_1.NoTextBorderWidth = 3
        txtUn2_1.Properties.Appearance.Options.UseTextOptions = True
        txtUn2_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtUn2_1.Properties.AutoHeight = False
        txtUn2_1.Properties.LookAndFeel.SkinName = "WXI"
        txtUn2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtUn2_1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtUn2_1.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtUn2_1.Properties.MaskSettings.Set("mask", "#.#")
        txtUn2_1.Size = New Size(56, 28)
        txtUn2_1.TabIndex = 38
        '
        'LabelControl10
        '
        LabelControl10.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        LabelControl10.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl10.Appearance.Options.UseFont = True
        LabelControl10.Appearance.Options.UseForeColor = True
        LabelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        LabelControl10.Location = New Point(276, 11)
        LabelControl10.Margin = New Padding(3, 3, 20, 3)
        LabelControl10.Name = "LabelControl10"
        LabelControl10.Size = New Size(19, 13)
        LabelControl10.TabIndex = 105
        LabelControl10.Text = "cm"
        '
        'txtUn2_2
        '
        txtUn2_2.Enabled = False
        txtUn2_2.FocusBorderColor = Color.Blue
        txtUn2_2.IsStopKey = False
        txtUn2_2.Location = New Point(318, 4)
        txtUn2_2.Name = "txtUn2_2"
        txtUn2_2.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        txtUn2_2.NoTextBorderWidth = 3
        txtUn2_2.Properties.Appearance.Options.UseTextOptions = True
        txtUn2_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtUn2_2.Properties.AutoHeight = False
        txtUn2_2.Properties.LookAndFeel.SkinName = "WXI"
        txtUn2_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtUn2_2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtUn2_2.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtUn2_2.Properties.MaskSettings.Set("mask", "#.#")
        txtUn2_2.Size = New Size(56, 28)
        txtUn2_2.TabIndex = 39
        '
        'LabelControl11
        '
        LabelControl11.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        LabelControl11.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl11.Appearance.Options.UseFont = True
        LabelControl11.Appearance.Options.UseForeColor = True
        LabelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        LabelControl11.Location = New Point(380, 11)
        LabelControl11.Margin = New Padding(3, 3, 20, 3)
        LabelControl11.Name = "LabelControl11"
        LabelControl11.Size = New Size(19, 13)
        LabelControl11.TabIndex = 107
        LabelControl11.Text = "cm"
        '
        'txtUn2_3
        '
        txtUn2_3.Enabled = False
        txtUn2_3.FocusBorderColor = Color.Blue
        txtUn2_3.IsStopKey = False
        txtUn2_3.Location = New Point(422, 4)
        txtUn2_3.Name = "txtUn2_3"
        txtUn2_3.NoTextBackground = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        txtUn2_3.NoTextBorderWidth = 3
        txtUn2_3.Properties.Appearance.Options.UseTextOptions = True
        txtUn2_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtUn2_3.Properties.AutoHeight = False
        txtUn2_3.Properties.LookAndFeel.SkinName = "WXI"
        txtUn2_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtUn2_3.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtUn2_3.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtUn2_3.Properties.MaskSettings.Set("mask", "#.#")
        txtUn2_3.Size = New Size(56, 28)
        txtUn2_3.TabIndex = 40
        '
        'LabelControl12
        '
        LabelControl12.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        LabelControl12.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl12.Appearance.Options.UseFont = True
        LabelControl12.Appearance.Options.UseForeColor = True
        LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        LabelControl12.Location = New Point(484, 11)
        LabelControl12.Name = "LabelControl12"
        LabelControl12.Size = New Size(19, 13)
        LabelControl12.TabIndex = 109
        LabelControl12.Text = "cm"
        '
        'PanelControl16
        '
        PanelControl16.Controls.Add(StackPanel6)
        PanelControl16.Controls.Add(StackPanel10)
        PanelControl16.Controls.Add(PanelControl19)
        PanelControl16.Dock = DockStyle.Top
        PanelControl16.Location = New Point(86, 2)
        PanelControl16.Name = "PanelControl16"
        PanelControl16.Size = New Size(663, 77)
        PanelControl16.TabIndex = 34
        '
        'StackPanel6
        '
        StackPanel6.Controls.Add(PanelControl17)
        StackPanel6.Controls.Add(chkUn2_1)
        StackPanel6.Controls.Add(chkUn2_2)
        StackPanel6.Controls.Add(chkUn2_3)
        StackPanel6.Controls.Add(chkUn2_4)
        StackPanel6.Controls.Add(chkUn2_5)
        StackPanel6.Controls.Add(chkUn2_6)
        StackPanel6.Controls.Add(chkUn2_7)
        StackPanel6.Controls.Add(chkUn2_8)
        StackPanel6.Dock = DockStyle.Top
        StackPanel6.Location = New Point(114, 39)
        StackPanel6.Name = "StackPanel6"
        StackPanel6.Size = New Size(547, 38)
        StackPanel6.TabIndex = 36
        '
        'PanelControl17
        '
        PanelControl17.Appearance.Options.UseTextOptions = True
        PanelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        PanelControl17.Controls.Add(LabelControl13)
        PanelControl17.Location = New Point(0, 1)
        PanelControl17.LookAndFeel.SkinName = "WXI"
        PanelControl17.LookAndFeel.UseDefaultLookAndFeel = False
        PanelControl17.Margin = New Padding(0, 3, 3, 3)
        PanelControl17.Name = "PanelControl17"
        PanelControl17.Size = New Size(94, 36)
        PanelControl17.TabIndex = 119
        PanelControl17.TabStop = True
        '
        'LabelControl13
        '
        LabelControl13.Appearance.BackColor = SystemColors.InactiveBorder
        LabelControl13.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        LabelControl13.Appearance.Options.UseBackColor = True
        LabelControl13.Appearance.Options.UseForeColor = True
        LabelControl13.AutoSizeMode = LabelAutoSizeMode.Vertical
        LabelControl13.Dock = DockStyle.Fill
        LabelControl13.Location = New Point(2, 2)
        LabelControl13.Name = "LabelControl13"
        LabelControl13.Padding = New Padding(10, 0, 0, 0)
        LabelControl13.Size = New Size(90, 32)
        LabelControl13.TabIndex = 0
        LabelControl13.Text = "② 1cm이상"
        '
        'chkUn2_1
        '
        chkUn2_1.Enabled = False
        chkUn2_1.Location = New Point(100, 8)
        chkUn2_1.Name = "chkUn2_1"
        chkUn2_1.Properties.Appearance.Font = New Font("굴림", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(129))
        chkUn2_1.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
    End Sub

End Class
