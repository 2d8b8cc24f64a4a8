' A user control that moves blood-test values between its editor controls and an ExamGeneralModel.
' LoadModel fills the editors from the model and caches the record found by EiAuto. SetModel
' copies editor text back through the ConvertModule parsers. ValidModel range-checks the model's
' values, not the editors, so it reflects screen input only after SetModel has committed it. Edit
' handlers keep LDL and eGFR derived from other fields, and the eGFR handler does nothing until
' LoadModel has set _injuk.
Imports tallaLia.Models

Public Class sub혈액검사
    Implements ISetModel(Of ExamGeneralModel)

    ''' <summary>
    ''' Set only by LoadModel; while it is Nothing, eGFRCalculateCKD_EPI skips its work, so
    ''' creatinine edits before the first load leave the eGFR value untouched.
    ''' </summary>
    Private _injuk As ExamInjukModel

    ''' <summary>
    ''' The combo item is added here so that the value "3" assigned in LoadModel has an item to
    ''' select.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddComboBoxItems()
    End Sub

    ''' <summary>
    ''' An eight-digit year-month-day string for the current date, used as the reference date when
    ''' computing age.
    ''' </summary>
    Private ReadOnly Property Ymd As String
        Get
            Return Format(DateTime.Now, "yyyyMMdd")
        End Get
    End Property

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, returning False and handing that
    ''' field's editor to errorCallback; a field whose editor is disabled is skipped.
    ''' </summary>
    Public Function ValidModel(general As ExamGeneralModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGeneralModel).ValidModel

        ' For example, a hemoglobin of 30 lies outside 1 to 25, so txtValue1 goes to the callback
        ' and nothing after this is checked.
        If 혈액검사혈색소.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Hemoglobin, "혈색소", 1, 25) Then
            errorCallback(혈액검사혈색소.txtValue1)
            Return False
        End If

        If 혈액검사공복혈당.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_FastingGlucose, "공복혈당", 1, 999) Then
            errorCallback(혈액검사공복혈당.txtValue1)
            Return False
        End If

        If 혈액검사총콜레스테롤.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_TotalCholesterol, "총콜레스테롤", 0, 9999) Then
            errorCallback(혈액검사총콜레스테롤.txtValue1)
            Return False
        End If

        If 혈액검사HDL.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Hdl, "HDL-콜레스테롤", 1, 9999) Then
            errorCallback(혈액검사HDL.txtValue1)
            Return False
        End If

        If 혈액검사중성지방.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_NeutralFat, "중성지방", 1, 9999) Then
            errorCallback(혈액검사중성지방.txtValue1)
            Return False
        End If

        If 혈액검사LDL.TxtEnabled2 AndAlso 혈액검사LDL.TxtEnabled2 Then
            If Not 혈액검사LDL.TxtEnabled2 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Ldl, "LDL-콜레스테롤", 1, 9999) Then
                errorCallback(혈액검사LDL.txtValue1)
                Return False
            End If

            ' The measured LDL value is required only at neutral fat of 400 or more, the same
            ' threshold the edit handler uses to enable that editor.
            If general.C_NeutralFat >= 400 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_LdlValue, "LDL 콜레스테롤 실측정값", 1, 9999) Then
                errorCallback(혈액검사LDL.txtValue2)
                Return False
            End If
        End If

        ' The bounds 0.1 and 999.9 fit the one-decimal mask on this editor.
        If 혈액검사혈청크레아티닌.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_SerumCreatinine, "혈청크레아티닌", 0.1, 999.9) Then
            errorCallback(혈액검사혈청크레아티닌.txtValue1)
            Return False
        End If

        If 혈액검사AST.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Ast, "AST(SGOT)", 1, 9999) Then
            errorCallback(혈액검사AST.txtValue1)
            Return False
        End If

        If 혈액검사ALT.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Alt, "ALT(SGPT)", 1, 9999) Then
            errorCallback(혈액검사ALT.txtValue1)
            Return False
        End If

        If 혈액검사GTP.TxtEnabled1 AndAlso Not ValidateModule.ValidNumericAndNonNegative(general.C_Gtp, "감마지피티(y-GFR)", 1, 9999) Then
            errorCallback(혈액검사GTP.txtValue1)
            Return False
        End If

        ' After SetConditionEnabled has run, TxtEnabled2 here is False, so both eGFR checks are
        ' skipped.
        If 혈액검사신사구체여과율.CmbEnabled AndAlso 혈액검사신사구체여과율.TxtEnabled2 Then
            If Not ValidateModule.ValidNumericAndNonNegative(general.C_Gfr, "신사구체 여과율 산출방법", 0, 0) Then
                errorCallback(혈액검사신사구체여과율.cmbvalue1)
                Return False
            End If

            If Not ValidateModule.ValidNumericAndNonNegative(general.C_GfrValue, "신사구체 여과율", 1, 9999) Then
                errorCallback(혈액검사신사구체여과율.txtValue2)
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Always returns True; no validation happens here.
    ''' </summary>
    Public Function SetModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).SetModel
        CommitModel(general)
        Return True
    End Function

    ''' <summary>
    ''' Every field is overwritten, including fields whose editors are disabled.
    ''' </summary>
    Private Sub CommitModel(general As ExamGeneralModel)
        general.C_Hemoglobin = ConvertModule.ParseDecimal(혈액검사혈색소.Value1)
        general.C_FastingGlucose = ConvertModule.ParseInteger(혈액검사공복혈당.Value1)
        general.C_TotalCholesterol = ConvertModule.ParseInteger(혈액검사총콜레스테롤.Value1)
        general.C_NeutralFat = ConvertModule.ParseInteger(혈액검사중성지방.Value1)
        general.C_Hdl = ConvertModule.ParseInteger(혈액검사HDL.Value1)
        general.C_Ldl = ConvertModule.ParseInteger(혈액검사LDL.Value1)
        general.C_LdlValue = ConvertModule.ParseInteger(혈액검사LDL.Value2)
        general.C_SerumCreatinine = ConvertModule.ParseDecimal(혈액검사혈청크레아티닌.Value1)
        general.C_Ast = ConvertModule.ParseInteger(혈액검사AST.Value1)
        general.C_Alt = ConvertModule.ParseInteger(혈액검사ALT.Value1)
        general.C_Gtp = ConvertModule.ParseInteger(혈액검사GTP.Value1)
        ' Written as "3" whatever the combo shows, matching the only item the combo holds.
        general.C_Gfr = "3"
        general.C_GfrValue = ConvertModule.ParseAny(Of Integer)(혈액검사신사구체여과율.Value2)
    End Sub

    Public Function LoadModel(general As ExamGeneralModel) As Boolean Implements ISetModel(Of ExamGeneralModel).LoadModel
        ' The fetched record supplies Jumin for the eGFR age and sex. If setting the editors below
        ' raises their edit events, the stored C_GfrValue still ends up shown, because it is
        ' assigned last.
        _injuk = ExamInjukRepository.FindjuminList(general.EiAuto)

        혈액검사혈색소.Value1 = ConvertModule.ConvertEmpty(general.C_Hemoglobin)
        혈액검사공복혈당.Value1 = ConvertModule.ConvertEmpty(general.C_FastingGlucose)
        혈액검사총콜레스테롤.Value1 = ConvertModule.ConvertEmpty(general.C_TotalCholesterol)
        혈액검사중성지방.Value1 = ConvertModule.ConvertEmpty(general.C_NeutralFat)
        혈액검사HDL.Value1 = ConvertModule.ConvertEmpty(general.C_Hdl)
        혈액검사LDL.Value1 = ConvertModule.ConvertEmpty(general.C_Ldl)
        혈액검사LDL.Value2 = ConvertModule.ConvertEmpty(general.C_LdlValue)
        혈액검사혈청크레아티닌.Value1 = ConvertModule.ConvertEmpty(general.C_SerumCreatinine)
        혈액검사AST.Value1 = ConvertModule.ConvertEmpty(general.C_Ast)
        혈액검사ALT.Value1 = ConvertModule.ConvertEmpty(general.C_Alt)
        혈액검사GTP.Value1 = ConvertModule.ConvertEmpty(general.C_Gtp)
        혈액검사신사구체여과율.CmbValue = "3"
        혈액검사신사구체여과율.Value2 = ConvertModule.ConvertEmpty(general.C_GfrValue)

        Return True
    End Function

    ''' <summary>
    ''' Clears the editors only; _injuk keeps the last loaded record.
    ''' </summary>
    Public Sub Clear() Implements ISetModel(Of ExamGeneralModel).Clear
        혈액검사혈색소.Value1 = Nothing
        혈액검사공복혈당.Value1 = Nothing
        혈액검사총콜레스테롤.Value1 = Nothing
        혈액검사중성지방.Value1 = Nothing
        혈액검사HDL.Value1 = Nothing
        혈액검사LDL.Value1 = Nothing
        혈액검사LDL.Value2 = Nothing
        혈액검사혈청크레아티닌.Value1 = Nothing
        혈액검사AST.Value1 = Nothing
        혈액검사ALT.Value1 = Nothing
        혈액검사GTP.Value1 = Nothing
        혈액검사신사구체여과율.CmbValue = Nothing
        혈액검사신사구체여과율.Value2 = Nothing
    End Sub

    Private Sub AddComboBoxItems()
        혈액검사신사구체여과율.AddCmbItem("3", "3. CKD-EPI", "CKD-EPI")
    End Sub

    ''' <summary>
    ''' The calculated LDL editor is always disabled, and the eGFR value editor is disabled because
    ''' it is computed. The LDL measured-value editor follows isEnabled here, but the next edit of
    ''' neutral fat, total cholesterol or HDL resets it by the 400 threshold.
    ''' </summary>
    Public Sub SetConditionEnabled(isEnabled As Boolean)
        혈액검사총콜레스테롤.TxtEnabled1 = isEnabled
        혈액검사HDL.TxtEnabled1 = isEnabled
        혈액검사중성지방.TxtEnabled1 = isEnabled
        혈액검사LDL.TxtEnabled1 = False
        혈액검사LDL.TxtEnabled2 = isEnabled
        혈액검사신사구체여과율.TxtEnabled2 = False
    End Sub

    ''' <summary>
    ''' Shared by three editors, so a change to any input recomputes LDL. For example, neutral fat
    ''' 450 enables Value2 and clears Value1. Neutral fat 150 clears Value2 and fills Value1 from
    ''' CalculateLDL of total cholesterol, neutral fat and HDL.
    ''' </summary>
    Private Sub 혈액검사중성지방_TextValue1_EditValueChanged(sender As Object, e As EventArgs) Handles 혈액검사중성지방.TextValue1EditValueChanged, 혈액검사총콜레스테롤.TextValue1EditValueChanged, 혈액검사HDL.TextValue1EditValueChanged
        Dim LdlTextEnable = ConvertModule.ParseInteger(혈액검사중성지방.Value1) >= 400
        혈액검사LDL.TxtEnabled2 = LdlTextEnable

        If 혈액검사LDL.TxtEnabled2 Then
            혈액검사LDL.Value1 = Nothing
        ElseIf Not LdlTextEnable AndAlso Not LdlTextEnable Then
            혈액검사LDL.Value2 = ""

            ' These values are parsed as Decimal here, while CommitModel parses the same editors
            ' as Integer.
            Dim CTC As Decimal = ConvertModule.ParseDecimal(혈액검사총콜레스테롤.Value1)
            Dim TG As Decimal = ConvertModule.ParseDecimal(혈액검사중성지방.Value1)
            Dim HDL As Decimal = ConvertModule.ParseDecimal(혈액검사HDL.Value1)
            Dim LDLcholesterol4 = CalculateModule.CalculateLDL(CTC, TG, HDL)

            혈액검사LDL.Value1 = LDLcholesterol4.ToString
        End If
    End Sub

    ''' <summary>
    ''' Reselecting the method recomputes eGFR from the current creatinine.
    ''' </summary>
    Private Sub 혈액검사신사구체여과율_ComboBox_EditValueChanged(sender As Object, e As EventArgs) Handles 혈액검사신사구체여과율.ComboBoxEditValueChanged
        eGFRCalculateCKD_EPI()
    End Sub

    ''' <summary>
    ''' Each creatinine edit recomputes eGFR immediately.
    ''' </summary>
    Private Sub 혈액검사혈청크레아티닌_TextValue1_EditValueChanged(sender As Object, e As EventArgs) Handles 혈액검사혈청크레아티닌.TextValue1EditValueChanged
        eGFRCalculateCKD_EPI()
    End Sub

    ''' <summary>
    ''' Runs only once a record is loaded and the combo shows "3". The result overwrites Value2.
    ''' </summary>
    Private Sub eGFRCalculateCKD_EPI()
        If _injuk IsNot Nothing AndAlso 혈액검사신사구체여과율.CmbValue = "3" Then

            ' Age is taken from at most the first three characters of NaiGaesan's result for
            ' today's date and the stored Jumin.
            Dim age = ConvertModule.ParseInteger(Strings.Left(cspModCommon.modCommon.NaiGaesan(Ymd, _injuk.Jumin), 3))
            Dim sex = cspModCommon.modCommon.sexSeek(_injuk.Jumin)
            Dim creatinine = ConvertModule.ParseAny(Of Decimal)(혈액검사혈청크레아티닌.Value1)

            혈액검사신사구체여과율.Value2 = CalculateModule.CalculateCKD_EPI2009(creatinine, age, sex)
        End If
    End Sub
End Class
