' Reads doctor records from the doctor table through the shared Query helpers against WSREC.DBDir,
' treating a record as in effect when its start date is on or before the comparison date and its
' stop date is empty or not yet passed. FindDoctors and FindSaupList compare against today's date
' from Ymd inlined into the SQL text, while JinchalSaupSeek takes the date as a bound parameter
' and falls back to "01" when nothing usable is found.
Imports tallaLia.Models
Imports cspModCommon.modCommon
Public Class DoctorRepository
    Private Shared ReadOnly 의사등록 As String = "doctor"
    Public Shared ReadOnly Property Ymd As String
        Get
            ' Gives an eight-digit year-month-day string, so plain string comparison against date
            ' columns in the same format orders by date.
            Return Format(Date.Now, "yyyyMMdd")
        End Get
    End Property

    ''' <summary>
    ''' 의사등록에서 의사정보 목록을 가져옵니다. 
    ''' </summary>
    Public Shared Function FindDoctors() As List(Of DoctorModel)
        ' A row qualifies when doctor_ymd is on or before today and doctor_jungji is empty or
        ' today or later; rows with an empty doctor_etc4 or doctor_etc2 or a zero doctor_gumjin
        ' are excluded, and one row per doctor_code is returned.
        Dim sqlQuery As String = $"SELECT  *  FROM {의사등록} 
WHERE (( doctor_jungji = '' AND doctor_ymd <= '{Ymd}' )
OR ( doctor_jungji <> '' AND doctor_ymd <= '{Ymd}' AND doctor_jungji >= '{Ymd}'))
AND doctor_etc4 != ''
AND doctor_etc2 <> ''
AND doctor_gumjin <> 0
GROUP BY doctor_code
ORDER BY doctor_code ASC, doctor_ymd DESC "

        Dim listDoctors As List(Of DoctorModel) = Query(Of DoctorModel)(WSREC.DBDir, sqlQuery)
        Return listDoctors
    End Function
    ''' <summary>
    ''' 사업장 코드 목록을 리턴합니다.
    ''' </summary>
    Public Shared Function FindSaupList() As List(Of String)
        Dim sqlQuery As String = $"SELECT doctor_saup FROM {의사등록} 
WHERE doctor_ymd <= {Ymd}
AND (doctor_jungji = '' OR doctor_jungji >= {Ymd})  
AND doctor_kwamok < '80'  
GROUP BY doctor_saup
ORDER BY doctor_saup"
        ' Rows are read as DoctorModel and only Saup is kept; GROUP BY makes each code appear
        ' once.
        Dim saups As List(Of String) = Query(Of DoctorModel)(WSREC.DBDir, sqlQuery).Select(Function(x) x.Saup).ToList()

        Return saups
    End Function
    Public Shared Function JinchalSaupSeek(Jinchal As String, Ymd As String, Optional Kwamok As String = "") As String

        Dim sqlQuery As String = " SELECT doctor_saup, doctor_kwamok FROM doctor 
    WHERE doctor_code = @Jinchal 
    AND (( doctor_jungji = '' AND doctor_ymd <= @Ymd ) 
    OR ( doctor_jungji <> '' AND doctor_ymd <= @Ymd AND doctor_jungji >= @Ymd )) 
    ORDER BY doctor_ymd DESC "

        Dim doctor As DoctorModel = QueryFirstOrDefault(Of DoctorModel)(WSREC.DBDir, sqlQuery, New With {Jinchal, Ymd})

        ' Returns "01" when no row matches or the newest matching row has an empty Saup.
        If doctor IsNot Nothing AndAlso Not doctor.Saup.IsEmpty Then
            Return doctor.Saup
        End If

        Return "01"

    End Function

End Class
