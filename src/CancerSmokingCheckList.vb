''' <summary>
''' Wraps a smoking-cessation checklist panel built from combo-box and checkbox child controls, and
''' exposes each answer as a String property. Each property reads and writes straight through to its
''' child control, so this class keeps no copy of any value. Every child-control change is re-raised
''' as a public event with the original sender and args, so a hosting form can listen to this one
''' object. Some handlers also switch other inputs on and off: a 흡연여부 value of "1" enables 상담여부, "2"
''' enables the 금연기간 year and month boxes, and 상담여부 "1" enables four follow-up combos. Among those,
''' 처방여부 and 연계여부 "1" each enable a checkbox group. Keyboard handlers bound the year and month
''' entries and turn Enter into Tab.
''' </summary>
Public Class CancerSmokingCheckList

#Region "속성"
    '0. 금연현황
    '1. 흡연여부
    Public Property 흡연여부() As String
        Get
            Return Tool흡연여부.CmbValue
        End Get
        Set(ByVal value As String)
            Tool흡연여부.CmbValue = value
        End Set
    End Property
    '1-1. 금연기간
    Public Property 금연기간Year() As String
        Get
            ' The raw text is returned with no numeric parsing, so this gives an empty string
            ' after the 흡연여부 handler has cleared the box.
            Return txtskYear.Text
        End Get
        Set(ByVal value As String)
            txtskYear.Text = value
        End Set
    End Property
    Public Property 금연기간Month() As String
        Get
            Return txtskMonth.Text
        End Get
        Set(ByVal value As String)
            txtskMonth.Text = value
        End Set
    End Property

    '2. 금연상담시간
    '2-1. 상담여부
    Public Property 상담여부() As String
        Get
            Return Tool상담여부.CmbValue
        End Get
        Set(ByVal value As String)
            Tool상담여부.CmbValue = value
        End Set
    End Property
    '2-2. 상담시간
    Public Property 상담시간() As String
        Get
            Return Tool상담시간.CmbValue
        End Get
        Set(ByVal value As String)
            Tool상담시간.CmbValue = value
        End Set
    End Property

    '3. 금연약물처방
    '3-1. 처방여부
    Public Property 처방여부() As String
        Get
            Return Tool처방여부.CmbValue
        End Get
        Set(ByVal value As String)
            Tool처방여부.CmbValue = value
        End Set
    End Property
    '3-2. 처방종류
    Public Property 처방종류1() As String
        Get
            ' 처방종류1 to 처방종류4 map in order to CheckValue1 to CheckValue4, the same checkboxes whose
            ' Chk1 to Chk4 events are re-raised below as 비레니클린, 부프로피온, 니코틴패치 and 니코틴껌로젠지.
            Return Tool처방의종류.CheckValue1
        End Get
        Set(ByVal value As String)
            Tool처방의종류.CheckValue1 = value
        End Set
    End Property

    Public Property 처방종류2() As String
        Get
            Return Tool처방의종류.CheckValue2
        End Get
        Set(ByVal value As String)
            Tool처방의종류.CheckValue2 = value
        End Set
    End Property

    Public Property 처방종류3() As String
        Get
            Return Tool처방의종류.CheckValue3
        End Get
        Set(ByVal value As String)
            Tool처방의종류.CheckValue3 = value
        End Set
    End Property

    Public Property 처방종류4() As String
        Get
            Return Tool처방의종류.CheckValue4
        End Get
        Set(ByVal value As String)
            Tool처방의종류.CheckValue4 = value
        End Set
    End Property

    Public Property 처방종류기타() As String
        Get
            Return Tool처방의종류.CheckValueKita
        End Get
        Set(ByVal value As String)
            Tool처방의종류.CheckValueKita = value
        End Set
    End Property

    Public Property 처방종류기타Text() As String
        Get
            ' Free text that goes with the 기타 checkbox of the prescription group; this class reads
            ' and writes it without checking the checkbox state.
            Return Tool처방의종류.TextBoxKita
        End Get
        Set(ByVal value As String)
            Tool처방의종류.TextBoxKita = value
        End Set
    End Property


    '4. 금연교육자료
    '4-1. 제공여부
    Public Property 제공여부() As String
        Get
            Return Tool제공여부.CmbValue
        End Get
        Set(ByVal value As String)
            Tool제공여부.CmbValue = value
        End Set
    End Property

    '5. 금연치료연계
    '5-1. 연계여부
    Public Property 연계여부() As String
        Get
            Return Tool연계여부.CmbValue
        End Get
        Set(ByVal value As String)
            Tool연계여부.CmbValue = value
        End Set
    End Property
    '5-2. 연계기관
    'chk1
    Public Property 연계기관1() As String
        Get
            Return Tool연계기관.CheckValue1
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValue1 = value
        End Set
    End Property
    'chk2
    Public Property 연계기관2() As String
        Get
            Return Tool연계기관.CheckValue2
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValue2 = value
        End Set
    End Property
    'chk3
    Public Property 연계기관3() As String
        Get
            Return Tool연계기관.CheckValue3
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValue3 = value
        End Set
    End Property
    'chk6
    Public Property 연계기관4() As String
        Get
            ' The numbering skips on the inner control: 연계기관4 reads CheckValue6 and 연계기관5 reads
            ' CheckValue7. These are the checkboxes whose Chk6 and Chk7 events are re-raised as
            ' 금연콜센터 and 금연캠프.
            Return Tool연계기관.CheckValue6
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValue6 = value
        End Set
    End Property
    'chk7
    Public Property 연계기관5() As String
        Get
            Return Tool연계기관.CheckValue7
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValue7 = value
        End Set
    End Property
    '기타
    Public Property 연계기관기타() As String
        Get
            Return Tool연계기관.CheckValueKita
        End Get
        Set(ByVal value As String)
            Tool연계기관.CheckValueKita = value
        End Set
    End Property
    '기타text
    Public Property 연계기관기타Text() As String
        Get
            Return Tool연계기관.TextBoxKita
        End Get
        Set(ByVal value As String)
            Tool연계기관.TextBoxKita = value
        End Set
    End Property
