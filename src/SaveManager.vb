Imports tallaLia.Models

Namespace Shareds
    ''' <summary>
    ''' Saves the questionnaires that the questionnaire views build.
    ''' </summary>
    Public Class SaveManager
        Public Sub SaveGenQueationnaire(question As ExamGenQuestionnaireModel)
            ExamGenQuestionnaireRepository.Save(question)
        End Sub

        Public Sub SaveCancerQueationnaire(question As ExamCancerQuestionnaireModel)
            ExamCancerQuestionnaireRepository.Save(question)
        End Sub
    End Class
End Namespace
