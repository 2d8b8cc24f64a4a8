<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CancerClaim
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Tool청구액 = New tallaLia.ToolClaim()
        Me.Tool보건소 = New tallaLia.ToolClaim()
        Me.Tool총액 = New tallaLia.ToolClaim()
        Me.Tool본인 = New tallaLia.ToolClaim()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Tool총액)
        Me.StackPanel1.Controls.Add(Me.Tool청구액)
        Me.StackPanel1.Controls.Add(Me.Tool보건소)
        Me.StackPanel1.Controls.Add(Me.Tool본인)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(571, 39)
        Me.StackPanel1.TabIndex = 1
        '
        'Tool청구액
        '
        Me.Tool청구액.HeaderVaule = "공단"
        Me.Tool청구액.Location = New System.Drawing.Point(138, 3)
        Me.Tool청구액.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool청구액.Name = "Tool청구액"
        Me.Tool청구액.Size = New System.Drawing.Size(135, 33)
        Me.Tool청구액.TabIndex = 1
        Me.Tool청구액.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool청구액.Value = "0"
        '
        'Tool보건소
        '
        Me.Tool보건소.HeaderVaule = "보건소"
        Me.Tool보건소.Location = New System.Drawing.Point(276, 3)
        Me.Tool보건소.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool보건소.Name = "Tool보건소"
        Me.Tool보건소.Size = New System.Drawing.Size(135, 33)
        Me.Tool보건소.TabIndex = 5
        Me.Tool보건소.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool보건소.Value = "0"
        '
        'Tool총액
        '
        Me.Tool총액.HeaderVaule = "총액"
        Me.Tool총액.Location = New System.Drawing.Point(3, 3)
        Me.Tool총액.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Tool총액.Name = "Tool총액"
        Me.Tool총액.Size = New System.Drawing.Size(135, 33)
        Me.Tool총액.TabIndex = 0
        Me.Tool총액.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool총액.Value = "0"
        '
        'Tool본인
        '
        Me.Tool본인.HeaderVaule = "본인"
        Me.Tool본인.Location = New System.Drawing.Point(414, 3)
        Me.Tool본인.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Tool본인.Name = "Tool본인"
        Me.Tool본인.Size = New System.Drawing.Size(135, 33)
        Me.Tool본인.TabIndex = 6
        Me.Tool본인.UnderlineColor = System.Drawing.Color.Transparent
        Me.Tool본인.Value = "0"
        '
        'CancerClaim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StackPanel1)
        Me.Name = "CancerClaim"
        Me.Size = New System.Drawing.Size(571, 39)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tool총액 As ToolClaim
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Tool청구액 As ToolClaim
    Friend WithEvents Tool본인 As ToolClaim
    Friend WithEvents Tool보건소 As ToolClaim
End Class
