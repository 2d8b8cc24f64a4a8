Imports cspModCommon

''' <summary>
''' What the hospital's reception writes for an examinee (exam_injuk, exam_jupsu, exam_gumjin,
''' exam_gumjinorder), entered as the reception would, for the tests to work on.
''' </summary>
Public Module Reception
    Private _chart As Integer = 1000

    Public Class Entered
        Public EiAuto As Integer
        Public JupsuAuto As Integer
        Public Chart As String
        Public Name As String
        Public Jumin As String
        Public Ymd As String
    End Class

    ''' <summary>
    ''' Enters one reception. Each order is "yuhyung" or "yuhyung:sebu" (e.g. "A0", "D1:15",
    ''' "D2:05"); each exam type gets its exam_gumjin row. flags are the eg_a101..a109 eligibility
    ''' columns, "1" for eligible (e.g. "000001" makes the examinee a 생활습관평가대상).
    ''' </summary>
    Public Function Enter(name As String, jumin As String, ymd As String, orders As String(), Optional flags As String = "", Optional sex As String = "") As Entered
        TestDb.Start()
        _chart += 1
        Dim r As New Entered With {.Chart = CStr(_chart), .Name = name, .Jumin = jumin, .Ymd = ymd}
        If sex = "" Then sex = If("13579".Contains(jumin(6)), "M", "F")
        Dim birth = If("1256".Contains(jumin(6)), "19", "20") & jumin.Substring(0, 6)
        Exec("exam", $"INSERT INTO exam_injuk (ei_yyyy, ei_saup, ei_name, ei_jumin, ei_birth, ei_sex, ei_chart, ei_gubun)
VALUES (@yyyy, '01', @name, {Encryptsql(MySql.Data.MySqlClient.MySqlHelper.EscapeString(jumin))}, @birth, @sex, @chart, '건강보험')",
             New With {.yyyy = ymd.Substring(0, 4), name, birth, sex, .chart = r.Chart})
        r.EiAuto = Scalar(Of Integer)("exam", "SELECT MAX(ei_auto) FROM exam_injuk")
        Exec("exam", "INSERT INTO exam_jupsu (ej_eiauto, ej_ymd, ej_chart, ej_dc, ej_jupsuyn) VALUES (@ei, @ymd, @chart, '0', '1')",
             New With {.ei = r.EiAuto, ymd, .chart = r.Chart})
        r.JupsuAuto = Scalar(Of Integer)("exam", "SELECT MAX(ej_auto) FROM exam_jupsu")
        Dim a = flags.PadRight(9, "0"c)
        For Each yuhyung In orders.Select(Function(o) o.Split(":"c)(0)).Distinct()
            Exec("exam", "INSERT INTO exam_gumjin (eg_eiauto, eg_yyyy, eg_yuhyung, eg_symd, eg_eymd, eg_a101, eg_a102, eg_a103, eg_a104, eg_a105, eg_a106, eg_a107, eg_a108, eg_a109)
VALUES (@ei, @yyyy, @yuhyung, @symd, @eymd, @a1, @a2, @a3, @a4, @a5, @a6, @a7, @a8, @a9)",
                 New With {.ei = r.EiAuto, .yyyy = ymd.Substring(0, 4), yuhyung, .symd = ymd.Substring(0, 4) & "0101", .eymd = ymd.Substring(0, 4) & "1231",
                           .a1 = a(0).ToString(), .a2 = a(1).ToString(), .a3 = a(2).ToString(), .a4 = a(3).ToString(), .a5 = a(4).ToString(),
                           .a6 = a(5).ToString(), .a7 = a(6).ToString(), .a8 = a(7).ToString(), .a9 = a(8).ToString()})
        Next
        For Each o In orders
            Dim p = o.Split(":"c)
            Exec("exam", "INSERT INTO exam_gumjinorder (go_eiauto, go_ejauto, go_yuhyung, go_sebuyuhyung, go_dc) VALUES (@ei, @ej, @yuhyung, @sebu, '0')",
                 New With {.ei = r.EiAuto, .ej = r.JupsuAuto, .yuhyung = p(0), .sebu = If(p.Length > 1, p(1), "")})
        Next
        Return r
    End Function
    ''' <summary>A value from the module's database, @ei being the examinee's number.</summary>
    Public Function Db(Of T)(sql As String, r As Entered) As T
        Return Scalar(Of T)("exam", sql, New With {.ei = r.EiAuto})
    End Function
End Module
