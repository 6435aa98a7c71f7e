Imports MenuDriveAPI
Imports MenuDriveAPICall

Partial Public Class ucBilling
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim dialogs As New ErrorMsg()

    ''' <summary>
    ''' These four tender totals belong to the payment being taken. cmdCash_Click adds to them,
    ''' ResetTenders sets them back to zero, and PostPayment writes them onto the first payment row.
    ''' What is still due is invoicetotal minus their sum.
    ''' </summary>
    Dim Cash As Double = 0.00
    Dim Check As Double = 0.00
    Dim Credit As Double = 0.00
    Dim Debit As Double = 0.00

    ''' <summary>
    ''' This holds the sum of the Amount column over the invoices picked in C1List1. C1List1_Click
    ''' rebuilds it, and cmdCash_Click takes the tenders off it to find what is still due.
    ''' </summary>
    Dim invoicetotal As Double = "0"
    Public FirstTimeLoad As Boolean = False

    Dim SeachForBills As Boolean = False

    ''' <summary>
    ''' This holds the digits typed on the on-screen keypad or the keyboard, counted in cents.
    ''' ShowAmount divides them by 100 for display. An empty string means nothing was typed, and
    ''' cmdCash_Click then tenders the full amount still due.
    ''' </summary>
    Dim str As String = ""

    ''' <summary>
    ''' The controls exist only once InitializeComponent returns, so any setup that touches them
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False this runs during finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base control is still released if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' This matches the shape of showreport1. ShowReceipt stores showreport1 in mydelegate and
    ''' passes it to the preview control's Invoke.
    ''' </summary>
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

    ''' <summary>
    ''' The customer picked on the customers tab or the dashboard, whose invoices, payments and
    ''' history the other tabs show.
    ''' </summary>
    Dim CustID As Integer = 0
    ''' <summary>
    ''' SelectCustomer sets this together with CustID. It is copied onto the comment, reminder and
    ''' status side panels so they show which customer the invoice belongs to.
    ''' </summary>
    Dim CustName As String = ""

    ''' <summary>
    ''' This is the base query for the invoice search. Each invoice is joined to its customer so the
    ''' grid can show the company name, and the inner join leaves out invoices whose CustID matches
    ''' no customer. Callers append their own WHERE and ORDER BY, and FillInvoices runs the result.
    ''' </summary>
    Const InvoiceSelect As String = "SELECT BillingInvoices.ID, BillingInvoices.OrderID, Customers.CustomerID, Customers.CompanyName, BillingInvoices.Amount, BillingInvoices.CreatedDate, BillingInvoices.DueDate, BillingInvoices.DaysLate, BillingInvoices.PaidInFull, BillingInvoices.[status] FROM BillingInvoices INNER JOIN Customers ON BillingInvoices.CustID = Customers.CustomerID"

    ''' <summary>
    ''' The tab strips are hidden so that the ribbon alone drives which docking tab shows. The side
    ''' panel is parked off screen and the four date pickers start at today. The dashboard then
    ''' loads on the background worker, whose completion handler closes the waiting form.
    ''' </summary>
    Public Sub Shown()
        Try
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False
            C1DockingTabInvoicesMain.ShowTabs = False
            ' This parks the panel 50 pixels past the right edge, out of sight. TimerSignInForm
            ' slides it in from here, and TimerSignInFormClose parks it back at the same spot.
            PanelSide.Left = Me.Width + 50
            C1DateEdit1.Value = Date.Today
            C1DateEdit2.Value = Date.Today
            C1DateEdit3.Value = Date.Today
            C1DateEdit4.Value = Date.Today
            C1DockingTabDashBoard.Show()
            ' RunWorkerAsync throws if the worker is still busy, and the Catch below reports that
            ' case.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            ' The waiting form is closed here only when setup fails. When it succeeds,
            ' RunWorkerCompleted closes it.
            mainform.closeWaitingForm()
        End Try
    End Sub

    ''' <summary>
    ''' This fills the four dashboard tables of whichever data set it is given. The worker passes a
    ''' new one, while the dashboard tab, the delete and the payment pass the bound POSDataSet and
    ''' fill it on the UI thread.
    ''' </summary>
    Private Sub LoadDashBoard(ByVal ds As POSDataSet)
        BillingOutstandingAmountsTableAdapter.Fill(ds.BillingOutstandingAmounts)
        BillingOldestInvoicesTableAdapter.Fill(ds.BillingOldestInvoices)
        BillingRecentInvoicesTableAdapter.Fill(ds.BillingRecentInvoices)
        BillDashBoardTableAdapter.Fill(ds.BillDashBoard)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The worker fills a separate data set, so tables bound to controls are never touched off
        ' the UI thread. The completed handler merges the result in.
        Dim ds As New POSDataSet
        LoadDashBoard(ds)
        e.Result = ds
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' e.Result is read only when there was no error, since reading it after a failure throws.
        If e.Error Is Nothing Then
            ' The bound tables are cleared before the merge, so the fresh rows replace the old
            ' ones instead of joining them.
            POSDataSet.BillingOutstandingAmounts.Clear()
            POSDataSet.BillingOldestInvoices.Clear()
            POSDataSet.BillingRecentInvoices.Clear()
            POSDataSet.BillDashBoard.Clear()
            POSDataSet.Merge(CType(e.Result, POSDataSet))
        Else
            dialogs.ShowError(e.Error.Message, "Software Error")
        End If
        ' This runs on both the success path and the error path, so the waiting form always
        ' closes.
        mainform.closeWaitingForm()
    End Sub

    ''' <summary>
    ''' The radial menu is hidden before leaving, so it does not stay floating over the main screen.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click, cmdReturnTodash.Click
        radialMenu1.Visible = False
        mainform.returntomain()
    End Sub

#Region "Tabs and customers"
    ''' <summary>
    ''' The tab strips are hidden, so this maps each ribbon tab to the docking tab it stands for.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabDashBoard.Selected Then
            C1DockingTabDashBoard.Show()
        ElseIf RibbonTabCustomers.Selected Then
            C1DockingTabCustomers.Show()
        ElseIf RibbonTabInvoices.Selected Then
            C1DockingTabInvoices.Show()
        ElseIf RibbonTabPayment.Selected Then
            C1DockingTabPayment.Show()
        ElseIf RibbonTabHistory.Selected Then
            C1DockingTabPaymentHistory.Show()
        ElseIf RibbonTabPreview.Selected Then
            C1DockingTabReport.Show()
        End If
    End Sub

    ''' <summary>
    ''' Moving onto the ribbon closes any radial menu left open by a customer pick.
    ''' </summary>
    Private Sub C1Ribbon1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.MouseEnter
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub

    ''' <summary>
    ''' Unlike Shown, this reload runs on the UI thread and blocks until all four tables are filled.
    ''' </summary>
    Private Sub RibbonTabDashBoard_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabDashBoard.Select
        LoadDashBoard(POSDataSet)
    End Sub

    Private Sub RibbonTabCustomers_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabCustomers.Select
        BillingCustomersTableAdapter.Fill(POSDataSet.BillingCustomers)
    End Sub

    ''' <summary>
    ''' The payment tab lists the picked customer's unpaid invoices; picking them in the list adds
    ''' up the amount to pay.
    ''' </summary>
    Private Sub RibbonTabPayment_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabPayment.Select
        ' This lists the invoices for the current CustID. The selection is then cleared and the
        ' tenders reset, so nothing carries over from an earlier customer. The keypad area stays
        ' disabled until cmdMakePayment.
        BillDashBoardTableAdapter.FillBy(POSDataSet.BillDashBoard, CustID)
        C1List1.DataSource = POSDataSet.BillDashBoard
        C1List1.ValueMember = "OrderID"
        C1List1.ClearSelected()
        ResetTenders()
        C1Sizer2.Enabled = False
    End Sub

    Private Sub RibbonTabHistory_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabHistory.Select
        BillingPaymentsTableAdapter.FillByCustID(POSDataSet.BillingPayments, CustID)
    End Sub

    ''' <summary>
    ''' Every tab that works on a customer reads CustID and CustName, so this one method keeps both
    ''' fields and all three label pairs in step.
    ''' </summary>
    Private Sub SelectCustomer(ByVal ID As Integer, ByVal Name As String)
        CustID = ID
        CustName = Name
        lblCustomerName.Text = "Customer: " & Name
        lblCustomerName1.Text = lblCustomerName.Text
        lblCustomerName11.Text = lblCustomerName.Text
        lblCustomerID.Text = "Customer ID: " & ID
        lblCustomerID1.Text = lblCustomerID.Text
        lblCustomerID11.Text = lblCustomerID.Text
    End Sub

    Private Sub GridCustomers_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles GridCustomers.RowColChange
        ' Nothing is picked while a filter is active or while there is no current row; Row is
        ' below zero when the grid is empty.
        If GridCustomers.FilterActive Or GridCustomers.Row < 0 Then Exit Sub
        ' RowBookmark maps the row on screen to its underlying row, so the right record is read
        ' even when the grid is sorted.
        SelectCustomer(GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CustomerID"), GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName").ToString)
        ' The radial menu opens at the mouse, offering actions for the customer just picked.
        radialMenu1.Visible = True
        radialMenu1.MenuLocation = MousePosition
        radialMenu1.IsOpen = True
    End Sub

    ''' <summary>
    ''' A dashboard row names the customer to work with; double-clicking it opens that customer's
    ''' payment tab.
    ''' </summary>
    Private Sub C1FlexGrid2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1FlexGrid2.DoubleClick, C1FlexGrid3.DoubleClick, cmdPostPayment.Click
        ' C1FlexGrid1 is the default, so cmdPostPayment works on the current row of that grid.
        ' Only the two grids that raised the double-click are used as themselves.
        Dim grid As C1.Win.C1FlexGrid.C1FlexGrid = C1FlexGrid1
        If sender Is C1FlexGrid2 Or sender Is C1FlexGrid3 Then grid = sender
        ' Rows below Rows.Fixed are header rows, so a current row there means no data row is
        ' picked.
        If grid.Row < grid.Rows.Fixed Then Exit Sub
        SelectCustomer(grid(grid.Row, "CustomerID"), grid(grid.Row, "CompanyName").ToString)
        RibbonTabPayment.Selected = True
        ' The handler is called directly so that the payment list reloads for the customer just
        ' picked.
        RibbonTabPayment_Select(sender, e)
    End Sub

    Private Sub cmdPostPayment12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPostPayment12.Click, cmdPostPayment121.Click
        ' A CustID of 0 means no customer has been picked yet, so there is nothing to pay.
        If CustID = 0 Then Exit Sub
        RibbonTabPayment.Selected = True
        RibbonTabPayment_Select(sender, e)
    End Sub

    ''' <summary>
    ''' These buttons all return to the customers tab and refill its list.
    ''' </summary>
    Private Sub cmdPostPayment11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPostPayment11.Click, cmdPostPayment111.Click, cmReturn.Click, cmdPostPayment1.Click
        RibbonTabCustomers.Selected = True
        RibbonTabCustomers_Select(sender, e)
    End Sub
