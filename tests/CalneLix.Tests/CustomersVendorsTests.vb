Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The customer, tote, check file, vendor, purchase order and receiving panels as their dashboard
''' tiles open them for the signed-in manager, driven through their own handlers.
''' </summary>
<Collection("Database")>
Public Class CustomersVendorsTests
    Implements IDisposable
    Private ReadOnly db As Database
    ''' <summary>
    ''' The dialog callbacks registered with OnOpen run while a handler called by the test is still
    ''' waiting on a modal form. They are registered before the call that opens the form, because
    ''' that call does not return until the form is dealt with.
    ''' </summary>
    Private ReadOnly closer As New DialogCloser()

    ''' <summary>
    ''' xUnit supplies the Database instance through this constructor, and the class belongs to the
    ''' "Database" collection, so its tests run one after another. Each test starts with the
    ''' last-signed-in user setting at ID "1" and password "1234". Tests that sign in someone else
    ''' put these two values back in a Finally block.
    ''' </summary>
    Public Sub New(db As Database)
        Me.db = db
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards. Each
    ''' test's dialog registrations therefore end with that test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
    End Sub

    ''' <summary>Runs a handler of the screen the way its control's event does.</summary>
    Private Shared Sub Handle(target As Object, name As String, Optional e As EventArgs = Nothing)
        ' Looks up the handler by name, public or not, and calls it with the screen as sender,
        ' using EventArgs.Empty when no argument is given. A missing name makes GetMethod return
        ' Nothing, so Invoke fails with a NullReferenceException. An exception inside the handler
        ' arrives wrapped in a TargetInvocationException. DoEvents then pumps queued window
        ' messages before the test reads the screen.
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {target, If(e, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's or ribbon item's own event (OnClick, OnLostFocus...).</summary>
    Private Shared Sub Raise(c As Object, name As String)
        ' Only non-public instance methods are searched, which fits protected On* overrides. The
        ' single EventArgs.Empty argument matches their one-parameter signature. The control
        ' raises the event itself, so its handlers see the control as sender.
        c.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Nav(nav As Control, name As String)
        ' Controls.Find searches nested children too. The first match must exist and be a Button,
        ' or indexing or the cast throws. PerformClick raises Click only when the button can be
        ' selected, that is, when it is visible and enabled.
        CType(nav.Controls.Find(name, True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Row(grid As C1.Win.C1TrueDBGrid.C1TrueDBGrid, col As String, value As String) As Integer
        ' Returns the index of the first row whose cell text equals the value exactly. For
        ' example, if the grid lists customers 41 and 42, Row(grid, "CustomerID", "42") returns 1.
        ' First throws InvalidOperationException when no row matches, which fails the test at the
        ' lookup itself.
        Return Enumerable.Range(0, grid.RowCount).First(Function(i) grid(i, col).ToString = value)
    End Function

    Private Shared Function Rendered(report As C1.C1Report.C1Report) As String
        ' GetTempFileName creates an empty file with a unique name. RenderToFile writes the report
        ' over it as plain text, and the test then searches that text with Assert.Contains.
        Dim file = Path.GetTempFileName()
        report.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Return IO.File.ReadAllText(file)
    End Function

    Private Function AddCustomer(number As String, name As String) As String
        ' SCOPE_IDENTITY comes back as a whole decimal, so ToString gives digits only, such as
        ' "42". That string is compared with grid cell text and is also appended into SQL by the
        ' tests.
        Return db.Scalar("INSERT INTO Customers (CustomerNumber, CompanyName, CustomerBalance, Balance) VALUES (@n, @c, 0, 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", number), New SqlParameter("@c", name)).ToString
    End Function

    <Fact>
    Public Sub ACustomerFoundBySearchIsEditedWithItsZipCodeAndABalanceTheManagerUnlocks()
        Dim id = AddCustomer("C-2801", "Corner Deli")
        ' The second customer is what makes the single row after the "deli" search meaningful: the
        ' wildcard must drop "Harbor Cafe" and keep "Corner Deli", regardless of letter case.
        AddCustomer("C-2802", "Harbor Cafe")
        ' The zip code row lets leaving the billing zip box fill in the city, which is checked
        ' later as CityBill = "Beverly Hills".
        db.Scalar("INSERT INTO US_Zip_Codes (ZipCode, City, State, County, AreaCode) VALUES ('90210', 'Beverly Hills', 'CA', 'Los Angeles', '310')")
        ' A cashier whose level may not change balances signed in last.
        db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked) VALUES ('Cashier', '5678', '4', 0, 0)")
        ' The cashier has level 4, so clearing the level-four flag on row 40 is what leaves the
        ' balance read-only, captured below as locked. The Finally block sets the flag back to 1
        ' because later tests use the same database.
        db.Scalar("UPDATE SecurityLevels SET SecurityLevelFour = 0 WHERE IDForm = 40")
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = db.Scalar("SELECT IDNumber FROM Users WHERE Name = 'Cashier'").ToString
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "5678"
        Try
            Dim uc = Host(New CalneLix.ucCustomers With {.mainform = New CalneLix.MainScreen})
            uc.Shown()
            ' The customer list loads on a background worker, so the grid is filtered only after
            ' the worker has finished.
            WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
            uc.txtWildCard.Text = "deli"
            Assert.Equal(1, uc.GridCustomers.RowCount)
            uc.GridCustomers.Row = 0
            Dim locked As Boolean
            ' The manager's password answers the override the balance asks for, while the customer screen waits.
            Dim overrider As New DialogCloser()
            overrider.OnOpen(Of CalneLix.frmSecurityOverride)(Function(f)
                                                                  f.cmboUserName.Text = "Manager"
                                                                  f.txtPassword.Text = "1234"
                                                                  f.cmdOK.PerformClick()
                                                                  Return False
                                                              End Function)
            ' The callback records whether the balance box is read-only before the double-click,
            ' which should ask for the override. If the box is still read-only afterwards, the
            ' callback returns without saving, and the balance check at the end fails. Otherwise
            ' it enters 25 and saves with NavUpdate.
            closer.OnOpen(Of CalneLix.frmCustomerInput)(Function(f)
                                                            f.txtZipCodeBill.Text = "90210"
                                                            ' The text box never really gets focus here, so its
                                                            ' LostFocus handling is raised directly to run the
                                                            ' zip lookup.
                                                            Raise(f.txtZipCodeBill, "OnLostFocus")
                                                            locked = f.numCustomerBalance.ReadOnly
                                                            Raise(f.numBalance, "OnDoubleClick")
                                                            If f.numCustomerBalance.ReadOnly Then Return True
                                                            f.numCustomerBalance.Text = "25"
                                                            Nav(f.MetroNavigation1, "NavUpdate")
                                                            Return True
                                                        End Function)
            ' The edit form and the override both open inside this call. By the time it returns,
            ' the callbacks have already run and locked has been set.
            Handle(uc, "cmdEditCustomer_Click")
            overrider.Dispose()
            Assert.True(locked)
        Finally
            ' The flag and the settings are restored even when the body throws, so other tests
            ' keep the manager sign-in and the level-four flag at 1.
            db.Scalar("UPDATE SecurityLevels SET SecurityLevelFour = 1 WHERE IDForm = 40")
            CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
            CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        End Try
        ' The database checks run after the Finally block, so the restored state does not depend
        ' on them passing.
        Assert.Equal("Beverly Hills", db.Scalar("SELECT CityBill FROM Customers WHERE CustomerID = " & id))
        Assert.Equal(25D, CDec(db.Scalar("SELECT CustomerBalance FROM Customers WHERE CustomerID = " & id)))
    End Sub

    <Fact>
    Public Sub AuthorizedPurchasersPONumbersAndBuyDownsAreKeptForTheCustomer()
        Dim id = AddCustomer("C-2803", "Bay Grocers")
        ' Both items are in the "Spreads" category: the jam is entered by its code, and the honey
        ' is picked by category through the order form.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand, Category) VALUES ('2803001', 'Test Jam', 4.00, 2, 5, 'Spreads'), ('2803002', 'Test Honey', 6.00, 3, 5, 'Spreads')")
        Using frm As New CalneLix.frmCustomerInput
            ' The filter limits the binding source to the new customer, for example "Customerid
            ' =42", so the form opens on that record.
            frm.CustomersBindingSource.Filter = "Customerid =" & id
            frm.Show()
            Application.DoEvents()
            ' Each tab is selected before its controls are used: tab 1 for purchasers, tab 2 for
            ' PO numbers, tab 3 for buy-downs.
            frm.MetroTabControl1.SelectedIndex = 1
            frm.txtAuthPurchaser.Text = "Pat O'Neil"
            Raise(frm.cmdenrollpurchaser, "OnClick")
            frm.MetroTabControl1.SelectedIndex = 2
            frm.txtPONumber.Text = "PO-77"
            frm.txtPOAmount.Text = "150"
            Raise(frm.cmdSavePO, "OnClick")
            frm.MetroTabControl1.SelectedIndex = 3
            ' One item typed by its code at its own price less a buy-down...
            frm.txtUPC_BuyDown.Text = "2803001"
            ' Pressing Enter in the code box looks up the item, and the description check proves
            ' the lookup found it.
            Handle(frm, "txtUPC_BuyDown_KeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal("Test Jam", frm.txtItemDescription_BuyDown.Text)
            frm.txtAmount_BuyDown.Text = "3.25"
            ' Enter in the amount box stores the buy-down of 3.25, which is checked later in the
            ' BuyDown table.
            Handle(frm, "txtAmount_BuyDown_KeyDown", New KeyEventArgs(Keys.Enter))
            ' ...and the other chosen by category in the order form.
            closer.OnOpen(Of CalneLix.frmOrderForm)(Function(f)
                                                        f.cmboCat.Text = "Spreads"
                                                        f.Button1.PerformClick()
                                                        f.C1TrueDBGrid3(Row(f.C1TrueDBGrid3, "Item Number", "2803002"), 4) = 1
                                                        f.MetroButton2.PerformClick()
                                                        Return False
                                                    End Function)
            Handle(frm, "MetroButton1_Click")
            ' Two lines are expected: the jam entered by code and the honey from the order form.
            Assert.Equal(2, frm.C1TrueDBGrid3.RowCount)
            frm.C1TrueDBGrid3.Row = Row(frm.C1TrueDBGrid3, "UPCCode", "2803002")
            ' Removing the honey's line must delete its row. The count check below covers every
            ' customer, not only this one.
            Raise(frm.cmdRemove_BuyDown, "OnClick")
        End Using
        ' The column name AuthorizedPurcahser is spelled as it stands in the table.
        Assert.Equal("Pat O'Neil", db.Scalar("SELECT AuthorizedPurcahser FROM AuthPurchaser WHERE CustomerID = " & id))
        Assert.Equal(150D, CDec(db.Scalar("SELECT Amount FROM PONumbers WHERE PONumber = 'PO-77' AND CustomerID = " & id)))
        Assert.Equal(3.25D, CDec(db.Scalar("SELECT Amount FROM BuyDown WHERE UPCCode = '2803001' AND CustomerID = " & id)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM BuyDown WHERE UPCCode = '2803002'")))
    End Sub

    <Fact>
    Public Sub ACustomersPurchaseHistoryListsTheSaleAndReprintsItsReceipt()
        Dim id = AddCustomer("C-2804", "Hill Diner")
        ' The sale is dated two hours back, so it falls inside the yesterday-to-tomorrow search
        ' even just after midnight. For example, at 00:30 it is dated 22:30 yesterday, and the
        ' range still starts at yesterday. Its total of 12.34 is what the reprinted receipt must
        ' show.
        Dim invoice = db.Scalar("INSERT INTO Invoices (UserID, CustomerID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, Change, Discount, ReturnAmount, Type, OnHold) VALUES (1, @c, DATEADD(hour, -2, GETDATE()), 12.34, 0, 12.34, 12.34, 0, 0, 0, 'Sale', 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", id)).ToString
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'Test Pie', 1, 12.34)", New SqlParameter("@i", invoice))
        Dim uc = Host(New CalneLix.ucCustomers With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.GridCustomers.Row = Row(uc.GridCustomers, "CustomerID", id)
        ' Opening the history view starts background work, so the dates are set only after the
        ' worker is idle.
        Handle(uc, "RadialCustHistory_Click")
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.C1DateEdit1.Value = Today.AddDays(-1)
        uc.C1DateEdit2.Value = Today.AddDays(1)
        Raise(uc.cmdCustHistSearch, "OnClick")
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.GridHistory.Row = Row(uc.GridHistory, "InvoiceID", invoice)
        Raise(uc.cmdPrintReceipt, "OnClick")
        ' Assert.Same requires the preview to show that exact report object, not a copy.
        Assert.Same(uc.C1Report1, uc.C1PrintPreviewControl1.Document)
        Assert.Contains("12.34", Rendered(uc.C1Report1))
    End Sub

    <Fact>
    Public Sub TheCustomerPickerFindsACustomerByNameAndHandsItBack()
        Dim id = AddCustomer("C-2811", "Lakeside Bistro")
        ' WorkOrder is set before Show so the form loads with it in place.
        Using frm As New CalneLix.frmCustomerList With {.WorkOrder = True}
            frm.Show()
            WaitWhile(Function() frm.BackgroundWorker1.IsBusy)
            frm.txtWildCard.Text = "lakeside"
            Assert.Equal(1, frm.C1TrueDBGrid1.RowCount)
            frm.C1TrueDBGrid1.Row = 0
            ' The double-click handler is what hands the choice back, through CustomerID and
            ' customername.
            Handle(frm, "C1TrueDBGrid1_DoubleClick")
            Assert.Equal(id, frm.CustomerID)
            Assert.Equal("Lakeside Bistro", frm.customername)
        End Using
    End Sub

    <Fact>
    Public Sub TotesReceivedAreAddedToTheCustomersCount()
        ' The test runs with LicensedVersion set to 3 and puts it back to 1 in Finally, whatever
        ' the result.
        CalneLix.My.MySettings.Default.LicensedVersion = 3
        Try
            Dim id = AddCustomer("C-2805", "Tote Market")
            db.Scalar("UPDATE Customers SET Totes = 2 WHERE CustomerID = " & id)
            Dim uc = Host(New CalneLix.ucTotes With {.mainform = New CalneLix.MainScreen})
            uc.Shown()
            ' The customer starts with 2 totes. Receiving 3 must store the sum, 2 + 3 = 5, rather
            ' than replacing the count with 3.
            uc.C1TrueDBGrid1(Row(uc.C1TrueDBGrid1, "CustomerID", id), "TotesReceived") = "3"
            uc.cmdedit.PerformClick()
            Assert.Equal(5.0, CDbl(db.Scalar("SELECT Totes FROM Customers WHERE CustomerID = " & id)))
        Finally
            CalneLix.My.MySettings.Default.LicensedVersion = 1
        End Try
    End Sub

    <Fact>
    Public Sub ACheckMarkedClearedInTheCheckFileIsSaved()
        db.Scalar("INSERT INTO Checks (CheckDate, CheckNumber, Name, Amount, Cleared) VALUES (GETDATE(), '2806', 'Test Payer', 40, 0)")
        Dim uc = Host(New CalneLix.ucCheckFile With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        ' The cell is set to True before saving, and the database must then show Cleared as true
        ' for check number 2806.
        uc.GridHistory(Row(uc.GridHistory, "CheckNumber", "2806"), "Cleared") = True
        uc.cmdsave.PerformClick()
        Assert.True(CBool(db.Scalar("SELECT Cleared FROM Checks WHERE CheckNumber = '2806'")))
    End Sub
    <Fact>
    Public Sub AVendorAndASalesRepAreAddedAndTheVendorsReceivingHistoryPrints()
        Dim uc = Host(New CalneLix.ucVendor With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        ' The vendor screen's add button is reached through cmdAddCustomer, and the record is then
        ' added and saved through MetroNavigation1.
        Raise(uc.cmdAddCustomer, "OnClick")
        Nav(uc.MetroNavigation1, "NavAdd")
        uc.txtName.Text = "Test Creamery"
        Nav(uc.MetroNavigation1, "NavUpdate")
        ' Selecting the sales-rep ribbon item switches to the second set of entry boxes, with its
        ' own navigation control MetroNavigation2 and name box txtName1.
        uc.RibbonSalesRep.Selected = True
        Nav(uc.MetroNavigation2, "NavAdd")
        uc.txtName1.Text = "Rep Ray"
        Nav(uc.MetroNavigation2, "NavUpdate")
        Dim vendor = db.Scalar("SELECT VendorID FROM Vendors WHERE Name = 'Test Creamery'").ToString
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM SalesReps WHERE Name = 'Rep Ray'")))
        ' The receiving record is written directly with today's date and RecordStatus 1. A history
        ' search from today to today must find it, and its invoice number must appear in the
        ' printed receipt.
        Dim received = db.Scalar("INSERT INTO Receiving (VendorID, VendorName, ReceivedDate, InvoiceNumber, ItemQty, Total, RecordStatus) VALUES (@v, 'Test Creamery', GETDATE(), 'INV-2808', 4, 10, 1); SELECT SCOPE_IDENTITY()", New SqlParameter("@v", vendor)).ToString
        db.Scalar("INSERT INTO Receiving_Items (IDReceived, PLU, QTY, Price, Cost) VALUES (@r, '2808001', 4, 4, 2.5)", New SqlParameter("@r", received))
        ' The vendor row is selected first because the history search runs for the selected
        ' vendor.
        uc.GridVendor.Row = Row(uc.GridVendor, "Name", "Test Creamery")
        uc.C1DateEdit1.Value = Today
        uc.C1DateEdit2.Value = Today
        Raise(uc.cmdHistSearch, "OnClick")
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.GridHistory.Row = Row(uc.GridHistory, "IDReceived", received)
        Raise(uc.cmdPrintReceipt, "OnClick")
        Assert.Contains("INV-2808", Rendered(uc.C1Report1))
    End Sub

    <Fact>
    Public Sub APurchaseOrderIsPrintedEditedAndDeleted()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Oat Mill')")
        ' The vendor ID is found with a subquery on the vendor name, so the order belongs to the
        ' vendor just inserted.
        Dim order = db.Scalar("INSERT INTO PurchaseOrder (VendorID, OrderDate, PO, ItemQty, OrderTotal, Received) VALUES ((SELECT VendorID FROM Vendors WHERE Name = 'Test Oat Mill'), GETDATE(), 'PO-2809', 3, 7.5, 0); SELECT SCOPE_IDENTITY()").ToString
        db.Scalar("INSERT INTO PurchaseOrderDetails (OrderID, ProductID, ItemDescription, Qty, Cost, UnitPrice, Tax, AvgCost) VALUES (@o, '2809001', 'Test Oats', 3, 2.5, 4, 0, 2.5)", New SqlParameter("@o", order))
        Dim uc = Host(New CalneLix.ucPurchaseOrder With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        uc.C1TrueDBGrid1.Row = Row(uc.C1TrueDBGrid1, "InvoiceId", order)
        ' The printed order must name both the line's item and the vendor, so the report combines
        ' detail and header data.
        uc.cmdreport.PerformClick()
        Dim text = Rendered(uc.C1Report1)
        Assert.Contains("Test Oats", text)
        Assert.Contains("Test Oat Mill", text)
        ' Opened again, its line gets a new price; then the whole order is deleted.
        Handle(uc, "cmdedit_Click")
        ' Row 0 of the flex grid is its header, so row 1 is the order's only line.
        uc.C1FlexGrid2.Row = 1
        Handle(uc, "cmdEditItem_Click")
        uc.txtNewPriceE.Text = "4.50"
        Handle(uc, "cmsaveEditPrice_Click")
        ' The new price replaces UnitPrice on the stored line, 4 becoming 4.5.
        Assert.Equal(4.5D, CDec(db.Scalar("SELECT UnitPrice FROM PurchaseOrderDetails WHERE OrderID = " & order)))
        Handle(uc, "cmdDelete_Click")
        ' Deleting the order must remove both the header row and its detail lines.
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM PurchaseOrder WHERE InvoiceID = " & order)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM PurchaseOrderDetails WHERE OrderID = " & order)))
    End Sub

    <Fact>
    Public Sub AnOpenedPurchaseOrderShowsItsTotalsAndIsSavedWithItsQuantity()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Barley Mill')")
        Dim order = db.Scalar("INSERT INTO PurchaseOrder (VendorID, OrderDate, PO, ItemQty, OrderTotal, Received) VALUES ((SELECT VendorID FROM Vendors WHERE Name = 'Test Barley Mill'), GETDATE(), 'PO-2811', 1, 4, 0); SELECT SCOPE_IDENTITY()").ToString
        db.Scalar("INSERT INTO PurchaseOrderDetails (OrderID, ProductID, ItemDescription, Qty, Cost, UnitPrice, Tax, AvgCost) VALUES (@o, '2811001', 'Test Barley', 3, 2.5, 4, 0, 2.5)", New SqlParameter("@o", order))
        ' Opened a second time on the same form, as the dashboard tile does.
        Dim first = Host(New CalneLix.ucPurchaseOrder With {.mainform = New CalneLix.MainScreen})
        first.Shown()
        Dim form = first.Parent
        form.Controls.Remove(first)
        Dim uc As New CalneLix.ucPurchaseOrder With {.mainform = New CalneLix.MainScreen, .Dock = DockStyle.Fill}
        form.Controls.Add(uc)
        uc.Shown()
        uc.C1TrueDBGrid1.Row = Row(uc.C1TrueDBGrid1, "InvoiceId", order)
        uc.cmdedit.PerformClick()
        ' The header was stored with ItemQty 1 and OrderTotal 4, so the 3 and 12.00 shown must
        ' come from the line: 3 × 4.00 = 12.00.
        Assert.Equal({"3", "12.00"}, {uc.txtQty11.Text, uc.txtTotalPrice.Text})
        uc.cmdSave.PerformClick()
        ' Saving writes the line's quantity of 3 back over the header's ItemQty of 1.
        Assert.Equal(3.0, CDbl(db.Scalar("SELECT ItemQty FROM PurchaseOrder WHERE InvoiceID = " & order)))
    End Sub

    <Fact>
    Public Sub ANewPurchaseOrdersTwoLinesAreListedAndSavedWithItsQuantityAndTotal()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Rice Mill')")
        ' The rice has a 12-digit code and the beans a 7-digit code, so lookups of both code
        ' lengths are covered.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand, Taxed) VALUES ('281011111111', 'Test Rice', 3.25, 1.25, 4, 0)")
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand, Taxed) VALUES ('2810002', 'Test Beans', 2.10, 0.80, 4, 0)")
        Dim uc = Host(New CalneLix.ucPurchaseOrder With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        ' The callback returns False while the vendor list is still loading or empty. It returns
        ' True only after choosing "Test Rice Mill".
        closer.OnOpen(Of CalneLix.frmVendorSelect)(Function(f)
                                                       If f.BackgroundWorker1.IsBusy OrElse f.C1TrueDBGrid1.RowCount = 0 Then Return False
                                                       f.C1TrueDBGrid1.Row = Row(f.C1TrueDBGrid1, "Name", "Test Rice Mill")
                                                       f.cmdSelect.PerformClick()
                                                       Return True
                                                   End Function)
        ' Starting a new order opens the vendor picker, which the callback above answers.
        uc.cmdNew.PerformClick()
        ' Each pair holds an item code and a quantity. Enter looks up the item, and
        ' cmdAddItem_Click, which is callable from here, adds the line.
        For Each line In {({"281011111111", "4"}), ({"2810002", "2"})}
            uc.txtItemNumber.Text = line(0)
            Handle(uc, "txtItemNumber_KeyDown", New KeyEventArgs(Keys.Enter))
            uc.txtQty.Text = line(1)
            uc.cmdAddItem_Click(uc, EventArgs.Empty)
        Next
        Assert.Equal("", String.Join(";", closer.Shown))
        ' The rows are read from 1 up to Count - 1 to skip the header, and the lines must appear
        ' in the order they were entered.
        Assert.Equal({"281011111111", "2810002"}, Enumerable.Range(1, uc.C1FlexGrid2.Rows.Count - 1).Select(Function(i) uc.C1FlexGrid2(i, "ProductID").ToString).ToArray())
        uc.cmdSave.PerformClick()
        ' The quantity is 4 + 2 = 6. The total, 4 × 3.25 + 2 × 2.10 = 13.00 + 4.20 = 17.20, uses
        ' the items' prices, not their costs, which would give 6.60.
        Assert.Equal(6.0, CDbl(db.Scalar("SELECT ItemQty FROM PurchaseOrder WHERE InvoiceID = " & uc.OrderID)))
        Assert.Equal(17.2D, CDec(db.Scalar("SELECT OrderTotal FROM PurchaseOrder WHERE InvoiceID = " & uc.OrderID)))
    End Sub

    <Fact>
    Public Sub StockIsReceivedByCaseSerialAndNewItemAtItsNewCostAndPriceAndTheReceiptShows()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Dairy')")
        ' The three items cover a plain unit item, a case item of type 'CaseSKU', and an item of
        ' type 'Serialized'.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, Cost2, OnHand, ItemType) VALUES ('2807001', 'Test Milk', 2.00, 1.00, 0, 3, ''), ('2807CASE', 'Test Milk Case', 20, 10, 0, 0, 'CaseSKU'), ('2807SER', 'Test Radio', 30, 15, 0, 0, 'Serialized')")
        ' The CaseSku row ties the case code to the unit item, with 12 units in each case.
        db.Scalar("INSERT INTO CaseSku (UPCCode, CaseUPCCode, Qty) VALUES ('2807001', '2807CASE', 12)")
        Dim uc = Host(New CalneLix.ucReceiving With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.cmdNew.PerformClick()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.cmboVendor.Text = "Test Dairy"
        ' Two cases of twelve come in as 24 units of the item, at a new cost and price.
        uc.txtItemNumber.Text = "2807CASE"
        ' The quantity is typed before Enter because the case lookup multiplies it: 2 cases × 12
        ' gives 24 units of 2807001.
        uc.txtQty.Text = "2"
        Handle(uc, "txtItemNumber_KeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("2807001", uc.txtItemNumber.Text)
        Assert.Equal("24", uc.txtQty.Text)
        ' These new cost and price values are the ones checked later in Inventory as 0.9 and 2.25.
        uc.txtCost1.Text = "0.90"
        uc.txtPrice.Text = "2.25"
        Handle(uc, "cmdAddItem_Click")
        ' A serialized item asks for its serial numbers.
        closer.OnOpen(Of CalneLix.frmSerialAdd)(Function(f)
                                                    ' The two serial numbers are entered on separate
                                                    ' lines, and two matching rows are expected in
                                                    ' Serial.
                                                    f.txtSerial.Text = "SN-1" & vbCrLf & "SN-2"
                                                    f.cmdSave.PerformClick()
                                                    Return False
                                                End Function)
        uc.txtItemNumber.Text = "2807SER"
        Handle(uc, "txtItemNumber_KeyDown", New KeyEventArgs(Keys.Enter))
        uc.txtQty.Text = "2"
        Handle(uc, "cmdAddItem_Click")
        ' An unknown code opens the item screen to add it.
        closer.OnOpen(Of CalneLix.frmInventoryInput)(Function(f)
                                                         f.txtItemDescription.Text = "Test Butter"
                                                         f.numPrice.Text = "3.10"
                                                         f.numCost.Text = "1.40"
                                                         Raise(f.InputGroupHeader1, "OnClick")
                                                         f.numCost2.Text = "0"
                                                         f.cmboDepartment.Text = "1"
                                                         Nav(f.MetroNavigation1, "NavUpdate")
                                                         Return True
                                                     End Function)
        uc.txtItemNumber.Text = "2807NEW"
        Handle(uc, "txtItemNumber_KeyDown", New KeyEventArgs(Keys.Enter))
        ' The second Enter runs after the item screen from the first one has saved the item, so
        ' the code is now found.
        Handle(uc, "txtItemNumber_KeyDown", New KeyEventArgs(Keys.Enter))
        uc.txtQty.Text = "6"
        Handle(uc, "cmdAddItem_Click")
        uc.cmdReceive.PerformClick()
        ' The milk started with 3 on hand, and the 24 units from two cases bring it to 27.
        Assert.Equal(27.0, CDbl(db.Scalar("SELECT OnHand FROM Inventory WHERE UPCCode = '2807001'")))
        Assert.Equal(0.9D, CDec(db.Scalar("SELECT Cost FROM Inventory WHERE UPCCode = '2807001'")))
        Assert.Equal(2.25D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '2807001'")))
        Assert.Equal(2, CInt(db.Scalar("SELECT COUNT(*) FROM Serial WHERE UPCCode = '2807SER' AND SerialID LIKE 'SN-%'")))
        ' The new item is saved from the item screen and then receives 6 units.
        Assert.Equal(6.0, CDbl(db.Scalar("SELECT OnHand FROM Inventory WHERE UPCCode = '2807NEW'")))
        ' The receipt is rendered after receiving and must name the milk and the vendor.
        Dim text = Rendered(uc.C1Report1)
        Assert.Contains("Test Milk", text)
        Assert.Contains("Test Dairy", text)
    End Sub
    ''' <summary>A one-sheet .xlsx of numbers: row 0 a header, then item number (column 2), quantity (7) and cost (9).</summary>
    Private Shared Function Sheet(item As String, qty As String, cost As String) As String
        ' The file name is fixed, so each call overwrites the same file in the temp folder. The
        ' caller deletes it after use.
        Dim file = Path.Combine(Path.GetTempPath(), "receiving-2810.xlsx")
        Dim ns = "http://schemas.openxmlformats.org/"
        ' The package holds the minimum parts for one sheet: content types, root relationships,
        ' the workbook, its relationships, and the sheet. The values go into the XML unchanged as
        ' untyped cells, so the callers pass plain numbers. Cells C, H and J are the zero-based
        ' columns 2, 7 and 9.
        Dim parts As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""" & ns & "package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""" & ns & "package/2006/relationships""><Relationship Id=""rId1"" Type=""" & ns & "officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & ns & "spreadsheetml/2006/main"" xmlns:r=""" & ns & "officeDocument/2006/relationships""><sheets><sheet name=""Order"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & ns & "package/2006/relationships""><Relationship Id=""rId1"" Type=""" & ns & "officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & ns & "spreadsheetml/2006/main""><sheetData><row r=""1""><c r=""A1""><v>0</v></c></row><row r=""2""><c r=""C2""><v>" & item & "</v></c><c r=""H2""><v>" & qty & "</v></c><c r=""J2""><v>" & cost & "</v></c></row></sheetData></worksheet>"}}
        ' Each part is written to the archive as one UTF-8 entry. Disposing the zip stream
        ' finishes the archive and closes the file created under it.
        Using zip As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(IO.File.Create(file))
            For Each part In parts
                zip.PutNextEntry(New ICSharpCode.SharpZipLib.Zip.ZipEntry(part.Key))
                Dim bytes = Text.Encoding.UTF8.GetBytes(part.Value)
                zip.Write(bytes, 0, bytes.Length)
            Next
        End Using
        Return file
    End Function

    <Fact>
    Public Sub ReceivingLinesAreImportedFromASpreadsheetByTheVendorsItemNumber()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Farm')")
        ' The sheet carries the vendor's number 55501, which is matched against OrderItemNumber to
        ' reach item 2810001.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, Cost2, OnHand, OrderItemNumber) VALUES ('2810001', 'Test Eggs', 3.00, 1.50, 0, 2, '55501')")
        Dim file = Sheet("55501", "8", "1.75")
        Dim uc = Host(New CalneLix.ucReceiving With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.cmdNew.PerformClick()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.cmboVendor.Text = "Test Farm"
        uc.cmdImport.PerformClick()
        ' The file is chosen in the open-file dialog.
        Dim dialogForm = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic)
        closer.OnOpen(Of Form)(Function(f)
                                   Dim dlg = dialogForm.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = file
                                   GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dlg, {dlg, EventArgs.Empty})
                                   Return False
                               End Function, dialogForm)
        ' Clicking the file button opens the dialog answered above, and the insert button then
        ' brings the sheet's line into the receiving.
        Raise(uc.cmdFile, "OnClick")
        Raise(uc.cmdInsertImport, "OnClick")
        uc.cmdReceive.PerformClick()
        IO.File.Delete(file)
        ' The line must carry the sheet's cost of 1.75 and quantity of 8.
        Assert.Equal(1.75D, CDec(db.Scalar("SELECT Cost FROM Receiving_Items WHERE PLU = '2810001' AND QTY = 8")))
        ' The eggs started with 2 on hand, and receiving the 8 from the sheet gives 10.
        Assert.Equal(10.0, CDbl(db.Scalar("SELECT OnHand FROM Inventory WHERE UPCCode = '2810001'")))
    End Sub

    <Fact>
    Public Sub AReceivingLeftUnsavedOpensFromTheListWithItsLineBelowTheEntryBoxes()
        ' New writes the header, Add Item the line; leaving without saving sets no quantity or BOL date.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, Cost2, OnHand) VALUES ('2811001', 'Test Jam', 3.00, 1.50, 0, 0)")
        ' An unsaved receiving is written directly: a header with RecordStatus 0 and one line of 5
        ' units, with no quantity or BOL date on the header.
        Dim received = db.Scalar("INSERT INTO Receiving (ReceivedDate, RecordStatus) VALUES (GETDATE(), 0); SELECT SCOPE_IDENTITY()").ToString
        db.Scalar("INSERT INTO Receiving_Items (IDReceived, PLU, QTY, Price, Cost, Cost2, AvgCost) VALUES (@r, '2811001', 5, 3, 1.5, 0, 1.5)", New SqlParameter("@r", received))
        Dim uc = Host(New CalneLix.ucReceiving With {.mainform = New CalneLix.MainScreen})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        uc.C1TrueDBGrid1.Row = Row(uc.C1TrueDBGrid1, "IDReceived", received)
        uc.cmdedit.PerformClick()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        ' Row 1 is the first line below the flex grid's header row, and it must be the stored
        ' line.
        Assert.Equal("2811001", uc.C1FlexGrid2(1, "PLU").ToString)
        ' The lines grid must not overlap Panel2, so opening an unsaved receiving keeps its line
        ' clear of the entry boxes.
        Assert.False(uc.C1FlexGrid2.Bounds.IntersectsWith(uc.Panel2.Bounds))
    End Sub
End Class
