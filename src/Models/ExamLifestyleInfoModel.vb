' Holds one lifestyle-exam information record. Each property maps to an li_ column through the
' Column attribute, and each string defaults to an empty string rather than Nothing. Validate
' checks the required fields before the record is used and reports the first problem as an
' RxLifestyleException carrying a matching EErrorType value. IsEqual compares the content fields
' of two records, so callers can tell whether anything besides the key and audit stamps differs.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    Public Class ExamLifestyleInfoModel
        <Column("li_auto")>
        Public Property Auto As Integer

        <Column("li_eiauto")>
        Public Property Eiauto As Integer

        <Column("li_gumjinymd")>
        Public Property Gumjinymd As String = ""

        <Column("li_panjeongymd")>
        Public Property Panjeongymd As String = ""

        <Column("li_placegubun")>
        Public Property Placegubun As String = ""

        <Column("li_resultmethod")>
        Public Property Resultmethod As String = ""

        <Column("li_resultmethodymd")>
        Public Property Resultmethodymd As String = ""

        <Column("li_doctormeonheo")>
        Public Property Doctormeonheo As String = ""

        <Column("li_doctorname")>
        Public Property Doctorname As String = ""

        <Column("li_doctorjumin")>
        Public Property Doctorjumin As String = ""

        <Column("li_inuser")>
        Public Property Inuser As String = ""

        <Column("li_indate")>
        Public Property Indate As Nullable(Of Date)

        <Column("li_upuser")>
        Public Property Upuser As String = ""

        <Column("li_update")>
        Public Property Update As Nullable(Of Date)
        ''' <summary>
        ''' Checks run in a fixed order (checkup date, judgment date, place, doctor name, license,
        ''' resident number) and throw on the first failure, so only one error surfaces per call.
        ''' Resultmethod and Resultmethodymd are not required.
        ''' </summary>
        Public Sub Validate()
            If StringModule.IsEmpty(Gumjinymd) Then
                Throw New RxLifestyleException("생활습관 [검진일자]를 다시확인해주세요..!!", EErrorType.생활습관검진일자)
            End If
            If StringModule.IsEmpty(Panjeongymd) Then
                Throw New RxLifestyleException("생활습관 [판정일자]를 다시 확인해주세요..!!", EErrorType.생활습관판정일자)
            End If
            If StringModule.IsEmpty(Placegubun) Then
                Throw New RxLifestyleException("생활습관 [검진장소]를 다시 확인해주세요..!!", EErrorType.생활습관검진장소)
            End If
            If StringModule.IsEmpty(Doctorname) Then
                Throw New RxLifestyleException("의사 [이름]이 잘못되었습니다..!! 다시 확인해주세요!", EErrorType.생활습관의사이름)
            End If
            If StringModule.IsEmpty(Doctormeonheo) Then
                Throw New RxLifestyleException("의사 [면허번호]가 잘못되었습니다..!! 다시 확인해주세요!", EErrorType.생활습관의사면허번호)
            End If
            ' OrElse skips formatting when the value is empty. Otherwise the formatted result must
            ' be exactly 13 characters, and any other length is rejected.
            If StringModule.IsEmpty(Doctorjumin) OrElse ConvertModule.FormatJuminBrith(_Doctorjumin).Length <> 13 Then
                Throw New RxLifestyleException("의사 [주민번호]가 잘못되었습니다..!! 다시 확인해주세요!", EErrorType.생활습관의사주민번호)
            End If
        End Sub

        ''' <summary>
        ''' Nothing yields False. Auto and the in/up user and date fields are left out, so records
        ''' that differ only in key or audit stamps count as equal.
        ''' </summary>
        Public Function IsEqual(lsInfo As ExamLifestyleInfoModel) As Boolean
            If lsInfo Is Nothing Then
                Return False
            End If

            Return Me.Eiauto = lsInfo.Eiauto AndAlso Me.Gumjinymd = lsInfo.Gumjinymd AndAlso Me.Panjeongymd = lsInfo.Panjeongymd AndAlso Me.Placegubun = lsInfo.Placegubun AndAlso Me.Resultmethod = lsInfo.Resultmethod AndAlso Me.Resultmethodymd = lsInfo.Resultmethodymd AndAlso Me.Doctormeonheo = lsInfo.Doctormeonheo AndAlso Me.Doctorname = lsInfo.Doctorname AndAlso Me.Doctorjumin = lsInfo.Doctorjumin
        End Function
    End Class
End Namespace
