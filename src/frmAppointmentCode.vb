' Lists the exam codes returned for a register in a spread sheet and lets the user tick up to
' three rows. Each ticked row's name, prefixed with " * ", is added to the txtEdit memo, and
' unticking removes it. Every memo edit recounts the text's UTF-16 byte size into lbValue. The
' select button closes with OK only while that count is at most 600, and the public
' GetSelectedNames returns the memo text. FristSetting hides columns and sets the form's size from
' the gumjin value.
Imports cspModCommon
Imports cspModComSpread

Public Class frmAppointmentCode
    ''' <summary>
    ''' Set only in the Load handler, so memo changes made before the form loads leave lbValue
    ''' untouched.
    ''' </summary>
    Private _isLoaded As Boolean = False
    ''' <summary>
    ''' Names are added here as rows are ticked, and the list is cleared when either button closes
    ''' the form.
    ''' </summary>
    Dim _selectedNames As New List(Of String)
    Public Sub New()
        InitializeComponent()
    End Sub

    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return Me.sprSpread.ActiveSheet
        End Get
    End Property

    Public Sub ListLoad(gumjin As String, subgubun As String)

        ' Clearing the rows first makes repeated calls replace the list instead of appending to
        ' it.
        sv.RowCount = 0

        Dim iRow As Integer = 0

        Dim itemList = ExamCrRepository.FindByRegister(gumjin, subgubun)
        If itemList IsNot Nothing Then
            ' Numeric codes sort by value, so "2" comes before "10", and come before other codes.
            ' Every key is a Tuple of the same type, so all keys can be compared with each other.
            itemList = itemList.OrderBy(Function(cr) As Object
                                            Dim code As Integer = 0
                                            If Integer.TryParse(cr.Code, code) = False Then
                                                Return Tuple.Create(1, 0, cr.Code)
                                            Else
                                                Return Tuple.Create(0, code, "")
                                            End If
                                        End Function).ToList
            For Each itemInfo In itemList
                sv.RowCount += 1
                ' The whole record is kept in the "C" cell's Tag so a row can be traced back to
                ' its item.
                CellX(sv, iRow, "C").Tag = itemInfo
                Dim code As Integer = 0
                ' Numeric codes are stored as integers and other codes as text, matching the sort
                ' above.
                If Integer.TryParse(itemInfo.Code, code) Then
                    CellX(sv, iRow, "순번").Value = Integer.Parse(itemInfo.Code)
                Else
                    CellX(sv, iRow, "순번").Value = itemInfo.Code
                End If
                CellX(sv, iRow, "목표질환").Value = itemInfo.Target
                CellX(sv, iRow, "판정").Value = itemInfo.PanJeong
                CellX(sv, iRow, "명칭").Value = itemInfo.Myung
                iRow += 1
            Next
        End If
    End Sub

    Private Sub frmAppointmentCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
    End Sub

    Private Sub MemoEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles txtEdit.EditValueChanged
        Try
            If _isLoaded = False Then Return

            Dim edit As DevExpress.XtraEditors.MemoEdit = TryCast(sender, DevExpress.XtraEditors.MemoEdit)

            Dim strText As String = edit.Text

            If Not String.IsNullOrEmpty(strText) Then
                ' UTF-16 counts two bytes for most characters, so "abc" gives 6 and 300 such
                ' characters reach the 600 limit.
                Dim size As Integer = System.Text.Encoding.Unicode.GetByteCount(strText)

                If size <= 600 Then
                    lbValue.ForeColor = Color.Blue
                Else
                    lbValue.ForeColor = Color.Red
                End If

                lbValue.Text = size.ToString
            Else
                lbValue.ForeColor = Color.Blue
                lbValue.Text = "0"
            End If
        Catch ex As Exception
            modCommon.Msg(ex.ToString, MessageBoxButtons.OK, 1, "")
        End Try

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click

        ' This reads the count last written to lbValue by the memo handler instead of measuring
        ' the text again.
        Dim len As Integer = ConvertModule.ParseInteger(lbValue.Text)

        If len <= 600 Then
            ' Setting DialogResult before Close lets a ShowDialog caller see OK, while cmdExit
            ' keeps the default result.
            DialogResult = DialogResult.OK
            _selectedNames.Clear
            Me.Close()
        Else
            modCommon.Msg("입력 가능한 글자 범위를 초과하였습니다..!!", MessageBoxButtons.OK, 1, "")
        End If

    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        _selectedNames.Clear
        Me.Close()
    End Sub

    Private Sub sprSpread_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprSpread.CellClick
        If e.ColumnHeader = True Then Exit Sub
        ' Unticking is always allowed, but ticking a fourth row is refused before any state
        ' changes.
        If Not CBool(CellX(Sv, e.Row, "Chk").Value) AndAlso CountCheckedItems(Sv) >= 3 Then
            modCommon.Msg("3개까지만 선택가능합니다..!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' 체크박스 상태 업데이트
        Dim isChecked As Boolean = CType(CellX(Sv, e.Row, "Chk").Value, Boolean)
        CellX(Sv, e.Row, "Chk").Value = Not isChecked

        ' 선택된 항목의 명칭 앞에 " * "를 붙임
        Dim selectedName As String = " * " & CellX(Sv, e.Row, "명칭").Value.ToString

        ' 명칭 처리 메서드 호출
        ProcessCheckedItem(isChecked, selectedName)

    End Sub

    Private Sub ProcessCheckedItem(isChecked As Boolean, selectedName As String)
        ' New names are appended at the end, so the memo follows click order.
        If isChecked = False Then
            _selectedNames.Add(selectedName)
            txtEdit.EditValue &= selectedName
        Else
            ' 문자열에서 선택된 항목 부분을 찾아서 삭제
            Dim strPanjeong As Integer = FindEntryIndex(txtEdit.EditValue, selectedName)
            If strPanjeong <> -1 Then
                ' 선택된 문자열 부분을 삭제
                Dim str2 As String = txtEdit.EditValue.Substring(0, strPanjeong) & txtEdit.EditValue.Substring(strPanjeong + selectedName.Length)

                txtEdit.EditValue = str2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the first match that ends the text or is directly followed by " * ", so one name is
    ''' not taken for the start of a longer one. In " * Abc * Ab", the entry " * Ab" first matches
    ''' at 0, where "c" follows, and is then found at 6, the end, so the result is 6.
    ''' </summary>
    Private Function FindEntryIndex(text As String, entry As String) As Integer
        Dim idx As Integer = text.IndexOf(entry)
        While idx <> -1
            Dim after As Integer = idx + entry.Length
            If after = text.Length OrElse text.Substring(after).StartsWith(" * ", StringComparison.Ordinal) Then Return idx
            idx = text.IndexOf(entry, idx + 1)
        End While
        Return -1
    End Function

    Private Function CountCheckedItems(sheet As FarPoint.Win.Spread.SheetView) As Integer
        Dim count As Integer = 0
        For i As Integer = 0 To sheet.RowCount - 1
            If CBool(CellX(sheet, i, "Chk").Value) Then
                count += 1
            End If
        Next

        Return count

    End Function

    ''' <summary>
    ''' Rebuilds the names from the ticked "Chk" cells in row order, not click order.
    ''' </summary>
    Private Function GetSelectedNames(sheet As FarPoint.Win.Spread.SheetView) As List(Of String)
        Dim selectedNames As New List(Of String)()

        For i As Integer = 0 To sheet.RowCount - 1
            If CBool(CellX(sheet, i, "Chk").Value) Then
                selectedNames.Add(" * " & CellX(sheet, i, "명칭").Value.ToString)
            End If
        Next
        Return selectedNames
    End Function

    ''' <summary>
    ''' Returns the memo value as it stands, including any text typed by hand.
    ''' </summary>
    Public Function GetSelectedNames()
        Return txtEdit.EditValue
    End Function

    Public Sub FristSetting(gumjin As String)
        ' Only "01" hides the two columns and uses the smaller form size.
        Dim value As Boolean = gumjin = "01"
        sv.Columns("목표질환").Visible = If(value, False, True)
        sv.Columns("판정").Visible = If(value, False, True)
        MoveSizePosition(value)
    End Sub

    Private Sub MoveSizePosition(isValue As Boolean)
        Dim Width As Integer
        Dim Height As Integer
        If isValue Then
            Width = 826
            Height = 694
        Else
            Width = 1048
            Height = 700
        End If

        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

        ' This centres the form on the primary screen. A 1920x1080 screen with the 826x694 size
        ' gives x = 547 and y = 193.
        Dim x As Integer = (screenWidth - Width) \ 2
        Dim y As Integer = (screenHeight - Height) \ 2

        ' Suspending layout lets the size and the location change in a single layout pass.
        Me.SuspendLayout()
        Me.Size = New Size(Width, Height)
        Me.Location = New Point(x, y)
        Me.ResumeLayout(True)
    End Sub
End Class
