Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' The touch register as the Register tile opens it (RegisterSetupClassicMode off), driven through
''' its menu keys, item box and buttons; the tender screen is answered by a timer, as a cashier would.
''' </summary>
<Collection("Database")>
Public Class TouchRegisterTests
    Implements IDisposable
    ''' <summary>
    ''' Shared database from the "Database" collection; its Scalar is used both to run statements
    ''' and to read single values.
    ''' </summary>
    Private ReadOnly db As Database
    ''' <summary>
    ''' Holds the value of each setting the constructor or a test changes, read before any change so
    ''' Dispose can write it back. A test that sets a setting missing from this list leaks it into
    ''' later tests.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Holds the timers from Answer and PickCustomer, which keep firing after a test body returns
    ''' unless Dispose stops them.
    ''' </summary>
    Private ReadOnly timers As New List(Of Timer)
    ''' <summary>
    ''' Forms open before the test starts, so Dispose leaves them alone and disposes only what this
    ''' test opened.
    ''' </summary>
    Private ReadOnly openBefore As New List(Of Form)

    Public Sub New(db As Database)
        Me.db = db
        ' Taken first, before this test opens any form.
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        For Each name In {"RegisterSetupClassicMode", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword", "ShowOrderType", "TouchServer_Show_DineIn", "TouchServer_Show_TakeOut",
                          "TouchServe_Setup_PageRow", "TouchServe_Setup_PageColumn", "TouchServe_Setup_MenuRow", "TouchServe_Setup_MenuColumn", "UseOPOS", "ReceiptSetup_UseReport1", "PrinterSetupPrinter1", "RegisterSetup_UseSearchForInvoice", "InvoiceSetupTemplate", "TenderSetting_FoodStamp_UseTender", "ReceiptSetup_UseReport15", "PrinterSetupPrinter15"}
            ' The settings indexer looks each name up, so every name here must exist among the
            ' application settings or the constructor throws.
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = False
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        CalneLix.My.MySettings.Default.ShowOrderType = True
        CalneLix.My.MySettings.Default.TouchServer_Show_DineIn = True
        CalneLix.My.MySettings.Default.TouchServer_Show_TakeOut = True
        CalneLix.My.MySettings.Default.TouchServe_Setup_PageRow = "1"
        CalneLix.My.MySettings.Default.TouchServe_Setup_PageColumn = "2"
        CalneLix.My.MySettings.Default.TouchServe_Setup_MenuRow = "2"
        CalneLix.My.MySettings.Default.TouchServe_Setup_MenuColumn = "2"
        ' The insert is guarded, so the department is made once and reused by every test that
        ' shares the database; each item added below points at it by name.
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Cafe') INSERT INTO Department (Name, AgeVerify, [Tax Rate1]) VALUES ('Cafe', 0, '1')")
        ' The coffee is taxed and the muffin is not, so tax lands on coffee lines only: one of
        ' each totals 3.62.
        AddItem("T1", "Coffee", 1.5, True)
        AddItem("T2", "Muffin", 2, False)
        ' The first key of the first menu page sells the coffee, set up as the touch setup screen does.
        Dim keys As DataTable = dbConnection.GetMenuPageButtons(CalneLix.My.MySettings.Default.RegisterSetupTerminalNumber, 0)
        ' Binds the first key row of page 0 to T1 with the caption Coffee, and CoffeeKey later
        ' finds the tile by that Tag. The page must already have at least one key row, or Rows(0)
        ' throws.
        dbConnection.UpdateMenuButtonDetails("", CInt(keys.Rows(0)("IDNum")), "T1", "Coffee", "", "", "14", "", "", "", "", "", "Arial", "0", "0", "14", "0", "0", 1, "", "", "", Nothing, False, "", "", "", "")
    End Sub

    ''' <summary>Stops the answering timers, disposes the forms a test left open and puts the settings back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timers are stopped first, so they can't answer forms while those forms are being
        ' disposed below.
        For Each tm In timers
            tm.Dispose()
        Next
        ' Except drops forms that were open before the test. Reverse disposes the latest form
        ' first, so dialogs go before the register that raised them. ToList copies the list
        ' because disposing a form removes it from OpenForms during the loop.
        For Each frm In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            frm.Dispose()
        Next
        For Each setting In saved
            ' Writes the captured values back in memory only; no Save is called here.
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
    End Sub

    Private Sub AddItem(upc As String, name As String, price As Double, taxed As Boolean)
        ' Guarded by UPC, so a second call with an existing code keeps the first row's name, price
        ' and tax flag.
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = @UPC) INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale, SubMenu1) VALUES (@UPC, @Name, 'Cafe', @Price, 1, @Taxed, 0, 0, 0, 0, 0)",
                  New SqlParameter("@UPC", upc), New SqlParameter("@Name", name), New SqlParameter("@Price", price), New SqlParameter("@Taxed", taxed))
    End Sub

    Private Function OpenRegister() As FrmInvoiceTouch
        Dim f As New FrmInvoiceTouch
        ' Show rather than ShowDialog, so the test keeps control. DoEvents lets the form's load
        ' and first paint run before the test touches its controls.
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Scan(f As FrmInvoiceTouch, code As String)
        ' Fills the item box and runs its KeyDown handler with Enter, the same path a scan takes.
        ' A code such as "2*T1" sells two of T1.
        f.txtItemNumber.Text = code
        f.txtItemNumber_KeyDown(f.txtItemNumber, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>The key of the coffee on the menu page shown.</summary>
    Private Shared Function CoffeeKey(f As FrmInvoiceTouch) As DevComponents.DotNetBar.Metro.MetroTileItem
        ' Only a visible tile page is searched, so the key comes from the page currently shown,
        ' and Nothing is returned when no such page is visible. First throws if that page has no
        ' tile tagged T1.
        For Each page As Control In f.Panel4.Controls
            If page.Visible AndAlso page.Controls.Count > 0 AndAlso TypeOf page.Controls(0) Is DevComponents.DotNetBar.Metro.MetroTilePanel Then
                Dim group = CType(CType(page.Controls(0), DevComponents.DotNetBar.Metro.MetroTilePanel).Items(0), DevComponents.DotNetBar.ItemContainer)
                Return CType(group.SubItems.Cast(Of Object).First(Function(i) CType(i, DevComponents.DotNetBar.Metro.MetroTileItem).Tag.ToString = "T1"), DevComponents.DotNetBar.Metro.MetroTileItem)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The column name is joined into the query text as written; only the invoice id goes in as a
    ''' parameter.
    ''' </summary>
    Private Function InvoiceValue(column As String, invoice As Integer) As Object
        Return db.Scalar("SELECT " & column & " FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))
    End Function

    <Fact>
    Public Sub AMenuKeyAndAScannedCodeTenderedInCashSaveTheSaleWithTaxAndPrintTheReceipt()
        ' The test expects a receipt for this printer name to land in TouchRegisterTest.txt in
        ' Documents. The old file is deleted first so stale text can't pass the last check.
        CalneLix.My.MySettings.Default.UseOPOS = True
        CalneLix.My.MySettings.Default.ReceiptSetup_UseReport1 = True
        CalneLix.My.MySettings.Default.PrinterSetupPrinter1 = "TouchRegisterTest"
        Dim receipt As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "TouchRegisterTest.txt")
        If File.Exists(receipt) Then File.Delete(receipt)
        Dim f = OpenRegister()
        Dim key = CoffeeKey(f)
        Assert.Equal("Coffee", key.TitleText)
        ' The handler is called directly with the tile as sender, as a tap would call it.
        f.MenuButton_Click(key, EventArgs.Empty)
        Scan(f, "T2")
        ' To Go sets the order type, which is read back from OrderStatus below.
        f.cmdToGo.PerformClick()
        ' 1.50 taxed at 8.25% (0.12) and 2.00 untaxed.
        Assert.Equal("3.62", f.txtTotal.Text)
        ' Read before tendering, because the screen resets to 0.00 once the sale closes.
        Dim invoice As Integer = f.invoice_id
        Dim change As String = Nothing
        ' Must be registered before cmdTender is clicked, because that click opens the tender
        ' screen this timer answers.
        Answer(Of frmTender)(Function(t)
                                 t.cmd5.PerformClick()
                                 ' The change box may not show yet after the $5 press, and then OK
                                 ' is left unpressed; the lambda returns True only after pressing
                                 ' OK.
                                 If Not t.txtChange.Visible Then Return False
                                 change = t.txtChange.Text
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.cmdTender.PerformClick()
        Assert.Equal("0.00", f.txtTotal.Text)
        f.Close()

        Assert.Equal(3.62D, CDec(InvoiceValue("OrderTotal", invoice)))
        Assert.Equal(0.12D, CDec(InvoiceValue("OrderTax", invoice)))
        Assert.Equal(5D, CDec(InvoiceValue("Cash", invoice)))
        ' 5.00 cash less the 3.62 total leaves 1.38.
        Assert.Equal("1.38", change)
        Assert.Equal("To Go", InvoiceValue("OrderStatus", invoice).ToString)
        Assert.False(CBool(InvoiceValue("OnHold", invoice)))
        ' One detail row for each item sold.
        Assert.Equal(2, CInt(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Contains("Coffee", File.ReadAllText(receipt))
    End Sub

    <Fact>
    Public Sub ACashSaleWithoutOPOSPrintsItsReceiptOnThePdfPrinter()
        CalneLix.My.MySettings.Default.UseOPOS = False
        CalneLix.My.MySettings.Default.ReceiptSetup_UseReport1 = True
        CalneLix.My.MySettings.Default.PrinterSetupPrinter1 = "PDF"
        CalneLix.My.MySettings.Default.InvoiceSetupTemplate = "CashReceipt1"
        ' Kept so PrintedText is handed the moment before this sale's printing could begin.
        Dim started = Date.Now
        Dim f = OpenRegister()
        Scan(f, "T2")
        ' Each tender is paid with the $5 key and its change page closed.
        Dim payFive = Function(t As frmTender)
                          t.cmd5.PerformClick()
                          If Not t.txtChange.Visible Then Return False
                          t.cmdOK.PerformClick()
                          Return True
                      End Function
        Answer(Of frmTender)(payFive)
        ' A printing error's message boxes are closed, so the test fails below instead of waiting on them.
        Answer(Of Form)(Function(m)
                            ' The message box form is matched by type name because its type isn't
                            ' public here. This lambda never returns True.
                            If m.GetType().Name = "MessageBoxForm" Then m.Close()
                            Return False
                        End Function)
        f.cmdTender.PerformClick()
        f.Close()
        ' The receipt's day number and every amount are on the page.
        Dim receipt = PrintedText(started)
        Assert.Contains("DailyNumber: ", receipt)
        ' 5.00 tendered for the untaxed 2.00 muffin leaves 3.00.
        Assert.Contains("Change: 3.00", receipt)
        ' The drinks slip of receipt setup 15 prints with only its first department set.
        db.Scalar("INSERT INTO ReceiptSetup (ReportID, ReportName, DepartmentSortFrom) VALUES (15, 'Drinks', 'Cafe')")
        ' Receipt 1 is turned off so the second page comes from setup 15 alone.
        CalneLix.My.MySettings.Default.ReceiptSetup_UseReport1 = False
        CalneLix.My.MySettings.Default.ReceiptSetup_UseReport15 = True
        CalneLix.My.MySettings.Default.PrinterSetupPrinter15 = "PDF"
        ' Reset so the second check reads only what the second sale printed.
        started = Date.Now
        f = OpenRegister()
        f.chkOverideKitchen.EditValue = False
        Scan(f, "T2")
        Answer(Of frmTender)(payFive)
        f.cmdTender.PerformClick()
        f.Close()
        Assert.Contains("Muffin", PrintedText(started))
    End Sub

    <Fact>
    Public Sub AHeldOrderIsRecalledWithItsLinesAndOrderType()
        Dim f = OpenRegister()
        ' Invoked before the scan, so the muffin is sold with quantity 2: 2 × 2.00 = 4.00, as the
        ' checks after hold and recall show.
        Handler(f, "cmdPlus_Click")
        Scan(f, "T2")
        ' "Here" is stored as OrderStatus and must come back after recall.
        f.cmdHere.PerformClick()
        Dim invoice As Integer = f.invoice_id
        ' Hold saves the invoice with OnHold set and clears the screen to 0.00.
        f.cmdHold.PerformClick()
        Assert.True(CBool(InvoiceValue("OnHold", invoice)))
        Assert.Equal("Here", InvoiceValue("OrderStatus", invoice).ToString)
        Assert.Equal(4D, CDec(InvoiceValue("OrderTotal", invoice)))
        Assert.Equal("0.00", f.txtTotal.Text)
        ' Recall takes the id as text and reloads that same invoice, so invoice_id is unchanged.
        f.RecallInvoice(invoice.ToString)
        Assert.Equal(invoice, f.invoice_id)
        ' Two grid rows for the one sold line; row 1 carries it with quantity 2.
        Assert.Equal(2, f.flexGridInvoice.Rows.Count)
        Assert.Equal(2.0, CDbl(f.flexGridInvoice(1, "quantity")))
        Assert.Equal("4.00", f.txtTotal.Text)
        Assert.Equal("Here", f.InvoiceOrderStatus)
        f.Close()
    End Sub

    <Fact>
    Public Sub ARemovedLineLeavesTheInvoiceAndIsLogged()
        Dim f = OpenRegister()
        ' "2*T1" sells two coffees, 3.00 plus 0.25 tax, and with the 2.00 muffin the total is
        ' 5.25.
        Scan(f, "2*T1")
        Scan(f, "T2")
        Dim invoice As Integer = f.invoice_id
        Assert.Equal("5.25", f.txtTotal.Text)
        ' Row 1 holds the coffee line; it is selected so the remove handler acts on it.
        f.flexGridInvoice.Row = 1
        ' Counted beforehand because RemovedItems keeps rows from earlier tests and runs.
        Dim removed = CInt(db.Scalar("SELECT COUNT(*) FROM RemovedItems WHERE UPCCode = 'T1'"))
        Handler(f, "RadialRemoveItem_Click")
        ' Only the untaxed muffin is left.
        Assert.Equal("2.00", f.txtTotal.Text)
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(removed + 1, CInt(db.Scalar("SELECT COUNT(*) FROM RemovedItems WHERE UPCCode = 'T1'")))
        f.Close()
    End Sub

    <Fact>
    Public Sub EachNewInvoiceTakesTheDaysNextOrderNumberWhichTheTenderShows()
        Dim f = OpenRegister()
        Scan(f, "T2")
        ' The invoice has its daily number once the first line is scanned, and the header shows
        ' it.
        Dim first As Integer = CInt(InvoiceValue("DailyNumber", f.invoice_id))
        Assert.Equal("Order # " & first, f.txtOrderNumber.Text)
        ' Hold clears the sale, so the next scan starts a new invoice.
        f.cmdHold.PerformClick()
        Scan(f, "T2")
        Dim invoice As Integer = f.invoice_id
        ' The held invoice keeps its number, and the next one takes first + 1.
        Assert.Equal(first + 1, CInt(InvoiceValue("DailyNumber", invoice)))
        Dim shown As String = Nothing
        Answer(Of frmTender)(Function(t)
                                 t.cmd5.PerformClick()
                                 If Not t.txtChange.Visible Then Return False
                                 shown = t.lblOrder.Text
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.cmdTender.PerformClick()
        f.Close()
        Assert.Equal("Order # " & (first + 1), shown)
        ' Tendering keeps the number given when the invoice was created.
        Assert.Equal(first + 1, CInt(InvoiceValue("DailyNumber", invoice)))
    End Sub

    <Fact>
    Public Sub TheSearchForInvoiceTileOpensTheSearchBoxWhereANumberRecallsTheInvoice()
        ' Turned off so the search box starts disabled and only the tile enables it.
        CalneLix.My.MySettings.Default.RegisterSetup_UseSearchForInvoice = False
        Dim f = OpenRegister()
        Scan(f, "T2")
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        Assert.False(f.txtSearchInvoice.Enabled)
        Handler(f, "cmdSearchforInv_ItemClick")
        Assert.True(f.txtSearchInvoice.Enabled)
        f.txtSearchInvoice.Text = invoice.ToString
        ' Enter in the search box recalls the typed invoice along with its 2.00 muffin.
        Key(f, "txtSearchInvoice_KeyDown", f.txtSearchInvoice, Keys.Enter)
        Assert.Equal(invoice, f.invoice_id)
        Assert.Equal("2.00", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub RecallShowsWhileTheSaleIsEmptyAndHoldOnceItHasLines()
        Dim f = OpenRegister()
        ' With an empty sale, Recall shows and Hold is hidden; a scanned line swaps them, and
        ' holding swaps them back.
        Assert.True(f.cmdRecall.Visible)
        Assert.False(f.cmdHold.Visible)
        Scan(f, "T2")
        Assert.False(f.cmdRecall.Visible)
        Assert.True(f.cmdHold.Visible)
        f.cmdHold.PerformClick()
        Assert.True(f.cmdRecall.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheDrawerCountTakesOffTheChangeGivenWhichTheInvoiceKeeps()
        ' One count is taken before any sale and one after; their difference is what the sale
        ' added to the drawer.
        Dim counted As New List(Of Double)
        Dim f = OpenRegister()
        ' The first pass (False) only counts; the second pass sells and then counts.
        For Each sale In {False, True}
            If sale Then
                Scan(f, "T2")
                Dim invoice As Integer = f.invoice_id
                Answer(Of frmTender)(Function(t)
                                         t.cmd5.PerformClick()
                                         If Not t.txtChange.Visible Then Return False
                                         t.cmdOK.PerformClick()
                                         Return True
                                     End Function)
                f.cmdTender.PerformClick()
                ' The invoice keeps the 3.00 change: 5.00 less 2.00.
                Assert.Equal(3D, CDec(InvoiceValue("Change", invoice)))
            End If
            Answer(Of frmShiftBalance)(Function(b)
                                           ' ShiftTotal is read from the balance screen, which is
                                           ' then closed so the shift report handler can return.
                                           counted.Add(b.ShiftTotal)
                                           b.Close()
                                           Return True
                                       End Function)
            Handler(f, "cmdShiftReport_ItemClick")
        Next
        f.Close()
        ' 5.00 tendered for 2.00, 3.00 given back: the drawer holds 2.00 more.
        Assert.Equal(2.0, Math.Round(counted(1) - counted(0), 2))
    End Sub

    ''' <summary>Runs a handler of the register, as its control's click does.</summary>
    Private Shared Sub Handler(f As FrmInvoiceTouch, name As String)
        ' Finds a non-public instance handler by name and calls it with the form as sender and
        ' Nothing as the event args. A wrong name makes GetMethod return Nothing, and the call
        ' then throws NullReferenceException.
        GetType(FrmInvoiceTouch).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, Nothing})
    End Sub

    ''' <summary>TestUi.Answer, with its timer stopped when the test ends.</summary>
    Private Sub Answer(Of T As Form)(act As Func(Of T, Boolean))
        ' TestUi.Answer returns the timer that watches for a form of type T; keeping it here lets
        ' Dispose stop it.
        timers.Add(TestUi.Answer(act))
    End Sub

    ' ---- The Electronic Journal tile of the touch register ----

    <Fact>
    Public Sub TheElectronicJournalTileListsTodaysSalesOverTheRegisterAndItsBackKeyReturns()
        Dim f = OpenRegister()
        f.mainform = New MainScreen
        Scan(f, "T2")
        Dim invoice As Integer = f.invoice_id
        Answer(Of frmTender)(Function(t)
                                 t.cmd5.PerformClick()
                                 If Not t.txtChange.Visible Then Return False
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.cmdTender.PerformClick()
        ' Stays False unless the recall screen opens, so the assert shows the journal tile does
        ' not open it.
        Dim recall As Boolean
        Answer(Of frmRecallTouch)(Function(r)
                                      recall = True
                                      r.Close()
                                      Return True
                                  End Function)
        Handler(f, "cmdElectronicJournal_ItemClick")
        Assert.False(recall)
        ' openPanel is private; it holds the panel shown over the register, here the journal, and
        ' is Nothing once that panel closes.
        Dim z = GetType(FrmInvoiceTouch).GetField("openPanel", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim journal = Assert.IsType(Of CalneLix.ucElectronicJournal)(z.GetValue(f))
        ' Reads InvoiceID from every grid row and checks the sale just tendered is among them.
        Assert.Contains(invoice, Enumerable.Range(0, journal.C1TrueDBGrid1.Rows.Count).Select(Function(i) CInt(journal.C1TrueDBGrid1.Item(i, "InvoiceID"))))
        ' Clicking UserControl11 closes the journal, which sets openPanel back to Nothing.
        Click(journal.UserControl11)
        Assert.Null(z.GetValue(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub ACustomerPickedFirstIsSoldToAtThePriceOfTheirLevel()
        ' The bagel costs 3.00 at the base price and 2.50 at level two.
        AddItem("T3", "Bagel", 3, False)
        db.Scalar("UPDATE Inventory SET PriceTwo = 2.5 WHERE UPCCode = 'T3'")
        ' The price level as the Customers screen saves it.
        db.Scalar("INSERT INTO Customers (CompanyName, PriceLevel) VALUES ('Level Two Diner', '2')")
        Dim f = OpenRegister()
        ' The picker timer must exist before the header click opens the customer list.
        timers.Add(PickCustomer("Level Two Diner"))
        Click(f.lblHeaderCustomer)
        ' DialogCloser's answers last only for the Using block, so they close dialogs during the
        ' scan alone.
        Using dialogs As New DialogCloser()
            ' A lookup's error and the not-found screen are closed.
            dialogs.OnOpen(Of Form)(Function(m) True, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
            dialogs.OnOpen(Of frmNotFound)(Function(n) True)
            Scan(f, "T3")
        End Using
        ' The bagel is sold at the customer's level two price, 2.50 instead of 3.00, with no tax.
        Assert.Equal("2.50", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ARecalledSaleKeepsItsCustomerAndItsFoodStampItemsForTheTender()
        AddItem("T5", "Milk", 3.25, False)
        ' Milk is a food stamp item and the muffin is not, so the food stamp total should be 3.25
        ' alone.
        db.Scalar("UPDATE Inventory SET FoodStamp = 1 WHERE UPCCode = 'T5'")
        ' Credit limit 300 is checked on the register after recall.
        db.Scalar("INSERT INTO Customers (CompanyName, CreditLimit, CustomerBalance) VALUES ('Corner Deli', 300, 40)")
        CalneLix.My.MySettings.Default.TenderSetting_FoodStamp_UseTender = True
        Dim f = OpenRegister()
        timers.Add(PickCustomer("Corner Deli"))
        Click(f.lblHeaderCustomer)
        Scan(f, "T5")
        Scan(f, "T2")
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        f.RecallInvoice(invoice.ToString)
        Assert.Equal("Corner Deli", f.lblHeaderCustomer.Text)
        ' Val turns the label into a number, so "300" and "300.00" both become "300".
        Assert.Equal("300", Val(f.lblCreditLimit.Text).ToString)
        ' After recall the tender still sees 3.25 of food stamp items, with the 2.00 muffin left
        ' out.
        Assert.Equal(3.25, FoodStampTotal(f.cmdTender))
        f.Close()
    End Sub
End Class
