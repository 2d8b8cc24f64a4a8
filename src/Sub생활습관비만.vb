' Edits the obesity section of a lifestyle exam, mapping three item combos, an evaluation combo
' and seven prescription checkboxes to an ExamOverWeightModel and back. LoadModel fills the
' controls from the repository and stores the loaded model in _prevData as the baseline. SetModel
' snapshots the screen, and CheckDataChanged compares that snapshot with _prevData. Save persists
' only when the screen differs from the baseline, sets the section status, offers to copy the
' evaluation into the lifestyle prescription, and then makes the saved model the new baseline.
' LoadModel or Save must run before any change check, so that _prevData is set.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports cspModCommon
Imports tallaLia.Models

Public Class Sub생활습관비만
    Inherits XtraUserControl
    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    ''' <summary>
    ''' Baseline for change detection, replaced by both LoadModel and a successful Save.
    ''' </summary>
    Private _prevData As ExamOverWeightModel

    ''' <summary>
    ''' Builds a new model from the current control values and writes nothing. Inuser and UpUser
    ''' both get the logged-in user's ID.
    ''' </summary>
    Public Function SetModel(inJuk As ExamInjukModel)
        Dim model As ExamOverWeightModel = New ExamOverWeightModel With {
                .Eiauto = inJuk.Auto,
                .Inuser = Main.MUsrR.ID,
                .UpUser = Main.MUsrR.ID,
                .Item1 = ToolItems1.CmbValue,
                .Item2 = ToolItems2.CmbValue,
                .Item3 = ToolItems3.CmbValue,
                .Evaluation = ToolEvaluation.CmbValue,
                .Prescription1 = GetChk(chkPrescription1),
                .Prescription2 = GetChk(chkPrescription2),
                .Prescription3 = GetChk(chkPrescription3),
                .Prescription4 = GetChk(chkPrescription4),
                .Prescription5 = GetChk(chkPrescription5),
                .Prescription6 = GetChk(chkPrescription6),
                .Prescription7 = GetChk(chkPrescription7)
            }
        Return model
    End Function

    ''' <summary>
    ''' True when the screen no longer matches the baseline, as judged by the model's IsCompare.
    ''' </summary>
    Private Function CheckDataChanged(inJuk As ExamInjukModel) As Boolean
        Dim curModel As ExamOverWeightModel = SetModel(inJuk)
        Return Not _prevData.IsCompare(curModel)
    End Function

    ''' <summary>
    ''' With no changes it returns No without a prompt. Yes saves without a validation callback, so
    ''' status can only become "1" or "0". No reloads the stored record and discards the edits.
    ''' Cancel is returned unchanged.
    ''' </summary>
    Public Function SaveOfMove(inJuk As ExamInjukModel, Optional title As String = Nothing) As DialogResult
        If CheckDataChanged(inJuk) = False Then Return DialogResult.No
        Dim result As DialogResult = modCommon.Msg($"작성중인 {title} 내용이 있습니다. 저장하시겠습니까?", MessageBoxButtons.YesNoCancel)
        If result = DialogResult.Yes Then
            Save(inJuk)
        ElseIf result = DialogResult.No Then
            LoadModel(inJuk)
        End If
        Return result
    End Function
    ''' <summary>
    ''' Validation runs only when a callback is given. Status depends on that and on SaveCheckData:
    ''' validated and complete gives "2", complete but unvalidated gives "1", and incomplete gives
    ''' "0".
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing)
        Dim useValid As Boolean = onValidError IsNot Nothing

        Dim model As ExamOverWeightModel = SetModel(inJuk)
        If useValid AndAlso ValidModel(model, onValidError) = False Then
            Return False
        End If

        ' This check comes after validation, so an unchanged screen skips the repository save and the
        ' prescription prompt; a validated save still raises the status of a complete record to "2".
        If CheckDataChanged(inJuk) = False Then
            If useValid AndAlso model.SaveCheckData(model) Then ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "비만", "2")
            Return True
        End If

        ' Only reached when the screen differs from the baseline.
        ExamOverWeightRepository.Save(model)
        If model.SaveCheckData(model) Then
            If useValid Then
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "비만", "2")
            Else
                ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "비만", "1")
            End If
        Else
            ConvertModule.SaveAllLifeStyleStatus(inJuk.Auto, "비만", "0")
        End If

        ' When there is no prescription row yet, a new one keyed to the same exam is built and is
        ' only stored if the user accepts the prompt below.
        Dim prescription = ExamRxLifeStyleRepository.FindByEiAuto(model.Eiauto)
        If prescription Is Nothing Then
            prescription = New ExamRxLifeStyleModel() With {
                .Eiauto = model.Eiauto
            }
        End If
        ' 체중값 수정
        If model.Evaluation <> prescription.Ow1 Then
            If modCommon.Msg("생활습관(비만) 체중값이 변경 되었습니다. 비만 처방전 체중값을 수정 하시겠습니까..?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                prescription.Ow1 = model.Evaluation
                ExamRxLifeStyleRepository.Save(prescription)
            End If
        End If

        ' The saved snapshot becomes the baseline, so an immediate SaveOfMove finds nothing
        ' changed.
        _prevData = model
        Return True
    End Function

    Public Function LoadModel(inJuk As ExamInjukModel) As ExamOverWeightModel
        ' Clearing first resets every control, including the checkbox colours through their
        ' CheckedChanged handler, before the stored values are applied.
        Clear()

        Dim model = ExamOverWeightRepository.FindByEiAuto(inJuk.Auto)
        ' With no stored record, an empty model fills the controls and also becomes the baseline.
        If model Is Nothing Then
            model = New ExamOverWeightModel()
        End If

        ToolItems1.CmbValue = model.Item1
        ToolItems2.CmbValue = model.Item2
        ToolItems3.CmbValue = model.Item3

        ToolEvaluation.CmbValue = model.Evaluation

        chkPrescription1.Checked = SetChk(model.Prescription1)
        chkPrescription2.Checked = SetChk(model.Prescription2)
        chkPrescription3.Checked = SetChk(model.Prescription3)
        chkPrescription4.Checked = SetChk(model.Prescription4)
        chkPrescription5.Checked = SetChk(model.Prescription5)
        chkPrescription6.Checked = SetChk(model.Prescription6)
        chkPrescription7.Checked = SetChk(model.Prescription7)

        _prevData = model
        Return model
    End Function

    ''' <summary>
    ''' Resets only the controls. _prevData is untouched, so a later change check still compares
    ''' against the last load or save.
    ''' </summary>
    Public Sub Clear()
        ToolItems1.CmbValue = Nothing
        ToolItems2.CmbValue = Nothing
        ToolItems3.CmbValue = Nothing

        ToolEvaluation.CmbValue = Nothing

        chkPrescription1.Checked = False
        chkPrescription2.Checked = False
        chkPrescription3.Checked = False
        chkPrescription4.Checked = False
        chkPrescription5.Checked = False
        chkPrescription6.Checked = False
        chkPrescription7.Checked = False
    End Sub

    ''' <summary>
    ''' Checks item 1, item 2, item 3 and then the evaluation, stopping at the first empty one. It
    ''' shows a message and passes that control to the callback. Prescriptions are not checked.
    ''' </summary>
    Public Function ValidModel(ByVal overWeight As ExamOverWeightModel, errorCallback As Action(Of Control)) As Boolean
        If StringModule.IsEmpty(overWeight.Item1) Then
            modCommon.Msg("생활습관(비만) 1 번 항목을 확인해주세요..! ")
            errorCallback.Invoke(ToolItems1.cmb)
            Return False
        End If

        If StringModule.IsEmpty(overWeight.Item2) Then
            modCommon.Msg("생활습관(비만) 2 번 항목을 확인해주세요..! ")
            errorCallback.Invoke(ToolItems2.cmb)
            Return False
        End If

        If StringModule.IsEmpty(overWeight.Item3) Then
            modCommon.Msg("생활습관(비만) 3 번 항목을 확인해주세요..! ")
            errorCallback.Invoke(ToolItems3.cmb)
            Return False
        End If

        If StringModule.IsEmpty(overWeight.Evaluation) Then
            modCommon.Msg("생활습관(비만) [평가]를 확인해주세요..! ")
            errorCallback.Invoke(ToolEvaluation.cmbvalue1)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' One handler serves all seven checkboxes. Ticked boxes turn orange-red and unticked ones turn
    ''' dark grey (27, 27, 27), so loaded and cleared values are coloured the same way as user
    ''' clicks.
    ''' </summary>
    Private Sub chkPrescription1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrescription1.CheckedChanged, chkPrescription2.CheckedChanged,
            chkPrescription3.CheckedChanged, chkPrescription4.CheckedChanged, chkPrescription5.CheckedChanged, chkPrescription6.CheckedChanged, chkPrescription7.CheckedChanged
        Dim check As CheckEdit = DirectCast(sender, CheckEdit)
        If check.Checked Then
            check.ForeColor = Color.OrangeRed
        Else
            check.ForeColor = Color.FromArgb(27, 27, 27)
        End If
    End Sub
End Class
