' Stand-in for SQL Server: runs T-SQL on SQLite, one database file (<name>.db) per database in the data folder.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>A result column and the SQL Server type it is sent as.</summary>
Public Class Column
    Public Name As String
    ''' <summary>int, bigint, smallint, tinyint, bit, float, real, money, smallmoney, decimal, datetime, time, guid, nvarchar or binary.</summary>
    Public Kind As String
    ''' <summary>Bytes of a fixed type, characters of nvarchar, bytes of binary; -1 for max.</summary>
    Public Size As Integer
    Public Precision As Integer
    Public Scale As Integer

    Public Sub New(kind As String, size As Integer)
        Me.Kind = kind
        Me.Size = size
    End Sub
End Class

''' <summary>What one statement gave: rows, a row count, an environment change or an error.</summary>
Public Class Outcome
    Public Columns As List(Of Column)
    Public Rows As List(Of Object())
    Public Count As Long = -1
    Public EnvType As Byte
    Public EnvNew As Object
    Public EnvOld As Object
    Public ErrorText As String
    Public ErrorNumber As Integer
End Class

''' <summary>An error with a SQL Server error number.</summary>
Public Class SqlServerError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

''' <summary>The state of one connection: its database, its transaction, and the statements it runs.</summary>
Public Class Engine
    Private Shared _lastTransaction As Long
    Private ReadOnly _folder As String
    Private ReadOnly _loginDatabase As String
    Private ReadOnly _scripts As String
    Private _db As SqliteConnection
    Private _schema As Dictionary(Of String, List(Of String())) ' table: {column, declared type, "1" for the identity}
    Private _textColumns As HashSet(Of String)
    Private _transaction As Long
    Public ReadOnly Property Database As String
    Public ReadOnly Property TranCount As Integer

    ''' <summary>A new database runs the scripts named after it in the scripts folder (POS.sql, POS.*.sql), in name order.</summary>
    Public Sub New(folder As String, database As String, scripts As String)
        _folder = folder
        _scripts = scripts
        _loginDatabase = database
        Open(database)
    End Sub

    ''' <summary>Opens (and creates when missing) the database's file.</summary>
    Private Sub Open(database As String)
        If database = "" OrElse database.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse database.StartsWith(".") Then
            Throw New SqlServerError(911, "Database '" & database & "' does not exist.")
        End If
        Dim file = Path.Combine(_folder, database & ".db")
        Dim isNew = Not IO.File.Exists(file)
        Dim db As New SqliteConnection("Data Source=" & file)
        db.Open()
        If _db IsNot Nothing Then _db.Dispose()
        _db = db
        _Database = database
        _schema = Nothing
        ' A statement that finds the database file locked waits up to 10 seconds (busy_timeout is
        ' in milliseconds) and then fails, whereas SQL Server by default waits for a lock without
        ' limit.
        Exec("PRAGMA busy_timeout = 10000")
        If Not isNew OrElse _scripts Is Nothing OrElse Not Directory.Exists(_scripts) Then Return
        For Each script In Directory.GetFiles(_scripts, database & ".sql").Concat(Directory.GetFiles(_scripts, database & ".*.sql")).OrderBy(Function(f) f, StringComparer.Ordinal)
            Execute(IO.File.ReadAllText(script), Nothing)
        Next
    End Sub

    Public Sub Close()
        _db.Dispose()
    End Sub

    ''' <summary>Connection reset from the pool: the transaction ends and the login's database comes back.</summary>
    Public Sub Reset()
        If _TranCount > 0 Then Exec("ROLLBACK") : _TranCount = 0
        If Database <> _loginDatabase Then Open(_loginDatabase)
    End Sub

    ''' <summary>Runs a batch (GO lines split it); stops at the first error, as a failed batch does.</summary>
    Public Function Execute(sql As String, params As Dictionary(Of String, Object)) As List(Of Outcome)
        Dim outcomes As New List(Of Outcome)
        For Each part In Regex.Split(sql, "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim t = Translator.Tokenize(part)
            ' A failed part also skips every part after its GO line, unlike sqlcmd and similar SQL
            ' Server tools, which by default go on with the next batch after a failed one.
            If Not Run(t, 0, t.Count, params, outcomes) Then Exit For
        Next
        Return outcomes
    End Function

    Private Function Run(t As List(Of Token), a As Integer, b As Integer, params As Dictionary(Of String, Object), outcomes As List(Of Outcome)) As Boolean
        Dim i = Translator.NextSig(t, a, b)
        While i < b
            If t(i).Upper = "IF" Then
                Dim conditionEnd = Translator.ConditionEnd(t, i + 1, b)
                Dim bodyStart = Translator.NextSig(t, conditionEnd, b)
                Dim bodyEnd = StatementEnd(t, bodyStart, b)
                Dim elseAt = Translator.NextSig(t, bodyEnd, b)
                Dim hasElse = elseAt < b AndAlso t(elseAt).Upper = "ELSE"
                Dim elseStart = If(hasElse, Translator.NextSig(t, elseAt + 1, b), elseAt)
                Dim elseEnd = If(hasElse, StatementEnd(t, elseStart, b), bodyEnd)
                Dim condition As Boolean
                Try
                    Dim test = "SELECT CASE WHEN " & New Translator(Me, params).Translate(t, i + 1, conditionEnd) & " THEN 1 ELSE 0 END"
                    condition = CLng(Query(test, params).Rows(0)(0)) = 1
                Catch ex As Exception
                    outcomes.Add(Failure(ex, t, i, conditionEnd))
                    Return False
                End Try
                If condition AndAlso Not Run(t, bodyStart, bodyEnd, params, outcomes) Then Return False
                If Not condition AndAlso hasElse AndAlso Not Run(t, elseStart, elseEnd, params, outcomes) Then Return False
                i = elseEnd
            ElseIf Translator.IsBlock(t, i, b) Then
                Dim e = Translator.BlockEnd(t, i, b)
                If Not Run(t, i + 1, e, params, outcomes) Then Return False
                i = e + 1
            Else
                Dim e = Translator.StatementEnd(t, i, b)
                Dim o = Statement(t, i, e, params)
                outcomes.Add(o)
                ' Any statement error ends the batch here, while SQL Server lets many
                ' statement-level errors, such as a key violation, end only that statement and
                ' runs the rest of the batch.
                If o.ErrorText IsNot Nothing Then Return False
                i = e
            End If
            i = Translator.NextSig(t, i, b)
        End While
        Return True
    End Function

    ''' <summary>The end of a statement, a BEGIN ... END block or a whole IF.</summary>
    Private Shared Function StatementEnd(t As List(Of Token), s As Integer, b As Integer) As Integer
        If s >= b Then Return b
        If Translator.IsBlock(t, s, b) Then Return Translator.BlockEnd(t, s, b) + 1
        If t(s).Upper <> "IF" Then Return Translator.StatementEnd(t, s, b)
        Dim e = StatementEnd(t, Translator.NextSig(t, Translator.ConditionEnd(t, s + 1, b), b), b)
        Dim n = Translator.NextSig(t, e, b)
        Return If(n < b AndAlso t(n).Upper = "ELSE", StatementEnd(t, Translator.NextSig(t, n + 1, b), b), e)
    End Function

    Private Function Statement(t As List(Of Token), a As Integer, b As Integer, params As Dictionary(Of String, Object)) As Outcome
        Try
            Dim n = Translator.NextSig(t, a + 1, b)
            Dim nextWord = If(n < b, t(n).Upper, "")
            Dim tr As New Translator(Me, params)
            Select Case t(a).Upper
                ' SAVE TRANSACTION sets no savepoint here and PRINT sends no message; a later
                ' ROLLBACK naming a savepoint still reaches RollbackTran and undoes the whole
                ' transaction.
                Case "SET", "PRINT", "SAVE" : Return New Outcome ' session options and messages change nothing here
                Case "USE" : Return Use(t(n).Text)
                Case "BEGIN" : Return BeginTran()
                Case "COMMIT" : Return CommitTran()
                Case "ROLLBACK" : Return RollbackTran()
                ' Only sp_databases is found here; any other procedure name fails with error 2812,
                ' and arguments after the name are not read.
                Case "EXEC", "EXECUTE" : Return Procedure(t(n).Text)
                Case "SP_DATABASES" : Return Procedure(t(a).Text)
                Case "BACKUP" ' BACKUP DATABASE name TO DISK = file: a copy of the database's file
                    Dim disk = t.Skip(a).Take(b - a).Last(Function(x) x.Kind = TokKind.Str OrElse x.Kind = TokKind.Param)
                    Dim target = If(disk.Kind = TokKind.Str, disk.Text, CStr(params.First(Function(p) p.Key.Equals(disk.Text, StringComparison.OrdinalIgnoreCase)).Value))
                    ' The backup is a plain copy of the SQLite file written over any existing
                    ' target, while SQL Server by default appends a backup set to an existing
                    ' media file.
                    File.Copy(Path.Combine(_folder, t(Translator.NextSig(t, n + 1, b)).Text & ".db"), target, True)
                    Return New Outcome
                Case "TRUNCATE"
                    Dim table = t(Translator.NextSig(t, n + 1, b)).Text
                    Exec("DELETE FROM """ & table & """")
                    If InsertColumns(table) IsNot Nothing Then Exec("DELETE FROM sqlite_sequence WHERE name = '" & table.Replace("'", "''") & "'")
                    Return New Outcome
                Case "CREATE", "ALTER", "DROP"
                    _schema = Nothing
                    Select Case If(t(a).Upper = "CREATE", nextWord, "")
                        Case "TABLE" : Exec(tr.CreateTable(t, a, b)) : Return New Outcome
                        Case "DATABASE"
                            Dim current = Database
                            ' Creating a database whose file already exists just opens that file
                            ' and succeeds, where SQL Server fails with error 1801; a new file has
                            ' its scripts run by Open before the current database is opened again.
                            Open(t(Translator.NextSig(t, n + 1, b)).Text)
                            Open(current)
                            Return New Outcome
                        Case "INDEX", "UNIQUE", "CLUSTERED", "NONCLUSTERED" : Exec(tr.CreateIndex(t, a, b)) : Return New Outcome
                        Case "PROCEDURE", "PROC", "FUNCTION", "TRIGGER"
                            Throw New SqlServerError(50000, "CREATE " & nextWord & " is not supported by the SQL Server stand-in.")
                    End Select
            End Select
            Return Query(tr.Translate(t, a, b), params)
        Catch ex As Exception
            Return Failure(ex, t, a, b)
        End Try
    End Function

    Private Function Failure(ex As Exception, t As List(Of Token), a As Integer, b As Integer) As Outcome
        Dim o As New Outcome With {.ErrorText = ex.Message, .ErrorNumber = 50000}
        Dim m As Match
        If TypeOf ex Is SqlServerError Then
            o.ErrorNumber = CType(ex, SqlServerError).Number
        ElseIf TypeOf ex Is SqliteException Then
            Dim text = ex.Message.Substring(ex.Message.LastIndexOf(vbLf) + 1)
            o.ErrorText = text
            m = Regex.Match(text, "no such (table|column): (.*)")
            If m.Success Then
                o.ErrorNumber = If(m.Groups(1).Value = "table", 208, 207)
                o.ErrorText = "Invalid " & If(m.Groups(1).Value = "table", "object", "column") & " name '" & m.Groups(2).Value & "'."
            ElseIf text.Contains("UNIQUE constraint failed") Then
                ' Every UNIQUE failure, whether from a primary key or a unique index, gets 2627,
                ' whereas SQL Server gives 2601 for a duplicate in a unique index that is not a
                ' constraint.
                o.ErrorNumber = 2627 : o.ErrorText = "Violation of PRIMARY KEY or UNIQUE KEY constraint (" & text & ")."
            ElseIf text.Contains("NOT NULL constraint failed") Then
                o.ErrorNumber = 515 : o.ErrorText = "Cannot insert the value NULL (" & text & ")."
            ElseIf text.Contains("already exists") Then
                o.ErrorNumber = 2714 : o.ErrorText = "There is already an object with that name (" & text & ")."
            ElseIf text.Contains("Insufficient parameters") Then
                o.ErrorNumber = 137 : o.ErrorText = "Must declare the scalar variable (" & text & ")."
            ElseIf text.Contains("syntax error") Then
                o.ErrorNumber = 102 : o.ErrorText = "Incorrect syntax (" & text & ")."
            End If
        End If
        Console.Error.WriteLine("SQL error " & o.ErrorNumber & ": " & o.ErrorText & " in: " & String.Concat(t.Skip(a).Take(b - a).Select(Function(x) x.Text)))
        Return o
    End Function

    Private Sub Exec(sql As String)
        Using cmd = _db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs one translated statement; a query's rows are read in full, so no SQLite statement stays open.</summary>
    Private Function Query(sql As String, params As Dictionary(Of String, Object)) As Outcome
        Using cmd = _db.CreateCommand()
            cmd.CommandText = sql
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.Add(New SqliteParameter(p.Key, ToSqlite(p.Value)))
                Next
            End If
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then Return New Outcome With {.Count = r.RecordsAffected}
                Dim n = r.FieldCount
                Dim names = Enumerable.Range(0, n).Select(Function(i) r.GetName(i)).ToArray()
                Dim types = Enumerable.Range(0, n).Select(Function(i) r.GetDataTypeName(i)).ToArray()
                Dim rows As New List(Of Object())
                While r.Read()
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1
                        Try
                            row(i) = r.GetValue(i)
                        Catch ex As FormatException
                            ' A text SQLite cannot read as its declared date/time type: the column's kind decides below.
                            row(i) = r.GetString(i)
                        End Try
                    Next
                    rows.Add(row)
                End While
                Dim columns As New List(Of Column)
                For i = 0 To n - 1
                    Dim c = If(MapType(types(i)), Infer(rows, i))
                    ' An expression has no name in SQL Server; SQLite names it by its text.
                    c.Name = If(Regex.IsMatch(names(i), "[()'+*/|=<>-]|^[\d.]+$"), "", names(i))
                    For Each row In rows
                        row(i) = ToKind(row(i), c)
                        ' SQLite keeps longer values than declared; those go as max types.
                        If (TypeOf row(i) Is String AndAlso CStr(row(i)).Length > 4000) OrElse (TypeOf row(i) Is Byte() AndAlso CType(row(i), Byte()).Length > 8000) Then c.Size = -1
                    Next
                    columns.Add(c)
                Next
                Return New Outcome With {.Columns = columns, .Rows = rows, .Count = rows.Count}
            End Using
        End Using
    End Function

    ''' <summary>The SQL Server type of a declared column type; Nothing when there is none.</summary>
    Private Shared Function MapType(declared As String) As Column
        Dim m = Regex.Match(If(declared, "").ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+))?\s*\))?")
        If Not m.Success Then Return Nothing
        Dim size = If(m.Groups(2).Value = "", 0, CInt(Math.Min(Integer.MaxValue, Double.Parse(m.Groups(2).Value))))
        Select Case m.Groups(1).Value
            Case "int", "integer" : Return New Column("int", 4)
            Case "bigint" : Return New Column("bigint", 8)
            Case "smallint" : Return New Column("smallint", 2)
            Case "tinyint" : Return New Column("tinyint", 1)
            Case "bit", "boolean" : Return New Column("bit", 1)
            Case "float", "double" : Return New Column("float", 8)
            Case "real" : Return New Column("real", 4)
            Case "money" : Return New Column("money", 8)
            Case "smallmoney" : Return New Column("smallmoney", 4)
            Case "decimal", "numeric"
                Dim p = If(size = 0, 18, size)
                Return New Column("decimal", If(p <= 9, 5, If(p <= 19, 9, If(p <= 28, 13, 17)))) With {.Precision = p, .Scale = If(m.Groups(3).Value = "", 0, CInt(m.Groups(3).Value))}
            ' date, datetime2 and smalldatetime columns are all sent as datetime, unlike SQL
            ' Server, which reports each as its own type.
            Case "datetime", "datetime2", "smalldatetime", "date" : Return New Column("datetime", 8)
            Case "time" : Return New Column("time", 5)
            Case "uniqueidentifier" : Return New Column("guid", 16)
            Case "char", "nchar", "varchar", "nvarchar", "sysname" : Return New Column("nvarchar", If(size = 0, 4000, If(size > 4000, -1, size)))
            Case "text", "ntext", "xml" : Return New Column("nvarchar", -1)
            Case "binary", "varbinary" : Return New Column("binary", If(size = 0 OrElse size > 8000, -1, size))
            Case "image", "blob", "timestamp", "rowversion" : Return New Column("binary", -1)
        End Select
        Return Nothing
    End Function

    ''' <summary>The type of an expression column, from the values SQLite gave.</summary>
    Private Shared Function Infer(rows As List(Of Object()), i As Integer) As Column
        Dim ints = False, reals = False, texts = False, blobs = False, big = False, dates = True, longText = False
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is Long Then
                ints = True
                big = big OrElse CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue
            ElseIf TypeOf v Is Double Then
                reals = True
            ElseIf TypeOf v Is String Then
                texts = True
                dates = dates AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d+)?$")
                longText = longText OrElse CStr(v).Length > 4000
            ElseIf TypeOf v Is Byte() Then
                blobs = True
            End If
        Next
        If blobs Then Return New Column("binary", -1)
        If texts Then Return If(dates AndAlso Not ints AndAlso Not reals, New Column("datetime", 8), New Column("nvarchar", If(longText, -1, 4000)))
        If reals Then Return New Column("float", 8)
        If ints Then Return If(big, New Column("bigint", 8), New Column("int", 4))
        Return New Column("nvarchar", 4000)
    End Function

    ''' <summary>A value as the .NET type its column is sent as; DBNull when it cannot be read as that type.</summary>
    Private Shared Function ToKind(v As Object, c As Column) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Try
            Select Case c.Kind
                Case "int", "bigint", "smallint", "tinyint"
                    If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                    Return Convert.ToInt64(v, inv)
                Case "bit"
                    If TypeOf v Is String Then Return CStr(v).Trim() = "1" OrElse CStr(v).Trim().Equals("true", StringComparison.OrdinalIgnoreCase)
                    Return Convert.ToDouble(v, inv) <> 0
                Case "float", "real" : Return Convert.ToDouble(v, inv)
                Case "money", "smallmoney", "decimal" : Return Convert.ToDecimal(v, inv)
                Case "datetime" : Return If(TypeOf v Is DateTime, v, DateTime.Parse(CStr(v), inv))
                Case "time"
                    If TypeOf v Is TimeSpan Then Return v
                    Dim span As TimeSpan
                    If TypeOf v Is String AndAlso TimeSpan.TryParse(CStr(v), inv, span) Then Return span
                    Return If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), inv)).TimeOfDay
                Case "guid"
                    If TypeOf v Is Guid Then Return v
                    Return If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), New Guid(CStr(v)))
                Case "binary" : Return If(TypeOf v Is Byte(), v, Text.Encoding.UTF8.GetBytes(Convert.ToString(v, inv)))
            End Select
            If TypeOf v Is DateTime Then Return Translator.DateText(CDate(v))
            If TypeOf v Is Double Then Return CDbl(v).ToString("R", inv)
            Return Convert.ToString(v, inv)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Return DBNull.Value
        End Try
    End Function

    ''' <summary>A parameter value as SQLite stores it: dates in the text form the translator uses, flags as 1/0.</summary>
    Private Shared Function ToSqlite(v As Object) As Object
        If TypeOf v Is DateTime Then Return Translator.DateText(CDate(v))
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString(If(CType(v, TimeSpan).Milliseconds = 0, "hh\:mm\:ss", "hh\:mm\:ss\.fff"))
        ' A time of day sent as text ("9:0:0") is kept in the same form, so it compares with a TimeSpan.
        If TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{1,2}:\d{1,2}:\d{1,2}$") Then Return TimeSpan.Parse(CStr(v), CultureInfo.InvariantCulture).ToString("hh\:mm\:ss")
        ' A date sent as text ("12/14/2026") is kept in the stored date form, as a date literal is, so it compares with a datetime.
        If TypeOf v Is String Then Return Translator.NormalizeDate(CStr(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    Private Function Use(database As String) As Outcome
        Dim old = Me.Database
        Open(database)
        Return New Outcome With {.EnvType = 1, .EnvNew = database, .EnvOld = old}
    End Function

    Private Function BeginTran() As Outcome
        _TranCount += 1
        If _TranCount > 1 Then Return New Outcome
        Exec("BEGIN")
        _transaction = Interlocked.Increment(_lastTransaction)
        Return New Outcome With {.EnvType = 8, .EnvNew = BitConverter.GetBytes(_transaction), .EnvOld = New Byte() {}}
    End Function

    Private Function CommitTran() As Outcome
        If _TranCount = 0 Then Throw New SqlServerError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _TranCount -= 1
        If _TranCount > 0 Then Return New Outcome
        Exec("COMMIT")
        Return New Outcome With {.EnvType = 9, .EnvNew = New Byte() {}, .EnvOld = BitConverter.GetBytes(_transaction)}
    End Function

    Private Function RollbackTran() As Outcome
        If _TranCount = 0 Then Throw New SqlServerError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _TranCount = 0
        Exec("ROLLBACK")
        Return New Outcome With {.EnvType = 10, .EnvNew = New Byte() {}, .EnvOld = BitConverter.GetBytes(_transaction)}
    End Function

    ''' <summary>sp_databases lists the database files; there are no other stored procedures.</summary>
    Private Function Procedure(name As String) As Outcome
        If Not name.Equals("sp_databases", StringComparison.OrdinalIgnoreCase) Then
            Throw New SqlServerError(2812, "Could not find stored procedure '" & name & "'.")
        End If
        Dim rows = Directory.GetFiles(_folder, "*.db").OrderBy(Function(f) f).Select(Function(f) New Object() {Path.GetFileNameWithoutExtension(f), CLng(New FileInfo(f).Length \ 1024), DBNull.Value}).ToList()
        Dim columns As New List(Of Column) From {New Column("nvarchar", 128) With {.Name = "DATABASE_NAME"}, New Column("int", 4) With {.Name = "DATABASE_SIZE"}, New Column("nvarchar", 254) With {.Name = "REMARKS"}}
        Return New Outcome With {.Columns = columns, .Rows = rows, .Count = rows.Count}
    End Function

    Private Function Schema() As Dictionary(Of String, List(Of String()))
        If _schema IsNot Nothing Then Return _schema
        Dim result As New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)
        For Each table In Query("SELECT name, sql FROM sqlite_master WHERE type = 'table'", Nothing).Rows
            Dim auto = Convert.ToString(table(1)).IndexOf("AUTOINCREMENT", StringComparison.OrdinalIgnoreCase) >= 0
            result(CStr(table(0))) = Query("PRAGMA table_info(""" & CStr(table(0)).Replace("""", """""") & """)", Nothing).Rows.Select(
                Function(c) New String() {CStr(c(1)), CStr(c(2)), If(auto AndAlso CLng(c(5)) = 1 AndAlso CStr(c(2)).ToUpperInvariant() = "INTEGER", "1", "")}).ToList()
        Next
        Dim columns = result.Values.SelectMany(Function(cols) cols).GroupBy(Function(c) c(0), StringComparer.OrdinalIgnoreCase)
        _textColumns = New HashSet(Of String)(columns.Where(Function(g) g.All(Function(c) If(MapType(c(1)), New Column("", 0)).Kind = "nvarchar")).Select(Function(g) g.Key), StringComparer.OrdinalIgnoreCase)
        _schema = result
        Return result
    End Function

    ''' <summary>True when a column of that name holds text in some table and numbers in none (for "+" between strings).</summary>
    Public Function IsTextColumn(name As String) As Boolean
        Schema()
        Return _textColumns.Contains(name)
    End Function

    ''' <summary>The columns of a table other than its identity column; Nothing when it has none.</summary>
    Public Function InsertColumns(table As String) As List(Of String)
        Dim cols As List(Of String()) = Nothing
        If Not Schema().TryGetValue(table, cols) OrElse Not cols.Exists(Function(c) c(2) = "1") Then Return Nothing
        Return cols.Where(Function(c) c(2) <> "1").Select(Function(c) c(0)).ToList()
    End Function
End Class
