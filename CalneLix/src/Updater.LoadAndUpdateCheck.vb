' Checks whether this machine may receive updates and downloads the flagged components with
' visible progress. On load, the form shows a dashed machine code and the version labels, then
' closes if update checks are off or starts Timer_StartChecks. Timer6_Tick tests connectivity and
' looks up the terminal by that code through the web service. It sets AllowUpgades, then restarts
' Timer_StartChecks or starts Timer_FirstTime. DownloadUpdates and the three BytesTransferred
' handlers drive the per-component progress bars during transfers.
Imports System.IO
Imports System.Net.Sockets
Imports EnterpriseDT.Net.Ftp
Imports System.Data.SqlClient
Partial Public Class Updater
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkQualaTiaPOS As System.Windows.Forms.CheckBox

    Function Version() As String
        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Build is appended straight after minor with no separator, so major 2, minor 3, build 5
        ' yields "2.35".
        Return myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileMinorPart & myFileVersionInfo.FileBuildPart
    End Function

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim l As New LogicNP.CryptoLicensing.CryptoLicense
            Dim i As Integer
            Dim sCode As String


            sCode = l.Base64StringToBase32String(l.GetLocalMachineCodeAsString)
            ' Dashes split the code into groups of four. The step of 5 skips the dash just
            ' inserted, so "ABCDEFGHIJKL" becomes "ABCD-EFGH-IJKL" and the loop stops at length
            ' 14.
            i = 4
            Do While i < sCode.Length
                sCode = sCode.Insert(i, "-")
                i = i + 5
            Loop
            txtMachineCode.Text = sCode

            ' lblMAC carries the dashed code, and RetreiveTerminalInfo strips the dashes again
            ' before querying.
            lblMAC.Text = txtMachineCode.Text
            l.Dispose()

            UcLogoTop.Hide()

            ' Turns off the check on controls being accessed from threads other than the one that
            ' created them.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            lblReference.Text = Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
            lblVersion.Text = Version()
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False
            TabFirst.Show()
            ' When update checks are disabled, the form closes before any timer starts.
            If My.Settings.CheckUpdates = False Then
                Me.Close()
                Exit Sub
            End If

            lblStatus.Text = "Task Started"

            lblStatus.Refresh()

            Timer_StartChecks.Start()

        Catch ex As Exception
            ErrorMessage(ex.Message & "- " & "Error source  Load 339")
            Close()
        End Try
    End Sub
    Public Function InternetConnectionAlive() As Boolean
        Dim wreq As System.Net.WebRequest
        ' Create the request and verify we can connect to the update server.
        wreq = Net.WebRequest.Create("http://www.updateserver.example")
        Try
            ' The response is closed right away because only reachability matters. Any exception,
            ' not just network ones, counts as offline.
            wreq.GetResponse().Close()
            Return True
        Catch 'No internet connection! 
            Return False
        End Try
    End Function

  
    Public Sub DownloadUpdates()
        ' Components are processed in a fixed order. Only a label reading exactly "Yes" triggers a
        ' download, and each such hit also sets UpdatesAvailable.
        If lblTALLEBEX.Text = "Yes" Then
            UpdatesAvailable = True
            ProgTALLEBEX.Visible = True
            Application.DoEvents()
            TALLEBEXNetDownload()
        End If

        If lblDevexpress.Text = "Yes" Then
            UpdatesAvailable = True
            ProgDevexpress.Visible = True
            DevExpressDownload()
        End If

        If lblC1.Text = "Yes" Then
            UpdatesAvailable = True
            ProgC1.Visible = True
            C1Download()
        End If

        If lblReports.Text = "Yes" Then
            UpdatesAvailable = True
            ProgReports.Visible = True
            ReportsDownload()
        End If

        If lblReferences.Text = "Yes" Then
            UpdatesAvailable = True
            ProgressReferences.Visible = True
            ReferencesDownload()
        End If


        If lblSQL.Text = "Yes" Then
            UpdatesAvailable = True
            ProgSQL.Visible = True
            SQLQueryDownload()
        End If

    End Sub
    Private Function RetreiveTerminalInfo() As Boolean
        Try
            Me.Refresh()

            Dim oWS As New tallebex.melvono.www.QualaTiaServices
            Dim oDoc As Xml.Linq.XDocument
            ' The service result is passed through XDocument and a string into an XmlDocument,
            ' using the machine code without dashes as the key.
            oDoc = System.Xml.Linq.XDocument.Load(New System.Xml.XmlNodeReader(oWS.GetUpdates(lblMAC.Text.Replace("-", ""))))
            Dim s As String = oDoc.ToString()

            Dim xml As New Xml.XmlDocument()
            xml.LoadXml(s)


            Dim rootNode As Xml.XmlNode = xml.SelectSingleNode("/returnquery")
            If Not rootNode Is Nothing Then

                ' The children are read by position: machine name, customer name, then the allow
                ' flag. That flag's text is converted to the Boolean AllowUpgades.
                If rootNode.ChildNodes(0).InnerText = "No Records" Then
                    AllowUpgades = False
                Else
                    lblMachineName.Text = rootNode.ChildNodes(0).InnerText
                    lblCustomername.Text = rootNode.ChildNodes(1).InnerText
                    lblAllowUpgrades.Text = rootNode.ChildNodes(2).InnerText
                    AllowUpgades = rootNode.ChildNodes(2).InnerText
                End If

            End If
            If AllowUpgades = False Then
                Return True
            End If

            Return True

        Catch exSQL As SqlException
            Return False
        End Try


    End Function

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Without connectivity, the tick exits silently and no timer is restarted.
            If Not InternetConnectionAlive() Then
                Exit Sub
            End If

            If RetreiveTerminalInfo() = False Then
            Else
                TabTerminal.Show()
            End If

            ' A machine not allowed to upgrade goes back to Timer_StartChecks. Otherwise
            ' Timer_FirstTime continues the sequence.
            If AllowUpgades = False Then
                Timer_StartChecks.Start()
                Exit Sub
            End If


            Timer_FirstTime.Start()


        Catch ex As Exception
            ErrorMessage(ex.Message & " - " & "Error source Tick InternetConnection 791")
            Me.Close()
        End Try
    End Sub
    Public Sub UpdateProgressSSPOSNET(ByVal o As Object, ByVal e As BytesTransferredEventArgs)
        Dim intBytesCalculated As Integer
        ' The byte count is round-tripped through a trimmed string into Integer, so a count
        ' outside Integer range fails the conversion.
        intBytesCalculated = e.ByteCount.ToString.Trim
        ProgTALLEBEX.EditValue = intBytesCalculated
        ProgTALLEBEX.Refresh()
        ' DoEvents lets the form repaint while the transfer runs on the UI thread.
        Application.DoEvents()
    End Sub

    Public Sub UpdateProgressDevExpress(ByVal o As Object, ByVal e As BytesTransferredEventArgs)
        Dim intBytesCalculated As Integer
        intBytesCalculated = e.ByteCount.ToString.Trim
        ProgDevexpress.EditValue = intBytesCalculated
        ProgDevexpress.Refresh()
        Application.DoEvents()
    End Sub
    Public Sub UpdateProgressC1(ByVal o As Object, ByVal e As BytesTransferredEventArgs)
        Dim intBytesCalculated As Integer
        intBytesCalculated = e.ByteCount.ToString.Trim
        ProgC1.EditValue = intBytesCalculated
        ProgC1.Refresh()
        Application.DoEvents()
    End Sub

End Class
