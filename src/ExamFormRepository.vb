Imports cspModCommon
Imports MySql.Data.MySqlClient
Imports tallaLia.Models

''' <summary>
''' Consent forms (TABLE동의서), one per resident number; ef_jumin is stored encrypted. The number
''' comes plain (injuk) or as wj stores it, encrypted (frmAgreement's wj_etc1): both name one form.
''' </summary>
Public Class ExamFormRepository
    Public Shared Function FindByJumin(jumin As String) As ExamFormModel
        ' Empty input returns Nothing without a query, so Save goes on to insert.
        If StringModule.IsEmpty(jumin) Then Return Nothing
        ' Both input forms pass through DecryptValue, which leaves the plain number that the query
        ' then encrypts.
        jumin = modCommon.DecryptValue(jumin, "")
        ' The number is put in as an escaped literal and encrypted by the SQL that Encryptsql
        ' builds, so it is compared with the stored ciphertext; when several rows match, the
        ' highest ef_auto wins.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamFormModel)($"SELECT *, {modCommon.Decryptsql("ef_jumin", "ef_jumin")}
FROM {DatabaseModule.TABLE동의서}
WHERE ef_jumin = {modCommon.Encryptsql(MySqlHelper.EscapeString(jumin))}
ORDER BY ef_auto DESC")
        ' The ?. check lets a missing row through as Nothing.
        If Not String.IsNullOrWhiteSpace(result?.Jumin) Then result.Jumin = modCommon.DecryptValue(result.Jumin, "")
        Return result
    End Function

    Public Shared Sub Save(form As ExamFormModel)
        ' This normalises the caller's form in place, so form.Jumin holds the DecryptValue result
        ' afterwards.
        form.Jumin = modCommon.DecryptValue(form.Jumin, "")
        Dim old = FindByJumin(form.Jumin)
        If old Is Nothing Then
            form.InUser = MUsrR.ID
            ' The new key comes back through LAST_INSERT_ID into form.Auto.
            form.Auto = DatabaseModule.QuerySingle(Of Integer)($"
INSERT INTO {DatabaseModule.TABLE동의서}(
ef_name, ef_infantname, ef_jumin, ef_general, ef_cancer, ef_infant, ef_num1, ef_num2,
ef_num3, ef_symd, ef_eymd, ef_relationship, ef_yoyangkiho, ef_nameSign, ef_proxySign, ef_inuser, ef_indate
) VALUES (
@Name, @Infantname, {modCommon.Encryptsql(MySqlHelper.EscapeString(form.Jumin))}, @General, @Cancer, @Infant, @Num1, @Num2,
@Num3, @Symd, @Eymd, @Relationship, @Yoyangkiho, @NameSign, @ProxySign, @InUser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
); SELECT LAST_INSERT_ID();", form)
            LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE동의서, "ef_auto", form.Auto, MUsrR.ID)
        Else
            ' The update keeps the found row's key and leaves ef_jumin, ef_inuser and ef_indate as
            ' they were.
            form.Auto = old.Auto
            form.UpUser = MUsrR.ID
            DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE동의서} SET
ef_name = @Name, ef_infantname = @Infantname, ef_general = @General, ef_cancer = @Cancer,
ef_infant = @Infant, ef_num1 = @Num1, ef_num2 = @Num2, ef_num3 = @Num3,
ef_symd = @Symd, ef_eymd = @Eymd, ef_relationship = @Relationship, ef_yoyangkiho = @Yoyangkiho,
ef_nameSign = @NameSign, ef_proxySign = @ProxySign, ef_upuser = @UpUser, ef_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE ef_auto = @Auto", form)
            LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE동의서, "ef_auto", form.Auto, MUsrR.ID)
        End If
    End Sub
End Class
