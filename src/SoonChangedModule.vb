' Advances an exam registration's state once all its GumJin entries reach progress "2", and looks
' up the Yoyangno of a KwaSuRec record chosen by a numeric affiliation.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup
Imports system.text.regularexpressions

Public Module SoonChangedModule

    Public Sub Updatestate(info As CombinedSearchKind, upDateValue As String)
        ' Progress is compared as text, so "10" sorts below "2". An empty GumJinList passes All
        ' and still updates.
        If info.GumJinList.All(Function(g) g.Progress >= "2") Then
            ExamJupsuRepository.UpdateState(info.Injuk.Auto, upDateValue)
        End If
    End Sub

    '*요양기관기호. 원무에서 사용하는 소속인데 그것을 숫자로 바꿔 리턴
    Public Function GetYkiho(saup As String) As String
        Dim sup = ParseInteger(saup)
        ' Values from 1 to 3 are kept, and anything else becomes 1. For example, 2 stays 2, while
        ' 5 and -1 become 1.
        sup = If(sup <= 0 OrElse sup >= 4, 1, sup)
        Dim rec = [get](Of KwaSuRec)(WKSREC, sup)
        Dim yykiNo = rec.Yoyangno
        Return yykiNo
    End Function

End Module
