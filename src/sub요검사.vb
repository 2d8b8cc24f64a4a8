' A user control that edits the urine protein result of an ExamGeneralModel through ISetModel.
' LoadModel shows the stored value, SetModel copies the combo back, ValidModel checks it only
' while the combo is enabled, and Clear empties it.
Imports tallaLia.Models

Public Class sub요검사

    Implements ISetModel(Of ExamGeneralModel)

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        AddComboBoxItems()
        FocusTest(Me)
    End Sub

    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        ' Reads the model's value, so SetModel must run before this to check the current
        ' selection.
        If 요검사요단백.CmbEnabled AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.B_Yodanbaeg, "요단백", 0, 0) Then
            errorCallback.Invoke(요검사요단백.cmbvalue1)
            Return False
        End If
        Return True
    End Function


    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        CommitModel(general)
        Return True
    End Function
    Private Sub CommitModel(general As ExamGeneralModel)
        general.B_Yodanbaeg = 요검사요단백.CmbValue

    End Sub
    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        요검사요단백.CmbValue = general.B_Yodanbaeg
        Return True
    End Function
    ''' <summary>
    ''' Being Private, Clear can only be reached through an ISetModel reference.
    ''' </summary>
    Private Sub clear() Implements ISetModel(Of ExamGeneralModel).Clear
        요검사요단백.CmbValue = Nothing
    End Sub
    ''' <summary>
    ''' The keys "1" to "6" are what B_Yodanbaeg stores.
    ''' </summary>
    Private Sub AddComboBoxItems()
        요검사요단백.AddCmbItem("1", "1. 음성", "음성")
        요검사요단백.AddCmbItem("2", "2.  ± ", "±")
        요검사요단백.AddCmbItem("3", "3. +1", "+1")
        요검사요단백.AddCmbItem("4", "4. +2", "+2")
        요검사요단백.AddCmbItem("5", "5. +3", "+3")
        요검사요단백.AddCmbItem("6", "6. +4", "+4")
    End Sub

End Class
