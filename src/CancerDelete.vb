' Lets the user choose which cancer exam records to remove for one exam entry, keyed by
' _info.Injuk.Auto, and then removes them. LoadCancer should run first: it disables every checkbox
' and re-enables only those whose status fields show data, so AllCheckedCancer, which ticks only
' enabled boxes, selects just the exams that exist. Delete asks for confirmation, then handles
' each ticked box on its own by deleting the detail rows and resetting the matching status, fee
' and prior fields.
Imports tallaLia.Models
Imports cspModCommon

Public Class CancerDelete
    ''' <summary>
    ''' LoadCancer and Delete both read _info.Injuk.Auto, so callers need this constructor rather
    ''' than the parameterless one.
    ''' </summary>
    Sub New(info As CombinedSearchKind, gumjin As ExamGumJinModel)

        _info = info
        _gumJin = gumjin

        InitializeComponent()
    End Sub

    Sub New()

        InitializeComponent()
    End Sub

    Private _info As CombinedSearchKind
    Private _gumJin As New ExamGumJinModel
    Public _isDelete As Boolean = False

    Private Sub AllCheckBoxEnabled(isEnabled As Boolean)
        chk암문진표.Enabled = isEnabled
        chk위암.Enabled = isEnabled
        chk간암상반기.Enabled = isEnabled
        chk간암하반기.Enabled = isEnabled
        chk대장암.Enabled = isEnabled
        chk유방암.Enabled = isEnabled
        chk자궁경부암.Enabled = isEnabled
        chk폐암.Enabled = isEnabled
    End Sub

    Public Sub LoadCancer()
        ' Everything starts disabled, so a box stays off unless its status check below finds data.
        AllCheckBoxEnabled(False)

        Dim status = ExamStatusRepository.FindByEiAuto(_info.Injuk.Auto)

        If status.CancerQn = True Then
            chk암문진표.Enabled = True
        End If

        ' Either field parsing to a nonzero value is enough. For example, WiJoyeong "0" with
        ' WiNaesigyeong "2" still enables 위암.
        If ParseInteger(status.WiJoyeong) <> 0 OrElse ParseInteger(status.WiNaesigyeong) <> 0 Then
            chk위암.Enabled = True
        End If

        If ParseInteger(status.GanUp) <> 0 Then
            chk간암상반기.Enabled = True
        End If

        If ParseInteger(status.GanDown) <> 0 Then
            chk간암하반기.Enabled = True
        End If

        If ParseInteger(status.DaegangBunbyeon) <> 0 OrElse ParseInteger(status.DaegangNaesigyeong) <> 0 Then
            chk대장암.Enabled = True
        End If

        If ParseInteger(status.Yubang) <> 0 Then
            chk유방암.Enabled = True
        End If

        If ParseInteger(status.Womb) <> 0 Then
            chk자궁경부암.Enabled = True
        End If

        If ParseInteger(status.PyeCT) <> 0 Then
            chk폐암.Enabled = True
        End If
    End Sub

    Public Function Delete()

        ' Only a Yes answer runs the deletions. Any other answer skips every block, and the same
        ' result is returned.
        Dim res = modCommon.Msg("선택 한 항목을 정말로 삭제 하시겠습니까..?", MessageBoxButtons.YesNo, 2, "") = DialogResult.Yes
        If res Then

            '암문진표
            If chk암문진표.Checked Then
                ' The status flag is cleared after the rows are deleted, so a later LoadCancer
                ' leaves 암문진표 disabled.
                ExamCancerQuestionnaireRepository.DeleteByEiauto(_info.Injuk.Auto)
                ExamStatusRepository.UpdateCancerQn(_info.Injuk.Auto, False)
            End If

            '위암
            If chk위암.Checked Then
                ExamWiRepository.DeleteByEiauto(_info.Injuk.Auto)
                ' Both status fields are set to "0", which makes the 위암 test in LoadCancer fail on
                ' the next load.
                ExamStatusRepository.SaveWiJoyeong(_info.Injuk.Auto, "0")
                ExamStatusRepository.SaveWiNaesigyeong(_info.Injuk.Auto, "0")
                ExamCancerInfoRepository.SaveWiFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveWiPrior(_info.Injuk.Auto, "0")
            End If

            '간암상반기
            If chk간암상반기.Checked Then
                ExamGanRepository.DeleteGanUpByEiauto(_info.Injuk.Auto)
                ' Here the status is reset through SaveStatusPr with its own code, not a dedicated
                ' ExamStatusRepository setter as for 위암 and 대장암.
                SaveStatusPr(_info.Injuk.Auto, "D4", "0", "")
                ExamCancerInfoRepository.SaveGanUpFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveGanUpPrior(_info.Injuk.Auto, "0")
            End If


            '간암하반기
            If chk간암하반기.Checked Then
                ExamGanRepository.DeleteGanDownByEiauto(_info.Injuk.Auto)
                SaveStatusPr(_info.Injuk.Auto, "D6", "0", "")
                ExamCancerInfoRepository.SaveGanDownFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveGanDownPrior(_info.Injuk.Auto, "0")
            End If

            '대장암
            If chk대장암.Checked Then
                ExamDaejangRepository.DeleteByEiauto(_info.Injuk.Auto)
                ExamStatusRepository.SaveDaegangBunbyeon(_info.Injuk.Auto, "0")
                ExamStatusRepository.SaveDaegangNaesigyeong(_info.Injuk.Auto, "0")
                ' 대장암 is the only block that also resets DaejangCheonggu.
                ExamCancerInfoRepository.SaveDaejangCheonggu(_info.Injuk.Auto, "0")
                ExamCancerInfoRepository.SaveDaejangFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveDaejangPrior(_info.Injuk.Auto, "0")
            End If

            '유방암
            If chk유방암.Checked Then
                ExamYubangRepository.DeleteByEiauto(_info.Injuk.Auto)
                SaveStatusPr(_info.Injuk.Auto, "D3", "0", "")

                ExamCancerInfoRepository.SaveYubangFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveYubangPrior(_info.Injuk.Auto, "0")
            End If

            '자궁경부암
            If chk자궁경부암.Checked Then
                ExamWombRepository.DeleteByEiauto(_info.Injuk.Auto)
                SaveStatusPr(_info.Injuk.Auto, "D5", "0", "")
                ExamCancerInfoRepository.SaveWombFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SaveWombPrior(_info.Injuk.Auto, "0")
            End If

            '폐암
            If chk폐암.Checked Then
                ExamPyeRepository.DeleteByEiauto(_info.Injuk.Auto)
                SaveStatusPr(_info.Injuk.Auto, "D7", "0", "")
                ExamCancerInfoRepository.SavePyeFee(_info.Injuk.Auto, "")
                ExamCancerInfoRepository.SavePyePrior(_info.Injuk.Auto, "0")
            End If

        End If

        ' The function has no declared type, so the Boolean comes back as Object. True means the
        ' user confirmed, even when no box was ticked.
        Return res

    End Function

    Public Sub AllCheckedCancer()
        ' Each box goes through IsChecked, so disabled exams stay as they are.
        IsChecked(chk암문진표)
        IsChecked(chk위암)
        IsChecked(chk간암상반기)
        IsChecked(chk간암하반기)
        IsChecked(chk대장암)
        IsChecked(chk유방암)
        IsChecked(chk자궁경부암)
        IsChecked(chk폐암)
    End Sub

    Private Sub IsChecked(checkBox As DevExpress.XtraEditors.CheckEdit)
        ' Disabled boxes are left untouched and keep whatever Checked state they already had.
        If checkBox.Enabled = True Then
            checkBox.Checked = True
        End If
    End Sub

End Class
