Imports tallaLia.Models

''' <summary>
''' Screening programmes of an examinee (TABLE검진), one row per type (eg_yuhyung). The "ZZ" row
''' carries the additional-test flags (eg_a101…), the "D…" rows the cancer screenings.
''' </summary>
Public Class ExamGumJinRepository
    Public Shared Function FindByEiAuto(eiAuto As Integer) As List(Of ExamGumJinModel)
        Return DatabaseModule.Query(Of ExamGumJinModel)($"SELECT * FROM {DatabaseModule.TABLE검진}
WHERE eg_eiauto = @eiAuto ORDER BY eg_auto", New With {.eiAuto = eiAuto}).ToList()
    End Function

    Public Shared Function FindGumJinCodeZZ(eiAuto As Integer) As ExamGumJinModel
        Return DatabaseModule.QueryFirstOrDefault(Of ExamGumJinModel)($"SELECT * FROM {DatabaseModule.TABLE검진}
WHERE eg_eiauto = @eiAuto AND eg_yuhyung = 'ZZ'", New With {.eiAuto = eiAuto})
    End Function

    Public Shared Function FindGumJinCancer(eiAuto As Integer) As List(Of ExamGumJinModel)
        Return DatabaseModule.Query(Of ExamGumJinModel)($"SELECT * FROM {DatabaseModule.TABLE검진}
WHERE eg_eiauto = @eiAuto AND eg_yuhyung LIKE 'D%' ORDER BY eg_auto", New With {.eiAuto = eiAuto}).ToList()
    End Function
End Class
