Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports ICSharpCode.SharpZipLib.Zip
Imports Xunit

''' <summary>
''' The updater's SQL package step, as its form runs it after reading "connection+updates XML":
''' SQL.zip in the documents folder is unzipped and its scripts run against the database.
''' </summary>
Public Class SqlUpdateTests
    Implements IDisposable
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "updater-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As New SqlServer.Server(0, folder)
    ''' <summary>
    ''' A folder under the user's Documents, not the temp folder; the tests create and delete files
    ''' there.
    ''' </summary>
    Private ReadOnly docs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "DraleVik Corp")
    Private ReadOnly connection As String = "Data Source=127.0.0.1," & server.Port & ";Initial Catalog=POS;User ID=sa;Password=sa"

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(docs, "TALLEBEXNet"))
        Directory.CreateDirectory(Path.Combine(docs, "SQL"))
        Directory.CreateDirectory(Path.Combine(docs, "Updater"))
        ' Seven child elements; RecordedSqlVersion reads the sixth, f, which starts at 1.
        File.WriteAllText(Path.Combine(docs, "Updater", "TALLEBEXSettings.xml"), "<updates><update><a>1</a><b>1</b><c>1</c><d>1</d><e>1</e><f>1</f><g>1</g></update></updates>")
    End Sub

    ''' <summary>
    ''' Writes the script as update.sql inside SQL.zip, sets the form's private connection and
    ''' version fields, then runs its SqlUpdates without showing the form.
    ''' </summary>
    Private Sub ApplySqlPackage(script As String, version As String, Optional connectionString As String = Nothing)
        Using zip As New ZipOutputStream(File.Create(Path.Combine(docs, "TALLEBEXNet", "SQL.zip")))
            zip.PutNextEntry(New ZipEntry("update.sql"))
            Dim bytes = Text.Encoding.UTF8.GetBytes(script)
            zip.Write(bytes, 0, bytes.Length)
        End Using
        Dim form As New updater.Updating
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' Falls back to the test server when no connection string is given.
        GetType(updater.Updating).GetField("ConStr", flags).SetValue(form, If(connectionString, connection))
        GetType(updater.Updating).GetField("SQLupdateVerion", flags).SetValue(form, version)
        GetType(updater.Updating).GetMethod("SqlUpdates", flags).Invoke(form, Nothing)
        form.Dispose()
    End Sub

    Private Function Scalar(sql As String) As Object
        Using c As New SqlConnection(connection), cmd As New SqlCommand(sql, c)
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function RecordedSqlVersion() As String
        Dim xml As New XmlDocument()
        xml.Load(Path.Combine(docs, "Updater", "TALLEBEXSettings.xml"))
        ' ChildNodes(5) is the sixth child, f; a package with version "7" should leave "7" there.
        Return xml.SelectSingleNode("/updates/update").ChildNodes(5).InnerText
    End Function

    <Fact>
    Public Sub SqlPackageCreatesItsTableAndRecordsTheVersion()
        ' Two batches split by a GO line: the first creates the table and the second inserts one
        ' row.
        ApplySqlPackage("CREATE TABLE Promo (ID int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(50)," & vbLf & "GoodsCount int)" & vbLf & "GO" & vbLf & "INSERT INTO Promo (Name, GoodsCount) VALUES ('Spring', 12)" & vbLf, "7")
        Assert.Equal("Spring", Scalar("SELECT Name FROM Promo"))
        Assert.Equal(12, CInt(Scalar("SELECT GoodsCount FROM Promo")))
        Assert.Equal("7", RecordedSqlVersion())
        ' The zip is gone once it has been applied.
        Assert.False(File.Exists(Path.Combine(docs, "TALLEBEXNet", "SQL.zip")))
    End Sub

    <Fact>
    Public Sub ScriptWithAnErrorLeavesTheDatabaseAsItWas()
        ApplySqlPackage("CREATE TABLE Kept (ID int)" & vbLf & "GO" & vbLf, "1")
        ' The first batch inserts a row and the second fails on a missing table; a count of 0
        ' shows the first batch was undone as well.
        ApplySqlPackage("INSERT INTO Kept (ID) VALUES (1)" & vbLf & "GO" & vbLf & "INSERT INTO NoSuchTable (ID) VALUES (1)" & vbLf & "GO" & vbLf, "2")
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Kept")))
    End Sub

    <Fact>
    Public Sub ScriptIsKeptWhenTheServerCannotBeReached()
        Dim script = Path.Combine(docs, "SQL", "update.sql")
        ' Port 1 with a two-second timeout cannot connect.
        ApplySqlPackage("CREATE TABLE Later (ID int)" & vbLf, "3", "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa;Connect Timeout=2")
        ' The unzipped script stays in the SQL folder; it is deleted here so it can't reach other
        ' tests.
        Assert.True(File.Exists(script))
        File.Delete(script)
    End Sub

    ''' <summary>The running programs (mono processes under Mono) that map a file; a process that ends meanwhile is skipped.</summary>
    Private Shared Function Running(exe As String) As List(Of Integer)
        Return Process.GetProcesses().Where(Function(p)
                                                Try
                                                    ' Reads each process's memory map under /proc, so
                                                    ' this check works only on Linux. A process that
                                                    ' exits between listing and reading raises
                                                    ' InvalidOperationException or IOException and is
                                                    ' skipped.
                                                    Return p.ProcessName.StartsWith("mono") AndAlso File.ReadAllText("/proc/" & p.Id & "/maps").Contains(exe)
                                                Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IOException
                                                    Return False
                                                End Try
                                            End Function).Select(Function(p) p.Id).ToList()
    End Function

    <Fact>
    Public Sub RestartEndsTheRunningProgramOfItsFolderAndStartsItAgainFromThere()
        ' A program that keeps running stands in for CalneLix.exe beside the updater.
        Dim bin = Path.GetDirectoryName(GetType(SqlUpdateTests).Assembly.Location)
        Dim exe = Path.Combine(bin, "CalneLix.exe")
        File.Copy(Path.Combine(bin, "SqlServer.exe"), exe, True)
        ' Started with the same arguments as the test's server: 0 and the test folder.
        Dim first = Process.Start("mono", """" & exe & """ 0 """ & folder & """")
        Try
            Dim until = Date.Now.AddSeconds(20)
            ' Polls every 100 ms for up to 20 seconds until the started process maps the exe.
            Do Until Running(exe).Contains(first.Id) OrElse Date.Now > until
                Threading.Thread.Sleep(100)
            Loop
            ' Restart is given up to 30 seconds, and afterwards the first copy must have exited.
            Process.Start("mono", """" & Path.Combine(bin, "updater.exe") & """ Restart").WaitForExit(30000)
            Assert.True(first.HasExited)
            until = Date.Now.AddSeconds(20)
            Do Until Running(exe).Count > 0 OrElse Date.Now > until
                Threading.Thread.Sleep(100)
            Loop
            Dim again = Running(exe)
            ' Exactly one copy must be running again; it is killed to end the test.
            Assert.Single(again)
            Process.GetProcessById(again(0)).Kill()
        Finally
            ' Kills the first copy if an assert failed before Restart ended it.
            If Not first.HasExited Then first.Kill()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        server.Stop()
        Directory.Delete(folder, True)
    End Sub
End Class
