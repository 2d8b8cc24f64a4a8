' Computes health-exam billing amounts for one exam, identified by its eiAuto key, and saves the
' resulting cost records. Each Claim* function adds up unit prices that
' ExamHealthClaimRepository.FindOne returns for a group letter and an item code, picking the items
' from the fields of a single exam record. GeneralClaim and LifeGeneralClaim build on the holiday
' sums and the common sums. GumjinCost and GeneralCost pass totals to SaveClaim or SaveGenClaim,
' which fill an ExamCostModel and hand it to ExamCostRepository.Save. CheckCancerYmd compares the
' dates of the other cancer exams flagged in ExamStatusModel with one exam's date, and every
' cancer Claim function uses its result to decide on the shared "D" 1-3 item.
Imports tallaLia.Models

Module CostModule
    ''' <summary>
    ''' Collects the fee value of each flagged cancer exam whose stored Ymd equals gumjinYmd, then
    ''' judges the list. It returns True when every collected value is "0" or when more than one
    ''' value is "1". It returns False otherwise, including for an empty list. For example,
    ''' {"0","0"} and {"1","1"} give True, while {"0","1"} and {"1"} give False.
    ''' </summary>
    Public Function CheckCancerYmdAndFee(eiAuto As Integer,
                                         gumjinYmd As String,
                                         cancerInfo As ExamCancerInfoModel) As Boolean

        Dim statusData As ExamStatusModel = ExamStatusRepository.FindByEiAuto(eiAuto)

        Dim resultList As New List(Of String)

        ' ElseIf makes the two Wi checks exclusive. The "04" record is read only when
        ' WiNaesigyeong is 0, so a nonzero WiNaesigyeong skips the WiJoyeong check even when its
        ' own date does not match.
        If statusData.WiNaesigyeong <> 0 Then
            Dim wi = ExamWiRepository.FindYmd(eiAuto, "15")
            If gumjinYmd = wi.Ymd Then
                resultList.Add(cancerInfo.WiFee)
            End If
        ElseIf statusData.WiJoyeong <> 0 Then
            Dim wi = ExamWiRepository.FindYmd(eiAuto, "04")

            If gumjinYmd = wi.Ymd Then
                resultList.Add(cancerInfo.WiFee)
            End If
        End If

        ' Same exclusive pattern as Wi: DaegangNaesigyeong is looked at only when DaegangBunbyeon
        ' is 0, and both branches add the same DaejangFee.
        If statusData.DaegangBunbyeon <> 0 Then
            Dim daejang = ExamDaejangRepository.FindYmd(eiAuto, "05")
            If gumjinYmd = daejang.Ymd Then
                resultList.Add(cancerInfo.DaejangFee)
            End If
        ElseIf statusData.DaegangNaesigyeong <> 0 Then
            Dim daejang = ExamDaejangRepository.FindYmd(eiAuto, "17")
            If gumjinYmd = daejang.Ymd Then
                resultList.Add(cancerInfo.DaejangFee)
            End If
        End If

        ' GanUp and GanDown are separate Ifs, so both can add a fee on the same date. GanUp reads
        ' the "08" record and adds GanupFee; GanDown reads the "11" record and adds GandownFee.
        If statusData.GanUp <> 0 Then
            Dim gan = ExamGanRepository.FindYmd(eiAuto, "08")
            If gumjinYmd = gan.Ymd Then
                resultList.Add(cancerInfo.GanupFee)
            End If
        End If

        If statusData.GanDown <> 0 Then
            Dim gan = ExamGanRepository.FindYmd(eiAuto, "11")
            If gumjinYmd = gan.Ymd Then
                resultList.Add(cancerInfo.GandownFee)
            End If
        End If

        If statusData.Yubang <> 0 Then
            Dim yubang = ExamYubangRepository.FindYmd(eiAuto)
            If gumjinYmd = yubang.Ymd Then
                resultList.Add(cancerInfo.YubangFee)
            End If
        End If

        If statusData.Womb <> 0 Then
            Dim womb = ExamWombRepository.FindYmd(eiAuto)
            If gumjinYmd = womb.Ymd Then
                resultList.Add(cancerInfo.WombFee)
            End If
        End If

        If statusData.PyeCT <> 0 Then
            Dim pye = ExamPyeRepository.FindYmd(eiAuto)
            If gumjinYmd = pye.Ymd Then
                resultList.Add(cancerInfo.PyeFee)
            End If
        End If

        ' A value other than "0" or "1" defeats the all-"0" case and does not count toward the "1"
        ' count, so {"2","2"} returns False.
        If resultList.Count > 0 Then
            If resultList.All(Function(fee) fee = "0") Then
                Return True
            ElseIf resultList.Where(Function(fee) fee = "1").ToList().Count > 1 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    '암검진 주민번호 기존자료 체크
    Public Function CheckCancerYmd(type As CancerType,
                                   eiAuto As Integer,
                                   gumjinYmd As String) As Boolean

        ' Returns False when any other cancer exam for this eiAuto has a nonzero status flag, the
        ' same date as gumjinYmd and a Pwd of "1". In every other case it returns True, including
        ' when no exam matches. The block for the given type is skipped, so a record never blocks
        ' itself.
        Dim statusData As ExamStatusModel = ExamStatusRepository.FindByEiAuto(eiAuto)

        Dim resultList As New List(Of String)

        ' Each block adds the record's Pwd only when it is non-empty. Non-empty values other than
        ' "1" are collected but never change the result.
        If type <> CancerType.위암내시경 AndAlso statusData.WiNaesigyeong <> 0 Then
            Dim wi = ExamWiRepository.FindYmd(eiAuto, "15")
            If gumjinYmd = wi.Ymd Then
                If Not wi.Pwd.IsEmpty Then
                    resultList.Add(wi.Pwd)
                End If
            End If
        End If

        ' Unlike CheckCancerYmdAndFee, the two Wi blocks here are independent Ifs, and so are the
        ' two Daejang blocks, so both exams of a pair can contribute.
        If type <> CancerType.위암조영 AndAlso statusData.WiJoyeong <> 0 Then
            Dim wi = ExamWiRepository.FindYmd(eiAuto, "04")

            If gumjinYmd = wi.Ymd Then
                If Not wi.Pwd.IsEmpty Then
                    resultList.Add(wi.Pwd)
                End If
            End If
        End If

        If type <> CancerType.대장암잠혈 AndAlso statusData.DaegangBunbyeon <> 0 Then
            Dim daejang = ExamDaejangRepository.FindYmd(eiAuto, "05")
            If gumjinYmd = daejang.Ymd Then
                If Not daejang.Pwd.IsEmpty Then
                    resultList.Add(daejang.Pwd)
                End If
            End If
        End If

        If type <> CancerType.대장암내시경 AndAlso statusData.DaegangNaesigyeong <> 0 Then
            Dim daejang = ExamDaejangRepository.FindYmd(eiAuto, "17")
            If gumjinYmd = daejang.Ymd Then
                If Not daejang.Pwd.IsEmpty Then
                    resultList.Add(daejang.Pwd)
                End If
            End If
        End If

        If type <> CancerType.간암상반기 AndAlso statusData.GanUp <> 0 Then
            Dim gan = ExamGanRepository.FindYmd(eiAuto, "08")
            If gumjinYmd = gan.Ymd Then
                If Not gan.Pwd.IsEmpty Then
                    resultList.Add(gan.Pwd)
                End If
            End If
        End If

        If type <> CancerType.간암하반기 AndAlso statusData.GanDown <> 0 Then
            Dim gan = ExamGanRepository.FindYmd(eiAuto, "11")
            If gumjinYmd = gan.Ymd Then
                If Not gan.Pwd.IsEmpty Then
                    resultList.Add(gan.Pwd)
                End If
            End If
        End If

        If type <> CancerType.유방암 AndAlso statusData.Yubang <> 0 Then
            Dim yubang = ExamYubangRepository.FindYmd(eiAuto)
            If gumjinYmd = yubang.Ymd Then
                If Not yubang.Pwd.IsEmpty Then
                    resultList.Add(yubang.Pwd)
                End If
            End If
        End If

        If type <> CancerType.자궁경부암 AndAlso statusData.Womb <> 0 Then
            Dim womb = ExamWombRepository.FindYmd(eiAuto)
            If gumjinYmd = womb.Ymd Then
                If Not womb.Pwd.IsEmpty Then
                    resultList.Add(womb.Pwd)
                End If
            End If
        End If

        If type <> CancerType.폐암 AndAlso statusData.PyeCT <> 0 Then
            Dim pye = ExamPyeRepository.FindYmd(eiAuto)
            If gumjinYmd = pye.Ymd Then
                If Not pye.Pwd.IsEmpty Then
                    resultList.Add(pye.Pwd)
                End If
            End If
        End If

        ' One "1" is enough to return False. For example, a same-date Yubang record with Pwd "1"
        ' makes every other cancer type's check False.
        If resultList.Count > 0 Then
            If resultList.Any(Function(pwd) pwd = "1") Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' When isPerfect is True the ratio is forced to "100%". Because VB's If operator evaluates
    ''' only the chosen branch, gumjin.SbaRatCd is read only when isPerfect is False.
    ''' </summary>
    Public Sub GumjinCost(gumjin As ExamGumJinModel,
                          injuk As ExamInjukModel,
                          yuhyung As String,
                          sebu As String,
                          total As Integer,
                          jinlyo As Integer,
                          Optional isGasan As Boolean = False,
                          Optional isPerfect As Boolean = False)

        SaveClaim(injuk, yuhyung, sebu, total, jinlyo, If(isPerfect, "100%", gumjin.SbaRatCd), isGasan)
    End Sub

    Public Sub GeneralCost(injuk As ExamInjukModel,
                           yuhyung As String,
                           sebu As String)
        ' If no general record exists for injuk.Auto, the method ends without saving anything.
        Dim general As ExamGeneralModel = ExamGeneralRepository.FindByEiAuto(injuk.Auto)

        If general IsNot Nothing Then
            ' The holiday amount goes into SaveGenClaim's jinlyo parameter. amount also contains
            ' this same holiday sum, because GeneralClaim starts from CommonClaimGeneral, which
            ' adds GenarlClaimHoliDay for the same J_GumjinYmd.
            Dim holiday As Integer = GenarlClaimHoliDay(general.J_GumjinYmd)
            Dim amount As Integer = GeneralClaim(general)

            SaveGenClaim(injuk, yuhyung, sebu, amount, holiday)
        End If
    End Sub

    ''' <summary>
    ''' 비용정산 자료 저장
    ''' </summary>
    Public Sub SaveClaim(injuk As ExamInjukModel,
                         yuhyung As String,
                         sebu As String,
                         total As Integer,
                         jinlyo As Integer,
                         sbaRatCd As String,
                         Optional isGasan As Boolean = False)

        ' Builds one cost row. Cheonggu, Bogeon and Bonin are derived from total, and jinlyo
        ' affects only Jinlyo and, when isGasan is False, Total.
        Dim cost As New ExamCostModel

        ' isSelf is True when injuk has an empty Health_center_kiho. It matters only for "무료",
        ' where it moves the tenth from Bogeon to Bonin.
        Dim isSelf As Boolean = injuk.Health_center_kiho.IsEmpty

        cost.Eiauto = injuk.Auto
        cost.Yuhyung = yuhyung
        cost.SebuYuhyung = sebu

        cost.Jinlyo = jinlyo
        ' With isGasan the stored Total is total alone; otherwise jinlyo is added to it.
        cost.Total = If(isGasan, total, total + jinlyo)

        ' total / 10 is floating-point division. Assigning the result to an Integer rounds to the
        ' nearest value with ties to even, so 25 gives 2 and 35 gives 4.
        Dim ten As Integer = total / 10

        ' Example: total 50000, jinlyo 3000, isGasan False and "10%" give Total 53000, ten 5000,
        ' Cheonggu 45000, Bogeon 0 and Bonin 5000.
        cost.Cheonggu = If(sbaRatCd = "100%", total, total - ten)

        ' An sbaRatCd that matches no Case leaves Bogeon and Bonin unassigned here, while Cheonggu
        ' is still total minus the tenth.
        Select Case sbaRatCd
            Case "무료"

                cost.Bogeon = If(isSelf, 0, ten)
                cost.Bonin = If(isSelf, ten, 0)
            Case "10%"
                cost.Bogeon = 0
                cost.Bonin = ten

            Case "100%"
                cost.Bogeon = 0
                cost.Bonin = 0
        End Select

        ExamCostRepository.Save(cost)
    End Sub

    Public Sub SaveGenClaim(injuk As ExamInjukModel,
                            yuhyung As String,
                            sebu As String,
                            total As Integer,
                            jinlyo As Integer)

        ' Unlike SaveClaim, this sets only the key, the two type fields, Jinlyo and Total. There
        ' is no ratio split, and Cheonggu, Bogeon and Bonin are not assigned.
        Dim cost As New ExamCostModel

        cost.Eiauto = injuk.Auto
        cost.Yuhyung = yuhyung
        cost.SebuYuhyung = sebu

        cost.Jinlyo = jinlyo
        cost.Total = total

        ExamCostRepository.Save(cost)
    End Sub

    Public Function CancerClaimHoliDay(ymd As String) As Integer
        ' Always includes "D" 1-1, and adds "D" 1-2 only when GhRepository.IsExist finds no entry
        ' for ymd. GenarlClaimHoliDay and LifeGenarlClaimHoliDay follow the same pattern with
        ' groups "A" and "C".
        Dim result As New List(Of Integer)

        result.Add(ExamHealthClaimRepository.FindOne("D", "1-1"))

        If Not GhRepository.IsExist(ymd) Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-2"))
        End If

        Return result.Sum()
    End Function

    ''' <summary>
    ''' Opens with the shared cancer rule: "D" 1-3 is added only when this exam's Pwd is "1" and
    ''' CheckCancerYmd finds no other same-date flagged exam with Pwd "1". The same rule opens every
    ''' cancer Claim function below.
    ''' </summary>
    Public Function ClaimWiJoyeong(wi As ExamWiModel) As Integer
        Dim result As New List(Of Integer)

        Dim method As Integer = 0
        Dim utrasound As Integer = 0
        Dim ct As Integer = 0
        Dim mstageAuth As Integer = 0

        '관리자 부여 시
        If CheckCancerYmd(CancerType.위암조영, wi.Eiauto, wi.Ymd) AndAlso wi.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' A non-empty Method always adds 1-1, and Method "3" adds 1-3 on top of it. For example,
        ' Method "3" with Joyung "2" sums D1 1-1, 1-3, 1-5 and 1-6.
        If Not wi.Method.IsEmpty Then
            method = ExamHealthClaimRepository.FindOne("D1", "1-1")
            result.Add(method)
        End If

        If wi.Method = "3" Then
            utrasound = ExamHealthClaimRepository.FindOne("D1", "1-3")
            result.Add(utrasound)
        End If

        If wi.Joyung = "1" Then
            ct = ExamHealthClaimRepository.FindOne("D1", "1-4")
            result.Add(ct)
        End If

        If wi.Joyung = "2" Then
            mstageAuth = ExamHealthClaimRepository.FindOne("D1", "1-5")
            result.Add(mstageAuth)
        End If

        ' D1 1-6 is added on every call, whatever the field values.
        result.Add(ExamHealthClaimRepository.FindOne("D1", "1-6"))

        Return result.Sum()
    End Function

    Public Function ClaimWiNaesigyeong(wi As ExamWiModel) As Integer
        Dim result As New List(Of Integer)

        '관리자 부여 시
        If CheckCancerYmd(CancerType.위암내시경, wi.Eiauto, wi.Ymd) AndAlso wi.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' D1 2 is always charged, even when no other field is set.
        result.Add(ExamHealthClaimRepository.FindOne("D1", "2"))
        ' Jojic "1" adds 3-1 and 3-3, and adds 3-2 only when Reusable is non-empty and not "9".
        ' Any other Jojic adds none of the 3-x items.
        If wi.Jojic = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D1", "3-1"))

            If Not wi.Reusable.IsEmpty AndAlso Not wi.Reusable = "9" Then
                result.Add(ExamHealthClaimRepository.FindOne("D1", "3-2"))
            End If

            result.Add(ExamHealthClaimRepository.FindOne("D1", "3-3"))
        End If

        Return result.Sum()
    End Function

    Public Function ClaimDaejangBunbyeon(daejang As ExamDaeJangModel) As Integer
        Dim result As New List(Of Integer)

        If CheckCancerYmd(CancerType.대장암잠혈, daejang.Eiauto, daejang.Ymd) AndAlso daejang.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' Only Method "1" or "2" selects a D2 item. Any other Method, without the D 1-3 item,
        ' makes the result 0.
        If daejang.Method = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D2", "1-1"))
        End If

        If daejang.Method = "2" Then
            result.Add(ExamHealthClaimRepository.FindOne("D2", "1-2"))
        End If

        Return result.Sum()
    End Function

    Public Function ClaimDaejangNaesigyeong(daejang As ExamDaeJangModel) As Integer
        Dim result As New List(Of Integer)

        If CheckCancerYmd(CancerType.대장암내시경, daejang.Eiauto, daejang.Ymd) AndAlso daejang.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        result.Add(ExamHealthClaimRepository.FindOne("D2", "2-1"))

        ' The dictionary maps Materials codes "1" to "5" onto D2 items 2-2 to 2-6, between the
        ' fixed 2-1 and 2-7. An unmapped code adds nothing. A Nothing Materials makes TryGetValue
        ' throw ArgumentNullException.
        Dim dic As New Dictionary(Of String, String)

        dic.Add("1", "2-2")
        dic.Add("2", "2-3")
        dic.Add("3", "2-4")
        dic.Add("4", "2-5")
        dic.Add("5", "2-6")

        Dim value As String = Nothing

        If dic.TryGetValue(daejang.Materials, value) Then
            result.Add(ExamHealthClaimRepository.FindOne("D2", value))
        End If

        result.Add(ExamHealthClaimRepository.FindOne("D2", "2-7"))

        Return result.Sum()
    End Function

    ''' <summary>
    ''' Declared without a return type, so the Integer sum is returned as Object; ClaimWomb,
    ''' ClaimYubang and ClaimPye are declared the same way.
    ''' </summary>
    Public Function ClaimGan(gan As ExamGanModel)
        Dim result As New List(Of Integer)

        ' A Gubun of "08" checks as the first-half liver exam. Any other value, including
        ' empty, checks as the second half.
        If CheckCancerYmd(If(gan.Gubun = "08", CancerType.간암상반기, CancerType.간암하반기), gan.Eiauto, gan.Ymd) AndAlso gan.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' D4 1-1 is always charged. At most one AFP item follows, because "1", "2" and "3" each
        ' select a different code.
        result.Add(ExamHealthClaimRepository.FindOne("D4", "1-1"))

        If gan.AFP = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D4", "1-2"))
        End If

        If gan.AFP = "2" Then
            result.Add(ExamHealthClaimRepository.FindOne("D4", "1-3"))

        End If
        If gan.AFP = "3" Then
            result.Add(ExamHealthClaimRepository.FindOne("D4", "1-4"))
        End If

        Return result.Sum()
    End Function

    Public Function ClaimWomb(womb As ExamWombModel)
        Dim result As New List(Of Integer)

        If CheckCancerYmd(CancerType.자궁경부암, womb.Eiauto, womb.Ymd) AndAlso womb.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If
        ' Apart from the shared D 1-3 rule, the sum is always D5 1-1; no other womb field is read.
        result.Add(ExamHealthClaimRepository.FindOne("D5", "1-1"))

        Return result.Sum()
    End Function

    Public Function ClaimYubang(yubang As ExamYubangModel)
        Dim result As New List(Of Integer)

        If CheckCancerYmd(CancerType.유방암, yubang.Eiauto, yubang.Ymd) AndAlso yubang.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' Bodypart "2" or "3" adds D3 1-1 and 1-3, and "1" adds 1-2 and 1-4. Any other value adds
        ' neither pair.
        If yubang.Bodypart = "2" OrElse yubang.Bodypart = "3" Then
            result.Add(ExamHealthClaimRepository.FindOne("D3", "1-1"))
            result.Add(ExamHealthClaimRepository.FindOne("D3", "1-3"))
        End If

        If yubang.Bodypart = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D3", "1-2"))
            result.Add(ExamHealthClaimRepository.FindOne("D3", "1-4"))
        End If

        ' Method "3" adds 1-5 regardless of Bodypart. For example, Bodypart "1" with Method "3"
        ' sums 1-2, 1-4 and 1-5.
        If yubang.Method = "3" Then
            result.Add(ExamHealthClaimRepository.FindOne("D3", "1-5"))
        End If

        Return result.Sum()
    End Function

    Public Function ClaimPye(pye As ExamPyeModel)
        Dim result As New List(Of Integer)

        If CheckCancerYmd(CancerType.폐암, pye.Eiauto, pye.Ymd) AndAlso pye.Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("D", "1-3"))
        End If

        ' D7 1-1 is always charged, and D7 2-1 is added only when SangdamYmd is non-empty.
        result.Add(ExamHealthClaimRepository.FindOne("D7", "1-1"))

        If Not pye.SangdamYmd.IsEmpty Then
            result.Add(ExamHealthClaimRepository.FindOne("D7", "2-1"))
        End If

        Return result.Sum()
    End Function

    Public Function GenarlClaimHoliDay(ymd As String) As Integer
        Dim result As New List(Of Integer)

        ' Holiday sum for the general exam using group "A". It also feeds CommonClaimGeneral and
        ' GeneralCost.
        result.Add(ExamHealthClaimRepository.FindOne("A", "1-1"))

        If Not GhRepository.IsExist(ymd) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "1-2"))
        End If

        Return result.Sum()
    End Function

    Public Function CommonClaimGeneral(general As ExamGeneralModel) As Integer
        Dim result As New List(Of Integer)

        ' Starts with the holiday sum, so every general claim includes it. J_Pwd "1" then adds A
        ' 1-3.
        result.Add(GenarlClaimHoliDay(general.J_GumjinYmd))

        If general.J_Pwd = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "1-3"))
        End If

        ' Any F_Shotgubun other than "5" adds A 2-1, and "1", "2" or "4" each add one more item.
        ' So "3" charges only 2-1, and "5" charges none.
        If general.F_Shotgubun <> "5" Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "2-1"))
        End If

        If general.F_Shotgubun = "1" Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "2-2"))
        End If

        If general.F_Shotgubun = "2" Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "2-3"))
        End If

        If general.F_Shotgubun = "4" Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "2-4"))
        End If

        ' Each non-empty lab field adds its own A item, so the number of filled fields decides how
        ' many are charged.
        If Not general.B_Yodanbaeg.IsEmpty Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "3-1"))
        End If
        If Not StringModule.IsEmpty(general.C_Hemoglobin) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-1"))
        End If

        If Not StringModule.IsEmpty(general.C_FastingGlucose) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-2"))
        End If

        If Not StringModule.IsEmpty(general.C_Ast) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-3"))
        End If

        If Not StringModule.IsEmpty(general.C_Alt) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-4"))
        End If

        If Not StringModule.IsEmpty(general.C_Gtp) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-5"))
        End If

        If Not StringModule.IsEmpty(general.C_SerumCreatinine) Then
            result.Add(ExamHealthClaimRepository.FindOne("A", "4-6"))
        End If

        Return result.Sum()
    End Function

    ''' <summary>
    ''' 일반건강검진 비용 체크
    ''' </summary>
    Public Function GeneralClaim(general As ExamGeneralModel) As Integer
        Dim result As New List(Of Integer)

        ' The "B" items are added only when FindGumJinCodeZZ returns a record, and then only for
        ' the target flags set on it. Otherwise the result is just the common sum.
        result.Add(CommonClaimGeneral(general))

        Dim gumjin As ExamGumJinModel = ExamGumJinRepository.FindGumJinCodeZZ(general.EiAuto)

        If gumjin IsNot Nothing Then
            If gumjin.이상지질대상 Then
                result.Add(ExamHealthClaimRepository.FindOne("B", "1"))
            End If

            ' Each hepatitis field selects at most one item, so up to two B 2-x items are charged.
            ' For example, D_HeptestType "2" with D_HepantTestType "3" adds 2-2 and 2-6.
            If gumjin.B형간염대상 Then
                If general.D_HeptestType = "1" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-1"))
                End If

                If general.D_HeptestType = "2" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-2"))
                End If

                If general.D_HeptestType = "3" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-3"))
                End If

                If general.D_HepantTestType = "1" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-4"))
                End If

                If general.D_HepantTestType = "2" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-5"))
                End If

                If general.D_HepantTestType = "3" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "2-6"))
                End If
            End If

            ' G_Bonemethod "1" to "5" selects one of B 3-1 to 3-5; any other value adds nothing.
            If gumjin.골밀도대상 Then
                If general.G_Bonemethod = "1" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "3-1"))
                End If

                If general.G_Bonemethod = "2" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "3-2"))
                End If

                If general.G_Bonemethod = "3" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "3-3"))
                End If

                If general.G_Bonemethod = "4" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "3-4"))
                End If

                If general.G_Bonemethod = "5" Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "3-5"))
                End If
            End If

            If gumjin.인지기능대상 Then
                Dim cogImp As ExamCoglmpModel = ExamCoglmpRepository.FindByEiAuto(general.EiAuto)
                ' The item is charged only for a saved test whose CheckData is False.
                If cogImp IsNot Nothing AndAlso Not cogImp.CheckData Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "4"))
                End If

            End If

            If gumjin.우울증대상 Then
                Dim depression As ExamDepressionModel = ExamDepressionRepository.FindByEiAuto(general.EiAuto)

                ' Same rule as the cognitive item: charged only for a saved record whose CheckData
                ' is False.
                If depression IsNot Nothing AndAlso Not depression.CheckData Then
                    result.Add(ExamHealthClaimRepository.FindOne("B", "5"))
                End If
            End If

            If gumjin.노인신체기능대상 Then
                ' One non-empty field out of the four is enough, and B 7 is added only once,
                ' however many fields are filled.
                If Not StringModule.IsEmpty(general.E_Hajigineung) OrElse
                    Not general.E_Bohaeng.IsEmpty OrElse
                    Not general.E_Equity.IsEmpty OrElse
                    Not StringModule.IsEmpty(general.E_EquityResult) Then

                    result.Add(ExamHealthClaimRepository.FindOne("B", "7"))
                End If
            End If
        End If


        Return result.Sum()
    End Function

    Public Function LifeGenarlClaimHoliDay(ymd As String) As Integer
        Dim result As New List(Of Integer)

        ' Same holiday pattern as GenarlClaimHoliDay, using the "C" items.
        result.Add(ExamHealthClaimRepository.FindOne("C", "1-1"))

        If Not GhRepository.IsExist(ymd) Then
            result.Add(ExamHealthClaimRepository.FindOne("C", "1-2"))
        End If

        Return result.Sum()
    End Function

    ''' <summary>
    ''' gumjin must not be Nothing because it is read without a check. Bone density here uses the
    ''' "C" 2-x items, unlike the "B" 3-x items in GeneralClaim.
    ''' </summary>
    Public Function LifeGeneralClaim(general As ExamGeneralModel, gumjin As ExamGumJinModel) As Integer
        Dim result As New List(Of Integer)

        ' Unlike GeneralClaim, this sum has no "A" common items; it starts only from the "C"
        ' holiday amount.
        result.Add(LifeGenarlClaimHoliDay(general.J_GumjinYmd))

        If gumjin.골밀도대상 Then
            If general.G_Bonemethod = "1" Then
                result.Add(ExamHealthClaimRepository.FindOne("C", "2-1"))
            End If

            If general.G_Bonemethod = "2" Then
                result.Add(ExamHealthClaimRepository.FindOne("C", "2-2"))
            End If

            If general.G_Bonemethod = "3" Then
                result.Add(ExamHealthClaimRepository.FindOne("C", "2-3"))
            End If

            If general.G_Bonemethod = "4" Then
                result.Add(ExamHealthClaimRepository.FindOne("C", "2-4"))
            End If

            If general.G_Bonemethod = "5" Then
                result.Add(ExamHealthClaimRepository.FindOne("C", "2-5"))
            End If
        End If

        ' The cognitive and depression items are charged from the gumjin flags alone. This differs
        ' from GeneralClaim, which also requires a saved record with CheckData False.
        If gumjin.인지기능대상 Then
            result.Add(ExamHealthClaimRepository.FindOne("C", "3"))
        End If

        If gumjin.우울증대상 Then
            result.Add(ExamHealthClaimRepository.FindOne("C", "4"))
        End If

        ' The lifestyle amount uses the "C" 5-x prices through LifeStyleClaimC.
        If gumjin.IsLifestyle Then
            result.Add(LifeStyleClaimC(general.EiAuto))
        End If

        If gumjin.노인신체기능대상 Then
            result.Add(ExamHealthClaimRepository.FindOne("C", "6"))
        End If

        Return result.Sum()
    End Function

    Public Function LifeStyleClaim(eiAuto As Integer) As Integer
        Dim result As New List(Of Integer)
        Dim status As ExamStatusModel = ExamStatusRepository.FindByEiAuto(eiAuto)

        Dim count As Integer = 0

        ' Counts the five lifestyle flags that are not "0". An empty or Nothing flag also counts,
        ' because only "0" is excluded.
        If status.LifestyleSmoking <> "0" Then count += 1
        If status.LifestyleAlcohol <> "0" Then count += 1
        If status.LifestyleExercise <> "0" Then count += 1
        If status.LifestyleOverweight <> "0" Then count += 1
        If status.LifestyleNutrition <> "0" Then count += 1

        '행동조절비
        Dim unit As Integer = ExamHealthClaimRepository.FindOne("B", "6-1")

        ' With one flag, only the 6-1 unit price is charged. With zero flags, nothing is added and
        ' the result is 0.
        If count = 1 Then
            result.Add(unit)
        End If

        ' For n flags above one, the charge is unit + 6-2 × (n − 1). For example, with unit 1000,
        ' next 500 and three flags: 1000 + 500 × 2 = 2000.
        If count > 1 Then
            Dim next1 As Integer = ExamHealthClaimRepository.FindOne("B", "6-2")

            '항목 * (2개이상 단위)
            Dim total As Integer = unit + (next1 * (count - 1))
            result.Add(total)
        End If

        Return result.Sum()
    End Function

    Public Function LifeStyleClaimC(eiAuto As Integer) As Integer
        Dim result As New List(Of Integer)
        ' Counts the flags exactly as LifeStyleClaim does, but prices come from "C" 5-1 and 5-2;
        ' LifeGeneralClaim calls this version.
        Dim status As ExamStatusModel = ExamStatusRepository.FindByEiAuto(eiAuto)

        Dim count As Integer = 0

        If status.LifestyleSmoking <> "0" Then count += 1
        If status.LifestyleAlcohol <> "0" Then count += 1
        If status.LifestyleExercise <> "0" Then count += 1
        If status.LifestyleOverweight <> "0" Then count += 1
        If status.LifestyleNutrition <> "0" Then count += 1

        '행동조절비
        Dim unit As Integer = ExamHealthClaimRepository.FindOne("C", "5-1")

        If count = 1 Then
            result.Add(unit)
        End If

        ' Same formula as LifeStyleClaim: four flags with prices 1000 and 500 give 1000 + 500 × 3
        ' = 2500.
        If count > 1 Then
            Dim next1 As Integer = ExamHealthClaimRepository.FindOne("C", "5-2")

            '항목 * (2개이상 단위)
            Dim total As Integer = unit + (next1 * (count - 1))
            result.Add(total)
        End If

        Return result.Sum()
    End Function
End Module
