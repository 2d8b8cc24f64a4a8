<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CancerDelete
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.chk대장암 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk유방암 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk자궁경부암 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk폐암 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.chk암문진표 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk위암 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk간암상반기 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk간암하반기 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.chk대장암.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk유방암.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk자궁경부암.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk폐암.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.chk암문진표.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk위암.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk간암상반기.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk간암하반기.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.lbunit)
        Me.PanelControl1.Controls.Add(Me.lbTop)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(445, 139)
        Me.PanelControl1.TabIndex = 129
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.StackPanel1)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.StackPanel2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 41)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(441, 96)
        Me.PanelControl2.TabIndex = 128
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.chk대장암)
        Me.StackPanel1.Controls.Add(Me.chk유방암)
        Me.StackPanel1.Controls.Add(Me.chk자궁경부암)
        Me.StackPanel1.Controls.Add(Me.chk폐암)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(2, 37)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(437, 37)
        Me.StackPanel1.TabIndex = 5
        '
        'chk대장암
        '
        Me.chk대장암.Location = New System.Drawing.Point(15, 7)
        Me.chk대장암.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.chk대장암.Name = "chk대장암"
        Me.chk대장암.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk대장암.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk대장암.Properties.Appearance.Options.UseFont = True
        Me.chk대장암.Properties.Appearance.Options.UseForeColor = True
        Me.chk대장암.Properties.Caption = "대장암"
        Me.chk대장암.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk대장암.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk대장암.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk대장암.Size = New System.Drawing.Size(87, 22)
        Me.chk대장암.TabIndex = 6
        '
        'chk유방암
        '
        Me.chk유방암.Location = New System.Drawing.Point(108, 7)
        Me.chk유방암.Name = "chk유방암"
        Me.chk유방암.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk유방암.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk유방암.Properties.Appearance.Options.UseFont = True
        Me.chk유방암.Properties.Appearance.Options.UseForeColor = True
        Me.chk유방암.Properties.Caption = "유방암"
        Me.chk유방암.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk유방암.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk유방암.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk유방암.Size = New System.Drawing.Size(84, 22)
        Me.chk유방암.TabIndex = 7
        '
        'chk자궁경부암
        '
        Me.chk자궁경부암.Location = New System.Drawing.Point(198, 7)
        Me.chk자궁경부암.Name = "chk자궁경부암"
        Me.chk자궁경부암.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk자궁경부암.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk자궁경부암.Properties.Appearance.Options.UseFont = True
        Me.chk자궁경부암.Properties.Appearance.Options.UseForeColor = True
        Me.chk자궁경부암.Properties.Caption = "자궁경부암"
        Me.chk자궁경부암.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk자궁경부암.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk자궁경부암.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk자궁경부암.Size = New System.Drawing.Size(106, 22)
        Me.chk자궁경부암.TabIndex = 8
        '
        'chk폐암
        '
        Me.chk폐암.Location = New System.Drawing.Point(310, 7)
        Me.chk폐암.Name = "chk폐암"
        Me.chk폐암.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk폐암.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk폐암.Properties.Appearance.Options.UseFont = True
        Me.chk폐암.Properties.Appearance.Options.UseForeColor = True
        Me.chk폐암.Properties.Caption = "폐암"
        Me.chk폐암.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk폐암.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk폐암.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk폐암.Size = New System.Drawing.Size(101, 22)
        Me.chk폐암.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelControl2.Location = New System.Drawing.Point(2, 81)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(426, 13)
        Me.LabelControl2.TabIndex = 127
        Me.LabelControl2.Text = "※ 청구(반송된 경우는 제외) 및 지급이 완료된 자료는 삭제되지 않습니다."
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.chk암문진표)
        Me.StackPanel2.Controls.Add(Me.chk위암)
        Me.StackPanel2.Controls.Add(Me.chk간암상반기)
        Me.StackPanel2.Controls.Add(Me.chk간암하반기)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(437, 35)
        Me.StackPanel2.TabIndex = 1
        '
        'chk암문진표
        '
        Me.chk암문진표.Location = New System.Drawing.Point(15, 6)
        Me.chk암문진표.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.chk암문진표.Name = "chk암문진표"
        Me.chk암문진표.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk암문진표.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk암문진표.Properties.Appearance.Options.UseFont = True
        Me.chk암문진표.Properties.Appearance.Options.UseForeColor = True
        Me.chk암문진표.Properties.Caption = "문진표"
        Me.chk암문진표.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk암문진표.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk암문진표.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk암문진표.Size = New System.Drawing.Size(87, 22)
        Me.chk암문진표.TabIndex = 1
        '
        'chk위암
        '
        Me.chk위암.Location = New System.Drawing.Point(108, 6)
        Me.chk위암.Name = "chk위암"
        Me.chk위암.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk위암.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk위암.Properties.Appearance.Options.UseFont = True
        Me.chk위암.Properties.Appearance.Options.UseForeColor = True
        Me.chk위암.Properties.Caption = "위암"
        Me.chk위암.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk위암.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk위암.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk위암.Size = New System.Drawing.Size(84, 22)
        Me.chk위암.TabIndex = 2
        '
        'chk간암상반기
        '
        Me.chk간암상반기.Location = New System.Drawing.Point(198, 6)
        Me.chk간암상반기.Name = "chk간암상반기"
        Me.chk간암상반기.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk간암상반기.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk간암상반기.Properties.Appearance.Options.UseFont = True
        Me.chk간암상반기.Properties.Appearance.Options.UseForeColor = True
        Me.chk간암상반기.Properties.Caption = "간암상반기"
        Me.chk간암상반기.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk간암상반기.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk간암상반기.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk간암상반기.Size = New System.Drawing.Size(106, 22)
        Me.chk간암상반기.TabIndex = 3
        '
        'chk간암하반기
        '
        Me.chk간암하반기.Location = New System.Drawing.Point(310, 6)
        Me.chk간암하반기.Name = "chk간암하반기"
        Me.chk간암하반기.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk간암하반기.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk간암하반기.Properties.Appearance.Options.UseFont = True
        Me.chk간암하반기.Properties.Appearance.Options.UseForeColor = True
        Me.chk간암하반기.Properties.Caption = "간암하반기"
        Me.chk간암하반기.Properties.CheckBoxOptions.Style = CType(4, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chk간암하반기.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chk간암하반기.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk간암하반기.Size = New System.Drawing.Size(101, 22)
        Me.chk간암하반기.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(441, 3)
        Me.LabelControl1.TabIndex = 126
        '
        'lbunit
        '
        Me.lbunit.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbunit.Appearance.Options.UseBackColor = True
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.Appearance.Options.UseTextOptions = True
        Me.lbunit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbunit.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbunit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbunit.Location = New System.Drawing.Point(2, 5)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(441, 33)
        Me.lbunit.TabIndex = 125
        Me.lbunit.Text = "삭제할 내용을 선택하십시오."
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(441, 3)
        Me.lbTop.TabIndex = 124
        '
        'CancerDelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CancerDelete"
        Me.Size = New System.Drawing.Size(445, 139)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.chk대장암.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk유방암.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk자궁경부암.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk폐암.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.chk암문진표.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk위암.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk간암상반기.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk간암하반기.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chk암문진표 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk위암 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk간암상반기 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk간암하반기 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents chk대장암 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk유방암 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk자궁경부암 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk폐암 As DevExpress.XtraEditors.CheckEdit
End Class
