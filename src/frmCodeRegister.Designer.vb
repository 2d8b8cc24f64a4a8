<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodeRegister
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    '코드  편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmCodeRegister))
        FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        tPnlBody = New DevExpress.Utils.Layout.TablePanel()
        pnalReister = New DevExpress.XtraEditors.PanelControl()
        StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        pnl1 = New DevExpress.XtraEditors.PanelControl()
        cmbGumJinGubun = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        lbGumJinGubun = New DevExpress.XtraEditors.LabelControl()
        pnl2 = New DevExpress.XtraEditors.PanelControl()
        txtCode = New DevExpress.XtraEditors.TextEdit()
        lbCode = New DevExpress.XtraEditors.LabelControl()
        cmbSubGubun = New DevExpressLib.ComboBoxEditL.ComboBoxEditL()
        lbSubGubun = New DevExpress.XtraEditors.LabelControl()
        pnl3 = New DevExpress.XtraEditors.PanelControl()
        lbPanJeung = New DevExpress.XtraEditors.LabelControl()
        txtPanJeung = New DevExpress.XtraEditors.TextEdit()
        lbTarget = New DevExpress.XtraEditors.LabelControl()
        txtTarget = New DevExpress.XtraEditors.TextEdit()
        pnl4 = New DevExpress.XtraEditors.PanelControl()
        lbMyung = New DevExpress.XtraEditors.LabelControl()
        txtMyung = New DevExpress.XtraEditors.MemoEdit()
        pnlSpread = New DevExpress.XtraEditors.PanelControl()
        sprSpread = New FarPoint.Win.Spread.FpSpread()
        sprSpread_Sheet1 = New FarPoint.Win.Spread.SheetView()
        spnlTop = New DevExpress.Utils.Layout.StackPanel()
        cmdExit = New DevExpress.XtraEditors.SimpleButton()
        cmdCancel = New DevExpress.XtraEditors.SimpleButton()
        btnDelete = New DevExpress.XtraEditors.SimpleButton()
        cmdSave = New DevExpress.XtraEditors.SimpleButton()
        CType(FluentDesignFormControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(tPnlBody, ComponentModel.ISupportInitialize).BeginInit()
        tPnlBody.SuspendLayout()
        CType(pnalReister, ComponentModel.ISupportInitialize).BeginInit()
        pnalReister.SuspendLayout()
        CType(StackPanel1, ComponentModel.ISupportInitialize).BeginInit()
        StackPanel1.SuspendLayout()
        CType(pnl1, ComponentModel.ISupportInitialize).BeginInit()
        pnl1.SuspendLayout()
        CType(cmbGumJinGubun.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnl2, ComponentModel.ISupportInitialize).BeginInit()
        pnl2.SuspendLayout()
        CType(txtCode.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(cmbSubGubun.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnl3, ComponentModel.ISupportInitialize).BeginInit()
        pnl3.SuspendLayout()
        CType(txtPanJeung.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(txtTarget.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnl4, ComponentModel.ISupportInitialize).BeginInit()
        pnl4.SuspendLayout()
        CType(txtMyung.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(pnlSpread, ComponentModel.ISupportInitialize).BeginInit()
        pnlSpread.SuspendLayout()
        CType(sprSpread, ComponentModel.ISupportInitialize).BeginInit()
        CType(sprSpread_Sheet1, ComponentModel.ISupportInitialize).BeginInit()
        CType(spnlTop, ComponentModel.ISupportInitialize).BeginInit()
        spnlTop.SuspendLayout()
        SuspendLayout()
        ' 
        ' FluentDesignFormControl1
        ' 
        FluentDesignFormControl1.FluentDesignForm = Me
        FluentDesignFormControl1.Location = New Point(0, 0)
        FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        FluentDesignFormControl1.Size = New Size(1010, 33)
        FluentDesignFormControl1.TabIndex = 2
        FluentDesignFormControl1.TabStop = False
        ' 
        ' tPnlBody
        ' 
        tPnlBody.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 37.06F), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 384.94F)})
        tPnlBody.Controls.Add(pnalReister)
        tPnlBody.Controls.Add(pnlSpread)
        tPnlBody.Dock = DockStyle.Fill
        tPnlBody.Location = New Point(0, 71)
        tPnlBody.Name = "tPnlBody"
        tPnlBody.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26F)})
        tPnlBody.Size = New Size(1010, 542)
        tPnlBody.TabIndex = 0
        ' 
        ' pnalReister
        ' 
        pnalReister.Appearance.BackColor = Color.Transparent
        pnalReister.Appearance.Options.UseBackColor = True
        tPnlBody.SetColumn(pnalReister, 1)
        pnalReister.Controls.Add(StackPanel1)
        pnalReister.Location = New Point(628, 3)
        pnalReister.Name = "pnalReister"
        tPnlBody.SetRow(pnalReister, 0)
        pnalReister.Size = New Size(379, 536)
        pnalReister.TabIndex = 3
        ' 
        ' StackPanel1
        ' 
        StackPanel1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        StackPanel1.Controls.Add(pnl1)
        StackPanel1.Controls.Add(pnl2)
        StackPanel1.Controls.Add(pnl3)
        StackPanel1.Controls.Add(pnl4)
        StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.TopDown
        StackPanel1.Location = New Point(1, 2)
        StackPanel1.Name = "StackPanel1"
        StackPanel1.Size = New Size(376, 532)
        StackPanel1.TabIndex = 4
        ' 
        ' pnl1
        ' 
        pnl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnl1.Controls.Add(cmbGumJinGubun)
        pnl1.Controls.Add(lbGumJinGubun)
        pnl1.Location = New Point(3, 3)
        pnl1.Name = "pnl1"
        pnl1.Size = New Size(369, 42)
        pnl1.TabIndex = 5
        ' 
        ' cmbGumJinGubun
        ' 
        cmbGumJinGubun.FocusBorderColor = Color.Blue
        cmbGumJinGubun.IsStopKey = False
        cmbGumJinGubun.Location = New Point(115, 10)
        cmbGumJinGubun.Name = "cmbGumJinGubun"
        cmbGumJinGubun.NoTextBackground = Color.FromArgb(CByte(255), CByte(192), CByte(203))
        cmbGumJinGubun.NoTextBorderWidth = 3
        cmbGumJinGubun.Properties.AutoComplete = False
        cmbGumJinGubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbGumJinGubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cmbGumJinGubun.Size = New Size(236, 26)
        cmbGumJinGubun.TabIndex = 1
        ' 
        ' lbGumJinGubun
        ' 
        lbGumJinGubun.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbGumJinGubun.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbGumJinGubun.Appearance.Options.UseFont = True
        lbGumJinGubun.Appearance.Options.UseForeColor = True
        lbGumJinGubun.Appearance.Options.UseTextOptions = True
        lbGumJinGubun.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbGumJinGubun.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbGumJinGubun.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbGumJinGubun.ImageOptions.Image = CType(resources.GetObject("lbGumJinGubun.ImageOptions.Image"), Image)
        lbGumJinGubun.Location = New Point(5, 13)
        lbGumJinGubun.Name = "lbGumJinGubun"
        lbGumJinGubun.Size = New Size(93, 19)
        lbGumJinGubun.TabIndex = 8
        lbGumJinGubun.Tag = ""
        lbGumJinGubun.Text = "검진구분"
        ' 
        ' pnl2
        ' 
        pnl2.Appearance.BackColor = Color.Transparent
        pnl2.Appearance.Options.UseBackColor = True
        pnl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnl2.Controls.Add(txtCode)
        pnl2.Controls.Add(lbCode)
        pnl2.Controls.Add(cmbSubGubun)
        pnl2.Controls.Add(lbSubGubun)
        pnl2.Location = New Point(3, 51)
        pnl2.Name = "pnl2"
        pnl2.Size = New Size(369, 83)
        pnl2.TabIndex = 6
        ' 
        ' txtCode
        ' 
        txtCode.ImeMode = ImeMode.Hangul
        txtCode.Location = New Point(115, 47)
        txtCode.Name = "txtCode"
        txtCode.Properties.Appearance.Font = New Font("굴림", 9.75F)
        txtCode.Properties.Appearance.Options.UseFont = True
        txtCode.Properties.UseMaskAsDisplayFormat = True
        txtCode.Size = New Size(236, 28)
        txtCode.TabIndex = 3
        ' 
        ' lbCode
        ' 
        lbCode.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbCode.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbCode.Appearance.Options.UseFont = True
        lbCode.Appearance.Options.UseForeColor = True
        lbCode.Appearance.Options.UseTextOptions = True
        lbCode.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbCode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbCode.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbCode.ImageOptions.Image = CType(resources.GetObject("lbCode.ImageOptions.Image"), Image)
        lbCode.Location = New Point(5, 51)
        lbCode.Name = "lbCode"
        lbCode.Size = New Size(93, 19)
        lbCode.TabIndex = 17
        lbCode.Tag = ""
        lbCode.Text = "코드"
        ' 
        ' cmbSubGubun
        ' 
        cmbSubGubun.FocusBorderColor = Color.Blue
        cmbSubGubun.IsStopKey = False
        cmbSubGubun.Location = New Point(115, 8)
        cmbSubGubun.Name = "cmbSubGubun"
        cmbSubGubun.NoTextBackground = Color.FromArgb(CByte(255), CByte(192), CByte(203))
        cmbSubGubun.NoTextBorderWidth = 3
        cmbSubGubun.Properties.AutoComplete = False
        cmbSubGubun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbSubGubun.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cmbSubGubun.Size = New Size(236, 26)
        cmbSubGubun.TabIndex = 2
        ' 
        ' lbSubGubun
        ' 
        lbSubGubun.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbSubGubun.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbSubGubun.Appearance.Options.UseFont = True
        lbSubGubun.Appearance.Options.UseForeColor = True
        lbSubGubun.Appearance.Options.UseTextOptions = True
        lbSubGubun.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbSubGubun.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbSubGubun.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbSubGubun.ImageOptions.Image = CType(resources.GetObject("lbSubGubun.ImageOptions.Image"), Image)
        lbSubGubun.Location = New Point(5, 11)
        lbSubGubun.Name = "lbSubGubun"
        lbSubGubun.Size = New Size(93, 19)
        lbSubGubun.TabIndex = 11
        lbSubGubun.Tag = ""
        lbSubGubun.Text = "구분"
        ' 
        ' pnl3
        ' 
        pnl3.Appearance.BackColor = Color.Transparent
        pnl3.Appearance.Options.UseBackColor = True
        pnl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnl3.Controls.Add(lbPanJeung)
        pnl3.Controls.Add(txtPanJeung)
        pnl3.Controls.Add(lbTarget)
        pnl3.Controls.Add(txtTarget)
        pnl3.Location = New Point(3, 140)
        pnl3.Name = "pnl3"
        pnl3.Size = New Size(369, 89)
        pnl3.TabIndex = 7
        ' 
        ' lbPanJeung
        ' 
        lbPanJeung.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbPanJeung.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbPanJeung.Appearance.Options.UseFont = True
        lbPanJeung.Appearance.Options.UseForeColor = True
        lbPanJeung.Appearance.Options.UseTextOptions = True
        lbPanJeung.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbPanJeung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbPanJeung.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbPanJeung.ImageOptions.Image = CType(resources.GetObject("lbPanJeung.ImageOptions.Image"), Image)
        lbPanJeung.Location = New Point(6, 54)
        lbPanJeung.Name = "lbPanJeung"
        lbPanJeung.Size = New Size(93, 19)
        lbPanJeung.TabIndex = 17
        lbPanJeung.Tag = ""
        lbPanJeung.Text = "판정"
        ' 
        ' txtPanJeung
        ' 
        txtPanJeung.ImeMode = ImeMode.Hangul
        txtPanJeung.Location = New Point(115, 50)
        txtPanJeung.Name = "txtPanJeung"
        txtPanJeung.Properties.Appearance.Font = New Font("굴림", 9.75F)
        txtPanJeung.Properties.Appearance.Options.UseFont = True
        txtPanJeung.Size = New Size(236, 28)
        txtPanJeung.TabIndex = 5
        ' 
        ' lbTarget
        ' 
        lbTarget.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbTarget.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbTarget.Appearance.Options.UseFont = True
        lbTarget.Appearance.Options.UseForeColor = True
        lbTarget.Appearance.Options.UseTextOptions = True
        lbTarget.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbTarget.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbTarget.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbTarget.ImageOptions.Image = CType(resources.GetObject("lbTarget.ImageOptions.Image"), Image)
        lbTarget.Location = New Point(6, 12)
        lbTarget.Name = "lbTarget"
        lbTarget.Size = New Size(93, 19)
        lbTarget.TabIndex = 15
        lbTarget.Tag = ""
        lbTarget.Text = "목표질환"
        ' 
        ' txtTarget
        ' 
        txtTarget.ImeMode = ImeMode.Hangul
        txtTarget.Location = New Point(115, 8)
        txtTarget.Name = "txtTarget"
        txtTarget.Properties.Appearance.Font = New Font("굴림", 9.75F)
        txtTarget.Properties.Appearance.Options.UseFont = True
        txtTarget.Size = New Size(236, 28)
        txtTarget.TabIndex = 4
        ' 
        ' pnl4
        ' 
        pnl4.Appearance.BackColor = Color.Transparent
        pnl4.Appearance.Options.UseBackColor = True
        pnl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnl4.Controls.Add(lbMyung)
        pnl4.Controls.Add(txtMyung)
        pnl4.Location = New Point(3, 235)
        pnl4.Name = "pnl4"
        pnl4.Size = New Size(369, 256)
        pnl4.TabIndex = 8
        ' 
        ' lbMyung
        ' 
        lbMyung.Appearance.Font = New Font("굴림", 9.75F, FontStyle.Bold)
        lbMyung.Appearance.ForeColor = Color.FromArgb(CByte(27), CByte(27), CByte(27))
        lbMyung.Appearance.Options.UseFont = True
        lbMyung.Appearance.Options.UseForeColor = True
        lbMyung.Appearance.Options.UseTextOptions = True
        lbMyung.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        lbMyung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbMyung.ImageOptions.Alignment = ContentAlignment.MiddleLeft
        lbMyung.ImageOptions.Image = CType(resources.GetObject("lbMyung.ImageOptions.Image"), Image)
        lbMyung.Location = New Point(7, 10)
        lbMyung.Name = "lbMyung"
        lbMyung.Size = New Size(93, 19)
        lbMyung.TabIndex = 13
        lbMyung.Tag = ""
        lbMyung.Text = "명 칭"
        ' 
        ' txtMyung
        ' 
        txtMyung.ImeMode = ImeMode.Hangul
        txtMyung.Location = New Point(115, 6)
        txtMyung.Name = "txtMyung"
        txtMyung.Size = New Size(236, 224)
        txtMyung.TabIndex = 6
        ' 
        ' pnlSpread
        ' 
        pnlSpread.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        pnlSpread.Appearance.BackColor = Color.Transparent
        pnlSpread.Appearance.Options.UseBackColor = True
        tPnlBody.SetColumn(pnlSpread, 0)
        pnlSpread.Controls.Add(sprSpread)
        pnlSpread.Location = New Point(3, 3)
        pnlSpread.Name = "pnlSpread"
        tPnlBody.SetRow(pnlSpread, 0)
        pnlSpread.Size = New Size(619, 536)
        pnlSpread.TabIndex = 2
        ' 
        ' sprSpread
        ' 
        sprSpread.AccessibleDescription = "sprSpread, Sheet1, Row 0, Column 0"
        sprSpread.Dock = DockStyle.Fill
        sprSpread.Font = New Font("맑은 고딕", 11F)
        sprSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprSpread.Location = New Point(2, 2)
        sprSpread.Name = "sprSpread"
        sprSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {sprSpread_Sheet1})
        sprSpread.Size = New Size(615, 532)
        sprSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Default
        sprSpread.TabIndex = 1
        ' 
        ' sprSpread_Sheet1
        ' 
        sprSpread_Sheet1.Reset()
        sprSpread_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        sprSpread_Sheet1.ColumnCount = 5
        sprSpread_Sheet1.RowCount = 10
        sprSpread_Sheet1.RowHeader.ColumnCount = 0
        sprSpread_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        sprSpread_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnFooter.Columns.Default.Width = 72F
        sprSpread_Sheet1.ColumnFooter.DefaultStyle.BackColor = Color.Empty
        sprSpread_Sheet1.ColumnFooter.DefaultStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        sprSpread_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        sprSpread_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnFooter.Rows.Get(0).Font = New Font("맑은 고딕", 11F)
        sprSpread_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSpread_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        sprSpread_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.ColumnFooterSheetCornerStyle.BackColor = Color.Empty
        sprSpread_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterDefaultEnhanced"
        sprSpread_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New Font("맑은 고딕", 11F)
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "목표질환"
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "판정"
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New Font("맑은 고딕", 11F)
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = False
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "명칭"
        sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnHeader.DefaultStyle.BackColor = Color.Empty
        sprSpread_Sheet1.ColumnHeader.DefaultStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        sprSpread_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        sprSpread_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Font = New Font("맑은 고딕", 11F)
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Height = 32F
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        sprSpread_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Default.Width = 72F
        sprSpread_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprSpread_Sheet1.Columns.Get(0).Label = "C"
        sprSpread_Sheet1.Columns.Get(0).Tag = "C"
        sprSpread_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Get(0).Visible = False
        sprSpread_Sheet1.Columns.Get(1).Font = New Font("맑은 고딕", 9.75F)
        sprSpread_Sheet1.Columns.Get(1).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprSpread_Sheet1.Columns.Get(1).Label = "코드"
        sprSpread_Sheet1.Columns.Get(1).Locked = True
        sprSpread_Sheet1.Columns.Get(1).Tag = "코드"
        sprSpread_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Get(1).Width = 52F
        sprSpread_Sheet1.Columns.Get(2).Font = New Font("맑은 고딕", 9.75F)
        sprSpread_Sheet1.Columns.Get(2).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSpread_Sheet1.Columns.Get(2).Label = "목표질환"
        sprSpread_Sheet1.Columns.Get(2).Locked = True
        sprSpread_Sheet1.Columns.Get(2).Tag = "목표질환"
        sprSpread_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Get(2).Visible = False
        sprSpread_Sheet1.Columns.Get(2).Width = 110F
        sprSpread_Sheet1.Columns.Get(3).Font = New Font("맑은 고딕", 9.75F)
        sprSpread_Sheet1.Columns.Get(3).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSpread_Sheet1.Columns.Get(3).Label = "판정"
        sprSpread_Sheet1.Columns.Get(3).Locked = True
        sprSpread_Sheet1.Columns.Get(3).Tag = "판정"
        sprSpread_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Get(3).Visible = False
        sprSpread_Sheet1.Columns.Get(3).Width = 110F
        sprSpread_Sheet1.Columns.Get(4).Font = New Font("맑은 고딕", 9.75F)
        sprSpread_Sheet1.Columns.Get(4).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprSpread_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSpread_Sheet1.Columns.Get(4).Label = "명칭"
        sprSpread_Sheet1.Columns.Get(4).Locked = True
        sprSpread_Sheet1.Columns.Get(4).Tag = "명칭"
        sprSpread_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.Columns.Get(4).Width = 540F
        sprSpread_Sheet1.DefaultStyle.BackColor = Color.Empty
        sprSpread_Sheet1.DefaultStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.DefaultStyle.Locked = False
        sprSpread_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        sprSpread_Sheet1.FilterBar.DefaultStyle.BackColor = Color.Empty
        sprSpread_Sheet1.FilterBar.DefaultStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.FilterBar.DefaultStyle.Locked = False
        sprSpread_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        sprSpread_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.FilterBarHeaderStyle.BackColor = Color.Empty
        sprSpread_Sheet1.FilterBarHeaderStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.FilterBarHeaderStyle.Locked = False
        sprSpread_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        sprSpread_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        sprSpread_Sheet1.Protect = True
        sprSpread_Sheet1.RowHeader.Columns.Default.Resizable = False
        sprSpread_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.RowHeader.DefaultStyle.BackColor = Color.Empty
        sprSpread_Sheet1.RowHeader.DefaultStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.RowHeader.DefaultStyle.Locked = False
        sprSpread_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        sprSpread_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        sprSpread_Sheet1.Rows.Default.Height = 26F
        sprSpread_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        sprSpread_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        sprSpread_Sheet1.SheetCornerStyle.BackColor = Color.Empty
        sprSpread_Sheet1.SheetCornerStyle.ForeColor = Color.Empty
        sprSpread_Sheet1.SheetCornerStyle.Locked = False
        sprSpread_Sheet1.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        sprSpread_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSpread_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        ' R1C1 Reference Styles do not support square-brace escaping
        sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        ' 
        ' spnlTop
        ' 
        spnlTop.Controls.Add(cmdExit)
        spnlTop.Controls.Add(cmdCancel)
        spnlTop.Controls.Add(btnDelete)
        spnlTop.Controls.Add(cmdSave)
        spnlTop.Dock = DockStyle.Top
        spnlTop.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        spnlTop.Location = New Point(0, 33)
        spnlTop.Name = "spnlTop"
        spnlTop.Size = New Size(1010, 38)
        spnlTop.TabIndex = 1
        ' 
        ' cmdExit
        ' 
        cmdExit.Appearance.Options.UseFont = True
        cmdExit.ImageOptions.Image = CType(resources.GetObject("cmdExit.ImageOptions.Image"), Image)
        cmdExit.Location = New Point(934, 6)
        cmdExit.Margin = New Padding(1, 2, 5, 2)
        cmdExit.Name = "cmdExit"
        cmdExit.Size = New Size(71, 25)
        cmdExit.TabIndex = 4
        cmdExit.Text = "종료&X"
        ' 
        ' cmdCancel
        ' 
        cmdCancel.Appearance.Options.UseFont = True
        cmdCancel.ImageOptions.Image = CType(resources.GetObject("cmdCancel.ImageOptions.Image"), Image)
        cmdCancel.Location = New Point(861, 6)
        cmdCancel.Margin = New Padding(1, 2, 1, 2)
        cmdCancel.Name = "cmdCancel"
        cmdCancel.Size = New Size(71, 25)
        cmdCancel.TabIndex = 3
        cmdCancel.Text = "취소&C"
        ' 
        ' btnDelete
        ' 
        btnDelete.Appearance.Options.UseFont = True
        btnDelete.ImageOptions.Image = My.Resources.Resources.trash_16x16
        btnDelete.Location = New Point(788, 6)
        btnDelete.Margin = New Padding(1, 2, 1, 2)
        btnDelete.Name = "btnDelete"
        btnDelete.Size = New Size(71, 25)
        btnDelete.TabIndex = 2
        btnDelete.Text = "삭제&D"
        ' 
        ' cmdSave
        ' 
        cmdSave.Appearance.Options.UseFont = True
        cmdSave.ImageOptions.Image = CType(resources.GetObject("cmdSave.ImageOptions.Image"), Image)
        cmdSave.Location = New Point(715, 6)
        cmdSave.Margin = New Padding(1, 2, 1, 2)
        cmdSave.Name = "cmdSave"
        cmdSave.Size = New Size(71, 25)
        cmdSave.TabIndex = 1
        cmdSave.Text = "저장&S"
        ' 
        ' frmCodeRegister
        ' 
        Appearance.BackColor = Color.White
        Appearance.Options.UseBackColor = True
        AutoScaleDimensions = New SizeF(7F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1010, 613)
        Controls.Add(tPnlBody)
        Controls.Add(spnlTop)
        Controls.Add(FluentDesignFormControl1)
        FluentDesignFormControl = FluentDesignFormControl1
        IconOptions.Image = My.Resources.Resources._48x48
        LookAndFeel.SkinMaskColor = Color.Blue
        LookAndFeel.SkinName = "WXI"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmCodeRegister"
        StartPosition = FormStartPosition.CenterScreen
        Text = "코드등록"
        CType(FluentDesignFormControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(tPnlBody, ComponentModel.ISupportInitialize).EndInit()
        tPnlBody.ResumeLayout(False)
        CType(pnalReister, ComponentModel.ISupportInitialize).EndInit()
        pnalReister.ResumeLayout(False)
        CType(StackPanel1, ComponentModel.ISupportInitialize).EndInit()
        StackPanel1.ResumeLayout(False)
        CType(pnl1, ComponentModel.ISupportInitialize).EndInit()
        pnl1.ResumeLayout(False)
        CType(cmbGumJinGubun.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(pnl2, ComponentModel.ISupportInitialize).EndInit()
        pnl2.ResumeLayout(False)
        CType(txtCode.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(cmbSubGubun.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(pnl3, ComponentModel.ISupportInitialize).EndInit()
        pnl3.ResumeLayout(False)
        CType(txtPanJeung.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(txtTarget.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(pnl4, ComponentModel.ISupportInitialize).EndInit()
        pnl4.ResumeLayout(False)
        CType(txtMyung.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(pnlSpread, ComponentModel.ISupportInitialize).EndInit()
        pnlSpread.ResumeLayout(False)
        CType(sprSpread, ComponentModel.ISupportInitialize).EndInit()
        CType(sprSpread_Sheet1, ComponentModel.ISupportInitialize).EndInit()
        CType(spnlTop, ComponentModel.ISupportInitialize).EndInit()
        spnlTop.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents tPnlBody As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnalReister As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlSpread As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sprSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSpread_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lbTarget As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMyung As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lbMyung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTarget As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbSubGubun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbGumJinGubun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbGumJinGubun As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents pnl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbSubGubun As DevExpressLib.ComboBoxEditL.ComboBoxEditL
    Friend WithEvents pnl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbPanJeung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPanJeung As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbCode As DevExpress.XtraEditors.LabelControl
End Class
