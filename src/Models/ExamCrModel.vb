' Holds one row of cr_ columns, each mapped by its Column attribute, and lets callers compare two
' rows by value instead of by reference.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamCrModel

    <Column("cr_gumjingubun")> Property GumJinGubun As String = "" 'cr_gumjingubun
    <Column("cr_subgubun")> Property SubGubun As String = "" 'cr_subgubun
    <Column("cr_code")> Property Code As String = "" 'cr_code
    <Column("cr_target")> Property Target As String = "" 'cr_target
    <Column("cr_panjeong")> Property PanJeong As String = "" 'cr_panjeong
    <Column("cr_myung")> Property Myung As String = "" 'cr_myung

    ''' <summary>
    ''' Returns False for Nothing; otherwise every one of the six string properties must match. Two
    ''' new instances compare equal because each property starts as an empty string.
    ''' </summary>
    Public Function IsEqual(ByVal cr As ExamCrModel) As Boolean
        If cr Is Nothing Then Return False
        Return GumJinGubun = cr.GumJinGubun AndAlso
                    SubGubun = cr.SubGubun AndAlso
                    Code = cr.Code AndAlso
                    Target = cr.Target AndAlso
                    PanJeong = cr.PanJeong AndAlso
                    Myung = cr.Myung
    End Function
End Class
End Namespace
