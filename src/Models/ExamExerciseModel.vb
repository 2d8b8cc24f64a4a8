' Holds one exercise and activity questionnaire record, with each property mapped to an ex_
' prefixed database column through the Column attribute, together with its score, evaluation and
' prescription text, plus checks over that record. Every answer and result is kept as a string
' that defaults to empty, except Score, which starts at "0", so a freshly built instance holds no
' Nothing in those fields. IsCompare and IsEqual test whether two records carry the same answers
' and results. SaveCheckData and IsEmptyCheck apply the same conditional completeness rules, the
' first to a record passed in and the second to this instance with the result fields added.
' IsDataEmpty detects a record where nothing has been filled in, and none of the checks read the
' key, foreign key or audit user and time properties.
Imports System.ComponentModel
Imports tallaLia.Models

Namespace Models
''' <summary>
''' Five answers act as gates, each followed by a day count and an hours and minutes pair: Item1_1,
''' Item1_4, Item2_1, Item3_1 and Item3_4. Only the gate value "1" makes its follow-ups required.
''' Items 4_1 through 12 have no gate. Each answer is held as one string whatever the question type,
''' so a multi-part answer has to arrive already packed into a single value.
''' </summary>
Public Class ExamExerciseModel
    ''' <summary>系統識別碼(PK)</summary>
    <DataAnnotations.Schema.Column("ex_auto")>
    Public Property Auto As Integer
    ''' <summary>運動評估表ID(FK)</summary>
    <DataAnnotations.Schema.Column("ex_eiauto")>
    Public Property Eiauto As Integer
    ''' <summary>平日日常活動 選項</summary>
    <DataAnnotations.Schema.Column("ex_1_1")>
    Public Property Item1_1 As String = ""
    ''' <summary>一星期來大約有幾天你在平日的活動是坐著，就是坐著看電視或看書的時間呢? 天/星期</summary>
    <DataAnnotations.Schema.Column("ex_1_2day")>
    Public Property Item1_2Day As String = ""
    ''' <summary>一天有幾小時，是坐著的時候? 小時</summary>
    <DataAnnotations.Schema.Column("ex_1_3time")>
    Public Property Item1_3Time As String = ""
    ''' <summary>一天有幾小時，是坐著的時候? 分鐘</summary>
    <DataAnnotations.Schema.Column("ex_1_3min")>
    Public Property Item1_3Min As String = ""
    ''' <summary>在交通上有運動嗎？ (例如:走路或騎腳踏車去上學、上班、上街買東西等..)  選項</summary>
    <DataAnnotations.Schema.Column("ex_1_4")>
    Public Property Item1_4 As String = ""
    ''' <summary>一個星期來大約有幾天你有在交通上運動呢? 天/星期</summary>
    <DataAnnotations.Schema.Column("ex_1_5day")>
    Public Property Item1_5Day As String = ""
    ''' <summary>每天有幾小時? 小時</summary>
    <DataAnnotations.Schema.Column("ex_1_6time")>
    Public Property Item1_6Time As String = ""
    ''' <summary>每天有幾小時? 分鐘</summary>
    <DataAnnotations.Schema.Column("ex_1_6min")>
    Public Property Item1_6Min As String = ""
    ''' <summary>平日休閒活動 選項</summary>
    <DataAnnotations.Schema.Column("ex_2_1")>
    Public Property Item2_1 As String = ""
    ''' <summary>一個星期來大約有幾天你有在休間活動時動呢?  (例如:體育課，一般休閒活動等..)天/星期</summary>
    <DataAnnotations.Schema.Column("ex_2_2day")>
    Public Property Item2_2Day As String = ""
    ''' <summary>每天有幾小時? 小時</summary>
    <DataAnnotations.Schema.Column("ex_2_3time")>
    Public Property Item2_3Time As String = ""
    ''' <summary>每天有幾小時? 分鐘</summary>
    <DataAnnotations.Schema.Column("ex_2_3min")>
    Public Property Item2_3Min As String = ""
    ''' <summary>平常有做家事嗎? (例如:打掃房間、準備飯菜、清洗衣物等..) 選項</summary>
    <DataAnnotations.Schema.Column("ex_3_1")>
    Public Property Item3_1 As String = ""
    ''' <summary>一個星期來大約有幾天你有在做家事呢?  (例如:打掃房間、準備飯菜、清洗衣物等..)天/星期</summary>
    <DataAnnotations.Schema.Column("ex_3_2day")>
    Public Property Item3_2Day As String = ""
    ''' <summary>每天有幾小時? 小時</summary>
    <DataAnnotations.Schema.Column("ex_3_3time")>
    Public Property Item3_3Time As String = ""
    ''' <summary>每天有幾小時? 分鐘</summary>
    <DataAnnotations.Schema.Column("ex_3_3min")>
    Public Property Item3_3Min As String = ""
    ''' <summary>平常有在工作嗎? (做義工亦需列入在內) 選項</summary>
    <DataAnnotations.Schema.Column("ex_3_4")>
    Public Property Item3_4 As String = ""
    ''' <summary>一個星期來大約有幾天你有在工作呢?  (做義工亦需列入在內)天/星期</summary>
    <DataAnnotations.Schema.Column("ex_3_5day")>
    Public Property Item3_5Day As String = ""
    ''' <summary>每天有幾小時? 小時</summary>
    <DataAnnotations.Schema.Column("ex_3_6time")>
    Public Property Item3_6Time As String = ""
    ''' <summary>每天有幾小時? 分鐘</summary>
    <DataAnnotations.Schema.Column("ex_3_6min")>
    Public Property Item3_6Min As String = ""
    ''' <summary>請想想所有在工作、家事或其它活動時所做的月動。 不包括這個項目之外的交通運動和休閒活動。
    ''' 在計劃做運動中剩餘的時間是用來休息或躺著的時間。
    ''' 請包括所有你的體育課時間。
    ''' 在一個平常的星期裡，大約有幾個小時你在做中等強度或劇烈強度的運動?小時</summary>
    <DataAnnotations.Schema.Column("ex_4_1time")>
    Public Property Item4_1Time As String = ""
    ''' <summary>請想想所有在工作、家事或其它活動時所做的月動。 不包括這個項目之外的交通運動和休閒活動。
    ''' 在計劃做運動中剩餘的時間是用來休息或躺著的時間。
    ''' 請包括所有你的體育課時間。
    ''' 在一個平常的星期裡，大約有幾個小時你在做中等強度或劇烈強度的運動?分鐘</summary>
    <DataAnnotations.Schema.Column("ex_4_1min")>
    Public Property Item4_1Min As String = ""
    ''' <summary>請想想花了多少時間在運動(包括工作、家事、或其它活動運動)請包括你的體育課時間運動</summary>
    <DataAnnotations.Schema.Column("ex_5")>
    Public Property Item5 As String = ""
    ''' <summary>那科你覺得自己有時間運動呢 ?( 複選 )</summary>
    <DataAnnotations.Schema.Column("ex_6")>
    Public Property Item6 As String = ""
    ''' <summary>請說出想要做的活動，但現在沒做的原因為何呢 ?( 複選 )</summary>
    <DataAnnotations.Schema.Column("ex_7")>
    Public Property Item7 As String = ""
    ''' <summary>請說出想要做的活動，已經計劃要做或正在做的原因為何呢 ?( 複選 )</summary>
    <DataAnnotations.Schema.Column("ex_8")>
    Public Property Item8 As String = ""
    ''' <summary>請告訴我們自己為什麼缺乏運動 (複選)</summary>
    <DataAnnotations.Schema.Column("ex_9")>
    Public Property Item9 As String = ""
    ''' <summary>在以下的那些時刻如你正在運動與教師和學生人家談到減少久坐行為，你的反應會是甚麼 ? 繪 說' 一 定不會 ",  ' 可能會 , ' 應該會 , ' 一定會 " 的其中一個</summary>
    <DataAnnotations.Schema.Column("ex_10")>
    Public Property Item10 As String = ""
    ''' <summary>如果兒童及青少年在日常活動時有久坐行為, 你認為僱該會導致他們在多大程度上出現以下問題? 請以「一定不會」、「可能會」、「應該會」、「一定會」的其中一個選項作答</summary>
    <DataAnnotations.Schema.Column("ex_11")>
    Public Property Item11 As String = ""
    ''' <summary>那些的類別會引起你的久坐行為? 請以「一定不會」、「可能會」、「應該會」、「一定會」的其中一個選項作答</summary>
    <DataAnnotations.Schema.Column("ex_12")>
    Public Property Item12 As String = ""
    ''' <summary>分數</summary>
    <DataAnnotations.Schema.Column("ex_score")>
    Public Property Score As String = "0"
    ''' <summary>評價</summary>
    <DataAnnotations.Schema.Column("ex_evaluation")>
    Public Property Evaluation As String = ""
    ''' <summary>處方種類</summary>
    <DataAnnotations.Schema.Column("ex_presc_kind")>
    Public Property PrescKind As String = ""
    ''' <summary>處方種類(次數、強度、持續)(合併)</summary>
    <DataAnnotations.Schema.Column("ex_presc_count")>
    Public Property PrescCount As String = ""
    ''' <summary>處方種類(總額)</summary>
    <DataAnnotations.Schema.Column("ex_presc_time")>
    Public Property PrescTime As String = ""
    ''' <summary>新增人員</summary>
    <DataAnnotations.Schema.Column("ex_inuser")>
    Public Property Inuser As String = ""
    ''' <summary>新增日期時間</summary>
    <DataAnnotations.Schema.Column("ex_indate")>
    Public Property Indate As DateTime
    ''' <summary>最後更新人員</summary>
    <DataAnnotations.Schema.Column("ex_upuser")>
    Public Property UpUser As String = ""
    ''' <summary>最後更新時間</summary>
    <DataAnnotations.Schema.Column("ex_update")>
    Public Property Update As DateTime
    ''' <summary>和目標資料比對是否相等</summary>
    ''' <param name="exercise"></param>
    ''' <returns></returns>
    Function IsCompare(exercise As ExamExerciseModel) As Boolean
        ' Compares the same 35 fields as IsEqual, one at a time, and returns False at the first
        ' difference. Auto, Eiauto and the audit fields are left out, so two saves of identical
        ' answers by different users at different times still compare equal. With VB string
        ' comparison, a field that is Nothing counts as equal to one that is "".
        If Me.Item1_1 <> exercise.Item1_1 Then Return False
        If Me.Item1_2Day <> exercise.Item1_2Day Then Return False
        If Me.Item1_3Time <> exercise.Item1_3Time Then Return False
        If Me.Item1_3Min <> exercise.Item1_3Min Then Return False
        If Me.Item1_4 <> exercise.Item1_4 Then Return False
        If Me.Item1_5Day <> exercise.Item1_5Day Then Return False
        If Me.Item1_6Time <> exercise.Item1_6Time Then Return False
        If Me.Item1_6Min <> exercise.Item1_6Min Then Return False
        If Me.Item2_1 <> exercise.Item2_1 Then Return False
        If Me.Item2_2Day <> exercise.Item2_2Day Then Return False
        If Me.Item2_3Time <> exercise.Item2_3Time Then Return False
        If Me.Item2_3Min <> exercise.Item2_3Min Then Return False
        If Me.Item3_1 <> exercise.Item3_1 Then Return False
        If Me.Item3_2Day <> exercise.Item3_2Day Then Return False
        If Me.Item3_3Time <> exercise.Item3_3Time Then Return False
        If Me.Item3_3Min <> exercise.Item3_3Min Then Return False
        If Me.Item3_4 <> exercise.Item3_4 Then Return False
        If Me.Item3_5Day <> exercise.Item3_5Day Then Return False
        If Me.Item3_6Time <> exercise.Item3_6Time Then Return False
        If Me.Item3_6Min <> exercise.Item3_6Min Then Return False
        If Me.Item4_1Time <> exercise.Item4_1Time Then Return False
        If Me.Item4_1Min <> exercise.Item4_1Min Then Return False
        If Me.Item5 <> exercise.Item5 Then Return False
        If Me.Item6 <> exercise.Item6 Then Return False
        If Me.Item7 <> exercise.Item7 Then Return False
        If Me.Item8 <> exercise.Item8 Then Return False
        If Me.Item9 <> exercise.Item9 Then Return False
        If Me.Item10 <> exercise.Item10 Then Return False
        If Me.Item11 <> exercise.Item11 Then Return False
        If Me.Item12 <> exercise.Item12 Then Return False
        ' Score takes part in the comparison, so two records with identical answers but different
        ' stored scores are treated as different. For example, "0" against "12" returns False
        ' here.
        If Me.Score <> exercise.Score Then Return False
        If Me.Evaluation <> exercise.Evaluation Then Return False
        If Me.PrescKind <> exercise.PrescKind Then Return False
        If Me.PrescCount <> exercise.PrescCount Then Return False
        ' These last five lines cover the computed results. A record whose answers match but whose
        ' prescription text has been regenerated differently is still reported as changed.
        If Me.PrescTime <> exercise.PrescTime Then Return False

        ' Reaching this line means all 35 compared fields matched.
        Return True
    End Function
    ''' <summary>
    ''' Applies the completeness rules to the record passed in, not to Me, and returns True only
    ''' when every required answer is present. Emptiness is judged by IsEmpty. Evaluation and the
    ''' prescription fields are not required here, so a record can pass this check before its
    ''' results have been filled in.
    ''' </summary>
    Function SaveCheckData(exercise As ExamExerciseModel) As Boolean
        If IsEmpty(exercise.Item1_1) Then Return False
        ' A gate answer other than "1" skips its three follow-ups. For example, Item1_1 = "2" with
        ' Item1_2Day = "" passes this block. Item1_1 = "1" with Item1_3Min = "" returns False,
        ' even when the hours field is filled.
        If exercise.Item1_1 = "1" Then
            If IsEmpty(exercise.Item1_2Day) Then Return False
            If IsEmpty(exercise.Item1_3Time) Then Return False
            If IsEmpty(exercise.Item1_3Min) Then Return False
        End If
        ' The transport gate follows the same pattern, with Item1_5Day, Item1_6Time and Item1_6Min
        ' required only when Item1_4 is "1".
        If IsEmpty(exercise.Item1_4) Then Return False
        If exercise.Item1_4 = "1" Then
            If IsEmpty(exercise.Item1_5Day) Then Return False
            If IsEmpty(exercise.Item1_6Time) Then Return False
            If IsEmpty(exercise.Item1_6Min) Then Return False
        End If
        If IsEmpty(exercise.Item2_1) Then Return False
        If exercise.Item2_1 = "1" Then
            If IsEmpty(exercise.Item2_2Day) Then Return False
            If IsEmpty(exercise.Item2_3Time) Then Return False
            If IsEmpty(exercise.Item2_3Min) Then Return False
        End If
        ' Item3_1 and Item3_4 are checked as two separate gates, so one can be "1" and the other
        ' not. Each then requires only its own day, hours and minutes fields.
        If IsEmpty(exercise.Item3_1) Then Return False
        If exercise.Item3_1 = "1" Then
            If IsEmpty(exercise.Item3_2Day) Then Return False
            If IsEmpty(exercise.Item3_3Time) Then Return False
            If IsEmpty(exercise.Item3_3Min) Then Return False
        End If
        If IsEmpty(exercise.Item3_4) Then Return False
        If exercise.Item3_4 = "1" Then
            If IsEmpty(exercise.Item3_5Day) Then Return False
            If IsEmpty(exercise.Item3_6Time) Then Return False
            If IsEmpty(exercise.Item3_6Min) Then Return False
        End If
        ' From here every remaining answer is required regardless of the earlier gates. Both
        ' Item4_1Time and Item4_1Min must be filled, so a zero minute value has to be entered
        ' rather than left blank.
        If IsEmpty(exercise.Item4_1Time) Then Return False
        If IsEmpty(exercise.Item4_1Min) Then Return False
        If IsEmpty(exercise.Item5) Then Return False
        If IsEmpty(exercise.Item6) Then Return False
        If IsEmpty(exercise.Item7) Then Return False
        If IsEmpty(exercise.Item8) Then Return False
        If IsEmpty(exercise.Item9) Then Return False
        If IsEmpty(exercise.Item10) Then Return False
        If IsEmpty(exercise.Item11) Then Return False
        If IsEmpty(exercise.Item12) Then Return False
        ' Reaching this line means every gate was answered, every opened follow-up was filled, and
        ' items 4_1 to 12 were all present.
        Return True
    End Function
    ''' <summary>
    ''' Runs the same gate and follow-up rules as SaveCheckData, but on this instance. It returns
    ''' True when the record is complete, not when it is empty. After the answers, it also requires
    ''' Evaluation and the three prescription fields, so it only passes once results have been
    ''' written.
    ''' </summary>
    Function IsEmptyCheck() As Boolean
        If IsEmpty(Item1_1) Then Return False
        ' As in SaveCheckData, only the exact value "1" opens the follow-ups. A gate holding "0",
        ' "2" or any other non-empty value passes with its follow-ups blank.
        If Item1_1 = "1" Then
            If IsEmpty(Item1_2Day) Then Return False
            If IsEmpty(Item1_3Time) Then Return False
            If IsEmpty(Item1_3Min) Then Return False
        End If
        If IsEmpty(Item1_4) Then Return False
        If Item1_4 = "1" Then
            If IsEmpty(Item1_5Day) Then Return False
            If IsEmpty(Item1_6Time) Then Return False
            If IsEmpty(Item1_6Min) Then Return False
        End If
        If IsEmpty(Item2_1) Then Return False
        If Item2_1 = "1" Then
            If IsEmpty(Item2_2Day) Then Return False
            If IsEmpty(Item2_3Time) Then Return False
            If IsEmpty(Item2_3Min) Then Return False
        End If
        If IsEmpty(Item3_1) Then Return False
        If Item3_1 = "1" Then
            If IsEmpty(Item3_2Day) Then Return False
            If IsEmpty(Item3_3Time) Then Return False
            If IsEmpty(Item3_3Min) Then Return False
        End If
        If IsEmpty(Item3_4) Then Return False
        If Item3_4 = "1" Then
            If IsEmpty(Item3_5Day) Then Return False
            If IsEmpty(Item3_6Time) Then Return False
            If IsEmpty(Item3_6Min) Then Return False
        End If
        If IsEmpty(Item4_1Time) Then Return False
        If IsEmpty(Item4_1Min) Then Return False
        If IsEmpty(Item5) Then Return False
        If IsEmpty(Item6) Then Return False
        If IsEmpty(Item7) Then Return False
        If IsEmpty(Item8) Then Return False
        If IsEmpty(Item9) Then Return False
        If IsEmpty(Item10) Then Return False
        If IsEmpty(Item11) Then Return False
        If IsEmpty(Item12) Then Return False
        ' Score is not checked. It defaults to "0" and would never count as missing under a plain
        ' empty test. Completeness of the results therefore rests on these four text fields.
        If IsEmpty(Evaluation) Then Return False
        If IsEmpty(PrescKind) Then Return False
        If IsEmpty(PrescCount) Then Return False
        If IsEmpty(PrescTime) Then Return False
        ' True here means the whole questionnaire and its evaluation and prescription results are
        ' present.
        Return True
    End Function


    ''' <summary>
    ''' Reports whether the record is blank. The 34 fields it covers are the 30 answer fields plus
    ''' Evaluation, PrescKind, PrescCount and PrescTime. Score is left out, so the default "0" does
    ''' not make a new record look filled in.
    ''' </summary>
    Function IsDataEmpty()
        ' AndAlso stops at the first field that is not empty. For example, a record where only
        ' Item1_1 = "1" returns False after the first test, without reading the rest.
        Return IsEmpty(Item1_1) AndAlso
            IsEmpty(Item1_2Day) AndAlso
            IsEmpty(Item1_3Time) AndAlso
            IsEmpty(Item1_3Min) AndAlso
            IsEmpty(Item1_4) AndAlso
            IsEmpty(Item1_5Day) AndAlso
            IsEmpty(Item1_6Time) AndAlso
            IsEmpty(Item1_6Min) AndAlso
            IsEmpty(Item2_1) AndAlso
            IsEmpty(Item2_2Day) AndAlso
            IsEmpty(Item2_3Time) AndAlso
            IsEmpty(Item2_3Min) AndAlso
            IsEmpty(Item3_1) AndAlso
            IsEmpty(Item3_2Day) AndAlso
            IsEmpty(Item3_3Time) AndAlso
            IsEmpty(Item3_3Min) AndAlso
            IsEmpty(Item3_4) AndAlso
            IsEmpty(Item3_5Day) AndAlso
            IsEmpty(Item3_6Time) AndAlso
            IsEmpty(Item3_6Min) AndAlso
            IsEmpty(Item4_1Time) AndAlso
            IsEmpty(Item4_1Min) AndAlso
            IsEmpty(Item5) AndAlso
            IsEmpty(Item6) AndAlso
            IsEmpty(Item7) AndAlso
            IsEmpty(Item8) AndAlso
            IsEmpty(Item9) AndAlso
            IsEmpty(Item10) AndAlso
            IsEmpty(Item11) AndAlso
            IsEmpty(Item12) AndAlso
            IsEmpty(Evaluation) AndAlso
            IsEmpty(PrescKind) AndAlso
            IsEmpty(PrescCount) AndAlso
            IsEmpty(PrescTime)
    End Function
    ''' <summary>
    ''' Tests the same 35 fields as IsCompare, written as a single AndAlso chain that stops at the
    ''' first mismatch. Unlike IsCompare, a Nothing argument gives False here instead of a field
    ''' access on it.
    ''' </summary>
    Function IsEqual(exercise As ExamExerciseModel) As Boolean
        ' This guard runs before any field access, so comparing against a missing record reports
        ' "not equal" rather than failing.
        If exercise Is Nothing Then
            Return False
        End If

        ' The order mirrors IsCompare: the gate answers and their day, hours and minutes
        ' follow-ups, then items 4_1 to 12, then Score and the four result fields. As there,
        ' Nothing and "" compare equal under VB string equality.
        Return Item1_1 = exercise.Item1_1 AndAlso
               Item1_2Day = exercise.Item1_2Day AndAlso
               Item1_3Time = exercise.Item1_3Time AndAlso
               Item1_3Min = exercise.Item1_3Min AndAlso
               Item1_4 = exercise.Item1_4 AndAlso
               Item1_5Day = exercise.Item1_5Day AndAlso
               Item1_6Time = exercise.Item1_6Time AndAlso
               Item1_6Min = exercise.Item1_6Min AndAlso
               Item2_1 = exercise.Item2_1 AndAlso
               Item2_2Day = exercise.Item2_2Day AndAlso
               Item2_3Time = exercise.Item2_3Time AndAlso
               Item2_3Min = exercise.Item2_3Min AndAlso
               Item3_1 = exercise.Item3_1 AndAlso
               Item3_2Day = exercise.Item3_2Day AndAlso
               Item3_3Time = exercise.Item3_3Time AndAlso
               Item3_3Min = exercise.Item3_3Min AndAlso
               Item3_4 = exercise.Item3_4 AndAlso
               Item3_5Day = exercise.Item3_5Day AndAlso
               Item3_6Time = exercise.Item3_6Time AndAlso
               Item3_6Min = exercise.Item3_6Min AndAlso
               Item4_1Time = exercise.Item4_1Time AndAlso
               Item4_1Min = exercise.Item4_1Min AndAlso
               Item5 = exercise.Item5 AndAlso
               Item6 = exercise.Item6 AndAlso
               Item7 = exercise.Item7 AndAlso
               Item8 = exercise.Item8 AndAlso
               Item9 = exercise.Item9 AndAlso
               Item10 = exercise.Item10 AndAlso
               Item11 = exercise.Item11 AndAlso
               Item12 = exercise.Item12 AndAlso
               Score = exercise.Score AndAlso
               Evaluation = exercise.Evaluation AndAlso
               PrescKind = exercise.PrescKind AndAlso
               PrescCount = exercise.PrescCount AndAlso
               PrescTime = exercise.PrescTime
    End Function
End Class
End Namespace
