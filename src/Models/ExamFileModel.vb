' Maps one fi_ row: an integer key, descriptive string columns, a Dc value and audit fields.
' IsEqual decides whether two rows carry the same content, apart from the key and audit stamps.
Imports ConvenientLib
Imports System.ComponentModel.DataAnnotations.Schema
Namespace Models
Public Class ExamFileModel
    <Column("fi_auto")> Property Auto As Integer
    <Column("fi_creationymd")> Property CreationYmd As String = ""
    <Column("fi_targetgubun")> Property TargetGubun As String = ""
    <Column("fi_gumjingubun")> Property GumjinGubun As String = ""
    <Column("fi_gumjinyuhyung")> Property GumJinYuhyung As String = ""
    <Column("fi_yuhyung")> Property Yuhyung As String = ""
    <Column("fi_filename")> Property FileName As String = ""
    <Column("fi_creategubun")> Property CreateGubun As String = ""
    ''' <summary>
    ''' Defaults to the string "0", not empty, so new instances agree on Dc in IsEqual.
    ''' </summary>
    <Column("fi_dc")> Property Dc As String = "0"
    <Column("fi_inuser")> Property Inuser As String = ""
    <Column("fi_indate")> Property Indate As DateTime
    <Column("fi_upuser")> Property UpUser As String = ""
    <Column("fi_update")> Property Update As DateTime

    ''' <summary>
    ''' Returns False for Nothing; otherwise the eight strings CreationYmd through Dc must all
    ''' match. Auto, Inuser, Indate, UpUser and Update are ignored, so the same content saved under
    ''' another key or user still counts as equal.
    ''' </summary>
    Public Overloads Function IsEqual([file] As ExamFileModel) As Boolean
        If [file] Is Nothing Then Return False
        Return CreationYmd = [file].CreationYmd AndAlso
                    TargetGubun = [file].TargetGubun AndAlso
                    GumjinGubun = [file].GumjinGubun AndAlso
                    GumJinYuhyung = [file].GumJinYuhyung AndAlso
                    Yuhyung = [file].Yuhyung AndAlso
                    FileName = [file].FileName AndAlso
                    CreateGubun = [file].CreateGubun AndAlso
                    Dc = [file].Dc
    End Function

End Class
End Namespace
