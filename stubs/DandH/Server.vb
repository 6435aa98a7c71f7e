' Stand-in for the D&H distributor's XML service: a small HTTP server on 127.0.0.1 that takes the xmlDoc form field.
' <REQUEST>availability</REQUEST>: one ITEM (PARTNUM, BRANCHQTY with BRANCH and QTY) for each PARTNUM asked, the quantity
' from the item list that the FTP stand-in serves ($FTP_ROOT/ftp.dandh.com/ITEMLIST), 0 for a part not on it.
' <REQUEST>orderEntry</REQUEST>: when every PARTNUM is on the item list, the order's XML is kept in the folder as
' order<N>.xml and the answer's STATUS is success; otherwise STATUS failure with a MESSAGE naming the part.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>Listens on 127.0.0.1 and answers each connection's one POST on its own thread.</summary>
Public Class Server
    Private ReadOnly _listener As TcpListener
    Private ReadOnly _lock As New Object
    Public ReadOnly Property Folder As String
    Public ReadOnly Property Port As Integer
    ' The item list holds one quantity per part; it is reported at this branch.
    Private Const Branch As String = "California"

    ''' <summary>Starts listening; port 0 takes a free port (see Port). Accepted orders are kept in folder.</summary>
    Public Sub New(port As Integer, folder As String)
        Me.Folder = Path.GetFullPath(folder)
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
                Dim client = _listener.AcceptTcpClient()
                Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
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

    ''' <summary>Reads the headers and the Content-Length body of one request and writes the answer.</summary>
    Private Sub Serve(client As TcpClient)
        Using client
            Try
                Dim s = client.GetStream()
                Dim head As New List(Of Byte)
                Do Until head.Count >= 4 AndAlso head(head.Count - 4) = 13 AndAlso head(head.Count - 3) = 10 AndAlso head(head.Count - 2) = 13 AndAlso head(head.Count - 1) = 10
                    Dim b = s.ReadByte()
                    If b < 0 Then Return
                    head.Add(CByte(b))
                Loop
                Dim lines = Encoding.ASCII.GetString(head.ToArray()).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim header = Function(name As String) lines.Skip(1).Where(Function(l) l.StartsWith(name & ":", StringComparison.OrdinalIgnoreCase)).Select(Function(l) l.Substring(name.Length + 1).Trim()).FirstOrDefault()
                If String.Equals(header("Expect"), "100-continue", StringComparison.OrdinalIgnoreCase) Then
                    Dim cont = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    s.Write(cont, 0, cont.Length)
                End If
                Dim body(CInt(Val(header("Content-Length"))) - 1) As Byte
                Dim got = 0
                Do While got < body.Length
                    Dim n = s.Read(body, got, body.Length - got)
                    If n = 0 Then Exit Do
                    got += n
                Loop
                Dim answer As String
                If lines(0).StartsWith("POST ") Then
                    answer = Dispatch(FormField(Encoding.UTF8.GetString(body, 0, got), "xmlDoc"))
                Else
                    answer = Failure("Only POST is answered.")
                End If
                Dim content = Encoding.UTF8.GetBytes(answer)
                Dim reply = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf & "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                s.Write(reply, 0, reply.Length)
                s.Write(content, 0, content.Length)
            Catch ex As IOException
            End Try
        End Using
    End Sub

    Private Shared Function FormField(body As String, name As String) As String
        For Each pair In body.Split("&"c)
            Dim i = pair.IndexOf("="c)
            If i > 0 AndAlso pair.Substring(0, i) = name Then Return WebUtility.UrlDecode(pair.Substring(i + 1))
        Next
        Return Nothing
    End Function

    ''' <summary>The answer to one xmlDoc.</summary>
    Public Function Dispatch(xmlDoc As String) As String
        Dim doc As XDocument
        Try
            doc = XDocument.Parse(If(xmlDoc, String.Empty))
        Catch ex As Xml.XmlException
            Return Failure("The xmlDoc field is not XML: " & ex.Message)
        End Try
        Dim list = ItemList()
        Select Case CStr(doc.Root.Element("REQUEST"))
            Case "availability"
                Dim answer As New XElement("XMLRESPONSE")
                For Each part In doc.Root.Elements("PARTNUM").Select(Function(p) p.Value.Trim())
                    Dim qty As Double = 0
                    list.TryGetValue(part, qty)
                    answer.Add(New XElement("ITEM", New XElement("PARTNUM", part), New XElement("BRANCHQTY", New XElement("BRANCH", Branch), New XElement("QTY", qty.ToString(CultureInfo.InvariantCulture)))))
                Next
                Return answer.ToString()
            Case "orderEntry"
                Dim parts = doc.Root.Descendants("ITEM").Select(Function(i) CStr(i.Element("PARTNUM"))).ToList()
                If parts.Count = 0 Then Return Failure("The order has no items.")
                Dim unknown = parts.FindIndex(Function(p) p Is Nothing OrElse Not list.ContainsKey(p.Trim()))
                If unknown >= 0 Then Return Failure("Part number " & parts(unknown) & " is not on the item list.")
                Dim number As Integer
                SyncLock _lock
                    number = Directory.GetFiles(Folder, "order*.xml").Length + 1
                    File.WriteAllText(Path.Combine(Folder, "order" & number & ".xml"), xmlDoc)
                End SyncLock
                Return New XElement("XMLRESPONSE", New XElement("STATUS", "success"), New XElement("ORDERNUM", number), New XElement("PONUM", CStr(doc.Root.Descendants("PONUM").FirstOrDefault()))).ToString()
            Case Else
                Return Failure("Unknown request.")
        End Select
    End Function

    Private Shared Function Failure(message As String) As String
        Return New XElement("XMLRESPONSE", New XElement("STATUS", "failure"), New XElement("MESSAGE", message)).ToString()
    End Function

    ''' <summary>Item number to quantity, from the item list's records (number|UPC|description|quantity|cost).</summary>
    Private Shared Function ItemList() As Dictionary(Of String, Double)
        Dim list As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
        Dim root = Environment.GetEnvironmentVariable("FTP_ROOT")
        If String.IsNullOrEmpty(root) Then Return list
        Dim file = Path.Combine(root, "ftp.dandh.com", "ITEMLIST")
        If Not IO.File.Exists(file) Then Return list
        For Each record In IO.File.ReadAllLines(file)
            Dim fields = record.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            If fields.Length > 0 Then list(fields(0).Trim()) = If(fields.Length > 3, Val(fields(3)), 0)
        Next
        Return list
    End Function
End Class
