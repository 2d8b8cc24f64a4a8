<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppointmentCode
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
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppointmentCode))
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.PnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.sPnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSpread = New DevExpress.XtraEditors.PanelControl()
        Me.sprSpread = New FarPoint.Win.Spread.FpSpread()
        Me.sprSpread_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.lbTopText = New DevExpress.XtraEditors.LabelControl()
        Me.lb = New DevExpress.XtraEditors.LabelControl()
        Me.lbValue = New DevExpress.XtraEditors.LabelControl()
        Me.lbunit = New DevExpress.XtraEditors.LabelControl()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlBody.SuspendLayout()
        CType(Me.sPnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sPnlTop.SuspendLayout()
        CType(Me.pnlSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSpread.SuspendLayout()
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(824, 33)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'PnlBody
        '
        Me.PnlBody.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PnlBody.Appearance.Options.UseBackColor = True
        Me.PnlBody.Controls.Add(Me.sPnlTop)
        Me.PnlBody.Controls.Add(Me.pnlSpread)
        Me.PnlBody.Controls.Add(Me.PanelControl1)
        Me.PnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlBody.Location = New System.Drawing.Point(0, 33)
        Me.PnlBody.Name = "PnlBody"
        Me.PnlBody.Size = New System.Drawing.Size(824, 775)
        Me.PnlBody.TabIndex = 4
        '
        'sPnlTop
        '
        Me.sPnlTop.Controls.Add(Me.cmdExit)
        Me.sPnlTop.Controls.Add(Me.btnSelect)
        Me.sPnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.sPnlTop.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.sPnlTop.Location = New System.Drawing.Point(2, 2)
        Me.sPnlTop.Name = "sPnlTop"
        Me.sPnlTop.Size = New System.Drawing.Size(820, 40)
        Me.sPnlTop.TabIndex = 7
        '
        'cmdExit
        '
        Me.cmdExit.Appearance.Options.UseFont = True
        Me.cmdExit.ImageOptions.Image = CType(resources.GetObject("cmdExit.ImageOptions.Image"), System.Drawing.Image)
        Me.cmdExit.Location = New System.Drawing.Point(744, 5)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(1, 2, 5, 2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(71, 29)
        Me.cmdExit.TabIndex = 118
        Me.cmdExit.Text = "종료&X"
        '
        'btnSelect
        '
        Me.btnSelect.Appearance.Options.UseFont = True
        Me.btnSelect.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btnSelect.Location = New System.Drawing.Point(671, 5)
        Me.btnSelect.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(71, 29)
        Me.btnSelect.TabIndex = 119
        Me.btnSelect.Text = "선택"
        '
        'pnlSpread
        '
        Me.pnlSpread.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSpread.Controls.Add(Me.sprSpread)
        Me.pnlSpread.Location = New System.Drawing.Point(12, 49)
        Me.pnlSpread.Name = "pnlSpread"
        Me.pnlSpread.Size = New System.Drawing.Size(794, 382)
        Me.pnlSpread.TabIndex = 6
        '
        'sprSpread
        '
        Me.sprSpread.AccessibleDescription = "sprSpread, Sheet1, Row 0, Column 0"
        Me.sprSpread.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSpread.Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprSpread.Location = New System.Drawing.Point(2, 2)
        Me.sprSpread.Name = "sprSpread"
        Me.sprSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSpread_Sheet1})
        Me.sprSpread.Size = New System.Drawing.Size(790, 378)
        Me.sprSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Default
        Me.sprSpread.TabIndex = 0
        '
        'sprSpread_Sheet1
        '
        Me.sprSpread_Sheet1.Reset()
        Me.sprSpread_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSpread_Sheet1.ColumnCount = 6
        Me.sprSpread_Sheet1.RowCount = 10
        Me.sprSpread_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSpread_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprSpread_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "순번"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "C"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "목표질환"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "판정"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "명칭"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Height = 32.0!
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Default.Width = 72.0!
        Me.sprSpread_Sheet1.Columns.Get(0).Label = "C"
        Me.sprSpread_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprSpread_Sheet1.Columns.Get(0).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(1).Label = "순번"
        Me.sprSpread_Sheet1.Columns.Get(1).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(1).Tag = "순번"
        Me.sprSpread_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(1).Width = 52.0!
        CheckBoxCellType2.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.sprSpread_Sheet1.Columns.Get(2).CellType = CheckBoxCellType2
        Me.sprSpread_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(2).Tag = "Chk"
        Me.sprSpread_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).Width = 21.0!
        Me.sprSpread_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpread_Sheet1.Columns.Get(3).Label = "목표질환"
        Me.sprSpread_Sheet1.Columns.Get(3).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(3).Tag = "목표질환"
        Me.sprSpread_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(3).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(3).Width = 110.0!
        Me.sprSpread_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpread_Sheet1.Columns.Get(4).Label = "판정"
        Me.sprSpread_Sheet1.Columns.Get(4).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(4).Tag = "판정"
        Me.sprSpread_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(4).Visible = False
        Me.sprSpread_Sheet1.Columns.Get(4).Width = 110.0!
        Me.sprSpread_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprSpread_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpread_Sheet1.Columns.Get(5).Label = "명칭"
        Me.sprSpread_Sheet1.Columns.Get(5).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(5).Tag = "명칭"
        Me.sprSpread_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(5).Width = 695.0!
        Me.sprSpread_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprSpread_Sheet1.Protect = True
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.Rows.Default.Height = 26.0!
        Me.sprSpread_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.sprSpread_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprSpread_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        Me.sprSpread_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.txtEdit)
        Me.PanelControl1.Controls.Add(Me.StackPanel1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 454)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(793, 293)
        Me.PanelControl1.TabIndex = 5
        '
        'txtEdit
        '
        Me.txtEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEdit.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtEdit.Location = New System.Drawing.Point(2, 42)
        Me.txtEdit.Name = "txtEdit"
        Me.txtEdit.Size = New System.Drawing.Size(789, 249)
        Me.txtEdit.TabIndex = 4
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.lbTopText)
        Me.StackPanel1.Controls.Add(Me.lb)
        Me.StackPanel1.Controls.Add(Me.lbValue)
        Me.StackPanel1.Controls.Add(Me.lbunit)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StackPanel1.Location = New System.Drawing.Point(2, 2)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(789, 40)
        Me.StackPanel1.TabIndex = 5
        '
        'lbTopText
        '
        Me.lbTopText.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbTopText.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.lbTopText.Appearance.Options.UseFont = True
        Me.lbTopText.Appearance.Options.UseForeColor = True
        Me.lbTopText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTopText.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbTopText.Location = New System.Drawing.Point(3, 12)
        Me.lbTopText.Name = "lbTopText"
        Me.lbTopText.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lbTopText.Size = New System.Drawing.Size(605, 15)
        Me.lbTopText.TabIndex = 5
        Me.lbTopText.Text = "* 3개까지만 선택가능[단, 600Byte (한글 300자) 범위내]"
        '
        'lb
        '
        Me.lb.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.lb.Appearance.Options.UseFont = True
        Me.lb.Appearance.Options.UseForeColor = True
        Me.lb.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lb.Location = New System.Drawing.Point(614, 13)
        Me.lb.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.lb.Name = "lb"
        Me.lb.Size = New System.Drawing.Size(26, 13)
        Me.lb.TabIndex = 6
        Me.lb.Text = "현재"
        '
        'lbValue
        '
        Me.lbValue.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbValue.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.lbValue.Appearance.Options.UseFont = True
        Me.lbValue.Appearance.Options.UseForeColor = True
        Me.lbValue.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbValue.Location = New System.Drawing.Point(693, 13)
        Me.lbValue.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.lbValue.Name = "lbValue"
        Me.lbValue.Size = New System.Drawing.Size(0, 13)
        Me.lbValue.TabIndex = 7
        '
        'lbunit
        '
        Me.lbunit.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbunit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.lbunit.Appearance.Options.UseFont = True
        Me.lbunit.Appearance.Options.UseForeColor = True
        Me.lbunit.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbunit.Location = New System.Drawing.Point(706, 13)
        Me.lbunit.Name = "lbunit"
        Me.lbunit.Size = New System.Drawing.Size(27, 13)
        Me.lbunit.TabIndex = 8
        Me.lbunit.Text = "Byte"
        '
        'frmAppointmentCode
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 808)
        Me.Controls.Add(Me.PnlBody)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinMaskColor = System.Drawing.Color.Blue
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAppointmentCode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "약속코드"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(216, Byte), Integer))
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlBody.ResumeLayout(False)
        CType(Me.sPnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sPnlTop.ResumeLayout(False)
        CType(Me.pnlSpread, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSpread.ResumeLayout(False)
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents PnlBody As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sPnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents pnlSpread As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents lbTopText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbunit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSpread_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
