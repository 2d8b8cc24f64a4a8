' Shows a cancer screening questionnaire on a designer-built control, fills its answers from a
' stored record and builds a record from them again for saving. Loading goes from ListLoad (or
' ApiLoadCancerQuestion for a model that is already in hand) into SetCancerModel, which copies
' each field onto a child control. Saving goes from Save into CreateModel, which reads the same
' controls back, then through the optional ValidateModel and on to SaveManager. ValidateModel
' stops at the first empty required answer by throwing a CancerException, which its catch block
' throws again with an on-screen control attached. The examinee's Sex field and several combo
' change handlers decide which rows are enabled and which rows are required, so CreateModel,
' SetCancerModel, Clear and the validation order must all cover the same controls.
Imports tallaLia.Models
Imports tallaLia.Shareds

''' <summary>
''' Holds no questionnaire state of its own apart from _info; every answer lives in the child
''' controls, so the controls are the single source for both loading and saving.
''' </summary>
Public Class User암검진문진표
    ''' <summary>
    ''' Search context from the most recent ListLoad call; it is replaced on each call and is not
    ''' cleared by Clear.
    ''' </summary>
    Dim _info As CombinedSearchKind

    ''' <summary>
    ''' Runs the designer setup first, so every child control exists before anything else touches
    ''' it.
    ''' </summary>
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' Must come after InitializeComponent because it receives this control, and the child
        ' controls it works on are only created by the designer call.
        DrawModule.SetFocusBorderColorEvents(Me)
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    ''' <summary>
    ''' Touch Listener 로 Save 호출될때
    ''' </summary>
    ''' <param name="inJuk">불러오기된 InJuk 모델</param>
    ''' <param name="validate">입력값 검증 여부</param>
    ''' <returns>성공여부</returns>
    Public Function Save(inJuk As ExamInjukModel, Optional validate As Boolean = False) As Object
        ' A missing examinee record ends the save at once with False, before inJuk.Auto is read;
        ' the Object return type means callers receive a boxed Boolean.
        If inJuk Is Nothing Then
            Return False
        End If
        ' The model is a snapshot of the controls at this moment, keyed by the examinee's Auto
        ' number; whatever SetInjuk returns is the model used for the rest of the save.
        Dim model As ExamCancerQuestionnaireModel = CreateModel(inJuk.Auto).SetInjuk(inJuk)

        ' Validation runs after the snapshot is taken, so it only gates the save and never changes
        ' the model. On the first empty required answer a CancerException leaves Save and nothing
        ' is written; when validate is False, partial or empty answers are saved as they stand.
        If validate Then
            ValidateModel(inJuk)
        End If

        ' The model check covers the case where SetInjuk hands back Nothing; in that case the save
        ' ends with False and SaveManager is never reached.
        If model Is Nothing OrElse inJuk Is Nothing Then
            Return False
        End If

        CancerQuestionAuto(model, inJuk)
        ' A new SaveManager is created for each save, so no state carries over between saves. An
        ' exception from SaveCancerQueationnaire propagates to the caller instead of producing
        ' False.
        Dim manager As New SaveManager()
        manager.SaveCancerQueationnaire(model)
        Return True
    End Function

    ''' <summary>
    ''' Loads the stored questionnaire for the examinee in info and always returns True, whether or
    ''' not a record was found.
    ''' </summary>
    Public Function ListLoad(info As CombinedSearchKind) As Boolean
        ' The context is stored before the lookup, so it is updated even if the lookup then
        ' throws.
        _info = info

        ' info and info.Injuk must both be non-null here; the examinee's Auto number is the only
        ' key used to find the record.
        ListLoadCancerQuestion(info.Injuk.Auto)
        Return True
    End Function

    ''' <summary>
    ''' Walks the questions in screen order and throws at the first empty required answer, so the
    ''' user is sent to one problem at a time. Follow-up fields are required only when their parent
    ''' answer has the value that enables them in the change handlers below; examinees whose Sex is
    ''' not "M" get extra required rows.
    ''' </summary>
    Private Sub ValidateModel(injuk As ExamInjukModel)
        ' Every message starts with this prefix, so the user can tell which questionnaire raised
        ' it.
        Dim replace = "[암]문진표"

        ' Only CancerException is caught; any other exception, including one from a control
        ' property, passes straight through to Save's caller.
        Try
            ' Question 1 always needs a combo choice; its free text becomes required only when the
            ' choice is "1", the same value that enables the text box in
            ' CancerTools1_ChangedCmbValue1.
            ThrowCancerIfEmpty(Me.CancerTools1.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항1, $"{replace} [1번 문항]을 확인해주세요.")
            If Me.CancerTools1.CmbValue1 = "1" Then
                ThrowCancerIfEmpty(Me.CancerTools1.TextValue, CancerException.CancerQuestionnaireEErrorType.문항1Text, $"{replace} [1번 문항 내용]를 입력해주세요.")
            End If

            ' Question 2 uses the same pattern with "2" as the trigger for the weight-loss value,
            ' matching CancerTools2_ChangedCmbValue1.
            ThrowCancerIfEmpty(Me.CancerTools2.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항2, $"{replace} [2번 문항]을 확인해주세요.")
            If Me.CancerTools2.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerTools2.TextUint, CancerException.CancerQuestionnaireEErrorType.문항2Text, $"{replace} [2번 문항 체중감소]를 입력해주세요.")
            End If

            ' Each family-history row (CancerQuestion3.CancerTools1 to CancerTools7) needs its
            ' first combo; when that combo is "2", all five relative combos in the row are
            ' required in order. For example, with the row answer "2", a self value filled in and
            ' the parents value empty, the check on the parents field throws and the sibling and
            ' child fields are not checked.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue1, CancerException.CancerQuestionnaireEErrorType.위암, $"{replace} [과거병력 위암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools1.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue2, CancerException.CancerQuestionnaireEErrorType.위암본인, $"{replace} [과거병력 위암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue3, CancerException.CancerQuestionnaireEErrorType.위암부모, $"{replace} [과거병력 위암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue4, CancerException.CancerQuestionnaireEErrorType.위암형제, $"{replace} [과거병력 위암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue5, CancerException.CancerQuestionnaireEErrorType.위암자매, $"{replace} [과거병력 위암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools1.CmbValue6, CancerException.CancerQuestionnaireEErrorType.위암자녀, $"{replace} [과거병력 위암자녀]을 확인해주세요.")
            End If

            ' The same row rule as above, applied to the second family-history row.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue1, CancerException.CancerQuestionnaireEErrorType.유방암, $"{replace} [과거병력 유방암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools2.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue2, CancerException.CancerQuestionnaireEErrorType.유방암본인, $"{replace} [과거병력 유방암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue3, CancerException.CancerQuestionnaireEErrorType.유방암부모, $"{replace} [과거병력 유방암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue4, CancerException.CancerQuestionnaireEErrorType.유방암형제, $"{replace} [과거병력 유방암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue5, CancerException.CancerQuestionnaireEErrorType.유방암자매, $"{replace} [과거병력 유방암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools2.CmbValue6, CancerException.CancerQuestionnaireEErrorType.유방암자녀, $"{replace} [과거병력 유방암자녀]을 확인해주세요.")
            End If

            ' The same row rule, applied to the third family-history row.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue1, CancerException.CancerQuestionnaireEErrorType.대장암, $"{replace} [과거병력 대장암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools3.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue2, CancerException.CancerQuestionnaireEErrorType.대장암본인, $"{replace} [과거병력 대장암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue3, CancerException.CancerQuestionnaireEErrorType.대장암부모, $"{replace} [과거병력 대장암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue4, CancerException.CancerQuestionnaireEErrorType.대장암형제, $"{replace} [과거병력 대장암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue5, CancerException.CancerQuestionnaireEErrorType.대장암자매, $"{replace} [과거병력 대장암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools3.CmbValue6, CancerException.CancerQuestionnaireEErrorType.대장암자녀, $"{replace} [과거병력 대장암자녀]을 확인해주세요.")
            End If

            ' The same row rule, applied to the fourth family-history row.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue1, CancerException.CancerQuestionnaireEErrorType.간암, $"{replace} [과거병력 간암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools4.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue2, CancerException.CancerQuestionnaireEErrorType.간암본인, $"{replace} [과거병력 간암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue3, CancerException.CancerQuestionnaireEErrorType.간암부모, $"{replace} [과거병력 간암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue4, CancerException.CancerQuestionnaireEErrorType.간암형제, $"{replace} [과거병력 간암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue5, CancerException.CancerQuestionnaireEErrorType.간암자매, $"{replace} [과거병력 간암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools4.CmbValue6, CancerException.CancerQuestionnaireEErrorType.간암자녀, $"{replace} [과거병력 간암자녀]을 확인해주세요.")
            End If

            ' The same row rule, applied to the fifth family-history row.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue1, CancerException.CancerQuestionnaireEErrorType.자궁경부암, $"{replace} [과거병력 자궁경부암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools5.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue2, CancerException.CancerQuestionnaireEErrorType.자궁경부암본인, $"{replace} [과거병력 자궁경부암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue3, CancerException.CancerQuestionnaireEErrorType.자궁경부암부모, $"{replace} [과거병력 자궁경부암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue4, CancerException.CancerQuestionnaireEErrorType.자궁경부암형제, $"{replace} [과거병력 자궁경부암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue5, CancerException.CancerQuestionnaireEErrorType.자궁경부암자매, $"{replace} [과거병력 자궁경부암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools5.CmbValue6, CancerException.CancerQuestionnaireEErrorType.자궁경부암자녀, $"{replace} [과거병력 자궁경부암자녀]을 확인해주세요.")
            End If

            ' The same row rule, applied to the sixth family-history row.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue1, CancerException.CancerQuestionnaireEErrorType.폐암, $"{replace} [과거병력 폐암]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools6.CmbValue1 = "2" Then
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue2, CancerException.CancerQuestionnaireEErrorType.폐암본인, $"{replace} [과거병력 폐암본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue3, CancerException.CancerQuestionnaireEErrorType.폐암부모, $"{replace} [과거병력 폐암부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue4, CancerException.CancerQuestionnaireEErrorType.폐암형제, $"{replace} [과거병력 폐암형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue5, CancerException.CancerQuestionnaireEErrorType.폐암자매, $"{replace} [과거병력 폐암자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools6.CmbValue6, CancerException.CancerQuestionnaireEErrorType.폐암자녀, $"{replace} [과거병력 폐암자녀]을 확인해주세요.")
            End If

            ' The seventh row follows the same rule, with one added field described below.
            ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue1, CancerException.CancerQuestionnaireEErrorType.기타, $"{replace} [과거병력 기타]를 확인해주세요.")
            If Me.CancerQuestion3.CancerTools7.CmbValue1 = "2" Then
                ' This row also needs the free-text kind in ToolLabel1, and that text is checked
                ' before the relative combos, so an empty kind is reported first.
                ThrowCancerIfEmpty(Me.CancerQuestion3.ToolLabel1.Value, CancerException.CancerQuestionnaireEErrorType.기타Text, $"{replace} [과거병력 기타암]을 입력해주세요.")

                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue2, CancerException.CancerQuestionnaireEErrorType.기타본인, $"{replace} [과거병력 기타본인]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue3, CancerException.CancerQuestionnaireEErrorType.기타부모, $"{replace} [과거병력 기타부모]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue4, CancerException.CancerQuestionnaireEErrorType.기타형제, $"{replace} [과거병력 기타형제]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue5, CancerException.CancerQuestionnaireEErrorType.기타자매, $"{replace} [과거병력 기타자매]을 확인해주세요.")
                ThrowCancerIfEmpty(Me.CancerQuestion3.CancerTools7.CmbValue6, CancerException.CancerQuestionnaireEErrorType.기타자녀, $"{replace} [과거병력 기타자녀]을 확인해주세요.")
            End If

            ' The row-4 test history combos are required one by one; 4_3 and 4_6 are checked only
            ' when the examinee's Sex is not "M", the same test SetConditionEnabled uses to enable
            ' those rows.
            ThrowCancerIfEmpty(Me.ToolItems4_1.CmbValue, CancerException.CancerQuestionnaireEErrorType.위암위장조영검사, $"{replace} [위암 위장조영검사]를 확인해주세요.")
            ThrowCancerIfEmpty(Me.ToolItems4_2.CmbValue, CancerException.CancerQuestionnaireEErrorType.위암위내시경, $"{replace} [위암 위내시경]을 확인해주세요.")

            ' Any Sex value other than exactly "M", including an empty one, takes the women-only
            ' path.
            If injuk.Sex <> "M" Then
                ThrowCancerIfEmpty(Me.ToolItems4_3.CmbValue, CancerException.CancerQuestionnaireEErrorType.유방암유방촬영, $"{replace} [유방암 유방촬영]을 확인해주세요.")
            End If

            ThrowCancerIfEmpty(Me.ToolItems4_4.CmbValue, CancerException.CancerQuestionnaireEErrorType.대장암분변잠혈반응검사, $"{replace} [대장암 분변잠혈반응검사]를 확인해주세요.")
            ThrowCancerIfEmpty(Me.ToolItems4_5.CmbValue, CancerException.CancerQuestionnaireEErrorType.대장암대장내시경, $"{replace} [대장암 대장내시경]을 확인해주세요.")

            If injuk.Sex <> "M" Then
                ThrowCancerIfEmpty(Me.ToolItems4_6.CmbValue, CancerException.CancerQuestionnaireEErrorType.자궁경부암자궁경부세포검사, $"{replace} [자궁경부암 자궁경부세포검사]를 확인해주세요.")
            End If

            ThrowCancerIfEmpty(Me.ToolItems4_7.CmbValue, CancerException.CancerQuestionnaireEErrorType.폐암흉부CT, $"{replace} [폐암 흉부CT]을 확인해주세요.")
            ThrowCancerIfEmpty(Me.ToolItems4_8.CmbValue, CancerException.CancerQuestionnaireEErrorType.간암간초음파, $"{replace} [간암 간초음파]을 확인해주세요.")

            ' Questions 5 to 8 pair a combo with checkboxes. The combo is always required, and
            ' when it is "2" at least one checkbox must hold something other than "1". "1" is the
            ' value Clear writes into every box. For example, five boxes all "1" make
            ' CheckAllAndAlso true, so the error is raised.
            ThrowCancerIfEmpty(Me.CancerCheckTools5.CmbValue, CancerException.CancerQuestionnaireEErrorType.위장질환, $"{replace} [5. 위장질환]을 확인해주세요.")
            If Me.CancerCheckTools5.CmbValue = "2" AndAlso CheckAllAndAlso("1", Me.CancerCheckTools5.CheckValue1, Me.CancerCheckTools5.CheckValue2, Me.CancerCheckTools5.CheckValue3, Me.CancerCheckTools5.CheckValue4, Me.CancerCheckTools5.CheckValue5) Then
                ' Passing an empty string makes ThrowCancerIfEmpty throw every time, which reuses
                ' its exception path for the "tick at least one" message under the same error type
                ' as the combo.
                ThrowCancerIfEmpty("", CancerException.CancerQuestionnaireEErrorType.위장질환, $"{replace} [5. 위장질환]을 하나 이상 체크해주세요.")
            End If

            ' The same combo-and-checkbox rule for question 6.
            ThrowCancerIfEmpty(Me.CancerCheckTools6.CmbValue, CancerException.CancerQuestionnaireEErrorType.대장항문질환, $"{replace} [6. 대장항문질환]을 확인해주세요.")
            If Me.CancerCheckTools6.CmbValue = "2" AndAlso CheckAllAndAlso("1", Me.CancerCheckTools6.CheckValue1, Me.CancerCheckTools6.CheckValue2, Me.CancerCheckTools6.CheckValue3, Me.CancerCheckTools6.CheckValue4, Me.CancerCheckTools6.CheckValue5) Then
                ThrowCancerIfEmpty("", CancerException.CancerQuestionnaireEErrorType.대장항문질환, $"{replace} [6. 대장항문질환]을 하나 이상 체크해주세요.")
            End If

            ' The same rule for question 7.
            ThrowCancerIfEmpty(Me.CancerCheckTools7.CmbValue, CancerException.CancerQuestionnaireEErrorType.간질환, $"{replace} [7. 간질환]을 확인해주세요.")
            If Me.CancerCheckTools7.CmbValue = "2" AndAlso CheckAllAndAlso("1", Me.CancerCheckTools7.CheckValue1, Me.CancerCheckTools7.CheckValue2, Me.CancerCheckTools7.CheckValue3, Me.CancerCheckTools7.CheckValue4, Me.CancerCheckTools7.CheckValue5) Then
                ThrowCancerIfEmpty("", CancerException.CancerQuestionnaireEErrorType.간질환, $"{replace} [7. 간질환]을 하나 이상 체크해주세요.")
            End If

            ' The same rule for question 8.
            ThrowCancerIfEmpty(Me.CancerCheckTools8.CmbValue, CancerException.CancerQuestionnaireEErrorType.폐질환, $"{replace} [8. 폐질환]을 확인해주세요.")
            ' Question 8 has six checkboxes instead of five, and all six take part in the "none
            ' ticked" test.
            If Me.CancerCheckTools8.CmbValue = "2" AndAlso CheckAllAndAlso("1", Me.CancerCheckTools8.CheckValue1, Me.CancerCheckTools8.CheckValue2, Me.CancerCheckTools8.CheckValue3, Me.CancerCheckTools8.CheckValue4, Me.CancerCheckTools8.CheckValue5, Me.CancerCheckTools8.CheckValue6) Then
                ThrowCancerIfEmpty("", CancerException.CancerQuestionnaireEErrorType.폐질환, $"{replace} [8. 폐질환]을 하나 이상 체크해주세요.")
            End If

            ' Questions 9 to 15 are checked only when the examinee's Sex is not "M". Inside that
            ' block, question 9 must hold "1" before any of questions 10 to 15 are required.
            If injuk.Sex <> "M" Then
                ThrowCancerIfEmpty(Me.CancerTools9.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항9, $"{replace} [9. 월경을 언제 시작하셨습니까? 문항]을 확인해주세요.")
                ' When question 9 holds any value other than "1", the age and questions 10 to 15
                ' are skipped entirely, whatever they contain.
                If Me.CancerTools9.CmbValue1 = "1" Then
                    ThrowCancerIfEmpty(Me.CancerTools9.TextUint, CancerException.CancerQuestionnaireEErrorType.문항9Text, $"{replace} [9. 월경을 언제 시작하셨습니까? 연세]를 입력해주세요.")

                    ' Question 10 is required only once question 9 holds "1".
                    ThrowCancerIfEmpty(Me.CancerTools10.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항10, $"{replace} [10. 현재 월경의 상태는 어떠십니까? 문항]을 확인해주세요.")
                    ' When question 10 is "3", both its age and question 11 become required;
                    ' CancerTools7_ChangedCmbValue1 enables the same two inputs on "3".
                    If Me.CancerTools10.CmbValue1 = "3" Then
                        ThrowCancerIfEmpty(Me.CancerTools10.TextUint, CancerException.CancerQuestionnaireEErrorType.문항10Text, $"{replace} [10. 현재 월경의 상태는 어떠십니까? 연세]을 입력해주세요.")

                        ThrowCancerIfEmpty(Me.CancerTools11.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항11, $"{replace} [11. 폐경 후 증상을 완화하기 위해서 호르몬 제제를 복용하고 계시거나 과거에 복용하신적 있습니까? 문항]을 확인해주세요.")
                    End If

                    ' Question 12 is required whenever question 9 holds "1", whatever question 10
                    ' holds.
                    ThrowCancerIfEmpty(Me.CancerTools12.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항12, $"{replace} [12. 자녀를 몇 명 출산하셨습니까? 항목]을 입력해주세요.")
                    ' Question 13 is required for every filled question 12 value except "3", so
                    ' values such as "1" and "2" both require it.
                    If Me.CancerTools12.CmbValue1 <> "3" Then
                        ThrowCancerIfEmpty(Me.CancerTools13.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항13, $"{replace} [13. 모유 수유 여부 및 총 수유기간은? 항목]을 입력해주세요.")
                    End If

                    ' Questions 14 and 15 are required whenever question 9 holds "1", with no
                    ' further condition.
                    ThrowCancerIfEmpty(Me.CancerTools14.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항14, $"{replace} [14. 과거에 유방에 양성 종양으로 진단받은 적이 있습니까? 항목]을 입력해주세요.")
                    ThrowCancerIfEmpty(Me.CancerTools15.CmbValue1, CancerException.CancerQuestionnaireEErrorType.문항15, $"{replace} [15. 피임약을 복용하고 계시거나 과거에 복용하신 적이 있습니까? 항목]을 입력해주세요.")
                End If
            End If
        Catch e As CancerException
            ' ThrowCancerIfEmpty converted the questionnaire error type to WiEErrorType with
            ' CType, so the case chosen here is the WiEErrorType member with the same underlying
            ' number. The controls in the cases follow the same order as the checks above. Each
            ' case attaches a control and throws the exception again. When no case matches, the
            ' exception stops here and ValidateModel returns normally, so Save goes on to save.
            Select Case e.ErrorType
                Case CancerException.WiEErrorType.문제없음
                    ' The first case points at question 1's combo, the field the first check
                    ' reads; the cases after it continue through the family-history rows, the
                    ' row-4 combos, the checkbox groups and questions 9 to 15.
                    Throw e.SetControl(CancerTools1.cmb1)
                Case CancerException.WiEErrorType.검진구분
                    Throw e.SetControl(CancerTools1.txtValue)
                Case CancerException.WiEErrorType.검진일자
                    Throw e.SetControl(CancerTools2.cmb1)
                Case CancerException.WiEErrorType.검진장소
                    Throw e.SetControl(CancerTools2.txtUnit)
                Case CancerException.WiEErrorType.판정구분
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb1)
                Case CancerException.WiEErrorType.판정내용
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb2)
                Case CancerException.WiEErrorType.조직
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb3)
                Case CancerException.WiEErrorType.진단의사
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb4)
                Case CancerException.WiEErrorType.진단면허
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb5)
                Case CancerException.WiEErrorType.의사
                    Throw e.SetControl(CancerQuestion3.CancerTools1.cmb6)
                Case CancerException.WiEErrorType.면허
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb1)
                Case CancerException.WiEErrorType.조영제
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb2)
                Case CancerException.WiEErrorType.검사방법
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb3)
                Case CancerException.WiEErrorType.PACS요청
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb4)
                Case CancerException.WiEErrorType.판정일자
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb5)
                Case CancerException.WiEErrorType.판정의사
                    Throw e.SetControl(CancerQuestion3.CancerTools2.cmb6)
                Case CancerException.WiEErrorType.판정면허
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb1)
                Case CancerException.WiEErrorType.판정주민번호
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb2)
                Case CancerException.WiEErrorType.판독의뢰여부
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb3)
                Case CancerException.WiEErrorType.장애인안전편의관리
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb4)
                Case CancerException.WiEErrorType.소견1
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb5)
                Case CancerException.WiEErrorType.소견1_1
                    Throw e.SetControl(CancerQuestion3.CancerTools3.cmb6)
                Case CancerException.WiEErrorType.소견1_2
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb1)
                Case CancerException.WiEErrorType.소견1_3
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb2)
                Case CancerException.WiEErrorType.소견1_4
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb3)
                Case CancerException.WiEErrorType.소견1_5
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb4)
                Case CancerException.WiEErrorType.소견1_6
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb5)
                Case CancerException.WiEErrorType.소견1_7
                    Throw e.SetControl(CancerQuestion3.CancerTools4.cmb6)
                Case CancerException.WiEErrorType.소견1_8
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb1)
                Case CancerException.WiEErrorType.소견2
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb2)
                Case CancerException.WiEErrorType.소견2_1
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb3)
                Case CancerException.WiEErrorType.소견2_2
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb4)
                Case CancerException.WiEErrorType.소견2_3
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb5)
                Case CancerException.WiEErrorType.소견2_4
                    Throw e.SetControl(CancerQuestion3.CancerTools5.cmb6)
                Case CancerException.WiEErrorType.소견2_5
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb1)
                Case CancerException.WiEErrorType.소견2_6
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb2)
                Case CancerException.WiEErrorType.소견2_7
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb3)
                Case CancerException.WiEErrorType.소견2_8
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb4)
                Case CancerException.WiEErrorType.소견3
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb5)
                Case CancerException.WiEErrorType.소견3_1
                    Throw e.SetControl(CancerQuestion3.CancerTools6.cmb6)
                Case CancerException.WiEErrorType.소견3_2
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb1)
                Case CancerException.WiEErrorType.소견3_3
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb2)
                Case CancerException.WiEErrorType.소견3_4
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb3)
                Case CancerException.WiEErrorType.소견3_5
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb4)
                Case CancerException.WiEErrorType.소견3_6
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb5)
                Case CancerException.WiEErrorType.소견3_7
                    Throw e.SetControl(CancerQuestion3.CancerTools7.cmb6)
                Case CancerException.WiEErrorType.소견3_8
                    ' The free-text kind of the seventh family-history row comes after that row's
                    ' six combos in this list, although the checks above test it before the
                    ' relative combos.
                    Throw e.SetControl(CancerQuestion3.ToolLabel1.txtValue)
                Case CancerException.WiEErrorType.기타9Check
                    Throw e.SetControl(ToolItems4_1.cmb)
                Case CancerException.WiEErrorType.기타1
                    Throw e.SetControl(ToolItems4_2.cmb)
                Case CancerException.WiEErrorType.기타2
                    Throw e.SetControl(ToolItems4_3.cmb)
                Case CancerException.WiEErrorType.기타3
                    Throw e.SetControl(ToolItems4_4.cmb)
                Case CancerException.WiEErrorType.기타5
                    Throw e.SetControl(ToolItems4_5.cmb)
                Case CancerException.WiEErrorType.기타6
                    Throw e.SetControl(ToolItems4_6.cmb)
                Case CancerException.WiEErrorType.기타7
                    Throw e.SetControl(ToolItems4_7.cmb)
                Case CancerException.WiEErrorType.기타8
                    Throw e.SetControl(ToolItems4_8.cmb)
                Case CancerException.WiEErrorType.기타텍스트
                    Throw e.SetControl(CancerCheckTools5.cmb)
                Case CancerException.WiEErrorType.권고사항
                    Throw e.SetControl(CancerCheckTools6.cmb)
                Case CancerException.WiEErrorType.기존위암환자
                    Throw e.SetControl(CancerCheckTools7.cmb)
                Case CancerException.WiEErrorType.상담료
                    Throw e.SetControl(CancerCheckTools8.cmb)
                Case CancerException.WiEErrorType.판정
                    Throw e.SetControl(CancerTools9.cmb1)
                Case CancerException.WiEErrorType.포셉
                    Throw e.SetControl(CancerTools9.txtUnit)
                Case CancerException.WiEErrorType.Cancer7_11Text
                    Throw e.SetControl(CancerTools10.cmb1)
                Case CancerException.WiEErrorType.기타8_1
                    Throw e.SetControl(CancerTools10.txtUnit)
                Case CancerException.WiEErrorType.기타8_2
                    Throw e.SetControl(CancerTools11.cmb1)
                Case CancerException.WiEErrorType.기타8_3
                    Throw e.SetControl(CancerTools12.cmb1)
                Case CancerException.WiEErrorType.기타8_4
                    Throw e.SetControl(CancerTools13.cmb1)
                Case CancerException.WiEErrorType.기타8_5
                    Throw e.SetControl(CancerTools14.cmb1)
                Case CancerException.WiEErrorType.기타8_6
                    Throw e.SetControl(CancerTools15.cmb1)
            End Select
        End Try
    End Sub


