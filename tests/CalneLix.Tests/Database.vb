Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The SQL Server stand-in on a free port, holding a new POS database made from the project's
''' Database scripts; the program's connection setting points at it.
''' </summary>
Public Class Database
    Implements IDisposable
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "calnelix-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Server As SqlServer.Server

    Public Sub New()
        Dim root = Path.GetDirectoryName(GetType(Database).Assembly.Location)
        Do Until File.Exists(Path.Combine(root, "CalneLix.sln"))
            root = Path.GetDirectoryName(root)
        Loop
        Server = New SqlServer.Server(0, Folder, Path.Combine(root, "CalneLix", "src", "Database"))
        CalneLix.My.MySettings.Default("POSConnectionString") = ConnectionString
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=127.0.0.1," & Server.Port & ";Initial Catalog=POS;User ID=sa;Password=sa"
        End Get
    End Property

    ''' <summary>Runs a query of the test's own on the database and returns its first value.</summary>
    Public Function Scalar(sql As String, ParamArray params As SqlParameter()) As Object
        Using c As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, c)
            c.Open()
            cmd.Parameters.AddRange(params)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Server.Stop()
        Directory.Delete(Folder, True)
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of Database)
End Class
