<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub신체활동관련문항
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
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.grp신체활동 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolTextYmd10 = New tallaLia.ToolTextYmd()
        Me.ToolTextYmd9_2 = New tallaLia.ToolTextYmd()
        Me.ToolTextYmd9_1 = New tallaLia.ToolTextYmd()
        Me.ToolTextYmd8_2 = New tallaLia.ToolTextYmd()
        Me.ToolTextYmd8_1 = New tallaLia.ToolTextYmd()
        CType(Me.grp신체활동, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp신체활동.SuspendLayout()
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
        Me.lbTop.Size = New System.Drawing.Size(806, 3)
        Me.lbTop.TabIndex = 24
        '
        'grp신체활동
        '
        Me.grp신체활동.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp신체활동.Appearance.Options.UseBackColor = True
        Me.grp신체활동.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp신체활동.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp신체활동.AppearanceCaption.Options.UseFont = True
        Me.grp신체활동.AppearanceCaption.Options.UseForeColor = True
        Me.grp신체활동.Controls.Add(Me.ToolTextYmd10)
        Me.grp신체활동.Controls.Add(Me.ToolTextYmd9_2)
        Me.grp신체활동.Controls.Add(Me.ToolTextYmd9_1)
        Me.grp신체활동.Controls.Add(Me.ToolTextYmd8_2)
        Me.grp신체활동.Controls.Add(Me.ToolTextYmd8_1)
        Me.grp신체활동.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp신체활동.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp신체활동.Location = New System.Drawing.Point(0, 3)
        Me.grp신체활동.Name = "grp신체활동"
        Me.grp신체활동.Size = New System.Drawing.Size(806, 213)
        Me.grp신체활동.TabIndex = 25
        Me.grp신체활동.Text = "신체활동(운동)관련 문항(최근 1주일간 활동 상태)"
        '
        'ToolTextYmd10
        '
        Me.ToolTextYmd10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd10.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd10.DayValue = ""
        Me.ToolTextYmd10.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd10.Location = New System.Drawing.Point(2, 167)
        Me.ToolTextYmd10.Mask1 = Nothing
        Me.ToolTextYmd10.Mask2 = Nothing
        Me.ToolTextYmd10.Mask3 = "0"
        Me.ToolTextYmd10.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd10.MaxLength = 1
        Me.ToolTextYmd10.MinuteValue = ""
        Me.ToolTextYmd10.Name = "ToolTextYmd10"
        Me.ToolTextYmd10.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd10.TabIndex = 5
        Me.ToolTextYmd10.TextDayStopKey = False
        Me.ToolTextYmd10.TextLabel = "10. 최근 1주일 팔굽혀펴기,윗몸일으키기,아령,역기,철봉등 근력 운동을 한 날은 며칠?"
        Me.ToolTextYmd10.TextlbAll = "하루"
        Me.ToolTextYmd10.TextlbDay = "일"
        Me.ToolTextYmd10.TextlbMinute = "분"
        Me.ToolTextYmd10.TextlbTime = "시간"
        Me.ToolTextYmd10.TextMinuteStopKey = False
        Me.ToolTextYmd10.TextTimeStopKey = False
        Me.ToolTextYmd10.TimeValue = ""
        Me.ToolTextYmd10.UnderlineColor = System.Drawing.Color.Transparent
        Me.ToolTextYmd10.VisibleLbAll = False
        Me.ToolTextYmd10.VisibleTextMinute = False
        Me.ToolTextYmd10.VisibleTextTime = False
        '
        'ToolTextYmd9_2
        '
        Me.ToolTextYmd9_2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd9_2.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd9_2.DayValue = ""
        Me.ToolTextYmd9_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd9_2.Location = New System.Drawing.Point(2, 131)
        Me.ToolTextYmd9_2.Mask1 = "#0"
        Me.ToolTextYmd9_2.Mask2 = "#0"
        Me.ToolTextYmd9_2.Mask3 = "#0"
        Me.ToolTextYmd9_2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd9_2.MaxLength = 4
        Me.ToolTextYmd9_2.MinuteValue = ""
        Me.ToolTextYmd9_2.Name = "ToolTextYmd9_2"
        Me.ToolTextYmd9_2.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd9_2.TabIndex = 4
        Me.ToolTextYmd9_2.TextDayStopKey = False
        Me.ToolTextYmd9_2.TextLabel = "9-2.평소 하루 숨이 약간 차게 만드는 중강도 신체활동을 몇 시간 하십니까?"
        Me.ToolTextYmd9_2.TextlbAll = "하루"
        Me.ToolTextYmd9_2.TextlbDay = "일"
        Me.ToolTextYmd9_2.TextlbMinute = "분"
        Me.ToolTextYmd9_2.TextlbTime = "시간"
        Me.ToolTextYmd9_2.TextMinuteStopKey = False
        Me.ToolTextYmd9_2.TextTimeStopKey = False
        Me.ToolTextYmd9_2.TimeValue = ""
        Me.ToolTextYmd9_2.UnderlineColor = System.Drawing.Color.Transparent
        Me.ToolTextYmd9_2.VisibleLbAll = False
        Me.ToolTextYmd9_2.VisibleTextDay = False
        '
        'ToolTextYmd9_1
        '
        Me.ToolTextYmd9_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd9_1.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd9_1.DayValue = ""
        Me.ToolTextYmd9_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd9_1.Location = New System.Drawing.Point(2, 95)
        Me.ToolTextYmd9_1.Mask1 = Nothing
        Me.ToolTextYmd9_1.Mask2 = Nothing
        Me.ToolTextYmd9_1.Mask3 = "0"
        Me.ToolTextYmd9_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd9_1.MaxLength = 1
        Me.ToolTextYmd9_1.MinuteValue = ""
        Me.ToolTextYmd9_1.Name = "ToolTextYmd9_1"
        Me.ToolTextYmd9_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd9_1.TabIndex = 3
        Me.ToolTextYmd9_1.TextDayStopKey = False
        Me.ToolTextYmd9_1.TextLabel = "9-1.평소 1주일간, 숨이 약간 차게 만드는 중강도 신체활동을 며칠 하십니까?"
        Me.ToolTextYmd9_1.TextlbAll = "하루"
        Me.ToolTextYmd9_1.TextlbDay = "일"
        Me.ToolTextYmd9_1.TextlbMinute = "분"
        Me.ToolTextYmd9_1.TextlbTime = "시간"
        Me.ToolTextYmd9_1.TextMinuteStopKey = False
        Me.ToolTextYmd9_1.TextTimeStopKey = False
        Me.ToolTextYmd9_1.TimeValue = ""
        Me.ToolTextYmd9_1.UnderlineColor = System.Drawing.Color.Transparent
        Me.ToolTextYmd9_1.VisibleLbAll = False
        Me.ToolTextYmd9_1.VisibleTextMinute = False
        Me.ToolTextYmd9_1.VisibleTextTime = False
        '
        'ToolTextYmd8_2
        '
        Me.ToolTextYmd8_2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd8_2.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd8_2.DayValue = ""
        Me.ToolTextYmd8_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd8_2.Location = New System.Drawing.Point(2, 59)
        Me.ToolTextYmd8_2.Mask1 = "#0"
        Me.ToolTextYmd8_2.Mask2 = "#0"
        Me.ToolTextYmd8_2.Mask3 = "#0"
        Me.ToolTextYmd8_2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd8_2.MaxLength = 4
        Me.ToolTextYmd8_2.MinuteValue = ""
        Me.ToolTextYmd8_2.Name = "ToolTextYmd8_2"
        Me.ToolTextYmd8_2.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd8_2.TabIndex = 2
        Me.ToolTextYmd8_2.TextDayStopKey = False
        Me.ToolTextYmd8_2.TextLabel = "8-2.평소 하루 숨이 많이 차게 만드는 고강도 신체활동을 몇 시간 하십니까?"
        Me.ToolTextYmd8_2.TextlbAll = "하루"
        Me.ToolTextYmd8_2.TextlbDay = "일"
        Me.ToolTextYmd8_2.TextlbMinute = "분"
        Me.ToolTextYmd8_2.TextlbTime = "시간"
        Me.ToolTextYmd8_2.TextMinuteStopKey = False
        Me.ToolTextYmd8_2.TextTimeStopKey = False
        Me.ToolTextYmd8_2.TimeValue = ""
        Me.ToolTextYmd8_2.UnderlineColor = System.Drawing.Color.Transparent
        Me.ToolTextYmd8_2.VisibleLbAll = False
        Me.ToolTextYmd8_2.VisibleTextDay = False
        '
        'ToolTextYmd8_1
        '
        Me.ToolTextYmd8_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd8_1.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd8_1.DayValue = ""
        Me.ToolTextYmd8_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd8_1.Location = New System.Drawing.Point(2, 23)
        Me.ToolTextYmd8_1.Mask1 = Nothing
        Me.ToolTextYmd8_1.Mask2 = Nothing
        Me.ToolTextYmd8_1.Mask3 = "0"
        Me.ToolTextYmd8_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd8_1.MaxLength = 1
        Me.ToolTextYmd8_1.MinuteValue = ""
        Me.ToolTextYmd8_1.Name = "ToolTextYmd8_1"
        Me.ToolTextYmd8_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd8_1.TabIndex = 1
        Me.ToolTextYmd8_1.TextDayStopKey = False
        Me.ToolTextYmd8_1.TextLabel = "8-1.평소 1주일간, 숨이 많이 차게 만드는 고강도 신체활동을 며칠 하십니까?"
        Me.ToolTextYmd8_1.TextlbAll = "하루"
        Me.ToolTextYmd8_1.TextlbDay = "일"
        Me.ToolTextYmd8_1.TextlbMinute = "분"
        Me.ToolTextYmd8_1.TextlbTime = "시간"
        Me.ToolTextYmd8_1.TextMinuteStopKey = False
        Me.ToolTextYmd8_1.TextTimeStopKey = False
        Me.ToolTextYmd8_1.TimeValue = ""
        Me.ToolTextYmd8_1.UnderlineColor = System.Drawing.Color.Transparent
        Me.ToolTextYmd8_1.VisibleLbAll = False
        Me.ToolTextYmd8_1.VisibleTextMinute = False
        Me.ToolTextYmd8_1.VisibleTextTime = False
        '
        'Sub신체활동관련문항
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp신체활동)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub신체활동관련문항"
        Me.Size = New System.Drawing.Size(806, 216)
        CType(Me.grp신체활동, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp신체활동.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp신체활동 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ToolTextYmd8_2 As ToolTextYmd
    Friend WithEvents ToolTextYmd10 As ToolTextYmd
    Friend WithEvents ToolTextYmd9_2 As ToolTextYmd
    Friend WithEvents ToolTextYmd9_1 As ToolTextYmd
    Friend WithEvents ToolTextYmd8_1 As ToolTextYmd
End Class
