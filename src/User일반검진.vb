' Collects a general health exam across several sub-panels and one total-judgement tool,
' registering each as a listener on a model observer so Save, ListLoad and Clear can work on them
' as a group. ListLoad clears the panels, loads the stored general record for the intake's Auto
' and shows the cost total. Save asks the observer for a model, optionally validates it, fills
' keys and user IDs, saves it and then updates the exam status. LoadMapping pushes mapped results
' into matching tagged fields, and SetConditionEnabled switches panels on or off by exam type and
' eligibility flags.
Imports tallaLia.Models
Imports DevExpress.XtraBars.Docking2010
Imports FarPoint.Win.Spread
Public Class User일반검진
    Private _setModelObserver As ISetModelObserver(Of ExamGeneralModel)
    ''' <summary>
    ''' Set only in ListLoadGeneral and read by the total-judgement click, so it stays 0 until a
    ''' record has been loaded.
    ''' </summary>
    Private _eiAuto As Integer
#Region "생성자"
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        _setModelObserver = New SetModelObserver(Of ExamGeneralModel)()
        _setModelObserver.AddListener(Me.Sub계측검사1)
        _setModelObserver.AddListener(Me.Sub혈액검사1)
        _setModelObserver.AddListener(Me.Sub흉부방사선검사1)
        _setModelObserver.AddListener(Me.Sub요검사1)
        _setModelObserver.AddListener(Me.Sub노인신체기능검사1)
        _setModelObserver.AddListener(Me.Sub골밀도검사1)
        _setModelObserver.AddListener(Me.SubB형간염표면1)
        _setModelObserver.AddListener(Me.Sub진찰및상담1)
        _setModelObserver.AddListener(Me.Tool종합판정1)

        '비활성화
        Sub혈액검사1.SetConditionEnabled(False)
        ' The blood condition inputs and the three eligibility-based panels start disabled; only
        ' SetConditionEnabled turns them back on from the eligibility flags.
        AllDisableControls(SubB형간염표면1, False)
        AllDisableControls(Sub골밀도검사1, False)
        AllDisableControls(Sub노인신체기능검사1, False)

    End Sub
#End Region

#Region "private함수"
    ''' <summary>
    ''' Copies the stored record's Auto and Status onto the new model so the save keeps the existing
    ''' key; a first save gets Status "1". InUser and UpUser both take the current user's ID.
    ''' </summary>
    Private Sub CombineGeneralModel(general As ExamGeneralModel, inJuk As ExamInjukModel)
        Dim beforeModel As ExamGeneralModel = ExamGeneralRepository.FindByEiAuto(inJuk.Auto)
        If beforeModel IsNot Nothing Then
            general.Auto = beforeModel.Auto
        End If
        general.Status = If(beforeModel Is Nothing, "1", beforeModel.Status)
        general.EiAuto = inJuk.Auto
        general.InUser = Main.MUsrR.ID
        general.UpUser = Main.MUsrR.ID
    End Sub

#End Region



