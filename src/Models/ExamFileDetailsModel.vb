' Maps one fd_ row of four integer link columns and two string columns, with no behaviour;
' integers start at 0 and strings at empty.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamFileDetailsModel
    <Column("fd_auto")> Property Auto As Integer
    <Column("fd_fiauto")> Property FiAuto As Integer
    <Column("fd_flauto")> Property FlAuto As Integer
    <Column("fd_eiauto")> Property EiAuto As Integer
    <Column("fd_ejauto")> Property EjAuto As Integer
    <Column("fd_yuhyung")> Property Yuhyung As String = ""
    <Column("fd_sebu")> Property Sebu As String = ""


End Class
End Namespace
