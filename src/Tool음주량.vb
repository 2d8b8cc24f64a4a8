' A user control holding a table of twenty text boxes, five drinks by four measures, that moves
' its values to and from either the _1 or the _2 field set of an ExamGenQuestionnaireModel. The
' same boxes serve both sets: LoadModel7_1 or LoadModel7_2 fills them, the user edits, and
' SetModel7_1 or SetModel7_2 writes the trimmed text back, so the caller must pair the load and
' the save of the same set. ValidModel7_1 and ValidModel7_2 read only the model, never the boxes,
' so they reflect what was last saved. Enabling has two paths that share no state: Isenabled with
' SwitchOn on the panel, and Enableds on each box.
Imports AutoIt  '키다운시 tab
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup
Imports cspVarSetup
Imports DevExpress.XtraEditors
Imports tallaLia.Models


Public Class Tool음주량


#Region "Member Variables"
    Private _MaxLength As Integer = 6
    ''' <summary>
    ''' Backing flag for Isenabled; only the property setter changes it, and Enableds does not
    ''' update it.
    ''' </summary>
    Private _isEnabled As Boolean = False
#End Region


#Region "Functions"
    ''' <summary>
    ''' Paints a 3-pixel blue frame on the parent's surface, one pixel outside the control's bounds.
    ''' The frame is not part of the parent's own painting, so the next repaint, such as the one
    ''' Controls_Leave requests, erases it.
    ''' </summary>
    Private Sub DrawBorder(controls As Control)
        Using cg As Graphics = controls.Parent.CreateGraphics
            Dim rect As New Rectangle(controls.Location.X - 1, controls.Location.Y - 1, controls.Width + 1, controls.Height + 1)
            Dim pen As Pen = New Pen(Color.Blue, 3)
            cg.DrawRectangle(pen, rect)
        End Using
    End Sub

    ''' <summary>
    ''' Leaving any of the twenty boxes invalidates its parent, so borders painted straight onto the
    ''' parent are cleared on the next paint. sender is late-bound here, which compiles only with
    ''' Option Strict Off.
    ''' </summary>
    Private Sub Controls_Leave(sender As Object, e As EventArgs) Handles txt소주잔.Leave, txt소주병.Leave, txt소주캔.Leave, txt소주CC.Leave, txt맥주잔.Leave, txt맥주병.Leave, txt맥주캔.Leave, txt맥주CC.Leave, txt양주잔.Leave, txt양주병.Leave, txt양주캔.Leave, txt양주CC.Leave,
