' Loads, reloads and confirms health-exam results on the main form, with the work split by exam
' type code. MoveTabPageAndLoad runs once a patient and exam are chosen. It caches the status and
' order list, loads the general or cancer panels, and positions the navigation and tabs.
' ListLoadGeneral and ReListLoad fill the general-exam panels and, through LoadChoice생활습관처방전, set
' the lifestyle tab images. btnPanJeung_Click confirms results: SavePanjeung일반검진 saves the pages
' in order and stops at the first failure, then StatusPanJeung sets progress to 20, with _info,
' _gumJin and _status shared across these steps.
Imports tallaLia.Models
Imports cspModCommon.modCommon

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements ICancerView

    ''' <summary>
    ''' Sets the tab image from two numeric status strings. If both are 0, nothing is called.
    ''' Otherwise the first call passes True only when both exceed 20. When both are at least 20, a
    ''' second call passes True. So 20 and 20 gives False then True, 20 and 0 gives only False, and
    ''' 30 and 30 gives True twice.
    ''' </summary>
    Private Sub IsCheckCancerStatus(tabPage As DevExpress.XtraTab.XtraTabPage, statusOne As String, statusTwo As String)
        Dim isNotOver As Boolean = ConvertModule.ParseInteger(statusOne) <= 20 OrElse Not ConvertModule.ParseInteger(statusTwo) > 20
        Dim hasStatus As Boolean = ConvertModule.ParseInteger(statusOne) <> 0 OrElse ConvertModule.ParseInteger(statusTwo) <> 0
        Dim isAllDone As Boolean = ConvertModule.ParseInteger(statusOne) >= 20 AndAlso Not ConvertModule.ParseInteger(statusTwo) < 20

        If hasStatus Then
            ChangeTabImage(tabPage, Not isNotOver)
        End If

        If isAllDone Then
            ChangeTabImage(tabPage, True)
        End If
    End Sub

    ''' <summary>
    ''' Single-status form. A value of 0 leaves the tab untouched; otherwise True is passed only
    ''' above 20, so 20 gives False and 21 gives True.
    ''' </summary>
    Private Sub IsCheckCancerStatus(tabPage As DevExpress.XtraTab.XtraTabPage, statusOne As String)
        Dim isNotOver As Boolean = ConvertModule.ParseInteger(statusOne) <= 20

        If ConvertModule.ParseInteger(statusOne) <> 0 Then
            ChangeTabImage(tabPage, Not isNotOver)
        End If
    End Sub

    ''' <summary>
    ''' 일반검진 항목 목록 조회
    ''' </summary>
    Private Sub ListLoadGeneral(info As CombinedSearchKind, gumjin As ExamGumJinModel)
        ' Unless both Injuk and Jupsu are present, nothing is cleared or loaded, and the form
        ' keeps its previous patient.
        If info.Injuk IsNot Nothing AndAlso info.Jupsu IsNot Nothing Then
            ' The panels are cleared before _info and _gumJin are replaced. The later save and
            ' reload methods read these two fields rather than their own arguments.
            Call ClearGeneral()

            _info = info
            _gumJin = gumjin

            Dim tmpstatus As ExamStatusModel = ExamStatusRepository.FindByEiAuto(info.Injuk.Auto)

            ' _status is replaced only when IsEqual reports a difference from the freshly fetched
            ' status.
            If Not _status.IsEqual(tmpstatus) Then _status = tmpstatus

            ' 일반문진표
            User일반문진표.ListLoad(info.Injuk)

            User일반검진.ListLoad(info.Injuk, gumjin.Yuhyung)

            ' 추가검진
            Sub정신건강검사.LoadModel(info.Injuk)
            Sub인지기능장애.LoadModel(info.Injuk)

            ' 생활습관 선택정보 및 처방전 로드 시, (true)처방전 목록까지 같이 로드
            Call LoadChoice생활습관처방전(info.Injuk, True)

            ' 비용 로드
            ExamCostRepository.FindOne(info.Injuk.Auto, _gumJin.Yuhyung, "")
        End If
    End Sub

    ''' <summary>
    ''' Reloads the same panels as ListLoadGeneral, plus the patient info. The exam type is read
    ''' from _gumJin, so _gumJin must already have been set, for example by ListLoadGeneral. _info
    ''' and _status are not changed here.
    ''' </summary>
    Private Sub ReListLoad(info As CombinedSearchKind, Optional gumjin As ExamGumJinModel = Nothing)
        ReClearGeneral()

        ' 수검자정보
        PatientinfoTools1.ListLoad(info.Injuk, _gumJin.Yuhyung)

        ' 일반문진표
        User일반문진표.ListLoad(info.Injuk)

        ' 일반검진
        User일반검진.ListLoad(info.Injuk, _gumJin.Yuhyung)

        ' 추가검진
        Sub정신건강검사.LoadModel(info.Injuk)
        Sub인지기능장애.LoadModel(info.Injuk)

        ' 생활습관 > 생활습관정보 등 모든 데이터 로드
        Call LoadChoice생활습관처방전(info.Injuk, True)
    End Sub

    ''' <summary>
    ''' 생활습관 선택 정보 로드
    ''' </summary>
    Private Sub LoadChoice생활습관처방전(inJuk As ExamInjukModel, Optional isLoad As Boolean = False)
        ' 이미지 비우기
        ClearTabImages()

        ' 생활습관 선택 정보 로드
        sub생활습관정보.LoadLifestyleInfo(inJuk)

        ' 생활습관 탭 하위 모두 로드하여 이미지 변경
        Dim smokingInfo = Sub생활습관흡연.LoadModel(inJuk)
        ' A tab image is changed only when the loaded model reports data. IsEmptyCheck then
        ' decides the value passed for the image.
        If Not smokingInfo.IsDataEmpty Then
            If smokingInfo IsNot Nothing Then _
                ChangeTabImage(TabPage흡연, smokingInfo.IsEmptyCheck)
        End If
        Dim alcoholInfo = Sub생활습관음주.LoadModel(inJuk)
        If Not alcoholInfo.IsDataEmpty Then
            If alcoholInfo IsNot Nothing Then _
                ChangeTabImage(TabPage음주, alcoholInfo.IsEmptyCheck)
        End If
        Dim exerciseInfo = Sub생활습관운동.LoadModel(inJuk)
        If Not exerciseInfo.IsDataEmpty Then
            If exerciseInfo IsNot Nothing Then _
                ChangeTabImage(TabPage운동, exerciseInfo.IsEmptyCheck)
        End If
        Dim nutritionInfo = Sub생활습관영양.LoadModel(inJuk)
        If Not nutritionInfo.IsDataEmpty Then
            If nutritionInfo IsNot Nothing Then _
                ChangeTabImage(TabPage영양, nutritionInfo.IsEmptyCheck)
        End If
        Dim overWeightInfo = Sub생활습관비만.LoadModel(inJuk)
        If Not overWeightInfo.IsDataEmpty Then
            If overWeightInfo IsNot Nothing Then _
                ChangeTabImage(TabPage비만, overWeightInfo.IsEmptyCheck)
        End If

        ' With isLoad True the prescription list is loaded too. Both general load paths pass True.
        If isLoad Then Sub생활습관처방전.LoadRxLifestyle(inJuk)

    End Sub

    ''' <summary>
    ''' Resets the same five lifestyle tabs that LoadChoice생활습관처방전 may mark, so their images are set
    ''' afresh on each load.
    ''' </summary>
    Private Sub ClearTabImages()
        Call ClearTabImage(TabPage흡연)
        Call ClearTabImage(TabPage음주)
        Call ClearTabImage(TabPage운동)
        Call ClearTabImage(TabPage영양)
        Call ClearTabImage(TabPage비만)
    End Sub

    ''' <summary>
    ''' Reloads only the additional-exam sub page whose Name equals Tab추가검진. Any other value loads
    ''' nothing.
    ''' </summary>
    Private Sub Load추가검진(inJuk As ExamInjukModel)
        Select Case Tab추가검진
            Case TabPage정신건강검사.Name
                Call Sub정신건강검사.LoadModel(inJuk)
            Case TabPage인지기능장애.Name
                Call Sub인지기능장애.LoadModel(inJuk)
        End Select
    End Sub

    ''' <summary>
    ''' Same pattern for the lifestyle pages. VB names are case-insensitive, so sub생활습관흡연 here and
    ''' Sub생활습관흡연 elsewhere are the same control.
    ''' </summary>
    Private Sub Load생활습관(inJuk As ExamInjukModel)
        Select Case Tab생활습관
            Case TabPage흡연.Name
                Call sub생활습관흡연.LoadModel(inJuk)
            Case TabPage음주.Name
                Call sub생활습관음주.LoadModel(inJuk)
            Case TabPage운동.Name
                Call sub생활습관운동.LoadModel(inJuk)
            Case TabPage영양.Name
                Call sub생활습관영양.LoadModel(inJuk)
            Case TabPage비만.Name
                Call sub생활습관비만.LoadModel(inJuk)
        End Select
    End Sub

    '' 비동기 메소드에 의해 분리된 메소드
    Private Sub MoveTabPageAndLoad(info As CombinedSearchKind, gumjin As ExamGumJinModel, cancerList As List(Of ExamGumJinModel), orderList As List(Of ExamGumjinOrderModel))
        ' The status is fetched fresh and handed to _status and the log before any panel is
        ' loaded, because the general and cancer loaders run after this.
        Dim status = ExamStatusRepository.FindByEiAuto(info.Injuk.Auto)
        _status = status
        _orderList = orderList
        _log.LogStatus = status

        ' Enabling is set for every exam type, before the branch on the code.
        Call SetConditionEnabled(info.Injuk, gumjin, cancerList, orderList)

        ' The outer match upper-cases the code, but the inner D-code match below uses the raw
        ' value. A lower-case d1 therefore loads the cancer panels without choosing a cancer tab.
        Select Case UCase(gumjin.Yuhyung)
            Case "A0", "A5", "B0", "ZZ"
                Call ListLoadGeneral(info, gumjin)

                If Me.navMain.SelectedPage IsNot Navpg일반검진 Then
                    Call ChengedElement("일반검진", Navpg일반검진)
                End If

                ' When the Question flag is set the exam page opens, otherwise the questionnaire
                ' page. Its scroll is then reset to the top.
                Dim tpage = If(gumjin.Question, TabPage일반검진, TabPage일반문진표)

                Tab일반.SelectedTabPage = tpage
                tpage.VerticalScroll.Value = 0

                ' Sub tabs are reset to the mental-health and smoking pages, so each general load
                ' starts from the same pages.
                tabSub추가검진.SelectedTabPage = TabPage정신건강검사

                TabSub생활습관.SelectedTabPage = TabPage흡연

            Case "C1"
                ' Code C1 drops the current patient and exam. Until another exam is loaded, the
                ' result button asks for a patient to be selected.
                _info = Nothing
                _gumJin = Nothing

            Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
                Dim cancers = CancerOrderList(orderList)

                Call ListLoadCancer(info, gumjin, status, cancers)

                Call IsEnabledCancer(info.Injuk, status, cancers, False)

                Select Case gumjin.Yuhyung
                    Case "D1"
                        Me.Tab암.SelectedTabPage = TabPage위암
                    Case "D2"
                        Me.Tab암.SelectedTabPage = TabPage대장암
                    Case "D3"
                        Me.Tab암.SelectedTabPage = TabPage유방암
                    ' D4 and D6 both open the liver-cancer page.
                    Case "D4"
                        Me.Tab암.SelectedTabPage = TabPage간암
                    Case "D5"
                        Me.Tab암.SelectedTabPage = TabPage자궁경부암
                    Case "D6"
                        Me.Tab암.SelectedTabPage = TabPage간암
                    Case "D7"
                        Me.Tab암.SelectedTabPage = TabPage폐암
                End Select

                If Me.navMain.SelectedPage IsNot Navpg암검진 Then
                    Call ChengedElement("암검진", Navpg암검진)
                End If

            ' These codes load no panels; only the shared steps after the Select run.
            Case "E1", "E2", "E3", "E4", "E5", "E6", "E7"
            Case "F1", "F2", "F3"
            Case "P1", "Q1", "R1"
        End Select

        ' Runs for every code, including C1 and codes that are not listed.
        Call PatientinfoTools1.ListLoad(info.Injuk, gumjin.Yuhyung)

        CheckInputState(gumjin)
    End Sub

    ' 결과 확인 저장
    Private Sub btnPanJeung_Click(sender As Object, e As EventArgs) Handles btnPanjeung.Click
        ' Requires the "I" right for this program. Without it the user is told and nothing is
        ' saved.
        If Not AuthChk(MUsrR, ProgName, "I", False) Then
            Msg(String.Format("{0} 님께서는 결과확인할 권한이 없습니다..!!", MUsrR.ID), MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' 수검자 선택 체크
        If _info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing Then
            Msg("[수검자]를 선택해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Try
            ' Only the general-exam and cancer pages save anything; the other navigation pages do
            ' nothing on click.
            Select Case Navpage
                Case Navpg메인화면.Caption
                Case Navpg건강검진현황.Caption
                Case Navpg일반검진.Caption
                    ' The status update runs only after every general save step returned True.
                    If SavePanjeung일반검진() Then Call StatusPanJeung()
                Case Navpg암검진.Caption
                    Call PanjeungSave암검진()
                Case Navpg영유아검진.Caption
                Case Navpg검진참고치.Caption
                Case Navpg검진소견관리.Caption
                Case Navpg통보하기.Caption
                Case Navpg통보내역.Caption
                Case Navpg검진결과자료연계.Caption
            End Select
        Catch ex As CancerException
            ' A CancerException may carry a control to focus, hence the null-conditional call.
            ' Other exceptions show their full text.
            ex.Control?.Focus()
            Msg($"{ex.Message}", MessageBoxButtons.OK, 1, "")
        Catch ex As Exception
            Msg($"{ex}", MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    Private Sub StatusPanJeung()
        ' Marks the general exam as confirmed ("2") and sets progress 20 for the current exam type
        ' code.
        ExamGeneralRepository.UpdateStatus(_info.Injuk.Auto, "2")
        Call SaveStatusPr(_info.Injuk.Auto, _gumJin.Yuhyung, 20, "")

        ' 생활습관평가대상 있을 시 생활습관 패스
        Dim gumjin = ExamGumJinRepository.FindGumJinCodeZZ(_info.Injuk.Auto)
        ' When no ZZ exam exists, the comparison yields Nothing, which If treats as False. ZZ
        ' progress is therefore set only when the flag is True.
        If gumjin?.생활습관평가대상 = True Then
            Call SaveStatusPr(_info.Injuk.Auto, "ZZ", 20, "")
        End If

        CostModule.GeneralCost(_info.Injuk, _gumJin.Yuhyung, "")

        ' 상태 재설정
        _status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)

        ' _status was re-read just above, so it already holds progress 20. The cost panel is then
        ' reloaded, the form cleared, and the questionnaire page shown.
        User일반검진.CostLoad(_info.Injuk.Auto, _gumJin.Yuhyung)
        Call ClearGeneral()
        Call Msg("[결과]가 확정되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Tab일반.SelectedTabPage = TabPage일반문진표
    End Sub

    ''' <summary>
    ''' Checks the stored progress before saving. No exam gives a message; no status row returns
    ''' False with no message; 0 means results are missing; 40 means the file was already
    ''' downloaded; 20 asks whether to save again. Any other value, such as 10, passes.
    ''' </summary>
    Private Function SavePanJeungResult()
        If _gumJin IsNot Nothing Then
            Dim status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
            If status Is Nothing Then
                Return False
            End If

            If status.GeneralPr = 0 Then
                Msg("결과 확인을 위해 [검사결과]를 입력해주세요.", MessageBoxButtons.OK, 1, "")
                Return False
            ElseIf status.GeneralPr = 40 Then
                Msg("파일 다운로드까지 [완료된 수검자] 입니다, 검사 결과를 수정하시려면 파일을 [삭제]해주세요..!!", MessageBoxButtons.OK, 1, "")
                Return False
            ElseIf status.GeneralPr = 20 Then
                ' Not binds looser than =, so the empty branch is the Yes answer, which falls
                ' through to True. No returns False.
                If Not Msg("이미 결과확인이 [확인된 수검자]입니다. 다시 저장하시겠습니까? 저장하면 변경된 내용이 반영되며, 결과 확인이 다시 진행됩니다", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                Else
                    Return False
                End If
            End If
        Else
            Msg("저장된 [일반검진]이 없습니다..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves the general-exam pages in a fixed order and stops at the first failure. Saves already
    ''' made in this method are not undone by a later failure.
    ''' </summary>
    Private Function SavePanjeung일반검진() As Boolean
        Dim auto = ExamGenQuestionnaireRepository.FindAutoByEiAuto(_info.Injuk.Auto)
        ' 0 means no questionnaire row exists for this patient.
        If auto = 0 Then
            Call Msg($"작성된 문진표가 없습니다. {vbCrLf}문진표를 작성 후 진행 해주세요..!!", MessageBoxButtons.OK, 1, "")
            Tab일반.SelectedTabPage = TabPage일반문진표
            Return False
        End If

        If SavePanJeungResult() Then
            If Not User일반문진표.Save(_info.Injuk, Sub(errorControl As Control)
                                                         Call FocusErrorControl(Tab일반, TabPage일반문진표, errorControl)
                                                     End Sub) Then
                Return False
            End If

            ' The questionnaire flag is set only after the questionnaire itself saved.
            ExamStatusRepository.UpdateGenQn(_info.Injuk.Auto, True)

            If Not User일반검진.Save(_info.Injuk, Sub(errorControl As Control)
                                                       Call FocusErrorControl(Tab일반, TabPage일반검진, errorControl)
                                                   End Sub) Then
                Return False
            End If

            ' 추가검진 사용중이면 추가검진 저장
            If TabPage일반추가검진.PageEnabled Then
                ' The additional and lifestyle pages are saved only when their tabs are enabled. A
                ' successful lifestyle save also sets ZZ progress to 20.
                If Not SavePanJeungSubTab추가검진() Then Return False
            End If

            ' 생활습관 사용중이면 생활습관 저장
            If TabPage생활습관.PageEnabled Then
                If Not SavePanJeungSubTab생활습관() Then Return False

                Call SaveStatusPr(_info.Injuk.Auto, "ZZ", 20, "")
            End If
        Else
            ' When the progress check rejects the save, the exam page is shown.
            Tab일반.SelectedTabPage = TabPage일반검진
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each enabled sub page is saved and then gets additional status "2". A failed save switches
    ''' to the additional tab, focuses the error control through the callback, and stops before the
    ''' next page.
    ''' </summary>
    Private Function SavePanJeungSubTab추가검진() As Boolean
        ' 정신건강검사
        If TabPage정신건강검사.PageEnabled Then
            If Not Sub정신건강검사.Save(_info.Injuk, Sub(errorControl As Control)
                                                         Tab일반.SelectedTabPage = TabPage일반추가검진
                                                         Call FocusErrorControl(tabSub추가검진, TabPage정신건강검사, errorControl)
                                                     End Sub) Then
                Return False
            End If

            Call ConvertModule.SaveAllAdditionalStatus(_info.Injuk.Auto, "정신건강검사", "2")
        End If

        If TabPage인지기능장애.PageEnabled Then
            If Not Sub인지기능장애.Save(_info.Injuk, Sub(errorControl As Control)
                                                         Tab일반.SelectedTabPage = TabPage일반추가검진
                                                         Call FocusErrorControl(tabSub추가검진, TabPage인지기능장애, errorControl)
                                                     End Sub) Then
                Return False
            End If

            Call ConvertModule.SaveAllAdditionalStatus(_info.Injuk.Auto, "인지기능장애", "2")
        End If

        Return True
    End Function

    Private Function SavePanJeungSubTab생활습관() As Boolean
        ' 처방전, 문진표 저장시 로드했던적 없다면 NULL

        Dim status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
        Dim Rx = ExamGenQuestionnaireRepository.FindByEiAuto(_info.Injuk.Auto).SetInjuk(_info.Injuk)

        ' A missing status row is reported as an unsaved prescription; a missing questionnaire is
        ' reported as an unsaved questionnaire.
        If status Is Nothing Then
            Msg("[처방전]을 저장 해주세요..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        If Rx Is Nothing Then
            Msg("[문진표]를 저장 해주세요..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' The lifestyle-info save reports invalid input by throwing ReturnCtrlException, which
        ' carries the control to focus.
        Try
            sub생활습관정보.Save(_info.Injuk, True)
        Catch ex As ReturnCtrlException
            Call FocusErrorControl(Tab일반, TabPage생활습관, ex.Control)
            Msg($"{ex.Message}", MessageBoxButtons.OK, 1, "")
            Return False
        End Try

        ' Smoking is saved only when Is흡연 returns True. Alcohol is saved only when IsAlcohol
        ' returns False.
        If Rx.Is흡연() Then
            If Not Sub생활습관흡연.Save(_info.Injuk, Rx, Sub(errorControl As Control)
                                                            Tab일반.SelectedTabPage = TabPage생활습관
                                                            Call FocusErrorControl(TabSub생활습관, TabPage흡연, errorControl)
                                                            ' Besides calling FocusErrorControl, this callback
                                                            ' also focuses the control directly.
                                                            errorControl.Focus()
                                                        End Sub) Then
                Return False
            End If
        End If

        If Not Rx.IsAlcohol() Then
            If Not Sub생활습관음주.Save(_info.Injuk, Rx, Sub(errorControl As Control)
                                                             Tab일반.SelectedTabPage = TabPage생활습관
                                                             Call FocusErrorControl(TabSub생활습관, TabPage음주, errorControl)
                                                         End Sub) Then
                Return False
            End If
        End If

        ' The exercise, nutrition and overweight pages are saved only when their status field is
        ' the string "1".
        If status IsNot Nothing Then
            If status.LifestyleExercise = "1" Then
                If Not Sub생활습관운동.Save(_info.Injuk, Sub(errorControl As Control)
                                                             Tab일반.SelectedTabPage = TabPage생활습관
                                                             Call FocusErrorControl(TabSub생활습관, TabPage운동, errorControl)
                                                         End Sub) Then
                    Return False
                End If
            End If

            If status.LifestyleNutrition = "1" Then
                If Not Sub생활습관영양.Save(_info.Injuk, Sub(errorControl As Control)
                                                             Tab일반.SelectedTabPage = TabPage생활습관
                                                             Call FocusErrorControl(TabSub생활습관, TabPage영양, errorControl)
                                                         End Sub) Then
                    Return False
                End If
            End If

            If status.LifestyleOverweight = "1" Then
                If Not Sub생활습관비만.Save(_info.Injuk, Sub(errorControl As Control)
                                                             Tab일반.SelectedTabPage = TabPage생활습관
                                                             Call FocusErrorControl(TabSub생활습관, TabPage비만, errorControl)
                                                         End Sub) Then
                    Return False
                End If
            End If
        End If

        ' The prescription is saved last. It can fail by returning False or by throwing
        ' ReturnCtrlException.
        Try
            If Not Sub생활습관처방전.Save(_info.Injuk, True) Then
                Return False
            End If
        Catch ex As ReturnCtrlException
            Call FocusErrorControl(Tab일반, TabPage생활습관처방전, ex.Control)
            Msg($"{ex.Message}", MessageBoxButtons.OK, 1, "")
            Return False
        End Try

        Return True
    End Function

End Class
