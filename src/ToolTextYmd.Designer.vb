Imports System.ComponentModel
Imports DevExpress
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToolTextYmd
    Inherits DevExpress.XtraEditors.XtraUserControl

    'XtraUserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Windows 폼 디자이너에서는 이러한 방법을 사용하여 수정하십시오.
    'Code Editor를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.lb = New DevExpress.XtraEditors.LabelControl()
        Me.lbAll = New DevExpress.XtraEditors.LabelControl()
        Me.lbTime = New DevExpress.XtraEditors.LabelControl()
        Me.lbMinute = New DevExpress.XtraEditors.LabelControl()
        Me.lbDay = New DevExpress.XtraEditors.LabelControl()
        Me.txtTime = New DevExpressLib.TextEditL.TextEditCst()
        Me.txtMinute = New DevExpressLib.TextEditL.TextEditCst()
        Me.txtDay = New DevExpressLib.TextEditL.TextEditCst()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.StackPanel1.Appearance.Options.UseBackColor = True
        Me.StackPanel1.Controls.Add(Me.lb)
        Me.StackPanel1.Controls.Add(Me.lbAll)
        Me.StackPanel1.Controls.Add(Me.txtTime)
        Me.StackPanel1.Controls.Add(Me.lbTime)
        Me.StackPanel1.Controls.Add(Me.txtMinute)
        Me.StackPanel1.Controls.Add(Me.lbMinute)
        Me.StackPanel1.Controls.Add(Me.txtDay)
        Me.StackPanel1.Controls.Add(Me.lbDay)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(892, 49)
        Me.StackPanel1.TabIndex = 168
        '
        'lb
        '
        Me.lb.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb.Appearance.Options.UseFont = True
        Me.lb.Appearance.Options.UseForeColor = True
        Me.lb.Appearance.Options.UseTextOptions = True
        Me.lb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lb.Location = New System.Drawing.Point(3, 13)
        Me.lb.Name = "lb"
        Me.lb.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.lb.Size = New System.Drawing.Size(550, 23)
        Me.StackPanel1.SetStretched(Me.lb, True)
        Me.lb.TabIndex = 0
        Me.lb.Text = "text"
        '
        'lbAll
        '
        Me.lbAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbAll.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbAll.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbAll.Appearance.Options.UseFont = True
        Me.lbAll.Appearance.Options.UseForeColor = True
        Me.lbAll.Location = New System.Drawing.Point(559, 18)
        Me.lbAll.Name = "lbAll"
        Me.lbAll.Size = New System.Drawing.Size(28, 13)
        Me.lbAll.TabIndex = 10
        Me.lbAll.Text = "하루"
        Me.lbAll.Visible = False
        '
        'lbTime
        '
        Me.lbTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbTime.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTime.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTime.Appearance.Options.UseFont = True
        Me.lbTime.Appearance.Options.UseForeColor = True
        Me.lbTime.Location = New System.Drawing.Point(669, 18)
        Me.lbTime.Name = "lbTime"
        Me.lbTime.Size = New System.Drawing.Size(28, 13)
        Me.lbTime.TabIndex = 5
        Me.lbTime.Text = "시간"
        '
        'lbMinute
        '
        Me.lbMinute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbMinute.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbMinute.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbMinute.Appearance.Options.UseFont = True
        Me.lbMinute.Appearance.Options.UseForeColor = True
        Me.lbMinute.Location = New System.Drawing.Point(779, 18)
        Me.lbMinute.Name = "lbMinute"
        Me.lbMinute.Size = New System.Drawing.Size(14, 13)
        Me.lbMinute.TabIndex = 7
        Me.lbMinute.Text = "분"
        '
        'lbDay
        '
        Me.lbDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbDay.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbDay.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbDay.Appearance.Options.UseFont = True
        Me.lbDay.Appearance.Options.UseForeColor = True
        Me.lbDay.Location = New System.Drawing.Point(875, 18)
        Me.lbDay.Name = "lbDay"
        Me.lbDay.Size = New System.Drawing.Size(14, 13)
        Me.lbDay.TabIndex = 9
        Me.lbDay.Text = "일"
        '
        'txtTime
        '
        Me.txtTime.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtTime.IsStopKey = False
        Me.txtTime.Location = New System.Drawing.Point(593, 10)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtTime.NoTextBorderWidth = 3
        Me.txtTime.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTime.Properties.AutoHeight = False
        Me.txtTime.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtTime.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTime.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtTime.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtTime.Properties.MaskSettings.Set("mask", "")
        Me.txtTime.Size = New System.Drawing.Size(70, 28)
        Me.txtTime.TabIndex = 1
        '
        'txtMinute
        '
        Me.txtMinute.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtMinute.IsStopKey = False
        Me.txtMinute.Location = New System.Drawing.Point(703, 10)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtMinute.NoTextBorderWidth = 3
        Me.txtMinute.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMinute.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMinute.Properties.AutoHeight = False
        Me.txtMinute.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtMinute.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMinute.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtMinute.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtMinute.Size = New System.Drawing.Size(70, 28)
        Me.txtMinute.TabIndex = 2
        '
        'txtDay
        '
        Me.txtDay.FocusBorderColor = System.Drawing.Color.Blue
        Me.txtDay.IsStopKey = False
        Me.txtDay.Location = New System.Drawing.Point(799, 10)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.txtDay.NoTextBorderWidth = 3
        Me.txtDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDay.Properties.AutoHeight = False
        Me.txtDay.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtDay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDay.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDay.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDay.Size = New System.Drawing.Size(70, 28)
        Me.txtDay.TabIndex = 3
        '
        'ToolTextYmd
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Name = "ToolTextYmd"
        Me.Size = New System.Drawing.Size(892, 49)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lb As XtraEditors.LabelControl
    Friend WithEvents lbTime As XtraEditors.LabelControl
    Friend WithEvents lbMinute As XtraEditors.LabelControl
    Friend WithEvents lbDay As XtraEditors.LabelControl
    Friend WithEvents lbAll As XtraEditors.LabelControl
    Friend WithEvents txtTime As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents txtMinute As DevExpressLib.TextEditL.TextEditCst
    Friend WithEvents txtDay As DevExpressLib.TextEditL.TextEditCst
End Class
