' Loads and clears the selected examinee's cancer screening data on the main form, handles the
' web-load button, and releases designer components. ListLoadCancer first empties every cancer
' section through ClearCancer. It then stores the examinee, reception and status records in form
' fields and loads the examinee header, the cancer questionnaire and one result section per order
' type. btnWebLoad reads _info and _status, which ListLoadCancer sets, to decide whether and where
' to load a questionnaire.
Option Strict Off
Option Explicit On

Imports tallaLia.Models
Imports cspModCommon
Imports DevExpress.XtraTab
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Navigation

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements Models.ICancerView

    'Windows Form 디자이너에 필요합니다.

    Private Sub ListLoadCancer(info As Models.CombinedSearchKind, gumjin As Models.ExamGumJinModel, status As ExamStatusModel, orderList As List(Of ExamGumjinOrderModel))
        ' Clearing runs with isClear False, so tab pages keep their enabled state and images; only
        ' the questionnaire and the six result sections are emptied.
        ClearCancer()
        ' Both the examinee record and the reception record are required. Returning here happens
        ' after ClearCancer, so no previous examinee's cancer data stays on screen.
        If info.Injuk Is Nothing OrElse info.Jupsu Is Nothing Then
            Exit Sub
        End If
        ' An early return above leaves the earlier values of _info and _gumJin untouched.
        _info = info
        _gumJin = gumjin

        _status = status
        ' The status passed in is checked against a fresh lookup by the examinee's Auto key. When
        ' IsEqual reports a difference, the fresh record replaces it, so _status matches the
        ' stored status rather than the caller's copy.
        Dim newStatus = ExamStatusRepository.FindByEiAuto(info.Injuk.Auto)
        If _status.IsEqual(newStatus) Then
        Else
            _status = newStatus
        End If
        _cont.LoadInjuk(info.Injuk, gumjin)
        Sub암검진문진표.ListLoad(info)
        ' Each order row loads the section for its Yuhyung code. D4 and D6 both go to LoadGan,
        ' codes outside D1 to D7 are ignored, and a code repeated in the list loads its section
        ' again.
        For Each item In orderList
            Select Case item.Yuhyung
                Case "D1"
                    _cont.LoadWi()
                Case "D2"
                    _cont.LoadDaejang()
                Case "D3"
                    _cont.LoadYubang()
                Case "D4", "D6"
                    _cont.LoadGan()
                Case "D5"
                    _cont.LoadWomb()
                Case "D7"
                    _cont.LoadPye()
            End Select
        Next
    End Sub

    ''' <summary>
    ''' With isClear True, every page in _cancerTabPageMap is re-enabled and its tab image cleared
    ''' before the section contents are emptied. The default False skips the pages entirely.
    ''' </summary>
    Private Sub ClearCancer(Optional isClear As Boolean = False)
        If isClear Then
            For Each tabPage In _cancerTabPageMap.Values
                tabPage.PageEnabled = True
                Call ClearTabImage(tabPage)
            Next
        End If
        Sub암검진문진표.Clear()
        _cont.ClearWi()
        _cont.ClearGan()
        _cont.ClearDaejang()
        _cont.ClearYubang()
        _cont.ClearWomb()
        _cont.ClearPye()
    End Sub
    Private Sub TabPage일반문진표_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage일반문진표.VisibleChanged
        If User일반문진표 Is Nothing Then
            If TabPage일반문진표.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage일반검진_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage일반검진.VisibleChanged
        If User일반검진 Is Nothing Then
            If TabPage일반검진.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage정신건강검사_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage정신건강검사.VisibleChanged
        If Sub정신건강검사 Is Nothing Then
            If TabPage정신건강검사.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage인지기능장애_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage인지기능장애.VisibleChanged
        If Sub인지기능장애 Is Nothing Then
            If TabPage인지기능장애.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage흡연_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage흡연.VisibleChanged
        If Sub생활습관흡연 Is Nothing Then
            If TabPage흡연.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage음주_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage음주.VisibleChanged
        If Sub생활습관음주 Is Nothing Then
            If TabPage음주.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage운동_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage운동.VisibleChanged
        If Sub생활습관운동 Is Nothing Then
            If TabPage운동.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage영양_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage영양.VisibleChanged
        If Sub생활습관영양 Is Nothing Then
            If TabPage영양.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage비만_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage비만.VisibleChanged
        If Sub생활습관비만 Is Nothing Then
            If TabPage비만.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage생활습관처방전_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage생활습관처방전.VisibleChanged
        If Sub생활습관처방전 Is Nothing Then
            If TabPage생활습관처방전.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage암문진표_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage암문진표.VisibleChanged
        If Sub암검진문진표 Is Nothing Then
            If TabPage암문진표.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage위암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage위암.VisibleChanged
        If Sub위암 Is Nothing Then
            If TabPage위암.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage간암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage간암.VisibleChanged
        If Sub간암 Is Nothing Then
            If TabPage간암.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage대장암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage대장암.VisibleChanged
        If Sub대장암 Is Nothing Then
            If TabPage대장암.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage유방암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage유방암.VisibleChanged
        If Sub유방암 Is Nothing Then
            If TabPage유방암.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage자궁경부암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage자궁경부암.VisibleChanged
        If Sub자궁경부암 Is Nothing Then
            If TabPage자궁경부암.Visible Then
            End If
        End If
    End Sub
    Private Sub TabPage폐암_VisibleChanged(sender As Object, e As EventArgs) Handles TabPage폐암.VisibleChanged
        If Sub폐암 Is Nothing Then
            If TabPage폐암.Visible Then
            End If
        End If
    End Sub
    Private Sub Navpg검진결과자료연계_VisibleChanged(sender As Object, e As EventArgs) Handles Navpg검진결과자료연계.VisibleChanged
        If User자료연계 Is Nothing Then
            If Navpg검진결과자료연계.Visible Then
            End If
        End If
    End Sub
    Private Sub btnWebLoad_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWebLoad.ItemClick
        ' Navpage is compared with navigation page captions, and GenTab and CanTab with tab page
        ' names. Each branch opens the load dialog only when its questionnaire tab matches;
        ' otherwise the click does nothing.
        Select Case Navpage
            Case Navpg일반검진.Caption
                ' For the general checkup, a GeneralPr value of 40 stops the load and shows a
                ' message asking to delete the linked file before loading again. The cancer branch
                ' has no such check.
                If ParseInteger(_status.GeneralPr) = 40 Then
                    Msg("이미 파일을 다운로드한 수검자입니다. 자료연계파일을 삭제하시고 불러와주세요..!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
                If GenTab = TabPage일반문진표.Name Then
                    ' ShowDialog is modal, so the handler returns only after the dialog closes.
                    ' The dialog receives the examinee record from _info and the questionnaire
                    ' control it should fill.
                    Dim f = New frmQuestionnaireLoad(_info.Injuk, User일반문진표)
                    f.ShowDialog()
                End If
            Case Navpg암검진.Caption
                If CanTab = TabPage암문진표.Name Then
                    ' Same modal load as the general branch, but it targets the cancer
                    ' questionnaire control instead.
                    Dim f = New frmQuestionnaireLoad(_info.Injuk, Sub암검진문진표)
                    f.ShowDialog()
                End If
        End Select
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the designer
        ' components throws. The components are released only when disposing is True, that is, on
        ' an explicit Dispose call rather than during finalization.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
