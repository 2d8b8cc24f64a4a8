' Stand-in for the maker's host library cspModCommon: doctor lookup (DoctorData.Find) and the patient search dialog (Ref.CspSeek).
Imports MySql.Data.MySqlClient
Imports cspModCommon.modCommon

Namespace cspModCommon.DoctorData
    ''' <summary>Doctor registration row (host table doctor); fields are the doctor_ columns without prefix.</summary>
    Public Class DoctorRec
        Public code As String = "", ymd As String = "", saup As String = "", jungji As String = "", myung As String = "", name As String = ""
        Public meonheo As String = "", kwamok As String = ""
    End Class

    Public Class Find
        Private ReadOnly _rows As New List(Of DoctorRec)

        ''' <summary>Loads the doctor table.</summary>
        Public Sub SetData()
            _rows.Clear()
            Using cmd As New MySqlCommand($"SELECT * FROM `{WSREC.DBDir}`.doctor ORDER BY doctor_code, doctor_ymd DESC", myCon), r = cmd.ExecuteReader()
                While r.Read()
                    Dim rec As New DoctorRec
                    FillRecord(rec, r, "doctor_")
                    _rows.Add(rec)
                End While
            End Using
        End Sub

        ''' <summary>The registration of doctor jinchal in effect on ymd (newest first); an empty record when there is none.</summary>
        Public Function GetDoctorModel(jinchal As String, ymd As String) As DoctorRec
            Return If(_rows.FirstOrDefault(Function(d) d.code = jinchal AndAlso d.ymd <= ymd AndAlso (d.jungji = "" OrElse d.jungji >= ymd)), New DoctorRec)
        End Function
    End Class
End Namespace

Namespace cspModCommon.Ref
    Public Class CspSeek
        ''' <summary>Dialog that searches the patient table wj by name or chart; the chosen patient, or Nothing when cancelled.</summary>
        Public Shared Function PatientSearch(filter As String) As WjModel
            Using f As New Form With {.Text = "환자 검색", .Width = 520, .Height = 420, .StartPosition = FormStartPosition.CenterParent,
                                      .MinimizeBox = False, .MaximizeBox = False}
                Dim txt As New TextBox With {.Text = filter, .Dock = DockStyle.Top}
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                   .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
                Dim ok As New Button With {.Text = "선택", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
                f.Controls.AddRange({grid, txt, ok})
                f.AcceptButton = ok
                Dim load = Sub()
                               Using da As New MySqlDataAdapter($"SELECT wj_chart AS 차트번호, wj_csuname AS 이름, wj_birthday AS 생년월일 FROM `{WSREC.DBDir}`.wj
WHERE wj_csuname LIKE @q OR wj_chart LIKE @q ORDER BY wj_chart LIMIT 500", myCon)
                                   da.SelectCommand.Parameters.AddWithValue("@q", "%" & txt.Text.Trim() & "%")
                                   Dim dt As New DataTable
                                   da.Fill(dt)
                                   grid.DataSource = dt
                               End Using
                           End Sub
                AddHandler txt.TextChanged, Sub() load()
                AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then f.DialogResult = DialogResult.OK
                load()
                If f.ShowDialog() <> DialogResult.OK OrElse grid.CurrentRow Is Nothing Then Return Nothing
                Dim row = grid.CurrentRow
                Return New WjModel With {.chart = CStr(row.Cells(0).Value), .csuname = CStr(row.Cells(1).Value), .birthday = CStr(row.Cells(2).Value)}
            End Using
        End Function
    End Class
End Namespace