#Region "ListLoad"
    ''' <summary>
    ''' Looks up the stored questionnaire by the examinee's Auto number and copies it onto the
    ''' controls.
    ''' </summary>
    Private Sub ListLoadCancerQuestion(eiAuto As Integer)
        Dim question As ExamCancerQuestionnaireModel = ExamCancerQuestionnaireRepository.FindByEiAuto(eiAuto)

        ' When no record exists, the controls are left exactly as they were, so a caller switching
        ' examinees must call Clear first or the previous answers stay on screen.
        If Not question Is Nothing Then
            SetCancerModel(question)
        End If
    End Sub

    ''' <summary>
    ''' Fills the controls from a model supplied by the caller without any repository lookup;
    ''' question must be non-null, because SetCancerModel reads its members without checking.
    ''' </summary>
    Public Sub ApiLoadCancerQuestion(question As ExamCancerQuestionnaireModel)
        SetCancerModel(question)
    End Sub

    ''' <summary>
    ''' Mirrors CreateModel field for field, so a field added to one must be added to the other, and
    ''' to Clear, or a load and save round trip will lose it.
    ''' </summary>
    Private Sub SetCancerModel(question As ExamCancerQuestionnaireModel)
        ' Question 1's combo is assigned before its text here, the same order that CreateModel
        ' reads them.
        Me.CancerTools1.CmbValue1 = question.Sel1
        Me.CancerTools1.TextValue = question.Sel1Text

        Me.CancerTools2.CmbValue1 = question.Sel2
        Me.CancerTools2.TextUint = question.Sel2Text

        ' Each family-history row maps one row field (for example Sel3_GC) to CmbValue1 and the
        ' five relative fields to CmbValue2 to CmbValue6, in the same order that ValidateModel
        ' checks them.
        Me.CancerQuestion3.CancerTools1.CmbValue1 = question.Sel3_GC
        Me.CancerQuestion3.CancerTools1.CmbValue2 = question.Sel3_GC_Me
        Me.CancerQuestion3.CancerTools1.CmbValue3 = question.Sel3_GC_Parents
        Me.CancerQuestion3.CancerTools1.CmbValue4 = question.Sel3_GC_Bro
        Me.CancerQuestion3.CancerTools1.CmbValue5 = question.Sel3_GC_Sis
        Me.CancerQuestion3.CancerTools1.CmbValue6 = question.Sel3_GC_Kids

        Me.CancerQuestion3.CancerTools2.CmbValue1 = question.Sel3_BC
        Me.CancerQuestion3.CancerTools2.CmbValue2 = question.Sel3_BC_Me
        Me.CancerQuestion3.CancerTools2.CmbValue3 = question.Sel3_BC_Parents
        Me.CancerQuestion3.CancerTools2.CmbValue4 = question.Sel3_BC_Bro
        Me.CancerQuestion3.CancerTools2.CmbValue5 = question.Sel3_BC_Sis
        Me.CancerQuestion3.CancerTools2.CmbValue6 = question.Sel3_BC_Kids

        Me.CancerQuestion3.CancerTools3.CmbValue1 = question.Sel3_CRC
        Me.CancerQuestion3.CancerTools3.CmbValue2 = question.Sel3_CRC_Me
        Me.CancerQuestion3.CancerTools3.CmbValue3 = question.Sel3_CRC_Parents
        Me.CancerQuestion3.CancerTools3.CmbValue4 = question.Sel3_CRC_Bro
        Me.CancerQuestion3.CancerTools3.CmbValue5 = question.Sel3_CRC_Sis
        Me.CancerQuestion3.CancerTools3.CmbValue6 = question.Sel3_CRC_Kids

        Me.CancerQuestion3.CancerTools4.CmbValue1 = question.Sel3_HCC
        Me.CancerQuestion3.CancerTools4.CmbValue2 = question.Sel3_HCC_Me
        Me.CancerQuestion3.CancerTools4.CmbValue3 = question.Sel3_HCC_Parents
        Me.CancerQuestion3.CancerTools4.CmbValue4 = question.Sel3_HCC_Bro
        Me.CancerQuestion3.CancerTools4.CmbValue5 = question.Sel3_HCC_Sis
        Me.CancerQuestion3.CancerTools4.CmbValue6 = question.Sel3_HCC_Kids

        Me.CancerQuestion3.CancerTools5.CmbValue1 = question.Sel3_CC
        Me.CancerQuestion3.CancerTools5.CmbValue2 = question.Sel3_CC_Me
        Me.CancerQuestion3.CancerTools5.CmbValue3 = question.Sel3_CC_Parents
        Me.CancerQuestion3.CancerTools5.CmbValue4 = question.Sel3_CC_Bro
        Me.CancerQuestion3.CancerTools5.CmbValue5 = question.Sel3_CC_Sis
        Me.CancerQuestion3.CancerTools5.CmbValue6 = question.Sel3_CC_Kids

        Me.CancerQuestion3.CancerTools6.CmbValue1 = question.Sel3_LC
        Me.CancerQuestion3.CancerTools6.CmbValue2 = question.Sel3_LC_Me
        Me.CancerQuestion3.CancerTools6.CmbValue3 = question.Sel3_LC_Parents
        Me.CancerQuestion3.CancerTools6.CmbValue4 = question.Sel3_LC_Bro
        Me.CancerQuestion3.CancerTools6.CmbValue5 = question.Sel3_LC_Sis
        Me.CancerQuestion3.CancerTools6.CmbValue6 = question.Sel3_LC_Kids

        Me.CancerQuestion3.CancerTools7.CmbValue1 = question.Sel3_Other
        ' The free-text kind of the seventh row lives in a separate label control on
        ' CancerQuestion3, not in CancerTools7.
        Me.CancerQuestion3.ToolLabel1.Value = question.Sel3_Otherkind
        Me.CancerQuestion3.CancerTools7.CmbValue2 = question.Sel3_Other_Me
        Me.CancerQuestion3.CancerTools7.CmbValue3 = question.Sel3_Other_Parents
        Me.CancerQuestion3.CancerTools7.CmbValue4 = question.Sel3_Other_Bro
        Me.CancerQuestion3.CancerTools7.CmbValue5 = question.Sel3_Other_Sis
        Me.CancerQuestion3.CancerTools7.CmbValue6 = question.Sel3_Other_Kids

        ' The eight row-4 fields are assigned regardless of sex, so a stored value still appears
        ' in 4_3 and 4_6 when SetConditionEnabled has disabled them.
        Me.ToolItems4_1.CmbValue = question.Sel4_1
        Me.ToolItems4_2.CmbValue = question.Sel4_2
        Me.ToolItems4_3.CmbValue = question.Sel4_3
        Me.ToolItems4_4.CmbValue = question.Sel4_4
        Me.ToolItems4_5.CmbValue = question.Sel4_5
        Me.ToolItems4_6.CmbValue = question.Sel4_6
        Me.ToolItems4_7.CmbValue = question.Sel4_7
        Me.ToolItems4_8.CmbValue = question.Sel4_8

        ' Checkbox values are copied as stored strings; ValidateModel and Clear treat "1" as the
        ' unticked state.
        Me.CancerCheckTools5.CmbValue = question.Sel5
        Me.CancerCheckTools5.CheckValue1 = question.Sel5_1_Chk
        Me.CancerCheckTools5.CheckValue2 = question.Sel5_2_Chk
        Me.CancerCheckTools5.CheckValue3 = question.Sel5_3_Chk
        Me.CancerCheckTools5.CheckValue4 = question.Sel5_4_Chk
        Me.CancerCheckTools5.CheckValue5 = question.Sel5_5_Chk

        Me.CancerCheckTools6.CmbValue = question.Sel6
        Me.CancerCheckTools6.CheckValue1 = question.Sel6_1_Chk
        Me.CancerCheckTools6.CheckValue2 = question.Sel6_2_Chk
        Me.CancerCheckTools6.CheckValue3 = question.Sel6_3_Chk
        Me.CancerCheckTools6.CheckValue4 = question.Sel6_4_Chk
        Me.CancerCheckTools6.CheckValue5 = question.Sel6_5_Chk

        Me.CancerCheckTools7.CmbValue = question.Sel7
        Me.CancerCheckTools7.CheckValue1 = question.Sel7_1_Chk
        Me.CancerCheckTools7.CheckValue2 = question.Sel7_2_Chk
        Me.CancerCheckTools7.CheckValue3 = question.Sel7_3_Chk
        Me.CancerCheckTools7.CheckValue4 = question.Sel7_4_Chk
        Me.CancerCheckTools7.CheckValue5 = question.Sel7_5_Chk

        Me.CancerCheckTools8.CmbValue = question.Sel8
        Me.CancerCheckTools8.CheckValue1 = question.Sel8_1_Chk
        Me.CancerCheckTools8.CheckValue2 = question.Sel8_2_Chk
        Me.CancerCheckTools8.CheckValue3 = question.Sel8_3_Chk
        Me.CancerCheckTools8.CheckValue4 = question.Sel8_4_Chk
        Me.CancerCheckTools8.CheckValue5 = question.Sel8_5_Chk
        Me.CancerCheckTools8.CheckValue6 = question.Sel8_6_Chk

        ' Questions 9 and 10 each carry an age in TextUint next to the combo; questions 11 to 15
        ' have a combo only.
        Me.CancerTools9.CmbValue1 = question.Sel9
        Me.CancerTools9.TextUint = question.Sel9_Age

        Me.CancerTools10.CmbValue1 = question.Sel10
        Me.CancerTools10.TextUint = question.Sel10_Age

        Me.CancerTools11.CmbValue1 = question.Sel11
        Me.CancerTools12.CmbValue1 = question.Sel12
        Me.CancerTools13.CmbValue1 = question.Sel13
        Me.CancerTools14.CmbValue1 = question.Sel14
        Me.CancerTools15.CmbValue1 = question.Sel15
    End Sub
