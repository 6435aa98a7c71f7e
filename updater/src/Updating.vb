Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip
Imports System.IO.Compression
Imports System.Text.RegularExpressions

Public Class Updating
    ''' <summary>
    ''' Folder of the running updater, with a trailing backslash so a bare file name can be
    ''' appended; extracted program files are written here.
    ''' </summary>
    Public ReadOnly FilePath As String = My.Application.Info.DirectoryPath & "\"
    ''' <summary>
    ''' Folder searched for the update archives. Each install step runs only if its archive is
    ''' present here, and deletes the archive after extracting it.
    ''' </summary>
    Private sspospath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
    ''' <summary>
    ''' Settings XML whose /updates/update children record the installed version of each part, at
    ''' the same child positions as the incoming update XML.
    ''' </summary>
    Public ReadOnly FilePathSettings As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Updater\TALLEBEXSettings.xml"
    ''' <summary>
    ''' Connection string for the SQL scripts, taken from the part of the command line before the
    ''' first '+'.
    ''' </summary>
    Dim ConStr As String = 0
    ''' <summary>
    ''' Update XML, taken from the part of the command line after the first '+' and before any
    ''' second one.
    ''' </summary>
    Public XML_UpdatesXML As String = Nothing
    ''' <summary>
    ''' Versions read from /updates/update by child position: 0 TALLEBEXNet, 1 DevExpress, 2 C1, 3
    ''' Reports, 4 References, 5 SQL, 6 updater. Each install step copies its own value into the
    ''' same position of the settings file.
    ''' </summary>
    Dim SSPOSupdateVerion As String = String.Empty
    Dim DevexpressupdateVerion As String = String.Empty
    Dim C1updateVerion As String = String.Empty
    Dim ReportsupdateVerion As String = String.Empty
    Dim SQLupdateVerion As String = String.Empty
    Dim RefrencesupdateVerion As String = String.Empty
    Dim UpdaterVersion As String = String.Empty
    ''' <summary>
    ''' Full path of the script being executed, kept at class level so the Catch in UpdateSqlServer
    ''' knows which file to delete.
    ''' </summary>
    Dim FullFileNameDelete As String = String.Empty

    ''' <summary>
    ''' Handles the "Restart" command line: stops every matching CalneLix, relaunches the copy in
    ''' this folder and closes without updating anything.
    ''' </summary>
    Private Sub restartdralevik()
        For Each process__1 As Process In CalneLixProcesses()
            process__1.Kill()
        Next

        ' Shell with Wait set to False returns at once, so the form closes while the new process
        ' starts.
        Shell(Path.Combine(My.Application.Info.DirectoryPath, "CalneLix.exe"), AppWinStyle.NormalFocus, False)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The running CalneLix of this folder. Under Mono it runs as a mono process, which maps the program's file.
    ''' </summary>
    Private Function CalneLixProcesses() As Process()
        Dim exe As String = Path.Combine(My.Application.Info.DirectoryPath, "CalneLix.exe")
        ' Scans every process on the machine and lets Runs decide for each one, so a process that
        ' can't be inspected is left out rather than failing the whole scan.
        Return Process.GetProcesses().Where(Function(p) Runs(p, exe)).ToArray()
    End Function

    ''' <summary>
    ''' Whether a process runs the program; one that ended meanwhile doesn't.
    ''' </summary>
    Private Shared Function Runs(ByVal p As Process, ByVal file As String) As Boolean
        Try
            ' A process named CalneLix matches whatever folder it was started from. A mono process
            ' matches only if its memory map lists this folder's CalneLix.exe. Where /proc doesn't
            ' exist, reading maps throws and the Catch counts the mono process as not running.
            Return p.ProcessName = "CalneLix" OrElse (p.ProcessName.StartsWith("mono") AndAlso System.IO.File.ReadAllText("/proc/" & p.Id & "/maps").Contains(file))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Parses the command line and schedules the update. Any failure here goes to ErrMsg, which
    ''' ends the program, so the timer starts only after a clean parse.
    ''' </summary>
    Private Sub Updating_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtversion.Focus()
            txtversion.Text = Version()
            Dim runString As String = Nothing
            ' Arguments are joined with nothing between them, so every space that separated
            ' arguments is lost.
            For Each s As String In My.Application.CommandLineArgs
                runString &= s
            Next
            ' "Restart" must be the whole command line, not just one argument among others.
            If runString = "Restart" Then
                restartdralevik()
                Return
            End If
            ' Rebuilds the XML declaration after quotes and spaces were stripped. The arguments
            ' <?xml, version=1.0 and encoding=utf-8?> join to <?xmlversion=1.0encoding=utf-8?>,
            ' and this Replace turns that back into <?xml version="1.0" encoding="utf-8"?> so
            ' LoadXml accepts it.
            runString = runString.Replace("xmlversion=1.0encoding=utf-8", "xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "utf-8" & Chr(34))
            ' The expected form is connection string, then '+', then XML. With no '+', result(1)
            ' throws; with no arguments runString is Nothing and Replace throws. Both errors reach
            ' ErrMsg.
            Dim result = runString.Split("+"c)
            ConStr = result(0)
            XML_UpdatesXML = result(1)
            Dim xml As New XmlDocument()
            xml.LoadXml(XML_UpdatesXML)
            ' Children are read by position, not by name. A node with fewer than seven children
            ' makes ChildNodes(i) Nothing, and InnerText then throws. If /updates/update is
            ' missing, the version fields stay empty.
            Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
            If Not node Is Nothing Then
                SSPOSupdateVerion = node.ChildNodes(0).InnerText
                DevexpressupdateVerion = node.ChildNodes(1).InnerText
                C1updateVerion = node.ChildNodes(2).InnerText
                ReportsupdateVerion = node.ChildNodes(3).InnerText
                RefrencesupdateVerion = node.ChildNodes(4).InnerText
                SQLupdateVerion = node.ChildNodes(5).InnerText
                UpdaterVersion = node.ChildNodes(6).InnerText
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:54")

        End Try
        ' The update starts from a timer tick rather than from Load itself, so it begins only
        ' after Load has returned.
        Timer1.Start()
        Me.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first so the tick fires only once; RunWorkerAsync on a worker that
        ' is still busy throws InvalidOperationException.
        Timer1.[Stop]()
        Try
            ' CalneLix is stopped before any archive is extracted over its files.
            For Each process__1 As Process In CalneLixProcesses()
                process__1.Kill()
            Next
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:74")
        End Try
    End Sub

    ''' <summary>
    ''' Installs TALLEBEXNet.zip into the updater's folder, then records its version in settings
    ''' child 0. The whole step is skipped when the archive is missing.
    ''' </summary>
    Private Sub TALLEBEX()
        Try
            If (File.Exists(sspospath & "\TALLEBEXNet.zip")) Then
                ' Checked again here, because a CalneLix started after the timer tick would still
                ' hold its files.
                For Each process__1 As Process In CalneLixProcesses()
                    process__1.Kill()
                Next
                Dim zip As ZipInputStream = New ZipInputStream(File.OpenRead(sspospath & "\TALLEBEXNet.Zip"))
                Dim entry As ZipEntry = Nothing
                Do
                    entry = zip.GetNextEntry()
                    If entry Is Nothing Then Exit Do

                    ' Only the file name is kept, so folders in the archive are flattened. For
                    ' example, bin/x64/a.dll is written as FilePath & "a.dll", and when two
                    ' entries share a name the later one wins.
                    Dim fileName As String = Path.GetFileName(entry.Name)
                    ' New Byte(4096) holds 4097 bytes, since a VB array bound is the upper index,
                    ' not the length.
                    Dim data As Byte() = New Byte(4096) {}
                    Dim filename2 As String = FilePath & fileName
                    ' File.Create replaces any existing file of that name.
                    Dim stream As System.IO.FileStream = System.IO.File.Create(filename2)
                    Dim byteCount As Integer
                    Do
                        byteCount = zip.Read(data, 0, data.Length)
                        ' Read returns 0 at the end of the current entry only; GetNextEntry then
                        ' moves on to the next entry.
                        If byteCount <= 0 Then Exit Do
                        stream.Write(data, 0, byteCount)
                    Loop
                    stream.Close()

                Loop
                zip.Close()
                ' The archive is deleted only after every entry was written, so a failure part way
                ' leaves it in place for a later run.
                File.Delete(sspospath & "\TALLEBEXNet.zip")
                Dim xml As New XmlDocument()
                ' The stored version changes only after both extraction and deletion succeeded. A
                ' settings file without /updates/update makes node Nothing, and the next line
                ' throws into ErrMsg.
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(0).InnerText = SSPOSupdateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ' ErrMsg ends the process, so the later steps in DoWork don't run after a failure
            ' here.
            ErrMsg(ex.Message.ToString, "Line:120")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as TALLEBEX, for DevExpress.zip, recording the version in settings child 1.
    ''' </summary>
    Sub DevExpressDownload()
        Try
            If (File.Exists(sspospath & "\DevExpress.zip")) Then
                For Each process__1 As Process In CalneLixProcesses()
                    process__1.Kill()
                Next
                Dim zip As ZipInputStream = New ZipInputStream(File.OpenRead(sspospath & "\DevExpress.Zip"))
                Dim entry As ZipEntry = Nothing
                Do
                    entry = zip.GetNextEntry()
                    If entry Is Nothing Then Exit Do

                    Dim fileName As String = Path.GetFileName(entry.Name)
                    Dim data As Byte() = New Byte(4096) {}
                    Dim filename2 As String = FilePath & fileName
                    Dim stream As System.IO.FileStream = System.IO.File.Create(filename2)
                    Dim byteCount As Integer
                    Do
                        byteCount = zip.Read(data, 0, data.Length)
                        If byteCount <= 0 Then Exit Do
                        stream.Write(data, 0, byteCount)
                    Loop
                    stream.Close()

                Loop
                zip.Close()
                File.Delete(sspospath & "\DevExpress.zip")
                Dim xml As New XmlDocument()
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(1).InnerText = DevexpressupdateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:166")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as TALLEBEX, for C1.zip, recording the version in settings child 2.
    ''' </summary>
    Sub C1()
        Try
            If (File.Exists(sspospath & "\C1.zip")) Then
                For Each process__1 As Process In CalneLixProcesses()
                    process__1.Kill()
                Next
                Dim zip As ZipInputStream = New ZipInputStream(File.OpenRead(sspospath & "\C1.Zip"))
                Dim entry As ZipEntry = Nothing
                Do
                    entry = zip.GetNextEntry()
                    If entry Is Nothing Then Exit Do

                    Dim fileName As String = Path.GetFileName(entry.Name)
                    Dim data As Byte() = New Byte(4096) {}
                    Dim filename2 As String = FilePath & fileName
                    Dim stream As System.IO.FileStream = System.IO.File.Create(filename2)
                    Dim byteCount As Integer
                    Do
                        byteCount = zip.Read(data, 0, data.Length)
                        If byteCount <= 0 Then Exit Do
                        stream.Write(data, 0, byteCount)
                    Loop
                    stream.Close()

                Loop
                zip.Close()
                File.Delete(sspospath & "\C1.zip")
                Dim xml As New XmlDocument()
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(2).InnerText = C1updateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:203")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as TALLEBEX, for References.zip, recording the version in settings child 4.
    ''' DoWork runs it after ReportsDownload, even though its child index is higher.
    ''' </summary>
    Sub References()
        Try
            If (File.Exists(sspospath & "\References.zip")) Then
                For Each process__1 As Process In CalneLixProcesses()
                    process__1.Kill()
                Next
                Dim zip As ZipInputStream = New ZipInputStream(File.OpenRead(sspospath & "\References.Zip"))
                Dim entry As ZipEntry = Nothing
                Do
                    entry = zip.GetNextEntry()
                    If entry Is Nothing Then Exit Do

                    Dim fileName As String = Path.GetFileName(entry.Name)
                    Dim data As Byte() = New Byte(4096) {}
                    Dim filename2 As String = FilePath & fileName
                    Dim stream As System.IO.FileStream = System.IO.File.Create(filename2)
                    Dim byteCount As Integer
                    Do
                        byteCount = zip.Read(data, 0, data.Length)
                        If byteCount <= 0 Then Exit Do
                        stream.Write(data, 0, byteCount)
                    Loop
                    stream.Close()

                Loop
                zip.Close()
                File.Delete(sspospath & "\References.zip")
                Dim xml As New XmlDocument()
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(4).InnerText = RefrencesupdateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:246")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other archives, Reports.zip keeps its folder layout: FastZip extracts it under
    ''' Documents\DraleVik Corp\, and CalneLix is not stopped first.
    ''' </summary>
    Sub ReportsDownload()
        Try
            If (File.Exists(sspospath & "\Reports.zip")) Then
                Dim sfilepath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\TALLEBEXNet"
                Dim unzip As ICSharpCode.SharpZipLib.Zip.FastZip
                unzip = New ICSharpCode.SharpZipLib.Zip.FastZip
                ' A Nothing file filter applies no filtering, so every entry in the archive is
                ' extracted.
                unzip.ExtractZip(sfilepath & "\Reports.Zip", System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\", Nothing)
                File.Delete(sfilepath & "\Reports.zip")
                Dim xml As New XmlDocument()
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(3).InnerText = ReportsupdateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:268")
        End Try
    End Sub

    ''' <summary>
    ''' Extracts SQL.zip into Documents\DraleVik Corp\SQL and runs the scripts before recording
    ''' settings child 5.
    ''' </summary>
    Sub SqlUpdates()

        Try
            If (File.Exists(sspospath & "\SQL.zip")) Then
                For Each process__1 As Process In CalneLixProcesses()
                    process__1.Kill()
                Next
                Dim zip As ZipInputStream = New ZipInputStream(File.OpenRead(sspospath & "\SQL.Zip"))
                Dim entry As ZipEntry = Nothing
                Do
                    entry = zip.GetNextEntry()
                    If entry Is Nothing Then Exit Do

                    Dim fileName As String = Path.GetFileName(entry.Name)
                    Dim data As Byte() = New Byte(4096) {}
                    ' Scripts land in the SQL folder, where UpdateSqlServer picks up every *.sql
                    ' file, including any kept from earlier runs.
                    Dim filename2 As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\SQL\" & fileName
                    Dim stream As System.IO.FileStream = System.IO.File.Create(filename2)
                    Dim byteCount As Integer
                    Do
                        byteCount = zip.Read(data, 0, data.Length)
                        If byteCount <= 0 Then Exit Do
                        stream.Write(data, 0, byteCount)
                    Loop
                    stream.Close()

                Loop
                zip.Close()
                File.Delete(sspospath & "\SQL.zip")
                ' UpdateSqlServer handles its own errors, so the SQL version below is recorded
                ' even when some scripts failed or were kept for later.
                UpdateSqlServer(ConStr)
                Dim xml As New XmlDocument()
                xml.Load(FilePathSettings)
                Dim node As XmlNode = xml.SelectSingleNode("/updates/update")
                node.ChildNodes(5).InnerText = SQLupdateVerion
                xml.Save(FilePathSettings)
            End If

        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:316")
        End Try
    End Sub


    ''' <summary>
    ''' Runs every .sql script in the SQL folder against strConnStr, deleting each one once it has
    ''' run. With no scripts, or a blank connection string, it only removes SqlPath.dat.
    ''' </summary>
    Private Sub UpdateSqlServer(ByVal strConnStr As String)
30:
        ' Label 30 above is the restart point used from the Catch; each pass deletes SqlPath.dat
        ' again and lists the folder afresh.
        Try
            Dim filepath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\SQL"
            If File.Exists(filepath & "\" & "SqlPath.dat") Then
                File.Delete(filepath & "\" & "SqlPath.dat")
            End If
            Dim sqlFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\SQL"
            Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(sqlFolder)
            Dim aryFi As System.IO.FileInfo() = di.GetFiles("*.sql")
            Dim fi As System.IO.FileInfo = Nothing
            Dim blnFileOK As Boolean = True
            If aryFi.Count > 0 Then
                blnFileOK = True
            Else
                blnFileOK = False
            End If
            If blnFileOK = True AndAlso strConnStr IsNot Nothing AndAlso strConnStr.Trim() <> String.Empty Then
                Dim strConnection As String = strConnStr
                ' One connection object serves every script in a pass; ExecuteSql opens and closes
                ' it around each file.
                Dim connection As New SqlConnection(strConnection)
                ' Files run in the order GetFiles returns them, which is not guaranteed to be
                ' sorted by name.
                For Each fi In aryFi
                    Dim strmReader As System.IO.StreamReader = New System.IO.StreamReader(fi.FullName)
                    Dim streamReader As String = strmReader.ReadToEnd()
                    strmReader.Close()
                    FullFileNameDelete = fi.FullName
                    Me.ExecuteSql(connection, streamReader)
                    ' A script is deleted only after its transaction committed, so a restart never
                    ' runs a script that already succeeded.
                    File.Delete(fi.FullName)
                Next

            End If
        Catch ex As Exception
            ' A script that the server refused is dropped and the rest are run. When the server
            ' can't be reached (class 20 and up) the scripts are kept for the next update.
            Dim refused As Boolean = TypeOf ex Is SqlException AndAlso CType(ex, SqlException).Class < 20
            ' Example: with a.sql, b.sql and c.sql, b fails with a class 16 error. a is already
            ' deleted, b is deleted here, the jump back lists the folder again and runs c. Each
            ' restart removes one file, so the loop ends. Any exception that isn't a SqlException
            ' keeps the script.
            If refused Then File.Delete(FullFileNameDelete)

            If Not System.IO.Directory.Exists(System.Windows.Forms.Application.StartupPath + "\Errors\") Then System.IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath + "\Errors\")
            ' Makes sure errlog.txt exists, then reopens it in Append mode to add the entry.
            Dim fs As New FileStream(System.Windows.Forms.Application.StartupPath + "\Errors\errlog.txt", FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            sw.Close()
            fs.Close()
            Dim fs2 As New FileStream(System.Windows.Forms.Application.StartupPath + "\Errors\errlog.txt", FileMode.Append, FileAccess.Write)
            Dim sw2 As New StreamWriter(fs2)
            sw2.Write("Title: SqlScript" & vbNewLine)
            sw2.Write("Message: " & ex.Message & vbNewLine)
            ' The StackTrace field always holds the constant 1.
            sw2.Write("StackTrace: " & 1 & vbNewLine)
            sw2.Write("Date/Time: " & DateTime.Now.ToString() & vbNewLine)
            sw2.Write("===========================================================================================" & vbNewLine)
            sw2.Close()
            fs2.Close()
            ' GoTo leaves the Catch for the label before Try, starting a fresh pass over the
            ' remaining scripts.
            If refused Then GoTo 30
        End Try
    End Sub

    ''' <summary>
    ''' Runs one script file as GO-separated batches inside one transaction. Either all batches
    ''' commit together, or a SqlException rolls them all back and is rethrown to UpdateSqlServer.
    ''' </summary>
    Public Sub ExecuteSql(ByVal connection As SqlConnection, ByVal sqlFile As String)
        Dim strSqlFile As String = ""
        strSqlFile = sqlFile
        ' The command object also implements the IDisposable interface,
        ' which will ensure the release of unmanaged resources.
        Dim regexp As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("^\s*GO\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
        ' GO must stand alone on its line, in any case, with optional whitespace around it;
        ' Multiline makes ^ and $ match at each line. For example, "CREATE TABLE t(a
        ' int)\r\nGO\r\nINSERT t VALUES(1)" splits into two batches, while a GO inside a longer
        ' line doesn't split.
        Dim SqlCommands() As String = regexp.Split(strSqlFile)
        connection.Open()
        Dim tran As SqlTransaction = connection.BeginTransaction()
        Using sqlCmd As SqlCommand = connection.CreateCommand()
            sqlCmd.Connection = connection
            sqlCmd.Transaction = tran
            For Each SqlCmdString As String In SqlCommands
                'Make sure the current SQL statement is not blank or empty.
                If SqlCmdString.Length > 0 Then
                    sqlCmd.CommandText = SqlCmdString
                    sqlCmd.CommandType = CommandType.Text
                    Try
                        sqlCmd.ExecuteNonQuery()
                    Catch e As SqlException
                        tran.Rollback()
                        Throw
                    End Try
                End If
            Next
        End Using
        ' Commit is reached only after every batch has run without an exception.
        tran.Commit()
        connection.Close()
    End Sub

    ''' <summary>
    ''' Shows the message, appends it to Errors\errlog.txt under the startup folder, stops CalneLix
    ''' and starts it with the argument Error1, then ends the whole process. The closing End
    ''' statement means no code after a call to ErrMsg ever runs.
    ''' </summary>
    Private Sub ErrMsg(ByVal ex As String, ByVal SourceLocation As String)
        lblError.Text = ex
        If Not System.IO.Directory.Exists(System.Windows.Forms.Application.StartupPath + "\Errors\") Then System.IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath + "\Errors\")
        Dim fs As New FileStream(System.Windows.Forms.Application.StartupPath + "\Errors\errlog.txt", FileMode.OpenOrCreate, FileAccess.ReadWrite)
        Dim sw As New StreamWriter(fs)
        sw.Close()
        fs.Close()
        Dim fs2 As New FileStream(System.Windows.Forms.Application.StartupPath + "\Errors\errlog.txt", FileMode.Append, FileAccess.Write)
        Dim sw2 As New StreamWriter(fs2)
        sw2.Write("Title: " & SourceLocation & vbNewLine)
        sw2.Write("Message: " & ex & vbNewLine)
        sw2.Write("StackTrace: " & 1 & vbNewLine)
        sw2.Write("Date/Time: " & DateTime.Now.ToString() & vbNewLine)
        sw2.Write("===========================================================================================" & vbNewLine)
        sw2.Close()
        fs2.Close()
        For Each process__1 As Process In CalneLixProcesses()
            process__1.Kill()
        Next
        Dim startInfo As New System.Diagnostics.ProcessStartInfo
        ' Started by bare name through the shell, unlike the full path used by Shell elsewhere in
        ' this class.
        startInfo.FileName = "CalneLix"
        startInfo.Arguments = "Error1"
        startInfo.UseShellExecute = True
        startInfo.WindowStyle = ProcessWindowStyle.Normal

        Dim client As Process = Process.Start(startInfo)
        Application.Exit()
        Me.Close()
        End
    End Sub

    Private Sub Updating_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F12 skips the update: it stops CalneLix, relaunches it and closes the form.
        If e.KeyCode = Keys.F12 Then
            e.SuppressKeyPress = True
            For Each process__1 As Process In CalneLixProcesses()
                process__1.Kill()
            Next
            Shell(Path.Combine(My.Application.Info.DirectoryPath, "CalneLix.exe"), AppWinStyle.NormalFocus, False)
            Me.Close()
        End If
    End Sub

    Public Function Version() As String
        Dim versionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location)
        ' Major and minor parts are joined with a dot, but minor and build are not: file version
        ' 2.3.15 gives "2.315".
        Return versionInfo.FileMajorPart & "." & versionInfo.FileMinorPart & versionInfo.FileBuildPart
    End Function

    ''' <summary>
    ''' Runs the six install steps in a fixed order on the worker thread. Each step is skipped when
    ''' its archive is absent, and any failure inside one ends the process through ErrMsg.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            TALLEBEX()
            DevExpressDownload()
            C1()
            ReportsDownload()
            References()
            SqlUpdates()
        Catch ex As Exception
            ErrMsg(ex.Message.ToString, "Line:74")
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs on the UI thread once DoWork returns, relaunching CalneLix from this folder before
        ' the form closes.
        Shell(Path.Combine(My.Application.Info.DirectoryPath, "CalneLix.exe"), AppWinStyle.NormalFocus, False)
        Me.Close()
    End Sub

End Class
