Imports cspModCommon
Imports MySql.Data.MySqlClient
Imports tallaLia.Models

''' <summary>
''' One progress row per examinee in TABLE상태, keyed by es_eiauto. Each Save…/Update… writes a
''' single column; the row is added first when the examinee has none yet.
''' </summary>
Public Class ExamStatusRepository
    Public Shared Function FindByEiAuto(eiAuto As Integer) As ExamStatusModel
        ' Next to *, the query selects a decrypt expression from modCommon.Decryptsql, passing
        ' es_ls_doctorjumin as both of its arguments. QueryFirstOrDefault gives Nothing when the
        ' examinee has no status row.
        Dim result = DatabaseModule.QueryFirstOrDefault(Of ExamStatusModel)($"SELECT *, {modCommon.Decryptsql("es_ls_doctorjumin", "es_ls_doctorjumin")}
FROM {DatabaseModule.TABLE상태}
WHERE es_eiauto = @eiAuto", New With {.eiAuto = eiAuto})
        ' The ?. skips this step when no row came back. A non-blank doctor jumin is then passed
        ' through modCommon.DecryptValue on the client before the model is returned.
        If Not String.IsNullOrWhiteSpace(result?.LifeStyleDoctorJumin) Then result.LifeStyleDoctorJumin = modCommon.DecryptValue(result.LifeStyleDoctorJumin, "")
        Return result
    End Function

    ''' <summary>
    ''' Inserts a complete row from the model and does no existence check itself; SaveColumn makes
    ''' that check before calling it.
    ''' </summary>
    Public Shared Sub Save(status As ExamStatusModel)
        ' The doctor jumin is not bound as a parameter. An empty value becomes the literal '', and
        ' any other value is escaped with MySqlHelper.EscapeString, wrapped by Encryptsql and
        ' written into the SQL text. es_indate comes from the database clock.
        DatabaseModule.Execute($"
INSERT INTO {DatabaseModule.TABLE상태}(
es_eiauto, es_gen_qn, es_gen_pr, es_gen_gumsa, es_dep_qn, es_dep_pr,
es_cog_qn, es_cog_pr, es_ls_qn, es_ls_pr, es_ls_smoking, es_ls_rxsmoking,
es_ls_alcohol, es_ls_rxalcohol, es_ls_exercise, es_ls_rxexercise, es_ls_nutrition, es_ls_rxnutrition,
es_ls_overweight, es_ls_rxoverweight, es_ls_doctorname, es_ls_doctormeonheo, es_ls_doctorjumin, es_oral_qn,
es_oral_pr, es_cancer_qn, es_cancer_pr, es_wi_joyeong, es_wi_naesigyeong, es_gan_up,
es_gan_down, es_daegang_Bunbyeon, es_daegang_naesigyeong, es_yubang, es_womb, es_pye_ct,
es_pye_sangdam, es_infant_qn, es_infant_pr, es_inuser, es_indate
) VALUES (
@EiAuto, @GeneralQn, @GeneralPr, @Gengumsa, @DepressQn, @DepressPr,
@CoglmpQn, @CoglmpPr, @LifestyleQn, @LifestylePr, @LifestyleSmoking, @LifestyleRxSmoking,
@LifestyleAlcohol, @LifestyleRxAlcohol, @LifestyleExercise, @LifestyleRxExercise, @LifestyleNutrition, @LifestyleRxNutrition,
@LifestyleOverweight, @LifestyleRxOverweight, @LifeStyleDoctorName, @LifeStyleDoctorMeonheo,
{If(StringModule.IsEmpty(status.LifeStyleDoctorJumin), "''", modCommon.Encryptsql(MySqlHelper.EscapeString(status.LifeStyleDoctorJumin)))}, @OralQn,
@OralPr, @CancerQn, @CancerPr, @WiJoyeong, @WiNaesigyeong, @GanUp,
@GanDown, @DaegangBunbyeon, @DaegangNaesigyeong, @Yubang, @Womb, @PyeCT,
@PyeSangdam, @InfantQn, @InfantPr, @Inuser, DATE_FORMAT(now(),'%Y%m%d%H%i%s')
)", status)
        ' The insert log is keyed by es_eiauto and the current user's ID.
        LogManager.SaveLog(SaveLogKind.Insert, DatabaseModule.TABLE상태, "es_eiauto", status.EiAuto, MUsrR.ID)
    End Sub

    ''' <summary>
    ''' column is one of the fixed es_… names below, never user input.
    ''' </summary>
    Friend Shared Sub SaveColumn(eiAuto As Integer, column As String, value As Object)
        ' The UPDATE below only changes an existing row. When FindByEiAuto finds none, a row
        ' holding only EiAuto and Inuser is inserted first, so the first write for a new examinee
        ' is not lost. The check and the two statements run one after another without any
        ' transaction shown here.
        If FindByEiAuto(eiAuto) Is Nothing Then Save(New ExamStatusModel With {.EiAuto = eiAuto, .Inuser = MUsrR.ID})
        ' Only value is bound as a parameter; the column name is spliced into the text. Every call
        ' also stamps es_upuser and es_update, even when the value is unchanged.
        DatabaseModule.Execute($"
UPDATE {DatabaseModule.TABLE상태} SET
{column} = @value,
es_upuser = @upUser,
es_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s')
WHERE es_eiauto = @eiAuto", New With {.value = value, .upUser = MUsrR.ID, .eiAuto = eiAuto})
        ' Each column write adds its own update log entry, so setting three columns leaves three
        ' entries.
        LogManager.SaveLog(SaveLogKind.Update, DatabaseModule.TABLE상태, "es_eiauto", eiAuto, MUsrR.ID)
    End Sub

    ''' <summary>
    ''' Each Save… wrapper passes one fixed column name, so callers can never supply their own.
    ''' </summary>
    Public Shared Sub SaveWiNaesigyeong(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_wi_naesigyeong", value)
    End Sub
    Public Shared Sub SaveWiJoyeong(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_wi_joyeong", value)
    End Sub
    Public Shared Sub SaveDaegangBunbyeon(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_daegang_Bunbyeon", value)
    End Sub
    Public Shared Sub SaveDaegangNaesigyeong(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_daegang_naesigyeong", value)
    End Sub
    Public Shared Sub SaveYubang(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_yubang", value)
    End Sub
    Public Shared Sub SaveGanUp(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_gan_up", value)
    End Sub
    Public Shared Sub SaveGanDown(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_gan_down", value)
    End Sub
    Public Shared Sub SaveWomb(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_womb", value)
    End Sub
    Public Shared Sub SavePyeCT(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_pye_ct", value)
    End Sub
    ''' <summary>
    ''' The Update… flag writers bind a Boolean rather than a String. How it is stored depends on
    ''' the column and the driver.
    ''' </summary>
    Public Shared Sub UpdateGenQn(eiAuto As Integer, flag As Boolean)
        SaveColumn(eiAuto, "es_gen_qn", flag)
    End Sub
    Public Shared Sub UpdateGenGumsa(eiAuto As Integer, flag As Boolean)
        SaveColumn(eiAuto, "es_gen_gumsa", flag)
    End Sub
    Public Shared Sub UpdateCancerQn(eiAuto As Integer, flag As Boolean)
        SaveColumn(eiAuto, "es_cancer_qn", flag)
    End Sub
    ''' <summary>
    ''' The depression and cognitive writers take String values, like the Save… wrappers above.
    ''' </summary>
    Public Shared Sub UpdateDepPr(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_dep_pr", value)
    End Sub
    Public Shared Sub UpdateCogPr(eiAuto As Integer, value As String)
        SaveColumn(eiAuto, "es_cog_pr", value)
    End Sub
End Class
