' Opens the health-checkup main window. ShowMain checks the checkup setting and the user's
' permission, then brings forward a main form that is already open. Only when no such form exists
' does it prepare storage: it initialises Dapper, creates the "exam" and "examlog" databases and
' their tables from the two name lists, and seeds one health-claim row. Only then does it build
' and show a maximised frmMain. The storage steps must finish before the form is constructed.
Option Explicit On
Option Strict On

Imports System.Data
Imports cspModCommon
Imports cspModCommon.LegacyFunctions
Imports cspVarSetup.clsVarSetup

Public Class clsStartMain
    ''' <summary>
    ''' Each name becomes a CreateTableRecord in the "exam" database when CreateTables runs. Adding
    ''' a name here is how a new table gets created at startup.
    ''' </summary>
    Private ReadOnly examTable As New List(Of String) From {"exam_injuk",
                                                            "exam_gumjin",
                                                            "exam_sugum",
                                                            "exam_jupsu",
                                                            "exam_gumjinorder",
                                                            "exam_genquestionnaire",
                                                            "exam_general",
                                                            "exam_depression",
                                                            "exam_coglmp",
                                                            "exam_lifestyleinfo",
                                                            "exam_smoking",
                                                            "exam_alcohol",
                                                            "exam_exercise",
                                                            "exam_nutrition",
                                                            "exam_overweight",
                                                            "exam_rxlifestyle",
                                                            "exam_cr",
                                                            "exam_file",
                                                            "exam_filelist",
                                                            "exam_status",
                                                            "exam_mapping",
                                                            "exam_form",
                                                            "exam_filedetails",
                                                            "exam_cancerquestionnaire",
                                                            "exam_wi",
                                                            "exam_gan",
                                                            "exam_daejang",
                                                            "exam_yubang",
                                                            "exam_womb",
                                                            "exam_pye",
                                                            "exam_cost",
                                                            "exam_healthclaim",
                                                            "exam_cancerinfo",
                                                            "exam_yk"}

    ''' <summary>
    ''' This list is kept by hand and is separate from examTable. Adding a main table does not add
    ''' its log counterpart, which must be listed here as well.
    ''' </summary>
    Private ReadOnly examLogTables As New List(Of String) From {"exam_injuklog",
                                                                "exam_gumjinlog",
                                                                "exam_sugumlog",
                                                                "exam_jupsulog",
                                                                "exam_gumjinorderlog",
                                                                "exam_genquestionnairelog",
                                                                "exam_generallog",
                                                                "exam_depressionlog",
                                                                "exam_coglmplog",
                                                                "exam_lifestyleinfolog",
                                                                "exam_smokinglog",
                                                                "exam_alcohollog",
                                                                "exam_exerciselog",
                                                                "exam_nutritionlog",
                                                                "exam_overweightlog",
                                                                "exam_rxlifestylelog",
                                                                "exam_crlog",
                                                                "exam_filelog",
                                                                "exam_filelistlog",
                                                                "exam_statuslog",
                                                                "exam_mappinglog",
                                                                "exam_formlog",
                                                                "exam_cancerquestionnairelog",
                                                                "exam_wilog",
                                                                "exam_ganlog",
                                                                "exam_daejanglog",
                                                                "exam_yubanglog",
                                                                "exam_womblog",
                                                                "exam_pyelog",
                                                                "exam_costlog",
                                                                "exam_healthclaimlog",
                                                                "exam_cancerinfolog",
                                                                "exam_yklog"}
    ''' <summary>
    ''' Finds an open form by two things: its type's namespace "tallaLia" and the caption "건강검진". If
    ''' either one changes, no match is found and ShowMain opens a second main window. It returns
    ''' True when an existing window was reused.
    ''' </summary>
    Private Function ActivateMain() As Boolean
        Dim existingMain = System.Windows.Forms.Application.OpenForms().Cast(Of System.Windows.Forms.Form).
            FirstOrDefault(Function(form) form.GetType().Namespace = "tallaLia" AndAlso
                                          form.Text = "건강검진")

        If existingMain IsNot Nothing Then
            ' The window is restored first, because Activate alone would leave a minimised window
            ' minimised.
            If existingMain.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
                existingMain.WindowState = System.Windows.Forms.FormWindowState.Normal
            End If
            existingMain.Activate()
            Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' Dapper is initialised before any table work, since the later steps run database commands.
    ''' The claim seed runs last because it needs the exam tables to exist.
    ''' </summary>
    Friend Sub InitializeMain()
        tallaLia.Main.InitializeDapper()
        CreateTables()
        CreateLogTables()
        CheckInsertHealthClaim2024()

    End Sub
    ''' <summary>
    ''' The user record is stored in two places: the shared tallaLia.Main.MUsrR and the form's own
    ''' _mUsrR. Code reading either one sees the same user. The controller is constructed with the
    ''' form before it is returned unshown.
    ''' </summary>
    Public Function InitializeMainForm(usrR As userRecord) As frmMain
        Dim form = New frmMain()
        Dim gCon = New CancerController(form)
        tallaLia.Main.MUsrR = usrR
        form._mUsrR = usrR
        form.WindowState = FormWindowState.Maximized
        Return form
    End Function
    ''' <summary>
    ''' The checks run in order: the setting flag, then authReadFromID, then reuse of an open
    ''' window. Database initialisation runs only when a new form has to be created, so it repeats
    ''' each time the window is reopened after being closed.
    ''' </summary>
    Public Sub ShowMain(mUsrR As userRecord)

        If BaseListR.검진실.검진사용 = False Then
            Msg("검진실 사용 설정이 되어있지 않습니다. 관리자에게 문의하세요.", MessageBoxButtons.OK, 1, "")
            Return
        End If

        If authReadFromID(mUsrR, "건강검진", True) <> True Then Return
        If ActivateMain() = True Then
            Return
        End If
        InitializeMain()
        InitializeMainForm(mUsrR).Show()
    End Sub
    Private Sub CreateDataBase(dataBaseName As String)
        ' IF NOT EXISTS lets this run on every start without error. The name is placed directly
        ' into the SQL text. It runs on the host's database, which exists before this one does.
        tallaLia.DatabaseModule.Execute(modCommon.WSREC.DBDir, $"CREATE DATABASE IF NOT EXISTS {dataBaseName}")
    End Sub

    Public Sub CreateTables()
        ' The database is created before its tables, which are built inside it.
        CreateDataBase("exam")

        Dim tablelist As New List(Of CreateTableRecord)
        For Each table In examTable
            tablelist.Add(New CreateTableRecord("exam", table, ""))
        Next

        ' Every listed table is passed in one call on the shared myCon connection.
        TableCreate(myCon, tablelist)

    End Sub
    Public Sub CreateLogTables()
        CreateDataBase("examlog")
        Dim tablelist As New List(Of CreateTableRecord)
        For Each table In examLogTables
            tablelist.Add(New CreateTableRecord("examlog", table, ""))
        Next

        TableCreate(myCon, tablelist)
    End Sub
    ''' <summary>
    ''' This runs when either the eligibility-check flag or the checkup flag is set. ShowMain, by
    ''' contrast, requires the checkup flag alone.
    ''' </summary>
    Public Sub CreateAllTables()
        If BaseListR.검진실.자격확인사용 = True OrElse
           BaseListR.검진실.검진사용 = True Then
            CreateTables()
            CreateLogTables()
        End If
    End Sub
    ''' <summary>
    ''' The existence check makes repeated startups harmless: the row for this fixed key is inserted
    ''' only once and skipped afterwards.
    ''' </summary>
    Public Sub CheckInsertHealthClaim2024()
        If Not ExamHealthClaimRepository.Exist("20240101") Then
            ExamHealthClaimRepository.InsertQuery("20240101")
        End If
    End Sub
End Class
