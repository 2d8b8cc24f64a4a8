' Drives the main form's save and load buttons, its tab navigation and the clearing of the
' examinee screens. A save starts in CmdSave_Click and goes by navigation page to Save일반검진 or
' Save암검진. Save일반검진 passes the questionnaire check and SaveResult, runs the saver for the current
' GenTab, then updates statuses and cost and refreshes the lists. The handlers share _info,
' _gumJin, _status, _orderList and _isLoaded. PatientinfoTools1, ExaMineeSearch1 and Wait are
' single instances moved onto whichever navigation page is shown, and leaving a lifestyle sub-tab
' offers to save first.
Imports cspModCommon
Imports tallaLia.Models

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements ICancerView

    ''' <summary>
    ''' Decides whether a general save may go ahead. It reads the current status fresh from the
    ''' repository rather than from _status. GeneralPr 40 blocks the save. GeneralPr 20 needs a Yes
    ''' from the user, after which the record is set back to general status "1" and status 10 before
    ''' the save runs. Any other value passes straight through. Callers test the result with Not, so
    ''' it must be a Boolean. CDbl throws on a non-numeric GeneralPr, and CmdSave_Click's generic
    ''' catch reports that.
    ''' </summary>
    Private Function SaveResult() As Object
        Dim statusModel = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
        If CDbl(statusModel.GeneralPr) = 40 Then      '## 결과 지정한 상태일 때
            modCommon.Msg("파일 다운로드까지 완료된 수검자 입니다, 검사 결과를 수정하시려면 파일을 [삭제]해주세요..!!")
            Return False
        Else
            If CDbl(statusModel.GeneralPr) = 20 Then  '## 결과확인 저장 시 다시 일반 검진으로 보냄
                Dim msgrst As DialogResult = modCommon.Msg("이미 결과확인이 확인된 환자입니다. 다시 저장하시겠습니까? 저장하면 변경된 내용이 반영되며, 결과 확인을 다시 진행해야 합니다", MessageBoxButtons.YesNo, 2)
                If msgrst = DialogResult.No Then
                    Return False
                End If
                If CDbl(statusModel.GeneralPr) = 20 Then    '## 결과확인 상태라면 임시로 변경 후 돌려보냄
                    ' Sets the general status and the Yuhyung status together, so the confirmed
                    ' result no longer stands and confirmation has to be repeated.
                    ExamGeneralRepository.UpdateStatus(_info.Injuk.Auto, "1")
                    SaveStatusPr(_info.Injuk.Auto, _gumJin.Yuhyung, 10)
                End If
                ' Reloads the examinee list so the changed status is shown before the save
                ' continues.
                ExaMineeSearch1.ListLoadExaminee()
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Entry point for the save button. Only the general and cancer navigation pages do anything,
    ''' and both require a selected patient with Injuk and Jupsu loaded.
    ''' </summary>
    Private Sub CmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' The "I" right is checked before anything else, so a user without it cannot save on any
        ' page.
        If Not AuthChk(MUsrR, ProgName, "I") Then         '## 권한 확인
            modCommon.Msg($"{MUsrR.ID} 님께서는 임시 저장할 권한이 없습니다..!!")
            Exit Sub
        End If
        Try
            Select Case Navpage
                Case Navpg메인화면.Caption
                Case Navpg건강검진현황.Caption
                Case Navpg일반검진.Caption
                    If (_info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing) Then
                        modCommon.Msg("환자를 선택해주세요..!")
                        Exit Sub
                    End If
                    Save일반검진()
                Case Navpg암검진.Caption
                    If (_info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing) Then
                        modCommon.Msg("환자를 선택해주세요..!")
                        Exit Sub
                    Else
                        Save암검진()
                    End If
                Case Navpg영유아검진.Caption
                Case Navpg검진참고치.Caption
                Case Navpg검진소견관리.Caption
                Case Navpg통보하기.Caption
                Case Navpg통보내역.Caption
                Case Navpg검진결과자료연계.Caption
            End Select
        Catch ex As CancerException
            ex.Control?.Focus()
            modCommon.Msg($"{ex.Message}")
        Catch ex As Exception
            modCommon.Msg($"{ex}")
        End Try
    End Sub

    ''' <summary>
    ''' Saves whichever general-exam tab is open. Every tab except the questionnaire first requires
    ''' a stored questionnaire, where FindAutoByEiAuto returning 0 means none. SaveResult must then
    ''' allow the save.
    ''' </summary>
    Private Sub Save일반검진()
        If GenTab <> TabPage일반문진표.Name Then
            Dim checkModel = ExamGenQuestionnaireRepository.FindAutoByEiAuto(_info.Injuk.Auto)
            If checkModel = 0 Then
                modCommon.Msg($"작성된 문진표가 없습니다. {vbCrLf}문진표를 작성 후 진행 해주세요..!!")
                Exit Sub
            End If
        End If

        If Not SaveResult() Then
            Exit Sub
        End If

        ' Each case accepts either the page's Name or its caption-like text, so both ways GenTab
        ' can be set are matched. Only the questionnaire case exits on a failed save. On the other
        ' tabs the status, cost and refresh steps below still run when Save returns False.
        Select Case GenTab
            Case TabPage일반문진표.Name, "문진표(일반)"
                ' The callback lets the questionnaire control switch to Tab일반 and TabPage일반문진표 and
                ' focus the control that failed validation.
                If Not User일반문진표.Save(_info.Injuk, Sub(errorControl) FocusErrorControl(Tab일반, TabPage일반문진표, errorControl)) Then Exit Sub
                ExamStatusRepository.UpdateGenQn(_info.Injuk.Auto, True)
                User일반문진표.ListLoad(_info.Injuk)
                ' The general exam view is reloaded too, because it depends on the questionnaire
                ' just saved.
                User일반검진.ListLoad(_info.Injuk, _gumJin.Yuhyung)
                modCommon.Msg($"문진표[일반]가 저장되었습니다..!!")
            Case TabPage일반검진.Name, "일반검진"
                If User일반검진.Save(_info.Injuk) Then
                    modCommon.Msg($"[일반검진]이 임시 저장되었습니다..!!")
                End If
            Case TabPage일반추가검진.Name, "추가검진"
                SaveSubTab추가검진()
            Case TabPage생활습관.Name
                SaveSubTab생활습관()
            Case TabPage생활습관처방전.Name
                If Sub생활습관처방전.Save(_info.Injuk) Then
                    LoadChoice생활습관처방전(_info.Injuk, True)
                    ' The ZZ status is updated as well as the reload, because the prescription
                    ' belongs to the lifestyle ("ZZ") record and not to _gumJin.Yuhyung.
                    SaveStatusPr(_info.Injuk.Auto, "ZZ", 10)
                    Sub생활습관처방전.LoadPrescriptions(_info.Injuk)
                    modCommon.Msg($"생활습관[처방전]이  저장되었습니다..!!")
                End If
            Case TabPage심뇌혈관질환위험평가.Name, "심뇌혈관질환위험평가"
        End Select
        ' Runs after every tab case that did not exit. The ZZ status is also updated when the
        ' stored exam marks the examinee as a lifestyle-evaluation target. The null-conditional
        ' treats a missing ZZ record as not a target.
        SaveStatusPr(_info.Injuk.Auto, _gumJin.Yuhyung, 10)

        Dim gumjinModel As ExamGumJinModel = ExamGumJinRepository.FindGumJinCodeZZ(_info.Injuk.Auto)
        If gumjinModel?.생활습관평가대상 Then
            SaveStatusPr(_info.Injuk.Auto, "ZZ", 10)
        End If

        GeneralCost(_info.Injuk, _gumJin.Yuhyung, "")
        ExaMineeSearch1.ListLoadExaminee()
        PatientinfoTools1.ListLoad(_info.Injuk, _gumJin.Yuhyung)
        ' _status is re-read so later checks such as btnLoad_Click's GeneralPr test see the
        ' updated value.
        _status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)
        User일반검진.CostLoad(_info.Injuk.Auto, _gumJin.Yuhyung)
    End Sub

#Region "심뇌혈관질환위험평가"

#End Region

    ''' <summary>
    ''' Saves the open additional-exam sub-tab. The additional status is set to "1" only when that
    ''' sub-control's Save returns True.
    ''' </summary>
    Private Sub SaveSubTab추가검진()
        Select Case Tab추가검진
            Case TabPage정신건강검사.Name, "정신건강검사(우울증)"
                If Sub정신건강검사.Save(_info.Injuk) Then
                    SaveAllAdditionalStatus(_info.Injuk.Auto, "정신건강검사", "1")
                    modCommon.Msg($"정신건강검사[우울증]가 저장되었습니다..!!")
                End If
            Case TabPage인지기능장애.Name, "인지기능장애"
                If Sub인지기능장애.Save(_info.Injuk) Then
                    SaveAllAdditionalStatus(_info.Injuk.Auto, "인지기능장애", "1")
                    modCommon.Msg($"[인지기능장애]가 저장되었습니다..!!")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Saves the open lifestyle sub-tab. Smoking and drinking are first checked against the stored
    ''' questionnaire. When IsAlcohol returns True, isLiquorChk is "1" and the drinking tab is
    ''' rejected as not applicable. The lifestyle summary save, the ZZ status and the reload at the
    ''' end run only when no case exited early, and a Save returning False does not skip them.
    ''' </summary>
    Private Sub SaveSubTab생활습관()
        Dim questionnaire = ExamGenQuestionnaireRepository.FindByEiAuto(_info.Injuk.Auto).SetInjuk(_info.Injuk)
        questionnaire.Is흡연()
        Dim isLiquorChk As String = If(questionnaire.IsAlcohol(), "1", "2")

        Select Case Tab생활습관
            Case TabPage흡연.Name, "흡연"
                If Not questionnaire.Is흡연() Then
                    modCommon.Msg($"생활습관[흡연] 비해당 대상자 입니다.")
                    Exit Sub
                End If
                If Sub생활습관흡연.Save(_info.Injuk, questionnaire) Then
                    modCommon.Msg($"생활습관[흡연]이 저장되었습니다..!!")
                End If
            Case TabPage음주.Name, "음주"
                If isLiquorChk = "1" Then
                    modCommon.Msg($"생활습관[음주] 비해당 대상자 입니다.")
                    Exit Sub
                End If
                If Sub생활습관음주.Save(_info.Injuk, questionnaire) Then
                    modCommon.Msg($"생활습관[음주]이 저장되었습니다..!!")
                End If
            Case TabPage운동.Name, "운동"
                If Sub생활습관운동.Save(_info.Injuk) Then
                    modCommon.Msg($"생활습관[운동]이 저장되었습니다..!!")
                End If
            Case TabPage영양.Name, "영양"
                If Sub생활습관영양.Save(_info.Injuk) Then
                    modCommon.Msg($"생활습관[영양]이 저장되었습니다..!!")
                End If
            Case TabPage비만.Name, "비만"
                If Sub생활습관비만.Save(_info.Injuk) Then
                    modCommon.Msg($"생활습관[비만]이 저장되었습니다..!!")
                End If
        End Select
        sub생활습관정보.Save(_info.Injuk, False)
        SaveStatusPr(_info.Injuk.Auto, "ZZ", 10)
        ReListLoad(_info, Nothing)
    End Sub

    ''' <summary>
    ''' Reloads the open tab's data into its controls, using the cached _status rather than a fresh
    ''' query. On the general page a GeneralPr of 40 blocks the reload. On the cancer page only the
    ''' questionnaire tab reloads.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            If (_info Is Nothing OrElse _info.Injuk Is Nothing OrElse _info.Jupsu Is Nothing) Then
                modCommon.Msg("환자를 선택해주세요..!")
                Exit Sub
            End If
            Select Case Navpage
                Case Navpg메인화면.Caption
                Case Navpg건강검진현황.Caption
                Case Navpg일반검진.Caption
                    If ParseInteger(_status.GeneralPr) = 40 Then
                        modCommon.Msg("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 삭제하시고 불러와주세요..!!")
                        Exit Sub
                    End If
                    Select Case GenTab
                        Case TabPage일반문진표.Name, "문진표(일반)"
                            User일반문진표.ListLoad(_info.Injuk)
                        Case TabPage일반검진.Name, "일반검진"
                            User일반검진.LoadMapping(_info)
                        Case TabPage일반추가검진.Name, "추가검진"
                            Load추가검진(_info.Injuk)
                        Case TabPage생활습관.Name, "생활습관"
                            Load생활습관(_info.Injuk)
                        Case TabPage심뇌혈관질환위험평가.Name, "심뇌혈관질환위험평가"
                    End Select
                Case Navpg암검진.Caption
                    Select Case CanTab
                        Case TabPage암문진표.Name
                            Sub암검진문진표.ListLoad(_info)
                    End Select
                Case Navpg영유아검진.Caption
                Case Navpg검진참고치.Caption
                Case Navpg검진소견관리.Caption
                Case Navpg통보하기.Caption
                Case Navpg통보내역.Caption
                Case Navpg검진결과자료연계.Caption
                Case Else
            End Select
        Catch ex As Exception
            modCommon.Msg($"{ex}")
        End Try
    End Sub

    ''' <summary>
    ''' Full reset: forgets the selected patient and exam and empties every general sub-control,
    ''' including the prescription.
    ''' </summary>
    Private Sub ClearGeneral()
        _info = Nothing
        _gumJin = Nothing
        PatientinfoTools1.Clear()
        User일반검진.Clear()
        User일반문진표.Clear()
        ExaMineeSearch1.ListLoadExaminee()
        Sub정신건강검사.Clear()
        Sub인지기능장애.Clear()
        ClearTabImages()
        Sub생활습관흡연.Clear()
        Sub생활습관음주.Clear()
        Sub생활습관운동.Clear()
        Sub생활습관영양.Clear()
        Sub생활습관비만.Clear()
        Sub생활습관처방전.Clear()
    End Sub

    ''' <summary>
    ''' Partial reset for reloading the same patient. It keeps _info, _gumJin, the patient info
    ''' panel and the prescription, and clears the remaining general sub-controls.
    ''' </summary>
    Private Sub ReClearGeneral()
        User일반검진.Clear()
        User일반문진표.Clear()
        ExaMineeSearch1.ListLoadExaminee()
        Sub정신건강검사.Clear()
        Sub인지기능장애.Clear()
        ClearTabImages()
        Sub생활습관흡연.Clear()
        Sub생활습관음주.Clear()
        Sub생활습관운동.Clear()
        Sub생활습관영양.Clear()
        Sub생활습관비만.Clear()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' The tab event handlers check _isLoaded, so tab changes raised before the form has loaded
        ' are ignored.
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Dispatches on the top tab's text. Data is loaded only when the patient, exam, status and at
    ''' least one order are all present, and otherwise the screen is cleared. The cancer tab also
    ''' needs an order whose Yuhyung starts with "D".
    ''' </summary>
    Private Sub ClickChangeXTab(ByVal tabName As String)
        Dim isLoadInfo As Boolean = _info IsNot Nothing AndAlso _info.Injuk IsNot Nothing AndAlso _gumJin IsNot Nothing AndAlso _status IsNot Nothing AndAlso _orderList.Count > 0

        Select Case tabName
            Case "일반검진"
                If isLoadInfo Then
                    SetGeneralConditionEnabled(_info.Injuk, _gumJin)
                    ListLoadGeneral(_info, _gumJin)
                    PatientinfoTools1.ListLoad(_info.Injuk, _gumJin.Yuhyung)
                    CheckInputState(_gumJin)
                Else
                    ClearGeneral()
                End If
                ' Moves the shared panels onto the page in both branches, so they follow the tab
                ' whether or not data was loaded.
                MoveChengedElement(Navpg일반검진)
            Case "암검진"
                If isLoadInfo AndAlso _orderList.Any(Function(o) o.Yuhyung.StartsWith("D")) Then
                    ListLoadCancer(_info, _gumJin, _status, _orderList)
                    IsEnabledCancer(_info.Injuk, _status, _orderList, False)
                Else
                    PatientinfoTools1.Clear()
                    ClearCancer(True)
                End If
                MoveChengedElement(Navpg암검진)
            Case "영유아검진"
                MoveChengedElement(Navpg영유아검진)
        End Select
    End Sub

    Private Sub TabControls_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xTab.SelectedPageChanged
        If _isLoaded AndAlso e.Page IsNot Nothing Then
            ' The page being left is kept on previousTabStack before the tab manager is told of
            ' the change and the page's data is loaded.
            previousTabStack.Push(e.PrevPage)
            _xtabManager.TabChanged(e.Page)
            ClickChangeXTab(e.Page.Text)
        End If
    End Sub

    Private Sub Tab일반_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles Tab일반.SelectedPageChanged, tabSub추가검진.SelectedPageChanged, TabSub생활습관.SelectedPageChanged
        If e.Page IsNot Nothing Then
            ' Scrolls a newly shown sub-page back to the top, so it does not open at the previous
            ' position.
            CType(e.Page, DevExpress.XtraEditors.XtraScrollableControl).VerticalScroll.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs before the lifestyle sub-tab changes and branches on Tab생활습관, the page being left, not
    ''' on e.Page. An applicable page offers to save through SaveOfMove. Cancel sets e.Cancel so the
    ''' user stays on the page, and Yes reloads the prescription's lifestyle data. No questionnaire
    ''' means no prompt.
    ''' </summary>
    Private Sub TabSub생활습관_SelectedPageChanging(sender As Object, e As DevExpress.XtraTab.TabPageChangingEventArgs) Handles TabSub생활습관.SelectedPageChanging
        If _isLoaded AndAlso _info IsNot Nothing AndAlso _info.Injuk IsNot Nothing Then
            Dim questionnaire = ExamGenQuestionnaireRepository.FindByEiAuto(_info.Injuk.Auto)?.SetInjuk(_info.Injuk)
            If questionnaire IsNot Nothing Then
                Dim isLiquorChk As String = If(questionnaire.IsAlcohol(), "1", "2")

                Select Case Tab생활습관
                    Case TabPage흡연.Name, "흡연"
                        ' For a page that does not apply, the model is reloaded and the move goes
                        ' ahead without a prompt.
                        If Not questionnaire.Is흡연() Then
                            Sub생활습관흡연.LoadModel(_info.Injuk)
                            Exit Sub
                        End If
                        Dim msgrst As DialogResult = Sub생활습관흡연.SaveOfMove(_info.Injuk, questionnaire, "생활습관[흡연]")
                        Select Case msgrst
                            Case DialogResult.Cancel
                                e.Cancel = True
                                Exit Sub
                            Case DialogResult.Yes
                                Sub생활습관처방전.LoadRxLifestyle(_info.Injuk)
                        End Select
                    Case TabPage음주.Name, "음주"
                        If isLiquorChk = "1" Then
                            Sub생활습관음주.LoadModel(_info.Injuk)
                            Exit Sub
                        End If
                        Dim msgrst As DialogResult = Sub생활습관음주.SaveOfMove(_info.Injuk, questionnaire, "생활습관[음주]")
                        Select Case msgrst
                            Case DialogResult.Cancel
                                e.Cancel = True
                                Exit Sub
                            Case DialogResult.Yes
                                Sub생활습관처방전.LoadRxLifestyle(_info.Injuk)
                        End Select
                    Case TabPage운동.Name, "운동"
                        Dim msgrst As DialogResult = Sub생활습관운동.SaveOfMove(_info.Injuk, "생활습관[운동]")
                        Select Case msgrst
                            Case DialogResult.Cancel
                                e.Cancel = True
                                Exit Sub
                            Case DialogResult.Yes
                                Sub생활습관처방전.LoadRxLifestyle(_info.Injuk)
                        End Select
                    Case TabPage영양.Name, "영양"
                        Dim msgRst As DialogResult = Sub생활습관영양.SaveOfMove(_info.Injuk, "생활습관[영양]")
                        Select Case msgRst
                            Case DialogResult.Cancel
                                e.Cancel = True
                                Exit Sub
                            Case DialogResult.Yes
                                Sub생활습관처방전.LoadRxLifestyle(_info.Injuk)
                        End Select
                    Case TabPage비만.Name, "비만"
                        Dim msgrst As DialogResult = Sub생활습관비만.SaveOfMove(_info.Injuk, "생활습관[비만]")
                        Select Case msgrst
                            Case DialogResult.Cancel
                                e.Cancel = True
                                Exit Sub
                            Case DialogResult.Yes
                                Sub생활습관처방전.LoadRxLifestyle(_info.Injuk)
                        End Select
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the Wait overlay while the tab is created or selected and the shared controls are
    ''' moved, then hides it again.
    ''' </summary>
    Public Sub ChengedElement(tabText As String, page As DevExpress.XtraBars.Navigation.NavigationPage)
        Wait.BringToFront()
        Wait.Visible = True
        _xtabManager.CreateOrSelectTab(tabText, page)
        ChangedControls(page)
        Wait.SendToBack()
        Wait.Visible = False
    End Sub

    ''' <summary>
    ''' Same as ChengedElement but leaves the tab manager alone. It is used when the tab change has
    ''' already happened.
    ''' </summary>
    Public Sub MoveChengedElement(page As DevExpress.XtraBars.Navigation.NavigationPage)
        Wait.BringToFront()
        Wait.Visible = True
        ChangedControls(page)
        Wait.SendToBack()
        Wait.Visible = False
    End Sub

    ''' <summary>
    ''' Adding a control to another parent's Controls collection removes it from its old parent in
    ''' WinForms. So the single patient panel, examinee search and Wait overlay move to this page.
    ''' Wait is added last so it sits in front of the other two.
    ''' </summary>
    Private Sub ChangedControls(page As DevExpress.XtraBars.Navigation.NavigationPage)
        page.Controls.Add(PatientinfoTools1)
        page.Controls.Add(ExaMineeSearch1)
        page.Controls.Add(Wait)
    End Sub

    ''' <summary>
    ''' This page, 검진참고치 and 검진소견관리 only create or select their tab. They do not move the shared
    ''' panels.
    ''' </summary>
    Private Sub Element건강검진현황_Click(sender As Object, e As EventArgs) Handles Element건강검진현황.Click
        _xtabManager.CreateOrSelectTab("건강검진현황", Navpg건강검진현황)

    End Sub

    ''' <summary>
    ''' The general, cancer and infant navigation elements go through ChengedElement, which also
    ''' moves the shared panels onto their page.
    ''' </summary>
    Private Sub Element일반암검진_Click(sender As Object, e As EventArgs) Handles Element일반검진.Click
        ChengedElement("일반검진", Navpg일반검진)
    End Sub

    Private Sub Element암검진_Click(sender As Object, e As EventArgs) Handles Element암검진.Click
        ChengedElement("암검진", Navpg암검진)
    End Sub

    Private Sub Element영유아검진_Click(sender As Object, e As EventArgs) Handles Element영유아검진.Click
        ChengedElement("영유아검진", Navpg영유아검진)

    End Sub

    Private Sub Element검진참고치_Click(sender As Object, e As EventArgs) Handles Element검진참고치.Click
        _xtabManager.CreateOrSelectTab("검진참고치", Navpg검진참고치)

    End Sub

    Private Sub Element검진소견관리_Click(sender As Object, e As EventArgs) Handles Element검진소견관리.Click
        _xtabManager.CreateOrSelectTab("검진소견관리", Navpg검진소견관리)

    End Sub

End Class
