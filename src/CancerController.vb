Imports tallaLia.Models
Imports cspModCommon

''' <summary>
''' Keeps one examinee's cancer screening records in memory. It loads each exam by _inJuk.Auto and
''' takes field edits from the views through setters. On save it runs a status check, then writes
''' the exam record, its status column, a billing entry through GumjinCost and the shared
''' ExamCancerInfoModel, in that order. The controller tells views about loads, validation and
''' clears through the events declared below.
''' </summary>
Public Class CancerController
    ''' <summary>
    ''' Set once in the constructor. It is handed this controller through SetController before the
    ''' control tree is walked.
    ''' </summary>
    Private ReadOnly view As ICancerView

    ''' <summary>
    ''' view must be a Form, or CType throws InvalidCastException. The view gets the controller
    ''' first, and the control tree is walked afterwards.
    ''' </summary>
    Public Sub New(view As ICancerView)
        Me.view = view
        ' The form receives the controller here, before InjectController walks the controls it
        ' contains.
        Me.view.SetController(Me)

        ' Walks the whole control tree of the form, including nested containers.
        InjectController(CType(view, Form))
    End Sub


    ''' <summary>
    ''' Set only by LoadInjuk. Every load and save keys its records by _inJuk.Auto, and billing
    ''' passes both objects to GumjinCost. The saves read _inJuk.Auto without a check.
    ''' </summary>
    Private _inJuk As ExamInjukModel
    ''' <summary>
    ''' Set together with _inJuk by LoadInjuk. It is passed as the first argument of every
    ''' GumjinCost call in the save methods, and no load method reads it.
    ''' </summary>
    Private _gumJin As ExamGumJinModel

    ''' <summary>
    ''' Shared by all six exams and replaced by every Load call. It is Nothing until the first load,
    ''' so any setter that writes into it throws NullReferenceException before then. Each save
    ''' writes it back after its own exam record.
    ''' </summary>
    Private _cancerInfo As ExamCancerInfoModel


#Region "위암 Src"

    ''' <summary>
    ''' Created with New so that setters never hit Nothing before LoadWi. LoadWi0 replaces the
    ''' object, and anything set on the earlier one is lost.
    ''' </summary>
    Private _wiIndex0 As New ExamWiModel
    Private _prevWiIndex0 As New ExamWiModel

    ''' <summary>
    ''' Record for the 조영 page. LoadWi1 looks it up with Gubun "04", and SaveWi writes it when
    ''' _sub위암.SelPage is 조영. It starts as a blank instance, so SetWiIndex1 calls made before a load
    ''' do not throw, but LoadWi1 discards those values.
    ''' </summary>
    Private _wiIndex1 As New ExamWiModel
    Private _prevWiIndex1 As New ExamWiModel

    ''' <summary>
    ''' SaveWi reads SelPage from this without a check, so SetSub위암 must run before any save.
    ''' </summary>
    Private _sub위암 As ISub위암 'From Sub위암 rs 이벤트 이용을 위고 변수로 설정


    ''' <summary>
    ''' Friend, so only code in the same assembly can wire the page source. The reference is kept
    ''' rather than the page value, so SaveWi sees whichever page is selected at the moment it runs.
    ''' </summary>
    Friend Sub SetSub위암(sub위암 As ISub위암)
        _sub위암 = sub위암
    End Sub
#End Region

#Region "대장암 Src"
    ''' <summary>
    ''' Record for the 분변잠혈 page, Gubun "05". SetDaejang and LoadDaejangModel pick it only for that
    ''' page, and every other page value maps to _daejangIndex1.
    ''' </summary>
    Private _daejangIndex0 As New ExamDaeJangModel 'index0 :daejang
    Private _prevDaejangIndex0 As New ExamDaeJangModel
    ''' <summary>
    ''' Record with Gubun "17". SaveDaejang stores it when the 내시경 page is selected.
    ''' </summary>
    Private _daejangIndex1 As New ExamDaeJangModel
    Private _prevDaejangIndex1 As New ExamDaeJangModel
    ''' <summary>
    ''' SaveDaejang reads SelPage from this without a check, so SetSub대장암 must run first.
    ''' </summary>
    Private _sub대장암 As ISub대장암

    ''' <summary>
    ''' SaveDaejang reads SelPage from the stored reference. SetDaejang and LoadDaejangModel take
    ''' the page as a parameter and do not consult it.
    ''' </summary>
    Friend Sub SetSub대장암(sub대장암 As ISub대장암)
        _sub대장암 = sub대장암
    End Sub
#End Region

#Region "간암 Src"
    ''' <summary>
    ''' Record with Gubun "08". LoadGanModel returns it only when the selected page is 상반기, and
    ''' Savegan saves it on that page.
    ''' </summary>
    Private _ganIndex0 As New ExamGanModel 'index0: ganup
    Private _prevGanIndex0 As New ExamGanModel

    ''' <summary>
    ''' Record with Gubun "11". LoadGanModel returns it for 하반기 and for any other page value.
    ''' </summary>
    Private _ganIndex1 As New ExamGanModel 'index1: gandown
    Private _prevGanIndex1 As New ExamGanModel
    ''' <summary>
    ''' Savegan and LoadGanModel read SelPage from this without a check, so SetSub간암 must run first.
    ''' </summary>
    Private _sub간암 As ISub간암
    ''' <summary>
    ''' As with the other page sources, the reference is kept so the selection is read at call time,
    ''' by both Savegan and LoadGanModel.
    ''' </summary>
    Friend Sub SetSub간암(sub간암 As ISub간암)
        _sub간암 = sub간암
    End Sub
#End Region

#Region "유방암 Src"
    ''' <summary>
    ''' Single breast record with no Gubun. SetYubang writes into whatever instance this field
    ''' holds, so edits made before LoadYubang go to an object that the load then drops.
    ''' </summary>
    Private _yubang As New ExamYubangModel
    Private _prevYubang As New ExamYubangModel
#End Region

#Region "자궁경부암 Src"
    ''' <summary>
    ''' Single record for 자궁경부암. LoadWomb replaces it, SetWomb edits it in place, and SaveWomb
    ''' stores whichever instance is current.
    ''' </summary>
    Private _womb As New ExamWombModel
    Private _prevwomb As New ExamWombModel
#End Region

