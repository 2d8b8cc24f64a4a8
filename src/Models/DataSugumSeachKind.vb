' Builds search results that each hold one Injuk with its Jupsu rows, status, orders and GumJin
' records, then narrows them. Load reads combined Injuk/Jupsu rows for a date range and saup and
' groups them by Injuk.Auto. It fills each group from the status, order and GumJin repositories.
' It then applies the gubun, yuhyung and progress-state filters in that order. The state filter
' chooses its status column from the same yuhyung argument. FileJupsuOrder later selects a group's
' GumJin entries that have a non-cancelled order on a non-cancelled Jupsu of that group.
Imports System.Data.OleDb
Imports Dapper
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports System.Security
Imports cspModels

Namespace Models
Public Class DataSugumSeachKind
    Public Property Injuk As ExamInjukModel
    Public Property jupsu As ExamJupsuModel
    Public Property GumJinList As List(Of ExamGumJinModel)
    Public Property Status As ExamStatusModel
    Public Property JupsuList As List(Of ExamJupsuModel)
    Public Property OrderList As List(Of ExamGumjinOrderModel)

    ''' <summary>
    ''' Load reads no instance state. Each group costs three further repository lookups, and
    ''' filtering starts only after every group has been loaded.
    ''' </summary>
    Public Function Load(symd As String, eymd As String, targetGunbun As String, yuhyung As String, stateGunbun As String, saup As String) As List(Of DataSugumSeachKind)
        Dim injukJupsuList As List(Of CombinedSearchKind) = CombinedInJukJupsuRepository.GetCombinedInjukJupsuList(symd, eymd, saup, "1")
        Dim grouped = injukJupsuList.GroupBy(Function(x) x.Injuk.Auto)
        Dim DataSugumList As New List(Of DataSugumSeachKind)

        For Each gp In grouped
            Dim gg As New DataSugumSeachKind

            ' All rows in a group share Injuk.Auto, so the first row's Injuk stands for the group.
            ' jupsu is the last row's Jupsu, so it depends on the order the repository returns.
            gg.Injuk = gp.First.Injuk
            gg.jupsu = gp.LastOrDefault.Jupsu
            gg.JupsuList = (From x In gp Select x.Jupsu).ToList
            gg.Status = ExamStatusRepository.FindByEiAuto(gg.Injuk.Auto)
            ' An examinee without a status row gets an empty model, so the state filter below can
            ' read its properties without a Nothing check.
            If gg.Status Is Nothing Then gg.Status = New ExamStatusModel

            Dim jupsuAutoList = (From x In gg.JupsuList Select x.Auto)
            gg.OrderList = ExamGumjinOrderRepository.FindByJupsuAutos(jupsuAutoList)
            gg.GumJinList = ExamGumJinRepository.FindByEiAuto(gg.Injuk.Auto)

            DataSugumList.Add(gg)
        Next

        ' An empty targetGunbun skips this filter and keeps every group.
        If Not StringModule.IsEmpty(targetGunbun) Then
            DataSugumList = DataSugumList.FindAll(Function(c) c.Injuk.Gubun = targetGunbun)
        End If

        If Not StringModule.IsEmpty(yuhyung) Then
            ' For ZZ a prefix match on an order is not enough. A GumJin entry must also equal ZZ
            ' exactly and be flagged 생활습관평가대상.
            If yuhyung = "ZZ" Then
                DataSugumList = DataSugumList.FindAll(Function(info)
                                                          If info.OrderList.Any(Function(go) go.Yuhyung.StartsWith(yuhyung)) Then
                                                              Return info.GumJinList.Any(Function(gum) gum.Yuhyung = yuhyung AndAlso gum.생활습관평가대상)
                                                          End If
                                                          Return False
                                                      End Function)
            Else
                ' This is a prefix match: yuhyung "D" keeps any group that has an order whose
                ' Yuhyung begins with D.
                DataSugumList = DataSugumList.FindAll(Function(info) info.OrderList.Any(Function(go) go.Yuhyung.StartsWith(yuhyung)))
            End If
        End If

        'stateGunbun is not All
        If Not StringModule.IsEmpty(stateGunbun) Then
            ' If yuhyung is not one of the listed cases, Case Else drops every group. In VB,
            ' Nothing compares equal to "", so a Nothing yuhyung takes the first branch.
            DataSugumList = DataSugumList.FindAll(Function(s)
                                                      Select Case yuhyung
                                                          Case ""
                                                              ' The no-type and cancer cases parse stateGunbun as an
                                                              ' integer; a cancer exam counts by its own progress
                                                              ' column. The other branches compare it as a string.
                                                              Return s.Status.IsStatusPrUn(ParseInteger(stateGunbun)) OrElse CancerAt(s, stateGunbun)
                                                          Case "A0", "A5"
                                                              Return s.Status.GeneralPr = stateGunbun
                                                          Case "ZZ"
                                                              Return s.Status.LifestylePr = stateGunbun
                                                          Case "D"
                                                              Return CancerAt(s, stateGunbun)
                                                          Case "C1"
                                                              Return s.Status.OralPr = stateGunbun
                                                          Case "F"
                                                              Return s.Status.InfantPr = stateGunbun
                                                          Case Else
                                                              Return False
                                                      End Select
                                                  End Function)

        End If
        Return DataSugumList
    End Function

    ''' <summary>True when one of the examinee's cancer orders (D…) is at the progress state in its own column.</summary>
    Private Shared Function CancerAt(s As DataSugumSeachKind, state As String) As Boolean
        ' Orders are checked whatever their Dc value. ConvertStatusValue receives the order's
        ' Yuhyung and SebuYuhyung along with the parsed state.
        Return s.OrderList.Any(Function(o) o.Yuhyung.StartsWith("D") AndAlso s.Status.ConvertStatusValue(o.Yuhyung, ParseInteger(state), o.SebuYuhyung))
    End Function

    ''' <summary>
    ''' Returns a new list of the group's GumJin entries for which at least one order passes
    ''' OrderExistFilter. A group without matching orders gives an empty list.
    ''' </summary>
    Public Function FileJupsuOrder(info As DataSugumSeachKind) As List(Of ExamGumJinModel)
        Return info.GumJinList.FindAll(Function(g) GumJinFilter(info, g))
    End Function

    Private Function GumJinFilter(info As DataSugumSeachKind, g As ExamGumJinModel) As Boolean
        Return info.OrderList.Any(Function(o) OrderExistFilter(info, g, o))
    End Function

    ''' <summary>
    ''' A GumJin entry with Yuhyung A0 matches an order with Yuhyung A0 only if the order's Dc is
    ''' not "1". Its EjAuto must also point at a Jupsu in this group whose Dc is not "1".
    ''' </summary>
    Private Function OrderExistFilter(info As DataSugumSeachKind, g As ExamGumJinModel, o As ExamGumjinOrderModel) As Boolean
        Return o.Yuhyung = g.Yuhyung AndAlso
            o.Dc <> "1" AndAlso
            info.JupsuList.Any(Function(j) j.Auto = o.EjAuto AndAlso j.Dc <> "1")
    End Function

End Class
End Namespace
