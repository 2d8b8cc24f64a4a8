''' <summary>
''' Wraps a set of inner input members behind one class, exposing each member's current value as a
''' String property and its enabled state as a Boolean property. Change notifications flow upward:
''' an inner member raises its change event, a handler here may first switch dependent members on or
''' off, and then the matching public event is raised. Three cascades are built in: 유무 equal to "2"
''' enables 위치 and 분류, 분류 equal to "1" enables 추적검사소견, and 폐암시사소견 equal to "5" enables its free-text
''' part. Everything else is a direct pass-through, with no state cached here apart from the 위치
''' enabled flag.
''' </summary>
Public Class CancerPyeGido
    ''' <summary>
    ''' Each event below is raised with the sender and arguments received from the inner member, so
    ''' subscribers see the inner member as sender, not this class.
    ''' </summary>
    Public Event Text위치ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Cmb유무ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Cmb분류ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Cmb추적검사소견ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Cmb폐암시사소견ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견1ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견2ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견3ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견4ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견5ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견6ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견7ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견8ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Chk의미있는소견9ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Text의미있는소견9ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Text폐암시사소견ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Cmb비활동성폐결핵ChangedEditValue(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Value properties read and write the inner member on every access, so getters always reflect
    ''' the inner member's current value and setters trigger whatever change events that member
    ''' raises.
    ''' </summary>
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
            Return txt위치.Text
        End Get
        Set(value As String)
            txt위치.Text = value
        End Set
    End Property

    Public Property 분류 As String
        Get
            Return Tool분류.CmbValue
        End Get
        Set(value As String)
            Tool분류.CmbValue = value
        End Set
    End Property

    Public Property 추적검사소견 As String
        Get
            Return Tool추적검사소견.CmbValue
        End Get
        Set(value As String)
            Tool추적검사소견.CmbValue = value
        End Set
    End Property

    ''' <summary>
    ''' The combo value (CmbValue1) and the free text (TextValue) of Tool폐암시사소견 are exposed as two
    ''' separate properties and must be set individually.
    ''' </summary>
    Public Property 폐암시사소견 As String
        Get
            Return Tool폐암시사소견.CmbValue1
        End Get
        Set(value As String)
            Tool폐암시사소견.CmbValue1 = value
        End Set
    End Property

    Public Property 폐암시사소견Text As String
        Get
            Return Tool폐암시사소견.TextValue
        End Get
        Set(value As String)
            Tool폐암시사소견.TextValue = value
        End Set
    End Property

    Public Property 의미있는소견1 As String
        Get
            Return Tool의미있는소견.CheckValue1
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue1 = value
        End Set
    End Property
    Public Property 의미있는소견2 As String
        Get
            Return Tool의미있는소견.CheckValue2
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue2 = value
        End Set
    End Property
    Public Property 의미있는소견3 As String
        Get
            Return Tool의미있는소견.CheckValue3
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue3 = value
        End Set
    End Property
    Public Property 의미있는소견4 As String
        Get
            Return Tool의미있는소견.CheckValue4
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue4 = value
        End Set
    End Property
    ''' <summary>
    ''' The inner check numbering skips 5: 의미있는소견5 through 8 map to CheckValue6 through 9, and
    ''' 의미있는소견9 maps to CheckValueKita. The Enabled properties and the forwarded events follow the
    ''' same offset.
    ''' </summary>
    Public Property 의미있는소견5 As String
        Get
            Return Tool의미있는소견.CheckValue6
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue6 = value
        End Set
    End Property
    Public Property 의미있는소견6 As String
        Get
            Return Tool의미있는소견.CheckValue7
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue7 = value
        End Set
    End Property
    Public Property 의미있는소견7 As String
        Get
            Return Tool의미있는소견.CheckValue8
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue8 = value
        End Set
    End Property
    Public Property 의미있는소견8 As String
        Get
            Return Tool의미있는소견.CheckValue9
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValue9 = value
        End Set
    End Property
    ''' <summary>
    ''' 의미있는소견9 is the Kita check, and 의미있는소견Text below is its companion text box.
    ''' </summary>
    Public Property 의미있는소견9 As String
        Get
            Return Tool의미있는소견.CheckValueKita
        End Get
        Set(value As String)
            Tool의미있는소견.CheckValueKita = value
        End Set
    End Property
    Public Property 의미있는소견Text As String
        Get
            Return Tool의미있는소견.TextBoxKita
        End Get
        Set(value As String)
            Tool의미있는소견.TextBoxKita = value
        End Set
    End Property
    Public Property 비활동성폐결핵 As String
        Get
            Return Tool비활동성폐결핵.CmbValue
        End Get
        Set(value As String)
            Tool비활동성폐결핵.CmbValue = value
        End Set
    End Property

    ''' <summary>
    ''' Enabled properties forward to the inner member's enable switch, except 위치, which keeps its
    ''' own backing field.
    ''' </summary>
    Public Property Enabled유무 As Boolean
        Get
            Return Tool유무.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool유무.ComboBoxEbabled = value
        End Set
    End Property
    ''' <summary>
    ''' Backing value for Enabled위치. Tool유무_ChangedCmbValue writes txt위치.Enabled directly without
    ''' touching this field, so the getter reports the last value assigned through the property, not
    ''' necessarily the text box's current state.
    ''' </summary>
    Private _enabled위치 As Boolean
    Public Property Enabled위치 As Boolean
        Get
            Return _enabled위치
        End Get
        Set(value As Boolean)
            ' Disabling clears the text before disabling the box, so a disabled 위치 reads back as
            ' an empty string. Re-enabling does not restore the old text. Example: text "A", then
            ' Enabled위치 = False gives 위치 = "", and a later True still gives "".
            If value = False Then txt위치.Text = ""
            _enabled위치 = value
            txt위치.Enabled = value
        End Set
    End Property

    Public Property Enabled분류 As Boolean
        Get
            Return Tool분류.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool분류.ComboBoxEbabled = value
        End Set
    End Property

    Public Property Enabled추적검사소견 As Boolean
        Get
            Return Tool추적검사소견.ComboBoxEbabled
        End Get
        Set(value As Boolean)
            Tool추적검사소견.ComboBoxEbabled = value
        End Set
    End Property

    ''' <summary>
    ''' Only switches the combo part of Tool폐암시사소견. The text part has its own switch below, which
    ''' the "5" cascade also drives.
    ''' </summary>
    Public Property Enabled폐임시사소견 As Boolean
        Get
            Return Tool폐암시사소견.CmbEnabled1
        End Get
        Set(value As Boolean)
            Tool폐암시사소견.CmbEnabled1 = value
        End Set
    End Property

    Public Property Enabled폐임시사소견Text As Boolean
        Get
            Return Tool폐암시사소견.TextEnabled
        End Get
        Set(value As Boolean)
            Tool폐암시사소견.TextEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' Group-wide switch passed to CheckEnableds. The per-check properties that follow are
    ''' forwarded independently.
    ''' </summary>
    Public Property EnabledAll As Boolean
        Get
            Return Tool의미있는소견.CheckEnableds
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnableds = value
        End Set
    End Property
    Public Property Enabled의미있는소견1 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled1
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled1 = value
        End Set
    End Property
    Public Property Enabled의미있는소견2 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled2
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled2 = value
        End Set
    End Property
    Public Property Enabled의미있는소견3 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled3
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled3 = value
        End Set
    End Property
    Public Property Enabled의미있는소견4 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled4
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled4 = value
        End Set
    End Property
    Public Property Enabled의미있는소견5 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled6
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled6 = value
        End Set
    End Property
    Public Property Enabled의미있는소견6 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled7
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled7 = value
        End Set
    End Property
    Public Property Enabled의미있는소견7 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled8
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled8 = value
        End Set
    End Property
    Public Property Enabled의미있는소견8 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabled9
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabled9 = value
        End Set
    End Property
    Public Property Enabled의미있는소견9 As Boolean
        Get
            Return Tool의미있는소견.CheckEnabledKita
        End Get
        Set(value As Boolean)
            Tool의미있는소견.CheckEnabledKita = value
        End Set
    End Property
    Public Property Enabled의미있는소견Text As Boolean
        Get
            Return Tool의미있는소견.TextEnabled
        End Get
        Set(value As Boolean)
            Tool의미있는소견.TextEnabled = value
        End Set
    End Property
    ''' <summary>
    ''' Runs the 유무 cascade before raising the public event, so subscribers already see the updated
    ''' enabled states.
    ''' </summary>
    Private Sub Tool유무_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool유무.ChangedCmbValue
        ' VB reads the first = as assignment and the second as comparison, so tempEnabled is a
        ' Boolean. Only the exact string "2" gives True. Any other value, including an empty or
        ' unset value, gives False.
        Dim tempEnabled = 유무 = "2"
        ' Sets the text box directly rather than through Enabled위치, so disabling here keeps any
        ' existing 위치 text and leaves _enabled위치 unchanged.
        txt위치.Enabled = tempEnabled
        ' TabStop follows the enabled state, so keyboard navigation skips 위치 while it is disabled.
        txt위치.TabStop = tempEnabled
        ' Disabling 분류 does not change 추적검사소견, which keeps whatever state the last 분류 change gave
        ' it.
        Tool분류.ComboBoxEbabled = tempEnabled

        RaiseEvent Cmb유무ChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' Second cascade step: 분류 equal to "1" enables 추적검사소견, and any other value disables it,
    ''' without clearing its current value.
    ''' </summary>
    Private Sub Tool분류_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool분류.ChangedCmbValue
        ' Same assignment-of-comparison form as the 유무 handler. Only the exact string "1" yields
        ' True.
        Dim tempEnabled = 분류 = "1"
        Tool추적검사소견.ComboBoxEbabled = tempEnabled

        RaiseEvent Cmb분류ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Only the exact value "5" enables the free-text part of 폐암시사소견. Other values disable it
    ''' without clearing text already entered.
    ''' </summary>
    Private Sub Tool폐임시사소견_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool폐암시사소견.ChangedCmbValue1
        Dim tempEnabled = 폐암시사소견 = "5"
        Tool폐암시사소견.TextEnabled = tempEnabled

        RaiseEvent Cmb폐암시사소견ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Forwarded on every edit-value change of txt위치, including the clearing done by the Enabled위치
    ''' setter.
    ''' </summary>
    Private Sub txt위치_EditValueChanged(sender As Object, e As EventArgs) Handles txt위치.EditValueChanged
        RaiseEvent Text위치ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool추적검사소견_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool추적검사소견.ChangedCmbValue
        RaiseEvent Cmb추적검사소견ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Text changes of 폐암시사소견 get their own event, separate from its combo change event.
    ''' </summary>
    Private Sub Tool폐암시사소견_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool폐암시사소견.ChangedTextValueChanged
        RaiseEvent Text폐암시사소견ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool의미있는소견_Chk1ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk1ChangedEditValue
        RaiseEvent Chk의미있는소견1ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool의미있는소견_Chk2ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk2ChangedEditValue
        RaiseEvent Chk의미있는소견2ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool의미있는소견_Chk3ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk3ChangedEditValue
        RaiseEvent Chk의미있는소견3ChangedEditValue(sender, e)
    End Sub

    Private Sub Tool의미있는소견_Chk4ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk4ChangedEditValue
        RaiseEvent Chk의미있는소견4ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Inner check 6 is surfaced as public finding 5, matching the property offset.
    ''' </summary>
    Private Sub Tool의미있는소견_Chk6ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk6ChangedEditValue
        RaiseEvent Chk의미있는소견5ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Inner check 7 is surfaced as finding 6.
    ''' </summary>
    Private Sub Tool의미있는소견_Chk7ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk7ChangedEditValue
        RaiseEvent Chk의미있는소견6ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Inner check 8 is surfaced as finding 7.
    ''' </summary>
    Private Sub Tool의미있는소견_Chk8ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk8ChangedEditValue
        RaiseEvent Chk의미있는소견7ChangedEditValue(sender, e)
    End Sub

    ''' <summary>
    ''' Inner check 9 is surfaced as finding 8.
    ''' </summary>
    Private Sub Tool의미있는소견_Chk9ChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.Chk9ChangedEditValue
        RaiseEvent Chk의미있는소견8ChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' The Kita check is surfaced as finding 9.
    ''' </summary>
    Private Sub Tool의미있는소견_ChkKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.ChkKitaChangedEditValue
        RaiseEvent Chk의미있는소견9ChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' Text edits next to the Kita check raise Text의미있는소견9ChangedEditValue, kept apart from the
    ''' check's own event.
    ''' </summary>
    Private Sub Tool의미있는소견_TextKitaChangedEditValue(sender As Object, e As EventArgs) Handles Tool의미있는소견.TextKitaChangedEditValue
        RaiseEvent Text의미있는소견9ChangedEditValue(sender, e)
    End Sub
    ''' <summary>
    ''' 비활동성폐결핵 has no cascade, so its combo change is only forwarded.
    ''' </summary>
    Private Sub Tool비활동성폐결핵_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool비활동성폐결핵.ChangedCmbValue
        RaiseEvent Cmb비활동성폐결핵ChangedEditValue(sender, e)
    End Sub
End Class
