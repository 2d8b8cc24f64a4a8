' Provides shared helpers for DevExpress forms: it swaps saved/unsaved icons on labels and tabs,
' limits and positions input in masked text editors, and walks a container's control tree
' recursively to enable, disable, check or test its editors. The tree walkers match controls by
' exact runtime type, so subclasses of TextEdit, CheckEdit, GroupControl or XtraTabPage are passed
' over, though their children are still visited. AddItemsDoctors fills a combo box from
' DoctorRepository, and ToolOf climbs from an event sender to the enclosing tool control.
Imports System.ComponentModel.DataAnnotations
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports tallaLia.Models
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports Tool일반검진 = tallaLia.ToolGeneral

Public Module DevExpressModule

    ''' <summary>
    ''' 라벨에 저장유무에 따라 이미지 변경
    ''' </summary>
    ''' <param name="label"></param>
    ''' <param name="isSave"></param>
    Public Sub ChangeSaveStatusImage(label As LabelControl, isSave As Boolean)
        ' check1 means saved and business_idea means not saved; the tab variants use the same
        ' pair, so labels and tabs show matching icons.
        label.ImageOptions.SvgImage = If(isSave, My.Resources.check1, My.Resources.business_idea)
    End Sub

    ''' <summary>
    ''' 탭에 저장유무에 따라 이미지 변경
    ''' </summary>
    ''' <param name="tabPage"></param>
    ''' <param name="isSave"></param>
    Public Sub ChangeTabImage(tabPage As XtraTabPage, isSave As Boolean)
        ' The size is set on every call, so the icon is always drawn at 18×18 whatever the
        ' designer set.
        tabPage.ImageOptions.SvgImageSize = New Size(18, 18)
        tabPage.ImageOptions.SvgImage = If(isSave, My.Resources.check1, My.Resources.business_idea)
    End Sub

    ''' <summary>
    ''' 탭 이미지 삭제
    ''' </summary>
    ''' <param name="tabPage"></param>
    Public Sub ClearTabImage(tabPage As XtraTabPage)
        ' Only the image is removed; the size stays as last set, and ChangeTabImage sets it again
        ' anyway.
        tabPage.ImageOptions.SvgImage = Nothing
    End Sub

    ''' <summary>
    ''' 탭에 저장유무에 따라 이미지 변경
    ''' </summary>
    ''' <param name="tabPage"></param>
    ''' <param name="isSave"></param>
    Public Sub ChangeNavTabImage(tabPage As TabNavigationPage, isSave As Boolean)
        tabPage.ImageOptions.SvgImageSize = New Size(18, 18)
        tabPage.ImageOptions.SvgImage = If(isSave, My.Resources.check1, My.Resources.business_idea)
    End Sub

    ''' <summary>
    ''' 탭 이미지 삭제
    ''' </summary>
    ''' <param name="tabPage"></param>
    Public Sub ClearNavTabImage(tabPage As TabNavigationPage)
        tabPage.ImageOptions.SvgImage = Nothing
    End Sub

    ''' <summary>
    ''' Maskedit 최대값 설정
    ''' </summary>
    ''' <param name="textBox"></param>
    ''' <param name="e"></param>
    ''' <param name="maxValue"></param>
    <Runtime.CompilerServices.Extension>
    Sub MaxValue(textBox As DevExpress.XtraEditors.TextEdit, e As KeyPressEventArgs, maxValue As Integer)
        ' Only digit keys are tested; Backspace and other keys always pass through.
        If Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            Dim newValue As Integer
            ' The new key is appended to the end of the text, whatever the caret or selection.
            ' With maxValue 100, text "10" plus '5' gives 105 and the key is rejected, while "9"
            ' plus '9' gives 99 and is accepted. If parsing fails, for example with too many
            ' digits for an Integer, newValue stays 0 and the key is accepted.
            Integer.TryParse(textBox.Text & e.KeyChar, newValue)

            ' 입력한 값이 최대값을 초과하면 이벤트 취소
            If newValue > maxValue Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 콤마 위치에 따라 커서 위치 변경함
    ''' </summary>
    ''' <param name="sender">인터페이스 필수</param>
    ''' <param name="e">인터페이스 필수</param>
    Public Sub MoveMaskComma(sender As Object, e As EventArgs)
        Dim edit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        Dim mask As String = edit.Properties.MaskSettings.MaskExpression
        ' Editors without a mask expression are left alone.
        If mask Is Nothing Then Return

        ' The decimal point's position in the mask is used as a position in the text. For mask
        ' "#,##0.00" this is 5, so the caret moves to 6 when the text is long enough. A mask
        ' without "." gives -1, which MoveCursorRight ignores.
        Dim selectionStart As Integer = mask.IndexOf(".")
        DevExpressModule.MoveCursorRight(edit, selectionStart)
    End Sub

    ''' <summary>
    ''' Maskedit 커서 원하는 위치로 이동
    ''' </summary>
    ''' <param name="textBox"></param>
    ''' <param name="index"></param>
    Public Sub MoveCursorRight(textBox As DevExpress.XtraEditors.TextEdit, index As Integer)
        ' index must lie between 0 and Length-2, so that index+1 stays inside the text; otherwise
        ' the caret is not moved.
        If index >= 0 AndAlso index < textBox.Text.Length - 1 Then
            textBox.SelectionStart = index + 1
            textBox.SelectionLength = 0
        End If
    End Sub

    ''' <summary>
    ''' Every TextEdit that already holds a non-blank value is forced to enabled; only blank ones
    ''' take the enabled argument. Recursion reaches editors inside nested panels.
    ''' </summary>
    Public Sub DisableControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) Then
                If Not IsEmpty(CStr(DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).EditValue)) Then
                    DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).Enabled = True
                Else
                    DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).Enabled = enabled
                End If
            End If

            ' 자식 컨트롤도 찾아서 비활성화
            If ctrl.Controls.Count > 0 Then
                DisableControls(ctrl, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same rule as DisableControls: filled editors stay enabled and blank ones follow
    ''' enabled.
    ''' </summary>
    Public Sub LoadDisableControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) Then
                If Not IsEmpty(CStr(DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).EditValue)) Then
                    DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).Enabled = True
                Else
                    DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).Enabled = enabled
                End If
            End If

            ' 자식 컨트롤도 찾아서 비활성화
            If ctrl.Controls.Count > 0 Then
                LoadDisableControls(ctrl, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recursion continues into the children of a group that was just disabled. Tool일반검진 is an
    ''' alias of ToolGeneral, so the branches at 146 and 150 match the same controls.
    ''' </summary>
    Public Sub AllDisableControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            control.TabStop = enabled
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.GroupControl) Then
                DirectCast(ctrl, DevExpress.XtraEditors.GroupControl).Enabled = enabled
                DirectCast(ctrl, DevExpress.XtraEditors.GroupControl).TabStop = enabled
            End If
            If ctrl.GetType() Is GetType(Toolcheckup) Then
                DirectCast(ctrl, Toolcheckup).AllEnabled = enabled
            End If
            If ctrl.GetType() Is GetType(Tool일반검진) Then
                DirectCast(ctrl, Tool일반검진).AllEnabled = enabled
            End If

            If ctrl.GetType() Is GetType(ToolGeneral) Then
                DirectCast(ctrl, ToolGeneral).AllEnabled = enabled
            End If

            If ctrl.GetType() Is GetType(ToolItems) Then
                DirectCast(ctrl, ToolItems).AllEnabled = enabled
            End If

            ' 자식 컨트롤도 찾아서 비활성화
            If ctrl.Controls.Count > 0 Then
                AllDisableControls(ctrl, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Tab pages are switched through PageEnabled, so their headers are greyed and they can't be
    ''' selected.
    ''' </summary>
    Public Sub AllTabDisableControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            control.TabStop = enabled
            If ctrl.GetType() Is GetType(XtraTabPage) Then
                DirectCast(ctrl, XtraTabPage).PageEnabled = enabled
                DirectCast(ctrl, XtraTabPage).TabStop = enabled
            End If

            ' 자식 컨트롤도 찾아서 비활성화
            If ctrl.Controls.Count > 0 Then
                AllTabDisableControls(ctrl, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only direct children are visited, so CheckEdits inside nested containers keep their state.
    ''' </summary>
    Public Sub CheckedControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.CheckEdit) Then
                DirectCast(ctrl, DevExpress.XtraEditors.CheckEdit).Checked = enabled
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unlike DisableControls, every TextEdit gets the value, whether or not it holds data.
    ''' </summary>
    Public Sub EnabledControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) Then
                DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).Enabled = enabled
            End If

            ' 자식 컨트롤도 찾아서 비활성화
            If ctrl.Controls.Count > 0 Then
                EnabledControls(ctrl, enabled)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True at the first direct-child CheckEdit that is enabled and whose Checked equals
    ''' the argument. Disabled boxes are ignored. The return type is undeclared, so callers receive
    ''' a boxed Boolean.
    ''' </summary>
    Public Function isCheckControls(control As Control, enabled As Boolean)
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.CheckEdit) Then
                If DirectCast(ctrl, DevExpress.XtraEditors.CheckEdit).Enabled = True AndAlso
                    DirectCast(ctrl, DevExpress.XtraEditors.CheckEdit).Checked = enabled Then
                    Return True
                End If
            End If
        Next

        Return False
    End Function

    Public Sub AddItemsDoctors(cmb As DevExpress.XtraEditors.ComboBoxEdit, Optional allText As Boolean = False)
        ' Items and Tag are cleared first, so calling this again does not add duplicates.
        cmb.Properties.Items.Clear()
        cmb.Tag = Nothing

        Dim lst As List(Of DoctorModel) = DoctorRepository.FindDoctors()

        If allText Then
            ' The optional first entry has an empty value and stands for no doctor filter.
            cmb.AddItem("", "※ 전체 ※", "")
        End If

        Dim index As Integer = 1
        For Each item In lst
            ' Each entry stores Meonheo as its value and shows "Code. Name"; the whole model is
            ' attached to the entry.
            cmb.AddItem(item.Meonheo, $"{item.Code}. {item.Name}", item)
            index += 1
        Next
    End Sub

    ''' <summary>
    ''' Returns True as soon as any TextEdit at any depth holds a non-blank value. It returns False
    ''' only when all are blank or there are none.
    ''' </summary>
    Public Function CheckEmptyControls(control As Control) As Boolean
        For Each ctrl As Control In control.Controls
            If ctrl.GetType() Is GetType(DevExpress.XtraEditors.TextEdit) Then
                If Not IsEmpty(CStr(DirectCast(ctrl, DevExpress.XtraEditors.TextEdit).EditValue)) Then
                    Return True
                End If
            End If

            ' 자식 컨트롤도 찾아서 검사합니다.
            If ctrl.Controls.Count > 0 Then
                If CheckEmptyControls(ctrl) Then
                    Return True
                End If
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' The tool holding the editor that raised an event (the tools pass their inner editor on).
    ''' </summary>
    Public Function ToolOf(Of T As Control)(sender As Object) As T
        ' The sender must be a T or sit inside one, because the loop only stops when it finds a T.
        Dim c = CType(sender, Control)
        Do Until TypeOf c Is T
            c = c.Parent
        Loop
        Return CType(c, T)
    End Function
End Module
