''' <summary>
''' A user control that pairs a header label and a text editor with search and create buttons, and
''' highlights the editor when it is blank. The search button hands the gubun/kind codes and the
''' editor itself to CallerAppointmentCode, while the create button hands the same codes and the
''' editor's current value to AddCallCodeRegsiter. Edits inside the editor are re-raised to the host
''' as MemoEditValueChanged. The editor's Paint handler draws a translucent rounded fill and border
''' while the text is blank. Its border colour comes from a focus flag that the Enter and Leave
''' handlers keep up to date.
''' </summary>
Public Class ToolAdvisory

    ' MemoEdit 텍스트 변경 이벤트 선언
    Public Event MemoEditValueChanged(sender As Object, e As EventArgs)
    ''' <summary>
    ''' The default code "01" is what both button handlers send until a host assigns GumjinGubun or
    ''' GumjinKind.
    ''' </summary>
    Private _gumjingubun As String = "01"
    Private _gumjinKind As String = "01"

    Private _creategubun As String = "1"
    Private _createKind As String = "1"

#Region "속성"
    ''' <summary>
    ''' 검색창 색상
    ''' </summary>
    Public Property NoTextBackground As Color = Color.FromArgb(255, 192, 203)
    Public Property NoTextBorderWidth As Integer = 3
    Public Property FocusBorderColor As Color = Color.Blue
    Private hasFocus As Boolean = False
    Private _isKey As Boolean = False
    Private _btnVisible As Boolean = True
    Public Property IsKey As Boolean
        Get
            Return _isKey
        End Get
        Set(value As Boolean)
            _isKey = value
        End Set
    End Property
    Public Property BtnVisible As Boolean
        Get
            Return _btnVisible
        End Get
        Set(value As Boolean)
            _btnVisible = value
            ' One flag drives both buttons together, and the getter returns the stored flag rather
            ' than reading the buttons back.
            btnCreate.Visible = value
            btnSearch.Visible = value
        End Set
    End Property
    Public Property GumjinGubun As String
        Get
            Return _gumjingubun
        End Get
        Set(value As String)
            _gumjingubun = value
        End Set
    End Property
    Public Property GumjinKind As String
        Get
            Return _gumjinKind
        End Get
        Set(value As String)
            _gumjinKind = value
        End Set
    End Property

    Public Property CreateGubun As String
        Get
            Return _creategubun
        End Get
        Set(value As String)
            _creategubun = value
        End Set
    End Property
    Public Property CreateKind As String
        Get
            Return _createKind
        End Get
        Set(value As String)
            _createKind = value
        End Set
    End Property

    ''' <summary>
    ''' No backing field is used, so the label text is the only copy of the header.
    ''' </summary>
    Public Property Header As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property

    Public Property Value As String
        Get
            Return txtValue.Text
        End Get
        Set(value As String)
            txtValue.Text = value
        End Set
    End Property
#End Region

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' The editor control itself is passed, not a snapshot of its text.
        CallerAppointmentCode(GumjinGubun, GumjinKind, txtValue)
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        AddCallCodeRegsiter(GumjinGubun, GumjinKind, CStr(txtValue.EditValue))
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtValue.EditValueChanged
        ' The sender is the inner editor, so host handlers receive txtValue rather than this
        ' control.
        RaiseEvent MemoEditValueChanged(sender, e) ' 텍스트 변경 이벤트 발생
    End Sub

    Private Sub MemoEdit1_Paint(sender As Object, e As PaintEventArgs) Handles txtValue.Paint
        ' When IsKey is True, no blank highlight is ever drawn.
        If Not _isKey Then
            Dim blankCondition As Boolean = String.IsNullOrWhiteSpace(txtValue.Text)

            ' A disabled editor is left unhighlighted even when blank.
            If Not txtValue.Enabled Then Exit Sub
            If blankCondition Then
                ' An alpha of 50 out of 255 gives a faint fill, while the border pen uses the
                ' colour at full opacity.
                Dim fillColor As Color = Color.FromArgb(50, NoTextBackground) ' 투명도 적용
                ' 크기 계산
                Dim fillRect As New Rectangle(CInt(NoTextBorderWidth / 2), CInt(NoTextBorderWidth / 2),
                 txtValue.Width - NoTextBorderWidth, txtValue.Height - NoTextBorderWidth)

                ' 모서리 둥글기 (px 단위)
                Dim cornerRadius As Integer = 4

                ' ✅ 모서리 둥근 사각형 경로 생성
                Using path = DrawModule.GetRoundedRectanglePath(fillRect, cornerRadius)

                    ' ✅ 배경색 채우기
                    Using fillBrush As New SolidBrush(fillColor)
                        e.Graphics.FillPath(fillBrush, path)

                        ' ✅ 테두리 그리기 (포커스에 따라 색 변경)
                        Using borderPen As New Pen(If(hasFocus, FocusBorderColor, NoTextBackground), NoTextBorderWidth)
                            e.Graphics.DrawPath(borderPen, path)
                        End Using
                    End Using
                End Using
            End If
        End If
    End Sub

    Private Sub MemoEdit1_Enter(sender As Object, e As EventArgs) Handles txtValue.Enter
        ' hasFocus is read only during painting, and neither this handler nor Leave invalidates
        ' the editor, so the new border colour appears on the next repaint.
        hasFocus = True
    End Sub

    Private Sub MemoEdit1_Leave(sender As Object, e As EventArgs) Handles txtValue.Leave
        hasFocus = False
    End Sub
End Class
