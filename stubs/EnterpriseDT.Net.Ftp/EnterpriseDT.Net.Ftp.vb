' Stand-in for edtFTPnet (EnterpriseDT.Net.Ftp) FTP client (update downloads): only the members the project calls or its designer files set.
' No FTP server is reached: the folder named by the environment variable FTP_ROOT stands for the
' servers, one subfolder per server address. Connect opens <FTP_ROOT>\<address> and the calls
' read files from it. Without FTP_ROOT, or with no folder for the address (the maker's update
' server has none), Connect fails as it would with no route to the server.
Namespace EnterpriseDT.Net.Ftp

    Public Class BytesTransferredEventArgs
        Inherits EventArgs

        Public ReadOnly Property ByteCount As Long

        Public Sub New(ByVal byteCount As Long)
            Me.ByteCount = byteCount
        End Sub
    End Class

    Public Class FTPConnection
        Private _folder As String

        Public Property ServerAddress As String = ""
        Public Property ServerPort As Integer = 21
        Public Property UserName As String = ""
        Public Property Password As String = ""

        Public Event BytesTransferred(ByVal sender As Object, ByVal e As BytesTransferredEventArgs)

        Public Sub Connect()
            Dim root As String = Environment.GetEnvironmentVariable("FTP_ROOT")
            If String.IsNullOrEmpty(root) OrElse Not System.IO.Directory.Exists(System.IO.Path.Combine(root, ServerAddress)) Then
                Throw New System.Net.WebException("Unable to connect to the server " & ServerAddress & ":" & ServerPort & ": no route to host.",
                                                  System.Net.WebExceptionStatus.ConnectFailure)
            End If
            _folder = System.IO.Path.Combine(root, ServerAddress)
        End Sub

        Private Function Remote(ByVal name As String) As String
            If _folder Is Nothing Then Throw New InvalidOperationException("The FTP connection is not open.")
            Return System.IO.Path.Combine(_folder, name.TrimStart("/"c))
        End Function

        Public Sub ChangeWorkingDirectory(ByVal directory As String)
            Dim folder As String = Remote(directory)
            If Not System.IO.Directory.Exists(folder) Then Throw New System.Net.WebException("550 " & directory & ": no such directory.")
            _folder = folder
        End Sub

        Public Function GetSize(ByVal remoteFile As String) As Long
            Dim file As New System.IO.FileInfo(Remote(remoteFile))
            If Not file.Exists Then Throw New System.Net.WebException("550 " & remoteFile & ": no such file.")
            Return file.Length
        End Function

        Public Sub DownloadFile(ByVal localPath As String, ByVal remoteFile As String)
            Dim size As Long = GetSize(remoteFile)
            System.IO.File.Copy(Remote(remoteFile), localPath, True)
            RaiseEvent BytesTransferred(Me, New BytesTransferredEventArgs(size))
        End Sub

        Public Sub Close()
            _folder = Nothing
        End Sub
    End Class

End Namespace
