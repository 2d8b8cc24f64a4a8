' Binds one questionnaire section to a WinForms user control: nineteen check boxes and one combo
' box (ToolItems3) map one-to-one onto fields of ExamGenQuestionnaireModel. LoadModel copies model
' fields into the controls, CommitModel (reached through SetModel) copies them back in the same
' pairing, and Clear resets every control. ValidModel checks only the combo box answer, so callers
' must run it themselves before SetModel if they want that check. Shared event handlers give the
' check boxes a hover outline and a colour that follows their checked state.
Imports tallaLia.Models

Public Class sub질환력
    Implements ISetModel(Of ExamGenQuestionnaireModel)

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, because ToolItems3 does not exist until the designer
        ' code has created it.
        AddComboBoxItems()
    End Sub

    Public Sub Clear() Implements ISetModel(Of ExamGenQuestionnaireModel).Clear
        chk진단1.Checked = False
        chk진단2.Checked = False
        chk진단3.Checked = False
        chk진단4.Checked = False
        chk진단5.Checked = False
        chk진단6.Checked = False
        chk진단7.Checked = False
        chk약물치료1.Checked = False
        chk약물치료2.Checked = False
        chk약물치료3.Checked = False
        chk약물치료4.Checked = False
        chk약물치료5.Checked = False
        chk약물치료6.Checked = False
        chk약물치료7.Checked = False
        chk뇌졸중.Checked = False
        chk심근경색.Checked = False
        chk고혈압.Checked = False
        chk당뇨병.Checked = False
        chk기타.Checked = False
        ' Leaves the combo answer unselected, so the user has to pick an answer again after a
        ' reset.
        ToolItems3.CmbValue = Nothing
    End Sub

    ''' <summary>
    ''' Paints straight onto the parent's surface through CreateGraphics, so the outline is not
    ''' kept. The next repaint of that area erases it, and MouseLeave relies on this. Example: a box
    ''' at Left 10, Top 20, Width 100, Height 24 gives the rectangle (9, 19, 101, 25), one pixel
    ''' outside the control's top-left edge.
    ''' </summary>
    Private Sub DrawBorder(ByVal controls As Control)
        Using g As Graphics = controls.Parent.CreateGraphics()
            Dim rect As New Rectangle(controls.Left - 1,
                                      controls.Top - 1,
                                      controls.Width + 1,
                                      controls.Height + 1)
            Using aPen As New Pen(Color.Blue, 3)
                g.DrawRectangle(aPen, rect)
            End Using
        End Using
    End Sub

    Private Sub chk진단1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) _
        Handles chk진단1.MouseHover, chk진단2.MouseHover, chk진단3.MouseHover, chk진단4.MouseHover, chk진단5.MouseHover, chk진단6.MouseHover, chk진단7.MouseHover, chk약물치료1.MouseHover, chk약물치료2.MouseHover, chk약물치료2.MouseHover, chk약물치료3.MouseHover, chk약물치료4.MouseHover, chk약물치료5.MouseHover, chk약물치료6.MouseHover, chk약물치료7.MouseHover,
        chk뇌졸중.MouseHover, chk심근경색.MouseHover, chk고혈압.MouseHover, chk당뇨병.MouseHover, chk기타.MouseHover
        Dim ctrl As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        DrawBorder(ctrl)
    End Sub

    Private Sub chk진단1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) _
        Handles chk진단1.MouseLeave, chk진단2.MouseLeave, chk진단3.MouseLeave, chk진단4.MouseLeave, chk진단5.MouseLeave, chk진단6.MouseLeave, chk진단7.MouseLeave, chk약물치료1.MouseLeave, chk약물치료2.MouseLeave, chk약물치료2.MouseLeave, chk약물치료3.MouseLeave, chk약물치료4.MouseLeave, chk약물치료5.MouseLeave, chk약물치료6.MouseLeave, chk약물치료7.MouseLeave,
        chk뇌졸중.MouseLeave, chk심근경색.MouseLeave, chk고혈압.MouseLeave, chk당뇨병.MouseLeave, chk기타.MouseLeave
        Dim ctrl As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        ' Invalidating the check box and then refreshing this control forces an immediate repaint,
        ' which wipes the temporary border drawn in MouseHover.
        ctrl.Invalidate()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Only Dis3, the combo answer, is checked; the check boxes may all stay unchecked. On failure
    ''' the combo editor is passed to errorCallback so the caller can act on it, for example by
    ''' focusing it, and False is returned.
    ''' </summary>
    Public Function ValidModel(question As ExamGenQuestionnaireModel, errorCallback As Action(Of Control)) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).ValidModel
        If question.Dis3.IsEmpty() Then
            cspModCommon.modCommon.Msg("문진표(일반) 질환력 문항 3 번을 확인해주세요..!!", MessageBoxButtons.OK, 1, "")
            errorCallback.Invoke(ToolItems3.cmb)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Always returns True and does no validation of its own.
    ''' </summary>
    Public Function SetModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).SetModel
        CommitModel(question)
        Return True
    End Function

    ''' <summary>
    ''' Each model field is read from its control through GetChk. Dis1_n pairs with chk진단n, Med1_n
    ''' with chk약물치료n, Dis2_1 to Dis2_5 with the five named boxes, and Dis3 with ToolItems3.
    ''' LoadModel must keep exactly this pairing.
    ''' </summary>
    Private Sub CommitModel(question As ExamGenQuestionnaireModel)
        question.Dis1_1 = chk진단1.GetChk
        question.Dis1_2 = chk진단2.GetChk
        question.Dis1_3 = chk진단3.GetChk
        question.Dis1_4 = chk진단4.GetChk
        question.Dis1_5 = chk진단5.GetChk
        question.Dis1_6 = chk진단6.GetChk
        question.Dis1_7 = chk진단7.GetChk

        question.Med1_1 = chk약물치료1.GetChk
        question.Med1_2 = chk약물치료2.GetChk
        question.Med1_3 = chk약물치료3.GetChk
        question.Med1_4 = chk약물치료4.GetChk
        question.Med1_5 = chk약물치료5.GetChk
        question.Med1_6 = chk약물치료6.GetChk
        question.Med1_7 = chk약물치료7.GetChk

        question.Dis2_1 = chk뇌졸중.GetChk
        question.Dis2_2 = chk심근경색.GetChk
        question.Dis2_3 = chk고혈압.GetChk
        question.Dis2_4 = chk당뇨병.GetChk
        question.Dis2_5 = chk기타.GetChk

        question.Dis3 = ToolItems3.CmbValue
    End Sub

    ''' <summary>
    ''' Mirror of CommitModel. Because setting Checked raises CheckedChanged, loading also updates
    ''' each box's colour.
    ''' </summary>
    Public Function LoadModel(question As ExamGenQuestionnaireModel) As Boolean Implements ISetModel(Of ExamGenQuestionnaireModel).LoadModel
        chk진단1.Checked = question.Dis1_1.SetChk
        chk진단2.Checked = question.Dis1_2.SetChk
        chk진단3.Checked = question.Dis1_3.SetChk
        chk진단4.Checked = question.Dis1_4.SetChk
        chk진단5.Checked = question.Dis1_5.SetChk
        chk진단6.Checked = question.Dis1_6.SetChk
        chk진단7.Checked = question.Dis1_7.SetChk

        chk약물치료1.Checked = question.Med1_1.SetChk
        chk약물치료2.Checked = question.Med1_2.SetChk
        chk약물치료3.Checked = question.Med1_3.SetChk
        chk약물치료4.Checked = question.Med1_4.SetChk
        chk약물치료5.Checked = question.Med1_5.SetChk
        chk약물치료6.Checked = question.Med1_6.SetChk
        chk약물치료7.Checked = question.Med1_7.SetChk

        chk뇌졸중.Checked = question.Dis2_1.SetChk
        chk심근경색.Checked = question.Dis2_2.SetChk
        chk고혈압.Checked = question.Dis2_3.SetChk
        chk당뇨병.Checked = question.Dis2_4.SetChk
        chk기타.Checked = question.Dis2_5.SetChk

        ToolItems3.CmbValue = question.Dis3

        Return True
    End Function

    ''' <summary>
    ''' Each item is added with a stored key ("1" to "3"), a display text and a short label.
    ''' CmbValue reads and writes by these keys, so Dis3 holds values from this set.
    ''' </summary>
    Private Sub AddComboBoxItems()
        ToolItems3.AddCmbItem("1", "1. 예", "예")
        ToolItems3.AddCmbItem("2", "2. 아니요", "아니요")
        ToolItems3.AddCmbItem("3", "3. 모름", "모름")
    End Sub

    Private Sub checkEdits_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles chk진단1.CheckedChanged, chk진단2.CheckedChanged, chk진단3.CheckedChanged, chk진단4.CheckedChanged,
        chk진단5.CheckedChanged, chk진단6.CheckedChanged, chk진단7.CheckedChanged, chk약물치료1.CheckedChanged,
        chk약물치료2.CheckedChanged, chk약물치료3.CheckedChanged, chk약물치료4.CheckedChanged, chk약물치료5.CheckedChanged,
        chk약물치료6.CheckedChanged, chk약물치료7.CheckedChanged, chk뇌졸중.CheckedChanged, chk심근경색.CheckedChanged,
        chk고혈압.CheckedChanged, chk당뇨병.CheckedChanged, chk기타.CheckedChanged
        Dim ctrl = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        ' Runs for both user clicks and programmatic changes in Clear and LoadModel, so a checked
        ' box is always shown in blue (52, 119, 224) and an unchecked one in black.
        If ctrl.Checked Then
            ctrl.ForeColor = Color.FromArgb(52, 119, 224)
        Else
            ctrl.ForeColor = Color.Black
        End If
    End Sub

End Class
