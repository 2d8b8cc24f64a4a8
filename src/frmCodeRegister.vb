' Maintains a list of exam codes filtered by an exam category and a sub-category, and lets the
' user load a row into the edit fields, then save or delete it through ExamCrRepository. The two
' combo boxes drive the form: a change to either one rebuilds the sub-category items, resizes the
' form, toggles the target and judgement fields, and reloads the grid. Each grid row keeps its
' ExamCrModel in the Tag of column "C", and the double-click handler reads it back from there.
' Save and Delete both clear the edit fields and reload the grid afterwards.
Imports cspModCommon
Imports cspModComSpread
Imports DevExpress.XtraEditors
Imports DevExpressLib
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports FarPoint.Win

Public Class frmCodeRegister
    Private _isLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' The items must exist before SetStarting or FristSetting select values by item value.
        AddComboBoxItems()
    End Sub

    Private ReadOnly Property Sv As Spread.SheetView
        Get
            Return sprSpread.ActiveSheet
        End Get
    End Property

    Private Sub ListLoad()

        ' Clearing the rows first means a reload never duplicates rows.
        Sv.RowCount = 0

        Dim row As Integer = 0
        Dim GumJinGubun As String = cmbGumJinGubun.GetItem.Data
        ' The repository receives each item's Data ("01", "02", ...) rather than its value; the
        ' sub-category falls back to "01" when its Data is Nothing.
        Dim SubGubun As String = If(cmbSubGubun.GetItem.Data, "01")
        Dim codeRegList As List(Of Models.ExamCrModel)
        codeRegList = ExamCrRepository.FindByRegister(GumJinGubun, SubGubun)

        If codeRegList IsNot Nothing Then

            ' Numeric codes sort first, zero-padded to ten digits so that string order matches
            ' numeric order, and the rest follow by text: "10", "2", "A1" become (0,"0000000002"),
            ' (0,"0000000010"), (1,"A1"), giving 2, 10, A1.
            codeRegList = codeRegList.OrderBy(Function(cr As Models.ExamCrModel)
                                                  Dim t As Integer
                                                  If Integer.TryParse(cr.Code, t) Then
                                                      Return Tuple.Create(0, t.ToString("D10"))
                                                  Else
                                                      Return Tuple.Create(1, cr.Code)
                                                  End If
                                              End Function).ToList()

            For Each item In codeRegList
                Sv.RowCount += 1
                ' DoubleClickSpread reads back the model kept in this Tag to fill the edit fields.
                modComSpread.CellX(Sv, row, "C").Tag = item
                modComSpread.CellX(Sv, row, "코드").Value = item.Code
                modComSpread.CellX(Sv, row, "목표질환").Value = item.Target
                modComSpread.CellX(Sv, row, "판정").Value = item.PanJeong
                modComSpread.CellX(Sv, row, "명칭").Value = item.Myung
                row += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Takes stored data codes, selects the matching combo items, optionally prefills the name,
    ''' then shows the fields for that category and loads the list.
    ''' </summary>
    Public Sub SetStarting(ByVal GumJinGubun As String, ByVal SubGubun As String, ByVal text As String)


        ' The implicit String-to-Integer conversion drops leading zeros, so "02" becomes 2.
        Dim GumJinGubunS As Integer = GumJinGubun
        Dim SubGubunS As Integer = SubGubun

        ' For the cancer category, the stored sub-category code becomes the item position used as
        ' the combo value: for example 15 becomes 2, which selects "02. 위암(내시경)". Codes that are
        ' not in the table pass through unchanged.
        If GumJinGubunS = "2" Then
            Select Case SubGubunS
                Case 4
                    SubGubunS = 1
                Case 15
                    SubGubunS = 2
                Case 5
                    SubGubunS = 3
                Case 17
                    SubGubunS = 4
                Case 6
                    SubGubunS = 5
                Case 8
                    SubGubunS = 6
                Case 7
                    SubGubunS = 7
                Case 9
                    SubGubunS = 8
            End Select
        End If

        ' The category is set before the sub-category because the category change handler replaces
        ' the sub-category items.
        cmbGumJinGubun.SetValue(GumJinGubunS.ToString())
        cmbSubGubun.SetValue(SubGubunS.ToString())

        If Not text.IsEmpty() Then
            txtMyung.Text = text
        End If

        ' The target and judgement fields stay hidden for the general category "1" and show for
        ' any other category.
        Call ToolStatus(cmbGumJinGubun.GetValue() = "1")
        Call Me.ListLoad()
    End Sub

    Public Sub FristSetting()
        cmbGumJinGubun.SetValue(1)
        cmbSubGubun.SetValue(1)

        pnl3.Visible = False
        Sv.Columns("목표질환").Visible = False
        Sv.Columns("판정").Visible = False

        Call Me.ListLoad()
    End Sub

    Private Sub frmCodeRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        _isLoaded = True
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Call Me.Delete()
    End Sub

    Private Sub Delete()

        Dim Code As String = CStr(txtCode.EditValue)

        ' Without a code, nothing is deleted and the fields stay as they are.
        If Not Code.IsEmpty() Then
            Dim GumJinGubun = cmbGumJinGubun.GetItem.Data
            Dim SubGubun = cmbSubGubun.GetItem.Data

            ' The record is identified by the category Data, the sub-category Data and the code
            ' together, so the combos must still match the row that was loaded.
            ExamCrRepository.Delete(GumJinGubun, SubGubun, Code)

            Call Clear()
            Call ListLoad()
        End If

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Call Clear()
        Call Me.ListLoad()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Call Me.Save()
    End Sub

    Private Sub Save()
        Dim data As New Models.ExamCrModel

        ' Validation stops at the first missing field and shows its message.
        If CStr(cmbGumJinGubun.GetItem.Data).IsEmpty() Then
            Call modCommon.Msg("검진구분을 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        Else
            data.GumJinGubun = cmbGumJinGubun.GetItem.Data
        End If

        ' The sub-category is mandatory only for the general category "01"; for other categories
        ' an empty sub-category is saved as is.
        If data.GumJinGubun = "01" And CStr(cmbSubGubun.GetItem.Data).IsEmpty() Then
            Call modCommon.Msg("구분을 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        Else
            data.SubGubun = cmbSubGubun.GetItem.Data
        End If

        If CStr(txtCode.EditValue).IsEmpty() Then
            Call modCommon.Msg("코드를 확인해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        Else
            data.Code = CStr(If(txtCode.EditValue, ""))
        End If

        ' Optional fields are stored as empty strings rather than Nothing.
        data.Target = CStr(If(txtTarget.EditValue, ""))
        data.PanJeong = CStr(If(txtPanJeung.EditValue, ""))
        data.Myung = CStr(If(txtMyung.EditValue, ""))

        Call ExamCrRepository.Save(data)
        Call Clear()
        Call ListLoad()

    End Sub

    ''' <summary>
    ''' Only the text fields are reset; the combo selections are kept, so the next entry uses the
    ''' same category.
    ''' </summary>
    Private Sub Clear()
        txtCode.EditValue = Nothing
        txtTarget.EditValue = Nothing
        txtPanJeung.EditValue = Nothing
        txtMyung.EditValue = Nothing
    End Sub

    Private Sub sprSpread_CellDoubleClick(sender As Object, e As Spread.CellClickEventArgs) Handles sprSpread.CellDoubleClick
        Call Me.DoubleClickSpread(sender, e)
    End Sub

    Private Sub DoubleClickSpread(sender As Object, e As Spread.CellClickEventArgs)
        ' Rows without a model in the Tag are ignored by the next check.
        Dim data As Models.ExamCrModel = modComSpread.CellX(Sv, e.Row, "C").Tag

        If data Is Nothing Then Exit Sub

        ' Stored codes are converted to Integer, so "02" and "17" become 2 and 17, before the same
        ' mapping used in SetStarting; 17 maps to 4, which is "04. 대장암(내시경)".
        Dim GumJinGubun As Integer = data.GumJinGubun
        Dim SubGubun As Integer = data.SubGubun

        Dim mode = cmbGumJinGubun.GetItem.Data

        If GumJinGubun = "2" Then
            Select Case SubGubun
                Case 4
                    SubGubun = 1
                Case 15
                    SubGubun = 2
                Case 5
                    SubGubun = 3
                Case 17
                    SubGubun = 4
                Case 6
                    SubGubun = 5
                Case 8
                    SubGubun = 6
                Case 7
                    SubGubun = 7
                Case 9
                    SubGubun = 8
            End Select
        End If

        cmbGumJinGubun.SetValue(GumJinGubun.ToString())
        cmbSubGubun.SetValue(SubGubun.ToString())

        txtCode.EditValue = data.Code
        txtTarget.EditValue = data.Target
        txtPanJeung.EditValue = data.PanJeong
        txtMyung.EditValue = data.Myung

    End Sub

    ''' <summary>
    ''' This handler runs when either combo changes, and it ignores an empty category.
    ''' </summary>
    Private Sub cmbGumJinGubun_EditValueChanged(sender As Object, e As EventArgs) Handles cmbSubGubun.EditValueChanged, cmbGumJinGubun.EditValueChanged
        If cmbGumJinGubun.GetValue().IsEmpty() Then
            Exit Sub
        End If

        Call Me.AddSelectedComboBoxItems(cmbGumJinGubun.GetValue())
        Dim iv As Boolean = cmbGumJinGubun.GetValue() = "1"
        Call Me.MoveSizePosition(iv)
        Call Me.ToolStatus(iv)
        Call Me.ListLoad()
    End Sub

    ''' <summary>
    ''' The argument is True for the general category, which hides the fields; the cancer category
    ''' shows them.
    ''' </summary>
    Private Sub ToolStatus(isVisible As Boolean)
        pnl3.Visible = Not isVisible
        Sv.Columns("목표질환").Visible = Not isVisible
        Sv.Columns("판정").Visible = Not isVisible
    End Sub

    ''' <summary>
    ''' For the general category the form is 1012x614 and centred on the primary screen; on a
    ''' 1920x1080 screen its top-left corner is (454, 233). Otherwise the form is 1230x614 and moves
    ''' left by the width it gained, so its right edge stays in place.
    ''' </summary>
    Private Sub MoveSizePosition(isValue As Boolean)

        SuspendLayout()

        Dim sz As Size
        Dim pt As Point
        If isValue Then
            sz = New Size(1012, 614)
            pt = New Point((Screen.PrimaryScreen.Bounds.Width - 1012) \ 2, (Screen.PrimaryScreen.Bounds.Height - 614) \ 2)
        Else
            sz = New Size(1230, 614)
            ' This is measured before Me.Size changes, so it is the growth in width: 218 pixels
            ' when coming from 1012.
            Dim diff_w As Integer = sz.Width - Me.Width
            With Me.Location
                pt = New Point(.X - diff_w, .Y)
            End With
        End If

        Me.Size = sz
        Me.Location = pt

        ResumeLayout(True)

    End Sub

    ''' <summary>
    ''' The combos can only be chosen by typing a single digit; setting Handled swallows every other
    ''' key, letters and Backspace included.
    ''' </summary>
    Private Sub cmbGumJinGubun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbSubGubun.KeyPress, cmbGumJinGubun.KeyPress

        Dim cbo As ComboBoxEdit = CType(sender, ComboBoxEdit)

        If Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then

            ' A digit is accepted only if some item has that value; for example, pressing 5 under
            ' the general category finds no item and is discarded.
            Dim hasValue As Boolean = cbo.Properties.Items.Cast(Of ComboBoxEditL.ComboItem)().Any(Function(item) item.Value = e.KeyChar.ToString())
            If hasValue Then
                cbo.SetValue(e.KeyChar)
                Exit Sub
            End If
        End If

        e.Handled = True

    End Sub

#Region " ** 콤보박스 세팅 ** "

    ''' <summary>
    ''' 콤보박스 아이템 추가
    ''' </summary>
    Private Sub AddComboBoxItems()

        ' The Data "01" or "02" is what ListLoad and Save send to the repository, while the value
        ' "1" or "2" decides which fields show.
        cmbGumJinGubun.AddItem("1", "01. 일반", "01")
        cmbGumJinGubun.AddItem("2", "02. 암", "02")

        cmbSubGubun.AddItem("1", "01. 의심질환", "01")
        cmbSubGubun.AddItem("2", "02. 유질환", "02")
        cmbSubGubun.AddItem("3", "03. 생활습관", "03")
        cmbSubGubun.AddItem("4", "04. 기타(일반)", "04")

    End Sub

    ''' <summary>
    ''' 선택된 구분에 따른 구분 명칭 변환.
    ''' </summary>
    Private Sub AddSelectedComboBoxItems(value As String)

        ' Any value other than "1" or "2" leaves the sub-category list empty.
        With cmbSubGubun
            .Properties.Items.Clear()
            If value = "1" Then
                .AddItem("1", "01. 의심질환", "01")
                .AddItem("2", "02. 유질환", "02")
                .AddItem("3", "03. 생활습관", "03")
                .AddItem("4", "04. 기타(일반)", "04")
            ElseIf value = "2" Then
                ' The item value is the position shown to the user, and the Data is the stored
                ' code; SetStarting and DoubleClickSpread map stored codes back to these
                ' positions.
                .AddItem("1", "01. 위암(조영)", "04")
                .AddItem("2", "02. 위암(내시경)", "15")
                .AddItem("3", "03. 대장암(잠혈)", "05")
                .AddItem("4", "04. 대장암(내시경)", "17")
                .AddItem("5", "05. 유방암", "06")
                .AddItem("6", "06. 간암", "08")
                .AddItem("7", "07. 자궁경부암", "07")
                .AddItem("8", "08. 폐암", "09")
            End If
        End With

    End Sub

#End Region

End Class
