Imports System.ComponentModel
Imports tallaLia.Models
Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win.Spread
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' 검진결과 자료연계: examinees are searched (sprSuGum), their result-confirmed exams are put into the
''' day's linkage files (exam_file / exam_filelist / exam_filedetails, progress 30), the files are listed
''' by creation date (sprFile: 파일생성 / 완료 = every exam downloaded), written as JSON into a folder
''' (progress 40) and deleted again (progress back to 20).
''' </summary>
Partial Class ExamDataLinkage

    ''' <summary>
    ''' The file whose examinees sprFileInfo shows; the two 삭제 menus work on it.
    ''' </summary>
    Private _fileInfoFile As ExamFileModel

    ''' <summary>
    ''' The folder chosen at the last download; the dialog opens there.
    ''' </summary>
    Public Property DownloadFolder As String = ""

    Public Sub New()
        InitializeComponent()
        If LicenseManager.UsageMode <> LicenseUsageMode.Designtime Then
            AddComboItems()
            Clear()
        End If
    End Sub

    Private Sub AddComboItems()
        Dim saups As List(Of String) = DoctorRepository.FindSaupList()
        If saups.Count > 1 Then cmbSaup.AddItem("", "▒ 전체 ▒")
        saups.ForEach(Sub(saup) cmbSaup.AddItem(saup, $"{saup} 사업자"))
        cmbSaup.SelectedIndex = 0
        If saups.Count = 1 Then StackPanel1.Visible = False
        ' Values are the filters DataSugumSeachKind.Load takes: ei_gubun, the order-type prefix and the progress.
        cmbTarget.AddItem("", "▒ 전체 ▒") : cmbTarget.AddItem("건강보험", "건강보험") : cmbTarget.AddItem("의료급여", "의료급여")
        cmbGumJin.AddItem("", "▒ 전체 ▒") : cmbGumJin.AddItem("A0", "일반검진") : cmbGumJin.AddItem("A5", "생애검진")
        cmbGumJin.AddItem("ZZ", "생활습관") : cmbGumJin.AddItem("D", "암검진") : cmbGumJin.AddItem("C1", "구강검진")
        cmbResultYn.AddItem("", "▒ 전체 ▒") : cmbResultYn.AddItem(CStr(CInt(CancerPrStatus.RESULT)), "결과확정") : cmbResultYn.AddItem(CStr(CInt(CancerPrStatus.WRITING)), "미확정")
    End Sub

    Public Sub Clear()
        Dim loaded = _isLoaded
        ' Setting the editors below raises their change events; no search runs meanwhile.
        _isLoaded = False
        sprSuGum_Sheet1.RowCount = 0
        sprFile_Sheet1.RowCount = 0
        sprFile_Sheet2.RowCount = 0
        sprFileInfo_Sheet1.RowCount = 0
        _SearchList = New List(Of DataSugumSeachKind)
        _fileInfoFile = Nothing
        txtName.Text = ""
        chkAll.Checked = True
        cmbTarget.SelectedIndex = 0 : cmbGumJin.SelectedIndex = 0 : cmbResultYn.SelectedIndex = 0
        SuGumSymd.EditValue = New Date(Date.Now.Year, Date.Now.Month, 1) : SuGumEymd.EditValue = Date.Now
        FileSymd.EditValue = New Date(Date.Now.Year, Date.Now.Month, 1) : FileEymd.EditValue = Date.Now
        lbSugumCount.Text = "(수검자 0명)" : lbFileCount.Text = "(파일 0개)" : lbFileList.Text = "(수검자 0명)"
        _isLoaded = loaded
    End Sub

