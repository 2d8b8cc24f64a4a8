' A user control that shows and edits the lifestyle checkup record of one exam entry.
' LoadLifestyleInfo clears the fields and then fills dates, place, notice method and doctor labels
' from the record found by the entry's Auto key. Its ExamInjukModel overload also shows the "ZZ"
' cost total. Save builds a model from the current field values, may validate it, stores it, and
' then writes a freshly computed "ZZ" cost. Doctor data enters only through a loaded record or the
' doctor search dialog.
Imports tallaLia.Models

Public Class ToolLifestyleInfo
    Private _doctor As DoctorModel
    ''' <summary>
    ''' Holds the doctor's jumin, which has no visible control. Loading and the doctor search set
    ''' it, Clear resets it to "", and CreateModel reads it when saving.
    ''' </summary>
    Private _doctorJumin As String = Nothing

    Public Sub New()

        ' InitializeComponent() 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call LifeStyleSetting()

    End Sub
    ''' <summary>
    ''' Empties the doctor labels at construction so they show nothing before any record is loaded.
    ''' </summary>
    Private Sub LifeStyleSetting()
        lbDoctorName.Text = ""
        lbDoctorLicense.Text = ""
    End Sub

    Public Sub LoadLifestyleInfo(info As CombinedSearchKind)
        Clear()
        ' Clear runs first so an entry without a stored record shows empty fields rather than the
        ' previous entry's values.
        Dim lifestyle = ExamLifestyleInfoRepository.FindByEiAuto(info.Injuk.Auto)

        If Not lifestyle Is Nothing
            검진정보검진일자.YmdValue     = lifestyle.Gumjinymd
            검진정보판정일자.YmdValue     = lifestyle.Gumjinymd
            검진정보검진장소.CmbValue     = lifestyle.Placegubun
            생활습관결과통보방법.CmbValue   = lifestyle.Resultmethod
            생활습관결과통보일.YmdValue     = lifestyle.Resultmethodymd
            lbDoctorName.Text = lifestyle.Doctorname
            lbDoctorLicense.Text = lifestyle.Doctormeonheo
            _doctorJumin = lifestyle.Doctorjumin
        End If
    End Sub

    Public Sub LoadLifestyleInfo(inJuk As ExamInjukModel)
        Clear()
        Dim lifestyle = ExamLifestyleInfoRepository.FindByEiAuto(inJuk.Auto)

        If Not lifestyle Is Nothing
            ' The cost row is looked up with type "ZZ", the same code SaveCost writes, and its
            ' Total is shown in Tool총액 below.
            Dim ExamCost= ExamCostRepository.FindOne(inJuk.Auto, "ZZ", "")

            검진정보검진일자.YmdValue     = lifestyle.Gumjinymd
            검진정보판정일자.YmdValue     = lifestyle.Gumjinymd
            검진정보검진장소.CmbValue     = lifestyle.Placegubun
            생활습관결과통보방법.CmbValue   = lifestyle.Resultmethod
            생활습관결과통보일.YmdValue     = lifestyle.Resultmethodymd
            lbDoctorName.Text = lifestyle.Doctorname
            lbDoctorLicense.Text = lifestyle.Doctormeonheo
            _doctorJumin = lifestyle.Doctorjumin
            Tool총액.Value = ExamCost.Total.ToString
        End If
    End Sub

    ''' <summary>
    ''' When result is True, validation runs before anything is stored, so a failure throws
    ''' ReturnCtrlException and neither the record nor the cost is saved. On success it returns
    ''' True.
    ''' </summary>
    Public Function Save(inJuk As ExamInjukModel, Optional result as Boolean = False) As Boolean
        Dim lifestyle = CreateModel(inJuk)
        If result Then ValidateLifeStyle( lifestyle)
        ExamLifestyleInfoRepository.Save(lifestyle)
        SaveCost(inJuk.Auto)
        Return True
    End Function

    Private Sub SaveCost(eiAuto as Integer)
        Dim examCost = New ExamCostModel()
        Dim cost = CostModule.LifeStyleClaim(eiAuto)
        examCost.Eiauto = eiAuto
        examCost.Yuhyung = "ZZ"
        examCost.Total = cost
        ExamCostRepository.Save(examCost)
        ' The computed claim is also written to Tool총액, so the shown total matches the stored one
        ' without reloading.
        Tool총액.Value = cost
    End Sub

    Public Function CreateModel(inJuk As ExamInjukModel) As ExamLifestyleInfoModel
        Return New ExamLifestyleInfoModel() With {
            .Eiauto              = inJuk.Auto,
            .Inuser              = MUsrR.ID,
            .Upuser              = MUsrR.ID,
            .Gumjinymd           = 검진정보검진일자.YmdValue,
            .Panjeongymd         = 검진정보검진일자.YmdValue,
            .Placegubun          = 검진정보검진장소.CmbValue,
            .Resultmethod        = 생활습관결과통보방법.CmbValue,
            .Resultmethodymd     = 생활습관결과통보일.YmdValue,
            .Doctorname          = lbDoctorName.Text,
            .Doctormeonheo       = lbDoctorLicense.Text,
            .Doctorjumin         = _doctorJumin
        }
    End Function

    Private Sub ValidateLifeStyle(lsInfo As ExamLifestyleInfoModel)
        Try
            lsInfo.Validate()
        Catch e As RxLifestyleException
            ' Maps each validation error type to the control that is passed with
            ' ReturnCtrlException. The three doctor errors point at btnDoctorSearch because the
            ' doctor fields are labels set only through that search.
            Select Case e.ErrorType
                Case EErrorType.생활습관검진일자
                    Throw new ReturnCtrlException(e.MEssage, 검진정보검진일자.Ymd)
                Case EErrorType.생활습관판정일자
                    Throw new ReturnCtrlException(e.MEssage, 검진정보검진일자.Ymd)
                Case EErrorType.생활습관검진장소
                    Throw new ReturnCtrlException(e.MEssage, 검진정보검진장소.cmbvalue1)
                Case EErrorType.생활습관결과통보방법
                    Throw new ReturnCtrlException(e.MEssage, 생활습관결과통보방법.cmbvalue1)
                Case EErrorType.생활습관결과통보일자
                    Throw new ReturnCtrlException(e.MEssage, 생활습관결과통보일.Ymd)
                Case EErrorType.생활습관의사이름
                    Throw new ReturnCtrlException(e.MEssage, btnDoctorSearch)
                Case EErrorType.생활습관의사면허번호
                    Throw new ReturnCtrlException(e.MEssage, btnDoctorSearch)
                Case EErrorType.생활습관의사주민번호
                    Throw new ReturnCtrlException(e.MEssage, btnDoctorSearch)
            End Select
        End Try
    End Sub

    Public Sub Clear()
        검진정보검진일자.YmdValue        = Nothing
        검진정보판정일자.YmdValue        = Nothing
        검진정보검진장소.CmbValue        = Nothing
        생활습관결과통보방법.CmbValue      = Nothing
        생활습관결과통보일.YmdValue        = Nothing
        lbDoctorName.Text = ""
        lbDoctorLicense.Text = ""
        _doctorJumin = ""
    End Sub

    Private Sub FindDoctorForCheckup()
        Dim frm = New frmDoctorSeek()
        frm.ShowDialog()
        ' If the dialog closes without a choice, _doctor is Nothing and the labels and jumin keep
        ' their earlier values. Etc2 supplies the jumin.
        _doctor = frm._doctor
        If _doctor IsNot Nothing Then
            lbDoctorName.Text = _doctor.Name
            lbDoctorLicense.Text = _doctor.Meonheo
            _doctorJumin = _doctor.Etc2
        End If
        ' The dialog is disposed only after its chosen doctor has been copied out.
        frm.Dispose()
    End Sub

    Private Sub btnDoctorSearch_Click(sender As Object, e As EventArgs) Handles btnDoctorSearch.Click
        FindDoctorForCheckup()
    End Sub
End Class
