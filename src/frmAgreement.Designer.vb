Partial Public Class frmAgreement
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgreement))
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.pnlBody = New DevExpress.XtraEditors.PanelControl()
        Me.grpPick = New DevExpress.XtraEditors.GroupControl()
        Me.PicDName = New DevExpress.XtraEditors.PictureEdit()
        Me.PicName = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnNameSign = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRelationship = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.grp = New DevExpress.XtraEditors.GroupControl()
        Me.btnDSign = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDName = New DevExpress.XtraEditors.TextEdit()
        Me.lb1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkcancer = New DevExpress.XtraEditors.CheckEdit()
        Me.chkInfant = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGen = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAll = New DevExpress.XtraEditors.CheckEdit()
        Me.grp3 = New DevExpress.XtraEditors.GroupControl()
        Me.chk6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk5 = New DevExpress.XtraEditors.CheckEdit()
        Me.grp2 = New DevExpress.XtraEditors.GroupControl()
        Me.chk4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk3 = New DevExpress.XtraEditors.CheckEdit()
        Me.grp1 = New DevExpress.XtraEditors.GroupControl()
        Me.chk2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk1 = New DevExpress.XtraEditors.CheckEdit()
        Me.spr18 = New FarPoint.Win.Spread.FpSpread()
        Me.spr18_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSign = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.grpPick, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPick.SuspendLayout()
        CType(Me.PicDName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtRelationship.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp.SuspendLayout()
        CType(Me.txtDName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkcancer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInfant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp3.SuspendLayout()
        CType(Me.chk6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp2.SuspendLayout()
        CType(Me.chk4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp1.SuspendLayout()
        CType(Me.chk2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr18_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.pnlBody)
        Me.FluentDesignFormContainer1.Controls.Add(Me.spr18)
        Me.FluentDesignFormContainer1.Controls.Add(Me.StackPanel1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 31)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1244, 860)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grpPick)
        Me.pnlBody.Controls.Add(Me.GroupControl2)
        Me.pnlBody.Controls.Add(Me.grp)
        Me.pnlBody.Controls.Add(Me.GroupControl1)
        Me.pnlBody.Controls.Add(Me.chkAll)
        Me.pnlBody.Controls.Add(Me.grp3)
        Me.pnlBody.Controls.Add(Me.grp2)
        Me.pnlBody.Controls.Add(Me.grp1)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(999, 41)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(245, 819)
        Me.pnlBody.TabIndex = 0
        '
        'grpPick
        '
        Me.grpPick.Controls.Add(Me.PicDName)
        Me.grpPick.Controls.Add(Me.PicName)
        Me.grpPick.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grpPick.Location = New System.Drawing.Point(9, 172)
        Me.grpPick.Name = "grpPick"
        Me.grpPick.Size = New System.Drawing.Size(228, 137)
        Me.grpPick.TabIndex = 22
        Me.grpPick.Text = "수검자 사인        /  법정 대리인사인"
        '
        'PicDName
        '
        Me.PicDName.Location = New System.Drawing.Point(116, 26)
        Me.PicDName.Name = "PicDName"
        Me.PicDName.Properties.NullText = " "
        Me.PicDName.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PicDName.Size = New System.Drawing.Size(105, 101)
        Me.PicDName.TabIndex = 20
        '
        'PicName
        '
        Me.PicName.Location = New System.Drawing.Point(5, 26)
        Me.PicName.Name = "PicName"
        Me.PicName.Properties.NullText = " "
        Me.PicName.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PicName.Size = New System.Drawing.Size(105, 101)
        Me.PicName.TabIndex = 21
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btnNameSign)
        Me.GroupControl2.Controls.Add(Me.txtRelationship)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.txtName)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl2.Location = New System.Drawing.Point(9, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(228, 93)
        Me.GroupControl2.TabIndex = 16
        Me.GroupControl2.Text = "수검자 정보"
        '
        'btnNameSign
        '
        Me.btnNameSign.Appearance.Options.UseFont = True
        Me.btnNameSign.ImageOptions.Image = My.Resources.Resources.floatingobjectoutlinecolor_16x16
        Me.btnNameSign.Location = New System.Drawing.Point(170, -1)
        Me.btnNameSign.LookAndFeel.SkinName = "WXI"
        Me.btnNameSign.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNameSign.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnNameSign.Name = "btnNameSign"
        Me.btnNameSign.Size = New System.Drawing.Size(55, 25)
        Me.btnNameSign.TabIndex = 25
        Me.btnNameSign.Text = "사인"
        '
        'txtRelationship
        '
        Me.txtRelationship.Location = New System.Drawing.Point(113, 57)
        Me.txtRelationship.Name = "txtRelationship"
        Me.txtRelationship.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtRelationship.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRelationship.Size = New System.Drawing.Size(100, 26)
        Me.txtRelationship.TabIndex = 18
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Location = New System.Drawing.Point(9, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "환자와의 관계"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(113, 25)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtName.Size = New System.Drawing.Size(100, 26)
        Me.txtName.TabIndex = 17
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl1.Location = New System.Drawing.Point(9, 31)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "수검자 성명"
        '
        'grp
        '
        Me.grp.Controls.Add(Me.btnDSign)
        Me.grp.Controls.Add(Me.txtDName)
        Me.grp.Controls.Add(Me.lb1)
        Me.grp.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp.Location = New System.Drawing.Point(9, 105)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(228, 64)
        Me.grp.TabIndex = 14
        Me.grp.Text = "영유아인경우 - 법정대리인"
        '
        'btnDSign
        '
        Me.btnDSign.Appearance.Options.UseFont = True
        Me.btnDSign.ImageOptions.Image = My.Resources.Resources.floatingobjectoutlinecolor_16x16
        Me.btnDSign.Location = New System.Drawing.Point(170, -4)
        Me.btnDSign.LookAndFeel.SkinName = "WXI"
        Me.btnDSign.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDSign.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.btnDSign.Name = "btnDSign"
        Me.btnDSign.Size = New System.Drawing.Size(55, 25)
        Me.btnDSign.TabIndex = 24
        Me.btnDSign.Text = "사인"
        '
        'txtDName
        '
        Me.txtDName.Location = New System.Drawing.Point(113, 26)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtDName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDName.Size = New System.Drawing.Size(100, 26)
        Me.txtDName.TabIndex = 15
        '
        'lb1
        '
        Me.lb1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.lb1.Appearance.Options.UseFont = True
        Me.lb1.Appearance.Options.UseForeColor = True
        Me.lb1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lb1.Location = New System.Drawing.Point(9, 32)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(95, 13)
        Me.lb1.TabIndex = 5
        Me.lb1.Text = "법정대리인 성명"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkcancer)
        Me.GroupControl1.Controls.Add(Me.chkInfant)
        Me.GroupControl1.Controls.Add(Me.chkGen)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl1.Location = New System.Drawing.Point(6, 643)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(228, 95)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "검진 항목 선택"
        Me.GroupControl1.Visible = False
        '
        'chkcancer
        '
        Me.chkcancer.Location = New System.Drawing.Point(9, 61)
        Me.chkcancer.Name = "chkcancer"
        Me.chkcancer.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkcancer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkcancer.Properties.Appearance.Options.UseFont = True
        Me.chkcancer.Properties.Appearance.Options.UseForeColor = True
        Me.chkcancer.Properties.AutoWidth = True
        Me.chkcancer.Properties.Caption = "암검진"
        Me.chkcancer.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chkcancer.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkcancer.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkcancer.Size = New System.Drawing.Size(66, 22)
        Me.chkcancer.TabIndex = 3
        Me.chkcancer.TabStop = False
        '
        'chkInfant
        '
        Me.chkInfant.Location = New System.Drawing.Point(90, 61)
        Me.chkInfant.Name = "chkInfant"
        Me.chkInfant.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkInfant.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkInfant.Properties.Appearance.Options.UseFont = True
        Me.chkInfant.Properties.Appearance.Options.UseForeColor = True
        Me.chkInfant.Properties.AutoWidth = True
        Me.chkInfant.Properties.Caption = "영유아검진"
        Me.chkInfant.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chkInfant.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkInfant.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkInfant.Size = New System.Drawing.Size(92, 22)
        Me.chkInfant.TabIndex = 4
        Me.chkInfant.TabStop = False
        '
        'chkGen
        '
        Me.chkGen.Location = New System.Drawing.Point(9, 28)
        Me.chkGen.Name = "chkGen"
        Me.chkGen.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkGen.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkGen.Properties.Appearance.Options.UseFont = True
        Me.chkGen.Properties.Appearance.Options.UseForeColor = True
        Me.chkGen.Properties.AutoWidth = True
        Me.chkGen.Properties.Caption = "일반검진/의료급여생애전환검진"
        Me.chkGen.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chkGen.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkGen.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkGen.Size = New System.Drawing.Size(215, 22)
        Me.chkGen.TabIndex = 2
        Me.chkGen.TabStop = False
        '
        'chkAll
        '
        Me.chkAll.Location = New System.Drawing.Point(15, 747)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkAll.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chkAll.Properties.Appearance.Options.UseFont = True
        Me.chkAll.Properties.Appearance.Options.UseForeColor = True
        Me.chkAll.Properties.AutoWidth = True
        Me.chkAll.Properties.Caption = "전체 동의"
        Me.chkAll.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chkAll.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chkAll.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chkAll.Size = New System.Drawing.Size(83, 22)
        Me.chkAll.TabIndex = 19
        Me.chkAll.Visible = False
        '
        'grp3
        '
        Me.grp3.Controls.Add(Me.chk6)
        Me.grp3.Controls.Add(Me.chk5)
        Me.grp3.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp3.Location = New System.Drawing.Point(9, 903)
        Me.grp3.Name = "grp3"
        Me.grp3.Size = New System.Drawing.Size(228, 58)
        Me.grp3.TabIndex = 11
        Me.grp3.Text = "고유식별정보 동의"
        Me.grp3.Visible = False
        '
        'chk6
        '
        Me.chk6.EditValue = True
        Me.chk6.Location = New System.Drawing.Point(90, 26)
        Me.chk6.Name = "chk6"
        Me.chk6.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk6.Properties.Appearance.Options.UseFont = True
        Me.chk6.Properties.Appearance.Options.UseForeColor = True
        Me.chk6.Properties.AutoWidth = True
        Me.chk6.Properties.Caption = "동의하지않음"
        Me.chk6.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk6.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk6.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk6.Properties.RadioGroupIndex = 3
        Me.chk6.Size = New System.Drawing.Size(105, 22)
        Me.chk6.TabIndex = 13
        '
        'chk5
        '
        Me.chk5.Location = New System.Drawing.Point(9, 26)
        Me.chk5.Name = "chk5"
        Me.chk5.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk5.Properties.Appearance.Options.UseFont = True
        Me.chk5.Properties.Appearance.Options.UseForeColor = True
        Me.chk5.Properties.AutoWidth = True
        Me.chk5.Properties.Caption = "동의"
        Me.chk5.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk5.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk5.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk5.Properties.RadioGroupIndex = 3
        Me.chk5.Size = New System.Drawing.Size(53, 22)
        Me.chk5.TabIndex = 12
        Me.chk5.TabStop = False
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.chk4)
        Me.grp2.Controls.Add(Me.chk3)
        Me.grp2.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp2.Location = New System.Drawing.Point(9, 839)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(228, 58)
        Me.grp2.TabIndex = 8
        Me.grp2.Text = "민감정보 동의"
        Me.grp2.Visible = False
        '
        'chk4
        '
        Me.chk4.EditValue = True
        Me.chk4.Location = New System.Drawing.Point(90, 26)
        Me.chk4.Name = "chk4"
        Me.chk4.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk4.Properties.Appearance.Options.UseFont = True
        Me.chk4.Properties.Appearance.Options.UseForeColor = True
        Me.chk4.Properties.AutoWidth = True
        Me.chk4.Properties.Caption = "동의하지않음"
        Me.chk4.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk4.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk4.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk4.Properties.RadioGroupIndex = 2
        Me.chk4.Size = New System.Drawing.Size(105, 22)
        Me.chk4.TabIndex = 10
        '
        'chk3
        '
        Me.chk3.Location = New System.Drawing.Point(9, 26)
        Me.chk3.Name = "chk3"
        Me.chk3.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk3.Properties.Appearance.Options.UseFont = True
        Me.chk3.Properties.Appearance.Options.UseForeColor = True
        Me.chk3.Properties.AutoWidth = True
        Me.chk3.Properties.Caption = "동의"
        Me.chk3.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk3.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk3.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk3.Properties.RadioGroupIndex = 2
        Me.chk3.Size = New System.Drawing.Size(53, 22)
        Me.chk3.TabIndex = 9
        Me.chk3.TabStop = False
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.chk2)
        Me.grp1.Controls.Add(Me.chk1)
        Me.grp1.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.grp1.Location = New System.Drawing.Point(9, 775)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(228, 58)
        Me.grp1.TabIndex = 5
        Me.grp1.Text = "개인정보 동의"
        Me.grp1.Visible = False
        '
        'chk2
        '
        Me.chk2.EditValue = True
        Me.chk2.Location = New System.Drawing.Point(90, 26)
        Me.chk2.Name = "chk2"
        Me.chk2.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk2.Properties.Appearance.Options.UseFont = True
        Me.chk2.Properties.Appearance.Options.UseForeColor = True
        Me.chk2.Properties.AutoWidth = True
        Me.chk2.Properties.Caption = "동의하지않음"
        Me.chk2.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk2.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk2.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk2.Properties.RadioGroupIndex = 1
        Me.chk2.Size = New System.Drawing.Size(105, 22)
        Me.chk2.TabIndex = 7
        '
        'chk1
        '
        Me.chk1.Location = New System.Drawing.Point(9, 26)
        Me.chk1.Name = "chk1"
        Me.chk1.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chk1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(27, Byte), Integer))
        Me.chk1.Properties.Appearance.Options.UseFont = True
        Me.chk1.Properties.Appearance.Options.UseForeColor = True
        Me.chk1.Properties.AutoWidth = True
        Me.chk1.Properties.Caption = "동의"
        Me.chk1.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.chk1.Properties.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.chk1.Properties.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.LightSlateGray
        Me.chk1.Properties.RadioGroupIndex = 1
        Me.chk1.Size = New System.Drawing.Size(53, 22)
        Me.chk1.TabIndex = 6
        Me.chk1.TabStop = False
        '
        'spr18
        '
        Me.spr18.AccessibleDescription = "spr18, Sheet1, Row 0, Column 0"
        Me.spr18.Dock = System.Windows.Forms.DockStyle.Left
        Me.spr18.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr18.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.spr18.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.spr18.Location = New System.Drawing.Point(0, 41)
        Me.spr18.Name = "spr18"
        Me.spr18.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr18_Sheet1})
        Me.spr18.Size = New System.Drawing.Size(999, 819)
        Me.spr18.TabIndex = 0
        Me.spr18.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr18.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.spr18.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'spr18_Sheet1
        '
        Me.spr18_Sheet1.Reset()
        Me.spr18_Sheet1.SheetName = "Sheet1"
        Me.spr18_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr18_Sheet1.ColumnCount = 18
        Me.spr18_Sheet1.ColumnHeader.RowCount = 0
        Me.spr18_Sheet1.RowCount = 58
        Me.spr18_Sheet1.RowHeader.ColumnCount = 0
        Me.spr18_Sheet1.Cells.Get(0, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 13).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 14).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 15).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 16).Locked = True
        Me.spr18_Sheet1.Cells.Get(0, 17).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.spr18_Sheet1.Cells.Get(1, 1).ColumnSpan = 16
        Me.spr18_Sheet1.Cells.Get(1, 1).Font = New System.Drawing.Font("굴림", 22.0!, System.Drawing.FontStyle.Bold)
        Me.spr18_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr18_Sheet1.Cells.Get(1, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 1).RowSpan = 3
        Me.spr18_Sheet1.Cells.Get(1, 1).Value = "건강검진 사후관리를 위한 결과활용 동의서"
        Me.spr18_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr18_Sheet1.Cells.Get(1, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 13).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 14).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 15).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 16).Locked = True
        Me.spr18_Sheet1.Cells.Get(1, 17).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 13).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 14).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 15).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 16).Locked = True
        Me.spr18_Sheet1.Cells.Get(2, 17).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 13).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 14).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 15).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 16).Locked = True
        Me.spr18_Sheet1.Cells.Get(3, 17).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 1).ColumnSpan = 16
        Me.spr18_Sheet1.Cells.Get(4, 1).Font = New System.Drawing.Font("굴림", 16.0!)
        Me.spr18_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr18_Sheet1.Cells.Get(4, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 1).Value = "* 정보제공에 동의하는 검진종별에 ‘√’ 하시기 바랍니다."
        Me.spr18_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr18_Sheet1.Cells.Get(4, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 13).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 14).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 15).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 16).Locked = True
        Me.spr18_Sheet1.Cells.Get(4, 17).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 1).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr18_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 2).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 2).Value = "["
        CheckBoxCellType1.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType1.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        CheckBoxCellType1.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        CheckBoxCellType1.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.spr18_Sheet1.Cells.Get(5, 3).CellType = CheckBoxCellType1
        Me.spr18_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 3).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 3).TabStop = True
        Me.spr18_Sheet1.Cells.Get(5, 3).Tag = "일반검진"
        Me.spr18_Sheet1.Cells.Get(5, 4).ColumnSpan = 4
        Me.spr18_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr18_Sheet1.Cells.Get(5, 4).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 4).Value = "]일반건강검진/의료급여생애전환기검진"
        Me.spr18_Sheet1.Cells.Get(5, 5).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 6).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 7).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 8).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 8).Value = "["
        CheckBoxCellType2.Picture.False = CType(resources.GetObject("resource.False1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.True = CType(resources.GetObject("resource.True1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled1"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed1"), System.Drawing.Image)
        Me.spr18_Sheet1.Cells.Get(5, 9).CellType = CheckBoxCellType2
        Me.spr18_Sheet1.Cells.Get(5, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 9).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 9).Tag = "암검진"
        Me.spr18_Sheet1.Cells.Get(5, 10).ColumnSpan = 2
        Me.spr18_Sheet1.Cells.Get(5, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.spr18_Sheet1.Cells.Get(5, 10).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 10).Value = "]암검진"
        Me.spr18_Sheet1.Cells.Get(5, 11).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr18_Sheet1.Cells.Get(5, 12).Locked = True
        Me.spr18_Sheet1.Cells.Get(5, 12).Value = "["
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
