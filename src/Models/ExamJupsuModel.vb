' Maps one row of an ej_-prefixed table through Column attributes. It holds two integer fields,
' and all other fields are strings that start empty.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamJupsuModel
    <Column("ej_auto")>
    Public Property Auto As Integer
    ''' <summary>
    ''' Auto and Eiauto are Integer, so they start at 0 rather than Nothing.
    ''' </summary>
    <Column("ej_eiauto")>
    Public Property Eiauto As Integer
    ''' <summary>
    ''' String properties default to "", so a new instance has no Nothing text fields. DcDate,
    ''' InDate and UpDate are stored as text, not Date.
    ''' </summary>
    <Column("ej_ymd")>
    Public Property Ymd As String = ""
    <Column("ej_state")>
    Public Property State As String = ""
    <Column("ej_chart")>
    Public Property Chart As String = ""
    <Column("ej_yuhyung")>
    Public Property Yuhyung As String = ""
    <Column("ej_jupsuyn")>
    Public Property JupsuYN As String = ""
    <Column("ej_dc")>
    Public Property Dc As String = ""
    <Column("ej_dcuser")>
    Public Property DcUser As String = ""
    <Column("ej_dcdate")>
    Public Property DcDate As String = ""
    <Column("ej_inuser")>
    Public Property InUser As String = ""
    <Column("ej_indate")>
    Public Property InDate As String = ""
    <Column("ej_upuser")>
    Public Property UpUser As String = ""
    <Column("ej_update")>
    Public Property UpDate As String = ""
End Class
End Namespace
