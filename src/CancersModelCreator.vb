' Builds one cancer-screening record for an exam entry and returns it as indented JSON. SetJson is
' the entry point: it loads the exam's status and cost configuration, calls SetInformation for the
' header and per-exam kind codes, then calls the section setters for each exam whose status value
' is at least 30 and whose record is found. Every setter writes into the same CancerModel held in
' _cancer, so later calls overwrite any fields that earlier calls also set. GetCancerModel hands
' out that instance for serialization.
Imports tallaLia.Models

''' <summary>
''' Use one instance per record: _cancer is created only in the constructor and is never reset, so a
''' second SetJson call on the same instance keeps any fields from the first call that the second
''' does not overwrite.
''' </summary>
Public Class CancersModelCreator

    ''' <summary>
    ''' Accumulates every value written by the Set methods; it is the only state the class holds and
    ''' the object that SetJson serializes.
    ''' </summary>
    Private _cancer As CancerModel

    ''' <summary>
    ''' Starts with an empty CancerModel, so any field no setter touches keeps whatever default
    ''' CancerModel gives it.
    ''' </summary>
    Public Sub New()
        _cancer = New CancerModel()

    End Sub
    ''' <summary>
    ''' Returns the exam items (ExamGumJinModel) whose Yuhyung code begins with "D" and also appears
    ''' in the order list. SetInformation uses this list to decide which per-exam kind codes to
    ''' fill.
    ''' </summary>
    Private Function CancerGumjinList(info As CombinedIjEj) As List(Of ExamGumJinModel)
        Dim Gumjinorderformodel = ExamGumjinOrderRepository.FindByEiautoList(info.Jupsu.Auto)
        ' Keeps one order per distinct Yuhyung, then only the codes that start with "D". For
        ' example, orders D1, D1, D3, A2 reduce to D1 and D3. StartsWith here is a case-sensitive
        ' match.
        Dim cancerOrders = Gumjinorderformodel.GroupBy(Function(o) o.Yuhyung).Select(Function(grp) grp.First()).Where(Function(o) o.Yuhyung.StartsWith("D")).ToList()
        ' Filters by code only, so two exam items with the same Yuhyung both pass. Because each
        ' later item overwrites the same field, the last one in the list wins in SetInformation.
        Dim Gumjinlist = ExamGumJinRepository.FindByEiAuto(info.Injuk.Auto).Where(Function(g) cancerOrders.Any(Function(d) d.Yuhyung = g.Yuhyung)).ToList()
        Return Gumjinlist
    End Function

    ''' <summary>
    ''' Maps an enforcement flag and a payment flag to a kind code. If condition is True and bo is
    ''' True, the result is "3". If condition is True and bo is False, the result is "2". If
    ''' condition is False, the result is "" whatever bo is.
    ''' </summary>
    Private Function UpdateCancerKind(condition As Boolean, bo As Boolean) As String
        Dim value As String

        ' The payment flag only matters once condition is True. A False condition always yields
        ' the empty string.
        If condition = True Then
            If bo = True Then
                value = "3"
            Else
                value = "2"
            End If

        Else
            value = "" ' 다음 조건이 true 가 아니라면
        End If

        Return value
    End Function

    ''' <summary>
    ''' Fills the header fields and the six per-exam kind codes. It must run before serialization
    ''' and does not overlap any field written by the section setters.
    ''' </summary>
    Public Sub SetInformation(info As CombinedIjEj, status As ExamStatusModel)

        ' FileType, SPACE and END are written as fixed values every time, whatever the input.
        _cancer.FileType = "2"
        _cancer.Yyyy = info.Injuk.Yyyy
        _cancer.Jumin = info.Injuk.Jumin
        _cancer.Jungno = info.Injuk.Jungno
        ' Each flag is True when either of its status values converts with CDbl to 30 or more. For
        ' example, WiJoyeong 10 and WiNaesigyeong 30 give True. SetJson repeats the same threshold
        ' tests, so change both places together.
        Dim wiEnforce As Boolean = (CDbl(status.WiJoyeong) >= 30) OrElse (CDbl(status.WiNaesigyeong) >= 30)
        Dim daejangEnforce As Boolean = (CDbl(status.DaegangBunbyeon) >= 30) OrElse (CDbl(status.DaegangNaesigyeong) >= 30)
        Dim ganEnforce As Boolean = (CDbl(status.GanUp) >= 30) OrElse (CDbl(status.GanDown) >= 30)
        Dim yubnagEnforce As Boolean = (CDbl(status.Yubang) >= 30)
        Dim wombEnforce As Boolean = CDbl(status.Womb) >= 30
        Dim pyeEnforce As Boolean = CDbl(status.PyeCT) >= 30
        ' Only exams that have a matching "D" item get a kind code. For an exam with no item, the
        ' CancerModel field is left as it was, not set to "".
        CancerGumjinList(info).ForEach(Sub(g)
                                           ' This is an exact string comparison against "의료급여".
                                           ' Any other value, including Nothing, makes bo False
                                           ' and so yields "2" instead of "3".
                                           Dim bo As Boolean = g.PyamPayPttnCd = "의료급여"
                                           ' Yuhyung codes not listed here are skipped without
                                           ' writing anything.
                                           Select Case g.Yuhyung
                                               Case "D1"
                                                   _cancer.Wi = UpdateCancerKind(wiEnforce, bo)
                                               Case "D2"
                                                   _cancer.DaeJang = UpdateCancerKind(daejangEnforce, bo)
                                               Case "D3"
                                                   _cancer.Yubang = UpdateCancerKind(yubnagEnforce, bo)
                                               ' D4 and D6 both write Gan, so when both are present
                                               ' the item that comes later in the list decides the
                                               ' value.
                                               Case "D4", "D6"
                                                   _cancer.Gan = UpdateCancerKind(ganEnforce, bo)
                                               Case "D5"
                                                   _cancer.Womb = UpdateCancerKind(wombEnforce, bo)
                                               Case "D7"
                                                   _cancer.Pye = UpdateCancerKind(pyeEnforce, bo)
                                           End Select
                                       End Sub)

        ' The health-center code is copied from the Injuk side of the combined info.
        _cancer.BogeonGiho = info.Injuk.Health_center_kiho
        ' ResultMethodYmd is always cleared. UseofResult and UseofResultYmd are written only when
        ' a form row exists for the Jumin.
        _cancer.ResultMethodYmd = ""
        ' The form is looked up by resident number alone, not by the exam key.
        Dim formmodel = ExamFormRepository.FindByJumin(info.Injuk.Jumin)
        If Not formmodel Is Nothing Then
            _cancer.UseofResult = "1"
            _cancer.UseofResultYmd = formmodel.Symd
        End If
        _cancer.SPACE = " "
        _cancer.END = "E"
    End Sub
    ''' <summary>
    ''' Copies stomach exam data into _cancer. Which set of fields is filled depends on wi.Gubun:
    ''' "04" fills the Joyeong fields and "15" fills the Naesigyeong fields. Any other Gubun writes
    ''' nothing.
    ''' </summary>
    Public Sub SetWi(wi As ExamWiModel, cancerinfo As ExamCancerInfoModel)
        ' Source fields such as Sogyeon, Etc and Etc8Text map to the Joyeong names. Etc1 to Etc8
        ' are written to JoyeongKita9_1 to JoyeongKita9_8.
        If wi.Gubun = "04" Then
            _cancer.WiFee = cancerinfo.WiFee
            _cancer.WiPrior = cancerinfo.WiPrior
            _cancer.WiMethod = wi.Method
            _cancer.JoyeongPanDock = wi.PanDock
            _cancer.JoyeongMemo = wi.Memo
            _cancer.JoyeongPandokName = wi.Doctor
            _cancer.JoyeongPandokMeonheo = wi.Meonheo
            _cancer.JoyeongPanName = wi.Pandoctor
            _cancer.JoyeongPanMeonheo = wi.Panmeonheo
            _cancer.JoyeongPanJumin = wi.PanJumin
            _cancer.JoyeongPangubun = wi.Pangubun
            _cancer.JoyeongPanText = wi.PanText
            _cancer.JoyeongPanYmd = wi.Panymd
            _cancer.JoyeongPwd = wi.Pwd
            _cancer.JoyeongSogyeon1 = wi.Sogyeon1
            _cancer.JoyeongSogyeon1_1 = wi.Sogyeon1_1
            _cancer.JoyeongSogyeon1_2 = wi.Sogyeon1_2
            _cancer.JoyeongSogyeon1_3 = wi.Sogyeon1_3
            _cancer.JoyeongSogyeon1_4 = wi.Sogyeon1_4
            _cancer.JoyeongSogyeon1_5 = wi.Sogyeon1_5
            _cancer.JoyeongSogyeon1_6 = wi.Sogyeon1_6
            _cancer.JoyeongSogyeon1_7 = wi.Sogyeon1_7
            _cancer.JoyeongSogyeon1_8 = wi.Sogyeon1_8
            _cancer.JoyeongSogyeon2 = wi.Sogyeon2
            _cancer.JoyeongSogyeon2_1 = wi.Sogyeon2_1
            _cancer.JoyeongSogyeon2_2 = wi.Sogyeon2_2
            _cancer.JoyeongSogyeon2_3 = wi.Sogyeon2_3
            _cancer.JoyeongSogyeon2_4 = wi.Sogyeon2_4
            _cancer.JoyeongSogyeon2_5 = wi.Sogyeon2_5
            _cancer.JoyeongSogyeon2_6 = wi.Sogyeon2_6
            _cancer.JoyeongSogyeon2_7 = wi.Sogyeon2_7
            _cancer.JoyeongSogyeon2_8 = wi.Sogyeon2_8
            _cancer.JoyeongSogyeon3 = wi.Sogyeon3
            _cancer.JoyeongSogyeon3_1 = wi.Sogyeon3_1
            _cancer.JoyeongSogyeon3_2 = wi.Sogyeon3_2
            _cancer.JoyeongSogyeon3_3 = wi.Sogyeon3_3
            _cancer.JoyeongSogyeon3_4 = wi.Sogyeon3_4
            _cancer.JoyeongSogyeon3_5 = wi.Sogyeon3_5
            _cancer.JoyeongSogyeon3_6 = wi.Sogyeon3_6
            _cancer.JoyeongSogyeon3_7 = wi.Sogyeon3_7
            _cancer.JoyeongSogyeon3_8 = wi.Sogyeon3_8
            _cancer.JoyeongKita9_1 = wi.Etc1
            _cancer.JoyeongKita9_2 = wi.Etc2
            _cancer.JoyeongKita9_3 = wi.Etc3
            _cancer.JoyeongKita9_4 = wi.Etc4
            _cancer.JoyeongKita9_5 = wi.Etc5
            _cancer.JoyeongKita9_6 = wi.Etc6
            _cancer.JoyeongKita9_7 = wi.Etc7
            _cancer.JoyeongKita9_8 = wi.Etc8
            _cancer.JoyeongKitaText = wi.Etc8Text
            _cancer.JoyeongPlace = wi.Place
            _cancer.JoyeongYmd = wi.Ymd
            _cancer.JoyeongJoyung = wi.Joyung
        End If

        ' Both branches write WiFee and WiPrior from the same cancerinfo. When SetJson calls with
        ' "04" and then "15", the second call rewrites those two fields with the same values.
        If wi.Gubun = "15" Then
            _cancer.WiFee = cancerinfo.WiFee
            _cancer.WiPrior = cancerinfo.WiPrior
            _cancer.NaesigyeongPlace = wi.Place
            _cancer.NaesigyeongYmd = wi.Ymd
            _cancer.NaesigyeongMemo = wi.Memo
            _cancer.NaesigyeongName = wi.Doctor
            _cancer.NaesigyeongMeonheo = wi.Meonheo
            _cancer.NaesigyeongJindanName = wi.Jindandoctor
            _cancer.NaesigyeongJindanMeonheo = wi.Jindanmeonheo
            _cancer.NaesigyeongPanName = wi.Pandoctor
            _cancer.NaesigyeongPanMeonheo = wi.Panmeonheo
            _cancer.NaesigyeongPanJumin = wi.PanJumin
            _cancer.NaesigyeongPangubun = wi.Pangubun
            _cancer.NaesigyeongPanText = wi.PanText
            _cancer.NaesigyeongPanYmd = wi.Panymd
            _cancer.NaesigyeongPwd = wi.Pwd
            _cancer.NaesigyeongJojic = wi.Jojic
            _cancer.NaesigyeongPanYmd = wi.Panymd
            _cancer.NaesigyeongSogyeon1 = wi.Sogyeon1
            _cancer.NaesigyeongSogyeon1_1 = wi.Sogyeon1_1
            _cancer.NaesigyeongSogyeon1_2 = wi.Sogyeon1_2
            _cancer.NaesigyeongSogyeon1_3 = wi.Sogyeon1_3
            _cancer.NaesigyeongSogyeon1_4 = wi.Sogyeon1_4
            _cancer.NaesigyeongSogyeon1_5 = wi.Sogyeon1_5
            _cancer.NaesigyeongSogyeon1_6 = wi.Sogyeon1_6
            _cancer.NaesigyeongSogyeon1_7 = wi.Sogyeon1_7
            _cancer.NaesigyeongSogyeon1_8 = wi.Sogyeon1_8
            _cancer.NaesigyeongSogyeon2 = wi.Sogyeon2
            _cancer.NaesigyeongSogyeon2_1 = wi.Sogyeon2_1
            _cancer.NaesigyeongSogyeon2_2 = wi.Sogyeon2_2
            _cancer.NaesigyeongSogyeon2_3 = wi.Sogyeon2_3
            _cancer.NaesigyeongSogyeon2_4 = wi.Sogyeon2_4
            _cancer.NaesigyeongSogyeon2_5 = wi.Sogyeon2_5
            _cancer.NaesigyeongSogyeon2_6 = wi.Sogyeon2_6
            _cancer.NaesigyeongSogyeon2_7 = wi.Sogyeon2_7
            _cancer.NaesigyeongSogyeon2_8 = wi.Sogyeon2_8
            _cancer.NaesigyeongSogyeon3 = wi.Sogyeon3
            _cancer.NaesigyeongSogyeon3_1 = wi.Sogyeon3_1
            _cancer.NaesigyeongSogyeon3_2 = wi.Sogyeon3_2
            _cancer.NaesigyeongSogyeon3_3 = wi.Sogyeon3_3
            _cancer.NaesigyeongSogyeon3_4 = wi.Sogyeon3_4
            _cancer.NaesigyeongSogyeon3_5 = wi.Sogyeon3_5
            _cancer.NaesigyeongSogyeon3_6 = wi.Sogyeon3_6
            _cancer.NaesigyeongSogyeon3_7 = wi.Sogyeon3_7
            _cancer.NaesigyeongSogyeon3_8 = wi.Sogyeon3_8
            _cancer.Naesigyeongkita9_1 = wi.Etc1
            _cancer.Naesigyeongkita9_2 = wi.Etc2
            _cancer.Naesigyeongkita9_3 = wi.Etc3
            _cancer.Naesigyeongkita9_4 = wi.Etc4
            _cancer.Naesigyeongkita9_5 = wi.Etc5
            _cancer.Naesigyeongkita9_6 = wi.Etc6
            _cancer.Naesigyeongkita9_7 = wi.Etc7
            _cancer.Naesigyeongkita9_8 = wi.Etc8
            _cancer.NaesigyeongkitaText = wi.Etc8Text
            _cancer.NaesigyeongJojic = wi.Jojic
            ' The Reusable source flag is stored as NaesigyeongForceps.
            _cancer.NaesigyeongForceps = wi.Reusable
            _cancer.NaesigyeongPanjeung = wi.PanJeung

            ' The WiCancer7 and WiKita8 groups are filled only in the "15" branch. A "04"-only
            ' record leaves them at their defaults.
            _cancer.WiCancer7_1_1 = wi.Cancer7_1_1
            _cancer.WiCancer7_1_2 = wi.Cancer7_1_2
            _cancer.WiCancer7_1_3 = wi.Cancer7_1_3
            _cancer.WiCancer7_2 = wi.Cancer7_2
            _cancer.WiCancer7_3 = wi.Cancer7_3
            _cancer.WiCancer7_10_1 = wi.Cancer7_10_1
            _cancer.WiCancer7_10_2 = wi.Cancer7_10_2
            _cancer.WiCancer7_4 = wi.Cancer7_4
            _cancer.WiCancer7_5 = wi.Cancer7_5
            _cancer.WiCancer7_6 = wi.Cancer7_6
            _cancer.WiCancer7_7 = wi.Cancer7_7
            _cancer.WiCancer7_8 = wi.Cancer7_8
            _cancer.WiCancer7_9 = wi.Cancer7_9
            ' The source Cancer7_11 pair is written to the fields with the Kita suffix.
            _cancer.WiCancer7_11Kita = wi.Cancer7_11
            _cancer.WiCancer7_11KitaText = wi.Cancer7_11Text

            _cancer.WiKita8_1 = wi.Etc8_1
            _cancer.WiKita8_2 = wi.Etc8_2
            _cancer.WiKita8_3 = wi.Etc8_3
            _cancer.WiKita8_4 = wi.Etc8_4
            _cancer.WiKita8_5 = wi.Etc8_5
            _cancer.WiKita8_6 = wi.Etc8_6
            _cancer.WiKita8_7 = wi.Etc8_7
            _cancer.WiKita8_8Kita = wi.Etc8_8
            _cancer.WiKita8_8KitaText = wi.Etc8_8Text
        End If
    End Sub
    ''' <summary>
    ''' Copies colon exam data. Gubun "05" fills the Bunbyeon fields and "17" fills the
    ''' Dnaesigyeong, Location, DCancer and DKita fields. Other values write nothing.
    ''' </summary>
    Public Sub SetDaeJang(daeJang As ExamDaeJangModel, cancerinfo As ExamCancerInfoModel)

        If daeJang.Gubun = "05" Then
            ' The three cost fields come from cancerinfo, so they hold the same values in both
            ' branches.
            _cancer.DaejangPrior = cancerinfo.DaejangPrior
            _cancer.BunbyeonCheonggu = cancerinfo.DaejangCheonggu
            _cancer.BunbyeonFee = cancerinfo.DaejangFee
            _cancer.BunbyeonPlace = daeJang.Place
            _cancer.BunbyeonPwd = daeJang.Pwd
            _cancer.BunbyeonYmd = daeJang.Ymd
            _cancer.BunbyeonMethod = daeJang.Method
            _cancer.BunbyeonResult = daeJang.Result
            _cancer.BunbyeonValue = daeJang.Value
            _cancer.BunbyeonChamgo = daeJang.Chamgo
            _cancer.BunbyeonPangubun = daeJang.Pangubun
            _cancer.BunbyeonPanText = daeJang.Pantext
            _cancer.BunbyeonMemo = daeJang.Memo
            ' DaeJangMeonheo and DaeJangName are shared with the "17" branch. SetJson calls "05"
            ' first, so when both exams exist the "17" doctor overwrites these two fields.
            _cancer.DaeJangMeonheo = daeJang.Meonheo
            _cancer.DaeJangName = daeJang.Doctor
            _cancer.BunbyeonPanYmd = daeJang.Panymd
            _cancer.BunbyeonPanMeonheo = daeJang.Panmeonheo
            _cancer.BunbyeonPanName = daeJang.Pandoctor
            _cancer.BunbyeonPanJumin = daeJang.Panjumin
        End If
        If daeJang.Gubun = "17" Then
            _cancer.DaejangPrior = cancerinfo.DaejangPrior
            _cancer.BunbyeonCheonggu = cancerinfo.DaejangCheonggu
            _cancer.BunbyeonFee = cancerinfo.DaejangFee
            _cancer.DnaesigyeongCaecum = daeJang.Caecum
            _cancer.DnaesigyeongBowel = daeJang.Bowel
            ' The source Polyp value is stored as DnaesigyeongSize.
            _cancer.DnaesigyeongSize = daeJang.Polyp
            _cancer.DnaesigyeongJeolje = daeJang.Jeolje
            _cancer.DnaesigyeongMaterials = daeJang.Materials
            _cancer.DnaesigyeongSogyeon1 = daeJang.Sogyeon1
            ' The source Sogyeon1_1 to Sogyeon1_10 fields become Location1_1 to Location1_10.
            ' Groups 2 and 3 follow the same pattern, and Sogyeon2 and Sogyeon3 themselves go to
            ' DnaesigyeongLocation2 and DnaesigyeongLocation3.
            _cancer.Location1_1 = daeJang.Sogyeon1_1
            _cancer.Location1_2 = daeJang.Sogyeon1_2
            _cancer.Location1_3 = daeJang.Sogyeon1_3
            _cancer.Location1_4 = daeJang.Sogyeon1_4
            _cancer.Location1_5 = daeJang.Sogyeon1_5
            _cancer.Location1_6 = daeJang.Sogyeon1_6
            _cancer.Location1_7 = daeJang.Sogyeon1_7
            _cancer.Location1_8 = daeJang.Sogyeon1_8
            _cancer.Location1_9 = daeJang.Sogyeon1_9
            _cancer.Location1_10 = daeJang.Sogyeon1_10
            _cancer.DnaesigyeongLocation2 = daeJang.Sogyeon2
            _cancer.Location2_1 = daeJang.Sogyeon2_1
            _cancer.Location2_2 = daeJang.Sogyeon2_2
            _cancer.Location2_3 = daeJang.Sogyeon2_3
            _cancer.Location2_4 = daeJang.Sogyeon2_4
            _cancer.Location2_5 = daeJang.Sogyeon2_5
            _cancer.Location2_6 = daeJang.Sogyeon2_6
            _cancer.Location2_7 = daeJang.Sogyeon2_7
            _cancer.Location2_8 = daeJang.Sogyeon2_8
            _cancer.Location2_9 = daeJang.Sogyeon2_9
            _cancer.Location2_10 = daeJang.Sogyeon2_10
            _cancer.DnaesigyeongLocation3 = daeJang.Sogyeon3
            _cancer.Location3_1 = daeJang.Sogyeon3_1
            _cancer.Location3_2 = daeJang.Sogyeon3_2
            _cancer.Location3_3 = daeJang.Sogyeon3_3
            _cancer.Location3_4 = daeJang.Sogyeon3_4
            _cancer.Location3_5 = daeJang.Sogyeon3_5
            _cancer.Location3_6 = daeJang.Sogyeon3_6
            _cancer.Location3_7 = daeJang.Sogyeon3_7
            _cancer.Location3_8 = daeJang.Sogyeon3_8
            _cancer.Location3_9 = daeJang.Sogyeon3_9
            _cancer.Location3_10 = daeJang.Sogyeon3_10
            _cancer.DnaesigyeongKita5_1 = daeJang.Etc5_1
            _cancer.DnaesigyeongKita5_2 = daeJang.Etc5_2
            _cancer.DnaesigyeongKita5_3 = daeJang.Etc5_3
            _cancer.DnaesigyeongKita5_4 = daeJang.Etc5_4
            _cancer.DnaesigyeongKita5_5 = daeJang.Etc5_5
            _cancer.DnaesigyeongKita5_6 = daeJang.Etc5_6
            _cancer.DnaesigyeongKita5_7 = daeJang.Etc5_7
            _cancer.DnaesigyeongKita5_8 = daeJang.Etc5_8
            _cancer.DnaesigyeongKita5_9 = daeJang.Etc5_9
            _cancer.DnaesigyeongKita5_10 = daeJang.Etc5_10
            _cancer.DnaesigyeongKita5_10text = daeJang.Etc5_10Text
            _cancer.DnaesigyeongJojic = daeJang.Jojic
            ' The Reusable source flag is stored as Forceps, which is not the NaesigyeongForceps
            ' field that SetWi uses.
            _cancer.Forceps = daeJang.Reusable
            _cancer.DnaesigyeongPanjeung = daeJang.Panjeung

            _cancer.DCancer6_1_1 = daeJang.Cancer6_1_1
            _cancer.DCancer6_1_2 = daeJang.Cancer6_1_2
            _cancer.DCancer6_1_3 = daeJang.Cancer6_1_3
            _cancer.DCancer6_2 = daeJang.Cancer6_2
            _cancer.DCancer6_3 = daeJang.Cancer6_3
            _cancer.DCancer6_4 = daeJang.Cancer6_4
            _cancer.DCancer6_5 = daeJang.Cancer6_5
            _cancer.DCancer6_6 = daeJang.Cancer6_6
            _cancer.DCancer6_7 = daeJang.Cancer6_7
            _cancer.DCancer6_8 = daeJang.Cancer6_8
            _cancer.DCancer6_9 = daeJang.Cancer6_9
            _cancer.DCancer6_10 = daeJang.Cancer6_10
            _cancer.DCancer6_11 = daeJang.Cancer6_11
            _cancer.DCancer6_11Text = daeJang.Cancer6_11Text

            _cancer.DKita7_1 = daeJang.Etc7_1
            _cancer.DKita7_2 = daeJang.Etc7_2
            _cancer.DKita7_3 = daeJang.Etc7_3
            _cancer.DKita7_4 = daeJang.Etc7_4
            _cancer.DKita7_5 = daeJang.Etc7_5
            _cancer.DKita7_5Text = daeJang.Etc7_5Text
            _cancer.DnaesigyeongPlace = daeJang.Place
            _cancer.DnaesigyeongYmd = daeJang.Ymd

            _cancer.DnaesigyeongPangubun = daeJang.Pangubun
            _cancer.DnaesigyeongPangText = daeJang.Pantext
            _cancer.DnaesigyeongMemo = daeJang.Memo
            _cancer.DnaesigyeongPanYmd = daeJang.Panymd
            _cancer.DnaesigyeongPanMeonheo = daeJang.Panmeonheo
            _cancer.DnaesigyeongPanName = daeJang.Pandoctor
            _cancer.DnaesigyeongPanJumin = daeJang.Panjumin
            _cancer.DaeJangMeonheo = daeJang.Meonheo
            _cancer.DaeJangName = daeJang.Doctor
            _cancer.DnaesigyeongJindanMeonheo = daeJang.Jindanmeonheo
            _cancer.DnaesigyeongJindanName = daeJang.Jindandoctor
            _cancer.DnaesigyeongPwd = daeJang.Pwd
        End If

    End Sub
    ''' <summary>
    ''' Copies one ExamGanModel into the GanUp fields. It has no Gubun check, so the caller decides
    ''' which record goes here (SetJson passes the "08" record).
    ''' </summary>
    Public Sub SetUpGan(gan As ExamGanModel, cancerinfo As ExamCancerInfoModel)
        _cancer.GanUpSogyeon1 = gan.Sogyeon1
        _cancer.GanUpSogyeon2 = gan.Sogyeon2
        _cancer.GanUpSogyeon3 = gan.Sogyeon3
        _cancer.GanUpSogyeon4 = gan.Sogyeon4
        _cancer.GanUpSogyeon5 = gan.Sogyeon5
        _cancer.GanUpSogyeon6 = gan.Sogyeon6
        _cancer.GanUpSogyeon7 = gan.Sogyeon7
        ' Liver1_x map to the Under1cm fields and Liver2_x map to the Over1cm fields, numbered 1
        ' to 8 in the same order.
        _cancer.GanUpLiver1Under1cm1 = gan.Liver1_1
        _cancer.GanUpLiver1Under1cm2 = gan.Liver1_2
        _cancer.GanUpLiver1Under1cm3 = gan.Liver1_3
        _cancer.GanUpLiver1Under1cm4 = gan.Liver1_4
        _cancer.GanUpLiver1Under1cm5 = gan.Liver1_5
        _cancer.GanUpLiver1Under1cm6 = gan.Liver1_6
        _cancer.GanUpLiver1Under1cm7 = gan.Liver1_7
        _cancer.GanUpLiver1Under1cm8 = gan.Liver1_8
        _cancer.GanUpLiver1Over1cm1 = gan.Liver2_1
        _cancer.GanUpLiver1Over1cm2 = gan.Liver2_2
        _cancer.GanUpLiver1Over1cm3 = gan.Liver2_3
        _cancer.GanUpLiver1Over1cm4 = gan.Liver2_4
        _cancer.GanUpLiver1Over1cm5 = gan.Liver2_5
        _cancer.GanUpLiver1Over1cm6 = gan.Liver2_6
        _cancer.GanUpLiver1Over1cm7 = gan.Liver2_7
        _cancer.GanUpLiver1Over1cm8 = gan.Liver2_8
        _cancer.GanUpLiverSize1 = gan.LesionSize1
        _cancer.GanUpLiverSize2 = gan.LesionSize2
        _cancer.GanUpLiverSize3 = gan.LesionSize3
        _cancer.GanUpLiverKita1 = gan.Etc1
        _cancer.GanUpLiverKita2 = gan.Etc2
        _cancer.GanUpLiverKita3 = gan.Etc3
        _cancer.GanUpLiverKita4 = gan.Etc4
        _cancer.GanUpLiverKita5 = gan.Etc5
        _cancer.GanUpLiverKita6 = gan.Etc6
        _cancer.GanUpLiverKita7 = gan.Etc7
        _cancer.GanUpLiverKita6Text = gan.Etc6Text
        _cancer.GanUpLiverKita7Text = gan.Etc7Text
        ' The AFP source value is stored in GanUpMethod.
        _cancer.GanUpMethod = gan.AFP
        _cancer.GanUpGeneral = gan.General
        _cancer.GanUpPrecisionValue = gan.PrecisionValue
        _cancer.GanUpPrecisionUnit = gan.PrecisionUnit
        _cancer.GanUpStandards = gan.Standards
        _cancer.GanUpPlace = gan.Place
        _cancer.GanUpYmd = gan.Ymd
        _cancer.GanUpPangubun = gan.PanGubun
        ' Prior and Fee come from the GanupPrior and GanupFee values in cancerinfo. All other
        ' values come from gan.
        _cancer.GanUpPrior = cancerinfo.GanupPrior
        _cancer.GanUpFee = cancerinfo.GanupFee
        _cancer.GanUpPanText = gan.PanText
        _cancer.GanUpMemo = gan.Memo
        _cancer.GanUpPanYmd = gan.PanYmd
        _cancer.GanUpPanMeonheo = gan.PanMeonheo
        _cancer.GanUpPanName = gan.PanDoctor
        _cancer.GanUpPanJumin = gan.Panjumin
        _cancer.GanUpMeonheo = gan.Meonheo
        _cancer.GanUpName = gan.Doctor
        _cancer.GanUpPwd = gan.Pwd
    End Sub
    ''' <summary>
    ''' This is the same mapping as SetUpGan, but it writes the GanDown fields and takes the
    ''' GandownPrior and GandownFee values from cancerinfo. SetJson passes the "11" record here.
    ''' </summary>
    Public Sub SetDownGan(gan As ExamGanModel, cancerinfo As ExamCancerInfoModel)
        _cancer.GanDownSogyeon1 = gan.Sogyeon1
        _cancer.GanDownSogyeon2 = gan.Sogyeon2
        _cancer.GanDownSogyeon3 = gan.Sogyeon3
        _cancer.GanDownSogyeon4 = gan.Sogyeon4
        _cancer.GanDownSogyeon5 = gan.Sogyeon5
        _cancer.GanDownSogyeon6 = gan.Sogyeon6
        _cancer.GanDownSogyeon7 = gan.Sogyeon7
        _cancer.GanDownLiver1Under1cm1 = gan.Liver1_1
        _cancer.GanDownLiver1Under1cm2 = gan.Liver1_2
        _cancer.GanDownLiver1Under1cm3 = gan.Liver1_3
        _cancer.GanDownLiver1Under1cm4 = gan.Liver1_4
        _cancer.GanDownLiver1Under1cm5 = gan.Liver1_5
        _cancer.GanDownLiver1Under1cm6 = gan.Liver1_6
        _cancer.GanDownLiver1Under1cm7 = gan.Liver1_7
        _cancer.GanDownLiver1Under1cm8 = gan.Liver1_8
        _cancer.GanDownLiver1Over1cm1 = gan.Liver2_1
        _cancer.GanDownLiver1Over1cm2 = gan.Liver2_2
        _cancer.GanDownLiver1Over1cm3 = gan.Liver2_3
        _cancer.GanDownLiver1Over1cm4 = gan.Liver2_4
        _cancer.GanDownLiver1Over1cm5 = gan.Liver2_5
        _cancer.GanDownLiver1Over1cm6 = gan.Liver2_6
        _cancer.GanDownLiver1Over1cm7 = gan.Liver2_7
        _cancer.GanDownLiver1Over1cm8 = gan.Liver2_8
        _cancer.GanDownLiverSize1 = gan.LesionSize1
        _cancer.GanDownLiverSize2 = gan.LesionSize2
        _cancer.GanDownLiverSize3 = gan.LesionSize3
        _cancer.GanDownLiverKita1 = gan.Etc1
        _cancer.GanDownLiverKita2 = gan.Etc2
        _cancer.GanDownLiverKita3 = gan.Etc3
        _cancer.GanDownLiverKita4 = gan.Etc4
        _cancer.GanDownLiverKita5 = gan.Etc5
        _cancer.GanDownLiverKita6 = gan.Etc6
        _cancer.GanDownLiverKita7 = gan.Etc7
        _cancer.GanDownLiverKita6Text = gan.Etc6Text
        _cancer.GanDownLiverKita7Text = gan.Etc7Text
        _cancer.GanDownMethod = gan.AFP
        _cancer.GanDownGeneral = gan.General
        _cancer.GanDownPrecisionValue = gan.PrecisionValue
        _cancer.GanDownPrecisionUnit = gan.PrecisionUnit
        _cancer.GanDownStandards = gan.Standards
        _cancer.GanDownPlace = gan.Place
        _cancer.GanDownYmd = gan.Ymd
        _cancer.GanDownPangubun = gan.PanGubun
        _cancer.GanDownPrior = cancerinfo.GandownPrior
        _cancer.GanDownFee = cancerinfo.GandownFee
        _cancer.GanDownPanText = gan.PanText
        _cancer.GanDownMemo = gan.Memo
        _cancer.GanDownPanYmd = gan.PanYmd
        _cancer.GanDownPanMeonheo = gan.PanMeonheo
        _cancer.GanDownPanName = gan.PanDoctor
        _cancer.GanDownPanJumin = gan.Panjumin
        _cancer.GanDownMeonheo = gan.Meonheo
        _cancer.GanDownName = gan.Doctor
        _cancer.GanDownPwd = gan.Pwd
    End Sub
    ''' <summary>
    ''' Copies breast exam data. There are three finding groups (Pansogyeon1 to Pansogyeon3), and
    ''' each has Right and Left items 1 to 7 plus a text field for item 7.
    ''' </summary>
    Public Sub SetYubang(yubang As ExamYubangModel, cancerinfo As ExamCancerInfoModel)
        _cancer.YubangBunpo = yubang.Bunpo
        _cancer.YubangBodypart = yubang.Bodypart
        _cancer.YubangPanorder = yubang.Panorder
        _cancer.YubangMethod = yubang.Method
        ' Pansogyeon1 is stored as YubangSogyeon1. Groups 2 and 3 follow the same pattern.
        _cancer.YubangSogyeon1 = yubang.Pansogyeon1
        _cancer.YubangRight1_1 = yubang.Right1_1
        _cancer.YubangRight1_2 = yubang.Right1_2
        _cancer.YubangRight1_3 = yubang.Right1_3
        _cancer.YubangRight1_4 = yubang.Right1_4
        _cancer.YubangRight1_5 = yubang.Right1_5
        _cancer.YubangRight1_6 = yubang.Right1_6
        _cancer.YubangRight1_7 = yubang.Right1_7
        _cancer.YubangRight1_7Text = yubang.Right1_7text

        _cancer.YubangLeft1_1 = yubang.Left1_1
        _cancer.YubangLeft1_2 = yubang.Left1_2
        _cancer.YubangLeft1_3 = yubang.Left1_3
        _cancer.YubangLeft1_4 = yubang.Left1_4
        _cancer.YubangLeft1_5 = yubang.Left1_5
        _cancer.YubangLeft1_6 = yubang.Left1_6
        _cancer.YubangLeft1_7 = yubang.Left1_7
        _cancer.YubangLeft1_7Text = yubang.Left1_7text

        _cancer.YubangSogyeon2 = yubang.Pansogyeon2

        _cancer.YubangRight2_1 = yubang.Right2_1
        _cancer.YubangRight2_2 = yubang.Right2_2
        _cancer.YubangRight2_3 = yubang.Right2_3
        _cancer.YubangRight2_4 = yubang.Right2_4
        _cancer.YubangRight2_5 = yubang.Right2_5
        _cancer.YubangRight2_6 = yubang.Right2_6
        _cancer.YubangRight2_7 = yubang.Right2_7
        _cancer.YubangRight2_7Text = yubang.Right2_7text

        _cancer.YubangLeft2_1 = yubang.Left2_1
        _cancer.YubangLeft2_2 = yubang.Left2_2
        _cancer.YubangLeft2_3 = yubang.Left2_3
        _cancer.YubangLeft2_4 = yubang.Left2_4
        _cancer.YubangLeft2_5 = yubang.Left2_5
        _cancer.YubangLeft2_6 = yubang.Left2_6
        _cancer.YubangLeft2_7 = yubang.Left2_7
        _cancer.YubangLeft2_7Text = yubang.Left2_7text

        _cancer.YubangSogyeon3 = yubang.Pansogyeon3

        _cancer.YubangRight3_1 = yubang.Right3_1
        _cancer.YubangRight3_2 = yubang.Right3_2
        _cancer.YubangRight3_3 = yubang.Right3_3
        _cancer.YubangRight3_4 = yubang.Right3_4
        _cancer.YubangRight3_5 = yubang.Right3_5
        _cancer.YubangRight3_6 = yubang.Right3_6
        _cancer.YubangRight3_7 = yubang.Right3_7
        _cancer.YubangRight3_7Text = yubang.Right3_7text

        _cancer.YubangLeft3_1 = yubang.Left3_1
        _cancer.YubangLeft3_2 = yubang.Left3_2
        _cancer.YubangLeft3_3 = yubang.Left3_3
        _cancer.YubangLeft3_4 = yubang.Left3_4
        _cancer.YubangLeft3_5 = yubang.Left3_5
        _cancer.YubangLeft3_6 = yubang.Left3_6
        _cancer.YubangLeft3_7 = yubang.Left3_7
        _cancer.YubangLeft3_7Text = yubang.Left3_7text
        ' The free-text Kita source value goes into YubangPandokSogyeonText.
        _cancer.YubangPandokSogyeonText = yubang.Kita
        _cancer.YubangPlace = yubang.Place
        _cancer.YubangYmd = yubang.Ymd
        _cancer.YubangPangubun = yubang.Pangubun
        ' Only YubangPrior and YubangFee come from cancerinfo. All other values come from yubang.
        _cancer.YubangPrior = cancerinfo.YubangPrior
        _cancer.YubangMemo = yubang.Memo
        _cancer.YubangPanYmd = yubang.Panymd
        _cancer.YubangPanMeonheo = yubang.Panmeonheo
        _cancer.YubangPanName = yubang.Pandoctor
        _cancer.YubangPanJumin = yubang.Panjumin
        _cancer.YubangFee = cancerinfo.YubangFee
        ' Meonheo and Doctor go into the Pandok fields, which are separate from the Pan fields
        ' filled from Panmeonheo and Pandoctor.
        _cancer.YubangPandokMeonheo = yubang.Meonheo
        _cancer.YubangPandokName = yubang.Doctor
        _cancer.YubangPwd = yubang.Pwd
    End Sub
    ''' <summary>
    ''' Copies cervical exam data. The plain source fields fill the Womb set of fields, and the
    ''' J-prefixed source fields fill a parallel DupWomb set.
    ''' </summary>
    Public Sub SetWomb(womb As ExamWombModel, cancerinfo As ExamCancerInfoModel)
        _cancer.WombSamplestatus = womb.Samplestatus
        _cancer.WombPresenceCell = womb.PresenceCell
        _cancer.WombYujindan = womb.Yujindan
        _cancer.WombPsangpi = womb.Psangpi
        _cancer.WombPsangpicell = womb.Psangpicell
        _cancer.WombSsangpi = womb.Ssangpi
        _cancer.WombSsangpicell = womb.Ssangpicell
        _cancer.WombYujindanText = womb.Yujindantext
        _cancer.WombAddSogyeon = womb.Sogyeon
        _cancer.WombAddSogyeonText = womb.SogyeonText

        ' Each DupWomb field takes the source field with the same name plus a leading J. For
        ' example, Jsamplestatus goes to DupWombSamplestatus.
        _cancer.DupWombSamplestatus = womb.Jsamplestatus
        _cancer.DupWombPresenceCell = womb.Jpresencecell
        _cancer.DupWombYujindan = womb.Jyujindan
        _cancer.DupWombPsangpi = womb.Jpsangpi
        _cancer.DupWombPsangpicell = womb.Jpsangpicell
        _cancer.DupWombSsangpi = womb.Jssangpi
        _cancer.DupWombSsangpicell = womb.Jssangpicell
        _cancer.DupWombYujindanText = womb.Jyujindantext
        _cancer.DupWombAddSogyeon = womb.Jsogyeon
        _cancer.DupWombAddSogyeonText = womb.JsogyeonText

        _cancer.WombPlace = womb.Place
        _cancer.WombYmd = womb.Ymd
        _cancer.WombPangubun = womb.Pangubun
        _cancer.WombPrior = cancerinfo.WombPrior
        _cancer.WombPanText = womb.Pantext
        _cancer.WombMemo = womb.Memo
        _cancer.WombPanYmd = womb.Panymd
        _cancer.WombPanmeonheo = womb.Panmeonheo
        _cancer.WombPanName = womb.Pandoctor
        _cancer.WombPanJumin = womb.Panjumin
        _cancer.WombFee = cancerinfo.WombFee
        ' Gmeonheo and Gdoctor go into the SampleG fields, and Jmeonheo and Jdoctor go into the
        ' Jindan fields.
        _cancer.WombSampleGMeonheo = womb.Gmeonheo
        _cancer.WombSampleGName = womb.Gdoctor
        _cancer.WombJindanMeonheo = womb.Jmeonheo
        _cancer.WombJindanName = womb.Jdoctor
        _cancer.WombPwd = womb.Pwd
    End Sub
    ''' <summary>
    ''' Copies lung CT data. This covers up to six nodule slots (Yumu, Seongsang, Position, Size,
    ''' Sizemm, Point, Gumsa, GumsaStatus for slots 1 to 6), plus airway, counseling, smoking,
    ''' prescription and referral fields.
    ''' </summary>
    Public Sub SetPye(pye As ExamPyeModel, cancerinfo As ExamCancerInfoModel)
        _cancer.PyePlace = pye.Place
        _cancer.PyePrior = cancerinfo.PyePrior
        _cancer.PyeFee = cancerinfo.PyeFee
        _cancer.PyePwd = pye.Pwd
        _cancer.PyeMethod = pye.Method
        _cancer.PyeYmd = pye.Ymd
        _cancer.PyePanYmd = pye.Panymd
        ' Ct is turned into a string before ConvertModule.ConvertToEmpty is applied. All other
        ' pass-through fields are copied as they are.
        _cancer.PyeCTDIvol = ConvertModule.ConvertToEmpty(pye.Ct.ToString)
        _cancer.PyePrevct = pye.Prevct
        _cancer.PyeprevYear = pye.Prevyear
        _cancer.PyeprevMonth = pye.Prevmonth
        _cancer.PyeYumu1 = pye.Yumu1
        _cancer.PyeSeongsang1 = pye.Seongsang1
        _cancer.PyePosition1 = pye.Position1
        ' Size and Sizemm are read through .Value and passed to ConvertModule.ConvertToEmpty for
        ' each of the six slots.
        _cancer.PyeSize1 = ConvertModule.ConvertToEmpty(pye.Size1.Value)
        _cancer.PyeSizemm1 = ConvertModule.ConvertToEmpty(pye.Sizemm1.Value)
        _cancer.PyePoint1 = pye.Point1
        _cancer.PyeGumsa1 = pye.Gumsa1
        _cancer.PyeGumsaStatus1 = pye.GumsaStatus1
        _cancer.PyeYumu2 = pye.Yumu2
        _cancer.PyeSeongsang2 = pye.Seongsang2
        _cancer.PyePosition2 = pye.Position2
        _cancer.PyeSize2 = ConvertModule.ConvertToEmpty(pye.Size2.Value)
        _cancer.PyeSizemm2 = ConvertModule.ConvertToEmpty(pye.Sizemm2.Value)
        _cancer.PyePoint2 = pye.Point2
        _cancer.PyeGumsa2 = pye.Gumsa2
        _cancer.PyeGumsaStatus2 = pye.GumsaStatus2
        _cancer.PyeYumu3 = pye.Yumu3
        _cancer.PyeSeongsang3 = pye.Seongsang3
        _cancer.PyePosition3 = pye.Position3
        _cancer.PyeSize3 = ConvertModule.ConvertToEmpty(pye.Size3.Value)
        _cancer.PyeSizemm3 = ConvertModule.ConvertToEmpty(pye.Sizemm3.Value)
        _cancer.PyePoint3 = pye.Point3
        _cancer.PyeGumsa3 = pye.Gumsa3
        _cancer.PyeGumsaStatus3 = pye.GumsaStatus3
        _cancer.PyeYumu4 = pye.Yumu4
        _cancer.PyeSeongsang4 = pye.Seongsang4
        _cancer.PyePosition4 = pye.Position4
        _cancer.PyeSize4 = ConvertModule.ConvertToEmpty(pye.Size4.Value)
        _cancer.PyeSizemm4 = ConvertModule.ConvertToEmpty(pye.Sizemm4.Value)
        _cancer.PyePoint4 = pye.Point4
        _cancer.PyeGumsa4 = pye.Gumsa4
        _cancer.PyeGumsaStatus4 = pye.GumsaStatus4
        _cancer.PyeYumu5 = pye.Yumu5
        _cancer.PyeSeongsang5 = pye.Seongsang5
        _cancer.PyePosition5 = pye.Position5
        _cancer.PyeSize5 = ConvertModule.ConvertToEmpty(pye.Size5.Value)
        _cancer.PyeSizemm5 = ConvertModule.ConvertToEmpty(pye.Sizemm5.Value)
        _cancer.PyePoint5 = pye.Point5
        _cancer.PyeGumsa5 = pye.Gumsa5
        _cancer.PyeGumsaStatus5 = pye.GumsaStatus5
        _cancer.PyeYumu6 = pye.Yumu6
        _cancer.PyeSeongsang6 = pye.Seongsang6
        _cancer.PyePosition6 = pye.Position6
        _cancer.PyeSize6 = ConvertModule.ConvertToEmpty(pye.Size6.Value)
        _cancer.PyeSizemm6 = ConvertModule.ConvertToEmpty(pye.Sizemm6.Value)
        _cancer.PyePoint6 = pye.Point6
        _cancer.PyeGumsa6 = pye.Gumsa6
        _cancer.PyeGumsaStatus6 = pye.GumsaStatus6
        _cancer.PyeGidoYumu = pye.Gidoyumu
        _cancer.PyeGidoposition = pye.Gidoposition
        _cancer.PyeGidobunlyu = pye.Gidobunlyu
        _cancer.PyeGidogumsa = pye.Gidogumsa
        _cancer.PyeGidoSisa = pye.GidoSisa
        _cancer.PyeGidoSisaText = pye.GidoSisatext
        _cancer.PyeGidochk1 = pye.Gidochk1
        _cancer.PyeGidochk2 = pye.Gidochk2
        _cancer.PyeGidochk3 = pye.Gidochk3
        _cancer.PyeGidochk4 = pye.Gidochk4
        _cancer.PyeGidochk5 = pye.Gidochk5
        _cancer.PyeGidochk6 = pye.Gidochk6
        _cancer.PyeGidochk7 = pye.Gidochk7
        _cancer.PyeGidochk8 = pye.Gidochk8
        _cancer.PyeGidochk9 = pye.Gidochk9
        _cancer.PyeGidochk9Text = pye.Gidochk9text
        _cancer.PyeGidobihack = pye.Gidobihack
        _cancer.PyePangubun = pye.Pangubun
        _cancer.PyePankind = pye.Pankind
        _cancer.PyeKitachk6 = pye.Kitachk6
        _cancer.PyeKitachk6Text = pye.Kitachk6text
        _cancer.PyePanMemo = pye.Panmemo
        _cancer.PyeKitaMemo = pye.Kitamemo
        _cancer.PyePandokMeonheo = pye.Meonheo
        _cancer.PyePandokName = pye.Doctor
        ' Meonheo, Doctor and Jumin fill the PyePandok fields. The Pan fields below come from
        ' Panmeonheo, Pandoctor and Panjumin.
        _cancer.PyePandokJumin = pye.Jumin
        _cancer.PyePanYmd = pye.Panymd
        _cancer.PyePanMeonheo = pye.Panmeonheo
        _cancer.PyePanName = pye.Pandoctor
        _cancer.PyePanJumin = pye.Panjumin
        _cancer.PyeSangYmd = pye.SangdamYmd
        _cancer.PyeSangPlace = pye.SangdamPlace
        _cancer.PyeSangName = pye.SangdamDoctor
        _cancer.PyeSangMeonheo = pye.SangdamMeonheo
        _cancer.PyeSangJumin = pye.SangdamJumin
        _cancer.PyeSangdam = pye.Sangdam
        _cancer.PyeGeumsang = pye.Geumsang
        _cancer.pyeSmokingyumu = pye.Smokingyumu
        _cancer.PyeSmokingyear = pye.Smokingyear
        _cancer.PyeSmokingMonth = pye.SmokingMonth
        _cancer.PyeSangdamyumu = pye.Sangdamyumu
        _cancer.PyeSangdamtime = pye.Sangdamtime
        _cancer.PyeRxyumu = pye.Rxyumu
        _cancer.PyeRxchk1 = pye.Rxchk1
        _cancer.PyeRxchk2 = pye.Rxchk2
        _cancer.PyeRxchk3 = pye.Rxchk3
        _cancer.PyeRxchk4 = pye.Rxchk4
        ' Source Rxchk5 is stored as PyeRxchkKita.
        _cancer.PyeRxchkKita = pye.Rxchk5
        _cancer.PyeRxchkKitaText = pye.Rxchk5text
        _cancer.PyeJegongYumu = pye.Jegongyumu
        _cancer.PyeYeongyeYumu = pye.Yeongyeyumu
        _cancer.PyeGigwanchk1 = pye.Gigwanchk1
        _cancer.PyeGigwanchk2 = pye.Gigwanchk2
        _cancer.PyeGigwanchk3 = pye.Gigwanchk3
        _cancer.PyeGigwanchk4 = pye.Gigwanchk4
        _cancer.PyeGigwanchk5 = pye.Gigwanchk5
        _cancer.PyeGigwanchk6 = pye.Gigwanchk6
        ' Source Gigwanchk6text is stored as PyeGigwanchkKitaText, while Gigwanchk6 keeps its
        ' number.
        _cancer.PyeGigwanchkKitaText = pye.Gigwanchk6text
    End Sub
    ''' <summary>
    ''' Returns the live _cancer instance that all the setters have written to.
    ''' </summary>
    Public Function GetCancerModel() As CancerModel
        Return _cancer
    End Function
    ''' <summary>
    ''' Builds the full record for fl.EiAuto and returns it as indented JSON. For each exam, a
    ''' section is filled only when its status value is at least 30 and the repository returns a
    ''' record. Otherwise that section keeps its defaults.
    ''' </summary>
    Public Function SetJson(info As CombinedIjEj, fl As ExamFileListModel) As String
        ' status is read without a null check, both in SetInformation and in every threshold test
        ' below, so a status row must exist for EiAuto.
        Dim status = ExamStatusRepository.FindByEiAuto(fl.EiAuto)
        ExamGumJinRepository.FindGumJinCodeZZ(fl.EiAuto)
        ' The single config object supplies the Prior, Fee and Cheonggu values to every section
        ' setter.
        Dim config = ExamCancerInfoRepository.FindByEiauto(fl.EiAuto)
        ' Runs first and writes only the header and kind-code fields, so its position before the
        ' section setters does not affect which section values survive.
        SetInformation(info, status)
        ' Uses the same test as wiEnforce in SetInformation. For example, WiJoyeong 30 passes here
        ' and 29 does not.
        If CDbl(status.WiJoyeong) >= 30 Then
            Dim _wi = ExamWiRepository.FindByEiAuto(fl.EiAuto, "04")
            If _wi IsNot Nothing Then
                SetWi(_wi, config)
            End If
        End If
        ' Runs after the "04" block, so this record's WiFee and WiPrior are the ones left in the
        ' model. They are the same config values either way.
        If CDbl(status.WiNaesigyeong) >= 30 Then
            Dim _wi = ExamWiRepository.FindByEiAuto(fl.EiAuto, "15")
            If _wi IsNot Nothing Then
                SetWi(_wi, config)
            End If
        End If
        ' "05" runs before "17", so when both exist the "17" record decides DaeJangMeonheo and
        ' DaeJangName.
        If CDbl(status.DaegangBunbyeon) >= 30 Then
            Dim _daejang = ExamDaejangRepository.FindByEiAuto(fl.EiAuto, "05")
            If _daejang IsNot Nothing Then
                SetDaeJang(_daejang, config)
            End If
        End If
        If CDbl(status.DaegangNaesigyeong) >= 30 Then
            Dim _daejang = ExamDaejangRepository.FindByEiAuto(fl.EiAuto, "17")
            If _daejang IsNot Nothing Then
                SetDaeJang(_daejang, config)
            End If
        End If
        ' The "08" record feeds the GanUp fields. The "11" record below feeds the GanDown fields
        ' through a separate setter.
        If CDbl(status.GanUp) >= 30 Then
            Dim gan = ExamGanRepository.FindByEiAuto(fl.EiAuto, "08")
            If gan IsNot Nothing Then
                SetUpGan(gan, config)
            End If
        End If
        If CDbl(status.GanDown) >= 30 Then
            Dim gan = ExamGanRepository.FindByEiAuto(fl.EiAuto, "11")
            If gan IsNot Nothing Then
                SetDownGan(gan, config)
            End If
        End If
        ' The breast, cervical and lung lookups take only EiAuto and have no Gubun code.
        If CDbl(status.Yubang) >= 30 Then
            Dim yuBang = ExamYubangRepository.FindByEiAuto(fl.EiAuto)
            If yuBang IsNot Nothing Then
                SetYubang(yuBang, config)
            End If
        End If

        If CDbl(status.Womb) >= 30 Then
            Dim womb = ExamWombRepository.FindByEiAuto(fl.EiAuto)
            If womb IsNot Nothing Then
                SetWomb(womb, config)
            End If
        End If
        If CDbl(status.PyeCT) >= 30 Then
            Dim pye = ExamPyeRepository.FindByEiAuto(fl.EiAuto)
            If pye IsNot Nothing Then
                SetPye(pye, config)
            End If
        End If
        ' Serializes the accumulated model, including untouched fields at their defaults, with
        ' indented formatting.
        Dim serializeobject = Newtonsoft.Json.JsonConvert.SerializeObject(GetCancerModel, Newtonsoft.Json.Formatting.Indented)
        ' The interpolation returns the serialized text unchanged.
        Return $"{serializeobject}"
    End Function
End Class
