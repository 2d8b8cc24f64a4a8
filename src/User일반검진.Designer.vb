<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User일반검진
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.fPnlThrax = New DevExpress.Utils.FlyoutPanelControl()
        Me.ToolThoraxGubun1 = New tallaLia.ToolThoraxGubun()
        Me.Sub흉부방사선검사1 = New tallaLia.sub흉부방사선검사()
        Me.SubB형간염표면1 = New tallaLia.subB형간염표면()
        Me.Tool종합판정1 = New tallaLia.Tool종합판정()
        Me.Sub골밀도검사1 = New tallaLia.sub골밀도검사()
        Me.Sub노인신체기능검사1 = New tallaLia.sub노인신체기능검사()
        Me.Sub요검사1 = New tallaLia.sub요검사()
        Me.Sub진찰및상담1 = New tallaLia.Sub진찰및상담()
        Me.Sub혈액검사1 = New tallaLia.sub혈액검사()
        Me.Sub계측검사1 = New tallaLia.sub계측검사()
        Me.Tool총액 = New tallaLia.ToolClaim()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.fPnlThrax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fPnlThrax.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(349, 266)
        Me.Panel1.TabIndex = 0
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.fPnlThrax)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(1237, 156)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.OwnerControl = Me.Sub흉부방사선검사1
        Me.FlyoutPanel1.Size = New System.Drawing.Size(253, 305)
        Me.FlyoutPanel1.TabIndex = 10
        '
        'fPnlThrax
        '
        Me.fPnlThrax.Controls.Add(Me.ToolThoraxGubun1)
        Me.fPnlThrax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fPnlThrax.FlyoutPanel = Me.FlyoutPanel1
        Me.fPnlThrax.Location = New System.Drawing.Point(0, 0)
        Me.fPnlThrax.Name = "fPnlThrax"
        Me.fPnlThrax.Size = New System.Drawing.Size(253, 305)
        Me.fPnlThrax.TabIndex = 0
        '
        'ToolThoraxGubun1
        '
        Me.ToolThoraxGubun1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolThoraxGubun1.Location = New System.Drawing.Point(2, 2)
        Me.ToolThoraxGubun1.Name = "ToolThoraxGubun1"
        Me.ToolThoraxGubun1.Size = New System.Drawing.Size(249, 301)
        Me.ToolThoraxGubun1.TabIndex = 0
        '
        'Sub흉부방사선검사1
        '
        Me.Sub흉부방사선검사1.Location = New System.Drawing.Point(3, 408)
        Me.Sub흉부방사선검사1.Name = "Sub흉부방사선검사1"
        Me.Sub흉부방사선검사1.Size = New System.Drawing.Size(705, 109)
        Me.Sub흉부방사선검사1.TabIndex = 3
        '
        'SubB형간염표면1
        '
        Me.SubB형간염표면1.Location = New System.Drawing.Point(325, 653)
        Me.SubB형간염표면1.Name = "SubB형간염표면1"
        Me.SubB형간염표면1.Size = New System.Drawing.Size(383, 242)
        Me.SubB형간염표면1.TabIndex = 7
        '
        'Tool종합판정1
        '
        Me.Tool종합판정1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Tool종합판정1.Appearance.Options.UseBackColor = True
        Me.Tool종합판정1.Location = New System.Drawing.Point(714, 3)
        Me.Tool종합판정1.Name = "Tool종합판정1"
        Me.Tool종합판정1.Size = New System.Drawing.Size(519, 1178)
        Me.Tool종합판정1.TabIndex = 9
        '
        'Sub골밀도검사1
        '
        Me.Sub골밀도검사1.Location = New System.Drawing.Point(3, 653)
        Me.Sub골밀도검사1.Name = "Sub골밀도검사1"
        Me.Sub골밀도검사1.Size = New System.Drawing.Size(316, 242)
        Me.Sub골밀도검사1.TabIndex = 6
        '
        'Sub노인신체기능검사1
        '
        Me.Sub노인신체기능검사1.Location = New System.Drawing.Point(325, 523)
        Me.Sub노인신체기능검사1.Name = "Sub노인신체기능검사1"
        Me.Sub노인신체기능검사1.Size = New System.Drawing.Size(383, 124)
        Me.Sub노인신체기능검사1.TabIndex = 5
        '
        'Sub요검사1
        '
        Me.Sub요검사1.Location = New System.Drawing.Point(3, 523)
        Me.Sub요검사1.Name = "Sub요검사1"
        Me.Sub요검사1.Size = New System.Drawing.Size(316, 124)
        Me.Sub요검사1.TabIndex = 4
        '
        'Sub진찰및상담1
        '
        Me.Sub진찰및상담1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.Sub진찰및상담1.Appearance.Options.UseForeColor = True
        Me.Sub진찰및상담1.Location = New System.Drawing.Point(3, 901)
        Me.Sub진찰및상담1.Name = "Sub진찰및상담1"
        Me.Sub진찰및상담1.Size = New System.Drawing.Size(705, 427)
        Me.Sub진찰및상담1.TabIndex = 8
        '
        'Sub혈액검사1
        '
        Me.Sub혈액검사1.Location = New System.Drawing.Point(345, 3)
        Me.Sub혈액검사1.Name = "Sub혈액검사1"
        Me.Sub혈액검사1.Size = New System.Drawing.Size(363, 399)
        Me.Sub혈액검사1.TabIndex = 2
        '
        'Sub계측검사1
        '
        Me.Sub계측검사1.Location = New System.Drawing.Point(3, 3)
        Me.Sub계측검사1.Name = "Sub계측검사1"
        Me.Sub계측검사1.Size = New System.Drawing.Size(336, 399)
        Me.Sub계측검사1.TabIndex = 1
        '
        'Tool총액
        '
        Me.Tool총액.HeaderVaule = "총금액"
        Me.Tool총액.Location = New System.Drawing.Point(714, 1187)
        Me.Tool총액.Name = "Tool총액"
        Me.Tool총액.Size = New System.Drawing.Size(138, 32)
        Me.Tool총액.TabIndex = 11
        Me.Tool총액.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool총액.Value = ""
        '
        'User일반검진
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Tool총액)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.SubB형간염표면1)
        Me.Controls.Add(Me.Tool종합판정1)
        Me.Controls.Add(Me.Sub골밀도검사1)
        Me.Controls.Add(Me.Sub노인신체기능검사1)
        Me.Controls.Add(Me.Sub흉부방사선검사1)
        Me.Controls.Add(Me.Sub요검사1)
        Me.Controls.Add(Me.Sub진찰및상담1)
        Me.Controls.Add(Me.Sub혈액검사1)
        Me.Controls.Add(Me.Sub계측검사1)
        Me.Name = "User일반검진"
        Me.Size = New System.Drawing.Size(1303, 1514)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.fPnlThrax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fPnlThrax.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Customcheckup1 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup2 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup3 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup4 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup5 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup6 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup7 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup8 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup9 As tallaLia.Toolcheckup
    Friend WithEvents Customcheckup10 As tallaLia.Toolcheckup
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Sub계측검사1 As sub계측검사
    Friend WithEvents Sub혈액검사1 As sub혈액검사
    Friend WithEvents Sub진찰및상담1 As Sub진찰및상담
    Friend WithEvents Sub요검사1 As sub요검사
    Friend WithEvents Sub흉부방사선검사1 As sub흉부방사선검사
    Friend WithEvents Sub노인신체기능검사1 As sub노인신체기능검사
    Friend WithEvents Sub골밀도검사1 As sub골밀도검사
    Friend WithEvents Tool종합판정1 As Tool종합판정
    Friend WithEvents SubB형간염표면1 As subB형간염표면
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents fPnlThrax As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents ToolThoraxGubun1 As ToolThoraxGubun
    Friend WithEvents Tool총액 As ToolClaim
End Class
