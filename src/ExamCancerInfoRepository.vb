' Reads and writes the cancer-information row kept for each ci_eiauto value, using
' DatabaseModule's query helpers for whole rows and a MySqlDataReader for single columns. Save
' works as an upsert: FindAuto looks up the row's ci_auto, an insert follows when there is none,
' and otherwise Update runs only if the stored row differs from the model. The per-column Save
' methods route through ExistCallback, which calls SaveOne to insert a new row holding just that
' column, or UpdateOne to rewrite only that column when it changed. Each write is logged through
' LogManager under the current user's ID from Main.MUsrR.
Imports tallaLia.Models
Imports cspModels
Imports cspModCommon
Imports MySql.Data.MySqlClient
Imports Dapper

Public Class ExamCancerInfoRepository

    ''' <summary>
    ''' Looks up by the primary key ci_auto; Save calls it only with a key FindAuto has just
    ''' returned, so a row is expected there.
    ''' </summary>
    Public Shared Function FindByAuto(ByVal auto As Integer) As ExamCancerInfoModel
        Dim sql As String = $"SELECT *
FROM {DatabaseModule.TABLE암정보}
WHERE ci_auto = @auto "
        Return DatabaseModule.QueryFirstOrDefault(Of ExamCancerInfoModel)(sql, New With {.auto = auto})
    End Function

    ''' <summary>
    ''' Returns the whole model for the row tied to an ei auto key; FindAuto runs the same query but
    ''' keeps only the key.
    ''' </summary>
    Public Shared Function FindByEiauto(ByVal eiAuto As Integer) As ExamCancerInfoModel
        Dim sql As String = $"SELECT *
