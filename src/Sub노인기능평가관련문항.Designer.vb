<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub노인기능평가관련문항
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
        Me.grp노인기능평가 = New DevExpress.XtraEditors.GroupControl()
        Me.lb = New DevExpress.XtraEditors.LabelControl()
        Me.ㅅ = New DevExpress.XtraEditors.TextEdit()
        Me.ToolItems5 = New tallaLia.ToolItems()
        Me.ToolItems4 = New tallaLia.ToolItems()
        Me.ToolItems3_6 = New tallaLia.ToolItems()
        Me.ToolItems3_5 = New tallaLia.ToolItems()
        Me.ToolItems3_4 = New tallaLia.ToolItems()
        Me.ToolItems3_3 = New tallaLia.ToolItems()
        Me.ToolItems3_2 = New tallaLia.ToolItems()
        Me.ToolItems3_1 = New tallaLia.ToolItems()
        Me.ToolItems2 = New tallaLia.ToolItems()
        Me.ToolItems1 = New tallaLia.ToolItems()
        CType(Me.grp노인기능평가, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp노인기능평가.SuspendLayout()
        CType(Me.ㅅ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbTop.Size = New System.Drawing.Size(761, 3)
        Me.lbTop.TabIndex = 23
        '
        'grp노인기능평가
        '
        Me.grp노인기능평가.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.grp노인기능평가.Appearance.Options.UseBackColor = True
        Me.grp노인기능평가.Appearance.Options.UseForeColor = True
        Me.grp노인기능평가.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp노인기능평가.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.grp노인기능평가.AppearanceCaption.Options.UseFont = True
        Me.grp노인기능평가.AppearanceCaption.Options.UseForeColor = True
        Me.grp노인기능평가.Controls.Add(Me.ToolItems5)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems4)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_6)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_5)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_4)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_3)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_2)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems3_1)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems2)
        Me.grp노인기능평가.Controls.Add(Me.ToolItems1)
        Me.grp노인기능평가.Controls.Add(Me.lb)
        Me.grp노인기능평가.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp노인기능평가.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.grp노인기능평가.Location = New System.Drawing.Point(0, 3)
        Me.grp노인기능평가.Name = "grp노인기능평가"
        Me.grp노인기능평가.Size = New System.Drawing.Size(761, 432)
        Me.grp노인기능평가.TabIndex = 24
        Me.grp노인기능평가.Text = "* 노인기능평가 관련문항    (60/70/80세)"
        '
        'lb
        '
        Me.lb.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lb.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb.Appearance.Options.UseBackColor = True
        Me.lb.Appearance.Options.UseFont = True
        Me.lb.Appearance.Options.UseForeColor = True
        Me.lb.Appearance.Options.UseTextOptions = True
        Me.lb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb.Dock = System.Windows.Forms.DockStyle.Top
        Me.lb.Location = New System.Drawing.Point(2, 23)
        Me.lb.Name = "lb"
        Me.lb.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb.Size = New System.Drawing.Size(757, 23)
        Me.lb.TabIndex = 52
        Me.lb.Text = "* 예방접종관련 문항"
        '
        'ㅅ
        '
        Me.ㅅ.Location = New System.Drawing.Point(550, 65)
        Me.ㅅ.Name = "ㅅ"
        Me.ㅅ.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.ㅅ.Properties.Appearance.Options.UseFont = True
        Me.ㅅ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ㅅ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ㅅ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ㅅ.Size = New System.Drawing.Size(100, 20)
        Me.ㅅ.TabIndex = 38
        '
        'ToolItems5
        '
        Me.ToolItems5.AllEnabled = True
        Me.ToolItems5.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems5.Appearance.Options.UseForeColor = True
        Me.ToolItems5.CmbEnabled = True
        Me.ToolItems5.CmbNumerValue = ""
        Me.ToolItems5.CmbValue = ""
        Me.ToolItems5.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems5.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems5.LbText = "5. 소변을 보는데 장애가 있거나 소변을 지릴 경우가 있습니까?"
        Me.ToolItems5.Location = New System.Drawing.Point(2, 370)
        Me.ToolItems5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems5.Name = "ToolItems5"
        Me.ToolItems5.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems5.TabIndex = 9
        Me.ToolItems5.TextEnabled = True
        Me.ToolItems5.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems5.TextVaule = ""
        Me.ToolItems5.TextVisible = False
        Me.ToolItems5.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems4
        '
        Me.ToolItems4.AllEnabled = True
        Me.ToolItems4.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems4.Appearance.Options.UseForeColor = True
        Me.ToolItems4.CmbEnabled = True
        Me.ToolItems4.CmbNumerValue = ""
        Me.ToolItems4.CmbValue = ""
        Me.ToolItems4.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems4.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems4.LbText = "4. 지난 6개월 간 넘어진 적이 있습니까?"
        Me.ToolItems4.Location = New System.Drawing.Point(2, 334)
        Me.ToolItems4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems4.Name = "ToolItems4"
        Me.ToolItems4.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems4.TabIndex = 8
        Me.ToolItems4.TextEnabled = True
        Me.ToolItems4.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems4.TextVaule = ""
        Me.ToolItems4.TextVisible = False
        Me.ToolItems4.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_6
        '
        Me.ToolItems3_6.AllEnabled = True
        Me.ToolItems3_6.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_6.Appearance.Options.UseForeColor = True
        Me.ToolItems3_6.CmbEnabled = True
        Me.ToolItems3_6.CmbNumerValue = ""
        Me.ToolItems3_6.CmbValue = ""
        Me.ToolItems3_6.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_6.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_6.LbText = "3-6. 상점,이웃,병원,관공서 등 걸어서 외출을 다른 사람의 도움 없이 혼자?"
        Me.ToolItems3_6.Location = New System.Drawing.Point(2, 298)
        Me.ToolItems3_6.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_6.Name = "ToolItems3_6"
        Me.ToolItems3_6.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_6.TabIndex = 7
        Me.ToolItems3_6.TextEnabled = True
        Me.ToolItems3_6.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_6.TextVaule = ""
        Me.ToolItems3_6.TextVisible = False
        Me.ToolItems3_6.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_5
        '
        Me.ToolItems3_5.AllEnabled = True
        Me.ToolItems3_5.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_5.Appearance.Options.UseForeColor = True
        Me.ToolItems3_5.CmbEnabled = True
        Me.ToolItems3_5.CmbNumerValue = ""
        Me.ToolItems3_5.CmbValue = ""
        Me.ToolItems3_5.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_5.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_5.LbText = "3-5. 식사 준비를 다른 사람의 도움 없이 혼자서 하십니까?"
        Me.ToolItems3_5.Location = New System.Drawing.Point(2, 262)
        Me.ToolItems3_5.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_5.Name = "ToolItems3_5"
        Me.ToolItems3_5.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_5.TabIndex = 6
        Me.ToolItems3_5.TextEnabled = True
        Me.ToolItems3_5.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_5.TextVaule = ""
        Me.ToolItems3_5.TextVisible = False
        Me.ToolItems3_5.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_4
        '
        Me.ToolItems3_4.AllEnabled = True
        Me.ToolItems3_4.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_4.Appearance.Options.UseForeColor = True
        Me.ToolItems3_4.CmbEnabled = True
        Me.ToolItems3_4.CmbNumerValue = ""
        Me.ToolItems3_4.CmbValue = ""
        Me.ToolItems3_4.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_4.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_4.LbText = "3-4. 목욕하실 때 남의 도움 없이 혼자서 하십니까?"
        Me.ToolItems3_4.Location = New System.Drawing.Point(2, 226)
        Me.ToolItems3_4.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_4.Name = "ToolItems3_4"
        Me.ToolItems3_4.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_4.TabIndex = 5
        Me.ToolItems3_4.TextEnabled = True
        Me.ToolItems3_4.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_4.TextVaule = ""
        Me.ToolItems3_4.TextVisible = False
        Me.ToolItems3_4.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_3
        '
        Me.ToolItems3_3.AllEnabled = True
        Me.ToolItems3_3.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_3.Appearance.Options.UseForeColor = True
        Me.ToolItems3_3.CmbEnabled = True
        Me.ToolItems3_3.CmbNumerValue = ""
        Me.ToolItems3_3.CmbValue = ""
        Me.ToolItems3_3.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_3.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_3.LbText = "3-3. 대소변을 보기위해 화장실 출입할 때 남의 도움 없이 혼자서 하십니까?"
        Me.ToolItems3_3.Location = New System.Drawing.Point(2, 190)
        Me.ToolItems3_3.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_3.Name = "ToolItems3_3"
        Me.ToolItems3_3.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_3.TabIndex = 4
        Me.ToolItems3_3.TextEnabled = True
        Me.ToolItems3_3.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_3.TextVaule = ""
        Me.ToolItems3_3.TextVisible = False
        Me.ToolItems3_3.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_2
        '
        Me.ToolItems3_2.AllEnabled = True
        Me.ToolItems3_2.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_2.Appearance.Options.UseForeColor = True
        Me.ToolItems3_2.CmbEnabled = True
        Me.ToolItems3_2.CmbNumerValue = ""
        Me.ToolItems3_2.CmbValue = ""
        Me.ToolItems3_2.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_2.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_2.LbText = "3-2. 옷을 챙겨 입을 때 남의 도움 없이 혼자서 하십니까?"
        Me.ToolItems3_2.Location = New System.Drawing.Point(2, 154)
        Me.ToolItems3_2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_2.Name = "ToolItems3_2"
        Me.ToolItems3_2.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_2.TabIndex = 3
        Me.ToolItems3_2.TextEnabled = True
        Me.ToolItems3_2.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_2.TextVaule = ""
        Me.ToolItems3_2.TextVisible = False
        Me.ToolItems3_2.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems3_1
        '
        Me.ToolItems3_1.AllEnabled = True
        Me.ToolItems3_1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems3_1.Appearance.Options.UseForeColor = True
        Me.ToolItems3_1.CmbEnabled = True
        Me.ToolItems3_1.CmbNumerValue = ""
        Me.ToolItems3_1.CmbValue = ""
        Me.ToolItems3_1.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems3_1.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems3_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems3_1.LbText = "3-1. 음식을 차려주면 남의 도움 없이 혼자서 식사하십니까?"
        Me.ToolItems3_1.Location = New System.Drawing.Point(2, 118)
        Me.ToolItems3_1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems3_1.Name = "ToolItems3_1"
        Me.ToolItems3_1.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems3_1.TabIndex = 2
        Me.ToolItems3_1.TextEnabled = True
        Me.ToolItems3_1.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems3_1.TextVaule = ""
        Me.ToolItems3_1.TextVisible = False
        Me.ToolItems3_1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems2
        '
        Me.ToolItems2.AllEnabled = True
        Me.ToolItems2.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems2.Appearance.Options.UseForeColor = True
        Me.ToolItems2.CmbEnabled = True
        Me.ToolItems2.CmbNumerValue = ""
        Me.ToolItems2.CmbValue = ""
        Me.ToolItems2.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems2.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems2.LbText = "2. 폐렴예방접종을 받으셨습니까?"
        Me.ToolItems2.Location = New System.Drawing.Point(2, 82)
        Me.ToolItems2.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems2.Name = "ToolItems2"
        Me.ToolItems2.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems2.TabIndex = 1
        Me.ToolItems2.TextEnabled = True
        Me.ToolItems2.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems2.TextVaule = ""
        Me.ToolItems2.TextVisible = False
        Me.ToolItems2.UnderlineColor = System.Drawing.Color.Transparent
        '
        'ToolItems1
        '
        Me.ToolItems1.AllEnabled = True
        Me.ToolItems1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.ToolItems1.Appearance.Options.UseForeColor = True
        Me.ToolItems1.CmbEnabled = True
        Me.ToolItems1.CmbNumerValue = ""
        Me.ToolItems1.CmbValue = ""
        Me.ToolItems1.ComboBoxSize = New System.Drawing.Size(158, 26)
        Me.ToolItems1.CustomSize = New System.Drawing.Size(587, 23)
        Me.ToolItems1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolItems1.LbText = "1. 인플루엔자(독감) 예방접종을 매년 하십니까?"
        Me.ToolItems1.Location = New System.Drawing.Point(2, 46)
        Me.ToolItems1.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolItems1.Name = "ToolItems1"
        Me.ToolItems1.Size = New System.Drawing.Size(757, 36)
        Me.ToolItems1.TabIndex = 0
        Me.ToolItems1.TextEnabled = True
        Me.ToolItems1.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolItems1.TextVaule = ""
        Me.ToolItems1.TextVisible = False
        Me.ToolItems1.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Sub노인기능평가관련문항
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp노인기능평가)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub노인기능평가관련문항"
        Me.Size = New System.Drawing.Size(761, 435)
        CType(Me.grp노인기능평가, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp노인기능평가.ResumeLayout(False)
        CType(Me.ㅅ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grp노인기능평가 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ㅅ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolItems3_5 As ToolItems
    Friend WithEvents ToolItems3_4 As ToolItems
    Friend WithEvents ToolItems3_3 As ToolItems
    Friend WithEvents ToolItems3_2 As ToolItems
    Friend WithEvents ToolItems3_1 As ToolItems
    Friend WithEvents ToolItems2 As ToolItems
    Friend WithEvents ToolItems1 As ToolItems
    Friend WithEvents ToolItems5 As ToolItems
    Friend WithEvents ToolItems4 As ToolItems
    Friend WithEvents ToolItems3_6 As ToolItems
    Friend WithEvents lb As DevExpress.XtraEditors.LabelControl
End Class
