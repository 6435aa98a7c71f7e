Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Joins the "Database" collection to share its fixture and to run in turn with the other classes
''' in it, never alongside them.
''' </summary>
<Collection("Database")>
Public Class PaymentsServiceTests
    Implements IDisposable
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
        db.Scalar("DELETE FROM MercuryConfig")
        db.Scalar("INSERT INTO MercuryConfig (Server1, MerchantID) VALUES ('127.0.0.1', '494901')")
        ' Resetting DeclineWith stops a decline set by one test from carrying into the next.
        DSICLIENTXLib.DSICLientX.DeclineWith = ""
    End Sub

    ''' <summary>The card sales of these tests leave no transactions for the batch screens of later tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' In LIKE, '_' matches any single character, so '910_' catches the tickets 9102, 9103 and
        ' 9104 used here and leaves other invoices alone.
        db.Scalar("DELETE FROM CreditCard WHERE InvoiceID LIKE '910_'")
        db.Scalar("DELETE FROM MercuryConfig")
    End Sub

    ' Opens the card screen as the tender screen does and swipes the card into it, key by key.
    Private Function SwipeSale(ByVal ticket As String, ByVal amount As String) As frmCreditCardMercury
        ' The ticket and amount are filled in before Show, as the tender screen leaves them for
        ' the card screen.
        Dim frm As New frmCreditCardMercury
        frm.txtTicket.Text = ticket
        frm.txtAmount.Text = amount
        frm.Show()
        ' The private KeyPress handler is called once for each character of Swipe and then for a
        ' carriage return, which ends the swipe.
        Dim press As Reflection.MethodInfo = GetType(frmCreditCardMercury).GetMethod("frmCreditCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In Swipe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
        Return frm
    End Function

    <Fact>
    Public Sub ADeclinedCardLeavesTheSaleOpenAndSavesNothing()
        ' Set before the swipe, so the charge made during the swipe comes back declined.
        DSICLIENTXLib.DSICLientX.DeclineWith = "DECLINE"
        Dim frm As frmCreditCardMercury = SwipeSale("9102", "12.00")
        ' A declined card leaves Captured False, puts the decline reason into Status, and writes
        ' no CreditCard row for the ticket.
        Assert.False(frm.Captured)
        Assert.Contains("Declined: DECLINE", frm.Status.Text)
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCard WHERE InvoiceID = '9102'")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub WithNoPaymentServersSetTheCardIsNotCharged()
        db.Scalar("DELETE FROM MercuryConfig")
        ' This config row has a merchant number but no Server1, so no payment server is set.
        db.Scalar("INSERT INTO MercuryConfig (MerchantID) VALUES ('494901')")
        ' The DialogCloser answers whatever message the card screen shows about the missing
        ' server.
        Using New DialogCloser()
            Dim frm As frmCreditCardMercury = SwipeSale("9103", "5.00")
            Assert.False(frm.Captured)
            frm.Dispose()
        End Using
        ' Only the missing CreditCard row is checked here, after the form and the closer are both
        ' gone.
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCard WHERE InvoiceID = '9103'")))
    End Sub

    ''' <summary>Swipes the test card into a gift-card screen, key by key, as the reader types it.</summary>
    Private Shared Sub SwipeGift(ByVal frm As frmGiftCardMercury)
        ' The same key-by-key swipe as SwipeSale, aimed at the gift card screen's private KeyPress
        ' handler.
        Dim press As Reflection.MethodInfo = GetType(frmGiftCardMercury).GetMethod("frmGiftCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In Swipe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
    End Sub

    <Fact>
    Public Sub AGiftCardIssuedAtTenderShowsItsBalanceFromTheGiftCardMenu()
        ' Gift cards go to the gift merchant number.
        db.Scalar("UPDATE MercuryConfig SET MerchantID2 = '595901'")
        ' Issued for 25.00 as the tender screen issues a sold gift card.
        Using issue As New frmGiftCardMercury
            ' The transaction type and the amount are set before Show, the same order SwipeSale
            ' uses.
            issue.transactionType.Text = "Issue"
            issue.txtAmount.Text = "25.00"
            issue.Show()
            SwipeGift(issue)
        End Using
        Dim shown As String = Nothing
        Using dialogs As New DialogCloser(), menu As New frmGiftCardMain
            ' The handler swipes the card as soon as the gift screen opens, keeps its Status text
            ' for the check below, and returns True so the closer closes the screen.
            dialogs.OnOpen(Of frmGiftCardMercury)(Function(f)
                                                      SwipeGift(f)
                                                      shown = f.Status.Text
                                                      Return True
                                                  End Function)
            menu.Show()
            ' The button's click has to open a frmGiftCardMercury for the handler above to run; if
            ' none opens, shown stays Nothing and the assertion fails.
            menu.C1Button1.PerformClick()
        End Using
        ' Both the screen's text and the saved Balance row must show the 25.00 issued above, found
        ' by the card's last four digits 1111.
        Assert.StartsWith("Balance: 25.00", shown)
        Assert.Equal(25.0, CDbl(db.Scalar("SELECT Balance FROM GiftCardTransactionDetails WHERE TranCode = 'Balance' AND CardNumber LIKE '%1111'")))
    End Sub

    <Fact>
    Public Sub SettlingTheBatchRecordsItsSummaryAndItsClose()
        ' A 10.00 sale on ticket 9104 gives the batch something to settle; the card screen is
        ' disposed right after.
        SwipeSale("9104", "10.00").Dispose()
        ' The setting is switched back off in Finally, so a failing assertion does not leave it on
        ' for later tests.
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = True
        Try
            Using dialogs As New DialogCloser(), frm As New frmBatchSettle
                frm.Show()
                frm.cmdOK.PerformClick()
                ' The settle screen's logout flag set means the settle ran through to its end.
                Assert.True(frm.logout)
            End Using
        Finally
            CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        End Try
        ' The settle writes two MercuryBatch rows, one with Summary = 1 and one with Summary = 0.
        ' The >= 10 allows for other sales in the same batch besides the 10.00 here.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM MercuryBatch WHERE Summary = 1 AND NetBatchTotal >= 10")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM MercuryBatch WHERE Summary = 0 AND NetBatchTotal >= 10")))
    End Sub

    <Fact>
    Public Sub AWorkOrderQuoteIsSavedWithItsItems()
        ' SCOPE_IDENTITY returns a decimal, so CInt turns the new customer's ID into an Integer.
        Dim cust As Integer = CInt(db.Scalar("INSERT INTO Customers (CompanyName, CustomerNumber) VALUES ('Quote Tester', 'Q-1'); SELECT SCOPE_IDENTITY()"))
        Dim uc As New ucWorkOrder With {.mainform = New MainScreen}
        ' Host(uc).FindForm() gives the form the control sits on, and that form is disposed at End
        ' Using.
        Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
            uc.Shown()
            ' The customer is picked from the customer list as the user double-clicks it.
            dialogs.OnOpen(Of frmCustomerList)(Function(f)
                                                   For i As Integer = 0 To f.C1TrueDBGrid1.RowCount - 1
                                                       If CStr(f.C1TrueDBGrid1(i, "CustomerID")) = cust.ToString Then
                                                           f.C1TrueDBGrid1.Row = i
                                                           f.cmdselect_Click(f, EventArgs.Empty)
                                                       End If
                                                   Next
                                                   Return False
                                               End Function)
            uc.cmdNew.PerformClick()
            ' The customer chosen in the list is the one now set on the work order.
            Assert.Equal(cust.ToString, uc.CustomerID)
            uc.txtItemNumber.Text = "WO-LABOUR"
            uc.txtDescription.Text = "Bench labour"
            uc.txtQty.Text = "2"
            uc.txtPrice.Text = "3.50"
            ' The private Add handler is called by reflection, since the test does not go through
            ' the button here.
            uc.GetType().GetMethod("cmdAddItem_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(uc, {uc, EventArgs.Empty})
            uc.cmdSave.PerformClick()
        End Using
        ' The order total is 2 × 3.50 = 7.00, and the saved line keeps its quantity of 2.
        Assert.Equal(7.0, CDbl(db.Scalar("SELECT OrderTotal FROM WorkOrder WHERE CustomerID = @c", New SqlClient.SqlParameter("@c", cust))))
        Assert.Equal(2.0, CDbl(db.Scalar("SELECT d.Qty FROM WorkOrderDetails d INNER JOIN WorkOrder w ON w.InvoiceID = d.OrderID WHERE w.CustomerID = @c AND d.ProductID = 'WO-LABOUR'", New SqlClient.SqlParameter("@c", cust))))
    End Sub

    <Fact>
    Public Sub AWorkOrderConvertedFromTheDashboardOpensTheRegisterWithItsLines()
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('WO-CONV', 'Quoted part', 'General', 4.25, 1, 0, 0, 0, 0, 0)")
        ' SCOPE_IDENTITY gives the new order's number, and the detail line below is tied to it.
        Dim order As Integer = CInt(db.Scalar("INSERT INTO WorkOrder (OrderDate, CustomerID) VALUES (GETDATE(), '1'); SELECT SCOPE_IDENTITY()"))
        db.Scalar("INSERT INTO WorkOrderDetails (OrderID, ProductID, Qty, UnitPrice, Cost, Tax, ItemDescription) VALUES (@o, 'WO-CONV', 3, 4.25, 0, 0, 'Quoted part')", New SqlClient.SqlParameter("@o", order))
        Dim rung As New List(Of String)
        Dim uc As New ucWorkOrder With {.mainform = New MainScreen}
        Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
            ' Handlers are keyed by exact type, so this one is registered under MessageBox's
            ' private MessageBoxForm type and answers only message boxes. Setting DialogResult to
            ' Yes closes the box, so the handler returns False and does not close it again.
            dialogs.OnOpen(Of Form)(Function(f)
                                        f.DialogResult = DialogResult.Yes
                                        Return False
                                    End Function, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
            ' Rows are read from 1, past row 0 of the grid, each one recorded as its plu and
            ' quantity; returning True then closes the register.
            dialogs.OnOpen(Of CalneLix.tallebex.frmInvoiceClassic)(Function(f)
                                                                       For r As Integer = 1 To f.flexGridInvoice.Rows.Count - 1
                                                                           rung.Add(f.flexGridInvoice(r, "plu").ToString & " x" & f.flexGridInvoice(r, "quantity").ToString)
                                                                       Next
                                                                       Return True
                                                                   End Function)
            uc.Shown()
            ' The order made above is picked in the dashboard grid by matching its InvoiceId.
            For r As Integer = 0 To uc.C1TrueDBGrid1.RowCount - 1
                If CStr(uc.C1TrueDBGrid1(r, "InvoiceId")) = order.ToString Then uc.C1TrueDBGrid1.Row = r
            Next
            uc.cmdConvertInvoice.PerformClick()
        End Using
        ' The register shows exactly one line, the quoted part with a quantity of 3.
        Assert.Equal({"WO-CONV x3"}, rung.ToArray())
    End Sub

    <Fact>
    Public Sub AWorkOrderLineIsEditedToANewQuantity()
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('WO-EDIT', 'Bench part', 'General', 2.5, 1, 0, 0, 0, 0, 0)")
        Dim order As Integer = CInt(db.Scalar("INSERT INTO WorkOrder (OrderDate, CustomerID, ItemQty) VALUES (GETDATE(), '1', 0); SELECT SCOPE_IDENTITY()"))
        ' The edit runs inside AddToWorkOrder, while the screen is still open: Edit on the line, a
        ' new quantity of 3, then the private save handler.
        AddToWorkOrder(order, "WO-EDIT", "2", Sub(uc)
                                                  Click(uc.cmdEditItem)
                                                  uc.txtQtyE.Text = "3"
                                                  uc.GetType().GetMethod("cmsaveAppointment_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(uc, {uc, EventArgs.Empty})
                                              End Sub)
        Assert.Equal(3.0, CDbl(db.Scalar("SELECT Qty FROM WorkOrderDetails WHERE OrderID = @o AND ProductID = 'WO-EDIT'", New SqlClient.SqlParameter("@o", order))))
    End Sub

    <Fact>
    Public Sub AWorkOrderLineOfAFixedTaxDepartmentCarriesTheTax()
        ' A fixed tax of 0.25 (TypeFixed = 1), and its new ID is kept for the department below.
        Dim tax As Integer = CInt(db.Scalar("INSERT INTO TaxInfo (TaxName, Value, TypePercent, TypeFixed) VALUES ('Bottle fee', 0.25, 0, 1); SELECT SCOPE_IDENTITY()"))
        ' The department's Tax Rate1 holds the tax's ID as text.
        db.Scalar("INSERT INTO Department (Name, [Tax Rate1]) VALUES ('WO-FIXED', @t)", New SqlClient.SqlParameter("@t", tax.ToString))
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('WO-FIX', 'Bottled water', 'WO-FIXED', 1.5, 1, 1, 0, 0, 0, 0)")
        Dim order As Integer = CInt(db.Scalar("INSERT INTO WorkOrder (OrderDate, CustomerID, ItemQty) VALUES (GETDATE(), '1', 0); SELECT SCOPE_IDENTITY()"))
        AddToWorkOrder(order, "WO-FIX", "1")
        ' One item of a taxed product in a fixed-tax department carries the fixed 0.25 on its
        ' line, not a percentage of the 1.50 price.
        Assert.Equal(0.25, CDbl(db.Scalar("SELECT Tax FROM WorkOrderDetails WHERE OrderID = @o AND ProductID = 'WO-FIX'", New SqlClient.SqlParameter("@o", order))))
    End Sub

    ''' <summary>Opens the work order with Edit and adds the item by its code and quantity, as Enter and Add do on the screen; <paramref name="more"/> then goes on while the screen is open.</summary>
    Private Sub AddToWorkOrder(order As Integer, upc As String, qty As String, Optional more As Action(Of ucWorkOrder) = Nothing)
        ' Each call builds its own screen and its own MainScreen; the form that hosts them is
        ' disposed when the method ends.
        Dim uc As New ucWorkOrder With {.mainform = New MainScreen}
        Using frm As Form = Host(uc).FindForm()
            uc.Shown()
            ' Selects the order in the grid by its InvoiceId, so Edit opens that order.
            For r As Integer = 0 To uc.C1TrueDBGrid1.RowCount - 1
                If CStr(uc.C1TrueDBGrid1(r, "InvoiceId")) = order.ToString Then uc.C1TrueDBGrid1.Row = r
            Next
            uc.cmdedit.PerformClick()
            uc.txtItemNumber.Text = upc
            ' Enter on the item number runs the lookup the screen does before Add.
            Key(uc, "txtItemNumber_KeyDown", uc.txtItemNumber, Keys.Enter)
            uc.txtQty.Text = qty
            uc.GetType().GetMethod("cmdAddItem_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(uc, {uc, EventArgs.Empty})
            ' The optional action runs before End Using, while the screen and its selected line
            ' still exist.
            more?.Invoke(uc)
        End Using
    End Sub

    <Fact>
    Public Sub AServiceTicketIsOpenedAndItsDiagnosticSaved()
        Dim cust As Integer = CInt(db.Scalar("INSERT INTO Customers (CompanyName, Phone) VALUES ('Repair Tester', '555-0111'); SELECT SCOPE_IDENTITY()"))
        Dim code As Integer = CInt(db.Scalar("INSERT INTO ServiceDeptDiagCodes (Diagnostic) VALUES ('Fan replaced'); SELECT SCOPE_IDENTITY()"))
        Dim uc As New ucServiceDept With {.MainForm = New MainScreen}
        Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
            ' Prompts whose text holds either phrase are answered No; every other prompt is
            ' answered Yes.
            dialogs.No.AddRange({"Print Service Order", "create an Invoice"})
            uc.Shown()
            ' The screen loads in the background, so fields are filled only after the worker is
            ' done.
            WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
            uc.txtCustID.Text = cust.ToString
            uc.txtCustName.Text = "Repair Tester"
            uc.txtMake.Text = "Acme"
            Click(uc.cmdSaveServiceTicket)
            ' A non-empty ticket label shows the save created the ticket and displayed its ID.
            Assert.NotEqual("", uc.lblServiceID.Text)
            ' The diagnostic list's index is found through its binding source by the new code's
            ' ID.
            uc.cmboDiagCode.SelectedIndex = uc.ServiceDeptDiagCodesBindingSource.Find("ID", code)
            uc.txtOther.Text = "Noisy fan"
            Click(uc.cmdUpdateDiag1)
        End Using
        ' The ticket is found by the customer and the make typed above, and its diagnostic must
        ' carry the chosen code and the typed note.
        Dim ticket As Object = db.Scalar("SELECT ID FROM ServiceDept WHERE CustID = @c AND SystemMake = 'Acme'", New SqlClient.SqlParameter("@c", cust))
        Assert.Equal(code, CInt(db.Scalar("SELECT DiagCode FROM ServiceDeptDiagnostic WHERE ServiceID = @t AND Other = 'Noisy fan'", New SqlClient.SqlParameter("@t", ticket))))
    End Sub

    <Fact>
    Public Sub CompleteTicketWithNoTicketPickedCompletesTheFirstPendingTicket()
        ' All existing tickets are marked completed first, so the only pending tickets are the two
        ' made in this test.
        db.Scalar("UPDATE ServiceDept SET Completed = 1")
        Dim cust As Integer = CInt(db.Scalar("INSERT INTO Customers (CompanyName) VALUES ('Pending Tester'); SELECT SCOPE_IDENTITY()"))
        Dim user = CalneLix.My.MySettings.Default.RegisterSetup_LastUserID
        ' The user setting is set to "1" for the screen and written back after the Using block.
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        Dim uc As New ucServiceDept With {.MainForm = New MainScreen}
        Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
            dialogs.No.AddRange({"Print Service Order", "create an Invoice"})
            uc.Shown()
            WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
            ' Two tickets made in this visit; the pending list's page is not shown.
            For Each make In {"Acme", "Zeta"}
                uc.txtCustID.Text = cust.ToString
                uc.txtCustName.Text = "Pending Tester"
                uc.txtMake.Text = make
                Click(uc.cmdSaveServiceTicket)
            Next
            ' No ticket is picked before Complete, which is the case this test covers.
            Click(uc.cmdcompleteticket)
        End Using
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = user
        ' Only the first ticket saved, Acme, is completed, and Zeta stays pending.
        Assert.True(CBool(db.Scalar("SELECT Completed FROM ServiceDept WHERE CustID = @c AND SystemMake = 'Acme'", New SqlClient.SqlParameter("@c", cust))))
        Assert.False(CBool(db.Scalar("SELECT Completed FROM ServiceDept WHERE CustID = @c AND SystemMake = 'Zeta'", New SqlClient.SqlParameter("@c", cust))))
    End Sub

    <Fact>
    Public Sub AnInvoiceEnteredOnATicketIsSavedOnHoldAndLinkedToIt()
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('SVC-PART', 'Power supply', 'General', 39.99, 20, 0, 0, 0, 0, 0)")
        Dim cust As Integer = CInt(db.Scalar("INSERT INTO Customers (CompanyName) VALUES ('Invoice Tester'); SELECT SCOPE_IDENTITY()"))
        ' An open, uncompleted ticket for the new customer, made straight in the table.
        Dim ticket As Integer = CInt(db.Scalar("INSERT INTO ServiceDept (Closed, Completed, CreatedDate, CustID) VALUES (0, 0, GETDATE(), @c); SELECT SCOPE_IDENTITY()", New SqlClient.SqlParameter("@c", cust)))
        Dim uc As New ucServiceDept With {.MainForm = New MainScreen}
        Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
            uc.Shown()
            WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
            ' The ticket is picked as a double-click on the ticket list picks it.
            uc.lblServiceID.Text = ticket.ToString
            uc.lblCustID.Text = cust.ToString
            ' A new grid row with only the item code; Enter on that row fills in the rest of the
            ' line.
            Dim line As DataRow = uc.gridInvoiceEntry.NewRow()
            line("UPCCode") = "SVC-PART"
            uc.gridInvoiceEntry.Rows.Add(line)
            uc.gridInvoiceEntry.Row = 0
            Key(uc, "gridInvoiceEntry_KeyDown", uc.gridInvoiceEntry, Keys.Enter)
            Click(uc.cmdSaveInvoice1)
            ' No dialog showed during the save.
            Assert.Empty(dialogs.Shown)
        End Using
        ' The ticket's InvoiceID links it to the invoice the save created, which must be on hold
        ' at 39.99 with one line of the part.
        Dim invoice As Object = db.Scalar("SELECT InvoiceID FROM ServiceDept WHERE ID = @t", New SqlClient.SqlParameter("@t", ticket))
        Assert.Equal(39.99, CDbl(db.Scalar("SELECT OrderTotal FROM Invoices WHERE InvoiceID = @i AND OnHold = 1", New SqlClient.SqlParameter("@i", invoice))))
        Assert.Equal("Power supply", db.Scalar("SELECT ItemDescription FROM InvoiceDetails WHERE OrderID = @i AND ProductID = 'SVC-PART' AND Qty = 1", New SqlClient.SqlParameter("@i", invoice)))
    End Sub

    <Fact>
    Public Sub TheStoredWICSerialsAreListedWhenThePanelIsOpenedAgain()
        ' A stored serial with Sent = 0, deleted again in Finally.
        db.Scalar("INSERT INTO WICFTP (SerialNumber, DateAdded, Sent) VALUES ('WX55555555', GETDATE(), 0)")
        Dim settings = CalneLix.My.MySettings.Default
        ' The licensed edition is saved here and written back in Finally.
        Dim edition = settings.LicensedVersion
        settings.LicensedVersion = 3
        settings.RegisterSetup_LastUserID = "1"
        settings.RegisterSetup_LastUserPassword = "1234"
        Try
            Using main As New MainScreen
                main.Show()
                Dim uc As ucWICMain = Nothing
                ' The WIC tile, then back to the dashboard and the tile again, each time on the serials tab.
                For visit = 1 To 2
                    If uc IsNot Nothing Then main.returntomain()
                    GetType(MainScreen).GetMethod("TileWIC_ItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, {Nothing, Nothing})
                    uc = CType(main.z, ucWICMain)
                    uc.RibbonTabWICSerial.Selected = True
                    WaitWhile(Function() False)
                Next
                ' After Select All, the stored serial must be among the selected items, read
                ' through the list's DataView.
                Click(uc.ccmdSelectAll)
                Dim view As DataView = CType(CType(uc.C1List1.DataSource, BindingSource).List, DataView)
                Assert.Contains("WX55555555", uc.C1List1.SelectedIndices.Cast(Of Integer).Select(Function(i) CStr(view(i)("SerialNumber"))))
            End Using
        Finally
            settings.LicensedVersion = edition
            db.Scalar("DELETE FROM WICFTP WHERE SerialNumber = 'WX55555555'")
        End Try
    End Sub

    <Fact>
    Public Sub AWICSerialIsCapturedAndItsFileSentToTheFTPServer()
        ' FTP_ROOT is set to a fresh temp folder, and the Finally block removes both the variable
        ' and the folder.
        Dim ftp As String = IO.Path.Combine(IO.Path.GetTempPath(), "wic-ftp-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("FTP_ROOT", ftp)
        ' The location's vendor ID and WIC login are filled in; the V123 vendor ID shows up again
        ' in the sent file.
        db.Scalar("UPDATE LocationInfo SET VendorID = 'V123', WicUserID = 'wic', WicPassword = 'pw'")
        Dim uc As New ucWICMain With {.mainform = New MainScreen}
        Try
            Using dialogs As New DialogCloser(), frm As Form = Host(uc).FindForm()
                ' The offer to view the current WIC file is answered No.
                dialogs.No.Add("view the current WIC File")
                ' The upload form is answered by pressing its Select button, and returning True
                ' then closes it.
                dialogs.OnOpen(Of frmWicUpload)(Function(f)
                                                    f.cmdSelect.PerformClick()
                                                    Return True
                                                End Function)
                uc.Shown()
                uc.txtSerial.Text = "WX12345678"
                Key(uc, "txtSerial_KeyDown", uc.txtSerial, Keys.Enter)
                Dim view As DataView = CType(CType(uc.C1List1.DataSource, BindingSource).List, DataView)
                For i As Integer = 0 To view.Count - 1
                    ' Only the new serial is left selected, so it is the only one sent.
                    uc.C1List1.SetSelected(i, CStr(view(i)("SerialNumber")) = "WX12345678")
                Next
                Click(uc.cmdSend)
                ' Apart from messages about the WIC file, no dialog showed.
                Assert.Empty(dialogs.Shown.Where(Function(m) Not m.Contains("WIC File")))
            End Using
            ' Single also checks that exactly one file was written under the folder named for the
            ' FTP host.
            Dim sent As String = IO.Directory.GetFiles(IO.Path.Combine(ftp, "ftp.vwix.ca.gov")).Single()
            ' The file holds four lines, each with its own leading letter: one with MVWIX, one
            ' with the vendor ID, one with the serial and one with a count.
            Assert.Equal({"MVWIX", "HV123", "DWX12345678", "T0000001"}, IO.File.ReadAllLines(sent))
            ' Once the file is sent, the serial's row is marked Sent.
            Assert.True(CBool(db.Scalar("SELECT Sent FROM WICFTP WHERE SerialNumber = 'WX12345678'")))
        Finally
            Environment.SetEnvironmentVariable("FTP_ROOT", Nothing)
            If IO.Directory.Exists(ftp) Then IO.Directory.Delete(ftp, True)
        End Try
    End Sub
End Class

' Closes the program's message dialogs (frmError) as they open, answering Yes unless the message
' holds one of the texts in No; other dialogs go to what OnOpen registered for their type.
Public Class DialogCloser
    Implements IDisposable
    ''' <summary>
    ''' Ticks every 50 ms; it only ticks while the UI thread pumps messages, so a modal dialog's
    ''' loop is enough for it.
    ''' </summary>
    Private ReadOnly timer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Keyed by the form's exact type from GetType, so a handler never matches a subclass or a base
    ''' type.
    ''' </summary>
    Private ReadOnly handlers As New Dictionary(Of Type, Func(Of Form, Boolean))
    ''' <summary>
    ''' Holds a form while its handler runs, so a tick during that handler's own message loop does
    ''' not run the handler on it again.
    ''' </summary>
    Private ReadOnly handled As New HashSet(Of Form)
    ''' <summary>
    ''' Every frmError message seen, in order, for tests to check.
    ''' </summary>
    Public Shown As New List(Of String)
    ''' <summary>
    ''' Texts that turn a frmError answer into No.
    ''' </summary>
    Public No As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, Sub()
                                   ' ToList takes a snapshot, because closing forms changes
                                   ' Application.OpenForms while the loop runs.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If TypeOf f Is frmError Then
                                           Dim m As frmError = CType(f, frmError)
                                           Shown.Add(m.message)
                                           ' Result is True unless the message contains one of the
                                           ' texts in No. For example, with No holding "create an
                                           ' Invoice", the message "Do you want to create an
                                           ' Invoice?" gets False and any other message gets True.
                                           m.Result = Not No.Any(Function(t) m.message.Contains(t))
                                           f.Close()
                                       ElseIf handlers.ContainsKey(f.GetType()) AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                                           handled.Add(f)
                                           ' True closes the form and keeps it in handled; False
                                           ' takes it out again, so the handler runs again on a
                                           ' later tick.
                                           If handlers(f.GetType())(f) Then f.Close() Else handled.Remove(f)
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Runs act on a dialog of type T once it shows; it closes when act returns True, else act runs again.</summary>
    Public Sub OnOpen(Of T As Form)(ByVal act As Func(Of T, Boolean), Optional ByVal type As Type = Nothing)
        ' A later registration for the same type replaces the earlier one; the optional type lets
        ' the key be a type that T cannot name.
        handlers(If(type, GetType(T))) = Function(f) act(CType(f, T))
    End Sub

    ''' <summary>Has the tender pay the sale with one of its keys, once; it closes on the change screen, or with the sale
    ''' still due after the key, as the cashier would.</summary>
    Public Sub PayWith(ByVal key As Func(Of CalneLix.tallebex.frmTender, Button))
        ' The tender's Tag goes from Nothing to "paying" to "paid", so the key is clicked only
        ' once, however many ticks pass.
        OnOpen(Of CalneLix.tallebex.frmTender)(Function(t)
                                                   If t.txtChange.Visible Then
                                                       t.cmdOK.PerformClick()
                                                       Return True
                                                   End If
                                                   If t.Tag Is Nothing Then
                                                       t.Tag = "paying"
                                                       ' BeginInvoke runs the click after this tick
                                                       ' returns, so the closer can still answer any
                                                       ' dialogs the click opens.
                                                       t.BeginInvoke(New MethodInvoker(Sub()
                                                                                           Click(key(t))
                                                                                           t.Tag = "paid"
                                                                                       End Sub))
                                                   End If
                                                   ' The tender closes once the key's click has
                                                   ' returned, and stays open while that click is still
                                                   ' running.
                                                   Return "paid".Equals(t.Tag)
                                               End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the timer stops the polling, and the handlers no longer run on the forms that
        ' open after this point.
        timer.Dispose()
    End Sub
End Class
