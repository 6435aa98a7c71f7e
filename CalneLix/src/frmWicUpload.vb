Imports VB = Microsoft.VisualBasic
Public Class frmWicUpload
    ''' <summary>
    ''' Folder under the user's Personal directory; it ends with a backslash so a file name can be
    ''' appended directly.
    ''' </summary>
    Public filepath As String = System.Environment.GetFolderPath( _
                  Environment.SpecialFolder.Personal) & "\DraleVik " + "Corp\MSA\"
    Public FileName As String 'fileName of MSA
    ''' <summary>
    ''' While False, getFile renames the file with a generated name before uploading it.
    ''' </summary>
    Public GoodName As Boolean = False
    Private dialogs As New ErrorMsg

    Private Sub C1Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        List.Items.Add("Started Timer")
        AddStatus("Starting to Process File" + filepath)
        getFile(filepath, FileName)
    End Sub
    Private Sub AddStatus(ByVal Message As String)
        List.Items.Add(Message)
        ' Selecting the last item keeps the newest status line visible.
        List.SelectedIndex = List.Items.Count - 1
    End Sub

    Private Sub getFile(ByVal filepath As String, ByVal FileName As String)
        Try
            AddStatus("Starting Upload Process")
            Dim Found As Boolean = False
            ' Only the first row's WIC credentials are used; an empty table stops the upload with
            ' a setup message.
            Dim dt As DataTable = CalneLix.tallebex.dbConnection.GetHID()

            Dim WicPassword As String
            Dim WicUserID As String
            If dt.Rows.Count > 0 Then

                WicUserID = CStr(dt.Rows(0)("WicUserID"))
                WicPassword = CStr(dt.Rows(0)("WicPassword"))
            Else

                dialogs.ShowError("FTP Not setup. Go to > Setup > Location > WIC", "Setup First")
                Exit Sub

            End If
            Dim RenameFile As String = String.Empty
            If Not GoodName Then
                Dim d As Date = Date.Today
                Dim dashcode As String = d.ToString("yyMMdd")
                Dim timeSomeeString As String = Format(Date.Now, "HHmmss")

                ' With WICRNumber 7 the name ends ".R7" and 8 is stored for the next upload.
                RenameFile = "D" + dashcode + ".T" + timeSomeeString + ".R" & CStr(My.Settings.WICRNumber)
                My.Settings.WICRNumber = My.Settings.WICRNumber + 1
                ' The counter is saved before the rename, so a failed rename still uses up the
                ' number.
                My.Settings.Save()
                ' The file is renamed in place within the same folder.
                My.Computer.FileSystem.RenameFile(filepath & FileName, RenameFile)
                Me.FileName = RenameFile
            End If
            ' When GoodName is True, the file is uploaded under its existing name.
            If RenameFile = String.Empty Then RenameFile = FileName

            Using FTP2 As New AlexPilotti.FTPS.Client.FTPSClient
                FTP2.Connect("ftp.vwix.ca.gov",
                             New System.Net.NetworkCredential(WicUserID, WicPassword),
                             CType(11, AlexPilotti.FTPS.Client.ESSLSupportMode))
                ' The local path is the folder plus the name, and the same name is used on the
                ' server.
                FTP2.PutFile(filepath & RenameFile, RenameFile)
                FTP2.Close()
                AddStatus("The file has been sent " + FileName)

            End Using
        Catch ex As Exception
            ' Any failure, from the rename or the transfer, is reported here and not rethrown.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub C1Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
