' SaveLog overloads build the trailing condition that identifies the affected rows, in the form
' "AND field = value ...", and pass it with table, kind and user to CsLog.Save against DATABASE.
' Integer values are inserted unquoted. String values are quoted after EscapeLiteral doubles their
' single quotes. Table and field names are inserted exactly as given.
Imports cspModCommon
Imports cspModCommon.CsDbCombo
Imports cspModCommon.Kind
Imports cspModCommon.CsString


Friend Module LogManager

#Region "LogsAdd 老馆 贸府 "
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, filedName As String, eiAuto As Integer, userId As String)
        ' An id of 15 on column col yields "AND col = 15  " with no quotes.
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = {1}  ", filedName, eiAuto))
    End Sub
#End Region

#Region "LogsAdd 2 "
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, filedName As String, value As String, userId As String)
        ' A value of O'Neil yields "AND col = 'O''Neil'  ", keeping the quote inside the literal.
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = '{1}'  ", filedName, EscapeLiteral(value)))
    End Sub
#End Region

    ''' <summary>
    ''' Nothing becomes an empty string, so the condition reads col = '' instead of throwing on
    ''' Replace.
    ''' </summary>
    Private Function EscapeLiteral(value As String) As String
        Return If(value, String.Empty).Replace("'", "''")
    End Function

#Region "LogsAdd3 "
    ''' <summary>
    ''' This differs from the sixth overload only in value1's type, so passing an Integer selects
    ''' the unquoted form.
    ''' </summary>
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, fieldName1 As String, fieldName2 As String, fieldName3 As String,
 value1 As Integer, value2 As String, value3 As String, userId As String)
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = {1} AND {2} = '{3}' AND {4} = '{5}' ",
                                                                                  fieldName1, value1, fieldName2, EscapeLiteral(value2), fieldName3, EscapeLiteral(value3)))
    End Sub
#End Region

#Region "LogsAdd4"
    ''' <summary>
    ''' The Integer/String pairing distinguishes this from the next overload, which quotes both
    ''' values.
    ''' </summary>
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, fielddName1 As String, fieldName2 As String, eiAuto As Integer, value As String, userId As String)
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = {1} AND {2} = '{3}' ", fielddName1, eiAuto, fieldName2, EscapeLiteral(value)))
    End Sub
#End Region

#Region "LogsAdd5"
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, fielddName1 As String, fieldName2 As String, value1 As String, value2 As String, userId As String)
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = '{1}' AND {2} = '{3}' ", fielddName1, EscapeLiteral(value1), fieldName2, EscapeLiteral(value2)))
    End Sub
#End Region

#Region "LogsAdd6"
    ''' <summary>
    ''' All three values are quoted and escaped, which suits string keys. An Integer value1 binds to
    ''' the third overload instead.
    ''' </summary>
    Public Sub SaveLog(kind As SaveLogKind, tableName As String, fieldName1 As String, fieldName2 As String, fieldName3 As String,
                          value1 As String, value2 As String, value3 As String, userId As String)
        CsLog.Save(DATABASE, tableName, kind, userId, String.Format("AND {0} = '{1}' AND {2} = '{3}' AND {4} = '{5}' ",
                                                                                  fieldName1, EscapeLiteral(value1), fieldName2, EscapeLiteral(value2), fieldName3, EscapeLiteral(value3)))
    End Sub
#End Region

End Module