FROM {DatabaseModule.TABLE암정보}
WHERE ci_eiauto = @eiAuto "
        Return DatabaseModule.QueryFirstOrDefault(Of ExamCancerInfoModel)(sql, New With {.eiauto = eiAuto})
    End Function

    ''' <summary>
    ''' Maps a missing row to 0: ?. turns a Nothing result into a null Integer and If substitutes 0,
    ''' so callers treat 0 or less as no row. For example, an eiAuto with no row yields 0 and Save
    ''' inserts.
    ''' </summary>
    Public Shared Function FindAuto(ByVal eiAuto As Integer) As Integer
        Dim sql As String = $"
SELECT * FROM {DatabaseModule.TABLE암정보}
WHERE ci_eiauto = @eiAuto "
        Return If(DatabaseModule.QueryFirstOrDefault(Of ExamCancerInfoModel)(sql, New With {.eiauto = eiAuto})?.Auto, 0)
    End Function

    Public Shared Sub Save(ByVal cancerInfo As ExamCancerInfoModel)
        Dim auto As Integer = FindAuto(cancerInfo.Eiauto)
        If auto <= 0 Then
            ' The insert lists every column except ci_auto, filling each @ parameter from the
            ' same-named property of cancerInfo.
            Dim sql As String = $"INSERT INTO {DatabaseModule.TABLE암정보}(
ci_eiauto, ci_wi_fee, ci_wi_prior, ci_ganup_fee, ci_ganup_prior, 
ci_gandown_fee, ci_gandown_prior, ci_daejang_fee, ci_daejang_prior, ci_daejang_cheonggu, 
ci_yubang_fee, ci_yubang_prior, ci_womb_fee, ci_womb_prior, ci_pye_fee, ci_pye_prior
) VALUES (
@eiauto, @wifee, @wiprior, @ganupfee, @ganupprior,
@gandownfee, @gandownprior, @daejangfee, @daejangprior, @daejangcheonggu,
@yubangfee, @yubangprior, @wombfee, @wombprior, @pyefee, @pyeprior
)
"
            DatabaseModule.Execute(sql, cancerInfo)

            ' The log entry is keyed by ci_eiauto, the same key used for lookups, rather than by
            ' the new row's ci_auto.
            LogManager.SaveLog(SaveLogKind.저장, DatabaseModule.TABLE암정보, "ci_eiauto", cancerInfo.Eiauto, Main.MUsrR.ID)
        Else
            ' An unchanged model writes nothing and adds no log entry, so repeated saves of the
            ' same data leave no trace.
            If Not FindByAuto(auto).IsEqual(cancerInfo) Then
                ' Models built by SaveOne carry only Eiauto, so the found key is copied in for
                ' Update's WHERE ci_auto; this also changes the caller's object.
                cancerInfo.Auto = auto
                Update(cancerInfo)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Overwrites all fifteen data columns from the model, so whatever each property holds replaces
    ''' the stored value; Auto must already hold the row key, and ci_eiauto is never changed here.
    ''' </summary>
    Public Shared Sub Update(ByVal cancerInfo As ExamCancerInfoModel)
        Dim sql As String = $"
UPDATE {DatabaseModule.TABLE암정보} SET
ci_wi_fee = @wifee,
ci_wi_prior = @wiprior,
ci_ganup_fee = @ganupfee,
ci_ganup_prior = @ganupprior,
ci_gandown_fee = @gandownfee,
ci_gandown_prior = @gandownprior,
ci_daejang_fee = @daejangfee,
ci_daejang_prior = @daejangprior,
ci_daejang_cheonggu = @daejangcheonggu,
ci_yubang_fee = @yubangfee,
ci_yubang_prior = @yubangprior,
ci_womb_fee = @wombfee,
ci_womb_prior = @wombprior,
ci_pye_fee = @pyefee,
ci_pye_prior = @pyeprior
WHERE ci_auto = @auto
"
        DatabaseModule.Execute(sql, cancerInfo)
        LogManager.SaveLog(SaveLogKind.수정, DatabaseModule.TABLE암정보, "ci_eiauto", cancerInfo.Eiauto, Main.MUsrR.ID)
    End Sub

    Public Shared Sub Delete(ByVal cancerInfo As ExamCancerInfoModel)
        Dim sql As String = $"
UPDATE {DatabaseModule.TABLE암정보} SET
"
        DatabaseModule.Execute(sql, cancerInfo)
        LogManager.SaveLog(SaveLogKind.삭제, DatabaseModule.TABLE암정보, "ci_eiauto", cancerInfo.Eiauto, Main.MUsrR.ID)
    End Sub

    '하나씩 
    Private Shared Sub UpdateOne(ByVal eiAuto As Integer, ByVal columnName As String, ByVal value As Object)
        ' Reads the stored value as Object so a column of any type can be compared with the
        ' incoming value before writing.
        Dim fValue As Object = FindByOne(Of Object)(columnName, eiAuto)
        '값이 다르면 수정함
        If value <> fValue Then
            ' The column name is pasted into the SQL text, so it must be one of the CiField names;
            ' only the value travels as a parameter.
            Dim sql As String = $"
        UPDATE {DatabaseModule.TABLE암정보} SET 
        {columnName} = @value 
        WHERE ci_eiauto = @eiauto"
            DatabaseModule.Execute(sql, New With {.eiAuto = eiAuto, .value = value})
            ' Logged like a full update under the ei auto key, but only when the value differed.
            LogManager.SaveLog(SaveLogKind.수정, DatabaseModule.TABLE암정보, "ci_eiauto", eiAuto, Main.MUsrR.ID)
        End If
    End Sub

    ''' <summary>
    ''' Returns the named column from the first row for eiAuto, or Nothing when no row exists;
    ''' eiAuto is an Integer, so formatting it into the SQL yields only digits.
    ''' </summary>
    Public Shared Function FindByOne(Of T)(ByVal columnName As String, ByVal eiAuto As Integer) As T
        Dim sql As String = $"SELECT {columnName} FROM {DatabaseModule.TABLE암정보}
    WHERE ci_eiauto = {eiAuto}"
        Using reader As MySqlDataReader = My_Reader(myCon, sql, DatabaseModule.DATABASE)
            If reader.Read() Then
                ' A NULL column comes back as DBNull.Value, not Nothing, and is then converted to
                ' T.
                Return reader(columnName)
            Else
                Return Nothing
            End If
        End Using
    End Function

    ''' <summary>
    ''' Reached only when FindAuto found no row, so Save takes the insert path and every column but
    ''' the chosen one gets the new model's default. Each If tests one CiField name, so a known name
    ''' sets exactly one property; for example ci_pye_prior with value "1" sets only PyePrior. An
    ''' unknown name sets nothing, yet Save still inserts a row holding only Eiauto.
    ''' </summary>
    Private Shared Sub SaveOne(ByVal eiAuto As Integer, ByVal columnName As String, ByVal value As Object)
        Dim cancerInfo As New ExamCancerInfoModel With {
            .Eiauto = eiAuto
        }
        If columnName = CiField.WI_FEE Then
            cancerInfo.WiFee = value
        End If
        If columnName = CiField.WI_PRIOR Then
            cancerInfo.WiPrior = value
        End If
        If columnName = CiField.GANUP_FEE Then
            cancerInfo.GanupFee = value
        End If
        If columnName = CiField.GANUP_PRIOR Then
            cancerInfo.GanupPrior = value
        End If
        If columnName = CiField.GANDOWN_FEE Then
            cancerInfo.GandownFee = value
        End If
        If columnName = CiField.GANDOWN_PRIOR Then
            cancerInfo.GandownPrior = value
        End If
        If columnName = CiField.DAEJANG_FEE Then
            cancerInfo.DaejangFee = value
        End If
        If columnName = CiField.DAEJANG_PRIOR Then
            cancerInfo.DaejangPrior = value
        End If
        If columnName = CiField.DAEJANG_CHEONGGU Then
            cancerInfo.DaejangCheonggu = value
        End If
        If columnName = CiField.YUBANG_FEE Then
            cancerInfo.YubangFee = value
        End If
        If columnName = CiField.YUBANG_PRIOR Then
            cancerInfo.YubangPrior = value
        End If
        If columnName = CiField.WOMB_FEE Then
            cancerInfo.WombFee = value
        End If
        If columnName = CiField.WOMB_PRIOR Then
            cancerInfo.WombPrior = value
        End If
        If columnName = CiField.PYE_FEE Then
            cancerInfo.PyeFee = value
        End If
        If columnName = CiField.PYE_PRIOR Then
            cancerInfo.PyePrior = value
        End If
        Save(cancerInfo)
    End Sub

    '하나씩
    Private Shared Sub ExistCallback(Of T)(ByVal eiAuto As Integer, ByVal columnName As String, ByVal value As T, onSave As Action(Of Integer, String, T), onUpdate As Action(Of Integer, String, T))
        ' Chooses insert or update by whether a row exists for eiAuto, so the public setters never
        ' need to know which applies.
        If FindAuto(eiAuto) <= 0 Then
            onSave.Invoke(eiAuto, columnName, value)
        Else
            onUpdate.Invoke(eiAuto, columnName, value)
        End If
    End Sub

    '두개씩
    Private Shared Sub ExistCallback(Of T)(ByVal eiAuto As Integer, ByVal columnName1 As String, ByVal columnName2 As String, ByVal value1 As T, ByVal value2 As T, twoSave As Action(Of Integer, String, String, T, T), twoUpdate As Action(Of Integer, String, String, T, T))
        ' Same existence check, handing two column and value pairs to whichever delegate applies.
        If FindAuto(eiAuto) <= 0 Then
            twoSave.Invoke(eiAuto, columnName1, columnName2, value1, value2)
        Else
            twoUpdate.Invoke(eiAuto, columnName1, columnName2, value1, value2)
        End If
    End Sub

    '세개씩
    Private Shared Sub ExistCallback(Of T)(ByVal eiAuto As Integer, ByVal columnName1 As String, ByVal columnName2 As String, ByVal columnName3 As String, ByVal value1 As T, ByVal value2 As T, ByVal value3 As T, threeSave As Action(Of Integer, String, String, String, T, T, T), threeUpdate As Action(Of Integer, String, String, String, T, T, T))
        If FindAuto(eiAuto) <= 0 Then
            threeSave.Invoke(eiAuto, columnName1, columnName2, columnName3, value1, value2, value3)
        Else
            threeUpdate.Invoke(eiAuto, columnName1, columnName2, columnName3, value1, value2, value3)
        End If
    End Sub

    'Save
    Public Shared Sub SaveWiFee(ByVal eiauto As Integer, ByVal value As String)
        ' One setter per CiField column, fifteen in all; each fixes the column name and lets
        ' ExistCallback pick SaveOne or UpdateOne. T is inferred as String, and VB's relaxed
        ' delegate conversion lets methods taking Object stand in for Action(Of Integer, String,
        ' String).
        ExistCallback(eiauto, CiField.WI_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveWiPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.WI_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveGanUpFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.GANUP_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveGanUpPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.GANUP_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveGanDownFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.GANDOWN_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveGanDownPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.GANDOWN_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveDaejangCheonggu(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.DAEJANG_CHEONGGU, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveDaejangFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.DAEJANG_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveDaejangPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.DAEJANG_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveYubangFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.YUBANG_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveYubangPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.YUBANG_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveWombFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.WOMB_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SaveWombPrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.WOMB_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SavePyeFee(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.PYE_FEE, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
    Public Shared Sub SavePyePrior(ByVal eiauto As Integer, ByVal value As String)
        ExistCallback(eiauto, CiField.PYE_PRIOR, value, AddressOf SaveOne, AddressOf UpdateOne)
    End Sub
End Class
