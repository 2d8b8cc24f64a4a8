' Converts between screen values, stored codes and display text for an exam workflow. It turns
' checkbox state into "1"/"0" flags, loose strings into numbers (zero or the type default when
' parsing fails), and raw digit strings into dashed phone numbers. Most of the module maps an exam
' type code (yuhyung such as A0, C1, D1 to D7, ZZ), often with a sebu code, to names, status text,
' result colours and category codes, reading per-exam state from ExamStatusModel.
' ChangeGumjinGubun and ChangeGumJinYuhyung produce the codes that
' ChangeGumjinGubunByGumJinYuhyung reads back. SaveStatusPr and the two SaveAll routines send a
' value to a per-exam save routine chosen by the same codes, and the module keeps no state of its
' own.
Imports tallaLia.Models

Module ConvertModule
    ''' <summary>
    ''' Extension on a DevExpress CheckEdit that gives the "1"/"0" flag form, the inverse of SetChk.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function GetChk(check As DevExpress.XtraEditors.CheckEdit) As String
        Return If(check.Checked, "1", "0")
    End Function

    ''' <summary>
    ''' Same flag encoding as GetChk, but for a plain Boolean.
    ''' </summary>
    Public Function Checked(chk As Boolean) As String
        Return If(chk, "1", "0")
    End Function

    ''' <summary>
    ''' Only the exact string "1" is True. "0", " 1", "true", an empty string and Nothing all give
    ''' False.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function SetChk(check As String) As Boolean
        Return If(check = "1", True, False)
    End Function

    ''' <summary>
    ''' Like SetChk but tests for "2", so a field holding "1" reads False here and True in SetChk.
    ''' </summary>
    Public Function SetCancerChk(check As String) As Boolean
        Return If(check = "2", True, False)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object: Nothing when input is Nothing or equals "0",
    ''' otherwise its text.
    ''' </summary>
    Public Function ConvertEmpty(input As Object)
        Return If(input IsNot Nothing AndAlso input <> "0", input.ToString(), Nothing)
    End Function

    ''' <summary>
    ''' Each supported T is parsed with its own TryParse. The parsed value goes through an untyped
    ''' lambda, so it is boxed, and Convert.ChangeType plus the return cast turn it back into T.
    ''' </summary>
    Public Function ParseAny(Of T)(value As String) As T
        Dim numericFunction = Function(outValue)
                                  Return Convert.ChangeType(outValue, GetType(T))
                              End Function

        ' Only Integer, Double, Boolean, Date and Decimal are handled. Any other T, such as
        ' String, skips every branch and reaches the final Nothing.
        If GetType(T) = GetType(Integer) Then
            Dim outValue As Integer
            ' TryParse uses the current culture's number and date formats. "1.5" as Integer fails,
            ' and "1,5" as Double depends on that culture.
            If Integer.TryParse(value, outValue) Then
                Return numericFunction(outValue)
            End If
        ElseIf GetType(T) = GetType(Double) Then
            Dim outValue As Double
            If Double.TryParse(value, outValue) Then
                Return numericFunction(outValue)
            End If
        ElseIf GetType(T) = GetType(Boolean) Then
            Dim outValue As Boolean
            If Boolean.TryParse(value, outValue) Then
                Return numericFunction(outValue)
            End If
        ElseIf GetType(T) = GetType(Date) Then
            Dim outValue As Date
            If Date.TryParse(value, outValue) Then
                Return numericFunction(outValue)
            End If
        ElseIf GetType(T) = GetType(Decimal) Then
            Dim outValue As Decimal
            If Decimal.TryParse(value, outValue) Then
                Return numericFunction(outValue)
            End If
        Else
        End If

        ' On failure or an unsupported type, Nothing becomes Default(T): 0 for the numeric types,
        ' False for Boolean, Date.MinValue for Date, Nothing for reference types. A failed parse
        ' cannot be told apart from a real zero or False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, empty text, decimals such as "12.5", and values beyond Integer range
    ''' such as "3000000000".
    ''' </summary>
    Public Function ParseInteger(value As String) As Integer
        Dim intValue As Integer
        If Integer.TryParse(value, intValue) Then
            Return intValue
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Extension counterpart of ParseInteger for Decimal. Unparseable text gives 0, and the culture
    ''' decides whether "." or "," is the decimal mark.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function ParseDecimal(value As String) As Decimal
        Dim intValue As Decimal
        If Decimal.TryParse(value, intValue) Then
            Return intValue
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Blanks out values that are numerically zero and keeps the original text otherwise. Dots are
    ''' stripped only for the test, so "0.00" becomes "000", parses to 0 and returns "". "1.5"
    ''' becomes "15" and returns "1.5" unchanged.
    ''' </summary>
    Public Function ConvertToEmpty(value As String) As String
        Dim intValue = ParseInteger(Replace(value, ".", ""))
        ' Unparseable input also lands here, because ParseInteger returns 0 on failure. "abc",
        ' "1,000" and an overflowing "99999999999" all come back as "".
        If intValue = 0 Then
            Return ""
        End If
        Return value
    End Function

    ''' <summary>
    ''' Keeps the first seven characters and pads with six zeros. "9001011234567" gives
    ''' "9001011000000". A shorter string keeps all it has, so "12345" gives "12345000000".
    ''' </summary>
    Public Function FormatJuminBrith(jumin As String)
        ' Any input longer than 13 characters gives "" instead of a padded value.
        If jumin.Length <= 13 Then
            Return Microsoft.VisualBasic.Left(jumin, 7) + "000000"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Extension that strips separator characters and then inserts dashes by total length. Spaces
    ''' and letters are not stripped and count toward the length.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Function FormatPhoneNumber(phoneNumber As String) As String
        'foreach To avoid Extra Characters
        phoneNumber = phoneNumber.Replace("-", "").Replace(",", "").Replace(".", "").Replace("/", "").Replace("\", "")
        ' A string made only of separators, such as "--", is empty after stripping and returns
        ' Nothing rather than "".
        If String.IsNullOrEmpty(phoneNumber) Then
            Return Nothing
        End If

        ' The second Insert index in every case includes the first dash, so it is the first
        ' group's length plus the second group's length plus one.
        Select Case (phoneNumber.Length)
            Case 7
                ' "1234567" gives "123-4567".
                Return phoneNumber.Insert(3, "-")
            Case 10
                ' The second insert index counts the first dash. "0311234567" gives
                ' "031-123-4567", and an 11-digit "01012345678" gives "010-1234-5678".
                Return phoneNumber.Insert(3, "-").Insert(7, "-")
            Case 11
                ' An 11-character value starting with "00" splits 2-3-6, so "00123456789" gives
                ' "00-123-456789".
                If phoneNumber.StartsWith("00") Then
                    Return phoneNumber.Insert(2, "-").Insert(6, "-")
                End If
                Return phoneNumber.Insert(3, "-").Insert(8, "-")
            Case 12
                ' 12 characters split 2-4-6, so "021234567890" gives "02-1234-567890".
                Return phoneNumber.Insert(2, "-").Insert(7, "-")
            Case 13
                ' 13 characters split 3-3-7, so "0101234567890" gives "010-123-4567890".
                Return phoneNumber.Insert(3, "-").Insert(7, "-")
            Case 14
                ' 14 characters split 4-3-7, so "01234567890123" gives "0123-456-7890123".
                Return phoneNumber.Insert(4, "-").Insert(8, "-")
            Case Else
        End Select

        ' Lengths not listed, such as 8 or 15, return the stripped text with no dashes.
        Return phoneNumber
    End Function


    ''' <summary>
    ''' 클래스 객체 복사
    ''' </summary>
    Public Function DeepCopyClass(Of T As Class)(data As T) As T
        ' Copies by JSON round trip, so only members Json.NET serializes by default (public
        ' properties and fields) reach the copy. Private state is lost. With default settings, an
        ' object graph that refers back to itself throws a self-referencing loop error.
        Dim jsonString As String = Newtonsoft.Json.JsonConvert.SerializeObject(data)
        ' Passing Nothing serializes to "null" and deserializes back to Nothing.
        Dim cloneObj As T = Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(jsonString)
        Return cloneObj
    End Function

    ''' <summary>
    ''' Picks a result colour from the exam type and its per-exam status. Each branch tests status
    ''' codes in order, and the first true check wins.
    ''' </summary>
    Public Function ChangeResultColor(yuhyung As String, status As ExamStatusModel, sebu As String) As System.Drawing.Color
        ' Starts as Color.Empty. It is returned unchanged for E, F, P, Q and R codes, for unknown
        ' codes, and for D-type statuses that match none of 0 to 40.
        Dim rslt As System.Drawing.Color
        Dim cmplt = System.Drawing.Color.Red                              '#항목판정완료(파일생성 이전)
        Dim fnsh As System.Drawing.Color = System.Drawing.Color.FromArgb(27, 27, 27)                       '#문진완료(판정대기)
        Dim cncl = System.Drawing.Color.Blue                             '#파일 생성후 판정수정
        Dim accl = System.Drawing.Color.CadetBlue								'# 부분취소
        Dim comp = System.Drawing.Color.Green                                '### 파일생성(결과완료) -160502
        Dim scnfrm = System.Drawing.Color.DarkOrange

        ' UCase makes the code match case-insensitively, so "d1" behaves like "D1".
        Select Case UCase(yuhyung)
            Case "A0", "A5"
                ' For A0/A5, status 10 gives two colours depending on Gengumsa. Any status outside
                ' 0 to 30 falls to the Else colour, cmplt.
                If status.IsGeneralStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsGeneralStatus(10) AndAlso Not status.Gengumsa Then
                    rslt = fnsh
                ElseIf status.IsGeneralStatus(10) AndAlso status.Gengumsa Then
                    rslt = accl
                ElseIf status.IsGeneralStatus(20) Then
                    rslt = cncl

                ElseIf status.IsGeneralStatus(30) Then
                    rslt = comp
                Else
                    rslt = cmplt
                End If

            ' C1 and ZZ also send every status outside 0 to 30 to cmplt through Else. The D types
            ' use cmplt only for an explicit 40.
            Case "C1"


                If status.IsOralStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsOralStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsOralStatus(20) Then
                    rslt = cncl
                ElseIf status.IsOralStatus(30) Then
                    rslt = comp
                Else
                    rslt = cmplt
                End If
            Case "D1"
                ' The sebu split matches ConvertStatusName and SaveStatusPr: "04" reads the
                ' WiJoyeong state and any other sebu, including "", reads WiNaesigyeong.
                If sebu = "04" Then
                    If status.IsWiJoyeongStatus(0) Then
                        rslt = scnfrm
                    ElseIf status.IsWiJoyeongStatus(10) Then
                        rslt = fnsh
                    ElseIf status.IsWiJoyeongStatus(20) Then
                        rslt = cncl
                    ElseIf status.IsWiJoyeongStatus(30) Then
                        rslt = comp
                    ElseIf status.IsWiJoyeongStatus(40) Then
                        rslt = cmplt
                    End If
                Else
                    If status.IsWiNaesigyeongStatus(0) Then
                        rslt = scnfrm
                    ElseIf status.IsWiNaesigyeongStatus(10) Then
                        rslt = fnsh
                    ElseIf status.IsWiNaesigyeongStatus(20) Then
                        rslt = cncl
                    ElseIf status.IsWiNaesigyeongStatus(30) Then
                        rslt = comp
                    ElseIf status.IsWiNaesigyeongStatus(40) Then
                        rslt = cmplt
                    End If
                End If
            Case "D2"
                ' D2 splits on sebu "05" the same way: DaegangBunbyeon for "05",
                ' DaegangNaesigyeong otherwise.
                If sebu = "05" Then
                    If status.IsDaegangBunbyeonStatus(0) Then
                        rslt = scnfrm
                    ElseIf status.IsDaegangBunbyeonStatus(10) Then
                        rslt = fnsh
                    ElseIf status.IsDaegangBunbyeonStatus(20) Then
                        rslt = cncl
                    ElseIf status.IsDaegangBunbyeonStatus(30) Then
                        rslt = comp
                    ElseIf status.IsDaegangBunbyeonStatus(40) Then
                        rslt = cmplt
                    End If
                Else

                    If status.IsDaegangNaesigyeongStatus(0) Then
                        rslt = scnfrm
                    ElseIf status.IsDaegangNaesigyeongStatus(10) Then
                        rslt = fnsh
                    ElseIf status.IsDaegangNaesigyeongStatus(20) Then
                        rslt = cncl
                    ElseIf status.IsDaegangNaesigyeongStatus(30) Then
                        rslt = comp
                    ElseIf status.IsDaegangNaesigyeongStatus(40) Then
                        rslt = cmplt
                    End If
                End If
            Case "D3"
                If status.IsYubangStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsYubangStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsYubangStatus(20) Then
                    rslt = cncl
                ElseIf status.IsYubangStatus(30) Then
                    rslt = comp
                ElseIf status.IsYubangStatus(40) Then
                    rslt = cmplt
                End If
            Case "D4"
                If status.IsGanUpStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsGanUpStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsGanUpStatus(20) Then
                    rslt = cncl
                ElseIf status.IsGanUpStatus(30) Then
                    rslt = comp
                ElseIf status.IsGanUpStatus(40) Then
                    rslt = cmplt
                End If
            Case "D5"
                If status.IsWombStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsWombStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsWombStatus(20) Then
                    rslt = cncl
                ElseIf status.IsWombStatus(30) Then
                    rslt = comp
                ElseIf status.IsWombStatus(40) Then
                    rslt = cmplt
                End If
            Case "D6"
                If status.IsGanDownStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsGanDownStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsGanDownStatus(20) Then
                    rslt = cncl
                ElseIf status.IsGanDownStatus(30) Then
                    rslt = comp
                ElseIf status.IsGanDownStatus(40) Then
                    rslt = cmplt
                End If

            Case "D7"
                If status.IsPyeStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsPyeStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsPyeStatus(20) Then
                    rslt = cncl
                ElseIf status.IsPyeStatus(30) Then
                    rslt = comp
                ElseIf status.IsPyeStatus(40) Then
                    rslt = cmplt
                End If


            ' These Case lines have no body, and VB does not fall through to the next Case, so
            ' these codes return Color.Empty.
            Case "E1"
            Case "E2"
            Case "E3"
            Case "E4"
            Case "E5"
            Case "E6"
            Case "E7"


            Case "F1"
            Case "F2"
            Case "F3"
            Case "F4"


            Case "P1"
            Case "Q1"
            Case "R1"

            ' Only "ZZ" reaches the LifeStyle checks. The empty Case lines above it do not flow
            ' into it.
            Case "ZZ"
                If status.IsLifeStyleStatus(0) Then
                    rslt = scnfrm
                ElseIf status.IsLifeStyleStatus(10) Then
                    rslt = fnsh
                ElseIf status.IsLifeStyleStatus(20) Then
                    rslt = cncl
                ElseIf status.IsLifeStyleStatus(30) Then
                    rslt = comp
                Else
                    rslt = cmplt
                End If

        End Select
        Return rslt
    End Function

    ''' <summary>
    ''' "0" and any unknown value, including Nothing, share the same label. "2" and "3" here map to
    ''' different labels than in ConvertJupsuProgress.
    ''' </summary>
    Public Function ChangeGeneralStatus(Status As String) As String
        Dim res As String

        Select Case Status
            Case "0"
                res = "미입력"
            Case "1"
                res = "작성중"
            Case "2"
                res = "판정완료"
            Case "3"
                res = "결과확정"
            Case "4"
                res = "파일생성"
            Case Else
                res = "미입력"

        End Select
        Return res
    End Function

    ''' <summary>
    ''' Bands are half-open on the upper side, so 23.0 falls in the third band and 22.99 in the
    ''' second.
    ''' </summary>
    Public Function GetBMIResult(bmi As Double) As String
        Dim statusText As String

        If bmi < 18.5 Then
            statusText = "저체중"
        ElseIf bmi >= 18.5 AndAlso bmi < 23.0 Then
            statusText = "정상"
        ElseIf bmi >= 23.0 AndAlso bmi < 25.0 Then
            statusText = "과체중"
        ElseIf bmi >= 25.0 AndAlso bmi < 30.0 Then
            statusText = "비만"
        ElseIf bmi >= 30.0 AndAlso bmi < 35.0 Then
            statusText = "비만 2단계"
        ElseIf bmi >= 35.0 Then
            statusText = "비만 3단계"
        Else
            statusText = ""
        End If

        Return statusText
    End Function

    ''' <summary>
    ''' Exactly 10 falls in the first band and exactly 20 in the third. NaN fails every comparison
    ''' and gives "".
    ''' </summary>
    Public Function EvaluateLegFunctionality(timeTaken As Double) As String
        Dim evaluation As String

        If timeTaken <= 10 Then
            evaluation = "정상"
        ElseIf timeTaken > 10 AndAlso timeTaken < 20 Then
            evaluation = "주의"
        ElseIf timeTaken >= 20 Then
            evaluation = "비정상"
        Else
            evaluation = ""
        End If

        Return evaluation
    End Function

    ''' <summary>
    ''' Reads the codes produced by ChangeGumjinGubun (gubun) and ChangeGumJinYuhyung (yuhyung).
    ''' A0/A5 become "01"/"11", which splits on targetgubun, and ZZ becomes "01"/"12".
    ''' </summary>
    Public Function ChangeGumjinGubunByGumJinYuhyung(gubun As String, yuhyung As String, targetgubun As String) As String
        Dim rlst As String
        Select Case UCase(gubun)
            Case "01"
                ' yuhyung is compared as-is, and targetgubun must match the literal text exactly
                ' for the first name.
                If yuhyung = "11" Then
                    If targetgubun = "의료급여" Then
                        rlst = "생애검진"
                    Else
                        rlst = "일반검진"
                    End If
                ElseIf yuhyung = "12" Then
                    rlst = "생활습관"
                Else
                    rlst = "건강검진"
                End If

            Case "04"
                rlst = "암검진"
            Case "05"
                rlst = "의료급여암"
            Case "06"
                rlst = "구강검진"
            Case Else
                rlst = "건강검진"
        End Select
        Return rlst
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object holding a String. The labels for "2" and
    ''' "3" differ from ChangeGumjinGubun's neighbour ChangeGeneralStatus, so the two functions are
    ''' not interchangeable.
    ''' </summary>
    Public Function ConvertJupsuProgress(Progress As String)
        Dim res

        Select Case Progress
            Case "0"
                res = "미입력"
            Case "1"
                res = "작성중"
            Case "2"
                res = "결과확정"
            Case "3"
                res = "파일생성"
            Case "4"
                res = "파일삭제"
            Case "5"
                res = "완료"
            Case Else
                res = "미입력"
        End Select
        Return res
    End Function

    ''' <summary>
    ''' Returns Object holding a String, with "" for unknown codes. Codes are matched
    ''' case-insensitively through UCase.
    ''' </summary>
    Public Function ConvertGumJinName(yuhyung As String, sebu As String)
        Dim rslt

        Select Case UCase(yuhyung)
            Case "A0"
                rslt = "일반검진"
            Case "A5"
                rslt = "생애검진"
            Case "C1"
                rslt = "구강검진"
            Case "B0"
                rslt = "생애전환"
            Case "D1"
                ' For D1 and D2, IsEmpty picks the unqualified name. "04" (D1) or "05" (D2) picks
                ' the first sub-type name, and any other sebu gives the other sub-type name.
                If IsEmpty(sebu) Then
                    rslt = "위암"
                ElseIf sebu = "04" Then
                    rslt = "위암(조영)"
                Else
                    rslt = "위암(내시경)"
                End If
            Case "D2"
                If IsEmpty(sebu) Then
                    rslt = "대장암"
                ElseIf sebu = "05" Then
                    rslt = "대장암(잠혈)"
                Else
                    rslt = "대장암(내시경)"
                End If
            Case "D3"
                rslt = "유방암"
            Case "D4"
                rslt = "간암상반기"
            Case "D5"
                rslt = "자궁경부암"
            Case "D6"
                rslt = "간암하반기"
            Case "D7"
                rslt = "폐암"


            Case "E1"
                rslt = "영유아 4개월 (생후 4~6개월)"
            Case "E2"
                rslt = "영유아 9개월 (생후 9~12개월)"
            Case "E3"
                rslt = "영유아 2세 (생후 18~24개월)"
            Case "E4"
                rslt = "영유아 3세 (생후 30~36개월)"
            Case "E5"
                rslt = "영유아 4세 (생후 42~48개월)"
            Case "E6"
                rslt = "영유아 5세 (생후 54~60개월)"
            Case "E7"
                rslt = "영유아 6세 (생후 66~71개월)"


            Case "F1"
                rslt = "영유아 구강 2세 (생후 18~29개월)"
            Case "F2"
                rslt = "영유아 구강 4세(생후 42~53개월)"
            Case "F3"
                rslt = "영유아 구강 5세(생후 54~65개월)"
            Case "F4"
                rslt = "영유아 구강 3세(생후30~41개월)"


            Case "P1"
                rslt = "일반검진(학교밖청소년)"
            Case "Q1"
                rslt = "구강검진(학교밖청소년)"
            Case "R1"
                rslt = "자궁경부암(학교밖청소년)"

            Case "ZZ"
                rslt = "연령별세부검사"

            Case Else
                rslt = ""

        End Select
        Return rslt

    End Function


    ''' <summary>
    ''' Returns an Object holding status text. Branches follow the same code and sebu split as
    ''' ChangeResultColor but add an explicit 40 and an Else for every exam. A0/A5 status 10 splits
    ''' on Gengumsa here too.
    ''' </summary>
    Public Function ConvertStatusName(yuhyung As String, status As ExamStatusModel, sebuCode As String)

        ' A missing status model gives "" before any exam code is examined. ChangeResultColor has
        ' no such guard.
        If status Is Nothing Then
            Return ""
        End If
        Select Case UCase(yuhyung)
            Case "A0", "A5"
                If status.IsGeneralStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsGeneralStatus(10) AndAlso Not status.Gengumsa Then
                    Return "입력중"
                ElseIf status.IsGeneralStatus(10) AndAlso status.Gengumsa Then
                    Return "판정대기"
                ElseIf status.IsGeneralStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsGeneralStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsGeneralStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If
            Case "C1"
                If status.IsOralStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsOralStatus(10) Then
                    Return "입력중"
                ElseIf status.IsOralStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsOralStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsOralStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If

            Case "D1"
                If sebuCode = "04" Then
                    '04 위조영
                    If status.IsWiJoyeongStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsWiJoyeongStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsWiJoyeongStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsWiJoyeongStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsWiJoyeongStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If

                Else
                    '위내시경
                    If status.IsWiNaesigyeongStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsWiNaesigyeongStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsWiNaesigyeongStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsWiNaesigyeongStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsWiNaesigyeongStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If
                End If

            Case "D2"
                If sebuCode = "05" Then
                    '05 대장분변
                    If status.IsDaegangBunbyeonStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsDaegangBunbyeonStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsDaegangBunbyeonStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsDaegangBunbyeonStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsDaegangBunbyeonStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If
                Else
                    '대장내시경
                    If status.IsDaegangNaesigyeongStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsDaegangNaesigyeongStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsDaegangNaesigyeongStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsDaegangNaesigyeongStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsDaegangNaesigyeongStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If

                End If


            Case "D3"
                If status.IsYubangStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsYubangStatus(10) Then
                    Return "입력중"
                ElseIf status.IsYubangStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsYubangStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsYubangStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If
            Case "D4", "D6"
                ' Compared with UCase, so "D4" in either case reads GanUp state, and "D6"
                ' reads GanDown state.
                If UCase(yuhyung) = "D4" Then

                    If status.IsGanUpStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsGanUpStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsGanUpStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsGanUpStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsGanUpStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If
                Else
                    If status.IsGanDownStatus(0) Then
                        Return "문진표 완료"
                    ElseIf status.IsGanDownStatus(10) Then
                        Return "입력중"
                    ElseIf status.IsGanDownStatus(20) Then
                        Return "결과확정"
                    ElseIf status.IsGanDownStatus(30) Then
                        Return "자료생성"
                    ElseIf status.IsGanDownStatus(40) Then
                        Return "다운로드"
                    Else
                        Return "미입력"
                    End If
                End If

            Case "D5"
                If status.IsWombStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsWombStatus(10) Then
                    Return "입력중"
                ElseIf status.IsWombStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsWombStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsWombStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If

            Case "D7"
                If status.IsPyeStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsPyeStatus(10) Then
                    Return "입력중"
                ElseIf status.IsPyeStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsPyeStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsPyeStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If
            ' These empty Case lines return nothing themselves and do not fall through, so E, F,
            ' P, Q and R codes end at the final Return "".
            Case "E1"
            Case "E2"
            Case "E3"
            Case "E4"
            Case "E5"
            Case "E6"
            Case "E7"


            Case "F1"
            Case "F2"
            Case "F3"
            Case "F4"

            Case "P1"
            Case "Q1"
            Case "R1"
            Case "ZZ"

                ' For ZZ, the general Pr state is checked first. When GeneralQn is False and
                ' IsGeneralStatusPr(0) holds, the result is "미입력" whatever the lifestyle state is.
                If Not status.GeneralQn AndAlso status.IsGeneralStatusPr(0) Then
                    Return "미입력"
                End If

                If status.IsLifeStyleStatus(0) Then
                    Return "문진표 완료"
                ElseIf status.IsLifeStyleStatus(10) Then
                    Return "입력중"
                ElseIf status.IsLifeStyleStatus(20) Then
                    Return "결과확정"
                ElseIf status.IsLifeStyleStatus(30) Then
                    Return "자료생성"
                ElseIf status.IsLifeStyleStatus(40) Then
                    Return "다운로드"
                Else
                    Return "미입력"
                End If

            Case Else

        End Select
        ' Reached for codes whose Case has no body and for unknown codes.
        Return ""

    End Function


    ''' <summary>
    ''' Maps the exam type code to the gubun code read by ChangeGumjinGubunByGumJinYuhyung: "01" for
    ''' A0/A5 and ZZ, "06" for C1, "04" or "05" for D types.
    ''' </summary>
    Public Function ChangeGumjinGubun(yuhyung As String, regionGubun As String) As String
        Dim rslt As String
        Select Case UCase(yuhyung)
            Case "A0", "A5"
                rslt = "01"
            Case "C1"
                rslt = "06"
            Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
                ' regionGubun "T" in either case gives "04", and every other value gives "05".
                If UCase(regionGubun) = "T" Then
                    rslt = "04"
                Else
                    rslt = "05"
                End If

            ' E, P, Q and R codes give "" just like unknown codes.
            Case "E1", "E2", "E3", "E4", "E5", "E6", "E7"
                rslt = ""
            Case "P1"
                rslt = ""
            Case "Q1"
                rslt = ""
            Case "R1"
                rslt = ""
            Case "ZZ"
                rslt = "01"

            Case Else
                rslt = ""

        End Select
        Return rslt
    End Function


    ''' <summary>
    ''' Gives the yuhyung code consumed by ChangeGumjinGubunByGumJinYuhyung. "11" and "12" there
    ''' select its A0/A5 and ZZ names.
    ''' </summary>
    Public Function ChangeGumJinYuhyung(yuhyung As String) As String

        Dim rslt As String
        Select Case UCase(yuhyung)
            Case "A0", "A5"
                rslt = "11"
            Case "C1"
                rslt = "20"
            Case "D1", "D2", "D3", "D4", "D5", "D6", "D7"
                rslt = "30"
            Case "ZZ"
                rslt = "12"
            Case Else
                rslt = ""

        End Select
        Return rslt
    End Function


    Public Function ChangedFileNumberFullName(file As FileInfoObject) As String

        Dim rslt As String
        ' Joins seven FileInfoObject fields as "kiho_yy claim region_gubun yuhyung_date" with no
        ' separator inside the middle groups. Values "k","a","b","c","d","e","f" give
        ' "k_abc_de_f".
        rslt = String.Format("{0}_{1}{2}{3}_{4}{5}_{6}",
                             file.GumjinKiho,
                             file.SaupYY,
                             file.ClaimGubun,
                             file.RegionGubun,
                             file.GumJinGubun,
                             file.GumJinYuhyung,
                             file.CreationYmd)
        Return rslt

    End Function


    ''' <summary>
    ''' Returns Object holding a String. "1" maps to "2" and "2" maps to "4", and every other value,
    ''' including Nothing, gives "0".
    ''' </summary>
    Public Function ConvertSusin(susin As String)
        Select Case susin
            Case "1"
                Return "2"
            Case "2"
                Return "4"

            Case Else
                Return "0"
        End Select

    End Function


    ''' <summary>
    ''' Dispatches by exam type code to a per-exam save routine. Unknown codes and the E and P1
    ''' cases save nothing and raise no error.
    ''' </summary>
    Public Sub SaveStatusPr(eiauto As Integer, yuhyung As String, value As String, Optional sebu As String = "")

        Select Case UCase(yuhyung)
            Case "A0", "A5"
                UpdateGenPr(eiauto, value)
            Case "C1"
                Call SaveAllOralpr(eiauto, value)

            Case "D1"
                ' sebu defaults to "", so a D1 call without sebu saves to WiNaesigyeong and a D2
                ' call to DaegangNaesigyeong. This is the same split ChangeResultColor and
                ' ConvertStatusName read.
                If sebu = "04" Then
                    Call ExamStatusRepository.SaveWiJoyeong(eiauto, value)
                Else
                    Call ExamStatusRepository.SaveWiNaesigyeong(eiauto, value)
                End If
            Case "D2"
                If sebu = "05" Then
                    Call ExamStatusRepository.SaveDaegangBunbyeon(eiauto, value)
                Else
                    Call ExamStatusRepository.SaveDaegangNaesigyeong(eiauto, value)
                End If
            Case "D3"
                Call ExamStatusRepository.SaveYubang(eiauto, value)
            Case "D4"
                Call ExamStatusRepository.SaveGanUp(eiauto, value)
            Case "D5"
                Call ExamStatusRepository.SaveWomb(eiauto, value)
            Case "D6"
                Call ExamStatusRepository.SaveGanDown(eiauto, value)
            Case "D7"
                Call ExamStatusRepository.SavePyeCT(eiauto, value)
            Case "E1"
            Case "E2"
            Case "E3"
            Case "E4"
            Case "E5"
            Case "E6"
            Case "E7"

            Case "P1"

            ' Q1 uses the same oral save routine as C1, and R1 uses the cancer-wide routine rather
            ' than a per-organ one.
            Case "Q1"
                Call SaveAllOralpr(eiauto, value)
            Case "R1"
                Call SaveAllCancerPr(eiauto, value)

            Case "ZZ"
                Call SaveAllLifestylePr(eiauto, value)

        End Select

    End Sub


    ''' <summary>
    ''' Matches the exact label text. UCase has no effect on these Hangul labels, and an unmatched
    ''' label saves nothing.
    ''' </summary>
    Public Sub SaveAllLifeStyleStatus(eiauto As Integer, yuhyung As String, value As String)
        Select Case UCase(yuhyung)

            Case "흡연"
                Call SaveAllLifestyleSmoking(eiauto, value)
            Case "음주"
                Call SaveAllLifestyleAlcohol(eiauto, value)

            Case "운동"
                Call SaveAllLifestyleExercise(eiauto, value)
            Case "영양"
                Call SaveAllifestyleNutrition(eiauto, value)

            Case "비만"
                Call SaveAllLifestyleOverweight(eiauto, value)

            Case "흡연처방전"
                Call SaveAllLifestyleRxSmoking(eiauto, value)
            Case "음주처방전"
                Call SaveAllLifestyleRxAlcohol(eiauto, value)

            Case "운동처방전"
                Call SaveAllLifestyleRxExercise(eiauto, value)
            Case "영양처방전"
                Call SaveAllLifestyleRxNutrition(eiauto, value)

            Case "비만처방전"
                Call SaveAllLifestyleRxOverweight(eiauto, value)


        End Select
    End Sub

    ''' <summary>
    ''' Only two labels are recognised, and any other value is silently ignored.
    ''' </summary>
    Public Sub SaveAllAdditionalStatus(eiauto As Integer, yuhyung As String, value As String)
        Select Case UCase(yuhyung)

            Case "정신건강검사"
                Call ExamStatusRepository.UpdateDepPr(eiauto, value)
            Case "인지기능장애"
                Call ExamStatusRepository.UpdateCogPr(eiauto, value)

        End Select
    End Sub


End Module
