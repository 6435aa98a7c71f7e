' Stand-in for SQL Server: splits T-SQL into statements and translates each into SQLite.
Imports System.Globalization
Imports System.Text.RegularExpressions

Friend Enum TokKind
    Space
    Word
    Name
    Str
    Num
    Param
    Op
End Enum

Friend Class Token
    Public ReadOnly Kind As TokKind
    Public ReadOnly Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    ''' <summary>The upper-case text of a word; "" for other tokens.</summary>
    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property

    Public Function [Is](ParamArray texts As String()) As Boolean
        Return (Kind = TokKind.Word AndAlso texts.Contains(Upper)) OrElse (Kind = TokKind.Op AndAlso texts.Contains(Text))
    End Function

    ''' <summary>The name a word or [quoted] name stands for.</summary>
    Public ReadOnly Property Ident As String
        Get
            Return If(Kind = TokKind.Word OrElse Kind = TokKind.Name, Text, Nothing)
        End Get
    End Property
End Class

Friend Class Translator
    Private Shared ReadOnly Keywords As New HashSet(Of String)(("SELECT FROM WHERE AND OR NOT IN EXISTS VALUES ON JOIN AS TOP INTO SET CASE WHEN THEN ELSE END IS NULL " &
        "LIKE BETWEEN UNION ALL DISTINCT ORDER GROUP BY HAVING INSERT UPDATE DELETE CREATE TABLE ALTER DROP INDEX VIEW INNER LEFT RIGHT " &
        "OUTER FULL CROSS ASC DESC DEFAULT PRIMARY KEY FOREIGN REFERENCES UNIQUE CHECK CONSTRAINT WITH IF BEGIN COMMIT ROLLBACK TRAN " &
        "TRANSACTION USE EXEC EXECUTE DECLARE RETURN WHILE ANY SOME EXCEPT INTERSECT PERCENT COLLATE").Split(" "c))
    Private Shared ReadOnly StartWords As New HashSet(Of String)(("SELECT INSERT UPDATE DELETE CREATE ALTER DROP USE SET DECLARE EXEC EXECUTE " &
        "PRINT TRUNCATE BEGIN COMMIT ROLLBACK SAVE IF ELSE END RETURN WHILE").Split(" "c))
    Private Shared ReadOnly StringFunctions As New HashSet(Of String)("LTRIM RTRIM UPPER LOWER REPLACE STR CHAR NCHAR SPACE REPLICATE CONCAT SUBSTRING LEFT RIGHT".Split(" "c))
    Private Shared ReadOnly DateParts As New Dictionary(Of String, String) From {
        {"YEAR", "year"}, {"YY", "year"}, {"YYYY", "year"}, {"QUARTER", "quarter"}, {"QQ", "quarter"}, {"Q", "quarter"},
        {"MONTH", "month"}, {"MM", "month"}, {"M", "month"}, {"DAYOFYEAR", "dayofyear"}, {"DY", "dayofyear"}, {"Y", "dayofyear"},
        {"DAY", "day"}, {"DD", "day"}, {"D", "day"}, {"WEEK", "week"}, {"WK", "week"}, {"WW", "week"}, {"WEEKDAY", "weekday"},
        {"DW", "weekday"}, {"HOUR", "hour"}, {"HH", "hour"}, {"MINUTE", "minute"}, {"MI", "minute"}, {"N", "minute"},
        {"SECOND", "second"}, {"SS", "second"}, {"S", "second"}}
    ' Catalog views that scripts ask before they change the schema.
    Private Shared ReadOnly CatalogViews As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"sys.tables", "(SELECT name, rowid AS object_id, 'U' AS type FROM sqlite_master WHERE type = 'table')"},
        {"sys.objects", "(SELECT name, rowid AS object_id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' ELSE 'X' END AS type FROM sqlite_master)"},
        {"sys.columns", "(SELECT p.name AS name, m.rowid AS object_id, CASE WHEN p.pk = 1 AND m.sql LIKE '%AUTOINCREMENT%' THEN 1 ELSE 0 END AS is_identity FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table')"},
        {"INFORMATION_SCHEMA.TABLES", "(SELECT 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, 'BASE TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type = 'table')"},
        {"INFORMATION_SCHEMA.COLUMNS", "(SELECT 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.type AS DATA_TYPE FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table')"}}

    Private ReadOnly _engine As Engine
    Private ReadOnly _params As Dictionary(Of String, Object)
    Private _t As List(Of Token)

    Public Sub New(engine As Engine, params As Dictionary(Of String, Object))
        _engine = engine
        _params = If(params, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
    End Sub

#Region "Tokens and statements"

    Public Shared Function Tokenize(sql As String) As List(Of Token)
        Dim list As New List(Of Token)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i), start = i
            If Char.IsWhiteSpace(c) Then
                While i < sql.Length AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                list.Add(New Token(TokKind.Space, " "))
            ElseIf c = "-"c AndAlso At(sql, i + 1) = "-"c Then
                i = sql.IndexOf(vbLf, i)
                If i < 0 Then i = sql.Length
                list.Add(New Token(TokKind.Space, " "))
            ElseIf c = "/"c AndAlso At(sql, i + 1) = "*"c Then
                i = sql.IndexOf("*/", i + 2)
                i = If(i < 0, sql.Length, i + 2)
                list.Add(New Token(TokKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso At(sql, i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                list.Add(New Token(TokKind.Str, Quoted(sql, i, "'"c)))
            ElseIf c = "["c OrElse c = """"c Then
                list.Add(New Token(TokKind.Name, Quoted(sql, i, If(c = "["c, "]"c, """"c))))
            ElseIf c = "0"c AndAlso (At(sql, i + 1) = "x"c OrElse At(sql, i + 1) = "X"c) Then
                i += 2
                While i < sql.Length AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                list.Add(New Token(TokKind.Num, "X'" & sql.Substring(start + 2, i - start - 2) & "'"))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(At(sql, i + 1))) Then
                While i < sql.Length AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If (At(sql, i) = "e"c OrElse At(sql, i) = "E"c) AndAlso (Char.IsDigit(At(sql, i + 1)) OrElse "+-".Contains(At(sql, i + 1))) Then
                    i += 2
                    While i < sql.Length AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                list.Add(New Token(TokKind.Num, sql.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse "_@#".Contains(c) Then
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".Contains(sql(i))) : i += 1 : End While
                Dim w = sql.Substring(start, i - start)
                list.Add(New Token(If(w.StartsWith("@") AndAlso Not w.StartsWith("@@"), TokKind.Param, TokKind.Word), w))
            Else
                ' T-SQL also takes <=, >=, <> and != with blanks between their two characters ("< =").
                Dim j = i + 1
                While "<>!".Contains(c) AndAlso j < sql.Length AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                Dim two = If(j < sql.Length, c & sql(j), "")
                If {"<=", ">=", "<>", "!=", "||"}.Contains(two) Then
                    list.Add(New Token(TokKind.Op, two)) : i = j + 1
                Else
                    list.Add(New Token(TokKind.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        Return RemoveSchemas(list)
    End Function

    Private Shared Function At(s As String, i As Integer) As Char
        Return If(i < s.Length, s(i), ChrW(0))
    End Function

    ''' <summary>Reads a quoted literal or name starting at its opening character; a doubled close character stands for itself.</summary>
    Private Shared Function Quoted(sql As String, ByRef i As Integer, close As Char) As String
        Dim sb As New Text.StringBuilder
        i += 1
        While i < sql.Length
            If sql(i) = close Then
                If At(sql, i + 1) <> close Then Exit While
                i += 1
            End If
            sb.Append(sql(i))
            i += 1
        End While
        i += 1
        Return sb.ToString()
    End Function

    ''' <summary>Drops the schema and database parts of names (dbo.T, POS.dbo.T, POS..T) and turns catalog views into subqueries.</summary>
    Private Shared Function RemoveSchemas(t As List(Of Token)) As List(Of Token)
        Dim r As New List(Of Token)
        Dim ident = Function(k As Integer) k >= 0 AndAlso k < t.Count AndAlso t(k).Ident IsNot Nothing
        Dim i = 0
        While i < t.Count
            Dim x = t(i)
            If ident(i) AndAlso i + 2 < t.Count AndAlso t(i + 1).Text = "." AndAlso ident(i + 2) AndAlso CatalogViews.ContainsKey(x.Text & "." & t(i + 2).Text) Then
                r.Add(New Token(TokKind.Num, CatalogViews(x.Text & "." & t(i + 2).Text)))
                i += 3
                Continue While
            End If
            If x.Kind = TokKind.Op AndAlso x.Text = "." AndAlso r.Count > 0 AndAlso r.Last().Ident IsNot Nothing AndAlso
                (r.Last().Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso ident(i + 1) OrElse (i + 2 < t.Count AndAlso t(i + 1).Text = "." AndAlso ident(i + 2))) Then
                r.RemoveAt(r.Count - 1)
                If t(i + 1).Text = "." Then i += 1
                ' Database names are dropped along with schemas, so OtherDb.dbo.T and OtherDb..T
                ' both name table T in this session's own database, while SQL Server would read
                ' the other database.
                If r.Count >= 2 AndAlso r.Last().Text = "." AndAlso r(r.Count - 2).Ident IsNot Nothing Then r.RemoveRange(r.Count - 2, 2)
                i += 1
                Continue While
            End If
            r.Add(x)
            i += 1
        End While
        Return r
    End Function

    Public Shared Function NextSig(t As List(Of Token), i As Integer, b As Integer) As Integer
        While i < b AndAlso (t(i).Kind = TokKind.Space OrElse t(i).Text = ";")
            i += 1
        End While
        Return i
    End Function

    Public Shared Function Match(t As List(Of Token), open As Integer) As Integer
        Dim depth = 0
        For i = open To t.Count - 1
            If t(i).Kind = TokKind.Op AndAlso t(i).Text = "(" Then depth += 1
            If t(i).Kind = TokKind.Op AndAlso t(i).Text = ")" Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Return t.Count
    End Function

    Public Shared Function IsBlock(t As List(Of Token), a As Integer, b As Integer) As Boolean
        Dim n = NextSig(t, a + 1, b)
        Return t(a).Upper = "BEGIN" AndAlso Not (n < b AndAlso t(n).Is("TRAN", "TRANSACTION", "DISTRIBUTED"))
    End Function

    ''' <summary>The index of the END closing the BEGIN block at a.</summary>
    Public Shared Function BlockEnd(t As List(Of Token), a As Integer, b As Integer) As Integer
        Dim level = 0
        For i = a To b - 1
            If (t(i).Upper = "BEGIN" AndAlso IsBlock(t, i, b)) OrElse t(i).Upper = "CASE" Then level += 1
            If t(i).Upper = "END" Then
                level -= 1
                If level = 0 Then Return i
            End If
        Next
        Return b
    End Function

    ''' <summary>The end (exclusive) of the statement that starts at a: T-SQL needs no semicolons, so a new statement starts at its first keyword.</summary>
    Public Shared Function StatementEnd(t As List(Of Token), a As Integer, b As Integer) As Integer
        Dim first = t(a).Upper
        Dim depth = 0, caseDepth = 0, sawSet = False, sawRows = False
        Dim prev = t(a)
        For i = a + 1 To b - 1
            Dim x = t(i)
            If x.Kind = TokKind.Space Then Continue For
            If x.Kind = TokKind.Op AndAlso x.Text = "(" Then
                depth += 1
            ElseIf x.Kind = TokKind.Op AndAlso x.Text = ")" Then
                depth -= 1
            ElseIf depth = 0 Then
                If x.Text = ";" Then Return i
                Dim u = x.Upper
                If u = "CASE" Then caseDepth += 1
                If u = "END" AndAlso caseDepth > 0 Then
                    caseDepth -= 1
                ElseIf StartWords.Contains(u) AndAlso caseDepth = 0 AndAlso Not Continues(first, u, prev, sawSet, sawRows) Then
                    Return i
                End If
                If u = "SET" Then sawSet = True
                If u = "VALUES" OrElse u = "SELECT" OrElse (first = "WITH" AndAlso StartWords.Contains(u)) Then sawRows = True
            End If
            prev = x
        Next
        Return b
    End Function

    Private Shared Function Continues(first As String, u As String, prev As Token, sawSet As Boolean, sawRows As Boolean) As Boolean
        If (prev.Is("ON") AndAlso (u = "DELETE" OrElse u = "UPDATE")) OrElse (prev.Is("DELETE", "UPDATE") AndAlso u = "SET") Then Return True ' ON DELETE SET NULL
        If first = "WITH" AndAlso Not sawRows AndAlso {"SELECT", "INSERT", "UPDATE", "DELETE"}.Contains(u) Then Return True ' the statement after a CTE
        Select Case u
            Case "SELECT" : Return prev.Is("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") OrElse (first = "INSERT" AndAlso Not sawRows)
            Case "SET" : Return first = "UPDATE" AndAlso Not sawSet
            Case "IF" : Return prev.Is("TABLE", "VIEW", "INDEX", "DATABASE") ' DROP TABLE IF EXISTS
        End Select
        Return False
    End Function

    ''' <summary>The end of an IF condition: the first statement keyword outside parentheses.</summary>
    Public Shared Function ConditionEnd(t As List(Of Token), a As Integer, b As Integer) As Integer
        Dim depth = 0, caseDepth = 0
        For i = a To b - 1
            If t(i).Kind = TokKind.Op AndAlso t(i).Text = "(" Then depth += 1
            If t(i).Kind = TokKind.Op AndAlso t(i).Text = ")" Then depth -= 1
            If depth = 0 AndAlso t(i).Upper = "CASE" Then caseDepth += 1
            If depth = 0 AndAlso t(i).Upper = "END" AndAlso caseDepth > 0 Then caseDepth -= 1 : Continue For
            If depth = 0 AndAlso caseDepth = 0 AndAlso StartWords.Contains(t(i).Upper) Then Return i
        Next
        Return b
    End Function

#End Region

#Region "Expressions"

    Private Class Piece
        Public Text As String
        Public Tok As Token
        Public Stringy As Boolean
        Public IsCall As Boolean
        Public Sub New(text As String, tok As Token, stringy As Boolean, Optional isCall As Boolean = False)
            Me.Text = text : Me.Tok = tok : Me.Stringy = stringy : Me.IsCall = isCall
        End Sub
        Public ReadOnly Property Upper As String
            Get
                Return If(Tok Is Nothing, "", Tok.Upper)
            End Get
        End Property
        Public ReadOnly Property IsSpace As Boolean
            Get
                Return Tok IsNot Nothing AndAlso Tok.Kind = TokKind.Space
            End Get
        End Property
    End Class

    ''' <summary>Translates the tokens a..b-1 of one statement.</summary>
    Public Function Translate(t As List(Of Token), a As Integer, b As Integer) As String
        _t = t
        Return Level(a, b, False)
    End Function

    Private Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ''' <summary>Translates one parenthesis level; inner levels and function calls become single pieces.</summary>
    Private Function Level(a As Integer, b As Integer, ByRef stringy As Boolean) As String
        Dim ps As New List(Of Piece)
        Dim i = a
        While i < b
            Dim t = _t(i)
            Dim n = NextSig(_t, i + 1, b)
            If t.Kind = TokKind.Op AndAlso t.Text = "(" Then
                Dim j = Math.Min(Match(_t, i), b), s = False
                Dim inner = Level(i + 1, j, s)
                ps.Add(New Piece("(" & inner & ")", t, s))
                i = j + 1
            ElseIf t.Kind = TokKind.Word AndAlso (Not Keywords.Contains(t.Upper) OrElse t.Is("LEFT", "RIGHT")) AndAlso n < b AndAlso _t(n).Text = "(" Then
                Dim j = Math.Min(Match(_t, n), b), s = False
                ps.Add(New Piece([Function](t.Upper, t.Text, n + 1, j, s), t, s, True))
                i = j + 1
            Else
                ps.Add(Simple(t))
                i += 1
            End If
        End While
        Top(ps)
        SelectAliases(ps)
        NestedJoins(ps)
        InsertColumns(ps)
        stringy = Concatenation(ps)
        Return String.Concat(ps.Select(Function(p) p.Text))
    End Function

    Private Function Simple(t As Token) As Piece
        Select Case t.Kind
            Case TokKind.Space : Return New Piece(" ", t, False)
            Case TokKind.Name : Return New Piece(Q(t.Text), t, _engine.IsTextColumn(t.Text))
            ' Every literal that looks like a date is rewritten, even one stored into a text
            ' column. '1/2/2020' becomes '2020-01-02 00:00:00', whereas SQL Server would keep the
            ' text as written.
            Case TokKind.Str : Return New Piece(Lit(NormalizeDate(t.Text)), t, Not IsNumber(t.Text))
            Case TokKind.Param
                Dim key = _params.Keys.FirstOrDefault(Function(k) k.Equals(t.Text, StringComparison.OrdinalIgnoreCase))
                Return New Piece(If(key, t.Text), t, key IsNot Nothing AndAlso TypeOf _params(key) Is String AndAlso Not IsNumber(CStr(_params(key))))
            Case TokKind.Word
                Select Case t.Upper
                    ' @@IDENTITY and SCOPE_IDENTITY() both become last_insert_rowid(), so the
                    ' difference SQL Server makes for rows inserted by triggers is not kept.
                    Case "@@IDENTITY" : Return New Piece("last_insert_rowid()", t, False)
                    Case "@@ROWCOUNT" : Return New Piece("changes()", t, False)
                    Case "@@TRANCOUNT" : Return New Piece(_engine.TranCount.ToString(), t, False)
                    ' @@ERROR is always 0 here, while SQL Server gives the error number of the
                    ' last statement.
                    Case "@@ERROR" : Return New Piece("0", t, False)
                    ' @@SPID is always 51, although each connection takes its own session id in
                    ' TdsSession; SQL Server returns the current session's id.
                    Case "@@SPID" : Return New Piece("51", t, False)
                    Case "@@VERSION" : Return New Piece("'Microsoft SQL Server stand-in on SQLite'", t, True)
                    Case "@@SERVERNAME" : Return New Piece("'localhost'", t, True)
                End Select
                ' Any other @@ variable reads as NULL, unlike SQL Server, where @@DATEFIRST,
                ' @@LANGUAGE and the like have values.
                If t.Text.StartsWith("@@") Then Return New Piece("NULL", t, False)
                Return New Piece(t.Text, t, Not Keywords.Contains(t.Upper) AndAlso _engine.IsTextColumn(t.Text))
        End Select
        Return New Piece(t.Text, t, False)
    End Function

    ''' <summary>A text that SQL Server turns into a number next to a numeric operand ("5.25" in Balance + '5.25').</summary>
    Private Shared Function IsNumber(s As String) As Boolean
        Return Regex.IsMatch(s, "^\s*[-+]?\d+(\.\d*)?\s*$")
    End Function

    ''' <summary>Dates written as M/d/yyyy or yyyy-MM-dd become the stored form yyyy-MM-dd HH:mm:ss, so they compare as text.</summary>
    Friend Shared Function NormalizeDate(s As String) As String
        Dim d As DateTime
        If Regex.IsMatch(s, "^\s*(\d{1,2}/\d{1,2}/\d{4}|\d{4}-\d{2}-\d{2})([ T]+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?( ?[AaPp][Mm])?)?\s*$") AndAlso
            DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return DateText(d)
        Return s
    End Function

    Friend Shared Function DateText(d As DateTime) As String
        Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The argument ranges of a call, split at top-level commas.</summary>
    Private Function Args(a As Integer, b As Integer) As List(Of Integer())
        Dim list As New List(Of Integer())
        Dim depth = 0, start = a
        For i = a To b - 1
            If _t(i).Text = "(" AndAlso _t(i).Kind = TokKind.Op Then depth += 1
            If _t(i).Text = ")" AndAlso _t(i).Kind = TokKind.Op Then depth -= 1
            If depth = 0 AndAlso _t(i).Text = "," AndAlso _t(i).Kind = TokKind.Op Then list.Add({start, i}) : start = i + 1
        Next
        If b > a Then list.Add({start, b})
        Return list
    End Function

    Private Function Arg(r As Integer(), Optional ByRef stringy As Boolean = False) As String
        Return Level(r(0), r(1), stringy).Trim()
    End Function

    ''' <summary>The plain text of a range (a date part or a type name).</summary>
    Private Function Raw(r As Integer()) As String
        Return String.Concat(_t.Skip(r(0)).Take(r(1) - r(0)).Select(Function(x) If(x.Kind = TokKind.Space, " ", x.Text))).Trim()
    End Function

    Private Function [Function](upper As String, name As String, a As Integer, b As Integer, ByRef stringy As Boolean) As String
        Dim r = Args(a, b)
        Dim s1 = False, s2 = False
        Select Case upper
            ' SQLite's datetime() gives text to the whole second, so GETDATE() here loses the
            ' milliseconds that SQL Server's datetime keeps.
            Case "GETDATE" : Return "datetime('now','localtime')"
            Case "SCOPE_IDENTITY" : Return "last_insert_rowid()"
            Case "ISNULL"
                Dim x = Arg(r(0), s1), y = Arg(r(1), s2)
                stringy = s1 OrElse s2
                Return "ifnull(" & x & ", " & y & ")"
            Case "LEN" : Return "length(rtrim(" & Arg(r(0)) & "))"
            Case "SUBSTRING" : stringy = True : Return "substr(" & Arg(r(0)) & ", " & Arg(r(1)) & ", " & Arg(r(2)) & ")"
            Case "LEFT" : stringy = True : Return "substr(" & Arg(r(0)) & ", 1, " & Arg(r(1)) & ")"
            Case "RIGHT" : stringy = True : Return "substr(" & Arg(r(0)) & ", -(" & Arg(r(1)) & "))"
            Case "YEAR", "MONTH", "DAY" : Return DatePart(upper.ToLowerInvariant(), Arg(r(0)))
            Case "DATEPART" : Return DatePart(Part(r(0)), Arg(r(1)))
            Case "DATEADD" : Return DateAdd(Part(r(0)), Arg(r(1)), Arg(r(2)))
            Case "CONVERT"
                Dim type = Raw(r(0))
                stringy = IsCharType(type)
                Return ConvertTo(type, Arg(r(1)), If(r.Count > 2, Raw(r(2)), Nothing))
            Case "CAST"
                Dim asAt = a, depth = 0
                While asAt < b AndAlso Not (depth = 0 AndAlso _t(asAt).Upper = "AS")
                    If _t(asAt).Text = "(" Then depth += 1
                    If _t(asAt).Text = ")" Then depth -= 1
                    asAt += 1
                End While
                Dim type = Raw({asAt + 1, b})
                stringy = IsCharType(type)
                Return ConvertTo(type, Level(a, asAt, s1).Trim(), Nothing)
        End Select
        Dim inner = Level(a, b, s1)
        stringy = StringFunctions.Contains(upper) OrElse (s1 AndAlso {"COALESCE", "MAX", "MIN", "IFNULL", "NULLIF"}.Contains(upper))
        Return name & "(" & inner & ")"
    End Function

    Private Function Part(r As Integer()) As String
        Dim p = Raw(r).Trim("'"c).ToUpperInvariant()
        ' Parts missing from DateParts, such as millisecond, nanosecond or iso_week, throw here,
        ' though SQL Server accepts them.
        If Not DateParts.ContainsKey(p) Then Throw New NotSupportedException("date part " & p & " is not supported by the stand-in")
        Return DateParts(p)
    End Function

    Private Shared Function DatePart(part As String, d As String) As String
        Select Case part
            Case "year" : Return "CAST(strftime('%Y', " & d & ") AS INTEGER)"
            Case "month" : Return "CAST(strftime('%m', " & d & ") AS INTEGER)"
            Case "day" : Return "CAST(strftime('%d', " & d & ") AS INTEGER)"
            Case "hour" : Return "CAST(strftime('%H', " & d & ") AS INTEGER)"
            Case "minute" : Return "CAST(strftime('%M', " & d & ") AS INTEGER)"
            Case "second" : Return "CAST(strftime('%S', " & d & ") AS INTEGER)"
            ' Sunday gives 1, as under SQL Server's us_english default; SET DATEFIRST has no
            ' effect on this result.
            Case "weekday" : Return "(CAST(strftime('%w', " & d & ") AS INTEGER) + 1)"
            Case "dayofyear" : Return "CAST(strftime('%j', " & d & ") AS INTEGER)"
            Case "quarter" : Return "((CAST(strftime('%m', " & d & ") AS INTEGER) + 2) / 3)"
        End Select
        Return "((CAST(strftime('%j', " & d & ") AS INTEGER) - CAST(strftime('%w', " & d & ") AS INTEGER) + 12) / 7)"
    End Function

    Private Shared Function DateAdd(part As String, n As String, d As String) As String
        Select Case part
            Case "year", "month", "day", "hour", "minute", "second"
                ' SQLite carries month overflow into the next month, so DATEADD(month, 1,
                ' '2021-01-31') gives 2021-03-03 here, whereas SQL Server clamps it to 2021-02-28.
                ' The result also drops fractional seconds.
                Return "datetime(" & d & ", (" & n & ") || ' " & part & "s')"
            Case "quarter" : Return "datetime(" & d & ", ((" & n & ") * 3) || ' months')"
            Case "week" : Return "datetime(" & d & ", ((" & n & ") * 7) || ' days')"
        End Select
        Return "datetime(" & d & ", (" & n & ") || ' days')"
    End Function

    Private Shared Function IsCharType(type As String) As Boolean
        Return Regex.IsMatch(type, "^\s*n?(var)?char|^\s*n?text", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>CONVERT and CAST: text with the date styles the code uses, dates in the stored form, numbers.</summary>
    Private Shared Function ConvertTo(type As String, x As String, style As String) As String
        Dim baseType = Regex.Match(type, "^\s*\[?(\w+)").Groups(1).Value.ToLowerInvariant()
        If IsCharType(type) Then
            Dim formats As New Dictionary(Of String, String) From {
                {"101", "%m/%d/%Y"}, {"102", "%Y.%m.%d"}, {"103", "%d/%m/%Y"}, {"104", "%d.%m.%Y"}, {"105", "%d-%m-%Y"}, {"108", "%H:%M:%S"},
                {"110", "%m-%d-%Y"}, {"111", "%Y/%m/%d"}, {"112", "%Y%m%d"}, {"120", "%Y-%m-%d %H:%M:%S"}, {"121", "%Y-%m-%d %H:%M:%f"}, {"126", "%Y-%m-%dT%H:%M:%f"}}
            ' Style numbers missing from this table, such as 100 or 113, are ignored, and the
            ' value goes through the plain text conversion below.
            If style IsNot Nothing AndAlso formats.ContainsKey(style) Then Return "strftime('" & formats(style) & "', " & x & ")"
            Dim size = Regex.Match(type, "\(\s*(\d+)\s*\)").Groups(1).Value
            ' Without a length the whole value is kept, while SQL Server's CAST and CONVERT to a
            ' char type with no length cut the result to 30 characters.
            Return If(size = "", "CAST(" & x & " AS TEXT)", "substr(CAST(" & x & " AS TEXT), 1, " & size & ")")
        End If
        Select Case baseType
            Case "date" : Return "datetime(date(" & x & "))"
            Case "datetime", "datetime2", "smalldatetime" : Return "datetime(" & x & ")"
            ' Casting to bit keeps any integer as it is, so 5 stays 5, whereas SQL Server turns
            ' every nonzero value into 1.
            Case "int", "bigint", "smallint", "tinyint", "bit" : Return "CAST(" & x & " AS INTEGER)"
            Case "decimal", "numeric"
                Dim scale = Regex.Match(type, ",\s*(\d+)").Groups(1).Value
                ' The value becomes a floating-point number rounded to the scale. Precision is
                ' never checked, so a value too large for the declared type raises no arithmetic
                ' overflow as it would in SQL Server.
                Return "round(CAST(" & x & " AS REAL), " & If(scale = "", "0", scale) & ")"
            Case "money", "smallmoney" : Return "round(CAST(" & x & " AS REAL), 4)"
            Case "float", "real" : Return "CAST(" & x & " AS REAL)"
        End Select
        Return x
    End Function

    Private Shared Function Sig(ps As List(Of Piece), i As Integer, stepBy As Integer) As Integer
        i += stepBy
        While i >= 0 AndAlso i < ps.Count AndAlso ps(i).IsSpace
            i += stepBy
        End While
        Return i
    End Function

    ''' <summary>SELECT [DISTINCT] TOP n / TOP (n) becomes LIMIT n at the end of this level.</summary>
    Private Sub Top(ps As List(Of Piece))
        For i = 0 To ps.Count - 1
            If ps(i).Upper <> "TOP" Then Continue For
            Dim p = Sig(ps, i, -1)
            If p < 0 OrElse Not {"SELECT", "DISTINCT", "ALL"}.Contains(ps(p).Upper) Then Continue For
            Dim n = Sig(ps, i, 1)
            If n >= ps.Count Then Continue For
            Dim count = ps(n).Text
            ps(i).Text = "" : ps(n).Text = ""
            Dim pc = Sig(ps, n, 1)
            If pc < ps.Count AndAlso ps(pc).Upper = "PERCENT" Then Throw New NotSupportedException("TOP ... PERCENT is not supported by the stand-in")
            ps.Add(New Piece(" LIMIT " & count, Nothing, False))
            Return
        Next
    End Sub

    ''' <summary>In a select list, "alias = expression" becomes "expression AS alias".</summary>
    Private Sub SelectAliases(ps As List(Of Piece))
        Dim s = ps.FindIndex(Function(p) p.Upper = "SELECT")
        If s < 0 Then Return
        Dim itemStart = Sig(ps, s, 1)
        Dim i = itemStart
        While i < ps.Count
            Dim stops = Not ps(i).IsCall AndAlso {"FROM", "INTO", "WHERE"}.Contains(ps(i).Upper)
            Dim endOfList = i = ps.Count - 1 OrElse stops
            If ps(i).Text = "," OrElse endOfList Then
                Dim last = If(ps(i).Text = "," OrElse stops, Sig(ps, i, -1), i)
                Dim eq = Sig(ps, itemStart, 1)
                If eq < last AndAlso ps(eq).Text = "=" AndAlso ps(itemStart).Tok IsNot Nothing AndAlso ps(itemStart).Tok.Ident IsNot Nothing Then
                    Dim aliasName = ps(itemStart).Tok.Text
                    ps(itemStart).Text = "" : ps(eq).Text = ""
                    ps(last).Text &= " AS " & Q(aliasName)
                End If
                If endOfList Then Return
                itemStart = Sig(ps, i, 1)
            End If
            i += 1
        End While
    End Sub

    ''' <summary>"A JOIN B JOIN C ON c1 ON c2" becomes "A JOIN (B JOIN C ON c1) ON c2", which SQLite reads.</summary>
    Private Shared Sub NestedJoins(ps As List(Of Piece))
        Dim pending As New Stack(Of Integer()) ' {index of the joined table, 1 when a join nests inside it}
        For i = 0 To ps.Count - 1
            If ps(i).Upper = "JOIN" Then
                Dim p = Sig(ps, i, -1)
                If p >= 0 AndAlso ps(p).Upper = "CROSS" Then Continue For
                If pending.Count > 0 Then pending.Peek()(1) = 1
                pending.Push({Sig(ps, i, 1), 0})
            ElseIf ps(i).Upper = "ON" AndAlso pending.Count > 0 Then
                Dim j = pending.Pop()
                If j(1) = 1 AndAlso j(0) < ps.Count Then ps(j(0)).Text = "(" & ps(j(0)).Text : ps(i).Text = ") ON"
            ElseIf {"WHERE", "GROUP", "ORDER", "UNION"}.Contains(ps(i).Upper) Then
                pending.Clear()
            End If
        Next
    End Sub

    ''' <summary>INSERT INTO T VALUES/SELECT without a column list skips T's identity column, as SQL Server does.</summary>
    Private Sub InsertColumns(ps As List(Of Piece))
        Dim i = Sig(ps, -1, 1)
        If i >= ps.Count OrElse ps(i).Upper <> "INSERT" Then Return
        i = Sig(ps, i, 1)
        If i < ps.Count AndAlso ps(i).Upper = "INTO" Then i = Sig(ps, i, 1)
        Dim n = Sig(ps, i, 1)
        If n >= ps.Count OrElse Not {"VALUES", "SELECT"}.Contains(ps(n).Upper) OrElse ps(i).Tok Is Nothing OrElse ps(i).IsCall Then Return
        Dim columns = _engine.InsertColumns(ps(i).Tok.Text)
        If columns IsNot Nothing Then ps(i).Text &= " (" & String.Join(", ", columns.Select(AddressOf Q)) & ")"
    End Sub

    ''' <summary>"+" joins strings when any operand next to it is text: a literal, a text column, a string parameter or function.</summary>
    Private Shared Function Concatenation(ps As List(Of Piece)) As Boolean
        Dim result = False
        Dim segment As New List(Of Piece)
        For i = 0 To ps.Count
            Dim p = If(i < ps.Count, ps(i), Nothing)
            Dim boundary = p Is Nothing OrElse (p.Tok IsNot Nothing AndAlso Not p.IsCall AndAlso
                ((p.Tok.Kind = TokKind.Word AndAlso Keywords.Contains(p.Upper)) OrElse
                 (p.Tok.Kind = TokKind.Op AndAlso {",", "=", "<", ">", "<=", ">=", "<>", "!=", ";"}.Contains(p.Tok.Text))))
            If boundary Then
                If segment.Exists(Function(x) x.Text = "+") AndAlso segment.Exists(Function(x) x.Stringy) Then
                    For Each x In segment.Where(Function(y) y.Text = "+")
                        x.Text = "||"
                    Next
                    result = True
                ElseIf segment.Count = 1 AndAlso segment(0).Stringy Then
                    result = True
                End If
                segment.Clear()
            ElseIf Not p.IsSpace Then
                segment.Add(p)
            End If
        Next
        Return result
    End Function

#End Region

#Region "Schema statements"

    ''' <summary>CREATE TABLE with SQL Server types: the declared types stay, IDENTITY becomes an AUTOINCREMENT key, text compares without case.</summary>
    Public Function CreateTable(t As List(Of Token), a As Integer, b As Integer) As String
        _t = t
        Dim i = NextSig(t, a + 1, b)
        Dim temp = False
        If t(i).Upper = "TABLE" Then i = NextSig(t, i + 1, b)
        Dim name = t(i).Text
        If name.StartsWith("#") Then temp = True : name = name.TrimStart("#"c)
        Dim open = NextSig(t, i + 1, b)
        Dim close = Match(t, open)
        Dim items = Args(open + 1, close)
        Dim identity As String = Nothing
        For Each r In items
            If Enumerable.Range(r(0), r(1) - r(0)).Any(Function(k) t(k).Upper = "IDENTITY") Then identity = t(NextSig(t, r(0), r(1))).Text
        Next
        Dim defs As New List(Of String)
        For Each r In items
            Dim f = NextSig(t, r(0), r(1))
            If f >= r(1) Then Continue For
            Dim d = If(t(f).Is("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"), TableConstraint(r, identity), ColumnDef(r, identity))
            If d IsNot Nothing Then defs.Add(d)
        Next
        Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(name) & " (" & String.Join(", ", defs) & ")"
    End Function

    Private Function ColumnDef(r As Integer(), identity As String) As String
        Dim i = NextSig(_t, r(0), r(1))
        Dim name = _t(i).Text
        i = NextSig(_t, i + 1, r(1))
        Dim type = If(i < r(1), _t(i).Text, "")
        i = NextSig(_t, i + 1, r(1))
        If i < r(1) AndAlso _t(i).Text = "(" Then
            Dim j = Match(_t, i)
            ' Declared lengths are kept only as text, and SQLite does not enforce them, so a
            ' string longer than the column is stored whole instead of failing with SQL Server's
            ' truncation error.
            type &= "(" & Raw({i + 1, j}).Replace(" ", "").ToUpperInvariant().Replace("MAX", "2147483647") & ")"
            i = NextSig(_t, j + 1, r(1))
        End If
        Dim isIdentity = False, key = False, extra = ""
        While i < r(1)
            Dim u = _t(i).Upper
            Dim n = NextSig(_t, i + 1, r(1))
            Select Case u
                Case "IDENTITY"
                    isIdentity = True
                    ' The seed and increment in IDENTITY(seed, increment) are skipped, so the
                    ' AUTOINCREMENT key starts at 1 and steps by 1 whatever they say.
                    If n < r(1) AndAlso _t(n).Text = "(" Then n = NextSig(_t, Match(_t, n) + 1, r(1))
                Case "NOT"
                    If _t(n).Upper = "NULL" Then extra &= " NOT NULL"
                    n = NextSig(_t, n + 1, r(1))
                ' A declared collation is dropped and char columns get NOCASE below instead, so
                ' even a case-sensitive collation compares without case here.
                Case "CONSTRAINT", "COLLATE" : n = NextSig(_t, n + 1, r(1))
                Case "PRIMARY" : key = True : n = NextSig(_t, n + 1, r(1))
                Case "UNIQUE" : extra &= " UNIQUE"
                Case "DEFAULT"
                    Dim e = n + 1
                    If _t(n).Text = "-" Then e = NextSig(_t, e, r(1)) + 1
                    If _t(n).Text = "(" Then
                        e = Match(_t, n) + 1
                    ElseIf NextSig(_t, e, r(1)) < r(1) AndAlso _t(NextSig(_t, e, r(1))).Text = "(" Then
                        e = Match(_t, NextSig(_t, e, r(1))) + 1
                    End If
                    extra &= " DEFAULT (" & Level(n, e, False).Trim() & ")"
                    n = NextSig(_t, e, r(1))
                ' Column CHECK constraints are skipped, and REFERENCES ends the column definition,
                ' so the SQLite table has neither checks nor foreign keys, while SQL Server
                ' enforces both.
                Case "CHECK"
                    If n < r(1) AndAlso _t(n).Text = "(" Then n = NextSig(_t, Match(_t, n) + 1, r(1))
                Case "REFERENCES" : Exit While
            End Select
            i = n
        End While
        If isIdentity AndAlso name = identity Then Return Q(name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        ' SQLite's NOCASE folds only ASCII letters and counts trailing spaces. So 'é' and 'É'
        ' differ here, and so do 'a' and 'a ', while SQL Server's case-insensitive collations
        ' treat each pair as equal.
        If IsCharType(type) Then extra = " COLLATE NOCASE" & extra
        If key Then extra &= If(identity Is Nothing, " PRIMARY KEY", " UNIQUE")
        Return Q(name) & " " & type & extra
    End Function

    Private Function TableConstraint(r As Integer(), identity As String) As String
        Dim i = NextSig(_t, r(0), r(1))
        If _t(i).Upper = "CONSTRAINT" Then i = NextSig(_t, NextSig(_t, i + 1, r(1)) + 1, r(1))
        Dim kind = _t(i).Upper
        If kind <> "PRIMARY" AndAlso kind <> "UNIQUE" Then Return Nothing
        While i < r(1) AndAlso _t(i).Text <> "(" : i += 1 : End While
        If i >= r(1) Then Return Nothing
        Dim columns = Enumerable.Range(i + 1, Match(_t, i) - i - 1).Where(Function(k) _t(k).Ident IsNot Nothing AndAlso Not _t(k).Is("ASC", "DESC")).Select(Function(k) _t(k).Text).ToList()
        If identity IsNot Nothing AndAlso columns.Count = 1 AndAlso columns(0).Equals(identity, StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Return If(kind = "PRIMARY" AndAlso identity Is Nothing, "PRIMARY KEY (", "UNIQUE (") & String.Join(", ", columns.Select(AddressOf Q)) & ")"
    End Function

    ''' <summary>CREATE INDEX without the SQL Server storage options.</summary>
    Public Function CreateIndex(t As List(Of Token), a As Integer, b As Integer) As String
        Dim keep As New List(Of Token)
        For i = a To b - 1
            If t(i).Is("CLUSTERED", "NONCLUSTERED") Then Continue For
            keep.Add(t(i))
            If t(i).Text = "(" Then
                Dim j = Match(t, i)
                ' Everything after the column list is dropped, including INCLUDE, a filter WHERE
                ' and WITH options. A filtered UNIQUE index here therefore covers every row,
                ' unlike SQL Server, where only rows matching the filter must be unique.
                keep.AddRange(t.Skip(i + 1).Take(j - i))
                Exit For
            End If
        Next
        Return Translate(keep, 0, keep.Count)
    End Function

#End Region
End Class
