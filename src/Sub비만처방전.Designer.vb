<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub비만처방전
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
        Me.lbTitle = New DevExpress.XtraEditors.LabelControl()
        Me.chkStatus = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolOw1 = New ToolComboBox()
        Me.ToolOw2 = New ToolComboBox()
        Me.ToolOw3 = New ToolComboBox()
        Me.chk4Status = New DevExpress.XtraEditors.CheckEdit()
        Me.lbHead1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4pLow = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4kgGoal = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4Month = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4kgLoss = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead5 = New DevExpress.XtraEditors.LabelControl()
        Me.chk5_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt5_9 = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead6 = New DevExpress.XtraEditors.LabelControl()
        Me.chk6_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk6_11 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt6_11 = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt7 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4pLow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4kgGoal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4Month.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4kgLoss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk6_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTitle
        '
        Me.lbTitle.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTitle.Appearance.Options.UseBackColor = True
        Me.lbTitle.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTitle.Appearance.Options.UseFont = True
        Me.lbTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTitle.Location = New System.Drawing.Point(0, 0)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(342, 28)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "비만 처방전"
        '
        'chkStatus
        '
        Me.chkStatus.Location = New System.Drawing.Point(4, 34)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Properties.Caption = "비만 처방"
        Me.chkStatus.Size = New System.Drawing.Size(334, 22)
        Me.chkStatus.TabIndex = 1
        '
        'ToolOw1
        '
        Me.ToolOw1.CmbValue = ""
        Me.ToolOw1.CustomSize = New System.Drawing.Size(224, 30)
        Me.ToolOw1.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolOw1.HeaderValue = "1. 체중"
        Me.ToolOw1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "정상", .Score = 0, .Text = "1. 정상", .Value = "1"})
        Me.ToolOw1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "과체중", .Score = 0, .Text = "2. 과체중", .Value = "2"})
        Me.ToolOw1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "비만", .Score = 0, .Text = "3. 비만", .Value = "3"})
        Me.ToolOw1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "고도비만", .Score = 0, .Text = "4. 고도비만", .Value = "4"})
        Me.ToolOw1.Location = New System.Drawing.Point(4, 62)
        Me.ToolOw1.Name = "ToolOw1"
        Me.ToolOw1.Size = New System.Drawing.Size(334, 32)
        Me.ToolOw1.TabIndex = 2
        Me.ToolOw1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolOw2
        '
        Me.ToolOw2.CmbValue = ""
        Me.ToolOw2.CustomSize = New System.Drawing.Size(224, 30)
        Me.ToolOw2.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolOw2.HeaderValue = "2. 복부비만"
        Me.ToolOw2.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolOw2.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolOw2.Location = New System.Drawing.Point(4, 98)
        Me.ToolOw2.Name = "ToolOw2"
        Me.ToolOw2.Size = New System.Drawing.Size(334, 32)
        Me.ToolOw2.TabIndex = 3
        Me.ToolOw2.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolOw3
        '
        Me.ToolOw3.CmbValue = ""
        Me.ToolOw3.CustomSize = New System.Drawing.Size(224, 30)
        Me.ToolOw3.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolOw3.HeaderValue = "3. 질병발생위험"
        Me.ToolOw3.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "낮음", .Score = 0, .Text = "1. 낮음", .Value = "1"})
        Me.ToolOw3.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "보통", .Score = 0, .Text = "2. 보통", .Value = "2"})
        Me.ToolOw3.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "높음", .Score = 0, .Text = "3. 높음", .Value = "3"})
        Me.ToolOw3.Location = New System.Drawing.Point(4, 134)
        Me.ToolOw3.Name = "ToolOw3"
        Me.ToolOw3.Size = New System.Drawing.Size(334, 32)
        Me.ToolOw3.TabIndex = 4
        Me.ToolOw3.UnderlineColor = System.Drawing.Color.Transparent
        '
        'chk4Status
        '
        Me.chk4Status.Location = New System.Drawing.Point(12, 170)
        Me.chk4Status.Name = "chk4Status"
        Me.chk4Status.Properties.Caption = "4. 체중 목표 해당없음"
        Me.chk4Status.Size = New System.Drawing.Size(322, 22)
        Me.chk4Status.TabIndex = 5
        '
        'lbHead1
        '
        Me.lbHead1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead1.Location = New System.Drawing.Point(12, 197)
        Me.lbHead1.Name = "lbHead1"
        Me.lbHead1.Size = New System.Drawing.Size(110, 19)
        Me.lbHead1.TabIndex = 0
        Me.lbHead1.Text = "% 까지 낮춤"
        '
        'txt4pLow
        '
        Me.txt4pLow.Location = New System.Drawing.Point(124, 194)
        Me.txt4pLow.Name = "txt4pLow"
        Me.txt4pLow.Size = New System.Drawing.Size(210, 24)
        Me.txt4pLow.TabIndex = 6
        '
        'lbHead2
        '
        Me.lbHead2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead2.Location = New System.Drawing.Point(12, 225)
        Me.lbHead2.Name = "lbHead2"
        Me.lbHead2.Size = New System.Drawing.Size(110, 19)
        Me.lbHead2.TabIndex = 0
        Me.lbHead2.Text = "Kg 목표"
        '
        'txt4kgGoal
        '
        Me.txt4kgGoal.Location = New System.Drawing.Point(124, 222)
        Me.txt4kgGoal.Name = "txt4kgGoal"
        Me.txt4kgGoal.Size = New System.Drawing.Size(210, 24)
        Me.txt4kgGoal.TabIndex = 7
        '
        'lbHead3
        '
        Me.lbHead3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead3.Location = New System.Drawing.Point(12, 253)
        Me.lbHead3.Name = "lbHead3"
        Me.lbHead3.Size = New System.Drawing.Size(110, 19)
        Me.lbHead3.TabIndex = 0
        Me.lbHead3.Text = "개월"
        '
        'txt4Month
        '
        Me.txt4Month.Location = New System.Drawing.Point(124, 250)
        Me.txt4Month.Name = "txt4Month"
        Me.txt4Month.Size = New System.Drawing.Size(210, 24)
        Me.txt4Month.TabIndex = 8
        '
        'lbHead4
        '
        Me.lbHead4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead4.Location = New System.Drawing.Point(12, 281)
        Me.lbHead4.Name = "lbHead4"
        Me.lbHead4.Size = New System.Drawing.Size(110, 19)
        Me.lbHead4.TabIndex = 0
        Me.lbHead4.Text = "Kg 감량"
        '
        'txt4kgLoss
        '
        Me.txt4kgLoss.Location = New System.Drawing.Point(124, 278)
        Me.txt4kgLoss.Name = "txt4kgLoss"
        Me.txt4kgLoss.Size = New System.Drawing.Size(210, 24)
        Me.txt4kgLoss.TabIndex = 9
        '
        'lbHead5
        '
        Me.lbHead5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead5.Appearance.Options.UseFont = True
        Me.lbHead5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead5.Location = New System.Drawing.Point(4, 306)
        Me.lbHead5.Name = "lbHead5"
        Me.lbHead5.Size = New System.Drawing.Size(334, 20)
        Me.lbHead5.TabIndex = 0
        Me.lbHead5.Text = "5. 식사 처방"
        '
        'chk5_1
        '
        Me.chk5_1.Location = New System.Drawing.Point(12, 330)
        Me.chk5_1.Name = "chk5_1"
        Me.chk5_1.Properties.Caption = "5-1"
        Me.chk5_1.Size = New System.Drawing.Size(322, 22)
        Me.chk5_1.TabIndex = 11
        '
        'chk5_2
        '
        Me.chk5_2.Location = New System.Drawing.Point(12, 354)
        Me.chk5_2.Name = "chk5_2"
        Me.chk5_2.Properties.Caption = "5-2"
        Me.chk5_2.Size = New System.Drawing.Size(322, 22)
        Me.chk5_2.TabIndex = 12
        '
        'chk5_3
        '
        Me.chk5_3.Location = New System.Drawing.Point(12, 378)
        Me.chk5_3.Name = "chk5_3"
        Me.chk5_3.Properties.Caption = "5-3"
        Me.chk5_3.Size = New System.Drawing.Size(322, 22)
        Me.chk5_3.TabIndex = 13
        '
        'chk5_4
        '
        Me.chk5_4.Location = New System.Drawing.Point(12, 402)
        Me.chk5_4.Name = "chk5_4"
        Me.chk5_4.Properties.Caption = "5-4"
        Me.chk5_4.Size = New System.Drawing.Size(322, 22)
        Me.chk5_4.TabIndex = 14
        '
        'chk5_5
        '
        Me.chk5_5.Location = New System.Drawing.Point(12, 426)
        Me.chk5_5.Name = "chk5_5"
        Me.chk5_5.Properties.Caption = "5-5"
        Me.chk5_5.Size = New System.Drawing.Size(322, 22)
        Me.chk5_5.TabIndex = 15
        '
        'chk5_6
        '
        Me.chk5_6.Location = New System.Drawing.Point(12, 450)
        Me.chk5_6.Name = "chk5_6"
        Me.chk5_6.Properties.Caption = "5-6"
        Me.chk5_6.Size = New System.Drawing.Size(322, 22)
        Me.chk5_6.TabIndex = 16
        '
        'chk5_7
        '
        Me.chk5_7.Location = New System.Drawing.Point(12, 474)
        Me.chk5_7.Name = "chk5_7"
        Me.chk5_7.Properties.Caption = "5-7"
        Me.chk5_7.Size = New System.Drawing.Size(322, 22)
        Me.chk5_7.TabIndex = 17
        '
        'chk5_8
        '
        Me.chk5_8.Location = New System.Drawing.Point(12, 498)
        Me.chk5_8.Name = "chk5_8"
        Me.chk5_8.Properties.Caption = "5-8"
        Me.chk5_8.Size = New System.Drawing.Size(322, 22)
        Me.chk5_8.TabIndex = 18
        '
        'chk5_9
        '
        Me.chk5_9.Location = New System.Drawing.Point(12, 522)
        Me.chk5_9.Name = "chk5_9"
        Me.chk5_9.Properties.Caption = "기타"
        Me.chk5_9.Size = New System.Drawing.Size(322, 22)
        Me.chk5_9.TabIndex = 19
        '
        'txt5_9
        '
        Me.txt5_9.Location = New System.Drawing.Point(28, 546)
        Me.txt5_9.Name = "txt5_9"
        Me.txt5_9.Size = New System.Drawing.Size(306, 24)
        Me.txt5_9.TabIndex = 20
        '
        'lbHead6
        '
        Me.lbHead6.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead6.Appearance.Options.UseFont = True
        Me.lbHead6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead6.Location = New System.Drawing.Point(4, 574)
        Me.lbHead6.Name = "lbHead6"
        Me.lbHead6.Size = New System.Drawing.Size(334, 20)
        Me.lbHead6.TabIndex = 0
        Me.lbHead6.Text = "6. 운동/행동 처방"
        '
        'chk6_1
        '
        Me.chk6_1.Location = New System.Drawing.Point(12, 598)
        Me.chk6_1.Name = "chk6_1"
        Me.chk6_1.Properties.Caption = "6-1"
        Me.chk6_1.Size = New System.Drawing.Size(322, 22)
        Me.chk6_1.TabIndex = 22
        '
        'chk6_2
        '
        Me.chk6_2.Location = New System.Drawing.Point(12, 622)
        Me.chk6_2.Name = "chk6_2"
        Me.chk6_2.Properties.Caption = "6-2"
        Me.chk6_2.Size = New System.Drawing.Size(322, 22)
        Me.chk6_2.TabIndex = 23
        '
        'chk6_3
        '
        Me.chk6_3.Location = New System.Drawing.Point(12, 646)
        Me.chk6_3.Name = "chk6_3"
        Me.chk6_3.Properties.Caption = "6-3"
        Me.chk6_3.Size = New System.Drawing.Size(322, 22)
        Me.chk6_3.TabIndex = 24
        '
        'chk6_4
        '
        Me.chk6_4.Location = New System.Drawing.Point(12, 670)
        Me.chk6_4.Name = "chk6_4"
        Me.chk6_4.Properties.Caption = "6-4"
        Me.chk6_4.Size = New System.Drawing.Size(322, 22)
        Me.chk6_4.TabIndex = 25
        '
        'chk6_5
        '
        Me.chk6_5.Location = New System.Drawing.Point(12, 694)
        Me.chk6_5.Name = "chk6_5"
        Me.chk6_5.Properties.Caption = "6-5"
        Me.chk6_5.Size = New System.Drawing.Size(322, 22)
        Me.chk6_5.TabIndex = 26
        '
        'chk6_6
        '
        Me.chk6_6.Location = New System.Drawing.Point(12, 718)
        Me.chk6_6.Name = "chk6_6"
        Me.chk6_6.Properties.Caption = "6-6"
        Me.chk6_6.Size = New System.Drawing.Size(322, 22)
        Me.chk6_6.TabIndex = 27
        '
        'chk6_7
        '
        Me.chk6_7.Location = New System.Drawing.Point(12, 742)
        Me.chk6_7.Name = "chk6_7"
        Me.chk6_7.Properties.Caption = "6-7"
        Me.chk6_7.Size = New System.Drawing.Size(322, 22)
        Me.chk6_7.TabIndex = 28
        '
        'chk6_8
        '
        Me.chk6_8.Location = New System.Drawing.Point(12, 766)
        Me.chk6_8.Name = "chk6_8"
        Me.chk6_8.Properties.Caption = "6-8"
        Me.chk6_8.Size = New System.Drawing.Size(322, 22)
        Me.chk6_8.TabIndex = 29
        '
        'chk6_9
        '
        Me.chk6_9.Location = New System.Drawing.Point(12, 790)
        Me.chk6_9.Name = "chk6_9"
        Me.chk6_9.Properties.Caption = "6-9"
        Me.chk6_9.Size = New System.Drawing.Size(322, 22)
        Me.chk6_9.TabIndex = 30
        '
        'chk6_10
        '
        Me.chk6_10.Location = New System.Drawing.Point(12, 814)
        Me.chk6_10.Name = "chk6_10"
        Me.chk6_10.Properties.Caption = "6-10"
        Me.chk6_10.Size = New System.Drawing.Size(322, 22)
        Me.chk6_10.TabIndex = 31
        '
        'chk6_11
        '
        Me.chk6_11.Location = New System.Drawing.Point(12, 838)
        Me.chk6_11.Name = "chk6_11"
        Me.chk6_11.Properties.Caption = "기타"
        Me.chk6_11.Size = New System.Drawing.Size(322, 22)
        Me.chk6_11.TabIndex = 32
        '
        'txt6_11
        '
        Me.txt6_11.Location = New System.Drawing.Point(28, 862)
        Me.txt6_11.Name = "txt6_11"
        Me.txt6_11.Size = New System.Drawing.Size(306, 24)
        Me.txt6_11.TabIndex = 33
        '
        'lbHead7
        '
        Me.lbHead7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead7.Appearance.Options.UseFont = True
        Me.lbHead7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead7.Location = New System.Drawing.Point(4, 890)
        Me.lbHead7.Name = "lbHead7"
        Me.lbHead7.Size = New System.Drawing.Size(334, 20)
        Me.lbHead7.TabIndex = 0
        Me.lbHead7.Text = "7. 기타"
        '
        'txt7
        '
        Me.txt7.Location = New System.Drawing.Point(12, 912)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(322, 60)
        Me.txt7.TabIndex = 34
        '
        'Sub비만처방전
        '
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.lbHead7)
        Me.Controls.Add(Me.txt6_11)
        Me.Controls.Add(Me.chk6_11)
        Me.Controls.Add(Me.chk6_10)
        Me.Controls.Add(Me.chk6_9)
        Me.Controls.Add(Me.chk6_8)
        Me.Controls.Add(Me.chk6_7)
        Me.Controls.Add(Me.chk6_6)
        Me.Controls.Add(Me.chk6_5)
        Me.Controls.Add(Me.chk6_4)
        Me.Controls.Add(Me.chk6_3)
        Me.Controls.Add(Me.chk6_2)
        Me.Controls.Add(Me.chk6_1)
        Me.Controls.Add(Me.lbHead6)
        Me.Controls.Add(Me.txt5_9)
        Me.Controls.Add(Me.chk5_9)
        Me.Controls.Add(Me.chk5_8)
        Me.Controls.Add(Me.chk5_7)
        Me.Controls.Add(Me.chk5_6)
        Me.Controls.Add(Me.chk5_5)
        Me.Controls.Add(Me.chk5_4)
        Me.Controls.Add(Me.chk5_3)
        Me.Controls.Add(Me.chk5_2)
        Me.Controls.Add(Me.chk5_1)
        Me.Controls.Add(Me.lbHead5)
        Me.Controls.Add(Me.txt4kgLoss)
        Me.Controls.Add(Me.lbHead4)
        Me.Controls.Add(Me.txt4Month)
        Me.Controls.Add(Me.lbHead3)
        Me.Controls.Add(Me.txt4kgGoal)
        Me.Controls.Add(Me.lbHead2)
        Me.Controls.Add(Me.txt4pLow)
        Me.Controls.Add(Me.lbHead1)
        Me.Controls.Add(Me.chk4Status)
        Me.Controls.Add(Me.ToolOw3)
        Me.Controls.Add(Me.ToolOw2)
        Me.Controls.Add(Me.ToolOw1)
        Me.Controls.Add(Me.chkStatus)
        Me.Controls.Add(Me.lbTitle)
        Me.Name = "Sub비만처방전"
        Me.Size = New System.Drawing.Size(342, 1107)
        CType(Me.txt7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk6_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4kgLoss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Month.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4kgGoal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4pLow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolOw1 As ToolComboBox
    Friend WithEvents ToolOw2 As ToolComboBox
    Friend WithEvents ToolOw3 As ToolComboBox
    Friend WithEvents chk4Status As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbHead1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4pLow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4kgGoal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4Month As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4kgLoss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk5_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt5_9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk6_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk6_11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt6_11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt7 As DevExpress.XtraEditors.MemoEdit
End Class