#Region "폐암 Src"
    ''' <summary>
    ''' The lung record that LoadPye0 fills, SetPye edits and SavePye stores.
    ''' </summary>
    Private _pyeIndex0 As New ExamPyeModel 'index0: 폐CT
    Private _prevpyeIndex0 As New ExamPyeModel
    Private _pyeIndex1 As New ExamPyeModel
    Private _prevpyeIndex1 As New ExamPyeModel
#End Region



#Region "위암(CancerWi.ascx)"
    ''' <summary>
    ''' Raised at the end of LoadWi0 and LoadWi1 with the objects the controller will save.
    ''' </summary>
    Public Event OnWiLoadedIndex0(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Handlers get references, not copies. A handler that keeps the objects sees later setter
    ''' changes, and anything it writes into them is what SaveWi stores.
    ''' </summary>
    Public Event OnWiLoadedIndex1(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised only from SaveWi when isSave is True, before anything is written.
    ''' </summary>
    Public Event OnWiValidate(wi As ExamWiModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' ClearWi only raises this. The controller's own records and _cancerInfo are left unchanged.
    ''' </summary>
    Public Event OnWiClear()
#End Region

#Region "간암(CancerGan.ascx)"
    ''' <summary>
    ''' The liver events carry only the exam record, never cancerInfo.
    ''' </summary>
    Public Event OnGanLoadedIndex0(gan As ExamGanModel)
    ''' <summary>
    ''' Raised by LoadGan1 with the second-half record, whether it was just loaded or just created.
    ''' </summary>
    Public Event OnGanLoadedIndex1(gan As ExamGanModel)
    ''' <summary>
    ''' Raised by Savegan when isSave is True, after the status gate passes and before the selected
    ''' half's record is saved.
    ''' </summary>
    Public Event OnGanValidate(gan As ExamGanModel)

    ''' <summary>
    ''' Raised by ClearGan and by nothing else here. The controller's liver records keep their
    ''' values.
    ''' </summary>
    Public Event OnGanClear()
#End Region

#Region "대장암(CancerDaejang.ascx)"
    ''' <summary>
    ''' Raised at the end of LoadDaejang0 with the Gubun "05" record and the _cancerInfo instance
    ''' that load just read.
    ''' </summary>
    Public Event OnDaejangLoadedIndex0(daeJang As ExamDaeJangModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised at the end of LoadDaejang1. That load runs second in LoadDaejang, so the cancerInfo
    ''' passed here is the instance the controller keeps.
    ''' </summary>
    Public Event OnDaejangLoadedIndex1(daeJang As ExamDaeJangModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised by SaveDaejang only on a confirmation save. It fires after the gate and before
    ''' ExamDaejangRepository.Save, with the record of the selected page.
    ''' </summary>
    Public Event OnDaeJangValidate(daeJang As ExamDaeJangModel, cancerInfo As ExamCancerInfoModel)


    ''' <summary>
    ''' Raised by ClearDaejang only.
    ''' </summary>
    Public Event OnDaejangClear()
#End Region

#Region "유방암(CancerYubang.ascx)"
    ''' <summary>
    ''' Raised at the end of LoadYubang with the record and the _cancerInfo read in that same call.
    ''' </summary>
    Public Event OnYubangLoaded(yubang As ExamYubangModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised from SaveYubang when isSave is True, before the status gate runs.
    ''' </summary>
    Public Event OnYubangValidate(yubang As ExamYubangModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised by ClearYubang. _yubang and _cancerInfo are left untouched.
    ''' </summary>
    Public Event OnYubangClear()
#End Region

#Region "자궁경부암(CancerWomb.ascx)"
    ''' <summary>
    ''' Raised at the end of LoadWomb with the current record and shared info.
    ''' </summary>
    Public Event OnwombLoaded(womb As ExamWombModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Unlike OnYubangValidate, SaveWomb raises this only after the status gate has passed, so a
    ''' refused save never reaches these handlers.
    ''' </summary>
    Public Event OnWombValidate(womb As ExamWombModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised by ClearWomb. The womb record keeps its values.
    ''' </summary>
    Public Event OnwombClear()
#End Region

#Region "폐암(CancerPye.ascx)"
    ''' <summary>
    ''' Raised at the end of LoadPye0 with _pyeIndex0 and the _cancerInfo read in that call.
    ''' </summary>
    Public Event OnPyeLoaded(pye As ExamPyeModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised by SavePye on a confirmation save after the gate passes. It carries _pyeIndex0
    ''' because that is the record SavePye stores.
    ''' </summary>
    Public Event OnPyeValidate(pye As ExamPyeModel, cancerInfo As ExamCancerInfoModel)
    ''' <summary>
    ''' Raised by ClearPye only.
    ''' </summary>
    Public Event OnPyeClear()
#End Region


#Region "진단서에 필요"
    ''' <summary>
    ''' Must run before any load or save, because nothing else sets _inJuk or _gumJin. No exam data
    ''' is loaded here.
    ''' </summary>
    Public Sub LoadInjuk(inJuk As ExamInjukModel, gumjin As ExamGumJinModel)
        ' References are stored as given, and nothing is checked here. With a Nothing inJuk, every
        ' guarded Load method returns early. The Save methods and the direct loads such as LoadWi0
        ' read _inJuk.Auto and throw.
        _inJuk = inJuk
        ' Calling LoadInjuk again for another patient does not clear the exam records. They keep
        ' the previous patient's data until the matching Load runs.
        _gumJin = gumjin
    End Sub
#End Region

#Region "위암 Logic"


    ''' <summary>
    ''' Billing amount for one exam. Only fee "1" is billed, through CancerClaimHoliDay with the
    ''' exam date. Any other value, including "", "0" and Nothing, gives 0. Example: WiFee "1" with
    ''' Ymd set gives CancerClaimHoliDay(Ymd), while WiFee "2" gives 0 whatever the date.
    ''' </summary>
    Private Function Costfee(fee As String, ymd As String) As Integer
        ' The comparison is an exact string match, so values such as " 1" or "01" give 0 rather
        ' than a billed amount.
        If fee = "1" Then   'fee 1: 국가암 산정 
            ' ymd is passed on unchanged, even when the exam date setter was never called.
            Return CancerClaimHoliDay(ymd)
        End If
        ' Zero is handed to GumjinCost as the amount, so the billing call still runs for an exam
        ' that is not billed.
        Return 0
    End Function

    ''' <summary>
    ''' Gate run before every save. It returns True only when the stored status allows a write. A
    ''' status of 40 shows a notice and refuses. A status of 20 asks the user and refuses on No. Any
    ''' other number passes. A Nothing status refuses with no message at all, so the calling save
    ''' quietly returns False. The value is compared as a number, so "20" and "20.0" both count as
    ''' 20, and text that CDbl cannot read throws instead of returning.
    ''' </summary>
    Private Function StatusPanJeung(status As String, msgText As String)
        ' This check comes first because every later branch converts the status with CDbl.
        If status Is Nothing Then
            Return False
        End If
        ' 40 is tested before 20, so a record in status 40 never reaches the re-save prompt and
        ' cannot be overwritten from this screen.
        If CDbl(status) = 40 Then
            ' The OK dialog's return value is ignored, and the refusal below follows whatever the
            ' user clicks.
            Call Msg($"[{msgText}] 파일 다운로드까지 [완료된 수검자] 입니다, 검사 결과를 수정하시려면 파일을 [삭제]해주세요..!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' Reached only when the value is not 40. Example: "20" opens the prompt, while "10" or
        ' "30" skips straight to True.
        If CDbl(status) = 20 Then
            ' Answering Yes only lets the caller go on. The caller then writes "20" or "10"
            ' depending on isSave, so a plain save after Yes moves a confirmed exam back to "10".
            If Msg($"[{msgText}] 이미 결과확인이 [확인된 수검자]입니다. 다시 저장하시겠습니까? 저장하면 변경된 내용이 반영되며, 결과 확인이 다시 진행됩니다", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                ' Only an explicit No refuses. Any other dialog result lets the save continue.
                Return False
            End If
        End If
        ' A status of "10", written by an earlier plain save, lands here with no dialog, so plain
        ' saves can be repeated without a prompt.
        Return True
    End Function

    '수검자 위암 검사 저장
    Public Function SaveWi(Optional isSave As Boolean = False) As Boolean
        'Wi
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' Saves whichever stomach page is selected. LoadInjuk, SetSub위암 and LoadWi must have run
        ' first, because _inJuk, _sub위암 and _cancerInfo are read without checks. The status gate
        ' runs before any write, so a refusal or a No answer leaves the record, the status and the
        ' billing untouched. The message label treats every page other than 내시경 as 조영.
        Dim message As String = If(_sub위암.SelPage = Sub위암SelPage.내시경, "위암(내시경)", "위암(조영)")

        ' Only the two pages have a branch. Any other SelPage skips the record, status and billing
        ' writes, but still saves _cancerInfo and shows the success message.
        Select Case _sub위암.SelPage
            Case Sub위암SelPage.내시경
                ' status comes from ExamStatusRepository.FindByEiAuto and is dereferenced without
                ' a Nothing check, so this line assumes a status row exists for the patient. Only
                ' the WiNaesigyeong column is consulted, so the 조영 status does not affect this
                ' branch.
                If Not StatusPanJeung(status.WiNaesigyeong, message) Then Return False

                ' Validation handlers run only when confirming, and always before anything is
                ' written.
                If isSave Then RaiseEvent OnWiValidate(_wiIndex0, _cancerInfo)
                ' Stores the instance that LoadWi0 passed to the loaded and validate events, so
                ' any changes those handlers made to it are persisted.
                ExamWiRepository.Save(_wiIndex0)

                ' "20" is written for a confirmation save and "10" for a plain save. This replaces
                ' whatever value the gate saw.
                If isSave Then
                    ' Example: an exam at "10" confirmed here becomes "20". A later plain save
                    ' then hits the 20 prompt in StatusPanJeung, and on Yes it writes "10".
                    ExamStatusRepository.SaveWiNaesigyeong(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveWiNaesigyeong(_inJuk.Auto, "10")
                End If
                ' The fee comes from _cancerInfo.WiFee, which only SetWi_Fee sets, and not from
                ' _wiIndex0.Fee. The date comes from the exam record. Both stomach pages bill
                ' under "D1" and are told apart by the page's ToSubCode.
                GumjinCost(_gumJin, _inJuk, "D1", _sub위암.SelPage.ToSubCode, ClaimWiNaesigyeong(_wiIndex0), Costfee(_cancerInfo.WiFee, _wiIndex0.Ymd), False, False)

            ' Entered only when the selected page is exactly 조영. The label above also reads 조영 for
            ' any other page, but those pages match neither Case.
            Case Sub위암SelPage.조영
                ' The gate checks the WiJoyeong column, so the 내시경 status never blocks saving this
                ' page.
                If Not StatusPanJeung(status.WiJoyeong, message) Then Return False

                ' Handlers get _wiIndex1 here, together with the same shared _cancerInfo the other
                ' page uses.
                If isSave Then RaiseEvent OnWiValidate(_wiIndex1, _cancerInfo)
                ExamWiRepository.Save(_wiIndex1)

                If isSave Then
                    ' Example: "10" becomes "20" on confirmation. This page's status is
                    ' independent of WiNaesigyeong.
                    ExamStatusRepository.SaveWiJoyeong(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveWiJoyeong(_inJuk.Auto, "10")
                End If

                ' The fee source is the same as in the 내시경 branch, so one WiFee value drives both
                ' pages and only the date differs. Example: WiFee "1" with _wiIndex1.Ymd set bills
                ' CancerClaimHoliDay of that date, while WiFee "0" sends 0 for either page.
                GumjinCost(_gumJin, _inJuk, "D1", _sub위암.SelPage.ToSubCode, ClaimWiJoyeong(_wiIndex1), Costfee(_cancerInfo.WiFee, _wiIndex1.Ymd), False, False)
        End Select

        ' Saved after the branch, so priority and fee edits are stored whichever page was saved.
        ExamCancerInfoRepository.Save(_cancerInfo)

        ' Reached only if every write above returned, so the success message never follows a write
        ' that threw.
        If isSave Then
            Msg($"[{message}] 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Else
            Msg($"[{message}]이 저장되었습니다..!!", MessageBoxButtons.OK, 1, "")
        End If
        ' True tells the caller the save went through. False comes only from the status gates
        ' above.
        Return True
    End Function

    '수검자 위암 검사 데이터 불러오기
    Public Sub LoadWi()
        ' Stops when LoadInjuk has not run or Auto is zero or less. Auto is the key for every
        ' lookup below.
        If _inJuk Is Nothing Then Exit Sub
        ' Example: an Auto of 0 or -3 exits with nothing loaded and no event raised, while an Auto
        ' of 15 goes on to both loads.
        If _inJuk?.Auto <= 0 Then Exit Sub

        ' Each load reads _cancerInfo again and replaces the field. LoadWi1 runs last, so the
        ' controller keeps the instance that LoadWi1 read.
        LoadWi0()   '위내시경
        ' After this call, the _cancerInfo that OnWiLoadedIndex0 handlers received is no longer
        ' the one the controller holds, so later writes they make to it are not saved by SaveWi.
        LoadWi1()   '위조영
    End Sub

    '수검자 위암 위내시경검사 데이터 불러오기
    Public Sub LoadWi0()

        ' No guard here. Call this through LoadWi, or make sure _inJuk is already set. When no row
        ' exists, a new in-memory record is built with the same Eiauto and Gubun "15" used in the
        ' lookup. Nothing is written here.
        Dim wiIndex0 = ExamWiRepository.FindByEiAuto(_inJuk.Auto, "15")
        ' The lookup is keyed by the patient's Auto plus the Gubun, so each Gubun has its own
        ' record for the same patient.
        If wiIndex0 Is Nothing Then
            ' A new record gets only Eiauto, Gubun and InUser. Auto and every other field keep the
            ' model's defaults until setters run.
            wiIndex0 = New ExamWiModel() With {.Eiauto = _inJuk.Auto, .Gubun = "15", .InUser = MUsrR.ID}
        End If

        ' Read again for each exam. Setter writes to _cancerInfo made before this load are dropped
        ' along with the old object.
        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        ' A missing cancer info row becomes a blank model, so every fee field starts unset.
        ' Costfee returns 0 for this exam until a fee setter stores "1".
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        ' Found records are stamped too, so InUser holds whoever loaded the record last, not the
        ' user who first entered it.
        wiIndex0.InUser = MUsrR.ID
        ' UpUser is also the current user, so a record saved without any edit still names the
        ' person who loaded it as the last updater.
        wiIndex0.UpUser = MUsrR.ID

        ' This replaces the shared field for every exam type, not only this one. Unsaved fee or
        ' prior edits for other exams made on the old object are lost.
        _cancerInfo = cancerInfo
        ' From here on, the Wi index0 setters edit this freshly loaded object.
        _wiIndex0 = wiIndex0
        ' Holds what DeepCopy returns at load time, before any setter has run.
        _prevWiIndex0 = wiIndex0.DeepCopy

        ' Handlers receive the same objects that SaveWi will store.
        RaiseEvent OnWiLoadedIndex0(_wiIndex0, _cancerInfo)
    End Sub

    '수검자 위암 조영검사 데이터 불러오기
    Public Sub LoadWi1()

        ' Same steps as LoadWi0, keyed by Gubun "04" into index1.
        Dim wiIndex1 = ExamWiRepository.FindByEiAuto(_inJuk.Auto, "04")
        If wiIndex1 Is Nothing Then
            wiIndex1 = New ExamWiModel() With {.Eiauto = _inJuk.Auto, .Gubun = "04", .InUser = MUsrR.ID}
        End If

        ' When called through LoadWi, this reads the same row LoadWi0 read just before, so the
        ' content matches at that moment.
        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        wiIndex1.InUser = MUsrR.ID
        wiIndex1.UpUser = MUsrR.ID

        ' Replaces the instance LoadWi0 stored. This one is what SaveWi will write back.
        _cancerInfo = cancerInfo
        _wiIndex1 = wiIndex1
        _prevWiIndex1 = wiIndex1.DeepCopy

        RaiseEvent OnWiLoadedIndex1(_wiIndex1, _cancerInfo)
    End Sub

    '위암 데이타 클리어
    Public Sub ClearWi()
        ' Raises the event only. The objects that a later save would store are left unchanged.
        RaiseEvent OnWiClear()
    End Sub


    ''' <summary>
    ''' Writes _cancerInfo, which is Nothing until a load has run.
    ''' </summary>
    Public Sub SetWi_Prior(prior As String)
        ' The value reaches the database on the next save of any exam type that passes its status
        ' gate, since each save method stores the whole _cancerInfo.
        _cancerInfo.WiPrior = prior
    End Sub

    ''' <summary>
    ''' This is the fee SaveWi bills from. SetWiIndex0_Fee and SetWiIndex1_Fee change only the exam
    ''' record, not the billed amount.
    ''' </summary>
    Public Sub SetWi_Fee(fee As String)
        ' Example: SetWi_Fee("1") followed by SaveWi bills CancerClaimHoliDay of the selected
        ' page's Ymd, while SetWi_Fee("") makes the same save bill 0.
        _cancerInfo.WiFee = fee
    End Sub

#Region "위내시경"
    ''' <summary>
    ''' The setters in this region write into the current _wiIndex0. LoadWi0 swaps that object out,
    ''' so call them after loading. LoadWi0 looks records up with Gubun "15", and SaveWi stores
    ''' whatever Gubun is set here.
    ''' </summary>
    Public Sub SetWiIndex0_Gubun(gubun As String)
        _wiIndex0.Gubun = gubun
    End Sub

    Public Sub SetWiIndex0_Place(place As String)
        _wiIndex0.Place = place
    End Sub

    Public Sub SetWiIndex0_Ymd(ymd As String)
        ' This date is what SaveWi passes to Costfee, and on to CancerClaimHoliDay, when the 내시경
        ' page is billed.
        _wiIndex0.Ymd = ymd
    End Sub

    Public Sub SetWiIndex0_Pangubun(pangubun As String)
        _wiIndex0.Pangubun = pangubun
    End Sub

    Public Sub SetWiIndex0_PanText(panText As String)
        _wiIndex0.PanText = panText
    End Sub

    Public Sub SetWiIndex0_Jojic(jojic As String)
        _wiIndex0.Jojic = jojic
    End Sub

    Public Sub SetWiIndex0_Jindandoctor(jindandoctor As String)
        _wiIndex0.Jindandoctor = jindandoctor
    End Sub

    Public Sub SetWiIndex0_Jindanmeonheo(jindanmeonheo As String)
        _wiIndex0.Jindanmeonheo = jindanmeonheo
    End Sub

    Public Sub SetWiIndex0_Doctor(doctor As String)
        _wiIndex0.Doctor = doctor
    End Sub

    Public Sub SetWiIndex0_Meonheo(meonheo As String)
        _wiIndex0.Meonheo = meonheo
    End Sub

    Public Sub SetWiIndex0_Joyung(joyung As String)
        _wiIndex0.Joyung = joyung
    End Sub

    Public Sub SetWiIndex0_Method(method As String)
        _wiIndex0.Method = method
    End Sub

    Public Sub SetWiIndex0_PacsRequest(pacsRequest As String)
        _wiIndex0.PacsRequest = pacsRequest
    End Sub

    Public Sub SetWiIndex0_Panymd(panymd As String)
        _wiIndex0.Panymd = panymd
    End Sub

    Public Sub SetWiIndex0_Pandoctor(pandoctor As String)
        _wiIndex0.Pandoctor = pandoctor
    End Sub

    Public Sub SetWiIndex0_Panmeonheo(panmeonheo As String)
        _wiIndex0.Panmeonheo = panmeonheo
    End Sub

    Public Sub SetWiIndex0_PanJumin(panJumin As String)
        _wiIndex0.PanJumin = panJumin
    End Sub

    Public Sub SetWiIndex0_PanDock(panDock As String)
        _wiIndex0.PanDock = panDock
    End Sub

    Public Sub SetWiIndex0_Pwd(pwd As String)
        _wiIndex0.Pwd = pwd
    End Sub

    Public Sub SetWiIndex0_sogyeon1(sogyeon1 As String)
        _wiIndex0.Sogyeon1 = sogyeon1
    End Sub

    Public Sub SetWiIndex0_sogyeon1_1(sogyeon1_1 As String)
        _wiIndex0.Sogyeon1_1 = sogyeon1_1
    End Sub

    Public Sub SetWiIndex0_sogyeon1_2(sogyeon1_2 As String)
        _wiIndex0.Sogyeon1_2 = sogyeon1_2
    End Sub

    Public Sub SetWiIndex0_sogyeon1_3(sogyeon1_3 As String)
        _wiIndex0.Sogyeon1_3 = sogyeon1_3
    End Sub

    Public Sub SetWiIndex0_sogyeon1_4(sogyeon1_4 As String)
        _wiIndex0.Sogyeon1_4 = sogyeon1_4
    End Sub

    Public Sub SetWiIndex0_sogyeon1_5(sogyeon1_5 As String)
        _wiIndex0.Sogyeon1_5 = sogyeon1_5
    End Sub

    Public Sub SetWiIndex0_sogyeon1_6(sogyeon1_6 As String)
        _wiIndex0.Sogyeon1_6 = sogyeon1_6
    End Sub

    Public Sub SetWiIndex0_sogyeon1_7(sogyeon1_7 As String)
        _wiIndex0.Sogyeon1_7 = sogyeon1_7
    End Sub

    Public Sub SetWiIndex0_sogyeon1_8(sogyeon1_8 As String)
        _wiIndex0.Sogyeon1_8 = sogyeon1_8
    End Sub

    Public Sub SetWiIndex0_sogyeon2(sogyeon2 As String)
        _wiIndex0.Sogyeon2 = sogyeon2
    End Sub

    Public Sub SetWiIndex0_sogyeon2_1(sogyeon2_1 As String)
        _wiIndex0.Sogyeon2_1 = sogyeon2_1
    End Sub

    Public Sub SetWiIndex0_sogyeon2_2(sogyeon2_2 As String)
        _wiIndex0.Sogyeon2_2 = sogyeon2_2
    End Sub

    Public Sub SetWiIndex0_sogyeon2_3(sogyeon2_3 As String)
        _wiIndex0.Sogyeon2_3 = sogyeon2_3
    End Sub

    Public Sub SetWiIndex0_sogyeon2_4(sogyeon2_4 As String)
        _wiIndex0.Sogyeon2_4 = sogyeon2_4
    End Sub

    Public Sub SetWiIndex0_sogyeon2_5(sogyeon2_5 As String)
        _wiIndex0.Sogyeon2_5 = sogyeon2_5
    End Sub

    Public Sub SetWiIndex0_sogyeon2_6(sogyeon2_6 As String)
        _wiIndex0.Sogyeon2_6 = sogyeon2_6
    End Sub

    Public Sub SetWiIndex0_sogyeon2_7(sogyeon2_7 As String)
        _wiIndex0.Sogyeon2_7 = sogyeon2_7
    End Sub

    Public Sub SetWiIndex0_sogyeon2_8(sogyeon2_8 As String)
        _wiIndex0.Sogyeon2_8 = sogyeon2_8
    End Sub

    Public Sub SetWiIndex0_sogyeon3(sogyeon3 As String)
        _wiIndex0.Sogyeon3 = sogyeon3
    End Sub

    Public Sub SetWiIndex0_sogyeon3_1(sogyeon3_1 As String)
        _wiIndex0.Sogyeon3_1 = sogyeon3_1
    End Sub

    Public Sub SetWiIndex0_sogyeon3_2(sogyeon3_2 As String)
        _wiIndex0.Sogyeon3_2 = sogyeon3_2
    End Sub

    Public Sub SetWiIndex0_sogyeon3_3(sogyeon3_3 As String)
        _wiIndex0.Sogyeon3_3 = sogyeon3_3
    End Sub

    Public Sub SetWiIndex0_sogyeon3_4(sogyeon3_4 As String)
        _wiIndex0.Sogyeon3_4 = sogyeon3_4
    End Sub

    Public Sub SetWiIndex0_sogyeon3_5(sogyeon3_5 As String)
        _wiIndex0.Sogyeon3_5 = sogyeon3_5
    End Sub

    Public Sub SetWiIndex0_sogyeon3_6(sogyeon3_6 As String)
        _wiIndex0.Sogyeon3_6 = sogyeon3_6
    End Sub

    Public Sub SetWiIndex0_sogyeon3_7(sogyeon3_7 As String)
        _wiIndex0.Sogyeon3_7 = sogyeon3_7
    End Sub

    Public Sub SetWiIndex0_sogyeon3_8(sogyeon3_8 As String)
        _wiIndex0.Sogyeon3_8 = sogyeon3_8
    End Sub

    Public Sub SetWiIndex0_Etc1(etc1 As String)
        _wiIndex0.Etc1 = etc1
    End Sub

    Public Sub SetWiIndex0_Etc2(etc2 As String)
        _wiIndex0.Etc2 = etc2
    End Sub

    Public Sub SetWiIndex0_Etc3(etc3 As String)
        _wiIndex0.Etc3 = etc3
    End Sub

    Public Sub SetWiIndex0_Etc4(etc4 As String)
        _wiIndex0.Etc4 = etc4
    End Sub

    Public Sub SetWiIndex0_Etc5(etc5 As String)
        _wiIndex0.Etc5 = etc5
    End Sub

    Public Sub SetWiIndex0_Etc6(etc6 As String)
        _wiIndex0.Etc6 = etc6
    End Sub

    Public Sub SetWiIndex0_Etc7(etc7 As String)
        _wiIndex0.Etc7 = etc7
    End Sub

    Public Sub SetWiIndex0_Etc8(etc8 As String)
        _wiIndex0.Etc8 = etc8
    End Sub

    Public Sub SetWiIndex0_Etc8Text(etc8Text As String)
        _wiIndex0.Etc8Text = etc8Text
    End Sub

    Public Sub SetWiIndex0_Memo(memo As String)
        _wiIndex0.Memo = memo
    End Sub

    ''' <summary>
    ''' Stored on the record only. _cancerInfo.WiPrior is set separately, by SetWi_Prior.
    ''' </summary>
    Public Sub SetWiIndex0_Prior(prior As String)
        _wiIndex0.Prior = prior
    End Sub

    ''' <summary>
    ''' Stored on the record only. The billed fee is read from _cancerInfo.WiFee.
    ''' </summary>
    Public Sub SetWiIndex0_Fee(fee As String)
        _wiIndex0.Fee = fee
    End Sub

    Public Sub SetWiIndex0_PanJeung(panjeung As String)
        _wiIndex0.PanJeung = panjeung
    End Sub

    Public Sub SetWiIndex0_Reusable(reusable As String)
        _wiIndex0.Reusable = reusable
    End Sub

    Public Sub SetWiIndex0_Cancer7_1_1(cancer7_1_1 As String)
        _wiIndex0.Cancer7_1_1 = cancer7_1_1
    End Sub

    Public Sub SetWiIndex0_Cancer7_1_2(cancer7_1_2 As String)
        _wiIndex0.Cancer7_1_2 = cancer7_1_2
    End Sub

    Public Sub SetWiIndex0_Cancer7_1_3(cancer7_1_3 As String)
        _wiIndex0.Cancer7_1_3 = cancer7_1_3
    End Sub

    Public Sub SetWiIndex0_Cancer7_2(cancer7_2 As String)
        _wiIndex0.Cancer7_2 = cancer7_2
    End Sub

    Public Sub SetWiIndex0_Cancer7_3(cancer7_3 As String)
        _wiIndex0.Cancer7_3 = cancer7_3
    End Sub

    Public Sub SetWiIndex0_Cancer7_4(cancer7_4 As String)
        _wiIndex0.Cancer7_4 = cancer7_4
    End Sub

    Public Sub SetWiIndex0_Cancer7_5(cancer7_5 As String)
        _wiIndex0.Cancer7_5 = cancer7_5
    End Sub

    Public Sub SetWiIndex0_Cancer7_6(cancer7_6 As String)
        _wiIndex0.Cancer7_6 = cancer7_6
    End Sub

    Public Sub SetWiIndex0_Cancer7_7(cancer7_7 As String)
        _wiIndex0.Cancer7_7 = cancer7_7
    End Sub

    Public Sub SetWiIndex0_Cancer7_8(cancer7_8 As String)
        _wiIndex0.Cancer7_8 = cancer7_8
    End Sub

    Public Sub SetWiIndex0_Cancer7_9(cancer7_9 As String)
        _wiIndex0.Cancer7_9 = cancer7_9
    End Sub

    Public Sub SetWiIndex0_Cancer7_10_1(cancer7_10_1 As String)
        _wiIndex0.Cancer7_10_1 = cancer7_10_1
    End Sub

    Public Sub SetWiIndex0_Cancer7_10_2(cancer7_10_2 As String)
        _wiIndex0.Cancer7_10_2 = cancer7_10_2
    End Sub

    Public Sub SetWiIndex0_Cancer7_11(cancer7_11 As String)
        _wiIndex0.Cancer7_11 = cancer7_11
    End Sub

    Public Sub SetWiIndex0_Cancer7_11Text(cancer7_11Text As String)
        _wiIndex0.Cancer7_11Text = cancer7_11Text
    End Sub

    Public Sub SetWiIndex0_Etc8_1(etc8_1 As String)
        _wiIndex0.Etc8_1 = etc8_1
    End Sub

    Public Sub SetWiIndex0_Etc8_2(etc8_2 As String)
        _wiIndex0.Etc8_2 = etc8_2
    End Sub

    Public Sub SetWiIndex0_Etc8_3(etc8_3 As String)
        _wiIndex0.Etc8_3 = etc8_3
    End Sub

    Public Sub SetWiIndex0_Etc8_4(etc8_4 As String)
        _wiIndex0.Etc8_4 = etc8_4
    End Sub

    Public Sub SetWiIndex0_Etc8_5(etc8_5 As String)
        _wiIndex0.Etc8_5 = etc8_5
    End Sub

    Public Sub SetWiIndex0_Etc8_6(etc8_6 As String)
        _wiIndex0.Etc8_6 = etc8_6
    End Sub

    Public Sub SetWiIndex0_Etc8_7(etc8_7 As String)
        _wiIndex0.Etc8_7 = etc8_7
    End Sub

    Public Sub SetWiIndex0_Etc8_8(etc8_8 As String)
        _wiIndex0.Etc8_8 = etc8_8
    End Sub

    Public Sub SetWiIndex0_Etc8_8Text(etc8_8Text As String)
        _wiIndex0.Etc8_8Text = etc8_8Text
    End Sub

#End Region

#Region "위조영"
    ''' <summary>
    ''' Same rules as the 위내시경 setters, applied to _wiIndex1. LoadWi1 looks records up with Gubun
    ''' "04".
    ''' </summary>
    Public Sub SetWiIndex1_Gubun(gubun As String)
        _wiIndex1.Gubun = gubun
    End Sub

    Public Sub SetWiIndex1_Place(place As String)
        _wiIndex1.Place = place
    End Sub

    Public Sub SetWiIndex1_Ymd(ymd As String)
        ' Billing date for the 조영 page when SaveWi runs with that page selected.
        _wiIndex1.Ymd = ymd
    End Sub

    Public Sub SetWiIndex1_Pangubun(pangubun As String)
        _wiIndex1.Pangubun = pangubun
    End Sub

    Public Sub SetWiIndex1_PanText(panText As String)
        _wiIndex1.PanText = panText
    End Sub

    Public Sub SetWiIndex1_Jojic(jojic As String)
        _wiIndex1.Jojic = jojic
    End Sub

    Public Sub SetWiIndex1_Jindandoctor(jindandoctor As String)
        _wiIndex1.Jindandoctor = jindandoctor
    End Sub

    Public Sub SetWiIndex1_Jindanmeonheo(jindanmeonheo As String)
        _wiIndex1.Jindanmeonheo = jindanmeonheo
    End Sub

    Public Sub SetWiIndex1_Doctor(doctor As String)
        _wiIndex1.Doctor = doctor
    End Sub

    Public Sub SetWiIndex1_Meonheo(meonheo As String)
        _wiIndex1.Meonheo = meonheo
    End Sub

    Public Sub SetWiIndex1_Joyung(joyung As String)
        _wiIndex1.Joyung = joyung
    End Sub

    Public Sub SetWiIndex1_Method(method As String)
        _wiIndex1.Method = method
    End Sub

    Public Sub SetWiIndex1_PacsRequest(pacsRequest As String)
        _wiIndex1.PacsRequest = pacsRequest
    End Sub

    Public Sub SetWiIndex1_Panymd(panymd As String)
        _wiIndex1.Panymd = panymd
    End Sub

    Public Sub SetWiIndex1_Pandoctor(pandoctor As String)
        _wiIndex1.Pandoctor = pandoctor
    End Sub

    Public Sub SetWiIndex1_Panmeonheo(panmeonheo As String)
        _wiIndex1.Panmeonheo = panmeonheo
    End Sub

    Public Sub SetWiIndex1_PanJumin(panJumin As String)
        _wiIndex1.PanJumin = panJumin
    End Sub

    Public Sub SetWiIndex1_PanDock(panDock As String)
        _wiIndex1.PanDock = panDock
    End Sub

    Public Sub SetWiIndex1_Pwd(pwd As String)
        _wiIndex1.Pwd = pwd
    End Sub

    Public Sub SetWiIndex1_sogyeon1(sogyeon1 As String)
        _wiIndex1.Sogyeon1 = sogyeon1
    End Sub

    Public Sub SetWiIndex1_sogyeon1_1(sogyeon1_1 As String)
        _wiIndex1.Sogyeon1_1 = sogyeon1_1
    End Sub

    Public Sub SetWiIndex1_sogyeon1_2(sogyeon1_2 As String)
        _wiIndex1.Sogyeon1_2 = sogyeon1_2
    End Sub

    Public Sub SetWiIndex1_sogyeon1_3(sogyeon1_3 As String)
        _wiIndex1.Sogyeon1_3 = sogyeon1_3
    End Sub

    Public Sub SetWiIndex1_sogyeon1_4(sogyeon1_4 As String)
        _wiIndex1.Sogyeon1_4 = sogyeon1_4
    End Sub

    Public Sub SetWiIndex1_sogyeon1_5(sogyeon1_5 As String)
        _wiIndex1.Sogyeon1_5 = sogyeon1_5
    End Sub

    Public Sub SetWiIndex1_sogyeon1_6(sogyeon1_6 As String)
        _wiIndex1.Sogyeon1_6 = sogyeon1_6
    End Sub

    Public Sub SetWiIndex1_sogyeon1_7(sogyeon1_7 As String)
        _wiIndex1.Sogyeon1_7 = sogyeon1_7
    End Sub

    Public Sub SetWiIndex1_sogyeon1_8(sogyeon1_8 As String)
        _wiIndex1.Sogyeon1_8 = sogyeon1_8
    End Sub

    Public Sub SetWiIndex1_sogyeon2(sogyeon2 As String)
        _wiIndex1.Sogyeon2 = sogyeon2
    End Sub

    Public Sub SetWiIndex1_sogyeon2_1(sogyeon2_1 As String)
        _wiIndex1.Sogyeon2_1 = sogyeon2_1
    End Sub

    Public Sub SetWiIndex1_sogyeon2_2(sogyeon2_2 As String)
        _wiIndex1.Sogyeon2_2 = sogyeon2_2
    End Sub

    Public Sub SetWiIndex1_sogyeon2_3(sogyeon2_3 As String)
        _wiIndex1.Sogyeon2_3 = sogyeon2_3
    End Sub

    Public Sub SetWiIndex1_sogyeon2_4(sogyeon2_4 As String)
        _wiIndex1.Sogyeon2_4 = sogyeon2_4
    End Sub

    Public Sub SetWiIndex1_sogyeon2_5(sogyeon2_5 As String)
        _wiIndex1.Sogyeon2_5 = sogyeon2_5
    End Sub

    Public Sub SetWiIndex1_sogyeon2_6(sogyeon2_6 As String)
        _wiIndex1.Sogyeon2_6 = sogyeon2_6
    End Sub

    Public Sub SetWiIndex1_sogyeon2_7(sogyeon2_7 As String)
        _wiIndex1.Sogyeon2_7 = sogyeon2_7
    End Sub

    Public Sub SetWiIndex1_sogyeon2_8(sogyeon2_8 As String)
        _wiIndex1.Sogyeon2_8 = sogyeon2_8
    End Sub

    Public Sub SetWiIndex1_sogyeon3(sogyeon3 As String)
        _wiIndex1.Sogyeon3 = sogyeon3
    End Sub

    Public Sub SetWiIndex1_sogyeon3_1(sogyeon3_1 As String)
        _wiIndex1.Sogyeon3_1 = sogyeon3_1
    End Sub

    Public Sub SetWiIndex1_sogyeon3_2(sogyeon3_2 As String)
        _wiIndex1.Sogyeon3_2 = sogyeon3_2
    End Sub

    Public Sub SetWiIndex1_sogyeon3_3(sogyeon3_3 As String)
        _wiIndex1.Sogyeon3_3 = sogyeon3_3
    End Sub

    Public Sub SetWiIndex1_sogyeon3_4(sogyeon3_4 As String)
        _wiIndex1.Sogyeon3_4 = sogyeon3_4
    End Sub

    Public Sub SetWiIndex1_sogyeon3_5(sogyeon3_5 As String)
        _wiIndex1.Sogyeon3_5 = sogyeon3_5
    End Sub

    Public Sub SetWiIndex1_sogyeon3_6(sogyeon3_6 As String)
        _wiIndex1.Sogyeon3_6 = sogyeon3_6
    End Sub

    Public Sub SetWiIndex1_sogyeon3_7(sogyeon3_7 As String)
        _wiIndex1.Sogyeon3_7 = sogyeon3_7
    End Sub

    Public Sub SetWiIndex1_sogyeon3_8(sogyeon3_8 As String)
        _wiIndex1.Sogyeon3_8 = sogyeon3_8
    End Sub

    Public Sub SetWiIndex1_Etc1(etc1 As String)
        _wiIndex1.Etc1 = etc1
    End Sub

    Public Sub SetWiIndex1_Etc2(etc2 As String)
        _wiIndex1.Etc2 = etc2
    End Sub

    Public Sub SetWiIndex1_Etc3(etc3 As String)
        _wiIndex1.Etc3 = etc3
    End Sub

    Public Sub SetWiIndex1_Etc4(etc4 As String)
        _wiIndex1.Etc4 = etc4
    End Sub

    Public Sub SetWiIndex1_Etc5(etc5 As String)
        _wiIndex1.Etc5 = etc5
    End Sub

    Public Sub SetWiIndex1_Etc6(etc6 As String)
        _wiIndex1.Etc6 = etc6
    End Sub

    Public Sub SetWiIndex1_Etc7(etc7 As String)
        _wiIndex1.Etc7 = etc7
    End Sub

    Public Sub SetWiIndex1_Etc8(etc8 As String)
        _wiIndex1.Etc8 = etc8
    End Sub

    Public Sub SetWiIndex1_Etc8Text(etc8Text As String)
        _wiIndex1.Etc8Text = etc8Text
    End Sub

    Public Sub SetWiIndex1_Memo(memo As String)
        _wiIndex1.Memo = memo
    End Sub

    Public Sub SetWiIndex1_Prior(prior As String)
        _wiIndex1.Prior = prior
    End Sub

    ''' <summary>
    ''' Record only. SaveWi bills from _cancerInfo.WiFee.
    ''' </summary>
    Public Sub SetWiIndex1_Fee(fee As String)
        _wiIndex1.Fee = fee
    End Sub

    Public Sub SetWiIndex1_PanJeung(panjeung As String)
        _wiIndex1.PanJeung = panjeung
    End Sub

    Public Sub SetWiIndex1_Reusable(reusable As String)
        _wiIndex1.Reusable = reusable
    End Sub

    Public Sub SetWiIndex1_Cancer7_1_1(cancer7_1_1 As String)
        _wiIndex1.Cancer7_1_1 = cancer7_1_1
    End Sub

    Public Sub SetWiIndex1_Cancer7_1_2(cancer7_1_2 As String)
        _wiIndex1.Cancer7_1_2 = cancer7_1_2
    End Sub

    Public Sub SetWiIndex1_Cancer7_1_3(cancer7_1_3 As String)
        _wiIndex1.Cancer7_1_3 = cancer7_1_3
    End Sub

    Public Sub SetWiIndex1_Cancer7_2(cancer7_2 As String)
        _wiIndex1.Cancer7_2 = cancer7_2
    End Sub

    Public Sub SetWiIndex1_Cancer7_3(cancer7_3 As String)
        _wiIndex1.Cancer7_3 = cancer7_3
    End Sub

    Public Sub SetWiIndex1_Cancer7_4(cancer7_4 As String)
        _wiIndex1.Cancer7_4 = cancer7_4
    End Sub

    Public Sub SetWiIndex1_Cancer7_5(cancer7_5 As String)
        _wiIndex1.Cancer7_5 = cancer7_5
    End Sub

    Public Sub SetWiIndex1_Cancer7_6(cancer7_6 As String)
        _wiIndex1.Cancer7_6 = cancer7_6
    End Sub

    Public Sub SetWiIndex1_Cancer7_7(cancer7_7 As String)
        _wiIndex1.Cancer7_7 = cancer7_7
    End Sub

    Public Sub SetWiIndex1_Cancer7_8(cancer7_8 As String)
        _wiIndex1.Cancer7_8 = cancer7_8
    End Sub

    Public Sub SetWiIndex1_Cancer7_9(cancer7_9 As String)
        _wiIndex1.Cancer7_9 = cancer7_9
    End Sub

    Public Sub SetWiIndex1_Cancer7_10_1(cancer7_10_1 As String)
        _wiIndex1.Cancer7_10_1 = cancer7_10_1
    End Sub

    Public Sub SetWiIndex1_Cancer7_10_2(cancer7_10_2 As String)
        _wiIndex1.Cancer7_10_2 = cancer7_10_2
    End Sub

    Public Sub SetWiIndex1_Cancer7_11(cancer7_11 As String)
        _wiIndex1.Cancer7_11 = cancer7_11
    End Sub

    Public Sub SetWiIndex1_Cancer7_11Text(cancer7_11Text As String)
        _wiIndex1.Cancer7_11Text = cancer7_11Text
    End Sub

    Public Sub SetWiIndex1_Etc8_1(etc8_1 As String)
        _wiIndex1.Etc8_1 = etc8_1
    End Sub

    Public Sub SetWiIndex1_Etc8_2(etc8_2 As String)
        _wiIndex1.Etc8_2 = etc8_2
    End Sub

    Public Sub SetWiIndex1_Etc8_3(etc8_3 As String)
        _wiIndex1.Etc8_3 = etc8_3
    End Sub

    Public Sub SetWiIndex1_Etc8_4(etc8_4 As String)
        _wiIndex1.Etc8_4 = etc8_4
    End Sub

    Public Sub SetWiIndex1_Etc8_5(etc8_5 As String)
        _wiIndex1.Etc8_5 = etc8_5
    End Sub

    Public Sub SetWiIndex1_Etc8_6(etc8_6 As String)
        _wiIndex1.Etc8_6 = etc8_6
    End Sub

    Public Sub SetWiIndex1_Etc8_7(etc8_7 As String)
        _wiIndex1.Etc8_7 = etc8_7
    End Sub

    Public Sub SetWiIndex1_Etc8_8(etc8_8 As String)
        _wiIndex1.Etc8_8 = etc8_8
    End Sub

    Public Sub SetWiIndex1_Etc8_8Text(etc8_8Text As String)
        _wiIndex1.Etc8_8Text = etc8_8Text
    End Sub

#End Region

#End Region

#Region "간암 Logic "


    ''' <summary>
    ''' Same guards as LoadWi. LoadGan1 runs last, so its _cancerInfo read is the one the controller
    ''' keeps.
    ''' </summary>
    Public Sub LoadGan()
        ' Example: if LoadInjuk was never called, _inJuk is Nothing and this returns before either
        ' half is read.
        If _inJuk Is Nothing Then Exit Sub
        If _inJuk?.Auto <= 0 Then Exit Sub

        ' LoadGan0 also replaces _cancerInfo, and its instance is superseded by the call that
        ' follows.
        LoadGan0()   '간암 상반기
        LoadGan1()   '간암 하반기
    End Sub


    '수검자 간암 상반기 데이터 불러오기
    Public Sub LoadGan0()
        ' Gubun "08" keys index0 and "11" keys index1. A missing row becomes a new in-memory
        ' record with the same Eiauto and Gubun.
        Dim ganIndex0 = ExamGanRepository.FindByEiAuto(_inJuk.Auto, "08")
        If ganIndex0 Is Nothing Then
            ' Eiauto and Gubun mirror the arguments of the lookup just made.
            ganIndex0 = New ExamGanModel() With {.Eiauto = _inJuk.Auto, .Gubun = "08", .InUser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        ' Found records are stamped with the current user as well, the same as in the stomach
        ' loads.
        ganIndex0.InUser = MUsrR.ID
        ganIndex0.UpUser = MUsrR.ID

        ' Shared with every other exam type, so unsaved edits on the previous instance are dropped
        ' here.
        _cancerInfo = cancerInfo
        _ganIndex0 = ganIndex0
        _prevGanIndex0 = ganIndex0.DeepCopy

        ' The liver events pass only the exam record and no cancerInfo.
        RaiseEvent OnGanLoadedIndex0(_ganIndex0)
    End Sub

    '수검자 간암 하반기 데이터 불러오기
    Public Sub LoadGan1()

        ' Gubun "11" selects the second-half record for the same patient.
        Dim ganIndex1 = ExamGanRepository.FindByEiAuto(_inJuk.Auto, "11")
        If ganIndex1 Is Nothing Then
            ganIndex1 = New ExamGanModel() With {.Eiauto = _inJuk.Auto, .Gubun = "11", .InUser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        ganIndex1.InUser = MUsrR.ID
        ganIndex1.UpUser = MUsrR.ID

        _cancerInfo = cancerInfo
        _ganIndex1 = ganIndex1
        _prevGanIndex1 = ganIndex1.DeepCopy

        ' Handlers receive only _ganIndex1. Prior and fee reach _cancerInfo through the index
        ' setters, which copy them there.
        RaiseEvent OnGanLoadedIndex1(_ganIndex1)
    End Sub
    ''' <summary>
    ''' Any page other than 상반기 returns index1.
    ''' </summary>
    Public Function LoadGanModel() As ExamGanModel
        Select Case _sub간암.SelPage
            Case Sub간암SelPage.상반기
                ' The record returned is the live field, not a copy, so edits through it are what
                ' Savegan stores.
                Return _ganIndex0
            Case Else
                ' Example: a page value that is neither 상반기 nor 하반기 also gets _ganIndex1, even
                ' though Savegan has no branch for that page.
                Return _ganIndex1
        End Select
    End Function
    '수검자 간암 검사 저장
    Public Function Savegan(Optional isSave As Boolean = False) As Boolean
        ' Same order as SaveWi: status gate, validation on confirm, record, status, billing, then
        ' _cancerInfo. Unlike the stomach exam, the two halves bill under different codes, "D4"
        ' and "D6", and each has its own fee field.
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' The label reads 간암(하반기) for any page that is not 상반기, which matches LoadGanModel's
        ' choice of record.
        Dim message As String = If(_sub간암.SelPage = Sub간암SelPage.상반기, "간암(상반기)", "간암(하반기)")

        ' Only two pages have a branch. Any other page skips the record, status and billing but
        ' still saves _cancerInfo and shows the message.
        Select Case _sub간암.SelPage
            Case Sub간암SelPage.상반기
                ' Checks only the GanUp status column.
                If Not StatusPanJeung(status.GanUp, message) Then Return False

                If isSave Then RaiseEvent OnGanValidate(_ganIndex0)
                ' Saved after validation handlers have had their chance to change _ganIndex0.
                ExamGanRepository.Save(_ganIndex0)

                If isSave Then
                    ' "20" marks the first half as confirmed, so the next save of this half goes
                    ' through the prompt in StatusPanJeung.
                    ExamStatusRepository.SaveGanUp(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveGanUp(_inJuk.Auto, "10")
                End If

                ' GanupFee is kept equal to _ganIndex0.Fee by SetGanIndex0_Fee.
                GumjinCost(_gumJin, _inJuk, "D4", _sub간암.SelPage.ToSubCode, ClaimGan(_ganIndex0), Costfee(_cancerInfo.GanupFee, _ganIndex0.Ymd), False, False)

            Case Sub간암SelPage.하반기
                ' Checks the GanDown column, so each half is gated and confirmed on its own.
                If Not StatusPanJeung(status.GanDown, message) Then Return False

                If isSave Then RaiseEvent OnGanValidate(_ganIndex1)
                ExamGanRepository.Save(_ganIndex1)

                If isSave Then
                    ExamStatusRepository.SaveGanDown(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveGanDown(_inJuk.Auto, "10")
                End If

                ' GandownFee is kept equal to _ganIndex1.Fee by SetGanIndex1_Fee.
                GumjinCost(_gumJin, _inJuk, "D6", _sub간암.SelPage.ToSubCode, ClaimGan(_ganIndex1), Costfee(_cancerInfo.GandownFee, _ganIndex1.Ymd), False, False)
        End Select
        ExamCancerInfoRepository.Save(_cancerInfo)

        If isSave Then
            Msg($"[{message}] 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Else
            Msg($"[{message}]이 저장되었습니다..!!", MessageBoxButtons.OK, 1, "")
        End If
        Return True
    End Function

    '간암 데이타 클리어
    Public Sub ClearGan()
        ' Views clear themselves in response. The controller keeps _ganIndex0, _ganIndex1 and
        ' _cancerInfo, so a save right after a clear still stores the old values unless the view
        ' pushes new ones through the setters.
        RaiseEvent OnGanClear()
    End Sub

#Region "간암 Gan0,Gan1"
    ''' <summary>
    ''' The setters in this region write into the current _ganIndex0, which LoadGan0 replaces.
    ''' LoadGan0 looks records up with Gubun "08".
    ''' </summary>
    Public Sub SetGanIndex0_Gubun(gubun As String)
        _ganIndex0.Gubun = gubun
    End Sub

    Public Sub SetGanIndex0_Ymd(ymd As String)
        ' Billing date for the first half, which Savegan passes to Costfee.
        _ganIndex0.Ymd = ymd
    End Sub

    Public Sub SetGanIndex0_PanYmd(panYmd As String)
        _ganIndex0.PanYmd = panYmd
    End Sub

    Public Sub SetGanIndex0_Place(place As String)
        _ganIndex0.Place = place
    End Sub

    ''' <summary>
    ''' Mirrored into _cancerInfo.GanupPrior, so a load must have run first or this throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub SetGanIndex0_Prior(prior As String)
        _ganIndex0.Prior = prior
        ' Written after the record, so a Nothing _cancerInfo throws with _ganIndex0.Prior already
        ' updated.
        _cancerInfo.GanupPrior = prior
    End Sub

    ''' <summary>
    ''' Savegan bills from _cancerInfo.GanupFee, so the fee is copied there. Changing only
    ''' _ganIndex0.Fee would not change the billed amount.
    ''' </summary>
    Public Sub SetGanIndex0_Fee(fee As String)
        _ganIndex0.Fee = fee
        ' Example: SetGanIndex0_Fee("1") makes Savegan on 상반기 bill
        ' CancerClaimHoliDay(_ganIndex0.Ymd), while SetGanIndex0_Fee("2") makes it bill 0.
        _cancerInfo.GanupFee = fee
    End Sub

    Public Sub SetGanIndex0_Pwd(pwd As String)
        _ganIndex0.Pwd = pwd
    End Sub

    Public Sub SetGanIndex0_Doctor(doctor As String)
        _ganIndex0.Doctor = doctor
    End Sub

    Public Sub SetGanIndex0_Meonheo(meonheo As String)
        _ganIndex0.Meonheo = meonheo
    End Sub

    Public Sub SetGanIndex0_PanDoctor(panDoctor As String)
        _ganIndex0.PanDoctor = panDoctor
    End Sub

    Public Sub SetGanIndex0_PanMeonheo(panMeonheo As String)
        _ganIndex0.PanMeonheo = panMeonheo
    End Sub

    Public Sub SetGanIndex0_Panjumin(panjumin As String)
        _ganIndex0.Panjumin = panjumin
    End Sub

    Public Sub SetGanIndex0_AFP(afp As String)
        _ganIndex0.AFP = afp
    End Sub

    Public Sub SetGanIndex0_General(general As String)
        _ganIndex0.General = general
    End Sub

    Public Sub SetGanIndex0_PrecisionValue(precisionValue As String)
        _ganIndex0.PrecisionValue = precisionValue
    End Sub

    Public Sub SetGanIndex0_PrecisionUnit(precisionUnit As String)
        _ganIndex0.PrecisionUnit = precisionUnit
    End Sub

    Public Sub SetGanIndex0_Standards(standards As String)
        _ganIndex0.Standards = standards
    End Sub

    Public Sub SetGanIndex0_Sogyeon1(sogyeon1 As String)
        _ganIndex0.Sogyeon1 = sogyeon1
    End Sub

    Public Sub SetGanIndex0_Sogyeon2(sogyeon2 As String)
        _ganIndex0.Sogyeon2 = sogyeon2
    End Sub

    Public Sub SetGanIndex0_Sogyeon3(sogyeon3 As String)
        _ganIndex0.Sogyeon3 = sogyeon3
    End Sub

    Public Sub SetGanIndex0_Sogyeon4(sogyeon4 As String)
        _ganIndex0.Sogyeon4 = sogyeon4
    End Sub

    Public Sub SetGanIndex0_Sogyeon5(sogyeon5 As String)
        _ganIndex0.Sogyeon5 = sogyeon5
    End Sub

    Public Sub SetGanIndex0_Sogyeon6(sogyeon6 As String)
        _ganIndex0.Sogyeon6 = sogyeon6
    End Sub

    Public Sub SetGanIndex0_Sogyeon7(sogyeon7 As String)
        _ganIndex0.Sogyeon7 = sogyeon7
    End Sub

    Public Sub SetGanIndex0_Liver1_1(liver1_1 As String)
        _ganIndex0.Liver1_1 = liver1_1
    End Sub

    Public Sub SetGanIndex0_Liver1_2(liver1_2 As String)
        _ganIndex0.Liver1_2 = liver1_2
    End Sub

    Public Sub SetGanIndex0_Liver1_3(liver1_3 As String)
        _ganIndex0.Liver1_3 = liver1_3
    End Sub

    Public Sub SetGanIndex0_Liver1_4(liver1_4 As String)
        _ganIndex0.Liver1_4 = liver1_4
    End Sub

    Public Sub SetGanIndex0_Liver1_5(liver1_5 As String)
        _ganIndex0.Liver1_5 = liver1_5
    End Sub

    Public Sub SetGanIndex0_Liver1_6(liver1_6 As String)
        _ganIndex0.Liver1_6 = liver1_6
    End Sub

    Public Sub SetGanIndex0_Liver1_7(liver1_7 As String)
        _ganIndex0.Liver1_7 = liver1_7
    End Sub

    Public Sub SetGanIndex0_Liver1_8(liver1_8 As String)
        _ganIndex0.Liver1_8 = liver1_8
    End Sub

    Public Sub SetGanIndex0_Liver2_1(liver2_1 As String)
        _ganIndex0.Liver2_1 = liver2_1
    End Sub

    Public Sub SetGanIndex0_Liver2_2(liver2_2 As String)
        _ganIndex0.Liver2_2 = liver2_2
    End Sub

    Public Sub SetGanIndex0_Liver2_3(liver2_3 As String)
        _ganIndex0.Liver2_3 = liver2_3
    End Sub

    Public Sub SetGanIndex0_Liver2_4(liver2_4 As String)

        _ganIndex0.Liver2_4 = liver2_4
    End Sub

    Public Sub SetGanIndex0_Liver2_5(liver2_5 As String)
        _ganIndex0.Liver2_5 = liver2_5
    End Sub

    Public Sub SetGanIndex0_Liver2_6(liver2_6 As String)
        _ganIndex0.Liver2_6 = liver2_6
    End Sub

    Public Sub SetGanIndex0_Liver2_7(liver2_7 As String)
        _ganIndex0.Liver2_7 = liver2_7
    End Sub

    Public Sub SetGanIndex0_Liver2_8(liver2_8 As String)
        _ganIndex0.Liver2_8 = liver2_8
    End Sub

    ''' <summary>
    ''' Takes Decimal, unlike the text setters around it.
    ''' </summary>
    Public Sub SetGanIndex0_LesionSize1(lesionSize1 As Decimal)
        ' A Decimal cannot be Nothing, so a value is stored on every call. Blank input has to be
        ' turned into a number by the caller.
        _ganIndex0.LesionSize1 = lesionSize1
    End Sub
    Public Sub SetGanIndex0_LesionSize2(lesionSize2 As Decimal)
        _ganIndex0.LesionSize2 = lesionSize2
    End Sub

    Public Sub SetGanIndex0_LesionSize3(lesionSize3 As Decimal)
        _ganIndex0.LesionSize3 = lesionSize3
    End Sub

    Public Sub SetGanIndex0_Etc1(etc1 As String)
        _ganIndex0.Etc1 = etc1
    End Sub

    Public Sub SetGanIndex0_Etc2(etc2 As String)
        _ganIndex0.Etc2 = etc2
    End Sub

    Public Sub SetGanIndex0_Etc3(etc3 As String)
        _ganIndex0.Etc3 = etc3
    End Sub

    Public Sub SetGanIndex0_Etc4(etc4 As String)
        _ganIndex0.Etc4 = etc4
    End Sub

    Public Sub SetGanIndex0_Etc5(etc5 As String)
        _ganIndex0.Etc5 = etc5
    End Sub

    Public Sub SetGanIndex0_Etc6(etc6 As String)
        _ganIndex0.Etc6 = etc6
    End Sub

    Public Sub SetGanIndex0_Etc6Text(etc6Text As String)
        _ganIndex0.Etc6Text = etc6Text
    End Sub

    Public Sub SetGanIndex0_Etc7(etc7 As String)
        _ganIndex0.Etc7 = etc7
    End Sub

    Public Sub SetGanIndex0_Etc7Text(etc7Text As String)
        _ganIndex0.Etc7Text = etc7Text
    End Sub

    Public Sub SetGanIndex0_PanGubun(panGubun As String)
        _ganIndex0.PanGubun = panGubun
    End Sub

    Public Sub SetGanIndex0_PanText(panText As String)
        _ganIndex0.PanText = panText
    End Sub

    Public Sub SetGanIndex0_Memo(memo As String)
        _ganIndex0.Memo = memo
    End Sub

#End Region

#Region "간암 ganup,gandown"
    ''' <summary>
    ''' Same rules as the index0 setters, applied to _ganIndex1. LoadGan1 looks records up with
    ''' Gubun "11".
    ''' </summary>
    Public Sub SetGanIndex1_Gubun(gubun As String)
        _ganIndex1.Gubun = gubun
    End Sub

    Public Sub SetGanIndex1_Ymd(ymd As String)
        ' Billing date for the second half.
        _ganIndex1.Ymd = ymd
    End Sub

    Public Sub SetGanIndex1_PanYmd(panYmd As String)
        _ganIndex1.PanYmd = panYmd
    End Sub

    Public Sub SetGanIndex1_Place(place As String)
        _ganIndex1.Place = place
    End Sub

    ''' <summary>
    ''' Mirrored into _cancerInfo.GandownPrior. A load must have run first.
    ''' </summary>
    Public Sub SetGanIndex1_Prior(prior As String)
        _ganIndex1.Prior = prior
        ' Same order as the first-half prior setter: the record is updated before _cancerInfo is
        ' touched.
        _cancerInfo.GandownPrior = prior
    End Sub

    ''' <summary>
    ''' Savegan bills the second half from _cancerInfo.GandownFee, so the fee is copied there as
    ''' well.
    ''' </summary>
    Public Sub SetGanIndex1_Fee(fee As String)
        _ganIndex1.Fee = fee
        ' GandownFee is independent of GanupFee, so the two halves can be billed differently.
        ' Example: GanupFee "1" and GandownFee "0" bill the first half and send 0 for the second.
        _cancerInfo.GandownFee = fee
    End Sub

    Public Sub SetGanIndex1_Pwd(pwd As String)
        _ganIndex1.Pwd = pwd
    End Sub

    Public Sub SetGanIndex1_Doctor(doctor As String)
        _ganIndex1.Doctor = doctor
    End Sub

    Public Sub SetGanIndex1_Meonheo(meonheo As String)
        _ganIndex1.Meonheo = meonheo
    End Sub

    Public Sub SetGanIndex1_PanDoctor(panDoctor As String)
        _ganIndex1.PanDoctor = panDoctor
    End Sub

    Public Sub SetGanIndex1_PanMeonheo(panMeonheo As String)
        _ganIndex1.PanMeonheo = panMeonheo
    End Sub

    Public Sub SetGanIndex1_Panjumin(panjumin As String)
        _ganIndex1.Panjumin = panjumin
    End Sub
    Public Sub SetGanIndex1_AFP(afp As String)
        _ganIndex1.AFP = afp
    End Sub

    Public Sub SetGanIndex1_General(general As String)
        _ganIndex1.General = general
    End Sub

    Public Sub SetGanIndex1_PrecisionValue(precisionValue As String)
        _ganIndex1.PrecisionValue = precisionValue
    End Sub

    Public Sub SetGanIndex1_PrecisionUnit(precisionUnit As String)
        _ganIndex1.PrecisionUnit = precisionUnit
    End Sub

    Public Sub SetGanIndex1_Standards(standards As String)
        _ganIndex1.Standards = standards
    End Sub

    Public Sub SetGanIndex1_Sogyeon1(sogyeon1 As String)
        _ganIndex1.Sogyeon1 = sogyeon1
    End Sub

    Public Sub SetGanIndex1_Sogyeon2(sogyeon2 As String)
        _ganIndex1.Sogyeon2 = sogyeon2
    End Sub

    Public Sub SetGanIndex1_Sogyeon3(sogyeon3 As String)
        _ganIndex1.Sogyeon3 = sogyeon3
    End Sub

    Public Sub SetGanIndex1_Sogyeon4(sogyeon4 As String)
        _ganIndex1.Sogyeon4 = sogyeon4
    End Sub

    Public Sub SetGanIndex1_Sogyeon5(sogyeon5 As String)
        _ganIndex1.Sogyeon5 = sogyeon5
    End Sub

    Public Sub SetGanIndex1_Sogyeon6(sogyeon6 As String)
        _ganIndex1.Sogyeon6 = sogyeon6
    End Sub

    Public Sub SetGanIndex1_Sogyeon7(sogyeon7 As String)
        _ganIndex1.Sogyeon7 = sogyeon7
    End Sub

    Public Sub SetGanIndex1_Liver1_1(liver1_1 As String)
        _ganIndex1.Liver1_1 = liver1_1
    End Sub

    Public Sub SetGanIndex1_Liver1_2(liver1_2 As String)
        _ganIndex1.Liver1_2 = liver1_2
    End Sub

    Public Sub SetGanIndex1_Liver1_3(liver1_3 As String)

        _ganIndex1.Liver1_3 = liver1_3
    End Sub

    Public Sub SetGanIndex1_Liver1_4(liver1_4 As String)
        _ganIndex1.Liver1_4 = liver1_4
    End Sub

    Public Sub SetGanIndex1_Liver1_5(liver1_5 As String)
        _ganIndex1.Liver1_5 = liver1_5
    End Sub

    Public Sub SetGanIndex1_Liver1_6(liver1_6 As String)
        _ganIndex1.Liver1_6 = liver1_6
    End Sub


    Public Sub SetGanIndex1_Liver1_7(liver1_7 As String)
        _ganIndex1.Liver1_7 = liver1_7
    End Sub

    Public Sub SetGanIndex1_Liver1_8(liver1_8 As String)

        _ganIndex1.Liver1_8 = liver1_8
    End Sub

    Public Sub SetGanIndex1_Liver2_1(liver2_1 As String)
        _ganIndex1.Liver2_1 = liver2_1
    End Sub


    Public Sub SetGanIndex1_Liver2_2(liver2_2 As String)
        _ganIndex1.Liver2_2 = liver2_2
    End Sub

    Public Sub SetGanIndex1_Liver2_3(liver2_3 As String)
        _ganIndex1.Liver2_3 = liver2_3
    End Sub

    Public Sub SetGanIndex1_Liver2_4(liver2_4 As String)
        _ganIndex1.Liver2_4 = liver2_4
    End Sub

    Public Sub SetGanIndex1_Liver2_5(liver2_5 As String)
        _ganIndex1.Liver2_5 = liver2_5
    End Sub

    Public Sub SetGanIndex1_Liver2_6(liver2_6 As String)

        _ganIndex1.Liver2_6 = liver2_6
    End Sub

    Public Sub SetGanIndex1_Liver2_7(liver2_7 As String)
        _ganIndex1.Liver2_7 = liver2_7
    End Sub

    Public Sub SetGanIndex1_Liver2_8(liver2_8 As String)
        _ganIndex1.Liver2_8 = liver2_8
    End Sub
    ''' <summary>
    ''' Decimal, like the first-half lesion sizes.
    ''' </summary>
    Public Sub SetGanIndex1_LesionSize1(lesionSize1 As Decimal)
        _ganIndex1.LesionSize1 = lesionSize1
    End Sub
    Public Sub SetGanIndex1_LesionSize2(lesionSize2 As Decimal)
        _ganIndex1.LesionSize2 = lesionSize2
    End Sub
    Public Sub SetGanIndex1_LesionSize3(lesionSize3 As Decimal)
        _ganIndex1.LesionSize3 = lesionSize3
    End Sub

    Public Sub SetGanIndex1_Etc1(etc1 As String)
        _ganIndex1.Etc1 = etc1
    End Sub

    Public Sub SetGanIndex1_Etc2(etc2 As String)
        _ganIndex1.Etc2 = etc2
    End Sub

    Public Sub SetGanIndex1_Etc3(etc3 As String)
        _ganIndex1.Etc3 = etc3
    End Sub

    Public Sub SetGanIndex1_Etc4(etc4 As String)
        _ganIndex1.Etc4 = etc4
    End Sub

    Public Sub SetGanIndex1_Etc5(etc5 As String)
        _ganIndex1.Etc5 = etc5
    End Sub

    Public Sub SetGanIndex1_Etc6(etc6 As String)
        _ganIndex1.Etc6 = etc6
    End Sub

    Public Sub SetGanIndex1_Etc6Text(etc6Text As String)
        _ganIndex1.Etc6Text = etc6Text
    End Sub

    Public Sub SetGanIndex1_Etc7(etc7 As String)
        _ganIndex1.Etc7 = etc7
    End Sub

    Public Sub SetGanIndex1_Etc7Text(etc7Text As String)
        _ganIndex1.Etc7Text = etc7Text
    End Sub

    Public Sub SetGanIndex1_PanGubun(panGubun As String)
        _ganIndex1.PanGubun = panGubun
    End Sub

    Public Sub SetGanIndex1_PanText(panText As String)
        _ganIndex1.PanText = panText
    End Sub

    Public Sub SetGanIndex1_Memo(memo As String)
        _ganIndex1.Memo = memo
    End Sub

#End Region


#End Region

#Region "대장 Logic"

    '수검자 대장암 분변잠혈검사 , 내시경 데이터 불러오기
    Public Sub LoadDaejang()
        ' Same guards as LoadWi. LoadDaejang1 runs last, so its _cancerInfo read is the one the
        ' controller keeps.
        If _inJuk Is Nothing Then Exit Sub
        ' Both colon loads depend on this guard. Calling LoadDaejang0 or LoadDaejang1 directly
        ' skips it.
        If _inJuk?.Auto <= 0 Then Exit Sub

        ' Its _cancerInfo is replaced by LoadDaejang1 right after.
        LoadDaejang0()    '대장암 분변잠혈
        LoadDaejang1()    '대장암 내시경
    End Sub


    '수검자 대장암 분변잠혈검사 데이터 불러오기(daejang)
    Public Sub LoadDaejang0()
        ' Gubun "05" keys index0 and "17" keys index1. A missing row becomes a new in-memory
        ' record with the same Eiauto and Gubun.
        Dim daejangIndex0 = ExamDaejangRepository.FindByEiAuto(_inJuk.Auto, "05")
        If daejangIndex0 Is Nothing Then
            ' The property here is Inuser, spelled differently from the stomach and liver models.
            ' The stamping that follows sets the same property again.
            daejangIndex0 = New ExamDaeJangModel() With {.Eiauto = _inJuk.Auto, .Gubun = "05", .Inuser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        daejangIndex0.Inuser = MUsrR.ID
        daejangIndex0.Upuser = MUsrR.ID

        _cancerInfo = cancerInfo
        _daejangIndex0 = daejangIndex0
        _prevDaejangIndex0 = daejangIndex0.DeepCopy

        ' The cancerInfo handed to these handlers stops being the controller's instance once
        ' LoadDaejang1 runs.
        RaiseEvent OnDaejangLoadedIndex0(_daejangIndex0, _cancerInfo)
    End Sub

    '수검자 대장암 내시경검사 데이터 불러오기
    Public Sub LoadDaejang1()

        ' Looked up with Gubun "17". A missing row becomes a new record carrying that Gubun.
        Dim daejangIndex1 = ExamDaejangRepository.FindByEiAuto(_inJuk.Auto, "17")
        If daejangIndex1 Is Nothing Then
            daejangIndex1 = New ExamDaeJangModel() With {.Eiauto = _inJuk.Auto, .Gubun = "17", .Inuser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        daejangIndex1.Inuser = MUsrR.ID
        daejangIndex1.Upuser = MUsrR.ID

        ' This instance is the one SaveDaejang will write back.
        _cancerInfo = cancerInfo
        _daejangIndex1 = daejangIndex1
        _prevDaejangIndex1 = daejangIndex1.DeepCopy

        RaiseEvent OnDaejangLoadedIndex1(_daejangIndex1, _cancerInfo)
    End Sub

    '수검자 대장암  검사 저장
    Friend Function SaveDaejang(Optional isSave As Boolean = False) As Boolean
        ' Both colon pages bill under "D2" and share _cancerInfo.DaejangFee, so one fee covers
        ' either page. The order of steps matches SaveWi.
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' The label reads 대장암(내시경) for every page other than 분변잠혈.
        Dim message As String = If(_sub대장암.SelPage = Sub대장암SelPage.분변잠혈, "대장암(분변잠혈)", "대장암(내시경)")

        ' Only two pages have a branch. Any other page skips the record, status and billing but
        ' still saves _cancerInfo and shows the message.
        Select Case _sub대장암.SelPage
            Case Sub대장암SelPage.분변잠혈
                ' Gated on the DaegangBunbyeon column, which is the only status this page reads.
                If Not StatusPanJeung(status.DaegangBunbyeon, message) Then Return False

                ' Handlers see _daejangIndex0 and the shared _cancerInfo. A change they make to
                ' DaejangFee alters the amount billed below.
                If isSave Then RaiseEvent OnDaeJangValidate(_daejangIndex0, _cancerInfo)

                ExamDaejangRepository.Save(_daejangIndex0)

                If isSave Then
                    ' Example: "10" becomes "20" on confirmation, and DaegangNaesigyeong keeps its
                    ' value.
                    ExamStatusRepository.SaveDaegangBunbyeon(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveDaegangBunbyeon(_inJuk.Auto, "10")
                End If

                ' The last GumjinCost argument is True for colon and breast, and False for the
                ' other exams.
                GumjinCost(_gumJin, _inJuk, "D2", _sub대장암.SelPage.ToSubCode, ClaimDaejangBunbyeon(_daejangIndex0), Costfee(_cancerInfo.DaejangFee, _daejangIndex0.Ymd), False, True)

            Case Sub대장암SelPage.내시경
                ' Gated on DaegangNaesigyeong alone.
                If Not StatusPanJeung(status.DaegangNaesigyeong, message) Then Return False

                If isSave Then RaiseEvent OnDaeJangValidate(_daejangIndex1, _cancerInfo)
                ExamDaejangRepository.Save(_daejangIndex1)

                If isSave Then
                    ExamStatusRepository.SaveDaegangNaesigyeong(_inJuk.Auto, "20")
                Else
                    ExamStatusRepository.SaveDaegangNaesigyeong(_inJuk.Auto, "10")
                End If

                ' Uses the same DaejangFee as the 분변잠혈 branch, with the date from
                ' _daejangIndex1.Ymd. Example: DaejangFee "1" bills both pages, each by its own
                ' exam date.
                GumjinCost(_gumJin, _inJuk, "D2", _sub대장암.SelPage.ToSubCode, ClaimDaejangNaesigyeong(_daejangIndex1), Costfee(_cancerInfo.DaejangFee, _daejangIndex1.Ymd), False, True)

        End Select
        ExamCancerInfoRepository.Save(_cancerInfo)

        If isSave Then
            Msg($"[{message}] 결과 확정 되었습니다..!!", MessageBoxButtons.OK, 1, "")
        Else
            Msg($"[{message}]이 저장되었습니다..!!", MessageBoxButtons.OK, 1, "")
        End If
        Return True
    End Function

    ''' <summary>
    ''' Any page other than 분변잠혈 returns index1.
    ''' </summary>
    Public Function LoadDaejangModel(page As Sub대장암SelPage) As ExamDaeJangModel
        ' Uses the page argument, not _sub대장암, so it works before SetSub대장암 has run.
        Select Case page
            Case Sub대장암SelPage.분변잠혈
                ' Returns the live field, so the caller's edits go straight into what SaveDaejang
                ' stores.
                Return _daejangIndex0
            Case Else
                Return _daejangIndex1
        End Select
    End Function

    '수검자 대장암  데이터 클리어
    Public Sub ClearDaejang()
        ' The controller's colon records and DaejangFee are kept, and only views react.
        RaiseEvent OnDaejangClear()
    End Sub

    ''' <summary>
    ''' Partial update. A Nothing argument leaves its field unchanged, so a field cannot be cleared
    ''' to Nothing through this method. An empty string does overwrite. auto replaces the record's
    ''' Auto key.
    ''' </summary>
    Public Sub SetDaejang(selPage As Sub대장암SelPage,
                         Optional auto As Integer? = Nothing,
                      Optional ymd As String = Nothing,
                      Optional panYmd As String = Nothing,
                      Optional gubun As String = Nothing,
                      Optional place As String = Nothing,
                      Optional cheonggu As String = Nothing,
                      Optional prior As String = Nothing,
                      Optional fee As String = Nothing,
                      Optional pwd As String = Nothing,
                      Optional doctor As String = Nothing,
                      Optional meonheo As String = Nothing,
                      Optional pandoctor As String = Nothing,
                      Optional panmeonheo As String = Nothing,
                      Optional panjumin As String = Nothing,
                      Optional jindandoctor As String = Nothing,
                      Optional jindanmeonheo As String = Nothing,
                      Optional method As String = Nothing,
                      Optional result As String = Nothing,
                      Optional value As String = Nothing,
                      Optional chamgo As String = Nothing,
                      Optional jojic As String = Nothing,
                      Optional bowel As String = Nothing,
                      Optional caecum As String = Nothing,
                      Optional polyp As String = Nothing,
                      Optional jeolje As String = Nothing,
                      Optional materials As String = Nothing,
                      Optional sogyeon1 As String = Nothing,
                      Optional sogyeon1_1 As String = Nothing,
                      Optional sogyeon1_2 As String = Nothing,
                      Optional sogyeon1_3 As String = Nothing,
                      Optional sogyeon1_4 As String = Nothing,
                      Optional sogyeon1_5 As String = Nothing,
                      Optional sogyeon1_6 As String = Nothing,
                      Optional sogyeon1_7 As String = Nothing,
                      Optional sogyeon1_8 As String = Nothing,
                      Optional sogyeon1_9 As String = Nothing,
                      Optional sogyeon1_10 As String = Nothing,
                      Optional sogyeon2 As String = Nothing,
                      Optional sogyeon2_1 As String = Nothing,
                      Optional sogyeon2_2 As String = Nothing,
                      Optional sogyeon2_3 As String = Nothing,
                      Optional sogyeon2_4 As String = Nothing,
                      Optional sogyeon2_5 As String = Nothing,
                      Optional sogyeon2_6 As String = Nothing,
                      Optional sogyeon2_7 As String = Nothing,
                      Optional sogyeon2_8 As String = Nothing,
                      Optional sogyeon2_9 As String = Nothing,
                      Optional sogyeon2_10 As String = Nothing,
                      Optional sogyeon3 As String = Nothing,
                      Optional sogyeon3_1 As String = Nothing,
                      Optional sogyeon3_2 As String = Nothing,
                      Optional sogyeon3_3 As String = Nothing,
                      Optional sogyeon3_4 As String = Nothing,
                      Optional sogyeon3_5 As String = Nothing,
                      Optional sogyeon3_6 As String = Nothing,
                      Optional sogyeon3_7 As String = Nothing,
                      Optional sogyeon3_8 As String = Nothing,
                      Optional sogyeon3_9 As String = Nothing,
                      Optional sogyeon3_10 As String = Nothing,
                      Optional etc5_1 As String = Nothing,
                      Optional etc5_2 As String = Nothing,
                      Optional etc5_3 As String = Nothing,
                      Optional etc5_4 As String = Nothing,
                      Optional etc5_5 As String = Nothing,
                      Optional etc5_6 As String = Nothing,
                      Optional etc5_7 As String = Nothing,
                      Optional etc5_8 As String = Nothing,
                      Optional etc5_9 As String = Nothing,
                      Optional etc5_10 As String = Nothing,
                      Optional etc5_10Text As String = Nothing,
                      Optional pangubun As String = Nothing,
                      Optional pantext As String = Nothing,
                      Optional memo As String = Nothing,
                      Optional panjeung As String = Nothing,
                      Optional reusable As String = Nothing,
                      Optional cancer6_1_1 As String = Nothing,
                      Optional cancer6_1_2 As String = Nothing,
                      Optional cancer6_1_3 As String = Nothing,
                      Optional cancer6_2 As String = Nothing,
                      Optional cancer6_3 As String = Nothing,
                      Optional cancer6_4 As String = Nothing,
                      Optional cancer6_5 As String = Nothing,
                      Optional cancer6_6 As String = Nothing,
                      Optional cancer6_7 As String = Nothing,
                      Optional cancer6_8 As String = Nothing,
                      Optional cancer6_9 As String = Nothing,
                      Optional cancer6_10 As String = Nothing,
                      Optional cancer6_11 As String = Nothing,
                      Optional cancer6_11Text As String = Nothing,
                      Optional etc7_1 As String = Nothing,
                      Optional etc7_2 As String = Nothing,
                      Optional etc7_3 As String = Nothing,
                      Optional etc7_4 As String = Nothing,
                      Optional etc7_5 As String = Nothing,
                      Optional etc7_5Text As String = Nothing)
        ' Every page other than 분변잠혈 edits index1.
        Dim index = If(selPage = Sub대장암SelPage.분변잠혈, _daejangIndex0, _daejangIndex1)
        ' index refers to the field's own object, so every assignment lands directly in the record
        ' SaveDaejang stores and nothing is copied back. Example: selPage 내시경 with only ymd given
        ' changes _daejangIndex1.Ymd and nothing else.
        If auto.HasValue Then index.Auto = auto.Value
        If ymd IsNot Nothing Then index.Ymd = ymd
        If panYmd IsNot Nothing Then index.Panymd = panYmd
        If gubun IsNot Nothing Then index.Gubun = gubun
        If place IsNot Nothing Then index.Place = place
        ' Cheonggu, prior and fee are also written to _cancerInfo. Those fields are shared by both
        ' colon pages, and SaveDaejang bills either page from DaejangFee.
        If cheonggu IsNot Nothing Then
            index.Cheonggu = cheonggu
            ' A shared field, so setting cheonggu while editing one page also changes what the
            ' other page's save writes to _cancerInfo.
            _cancerInfo.DaejangCheonggu = cheonggu
        End If
        If prior IsNot Nothing Then
            index.Prior = prior
            _cancerInfo.DaejangPrior = prior
        End If
        If fee IsNot Nothing Then
            index.Fee = fee
            ' Example: SetDaejang(내시경, fee:="1") sets DaejangFee to "1". A later SaveDaejang on
            ' 분변잠혈 is then billed as well, though _daejangIndex0.Fee was not changed.
            _cancerInfo.DaejangFee = fee
        End If
        If pwd IsNot Nothing Then index.Pwd = pwd
        If doctor IsNot Nothing Then index.Doctor = doctor
        If meonheo IsNot Nothing Then index.Meonheo = meonheo
        If pandoctor IsNot Nothing Then index.Pandoctor = pandoctor
        If panmeonheo IsNot Nothing Then index.Panmeonheo = panmeonheo
        If panjumin IsNot Nothing Then index.Panjumin = panjumin
        If jindandoctor IsNot Nothing Then index.Jindandoctor = jindandoctor
        If jindanmeonheo IsNot Nothing Then index.Jindanmeonheo = jindanmeonheo
        If method IsNot Nothing Then index.Method = method
        If result IsNot Nothing Then index.Result = result
        If value IsNot Nothing Then index.Value = value
        If chamgo IsNot Nothing Then index.Chamgo = chamgo
        If jojic IsNot Nothing Then index.Jojic = jojic
        If bowel IsNot Nothing Then index.Bowel = bowel
        If caecum IsNot Nothing Then index.Caecum = caecum
        If polyp IsNot Nothing Then index.Polyp = polyp
        If jeolje IsNot Nothing Then index.Jeolje = jeolje
        If materials IsNot Nothing Then index.Materials = materials
        If sogyeon1 IsNot Nothing Then index.Sogyeon1 = sogyeon1
        If sogyeon1_1 IsNot Nothing Then index.Sogyeon1_1 = sogyeon1_1
        If sogyeon1_2 IsNot Nothing Then index.Sogyeon1_2 = sogyeon1_2
        If sogyeon1_3 IsNot Nothing Then index.Sogyeon1_3 = sogyeon1_3
        If sogyeon1_4 IsNot Nothing Then index.Sogyeon1_4 = sogyeon1_4
        If sogyeon1_5 IsNot Nothing Then index.Sogyeon1_5 = sogyeon1_5
        If sogyeon1_6 IsNot Nothing Then index.Sogyeon1_6 = sogyeon1_6
        If sogyeon1_7 IsNot Nothing Then index.Sogyeon1_7 = sogyeon1_7
        If sogyeon1_8 IsNot Nothing Then index.Sogyeon1_8 = sogyeon1_8
        If sogyeon1_9 IsNot Nothing Then index.Sogyeon1_9 = sogyeon1_9
        If sogyeon1_10 IsNot Nothing Then index.Sogyeon1_10 = sogyeon1_10
        If sogyeon2 IsNot Nothing Then index.Sogyeon2 = sogyeon2
        If sogyeon2_1 IsNot Nothing Then index.Sogyeon2_1 = sogyeon2_1
        If sogyeon2_2 IsNot Nothing Then index.Sogyeon2_2 = sogyeon2_2
        If sogyeon2_3 IsNot Nothing Then index.Sogyeon2_3 = sogyeon2_3
        If sogyeon2_4 IsNot Nothing Then index.Sogyeon2_4 = sogyeon2_4
        If sogyeon2_5 IsNot Nothing Then index.Sogyeon2_5 = sogyeon2_5
        If sogyeon2_6 IsNot Nothing Then index.Sogyeon2_6 = sogyeon2_6
        If sogyeon2_7 IsNot Nothing Then index.Sogyeon2_7 = sogyeon2_7
        If sogyeon2_8 IsNot Nothing Then index.Sogyeon2_8 = sogyeon2_8
        If sogyeon2_9 IsNot Nothing Then index.Sogyeon2_9 = sogyeon2_9
        If sogyeon2_10 IsNot Nothing Then index.Sogyeon2_10 = sogyeon2_10
        If sogyeon3 IsNot Nothing Then index.Sogyeon3 = sogyeon3
        If sogyeon3_1 IsNot Nothing Then index.Sogyeon3_1 = sogyeon3_1
        If sogyeon3_2 IsNot Nothing Then index.Sogyeon3_2 = sogyeon3_2
        If sogyeon3_3 IsNot Nothing Then index.Sogyeon3_3 = sogyeon3_3
        If sogyeon3_4 IsNot Nothing Then index.Sogyeon3_4 = sogyeon3_4
        If sogyeon3_5 IsNot Nothing Then index.Sogyeon3_5 = sogyeon3_5
        If sogyeon3_6 IsNot Nothing Then index.Sogyeon3_6 = sogyeon3_6
        If sogyeon3_7 IsNot Nothing Then index.Sogyeon3_7 = sogyeon3_7
        If sogyeon3_8 IsNot Nothing Then index.Sogyeon3_8 = sogyeon3_8
        If sogyeon3_9 IsNot Nothing Then index.Sogyeon3_9 = sogyeon3_9
        If sogyeon3_10 IsNot Nothing Then index.Sogyeon3_10 = sogyeon3_10
        If etc5_1 IsNot Nothing Then index.Etc5_1 = etc5_1
        If etc5_2 IsNot Nothing Then index.Etc5_2 = etc5_2
        If etc5_3 IsNot Nothing Then index.Etc5_3 = etc5_3
        If etc5_4 IsNot Nothing Then index.Etc5_4 = etc5_4
        If etc5_5 IsNot Nothing Then index.Etc5_5 = etc5_5
        If etc5_6 IsNot Nothing Then index.Etc5_6 = etc5_6
        If etc5_7 IsNot Nothing Then index.Etc5_7 = etc5_7
        If etc5_8 IsNot Nothing Then index.Etc5_8 = etc5_8
        If etc5_9 IsNot Nothing Then index.Etc5_9 = etc5_9
        If etc5_10 IsNot Nothing Then index.Etc5_10 = etc5_10
        If etc5_10Text IsNot Nothing Then index.Etc5_10Text = etc5_10Text
        If pangubun IsNot Nothing Then index.Pangubun = pangubun
        If pantext IsNot Nothing Then index.Pantext = pantext
        If memo IsNot Nothing Then index.Memo = memo
        If panjeung IsNot Nothing Then index.Panjeung = panjeung
        If reusable IsNot Nothing Then index.Reusable = reusable
        If cancer6_1_1 IsNot Nothing Then index.Cancer6_1_1 = cancer6_1_1
        If cancer6_1_2 IsNot Nothing Then index.Cancer6_1_2 = cancer6_1_2
        If cancer6_1_3 IsNot Nothing Then index.Cancer6_1_3 = cancer6_1_3
        If cancer6_2 IsNot Nothing Then index.Cancer6_2 = cancer6_2
        If cancer6_3 IsNot Nothing Then index.Cancer6_3 = cancer6_3
        If cancer6_4 IsNot Nothing Then index.Cancer6_4 = cancer6_4
        If cancer6_5 IsNot Nothing Then index.Cancer6_5 = cancer6_5
        If cancer6_6 IsNot Nothing Then index.Cancer6_6 = cancer6_6
        If cancer6_7 IsNot Nothing Then index.Cancer6_7 = cancer6_7
        If cancer6_8 IsNot Nothing Then index.Cancer6_8 = cancer6_8
        If cancer6_9 IsNot Nothing Then index.Cancer6_9 = cancer6_9
        If cancer6_10 IsNot Nothing Then index.Cancer6_10 = cancer6_10
        If cancer6_11 IsNot Nothing Then index.Cancer6_11 = cancer6_11
        If cancer6_11Text IsNot Nothing Then index.Cancer6_11Text = cancer6_11Text
        If etc7_1 IsNot Nothing Then index.Etc7_1 = etc7_1
        If etc7_2 IsNot Nothing Then index.Etc7_2 = etc7_2
        If etc7_3 IsNot Nothing Then index.Etc7_3 = etc7_3
        If etc7_4 IsNot Nothing Then index.Etc7_4 = etc7_4
        If etc7_5 IsNot Nothing Then index.Etc7_5 = etc7_5
        ' Only cheonggu, prior and fee touch _cancerInfo, so only those three need a prior load.
        ' The remaining assignments touch the record alone.
        If etc7_5Text IsNot Nothing Then index.Etc7_5Text = etc7_5Text
    End Sub

#End Region

#Region "유방 Logic"

    '수검자 유방암  검사 데이터 불러오기
    Public Sub LoadYubang()
        ' One breast record per patient, looked up without a Gubun. The same guards as LoadWi
        ' apply.
        If _inJuk Is Nothing Then Exit Sub
        If _inJuk?.Auto <= 0 Then Exit Sub

        Dim yubang = ExamYubangRepository.FindByEiAuto(_inJuk.Auto)
        If yubang Is Nothing Then
            ' A new record gets Eiauto and Inuser only. Its Auto stays at the model default unless
            ' SetYubang passes auto.
            yubang = New ExamYubangModel() With {.Eiauto = _inJuk.Auto, .Inuser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        yubang.Inuser = MUsrR.ID
        yubang.Upuser = MUsrR.ID

        ' Replaces the shared instance, so unsaved fee and prior edits for other exam types on the
        ' old object are dropped.
        _cancerInfo = cancerInfo
        _yubang = yubang
        _prevYubang = yubang.DeepCopy
        RaiseEvent OnYubangLoaded(_yubang, _cancerInfo)

    End Sub

    '수검자 유방암  검사 저장
    Friend Function SaveYubang(Optional isSave As Boolean = False) As Boolean
        ' Here validation handlers run before the status gate, so they run even when the gate then
        ' refuses. No message is shown on success. Billing uses "D3" with subcode "06".
        If isSave Then RaiseEvent OnYubangValidate(_yubang, _cancerInfo)

        ' Read after the validation event, so handlers cannot change which status is checked. They
        ' can only change the data stored if the gate passes.
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' A refusal here keeps any changes handlers made in memory but writes nothing.
        If Not StatusPanJeung(status.Yubang, "유방암") Then Return False

        ExamYubangRepository.Save(_yubang)

        If isSave Then
            ' Example: "10" becomes "20" on confirmation.
            ExamStatusRepository.SaveYubang(_inJuk.Auto, "20")
        Else
            ExamStatusRepository.SaveYubang(_inJuk.Auto, "10")
        End If

        ' The subcode is the fixed "06" rather than coming from a page, since this exam has no
        ' page source.
        GumjinCost(_gumJin, _inJuk, "D3", "06", ClaimYubang(_yubang), Costfee(_cancerInfo.YubangFee, _yubang.Ymd), False, True)
        ' Stores the YubangPrior and YubangFee set by SetYubang, along with every other field of
        ' the shared model.
        ExamCancerInfoRepository.Save(_cancerInfo)
        ' On success this returns True with no dialog, unlike SaveWi, Savegan and SaveDaejang.
        Return True
    End Function

    '수검자 유방암  데이터 클리어
    Public Sub ClearYubang()
        ' As with the other clear methods, _yubang keeps its values for a later save.
        RaiseEvent OnYubangClear()
    End Sub

    ''' <summary>
    ''' Partial update with the same Nothing rule as SetDaejang. auto and eiauto overwrite the keys
    ''' of the record that LoadYubang found or created.
    ''' </summary>
    Public Sub SetYubang(Optional auto As System.Nullable(Of Integer) = Nothing,
        Optional eiauto As System.Nullable(Of Integer) = Nothing,
        Optional ymd As String = Nothing,
        Optional panymd As String = Nothing,
        Optional place As String = Nothing,
        Optional bodypart As String = Nothing,
        Optional panorder As String = Nothing,
        Optional bunpo As String = Nothing,
        Optional prior As String = Nothing,
        Optional fee As String = Nothing,
        Optional pwd As String = Nothing,
        Optional doctor As String = Nothing,
        Optional meonheo As String = Nothing,
        Optional pandoctor As String = Nothing,
        Optional panmeonheo As String = Nothing,
        Optional panjumin As String = Nothing,
        Optional method As String = Nothing,
        Optional pansogyeon1 As String = Nothing,
        Optional right1_1 As String = Nothing,
        Optional right1_2 As String = Nothing,
        Optional right1_3 As String = Nothing,
        Optional right1_4 As String = Nothing,
        Optional right1_5 As String = Nothing,
        Optional right1_6 As String = Nothing,
        Optional right1_7 As String = Nothing,
        Optional right1_7text As String = Nothing,
        Optional left1_1 As String = Nothing,
        Optional left1_2 As String = Nothing,
        Optional left1_3 As String = Nothing,
        Optional left1_4 As String = Nothing,
        Optional left1_5 As String = Nothing,
        Optional left1_6 As String = Nothing,
        Optional left1_7 As String = Nothing,
        Optional left1_7text As String = Nothing,
        Optional pansogyeon2 As String = Nothing,
        Optional right2_1 As String = Nothing,
        Optional right2_2 As String = Nothing,
        Optional right2_3 As String = Nothing,
        Optional right2_4 As String = Nothing,
        Optional right2_5 As String = Nothing,
        Optional right2_6 As String = Nothing,
        Optional right2_7 As String = Nothing,
        Optional right2_7text As String = Nothing,
        Optional left2_1 As String = Nothing,
        Optional left2_2 As String = Nothing,
        Optional left2_3 As String = Nothing,
        Optional left2_4 As String = Nothing,
        Optional left2_5 As String = Nothing,
        Optional left2_6 As String = Nothing,
        Optional left2_7 As String = Nothing,
        Optional left2_7text As String = Nothing,
        Optional pansogyeon3 As String = Nothing,
        Optional right3_1 As String = Nothing,
        Optional right3_2 As String = Nothing,
        Optional right3_3 As String = Nothing,
        Optional right3_4 As String = Nothing,
        Optional right3_5 As String = Nothing,
        Optional right3_6 As String = Nothing,
        Optional right3_7 As String = Nothing,
        Optional right3_7text As String = Nothing,
        Optional left3_1 As String = Nothing,
        Optional left3_2 As String = Nothing,
        Optional left3_3 As String = Nothing,
        Optional left3_4 As String = Nothing,
        Optional left3_5 As String = Nothing,
        Optional left3_6 As String = Nothing,
        Optional left3_7 As String = Nothing,
        Optional left3_7text As String = Nothing,
        Optional kita As String = Nothing,
        Optional pangubun As String = Nothing,
        Optional memo As String = Nothing)
        ' HasValue tells an omitted argument apart from a real value, so an explicit 0 is stored.
        If auto.HasValue Then _yubang.Auto = auto.Value
        ' Overwriting Eiauto changes the record's patient key, while the status and billing calls
        ' in SaveYubang still use _inJuk.Auto.
        If eiauto.HasValue Then _yubang.Eiauto = eiauto.Value
        If ymd IsNot Nothing Then _yubang.Ymd = ymd
        If panymd IsNot Nothing Then _yubang.Panymd = panymd
        If place IsNot Nothing Then _yubang.Place = place
        If bodypart IsNot Nothing Then _yubang.Bodypart = bodypart
        If panorder IsNot Nothing Then _yubang.Panorder = panorder
        If bunpo IsNot Nothing Then _yubang.Bunpo = bunpo
        ' Prior and fee are mirrored into _cancerInfo. SaveYubang bills from YubangFee, and a load
        ' must have run first.
        If prior IsNot Nothing Then
            _yubang.Prior = prior
            ' Throws NullReferenceException if no load has set _cancerInfo, after _yubang.Prior
            ' has already been updated.
            _cancerInfo.YubangPrior = prior
        End If
        If fee IsNot Nothing Then
            _yubang.Fee = fee
            ' Example: fee "1" makes SaveYubang bill CancerClaimHoliDay(_yubang.Ymd), while fee ""
            ' makes it bill 0.
            _cancerInfo.YubangFee = fee
        End If
        If pwd IsNot Nothing Then _yubang.Pwd = pwd
        If doctor IsNot Nothing Then _yubang.Doctor = doctor
        If meonheo IsNot Nothing Then _yubang.Meonheo = meonheo
        If pandoctor IsNot Nothing Then _yubang.Pandoctor = pandoctor
        If panmeonheo IsNot Nothing Then _yubang.Panmeonheo = panmeonheo
        If panjumin IsNot Nothing Then _yubang.Panjumin = panjumin
        If method IsNot Nothing Then _yubang.Method = method
        If pansogyeon1 IsNot Nothing Then _yubang.Pansogyeon1 = pansogyeon1
        If right1_1 IsNot Nothing Then _yubang.Right1_1 = right1_1
        If right1_2 IsNot Nothing Then _yubang.Right1_2 = right1_2
        If right1_3 IsNot Nothing Then _yubang.Right1_3 = right1_3
        If right1_4 IsNot Nothing Then _yubang.Right1_4 = right1_4
        If right1_5 IsNot Nothing Then _yubang.Right1_5 = right1_5
        If right1_6 IsNot Nothing Then _yubang.Right1_6 = right1_6
        If right1_7 IsNot Nothing Then _yubang.Right1_7 = right1_7
        If right1_7text IsNot Nothing Then _yubang.Right1_7text = right1_7text
        If left1_1 IsNot Nothing Then _yubang.Left1_1 = left1_1
        If left1_2 IsNot Nothing Then _yubang.Left1_2 = left1_2
        If left1_3 IsNot Nothing Then _yubang.Left1_3 = left1_3
        If left1_4 IsNot Nothing Then _yubang.Left1_4 = left1_4
        If left1_5 IsNot Nothing Then _yubang.Left1_5 = left1_5
        If left1_6 IsNot Nothing Then _yubang.Left1_6 = left1_6
        If left1_7 IsNot Nothing Then _yubang.Left1_7 = left1_7
        If left1_7text IsNot Nothing Then _yubang.Left1_7text = left1_7text
        If pansogyeon2 IsNot Nothing Then _yubang.Pansogyeon2 = pansogyeon2
        If right2_1 IsNot Nothing Then _yubang.Right2_1 = right2_1
        If right2_2 IsNot Nothing Then _yubang.Right2_2 = right2_2
        If right2_3 IsNot Nothing Then _yubang.Right2_3 = right2_3
        If right2_4 IsNot Nothing Then _yubang.Right2_4 = right2_4
        If right2_5 IsNot Nothing Then _yubang.Right2_5 = right2_5
        If right2_6 IsNot Nothing Then _yubang.Right2_6 = right2_6
        If right2_7 IsNot Nothing Then _yubang.Right2_7 = right2_7
        If right2_7text IsNot Nothing Then _yubang.Right2_7text = right2_7text
        If left2_1 IsNot Nothing Then _yubang.Left2_1 = left2_1
        If left2_2 IsNot Nothing Then _yubang.Left2_2 = left2_2
        If left2_3 IsNot Nothing Then _yubang.Left2_3 = left2_3
        If left2_4 IsNot Nothing Then _yubang.Left2_4 = left2_4
        If left2_5 IsNot Nothing Then _yubang.Left2_5 = left2_5
        If left2_6 IsNot Nothing Then _yubang.Left2_6 = left2_6
        If left2_7 IsNot Nothing Then _yubang.Left2_7 = left2_7
        If left2_7text IsNot Nothing Then _yubang.Left2_7text = left2_7text
        If pansogyeon3 IsNot Nothing Then _yubang.Pansogyeon3 = pansogyeon3
        If right3_1 IsNot Nothing Then _yubang.Right3_1 = right3_1
        If right3_2 IsNot Nothing Then _yubang.Right3_2 = right3_2
        If right3_3 IsNot Nothing Then _yubang.Right3_3 = right3_3
        If right3_4 IsNot Nothing Then _yubang.Right3_4 = right3_4
        If right3_5 IsNot Nothing Then _yubang.Right3_5 = right3_5
        If right3_6 IsNot Nothing Then _yubang.Right3_6 = right3_6
        If right3_7 IsNot Nothing Then _yubang.Right3_7 = right3_7
        If right3_7text IsNot Nothing Then _yubang.Right3_7text = right3_7text
        If left3_1 IsNot Nothing Then _yubang.Left3_1 = left3_1
        If left3_2 IsNot Nothing Then _yubang.Left3_2 = left3_2
        If left3_3 IsNot Nothing Then _yubang.Left3_3 = left3_3
        If left3_4 IsNot Nothing Then _yubang.Left3_4 = left3_4
        If left3_5 IsNot Nothing Then _yubang.Left3_5 = left3_5
        If left3_6 IsNot Nothing Then _yubang.Left3_6 = left3_6
        If left3_7 IsNot Nothing Then _yubang.Left3_7 = left3_7
        If left3_7text IsNot Nothing Then _yubang.Left3_7text = left3_7text
        If kita IsNot Nothing Then _yubang.Kita = kita
        If pangubun IsNot Nothing Then _yubang.Pangubun = pangubun
        ' Fields left as Nothing keep their values from the load or from earlier calls, so
        ' repeated calls add up their edits.
        If memo IsNot Nothing Then _yubang.Memo = memo
    End Sub
#End Region

#Region "부인암 Logic"

    '수검자 부인암  검사 데이터 불러오기
    Public Sub LoadWomb()
        ' One cervical record per patient, looked up without a Gubun. The same guards as LoadWi
        ' apply.
        If _inJuk Is Nothing Then Exit Sub
        ' Example: an Auto of 0 returns with _womb and _cancerInfo untouched and no OnwombLoaded.
        If _inJuk?.Auto <= 0 Then Exit Sub

        Dim womb = ExamWombRepository.FindByEiAuto(_inJuk.Auto)
        If womb Is Nothing Then
            ' A new record gets Eiauto and Inuser only.
            womb = New ExamWombModel() With {.Eiauto = _inJuk.Auto, .Inuser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        womb.Inuser = MUsrR.ID
        womb.Upuser = MUsrR.ID

        ' The shared field is replaced here, as in the other loads.
        _cancerInfo = cancerInfo
        _womb = womb
        _prevwomb = womb.DeepCopy
        RaiseEvent OnwombLoaded(_womb, _cancerInfo)
    End Sub

    '수검자 부인암 검사 저장
    Public Function SaveWomb(Optional isSave As Boolean = False)
        ' The status gate runs before validation and before any write. No message is shown on
        ' success. Billing uses "D5" with subcode "07".
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' A refusal here happens before OnWombValidate, so handlers never see a blocked save.
        If Not StatusPanJeung(status.Womb, "자궁경부암") Then Return False

        If isSave Then RaiseEvent OnWombValidate(_womb, _cancerInfo)
        ' Written before the status update, so if this save throws, the status keeps its earlier
        ' value.
        ExamWombRepository.Save(_womb)

        If isSave Then
            ' Example: "10" becomes "20" on confirmation.
            ExamStatusRepository.SaveWomb(_inJuk.Auto, "20")
        Else
            ExamStatusRepository.SaveWomb(_inJuk.Auto, "10")
        End If

        ' The subcode is the fixed "07", and the amount comes from WombFee, which SetWomb keeps
        ' equal to _womb.Fee.
        GumjinCost(_gumJin, _inJuk, "D5", "07", ClaimWomb(_womb), Costfee(_cancerInfo.WombFee, _womb.Ymd), False, False)
        ExamCancerInfoRepository.Save(_cancerInfo)
        Return True
    End Function

    '수검자 부인암 데이터 클리어
    Public Sub ClearWomb()
        RaiseEvent OnwombClear()
    End Sub

#Region "부인암Setter"


    ''' <summary>
    ''' Partial update with the same Nothing rule as SetDaejang. auto and eiauto overwrite the
    ''' record's keys.
    ''' </summary>
    Public Sub SetWomb(Optional auto As System.Nullable(Of Integer) = Nothing,
            Optional eiauto As System.Nullable(Of Integer) = Nothing,
            Optional ymd As String = Nothing,
            Optional panymd As String = Nothing,
            Optional place As String = Nothing,
            Optional prior As String = Nothing,
            Optional fee As String = Nothing,
            Optional pwd As String = Nothing,
            Optional gdoctor As String = Nothing,
            Optional gmeonheo As String = Nothing,
            Optional jdoctor As String = Nothing,
            Optional jmeonheo As String = Nothing,
            Optional pandoctor As String = Nothing,
            Optional panmeonheo As String = Nothing,
            Optional panjumin As String = Nothing,
            Optional duplicate As String = Nothing,
            Optional samplestatus As String = Nothing,
            Optional PresenceCell As String = Nothing,
            Optional yujindan As String = Nothing,
            Optional yujindantext As String = Nothing,
            Optional psangpi As String = Nothing,
            Optional psangpicell As String = Nothing,
            Optional ssangpi As String = Nothing,
            Optional ssangpicell As String = Nothing,
            Optional sogyeon As String = Nothing,
            Optional sogyeonText As String = Nothing,
            Optional jsamplestatus As String = Nothing,
            Optional jpresencecell As String = Nothing,
            Optional jyujindan As String = Nothing,
            Optional jyujindantext As String = Nothing,
            Optional jpsangpi As String = Nothing,
            Optional jpsangpicell As String = Nothing,
            Optional jssangpi As String = Nothing,
            Optional jssangpicell As String = Nothing,
            Optional jsogyeon As String = Nothing,
            Optional jsogyeonText As String = Nothing,
            Optional pangubun As String = Nothing,
            Optional pantext As String = Nothing,
            Optional memo As String = Nothing)


        ' Same HasValue rule as SetYubang: an explicit 0 is stored.
        If auto.HasValue Then _womb.Auto = auto.Value
        ' SaveWomb keys its status and billing by _inJuk.Auto, whatever Eiauto is set to here.
        If eiauto.HasValue Then _womb.Eiauto = eiauto.Value
        If ymd IsNot Nothing Then _womb.Ymd = ymd
        If panymd IsNot Nothing Then _womb.Panymd = panymd
        If place IsNot Nothing Then _womb.Place = place
        ' Prior and fee are mirrored into _cancerInfo. SaveWomb bills from WombFee, and a load
        ' must have run first.
        If prior IsNot Nothing Then
            _womb.Prior = prior
            ' Mirrored into _cancerInfo.WombPrior, so this throws if no load has run.
            _cancerInfo.WombPrior = prior
        End If
        If fee IsNot Nothing Then
            _womb.Fee = fee
            ' Example: fee "1" bills the exam at _womb.Ymd on the next SaveWomb, and any other
            ' value bills 0.
            _cancerInfo.WombFee = fee
        End If
        If pwd IsNot Nothing Then _womb.Pwd = pwd
        If gdoctor IsNot Nothing Then _womb.Gdoctor = gdoctor
        If gmeonheo IsNot Nothing Then _womb.Gmeonheo = gmeonheo

        If jdoctor IsNot Nothing Then _womb.Jdoctor = jdoctor
        If jmeonheo IsNot Nothing Then _womb.Jmeonheo = jmeonheo
        If pandoctor IsNot Nothing Then _womb.Pandoctor = pandoctor
        If panmeonheo IsNot Nothing Then _womb.Panmeonheo = panmeonheo
        If panjumin IsNot Nothing Then _womb.Panjumin = panjumin
        If duplicate IsNot Nothing Then _womb.Duplicate = duplicate
        If samplestatus IsNot Nothing Then _womb.Samplestatus = samplestatus
        If PresenceCell IsNot Nothing Then _womb.PresenceCell = PresenceCell
        If yujindan IsNot Nothing Then _womb.Yujindan = yujindan
        If yujindantext IsNot Nothing Then _womb.Yujindantext = yujindantext
        If psangpi IsNot Nothing Then _womb.Psangpi = psangpi
        If psangpicell IsNot Nothing Then _womb.Psangpicell = psangpicell
        If ssangpi IsNot Nothing Then _womb.Ssangpi = ssangpi
        If ssangpicell IsNot Nothing Then _womb.Ssangpicell = ssangpicell
        If sogyeon IsNot Nothing Then _womb.Sogyeon = sogyeon
        If sogyeonText IsNot Nothing Then _womb.SogyeonText = sogyeonText
        If jsamplestatus IsNot Nothing Then _womb.Jsamplestatus = jsamplestatus
        If jpresencecell IsNot Nothing Then _womb.Jpresencecell = jpresencecell
        If jyujindan IsNot Nothing Then _womb.Jyujindan = jyujindan
        If jyujindantext IsNot Nothing Then _womb.Jyujindantext = jyujindantext
        If jpsangpi IsNot Nothing Then _womb.Jpsangpi = jpsangpi
        If jpsangpicell IsNot Nothing Then _womb.Jpsangpicell = jpsangpicell
        If jssangpi IsNot Nothing Then _womb.Jssangpi = jssangpi
        If jssangpicell IsNot Nothing Then _womb.Jssangpicell = jssangpicell
        If jsogyeon IsNot Nothing Then _womb.Jsogyeon = jsogyeon
        If jsogyeonText IsNot Nothing Then _womb.JsogyeonText = jsogyeonText
        If pangubun IsNot Nothing Then _womb.Pangubun = pangubun
        If pantext IsNot Nothing Then _womb.Pantext = pantext
        If memo IsNot Nothing Then _womb.Memo = memo
    End Sub

#End Region
#End Region

#Region "폐CT Logic"

    '수검자 폐암 CT 검사 저장
    Public Function SavePye(Optional isSave As Boolean = False) As Boolean
        ' Saves only _pyeIndex0. The status gate runs first and no message is shown on success.
        ' Billing uses "D7" with subcode "09".
        Dim status = ExamStatusRepository.FindByEiAuto(_inJuk.Auto)
        ' Checks the PyeCT column. The lung record has no second page to choose between.
        If Not StatusPanJeung(status.PyeCT, "폐암") Then Return False

        If isSave Then RaiseEvent OnPyeValidate(_pyeIndex0, _cancerInfo)

        ExamPyeRepository.Save(_pyeIndex0)

        If isSave Then
            ' Example: "10" becomes "20" on confirmation.
            ExamStatusRepository.SavePyeCT(_inJuk.Auto, "20")
        Else
            ExamStatusRepository.SavePyeCT(_inJuk.Auto, "10")
        End If

        ' The subcode is the fixed "09". The amount comes from PyeFee, which SetPye keeps equal to
        ' _pyeIndex0.Fee.
        GumjinCost(_gumJin, _inJuk, "D7", "09", ClaimPye(_pyeIndex0), Costfee(_cancerInfo.PyeFee, _pyeIndex0.Ymd), False, False)
        ExamCancerInfoRepository.Save(_cancerInfo)
        ' Returns True with no dialog, as SaveYubang and SaveWomb do.
        Return True
    End Function

    '수검자 폐암 CT 검사 데이터 불러오기
    Public Sub LoadPye()
        ' Same guards as LoadWi.
        If _inJuk Is Nothing Then Exit Sub
        If _inJuk?.Auto <= 0 Then Exit Sub

        ' The _cancerInfo kept after LoadPye is the one LoadPye0 read.
        LoadPye0()    '폐암CT
    End Sub


    '수검자 폐암 CT검사 데이터 불러오기(pye0)
    Public Sub LoadPye0()
        ' One lung CT record per patient, looked up without a Gubun. A missing row becomes a new
        ' in-memory record for this patient.
        Dim pyeIndex0 = ExamPyeRepository.FindByEiAuto(_inJuk.Auto)
        If pyeIndex0 Is Nothing Then
            ' A new record gets Eiauto and Inuser only, and SetPye cannot set its Auto.
            pyeIndex0 = New ExamPyeModel() With {.Eiauto = _inJuk.Auto, .Inuser = MUsrR.ID}
        End If

        Dim cancerInfo = ExamCancerInfoRepository.FindByEiauto(_inJuk.Auto)
        If cancerInfo Is Nothing Then
            cancerInfo = New ExamCancerInfoModel With {.Eiauto = _inJuk.Auto}
        End If
        pyeIndex0.Inuser = MUsrR.ID
        pyeIndex0.Upuser = MUsrR.ID

        ' Replaces the shared instance used by every exam type.
        _cancerInfo = cancerInfo
        _pyeIndex0 = pyeIndex0
        _prevpyeIndex0 = pyeIndex0.DeepCopy

        RaiseEvent OnPyeLoaded(_pyeIndex0, _cancerInfo)
    End Sub

    '수검자 페암 CT 데이터 클리어
    Public Sub ClearPye()
        ' _pyeIndex0 keeps its values, and only handlers react.
        RaiseEvent OnPyeClear()
    End Sub

    ''' <summary>
    ''' Partial update with the same Nothing rule as SetDaejang. There is no auto parameter, so the
    ''' record's Auto cannot be changed here, while eiauto can. ct, size and sizemm arrive as text
    ''' and are converted before storing.
    ''' </summary>
    Public Sub SetPye(Optional eiauto As System.Nullable(Of Integer) = Nothing,
                        Optional ymd As String = Nothing,
                        Optional panymd As String = Nothing,
                        Optional place As String = Nothing,
                        Optional method As String = Nothing,
                        Optional prior As String = Nothing,
                        Optional fee As String = Nothing,
                        Optional pwd As String = Nothing,
                        Optional doctor As String = Nothing,
                        Optional meonheo As String = Nothing,
                        Optional jumin As String = Nothing,
                        Optional pandoctor As String = Nothing,
                        Optional panmeonheo As String = Nothing,
                        Optional panjumin As String = Nothing,
                        Optional ct As String = Nothing,
                        Optional prevct As String = Nothing,
                        Optional prevyear As String = Nothing,
                        Optional prevmonth As String = Nothing,
                        Optional yumu1 As String = Nothing,
                        Optional position1 As String = Nothing,
                        Optional point1 As String = Nothing,
                        Optional seongsang1 As String = Nothing,
                        Optional size1 As String = Nothing,
                        Optional sizemm1 As String = Nothing,
                        Optional gumsa1 As String = Nothing,
                        Optional gumsastatus1 As String = Nothing,
                        Optional yumu2 As String = Nothing,
                        Optional position2 As String = Nothing,
                        Optional point2 As String = Nothing,
                        Optional seongsang2 As String = Nothing,
                        Optional size2 As String = Nothing,
                        Optional sizemm2 As String = Nothing,
                        Optional gumsa2 As String = Nothing,
                        Optional gumsastatus2 As String = Nothing,
                        Optional yumu3 As String = Nothing,
                        Optional position3 As String = Nothing,
                        Optional point3 As String = Nothing,
                        Optional seongsang3 As String = Nothing,
                        Optional size3 As String = Nothing,
                        Optional sizemm3 As String = Nothing,
                        Optional gumsa3 As String = Nothing,
                        Optional gumsastatus3 As String = Nothing,
                        Optional yumu4 As String = Nothing,
                        Optional position4 As String = Nothing,
                        Optional point4 As String = Nothing,
                        Optional seongsang4 As String = Nothing,
                        Optional size4 As String = Nothing,
                        Optional sizemm4 As String = Nothing,
                        Optional gumsa4 As String = Nothing,
                        Optional gumsastatus4 As String = Nothing,
                        Optional yumu5 As String = Nothing,
                        Optional position5 As String = Nothing,
                        Optional point5 As String = Nothing,
                        Optional seongsang5 As String = Nothing,
                        Optional size5 As String = Nothing,
                        Optional sizemm5 As String = Nothing,
                        Optional gumsa5 As String = Nothing,
                        Optional gumsastatus5 As String = Nothing,
                        Optional yumu6 As String = Nothing,
                        Optional position6 As String = Nothing,
                        Optional point6 As String = Nothing,
                        Optional seongsang6 As String = Nothing,
                        Optional size6 As String = Nothing,
                        Optional sizemm6 As String = Nothing,
                        Optional gumsa6 As String = Nothing,
                        Optional gumsastatus6 As String = Nothing,
                        Optional gidoyumu As String = Nothing,
                        Optional gidobunlyu As String = Nothing,
                        Optional gidoposition As String = Nothing,
                        Optional gidogumsa As String = Nothing,
                        Optional gidochk1 As String = Nothing,
                        Optional gidochk2 As String = Nothing,
                        Optional gidochk3 As String = Nothing,
                        Optional gidochk4 As String = Nothing,
                        Optional gidochk5 As String = Nothing,
                        Optional gidochk6 As String = Nothing,
                        Optional gidochk7 As String = Nothing,
                        Optional gidochk8 As String = Nothing,
                        Optional gidochk9 As String = Nothing,
                        Optional gidochk9text As String = Nothing,
                        Optional gidobihack As String = Nothing,
                        Optional pangubun As String = Nothing,
                        Optional pankind As String = Nothing,
                        Optional kitachk6 As String = Nothing,
                        Optional kitachk6text As String = Nothing,
                        Optional panmemo As String = Nothing,
                        Optional kitamemo As String = Nothing,
                        Optional sangdamYmd As String = Nothing,
                        Optional sangdamPlace As String = Nothing,
                        Optional sangdamDoctor As String = Nothing,
                        Optional sangdamMeonheo As String = Nothing,
                        Optional sangdamJumin As String = Nothing,
                        Optional sangdam As String = Nothing,
                        Optional geumsang As String = Nothing,
                        Optional smokingyumu As String = Nothing,
                        Optional Smokingyear As String = Nothing,
                        Optional SmokingMonth As String = Nothing,
                        Optional sangdamyumu As String = Nothing,
                        Optional sangdamtime As String = Nothing,
                        Optional rxyumu As String = Nothing,
                        Optional rxchk1 As String = Nothing,
                        Optional rxchk2 As String = Nothing,
                        Optional rxchk3 As String = Nothing,
                        Optional rxchk4 As String = Nothing,
                        Optional rxchk5 As String = Nothing,
                        Optional rxchk5text As String = Nothing,
                        Optional jegongyumu As String = Nothing,
                        Optional yeongyeyumu As String = Nothing,
                        Optional gidosisa As String = Nothing,
                        Optional gidoSisatext As String = Nothing,
                        Optional gigwanchk1 As String = Nothing,
                        Optional gigwanchk2 As String = Nothing,
                        Optional gigwanchk3 As String = Nothing,
                        Optional gigwanchk4 As String = Nothing,
                        Optional gigwanchk5 As String = Nothing,
                        Optional gigwanchk6 As String = Nothing,
                        Optional gigwanchk6text As String = Nothing)
        ' Eiauto can be changed here, but SavePye still gates and bills by _inJuk.Auto.
        If eiauto.HasValue Then _pyeIndex0.Eiauto = eiauto.Value
        If ymd IsNot Nothing Then _pyeIndex0.Ymd = ymd
        If panymd IsNot Nothing Then _pyeIndex0.Panymd = panymd
        If place IsNot Nothing Then _pyeIndex0.Place = place
        If method IsNot Nothing Then _pyeIndex0.Method = method
        ' Prior and fee are mirrored into _cancerInfo. SavePye bills from PyeFee, and a load must
        ' have run first.
        If prior IsNot Nothing Then
            _pyeIndex0.Prior = prior
            _cancerInfo.PyePrior = prior
        End If
        If fee IsNot Nothing Then
            _pyeIndex0.Fee = fee
            ' Example: fee "1" makes SavePye bill CancerClaimHoliDay(_pyeIndex0.Ymd), while fee
            ' "0" bills 0.
            _cancerInfo.PyeFee = fee
        End If
        If pwd IsNot Nothing Then _pyeIndex0.Pwd = pwd
        If doctor IsNot Nothing Then _pyeIndex0.Doctor = doctor
        If meonheo IsNot Nothing Then _pyeIndex0.Meonheo = meonheo
        If jumin IsNot Nothing Then _pyeIndex0.Jumin = jumin
        If pandoctor IsNot Nothing Then _pyeIndex0.Pandoctor = pandoctor
        If panmeonheo IsNot Nothing Then _pyeIndex0.Panmeonheo = panmeonheo
        If panjumin IsNot Nothing Then _pyeIndex0.Panjumin = panjumin
        ' An empty string is not skipped. It goes through ConvertModule.ParseDecimal like any
        ' other text, and whatever that returns is stored.
        If ct IsNot Nothing Then _pyeIndex0.Ct = ConvertModule.ParseDecimal(ct)
        ' prevct is stored as text, unlike ct, which is parsed.
        If prevct IsNot Nothing Then _pyeIndex0.Prevct = prevct
        If prevyear IsNot Nothing Then _pyeIndex0.Prevyear = prevyear
        If prevmonth IsNot Nothing Then _pyeIndex0.Prevmonth = prevmonth
        If yumu1 IsNot Nothing Then _pyeIndex0.Yumu1 = yumu1
        If position1 IsNot Nothing Then _pyeIndex0.Position1 = position1
        If point1 IsNot Nothing Then _pyeIndex0.Point1 = point1
        If seongsang1 IsNot Nothing Then _pyeIndex0.Seongsang1 = seongsang1
        ' Each numbered group's size and sizemm are parsed separately, so passing one leaves the
        ' other as it was.
        If size1 IsNot Nothing Then _pyeIndex0.Size1 = ConvertModule.ParseDecimal(size1)
        If sizemm1 IsNot Nothing Then _pyeIndex0.Sizemm1 = ConvertModule.ParseDecimal(sizemm1)
        If gumsa1 IsNot Nothing Then _pyeIndex0.Gumsa1 = gumsa1
        If gumsastatus1 IsNot Nothing Then _pyeIndex0.GumsaStatus1 = gumsastatus1
        If yumu2 IsNot Nothing Then _pyeIndex0.Yumu2 = yumu2
        If position2 IsNot Nothing Then _pyeIndex0.Position2 = position2
        If point2 IsNot Nothing Then _pyeIndex0.Point2 = point2
        If seongsang2 IsNot Nothing Then _pyeIndex0.Seongsang2 = seongsang2
        If size2 IsNot Nothing Then _pyeIndex0.Size2 = ConvertModule.ParseDecimal(size2)
        If sizemm2 IsNot Nothing Then _pyeIndex0.Sizemm2 = ConvertModule.ParseDecimal(sizemm2)
        If gumsa2 IsNot Nothing Then _pyeIndex0.Gumsa2 = gumsa2
        If gumsastatus2 IsNot Nothing Then _pyeIndex0.GumsaStatus2 = gumsastatus2
        If yumu3 IsNot Nothing Then _pyeIndex0.Yumu3 = yumu3
        If position3 IsNot Nothing Then _pyeIndex0.Position3 = position3
        If point3 IsNot Nothing Then _pyeIndex0.Point3 = point3
        If seongsang3 IsNot Nothing Then _pyeIndex0.Seongsang3 = seongsang3
        If size3 IsNot Nothing Then _pyeIndex0.Size3 = ConvertModule.ParseDecimal(size3)
        If sizemm3 IsNot Nothing Then _pyeIndex0.Sizemm3 = ConvertModule.ParseDecimal(sizemm3)
        If gumsa3 IsNot Nothing Then _pyeIndex0.Gumsa3 = gumsa3
        If gumsastatus3 IsNot Nothing Then _pyeIndex0.GumsaStatus3 = gumsastatus3
        If yumu4 IsNot Nothing Then _pyeIndex0.Yumu4 = yumu4
        If position4 IsNot Nothing Then _pyeIndex0.Position4 = position4
        If point4 IsNot Nothing Then _pyeIndex0.Point4 = point4
        If seongsang4 IsNot Nothing Then _pyeIndex0.Seongsang4 = seongsang4
        If size4 IsNot Nothing Then _pyeIndex0.Size4 = ConvertModule.ParseDecimal(size4)
        If sizemm4 IsNot Nothing Then _pyeIndex0.Sizemm4 = ConvertModule.ParseDecimal(sizemm4)
        If gumsa4 IsNot Nothing Then _pyeIndex0.Gumsa4 = gumsa4
        If gumsastatus4 IsNot Nothing Then _pyeIndex0.GumsaStatus4 = gumsastatus4
        If yumu5 IsNot Nothing Then _pyeIndex0.Yumu5 = yumu5
        If position5 IsNot Nothing Then _pyeIndex0.Position5 = position5
        If point5 IsNot Nothing Then _pyeIndex0.Point5 = point5
        If seongsang5 IsNot Nothing Then _pyeIndex0.Seongsang5 = seongsang5
        If size5 IsNot Nothing Then _pyeIndex0.Size5 = ConvertModule.ParseDecimal(size5)
        If sizemm5 IsNot Nothing Then _pyeIndex0.Sizemm5 = ConvertModule.ParseDecimal(sizemm5)
        If gumsa5 IsNot Nothing Then _pyeIndex0.Gumsa5 = gumsa5
        If gumsastatus5 IsNot Nothing Then _pyeIndex0.GumsaStatus5 = gumsastatus5
        If yumu6 IsNot Nothing Then _pyeIndex0.Yumu6 = yumu6
        If position6 IsNot Nothing Then _pyeIndex0.Position6 = position6
        If point6 IsNot Nothing Then _pyeIndex0.Point6 = point6
        If seongsang6 IsNot Nothing Then _pyeIndex0.Seongsang6 = seongsang6
        If size6 IsNot Nothing Then _pyeIndex0.Size6 = ConvertModule.ParseDecimal(size6)
        If sizemm6 IsNot Nothing Then _pyeIndex0.Sizemm6 = ConvertModule.ParseDecimal(sizemm6)
        If gumsa6 IsNot Nothing Then _pyeIndex0.Gumsa6 = gumsa6
        If gumsastatus6 IsNot Nothing Then _pyeIndex0.GumsaStatus6 = gumsastatus6
        If gidoyumu IsNot Nothing Then _pyeIndex0.Gidoyumu = gidoyumu
        If gidobunlyu IsNot Nothing Then _pyeIndex0.Gidobunlyu = gidobunlyu
        If gidoposition IsNot Nothing Then _pyeIndex0.Gidoposition = gidoposition
        If gidogumsa IsNot Nothing Then _pyeIndex0.Gidogumsa = gidogumsa
        If gidosisa IsNot Nothing Then _pyeIndex0.GidoSisa = gidosisa
        If gidoSisatext IsNot Nothing Then _pyeIndex0.GidoSisatext = gidoSisatext
        If gidochk1 IsNot Nothing Then _pyeIndex0.Gidochk1 = gidochk1
        If gidochk2 IsNot Nothing Then _pyeIndex0.Gidochk2 = gidochk2
        If gidochk3 IsNot Nothing Then _pyeIndex0.Gidochk3 = gidochk3
        If gidochk4 IsNot Nothing Then _pyeIndex0.Gidochk4 = gidochk4
        If gidochk5 IsNot Nothing Then _pyeIndex0.Gidochk5 = gidochk5
        If gidochk6 IsNot Nothing Then _pyeIndex0.Gidochk6 = gidochk6
        If gidochk7 IsNot Nothing Then _pyeIndex0.Gidochk7 = gidochk7
        If gidochk8 IsNot Nothing Then _pyeIndex0.Gidochk8 = gidochk8
        If gidochk9 IsNot Nothing Then _pyeIndex0.Gidochk9 = gidochk9
        If gidochk9text IsNot Nothing Then _pyeIndex0.Gidochk9text = gidochk9text
        If gidobihack IsNot Nothing Then _pyeIndex0.Gidobihack = gidobihack
        If pangubun IsNot Nothing Then _pyeIndex0.Pangubun = pangubun
        If pankind IsNot Nothing Then _pyeIndex0.Pankind = pankind
        If kitachk6 IsNot Nothing Then _pyeIndex0.Kitachk6 = kitachk6
        If kitachk6text IsNot Nothing Then _pyeIndex0.Kitachk6text = kitachk6text
        If panmemo IsNot Nothing Then _pyeIndex0.Panmemo = panmemo
        If kitamemo IsNot Nothing Then _pyeIndex0.Kitamemo = kitamemo
        If sangdamYmd IsNot Nothing Then _pyeIndex0.SangdamYmd = sangdamYmd
        If sangdamPlace IsNot Nothing Then _pyeIndex0.SangdamPlace = sangdamPlace
        If sangdamDoctor IsNot Nothing Then _pyeIndex0.SangdamDoctor = sangdamDoctor
        If sangdamMeonheo IsNot Nothing Then _pyeIndex0.SangdamMeonheo = sangdamMeonheo
        If sangdamJumin IsNot Nothing Then _pyeIndex0.SangdamJumin = sangdamJumin
        If sangdam IsNot Nothing Then _pyeIndex0.Sangdam = sangdam
        If geumsang IsNot Nothing Then _pyeIndex0.Geumsang = geumsang
        If smokingyumu IsNot Nothing Then _pyeIndex0.Smokingyumu = smokingyumu
        If Smokingyear IsNot Nothing Then _pyeIndex0.Smokingyear = Smokingyear
        If SmokingMonth IsNot Nothing Then _pyeIndex0.SmokingMonth = SmokingMonth
        If sangdamyumu IsNot Nothing Then _pyeIndex0.Sangdamyumu = sangdamyumu
        If sangdamtime IsNot Nothing Then _pyeIndex0.Sangdamtime = sangdamtime
        If rxyumu IsNot Nothing Then _pyeIndex0.Rxyumu = rxyumu
        If rxchk1 IsNot Nothing Then _pyeIndex0.Rxchk1 = rxchk1
        If rxchk2 IsNot Nothing Then _pyeIndex0.Rxchk2 = rxchk2
        If rxchk3 IsNot Nothing Then _pyeIndex0.Rxchk3 = rxchk3
        If rxchk4 IsNot Nothing Then _pyeIndex0.Rxchk4 = rxchk4
        If rxchk5 IsNot Nothing Then _pyeIndex0.Rxchk5 = rxchk5
        If rxchk5text IsNot Nothing Then _pyeIndex0.Rxchk5text = rxchk5text
        If jegongyumu IsNot Nothing Then _pyeIndex0.Jegongyumu = jegongyumu
        If yeongyeyumu IsNot Nothing Then _pyeIndex0.Yeongyeyumu = yeongyeyumu
        If gigwanchk1 IsNot Nothing Then _pyeIndex0.Gigwanchk1 = gigwanchk1
        If gigwanchk2 IsNot Nothing Then _pyeIndex0.Gigwanchk2 = gigwanchk2
        If gigwanchk3 IsNot Nothing Then _pyeIndex0.Gigwanchk3 = gigwanchk3
        If gigwanchk4 IsNot Nothing Then _pyeIndex0.Gigwanchk4 = gigwanchk4
        If gigwanchk5 IsNot Nothing Then _pyeIndex0.Gigwanchk5 = gigwanchk5
        If gigwanchk6 IsNot Nothing Then _pyeIndex0.Gigwanchk6 = gigwanchk6
        ' Only prior and fee touch _cancerInfo. The rest of SetPye can run before a load without
        ' throwing, writing into the blank _pyeIndex0 that LoadPye0 later replaces.
        If gigwanchk6text IsNot Nothing Then _pyeIndex0.Gigwanchk6text = gigwanchk6text
    End Sub

#End Region


    ''' <summary>
    ''' Recursive. A control with children is walked fully before the loop moves on to its next
    ''' sibling.
    ''' </summary>
    Private Sub InjectController(control As Control)
        ' This loop enumerates only direct children. Deeper levels are reached through the
        ' recursive call.
        For Each ctr As Control In control.Controls
            ' Leaf controls are not recursed into.
            If ctr.HasChildren Then
                InjectController(ctr)
            End If

            If TypeOf (control) Is ICancerView Then
                CType(control, ICancerView).SetController(Me)
            End If
        Next
    End Sub

End Class
