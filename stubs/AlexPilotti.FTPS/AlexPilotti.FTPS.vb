' Stand-in for the AlexPilotti FTPS client (WIC file upload): only the members the project calls or its designer files set.
' The state's FTPS server is not reached: the folder named by the environment variable FTP_ROOT
' stands for the servers, one subfolder per host. Connect opens <FTP_ROOT>\<host> and PutFile
' copies the file into it. Without FTP_ROOT, Connect fails as it would with no route to the server.
Namespace AlexPilotti.FTPS.Client

    Public Enum ESSLSupportMode
        None
    End Enum

    Public Class FTPSClient
        Implements IDisposable

        Private _folder As String

        Public Sub Connect(ByVal host As String, ByVal credential As System.Net.NetworkCredential, ByVal mode As ESSLSupportMode)
            Dim root As String = Environment.GetEnvironmentVariable("FTP_ROOT")
            If String.IsNullOrEmpty(root) Then
                Throw New System.Net.WebException("Unable to connect to " & host & ": no route to host.", System.Net.WebExceptionStatus.ConnectFailure)
            End If
            _folder = System.IO.Path.Combine(root, host)
            System.IO.Directory.CreateDirectory(_folder)
        End Sub

        Public Sub PutFile(ByVal localFile As String, ByVal remoteFile As String)
            If _folder Is Nothing Then Throw New InvalidOperationException("The FTPS connection is not open.")
            System.IO.File.Copy(localFile, System.IO.Path.Combine(_folder, remoteFile.TrimStart("/"c)), True)
        End Sub

        Public Sub Close()
            _folder = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
