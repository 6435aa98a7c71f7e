' Lets the user leave offline mode: reconnecting drops the current SQL connection, probes the
' server, and on success clears the saved Offline flag and restarts through the updater.
' SaveConnection rewrites the named connection string in both the executable's config file and
' My.Settings.
Imports System.Configuration
Imports System.Data.SqlClient
Imports CalneLix.tallebex
Public Class frmOffline
    Public Shared SqlCEConnStr As String = "Data Source=|DataDirectory|\POS.sdf"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub cmdReconnect_Click(sender As Object, e As EventArgs) Handles cmdReconnect.Click
        Try
            dbConnection.SqlConnClose()
            ' The form closes before the probe, so it is gone whether or not the server answers.
            Me.Close()
            Dim dt As DataTable = dbConnection.CheckConnection()
            ' Zero rows leaves the Offline flag set and the program running.
            If dt.Rows.Count > 0 Then
                My.Settings.Offline = False
                My.Settings.Save()
                MessageBox.Show("Software must restart for these changes to take effect", "QualaTiaPOS SQL Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The updater starts as a separate process before End stops this one, which is how
                ' the restart happens.
                Shell(My.Application.Info.DirectoryPath & "\Updater\QualaTiaPOS-Client Updates.exe", vbNormalFocus)
                End
            End If
        Catch ex As System.Exception
            ' Server-unreachable errors pass silently, and only other failures are shown.
            If My.MyApplication.ServerUnreachable(ex) Then
            Else
                MessageBox.Show(ex.Message)
            End If
        End Try
    End Sub

#Region "this will Save the connection String"
    Public Shared Function SaveConnection(ByVal strConn As String) As Boolean
        Dim cfg As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Dim cfgs As ConnectionStringsSection = cfg.GetSection("connectionStrings")
        Dim setting As ConnectionStringSettings = cfgs.ConnectionStrings("CalneLix.My.MySettings.POSConnectionString")
        ' A missing entry throws instead of being added, so the config file must already contain
        ' it.
        If setting Is Nothing Then Throw New Exception("Invalid config file")
        setting.ConnectionString = strConn
        cfg.Save(ConfigurationSaveMode.Modified)
        ConfigurationManager.RefreshSection("connectionStrings")
        My.Settings.Default("POSConnectionString") = strConn
        My.Settings.Save()
        Return True
    End Function
#End Region
End Class
