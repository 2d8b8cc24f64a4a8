''' <summary>
''' Progress writers that ConvertModule.SaveStatusPr / SaveAllLifeStyleStatus call by name; each
''' writes one exam_status column of the examinee.
''' </summary>
Public Module StatusModule
    Public Sub UpdateGenPr(eiauto As Integer, value As String)
        ' Each writer in this module only picks a fixed es_… column and hands it to
        ' ExamStatusRepository.SaveColumn. Every call therefore creates the examinee's status row
        ' when it is missing, stamps es_upuser and es_update, and adds one update log entry.
        ExamStatusRepository.SaveColumn(eiauto, "es_gen_pr", value)
    End Sub
    ''' <summary>
    ''' Oral and cancer progress columns, both written as strings.
    ''' </summary>
    Public Sub SaveAllOralpr(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_oral_pr", value)
    End Sub
    Public Sub SaveAllCancerPr(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_cancer_pr", value)
    End Sub
    Public Sub SaveAllLifestylePr(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_pr", value)
    End Sub
    ''' <summary>
    ''' The lifestyle status columns from here to overweight pair up with the Rx… writers below, one
    ''' column per area.
    ''' </summary>
    Public Sub SaveAllLifestyleSmoking(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_smoking", value)
    End Sub
    Public Sub SaveAllLifestyleAlcohol(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_alcohol", value)
    End Sub
    Public Sub SaveAllLifestyleExercise(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_exercise", value)
    End Sub
    Public Sub SaveAllifestyleNutrition(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_nutrition", value)
    End Sub
    Public Sub SaveAllLifestyleOverweight(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_overweight", value)
    End Sub
    ''' <summary>
    ''' The Rx… writers fill the matching es_ls_rx… columns. Setting an area's status and its Rx
    ''' value takes two separate calls, with two log entries.
    ''' </summary>
    Public Sub SaveAllLifestyleRxSmoking(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_rxsmoking", value)
    End Sub
    Public Sub SaveAllLifestyleRxAlcohol(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_rxalcohol", value)
    End Sub
    Public Sub SaveAllLifestyleRxExercise(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_rxexercise", value)
    End Sub
    Public Sub SaveAllLifestyleRxNutrition(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_rxnutrition", value)
    End Sub
    Public Sub SaveAllLifestyleRxOverweight(eiauto As Integer, value As String)
        ExamStatusRepository.SaveColumn(eiauto, "es_ls_rxoverweight", value)
    End Sub
End Module
