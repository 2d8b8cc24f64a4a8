Partial Class frmAgreement
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgreement))
        Me.spr18_Sheet1.Rows.Get(33).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(33).Height = 25.0!
        Me.spr18_Sheet1.Rows.Get(34).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(34).Height = 25.0!
        Me.spr18_Sheet1.Rows.Get(35).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(35).Height = 25.0!
        Me.spr18_Sheet1.Rows.Get(36).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(36).Height = 25.0!
        Me.spr18_Sheet1.Rows.Get(37).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(37).Height = 25.0!
        Me.spr18_Sheet1.Rows.Get(39).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(39).Height = 29.0!
        Me.spr18_Sheet1.Rows.Get(42).Font = New System.Drawing.Font("굴림", 11.0!)
        Me.spr18_Sheet1.Rows.Get(44).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(44).Height = 28.0!
        Me.spr18_Sheet1.Rows.Get(47).Font = New System.Drawing.Font("굴림", 12.0!)
        Me.spr18_Sheet1.Rows.Get(48).Font = New System.Drawing.Font("굴림", 10.0!)
        Me.spr18_Sheet1.Rows.Get(48).Height = 33.0!
        Me.spr18_Sheet1.Rows.Get(49).Font = New System.Drawing.Font("굴림", 11.0!)
        Me.spr18_Sheet1.Rows.Get(49).Height = 30.0!
        Me.spr18_Sheet1.Rows.Get(50).Font = New System.Drawing.Font("굴림", 14.0!)
        Me.spr18_Sheet1.Rows.Get(50).Height = 35.0!
        Me.spr18_Sheet1.Rows.Get(50).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr18_Sheet1.SheetCornerStyle.BackColor = Nothing
        Me.spr18_Sheet1.SheetCornerStyle.ForeColor = Nothing
        CType(Me.spr18_Sheet1.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.spr18_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr18_Sheet1.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, System.Drawing.Color.White)
        Me.spr18_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.StackPanel1.Controls.Add(Me.btnCancel)
        Me.StackPanel1.Controls.Add(Me.cmdExit)
        Me.StackPanel1.Controls.Add(Me.btnPrint)
        Me.StackPanel1.Controls.Add(Me.btnSign)
        Me.StackPanel1.Controls.Add(Me.cmdSave)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel1.LookAndFeel.SkinName = "WXI"
        Me.StackPanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(1244, 41)
        Me.StackPanel1.TabIndex = 20
        '
        'cmdExit
        '
        Me.cmdExit.Appearance.Options.UseFont = True
        Me.cmdExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExit.ImageOptions.Image = CType(resources.GetObject("cmdExit.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdExit.Location = New System.Drawing.Point(1083, 5)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(71, 31)
        Me.cmdExit.TabIndex = 24
        Me.cmdExit.Text = "종료&X"
        Me.cmdExit.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.ImageOptions.Image = My.Resources.Resources.defaultprinter_16x16
        Me.btnPrint.Location = New System.Drawing.Point(1010, 5)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(71, 31)
        Me.btnPrint.TabIndex = 23
        Me.btnPrint.Text = "출력&P"
        '
        'btnSign
        '
        Me.btnSign.Appearance.Options.UseFont = True
        Me.btnSign.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSign.ImageOptions.Image = My.Resources.Resources.radio_16x16
        Me.btnSign.Location = New System.Drawing.Point(922, 5)
        Me.btnSign.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(86, 31)
        Me.btnSign.TabIndex = 25
        Me.btnSign.Text = "사인설정"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.ImageOptions.Image = My.Resources.Resources.cancel_16x161
        Me.btnCancel.Location = New System.Drawing.Point(1156, 5)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 31)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "동의안함"
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdSave.ImageOptions.Image = CType(resources.GetObject("cmdSave.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(833, 5)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(87, 31)
        Me.cmdSave.TabIndex = 21
        Me.cmdSave.Text = "전체 동의"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1244, 31)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1244, 891)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.Name = "frmAgreement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "동의서"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        CType(Me.grpPick, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPick.ResumeLayout(False)
        CType(Me.PicDName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtRelationship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp.ResumeLayout(False)
        Me.grp.PerformLayout()
        CType(Me.txtDName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkcancer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInfant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp3.ResumeLayout(False)
        Me.grp3.PerformLayout()
        CType(Me.chk6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp2.ResumeLayout(False)
        Me.grp2.PerformLayout()
        CType(Me.chk4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp1.ResumeLayout(False)
        Me.grp1.PerformLayout()
        CType(Me.chk2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr18_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
