' Keeps the nutrition-habit answers and prescriptions in TABLE생활습관영양, one row per nu_eiauto. Save
' calls FindAutoByEiAuto, inserts with REPLACE INTO when the result is 0 or less, and otherwise
' loads the stored row through FindByAuto. It returns early when IsEqual sees no change and
' otherwise hands the keyed model to Update. Update and Delete write their own LogManager.SaveLog
' entries, while Save logs only on insert.
Imports tallaLia.Models
Imports cspModCommon

Public Class ExamNutritionRepository

    Public Shared Function FindByAuto(auto As Integer) As ExamNutritionModel

        Dim sql =
$"SELECT *
FROM {TABLE생활습관영양}
WHERE nu_auto = @auto "

        Dim data = QueryFirstOrDefault(Of ExamNutritionModel)(sql, New With {.auto = auto})

        Return data

    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim sql =
    $"
SELECT nu_auto FROM {TABLE생활습관영양}
WHERE nu_eiauto = {eiAuto}"

        Dim data = QueryFirstOrDefault(Of ExamNutritionModel)(sql, New With {.eiAuto = eiAuto})

        ' No match leaves data as Nothing, so the If expression returns 0.
        Return If(data?.Auto, 0)

    End Function

    ''' <summary>
    ''' If several rows share one nu_eiauto, only the newest by nu_indate is returned.
    ''' </summary>
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamNutritionModel
        Dim sql =
$"SELECT *
FROM {TABLE생활습관영양}
WHERE nu_eiauto = @eiAuto
ORDER BY nu_indate DESC LIMIT 1"

        Dim data = QueryFirstOrDefault(Of ExamNutritionModel)(sql, New With {.eiAuto = eiAuto})

        Return data
    End Function

    Public Shared Sub Save(nutrition As ExamNutritionModel)
        ' eiAuto holds the nu_auto row key found for nutrition.Eiauto, not the nu_eiauto value
        ' itself.
        Dim eiAuto = ExamNutritionRepository.FindAutoByEiAuto(nutrition.Eiauto)

        If eiAuto <= 0 Then
            ' Each @ name is filled from the matching property of nutrition. nu_indate comes from
            ' the database clock as yyyyMMddHHmmss.
            Dim sql =
$"
REPLACE INTO {TABLE생활습관영양} (
nu_eiauto, nu_1, nu_2, nu_3, nu_4, nu_5, nu_6, nu_7, nu_8, nu_9, nu_10, nu_11,
nu_score, nu_evaluation, nu_presc_advice1, nu_presc_advice2, nu_presc_advice3, 
nu_presc_restraint1, nu_presc_restraint2, nu_presc_restraint3, nu_presc_good_habits1, 
nu_presc_good_habits2, nu_presc_linkage, nu_inuser, nu_indate 
) VALUES (
@Eiauto, @Item1, @Item2, @Item3, @Item4, @Item5, @Item6, @Item7, @Item8, @Item9, @Item10, 
@Item11, @Score, @Evaluation, @PrescriptionAdvice1, @PrescriptionAdvice2, 
@PrescriptionAdvice3, @PrescriptionRestraint1, @PrescriptionRestraint2, 
@PrescriptionRestraint3, @PrescriptionGoodHabits1, @PrescriptionGoodHabits2, 
@PrescriptionLinkage, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)"
            Execute(sql, nutrition)
            LogManager.SaveLog(SaveLogKind.신규, TABLE생활습관영양, "nu_eiauto", nutrition.Eiauto, Main.MUsrR.ID)
        Else
            Dim old = FindByAuto(eiAuto)
            Dim new_ = nutrition

            If old.IsEqual(new_) Then Exit Sub

            ' new_ and nutrition are the same object, so the caller's model receives the row key
            ' that Update uses in WHERE nu_auto = @Auto.
            new_.Auto = eiAuto
            Update(new_)
        End If


    End Sub

    Public Shared Sub Update(nutrition As ExamNutritionModel)
        ' Unlike the other exam tables, this update also rewrites nu_inuser and nu_indate from the
        ' model. A model without the original values will overwrite them. nu_update still uses the
        ' database clock.
        Dim sql =
        $"
UPDATE {TABLE생활습관영양} SET
nu_1 = @Item1, nu_2 = @Item2, nu_3 = @Item3, nu_4 = @Item4, nu_5 = @Item5, nu_6 = @Item6,
nu_7 = @Item7, nu_8 = @Item8, nu_9 = @Item9, nu_10 = @Item10, nu_11 = @Item11,  
nu_score = @Score, nu_evaluation = @Evaluation, nu_presc_advice1 = @PrescriptionAdvice1,
nu_presc_advice2 = @PrescriptionAdvice2, nu_presc_advice3 = @PrescriptionAdvice3,
nu_presc_restraint1 = @PrescriptionRestraint1, nu_presc_restraint2 = @PrescriptionRestraint2,
nu_presc_restraint3 = @PrescriptionRestraint3, nu_presc_good_habits1 = @PrescriptionGoodHabits1,
nu_presc_good_habits2 = @PrescriptionGoodHabits2, nu_presc_linkage = @PrescriptionLinkage,
nu_inuser = @Inuser, nu_indate = @Indate, nu_upuser = @UpUser, nu_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
WHERE nu_auto = @Auto"

        Execute(sql, nutrition)
        LogManager.SaveLog(SaveLogKind.수정, TABLE생활습관영양, "nu_eiauto", nutrition.Eiauto, Main.MUsrR.ID)
    End Sub


    Public Shared Sub Delete(eiAuto As Integer)
        ' The log is written before the DELETE, so it is recorded even if no row matches eiAuto.
        LogManager.SaveLog(SaveLogKind.삭제, TABLE생활습관영양, "nu_eiauto", eiAuto, Main.MUsrR.ID)

        Dim sql =
$"
DELETE FROM {TABLE생활습관영양}
WHERE nu_eiauto = @eiauto"

        Execute(sql, New With {.eiauto = eiAuto})

    End Sub

End Class
