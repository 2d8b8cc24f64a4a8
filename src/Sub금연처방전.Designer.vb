<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub금연처방전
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
        Me.ToolSk = New ToolComboBox()
        Me.ToolNicotine = New ToolComboBox()
        Me.ToolPlan = New ToolComboBox()
        Me.lbHead1 = New DevExpress.XtraEditors.LabelControl()
        Me.chk4_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk4_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt4_5 = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead2 = New DevExpress.XtraEditors.LabelControl()
        Me.chk5_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt5_6 = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt6 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbTitle.Size = New System.Drawing.Size(281, 28)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "금연 처방전"
        '
        'chkStatus
        '
        Me.chkStatus.Location = New System.Drawing.Point(4, 34)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Properties.Caption = "금연 처방"
        Me.chkStatus.Size = New System.Drawing.Size(273, 22)
        Me.chkStatus.TabIndex = 1
        '
        'ToolSk
        '
        Me.ToolSk.CmbValue = ""
        Me.ToolSk.CustomSize = New System.Drawing.Size(163, 30)
        Me.ToolSk.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolSk.HeaderValue = "1. 흡연상태"
        Me.ToolSk.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "흡연", .Score = 0, .Text = "1. 흡연", .Value = "1"})
        Me.ToolSk.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "과거흡연", .Score = 0, .Text = "2. 과거흡연", .Value = "2"})
        Me.ToolSk.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "비흡연", .Score = 0, .Text = "3. 비흡연", .Value = "3"})
        Me.ToolSk.Location = New System.Drawing.Point(4, 62)
        Me.ToolSk.Name = "ToolSk"
        Me.ToolSk.Size = New System.Drawing.Size(273, 32)
        Me.ToolSk.TabIndex = 2
        Me.ToolSk.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolNicotine
        '
        Me.ToolNicotine.CmbValue = ""
        Me.ToolNicotine.CustomSize = New System.Drawing.Size(163, 30)
        Me.ToolNicotine.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolNicotine.HeaderValue = "2. 니코틴의존"
        Me.ToolNicotine.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "낮음", .Score = 0, .Text = "1. 낮음", .Value = "1"})
        Me.ToolNicotine.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "중간", .Score = 0, .Text = "2. 중간", .Value = "2"})
        Me.ToolNicotine.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "높음", .Score = 0, .Text = "3. 높음", .Value = "3"})
        Me.ToolNicotine.Location = New System.Drawing.Point(4, 98)
        Me.ToolNicotine.Name = "ToolNicotine"
        Me.ToolNicotine.Size = New System.Drawing.Size(273, 32)
        Me.ToolNicotine.TabIndex = 3
        Me.ToolNicotine.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolPlan
        '
        Me.ToolPlan.CmbValue = ""
        Me.ToolPlan.CustomSize = New System.Drawing.Size(163, 30)
        Me.ToolPlan.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolPlan.HeaderValue = "3. 금연계획"
        Me.ToolPlan.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "1개월 이내", .Score = 0, .Text = "1. 1개월 이내", .Value = "1"})
        Me.ToolPlan.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "6개월 이내", .Score = 0, .Text = "2. 6개월 이내", .Value = "2"})
        Me.ToolPlan.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "계획 없음", .Score = 0, .Text = "3. 계획 없음", .Value = "3"})
        Me.ToolPlan.Location = New System.Drawing.Point(4, 134)
        Me.ToolPlan.Name = "ToolPlan"
        Me.ToolPlan.Size = New System.Drawing.Size(273, 32)
        Me.ToolPlan.TabIndex = 4
        Me.ToolPlan.UnderlineColor = System.Drawing.Color.Transparent
        '
        'lbHead1
        '
        Me.lbHead1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead1.Appearance.Options.UseFont = True
        Me.lbHead1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead1.Location = New System.Drawing.Point(4, 170)
        Me.lbHead1.Name = "lbHead1"
        Me.lbHead1.Size = New System.Drawing.Size(273, 20)
        Me.lbHead1.TabIndex = 0
        Me.lbHead1.Text = "4. 금연 방법"
        '
        'chk4_1
        '
        Me.chk4_1.Location = New System.Drawing.Point(12, 194)
        Me.chk4_1.Name = "chk4_1"
        Me.chk4_1.Properties.Caption = "상담 및 교육"
        Me.chk4_1.Size = New System.Drawing.Size(261, 22)
        Me.chk4_1.TabIndex = 6
        '
        'chk4_2
        '
        Me.chk4_2.Location = New System.Drawing.Point(12, 218)
        Me.chk4_2.Name = "chk4_2"
        Me.chk4_2.Properties.Caption = "약물처방"
        Me.chk4_2.Size = New System.Drawing.Size(261, 22)
        Me.chk4_2.TabIndex = 7
        '
        'chk4_2_1
        '
        Me.chk4_2_1.Location = New System.Drawing.Point(28, 242)
        Me.chk4_2_1.Name = "chk4_2_1"
        Me.chk4_2_1.Properties.Caption = "니코틴 대체요법"
        Me.chk4_2_1.Size = New System.Drawing.Size(245, 22)
        Me.chk4_2_1.TabIndex = 8
        '
        'chk4_2_2
        '
        Me.chk4_2_2.Location = New System.Drawing.Point(28, 266)
        Me.chk4_2_2.Name = "chk4_2_2"
        Me.chk4_2_2.Properties.Caption = "부프로피온"
        Me.chk4_2_2.Size = New System.Drawing.Size(245, 22)
        Me.chk4_2_2.TabIndex = 9
        '
        'chk4_2_3
        '
        Me.chk4_2_3.Location = New System.Drawing.Point(28, 290)
        Me.chk4_2_3.Name = "chk4_2_3"
        Me.chk4_2_3.Properties.Caption = "바레니클린"
        Me.chk4_2_3.Size = New System.Drawing.Size(245, 22)
        Me.chk4_2_3.TabIndex = 10
        '
        'chk4_3
        '
        Me.chk4_3.Location = New System.Drawing.Point(12, 314)
        Me.chk4_3.Name = "chk4_3"
        Me.chk4_3.Properties.Caption = "금연 프로그램"
        Me.chk4_3.Size = New System.Drawing.Size(261, 22)
        Me.chk4_3.TabIndex = 11
        '
        'chk4_4
        '
        Me.chk4_4.Location = New System.Drawing.Point(12, 338)
        Me.chk4_4.Name = "chk4_4"
        Me.chk4_4.Properties.Caption = "금연 안내문"
        Me.chk4_4.Size = New System.Drawing.Size(261, 22)
        Me.chk4_4.TabIndex = 12
        '
        'chk4_5
        '
        Me.chk4_5.Location = New System.Drawing.Point(12, 362)
        Me.chk4_5.Name = "chk4_5"
        Me.chk4_5.Properties.Caption = "기타"
        Me.chk4_5.Size = New System.Drawing.Size(261, 22)
        Me.chk4_5.TabIndex = 13
        '
        'txt4_5
        '
        Me.txt4_5.Location = New System.Drawing.Point(28, 386)
        Me.txt4_5.Name = "txt4_5"
        Me.txt4_5.Size = New System.Drawing.Size(245, 24)
        Me.txt4_5.TabIndex = 14
        '
        'lbHead2
        '
        Me.lbHead2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead2.Appearance.Options.UseFont = True
        Me.lbHead2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead2.Location = New System.Drawing.Point(4, 414)
        Me.lbHead2.Name = "lbHead2"
        Me.lbHead2.Size = New System.Drawing.Size(273, 20)
        Me.lbHead2.TabIndex = 0
        Me.lbHead2.Text = "5. 흡연 욕구 대처"
        '
        'chk5_1
        '
        Me.chk5_1.Location = New System.Drawing.Point(12, 438)
        Me.chk5_1.Name = "chk5_1"
        Me.chk5_1.Properties.Caption = "충분한 물 마시기"
        Me.chk5_1.Size = New System.Drawing.Size(261, 22)
        Me.chk5_1.TabIndex = 16
        '
        'chk5_2
        '
        Me.chk5_2.Location = New System.Drawing.Point(12, 462)
        Me.chk5_2.Name = "chk5_2"
        Me.chk5_2.Properties.Caption = "간식"
        Me.chk5_2.Size = New System.Drawing.Size(261, 22)
        Me.chk5_2.TabIndex = 17
        '
        'chk5_3
        '
        Me.chk5_3.Location = New System.Drawing.Point(12, 486)
        Me.chk5_3.Name = "chk5_3"
        Me.chk5_3.Properties.Caption = "목욕/샤워"
        Me.chk5_3.Size = New System.Drawing.Size(261, 22)
        Me.chk5_3.TabIndex = 18
        '
        'chk5_4
        '
        Me.chk5_4.Location = New System.Drawing.Point(12, 510)
        Me.chk5_4.Name = "chk5_4"
        Me.chk5_4.Properties.Caption = "명상"
        Me.chk5_4.Size = New System.Drawing.Size(261, 22)
        Me.chk5_4.TabIndex = 19
        '
        'chk5_5
        '
        Me.chk5_5.Location = New System.Drawing.Point(12, 534)
        Me.chk5_5.Name = "chk5_5"
        Me.chk5_5.Properties.Caption = "산책"
        Me.chk5_5.Size = New System.Drawing.Size(261, 22)
        Me.chk5_5.TabIndex = 20
        '
        'chk5_6
        '
        Me.chk5_6.Location = New System.Drawing.Point(12, 558)
        Me.chk5_6.Name = "chk5_6"
        Me.chk5_6.Properties.Caption = "기타"
        Me.chk5_6.Size = New System.Drawing.Size(261, 22)
        Me.chk5_6.TabIndex = 21
        '
        'txt5_6
        '
        Me.txt5_6.Location = New System.Drawing.Point(28, 582)
        Me.txt5_6.Name = "txt5_6"
        Me.txt5_6.Size = New System.Drawing.Size(245, 24)
        Me.txt5_6.TabIndex = 22
        '
        'lbHead3
        '
        Me.lbHead3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead3.Appearance.Options.UseFont = True
        Me.lbHead3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead3.Location = New System.Drawing.Point(4, 610)
        Me.lbHead3.Name = "lbHead3"
        Me.lbHead3.Size = New System.Drawing.Size(273, 20)
        Me.lbHead3.TabIndex = 0
        Me.lbHead3.Text = "6. 기타"
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(12, 632)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(261, 60)
        Me.txt6.TabIndex = 23
        '
        'Sub금연처방전
        '
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.lbHead3)
        Me.Controls.Add(Me.txt5_6)
        Me.Controls.Add(Me.chk5_6)
        Me.Controls.Add(Me.chk5_5)
        Me.Controls.Add(Me.chk5_4)
        Me.Controls.Add(Me.chk5_3)
        Me.Controls.Add(Me.chk5_2)
        Me.Controls.Add(Me.chk5_1)
        Me.Controls.Add(Me.lbHead2)
        Me.Controls.Add(Me.txt4_5)
        Me.Controls.Add(Me.chk4_5)
        Me.Controls.Add(Me.chk4_4)
        Me.Controls.Add(Me.chk4_3)
        Me.Controls.Add(Me.chk4_2_3)
        Me.Controls.Add(Me.chk4_2_2)
        Me.Controls.Add(Me.chk4_2_1)
        Me.Controls.Add(Me.chk4_2)
        Me.Controls.Add(Me.chk4_1)
        Me.Controls.Add(Me.lbHead1)
        Me.Controls.Add(Me.ToolPlan)
        Me.Controls.Add(Me.ToolNicotine)
        Me.Controls.Add(Me.ToolSk)
        Me.Controls.Add(Me.chkStatus)
        Me.Controls.Add(Me.lbTitle)
        Me.Name = "Sub금연처방전"
        Me.Size = New System.Drawing.Size(281, 1107)
        CType(Me.txt6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolSk As ToolComboBox
    Friend WithEvents ToolNicotine As ToolComboBox
    Friend WithEvents ToolPlan As ToolComboBox
    Friend WithEvents lbHead1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk4_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt4_5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk5_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk5_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt5_6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt6 As DevExpress.XtraEditors.MemoEdit
End Class
