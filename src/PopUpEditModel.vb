''' <summary>
''' Holds three text fields, Value, Text and Data, which are either all empty or filled in that
''' order from the trimmed parts of a comma-separated tag string.
''' </summary>
Public Class PopUpEditModel
    Private _Value As String
    Public Property Value() As String
        Get
            Return _Value
        End Get
        Set(ByVal value As String)
            _Value = value
        End Set
    End Property

    Private _Text As String
    Public Property Text() As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
        End Set
    End Property

    Private _Data As String
    Public Property Data() As String
        Get
            Return _Data
        End Get
        Set(ByVal value As String)
            _Data = value
        End Set
    End Property

    Public Sub New()
        SetDefaultValues()
    End Sub

    ''' <summary>
    ''' A null tag gives three empty fields, but an empty string splits into one element, so Value
    ''' becomes empty while Text and Data stay Nothing.
    ''' </summary>
    Public Sub New(tagValue As String)
        If tagValue Is Nothing Then
            SetDefaultValues()
            Return
        End If

        Dim str As String() = tagValue.Split(","c)
        Select Case str.Length
            Case 1
                Value = str(0).Trim()
            ' Fields not reached stay Nothing, so "a, b" gives Value "a", Text "b" and Data
            ' Nothing.
            Case 2
                Value = str(0).Trim()
                Text = str(1).Trim()
            ' Parts after the third are dropped, so "a,b,c,d" sets Data to "c".
            Case Else
                Value = str(0).Trim()
                Text = str(1).Trim()
                Data = str(2).Trim()
        End Select

    End Sub

    Private Sub SetDefaultValues()
        Me.Value = ""
        Me.Text = ""
        Me.Data = ""
    End Sub
End Class
