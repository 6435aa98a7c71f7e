' Stand-in for SQL Server Management Objects (Microsoft.SqlServer.Management.Common, .Smo): only the members the project calls.
' The served package's ServerConnection does not take a System.Data.SqlClient.SqlConnection.
Imports System.Collections.Specialized
Imports System.Data.SqlClient

Namespace Microsoft.SqlServer.Management.Common

    Public Class ServerConnection
        Friend ReadOnly Connection As SqlConnection

        Public Sub New(ByVal connection As SqlConnection)
            Me.Connection = connection
        End Sub
    End Class

End Namespace

Namespace Microsoft.SqlServer.Management.Smo

    Public Class Server
        Private ReadOnly _connection As Common.ServerConnection

        Public Sub New(ByVal connection As Common.ServerConnection)
            _connection = connection
        End Sub

        ' Runs CREATE DATABASE ... ON (FILENAME = ...), ... FOR ATTACH through the connection.
        Public Sub AttachDatabase(ByVal name As String, ByVal files As StringCollection)
            Dim sql As String = "CREATE DATABASE [" & name.Replace("]", "]]") & "] ON "
            Dim parts As New List(Of String)
            For Each f As String In files
                parts.Add("(FILENAME = N'" & f.Replace("'", "''") & "')")
            Next
            sql &= String.Join(", ", parts) & " FOR ATTACH"
            Dim cn As SqlConnection = _connection.Connection
            Dim wasOpen As Boolean = cn.State = ConnectionState.Open
            If Not wasOpen Then cn.Open()
            Try
                Using cmd As New SqlCommand(sql, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Finally
                If Not wasOpen Then cn.Close()
            End Try
        End Sub
    End Class

End Namespace