txt막걸리잔.Leave, txt막걸리병.Leave, txt막걸리캔.Leave, txt막걸리CC.Leave, txt와인잔.Leave, txt와인병.Leave, txt와인캔.Leave, txt와인CC.Leave
        sender.Parent.Invalidate()
    End Sub

    Public Sub New()
        InitializeComponent()

        ' Each Add call receives one drink's row of four boxes in the same order, 잔, 병, 캔, CC,
        ' which is the row layout the model methods also use.
        Dim pInjector As New TexteditItemsInjector

        pInjector.Add(txt소주잔, txt소주병, txt소주캔, txt소주CC)
        pInjector.Add(txt맥주잔, txt맥주병, txt맥주캔, txt맥주CC)
        pInjector.Add(txt양주잔, txt양주병, txt양주캔, txt양주CC)
        pInjector.Add(txt막걸리잔, txt막걸리병, txt막걸리캔, txt막걸리CC)
        pInjector.Add(txt와인잔, txt와인병, txt와인캔, txt와인CC)

    End Sub

    Public Property Isenabled As Boolean
        Get
            Return _isEnabled
        End Get
        Set(value As Boolean)
            _isEnabled = value
            ' SwitchOn runs on every assignment, even when the value has not changed.
            SwitchOn(value)

        End Set
    End Property

    ''' <summary>
    ''' Counts an empty required box: when the text is empty or whitespace only, the box gets an
    ''' error border and cancel grows by one. Because cancel is ByRef, a caller can run this over
    ''' several boxes and test the total. For example, boxes holding "", " " and "3" raise cancel
    ''' from 0 to 2.
    ''' </summary>
    Public Sub DrawTextError(text As TextEdit, ByRef cancel As Integer)
        If (String.IsNullOrWhiteSpace(text.Text)) Then
            DrawModule.ErrorDrawBorder(text)
            cancel += 1
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all twenty _1 fields are empty by StringModule.IsEmpty, so True means
    ''' nothing was entered for this set. AndAlso stops at the first non-empty field, and the method
    ''' then returns False.
    ''' </summary>
    Public Function ValidModel7_1(question As ExamGenQuestionnaireModel) As Boolean
        If (StringModule.IsEmpty(question.Beerj7_1) AndAlso
            StringModule.IsEmpty(question.Beerb7_1) AndAlso
            StringModule.IsEmpty(question.Beerc7_1) AndAlso
            StringModule.IsEmpty(question.Beercc7_1) AndAlso
            StringModule.IsEmpty(question.Sojuj7_1) AndAlso
            StringModule.IsEmpty(question.Sojub7_1) AndAlso
            StringModule.IsEmpty(question.Sojuc7_1) AndAlso
            StringModule.IsEmpty(question.Sojucc7_1) AndAlso
            StringModule.IsEmpty(question.Whiskeyj7_1) AndAlso
            StringModule.IsEmpty(question.Whiskeyb7_1) AndAlso
            StringModule.IsEmpty(question.Whiskeyc7_1) AndAlso
            StringModule.IsEmpty(question.Whiskeycc7_1) AndAlso
            StringModule.IsEmpty(question.Makgeollij7_1) AndAlso
            StringModule.IsEmpty(question.Makgeollib7_1) AndAlso
            StringModule.IsEmpty(question.Makgeollic7_1) AndAlso
            StringModule.IsEmpty(question.Makgeollicc7_1) AndAlso
            StringModule.IsEmpty(question.Winej7_1) AndAlso
            StringModule.IsEmpty(question.Wineb7_1) AndAlso
            StringModule.IsEmpty(question.Winec7_1) AndAlso
            StringModule.IsEmpty(question.Winecc7_1)) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Same test as ValidModel7_1, applied to the _2 fields.
    ''' </summary>
    Public Function ValidModel7_2(question As ExamGenQuestionnaireModel) As Boolean
        If (StringModule.IsEmpty(question.Beerj7_2) AndAlso
            StringModule.IsEmpty(question.Beerb7_2) AndAlso
            StringModule.IsEmpty(question.Beerc7_2) AndAlso
            StringModule.IsEmpty(question.Beercc7_2) AndAlso
            StringModule.IsEmpty(question.Sojuj7_2) AndAlso
            StringModule.IsEmpty(question.Sojub7_2) AndAlso
            StringModule.IsEmpty(question.Sojuc7_2) AndAlso
            StringModule.IsEmpty(question.Sojucc7_2) AndAlso
            StringModule.IsEmpty(question.Whiskeyj7_2) AndAlso
            StringModule.IsEmpty(question.Whiskeyb7_2) AndAlso
            StringModule.IsEmpty(question.Whiskeyc7_2) AndAlso
            StringModule.IsEmpty(question.Whiskeycc7_2) AndAlso
            StringModule.IsEmpty(question.Makgeollij7_2) AndAlso
            StringModule.IsEmpty(question.Makgeollib7_2) AndAlso
            StringModule.IsEmpty(question.Makgeollic7_2) AndAlso
            StringModule.IsEmpty(question.Makgeollicc7_2) AndAlso
            StringModule.IsEmpty(question.Winej7_2) AndAlso
            StringModule.IsEmpty(question.Wineb7_2) AndAlso
            StringModule.IsEmpty(question.Winec7_2) AndAlso
            StringModule.IsEmpty(question.Winecc7_2)) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Copies the boxes into the _1 fields after Trim, so a box holding only spaces is stored as an
    ''' empty string.
    ''' </summary>
    Public Sub SetModel7_1(question As ExamGenQuestionnaireModel)
        question.Beerj7_1 = txt맥주잔.Text.Trim
        question.Beerb7_1 = txt맥주병.Text.Trim
        question.Beerc7_1 = txt맥주캔.Text.Trim
        question.Beercc7_1 = txt맥주CC.Text.Trim

        question.Sojuj7_1 = txt소주잔.Text.Trim
        question.Sojub7_1 = txt소주병.Text.Trim
        question.Sojuc7_1 = txt소주캔.Text.Trim
        question.Sojucc7_1 = txt소주CC.Text.Trim

        question.Whiskeyj7_1 = txt양주잔.Text.Trim
        question.Whiskeyb7_1 = txt양주병.Text.Trim
        question.Whiskeyc7_1 = txt양주캔.Text.Trim
        question.Whiskeycc7_1 = txt양주CC.Text.Trim

        question.Makgeollij7_1 = txt막걸리잔.Text.Trim
        question.Makgeollib7_1 = txt막걸리병.Text.Trim
        question.Makgeollic7_1 = txt막걸리캔.Text.Trim
        question.Makgeollicc7_1 = txt막걸리CC.Text.Trim

        question.Winej7_1 = txt와인잔.Text.Trim
        question.Wineb7_1 = txt와인병.Text.Trim
        question.Winec7_1 = txt와인캔.Text.Trim
        question.Winecc7_1 = txt와인CC.Text.Trim
    End Sub

    ''' <summary>
    ''' Writes the same twenty boxes into the _2 fields. Whichever of SetModel7_1 or SetModel7_2
    ''' runs decides which set receives the current screen values.
    ''' </summary>
    Public Sub SetModel7_2(question As ExamGenQuestionnaireModel)
        question.Beerj7_2 = txt맥주잔.Text.Trim
        question.Beerb7_2 = txt맥주병.Text.Trim
        question.Beerc7_2 = txt맥주캔.Text.Trim
        question.Beercc7_2 = txt맥주CC.Text.Trim

        question.Sojuj7_2 = txt소주잔.Text.Trim
        question.Sojub7_2 = txt소주병.Text.Trim
        question.Sojuc7_2 = txt소주캔.Text.Trim
        question.Sojucc7_2 = txt소주CC.Text.Trim

        question.Whiskeyj7_2 = txt양주잔.Text.Trim
        question.Whiskeyb7_2 = txt양주병.Text.Trim
        question.Whiskeyc7_2 = txt양주캔.Text.Trim
        question.Whiskeycc7_2 = txt양주CC.Text.Trim

        question.Makgeollij7_2 = txt막걸리잔.Text.Trim
        question.Makgeollib7_2 = txt막걸리병.Text.Trim
        question.Makgeollic7_2 = txt막걸리캔.Text.Trim
        question.Makgeollicc7_2 = txt막걸리CC.Text.Trim

        question.Winej7_2 = txt와인잔.Text.Trim
        question.Wineb7_2 = txt와인병.Text.Trim
        question.Winec7_2 = txt와인캔.Text.Trim
        question.Winecc7_2 = txt와인CC.Text.Trim
    End Sub

    ''' <summary>
    ''' Fills the boxes from the _1 fields as stored, without trimming, and overwrites whatever the
    ''' boxes held.
    ''' </summary>
    Public Sub LoadModel7_1(question As ExamGenQuestionnaireModel)
        txt맥주잔.Text = question.Beerj7_1
        txt맥주병.Text = question.Beerb7_1
        txt맥주캔.Text = question.Beerc7_1
        txt맥주CC.Text = question.Beercc7_1

        txt소주잔.Text = question.Sojuj7_1
        txt소주병.Text = question.Sojub7_1
        txt소주캔.Text = question.Sojuc7_1
        txt소주CC.Text = question.Sojucc7_1

        txt양주잔.Text = question.Whiskeyj7_1
        txt양주병.Text = question.Whiskeyb7_1
        txt양주캔.Text = question.Whiskeyc7_1
        txt양주CC.Text = question.Whiskeycc7_1

        txt막걸리잔.Text = question.Makgeollij7_1
        txt막걸리병.Text = question.Makgeollib7_1
        txt막걸리캔.Text = question.Makgeollic7_1
        txt막걸리CC.Text = question.Makgeollicc7_1

        txt와인잔.Text = question.Winej7_1
        txt와인병.Text = question.Wineb7_1
        txt와인캔.Text = question.Winec7_1
        txt와인CC.Text = question.Winecc7_1
    End Sub

    ''' <summary>
    ''' Counterpart of LoadModel7_1 for the _2 fields. Loading one set replaces any unsaved edits
    ''' made for the other set.
    ''' </summary>
    Public Sub LoadModel7_2(question As ExamGenQuestionnaireModel)
        txt맥주잔.Text = question.Beerj7_2
        txt맥주병.Text = question.Beerb7_2
        txt맥주캔.Text = question.Beerc7_2
        txt맥주CC.Text = question.Beercc7_2

        txt소주잔.Text = question.Sojuj7_2
        txt소주병.Text = question.Sojub7_2
        txt소주캔.Text = question.Sojuc7_2
        txt소주CC.Text = question.Sojucc7_2

        txt양주잔.Text = question.Whiskeyj7_2
        txt양주병.Text = question.Whiskeyb7_2
        txt양주캔.Text = question.Whiskeyc7_2
        txt양주CC.Text = question.Whiskeycc7_2

        txt막걸리잔.Text = question.Makgeollij7_2
        txt막걸리병.Text = question.Makgeollib7_2
        txt막걸리캔.Text = question.Makgeollic7_2
        txt막걸리CC.Text = question.Makgeollicc7_2

        txt와인잔.Text = question.Winej7_2
        txt와인병.Text = question.Wineb7_2
        txt와인캔.Text = question.Winec7_2
        txt와인CC.Text = question.Winecc7_2
    End Sub

    ''' <summary>
    ''' Passes the flag to DevExpressModule.DisableControls for pnl7 and sets this control's
    ''' TabStop, so with False the control itself is skipped when tabbing through the form.
    ''' </summary>
    Public Sub SwitchOn(isenabled As Boolean)
        DevExpressModule.DisableControls(Me.pnl7, isenabled)
        Me.TabStop = isenabled
    End Sub
    ''' <summary>
    ''' Sets all twenty boxes to Nothing; it changes neither the model nor the enabled state.
    ''' </summary>
    Public Sub Clear()

        txt와인캔.Text = Nothing
        txt와인잔.Text = Nothing
        txt와인병.Text = Nothing
        txt와인CC.Text = Nothing

        txt양주캔.Text = Nothing
        txt양주잔.Text = Nothing
        txt양주병.Text = Nothing
        txt양주CC.Text = Nothing

        txt소주캔.Text = Nothing
        txt소주CC.Text = Nothing
        txt소주잔.Text = Nothing
        txt소주병.Text = Nothing

        txt맥주캔.Text = Nothing
        txt맥주잔.Text = Nothing
        txt맥주CC.Text = Nothing
        txt맥주병.Text = Nothing

        txt막걸리캔.Text = Nothing
        txt막걸리잔.Text = Nothing
        txt막걸리병.Text = Nothing
        txt막걸리CC.Text = Nothing


    End Sub

    ''' <summary>
    ''' Sets Enabled on each box directly and leaves _isEnabled, TabStop and pnl7 as they were, so
    ''' the Isenabled getter can differ from what the boxes show.
    ''' </summary>
    Public Sub Enableds(isEnabled As Boolean)

        txt와인캔.Enabled = isEnabled
        txt와인잔.Enabled = isEnabled
        txt와인병.Enabled = isEnabled
        txt와인CC.Enabled = isEnabled

        txt양주캔.Enabled = isEnabled
        txt양주잔.Enabled = isEnabled
        txt양주병.Enabled = isEnabled
        txt양주CC.Enabled = isEnabled

        txt소주캔.Enabled = isEnabled
        txt소주CC.Enabled = isEnabled
        txt소주잔.Enabled = isEnabled
        txt소주병.Enabled = isEnabled

        txt맥주캔.Enabled = isEnabled
        txt맥주잔.Enabled = isEnabled
        txt맥주CC.Enabled = isEnabled
        txt맥주병.Enabled = isEnabled

        txt막걸리캔.Enabled = isEnabled
        txt막걸리잔.Enabled = isEnabled
        txt막걸리병.Enabled = isEnabled
        txt막걸리CC.Enabled = isEnabled


    End Sub

    Private Sub Textedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txt소주잔.KeyDown, txt소주병.KeyDown, txt소주캔.KeyDown, txt소주CC.KeyDown, txt맥주잔.KeyDown, txt맥주병.KeyDown, txt맥주캔.KeyDown, txt맥주CC.KeyDown, txt양주잔.KeyDown, txt양주병.KeyDown, txt양주캔.KeyDown, txt양주CC.KeyDown,
    txt막걸리잔.KeyDown, txt막걸리병.KeyDown, txt막걸리캔.KeyDown, txt막걸리CC.KeyDown, txt와인잔.KeyDown, txt와인병.KeyDown, txt와인캔.KeyDown, txt와인CC.KeyDown
        ' Enter in any box becomes a Tab keystroke sent through AutoItX. With flag 0 the braces
        ' are read as the Tab key, so focus moves to the next control in tab order.
        If e.KeyCode = Keys.Enter Then
            AutoItX.Send("{tab}", 0)
        End If
    End Sub

#End Region


End Class