#End Region


#Region "이벤트"
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb흡연여부ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 연도 텍스트가 변경되었을 때 발생
    Public Event CmbYearTextChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 개월 텍스트가 변경되었을 때 발생
    Public Event CmbMonthTextChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb상담여부ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb상담시간ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb처방여부ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The checkbox events below pass on the sender and args from Tool처방의종류, so a listener receives
    ''' the inner control as sender, not this panel.
    ''' </summary>
    Public Event Chk비레니클린ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk부프로피온ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk니코틴패치ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk니코틴껌로젠지ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk기타ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk기타TextChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb제공여부ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ' 콤보박스 값이 변경 되었을 경우 발생
    Public Event Cmb연계여부ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' These forward Tool연계기관 checkbox changes in the same way, with the sender being the inner
    ''' control.
    ''' </summary>
    Public Event Chk병원내금연클리닉ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk타의료기관금연클리닉ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk보건소금연클리닉ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk금연콜센터ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk금연캠프ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk연계기관기타ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk연계기관기타TextChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

    ''' <summary>
    ''' 흡연여부 변경에 대한 이벤트
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Tool흡연여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool흡연여부.ChangedCmbValue
        ' Both flags come from string comparisons on one value. Any value other than "1" or "2",
        ' including empty, leaves both False, which disables 상담여부 and clears and disables the
        ' period boxes.
        Dim is흡연중 As Boolean = Tool흡연여부.CmbValue = "1"
        Dim is금연중 As Boolean = Tool흡연여부.CmbValue = "2"

        '상담여부 콤보박스
        Tool상담여부.ComboBoxEbabled = is흡연중

        '{금연기간 } {년} {월}
        If Not is금연중 Then
            ' The boxes are cleared before they are disabled so that no stale period stays in
            ' 금연기간Year or 금연기간Month. Setting Text here can raise EditValueChanged, so outer
            ' listeners may see the year and month events before Cmb흡연여부ChangedEditValue.
            txtskYear.Text = ""
            txtskMonth.Text = ""
        End If
        ' TabStop is set alongside Enabled so that both boxes leave and rejoin the tab order
        ' together with their enabled state.
        txtskYear.Enabled = is금연중
        txtskYear.TabStop = is금연중
        txtskMonth.Enabled = is금연중
        txtskMonth.TabStop = is금연중

        ' Raised last, after the dependent controls are updated, so a listener that reads 상담여부 or
        ' the period properties sees the new enabled and cleared state.
        RaiseEvent Cmb흡연여부ChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' 금연기간 연도 텍스트가 변경되었을 떄
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtskYear_EditValueChanged(sender As Object, e As EventArgs) Handles txtskYear.EditValueChanged
        RaiseEvent CmbYearTextChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' 금연기간 개월 텍스트가 변경되었을 때
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtskMonth_EditValueChanged(sender As Object, e As System.EventArgs) Handles txtskMonth.EditValueChanged
        RaiseEvent CmbMonthTextChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' 상담여부 변경에 대한 이벤트
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Tool상담여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool상담여부.ChangedCmbValue
        ' Only the value "1" enables the four follow-up combos. Here only their enabled state
        ' changes, and the values they already hold are left as they are, unlike the period boxes
        ' in the 흡연여부 handler.
        Dim is상담함 As Boolean = Tool상담여부.CmbValue = "1"

        Tool상담시간.ComboBoxEbabled = is상담함
        Tool처방여부.ComboBoxEbabled = is상담함
        Tool제공여부.ComboBoxEbabled = is상담함
        Tool연계여부.ComboBoxEbabled = is상담함

        RaiseEvent Cmb상담여부ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool상담시간_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool상담시간.ChangedCmbValue
        ' A plain pass-through; 상담시간 gates no other control.
        RaiseEvent Cmb상담시간ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool처방여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool처방여부.ChangedCmbValue
        Dim is처방함 As Boolean = Tool처방여부.CmbValue = "1"

        ' CheckEnableds switches the whole prescription checkbox group, including 기타, in one call
        ' whenever 처방여부 is "1".
        Tool처방의종류.CheckEnableds = is처방함

        RaiseEvent Cmb처방여부ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Despite the handler name, these handlers are bound to Tool처방의종류, and each one forwards one
    ''' checkbox event under a drug-specific name.
    ''' </summary>
    Private Sub ToolStomachOpinion1_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.Chk1ChangedEditValue
        RaiseEvent Chk비레니클린ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion1_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.Chk2ChangedEditValue
        RaiseEvent Chk부프로피온ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion1_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.Chk3ChangedEditValue
        RaiseEvent Chk니코틴패치ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion1_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.Chk4ChangedEditValue
        RaiseEvent Chk니코틴껌로젠지ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion1_ChkKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.ChkKitaChangedEditValue
        RaiseEvent Chk기타ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion1_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool처방의종류.TextKitaChangedEditValue
        RaiseEvent Chk기타TextChangedEditValue(sender, e)
    End Sub

    Private Sub Tool제공여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool제공여부.ChangedCmbValue
        ' A plain pass-through; 제공여부 gates no other control.
        RaiseEvent Cmb제공여부ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool연계여부_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool연계여부.ChangedCmbValue
        Dim is연계함 As Boolean = Tool연계여부.CmbValue = "1"

        ' When 연계여부 is "1", the whole 연계기관 checkbox group is enabled in one call; any other value
        ' disables it and leaves its check values in place.
        Tool연계기관.CheckEnableds = is연계함

        RaiseEvent Cmb연계여부ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' These handlers are bound to Tool연계기관, and each one forwards one checkbox event under a
    ''' referral-target name.
    ''' </summary>
    Private Sub ToolStomachOpinion2_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.Chk1ChangedEditValue
        RaiseEvent Chk병원내금연클리닉ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion2_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.Chk2ChangedEditValue
        RaiseEvent Chk타의료기관금연클리닉ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion2_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.Chk3ChangedEditValue
        RaiseEvent Chk보건소금연클리닉ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Chk6, not a fourth checkbox index, is the source here, which matches the 연계기관4 property
    ''' mapping to CheckValue6.
    ''' </summary>
    Private Sub ToolStomachOpinion2_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.Chk6ChangedEditValue
        RaiseEvent Chk금연콜센터ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Chk7 likewise matches 연계기관5 mapping to CheckValue7.
    ''' </summary>
    Private Sub ToolStomachOpinion2_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.Chk7ChangedEditValue
        RaiseEvent Chk금연캠프ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion2_ChkKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.ChkKitaChangedEditValue
        RaiseEvent Chk연계기관기타ChangedEditValue(sender, e)
    End Sub

    Private Sub ToolStomachOpinion2_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool연계기관.TextKitaChangedEditValue
        RaiseEvent Chk연계기관기타TextChangedEditValue(sender, e)
    End Sub


    Private Sub txtskYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtskYear.KeyPress
        ' The key event goes to the shared DevExpressModule.MaxValue helper with 9999 as the upper
        ' bound for the year box; the month box below uses 12.
        DevExpressModule.MaxValue(txtskYear, e, 9999)
    End Sub

    Private Sub txtskMonth_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtskMonth.KeyPress
        DevExpressModule.MaxValue(txtskMonth, e, 12)
    End Sub

    ''' <summary>
    ''' 엔터 키 입력 시 다음 컨트롤로 포커스 이동
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtskYear_KeyDown(sender As Object, e As KeyEventArgs) Handles txtskMonth.KeyDown, txtskYear.KeyDown
        ' This single handler serves KeyDown for both the year and the month boxes, despite its
        ' name.
        If e.KeyCode = Keys.Enter Then
            ' AutoItX Send with flag 0 treats {tab} as the Tab key, so Enter moves focus to the
            ' next control in tab order. The Enter key itself is not marked handled here.
            AutoIt.AutoItX.Send("{tab}", 0)
        End If
    End Sub


End Class
