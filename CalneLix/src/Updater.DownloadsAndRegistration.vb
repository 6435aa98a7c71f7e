Imports System.IO
Imports LogicNP.CryptoLicensing 'Cryptolicensing library
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Management
Imports System.Xml
Imports Microsoft.ApplicationBlocks.Data
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports CalneLix.Commons
Imports System.Configuration.ConfigurationManager
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Collections.Specialized
Imports FtpClient

Partial Public Class Updater
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles BytesTransferred for the Reports.zip download. The byte count passes through its
    ''' string form to Integer, so a count above Int32.MaxValue would throw. DoEvents lets the form
    ''' repaint, because the download blocks the UI thread.
    ''' </summary>
    Public Sub UpdateProgressReports(ByVal o As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        Dim intTransferred As Integer = CInt(e.ByteCount.ToString().Trim())
        ProgReports.EditValue = intTransferred
        ProgReports.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Works like UpdateProgressReports, but for the References.zip bar.
    ''' </summary>
    Public Sub UpdateProgressResources(ByVal o As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        Dim intTransferred As Integer = CInt(e.ByteCount.ToString().Trim())
        Me.ProgressReferences.EditValue = intTransferred
        Me.ProgressReferences.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Despite its name, this drives ProgSQL. SQLQueryDownload attaches it for SQL.zip.
    ''' </summary>
    Public Sub UpdateProgressferences(ByVal o As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        Dim intTransferred As Integer = CInt(e.ByteCount.ToString().Trim())
        Me.ProgSQL.EditValue = intTransferred
        Me.ProgSQL.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Drives the standard WinForms ProgressBar for POS-DATABASE.zip. Setting Value above Maximum
    ''' throws, so Maximum is set to the file size before the transfer starts.
    ''' </summary>
    Public Sub UpdateProgressDATABASE(ByVal o As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        Dim intTransferred As Integer = CInt(e.ByteCount.ToString().Trim())
        Me.ProgressBarDatabase.Value = intTransferred
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Works like UpdateProgressDATABASE, but for Updater.zip and ProgUpdater.
    ''' </summary>
    Public Sub UpdateProgressUpdater(ByVal o As Object, ByVal e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs)
        Dim intTransferred As Integer = CInt(e.ByteCount.ToString().Trim())

        Me.ProgUpdater.Value = intTransferred
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Reads the published version list from xmlUrl and the installed one from FilePathSettings,
    ''' and keeps the raw downloaded XML. For each part whose published version is higher, it shows
    ''' a tab and sets that part's label to Yes.
    ''' </summary>
    Sub isUpdateAvailable()
        Try

            Dim request As System.Net.HttpWebRequest
            request = CType(System.Net.HttpWebRequest.Create(xmlUrl), System.Net.HttpWebRequest)
            Dim response As System.Net.HttpWebResponse
            response = CType(request.GetResponse, System.Net.HttpWebResponse)
            Dim sr As StreamReader = New StreamReader(response.GetResponseStream)
            Dim xmlText As String
            Try
                xmlText = sr.ReadToEnd
            Finally
                sr.Close()
                response.Close()
            End Try


            Dim nodeXML As XmlDocument = New XmlDocument()
            ' With no resolver, external DTDs or entities referenced by the downloaded XML are not
            ' fetched.
            nodeXML.XmlResolver = Nothing
            nodeXML.LoadXml(xmlText)
            ' This text is later passed on the command line to the external updater, so it is kept
            ' exactly as downloaded.
            XML_UpdatesXML = xmlText
            response.Close()
            'get new version
            Dim elemList As XmlNode = nodeXML.SelectSingleNode("/updates/update")
            If Not (elemList Is Nothing) Then
                ' Versions are read by child position, not by element name. Positions 0 to 6 map
                ' to SSPOS, Devexpress, C1, Reports, References, SQL and Updater. The local file
                ' is read only for positions 0 to 5.
                SSPOSupdateVerion = elemList.ChildNodes(0).InnerText
                DevexpressupdateVerion = elemList.ChildNodes(1).InnerText
                C1updateVerion = elemList.ChildNodes(2).InnerText
                ReportsupdateVerion = elemList.ChildNodes(3).InnerText
                RefrencesupdateVerion = elemList.ChildNodes(4).InnerText
                SQLupdateVerion = elemList.ChildNodes(5).InnerText
                UpdaterVersion = elemList.ChildNodes(6).InnerText
            End If

            'get current version
            Dim xmlDocCurrent As New XmlDocument
            xmlDocCurrent.XmlResolver = Nothing
            xmlDocCurrent.Load(FilePathSettings)
            Dim elemListCurrent As XmlNode = xmlDocCurrent.SelectSingleNode("/updates/update")
            If Not (elemListCurrent Is Nothing) Then
                SSPOScurrentVersion = elemListCurrent.ChildNodes(0).InnerText
                DevexpresscurrentVersion = elemListCurrent.ChildNodes(1).InnerText
                C1currentVersion = elemListCurrent.ChildNodes(2).InnerText
                ReportscurrentVersion = elemListCurrent.ChildNodes(3).InnerText
                RefrencescurrentVersion = elemListCurrent.ChildNodes(4).InnerText
                SQLcurrentVersion = elemListCurrent.ChildNodes(5).InnerText
            End If

            'check if new version is greater that old version
            If Convert.ToDouble(UpdaterVersion) > Convert.ToDouble(lblVersion.Text) Then
                ' A newer updater is handled first: UpdateUpdater is set and the method returns
                ' before any other part is checked. For example, a published 1.2 against a shown
                ' 1.1 stops here.
                TabUpdater.Show()
                UpdateUpdater = True
                Exit Sub
            End If

            If Convert.ToDouble(SSPOSupdateVerion) > Convert.ToDouble(SSPOScurrentVersion) Then
                TabUpdates.Show()
                lblTALLEBEX.Text = "Yes"
            End If

            lblStatus.Text = "Checking SSPOSNET.zip"

            If Convert.ToDouble(DevexpressupdateVerion) > Convert.ToDouble(DevexpresscurrentVersion) Then
                TabUpdates.Show()
                lblDevexpress.Text = "Yes"
            End If

            lblStatus.Text = "Checking Devexpress.zip "
            If Convert.ToDouble(C1updateVerion) > Convert.ToDouble(C1currentVersion) Then
                TabUpdates.Show()
                lblC1.Text = "Yes"
            End If
            lblStatus.Text = "Checking C1.zip"
            If Convert.ToDouble(ReportsupdateVerion) > Convert.ToDouble(ReportscurrentVersion) Then
                TabUpdates.Show()
                lblReports.Text = "Yes"
            End If
            lblStatus.Text = "Checking Reports.zip"
            If Convert.ToDouble(SQLupdateVerion) > Convert.ToDouble(SQLcurrentVersion) Then 'Show SQL UpdateBe sure to reset boolean inside Tick after updating SQL
                TabUpdates.Show()
                lblSQL.Text = "Yes"
                My.Settings.DownloadSQLFirstTime = False
                My.Settings.Save()

            End If
            lblStatus.Text = "SQL Updates.zip"
            If Convert.ToDouble(RefrencesupdateVerion) > Convert.ToDouble(RefrencescurrentVersion) Then
                TabUpdates.Show()
                lblReferences.Text = "Yes"
            End If
            lblStatus.Text = "Checking References.zip"

        Catch ex As Exception
            ' Any failure here is logged and the form closes. This includes a network error, a
            ' missing settings file, or version text that does not parse.
            ErrorMessage(ex.Message & "- Error source isUpdateAvailable 990")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Downloads Updater.zip into the parent of the startup folder, using the file size as the
    ''' bar's maximum. Each call creates a fresh FTPConnection, so only one progress handler is
    ''' attached to it.
    ''' </summary>
    Sub UpdaterDownload()
        Try
            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("Updater.zip")
                Dim CurrentPath As String = Directory.GetParent(Application.StartupPath).ToString

                ProgUpdater.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressUpdater
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\Updater.zip", "Updater.zip")
            Finally
                ' The Finally closes the connection even when GetSize or the transfer throws; the
                ' error then reaches the outer Catch.
                Ftp1.Close()
            End Try

            Application.DoEvents()

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source UpdaterDownload  1023")
            ' Unlike the package downloads below, a failure here closes the form.
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Downloads TALLEBEXNet.zip into the application's folder under the user's Documents. Errors
    ''' are logged and the form stays open.
    ''' </summary>
    Sub TALLEBEXNetDownload()
        Try
            lblStatus.Text = "Downloading TALLEBEX.zip"
            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("TALLEBEXNet.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgTALLEBEX.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressSSPOSNET
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\TALLEBEXNet.zip", "TALLEBEXNet.zip")
            Finally
                Ftp1.Close()
            End Try

            Application.DoEvents()

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source TALLEBEXNetDownload 1103")

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same pattern for DevExpress.zip, with UpdateProgressDevExpress driving
    ''' ProgDevexpress.
    ''' </summary>
    Sub DevExpressDownload()
        Try
            lblStatus.Text = "Downloading Devexpress.zip"
            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("DevExpress.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgDevexpress.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressDevExpress
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\DevExpress.zip", "DevExpress.zip")
            Finally
                Ftp1.Close()
            End Try

            Application.DoEvents()
            lblStatus.Text = "Downloading Devexpress.zip"

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source DevExpressDownload 1175")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for C1.zip, with progress shown on ProgC1.
    ''' </summary>
    Sub C1Download()
        Try
            lblStatus.Text = "Downloading C1.zip"
            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")

                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("C1.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgC1.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressC1
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\C1.zip", "C1.zip")
            Finally
                Ftp1.Close()
            End Try


            Application.DoEvents()


        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source C1Download 1243")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for Reports.zip, with progress reported through
    ''' UpdateProgressReports.
    ''' </summary>
    Sub ReportsDownload()
        Try

            lblStatus.Text = "Downloading Reports.zip"

            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("Reports.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgReports.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressReports
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\Reports.zip", "Reports.zip")
            Finally
                Ftp1.Close()
            End Try

            Application.DoEvents()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source ReportsDownload 1285")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for References.zip, with progress reported through
    ''' UpdateProgressResources.
    ''' </summary>
    Sub ReferencesDownload()
        Try
            lblStatus.Text = "Downloading References.zip"
            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")

                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("References.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgressReferences.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressResources
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\References.zip", "References.zip")
            Finally
                Ftp1.Close()
            End Try
            Application.DoEvents()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source ResourcesDownload 1351")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for SQL.zip, with progress on ProgSQL through
    ''' UpdateProgressferences.
    ''' </summary>
    Sub SQLQueryDownload()
        Try
            lblStatus.Text = "Downloading Resources.zip"

            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("SQL.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgSQL.Properties.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressferences
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\SQL.zip", "SQL.zip")
            Finally
                Ftp1.Close()
            End Try
            Application.DoEvents()

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source ReferencesDownload  1394")
        End Try

    End Sub

    ''' <summary>
    ''' Brings the attach tab forward, then downloads POS-DATABASE.zip into the same Documents
    ''' folder as the other packages.
    ''' </summary>
    Sub SQLSERVERDownload()
        Try
            TabAttach.Focus()
            TabAttach.Show()
            lblStatus.Text = "Downloading Database.zip"

            Dim Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
            Ftp1.ServerAddress = "ftp.pos-updates.example"
            Ftp1.ServerPort = 21
            Ftp1.UserName = "<FTP_USERNAME>"
            Ftp1.Password = "<FTP_PASSWORD>"
            Ftp1.Connect()
            Try
                Ftp1.ChangeWorkingDirectory("TALLEBEX_PUBLISH/8/")
                'Get current size of file
                Dim FileSize As Integer
                FileSize = Ftp1.GetSize("POS-DATABASE.zip")
                Dim CurrentPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                ProgressBarDatabase.Maximum = FileSize
                AddHandler Ftp1.BytesTransferred, AddressOf UpdateProgressDATABASE
                Application.DoEvents()
                Ftp1.DownloadFile(CurrentPath & "\POS-DATABASE.zip", "POS-DATABASE.zip")
            Finally
                Ftp1.Close()
            End Try
            Application.DoEvents()

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source SQLSERVERDownload 1460")
        End Try
    End Sub
    ''' <summary>
    ''' Only stops the timer, so each Start yields a single tick that does nothing else.
    ''' </summary>
    Private Sub TimerAttachDBandSQL_Tick(sender As Object, e As EventArgs) Handles TimerAttachDBandSQL.Tick

        TimerAttachDBandSQL.Stop()
    End Sub

    ''' <summary>
    ''' Downloads the database package, then connects to master with the server and login from the
    ''' saved POS connection string. Master can be queried whether or not POS is attached yet.
    ''' </summary>
    Private Sub ManualDBAttch()
        SQLSERVERDownload()

        Dim strError As String
        Dim ConStr As String = String.Empty
        strError = String.Empty

        Try
            Dim b As New SqlConnectionStringBuilder(My.Settings.POSConnectionString)
            b.InitialCatalog = "master"
            ConStr = b.ConnectionString
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source ManualDBAttach 1515")
        End Try

        Try

            Dim oDataAdapter As New SqlDataAdapter("select * from sys.databases where name = 'POS'", ConStr)
            Dim myTableTrip As New DataTable
            oDataAdapter.Fill(myTableTrip)
            ' No row in sys.databases means POS is not attached, so the .mdf and .ldf are attached
            ' from a TALLEBEX folder at the drive root. For example, with the application in
            ' C:\Apps\Pos\bin, the parent is C:\Apps\Pos, the root is C:\, and the files are
            ' C:\TALLEBEX\POS.mdf and POS.LDF.
            If (myTableTrip.Rows.Count <= 0) Then

                Dim sDrive As String = System.IO.Path.GetPathRoot(Directory.GetParent(My.Application.Info.DirectoryPath).FullName)
                Dim sPath2 As String = sDrive & "TALLEBEX\"
                Dim srv As New Server(New ServerConnection(New SqlClient.SqlConnection(ConStr)))
                Dim files As StringCollection = New StringCollection()
                files.Add(sPath2 + "POS.mdf")
                files.Add(sPath2 + "POS.LDF")
                srv.AttachDatabase("POS", files)
            End If
            ' This runs both after a successful attach and when POS was already attached. Any
            ' failure above sets the flag back to False.
            My.Settings.DownloadDB = True 'Database attched for the first time
            My.Settings.Save()

        Catch ex As Exception
            ErrorMessage(ex.Message & ConStr & "- Error source ManualDBAttach  1543")
            My.Settings.DownloadDB = False
            My.Settings.Save()
        End Try

    End Sub

    ''' <summary>
    ''' Puts the message in txtError and shows an error dialog. It then appends a five-line entry to
    ''' Errors\errlog.txt under the startup folder, creating the folder when it is missing.
    ''' </summary>
    Sub ErrorMessage(ByVal message)
        Me.Height = 569

        txtError.Text = message

        ShowError(message, "Software Error")

        If Not Directory.Exists(Application.StartupPath & "\Errors\") Then
            Directory.CreateDirectory(Application.StartupPath & "\Errors\")
        End If

        'create file
        Dim fs As FileStream = New FileStream(Application.StartupPath & "\Errors\errlog.txt", _
        IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)
        ' This first stream only makes sure errlog.txt exists; it writes nothing before closing.
        Dim m_streamWriter As StreamWriter = New StreamWriter(fs)
        m_streamWriter.Close()
        fs.Close()


        'write to the file
        Dim f As FileStream = New FileStream(Application.StartupPath & "\Errors\errlog.txt", IO.FileMode.Append, IO.FileAccess.Write)
        ' Append mode starts writing at the end, so entries accumulate across runs.
        Dim s As StreamWriter = New StreamWriter(f)
        s.Write("Title: SqlScript" & vbCrLf)
        s.Write("Message: " & message & vbCrLf)
        s.Write("StackTrace: " & 1 & vbCrLf)
        s.Write("Date/Time: " & DateTime.Now.ToString() & vbCrLf)
        s.Write("===========================================================================================" & vbCrLf)
        s.Close()
        f.Close()
    End Sub

    ''' <summary>
    ''' Stops itself first so that the tick runs once, then checks for and downloads updates. It
    ''' then launches CalneLix.exe from the parent of the application folder and ends the process.
    ''' If the launch throws, the error is logged and the form stays open.
    ''' </summary>
    Private Sub Timer_FirstTime_Tick(sender As Object, e As EventArgs) Handles Timer_FirstTime.Tick
        Timer_FirstTime.Stop()
        isUpdateAvailable()
        DownloadUpdates()
        Try
            Shell(Path.Combine(Directory.GetParent(My.Application.Info.DirectoryPath).FullName, "CalneLix.exe"), AppWinStyle.NormalFocus)
            Me.Close()
            End

        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source Tick Timer1 546")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the license from the current user's registry and records the edition. A trial license
    ''' is handled and the method stops there. Otherwise, with CheckUpdates on, it checks the
    ''' connection, terminal, command line and updates, in that order.
    ''' </summary>
    Private Sub Timer_StartChecks_Tick(sender As Object, e As EventArgs) Handles Timer_StartChecks.Tick

        Try
            TabFirst.Show()
            UcLogoCenter.Visible = False
            UcLogoTop.Visible = True
            Timer_StartChecks.Stop()

            Dim lic As CryptoLicense = CreateLicense()

            lic.StorageMode = LicenseStorageMode.CurrentUserRegistry
            ' cmdStartTrial and cmdRegister use the same EvalLicense suffix, so all three read and
            ' write one stored license.
            lic.RegistryStoragePath &= "EvalLicense"

            ' With no stored license, the trial and edition tabs are shown and the tick's work
            ' ends.
            If Not lic.Load() Then
                tabMainTrial.Show()
                tabEdition.Show()
                lic.Dispose()
                Exit Sub
            End If

            ' The first feature found wins. Serverless closes the form at once, Server records 2,
            ' and MaxCustomerNumber records 3. A license with none of these leaves LicensedVersion
            ' unchanged.
            If lic.IsFeaturePresent(LicenseFeatures.Serverless, False) Then 'If Basic
                lblEdition.Text = "Basic Edition"
                lblEdition.Refresh()
                My.Settings.LicensedVersion = 1 'Basic version license
                Me.Close()
                Exit Sub
            ElseIf lic.IsFeaturePresent(LicenseFeatures.Server, False) Then 'User did pay Create Directory on HDD
                lblEdition.Text = "Professional Edition"
                lblEdition.Refresh()
                My.Settings.LicensedVersion = 2 '2 means version 2
            ElseIf lic.IsFeaturePresent(LicenseFeatures.MaxCustomerNumber, False) Then
                lblEdition.Text = "Enterprise Edition"
                lblEdition.Refresh()
                My.Settings.LicensedVersion = 3 '3 means version 3

            End If
            My.Settings.Save()


            If lic.IsFeaturePresent(LicenseFeatures.Serverless, False) Then 'If Basic
                lic.Dispose()
                Me.Close()
                Exit Sub
            End If

            'if time was 30 Display Days
            If lic.HasMaxUsageDays Then

                ' A license with a usage-day limit is treated as a trial. Continuing is disabled
                ' once the used days exceed the limit, and the method returns without checking for
                ' updates.
                tabMainTrial.Show()

                'Change Tabs
                C1DockingTab2.Select()
                tabTrial.Show()


                tabTrial.Show()
                Dim intMaxUsageDays As Integer = lic.MaxUsageDays
                Dim intCurrentUsageDays As Integer = lic.CurrentUsageDays
                If intCurrentUsageDays > intMaxUsageDays Then
                    cmdContinueTrial.Enabled = False
                    PanelContinue.Enabled = False
                    ShowError("Maxed out days", "License Server")
                End If
                'Show the trial countdown
                ProgTrial.Properties.Maximum = 30
                ' The first loop takes 31 steps to fill the bar to its maximum of 30. The second
                ' loop steps back once per used day plus one, so 5 used days lower the bar by 6.
                ProgTrial.Properties.Step = 1
                Dim intmDay As Integer
                For intmDay = 0 To 30
                    ProgTrial.PerformStep()
                Next
                ProgTrial.Properties.Step = -1
                Dim i As Integer
                For i = 0 To intCurrentUsageDays
                    ProgTrial.PerformStep()
                Next
                lic.Dispose()
                Exit Sub

            End If
            ' When CheckUpdates is off, the form simply closes.
            If My.Settings.CheckUpdates Then
                lblStatus.Text = "Checking Internet Connection"
                lblStatus.Refresh()
                If InternetConnectionAlive() = False Then
                    lblStatus.Text = "No Internet Connection"
                    lblStatus.Refresh()
                    Me.Close()
                    Exit Sub
                Else
                    lblStatus.Text = "Getting Terminal Information"
                    lblStatus.Refresh()
                    If RetreiveTerminalInfo() = False Then
                        Me.Close()
                        Exit Sub
                    End If
                    lblStatus.Text = "Terminal Found"
                    lblStatus.Refresh()

                End If

                TabTerminal.Show()
                Application.DoEvents()
                C1DockingTab1.Refresh()
                ' DoEvents paints the terminal tab first; the sleep then keeps it on screen for
                ' three seconds while the UI thread is blocked.
                Threading.Thread.Sleep(3000)
                Dim arguments As String = Nothing

                ' Arguments are joined with no separator. The check below therefore matches a
                ' single argument Error1, or any split that joins to it.
                For Each s As String In My.Application.CommandLineArgs
                    arguments += s
                Next
                If arguments = "Error1" Then
                    Me.Close()
                    Exit Sub
                End If

                If AllowUpgades = False Then 'noUpdates in the system
                    Me.Close()
                    Exit Sub
                End If
                'Get the new Files

                lblStatus.Text = "Checking Updates"
                lblStatus.Refresh()
                isUpdateAvailable()
                lblStatus.Text = "Downloading Updates"
                lblStatus.Refresh()
                DownloadUpdates()


                lblStatus.Text = "Updating SQL Server"
                lblStatus.Refresh()
                'Update SQL Later between subs
                If UpdatesAvailable Then
                    ' The external updater receives the connection string and the downloaded XML
                    ' joined by a plus sign, and this application then exits.
                    Dim p As New ProcessStartInfo
                    p.FileName = "updater"
                    p.Arguments = getConstr() & "+" & XML_UpdatesXML
                    p.UseShellExecute = True
                    p.WindowStyle = ProcessWindowStyle.Normal
                    Dim x As Process = Process.Start(p)
                    Application.Exit()
                Else
                    Me.Close()
                End If
            Else ' No Updates To Check.  Terminate Program
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message & " - Error source Tick InternetConnection 791")
        End Try

    End Sub



    ''' <summary>
    ''' One handler serves several buttons and the panel. It stops both timers so that neither tick
    ''' runs after the form starts closing.
    ''' </summary>
    Private Sub Panel5_Click(sender As Object, e As EventArgs) Handles PanelContinue.Click, Label16.Click, cmdContinueTrial.Click, cmdCancelRegistration.Click, cmdCancelDownloads.Click
        Timer_FirstTime.Stop()
        TimerAttachDBandSQL.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the hover color for PanelContinue; MouseLeave sets it back.
    ''' </summary>
    Private Sub Panel5_MouseEnter(sender As Object, e As EventArgs) Handles PanelContinue.MouseEnter
        PanelContinue.BackColor = Color.FromArgb(247, 138, 9)
    End Sub

    Private Sub Panel5_MouseLeave(sender As Object, e As EventArgs) Handles PanelContinue.MouseLeave
        PanelContinue.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(252, Byte), Integer))
    End Sub
    ''' <summary>
    ''' Each caller sets the storage mode and registry path itself after this.
    ''' </summary>
    Private Function CreateLicense() As LogicNP.CryptoLicensing.CryptoLicense
        Dim lic As New LogicNP.CryptoLicensing.CryptoLicense
        lic.ValidationKey = "<LICENSE_VALIDATION_KEY>"
        lic.LicenseServiceURL = "http://ftp.pos-updates.example/LicenseService/service.asmx"
        Return lic
    End Function

    ''' <summary>
    ''' Stores the built-in evaluation code only when no license loads from the registry, so an
    ''' existing stored license is kept. It then checks whichever license it now holds.
    ''' </summary>
    Private Sub cmdStartTrial_Click(sender As Object, e As EventArgs) Handles cmdStartTrial.Click
        Try
            Dim licCode As String = "<EVAL_LICENSE_CODE>"

            Dim lic As CryptoLicense = CreateLicense()
            lic.StorageMode = LicenseStorageMode.CurrentUserRegistry
            lic.RegistryStoragePath &= "EvalLicense"

            If Not lic.Load() Then

                lic.LicenseCode = licCode
                lic.Save()
            End If
            If lic.Status <> LicenseStatus.Valid Then
                ShowError("License Validation Failed", "License Server")
                Exit Sub
            End If

            lic.Dispose()
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' ErrorMessage and the license and download handlers all show their errors through this
    ''' wrapper around dialogs.ShowError.
    ''' </summary>
    Private Sub ShowError(ByVal message As String, ByVal header As String)
        dialogs.ShowError(message, header)
    End Sub

    ''' <summary>
    ''' The updater joins its arguments again without the spaces between them, so these keywords
    ''' have none.
    ''' </summary>
    Private Function getConstr() As String
        Dim b As New SqlConnectionStringBuilder(My.Settings.POSConnectionString)
        Return "Server=" & b.DataSource & ";Database=" & b.InitialCatalog & ";UID=" & b.UserID & ";PWD=" & b.Password
    End Function

    ''' <summary>
    ''' Records the Basic edition without any license check, then closes.
    ''' </summary>
    Private Sub cmdStandard_Click(sender As Object, e As EventArgs) Handles cmdStandard.Click, SimpleButton1.Click
        My.Settings.LicensedVersion = 1
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub cmdProfessional_Click(sender As Object, e As EventArgs) Handles cmdProfessional.Click, cmdEnterprise.Click
        tabRegisterSettings.Show()
    End Sub

    Private Sub cmdEnterSerial_Click(sender As Object, e As EventArgs) Handles cmdEnterSerial.Click, cmdRegisterSoftware.Click, cmdCanceWeb.Click
        TabRegisterSoftware.Show()
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        tabEdition.Show()
    End Sub

    Private Sub cmdWebService_Click(sender As Object, e As EventArgs) Handles cmdWebService.Click
        tabWebService.Show()
    End Sub

    Private Sub cmdPhoneActivation_Click(sender As Object, e As EventArgs) Handles cmdPhoneActivation.Click
        lblPhone.Visible = True
    End Sub

    ''' <summary>
    ''' The entered serial is validated before it is saved, so an invalid code does not overwrite
    ''' the stored license. Restarting Timer_StartChecks reruns the whole license flow with the new
    ''' license.
    ''' </summary>
    Private Sub cmdRegister_Click(sender As Object, e As EventArgs) Handles cmdRegister.Click
        Try
            Dim lic As CryptoLicense = CreateLicense()
            lic.StorageMode = LicenseStorageMode.CurrentUserRegistry
            lic.RegistryStoragePath &= "EvalLicense"
            lic.LicenseCode = txtSerial.Text.Trim
            If lic.Status <> LicenseStatus.Valid Then
                ShowError("License Validation Failed", "License Server")
                Exit Sub
            End If
            lic.Save()
            lic.Dispose()
            Timer_StartChecks.Start()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source Register")
        End Try
    End Sub

    ''' <summary>
    ''' Asks the web service for a registration code for the given password and edition. It puts the
    ''' code text in txtSerial and shows the tab where Register uses it.
    ''' </summary>
    Private Sub cmdGetSerial_Click(sender As Object, e As EventArgs) Handles cmdGetSerial.Click
        Try
            Dim oWS As New tallebex.melvono.www.QualaTiaServices
            txtSerial.Text = oWS.GetRegistraionCode(txtUserPassword3.Text, cmboEdition.Text).InnerText
            TabRegisterSoftware.Show()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source GetSerial")
        End Try
    End Sub

    Private Sub cmdRegisterUpdates_Click(sender As Object, e As EventArgs) Handles cmdRegisterUpdates.Click
        Try
            Dim oWS As New tallebex.melvono.www.QualaTiaServices
            ' The MAC text is sent without dashes, so 00-1A-2B-3C-4D-5E becomes 001A2B3C4D5E. The
            ' updates checkbox is sent as 1 or 0.
            oWS.RegisterSoftware(txtCompanyName.Text, lblMAC.Text.Replace("-", ""), txtComputerDescription.Text, String.Empty, If(checkUpdates.Checked, 1, 0), txtAddress.Text, txtCity.Text, txtState.Text, txtZip.Text, txtPhone.Text, txtUserPassword.Text)
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source RegisterSoftware")
        End Try
    End Sub

    Private Sub cmdDownloads_Click(sender As Object, e As EventArgs) Handles cmdDownloads.Click
        Try
            Dim oWS As New tallebex.melvono.www.QualaTiaServices
            ' The service answers No Records for a rejected password, and then nothing is
            ' downloaded.
            If oWS.VerifyUserPasword(txtUserPassword2.Text).InnerText = "No Records" Then
                ShowError("Invalid Password", "Downloads")
                Exit Sub
            End If
            ' isUpdateAvailable sets these same labels to Yes from version comparisons; here they
            ' come from the user's checkboxes instead, before DownloadUpdates runs.
            lblTALLEBEX.Text = If(chkQualaTiaPOS.Checked, "Yes", "No")
            lblDevexpress.Text = If(chkDevexpress.Checked, "Yes", "No")
            lblC1.Text = If(chkC1.Checked, "Yes", "No")
            lblReports.Text = If(chkreports.Checked, "Yes", "No")
            lblReferences.Text = If(chkref.Checked, "Yes", "No")
            lblSQL.Text = If(chksql.Checked, "Yes", "No")
            DownloadUpdates()
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex.Message & "- Error source Downloads")
        End Try
    End Sub
End Class
