<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sub흉부방사선검사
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
        Me.grp흉부방사선검사 = New DevExpress.XtraEditors.GroupControl()
        Me.흉부방사선검사판독결과 = New tallaLia.ToolPopupContainer()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ToolThoraxGubun1 = New tallaLia.ToolThoraxGubun()
        Me.흉부방사선검사판독의뢰여부 = New tallaLia.Toolcheckup()
        Me.흉부방사선검사촬영구분 = New tallaLia.Toolcheckup()
        Me.흉부방사선검사판독결과2 = New tallaLia.Toolcheckup()
        CType(Me.grp흉부방사선검사, ComponentModel.ISupportInitialize).BeginInit()
        Me.grp흉부방사선검사.SuspendLayout()
        CType(Me.PopupContainerControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp흉부방사선검사
        '
        Me.grp흉부방사선검사.AppearanceCaption.Font = New Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp흉부방사선검사.AppearanceCaption.Options.UseFont = True
        Me.grp흉부방사선검사.Controls.Add(Me.흉부방사선검사판독결과)
        Me.grp흉부방사선검사.Controls.Add(Me.흉부방사선검사판독의뢰여부)
        Me.grp흉부방사선검사.Controls.Add(Me.흉부방사선검사촬영구분)
        Me.grp흉부방사선검사.Controls.Add(Me.흉부방사선검사판독결과2)
        Me.grp흉부방사선검사.Controls.Add(Me.PopupContainerControl1)
        Me.grp흉부방사선검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp흉부방사선검사.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp흉부방사선검사.Location = New Point(0, 0)
        Me.grp흉부방사선검사.Name = "grp흉부방사선검사"
        Me.grp흉부방사선검사.Size = New Size(724, 128)
        Me.grp흉부방사선검사.TabIndex = 0
        Me.grp흉부방사선검사.Text = "흉부방사선검사"
        '
        '흉부방사선검사판독결과
        '
        Me.흉부방사선검사판독결과.AllEnabled = True
        Me.흉부방사선검사판독결과.Appearance.BackColor = Color.Transparent
        Me.흉부방사선검사판독결과.Appearance.Options.UseBackColor = True
        Me.흉부방사선검사판독결과.CheckEnabled = True
        Me.흉부방사선검사판독결과.ChkValueVisible = False
        Me.흉부방사선검사판독결과.FistLbText = "판독결과"
        Me.흉부방사선검사판독결과.LbFontColor = Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.흉부방사선검사판독결과.LbUnitVisible = False
        Me.흉부방사선검사판독결과.Location = New Point(331, 64)
        Me.흉부방사선검사판독결과.Mask1 = "00"
        Me.흉부방사선검사판독결과.Mask2 = Nothing
        Me.흉부방사선검사판독결과.Name = "흉부방사선검사판독결과"
        Me.흉부방사선검사판독결과.PopEnabled = True
        Me.흉부방사선검사판독결과.PopStopkey = False
        Me.흉부방사선검사판독결과.PopupControl = Me.PopupContainerControl1
        Me.흉부방사선검사판독결과.PopUpSize = New Size(150, 28)
        Me.흉부방사선검사판독결과.PopUpText = ""
        Me.흉부방사선검사판독결과.Size = New Size(367, 50)
        Me.흉부방사선검사판독결과.TabIndex = 3
        Me.흉부방사선검사판독결과.TxtEnabled1 = True
        Me.흉부방사선검사판독결과.TxtEnabled2 = True
        Me.흉부방사선검사판독결과.TxtValue1ReadOnly = False
        Me.흉부방사선검사판독결과.TxtValue1Size = New Size(40, 28)
        Me.흉부방사선검사판독결과.TxtValue2ReadOnly = False
        Me.흉부방사선검사판독결과.TxtValue2Size = New Size(100, 28)
        Me.흉부방사선검사판독결과.TxtValue2Visible = False
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.ToolThoraxGubun1)
        Me.PopupContainerControl1.Location = New Point(59, 125)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New Size(249, 303)
        Me.PopupContainerControl1.TabIndex = 9
        '
        'ToolThoraxGubun1
        '
        Me.ToolThoraxGubun1.Appearance.BackColor = Color.Transparent
        Me.ToolThoraxGubun1.Appearance.Options.UseBackColor = True
        Me.ToolThoraxGubun1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolThoraxGubun1.Location = New Point(0, 0)
        Me.ToolThoraxGubun1.Name = "ToolThoraxGubun1"
        Me.ToolThoraxGubun1.Size = New Size(249, 303)
        Me.ToolThoraxGubun1.TabIndex = 4
        '
        '흉부방사선검사판독의뢰여부
        '
        Me.흉부방사선검사판독의뢰여부.AllEnabled = True
        Me.흉부방사선검사판독의뢰여부.AllowDecimal = False
        Me.흉부방사선검사판독의뢰여부.Appearance.BackColor = Color.Transparent
        Me.흉부방사선검사판독의뢰여부.Appearance.Options.UseBackColor = True
        Me.흉부방사선검사판독의뢰여부.CheckEnabled = True
        Me.흉부방사선검사판독의뢰여부.ChkValueText = "CheckEdit1"
        Me.흉부방사선검사판독의뢰여부.ChkValueVisible = False
        Me.흉부방사선검사판독의뢰여부.CmbEnabled = True
        Me.흉부방사선검사판독의뢰여부.CmbNumerValue = ""
        Me.흉부방사선검사판독의뢰여부.CmbStopKey = False
        Me.흉부방사선검사판독의뢰여부.YmdStopKey = False
        Me.흉부방사선검사판독의뢰여부.CmbValue = ""
        Me.흉부방사선검사판독의뢰여부.ComboBoxSize = New Size(195, 26)
        Me.흉부방사선검사판독의뢰여부.FistLbText = "판독의뢰 여부"
        Me.흉부방사선검사판독의뢰여부.LbFontColor = Color.Black
        Me.흉부방사선검사판독의뢰여부.LbunitText = "값2"
        Me.흉부방사선검사판독의뢰여부.LbUnitVisible = False
        Me.흉부방사선검사판독의뢰여부.Location = New Point(331, 26)
        Me.흉부방사선검사판독의뢰여부.LookAndFeel.SkinMaskColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.흉부방사선검사판독의뢰여부.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.흉부방사선검사판독의뢰여부.LookAndFeel.UseDefaultLookAndFeel = False
        Me.흉부방사선검사판독의뢰여부.MappingTextTag1 = Nothing
        Me.흉부방사선검사판독의뢰여부.MappingTextTag2 = Nothing
        Me.흉부방사선검사판독의뢰여부.Mask1 = Nothing
        Me.흉부방사선검사판독의뢰여부.Mask2 = Nothing
        Me.흉부방사선검사판독의뢰여부.MaxLength = 5
        Me.흉부방사선검사판독의뢰여부.Name = "흉부방사선검사판독의뢰여부"
        Me.흉부방사선검사판독의뢰여부.Size = New Size(367, 42)
        Me.흉부방사선검사판독의뢰여부.TabIndex = 2
        Me.흉부방사선검사판독의뢰여부.TextStopKey1 = False
        Me.흉부방사선검사판독의뢰여부.TextStopKey2 = False
        Me.흉부방사선검사판독의뢰여부.TxtEnabled1 = True
        Me.흉부방사선검사판독의뢰여부.TxtEnabled2 = True
        Me.흉부방사선검사판독의뢰여부.TxtValue1ReadOnly = False
        Me.흉부방사선검사판독의뢰여부.TxtValue1Size = New Size(40, 28)
        Me.흉부방사선검사판독의뢰여부.TxtValue1Visible = False
        Me.흉부방사선검사판독의뢰여부.TxtValue2ReadOnly = False
        Me.흉부방사선검사판독의뢰여부.TxtValue2Size = New Size(100, 28)
        Me.흉부방사선검사판독의뢰여부.TxtValue2Visible = False
        Me.흉부방사선검사판독의뢰여부.YmdEnabled = True
        Me.흉부방사선검사판독의뢰여부.YmdValue = ""
        Me.흉부방사선검사판독의뢰여부.YmdVisible = False
        '
        '흉부방사선검사촬영구분
        '
        Me.흉부방사선검사촬영구분.AllEnabled = True
        Me.흉부방사선검사촬영구분.AllowDecimal = False
        Me.흉부방사선검사촬영구분.Appearance.BackColor = Color.Transparent
        Me.흉부방사선검사촬영구분.Appearance.Options.UseBackColor = True
        Me.흉부방사선검사촬영구분.CheckEnabled = True
        Me.흉부방사선검사촬영구분.ChkValueText = "CheckEdit1"
        Me.흉부방사선검사촬영구분.ChkValueVisible = False
        Me.흉부방사선검사촬영구분.CmbEnabled = True
        Me.흉부방사선검사촬영구분.CmbNumerValue = ""
        Me.흉부방사선검사촬영구분.CmbStopKey = False
        Me.흉부방사선검사촬영구분.YmdStopKey = False
        Me.흉부방사선검사촬영구분.CmbValue = ""
        Me.흉부방사선검사촬영구분.ComboBoxSize = New Size(150, 26)
        Me.흉부방사선검사촬영구분.FistLbText = "촬영구분"
        Me.흉부방사선검사촬영구분.LbFontColor = Color.Black
        Me.흉부방사선검사촬영구분.LbunitText = "값2"
        Me.흉부방사선검사촬영구분.LbUnitVisible = False
        Me.흉부방사선검사촬영구분.Location = New Point(8, 26)
        Me.흉부방사선검사촬영구분.LookAndFeel.SkinMaskColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.흉부방사선검사촬영구분.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.흉부방사선검사촬영구분.LookAndFeel.UseDefaultLookAndFeel = False
        Me.흉부방사선검사촬영구분.MappingTextTag1 = Nothing
        Me.흉부방사선검사촬영구분.MappingTextTag2 = Nothing
        Me.흉부방사선검사촬영구분.Mask1 = Nothing
        Me.흉부방사선검사촬영구분.Mask2 = Nothing
        Me.흉부방사선검사촬영구분.MaxLength = 5
        Me.흉부방사선검사촬영구분.Name = "흉부방사선검사촬영구분"
        Me.흉부방사선검사촬영구분.Size = New Size(327, 42)
        Me.흉부방사선검사촬영구분.TabIndex = 1
        Me.흉부방사선검사촬영구분.TextStopKey1 = False
        Me.흉부방사선검사촬영구분.TextStopKey2 = False
        Me.흉부방사선검사촬영구분.TxtEnabled1 = True
        Me.흉부방사선검사촬영구분.TxtEnabled2 = True
        Me.흉부방사선검사촬영구분.TxtValue1ReadOnly = False
        Me.흉부방사선검사촬영구분.TxtValue1Size = New Size(40, 28)
        Me.흉부방사선검사촬영구분.TxtValue1Visible = False
        Me.흉부방사선검사촬영구분.TxtValue2ReadOnly = False
        Me.흉부방사선검사촬영구분.TxtValue2Size = New Size(100, 28)
        Me.흉부방사선검사촬영구분.TxtValue2Visible = False
        Me.흉부방사선검사촬영구분.YmdEnabled = True
        Me.흉부방사선검사촬영구분.YmdValue = ""
        Me.흉부방사선검사촬영구분.YmdVisible = False
        '
        '흉부방사선검사판독결과2
        '
        Me.흉부방사선검사판독결과2.AllEnabled = True
        Me.흉부방사선검사판독결과2.AllowDecimal = False
        Me.흉부방사선검사판독결과2.Appearance.BackColor = Color.Transparent
        Me.흉부방사선검사판독결과2.Appearance.Options.UseBackColor = True
        Me.흉부방사선검사판독결과2.CheckEnabled = True
        Me.흉부방사선검사판독결과2.ChkValueText = "CheckEdit1"
        Me.흉부방사선검사판독결과2.ChkValueVisible = False
        Me.흉부방사선검사판독결과2.CmbEnabled = True
        Me.흉부방사선검사판독결과2.CmbNumerValue = ""
        Me.흉부방사선검사판독결과2.CmbStopKey = False
        Me.흉부방사선검사판독결과2.YmdStopKey = False
        Me.흉부방사선검사판독결과2.CmbValue = ""
        Me.흉부방사선검사판독결과2.ComboBoxSize = New Size(150, 26)
        Me.흉부방사선검사판독결과2.FistLbText = "판독결과"
        Me.흉부방사선검사판독결과2.LbFontColor = Color.Black
        Me.흉부방사선검사판독결과2.LbunitText = "값2"
        Me.흉부방사선검사판독결과2.LbUnitVisible = False
        Me.흉부방사선검사판독결과2.Location = New Point(9, 73)
        Me.흉부방사선검사판독결과2.LookAndFeel.SkinMaskColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.흉부방사선검사판독결과2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.흉부방사선검사판독결과2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.흉부방사선검사판독결과2.MappingTextTag1 = Nothing
        Me.흉부방사선검사판독결과2.MappingTextTag2 = Nothing
        Me.흉부방사선검사판독결과2.Mask1 = "00"
        Me.흉부방사선검사판독결과2.Mask2 = Nothing
        Me.흉부방사선검사판독결과2.MaxLength = 5
        Me.흉부방사선검사판독결과2.Name = "흉부방사선검사판독결과2"
        Me.흉부방사선검사판독결과2.Size = New Size(316, 41)
        Me.흉부방사선검사판독결과2.TabIndex = 999
        Me.흉부방사선검사판독결과2.TextStopKey1 = False
        Me.흉부방사선검사판독결과2.TextStopKey2 = False
        Me.흉부방사선검사판독결과2.TxtEnabled1 = True
        Me.흉부방사선검사판독결과2.TxtEnabled2 = True
        Me.흉부방사선검사판독결과2.TxtValue1ReadOnly = False
        Me.흉부방사선검사판독결과2.TxtValue1Size = New Size(40, 28)
        Me.흉부방사선검사판독결과2.TxtValue2ReadOnly = False
        Me.흉부방사선검사판독결과2.TxtValue2Size = New Size(100, 28)
        Me.흉부방사선검사판독결과2.TxtValue2Visible = False
        Me.흉부방사선검사판독결과2.Visible = False
        Me.흉부방사선검사판독결과2.YmdEnabled = True
        Me.흉부방사선검사판독결과2.YmdValue = ""
        Me.흉부방사선검사판독결과2.YmdVisible = False
        '
        'sub흉부방사선검사
        '
        Me.Appearance.BackColor = Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp흉부방사선검사)
        Me.Name = "sub흉부방사선검사"
        Me.Size = New Size(724, 128)
        CType(Me.grp흉부방사선검사, ComponentModel.ISupportInitialize).EndInit()
        Me.grp흉부방사선검사.ResumeLayout(False)
        CType(Me.PopupContainerControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grp흉부방사선검사 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents 흉부방사선검사촬영구분 As Toolcheckup
    Friend WithEvents 흉부방사선검사판독결과2 As Toolcheckup
    Friend WithEvents 흉부방사선검사판독의뢰여부 As Toolcheckup
    Friend WithEvents 흉부방사선검사판독결과 As ToolPopupContainer
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents ToolThoraxGubun1 As ToolThoraxGubun
End Class