#End Region

#Region "Create Model, Clear Model"
    ''' <summary>
    ''' Builds a new model from the current control values; it never reads a stored record, so
    ''' anything not shown on screen is absent from the result.
    ''' </summary>
    Private Function CreateModel(auto As Integer) As ExamCancerQuestionnaireModel
        ' The With initializer reads every control at call time, including disabled ones, so
        ' hidden or disabled answers are still copied. InUser comes from Main.MUsrR.ID, which must
        ' be set before a save.
        Return New ExamCancerQuestionnaireModel() With {
                .Eiauto = auto,
                .Sel1 = Me.CancerTools1.CmbValue1,
                .Sel1Text = Me.CancerTools1.TextValue,
                .Sel2 = Me.CancerTools2.CmbValue1,
                .Sel2Text = Me.CancerTools2.TextUint,
                .Sel3_GC = Me.CancerQuestion3.CancerTools1.CmbValue1,
                .Sel3_GC_Me = Me.CancerQuestion3.CancerTools1.CmbValue2,
                .Sel3_GC_Parents = Me.CancerQuestion3.CancerTools1.CmbValue3,
                .Sel3_GC_Bro = Me.CancerQuestion3.CancerTools1.CmbValue4,
                .Sel3_GC_Sis = Me.CancerQuestion3.CancerTools1.CmbValue5,
                .Sel3_GC_Kids = Me.CancerQuestion3.CancerTools1.CmbValue6,
                .Sel3_BC = Me.CancerQuestion3.CancerTools2.CmbValue1,
                .Sel3_BC_Me = Me.CancerQuestion3.CancerTools2.CmbValue2,
                .Sel3_BC_Parents = Me.CancerQuestion3.CancerTools2.CmbValue3,
                .Sel3_BC_Bro = Me.CancerQuestion3.CancerTools2.CmbValue4,
                .Sel3_BC_Sis = Me.CancerQuestion3.CancerTools2.CmbValue5,
                .Sel3_BC_Kids = Me.CancerQuestion3.CancerTools2.CmbValue6,
                .Sel3_CRC = Me.CancerQuestion3.CancerTools3.CmbValue1,
                .Sel3_CRC_Me = Me.CancerQuestion3.CancerTools3.CmbValue2,
                .Sel3_CRC_Parents = Me.CancerQuestion3.CancerTools3.CmbValue3,
                .Sel3_CRC_Bro = Me.CancerQuestion3.CancerTools3.CmbValue4,
                .Sel3_CRC_Sis = Me.CancerQuestion3.CancerTools3.CmbValue5,
                .Sel3_CRC_Kids = Me.CancerQuestion3.CancerTools3.CmbValue6,
                .Sel3_HCC = Me.CancerQuestion3.CancerTools4.CmbValue1,
                .Sel3_HCC_Me = Me.CancerQuestion3.CancerTools4.CmbValue2,
                .Sel3_HCC_Parents = Me.CancerQuestion3.CancerTools4.CmbValue3,
                .Sel3_HCC_Bro = Me.CancerQuestion3.CancerTools4.CmbValue4,
                .Sel3_HCC_Sis = Me.CancerQuestion3.CancerTools4.CmbValue5,
                .Sel3_HCC_Kids = Me.CancerQuestion3.CancerTools4.CmbValue6,
                .Sel3_CC = Me.CancerQuestion3.CancerTools5.CmbValue1,
                .Sel3_CC_Me = Me.CancerQuestion3.CancerTools5.CmbValue2,
                .Sel3_CC_Parents = Me.CancerQuestion3.CancerTools5.CmbValue3,
                .Sel3_CC_Bro = Me.CancerQuestion3.CancerTools5.CmbValue4,
                .Sel3_CC_Sis = Me.CancerQuestion3.CancerTools5.CmbValue5,
                .Sel3_CC_Kids = Me.CancerQuestion3.CancerTools5.CmbValue6,
                .Sel3_LC = Me.CancerQuestion3.CancerTools6.CmbValue1,
                .Sel3_LC_Me = Me.CancerQuestion3.CancerTools6.CmbValue2,
                .Sel3_LC_Parents = Me.CancerQuestion3.CancerTools6.CmbValue3,
                .Sel3_LC_Bro = Me.CancerQuestion3.CancerTools6.CmbValue4,
                .Sel3_LC_Sis = Me.CancerQuestion3.CancerTools6.CmbValue5,
                .Sel3_LC_Kids = Me.CancerQuestion3.CancerTools6.CmbValue6,
                .Sel3_Other = Me.CancerQuestion3.CancerTools7.CmbValue1,
                .Sel3_Otherkind = Me.CancerQuestion3.ToolLabel1.Value,
                .Sel3_Other_Me = Me.CancerQuestion3.CancerTools7.CmbValue2,
                .Sel3_Other_Parents = Me.CancerQuestion3.CancerTools7.CmbValue3,
                .Sel3_Other_Bro = Me.CancerQuestion3.CancerTools7.CmbValue4,
                .Sel3_Other_Sis = Me.CancerQuestion3.CancerTools7.CmbValue5,
                .Sel3_Other_Kids = Me.CancerQuestion3.CancerTools7.CmbValue6,
                .Sel4_1 = Me.ToolItems4_1.CmbValue,
                .Sel4_2 = Me.ToolItems4_2.CmbValue,
                .Sel4_3 = Me.ToolItems4_3.CmbValue,
                .Sel4_4 = Me.ToolItems4_4.CmbValue,
                .Sel4_5 = Me.ToolItems4_5.CmbValue,
                .Sel4_6 = Me.ToolItems4_6.CmbValue,
                .Sel4_7 = Me.ToolItems4_7.CmbValue,
                .Sel4_8 = Me.ToolItems4_8.CmbValue,
                .Sel5 = Me.CancerCheckTools5.CmbValue,
                .Sel5_1_Chk = Me.CancerCheckTools5.CheckValue1,
                .Sel5_2_Chk = Me.CancerCheckTools5.CheckValue2,
                .Sel5_3_Chk = Me.CancerCheckTools5.CheckValue3,
                .Sel5_4_Chk = Me.CancerCheckTools5.CheckValue4,
                .Sel5_5_Chk = Me.CancerCheckTools5.CheckValue5,
                .Sel6 = Me.CancerCheckTools6.CmbValue,
                .Sel6_1_Chk = Me.CancerCheckTools6.CheckValue1,
                .Sel6_2_Chk = Me.CancerCheckTools6.CheckValue2,
                .Sel6_3_Chk = Me.CancerCheckTools6.CheckValue3,
                .Sel6_4_Chk = Me.CancerCheckTools6.CheckValue4,
                .Sel6_5_Chk = Me.CancerCheckTools6.CheckValue5,
                .Sel7 = Me.CancerCheckTools7.CmbValue,
                .Sel7_1_Chk = Me.CancerCheckTools7.CheckValue1,
                .Sel7_2_Chk = Me.CancerCheckTools7.CheckValue2,
                .Sel7_3_Chk = Me.CancerCheckTools7.CheckValue3,
                .Sel7_4_Chk = Me.CancerCheckTools7.CheckValue4,
                .Sel7_5_Chk = Me.CancerCheckTools7.CheckValue5,
                .Sel8 = Me.CancerCheckTools8.CmbValue,
                .Sel8_1_Chk = Me.CancerCheckTools8.CheckValue1,
                .Sel8_2_Chk = Me.CancerCheckTools8.CheckValue2,
                .Sel8_3_Chk = Me.CancerCheckTools8.CheckValue3,
                .Sel8_4_Chk = Me.CancerCheckTools8.CheckValue4,
                .Sel8_5_Chk = Me.CancerCheckTools8.CheckValue5,
                .Sel8_6_Chk = Me.CancerCheckTools8.CheckValue6,
                .Sel9 = Me.CancerTools9.CmbValue1,
                .Sel9_Age = Me.CancerTools9.TextUint,
                .Sel10 = Me.CancerTools10.CmbValue1,
                .Sel10_Age = Me.CancerTools10.TextUint,
                .Sel11 = Me.CancerTools11.CmbValue1,
                .Sel12 = Me.CancerTools12.CmbValue1,
                .Sel13 = Me.CancerTools13.CmbValue1,
                .Sel14 = Me.CancerTools14.CmbValue1,
                .Sel15 = Me.CancerTools15.CmbValue1,
                .InUser = Main.MUsrR.ID
            }
    End Function

    ''' <summary>
    ''' Sets whether the women-only rows are enabled; disabling empties 4-3 and 4-6, not 9 to 15. Rows 4-3
    ''' and 4-6 (mammography and cervical smear) follow the same sex test as questions 9 to 15.
    ''' </summary>
    Public Sub SetConditionEnabled(inJuk As ExamInjukModel)
        ' Everything other than exactly "M" counts as female here, the same test ValidateModel
        ' applies to rows 4_3 and 4_6 and questions 9 to 15.
        Dim isFemale = (inJuk.Sex <> "M")

        ''cancerCMB4
        Me.ToolItems4_3.AllEnabled = isFemale
        ''cancerCMB9
        Me.ToolItems4_6.AllEnabled = isFemale
        ''cancerCMB12
        Me.CancerTools9.AllEnabled = isFemale
        ''cancerCMB13
        Me.CancerTools10.AllEnabled = isFemale
        ''cancerCMB14
        Me.CancerTools11.AllEnabled = isFemale
        ''cancerCMB15
        Me.CancerTools12.AllEnabled = isFemale
        ''cancerCMB16
        Me.CancerTools13.AllEnabled = isFemale
        ''cancerCMB17
        Me.CancerTools14.AllEnabled = isFemale
        ''cancerCMB18
        Me.CancerTools15.AllEnabled = isFemale
    End Sub

    ''' <summary>
    ''' Resets every control that SetCancerModel fills. Combos and text fields go to Nothing, while
    ''' checkboxes go to "1", the value the "none ticked" test counts as unticked. Enabled states
    ''' and _info are left as they are, so SetConditionEnabled must be called again for a new
    ''' examinee.
    ''' </summary>
    Public Sub Clear()
        ''cancerCMB1
        Me.CancerTools1.CmbValue1 = Nothing
        ' Question 1's text is emptied along with its combo; its enabled state is left to the
        ' change handler.
        Me.CancerTools1.TextValue = Nothing

        ''cancerCMB2
        Me.CancerTools2.CmbValue1 = Nothing
        ' Question 2's value is emptied along with its combo.
        Me.CancerTools2.TextUint = Nothing

        ''cancerCMB3
        Me.CancerQuestion3.CancerTools1.CmbValue1 = Nothing
        ' Each family-history row's relative combos are emptied along with the row combo, so none
        ' of them keep a value from the previous examinee.
        Me.CancerQuestion3.CancerTools1.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools1.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools1.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools1.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools1.CmbValue6 = Nothing

        Me.CancerQuestion3.CancerTools2.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools2.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools2.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools2.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools2.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools2.CmbValue6 = Nothing

        Me.CancerQuestion3.CancerTools3.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools3.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools3.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools3.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools3.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools3.CmbValue6 = Nothing

        Me.CancerQuestion3.CancerTools4.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools4.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools4.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools4.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools4.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools4.CmbValue6 = Nothing

        Me.CancerQuestion3.CancerTools5.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools5.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools5.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools5.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools5.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools5.CmbValue6 = Nothing

        Me.CancerQuestion3.CancerTools6.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools6.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools6.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools6.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools6.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools6.CmbValue6 = Nothing

        ' The seventh row's free-text kind is emptied before its combos.
        Me.CancerQuestion3.ToolLabel1.Value = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue1 = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue2 = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue3 = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue4 = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue5 = Nothing
        Me.CancerQuestion3.CancerTools7.CmbValue6 = Nothing

        ''cancerCMB4
        Me.ToolItems4_1.CmbValue = Nothing
        ' All eight row-4 combos are emptied, including 4_3 and 4_6 when they are disabled.
        Me.ToolItems4_2.CmbValue = Nothing
        Me.ToolItems4_3.CmbValue = Nothing
        Me.ToolItems4_4.CmbValue = Nothing
        Me.ToolItems4_5.CmbValue = Nothing
        Me.ToolItems4_6.CmbValue = Nothing
        Me.ToolItems4_7.CmbValue = Nothing
        Me.ToolItems4_8.CmbValue = Nothing

        ''cancerICO1
        Me.CancerCheckTools5.CmbValue = Nothing
        ' Checkboxes are set to "1", not Nothing, so after Clear a group counts as "none ticked"
        ' in ValidateModel. An empty value would also fail that test, because it is not equal to
        ' "1".
        Me.CancerCheckTools5.CheckValue1 = "1"
        Me.CancerCheckTools5.CheckValue2 = "1"
        Me.CancerCheckTools5.CheckValue3 = "1"
        Me.CancerCheckTools5.CheckValue4 = "1"
        Me.CancerCheckTools5.CheckValue5 = "1"

        ' The same reset for question 6's group.
        Me.CancerCheckTools6.CmbValue = Nothing
        Me.CancerCheckTools6.CheckValue1 = "1"
        Me.CancerCheckTools6.CheckValue2 = "1"
        Me.CancerCheckTools6.CheckValue3 = "1"
        Me.CancerCheckTools6.CheckValue4 = "1"
        Me.CancerCheckTools6.CheckValue5 = "1"

        ' The same reset for question 7's group.
        Me.CancerCheckTools7.CmbValue = Nothing
        Me.CancerCheckTools7.CheckValue1 = "1"
        Me.CancerCheckTools7.CheckValue2 = "1"
        Me.CancerCheckTools7.CheckValue3 = "1"
        Me.CancerCheckTools7.CheckValue4 = "1"
        Me.CancerCheckTools7.CheckValue5 = "1"

        Me.CancerCheckTools8.CmbValue = Nothing
        ' Question 8's group has a sixth box, which must be reset as well to match the six-box
        ' check in ValidateModel.
        Me.CancerCheckTools8.CheckValue1 = "1"
        Me.CancerCheckTools8.CheckValue2 = "1"
        Me.CancerCheckTools8.CheckValue3 = "1"
        Me.CancerCheckTools8.CheckValue4 = "1"
        Me.CancerCheckTools8.CheckValue5 = "1"
        Me.CancerCheckTools8.CheckValue6 = "1"

        ''cancerCMB5
        Me.CancerTools9.CmbValue1 = Nothing
        ' Question 9's age is emptied along with its combo.
        Me.CancerTools9.TextUint = Nothing

        Me.CancerTools10.CmbValue1 = Nothing
        ' Question 10's age is emptied along with its combo.
        Me.CancerTools10.TextUint = Nothing

        ' Questions 11 to 15 have only a combo, so one assignment each resets them.
        Me.CancerTools11.CmbValue1 = Nothing
        Me.CancerTools12.CmbValue1 = Nothing
        Me.CancerTools13.CmbValue1 = Nothing
        Me.CancerTools14.CmbValue1 = Nothing
        Me.CancerTools15.CmbValue1 = Nothing
    End Sub
