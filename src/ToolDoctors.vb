' A user control for choosing a doctor: it shows a name and a number in two editors and keeps a
' DoctorJumin string alongside them. The search button opens frmDoctorSeek modally. When the
' dialog returns a doctor, its Name, Meonheo and Etc2 fill the editors and DoctorJumin, and
' ChangedTextValueChanged is raised whether or not a doctor was returned. DoctorEnabled switches
' the button, the editors and the tab stop together, and clears all three values when it is turned
' off.
Imports System.ComponentModel
Imports tallaLia.Models
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpressLib

Public Class ToolDoctors

    Public Event ChangedTextValueChanged(sender As Object, e As EventArgs)
    Private _underlineColor As Color = Color.Silver
    Public Property UnderlineColor As Color
        Get
            Return _underlineColor
        End Get
        Set(value As Color)
            _underlineColor = value
        End Set
    End Property

    Dim _jumin As String = ""
    <DefaultValue(GetType(Size), "128, 36")>
    Public Property HeaderSize() As Size
        Get
            Return _headerSize
        End Get
        Set(ByVal value As Size)
            _headerSize = value
            ' The setter also resizes pnlHeader. The DefaultValue of 128, 36 matches the field's
            ' initial size, so the designer does not write out an unchanged header size.
            Me.pnlHeader.Size = value
        End Set
    End Property
    Private _headerSize As Size = New Size(128, 36)


#Region " 속성 "

    Public Property HeaderVaule() As String
        Get
            Return Me.lbTop.Text
        End Get
        Set(ByVal value As String)
            Me.lbTop.Text = value
        End Set
    End Property

    Public Property DoctorName() As String
        Get
            Return txtName.Text
        End Get
        Set(ByVal value As String)
            txtName.Text = value
        End Set
    End Property

    Public Property DoctorNumber() As String
        Get
            Return txtNumber.Text
        End Get
        Set(ByVal value As String)
            txtNumber.Text = value
        End Set
    End Property

    Public Property DoctorJumin() As String
        Get
            Return _jumin
        End Get
        Set(ByVal value As String)
            _jumin = value
        End Set
    End Property

    Private Property _isStopKey As Boolean = False
    Public Property IsStopKey() As Boolean
        Get
            Return _isStopKey
        End Get
        Set(ByVal value As Boolean)
            _isStopKey = value
            ' The flag is passed on to txtNumber's own IsStopKey, so the editor follows the
            ' control's setting.
            txtNumber.IsStopKey = value
        End Set
    End Property
    Private Property _doctorEnabled As Boolean = True

#End Region

    Public Property DoctorEnabled() As Boolean
        Get
            Return _doctorEnabled
        End Get
        Set(ByVal value As Boolean)
            _doctorEnabled = value
            btnsearch.Enabled = value
            txtName.Enabled = value
            txtNumber.Enabled = value
            ' With TabStop off, tab navigation skips the whole control while it is disabled.
            MyBase.TabStop = value

            ' 의사정보가 활성화되어 있지 않으면 이름과 면허번호, 주민번호 클린한다.
            If Not value Then
                ' Clearing goes through the public properties, so the editors are emptied as well
                ' as the DoctorJumin field.
                DoctorName = ""
                DoctorNumber = ""
                DoctorJumin = ""
            End If

        End Set
    End Property
    ''' <summary>
    ''' 의사를 검색하는 기능
    ''' </summary>
    Private Sub FindDoctorForCheckup()
        Dim frm As New frmDoctorSeek
        frm.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so the dialog's _doctor is read only after
        ' the user is done. If it is Nothing, the current values stay as they are.
        _doctor = frm._doctor
        If _doctor IsNot Nothing Then
            txtName.Text = _doctor.Name
            txtNumber.Text = _doctor.Meonheo
            DoctorJumin = _doctor.Etc2
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        frm.Dispose()

        ' The event fires with Nothing as its EventArgs, even when no doctor was picked.
        RaiseEvent ChangedTextValueChanged(Me, Nothing)
    End Sub
    Private _doctor As DoctorModel

    Private Sub btnsearch_Click(sender As Object, e As EventArgs) Handles btnsearch.Click
        FindDoctorForCheckup()
    End Sub
    Private Sub txtNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNumber.KeyDown
        With CType(sender, DevExpress.XtraEditors.TextEdit)
            If e.KeyCode = Keys.Back OrElse e.KeyCode = Keys.Delete Then
                ' Backspace or Delete on a one-character text sets the text to Nothing directly,
                ' before the key itself is processed.
                If .Text.Length = 1 Then .Text = Nothing
            End If
            If e.KeyCode = Keys.Enter Then
                ' Enter is turned into a simulated Tab keystroke, so focus moves to the next
                ' control.
                AutoIt.AutoItX.Send("{tab}", 0)
            End If
        End With
    End Sub

    Private Sub lbTop_Paint(sender As Object, e As PaintEventArgs) Handles StackPanel1.Paint
        DrawUnderline(Me.StackPanel1, Me.UnderlineColor, e)
    End Sub

    Private Sub txtValue_EditValueChanged(sender As Object, e As EventArgs) Handles txtNumber.EditValueChanged
        MoveMaskComma(sender, e)
    End Sub

    Private Sub txtNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumber.KeyPress
        ' Only control keys, digits, '.' and '-' get through. For example, typing "12-3" is
        ' accepted, while a typed letter is swallowed by setting Handled.
        If (Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar)) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> "-" Then
            e.Handled = True
        End If
    End Sub

End Class
