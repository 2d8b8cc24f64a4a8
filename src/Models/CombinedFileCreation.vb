' Groups the records used to create a file and builds the fields that name it.
' CombinedFileCreation holds one Injuk, one Jupsu and that examinee's GumJin list. Its IsZZ check
' looks across the whole list. FileDictValue pairs one FileInfoObject with CreateFileInfo entries,
' and each entry carries IjEj and order lists. FileInfoObject.Create derives every naming field
' from an Injuk record and one GumJin record, then computes FileFullName from those fields. The
' two mapping models tie properties to table columns through Column attributes.
Imports System.Data.OleDb
Imports System.ComponentModel.DataAnnotations.Schema
Imports cspModels

Namespace Models
Public Class CombinedFileCreation
    Public Property Injuk As ExamInjukModel
    Public Property Jupsu As ExamJupsuModel
    Public Property GumJinList As List(Of ExamGumJinModel)

    ''' <summary>
    ''' Starting with an empty list lets IsZZ run on a fresh instance without calling Any on
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        GumJinList = New List(Of ExamGumJinModel)
    End Sub

    ''' <summary>
    ''' Add replaces all three members at once. GumJinList takes the caller's list reference, so if
    ''' Gum is Nothing, a later IsZZ throws.
    ''' </summary>
    Public Sub Add(inJ As ExamInjukModel, Jup As ExamJupsuModel, Gum As List(Of ExamGumJinModel))
        Injuk = inJ
        Jupsu = Jup
        GumJinList = Gum

    End Sub

    ''' <summary>
    ''' The two conditions may be met by different entries. {ZZ with A106 "0", A5} gives True, {ZZ
    ''' with A106 "1", A0} gives False, and {ZZ with A106 "0"} alone gives False.
    ''' </summary>
    Public ReadOnly Property IsZZ As Boolean
        Get
            If GumJinList.Any(Function(gum) gum.Yuhyung = "ZZ" AndAlso gum.A106 = "0") Then
                If GumJinList.Any(Function(gum) gum.Yuhyung = "A0" OrElse gum.Yuhyung = "A5") Then

                    Return True
                End If
            End If

            Return False


        End Get
    End Property

End Class

Public Class FileDictValue
    Public Property FileInfo As FileInfoObject
    Public Property FDList As List(Of CreateFileInfo)
End Class

Public Class CreateFileInfo
    Public Property IjEjList As List(Of CombinedIjEj)
    Public Property OrderList As List(Of ExamGumjinOrderModel)
End Class

Public Class FileInfoObject
    Public Property GumjinKiho As String
    Public Property SaupYY As String
    Public Property ClaimGubun As String
    Public Property RegionGubun As String
    Public Property GumJinGubun As String
    Public Property GumJinYuhyung As String
    Public Property Yuhyung As String
    Public Property CreationYmd As String
    Public Property FileNumber As String
    Public Property FileFullName As String
    Public Property LifeStyle As Boolean = False
    Public Property InjukGubun As String
    ''' <summary>
    ''' ClaimGubun is always "01". SaupYY keeps the last two characters of Yyyy, so a four-digit
    ''' year yields its final two digits.
    ''' </summary>
    Public Shared Function Create(ij As ExamInjukModel, gumjin As ExamGumJinModel, isZZ As Boolean) As FileInfoObject
        Dim f As New FileInfoObject
        f.GumjinKiho = GetYkiho(ij.Saup)
        f.SaupYY = Right(ij.Yyyy, 2)
        f.ClaimGubun = "01"
        ' RegionGubun is "X" only when Gubun equals 의료급여 and "T" otherwise. It is set before
        ' ChangeGumjinGubun because that call reads it.
        f.RegionGubun = If(ij.Gubun = "의료급여", "X", "T")
        f.InjukGubun = ij.Gubun
        f.GumJinGubun = ChangeGumjinGubun(gumjin.Yuhyung, f.RegionGubun)
        f.GumJinYuhyung = ChangeGumJinYuhyung(gumjin.Yuhyung)
        ' CreationYmd comes from the local clock at call time in yyMMdd form, so calls on either
        ' side of midnight differ.
        f.CreationYmd = Format(DateTime.Now, "yyMMdd")
        ' isZZ is written onto the passed Injuk record. The returned object's own LifeStyle keeps
        ' its default False.
        ij.LifeStyle = isZZ
        f.Yuhyung = gumjin.Yuhyung

        ' FileFullName is assigned last because it is computed from the object whose other fields
        ' were set above.
        f.FileFullName = ChangedFileNumberFullName(f)

        Return f
    End Function
End Class

Public Class ExamMappingModel
    <Column("mp_gubun")> Property Gubun As String = ""
    <Column("mp_code")> Property Code As String = ""
    <Column("mp_exam")> Property Exam As String = ""
    <Column("mp_ycode")> Property YCode As String = ""
    <Column("mp_subcode")> Property SubCode As String = ""
    <Column("mp_myung")> Property Myung As String = ""
    <Column("mp_submyung")> Property SubMyung As String = ""
End Class

Public Class KgsModel
    <Column("gs_code")> Property Ycode As String = ""
    <Column("gs_subcode")> Property SubCode As String = ""
    <Column("gs_submyung")> Property SubMyung As String = ""
    <Column("gs_myung")> Property Myung As String = ""
End Class

End Namespace
