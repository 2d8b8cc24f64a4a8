<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoctorSeek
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDoctorSeek))
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.SpreadSeek1 = New tallaLia.SpreadSeek()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.lbProJectName = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(375, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'SpreadSeek1
        '
        Me.SpreadSeek1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpreadSeek1.Location = New System.Drawing.Point(0, 60)
        Me.SpreadSeek1.Name = "SpreadSeek1"
        Me.SpreadSeek1.Size = New System.Drawing.Size(375, 448)
        Me.SpreadSeek1.TabIndex = 3
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lbProJectName)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 30)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(375, 30)
        Me.pnlTop.TabIndex = 4
        '
        'lbProJectName
        '
        Me.lbProJectName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbProJectName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbProJectName.Appearance.Options.UseFont = True
        Me.lbProJectName.Appearance.Options.UseForeColor = True
        Me.lbProJectName.Appearance.Options.UseTextOptions = True
        Me.lbProJectName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbProJectName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbProJectName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbProJectName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbProJectName.ImageOptions.Image = CType(resources.GetObject("lbProJectName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbProJectName.Location = New System.Drawing.Point(2, 2)
        Me.lbProJectName.Name = "lbProJectName"
        Me.lbProJectName.Size = New System.Drawing.Size(99, 26)
        Me.lbProJectName.TabIndex = 9
        Me.lbProJectName.Tag = ""
        Me.lbProJectName.Text = "의사정보"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.ImageOptions.SvgImage = My.Resources.Resources.actions_zoom1
        Me.btnSearch.ImageOptions.SvgImageSize = New System.Drawing.Size(18, 18)
        Me.btnSearch.Location = New System.Drawing.Point(241, 2)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(66, 26)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "조회"
        '
        'btnExit
        '
        Me.btnExit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnExit.Appearance.Options.UseForeColor = True
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.ImageOptions.SvgImage = My.Resources.Resources.delete1
        Me.btnExit.ImageOptions.SvgImageSize = New System.Drawing.Size(18, 18)
        Me.btnExit.Location = New System.Drawing.Point(307, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(66, 26)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "종료&x"
        '
        'frmDoctorSeek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 508)
        Me.Controls.Add(Me.SpreadSeek1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDoctorSeek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "의사정보"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(216, Byte), Integer))
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents SpreadSeek1 As tallaLia.SpreadSeek
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbProJectName As DevExpress.XtraEditors.LabelControl
End Class
