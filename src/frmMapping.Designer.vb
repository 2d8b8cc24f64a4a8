<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMapping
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
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlEdit = New DevExpress.XtraEditors.PanelControl()
        Me.lbCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.lbExam = New DevExpress.XtraEditors.LabelControl()
        Me.txtExam = New DevExpress.XtraEditors.TextEdit()
        Me.lbYCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtYCode = New DevExpress.XtraEditors.TextEdit()
        Me.lbSubCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubCode = New DevExpress.XtraEditors.TextEdit()
        Me.lbMyung = New DevExpress.XtraEditors.LabelControl()
        Me.txtMyung = New DevExpress.XtraEditors.TextEdit()
        Me.lbSubMyung = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubMyung = New DevExpress.XtraEditors.TextEdit()
        Me.sprMapping = New FarPoint.Win.Spread.FpSpread()
        Me.sprKgs = New FarPoint.Win.Spread.FpSpread()
        Me.sprMapping_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprKgs_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMyung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubMyung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprKgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMapping_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprKgs_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Controls.Add(Me.btnDelete)
        Me.pnlTop.Controls.Add(Me.btnSave)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1180, 40)
        Me.pnlTop.TabIndex = 0
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(878, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 30)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "저장"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(976, 5)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 30)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "삭제"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(1074, 5)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 30)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.txtSubMyung)
        Me.pnlEdit.Controls.Add(Me.lbSubMyung)
        Me.pnlEdit.Controls.Add(Me.txtMyung)
        Me.pnlEdit.Controls.Add(Me.lbMyung)
        Me.pnlEdit.Controls.Add(Me.txtSubCode)
        Me.pnlEdit.Controls.Add(Me.lbSubCode)
        Me.pnlEdit.Controls.Add(Me.txtYCode)
        Me.pnlEdit.Controls.Add(Me.lbYCode)
        Me.pnlEdit.Controls.Add(Me.txtExam)
        Me.pnlEdit.Controls.Add(Me.lbExam)
        Me.pnlEdit.Controls.Add(Me.txtCode)
        Me.pnlEdit.Controls.Add(Me.lbCode)
        Me.pnlEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlEdit.Location = New System.Drawing.Point(0, 40)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(1180, 40)
        Me.pnlEdit.TabIndex = 0
        '
        'lbCode
        '
        Me.lbCode.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbCode.Appearance.Options.UseFont = True
        Me.lbCode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbCode.Location = New System.Drawing.Point(8, 11)
        Me.lbCode.Name = "lbCode"
        Me.lbCode.Size = New System.Drawing.Size(62, 19)
        Me.lbCode.TabIndex = 0
        Me.lbCode.Text = "코드"
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(72, 8)
        Me.txtCode.Properties.ReadOnly = True
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(50, 24)
        Me.txtCode.TabIndex = 0
        '
        'lbExam
        '
        Me.lbExam.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbExam.Appearance.Options.UseFont = True
        Me.lbExam.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbExam.Location = New System.Drawing.Point(132, 11)
        Me.lbExam.Name = "lbExam"
        Me.lbExam.Size = New System.Drawing.Size(62, 19)
        Me.lbExam.TabIndex = 0
        Me.lbExam.Text = "검진항목"
        '
        'txtExam
        '
        Me.txtExam.Location = New System.Drawing.Point(196, 8)
        Me.txtExam.Properties.ReadOnly = True
        Me.txtExam.Name = "txtExam"
        Me.txtExam.Size = New System.Drawing.Size(150, 24)
        Me.txtExam.TabIndex = 0
        '
        'lbYCode
        '
        Me.lbYCode.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbYCode.Appearance.Options.UseFont = True
        Me.lbYCode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbYCode.Location = New System.Drawing.Point(356, 11)
        Me.lbYCode.Name = "lbYCode"
        Me.lbYCode.Size = New System.Drawing.Size(62, 19)
        Me.lbYCode.TabIndex = 0
        Me.lbYCode.Text = "검사코드"
        '
        'txtYCode
        '
        Me.txtYCode.Location = New System.Drawing.Point(420, 8)
        Me.txtYCode.Name = "txtYCode"
        Me.txtYCode.Size = New System.Drawing.Size(90, 24)
        Me.txtYCode.TabIndex = 0
        '
        'lbSubCode
        '
        Me.lbSubCode.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbSubCode.Appearance.Options.UseFont = True
        Me.lbSubCode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbSubCode.Location = New System.Drawing.Point(520, 11)
        Me.lbSubCode.Name = "lbSubCode"
        Me.lbSubCode.Size = New System.Drawing.Size(62, 19)
        Me.lbSubCode.TabIndex = 0
        Me.lbSubCode.Text = "세부코드"
        '
        'txtSubCode
        '
        Me.txtSubCode.Location = New System.Drawing.Point(584, 8)
        Me.txtSubCode.Name = "txtSubCode"
        Me.txtSubCode.Size = New System.Drawing.Size(70, 24)
        Me.txtSubCode.TabIndex = 0
        '
        'lbMyung
        '
        Me.lbMyung.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbMyung.Appearance.Options.UseFont = True
        Me.lbMyung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbMyung.Location = New System.Drawing.Point(664, 11)
        Me.lbMyung.Name = "lbMyung"
        Me.lbMyung.Size = New System.Drawing.Size(62, 19)
        Me.lbMyung.TabIndex = 0
        Me.lbMyung.Text = "검사명"
        '
        'txtMyung
        '
        Me.txtMyung.Location = New System.Drawing.Point(728, 8)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.Size = New System.Drawing.Size(170, 24)
        Me.txtMyung.TabIndex = 0
        '
        'lbSubMyung
        '
        Me.lbSubMyung.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbSubMyung.Appearance.Options.UseFont = True
        Me.lbSubMyung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbSubMyung.Location = New System.Drawing.Point(908, 11)
        Me.lbSubMyung.Name = "lbSubMyung"
        Me.lbSubMyung.Size = New System.Drawing.Size(62, 19)
        Me.lbSubMyung.TabIndex = 0
        Me.lbSubMyung.Text = "세부명"
        '
        'txtSubMyung
        '
        Me.txtSubMyung.Location = New System.Drawing.Point(972, 8)
        Me.txtSubMyung.Name = "txtSubMyung"
        Me.txtSubMyung.Size = New System.Drawing.Size(170, 24)
        Me.txtSubMyung.TabIndex = 0
        '
        'sprMapping
        '
        Me.sprMapping.Dock = System.Windows.Forms.DockStyle.Left
        Me.sprMapping.Location = New System.Drawing.Point(0, 80)
        Me.sprMapping.Name = "sprMapping"
        Me.sprMapping.Size = New System.Drawing.Size(700, 560)
        Me.sprMapping.TabIndex = 3
        Me.sprMapping.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprMapping_Sheet1})
        '
        'sprMapping_Sheet1
        '
        Me.sprMapping_Sheet1.Reset()
        Me.sprMapping_Sheet1.SheetName = "Sheet1"
        Me.sprMapping_Sheet1.ColumnCount = 7
        Me.sprMapping_Sheet1.RowCount = 0
        Me.sprMapping_Sheet1.RowHeader.ColumnCount = 0
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprMapping_Sheet1.Columns.Get(0).Label = "C"
        Me.sprMapping_Sheet1.Columns.Get(0).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprMapping_Sheet1.Columns.Get(0).Width = 20F
        Me.sprMapping_Sheet1.Columns.Get(0).Visible = False
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprMapping_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprMapping_Sheet1.Columns.Get(1).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprMapping_Sheet1.Columns.Get(1).Width = 50F
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "검진항목"
        Me.sprMapping_Sheet1.Columns.Get(2).Label = "검진항목"
        Me.sprMapping_Sheet1.Columns.Get(2).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(2).Tag = "검진항목"
        Me.sprMapping_Sheet1.Columns.Get(2).Width = 170F
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "검사코드"
        Me.sprMapping_Sheet1.Columns.Get(3).Label = "검사코드"
        Me.sprMapping_Sheet1.Columns.Get(3).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(3).Tag = "검사코드"
        Me.sprMapping_Sheet1.Columns.Get(3).Width = 80F
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "세부코드"
        Me.sprMapping_Sheet1.Columns.Get(4).Label = "세부코드"
        Me.sprMapping_Sheet1.Columns.Get(4).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(4).Tag = "세부코드"
        Me.sprMapping_Sheet1.Columns.Get(4).Width = 70F
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "검사명"
        Me.sprMapping_Sheet1.Columns.Get(5).Label = "검사명"
        Me.sprMapping_Sheet1.Columns.Get(5).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(5).Tag = "검사명"
        Me.sprMapping_Sheet1.Columns.Get(5).Width = 160F
        Me.sprMapping_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "세부명"
        Me.sprMapping_Sheet1.Columns.Get(6).Label = "세부명"
        Me.sprMapping_Sheet1.Columns.Get(6).Locked = True
        Me.sprMapping_Sheet1.Columns.Get(6).Tag = "세부명"
        Me.sprMapping_Sheet1.Columns.Get(6).Width = 160F
        '
        'sprKgs
        '
        Me.sprKgs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprKgs.Location = New System.Drawing.Point(700, 80)
        Me.sprKgs.Name = "sprKgs"
        Me.sprKgs.Size = New System.Drawing.Size(480, 560)
        Me.sprKgs.TabIndex = 4
        Me.sprKgs.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprKgs_Sheet1})
        '
        'sprKgs_Sheet1
        '
        Me.sprKgs_Sheet1.Reset()
        Me.sprKgs_Sheet1.SheetName = "Sheet1"
        Me.sprKgs_Sheet1.ColumnCount = 5
        Me.sprKgs_Sheet1.RowCount = 0
        Me.sprKgs_Sheet1.RowHeader.ColumnCount = 0
        Me.sprKgs_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprKgs_Sheet1.Columns.Get(0).Label = "C"
        Me.sprKgs_Sheet1.Columns.Get(0).Locked = True
        Me.sprKgs_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprKgs_Sheet1.Columns.Get(0).Width = 20F
        Me.sprKgs_Sheet1.Columns.Get(0).Visible = False
        Me.sprKgs_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "검사코드"
        Me.sprKgs_Sheet1.Columns.Get(1).Label = "검사코드"
        Me.sprKgs_Sheet1.Columns.Get(1).Locked = True
        Me.sprKgs_Sheet1.Columns.Get(1).Tag = "검사코드"
        Me.sprKgs_Sheet1.Columns.Get(1).Width = 80F
        Me.sprKgs_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "세부코드"
        Me.sprKgs_Sheet1.Columns.Get(2).Label = "세부코드"
        Me.sprKgs_Sheet1.Columns.Get(2).Locked = True
        Me.sprKgs_Sheet1.Columns.Get(2).Tag = "세부코드"
        Me.sprKgs_Sheet1.Columns.Get(2).Width = 70F
        Me.sprKgs_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "검사명"
        Me.sprKgs_Sheet1.Columns.Get(3).Label = "검사명"
        Me.sprKgs_Sheet1.Columns.Get(3).Locked = True
        Me.sprKgs_Sheet1.Columns.Get(3).Tag = "검사명"
        Me.sprKgs_Sheet1.Columns.Get(3).Width = 150F
        Me.sprKgs_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "세부명"
        Me.sprKgs_Sheet1.Columns.Get(4).Label = "세부명"
        Me.sprKgs_Sheet1.Columns.Get(4).Locked = True
        Me.sprKgs_Sheet1.Columns.Get(4).Tag = "세부명"
        Me.sprKgs_Sheet1.Columns.Get(4).Width = 150F
        '
        'frmMapping
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "검사항목 맵핑"
        Me.Controls.Add(Me.sprKgs)
        Me.Controls.Add(Me.sprMapping)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "frmMapping"
        Me.ClientSize = New System.Drawing.Size(1180, 640)
        CType(Me.sprKgs_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMapping_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprKgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubMyung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMyung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlEdit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbExam As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExam As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbYCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbSubCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbMyung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMyung As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbSubMyung As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubMyung As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sprMapping As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprKgs As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprMapping_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprKgs_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
