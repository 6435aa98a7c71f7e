' Stand-in for the AlexPilotti FTPS client (WIC file upload): only the members the project calls or its designer files set.
' The state's FTPS server is not reachable from here: Connect fails as it would with no route to
' the server, and PutFile says that no connection is open.
Namespace AlexPilotti.FTPS.Client

    Public Enum ESSLSupportMode
        None
    End Enum

    Public Class FTPSClient
        Implements IDisposable

        Public Sub Connect(ByVal host As String, ByVal credential As System.Net.NetworkCredential, ByVal mode As ESSLSupportMode)
            Throw New System.Net.WebException("Unable to connect to " & host & ": no route to host.", System.Net.WebExceptionStatus.ConnectFailure)
        End Sub

        Public Sub PutFile(ByVal localFile As String, ByVal remoteFile As String)
            Throw New InvalidOperationException("The FTPS connection is not open.")
        End Sub

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
