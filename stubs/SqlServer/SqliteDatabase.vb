' Stand-in for SQL Server: the database behind the stand-in. It runs the SQL that the stand-in
' receives on a fresh in-memory SQLite database (Microsoft.Data.Sqlite), after the schema script.

Public Enum ColumnType
    NVarChar
    UniqueIdentifier
    Bit
    TinyInt
    SmallInt
    Int
    BigInt
    [Decimal]
    DateTime
    DateTimeOffset
    Float
End Enum

Public Class ResultColumn
    Public Name As String
    Public Type As ColumnType
    Public Precision As Byte = 18
    Public Scale As Byte
End Class

''' <summary>What one statement gave: a result set (Columns set) or a count of changed rows.</summary>
Public Class StatementResult
    Public Kind As String
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Count As Long
End Class

Public Class SqliteDatabase
    Implements IDisposable

    Private Const DateTimeFormat As String = "yyyy-MM-dd HH:mm:ss.fffffff"
    Private Const DateTimeOffsetFormat As String = "yyyy-MM-dd HH:mm:ss.fffffffzzz"
    Private ReadOnly connection As New SqliteConnection("Data Source=:memory:")
    Private ReadOnly procedures As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ' Table.Column to its declared type with its size, e.g. decimal(9, 2), which SQLite leaves off a result column's type.
    Private ReadOnly declaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Runs the schema script, batch by batch (GO lines); a procedure's body is kept to run when called.</summary>
    Public Sub New(schemaScript As String)
        connection.Open()
        For Each batch In Regex.Split(schemaScript, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim sql = DropQualifiers(batch).Trim()
            ' The parameter list between the name and AS is dropped, so declared defaults never
            ' apply and parameter names go unchecked; SQL Server fills in defaults and rejects a
            ' missing or unknown parameter.
            Dim procedure = Regex.Match(sql, "^CREATE\s+PROC(?:EDURE)?\s+\[?(\w+)\]?.*?\bAS\b(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If procedure.Success Then
                procedures(procedure.Groups(1).Value) = procedure.Groups(2).Value
            ElseIf sql <> String.Empty Then
                Execute(sql, New Dictionary(Of String, Object))
            End If
        Next
        For Each table In Execute("SELECT name FROM sqlite_master WHERE type = 'table'", New Dictionary(Of String, Object))(0).Rows
            For Each column In Execute("PRAGMA table_info(" & CStr(table(0)) & ")", New Dictionary(Of String, Object))(0).Rows
                declaredTypes(CStr(table(0)) & "." & CStr(column(1))) = CStr(column(2))
            Next
        Next
    End Sub

    Public Function ExecuteProcedure(name As String, parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim body As String = Nothing
        If Not procedures.TryGetValue(DropQualifiers(name).Trim("["c, "]"c), body) Then
            Throw New InvalidOperationException("Could not find stored procedure '" & name & "'.")
        End If
        Return Execute(body, parameters)
    End Function

    ''' <summary>Runs each statement of a batch in order, with the parameters that it names.</summary>
    Public Function Execute(sql As String, parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        Dim names = parameters.Keys.ToDictionary(Function(k) k, Function(k) k, StringComparer.OrdinalIgnoreCase)
        For Each part In SplitStatements(DropQualifiers(sql))
            Dim statement = Regex.Replace(part, "@\w+", Function(m) If(names.ContainsKey(m.Value), names(m.Value), m.Value))
            Using command = connection.CreateCommand()
                command.CommandText = statement
                For Each used In Regex.Matches(statement, "@\w+").Cast(Of Match)().Select(Function(m) m.Value).Distinct()
                    If parameters.ContainsKey(used) Then command.Parameters.AddWithValue(used, ToSqlite(parameters(used)))
                Next
                results.Add(Run(command, Regex.Match(statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()))
            End Using
        Next
        Return results
    End Function

    Private Function Run(command As SqliteCommand, kind As String) As StatementResult
        Dim result As New StatementResult With {.Kind = kind}
        Using reader = command.ExecuteReader()
            If reader.FieldCount = 0 Then
                result.Count = Math.Max(reader.RecordsAffected, 0)
                Return result
            End If
            Dim schema = reader.GetSchemaTable()
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                result.Rows.Add(values)
            End While
            result.Columns = New List(Of ResultColumn)
            For i = 0 To reader.FieldCount - 1
                Dim ordinal = i
                Dim column = DeclaredColumn(reader.GetName(i), DeclaredType(reader, schema.Rows(i)), result.Rows.Select(Function(r) r(ordinal)))
                result.Columns.Add(column)
                For Each row In result.Rows
                    row(i) = FromSqlite(row(i), column)
                Next
            Next
            result.Count = result.Rows.Count
        End Using
        Return result
    End Function

    ''' <summary>The column's type as the schema declares it, or Nothing for an expression.</summary>
    Private Function DeclaredType(reader As SqliteDataReader, schema As DataRow) As String
        Dim declared As String = Nothing
        If declaredTypes.TryGetValue(schema("BaseTableName").ToString() & "." & schema("BaseColumnName").ToString(), declared) Then Return declared
        Try
            declared = reader.GetDataTypeName(CInt(schema("ColumnOrdinal")))
            ' SQLite names a storage class, in capitals, where the column has no declared type.
            If New String() {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(declared, StringComparer.Ordinal) Then Return Nothing
            Return declared
        Catch ex As InvalidOperationException
            Return Nothing
        End Try
    End Function

    Private Shared Function DeclaredColumn(name As String, declared As String, values As IEnumerable(Of Object)) As ResultColumn
        Dim column As New ResultColumn With {.Name = name}
        If declared Is Nothing Then
            ' An expression takes its type from its first value.
            Dim first = values.FirstOrDefault(Function(v) v IsNot DBNull.Value)
            If TypeOf first Is Long Then
                ' The type follows the values rather than the expression: whole numbers become Int
                ' if every one fits, else BigInt, and an empty or text result stays NVarChar. SQL
                ' Server gives an expression one type from its operands, whatever rows come back.
                column.Type = If(values.All(Function(v) v Is DBNull.Value OrElse (CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue)), ColumnType.Int, ColumnType.BigInt)
            ElseIf TypeOf first Is Double Then
                column.Type = ColumnType.Float
            End If
            Return column
        End If
        Dim parts = Regex.Match(declared.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        Select Case parts.Groups(1).Value
            Case "uniqueidentifier" : column.Type = ColumnType.UniqueIdentifier
            Case "bit" : column.Type = ColumnType.Bit
            Case "tinyint" : column.Type = ColumnType.TinyInt
            Case "smallint" : column.Type = ColumnType.SmallInt
            Case "int", "integer" : column.Type = ColumnType.Int
            Case "bigint" : column.Type = ColumnType.BigInt
            Case "decimal", "numeric"
                column.Type = ColumnType.Decimal
                If parts.Groups(2).Success Then column.Precision = CByte(parts.Groups(2).Value)
                If parts.Groups(3).Success Then column.Scale = CByte(parts.Groups(3).Value)
            ' date, smalldatetime and datetime2 are all sent as datetime, so values lose precision
            ' below 1/300 second and a date column reads as a DateTime; SQL Server sends each in
            ' its own type.
            Case "datetime", "smalldatetime", "datetime2", "date" : column.Type = ColumnType.DateTime
            Case "datetimeoffset" : column.Type = ColumnType.DateTimeOffset
            Case "float", "real" : column.Type = ColumnType.Float
        End Select
        Return column
    End Function

    ''' <summary>Stores a value so that, read back and sent again, it compares equal.</summary>
    Private Shared Function ToSqlite(value As Object) As Object
        Select Case True
            Case value Is Nothing : Return DBNull.Value
            Case TypeOf value Is Guid : Return CType(value, Guid).ToString("D")
            Case TypeOf value Is Boolean : Return If(CBool(value), 1L, 0L)
            ' Decimals are stored as SQLite reals, so digits beyond a double's precision can come
            ' back changed; SQL Server stores decimal exactly.
            Case TypeOf value Is Decimal : Return CDbl(value)
            Case TypeOf value Is Date : Return CDate(value).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
            Case TypeOf value Is DateTimeOffset : Return CType(value, DateTimeOffset).ToString(DateTimeOffsetFormat, CultureInfo.InvariantCulture)
        End Select
        Return value
    End Function

    Private Shared Function FromSqlite(value As Object, column As ResultColumn) As Object
        If value Is DBNull.Value Then Return value
        Dim invariant = CultureInfo.InvariantCulture
        Select Case column.Type
            Case ColumnType.UniqueIdentifier : Return Guid.Parse(CStr(value))
            Case ColumnType.Bit : Return Convert.ToInt64(value, invariant) <> 0
            Case ColumnType.TinyInt : Return Convert.ToByte(value, invariant)
            Case ColumnType.SmallInt : Return Convert.ToInt16(value, invariant)
            Case ColumnType.Int : Return Convert.ToInt32(value, invariant)
            Case ColumnType.BigInt : Return Convert.ToInt64(value, invariant)
            Case ColumnType.Decimal : Return Math.Round(Convert.ToDecimal(value, invariant), column.Scale)
            Case ColumnType.DateTime : Return Date.Parse(CStr(value), invariant)
            Case ColumnType.DateTimeOffset : Return DateTimeOffset.Parse(CStr(value), invariant)
            Case ColumnType.Float : Return Convert.ToDouble(value, invariant)
        End Select
        Return Convert.ToString(value, invariant)
    End Function

    ''' <summary>
    ''' Drops the qualifiers that SQL Server takes and SQLite does not, and turns T-SQL's
    ''' "Alias = CASE … END" in a select list into "CASE … END AS Alias".
    ''' </summary>
    Private Shared Function DropQualifiers(sql As String) As String
        sql = Regex.Replace(sql, ",\s*(\w+)\s*=\s*(CASE\b.*?\bEND)\b", ", $2 AS $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Return Regex.Replace(sql, "(\[WIC\]\.)?(\[dbo\]|\bdbo)\.", String.Empty, RegexOptions.IgnoreCase)
    End Function

    ''' <summary>Splits a batch at the semicolons that stand outside quotes and brackets.</summary>
    Private Shared Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim closing As Char = Nothing
        For Each c In sql
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        statements.Add(current.ToString())
        Return statements.Where(Function(s) s.Trim() <> String.Empty).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        connection.Dispose()
    End Sub

End Class
