Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' The setup jobs of the Settings tile and the other setup tiles, each through its own screen,
''' then where the program uses what was saved (the register, the tender screen, the sign-in check).
''' </summary>
<Collection("Database")>
Public Class SetupJobsTests
    Implements IDisposable
    ''' <summary>
    ''' The shared database that every test seeds and checks through Scalar; the class is in the
    ''' "Database" collection, so xUnit runs these tests one after another rather than in parallel
    ''' against it.
    ''' </summary>
    Private ReadOnly db As Database
    ''' <summary>
    ''' Value of every settings property before the test, keyed by property name; Dispose writes
    ''' each back so one test's setting changes do not reach the next.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Forms already open when the test began; Dispose disposes only forms opened after this
    ''' snapshot.
    ''' </summary>
    Private ReadOnly openBefore As New List(Of Form)
    ''' <summary>
    ''' Answers dialogs for the tests: handlers are registered with OnOpen before the action that
    ''' opens the form, and Shown is compared with the expected message texts, or checked empty when
    ''' nothing should have asked.
    ''' </summary>
    Private ReadOnly closer As New DialogCloser()

    ''' <summary>
    ''' Takes both snapshots first, then sets the last-user ID and password that the security tests
    ''' replace with a lower-level clerk.
    ''' </summary>
    Public Sub New(db As Database)
        Me.db = db
        ' Taken before anything is hosted, so the test's own forms are not in this list and get
        ' disposed later.
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        ' Covers every property, including the two overwritten just below, so those are restored
        ' too.
        For Each p As Configuration.SettingsProperty In CalneLix.My.MySettings.Default.Properties
            saved(p.Name) = CalneLix.My.MySettings.Default(p.Name)
        Next
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
    End Sub

    ''' <summary>
    ''' The closer is disposed first so it stops answering dialogs while forms close. Then forms are
    ''' disposed, newest first, then settings are restored.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        ' Except compares form references. ToList makes a copy first, because disposing a form
        ' removes it from OpenForms while the loop would still be walking that collection.
        For Each f In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            f.Dispose()
        Next
        For Each s In saved
            ' Written back through the indexer, which restores the in-memory values only.
            CalneLix.My.MySettings.Default(s.Key) = s.Value
        Next
    End Sub

    ''' <summary>Hosts a panel in a shown form, as ShowModalPanel does, and runs its Shown.</summary>
    Private Shared Function Host(Of T As Control)(uc As T) As T
        ' The form is large enough for the docked panel to lay out its controls as on screen.
        Dim f As New Form With {.Size = New Size(1280, 900)}
        uc.Dock = DockStyle.Fill
        f.Controls.Add(uc)
        f.Show()
        ' Shown is looked up by name among public methods and invoked with no arguments; the
        ' null-conditional call skips panels that have no such method.
        uc.GetType().GetMethod("Shown")?.Invoke(uc, Nothing)
        ' Lets pending load and layout messages run before the test touches the panel.
        Application.DoEvents()
        Return uc
    End Function

    ''' <summary>The settings panel once its timer has loaded the settings onto its boxes.</summary>
    Private Function Setup() As ucSystemSetup
        ' Every call hosts a fresh panel with its own MainScreen as mainform.
        Dim uc = Host(New ucSystemSetup With {.mainform = New MainScreen()})
        Dim until = Date.Now.AddSeconds(30)
        ' Pumps messages so Timer1 ticks and the worker's completion run on this thread. It stops
        ' when both are idle or after 30 seconds, returning the panel either way, so a slow load
        ' shows up as a failed assertion rather than a hang.
        Do While (uc.Timer1.Enabled OrElse uc.BackgroundWorker1.IsBusy) AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return uc
    End Function

    ''' <summary>A control of the screen by its field name (many are Private).</summary>
    Private Shared Function Field(owner As Object, name As String) As Object
        ' A WithEvents field is a property of that name.
        Return owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase).GetValue(owner)
    End Function

    ''' <summary>Presses a button of a record navigator (C1 InputDataNavigator) by its caption.</summary>
    Private Shared Sub Nav(nav As Control, caption As String)
        ' The navigator's first child is taken as its ToolStrip, and the first button whose Text
        ' equals the caption exactly ("+" or "Save") is pressed; First throws if no button
        ' matches.
        CType(nav.Controls(0), ToolStrip).Items.OfType(Of ToolStripButton)().First(Function(b) b.Text = caption).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Convert.ToString gives "" for both Nothing (no row) and DBNull (a NULL column), so a caller
    ''' can test for "" to mean nothing stored.
    ''' </summary>
    Private Function Value(sql As String, ParamArray params As SqlParameter()) As String
        Return Convert.ToString(db.Scalar(sql, params))
    End Function

    <Fact>
    Public Sub CodesAddedOnTheirTilesAreAskedForAtTheRegisterOnceTheRegisterOptionsTurnThemOn()
        ' Both register options are turned on and saved first; the register only asks for codes
        ' when these settings are True.
        Dim uc = Setup()
        ' Field returns Object, so Checked, Text and similar members are set through late binding
        ' at run time.
        Field(uc, "chkUseReturnCode").Checked = True
        Field(uc, "chkUseDiscountCode").Checked = True
        Click(Field(uc, "cmdUpdate"))
        Assert.True(CalneLix.My.MySettings.Default.UseReasonCodes)
        Assert.True(CalneLix.My.MySettings.Default.UseDiscountCodes)

        ' Each code is added on its own tile: "+" starts a record, the text box is filled, and
        ' Save stores it.
        Dim reasons = Host(New ucReasonCode With {.mainform = New MainScreen()})
        Nav(reasons.navReasonCodes, "+")
        reasons.txtReason.Text = "Wrong size"
        Nav(reasons.navReasonCodes, "Save")
        Dim discounts = Host(New ucDiscountCodes With {.mainform = New MainScreen()})
        Nav(discounts.navDiscountDescription, "+")
        discounts.txtDiscountDescription.Text = "Loyal customer"
        Nav(discounts.navDiscountDescription, "Save")
        Assert.Empty(closer.Shown) ' saving asks nothing
        ' IDs are kept as strings so they can be compared directly with the columns that Value
        ' reads back from the invoice tables.
        Dim reasonId = Value("SELECT ID FROM ReasonCodes WHERE Reason = 'Wrong size'")
        Dim discountId = Value("SELECT ID FROM DiscountDescription WHERE DiscountDescription = 'Loyal customer'")
        Assert.NotEqual("", reasonId)
        Assert.NotEqual("", discountId)

        ' A return at the register asks for the reason; a discount for its code.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, FoodStamp, Scale) VALUES ('7301', 'Shirt', 'General', 20, 5, 0, 0, 0, 0)")
        ' Set before the register form is created, so it opens in classic mode with the V2 layout.
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        Dim reg As New frmInvoiceClassic
        reg.Show()
        Application.DoEvents()
        ' Registered before the return is rung up; when the reason picker opens, Select takes
        ' whatever reason it shows first, which the assertion below expects to be "Wrong size".
        closer.OnOpen(Of frmReasonCodeSelect)(Function(r)
                                                 r.cmdSelect.PerformClick()
                                                 Return False
                                             End Function)
        ' Following the test's own comment, Spare1 starts a return, and item 7301 is then entered
        ' through the number box and cmdTouch, which brings up the reason picker.
        reg.cmdTouch_Spare1.PerformClick()
        reg.txtItemNumber.Text = "7301"
        reg.cmdTouch.PerformClick()
        ' Read after the line is entered, so the parameter holds the invoice the return went onto.
        Dim inv = New SqlParameter("@i", reg.invoice_id)
        Assert.Equal(reasonId, Value("SELECT ReasonCode FROM InvoiceDetails WHERE OrderID = @i", inv))
        ' Two dialogs open in turn: the amount dialog gets 10 and Continue, then the
        ' discount-reason dialog selects its first code. Both handlers must be in place before
        ' cmdDiscount is pressed.
        closer.OnOpen(Of frmDiscount)(Function(d)
                                          d.txtDiscount.Text = "10"
                                          d.cmdContinue.PerformClick()
                                          Return False
                                      End Function)
        closer.OnOpen(Of frmDiscountReason)(Function(d)
                                                d.cmdSelect.PerformClick()
                                                Return False
                                            End Function)
        reg.cmdDiscount.PerformClick()
        ' The invoice ID is passed as a string here, unlike the detail query above.
        Assert.Equal(discountId, Value("SELECT DiscountID FROM InvoiceDiscount WHERE InvoiceID = @i", New SqlParameter("@i", reg.invoice_id.ToString)))
        reg.Close()
    End Sub

    <Fact>
    Public Sub TheLocationAndTheReceiptSetupAreSaved()
        Dim uc = Setup()
        ' The location name is changed on the bound row itself rather than through a text box, and
        ' cmdLocationUpdate then writes the bound data back.
        CType(uc.LocationInfoBindingSource.Current, DataRowView)("LocationName") = "Corner Shop"
        Click(Field(uc, "cmdLocationUpdate"))
        ' The query has no WHERE, so it reads the first LocationInfo row returned.
        Assert.Equal("Corner Shop", Value("SELECT LocationName FROM LocationInfo"))
        CType(uc.ReceiptSetupBindingSource.Current, DataRowView)("DepartmentSortFrom") = "General"
        ' The copies box is text; the saved setting is read back with CInt, so "2" must arrive as
        ' the number 2.
        Field(uc, "txtCopies1").Text = "2"
        ' The printer boxes list the installed printers: the PDF printer that build.sh adds.
        Field(uc, "Printer1").SelectedItem = "PDF"
        ' Printer14 is set through Text rather than SelectedItem, so typed free text must be saved
        ' as it stands.
        Field(uc, "Printer14").Text = "Invoice printer 4"
        Click(Field(uc, "cmdReceiptSetupUpdate"))
        Assert.Empty(closer.Shown)
        ' ReportID 1 is the receipt row whose bound DepartmentSortFrom was edited above.
        Assert.Equal("General", Value("SELECT DepartmentSortFrom FROM ReceiptSetup WHERE ReportID = 1"))
        Assert.Equal(2, CInt(CalneLix.My.MySettings.Default.ReceiptSetup_Copies1))
        Assert.Equal("PDF", CalneLix.My.MySettings.Default.PrinterSetupPrinter1)
        Assert.Equal("Invoice printer 4", CalneLix.My.MySettings.Default.PrinterSetupPrinter14)
    End Sub

    <Fact>
    Public Sub ATenderTurnedOffIsGoneFromTheTenderScreenAndOnlineOrderKeysAreKept()
        Dim uc = Setup()
        ' Check is turned off and Cash on in the tender list before saving it. The online-order
        ' keys have their own save button.
        Field(uc, "UTCHECK").Checked = False
        Field(uc, "UTCASH").Checked = True
        Click(Field(uc, "cmdTenderUpdate"))
        uc.txtLoginid.Text = "shop42"
        uc.txtTransactionKey.Text = "K-991"
        Click(Field(uc, "cmdSaveOnlineOrder"))
        Assert.Equal("shop42", CalneLix.My.MySettings.Default.OnlineOrderLoginId)
        Assert.Equal("K-991", CalneLix.My.MySettings.Default.OnlineOrderTransacKey)
        ' A new tender screen reads the saved tender switches when it is shown; with check off and
        ' cash on, only the cash button stays visible.
        Dim t As New frmTender With {.InvoiceTotal = 10}
        t.Show()
        Application.DoEvents()
        Assert.False(t.cmdCheck.Visible)
        Assert.True(t.cmdCash.Visible)
        t.Close()
    End Sub

    <Fact>
    Public Sub TheHardwareCardCustomerScreenAndBackupTabsSaveWhatTheyShow()
        Dim uc = Setup()
        ' Each tab has its own save button: pole display, card processing, customer screen, and
        ' backup via MetroButton4. All four are checked together after the last save.
        Field(uc, "chkusepoledisplay").Checked = True
        Field(uc, "cmboPoleDsiplay").Text = "COM7"
        Click(Field(uc, "cmdsavedrawer"))
        Field(uc, "chkUseMercury").Checked = True
        Click(Field(uc, "cmdsaveCreditCard"))
        Field(uc, "txtDualMessage").Text = "Thank you"
        Click(Field(uc, "cmdUpdateMonitor"))
        Field(uc, "CheckMon").Checked = True
        Field(uc, "ComboHour").Text = "22"
        Click(Field(uc, "MetroButton4"))
        Assert.Empty(closer.Shown)
        With CalneLix.My.MySettings.Default
            Assert.True(.UsePoleDisplay)
            Assert.Equal("COM7", .PoleDisplayPort)
            Assert.True(.RegisterSetupUseMercuryPay)
            Assert.Equal("Thank you", .DualScreenComments)
            Assert.True(.BackUPMon)
            ' Converted with CStr, so the comparison holds whatever type the BackUPTime setting
            ' has.
            Assert.Equal("22", CStr(.BackUPTime))
        End With
    End Sub

    <Fact>
    Public Sub ThisTerminalsSettingsAreCopiedToTheServerAndAnotherTerminalsCopiedBack()
        ' Saved to disk before the copy, because the copied XML is expected to contain this value.
        CalneLix.My.MySettings.Default.DualScreenComments = "Copied terminal"
        CalneLix.My.MySettings.Default.Save()
        Dim uc = Setup()
        Click(Field(uc, "cmdCopytoServer"))
        Assert.Empty(closer.Shown)
        ' The server row is keyed by this terminal's number, as held in the settings.
        Dim copied = Value("SELECT ConfigFileXML FROM Settings WHERE POSNumber = @p", New SqlParameter("@p", CalneLix.My.MySettings.Default.RegisterSetupTerminalNumber))
        Assert.Contains("Copied terminal", copied)
        ' A second terminal "T9" is faked by copying this terminal's XML with the marker text
        ' replaced. The INSERT has no column list, so it relies on the table's column order:
        ' terminal number, then XML.
        db.Scalar("INSERT INTO Settings VALUES ('T9', @x)", New SqlParameter("@x", copied.Replace("Copied terminal", "From server")))
        Field(uc, "cmboTermNumber").Text = "T9"
        Click(Field(uc, "cmdCopyfromServer"))
        ' Copying back asks for confirmation exactly once, and the closer answers it.
        Assert.Equal({"Are you sure you want to copy over settings?"}, closer.Shown)
        ' Reload rereads the settings from disk, so the check proves the copy-back wrote the file
        ' and did not just change memory.
        CalneLix.My.MySettings.Default.Reload()
        Assert.Equal("From server", CalneLix.My.MySettings.Default.DualScreenComments)
    End Sub

    <Fact>
    Public Sub TheServerChosenInTheSqlConnectionDialogIsKeptForTheNextStart()
        ' Registered before the panel is hosted. The dialog is filled with server, SQL
        ' authentication, user, password and database, then OK is pressed.
        closer.OnOpen(Of SQLServerConnectionDialog)(Function(f)
                                                       f.cbServer.Text = "localhost,1433"
                                                       f.rbAuthenticationSql.Checked = True
                                                       f.txtUser.Text = "sa"
                                                       f.txtPassword.Text = "sa"
                                                       f.cbDataBase.Text = "POS"
                                                       Click(Field(f, "btnOK"))
                                                       Return False
                                                   End Function)
        Dim uc = Setup()
        Click(Field(uc, "cmdSQL"))
        ' The dialog is waited out until it has closed, so SQLPath is read only after the choice
        ' was stored.
        WaitWhile(Function() Application.OpenForms.OfType(Of SQLServerConnectionDialog)().Any())
        ' The stored string is parsed rather than compared whole, so only server and database are
        ' checked, whatever else it carries.
        Dim kept As New SqlConnectionStringBuilder(CalneLix.My.MySettings.Default.SQLPath)
        Assert.Equal("localhost,1433", kept.DataSource)
        Assert.Equal("POS", kept.InitialCatalog)
        ' Reloading from disk shows the server survives a restart, not only the running session.
        CalneLix.My.MySettings.Default.Reload()
        Assert.Equal("localhost,1433", New SqlConnectionStringBuilder(CalneLix.My.MySettings.Default.SQLPath).DataSource)
    End Sub

    <Fact>
    Public Sub ThisPcIsAssignedToATerminal()
        ' A terminal is added with an empty IP address. SCOPE_IDENTITY returns its new ID as a
        ' decimal, which CInt converts.
        Dim id = CInt(db.Scalar("INSERT INTO Terminal (TerminalName, IPAddress, Online) VALUES ('Back counter', '', 0); SELECT SCOPE_IDENTITY()"))
        Dim uc = Setup()
        Dim combo = CType(Field(uc, "cmboTerminalNumber"), ComboBox)
        Click(combo)
        ' FindStringExact returns -1 when no item has the ID's text, which would leave nothing
        ' selected.
        combo.SelectedIndex = combo.FindStringExact(id.ToString)
        Click(Field(uc, "cmdAssign"))
        Assert.Empty(closer.Shown)
        ' The IP address started empty, so any non-empty value shows that assigning wrote this
        ' PC's address to the row.
        Assert.NotEqual("", Value("SELECT IPAddress FROM Terminal WHERE ID = @id", New SqlParameter("@id", id)))
        Assert.Equal(id.ToString, CalneLix.My.MySettings.Default.RegisterSetupTerminalNumber)
        Assert.Equal("Back counter", CalneLix.My.MySettings.Default.RegisterSetupTerminalDescription)
    End Sub

    <Fact>
    Public Sub AToshibaKeyIsProgrammedAndTheToshibaRegisterShowsIt()
        Dim uc = Setup()
        ' The handler programs key 3 as "Bread" with UPC 7302 and saves. It returns True, unlike
        ' the handlers that close their form themselves.
        closer.OnOpen(Of frmToshibaKeys)(Function(f)
                                             f.cmdToshiba_3.PerformClick()
                                             f.txtDescription.Text = "Bread"
                                             f.txtUPC.Text = "7302"
                                             f.cmdSave.PerformClick()
                                             Return True
                                         End Function)
        Click(Field(uc, "cmdToshibaSetup"))
        ' The key pressed on the setup form is cmdToshiba_3, but its row is stored under ButtonID
        ' 'cmdTouch_3'.
        Assert.Equal("Bread", Value("SELECT Text FROM ToshibaKeyboard WHERE ButtonID = 'cmdTouch_3'"))
        ' Classic mode with V3 on and V2 off makes the register open with the cmdToshiba keys.
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = False
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV3 = True
        Dim reg As New frmInvoiceClassic
        reg.Show()
        Application.DoEvents()
        Assert.Equal("Bread", reg.cmdToshiba_3.Text)
        ' Key 1 must not show the text, so the label went only to the key that was programmed.
        Assert.NotEqual("Bread", reg.cmdToshiba_1.Text)
        reg.Close()
    End Sub

    <Fact>
    Public Sub AUserIsUpdatedThenTerminated()
        ' The level is stored as the string '3'; the row starts neither terminated nor locked.
        Dim id = CInt(db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked, AttemptLogin) VALUES ('Temp', 'x', '3', 0, 0, 0); SELECT SCOPE_IDENTITY()"))
        Dim uc = Host(New ucUsers With {.mainform = New MainScreen()})
        ' Finds the navigation button by control name anywhere under MetroNavigation1; indexing
        ' (0) throws if there is no such button.
        Dim nav = Function(name As String) CType(uc.MetroNavigation1.Controls.Find(name, True)(0), Button)
        ' Find returns -1 when no row has that IDNumber, so the new user's row must already be in
        ' the loaded list.
        uc.UsersBindingSource.Position = uc.UsersBindingSource.Find("IDNumber", id)
        uc.txtName.Text = "Walker"
        uc.chkUpdatePassword.Checked = False
        ' The name box maps to the LastName column, as the query below shows.
        Click(nav("NavUpdate"))
        Assert.Equal("Walker", Value("SELECT LastName FROM Users WHERE IDNumber = @id", New SqlParameter("@id", id)))
        ' Set again so that NavDel acts on this user, whatever row the update left current.
        uc.UsersBindingSource.Position = uc.UsersBindingSource.Find("IDNumber", id)
        Click(nav("NavDel"))
        Assert.Equal({"Are you sure you want to delete record"}, closer.Shown)
        ' Deleting keeps the row and sets Terminated to true.
        Assert.True(CBool(db.Scalar("SELECT Terminated FROM Users WHERE IDNumber = @id", New SqlParameter("@id", id))))
    End Sub

    <Fact>
    Public Sub ALevelTakenOffAFormIsRefusedItsTileBehindTheOverride()
        ' The clerk's password is stored as the MD5 hash that ComputeHash gives with no salt, the
        ' form the sign-in check compares against.
        Dim hash = Cryptography.ComputeHash("clerk123", "MD5", Nothing)
        Dim id = CInt(db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked, AttemptLogin) VALUES ('Clerk2', @p, '2', 0, 0, 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@p", hash)))
        ' Counted before editing, so the check after saving can show that no extra row was added.
        Dim levels = CInt(db.Scalar("SELECT COUNT(*) FROM SecurityLevels"))
        Dim uc = Host(New ucSecurityLevels With {.mainform = New MainScreen()})
        ' Taking level two off form 4 means a level '2' user may no longer open it.
        Dim row = CType(uc.SecurityLevelsBindingSource(uc.SecurityLevelsBindingSource.Find("IDForm", 4)), DataRowView)
        row("SecurityLevelTwo") = False
        Click(uc.cmdedit)
        Assert.False(CBool(db.Scalar("SELECT SecurityLevelTwo FROM SecurityLevels WHERE IDForm = 4")))
        Assert.Equal(levels, CInt(db.Scalar("SELECT COUNT(*) FROM SecurityLevels"))) ' no empty row saved
        ' The clerk becomes the last user, so the tile's security check runs with level 2.
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = id.ToString
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "clerk123"
        Dim refused As String = Nothing
        ' Keeps the override screen's message so the refusal text can be checked after the tile
        ' click.
        closer.OnOpen(Of frmSecurityOverride)(Function(o)
                                                  refused = o.SecurityMessage
                                                  Return True
                                              End Function)
        Using main As New MainScreen
            ' The tile's private click handler is invoked with no sender or arguments. Afterwards
            ' z must not be a users panel, meaning the tile was not opened.
            GetType(MainScreen).GetMethod("TileUsers_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, {Nothing, Nothing})
            Assert.False(TypeOf main.z Is ucUsers)
        End Using
        Assert.Equal("Your security level does not allow this", refused)
    End Sub

    <Fact>
    Public Sub TheDatabaseIsBackedUpToTheChosenFolder()
        ' A unique temp folder ending in a separator, because the backup file path below is built
        ' by plain concatenation.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "calnelix-backup-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(folder)
        Try
            Dim uc = Setup()
            uc.txtBackupPath.Text = folder
            Dim report As String = Nothing
            closer.OnOpen(Of frmDatabaseBackup)(Function(f)
                                                    ' The backup form's Timer1_Tick is called at once
                                                    ' instead of waiting for the timer. Its success text
                                                    ' is kept before Close is pressed.
                                                    GetType(frmDatabaseBackup).GetMethod("Timer1_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
                                                    report = f.txtSuccess.Text
                                                    f.cmdClose.PerformClick()
                                                    Return False
                                                End Function)
            Click(Field(uc, "dbBackup"))
            ' Month and day are appended with no leading zeros, then the four-digit year, after
            ' "POS"; this must match the name the backup writes.
            Dim file = folder & "POS" & Today.Month & Today.Day & Today.Year & ".bak"
            Assert.StartsWith("Database successfully backed up.", report)
            Assert.True(New IO.FileInfo(file).Length > 0)
        Finally
            ' Runs even when an assertion fails, removing the folder and the backup inside it.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub MercuryAndPcChargeSetupsAreSaved()
        Dim uc = Setup()
        ' Server, merchant ID and both cash-back limits are typed, then Select saves them.
        closer.OnOpen(Of frmMercurySetup)(Function(f)
                                              f.txtServer1.Text = "127.0.0.1"
                                              f.txtMerchantID.Text = "M-100"
                                              f.txtdebitcashback.Text = "40"
                                              f.txtebtcashback.Text = "20"
                                              f.cmdSelect.PerformClick()
                                              Return False
                                          End Function)
        Click(Field(uc, "CmdManager"))
        Assert.Equal("M-100", Value("SELECT MerchantID FROM MercuryConfig"))
        ' The debit cash-back text "40" must become the decimal setting 40.
        Assert.Equal(40D, CalneLix.My.MySettings.Default.Mercuryi6550_PromptDebitMaxCash)
        ' PC Charge: the configuration screen writes its defaults first, then what is typed.
        Dim message = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic)
        Dim pressed = False, answered = False
        ' Any such message box is answered OK, which closes it, and answered records that it
        ' happened.
        closer.OnOpen(Of Form)(Function(m)
                                   m.DialogResult = DialogResult.OK
                                   answered = True
                                   Return False
                               End Function, message)
        ' pressed makes sure the merchant number is typed and Save is queued only once, even if
        ' the handler runs again. The handler's result stays False until the message box raised by
        ' Save has been answered.
        closer.OnOpen(Of frmCreditCardConfig)(Function(f)
                                                  If Not pressed Then
                                                      f.txtCMerch.Text = "555000"
                                                      ' Pressed from the message loop, where its message box can be answered.
                                                      f.BeginInvoke(New Action(AddressOf f.cmdSave.PerformClick))
                                                      pressed = True
                                                  End If
                                                  Return answered
                                              End Function)
        Click(Field(uc, "cmdPcCharge"))
        Assert.Equal("555000", Value("SELECT CMerch FROM CreditCardConfig"))
        ' One row: the defaults the screen writes first and the typed values must land in the same
        ' row.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCardConfig")))
    End Sub

    <Fact>
    Public Sub EachPlusOfTheReasonCodesNavigatorStartsARecordOfItsOwn()
        ' An existing reason is seeded so that the two new records are added next to real data.
        db.Scalar("INSERT INTO ReasonCodes (Reason) VALUES ('Expired')")
        Try
            Dim reasons = Host(New ucReasonCode With {.mainform = New MainScreen()})
            ' "+" is pressed before each reason and Save only once at the end, so each "+" must
            ' keep the typed record and start another.
            For Each reason In {"Too small", "Damaged"}
                Nav(reasons.navReasonCodes, "+")
                reasons.txtReason.Text = reason
            Next
            Nav(reasons.navReasonCodes, "Save")
            ' DISTINCT counts reasons, so 3 means none of the three reasons was overwritten.
            Assert.Equal(3, CInt(db.Scalar("SELECT COUNT(DISTINCT Reason) FROM ReasonCodes WHERE Reason IN ('Expired', 'Too small', 'Damaged')")))
        Finally
            ' Clears every reason code, including ones other tests left, whether or not the test
            ' passed.
            db.Scalar("DELETE FROM ReasonCodes")
        End Try
    End Sub

    <Fact>
    Public Sub AReasonTypedAndSavedWithoutLeavingItsBoxIsStored()
        Try
            Dim reasons = Host(New ucReasonCode With {.mainform = New MainScreen()})
            Nav(reasons.navReasonCodes, "+")
            ' Typed into the box, which is not left before Save.
            Dim box = reasons.txtReason.Controls(0)
            box.Focus()
            box.Text = "Scratched"
            Nav(reasons.navReasonCodes, "Save")
            Assert.Equal("Scratched", Value("SELECT Reason FROM ReasonCodes"))
        Finally
            db.Scalar("DELETE FROM ReasonCodes")
        End Try
    End Sub

    <Fact>
    Public Sub ASlideShowImageIsAdded()
        Dim uc = Setup()
        closer.OnOpen(Of frmSlideShow)(Function(f)
                                           Nav(f.navSlideShow, "+")
                                           f.txtDescription.Text = "Summer sale"
                                           ' A small in-memory bitmap is enough to give the image
                                           ' field bytes to store.
                                           f.imgimage.Image = New Bitmap(8, 8)
                                           Nav(f.navSlideShow, "Save")
                                           Return True
                                       End Function)
        Click(Field(uc, "MetroButton5"))
        ' Casting to Byte() fails if the image column is NULL, so the length check also proves an
        ' image was stored.
        Assert.True(CType(db.Scalar("SELECT image FROM SlideShow WHERE Description = 'Summer sale'"), Byte()).Length > 0)
    End Sub

    <Fact>
    Public Sub AMenuKeyWithColourAndImageIsCopiedToAnotherAndTheTouchRegisterShowsBoth()
        ' A real 4×4 PNG on disk is needed, because the key's image is chosen through a file
        ' dialog.
        Dim picture = IO.Path.Combine(IO.Path.GetTempPath(), "calnelix-key-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Bitmap(4, 4)
            b.Save(picture, Imaging.ImageFormat.Png)
        End Using
        ' The handler matches the platform's private dialog form, reads its owner field to get the
        ' FileDialog, then sets the private file-name box to the PNG's path and presses its Open
        ' button.
        Dim dialogForm = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic)
        closer.OnOpen(Of Form)(Function(d)
                                   Dim dialog = dialogForm.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                                   Dim part = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                                   CType(part("fileNameComboBox"), ComboBox).Text = picture
                                   CType(part("openSaveButton"), Button).PerformClick()
                                   Return False
                               End Function, dialogForm)
        Dim uc = Host(New ucMenuSetup With {.mainform = New MainScreen()})
        Click(uc.cmdMenuSetup)
        Dim page As Object = uc.Panel1.Controls(0)
        ' The first two keys of the first page become source and target; both are Object, so their
        ' members are late-bound.
        Dim source As Object = page.Items(0).SubItems(0), target As Object = page.Items(0).SubItems(1)
        Click(source)
        uc.txtDescription.Text = "Tea"
        uc.ColorPickerButton1.SelectedColor = Color.SeaGreen
        Click(Field(uc, "cmdImage"))
        ' MetroButton1 saves the edited source key.
        Click(Field(uc, "MetroButton1"))
        ' Right-click the key, Copy; right-click the other, Paste.
        uc.Metro_MouseDown(source, EventArgs.Empty)
        uc.CopyDetailsToolStripMenuItem.PerformClick()
        uc.Metro_MouseDown(target, EventArgs.Empty)
        uc.PasteDetailsToolStripMenuItem.PerformClick()
        Assert.Empty(closer.Shown)
        ' The key's control Name holds its IDNum in MenuButtons.
        Dim id = New SqlParameter("@id", CInt(target.Name))
        Assert.Equal("Tea", Value("SELECT Description FROM MenuButtons WHERE IDNum = @id", id))
        Assert.NotEqual("", Value("SELECT Image FROM MenuButtons WHERE IDNum = @id", New SqlParameter("@id", CInt(target.Name))))
        IO.File.Delete(picture)

        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = False
        Dim reg As New FrmInvoiceTouch
        reg.Show()
        Application.DoEvents()
        ' Keys are gathered from every visible child of Panel4 whose first control is a tile
        ' panel, taking the tiles of that panel's first item container. Exactly two "Tea" tiles
        ' means source and copy.
        Dim keys = reg.Panel4.Controls.Cast(Of Control)().Where(Function(c) c.Visible AndAlso c.Controls.Count > 0 AndAlso TypeOf c.Controls(0) Is DevComponents.DotNetBar.Metro.MetroTilePanel).
            SelectMany(Function(c) CType(CType(c.Controls(0), DevComponents.DotNetBar.Metro.MetroTilePanel).Items(0), DevComponents.DotNetBar.ItemContainer).SubItems.Cast(Of DevComponents.DotNetBar.Metro.MetroTileItem)()).
            Where(Function(k) k.TitleText = "Tea").ToList()
        Assert.Equal(2, keys.Count)
        Assert.All(keys, Sub(k)
                             ' Colours are compared by ARGB value, because Color equality also
                             ' compares whether a colour is named.
                             Assert.Equal(Color.SeaGreen.ToArgb(), k.TileStyle.BackColor.ToArgb())
                             Assert.NotNull(k.TileStyle.BackgroundImage)
                         End Sub)
        reg.Close()
    End Sub

    <Fact>
    Public Sub ASubMenuTypedIntoTheSubMenuGridsNewRowIsSaved()
        ' Counted before, so exactly one new row can be checked even if the table already has
        ' rows.
        Dim before = CInt(Value("SELECT COUNT(*) FROM SubMenu"))
        Dim uc = Host(New ucMenuSetup With {.mainform = New MainScreen()})
        Click(uc.cmdSubSetup)
        ' The user clicks the grid's add-new line under the Description heading and types.
        Dim g As DataGridView = uc.C1TrueDBGrid1
        g.Focus()
        ' The current cell is put on the add-new row, in the column bound to Description, as a
        ' user clicking that line would.
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Description").Index)
        g.BeginEdit(True)
        g.EditingControl.Text = "Syrups"
        ' Ending the edit turns the add-new line into a real row before cmdUpdateSubMenu saves.
        g.EndEdit()
        Click(uc.cmdUpdateSubMenu)
        Assert.Equal(before + 1, CInt(Value("SELECT COUNT(*) FROM SubMenu")))
        Assert.Equal("1", Value("SELECT COUNT(*) FROM SubMenu WHERE Description = 'Syrups'"))
    End Sub

    <Fact>
    Public Sub UpdateGridWithTheAddNewLineCurrentSavesTheNewRowsAndShowsThem()
        Dim faults As New List(Of Exception)
        ' Exceptions thrown in UI event handlers while messages are pumped go to
        ' Application.ThreadException; they are collected so the test can demand that none
        ' occurred.
        Dim record As New Threading.ThreadExceptionEventHandler(Sub(s, e) faults.Add(e.Exception))
        AddHandler Application.ThreadException, record
        Try
            Dim uc = Host(New ucMenuSetup With {.mainform = New MainScreen()})
            Click(uc.cmdSubSetup)
            Dim g As DataGridView = uc.C1TrueDBGrid1
            g.Focus()
            ' Each row is typed on the add-new line and ended with Enter, which leaves the add-new line current.
            For Each name In {"Teas", "Juices"}
                g.CurrentCell = g.Rows(g.NewRowIndex).Cells(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Description").Index)
                g.BeginEdit(True)
                g.EditingControl.Text = name
                ' The grid's private ProcessEnterKey is called to act as the Enter key. It commits
                ' the row and leaves the add-new line current again for the next name.
                GetType(DataGridView).GetMethod("ProcessEnterKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(g, {Keys.Enter})
                Application.DoEvents()
            Next
            Click(uc.cmdUpdateSubMenu)
            Assert.Equal("2", Value("SELECT COUNT(*) FROM SubMenu WHERE Description IN ('Teas', 'Juices')"))
            ' After saving, the grid's real rows (the add-new line excluded) must match the
            ' dataset's SubMenu rows, so saved rows are not lost from view.
            Assert.Equal(uc.POSDataSet.SubMenu.Rows.Count, g.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Empty(faults)
        Finally
            ' Removed in Finally, so the handler does not outlive the test.
            RemoveHandler Application.ThreadException, record
        End Try
    End Sub

    <Fact>
    Public Sub AMenuKeyOpensASubMenuSetUpOnTheSubMenuPageAtTheTouchRegister()
        Dim uc = Host(New ucMenuSetup With {.mainform = New MainScreen()})
        Click(uc.cmdSubSetup)
        ' The sub menu is added through the binding source, with Description set on the new bound
        ' row.
        uc.SubMenuBindingSource.AddNew()
        CType(uc.SubMenuBindingSource.Current, DataRowView)("Description") = "Milks"
        Click(uc.cmdUpdateSubMenu)
        Dim subId = Value("SELECT SubId FROM SubMenu WHERE Description = 'Milks'")
        ' The grid's Row is moved to the new SubId's position, so cmdSelectSubMenu opens that sub
        ' menu's keys in Panel7.
        uc.C1TrueDBGrid1.Row = uc.SubMenuBindingSource.Find("SubId", CInt(subId))
        Click(uc.cmdSelectSubMenu)
        Dim subKey As Object = CType(uc.Panel7.Controls(0), DevComponents.DotNetBar.Metro.MetroTilePanel).Items(0).SubItems(0)
        Click(subKey)
        uc.txtDescription.Text = "Oat milk"
        Click(Field(uc, "MetroButton1"))
        Click(uc.cmdMenuSetup)
        Dim page As Object = uc.Panel1.Controls(0)
        Dim key As Object = page.Items(0).SubItems(0)
        Click(key)
        uc.txtDescription.Text = "Latte"
        ' ChkSub and txtSub1 link the Latte key to the sub menu by its SubId.
        uc.ChkSub.Checked = True
        uc.txtSub1.Text = subId
        Click(Field(uc, "MetroButton1"))
        Assert.Empty(closer.Shown)
        ' ButtonId 1 is the first key of the sub menu, the one named "Oat milk" above.
        Assert.Equal("Oat milk", Value("SELECT Description FROM SubMenuButtons WHERE SubMenuID = @s AND ButtonId = 1", New SqlParameter("@s", subId)))

        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = False
        Dim reg As New FrmInvoiceTouch
        reg.Show()
        Application.DoEvents()
        Dim latte = reg.Panel4.Controls.Cast(Of Control)().Where(Function(c) c.Visible AndAlso c.Controls.Count > 0 AndAlso TypeOf c.Controls(0) Is DevComponents.DotNetBar.Metro.MetroTilePanel).
            SelectMany(Function(c) CType(CType(c.Controls(0), DevComponents.DotNetBar.Metro.MetroTilePanel).Items(0), DevComponents.DotNetBar.ItemContainer).SubItems.Cast(Of DevComponents.DotNetBar.Metro.MetroTileItem)()).
            First(Function(k) k.TitleText = "Latte")
        ' The key's click handler is invoked directly; it must fill panelSubMenu, whose first tile
        ' should be the sub key.
        reg.MenuButton_Click(latte, EventArgs.Empty)
        Dim shown = CType(CType(reg.panelSubMenu.Controls(0), DevComponents.DotNetBar.Metro.MetroTilePanel).Items(0), DevComponents.DotNetBar.ItemContainer).SubItems
        Assert.Equal("Oat milk", CType(shown(0), DevComponents.DotNetBar.Metro.MetroTileItem).TitleText)
        reg.Close()
    End Sub

    <Fact>
    Public Sub AMessageIsLeftForATerminal()
        Dim uc = Host(New ucMessaging With {.mainform = New MainScreen()})
        ' The first terminal in the list gets the message; its first column's text is used below
        ' as the Terminal key.
        uc.cmboTerminal.SelectedIndex = 0
        uc.TextBox1.Text = "Don't forget the float"
        Click(uc.cmdsave)
        Assert.Empty(closer.Shown)
        Dim terminal = New SqlParameter("@t", uc.cmboTerminal.Columns(0).Text)
        ' Shown = 0 is the state of a message that has not yet been displayed at its terminal.
        Assert.Equal("Don't forget the float", Value("SELECT Message FROM TerminalMessage WHERE Terminal = @t AND Shown = 0", terminal))
    End Sub

    <Fact>
    Public Sub DeletingAMessageWhenNoneIsListedOrSavingADiscountCodeWithTheDatabaseUnreachableShowsTheError()
        ' With the table empty, pressing cmdreport must show exactly one message and nothing else.
        db.Scalar("DELETE FROM TerminalMessage")
        Dim uc = Host(New ucMessaging With {.mainform = New MainScreen()})
        Click(uc.cmdreport)
        Assert.Equal(1, closer.Shown.Count)
        Dim discounts = Host(New ucDiscountCodes With {.mainform = New MainScreen()})
        Nav(discounts.navDiscountDescription, "+")
        discounts.txtDiscountDescription.Text = "Staff"
        ' Port 1 on the local machine, with a 2-second connect timeout, gives a quick connection
        ' failure; the save must show one more message, two in all.
        discounts.DiscountDescriptionTableAdapter.Connection.ConnectionString = "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa;Connect Timeout=2"
        Nav(discounts.navDiscountDescription, "Save")
        Assert.Equal(2, closer.Shown.Count)
    End Sub

    <Fact>
    Public Sub TheSetupScreensCloseTheirWaitFormWhenTheDatabaseCannotBeReached()
        Dim main As New MainScreen()
        ' Set through the indexer before any panel is hosted, so every panel below fails to load
        ' its data.
        CalneLix.My.MySettings.Default("POSConnectionString") = "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa;Connect Timeout=2"
        ' The wait form is shown before each panel. Each failing load must close it, otherwise one
        ' would still be open at the check that follows.
        main.ShowWaitingForm()
        Host(New ucDiscountCodes With {.mainform = main})
        Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
        main.ShowWaitingForm()
        Host(New ucMessaging With {.mainform = main})
        Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
        main.ShowWaitingForm()
        Dim levels = Host(New ucSecurityLevels With {.mainform = main})
        Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
        main.ShowWaitingForm()
        Host(New ucVendor With {.mainform = main})
        Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
        ' Saving the levels shows the error too.
        Click(levels.cmdedit)
        ' Five messages in all: one for each of the four failed loads and one for the failed save.
        Assert.Equal(5, closer.Shown.Count)
    End Sub

    <Fact>
    Public Sub TheFirstTimeWizardSavesTheRegisterTypeLocationAndTendersThenIsNotShownAgain()
        ' A first start (no user.config) shows the wizard.
        Assert.Equal("True", CStr(CalneLix.My.MySettings.Default.Properties("FirstTimeScreen").DefaultValue))
        ' Forced to True so the wizard runs as on a first start, whatever the restored settings
        ' hold.
        CalneLix.My.MySettings.Default.FirstTimeScreen = True
        Dim f As New frmFirstTime
        f.Show()
        Application.DoEvents()
        ' PictureBox3 picks the register type that the wizard saves as ClassicV2, as asserted
        ' below.
        Click(f.PictureBox3)
        Click(Field(f, "cmdNextMain"))
        f.chkUseReturnCode.Checked = True
        Click(Field(f, "cmdNext"))
        ' The location is entered on the bound row, as on the settings panel.
        CType(f.LocationInfoBindingSource.Current, DataRowView)("LocationName") = "First Shop"
        Click(Field(f, "MetroButton3"))
        Click(Field(f, "MetroButton5"))
        f.UTCHECK.Checked = False
        ' MetroButton7 ends the wizard. It must save everything, hide the form and clear
        ' FirstTimeScreen so the wizard is not shown at the next start.
        Click(Field(f, "MetroButton7"))
        Assert.Empty(closer.Shown)
        Assert.False(f.Visible)
        Assert.True(CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2)
        Assert.True(CalneLix.My.MySettings.Default.UseReasonCodes)
        Assert.Equal("First Shop", Value("SELECT LocationName FROM LocationInfo"))
        Assert.False(CalneLix.My.MySettings.Default.TenderSetting_Check_UseTender)
        Assert.False(CalneLix.My.MySettings.Default.FirstTimeScreen)
    End Sub

    <Fact>
    Public Sub TheCalendarKeepsAnAppointmentTheCalculatorAddsUpAndSystemInfoShowsTheMachine()
        Dim cal = Host(New ucCalendar With {.mainform = New MainScreen()})
        cal.txtSubject.Text = "Stock count"
        ' Adding an appointment must both write a Schedule row and show one row in the grid's
        ' table.
        Click(cal.cmdAdd)
        Assert.Equal("Stock count", Value("SELECT Subject FROM Schedule"))
        Assert.Equal(1, CType(cal.C1TrueDBGrid1.DataSource, DataTable).Rows.Count)
        Dim calc = Host(New ucCalculator With {.mainform = New MainScreen()})
        ' Each number is typed and added, so 12.50 + 7.25 gives a running total of 19.75.
        For Each n In {"12.50", "7.25"}
            calc.txtNumber.Text = n
            Click(calc.cmdAdd)
        Next
        ' The expected total is formatted with N2 in the current culture, as the label is, so the
        ' check holds on any culture.
        Assert.Equal((19.75).ToString("N2"), calc.lblTotal.Text)
        Dim info = Host(New ucSystemInfo With {.mainform = New MainScreen()})
        ' Only the machine name is checked, since the rest of the details depend on the PC.
        Assert.Contains(Environment.MachineName, info.lblDetails.Text)
    End Sub
End Class
