Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The setup, time clock and billing panels as MainScreen and the sign-in screen open
''' them, driven through their own buttons against the SQL Server stand-in.
''' </summary>
<Collection("Database")>
Public Class SetupTests
    Implements IDisposable
    ''' <summary>
    ''' The shared Database of the "Database" collection; its Scalar runs SQL against the same
    ''' database the panels use, so the asserts read back what the panels saved.
    ''' </summary>
    Private ReadOnly db As Database
    ''' <summary>
    ''' Messages of every frmError the timer closed during the test; tests assert it empty after a
    ''' step, or equal to the exact messages expected.
    ''' </summary>
    Private ReadOnly errors As New List(Of String)
    ''' <summary>
    ''' Ticks every 50 ms on the UI thread, so it fires inside the DoEvents calls of Click and
    ''' WaitWhile and inside a modal dialog's own message loop.
    ''' </summary>
    Private ReadOnly answer As New Timer With {.Interval = 50}
    ''' <summary>What the next amount dialog (frmManualPrice) is answered with.</summary>
    Private amount As String

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own error list and its own
    ''' timer, started here before the test body runs.
    ''' </summary>
    Public Sub New(db As Database)
        Me.db = db
        ' Each tick answers all open error dialogs and amount dialogs; ToList copies the open
        ' forms first because closing one changes Application.OpenForms during the loop.
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmError)().ToList()
                                        errors.Add(f.message)
                                        ' Result is set to True before closing, so a panel that
                                        ' asks a question through frmError goes on as if it were
                                        ' confirmed.
                                        f.Result = True
                                        f.Close()
                                    Next
                                    For Each f In Application.OpenForms.OfType(Of frmManualPrice)().ToList()
                                        ' Setting DialogResult on a modal form ends its ShowDialog
                                        ' with OK; amount stays Nothing until a test sets it, as
                                        ' the bank test does.
                                        f.txtAmount.Text = amount
                                        f.DialogResult = DialogResult.OK
                                    Next
                                End Sub
        answer.Start()
    End Sub

    ''' <summary>
    ''' Only the timer is released here; the forms made by Host are disposed by the HostsClosed
    ''' attribute after each test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
    End Sub

    <Fact>
    Public Sub TaxRateIsSaved()
        ' Host docks the panel in a shown 1280x900 form; Shown is then called by hand to run the
        ' panel's loading step.
        Dim uc = Host(New ucSystemSetup With {.mainform = New MainScreen()})
        uc.Shown()
        ' The edit goes through the binding source's current row, so it lands in the dataset that
        ' the update button saves.
        CType(uc.TaxInfoBindingSource.Current, DataRowView)("Value") = 7.5
        Click(uc.cmdtaxupdate)
        Assert.Empty(errors)
        Assert.Equal(7.5D, CDec(db.Scalar("SELECT Value FROM TaxInfo WHERE IDNumber = 1")))
        ' Puts the rate back to 8.25 in the shared database, so later tests do not see the 7.5
        ' saved here.
        db.Scalar("UPDATE TaxInfo SET Value = 8.25 WHERE IDNumber = 1")
        ' A rate added with its ID left blank is numbered by the database.
        uc.POSDataSet.TaxInfo.Rows.Add(DBNull.Value, "County Tax", 1.5D)
        Click(uc.cmdtaxupdate)
        Assert.Empty(errors)
        ' IDNumber 1 already exists, so any number the database gives the new rate is greater than
        ' 1.
        Assert.True(CInt(db.Scalar("SELECT IDNumber FROM TaxInfo WHERE TaxName = 'County Tax'")) > 1)
        db.Scalar("DELETE FROM TaxInfo WHERE TaxName = 'County Tax'")
    End Sub

    <Fact>
    Public Sub UserIsAddedWithAHashedPassword()
        Dim uc = Host(New ucUsers With {.mainform = New MainScreen()})
        uc.Shown()
        ' Finds a navigator button by name anywhere below MetroNavigation1; index 0 throws if the
        ' name is missing, which fails the test at that step.
        Dim nav = Function(name As String) CType(uc.MetroNavigation1.Controls.Find(name, True)(0), Button)
        Click(nav("NavAdd"))
        uc.InputTextBox2.Text = "Clerk"
        uc.txtName.Text = "Tester"
        uc.txtLevel.Text = "2"
        uc.txtPassword.Text = "abc1234"
        Click(nav("NavUpdate"))
        Dim stored = CStr(db.Scalar("SELECT Password FROM Users WHERE Name = 'Clerk'"))
        ' The stored value must differ from the typed password, yet verify against it as an MD5
        ' hash through the program's own VerifyHash.
        Assert.NotEqual("abc1234", stored)
        Assert.True(CalneLix.tallebex.Cryptography.VerifyHash("abc1234", "MD5", stored))
        ' The list holds the users not terminated; the sign-in shows the new user's tile and takes the password.
        Assert.Contains(uc.POSDataSet.Users.Rows.Cast(Of DataRow), Function(r) r("Name").ToString = "Clerk")
        ' A new MainScreen opens the sign-in panel as main.z when it is shown; DoEvents lets that
        ' happen before the cast.
        Using main As New MainScreen
            main.Show()
            Application.DoEvents()
            Dim login = CType(main.z, ucLogIn)
            ' The user tiles are filled by the sign-in panel's worker, so the test waits for the
            ' worker and for what it posts before it looks for the tile.
            WaitWhile(Function() login.BackgroundWorker1.IsBusy)
            Dim tile = login.TileControl1.Groups.SelectMany(Function(g) g.Items).First(Function(t) t.Text.Contains("Clerk"))
            ' OnItemClick is not public, so reflection raises the tile's click as a tap would,
            ' which picks the user before the password is typed.
            tile.GetType().GetMethod("OnItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tile, {New DevExpress.XtraEditors.TileItemEventArgs(tile)})
            login.txtPassword.Text = "abc1234"
            CType(login.Controls.Find("cmLogIn", True)(0), Button).PerformClick()
            ' A successful sign-in leaves main.z empty and records the user's name in the
            ' settings.
            Assert.Null(main.z)
            Assert.Equal("Clerk", CalneLix.My.MySettings.Default.RegisterSetup_LastUserName)
        End Using
    End Sub

    <Fact>
    Public Sub ClockInThenOutLeavesATimeClockRowWithHours()
        Dim uc = Host(New ucTimeCardPunch With {.ReturntoMain = False})
        uc.Shown()
        ' The same four digits are typed before each press; the check at the end looks for
        ' TimeClock rows of IDNumber 1.
        For Each digit In "1234"
            Dim b = uc.Controls.Find("btn" & digit, True)(0)
            Click(b)
        Next
        Assert.Equal("&Clock In", uc.cmdClock.Text)
        Click(uc.cmdClock)
        For Each digit In "1234"
            Click(uc.Controls.Find("btn" & digit, True)(0))
        Next
        ' The caption now reads Clock Out, so the first press left a punch open for this employee.
        Assert.Equal("&Clock Out", uc.cmdClock.Text)
        Click(uc.cmdClock)
        Assert.Empty(errors)
        ' There must be exactly one closed row with hours, so the second press closed the row the
        ' first press opened instead of adding another.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM TimeClock WHERE IDNumber = 1 AND time_timeout IS NOT NULL AND RegularHours IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub BillingPaymentPaysTheHouseAccountInvoice()
        ' SCOPE_IDENTITY returns the new CustomerID as a decimal inside an Object; it is passed on
        ' as CInt or as a SqlParameter value.
        Dim cust = db.Scalar("INSERT INTO Customers (CompanyName, CustomerBalance) VALUES ('House Co', 0); SELECT SCOPE_IDENTITY()")
        CalneLix.tallebex.dbConnection.AddBillingInvoice(CInt(cust), "9001", "", 42.5, Now, Now.AddDays(30), "0", 0, "", "", 0)
        ' Brings the balance up to the 42.5 of the invoice, so paying the invoice in cash should
        ' take it back to 0.
        CalneLix.tallebex.dbConnection.UpdateCustomer(42.5, CInt(cust), 0)
        ' On a screen of 1400x770, whose payment page is lower than the page's design.
        Dim uc As New ucBilling With {.mainform = New MainScreen(), .FirstTimeLoad = True, .Dock = DockStyle.Fill}
        ' The 770-pixel height is the screen the payment page must still fit; the form goes into
        ' Hosts so HostsClosed disposes it.
        Dim screen As New Form With {.Size = New Drawing.Size(1400, 770)}
        Hosts.Add(screen)
        screen.Controls.Add(uc)
        screen.Show()
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        ' SUM over no matching rows returns NULL, so once the invoice is paid in full this gives
        ' DBNull rather than 0.
        Dim outstanding = Function() db.Scalar("SELECT SUM(Amount) FROM BillingInvoices WHERE PaidInFull = 0 AND CustID = @c", New SqlParameter("@c", cust))
        Assert.Equal(42.5D, CDec(outstanding()))
        Dim row = uc.BillDashBoardBindingSource.Find("OrderID", 9001)
        ' Find returns a position in the data, while the grid's rows start after its fixed rows;
        ' with one fixed row, position 0 is grid row 1.
        uc.C1FlexGrid1.Row = row + uc.C1FlexGrid1.Rows.Fixed
        Click(uc.cmdPostPayment)
        uc.C1List1.SetSelected(0, True)
        Click(uc.cmdMakePayment)
        ' The payment page's keys and tenders (Check and Debit too) lie within it.
        Assert.All(uc.C1Sizer2.Controls.Cast(Of Control)(), Sub(c) Assert.True(uc.C1Sizer2.ClientRectangle.Contains(c.Bounds), c.Name))
        ' Cash pays the whole 42.5: the payment row holds 42.5 as Cash, and the customer's balance
        ' goes back to 0.
        Click(uc.cmdCash)
        Assert.Equal(DBNull.Value, outstanding())
        Assert.Equal(42.5D, CDec(db.Scalar("SELECT Cash FROM BillingPayments WHERE OrderID = 9001")))
        Assert.Equal(0D, CDec(db.Scalar("SELECT CustomerBalance FROM Customers WHERE CustomerID = @c", New SqlParameter("@c", cust))))
    End Sub

    <Fact>
    Public Sub BillingCustomersTabShowsTheHouseAccountBalance()
        Dim cust = db.Scalar("INSERT INTO Customers (CompanyName, CustomerBalance) VALUES ('Balance Co', 0); SELECT SCOPE_IDENTITY()")
        CalneLix.tallebex.dbConnection.UpdateCustomer(18.25, CInt(cust), 0)
        Dim uc = Host(New ucBilling With {.mainform = New MainScreen(), .FirstTimeLoad = True})
        uc.Shown()
        WaitWhile(Function() uc.BackgroundWorker1.IsBusy)
        ' Selecting the ribbon tab brings up the customers grid; DoEvents lets it bind before the
        ' row is looked up.
        uc.RibbonTabCustomers.Selected = True
        Application.DoEvents()
        ' The position that Find returns is used directly as the grid's row index.
        Dim row = uc.BillingCustomersBindingSource.Find("CustomerID", cust)
        Assert.Equal(18.25D, CDec(uc.GridCustomers(row, "Balance")))
    End Sub

    <Fact>
    Public Sub BankReconciliationCarriesTheBalanceAndAddsCashFromTheBank()
        ' The 50 in this row is the balance that is carried forward: 50 plus the 200 added below
        ' gives the 250 expected at the end.
        db.Scalar("INSERT INTO Bank_Recon VALUES (@d, 0, 50, @d, @d)", New SqlParameter("@d", Date.Today))
        Dim uc = Host(New ucBank With {.mainform = New MainScreen()})
        uc.Shown()
        Click(uc.cmdCashFromBank)
        ' Set before cmdAddBank, so the amount dialog that this click opens is answered with 200.
        amount = "200"
        Click(uc.cmdAddBank)
        Assert.Equal(200D, CDec(db.Scalar("SELECT SUM(CashFromBank) FROM Bank")))
        ' F11 opens the reconciliation page; the run counts up to the picked date and time.
        uc.TabPageManual.Show()
        ' A time in tomorrow makes the run count everything recorded today, including the 200 just
        ' added.
        uc.DateTimePicker1.Value = Date.Today.AddDays(1)
        Click(uc.C1Button1)
        Assert.Empty(errors)
        Assert.Equal("250.00", uc.txtTodayCashBalance.Text)
        Assert.Equal(250D, CDec(db.Scalar("SELECT EndingCash FROM Bank_Recon WHERE ID = (SELECT MAX(ID) FROM Bank_Recon)")))
    End Sub

    <Fact>
    Public Sub TimeCardIsAddedThenEdited()
        ' NewReportDates creates a period from a week ago to a week ahead and returns its Id,
        ' which is then looked up in the period combo's binding source.
        Dim period = CalneLix.tallebex.dbConnection.NewReportDates(Date.Today.AddDays(-7), Date.Today.AddDays(7))
        Dim uc = Host(New ucTimeCardMain With {.mainform = New MainScreen()})
        uc.Shown()
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage2
        Application.DoEvents()
        Click(uc.C1TrueDBGrid1)
        uc.cmboPeriod.SelectedIndex = uc.ReportDatesBindingSource.Find("Id", period)
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage3
        Click(uc.cmdAdd)
        ' 9:00 to 18:00 makes a card with a Total of 9 hours; the card is found by that total, and
        ' its RegularHours of 8 is one hour less.
        uc.AddTimeIn.Value = Date.Today.AddHours(9)
        uc.AddTimeOut.Value = Date.Today.AddHours(18)
        Click(uc.Button3)
        Assert.Empty(errors)
        Dim card = CType(uc.EditClockInBindingSource(uc.EditClockInBindingSource.Find("Total", TimeSpan.FromHours(9))), DataRowView)
        Assert.Equal(TimeSpan.FromHours(8), card("RegularHours"))
        card("RegularHours") = TimeSpan.FromHours(7)
        ' The card's ID is taken here so the saved row can be read back after the update.
        Dim id = New SqlParameter("@id", card("ID"))
        Click(uc.cmdUpdateEdit)
        Assert.Empty(errors)
        ' The RegularHours column is read back as a TimeSpan and compared with the 7 hours set in
        ' the grid row.
        Assert.Equal(TimeSpan.FromHours(7), db.Scalar("SELECT RegularHours FROM TimeClock WHERE ID = @id", id))
        ' Select All picks no one employee, so no record is added for it.
        Click(uc.cmdselall)
        Click(uc.cmdAdd)
        Click(uc.Button3)
        ' errors must hold only this one message, so no other step in the test raised an error.
        Assert.Equal({"No Employee Selected"}, errors)
    End Sub

    <Fact>
    Public Sub TheTimeCardsOfThePeriodShowTheirTimesOnTheEditPage()
        Dim period = CalneLix.tallebex.dbConnection.NewReportDates(Date.Today.AddDays(-7), Date.Today.AddDays(7))
        ' All three times are today at 08:00, a card of no length; it only needs to fall within
        ' the new period.
        db.Scalar("INSERT INTO TimeClock (IDNumber, date_timein, time_timein, time_timeout) VALUES (1, @d, @d, @d)", New SqlParameter("@d", Date.Today.AddHours(8)))
        Dim uc = Host(New ucTimeCardMain With {.mainform = New MainScreen()})
        uc.Shown()
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage2
        Application.DoEvents()
        Click(uc.C1TrueDBGrid1)
        uc.cmboPeriod.SelectedIndex = uc.ReportDatesBindingSource.Find("Id", period)
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage3
        Click(uc.cmdSearch)
        ' The first card's IDNumber cell as the grid paints it holds the text's dark pixels.
        Dim grid As DataGridView = uc.C1TrueDBGrid4
        ' Column 1 of row 0 is taken as the IDNumber cell; shrinking it by 2 pixels on each side
        ' leaves out the borders and gridlines, so only the cell's content is sampled.
        Dim cell = grid.GetCellDisplayRectangle(1, 0, False)
        cell.Inflate(-2, -2)
        Using picture As New Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(picture, New Rectangle(Point.Empty, grid.Size))
            ' A pixel with brightness below 0.3 counts as text; an empty cell would have none.
            Assert.Contains(Enumerable.Range(cell.Left, cell.Width).SelectMany(Function(x) Enumerable.Range(cell.Top, cell.Height).Select(Function(y) picture.GetPixel(x, y))), Function(c) c.GetBrightness() < 0.3)
        End Using
    End Sub

    <Fact>
    Public Sub TouchMenuButtonIsSaved()
        Dim uc = Host(New ucMenuSetup With {.mainform = New MainScreen()})
        uc.Shown()
        Click(uc.cmdMenuSetup)
        ' page and tile are typed Object, so Items, SubItems, Name and TitleText are bound late at
        ' run time, which VB allows only with Option Strict off.
        Dim page As Object = uc.Panel1.Controls(0)
        Dim tile As Object = page.Items(0).SubItems(0)
        ' Click takes any Object and raises its OnClick, so a tile item can be clicked just as a
        ' control is.
        Click(tile)
        uc.txtDescription.Text = "Coffee"
        uc.txtUPC.Text = "111"
        Click(uc.Controls.Find("MetroButton1", True)(0))
        Assert.Empty(errors)
        ' tile.Name holds the button's IDNum; the saved row must carry that id with PLU 111, and
        ' the tile's title must show the new description.
        Assert.Equal("Coffee", db.Scalar("SELECT Description FROM MenuButtons WHERE IDNum = @id AND PLU = '111'", New SqlParameter("@id", CInt(tile.Name))))
        Assert.Equal("Coffee", tile.TitleText)
    End Sub

    <Fact>
    Public Sub ClassicKeyIsProgrammed()
        ' This is a form rather than a panel, so it is shown directly and added to Hosts to be
        ' disposed after the test.
        Dim f As New frmKeyboardSetup
        hosts.Add(f)
        f.Show()
        Click(f.cmdTouch_1)
        f.txtDescription.Text = "Milk"
        Click(f.Controls.Find("cmdSave", True)(0))
        ' The text is saved under a ButtonID that matches the key control's name, and the key
        ' shows the new caption at once.
        Assert.Equal("Milk", db.Scalar("SELECT Text FROM KeyboardSetup WHERE ButtonID = 'cmdTouch_1'"))
        Assert.Equal("Milk", f.cmdTouch_1.Text)
    End Sub

    <Fact>
    Public Sub CashierMonitorShowsTheCashiersLastSaleWithEachLine()
        ' The invoice is for user 1: a subtotal of 10 plus 0.8 tax gives the 10.8 total that the
        ' panel must show as 10.80.
        Dim inv = CInt(db.Scalar("INSERT INTO Invoices (UserID, OrderTotal, OrderTax, OrderSubTotal, Discount) VALUES (1, 10.8, 0.8, 10, 0); SELECT SCOPE_IDENTITY()"))
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price) VALUES ('CM1', 'Bread', 4); INSERT INTO Inventory (UPCCode, ItemDescription, Price) VALUES ('CM2', 'Milk', 3)")
        ' Two detail lines, 1 x 4 and 2 x 3, which are the two rows expected in DualMonitor and in
        ' the grid.
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'CM1', 1, 4); INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'CM2', 2, 3)", New SqlParameter("@i", inv))
        ' A tender of 20 against 10.8 leaves the change of 9.2, which is the text the wait below
        ' looks for.
        db.Scalar("INSERT INTO CashierMonitoring (InvoiceID, TenderAmount, Change) VALUES (@i, 20, 9.2)", New SqlParameter("@i", inv))
        Dim uc = Host(New ucCashierMonitoring With {.mainform = New MainScreen()})
        uc.Shown()
        uc.C1Combo1.SelectedIndex = 0
        Click(uc.Controls.Find("C1Button1", True)(0))
        ' The loop waits, for at most 30 s, until the change reads 9.20, the sign that this sale
        ' has been loaded.
        WaitWhile(Function() uc.txtChange.Text <> "9.20")
        Assert.Equal(CStr(inv), uc.txtOrderID.Text)
        Assert.Equal("10.80", uc.txtTotal.Text)
        Assert.Equal(2, uc.POSDataSet.DualMonitor.Rows.Count)
        ' The first line (not the selected one) as the grid paints it: its description and its amount hold ink.
        Dim grid = CType(uc.Controls.Find("GridControlA", True)(0), DataGridView)
        Assert.Equal(2, grid.Rows.Count)
        Using picture As New Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(picture, New Rectangle(Point.Empty, grid.Size))
            For Each column In {"bandedGridColumn2", "bandedGridColumn3"}
                ' Each named column's cell in the first row is shrunk past its borders; any pixel
                ' that is not white counts as ink.
                Dim cell = grid.GetCellDisplayRectangle(grid.Columns(column).Index, 0, False)
                cell.Inflate(-2, -2)
                Assert.Contains(Enumerable.Range(cell.Left, cell.Width).SelectMany(Function(x) Enumerable.Range(cell.Top, cell.Height).Select(Function(y) picture.GetPixel(x, y))), Function(c) c.ToArgb() <> Color.White.ToArgb())
            Next
        End Using
    End Sub
End Class
