' Holds one row of the exam.exam_yubang table, mapped column by column through the Column
' attributes, along with the logic that compares, copies and checks it. IsEqual compares the
' editable fields of two instances, and DeepCopy hands the instance to
' ConvertModule.DeepCopyClass. Validate runs a fixed sequence of checks through
' ThrowCancerIfEmpty. Its first failing check throws a CancerException carrying a YubangEErrorType
' and a Korean message, so callers see exactly one error per call. Which lesion-location checks
' run depends on Bodypart and on the three Pansogyeon codes, and the flag fields hold the strings
' "0" or "1".
Imports System.ComponentModel.DataAnnotations.Schema
Imports tallaLia.CancerException
Imports cspRefInterface.ConvenientLib

Namespace Models
    ''' <summary>
    ''' String properties start as "" or "0", so a new instance already has every location flag at
    ''' "0", the value Validate treats as unchecked. Auto, Eiauto, the audit users and the dates
    ''' take their type defaults instead, and Validate does not inspect them.
    ''' </summary>
    <Table("exam_yubang", Schema:="exam")>
    Public Class ExamYubangModel
        ''' <summary>
        ''' 일렬번호
        ''' </summary>
        <Column("yb_auto")>
        Public Property Auto As Integer

        ''' <summary>
        ''' exam_eiuser.ei_auto
        ''' </summary>
        <Column("yb_eiauto")>
        Public Property Eiauto As Integer


        ''' <summary>
        ''' 검진일자
        ''' </summary>
        <Column("yb_ymd")>
        Public Property Ymd As String = ""

        ''' <summary>
        ''' 판정일자
        ''' </summary>
        <Column("yb_panymd")>
        Public Property Panymd As String = ""

        ''' <summary>
        ''' 검진장소
        ''' </summary>
        <Column("yb_place")>
        Public Property Place As String = ""

        ''' <summary>
        ''' 촬영부위
        ''' </summary>
        <Column("yb_bodypart")>
        Public Property Bodypart As String = ""

        ''' <summary>
        ''' 판정의뢰여부
        ''' </summary>
        <Column("yb_panorder")>
        Public Property Panorder As String = ""

        ''' <summary>
        ''' 유방실질분포량
        ''' </summary>
        <Column("yb_bunpo")>
        Public Property Bunpo As String = ""

        ''' <summary>
        ''' 우선판독;필수
        ''' </summary>
        <Column("yb_prior")>
        Public Property Prior As String = "0"

        ''' <summary>
        ''' 상담료
        ''' </summary>
        <Column("yb_fee")>
        Public Property Fee As String = ""

        ''' <summary>
        ''' 판독료수령여부;필수
        ''' </summary>
        <Column("yb_pwd")>
        Public Property Pwd As String = ""

        ''' <summary>
        ''' 판독의사이름
        ''' </summary>
        <Column("yb_doctor")>
        Public Property Doctor As String = ""

        ''' <summary>
        ''' 판독의사면허번호
        ''' </summary>
        <Column("yb_meonheo")>
        Public Property Meonheo As String = ""

        ''' <summary>
        ''' 판정의사이름
        ''' </summary>
        <Column("yb_pandoctor")>
        Public Property Pandoctor As String = ""

        ''' <summary>
        ''' 판정의사면허번호
        ''' </summary>
        <Column("yb_panmeonheo")>
        Public Property Panmeonheo As String = ""

        ''' <summary>
        ''' 판정의사주민번호
        ''' </summary>
        <Column("yb_panjumin")>
        Public Property Panjumin As String = ""

        ''' <summary>
        ''' 검사방법
        ''' </summary>
        <Column("yb_method")>
        Public Property Method As String = ""

        ''' <summary>
        ''' 판독소견
        ''' </summary>
        <Column("yb_pansogyeon1")>
        Public Property Pansogyeon1 As String = ""

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_1
        ''' </summary>
        <Column("yb_right1_1")>
        Public Property Right1_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_2
        ''' </summary>
        <Column("yb_right1_2")>
        Public Property Right1_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_3
        ''' </summary>
        <Column("yb_right1_3")>
        Public Property Right1_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_4
        ''' </summary>
        <Column("yb_right1_4")>
        Public Property Right1_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_5
        ''' </summary>
        <Column("yb_right1_5")>
        Public Property Right1_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_6
        ''' </summary>
        <Column("yb_right1_6")>
        Public Property Right1_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_7
        ''' </summary>
        <Column("yb_right1_7")>
        Public Property Right1_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 오른쪽 1_7text
        ''' </summary>
        <Column("yb_right1_7text")>
        Public Property Right1_7text As String = ""

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_1
        ''' </summary>
        <Column("yb_left1_1")>
        Public Property Left1_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_2
        ''' </summary>
        <Column("yb_left1_2")>
        Public Property Left1_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_3
        ''' </summary>
        <Column("yb_left1_3")>
        Public Property Left1_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_4
        ''' </summary>
        <Column("yb_left1_4")>
        Public Property Left1_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_5
        ''' </summary>
        <Column("yb_left1_5")>
        Public Property Left1_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_6
        ''' </summary>
        <Column("yb_left1_6")>
        Public Property Left1_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_7
        ''' </summary>
        <Column("yb_left1_7")>
        Public Property Left1_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치1 왼쪽 1_7text
        ''' </summary>
        <Column("yb_left1_7text")>
        Public Property Left1_7text As String = ""

        ''' <summary>
        ''' 판독소견2
        ''' </summary>
        <Column("yb_pansogyeon2")>
        Public Property Pansogyeon2 As String = ""

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_1
        ''' </summary>
        <Column("yb_right2_1")>
        Public Property Right2_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_2
        ''' </summary>
        <Column("yb_right2_2")>
        Public Property Right2_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_3
        ''' </summary>
        <Column("yb_right2_3")>
        Public Property Right2_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_4
        ''' </summary>
        <Column("yb_right2_4")>
        Public Property Right2_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_5
        ''' </summary>
        <Column("yb_right2_5")>
        Public Property Right2_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_6
        ''' </summary>
        <Column("yb_right2_6")>
        Public Property Right2_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_7
        ''' </summary>
        <Column("yb_right2_7")>
        Public Property Right2_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 오른쪽 2_7text
        ''' </summary>
        <Column("yb_right2_7text")>
        Public Property Right2_7text As String = ""

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_1
        ''' </summary>
        <Column("yb_left2_1")>
        Public Property Left2_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_2
        ''' </summary>
        <Column("yb_left2_2")>
        Public Property Left2_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_3
        ''' </summary>
        <Column("yb_left2_3")>
        Public Property Left2_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_4
        ''' </summary>
        <Column("yb_left2_4")>
        Public Property Left2_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_5
        ''' </summary>
        <Column("yb_left2_5")>
        Public Property Left2_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_6
        ''' </summary>
        <Column("yb_left2_6")>
        Public Property Left2_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_7
        ''' </summary>
        <Column("yb_left2_7")>
        Public Property Left2_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치2 왼쪽 2_7text
        ''' </summary>
        <Column("yb_left2_7text")>
        Public Property Left2_7text As String = ""

        ''' <summary>
        ''' 판독소견3
        ''' </summary>
        <Column("yb_pansogyeon3")>
        Public Property Pansogyeon3 As String = ""

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_1
        ''' </summary>
        <Column("yb_right3_1")>
        Public Property Right3_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_2
        ''' </summary>
        <Column("yb_right3_2")>
        Public Property Right3_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_3
        ''' </summary>
        <Column("yb_right3_3")>
        Public Property Right3_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_4
        ''' </summary>
        <Column("yb_right3_4")>
        Public Property Right3_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_5
        ''' </summary>
        <Column("yb_right3_5")>
        Public Property Right3_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_6
        ''' </summary>
        <Column("yb_right3_6")>
        Public Property Right3_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_7
        ''' </summary>
        <Column("yb_right3_7")>
        Public Property Right3_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 오른쪽 3_7text
        ''' </summary>
        <Column("yb_right3_7text")>
        Public Property Right3_7text As String = ""

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_1
        ''' </summary>
        <Column("yb_left3_1")>
        Public Property Left3_1 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_2
        ''' </summary>
        <Column("yb_left3_2")>
        Public Property Left3_2 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_3
        ''' </summary>
        <Column("yb_left3_3")>
        Public Property Left3_3 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_4
        ''' </summary>
        <Column("yb_left3_4")>
        Public Property Left3_4 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_5
        ''' </summary>
        <Column("yb_left3_5")>
        Public Property Left3_5 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_6
        ''' </summary>
        <Column("yb_left3_6")>
        Public Property Left3_6 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_7
        ''' </summary>
        <Column("yb_left3_7")>
        Public Property Left3_7 As String = "0"

        ''' <summary>
        ''' 소견 병변위치3 왼쪽 3_7text
        ''' </summary>
        <Column("yb_left3_7text")>
        Public Property Left3_7text As String = ""

        ''' <summary>
        ''' 판독소견직접기입
        ''' </summary>
        <Column("yb_kita")>
        Public Property Kita As String = ""

        ''' <summary>
        ''' 판정구분;필수
        ''' </summary>
        <Column("yb_pangubun")>
        Public Property Pangubun As String = ""

        ''' <summary>
        ''' 권고사항
        ''' </summary>
        <Column("yb_memo")>
        Public Property Memo As String = ""

        ''' <summary>
        ''' 작성자
        ''' </summary>
        <Column("yb_inuser")>
        Public Property Inuser As String

        ''' <summary>
        ''' 작성일
        ''' </summary>
        <Column("yb_indate")>
        Public Property Indate As Date

        ''' <summary>
        ''' 수정자
        ''' </summary>
        <Column("yb_upuser")>
        Public Property Upuser As String

        ''' <summary>
        ''' 수정일
        ''' </summary>
        <Column("yb_update")>
        Public Property Update As Date

        ''' <summary>
        ''' Compares this record with another one field by field, from Eiauto through Memo. Auto,
        ''' Inuser, Indate, Upuser and Update are left out, so two records that differ only in those
        ''' columns compare as equal. The argument is dereferenced directly, so it must be an
        ''' instance.
        ''' </summary>
        Public Function IsEqual(yubang As ExamYubangModel)
            ' AndAlso stops at the first field that differs. For example, if only Right2_3 is "1"
            ' here and "0" there, the result is False, and the fields after Right2_3 are never
            ' read. Strings are compared with VB's = operator, which is case-sensitive under the
            ' default Option Compare Binary.
            Return Me.Eiauto = yubang.Eiauto AndAlso
                   Me.Ymd = yubang.Ymd AndAlso
                   Me.Panymd = yubang.Panymd AndAlso
                   Me.Place = yubang.Place AndAlso
                   Me.Bodypart = yubang.Bodypart AndAlso
                   Me.Panorder = yubang.Panorder AndAlso
                   Me.Bunpo = yubang.Bunpo AndAlso
                   Me.Prior = yubang.Prior AndAlso
                   Me.Fee = yubang.Fee AndAlso
                   Me.Pwd = yubang.Pwd AndAlso
                   Me.Doctor = yubang.Doctor AndAlso
                   Me.Meonheo = yubang.Meonheo AndAlso
                   Me.Pandoctor = yubang.Pandoctor AndAlso
                   Me.Panmeonheo = yubang.Panmeonheo AndAlso
                   Me.Panjumin = yubang.Panjumin AndAlso
                   Me.Method = yubang.Method AndAlso
                   Me.Pansogyeon1 = yubang.Pansogyeon1 AndAlso
                   Me.Right1_1 = yubang.Right1_1 AndAlso
                   Me.Right1_2 = yubang.Right1_2 AndAlso
                   Me.Right1_3 = yubang.Right1_3 AndAlso
                   Me.Right1_4 = yubang.Right1_4 AndAlso
                   Me.Right1_5 = yubang.Right1_5 AndAlso
                   Me.Right1_6 = yubang.Right1_6 AndAlso
                   Me.Right1_7 = yubang.Right1_7 AndAlso
                   Me.Right1_7text = yubang.Right1_7text AndAlso
                   Me.Left1_1 = yubang.Left1_1 AndAlso
                   Me.Left1_2 = yubang.Left1_2 AndAlso
                   Me.Left1_3 = yubang.Left1_3 AndAlso
                   Me.Left1_4 = yubang.Left1_4 AndAlso
                   Me.Left1_5 = yubang.Left1_5 AndAlso
                   Me.Left1_6 = yubang.Left1_6 AndAlso
                   Me.Left1_7 = yubang.Left1_7 AndAlso
                   Me.Left1_7text = yubang.Left1_7text AndAlso
                   Me.Pansogyeon2 = yubang.Pansogyeon2 AndAlso
                   Me.Right2_1 = yubang.Right2_1 AndAlso
                   Me.Right2_2 = yubang.Right2_2 AndAlso
                   Me.Right2_3 = yubang.Right2_3 AndAlso
                   Me.Right2_4 = yubang.Right2_4 AndAlso
                   Me.Right2_5 = yubang.Right2_5 AndAlso
                   Me.Right2_6 = yubang.Right2_6 AndAlso
                   Me.Right2_7 = yubang.Right2_7 AndAlso
                   Me.Right2_7text = yubang.Right2_7text AndAlso
                   Me.Left2_1 = yubang.Left2_1 AndAlso
                   Me.Left2_2 = yubang.Left2_2 AndAlso
                   Me.Left2_3 = yubang.Left2_3 AndAlso
                   Me.Left2_4 = yubang.Left2_4 AndAlso
                   Me.Left2_5 = yubang.Left2_5 AndAlso
                   Me.Left2_6 = yubang.Left2_6 AndAlso
                   Me.Left2_7 = yubang.Left2_7 AndAlso
                   Me.Left2_7text = yubang.Left2_7text AndAlso
                   Me.Pansogyeon3 = yubang.Pansogyeon3 AndAlso
                   Me.Right3_1 = yubang.Right3_1 AndAlso
                   Me.Right3_2 = yubang.Right3_2 AndAlso
                   Me.Right3_3 = yubang.Right3_3 AndAlso
                   Me.Right3_4 = yubang.Right3_4 AndAlso
                   Me.Right3_5 = yubang.Right3_5 AndAlso
                   Me.Right3_6 = yubang.Right3_6 AndAlso
                   Me.Right3_7 = yubang.Right3_7 AndAlso
                   Me.Right3_7text = yubang.Right3_7text AndAlso
                   Me.Left3_1 = yubang.Left3_1 AndAlso
                   Me.Left3_2 = yubang.Left3_2 AndAlso
                   Me.Left3_3 = yubang.Left3_3 AndAlso
                   Me.Left3_4 = yubang.Left3_4 AndAlso
                   Me.Left3_5 = yubang.Left3_5 AndAlso
                   Me.Left3_6 = yubang.Left3_6 AndAlso
                   Me.Left3_7 = yubang.Left3_7 AndAlso
                   Me.Left3_7text = yubang.Left3_7text AndAlso
                   Me.Kita = yubang.Kita AndAlso
                   Me.Pangubun = yubang.Pangubun AndAlso
                   Me.Memo = yubang.Memo
        End Function

        ''' <summary>
        ''' Produces a separate ExamYubangModel from this one through the shared conversion module,
        ''' so an editor can work on the result without touching this instance through the same
        ''' reference.
        ''' </summary>
        Public Function DeepCopy() As ExamYubangModel
            ' The copy semantics are whatever ConvertModule.DeepCopyClass implements for this
            ' type, and this method only forwards Me to it.
            Return ConvertModule.DeepCopyClass(Me)
        End Function


        ''' <summary>
        ''' True when every value in the array equals value exactly. Validate calls it with "" to
        ''' test whether all three Pansogyeon codes are blank, and with "0" to test whether all
        ''' seven flags of one side are unchecked.
        ''' </summary>
        Private Function CheckAllAndAlso(value As String, ParamArray valueArray As String()) As Boolean
            ' Example: value "0" with flags "0","0","0","0","0","0","1" gives False, because the
            ' seventh flag differs. With all seven at "0" it gives True. An empty array would also
            ' give True, but every call here passes at least three values.
            Return valueArray.All(Function(v) v = value)
        End Function

        ''' <summary>
        ''' True when at least one value in the array equals value. Validate uses it to see whether
        ''' any of the three Pansogyeon codes is "10".
        ''' </summary>
        Private Function CheckAllOrElse(value As String, ParamArray valueArray As String()) As Boolean
            ' Example: value "10" with "03","","10" gives True at the third element. With
            ' "01","","" it gives False. An empty array would give False.
            Return valueArray.Any(Function(v) v = value)
        End Function

        ''' <summary>
        ''' The one place in Validate that throws. It converts an emptiness test into a
        ''' CancerException tagged with the given error type, so callers can tell which field failed
        ''' from the type and not only from the message text.
        ''' </summary>
        Private Sub ThrowCancerIfEmpty(value As Object, type As YubangEErrorType, message As String)
            ' Emptiness is decided by StringModule.IsEmpty, which takes Object. This lets the same
            ' helper receive strings such as Ymd or the literal "" that Validate passes when it
            ' wants an unconditional failure.
            If StringModule.IsEmpty(value) Then
                ' The message goes first and the YubangEErrorType second. Validate builds every
                ' message with CancerName as a prefix.
                Throw New CancerException(message, type)
            End If
        End Sub


        ''' <summary>
        ''' Checks the record in a fixed order and throws at the first problem, so reordering the
        ''' calls changes which error a user sees first. It changes no fields and returns nothing
        ''' when every check passes. Lesion-location rules run only when Bodypart is "1", "2" or
        ''' "3". Any other Bodypart value skips them, and the checks that follow still run.
        ''' </summary>
        Public Sub Validate()
            ' Prefix for every message raised below.
            Dim CancerName As String = "유방암"

            'Common
            ThrowCancerIfEmpty(Ymd, YubangEErrorType.검진일자, $"{CancerName} [검진일자]를 확인해주세요.")
            ' Place is checked after Ymd and before Panymd. When several of these are blank, Ymd
            ' is the one reported.
            ThrowCancerIfEmpty(Place, YubangEErrorType.검진장소, $"{CancerName} [검진장소]를 확인해주세요.")
            ' Only emptiness is checked here; the format of Panymd and its order relative to Ymd
            ' are not examined.
            ThrowCancerIfEmpty(Panymd, YubangEErrorType.판정일자, $"{CancerName} [판정일자]를 확인해주세요.")

            ' The doctor fields are checked in pairs, Doctor with Meonheo and then Pandoctor with
            ' Panmeonheo, each with its own error type.
            ThrowCancerIfEmpty(Doctor, YubangEErrorType.판독의사이름, $"{CancerName} [판독의사이름]을 확인해주세요.")
            ' Blank Meonheo is reported only when Doctor is already filled, since the Doctor check
            ' runs first.
            ThrowCancerIfEmpty(Meonheo, YubangEErrorType.판독의사면허번호, $"{CancerName} [판독의사면허번호]를 확인해주세요.")
            ' Same rule as the Doctor pair, applied to Pandoctor and Panmeonheo.
            ThrowCancerIfEmpty(Pandoctor, YubangEErrorType.판정의사이름, $"{CancerName} [판정의사이름]을 확인해주세요.")
            ' Only presence is checked, not the content of the value.
            ThrowCancerIfEmpty(Panmeonheo, YubangEErrorType.판정의사면허번호, $"{CancerName} [판정의사면허번호]를 확인해주세요.")
            ' Last of the required doctor fields. Like the others, it is tested only for
            ' emptiness.
            ThrowCancerIfEmpty(Panjumin, YubangEErrorType.판정의사주민번호, $"{CancerName} [판정의사주민번호]를 확인해주세요.")

            ' Bodypart must be filled before the lesion checks further down. Those checks branch
            ' on its value "1", "2" or "3".
            ThrowCancerIfEmpty(Bodypart, YubangEErrorType.촬영부위, $"{CancerName} [촬영부위]를 확인해주세요.")

            ' At least one of the three Pansogyeon codes must be filled. The test is true only
            ' when all three equal "" exactly.
            If CheckAllAndAlso("", Pansogyeon1, Pansogyeon2, Pansogyeon3) Then
                ' Inside this branch Pansogyeon1 is "", so the helper throws with the 판독소견1 type
                ' and a message that names all three slots. Any filled slot skips the branch, so
                ' "","05","" passes.
                ThrowCancerIfEmpty(Pansogyeon1, YubangEErrorType.판독소견1, $"{CancerName} [판독소견 1~3]중에 하나 이상 선택해주세요.")
            End If

            '병변위치 추가체크
            '판독소견이 01.음성(normal)인 경우
            '- 병변위치 체크 안 함
            If Me.Bodypart = "1" Then
                ' Bodypart "1" checks both sides. A slot with a blank code or the code "01" needs
                ' no location, so, for example, Pansogyeon1 "01" skips every Right1_* and Left1_*
                ' check.
                If Not StringModule.IsEmpty(Me.Pansogyeon1) AndAlso Me.Pansogyeon1 <> "01" Then
                    ' All seven right-side flags of slot 1 still at "0" means no location was
                    ' ticked for a finding that needs one.
                    If CheckAllAndAlso("0", Me.Right1_1, Me.Right1_2, Me.Right1_3, Me.Right1_4, Me.Right1_5, Me.Right1_6, Me.Right1_7) Then
                        ' Passing "" forces the throw. The error type is the slot's 판독소견1, not a
                        ' location-specific type, and only the message names the right side.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견1, $"{CancerName} [병변위치1 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Flag 7 is the only flag that carries free text, so when it is "1" the
                        ' companion Right1_7text must be filled.
                        If Me.Right1_7 = "1" Then
                            ' Example: Right1_7 "1" and Right1_7text "" throws with 소견오른쪽1_7Text,
                            ' even when other right flags are also ticked.
                            ThrowCancerIfEmpty(Me.Right1_7text, YubangEErrorType.소견오른쪽1_7Text, $"{CancerName} [1_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If

                    ' The left side is checked only after the right side passes, so a record
                    ' missing both reports the right side first.
                    If CheckAllAndAlso("0", Me.Left1_1, Me.Left1_2, Me.Left1_3, Me.Left1_4, Me.Left1_5, Me.Left1_6, Me.Left1_7) Then
                        ' Shares the 판독소견1 type with the right-side failure, so only the message
                        ' tells the two apart.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견1, $"{CancerName} [병변위치1 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left flag 7 needs its own text field, just as on the right.
                        If Me.Left1_7 = "1" Then
                            ' Raised with the left-specific 소견왼쪽1_7Text type.
                            ThrowCancerIfEmpty(Me.Left1_7text, YubangEErrorType.소견왼쪽1_7Text, $"{CancerName} [1_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If

                ' Slot 2 follows the same rules as slot 1 and runs only after slot 1 passes.
                If Not StringModule.IsEmpty(Me.Pansogyeon2) AndAlso Me.Pansogyeon2 <> "01" Then
                    ' All seven right flags of slot 2 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Right2_1, Me.Right2_2, Me.Right2_3, Me.Right2_4, Me.Right2_5, Me.Right2_6, Me.Right2_7) Then
                        ' Raised with the 판독소견2 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견2, $"{CancerName} [병변위치2 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Right2_7 at "1" requires Right2_7text.
                        If Me.Right2_7 = "1" Then
                            ' Raised with the 소견오른쪽2_7Text type.
                            ThrowCancerIfEmpty(Me.Right2_7text, YubangEErrorType.소견오른쪽2_7Text, $"{CancerName} [2_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If

                    ' The left flags of slot 2 are checked after its right flags.
                    If CheckAllAndAlso("0", Me.Left2_1, Me.Left2_2, Me.Left2_3, Me.Left2_4, Me.Left2_5, Me.Left2_6, Me.Left2_7) Then
                        ' Raised with the 판독소견2 type, shared with the right-side failure.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견2, $"{CancerName} [병변위치2 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left2_7 at "1" requires Left2_7text.
                        If Me.Left2_7 = "1" Then
                            ' Raised with the 소견왼쪽2_7Text type.
                            ThrowCancerIfEmpty(Me.Left2_7text, YubangEErrorType.소견왼쪽2_7Text, $"{CancerName} [2_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If

                ' Slot 3 is the last slot checked when Bodypart is "1".
                If Not StringModule.IsEmpty(Me.Pansogyeon3) AndAlso Me.Pansogyeon3 <> "01" Then
                    ' All seven right flags of slot 3 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Right3_1, Me.Right3_2, Me.Right3_3, Me.Right3_4, Me.Right3_5, Me.Right3_6, Me.Right3_7) Then
                        ' Raised with the 판독소견3 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견3, $"{CancerName} [병변위치3 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Right3_7 at "1" requires Right3_7text.
                        If Me.Right3_7 = "1" Then
                            ' Raised with the 소견오른쪽3_7Text type.
                            ThrowCancerIfEmpty(Me.Right3_7text, YubangEErrorType.소견오른쪽3_7Text, $"{CancerName} [3_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If

                    ' The left flags of slot 3 are checked after its right flags.
                    If CheckAllAndAlso("0", Me.Left3_1, Me.Left3_2, Me.Left3_3, Me.Left3_4, Me.Left3_5, Me.Left3_6, Me.Left3_7) Then
                        ' Raised with the 판독소견3 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견3, $"{CancerName} [병변위치3 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left3_7 at "1" requires Left3_7text.
                        If Me.Left3_7 = "1" Then
                            ' Raised with the 소견왼쪽3_7Text type.
                            ThrowCancerIfEmpty(Me.Left3_7text, YubangEErrorType.소견왼쪽3_7Text, $"{CancerName} [3_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If
            ElseIf Me.Bodypart = "2" Then
                ' Bodypart "2" checks only the right-side flags. Left*_* values are ignored here,
                ' so a record with every left flag at "0" still passes.
                If Not StringModule.IsEmpty(Me.Pansogyeon1) AndAlso Me.Pansogyeon1 <> "01" Then
                    ' Example: Bodypart "2", Pansogyeon1 "03", Right1_1 to Right1_7 all "0" fails
                    ' here with the 판독소견1 type.
                    If CheckAllAndAlso("0", Me.Right1_1, Me.Right1_2, Me.Right1_3, Me.Right1_4, Me.Right1_5, Me.Right1_6, Me.Right1_7) Then
                        ' The message names the right side of slot 1.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견1, $"{CancerName} [병변위치1 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' The free-text rule for flag 7 still applies in this branch.
                        If Me.Right1_7 = "1" Then
                            ' Raised with the 소견오른쪽1_7Text type.
                            ThrowCancerIfEmpty(Me.Right1_7text, YubangEErrorType.소견오른쪽1_7Text, $"{CancerName} [1_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If

                ' Slot 2 on the right side only.
                If Not StringModule.IsEmpty(Me.Pansogyeon2) AndAlso Me.Pansogyeon2 <> "01" Then
                    ' All seven right flags of slot 2 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Right2_1, Me.Right2_2, Me.Right2_3, Me.Right2_4, Me.Right2_5, Me.Right2_6, Me.Right2_7) Then
                        ' Raised with the 판독소견2 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견2, $"{CancerName} [병변위치2 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Right2_7 at "1" requires Right2_7text.
                        If Me.Right2_7 = "1" Then
                            ' Raised with the 소견오른쪽2_7Text type.
                            ThrowCancerIfEmpty(Me.Right2_7text, YubangEErrorType.소견오른쪽2_7Text, $"{CancerName} [2_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If

                ' Slot 3 on the right side only.
                If Not StringModule.IsEmpty(Me.Pansogyeon3) AndAlso Me.Pansogyeon3 <> "01" Then
                    ' All seven right flags of slot 3 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Right3_1, Me.Right3_2, Me.Right3_3, Me.Right3_4, Me.Right3_5, Me.Right3_6, Me.Right3_7) Then
                        ' Raised with the 판독소견3 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견3, $"{CancerName} [병변위치3 오른쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Right3_7 at "1" requires Right3_7text.
                        If Me.Right3_7 = "1" Then
                            ' Raised with the 소견오른쪽3_7Text type.
                            ThrowCancerIfEmpty(Me.Right3_7text, YubangEErrorType.소견오른쪽3_7Text, $"{CancerName} [3_7. 직접기입(오른쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If
            ElseIf Me.Bodypart = "3" Then
                ' Bodypart "3" mirrors branch "2" but checks only the left-side flags. Right*_*
                ' values are ignored here.
                If Not StringModule.IsEmpty(Me.Pansogyeon1) AndAlso Me.Pansogyeon1 <> "01" Then
                    ' All seven left flags of slot 1 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Left1_1, Me.Left1_2, Me.Left1_3, Me.Left1_4, Me.Left1_5, Me.Left1_6, Me.Left1_7) Then
                        ' Raised with the 판독소견1 type, and the message names the left side.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견1, $"{CancerName} [병변위치1 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left1_7 at "1" requires Left1_7text.
                        If Me.Left1_7 = "1" Then
                            ' Raised with the 소견왼쪽1_7Text type.
                            ThrowCancerIfEmpty(Me.Left1_7text, YubangEErrorType.소견왼쪽1_7Text, $"{CancerName} [1_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If

                ' Slot 2 on the left side only.
                If Not StringModule.IsEmpty(Me.Pansogyeon2) AndAlso Me.Pansogyeon2 <> "01" Then
                    ' All seven left flags of slot 2 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Left2_1, Me.Left2_2, Me.Left2_3, Me.Left2_4, Me.Left2_5, Me.Left2_6, Me.Left2_7) Then
                        ' Raised with the 판독소견2 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견2, $"{CancerName} [병변위치2 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left2_7 at "1" requires Left2_7text.
                        If Me.Left2_7 = "1" Then
                            ' Raised with the 소견왼쪽2_7Text type.
                            ThrowCancerIfEmpty(Me.Left2_7text, YubangEErrorType.소견왼쪽2_7Text, $"{CancerName} [2_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If

                End If

                ' Slot 3 on the left side only.
                If Not StringModule.IsEmpty(Me.Pansogyeon3) AndAlso Me.Pansogyeon3 <> "01" Then
                    ' All seven left flags of slot 3 at "0" fails the slot.
                    If CheckAllAndAlso("0", Me.Left3_1, Me.Left3_2, Me.Left3_3, Me.Left3_4, Me.Left3_5, Me.Left3_6, Me.Left3_7) Then
                        ' Raised with the 판독소견3 type.
                        ThrowCancerIfEmpty("", YubangEErrorType.판독소견3, $"{CancerName} [병변위치3 왼쪽]을 한개 이상 체크해주세요.")
                    Else
                        ' Left3_7 at "1" requires Left3_7text.
                        If Me.Left3_7 = "1" Then
                            ' Raised with the 소견왼쪽3_7Text type.
                            ThrowCancerIfEmpty(Me.Left3_7text, YubangEErrorType.소견왼쪽3_7Text, $"{CancerName} [3_7. 직접기입(왼쪽) 내용]를 입력해주세요.")
                        End If
                    End If
                End If
            End If

            ' The code "10" in any slot makes Kita required, whatever the Bodypart. For example,
            ' Pansogyeon2 "10" with a blank Kita fails here even when slots 1 and 3 hold other
            ' codes.
            If CheckAllOrElse("10", Me.Pansogyeon1, Me.Pansogyeon2, Me.Pansogyeon3) Then
                ' This runs after every location check, so a missing location is reported before a
                ' missing Kita.
                ThrowCancerIfEmpty(Me.Kita, YubangEErrorType.판독소견직접기입, $"{CancerName} [판독소견직접기입]를 확인해주세요.")
            End If

            ' Method must be filled before the check below, which depends on its value.
            ThrowCancerIfEmpty(Me.Method, YubangEErrorType.검사방법, $"{CancerName} [검사방법]을 확인해주세요.")

            ' Only Method "3" requires Panorder. For any other Method value, Panorder may stay
            ' blank.
            If Me.Method = "3" Then
                ' Raised with the 판독의뢰여부 error type.
                ThrowCancerIfEmpty(Me.Panorder, YubangEErrorType.판독의뢰여부, $"{CancerName} [판독의뢰여부]를 확인해주세요.")
            End If

            ' The remaining fields are required unconditionally and are checked in the order
            ' Bunpo, Pangubun, Memo, Fee.
            ThrowCancerIfEmpty(Me.Bunpo, YubangEErrorType.유방실질분포량, $"{CancerName} [유방실질분포량]을 확인해주세요.")

            ' Pangubun is required for every record, whatever the Pansogyeon codes.
            ThrowCancerIfEmpty(Me.Pangubun, YubangEErrorType.판정구분, $"{CancerName} [판정구분]을 확인해주세요.")

            ' Memo is required for every record.
            ThrowCancerIfEmpty(Me.Memo, YubangEErrorType.권고사항, $"{CancerName} [권고사항]을 확인해주세요.")

            ' Fee is the last check. Reaching the end of Validate without an exception means every
            ' rule above passed.
            ThrowCancerIfEmpty(Me.Fee, YubangEErrorType.상담료, $"{CancerName} [상담료]를 확인해주세요.")
        End Sub
    End Class
End Namespace
