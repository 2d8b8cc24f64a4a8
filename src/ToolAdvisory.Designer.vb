<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolAdvisory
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.txtValue = New DevExpress.XtraEditors.MemoEdit()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ImageOptions.Image = My.Resources.Resources.find_16x16
        Me.btnSearch.Location = New System.Drawing.Point(303, 4)
        Me.btnSearch.LookAndFeel.SkinName = "WXI"
        Me.btnSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(22, 20)
        Me.btnSearch.TabIndex = 303
        Me.btnSearch.TabStop = False
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(324, 27)
        Me.lbTop.TabIndex = 304
        Me.lbTop.Text = "권고사항"
        '
        'txtValue
        '
        Me.txtValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValue.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtValue.Location = New System.Drawing.Point(2, 29)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(324, 163)
        Me.txtValue.TabIndex = 305
        '
        'pnlBody
        '
        Me.pnlBody.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlBody.Appearance.Options.UseBackColor = True
        Me.pnlBody.Controls.Add(Me.btnCreate)
        Me.pnlBody.Controls.Add(Me.txtValue)
        Me.pnlBody.Controls.Add(Me.btnSearch)
        Me.pnlBody.Controls.Add(Me.lbTop)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 0)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(328, 194)
        Me.pnlBody.TabIndex = 6
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.ImageOptions.Image = My.Resources.Resources.feature_16x16
        Me.btnCreate.Location = New System.Drawing.Point(275, 4)
        Me.btnCreate.LookAndFeel.SkinName = "WXI"
        Me.btnCreate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(22, 20)
        Me.btnCreate.TabIndex = 308
        Me.btnCreate.TabStop = False
        '
        'ToolAdvisory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlBody)
        Me.Name = "ToolAdvisory"
        Me.Size = New System.Drawing.Size(328, 194)
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValue As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
End Class
