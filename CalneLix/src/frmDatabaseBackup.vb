' Backs up the database and then keeps a form open as a weekly backup scheduler. On load, Timer1
' fires one immediate backup to BackDPPath and then starts Timer2, which polls for a scheduled
' backup. Each backup records today in BackupDate, reports the expected file name, optionally
' moves the file to BackDPPath2, and prunes old files. The stored BackupDate keeps Timer2 from
' repeating a backup on a day that already has one.
Imports System.IO
Public Class frmDatabaseBackup

    Private Sub frmDatabaseBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        txtPath.Text = My.Settings.BackDPPath
    End Sub

    ''' <summary>
    ''' Stops itself first so this tick runs only once. The Finally block re-enables Close even when
    ''' the path is empty and the sub exits early.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Timer1.Stop()
            Dim Frm As String
            Frm = My.Settings.BackDPPath
            If Frm = String.Empty Then
                MessageBox.Show("No path selected")
                Exit Sub
            End If
            tallebex.dbConnection.BackupDatabase(Frm)
            My.Settings.BackupDate = DateTime.Today
            My.Settings.Save()
            ' The name is appended straight after txtPath.Text, so it only matches the real file
            ' when the path ends with a separator. Month and day are not zero-padded, so month 3
            ' and day 5 give POS35 followed by the year.
            txtSuccess.Text = "Database successfully backed up. " & txtPath.Text & "POS" & Today.Date.Month & Today.Date.Day & Today.Date.Year & ".bak on " & Date.Now
            cmdClose.Enabled = True
            If My.Settings.UseBackDPPath2 = True Then
                MoveFile(txtPath.Text & "POS" & Today.Date.Month & Today.Date.Day & Today.Date.Year & ".bak")
            End If
            deleteold()
            Timer2.Start()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cmdClose.Enabled = True
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only when BackupDate is not today. Only the first weekday flag that is set, checked
    ''' Monday through Sunday, chooses the day; later flags are ignored. With no flag set, nothing
    ''' runs.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            If My.Settings.BackupDate <> DateTime.Today Then
                If My.Settings.BackUPMon = True Then
                    If Date.Now.DayOfWeek.ToString <> "Monday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPTues = True Then
                    If Date.Now.DayOfWeek.ToString <> "Tuesday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPWed = True Then
                    If Date.Now.DayOfWeek.ToString <> "Wednesday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPThur = True Then
                    If Date.Now.DayOfWeek.ToString <> "Thursday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPFri = True Then
                    If Date.Now.DayOfWeek.ToString <> "Friday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPSat = True Then
                    If Date.Now.DayOfWeek.ToString <> "Saturday" Then
                        Exit Sub
                    End If
                ElseIf My.Settings.BackUPSun = True Then
                    If Date.Now.DayOfWeek.ToString <> "Sunday" Then
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
                ' Compares the setting to the whole hour, so every tick within that hour matches.
                ' Updating BackupDate is what stops a second run.
                If My.Settings.BackUPTime = Now.Hour Then
                    ' Disables Close while the backup runs.
                    cmdClose.Enabled = False
                    Timer2.Stop()
                    Dim Frm As String
                    Frm = My.Settings.BackDPPath
                    If Frm = String.Empty Then
                        MessageBox.Show("No path selected")
                        Exit Sub
                    End If
                    tallebex.dbConnection.BackupDatabase(Frm)
                    My.Settings.BackupDate = DateTime.Today
                    My.Settings.Save()
                    txtSuccess.Text = txtSuccess.Text & vbCrLf & "Database successfully backed up. " & txtPath.Text & "POS" & Today.Date.Month & Today.Date.Day & Today.Date.Year & ".bak on " & Date.Now
                    cmdClose.Enabled = True
                    If My.Settings.UseBackDPPath2 = True Then
                        MoveFile(txtPath.Text & "POS" & Today.Date.Month & Today.Date.Day & Today.Date.Year & ".bak")
                    End If
                    deleteold()
                    Timer2.Start()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Software Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmdClose.Enabled = True
            ' Restarts polling after every tick, including the early exits above.
            Timer2.Start()
        End Try
    End Sub

    Private Sub MoveFile(ByVal filename As String)
        Try
            ' Overwrites any file of the same name in BackDPPath2.
            My.Computer.FileSystem.MoveFile(filename, My.Settings.BackDPPath2 & "\POS" & Today.Date.Month & Today.Date.Day & Today.Date.Year & ".bak", True)
            txtSuccess.Text = txtSuccess.Text & vbCrLf & "Database successfully moved to:" & My.Settings.BackDPPath2
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Software Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub deleteold()
        Try
            Dim Frm As String
            Frm = My.Settings.BackDPPath
            Dim dInfo As New DirectoryInfo(Frm)
            Dim aFiles As FileInfo() = dInfo.GetFiles("*.*")
            Dim sFile As FileInfo
            If Directory.Exists(Frm) Then
                For Each sFile In aFiles
                    ' Counts calendar days between the last write date and today. A file written
                    ' 16 days ago is deleted, while one written 15 days ago is kept.
                    If DateDiff(DateInterval.Day, sFile.LastWriteTime.Date, Date.Today) > 15 Then
                        ' Builds the path by appending the file name directly to BackDPPath, so
                        ' this relies on that path ending with a separator.
                        File.Delete(Frm & sFile.ToString)
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Software Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