#Region "수검자 조회"
    Public Sub ListLoadExaminee()
        SearchExaminees(Format$(SuGumSymd.EditValue, "yyyyMMdd"), Format$(SuGumEymd.EditValue, "yyyyMMdd"), cmbTarget.GetValue(), cmbGumJin.GetValue(),
                        cmbResultYn.GetValue(), cmbSaup.GetValue(), txtName.Text.Trim, If(chkAll.Checked, CType(Nothing, Boolean?), chkCreate.Checked))
    End Sub

    ''' <summary>
    ''' Fills sprSuGum with the examinees DataSugumSeachKind.Load finds, narrowed by name or chart number and,
    ''' when created is given, to those with (True) or without (False) any exam at progress 30 or more.
    ''' </summary>
    Public Function SearchExaminees(symd As String, eymd As String, Optional target As String = "", Optional yuhyung As String = "", Optional state As String = "",
                                    Optional saup As String = "", Optional name As String = "", Optional created As Boolean? = Nothing) As List(Of DataSugumSeachKind)
        _SearchList = New DataSugumSeachKind().Load(symd, eymd, target, yuhyung, state, saup)
        Dim list = _SearchList.Where(Function(s) (created Is Nothing OrElse CBool(s.Status.IsStatusPr(CancerPrStatus.CREATE_FILE)) = created.Value) AndAlso
                                         (name = "" OrElse s.Injuk.Name.Contains(name) OrElse s.Injuk.Chart.Contains(name))).ToList
        Dim sv = sprSuGum_Sheet1
        sv.RowCount = 0
        For Each s In list
            sv.RowCount += 1
            Dim r = sv.RowCount - 1
            CellX(sv, r, "No").Value = r + 1
            CellX(sv, r, "C").Tag = s
            CellX(sv, r, "접수일자").Value = s.jupsu.Ymd
            CellX(sv, r, "차트번호").Value = s.Injuk.Chart
            CellX(sv, r, "수검자명").Value = s.Injuk.Name
            CellX(sv, r, "생년월일").Value = s.Injuk.Birth
            CellX(sv, r, "일반").Value = StatusText(s, "A")
            CellX(sv, r, "생활습관").Value = StatusText(s, "ZZ")
            CellX(sv, r, "구강").Value = StatusText(s, "C")
            CellX(sv, r, "암").Value = StatusText(s, "D")
        Next
        lbSugumCount.Text = $"(수검자 {sv.RowCount}명)"
        Return list
    End Function

    Private Function StatusText(s As DataSugumSeachKind, prefix As String) As String
        Return String.Join(", ", s.OrderList.Where(Function(o) o.Dc <> "1" AndAlso o.Yuhyung.StartsWith(prefix)).
                                   Select(Function(o) CStr(ConvertStatusName(o.Yuhyung, s.Status, o.SebuYuhyung))).Distinct)
    End Function
#End Region

