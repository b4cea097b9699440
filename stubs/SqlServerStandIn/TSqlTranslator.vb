' Stand-in for SQL Server: rewrites the T-SQL that the project sends into SQLite's dialect.

''' <summary>One statement in SQLite's dialect and the @parameters it names.</summary>
Public Class TranslatedStatement
    Public Sql As String
    Public ParameterNames As New List(Of String)
End Class

''' <summary>
''' Only the rewrites that the project's statements need: dbo prefixes, N'...', TOP, GETDATE,
''' DATEADD, DATEDIFF in seconds, CAST/CONVERT to date, SCOPE_IDENTITY, INSERT without INTO, DELETE without FROM.
''' </summary>
Public NotInheritable Class TSqlTranslator
    Private Const Mark As Char = ChrW(1)
    Private Shared ReadOnly Functions As New Regex("\b(GETDATE|DATEADD|DATEDIFF|CAST|CONVERT|SCOPE_IDENTITY)\s*\(", RegexOptions.IgnoreCase)
    Private Shared ReadOnly Top As New Regex("\bSELECT(\s+DISTINCT)?\s+TOP\s*(\(\s*[^)]+\)|\d+)", RegexOptions.IgnoreCase)
    Private Const Now As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

    Private Sub New()
    End Sub

    ''' <summary>Splits a batch at its semicolons and rewrites each statement.</summary>
    Public Shared Function Translate(batch As String) As List(Of TranslatedStatement)
        Dim literals As New List(Of String)
        Dim code As String = MaskLiterals(batch, literals)
        Dim result As New List(Of TranslatedStatement)
        ' A batch splits only at semicolons, after literals and comments are masked, unlike SQL
        ' Server, which also runs statements placed one after another with no semicolon between
        ' them.
        For Each part As String In code.Split(";"c)
            If part.Trim().Length = 0 Then Continue For
            Dim statement As New TranslatedStatement()
            Dim sql As String = Rewrite(part)
            For Each m As Match In Regex.Matches(sql, "(?<!@)@\w+")
                If Not statement.ParameterNames.Contains(m.Value, StringComparer.OrdinalIgnoreCase) Then statement.ParameterNames.Add(m.Value)
            Next
            statement.Sql = Unmask(sql, literals)
            result.Add(statement)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Rewrites the schema: (max) sizes go, INT IDENTITY becomes SQLite's INTEGER row id, and
    ''' text and uniqueidentifier columns compare without case, as SQL Server's default collation does.
    ''' </summary>
    Public Shared Function TranslateSchema(script As String) As List(Of TranslatedStatement)
        Dim result As List(Of TranslatedStatement) = Translate(script)
        For Each statement As TranslatedStatement In result
            Dim sql As String = Regex.Replace(statement.Sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
            ' The seed and increment are dropped, unlike SQL Server's IDENTITY(seed, increment).
            ' Values come from SQLite, which assigns them only when the column is the INTEGER
            ' PRIMARY KEY.
            sql = Regex.Replace(sql, "\b(SMALL|TINY|BIG)?INT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
            If Regex.IsMatch(sql, "^\s*CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
                ' NOCASE folds only ASCII letters, unlike SQL Server's default case-insensitive
                ' collation, which also matches accented and other non-ASCII letters that differ
                ' in case.
                sql = Regex.Replace(sql, "\b(UNIQUEIDENTIFIER|N?VARCHAR(\s*\(\s*\d+\s*\))?|N?CHAR(\s*\(\s*\d+\s*\))?|N?TEXT)(?=[\s,)])", "$1 COLLATE NOCASE", RegexOptions.IgnoreCase)
            End If
            statement.Sql = sql
        Next
        Return result
    End Function

    ''' <summary>Replaces string literals by numbered marks and drops comments.</summary>
    Private Shared Function MaskLiterals(sql As String, literals As List(Of String)) As String
        Dim sb As New StringBuilder()
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c Then
                Dim j As Integer = i + 1
                Do While j < sql.Length
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 Else Exit Do
                    Else
                        j += 1
                    End If
                Loop
                If sb.Length > 0 AndAlso Char.ToUpperInvariant(sb(sb.Length - 1)) = "N"c AndAlso (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then
                    sb.Length -= 1
                End If
                literals.Add(sql.Substring(i, Math.Min(j + 1, sql.Length) - i))
                sb.Append(Mark).Append(literals.Count - 1).Append(Mark)
                i = j + 1
            ElseIf c = "["c Then
                Dim j As Integer = sql.IndexOf("]"c, i)
                If j < 0 Then j = sql.Length - 1
                sb.Append(sql, i, j - i + 1)
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j As Integer = sql.IndexOf(ChrW(10), i)
                i = If(j < 0, sql.Length, j)
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Shared Function Unmask(sql As String, literals As List(Of String)) As String
        Return Regex.Replace(sql, Mark & "(\d+)" & Mark, Function(m) literals(Integer.Parse(m.Groups(1).Value)))
    End Function

    Private Shared Function Rewrite(sql As String) As String
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\s*\.\s*", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "^\s*INSERT\s+(?!INTO\b)", "INSERT INTO ", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
        sql = RewriteCalls(sql)
        Return RewriteTop(sql)
    End Function

    ''' <summary>SELECT TOP (n) becomes a LIMIT at the end of that SELECT's own scope.</summary>
    Private Shared Function RewriteTop(sql As String) As String
        Dim matches As MatchCollection = Top.Matches(sql)
        For k As Integer = matches.Count - 1 To 0 Step -1
            Dim m As Match = matches(k)
            Dim count As String = m.Groups(2).Value.Trim("("c, ")"c, " "c)
            Dim depth As Integer = 0
            Dim scopeEnd As Integer = sql.Length
            For i As Integer = m.Index + m.Length To sql.Length - 1
                If sql(i) = "("c Then depth += 1
                If sql(i) = ")"c Then
                    depth -= 1
                    If depth < 0 Then
                        scopeEnd = i
                        Exit For
                    End If
                End If
            Next
            sql = sql.Substring(0, scopeEnd).TrimEnd() & " LIMIT " & count & " " & sql.Substring(scopeEnd)
            sql = sql.Substring(0, m.Index) & "SELECT" & m.Groups(1).Value & sql.Substring(m.Index + m.Length)
        Next
        Return sql
    End Function

    ''' <summary>Rewrites the T-SQL functions that SQLite lacks, innermost arguments first.</summary>
    Private Shared Function RewriteCalls(sql As String) As String
        Dim sb As New StringBuilder()
        Dim position As Integer = 0
        Dim m As Match = Functions.Match(sql, position)
        While m.Success
            Dim open As Integer = m.Index + m.Length - 1
            Dim close As Integer = MatchingParen(sql, open)
            Dim args As List(Of String) = SplitArguments(RewriteCalls(sql.Substring(open + 1, close - open - 1)))
            sb.Append(sql, position, m.Index - position)
            sb.Append(RewriteCall(m.Groups(1).Value.ToUpperInvariant(), args))
            position = close + 1
            m = Functions.Match(sql, position)
        End While
        sb.Append(sql, position, sql.Length - position)
        Return sb.ToString()
    End Function

    Private Shared Function RewriteCall(name As String, args As List(Of String)) As String
        Select Case name
            Case "GETDATE" : Return Now
            ' last_insert_rowid() gives the connection's latest insert from any statement, or 0
            ' before any insert, unlike SQL Server's SCOPE_IDENTITY, which stays within the
            ' current scope and gives NULL when that scope inserted no identity value.
            Case "SCOPE_IDENTITY" : Return "last_insert_rowid()"
            Case "DATEADD"
                Return "strftime('%Y-%m-%d %H:%M:%f'," & args(2) & ",(" & args(1) & ")||' " & DateUnit(args(0)) & "')"
            Case "DATEDIFF" ' in seconds, the only unit the project asks for
                Return "(CAST(strftime('%s'," & args(2) & ") AS INTEGER)-CAST(strftime('%s'," & args(1) & ") AS INTEGER))"
            Case "CAST"
                Dim m As Match = Regex.Match(args(0), "^(.*)\s+AS\s+([\w\s(),]+)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                Return CastTo(m.Groups(1).Value, m.Groups(2).Value.Trim(), Nothing)
            Case Else ' CONVERT(type, value [, style])
                Return CastTo(args(1), args(0).Trim(), If(args.Count > 2, args(2).Trim(), Nothing))
        End Select
    End Function

    ''' <summary>
    ''' Dates are stored as text 'yyyy-MM-dd HH:mm:ss.fffffff'. A cast to date, or a CONVERT with a
    ''' date-only style, keeps that form at midnight, so it still compares as SQL Server compares it.
    ''' </summary>
    Private Shared Function CastTo(value As String, type As String, style As String) As String
        Dim upper As String = type.ToUpperInvariant()
        If upper = "DATE" OrElse (style IsNot Nothing AndAlso upper.Contains("CHAR") AndAlso "1 2 3 4 5 10 11 12 101 102 103 104 105 110 111 112".Split(" "c).Contains(style)) Then
            Return "strftime('%Y-%m-%d 00:00:00.0000000'," & value & ")"
        End If
        If upper.StartsWith("DATETIME") OrElse upper.StartsWith("SMALLDATETIME") OrElse upper = "UNIQUEIDENTIFIER" Then Return value
        If upper.Contains("CHAR") OrElse upper.Contains("TEXT") Then Return "CAST(" & value & " AS TEXT)"
        Return "CAST(" & value & " AS " & type & ")"
    End Function

    Private Shared Function DateUnit(unit As String) As String
        Select Case unit.Trim().ToLowerInvariant()
            Case "day", "dd", "d", "dy", "y" : Return "days"
            ' Every unit except the day names falls to seconds, minute and hour included. So
            ' DATEADD(minute, 5, d) adds five seconds here, where SQL Server adds five minutes.
            Case Else : Return "seconds"
        End Select
    End Function

    Private Shared Function MatchingParen(sql As String, open As Integer) As Integer
        Dim depth As Integer = 0
        For i As Integer = open To sql.Length - 1
            If sql(i) = "("c Then depth += 1
            If sql(i) = ")"c Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Throw New StandInError(102, "Incorrect syntax near '('.")
    End Function

    Private Shared Function SplitArguments(text As String) As List(Of String)
        Dim result As New List(Of String)
        Dim depth As Integer = 0
        Dim start As Integer = 0
        For i As Integer = 0 To text.Length - 1
            If text(i) = "("c Then depth += 1
            If text(i) = ")"c Then depth -= 1
            If text(i) = ","c AndAlso depth = 0 Then
                result.Add(text.Substring(start, i - start))
                start = i + 1
            End If
        Next
        result.Add(text.Substring(start))
        Return result
    End Function
End Class
