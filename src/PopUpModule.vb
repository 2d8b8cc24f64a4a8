' Finds entries in spread sheets hosted inside popup controls by comparing each cell's Tag with a
' wanted value. The search goes depth-first through the control tree and returns the first match
' as a PopUpEditModel. Setvalue and GetItem substitute an empty model when nothing is found, while
' CheckAllCells returns Nothing.
Imports cspModCommon.modCommon
Imports DevExpress.XtraEditors
Imports FarPoint.Win.Spread

Module PopUpModule

    ''' <summary>
    ''' The return type is undeclared, so callers receive an Object that is either the match or an
    ''' empty PopUpEditModel.
    ''' </summary>
    Public Function Setvalue(popCtrl As PopupContainerControl, tagValue As Object)
        Dim rtn = CheckAllCells(popCtrl, CStr(tagValue), 0)

        If rtn IsNot Nothing Then
            Return rtn
        End If

        Return New PopUpEditModel()
    End Function

    Public Function PopGetValue(ByVal control As Control, Optional sheetsNumber As Integer = 0) As String
        For Each ctrl As Control In control.Controls
            If TypeOf ctrl Is FpSpread Then
                Dim spread As FarPoint.Win.Spread.SheetView = CType(ctrl, FpSpread).Sheets(sheetsNumber)
                For i As Integer = 0 To spread.RowCount - 1
                    For j As Integer = 0 To spread.ColumnCount - 1
                    Next
                Next
            ElseIf ctrl.Controls.Count > 0 Then
                Dim returnValue As String = PopGetValue(ctrl, sheetsNumber)
                If returnValue IsNot Nothing Then
                    Return returnValue
                End If
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' sheetsNumber selects the same sheet index in every spread found. A Nothing value returns at
    ''' once.
    ''' </summary>
    Public Function CheckAllCells(ByVal control As Control, Optional value As String = Nothing, Optional sheetsNumber As Integer = 0) As PopUpEditModel
        If value Is Nothing Then Return Nothing
        Try
            For Each ctrl As Control In control.Controls
                If ctrl.GetType() Is GetType(FpSpread) Then
                    Dim spread As FarPoint.Win.Spread.SheetView = CType(ctrl, FarPoint.Win.Spread.FpSpread).Sheets(sheetsNumber)
                    For i As Integer = 0 To spread.RowCount - 1
                        For j As Integer = 0 To spread.ColumnCount - 1
                            Dim tagValue As String = CStr(spread.Cells(i, j).Tag)
                            Dim modelTag As PopUpEditModel = New PopUpEditModel(tagValue)
                            Dim modal As PopUpEditModel = New PopUpEditModel(value)

                            ' First test: the raw wanted string equals the Value of the model
                            ' built from the cell's tag.
                            If Not IsEmpty(tagValue) AndAlso value = modelTag.Value Then
                                Return modelTag
                            ElseIf Not IsEmpty(modelTag.Value) OrElse Not IsEmpty(modal.Value) Then
                                If modelTag.Value = modal.Value Then
                                    Return modelTag
                                End If
                            End If
                        Next
                    Next
                End If

                If ctrl.Controls.Count > 0 Then
                    Dim returnValue As PopUpEditModel = CheckAllCells(ctrl, value, sheetsNumber)
                    If returnValue IsNot Nothing Then
                        Return returnValue
                    End If
                End If
            Next
        Catch ex As Exception
            ' After an error the message is shown and the search ends with Nothing.
            Msg($"오류 : {ex.ToString()}", MessageBoxButtons.OK, 1, "")
        End Try

        Return Nothing
    End Function

    Function GetItem(control As ToolPopupContainer, value As String) As PopUpEditModel
        Dim tem = control.SetPopUp(value)
        Dim tempValue As String = tem.Value
        Dim tempText As String = tem.Text
        Dim data As Object = tem.Data
        ' A Nothing result from SetPopUp is replaced with an empty model, so callers always get an
        ' object back.
        If tem Is Nothing Then
            tem = New PopUpEditModel()
        End If

        Return tem

    End Function

    Function GetValue(control As ToolPopupContainer, value As String) As String
        Dim tem = control.SetPopUp(value)

        ' Returns only the Value of the model that SetPopUp produces for the given value.
        Return tem.Value

    End Function

End Module
