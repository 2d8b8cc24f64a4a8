' Holds one row of the dj_-prefixed table as a flat object: an integer key, an integer link
' column, string-typed form fields, and creator and updater stamps. IsEqual compares two instances
' field by field while leaving out the key and the stamps. DeepCopy returns a separate instance
' from ConvertModule.DeepCopyClass. Validate runs an ordered chain of required-field checks that
' branches on the Sub대장암SelPage value passed in, and it throws a CancerException at the first
' failure. Callers therefore see one problem per call, chosen by the order of the checks.
Option Strict On
Option Explicit On

Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models

    ''' <summary>
    ''' Every property carries a Column attribute naming its database column. Renaming a property
    ''' leaves the mapping unchanged, but editing an attribute string retargets that property to a
    ''' different column.
    ''' </summary>
    Public Class ExamDaeJangModel
        ''' <summary>
        ''' Auto is the only property that IsEqual and Validate never read, so two records with
        ''' different Auto values but the same data compare equal.
        ''' </summary>
        <Column("dj_auto")> Public Property Auto As Integer
        <Column("dj_eiauto")> Public Property Eiauto As Integer
        ''' <summary>
        ''' String fields start as either "0" or "", never Nothing, so a new instance already holds
        ''' concrete values before any caller fills it in.
        ''' </summary>
        <Column("dj_gubun")> Public Property Gubun As String = "0"
        <Column("dj_ymd")> Public Property Ymd As String = ""
        <Column("dj_panymd")> Public Property Panymd As String = ""
        <Column("dj_place")> Public Property Place As String = ""
        <Column("dj_cheonggu")> Public Property Cheonggu As String = "0"
        <Column("dj_prior")> Public Property Prior As String = "0"
        <Column("dj_fee")> Public Property Fee As String = ""
        <Column("dj_pwd")> Public Property Pwd As String = ""
        <Column("dj_doctor")> Public Property Doctor As String = ""
        <Column("dj_meonheo")> Public Property Meonheo As String = ""
        <Column("dj_pandoctor")> Public Property Pandoctor As String = ""
        <Column("dj_panmeonheo")> Public Property Panmeonheo As String = ""
        <Column("dj_panjumin")> Public Property Panjumin As String = ""
        <Column("dj_jindandoctor")> Public Property Jindandoctor As String = ""
        <Column("dj_jindanmeonheo")> Public Property Jindanmeonheo As String = ""
        <Column("dj_method")> Public Property Method As String = ""
        <Column("dj_result")> Public Property Result As String = ""
        <Column("dj_value")> Public Property Value As String = ""
        <Column("dj_chamgo")> Public Property Chamgo As String = ""
        <Column("dj_jojic")> Public Property Jojic As String = ""
        <Column("dj_bowel")> Public Property Bowel As String = ""
        <Column("dj_caecum")> Public Property Caecum As String = ""
        <Column("dj_polyp")> Public Property Polyp As String = ""
        <Column("dj_jeolje")> Public Property Jeolje As String = ""
        <Column("dj_materials")> Public Property Materials As String = ""
        <Column("dj_sogyeon1")> Public Property Sogyeon1 As String = ""
        ''' <summary>
        ''' The numbered Sogyeon sub-fields work as flags: Validate treats "0" as unchecked and any
        ''' other value as checked. A new instance therefore starts with every flag cleared.
        ''' </summary>
        <Column("dj_sogyeon1_1")> Public Property Sogyeon1_1 As String = "0"
        <Column("dj_sogyeon1_2")> Public Property Sogyeon1_2 As String = "0"
        <Column("dj_sogyeon1_3")> Public Property Sogyeon1_3 As String = "0"
        <Column("dj_sogyeon1_4")> Public Property Sogyeon1_4 As String = "0"
        <Column("dj_sogyeon1_5")> Public Property Sogyeon1_5 As String = "0"
        <Column("dj_sogyeon1_6")> Public Property Sogyeon1_6 As String = "0"
        <Column("dj_sogyeon1_7")> Public Property Sogyeon1_7 As String = "0"
        <Column("dj_sogyeon1_8")> Public Property Sogyeon1_8 As String = "0"
        <Column("dj_sogyeon1_9")> Public Property Sogyeon1_9 As String = "0"
        <Column("dj_sogyeon1_10")> Public Property Sogyeon1_10 As String = "0"
        <Column("dj_sogyeon2")> Public Property Sogyeon2 As String = ""
        <Column("dj_sogyeon2_1")> Public Property Sogyeon2_1 As String = "0"
        <Column("dj_sogyeon2_2")> Public Property Sogyeon2_2 As String = "0"
        <Column("dj_sogyeon2_3")> Public Property Sogyeon2_3 As String = "0"
        <Column("dj_sogyeon2_4")> Public Property Sogyeon2_4 As String = "0"
        <Column("dj_sogyeon2_5")> Public Property Sogyeon2_5 As String = "0"
        <Column("dj_sogyeon2_6")> Public Property Sogyeon2_6 As String = "0"
        <Column("dj_sogyeon2_7")> Public Property Sogyeon2_7 As String = "0"
        <Column("dj_sogyeon2_8")> Public Property Sogyeon2_8 As String = "0"
        <Column("dj_sogyeon2_9")> Public Property Sogyeon2_9 As String = "0"
        <Column("dj_sogyeon2_10")> Public Property Sogyeon2_10 As String = "0"
        ''' <summary>
        ''' The third Sogyeon group follows the same layout as groups 1 and 2: one selector string
        ''' plus ten "0"-default flags checked together in Validate.
        ''' </summary>
        <Column("dj_sogyeon3")> Public Property Sogyeon3 As String = ""
        <Column("dj_sogyeon3_1")> Public Property Sogyeon3_1 As String = "0"
        <Column("dj_sogyeon3_2")> Public Property Sogyeon3_2 As String = "0"
        <Column("dj_sogyeon3_3")> Public Property Sogyeon3_3 As String = "0"
        <Column("dj_sogyeon3_4")> Public Property Sogyeon3_4 As String = "0"
        <Column("dj_sogyeon3_5")> Public Property Sogyeon3_5 As String = "0"
        <Column("dj_sogyeon3_6")> Public Property Sogyeon3_6 As String = "0"
        <Column("dj_sogyeon3_7")> Public Property Sogyeon3_7 As String = "0"
        <Column("dj_sogyeon3_8")> Public Property Sogyeon3_8 As String = "0"
        <Column("dj_sogyeon3_9")> Public Property Sogyeon3_9 As String = "0"
        <Column("dj_sogyeon3_10")> Public Property Sogyeon3_10 As String = "0"
        ''' <summary>
        ''' The Etc5 flags are only examined when one of the Sogyeon selectors equals "5". Etc5_10
        ''' additionally requires Etc5_10Text when it is "1".
        ''' </summary>
        <Column("dj_etc5_1")> Public Property Etc5_1 As String = "0"
        <Column("dj_etc5_2")> Public Property Etc5_2 As String = "0"
        <Column("dj_etc5_3")> Public Property Etc5_3 As String = "0"
        <Column("dj_etc5_4")> Public Property Etc5_4 As String = "0"
        <Column("dj_etc5_5")> Public Property Etc5_5 As String = "0"
        <Column("dj_etc5_6")> Public Property Etc5_6 As String = "0"
        <Column("dj_etc5_7")> Public Property Etc5_7 As String = "0"
        <Column("dj_etc5_8")> Public Property Etc5_8 As String = "0"
        <Column("dj_etc5_9")> Public Property Etc5_9 As String = "0"
        <Column("dj_etc5_10")> Public Property Etc5_10 As String = "0"
        <Column("dj_etc5_10text")> Public Property Etc5_10Text As String = ""
        <Column("dj_pangubun")> Public Property Pangubun As String = ""
        <Column("dj_pantext")> Public Property Pantext As String = ""
        <Column("dj_memo")> Public Property Memo As String = ""
        <Column("dj_panjeung")> Public Property Panjeung As String = ""
        ''' <summary>
        ''' Reusable and Panjeung default to "" and are required only on the non-분변잠혈 page of
        ''' Validate.
        ''' </summary>
        <Column("dj_reusable")> Public Property Reusable As String = ""
        ''' <summary>
        ''' The Cancer6 flags (thirteen, counting the three 6_1 sub-flags) are checked only when
        ''' Panjeung is "6". Cancer6_11 = "1" also requires Cancer6_11Text.
        ''' </summary>
        <Column("dj_cancer6_1_1")> Public Property Cancer6_1_1 As String = "0"
        <Column("dj_cancer6_1_2")> Public Property Cancer6_1_2 As String = "0"
        <Column("dj_cancer6_1_3")> Public Property Cancer6_1_3 As String = "0"
        <Column("dj_cancer6_2")> Public Property Cancer6_2 As String = "0"
        <Column("dj_cancer6_3")> Public Property Cancer6_3 As String = "0"
        <Column("dj_cancer6_4")> Public Property Cancer6_4 As String = "0"
        <Column("dj_cancer6_5")> Public Property Cancer6_5 As String = "0"
        <Column("dj_cancer6_6")> Public Property Cancer6_6 As String = "0"
        <Column("dj_cancer6_7")> Public Property Cancer6_7 As String = "0"
        <Column("dj_cancer6_8")> Public Property Cancer6_8 As String = "0"
        <Column("dj_cancer6_9")> Public Property Cancer6_9 As String = "0"
        <Column("dj_cancer6_10")> Public Property Cancer6_10 As String = "0"
        <Column("dj_cancer6_11")> Public Property Cancer6_11 As String = "0"
        <Column("dj_cancer6_11text")> Public Property Cancer6_11Text As String = ""
        ''' <summary>
        ''' The five Etc7 flags are checked only when Panjeung is "7", and Etc7_5 = "1" also
        ''' requires Etc7_5Text.
        ''' </summary>
        <Column("dj_etc7_1")> Public Property Etc7_1 As String = "0"
        <Column("dj_etc7_2")> Public Property Etc7_2 As String = "0"
        <Column("dj_etc7_3")> Public Property Etc7_3 As String = "0"
        <Column("dj_etc7_4")> Public Property Etc7_4 As String = "0"
        <Column("dj_etc7_5")> Public Property Etc7_5 As String = "0"
        <Column("dj_etc7_5text")> Public Property Etc7_5Text As String = ""
        ''' <summary>
        ''' The four stamp fields below are excluded from both IsEqual and Validate. Indate and
        ''' Update have no initializer, so they hold the default Date value until they are set.
        ''' </summary>
        <Column("dj_inuser")> Public Property Inuser As String = ""
        <Column("dj_indate")> Public Property Indate As Date
        <Column("dj_upuser")> Public Property Upuser As String = ""
        <Column("dj_update")> Public Property Update As Date

        ''' <summary>
        ''' Value comparison over every data property except Auto, Inuser, Indate, Upuser and
        ''' Update. Two distinct instances holding the same field values return True.
        ''' </summary>
        Friend Function IsEqual(daeJang As ExamDaeJangModel) As Boolean
            ' A Nothing argument returns False instead of throwing, so callers can pass an
            ' optional record directly.
            If daeJang Is Nothing Then
                Return False
            End If

            ' VB's String "=" treats Nothing and "" as equal, so a field cleared to Nothing still
            ' matches one left at "". AndAlso stops at the first mismatching field, and a property
            ' added to the class must be added to this chain by hand or it will be ignored.
            Return Eiauto = daeJang.Eiauto AndAlso
                   Gubun = daeJang.Gubun AndAlso
                   Ymd = daeJang.Ymd AndAlso
                   Panymd = daeJang.Panymd AndAlso
                   Place = daeJang.Place AndAlso
                   Cheonggu = daeJang.Cheonggu AndAlso
                   Prior = daeJang.Prior AndAlso
                   Fee = daeJang.Fee AndAlso
                   Pwd = daeJang.Pwd AndAlso
                   Doctor = daeJang.Doctor AndAlso
                   Meonheo = daeJang.Meonheo AndAlso
                   Pandoctor = daeJang.Pandoctor AndAlso
                   Panmeonheo = daeJang.Panmeonheo AndAlso
                   Panjumin = daeJang.Panjumin AndAlso
                   Jindandoctor = daeJang.Jindandoctor AndAlso
                   Jindanmeonheo = daeJang.Jindanmeonheo AndAlso
                   Method = daeJang.Method AndAlso
                   Result = daeJang.Result AndAlso
                   Value = daeJang.Value AndAlso
                   Chamgo = daeJang.Chamgo AndAlso
                   Jojic = daeJang.Jojic AndAlso
                   Bowel = daeJang.Bowel AndAlso
                   Caecum = daeJang.Caecum AndAlso
                   Polyp = daeJang.Polyp AndAlso
                   Jeolje = daeJang.Jeolje AndAlso
                   Materials = daeJang.Materials AndAlso
                   Sogyeon1 = daeJang.Sogyeon1 AndAlso
                   Sogyeon1_1 = daeJang.Sogyeon1_1 AndAlso
                   Sogyeon1_2 = daeJang.Sogyeon1_2 AndAlso
                   Sogyeon1_3 = daeJang.Sogyeon1_3 AndAlso
                   Sogyeon1_4 = daeJang.Sogyeon1_4 AndAlso
                   Sogyeon1_5 = daeJang.Sogyeon1_5 AndAlso
                   Sogyeon1_6 = daeJang.Sogyeon1_6 AndAlso
                   Sogyeon1_7 = daeJang.Sogyeon1_7 AndAlso
                   Sogyeon1_8 = daeJang.Sogyeon1_8 AndAlso
                   Sogyeon1_9 = daeJang.Sogyeon1_9 AndAlso
                   Sogyeon1_10 = daeJang.Sogyeon1_10 AndAlso
                   Sogyeon2 = daeJang.Sogyeon2 AndAlso
                   Sogyeon2_1 = daeJang.Sogyeon2_1 AndAlso
                   Sogyeon2_2 = daeJang.Sogyeon2_2 AndAlso
                   Sogyeon2_3 = daeJang.Sogyeon2_3 AndAlso
                   Sogyeon2_4 = daeJang.Sogyeon2_4 AndAlso
                   Sogyeon2_5 = daeJang.Sogyeon2_5 AndAlso
                   Sogyeon2_6 = daeJang.Sogyeon2_6 AndAlso
                   Sogyeon2_7 = daeJang.Sogyeon2_7 AndAlso
                   Sogyeon2_8 = daeJang.Sogyeon2_8 AndAlso
                   Sogyeon2_9 = daeJang.Sogyeon2_9 AndAlso
                   Sogyeon2_10 = daeJang.Sogyeon2_10 AndAlso
                   Sogyeon3 = daeJang.Sogyeon3 AndAlso
                   Sogyeon3_1 = daeJang.Sogyeon3_1 AndAlso
                   Sogyeon3_2 = daeJang.Sogyeon3_2 AndAlso
                   Sogyeon3_3 = daeJang.Sogyeon3_3 AndAlso
                   Sogyeon3_4 = daeJang.Sogyeon3_4 AndAlso
                   Sogyeon3_5 = daeJang.Sogyeon3_5 AndAlso
                   Sogyeon3_6 = daeJang.Sogyeon3_6 AndAlso
                   Sogyeon3_7 = daeJang.Sogyeon3_7 AndAlso
                   Sogyeon3_8 = daeJang.Sogyeon3_8 AndAlso
                   Sogyeon3_9 = daeJang.Sogyeon3_9 AndAlso
                   Sogyeon3_10 = daeJang.Sogyeon3_10 AndAlso
                   Etc5_1 = daeJang.Etc5_1 AndAlso
                   Etc5_2 = daeJang.Etc5_2 AndAlso
                   Etc5_3 = daeJang.Etc5_3 AndAlso
                   Etc5_4 = daeJang.Etc5_4 AndAlso
                   Etc5_5 = daeJang.Etc5_5 AndAlso
                   Etc5_6 = daeJang.Etc5_6 AndAlso
                   Etc5_7 = daeJang.Etc5_7 AndAlso
                   Etc5_8 = daeJang.Etc5_8 AndAlso
                   Etc5_9 = daeJang.Etc5_9 AndAlso
                   Etc5_10 = daeJang.Etc5_10 AndAlso
                   Etc5_10Text = daeJang.Etc5_10Text AndAlso
                   Pangubun = daeJang.Pangubun AndAlso
                   Pantext = daeJang.Pantext AndAlso
                   Memo = daeJang.Memo AndAlso
                   Panjeung = daeJang.Panjeung AndAlso
                   Reusable = daeJang.Reusable AndAlso
                   Cancer6_1_1 = daeJang.Cancer6_1_1 AndAlso
                   Cancer6_1_2 = daeJang.Cancer6_1_2 AndAlso
                   Cancer6_1_3 = daeJang.Cancer6_1_3 AndAlso
                   Cancer6_2 = daeJang.Cancer6_2 AndAlso
                   Cancer6_3 = daeJang.Cancer6_3 AndAlso
                   Cancer6_4 = daeJang.Cancer6_4 AndAlso
                   Cancer6_5 = daeJang.Cancer6_5 AndAlso
                   Cancer6_6 = daeJang.Cancer6_6 AndAlso
                   Cancer6_7 = daeJang.Cancer6_7 AndAlso
                   Cancer6_8 = daeJang.Cancer6_8 AndAlso
                   Cancer6_9 = daeJang.Cancer6_9 AndAlso
                   Cancer6_10 = daeJang.Cancer6_10 AndAlso
                   Cancer6_11 = daeJang.Cancer6_11 AndAlso
                   Cancer6_11Text = daeJang.Cancer6_11Text AndAlso
                   Etc7_1 = daeJang.Etc7_1 AndAlso
                   Etc7_2 = daeJang.Etc7_2 AndAlso
                   Etc7_3 = daeJang.Etc7_3 AndAlso
                   Etc7_4 = daeJang.Etc7_4 AndAlso
                   Etc7_5 = daeJang.Etc7_5 AndAlso
                   Etc7_5Text = daeJang.Etc7_5Text
        End Function

        ''' <summary>
        ''' The result comes entirely from ConvertModule.DeepCopyClass applied to this instance.
        ''' Since IsEqual compares values, a copy and its source compare equal until one of them is
        ''' edited.
        ''' </summary>
        Public Function DeepCopy() As ExamDaeJangModel
            Return ConvertModule.DeepCopyClass(Me)
        End Function

        ''' <summary>
        ''' Checks run top to bottom and throw on the first failure, so only one CancerException is
        ''' ever raised per call. Each message starts with cancerTypeName and carries its own
        ''' WiEErrorType. Reordering the checks changes which field is reported first when several
        ''' are missing.
        ''' </summary>
        Public Sub Validate(page As Sub대장암SelPage)
            ' Holds whether the 분변잠혈 page is being validated. It selects the branch at the If
            ' below and also drives the label choice on the next line.
            Dim [boolean] = page = Sub대장암SelPage.분변잠혈
            ' Only two labels exist: the 분변잠혈 page gets the first string, and every other
            ' Sub대장암SelPage value gets the second.
            Dim cancerTypeName As String = If(page = Sub대장암SelPage.분변잠혈, "대장암(분변잠혈검사)", "대장암(내시경)")

            ' These nine checks run for both pages, before the branch, and cover the place, the
            ' two dates, the three doctor-related name and licence pairs, and Pangubun.
            If StringModule.IsEmpty(Place) Then Throw New CancerException($"{cancerTypeName} [검진장소]를 확인해주세요.", CancerException.WiEErrorType.검진구분)
            If StringModule.IsEmpty(Ymd) Then Throw New CancerException($"{cancerTypeName} [검진일자]를 확인해주세요.", CancerException.WiEErrorType.문제없음)
            If StringModule.IsEmpty(Panymd) Then Throw New CancerException($"{cancerTypeName} [판정일자]를 확인해주세요.", CancerException.WiEErrorType.진단의사)
            If StringModule.IsEmpty(Doctor) Then Throw New CancerException($"{cancerTypeName} [검사의사 이름]을 확인해주세요.", CancerException.WiEErrorType.판정내용)
            If StringModule.IsEmpty(Meonheo) Then Throw New CancerException($"{cancerTypeName} [검사의사 면허번호]를 확인해주세요.", CancerException.WiEErrorType.조직)
            If StringModule.IsEmpty(Pandoctor) Then Throw New CancerException($"{cancerTypeName} [판정의사 이름]을 확인해주세요.", CancerException.WiEErrorType.진단면허)
            If StringModule.IsEmpty(Panmeonheo) Then Throw New CancerException($"{cancerTypeName} [판정의사 면허번호]를 확인해주세요.", CancerException.WiEErrorType.의사)
            If StringModule.IsEmpty(Panjumin) Then Throw New CancerException($"{cancerTypeName} [판정의사 주민번호]를 확인해주세요.", CancerException.WiEErrorType.면허)
            If StringModule.IsEmpty(Pangubun) Then Throw New CancerException($"{cancerTypeName} [판정구분]을 확인해주세요.", CancerException.WiEErrorType.검진일자)
            ' The 분변잠혈 branch only requires Method and Result, plus Value and Chamgo when Method
            ' is "2". Every other field between here and the End If is ignored for this page.
            If [boolean] Then
                If StringModule.IsEmpty(Method) Then Throw New CancerException($"{cancerTypeName} [검사방법]을 확인해주세요.", CancerException.WiEErrorType.판정주민번호)
                If StringModule.IsEmpty(Result) Then Throw New CancerException($"{cancerTypeName} [검사결과]를 확인해주세요.", CancerException.WiEErrorType.판독의뢰여부)

                ' Example: Method = "1" with an empty Value passes, while Method = "2" with an
                ' empty Value throws at the next line.
                If Method = "2" Then
                    If StringModule.IsEmpty(Value) Then Throw New CancerException($"{cancerTypeName} [검사결과수치]를 확인해주세요.", CancerException.WiEErrorType.장애인안전편의관리)
                    If StringModule.IsEmpty(Chamgo) Then Throw New CancerException($"{cancerTypeName} [참고치]을 확인해주세요.", CancerException.WiEErrorType.소견1)
                End If
            Else
                ' Non-분변잠혈 branch. It checks the Jindan pair first, then Jojic, Bowel and Caecum,
                ' in that order.
                If StringModule.IsEmpty(Jindandoctor) Then Throw New CancerException($"{cancerTypeName} [진단의사 이름]을 확인해주세요.", CancerException.WiEErrorType.판정의사)
                If StringModule.IsEmpty(Jindanmeonheo) Then Throw New CancerException($"{cancerTypeName} [진단의사 면허번호]를 확인해주세요.", CancerException.WiEErrorType.판정면허)

                If StringModule.IsEmpty(Jojic) Then Throw New CancerException($"{cancerTypeName} [조직검사]를 확인해주세요.", CancerException.WiEErrorType.판정구분)
                If StringModule.IsEmpty(Bowel) Then Throw New CancerException($"{cancerTypeName} [장정결도]을 확인해주세요.", CancerException.WiEErrorType.소견1_1)
                If StringModule.IsEmpty(Caecum) Then Throw New CancerException($"{cancerTypeName} [맹장삽입여부]을 확인해주세요.", CancerException.WiEErrorType.소견1_2)

                ' The nested single-line If makes Polyp required only when at least one of
                ' Sogyeon1, Sogyeon2 or Sogyeon3 equals "2". Otherwise Polyp may stay empty.
                If Sogyeon1 = "2" OrElse Sogyeon2 = "2" OrElse Sogyeon3 = "2" Then If StringModule.IsEmpty(Polyp) Then Throw New CancerException($"{cancerTypeName} [대장용종]을 확인해주세요.", CancerException.WiEErrorType.소견1_3)

                If StringModule.IsEmpty(Jeolje) Then Throw New CancerException($"{cancerTypeName} [절제처치]를 확인해주세요.", CancerException.WiEErrorType.소견1_4)
                If StringModule.IsEmpty(Materials) Then Throw New CancerException($"{cancerTypeName} [전처치재료]를 확인해주세요.", CancerException.WiEErrorType.소견1_5)

                ' At least one of the three Sogyeon selectors must be filled in. The per-group
                ' flag checks that follow assume this has already passed.
                If StringModule.IsEmpty(Sogyeon1) AndAlso StringModule.IsEmpty(Sogyeon2) AndAlso StringModule.IsEmpty(Sogyeon3) Then Throw New CancerException($"{cancerTypeName} [관찰소견1~3]중 한개 이상 선택해주세요.", CancerException.WiEErrorType.소견1_6)

                ' A filled selector needs at least one of its ten flags to differ from "0".
                ' Example: Sogyeon1 = "3" with all ten Sogyeon1_n at "0" throws here, and setting
                ' Sogyeon1_4 = "1" lets it pass. An empty selector skips its group because the Not
                ' IsEmpty test short-circuits.
                If Not StringModule.IsEmpty(Sogyeon1) AndAlso Sogyeon1_1 = "0" AndAlso Sogyeon1_2 = "0" AndAlso Sogyeon1_3 = "0" AndAlso Sogyeon1_4 = "0" AndAlso Sogyeon1_5 = "0" AndAlso Sogyeon1_6 = "0" AndAlso Sogyeon1_7 = "0" AndAlso Sogyeon1_8 = "0" AndAlso Sogyeon1_9 = "0" AndAlso Sogyeon1_10 = "0" Then Throw New CancerException($"{cancerTypeName} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견1_6)
                ' Same rule for the second group, checked only when Sogyeon2 is filled.
                If Not StringModule.IsEmpty(Sogyeon2) AndAlso Sogyeon2_1 = "0" AndAlso Sogyeon2_2 = "0" AndAlso Sogyeon2_3 = "0" AndAlso Sogyeon2_4 = "0" AndAlso Sogyeon2_5 = "0" AndAlso Sogyeon2_6 = "0" AndAlso Sogyeon2_7 = "0" AndAlso Sogyeon2_8 = "0" AndAlso Sogyeon2_9 = "0" AndAlso Sogyeon2_10 = "0" Then Throw New CancerException($"{cancerTypeName} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견1_7)
                ' Same rule for the third group, checked only when Sogyeon3 is filled.
                If Not StringModule.IsEmpty(Sogyeon3) AndAlso Sogyeon3_1 = "0" AndAlso Sogyeon3_2 = "0" AndAlso Sogyeon3_3 = "0" AndAlso Sogyeon3_4 = "0" AndAlso Sogyeon3_5 = "0" AndAlso Sogyeon3_6 = "0" AndAlso Sogyeon3_7 = "0" AndAlso Sogyeon3_8 = "0" AndAlso Sogyeon3_9 = "0" AndAlso Sogyeon3_10 = "0" Then Throw New CancerException($"{cancerTypeName} [관찰소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견1_8)

                ' Any selector equal to "5" pulls in the Etc5 checks. Example: Sogyeon2 = "5" with
                ' all Etc5 flags at "0" throws at the next line even if Sogyeon1 is something
                ' else.
                If Sogyeon1 = "5" OrElse Sogyeon2 = "5" OrElse Sogyeon3 = "5" Then
                    If Etc5_1 = "0" AndAlso Etc5_2 = "0" AndAlso Etc5_3 = "0" AndAlso Etc5_4 = "0" AndAlso Etc5_5 = "0" AndAlso Etc5_6 = "0" AndAlso Etc5_7 = "0" AndAlso Etc5_8 = "0" AndAlso Etc5_9 = "0" AndAlso Etc5_10 = "0" Then Throw New CancerException($"{cancerTypeName} [기타소견]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견2)

                    ' A checked tenth Etc5 flag needs its free-text field. The comparison is
                    ' against "1" exactly, not "not 0".
                    If Etc5_10 = "1" Then
                        If StringModule.IsEmpty(Etc5_10Text) Then Throw New CancerException($"{cancerTypeName} [기타사항 내용]을 입력해주세요.", CancerException.WiEErrorType.소견2_1)
                    End If
                End If

                ' Pantext is required only when Pangubun is "5", and only on this non-분변잠혈 branch.
                ' On the 분변잠혈 page, Pangubun "5" with empty Pantext passes.
                If Pangubun = "5" Then
                    If StringModule.IsEmpty(Pantext) Then Throw New CancerException($"{cancerTypeName} [판정내용]을 확인해주세요.", CancerException.WiEErrorType.검진장소)
                End If

                ' Panjeung and Reusable must both be filled before the Panjeung-specific checks
                ' below run.
                If StringModule.IsEmpty(Panjeung) Then Throw New CancerException($"{cancerTypeName} [판정]을 확인해주세요.", CancerException.WiEErrorType.소견2_3)
                If StringModule.IsEmpty(Reusable) Then Throw New CancerException($"{cancerTypeName} [포셉]을 확인해주세요.", CancerException.WiEErrorType.소견2_4)

                ' Only "6" and "7" trigger extra checks, and any other filled Panjeung value needs
                ' nothing more.
                If Panjeung = "6" Then
                    ' Requires at least one of the thirteen Cancer6 flags to differ from "0".
                    ' Example: all at "0" throws, while Cancer6_3 = "1" passes.
                    If Cancer6_1_1 = "0" AndAlso Cancer6_1_2 = "0" AndAlso Cancer6_1_3 = "0" AndAlso Cancer6_2 = "0" AndAlso Cancer6_3 = "0" AndAlso Cancer6_4 = "0" AndAlso Cancer6_5 = "0" AndAlso Cancer6_6 = "0" AndAlso Cancer6_7 = "0" AndAlso Cancer6_8 = "0" AndAlso Cancer6_9 = "0" AndAlso Cancer6_10 = "0" AndAlso Cancer6_11 = "0" Then Throw New CancerException($"위암(내시경) 조직진단 [6. 암]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견2_3)

                    If Cancer6_11 = "1" Then
                        ' Only Cancer6_11 = "1" makes its text mandatory. Other non-"0" values of
                        ' Cancer6_11 satisfy the flag check above without requiring the text.
                        If StringModule.IsEmpty(Cancer6_11Text) Then Throw New CancerException($"{cancerTypeName} [6. 암 직접기입 내용]를 확인해주세요.", CancerException.WiEErrorType.소견2_3)
                    End If
                ElseIf Panjeung = "7" Then
                    ' Requires at least one of the five Etc7 flags to differ from "0" when
                    ' Panjeung is "7".
                    If Etc7_1 = "0" AndAlso Etc7_2 = "0" AndAlso Etc7_3 = "0" AndAlso Etc7_4 = "0" AndAlso Etc7_5 = "0" Then Throw New CancerException($"위암(내시경) 조직진단 [7. 기타사항]을 한개 이상 체크해주세요.", CancerException.WiEErrorType.소견2_3)

                    ' The nested single-line If makes Etc7_5Text required only when Etc7_5 is
                    ' exactly "1".
                    If Etc7_5 = "1" Then If StringModule.IsEmpty(Etc7_5Text) Then Throw New CancerException($"{cancerTypeName} [7. 기타사항 직접기입 내용]를 확인해주세요.", CancerException.WiEErrorType.소견2_3)
                End If
            End If
            ' These four checks run after either branch, so both pages require them. A page that
            ' passes everything above can still fail here.
            If StringModule.IsEmpty(Memo) Then Throw New CancerException($"{cancerTypeName} [권고사항]를 확인해주세요.", CancerException.WiEErrorType.소견2_2)
            ' Cheonggu and Prior default to "0" rather than "", so these checks act on whatever
            ' value the caller has set on those properties.
            If StringModule.IsEmpty(Cheonggu) Then Throw New CancerException($"{cancerTypeName} [조직검사 별도 청구]를 확인해주세요.", CancerException.WiEErrorType.검사방법)
            If StringModule.IsEmpty(Prior) Then Throw New CancerException($"{cancerTypeName} [기존대장암환자]를 확인해주세요.", CancerException.WiEErrorType.PACS요청)
            ' Fee is the last field checked. Passing this line means the record satisfied every
            ' rule for the given page, and the Sub returns without a value.
            If StringModule.IsEmpty(Fee) Then Throw New CancerException($"{cancerTypeName} [상담료]을 확인해주세요.", CancerException.WiEErrorType.판정일자)

        End Sub
    End Class
End Namespace
