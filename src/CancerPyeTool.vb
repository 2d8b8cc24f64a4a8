' A composite input panel gathers one lesion's findings from child selector tools and two size
' text boxes, and exposes each value as a string property. The value and enabled properties read
' and write the child controls directly, so they keep no copy of their own. Change handlers run a
' cascade: a selection in one field enables or disables the fields that depend on it. Each handler
' then re-raises its own public event to the host form. Pressing Enter in either size box moves on
' as Tab would.
Imports DevExpress.XtraEditors

Public Class CancerPyeTool
    Public Event Cmb유무ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Cmb위치ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Cmb특징ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Cmb성상ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Cmb추적검사소견1ChangedEditValue(sender As Object, e As EventArgs)
    Public Event Cmb추적검사소견2ChangedEditValue(sender As Object, e As EventArgs)
    Public Event 크기TextChangedEditValue(sender As Object, e As EventArgs)
    Public Event 크기mmTextChangedEditValue(sender As Object, e As EventArgs)

    Public Property HeaderText As String
        Get
            Return lbName.Text
        End Get
        Set(value As String)
            lbName.Text = value
        End Set
    End Property
    Public Property 유무 As String
        Get
            Return Tool유무.CmbValue
        End Get
        Set(value As String)
            Tool유무.CmbValue = value
        End Set
    End Property

    Public Property 위치 As String
        Get
            Return Tool위치.CmbValue
        End Get
        Set(value As String)
            Tool위치.CmbValue = value
        End Set
    End Property

    Public Property 특징 As String
        Get
            Return Tool특징.CmbValue
        End Get
        Set(value As String)
            Tool특징.CmbValue = value
        End Set
    End Property

    Public Property 성상 As String
        Get
            Return Tool성상.CmbValue
        End Get
        Set(value As String)
            Tool성상.CmbValue = value
        End Set
    End Property

    Public Property 크기 As String
        Get
            Return txtSize.Text
        End Get
        Set(value As String)
            txtSize.Text = value
        End Set
    End Property

    Public Property 크기mm As String
        Get
            Return txtmm.Text
        End Get
        Set(value As String)
            txtmm.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Both follow-up finding values live on the single Tool추적검사소견 child, which holds two combos
    ''' addressed by the suffixes 1 and 2.
    ''' </summary>
    Public Property 추적검사소견1 As String
        Get
            Return Tool추적검사소견.CmbValue1
        End Get
        Set(value As String)
            Tool추적검사소견.CmbValue1 = value
        End Set
    End Property

    Public Property 추적검사소견2 As String
        Get
            Return Tool추적검사소견.CmbValue2
        End Get
        Set(value As String)
            Tool추적검사소견.CmbValue2 = value
        End Set
    End Property

    Public Property Enabled유무 As Boolean
        Get
            Return Tool유무.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool유무.ComboBoxEbabled = value
        End Set
    End Property

    Public Property Enabled위치 As Boolean
        Get
            Return Tool위치.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool위치.ComboBoxEbabled = value
        End Set
    End Property

    Public Property Enabled특징 As Boolean
        Get
            Return Tool특징.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool특징.ComboBoxEbabled = value
        End Set
    End Property

    Public Property Enabled성상 As Boolean
        Get
            Return Tool성상.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool성상.ComboBoxEbabled = value
        End Set
    End Property

    ''' <summary>
    ''' This backing field starts False, so until the setter first runs, Enabled크기 can report False
    ''' even if txtSize is enabled in the designer.
    ''' </summary>
    Dim _enabledSize As Boolean
    Public Property Enabled크기 As Boolean
        Get
            Return _enabledSize
        End Get
        Set(value As Boolean)
            ' The text is cleared before the box is disabled, so 크기 never returns a stale value
            ' from a box the user can no longer see or edit.
            If value = False Then
                txtSize.Text = ""
            End If
            _enabledSize = value
            ' TabStop follows Enabled so that Tab, and the Enter-to-Tab handler below, skip the
            ' disabled box.
            txtSize.TabStop = value
            txtSize.Enabled = value
        End Set
    End Property

    Dim _enabledmm As Boolean
    Public Property Enabled크기mm As Boolean
        Get
            Return _enabledmm
        End Get
        Set(value As Boolean)
            If value = False Then
                txtmm.Text = ""
            End If
            _enabledmm = value
            txtmm.TabStop = value
            txtmm.Enabled = value
        End Set
    End Property


    Public Property Enabled추적검사소견1 As Boolean
        Get
            Return Tool추적검사소견.CmbEnabled1
        End Get
        Set(value As Boolean)
            Tool추적검사소견.CmbEnabled1 = value
        End Set
    End Property

    Public Property Enabled추적검사소견2 As Boolean
        Get
            Return Tool추적검사소견.CmbEnabled2
        End Get
        Set(value As Boolean)
            Tool추적검사소견.CmbEnabled2 = value
        End Set
    End Property

    ''' <summary>
    ''' Only the exact string "2" enables the four dependent selectors, and any other value,
    ''' including "" or " 2", disables them. The 크기, 크기mm and second follow-up states are not set
    ''' here; each changes only when its own parent selector raises a change.
    ''' </summary>
    Private Sub Tool유무_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool유무.ChangedCmbValue
        Dim bl As Boolean = If(유무 = "2", True, False)
        Me.Enabled위치 = bl
        Me.Enabled특징 = bl
        Me.Enabled성상 = bl
        Me.Enabled추적검사소견1 = bl
        ' The event is raised after the enabled states are updated, so subscribers already see the
        ' new cascade.
        RaiseEvent Cmb유무ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool위치_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool위치.ChangedCmbValue
        ' Any non-empty 위치, even whitespace, enables the size box, and an empty 위치 disables it and
        ' clears its text.
        Dim bl As Boolean = If(위치 <> "", True, False)
        Me.Enabled크기 = bl
        RaiseEvent Cmb위치ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool특징_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool특징.ChangedCmbValue
        RaiseEvent Cmb특징ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool추적검사소견_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool추적검사소견.ChangedCmbValue1
        ' Only "2" in the first follow-up finding enables the second follow-up selector.
        Dim bl As Boolean = If(추적검사소견1 = "2", True, False)
        Me.Enabled추적검사소견2 = bl
        RaiseEvent Cmb추적검사소견1ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool성상_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool성상.ChangedCmbValue
        ' Only "2" in 성상 enables the millimetre box, and any other value disables it and clears
        ' its text through Enabled크기mm.
        Dim bl As Boolean = If(성상 = "2", True, False)
        Me.Enabled크기mm = bl
        RaiseEvent Cmb성상ChangedEditValue(sender, e)
    End Sub

    Private Sub txtSize_EditValueChanged(sender As Object, e As EventArgs) Handles txtSize.EditValueChanged
        ' MoveMaskComma runs before the event is raised, so subscribers read the text only after
        ' it has returned.
        MoveMaskComma(sender, e)
        RaiseEvent 크기TextChangedEditValue(sender, e)
    End Sub

    Private Sub txtmm_EditValueChanged(sender As Object, e As EventArgs) Handles txtmm.EditValueChanged
        MoveMaskComma(sender, e)
        RaiseEvent 크기mmTextChangedEditValue(sender, e)


    End Sub

    ''' <summary>
    ''' The second follow-up finding has no dependents, so its change is only passed on to the host.
    ''' </summary>
    Private Sub Tool추적검사소견_ChangedCmbValue2(sender As Object, e As EventArgs) Handles Tool추적검사소견.ChangedCmbValue2
        RaiseEvent Cmb추적검사소견2ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' One handler serves both size boxes. On Enter, AutoItX sends a Tab keystroke, which moves
    ''' focus to the next control in the tab order.
    ''' </summary>
    Private Sub txtSize_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSize.KeyDown, txtmm.KeyDown
        If e.KeyCode = Keys.Enter Then
            AutoIt.AutoItX.Send("{tab}", 0)
        End If
    End Sub

 
End Class
