''' <summary>
''' Assembles one QuestionModel from a person's registration data and their general questionnaire
''' answers. The constructor creates the model, SetInformation fills the identity, contact and
''' address fields, SetGenQuestion copies the answers, and GetQuestionModel returns what _question
''' holds. The two Set methods write different fields, so they can run in either order, but both
''' must run first if the caller needs a complete record. Some answer groups are copied only when a
''' gating answer allows it, and otherwise their fields are left as they were.
''' </summary>
Public Class GenQuestionModelCreator

    ''' <summary>
    ''' Created once in the constructor and filled in place by each Set call.
    ''' </summary>
    Private _question As QuestionModel

    Public Sub New()
        _question = New QuestionModel
    End Sub

    Public Sub SetInformation(info As tallaLia.Models.CombinedIjEj)
        Dim phone As String = info.Injuk.Phone
        Dim mobilePhone As String = info.Injuk.Mobile
        Dim formattedPhone As String = ConvertModule.FormatPhoneNumber(phone)
        Dim formattedMobilePhone As String = ConvertModule.FormatPhoneNumber(mobilePhone)
        ' Each formatted number is split on '-' and parts 0, 1 and 2 are read below, so a
        ' non-empty number must format to at least three hyphen-separated parts; e.g.
        ' "02-123-4567" becomes {"02", "123", "4567"}.
        Dim phoneNumbers() As String = SplitPhoneNumber(formattedPhone)
        Dim mobilePhoneNumbers() As String = SplitPhoneNumber(formattedMobilePhone)

        ' FileType, SPACE106 and End107 get the same fixed values on every call, whatever the
        ' input.
        _question.FileType = "4"
        _question.Yyyy = info.Injuk.Yyyy
        _question.Jumin = info.Injuk.Jumin
        _question.Jungno = info.Injuk.Jungno
        ' The If operator evaluates only the branch it picks. When the raw number is empty, the
        ' array (Nothing from SplitPhoneNumber) is never indexed and the field is set to Nothing.
        _question.Phone_AreaCode = If(StringModule.IsEmpty(phone), Nothing, phoneNumbers(0))
        _question.Phone_CountryCode = If(StringModule.IsEmpty(phone), Nothing, phoneNumbers(1))
        _question.Phone_Number = If(StringModule.IsEmpty(phone), Nothing, phoneNumbers(2))
        _question.MPhone_AreaCode = If(StringModule.IsEmpty(mobilePhone), Nothing, mobilePhoneNumbers(0))
        _question.MPhone_CountryCode = If(StringModule.IsEmpty(mobilePhone), Nothing, mobilePhoneNumbers(1))
        _question.MPhone_Number = If(StringModule.IsEmpty(mobilePhone), Nothing, mobilePhoneNumbers(2))
        _question.EmailAddress = info.Injuk.Email
        _question.SendMethod = info.Injuk.Susin
        _question.ZipCode = info.Injuk.Zipcode
        _question.Address = info.Injuk.Juso
        _question.DetailedAddress = info.Injuk.Detailjuso
        _question.SPACE106 = " "
        _question.End107 = "E"
    End Sub

    Public Sub SetGenQuestion(question As Models.ExamGenQuestionnaireModel)
        _question.Dis1_1 = question.Dis1_1
        _question.Dis1_2 = question.Dis1_2
        _question.Dis1_3 = question.Dis1_3
        _question.Dis1_4 = question.Dis1_4
        _question.Dis1_5 = question.Dis1_5
        _question.Dis1_6 = question.Dis1_6
        _question.Dis1_7 = question.Dis1_7

        _question.Med1_1 = question.Med1_1
        _question.Med1_2 = question.Med1_2
        _question.Med1_3 = question.Med1_3
        _question.Med1_4 = question.Med1_4
        _question.Med1_5 = question.Med1_5
        _question.Med1_6 = question.Med1_6
        _question.Med1_7 = question.Med1_7

        _question.Dis2_1 = question.Dis2_1
        _question.Dis2_2 = question.Dis2_2
        _question.Dis2_3 = question.Dis2_3
        _question.Dis2_4 = question.Dis2_4
        _question.Dis2_5 = question.Dis2_5

        _question.Dis3 = question.Dis3

        _question.Smoking4 = question.Smoking4
        ' The four detail fields for this item are copied only when the answer is "2"; for any
        ' other answer they are left unchanged.
        If (question.Smoking4 = "2") Then
            _question.Smoking4_1 = question.Smoking4_1
            _question.SmokingTotal4_1 = question.SmokingTotal4_1
            _question.Smokingg4_1 = question.Smokingg4_1
            _question.Smokingy4_1 = question.Smokingy4_1
        End If

        _question.Smoking5 = question.Smoking5
        If (question.Smoking5 = "2") Then
            _question.Smoking5_1 = question.Smoking5_1
            _question.SmokingTotal5_1 = question.SmokingTotal5_1
            _question.Smokingg5_1 = question.Smokingg5_1
            _question.Smokingy5_1 = question.Smokingy5_1
        End If

        _question.Smoking6 = question.Smoking6
        ' The string answer is the condition itself, through implicit String-to-Boolean
        ' conversion: "True" or a nonzero numeric string copies Smoking6_1, while "False" or "0"
        ' skips it.
        If (question.Smoking6) Then
            _question.Smoking6_1 = question.Smoking6_1
        End If

        _question.AlcoholJugi = question.AlcoholJugi

        ' Every code except "4" copies Alcohol7 and the whole set of drink fields for both the _1
        ' and _2 groups; with "4", none of them is written.
        If (question.AlcoholJugi <> "4") Then
            _question.Alcohol7 = question.Alcohol7
            _question.Sojuj7_1 = question.Sojuj7_1
            _question.Sojub7_1 = question.Sojub7_1
            _question.Sojuc7_1 = question.Sojuc7_1
            _question.Sojucc7_1 = question.Sojucc7_1
            _question.Beerj7_1 = question.Beerj7_1
            _question.Beerb7_1 = question.Beerb7_1
            _question.Beerc7_1 = question.Beerc7_1
            _question.Beercc7_1 = question.Beercc7_1
            _question.Whiskeyj7_1 = question.Whiskeyj7_1
            _question.Whiskeyb7_1 = question.Whiskeyb7_1
            _question.Whiskeyc7_1 = question.Whiskeyc7_1
            _question.Whiskeycc7_1 = question.Whiskeycc7_1
            _question.Makgeollij7_1 = question.Makgeollij7_1
            _question.Makgeollib7_1 = question.Makgeollib7_1
            _question.Makgeollic7_1 = question.Makgeollic7_1
            _question.Makgeollicc7_1 = question.Makgeollicc7_1
            _question.Winej7_1 = question.Winej7_1
            _question.Wineb7_1 = question.Wineb7_1
            _question.Winec7_1 = question.Winec7_1
            _question.Winecc7_1 = question.Winecc7_1

            _question.Sojuj7_2 = question.Sojuj7_2
            _question.Sojub7_2 = question.Sojub7_2
            _question.Sojuc7_2 = question.Sojuc7_2
            _question.Sojucc7_2 = question.Sojucc7_2
            _question.Beerj7_2 = question.Beerj7_2
            _question.Beerb7_2 = question.Beerb7_2
            _question.Beerc7_2 = question.Beerc7_2
            _question.Beercc7_2 = question.Beercc7_2
            _question.Whiskeyj7_2 = question.Whiskeyj7_2
            _question.Whiskeyb7_2 = question.Whiskeyb7_2
            _question.Whiskeyc7_2 = question.Whiskeyc7_2
            _question.Whiskeycc7_2 = question.Whiskeycc7_2
            _question.Makgeollij7_2 = question.Makgeollij7_2
            _question.Makgeollib7_2 = question.Makgeollib7_2
            _question.Makgeollic7_2 = question.Makgeollic7_2
            _question.Makgeollicc7_2 = question.Makgeollicc7_2
            _question.Winej7_2 = question.Winej7_2
            _question.Wineb7_2 = question.Wineb7_2
            _question.Winec7_2 = question.Winec7_2
            _question.Winecc7_2 = question.Winecc7_2
        End If

        ' Exercise day and time fields pass through EmptyToZero, so a blank answer is stored as
        ' "0" instead of empty, unlike the other answers, which are copied as they are.
        _question.Exday8_1 = EmptyToZero(question.Exday8_1)
        _question.Extime8_2 = EmptyToZero(question.Extime8_2)
        _question.Exmin8_2 = EmptyToZero(question.Exmin8_2)
        _question.Exday9_1 = EmptyToZero(question.Exday9_1)
        _question.Extime9_2 = EmptyToZero(question.Extime9_2)
        _question.Exmin9_2 = EmptyToZero(question.Exmin9_2)
        _question.Exday10 = EmptyToZero(question.Exday10)

        _question.Noin1 = question.Noin1
        _question.Noin2 = question.Noin2
        _question.Noin3_1 = question.Noin3_1
        _question.Noin3_2 = question.Noin3_2
        _question.Noin3_3 = question.Noin3_3
        _question.Noin3_4 = question.Noin3_4
        _question.Noin3_5 = question.Noin3_5
        _question.Noin3_6 = question.Noin3_6
        _question.Noin4 = question.Noin4
        _question.Noin5 = question.Noin5
    End Sub
    ''' <summary>
    ''' Returns Nothing for empty input, which is why SetInformation checks the raw number before
    ''' indexing the result.
    ''' </summary>
    Private Function SplitPhoneNumber(phoneNumber As String) As String()
        If (StringModule.IsEmpty(phoneNumber)) Then
            Return Nothing
        Else
            Return phoneNumber.Split("-"c)
        End If
    End Function

    ''' <summary>
    ''' E.g. Nothing, "" and "  " all give "0", while " 3" comes back unchanged, space included.
    ''' </summary>
    Private Function EmptyToZero(inputText As String) As String
        ' 만약 inputText가 null 또는 공백 문자열이라면 "0"을 반환
        If String.IsNullOrWhiteSpace(inputText) Then
            Return "0"
        Else
            Return inputText
        End If
    End Function

    ''' <summary>
    ''' No check is made that either Set method has run, so an unfilled model can be returned.
    ''' </summary>
    Public Function GetQuestionModel() As QuestionModel
        Return _question
    End Function

End Class
