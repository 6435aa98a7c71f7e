' Stand-in for the FTPService FtpClient (D&H item list download): only the members the project calls or its designer files set.
' The distributor's FTP server is not reachable from here: Login fails as it would with no route
' to the server, and Download says that no one is logged in.
Namespace FTPService

    Public Class FtpClient
        Private ReadOnly _host As String

        Public Property Timeout As Integer

        Public Sub New(ByVal host As String, ByVal user As String, ByVal password As String)
            _host = host
        End Sub

        Public Sub Login()
            Throw New System.Net.WebException("Unable to connect to " & _host & ": no route to host.", System.Net.WebExceptionStatus.ConnectFailure)
        End Sub

        Public Sub Download(ByVal remoteFile As String, ByVal localFile As String)
            Throw New InvalidOperationException("Not logged in to " & _host & ".")
        End Sub

        Public Sub Close()
        End Sub
    End Class

End Namespace
