' Stand-in for SQL Server: one database (catalog) held in SQLite, created from its schema file.

''' <summary>An error that reaches the client as a TDS ERROR token, and so as a SqlException.</summary>
Public Class StandInError
    Inherits Exception

    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As TdsType
End Class

''' <summary>What one statement gave: a result set, or the rows it changed.</summary>
Public Class StatementResult
    Public Const SelectCommand As Integer = &HC1
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public RowCount As Integer
    ''' <summary>The TDS CurCmd of the DONE token: SELECT, INSERT, DELETE, UPDATE, or 0 for no count.</summary>
    Public Command As Integer

    Public ReadOnly Property IsResultSet As Boolean
        Get
            Return Columns IsNot Nothing
        End Get
    End Property

    ''' <summary>The value of a named column in a row.</summary>
    Public Function Item(row As Integer, column As String) As Object
        Return Rows(row)(Columns.FindIndex(Function(c) String.Equals(c.Name, column, StringComparison.OrdinalIgnoreCase)))
    End Function
End Class

Public Class SqlCatalog
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fffffff"
    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly GuidText As New Regex("^[0-9a-fA-F]{8}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{12}$")
    Private Shared ReadOnly DateText As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d+)?$")
    Private Shared ReadOnly OffsetText As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d+)? ?[+-]\d{2}:\d{2}$")

    Public ReadOnly Name As String
    Private ReadOnly _connection As SqliteConnection

    Public Sub New(name As String, schemaFile As String)
        Me.Name = name
        ' Each catalog lives in an in-memory SQLite database built fresh from its schema file, so
        ' its data is gone when the connection closes, unlike SQL Server, which keeps a database's
        ' data on disk across restarts.
        _connection = New SqliteConnection("Data Source=:memory:")
        _connection.Open()
        RunNative("PRAGMA foreign_keys = ON")
        For Each statement As TranslatedStatement In TSqlTranslator.TranslateSchema(File.ReadAllText(schemaFile))
            RunNative(statement.Sql)
        Next
    End Sub

    ''' <summary>Runs a T-SQL batch with its parameters (names with their @, compared without case) and gives each statement's result.</summary>
    Public Function Run(sql As String, parameters As IDictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        For Each statement As TranslatedStatement In TSqlTranslator.Translate(sql)
            results.Add(RunStatement(statement, parameters))
        Next
        Return results
    End Function

    Private Function RunStatement(statement As TranslatedStatement, parameters As IDictionary(Of String, Object)) As StatementResult
        Using command As SqliteCommand = _connection.CreateCommand()
            command.CommandText = statement.Sql
            For Each name As String In statement.ParameterNames
                Dim value As Object = Nothing
                If Not parameters.TryGetValue(name, value) Then Throw New StandInError(137, "Must declare the scalar variable """ & name & """.")
                command.Parameters.Add(New SqliteParameter(name, ToStored(value)))
            Next
            Dim verb As String = Regex.Match(statement.Sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
            Try
                If verb = "SELECT" OrElse verb = "WITH" Then Return Query(command)
                Dim result As New StatementResult()
                result.RowCount = command.ExecuteNonQuery()
                result.Command = If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0)))
                Return result
            Catch ex As SqliteException
                Throw ToError(ex)
            End Try
        End Using
    End Function

    Private Function Query(command As SqliteCommand) As StatementResult
        Dim result As New StatementResult() With {.Columns = New List(Of ResultColumn), .Command = StatementResult.SelectCommand}
        Dim declared As New List(Of String)
        Using reader As SqliteDataReader = command.ExecuteReader()
            For i As Integer = 0 To reader.FieldCount - 1
                result.Columns.Add(New ResultColumn() With {.Name = reader.GetName(i)})
                declared.Add(If(reader.GetDataTypeName(i), ""))
            Next
            While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                For i As Integer = 0 To reader.FieldCount - 1
                    Try
                        row(i) = reader.GetValue(i)
                    Catch ex As FormatException
                        row(i) = reader.GetString(i)
                    End Try
                Next
                result.Rows.Add(row)
            End While
        End Using
        For i As Integer = 0 To result.Columns.Count - 1
            Dim column As Integer = i
            Dim values As List(Of Object) = result.Rows.Select(Function(r) r(column)).Where(Function(v) Not IsDBNull(v)).ToList()
            Dim type As TdsType = If(DeclaredType(declared(i)), InferredType(values))
            If type.TypeId = TdsType.NVarChar OrElse type.TypeId = TdsType.BigVarBinary Then
                Dim longest As Integer = values.Select(Function(v) If(TypeOf v Is Byte(), CType(v, Byte()).Length \ 2, Convert.ToString(v, Invariant).Length)).DefaultIfEmpty(0).Max()
                ' Text and binary columns report a length of 8000, or the max form once a value
                ' passes 4000, whatever size the column declares, unlike SQL Server, which reports
                ' each column's declared length.
                type.Length = If(longest > 4000, TdsType.PlpLength, 8000)
            End If
            result.Columns(i).Type = type
            For Each row As Object() In result.Rows
                If Not IsDBNull(row(i)) Then row(i) = ToClient(type, row(i))
            Next
        Next
        result.RowCount = result.Rows.Count
        Return result
    End Function

    ''' <summary>The TDS type for a column's declared SQL Server type; Nothing for an expression.</summary>
    Private Shared Function DeclaredType(declared As String) As TdsType
        Dim m As Match = Regex.Match(declared.ToUpperInvariant(), "^\s*(\w+)\s*(\(\s*(\d+)\s*(,\s*(\d+)\s*)?\))?")
        Dim sizes As Group = m.Groups(3)
        Select Case m.Groups(1).Value
            Case "" : Return Nothing
            Case "UNIQUEIDENTIFIER" : Return New TdsType(TdsType.GuidType, 16)
            Case "BIGINT" : Return New TdsType(TdsType.IntN, 8)
            Case "SMALLINT" : Return New TdsType(TdsType.IntN, 2)
            Case "TINYINT" : Return New TdsType(TdsType.IntN, 1)
            Case "INT", "INTEGER" : Return New TdsType(TdsType.IntN, 4)
            Case "BIT" : Return New TdsType(TdsType.BitN, 1)
            Case "DATETIMEOFFSET" : Return New TdsType(TdsType.DateTimeOffsetN, 0, 0, 7)
            ' datetime and smalldatetime columns reach the client as datetime2 with seven
            ' fractional digits, unlike SQL Server, which sends them as their own, coarser types.
            Case "DATETIME", "DATETIME2", "SMALLDATETIME" : Return New TdsType(TdsType.DateTime2N, 0, 0, 7)
            Case "DATE" : Return New TdsType(TdsType.DateN, 3)
            Case "DECIMAL", "NUMERIC"
                Return New TdsType(TdsType.DecimalN, 17, CByte(If(sizes.Success, CInt(sizes.Value), 18)), CByte(If(m.Groups(5).Success, CInt(m.Groups(5).Value), 0)))
            Case "BINARY", "VARBINARY", "IMAGE", "BLOB", "TIMESTAMP", "ROWVERSION" : Return TdsType.ForBinary(False)
            ' Any declared type not named above, FLOAT, REAL and MONEY among them, falls to
            ' ForString, unlike SQL Server, which sends such columns with their own numeric types.
            Case Else : Return TdsType.ForString(False)
        End Select
    End Function

    ''' <summary>The type of an expression column, from the values SQLite gave.</summary>
    Private Shared Function InferredType(values As List(Of Object)) As TdsType
        If values.Count = 0 Then Return TdsType.ForString(False)
        If values.All(Function(v) TypeOf v Is Long) Then
            Return New TdsType(TdsType.IntN, If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), 4, 8))
        End If
        If values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return New TdsType(TdsType.FltN, 8)
        If values.All(Function(v) TypeOf v Is Byte()) Then Return TdsType.ForBinary(False)
        Dim texts As List(Of String) = values.Select(Function(v) Convert.ToString(v, Invariant)).ToList()
        If texts.All(Function(t) GuidText.IsMatch(t)) Then Return New TdsType(TdsType.GuidType, 16)
        If texts.All(Function(t) DateText.IsMatch(t)) Then Return New TdsType(TdsType.DateTime2N, 0, 0, 7)
        If texts.All(Function(t) OffsetText.IsMatch(t)) Then Return New TdsType(TdsType.DateTimeOffsetN, 0, 0, 7)
        Return TdsType.ForString(False)
    End Function

    ''' <summary>Converts what SQLite gave into the .NET value of the column's TDS type.</summary>
    Public Shared Function ToClient(type As TdsType, value As Object) As Object
        Select Case type.TypeId
            Case TdsType.GuidType
                If TypeOf value Is Guid Then Return value
                If TypeOf value Is Byte() Then Return New Guid(CType(value, Byte()))
                Return New Guid(CStr(value))
            Case TdsType.IntN
                Select Case type.Length
                    Case 1 : Return Convert.ToByte(value, Invariant)
                    Case 2 : Return Convert.ToInt16(value, Invariant)
                    Case 4 : Return Convert.ToInt32(value, Invariant)
                    Case Else : Return Convert.ToInt64(value, Invariant)
                End Select
            Case TdsType.BitN
                If TypeOf value Is String Then Return CStr(value) = "1" OrElse String.Equals(CStr(value), "true", StringComparison.OrdinalIgnoreCase)
                Return Convert.ToBoolean(value, Invariant)
            Case TdsType.DecimalN : Return Convert.ToDecimal(value, Invariant)
            Case TdsType.FltN : Return Convert.ToDouble(value, Invariant)
            Case TdsType.DateTime2N, TdsType.DateN
                Dim d As DateTime = If(TypeOf value Is DateTime, CDate(value), DateTime.Parse(Convert.ToString(value, Invariant), Invariant))
                Return If(type.TypeId = TdsType.DateN, d.Date, d)
            Case TdsType.DateTimeOffsetN
                Dim stored As DateTimeOffset = DateTimeOffset.Parse(Convert.ToString(value, Invariant), Invariant, DateTimeStyles.AssumeUniversal)
                Return New DateTimeOffset(stored.DateTime.Ticks, TimeSpan.Zero).ToOffset(stored.Offset.Negate())
            Case TdsType.BigVarBinary
                If TypeOf value Is Byte() Then Return value
                Return Encoding.UTF8.GetBytes(Convert.ToString(value, Invariant))
            Case Else
                If TypeOf value Is DateTime Then Return CDate(value).ToString(DateFormat, Invariant)
                If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
                Return Convert.ToString(value, Invariant)
        End Select
    End Function

    ''' <summary>
    ''' The form a client's value is stored and compared in: text for dates and GUIDs, 0/1 for bits.
    ''' A datetimeoffset is its UTC clock, so that comparisons, MAX and ORDER BY follow the instant and
    ''' a datetime compares with it as +00:00; a non-zero offset follows with its sign turned, so that
    ''' SQLite's date functions read the value's own clock back (CAST(x AS date) as SQL Server gives it).
    ''' </summary>
    Public Shared Function ToStored(value As Object) As Object
        Select Case True
            Case value Is Nothing : Return DBNull.Value
            Case TypeOf value Is Guid : Return value.ToString()
            Case TypeOf value Is DateTime : Return CDate(value).ToString(DateFormat, Invariant)
            Case TypeOf value Is DateTimeOffset
                Dim o As DateTimeOffset = CType(value, DateTimeOffset)
                Dim stored As New DateTimeOffset(o.UtcDateTime.Ticks, o.Offset.Negate())
                Return stored.ToString(If(o.Offset = TimeSpan.Zero, DateFormat, DateFormat & " zzz"), Invariant)
            Case TypeOf value Is Boolean : Return If(CBool(value), 1L, 0L)
            ' A decimal parameter is stored as a double, so digits beyond a double's precision are
            ' lost, unlike SQL Server's exact decimal.
            Case TypeOf value Is Decimal, TypeOf value Is Single : Return Convert.ToDouble(value, Invariant)
            Case TypeOf value Is Byte, TypeOf value Is Short, TypeOf value Is Integer : Return Convert.ToInt64(value, Invariant)
            Case Else : Return value
        End Select
    End Function

    Private Shared Function ToError(ex As SqliteException) As StandInError
        Dim text As String = ex.Message.Replace(Environment.NewLine, " ")
        ' Unique index violations also get 2627, where SQL Server uses 2601 for a unique index.
        ' Any message not matched below becomes 102, SQL Server's syntax-error number, whatever
        ' SQLite's cause was.
        Select Case True
            Case text.Contains("UNIQUE constraint failed") : Return New StandInError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint: " & text)
            Case text.Contains("FOREIGN KEY constraint failed") : Return New StandInError(547, "The statement conflicted with a FOREIGN KEY constraint: " & text)
            Case text.Contains("NOT NULL constraint failed") : Return New StandInError(515, "Cannot insert the value NULL: " & text)
            Case text.Contains("no such table") : Return New StandInError(208, "Invalid object name: " & text)
            Case text.Contains("no such column") : Return New StandInError(207, "Invalid column name: " & text)
            Case Else : Return New StandInError(102, text)
        End Select
    End Function

    ''' <summary>Runs a statement already in SQLite's dialect: the schema, a pragma, BEGIN, COMMIT or ROLLBACK.</summary>
    Public Sub RunNative(sql As String)
        Using command As SqliteCommand = _connection.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class