#Region "연계자료 생성"
    ''' <summary>
    ''' Puts every result-confirmed (20) exam of the given examinees (default: the checked rows of sprSuGum)
    ''' that has a JSON creator (general, lifestyle, cancer) into today's file of its kind, found or made by
    ''' the FileInfoObject file name, with one exam_filelist row per examinee and file and one
    ''' exam_filedetails row per exam, and sets the exam's progress to 30. Returns the number of exams added.
    ''' </summary>
    Public Function CreateFiles(Optional eiAutos As List(Of Integer) = Nothing) As Integer
        _injukInfo = If(eiAutos, CheckedTags(Of DataSugumSeachKind)(sprSuGum_Sheet1).Select(Function(s) s.Injuk.Auto).ToList)
        Dim count = 0
        For Each info In _SearchList.Where(Function(s) _injukInfo.Contains(s.Injuk.Auto))
            Dim cf As New CombinedFileCreation
            cf.Add(info.Injuk, info.jupsu, info.FileJupsuOrder(info))
            ' One pass per exam type: its orders give the exams (and cancer sub-exams) to link.
            For Each g In cf.GumJinList.GroupBy(Function(x) x.Yuhyung).Select(Function(x) x.First)
                If Not {"11", "12", "30"}.Contains(ChangeGumJinYuhyung(g.Yuhyung)) OrElse (g.Yuhyung = "ZZ" AndAlso Not g.IsLifestyle) Then Continue For
                For Each o In info.OrderList.Where(Function(x) x.Yuhyung = g.Yuhyung AndAlso x.Dc <> "1" AndAlso info.Status.ConvertStatusValue(x.Yuhyung, CancerPrStatus.RESULT, x.SebuYuhyung))
                    Dim fio = FileInfoObject.Create(cf.Injuk, g, cf.IsZZ)
                    Dim fi = ExamFileRepository.FindByFileName(fio.FileFullName)
                    If fi Is Nothing Then
                        fi = New ExamFileModel With {.CreationYmd = Format(Date.Now, "yyyyMMdd"), .TargetGubun = fio.InjukGubun, .GumjinGubun = fio.GumJinGubun,
                            .GumJinYuhyung = fio.GumJinYuhyung, .Yuhyung = fio.Yuhyung, .FileName = fio.FileFullName, .CreateGubun = "일괄생성", .Inuser = MUsrR.ID}
                        ExamFileRepository.Save(fi)
                    End If
                    Dim fl = ExamFileListRepository.FindByEfAuto(fi.Auto).Find(Function(x) x.EiAuto = info.Injuk.Auto)
                    If fl Is Nothing Then
                        fl = New ExamFileListModel With {.FiAuto = fi.Auto, .EiAuto = info.Injuk.Auto, .EjAuto = o.EjAuto, .JupsuYmd = info.JupsuList.Find(Function(j) j.Auto = o.EjAuto).Ymd,
                            .Chart = info.Injuk.Chart, .Name = info.Injuk.Name, .BirthDate = info.Injuk.Birth, .LifeStyle = info.Injuk.LifeStyle, .Inuser = MUsrR.ID}
                        ExamFileListRepository.Save(fl)
                    End If
                    ExamFileDetailsRepository.Save(New ExamFileDetailsModel With {.FiAuto = fi.Auto, .FlAuto = fl.Auto, .EiAuto = fl.EiAuto, .EjAuto = o.EjAuto, .Yuhyung = o.Yuhyung, .Sebu = o.SebuYuhyung})
                    SaveStatusPr(info.Injuk.Auto, o.Yuhyung, CInt(CancerPrStatus.CREATE_FILE), o.SebuYuhyung)
                    count += 1
                Next
            Next
        Next
        Return count
    End Function
#End Region

