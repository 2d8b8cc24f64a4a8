<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub음주절주처방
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
        Me.lbHead1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtScore = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead2 = New DevExpress.XtraEditors.LabelControl()
        Me.chk0_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk0_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt0_8 = New DevExpress.XtraEditors.TextEdit()
        Me.ToolState = New ToolComboBox()
        Me.lbHead3 = New DevExpress.XtraEditors.LabelControl()
        Me.chk2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_3_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_3_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lbHead4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt3 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk0_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt0_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_3_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbTitle.Size = New System.Drawing.Size(285, 28)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "음주/절주 처방전"
        '
        'chkStatus
        '
        Me.chkStatus.Location = New System.Drawing.Point(4, 34)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Properties.Caption = "음주/절주 처방"
        Me.chkStatus.Size = New System.Drawing.Size(277, 22)
        Me.chkStatus.TabIndex = 1
        '
        'lbHead1
        '
        Me.lbHead1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead1.Location = New System.Drawing.Point(12, 65)
        Me.lbHead1.Name = "lbHead1"
        Me.lbHead1.Size = New System.Drawing.Size(110, 19)
        Me.lbHead1.TabIndex = 0
        Me.lbHead1.Text = "점수"
        '
        'txtScore
        '
        Me.txtScore.Location = New System.Drawing.Point(124, 62)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.Size = New System.Drawing.Size(153, 24)
        Me.txtScore.TabIndex = 2
        '
        'lbHead2
        '
        Me.lbHead2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead2.Appearance.Options.UseFont = True
        Me.lbHead2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead2.Location = New System.Drawing.Point(4, 90)
        Me.lbHead2.Name = "lbHead2"
        Me.lbHead2.Size = New System.Drawing.Size(277, 20)
        Me.lbHead2.TabIndex = 0
        Me.lbHead2.Text = "질환 유무"
        '
        'chk0_1
        '
        Me.chk0_1.Location = New System.Drawing.Point(12, 114)
        Me.chk0_1.Name = "chk0_1"
        Me.chk0_1.Properties.Caption = "고혈압"
        Me.chk0_1.Size = New System.Drawing.Size(265, 22)
        Me.chk0_1.TabIndex = 4
        '
        'chk0_2
        '
        Me.chk0_2.Location = New System.Drawing.Point(12, 138)
        Me.chk0_2.Name = "chk0_2"
        Me.chk0_2.Properties.Caption = "당뇨병"
        Me.chk0_2.Size = New System.Drawing.Size(265, 22)
        Me.chk0_2.TabIndex = 5
        '
        'chk0_3
        '
        Me.chk0_3.Location = New System.Drawing.Point(12, 162)
        Me.chk0_3.Name = "chk0_3"
        Me.chk0_3.Properties.Caption = "간질환"
        Me.chk0_3.Size = New System.Drawing.Size(265, 22)
        Me.chk0_3.TabIndex = 6
        '
        'chk0_4
        '
        Me.chk0_4.Location = New System.Drawing.Point(12, 186)
        Me.chk0_4.Name = "chk0_4"
        Me.chk0_4.Properties.Caption = "위장질환"
        Me.chk0_4.Size = New System.Drawing.Size(265, 22)
        Me.chk0_4.TabIndex = 7
        '
        'chk0_5
        '
        Me.chk0_5.Location = New System.Drawing.Point(12, 210)
        Me.chk0_5.Name = "chk0_5"
        Me.chk0_5.Properties.Caption = "심장질환"
        Me.chk0_5.Size = New System.Drawing.Size(265, 22)
        Me.chk0_5.TabIndex = 8
        '
        'chk0_6
        '
        Me.chk0_6.Location = New System.Drawing.Point(12, 234)
        Me.chk0_6.Name = "chk0_6"
        Me.chk0_6.Properties.Caption = "뇌졸중"
        Me.chk0_6.Size = New System.Drawing.Size(265, 22)
        Me.chk0_6.TabIndex = 9
        '
        'chk0_7
        '
        Me.chk0_7.Location = New System.Drawing.Point(12, 258)
        Me.chk0_7.Name = "chk0_7"
        Me.chk0_7.Properties.Caption = "우울증"
        Me.chk0_7.Size = New System.Drawing.Size(265, 22)
        Me.chk0_7.TabIndex = 10
        '
        'chk0_8
        '
        Me.chk0_8.Location = New System.Drawing.Point(12, 282)
        Me.chk0_8.Name = "chk0_8"
        Me.chk0_8.Properties.Caption = "기타"
        Me.chk0_8.Size = New System.Drawing.Size(265, 22)
        Me.chk0_8.TabIndex = 11
        '
        'txt0_8
        '
        Me.txt0_8.Location = New System.Drawing.Point(28, 306)
        Me.txt0_8.Name = "txt0_8"
        Me.txt0_8.Size = New System.Drawing.Size(249, 24)
        Me.txt0_8.TabIndex = 12
        '
        'ToolState
        '
        Me.ToolState.CmbValue = ""
        Me.ToolState.CustomSize = New System.Drawing.Size(167, 30)
        Me.ToolState.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolState.HeaderValue = "1. 음주상태"
        Me.ToolState.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "적정음주", .Score = 0, .Text = "1. 적정음주", .Value = "1"})
        Me.ToolState.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "위험음주", .Score = 0, .Text = "2. 위험음주", .Value = "2"})
        Me.ToolState.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "알코올사용장애 의심", .Score = 0, .Text = "3. 알코올사용장애 의심", .Value = "3"})
        Me.ToolState.Location = New System.Drawing.Point(4, 334)
        Me.ToolState.Name = "ToolState"
        Me.ToolState.Size = New System.Drawing.Size(277, 32)
        Me.ToolState.TabIndex = 13
        Me.ToolState.UnderlineColor = System.Drawing.Color.Transparent
        '
        'lbHead3
        '
        Me.lbHead3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead3.Appearance.Options.UseFont = True
        Me.lbHead3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead3.Location = New System.Drawing.Point(4, 370)
        Me.lbHead3.Name = "lbHead3"
        Me.lbHead3.Size = New System.Drawing.Size(277, 20)
        Me.lbHead3.TabIndex = 0
        Me.lbHead3.Text = "2. 처방"
        '
        'chk2_1
        '
        Me.chk2_1.Location = New System.Drawing.Point(12, 394)
        Me.chk2_1.Name = "chk2_1"
        Me.chk2_1.Properties.Caption = "2-1. 금주"
        Me.chk2_1.Size = New System.Drawing.Size(265, 22)
        Me.chk2_1.TabIndex = 15
        '
        'chk2_2_1
        '
        Me.chk2_2_1.Location = New System.Drawing.Point(12, 418)
        Me.chk2_2_1.Name = "chk2_2_1"
        Me.chk2_2_1.Properties.Caption = "2-2-1. 절주"
        Me.chk2_2_1.Size = New System.Drawing.Size(265, 22)
        Me.chk2_2_1.TabIndex = 16
        '
        'chk2_2_2
        '
        Me.chk2_2_2.Location = New System.Drawing.Point(12, 442)
        Me.chk2_2_2.Name = "chk2_2_2"
        Me.chk2_2_2.Properties.Caption = "2-2-2. 절주"
        Me.chk2_2_2.Size = New System.Drawing.Size(265, 22)
        Me.chk2_2_2.TabIndex = 17
        '
        'chk2_2_3
        '
        Me.chk2_2_3.Location = New System.Drawing.Point(12, 466)
        Me.chk2_2_3.Name = "chk2_2_3"
        Me.chk2_2_3.Properties.Caption = "2-2-3. 절주"
        Me.chk2_2_3.Size = New System.Drawing.Size(265, 22)
        Me.chk2_2_3.TabIndex = 18
        '
        'chk2_3_1
        '
        Me.chk2_3_1.Location = New System.Drawing.Point(12, 490)
        Me.chk2_3_1.Name = "chk2_3_1"
        Me.chk2_3_1.Properties.Caption = "2-3-1. 전문기관 연계"
        Me.chk2_3_1.Size = New System.Drawing.Size(265, 22)
        Me.chk2_3_1.TabIndex = 19
        '
        'chk2_3_2
        '
        Me.chk2_3_2.Location = New System.Drawing.Point(12, 514)
        Me.chk2_3_2.Name = "chk2_3_2"
        Me.chk2_3_2.Properties.Caption = "2-3-2. 전문기관 연계"
        Me.chk2_3_2.Size = New System.Drawing.Size(265, 22)
        Me.chk2_3_2.TabIndex = 20
        '
        'lbHead4
        '
        Me.lbHead4.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead4.Appearance.Options.UseFont = True
        Me.lbHead4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead4.Location = New System.Drawing.Point(4, 538)
        Me.lbHead4.Name = "lbHead4"
        Me.lbHead4.Size = New System.Drawing.Size(277, 20)
        Me.lbHead4.TabIndex = 0
        Me.lbHead4.Text = "3. 기타"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(12, 560)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(265, 60)
        Me.txt3.TabIndex = 21
        '
        'Sub음주절주처방
        '
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.lbHead4)
        Me.Controls.Add(Me.chk2_3_2)
        Me.Controls.Add(Me.chk2_3_1)
        Me.Controls.Add(Me.chk2_2_3)
        Me.Controls.Add(Me.chk2_2_2)
        Me.Controls.Add(Me.chk2_2_1)
        Me.Controls.Add(Me.chk2_1)
        Me.Controls.Add(Me.lbHead3)
        Me.Controls.Add(Me.ToolState)
        Me.Controls.Add(Me.txt0_8)
        Me.Controls.Add(Me.chk0_8)
        Me.Controls.Add(Me.chk0_7)
        Me.Controls.Add(Me.chk0_6)
        Me.Controls.Add(Me.chk0_5)
        Me.Controls.Add(Me.chk0_4)
        Me.Controls.Add(Me.chk0_3)
        Me.Controls.Add(Me.chk0_2)
        Me.Controls.Add(Me.chk0_1)
        Me.Controls.Add(Me.lbHead2)
        Me.Controls.Add(Me.txtScore)
        Me.Controls.Add(Me.lbHead1)
        Me.Controls.Add(Me.chkStatus)
        Me.Controls.Add(Me.lbTitle)
        Me.Name = "Sub음주절주처방"
        Me.Size = New System.Drawing.Size(285, 1107)
        CType(Me.txt3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_3_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_3_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt0_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk0_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbHead1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtScore As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk0_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk0_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt0_8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolState As ToolComboBox
    Friend WithEvents lbHead3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_3_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_3_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbHead4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3 As DevExpress.XtraEditors.MemoEdit
End Class
