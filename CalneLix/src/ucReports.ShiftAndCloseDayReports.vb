' Builds and launches reports from two-click button handlers that share one pattern. On the first
' click (FilterOpen False) a handler refuses while C1Report1.IsBusy, shows the filter groups that
' report needs, calls showonlyFilter, sets FilterOpen True and titles the panel with the button's
' caption. On the second click it clears FilterOpen, stops if CancelReport is set, and turns the
' Filter* values into conditions. Those conditions are spliced into the RecordSource at its '?'
' (or '!') placeholders or set as DataSource.Filter, the Report* display values go into report
' fields, and BackgroundWorker1 renders. The WIC handler writes a text file from database rows
' instead of rendering, and three handlers first check the licensed version.
Imports C1.C1Excel
Imports System.Drawing.Printing
Imports C1.C1Report
Imports System.IO


Partial Public Class ucReports
    Inherits UserControl

    ''' <summary>
    ''' Runs in two clicks over the POSInformation layout. The run click points the main report,
    ''' eight subreports and the billing subreport nested inside the drawer-total subreport at the
    ''' report connection, and fills each '?' with a filter variant limited to one user.
    ''' </summary>
    Private Sub ShiftReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShiftReport.Click
        Try
            Dim path As String
            Dim filterString As String
            ' FilterOpen is the shared toggle: False means no filter panel is up, so this click
            ' opens one; True means the panel is showing and this click asks to run.
            If Not FilterOpen Then
                ' While a render is in progress the click is refused and FilterOpen stays False,
                ' so the next click starts over from the panel.
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    grpUser.Visible = True

                    grpDates.Visible = True
                    showonlyFilter()
                    ' Clearing chkAllUsers each time the panel opens keeps the user choice from
                    ' carrying over from an earlier report.
                    chkAllUsers.Checked = False
                    FilterOpen = True
                    b = ShiftReport
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                ' FilterOpen is reset before the cancel check, so a cancelled panel still leaves
                ' the control ready for a fresh first click.
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                Dim filterString1 As String
                Dim FilterUserReport As String
                Dim FilterDate As String
                Dim FilterString4 As String
                filterString1 = FilterInvoiceDateTime
                path = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\ShiftReport_40.xml"
                ' The date condition gets the user condition appended, and every variant below is
                ' derived from this string, so the user limit reaches each subreport that receives
                ' one of them.
                filterString = FilterInvoiceDate & " AND UserID=" & FilterUserID
                C1Report1.Load(path, "POSInformation")
                ' The subreport tables name their columns differently, so copies of the filter are
                ' made by renaming text. Example: 'OrderDate>=X AND UserID=7' gives
                ' FilterUserReport 'Date>=X AND UserID=7', FilterString4 'OrderDateTime>=X AND
                ' UserID=7' and FilterDate 'Date>=X AND IDCashier=7'.
                FilterUserReport = filterString.Replace("OrderDate", "Date")
                FilterString4 = filterString.Replace("OrderDate", "OrderDateTime")
                FilterDate = FilterUserReport.Replace("UserID", "IDCashier")
                Dim filterNoSale As String
                ' filterNoSale renames the column to DateTime. filterBilling ends up the same text
                ' as FilterUserReport but is kept separately for the nested billing subreport.
                filterNoSale = filterString.Replace("OrderDate", "DateTime")
                Dim filterBilling As String
                filterBilling = filterString.Replace("OrderDate", "Date")
                ' Each subreport has its own DataSource, so each one needs the connection string
                ' set here as well as the main report.
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                ' String.Replace swaps every '?' in the text, so the placeholder should appear
                ' only where the condition belongs. The layout was loaded just above, so the
                ' placeholders are present on every run.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_VOID").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                ' The billing subreport is reached through the SUB_DRAWERTOTAL subreport's own
                ' Fields collection, because it sits inside that subreport rather than at top
                ' level.
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                ' Each subreport gets the variant that matches its columns. Payout, drawer total,
                ' department sales, card type and gross sales take the plain filter. Void takes
                ' the Date/IDCashier form, cancel the OrderDateTime form and no-sale the DateTime
                ' form.
                C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_VOID").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_VOID").Subreport.DataSource.RecordSource.Replace("?", FilterDate)
                C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.RecordSource.Replace("?", FilterString4)
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.RecordSource.Replace("?", filterNoSale)
                ''the SUB_BILLING field is in the SUB_DRAWER Subreport
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.RecordSource = _
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.RecordSource.Replace("?", filterBilling)
                ' The title is what tells this run apart from the Day Report, which loads the same
                ' layout.
                C1Report1.Fields("TitleMain").Value = "Shift Report"
                C1Report1.Fields("User").Value = ReportUser

                ' Only the start date is printed. Convert.ToDateTime throws on a FilterDateFrom
                ' that does not parse, and the Catch reports it before the worker starts.
                C1Report1.Fields("DateFrom").Value = "Start: " & Convert.ToDateTime(FilterDateFrom).ToShortDateString()
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' RunWorkerAsync throws if BackgroundWorker1 is still busy, and the Catch below
                ' turns that into an error dialog.
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' Any failure, such as a missing layout file or an unknown field name, ends here with
            ' FilterOpen already False.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two clicks and the same POSInformation layout as the shift report, but without the user
    ''' group. The run covers all users over the chosen dates and is titled Day Report.
    ''' </summary>
    Private Sub CloseDay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseDay.Click
        Try
            Dim path As String
            Dim filterString As String

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    grpDates.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = CloseDay
                    lblReportName.Text = "Report Filter - " & b.Text.Trim

                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                Dim filterString1, FilterUserReport, FilterDate As String
                filterString1 = FilterInvoiceDateTime
                path = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\ShiftReport_40.xml"
                ' The filter is the date condition alone. With no UserID in it, the IDCashier
                ' rename below changes nothing, so FilterDate equals FilterUserReport.
                filterString = FilterInvoiceDate
                C1Report1.Load(path, "POSInformation")
                FilterUserReport = filterString.Replace("OrderDate", "Date")
                Dim FilterString4 As String
                FilterString4 = filterString.Replace("OrderDate", "OrderDateTime")
                FilterDate = FilterUserReport.Replace("UserID", "IDCashier")
                Dim filterNoSale As String
                filterNoSale = filterString.Replace("OrderDate", "DateTime")
                Dim filterBilling As String
                filterBilling = filterString.Replace("OrderDate", "Date")
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' Every subreport's connection, nested billing included, is set before any
                ' placeholder is filled. Each is an independent property, so their order among
                ' themselves is free.
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_VOID").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                ''the SUB_BILLING field is in the SUB_DRAWER Subreport
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.RecordSource = _
                   C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.Fields("SubBilling").Subreport.DataSource.RecordSource.Replace("?", filterBilling)
                C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_PAYOUT").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_VOID").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_VOID").Subreport.DataSource.RecordSource.Replace("?", FilterDate)
                C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CANCEL").Subreport.DataSource.RecordSource.Replace("?", FilterString4)
                C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_DRAWERTOTAL").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource.Replace("?", filterString)
                ' Card type is the only subreport here whose filter is qualified with the table
                ' name: 'OrderDate>=X' becomes 'Invoices.OrderDate>=X'. The shift report passes
                ' the unqualified form.
                C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CARDTYPE").Subreport.DataSource.RecordSource.Replace("?", filterString.Replace("OrderDate", "Invoices.OrderDate"))
                C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_GROSSSALES").Subreport.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_NOSALE").Subreport.DataSource.RecordSource.Replace("?", filterNoSale)
                ' Same field the shift report sets. Only this text and the missing user condition
                ' separate the two outputs.
                C1Report1.Fields("TitleMain").Value = "Day Report"
                C1Report1.Fields("User").Value = ReportUser

                C1Report1.Fields("DateFrom").Value = "Start: " & Convert.ToDateTime(FilterDateFrom).ToShortDateString()
                C1Report1.DataSource.CommandTimeOut = 99999999
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Here the Standard layout is loaded on the first click, before the UPC and department groups
    ''' appear. The run click narrows the data through DataSource.Filter rather than through a
    ''' placeholder in the query.
    ''' </summary>
    Private Sub listStandardinventory_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles listStandardinventory.Click

        Try
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Lists.xml", "Standard")
                    grpUPCFilter.Visible = True
                    grpDeptFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    SB = listStandardinventory
                    lblReportName.Text = "Report Filter - " & SB.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                ' The filter is built by feeding each result back into BuildFilterString with one
                ' condition at a time, starting from an empty string.
                filterString = String.Empty
                filterString = BuildFilterString(filterString, FilterUPC)
                filterString = BuildFilterString(filterString, FilterDept)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                ' Filter is set instead of editing RecordSource, so the query text stays as it was
                ' loaded.
                C1Report1.DataSource.Filter = filterString
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The readable choices, ReportDept and ReportUPC, are printed on the report next
                ' to the data they filtered.
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the customer activity summary on the first click, with customer and date groups. The
    ''' run click uses the invoice date condition twice: once in the query's '?' and once, joined
    ''' with the company condition, in DataSource.Filter.
    ''' </summary>
    Private Sub custActivitySum_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles custActivitySum.Click
        Try
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\CustomerReport.xml", "custactivitysum")
                    grpCustfilter.Visible = True
                    grpDates.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    SB = custActivitySum
                    lblReportName.Text = "Report Filter - " & SB.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                filterString = String.Empty
                ' Date first, then company. BuildFilterString receives them in this order, so the
                ' combined string lists them the same way.
                filterString = BuildFilterString(filterString, FilterInvoiceDate)
                filterString = BuildFilterString(filterString, FilterCompanyName)
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Company").Value = ReportCompanyName
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The placeholder takes the bare date condition, not filterString, so the company
                ' condition appears only in Filter.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = filterString
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Shows six filter groups: customer, dates, UPC, user, department and category. The run click
    ''' accumulates all six conditions into DataSource.Filter and puts the date condition alone into
    ''' the query placeholder.
    ''' </summary>
    Private Sub custsalesbyPLU_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles custsalesbyPLU.Click
        Try
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\CustomerReport.xml", "custSalesbyPLU")
                    grpCustfilter.Visible = True
                    grpDates.Visible = True
                    grpUPCFilter.Visible = True
                    grpUser.Visible = True
                    grpDeptFilter.Visible = True
                    grpCatFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    SB = custsalesbyPLU
                    lblReportName.Text = "Report Filter - " & SB.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                filterString = String.Empty
                ' Conditions are chained in a fixed order: date, company, department, UPC, user,
                ' category.
                filterString = BuildFilterString(filterString, FilterInvoiceDate)
                filterString = BuildFilterString(filterString, FilterCompanyName)
                filterString = BuildFilterString(filterString, FilterDept)
                filterString = BuildFilterString(filterString, FilterUPC)
                filterString = BuildFilterString(filterString, FilterUser)
                filterString = BuildFilterString(filterString, FilterCat)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = filterString
                C1Report1.Fields("DateFrom").Value = C1DateEdit1.DateTime & " - " & C1DateEdit2.DateTime
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                ' The Report* values are the readable forms of the chosen filters and appear as
                ' report fields, not as query conditions.
                C1Report1.Fields("Company").Value = ReportCompanyName
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                C1Report1.Fields("User").Value = ReportUser
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Date and user filters over the FinancialOperationsOLD layout. The date goes into both the
    ''' query and Filter, and the user condition goes only into Filter.
    ''' </summary>
    Private Sub FinanOperationPaiddrop1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinanOperationPaiddrop1.Click
        Try
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\FinancialOperation.xml", "FinancialOperationsOLD")
                    grpDates.Visible = True
                    grpUser.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = FinanOperationPaiddrop1
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False

                If CancelReport Then

                    Exit Sub

                End If

                filterString = String.Empty
                filterString = BuildFilterString(filterString, FilterInvoiceDate)
                ' FilterUser is added to the filter only after the date condition, matching the
                ' order the other handlers use.
                filterString = BuildFilterString(filterString, FilterUser)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = filterString
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate


                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Writes a text file for the chosen date range into the MSA folder under Documents instead of
    ''' rendering a report. The user can then view it in Notepad and hand it to frmWicUpload.
    ''' </summary>
    Private Sub WIC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WIC.Click
        Try
            ' When the LicensedVersion setting is 1, the version restriction dialog is shown and
            ' nothing else runs. The daily-by-day and invoice-profit handlers carry the same gate.
            If My.Settings.LicensedVersion = 1 Then
                Dim ver As New frmVersionRestriction
                ver.V2 = True
                ver.V3 = True
                ver.ShowDialog()
                ' ShowDialog does not dispose the form when it closes, so it is disposed here.
                ver.Dispose()
                ver = Nothing
                Exit Sub
            End If

            ' This path never touches C1Report1, so the first click just opens the date filter
            ' without the busy check.
            If Not FilterOpen Then
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = WIC
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub

                ' The file name is the two date editors' text with slashes removed and 'TO'
                ' between them. The same expression is rebuilt for Notepad and for the upload
                ' dialog, so all three must stay in step. False overwrites any file already there
                ' for that range, and Using closes the writer before the prompts read the file.
                Using objSw As StreamWriter = New StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & Me.C1DateEdit1.Text.ToString.Replace("/", "") & "TO" & Me.C1DateEdit2.Text.ToString.Replace("/", "") & ".txt", False)
                ' Record layout: a fixed first line, one H line, one D line per serial, and a
                ' closing T line with the count.
                objSw.WriteLine("MVWIX")
                Dim HID As DataTable = tallebex.dbConnection.GetHID()
                ' Only the first row of GetHID is read. An empty table throws here, and the Catch
                ' shows the message with the file left partly written.
                objSw.WriteLine("H" & HID.Rows(0).Item("VendorID").ToString)
                ' The editors' text is passed as-is to the serial query, the same text that names
                ' the file.
                Dim SerialsAll As DataTable = tallebex.dbConnection.GetWICSerials(Me.C1DateEdit1.Text, Me.C1DateEdit2.Text)
                Dim i As Integer
                For i = 0 To SerialsAll.Rows.Count - 1

                    ' One D line per row, in the order the table returns them.
                    objSw.WriteLine("D" + SerialsAll.Rows(i).Item("Serial"))
                Next

                Dim DeviceInEachInvoiceInsaid As String
                ' The trailer count is padded to seven digits, so 42 serials give T0000042.
                ' PadLeft never truncates, so a count longer than seven digits is written in full.
                DeviceInEachInvoiceInsaid = "T" & SerialsAll.Rows.Count.ToString.PadLeft(7, "0"c)
                objSw.WriteLine(DeviceInEachInvoiceInsaid)
                End Using


                ' The path is wrapped in quotes so a Documents path containing spaces reaches
                ' Notepad as one argument. Shell returns without waiting for Notepad to close.
                If MessageBox.Show("Would you like to view the current WIC File...", "MSA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Shell("notepad """ & Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & Me.C1DateEdit1.Text.ToString.Replace("/", "").Replace("""", "") & "TO" & Me.C1DateEdit2.Text.ToString.Replace("/", "").Replace("""", "") & ".txt""", AppWinStyle.NormalFocus)

                End If
                If MessageBox.Show(" Would you like to send this file now?", "WIC Upload", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    ' The upload dialog gets the folder and the file name separately, built from
                    ' the same date text as the file just written.
                    Dim WicUpload As New frmWicUpload
                    WicUpload.filepath = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\"
                    WicUpload.FileName = Me.C1DateEdit1.Text.ToString.Replace("/", "") & "TO" & Me.C1DateEdit2.Text.ToString.Replace("/", "") & ".txt"
                    WicUpload.ShowDialog()
                    WicUpload.Dispose()
                    WicUpload = Nothing
                End If
            End If
        Catch ex As Exception
            ' This handler reports errors with MsgBox rather than ShowError. For example, a
            ' missing MSA folder makes the StreamWriter constructor throw and ends here.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After the licence gate, uses the DailySalesByDay layout. Its query has two placeholders, '?'
    ''' for FilterDateFrom and '!' for FilterDateTo, and no Filter is set.
    ''' </summary>
    Private Sub FinanDailybyDay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinanDailybyDay.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim ver As New frmVersionRestriction
                ver.V2 = True
                ver.V3 = True
                ver.ShowDialog()
                ver.Dispose()
                ver = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\FinancialOperation.xml", "DailySalesByDay")
                    grpDates.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = FinanDailybyDay
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                Dim filterString As String
                filterString = String.Empty
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The replacements run in this order, so if FilterDateFrom itself contained '!',
                ' the second Replace would change that character too.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterDateFrom)
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("!", FilterDateTo)
                C1Report1.Render()
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the ControlReport layout from the same file as the shift report and wires only the
    ''' department sales subreport. The filter is the date condition alone.
    ''' </summary>
    Private Sub FinanControlReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinanControlReport.Click
        Try
            Dim path As String
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    ' The user group is hidden because this run never reads FilterUserID.
                    grpUser.Visible = False
                    chkAllUsers.Checked = False
                    grpDates.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = FinanControlReport
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                Dim filterString1, FilterUserReport, FilterDate As String
                filterString1 = FilterInvoiceDateTime
                path = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\ShiftReport_40.xml"
                filterString = FilterInvoiceDate
                C1Report1.Load(path, "ControlReport")
                FilterUserReport = filterString.Replace("OrderDate", "Date")
                Dim FilterString4 As String
                FilterString4 = filterString.Replace("OrderDate", "OrderDateTime")
                FilterDate = FilterUserReport.Replace("UserID", "IDCashier")
                Dim filterNoSale As String
                filterNoSale = filterString.Replace("OrderDate", "DateTime")
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", filterString)
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                ' Department sales is the only subreport connected and filtered here. The renamed
                ' variants computed above are not passed to any data source.
                C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_DEPTSALES").Subreport.DataSource.RecordSource.Replace("?", filterString)

                C1Report1.Fields("DateFrom").Value = "Start: " & Convert.ToDateTime(FilterDateFrom).ToShortDateString()
                C1Report1.DataSource.CommandTimeOut = 99999999
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the OrderForm layout on the first click. Department is its only filter, applied
    ''' through DataSource.Filter.
    ''' </summary>
    Private Sub inventoryOrderFrom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles inventoryOrderFrom.Click
        Try
            Dim filterString As String
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\InventoryReports.xml", "OrderForm")

                    grpDeptFilter.Visible = True

                    showonlyFilter()
                    FilterOpen = True
                    b = inventoryOrderFrom
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                filterString = String.Empty
                filterString = BuildFilterString(filterString, FilterDept)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = filterString
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' Shows the readable department choice on the report.
                C1Report1.Fields("Department").Value = ReportDept
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' After the licence gate, uses the InvoiceProfit layout with dates only. The date condition
    ''' goes into both the query placeholder and Filter.
    ''' </summary>
    Private Sub InvoiceProfit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceProfit.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim ver As New frmVersionRestriction
                ver.V2 = True
                ver.V3 = True
                ver.ShowDialog()
                ver.Dispose()
                ver = Nothing
                Exit Sub
            End If
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\FinancialOperation.xml", "InvoiceProfit")
                    grpDates.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = InvoiceProfit
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                Dim filterString As String
                filterString = String.Empty
                filterString = BuildFilterString(filterString, FilterInvoiceDate)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                ' Filter here holds just the date condition already spliced into the query.
                C1Report1.DataSource.Filter = filterString
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

End Class
