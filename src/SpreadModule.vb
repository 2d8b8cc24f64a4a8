Imports cspModCommon.modCommon
Imports cspModComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model

Module SpreadModule

    ''' <summary>
    ''' 스프레드 클릭시 sort
    ''' </summary>
    ''' <param name="spr"></param>
    ''' <param name="e"></param>
    Public Sub SpreadClick(spr As FarPoint.Win.Spread.FpSpread, e As FarPoint.Win.Spread.CellClickEventArgs)
        ' Only header clicks are handled. A right click searches the column using the text of
        ' header row 0, and a left click sorts.
        If e.ColumnHeader Then
            If e.Button = MouseButtons.Right Then
                '타이틀 우클릭시 항목찾기
                SprSearchShow(spr, spr.ActiveSheetIndex, e.Column, spr.ActiveSheet.ColumnHeader.Cells(0, e.Column).Text)
            ElseIf e.Button = MouseButtons.Left Then
                '타이틀 클릭시 항목 소트
                modComSpread.SpreadSort(spr, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Merge Header를 formload 마지막 스크립트에 넣어서 한번에 처리
    ''' </summary>
    ''' <param name="sv"></param>
    ''' <param name="columnNames"></param>
    Public Sub SetMergeAll(sv As SheetView, ParamArray columnNames As String())
        For Each columnName In columnNames
            ' Always merges equal adjacent cells in the column regardless of neighbouring columns.
            ' Call this once after the data is loaded.
            sv.SetColumnMerge(sv.Columns(columnName).Index, MergePolicy.Always)
        Next
    End Sub
End Module
