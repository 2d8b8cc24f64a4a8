' Holds one stomach-cancer screening record, either the contrast (조영) or the endoscopy (내시경)
' variant. Its properties map through Column attributes onto wi_-prefixed table columns. Most
' fields are strings: checkbox-style fields start at "0" and count as checked when they hold
' anything else, while free-text fields start empty. IsEqual compares the entered content of two
' records, and DeepCopy returns what DeepCopyClass builds from this instance. Validate walks the
' fields in a fixed order and throws a CancerException for the first rule that fails, with an
' error type naming the field, so a caller can point the user at one field at a time.
Imports System.ComponentModel.DataAnnotations.Schema
Imports cspLib

Namespace Models
    ''' <summary>
    ''' The Integer keys Auto and Eiauto and the audit fields InUser, InDate, UpUser and UpdateDate
    ''' sit outside the content rules: IsEqual leaves them out and Validate never checks them.
    ''' </summary>
    Public Class ExamWiModel

        ''' <summary>
        ''' The property initializers run with this parameterless constructor, so a new instance
        ''' holds "" in its text fields and "0" in its flag fields. InUser and UpUser stay Nothing,
        ''' and the two Date fields keep the default Date value.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' 자동
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_auto")> Public Property Auto As Integer

        ''' <summary>
        ''' EI 자동
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_eiauto")> Public Property Eiauto As Integer

        ''' <summary>
        ''' 구분 1. 위 조영 2. 위 내시경
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_gubun")> Public Property Gubun As String = ""

        ''' <summary>
        ''' 일자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_ymd")> Public Property Ymd As String = ""

        ''' <summary>
        ''' 검진장소
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_place")> Public Property Place As String = ""


        ''' <summary>
        ''' 판정구분
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pangubun")> Public Property Pangubun As String = ""


        ''' <summary>
        ''' 판정내용
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pantext")> Public Property PanText As String = ""

        ''' <summary>
        ''' 조직검사
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_jojic")> Public Property Jojic As String = ""


        ''' <summary>
        ''' 진단의사
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_jindandoctor")> Public Property Jindandoctor As String = ""

        ''' <summary>
        ''' 진단면허
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_jindanmeonheo")> Public Property Jindanmeonheo As String = ""


        ''' <summary>
        ''' 검진의사 이름
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_doctor")> Public Property Doctor As String = ""

        ''' <summary>
        ''' 검진의사 면허번호
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_meonheo")> Public Property Meonheo As String = ""


        ''' <summary>
        ''' 조영제
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_joyung")> Public Property Joyung As String = ""

        ''' <summary>
        ''' 검사방법
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_method")> Public Property Method As String = ""

        ''' <summary>
        ''' PACS server request
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pacs_request")> Public Property PacsRequest As String = ""

        ''' <summary>
        ''' 판정일자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_panymd")> Public Property Panymd As String = ""

        ''' <summary>
        ''' 판정의사 이름
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pandoctor")> Public Property Pandoctor As String = ""

        ''' <summary>
        ''' 판정의사 면허번호
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_panmeonheo")> Public Property Panmeonheo As String = ""


        ''' <summary>
        ''' 판정의사 주민번호
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_panjumin")> Public Property PanJumin As String = ""


        ''' <summary>
        ''' 판독의뢰 여부
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pandock")> Public Property PanDock As String = ""


        ''' <summary>
        ''' 비밀번호 1자리
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_pwd")> Public Property Pwd As String = ""


        ''' <summary>
        ''' 관찰소견1
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_sogyeon1")> Public Property Sogyeon1 As String = ""

        ''' <summary>
        ''' These eight flags belong to observation finding 1. Validate requires at least one of
        ''' them to differ from "0" whenever Sogyeon1 holds a non-empty code other than "1" or "9".
        ''' Only the exact string "0" counts as unchecked, so an empty string here would satisfy
        ''' that rule.
        ''' </summary>
        <Column("wi_sogyeon1_1")> Public Property Sogyeon1_1 As String = "0"
        <Column("wi_sogyeon1_2")> Public Property Sogyeon1_2 As String = "0"
        <Column("wi_sogyeon1_3")> Public Property Sogyeon1_3 As String = "0"
        <Column("wi_sogyeon1_4")> Public Property Sogyeon1_4 As String = "0"
        <Column("wi_sogyeon1_5")> Public Property Sogyeon1_5 As String = "0"
        <Column("wi_sogyeon1_6")> Public Property Sogyeon1_6 As String = "0"
        <Column("wi_sogyeon1_7")> Public Property Sogyeon1_7 As String = "0"
        <Column("wi_sogyeon1_8")> Public Property Sogyeon1_8 As String = "0"


        ''' <summary>
        ''' 관찰소견2
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_sogyeon2")> Public Property Sogyeon2 As String = ""

        ''' <summary>
        ''' This eight-flag group belongs to Sogyeon2 and follows the same rule as the Sogyeon1
        ''' group. A failure is reported with the 소견2 error type.
        ''' </summary>
        <Column("wi_sogyeon2_1")> Public Property Sogyeon2_1 As String = "0"
        <Column("wi_sogyeon2_2")> Public Property Sogyeon2_2 As String = "0"
        <Column("wi_sogyeon2_3")> Public Property Sogyeon2_3 As String = "0"
        <Column("wi_sogyeon2_4")> Public Property Sogyeon2_4 As String = "0"
        <Column("wi_sogyeon2_5")> Public Property Sogyeon2_5 As String = "0"
        <Column("wi_sogyeon2_6")> Public Property Sogyeon2_6 As String = "0"
        <Column("wi_sogyeon2_7")> Public Property Sogyeon2_7 As String = "0"
        <Column("wi_sogyeon2_8")> Public Property Sogyeon2_8 As String = "0"

        ''' <summary>
        ''' 관찰소견3
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_sogyeon3")> Public Property Sogyeon3 As String = ""

        ''' <summary>
        ''' This eight-flag group belongs to Sogyeon3 and follows the same rule as the other finding
        ''' groups. A failure is reported with the 소견3 error type.
        ''' </summary>
        <Column("wi_sogyeon3_1")> Public Property Sogyeon3_1 As String = "0"
        <Column("wi_sogyeon3_2")> Public Property Sogyeon3_2 As String = "0"
        <Column("wi_sogyeon3_3")> Public Property Sogyeon3_3 As String = "0"
        <Column("wi_sogyeon3_4")> Public Property Sogyeon3_4 As String = "0"
        <Column("wi_sogyeon3_5")> Public Property Sogyeon3_5 As String = "0"
        <Column("wi_sogyeon3_6")> Public Property Sogyeon3_6 As String = "0"
        <Column("wi_sogyeon3_7")> Public Property Sogyeon3_7 As String = "0"
        <Column("wi_sogyeon3_8")> Public Property Sogyeon3_8 As String = "0"


        ''' <summary>
        ''' These extra-finding flags are required only when any of Sogyeon1 to Sogyeon3 equals "9".
        ''' In that case at least one of Etc1 to Etc8 must differ from "0", and Etc8 = "1" also
        ''' needs Etc8Text to be filled in.
        ''' </summary>
        <Column("wi_etc1")> Public Property Etc1 As String = "0"
        <Column("wi_etc2")> Public Property Etc2 As String = "0"
        <Column("wi_etc3")> Public Property Etc3 As String = "0"
        <Column("wi_etc4")> Public Property Etc4 As String = "0"
        <Column("wi_etc5")> Public Property Etc5 As String = "0"
        <Column("wi_etc6")> Public Property Etc6 As String = "0"
        <Column("wi_etc7")> Public Property Etc7 As String = "0"
        <Column("wi_etc8")> Public Property Etc8 As String = "0"
        <Column("wi_etc8_text")> Public Property Etc8Text As String = ""


        ''' <summary>
        ''' 권고사항
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_memo")> Public Property Memo As String = ""


        ''' <summary>
        ''' 우선순위 설정 (0. 일반 ~ 5) 상
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_prior")> Public Property Prior As String = "0"


        ''' <summary>
        ''' 상담료(위암-내시경)
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_fee")> Public Property Fee As String = ""

        ''' <summary>
        ''' 판정 (위암-내시경)
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_panjeung")> Public Property PanJeung As String = ""

        ''' <summary>
        ''' 포셉(위암-내시경)
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_reusable")> Public Property Reusable As String = ""

        '2021년상반기 암검진 추가 7. 암 세부 체크박스화
        <Column("wi_cancer7_1_1")> Public Property Cancer7_1_1 As String = "0"
        ''' <summary>
        ''' Validate treats these fourteen flags, Cancer7_1_1 through Cancer7_11, as one group. On
        ''' the endoscopy page, with Jojic = "1" and PanJeung = "7", at least one of them must
        ''' differ from "0". Cancer7_11Text becomes mandatory only when Cancer7_11 is exactly "1".
        ''' </summary>
        <Column("wi_cancer7_1_2")> Public Property Cancer7_1_2 As String = "0"
        <Column("wi_cancer7_1_3")> Public Property Cancer7_1_3 As String = "0"
        <Column("wi_cancer7_2")> Public Property Cancer7_2 As String = "0"
        <Column("wi_cancer7_3")> Public Property Cancer7_3 As String = "0"
        <Column("wi_cancer7_4")> Public Property Cancer7_4 As String = "0"
        <Column("wi_cancer7_5")> Public Property Cancer7_5 As String = "0"
        <Column("wi_cancer7_6")> Public Property Cancer7_6 As String = "0"
        <Column("wi_cancer7_7")> Public Property Cancer7_7 As String = "0"
        <Column("wi_cancer7_8")> Public Property Cancer7_8 As String = "0"
        <Column("wi_cancer7_9")> Public Property Cancer7_9 As String = "0"
        <Column("wi_cancer7_10_1")> Public Property Cancer7_10_1 As String = "0"
        <Column("wi_cancer7_10_2")> Public Property Cancer7_10_2 As String = "0"
        <Column("wi_cancer7_11")> Public Property Cancer7_11 As String = "0"
        <Column("wi_cancer7_11text")> Public Property Cancer7_11Text As String = ""

        ''' <summary>
        ''' These eight flags must not all be "0" when PanJeung = "8" on the endoscopy page with
        ''' Jojic = "1". Etc8_8 = "1" requires Etc8_8Text within that same Jojic = "1" branch,
        ''' whatever PanJeung holds.
        ''' </summary>
        <Column("wi_etc8_1")> Public Property Etc8_1 As String = "0"
        <Column("wi_etc8_2")> Public Property Etc8_2 As String = "0"
        <Column("wi_etc8_3")> Public Property Etc8_3 As String = "0"
        <Column("wi_etc8_4")> Public Property Etc8_4 As String = "0"
        <Column("wi_etc8_5")> Public Property Etc8_5 As String = "0"
        <Column("wi_etc8_6")> Public Property Etc8_6 As String = "0"
        <Column("wi_etc8_7")> Public Property Etc8_7 As String = "0"
        <Column("wi_etc8_8")> Public Property Etc8_8 As String = "0"
        <Column("wi_etc8_8text")> Public Property Etc8_8Text As String = ""



        ''' <summary>
        ''' 입력자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_inuser")> Public Property InUser As String

        ''' <summary>
        ''' 입력일자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_indate")> Public Property InDate As Date

        ''' <summary>
        ''' 수정자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_upuser")> Public Property UpUser As String

        ''' <summary>
        ''' 수정일자
        ''' </summary>
        ''' <returns></returns>
        <Column("wi_update")> Public Property UpdateDate As Date

        ''' <summary>
        ''' The content properties are compared field by field, and AndAlso stops at the first
        ''' mismatch. The two Integer keys and the four audit fields are left out, so two records
        ''' that differ only in who saved them or when compare equal. Passing Nothing raises a
        ''' NullReferenceException at the first member access on wi.
        ''' </summary>
        Friend Function IsEqual(wi As ExamWiModel) As Boolean

            ' VB's String = operator treats Nothing and "" as equal. A property left Nothing on
            ' one side therefore matches an empty string on the other.
            Return Gubun = wi.Gubun AndAlso Ymd = wi.Ymd AndAlso Place = wi.Place AndAlso Pangubun = wi.Pangubun AndAlso PanText = wi.PanText AndAlso Jojic = wi.Jojic AndAlso Jindandoctor = wi.Jindandoctor AndAlso _
                Jindanmeonheo = wi.Jindanmeonheo AndAlso Doctor = wi.Doctor AndAlso Meonheo = wi.Meonheo AndAlso Joyung = wi.Joyung AndAlso Method = wi.Method AndAlso PacsRequest = wi.PacsRequest AndAlso Panymd = wi.Panymd AndAlso _
                Pandoctor = wi.Pandoctor AndAlso Panmeonheo = wi.Panmeonheo AndAlso PanJumin = wi.PanJumin AndAlso PanDock = wi.PanDock AndAlso Pwd = wi.Pwd AndAlso Sogyeon1 = wi.Sogyeon1 AndAlso Sogyeon1_1 = wi.Sogyeon1_1 AndAlso _
                Sogyeon1_2 = wi.Sogyeon1_2 AndAlso Sogyeon1_3 = wi.Sogyeon1_3 AndAlso Sogyeon1_4 = wi.Sogyeon1_4 AndAlso Sogyeon1_5 = wi.Sogyeon1_5 AndAlso Sogyeon1_6 = wi.Sogyeon1_6 AndAlso Sogyeon1_7 = wi.Sogyeon1_7 AndAlso Sogyeon1_8 = wi.Sogyeon1_8 AndAlso _
                Sogyeon2 = wi.Sogyeon2 AndAlso Sogyeon2_1 = wi.Sogyeon2_1 AndAlso Sogyeon2_2 = wi.Sogyeon2_2 AndAlso Sogyeon2_3 = wi.Sogyeon2_3 AndAlso Sogyeon2_4 = wi.Sogyeon2_4 AndAlso Sogyeon2_5 = wi.Sogyeon2_5 AndAlso Sogyeon2_6 = wi.Sogyeon2_6 AndAlso _
                Sogyeon2_7 = wi.Sogyeon2_7 AndAlso Sogyeon2_8 = wi.Sogyeon2_8 AndAlso Sogyeon3 = wi.Sogyeon3 AndAlso Sogyeon3_1 = wi.Sogyeon3_1 AndAlso Sogyeon3_2 = wi.Sogyeon3_2 AndAlso Sogyeon3_3 = wi.Sogyeon3_3 AndAlso Sogyeon3_4 = wi.Sogyeon3_4 AndAlso _
                Sogyeon3_5 = wi.Sogyeon3_5 AndAlso Sogyeon3_6 = wi.Sogyeon3_6 AndAlso Sogyeon3_7 = wi.Sogyeon3_7 AndAlso Sogyeon3_8 = wi.Sogyeon3_8 AndAlso Etc1 = wi.Etc1 AndAlso Etc2 = wi.Etc2 AndAlso Etc3 = wi.Etc3 AndAlso Etc4 = wi.Etc4 AndAlso _
                Etc5 = wi.Etc5 AndAlso Etc6 = wi.Etc6 AndAlso Etc7 = wi.Etc7 AndAlso Etc8 = wi.Etc8 AndAlso Etc8Text = wi.Etc8Text AndAlso Memo = wi.Memo AndAlso Prior = wi.Prior AndAlso Fee = wi.Fee AndAlso PanJeung = wi.PanJeung AndAlso _
                Reusable = wi.Reusable AndAlso Cancer7_1_1 = wi.Cancer7_1_1 AndAlso Cancer7_1_2 = wi.Cancer7_1_2 AndAlso Cancer7_1_3 = wi.Cancer7_1_3 AndAlso Cancer7_2 = wi.Cancer7_2 AndAlso Cancer7_3 = wi.Cancer7_3 AndAlso Cancer7_4 = wi.Cancer7_4 AndAlso _
                Cancer7_5 = wi.Cancer7_5 AndAlso Cancer7_6 = wi.Cancer7_6 AndAlso Cancer7_7 = wi.Cancer7_7 AndAlso Cancer7_8 = wi.Cancer7_8 AndAlso Cancer7_9 = wi.Cancer7_9 AndAlso Cancer7_10_1 = wi.Cancer7_10_1 AndAlso Cancer7_10_2 = wi.Cancer7_10_2 AndAlso _
                Cancer7_11 = wi.Cancer7_11 AndAlso Cancer7_11Text = wi.Cancer7_11Text AndAlso Etc8_1 = wi.Etc8_1 AndAlso Etc8_2 = wi.Etc8_2 AndAlso Etc8_3 = wi.Etc8_3 AndAlso Etc8_4 = wi.Etc8_4 AndAlso Etc8_5 = wi.Etc8_5 AndAlso Etc8_6 = wi.Etc8_6 AndAlso _
                Etc8_7 = wi.Etc8_7 AndAlso Etc8_8 = wi.Etc8_8 AndAlso Etc8_8Text = wi.Etc8_8Text
        End Function
        ''' <summary>
        ''' All the work is delegated to DeepCopyClass. Whatever that routine copies or shares
        ''' decides whether edits to the result can reach this record.
        ''' </summary>
        Public Function DeepCopy() As ExamWiModel
            Return DeepCopyClass(Me)
        End Function

        ''' <summary>
        ''' Validate returns normally only when every rule passes for the given page; each failure
        ''' throws a CancerException. The checks run in a fixed order: dates, place and doctors
        ''' first, then the contrast-only fields, the findings, the extra findings and the
        ''' recommendation, and last the endoscopy-only biopsy block. Reordering them changes which
        ''' error the user sees first.
        ''' </summary>
        Public Sub Validate(page As Sub위암SelPage)
            ' Any page value other than 조영 gets the endoscopy title. The title only prefixes
            ' messages; the page-specific blocks below test 조영 and 내시경 separately.
            Dim sTitle = If(page = Sub위암SelPage.조영, "위암(조영)", "위암(내시경)")

            '검진일자, 검진장소, 판정구분, 판정내용, 조직검사 여부, 진단의사 이름, 진단의사 면허번호,관찰소견, 검사방법, 조영제, 상담료, 

            If IsEmpty(Ymd) Then
                ' Each required field goes through IsEmpty, and the first one reported empty ends
                ' validation with its own error type.
                Throw New CancerException($"{sTitle} [검진일자]를 확인해주세요.", CancerException.WiEErrorType.검진일자)
            End If
            If IsEmpty(Place) Then
                Throw New CancerException($"{sTitle} [검진장소]를 확인해주세요.", CancerException.WiEErrorType.검진장소)
            End If
            If IsEmpty(Pangubun) Then
                Throw New CancerException($"{sTitle} [판정구분]을 확인해주세요.", CancerException.WiEErrorType.판정구분)
            End If
            ' Free-text judgement content is mandatory only when Pangubun is exactly "5". For any
            ' other code, an empty PanText passes.
            If Pangubun = "5" AndAlso IsEmpty(PanText) Then
                Throw New CancerException($"{sTitle} [판정내용]을 확인해주세요.", CancerException.WiEErrorType.판정내용)
            End If

            If IsEmpty(Doctor) Then
                Throw New CancerException($"{sTitle} [검사의사 이름]을 확인해주세요.", CancerException.WiEErrorType.의사)
            End If
            If IsEmpty(Meonheo) Then
                Throw New CancerException($"{sTitle} [검진의사 면허번호]를 확인해주세요.", CancerException.WiEErrorType.면허)
            End If
            If IsEmpty(Panymd) Then
                Throw New CancerException($"{sTitle} [판정일자]를 확인해주세요.", CancerException.WiEErrorType.판정일자)
            End If
            If IsEmpty(Pandoctor) Then
                Throw New CancerException($"{sTitle} [판정의사 이름]을 확인해주세요.", CancerException.WiEErrorType.판정의사)
            End If
            If IsEmpty(Panmeonheo) Then
                Throw New CancerException($"{sTitle} [판정의사 면허번호]를 확인해주세요.", CancerException.WiEErrorType.판정면허)
            End If
            If IsEmpty(PanJumin) Then
                Throw New CancerException($"{sTitle} [판정의사 주민번호]를 확인해주세요.", CancerException.WiEErrorType.판정주민번호)
            End If


            ' Contrast agent, method and reading request are demanded only on the contrast page.
            ' On the endoscopy page they may stay empty.
            If page = Sub위암SelPage.조영 Then
                If IsEmpty(Joyung) Then
                    Throw New CancerException($"위암(조영) [조영제]를 확인해주세요.", CancerException.WiEErrorType.조영제)
                End If
                If IsEmpty(Method) Then
                    Throw New CancerException($"위암(조영) [검사방법]을 확인해주세요.", CancerException.WiEErrorType.검사방법)
                End If
                If IsEmpty(PanDock) Then
                    Throw New CancerException($"위암(조영) [판독의뢰 여부]를 확인해주세요.", CancerException.WiEErrorType.판독의뢰여부)
                End If
            End If

            ' At least one of the three finding codes must be filled. When all three are empty,
            ' the error is reported against 소견1.
            If IsEmpty(Sogyeon1) AndAlso IsEmpty(Sogyeon2) AndAlso IsEmpty(Sogyeon3) Then
                Throw New CancerException($"{sTitle} [관찰소견1~3]중 한개 이상 선택해주세요.", CancerException.WiEErrorType.소견1)
            End If

            ' Codes "1" and "9" skip the sub-flag requirement; code "9" is handled by the
            ' extra-finding rule further down. Any other non-empty code, say "3", needs at least
            ' one of Sogyeon1_1 to Sogyeon1_8 to be something other than "0".
            If Not IsEmpty(Sogyeon1) AndAlso Sogyeon1 <> "1" AndAlso Sogyeon1 <> "9" Then '정상 , 위벽의 팽창, 엠만 (제외)
                If Sogyeon1_1 = "0" AndAlso Sogyeon1_2 = "0" AndAlso Sogyeon1_3 = "0" AndAlso Sogyeon1_4 = "0" AndAlso Sogyeon1_5 = "0" AndAlso Sogyeon1_6 = "0" AndAlso Sogyeon1_7 = "0" AndAlso Sogyeon1_8 = "0" Then
                    Throw New CancerException($"{sTitle} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견1)
                End If
            End If
            If Not IsEmpty(Sogyeon2) AndAlso Sogyeon2 <> "1" AndAlso Sogyeon2 <> "9" Then '정상 , 위벽의 팽창, 엠만 (제외)
                If Sogyeon2_1 = "0" AndAlso Sogyeon2_2 = "0" AndAlso Sogyeon2_3 = "0" AndAlso Sogyeon2_4 = "0" AndAlso Sogyeon2_5 = "0" AndAlso Sogyeon2_6 = "0" AndAlso Sogyeon2_7 = "0" AndAlso Sogyeon2_8 = "0" Then
                    Throw New CancerException($"{sTitle} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견2)
                End If
            End If
            If Not IsEmpty(Sogyeon3) AndAlso Sogyeon3 <> "1" AndAlso Sogyeon3 <> "9" Then '정상 , 위벽의 팽창, 엠만 (제외)
                If Sogyeon3_1 = "0" AndAlso Sogyeon3_2 = "0" AndAlso Sogyeon3_3 = "0" AndAlso Sogyeon3_4 = "0" AndAlso Sogyeon3_5 = "0" AndAlso Sogyeon3_6 = "0" AndAlso Sogyeon3_7 = "0" AndAlso Sogyeon3_8 = "0" Then
                    Throw New CancerException($"{sTitle} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견3)
                End If
            End If

            '기타소견 : ault, 의심, 기타 체크 X, 일경우 기타 체크가 하나라도 되어야함 ,,, 
            If Sogyeon1 = "9" OrElse Sogyeon2 = "9" OrElse Sogyeon3 = "9" Then
                ' For example, Sogyeon2 = "9" with Etc1 to Etc8 all "0" fails here, even if
                ' Sogyeon1 and Sogyeon3 are complete.
                If Etc1 = "0" AndAlso Etc2 = "0" AndAlso Etc3 = "0" AndAlso Etc4 = "0" AndAlso Etc5 = "0" AndAlso Etc6 = "0" AndAlso Etc7 = "0" AndAlso Etc8 = "0" Then
                    Throw New CancerException($"{sTitle} [기타소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.기타9Check)
                End If
                ' This runs only after the all-zero test has passed. So Etc8 = "1" with an empty
                ' Etc8Text is reported as 기타텍스트, not as 기타9Check.
                If Etc8 = "1" AndAlso IsEmpty(Etc8Text) Then
                    'Case 기타8
                    Throw New CancerException("[기타8]을 입력해주세요.", CancerException.WiEErrorType.기타텍스트)
                End If
            End If


            ' The recommendation is required on both pages. It is checked only after every
            ' findings rule has passed.
            If IsEmpty(Memo) Then
                Throw New CancerException($"{sTitle} [권고사항]을 확인해주세요.", CancerException.WiEErrorType.권고사항)
            End If

            ' In the endoscopy-only block, the consultation fee and the biopsy field are required.
            ' The pathology checks below apply only when Jojic is exactly "1"; any other non-empty
            ' Jojic value skips them.
            If page = Sub위암SelPage.내시경 Then
                If IsEmpty(Fee) Then
                    Throw New CancerException($"위암(내시경) [상담료]를 확인해주세요.", CancerException.WiEErrorType.상담료)
                End If
                If IsEmpty(Jojic) Then
                    Throw New CancerException($"{sTitle} [조직검사]를 확인해주세요.", CancerException.WiEErrorType.조직)
                ElseIf Jojic = "1" Then
                    ' When a biopsy was taken, the pathologist's name and licence, the tissue
                    ' judgement and the forceps field are all required before the judgement code
                    ' is examined.
                    If IsEmpty(Jindandoctor) Then
                        Throw New CancerException($"위암(내시경) [병리진단 의사 이름]을 확인해주세요.", CancerException.WiEErrorType.진단의사)
                    End If
                    If IsEmpty(Jindanmeonheo) Then
                        Throw New CancerException($"위암(내시경) [병리진단 의사 면허]를 확인해주세요.", CancerException.WiEErrorType.진단면허)
                    End If
                    If IsEmpty(PanJeung) Then
                        Throw New CancerException($"위암(내시경) [판정]을 확인해주세요.", CancerException.WiEErrorType.판정)
                    End If
                    If IsEmpty(Reusable) Then
                        Throw New CancerException($"위암(내시경) [포셉]을 확인해주세요.", CancerException.WiEErrorType.포셉)
                    End If
                    ' For example, PanJeung = "7" with only Cancer7_11 = "1" passes the group test
                    ' but fails on the next branch if Cancer7_11Text is empty. PanJeung = "7" with
                    ' all fourteen flags "0" fails with error type 판정.
                    If PanJeung = "7" Then 'Case 암
                        If Cancer7_1_1 = "0" AndAlso Cancer7_1_2 = "0" AndAlso Cancer7_1_3 = "0" AndAlso Cancer7_2 = "0" AndAlso Cancer7_3 = "0" AndAlso Cancer7_4 = "0" AndAlso Cancer7_5 = "0" AndAlso Cancer7_6 = "0" AndAlso Cancer7_7 = "0" AndAlso Cancer7_8 = "0" AndAlso Cancer7_9 = "0" AndAlso Cancer7_10_1 = "0" AndAlso Cancer7_10_2 = "0" AndAlso Cancer7_11 = "0" Then
                            Throw New CancerException("위암(내시경) 조직진단 [7. 암]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.판정)
                        ElseIf Cancer7_11 = "1" AndAlso IsEmpty(Cancer7_11Text) Then
                            Throw New CancerException("위암(내시경) 조직진단 [7. 암 직접기입]을 입력해주세요.", CancerException.WiEErrorType.Cancer7_11Text)
                        End If
                    ElseIf PanJeung = "8" Then 'Case 기타 
                        ' Judgement "8" requires at least one of the Etc8_1 to Etc8_8 flags. Codes
                        ' other than "7" and "8" need no detail flags at all.
                        If Etc8_1 = "0" AndAlso Etc8_2 = "0" AndAlso Etc8_3 = "0" AndAlso Etc8_4 = "0" AndAlso Etc8_5 = "0" AndAlso Etc8_6 = "0" AndAlso Etc8_7 = "0" AndAlso Etc8_8 = "0" Then
                            Throw New CancerException("위암(내시경) 조직진단 [8. 기타]를 한개 이상 체크해주세요.", CancerException.WiEErrorType.판정)
                        End If
                    End If
                    ' This check runs for every biopsy record, after the judgement-specific
                    ' checks. A leftover Etc8_8 = "1" with empty text is therefore rejected even
                    ' when PanJeung is "7".
                    If Etc8_8 = "1" AndAlso IsEmpty(Etc8_8Text) Then
                        Throw New CancerException("위암(내시경) 조직진단 [기타8]를 입력해주세요.", CancerException.WiEErrorType.기타텍스트)
                    End If
                End If
            End If
        End Sub


    End Class
End Namespace
