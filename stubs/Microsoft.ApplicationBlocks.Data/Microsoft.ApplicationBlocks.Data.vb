' Stand-in for the Microsoft Data Access Application Block (SqlHelper), doing the work through System.Data.SqlClient: only the members the project calls or its designer files set.
Imports System.Data.SqlClient

Namespace Microsoft.ApplicationBlocks.Data

    ''' <summary>Runs one command on a connection string or an open or closed connection.</summary>
    Public NotInheritable Class SqlHelper
        Private Sub New()
        End Sub

        Public Shared Function ExecuteNonQuery(connectionString As String, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As Integer
            Using connection As New SqlConnection(connectionString)
                Return ExecuteNonQuery(connection, commandType, commandText, commandParameters)
            End Using
        End Function

        Public Shared Function ExecuteNonQuery(connection As SqlConnection, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As Integer
            Return Run(connection, commandType, commandText, commandParameters, Function(cmd) cmd.ExecuteNonQuery())
        End Function

        Public Shared Function ExecuteDataset(connectionString As String, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As DataSet
            Using connection As New SqlConnection(connectionString)
                Return ExecuteDataset(connection, commandType, commandText, commandParameters)
            End Using
        End Function

        Public Shared Function ExecuteDataset(connection As SqlConnection, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As DataSet
            Return Run(connection, commandType, commandText, commandParameters, AddressOf Fill)
        End Function

        Public Shared Function ExecuteScalar(connectionString As String, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As Object
            Using connection As New SqlConnection(connectionString)
                Return ExecuteScalar(connection, commandType, commandText, commandParameters)
            End Using
        End Function

        Public Shared Function ExecuteScalar(connection As SqlConnection, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As Object
            Return Run(connection, commandType, commandText, commandParameters, Function(cmd) cmd.ExecuteScalar())
        End Function

        Public Shared Function ExecuteReader(connection As SqlConnection, commandType As CommandType, commandText As String, ParamArray commandParameters As SqlParameter()) As SqlDataReader
            Dim opened = connection.State <> ConnectionState.Open
            If opened Then connection.Open()
            Try
                Using cmd = Prepare(connection, commandType, commandText, commandParameters)
                    ' A connection that this call opened is also closed when the reader is closed.
                    ' The application block leaves a passed-in connection open after its reader
                    ' closes.
                    Dim reader = cmd.ExecuteReader(If(opened, CommandBehavior.CloseConnection, CommandBehavior.Default))
                    ' The parameters come off the command even when some are output parameters. In
                    ' that case the application block leaves them attached, so their values can
                    ' still arrive once the reader is closed.
                    cmd.Parameters.Clear()
                    Return reader
                End Using
            Catch
                If opened Then connection.Close()
                Throw
            End Try
        End Function

        Private Shared Function Fill(cmd As SqlCommand) As DataSet
            Dim ds As New DataSet
            Using adapter As New SqlDataAdapter(cmd)
                adapter.Fill(ds)
            End Using
            Return ds
        End Function

        ''' <summary>Opens a closed connection for the one command and closes it again afterwards. Commands
        ''' on one connection from several threads (the program's background workers share one) take turns.</summary>
        Private Shared Function Run(Of T)(connection As SqlConnection, commandType As CommandType, commandText As String, commandParameters As SqlParameter(), work As Func(Of SqlCommand, T)) As T
            SyncLock connection
                Dim opened = connection.State <> ConnectionState.Open
                If opened Then connection.Open()
                Try
                    Using cmd = Prepare(connection, commandType, commandText, commandParameters)
                        Dim result = work(cmd)
                        cmd.Parameters.Clear()
                        Return result
                    End Using
                Finally
                    If opened Then connection.Close()
                End Try
            End SyncLock
        End Function

        ''' <summary>A command with its parameters; a parameter left Nothing is sent as NULL.</summary>
        Private Shared Function Prepare(connection As SqlConnection, commandType As CommandType, commandText As String, commandParameters As SqlParameter()) As SqlCommand
            Dim cmd As New SqlCommand(commandText, connection) With {.CommandType = commandType}
            If commandParameters IsNot Nothing Then
                For Each p In commandParameters
                    If p Is Nothing Then Continue For
                    If p.Value Is Nothing AndAlso (p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput) Then p.Value = DBNull.Value
                    cmd.Parameters.Add(p)
                Next
            End If
            Return cmd
        End Function
    End Class
End Namespace
