' Holds the database and table names for the exam data and wraps Dapper calls so each one runs on
' the shared connection myCon. Every wrapper comes as a pair. The form without db forwards to the
' form with db, passing DATABASE. The db form calls ChangeDatabase and then hands its arguments
' unchanged to Dapper. The switch is left in place on the shared connection, so the database in
' effect is whichever one the latest wrapper call set. TableCom carries a subset of the same names
' as per-instance properties.
Imports System.Data
Imports cspModCommon.modCommon
Imports Dapper

Public Module DatabaseModule
    ''' <summary>
    ''' The wrapper forms without a db argument read this at every call, so assigning a new name
    ''' here redirects all later default calls. No code in this module reads the table-name fields
    ''' below.
    ''' </summary>
    Public DATABASE As String = "exam"

    Public TABLE검진비용 As String = "exam_healthclaim"

    Public TABLE비용 As String = "exam_cost"

    Public TABLE접수 As String = "exam_jupsu"
    Public TABLE인적 As String = "exam_injuk"
    Public TABLE검진 As String = "exam_gumjin"
    Public TABLE상태 As String = "exam_status"
    Public TABLE검진오더 As String = "exam_gumjinorder"
    Public TABLE일반문진표 As String = "exam_genquestionnaire"

    Public TABLE일반검진 As String = "exam_general"
    Public TABLE진찰상담 As String = "exam_generaljindan"
    Public TABLE종합판정 As String = "exam_totalpanjeong"
    Public TABLE정신건강검사 As String = "exam_depression"
    Public TABLE인지기능장애 As String = "exam_coglmp"

    Public TABLE생활습관정보 As String = "exam_lifestyleinfo"
    Public TABLE생활습관흡연 As String = "exam_smoking"
    Public TABLE생활습관음주 As String = "exam_alcohol"
    Public TABLE생활습관운동 As String = "exam_exercise"
    Public TABLE생활습관영양 As String = "exam_nutrition"
    Public TABLE생활습관비만 As String = "exam_overweight"
    Public TABLE생활습관처방전 As String = "exam_rxlifestyle"
    Public TABLE생활습관처방전흡연 As String = "exam_rxsmoking"
    Public TABLE생활습관처방전음주 As String = "exam_rxalcohol"
    Public TABLE생활습관처방전운동 As String = "exam_rxexercise"
    Public TABLE생활습관처방전영양 As String = "exam_rxnutrition"
    Public TABLE생활습관처방전비만 As String = "exam_rxoverweight"

    Public TABLE생활습관진단 As String = "exam_lifestylejindan"

    Public TABLE암정보 As String = "exam_cancerinfo"
    Public TABLE암문진표 As String = "exam_cancerquestionnaire"
    Public TABLE위암 As String = "exam_wi"
    Public TABLE간암 As String = "exam_gan"
    Public TABLE대장암 As String = "exam_daejang"
    Public TABLE유방암 As String = "exam_yubang"
    Public TABLE자궁경부암 As String = "exam_womb"
    Public TABLE폐암 As String = "exam_pye"


    Public TABLE코드등록 As String = "exam_cr"
    Public TABLE검사항목 As String = "kgs"
    Public TABLE약수가등록 As String = "ys"
    Public TABLE맵핑 As String = "exam_mapping"
    Public TABLE동의서 As String = "exam_form"
    Public TABLE자료연계파일목록 As String = "exam_file"
    Public TABLE자료연계수검자목록 As String = "exam_filelist"
    Public TABLE자료연계수검자검진항목 As String = "exam_filedetails"

    Public TABLE예약 As String = "exam_yk"

    ''' <summary>The model columns are mapped before the first query, whichever entry the host opens first.</summary>
    Sub New()
        ' A module's Sub New runs once, before the first access to any member of the module.
        ' Reading one of the table-name fields therefore triggers it as well.
        Main.InitializeDapper()
    End Sub

    Public Function Query(Of TFirst, TSecond, TThird, TReturn)(sql As String, map As Func(Of TFirst, TSecond, TThird, TReturn), Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional splitOn As String = "Id", Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of TReturn)
        Return Query(Of TFirst, TSecond, TThird, TReturn)(DatabaseModule.DATABASE, sql, map, param, transaction, buffered, splitOn, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' With Id as the default split, Dapper starts a new object at each Id column. For columns Id,
    ''' Name, Id, Code, Id, Qty, the pairs (Id, Name), (Id, Code) and (Id, Qty) go to TFirst,
    ''' TSecond and TThird, and map then combines the three.
    ''' </summary>
    Public Function Query(Of TFirst, TSecond, TThird, TReturn)(db As String, sql As String, map As Func(Of TFirst, TSecond, TThird, TReturn), Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional splitOn As String = "Id", Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of TReturn)
        ' ChangeDatabase changes the shared connection itself. It must run before the Dapper call,
        ' and it stays in effect afterwards for any other code that uses myCon.
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.Query(Of TFirst, TSecond, TThird, TReturn)(myCon, sql, map, param, transaction, buffered, splitOn, commandTimeout, commandType)
    End Function

    Public Function Query(Of TFirst, TSecond, TReturn)(sql As String, map As Func(Of TFirst, TSecond, TReturn), Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional splitOn As String = "Id", Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of TReturn)
        Return Query(Of TFirst, TSecond, TReturn)(DatabaseModule.DATABASE, sql, map, param, transaction, buffered, splitOn, commandTimeout, commandType)
    End Function

    Public Function Query(Of TFirst, TSecond, TReturn)(db As String, sql As String, map As Func(Of TFirst, TSecond, TReturn), Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional splitOn As String = "Id", Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of TReturn)
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.Query(Of TFirst, TSecond, TReturn)(myCon, sql, map, param, transaction, buffered, splitOn, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' A call such as Query(Of T)(sqlText, someString) binds to the db overload, because String is
    ''' a closer match than Object for the second argument. To reach this form with a string
    ''' parameter, name the argument, as in param:=someString.
    ''' </summary>
    Public Function Query(Of T)(sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of T)
        Return Query(Of T)(DatabaseModule.DATABASE, sql, param, transaction, buffered, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' With buffered left True, Dapper reads every row into a list before returning. With False,
    ''' rows stream from a reader that stays open on myCon until the sequence has been fully
    ''' enumerated.
    ''' </summary>
    Public Function Query(Of T)(db As String, sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional buffered As Boolean = True, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As IEnumerable(Of T)
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.Query(Of T)(myCon, sql, param, transaction, buffered, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' Returns Default(T) when the query yields no rows, which is Nothing for reference types and 0
    ''' for numbers. For value types, an absent row therefore looks the same as a zero value. Any
    ''' rows after the first are ignored.
    ''' </summary>
    Public Function QueryFirstOrDefault(Of T)(sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As T
        Return QueryFirstOrDefault(Of T)(DatabaseModule.DATABASE, sql, param, transaction, commandTimeout, commandType)
    End Function

    Public Function QueryFirstOrDefault(Of T)(db As String, sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As T
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.QueryFirstOrDefault(Of T)(myCon, sql, param, transaction, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' Returns Dapper's affected-row count. When param is a collection of objects, Dapper runs the
    ''' statement once per element, and the result is the sum of the counts.
    ''' </summary>
    Public Function Execute(sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As Integer
        Return Execute(DatabaseModule.DATABASE, sql, param, transaction, commandTimeout, commandType)
    End Function

    Public Function Execute(db As String, sql As String, Optional param As Object = Nothing, Optional transaction As IDbTransaction = Nothing, Optional commandTimeout As Integer? = Nothing, Optional commandType As CommandType? = Nothing) As Integer
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.Execute(myCon, sql, param, transaction, commandTimeout, commandType)
    End Function

    ''' <summary>
    ''' Dapper's QuerySingle throws when the result has zero rows or more than one, unlike
    ''' QueryFirstOrDefault. Here param is required, and no transaction or timeout is forwarded, so
    ''' Dapper's defaults apply to those.
    ''' </summary>
    Public Function QuerySingle(Of T)(sql As String, param As Object) As T
        Return QuerySingle(Of T)(DatabaseModule.DATABASE, sql, param)
    End Function

    Public Function QuerySingle(Of T)(db As String, sql As String, param As Object) As T
        myCon.ChangeDatabase(db)
        Return Dapper.SqlMapper.QuerySingle(Of T)(myCon, sql, param)
    End Function

End Module

''' <summary>
''' Each instance gets its own copy of these names, set to the same strings as the matching
''' DatabaseModule fields. Changing one side does not affect the other. The class covers only part
''' of the module's list; for example, it has no 검진비용 or 예약 entry.
''' </summary>
Public Class TableCom
    Public Property DATABASE As String = "exam"

    Public Property 접수 As String = "exam_jupsu"
    Public Property 인적 As String = "exam_injuk"
    Public Property 검진 As String = "exam_gumjin"
    Public Property 일반문진표 As String = "exam_genquestionnaire"

    Public Property 일반검진 As String = "exam_general"
    Public Property 진찰상담 As String = "exam_generaljindan"
    Public Property 종합판정 As String = "exam_totalpanjeong"
    Public Property 정신건강검사 As String = "exam_depression"
    Public Property 인지기능장애 As String = "exam_coglmp"

    Public Property 생활습관흡연 As String = "exam_smoking"
    Public Property 생활습관음주 As String = "exam_alcohol"
    Public Property 생활습관운동 As String = "exam_exercise"
    Public Property 생활습관영양 As String = "exam_nutrition"
    Public Property 생활습관비만 As String = "exam_overweight"
    Public Property 생활습관처방전흡연 As String = "exam_rxsmoking"
    Public Property 생활습관처방전음주 As String = "exam_rxalcohol"
    Public Property 생활습관처방전운동 As String = "exam_rxexercise"
    Public Property 생활습관처방전영양 As String = "exam_rxnutrition"
    Public Property 생활습관처방전비만 As String = "exam_rxoverweight"
    Public Property 생활습관진단 As String = "exam_lifestylejindan"

    Public Property 코드등록 As String = "exam_cr"
    Public Property 자료연계파일목록 As String = "exam_file"
    Public Property 자료연계수검자목록 As String = "exam_filelist"

End Class
