' A user control that edits the four elderly physical-function exam fields of an ExamGeneralModel:
' the leg function value, gait impairment, balance test method and balance result. LoadModel fills
' the editors from the model, SetModel writes the editors back, ValidModel checks the model's
' values for enabled editors only, and Clear empties the editors. The constructor fills the combo
' items before FocusTest runs. Typing a leg function value selects the gait impairment combo and
' shows an evaluated label.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports tallaLia.Models

Public Class sub노인신체기능검사

    Implements ISetModel(Of ExamGeneralModel)

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        AddComboBoxItems()
        FocusTest(Me)
    End Sub


    ''' <summary>
    ''' Checks the values already in general rather than the editors, so SetModel must run first for
    ''' on-screen edits to be checked; the ElseIf chain stops at the first failure and passes only
    ''' that editor to errorCallback.
    ''' </summary>
    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        If 노인신체기능검사하지기능.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.E_Hajigineung,
                "하지기능",
                1, 99) Then
            errorCallback.Invoke(노인신체기능검사하지기능.txtValue1)
            Return False
        ElseIf 노인신체기능검사보행장애.CmbEnabled AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.E_Bohaeng, "노인신체기능검사보행장애", 0, 0) Then
            errorCallback.Invoke(노인신체기능검사보행장애.cmbvalue1)
            Return False
        ElseIf 노인신체기능검사평형성.CmbEnabled AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.E_Equity, "노인신체기능검사평형성 검사방법", 0, 0) Then
            errorCallback.Invoke(노인신체기능검사평형성.cmbvalue1)
            Return False
        ElseIf 노인신체기능검사평형성.TxtEnabled2 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.E_EquityResult,
                "노인신체검사 형평성검사결과",
                1, 99) Then
            errorCallback.Invoke(노인신체기능검사평형성.txtValue2)
            Return False
        End If

        Return True
    End Function
    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        CommitModel(general)
        Return True
    End Function
    Private Sub CommitModel(general As ExamGeneralModel)

        ' ParseInteger turns the text editor values into integers; the two combos store their item
        ' keys directly.
        general.E_Hajigineung = ConvertModule.ParseInteger(노인신체기능검사하지기능.Value1)
        general.E_Bohaeng = 노인신체기능검사보행장애.CmbValue
        general.E_Equity = 노인신체기능검사평형성.CmbValue
        general.E_EquityResult = ConvertModule.ParseInteger(노인신체기능검사평형성.Value2)
    End Sub
    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        노인신체기능검사하지기능.Value1 = ConvertModule.ConvertEmpty(general.E_Hajigineung)
        노인신체기능검사보행장애.CmbValue = general.E_Bohaeng
        노인신체기능검사평형성.CmbValue = general.E_Equity
        노인신체기능검사평형성.Value2 = ConvertModule.ConvertEmpty(general.E_EquityResult)
        Return True
    End Function
    Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        노인신체기능검사하지기능.Value1 = Nothing
        노인신체기능검사보행장애.CmbValue = Nothing
        노인신체기능검사평형성.CmbValue = Nothing
        노인신체기능검사평형성.Value2 = Nothing

    End Sub
    ''' <summary>
    ''' The first argument of each item ("1", "2", "3") is the value that goes into the model and
    ''' that the leg function handler assigns.
    ''' </summary>
    Private Sub AddComboBoxItems()

        노인신체기능검사보행장애.AddCmbItem("1", "1. 유", "유")
        노인신체기능검사보행장애.AddCmbItem("2", "2. 무", "무")
        노인신체기능검사보행장애.AddCmbItem("3", "3. 검사불가", "검사불가")
        노인신체기능검사평형성.AddCmbItem("1", "1. 눈감은상태", "눈감은상태")
        노인신체기능검사평형성.AddCmbItem("2", "2. 눈뜬상태", "눈뜬상태")
    End Sub


    Private Sub 노인신체기능검사하지기능_TextValue1_EditValueChanged(sender As Object, e As EventArgs) Handles 노인신체기능검사하지기능.TextValue1EditValueChanged
        Dim btn As TextEdit = DirectCast(sender, TextEdit)
        Dim isEmpty As Boolean = StringModule.IsEmpty(btn.EditValue) OrElse btn.EditValue = "0"
        If Not StringModule.IsEmpty(노인신체기능검사하지기능.Value1) Then
            Dim num As Integer = ConvertModule.ParseInteger(노인신체기능검사하지기능.Value1)
            ' The bounds are inclusive: 15 selects "2" (무), while 9 or 21 select "1" (유).
            If num >= 10 AndAlso num <= 20 Then
                노인신체기능검사보행장애.CmbValue = "2"
            Else
                노인신체기능검사보행장애.CmbValue = "1"
            End If
            ' The label text comes from EvaluateLegFunctionality on the decimal value.
            Dim value As Decimal = ConvertModule.ParseDecimal(노인신체기능검사하지기능.Value1)
            Me.lbunit.Text = ConvertModule.EvaluateLegFunctionality(value)

        End If
        ' The label is hidden when the edited text is empty or exactly "0", even though "0" still
        ' sets the gait combo to "1".
        Me.lbunit.Visible = Not isEmpty

    End Sub

End Class
