' Stand-in for SQL Server Compact (System.Data.SqlServerCe), handing on to SQLite (Mono.Data.Sqlite): only the members the project calls or its designer files set.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>A connection to the .sdf file named by "Data Source=", kept as a SQLite database at that path.</summary>
    Public Class SqlCeConnection
        Implements IDisposable
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(connectionString As String)
            ' Only Data Source is read from the connection string; other keys that SQL Server
            ' Compact honors, such as Password, are ignored here.
            Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim file = CStr(builder("Data Source"))
            Dim dataDirectory = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            file = file.Replace("|DataDirectory|", If(dataDirectory, AppDomain.CurrentDomain.BaseDirectory)).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            Inner = New SqliteConnection("Data Source=" & file)
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand(Inner.CreateCommand())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class SqlCeCommand
        Implements IDisposable
        Friend ReadOnly Inner As SqliteCommand
        Public ReadOnly Property Parameters As SqlCeParameterCollection

        Friend Sub New(inner As SqliteCommand)
            Me.Inner = inner
            Parameters = New SqlCeParameterCollection(inner)
        End Sub

        ''' <summary>SQL CE's identity column, @@IDENTITY, SET IDENTITY_INSERT (SQLite always allows it) and N'' text in SQLite's words.</summary>
        Public Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(value As String)
                ' Reading CommandText back gives the rewritten SQLite text, unlike SqlCeCommand,
                ' which returns the text exactly as it was set.
                value = Regex.Replace(value, "\bint IDENTITY\(1,\s*1\) PRIMARY KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                value = Regex.Replace(value, "^SET IDENTITY_INSERT .*", "SELECT 0", RegexOptions.IgnoreCase)
                value = Regex.Replace(value, "\bN'", "'")
                Inner.CommandText = value.Replace("@@IDENTITY", "last_insert_rowid()")
            End Set
        End Property

        Public Function ExecuteReader() As SqlCeDataReader
            Return New SqlCeDataReader(Inner.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Private ReadOnly _command As SqliteCommand

        Friend Sub New(command As SqliteCommand)
            _command = command
        End Sub

        ''' <summary>
        ''' This stub returns nothing, unlike SqlCeParameterCollection.AddWithValue, which returns
        ''' the SqlCeParameter it added.
        ''' </summary>
        Public Sub AddWithValue(parameterName As String, value As Object)
            _command.Parameters.AddWithValue(parameterName, value)
        End Sub
    End Class

    Public Class SqlCeDataReader
        Implements IDisposable
        Private ReadOnly _inner As SqliteDataReader

        Friend Sub New(inner As SqliteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _inner(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return _inner(ordinal)
            End Get
        End Property

        Public Sub Close()
            _inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _inner.Dispose()
        End Sub
    End Class

    ''' <summary>Fills from its command, opening the connection for the fill when it is closed.</summary>
    Public Class SqlCeDataAdapter
        Implements IDisposable
        Private ReadOnly _inner As SqliteDataAdapter

        Public Sub New(selectCommand As SqlCeCommand)
            _inner = New SqliteDataAdapter(selectCommand.Inner)
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Return _inner.Fill(dataSet)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return _inner.Fill(dataTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _inner.Dispose()
        End Sub
    End Class
End Namespace
