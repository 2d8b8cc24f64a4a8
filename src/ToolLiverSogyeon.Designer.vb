<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToolLiverSogyeon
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
        Dim ItemsCollection_1 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection_2 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection_3 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Dim ItemsCollection_4 As tallaLia.ItemsCollection = New tallaLia.ItemsCollection()
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool기준치 = New tallaLia.Toolcheckup()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool정밀 = New tallaLia.Toolcheckup()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool일반 = New tallaLia.Toolcheckup()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.cmb1 = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.cmb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.Options.UseTextOptions = True
        Me.pnlHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.pnlHeader.Controls.Add(Me.lbTop)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.LookAndFeel.SkinName = "WXI"
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(84, 155)
        Me.pnlHeader.TabIndex = 100
        Me.pnlHeader.TabStop = True
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lbTop.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.Appearance.Options.UseFont = True
        Me.lbTop.Appearance.Options.UseForeColor = True
        Me.lbTop.AppearanceDisabled.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTop.AppearanceDisabled.Options.UseFont = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbTop.Location = New System.Drawing.Point(2, 2)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTop.Size = New System.Drawing.Size(80, 151)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = "관찰소견"
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.Tool기준치)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel4.Location = New System.Drawing.Point(84, 114)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(354, 41)
        Me.StackPanel4.TabIndex = 104
        '
        'Tool기준치
        '
        Me.Tool기준치.AllEnabled = False
        Me.Tool기준치.AllowDecimal = False
        Me.Tool기준치.CheckEnabled = False
        Me.Tool기준치.ChkValueText = "체크박스"
        Me.Tool기준치.ChkValueVisible = False
        Me.Tool기준치.CmbEnabled = False
        Me.Tool기준치.CmbNumerValue = ""
        Me.Tool기준치.CmbStopKey = False
        Me.Tool기준치.CmbValue = ""
        Me.Tool기준치.CmbValue1Visible = False
        Me.Tool기준치.ComboBoxSize = New System.Drawing.Size(150, 18)
        Me.Tool기준치.FistLbText = "기준치"
        Me.Tool기준치.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool기준치.LbNameVisible = True
        Me.Tool기준치.LbSize = New System.Drawing.Size(80, 19)
        Me.Tool기준치.LbunitText = "값2"
        Me.Tool기준치.LbUnitVisible = False
        Me.Tool기준치.Location = New System.Drawing.Point(3, 3)
        Me.Tool기준치.MappingTextTag1 = Nothing
        Me.Tool기준치.MappingTextTag2 = Nothing
        Me.Tool기준치.Mask1 = "######"
        Me.Tool기준치.Mask2 = Nothing
        Me.Tool기준치.MaxLength = 4
        Me.Tool기준치.Name = "Tool기준치"
        Me.Tool기준치.Size = New System.Drawing.Size(348, 35)
        Me.Tool기준치.TabIndex = 1
        Me.Tool기준치.TabStop = False
        Me.Tool기준치.TextStopKey1 = False
        Me.Tool기준치.TextStopKey2 = False
        Me.Tool기준치.TxtEnabled1 = False
        Me.Tool기준치.TxtEnabled2 = False
        Me.Tool기준치.TxtValue1ReadOnly = False
        Me.Tool기준치.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool기준치.TxtValue2ReadOnly = False
        Me.Tool기준치.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool기준치.TxtValue2Visible = False
        Me.Tool기준치.YmdEnabled = False
        Me.Tool기준치.YmdStopKey = False
        Me.Tool기준치.YmdValue = ""
        Me.Tool기준치.YmdVisible = False
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.Tool정밀)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel3.Location = New System.Drawing.Point(84, 76)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(354, 38)
        Me.StackPanel3.TabIndex = 103
        '
        'Tool정밀
        '
        Me.Tool정밀.AllEnabled = False
        Me.Tool정밀.AllowDecimal = False
        Me.Tool정밀.CheckEnabled = False
        Me.Tool정밀.ChkValueText = "체크박스"
        Me.Tool정밀.ChkValueVisible = False
        Me.Tool정밀.CmbEnabled = False
        Me.Tool정밀.CmbNumerValue = ""
        Me.Tool정밀.CmbStopKey = False
        Me.Tool정밀.CmbValue = ""
        Me.Tool정밀.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.Tool정밀.FistLbText = "정밀"
        ItemsCollection_1.Data = Nothing
        ItemsCollection_1.ItemName = "ng/ml"
        ItemsCollection_1.Score = 0
        ItemsCollection_1.Text = "1. ng/ml"
        ItemsCollection_1.Value = "1"
        ItemsCollection_2.Data = Nothing
        ItemsCollection_2.ItemName = "Iu/ml"
        ItemsCollection_2.Score = 0
        ItemsCollection_2.Text = "2. Iu/ml"
        ItemsCollection_2.Value = "2"
        Me.Tool정밀.Items.Add(ItemsCollection_1)
        Me.Tool정밀.Items.Add(ItemsCollection_2)
        Me.Tool정밀.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool정밀.LbNameVisible = True
        Me.Tool정밀.LbSize = New System.Drawing.Size(80, 19)
        Me.Tool정밀.LbunitText = "값2"
        Me.Tool정밀.LbUnitVisible = False
        Me.Tool정밀.Location = New System.Drawing.Point(3, 1)
        Me.Tool정밀.MappingTextTag1 = Nothing
        Me.Tool정밀.MappingTextTag2 = Nothing
        Me.Tool정밀.Mask1 = "######"
        Me.Tool정밀.Mask2 = Nothing
        Me.Tool정밀.MaxLength = 4
        Me.Tool정밀.Name = "Tool정밀"
        Me.Tool정밀.Size = New System.Drawing.Size(348, 35)
        Me.Tool정밀.TabIndex = 1
        Me.Tool정밀.TabStop = False
        Me.Tool정밀.TextStopKey1 = False
        Me.Tool정밀.TextStopKey2 = False
        Me.Tool정밀.TxtEnabled1 = False
        Me.Tool정밀.TxtEnabled2 = False
        Me.Tool정밀.TxtValue1ReadOnly = False
        Me.Tool정밀.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool정밀.TxtValue2ReadOnly = False
        Me.Tool정밀.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool정밀.TxtValue2Visible = False
        Me.Tool정밀.YmdEnabled = False
        Me.Tool정밀.YmdStopKey = False
        Me.Tool정밀.YmdValue = ""
        Me.Tool정밀.YmdVisible = False
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Tool일반)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel2.Location = New System.Drawing.Point(84, 38)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(354, 38)
        Me.StackPanel2.TabIndex = 102
        '
        'Tool일반
        '
        Me.Tool일반.AllEnabled = False
        Me.Tool일반.AllowDecimal = False
        Me.Tool일반.CheckEnabled = False
        Me.Tool일반.ChkValueText = "체크박스"
        Me.Tool일반.ChkValueVisible = False
        Me.Tool일반.CmbEnabled = False
        Me.Tool일반.CmbNumerValue = ""
        Me.Tool일반.CmbStopKey = False
        Me.Tool일반.CmbValue = ""
        Me.Tool일반.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.Tool일반.FistLbText = "일반"
        ItemsCollection_3.Data = Nothing
        ItemsCollection_3.ItemName = "음성"
        ItemsCollection_3.Score = 0
        ItemsCollection_3.Text = "1. 음성"
        ItemsCollection_3.Value = "1"
        ItemsCollection_4.Data = Nothing
        ItemsCollection_4.ItemName = "양성"
        ItemsCollection_4.Score = 0
        ItemsCollection_4.Text = "2. 양성"
        ItemsCollection_4.Value = "2"
        Me.Tool일반.Items.Add(ItemsCollection_3)
        Me.Tool일반.Items.Add(ItemsCollection_4)
        Me.Tool일반.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.Tool일반.LbNameVisible = True
        Me.Tool일반.LbSize = New System.Drawing.Size(80, 19)
        Me.Tool일반.LbunitText = "값2"
        Me.Tool일반.LbUnitVisible = False
        Me.Tool일반.Location = New System.Drawing.Point(3, 1)
        Me.Tool일반.MappingTextTag1 = Nothing
        Me.Tool일반.MappingTextTag2 = Nothing
        Me.Tool일반.Mask1 = Nothing
        Me.Tool일반.Mask2 = Nothing
        Me.Tool일반.MaxLength = 4
        Me.Tool일반.Name = "Tool일반"
        Me.Tool일반.Size = New System.Drawing.Size(249, 35)
        Me.Tool일반.TabIndex = 0
        Me.Tool일반.TabStop = False
        Me.Tool일반.TextStopKey1 = False
        Me.Tool일반.TextStopKey2 = False
        Me.Tool일반.TxtEnabled1 = False
        Me.Tool일반.TxtEnabled2 = False
        Me.Tool일반.TxtValue1ReadOnly = False
        Me.Tool일반.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.Tool일반.TxtValue1Visible = False
        Me.Tool일반.TxtValue2ReadOnly = False
        Me.Tool일반.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.Tool일반.TxtValue2Visible = False
        Me.Tool일반.YmdEnabled = False
        Me.Tool일반.YmdStopKey = False
        Me.Tool일반.YmdValue = ""
        Me.Tool일반.YmdVisible = False
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.cmb1)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(84, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(354, 38)
        Me.StackPanel1.TabIndex = 101
        '
        'cmb1
        '
        Me.cmb1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmb1.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmb1.IsStopKey = False
        Me.cmb1.Location = New System.Drawing.Point(3, 6)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmb1.NoTextBorderWidth = 3
        Me.cmb1.Properties.AutoComplete = False
        Me.cmb1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb1.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmb1.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmb1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmb1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb1.Size = New System.Drawing.Size(239, 26)
        Me.cmb1.TabIndex = 1
        '
        'ToolLiverSogyeon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel4)
        Me.Controls.Add(Me.StackPanel3)
        Me.Controls.Add(Me.StackPanel2)
        Me.Controls.Add(Me.StackPanel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "ToolLiverSogyeon"
        Me.Size = New System.Drawing.Size(438, 155)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.cmb1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmb1 As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents Tool기준치 As tallaLia.Toolcheckup
    Friend WithEvents Tool정밀 As tallaLia.Toolcheckup
    Friend WithEvents Tool일반 As tallaLia.Toolcheckup
End Class
