<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class subB형간염표면
	Inherits DevExpress.XtraEditors.XtraUserControl

	'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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

	'디자이너에 필요합니다.
	Private components As System.ComponentModel.IContainer

	'참고: 다음 프로시저는 디자이너에 필요합니다.
	'수정하려면 디자이너를 사용하십시오.
	'코드 편집기를 사용하여 수정하지 마십시오.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.grpB형간염표면 = New DevExpress.XtraEditors.GroupControl()
		Me.B형간염표면검사결과 = New tallaLia.ToolGeneral()
		Me.B형간염표면항체정밀기준치 = New tallaLia.ToolGeneral()
		Me.B형간염표면항체 = New tallaLia.ToolGeneral()
		Me.B형간염표면항원정밀기준치 = New tallaLia.ToolGeneral()
		Me.B형간염표면항원 = New tallaLia.ToolGeneral()
		CType(Me.grpB형간염표면, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpB형간염표면.SuspendLayout()
		Me.SuspendLayout()
		'
		'grpB형간염표면
		'
		Me.grpB형간염표면.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.grpB형간염표면.Appearance.Options.UseBackColor = True
		Me.grpB형간염표면.AppearanceCaption.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
		Me.grpB형간염표면.AppearanceCaption.Options.UseFont = True
		Me.grpB형간염표면.Controls.Add(Me.B형간염표면검사결과)
		Me.grpB형간염표면.Controls.Add(Me.B형간염표면항체정밀기준치)
		Me.grpB형간염표면.Controls.Add(Me.B형간염표면항체)
		Me.grpB형간염표면.Controls.Add(Me.B형간염표면항원정밀기준치)
		Me.grpB형간염표면.Controls.Add(Me.B형간염표면항원)
		Me.grpB형간염표면.Dock = System.Windows.Forms.DockStyle.Fill
		Me.grpB형간염표면.Location = New System.Drawing.Point(0, 0)
		Me.grpB형간염표면.Name = "grpB형간염표면"
		Me.grpB형간염표면.Size = New System.Drawing.Size(678, 242)
		Me.grpB형간염표면.TabIndex = 1
		Me.grpB형간염표면.Text = "B형 간염표면  (40세)"
		'
		'B형간염표면검사결과
		'
		Me.B형간염표면검사결과.AllEnabled = True
		Me.B형간염표면검사결과.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.B형간염표면검사결과.Appearance.Options.UseBackColor = True
		Me.B형간염표면검사결과.CmbEnabled1 = True
		Me.B형간염표면검사결과.CmbEnabled2 = True
		Me.B형간염표면검사결과.CmbNumerValue1 = ""
		Me.B형간염표면검사결과.CmbNumerValue2 = ""
		Me.B형간염표면검사결과.CmbStopKey1 = False
		Me.B형간염표면검사결과.CmbStopKey2 = False
		Me.B형간염표면검사결과.CmbValue1 = ""
		Me.B형간염표면검사결과.CmbValue2 = ""
		Me.B형간염표면검사결과.CmbValue2Visible = False
		Me.B형간염표면검사결과.ComboBoxSize1 = New System.Drawing.Size(207, 28)
		Me.B형간염표면검사결과.ComboBoxSize2 = New System.Drawing.Size(150, 28)
		Me.B형간염표면검사결과.Dock = System.Windows.Forms.DockStyle.Top
		Me.B형간염표면검사결과.FistLbText = "검사결과"
		Me.B형간염표면검사결과.Location = New System.Drawing.Point(2, 191)
		Me.B형간염표면검사결과.MappingTextTag1 = Nothing
		Me.B형간염표면검사결과.MappingTextTag2 = Nothing
		Me.B형간염표면검사결과.Mask1 = Nothing
		Me.B형간염표면검사결과.Mask2 = Nothing
		Me.B형간염표면검사결과.MaxLength = 4
		Me.B형간염표면검사결과.Name = "B형간염표면검사결과"
		Me.B형간염표면검사결과.Size = New System.Drawing.Size(674, 42)
		Me.B형간염표면검사결과.TabIndex = 5
		Me.B형간염표면검사결과.TextStopKey1 = False
		Me.B형간염표면검사결과.TextStopKey2 = False
		Me.B형간염표면검사결과.TxtEnabled1 = True
		Me.B형간염표면검사결과.TxtEnabled2 = True
		Me.B형간염표면검사결과.TxtValue1ReadOnly = False
		Me.B형간염표면검사결과.TxtValue1Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면검사결과.TxtValue1Visible = False
		Me.B형간염표면검사결과.TxtValue2Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면검사결과.TxtValue2Visible = False
		'
		'B형간염표면항체정밀기준치
		'
		Me.B형간염표면항체정밀기준치.AllEnabled = True
		Me.B형간염표면항체정밀기준치.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.B형간염표면항체정밀기준치.Appearance.Options.UseBackColor = True
		Me.B형간염표면항체정밀기준치.CmbEnabled1 = True
		Me.B형간염표면항체정밀기준치.CmbEnabled2 = True
		Me.B형간염표면항체정밀기준치.CmbNumerValue1 = ""
		Me.B형간염표면항체정밀기준치.CmbNumerValue2 = ""
		Me.B형간염표면항체정밀기준치.CmbStopKey1 = False
		Me.B형간염표면항체정밀기준치.CmbStopKey2 = False
		Me.B형간염표면항체정밀기준치.CmbValue1 = ""
		Me.B형간염표면항체정밀기준치.CmbValue1Visible = False
		Me.B형간염표면항체정밀기준치.CmbValue2 = ""
		Me.B형간염표면항체정밀기준치.CmbValue2Visible = False
		Me.B형간염표면항체정밀기준치.ComboBoxSize1 = New System.Drawing.Size(150, 18)
		Me.B형간염표면항체정밀기준치.ComboBoxSize2 = New System.Drawing.Size(150, 18)
		Me.B형간염표면항체정밀기준치.Dock = System.Windows.Forms.DockStyle.Top
		Me.B형간염표면항체정밀기준치.FistLbText = "정밀값/기준치"
		Me.B형간염표면항체정밀기준치.Location = New System.Drawing.Point(2, 149)
		Me.B형간염표면항체정밀기준치.MappingTextTag1 = "01,23"
		Me.B형간염표면항체정밀기준치.MappingTextTag2 = "01,24"
		Me.B형간염표면항체정밀기준치.Mask1 = "#####0"
		Me.B형간염표면항체정밀기준치.Mask2 = "#####0"
		Me.B형간염표면항체정밀기준치.MaxLength = 4
		Me.B형간염표면항체정밀기준치.Name = "B형간염표면항체정밀기준치"
		Me.B형간염표면항체정밀기준치.Size = New System.Drawing.Size(674, 42)
		Me.B형간염표면항체정밀기준치.TabIndex = 4
		Me.B형간염표면항체정밀기준치.TextStopKey1 = False
		Me.B형간염표면항체정밀기준치.TextStopKey2 = False
		Me.B형간염표면항체정밀기준치.TxtEnabled1 = True
		Me.B형간염표면항체정밀기준치.TxtEnabled2 = True
		Me.B형간염표면항체정밀기준치.TxtValue1ReadOnly = False
		Me.B형간염표면항체정밀기준치.TxtValue1Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항체정밀기준치.TxtValue2Size = New System.Drawing.Size(100, 28)
		'
		'B형간염표면항체
		'
		Me.B형간염표면항체.AllEnabled = True
		Me.B형간염표면항체.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.B형간염표면항체.Appearance.Options.UseBackColor = True
		Me.B형간염표면항체.CmbEnabled1 = True
		Me.B형간염표면항체.CmbEnabled2 = True
		Me.B형간염표면항체.CmbNumerValue1 = ""
		Me.B형간염표면항체.CmbNumerValue2 = ""
		Me.B형간염표면항체.CmbStopKey1 = False
		Me.B형간염표면항체.CmbStopKey2 = False
		Me.B형간염표면항체.CmbValue1 = ""
		Me.B형간염표면항체.CmbValue2 = ""
		Me.B형간염표면항체.ComboBoxSize1 = New System.Drawing.Size(100, 28)
		Me.B형간염표면항체.ComboBoxSize2 = New System.Drawing.Size(100, 28)
		Me.B형간염표면항체.Dock = System.Windows.Forms.DockStyle.Top
		Me.B형간염표면항체.FistLbText = "항체-유형/검사결과"
		Me.B형간염표면항체.Location = New System.Drawing.Point(2, 107)
		Me.B형간염표면항체.MappingTextTag1 = Nothing
		Me.B형간염표면항체.MappingTextTag2 = Nothing
		Me.B형간염표면항체.Mask1 = Nothing
		Me.B형간염표면항체.Mask2 = Nothing
		Me.B형간염표면항체.MaxLength = 4
		Me.B형간염표면항체.Name = "B형간염표면항체"
		Me.B형간염표면항체.Size = New System.Drawing.Size(674, 42)
		Me.B형간염표면항체.TabIndex = 3
		Me.B형간염표면항체.TextStopKey1 = False
		Me.B형간염표면항체.TextStopKey2 = False
		Me.B형간염표면항체.TxtEnabled1 = True
		Me.B형간염표면항체.TxtEnabled2 = True
		Me.B형간염표면항체.TxtValue1ReadOnly = False
		Me.B형간염표면항체.TxtValue1Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항체.TxtValue1Visible = False
		Me.B형간염표면항체.TxtValue2Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항체.TxtValue2Visible = False
		'
		'B형간염표면항원정밀기준치
		'
		Me.B형간염표면항원정밀기준치.AllEnabled = True
		Me.B형간염표면항원정밀기준치.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.B형간염표면항원정밀기준치.Appearance.Options.UseBackColor = True
		Me.B형간염표면항원정밀기준치.CmbEnabled1 = True
		Me.B형간염표면항원정밀기준치.CmbEnabled2 = True
		Me.B형간염표면항원정밀기준치.CmbNumerValue1 = ""
		Me.B형간염표면항원정밀기준치.CmbNumerValue2 = ""
		Me.B형간염표면항원정밀기준치.CmbStopKey1 = False
		Me.B형간염표면항원정밀기준치.CmbStopKey2 = False
		Me.B형간염표면항원정밀기준치.CmbValue1 = ""
		Me.B형간염표면항원정밀기준치.CmbValue1Visible = False
		Me.B형간염표면항원정밀기준치.CmbValue2 = ""
		Me.B형간염표면항원정밀기준치.CmbValue2Visible = False
		Me.B형간염표면항원정밀기준치.ComboBoxSize1 = New System.Drawing.Size(150, 18)
		Me.B형간염표면항원정밀기준치.ComboBoxSize2 = New System.Drawing.Size(150, 18)
		Me.B형간염표면항원정밀기준치.Dock = System.Windows.Forms.DockStyle.Top
		Me.B형간염표면항원정밀기준치.FistLbText = "정밀값, 기준치"
		Me.B형간염표면항원정밀기준치.Location = New System.Drawing.Point(2, 65)
		Me.B형간염표면항원정밀기준치.MappingTextTag1 = "01,21"
		Me.B형간염표면항원정밀기준치.MappingTextTag2 = "01,22"
		Me.B형간염표면항원정밀기준치.Mask1 = "#####0"
		Me.B형간염표면항원정밀기준치.Mask2 = "#####0"
		Me.B형간염표면항원정밀기준치.MaxLength = 4
		Me.B형간염표면항원정밀기준치.Name = "B형간염표면항원정밀기준치"
		Me.B형간염표면항원정밀기준치.Size = New System.Drawing.Size(674, 42)
		Me.B형간염표면항원정밀기준치.TabIndex = 2
		Me.B형간염표면항원정밀기준치.TextStopKey1 = False
		Me.B형간염표면항원정밀기준치.TextStopKey2 = False
		Me.B형간염표면항원정밀기준치.TxtEnabled1 = True
		Me.B형간염표면항원정밀기준치.TxtEnabled2 = True
		Me.B형간염표면항원정밀기준치.TxtValue1ReadOnly = False
		Me.B형간염표면항원정밀기준치.TxtValue1Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항원정밀기준치.TxtValue2Size = New System.Drawing.Size(100, 28)
		'
		'B형간염표면항원
		'
		Me.B형간염표면항원.AllEnabled = True
		Me.B형간염표면항원.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.B형간염표면항원.Appearance.Options.UseBackColor = True
		Me.B형간염표면항원.CmbEnabled1 = True
		Me.B형간염표면항원.CmbEnabled2 = True
		Me.B형간염표면항원.CmbNumerValue1 = ""
		Me.B형간염표면항원.CmbNumerValue2 = ""
		Me.B형간염표면항원.CmbStopKey1 = False
		Me.B형간염표면항원.CmbStopKey2 = False
		Me.B형간염표면항원.CmbValue1 = ""
		Me.B형간염표면항원.CmbValue2 = ""
		Me.B형간염표면항원.ComboBoxSize1 = New System.Drawing.Size(100, 28)
		Me.B형간염표면항원.ComboBoxSize2 = New System.Drawing.Size(100, 28)
		Me.B형간염표면항원.Dock = System.Windows.Forms.DockStyle.Top
		Me.B형간염표면항원.FistLbText = "항원-유형/검사결과"
		Me.B형간염표면항원.Location = New System.Drawing.Point(2, 23)
		Me.B형간염표면항원.MappingTextTag1 = Nothing
		Me.B형간염표면항원.MappingTextTag2 = Nothing
		Me.B형간염표면항원.Mask1 = Nothing
		Me.B형간염표면항원.Mask2 = Nothing
		Me.B형간염표면항원.MaxLength = 4
		Me.B형간염표면항원.Name = "B형간염표면항원"
		Me.B형간염표면항원.Size = New System.Drawing.Size(674, 42)
		Me.B형간염표면항원.TabIndex = 1
		Me.B형간염표면항원.TextStopKey1 = False
		Me.B형간염표면항원.TextStopKey2 = False
		Me.B형간염표면항원.TxtEnabled1 = True
		Me.B형간염표면항원.TxtEnabled2 = True
		Me.B형간염표면항원.TxtValue1ReadOnly = False
		Me.B형간염표면항원.TxtValue1Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항원.TxtValue1Visible = False
		Me.B형간염표면항원.TxtValue2Size = New System.Drawing.Size(100, 28)
		Me.B형간염표면항원.TxtValue2Visible = False
		'
		'subB형간염표면
		'
		Me.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.Appearance.Options.UseBackColor = True
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.grpB형간염표면)
		Me.Name = "subB형간염표면"
		Me.Size = New System.Drawing.Size(678, 242)
		CType(Me.grpB형간염표면, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpB형간염표면.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents grpB형간염표면 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents B형간염표면항원 As ToolGeneral
	Friend WithEvents B형간염표면검사결과 As ToolGeneral
	Friend WithEvents B형간염표면항체정밀기준치 As ToolGeneral
	Friend WithEvents B형간염표면항체 As ToolGeneral
	Friend WithEvents B형간염표면항원정밀기준치 As ToolGeneral
End Class
