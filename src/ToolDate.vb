Imports System.ComponentModel
Imports DevExpress.Utils

Public Class ToolDate
    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub
#Region "Property"
    ''' <summary>
    ''' HeaderText의 색
    ''' </summary>
    ''' <returns></returns>
    Property UnderlineColor As Color = Color.Silver

    Private _headerSize As Size = New Size(128, 36)

    <DefaultValue(GetType(Size), "128, 36")>
    Property HeaderSize As Size
        Get
            Return _headerSize
        End Get
        Set(value As Size)
            _headerSize = value
            Me.pnlHeader.Size = value
        End Set
    End Property
    ''' <summary>
    ''' Header부분의 설정 텍스트
    ''' </summary>
    ''' <returns></returns>
    Property HeaderValue As String
        Get
            Return lbTop.Text
        End Get
        Set(value As String)
            lbTop.Text = value
        End Set
    End Property
    ''' <summary>
    ''' 연월일
    ''' </summary>
    ''' <returns></returns>
    Property YmdValue As String
        Get
            ' Gives eight digits with no separators, which the setter parses back.
            Return Format(Ymd.EditValue, "yyyyMMdd")
        End Get
        Set(value As String)
            If value Is Nothing OrElse value = "" Then
                Ymd.EditValue = Nothing
            Else
                ' Accepts only eight digits in yyyyMMdd order, read the same under any culture;
                ' other text or an impossible date throws FormatException.
                Ymd.EditValue = Date.ParseExact(value, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Header부분에 선을 그린다.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbTop_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(Me.StackPanel1, Me.UnderlineColor, e)
    End Sub
    ''' <summary>
    ''' Date가 null 혹은 빈문자로 들어오면 TODAY 가 자동으로 들어온다.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Ymd_Enter(sender As Object, e As EventArgs) Handles Ymd.Enter
        Dim elem = DirectCast(sender, DevExpress.XtraEditors.DateEdit)

        If CStr(elem.EditValue).IsEmpty() Then
            ' Date.Now carries the time of day, which YmdValue drops.
            elem.EditValue = Date.Now
        End If
    End Sub
    ''' <summary>
    ''' Ymd EditValue에 변경이 일어나면
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Public Event YmdEditValueChanged(sender As Object, e As EventArgs)
    Private Sub Ymd_EditValueChanged(sender As Object, e As EventArgs) Handles Ymd.EditValueChanged
        ' The sender passed on is the inner editor, not this control.
        RaiseEvent YmdEditValueChanged(sender, e)
    End Sub
    Private Sub Ymd_KeyDown(sender As Object, e As KeyEventArgs) Handles Ymd.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Going through the setter clears the editor, so YmdEditValueChanged is raised as
            ' well.
            YmdValue = Nothing
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter becomes a Tab keystroke, so focus follows the form's tab order. Flag 0 makes
            ' {tab} be read as the key name.
            AutoIt.AutoItX.Send("{tab}", 0)
        End If
    End Sub
End Class
