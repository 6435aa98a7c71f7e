''' <summary>
''' An about dialog: loading it fills two labels with the assembly version and the file version, and
''' the first link label opens a web address.
''' </summary>
Public NotInheritable Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' This is the assembly version, which can differ from the file version shown on the line
        ' below.
        lblVersion2.Text = "Resource Version " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        lblVersion.Text = "File Version " & Version()
    End Sub

    Public Function Version() As String
        Dim info As FileVersionInfo
        info = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Return info.FileMajorPart & "." & info.FileMinorPart & "." & info.FileBuildPart
    End Function

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the address to the shell to open.
        System.Diagnostics.Process.Start("www.shopvendor.example")
    End Sub
End Class