#End Region

#Region "자동조건"
    Private Sub CancerQuestionAuto(question As ExamCancerQuestionnaireModel, inJuk As ExamInjukModel)
    End Sub

    ''' <summary>
    ''' Enables question 1's text only while the combo holds "1"; any other value, including none,
    ''' disables it. ValidateModel requires the text under the same value.
    ''' </summary>
    Private Sub CancerTools1_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools1.ChangedCmbValue1
        ''[1번 문항 내용] 활성화
        Me.CancerTools1.TextEnabled = (Me.CancerTools1.CmbValue1 = "1")
    End Sub

    ''' <summary>
    ''' Enables question 2's numeric input only while the combo holds "2", the value under which
    ''' ValidateModel requires it.
    ''' </summary>
    Private Sub CancerTools2_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools2.ChangedCmbValue1
        ''[2번 문항 체중감소] 활성화
        Me.CancerTools2.TextunitEnabled = (Me.CancerTools2.CmbValue1 = "2")
    End Sub

    ''' <summary>
    ''' Runs when question 9's combo changes. A value of "1" enables question 9's age and the first
    ''' combos of questions 10, 12 and 15; any other value disables them.
    ''' </summary>
    Private Sub CancerTools6_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools9.ChangedCmbValue1
        ''A-1. 월경을 언제 시작? 활성화
        ''A-1-1. [월경을 언제 시작하셨습니까? 연세를 입력해주세요.] 활성화
        ''A-1-2. [현재 월경의 상태는 어떠십니까? 문항] 활성화
        ''A-1-3-2. [가족력 경우 진단나이 및 수유기간은 어떻게 되십니까?] 활성화
        Dim mode = (Me.CancerTools9.CmbValue1 = "1")

        ' The age input and the three combos get the same flag, so they are always enabled or
        ' disabled together.
        Me.CancerTools9.TextunitEnabled = mode
        Me.CancerTools10.CmbEnabled1 = mode
        Me.CancerTools12.CmbEnabled1 = mode
        Me.CancerTools15.CmbEnabled1 = mode
    End Sub

    ''' <summary>
    ''' Runs when question 10's combo changes; "3" enables its age and question 11, the same pair
    ''' ValidateModel requires under "3".
    ''' </summary>
    Private Sub CancerTools7_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools10.ChangedCmbValue1
        ''A-1-2. [현재 월경의 상태는 어떠십니까? 연세를 입력해주세요.] 활성화
        ''A-2-2. [가족력 경우 진단나이 및 수유기간은 어떻게 되십니까?] 활성화
        Dim mode = (Me.CancerTools10.CmbValue1 = "3")

        ' Question 11 follows question 10 directly, so turning question 10 away from "3" disables
        ' question 11 again.
        Me.CancerTools10.TextunitEnabled = mode
        Me.CancerTools11.CmbEnabled1 = mode
    End Sub

    ''' <summary>
    ''' Runs when question 12's combo changes. Only "1" or "2" enable question 13; for example, a
    ''' value of "3" or an empty value leaves it disabled.
    ''' </summary>
    Private Sub CancerTools9_ChangedCmbValue1(sender As Object, e As EventArgs) Handles CancerTools12.ChangedCmbValue1
        ''A-2-1. 자녀를 몇 명 출산하셨습니까? [1 또는 2로 체크하면] 활성화
        ''A-2-2. [가족력 경우 진단나이 및 수유기간은 어떻게 되십니까?] 활성화
        ''A-2-3-1. [가족력 경우 진단나이 및 수유기간은 어떻게 되십니까?] 활성화
        Dim mode = (Me.CancerTools12.CmbValue1 = "1") OrElse (Me.CancerTools12.CmbValue1 = "2")

        ' Only question 13's first combo is switched by this handler.
        Me.CancerTools13.CmbEnabled1 = mode
    End Sub
