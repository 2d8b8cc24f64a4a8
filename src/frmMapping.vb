Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win
Imports tallaLia.Models

''' <summary>
''' Maps the general-checkup result items (exam_mapping, gubun "01") to the lab test items they are
''' read from. Pick a mapping row, double-click a lab item to fill it in, then save.
''' </summary>
Public Class frmMapping
    ''' <summary>
    ''' Every repository call on this form passes this gubun, so reads, saves and deletes stay
    ''' within the general-checkup mapping set.
    ''' </summary>
    Private Const GUBUN As String = "01"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The grid's active sheet is fetched on each access rather than cached.
    ''' </summary>
    Private ReadOnly Property SvMapping As Spread.SheetView
        Get
            Return sprMapping.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property SvKgs As Spread.SheetView
        Get
            Return sprKgs.ActiveSheet
        End Get
    End Property

    ''' <summary>
    ''' Both grids are filled on load; afterwards only the mapping grid is reloaded, after each save
    ''' and delete.
    ''' </summary>
    Private Sub frmMapping_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListLoadKgs()
        ListLoadMapping()
    End Sub

    Private Sub ListLoadMapping()
        Dim list = ExamMappingRepository.FindOfMappingList(GUBUN)
        ' A table without rows gets the base result items, so there is something to map.
        If list.Count = 0 Then
            ExamMappingRepository.ExamMappingBaseData01()
            list = ExamMappingRepository.FindOfMappingList(GUBUN)
        End If
        ' Numeric codes sort by value, as User일반검진.LoadMapping reads them.
        list = list.OrderBy(Function(mp) If(IsNumeric(mp.Code), mp.Code.PadLeft(10, "0"c), mp.Code)).ToList()

        ' The grid is cleared first, so reloading after a save or delete rebuilds it instead of
        ' appending duplicate rows.
        SvMapping.RowCount = 0
        For Each mp In list
            ' The index is taken before the count grows, so it points at the row just added.
            Dim row = SvMapping.RowCount
            SvMapping.RowCount += 1
            ' The model is kept in the C cell's Tag; the click handler reads it back from there
            ' instead of from the displayed cells.
            modComSpread.CellX(SvMapping, row, "C").Tag = mp
            modComSpread.CellX(SvMapping, row, "코드").Value = mp.Code
            modComSpread.CellX(SvMapping, row, "검진항목").Value = mp.Exam
            modComSpread.CellX(SvMapping, row, "검사코드").Value = mp.YCode
            modComSpread.CellX(SvMapping, row, "세부코드").Value = mp.SubCode
            modComSpread.CellX(SvMapping, row, "검사명").Value = mp.Myung
            modComSpread.CellX(SvMapping, row, "세부명").Value = mp.SubMyung
        Next
    End Sub

    Private Sub ListLoadKgs()
        SvKgs.RowCount = 0
        For Each kgs In ExamMappingRepository.FindKgsList()
            Dim row = SvKgs.RowCount
            SvKgs.RowCount += 1
            modComSpread.CellX(SvKgs, row, "C").Tag = kgs
            modComSpread.CellX(SvKgs, row, "검사코드").Value = kgs.Ycode
            modComSpread.CellX(SvKgs, row, "세부코드").Value = kgs.SubCode
            modComSpread.CellX(SvKgs, row, "검사명").Value = kgs.Myung
            modComSpread.CellX(SvKgs, row, "세부명").Value = kgs.SubMyung
        Next
    End Sub

    Private Sub sprMapping_CellClick(sender As Object, e As Spread.CellClickEventArgs) Handles sprMapping.CellClick
        Dim mp As ExamMappingModel = modComSpread.CellX(SvMapping, e.Row, "C").Tag
        ' Rows whose C cell carries no model are ignored.
        If mp Is Nothing Then Exit Sub
        txtCode.Text = mp.Code
        txtExam.Text = mp.Exam
        txtYCode.Text = mp.YCode
        txtSubCode.Text = mp.SubCode
        txtMyung.Text = mp.Myung
        txtSubMyung.Text = mp.SubMyung
    End Sub

    ''' <summary>
    ''' A double-click copies only the lab item fields, leaving the code and checkup item from the
    ''' selected mapping row as the key to save under.
    ''' </summary>
    Private Sub sprKgs_CellDoubleClick(sender As Object, e As Spread.CellClickEventArgs) Handles sprKgs.CellDoubleClick
        Dim kgs As KgsModel = modComSpread.CellX(SvKgs, e.Row, "C").Tag
        If kgs Is Nothing Then Exit Sub
        txtYCode.Text = kgs.Ycode
        txtSubCode.Text = kgs.SubCode
        txtMyung.Text = kgs.Myung
        txtSubMyung.Text = kgs.SubMyung
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The code can only be empty when no mapping row has been picked or after a delete has
        ' cleared the boxes.
        If StringModule.IsEmpty(txtCode.Text) Then
            Msg("맵핑할 검진항목을 선택해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' The record is built from the text boxes, so anything changed in them since the last
        ' click is saved too.
        ExamMappingRepository.Save(New ExamMappingModel With {
            .Gubun = GUBUN,
            .Code = txtCode.Text,
            .Exam = txtExam.Text,
            .YCode = txtYCode.Text,
            .SubCode = txtSubCode.Text,
            .Myung = txtMyung.Text,
            .SubMyung = txtSubMyung.Text
        })
        ' The reload shows the stored state, including the new lab item in the row.
        ListLoadMapping()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' FindByData is True when no such row is stored.
        If StringModule.IsEmpty(txtCode.Text) OrElse ExamMappingRepository.FindByData(GUBUN, txtCode.Text) Then
            Msg("삭제할 맵핑을 선택해주세요..!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If Msg($"[{txtExam.Text}] 맵핑을 삭제하시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.Yes Then Exit Sub
        ExamMappingRepository.Delete(GUBUN, txtCode.Text)
        ' Clearing the boxes means a second Delete click fails the empty-code check instead of
        ' acting on the row just deleted.
        For Each txt In {txtCode, txtExam, txtYCode, txtSubCode, txtMyung, txtSubMyung}
            txt.Text = ""
        Next
        ListLoadMapping()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
