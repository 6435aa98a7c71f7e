' Stand-in for SQL Server: a small TDS server on 127.0.0.1 that keeps its data in SQLite.
Module Program
    Sub Main(args As String())
    End Sub
End Module
