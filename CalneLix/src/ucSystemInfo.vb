''' <summary>
''' Shows this machine's details. MainScreen shows the wait form and does not call a loader, so
''' the panel fills itself and closes the wait form when it loads.
''' </summary>
Public Class ucSystemInfo
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ucSystemInfo_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim threads As Integer = 0
            Dim processes() As Process = Process.GetProcesses()
            For Each p As Process In processes
                threads += p.Threads.Count
            Next
            Dim os As New PerfomanceInfo_OS(Environment.OSVersion.VersionString, processes.Length, threads)
            lblDetails.Text = DataHelper.GetFeaturesFormat("Machine: " & Environment.MachineName & ", User: " & Environment.UserName & _
                ", Operating system: " & os.Name & ", 64-bit: " & Environment.Is64BitOperatingSystem & _
                ", Processors: " & Environment.ProcessorCount & ", Processes: " & os.Processes & ", Threads: " & os.Threads & _
                ", Program memory (MB): " & (Process.GetCurrentProcess().WorkingSet64 \ 1048576) & ", Program version: " & Application.ProductVersion & _
                ", Runtime: " & Environment.Version.ToString)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        If Not mainform Is Nothing Then mainform.closeWaitingForm()
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
