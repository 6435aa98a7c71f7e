' Records cash movements for a point-of-sale drawer and reconciles the drawer balance once a day.
' Four tab pages each list one kind of entry (cash from the bank, cash given to a cashier,
' paid-outs, cash loans from others) in a grid loaded by a BankTableAdapter query covering
' yesterday and today. Their add buttons ask for an amount in a frmManualPrice dialog, insert it
' through InsertBankTransaction in a kind-specific argument slot, and reload the same query, while
' delete buttons remove the selected row by ID. Shown starts the timers; the close-day timer and
' the nightly TimerBank both call calculateTodayCash only when the latest reconciliation row is
' not dated today. calculateTodayCash adds bank entries and tender totals since the last
' reconciliation to its balance and stores a new reconciliation row, which the reports page can
' print.
Imports System.Management
Partial Public Class ucBank
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each list query starts at a text time built from yesterday's date, so the grid shows
    ''' yesterday and today up to the moment of the click; this page uses FillBy, while the other
    ''' pages use FillBy1, FillBy2 and FillBy3 with the same window.
    ''' </summary>
    Private Sub cmdCashFromBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCashFromBank.Click
        TabPageBank.Show()
        Me.BankTableAdapter.FillBy(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
    End Sub

    ''' <summary>
    ''' Called from outside once the control is displayed; it loads the users for the cashier combo,
    ''' starts the timers and shows the last reconciled balance. Any exception stops the remaining
    ''' steps and is reported through dialogs.ShowError.
    ''' </summary>
    Public Sub Shown()
        Try

            Me.UsersTableAdapter.Fill(Me.POSDataSet1.Users)
            ' With the tab headers hidden, pages are reached only through the buttons that call
            ' Show on a page, and each page has a return button back to TabPageMain.
            C1DockingTab1.ShowTabs = False
            TimerDateTime.Start()
            ' The close-day timer stops itself on its first tick, so this start-up reconciliation
            ' check runs at most once per call to Shown.
            If StartCloseDay = True Then
                TimerStartCloseDay.Start()
            End If

            TimerBank.Start()
            updatetotal()
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub TimerDateTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDateTime.Tick
        LabelTime.Text = Now()
    End Sub

    ''' <summary>
    ''' Shows the balance in column 3 of the first row SelectBankRecon returns, or 0 when there are
    ''' no rows. With the "#.00" format 12.5 shows as "12.50" and 0 shows as ".00".
    ''' </summary>
    Private Sub updatetotal()


        Dim dt As DataTable
        dt = tallebex.dbConnection.SelectBankRecon()
        Dim BankCash As Double = 0
        If dt.Rows.Count > 0 Then
            BankCash = dt.Rows(0).Item(3)
        End If

        txtTodayCashBalance.Text = Format(BankCash, "#.00")
    End Sub

    Private Sub cmdAddBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBank.Click

        Dim amountEntry As New frmManualPrice
        amountEntry.Text = "Enter Amount"
        Dim amount As Double
        amountEntry.ShowDialog()
        ' Only Cancel aborts; any other dialog result goes on to read the amount.
        If amountEntry.DialogResult = Windows.Forms.DialogResult.Cancel Then
            amountEntry.Dispose()
            amountEntry = Nothing
            Exit Sub
        End If
        ' The text converts to Double implicitly, so text that is not a number raises an exception
        ' here.
        amount = amountEntry.txtAmount.Text
        amountEntry.Dispose()
        amountEntry = Nothing

        ' The amount goes in the second argument with every other amount zero and every text
        ' empty; the other pages put their amount in the fourth, sixth or eighth argument instead,
        ' so the argument slot is what marks the kind of entry.
        tallebex.dbConnection.InsertBankTransaction(Now(), amount, 0, 0, "", 0, "", 0, "")
        Me.BankTableAdapter.FillBy(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
    End Sub
    Private Sub cmdDeleteBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteBank.Click
        ' An empty grid has no current row to read an ID from, so nothing is asked or deleted.
        If C1TrueDBGrid1.RowCount = 0 Then Exit Sub


        If MessageBox.Show("Are you sure you want to delete this?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            ' RowBookmark maps the grid's current row to its data row, whose ID column is passed
            ' as text to DeleteBank; the reload then drops the deleted entry from the grid.
            tallebex.dbConnection.DeleteBank(C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ID").ToString)
            Me.BankTableAdapter.FillBy(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
        End If
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        TabPageMain.Show()
    End Sub

    Private Sub cmdCashtocashier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCashtocashier.Click

        TabPageCashierTo.Show()
        Dim user As String

        ' The user is the text of the first column of the combo's selected row; FillBy1 takes it
        ' as an extra parameter, so this page lists only that user's entries.
        user = CmboUser.Columns.Item(0).Text

        Me.BankTableAdapter.FillBy1(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now(), user)

    End Sub

    Private Sub cmdAddCashierto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCashierto.Click
        Dim user As String
        user = CmboUser.Columns.Item(0).Text
        Dim amountEntry As New frmManualPrice
        Dim amount As Double
        amountEntry.Text = "Enter Amount"

        amountEntry.ShowDialog()
        If amountEntry.DialogResult = Windows.Forms.DialogResult.Cancel Then
            amountEntry.Dispose()
            amountEntry = Nothing
            Exit Sub
        End If
        amount = amountEntry.txtAmount.Text
        amountEntry.Dispose()
        amountEntry = Nothing

        ' Cashier entries carry the amount in the sixth argument and the chosen user in the
        ' seventh; the reload uses the same user so the new entry shows in this user's list.
        tallebex.dbConnection.InsertBankTransaction(Now(), 0, 0, 0, "", amount, user, 0, "")
        Me.BankTableAdapter.FillBy1(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now(), user)
    End Sub

    Private Sub cmdDelteCashierTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelteCashierTo.Click
        If C1TrueDBGrid2.RowCount = 0 Then Exit Sub
        If MessageBox.Show("Are you sure you want to delete this?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            tallebex.dbConnection.DeleteBank(C1TrueDBGrid2(C1TrueDBGrid2.RowBookmark(C1TrueDBGrid2.Row), "ID").ToString)
            Dim user As String
            user = CmboUser.Columns.Item(0).Text
            Me.BankTableAdapter.FillBy1(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now(), user)
        End If

    End Sub

    Private Sub CmboUser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmboUser.TextChanged
        ' Any error while reading the combo or filling the grid is skipped, leaving the grid with
        ' what it held before.
        On Error Resume Next
        Dim user As String
        user = CmboUser.Columns.Item(0).Text
        Me.BankTableAdapter.FillBy1(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now(), user)
    End Sub

    Private Sub CmdReturn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdReturn1.Click
        TabPageMain.Show()
    End Sub

    Private Sub cmdPaidOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPaidOut.Click
        TabPagePaidOut.Show()

        Me.BankTableAdapter.FillBy2(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
    End Sub

    Private Sub cmdReturn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReturn3.Click
        TabPageMain.Show()
    End Sub

    Private Sub cmdDeletePaidOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDeletePaidOut.Click
        If C1TrueDBGrid3.RowCount = 0 Then Exit Sub
        If dialogs.Confirm("Are you sure you want to delete this?", "") = True Then
            tallebex.dbConnection.DeleteBank(C1TrueDBGrid3(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "ID").ToString)
            Me.BankTableAdapter.FillBy2(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
        End If
    End Sub

    Private Sub cmdAddPaidOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddPaidOut.Click

        Dim amountEntry As New frmManualPrice
        Dim amount As Double
        Dim comment As String
        Dim users As String
        users = CmboUser.Columns.Item(0).Text

        amountEntry.Text = "Enter Amount"
        ' Comment is set so the dialog's txtComment is in use; its trimmed text is stored with the
        ' entry.
        amountEntry.Comment = True
        amountEntry.ShowDialog()
        If amountEntry.DialogResult = Windows.Forms.DialogResult.Cancel Then
            amountEntry.Dispose()
            amountEntry = Nothing
            Exit Sub
        End If
        amount = amountEntry.txtAmount.Text
        comment = amountEntry.txtComment.Text.Trim
        amountEntry.Dispose()
        amountEntry = Nothing

        ' Paid-outs carry the amount in the eighth argument and the comment in the ninth.
        tallebex.dbConnection.InsertBankTransaction(Now(), 0, 0, 0, "", 0, "", amount, comment)
        Me.BankTableAdapter.FillBy2(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())

    End Sub

    Private Sub cmdCashfromOther_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCashfromOther.Click
        TabPageCashLoanFromOther.Show()
        Me.BankTableAdapter.FillBy3(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TabPageMain.Show()
    End Sub

    Private Sub cmdDelCashLoan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelCashLoan.Click
        If C1TrueDBGrid4.RowCount = 0 Then Exit Sub
        If dialogs.Confirm("Are you sure you want to delete this?", "") = True Then
            tallebex.dbConnection.DeleteBank(C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "ID").ToString)
            Me.BankTableAdapter.FillBy3(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())
        End If
    End Sub

    Private Sub cmdAddCashLoan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddCashLoan.Click
        Dim amountEntry As New frmManualPrice
        Dim amount As Double
        Dim comment As String
        Dim users As String
        users = CmboUser.Columns.Item(0).Text

        amountEntry.Text = "Enter Amount"
        amountEntry.Comment = True
        amountEntry.ShowDialog()
        If amountEntry.DialogResult = Windows.Forms.DialogResult.Cancel Then
            amountEntry.Dispose()
            amountEntry = Nothing
            Exit Sub
        End If
        amount = amountEntry.txtAmount.Text
        comment = amountEntry.txtComment.Text.Trim
        amountEntry.Dispose()
        amountEntry = Nothing


        ' Cash loans carry the amount in the fourth argument and the trimmed comment in the fifth.
        tallebex.dbConnection.InsertBankTransaction(Now(), 0, 0, amount, comment, 0, "", 0, "")

        Me.BankTableAdapter.FillBy3(Me.POSDataSet.Bank, Date.Today.AddDays(-1) & " 00:00:00AM", Now())

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TabPageMain.Show()
    End Sub

    Private Sub cmdReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReport.Click
        TabPageReports.Show()

        ' Fills Bank_Recon, the reconciliation rows the report page works from.
        Me.Bank_ReconTableAdapter.Fill(Me.POSDataSet.Bank_Recon)
    End Sub

    ''' <summary>
    ''' Builds a new drawer balance from the last reconciliation: its balance plus bank and loan
    ''' cash, less paid-outs, plus tender cash net of change, less cash-back, all since that
    ''' reconciliation's time. For example a balance of 100 with 200 from the bank, 50 loaned and 30
    ''' paid out gives 320; tenders of 300 cash with 20 change and 40 cash-back then give 320 + 280
    ''' - 40 = 560.
    ''' </summary>
    Private Sub calculateTodayCash()

        Dim paip As Double = 0
        Dim AmountInDrawer As Double = 0
        Dim BankCash As Double = 0
        Dim transactionsDate As Date
        Dim PaidOut As Double = 0
        Dim cashgiven As Double = 0
        Dim CashFromBank As Double = 0
        Dim CashLoanFromOther As Double = 0

        Dim dt As DataTable
        dt = tallebex.dbConnection.SelectBankRecon()
        ' With no reconciliation rows the window starts now, so it is nearly empty and the
        ' starting balance stays 0.
        transactionsDate = Date.Now()
        If dt.Rows.Count > 0 Then
            ' Column 5 of the first reconciliation row is the start of this window and column 3 is
            ' its balance.
            transactionsDate = dt.Rows(0).Item(5)
            BankCash = dt.Rows(0).Item(3)

        End If

        ' Both bounds use the sortable "s" pattern (yyyy-MM-ddTHH:mm:ss) so they do not depend on
        ' the current culture; the criteria begins at the operator and is handed whole to
        ' SelectBank.
        Dim criteria As String = ">='" & transactionsDate.ToString("s") & "' AND Date <='" & Now().ToString("s") & "'"
        dt = tallebex.dbConnection.SelectBank(criteria)
        If dt.Rows.Count > 0 Then
            ' Compute sums each column over the returned rows; the Format calls round every
            ' subtotal to two decimals before it is reused.
            CashFromBank = dt.Compute("Sum(CashFromBank)", "")
            CashLoanFromOther = dt.Compute("Sum(CashLoanFromOther)", "")
            PaidOut = dt.Compute("Sum(PaidOutAmount)", "")

            cashgiven = Format(CashFromBank + CashLoanFromOther + BankCash, "0.00")
            paip = Format(PaidOut, "0.00")
            AmountInDrawer = Format(cashgiven - paip, "0.00")
        End If

        ' Computed again outside the check so that with no bank entries in the window the drawer
        ' amount is still the previous balance, e.g. a balance of 100 with no entries gives 100.
        cashgiven = Format(CashFromBank + CashLoanFromOther + BankCash, "0.00")
        paip = Format(PaidOut, "0.00")
        AmountInDrawer = Format(cashgiven - paip, "0.00")


        criteria = "OrderDate >= '" & transactionsDate.ToString("s") & "' And OrderDate <= '" & Date.Now.ToString("s") & "'"

        ' Tender rows come from the same window, filtered on OrderDate.
        dt = tallebex.dbConnection.CloseDayOPOSTender(criteria)

        Dim cash, change, cashback As Object

        cash = dt.Compute("Sum(Cash)", "")
        change = dt.Compute("Sum(Change)", "")
        cashback = dt.Compute("Sum(CashBack)", "")
        ' Compute returns DBNull when no rows match or the column is all null, so each total falls
        ' back to 0 before the arithmetic.
        If IsDBNull(cash) Then cash = 0
        If IsDBNull(change) Then change = 0
        If IsDBNull(cashback) Then cashback = 0

        If cash <> 0 Then
            ' Change handed back is taken off the cash. Cash 500 with change 20 raises the drawer by
            ' 480.
            Dim r As Object = cash - change
            AmountInDrawer = Format(AmountInDrawer + r, "0.00")

        End If
        ' Cash-back is subtracted: 40 of cash-back takes a drawer of 600 to 560.
        If cashback <> 0 Then
            AmountInDrawer = Format(AmountInDrawer - (cashback), "0.00")
        End If

        txtTodayCashBalance.Text = Format(AmountInDrawer, "#.00")
        ' The new reconciliation row stores today's date, the starting balance, the new drawer
        ' amount and the window's start and end.
        tallebex.dbConnection.InsertBankRecon(Date.Today, BankCash, AmountInDrawer, transactionsDate, Date.Now)

    End Sub
    ''' <summary>
    ''' Stopped first so it fires only once. Column 1 of the first reconciliation row is compared
    ''' with today; with no rows transactionsDate is Now, whose time part keeps it from equalling
    ''' today except at exactly midnight, so the calculation runs.
    ''' </summary>
    Private Sub TimerStartCloseDay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStartCloseDay.Tick
        TimerStartCloseDay.Stop()
        Dim transactionsDate As Date
        Dim dt As DataTable
        dt = tallebex.dbConnection.SelectBankRecon()
        transactionsDate = Date.Now()
        If dt.Rows.Count > 0 Then

            transactionsDate = dt.Rows(0).Item(1)

        End If
        If transactionsDate = Date.Today.Date Then
            Exit Sub
        End If

        calculateTodayCash()

    End Sub

    ''' <summary>
    ''' Prints the reconciliation chosen in cmboReconDate: column 0 is its ID, columns 4 and 5 its
    ''' time window, read as text and converted to DateTime.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim criteria As String
        Dim recondate As String
        Dim fromdate, todate As DateTime
        Try
            recondate = cmboReconDate.Columns.Item(0).Text
            fromdate = cmboReconDate.Columns.Item(4).Text
            todate = cmboReconDate.Columns.Item(5).Text

            ' The report definition named "Bank" is read from a file under the user's Documents
            ' folder; if it cannot be loaded, the catch below reports the error and nothing is
            ' previewed.
            Me.C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "Bank")
            Me.C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            Me.C1Report1.Fields("Field1").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' The subreport's record source holds a "?" placeholder that becomes an ID filter for
            ' the chosen reconciliation, and the main report's "?" becomes the date range built
            ' next, again in the "s" pattern.
            Me.C1Report1.Fields("Field1").Subreport.DataSource.RecordSource = Me.C1Report1.Fields("Field1").Subreport.DataSource.RecordSource.Replace("?", "ID=" & recondate)
            criteria = "Date >= '" & fromdate.ToString("s") & "' And Date <= '" & todate.ToString("s") & "'"
            Me.C1Report1.DataSource.RecordSource = Me.C1Report1.DataSource.RecordSource.Replace("?", criteria)

            C1Report1.DataSource.CommandTimeOut = 99999999
            ' Assigning the report to the preview control renders it there rather than sending it
            ' to a printer.
            C1PrintPreviewControl1.Document = Me.C1Report1

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub frmBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' F12 sets the Bank setting and saves it, so it persists after the application restarts;
        ' F11 opens the manual page. SuppressKeyPress keeps the key from reaching the focused
        ' control.
        If e.KeyCode = Keys.F12 Then
            e.SuppressKeyPress = True
            MessageBox.Show("Bank On")
            My.Settings.Bank = True
            My.Settings.Save()
        End If
        If e.KeyCode = Keys.F11 Then
            e.SuppressKeyPress = True
            TabPageManual.Show()
        End If


    End Sub

    ''' <summary>F11 and F12 are the panel's keys whichever of its controls has the focus.</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' keyData includes modifier keys, so Shift+F11 or Ctrl+F12 do not match and pass through
        ' to the base. Matching keys go to the KeyDown handler with a fresh KeyEventArgs, and
        ' returning True marks them as handled.
        If keyData = Keys.F11 OrElse keyData = Keys.F12 Then
            frmBank_KeyDown(Me, New KeyEventArgs(keyData))
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub TimerBank_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBank.Tick
        ' Only from 23:00 on. The timer stops before the work so a slow calculation is not
        ' re-entered. If today is already reconciled it restarts the timer and exits, so later
        ' nights are still checked.
        If Now().Hour >= 23 Then
            TimerBank.Stop()
            Dim transactionsDate As Date
            Dim dt As DataTable
            dt = tallebex.dbConnection.SelectBankRecon()
            transactionsDate = Date.Now()
            If dt.Rows.Count > 0 Then

                ' Same check as the close-day timer: column 1 dated today means today's
                ' reconciliation already exists.
                transactionsDate = dt.Rows(0).Item(1)

            End If
            If transactionsDate = Date.Today.Date Then
                TimerBank.Start()
                Exit Sub
            End If

            calculateTodayCash()
            TimerBank.Start()
        End If
    End Sub

    ''' <summary>
    ''' Another return button back to the main page.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabPageMain.Show()
    End Sub
End Class
