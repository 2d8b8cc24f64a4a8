' Stores the lifestyle-exam header in TABLE생활습관정보, including the doctor's jumin value, which is
' written through modCommon.Encryptsql and read through modCommon.Decryptsql. Save calls
' FindAutoByEiAuto to choose between inserting and updating. On the update path it compares the
' stored row from FindByAuto with the incoming model using IsEqual before calling Update. Logging
' through LogManager.SaveLog happens on insert, in Update and in Delete.
Imports tallaLia.Models
Imports cspModCommon
Imports MySql.Data.MySqlClient
Public Class ExamLifestyleInfoRepository

    Public Shared Function FindByAuto(auto As Integer) As ExamLifestyleInfoModel

        ' The columns are listed explicitly rather than with *, so li_doctorjumin can be selected
        ' through modCommon.Decryptsql under its own column name.
        Dim sql =
$"SELECT
li_eiauto, li_gumjinymd, li_panjeongymd, li_placegubun, li_resultmethod, li_resultmethodymd,
li_doctormeonheo, li_doctorname, {modCommon.Decryptsql("li_doctorjumin", "li_doctorjumin")}, li_inuser, li_indate, li_upuser,li_update
FROM {TABLE생활습관정보}
WHERE li_auto = @auto "

        Dim data = QueryFirstOrDefault(Of ExamLifestyleInfoModel)(sql, New With {.auto = auto})

        Return data

    End Function

    Public Shared Function FindAutoByEiAuto(eiAuto As Integer) As Integer
        Dim sql =
    $"
SELECT li_auto FROM {TABLE생활습관정보}
WHERE li_eiauto = {eiAuto}"

        Dim data = QueryFirstOrDefault(Of ExamLifestyleInfoModel)(sql, New With {.eiAuto = eiAuto})

        ' Returns 0 when no li_eiauto row exists, which Save reads as the signal to insert.
        Return If(data?.Auto, 0)

    End Function

    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamLifestyleInfoModel
        Dim sql =
$"SELECT 
li_eiauto, li_gumjinymd, li_panjeongymd, li_placegubun, li_resultmethod, li_resultmethodymd,
li_doctormeonheo, li_doctorname, {modCommon.Decryptsql("li_doctorjumin", "li_doctorjumin")}, li_inuser, li_indate, li_upuser,li_update
FROM {TABLE생활습관정보}
WHERE li_eiauto = @eiAuto "

        Dim data = QueryFirstOrDefault(Of ExamLifestyleInfoModel)(sql, New With {.eiAuto = eiAuto})
        ' Non-blank values get a further modCommon.DecryptValue pass. FindByAuto does not do this,
        ' so the two finders can return Doctorjumin in different forms.
        If Not String.IsNullOrWhiteSpace(data?.Doctorjumin) Then
            data.Doctorjumin = modCommon.DecryptValue(data?.Doctorjumin, "")
        End If


        Return data

    End Function

    Public Shared Sub Save(lsInfo As ExamLifestyleInfoModel)
        Dim lsAuto = FindAutoByEiAuto(lsInfo.Eiauto)

        If lsAuto <= 0 Then
            ' Doctorjumin is escaped with MySqlHelper.EscapeString, wrapped by
            ' modCommon.Encryptsql and placed directly in the SQL text rather than bound as a
            ' parameter. An empty value is stored as the literal ''.
            Dim sql =
$"
REPLACE INTO {TABLE생활습관정보} (
li_eiauto, li_gumjinymd, li_panjeongymd, li_placegubun, li_resultmethod, li_resultmethodymd,
li_doctormeonheo, li_doctorname, li_doctorjumin, li_inuser, li_indate
)
VALUES (
@Eiauto, @Gumjinymd, @Panjeongymd, @Placegubun, @Resultmethod, @Resultmethodymd,
@Doctormeonheo, @Doctorname, {If(StringModule.IsEmpty(lsInfo.Doctorjumin), "''", modCommon.Encryptsql(MySqlHelper.EscapeString(lsInfo.Doctorjumin)))},
@Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
)"
            Execute(sql, lsInfo)
            LogManager.SaveLog(SaveLogKind.신규, TABLE생활습관정보, "li_eiauto", lsInfo.Eiauto, Main.MUsrR.ID)
        Else
            Dim old = FindByAuto(lsAuto)
            Dim new_ = lsInfo

            If old.IsEqual(new_) Then Exit Sub

            ' new_ is the caller's object, so setting Auto here also changes the caller's model
            ' before Update uses it in WHERE li_auto = @Auto.
            new_.Auto = lsAuto
            Update(new_)
        End If

    End Sub

    Public Shared Sub Update(lsInfo As ExamLifestyleInfoModel)
        ' li_update is taken from the model's Update property, not from the database clock, so the
        ' caller must fill it in. Doctorjumin is encoded the same way as on insert.
        Dim sql =
$"
UPDATE {TABLE생활습관정보} SET
li_gumjinymd = @Gumjinymd,
li_panjeongymd = @Panjeongymd,
li_placegubun = @Placegubun,
li_resultmethod = @Resultmethod,
li_resultmethodymd = @Resultmethodymd,
li_doctormeonheo = @Doctormeonheo,
li_doctorname = @Doctorname,
li_doctorjumin = {If(StringModule.IsEmpty(lsInfo.Doctorjumin), "''", modCommon.Encryptsql(MySqlHelper.EscapeString(lsInfo.Doctorjumin)))},
li_upuser = @Upuser,
li_update = @Update 
WHERE li_auto = @Auto"

        Execute(sql, lsInfo)
        LogManager.SaveLog(SaveLogKind.수정, TABLE생활습관정보, "li_eiauto", lsInfo.Eiauto, Main.MUsrR.ID)
    End Sub

    Public Shared Sub Delete(eiAuto As Integer)
        ' The log entry is written before the DELETE, so it is recorded even when no row matches.
        LogManager.SaveLog(SaveLogKind.삭제, TABLE생활습관정보, "li_eiauto", eiAuto, Main.MUsrR.ID)
        Dim sql =
$"
DELETE FROM {TABLE생활습관정보}
WHERE li_eiauto = @eiAuto"

        Execute(sql, New With {.eiAuto = eiAuto})

    End Sub
End Class
