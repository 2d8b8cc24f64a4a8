<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToolThoraxGubun
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 디자인타임 도우미 클래스이므로 dispose를 재정의합니다.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ToolThoraxGubun))
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), False, False)
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), False, False)
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(12, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(11, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.Black), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), False, False)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.lbName = New DevExpress.XtraEditors.LabelControl()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.sprSpread = New FarPoint.Win.Spread.FpSpread()
        Me.sprSpread_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.Controls.Add(Me.lbName)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 3)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(248, 32)
        Me.pnlTop.TabIndex = 1
        '
        'lbName
        '
        Me.lbName.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbName.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lbName.Appearance.Options.UseFont = True
        Me.lbName.Appearance.Options.UseForeColor = True
        Me.lbName.Appearance.Options.UseTextOptions = True
        Me.lbName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbName.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbName.ImageOptions.Image = CType(resources.GetObject("lbName.ImageOptions.Image"), System.Drawing.Image)
        Me.lbName.Location = New System.Drawing.Point(2, 2)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(143, 28)
        Me.lbName.TabIndex = 3
        Me.lbName.Tag = ""
        Me.lbName.Text = "흉부방사선 증상"
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnExit.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btnExit.ImageOptions.SvgImage = My.Resources.Resources.delete2
        Me.btnExit.ImageOptions.SvgImageSize = New System.Drawing.Size(20, 20)
        Me.btnExit.Location = New System.Drawing.Point(216, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnExit.Size = New System.Drawing.Size(30, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.TabStop = False
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(248, 3)
        Me.lbTop.TabIndex = 157
        '
        'sprSpread
        '
        Me.sprSpread.AccessibleDescription = "sprSpread, Sheet1, Row 0, Column 0"
        Me.sprSpread.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSpread.Location = New System.Drawing.Point(0, 35)
        Me.sprSpread.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sprSpread.Name = "sprSpread"
        Me.sprSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSpread_Sheet1})
        Me.sprSpread.Size = New System.Drawing.Size(248, 267)
        Me.sprSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Default
        Me.sprSpread.TabIndex = 158
        Me.sprSpread.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprSpread_Sheet1
        '
        Me.sprSpread_Sheet1.Reset()
        Me.sprSpread_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSpread_Sheet1.ColumnCount = 3
        Me.sprSpread_Sheet1.RowCount = 10
        Me.sprSpread_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSpread_Sheet1.ActiveSkin = New FarPoint.Win.Spread.SheetSkin("CUSTOM1", System.Drawing.SystemColors.AppWorkspace, System.Drawing.Color.White, System.Drawing.Color.Black, System.Drawing.Color.Lavender, FarPoint.Win.Spread.GridLines.Horizontal, System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer)), System.Drawing.Color.Black, System.Drawing.Color.White, System.Drawing.Color.White, System.Drawing.Color.LemonChiffon, System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer)), System.Drawing.Color.Empty, False, False, False, True, True, True, False, True, "HeaderDefault", "HeaderDefault", "HeaderDefault", "DataAreaDefault", "HeaderDefault")
        Me.sprSpread_Sheet1.Cells.Get(0, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(0, 0).Tag = "01, 01. 정상, 01"
        Me.sprSpread_Sheet1.Cells.Get(0, 0).Value = "01. 정상"
        Me.sprSpread_Sheet1.Cells.Get(0, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(0, 1).Value = "비결핵성"
        Me.sprSpread_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(0, 2).Value = "순환기계"
        Me.sprSpread_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(1, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(1, 0).Tag = "02, 02. 사진불량, 02"
        Me.sprSpread_Sheet1.Cells.Get(1, 0).Value = "02. 사진불량"
        Me.sprSpread_Sheet1.Cells.Get(1, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(1, 1).Tag = ""
        Me.sprSpread_Sheet1.Cells.Get(1, 1).Value = " -"
        Me.sprSpread_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(1, 2).Tag = ""
        Me.sprSpread_Sheet1.Cells.Get(1, 2).Value = " -"
        Me.sprSpread_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(2, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(2, 0).Tag = "03, 03. 비활동성, 03"
        Me.sprSpread_Sheet1.Cells.Get(2, 0).Value = "03. 비활동성"
        Me.sprSpread_Sheet1.Cells.Get(2, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(2, 1).Tag = "83, 83. 비결핵성질환 비활동성, 83"
        Me.sprSpread_Sheet1.Cells.Get(2, 1).Value = 83
        Me.sprSpread_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(2, 2).Tag = "93, 93. 순환기계질환 비활동성, 93"
        Me.sprSpread_Sheet1.Cells.Get(2, 2).Value = "93"
        Me.sprSpread_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(3, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(3, 0).Tag = "07, 07. 폐결핵의증, 07"
        Me.sprSpread_Sheet1.Cells.Get(3, 0).Value = "07. 폐결핵의증"
        Me.sprSpread_Sheet1.Cells.Get(3, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(3, 1).Tag = "87, 87. 비결핵성질환 폐걸핵의증, 87"
        Me.sprSpread_Sheet1.Cells.Get(3, 1).Value = 87
        Me.sprSpread_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(3, 2).Tag = "97, 97. 순환기계질환 폐걸핵의증, 97"
        Me.sprSpread_Sheet1.Cells.Get(3, 2).Value = "97"
        Me.sprSpread_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(4, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(4, 0).Tag = "08, 08. 비결핵성질환, 08"
        Me.sprSpread_Sheet1.Cells.Get(4, 0).Value = "08. 비결핵성 질환"
        Me.sprSpread_Sheet1.Cells.Get(4, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(4, 1).Value = "-"
        Me.sprSpread_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(5, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(5, 0).Tag = "09, 09. 순환기계질환, 09"
        Me.sprSpread_Sheet1.Cells.Get(5, 0).Value = "09. 순환기계 질환"
        Me.sprSpread_Sheet1.Cells.Get(5, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(5, 1).Tag = "89, 89. 비결핵성질환 순환기계질환, 89"
        Me.sprSpread_Sheet1.Cells.Get(5, 1).Value = 89
        Me.sprSpread_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(6, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(6, 0).Tag = "10, 10. 진단미정, 10"
        Me.sprSpread_Sheet1.Cells.Get(6, 0).Value = "10. 진단미정"
        Me.sprSpread_Sheet1.Cells.Get(6, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(6, 1).Tag = "80, 80. 비결핵성질환 진단미정, 80"
        Me.sprSpread_Sheet1.Cells.Get(6, 1).Value = 80
        Me.sprSpread_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(6, 2).Tag = "90, 90. 순환기계질환 진단미정, 90"
        Me.sprSpread_Sheet1.Cells.Get(6, 2).Value = "90"
        Me.sprSpread_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(7, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(7, 0).Tag = "11, 11. 미촬영, 11"
        Me.sprSpread_Sheet1.Cells.Get(7, 0).Value = "11. 미촬영"
        Me.sprSpread_Sheet1.Cells.Get(7, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(7, 1).Value = "-"
        Me.sprSpread_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(7, 2).Value = "-"
        Me.sprSpread_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(8, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(8, 0).Tag = "12, 12. 유질환자, 12"
        Me.sprSpread_Sheet1.Cells.Get(8, 0).Value = "12. 유질환자"
        Me.sprSpread_Sheet1.Cells.Get(8, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(8, 1).Value = "-"
        Me.sprSpread_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(8, 2).Value = "-"
        Me.sprSpread_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(9, 0).Border = ComplexBorder2
        Me.sprSpread_Sheet1.Cells.Get(9, 0).Tag = "13, 13. 비활동성 폐결핵, 13"
        Me.sprSpread_Sheet1.Cells.Get(9, 0).Value = "13. 비활동성 폐결핵"
        Me.sprSpread_Sheet1.Cells.Get(9, 1).Border = ComplexBorder3
        Me.sprSpread_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSpread_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooter.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnFooterSheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "단일질환"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 2
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "복합질환"
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "순환기계"
        Me.sprSpread_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Black
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSpread_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.ColumnHeader.Rows.Get(0).Height = 32.0!
        Me.sprSpread_Sheet1.ColumnHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.Columns.Get(0).Border = ComplexBorder4
        Me.sprSpread_Sheet1.Columns.Get(0).CellType = TextCellType2
        Me.sprSpread_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("굴림", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpread_Sheet1.Columns.Get(0).Label = "단일질환"
        Me.sprSpread_Sheet1.Columns.Get(0).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(0).Tag = "단일질환"
        Me.sprSpread_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(0).Width = 125.0!
        Me.sprSpread_Sheet1.Columns.Get(1).CellType = GeneralCellType2
        Me.sprSpread_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("굴림", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(1).Label = "복합질환"
        Me.sprSpread_Sheet1.Columns.Get(1).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(1).Tag = "비결핵성"
        Me.sprSpread_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprSpread_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("굴림", 9.75!)
        Me.sprSpread_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpread_Sheet1.Columns.Get(2).Label = "순환기계"
        Me.sprSpread_Sheet1.Columns.Get(2).Locked = True
        Me.sprSpread_Sheet1.Columns.Get(2).Tag = "순환기계"
        Me.sprSpread_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprSpread_Sheet1.Columns.Get(2).Width = 59.0!
        Me.sprSpread_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Black
        Me.sprSpread_Sheet1.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprSpread_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.FilterBar.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.FilterBar.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.FilterBarHeaderHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprSpread_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.FilterBarHeaderVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.Protect = True
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSpread_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Black
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSpread_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.RowHeader.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.RowHeader.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.Rows.Get(0).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(1).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(2).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(3).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(4).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(5).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(6).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(7).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(8).Height = 23.0!
        Me.sprSpread_Sheet1.Rows.Get(9).Height = 23.0!
        Me.sprSpread_Sheet1.SelectionBackColor = System.Drawing.Color.White
        Me.sprSpread_Sheet1.SelectionForeColor = System.Drawing.Color.LemonChiffon
        Me.sprSpread_Sheet1.SheetCornerHorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.sprSpread_Sheet1.SheetCornerStyle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sprSpread_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Black
        Me.sprSpread_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSpread_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSpread_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpread_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprSpread_Sheet1.SheetCornerVerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Lowered, System.Drawing.Color.Lavender)
        Me.sprSpread_Sheet1.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprSpread_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'ToolThoraxGubun
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sprSpread)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "ToolThoraxGubun"
        Me.Size = New System.Drawing.Size(248, 302)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSpread_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSpread_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
