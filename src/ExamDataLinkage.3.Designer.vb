Partial Class ExamDataLinkage
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExamDataLinkage))
        Dim NamedStyle70 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType70 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle71 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer71 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle72 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer72 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim NamedStyle73 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim FlatCornerHeaderRenderer71 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle74 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim FlatCornerFooterRenderer71 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle75 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType71 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin71 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle76 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer72 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle77 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer73 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle78 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim FlatCornerHeaderRenderer72 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle79 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim FlatCornerFooterRenderer72 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle80 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType72 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle81 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType71 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle82 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer73 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim EnhancedInterfaceRenderer71 As FarPoint.Win.Spread.EnhancedInterfaceRenderer = New FarPoint.Win.Spread.EnhancedInterfaceRenderer()
        Dim NamedStyle83 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer74 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim StatusBarSkin71 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim EmptyBorder61 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType61 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder62 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim EmptyBorder63 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType62 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder64 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType63 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder65 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType64 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder66 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType65 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder67 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType66 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder68 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType67 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder69 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType68 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder70 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType69 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder71 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType70 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder72 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType71 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()

        sprFile_Sheet2.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        sprFile_Sheet2.Protect = True
        CType(Me.sprFile_Sheet2.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprFile_Sheet2.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprFile_Sheet2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFile_Sheet2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFile_Sheet2.RowHeader.DefaultStyle.Locked = False
        Me.sprFile_Sheet2.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprFile_Sheet2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprFile_Sheet2.RowHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        CType(Me.sprFile_Sheet2.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprFile_Sheet2.RowHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        CType(Me.sprFile_Sheet2.Rows.Default, FarPoint.Win.Spread.Row).Height = 26.0!
        Me.sprFile_Sheet2.SheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        Me.sprFile_Sheet2.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFile_Sheet2.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFile_Sheet2.SheetCornerStyle.Locked = False
        Me.sprFile_Sheet2.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        Me.sprFile_Sheet2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFile_Sheet2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprFile_Sheet2.SheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        Me.sprFile_Sheet2.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat)
        Me.sprFile_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.PanelControl3.Controls.Add(Me.btnFileDownLoad)
        Me.PanelControl3.Controls.Add(Me.lbFileCount)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 71)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(810, 32)
        Me.PanelControl3.TabIndex = 291
        '
        'btnFileDownLoad
        '
        Me.btnFileDownLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileDownLoad.Appearance.Options.UseFont = True
        Me.btnFileDownLoad.ImageOptions.Image = My.Resources.Resources.download_16x16
        Me.btnFileDownLoad.Location = New System.Drawing.Point(681, 4)
        Me.btnFileDownLoad.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnFileDownLoad.Name = "btnFileDownLoad"
        Me.btnFileDownLoad.Size = New System.Drawing.Size(126, 25)
        Me.btnFileDownLoad.TabIndex = 17
        Me.btnFileDownLoad.Text = "일괄 다운로드"
        '
        'lbFileCount
        '
        Me.lbFileCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbFileCount.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.lbFileCount.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lbFileCount.Appearance.Options.UseFont = True
        Me.lbFileCount.Appearance.Options.UseForeColor = True
        Me.lbFileCount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFileCount.Location = New System.Drawing.Point(125, 13)
        Me.lbFileCount.Name = "lbFileCount"
        Me.lbFileCount.Size = New System.Drawing.Size(51, 11)
        Me.lbFileCount.TabIndex = 289
        Me.lbFileCount.Text = "(파일 0개)"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl7.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl7.ImageOptions.Image = CType(resources.GetObject("LabelControl7.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl7.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(117, 28)
        Me.LabelControl7.TabIndex = 288
        Me.LabelControl7.Tag = ""
        Me.LabelControl7.Text = "조회결과"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.btnFileYmd)
        Me.PanelControl4.Controls.Add(Me.lbFileYmd)
        Me.PanelControl4.Controls.Add(Me.LabelControl13)
        Me.PanelControl4.Controls.Add(Me.FileSymd)
        Me.PanelControl4.Controls.Add(Me.FileEymd)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 29)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(810, 42)
        Me.PanelControl4.TabIndex = 287
        '
        'btnFileYmd
        '
        Me.btnFileYmd.Appearance.Options.UseFont = True
        Me.btnFileYmd.ImageOptions.Image = CType(resources.GetObject("btnFileYmd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFileYmd.Location = New System.Drawing.Point(378, 10)
        Me.btnFileYmd.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnFileYmd.Name = "btnFileYmd"
        Me.btnFileYmd.Size = New System.Drawing.Size(63, 25)
        Me.btnFileYmd.TabIndex = 16
        Me.btnFileYmd.Text = "조회"
        '
        'lbFileYmd
        '
        Me.lbFileYmd.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbFileYmd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbFileYmd.Appearance.Options.UseFont = True
        Me.lbFileYmd.Appearance.Options.UseForeColor = True
        Me.lbFileYmd.Appearance.Options.UseTextOptions = True
        Me.lbFileYmd.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbFileYmd.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbFileYmd.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbFileYmd.ImageOptions.Image = CType(resources.GetObject("lbFileYmd.ImageOptions.Image"), System.Drawing.Image)
        Me.lbFileYmd.Location = New System.Drawing.Point(2, 12)
        Me.lbFileYmd.Name = "lbFileYmd"
        Me.lbFileYmd.Size = New System.Drawing.Size(117, 19)
        Me.lbFileYmd.TabIndex = 284
        Me.lbFileYmd.Tag = ""
        Me.lbFileYmd.Text = "파일생성일자"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(246, 14)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(6, 12)
        Me.LabelControl13.TabIndex = 277
        Me.LabelControl13.Text = "-"
        '
        'FileSymd
        '
        Me.FileSymd.EditValue = Nothing
        Me.FileSymd.Location = New System.Drawing.Point(125, 9)
        Me.FileSymd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FileSymd.Name = "FileSymd"
        Me.FileSymd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FileSymd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FileSymd.Properties.LookAndFeel.SkinName = "WXI"
        Me.FileSymd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FileSymd.Size = New System.Drawing.Size(114, 26)
        Me.FileSymd.TabIndex = 14
        '
        'FileEymd
        '
        Me.FileEymd.EditValue = Nothing
        Me.FileEymd.Location = New System.Drawing.Point(260, 9)
        Me.FileEymd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FileEymd.Name = "FileEymd"
        Me.FileEymd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FileEymd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FileEymd.Properties.LookAndFeel.SkinName = "WXI"
        Me.FileEymd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FileEymd.Size = New System.Drawing.Size(114, 26)
        Me.FileEymd.TabIndex = 15
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(921, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(16, 839)
        Me.SplitterControl1.TabIndex = 4
        Me.SplitterControl1.TabStop = False
        '
        'grpSugumSearch
        '
        Me.grpSugumSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.grpSugumSearch.Appearance.Options.UseBackColor = True
        Me.grpSugumSearch.AppearanceCaption.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.grpSugumSearch.AppearanceCaption.Options.UseFont = True
        Me.grpSugumSearch.Controls.Add(Me.sprSuGum)
        Me.grpSugumSearch.Controls.Add(Me.PanelControl1)
        Me.grpSugumSearch.Controls.Add(Me.pnlSugumTop)
        Me.grpSugumSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.grpSugumSearch.Location = New System.Drawing.Point(0, 0)
        Me.grpSugumSearch.Name = "grpSugumSearch"
        Me.grpSugumSearch.Size = New System.Drawing.Size(921, 839)
        Me.grpSugumSearch.TabIndex = 2
        Me.grpSugumSearch.Text = "수검자 조회"
        '
        'sprSuGum
        '
        Me.sprSuGum.AccessibleDescription = "sprSuGum, Sheet1, Row 0, Column 0"
        Me.sprSuGum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSuGum.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprSuGum.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSuGum.Location = New System.Drawing.Point(2, 182)
        Me.sprSuGum.Name = "sprSuGum"
        NamedStyle70.BackColor = System.Drawing.Color.White
        FilterBarCellType70.FormatString = ""
        NamedStyle70.CellType = FilterBarCellType70
        NamedStyle70.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle70.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle70.Renderer = FilterBarCellType70
        NamedStyle70.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle71.BackColor = System.Drawing.Color.White
        NamedStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle71.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer71.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer71.AllowGradient = False
        EnhancedColumnHeaderRenderer71.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer71.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer71.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer71.Font = Nothing
        EnhancedColumnHeaderRenderer71.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer71.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer71.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer71.Name = Nothing
        EnhancedColumnHeaderRenderer71.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer71.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer71.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer71.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer71.TextRotationAngle = 0R
        EnhancedColumnHeaderRenderer71.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle71.Renderer = EnhancedColumnHeaderRenderer71
        NamedStyle71.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle72.BackColor = System.Drawing.Color.White
        NamedStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle72.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer72.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer72.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer72.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer72.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer72.Font = Nothing
        EnhancedRowHeaderRenderer72.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer72.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer72.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer72.Name = Nothing
        EnhancedRowHeaderRenderer72.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer72.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer72.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer72.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer72.TextRotationAngle = 0R
        EnhancedRowHeaderRenderer72.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle72.Renderer = EnhancedRowHeaderRenderer72
        NamedStyle72.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle73.BackColor = System.Drawing.Color.White
        NamedStyle73.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle73.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer71.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer71.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer71.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer71.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle73.Renderer = FlatCornerHeaderRenderer71
        NamedStyle73.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle74.BackColor = System.Drawing.Color.White
        NamedStyle74.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle74.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerFooterRenderer71.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerFooterRenderer71.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerFooterRenderer71.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerFooterRenderer71.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle74.Renderer = FlatCornerFooterRenderer71
        NamedStyle74.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle75.BackColor = System.Drawing.Color.Empty
        NamedStyle75.CellType = GeneralCellType71
        NamedStyle75.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle75.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle75.Renderer = GeneralCellType71
        NamedStyle75.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSuGum.PaintActiveCellInSelection = True
        Me.sprSuGum.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSuGum_Sheet1})
        Me.sprSuGum.Size = New System.Drawing.Size(917, 655)
        NamedStyle76.BackColor = System.Drawing.Color.White
        NamedStyle76.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle76.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer72.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer72.AllowGradient = False
        EnhancedColumnHeaderRenderer72.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer72.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer72.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer72.Font = Nothing
        EnhancedColumnHeaderRenderer72.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer72.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer72.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer72.Name = Nothing
        EnhancedColumnHeaderRenderer72.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer72.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer72.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer72.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer72.TextRotationAngle = 0R
        EnhancedColumnHeaderRenderer72.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle76.Renderer = EnhancedColumnHeaderRenderer72
        NamedStyle76.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle76.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.ColumnFooterDefaultStyle = NamedStyle76
        NamedStyle77.BackColor = System.Drawing.Color.White
        NamedStyle77.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle77.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer73.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer73.AllowGradient = False
        EnhancedColumnHeaderRenderer73.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer73.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer73.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer73.Font = Nothing
        EnhancedColumnHeaderRenderer73.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer73.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer73.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer73.Name = Nothing
        EnhancedColumnHeaderRenderer73.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer73.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer73.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer73.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer73.TextRotationAngle = 0R
        EnhancedColumnHeaderRenderer73.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle77.Renderer = EnhancedColumnHeaderRenderer73
        NamedStyle77.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle77.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.ColumnHeaderDefaultStyle = NamedStyle77
        NamedStyle78.BackColor = System.Drawing.Color.White
        NamedStyle78.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle78.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer72.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer72.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer72.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer72.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle78.Renderer = FlatCornerHeaderRenderer72
        NamedStyle78.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle78.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.CornerDefaultStyle = NamedStyle78
        NamedStyle79.BackColor = System.Drawing.Color.White
        NamedStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle79.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerFooterRenderer72.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerFooterRenderer72.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerFooterRenderer72.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerFooterRenderer72.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle79.Renderer = FlatCornerFooterRenderer72
        NamedStyle79.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle79.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.CornerFooterDefaultStyle = NamedStyle79
        NamedStyle80.BackColor = System.Drawing.Color.Empty
        NamedStyle80.CellType = GeneralCellType72
        NamedStyle80.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle80.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle80.Renderer = GeneralCellType72
        NamedStyle80.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle80.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.DefaultStyle = NamedStyle80
        NamedStyle81.BackColor = System.Drawing.Color.White
        FilterBarCellType71.FormatString = ""
        NamedStyle81.CellType = FilterBarCellType71
        NamedStyle81.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle81.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle81.Renderer = FilterBarCellType71
        NamedStyle81.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle81.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.FilterBarDefaultStyle = NamedStyle81
        NamedStyle82.BackColor = System.Drawing.Color.White
        NamedStyle82.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle82.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer73.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer73.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer73.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer73.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer73.Font = Nothing
        EnhancedRowHeaderRenderer73.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer73.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer73.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer73.Name = Nothing
        EnhancedRowHeaderRenderer73.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer73.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer73.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer73.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer73.TextRotationAngle = 0R
        EnhancedRowHeaderRenderer73.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle82.Renderer = EnhancedRowHeaderRenderer73
        NamedStyle82.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle82.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.FilterBarHeaderDefaultStyle = NamedStyle82
        EnhancedInterfaceRenderer71.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer))
        EnhancedInterfaceRenderer71.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer71.GrayAreaColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.RangeGroupBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.RangeGroupButtonBorderColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        EnhancedInterfaceRenderer71.RangeGroupLineColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        EnhancedInterfaceRenderer71.ScrollBoxBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.SheetTabBorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer71.SheetTabLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer71.SheetTabLowerNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.SheetTabUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer71.SheetTabUpperNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer71.SplitBarDarkColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer71.SplitBarLightColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer71.SplitBoxBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        EnhancedInterfaceRenderer71.SplitBoxBorderColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        EnhancedInterfaceRenderer71.TabStripBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.TabStripButtonBorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer71.TabStripButtonFlatStyle = System.Windows.Forms.FlatStyle.Flat
        EnhancedInterfaceRenderer71.TabStripButtonLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer71.TabStripButtonLowerNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.TabStripButtonLowerPressedColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer71.TabStripButtonStyle = FarPoint.Win.Spread.EnhancedInterfaceRenderer.ButtonStyles.Flat
        EnhancedInterfaceRenderer71.TabStripButtonUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer71.TabStripButtonUpperNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer71.TabStripButtonUpperPressedColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        SpreadSkin71.InterfaceRenderer = EnhancedInterfaceRenderer71
        SpreadSkin71.Name = "Custom"
        NamedStyle83.BackColor = System.Drawing.Color.White
        NamedStyle83.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle83.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer74.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer74.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer74.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer74.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer74.Font = Nothing
        EnhancedRowHeaderRenderer74.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer74.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer74.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer74.Name = Nothing
        EnhancedRowHeaderRenderer74.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer74.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer74.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer74.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer74.TextRotationAngle = 0R
        EnhancedRowHeaderRenderer74.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle83.Renderer = EnhancedRowHeaderRenderer74
        NamedStyle83.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle83.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin71.RowHeaderDefaultStyle = NamedStyle83
        SpreadSkin71.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(227, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(227, Byte), Integer)), System.Drawing.Drawing2D.LinearGradientMode.Vertical, 30)
        StatusBarSkin71.BackColor = System.Drawing.Color.White
        StatusBarSkin71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin71.ForeColor = System.Drawing.Color.Black
        StatusBarSkin71.Name = "Spread11Default"
        StatusBarSkin71.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        StatusBarSkin71.ZoomSliderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        StatusBarSkin71.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        StatusBarSkin71.ZoomSliderTrackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        SpreadSkin71.StatusBarSkin = StatusBarSkin71
        Me.sprSuGum.Skin = SpreadSkin71
        Me.sprSuGum.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle70, NamedStyle71, NamedStyle72, NamedStyle73, NamedStyle74, NamedStyle75})
        Me.sprSuGum.TabIndex = 0
        Me.sprSuGum.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprSuGum.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.sprSuGum.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprSuGum_Sheet1
        '
        Me.sprSuGum_Sheet1.Reset()
        Me.sprSuGum_Sheet1.SheetName = "Sheet1"
        Me.sprSuGum_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSuGum_Sheet1.ColumnCount = 13
        Me.sprSuGum_Sheet1.RowCount = 0
        Me.sprSuGum_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSuGum_Sheet1.ActiveColumnIndex = -1
        Me.sprSuGum_Sheet1.ActiveRowIndex = -1
        Me.sprSuGum_Sheet1.ActiveSkin = New FarPoint.Win.Spread.SheetSkin("Custom", System.Drawing.SystemColors.Control, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.WhiteSmoke, FarPoint.Win.Spread.GridLines.Horizontal, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, False, True, False, True, "HeaderDefault", "HeaderDefault", "HeaderDefault", "DataAreaDefault", "HeaderDefault")
        CType(Me.sprSuGum_Sheet1.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSuGum_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSuGum_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSuGum_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSuGum_Sheet1.ColumnFooter.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        CType(Me.sprSuGum_Sheet1.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSuGum_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSuGum_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSuGum_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprSuGum_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.ColumnFooter.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSuGum_Sheet1.ColumnFooterSheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None, System.Drawing.Color.WhiteSmoke)
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).Border = EmptyBorder61
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).CellType = TextCellType61
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "No"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).Border = EmptyBorder62
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).CellType = CheckBoxCellType1
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "False"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).Border = EmptyBorder63
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).CellType = TextCellType62
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "접수일자"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).Border = EmptyBorder64
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).CellType = TextCellType63
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "차트번호"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).Border = EmptyBorder65
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).CellType = TextCellType64
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "수검자명"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).Border = EmptyBorder66
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).CellType = TextCellType65
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "생년월일"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).Border = EmptyBorder67
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).CellType = TextCellType66
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "일반"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).Border = EmptyBorder68
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).CellType = TextCellType67
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "생활습관"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).Border = EmptyBorder69
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).CellType = TextCellType68
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "구강"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).Border = EmptyBorder70
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).CellType = TextCellType69
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "암"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).Border = EmptyBorder71
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).CellType = TextCellType70
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).ForeColor = System.Drawing.Color.DimGray
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "영유아"
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).Border = EmptyBorder72
        Me.sprSuGum_Sheet1.ColumnHeader.Cells.Get(0, 11).CellType = TextCellType71

    End Sub

End Class
