' Holds an exam status model and a general questionnaire model. Each setter replaces Nothing with
' a new empty model, but both getters return Nothing until first assigned, because the constructor
' sets neither field.
Imports tallaLia.Models

Public Class Logger
    Private _status As ExamStatusModel
    Private _genQuestion As ExamGenQuestionnaireModel
    Public Sub New()
    End Sub

    Public Property LogStatus As ExamStatusModel
        Get
            Return _status
        End Get
        Set(value As ExamStatusModel)
            _status = If(value, New ExamStatusModel)
        End Set
    End Property

    Public Property GenQuestion As ExamGenQuestionnaireModel
        Get
            Return _genQuestion
        End Get
        Set(value As ExamGenQuestionnaireModel)
            _genQuestion = If(value, New ExamGenQuestionnaireModel)
        End Set
    End Property

End Class
