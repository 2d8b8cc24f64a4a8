' Shows one breast-cancer exam record (an ExamYubangModel plus fee and prior-flag fields from an
' ExamCancerInfoModel) in a user control and sends every edit back to a CancerController.
' SetController subscribes to the controller's loaded, validate and clear events: loading copies
' model values into the controls, clearing resets and re-enables them, and validation runs the
' model checks and rethrows any CancerException tagged with a control. Each change handler passes
' one new value to _cont.SetYubang, choosing the target parameter only by its position in the
' argument list. Enabling rules cascade: 촬영부위 gates the three 판독소견 combos, and these gate the
' paired lesion-position groups and txtKita. SetController has to run before edits matter, because
' every handler calls through a null-conditional _cont and silently drops the value until a
' controller is set.
Imports tallaLia.Models
Imports cspModCommon

Public Class Sub유방암
    Implements ICancerView

    ''' <summary>
    ''' Stays Nothing until SetController runs; every handler below uses _cont?. so edits made
    ''' before then are not forwarded anywhere.
    ''' </summary>
    Private _cont As CancerController
    Private _isLoaded As Boolean = False

    Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent because the child controls it is given through Me only
        ' exist once the designer code has created them.
        DrawModule.SetFocusBorderColorEvents(Me)
    End Sub

    ''' <summary>
    ''' Each call adds another subscription to the three controller events and nothing here removes
    ''' earlier ones, so calling it twice with the same controller runs each handler twice per
    ''' event.
    ''' </summary>
    Public Sub SetController(controller As CancerController) Implements ICancerView.SetController

        _cont = controller
        AddHandler _cont.OnYubangLoaded, AddressOf HandleYubangLoaded
        AddHandler _cont.OnYubangValidate, AddressOf HandleValidate
        AddHandler _cont.OnYubangClear, AddressOf HandleYubangClear
    End Sub
    ''' <summary>
    ''' Raised by the controller for a confirm request; the success message is shown only when both
    ''' validation calls return without throwing.
    ''' </summary>
    Private Sub HandleValidate(yubang As ExamYubangModel, cancerInfo As models.ExamCancerInfoModel)

        Dim title As String = "유방암"

        Try

            ' The cancer-info level check runs first with the record's Eiauto key and exam date,
            ' so its failure stops the method before the record's own Validate is reached.
            cancerInfo.YubangValidate(yubang.Eiauto, yubang.Ymd, cancerInfo)

            ' Any exception other than CancerException from either call is not caught here and
            ' goes straight back to the controller.
            yubang.Validate()

            ' Reached only when both checks pass; title is interpolated so the message reads as a
            ' 유방암 confirmation.
            modCommon.Msg($"{title} 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")

        Catch cancerEx As CancerException

            ' Each error type is paired with one control and the exception is rethrown from
            ' SetControl's result, so the caller receives the control along with the error. The
            ' Select has no Case Else: an error type not listed here leaves the exception handled
            ' at this point, with no rethrow and no message.
            Select Case cancerEx.ErrorType
                Case CancerException.WiEErrorType.문제없음
                    ' Several error types share a target, e.g. both 검진장소 and 판정구분 attach
                    ' Tool판독의사.btnSearch, and 판정내용, 조직 and 진단의사 all attach Tool판정의사.btnSearch.
                    Throw cancerEx.SetControl(Tool검진장소.cmb)
                Case CancerException.WiEErrorType.검진구분
                    Throw cancerEx.SetControl(Tool검진일자.Ymd)
                Case CancerException.WiEErrorType.검진일자
                    Throw cancerEx.SetControl(Tool판정일자.Ymd)
                Case CancerException.WiEErrorType.검진장소
                    Throw cancerEx.SetControl(Tool판독의사.btnSearch)
                Case CancerException.WiEErrorType.판정구분
                    Throw cancerEx.SetControl(Tool판독의사.btnSearch)
                Case CancerException.WiEErrorType.판정내용
                    Throw cancerEx.SetControl(Tool판정의사.btnSearch)
                Case CancerException.WiEErrorType.조직
                    Throw cancerEx.SetControl(Tool판정의사.btnSearch)
                Case CancerException.WiEErrorType.진단의사
                    Throw cancerEx.SetControl(Tool판정의사.btnSearch)
                Case CancerException.WiEErrorType.진단면허
                    Throw cancerEx.SetControl(Tool촬영부위.cmb)
                Case CancerException.WiEErrorType.의사
                    Throw cancerEx.SetControl(Tool검사방법.cmb)
                Case CancerException.WiEErrorType.면허
                    Throw cancerEx.SetControl(Tool판독의뢰여부.cmb)
                Case CancerException.WiEErrorType.조영제
                    Throw cancerEx.SetControl(Tool유방실질분포량.cmb)
                Case CancerException.WiEErrorType.검사방법
                    Throw cancerEx.SetControl(Tool판독소견1.cmb)
                Case CancerException.WiEErrorType.판정일자
                    Throw cancerEx.SetControl(Tool병변위치L1.txtValue)
                Case CancerException.WiEErrorType.PACS요청
                    Throw cancerEx.SetControl(Tool병변위치R1.txtValue)
                Case CancerException.WiEErrorType.판정의사
                    Throw cancerEx.SetControl(Tool판독소견2.cmb)
                Case CancerException.WiEErrorType.판정주민번호
                    Throw cancerEx.SetControl(Tool병변위치L2.txtValue)
                Case CancerException.WiEErrorType.판정면허
                    Throw cancerEx.SetControl(Tool병변위치R2.txtValue)
                Case CancerException.WiEErrorType.판독의뢰여부
                    Throw cancerEx.SetControl(Tool판독소견3.cmb)
                Case CancerException.WiEErrorType.소견1
                    Throw cancerEx.SetControl(Tool병변위치L3.txtValue)
                Case CancerException.WiEErrorType.장애인안전편의관리
                    Throw cancerEx.SetControl(Tool병변위치R3.txtValue)
                Case CancerException.WiEErrorType.소견1_1
                    Throw cancerEx.SetControl(txtKita)
                Case CancerException.WiEErrorType.소견1_2
                    Throw cancerEx.SetControl(Tool판정구분.cmb1)
                Case CancerException.WiEErrorType.소견1_3
                    Throw cancerEx.SetControl(ToolAdvisory.txtValue)
                Case CancerException.WiEErrorType.소견1_4
                    Throw cancerEx.SetControl(ToolFee.cmbvalue1)
            End Select

        End Try
    End Sub

    ''' <summary>
    ''' Locks the editable parts of the tab once the record's status marks it as committed; called
    ''' from outside this class with the raw status text.
    ''' </summary>
    Public Sub IsTabPageEnabled유방암(status As String)

        ' Only a parsed value of exactly 40 counts as committed: status "40" disables the three
        ' containers below, while "30" leaves them enabled.
        Dim validateCommit As Boolean = ConvertModule.ParseInteger(status) = 40

        ToolFee.Enabled = Not validateCommit
        chkPrior.Enabled = Not validateCommit
        pnl유방암.Enabled = Not validateCommit

    End Sub

    ''' <summary>
    ''' Raised by the controller to blank the form; it first re-enables what IsTabPageEnabled유방암 may
    ''' have locked, so a committed record's lock does not carry over to the next one.
    ''' </summary>
    Private Sub HandleYubangClear()
        ToolFee.Enabled = True
        chkPrior.Enabled = True
        pnl유방암.Enabled = True

        ' The fields are reset in the same order HandleYubangLoaded fills them, so the two methods
        ' can be compared line by line when a field is added.
        chkPrior.Checked = False
        ToolFee.CmbValue = ""
        ToolPwd.CmbValue = ""
        Tool검진장소.CmbValue = ""
        Tool검진일자.YmdValue = ""
        Tool판정일자.YmdValue = ""
        Tool촬영부위.CmbValue = ""
        Tool검사방법.CmbValue = ""
        Tool판독의뢰여부.CmbValue = ""
        Tool유방실질분포량.CmbValue = ""
        Tool판독의사.DoctorName = ""
        Tool판독의사.DoctorNumber = ""
        Tool판정의사.DoctorName = ""
        Tool판정의사.DoctorNumber = ""
        Tool판정의사.DoctorJumin = ""
        Tool판독소견1.CmbValue = ""
        ' Lesion-position check values are strings, and "0" is the unchecked value, matching the
        ' string values copied from the model on load.
        Tool병변위치R1.CheckValue1 = "0"
        Tool병변위치R1.CheckValue2 = "0"
        Tool병변위치R1.CheckValue3 = "0"
        Tool병변위치R1.CheckValue4 = "0"
        Tool병변위치R1.CheckValue5 = "0"
        Tool병변위치R1.CheckValue6 = "0"
        Tool병변위치R1.CheckValue7 = "0"
        Tool병변위치R1.TextKita = ""
        Tool병변위치L1.CheckValue1 = "0"
        Tool병변위치L1.CheckValue2 = "0"
        Tool병변위치L1.CheckValue3 = "0"
        Tool병변위치L1.CheckValue4 = "0"
        Tool병변위치L1.CheckValue5 = "0"
        Tool병변위치L1.CheckValue6 = "0"
        Tool병변위치L1.CheckValue7 = "0"
        Tool병변위치L1.TextKita = ""
        Tool판독소견2.CmbValue = ""
        Tool병변위치R2.CheckValue1 = "0"
        Tool병변위치R2.CheckValue2 = "0"
        Tool병변위치R2.CheckValue3 = "0"
        Tool병변위치R2.CheckValue4 = "0"
        Tool병변위치R2.CheckValue5 = "0"
        Tool병변위치R2.CheckValue6 = "0"
        Tool병변위치R2.CheckValue7 = "0"
        Tool병변위치R2.TextKita = ""
        Tool병변위치L2.CheckValue1 = "0"
        Tool병변위치L2.CheckValue2 = "0"
        Tool병변위치L2.CheckValue3 = "0"
        Tool병변위치L2.CheckValue4 = "0"
        Tool병변위치L2.CheckValue5 = "0"
        Tool병변위치L2.CheckValue6 = "0"
        Tool병변위치L2.CheckValue7 = "0"
        Tool병변위치L2.TextKita = ""
        Tool판독소견3.CmbValue = ""
        Tool병변위치R3.CheckValue1 = "0"
        Tool병변위치R3.CheckValue2 = "0"
        Tool병변위치R3.CheckValue3 = "0"
        Tool병변위치R3.CheckValue4 = "0"
        Tool병변위치R3.CheckValue5 = "0"
        Tool병변위치R3.CheckValue6 = "0"
        Tool병변위치R3.CheckValue7 = "0"
        Tool병변위치R3.TextKita = ""
        Tool병변위치L3.CheckValue1 = "0"
        Tool병변위치L3.CheckValue2 = "0"
        Tool병변위치L3.CheckValue3 = "0"
        Tool병변위치L3.CheckValue4 = "0"
        Tool병변위치L3.CheckValue5 = "0"
        Tool병변위치L3.CheckValue6 = "0"
        Tool병변위치L3.CheckValue7 = "0"
        Tool병변위치L3.TextKita = ""
        ' Reset directly, independent of IsTextKitaEnabled, which only clears txtKita when none of
        ' the three 판독소견 values is "10".
        txtKita.Text = ""
        Tool판정구분.CmbValue1 = ""
        Tool판정구분.TextValue = ""
        ToolAdvisory.Value = ""
    End Sub
    ''' <summary>
    ''' Raised by the controller with a freshly loaded record. The prior flag and fee are read from
    ''' cancerInfo, and all other fields come from yubang.
    ''' </summary>
    Private Sub HandleYubangLoaded(yubang As ExamYubangModel, cancerInfo As models.ExamCancerInfoModel)
        ' SetChk turns the stored prior value into the Boolean that the checkbox needs.
        chkPrior.Checked = ConvertModule.SetChk(cancerInfo.YubangPrior)
        ToolFee.CmbValue = cancerInfo.YubangFee
        ToolPwd.CmbValue = yubang.Pwd
        Tool검진장소.CmbValue = yubang.Place
        Tool검진일자.YmdValue = yubang.Ymd
        Tool판정일자.YmdValue = yubang.Panymd
        Tool촬영부위.CmbValue = yubang.Bodypart
        Tool검사방법.CmbValue = yubang.Method
        Tool판독의뢰여부.CmbValue = yubang.Panorder
        Tool유방실질분포량.CmbValue = yubang.Bunpo
        Tool판독의사.DoctorName = yubang.Doctor
        Tool판독의사.DoctorNumber = yubang.Meonheo
        Tool판정의사.DoctorName = yubang.Pandoctor
        Tool판정의사.DoctorNumber = yubang.Panmeonheo
        Tool판정의사.DoctorJumin = yubang.Panjumin
        ' Each 판독소견 combo is filled before its right/left lesion groups, so the finding value is
        ' in place when the position values that depend on it are assigned.
        Tool판독소견1.CmbValue = yubang.Pansogyeon1
        Tool병변위치R1.CheckValue1 = yubang.Right1_1
        Tool병변위치R1.CheckValue2 = yubang.Right1_2
        Tool병변위치R1.CheckValue3 = yubang.Right1_3
        Tool병변위치R1.CheckValue4 = yubang.Right1_4
        Tool병변위치R1.CheckValue5 = yubang.Right1_5
        Tool병변위치R1.CheckValue6 = yubang.Right1_6
        Tool병변위치R1.CheckValue7 = yubang.Right1_7
        Tool병변위치R1.TextKita = yubang.Right1_7text
        Tool병변위치L1.CheckValue1 = yubang.Left1_1
        Tool병변위치L1.CheckValue2 = yubang.Left1_2
        Tool병변위치L1.CheckValue3 = yubang.Left1_3
        Tool병변위치L1.CheckValue4 = yubang.Left1_4
        Tool병변위치L1.CheckValue5 = yubang.Left1_5
        Tool병변위치L1.CheckValue6 = yubang.Left1_6
        Tool병변위치L1.CheckValue7 = yubang.Left1_7
        Tool병변위치L1.TextKita = yubang.Left1_7text


        Tool판독소견2.CmbValue = yubang.Pansogyeon2
        Tool병변위치R2.CheckValue1 = yubang.Right2_1
        Tool병변위치R2.CheckValue2 = yubang.Right2_2
        Tool병변위치R2.CheckValue3 = yubang.Right2_3
        Tool병변위치R2.CheckValue4 = yubang.Right2_4
        Tool병변위치R2.CheckValue5 = yubang.Right2_5
        Tool병변위치R2.CheckValue6 = yubang.Right2_6
        Tool병변위치R2.CheckValue7 = yubang.Right2_7
        Tool병변위치R2.TextKita = yubang.Right2_7text
        Tool병변위치L2.CheckValue1 = yubang.Left2_1
        Tool병변위치L2.CheckValue2 = yubang.Left2_2
        Tool병변위치L2.CheckValue3 = yubang.Left2_3
        Tool병변위치L2.CheckValue4 = yubang.Left2_4
        Tool병변위치L2.CheckValue5 = yubang.Left2_5
        Tool병변위치L2.CheckValue6 = yubang.Left2_6
        Tool병변위치L2.CheckValue7 = yubang.Left2_7
        Tool병변위치L2.TextKita = yubang.Left2_7text


        Tool판독소견3.CmbValue = yubang.Pansogyeon3
        Tool병변위치R3.CheckValue1 = yubang.Right3_1
        Tool병변위치R3.CheckValue2 = yubang.Right3_2
        Tool병변위치R3.CheckValue3 = yubang.Right3_3
        Tool병변위치R3.CheckValue4 = yubang.Right3_4
        Tool병변위치R3.CheckValue5 = yubang.Right3_5
        Tool병변위치R3.CheckValue6 = yubang.Right3_6
        Tool병변위치R3.CheckValue7 = yubang.Right3_7
        Tool병변위치R3.TextKita = yubang.Right3_7text
        Tool병변위치L3.CheckValue1 = yubang.Left3_1
        Tool병변위치L3.CheckValue2 = yubang.Left3_2
        Tool병변위치L3.CheckValue3 = yubang.Left3_3
        Tool병변위치L3.CheckValue4 = yubang.Left3_4
        Tool병변위치L3.CheckValue5 = yubang.Left3_5
        Tool병변위치L3.CheckValue6 = yubang.Left3_6
        Tool병변위치L3.CheckValue7 = yubang.Left3_7
        Tool병변위치L3.TextKita = yubang.Left3_7text
        ' Free text for the "10" finding; it is copied unconditionally even though
        ' IsTextKitaEnabled may later disable or clear the box.
        txtKita.Text = yubang.Kita
        Tool판정구분.CmbValue1 = yubang.Pangubun

        ToolAdvisory.Value = yubang.Memo

        ' The claim panel is reloaded for this record's Eiauto key with the fixed codes "D3" and
        ' "06"; these codes are passed through unchanged.
        ToolClaim유방암.LoadClaim(yubang.Eiauto, "D3", "06")

    End Sub
    Private Sub Sub유방암_Load(sender As Object, e As EventArgs) Handles Me.Load
        _isLoaded = True
    End Sub


    ''' <summary>
    ''' A body-part change first re-gates the three 판독소견 combos and then stores the new value as
    ''' SetYubang's 6th argument.
    ''' </summary>
    Private Sub Tool촬영부위_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool촬영부위.ChangedCmbValue

        SetCheckEnableds()
        _cont?.SetYubang(, , , , , Tool촬영부위.CmbValue)

    End Sub

    ''' <summary>
    ''' Decides which lesion-position groups accept input from the body-part code and from each 판독소견
    ''' value. A group pair is enabled only when its finding is neither empty nor "01"; otherwise
    ''' both sides are switched off.
    ''' </summary>
    Private Sub IsEnabledLOrR()
        ' Each flag is true only for its own code, so inside the matching Case it is always True
        ' and Not of it is always False.
        Dim viewL = (Tool촬영부위.CmbValue = "1")
        Dim viewR = (Tool촬영부위.CmbValue = "2")
        Dim viewLR = (Tool촬영부위.CmbValue = "3")

        ' Example: 판독소견1 "02" with body part "2" enables R1 and disables L1, while 판독소견1 "01"
        ' disables both R1 and L1 whatever the body part is.
        If Not {"", "01"}.Contains(Tool판독소견1.CmbValue) Then

            ' Code "1" enables both sides, "2" enables only the right group, "3" enables only the
            ' left group. A code outside "1"–"3" (including "") matches no Case and leaves the
            ' current enable state as it was.
            Select Case Tool촬영부위.CmbValue
                Case "1"
                    Tool병변위치R1.CheckEnableds = viewL
                    Tool병변위치L1.CheckEnableds = viewL
                Case "2"
                    Tool병변위치R1.CheckEnableds = viewR
                    Tool병변위치L1.CheckEnableds = Not viewR
                Case "3"
                    Tool병변위치R1.CheckEnableds = Not viewLR
                    Tool병변위치L1.CheckEnableds = viewLR
            End Select

        Else

            Tool병변위치R1.CheckEnableds = False
            Tool병변위치L1.CheckEnableds = False

        End If

        ' The second finding and its R2/L2 pair follow exactly the same rules as the first block.
        If Not {"", "01"}.Contains(Tool판독소견2.CmbValue) Then

            Select Case Tool촬영부위.CmbValue
                Case "1"
                    Tool병변위치R2.CheckEnableds = viewL
                    Tool병변위치L2.CheckEnableds = viewL
                Case "2"
                    Tool병변위치R2.CheckEnableds = viewR
                    Tool병변위치L2.CheckEnableds = Not viewR
                Case "3"
                    Tool병변위치R2.CheckEnableds = Not viewLR
                    Tool병변위치L2.CheckEnableds = viewLR
            End Select

        Else
            Tool병변위치R2.CheckEnableds = False
            Tool병변위치L2.CheckEnableds = False
        End If

        ' The third finding and its R3/L3 pair follow the same rules again; the three blocks must
        ' be changed together to keep them consistent.
        If Not {"", "01"}.Contains(Tool판독소견3.CmbValue) Then

            Select Case Tool촬영부위.CmbValue
                Case "1"
                    Tool병변위치R3.CheckEnableds = viewL
                    Tool병변위치L3.CheckEnableds = viewL
                Case "2"
                    Tool병변위치R3.CheckEnableds = viewR
                    Tool병변위치L3.CheckEnableds = Not viewR
                Case "3"
                    Tool병변위치R3.CheckEnableds = Not viewLR
                    Tool병변위치L3.CheckEnableds = viewLR
            End Select
        Else
            Tool병변위치R3.CheckEnableds = False
            Tool병변위치L3.CheckEnableds = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the three 판독소견 values distinct. An empty selection is always accepted and falls
    ''' through to the refresh below.
    ''' </summary>
    Private Sub Tool판독소견1_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판독소견1.ChangedCmbValue
        If Tool판독소견1.CmbValue = "" Then
        ElseIf Tool판독소견1.CmbValue = Tool판독소견2.CmbValue OrElse Tool판독소견1.CmbValue = Tool판독소견3.CmbValue Then
            ' A value already chosen in 판독소견2 or 판독소견3 is rejected by blanking this combo. The
            ' early Return means the rejected value never reaches the controller or the enabling
            ' logic. Example: with 판독소견2 = "03", choosing "03" here resets this combo to "".
            Tool판독소견1.CmbValue = ""
            Return
        End If

        ' Enabling is refreshed before the value is stored, so the lesion groups and txtKita
        ' already reflect the new finding by the time the controller sees it.
        IsEnabledLOrR()

        IsTextKitaEnabled()

        _cont?.SetYubang(, , , , , , , , , , , , , , , , , Tool판독소견1.CmbValue)

    End Sub

    ''' <summary>
    ''' Same duplicate guard as 판독소견1, checked against the first and third combos.
    ''' </summary>
    Private Sub Tool판독소견2_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판독소견2.ChangedCmbValue

        If Tool판독소견2.CmbValue = "" Then
        ElseIf Tool판독소견2.CmbValue = Tool판독소견1.CmbValue OrElse Tool판독소견2.CmbValue = Tool판독소견3.CmbValue Then
            Tool판독소견2.CmbValue = ""
            Return
        End If

        IsEnabledLOrR()

        IsTextKitaEnabled()

        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool판독소견2.CmbValue)

    End Sub

    ''' <summary>
    ''' Same duplicate guard, checked against the first and second combos.
    ''' </summary>
    Private Sub Tool판독소견3_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판독소견3.ChangedCmbValue

        If Tool판독소견3.CmbValue = "" Then
        ElseIf Tool판독소견3.CmbValue = Tool판독소견1.CmbValue OrElse Tool판독소견3.CmbValue = Tool판독소견2.CmbValue Then
            Tool판독소견3.CmbValue = ""
            Return
        End If

        IsEnabledLOrR()

        IsTextKitaEnabled()

        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool판독소견3.CmbValue)

    End Sub

    ''' <summary>
    ''' The three 판독소견 combos accept input only after a body part has been chosen; an empty 촬영부위
    ''' disables them all.
    ''' </summary>
    Private Sub SetCheckEnableds()
        Dim emun = Tool촬영부위.CmbValue <> ""

        Tool판독소견1.ComboBoxEbabled = emun
        Tool판독소견2.ComboBoxEbabled = emun
        Tool판독소견3.ComboBoxEbabled = emun
    End Sub


    ''' <summary>
    ''' txtKita is enabled when any one of the three findings is "10". TabStop follows Enabled so
    ''' keyboard navigation skips the box while it is locked.
    ''' </summary>
    Private Sub IsTextKitaEnabled()
        Dim view = (Tool판독소견1.CmbValue = "10" OrElse Tool판독소견2.CmbValue = "10" OrElse Tool판독소견3.CmbValue = "10")
        txtKita.Enabled = view
        txtKita.TabStop = view
        ' Leaving the "10" finding wipes the free text, so stale text does not remain on the form
        ' for a finding that no longer applies.
        If Not view Then txtKita.Text = ""
    End Sub

    ''' <summary>
    ''' 판독의뢰여부 can be edited only when the exam method is "3"; any other method, including "",
    ''' disables it.
    ''' </summary>
    Private Sub Tool검사방법_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검사방법.ChangedCmbValue

        Dim viewExist = Tool검사방법.CmbValue = "3"
        Tool판독의뢰여부.ComboBoxEbabled = viewExist

        ' Sent as SetYubang's 17th argument. All earlier arguments are left out and take the
        ' defaults declared on SetYubang.
        _cont?.SetYubang(, , , , , , , , , , , , , , , , Tool검사방법.CmbValue)

    End Sub

    Private Sub chkPrior_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrior.CheckedChanged
        ' GetChk converts the checkbox state into the value passed as the 9th argument.
        _cont?.SetYubang(, , , , , , , , ConvertModule.GetChk(chkPrior))

    End Sub

    Private Sub ToolFee_ComboBoxEditValueChanged(sender As Object, e As EventArgs) Handles ToolFee.ComboBoxEditValueChanged
        ' Sent as the 10th argument; this handler listens to the combo's edit-value event rather
        ' than ChangedCmbValue like the others.
        _cont?.SetYubang(, , , , , , , , , ToolFee.CmbValue)

    End Sub

    Private Sub ToolPwd내시경_ChangedCmbValue(sender As Object, e As EventArgs) Handles ToolPwd.ChangedCmbValue
        ' Sent as the 11th argument.
        _cont?.SetYubang(, , , , , , , , , , ToolPwd.CmbValue)

    End Sub

    Private Sub Tool검진장소_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검진장소.ChangedCmbValue
        ' Sent as the 5th argument.
        _cont?.SetYubang(, , , , Tool검진장소.CmbValue)

    End Sub

    Private Sub Tool검진일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool검진일자.YmdEditValueChanged
        ' Sent as the 3rd argument. The first two parameters are never supplied by any handler in
        ' this class.
        _cont?.SetYubang(, , Tool검진일자.YmdValue)

    End Sub

    Private Sub Tool판정일자_YmdEditValueChanged(sender As Object, e As EventArgs) Handles Tool판정일자.YmdEditValueChanged
        ' Sent as the 4th argument.
        _cont?.SetYubang(, , , Tool판정일자.YmdValue)

    End Sub

    Private Sub Tool판독의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판독의사.ChangedTextValueChanged
        ' Name and licence number travel together as the 12th and 13th arguments, so a change to
        ' either field resends both.
        _cont?.SetYubang(, , , , , , , , , , , Tool판독의사.DoctorName, Tool판독의사.DoctorNumber)

    End Sub

    Private Sub Tool판정의사_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool판정의사.ChangedTextValueChanged
        ' Name, licence number and resident number are sent together as the 14th, 15th and 16th
        ' arguments.
        _cont?.SetYubang(, , , , , , , , , , , , , Tool판정의사.DoctorName, Tool판정의사.DoctorNumber, Tool판정의사.DoctorJumin)

    End Sub

    Private Sub Tool판독의뢰여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool판독의뢰여부.ChangedCmbValue
        ' Sent as the 7th argument. Its combo is only editable when the exam method is "3".
        _cont?.SetYubang(, , , , , , Tool판독의뢰여부.CmbValue)

    End Sub

    Private Sub Tool유방실질분포량_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool유방실질분포량.ChangedCmbValue
        ' Sent as the 8th argument.
        _cont?.SetYubang(, , , , , , , Tool유방실질분포량.CmbValue)

    End Sub

    ''' <summary>
    ''' The lesion-position handlers from here on each send one check value. Their position follows
    ''' the order the fields are loaded: 판독소견1, then R1's seven checks and text, then L1's seven
    ''' checks and text, and the same pattern repeats for sets 2 and 3.
    ''' </summary>
    Private Sub Tool병변위치R1_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue1)

    End Sub
    Private Sub Tool병변위치R1_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue2)

    End Sub
    Private Sub Tool병변위치R1_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue3)

    End Sub
    Private Sub Tool병변위치R1_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue4)

    End Sub
    Private Sub Tool병변위치R1_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue5)

    End Sub
    Private Sub Tool병변위치R1_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue6)

    End Sub
    Private Sub Tool병변위치R1_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R1.CheckValue7)

    End Sub
    ''' <summary>
    ''' The left-side checks of set 1 come right after R1's text slot, so miscounting one comma here
    ''' writes into the neighbouring right-side field.
    ''' </summary>
    Private Sub Tool병변위치L1_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue1)

    End Sub
    Private Sub Tool병변위치L1_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue2)

    End Sub
    Private Sub Tool병변위치L1_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue3)

    End Sub
    Private Sub Tool병변위치L1_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue4)

    End Sub
    Private Sub Tool병변위치L1_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue5)

    End Sub
    Private Sub Tool병변위치L1_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue6)

    End Sub
    Private Sub Tool병변위치L1_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.CheckValue7)

    End Sub
    ''' <summary>
    ''' The set 2 positions begin after 판독소견2's slot, which follows L1's text slot.
    ''' </summary>
    Private Sub Tool병변위치R2_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue1)

    End Sub
    Private Sub Tool병변위치R2_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue2)

    End Sub
    Private Sub Tool병변위치R2_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue3)

    End Sub
    Private Sub Tool병변위치R2_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue4)

    End Sub
    Private Sub Tool병변위치R2_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue5)

    End Sub
    Private Sub Tool병변위치R2_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue6)

    End Sub
    Private Sub Tool병변위치R2_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.CheckValue7)

    End Sub
    Private Sub Tool병변위치L2_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue1)

    End Sub
    Private Sub Tool병변위치L2_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue2)

    End Sub
    Private Sub Tool병변위치L2_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue3)

    End Sub
    Private Sub Tool병변위치L2_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue4)

    End Sub
    Private Sub Tool병변위치L2_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue5)

    End Sub
    Private Sub Tool병변위치L2_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue6)

    End Sub
    Private Sub Tool병변위치L2_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.CheckValue7)

    End Sub
    ''' <summary>
    ''' The set 3 positions begin after 판독소견3's slot, which follows L2's text slot.
    ''' </summary>
    Private Sub Tool병변위치R3_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue1)

    End Sub
    Private Sub Tool병변위치R3_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue2)

    End Sub
    Private Sub Tool병변위치R3_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue3)

    End Sub
    Private Sub Tool병변위치R3_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue4)

    End Sub
    Private Sub Tool병변위치R3_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue5)

    End Sub
    Private Sub Tool병변위치R3_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue6)

    End Sub
    Private Sub Tool병변위치R3_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.CheckValue7)

    End Sub
    Private Sub Tool병변위치L3_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk1ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue1)

    End Sub
    Private Sub Tool병변위치L3_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk2ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue2)

    End Sub
    Private Sub Tool병변위치L3_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk3ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue3)

    End Sub
    Private Sub Tool병변위치L3_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk4ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue4)

    End Sub
    Private Sub Tool병변위치L3_Chk5ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk5ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue5)

    End Sub
    Private Sub Tool병변위치L3_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk6ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue6)

    End Sub
    Private Sub Tool병변위치L3_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.Chk7ChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.CheckValue7)

    End Sub

    ''' <summary>
    ''' Also fires when IsTextKitaEnabled or HandleYubangClear blank the box, in which case an empty
    ''' text is forwarded.
    ''' </summary>
    Private Sub txtKita_EditValueChanged(sender As Object, e As EventArgs) Handles txtKita.EditValueChanged
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , txtKita.Text)
    End Sub
    ''' <summary>
    ''' Sends the first 판정구분 combo value; the TextValue that HandleYubangClear resets is not
    ''' forwarded by any handler in this class.
    ''' </summary>
    Private Sub Tool판정구분_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool판정구분.ChangedCmbValue1
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool판정구분.CmbValue1)

    End Sub
    ''' <summary>
    ''' The memo is the last positional argument used by this class, placed after txtKita and 판정구분.
    ''' </summary>
    Private Sub ToolAdvisory_MemoEditValueChanged(sender As Object, e As EventArgs) Handles ToolAdvisory.MemoEditValueChanged
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , ToolAdvisory.Value)

    End Sub
    ''' <summary>
    ''' Each TextKita handler sends the free-text slot that sits directly after the seven check
    ''' values of its own group.
    ''' </summary>
    Private Sub Tool병변위치R1_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R1.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R1.TextKita)

    End Sub
    Private Sub Tool병변위치L1_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L1.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L1.TextKita)

    End Sub
    Private Sub Tool병변위치R2_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R2.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R2.TextKita)

    End Sub
    Private Sub Tool병변위치L2_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L2.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L2.TextKita)

    End Sub
    Private Sub Tool병변위치R3_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치R3.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치R3.TextKita)

    End Sub

    ''' <summary>
    ''' L3's text is the last lesion-position slot, placed just before txtKita's argument.
    ''' </summary>
    Private Sub Tool병변위치L3_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool병변위치L3.TextKitaChangedEditValue
        _cont?.SetYubang(, , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , Tool병변위치L3.TextKita)

    End Sub
End Class
