' Stand-in for the FTPService FtpClient (D&H item list download): only the members the project calls or its designer files set.
' The distributor's FTP server is not reached: the folder named by the environment variable
' FTP_ROOT stands for the servers, one subfolder per host. Login opens <FTP_ROOT>\<host> and
' Download copies a file from it. Without FTP_ROOT, Login fails as it would with no route to the
' server.
Namespace FTPService

    Public Class FtpClient
        Private ReadOnly _host As String
        Private _folder As String

        Public Property Timeout As Integer

        Public Sub New(ByVal host As String, ByVal user As String, ByVal password As String)
            _host = host
        End Sub

        Public Sub Login()
            Dim root As String = Environment.GetEnvironmentVariable("FTP_ROOT")
            If String.IsNullOrEmpty(root) OrElse Not System.IO.Directory.Exists(System.IO.Path.Combine(root, _host)) Then
                Throw New System.Net.WebException("Unable to connect to " & _host & ": no route to host.", System.Net.WebExceptionStatus.ConnectFailure)
            End If
            _folder = System.IO.Path.Combine(root, _host)
        End Sub

        Public Sub Download(ByVal remoteFile As String, ByVal localFile As String)
            If _folder Is Nothing Then Throw New InvalidOperationException("Not logged in to " & _host & ".")
            Dim source As String = System.IO.Path.Combine(_folder, remoteFile.TrimStart("/"c))
            If Not System.IO.File.Exists(source) Then Throw New System.Net.WebException("550 " & remoteFile & ": no such file.")
            System.IO.File.Copy(source, localFile, True)
        End Sub

        Public Sub Close()
            _folder = Nothing
        End Sub
    End Class

End Namespace
