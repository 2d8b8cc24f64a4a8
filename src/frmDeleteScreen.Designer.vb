<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteScreen
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeleteScreen))
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAllSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(476, 33)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.cmdExit)
        Me.spnlTop.Controls.Add(Me.btnDelete)
        Me.spnlTop.Controls.Add(Me.btnAllSelect)
        Me.spnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.spnlTop.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.spnlTop.Location = New System.Drawing.Point(0, 33)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(476, 35)
        Me.spnlTop.TabIndex = 126
        '
        'cmdExit
        '
        Me.cmdExit.Appearance.Options.UseFont = True
        Me.cmdExit.ImageOptions.Image = CType(resources.GetObject("cmdExit.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdExit.Location = New System.Drawing.Point(400, 5)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(1, 2, 5, 2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(71, 25)
        Me.cmdExit.TabIndex = 119
        Me.cmdExit.Text = "종료&X"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.ImageOptions.Image = My.Resources.Resources.trash_16x16
        Me.btnDelete.Location = New System.Drawing.Point(327, 5)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(71, 25)
        Me.btnDelete.TabIndex = 120
        Me.btnDelete.Text = "삭제"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Appearance.Options.UseFont = True
        Me.btnAllSelect.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btnAllSelect.Location = New System.Drawing.Point(254, 5)
        Me.btnAllSelect.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.Size = New System.Drawing.Size(71, 25)
        Me.btnAllSelect.TabIndex = 121
        Me.btnAllSelect.Text = "전체선택"
        '
        'pnlBody
        '
        Me.pnlBody.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBody.Location = New System.Drawing.Point(12, 77)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(453, 218)
        Me.pnlBody.TabIndex = 127
        '
        'frmDeleteScreen
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 304)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.spnlTop)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDeleteScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "선택삭제"
        Me.TransparencyKey = System.Drawing.Color.White
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAllSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBody As DevExpress.XtraEditors.PanelControl
End Class
