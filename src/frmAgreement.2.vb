' Fills a consent sheet from a patient chart record and saves a new consent record. The sheet is
' the active sheet of spr18, and its cells are addressed by name. CallSetting fills it with
' defaults for a new consent, and ListLoad fills it from a stored ExamFormModel; either one sets
' _wjJumin, which Save needs. The checkbox and text handlers copy control values into sheet cells,
' so assignments made by the loaders also reach the sheet. Save stores every consent flag as True,
' a window from today to two years ahead, and the signature images as bytes.
Imports cspModCommon
Imports cspModCommon.modCommon
Imports tallaLia.Models
Imports ConvenientLib.Common.Extensions
Partial Public Class frmAgreement
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Every Sv.Cells("...") lookup depends on the sheet defining a cell with that exact name.
    ''' </summary>
    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return spr18.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property SYmd As String
        Get
            Return Format(Date.Now, "yyyyMMdd")
        End Get
    End Property

    Private ReadOnly Property EYmd As String
        Get
            ' Gives the same month and day two years on, as yyyyMMdd; AddYears turns 29 February
            ' into 28 February.
            Return Format(Date.Now.AddYears(2), "yyyyMMdd")
        End Get
    End Property

    Dim _isLoaded As Boolean = False
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()


    End Sub

    Public Sub CallSetting(chart As String, saup As String)
        ' Runs first so the date cells and the relationship start with today's defaults before the
        ' chart data is applied.
        Call FristSetting()
        ' The query returns Decryptsql's result for wj_jumin as jumin, and the stored wj_jumin
        ' column as etc1, so model.jumin and model.etc1 hold different forms of the same field.
        Dim model As WjModel = WjData.GetModel(chart, $"{Decryptsql("wj_jumin", "wj_jumin")}, wj_csuname wj_csuname, wj_jumin wj_etc1")

        Me.chkGen.Checked = True
        Me.chkcancer.Checked = True
        Me.chkInfant.Checked = True
        Me.txtName.Text = model.csuname
        _jumin = model.jumin
        _wjJumin = model.etc1  '#제출용 주민번호 DB에서 옴
        ' Only the first seven characters go into the mask, which prints six digits, a hyphen, the
        ' seventh digit and then asterisks.
        Sv.Cells("주민번호").Value = sFormat(Strings.Left(model.jumin, 7), "000000-0******")

        Dim yokiho As String = GetYkiho(saup)  '#사업자번호를 요양기관기호로 가져오기
        Sv.Cells("검진기관명").Value = yokiho

    End Sub

    Public Sub FristSetting()
        ' Today's date is split into integer parts because the sheet has separate year, month and
        ' day cells.
        Dim Year As Integer = Date.Today.Year
        Dim Month As Integer = Date.Today.Month
        Dim Day As Integer = Date.Today.Day


        Sv.Cells("년").Value = Year
        Sv.Cells("월").Value = Month
        Sv.Cells("일").Value = Day


        Me.txtRelationship.Text = "본인"
    End Sub

    ''' <summary>
    ''' Returns False with the controls untouched when no consent is stored for etc1; _wjJumin is
    ''' still set, so Save works either way.
    ''' </summary>
    Public Function ListLoad(chart As String) As Boolean

        Dim model As WjModel = WjData.GetModel(chart, $"{Decryptsql("wj_jumin", "wj_jumin")}, wj_csuname wj_csuname, wj_jumin wj_etc1")
        '#동의여부부터 한 다음에
        Dim AgreementModel As ExamFormModel = ExamFormRepository.FindByJumin(model.etc1)

        _wjJumin = model.etc1

        If AgreementModel Is Nothing Then
            Return False

        Else
            chkGen.Checked = AgreementModel.General
            chkcancer.Checked = AgreementModel.Cancer
            chkInfant.Checked = AgreementModel.Infant

            chk1.Checked = AgreementModel.Num1
            chk3.Checked = AgreementModel.Num2
            chk5.Checked = AgreementModel.Num3

            ' The overall consent cell is True only when all three numbered consents are True.
            Dim allCheckYN As Boolean = AgreementModel.Num1 AndAlso AgreementModel.Num2 AndAlso AgreementModel.Num3
            Sv.Cells("전체동의").Value = allCheckYN

            ' Symd is read as yyyyMMdd; a shorter value makes Left, Mid and Right return fewer
            ' characters rather than throw.
            Dim Year As String = Strings.Left(AgreementModel.Symd, 4)
            Dim Month As String = Mid(AgreementModel.Symd, 5, 2)
            Dim Day As String = Strings.Right(AgreementModel.Symd, 2)

            Sv.Cells("년").Value = Year
            Sv.Cells("월").Value = Month
            Sv.Cells("일").Value = Day
            txtName.Text = model.csuname


            ' The null-conditional leaves the picture empty when no signature bytes are stored.
            PicName.Image = AgreementModel.NameSign?.ToBitmap()

            txtDName.Text = AgreementModel.Infantname
            PicDName.Image = AgreementModel.ProxySign?.ToBitmap()

            Sv.Cells("주민번호").Value = sFormat(Strings.Left(model.jumin, 7), "000000-0******")

            AgreementModel.Jumin = model.etc1
            txtRelationship.Text = AgreementModel.Relationship

            Sv.Cells("검진기관명").Value = AgreementModel.Yoyangkiho
            Return True
        End If

    End Function

    Private Sub Save()
        Dim AgreementModel As New ExamFormModel

        AgreementModel.General = True
        AgreementModel.Cancer = True
        AgreementModel.Infant = True
        AgreementModel.Num1 = True
        AgreementModel.Num2 = True
        AgreementModel.Num3 = True

        AgreementModel.Symd = SYmd
        AgreementModel.Eymd = EYmd
        AgreementModel.Name = Me.txtName.Text
        AgreementModel.Infantname = Me.txtDName.Text

        ' Without a patient signature Save returns early, so the form stays open and nothing is
        ' written.
        If PicName.Image Is Nothing Then
            Msg("수검자 사인이 없습니다..!!")
            Return
        Else
            AgreementModel.NameSign = PicName.Image?.ToBytes()
            ' The proxy signature is optional; an empty picture is stored as Nothing.
            AgreementModel.ProxySign = PicDName.Image?.ToBytes()
            AgreementModel.Jumin = _wjJumin
            AgreementModel.Relationship = txtRelationship.Text

        End If


        ' The institution code comes from BaseListR, not from the sheet cell set by the loaders.
        AgreementModel.Yoyangkiho = BaseListR.검진실.검진기관기호


        ExamFormRepository.Save(AgreementModel)
        Me.Close()
    End Sub

    Private Sub frmAgreement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoaded = True
    End Sub

    Private Sub spr18_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles spr18.CellClick


    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click

        ' Sign runs first so that the signature reaches PicName before Save checks for it.
        Sign(PicName, "수검자성명사인")
        Save()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The yes boxes take the new value and the no boxes take its opposite, which keeps each yes/no
    ''' pair exclusive; the matching sheet cells are set the same way.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        Dim boolYN As Boolean = chkAll.Checked

        Me.chk1.Checked = boolYN
        Me.chk3.Checked = boolYN
        Me.chk5.Checked = boolYN
        Me.chk2.Checked = Not boolYN
        Me.chk4.Checked = Not boolYN
        Me.chk6.Checked = Not boolYN

        Sv.Cells("동의1번Y").Value = boolYN
        Sv.Cells("동의2번Y").Value = boolYN
        Sv.Cells("동의3번Y").Value = boolYN

        Sv.Cells("동의1번N").Value = Not boolYN
        Sv.Cells("동의2번N").Value = Not boolYN
        Sv.Cells("동의3번N").Value = Not boolYN

        Sv.Cells("전체동의").Value = boolYN
    End Sub

    ''' <summary>
    ''' This fires on every change of the value, including assignments made in CallSetting and
    ''' ListLoad, so the sheet follows the loaders.
    ''' </summary>
    Private Sub chkGen_CheckedChanged(sender As Object, e As EventArgs) Handles chkGen.CheckedChanged
        Dim boolYN As Boolean = chkGen.Checked

        Sv.Cells("일반검진").Value = boolYN
    End Sub

    Private Sub chkcancer_CheckedChanged(sender As Object, e As EventArgs) Handles chkcancer.CheckedChanged
        Dim boolYN As Boolean = chkcancer.Checked

        Sv.Cells("암검진").Value = boolYN
    End Sub

    Private Sub chkInfant_CheckedChanged(sender As Object, e As EventArgs) Handles chkInfant.CheckedChanged
        Dim boolYN As Boolean = chkInfant.Checked

        Sv.Cells("영유아").Value = boolYN
    End Sub

    ''' <summary>
    ''' Keeps the legal representative's name cell in step with the text box, including values set
    ''' by ListLoad.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles txtDName.EditValueChanged
        Sv.Cells("법정대리인성명").Value = txtDName.Text
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles txtName.EditValueChanged
        Sv.Cells("수검자성명").Value = txtName.Text

    End Sub

End Class
