' SQL Server's stand-in, written for SolleRio's tests and example: it is not SQL Server.
' The database behind it: SQLite in memory does the SQL work; the T-SQL is handed on as it is but for the few
' spellings SQLite lacks, and the values are converted as SQL Server converts them.

'''<summary>A fresh SQLite database in memory, made by a T-SQL script, that runs T-SQL statements and answers them in TDS tokens.</summary>
Friend Class Database
    Implements IDisposable

    Private ReadOnly connection As New SqliteConnection("Data Source=:memory:")

    Public Sub New(schemaScript As String)
        connection.Open()
        connection.CreateCollation("CI", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), CultureInfo.InvariantCulture, CompareOptions.IgnoreCase))
        Run(schemaScript, New Dictionary(Of String, Object)(), New TdsReply())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock connection
            connection.Dispose()
        End SyncLock
    End Sub

    '''<summary>Runs a batch; a statement that fails leaves only its error in the reply, as SqlClient raises it.</summary>
    Public Sub Execute(sql As String, parameters As Dictionary(Of String, Object), reply As TdsReply)
        SyncLock connection
            Try
                Run(sql, parameters, reply)
            Catch ex As Exception
                reply.Clear()
                reply.Error(If(TypeOf ex Is SqliteException, CType(ex, SqliteException).SqliteErrorCode, 50000), ex.Message)
                reply.Done(2, 0, 0)
            End Try
        End SyncLock
    End Sub

    Private Sub Run(sql As String, parameters As Dictionary(Of String, Object), reply As TdsReply)
        Dim statements As List(Of String) = Split(sql)
        If statements.Count = 0 Then reply.Done(0, 0, 0)
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(i < statements.Count - 1, 1, 0)
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = statements(i)
                Dim columnTypes As Dictionary(Of String, String) = ParameterColumnTypes(statements(i))
                For Each name As String In Regex.Matches(statements(i), "@\w+").Select(Function(m) m.Value).Distinct()
                    Dim value As Object = Nothing
                    If Not parameters.TryGetValue(name, value) Then Continue For
                    Dim columnType As String = Nothing
                    columnTypes.TryGetValue(name, columnType)
                    command.Parameters.AddWithValue(name, If(Store(value, columnType), DBNull.Value))
                Next
                Dim verb As String = Regex.Match(statements(i), "^\W*(\w+)").Groups(1).Value.ToUpperInvariant()
                If verb = "SELECT" Then
                    Query(command, reply, more)
                Else
                    Dim count As Integer = command.ExecuteNonQuery()
                    Select Case verb   ' the count is valid, and SqlClient adds it up, for these alone
                        Case "INSERT" : reply.Done(&H10 Or more, &HC3, count)
                        Case "DELETE" : reply.Done(&H10 Or more, &HC4, count)
                        Case "UPDATE" : reply.Done(&H10 Or more, &HC5, count)
                        Case Else : reply.Done(more, 0, 0)
                    End Select
                End If
            End Using
        Next
    End Sub

    '''<summary>A result set, typed by the columns' declared types (by the values where there is none).</summary>
    Private Shared Sub Query(command As SqliteCommand, reply As TdsReply, more As Integer)
        Using reader As SqliteDataReader = command.ExecuteReader()
            Dim names As New List(Of String)
            Dim declared As New List(Of String)
            For i As Integer = 0 To reader.FieldCount - 1
                names.Add(reader.GetName(i))
                declared.Add(Regex.Match(reader.GetDataTypeName(i), "^\w+").Value.ToUpperInvariant())
            Next
            Dim rows As New List(Of Object())
            Do While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                For i As Integer = 0 To reader.FieldCount - 1
                    row(i) = If(reader.IsDBNull(i), Nothing, reader.GetValue(i))
                Next
                rows.Add(row)
            Loop
            Dim types As New List(Of String)
            For i As Integer = 0 To names.Count - 1
                Dim column As Integer = i
                Select Case declared(i)
                    Case "INT", "INTEGER" : types.Add("INT")
                    Case "BIT", "DATE", "TIME", "DATETIME", "DATETIME2" : types.Add(declared(i))
                    Case Else : types.Add(If(rows.Any(Function(r) TypeOf r(column) Is String AndAlso CStr(r(column)).Length > 4000), "MAX", "NVARCHAR"))
                End Select
            Next
            reply.Columns(names, types)
            For Each row As Object() In rows
                For i As Integer = 0 To row.Length - 1
                    If row(i) Is Nothing Then Continue For
                    Select Case types(i)
                        Case "DATE", "DATETIME", "DATETIME2" : row(i) = Date.Parse(CStr(row(i)), CultureInfo.InvariantCulture)
                        Case "TIME" : row(i) = TimeSpan.Parse(CStr(row(i)), CultureInfo.InvariantCulture)
                        Case "NVARCHAR", "MAX" : row(i) = Convert.ToString(row(i), CultureInfo.InvariantCulture)
                    End Select
                Next
                reply.Row(row, types)
            Next
            reply.Done(&H10 Or more, &HC1, rows.Count)
        End Using
    End Sub

    '''<summary>A parameter's value as SQL Server converts it to the type of the column it is written to or compared with,
    '''in the text forms that dates and times are kept in.</summary>
    Private Shared Function Store(value As Object, columnType As String) As Object
        If TypeOf value Is DateOnly Then
            value = CType(value, DateOnly).ToDateTime(TimeOnly.MinValue)
            If columnType Is Nothing Then columnType = "DATE"
        End If
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is TimeSpan Then Return CType(value, TimeSpan).ToString("hh\:mm\:ss\.fffffff", CultureInfo.InvariantCulture)
        If TypeOf value IsNot Date Then Return value
        Dim moment As Date = CDate(value)
        Select Case columnType
            Case "DATE" : Return moment.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
            Case "TIME" : Return Store(moment.TimeOfDay, columnType)
            Case Else : Return moment.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
        End Select
    End Function

    '''<summary>The declared type of the column that each parameter is written to (INSERT … VALUES, SET) or compared with.</summary>
    Private Function ParameterColumnTypes(statement As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim table As Match = Regex.Match(statement, "\b(?:FROM|INTO|UPDATE)\s+(\[[^\]]+\]|\w+)", RegexOptions.IgnoreCase)
        If Not table.Success Then Return result
        Dim columns As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using pragma As SqliteCommand = connection.CreateCommand()
            pragma.CommandText = $"PRAGMA table_info({table.Groups(1).Value})"
            Using reader As SqliteDataReader = pragma.ExecuteReader()
                Do While reader.Read()
                    columns(reader.GetString(1)) = Regex.Match(reader.GetString(2), "^\w+").Value.ToUpperInvariant()
                Loop
            End Using
        End Using
        Dim pairs As New List(Of String())
        Dim insert As Match = Regex.Match(statement, "\(([^()]*)\)\s*VALUES\s*\(([^()]*)\)", RegexOptions.IgnoreCase)
        If insert.Success Then
            Dim names As String() = insert.Groups(1).Value.Split(","c), values As String() = insert.Groups(2).Value.Split(","c)
            For i As Integer = 0 To Math.Min(names.Length, values.Length) - 1
                pairs.Add({names(i), values(i)})
            Next
        End If
        For Each comparison As Match In Regex.Matches(statement, "(\[[^\]]+\]|\w+)\s*(?:=|<>|<=|>=|<|>)\s*(@\w+)")
            pairs.Add({comparison.Groups(1).Value, comparison.Groups(2).Value})
        Next
        For Each pair As String() In pairs
            Dim type As String = Nothing
            If columns.TryGetValue(pair(0).Trim().Trim("["c, "]"c), type) Then result(pair(1).Trim()) = type
        Next
        Return result
    End Function

    '''<summary>The statements of a batch, with the T-SQL spellings that SQLite lacks rewritten: the dbo schema,
    '''SCOPE_IDENTITY(), INT IDENTITY(1,1) … PRIMARY KEY (never reusing an Id), NVARCHAR(n or MAX); nvarchar refuses more than n
    '''characters and compares without case or trailing spaces, as in SQL Server's default collation.</summary>
    Private Shared Function Split(sql As String) As List(Of String)
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)([^,]*?PRIMARY\s+KEY)", "INTEGER$1 AUTOINCREMENT", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "(\[[^\]]+\]|\w+)\s+NVARCHAR\s*\(\s*(\d+)\s*\)", "$1 NVARCHAR COLLATE CI CHECK (length($1) <= $2)", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bNVARCHAR\s*\(\s*MAX\s*\)", "NVARCHAR COLLATE CI", RegexOptions.IgnoreCase)
        Return Regex.Matches(sql, "(?:--[^\n]*|'[^']*'|\[[^\]]*\]|[^;'\[-]|-)+").Select(Function(m) m.Value.Trim()).
            Where(Function(s) Regex.Replace(s, "--[^\n]*", "").Trim().Length > 0).ToList()
    End Function
End Class
