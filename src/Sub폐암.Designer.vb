<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub폐암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.spnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.ToolFee = New Toolcheckup()
        Me.Tab폐암 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabCT = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Tab상담 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.pnlCT = New DevExpress.XtraEditors.PanelControl()
        Me.pnl상담 = New DevExpress.XtraEditors.PanelControl()
        Me.Tool검진장소 = New ToolComboBox()
        Me.Tool검진일자 = New ToolDate()
        Me.Tool판정일자 = New ToolDate()
        Me.ToolPwd = New ToolComboBox()
        Me.Tool판정의사 = New ToolDoctors()
        Me.Tool판독의사 = New ToolDoctors()
        Me.Tool검사방법 = New ToolComboBox()
        Me.lbCt = New DevExpress.XtraEditors.LabelControl()
        Me.txtCt = New DevExpress.XtraEditors.TextEdit()
        Me.Tool이전CT = New ToolComboBox()
        Me.txtPrevYear = New DevExpress.XtraEditors.TextEdit()
        Me.lbPrevYear = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrevMonth = New DevExpress.XtraEditors.TextEdit()
        Me.lbPrevMonth = New DevExpress.XtraEditors.LabelControl()
        Me.ToolPye1 = New CancerPyeTool()
        Me.ToolPye2 = New CancerPyeTool()
        Me.ToolPye3 = New CancerPyeTool()
        Me.ToolPye4 = New CancerPyeTool()
        Me.ToolPye5 = New CancerPyeTool()
        Me.ToolPye6 = New CancerPyeTool()
        Me.ToolGido = New CancerPyeGido()
        Me.Tool판정구분 = New ToolComboBox()
        Me.Tool판정단위 = New ToolComboBox()
        Me.chkKita6 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtKita6 = New DevExpress.XtraEditors.TextEdit()
        Me.ToolAdvisory판정 = New ToolAdvisory()
        Me.ToolAdvisory폐결절 = New ToolAdvisory()
        Me.ToolClaim = New CancerClaim()
        Me.Tool상담장소 = New ToolComboBox()
        Me.Tool상담일자 = New ToolDate()
        Me.Tool상담의사 = New ToolDoctors()
        Me.ToolAdvisory상담 = New ToolAdvisory()
        Me.ToolAdvisory금연상담 = New ToolAdvisory()
        Me.CancerSmokingCheckList1 = New CancerSmokingCheckList()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl상담, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrevYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrevMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKita6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        Me.Tab폐암.SuspendLayout()
        Me.TabCT.SuspendLayout()
        Me.Tab상담.SuspendLayout()
        Me.pnlCT.SuspendLayout()
        Me.pnl상담.SuspendLayout()
        Me.SuspendLayout()
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.ToolFee)
        Me.spnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.spnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnlTop.Location = New System.Drawing.Point(0, 0)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(1712, 42)
        Me.spnlTop.TabIndex = 0
        '
        'ToolFee
        '
        Me.ToolFee.FistLbText = "상담료"
        Me.ToolFee.LbNameVisible = True
        Me.ToolFee.LbUnitVisible = False
        Me.ToolFee.CmbValue1Visible = True
        Me.ToolFee.TxtValue1Visible = False
        Me.ToolFee.TxtValue2Visible = False
        Me.ToolFee.YmdVisible = False
        Me.ToolFee.ChkValueVisible = True
        Me.ToolFee.ChkValueText = "PACS 요청"
        Me.ToolFee.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "미포함", .Score = 0, .Text = "0. 미포함", .Value = "0"})
        Me.ToolFee.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "포함", .Score = 0, .Text = "1. 포함", .Value = "1"})
        Me.ToolFee.Location = New System.Drawing.Point(4, 3)
        Me.ToolFee.Name = "ToolFee"
        Me.ToolFee.Size = New System.Drawing.Size(420, 35)
        Me.ToolFee.TabIndex = 0
        '
        'Tab폐암
        '
        Me.Tab폐암.Controls.Add(Me.Tab상담)
        Me.Tab폐암.Controls.Add(Me.TabCT)
        Me.Tab폐암.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab폐암.Location = New System.Drawing.Point(0, 42)
        Me.Tab폐암.Name = "Tab폐암"
        Me.Tab폐암.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabCT, Me.Tab상담})
        Me.Tab폐암.RegularSize = New System.Drawing.Size(1712, 838)
        Me.Tab폐암.SelectedPage = Me.TabCT
        Me.Tab폐암.Size = New System.Drawing.Size(1712, 838)
        Me.Tab폐암.TabIndex = 1
        '
        'TabCT
        '
        Me.TabCT.Controls.Add(Me.pnlCT)
        Me.TabCT.AutoScroll = True
        Me.TabCT.Caption = "폐CT"
        Me.TabCT.Name = "TabCT"
        Me.TabCT.PageText = "폐CT"
        Me.TabCT.Size = New System.Drawing.Size(1712, 797)
        '
        'Tab상담
        '
        Me.Tab상담.Controls.Add(Me.pnl상담)
        Me.Tab상담.AutoScroll = True
        Me.Tab상담.Caption = "상담"
        Me.Tab상담.Name = "Tab상담"
        Me.Tab상담.PageText = "상담"
        Me.Tab상담.Size = New System.Drawing.Size(1712, 797)
        '
        'pnlCT
        '
        Me.pnlCT.Controls.Add(Me.ToolClaim)
        Me.pnlCT.Controls.Add(Me.ToolAdvisory폐결절)
        Me.pnlCT.Controls.Add(Me.ToolAdvisory판정)
        Me.pnlCT.Controls.Add(Me.txtKita6)
        Me.pnlCT.Controls.Add(Me.chkKita6)
        Me.pnlCT.Controls.Add(Me.Tool판정단위)
        Me.pnlCT.Controls.Add(Me.Tool판정구분)
        Me.pnlCT.Controls.Add(Me.ToolGido)
        Me.pnlCT.Controls.Add(Me.ToolPye6)
        Me.pnlCT.Controls.Add(Me.ToolPye5)
        Me.pnlCT.Controls.Add(Me.ToolPye4)
        Me.pnlCT.Controls.Add(Me.ToolPye3)
        Me.pnlCT.Controls.Add(Me.ToolPye2)
        Me.pnlCT.Controls.Add(Me.ToolPye1)
        Me.pnlCT.Controls.Add(Me.lbPrevMonth)
        Me.pnlCT.Controls.Add(Me.txtPrevMonth)
        Me.pnlCT.Controls.Add(Me.lbPrevYear)
        Me.pnlCT.Controls.Add(Me.txtPrevYear)
        Me.pnlCT.Controls.Add(Me.Tool이전CT)
        Me.pnlCT.Controls.Add(Me.txtCt)
        Me.pnlCT.Controls.Add(Me.lbCt)
        Me.pnlCT.Controls.Add(Me.Tool검사방법)
        Me.pnlCT.Controls.Add(Me.Tool판독의사)
        Me.pnlCT.Controls.Add(Me.Tool판정의사)
        Me.pnlCT.Controls.Add(Me.ToolPwd)
        Me.pnlCT.Controls.Add(Me.Tool판정일자)
        Me.pnlCT.Controls.Add(Me.Tool검진일자)
        Me.pnlCT.Controls.Add(Me.Tool검진장소)
        Me.pnlCT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlCT.Location = New System.Drawing.Point(0, 0)
        Me.pnlCT.Name = "pnlCT"
        Me.pnlCT.Size = New System.Drawing.Size(1712, 797)
        Me.pnlCT.TabIndex = 0
        '
        'pnl상담
        '
        Me.pnl상담.Controls.Add(Me.CancerSmokingCheckList1)
        Me.pnl상담.Controls.Add(Me.ToolAdvisory금연상담)
        Me.pnl상담.Controls.Add(Me.ToolAdvisory상담)
        Me.pnl상담.Controls.Add(Me.Tool상담의사)
        Me.pnl상담.Controls.Add(Me.Tool상담일자)
        Me.pnl상담.Controls.Add(Me.Tool상담장소)
        Me.pnl상담.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl상담.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnl상담.Location = New System.Drawing.Point(0, 0)
        Me.pnl상담.Name = "pnl상담"
        Me.pnl상담.Size = New System.Drawing.Size(1712, 797)
        Me.pnl상담.TabIndex = 0
        '
        'Tool검진장소
        '
        Me.Tool검진장소.CmbValue = ""
        Me.Tool검진장소.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool검진장소.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool검진장소.HeaderValue = "검진장소"
        Me.Tool검진장소.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "출장", .Score = 0, .Text = "1. 출장", .Value = "1"})
        Me.Tool검진장소.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "내원", .Score = 0, .Text = "2. 내원", .Value = "2"})
        Me.Tool검진장소.Location = New System.Drawing.Point(4, 4)
        Me.Tool검진장소.Name = "Tool검진장소"
        Me.Tool검진장소.Size = New System.Drawing.Size(300, 32)
        Me.Tool검진장소.TabIndex = 1
        Me.Tool검진장소.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool검진일자
        '
        Me.Tool검진일자.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool검진일자.HeaderValue = "검진일자"
        Me.Tool검진일자.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool검진일자.YmdValue = ""
        Me.Tool검진일자.Location = New System.Drawing.Point(310, 4)
        Me.Tool검진일자.Name = "Tool검진일자"
        Me.Tool검진일자.Size = New System.Drawing.Size(260, 32)
        Me.Tool검진일자.TabIndex = 2
        '
        'Tool판정일자
        '
        Me.Tool판정일자.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool판정일자.HeaderValue = "판정일자"
        Me.Tool판정일자.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정일자.YmdValue = ""
        Me.Tool판정일자.Location = New System.Drawing.Point(576, 4)
        Me.Tool판정일자.Name = "Tool판정일자"
        Me.Tool판정일자.Size = New System.Drawing.Size(260, 32)
        Me.Tool판정일자.TabIndex = 3
        '
        'ToolPwd
        '
        Me.ToolPwd.CmbValue = ""
        Me.ToolPwd.CustomSize = New System.Drawing.Size(230, 30)
        Me.ToolPwd.HeaderSize = New System.Drawing.Size(130, 32)
        Me.ToolPwd.HeaderValue = "장애인 안전편의"
        Me.ToolPwd.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "미해당", .Score = 0, .Text = "0. 미해당", .Value = "0"})
        Me.ToolPwd.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "해당", .Score = 0, .Text = "1. 해당", .Value = "1"})
        Me.ToolPwd.Location = New System.Drawing.Point(842, 4)
        Me.ToolPwd.Name = "ToolPwd"
        Me.ToolPwd.Size = New System.Drawing.Size(360, 32)
        Me.ToolPwd.TabIndex = 4
        Me.ToolPwd.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정의사
        '
        Me.Tool판정의사.DoctorJumin = ""
        Me.Tool판정의사.DoctorName = ""
        Me.Tool판정의사.DoctorNumber = ""
        Me.Tool판정의사.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool판정의사.HeaderVaule = "판정의사"
        Me.Tool판정의사.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판정의사.Location = New System.Drawing.Point(4, 40)
        Me.Tool판정의사.Name = "Tool판정의사"
        Me.Tool판정의사.Size = New System.Drawing.Size(560, 32)
        Me.Tool판정의사.TabIndex = 5
        '
        'Tool판독의사
        '
        Me.Tool판독의사.DoctorJumin = ""
        Me.Tool판독의사.DoctorName = ""
        Me.Tool판독의사.DoctorNumber = ""
        Me.Tool판독의사.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool판독의사.HeaderVaule = "판독의사"
        Me.Tool판독의사.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool판독의사.Location = New System.Drawing.Point(570, 40)
        Me.Tool판독의사.Name = "Tool판독의사"
        Me.Tool판독의사.Size = New System.Drawing.Size(560, 32)
        Me.Tool판독의사.TabIndex = 6
        '
        'Tool검사방법
        '
        Me.Tool검사방법.CmbValue = ""
        Me.Tool검사방법.CustomSize = New System.Drawing.Size(230, 30)
        Me.Tool검사방법.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool검사방법.HeaderValue = "검사방법"
        Me.Tool검사방법.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "저선량 흉부CT", .Score = 0, .Text = "1. 저선량 흉부CT", .Value = "1"})
        Me.Tool검사방법.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "기타", .Score = 0, .Text = "2. 기타", .Value = "2"})
        Me.Tool검사방법.Location = New System.Drawing.Point(4, 76)
        Me.Tool검사방법.Name = "Tool검사방법"
        Me.Tool검사방법.Size = New System.Drawing.Size(330, 32)
        Me.Tool검사방법.TabIndex = 7
        Me.Tool검사방법.UnderlineColor = System.Drawing.Color.Transparent
        '
        'lbCt
        '
        Me.lbCt.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCt.Appearance.Options.UseFont = True
        Me.lbCt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbCt.Location = New System.Drawing.Point(342, 82)
        Me.lbCt.Name = "lbCt"
        Me.lbCt.Size = New System.Drawing.Size(80, 19)
        Me.lbCt.TabIndex = 0
        Me.lbCt.Text = "선량(mSv)"
        '
        'txtCt
        '
        Me.txtCt.Location = New System.Drawing.Point(424, 78)
        Me.txtCt.Properties.MaxLength = 8
        Me.txtCt.Name = "txtCt"
        Me.txtCt.Size = New System.Drawing.Size(80, 24)
        Me.txtCt.TabIndex = 8
        '
        'Tool이전CT
        '
        Me.Tool이전CT.CmbValue = ""
        Me.Tool이전CT.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool이전CT.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool이전CT.HeaderValue = "이전CT"
        Me.Tool이전CT.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "있음", .Score = 0, .Text = "1. 있음", .Value = "1"})
        Me.Tool이전CT.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "없음", .Score = 0, .Text = "2. 없음", .Value = "2"})
        Me.Tool이전CT.Location = New System.Drawing.Point(512, 76)
        Me.Tool이전CT.Name = "Tool이전CT"
        Me.Tool이전CT.Size = New System.Drawing.Size(300, 32)
        Me.Tool이전CT.TabIndex = 9
        Me.Tool이전CT.UnderlineColor = System.Drawing.Color.Transparent
        '
        'txtPrevYear
        '
        Me.txtPrevYear.Location = New System.Drawing.Point(818, 78)
        Me.txtPrevYear.Properties.MaxLength = 4
        Me.txtPrevYear.Name = "txtPrevYear"
        Me.txtPrevYear.Size = New System.Drawing.Size(60, 24)
        Me.txtPrevYear.TabIndex = 10
        '
        'lbPrevYear
        '
        Me.lbPrevYear.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbPrevYear.Appearance.Options.UseFont = True
        Me.lbPrevYear.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbPrevYear.Location = New System.Drawing.Point(882, 82)
        Me.lbPrevYear.Name = "lbPrevYear"
        Me.lbPrevYear.Size = New System.Drawing.Size(20, 19)
        Me.lbPrevYear.TabIndex = 0
        Me.lbPrevYear.Text = "년"
        '
        'txtPrevMonth
        '
        Me.txtPrevMonth.Location = New System.Drawing.Point(906, 78)
        Me.txtPrevMonth.Properties.MaxLength = 2
        Me.txtPrevMonth.Name = "txtPrevMonth"
        Me.txtPrevMonth.Size = New System.Drawing.Size(40, 24)
        Me.txtPrevMonth.TabIndex = 11
        '
        'lbPrevMonth
        '
        Me.lbPrevMonth.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbPrevMonth.Appearance.Options.UseFont = True
        Me.lbPrevMonth.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbPrevMonth.Location = New System.Drawing.Point(950, 82)
        Me.lbPrevMonth.Name = "lbPrevMonth"
        Me.lbPrevMonth.Size = New System.Drawing.Size(20, 19)
        Me.lbPrevMonth.TabIndex = 0
        Me.lbPrevMonth.Text = "월"
        '
        'ToolPye1
        '
        Me.ToolPye1.HeaderText = "폐결절 1"
        Me.ToolPye1.Location = New System.Drawing.Point(4, 112)
        Me.ToolPye1.Name = "ToolPye1"
        Me.ToolPye1.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye1.TabIndex = 12
        '
        'ToolPye2
        '
        Me.ToolPye2.HeaderText = "폐결절 2"
        Me.ToolPye2.Location = New System.Drawing.Point(4, 213)
        Me.ToolPye2.Name = "ToolPye2"
        Me.ToolPye2.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye2.TabIndex = 13
        '
        'ToolPye3
        '
        Me.ToolPye3.HeaderText = "폐결절 3"
        Me.ToolPye3.Location = New System.Drawing.Point(4, 314)
        Me.ToolPye3.Name = "ToolPye3"
        Me.ToolPye3.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye3.TabIndex = 14
        '
        'ToolPye4
        '
        Me.ToolPye4.HeaderText = "폐결절 4"
        Me.ToolPye4.Location = New System.Drawing.Point(4, 415)
        Me.ToolPye4.Name = "ToolPye4"
        Me.ToolPye4.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye4.TabIndex = 15
        '
        'ToolPye5
        '
        Me.ToolPye5.HeaderText = "폐결절 5"
        Me.ToolPye5.Location = New System.Drawing.Point(4, 516)
        Me.ToolPye5.Name = "ToolPye5"
        Me.ToolPye5.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye5.TabIndex = 16
        '
        'ToolPye6
        '
        Me.ToolPye6.HeaderText = "폐결절 6"
        Me.ToolPye6.Location = New System.Drawing.Point(4, 617)
        Me.ToolPye6.Name = "ToolPye6"
        Me.ToolPye6.Size = New System.Drawing.Size(835, 99)
        Me.ToolPye6.TabIndex = 17
        '
        'ToolGido
        '
        Me.ToolGido.Location = New System.Drawing.Point(845, 112)
        Me.ToolGido.Name = "ToolGido"
        Me.ToolGido.Size = New System.Drawing.Size(855, 264)
        Me.ToolGido.TabIndex = 18
        '
        'Tool판정구분
        '
        Me.Tool판정구분.CmbValue = ""
        Me.Tool판정구분.CustomSize = New System.Drawing.Size(230, 30)
        Me.Tool판정구분.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool판정구분.HeaderValue = "판정구분"
        Me.Tool판정구분.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "이상소견 없음", .Score = 0, .Text = "1. 이상소견 없음", .Value = "1"})
        Me.Tool판정구분.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "양성결절", .Score = 0, .Text = "2. 양성결절", .Value = "2"})
        Me.Tool판정구분.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "경계선 결절", .Score = 0, .Text = "3. 경계선 결절", .Value = "3"})
        Me.Tool판정구분.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "폐암 의심", .Score = 0, .Text = "4. 폐암 의심", .Value = "4"})
        Me.Tool판정구분.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "기타", .Score = 0, .Text = "5. 기타", .Value = "5"})
        Me.Tool판정구분.Location = New System.Drawing.Point(845, 382)
        Me.Tool판정구분.Name = "Tool판정구분"
        Me.Tool판정구분.Size = New System.Drawing.Size(330, 32)
        Me.Tool판정구분.TabIndex = 19
        Me.Tool판정구분.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool판정단위
        '
        Me.Tool판정단위.CmbValue = ""
        Me.Tool판정단위.CustomSize = New System.Drawing.Size(160, 30)
        Me.Tool판정단위.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool판정단위.HeaderValue = "판정단위"
        Me.Tool판정단위.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "3", .Score = 0, .Text = "1. 3", .Value = "1"})
        Me.Tool판정단위.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "4A", .Score = 0, .Text = "2. 4A", .Value = "2"})
        Me.Tool판정단위.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "4B", .Score = 0, .Text = "3. 4B", .Value = "3"})
        Me.Tool판정단위.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "4X", .Score = 0, .Text = "4. 4X", .Value = "4"})
        Me.Tool판정단위.Location = New System.Drawing.Point(1181, 382)
        Me.Tool판정단위.Name = "Tool판정단위"
        Me.Tool판정단위.Size = New System.Drawing.Size(260, 32)
        Me.Tool판정단위.TabIndex = 20
        Me.Tool판정단위.UnderlineColor = System.Drawing.Color.Transparent
        '
        'chkKita6
        '
        Me.chkKita6.Location = New System.Drawing.Point(1447, 387)
        Me.chkKita6.Name = "chkKita6"
        Me.chkKita6.Properties.Caption = "기타"
        Me.chkKita6.Size = New System.Drawing.Size(60, 22)
        Me.chkKita6.TabIndex = 21
        '
        'txtKita6
        '
        Me.txtKita6.Location = New System.Drawing.Point(1510, 384)
        Me.txtKita6.Name = "txtKita6"
        Me.txtKita6.Size = New System.Drawing.Size(190, 24)
        Me.txtKita6.TabIndex = 22
        '
        'ToolAdvisory판정
        '
        Me.ToolAdvisory판정.CreateGubun = "02"
        Me.ToolAdvisory판정.CreateKind = "09"
        Me.ToolAdvisory판정.GumjinGubun = "02"
        Me.ToolAdvisory판정.GumjinKind = "09"
        Me.ToolAdvisory판정.Header = "판정 권고사항"
        Me.ToolAdvisory판정.Value = ""
        Me.ToolAdvisory판정.Location = New System.Drawing.Point(845, 420)
        Me.ToolAdvisory판정.Name = "ToolAdvisory판정"
        Me.ToolAdvisory판정.Size = New System.Drawing.Size(425, 290)
        Me.ToolAdvisory판정.TabIndex = 23
        '
        'ToolAdvisory폐결절
        '
        Me.ToolAdvisory폐결절.CreateGubun = "02"
        Me.ToolAdvisory폐결절.CreateKind = "09"
        Me.ToolAdvisory폐결절.GumjinGubun = "02"
        Me.ToolAdvisory폐결절.GumjinKind = "09"
        Me.ToolAdvisory폐결절.Header = "폐결절 외 권고사항"
        Me.ToolAdvisory폐결절.Value = ""
        Me.ToolAdvisory폐결절.Location = New System.Drawing.Point(1275, 420)
        Me.ToolAdvisory폐결절.Name = "ToolAdvisory폐결절"
        Me.ToolAdvisory폐결절.Size = New System.Drawing.Size(425, 290)
        Me.ToolAdvisory폐결절.TabIndex = 24
        '
        'ToolClaim
        '
        Me.ToolClaim.Location = New System.Drawing.Point(4, 722)
        Me.ToolClaim.Name = "ToolClaim"
        Me.ToolClaim.Size = New System.Drawing.Size(571, 39)
        Me.ToolClaim.TabIndex = 25
        '
        'Tool상담장소
        '
        Me.Tool상담장소.CmbValue = ""
        Me.Tool상담장소.CustomSize = New System.Drawing.Size(200, 30)
        Me.Tool상담장소.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool상담장소.HeaderValue = "상담장소"
        Me.Tool상담장소.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "출장", .Score = 0, .Text = "1. 출장", .Value = "1"})
        Me.Tool상담장소.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "내원", .Score = 0, .Text = "2. 내원", .Value = "2"})
        Me.Tool상담장소.Location = New System.Drawing.Point(4, 4)
        Me.Tool상담장소.Name = "Tool상담장소"
        Me.Tool상담장소.Size = New System.Drawing.Size(300, 32)
        Me.Tool상담장소.TabIndex = 1
        Me.Tool상담장소.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Tool상담일자
        '
        Me.Tool상담일자.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool상담일자.HeaderValue = "상담일자"
        Me.Tool상담일자.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool상담일자.YmdValue = ""
        Me.Tool상담일자.Location = New System.Drawing.Point(310, 4)
        Me.Tool상담일자.Name = "Tool상담일자"
        Me.Tool상담일자.Size = New System.Drawing.Size(260, 32)
        Me.Tool상담일자.TabIndex = 2
        '
        'Tool상담의사
        '
        Me.Tool상담의사.DoctorJumin = ""
        Me.Tool상담의사.DoctorName = ""
        Me.Tool상담의사.DoctorNumber = ""
        Me.Tool상담의사.HeaderSize = New System.Drawing.Size(100, 32)
        Me.Tool상담의사.HeaderVaule = "상담의사"
        Me.Tool상담의사.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool상담의사.Location = New System.Drawing.Point(576, 4)
        Me.Tool상담의사.Name = "Tool상담의사"
        Me.Tool상담의사.Size = New System.Drawing.Size(560, 32)
        Me.Tool상담의사.TabIndex = 3
        '
        'ToolAdvisory상담
        '
        Me.ToolAdvisory상담.CreateGubun = "02"
        Me.ToolAdvisory상담.CreateKind = "09"
        Me.ToolAdvisory상담.GumjinGubun = "02"
        Me.ToolAdvisory상담.GumjinKind = "09"
        Me.ToolAdvisory상담.Header = "폐암 상담내용"
        Me.ToolAdvisory상담.Value = ""
        Me.ToolAdvisory상담.Location = New System.Drawing.Point(4, 44)
        Me.ToolAdvisory상담.Name = "ToolAdvisory상담"
        Me.ToolAdvisory상담.Size = New System.Drawing.Size(560, 194)
        Me.ToolAdvisory상담.TabIndex = 4
        '
        'ToolAdvisory금연상담
        '
        Me.ToolAdvisory금연상담.CreateGubun = "02"
        Me.ToolAdvisory금연상담.CreateKind = "09"
        Me.ToolAdvisory금연상담.GumjinGubun = "02"
        Me.ToolAdvisory금연상담.GumjinKind = "09"
        Me.ToolAdvisory금연상담.Header = "금연 상담내용"
        Me.ToolAdvisory금연상담.Value = ""
        Me.ToolAdvisory금연상담.Location = New System.Drawing.Point(570, 44)
        Me.ToolAdvisory금연상담.Name = "ToolAdvisory금연상담"
        Me.ToolAdvisory금연상담.Size = New System.Drawing.Size(560, 194)
        Me.ToolAdvisory금연상담.TabIndex = 5
        '
        'CancerSmokingCheckList1
        '
        Me.CancerSmokingCheckList1.Location = New System.Drawing.Point(4, 244)
        Me.CancerSmokingCheckList1.Name = "CancerSmokingCheckList1"
        Me.CancerSmokingCheckList1.Size = New System.Drawing.Size(726, 435)
        Me.CancerSmokingCheckList1.TabIndex = 6
        '
        'Sub폐암
        '
        Me.Controls.Add(Me.Tab폐암)
        Me.Controls.Add(Me.spnlTop)
        Me.Name = "Sub폐암"
        Me.Size = New System.Drawing.Size(1712, 880)
        CType(Me.txtKita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrevMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrevYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl상담, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl상담.ResumeLayout(False)
        Me.pnlCT.ResumeLayout(False)
        Me.Tab상담.ResumeLayout(False)
        Me.TabCT.ResumeLayout(False)
        Me.Tab폐암.ResumeLayout(False)
        Me.spnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents spnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolFee As Toolcheckup
    Friend WithEvents Tab폐암 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabCT As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Tab상담 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents pnlCT As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl상담 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Tool검진장소 As ToolComboBox
    Friend WithEvents Tool검진일자 As ToolDate
    Friend WithEvents Tool판정일자 As ToolDate
    Friend WithEvents ToolPwd As ToolComboBox
    Friend WithEvents Tool판정의사 As ToolDoctors
    Friend WithEvents Tool판독의사 As ToolDoctors
    Friend WithEvents Tool검사방법 As ToolComboBox
    Friend WithEvents lbCt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tool이전CT As ToolComboBox
    Friend WithEvents txtPrevYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbPrevYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrevMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbPrevMonth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolPye1 As CancerPyeTool
    Friend WithEvents ToolPye2 As CancerPyeTool
    Friend WithEvents ToolPye3 As CancerPyeTool
    Friend WithEvents ToolPye4 As CancerPyeTool
    Friend WithEvents ToolPye5 As CancerPyeTool
    Friend WithEvents ToolPye6 As CancerPyeTool
    Friend WithEvents ToolGido As CancerPyeGido
    Friend WithEvents Tool판정구분 As ToolComboBox
    Friend WithEvents Tool판정단위 As ToolComboBox
    Friend WithEvents chkKita6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtKita6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolAdvisory판정 As ToolAdvisory
    Friend WithEvents ToolAdvisory폐결절 As ToolAdvisory
    Friend WithEvents ToolClaim As CancerClaim
    Friend WithEvents Tool상담장소 As ToolComboBox
    Friend WithEvents Tool상담일자 As ToolDate
    Friend WithEvents Tool상담의사 As ToolDoctors
    Friend WithEvents ToolAdvisory상담 As ToolAdvisory
    Friend WithEvents ToolAdvisory금연상담 As ToolAdvisory
    Friend WithEvents CancerSmokingCheckList1 As CancerSmokingCheckList
End Class