#Region "파일 목록"
    Public Sub ListLoadFile()
        ListFiles(Format$(FileSymd.EditValue, "yyyyMMdd"), Format$(FileEymd.EditValue, "yyyyMMdd"))
    End Sub

    ''' <summary>
    ''' Lists the live files created in the period: on sheet 파일생성 while any of their exams is not yet
    ''' downloaded, on sheet 완료 once all are at 40.
    ''' </summary>
    Public Function ListFiles(symd As String, eymd As String) As List(Of ExamFileModel)
        Dim files = ExamFileRepository.FindByCreationYmd(symd, eymd)
        sprFile_Sheet1.RowCount = 0
        sprFile_Sheet2.RowCount = 0
        For Each fi In files
            Dim done = IsDownloaded(fi)
            Dim sv = If(done, sprFile_Sheet2, sprFile_Sheet1)
            sv.RowCount += 1
            Dim r = sv.RowCount - 1
            CellX(sv, r, "No").Value = r + 1
            CellX(sv, r, "C").Tag = fi
            CellX(sv, r, "생성일자").Value = fi.CreationYmd
            CellX(sv, r, "대상구분").Value = fi.TargetGubun
            CellX(sv, r, "검진구분").Value = ChangeGumjinGubunByGumJinYuhyung(fi.GumjinGubun, fi.GumJinYuhyung, fi.TargetGubun)
            CellX(sv, r, "파일명").Value = fi.FileName
            CellX(sv, r, "생성구분").Value = fi.CreateGubun
            CellX(sv, r, "생성여부").Value = If(done, "다운로드", "생성")
        Next
        lbFileCount.Text = $"(파일 {files.Count}개)"
        ShowFileInfo(If(_fileInfoFile Is Nothing, Nothing, files.Find(Function(f) f.Auto = _fileInfoFile.Auto)))
        Return files
    End Function

    Private Function IsDownloaded(fi As ExamFileModel) As Boolean
        Dim details = ExamFileDetailsRepository.FindByFiAuto(fi.Auto)
        Return details.Count > 0 AndAlso details.All(Function(d) ExamStatusRepository.FindByEiAuto(d.EiAuto).ConvertStatusValue(d.Yuhyung, CancerPrStatus.DOWN_LOAD, d.Sebu))
    End Function

    ''' <summary>
    ''' Shows the file's live examinees in sprFileInfo; Nothing empties it.
    ''' </summary>
    Public Function ShowFileInfo(fi As ExamFileModel) As List(Of ExamFileListModel)
        _fileInfoFile = fi
        Dim fls = If(fi Is Nothing, New List(Of ExamFileListModel), ExamFileListRepository.FindByEfAuto(fi.Auto))
        Dim sv = sprFileInfo_Sheet1
        sv.RowCount = 0
        For Each fl In fls
            sv.RowCount += 1
            Dim r = sv.RowCount - 1
            CellX(sv, r, "No").Value = r + 1
            CellX(sv, r, "C").Tag = fl
            CellX(sv, r, "접수일자").Value = fl.JupsuYmd
            CellX(sv, r, "차트번호").Value = fl.Chart
            CellX(sv, r, "수검자명").Value = fl.Name
            CellX(sv, r, "생년월일").Value = fl.BirthDate
        Next
        lbFileList.Text = $"(수검자 {sv.RowCount}명)"
        Return fls
    End Function
#End Region

#Region "다운로드 / 삭제"
    ''' <summary>
    ''' Writes each file (default: the checked rows of sprFile's active sheet) into folder under its file name,
    ''' as the JSON BuildFileJson makes, and sets its exams to progress 40. Returns the paths written.
    ''' </summary>
    Public Function DownloadFiles(folder As String, Optional files As List(Of ExamFileModel) = Nothing) As List(Of String)
        Dim paths As New List(Of String)
        For Each fi In If(files, CheckedTags(Of ExamFileModel)(sprFile.ActiveSheet))
            Dim path = IO.Path.Combine(folder, fi.FileName)
            IO.File.WriteAllText(path, BuildFileJson(fi))
            ExamFileDetailsRepository.FindByFiAuto(fi.Auto).ForEach(Sub(d) SaveStatusPr(d.EiAuto, d.Yuhyung, CInt(CancerPrStatus.DOWN_LOAD), d.Sebu))
            paths.Add(path)
        Next
        Return paths
    End Function

    ''' <summary>
    ''' The file's content: a JSON array of the records the creators build for each of its examinees
    ''' (general: claim and questionnaire; lifestyle; cancer: results and questionnaire), ordered by file type (ITEM0).
    ''' </summary>
    Public Shared Function BuildFileJson(fi As ExamFileModel) As String
        Dim jsons As New List(Of String)
        For Each fl In ExamFileListRepository.FindByEfAuto(fi.Auto)
            Dim info = CombinedInJukJupsuRepository.GetCombinedInjukJupsu(fl.EiAuto, fl.JupsuYmd)
            Select Case fi.GumJinYuhyung
                Case "11"
                    jsons.Add(New ClameModelCreator().SetJson(info, fl))
                    Dim question = ExamGenQuestionnaireRepository.FindByEiAuto(fl.EiAuto)
                    If question IsNot Nothing Then jsons.Add(question.SetJson(info, question))
                Case "12"
                    jsons.Add(New LifestyleModelCreator().SetJson(info, fl))
                Case "30"
                    jsons.Add(New CancersModelCreator().SetJson(info, fl))
                    If ExamCancerQuestionnaireRepository.FindByEiAuto(fl.EiAuto) IsNot Nothing Then jsons.Add(New CncerQuestionModelCreator().SetJson(info, fl))
            End Select
        Next
        Return SortJsonByValue($"[{String.Join(",", jsons)}]", "ITEM0")
    End Function

    ''' <summary>
    ''' Deletes the file with all its examinees.
    ''' </summary>
    Public Sub DeleteLinkageFile(fi As ExamFileModel)
        ExamFileListRepository.FindByEfAuto(fi.Auto).ForEach(AddressOf DeleteFileExaminee)
        ExamFileRepository.Delete(fi.Auto)
    End Sub

    ''' <summary>
    ''' Takes one examinee out of its file; the exams go back to result-confirmed (20), so they can be edited
    ''' and linked again.
    ''' </summary>
    Public Sub DeleteFileExaminee(fl As ExamFileListModel)
        ExamFileDetailsRepository.FindByFlAuto(fl.Auto).ForEach(Sub(d) SaveStatusPr(d.EiAuto, d.Yuhyung, CInt(CancerPrStatus.RESULT), d.Sebu))
        ExamFileDetailsRepository.DeletebyFlAuto(fl.Auto)
        ExamFileListRepository.Delete(fl.Auto)
    End Sub
