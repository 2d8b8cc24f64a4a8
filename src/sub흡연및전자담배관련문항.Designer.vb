<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub흡연및전자담배관련문항
    Inherits DevExpress.XtraEditors.XtraUserControl


    'UserControl은 구성 요소 목록을 지우기 위해 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grp흡연 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolItems6_1 = New tallaLia.ToolItems()
        Me.ToolItems6 = New tallaLia.ToolItems()
        Me.ToolTextYmd5_1 = New tallaLia.ToolTextYmd()
        Me.ToolItems5_1 = New tallaLia.ToolItems()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolTextYmd4_1 = New tallaLia.ToolTextYmd()
        Me.ToolItems4_1 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grp흡연, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp흡연.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp흡연
        '
        Me.grp흡연.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp흡연.Appearance.Options.UseBackColor = True
        Me.grp흡연.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp흡연.AppearanceCaption.Options.UseFont = True
        Me.grp흡연.Controls.Add(Me.ToolItems6_1)
        Me.grp흡연.Controls.Add(Me.ToolItems6)
        Me.grp흡연.Controls.Add(Me.ToolTextYmd5_1)
        Me.grp흡연.Controls.Add(Me.ToolItems5_1)
        Me.grp흡연.Controls.Add(Me.ToolItems5)
        Me.grp흡연.Controls.Add(Me.ToolTextYmd4_1)
        Me.grp흡연.Controls.Add(Me.ToolItems4_1)
        Me.grp흡연.Controls.Add(Me.ToolItems4)
        Me.grp흡연.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp흡연.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp흡연.Location = New System.Drawing.Point(0, 3)
        Me.grp흡연.Name = "grp흡연"
        Me.grp흡연.Size = New System.Drawing.Size(806, 341)
        Me.grp흡연.TabIndex = 0
        Me.grp흡연.Text = "흡연 및 전자담배 관련 문항"
        '
        'ToolItems6_1
        '
        Me.ToolItems6_1.AllEnabled = True
        Me.ToolItems6_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems6_1.Appearance.Options.UseForeColor = True
        Me.ToolItems6_1.CmbEnabled = True
        Me.ToolItems6_1.CmbNumerValue = ""
        Me.ToolItems6_1.CmbValue = ""
        Me.ToolItems6_1.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems6_1.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems6_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6_1.LbText = "6-1. 최근 한 달 동안 액상형 전자담배를 사용한 경험이 있습니까?"
        Me.ToolItems6_1.Location = New System.Drawing.Point(2, 275)
        Me.ToolItems6_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6_1.Name = "ToolItems6_1"
        Me.ToolItems6_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems6_1.TabIndex = 8
        Me.ToolItems6_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems6
        '
        Me.ToolItems6.AllEnabled = True
        Me.ToolItems6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems6.Appearance.Options.UseForeColor = True
        Me.ToolItems6.CmbEnabled = True
        Me.ToolItems6.CmbNumerValue = ""
        Me.ToolItems6.CmbValue = ""
        Me.ToolItems6.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems6.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems6.LbText = "6. 액상형 전자담배를 사용한 경험이 있습니까?"
        Me.ToolItems6.Location = New System.Drawing.Point(2, 239)
        Me.ToolItems6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems6.Name = "ToolItems6"
        Me.ToolItems6.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems6.TabIndex = 7
        Me.ToolItems6.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolTextYmd5_1
        '
        Me.ToolTextYmd5_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd5_1.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd5_1.DayValue = ""
        Me.ToolTextYmd5_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd5_1.Location = New System.Drawing.Point(2, 203)
        Me.ToolTextYmd5_1.Mask1 = "#0"
        Me.ToolTextYmd5_1.Mask2 = "##0"
        Me.ToolTextYmd5_1.Mask3 = "#0"
        Me.ToolTextYmd5_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd5_1.MaxLength = 0
        Me.ToolTextYmd5_1.MinuteValue = ""
        Me.ToolTextYmd5_1.Name = "ToolTextYmd5_1"
        Me.ToolTextYmd5_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd5_1.TabIndex = 6
        Me.ToolTextYmd5_1.TextLabel = " "
        Me.ToolTextYmd5_1.TextlbAll = "총"
        Me.ToolTextYmd5_1.TextlbDay = "년"
        Me.ToolTextYmd5_1.TextlbMinute = "개비 끊은지"
        Me.ToolTextYmd5_1.TextlbTime = "년 하루평균"
        Me.ToolTextYmd5_1.TimeValue = ""
        Me.ToolTextYmd5_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems5_1
        '
        Me.ToolItems5_1.AllEnabled = True
        Me.ToolItems5_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems5_1.Appearance.Options.UseForeColor = True
        Me.ToolItems5_1.CmbEnabled = True
        Me.ToolItems5_1.CmbNumerValue = ""
        Me.ToolItems5_1.CmbValue = ""
        Me.ToolItems5_1.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems5_1.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems5_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5_1.LbText = "5-1. 현재 궐련형 전자담배(가열담배) 피우십니까?"
        Me.ToolItems5_1.Location = New System.Drawing.Point(2, 167)
        Me.ToolItems5_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5_1.Name = "ToolItems5_1"
        Me.ToolItems5_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems5_1.TabIndex = 5
        Me.ToolItems5_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems5
        '
        Me.ToolItems5.AllEnabled = True
        Me.ToolItems5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems5.Appearance.Options.UseForeColor = True
        Me.ToolItems5.CmbEnabled = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems5.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.LbText = "5. 지금까지 궐련형 전자담배 (가열담배, 예 : 아이코스, 글로, 릴 등)을 피운적 있습니" &
    "까?"
        Me.ToolItems5.Location = New System.Drawing.Point(2, 131)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems5.TabIndex = 4
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolTextYmd4_1
        '
        Me.ToolTextYmd4_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolTextYmd4_1.Appearance.Options.UseForeColor = True
        Me.ToolTextYmd4_1.DayValue = ""
        Me.ToolTextYmd4_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolTextYmd4_1.Location = New System.Drawing.Point(2, 95)
        Me.ToolTextYmd4_1.Mask1 = "#0"
        Me.ToolTextYmd4_1.Mask2 = "##0"
        Me.ToolTextYmd4_1.Mask3 = "#0"
        Me.ToolTextYmd4_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolTextYmd4_1.MaxLength = 0
        Me.ToolTextYmd4_1.MinuteValue = ""
        Me.ToolTextYmd4_1.Name = "ToolTextYmd4_1"
        Me.ToolTextYmd4_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolTextYmd4_1.TabIndex = 3
        Me.ToolTextYmd4_1.TextLabel = " "
        Me.ToolTextYmd4_1.TextlbAll = "총"
        Me.ToolTextYmd4_1.TextlbDay = "년"
        Me.ToolTextYmd4_1.TextlbMinute = "개비 끊은지"
        Me.ToolTextYmd4_1.TextlbTime = "년 하루평균"
        Me.ToolTextYmd4_1.TimeValue = ""
        Me.ToolTextYmd4_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems4_1
        '
        Me.ToolItems4_1.AllEnabled = True
        Me.ToolItems4_1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems4_1.Appearance.Options.UseForeColor = True
        Me.ToolItems4_1.CmbEnabled = True
        Me.ToolItems4_1.CmbNumerValue = ""
        Me.ToolItems4_1.CmbValue = ""
        Me.ToolItems4_1.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems4_1.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems4_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4_1.LbText = "4-1. 현재 일반담배(궐련)을 피우십니까?"
        Me.ToolItems4_1.Location = New System.Drawing.Point(2, 59)
        Me.ToolItems4_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4_1.Name = "ToolItems4_1"
        Me.ToolItems4_1.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems4_1.TabIndex = 2
        Me.ToolItems4_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems4
        '
        Me.ToolItems4.AllEnabled = True
        Me.ToolItems4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ToolItems4.Appearance.Options.UseForeColor = True
        Me.ToolItems4.CmbEnabled = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.ComboBoxSize = New System.Drawing.Size(170, 26)
        Me.ToolItems4.CustomSize = New System.Drawing.Size(620, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.LbText = "4. 지금까지 평생 5갑(100개비)이상의 담배를 피운적 있습니까?"
        Me.ToolItems4.Location = New System.Drawing.Point(2, 23)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(802, 36)
        Me.ToolItems4.TabIndex = 1
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Transparent
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(806, 3)
        Me.lbTop.TabIndex = 16
        '
        'sub흡연및전자담배관련문항
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp흡연)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "sub흡연및전자담배관련문항"
        Me.Size = New System.Drawing.Size(806, 344)
        CType(Me.grp흡연, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp흡연.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grp흡연 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems4_1 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems6_1 As ToolItems
    Friend WithEvents ToolItems6 As ToolItems
    Friend WithEvents ToolTextYmd5_1 As ToolTextYmd
    Friend WithEvents ToolItems5_1 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolTextYmd4_1 As ToolTextYmd
End Class
