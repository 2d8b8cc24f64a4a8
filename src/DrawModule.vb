' Draws temporary coloured frames around editors on the parent's surface, as a blue focus mark or
' a red error mark, and builds rounded-rectangle paths. The frames are not part of the control's
' own painting, so any repaint of the parent erases them; DrawBorderRefresh relies on this by
' forcing that repaint. SetFocusBorderColorEvents connects the two by drawing on Enter and
' clearing on Leave.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpressLib.TextEditL

Public Module DrawModule
    ''' <summary>
    ''' Types match exactly, so subclasses of CheckEdit or CheckBox don't get focus handlers.
    ''' </summary>
    Private _types As Type() = {
        GetType(DevExpress.XtraEditors.CheckEdit),
        GetType(CheckBox)
    }

    ''' <summary>
    ''' 동그마니 테두리(Border) 함수
    ''' </summary>
    ''' <param name="controls">테두리(Border)</param>
    ''' <param name="reFresh">색상 (트루면 배경 색상(사라짐), 폴스는 파란색</param>
    Public Sub DrawBorder(controls As Control, Optional reFresh As Boolean = False)
        ' The frame sits one pixel outside the control, so it must be drawn on the parent's
        ' graphics; the 3-pixel pen then straddles the control's edge.
        Using g As Graphics = controls.Parent.CreateGraphics()
            Dim rect As New Rectangle(controls.Left - 1, controls.Top - 1,
                    controls.Width + 1, controls.Height + 1)

            If reFresh Then

                ' This colour is used to paint over an earlier frame, so the frame disappears only
                ' where the background has this exact colour.
                Using p As New Pen(Color.FromArgb(238, 238, 246), 3.0F)
                    g.DrawRectangle(p, rect)
                End Using

            Else
                Using p As New Pen(Color.Blue, 3.0F)
                    g.DrawRectangle(p, rect)
                End Using

            End If

        End Using
    End Sub

    ''' <summary>
    ''' 동그마니 테두리(Border) 함수
    ''' </summary>
    ''' <param name="controls">테두리(Border)</param>
    Public Sub ErrorDrawBorder(controls As Control)
        Using g As Graphics = controls.Parent.CreateGraphics()
            Dim rect As New Rectangle(controls.Left - 1, controls.Top - 1,
                    controls.Width + 1, controls.Height + 1)

            Using p As New Pen(Color.Red, 3.0F)
                g.DrawRectangle(p, rect)
            End Using

        End Using
    End Sub

    ''' <summary>
    ''' 에러 나면 빨간선 함수
    ''' </summary>
    ''' <param name="controls">테두리(Border)</param>
    Public Sub DrawTextError(controls As Control, ByRef cancel As Integer)
        ' Whitespace-only text also counts as empty. cancel is incremented so that the caller can
        ' count all empty fields in one pass before deciding.
        If String.IsNullOrWhiteSpace(controls.Text) Then
            ErrorDrawBorder(controls)
            cancel += 1
        End If
    End Sub

    Public Function GetRoundedRectanglePath(rect As System.Drawing.Rectangle, radius As Integer) As System.Drawing.Drawing2D.GraphicsPath
        Dim path As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        ' For rect (0,0,100,50) and radius 10, the 20×20 arc box is placed at (0,0), (80,0),
        ' (80,30) and (0,30), and the arcs are drawn clockwise from the top left.
        Dim diameter As Integer = radius * 2
        Dim arcBounds As System.Drawing.Rectangle = New System.Drawing.Rectangle(rect.Location, New System.Drawing.Size(diameter, diameter))
        path.AddArc(arcBounds, 180, 90)
        ' top left arc  
        arcBounds.X = rect.Right - diameter
        path.AddArc(arcBounds, 270, 90)
        ' top right arc  
        arcBounds.Y = rect.Bottom - diameter
        path.AddArc(arcBounds, 0, 90)
        ' bottom right arc  
        arcBounds.X = rect.Left
        path.AddArc(arcBounds, 90, 90)
        ' bottom left arc 
        path.CloseFigure()
        Return path
    End Function

    Public Sub DrawBorder(ctrl As Control, borderColor As Color)
        ' Any other control type is ignored without drawing anything.
        If TypeOf ctrl Is DevExpress.XtraEditors.CheckEdit Then
            Dim checkEdit As DevExpress.XtraEditors.CheckEdit = CType(ctrl, DevExpress.XtraEditors.CheckEdit)
            ' 테두리 그리기
            Using g As Graphics = checkEdit.Parent.CreateGraphics()
                Dim rect As New Rectangle(checkEdit.Left - 1, checkEdit.Top - 1, checkEdit.Width + 1, checkEdit.Height + 1)
                Using pen As New Pen(borderColor, 3.0F)

                    g.DrawRectangle(pen, rect)
                End Using
            End Using
        ElseIf TypeOf ctrl Is DevExpressLib.TextEditL.TextEditCst Then
            Dim textEdit As DevExpressLib.TextEditL.TextEditCst = CType(ctrl, DevExpressLib.TextEditL.TextEditCst)
            ' 테두리 그리기
            Using g As Graphics = textEdit.Parent.CreateGraphics()
                Dim rect As New Rectangle(textEdit.Left - 1, textEdit.Top - 1, textEdit.Width + 1, textEdit.Height + 1)
                Using pen As New Pen(borderColor, 3.0F)

                    g.DrawRectangle(pen, rect)
                End Using
            End Using
        End If
    End Sub

    Public Sub DrawBorderRefresh(ctrl As Control)
        ' Exact type comparison is used here, while DrawBorder uses TypeOf.
        If ctrl.GetType() = GetType(DevExpress.XtraEditors.CheckEdit) Then
            Dim ctrlp As Control = CType(ctrl, DevExpress.XtraEditors.CheckEdit)
            ' 다시 그려서 테두리 해제
            ctrlp.Parent.Invalidate()
            ' Refresh repaints right away, so the frame disappears before the next control draws
            ' its own.
            ctrlp.Parent.Refresh()
        End If
        If ctrl.GetType() = GetType(DevExpressLib.TextEditL.TextEditCst) Then
            Dim textEdit As DevExpressLib.TextEditL.TextEditCst = CType(ctrl, DevExpressLib.TextEditL.TextEditCst)
            ' 다시 그려서 테두리 해제
            textEdit.Parent.Invalidate()
            textEdit.Parent.Refresh()
        End If
    End Sub

    Public Sub SetFocusBorderColorEvents(control As Control)
        For Each abm As Control In control.Controls
            ' 자식 컨트롤도 찾아서 이벤트 등록
            If abm.Controls.Count > 0 Then
                ' Children are registered before their parent, so nested check boxes are covered
                ' too. Calling this twice on the same tree adds duplicate handlers.
                SetFocusBorderColorEvents(abm)
            End If

            If _types.Contains(abm.GetType()) Then


                AddHandler abm.Enter, Sub()
                                          DrawModule.DrawBorder(abm, Color.Blue)
                                      End Sub

                AddHandler abm.Leave, Sub()
                                          DrawModule.DrawBorderRefresh(abm)
                                      End Sub
            End If
        Next
    End Sub

End Module
