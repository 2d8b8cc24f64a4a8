Imports DevExpress.Utils
Imports DevExpress.Utils.Layout

Partial Class ExamDataLinkage
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExamDataLinkage))
        Dim EmptyBorder1 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ButtonCellType1 As FarPoint.Win.Spread.CellType.ButtonCellType = New FarPoint.Win.Spread.CellType.ButtonCellType()
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "영유아발달"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).Border = EmptyBorder1
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).CellType = TextCellType6
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "선택생성"
        Me.sprSuGum_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSuGum_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSuGum_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.ColumnHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprSuGum_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.ColumnHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(0).Label = "No"
        Me.sprSuGum_Sheet1.Columns.Get(0).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(0).Tag = "No"
        Me.sprSuGum_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(0).Visible = False
        Me.sprSuGum_Sheet1.Columns.Get(0).Width = 38.0!
        CheckBoxCellType3.Picture.False = CType(resources.GetObject("resource.False3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.True = CType(resources.GetObject("resource.True3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled3"), System.Drawing.Image)
        CheckBoxCellType3.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed3"), System.Drawing.Image)
        Me.sprSuGum_Sheet1.Columns.Get(1).CellType = CheckBoxCellType3
        Me.sprSuGum_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprSuGum_Sheet1.Columns.Get(1).Label = "False"
        Me.sprSuGum_Sheet1.Columns.Get(1).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(1).Tag = "C"
        Me.sprSuGum_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(1).Width = 29.0!
        Me.sprSuGum_Sheet1.Columns.Get(2).CellType = TextCellType7
        Me.sprSuGum_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(2).Label = "접수일자"
        Me.sprSuGum_Sheet1.Columns.Get(2).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(2).Tag = "접수일자"
        Me.sprSuGum_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(2).Width = 104.0!
        Me.sprSuGum_Sheet1.Columns.Get(3).CellType = TextCellType7
        Me.sprSuGum_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(3).Label = "차트번호"
        Me.sprSuGum_Sheet1.Columns.Get(3).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(3).Tag = "차트번호"
        Me.sprSuGum_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(3).Width = 101.0!
        Me.sprSuGum_Sheet1.Columns.Get(4).CellType = TextCellType7
        Me.sprSuGum_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(4).Label = "수검자명"
        Me.sprSuGum_Sheet1.Columns.Get(4).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(4).Tag = "수검자명"
        Me.sprSuGum_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(4).Width = 88.0!
        Me.sprSuGum_Sheet1.Columns.Get(5).CellType = TextCellType7
        Me.sprSuGum_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(5).Label = "생년월일"
        Me.sprSuGum_Sheet1.Columns.Get(5).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(5).Tag = "생년월일"
        Me.sprSuGum_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(5).Width = 87.0!
        Me.sprSuGum_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(6).Label = "일반"
        Me.sprSuGum_Sheet1.Columns.Get(6).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(6).Tag = "일반"
        Me.sprSuGum_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(6).Width = 80.0!
        Me.sprSuGum_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(7).Label = "생활습관"
        Me.sprSuGum_Sheet1.Columns.Get(7).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(7).Tag = "생활습관"
        Me.sprSuGum_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(7).Width = 80.0!
        Me.sprSuGum_Sheet1.Columns.Get(8).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(8).Label = "구강"
        Me.sprSuGum_Sheet1.Columns.Get(8).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(8).Tag = "구강"
        Me.sprSuGum_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(8).Visible = False
        Me.sprSuGum_Sheet1.Columns.Get(8).Width = 80.0!
        Me.sprSuGum_Sheet1.Columns.Get(9).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSuGum_Sheet1.Columns.Get(9).Label = "암"
        Me.sprSuGum_Sheet1.Columns.Get(9).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(9).Tag = "암"
        Me.sprSuGum_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(9).Width = 320.0!
        Me.sprSuGum_Sheet1.Columns.Get(10).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(10).Label = "영유아"
        Me.sprSuGum_Sheet1.Columns.Get(10).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(10).Tag = "영유아"
        Me.sprSuGum_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(10).Visible = False
        Me.sprSuGum_Sheet1.Columns.Get(10).Width = 80.0!
        Me.sprSuGum_Sheet1.Columns.Get(11).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(11).Label = "영유아발달"
        Me.sprSuGum_Sheet1.Columns.Get(11).Locked = True
        Me.sprSuGum_Sheet1.Columns.Get(11).Tag = "영유아발달"
        Me.sprSuGum_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(11).Visible = False
        Me.sprSuGum_Sheet1.Columns.Get(11).Width = 80.0!
        ButtonCellType1.BackgroundStyle = FarPoint.Win.BackStyle.Solid
        ButtonCellType1.ButtonColor2 = System.Drawing.SystemColors.ButtonFace
        ButtonCellType1.Text = "선택"
        Me.sprSuGum_Sheet1.Columns.Get(12).CellType = ButtonCellType1
        Me.sprSuGum_Sheet1.Columns.Get(12).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(12).Label = "선택생성"
        Me.sprSuGum_Sheet1.Columns.Get(12).Locked = False
        Me.sprSuGum_Sheet1.Columns.Get(12).Tag = "선택생성"
        Me.sprSuGum_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.Columns.Get(12).Visible = False
        Me.sprSuGum_Sheet1.Columns.Get(12).Width = 71.0!
        Me.sprSuGum_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.DefaultStyle.Locked = False
        Me.sprSuGum_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSuGum_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSuGum_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.sprSuGum_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.FilterBar.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.FilterBar.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.FilterBarHeaderHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSuGum_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprSuGum_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.FilterBarHeaderVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatVertical, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprSuGum_Sheet1.Protect = True
        Me.sprSuGum_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSuGum_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSuGum_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSuGum_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.RowHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.RowHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.Rows.Default.Height = 26.0!
        Me.sprSuGum_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.sprSuGum_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprSuGum_Sheet1.SheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSuGum_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSuGum_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprSuGum_Sheet1.SheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.FlatHorizontal, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.[Default])
        Me.sprSuGum_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnFileCreate)
        Me.PanelControl1.Controls.Add(Me.lbSugumCount)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 150)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(917, 32)
        Me.PanelControl1.TabIndex = 291
        '
        'btnFileCreate
        '
        Me.btnFileCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileCreate.Appearance.Options.UseFont = True
        Me.btnFileCreate.ImageOptions.Image = My.Resources.Resources.insert_16x16
        Me.btnFileCreate.Location = New System.Drawing.Point(796, 3)
        Me.btnFileCreate.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnFileCreate.Name = "btnFileCreate"
        Me.btnFileCreate.Size = New System.Drawing.Size(118, 25)
        Me.btnFileCreate.TabIndex = 133
        Me.btnFileCreate.Text = "연계자료 생성"
        '
        'lbSugumCount
        '
        Me.lbSugumCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSugumCount.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.lbSugumCount.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lbSugumCount.Appearance.Options.UseFont = True
        Me.lbSugumCount.Appearance.Options.UseForeColor = True
        Me.lbSugumCount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbSugumCount.Location = New System.Drawing.Point(110, 13)
        Me.lbSugumCount.Name = "lbSugumCount"
        Me.lbSugumCount.Size = New System.Drawing.Size(62, 11)
        Me.lbSugumCount.TabIndex = 289
        Me.lbSugumCount.Text = "(수검자 0명)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl5.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl5.ImageOptions.Image = CType(resources.GetObject("LabelControl5.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl5.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(102, 28)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Tag = ""
        Me.LabelControl5.Text = "조회결과"
        '
        'pnlSugumTop
        '
        Me.pnlSugumTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlSugumTop.Controls.Add(Me.StackPanel1)
        Me.pnlSugumTop.Controls.Add(Me.lbFileGubun)
        Me.pnlSugumTop.Controls.Add(Me.txtName)
        Me.pnlSugumTop.Controls.Add(Me.chkCreate)
        Me.pnlSugumTop.Controls.Add(Me.btnSearch)
        Me.pnlSugumTop.Controls.Add(Me.chkNoCreate)
        Me.pnlSugumTop.Controls.Add(Me.lbGumJinYmd)
        Me.pnlSugumTop.Controls.Add(Me.chkAll)
        Me.pnlSugumTop.Controls.Add(Me.cmbResultYn)
        Me.pnlSugumTop.Controls.Add(Me.lbTarget)
        Me.pnlSugumTop.Controls.Add(Me.lbResultYn)
        Me.pnlSugumTop.Controls.Add(Me.LabelControl9)
        Me.pnlSugumTop.Controls.Add(Me.cmbGumJin)
        Me.pnlSugumTop.Controls.Add(Me.SuGumSymd)
        Me.pnlSugumTop.Controls.Add(Me.lbGumJin)
        Me.pnlSugumTop.Controls.Add(Me.SuGumEymd)
        Me.pnlSugumTop.Controls.Add(Me.cmbTarget)
        Me.pnlSugumTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSugumTop.Location = New System.Drawing.Point(2, 29)
        Me.pnlSugumTop.Name = "pnlSugumTop"
        Me.pnlSugumTop.Size = New System.Drawing.Size(917, 121)
        Me.pnlSugumTop.TabIndex = 287
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.LabelControl2)
        Me.StackPanel1.Controls.Add(Me.cmbSaup)
        Me.StackPanel1.Location = New System.Drawing.Point(355, 2)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(445, 34)
        Me.StackPanel1.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.ImageOptions.Image = CType(resources.GetObject("LabelControl2.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl2.Location = New System.Drawing.Point(3, 5)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(106, 24)
        Me.LabelControl2.TabIndex = 276
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "사업자"
        '
        'cmbSaup
        '
        Me.cmbSaup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmbSaup.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbSaup.IsStopKey = True
        Me.cmbSaup.Location = New System.Drawing.Point(115, 4)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbSaup.NoTextBorderWidth = 3
        Me.cmbSaup.Properties.AutoComplete = False
        Me.cmbSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSaup.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.cmbSaup.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmbSaup.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbSaup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSaup.Size = New System.Drawing.Size(114, 26)
        Me.cmbSaup.TabIndex = 1
        '
        'lbFileGubun
        '
        Me.lbFileGubun.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbFileGubun.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbFileGubun.Appearance.Options.UseFont = True
        Me.lbFileGubun.Appearance.Options.UseForeColor = True
        Me.lbFileGubun.Appearance.Options.UseTextOptions = True
        Me.lbFileGubun.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbFileGubun.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbFileGubun.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbFileGubun.ImageOptions.Image = CType(resources.GetObject("lbFileGubun.ImageOptions.Image"), System.Drawing.Image)
        Me.lbFileGubun.Location = New System.Drawing.Point(2, 10)
        Me.lbFileGubun.Name = "lbFileGubun"
        Me.lbFileGubun.Size = New System.Drawing.Size(102, 19)
        Me.lbFileGubun.TabIndex = 10
        Me.lbFileGubun.Tag = ""
        Me.lbFileGubun.Text = "파일구분"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(376, 79)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Properties.ContextImageOptions.SvgImage = My.Resources.Resources.actions_zoom
        Me.txtName.Properties.ContextImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.CommonItemColor
        Me.txtName.Properties.ContextImageOptions.SvgImageSize = New System.Drawing.Size(20, 20)
        Me.txtName.Size = New System.Drawing.Size(322, 26)
        Me.txtName.TabIndex = 10
        '
        'chkCreate
        '
        Me.chkCreate.Location = New System.Drawing.Point(180, 9)
        Me.chkCreate.Name = "chkCreate"
        Me.chkCreate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkCreate.Properties.Appearance.Options.UseForeColor = True
        Me.chkCreate.Properties.AutoWidth = True
        Me.chkCreate.Properties.Caption = "생성완료"
        Me.chkCreate.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chkCreate.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkCreate.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkCreate.Properties.RadioGroupIndex = 1
        Me.chkCreate.Size = New System.Drawing.Size(76, 22)
        Me.chkCreate.TabIndex = 2
        Me.chkCreate.TabStop = False
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(706, 81)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(63, 25)
        Me.btnSearch.TabIndex = 11
        Me.btnSearch.Text = "조회"
        '
        'chkNoCreate
        '
        Me.chkNoCreate.Location = New System.Drawing.Point(266, 9)
        Me.chkNoCreate.Name = "chkNoCreate"
        Me.chkNoCreate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkNoCreate.Properties.Appearance.Options.UseForeColor = True
        Me.chkNoCreate.Properties.AutoWidth = True
        Me.chkNoCreate.Properties.Caption = "미생성"
        Me.chkNoCreate.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chkNoCreate.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkNoCreate.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkNoCreate.Properties.RadioGroupIndex = 1
        Me.chkNoCreate.Size = New System.Drawing.Size(64, 22)
        Me.chkNoCreate.TabIndex = 3
        Me.chkNoCreate.TabStop = False
        '
        'lbGumJinYmd
        '
        Me.lbGumJinYmd.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbGumJinYmd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbGumJinYmd.Appearance.Options.UseFont = True
        Me.lbGumJinYmd.Appearance.Options.UseForeColor = True
        Me.lbGumJinYmd.Appearance.Options.UseTextOptions = True
        Me.lbGumJinYmd.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbGumJinYmd.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbGumJinYmd.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbGumJinYmd.ImageOptions.Image = CType(resources.GetObject("lbGumJinYmd.ImageOptions.Image"), System.Drawing.Image)
        Me.lbGumJinYmd.Location = New System.Drawing.Point(2, 82)
        Me.lbGumJinYmd.Name = "lbGumJinYmd"
        Me.lbGumJinYmd.Size = New System.Drawing.Size(102, 19)
        Me.lbGumJinYmd.TabIndex = 284
        Me.lbGumJinYmd.Tag = ""
        Me.lbGumJinYmd.Text = "검진일자"
        '
        'chkAll
        '
        Me.chkAll.EditValue = True
        Me.chkAll.Location = New System.Drawing.Point(121, 9)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkAll.Properties.Appearance.Options.UseForeColor = True
        Me.chkAll.Properties.AutoWidth = True
        Me.chkAll.Properties.Caption = "전체"
        Me.chkAll.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle2
        Me.chkAll.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkAll.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkAll.Properties.RadioGroupIndex = 1
        Me.chkAll.Size = New System.Drawing.Size(52, 22)
        Me.chkAll.TabIndex = 1
        '
        'cmbResultYn
        '
        Me.cmbResultYn.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbResultYn.IsStopKey = True
        Me.cmbResultYn.Location = New System.Drawing.Point(614, 42)
        Me.cmbResultYn.Name = "cmbResultYn"
        Me.cmbResultYn.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbResultYn.NoTextBorderWidth = 3
        Me.cmbResultYn.Properties.AutoComplete = False
        Me.cmbResultYn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbResultYn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbResultYn.Size = New System.Drawing.Size(120, 26)
        Me.cmbResultYn.TabIndex = 7
        '
        'lbTarget
        '
        Me.lbTarget.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbTarget.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbTarget.Appearance.Options.UseFont = True
        Me.lbTarget.Appearance.Options.UseForeColor = True
        Me.lbTarget.Appearance.Options.UseTextOptions = True
        Me.lbTarget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbTarget.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTarget.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbTarget.ImageOptions.Image = CType(resources.GetObject("lbTarget.ImageOptions.Image"), System.Drawing.Image)
        Me.lbTarget.Location = New System.Drawing.Point(2, 45)
        Me.lbTarget.Name = "lbTarget"
        Me.lbTarget.Size = New System.Drawing.Size(102, 19)
        Me.lbTarget.TabIndex = 11
        Me.lbTarget.Tag = ""
        Me.lbTarget.Text = "대상구분"
        '
        'lbResultYn
        '
        Me.lbResultYn.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbResultYn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbResultYn.Appearance.Options.UseFont = True
        Me.lbResultYn.Appearance.Options.UseForeColor = True
        Me.lbResultYn.Appearance.Options.UseTextOptions = True
        Me.lbResultYn.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbResultYn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbResultYn.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbResultYn.ImageOptions.Image = CType(resources.GetObject("lbResultYn.ImageOptions.Image"), System.Drawing.Image)
        Me.lbResultYn.Location = New System.Drawing.Point(483, 45)
        Me.lbResultYn.Name = "lbResultYn"
        Me.lbResultYn.Size = New System.Drawing.Size(125, 19)
        Me.lbResultYn.TabIndex = 282
        Me.lbResultYn.Tag = ""
        Me.lbResultYn.Text = "결과확정 유무"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(242, 84)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(6, 12)
        Me.LabelControl9.TabIndex = 277
        Me.LabelControl9.Text = "-"
        '
        'cmbGumJin
        '
        Me.cmbGumJin.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbGumJin.IsStopKey = True
        Me.cmbGumJin.Location = New System.Drawing.Point(355, 42)
        Me.cmbGumJin.Name = "cmbGumJin"
        Me.cmbGumJin.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbGumJin.NoTextBorderWidth = 3
        Me.cmbGumJin.Properties.AutoComplete = False
        Me.cmbGumJin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGumJin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGumJin.Size = New System.Drawing.Size(120, 26)
        Me.cmbGumJin.TabIndex = 6
        '
        'SuGumSymd
        '
        Me.SuGumSymd.EditValue = Nothing
        Me.SuGumSymd.Location = New System.Drawing.Point(121, 79)
        Me.SuGumSymd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SuGumSymd.Name = "SuGumSymd"
        Me.SuGumSymd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SuGumSymd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SuGumSymd.Properties.LookAndFeel.SkinName = "WXI"
        Me.SuGumSymd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SuGumSymd.Size = New System.Drawing.Size(114, 26)
        Me.SuGumSymd.TabIndex = 8
        '
        'lbGumJin
        '
        Me.lbGumJin.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbGumJin.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbGumJin.Appearance.Options.UseFont = True
        Me.lbGumJin.Appearance.Options.UseForeColor = True
        Me.lbGumJin.Appearance.Options.UseTextOptions = True
        Me.lbGumJin.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbGumJin.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbGumJin.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbGumJin.ImageOptions.Image = CType(resources.GetObject("lbGumJin.ImageOptions.Image"), System.Drawing.Image)
        Me.lbGumJin.Location = New System.Drawing.Point(247, 45)
        Me.lbGumJin.Name = "lbGumJin"
        Me.lbGumJin.Size = New System.Drawing.Size(102, 19)
        Me.lbGumJin.TabIndex = 280
        Me.lbGumJin.Tag = ""
        Me.lbGumJin.Text = "검진구분"
        '
        'SuGumEymd
        '
        Me.SuGumEymd.EditValue = Nothing
        Me.SuGumEymd.Location = New System.Drawing.Point(256, 79)
        Me.SuGumEymd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SuGumEymd.Name = "SuGumEymd"
        Me.SuGumEymd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SuGumEymd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SuGumEymd.Properties.LookAndFeel.SkinName = "WXI"
        Me.SuGumEymd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SuGumEymd.Size = New System.Drawing.Size(114, 26)
        Me.SuGumEymd.TabIndex = 9
        '
        'cmbTarget
        '
        Me.cmbTarget.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbTarget.IsStopKey = True
        Me.cmbTarget.Location = New System.Drawing.Point(121, 42)
        Me.cmbTarget.Name = "cmbTarget"
        Me.cmbTarget.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbTarget.NoTextBorderWidth = 3
        Me.cmbTarget.Properties.AutoComplete = False
        Me.cmbTarget.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTarget.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTarget.Size = New System.Drawing.Size(120, 26)
        Me.cmbTarget.TabIndex = 5
        '
        'ctmsFile
        '
        Me.ctmsFile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteFile})
        Me.ctmsFile.Name = "ctmsFile"
        Me.ctmsFile.Size = New System.Drawing.Size(99, 26)
        '
        'DeleteFile
        '
        Me.DeleteFile.Name = "DeleteFile"
        Me.DeleteFile.Size = New System.Drawing.Size(98, 22)
        Me.DeleteFile.Text = "삭제"
        '
        'ctmsFileList
        '
        Me.ctmsFileList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSelectFileList})
        Me.ctmsFileList.Name = "ctmsFileList"
        Me.ctmsFileList.Size = New System.Drawing.Size(99, 26)
        '
        'DeleteSelectFileList
        '
        Me.DeleteSelectFileList.Name = "DeleteSelectFileList"
        Me.DeleteSelectFileList.Size = New System.Drawing.Size(98, 22)
        Me.DeleteSelectFileList.Text = "삭제"
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'ExamDataLinkage
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlDataLinkage)
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ExamDataLinkage"
        Me.Size = New System.Drawing.Size(1751, 839)
        CType(Me.pnlDataLinkage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDataLinkage.ResumeLayout(False)
        CType(Me.pnlFileDownLoad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFileDownLoad.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.sprFileInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprFileInfo_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFileList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFileList.ResumeLayout(False)
        CType(Me.sprFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprFile_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprFile_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.FileSymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileEymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileEymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSugumSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSugumSearch.ResumeLayout(False)
        CType(Me.sprSuGum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSuGum_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pnlSugumTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSugumTop.ResumeLayout(False)
        Me.pnlSugumTop.PerformLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCreate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoCreate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbResultYn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGumJin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuGumSymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuGumSymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuGumEymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuGumEymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctmsFile.ResumeLayout(False)
        Me.ctmsFileList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
