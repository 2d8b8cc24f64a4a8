''' <summary>
''' Bundles a set of child tool controls into one form section and exposes each child's combo or
''' text value as a string property. The children's change events are re-raised as this class's own
''' events. Some combo selections turn other inputs on or off: 유형별진단 controls its own text box and
''' the 편평상피 and 선상피 combos. Those two combos in turn control their 세포이상 combos, and 추가소견 controls
''' its own text box. Clear blanks every value at once.
''' </summary>
Public Class CancerWombTool
    '이벤트================================================================================================================================
    Public Event Changed검체상태CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed자궁경부선상피세포CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Changed유형별진단CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed유형별진단TextEditValue(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Event Changed편평상피CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed편평상피세포이상CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed선상피CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed선상피세포이상CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed추가소견CmbValue(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Changed추가소견TextEditValue(ByVal sender As Object, ByVal e As System.EventArgs)

    '프로퍼티=============================================================================================================================
    Public Property 검체상태 As String
        Get
            ' The properties keep no state of their own; each reads and writes the value held by
            ' the child control.
            Return Me.Tool검체상태.CmbValue
        End Get
        Set(value As String)
            Me.Tool검체상태.CmbValue = value
        End Set
    End Property
    Public Property 자궁경부선상피세포 As String
        Get
            Return Me.Tool자궁경부선상피세포.CmbValue
        End Get
        Set(value As String)
            Me.Tool자궁경부선상피세포.CmbValue = value
        End Set
    End Property
    Public Property 유형별진단 As String
        Get
            ' 유형별진단 and 추가소견 pair a combo (CmbValue1) with a text box (TextValue), while the other
            ' children expose a single CmbValue.
            Return Me.Tool유형별진단.CmbValue1
        End Get
        Set(value As String)
            Me.Tool유형별진단.CmbValue1 = value
        End Set
    End Property
    Public Property 유형별진단Text As String
        Get
            Return Me.Tool유형별진단.TextValue
        End Get
        Set(value As String)
            Me.Tool유형별진단.TextValue = value
        End Set
    End Property
    Public Property 편평상피 As String
        Get
            Return Me.Tool편평상피.CmbValue
        End Get
        Set(value As String)
            Me.Tool편평상피.CmbValue = value
        End Set
    End Property
    Public Property 편평상피세포이상 As String
        Get
            Return Me.Tool편평상피세포이상.CmbValue
        End Get
        Set(value As String)
            Me.Tool편평상피세포이상.CmbValue = value
        End Set
    End Property
    Public Property 선상피 As String
        Get
            Return Me.Tool선상피.CmbValue
        End Get
        Set(value As String)
            Me.Tool선상피.CmbValue = value
        End Set
    End Property
    Public Property 선상피세포이상 As String
        Get
            Return Me.Tool선상피세포이상.CmbValue
        End Get
        Set(value As String)
            Me.Tool선상피세포이상.CmbValue = value
        End Set
    End Property
    Public Property 추가소견 As String
        Get
            Return Me.Tool추가소견.CmbValue1
        End Get
        Set(value As String)
            Me.Tool추가소견.CmbValue1 = value
        End Set
    End Property
    Public Property 추가소견Text As String
        Get
            Return Me.Tool추가소견.TextValue
        End Get
        Set(value As String)
            Me.Tool추가소견.TextValue = value
        End Set
    End Property

    '함수=================================================================================================================================
    Public Sub Clear()
        ' Sets every combo and text value to an empty string; nothing here sets enabled states
        ' directly.
        Me.Tool검체상태.CmbValue = ""
        Me.Tool자궁경부선상피세포.CmbValue = ""
        Me.Tool유형별진단.CmbValue1 = ""
        Me.Tool유형별진단.TextValue = ""
        Me.Tool편평상피.CmbValue = ""
        Me.Tool편평상피세포이상.CmbValue = ""
        Me.Tool선상피.CmbValue = ""
        Me.Tool선상피세포이상.CmbValue = ""
        Me.Tool추가소견.CmbValue1 = ""
        Me.Tool추가소견.TextValue = ""
    End Sub
    Private Sub Tool검체상태_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool검체상태.ChangedCmbValue
        RaiseEvent Changed검체상태CmbValue(sender, e)
    End Sub


    Private Sub Tool자궁경부선상피세포_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool자궁경부선상피세포.ChangedCmbValue
        RaiseEvent Changed자궁경부선상피세포CmbValue(sender, e)
    End Sub


    '유형별 진단/-----------------------------------------------------------------------------------------------------------------------
    Private Sub Tool유형별진단_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool유형별진단.ChangedCmbValue1
        ' Matching uses exact string equality, so only the codes "2" and "3" enable anything; an
        ' empty or other value gives False for both.
        Dim Is2th = Tool유형별진단.CmbValue1 = "2"
        Dim Is3th = Tool유형별진단.CmbValue1 = "3"


        ' For example, value "3" enables the text box and disables both the 편평상피 and 선상피 combos,
        ' and value "2" does the reverse.
        Me.Tool유형별진단.TextEnabled = Is3th

        ' Disabling these combos leaves their values unchanged, so their 세포이상 combos keep whatever
        ' enabled state their own handlers last set.
        Me.Tool편평상피.ComboBoxEbabled = Is2th
        Me.Tool선상피.ComboBoxEbabled = Is2th

        ' Enabled states are updated before the event is raised, so listeners already see the new
        ' state.
        RaiseEvent Changed유형별진단CmbValue(sender, e)
    End Sub

    Private Sub Tool유형별진단_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool유형별진단.ChangedTextValueChanged
        RaiseEvent Changed유형별진단TextEditValue(sender, e)
    End Sub


    '편평상피/--------------------------------------------------------------------------------------------------------------------------
    Private Sub Tool편평상피_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool편평상피.ChangedCmbValue
        ' Only code "1" enables the 편평상피세포이상 combo; any other value, including empty, disables it.
        Dim is1th = Tool편평상피.CmbValue = "1"

        Me.Tool편평상피세포이상.ComboBoxEbabled = is1th

        RaiseEvent Changed편평상피CmbValue(sender, e)
    End Sub

    Private Sub Tool편평상피세포이상_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool편평상피세포이상.ChangedCmbValue

        RaiseEvent Changed편평상피세포이상CmbValue(sender, e)
    End Sub


    '선상피/---------------------------------------------------------------------------------------------------------------------------------
    Private Sub Tool선상피_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool선상피.ChangedCmbValue
        ' Follows the same rule as 편평상피: "1" enables 선상피세포이상 and anything else disables it.
        Dim is1th = Tool선상피.CmbValue = "1"
        Me.Tool선상피세포이상.ComboBoxEbabled = is1th

        RaiseEvent Changed선상피CmbValue(sender, e)
    End Sub

    Private Sub Tool선상피세포이상_ChangedCmbValue(sender As Object, e As EventArgs) Handles Tool선상피세포이상.ChangedCmbValue
        RaiseEvent Changed선상피세포이상CmbValue(sender, e)
    End Sub


    '추가소견/------------------------------------------------------------------------------------------------------------------------
    Private Sub Tool추가소견_ChangedCmbValue1(sender As Object, e As EventArgs) Handles Tool추가소견.ChangedCmbValue1
        Dim is7th = Tool추가소견.CmbValue1 = "7"

        ' The 추가소견 text box is editable only while its combo code is exactly "7".
        Me.Tool추가소견.TextEnabled = is7th
        RaiseEvent Changed추가소견CmbValue(sender, e)
    End Sub


    ''' <summary>
    ''' Text edits are forwarded without any enabling logic.
    ''' </summary>
    Private Sub Tool추가소견_ChangedTextValueChanged(sender As Object, e As EventArgs) Handles Tool추가소견.ChangedTextValueChanged
        RaiseEvent Changed추가소견TextEditValue(sender, e)
    End Sub
End Class
