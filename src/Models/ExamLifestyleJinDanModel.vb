' Holds one lifestyle diagnosis record, mapping each property to an lj_ column through the Column
' attribute. The smoking, alcohol, exercise, nutrition and overweight statuses are kept as
' separate strings that default to empty. The class has no validation or comparison logic of its
' own.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models
    Public Class ExamLifestyleJinDanModel
        <Column("lj_auto")>
        Public Property Auto As Integer

        <Column("lj_eiauto")>
        Public Property EiAuto As Integer

        <Column("lj_status")>
        Public Property Status As String = ""

        <Column("lj_rxsmoking_status")>
        Public Property RxSmokingStatus As String = ""

        <Column("lj_rxalcohol_status")>
        Public Property RxAlcoholStatus As String = ""

        <Column("lj_rxexercise_status")>
        Public Property RxExerciseStatus As String = ""

        <Column("lj_rxnutrition_status")>
        Public Property RxNutritionStatus As String = ""

        <Column("lj_rxoverweight_status")>
        Public Property RxOverweightStatus As String = ""

        <Column("lj_doctorname")>
        Public Property DoctorName As String = ""

        <Column("lj_doctormeonheo")>
        Public Property DoctorMeonheo As String = ""

        <Column("lj_inuser")>
        Public Property InUser As String = ""

        ''' <summary>
        ''' Unlike the info model, these dates are not nullable, so an unset value reads as Date's
        ''' default rather than Nothing.
        ''' </summary>
        <Column("lj_indate")>
        Public Property InDate As Date

        <Column("lj_upuser")>
        Public Property UpUser As String = ""

        <Column("lj_update")>
        Public Property Update As Date

    End Class
End Namespace
