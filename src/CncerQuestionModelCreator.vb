' Builds one CancerQuestionModel from a person's record and their stored cancer questionnaire
' answers, then turns it into JSON. SetJson drives the flow: it looks up the answers by fl.EiAuto,
' creates a fresh creator, calls SetInformation and then SetCancerQuestion, and serializes the
' result of GetCancerQuestionModel. The two setters write different fields of the same private
' model, so the model is complete only after both have run. Phone and mobile numbers are formatted
' and then split on hyphens into three parts each.
Imports tallaLia.Models

Public Class CncerQuestionModelCreator

    ''' <summary>
    ''' The single model every setter writes into; it is created in the constructor, so the setters
    ''' never find it Nothing.
    ''' </summary>
    Private _cancerQ As CancerQuestionModel

    Public Sub New()
        _cancerQ = New CancerQuestionModel
    End Sub

    ''' <summary>
    ''' Copies identity, contact and address fields from info.Injuk and also sets the fixed values
    ''' FileType "4", an empty ResultMethod, a single-space Space and EndMark "E" on every call.
    ''' </summary>
    Public Sub SetInformation(ByVal info As CombinedIjEj)
        Dim yPhone As String = info.Injuk.Phone
        Dim mobile As String = info.Injuk.Mobile
        Dim phoneFormat As String = ConvertModule.FormatPhoneNumber(yPhone)
        Dim mobileFormat As String = ConvertModule.FormatPhoneNumber(mobile)
        ' Each formatted number is expected to hold three hyphen-separated parts, which are read
        ' as indexes 0, 1 and 2 below; SplitPhoneNumber gives Nothing for an empty formatted
        ' value.
        Dim phn As String() = SplitPhoneNumber(phoneFormat)
        Dim mbn As String() = SplitPhoneNumber(mobileFormat)

        _cancerQ.FileType = "4" ' 암생애주기질문지
        _cancerQ.Yyyy = info.Injuk.Yyyy
        _cancerQ.Jumin = info.Injuk.Jumin
        _cancerQ.Jungno = info.Injuk.Jungno
        ' If() is VB's ternary operator and evaluates only the chosen branch, so phn(0) is not
        ' read when the raw phone is empty; that is why a Nothing array from an empty number
        ' causes no error here. Each part is checked against the raw number, not the formatted
        ' one.
        _cancerQ.PhoneAreaCode = If(StringModule.IsEmpty(yPhone), "", phn(0))
        _cancerQ.PhoneCountryCode = If(StringModule.IsEmpty(yPhone), "", phn(1))
        _cancerQ.PhoneNumber = If(StringModule.IsEmpty(yPhone), "", phn(2))
        _cancerQ.MobileAreaCode = If(StringModule.IsEmpty(mobile), "", mbn(0))
        _cancerQ.MobileCountryCode = If(StringModule.IsEmpty(mobile), "", mbn(1))
        _cancerQ.MobileNumber = If(StringModule.IsEmpty(mobile), "", mbn(2))
        _cancerQ.Email = info.Injuk.Email
        _cancerQ.ResultMethod = ""
        _cancerQ.Post = info.Injuk.Zipcode
        _cancerQ.Address = info.Injuk.Juso
        _cancerQ.DetailedAddress = info.Injuk.Detailjuso
        _cancerQ.Space = " "
        _cancerQ.EndMark = "E"
    End Sub

    ''' <summary>
    ''' Copies every answer field one to one with no conversion, so cancerQuestion must not be
    ''' Nothing. Each Sel3 group has a main value plus per-relative values named Me, Parents, Bro,
    ''' Sis and Kids; only the Other group also carries Otherkind.
    ''' </summary>
    Public Sub SetCancerQuestion(ByVal cancerQuestion As ExamCancerQuestionnaireModel)

        _cancerQ.Sel1 = cancerQuestion.Sel1
        _cancerQ.Sel1Text = cancerQuestion.Sel1Text
        _cancerQ.Sel2 = cancerQuestion.Sel2
        _cancerQ.Sel2Text = cancerQuestion.Sel2Text

        _cancerQ.Sel3_GC = cancerQuestion.Sel3_GC
        _cancerQ.Sel3_GC_Me = cancerQuestion.Sel3_GC_Me
        _cancerQ.Sel3_GC_Parents = cancerQuestion.Sel3_GC_Parents
        _cancerQ.Sel3_GC_Bro = cancerQuestion.Sel3_GC_Bro
        _cancerQ.Sel3_GC_Sis = cancerQuestion.Sel3_GC_Sis
        _cancerQ.Sel3_GC_Kids = cancerQuestion.Sel3_GC_Kids

        _cancerQ.Sel3_BC = cancerQuestion.Sel3_BC
        _cancerQ.Sel3_BC_Me = cancerQuestion.Sel3_BC_Me
        _cancerQ.Sel3_BC_Parents = cancerQuestion.Sel3_BC_Parents
        _cancerQ.Sel3_BC_Bro = cancerQuestion.Sel3_BC_Bro
        _cancerQ.Sel3_BC_Sis = cancerQuestion.Sel3_BC_Sis
        _cancerQ.Sel3_BC_Kids = cancerQuestion.Sel3_BC_Kids

        _cancerQ.Sel3_CRC = cancerQuestion.Sel3_CRC
        _cancerQ.Sel3_CRC_Me = cancerQuestion.Sel3_CRC_Me
        _cancerQ.Sel3_CRC_Parents = cancerQuestion.Sel3_CRC_Parents
        _cancerQ.Sel3_CRC_Bro = cancerQuestion.Sel3_CRC_Bro
        _cancerQ.Sel3_CRC_Sis = cancerQuestion.Sel3_CRC_Sis
        _cancerQ.Sel3_CRC_Kids = cancerQuestion.Sel3_CRC_Kids

        _cancerQ.Sel3_CC = cancerQuestion.Sel3_CC
        _cancerQ.Sel3_CC_Me = cancerQuestion.Sel3_CC_Me
        _cancerQ.Sel3_CC_Parents = cancerQuestion.Sel3_CC_Parents
        _cancerQ.Sel3_CC_Bro = cancerQuestion.Sel3_CC_Bro
        _cancerQ.Sel3_CC_Sis = cancerQuestion.Sel3_CC_Sis
        _cancerQ.Sel3_CC_Kids = cancerQuestion.Sel3_CC_Kids

        _cancerQ.Sel3_HCC = cancerQuestion.Sel3_HCC
        _cancerQ.Sel3_HCC_Me = cancerQuestion.Sel3_HCC_Me
        _cancerQ.Sel3_HCC_Parents = cancerQuestion.Sel3_HCC_Parents
        _cancerQ.Sel3_HCC_Bro = cancerQuestion.Sel3_HCC_Bro
        _cancerQ.Sel3_HCC_Sis = cancerQuestion.Sel3_HCC_Sis
        _cancerQ.Sel3_HCC_Kids = cancerQuestion.Sel3_HCC_Kids

        _cancerQ.Sel3_LC = cancerQuestion.Sel3_LC
        _cancerQ.Sel3_LC_Me = cancerQuestion.Sel3_LC_Me
        _cancerQ.Sel3_LC_Parents = cancerQuestion.Sel3_LC_Parents
        _cancerQ.Sel3_LC_Bro = cancerQuestion.Sel3_LC_Bro
        _cancerQ.Sel3_LC_Sis = cancerQuestion.Sel3_LC_Sis
        _cancerQ.Sel3_LC_Kids = cancerQuestion.Sel3_LC_Kids

        _cancerQ.Sel3_Other = cancerQuestion.Sel3_Other
        _cancerQ.Sel3_Otherkind = cancerQuestion.Sel3_Otherkind
        _cancerQ.Sel3_Other_Me = cancerQuestion.Sel3_Other_Me
        _cancerQ.Sel3_Other_Parents = cancerQuestion.Sel3_Other_Parents
        _cancerQ.Sel3_Other_Bro = cancerQuestion.Sel3_Other_Bro
        _cancerQ.Sel3_Other_Sis = cancerQuestion.Sel3_Other_Sis
        _cancerQ.Sel3_Other_Kids = cancerQuestion.Sel3_Other_Kids

        ' Sel4 is stored as eight separate items, while Sel5 to Sel8 each pair a main answer with
        ' numbered _Chk flags.
        _cancerQ.Sel4_1 = cancerQuestion.Sel4_1
        _cancerQ.Sel4_2 = cancerQuestion.Sel4_2
        _cancerQ.Sel4_3 = cancerQuestion.Sel4_3
        _cancerQ.Sel4_4 = cancerQuestion.Sel4_4
        _cancerQ.Sel4_5 = cancerQuestion.Sel4_5
        _cancerQ.Sel4_6 = cancerQuestion.Sel4_6
        _cancerQ.Sel4_7 = cancerQuestion.Sel4_7
        _cancerQ.Sel4_8 = cancerQuestion.Sel4_8

        _cancerQ.Sel5 = cancerQuestion.Sel5
        _cancerQ.Sel5_1_Chk = cancerQuestion.Sel5_1_Chk
        _cancerQ.Sel5_2_Chk = cancerQuestion.Sel5_2_Chk
        _cancerQ.Sel5_3_Chk = cancerQuestion.Sel5_3_Chk
        _cancerQ.Sel5_4_Chk = cancerQuestion.Sel5_4_Chk
        _cancerQ.Sel5_5_Chk = cancerQuestion.Sel5_5_Chk

        _cancerQ.Sel6 = cancerQuestion.Sel6
        _cancerQ.Sel6_1_Chk = cancerQuestion.Sel6_1_Chk
        _cancerQ.Sel6_2_Chk = cancerQuestion.Sel6_2_Chk
        _cancerQ.Sel6_3_Chk = cancerQuestion.Sel6_3_Chk
        _cancerQ.Sel6_4_Chk = cancerQuestion.Sel6_4_Chk
        _cancerQ.Sel6_5_Chk = cancerQuestion.Sel6_5_Chk

        _cancerQ.Sel7 = cancerQuestion.Sel7
        _cancerQ.Sel7_1_Chk = cancerQuestion.Sel7_1_Chk
        _cancerQ.Sel7_2_Chk = cancerQuestion.Sel7_2_Chk
        _cancerQ.Sel7_3_Chk = cancerQuestion.Sel7_3_Chk
        _cancerQ.Sel7_4_Chk = cancerQuestion.Sel7_4_Chk
        _cancerQ.Sel7_5_Chk = cancerQuestion.Sel7_5_Chk

        _cancerQ.Sel8 = cancerQuestion.Sel8
        _cancerQ.Sel8_1_Chk = cancerQuestion.Sel8_1_Chk
        _cancerQ.Sel8_2_Chk = cancerQuestion.Sel8_2_Chk
        _cancerQ.Sel8_3_Chk = cancerQuestion.Sel8_3_Chk
        _cancerQ.Sel8_4_Chk = cancerQuestion.Sel8_4_Chk
        _cancerQ.Sel8_5_Chk = cancerQuestion.Sel8_5_Chk
        _cancerQ.Sel8_6_Chk = cancerQuestion.Sel8_6_Chk

        ' Sel9 and Sel10 each carry an age alongside the answer.
        _cancerQ.Sel9 = cancerQuestion.Sel9
        _cancerQ.Sel9_Age = cancerQuestion.Sel9_Age
        _cancerQ.Sel10 = cancerQuestion.Sel10
        _cancerQ.Sel10_Age = cancerQuestion.Sel10_Age

        _cancerQ.Sel11 = cancerQuestion.Sel11
        _cancerQ.Sel12 = cancerQuestion.Sel12
        _cancerQ.Sel13 = cancerQuestion.Sel13
        _cancerQ.Sel14 = cancerQuestion.Sel14
        _cancerQ.Sel15 = cancerQuestion.Sel15

    End Sub

    ''' <summary>
    ''' Returns Nothing rather than an empty array for empty input, so callers must guard before
    ''' indexing. String.Split keeps empty segments: "02--4567" gives three parts with an empty
    ''' middle, and a value with no hyphen gives a single part.
    ''' </summary>
    Private Function SplitPhoneNumber(ByVal phoneNumber As String) As String()
        Dim result As String()

        If StringModule.IsEmpty(phoneNumber) Then
            result = Nothing
        Else
            result = phoneNumber.Split("-"c)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Maps Nothing, empty or whitespace-only text to "0" and returns anything else unchanged: "  "
    ''' becomes "0" and "12" stays "12".
    ''' </summary>
    Private Function EmptyToZero(ByVal inputText As String) As String
        If (String.IsNullOrWhiteSpace(inputText)) Then
            Return "0"
        Else
            Return inputText
        End If

    End Function

    ''' <summary>
    ''' Works on a new creator instead of this instance, so this instance's own model is left
    ''' unchanged. The answers found for fl.EiAuto and the given info go into the new one in the
    ''' order the two setters require.
    ''' </summary>
    Public Function SetJson(ByVal info As CombinedIjEj, ByVal fl As ExamFileListModel) As String
        Dim cancerQuestion = ExamCancerQuestionnaireRepository.FindByEiAuto(fl.EiAuto)
        Dim cncerQuestionCreator = New CncerQuestionModelCreator
        cncerQuestionCreator.SetInformation(info)
        cncerQuestionCreator.SetCancerQuestion(cancerQuestion)
        ' The interpolated string only wraps the serialized text; Formatting.Indented spreads the
        ' JSON over several lines with one property per line.
        Dim _json = $"{Newtonsoft.Json.JsonConvert.SerializeObject(cncerQuestionCreator.GetCancerQuestionModel(), Newtonsoft.Json.Formatting.Indented)}"
        Return _json
    End Function

    ''' <summary>
    ''' Returns the field itself, so it shows the values from whatever setters have been called so
    ''' far on this instance.
    ''' </summary>
    Public Function GetCancerQuestionModel() As CancerQuestionModel
        Return _cancerQ
    End Function

End Class