#Region "public함수"
    ''' <summary>
    ''' Validation runs only when a callback is passed, so callers that pass Nothing save without
    ''' checks. Returns False if the observer gives no model or validation fails, and True after
    ''' saving.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional onValidError As Action(Of Control) = Nothing) As Boolean
        Dim general As ExamGeneralModel = _setModelObserver.CreateModel()
        Dim isValid As Boolean = onValidError IsNot Nothing
        If general Is Nothing Then
            Return False
        End If
        If isValid AndAlso Not _setModelObserver.ValidateModel(general, onValidError) Then
            Return False
        End If

        CombineGeneralModel(general, inJuk)
        ExamGeneralRepository.Save(general)

        ' The result of IsInputdata decides how the exam status records the general exam once the
        ' record is saved.
        Dim isInput As Boolean = general.IsInputdata(inJuk.Auto)

        ExamStatusRepository.UpdateGenGumsa(inJuk.Auto, isInput)
        Return True
    End Function


    Public Function ListLoad(inJuk As ExamInjukModel, yuhyung As String) As Boolean
        ' Clearing first keeps the previous patient's values out of panels that the new record
        ' does not fill. The function always returns True.
        Me.Clear()

        ListLoadGeneral(inJuk.Auto)
        CostLoad(inJuk.Auto, yuhyung)

        Return True
    End Function

    Public Sub CostLoad(eiAuto As Integer, yuhyung As String)
        ' If no cost row is found the total keeps the empty value set by Clear.
        Dim costModel As ExamCostModel = ExamCostRepository.FindOne(eiAuto, yuhyung, "")
        If costModel IsNot Nothing Then
            Tool총액.Value = costModel.Total.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively, matching each Toolcheckup or ToolGeneral field whose
    ''' mapping tag equals tag ("Gubun,Code"). With Yes only empty, enabled fields are filled; with
    ''' any other result every enabled matching field is overwritten. A control can match both of
    ''' its tags and get the value twice.
    ''' </summary>
    Public Sub TagControls(control As Control, tag As String, value As String, isResult As DialogResult)
        Dim lst = control.Controls
        For Each ctl As Control In lst
            If TypeOf ctl Is Toolcheckup Then
                Dim cp As Toolcheckup = CType(ctl, Toolcheckup)
                If Not IsEmpty(cp.MappingTextTag1) AndAlso cp.MappingTextTag1 = tag Then
                    If isResult = DialogResult.Yes Then
                        'Yes 일 경우에는 현재 비어있는곳만 매핑데이터를 불러온다.
                        If IsEmpty(cp.Value1) AndAlso cp.TxtEnabled1 Then
                            cp.Value1 = value
                        End If
                    Else
                        '전체데이터를 현재 데이터로 변환한다.
                        If cp.TxtEnabled1 Then
                            cp.Value1 = value
                        End If
                    End If
                End If

                If Not IsEmpty(cp.MappingTextTag2) AndAlso cp.MappingTextTag2 = tag Then
                    If isResult = DialogResult.Yes Then
                        If IsEmpty(cp.Value2) AndAlso cp.TxtEnabled2 Then
                            cp.Value2 = value
                        End If
                    Else
                        If cp.TxtEnabled2 Then
                            cp.Value2 = value
                        End If
                    End If
                End If
            End If
            If TypeOf ctl Is ToolGeneral Then
                Dim cp As ToolGeneral = CType(ctl, ToolGeneral)
                If Not IsEmpty(cp.MappingTextTag1) AndAlso cp.MappingTextTag1 = tag Then
                    If isResult = DialogResult.Yes Then
                        If IsEmpty(cp.TxtValue1Text) AndAlso cp.TxtEnabled1 Then
                            cp.TxtValue1Text = value
                        End If
                    Else
                        If cp.TxtEnabled1 Then
                            cp.TxtValue1Text = value
                        End If
                    End If
                End If

                If Not IsEmpty(cp.MappingTextTag2) AndAlso cp.MappingTextTag2 = tag Then
                    If isResult = DialogResult.Yes Then
                        If IsEmpty(cp.TxtValue2Text) AndAlso cp.TxtEnabled2 Then
                            cp.TxtValue2Text = value
                        End If
                    Else
                        If cp.TxtEnabled2 Then
                            cp.TxtValue2Text = value
                        End If
                    End If
                End If
            End If
            ' Recurses into any control with children, including the matched tools themselves, so
            ' nested fields are reached.
            If ctl.Controls.Count > 0 Then
                TagControls(ctl, tag, value, isResult)
            End If

        Next
    End Sub

    Public Sub LoadMapping(info As CombinedSearchKind)
        Dim lstMapping = ExamMappingRepository.FindOfMappingList("01")
        ' Numeric codes sort ascending, and non-numeric codes map to Integer.MaxValue and so come
        ' after them, ordered as strings: "10", "2", "A" becomes "2", "10", "A".
        lstMapping = lstMapping.OrderBy(Function(mp)
                                            Dim code As String = mp.Code
                                            Dim intCode As Integer = 0
                                            If Not Integer.TryParse(code, intCode) Then
                                                Return Integer.MaxValue
                                            End If
                                            Return Integer.Parse(mp.Code)
                                        End Function).ThenBy(Function(mp) mp.Code).ToList()


        Dim isResult = cspModCommon.modCommon.Msg("[Yes] 결과입력칸이 비어있는곳만 데이터를 불러오시겠습니까?" + vbCrLf + "[No] 일반검진 데이터를 덮어 쓰시겠습니까?" + vbCrLf + "[Cancel] 취소", MessageBoxButtons.YesNoCancel, 1, "")
        ' Cancel returns before any mapping lookup, so nothing is changed.
        If isResult = DialogResult.Cancel Then
            Return
        End If

        Dim lstMapping_Result = New List(Of String)

        For Each mp In lstMapping
            Dim result As String = ExamMappingRepository.FindOfMapping(info, mp)
            ' Empty results are skipped so that the overwrite mode does not blank fields that have
            ' no mapped data.
            If IsEmpty(result) Then
                Continue For
            End If
            Dim tag As String = $"{mp.Gubun},{mp.Code}"
            TagControls(Me, tag, result, isResult)
            lstMapping_Result.Add(result)
        Next

    End Sub

    ''' <summary>
    ''' Records the intake key first. When no stored record exists, only the consultation panel
    ''' (given Nothing) and the blood panel (given a model carrying just EiAuto) are loaded.
    ''' </summary>
    Private Sub ListLoadGeneral(eiauto As Integer)
        _eiAuto = eiauto
        Dim general As ExamGeneralModel = ExamGeneralRepository.FindByEiAuto(eiauto)
        If general IsNot Nothing Then
            _setModelObserver.LoadModel(general)
        Else
            Sub진찰및상담1.LoadModel(Nothing)
            Sub혈액검사1.LoadModel(New ExamGeneralModel With {.EiAuto = eiauto})
        End If
    End Sub

    Public Sub Clear()
        _setModelObserver.Clear()
        Sub진찰및상담1.Clear()
        Tool종합판정1.Clear()
        Tool총액.Value = ""
    End Sub

    ''' <summary>
    ''' A null isZZ makes all four eligibility flags False. For "A5", isA0 is always False, so
    ''' measurement conditions, blood, chest and urine panels are disabled and dropped from the tab
    ''' order; for any other type they are enabled and the blood condition follows the cholesterol
    ''' flag.
    ''' </summary>
    Public Sub SetConditionEnabled(isZZ As ExamGumJinModel, yuhyung As String)
        Dim isCholesterol As Boolean = isZZ IsNot Nothing AndAlso isZZ.이상지질대상
        Dim isBtypeHepatis As Boolean = isZZ IsNot Nothing AndAlso isZZ.B형간염대상
        Dim isBoneDensity As Boolean = isZZ IsNot Nothing AndAlso isZZ.골밀도대상
        Dim isSenior As Boolean = isZZ IsNot Nothing AndAlso isZZ.노인신체기능대상

        Dim isA0 As Boolean = yuhyung = "A0"

        If yuhyung = "A5" Then
            Sub계측검사1.SetConditionEnabled(isA0)
            AllDisableControls(Sub혈액검사1, isA0)
            AllDisableControls(Sub흉부방사선검사1, isA0)
            AllDisableControls(Sub요검사1, isA0)
            Sub혈액검사1.TabStop = isA0
            Sub흉부방사선검사1.TabStop = isA0
            Sub요검사1.TabStop = isA0
        Else
            Sub계측검사1.SetConditionEnabled(True)
            AllDisableControls(Sub혈액검사1, True)
            Sub혈액검사1.SetConditionEnabled(isCholesterol)
            AllDisableControls(Sub흉부방사선검사1, True)
            AllDisableControls(Sub요검사1, True)
            Sub혈액검사1.TabStop = True
            Sub흉부방사선검사1.TabStop = True
            Sub요검사1.TabStop = True
        End If
        ' 진찰및상담 can be answered while the record is editable (frmMain enables User일반검진 by its status).
        Sub진찰및상담1.SetConditionEnabled(True)

        'A2,B2
        AllDisableControls(SubB형간염표면1, isBtypeHepatis)
        ' The hepatitis B, bone density and senior function panels follow only their own flags,
        ' whatever the exam type.
        AllDisableControls(Sub골밀도검사1, isBoneDensity)
        AllDisableControls(Sub노인신체기능검사1, isSenior)

        SubB형간염표면1.TabStop = isBtypeHepatis
        Sub골밀도검사1.TabStop = isBoneDensity
        Sub노인신체기능검사1.TabStop = isSenior
    End Sub

    ''' <summary>
    ''' Toggles just the consultation panel, independent of the other sub-panels.
    ''' </summary>
    Public Sub JindanEnabled(isEnabled As Boolean)
        Sub진찰및상담1.SetConditionEnabled(isEnabled)
    End Sub
#End Region

#Region "이벤트"
    Private Sub Sub흉부방사선검사1_CustomEnter(sender As Object, e As EventArgs) Handles Sub흉부방사선검사1.CustomEnter
        ' Entering the chest panel opens the flyout picker; a cell click writes its tag value back
        ' and closes it, and the button closes it without a value.
        FlyoutPanel1.ShowBeakForm()
    End Sub
    Private Sub ToolThoraxGubun1_CustomSprSpread_CellClick(tagValue As String, sender As Object, e As CellClickEventArgs) Handles ToolThoraxGubun1.CustomSprSpreadCellClick
        Sub흉부방사선검사1.SetResultValue(tagValue)
        FlyoutPanel1.HideBeakForm()
    End Sub
    Private Sub ToolThoraxGubun1_CustomButtenClick(sender As Object, e As EventArgs) Handles ToolThoraxGubun1.CustomButtenClick
        FlyoutPanel1.HideBeakForm()
    End Sub


    Private Sub Tool종합판정1_TotalPanjeongClick(sender As Object, e As BaseButtonEventArgs) Handles Tool종합판정1.TotalPanjeongClick
        ' Builds a model from the current panel values without saving it and attaches the loaded
        ' intake key before judging.
        Dim general As ExamGeneralModel = _setModelObserver.CreateModel()
        general.EiAuto = _eiAuto
        Me.Tool종합판정1.Panjeong(general)
    End Sub

#End Region

    Public Event Tool종합판정TotalPenjeongClick()

End Class
