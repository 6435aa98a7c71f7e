' Backs a service-department screen where a ticket picked from one of several grids is copied into
' the lblServiceID, lblCustID, lblCustomerName and lblCustPhone labels, which then act as the
' shared "current ticket" that saving diagnostics, printing, deleting and tab refreshes read.
' Ribbon tab handlers show the matching docking page and, when a ticket is selected, refill its
' diagnostics and invoice grids. Service order reports are loaded from an XML definition file, and
' each "?" in their record sources is replaced with a ticket ID before preview. A customer search
' panel slides in and out under two timers, and the _SearchCustClosedTicket flag decides whether a
' picked customer fills the ticket fields or loads that customer's closed tickets. Startup data
' loading goes through a BackgroundWorker, but all the loading is marshalled back onto the UI
' thread.
Imports System.ComponentModel
Imports CalneLix.tallebex
Imports CalneLix.POSDataSet
Imports CalneLix.POSDataSetTableAdapters
Partial Public Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies grid 3's current row into the selection labels; lblServiceID set here is what later
    ''' diagnostic and print handlers treat as the selected ticket.
    ''' </summary>
    Private Sub C1TrueDBGrid3_DoubleClick(sender As Object, e As EventArgs)
        lblServiceID.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "ID").ToString
        lblCustID.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "CustID").ToString
        lblCustomerName.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "CompanyName").ToString


    End Sub


    ''' <summary>
    ''' Selects ribbon tab 7 and calls its select handler directly, so docking page 7 is shown as
    ''' part of this click.
    ''' </summary>
    Private Sub cmdCloseTicket1_Click(sender As System.Object, e As System.EventArgs) Handles cmdCloseTicket1.Click
        RibbonTab7.Selected = True
        RibbonTab7_Select(sender, e)
    End Sub

    ''' <summary>
    ''' Takes the ticket from grid 3's current row, then reloads that ticket's diagnostics and the
    ''' invoice grids.
    ''' </summary>
    Private Sub C1TrueDBGrid4_DoubleClick(sender As Object, e As EventArgs)
        lblServiceID.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "ID").ToString
        lblCustID.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "CustID").ToString
        lblCustomerName.Text = C1TrueDBGrid3.Item(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "CompanyName").ToString

        ' Passing the trimmed service ID limits the diagnostic table to rows for this ticket.
        ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)

        updateinvoicegrids()

    End Sub

    ''' <summary>
    ''' Saves one diagnostic line for the selected ticket, reloads the list, then offers in turn:
    ''' create an invoice, print the service order, or (if neither) the per-sale logon screen.
    ''' </summary>
    Private Sub cmdUpdateDiag1_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateDiag1.Click
        ' An empty label means no ticket has been picked, so nothing is saved.
        If lblServiceID.Text = String.Empty Then
            dialogs.ShowError("You must select a Service Ticket", "DraleVik")
            Exit Sub
        End If

        Dim id = lblServiceID.Text.Trim
        ' The diagnostic code is the text of the first column of the combo's current selection.
        Dim Diag = cmboDiagCode.Columns(0).Text
        Dim other = txtOther.Text.Trim
        Dim date1 = DateTime.Now
        ' The technician recorded is the last logged-in user ID kept in settings.
        Dim tech = My.Settings.RegisterSetup_LastUserID.Trim

        dbConnection.SaveServiceDigonstics(id, Diag, other, date1, tech)

        ' Refill after saving so the new row shows in the diagnostics grid, using the same ID that
        ' was saved.
        ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)
        txtOther.Text = ""

        ' Records whether the service order was printed; a print ends the flow without the logon
        ' prompt.
        Dim blnSkip As Boolean = False

        ' Choosing an invoice switches to tab 3, whose handler refreshes the invoice grids, and
        ' skips the other prompts.
        If dialogs.Confirm("Would you Like to create an Invoice?", "DraleVik") Then
            RibbonTab3.Selected = True
            RibbonTab3_Select_1(sender, e)

        Else
            If dialogs.Confirm("Would you Like to Print Service Order?", "DraleVik") Then

                PrintSO()
                blnSkip = True
            End If

            txtOther.Text = String.Empty
            txtOther.Text = String.Empty

            ' The first branch does nothing on purpose of flow: after printing, no logon.
            ' Otherwise the logon screen appears only when the logon-per-sale setting is on.
            If blnSkip = True Then

            ElseIf blnSkip = False AndAlso My.Settings.RegisterSetupLogonForEachSale = True Then
                ' A borderless, maximized form without a control box hosts ucLogIn filling the
                ' whole screen, so the user must log in before returning.
                Dim frm As New Form
                frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                frm.WindowState = System.Windows.Forms.FormWindowState.Maximized
                frm.ControlBox = False
                Dim ucP As New ucLogIn
                ucP.ReturnToMain = False
                ucP.Dock = DockStyle.Fill
                frm.Dock = DockStyle.Fill

                frm.Controls.Add(ucP)
                ucP.Owner = frm
                ucP.shown()
                ' ShowDialog blocks until the logon form closes; the control and form are disposed
                ' only after it returns.
                frm.ShowDialog()
                ucP.Dispose()
                frm.Dispose()


                ' Gives focus back to this control once the modal logon form is gone.
                Me.Focus()
                Me.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' cmdPrint1, 11, 12, 15 and 16 only call PrintSO; cmdPrint13 also adds the logon step.
    ''' </summary>
    Private Sub cmdPrint1_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint1.Click
        PrintSO()
    End Sub

    Private Sub cmdPrint11_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint11.Click
        PrintSO()
    End Sub

    Private Sub cmdPrint12_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint12.Click
        PrintSO()
    End Sub

    ''' <summary>
    ''' Prints, then shows the same full-screen logon form as cmdUpdateDiag1 when logon-per-sale is
    ''' on; here ucP.shown() is not called before the dialog.
    ''' </summary>
    Private Sub cmdPrint13_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint13.Click

        PrintSO()

        If My.Settings.RegisterSetupLogonForEachSale = True Then
            Dim frm As New Form
            frm.WindowState = System.Windows.Forms.FormWindowState.Maximized
            frm.ControlBox = False
            frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Dim ucP As New ucLogIn
            ucP.ReturnToMain = False
            ucP.Dock = DockStyle.Fill
            frm.Dock = DockStyle.Fill
            frm.Controls.Add(ucP)
            ucP.Owner = frm
            frm.ShowDialog()
            ucP.Dispose()
            frm.Dispose()


            Me.Focus()
            Me.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Previews the service order for grid 7's current row rather than the ticket held in
    ''' lblServiceID.
    ''' </summary>
    Private Sub cmdPrint14_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint14.Click

        ' The ID cell value is converted to String by assignment and used as the placeholder text
        ' below.
        Dim id As String = C1TrueDBGrid7.Item(C1TrueDBGrid7.RowBookmark(C1TrueDBGrid7.Row), "ID")

        ' Loads the "ServiceOrder" report from Invoices.xml under the user's Documents folder; the
        ' file must be present there for the load to succeed.
        C1Report1.Load(Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "ServiceOrder")
        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
        ' Every "?" in the record source becomes the ID text, e.g. ID "42" turns each "?" into
        ' "42".
        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", id)

        ' The two subreports carry their own data sources, so each gets the same connection string
        ' and placeholder replacement as the main report.
        C1Report1.Fields("SubInvoice").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
        C1Report1.Fields("SubDiag").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()

        C1Report1.Fields("SubInvoice").Subreport.DataSource.RecordSource = C1Report1.Fields("SubInvoice").Subreport.DataSource.RecordSource.Replace("?", id)
        C1Report1.Fields("SubDiag").Subreport.DataSource.RecordSource = C1Report1.Fields("SubDiag").Subreport.DataSource.RecordSource.Replace("?", id)

        ' The preview dialog is modal; the report is bound before it opens.
        C1PrintPreviewDialog1.Document = C1Report1
        C1PrintPreviewDialog1.StartPosition = FormStartPosition.CenterScreen
        C1PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub cmdPrint15_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint15.Click
        PrintSO()
    End Sub

    Private Sub cmdPrint16_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint16.Click
        PrintSO()
    End Sub

    ''' <summary>
    ''' Closed tickets live on ribbon tab 5, so this selects that tab and runs its handler.
    ''' </summary>
    Private Sub cmdVewClosedTickets_Click(sender As System.Object, e As System.EventArgs) Handles cmdVewClosedTickets.Click
        RibbonTab5.Selected = True
        RibbonTab5_Select(sender, e)
    End Sub

    ''' <summary>
    ''' With a ticket selected, reloads its diagnostics and invoice grids and refills the whole
    ''' ServiceDept table; with none, does nothing.
    ''' </summary>
    Private Sub cmdsearchclosedticket_Click(sender As System.Object, e As System.EventArgs)
        If lblServiceID.Text = String.Empty Then
            Exit Sub
        End If

        ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)

        updateinvoicegrids()
        ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)

    End Sub

    ''' <summary>
    ''' Refresh reuses the tab 6 handler, which reloads diagnostics and invoices for the current
    ''' ticket.
    ''' </summary>
    Private Sub cmdRefreshticket_Click(sender As System.Object, e As System.EventArgs) Handles cmdRefreshticket.Click
        RibbonTab6_Select_1(sender, e)
    End Sub

    Private Sub C1TrueDBGrid7_Click(sender As System.Object, e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Opens the customer search: the panel is moved onto docking page 5, brought in front, and
    ''' slid in by TimerSignInForm. Setting _SearchCustClosedTicket makes a double-click in grid 10
    ''' load closed tickets instead of filling ticket fields, and the customer fields are cleared
    ''' for the new pick.
    ''' </summary>
    Private Sub cmdSearchCust1_Click(sender As System.Object, e As System.EventArgs) Handles cmdSearchCust1.Click
        C1DockingTabSlideSearch.Show()

        PanelSide.Parent = C1DockingTabPage5
        PanelSide.BringToFront()
        C1DockingTabSlideSearch.BackColor = Color.White

        TimerSignInForm.Start()

        txtWildCard.Focus()
        _SearchCustClosedTicket = True
        custid = String.Empty
        custname = String.Empty
        custphone = String.Empty

    End Sub

    ''' <summary>
    ''' Same report preview as cmdPrint14 but keyed on lblServiceID, and it refuses to run with no
    ''' ticket selected.
    ''' </summary>
    Private Sub cmdPrint17_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint17.Click

        If lblServiceID.Text = String.Empty Then
            dialogs.ShowError("No Service Order Selected", "DraleVik")
            Exit Sub
        End If

        C1Report1.Load(Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "ServiceOrder")
        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", lblServiceID.Text.Trim)

        C1Report1.Fields("SubInvoice").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
        C1Report1.Fields("SubDiag").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()

        C1Report1.Fields("SubInvoice").Subreport.DataSource.RecordSource = C1Report1.Fields("SubInvoice").Subreport.DataSource.RecordSource.Replace("?", lblServiceID.Text.Trim)
        C1Report1.Fields("SubDiag").Subreport.DataSource.RecordSource = C1Report1.Fields("SubDiag").Subreport.DataSource.RecordSource.Replace("?", lblServiceID.Text.Trim)

        C1PrintPreviewDialog1.Document = C1Report1
        C1PrintPreviewDialog1.StartPosition = FormStartPosition.CenterScreen
        C1PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' After confirmation deletes the diagnostic under grid 2's current row; the grid is not
    ''' refilled here, unlike cmdDeleteDiag_Click.
    ''' </summary>
    Private Sub cmddltDiag_Click(sender As System.Object, e As System.EventArgs)

        If dialogs.Confirm("Are you sure you want to delete this item", "Delete Diagnosis") = True Then
            dbConnection.DeleteDiag(C1TrueDBGrid2.Item(C1TrueDBGrid2.RowBookmark(C1TrueDBGrid2.Row), "ID").ToString)
        End If
    End Sub
    ''' <summary>
    ''' Prints a repair order covering every item selected in C1List1, joining their Id values into
    ''' one comma-separated list that replaces "?" in the record source.
    ''' </summary>
    Private Sub cmdNewServiceTicketMain1_Click(sender As System.Object, e As System.EventArgs) Handles cmdNewServiceTicketMain1.Click

        Dim str As String = String.Empty
        Dim D As BindingSource
        ' The list's DataSource must be a BindingSource whose List is a DataView, since both
        ' assignments rely on those types.
        D = C1List1.DataSource
        Dim dv As DataView
        dv = D.List

        Dim i As Integer
        Dim ix As String
        For i = 0 To C1List1.SelectedIndices.Count - 1
            ix = dv.Item(C1List1.SelectedIndices.Item(i)).Item("Id")

            ' In VB an empty string compares equal to Nothing, so the first ID starts the list and
            ' later ones are appended with ", "; selected Ids 5 and 9 give "5, 9".
            If str = Nothing Then
                str = ix
            Else
                str = str & ", " & ix
            End If

        Next

        ' With nothing selected, str stays empty and each "?" is replaced with an empty string.
        C1Report1.Load(Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "ServiceOrderRepair")
        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", str)
        C1PrintPreviewDialog1.Document = C1Report1
        C1PrintPreviewDialog1.StartPosition = FormStartPosition.CenterScreen
        C1PrintPreviewDialog1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Shows page 8 and its open-log dock page, the same steps as RibbonTab8_Select_1.
    ''' </summary>
    Private Sub RibbonTab8_Select(sender As System.Object, e As System.EventArgs)

        C1DockingTabPage8.Show()
        DockLogOpen.Show()

    End Sub
    Private Sub cmdComplete_Click(sender As System.Object, e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Refills ServiceDept according to which dock page is visible: Fill for the open log, FillBy
    ''' for the completed log.
    ''' </summary>
    Private Sub C1DockingTab3_Click(sender As System.Object, e As System.EventArgs) Handles C1DockingTab3.Click
        If DockLogOpen.Visible = True Then
            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)
        End If
        If DockLogComplete.Visible = True Then
            ServiceDeptTableAdapter.FillBy(POSDataSet.ServiceDept)
        End If

    End Sub

    ''' <summary>
    ''' Same idea for the pending page (Fill) and docking page 10 (FillBy).
    ''' </summary>
    Private Sub C1DockingTab2_Click_1(sender As System.Object, e As System.EventArgs) Handles C1DockingTab2.Click

        If DockPending.Visible = True Then
            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)
        End If
        If C1DockingTabPage10.Visible = True Then
            ServiceDeptTableAdapter.FillBy(POSDataSet.ServiceDept)
        End If
    End Sub
    ''' <summary>
    ''' Copies grid 8's current ticket, including phone, into the selection labels.
    ''' </summary>
    Private Sub C1TrueDBGrid8_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        lblServiceID.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "ID").ToString
        lblCustID.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "CustID").ToString
        lblCustomerName.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "CompanyName").ToString
        lblCustPhone.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "Phone").ToString
    End Sub
    ''' <summary>
    ''' Deletes the diagnostic under grid 2's current row and reloads the list for the selected
    ''' ticket; any failure is shown as an error dialog instead of propagating.
    ''' </summary>
    Private Sub cmdDeleteDiag_Click(sender As System.Object, e As System.EventArgs) Handles cmdDeleteDiag.Click
        Try
            If dialogs.Confirm("Are you sure you want to delete this item", "Delete Diagnosis") = True Then
                dbConnection.DeleteDiag(C1TrueDBGrid2.Item(C1TrueDBGrid2.RowBookmark(C1TrueDBGrid2.Row), "ID").ToString)
                ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RibbonTab1_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab1.Select
        C1DockingTabPage1.Show()

    End Sub

    Private Sub RibbonTab2_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab2.Select
        C1DockingTabPage2.Show()

    End Sub

    ''' <summary>
    ''' The diagnostics page is always shown, but the data refill needs a selected ticket.
    ''' </summary>
    Private Sub RibbonTab4_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab4.Select
        C1DockingTabPage3.Show()
        If lblServiceID.Text = String.Empty Then
            Exit Sub
        End If

        ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)

    End Sub
    ''' <summary>
    ''' Shows the invoice page and refreshes the invoice grids whether or not a ticket is selected.
    ''' </summary>
    Private Sub RibbonTab3_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab3.Select
        C1DockingTabPage4.Show()

        updateinvoicegrids()

    End Sub
    ''' <summary>
    ''' Shows page 6 and, with a ticket selected, refreshes both its diagnostics and invoice grids.
    ''' </summary>
    Private Sub RibbonTab6_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab6.Select
        C1DockingTabPage6.Show()
        If lblServiceID.Text = String.Empty Then
            Exit Sub
        End If
        ServiceDeptDiagnosticTableAdapter.Fill(POSDataSet.ServiceDeptDiagnostic, lblServiceID.Text.ToString.Trim)
        updateinvoicegrids()
    End Sub
    Private Sub RibbonTab7_Select(sender As System.Object, e As System.EventArgs) Handles RibbonTab7.Select
        C1DockingTabPage7.Show()


    End Sub
    Private Sub RibbonTab5_Select(sender As System.Object, e As System.EventArgs) Handles RibbonTab5.Select

        C1DockingTabPage5.Show()

    End Sub

    Private Sub RibbonTab8_Select_1(sender As System.Object, e As System.EventArgs) Handles RibbonTab8.Select
        C1DockingTabPage8.Show()
        DockLogOpen.Show()

    End Sub
    ''' <summary>
    ''' Returns the main form to its main view and disposes this control, so nothing here may be
    ''' used afterwards.
    ''' </summary>
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        MainForm.returntomain()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rejects the placeholder text and an empty combo, then stores the choice in Lead, slides the
    ''' panel out and moves focus to the serial field.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click

        If ComboBox1.Text = "Select Item..." Then
            dialogs.ShowError("Please select item", "Software Error")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            dialogs.ShowError("Please select item", "Software Error")
            Exit Sub
        End If

        Lead = ComboBox1.Text
        TimerSignInFormClose.Start()
        txtSerial.Focus()

    End Sub

    '**********************************************
    '           Slide Window Timers
    '**********************************************
    Private Sub TimerSignInForm_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInForm.Tick
        ' Slides the panel in by 40 pixels per tick until its left edge reaches Me.Width -
        ' PanelSide.Width, then snaps to that edge and stops. With width 1000 and panel 300 the
        ' target is 700: Left goes 1000, 960 … 720, 680, and the next tick snaps it to 700.
        Dim number As Integer = Me.Width - PanelSide.Width
        If PanelSide.Left <= number Then
            PanelSide.Left = number
            TimerSignInForm.Stop()

        End If
        If PanelSide.Left > number Then
            PanelSide.Left -= 40
        End If

    End Sub
    ''' <summary>
    ''' Slides the panel out 40 pixels per tick; once its left edge is at or past Me.Width it is
    ''' parked 50 pixels beyond it and the timer stops. With width 1000 from 700: 740 … 980, 1020,
    ''' then 1050.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim number As Integer = Me.Width

        If PanelSide.Left >= number Then
            PanelSide.Left = number + 50
            TimerSignInFormClose.Stop()

        End If
        If PanelSide.Left < number Then
            PanelSide.Left += 40
        End If

    End Sub

    ''' <summary>
    ''' Closes the search panel with the same slide-out timer.
    ''' </summary>
    Private Sub cmdSignInBack_Click(sender As System.Object, e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Each time the company name field gains focus it is overwritten with "First Last" from the
    ''' name fields.
    ''' </summary>
    Private Sub txtAddCompanyName_Enter(sender As System.Object, e As System.EventArgs) Handles txtAddCompanyName.Enter
        Me.txtAddCompanyName.Text = Me.txtAddFirstName.Text.Trim + " " + Me.txtAddLastName.Text.Trim
    End Sub

    ''' <summary>
    ''' Adds a new customer from the entry fields, makes it the current customer in both the text
    ''' boxes and labels, shows the lead slide and clears the entry form. On an exception the error
    ''' is shown and the form keeps its contents, since clearing comes last.
    ''' </summary>
    Private Sub cmdAddSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddSave.Click
        Try
            'No in system add Them!

            Dim telPhone As String = txtADDPhone.Text.Replace("(", "").Replace(")", "").Replace("-", "").Replace(" ", "")
            'custid, custname, firstname, lastname, Address, zip, city, state, phone)
            custid = dbConnection.AddCustomer(telPhone, Me.txtAddCompanyName.Text.Trim, Me.txtAddFirstName.Text.Trim, Me.txtAddLastName.Text.Trim, Me.txtAddAddress.Text.Trim, txtAddZip.Text.Trim, Me.txtAddCity.Text.Trim, Me.txtAddState.Text.Trim)
            ' custid holds the value AddCustomer returned; the name and the digits-only phone are
            ' kept alongside it.
            custname = Me.txtAddCompanyName.Text.Trim
            custphone = telPhone

            Me.txtCustID.Text = custid
            lblCustID.Text = custid

            Me.txtCustName.Text = custname
            lblCustomerName.Text = custname

            lblCustPhone.Text = custphone
            txtCustPhone.Text = custphone

            ' After the customer is set, the lead slide is shown so the next step can continue.
            Me.C1DockingTabSlideLead.BackColor = Color.White
            C1DockingTabSlideLead.Show()

            Me.txtAddFirstName.Text = ""
            Me.txtAddLastName.Text = ""
            Me.txtAddCompanyName.Text = ""
            Me.txtAddCompanyName.Text = ""
            txtAddZip.Text = ""
            Me.txtAddCity.Text = ""
            Me.txtAddState.Text = ""
            Me.txtAddAddress.Text = ""
            txtADDPhone.Text = ""

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up a zip code only when the box holds exactly 5 characters; the first matching row
    ''' fills city and state and focus moves on to the address.
    ''' </summary>
    Private Sub txtAddZip_Leave(sender As System.Object, e As System.EventArgs) Handles txtAddZip.Leave
        Try
            If txtAddZip.TextLength = 5 Then
                Dim dt As DataTable = dbConnection.GetZipCodeDetails(txtAddZip.Text.Trim)
                If dt.Rows.Count > 0 Then
                    Me.txtAddCity.Text = dt.Rows(0).Item("city")
                    Me.txtAddState.Text = dt.Rows(0).Item("state")
                    Me.txtAddAddress.Focus()
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Marks the ticket under grid 1's current row complete after confirmation and refills the
    ''' ticket list.
    ''' </summary>
    Private Sub cmdcompleteticket_Click(sender As System.Object, e As System.EventArgs) Handles cmdcompleteticket.Click
        If dialogs.Confirm("Set service order as complete?", "Completed") = True Then
            dbConnection.UpdateSO(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ID").ToString)

            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)

        End If
    End Sub
    ''' <summary>
    ''' Uses the picked customer row in one of two ways, chosen by _SearchCustClosedTicket which
    ''' cmdSearchCust1_Click sets.
    ''' </summary>
    Private Sub C1TrueDBGrid10_DoubleClick(sender As Object, e As System.EventArgs) Handles C1TrueDBGrid10.DoubleClick
        If _SearchCustClosedTicket = False Then
            ' Normal mode: the customer becomes the current ticket's customer in labels and text
            ' boxes, then the panel slides out and the search text is cleared.
            custid = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "CustomerID").ToString
            custname = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "CompanyName").ToString
            custphone = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "Phone").ToString

            lblCustID.Text = custid
            Me.txtCustID.Text = custid

            lblCustomerName.Text = custname
            Me.txtCustName.Text = custname

            lblCustPhone.Text = custphone
            txtCustPhone.Text = custphone

            txtCustID.Focus()
            TimerSignInFormClose.Start()
            txtWildCard.Text = ""

        Else

            ' Closed-ticket mode: the customer is stored, the closed tickets page is shown and
            ' filled for that customer.
            custid = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "CustomerID").ToString
            custname = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "CompanyName").ToString
            custphone = C1TrueDBGrid10.Item(C1TrueDBGrid10.RowBookmark(C1TrueDBGrid10.Row), "Phone").ToString

            TimerSignInFormClose.Start()
            txtWildCard.Text = ""
            C1DockingTabPage5.Show()

            ' CustomerID must convert to an Integer here; the flag is then reset so the next
            ' search fills ticket fields again.
            ServiceDeptClosedTableAdapter.Fill(POSDataSet.ServiceDeptClosed, CInt(custid))
            _SearchCustClosedTicket = False

        End If

    End Sub

    ''' <summary>
    ''' The whole load is run through Invoke, so it executes on the UI thread and the worker thread
    ''' only waits for it; the waiting form is closed here and again in RunWorkerCompleted.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' Bound datasets and controls belong to the UI thread, so the loading runs there.
        Me.Invoke(New MethodInvoker(Sub()
        ServiceDeptDiagCodesTableAdapter.Fill(POSDataSet.ServiceDeptDiagCodes)

        ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)

        Dim dt As DataTable = dbConnection.GetInventoryList
        listItems.DataSource = dt
        listItems.ValueMember = "UPCCode"
        ' Column display settings are applied after the grid is rebound, hiding Cost and turning
        ' off UPCCode autocomplete.
        gridInvoiceEntry.SetDataBinding()

        gridInvoiceEntry.Splits(0).DisplayColumns("UPCCode").AutoComplete = False
        gridInvoiceEntry.Splits(0).DisplayColumns("Cost").Visible = False

        ' Customers are loaded here so the search filter in txtWildCard_TextChanged has rows to
        ' work on.
        CustomersTableAdapter.FillBy(POSDataSet.Customers)

        MainForm.closeWaitingForm()
                                    End Sub))

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        MainForm.closeWaitingForm()
    End Sub

    ''' <summary>
    ''' Filters customers whose CompanyName or CustomerNumber contains the trimmed text; single
    ''' quotes are doubled so text such as "Joe's Garage" stays a valid filter literal ("Joe''s
    ''' Garage").
    ''' </summary>
    Private Sub txtWildCard_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtWildCard.TextChanged
        Me.CustomersBindingSource.Filter = "[CompanyName] Like '%" + Me.txtWildCard.Text.Trim.Replace("'", "''") + "%' OR [CustomerNumber] Like '%" + Me.txtWildCard.Text.Trim.Replace("'", "''") + "%'"

    End Sub
    'Search down arrow to read
    Private Sub txtWildCard_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtWildCard.KeyDown
        ' Down arrow moves from the search box into the results grid so a row can be picked with
        ' the keyboard.
        If e.KeyCode = Keys.Down Then
            C1TrueDBGrid10.Select()
            C1TrueDBGrid10.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets the ticket under grid 8's current row back to pending after confirmation and refills
    ''' the ticket list.
    ''' </summary>
    Private Sub cmdUnSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdUnSave.Click
        If dialogs.Confirm("Convert Ticket Back to Pending?", "Convert Ticket") = True Then
            dbConnection.UpdateSOPending(C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "ID").ToString)
            ServiceDeptTableAdapter.Fill(POSDataSet.ServiceDept)
        End If
    End Sub

    ''' <summary>
    ''' Copies grid 1's current ticket, including phone, into the selection labels used by the other
    ''' handlers.
    ''' </summary>
    Private Sub C1TrueDBGrid1_DoubleClick(sender As Object, e As System.EventArgs) Handles C1TrueDBGrid1.DoubleClick
        lblServiceID.Text = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ID").ToString
        lblCustID.Text = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "CustID").ToString
        lblCustomerName.Text = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "CompanyName").ToString
        lblCustPhone.Text = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Phone").ToString

    End Sub

    ''' <summary>
    ''' Same copy as C1TrueDBGrid8_MouseClick, run on double-click.
    ''' </summary>
    Private Sub C1TrueDBGrid8_DoubleClick(sender As Object, e As System.EventArgs) Handles C1TrueDBGrid8.DoubleClick
        lblServiceID.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "ID").ToString
        lblCustID.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "CustID").ToString
        lblCustomerName.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "CompanyName").ToString
        lblCustPhone.Text = C1TrueDBGrid8.Item(C1TrueDBGrid8.RowBookmark(C1TrueDBGrid8.Row), "Phone").ToString

    End Sub

End Class
