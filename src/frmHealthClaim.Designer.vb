<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHealthClaim
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.components = New System.ComponentModel.Container()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.sprCost = New FarPoint.Win.Spread.FpSpread()
        Me.sprCost_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.sprCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCost_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.sprCost)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 33)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(488, 338)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'sprCost
        '
        Me.sprCost.AccessibleDescription = ""
        Me.sprCost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCost.Location = New System.Drawing.Point(0, 0)
        Me.sprCost.Name = "sprCost"
        Me.sprCost.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCost_Sheet1})
        Me.sprCost.Size = New System.Drawing.Size(488, 338)
        Me.sprCost.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2013
        Me.sprCost.TabIndex = 0
        '
        'sprCost_Sheet1
        '
        Me.sprCost_Sheet1.Reset()
        Me.sprCost_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprCost_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCost_Sheet1.ColumnCount = 4
        Me.sprCost_Sheet1.RowCount = 0
        Me.sprCost_Sheet1.ActiveColumnIndex = -1
        Me.sprCost_Sheet1.ActiveRowIndex = -1
        Me.sprCost_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.[Default]
        Me.sprCost_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprCost_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlat"
        Me.sprCost_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprCost_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlat"
        Me.sprCost_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Auto"
        Me.sprCost_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "검진항목"
        Me.sprCost_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "코드"
        Me.sprCost_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "비용"
        Me.sprCost_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprCost_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlat"
        Me.sprCost_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ColumnHeader.Rows.Get(0).Height = 32.0!
        Me.sprCost_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(0).Label = "Auto"
        Me.sprCost_Sheet1.Columns.Get(0).Locked = True
        Me.sprCost_Sheet1.Columns.Get(0).Tag = "Auto"
        Me.sprCost_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(0).Width = 49.0!
        Me.sprCost_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(1).Label = "검진항목"
        Me.sprCost_Sheet1.Columns.Get(1).Locked = True
        Me.sprCost_Sheet1.Columns.Get(1).Tag = "검진항목"
        Me.sprCost_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(1).Width = 104.0!
        Me.sprCost_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(2).Label = "코드"
        Me.sprCost_Sheet1.Columns.Get(2).Locked = True
        Me.sprCost_Sheet1.Columns.Get(2).Tag = "코드"
        Me.sprCost_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(2).Width = 76.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 10000000.0R
        NumberCellType1.MinimumValue = -10000000.0R
        NumberCellType1.Separator = ","
        NumberCellType1.ShowSeparator = True
        Me.sprCost_Sheet1.Columns.Get(3).CellType = NumberCellType1
        Me.sprCost_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCost_Sheet1.Columns.Get(3).Label = "비용"
        Me.sprCost_Sheet1.Columns.Get(3).Locked = True
        Me.sprCost_Sheet1.Columns.Get(3).Tag = "비용"
        Me.sprCost_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCost_Sheet1.Columns.Get(3).Width = 185.0!
        Me.sprCost_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.DefaultStyle.Locked = False
        Me.sprCost_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprCost_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprCost_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlat"
        Me.sprCost_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprCost_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlat"
        Me.sprCost_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.Protect = True
        Me.sprCost_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCost_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprCost_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlat"
        Me.sprCost_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.Rows.Default.Height = 25.0!
        Me.sprCost_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCost_Sheet1.SheetCornerStyle.Locked = False
        Me.sprCost_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlat"
        Me.sprCost_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCost_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprCost_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(488, 33)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmHealthClaim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 371)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmHealthClaim"
        Me.Text = "검진비용"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.sprCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCost_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents sprCost As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCost_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
