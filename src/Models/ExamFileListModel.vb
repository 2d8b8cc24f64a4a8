' Maps one fl_ row with keys, header text, a LifeStyle flag and audit fields. IsEqual compares the
' content columns only, so keys, the flag and audit stamps don't affect the result.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
Public Class ExamFileListModel

    <Column("fl_auto")> Property Auto As Integer
    <Column("fl_fiauto")> Property FiAuto As Integer
    <Column("fl_eiauto")> Property EiAuto As Integer
    <Column("fl_ejauto")> Property EjAuto As Integer
    <Column("fl_jupsuymd")> Property JupsuYmd As String = ""
    <Column("fl_chart")> Property Chart As String = ""
    <Column("fl_name")> Property Name As String = ""
    <Column("fl_birthdate")> Property BirthDate As String = ""
    <Column("fl_lifestyle")> Property LifeStyle As Boolean = False
    ''' <summary>
    ''' Starts as the string "0" rather than empty, so an untouched instance compares as "0" in
    ''' IsEqual.
    ''' </summary>
    <Column("fl_dc")> Property Dc As String = "0"
    <Column("fl_inuser")> Property Inuser As String = ""
    <Column("fl_indate")> Property Indate As DateTime
    <Column("fl_upuser")> Property UpUser As String = ""
    <Column("fl_update")> Property Update As DateTime

    ''' <summary>
    ''' Returns False for Nothing. EiAuto, EjAuto and five string columns must all match. Auto,
    ''' FiAuto, LifeStyle and the four audit properties are ignored, so two rows differing only in
    ''' LifeStyle compare equal.
    ''' </summary>
    Public Overloads Function IsEqual(ByVal fileList As ExamFileListModel) As Boolean
        If fileList Is Nothing Then Return False
        Return EiAuto = fileList.EiAuto AndAlso
                EjAuto = fileList.EjAuto AndAlso
                JupsuYmd = fileList.JupsuYmd AndAlso
                Chart = fileList.Chart AndAlso
                Name = fileList.Name AndAlso
                BirthDate = fileList.BirthDate AndAlso
                Dc = fileList.Dc
    End Function
End Class
End Namespace
