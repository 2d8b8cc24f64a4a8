' Shows doctor records from the repository in a grid and hands the chosen record to the host
' through events. Each row keeps its whole DoctorModel in the code cell's Tag, and a double-click
' or Enter reads that Tag back as the event argument. ListLoad must fill the rows before either
' event has a record to pass.
Imports tallaLia.Models
Imports cspModComSpread.modComSpread
Imports FarPoint.Win.Spread

Public Class SpreadSeek
    Public ReadOnly Property Sv As SheetView
        Get
            ' Every grid access in this class goes through the first sheet only.
            Return sprSpread.Sheets(0)
        End Get
    End Property

    Public ReadOnly Property Ymd As String
        Get
            Return Format(DateTime.Now, "yyyyMMdd")
        End Get
    End Property

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

    Public Sub ListLoad()
        ' Clearing the rows first makes a repeat call replace the list instead of appending to it.
        Sv.RowCount = 0
        Dim nRow As Integer = 0

        Dim lst As List(Of DoctorModel) = DoctorRepository.FindDoctors()
        ' With no list, the grid stays empty because the rows were already cleared.
        If lst Is Nothing Then
            Return
        End If

        For Each item As DoctorModel In lst
            Sv.RowCount += 1
            ' The record is kept in the Tag so the handlers can return it without another lookup.
            CellX(Sv, nRow, "코드").Tag = item
            CellX(Sv, nRow, "코드").Value = item.Code
            CellX(Sv, nRow, "진료실명").Value = item.Myung
            CellX(Sv, nRow, "Saup").Value = item.Saup
            CellX(Sv, nRow, "의사명").Value = item.Name
            CellX(Sv, nRow, "면허번호").Value = item.Meonheo
            CellX(Sv, nRow, "자격번호").Value = item.Etc4
            CellX(Sv, nRow, "등록일자").Value = item.Ymd
            CellX(Sv, nRow, "중지일자").Value = item.Jungji
            nRow += 1
        Next
    End Sub

    Private Sub sprSpread_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprSpread.CellDoubleClick
        ' Header double-clicks have no record row, so they raise no event.
        If e.ColumnHeader Then
            Return
        End If

        Dim obj As DoctorModel = CType(CellX(Sv, e.Row, "코드").Tag, DoctorModel)
        RaiseEvent SpreadFindDoctor_CellDoubleClick(obj)
    End Sub

    Private Sub sprSpread_KeyDown(sender As Object, e As KeyEventArgs) Handles sprSpread.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Dim obj As DoctorModel = CType(CellX(Sv, Sv.ActiveRowIndex, "코드").Tag, DoctorModel)
            RaiseEvent SpreadFindDoctor_KeyDown(obj)
        End If
    End Sub

    Public Event SpreadFindDoctor_CellDoubleClick(doctor As DoctorModel)
    Public Event SpreadFindDoctor_KeyDown(doctor As DoctorModel)
End Class
