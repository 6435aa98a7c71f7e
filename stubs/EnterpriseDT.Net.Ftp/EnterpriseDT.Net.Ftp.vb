' Stand-in for edtFTPnet (EnterpriseDT.Net.Ftp) FTP client (update downloads): only the members the project calls or its designer files set.
' The update server is not reachable from here: Connect fails as it would with no route to the
' server, and the transfer calls say that no connection is open.
Namespace EnterpriseDT.Net.Ftp

    Public Class BytesTransferredEventArgs
        Inherits EventArgs

        Public ReadOnly Property ByteCount As Long

        Public Sub New(ByVal byteCount As Long)
            Me.ByteCount = byteCount
        End Sub
    End Class

    Public Class FTPConnection
        Public Property ServerAddress As String = ""
        Public Property ServerPort As Integer = 21
        Public Property UserName As String = ""
        Public Property Password As String = ""

        Public Event BytesTransferred(ByVal sender As Object, ByVal e As BytesTransferredEventArgs)

        Public Sub Connect()
            Throw New System.Net.WebException("Unable to connect to the update server " & ServerAddress & ":" & ServerPort & ": no route to host.",
                                              System.Net.WebExceptionStatus.ConnectFailure)
        End Sub

        Private Shared Function NotConnected() As Exception
            Return New InvalidOperationException("The FTP connection is not open.")
        End Function

        Public Sub ChangeWorkingDirectory(ByVal directory As String)
            Throw NotConnected()
        End Sub

        Public Function GetSize(ByVal remoteFile As String) As Long
            Throw NotConnected()
        End Function

        Public Sub DownloadFile(ByVal localPath As String, ByVal remoteFile As String)
            Throw NotConnected()
        End Sub

        Public Sub Close()
        End Sub
    End Class

End Namespace
