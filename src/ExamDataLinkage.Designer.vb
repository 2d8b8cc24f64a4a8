Partial Class ExamDataLinkage
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType5 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim FlatCornerFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType6 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim EnhancedInterfaceRenderer1 As FarPoint.Win.Spread.EnhancedInterfaceRenderer = New FarPoint.Win.Spread.EnhancedInterfaceRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim EmptyBorder1 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder2 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim EmptyBorder3 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder4 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder5 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EmptyBorder6 As FarPoint.Win.EmptyBorder = New FarPoint.Win.EmptyBorder()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExamDataLinkage))
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlDataLinkage = New DevExpress.XtraEditors.PanelControl()
        Me.pnlFileDownLoad = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lbFileList = New DevExpress.XtraEditors.LabelControl()
        Me.sprFileInfo = New FarPoint.Win.Spread.FpSpread()
        Me.sprFileInfo_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.grpFileList = New DevExpress.XtraEditors.GroupControl()
        Me.sprFile = New FarPoint.Win.Spread.FpSpread()
        Me.sprFile_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprFile_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFileDownLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.lbFileCount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFileYmd = New DevExpress.XtraEditors.SimpleButton()
        Me.lbFileYmd = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.FileSymd = New DevExpress.XtraEditors.DateEdit()
        Me.FileEymd = New DevExpress.XtraEditors.DateEdit()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.grpSugumSearch = New DevExpress.XtraEditors.GroupControl()
        Me.sprSuGum = New FarPoint.Win.Spread.FpSpread()
        Me.sprSuGum_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFileCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.lbSugumCount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlSugumTop = New DevExpress.XtraEditors.PanelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSaup = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.lbFileGubun = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.chkCreate = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.chkNoCreate = New DevExpress.XtraEditors.CheckEdit()
        Me.lbGumJinYmd = New DevExpress.XtraEditors.LabelControl()
        Me.chkAll = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbResultYn = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.lbTarget = New DevExpress.XtraEditors.LabelControl()
        Me.lbResultYn = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbGumJin = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.SuGumSymd = New DevExpress.XtraEditors.DateEdit()
        Me.lbGumJin = New DevExpress.XtraEditors.LabelControl()
        Me.SuGumEymd = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTarget = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.ctmsFile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctmsFileList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteSelectFileList = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pnlDataLinkage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDataLinkage.SuspendLayout()
        CType(Me.pnlFileDownLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFileDownLoad.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.sprFileInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprFileInfo_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFileList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFileList.SuspendLayout()
        CType(Me.sprFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprFile_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprFile_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.FileSymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileEymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileEymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSugumSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSugumSearch.SuspendLayout()
        CType(Me.sprSuGum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSuGum_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlSugumTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSugumTop.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCreate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoCreate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbResultYn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGumJin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuGumSymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuGumSymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuGumEymd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuGumEymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctmsFile.SuspendLayout()
        Me.ctmsFileList.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlDataLinkage
        '
        Me.pnlDataLinkage.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDataLinkage.Controls.Add(Me.pnlFileDownLoad)
        Me.pnlDataLinkage.Controls.Add(Me.SplitterControl1)
        Me.pnlDataLinkage.Controls.Add(Me.grpSugumSearch)
        Me.pnlDataLinkage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDataLinkage.Location = New System.Drawing.Point(0, 0)
        Me.pnlDataLinkage.Name = "pnlDataLinkage"
        Me.pnlDataLinkage.Size = New System.Drawing.Size(1751, 839)
        Me.pnlDataLinkage.TabIndex = 0
        '
        'pnlFileDownLoad
        '
        Me.pnlFileDownLoad.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlFileDownLoad.Controls.Add(Me.PanelControl2)
        Me.pnlFileDownLoad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFileDownLoad.Location = New System.Drawing.Point(937, 0)
        Me.pnlFileDownLoad.Name = "pnlFileDownLoad"
        Me.pnlFileDownLoad.Size = New System.Drawing.Size(814, 839)
        Me.pnlFileDownLoad.TabIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.SplitterControl2)
        Me.PanelControl2.Controls.Add(Me.grpFileList)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(814, 839)
        Me.PanelControl2.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.lbFileList)
        Me.GroupControl1.Controls.Add(Me.sprFileInfo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 517)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(814, 322)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "연계자료 파일 수검자 목록"
        '
        'lbFileList
        '
        Me.lbFileList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbFileList.Appearance.Font = New System.Drawing.Font("굴림", 8.0!)
        Me.lbFileList.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lbFileList.Appearance.Options.UseFont = True
        Me.lbFileList.Appearance.Options.UseForeColor = True
        Me.lbFileList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFileList.Location = New System.Drawing.Point(204, 10)
        Me.lbFileList.Name = "lbFileList"
        Me.lbFileList.Size = New System.Drawing.Size(62, 11)
        Me.lbFileList.TabIndex = 293
        Me.lbFileList.Text = "(수검자 0명)"
        '
        'sprFileInfo
        '
        Me.sprFileInfo.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0"
        Me.sprFileInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprFileInfo.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprFileInfo.Location = New System.Drawing.Point(2, 29)
        Me.sprFileInfo.Name = "sprFileInfo"
        NamedStyle1.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle1.CellType = FilterBarCellType1
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.Renderer = FilterBarCellType1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.BackColor = System.Drawing.Color.White
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer1.AllowGradient = False
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedColumnHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedColumnHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle2.Renderer = EnhancedColumnHeaderRenderer1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedRowHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedRowHeaderRenderer1, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle3.Renderer = EnhancedRowHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer1.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer1.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer1.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer1.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle4.Renderer = FlatCornerHeaderRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        CType(FlatCornerFooterRenderer1, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(FlatCornerFooterRenderer1, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(FlatCornerFooterRenderer1, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(FlatCornerFooterRenderer1, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle5.Renderer = FlatCornerFooterRenderer1
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.Empty
        NamedStyle6.CellType = GeneralCellType5
        NamedStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle6.Renderer = GeneralCellType5
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprFileInfo.PaintActiveCellInSelection = True
        Me.sprFileInfo.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprFileInfo_Sheet1})
        Me.sprFileInfo.Size = New System.Drawing.Size(810, 291)
        NamedStyle7.BackColor = System.Drawing.Color.White
        NamedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer2.AllowGradient = False
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedColumnHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedColumnHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle7.Renderer = EnhancedColumnHeaderRenderer2
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle7
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer3.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer3.AllowGradient = False
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedColumnHeaderRenderer3.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer3.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer3.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer3.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedColumnHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle8.Renderer = EnhancedColumnHeaderRenderer3
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle8
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer2.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer2.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer2.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer2.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle9.Renderer = FlatCornerHeaderRenderer2
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerDefaultStyle = NamedStyle9
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        CType(FlatCornerFooterRenderer2, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(FlatCornerFooterRenderer2, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        CType(FlatCornerFooterRenderer2, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(FlatCornerFooterRenderer2, FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer).NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle10.Renderer = FlatCornerFooterRenderer2
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerFooterDefaultStyle = NamedStyle10
        NamedStyle11.BackColor = System.Drawing.Color.Empty
        NamedStyle11.CellType = GeneralCellType6
        NamedStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle11.Renderer = GeneralCellType6
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.DefaultStyle = NamedStyle11
        NamedStyle12.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle12.CellType = FilterBarCellType2
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.Renderer = FilterBarCellType2
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle12
        NamedStyle13.BackColor = System.Drawing.Color.White
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedRowHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedRowHeaderRenderer2, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle13.Renderer = EnhancedRowHeaderRenderer2
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle13
        EnhancedInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(178, Byte), Integer))
        EnhancedInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer1.GrayAreaColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.RangeGroupBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.RangeGroupButtonBorderColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        EnhancedInterfaceRenderer1.RangeGroupLineColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        EnhancedInterfaceRenderer1.ScrollBoxBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.SheetTabBorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer1.SheetTabLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer1.SheetTabLowerNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.SheetTabUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer1.SheetTabUpperNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer1.SplitBarDarkColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer1.SplitBarLightColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedInterfaceRenderer1.SplitBoxBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        EnhancedInterfaceRenderer1.SplitBoxBorderColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        EnhancedInterfaceRenderer1.TabStripBackgroundColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.TabStripButtonBorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(179, Byte), Integer))
        EnhancedInterfaceRenderer1.TabStripButtonFlatStyle = System.Windows.Forms.FlatStyle.Flat
        EnhancedInterfaceRenderer1.TabStripButtonLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer1.TabStripButtonLowerNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.TabStripButtonLowerPressedColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer1.TabStripButtonStyle = FarPoint.Win.Spread.EnhancedInterfaceRenderer.ButtonStyles.Normal
        EnhancedInterfaceRenderer1.TabStripButtonUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedInterfaceRenderer1.TabStripButtonUpperNormalColor = System.Drawing.Color.White
        EnhancedInterfaceRenderer1.TabStripButtonUpperPressedColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = EnhancedInterfaceRenderer1
        SpreadSkin1.Name = "Custom"
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer3.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).BackColor2 = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).DarkColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Font = Nothing
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).ForeColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).LightColor = System.Drawing.Color.Empty
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).Name = Nothing
        EnhancedRowHeaderRenderer3.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer3.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer3.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer3.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).TextRotationAngle = 0.0R
        CType(EnhancedRowHeaderRenderer3, FarPoint.Win.Spread.CellType.ColumnHeaderRenderer).VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle14.Renderer = EnhancedRowHeaderRenderer3
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle14
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(227, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(227, Byte), Integer)), System.Drawing.Drawing2D.LinearGradientMode.Vertical, 30)
        StatusBarSkin1.BackColor = System.Drawing.Color.White
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.Black
        StatusBarSkin1.Name = "Spread11Default"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprFileInfo.Skin = SpreadSkin1
        Me.sprFileInfo.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6})
        Me.sprFileInfo.TabIndex = 0
        Me.sprFileInfo.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprFileInfo.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprFileInfo_Sheet1
        '
        Me.sprFileInfo_Sheet1.Reset()
        Me.sprFileInfo_Sheet1.SheetName = "Sheet1"
        Me.sprFileInfo_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprFileInfo_Sheet1.ColumnCount = 6
        Me.sprFileInfo_Sheet1.RowCount = 0
        Me.sprFileInfo_Sheet1.RowHeader.ColumnCount = 0
        Me.sprFileInfo_Sheet1.ActiveColumnIndex = -1
        Me.sprFileInfo_Sheet1.ActiveRowIndex = -1
        Me.sprFileInfo_Sheet1.ActiveSkin = New FarPoint.Win.Spread.SheetSkin("Custom", System.Drawing.SystemColors.Control, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.WhiteSmoke, FarPoint.Win.Spread.GridLines.Horizontal, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, False, True, False, True, "HeaderDefault", "HeaderDefault", "HeaderDefault", "DataAreaDefault", "HeaderDefault")
        CType(Me.sprFileInfo_Sheet1.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprFileInfo_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprFileInfo_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnFooter.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        CType(Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprFileInfo_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.ColumnFooter.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnFooterSheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).Border = EmptyBorder1
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).CellType = TextCellType9
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "No"
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).Border = EmptyBorder2
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).CellType = CheckBoxCellType1
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "false"
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).Border = EmptyBorder3
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).CellType = TextCellType10
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "접수일자"
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).Border = EmptyBorder4
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).CellType = TextCellType11
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "차트번호"
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).Border = EmptyBorder5
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).CellType = TextCellType12
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "수검자명"
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).Border = EmptyBorder6
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).CellType = TextCellType13
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.DimGray
        Me.sprFileInfo_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "생년월일"
        CType(Me.sprFileInfo_Sheet1.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprFileInfo_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprFileInfo_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        CType(Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprFileInfo_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.ColumnHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.WhiteSmoke)
        Me.sprFileInfo_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(0).Label = "No"
        Me.sprFileInfo_Sheet1.Columns.Get(0).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(0).Tag = "No"
        Me.sprFileInfo_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(0).Width = 100.0!
        CheckBoxCellType2.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.sprFileInfo_Sheet1.Columns.Get(1).CellType = CheckBoxCellType2
        Me.sprFileInfo_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(1).Label = "false"
        Me.sprFileInfo_Sheet1.Columns.Get(1).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(1).Tag = "C"
        Me.sprFileInfo_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(1).Width = 23.0!
        Me.sprFileInfo_Sheet1.Columns.Get(2).CellType = TextCellType14
        Me.sprFileInfo_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(2).Label = "접수일자"
        Me.sprFileInfo_Sheet1.Columns.Get(2).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(2).Tag = "접수일자"
        Me.sprFileInfo_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(2).Width = 162.0!
        Me.sprFileInfo_Sheet1.Columns.Get(3).CellType = TextCellType14
        Me.sprFileInfo_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(3).Label = "차트번호"
        Me.sprFileInfo_Sheet1.Columns.Get(3).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(3).Tag = "차트번호"
        Me.sprFileInfo_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(3).Width = 169.0!
        Me.sprFileInfo_Sheet1.Columns.Get(4).CellType = TextCellType14
        Me.sprFileInfo_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(4).Label = "수검자명"
        Me.sprFileInfo_Sheet1.Columns.Get(4).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(4).Tag = "수검자명"
        Me.sprFileInfo_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(4).Width = 169.0!
        Me.sprFileInfo_Sheet1.Columns.Get(5).CellType = TextCellType14
        Me.sprFileInfo_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprFileInfo_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(5).Label = "생년월일"
        Me.sprFileInfo_Sheet1.Columns.Get(5).Locked = True
        Me.sprFileInfo_Sheet1.Columns.Get(5).Tag = "생년월일"
        Me.sprFileInfo_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprFileInfo_Sheet1.Columns.Get(5).Width = 169.0!
        Me.sprFileInfo_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.DefaultStyle.Locked = False
        Me.sprFileInfo_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprFileInfo_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprFileInfo_Sheet1.FilterBar.DefaultStyle.Locked = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