#End Region

    ''' <summary>
    ''' Returns True when every item equals value. An empty list also gives True, because All is
    ''' true for an empty sequence; for example, ("1", "1", "2") gives False.
    ''' </summary>
    Private Function CheckAllAndAlso(value As String, ParamArray valueArray As String()) As Boolean
        Return valueArray.All(Function(v) v = value)
    End Function

    ''' <summary>
    ''' Returns True when at least one item equals value; an empty list gives False.
    ''' </summary>
    Private Function CheckAllOrElse(value As String, ParamArray valueArray As String()) As Boolean
        Return valueArray.Any(Function(v) v = value)
    End Function

    ''' <summary>
    ''' Converts value with CStr, so both strings and other values can be checked. When the text is
    ''' empty, it throws a CancerException carrying the message and the error type converted to
    ''' WiEErrorType by its underlying number.
    ''' </summary>
    Private Sub ThrowCancerIfEmpty(value As Object, type As CancerException.CancerQuestionnaireEErrorType, message As String)
        ' The emptiness test is delegated to StringModule.IsEmpty; passing the literal "" from
        ' ValidateModel relies on it to force the throw.
        If StringModule.IsEmpty(CStr(value)) Then
            ' The CType conversion keeps the numeric value of the questionnaire error type, and
            ' ValidateModel's catch block matches on that number.
            Throw New CancerException(message, CType(type, CancerException.WiEErrorType))
        End If
    End Sub

End Class
