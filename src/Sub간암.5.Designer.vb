Partial Class Sub간암
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Windows Form 디자이너에 필요합니다.
    '참고: 수정하려면 Windows Form 디자이너를 사용하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim ItemsCollection7 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection8 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection9 As ItemsCollection = New ItemsCollection()
        Dim ItemsCollection10 As ItemsCollection = New ItemsCollection()
        Me.Tool검사의사하반기.Location = New System.Drawing.Point(503, 1)
        Me.Tool검사의사하반기.Name = "Tool검사의사하반기"
        Me.Tool검사의사하반기.Size = New System.Drawing.Size(360, 32)
        Me.Tool검사의사하반기.TabIndex = 27
        Me.Tool검사의사하반기.UnderlineColor = System.Drawing.Color.Transparent
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.ToolFee)
        Me.spnlTop.Controls.Add(Me.Toolpwd)
        Me.spnlTop.Location = New System.Drawing.Point(183, 1)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(682, 39)
        Me.spnlTop.TabIndex = 8
        '
        'ToolFee
        '
        Me.ToolFee.AllEnabled = True
        Me.ToolFee.AllowDecimal = False
        Me.ToolFee.CheckEnabled = True
        Me.ToolFee.ChkValueText = "기존 간암환자"
        Me.ToolFee.CmbEnabled = True
        Me.ToolFee.CmbNumerValue = ""
        Me.ToolFee.CmbStopKey = False
        Me.ToolFee.CmbValue = ""
        Me.ToolFee.ComboBoxSize = New System.Drawing.Size(150, 26)
        Me.ToolFee.FistLbText = "상담료"
        ItemsCollection7.Data = Nothing
        ItemsCollection7.ItemName = "미포함"
        ItemsCollection7.Score = 0
        ItemsCollection7.Text = "0. 미포함"
        ItemsCollection7.Value = "0"
        ItemsCollection8.Data = Nothing
        ItemsCollection8.ItemName = "포함"
        ItemsCollection8.Score = 0
        ItemsCollection8.Text = "1. 포함"
        ItemsCollection8.Value = "1"
        Me.ToolFee.Items.Add(ItemsCollection7)
        Me.ToolFee.Items.Add(ItemsCollection8)
        Me.ToolFee.LbFontColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ToolFee.LbNameVisible = True
        Me.ToolFee.LbSize = New System.Drawing.Size(100, 19)
        Me.ToolFee.LbunitText = "값2"
        Me.ToolFee.LbUnitVisible = False
        Me.ToolFee.Location = New System.Drawing.Point(3, 2)
        Me.ToolFee.MappingTextTag1 = Nothing
        Me.ToolFee.MappingTextTag2 = Nothing
        Me.ToolFee.Mask1 = Nothing
        Me.ToolFee.Mask2 = Nothing
        Me.ToolFee.MaxLength = 4
        Me.ToolFee.Name = "ToolFee"
        Me.ToolFee.Size = New System.Drawing.Size(378, 35)
        Me.ToolFee.TabIndex = 0
        Me.ToolFee.TextStopKey1 = False
        Me.ToolFee.TextStopKey2 = False
        Me.ToolFee.TxtEnabled1 = True
        Me.ToolFee.TxtEnabled2 = True
        Me.ToolFee.TxtValue1ReadOnly = False
        Me.ToolFee.TxtValue1Size = New System.Drawing.Size(100, 28)
        Me.ToolFee.TxtValue1Visible = False
        Me.ToolFee.TxtValue2ReadOnly = False
        Me.ToolFee.TxtValue2Size = New System.Drawing.Size(100, 28)
        Me.ToolFee.TxtValue2Visible = False
        Me.ToolFee.YmdEnabled = True
        Me.ToolFee.YmdSize = New System.Drawing.Size(100, 26)
        Me.ToolFee.YmdStopKey = False
        Me.ToolFee.YmdValue = ""
        Me.ToolFee.YmdVisible = False
        '
        'Toolpwd
        '
        Me.Toolpwd.AllEnabled = True
        Me.Toolpwd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Toolpwd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.Toolpwd.Appearance.Options.UseBackColor = True
        Me.Toolpwd.Appearance.Options.UseForeColor = True
        Me.Toolpwd.CmbEnabled = True
        Me.Toolpwd.CmbNumerValue = ""
        Me.Toolpwd.CmbStopKey = True
        Me.Toolpwd.CmbValue = ""
        Me.Toolpwd.ComboBoxSize = New System.Drawing.Size(125, 26)
        Me.Toolpwd.CustomSize = New System.Drawing.Size(154, 23)
        ItemsCollection9.Data = Nothing
        ItemsCollection9.ItemName = "미해당"
        ItemsCollection9.Score = 0
        ItemsCollection9.Text = "0. 미해당"
        ItemsCollection9.Value = "0"
        ItemsCollection10.Data = Nothing
        ItemsCollection10.ItemName = "해당"
        ItemsCollection10.Score = 0
        ItemsCollection10.Text = "1. 해당"
        ItemsCollection10.Value = "1"
        Me.Toolpwd.Items.Add(ItemsCollection9)
        Me.Toolpwd.Items.Add(ItemsCollection10)
        Me.Toolpwd.LbText = "장애인 안전편의관리"
        Me.Toolpwd.Location = New System.Drawing.Point(387, 1)
        Me.Toolpwd.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.Toolpwd.Name = "Toolpwd"
        Me.Toolpwd.Size = New System.Drawing.Size(291, 36)
        Me.Toolpwd.TabIndex = 21
        Me.Toolpwd.TextEnabled = True
        Me.Toolpwd.TextSize = New System.Drawing.Size(100, 28)
        Me.Toolpwd.TextVaule = ""
        Me.Toolpwd.TextVisible = False
        Me.Toolpwd.UnderlineColor = System.Drawing.Color.Transparent
        '
        'Sub간암
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spnlTop)
        Me.Controls.Add(Me.Tab간암)
        Me.Name = "Sub간암"
        Me.Size = New System.Drawing.Size(1092, 634)
        CType(Me.Tab간암, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab간암.ResumeLayout(False)
        Me.Tab간암상반기.ResumeLayout(False)
        CType(Me.pnl간암상반기, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl간암상반기.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.txtUpkita7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpkita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUpKita2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.StackPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel8.ResumeLayout(False)
        Me.StackPanel8.PerformLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.txtUp2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUp2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUp2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.StackPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel9.ResumeLayout(False)
        Me.StackPanel9.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.chkUp2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel7.ResumeLayout(False)
        Me.StackPanel7.PerformLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.chkUp1_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUp1_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.grp혈청알파태아단백검사상반기, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp혈청알파태아단백검사상반기.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.Tab간암하반기.ResumeLayout(False)
        CType(Me.pnl간암하반기, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl간암하반기.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.txtUnkita7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnkita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnKita2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.StackPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel5.ResumeLayout(False)
        Me.StackPanel5.PerformLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.txtUn2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUn2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUn2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.StackPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel6.ResumeLayout(False)
        Me.StackPanel6.PerformLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.chkUn2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel10.ResumeLayout(False)
        Me.StackPanel10.PerformLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.chkUn1_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUn1_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.grp혈청알파태아단백검사하반기, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp혈청알파태아단백검사하반기.ResumeLayout(False)
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
