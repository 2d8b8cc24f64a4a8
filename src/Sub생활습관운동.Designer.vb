<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sub생활습관운동
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.lbTop = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems1_1 = New ToolItems()
        Me.lb1_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_2Day = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_2Day = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_3Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_3Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_3Min = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems1_4 = New ToolItems()
        Me.lb1_6Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_5Day = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_5Day = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_6Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_6Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt1_6Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU1_6Min = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems2_1 = New ToolItems()
        Me.lb2_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt2_2Day = New DevExpress.XtraEditors.TextEdit()
        Me.lbU2_2Day = New DevExpress.XtraEditors.LabelControl()
        Me.txt2_3Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU2_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt2_3Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU2_3Min = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems3_1 = New ToolItems()
        Me.lb3_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_2Day = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_2Day = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_3Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_3Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_3Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_3Min = New DevExpress.XtraEditors.LabelControl()
        Me.ToolItems3_4 = New ToolItems()
        Me.lb3_6Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_5Day = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_5Day = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_6Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_6Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt3_6Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU3_6Min = New DevExpress.XtraEditors.LabelControl()
        Me.lb4_1Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt4_1Time = New DevExpress.XtraEditors.TextEdit()
        Me.lbU4_1Time = New DevExpress.XtraEditors.LabelControl()
        Me.txt4_1Min = New DevExpress.XtraEditors.TextEdit()
        Me.lbU4_1Min = New DevExpress.XtraEditors.LabelControl()
        Me.lbItem5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItem5 = New DevExpress.XtraEditors.TextEdit()
        Me.lbItem6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItem6 = New DevExpress.XtraEditors.TextEdit()
        Me.lbItem7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItem7 = New DevExpress.XtraEditors.TextEdit()
        Me.lbItem8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItem8 = New DevExpress.XtraEditors.TextEdit()
        Me.lbItem9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItem9 = New DevExpress.XtraEditors.TextEdit()
        Me.ToolItems10 = New ToolItems()
        Me.ToolItems11 = New ToolItems()
        Me.ToolItems12 = New ToolItems()
        Me.ToolScore = New Toolcheckup()
        Me.ToolEvaluation = New Toolcheckup()
        Me.ToolPrescKind = New Toolcheckup()
        Me.ToolPrescCount = New Toolcheckup()
        Me.ToolPrescTime = New Toolcheckup()
        CType(Me.txt1_2Day.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1_3Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1_3Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1_5Day.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1_6Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1_6Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2_2Day.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2_3Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2_3Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_2Day.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_3Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_3Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_5Day.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_6Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3_6Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4_1Time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4_1Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTop
        '
        Me.lbTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTop.Appearance.Options.UseBackColor = True
        Me.lbTop.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbTop.Location = New System.Drawing.Point(0, 0)
        Me.lbTop.Name = "lbTop"
        Me.lbTop.Size = New System.Drawing.Size(1117, 3)
        Me.lbTop.TabIndex = 0
        Me.lbTop.Text = ""
        '
        'ToolItems1_1
        '
        Me.ToolItems1_1.CmbValue = ""
        Me.ToolItems1_1.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems1_1.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems1_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolItems1_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolItems1_1.LbText = "1. 평소 일상생활 중 앉아서 지내는 시간이 있습니까?"
        Me.ToolItems1_1.Location = New System.Drawing.Point(2, 8)
        Me.ToolItems1_1.Name = "ToolItems1_1"
        Me.ToolItems1_1.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems1_1.TabIndex = 1
        Me.ToolItems1_1.TextVisible = False
        '
        'lb1_3Time
        '
        Me.lb1_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb1_3Time.Location = New System.Drawing.Point(40, 49)
        Me.lb1_3Time.Name = "lb1_3Time"
        Me.lb1_3Time.Size = New System.Drawing.Size(260, 19)
        Me.lb1_3Time.TabIndex = 0
        Me.lb1_3Time.Text = "   └ 예: 일주일에 며칠, 하루 몇 시간?"
        '
        'txt1_2Day
        '
        Me.txt1_2Day.Location = New System.Drawing.Point(300, 46)
        Me.txt1_2Day.Properties.MaxLength = 1
        Me.txt1_2Day.Name = "txt1_2Day"
        Me.txt1_2Day.Size = New System.Drawing.Size(50, 24)
        Me.txt1_2Day.TabIndex = 2
        '
        'lbU1_2Day
        '
        Me.lbU1_2Day.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_2Day.Location = New System.Drawing.Point(354, 49)
        Me.lbU1_2Day.Name = "lbU1_2Day"
        Me.lbU1_2Day.Size = New System.Drawing.Size(50, 19)
        Me.lbU1_2Day.TabIndex = 0
        Me.lbU1_2Day.Text = "일/주"
        '
        'txt1_3Time
        '
        Me.txt1_3Time.Location = New System.Drawing.Point(410, 46)
        Me.txt1_3Time.Properties.MaxLength = 2
        Me.txt1_3Time.Name = "txt1_3Time"
        Me.txt1_3Time.Size = New System.Drawing.Size(50, 24)
        Me.txt1_3Time.TabIndex = 3
        '
        'lbU1_3Time
        '
        Me.lbU1_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_3Time.Location = New System.Drawing.Point(464, 49)
        Me.lbU1_3Time.Name = "lbU1_3Time"
        Me.lbU1_3Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU1_3Time.TabIndex = 0
        Me.lbU1_3Time.Text = "시간"
        '
        'txt1_3Min
        '
        Me.txt1_3Min.Location = New System.Drawing.Point(510, 46)
        Me.txt1_3Min.Properties.MaxLength = 2
        Me.txt1_3Min.Name = "txt1_3Min"
        Me.txt1_3Min.Size = New System.Drawing.Size(50, 24)
        Me.txt1_3Min.TabIndex = 4
        '
        'lbU1_3Min
        '
        Me.lbU1_3Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_3Min.Location = New System.Drawing.Point(564, 49)
        Me.lbU1_3Min.Name = "lbU1_3Min"
        Me.lbU1_3Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU1_3Min.TabIndex = 0
        Me.lbU1_3Min.Text = "분"
        '
        'ToolItems1_4
        '
        Me.ToolItems1_4.CmbValue = ""
        Me.ToolItems1_4.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems1_4.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems1_4.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolItems1_4.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolItems1_4.LbText = "2. 이동할 때 걷거나 자전거를 이용합니까?"
        Me.ToolItems1_4.Location = New System.Drawing.Point(2, 76)
        Me.ToolItems1_4.Name = "ToolItems1_4"
        Me.ToolItems1_4.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems1_4.TabIndex = 6
        Me.ToolItems1_4.TextVisible = False
        '
        'lb1_6Time
        '
        Me.lb1_6Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb1_6Time.Location = New System.Drawing.Point(40, 117)
        Me.lb1_6Time.Name = "lb1_6Time"
        Me.lb1_6Time.Size = New System.Drawing.Size(260, 19)
        Me.lb1_6Time.TabIndex = 0
        Me.lb1_6Time.Text = "   └ 예: 일주일에 며칠, 하루 몇 시간?"
        '
        'txt1_5Day
        '
        Me.txt1_5Day.Location = New System.Drawing.Point(300, 114)
        Me.txt1_5Day.Properties.MaxLength = 1
        Me.txt1_5Day.Name = "txt1_5Day"
        Me.txt1_5Day.Size = New System.Drawing.Size(50, 24)
        Me.txt1_5Day.TabIndex = 7
        '
        'lbU1_5Day
        '
        Me.lbU1_5Day.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_5Day.Location = New System.Drawing.Point(354, 117)
        Me.lbU1_5Day.Name = "lbU1_5Day"
        Me.lbU1_5Day.Size = New System.Drawing.Size(50, 19)
        Me.lbU1_5Day.TabIndex = 0
        Me.lbU1_5Day.Text = "일/주"
        '
        'txt1_6Time
        '
        Me.txt1_6Time.Location = New System.Drawing.Point(410, 114)
        Me.txt1_6Time.Properties.MaxLength = 2
        Me.txt1_6Time.Name = "txt1_6Time"
        Me.txt1_6Time.Size = New System.Drawing.Size(50, 24)
        Me.txt1_6Time.TabIndex = 8
        '
        'lbU1_6Time
        '
        Me.lbU1_6Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_6Time.Location = New System.Drawing.Point(464, 117)
        Me.lbU1_6Time.Name = "lbU1_6Time"
        Me.lbU1_6Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU1_6Time.TabIndex = 0
        Me.lbU1_6Time.Text = "시간"
        '
        'txt1_6Min
        '
        Me.txt1_6Min.Location = New System.Drawing.Point(510, 114)
        Me.txt1_6Min.Properties.MaxLength = 2
        Me.txt1_6Min.Name = "txt1_6Min"
        Me.txt1_6Min.Size = New System.Drawing.Size(50, 24)
        Me.txt1_6Min.TabIndex = 9
        '
        'lbU1_6Min
        '
        Me.lbU1_6Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU1_6Min.Location = New System.Drawing.Point(564, 117)
        Me.lbU1_6Min.Name = "lbU1_6Min"
        Me.lbU1_6Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU1_6Min.TabIndex = 0
        Me.lbU1_6Min.Text = "분"
        '
        'ToolItems2_1
        '
        Me.ToolItems2_1.CmbValue = ""
        Me.ToolItems2_1.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems2_1.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems2_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolItems2_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolItems2_1.LbText = "3. 여가 시간에 신체활동(운동, 체육활동 등)을 합니까?"
        Me.ToolItems2_1.Location = New System.Drawing.Point(2, 144)
        Me.ToolItems2_1.Name = "ToolItems2_1"
        Me.ToolItems2_1.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems2_1.TabIndex = 11
        Me.ToolItems2_1.TextVisible = False
        '
        'lb2_3Time
        '
        Me.lb2_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb2_3Time.Location = New System.Drawing.Point(40, 185)
        Me.lb2_3Time.Name = "lb2_3Time"
        Me.lb2_3Time.Size = New System.Drawing.Size(260, 19)
        Me.lb2_3Time.TabIndex = 0
        Me.lb2_3Time.Text = "   └ 예: 일주일에 며칠, 하루 몇 시간?"
        '
        'txt2_2Day
        '
        Me.txt2_2Day.Location = New System.Drawing.Point(300, 182)
        Me.txt2_2Day.Properties.MaxLength = 1
        Me.txt2_2Day.Name = "txt2_2Day"
        Me.txt2_2Day.Size = New System.Drawing.Size(50, 24)
        Me.txt2_2Day.TabIndex = 12
        '
        'lbU2_2Day
        '
        Me.lbU2_2Day.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU2_2Day.Location = New System.Drawing.Point(354, 185)
        Me.lbU2_2Day.Name = "lbU2_2Day"
        Me.lbU2_2Day.Size = New System.Drawing.Size(50, 19)
        Me.lbU2_2Day.TabIndex = 0
        Me.lbU2_2Day.Text = "일/주"
        '
        'txt2_3Time
        '
        Me.txt2_3Time.Location = New System.Drawing.Point(410, 182)
        Me.txt2_3Time.Properties.MaxLength = 2
        Me.txt2_3Time.Name = "txt2_3Time"
        Me.txt2_3Time.Size = New System.Drawing.Size(50, 24)
        Me.txt2_3Time.TabIndex = 13
        '
        'lbU2_3Time
        '
        Me.lbU2_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU2_3Time.Location = New System.Drawing.Point(464, 185)
        Me.lbU2_3Time.Name = "lbU2_3Time"
        Me.lbU2_3Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU2_3Time.TabIndex = 0
        Me.lbU2_3Time.Text = "시간"
        '
        'txt2_3Min
        '
        Me.txt2_3Min.Location = New System.Drawing.Point(510, 182)
        Me.txt2_3Min.Properties.MaxLength = 2
        Me.txt2_3Min.Name = "txt2_3Min"
        Me.txt2_3Min.Size = New System.Drawing.Size(50, 24)
        Me.txt2_3Min.TabIndex = 14
        '
        'lbU2_3Min
        '
        Me.lbU2_3Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU2_3Min.Location = New System.Drawing.Point(564, 185)
        Me.lbU2_3Min.Name = "lbU2_3Min"
        Me.lbU2_3Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU2_3Min.TabIndex = 0
        Me.lbU2_3Min.Text = "분"
        '
        'ToolItems3_1
        '
        Me.ToolItems3_1.CmbValue = ""
        Me.ToolItems3_1.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems3_1.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems3_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolItems3_1.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolItems3_1.LbText = "4. 집안일(청소, 식사 준비, 빨래 등)을 합니까?"
        Me.ToolItems3_1.Location = New System.Drawing.Point(2, 212)
        Me.ToolItems3_1.Name = "ToolItems3_1"
        Me.ToolItems3_1.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems3_1.TabIndex = 16
        Me.ToolItems3_1.TextVisible = False
        '
        'lb3_3Time
        '
        Me.lb3_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb3_3Time.Location = New System.Drawing.Point(40, 253)
        Me.lb3_3Time.Name = "lb3_3Time"
        Me.lb3_3Time.Size = New System.Drawing.Size(260, 19)
        Me.lb3_3Time.TabIndex = 0
        Me.lb3_3Time.Text = "   └ 예: 일주일에 며칠, 하루 몇 시간?"
        '
        'txt3_2Day
        '
        Me.txt3_2Day.Location = New System.Drawing.Point(300, 250)
        Me.txt3_2Day.Properties.MaxLength = 1
        Me.txt3_2Day.Name = "txt3_2Day"
        Me.txt3_2Day.Size = New System.Drawing.Size(50, 24)
        Me.txt3_2Day.TabIndex = 17
        '
        'lbU3_2Day
        '
        Me.lbU3_2Day.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_2Day.Location = New System.Drawing.Point(354, 253)
        Me.lbU3_2Day.Name = "lbU3_2Day"
        Me.lbU3_2Day.Size = New System.Drawing.Size(50, 19)
        Me.lbU3_2Day.TabIndex = 0
        Me.lbU3_2Day.Text = "일/주"
        '
        'txt3_3Time
        '
        Me.txt3_3Time.Location = New System.Drawing.Point(410, 250)
        Me.txt3_3Time.Properties.MaxLength = 2
        Me.txt3_3Time.Name = "txt3_3Time"
        Me.txt3_3Time.Size = New System.Drawing.Size(50, 24)
        Me.txt3_3Time.TabIndex = 18
        '
        'lbU3_3Time
        '
        Me.lbU3_3Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_3Time.Location = New System.Drawing.Point(464, 253)
        Me.lbU3_3Time.Name = "lbU3_3Time"
        Me.lbU3_3Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU3_3Time.TabIndex = 0
        Me.lbU3_3Time.Text = "시간"
        '
        'txt3_3Min
        '
        Me.txt3_3Min.Location = New System.Drawing.Point(510, 250)
        Me.txt3_3Min.Properties.MaxLength = 2
        Me.txt3_3Min.Name = "txt3_3Min"
        Me.txt3_3Min.Size = New System.Drawing.Size(50, 24)
        Me.txt3_3Min.TabIndex = 19
        '
        'lbU3_3Min
        '
        Me.lbU3_3Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_3Min.Location = New System.Drawing.Point(564, 253)
        Me.lbU3_3Min.Name = "lbU3_3Min"
        Me.lbU3_3Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU3_3Min.TabIndex = 0
        Me.lbU3_3Min.Text = "분"
        '
        'ToolItems3_4
        '
        Me.ToolItems3_4.CmbValue = ""
        Me.ToolItems3_4.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems3_4.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems3_4.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "예", .Score = 0, .Text = "1. 예", .Value = "1"})
        Me.ToolItems3_4.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "아니오", .Score = 0, .Text = "2. 아니오", .Value = "2"})
        Me.ToolItems3_4.LbText = "5. 일(자원봉사 포함)을 합니까?"
        Me.ToolItems3_4.Location = New System.Drawing.Point(2, 280)
        Me.ToolItems3_4.Name = "ToolItems3_4"
        Me.ToolItems3_4.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems3_4.TabIndex = 21
        Me.ToolItems3_4.TextVisible = False
        '
        'lb3_6Time
        '
        Me.lb3_6Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb3_6Time.Location = New System.Drawing.Point(40, 321)
        Me.lb3_6Time.Name = "lb3_6Time"
        Me.lb3_6Time.Size = New System.Drawing.Size(260, 19)
        Me.lb3_6Time.TabIndex = 0
        Me.lb3_6Time.Text = "   └ 예: 일주일에 며칠, 하루 몇 시간?"
        '
        'txt3_5Day
        '
        Me.txt3_5Day.Location = New System.Drawing.Point(300, 318)
        Me.txt3_5Day.Properties.MaxLength = 1
        Me.txt3_5Day.Name = "txt3_5Day"
        Me.txt3_5Day.Size = New System.Drawing.Size(50, 24)
        Me.txt3_5Day.TabIndex = 22
        '
        'lbU3_5Day
        '
        Me.lbU3_5Day.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_5Day.Location = New System.Drawing.Point(354, 321)
        Me.lbU3_5Day.Name = "lbU3_5Day"
        Me.lbU3_5Day.Size = New System.Drawing.Size(50, 19)
        Me.lbU3_5Day.TabIndex = 0
        Me.lbU3_5Day.Text = "일/주"
        '
        'txt3_6Time
        '
        Me.txt3_6Time.Location = New System.Drawing.Point(410, 318)
        Me.txt3_6Time.Properties.MaxLength = 2
        Me.txt3_6Time.Name = "txt3_6Time"
        Me.txt3_6Time.Size = New System.Drawing.Size(50, 24)
        Me.txt3_6Time.TabIndex = 23
        '
        'lbU3_6Time
        '
        Me.lbU3_6Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_6Time.Location = New System.Drawing.Point(464, 321)
        Me.lbU3_6Time.Name = "lbU3_6Time"
        Me.lbU3_6Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU3_6Time.TabIndex = 0
        Me.lbU3_6Time.Text = "시간"
        '
        'txt3_6Min
        '
        Me.txt3_6Min.Location = New System.Drawing.Point(510, 318)
        Me.txt3_6Min.Properties.MaxLength = 2
        Me.txt3_6Min.Name = "txt3_6Min"
        Me.txt3_6Min.Size = New System.Drawing.Size(50, 24)
        Me.txt3_6Min.TabIndex = 24
        '
        'lbU3_6Min
        '
        Me.lbU3_6Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU3_6Min.Location = New System.Drawing.Point(564, 321)
        Me.lbU3_6Min.Name = "lbU3_6Min"
        Me.lbU3_6Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU3_6Min.TabIndex = 0
        Me.lbU3_6Min.Text = "분"
        '
        'lb4_1Time
        '
        Me.lb4_1Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lb4_1Time.Location = New System.Drawing.Point(40, 351)
        Me.lb4_1Time.Name = "lb4_1Time"
        Me.lb4_1Time.Size = New System.Drawing.Size(260, 19)
        Me.lb4_1Time.TabIndex = 0
        Me.lb4_1Time.Text = "6. 일주일 동안 중강도 이상 신체활동 시간"
        '
        'txt4_1Time
        '
        Me.txt4_1Time.Location = New System.Drawing.Point(300, 348)
        Me.txt4_1Time.Properties.MaxLength = 2
        Me.txt4_1Time.Name = "txt4_1Time"
        Me.txt4_1Time.Size = New System.Drawing.Size(50, 24)
        Me.txt4_1Time.TabIndex = 27
        '
        'lbU4_1Time
        '
        Me.lbU4_1Time.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU4_1Time.Location = New System.Drawing.Point(354, 351)
        Me.lbU4_1Time.Name = "lbU4_1Time"
        Me.lbU4_1Time.Size = New System.Drawing.Size(40, 19)
        Me.lbU4_1Time.TabIndex = 0
        Me.lbU4_1Time.Text = "시간"
        '
        'txt4_1Min
        '
        Me.txt4_1Min.Location = New System.Drawing.Point(400, 348)
        Me.txt4_1Min.Properties.MaxLength = 2
        Me.txt4_1Min.Name = "txt4_1Min"
        Me.txt4_1Min.Size = New System.Drawing.Size(50, 24)
        Me.txt4_1Min.TabIndex = 28
        '
        'lbU4_1Min
        '
        Me.lbU4_1Min.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbU4_1Min.Location = New System.Drawing.Point(454, 351)
        Me.lbU4_1Min.Name = "lbU4_1Min"
        Me.lbU4_1Min.Size = New System.Drawing.Size(30, 19)
        Me.lbU4_1Min.TabIndex = 0
        Me.lbU4_1Min.Text = "분"
        '
        'lbItem5
        '
        Me.lbItem5.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbItem5.Appearance.Options.UseFont = True
        Me.lbItem5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbItem5.Location = New System.Drawing.Point(8, 383)
        Me.lbItem5.Name = "lbItem5"
        Me.lbItem5.Size = New System.Drawing.Size(420, 19)
        Me.lbItem5.TabIndex = 0
        Me.lbItem5.Text = "7. 운동(일, 집안일, 기타 활동 포함)에 쓰는 시간"
        '
        'txtItem5
        '
        Me.txtItem5.Location = New System.Drawing.Point(430, 380)
        Me.txtItem5.Name = "txtItem5"
        Me.txtItem5.Size = New System.Drawing.Size(400, 24)
        Me.txtItem5.TabIndex = 30
        '
        'lbItem6
        '
        Me.lbItem6.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbItem6.Appearance.Options.UseFont = True
        Me.lbItem6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbItem6.Location = New System.Drawing.Point(8, 413)
        Me.lbItem6.Name = "lbItem6"
        Me.lbItem6.Size = New System.Drawing.Size(420, 19)
        Me.lbItem6.TabIndex = 0
        Me.lbItem6.Text = "8. 운동할 수 있는 시간대 (복수)"
        '
        'txtItem6
        '
        Me.txtItem6.Location = New System.Drawing.Point(430, 410)
        Me.txtItem6.Name = "txtItem6"
        Me.txtItem6.Size = New System.Drawing.Size(400, 24)
        Me.txtItem6.TabIndex = 31
        '
        'lbItem7
        '
        Me.lbItem7.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbItem7.Appearance.Options.UseFont = True
        Me.lbItem7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbItem7.Location = New System.Drawing.Point(8, 443)
        Me.lbItem7.Name = "lbItem7"
        Me.lbItem7.Size = New System.Drawing.Size(420, 19)
        Me.lbItem7.TabIndex = 0
        Me.lbItem7.Text = "9. 하고 싶지만 하지 못하는 이유 (복수)"
        '
        'txtItem7
        '
        Me.txtItem7.Location = New System.Drawing.Point(430, 440)
        Me.txtItem7.Name = "txtItem7"
        Me.txtItem7.Size = New System.Drawing.Size(400, 24)
        Me.txtItem7.TabIndex = 32
        '
        'lbItem8
        '
        Me.lbItem8.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbItem8.Appearance.Options.UseFont = True
        Me.lbItem8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbItem8.Location = New System.Drawing.Point(8, 473)
        Me.lbItem8.Name = "lbItem8"
        Me.lbItem8.Size = New System.Drawing.Size(420, 19)
        Me.lbItem8.TabIndex = 0
        Me.lbItem8.Text = "10. 계획하거나 하고 있는 이유 (복수)"
        '
        'txtItem8
        '
        Me.txtItem8.Location = New System.Drawing.Point(430, 470)
        Me.txtItem8.Name = "txtItem8"
        Me.txtItem8.Size = New System.Drawing.Size(400, 24)
        Me.txtItem8.TabIndex = 33
        '
        'lbItem9
        '
        Me.lbItem9.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbItem9.Appearance.Options.UseFont = True
        Me.lbItem9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbItem9.Location = New System.Drawing.Point(8, 503)
        Me.lbItem9.Name = "lbItem9"
        Me.lbItem9.Size = New System.Drawing.Size(420, 19)
        Me.lbItem9.TabIndex = 0
        Me.lbItem9.Text = "11. 운동이 부족한 이유 (복수)"
        '
        'txtItem9
        '
        Me.txtItem9.Location = New System.Drawing.Point(430, 500)
        Me.txtItem9.Name = "txtItem9"
        Me.txtItem9.Size = New System.Drawing.Size(400, 24)
        Me.txtItem9.TabIndex = 34
        '
        'ToolItems10
        '
        Me.ToolItems10.CmbValue = ""
        Me.ToolItems10.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems10.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems10.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "전혀 그렇지 않다", .Score = 0, .Text = "1. 전혀 그렇지 않다", .Value = "1"})
        Me.ToolItems10.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 수 있다", .Score = 0, .Text = "2. 그럴 수 있다", .Value = "2"})
        Me.ToolItems10.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 것이다", .Score = 0, .Text = "3. 그럴 것이다", .Value = "3"})
        Me.ToolItems10.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "반드시 그렇다", .Score = 0, .Text = "4. 반드시 그렇다", .Value = "4"})
        Me.ToolItems10.LbText = "12. 오래 앉아 있는 행동을 줄이자는 이야기를 들으면 어떻게 반응하겠습니까?"
        Me.ToolItems10.Location = New System.Drawing.Point(2, 530)
        Me.ToolItems10.Name = "ToolItems10"
        Me.ToolItems10.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems10.TabIndex = 35
        Me.ToolItems10.TextVisible = False
        '
        'ToolItems11
        '
        Me.ToolItems11.CmbValue = ""
        Me.ToolItems11.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems11.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems11.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "전혀 그렇지 않다", .Score = 0, .Text = "1. 전혀 그렇지 않다", .Value = "1"})
        Me.ToolItems11.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 수 있다", .Score = 0, .Text = "2. 그럴 수 있다", .Value = "2"})
        Me.ToolItems11.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 것이다", .Score = 0, .Text = "3. 그럴 것이다", .Value = "3"})
        Me.ToolItems11.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "반드시 그렇다", .Score = 0, .Text = "4. 반드시 그렇다", .Value = "4"})
        Me.ToolItems11.LbText = "13. 오래 앉아 있는 행동이 건강 문제로 이어진다고 생각합니까?"
        Me.ToolItems11.Location = New System.Drawing.Point(2, 568)
        Me.ToolItems11.Name = "ToolItems11"
        Me.ToolItems11.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems11.TabIndex = 36
        Me.ToolItems11.TextVisible = False
        '
        'ToolItems12
        '
        Me.ToolItems12.CmbValue = ""
        Me.ToolItems12.ComboBoxSize = New System.Drawing.Size(200, 26)
        Me.ToolItems12.CustomSize = New System.Drawing.Size(903, 23)
        Me.ToolItems12.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "전혀 그렇지 않다", .Score = 0, .Text = "1. 전혀 그렇지 않다", .Value = "1"})
        Me.ToolItems12.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 수 있다", .Score = 0, .Text = "2. 그럴 수 있다", .Value = "2"})
        Me.ToolItems12.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "그럴 것이다", .Score = 0, .Text = "3. 그럴 것이다", .Value = "3"})
        Me.ToolItems12.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "반드시 그렇다", .Score = 0, .Text = "4. 반드시 그렇다", .Value = "4"})
        Me.ToolItems12.LbText = "14. 생활 속 여러 상황이 오래 앉아 있는 행동을 부른다고 생각합니까?"
        Me.ToolItems12.Location = New System.Drawing.Point(2, 606)
        Me.ToolItems12.Name = "ToolItems12"
        Me.ToolItems12.Size = New System.Drawing.Size(1113, 36)
        Me.ToolItems12.TabIndex = 37
        Me.ToolItems12.TextVisible = False
        '
        'ToolScore
        '
        Me.ToolScore.FistLbText = "점수 ☞"
        Me.ToolScore.LbNameVisible = True
        Me.ToolScore.LbUnitVisible = False
        Me.ToolScore.CmbValue1Visible = False
        Me.ToolScore.TxtValue1Visible = True
        Me.ToolScore.TxtValue2Visible = False
        Me.ToolScore.YmdVisible = False
        Me.ToolScore.ChkValueVisible = False
        Me.ToolScore.Location = New System.Drawing.Point(2, 650)
        Me.ToolScore.Name = "ToolScore"
        Me.ToolScore.Size = New System.Drawing.Size(1113, 35)
        Me.ToolScore.TabIndex = 38
        '
        'ToolEvaluation
        '
        Me.ToolEvaluation.FistLbText = "평가 ☞"
        Me.ToolEvaluation.LbNameVisible = True
        Me.ToolEvaluation.LbUnitVisible = False
        Me.ToolEvaluation.CmbValue1Visible = True
        Me.ToolEvaluation.TxtValue1Visible = False
        Me.ToolEvaluation.TxtValue2Visible = False
        Me.ToolEvaluation.YmdVisible = False
        Me.ToolEvaluation.ChkValueVisible = False
        Me.ToolEvaluation.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "양호", .Score = 0, .Text = "1. 양호", .Value = "1"})
        Me.ToolEvaluation.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "보통", .Score = 0, .Text = "2. 보통", .Value = "2"})
        Me.ToolEvaluation.Items.Add(New ItemsCollection With {.Data = Nothing, .ItemName = "불량", .Score = 0, .Text = "3. 불량", .Value = "3"})
        Me.ToolEvaluation.Location = New System.Drawing.Point(2, 687)
        Me.ToolEvaluation.Name = "ToolEvaluation"
        Me.ToolEvaluation.Size = New System.Drawing.Size(1113, 35)
        Me.ToolEvaluation.TabIndex = 39
        '
        'ToolPrescKind
        '
        Me.ToolPrescKind.FistLbText = "처방 종류 ☞"
        Me.ToolPrescKind.LbNameVisible = True
        Me.ToolPrescKind.LbUnitVisible = False
        Me.ToolPrescKind.CmbValue1Visible = False
        Me.ToolPrescKind.TxtValue1Visible = True
        Me.ToolPrescKind.TxtValue2Visible = False
        Me.ToolPrescKind.YmdVisible = False
        Me.ToolPrescKind.ChkValueVisible = False
        Me.ToolPrescKind.Location = New System.Drawing.Point(2, 724)
        Me.ToolPrescKind.Name = "ToolPrescKind"
        Me.ToolPrescKind.Size = New System.Drawing.Size(1113, 35)
        Me.ToolPrescKind.TabIndex = 40
        '
        'ToolPrescCount
        '
        Me.ToolPrescCount.FistLbText = "횟수/강도/지속 ☞"
        Me.ToolPrescCount.LbNameVisible = True
        Me.ToolPrescCount.LbUnitVisible = False
        Me.ToolPrescCount.CmbValue1Visible = False
        Me.ToolPrescCount.TxtValue1Visible = True
        Me.ToolPrescCount.TxtValue2Visible = False
        Me.ToolPrescCount.YmdVisible = False
        Me.ToolPrescCount.ChkValueVisible = False
        Me.ToolPrescCount.Location = New System.Drawing.Point(2, 761)
        Me.ToolPrescCount.Name = "ToolPrescCount"
        Me.ToolPrescCount.Size = New System.Drawing.Size(1113, 35)
        Me.ToolPrescCount.TabIndex = 41
        '
        'ToolPrescTime
        '
        Me.ToolPrescTime.FistLbText = "총 시간 ☞"
        Me.ToolPrescTime.LbNameVisible = True
        Me.ToolPrescTime.LbUnitVisible = False
        Me.ToolPrescTime.CmbValue1Visible = False
        Me.ToolPrescTime.TxtValue1Visible = True
        Me.ToolPrescTime.TxtValue2Visible = False
        Me.ToolPrescTime.YmdVisible = False
        Me.ToolPrescTime.ChkValueVisible = False
        Me.ToolPrescTime.Location = New System.Drawing.Point(2, 798)
        Me.ToolPrescTime.Name = "ToolPrescTime"
        Me.ToolPrescTime.Size = New System.Drawing.Size(1113, 35)
        Me.ToolPrescTime.TabIndex = 42
        '
        'Sub생활습관운동
        '
        Me.Controls.Add(Me.ToolPrescTime)
        Me.Controls.Add(Me.ToolPrescCount)
        Me.Controls.Add(Me.ToolPrescKind)
        Me.Controls.Add(Me.ToolEvaluation)
        Me.Controls.Add(Me.ToolScore)
        Me.Controls.Add(Me.ToolItems12)
        Me.Controls.Add(Me.ToolItems11)
        Me.Controls.Add(Me.ToolItems10)
        Me.Controls.Add(Me.txtItem9)
        Me.Controls.Add(Me.lbItem9)
        Me.Controls.Add(Me.txtItem8)
        Me.Controls.Add(Me.lbItem8)
        Me.Controls.Add(Me.txtItem7)
        Me.Controls.Add(Me.lbItem7)
        Me.Controls.Add(Me.txtItem6)
        Me.Controls.Add(Me.lbItem6)
        Me.Controls.Add(Me.txtItem5)
        Me.Controls.Add(Me.lbItem5)
        Me.Controls.Add(Me.lbU4_1Min)
        Me.Controls.Add(Me.txt4_1Min)
        Me.Controls.Add(Me.lbU4_1Time)
        Me.Controls.Add(Me.txt4_1Time)
        Me.Controls.Add(Me.lb4_1Time)
        Me.Controls.Add(Me.lbU3_6Min)
        Me.Controls.Add(Me.txt3_6Min)
        Me.Controls.Add(Me.lbU3_6Time)
        Me.Controls.Add(Me.txt3_6Time)
        Me.Controls.Add(Me.lbU3_5Day)
        Me.Controls.Add(Me.txt3_5Day)
        Me.Controls.Add(Me.lb3_6Time)
        Me.Controls.Add(Me.ToolItems3_4)
        Me.Controls.Add(Me.lbU3_3Min)
        Me.Controls.Add(Me.txt3_3Min)
        Me.Controls.Add(Me.lbU3_3Time)
        Me.Controls.Add(Me.txt3_3Time)
        Me.Controls.Add(Me.lbU3_2Day)
        Me.Controls.Add(Me.txt3_2Day)
        Me.Controls.Add(Me.lb3_3Time)
        Me.Controls.Add(Me.ToolItems3_1)
        Me.Controls.Add(Me.lbU2_3Min)
        Me.Controls.Add(Me.txt2_3Min)
        Me.Controls.Add(Me.lbU2_3Time)
        Me.Controls.Add(Me.txt2_3Time)
        Me.Controls.Add(Me.lbU2_2Day)
        Me.Controls.Add(Me.txt2_2Day)
        Me.Controls.Add(Me.lb2_3Time)
        Me.Controls.Add(Me.ToolItems2_1)
        Me.Controls.Add(Me.lbU1_6Min)
        Me.Controls.Add(Me.txt1_6Min)
        Me.Controls.Add(Me.lbU1_6Time)
        Me.Controls.Add(Me.txt1_6Time)
        Me.Controls.Add(Me.lbU1_5Day)
        Me.Controls.Add(Me.txt1_5Day)
        Me.Controls.Add(Me.lb1_6Time)
        Me.Controls.Add(Me.ToolItems1_4)
        Me.Controls.Add(Me.lbU1_3Min)
        Me.Controls.Add(Me.txt1_3Min)
        Me.Controls.Add(Me.lbU1_3Time)
        Me.Controls.Add(Me.txt1_3Time)
        Me.Controls.Add(Me.lbU1_2Day)
        Me.Controls.Add(Me.txt1_2Day)
        Me.Controls.Add(Me.lb1_3Time)
        Me.Controls.Add(Me.ToolItems1_1)
        Me.Controls.Add(Me.lbTop)
        Me.Name = "Sub생활습관운동"
        Me.Size = New System.Drawing.Size(1117, 1100)
        CType(Me.txtItem9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4_1Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4_1Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_6Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_6Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_5Day.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_3Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_3Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3_2Day.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2_3Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2_3Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2_2Day.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_6Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_6Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_5Day.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_3Min.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_3Time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1_2Day.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems1_1 As ToolItems
    Friend WithEvents lb1_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_2Day As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_2Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_3Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_3Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_3Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems1_4 As ToolItems
    Friend WithEvents lb1_6Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_5Day As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_5Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_6Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_6Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt1_6Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU1_6Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems2_1 As ToolItems
    Friend WithEvents lb2_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt2_2Day As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU2_2Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt2_3Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU2_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt2_3Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU2_3Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems3_1 As ToolItems
    Friend WithEvents lb3_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_2Day As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_2Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_3Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_3Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_3Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_3Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolItems3_4 As ToolItems
    Friend WithEvents lb3_6Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_5Day As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_5Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_6Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_6Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt3_6Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU3_6Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lb4_1Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4_1Time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU4_1Time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt4_1Min As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbU4_1Min As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbItem5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbItem6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbItem7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbItem8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbItem9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolItems10 As ToolItems
    Friend WithEvents ToolItems11 As ToolItems
    Friend WithEvents ToolItems12 As ToolItems
    Friend WithEvents ToolScore As Toolcheckup
    Friend WithEvents ToolEvaluation As Toolcheckup
    Friend WithEvents ToolPrescKind As Toolcheckup
    Friend WithEvents ToolPrescCount As Toolcheckup
    Friend WithEvents ToolPrescTime As Toolcheckup
End Class
