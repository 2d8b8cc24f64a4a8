' Maps a gh row as plain strings that start as Nothing, and exposes Ymd as a Date.
Imports System.ComponentModel.DataAnnotations.Schema
Namespace Models
    Public Class GhModel
        <Column("gh_saup")>
        Public Property Saup As String
        <Column("gh_ymd")>
        Public Property Ymd As String
        <Column("gh_doctor")>
        Public Property Doctor As String
        <Column("gh_movesu")>
        Public Property Movesu As String
        <Column("gh_jinsu")>
        Public Property Jinsu As String
        <Column("gh_username")>
        Public Property Username As String
        ''' <summary>
        ''' Ymd (yyyyMMdd) as a date.
        ''' </summary>
        Public ReadOnly Property [Date] As Date
            Get
                ' The current culture is used; a Nothing Ymd throws ArgumentNullException, and any
                ' value that is not exactly eight yyyyMMdd digits throws FormatException.
                Return Date.ParseExact(Ymd, "yyyyMMdd", Nothing)
            End Get
        End Property
    End Class
End Namespace
