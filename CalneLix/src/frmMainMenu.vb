''' <summary>
''' Shows version details, displays and toggles the saved Offline setting, and launches maintenance
''' actions. Load and the mode button set the same three controls (colour, label, button text) from
''' that flag, so the display follows the stored value. Other buttons close the form, run a modal
''' offline import, initialise an I6550 device, or exit the application.
''' </summary>
Public Class frmMainMenu

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        Me.Close()
    End Sub

    Private Sub frmMainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses the assembly version attribute, while lblVersion shows the file version from
        ' Version(), so the two labels can differ.
        lblVersion2.Text = "Resource Version " + Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        lblVersion.Text = "File Version " & Version()
        If (My.Settings.Offline = False) Then 'Online
            Mode.BackColor = Color.Green
            ModeLabel.Text = "ONLINE MODE"
            cmdMode.Text = "Go Offline"

        Else
            Mode.BackColor = Color.Red
            ModeLabel.Text = "OFFLINE MODE"
            cmdMode.Text = "Go Online"
        End If
    End Sub
    Function Version() As String

        Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)

        Return myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileMinorPart & "." & myFileVersionInfo.FileBuildPart

    End Function

    Private Sub cmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInit.Click
        If My.Settings.MercurySetupUseI6550 Then
            Dim mpxmlTrans As New MPxmlTransaction
            mpxmlTrans.InitI6550Device()
        End If
    End Sub

    Private Sub cmdRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestart.Click
        ' The flag is saved before Application.Exit so it is stored when the application ends.
        My.Settings.ExitSoftware = True
        My.Settings.Save()
        Application.Exit()
    End Sub

    Private Sub cmdLoadOfflineData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadOfflineData.Click
        Dim offlineLoadForm As New frmOfflineImport
        offlineLoadForm.ShowDialog()
        ' ShowDialog does not dispose the form on close, so it is disposed here.
        offlineLoadForm.Dispose()
        offlineLoadForm = Nothing

    End Sub

    Private Sub cmdMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMode.Click
        If My.Settings.Offline = False Then 'Online
            ' Saving right away keeps the stored mode in step with the display.
            My.Settings.Offline = True
            My.Settings.Save()
            Mode.BackColor = Color.Red
            ModeLabel.Text = "OFFLINE MODE"
            cmdMode.Text = "Go Online"

        Else
            My.Settings.Offline = False 'Online
            My.Settings.Save()
            Mode.BackColor = Color.Green
            ModeLabel.Text = "ONLINE MODE"
            cmdMode.Text = "Go Offline"

        End If
    End Sub
End Class
