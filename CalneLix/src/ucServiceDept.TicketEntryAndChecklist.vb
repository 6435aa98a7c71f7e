Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports System.Threading
Imports EpsonStatusAPI
Imports C1.Win.C1TrueDBGrid
Imports MenuDriveAPICall
Imports System.Data.SqlServerCe
Imports DevComponents.Editors
Imports DevComponents.DotNetBar

Partial Public Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents, so a Handles clause anywhere in this partial class can bind to these
    ''' buttons' events.
    ''' </summary>
    Private WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Private WithEvents cmdAddSave As MetroFramework.Controls.MetroButton
    Private WithEvents cmdUnSave As MetroFramework.Controls.MetroButton

    Public Sub Shown()
        Try
            ' RunWorkerAsync throws InvalidOperationException while the worker is still busy from
            ' an earlier call, so a second Shown during a running load shows the message below
            ' instead of starting another run.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Matches the EventHandler signature, so it can be attached to any standard event. The sender
    ''' and e it receives are passed on unchanged to the leave handler.
    ''' </summary>
    Sub FillDymoLabelText(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Replaces the whole editable text, so any earlier edits in ObjectDataEdit are lost. The
        ' result is three lines separated by CR LF: the fixed shop heading, then the ticket number
        ' and customer name, then make, model and phone. Parts within a line are joined with no
        ' space, so make "HP" and model "15" give "HP15". Any spacing must already be in the
        ' source texts.
        ObjectDataEdit.Text = "Northwind Repair Shop (555)555-0100" & vbCrLf & _
                             Me.lblServiceID.Text & txtCustName.Text & vbCrLf & _
                             txtMake.Text & txtModel.Text & txtCustPhone.Text

        ' Runs the leave handling directly after the text is set, so it sees the new text without
        ' focus having to move. Keep this call after the assignment.
        ObjectDataEdit_Leave(sender, e)
    End Sub

    ''' <summary>
    ''' The label add-in (DymoLabels) is not set up on this screen, so the edited label text stays
    ''' in the box.
    ''' </summary>
    Private Sub ObjectDataEdit_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Prints the service order of the selected ticket.
    ''' </summary>
    Private Sub PrintSO()
        ' The print button's click handler is reused with Nothing for sender and e, so that
        ' handler must work without reading either argument.
        cmdPrint17_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Loads the invoices saved against the selected customer's service tickets.
    ''' </summary>
    Private Sub updateinvoicegrids()
        ' Fill adds to what the table already holds, so clearing first keeps a previous customer's
        ' rows from staying in the grid.
        POSDataSet.ServiceDeptInvoices.Clear()
        ' The inner join lists only tickets whose InvoiceID matches an invoice, so tickets not yet
        ' invoiced do not appear.
        Dim da As New SqlDataAdapter("SELECT ServiceDept.ID, ServiceDept.InvoiceID, ServiceDept.CustID, Invoices.OrderDate, Invoices.OrderTotal FROM ServiceDept INNER JOIN Invoices ON ServiceDept.InvoiceID = Invoices.InvoiceID WHERE ServiceDept.CustID = @CustID", My.Settings.POSConnectionString)
        ' Val reads the leading number of the label, so "12abc" gives 12, and a blank label gives
        ' 0, which the query then filters on.
        da.SelectCommand.Parameters.AddWithValue("@CustID", Val(lblCustID.Text))
        da.Fill(POSDataSet.ServiceDeptInvoices)
    End Sub

    ''' <summary>
    ''' Only these boxes are cleared. The check boxes, the pickup date and the customer labels keep
    ''' their values, so a new ticket starts with the previous ticket's ticks. An empty lblServiceID
    ''' makes the checklist and invoice buttons refuse to act until a ticket is saved.
    ''' </summary>
    Private Sub cmdNewServiceTicketMain_Click(sender As System.Object, e As System.EventArgs) Handles cmdNewServiceTicketMain.Click
        lblServiceID.Text = String.Empty
        txtCustID.Text = String.Empty
        txtCustName.Text = String.Empty
        txtCustPhone.Text = String.Empty
        txtMake.Text = String.Empty
        txtModel.Text = String.Empty
        txtSerial.Text = String.Empty
        txtPass1.Text = String.Empty
        txtPass2.Text = String.Empty
        txtSerivceNotes.Text = String.Empty
        RibbonTab2.Selected = True
        ' Runs after the fields are blank, so whatever the tab handler does sees the cleared
        ' entry.
        RibbonTab2_Select_1(sender, e)
    End Sub

    Private Sub cmdSearchCust_Click(sender As System.Object, e As System.EventArgs) Handles cmdSearchCust.Click
        C1DockingTabSlideSearch.Show()
        ' The same PanelSide is moved onto C1DockingTabPage2, and BringToFront puts it above that
        ' page's other controls.
        PanelSide.Parent = C1DockingTabPage2
        PanelSide.BringToFront()
        TimerSignInForm.Start()
        txtWildCard.Focus()
        ' The flag is reset only by this search path. The add-customer button leaves it as it was.
        _SearchCustClosedTicket = False
    End Sub

    Private Sub cmdAddNewCustomer_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddNewCustomer.Click
        C1DockingTabSlideNewCustomer.Show()
        PanelSide.Parent = C1DockingTabPage2
        PanelSide.BringToFront()
        TimerSignInForm.Start()
        txtAddFirstName.Focus()
    End Sub

    ''' <summary>
    ''' Saves the ticket of the customer in txtCustID and shows its number in lblServiceID.
    ''' </summary>
    Private Sub cmdSaveServiceTicket_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveServiceTicket.Click
        Try
            ' Only a blank ID is refused here. A non-numeric ID passes and CInt then throws, which
            ' lands in the Catch with nothing saved.
            If txtCustID.Text.Trim = String.Empty Then
                dialogs.ShowError("You must select a Customer", "DraleVik")
                Exit Sub
            End If
            ' Closed and Completed start at 0, and CreatedDate comes from the database server's
            ' clock. SELECT SCOPE_IDENTITY in the same batch returns the new row's ID as the
            ' scalar result.
            Dim strSQL As String = "INSERT INTO ServiceDept (Closed, Completed, CreatedDate, CustID, UserID, DeleteFiles, PowerSupply, Warranty, AntiVirus, Operational, SoftwareError, Conflicts, BackupFiles, CustomerRepaired, Password1, Password2, SystemMake, SystemModel, SystemSerialTag, TicketNotes, PickUpDate) " & _
                "VALUES (0, 0, GETDATE(), @CustID, @UserID, @DeleteFiles, @PowerSupply, @Warranty, @AntiVirus, @Operational, @SoftwareError, @Conflicts, @BackupFiles, @CustomerRepaired, @Password1, @Password2, @SystemMake, @SystemModel, @SystemSerialTag, @TicketNotes, @PickUpDate); SELECT SCOPE_IDENTITY()"
            ' Check states are sent as the strings "True" or "False", which SQL Server converts to
            ' 1 and 0 for bit columns. A blank LastUserID setting becomes 0 through Val.
            Dim id As Object = SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, strSQL, _
                New SqlParameter("@CustID", CInt(txtCustID.Text.Trim)), New SqlParameter("@UserID", CInt(Val(My.Settings.RegisterSetup_LastUserID))), _
                New SqlParameter("@DeleteFiles", chkDeleteAll.Checked.ToString), New SqlParameter("@PowerSupply", chkPower.Checked.ToString), _
                New SqlParameter("@Warranty", chkWarranty.Checked.ToString), New SqlParameter("@AntiVirus", chkAntiVirus.Checked.ToString), _
                New SqlParameter("@Operational", chkOperational.Checked.ToString), New SqlParameter("@SoftwareError", chkSoftwareError.Checked.ToString), _
                New SqlParameter("@Conflicts", chkConflicts.Checked.ToString), New SqlParameter("@BackupFiles", chkBackup.Checked.ToString), _
                New SqlParameter("@CustomerRepaired", chkCustWorkedon.Checked.ToString), New SqlParameter("@Password1", txtPass1.Text.Trim), _
                New SqlParameter("@Password2", txtPass2.Text.Trim), New SqlParameter("@SystemMake", txtMake.Text.Trim), _
                New SqlParameter("@SystemModel", txtModel.Text.Trim), New SqlParameter("@SystemSerialTag", txtSerial.Text.Trim), _
                New SqlParameter("@TicketNotes", txtSerivceNotes.Text.Trim), New SqlParameter("@PickUpDate", txtPickupDate.SelectionStart))
            ' SCOPE_IDENTITY returns a decimal, so CInt converts the boxed value. For example,
            ' 1042 becomes the text "1042". These labels are set only after the insert returns, so
            ' a failed insert leaves them unchanged.
            lblServiceID.Text = CInt(id).ToString
            ' Later steps read the customer from lblCustID, so the header labels take the entry
            ' boxes' values here.
            lblCustID.Text = txtCustID.Text.Trim
            lblCustomerName.Text = txtCustName.Text.Trim
            lblCustPhone.Text = txtCustPhone.Text.Trim
            ' Refills the whole ServiceDept table so the new ticket appears in the bound views.
            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)
            ' Printing is offered only once lblServiceID holds the new ticket number.
            If dialogs.Confirm("Would you Like to Print Service Order?", "DraleVik") Then
                PrintSO()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdNewDiagCode_Click(sender As System.Object, e As System.EventArgs) Handles cmdNewDiagCode.Click
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both leave
        ' without inserting.
        Dim code As String = InputBox("Enter the new diagnostic code", "New Diagnostic Code").Trim
        If code = String.Empty Then
            Exit Sub
        End If
        ' No lookup for an existing code is done first, so whether a repeated code is refused
        ' depends on the table's own constraints.
        SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "INSERT INTO ServiceDeptDiagCodes (Diagnostic) VALUES (@Diagnostic)", New SqlParameter("@Diagnostic", code))
        ServiceDeptDiagCodesTableAdapter.Fill(POSDataSet.ServiceDeptDiagCodes)
    End Sub

    Private Sub cmdCreateChecklst_Click(sender As System.Object, e As System.EventArgs) Handles cmdCreateChecklst.Click
        If lblServiceID.Text = String.Empty Then
            dialogs.ShowError("You must select a Service Ticket", "DraleVik")
            Exit Sub
        End If
        ' AddNew creates a pending row. It is committed by EndEdit in cmdSaveCheckList_Click or
        ' dropped by CancelEdit in cmdCancelCheckList_Click.
        Dim row As DataRowView = CType(ServiceDeptCheckListBindingSource.AddNew(), DataRowView)
        ' The text is converted to the ServiceID column's type when it is assigned. The save
        ' handler fills lblServiceID from CInt(id).ToString, so it holds digits.
        row("ServiceID") = lblServiceID.Text.Trim
    End Sub

    ''' <summary>
    ''' Saves the check list and closes the ticket.
    ''' </summary>
    Private Sub cmdSaveCheckList_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveCheckList.Click
        Try
            ' EndEdit must come before Update, or the pending AddNew row is not yet a change in
            ' the table and is not saved.
            ServiceDeptCheckListBindingSource.EndEdit()
            ServiceDeptCheckListTableAdapter.Update(POSDataSet.ServiceDeptCheckList)
            ' Runs only if the checklist update succeeded. The two statements share no
            ' transaction, so a failure here leaves the checklist saved and the ticket open. A
            ' blank lblServiceID makes CInt throw.
            SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE ServiceDept SET Closed = 1 WHERE ID = @ID", New SqlParameter("@ID", CInt(lblServiceID.Text.Trim)))
            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdCancelCheckList_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancelCheckList.Click
        ServiceDeptCheckListBindingSource.CancelEdit()
        ' After CancelEdit drops the pending row, RejectChanges rolls back every unsaved edit in
        ' the table to its last loaded or saved values, not only the current row.
        POSDataSet.ServiceDeptCheckList.RejectChanges()
    End Sub

    ''' <summary>
    ''' Enter on an invoice line fills its description, price and cost from the item in UPCCode.
    ''' </summary>
    Private Sub gridInvoiceEntry_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles gridInvoiceEntry.KeyDown
        ' Any other key passes through to the grid untouched.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim r As Integer = gridInvoiceEntry.Row
        ' Convert.ToString turns a DBNull cell into an empty string, so an empty UPC cell is
        ' looked up as "".
        Dim item As InvoiceItem = dbConnection.GetInvoiceItem(Convert.ToString(gridInvoiceEntry(r, "UPCCode")).Trim, "Price")
        If item Is Nothing Then
            dialogs.ShowError("Item not found", "DraleVik")
            Exit Sub
        End If
        gridInvoiceEntry(r, "Description") = item.description
        gridInvoiceEntry(r, "Price") = item.price
        gridInvoiceEntry(r, "Cost") = item.Cost
        ' The quantity is defaulted only when it is blank or 0. A typed "3" stays 3, and ""
        ' becomes 1.
        If Val(Convert.ToString(gridInvoiceEntry(r, "Qty"))) = 0 Then gridInvoiceEntry(r, "Qty") = 1
    End Sub

    ''' <summary>
    ''' Saves the invoice lines as an invoice on hold for the ticket's customer and links it to the ticket.
    ''' </summary>
    Private Sub cmdSaveInvoice1_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveInvoice1.Click
        Try
            If lblServiceID.Text = String.Empty Then
                dialogs.ShowError("You must select a Service Ticket", "DraleVik")
                Exit Sub
            End If
            ' The total is the sum of quantity times price with no tax. For example, lines of 2 x
            ' 4.50 and 1 x 10 give 19, saved as both subtotal and total with OrderTax 0.
            Dim total As Double = 0
            Dim lines As New List(Of Integer)
            For r As Integer = 0 To gridInvoiceEntry.Rows.Count - 1
                ' Rows without a UPC code are skipped. Their indices are kept so the detail loop
                ' writes exactly the rows that were totaled.
                If Convert.ToString(gridInvoiceEntry(r, "UPCCode")) = String.Empty Then Continue For
                lines.Add(r)
                total += Val(Convert.ToString(gridInvoiceEntry(r, "Qty"))) * Val(Convert.ToString(gridInvoiceEntry(r, "Price")))
            Next
            ' The invoice is inserted on hold as a sale. Its new ID is kept in the public
            ' InvoiceNumber field and used for each detail line and for the ticket link.
            InvoiceNumber = CInt(SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, "INSERT INTO Invoices (UserID, OrderDate, OrderTime, OnHold, Type, TerminalID, CustomerID, OrderSubTotal, OrderTax, OrderTotal) " & _
                "VALUES (@UserID, GETDATE(), GETDATE(), 1, N'Sale', @TerminalID, @CustomerID, @Total, 0, @Total); SELECT SCOPE_IDENTITY()", New SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID), _
                New SqlParameter("@TerminalID", My.Settings.RegisterSetupTerminalNumber), New SqlParameter("@CustomerID", lblCustID.Text.Trim), New SqlParameter("@Total", total)))
            ' Each line is its own command with no shared transaction, so a failure part way
            ' leaves the header and the lines written so far.
            For Each r As Integer In lines
                SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice, Cost, ItemDescription) VALUES (@OrderID, @ProductID, @Qty, @UnitPrice, @Cost, @ItemDescription)", _
                    New SqlParameter("@OrderID", InvoiceNumber), New SqlParameter("@ProductID", Convert.ToString(gridInvoiceEntry(r, "UPCCode"))), New SqlParameter("@Qty", Val(Convert.ToString(gridInvoiceEntry(r, "Qty")))), _
                    New SqlParameter("@UnitPrice", Val(Convert.ToString(gridInvoiceEntry(r, "Price")))), New SqlParameter("@Cost", Val(Convert.ToString(gridInvoiceEntry(r, "Cost")))), New SqlParameter("@ItemDescription", Convert.ToString(gridInvoiceEntry(r, "Description"))))
            Next
            ' Linking the ticket to the invoice is what makes the inner join in updateinvoicegrids
            ' list it.
            SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE ServiceDept SET InvoiceID = @InvoiceID WHERE ID = @ID", New SqlParameter("@InvoiceID", InvoiceNumber), New SqlParameter("@ID", CInt(lblServiceID.Text.Trim)))
            txtInvoiceNumber.Text = InvoiceNumber.ToString
            gridInvoiceEntry.SetDataBinding()
            ' Runs last, so the reloaded grid includes the invoice just linked.
            updateinvoicegrids()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

End Class
