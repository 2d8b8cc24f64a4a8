<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToolItems
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        lb = New DevExpress.XtraEditors.LabelControl()
        cmb = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        txtValue = New DevExpress.XtraEditors.TextEdit()
        CType(StackPanel1, ComponentModel.ISupportInitialize).BeginInit()
        StackPanel1.SuspendLayout()
        CType(cmb.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(txtValue.Properties, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' StackPanel1
        ' 
        StackPanel1.Appearance.BackColor = Color.Transparent
        StackPanel1.Appearance.Options.UseBackColor = True
        StackPanel1.Controls.Add(lb)
        StackPanel1.Controls.Add(cmb)
        StackPanel1.Controls.Add(txtValue)
        StackPanel1.Dock = DockStyle.Fill
        StackPanel1.Location = New Point(0, 0)
        StackPanel1.Name = "StackPanel1"
        StackPanel1.Size = New Size(848, 53)
        StackPanel1.TabIndex = 167
        ' 
        ' lb
        ' 
        lb.Appearance.BackColor = Color.Transparent
        lb.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        lb.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lb.Appearance.Options.UseBackColor = True
        lb.Appearance.Options.UseFont = True
        lb.Appearance.Options.UseForeColor = True
        lb.Appearance.Options.UseTextOptions = True
        lb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        lb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lb.Location = New Point(3, 15)
        lb.Name = "lb"
        lb.Padding = New Padding(10, 5, 10, 5)
        lb.Size = New Size(572, 23)
        StackPanel1.SetStretched(lb, True)
        lb.TabIndex = 0
        lb.Text = "text"
        ' 
        ' cmb
        ' 
        cmb.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
        cmb.Location = New Point(581, 13)
        cmb.Name = "cmb"
        cmb.Properties.AutoComplete = False
        cmb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        cmb.Properties.LookAndFeel.SkinMaskColor = Color.Blue
        cmb.Properties.LookAndFeel.SkinName = "WXI"
        cmb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        cmb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cmb.Size = New Size(158, 26)
        cmb.TabIndex = 2
        ' 
        ' txtValue
        ' 
        txtValue.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
        txtValue.Location = New Point(745, 12)
        txtValue.Name = "txtValue"
        txtValue.Properties.Appearance.Font = New Font("굴림", 9.75F)
        txtValue.Properties.Appearance.Options.UseFont = True
        txtValue.Properties.Appearance.Options.UseTextOptions = True
        txtValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtValue.Properties.LookAndFeel.SkinMaskColor = Color.Blue
        txtValue.Properties.LookAndFeel.SkinName = "WXI"
        txtValue.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        txtValue.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtValue.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtValue.Size = New Size(100, 28)
        txtValue.TabIndex = 3
        txtValue.Visible = False
        ' 
        ' ToolItems
        ' 
        Appearance.BackColor = Color.FromArgb(CByte(240), CByte(240), CByte(240))
        Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseForeColor = True
        AutoScaleDimensions = New SizeF(7F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(StackPanel1)
        Name = "ToolItems"
        Size = New Size(848, 53)
        CType(StackPanel1, ComponentModel.ISupportInitialize).EndInit()
        StackPanel1.ResumeLayout(False)
        CType(cmb.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(txtValue.Properties, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmb As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
End Class
