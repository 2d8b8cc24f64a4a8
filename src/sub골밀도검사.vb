' A data-entry control for one exam section that moves values between its controls and an
' ExamGeneralModel through ISetModel. The constructor fills the combo items. LoadModel copies
' model fields into the controls, SetModel copies them back, and Clear empties the controls.
' ValidModel checks the model's fields, not the controls, so it judges whatever was last
' committed. Choosing a method turns the T-score box on only for "1", and choosing "3" or "5"
' swaps the result combo's labels.
Imports tallaLia.Models
Imports cspModCommon


Public Class sub골밀도검사
    Implements ISetModel(Of ExamGeneralModel)

    Public Sub New()
        ' 디자이너에서 지원되는 호출입니다.
        InitializeComponent()

        ' Items are added only after InitializeComponent because the combo controls must exist
        ' first.
        AddComboBoxItems()
        FocusTest(Me)
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    ''' <summary>
    ''' Only enabled controls are checked. The first failure passes its control to errorCallback and
    ''' returns False.
    ''' </summary>
    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel
        If 골밀도검사검사의뢰여부.CmbEnabled _
        AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.G_Request, "골밀도 검사의뢰여부") Then
            errorCallback(골밀도검사검사의뢰여부.cmbvalue1)
            Return False
        End If

        If 골밀도검사의뢰기관기호.CmbEnabled Then
            If Not ValidateModule.ValidNumericAndNonNegative(general.G_Yoyangkiho, "의뢰기관기호") Then
                errorCallback(골밀도검사의뢰기관기호.cmbvalue1)
                Return False
            End If

            ' This runs after the numeric check, so "1234567" passes as numeric but is rejected
            ' here (length 7 < 8). This path shows Msg instead of calling errorCallback.
            If general.G_Yoyangkiho.Length < 8 Then
                Msg("의뢰기관기호를 확인해주세요..!")
                Return False
            End If
        End If

        ' Each branch returns, so this ElseIf chain acts like sequential checks. A control that is
        ' disabled or valid falls through to the next test.
        If 골밀도검사검사방법.CmbEnabled _
        AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.G_Bonemethod, "골밀도 검사방법") Then
            errorCallback(골밀도검사검사방법.cmbvalue1)
            Return False
        ElseIf 골밀도검사측정부위.CmbEnabled _
        AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.G_Measurementsite, "골밀도 측정부위") Then
            errorCallback(골밀도검사측정부위.cmbvalue1)
            Return False
        ElseIf 골밀도검사T점수.TxtEnabled1 _
        AndAlso general.G_Bonemethod = "1" _
        AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.G_Scoret.ToString().TrimStart("-"c), "T 점수") Then
            ' The T-score may be negative, so a leading minus is stripped before the non-negative
            ' test. For example, -1.5 is checked as "1.5".
            errorCallback(골밀도검사T점수.txtValue1)
            Return False

        ElseIf 골밀도검사검사결과.TxtEnabled1 _
        AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.G_Boneresult, "골밀도 검사결과") Then
            errorCallback(골밀도검사검사결과.txtValue1)
            Return False
        End If

        Return True
    End Function

    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        CommitModel(general)

        Return True
    End Function

    ''' <summary>
    ''' The model is overwritten from every control, whatever the control's enabled state.
    ''' </summary>
    Private Sub CommitModel(general As ExamGeneralModel)
        general.G_Request = 골밀도검사검사의뢰여부.CmbValue
        general.G_Yoyangkiho = 골밀도검사의뢰기관기호.Value1
        general.G_Bonemethod = 골밀도검사검사방법.CmbValue
        general.G_Measurementsite = 골밀도검사측정부위.CmbValue
        general.G_Scoret = 골밀도검사T점수.Value1.ParseDecimal()
        general.G_Boneresult = 골밀도검사검사결과.CmbValue
    End Sub


    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        골밀도검사검사의뢰여부.CmbValue = general.G_Request
        골밀도검사의뢰기관기호.Value1 = general.G_Yoyangkiho
        골밀도검사검사방법.CmbValue = general.G_Bonemethod
        골밀도검사측정부위.CmbValue = general.G_Measurementsite

        ' Only method "1" shows a T-score. A stored 0.0 gives "0.0", which becomes "00" once the
        ' dot is removed, so the box is left empty.
        If general.G_Bonemethod = "1" Then '골밀도 검사 T점수
            골밀도검사T점수.TxtEnabled1 = True
            골밀도검사T점수.Value1 = If(general.G_Scoret.ToString().Replace(".", "") = "00", Nothing, general.G_Scoret.ToString())
        Else
            골밀도검사T점수.TxtEnabled1 = False
            골밀도검사T점수.Value1 = Nothing
        End If

        골밀도검사검사결과.CmbValue = general.G_Boneresult

        ' This always returns True.
        Return True
    End Function

    ''' <summary>
    ''' Enabled states and the result combo's current item set are left unchanged.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear

        골밀도검사검사의뢰여부.CmbValue = Nothing
        골밀도검사의뢰기관기호.Value1 = Nothing
        골밀도검사검사방법.CmbValue = Nothing
        골밀도검사측정부위.CmbValue = Nothing
        골밀도검사T점수.Value1 = Nothing
        골밀도검사검사결과.CmbValue = Nothing

    End Sub

    ''' <summary>
    ''' The result items here match the non-change branch of ChangeAddComboitem.
    ''' </summary>
    Private Sub AddComboBoxItems()

        골밀도검사검사의뢰여부.AddCmbItem("1", "1. 자체검사", "자체검사")
        골밀도검사검사의뢰여부.AddCmbItem("2", "2. 의뢰검사", "의뢰검사")
        골밀도검사검사방법.AddCmbItem("1", "1. DEXA", "DEXA")
        골밀도검사검사방법.AddCmbItem("2", "2. pDEXA", "pDEXA")
        골밀도검사검사방법.AddCmbItem("3", "3. QCT", "QCT")
        골밀도검사검사방법.AddCmbItem("4", "4. QUS", "QUS")
        골밀도검사검사방법.AddCmbItem("5", "5. pQCT", "pQCT")
        골밀도검사측정부위.AddCmbItem("1", "1. 일반", "일반")

        골밀도검사검사결과.AddCmbItem("1", "1. -1.0이상", "-1.0이상")
        골밀도검사검사결과.AddCmbItem("2", "2. -1.0~-2.5초과", "-1.0~-2.5초과")
        골밀도검사검사결과.AddCmbItem("3", "3. -2.5이하", "-2.5이하")

    End Sub

    ''' <summary>
    ''' The list is cleared first so the two sets never mix. Both sets reuse codes 1–3, so a stored
    ''' G_Boneresult keeps its code but is shown with the other set's labels.
    ''' </summary>
    Private Sub ChangeAddComboitem(isChange As Boolean)
        골밀도검사검사결과.Items.Clear()
        If isChange Then
            골밀도검사검사결과.AddCmbItem("1", "1. 120초과", "120초과")
            골밀도검사검사결과.AddCmbItem("2", "2. 80-120", "80-120")
            골밀도검사검사결과.AddCmbItem("3", "3. 80 미만", "80 미만")
        Else
            골밀도검사검사결과.AddCmbItem("1", "1. -1.0이상", "-1.0이상")
            골밀도검사검사결과.AddCmbItem("2", "2. -1.0~-2.5초과", "-1.0~-2.5초과")
            골밀도검사검사결과.AddCmbItem("3", "3. -2.5이하", "-2.5이하")
        End If
    End Sub

    Private Sub 골밀도검사검사방법_ComboBox_EditValueChanged(sender As Object, e As EventArgs) Handles 골밀도검사검사방법.ComboBoxEditValueChanged
        '골밀도검사
        If 골밀도검사검사방법.CmbValue = "1" Then '골밀도 검사 T점수
            골밀도검사T점수.TxtEnabled1 = True
        Else
            골밀도검사T점수.TxtEnabled1 = False
            골밀도검사T점수.Value1 = Nothing
        End If

        ' Codes "3" and "5" (QCT and pQCT in the method list) select the 120/80 scale. Every other
        ' code selects the -1.0/-2.5 scale.
        Dim isChange As Boolean = (골밀도검사검사방법.CmbValue = "3" OrElse 골밀도검사검사방법.CmbValue = "5")
        ChangeAddComboitem(isChange)
    End Sub

End Class
