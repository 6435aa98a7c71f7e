Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' The classic register as the Register tile opens it (RegisterSetupClassicMode on), driven through
''' its keys; its modal dialogs are answered by a timer, as a cashier would.
''' </summary>
<Collection("Database")>
Public Class ClassicRegisterTests
    Implements IDisposable
    ''' <summary>
    ''' Shared database handle passed in through the "Database" collection. Every seed row and every
    ''' assertion query goes through its Scalar.
    ''' </summary>
    Private ReadOnly db As Database
    ''' <summary>
    ''' Holds each setting's value from before the test, keyed by setting name. Dispose writes every
    ''' entry back. The constructor fills it, and UseSetting adds to it.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Timers returned by the answer helpers. Dispose stops them, so no callback from one test
    ''' fires during the next.
    ''' </summary>
    Private ReadOnly timers As New List(Of Timer)
    ''' <summary>
    ''' Forms that were already open when the test began. Dispose leaves these alone and disposes
    ''' only what the test opened.
    ''' </summary>
    Private ReadOnly openBefore As New List(Of Form)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this snapshot and seeding run before every
    ''' test. Each seed insert is guarded by IF NOT EXISTS, so runs against the same database do not
    ''' duplicate rows. A row left by an earlier run keeps its old values.
    ''' </summary>
    Public Sub New(db As Database)
        Me.db = db
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        ' These settings are snapshotted before any of them is changed below. Settings that
        ' individual tests change outside this list are restored by those tests, or recorded
        ' through UseSetting.
        For Each name In {"RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword", "UseReasonCodes", "LicensedVersion", "RegisterSetup_UseSearchForInvoice"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        ' The register mode and sign-in settings every test relies on. Tests may override them,
        ' for example the customer test turns classic mode off. Dispose restores the snapshot
        ' either way.
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        ' Tax rate 1 is 8.25 percent. On 2 x 1.99 = 3.98 it gives 0.328, saved as 0.33. On one
        ' soda it gives 0.164, so the soda sells for 2.15.
        db.Scalar("IF NOT EXISTS (SELECT * FROM TaxInfo WHERE IDNumber = 1) INSERT INTO TaxInfo (IDNumber, TaxName, Value, TypePercent) VALUES (1, 'State', 8.25, 1)")
        ' Grocery points its first tax rate at TaxInfo row 1. Every seeded item except the beer
        ' belongs to this department.
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Grocery') INSERT INTO Department (Name, AgeVerify, [Tax Rate1]) VALUES ('Grocery', 0, '1')")
        ' Group "2 for 3.00" prices each of two member items at 1.50. The chips items refer to it
        ' with MixandMatchID "1".
        db.Scalar("IF NOT EXISTS (SELECT * FROM MixAndMatch WHERE Id = 1) INSERT INTO MixAndMatch (Description, Qty, Price) VALUES ('2 for 3.00', 2, 3)")
        ' At least one reason must exist for the return test. That test accepts the dialog's
        ' default pick and compares it with MIN(ID).
        db.Scalar("IF NOT EXISTS (SELECT * FROM ReasonCodes) INSERT INTO ReasonCodes (Reason) VALUES ('Damaged')")
        ' Soda is 1.99 and taxed. The two chips are 2.50 each, untaxed, and in the mix-and-match
        ' group. All the totals asserted below come from these prices.
        AddItem("12", "Soda", 1.99, True, False)
        AddItem("31", "Chips A", 2.5, False, True)
        AddItem("32", "Chips B", 2.5, False, True)
    End Sub

    ''' <summary>Stops the answering timers, disposes the forms a test left open and puts the settings back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Timers go first, so no tick tries to answer a dialog that is being disposed.
        For Each tm In timers
            tm.Dispose()
        Next
        ' ToList takes a copy first, because disposing a form removes it from OpenForms while the
        ' loop runs. Reverse disposes the most recently opened forms first, so dialogs go before
        ' the register under them.
        For Each frm In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            frm.Dispose()
        Next
        ' Also restores any setting that UseSetting added during the test.
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
    End Sub

    ''' <summary>
    ''' If the UPC already exists, nothing is written, so price changes a test needs must be made by
    ''' an explicit UPDATE. Items outside a group get an empty MixandMatchID.
    ''' </summary>
    Private Sub AddItem(upc As String, name As String, price As Double, taxed As Boolean, mix As Boolean)
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = @UPC) INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, MixandMatchID, FoodStamp, Scale) VALUES (@UPC, @Name, 'Grocery', @Price, 1, @Taxed, 0, @Mix, @MixID, 0, 0)",
                  New SqlParameter("@UPC", upc), New SqlParameter("@Name", name), New SqlParameter("@Price", price), New SqlParameter("@Taxed", taxed), New SqlParameter("@Mix", mix), New SqlParameter("@MixID", If(mix, "1", "")))
    End Sub

    ''' <summary>Opens the register the way MainScreen's Register tile does (shown, so it loads).</summary>
    Private Function OpenRegister() As frmInvoiceClassic
        ' Show rather than ShowDialog keeps control with the test. DoEvents then pumps the pending
        ' messages so Load has run before any key is pressed.
        Dim f As New frmInvoiceClassic
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>TestUi.Answer, with its timer stopped when the test ends.</summary>
    Private Sub Answer(Of T As Form)(act As Func(Of T, Boolean))
        ' The callbacks in this class return False when the form is not ready yet, or should keep
        ' being watched, and True once they have handled it.
        timers.Add(TestUi.Answer(act))
    End Sub

    ''' <summary>
    ''' Types a code on the on-screen pad, then presses the enter key (cmdTouch). For "31", the
    ''' digit '3' maps to index 51 - 48 = 3, so btn3 then btn1 are clicked. Any non-digit character
    ''' gives an index outside 0 to 9 and throws IndexOutOfRangeException.
    ''' </summary>
    Private Function Key(f As frmInvoiceClassic, text As String) As frmInvoiceClassic
        Dim pad() As Button = {f.btn0, f.btn1, f.btn2, f.btn3, f.btn4, f.btn5, f.btn6, f.btn7, f.btn8, f.btn9}
        For Each c As Char In text
            pad(AscW(c) - AscW("0"c)).PerformClick()
        Next
        f.cmdTouch.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub NumberPadItemsAndQuickCashTwentySaveTheSaleWithTaxAndChange()
        Dim f = OpenRegister()
        f.txtQuantity.Text = "2"
        Key(f, "12")
        Key(f, "31")
        Assert.Equal("6.48", f.txtSubTotal.Text)
        Dim change As String = Nothing
        ' The tender dialog is modal and blocks cmd20's click until it closes, so the answer must
        ' be queued first. It waits until the change box is visible, then keeps the change text
        ' and confirms.
        Answer(Of frmTender)(Function(t)
                                 If Not t.txtChange.Visible Then Return False
                                 change = t.txtChange.Text
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        ' Captured while the sale is still open, for the database checks that run after it is
        ' settled.
        Dim invoice As Integer = f.invoice_id
        ' The quick-cash keys are on the Classic page.
        f.C1DockingTab1.SelectedTab = f.DockClassic
        f.cmd20.PerformClick()
        f.Close()

        ' 2 x 1.99 taxed at 8.25% (0.33) and 2.50 untaxed: 6.81, paid with a 20.
        Assert.Equal(6.81D, CDec(db.Scalar("SELECT OrderTotal FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(0.33D, CDec(db.Scalar("SELECT OrderTax FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(20D, CDec(db.Scalar("SELECT Cash FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        ' OnHold false shows the sale was saved as completed, not parked.
        Assert.False(CBool(db.Scalar("SELECT OnHold FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(2, CInt(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(2.0, CDbl(db.Scalar("SELECT Qty FROM InvoiceDetails WHERE OrderID = @ID AND ProductID = '12'", New SqlParameter("@ID", invoice))))
        Assert.Equal("13.19", change)
    End Sub

    <Fact>
    Public Sub TheCashKeySettlesTheSaleOnceInExactCash()
        Dim f = OpenRegister()
        Dim invoice As Integer = CashSale(f)
        f.Close()
        Assert.Equal(2.15D, CDec(db.Scalar("SELECT Cash FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        ' Saved once: a second save would record the sale to the cashier (and the customer) twice.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM CashierMonitoring WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
    End Sub

    <Fact>
    Public Sub APaidOutTakenByCheckIsSavedWithItsAmount()
        Dim f = OpenRegister()
        Answer(Of frmFinancialOperation)(Function(o)
                                             o.cmdPaidOut.PerformClick()
                                             For Each key As Button In {o.btn4, o.btn3, o.btn2, o.btn1, o.cmdCheck}
                                                 key.PerformClick()
                                             Next
                                             Return True
                                         End Function)
        Handler(f, "cmdFinancials_ItemClick")
        f.Close()
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Invoices WHERE Type = 'Financial' AND PaidOut = 43.21")))
    End Sub

    <Fact>
    Public Sub AReturnRungAfterPickingAReasonIsSavedNegativeWithItsCode()
        CalneLix.My.MySettings.Default.UseReasonCodes = True
        Dim f = OpenRegister()
        Answer(Of frmReasonCodeSelect)(Function(r)
                                           r.cmdSelect.PerformClick()
                                           Return True
                                       End Function)
        ' Spare1 must be pressed before the item is keyed, or the soda would be rung as a sale.
        f.cmdTouch_Spare1.PerformClick()
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        Dim reason = db.Scalar("SELECT MIN(ID) FROM ReasonCodes").ToString
        Assert.Equal(-1.0, CDbl(db.Scalar("SELECT Qty FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.True(CBool(db.Scalar("SELECT ReturnItem FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(reason, db.Scalar("SELECT ReasonCode FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice)).ToString)
        Assert.Equal("-2.15", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoItemsOfAMixAndMatchGroupArePricedAtTheGroupPrice()
        Dim f = OpenRegister()
        Key(f, "31")
        Key(f, "32")
        Dim invoice As Integer = f.invoice_id
        Assert.Equal("3.00", f.txtSubTotal.Text)
        Assert.Equal(1.5D, CDec(db.Scalar("SELECT MAX(UnitPrice) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        f.Close()
    End Sub

    <Fact>
    Public Sub AHeldSaleIsRecalledWithItsLines()
        Dim f = OpenRegister()
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        Assert.True(CBool(db.Scalar("SELECT OnHold FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal("0.00", f.txtTotal.Text)
        f.RecallInvoice(invoice.ToString)
        Assert.Equal(invoice, f.invoice_id)
        Assert.Equal("2.15", f.txtTotal.Text)
        f.Close()
    End Sub

    ''' <summary>Runs a handler of the register, as its control's click does.</summary>
    Private Shared Sub Handler(f As frmInvoiceClassic, name As String)
        ' Looks up a private instance handler by name and calls it with the form as sender and no
        ' event args. A misspelled name makes GetMethod return Nothing, so the call fails with
        ' NullReferenceException. An exception thrown inside the handler arrives wrapped in
        ' TargetInvocationException.
        GetType(frmInvoiceClassic).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, Nothing})
    End Sub

    Private Function Value(sql As String, key As Object) As Object
        Return db.Scalar(sql, New SqlParameter("@ID", key))
    End Function

    <Fact>
    Public Sub TheWorkOrderTileAtEditionOneShowsTheRestrictionAndNoPanel()
        CalneLix.My.MySettings.Default.LicensedVersion = 1
        Dim f = OpenRegister()
        Dim restricted As Boolean
        Answer(Of frmVersionRestriction)(Function(v)
                                             restricted = v.V2 AndAlso v.V3
                                             v.cmdOK.PerformClick()
                                             Return True
                                         End Function)
        Handler(f, "cmdWorkOrder_ItemClick")
        Assert.True(restricted)
        Assert.Null(GetType(frmInvoiceClassic).GetField("openPanel", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangePriceOnceRepricesTheLineAndPermanentlyTheItemToo()
        AddItem("51", "Tea", 3, False, False)
        db.Scalar("UPDATE Inventory SET Price = 3 WHERE UPCCode = '51'")
        Dim f = OpenRegister()
        Key(f, "12")
        Key(f, "51")
        Dim invoice As Integer = f.invoice_id
        For Each line In {New With {.Row = 1, .Price = "1.50", .Permanent = False}, New With {.Row = 2, .Price = "2.75", .Permanent = True}}
            f.flexGridInvoice.Row = line.Row
            ' Queued before each edit, since the adjust dialog is modal and blocks the handler
            ' until it closes.
            Answer(Of frmAdjustItem)(Function(a)
                                         a.txtFixed.Text = line.Price
                                         a.btnDB.Checked = line.Permanent
                                         a.cmdUpdate.PerformClick()
                                         Return True
                                     End Function)
            Handler(f, "contextEditItem_Click")
        Next
        Assert.Equal(1.5, CDbl(f.flexGridInvoice(1, "price")))
        Assert.Equal(1.5D, CDec(Value("SELECT UnitPrice FROM InvoiceDetails WHERE OrderID = @ID AND ProductID = '12'", invoice)))
        Assert.Equal(1.99D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '12'")))
        Assert.Equal(2.75, CDbl(f.flexGridInvoice(2, "price")))
        Assert.Equal(2.75D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '51'")))
        f.Close()
    End Sub

    <Fact>
    Public Sub WithSearchForInvoiceOnAnInvoiceNumberTypedInTheSearchBoxIsRecalled()
        CalneLix.My.MySettings.Default.RegisterSetup_UseSearchForInvoice = True
        Dim f = OpenRegister()
        Assert.True(f.txtSearchInvoice.Enabled)
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        f.txtSearchInvoice.Text = invoice.ToString
        TestUi.Key(f, "txtSearchInvoice_KeyDown", f.txtSearchInvoice, Keys.Enter)
        Assert.Equal(invoice, f.invoice_id)
        Assert.Equal("2.15", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ASaleTakesItsQuantitiesOffTheStockAndAReturnPutsThemBack()
        Dim onHand = Function(upc As String) CDbl(db.Scalar("SELECT ISNULL(OnHand, 0) FROM Inventory WHERE UPCCode = @ID", New SqlParameter("@ID", upc)))
        Dim soda = onHand("12"), chips = onHand("31")
        Dim f = OpenRegister()
        f.txtQuantity.Text = "2"
        Key(f, "12")
        f.cmdTouch_Spare1.PerformClick()
        Key(f, "31")
        Answer(Of frmTender)(Function(t)
                                 If Not t.txtChange.Visible Then Return False
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.C1DockingTab1.SelectedTab = f.DockClassic
        f.cmdCash.PerformClick()
        f.Close()
        Assert.Equal(soda - 2, onHand("12"))
        Assert.Equal(chips + 1, onHand("31"))
    End Sub

    <Fact>
    Public Sub ACustomerPickedAtTheRegisterIsTheSalesCustomer()
        ' As when a work order converted on the dashboard opens this register with the touch register set.
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = False
        ' SCOPE_IDENTITY returns a decimal, hence the CInt. The new customer is found in the
        ' picker by its company name.
        Dim customer = CInt(db.Scalar("INSERT INTO Customers (CompanyName, CustomerNumber) VALUES ('Acme Feed', '5550100'); SELECT SCOPE_IDENTITY()"))
        Dim f = OpenRegister()
        Key(f, "12")
        ' The picker timer is kept so Dispose stops it. Clicking the header label opens the
        ' picker, and the chosen customer is written to the open invoice right away, before any
        ' tender.
        timers.Add(PickCustomer("Acme Feed"))
        Click(f.lblHeaderCustomer)
        Assert.Equal(customer.ToString, f.lblCustomerID.Text)
        Assert.Equal("Acme Feed", f.lblHeaderCustomer.Text)
        Assert.Equal(customer, CInt(Value("SELECT CustomerID FROM Invoices WHERE InvoiceID = @ID", f.invoice_id)))
        f.Close()
    End Sub

    <Fact>
    Public Sub AWorkOrderTurnedIntoASaleBringsItsItemsAndCustomer()
        Dim customer = CInt(db.Scalar("INSERT INTO Customers (CompanyName) VALUES ('Repair Shop'); SELECT SCOPE_IDENTITY()"))
        Dim order = CInt(db.Scalar("INSERT INTO WorkOrder (UserID, OrderDate, CustomerID) VALUES ('1', GETDATE(), @ID); SELECT SCOPE_IDENTITY()", New SqlParameter("@ID", customer)))
        Value("INSERT INTO WorkOrderDetails (OrderID, ProductID, ItemDescription, Qty, UnitPrice) VALUES (@ID, '12', 'Soda', 2, 1.99)", order)
        Dim f = OpenRegister()
        f.GetWoItem(order.ToString)
        Assert.Equal(2, f.flexGridInvoice.Rows.Count)
        Assert.Equal(customer.ToString, f.lblCustomerID.Text)
        Assert.Equal(customer, CInt(Value("SELECT CustomerID FROM Invoices WHERE InvoiceID = @ID", f.invoice_id)))
        f.Close()
    End Sub

    <Fact>
    Public Sub ASerializedItemIsRungUpWithTheSerialPickedAndMarkedSold()
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = '61') INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale, ItemType) VALUES ('61', 'Radio', 'Grocery', 20, 10, 0, 0, 0, 0, 0, 'Serialized')")
        db.Scalar("INSERT INTO Serial (UPCCode, SerialID, DateAdded, Sold) VALUES ('61', 'RAD-77', GETDATE(), 0)")
        Dim f = OpenRegister()
        Dim asked As String = Nothing
        Answer(Of frmSerial)(Function(s)
                                 asked = s.lblItem.Text
                                 s.cmboSerial.Text = "RAD-77"
                                 s.cmdupdate.PerformClick()
                                 Return True
                             End Function)
        Key(f, "61")
        Assert.Equal("61-Radio", asked)
        Assert.Equal(2, f.flexGridInvoice.Rows.Count)
        Assert.True(CBool(db.Scalar("SELECT Sold FROM Serial WHERE SerialID = 'RAD-77'")))
        ' Closing the serial prompt without a serial leaves the item out of the sale.
        Answer(Of frmSerial)(Function(s)
                                 s.cmdCancel.PerformClick()
                                 Return True
                             End Function)
        ' Cancelled this time, so the row count stays at the heading plus the first radio.
        Key(f, "61")
        Assert.Equal(2, f.flexGridInvoice.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnItemNotFoundIsAddedWithItsCodeAndTheItemScreenClosesOnSave()
        Dim code As String = Nothing
        Answer(Of frmNotFound)(Function(n)
                                   n.cmdadditem.PerformClick()
                                   Return True
                               End Function)
        Answer(Of frmInventoryInput)(Function(i)
                                         code = i.txtUPCCode.Text
                                         i.txtItemDescription.Text = "Lamp Oil"
                                         Enter(i.cmboDepartment, "Grocery")
                                         CType(i.MetroNavigation1.Controls.Find("NavUpdate", True)(0), Button).PerformClick()
                                         Return True
                                     End Function)
        ' The not-found screen as the register's item lookup opens it for a code it doesn't know.
        Using nf As New frmNotFound With {.UPCCode = "7701"}
            nf.ShowDialog()
        End Using
        Assert.Equal("7701", code)
        Assert.Equal("Lamp Oil", db.Scalar("SELECT ItemDescription FROM Inventory WHERE UPCCode = '7701'"))
        ' Saving also closed the item screen; no instance remains open.
        Assert.False(Application.OpenForms.OfType(Of frmInventoryInput)().Any())
    End Sub

    <Fact>
    Public Sub AnItemSavedWithItsMinimumQtyLeftEmptyIsSold()
        Answer(Of frmNotFound)(Function(n)
                                   n.cmdadditem.PerformClick()
                                   Return True
                               End Function)
        Answer(Of frmInventoryInput)(Function(i)
                                         i.txtItemDescription.Text = "Wick"
                                         Enter(i.cmboDepartment, "Grocery")
                                         i.txtMinimumQty.Text = "" ' passed through, left empty
                                         CType(i.MetroNavigation1.Controls.Find("NavUpdate", True)(0), Button).PerformClick()
                                         Return True
                                     End Function)
        Using nf As New frmNotFound With {.UPCCode = "7702"}
            nf.ShowDialog()
        End Using
        ' A lookup that fails shows its message, then Item Not Found: both are closed, and the line is left out.
        Answer(Of Form)(Function(m)
                            If m.GetType().Name = "MessageBoxForm" OrElse TypeOf m Is frmNotFound Then m.Close()
                            Return False
                        End Function)
        Dim f = OpenRegister()
        Key(f, "7702")
        Key(f, "12")
        Assert.Equal(3, f.flexGridInvoice.Rows.Count) ' the heading and both lines
    End Sub

    <Fact>
    Public Sub ACardCannotBeChargedMoreThanIsDue()
        Dim t As New frmTender
        t.InvoiceTotal = 10
        t.Show()
        t.txtAmount.Text = "15.00"
        Answer(Of Form)(Function(m)
                            If m.Text <> "Credit Card" Then Return False
                            m.Close()
                            Return True
                        End Function)
        t.cmdCreditCard.PerformClick()
        Assert.Equal(0.0, t.Tender_Credit)
        Assert.Equal(1, t.C1FlexGrid1.Rows.Count)
        t.Close()
    End Sub

    <Fact>
    Public Sub TheCustomerDisplayShowsTheLinesAndTotalAsTheyAreRungWithNoStoreLogo()
        db.Scalar("UPDATE LocationInfo SET Logo = NULL")
        Dim faults As New List(Of Exception)
        Dim record As New Threading.ThreadExceptionEventHandler(Sub(s, e) faults.Add(e.Exception))
        AddHandler Application.ThreadException, record
        CalneLix.My.MySettings.Default.RegisterSetupUseDualMonitor = True
        Try
            ' Opened as MainScreen opens it at sign-in and shows it on the Register tile.
            DualScreen.Class1.SaveConnection(CalneLix.My.MySettings.Default.POSConnectionString)
            DualScreen.Class1.DualScreenOpen("Welcome", "1", False, False, False, "93304", 0, False)
            DualScreen.Class1.Open()
            Dim f = OpenRegister()
            Key(f, "12")
            Key(f, "31")
            ' Single throws unless exactly one form named frmDualScreen is open.
            Dim display As Form = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Name = "frmDualScreen")
            Dim grid = CType(display.Controls.Find("C1TrueDBGrid1", True)(0), DataGridView)
            ' Flattens every grid cell to text, with null values turned into empty strings, so
            ' item names can be searched for regardless of their column.
            Dim shown = grid.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) CStr(If(c.Value, "").ToString)).ToList()
            Assert.Contains("Soda", shown)
            Assert.Contains("Chips A", shown)
            ' The display shows the register's total with a dollar sign in front.
            Assert.Equal("$" & f.txtTotal.Text, display.Controls.Find("txtTotal", True)(0).Text)
            f.Close()
        Finally
            CalneLix.My.MySettings.Default.RegisterSetupUseDualMonitor = False
            RemoveHandler Application.ThreadException, record
            DualScreen.Class1.exitall()
        End Try
        Assert.Empty(faults)
    End Sub

    <Fact>
    Public Sub AWICCheckPaysUpToItsMaximumAndItsSerialIsSavedWithTheSale()
        db.Scalar("DELETE FROM WICPriceGroup WHERE FoodItemNbr = 4102")
        db.Scalar("INSERT INTO WICPriceGroup (FoodItemNbr, PeerGroup, CurMARDate, CurMAR, FutMARDate, FutMAR, AllowSplitTender) VALUES (4102, 'A', DATEADD(day, -10, GETDATE()), 4.5, '1900-01-01', 0, 1)")
        ' The check in the Epson MICR (POS for .NET): its on-us field is the WIC serial.
        Microsoft.PointOfService.Micr.Check = "T122000661T 0004102001O 1001"
        ' Dispose on SettingsOn is called in Finally, together with clearing the check and the
        ' price group, whatever the asserts do.
        Dim settings As New SettingsOn("UseOPOS", "OPOSEpson")
        Try
            Dim f = OpenRegister()
            ' Two sodas and one Chips A come to 3.98 + 0.33 + 2.50 = 6.81. The check covers 4.50
            ' of it, and cash settles 6.81 - 4.50 = 2.31.
            f.txtQuantity.Text = "2"
            Key(f, "12")
            Key(f, "31")
            Dim invoice As Integer = f.invoice_id
            ' Read, dated and given its food item as the cashier does.
            Answer(Of frmWic)(Function(w)
                                  w.txtFooditemId.Text = "4102"
                                  w.cmdStart.PerformClick()
                                  w.DateLastDay.Text = Today.AddDays(5).ToString("MM/dd/yy")
                                  w.cmdselect.PerformClick()
                                  Return True
                              End Function)
            f.cmdWicMode.PerformClick()
            Answer(Of frmTender)(Function(t)
                                     If Not t.txtChange.Visible Then Return False
                                     t.cmdOK.PerformClick()
                                     Return True
                                 End Function)
            f.C1DockingTab1.SelectedTab = f.DockClassic
            f.cmdCash.PerformClick()
            f.Close()
            ' 6.81 due: the check pays its 4.50 maximum (its price group allows the rest to be tendered), cash the 2.31 left.
            Dim saved = Function(column As String) db.Scalar("SELECT " & column & " FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))
            Assert.Equal(6.81D, CDec(saved("OrderTotal")))
            Assert.Equal(4.5D, CDec(saved("WICAmount")))
            Assert.Equal(2.31D, CDec(saved("Cash")))
            Assert.True(CBool(saved("WIC")))
            Assert.Equal("0004102001", saved("WicSerial").ToString)
        Finally
            settings.Dispose()
            Microsoft.PointOfService.Micr.Check = ""
            db.Scalar("DELETE FROM WICPriceGroup WHERE FoodItemNbr = 4102")
        End Try
    End Sub

    ' ---- The Work Order tile, price check, POS printer and Print Last Invoice of the classic register ----

    ''' <summary>Sets a setting for the test; Dispose puts it back.</summary>
    Private Sub UseSetting(name As String, value As Object)
        ' Records only the first value, so calling this twice in one test still restores the
        ' setting from before the test.
        If Not saved.ContainsKey(name) Then saved(name) = CalneLix.My.MySettings.Default(name)
        CalneLix.My.MySettings.Default(name) = value
    End Sub

    ''' <summary>Closes the error dialogs and message boxes a job shows; returns their texts.</summary>
    Private Function Messages() As List(Of String)
        ' The list fills in later, as the timer closes error dialogs and message boxes, so
        ' assertions read it after the action. Every branch returns False, which keeps the answer
        ' active for further dialogs. Forms of other types are left open for the other answers.
        Dim shown As New List(Of String)
        Answer(Of Form)(Function(m)
                            If TypeOf m Is CalneLix.frmError Then
                                shown.Add(CType(m, CalneLix.frmError).message)
                            ElseIf m.GetType().Name = "MessageBoxForm" Then
                                shown.Add(m.Text)
                            Else
                                Return False
                            End If
                            m.Close()
                            Return False
                        End Function)
        Return shown
    End Function

    <Fact>
    Public Sub TheWorkOrderTileAtEditionTwoOpensItsPanelOverTheSaleWithoutAnError()
        ' At edition 2, the tile opens the ucWorkOrder panel into openPanel. A MainScreen is
        ' assigned to mainform before the handler runs, and no error or message may appear.
        CalneLix.My.MySettings.Default.LicensedVersion = 2
        Dim f = OpenRegister()
        f.mainform = New MainScreen
        Dim shown = Messages()
        Handler(f, "cmdWorkOrder_ItemClick")
        Assert.IsType(Of CalneLix.ucWorkOrder)(GetType(frmInvoiceClassic).GetField("openPanel", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
        Assert.Empty(shown)
        f.Close()
    End Sub

    <Fact>
    Public Sub PriceCheckShowsTheItemsPrice()
        Dim f = OpenRegister()
        Dim shown = Messages()
        Dim price As String = Nothing
        ' The price check opens modally from cmdPriceCheck, so its answer is queued first. It
        ' filters on the soda's code, presses Enter and reads the 1.99 price.
        Answer(Of CalneLix.frmPriceCheck)(Function(p)
                                              p.txtFilter.Text = "12"
                                              TestUi.Key(p, "txtFilter_KeyDown", p.txtFilter, Keys.Enter)
                                              price = p.txtPrice.Text
                                              p.Close()
                                              Return True
                                          End Function)
        f.cmdPriceCheck.PerformClick()
        Assert.Equal("1.99", price)
        Assert.Empty(shown)
        f.Close()
    End Sub

    ''' <summary>The register with its receipts printed on the POS printer (their text in Receipt).</summary>
    Private Function OpenOPOSRegister() As frmInvoiceClassic
        ' With OPOS on and printer 1 named ClassicRegisterTest, the receipt text is read from
        ' MyDocuments\ClassicRegisterTest.txt, named after that printer setting.
        UseSetting("UseOPOS", True)
        UseSetting("ReceiptSetup_UseReport1", True)
        UseSetting("PrinterSetupPrinter1", "ClassicRegisterTest")
        Return OpenRegister()
    End Function

    ''' <summary>Sells the soda in exact cash; returns its invoice number.</summary>
    Private Function CashSale(f As frmInvoiceClassic) As Integer
        ' Keys the soda, captures the invoice while it is open, and settles it with the cash key
        ' on the Classic page. The queued tender answer confirms once the change box is visible.
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        Answer(Of frmTender)(Function(t)
                                 If Not t.txtChange.Visible Then Return False
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.C1DockingTab1.SelectedTab = f.DockClassic
        f.cmdCash.PerformClick()
        Return invoice
    End Function

    Private ReadOnly Property Receipt As String
        Get
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "ClassicRegisterTest.txt")
        End Get
    End Property

    <Fact>
    Public Sub WithOPOSTheSalesReceiptPrintsOnThePosPrinterWithoutInitDevice()
        ' A receipt left by an earlier run is removed, so the checks see only this sale's output.
        If IO.File.Exists(Receipt) Then IO.File.Delete(Receipt)
        Dim f = OpenOPOSRegister()
        Dim shown = Messages()
        Dim invoice = CashSale(f)
        f.Close()
        Assert.Empty(shown)
        Assert.Contains("INVOICE # " & invoice, IO.File.ReadAllText(Receipt))
        Assert.Contains("Soda", IO.File.ReadAllText(Receipt))
    End Sub

    <Fact>
    Public Sub PrintLastInvoiceOnThePosPrinterPrintsTheLastSaleNotTheOneBeingRung()
        ' The soda sale is completed first, and Chips A is then keyed into a new open sale. The
        ' receipt file is deleted between the two, so it holds only the reprint. The reprint must
        ' show the soda invoice's lines and 2.15 cash and total, with no chips.
        Dim f = OpenOPOSRegister()
        Dim invoice = CashSale(f)
        Key(f, "31")
        If IO.File.Exists(Receipt) Then IO.File.Delete(Receipt)
        Handler(f, "cmdPrintLastInv_ItemClick")
        f.Close()
        Dim printed = IO.File.ReadAllText(Receipt)
        Assert.Contains("INVOICE # " & invoice, printed)
        ' The sale's line comes first under the header.
        Assert.Contains(ChrW(27) & "|200uFSoda", printed)
        Assert.DoesNotContain("Chips A", printed)
        Assert.Matches("Cash +\$2\.15", printed)
        Assert.Matches("Total +\$2\.15", printed)
    End Sub

    <Fact>
    Public Sub AWorkOrderTurnedIntoASaleIsChargedToTheCustomersHouseAccount()
        Dim customer = CInt(db.Scalar("INSERT INTO Customers (CompanyName, CreditLimit, CustomerBalance) VALUES ('Ranch Supply', 500, 0); SELECT SCOPE_IDENTITY()"))
        Dim order = CInt(db.Scalar("INSERT INTO WorkOrder (UserID, OrderDate, CustomerID) VALUES ('1', GETDATE(), @ID); SELECT SCOPE_IDENTITY()", New SqlParameter("@ID", customer)))
        Value("INSERT INTO WorkOrderDetails (OrderID, ProductID, ItemDescription, Qty, UnitPrice) VALUES (@ID, '12', 'Soda', 2, 1.99)", order)
        Dim f = OpenRegister()
        f.GetWoItem(order.ToString)
        Dim invoice As Integer = f.invoice_id
        Dim header As String = f.lblHeaderCustomer.Text
        ChargeHouseAccount(f)
        f.Close()
        ' 2 x 1.99 taxed at 8.25%.
        Assert.Equal(4.31D, CDec(Value("SELECT HouseAccount FROM Invoices WHERE InvoiceID = @ID AND OnHold = 0", invoice)))
        Assert.Equal("Ranch Supply", header)
    End Sub

    ''' <summary>Tenders the sale on House Account.</summary>
    Private Sub ChargeHouseAccount(f As frmInvoiceClassic)
        ' The closer is disposed when the Using block ends, after the tender has finished.
        ' MessageBoxForm is a private nested type of MessageBox, so it is found through
        ' reflection. A refusal's message box is closed, and the tender is paid with the house
        ' account key.
        Using dialogs As New DialogCloser()
            ' A refusal's message is closed, and then the tender, as the cashier would.
            dialogs.OnOpen(Of Form)(Function(m) True, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
            dialogs.PayWith(Function(t) t.cmdHouseAccount)
            f.cmdTender.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ACustomerRefusedForAgeIsAskedAgainOnTheNextItem()
        ' Beer requires age verification at 21. Two separate beer UPCs each trigger the check.
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Beer') INSERT INTO Department (Name, AgeVerify, Age, [Tax Rate1]) VALUES ('Beer', 1, '21', '1')")
        For Each upc In {"71", "72"}
            db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = @UPC) INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES (@UPC, 'Lager', 'Beer', 8, 4, 1, 0, 0, 0, 0)", New SqlParameter("@UPC", upc))
        Next
        Dim asked As Integer = 0
        Dim f = OpenRegister()
        Using dialogs As New DialogCloser()
            ' Born three days short of 21 years ago: under age ("Under Age 21" is closed by the closer).
            dialogs.OnOpen(Of frmVerifyage)(Function(v)
                                                If v.Tag Is Nothing Then
                                                    v.Tag = "asked"
                                                    asked += 1
                                                    v.txtDate.Text = Today.AddYears(-21).AddDays(3).ToString("MM/dd/yyyy")
                                                    v.BeginInvoke(New MethodInvoker(AddressOf v.cmdVerify.PerformClick))
                                                End If
                                                Return False
                                            End Function)
            Key(f, "71")
            Key(f, "72")
        End Using
        ' Two prompts show that a refusal is not remembered for the next item. One row means only
        ' the heading: neither beer was added.
        Assert.Equal(2, asked)
        Assert.Equal(1, f.flexGridInvoice.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ARecalledSaleKeepsItsFoodStampItemsForTheTender()
        ' Milk is a 3.25 food-stamp item and the soda is not, so after hold and recall the
        ' food-stamp total must still be exactly the milk's 3.25. The food-stamp tender setting is
        ' outside the snapshot list and is restored in Finally.
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = '81') INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('81', 'Milk', 'Grocery', 3.25, 2, 0, 0, 0, 1, 0)")
        Dim before = CalneLix.My.MySettings.Default.TenderSetting_FoodStamp_UseTender
        CalneLix.My.MySettings.Default.TenderSetting_FoodStamp_UseTender = True
        Try
            Dim f = OpenRegister()
            Key(f, "81")
            Key(f, "12")
            Dim invoice As Integer = f.invoice_id
            f.cmdHold.PerformClick()
            f.RecallInvoice(invoice.ToString)
            Assert.Equal(3.25, FoodStampTotal(f.cmdTender))
            f.Close()
        Finally
            CalneLix.My.MySettings.Default.TenderSetting_FoodStamp_UseTender = before
        End Try
    End Sub

    <Fact>
    Public Sub ASaleRecalledByItsNumberIsChargedToItsCustomersHouseAccount()
        CalneLix.My.MySettings.Default.RegisterSetup_UseSearchForInvoice = True
        Dim customer = CInt(db.Scalar("INSERT INTO Customers (CompanyName, CreditLimit, CustomerBalance) VALUES ('Hill Farm', 300, 40); SELECT SCOPE_IDENTITY()"))
        Dim f = OpenRegister()
        Key(f, "12")
        timers.Add(PickCustomer("Hill Farm"))
        Click(f.lblHeaderCustomer)
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        f.txtSearchInvoice.Text = invoice.ToString
        TestUi.Key(f, "txtSearchInvoice_KeyDown", f.txtSearchInvoice, Keys.Enter)
        Assert.Equal("Hill Farm", f.lblHeaderCustomer.Text)
        ChargeHouseAccount(f)
        f.Close()
        Assert.Equal(2.15D, CDec(Value("SELECT HouseAccount FROM Invoices WHERE InvoiceID = @ID AND OnHold = 0", invoice)))
        Assert.Equal(42.15D, CDec(Value("SELECT CustomerBalance FROM Customers WHERE CustomerID = @ID", customer)))
    End Sub
End Class
