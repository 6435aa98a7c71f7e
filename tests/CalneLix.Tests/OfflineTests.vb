Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' Offline mode against a SQL Server stand-in of this class's own (the Database fixture's server
''' stays up), which the tests stop and start again. The program's error messages while the server
''' is down are answered by a timer, as a cashier would.
''' </summary>
<Collection("Database")>
Public Class OfflineTests
    Implements IDisposable
    ''' <summary>
    ''' A new GUID makes the folder unique to each test instance; it holds the server's data and the
    ''' local copy, and Dispose deletes it once the server has stopped.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "calnelix-offline-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly scripts As String
    ''' <summary>
    ''' Not ReadOnly because the reconnect test starts a new server in its place on the same port.
    ''' </summary>
    Private server As SqlServer.Server
    ''' <summary>
    ''' Every setting that the constructor or the tests change is copied here first and written back
    ''' in Dispose.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Polls every 300 ms for the tender, the import window and any modal dialog, answering each as
    ''' a cashier would.
    ''' </summary>
    Private ReadOnly answer As New Timer With {.Interval = 300}
    Private ReadOnly dialogs As New List(Of String)
    ''' <summary>
    ''' Keeps the $5 key from being clicked more than once in the same sale.
    ''' </summary>
    Private paid As Boolean
    ' Of the import window's listed tables, how many show white text (its grid's fore colour) when it is done.
    Private importRowsShown, importRows As Integer

    Public Sub New(db As Database)
        ' The search climbs from the test assembly's folder, one parent at a time, to the first
        ' folder holding CalneLix.sln; the database scripts are found relative to that folder.
        Dim root = Path.GetDirectoryName(GetType(OfflineTests).Assembly.Location)
        Do Until File.Exists(Path.Combine(root, "CalneLix.sln"))
            root = Path.GetDirectoryName(root)
        Loop
        scripts = Path.Combine(root, "CalneLix", "src", "Database")
        ' The port passed in is 0; the port actually used is read back from server.Port below.
        server = New SqlServer.Server(0, folder, scripts)
        For Each name In {"POSConnectionString", "Offline", "RegisterSetup_LastUserID", "RegisterSetup_LastUserName", "RegisterSetup_LastUserPassword",
                          "TouchServe_Setup_PageRow", "TouchServe_Setup_PageColumn", "TouchServe_Setup_MenuRow", "TouchServe_Setup_MenuColumn"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        ' The program now talks to this class's server rather than to the fixture's.
        CalneLix.My.MySettings.Default("POSConnectionString") = "Data Source=127.0.0.1," & server.Port & ";Initial Catalog=POS;User ID=sa;Password=sa"
        ' Closed after the connection string changes so that the next query opens a connection
        ' with the new string.
        dbConnection.SqlConnClose()
        ' The local copy (POS.sdf) is kept beside the server's data.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        AddHandler answer.Tick, Sub()
                                    ' ToList takes a snapshot, because closing a form inside the
                                    ' loop changes Application.OpenForms while it is enumerated.
                                    For Each frm In Application.OpenForms.Cast(Of Form)().ToList()
                                        Dim tender = TryCast(frm, frmTender), import = TryCast(frm, frmOfflineImport)
                                        If tender IsNot Nothing Then
                                            ' Once the change is on screen, OK finishes the sale.
                                            If tender.txtChange.Visible Then
                                                tender.cmdOK.PerformClick()
                                            ElseIf Not paid Then
                                                ' A $5 bill, clicked after this tick, so that the messages of the tender are answered too.
                                                paid = True
                                                tender.BeginInvoke(New MethodInvoker(AddressOf tender.cmd5.PerformClick))
                                            End If
                                        ElseIf import IsNot Nothing Then
                                            ' The import window counts as done once its Timer1 has
                                            ' stopped; until then the grid is left alone.
                                            If Not import.Timer1.Enabled Then
                                                Dim grid = import.Controls.OfType(Of C1.Win.C1FlexGrid.C1FlexGrid)().Single()
                                                ' The grid is drawn to a bitmap, and a row counts as
                                                ' shown when any pixel inside its display rectangle
                                                ' has a brightness above 0.95, which is near white.
                                                ' For example, a grid of 5 rows gives importRows 4,
                                                ' and rows 0 to 3 are checked.
                                                Using shot As New Bitmap(grid.Width, grid.Height)
                                                    grid.DrawToBitmap(shot, New Rectangle(Point.Empty, grid.Size))
                                                    importRows = grid.Rows.Count - 1
                                                    importRowsShown = Enumerable.Range(0, importRows).Select(Function(r) grid.GetRowDisplayRectangle(r, True)).Count(
                                                        Function(band) Enumerable.Range(band.Left, band.Width).Any(Function(x) Enumerable.Range(band.Top, band.Height).Any(Function(y) shot.GetPixel(x, y).GetBrightness() > 0.95)))
                                                End Using
                                                ' Closing the import window ends its part in the
                                                ' test, and the tick goes on to the next open form.
                                                import.Close()
                                            End If
                                        ElseIf frm.Modal AndAlso frm.Visible Then
                                            dialogs.Add(frm.Text)
                                            frm.Close()
                                        End If
                                    Next
                                End Sub
        answer.Start()
    End Sub

    ''' <summary>
    ''' The order matters: the timer stops first so that it touches no more forms, connections are
    ''' closed and their pools cleared before the server stops, and the folder is deleted last, once
    ''' the server no longer holds its files.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
        dbConnection.SqlConnClose()
        SqlConnection.ClearAllPools()
        server.Stop()
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Stops the server: it takes no new connection, and the pooled ones are dropped.</summary>
    Private Sub StopServer()
        ' Clearing the pools after the stop means the next open really tries the server and fails,
        ' instead of reusing a pooled connection.
        server.Stop()
        dbConnection.SqlConnClose()
        SqlConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Runs SQL straight against this class's server through the current connection string,
    ''' bypassing the program.
    ''' </summary>
    Private Sub Run(sql As String)
        Using c As New SqlConnection(CalneLix.My.MySettings.Default.POSConnectionString), cmd As New SqlCommand(sql, c)
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub WithTheServerStoppedTheManagerSignsInAndSellsAnItemFromTheBackupDatabase()
        ' The item goes onto the server before the backup copy is made, so it can only reach the
        ' offline sale through that copy.
        Run("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('0700', 'Offline soda', 'General', 1.25, 1, 0, 0, 0, 0, 0)")
        ' The register's main menu: Update Backup DB, then Go Offline.
        Using menu As New frmMainMenu
            menu.Show()
            menu.cmdLoadOfflineData.PerformClick()
            ' More than one listed table, and all of them shown in white, means the import
            ' finished without rows left in another colour.
            Assert.True(importRows > 1)
            Assert.Equal(importRows, importRowsShown)
            menu.cmdMode.PerformClick()
        End Using
        Assert.True(CalneLix.My.MySettings.Default.Offline)
        ' From here on the server is down, so every read the program makes must come from the
        ' local copy.
        StopServer()

        Using main As New MainScreen
            main.Show()
            Application.DoEvents()
            Dim login = CType(main.z, ucLogIn)
            ' The sign-in's tiles and the typed user's lookup come from the local copy.
            WaitWhile(Function() login.BackgroundWorker1.IsBusy)
            Assert.Contains(login.TileControl1.Groups.Cast(Of DevExpress.XtraEditors.TileGroup)().SelectMany(Function(g) g.Items.Cast(Of DevExpress.XtraEditors.TileItem)()), Function(t) t.Tag.ToString = "1")
            Assert.Equal("Manager", dbConnection.GetUserInfoClockin("1").Rows(0)("Name").ToString)
            login.UserNumber = "1"
            login.UserName = "Manager"
            login.txtPassword.Text = "1234"
            CType(login.Controls.Find("cmLogIn", True)(0), Button).PerformClick()
            Assert.Null(main.z)
        End Using
        ' The sign-in writes the user's number into settings, which the constructor saved and
        ' Dispose restores.
        Assert.Equal("1", CalneLix.My.MySettings.Default.RegisterSetup_LastUserID)

        ' The register tile opens the touch register (RegisterSetupClassicMode off); one page of one key.
        For Each name In {"TouchServe_Setup_PageRow", "TouchServe_Setup_PageColumn", "TouchServe_Setup_MenuRow", "TouchServe_Setup_MenuColumn"}
            CalneLix.My.MySettings.Default(name) = "1"
        Next
        Dim f As New FrmInvoiceTouch
        f.Show()
        Application.DoEvents()
        f.txtItemNumber.Text = "0700"
        ' The KeyDown handler is called directly with Enter, as the scanner's Enter would fire it.
        f.txtItemNumber_KeyDown(f.txtItemNumber, New KeyEventArgs(Keys.Enter))
        Assert.Equal("1.25", f.txtTotal.Text)
        Dim invoice As Integer = f.invoice_id
        ' The answer timer pays this sale with the $5 key and then presses OK on the change
        ' screen.
        f.cmdTender.PerformClick()
        ' The next sale's line is removed, and the sale cancelled; the one after is held.
        f.txtItemNumber.Text = "0700"
        f.txtItemNumber_KeyDown(f.txtItemNumber, New KeyEventArgs(Keys.Enter))
        Dim cancelled As Integer = f.invoice_id
        f.flexGridInvoice.Row = 1
        ' The private handler is reached by reflection with a null sender; the grid row set just
        ' above picks the line it removes.
        GetType(FrmInvoiceTouch).GetMethod("RadialRemoveItem_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
        f.cmdCancel.PerformClick()
        f.txtItemNumber.Text = "0700"
        f.txtItemNumber_KeyDown(f.txtItemNumber, New KeyEventArgs(Keys.Enter))
        Dim held As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        f.Close()
        ' These four queries read the local copy, not the server, so they show where the offline
        ' sales were written.
        Assert.Equal(1, dbConnection.ExecuteOffline("SELECT * FROM RemovedItems WHERE UPCCode = '0700'").Rows.Count)
        Assert.Equal(1, dbConnection.ExecuteOffline("SELECT * FROM CanceledInvoices WHERE InvoiceID = @ID", New SqlParameter("@ID", cancelled)).Rows.Count)
        Assert.Equal(0, dbConnection.ExecuteOffline("SELECT * FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", cancelled)).Rows.Count)
        Assert.True(CBool(dbConnection.ExecuteOffline("SELECT OnHold FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", held)).Rows(0)(0)))

        ' The sale is paid $5 for a total of 1.25, and its single detail line carries the item's
        ' code.
        Dim sale = dbConnection.ExecuteOffline("SELECT OrderTotal, Cash, ProductID FROM Invoices INNER JOIN InvoiceDetails ON InvoiceID = OrderID WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))
        Assert.Equal(1, sale.Rows.Count)
        Assert.Equal(1.25, CDbl(sale.Rows(0)("OrderTotal")))
        Assert.Equal(5.0, CDbl(sale.Rows(0)("Cash")))
        Assert.Equal("0700", sale.Rows(0)("ProductID").ToString)
    End Sub

    <Fact>
    Public Sub TheOfflinePromptReconnectsOnceTheServerIsBack()
        ' Offline is set by hand here instead of through the main menu.
        CalneLix.My.MySettings.Default.Offline = True
        StopServer()
        Dim prompt As New frmOffline
        prompt.Show()
        prompt.cmdReconnect.PerformClick()
        ' With the server still down, Reconnect leaves Offline set and shows no dialog.
        Assert.True(CalneLix.My.MySettings.Default.Offline)
        Assert.Empty(dialogs)

        ' The same port keeps the connection string set in the constructor valid for the new
        ' server.
        server = New SqlServer.Server(server.Port, folder, scripts)
        ' The connection pool fails new connections at once for 5 s after a failed one.
        Threading.Thread.Sleep(5500)
        prompt = New frmOffline
        prompt.Show()
        prompt.cmdReconnect.PerformClick()
        ' Now Reconnect clears Offline, and the title of the dialog it shows is recorded by the
        ' answer timer.
        Assert.False(CalneLix.My.MySettings.Default.Offline)
        Assert.Contains("QualaTiaPOS SQL Connection", dialogs)
        ' Items are read from the server again.
        Run("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Taxed) VALUES ('0701', 'Online soda', 'General', 1.5, 0)")
        ' An item added to the server after the reconnect is found, so lookups no longer go to the
        ' local copy.
        Assert.Equal("Online soda", dbConnection.GetInvoiceItem("0701", "Price").description)
    End Sub
End Class