#End Region

#Region "Invoices"
    ''' <summary>
    ''' The search results replace any earlier search, because the table is cleared before Fill. The
    ''' Using block disposes the adapter, and Fill opens and closes its own connection. Afterwards
    ''' the invoices tab and its search page are brought forward.
    ''' </summary>
    Private Sub FillInvoices(ByVal strSQL As String, ByVal ParamArray Params() As SqlClient.SqlParameter)
        Using da As New SqlClient.SqlDataAdapter(strSQL, My.Settings.POSConnectionString)
            da.SelectCommand.Parameters.AddRange(Params)
            POSDataSet.BillingInvoiceSearch.Clear()
            da.Fill(POSDataSet.BillingInvoiceSearch)
        End Using
        RibbonTabInvoices.Selected = True
        C1DockingTabInvoices.Show()
        C1DockingTabSearchInvoices.Show()
    End Sub

    Private Sub cmdCustHistSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustHistSearch.Click, cmdsearchInvoice.Click, cmdsearchInvoice1.Click
        ' The @CustID = 0 test lets the same query cover every customer when none is picked. The
        ' end bound is midnight after the end date, with a strict less-than, so the whole last day
        ' is included. For example, the 1st to the 3rd becomes CreatedDate >= the 1st 00:00 and <
        ' the 4th 00:00.
        FillInvoices(InvoiceSelect & " WHERE (@CustID = 0 OR BillingInvoices.CustID = @CustID) AND BillingInvoices.CreatedDate >= @Start AND BillingInvoices.CreatedDate < @End ORDER BY BillingInvoices.CreatedDate", _
            New SqlClient.SqlParameter("@CustID", CustID), New SqlClient.SqlParameter("@Start", C1DateEdit1.Value.Date), New SqlClient.SqlParameter("@End", C1DateEdit2.Value.Date.AddDays(1)))
    End Sub

    Private Sub cmdshowallInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdshowallInv.Click, cmdsearchShowall.Click, RadialMenuItemCustHist.Click, cmdreturntosearch1.Click
        radialMenu1.IsOpen = False
        ' This uses the same customer rule as the dated search but with no date limit.
        FillInvoices(InvoiceSelect & " WHERE (@CustID = 0 OR BillingInvoices.CustID = @CustID) ORDER BY BillingInvoices.CreatedDate", New SqlClient.SqlParameter("@CustID", CustID))
    End Sub

    ''' <summary>
    ''' Each range box drives its own pair of pickers. The first pair feeds the invoice search and
    ''' the second the payment history.
    ''' </summary>
    Private Sub cmborangedates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged, cmborangedates11.SelectedIndexChanged
        If sender Is cmborangedates Then
            SetRange(cmborangedates.Text, C1DateEdit1, C1DateEdit2)
        Else
            SetRange(cmborangedates11.Text, C1DateEdit3, C1DateEdit4)
        End If
    End Sub

    ''' <summary>
    ''' The same date ranges as the other panels: weeks run Sunday to Sunday.
    ''' </summary>
    Private Sub SetRange(ByVal Range As String, ByVal DateStart As C1.Win.C1Ribbon.RibbonDatePicker, ByVal DateEnd As C1.Win.C1Ribbon.RibbonDatePicker)
        ' Text that matches no Case leaves both pickers unchanged. Weeks start on the Sunday on or
        ' before today: on a Wednesday, DayOfWeek is 3, so the start goes back three days and the
        ' end is the next Sunday.
        Select Case Range
            Case "Today"
                DateStart.Value = Date.Today
                DateEnd.Value = Date.Today
            Case "Yesterday"
                DateStart.Value = Date.Today.AddDays(-1)
                DateEnd.Value = Date.Today.AddDays(-1)
            Case "This week", "This Week"
                DateStart.Value = Date.Today.AddDays(-CInt(Date.Today.DayOfWeek))
                DateEnd.Value = DateStart.Value.AddDays(7)
            Case "Last week", "Last Week"
                DateStart.Value = Date.Today.AddDays(-CInt(Date.Today.DayOfWeek)).AddDays(-7)
                DateEnd.Value = DateStart.Value.AddDays(7)
            Case "This Month"
                DateStart.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
                ' Stepping to the first of next month and back one day gives the month's last day
                ' whatever its length, for example the 29th in a leap-year February.
                DateEnd.Value = DateStart.Value.AddMonths(1).AddDays(-1)
            Case "Last Month"
                DateStart.Value = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(-1)
                DateEnd.Value = DateStart.Value.AddMonths(1).AddDays(-1)
            Case "This Year"
                DateStart.Value = New Date(Date.Today.Year, 1, 1)
                DateEnd.Value = New Date(Date.Today.Year, 12, 31)
            Case "Last Year"
                DateStart.Value = New Date(Date.Today.Year - 1, 1, 1)
                DateEnd.Value = New Date(Date.Today.Year - 1, 12, 31)
        End Select
    End Sub

    ''' <summary>
    ''' The clicked item's caption is passed to SetRange as the range name, so each caption must
    ''' match one of its Case texts. The dated search then runs at once.
    ''' </summary>
    Private Sub RadialMenuItemYesterday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialMenuItemYesterday.Click, RadialMenuItemThisWeek.Click, RadialMenuItemLastWeek.Click, RadialMenuItemThisMonth.Click, RadialMenuItemLastMonth.Click, RadialMenuItemThisYear.Click, RadialMenuItemLastYear.Click
        radialMenu1.IsOpen = False
        SetRange(CType(sender, DevComponents.DotNetBar.RadialMenuItem).Text, C1DateEdit1, C1DateEdit2)
        cmdCustHistSearch_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The reminders list is filled and shown on the invoices tab.
    ''' </summary>
    Private Sub cmdReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReminder.Click
        BillingReminderTableAdapter.Fill(POSDataSet.BillingReminder)
        RibbonTabInvoices.Selected = True
        C1DockingTabInvoices.Show()
        C1DockingTabReminders.Show()
    End Sub

    ''' <summary>
    ''' The invoice picked in the search grid, or Nothing with none.
    ''' </summary>
    Private Function SelectedInvoice() As String
        ' Nothing is returned when there is no current row or the grid is empty, and callers treat
        ' Nothing as "no invoice picked".
        If GridSearchedInvoices.Row < 0 Or GridSearchedInvoices.RowCount = 0 Then Return Nothing
        Return GridSearchedInvoices(GridSearchedInvoices.RowBookmark(GridSearchedInvoices.Row), "OrderID").ToString
    End Function

    ''' <summary>
    ''' Status, comment and reminder are edited in the side panel for the invoice picked in the
    ''' search grid.
    ''' </summary>
    Private Sub cmdUpdateStatus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateStatus1.Click, cmdupdatepayment.Click, cmdComment.Click, cmdNewReminder.Click, cmdAddPaymentNote.Click
        ' cmdAddPaymentNote opens its panel without needing an invoice. Every other button leaves
        ' when no invoice is picked in the search grid.
        Dim OrderID As String = SelectedInvoice()
        If sender Is cmdAddPaymentNote Then
            C1DockingTabPaymentNote.Show()
        ElseIf OrderID Is Nothing Then
            Exit Sub
        ElseIf sender Is cmdComment Then
            lblInvNumberCmnt.Text = OrderID
            lblCompanyNameCmnt.Text = CustName
            ' Joining "" to the scalar result turns a missing row or a null note into an empty box
            ' rather than an error.
            txtComment.Text = Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, "SELECT Notes FROM BillingInvoices WHERE OrderID = @OrderID", New SqlClient.SqlParameter("@OrderID", OrderID)) & ""
            C1DockingTabInvComment.Show()
        ElseIf sender Is cmdNewReminder Then
            lblBillingIdReminder.Text = OrderID
            lblCompanynameReminder.Text = CustName
            C1DockingTabAddReminder.Show()
        Else
            lblInvNumber.Text = OrderID
            lblCompanyName.Text = CustName
            C1DockingTabupdateStatus.Show()
        End If
        ' This starts the slide-in. TimerSignInForm_Tick then moves the panel a step at a time
        ' until it is in place.
        TimerSignInForm.Start()
    End Sub

    ''' <summary>
    ''' The invoice number comes from the label filled when the panel opened, not from the grid's
    ''' current row, so the save goes to the invoice the panel was opened for.
    ''' </summary>
    Private Sub cmdupdateStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdateStatus.Click, cmdSaveComment.Click, cmdUpdateComment.Click
        Try
            If sender Is cmdupdateStatus Then
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE BillingInvoices SET [status] = @Status WHERE OrderID = @OrderID", New SqlClient.SqlParameter("@Status", cmbostatus.Text), New SqlClient.SqlParameter("@OrderID", lblInvNumber.Text))
            ElseIf sender Is cmdSaveComment Then
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE BillingInvoices SET Notes = @Notes WHERE OrderID = @OrderID", New SqlClient.SqlParameter("@Notes", txtComment.Text), New SqlClient.SqlParameter("@OrderID", lblInvNumberCmnt.Text))
            Else
                ' When the sent box is unchecked, the reminder is saved as an empty string.
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE BillingInvoices SET Reminder = @Reminder WHERE OrderID = @OrderID", New SqlClient.SqlParameter("@Reminder", If(chksent.Checked, cmboReminder.Text, "")), New SqlClient.SqlParameter("@OrderID", lblBillingIdReminder.Text))
            End If
            dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            ' The panel slides back out, and the invoices are reloaded so the grid shows the saved
            ' values.
            TimerSignInFormClose.Start()
            cmdshowallInv_Click(sender, e)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' This deletes the dashboard grid's current invoice, but only after a confirmation, and then
    ''' reloads the dashboard.
    ''' </summary>
    Private Sub cmdDltPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDltPayment.Click
        If C1FlexGrid1.Row < C1FlexGrid1.Rows.Fixed Then Exit Sub
        If Not dialogs.Confirm("Are you sure you want to delete this?", "Delete Invoice") Then Exit Sub
        tallebex.dbConnection.DeleteBillingInvoicesByOrderId(C1FlexGrid1(C1FlexGrid1.Row, "OrderID").ToString)
        LoadDashBoard(POSDataSet)
    End Sub

    ''' <summary>
    ''' Each tick moves the panel 40 pixels left until its left edge reaches Me.Width minus the
    ''' panel width, where it is snapped and the timer stops. For example, with a width of 1000 and
    ''' a panel of 300, it goes from 1050 down to 690 in nine steps, and the next tick snaps it to
    ''' 700.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInForm.Tick
        Dim TimerLocation As Integer = Me.Width - PanelSide.Width
        If PanelSide.Left <= TimerLocation Then
            PanelSide.Left = TimerLocation
            TimerSignInForm.Stop()
        Else
            PanelSide.Left -= 40
        End If
        PanelSide.Visible = True
        PanelSide.BringToFront()
    End Sub

    ''' <summary>
    ''' This mirrors the slide-in, moving 40 pixels right per tick. Once the left edge is at or past
    ''' the control's width, the panel is parked 50 pixels beyond it, the same hidden spot Shown
    ''' uses.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick
        If PanelSide.Left >= Me.Width Then
            PanelSide.Left = Me.Width + 50
            TimerSignInFormClose.Stop()
        Else
            PanelSide.Left += 40
        End If
    End Sub

    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub
#End Region

#Region "Payments"
    ''' <summary>
    ''' This clears every tender and the typed digits, so a new payment starts from zero.
    ''' </summary>
    Private Sub ResetTenders()
        Cash = 0
        Check = 0
        Credit = 0
        Debit = 0
        str = ""
        txtAmount.Text = "0.00"
    End Sub

    ''' <summary>
    ''' The invoices picked in the list are paid together; their total is what the tenders must
    ''' cover.
    ''' </summary>
    Private Sub C1List1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1List1.Click
        ' The total is rebuilt from scratch on each click, so deselecting an invoice lowers it.
        ' Each Amount is added through late binding.
        invoicetotal = 0
        For Each Row As DataRowView In C1List1.SelectedItems
            invoicetotal += Row("Amount")
        Next
        txtInvoiceTotal.Text = Format(invoicetotal, "0.00")
        txtInvoiceTotalShow.Text = txtInvoiceTotal.Text
    End Sub

    Private Sub cmdMakePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMakePayment.Click
        ' The total is recomputed first, so it matches the current selection before any tender is
        ' taken.
        C1List1_Click(sender, e)
        If C1List1.SelectedItems.Count = 0 Then Exit Sub
        ResetTenders()
        ' The list is locked so the selection, and with it invoicetotal, cannot change while
        ' tenders are being taken. cmdReturntoSelection and PostPayment unlock it again.
        C1List1.Enabled = False
        C1Sizer2.Enabled = True
        txtAmount.Focus()
    End Sub

    Private Sub cmdReturntoSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturntoSelection.Click
        ResetTenders()
        C1List1.Enabled = True
        C1Sizer2.Enabled = False
    End Sub

    ''' <summary>
    ''' btn11 deletes the last digit. Every other button appends its own caption. ShowAmount reads
    ''' the string with Val, which stops at the first character that is not part of a number.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btn10.Click, ButtonX5.Click, btn11.Click
        If sender Is btn11 Then
            If str.Length > 0 Then str = str.Substring(0, str.Length - 1)
        Else
            str = str & CType(sender, DevComponents.DotNetBar.ButtonX).Text
        End If
        ShowAmount()
    End Sub

    ''' <summary>
    ''' Digits shift in from the right as on the register: 1, 2, 3 show 0.01, 0.12, 1.23.
    ''' </summary>
    Private Sub ShowAmount()
        ' Val of an empty string is 0, so a cleared entry shows 0.00.
        txtAmount.Text = Format(Val(str) / 100, "0.00")
    End Sub

    Private Sub txtAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps the Enter key out of the box, and Enter then tenders the
            ' amount as cash.
            e.SuppressKeyPress = True
            cmdCash_Click(cmdCash, e)
        ElseIf e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            If str.Length > 0 Then str = str.Substring(0, str.Length - 1)
            ShowAmount()
        ElseIf e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9 Then
            ' Subtracting Keys.D0 turns the key code into its digit, 0 to 9, which is appended as
            ' text. The number pad branch below does the same from Keys.NumPad0.
            str = str & (e.KeyCode - Keys.D0)
            ShowAmount()
        ElseIf e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 Then
            str = str & (e.KeyCode - Keys.NumPad0)
            ShowAmount()
        End If
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ' KeyDown alone builds the amount.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Each tender adds the amount shown (or, with none typed, what is still due) to its kind.
    ''' Once the tenders cover the picked invoices, the payment is posted.
    ''' </summary>
    Private Sub cmdCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCash.Click, cmdCheck.Click, cmdCreditCard.Click, cmdDebit.Click
        If C1List1.SelectedItems.Count = 0 Then Exit Sub
        ' Due is rounded to cents so that leftovers from floating-point sums cannot stop the
        ' payment from posting.
        Dim Due As Double = Math.Round(invoicetotal - (Cash + Check + Credit + Debit), 2)
        ' For example, with invoices totalling 25.00, typing 1000 and pressing Cash tenders 10.00
        ' and leaves 15.00 due. Pressing Check with nothing typed then tenders the 15.00, and the
        ' payment posts with no change. Typing 3000 for Cash at the start would instead leave Due
        ' at -5, so it posts with 5.00 change.
        Dim Amount As Double = If(str = "", Due, Val(str) / 100)
        If sender Is cmdCheck Then
            Check += Amount
        ElseIf sender Is cmdCreditCard Then
            Credit += Amount
        ElseIf sender Is cmdDebit Then
            Debit += Amount
        Else
            Cash += Amount
        End If
        str = ""
        Due = Math.Round(invoicetotal - (Cash + Check + Credit + Debit), 2)
        ' The box shows what is still due, and never a negative amount.
        txtAmount.Text = Format(Math.Max(Due, 0), "0.00")
        ' Once the tenders reach or pass the total, the negated Due is the change handed back.
        If Due <= 0 Then PostPayment(-Due)
    End Sub

    ''' <summary>
    ''' One payment row per invoice paid; the tenders and the change go on the first row, and
    ''' invoices paid together share the first one's number as CombinedOrdereID. Each invoice is
    ''' then paid in full and comes off the customer's balance.
    ''' </summary>
    Private Sub PostPayment(ByVal Change As Double)
        ' Each picked invoice gets three statements: a payment row is inserted, the invoice is
        ' marked paid, and the customer's balance is reduced.
        Try
            Dim First As String = Nothing
            For Each Row As DataRowView In C1List1.SelectedItems
                Dim OrderID As String = Row("OrderID").ToString
                ' For example, paying invoices 101 (40.00) and 102 (60.00) with 100.00 cash gives
                ' two rows. Row 101 has Cash 100 and Total 40, row 102 has Cash 0 and Total 60,
                ' and both have CombinedOrdereID 101.
                Dim IsFirst As Boolean = First Is Nothing
                If IsFirst Then First = OrderID
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "INSERT INTO BillingPayments ([Date], OrderID, Notes, Cash, [Check], Credit, Debit, Total, Change, CombinedOrdereID, UserID) VALUES (@Date, @OrderID, @Notes, @Cash, @Check, @Credit, @Debit, @Total, @Change, @Combined, @UserID)", _
                    New SqlClient.SqlParameter("@Date", Now), New SqlClient.SqlParameter("@OrderID", OrderID), New SqlClient.SqlParameter("@Notes", txtPaymentComment.Text), _
                    New SqlClient.SqlParameter("@Cash", If(IsFirst, Cash, 0)), New SqlClient.SqlParameter("@Check", If(IsFirst, Check, 0)), New SqlClient.SqlParameter("@Credit", If(IsFirst, Credit, 0)), New SqlClient.SqlParameter("@Debit", If(IsFirst, Debit, 0)), _
                    New SqlClient.SqlParameter("@Total", CDbl(Row("Amount"))), New SqlClient.SqlParameter("@Change", If(IsFirst, Change, 0)), New SqlClient.SqlParameter("@Combined", First), New SqlClient.SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID))
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE BillingInvoices SET PaidInFull = 1, [status] = 'Paid' WHERE OrderID = @OrderID", New SqlClient.SqlParameter("@OrderID", OrderID))
                ' Each invoice's Amount is taken off the balance, and ISNULL treats a missing
                ' balance as 0. For example, a null balance minus 40.00 becomes -40.00.
                Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE Customers SET CustomerBalance = ISNULL(CustomerBalance, 0) - @Amount WHERE CustomerID = @CustomerID", New SqlClient.SqlParameter("@Amount", CDbl(Row("Amount"))), New SqlClient.SqlParameter("@CustomerID", CustID))
            Next
            dialogs.ShowToast("Payment posted. Change " & Format(Change, "0.00"), Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            txtPaymentComment.Text = ""
            C1List1.Enabled = True
            ' The payment tab is reloaded, which also resets the tenders and disables the keypad
            ' again. Its handler uses neither argument.
            RibbonTabPayment_Select(Me, EventArgs.Empty)
            LoadDashBoard(POSDataSet)
            ' The receipt is shown for the first invoice, the number the combined rows share.
            ShowReceipt(First)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdupdatepaymentNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton1.Click
        TimerSignInFormClose.Start()
    End Sub
#End Region

#Region "Receipt preview"
    ''' <summary>
    ''' The received-on-account receipt of a billing invoice, as the card batch panel shows it.
    ''' </summary>
    Private Sub ShowReceipt(ByVal OrderID As String)
        ' Nothing is loaded while an earlier render is still running. Otherwise the report named
        ' "ROA" is loaded from the Invoices report file under the user's Documents folder.
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1Report1.Load((Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml"), ("ROA"))
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' Every "?" in the report query is replaced with the order text. A single order gives
            ' a plain number such as 101. cmdPrintAll passes a chain such as "101 OR
            ' Invoices.InvoiceID = 102", so the same placeholder then selects several invoices.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", OrderID)
            C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' The card subreport is limited to card rows whose InvoiceID is this order and whose
            ' BillingInvoice flag is 1.
            C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", (" CreditCard.InvoiceID = " & OrderID & " AND CreditCard.BillingInvoice=1"))
            RibbonTabPreview.Selected = True
            C1DockingTabReport.Show()
            rbtnHandTool.Pressed() = True
            mydelegate = AddressOf showreport1
            ' Invoke runs showreport1 on the thread that owns the preview control, which attaches
            ' the report as its document.
            C1PrintPreviewControl1.Invoke((mydelegate), New Object() {C1Report1})
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub

    ''' <summary>
    ''' Where the order number comes from depends on the button pressed. With no row to read, it
    ''' stays Nothing and no receipt is shown.
    ''' </summary>
    Private Sub cmdPrintReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintReceipt.Click, cmdviewInvoice.Click, cmdPrintAll.Click, cmdPrintReceipt1.Click
        Dim OrderID As String = Nothing
        If sender Is cmdviewInvoice Then
            If C1FlexGrid1.Row >= C1FlexGrid1.Rows.Fixed Then OrderID = C1FlexGrid1(C1FlexGrid1.Row, "OrderID").ToString
        ElseIf sender Is cmdPrintReceipt1 Then
            If C1TrueDBGridPayments.RowCount > 0 Then OrderID = C1TrueDBGridPayments(C1TrueDBGridPayments.RowBookmark(C1TrueDBGridPayments.Row), "OrderID").ToString
        ElseIf sender Is cmdPrintAll Then
            Dim Orders As New List(Of String)
            For Each Row As DataRow In POSDataSet.BillingInvoiceSearch.Rows
                Orders.Add(Row("OrderID").ToString)
            Next
            ' For example, orders 101 and 102 join to "101 OR Invoices.InvoiceID = 102", which
            ' ShowReceipt drops in place of the "?".
            If Orders.Count > 0 Then OrderID = String.Join(" OR Invoices.InvoiceID = ", Orders.ToArray)
        Else
            OrderID = SelectedInvoice()
        End If
        If OrderID IsNot Nothing Then ShowReceipt(OrderID)
    End Sub

    Private Sub cmdCustHistSearch11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustHistSearch11.Click, cmdshowallInv11.Click, cmdshowallInv1.Click, cmdHistoryPayments.Click, RadialMenuItemPaymentHistory.Click
        radialMenu1.IsOpen = False
        If sender Is cmdCustHistSearch11 Then
            ' The day after the end picker is passed as the upper bound, as in the invoice search.
            BillingPaymentsTableAdapter.FillByDate(POSDataSet.BillingPayments, C1DateEdit3.Value.Date, C1DateEdit4.Value.Date.AddDays(1))
        Else
            BillingPaymentsTableAdapter.FillByCustID(POSDataSet.BillingPayments, CustID)
        End If
        RibbonTabHistory.Selected = True
        C1DockingTabPaymentHistory.Show()
    End Sub

    Private Sub rbtnReturnToSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click
        ' Cancel is set so that any render still running stops before going back to the invoices.
        C1Report1.Cancel = True
        RibbonTabInvoices.Selected = True
        C1DockingTabInvoices.Show()
    End Sub

    Private Sub rbtnPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Print()
    End Sub

    Private Sub rbtnPagePortrait2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click, rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        ' The orientation follows the button that was clicked. Then the document is reassigned and
        ' refreshed so the preview redraws with the new layout, and exactly one of the two buttons
        ' is left pressed.
        C1Report1.Layout.Orientation = If(sender Is rbtnPagePortrait2, C1.C1Report.OrientationEnum.Portrait, C1.C1Report.OrientationEnum.Landscape)
        C1PrintPreviewControl1.Document = Me.C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed() = sender Is rbtnPagePortrait2
        rbtnPageLandscape2.Pressed() = sender Is rbtnPageLandscape2
    End Sub

    Private Sub rbtnPageSetup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub

    ''' <summary>
    ''' Pages shown side by side, as columns by rows.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click, rbtnZoomTwoPages.Click, rbtnZoomFourPages.Click, rbtnZoomEightPages.Click, rbtnZoomTwelvePages.Click
        ' The arrays run in parallel, indexed by the clicked button's position. For example,
        ' rbtnZoomEightPages is at index 3, giving 4 columns by 2 rows.
        Dim Buttons() As C1.Win.C1Ribbon.RibbonToggleButton = {rbtnZoomOnePage, rbtnZoomTwoPages, rbtnZoomFourPages, rbtnZoomEightPages, rbtnZoomTwelvePages}
        Dim Cols() As Integer = {1, 2, 2, 4, 4}
        Dim Rows() As Integer = {1, 1, 2, 2, 5}
        Dim i As Integer = Array.IndexOf(Buttons, sender)
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = Cols(i)
        C1PrintPreviewControl1.PreviewPane.Rows = Rows(i)
        For Each b In Buttons
            b.Pressed() = b Is sender
        Next
    End Sub

    Private Sub rbtnZoom101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click, rbtnZoom101.Click, rbtnZoom251.Click, rbtnZoom501.Click, rbtnZoom751.Click, rbtnZoom1001.Click, rbtnZoom1251.Click, rbtnZoom1501.Click, rbtnZoom2001.Click, rbtnZoom5001.Click
        Dim Buttons() As C1.Win.C1Ribbon.RibbonToggleButton = {rbtnZoomFitToWindow1, rbtnZoom101, rbtnZoom251, rbtnZoom501, rbtnZoom751, rbtnZoom1001, rbtnZoom1251, rbtnZoom1501, rbtnZoom2001, rbtnZoom5001}
        ' Index 0 is fit-to-window, which uses the default zoom mode, so its factor of 0 is never
        ' applied. Any other button sets a custom factor, for example rbtnZoom751 at index 4 gives
        ' 0.75.
        Dim Factors() As Double = {0, 0.1, 0.25, 0.5, 0.75, 1, 1.25, 1.5, 2, 5}
        Dim i As Integer = Array.IndexOf(Buttons, sender)
        If i = 0 Then
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Default
        Else
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = Factors(i)
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
        End If
        For Each b In Buttons
            b.Pressed() = b Is sender
        Next
    End Sub

    ''' <summary>
    ''' StartPageIdx counts from zero, so the page box shows it plus one.
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click, rbtnLastPage.Click, rbtnPreviousPage.Click, rbtnNextPage.Click
        With C1PrintPreviewControl1.PreviewPane
            If sender Is rbtnFirstPage Then
                .StartPageIdx = 0
            ElseIf sender Is rbtnLastPage Then
                .StartPageIdx = .Pages.Count - 1
            ElseIf sender Is rbtnPreviousPage Then
                .StartPageIdx -= 1
            Else
                .StartPageIdx += 1
            End If
            rebPageNo.Text = .StartPageIdx + 1
        End With
    End Sub

    Private Sub rbtnPreviewFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub

    Private Sub rbtnHandTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click, rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = If(sender Is rbtnHandTool, C1.Win.C1Preview.MouseModeEnum.Pan, C1.Win.C1Preview.MouseModeEnum.SelectText)
        rbtnHandTool.Pressed() = sender Is rbtnHandTool
        rbtnTextSelectTool.Pressed() = sender Is rbtnTextSelectTool
    End Sub

    ''' <summary>
    ''' Every export asks for a path, adds the default extension when the path has no dot,
    ''' renders, then offers to open the file, as the other panels do.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click, rbtnExportPdf2.Click, rbtnExportPdfEmbedFonts.Click, rbtnExportHtml.Click, rbtnExportHtml2.Click, rbtnExportHtmlPaged.Click, rbtnExportHtmlDrillDown.Click, rbtnExportXls.Click, rbtnExportXls2.Click, rbtnExportXlsx.Click, rbtnExportRtf.Click, rbtnExportRtfLabels.Click, rbtnExportText.Click, rbtnExportToTextSinglePage.Click, rbtnExportTIFF.Click, rbtnExportCompressedMetafile.Click
        ' Each button here has its format and extension at the same index. rbtnExportPdf,
        ' rbtnExportHtml and rbtnExportXls are not in the list, so IndexOf gives -1 for them and
        ' they are mapped to indexes 0, 2 and 5 below.
        Dim Buttons() As C1.Win.C1Ribbon.RibbonButton = {rbtnExportPdf2, rbtnExportPdfEmbedFonts, rbtnExportHtml2, rbtnExportHtmlPaged, rbtnExportHtmlDrillDown, rbtnExportXls2, rbtnExportXlsx, rbtnExportRtf, rbtnExportRtfLabels, rbtnExportText, rbtnExportToTextSinglePage, rbtnExportTIFF, rbtnExportCompressedMetafile}
        Dim Formats() As C1.C1Report.FileFormatEnum = {C1.C1Report.FileFormatEnum.PDF, C1.C1Report.FileFormatEnum.PDFEmbedFonts, C1.C1Report.FileFormatEnum.HTMLDivBased, C1.C1Report.FileFormatEnum.HTMLPaged, C1.C1Report.FileFormatEnum.HTMLDrillDown, C1.C1Report.FileFormatEnum.Excel, C1.C1Report.FileFormatEnum.OpenXml, C1.C1Report.FileFormatEnum.RTF, C1.C1Report.FileFormatEnum.RTFLabels, C1.C1Report.FileFormatEnum.Text, C1.C1Report.FileFormatEnum.TextSinglePage, C1.C1Report.FileFormatEnum.TIFF, C1.C1Report.FileFormatEnum.CompressedMetafile}
        Dim Extensions() As String = {"pdf", "pdf", "html", "html", "html", "xls", "xlsx", "rtf", "rtf", "txt", "txt", "tif", "zip"}
        Dim i As Integer = Array.IndexOf(Buttons, sender)
        If sender Is rbtnExportPdf Then i = 0
        If sender Is rbtnExportHtml Then i = 2
        ' Plain HTML export shares the html extension at index 2 but swaps in the HTML format for
        ' this call only.
        If sender Is rbtnExportHtml Then Formats(2) = C1.C1Report.FileFormatEnum.HTML
        If sender Is rbtnExportXls Then i = 5
        Dim mysavefile As New System.Windows.Forms.SaveFileDialog
        Dim myfilename As String
        ' The filter shows, for example, "PDF Files |*.pdf".
        mysavefile.Filter = Extensions(i).ToUpper & " Files |*." & Extensions(i)
        mysavefile.Title = "Save File"
        mysavefile.ShowDialog()
        ' Cancelling the dialog leaves FileName empty, so nothing is rendered.
        If mysavefile.FileName = "" Then Exit Sub
        myfilename = mysavefile.FileName
        ' The default extension is added only when the path has no dot anywhere, for example
        ' "report" becomes "report.pdf".
        If Not myfilename.Contains(".") Then myfilename = myfilename & "." & Extensions(i)
        Me.C1Report1.RenderToFile(myfilename, Formats(i))
        ' Process.Start opens the saved file with the program the system has registered for its
        ' extension.
        If dialogs.Confirm("Would you like to open the file?", "Open file") Then System.Diagnostics.Process.Start(myfilename)
    End Sub
#End Region

End Class
