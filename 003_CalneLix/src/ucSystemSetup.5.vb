Imports System.Configuration
Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first keeps the timer from ticking again, since RunWorkerAsync throws while the
        ' worker is still busy.
        Timer1.Stop()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub cmdToshibaSetup_Click(sender As System.Object, e As System.EventArgs) Handles cmdToshibaSetup.Click
        Dim zFrm As New frmToshibaKeys
        zFrm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        zFrm.Dispose()
        zFrm = Nothing
    End Sub

    Private Sub cmdCopytoServer_Click(sender As System.Object, e As System.EventArgs) Handles cmdCopytoServer.Click
        Try
            ' PerUserRoamingAndLocal points at the user.config file where My.Settings persists, so
            ' copying its full text moves every user setting at once.
            Dim xcommonconfig As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            Dim fs As IO.StreamReader
            Dim mypa As String = xcommonconfig.FilePath.ToString()
            fs = New IO.StreamReader(mypa)
            Dim copysettgins As String = ""
            copysettgins = fs.ReadToEnd
            ' The text is stored under this register's own terminal number, while the copy back
            ' reads whichever terminal is picked in cmboTermNumber.
            tallebex.dbConnection.InsertSettings(My.Settings.RegisterSetupTerminalNumber, copysettgins)
            fs.Close()
            xy.ShowToast("User settings saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)

        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdCopyfromServer_Click(sender As System.Object, e As System.EventArgs) Handles cmdCopyfromServer.Click
        Try
            If xy.f("Are you sure you want to copy over settings?", "Copy Settings") Then Exit Sub
            Dim xcommonconfig As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            Dim mypa As String = xcommonconfig.FilePath.ToString()

            Dim results, fileloc As String
            fileloc = mypa
            results = tallebex.dbConnection.getSettings(cmboTermNumber.Text)
            ' Only a non-null result replaces the whole user.config file.
            If Not IsDBNull(results) Then
                Dim fs As New System.IO.StreamWriter(fileloc)
                fs.Write(results)
                fs.Close()
            End If
            xy.ShowToast("User settings saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdKeyboardsetup_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdKeyboardsetup.Click
        Dim zFrm As New frmKeyboardSetup
        zFrm.ShowDialog()
        zFrm.Dispose()
        zFrm = Nothing
    End Sub


    Private Sub MetroTabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MetroTabControl1.SelectedIndexChanged
        ' Tabs 4 and 5 are closed to licence version 1. Resetting to tab 0 raises this event
        ' again, but index 0 passes straight through.
        If (MetroTabControl1.SelectedIndex = 4) Or (MetroTabControl1.SelectedIndex = 5) Then
            If My.Settings.LicensedVersion = 1 Then

                Dim zFrm As New frmVersionRestriction
                zFrm.V2 = True
                zFrm.V3 = True
                zFrm.ShowDialog()
                zFrm.Dispose()
                zFrm = Nothing
                MetroTabControl1.SelectedIndex = 0

            End If
        End If
    End Sub

    Private Sub cmdSaveOnlineOrder_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveOnlineOrder.Click
        My.Settings.OnlineOrderLoginId = txtLoginid.Text
        My.Settings.OnlineOrderTransacKey = txtTransactionKey.Text
        My.Settings.OnlineOrderCheckWeb = chkWeb2Min.Checked
        My.Settings.OnlineOrderShowOrderPOP = chkShowOrderPopup.Checked
        ' This writes to the same user.config file that the copy buttons transfer.
        My.Settings.Save()
        xy.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

End Class
