' Stand-in for SQL Server: a small TDS server on 127.0.0.1 that keeps its data in SQLite.
' Start: mono SqlServer.exe [port, default 1433] [data folder, default .data/sql] [scripts folder: a new database X runs X.sql and X.*.sql]
Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 1433)
        Dim folder = If(args.Length > 1, args(1), IO.Path.Combine(".data", "sql"))
        Dim server As New Server(port, folder, If(args.Length > 2, args(2), Nothing))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Port & ", data in " & server.Folder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
