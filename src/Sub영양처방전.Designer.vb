<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub영양처방전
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
        Me.ToolNu1 = New ToolComboBox()
        Me.lbHead1 = New DevExpress.XtraEditors.LabelControl()
        Me.chk2_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk2_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.lbHead2 = New DevExpress.XtraEditors.LabelControl()
        Me.chk3_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3_10 = New DevExpress.XtraEditors.CheckEdit()
        Me.txt3_10 = New DevExpress.XtraEditors.TextEdit()
        Me.lbHead3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt4 = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk2_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbTitle.Size = New System.Drawing.Size(303, 28)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "영양 처방전"
        '
        'chkStatus
        '
        Me.chkStatus.Location = New System.Drawing.Point(4, 34)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Properties.Caption = "영양 처방"
        Me.chkStatus.Size = New System.Drawing.Size(295, 22)
        Me.chkStatus.TabIndex = 1
        '
        'ToolNu1
        '
        Me.ToolNu1.CmbValue = ""
        Me.ToolNu1.CustomSize = New System.Drawing.Size(185, 30)
        Me.ToolNu1.HeaderSize = New System.Drawing.Size(110, 32)
        Me.ToolNu1.HeaderValue = "1. 식습관"
        Me.ToolNu1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "불량", .Score = 0, .Text = "1. 불량", .Value = "1"})
        Me.ToolNu1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "보통", .Score = 0, .Text = "2. 보통", .Value = "2"})
        Me.ToolNu1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "양호", .Score = 0, .Text = "3. 양호", .Value = "3"})
        Me.ToolNu1.Location = New System.Drawing.Point(4, 62)
        Me.ToolNu1.Name = "ToolNu1"
        Me.ToolNu1.Size = New System.Drawing.Size(295, 32)
        Me.ToolNu1.TabIndex = 2
        Me.ToolNu1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'lbHead1
        '
        Me.lbHead1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead1.Appearance.Options.UseFont = True
        Me.lbHead1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead1.Location = New System.Drawing.Point(4, 98)
        Me.lbHead1.Name = "lbHead1"
        Me.lbHead1.Size = New System.Drawing.Size(295, 20)
        Me.lbHead1.TabIndex = 0
        Me.lbHead1.Text = "2. 개선할 식습관"
        '
        'chk2_1
        '
        Me.chk2_1.Location = New System.Drawing.Point(12, 122)
        Me.chk2_1.Name = "chk2_1"
        Me.chk2_1.Properties.Caption = "유제품"
        Me.chk2_1.Size = New System.Drawing.Size(283, 22)
        Me.chk2_1.TabIndex = 4
        '
        'chk2_2
        '
        Me.chk2_2.Location = New System.Drawing.Point(12, 146)
        Me.chk2_2.Name = "chk2_2"
        Me.chk2_2.Properties.Caption = "단백질류"
        Me.chk2_2.Size = New System.Drawing.Size(283, 22)
        Me.chk2_2.TabIndex = 5
        '
        'chk2_3
        '
        Me.chk2_3.Location = New System.Drawing.Point(12, 170)
        Me.chk2_3.Name = "chk2_3"
        Me.chk2_3.Properties.Caption = "채소"
        Me.chk2_3.Size = New System.Drawing.Size(283, 22)
        Me.chk2_3.TabIndex = 6
        '
        'chk2_4
        '
        Me.chk2_4.Location = New System.Drawing.Point(12, 194)
        Me.chk2_4.Name = "chk2_4"
        Me.chk2_4.Properties.Caption = "과일"
        Me.chk2_4.Size = New System.Drawing.Size(283, 22)
        Me.chk2_4.TabIndex = 7
        '
        'chk2_5
        '
        Me.chk2_5.Location = New System.Drawing.Point(12, 218)
        Me.chk2_5.Name = "chk2_5"
        Me.chk2_5.Properties.Caption = "튀김/볶음"
        Me.chk2_5.Size = New System.Drawing.Size(283, 22)
        Me.chk2_5.TabIndex = 8
        '
        'chk2_6
        '
        Me.chk2_6.Location = New System.Drawing.Point(12, 242)
        Me.chk2_6.Name = "chk2_6"
        Me.chk2_6.Properties.Caption = "지방이 많은 고기"
        Me.chk2_6.Size = New System.Drawing.Size(283, 22)
        Me.chk2_6.TabIndex = 9
        '
        'chk2_7
        '
        Me.chk2_7.Location = New System.Drawing.Point(12, 266)
        Me.chk2_7.Name = "chk2_7"
        Me.chk2_7.Properties.Caption = "단순당"
        Me.chk2_7.Size = New System.Drawing.Size(283, 22)
        Me.chk2_7.TabIndex = 10
        '
        'chk2_8
        '
        Me.chk2_8.Location = New System.Drawing.Point(12, 290)
        Me.chk2_8.Name = "chk2_8"
        Me.chk2_8.Properties.Caption = "염분"
        Me.chk2_8.Size = New System.Drawing.Size(283, 22)
        Me.chk2_8.TabIndex = 11
        '
        'chk2_9
        '
        Me.chk2_9.Location = New System.Drawing.Point(12, 314)
        Me.chk2_9.Name = "chk2_9"
        Me.chk2_9.Properties.Caption = "아침식사"
        Me.chk2_9.Size = New System.Drawing.Size(283, 22)
        Me.chk2_9.TabIndex = 12
        '
        'chk2_10
        '
        Me.chk2_10.Location = New System.Drawing.Point(12, 338)
        Me.chk2_10.Name = "chk2_10"
        Me.chk2_10.Properties.Caption = "골고루 먹기"
        Me.chk2_10.Size = New System.Drawing.Size(283, 22)
        Me.chk2_10.TabIndex = 13
        '
        'lbHead2
        '
        Me.lbHead2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead2.Appearance.Options.UseFont = True
        Me.lbHead2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead2.Location = New System.Drawing.Point(4, 362)
        Me.lbHead2.Name = "lbHead2"
        Me.lbHead2.Size = New System.Drawing.Size(295, 20)
        Me.lbHead2.TabIndex = 0
        Me.lbHead2.Text = "3. 관련 질환"
        '
        'chk3_1
        '
        Me.chk3_1.Location = New System.Drawing.Point(12, 386)
        Me.chk3_1.Name = "chk3_1"
        Me.chk3_1.Properties.Caption = "비만"
        Me.chk3_1.Size = New System.Drawing.Size(283, 22)
        Me.chk3_1.TabIndex = 15
        '
        'chk3_2
        '
        Me.chk3_2.Location = New System.Drawing.Point(12, 410)
        Me.chk3_2.Name = "chk3_2"
        Me.chk3_2.Properties.Caption = "고혈압"
        Me.chk3_2.Size = New System.Drawing.Size(283, 22)
        Me.chk3_2.TabIndex = 16
        '
        'chk3_3
        '
        Me.chk3_3.Location = New System.Drawing.Point(12, 434)
        Me.chk3_3.Name = "chk3_3"
        Me.chk3_3.Properties.Caption = "당뇨병"
        Me.chk3_3.Size = New System.Drawing.Size(283, 22)
        Me.chk3_3.TabIndex = 17
        '
        'chk3_4
        '
        Me.chk3_4.Location = New System.Drawing.Point(12, 458)
        Me.chk3_4.Name = "chk3_4"
        Me.chk3_4.Properties.Caption = "이상지질혈증"
        Me.chk3_4.Size = New System.Drawing.Size(283, 22)
        Me.chk3_4.TabIndex = 18
        '
        'chk3_5
        '
        Me.chk3_5.Location = New System.Drawing.Point(12, 482)
        Me.chk3_5.Name = "chk3_5"
        Me.chk3_5.Properties.Caption = "심장질환"
        Me.chk3_5.Size = New System.Drawing.Size(283, 22)
        Me.chk3_5.TabIndex = 19
        '
        'chk3_6
        '
        Me.chk3_6.Location = New System.Drawing.Point(12, 506)
        Me.chk3_6.Name = "chk3_6"
        Me.chk3_6.Properties.Caption = "뇌졸중"
        Me.chk3_6.Size = New System.Drawing.Size(283, 22)
        Me.chk3_6.TabIndex = 20
        '
        'chk3_7
        '
        Me.chk3_7.Location = New System.Drawing.Point(12, 530)
        Me.chk3_7.Name = "chk3_7"
        Me.chk3_7.Properties.Caption = "골다공증"
        Me.chk3_7.Size = New System.Drawing.Size(283, 22)
        Me.chk3_7.TabIndex = 21
        '
        'chk3_8
        '
        Me.chk3_8.Location = New System.Drawing.Point(12, 554)
        Me.chk3_8.Name = "chk3_8"
        Me.chk3_8.Properties.Caption = "간질환"
        Me.chk3_8.Size = New System.Drawing.Size(283, 22)
        Me.chk3_8.TabIndex = 22
        '
        'chk3_9
        '
        Me.chk3_9.Location = New System.Drawing.Point(12, 578)
        Me.chk3_9.Name = "chk3_9"
        Me.chk3_9.Properties.Caption = "빈혈"
        Me.chk3_9.Size = New System.Drawing.Size(283, 22)
        Me.chk3_9.TabIndex = 23
        '
        'chk3_10
        '
        Me.chk3_10.Location = New System.Drawing.Point(12, 602)
        Me.chk3_10.Name = "chk3_10"
        Me.chk3_10.Properties.Caption = "기타"
        Me.chk3_10.Size = New System.Drawing.Size(283, 22)
        Me.chk3_10.TabIndex = 24
        '
        'txt3_10
        '
        Me.txt3_10.Location = New System.Drawing.Point(28, 626)
        Me.txt3_10.Name = "txt3_10"
        Me.txt3_10.Size = New System.Drawing.Size(267, 24)
        Me.txt3_10.TabIndex = 25
        '
        'lbHead3
        '
        Me.lbHead3.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbHead3.Appearance.Options.UseFont = True
        Me.lbHead3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbHead3.Location = New System.Drawing.Point(4, 654)
        Me.lbHead3.Name = "lbHead3"
        Me.lbHead3.Size = New System.Drawing.Size(295, 20)
        Me.lbHead3.TabIndex = 0
        Me.lbHead3.Text = "4. 기타"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(12, 676)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(283, 60)
        Me.txt4.TabIndex = 26
        '
        'Sub영양처방전
        '
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.lbHead3)
        Me.Controls.Add(Me.txt3_10)
        Me.Controls.Add(Me.chk3_10)
        Me.Controls.Add(Me.chk3_9)
        Me.Controls.Add(Me.chk3_8)
        Me.Controls.Add(Me.chk3_7)
        Me.Controls.Add(Me.chk3_6)
        Me.Controls.Add(Me.chk3_5)
        Me.Controls.Add(Me.chk3_4)
        Me.Controls.Add(Me.chk3_3)
        Me.Controls.Add(Me.chk3_2)
        Me.Controls.Add(Me.chk3_1)
        Me.Controls.Add(Me.lbHead2)
        Me.Controls.Add(Me.chk2_10)
        Me.Controls.Add(Me.chk2_9)
        Me.Controls.Add(Me.chk2_8)
        Me.Controls.Add(Me.chk2_7)
        Me.Controls.Add(Me.chk2_6)
        Me.Controls.Add(Me.chk2_5)
        Me.Controls.Add(Me.chk2_4)
        Me.Controls.Add(Me.chk2_3)
        Me.Controls.Add(Me.chk2_2)
        Me.Controls.Add(Me.chk2_1)
        Me.Controls.Add(Me.lbHead1)
        Me.Controls.Add(Me.ToolNu1)
        Me.Controls.Add(Me.chkStatus)
        Me.Controls.Add(Me.lbTitle)
        Me.Name = "Sub영양처방전"
        Me.Size = New System.Drawing.Size(303, 1107)
        CType(Me.txt4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ToolNu1 As ToolComboBox
    Friend WithEvents lbHead1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk2_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk2_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbHead2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk3_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk3_10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt3_10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbHead3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4 As DevExpress.XtraEditors.MemoEdit
End Class