#End Region

    Private Shared Function CheckedTags(Of T)(sv As SheetView) As List(Of T)
        Return Enumerable.Range(0, sv.RowCount).Where(Function(r) CBool(CellX(sv, r, "C").Value)).Select(Function(r) CType(CellX(sv, r, "C").Tag, T)).ToList
    End Function

    Private Sub Reload()
        ListLoadFile()
        ListLoadExaminee()
    End Sub

#Region "Events"
    Private Sub ExamDataLinkage_Load(sender As Object, e As EventArgs) Handles Me.Load
        _isLoaded = True
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoadExaminee()
    End Sub

    Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then ListLoadExaminee()
    End Sub

    Private Sub Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbGumJin.KeyPress, cmbResultYn.KeyPress, cmbTarget.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then ListLoadExaminee()
    End Sub

    Private Sub Search_EditValueChanged(sender As Object, e As EventArgs) Handles SuGumSymd.EditValueChanged, SuGumEymd.EditValueChanged,
        cmbGumJin.EditValueChanged, cmbResultYn.EditValueChanged, cmbTarget.EditValueChanged
        If _isLoaded Then ListLoadExaminee()
    End Sub

    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged, chkCreate.CheckedChanged, chkNoCreate.CheckedChanged
        ' 생성완료 also shows sprFile's sheet 완료 (the downloaded files, its tabs being hidden); the others 파일생성.
        sprFile.ActiveSheetIndex = If(chkCreate.Checked, 1, 0)
        ' The three share a radio group, so only the one being checked reloads.
        If _isLoaded AndAlso CType(sender, DevExpress.XtraEditors.CheckEdit).Checked Then ListLoadExaminee()
    End Sub

    Private Sub FileYmd_EditValueChanged(sender As Object, e As EventArgs) Handles FileSymd.EditValueChanged, FileEymd.EditValueChanged
        If _isLoaded Then ListLoadFile()
    End Sub

    Private Sub btnFileYmd_Click(sender As Object, e As EventArgs) Handles btnFileYmd.Click
        ListLoadFile()
    End Sub

    Private Sub btnFileCreate_Click(sender As Object, e As EventArgs) Handles btnFileCreate.Click
        Try
            Dim count = CreateFiles()
            Msg(If(count = 0, "연계자료를 생성할 결과확정 수검자를 선택해주세요..!", $"연계자료 {count}건을 생성하였습니다."), MessageBoxButtons.OK, 1, "")
            Reload()
        Catch ex As Exception
            Msg($"{ex}", MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    Private Sub btnFileDownLoad_Click(sender As Object, e As EventArgs) Handles btnFileDownLoad.Click
        DownloadTo(CheckedTags(Of ExamFileModel)(sprFile.ActiveSheet))
    End Sub

    Private Sub DownloadTo(files As List(Of ExamFileModel))
        Try
            If files.Count = 0 Then
                Msg("다운로드할 파일을 선택해주세요..!", MessageBoxButtons.OK, 1, "")
                Return
            End If
            Using dlg As New FolderBrowserDialog With {.SelectedPath = DownloadFolder}
                If dlg.ShowDialog() <> DialogResult.OK Then Return
                DownloadFolder = dlg.SelectedPath
            End Using
            Msg($"파일 {DownloadFiles(DownloadFolder, files).Count}개를 다운로드하였습니다.", MessageBoxButtons.OK, 1, "")
            Reload()
        Catch ex As Exception
            Msg($"{ex}", MessageBoxButtons.OK, 1, "")
        End Try
    End Sub

    ''' <summary>
    ''' A left click on the check column toggles the row, or every row from its header; other header clicks
    ''' sort or search.
    ''' </summary>
    Private Sub ToggleCheck(spr As FpSpread, e As CellClickEventArgs)
        Dim sv = spr.ActiveSheet
        If e.Button <> MouseButtons.Left OrElse CStr(sv.Columns.Get(e.Column).Tag) <> "C" Then
            SpreadClick(spr, e)
        ElseIf e.ColumnHeader Then
            Dim value = Not CBool(sv.ColumnHeader.Cells(0, e.Column).Value)
            sv.ColumnHeader.Cells(0, e.Column).Value = value
            For r = 0 To sv.RowCount - 1
                CellX(sv, r, "C").Value = value
            Next
        Else
            CellX(sv, e.Row, "C").Value = Not CBool(CellX(sv, e.Row, "C").Value)
        End If
    End Sub

    Private Sub sprSuGum_CellClick(sender As Object, e As CellClickEventArgs) Handles sprSuGum.CellClick
        ToggleCheck(sprSuGum, e)
    End Sub

    Private Sub sprFileInfo_CellClick(sender As Object, e As CellClickEventArgs) Handles sprFileInfo.CellClick
        ToggleCheck(sprFileInfo, e)
        If Not e.ColumnHeader AndAlso e.Button = MouseButtons.Right Then ctmsFileList.Show(MousePosition)
    End Sub

    Private Sub sprFile_CellClick(sender As Object, e As CellClickEventArgs) Handles sprFile.CellClick
        ToggleCheck(sprFile, e)
        If e.ColumnHeader Then Return
        Dim fi = CType(CellX(sprFile.ActiveSheet, e.Row, "C").Tag, ExamFileModel)
        ShowFileInfo(fi)
        If e.Button = MouseButtons.Right Then ctmsFile.Show(MousePosition)
        If e.Button = MouseButtons.Left AndAlso CStr(sprFile.ActiveSheet.Columns.Get(e.Column).Tag) = "다운로드" Then DownloadTo(New List(Of ExamFileModel) From {fi})
    End Sub

    Private Sub sprFile_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprFile.CellDoubleClick
        If Not e.ColumnHeader Then ShowFileInfo(CType(CellX(sprFile.ActiveSheet, e.Row, "C").Tag, ExamFileModel))
    End Sub

    Private Sub sprFile_ActiveSheetChanged(sender As Object, e As EventArgs) Handles sprFile.ActiveSheetChanged
        Dim sv = sprFile.ActiveSheet
        ShowFileInfo(If(sv.ActiveRowIndex >= 0 AndAlso sv.ActiveRowIndex < sv.RowCount, CType(CellX(sv, sv.ActiveRowIndex, "C").Tag, ExamFileModel), Nothing))
    End Sub

    Private Sub DeleteFile_Click(sender As Object, e As EventArgs) Handles DeleteFile.Click
        If _fileInfoFile Is Nothing Then Return
        If Msg($"[{_fileInfoFile.FileName}] 파일을 삭제하시겠습니까 ?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Return
        DeleteLinkageFile(_fileInfoFile)
        Reload()
    End Sub

    Private Sub DeleteSelectFileList_Click(sender As Object, e As EventArgs) Handles DeleteSelectFileList.Click
        Dim fls = CheckedTags(Of ExamFileListModel)(sprFileInfo_Sheet1)
        If fls.Count = 0 Then
            Msg("삭제할 수검자를 선택해주세요..!", MessageBoxButtons.OK, 1, "")
            Return
        End If
        If Msg($"선택한 수검자 {fls.Count}명을 파일에서 삭제하시겠습니까 ?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Return
        fls.ForEach(AddressOf DeleteFileExaminee)
        ' A file left without examinees goes too.
        If ExamFileListRepository.FindByEfAuto(_fileInfoFile.Auto).Count = 0 Then ExamFileRepository.Delete(_fileInfoFile.Auto)
        Reload()
    End Sub
#End Region

End Class
