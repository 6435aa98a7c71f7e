' Stand-in for SQL Server: the TDS side (listener, pre-login, login, batches, RPC calls, transaction requests, result tokens).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>Listens on 127.0.0.1 and serves each connection on its own thread.</summary>
Public Class Server
    Private ReadOnly _listener As TcpListener
    Public ReadOnly Property Folder As String
    Public ReadOnly Property Port As Integer
    Private ReadOnly _scripts As String

    ''' <summary>Starts listening; port 0 takes a free port (see Port). A new database runs its scripts from the scripts folder.</summary>
    Public Sub New(port As Integer, folder As String, Optional scripts As String = Nothing)
        Me.Folder = Path.GetFullPath(folder)
        _scripts = scripts
        Directory.CreateDirectory(Me.Folder)
        _listener = New TcpListener(IPAddress.Loopback, port)
        _listener.Start()
        Me.Port = CType(_listener.LocalEndpoint, IPEndPoint).Port
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim session As New TdsSession(_listener.AcceptTcpClient(), Folder, _scripts)
                Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException ' stopped between two accepts
        End Try
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub
End Class

''' <summary>One client connection: reads TDS messages and answers them through an Engine.</summary>
Friend Class TdsSession
    Private Shared _lastSpid As Integer = 50
    ' SQL_Latin1_General_CP1_CI_AS: LCID 1033, case and accent flags, sort id 52 (code page 1252).
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As Stream
    Private ReadOnly _folder As String
    Private ReadOnly _scripts As String
    Private ReadOnly _spid As Integer = Interlocked.Increment(_lastSpid)
    Private _packetSize As Integer = 4096
    Private _engine As Engine

    Public Sub New(client As TcpClient, folder As String, scripts As String)
        _client = client
        _stream = client.GetStream()
        _folder = folder
        _scripts = scripts
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TokenWriter
                If (status And &H18) <> 0 AndAlso _engine IsNot Nothing Then
                    _engine.Reset()
                    w.EnvChange(18, New Byte() {}, New Byte() {})
                End If
                Try
                    Select Case type
                        Case &H12 : PreLogin(w)
                        Case &H10 : Login(msg, w)
                        Case 1 : Batch(msg, w)
                        Case 3 : Rpc(msg, w)
                        Case &HE : TransactionRequest(msg, w)
                        Case 6 : w.Done(&HFD, &H20, 0, 0)
                        Case Else : Exit Do
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    ' A request the stand-in cannot serve is answered as an error; the connection stays.
                    Console.Error.WriteLine("TDS request failed: " & ex.ToString())
                    w = New TokenWriter
                    w.ErrorToken(If(type = &H10, 4060, 50000), If(type = &H10, "Cannot open the database requested by the login: " & ex.Message, ex.Message))
                    w.Done(&HFD, 2, 0, 0)
                End Try
                Send(w.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Finally
            If _engine IsNot Nothing Then _engine.Close()
            _client.Close()
        End Try
    End Sub

    ''' <summary>Reads one message (all its packets); Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim length = header(2) * 256 + header(3) - 8
            Dim data(length - 1) As Byte
            If Not ReadFully(data, length) Then Return Nothing
            body.Write(data, 0, length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte(), count As Integer) As Boolean
        Dim done = 0
        While done < count
            Dim n = _stream.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        End While
        Return True
    End Function

    ''' <summary>Sends a tabular response, split into packets of the agreed size.</summary>
    Private Sub Send(data As Byte())
        Dim chunk = _packetSize - 8, offset = 0, id As Byte = 1
        Do
            Dim n = Math.Min(chunk, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4 : packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And 255)
            packet(4) = CByte(_spid >> 8) : packet(5) = CByte(_spid And 255) : packet(6) = id
            Buffer.BlockCopy(data, offset, packet, 8, n)
            _stream.Write(packet, 0, packet.Length)
            offset += n : id = CByte((id + 1) And 255)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin(w As TokenWriter)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off), then the values.
        Dim options = {New Byte() {0, 11, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Bytes(CByte(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(options(i).Length))
            offset += options(i).Length
        Next
        w.Bytes(&HFF)
        For Each o In options : w.Bytes(o) : Next
    End Sub

    Private Sub Login(msg As Byte(), w As TokenWriter)
        Dim text = Function(at As Integer) Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, at), BitConverter.ToUInt16(msg, at + 2) * 2)
        _packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(msg, 8)))
        ' The user name and password in the login record are never read, so every login succeeds
        ' in this stub, unlike SQL Server, which checks the credentials and fails a bad login with
        ' error 18456.
        Dim database = text(68)
        _engine = New Engine(_folder, If(database = "", "master", database), _scripts)
        w.EnvChange(1, _engine.Database, "master")
        w.EnvChange(7, Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        Dim name = Encoding.Unicode.GetBytes("Microsoft SQL Server")
        w.Bytes(&HAD) : w.U16(10 + name.Length) : w.Bytes(1, &H74, 0, 0, 4, CByte(name.Length \ 2)) : w.Bytes(name)
        w.Bytes(11, 0, 0, 0)
        w.EnvChange(4, _packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Shared Function SkipHeaders(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub Batch(msg As Byte(), w As TokenWriter)
        Dim start = SkipHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        WriteOutcomes(w, _engine.Execute(sql, Nothing), &HFD)
    End Sub

    Private Sub Rpc(msg As Byte(), w As TokenWriter)
        Dim r As New TdsReader(msg, SkipHeaders(msg))
        Dim nameLength = r.U16()
        Dim proc As String
        If nameLength = &HFFFF Then
            Dim id = r.U16()
            proc = If(id = 10, "sp_executesql", "#" & id)
        Else
            proc = r.Text(nameLength)
        End If
        r.U16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.More
            Dim name = r.Text(r.Byte())
            r.Byte() ' status flags
            values.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
        End While
        Dim outcomes As List(Of Outcome)
        Dim shortName = proc.Substring(proc.LastIndexOf("."c) + 1).Trim("["c, "]"c)
        If shortName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso values.Count > 0 Then
            Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i = 2 To values.Count - 1
                params(values(i).Key) = values(i).Value
            Next
            ' Only the statement text and the named parameters from the third value on are used.
            ' The parameter definition string is skipped, so the types and OUTPUT markers it
            ' declares have no effect here, unlike SQL Server, which checks each value against it.
            outcomes = _engine.Execute(CStr(values(0).Value), params)
        Else
            ' A procedure called by RPC runs as a bare EXEC of its name, so the parameter values
            ' read above are not passed on, while SQL Server binds them to the procedure's
            ' parameters.
            outcomes = _engine.Execute("EXEC " & proc, Nothing)
        End If
        WriteOutcomes(w, outcomes, &HFF)
        ' The return status is always 0 and no RETURNVALUE tokens follow, so OUTPUT parameters
        ' come back unchanged, unlike SQL Server, which sends the procedure's RETURN value and
        ' each output parameter.
        w.Bytes(&H79) : w.Int(0)
        w.Done(&HFE, If(outcomes.Exists(Function(o) o.ErrorText IsNot Nothing), 2, 0), &HE0, 0)
    End Sub

    Private Sub TransactionRequest(msg As Byte(), w As TokenWriter)
        Dim kind = BitConverter.ToUInt16(msg, SkipHeaders(msg))
        Dim o As Outcome = Nothing
        ' Only begin, commit and rollback are carried out. Any other transaction manager request,
        ' such as a savepoint, gets an empty DONE and does nothing, while SQL Server acts on it.
        Select Case kind
            Case 5 : o = _engine.Execute("BEGIN TRAN", Nothing)(0)
            Case 7 : o = _engine.Execute("COMMIT TRAN", Nothing)(0)
            Case 8 : o = _engine.Execute("ROLLBACK TRAN", Nothing)(0)
        End Select
        If o IsNot Nothing Then WriteOutcomes(w, New List(Of Outcome) From {o}, &HFD) Else w.Done(&HFD, 0, 0, 0)
    End Sub

    ''' <summary>Writes each statement's result: rows, environment change, error, then its DONE token.</summary>
    Private Sub WriteOutcomes(w As TokenWriter, outcomes As List(Of Outcome), doneToken As Byte)
        For i = 0 To outcomes.Count - 1
            Dim o = outcomes(i)
            If o.Columns IsNot Nothing Then w.Rows(o.Columns, o.Rows)
            If o.EnvType <> 0 Then w.EnvChange(o.EnvType, o.EnvNew, o.EnvOld)
            If o.ErrorText IsNot Nothing Then w.ErrorToken(o.ErrorNumber, o.ErrorText)
            Dim status = If(i < outcomes.Count - 1 OrElse doneToken = &HFF, 1, 0)
            If o.ErrorText IsNot Nothing Then status = status Or 2
            If o.Count >= 0 Then status = status Or &H10
            w.Done(doneToken, status, If(o.Columns IsNot Nothing, &HC1, &HC3), Math.Max(0, o.Count))
        Next
        If outcomes.Count = 0 AndAlso doneToken = &HFD Then w.Done(&HFD, 0, 0, 0)
    End Sub
End Class

''' <summary>Reads the values of RPC parameters.</summary>
Friend Class TdsReader
    Private ReadOnly _data As Byte()
    Private _pos As Integer
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Public Sub New(data As Byte(), pos As Integer)
        _data = data : _pos = pos
    End Sub

    Public ReadOnly Property More As Boolean
        Get
            Return _pos < _data.Length
        End Get
    End Property

    Public Function [Byte]() As Byte
        _pos += 1
        Return _data(_pos - 1)
    End Function

    Public Function U16() As Integer
        _pos += 2
        Return BitConverter.ToUInt16(_data, _pos - 2)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(_data, _pos, b, 0, n)
        _pos += n
        Return b
    End Function

    Public Function Text(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ''' <summary>Reads a TYPE_INFO and the value after it; DBNull for NULL.</summary>
    Public Function TypedValue() As Object
        Dim type = [Byte]()
        Select Case type
            Case &H30, &H32, &H34, &H38, &H7F, &H3A, &H3B, &H3C, &H3D, &H3E, &H7A ' fixed-length types
                Dim size = New Dictionary(Of Byte, Integer) From {{&H30, 1}, {&H32, 1}, {&H34, 2}, {&H38, 4}, {&H7F, 8}, {&H3A, 4}, {&H3B, 4}, {&H3C, 8}, {&H3D, 8}, {&H3E, 8}, {&H7A, 4}}(type)
                Return Fixed(type, Bytes(size))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMN GUID
                [Byte]()
                Dim n = [Byte]()
                Return If(n = 0, DBNull.Value, Fixed(type, Bytes(n)))
            Case &H6A, &H6C ' DECIMALN NUMERICN
                [Byte]() : [Byte]()
                Dim scale = [Byte]()
                Dim n = [Byte]()
                If n = 0 Then Return DBNull.Value
                Dim positive = [Byte]() = 1
                Dim m = Bytes(n - 1)
                Dim parts(3) As Integer
                Buffer.BlockCopy(m, 0, parts, 0, Math.Min(m.Length, 12))
                Return New Decimal(parts(0), parts(1), parts(2), Not positive, scale)
            Case &H28 ' DATEN
                Dim n = [Byte]()
                Return If(n = 0, DBNull.Value, CObj(New DateTime(1, 1, 1).AddDays(Little(Bytes(3)))))
            Case &H29, &H2A, &H2B ' TIMEN DATETIME2N DATETIMEOFFSETN
                Dim scale = [Byte]()
                Dim n = [Byte]()
                If n = 0 Then Return DBNull.Value
                Dim b = Bytes(n)
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim time = TimeSpan.FromTicks(Little(b.Take(timeLength).ToArray()) * CLng(10 ^ (7 - scale)))
                If type = &H29 Then Return time
                Dim value = New DateTime(1, 1, 1).AddDays(Little(b.Skip(timeLength).Take(3).ToArray())).Add(time)
                If type = &H2A Then Return value
                ' DATETIMEOFFSET is read as UTC and handed on as a local DateTime, so its offset
                ' is lost, whereas SQL Server keeps the offset with the value.
                Return New DateTimeOffset(value, TimeSpan.Zero).ToLocalTime().DateTime
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' strings and binaries with 2-byte lengths
                Dim max = U16()
                If type <> &HA5 AndAlso type <> &HAD Then Bytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp()
                Else
                    Dim n = U16()
                    b = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return Decode(type, b)
            Case &H23, &H63, &H22 ' TEXT NTEXT IMAGE
                Bytes(4)
                If type <> &H22 Then Bytes(5)
                Dim n = BitConverter.ToInt32(Bytes(4), 0)
                Return Decode(type, If(n = -1, Nothing, Bytes(n)))
            Case &H1F
                Return DBNull.Value
        End Select
        Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in")
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Bytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim m As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(Bytes(4), 0)
            If n = 0 Then Return m.ToArray()
            m.Write(Bytes(n), 0, n)
        Loop
    End Function

    Private Shared Function Decode(type As Byte, b As Byte()) As Object
        If b Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(b)
        End Select
        Return b
    End Function

    Private Shared Function Little(b As Byte()) As Long
        Dim v As Long = 0
        For i = b.Length - 1 To 0 Step -1
            v = (v << 8) Or b(i)
        Next
        Return v
    End Function

    Private Shared Function Fixed(type As Byte, b As Byte()) As Object
        Select Case type
            Case &H24 : Return New Guid(b)
            Case &H68, &H32 : Return b(0) <> 0
            Case &H6D, &H3B, &H3E : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E, &H3C, &H7A
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H6F, &H3A, &H3D
                If b.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
        End Select
        Select Case b.Length
            Case 1 : Return CInt(b(0))
            Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
            Case 4 : Return BitConverter.ToInt32(b, 0)
        End Select
        Return BitConverter.ToInt64(b, 0)
    End Function
End Class

''' <summary>Builds the tokens of a tabular response.</summary>
Friend Class TokenWriter
    Private ReadOnly _m As New MemoryStream

    Public Function ToArray() As Byte()
        Return _m.ToArray()
    End Function

    Public Sub Bytes(ParamArray b As Byte())
        _m.Write(b, 0, b.Length)
    End Sub

    Public Sub U16(v As Integer)
        Bytes(CByte(v And 255), CByte((v >> 8) And 255))
    End Sub

    Public Sub Int(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Private Sub BText(s As String)
        Bytes(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Bytes(token) : U16(status) : U16(command) : Bytes(BitConverter.GetBytes(count))
    End Sub

    ''' <summary>ENVCHANGE; values are strings (B_VARCHAR) or byte arrays (B_VARBYTE).</summary>
    Public Sub EnvChange(type As Byte, newValue As Object, oldValue As Object)
        Dim body As New TokenWriter
        body.Bytes(type)
        For Each v In {newValue, oldValue}
            If TypeOf v Is String Then body.BText(CStr(v)) Else body.Bytes(CByte(CType(v, Byte()).Length)) : body.Bytes(CType(v, Byte()))
        Next
        Dim b = body.ToArray()
        Bytes(&HE3) : U16(b.Length) : Bytes(b)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        Dim body As New TokenWriter
        body.Int(number) : body.Bytes(1, 16)
        body.U16(message.Length) : body.Bytes(Encoding.Unicode.GetBytes(message))
        body.BText("localhost") : body.BText("") : body.Int(1)
        Dim b = body.ToArray()
        Bytes(&HAA) : U16(b.Length) : Bytes(b)
    End Sub

    ''' <summary>COLMETADATA followed by one ROW token per row.</summary>
    Public Sub Rows(columns As List(Of Column), rows As List(Of Object()))
        Bytes(&H81) : U16(columns.Count)
        For Each c In columns
            ' Every column is described as nullable with user type 0, whatever the table declares,
            ' unlike SQL Server, which reports each column's real nullability.
            Int(0) : U16(1) ' user type, flags: nullable
            Select Case c.Kind
                Case "int", "bigint", "smallint", "tinyint" : Bytes(&H26, CByte(c.Size))
                Case "bit" : Bytes(&H68, 1)
                Case "float", "real" : Bytes(&H6D, CByte(c.Size))
                Case "money", "smallmoney" : Bytes(&H6E, CByte(c.Size))
                Case "decimal" : Bytes(&H6A, CByte(c.Size), CByte(c.Precision), CByte(c.Scale))
                Case "datetime" : Bytes(&H6F, 8)
                Case "time" : Bytes(&H29, 7)
                Case "guid" : Bytes(&H24, 16)
                Case "binary" : Bytes(&HA5) : U16(If(c.Size < 0, &HFFFF, c.Size))
                ' Any kind not listed above, varchar and char included, is described as nvarchar
                ' with the fixed Latin1 collation, so clients see Unicode text where SQL Server
                ' would report the declared type.
                Case Else : Bytes(&HE7) : U16(If(c.Size < 0, &HFFFF, c.Size * 2)) : Bytes(TdsSession.Collation)
            End Select
            BText(c.Name)
        Next
        For Each row In rows
            Bytes(&HD1)
            For i = 0 To columns.Count - 1
                Value(columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub Value(c As Column, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case "binary", "nvarchar"
                Dim b = If(isNull, Nothing, If(c.Kind = "binary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v))))
                If c.Size >= 0 Then
                    If b Is Nothing Then U16(&HFFFF) Else U16(b.Length) : Bytes(b)
                ElseIf b Is Nothing Then
                    Bytes(BitConverter.GetBytes(-1L))
                Else
                    Bytes(BitConverter.GetBytes(CLng(b.Length)))
                    If b.Length > 0 Then Int(b.Length) : Bytes(b)
                    Int(0)
                End If
                Return
        End Select
        If isNull Then Bytes(0) : Return
        Bytes(CByte(c.Size))
        Select Case c.Kind
            Case "int", "bigint", "smallint", "tinyint"
                Bytes(BitConverter.GetBytes(CLng(v)).Take(c.Size).ToArray())
            Case "bit" : Bytes(If(CBool(v), CByte(1), CByte(0)))
            Case "float" : Bytes(BitConverter.GetBytes(CDbl(v)))
            Case "real" : Bytes(BitConverter.GetBytes(CSng(v)))
            Case "money", "smallmoney"
                Dim units = CLng(Math.Round(CDec(v) * 10000D))
                If c.Size = 4 Then Int(CInt(units)) Else Int(CInt(units >> 32)) : Bytes(BitConverter.GetBytes(CUInt(units And &HFFFFFFFFL)))
            Case "decimal"
                Dim d = Decimal.Round(CDec(v), c.Scale)
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(10 ^ c.Scale)))
                Bytes(If(d < 0, CByte(0), CByte(1)))
                Dim magnitude(15) As Byte
                Buffer.BlockCopy(bits, 0, magnitude, 0, 12)
                Bytes(magnitude.Take(c.Size - 1).ToArray())
            Case "datetime"
                Dim d = CDate(v)
                ' A time of day is clamped to the last 1/300-second tick, so 23:59:59.999
                ' (86399999 ms × 0.3 rounds to 25920000) becomes 25919999 on the same day, whereas
                ' SQL Server rounds it up to midnight of the next day.
                Dim ticks = Math.Min(25919999L, CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Int(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)) : Int(CInt(ticks))
            Case "time"
                Bytes(BitConverter.GetBytes(CType(v, TimeSpan).Ticks).Take(5).ToArray())
            Case "guid" : Bytes(CType(v, Guid).ToByteArray())
        End Select
    End Sub
End Class
