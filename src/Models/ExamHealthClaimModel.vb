' Holds one health insurance claim row; each Column attribute binds a property to its hc_ column,
' and the strings start empty so they are not Nothing until assigned.
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Models

    ''' <summary>
    ''' 건강보험 청구 Model
    ''' </summary>
    Public Class ExamHealthClaimModel

        <Column("hc_auto")>
        Public Property Auto As Long

        <Column("hc_ymd")>
        Public Property Ymd As String = ""

        <Column("hc_gubun")>
        Public Property Gubun As String = ""

        <Column("hc_code")>
        Public Property Code As String = ""

        ''' <summary>
        ''' Nullable with no default, so an unset amount stays Nothing rather than 0, unlike the
        ''' ExamCostModel amounts.
        ''' </summary>
        <Column("hc_kumak")>
        Public Property Kumak As Integer?

    End Class


End Namespace
