' Stand-in for Microsoft SQL Server, which can't be had here: runs the T-SQL that the library and its
' schema send on SQLite (Microsoft.Data.Sqlite), adapting only the dbo. prefix, getdate(), getutcdate(),
' CONVERT(type, value[, 101]), CREATE TABLE types and CREATE PROCEDURE.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>The outcome of one statement: its result set (when it has one) and its row count.</summary>
Friend Class StatementResult
    Public Verb As String
    Public ColumnNames As String()
    Public ColumnTypes As String()
    Public ReadOnly Rows As New List(Of Object())
    Public RecordsAffected As Integer
End Class

''' <summary>A parameter as a client sends it: its value, or a request for the procedure's default.</summary>
Friend Class ParameterValue
    Public Name As String
    Public Value As Object
    Public IsDefault As Boolean
End Class

Friend Class SqlEngine
    Private Shared ReadOnly NoDefault As New Object
    Private ReadOnly _connection As SqliteConnection
    Private ReadOnly _procedures As New Dictionary(Of String, KeyValuePair(Of List(Of KeyValuePair(Of String, Object)), String))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>The time the running statement started: getdate() and getutcdate() give it throughout the statement.</summary>
    Private _statementTime As DateTimeOffset

    Public Sub New(database As String)
        _connection = New SqliteConnection("Data Source=" & database)
        _connection.Open()
        _connection.CreateFunction("getdate", Function() DateTimeText(_statementTime.LocalDateTime))
        _connection.CreateFunction("getutcdate", Function() DateTimeText(_statementTime.UtcDateTime))
        _connection.CreateFunction(Of String, Object, Object)("convert", Function(type, value) ConvertValue(type, value, Nothing))
        _connection.CreateFunction(Of String, Object, Object, Object)("convert", Function(type, value, style) ConvertValue(type, value, style))
        _connection.CreateCollation("SQLDATE", AddressOf CompareDates)
    End Sub

    ''' <summary>Runs a script whose batches are separated by GO lines.</summary>
    Public Sub RunScript(path As String)
        For Each batch In Regex.Split(File.ReadAllText(path), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Execute(batch, New Dictionary(Of String, Object))
        Next
    End Sub

    ''' <summary>Runs a batch of statements separated by ';', or defines the procedure that it creates.</summary>
    Public Function Execute(batch As String, parameters As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        Dim statements = SplitStatements(batch)
        SyncLock _connection
            If statements.Count > 0 AndAlso Regex.IsMatch(statements(0), "^CREATE\s+PROC", RegexOptions.IgnoreCase) Then
                DefineProcedure(Adapt(String.Join(";" & vbLf, statements)))
                Return results
            End If
            For Each statement In statements
                results.Add(ExecuteStatement(Adapt(statement), parameters))
            Next
        End SyncLock
        Return results
    End Function

    ''' <summary>Runs a stored procedure with the values sent, and its defaults for the rest.</summary>
    Public Function ExecuteProcedure(name As String, values As List(Of ParameterValue)) As List(Of StatementResult)
        name = Adapt(name).Trim("["c, "]"c)
        If Not _procedures.ContainsKey(name) Then Throw New InvalidOperationException($"Could not find stored procedure '{name}'.")
        Dim bindings As New Dictionary(Of String, Object)
        For Each declared In _procedures(name).Key
            ' Values are matched to declared parameters by name only, and sent names that the
            ' procedure does not declare are ignored, whereas SQL Server also binds unnamed
            ' parameters by position and refuses unknown names.
            Dim sent = values.Find(Function(v) String.Equals(v.Name, declared.Key, StringComparison.OrdinalIgnoreCase))
            If sent IsNot Nothing AndAlso Not sent.IsDefault Then
                bindings(declared.Key) = sent.Value
            ElseIf declared.Value IsNot NoDefault Then
                bindings(declared.Key) = declared.Value
            Else
                Throw New InvalidOperationException($"Procedure or function '{name}' expects parameter '{declared.Key}', which was not supplied.")
            End If
        Next
        Return Execute(_procedures(name).Value, bindings)
    End Function

    Private Sub DefineProcedure(text As String)
        Dim m = Regex.Match(text, "^CREATE\s+PROC(EDURE)?\s+(?<name>\S+)(?<params>.*?)\bAS\b(?<body>.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        Dim declared As New List(Of KeyValuePair(Of String, Object))
        For Each p As Match In Regex.Matches(m.Groups("params").Value, "(?<name>@\w+)\s+\w+(\s*\(\s*\d+\s*\))?(\s*=\s*(?<default>NULL|'[^']*'|-?[\d.]+))?", RegexOptions.IgnoreCase)
            Dim literal = p.Groups("default").Value
            Dim value As Object = If(Not p.Groups("default").Success, NoDefault,
                                     If(literal.Equals("NULL", StringComparison.OrdinalIgnoreCase), DBNull.Value,
                                        If(literal.StartsWith("'"), literal.Trim("'"c), CObj(Decimal.Parse(literal, CultureInfo.InvariantCulture)))))
            declared.Add(New KeyValuePair(Of String, Object)(p.Groups("name").Value, value))
        Next
        _procedures(m.Groups("name").Value.Trim("["c, "]"c)) = New KeyValuePair(Of List(Of KeyValuePair(Of String, Object)), String)(declared, m.Groups("body").Value)
    End Sub

    Private Function ExecuteStatement(statement As String, parameters As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult With {.Verb = Regex.Match(statement, "^\w+").Value.ToUpperInvariant()}
        _statementTime = DateTimeOffset.Now
        Using command = _connection.CreateCommand()
            command.CommandText = statement
            For Each p In parameters
                command.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount > 0 Then
                    result.ColumnNames = New String(reader.FieldCount - 1) {}
                    result.ColumnTypes = New String(reader.FieldCount - 1) {}
                    For i = 0 To reader.FieldCount - 1
                        result.ColumnNames(i) = reader.GetName(i)
                        result.ColumnTypes(i) = reader.GetDataTypeName(i).ToLowerInvariant()
                    Next
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        result.Rows.Add(row)
                    End While
                End If
                result.RecordsAffected = reader.RecordsAffected
            End Using
        End Using
        Return result
    End Function

    ''' <summary>Rewrites what SQLite reads otherwise: schema prefixes, CONVERT's type argument and column types.</summary>
    Private Shared Function Adapt(statement As String) As String
        statement = Regex.Replace(statement, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        statement = Regex.Replace(statement, "\bconvert\s*\(\s*(\w+(\s*\(\s*\d+\s*\))?)\s*,", "convert('$1',", RegexOptions.IgnoreCase)
        If Regex.IsMatch(statement, "^CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
            ' A table that already exists is kept here, unlike SQL Server, where CREATE TABLE with
            ' an existing name fails.
            statement = Regex.Replace(statement, "^CREATE\s+TABLE", "CREATE TABLE IF NOT EXISTS", RegexOptions.IgnoreCase)
            ' SQLite's NOCASE folds only ASCII letters, so accented letters still differ by case
            ' here, unlike in SQL Server's case-insensitive Latin1 collation.
            statement = Regex.Replace(statement, "\b(uniqueidentifier|n?(var)?char\s*\(\s*\d+\s*\))", "$1 COLLATE NOCASE", RegexOptions.IgnoreCase)
            statement = Regex.Replace(statement, "\b(datetime(offset)?)\b", "$1 COLLATE SQLDATE", RegexOptions.IgnoreCase)
        End If
        Return statement
    End Function

    ''' <summary>Splits on ';' outside string literals and drops -- comments.</summary>
    Private Shared Function SplitStatements(batch As String) As List(Of String)
        ' Statements must be separated by ';' here, whereas SQL Server runs a batch of statements
        ' written without them.
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim i = 0
        While i < batch.Length
            Dim c = batch(i)
            If c = "'"c Then
                Dim close = batch.IndexOf("'"c, i + 1)
                While close >= 0 AndAlso close + 1 < batch.Length AndAlso batch(close + 1) = "'"c
                    close = batch.IndexOf("'"c, close + 2)
                End While
                If close < 0 Then close = batch.Length - 1
                current.Append(batch, i, close - i + 1)
                i = close
            ElseIf c = "-"c AndAlso i + 1 < batch.Length AndAlso batch(i + 1) = "-"c Then
                Dim lineEnd = batch.IndexOf(vbLf, i)
                i = If(lineEnd < 0, batch.Length, lineEnd) - 1
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
            Else
                current.Append(c)
            End If
            i += 1
        End While
        statements.Add(current.ToString())
        Return statements.Select(Function(s) s.Trim()).Where(Function(s) s.Length > 0).ToList()
    End Function

    Private Shared Function ConvertValue(type As String, value As Object, style As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Dim typeName = Regex.Match(type, "^\w+").Value.ToLowerInvariant()
        If typeName = "datetime" Then Return DateTimeText(ParseDate(CStr(value)).DateTime)
        ' Only datetime and character types are converted here, and a CONVERT to int, decimal or
        ' another type that SQL Server accepts throws NotSupportedException.
        If Not typeName.EndsWith("char") Then Throw New NotSupportedException($"CONVERT to {type} is not supported.")
        Dim text = If(style IsNot Nothing AndAlso CInt(style) = 101, ParseDate(CStr(value)).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture), CStr(value))
        Dim size = Regex.Match(type, "\d+")
        ' When the type has no length, the text is not cut here, whereas SQL Server's CONVERT to
        ' char, varchar or nvarchar without a length keeps at most 30 characters.
        Return If(size.Success AndAlso text.Length > CInt(size.Value), text.Substring(0, CInt(size.Value)), text)
    End Function

    ''' <summary>Orders datetime and datetimeoffset texts by the instant they name, as SQL Server compares them.</summary>
    Private Shared Function CompareDates(x As String, y As String) As Integer
        Dim a, b As DateTimeOffset
        If DateTimeOffset.TryParse(x, CultureInfo.InvariantCulture, DateTimeStyles.AssumeUniversal, a) AndAlso
           DateTimeOffset.TryParse(y, CultureInfo.InvariantCulture, DateTimeStyles.AssumeUniversal, b) Then Return a.CompareTo(b)
        Return String.CompareOrdinal(x, y)
    End Function

    Friend Shared Function ParseDate(text As String) As DateTimeOffset
        Return DateTimeOffset.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.AssumeUniversal)
    End Function

    ''' <summary>The stored form of a datetime: rounded to SQL Server's 1/300 second.</summary>
    Friend Shared Function DateTimeText(value As DateTime) As String
        Dim ticks = Math.Round(value.TimeOfDay.Ticks * 3 / 100000.0)
        Return value.Date.AddMilliseconds(Math.Round(ticks * 10 / 3)).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Friend Shared Function DateTimeOffsetText(value As DateTimeOffset) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fffffff zzz", CultureInfo.InvariantCulture)
    End Function
End Class
