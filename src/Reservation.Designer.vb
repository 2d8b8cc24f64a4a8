Partial Class Reservation
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ColumnHeaderEnhanced6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim ColumnHeaderEnhanced7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim ColumnHeaderEnhanced8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim ColumnHeaderEnhanced9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim ColumnHeaderEnhanced10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim FlatCornerHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim ColumnHeaderEnhanced11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim ScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reservation))
        Dim ScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ComplexBorder7 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None))
        Dim ComplexBorder8 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim ColumnHeaderEnhanced12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderEnhanced")
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim ColumnHeaderEnhanced13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarEnhanced")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim ColumnHeaderEnhanced14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterEnhanced")
        Dim EnhancedColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim ColumnHeaderEnhanced15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderEnhanced")
        Dim EnhancedRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim ColumnHeaderEnhanced16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerEnhanced")
        Dim EnhancedCornerRenderer1 As FarPoint.Win.Spread.CellType.EnhancedCornerRenderer = New FarPoint.Win.Spread.CellType.EnhancedCornerRenderer()
        Dim ColumnHeaderEnhanced17 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim ColumnHeaderEnhanced18 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Style1")
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(System.Drawing.Color.DeepSkyBlue, 1, System.Drawing.Drawing2D.DashStyle.Custom, New Single() {1.0!, 1.0!}, New Single() {}), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(System.Drawing.SystemColors.WindowFrame, 0), New FarPoint.Win.ComplexBorderSide(System.Drawing.SystemColors.WindowFrame, 0), New FarPoint.Win.ComplexBorderSide(System.Drawing.SystemColors.WindowFrame, 0), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine), False, False)
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.DeepSkyBlue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim RichTextCellType1 As FarPoint.Win.Spread.CellType.RichTextCellType = New FarPoint.Win.Spread.CellType.RichTextCellType()
        Dim ComplexBorder5 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(System.Drawing.Color.DeepSkyBlue, 1, System.Drawing.Drawing2D.DashStyle.Custom, New Single() {1.0!, 1.0!}, New Single() {}), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.sprHistory = New FarPoint.Win.Spread.FpSpread()
        Me.sprHistory_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.chk간암 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk유방암 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk폐암 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk대장암내시경 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk자궁경부암 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk위암내시경 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk대장암잠혈 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk위암조영 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk일반검진 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.iiFontSize = New DevComponents.Editors.IntegerInput()
        Me.txtSayu = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.Time1 = New DevExpress.XtraEditors.TimeEdit()
        Me.dateYmd = New DevExpressLib.Controls.DateEditSg()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.cmbyuhung = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.btnYeyag = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.BtnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.txtSebuJuso = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAgeSex = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.lbSebuJuso = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtJuso = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNumber = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBirth = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.ToolDoctor = New tallaLia.ToolItems()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.sprSchedule = New FarPoint.Win.Spread.FpSpread()
        Me.sprSchedule_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlCalTop = New DevExpress.XtraEditors.PanelControl()
        Me.lbYmd = New DevExpress.XtraEditors.LabelControl()
        Me.btnNext = New DevComponents.DotNetBar.ButtonX()
        Me.btnToday = New DevComponents.DotNetBar.ButtonX()
        Me.btnPost = New DevComponents.DotNetBar.ButtonX()
        Me.ToolStatuts = New tallaLia.ToolItems()
        Me.ToolCalJinchal = New tallaLia.ToolItems()
        Me.cmsReservation = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.예약취소 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabTop = New DevExpress.XtraBars.Navigation.TabPane()
        Me.Tab일간 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.sprDay = New FarPoint.Win.Spread.FpSpread()
        Me.sprDay_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Tab월간 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.ToolGumjin = New tallaLia.ToolItems()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.sprHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprHistory_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Time1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateYmd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbyuhung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx11.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.sprSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSchedule_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCalTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalTop.SuspendLayout()
        Me.cmsReservation.SuspendLayout()
        CType(Me.TabTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabTop.SuspendLayout()
        Me.Tab일간.SuspendLayout()
        CType(Me.sprDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDay_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab월간.SuspendLayout()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        Me.SuspendLayout()
        'PanelControl1
        Me.PanelControl1.Controls.Add(Me.PanelEx1)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(1047, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(383, 820)
        Me.PanelControl1.TabIndex = 1
        'PanelEx1
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.PanelEx1.Controls.Add(Me.sprHistory)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(2, 615)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(379, 203)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 172
        'sprHistory
        Me.sprHistory.AccessibleDescription = "sprHistory, Sheet1, Row 0, Column 0"
        Me.sprHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprHistory.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprHistory.HorizontalScrollBar.Name = ""
        ScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprHistory.HorizontalScrollBar.Renderer = ScrollBarRenderer1
        Me.sprHistory.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprHistory.Location = New System.Drawing.Point(0, 0)
        Me.sprHistory.Name = "sprHistory"
        ColumnHeaderEnhanced6.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        ColumnHeaderEnhanced6.CellType = FilterBarCellType2
        ColumnHeaderEnhanced6.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderEnhanced6.Renderer = FilterBarCellType2
        ColumnHeaderEnhanced6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced7.BackColor = System.Drawing.Color.White
        ColumnHeaderEnhanced7.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer2.AllowGradient = False
        EnhancedColumnHeaderRenderer2.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer2.Font = Nothing
        EnhancedColumnHeaderRenderer2.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer2.Name = Nothing
        EnhancedColumnHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer2.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        ColumnHeaderEnhanced7.Renderer = EnhancedColumnHeaderRenderer2
        ColumnHeaderEnhanced7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced8.BackColor = System.Drawing.Color.White
        ColumnHeaderEnhanced8.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer2.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer2.Font = Nothing
        EnhancedRowHeaderRenderer2.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer2.Name = Nothing
        EnhancedRowHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer2.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        ColumnHeaderEnhanced8.Renderer = EnhancedRowHeaderRenderer2
        ColumnHeaderEnhanced8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced9.BackColor = System.Drawing.Color.White
        ColumnHeaderEnhanced9.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer2.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer2.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer2.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer2.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        ColumnHeaderEnhanced9.Renderer = FlatCornerHeaderRenderer2
        ColumnHeaderEnhanced9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced10.BackColor = System.Drawing.Color.White
        ColumnHeaderEnhanced10.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatCornerHeaderRenderer3.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer3.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        FlatCornerHeaderRenderer3.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        FlatCornerHeaderRenderer3.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        ColumnHeaderEnhanced10.Renderer = FlatCornerHeaderRenderer3
        ColumnHeaderEnhanced10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced11.BackColor = System.Drawing.Color.Empty
        ColumnHeaderEnhanced11.CellType = GeneralCellType1
        ColumnHeaderEnhanced11.ForeColor = System.Drawing.SystemColors.WindowText
        ColumnHeaderEnhanced11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        ColumnHeaderEnhanced11.Renderer = GeneralCellType1
        ColumnHeaderEnhanced11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprHistory.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprHistory_Sheet1})
        Me.sprHistory.Size = New System.Drawing.Size(379, 203)
        Me.sprHistory.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2013
        Me.sprHistory.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {ColumnHeaderEnhanced6, ColumnHeaderEnhanced7, ColumnHeaderEnhanced8, ColumnHeaderEnhanced9, ColumnHeaderEnhanced10, ColumnHeaderEnhanced11})
        Me.sprHistory.TabIndex = 23
        Me.sprHistory.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprHistory.VerticalScrollBar.Name = ""
        ScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprHistory.VerticalScrollBar.Renderer = ScrollBarRenderer2
        Me.sprHistory.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprHistory.SetViewportLeftColumn(0, 0, 1)
        'sprHistory_Sheet1
        Me.sprHistory_Sheet1.Reset()
        Me.sprHistory_Sheet1.SheetName = "Sheet1"
        Me.sprHistory_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprHistory_Sheet1.ColumnCount = 4
        Me.sprHistory_Sheet1.RowCount = 1
        Me.sprHistory_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprHistory_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlat"
        Me.sprHistory_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlat"
        Me.sprHistory_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "상태"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "예약일자"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "예약시간"
        Me.sprHistory_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "예약사유"
        Me.sprHistory_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlat"
        Me.sprHistory_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.Columns.Get(0).Label = "상태"
        Me.sprHistory_Sheet1.Columns.Get(0).Tag = "상태"
        Me.sprHistory_Sheet1.Columns.Get(0).Visible = False
        Me.sprHistory_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(1).Label = "예약일자"
        Me.sprHistory_Sheet1.Columns.Get(1).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(1).Tag = "예약일자"
        Me.sprHistory_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(1).Width = 89.0!
        Me.sprHistory_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(2).Label = "예약시간"
        Me.sprHistory_Sheet1.Columns.Get(2).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(2).Tag = "예약시간"
        Me.sprHistory_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprHistory_Sheet1.Columns.Get(3).Label = "예약사유"
        Me.sprHistory_Sheet1.Columns.Get(3).Locked = True
        Me.sprHistory_Sheet1.Columns.Get(3).Tag = "예약사유"
        Me.sprHistory_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.Columns.Get(3).Width = 176.0!
        Me.sprHistory_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlat"
        Me.sprHistory_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlat"
        Me.sprHistory_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.Protect = True
        Me.sprHistory_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprHistory_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlat"
        Me.sprHistory_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprHistory_Sheet1.SheetCornerStyle.Locked = False
        Me.sprHistory_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlat"
        Me.sprHistory_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprHistory_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprHistory_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'PanelControl4
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelX3)
        Me.PanelControl4.Controls.Add(Me.PanelEx3)
        Me.PanelControl4.Controls.Add(Me.LabelX1)
        Me.PanelControl4.Controls.Add(Me.LabelX12)
        Me.PanelControl4.Controls.Add(Me.LabelX14)
        Me.PanelControl4.Controls.Add(Me.PanelEx2)
        Me.PanelControl4.Controls.Add(Me.PanelEx11)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(379, 613)
        Me.PanelControl4.TabIndex = 168
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.White
        Me.LabelX3.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX3.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.LabelX3.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX3.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX3.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX3.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.FontBold = True
        Me.LabelX3.Location = New System.Drawing.Point(9, 440)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(81, 23)
        Me.LabelX3.TabIndex = 176
        Me.LabelX3.Text = " 대 상 검 진"
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.PanelEx3.Controls.Add(Me.chk간암)
        Me.PanelEx3.Controls.Add(Me.chk유방암)
        Me.PanelEx3.Controls.Add(Me.chk폐암)
        Me.PanelEx3.Controls.Add(Me.chk대장암내시경)
        Me.PanelEx3.Controls.Add(Me.chk자궁경부암)
        Me.PanelEx3.Controls.Add(Me.chk위암내시경)
        Me.PanelEx3.Controls.Add(Me.chk대장암잠혈)
        Me.PanelEx3.Controls.Add(Me.chk위암조영)
        Me.PanelEx3.Controls.Add(Me.chk일반검진)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(6, 456)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(366, 127)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 3
        'chk간암
        Me.chk간암.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk간암.Location = New System.Drawing.Point(240, 86)
        Me.chk간암.Name = "chk간암"
        Me.chk간암.Size = New System.Drawing.Size(100, 23)
        Me.chk간암.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk간암.TabIndex = 22
        Me.chk간암.Tag = "D"
        Me.chk간암.Text = "간암상반기"
        'chk유방암
        Me.chk유방암.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk유방암.Location = New System.Drawing.Point(240, 54)
        Me.chk유방암.Name = "chk유방암"
        Me.chk유방암.Size = New System.Drawing.Size(81, 23)
        Me.chk유방암.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk유방암.TabIndex = 19
        Me.chk유방암.Tag = "D3,06"
        Me.chk유방암.Text = "유방암"
        'chk폐암
        Me.chk폐암.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk폐암.Location = New System.Drawing.Point(124, 86)
        Me.chk폐암.Name = "chk폐암"
        Me.chk폐암.Size = New System.Drawing.Size(110, 23)
        Me.chk폐암.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk폐암.TabIndex = 21
        Me.chk폐암.Tag = "D7,09"
        Me.chk폐암.Text = "폐암"
        'chk대장암내시경
        Me.chk대장암내시경.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk대장암내시경.Location = New System.Drawing.Point(124, 54)
        Me.chk대장암내시경.Name = "chk대장암내시경"
        Me.chk대장암내시경.Size = New System.Drawing.Size(110, 23)
        Me.chk대장암내시경.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk대장암내시경.TabIndex = 18
        Me.chk대장암내시경.Tag = "D2,15"
        Me.chk대장암내시경.Text = "대장암(내시경)"
        'chk자궁경부암
        Me.chk자궁경부암.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk자궁경부암.Location = New System.Drawing.Point(21, 86)
        Me.chk자궁경부암.Name = "chk자궁경부암"
        Me.chk자궁경부암.Size = New System.Drawing.Size(97, 23)
        Me.chk자궁경부암.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk자궁경부암.TabIndex = 20
        Me.chk자궁경부암.Tag = "D5,07"
        Me.chk자궁경부암.Text = "자궁경부암"
        'chk위암내시경
        Me.chk위암내시경.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk위암내시경.Location = New System.Drawing.Point(240, 22)
        Me.chk위암내시경.Name = "chk위암내시경"
        Me.chk위암내시경.Size = New System.Drawing.Size(100, 23)
        Me.chk위암내시경.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk위암내시경.TabIndex = 16
        Me.chk위암내시경.Tag = "D1,15"
        Me.chk위암내시경.Text = "위암(내시경)"
        'chk대장암잠혈
        Me.chk대장암잠혈.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk대장암잠혈.Location = New System.Drawing.Point(21, 54)
        Me.chk대장암잠혈.Name = "chk대장암잠혈"
        Me.chk대장암잠혈.Size = New System.Drawing.Size(97, 23)
        Me.chk대장암잠혈.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk대장암잠혈.TabIndex = 17
        Me.chk대장암잠혈.Tag = "D2,05"
        Me.chk대장암잠혈.Text = "대장암(잠혈)"
        'chk위암조영
        Me.chk위암조영.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk위암조영.Location = New System.Drawing.Point(124, 22)
        Me.chk위암조영.Name = "chk위암조영"
        Me.chk위암조영.Size = New System.Drawing.Size(110, 23)
        Me.chk위암조영.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk위암조영.TabIndex = 15
        Me.chk위암조영.Tag = "D1,04"
        Me.chk위암조영.Text = "위암(조영)"
        'chk일반검진
        Me.chk일반검진.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk일반검진.Location = New System.Drawing.Point(21, 22)
        Me.chk일반검진.Name = "chk일반검진"
        Me.chk일반검진.Size = New System.Drawing.Size(97, 23)
        Me.chk일반검진.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.chk일반검진.TabIndex = 14
        Me.chk일반검진.Tag = "A0"
        Me.chk일반검진.Text = "일반검진"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.White
        Me.LabelX1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX1.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.LabelX1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX1.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.FontBold = True
        Me.LabelX1.Location = New System.Drawing.Point(9, 9)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(81, 23)
        Me.LabelX1.TabIndex = 145
        Me.LabelX1.Text = " 예 약 정 보"
        'LabelX12
        Me.LabelX12.BackColor = System.Drawing.Color.White
        Me.LabelX12.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX12.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.LabelX12.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX12.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX12.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.FontBold = True
        Me.LabelX12.Location = New System.Drawing.Point(9, 589)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(81, 23)
        Me.LabelX12.TabIndex = 161
        Me.LabelX12.Text = " 예 약 내 역"
        'LabelX14
        Me.LabelX14.BackColor = System.Drawing.Color.White
        Me.LabelX14.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX14.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX14.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.LabelX14.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX14.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX14.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX14.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX14.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX14.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX14.FontBold = True
        Me.LabelX14.Location = New System.Drawing.Point(9, 244)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(81, 23)
        Me.LabelX14.TabIndex = 165
        Me.LabelX14.Text = " 예 약 상 세"
        'PanelEx2
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.PanelEx2.Controls.Add(Me.iiFontSize)
        Me.PanelEx2.Controls.Add(Me.txtSayu)
        Me.PanelEx2.Controls.Add(Me.Time1)
        Me.PanelEx2.Controls.Add(Me.dateYmd)
        Me.PanelEx2.Controls.Add(Me.LabelX15)
        Me.PanelEx2.Controls.Add(Me.cmbyuhung)
        Me.PanelEx2.Controls.Add(Me.LabelX16)
        Me.PanelEx2.Controls.Add(Me.LabelX18)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(6, 260)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(366, 174)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 2
        'iiFontSize
        Me.iiFontSize.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iiFontSize.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iiFontSize.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iiFontSize.Location = New System.Drawing.Point(14, 118)
        Me.iiFontSize.MaxValue = 20
        Me.iiFontSize.MinValue = 9
        Me.iiFontSize.Name = "iiFontSize"
        Me.iiFontSize.ShowUpDown = True
        Me.iiFontSize.Size = New System.Drawing.Size(42, 21)
        Me.iiFontSize.TabIndex = 5
        Me.iiFontSize.Value = 10
        Me.iiFontSize.Visible = False
        'txtSayu
        Me.txtSayu.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.txtSayu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSayu.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSayu.Location = New System.Drawing.Point(80, 89)
        Me.txtSayu.Name = "txtSayu"
        Me.txtSayu.Rtf = resources.GetString("txtSayu.Rtf")
        Me.txtSayu.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtSayu.Size = New System.Drawing.Size(277, 72)
        Me.txtSayu.TabIndex = 13
        'Time1
        Me.Time1.EditValue = New Date(2024, 9, 19, 0, 0, 0, 0)
        Me.Time1.Location = New System.Drawing.Point(257, 16)
        Me.Time1.Name = "Time1"
        Me.Time1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Time1.Properties.DisplayFormat.FormatString = "HH:mm"
        Me.Time1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Time1.Properties.EditFormat.FormatString = "HH:mm"
        Me.Time1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Time1.Properties.LookAndFeel.SkinName = "WXI"
        Me.Time1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Time1.Properties.MaskSettings.Set("mask", "HH:mm")
        Me.Time1.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.Time1.Properties.UseMaskAsDisplayFormat = True
        Me.Time1.Size = New System.Drawing.Size(100, 26)
        Me.Time1.TabIndex = 11
        'dateYmd
        Me.dateYmd.EditValue = Nothing
        Me.dateYmd.FocusBorderColor = System.Drawing.Color.Blue
        Me.dateYmd.IsStopKey = True
        Me.dateYmd.Location = New System.Drawing.Point(80, 15)
        Me.dateYmd.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.dateYmd.Name = "dateYmd"
        Me.dateYmd.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.dateYmd.NoTextBorderWidth = 3
        Me.dateYmd.Properties.AutoHeight = False
        Me.dateYmd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateYmd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateYmd.Properties.LookAndFeel.SkinName = "WXI"
        Me.dateYmd.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dateYmd.Properties.MaskSettings.Set("mask", "D")
        Me.dateYmd.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dateYmd.Properties.UseMaskAsDisplayFormat = True
        Me.dateYmd.Size = New System.Drawing.Size(171, 28)
        Me.dateYmd.TabIndex = 10
        'LabelX15
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.FontBold = True
        Me.LabelX15.Location = New System.Drawing.Point(14, 89)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(55, 23)
        Me.LabelX15.TabIndex = 119
        Me.LabelX15.Text = "예약사유"
        'cmbyuhung
        Me.cmbyuhung.FocusBorderColor = System.Drawing.Color.Blue
        Me.cmbyuhung.IsStopKey = True
        Me.cmbyuhung.Location = New System.Drawing.Point(80, 50)
        Me.cmbyuhung.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.cmbyuhung.Name = "cmbyuhung"
        Me.cmbyuhung.NoTextBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.cmbyuhung.NoTextBorderWidth = 3
        Me.cmbyuhung.Properties.AutoComplete = False
        Me.cmbyuhung.Properties.AutoHeight = False
        Me.cmbyuhung.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbyuhung.Properties.Items.AddRange(New Object() {"1. 건강검진"})
        Me.cmbyuhung.Properties.LookAndFeel.SkinName = "WXI"
        Me.cmbyuhung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbyuhung.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbyuhung.Size = New System.Drawing.Size(277, 28)
        Me.cmbyuhung.TabIndex = 12
        'LabelX16
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.FontBold = True
        Me.LabelX16.Location = New System.Drawing.Point(14, 19)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(55, 23)
        Me.LabelX16.TabIndex = 119
        Me.LabelX16.Text = "예약일시"
        'LabelX18
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.FontBold = True
        Me.LabelX18.Location = New System.Drawing.Point(14, 51)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(55, 23)
        Me.LabelX18.TabIndex = 123
        Me.LabelX18.Text = "예약유형"
        'PanelEx11
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.PanelEx11.Controls.Add(Me.btnYeyag)
        Me.PanelEx11.Controls.Add(Me.LabelX2)
        Me.PanelEx11.Controls.Add(Me.txtChart)
        Me.PanelEx11.Controls.Add(Me.btnClear)
        Me.PanelEx11.Controls.Add(Me.BtnSearch)
        Me.PanelEx11.Controls.Add(Me.txtSebuJuso)
        Me.PanelEx11.Controls.Add(Me.txtAgeSex)
        Me.PanelEx11.Controls.Add(Me.LabelX11)
        Me.PanelEx11.Controls.Add(Me.LabelX6)
        Me.PanelEx11.Controls.Add(Me.lbSebuJuso)
        Me.PanelEx11.Controls.Add(Me.LabelX8)
        Me.PanelEx11.Controls.Add(Me.txtJuso)
        Me.PanelEx11.Controls.Add(Me.txtNumber)
        Me.PanelEx11.Controls.Add(Me.txtBirth)
        Me.PanelEx11.Controls.Add(Me.LabelX9)
        Me.PanelEx11.Controls.Add(Me.txtName)
        Me.PanelEx11.Controls.Add(Me.LabelX7)
        Me.PanelEx11.Controls.Add(Me.ToolDoctor)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Location = New System.Drawing.Point(6, 24)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(366, 213)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 1
        'btnYeyag
        Me.btnYeyag.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnYeyag.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.btnYeyag.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnYeyag.CustomColorName = "MyColors1"
        Me.btnYeyag.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnYeyag.Location = New System.Drawing.Point(306, 5)
        Me.btnYeyag.Name = "btnYeyag"
        Me.btnYeyag.Size = New System.Drawing.Size(56, 62)
        Me.btnYeyag.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnYeyag.Symbol = ChrW(&HF00C)
        Me.btnYeyag.TabIndex = 127
        Me.btnYeyag.TabStop = False
        Me.btnYeyag.Text = " 예약"
        'LabelX2
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.FontBold = True
        Me.LabelX2.Location = New System.Drawing.Point(14, 44)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(55, 23)
        Me.LabelX2.TabIndex = 126
        Me.LabelX2.Text = "차트번호"
        'txtChart
        Me.txtChart.BackColor = System.Drawing.Color.White
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.DisabledBackColor = System.Drawing.Color.White
        Me.txtChart.ForeColor = System.Drawing.Color.Black
        Me.txtChart.Location = New System.Drawing.Point(75, 44)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.ReadOnly = True
        Me.txtChart.Size = New System.Drawing.Size(91, 21)
        Me.txtChart.TabIndex = 3
        'btnClear
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnClear.CustomColorName = "MyColors1"
        Me.btnClear.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnClear.Location = New System.Drawing.Point(252, 5)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(48, 62)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = ChrW(&HF01E)
        Me.btnClear.TabIndex = 124
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "취소"
        'BtnSearch
        Me.BtnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.BtnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnSearch.CustomColorName = "MyColors1"
        Me.BtnSearch.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnSearch.Location = New System.Drawing.Point(171, 5)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(75, 60)
        Me.BtnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnSearch.Symbol = ChrW(&HF002)
        Me.BtnSearch.TabIndex = 124
        Me.BtnSearch.TabStop = False
        Me.BtnSearch.Text = "수검자 조회"
        'txtSebuJuso
        Me.txtSebuJuso.BackColor = System.Drawing.Color.White
        Me.txtSebuJuso.Border.Class = "TextBoxBorder"
        Me.txtSebuJuso.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSebuJuso.DisabledBackColor = System.Drawing.Color.White
        Me.txtSebuJuso.ForeColor = System.Drawing.Color.Black
        Me.txtSebuJuso.Location = New System.Drawing.Point(75, 182)
        Me.txtSebuJuso.Name = "txtSebuJuso"
        Me.txtSebuJuso.PreventEnterBeep = True
        Me.txtSebuJuso.ReadOnly = True
        Me.txtSebuJuso.Size = New System.Drawing.Size(282, 21)
        Me.txtSebuJuso.TabIndex = 9
        'txtAgeSex
        Me.txtAgeSex.BackColor = System.Drawing.Color.White
        Me.txtAgeSex.Border.Class = "TextBoxBorder"
        Me.txtAgeSex.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAgeSex.DisabledBackColor = System.Drawing.Color.White
        Me.txtAgeSex.ForeColor = System.Drawing.Color.Black
        Me.txtAgeSex.Location = New System.Drawing.Point(75, 97)
        Me.txtAgeSex.Name = "txtAgeSex"
        Me.txtAgeSex.PreventEnterBeep = True
        Me.txtAgeSex.ReadOnly = True
        Me.txtAgeSex.Size = New System.Drawing.Size(91, 21)
        Me.txtAgeSex.TabIndex = 5
        'LabelX11
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.FontBold = True
        Me.LabelX11.Location = New System.Drawing.Point(14, 125)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(55, 23)
        Me.LabelX11.TabIndex = 119
        Me.LabelX11.Text = "전화번호"
        'LabelX6
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.FontBold = True
        Me.LabelX6.Location = New System.Drawing.Point(14, 18)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(55, 23)
        Me.LabelX6.TabIndex = 119
        Me.LabelX6.Text = "수검자명"
        'lbSebuJuso
        Me.lbSebuJuso.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbSebuJuso.FontBold = True
        Me.lbSebuJuso.Location = New System.Drawing.Point(14, 182)
        Me.lbSebuJuso.Name = "lbSebuJuso"
        Me.lbSebuJuso.Size = New System.Drawing.Size(55, 23)
        Me.lbSebuJuso.TabIndex = 123
        Me.lbSebuJuso.Text = "세부주소"
        'LabelX8
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.FontBold = True
        Me.LabelX8.Location = New System.Drawing.Point(14, 97)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(55, 23)
        Me.LabelX8.TabIndex = 123
        Me.LabelX8.Text = "성/나이"
        'txtJuso
        Me.txtJuso.BackColor = System.Drawing.Color.White
        Me.txtJuso.Border.Class = "TextBoxBorder"
        Me.txtJuso.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJuso.DisabledBackColor = System.Drawing.Color.White
        Me.txtJuso.ForeColor = System.Drawing.Color.Black
        Me.txtJuso.Location = New System.Drawing.Point(75, 153)
        Me.txtJuso.Name = "txtJuso"
        Me.txtJuso.PreventEnterBeep = True
        Me.txtJuso.ReadOnly = True
        Me.txtJuso.Size = New System.Drawing.Size(282, 21)
        Me.txtJuso.TabIndex = 8
        'txtNumber
        Me.txtNumber.BackColor = System.Drawing.Color.White
        Me.txtNumber.Border.Class = "TextBoxBorder"
        Me.txtNumber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNumber.DisabledBackColor = System.Drawing.Color.White
        Me.txtNumber.ForeColor = System.Drawing.Color.Black
        Me.txtNumber.Location = New System.Drawing.Point(75, 125)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.PreventEnterBeep = True
        Me.txtNumber.ReadOnly = True
        Me.txtNumber.Size = New System.Drawing.Size(165, 21)
        Me.txtNumber.TabIndex = 7
        'txtBirth
        Me.txtBirth.BackColor = System.Drawing.Color.White
        Me.txtBirth.Border.Class = "TextBoxBorder"
        Me.txtBirth.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBirth.DisabledBackColor = System.Drawing.Color.White
        Me.txtBirth.ForeColor = System.Drawing.Color.Black
        Me.txtBirth.Location = New System.Drawing.Point(75, 70)
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.PreventEnterBeep = True
        Me.txtBirth.ReadOnly = True
        Me.txtBirth.Size = New System.Drawing.Size(91, 21)
        Me.txtBirth.TabIndex = 4
        'LabelX9
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.FontBold = True
        Me.LabelX9.Location = New System.Drawing.Point(14, 153)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(55, 23)
        Me.LabelX9.TabIndex = 121
        Me.LabelX9.Text = "주소"
        'txtName
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.DisabledBackColor = System.Drawing.Color.White
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(75, 18)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(91, 21)
        Me.txtName.TabIndex = 2
        'LabelX7
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.FontBold = True
        Me.LabelX7.Location = New System.Drawing.Point(14, 70)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(55, 23)
        Me.LabelX7.TabIndex = 121
        Me.LabelX7.Text = "생년월일"
        'ToolDoctor
        Me.ToolDoctor.AllEnabled = True
        Me.ToolDoctor.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ToolDoctor.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolDoctor.Appearance.Options.UseBackColor = True
        Me.ToolDoctor.Appearance.Options.UseForeColor = True
        Me.ToolDoctor.CmbEnabled = True
        Me.ToolDoctor.CmbNumerValue = ""
        Me.ToolDoctor.CmbStopKey = True
        Me.ToolDoctor.CmbValue = ""
        Me.ToolDoctor.ComboBoxSize = New System.Drawing.Size(105, 26)
        Me.ToolDoctor.CustomSize = New System.Drawing.Size(68, 23)
        Me.ToolDoctor.LbText = "검진의"
        Me.ToolDoctor.Location = New System.Drawing.Point(172, 91)
        Me.ToolDoctor.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolDoctor.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolDoctor.Name = "ToolDoctor"
        Me.ToolDoctor.Size = New System.Drawing.Size(185, 36)
        Me.ToolDoctor.TabIndex = 6
        Me.ToolDoctor.TextEnabled = True
        Me.ToolDoctor.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolDoctor.TextVaule = ""
        Me.ToolDoctor.TextVisible = False
        Me.ToolDoctor.UnderlineColor = System.Drawing.Color.Transparent
        'PanelControl3
        Me.PanelControl3.Controls.Add(Me.sprSchedule)
        Me.PanelControl3.Controls.Add(Me.pnlCalTop)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1047, 779)
        Me.PanelControl3.TabIndex = 5
        'sprSchedule
        Me.sprSchedule.AccessibleDescription = "sprSchedule, Sheet1, Row 0, Column 0"
        Me.sprSchedule.BackColor = System.Drawing.Color.Transparent
        Me.sprSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSchedule.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSchedule.HorizontalScrollBar.Name = ""
        ScrollBarRenderer3.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        ScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ScrollBarRenderer3.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        ScrollBarRenderer3.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprSchedule.HorizontalScrollBar.Renderer = ScrollBarRenderer3
        Me.sprSchedule.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSchedule.Location = New System.Drawing.Point(2, 43)
        Me.sprSchedule.Name = "sprSchedule"
        Me.sprSchedule.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSchedule_Sheet1})
        Me.sprSchedule.Size = New System.Drawing.Size(1043, 734)
        Me.sprSchedule.TabIndex = 1
        Me.sprSchedule.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSchedule.VerticalScrollBar.Name = ""
        ScrollBarRenderer4.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        ScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ScrollBarRenderer4.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        ScrollBarRenderer4.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprSchedule.VerticalScrollBar.Renderer = ScrollBarRenderer4
        Me.sprSchedule.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        'sprSchedule_Sheet1
        Me.sprSchedule_Sheet1.Reset()
        Me.sprSchedule_Sheet1.SheetName = "Sheet1"
        Me.sprSchedule_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSchedule_Sheet1.ColumnCount = 28
        Me.sprSchedule_Sheet1.RowCount = 42
        Me.sprSchedule_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSchedule_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSchedule_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Red
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "월"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 8).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "화"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 12).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "수"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 16).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "목"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 20).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 20).Value = "금"
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 24).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 24).ForeColor = System.Drawing.Color.Blue
        Me.sprSchedule_Sheet1.ColumnHeader.Cells.Get(0, 24).Value = "토"
        Me.sprSchedule_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSchedule_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.Red
        Me.sprSchedule_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(0).Label = "일"
        Me.sprSchedule_Sheet1.Columns.Get(0).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(0).Tag = "일"
        Me.sprSchedule_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(0).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(1).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(1).Tag = "일요일"
        Me.sprSchedule_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(1).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(2).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(2).Tag = "일요일C"
        Me.sprSchedule_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(2).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(3).Border = ComplexBorder7
        Me.sprSchedule_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(3).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(3).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(4).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(4).Label = "월"
        Me.sprSchedule_Sheet1.Columns.Get(4).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(4).Tag = "월"
        Me.sprSchedule_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(4).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(5).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(5).Tag = "월요일"
        Me.sprSchedule_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(5).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(6).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(6).Tag = "월요일C"
        Me.sprSchedule_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(6).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(7).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(7).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(8).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(8).Label = "화"
        Me.sprSchedule_Sheet1.Columns.Get(8).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(8).Tag = "화"
        Me.sprSchedule_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(8).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(9).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(9).Tag = "화요일"
        Me.sprSchedule_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(9).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(10).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(10).Tag = "화요일C"
        Me.sprSchedule_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(10).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(11).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(11).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(12).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(12).Label = "수"
        Me.sprSchedule_Sheet1.Columns.Get(12).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(12).Tag = "수"
        Me.sprSchedule_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(12).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(13).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(13).Tag = "수요일"
        Me.sprSchedule_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(13).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(14).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(14).Tag = "수요일C"
        Me.sprSchedule_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(14).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(15).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(15).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(16).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(16).Label = "목"
        Me.sprSchedule_Sheet1.Columns.Get(16).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(16).Tag = "목"
        Me.sprSchedule_Sheet1.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(16).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(17).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(17).Tag = "목요일"
        Me.sprSchedule_Sheet1.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(17).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(18).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(18).Tag = "목요일C"
        Me.sprSchedule_Sheet1.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(18).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(19).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(19).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(20).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(20).Label = "금"
        Me.sprSchedule_Sheet1.Columns.Get(20).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(20).Tag = "금"
        Me.sprSchedule_Sheet1.Columns.Get(20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(20).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(21).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(21).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(21).Tag = "금요일"
        Me.sprSchedule_Sheet1.Columns.Get(21).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(21).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(22).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(22).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(22).Tag = "금요일C"
        Me.sprSchedule_Sheet1.Columns.Get(22).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(22).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(23).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(23).Width = 12.0!
        Me.sprSchedule_Sheet1.Columns.Get(24).Border = ComplexBorder8
        Me.sprSchedule_Sheet1.Columns.Get(24).ForeColor = System.Drawing.Color.Blue
        Me.sprSchedule_Sheet1.Columns.Get(24).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(24).Label = "토"
        Me.sprSchedule_Sheet1.Columns.Get(24).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(24).Tag = "토"
        Me.sprSchedule_Sheet1.Columns.Get(24).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(24).Width = 40.0!
        Me.sprSchedule_Sheet1.Columns.Get(25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(25).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(25).Tag = "토요일"
        Me.sprSchedule_Sheet1.Columns.Get(25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(25).Width = 70.0!
        Me.sprSchedule_Sheet1.Columns.Get(26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(26).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(26).Tag = "토요일C"
        Me.sprSchedule_Sheet1.Columns.Get(26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(26).Width = 25.0!
        Me.sprSchedule_Sheet1.Columns.Get(27).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSchedule_Sheet1.Columns.Get(27).Locked = True
        Me.sprSchedule_Sheet1.Columns.Get(27).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.Columns.Get(27).Width = 12.0!
        Me.sprSchedule_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.DefaultStyle.Locked = False
        Me.sprSchedule_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSchedule_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSchedule_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprSchedule_Sheet1.Protect = True
        Me.sprSchedule_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSchedule_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSchedule_Sheet1.Rows.Default.Height = 17.0!
        Me.sprSchedule_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSchedule_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSchedule_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSchedule_Sheet1.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprSchedule_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'pnlCalTop
        Me.pnlCalTop.Controls.Add(Me.lbYmd)
        Me.pnlCalTop.Controls.Add(Me.btnNext)
        Me.pnlCalTop.Controls.Add(Me.btnToday)
        Me.pnlCalTop.Controls.Add(Me.btnPost)
        Me.pnlCalTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCalTop.Location = New System.Drawing.Point(2, 2)
        Me.pnlCalTop.Name = "pnlCalTop"
        Me.pnlCalTop.Size = New System.Drawing.Size(1043, 41)
        Me.pnlCalTop.TabIndex = 2
        'lbYmd
        Me.lbYmd.Appearance.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbYmd.Appearance.Options.UseFont = True
        Me.lbYmd.Location = New System.Drawing.Point(457, 5)
        Me.lbYmd.Name = "lbYmd"
        Me.lbYmd.Size = New System.Drawing.Size(45, 27)
        Me.lbYmd.TabIndex = 130
        Me.lbYmd.Text = "0월"
        'btnNext
        Me.btnNext.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnNext.CustomColorName = "MyColors1"
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.btnNext.Location = New System.Drawing.Point(80, 2)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(32, 37)
        Me.btnNext.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnNext.Symbol = ChrW(&HF054)
        Me.btnNext.SymbolColor = System.Drawing.Color.Black
        Me.btnNext.SymbolSize = 20.0!
        Me.btnNext.TabIndex = 125
        Me.btnNext.TabStop = False
        Me.btnNext.Tag = "Next"
        'btnToday
        Me.btnToday.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnToday.BackColor = System.Drawing.Color.Transparent
        Me.btnToday.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnToday.CustomColorName = "MyColors1"
        Me.btnToday.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnToday.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnToday.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnToday.Location = New System.Drawing.Point(34, 2)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(46, 37)
        Me.btnToday.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnToday.SymbolColor = System.Drawing.Color.Black
        Me.btnToday.SymbolSize = 20.0!
        Me.btnToday.TabIndex = 127
        Me.btnToday.TabStop = False
        Me.btnToday.Tag = "Today"
        Me.btnToday.Text = "Today"
        'btnPost
        Me.btnPost.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPost.BackColor = System.Drawing.Color.Transparent
        Me.btnPost.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnPost.CustomColorName = "MyColors1"
        Me.btnPost.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPost.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.btnPost.Location = New System.Drawing.Point(2, 2)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(32, 37)
        Me.btnPost.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnPost.Symbol = ChrW(&HF053)
        Me.btnPost.SymbolColor = System.Drawing.Color.Black
        Me.btnPost.SymbolSize = 20.0!
        Me.btnPost.TabIndex = 126
        Me.btnPost.TabStop = False
        Me.btnPost.Tag = "Previous"
        'ToolStatuts
        Me.ToolStatuts.AllEnabled = True
        Me.ToolStatuts.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolStatuts.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolStatuts.Appearance.Options.UseBackColor = True
        Me.ToolStatuts.Appearance.Options.UseForeColor = True
        Me.ToolStatuts.CmbEnabled = True
        Me.ToolStatuts.CmbNumerValue = ""
        Me.ToolStatuts.CmbStopKey = True
        Me.ToolStatuts.CmbValue = ""
        Me.ToolStatuts.ComboBoxSize = New System.Drawing.Size(120, 26)
        Me.ToolStatuts.CustomSize = New System.Drawing.Size(53, 23)
        Me.ToolStatuts.LbText = "상태"
        Me.ToolStatuts.Location = New System.Drawing.Point(204, -3)
        Me.ToolStatuts.LookAndFeel.SkinName = "WXI"
        Me.ToolStatuts.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolStatuts.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolStatuts.Name = "ToolStatuts"
        Me.ToolStatuts.Size = New System.Drawing.Size(185, 36)
        Me.ToolStatuts.TabIndex = 131
        Me.ToolStatuts.TextEnabled = True
        Me.ToolStatuts.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolStatuts.TextVaule = ""
        Me.ToolStatuts.TextVisible = False
        Me.ToolStatuts.UnderlineColor = System.Drawing.Color.Transparent
        'ToolCalJinchal
        Me.ToolCalJinchal.AllEnabled = True
        Me.ToolCalJinchal.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolCalJinchal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolCalJinchal.Appearance.Options.UseBackColor = True
        Me.ToolCalJinchal.Appearance.Options.UseForeColor = True
        Me.ToolCalJinchal.CmbEnabled = True
        Me.ToolCalJinchal.CmbNumerValue = ""
        Me.ToolCalJinchal.CmbStopKey = True
        Me.ToolCalJinchal.CmbValue = ""
        Me.ToolCalJinchal.ComboBoxSize = New System.Drawing.Size(120, 26)
        Me.ToolCalJinchal.CustomSize = New System.Drawing.Size(73, 23)
        Me.ToolCalJinchal.LbText = "진료실"
        Me.ToolCalJinchal.Location = New System.Drawing.Point(395, -3)
        Me.ToolCalJinchal.LookAndFeel.SkinName = "WXI"
        Me.ToolCalJinchal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolCalJinchal.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolCalJinchal.Name = "ToolCalJinchal"
        Me.ToolCalJinchal.Size = New System.Drawing.Size(205, 36)
        Me.ToolCalJinchal.TabIndex = 1
        Me.ToolCalJinchal.TextEnabled = True
        Me.ToolCalJinchal.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolCalJinchal.TextVaule = ""
        Me.ToolCalJinchal.TextVisible = False
        Me.ToolCalJinchal.UnderlineColor = System.Drawing.Color.Transparent
        'cmsReservation
        Me.cmsReservation.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.예약취소})
        Me.cmsReservation.Name = "cmsReservation"
        Me.cmsReservation.Size = New System.Drawing.Size(123, 26)
        '예약취소
        Me.예약취소.Name = "예약취소"
        Me.예약취소.Size = New System.Drawing.Size(122, 22)
        Me.예약취소.Text = "예약취소"
        'TabTop
        Me.TabTop.AppearanceButton.Pressed.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TabTop.AppearanceButton.Pressed.Options.UseFont = True
        Me.TabTop.Controls.Add(Me.Tab일간)
        Me.TabTop.Controls.Add(Me.Tab월간)
        Me.TabTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabTop.Location = New System.Drawing.Point(0, 0)
        Me.TabTop.LookAndFeel.SkinName = "WXI"
        Me.TabTop.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabTop.Name = "TabTop"
        Me.TabTop.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Tab일간, Me.Tab월간})
        Me.TabTop.RegularSize = New System.Drawing.Size(1047, 820)
        Me.TabTop.SelectedPage = Me.Tab일간
        Me.TabTop.Size = New System.Drawing.Size(1047, 820)
        Me.TabTop.TabIndex = 6
        Me.TabTop.Text = "TabPane1"
        'Tab일간
        Me.Tab일간.Caption = "일간"
        Me.Tab일간.Controls.Add(Me.sprDay)
        Me.Tab일간.Name = "Tab일간"
        Me.Tab일간.Size = New System.Drawing.Size(1047, 779)
        'sprDay
        Me.sprDay.AccessibleDescription = ""
        Me.sprDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprDay.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.sprDay.Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprDay.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprDay.HorizontalScrollBar.Name = ""
        Me.sprDay.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprDay.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprDay.Location = New System.Drawing.Point(0, 0)
        Me.sprDay.Name = "sprDay"
        ColumnHeaderEnhanced12.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        ColumnHeaderEnhanced12.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.Font = Nothing
        EnhancedColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.Name = Nothing
        EnhancedColumnHeaderRenderer1.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        ColumnHeaderEnhanced12.Renderer = EnhancedColumnHeaderRenderer1
        ColumnHeaderEnhanced12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced13.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        FilterBarCellType1.FormatString = ""
        ColumnHeaderEnhanced13.CellType = FilterBarCellType1
        ColumnHeaderEnhanced13.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderEnhanced13.Renderer = FilterBarCellType1
        ColumnHeaderEnhanced13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced14.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        ColumnHeaderEnhanced14.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer3.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer3.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer3.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer3.Font = Nothing
        EnhancedColumnHeaderRenderer3.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer3.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer3.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer3.Name = Nothing
        EnhancedColumnHeaderRenderer3.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer3.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        ColumnHeaderEnhanced14.Renderer = EnhancedColumnHeaderRenderer3
        ColumnHeaderEnhanced14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced15.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        ColumnHeaderEnhanced15.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer3.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer3.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer3.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer3.Font = Nothing
        EnhancedRowHeaderRenderer3.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer3.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer3.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer3.Name = Nothing
        EnhancedRowHeaderRenderer3.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer3.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        ColumnHeaderEnhanced15.Renderer = EnhancedRowHeaderRenderer3
        ColumnHeaderEnhanced15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced16.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        ColumnHeaderEnhanced16.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderEnhanced16.Renderer = EnhancedCornerRenderer1
        ColumnHeaderEnhanced16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderEnhanced17.BackColor = System.Drawing.Color.Empty
        ColumnHeaderEnhanced17.CellType = GeneralCellType2
        ColumnHeaderEnhanced17.ForeColor = System.Drawing.SystemColors.WindowText
        ColumnHeaderEnhanced17.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        ColumnHeaderEnhanced17.Renderer = GeneralCellType2
        ColumnHeaderEnhanced17.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        ColumnHeaderEnhanced18.BackColor = System.Drawing.Color.DeepSkyBlue
        ColumnHeaderEnhanced18.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderEnhanced18.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderEnhanced18.Locked = False
        ColumnHeaderEnhanced18.NoteStyle = FarPoint.Win.Spread.NoteStyle.PopupNote
        ColumnHeaderEnhanced18.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprDay_Sheet1})
        Me.sprDay.Size = New System.Drawing.Size(1047, 779)
        Me.sprDay.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprDay.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {ColumnHeaderEnhanced12, ColumnHeaderEnhanced13, ColumnHeaderEnhanced14, ColumnHeaderEnhanced15, ColumnHeaderEnhanced16, ColumnHeaderEnhanced17, ColumnHeaderEnhanced18})
        Me.sprDay.TabIndex = 0
        'sprDay_Sheet1
        Me.sprDay_Sheet1.Reset()
        Me.sprDay_Sheet1.SheetName = "Sheet1"
        Me.sprDay_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprDay_Sheet1.ColumnCount = 13
        Me.sprDay_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprDay_Sheet1.Cells.Get(0, 10).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprDay_Sheet1.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "시간"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "구분"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "처리"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "차트번호"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "이름"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "핸드폰번호"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "성/나이"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "생년월일"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 8).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "진료실"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 9).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "사유"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 10).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "예약한날짜"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 11).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "Auto"
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 12).Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprDay_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "진찰코드"
        Me.sprDay_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ColumnHeader.Rows.Get(0).Height = 25.0!
        Me.sprDay_Sheet1.Columns.Get(0).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(0).Label = "시간"
        Me.sprDay_Sheet1.Columns.Get(0).Locked = True
        Me.sprDay_Sheet1.Columns.Get(0).Tag = "시간"
        Me.sprDay_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprDay_Sheet1.Columns.Get(1).Border = ComplexBorder2
        Me.sprDay_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(1).Label = "구분"
        Me.sprDay_Sheet1.Columns.Get(1).Locked = True
        Me.sprDay_Sheet1.Columns.Get(1).Tag = "구분"
        Me.sprDay_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(1).Width = 66.0!
        Me.sprDay_Sheet1.Columns.Get(2).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(2).Label = "처리"
        Me.sprDay_Sheet1.Columns.Get(2).Locked = True
        Me.sprDay_Sheet1.Columns.Get(2).Tag = "처리"
        Me.sprDay_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(2).Width = 39.0!
        Me.sprDay_Sheet1.Columns.Get(3).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(3).Label = "차트번호"
        Me.sprDay_Sheet1.Columns.Get(3).Locked = True
        Me.sprDay_Sheet1.Columns.Get(3).Tag = "차트번호"
        Me.sprDay_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(3).Width = 82.0!
        Me.sprDay_Sheet1.Columns.Get(4).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(4).Label = "이름"
        Me.sprDay_Sheet1.Columns.Get(4).Locked = True
        Me.sprDay_Sheet1.Columns.Get(4).Tag = "이름"
        Me.sprDay_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(4).Width = 68.0!
        Me.sprDay_Sheet1.Columns.Get(5).Border = ComplexBorder3
        Me.sprDay_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(5).Label = "핸드폰번호"
        Me.sprDay_Sheet1.Columns.Get(5).Locked = True
        Me.sprDay_Sheet1.Columns.Get(5).Tag = "핸드폰번호"
        Me.sprDay_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(5).Width = 96.0!
        Me.sprDay_Sheet1.Columns.Get(6).Border = ComplexBorder3
        Me.sprDay_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(6).Label = "성/나이"
        Me.sprDay_Sheet1.Columns.Get(6).Locked = True
        Me.sprDay_Sheet1.Columns.Get(6).Tag = "성나이"
        Me.sprDay_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(6).Width = 53.0!
        Me.sprDay_Sheet1.Columns.Get(7).Border = ComplexBorder4
        Me.sprDay_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(7).Label = "생년월일"
        Me.sprDay_Sheet1.Columns.Get(7).Locked = True
        Me.sprDay_Sheet1.Columns.Get(7).Tag = "생년월일"
        Me.sprDay_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(7).Width = 75.0!
        Me.sprDay_Sheet1.Columns.Get(8).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(8).Label = "진료실"
        Me.sprDay_Sheet1.Columns.Get(8).Locked = True
        Me.sprDay_Sheet1.Columns.Get(8).Tag = "진료실"
        Me.sprDay_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(8).Width = 85.0!
        Me.sprDay_Sheet1.Columns.Get(9).Border = ComplexBorder1
        RichTextCellType1.MaxLength = 999999999
        RichTextCellType1.Multiline = True
        RichTextCellType1.WordWrap = True
        Me.sprDay_Sheet1.Columns.Get(9).CellType = RichTextCellType1
        Me.sprDay_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDay_Sheet1.Columns.Get(9).Label = "사유"
        Me.sprDay_Sheet1.Columns.Get(9).Locked = True
        Me.sprDay_Sheet1.Columns.Get(9).Tag = "사유"
        Me.sprDay_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(9).Width = 247.0!
        Me.sprDay_Sheet1.Columns.Get(10).Border = ComplexBorder5
        Me.sprDay_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(10).Label = "예약한날짜"
        Me.sprDay_Sheet1.Columns.Get(10).Locked = True
        Me.sprDay_Sheet1.Columns.Get(10).Tag = "예약한날짜"
        Me.sprDay_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(10).Width = 74.0!
        Me.sprDay_Sheet1.Columns.Get(11).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(11).Label = "Auto"
        Me.sprDay_Sheet1.Columns.Get(11).Locked = True
        Me.sprDay_Sheet1.Columns.Get(11).Tag = "Auto"
        Me.sprDay_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(11).Visible = False
        Me.sprDay_Sheet1.Columns.Get(12).Border = ComplexBorder1
        Me.sprDay_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(12).Label = "진찰코드"
        Me.sprDay_Sheet1.Columns.Get(12).Locked = True
        Me.sprDay_Sheet1.Columns.Get(12).Tag = "진찰코드"
        Me.sprDay_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDay_Sheet1.Columns.Get(12).Visible = False
        Me.sprDay_Sheet1.Columns.Get(12).Width = 68.0!
        Me.sprDay_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.DefaultStyle.Locked = False
        Me.sprDay_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprDay_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprDay_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprDay_Sheet1.Protect = True
        Me.sprDay_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprDay_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.RowHeader.Columns.Get(0).Width = 59.0!
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.Font = New System.Drawing.Font("돋움", 11.0!)
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.Rows.Default.Height = 25.0!
        Me.sprDay_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDay_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDay_Sheet1.SheetCornerStyle.Locked = False
        Me.sprDay_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprDay_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDay_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDay_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Tab월간
        Me.Tab월간.Caption = "월간"
        Me.Tab월간.Controls.Add(Me.PanelControl3)
        Me.Tab월간.Name = "Tab월간"
        Me.Tab월간.Size = New System.Drawing.Size(1047, 779)
        'spnlTop
        Me.spnlTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.spnlTop.Appearance.Options.UseBackColor = True
        Me.spnlTop.Controls.Add(Me.ToolCalJinchal)
        Me.spnlTop.Controls.Add(Me.ToolStatuts)
        Me.spnlTop.Controls.Add(Me.ToolGumjin)
        Me.spnlTop.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.LeftToRight
        Me.spnlTop.Location = New System.Drawing.Point(439, 5)
        Me.spnlTop.LookAndFeel.SkinName = "WXI"
        Me.spnlTop.LookAndFeel.UseDefaultLookAndFeel = False
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(603, 30)
        Me.spnlTop.TabIndex = 132
        'ToolGumjin
        Me.ToolGumjin.AllEnabled = True
        Me.ToolGumjin.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolGumjin.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.ToolGumjin.Appearance.Options.UseBackColor = True
        Me.ToolGumjin.Appearance.Options.UseForeColor = True
        Me.ToolGumjin.CmbEnabled = True
        Me.ToolGumjin.CmbNumerValue = ""
        Me.ToolGumjin.CmbStopKey = True
        Me.ToolGumjin.CmbValue = ""
        Me.ToolGumjin.ComboBoxSize = New System.Drawing.Size(120, 26)
        Me.ToolGumjin.CustomSize = New System.Drawing.Size(78, 23)
        Me.ToolGumjin.LbText = "검진유형"
        Me.ToolGumjin.Location = New System.Drawing.Point(-12, -3)
        Me.ToolGumjin.LookAndFeel.SkinName = "WXI"
        Me.ToolGumjin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ToolGumjin.MaximumSize = New System.Drawing.Size(9999, 36)
        Me.ToolGumjin.Name = "ToolGumjin"
        Me.ToolGumjin.Size = New System.Drawing.Size(210, 36)
        Me.ToolGumjin.TabIndex = 132
        Me.ToolGumjin.TextEnabled = True
        Me.ToolGumjin.TextSize = New System.Drawing.Size(100, 28)
        Me.ToolGumjin.TextVaule = ""
        Me.ToolGumjin.TextVisible = False
        Me.ToolGumjin.UnderlineColor = System.Drawing.Color.Transparent
        'Reservation
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spnlTop)
        Me.Controls.Add(Me.TabTop)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "Reservation"
        Me.Size = New System.Drawing.Size(1430, 820)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.sprHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprHistory_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Time1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateYmd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbyuhung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx11.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.sprSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSchedule_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCalTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalTop.ResumeLayout(False)
        Me.pnlCalTop.PerformLayout()
        Me.cmsReservation.ResumeLayout(False)
        CType(Me.TabTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTop.ResumeLayout(False)
        Me.Tab일간.ResumeLayout(False)
        CType(Me.sprDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDay_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab월간.ResumeLayout(False)
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
