' Holds one row of yk_ columns, each property bound to its column name by the Column attribute,
' with no behaviour beyond storage. Every property starts initialised, so a freshly built instance
' holds no Nothing value until a caller assigns one. Date and time values such as Ymd, Time, Dymd,
' Dtime and Update are kept as plain strings, not DateTime.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class YkModel
    <Column("yk_auto")>
    Public Property Auto() As Integer = 0
    ''' <summary>
    ''' Chojin, Check and Dc default to "0" rather than empty, so a new record carries "0" in those
    ''' three columns unless set.
    ''' </summary>
    <Column("yk_chojin")>
    Public Property Chojin() As String = "0"
    <Column("yk_gubun")>
    Public Property Gubun() As String = ""
    <Column("yk_chart")>
    Public Property Chart() As String = ""
    <Column("yk_yuhyung")>
    Public Property YuHyung() As String = ""
    <Column("yk_hptel")>
    Public Property HpTel() As String = ""
    <Column("yk_juso")>
    Public Property Juso() As String = ""
    <Column("yk_sebujuso")>
    Public Property SebuJuso() As String = ""
    ''' <summary>
    ''' Ymd and Time are separate string columns, and nothing here checks or parses their format, so
    ''' any text is accepted.
    ''' </summary>
    <Column("yk_ykymd")>
    Public Property Ymd() As String = ""
    <Column("yk_yktime")>
    Public Property Time() As String = ""
    <Column("yk_suname")>
    Public Property SuName() As String = ""
    <Column("yk_jumin")>
    Public Property Jumin() As String = ""
    <Column("yk_dymd")>
    Public Property Dymd() As String = ""
    <Column("yk_dtime")>
    Public Property Dtime() As String = ""
    <Column("yk_jinchal")>
    Public Property Jinchal() As String = ""
    <Column("yk_ykname")>
    Public Property YkName() As String = ""
    <Column("yk_sayucode")>
    Public Property SayuCode() As String = ""
    <Column("yk_sayu")>
    Public Property Sayu() As String = ""
    ''' <summary>
    ''' RTF is an ordinary string like the rest, with no length or content limit applied here.
    ''' </summary>
    <Column("yk_rtf")>
    Public Property RTF() As String = ""
    <Column("yk_check")>
    Public Property Check() As String = "0"
    <Column("yk_username")>
    Public Property UserName() As String = ""
    <Column("yk_sayugubun")>
    Public Property SayuGubun() As String = ""
    <Column("yk_etc1")>
    Public Property Etc1() As String = ""
    <Column("yk_etc2")>
    Public Property Etc2() As String = ""
    <Column("yk_etc3")>
    Public Property Etc3() As String = ""
    <Column("yk_dc")>
    Public Property Dc() As String = "0"
    ''' <summary>
    ''' Cancel and Dc data each span a date, user and cert column (CancelDate, Canceluser,
    ''' Cancelcert; Dcdate, DcUser, Dccert), all empty by default, and the class does not keep them
    ''' in step.
    ''' </summary>
    <Column("yk_canceldate")>
    Public Property CancelDate() As String = ""
    <Column("yk_dcdate")>
    Public Property Dcdate() As String = ""
    <Column("yk_canceluser")>
    Public Property Canceluser() As String = ""
    <Column("yk_dcuser")>
    Public Property DcUser() As String = ""
    <Column("yk_upuser")>
    Public Property UpUser() As String = ""
    <Column("yk_update")>
    Public Property Update() As String = ""
    <Column("yk_incert")>
    Public Property Incert() As String = ""
    <Column("yk_cancelcert")>
    Public Property Cancelcert() As String = ""
    <Column("yk_dccert")>
    Public Property Dccert() As String = ""
    ''' <summary>
    ''' Etc4 through Etc15 continue Etc1 to Etc3 as free string columns, each starting empty.
    ''' </summary>
    <Column("yk_etc4")>
    Public Property Etc4() As String = ""
    <Column("yk_etc5")>
    Public Property Etc5() As String = ""
    <Column("yk_etc6")>
    Public Property Etc6() As String = ""
    <Column("yk_etc7")>
    Public Property Etc7() As String = ""
    <Column("yk_etc8")>
    Public Property Etc8() As String = ""
    <Column("yk_etc9")>
    Public Property Etc9() As String = ""
    <Column("yk_etc10")>
    Public Property Etc10() As String = ""
    <Column("yk_etc11")>
    Public Property Etc11() As String = ""
    <Column("yk_etc12")>
    Public Property Etc12() As String = ""
    <Column("yk_etc13")>
    Public Property Etc13() As String = ""
    <Column("yk_etc14")>
    Public Property Etc14() As String = ""
    <Column("yk_etc15")>
    Public Property Etc15() As String = ""

End Class
End Namespace
