<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolPopupContainer
    Inherits Toolcheckup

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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtPopUp = New DevExpressLib.TextEditL.TextEditCst()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.txtPopUp)
        '
        'cmbvalue1
        '
        Me.cmbvalue1.Visible = False
        '
        'Ymd
        '
        Me.Ymd.Visible = False
        '
        'txtPopUp
        '
        Me.txtPopUp.Location = New System.Drawing.Point(201, 3)
        Me.txtPopUp.Name = "txtPopUp"
        Me.txtPopUp.Properties.ReadOnly = True
        Me.txtPopUp.Size = New System.Drawing.Size(150, 28)
        Me.txtPopUp.TabIndex = 11
        '
        'ToolPopupContainer
        '
        Me.Name = "ToolPopupContainer"
        Me.Size = New System.Drawing.Size(367, 50)
        Me.StackPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPopUp As DevExpressLib.TextEditL.TextEditCst

End Class
