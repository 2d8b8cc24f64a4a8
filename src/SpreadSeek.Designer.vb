<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SpreadSeek
    Inherits DevExpress.XtraEditors.XtraUserControl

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
    '디자이너를 사용하여 수정할 수 있습니다. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.sprSpread = New FarPoint.Win.Spread.FpSpread()
        Me.sprSpread_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(376, 3)
        Me.lbTop.TabIndex = 155
        '
        'sprSpread
        '
        Me.sprSpread.AccessibleDescription = "sprSpread, Sheet1, Row 0, Column 0"
        Me.sprSpread.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprSpread.Location = New System.Drawing.Point(0, 0)
        Me.sprSpread.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sprSpread.Name = "sprSpread"
        Me.sprSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSpread_Sheet1})
        Me.sprSpread.Size = New System.Drawing.Size(376, 603)
        Me.sprSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Default
        Me.sprSpread.TabIndex = 156
        Me.sprSpread.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprSpread_Sheet1
        '
        Me.sprSpread_Sheet1.Reset()
        Me.sprSpread_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSpread_Sheet1.ColumnCount = 8
        Me.sprSpread_Sheet1.RowCount = 0
        Me.sprSpread_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSpread_Sheet1.ActiveColumnIndex = -1
        Me.sprSpread_Sheet1.ActiveRowIndex = -1
        Me.sprSpread_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprSpread_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "코드"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "진료실명"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Saup"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "의사명"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "면허번호"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "자격번호"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "등록일자"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "중지일자"
        Me.sprSpread_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Height = 32.0!
        Me.sprSpread_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprSpread_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(0).Label = "코드"
        Me.sprSpread_Sheet1.Columns.Get(0).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(0).Tag = "코드"
        Me.sprSpread_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(0).Width = 47.0!
        Me.sprSpread_Sheet1.Columns.Get(1).CellType = GeneralCellType1
        Me.sprSpread_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(1).Label = "진료실명"
        Me.sprSpread_Sheet1.Columns.Get(1).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(1).Tag = "진료실명"
        Me.sprSpread_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(1).Width = 73.0!
        Me.sprSpread_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprSpread_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).Label = "Saup"
        Me.sprSpread_Sheet1.Columns.Get(2).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(2).Tag = "Saup"
        Me.sprSpread_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(2).Width = 42.0!
        Me.sprSpread_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprSpread_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(3).Label = "의사명"
        Me.sprSpread_Sheet1.Columns.Get(3).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(3).Tag = "의사명"
        Me.sprSpread_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(3).Width = 115.0!
        Me.sprSpread_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprSpread_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(4).Label = "면허번호"
        Me.sprSpread_Sheet1.Columns.Get(4).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(4).Tag = "면허번호"
        Me.sprSpread_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(4).Width = 68.0!
        Me.sprSpread_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(5).Label = "자격번호"
        Me.sprSpread_Sheet1.Columns.Get(5).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(5).Tag = "자격번호"
        Me.sprSpread_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(5).Width = 68.0!
        Me.sprSpread_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(6).Label = "등록일자"
        Me.sprSpread_Sheet1.Columns.Get(6).Tag = "등록일자"
        Me.sprSpread_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(6).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(6).Width = 68.0!
        Me.sprSpread_Sheet1.Columns.Get(7).CellType = TextCellType5
        Me.sprSpread_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(7).Label = "중지일자"
        Me.sprSpread_Sheet1.Columns.Get(7).Tag = "중지일자"
        Me.sprSpread_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(7).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(7).Width = 68.0!
        Me.sprSpread_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprSpread_Sheet1.Protect = True
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        Me.sprSpread_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprSpread_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'SpreadSeek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbTop)
        Me.Controls.Add(Me.sprSpread)
        Me.Name = "SpreadSeek"
        Me.Size = New System.Drawing.Size(376, 603)
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSpread_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
