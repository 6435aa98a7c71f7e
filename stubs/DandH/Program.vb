' Stand-in for the D&H distributor's XML service (availability and order entry, posted as the xmlDoc form field).
' Start: mono DandH.exe [port, default 8090] [orders folder, default .data/dandh]; the item list is $FTP_ROOT/ftp.dandh.com/ITEMLIST.
Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8090)
        Dim folder = If(args.Length > 1, args(1), IO.Path.Combine(".data", "dandh"))
        Dim server As New Server(port, folder)
        Console.WriteLine("D&H XML stand-in listening on 127.0.0.1:" & server.Port & ", orders in " & server.Folder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
