Imports System.ComponentModel
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports C1.C1Report
Imports C1.Win.C1Preview
Imports C1.Win.C1Report
Imports C1.Win.C1Schedule
Imports DevExpress.BonusSkins
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs the random-weight sales report in two passes, keyed on the shared FilterOpen flag. The
    ''' first pass loads the report definition and opens the filter panel with the date, UPC and
    ''' department groups. The next pass, with FilterOpen True, builds a data filter from the chosen
    ''' values, fills the report's caption fields and starts rendering on BackgroundWorker1.
    ''' </summary>
    Private Sub RandomWeightSales_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RandomWeightSales.Click
        Try
            ' A LicensedVersion setting of 1 blocks this report entirely. The restriction dialog
            ' is shown with V2 and V3 set, is disposed once it closes, and nothing else runs.
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                ' FilterOpen False means no filter panel is open yet, so this click opens one
                ' instead of running the report.
                If FilterOpen = False Then
                    ' Loading a new definition while C1Report1 is still rendering would replace
                    ' the report mid-render, so the click is refused with a message instead.
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        ' The definition file sits under the user's Documents folder, and the
                        ' second argument names the report inside that file. Any exception from
                        ' Load lands in the Catch below.
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "RandomWeightSales")
                        grpDates.Visible = True
                        grpUPCFilter.Visible = True
                        grpDeptFilter.Visible = True
                        ' showonlyFilter runs after the needed group boxes are made visible. It
                        ' switches the ribbon to the filter tab and checks every "all" box, so
                        ' each filter starts unrestricted.
                        showonlyFilter()
                        FilterOpen = True
                        ' b remembers which button opened the filter, and the label shows its
                        ' trimmed caption. For example, a caption " Random Weight " shows "Report
                        ' Filter - Random Weight".
                        b = RandomWeightSales
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    ' FilterOpen is cleared before CancelReport is checked, so both a cancel and a
                    ' run end the filter cycle, and the next click starts again at the first pass.
                    FilterOpen = False
                    ' When CancelReport is True the empty branch skips rendering and nothing else
                    ' happens.
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty
                        ' Each BuildFilterString call takes the text built so far plus one filter
                        ' part and returns the new accumulated text. Here the UPC, department and
                        ' date parts are added in that order, starting from an empty string.
                        FilterString = BuildFilterString(FilterString, FilterUPC)
                        FilterString = BuildFilterString(FilterString, FilterDept)
                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        ' The connection string is set after Load, since Load takes the data
                        ' source settings stored in the definition.
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.Filter = FilterString
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' These report fields receive the readable filter captions
                        ' (ReportInvoiceDate, ReportDept, ReportUPC), which are kept separate from
                        ' the filter expression applied to the data.
                        C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                        C1Report1.Fields("Department").Value = ReportDept
                        C1Report1.Fields("PLU").Value = ReportUPC
                        ' RunWorkerAsync gets no argument, so DoWork falls back to LoadGraphs to
                        ' choose between refilling lookup tables and showing this report. The
                        ' report path runs only once LoadGraphs is False. If the worker is still
                        ' busy, RunWorkerAsync throws and the Catch shows the message.
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the hourly sales report with the same two-pass flow and only the date filter. The date
    ''' condition is also written into the report's SQL text.
    ''' </summary>
    Private Sub hourlysales_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles hourlysales.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "HourlySales")
                        grpDates.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        b = hourlysales
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty
                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' FromDate takes FilterInvoiceDate directly, not the value returned by
                        ' BuildFilterString.
                        Dim FromDate = FilterInvoiceDate
                        ' The record source loaded from the definition holds "?" markers.
                        ' String.Replace swaps every "?" for the date condition text, so the query
                        ' itself is restricted, and the built string is applied as Filter as well.
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                        C1Report1.DataSource.Filter = FilterString
                        C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the report loaded under the name TimeCard, with date and user filters. The column name
    ''' in the combined filter is rewritten before the filter reaches the SQL.
    ''' </summary>
    Private Sub CloseDay1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles CloseDay1.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "TimeCard")
                        grpDates.Visible = True
                        grpUser.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        b = CloseDay1
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else

                        Dim FilterString As String = String.Empty
                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        FilterString = BuildFilterString(FilterString, FilterUser)
                        ' The filter text names OrderDate, while this report's data uses
                        ' date_timein, so every "OrderDate" is renamed. For example, "OrderDate >=
                        ' X" becomes "date_timein >= X".
                        FilterString = FilterString.Replace("OrderDate", "date_timein")
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' Here the whole combined filter, user part included, replaces the "?"
                        ' markers, whereas hourly sales substitutes only the date part.
                        Dim FromDate = FilterString
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)

                        ' The same rewritten text is used both in the SQL and as the Filter, so
                        ' both stages apply identical conditions.
                        C1Report1.DataSource.Filter = FilterString
                        C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If

        Catch ex As Exception

            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the returns report with date and user filters. It has no licence check, so it runs at
    ''' any LicensedVersion.
    ''' </summary>
    Private Sub Returns_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Returns.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "Returns")
                    grpDates.Visible = True
                    grpUser.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = Returns
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport = True Then
                Else
                    Dim FilterString As String = String.Empty

                    FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                    FilterString = BuildFilterString(FilterString, FilterUser)
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    ' The combined filter goes into the "?" markers and the Filter unchanged,
                    ' keeping the OrderDate column name.
                    Dim FromDate = FilterString
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                    C1Report1.DataSource.Filter = FilterString
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    ' Besides the date caption, the User field shows the chosen user caption.
                    C1Report1.Fields("User").Value = ReportUser
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' The discontinued item report opens no filter panel. One click loads the report and, unless
    ''' CancelReport is set, renders it at once without touching FilterOpen.
    ''' </summary>
    Private Sub DiscItems_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles DiscItems.Click
        Try

            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Else
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "DiscontinuedItem")
                ' CancelReport is read here even though no filter panel was shown, so a True value
                ' left from an earlier filter cycle also suppresses this report.
                If CancelReport = True Then
                Else
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the price change history report, filtered by UPC, department and date. The filter is
    ''' applied through Filter only; the record source is not rewritten.
    ''' </summary>
    Private Sub PriceCHange_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PriceCHange.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PriceChangeHistory")
                    grpDates.Visible = True
                    grpUPCFilter.Visible = True
                    grpDeptFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = PriceCHange
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport = True Then
                Else
                    Dim FilterString As String = String.Empty

                    FilterString = BuildFilterString(FilterString, FilterUPC)
                    FilterString = BuildFilterString(FilterString, FilterDept)
                    ' Only "OrderDate " with its trailing space is replaced by "Date". For
                    ' example, "OrderDate >= X" becomes "Date>= X", while an OrderDate not
                    ' followed by a space is left unchanged.
                    FilterString = BuildFilterString(FilterString, FilterInvoiceDate.Replace("OrderDate ", "Date"))
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.Filter = FilterString
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("Department").Value = ReportDept
                    C1Report1.Fields("PLU").Value = ReportUPC
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the billing received report with date and customer filters. Both are applied only
    ''' through the "?" markers in the SQL, and no Filter is set.
    ''' </summary>
    Private Sub BillingReceived_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BillingReceived.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "BillingReceived")
                        grpCustfilter.Visible = True
                        grpDates.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        b = BillingReceived
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty

                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        FilterString = BuildFilterString(FilterString, FilterCompanyName)
                        C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' ToString on a String returns the same text. The Replace turns each
                        ' "OrderDate" into "Date" for this report's columns.
                        Dim FromDate = FilterString.ToString.Replace("OrderDate", "Date")
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the landscape customer list filtered by customer city. The city filter goes straight
    ''' into Filter without BuildFilterString, and the Company field shows ReportCompanyName.
    ''' </summary>
    Private Sub custList1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles custList1.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custlistlandscape")

                    grpCustomerCity.Visible = True
                    FilterOpen = True
                    b = custList1
                    showonlyFilter()
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                If CancelReport = True Then
                Else
                    FilterOpen = False
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    C1Report1.DataSource.Filter = FilterCustomerCity
                    C1Report1.Fields("Company").Value = ReportCompanyName
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub InvoiceByDate_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles InvoiceByDate.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        ' The setting's value is the report name inside the invoices file, so
                        ' changing the setting switches the invoice layout. A name the file lacks
                        ' makes Load fail into the Catch.
                        Dim InvoiceTemplate As String = My.Settings.InvoiceSetupTemplate
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", InvoiceTemplate)
                        grpCustfilter.Visible = True
                        grpDates.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        b = InvoiceByDate
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty

                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        FilterString = BuildFilterString(FilterString, FilterCompanyName)

                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' Prefixing the table gives the substituted SQL the qualified column name.
                        ' For example, "OrderDate >= X" becomes "Invoices.OrderDate >= X".
                        Dim FromDate = FilterString.ToString.Replace("OrderDate", "Invoices.OrderDate")
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                        ' These two templates contain a SUB_CREDIT subreport with its own data
                        ' source, which needs the same connection string and "?" substitution. Or
                        ' evaluates both comparisons, which here only reads the setting twice.
                        If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                            C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                            ' The subreport gets the same qualified condition as the main report,
                            ' so both cover the same invoices.
                            C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", FromDate)
                        End If
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the custScheduleF1 report filtered by date, customer and county. Only the date goes
    ''' into the SQL, while all three parts go into Filter.
    ''' </summary>
    Private Sub custF1_Click_1(ByVal sender As System.Object, ByVal e As EventArgs) Handles custF1.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custScheduleF1")
                        grpCustfilter.Visible = True
                        grpDates.Visible = True
                        grpCustomerCounty.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        ' This handler stores the button in SB rather than b, and reads the label
                        ' caption from SB.
                        SB = custF1
                        lblReportName.Text = "Report Filter - " & SB.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty
                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        FilterString = BuildFilterString(FilterString, FilterCompanyName)
                        FilterString = BuildFilterString(FilterString, FilterCustomerCounty)
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        ' FromDate holds only the date part, so the customer and county
                        ' restrictions act on the returned rows through Filter, not in the query.
                        Dim FromDate = FilterInvoiceDate
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                        C1Report1.DataSource.Filter = FilterString
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the discount report with the date filter only. As in hourly sales, the raw date filter
    ''' replaces "?" and the built string becomes the Filter.
    ''' </summary>
    Private Sub Discount_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Discount.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmversion As New frmVersionRestriction
                frmversion.V2 = True
                frmversion.V3 = True
                frmversion.ShowDialog()
                frmversion.Dispose()
                frmversion = Nothing
            Else
                If FilterOpen = False Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Else
                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "Discount")
                        grpDates.Visible = True
                        showonlyFilter()
                        FilterOpen = True
                        b = Discount
                        lblReportName.Text = "Report Filter - " & b.Text.Trim
                    End If
                Else
                    FilterOpen = False
                    If CancelReport = True Then
                    Else
                        Dim FilterString As String = String.Empty

                        FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                        C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                        C1Report1.DataSource.CommandTimeOut = 99999999
                        Dim FromDate = FilterInvoiceDate
                        C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                        C1Report1.DataSource.Filter = FilterString
                        C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                        BackgroundWorker1.RunWorkerAsync()
                    End If
                End If
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the canceled items report with date and user filters and no licence check.
    ''' </summary>
    Private Sub Canceled_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Canceled.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "CanceledItems")
                    grpDates.Visible = True
                    grpUser.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = Canceled
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport = True Then
                Else
                    Dim FilterString As String = String.Empty

                    FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                    FilterString = BuildFilterString(FilterString, FilterUser)
                    ' "OrderDateTime" itself contains "OrderDate", so this Replace must run
                    ' exactly once. "OrderDate >= X" becomes "OrderDateTime >= X", and a second
                    ' run would give "OrderDateTimeTime".
                    FilterString = FilterString.Replace("OrderDate", "OrderDateTime")
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    Dim FromDate = FilterString
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                    C1Report1.DataSource.Filter = FilterString
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("User").Value = ReportUser
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the removed items report. It works like the canceled items report, except the date
    ''' column is renamed to Date.
    ''' </summary>
    Private Sub Removeditems_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Removeditems.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Else
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "Removeditems")
                    grpDates.Visible = True
                    grpUser.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = Removeditems
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                End If
            Else
                FilterOpen = False
                If CancelReport = True Then
                Else
                    Dim FilterString As String = String.Empty

                    FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
                    FilterString = BuildFilterString(FilterString, FilterUser)
                    FilterString = FilterString.Replace("OrderDate", "Date")
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    Dim FromDate = FilterString
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FromDate)
                    C1Report1.DataSource.Filter = FilterString
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("User").Value = ReportUser
                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Public setup entry. It starts the graph timer and prepares the ribbon and date pickers, then
    ''' launches two parallel background jobs: BackgroundWorker1 fills the lookup tables and a Task
    ''' builds the charts.
    ''' </summary>
    Public Sub Shown()
        Try
            TimerLoadGraphs.Start()
            ' Turns off the Windows Forms cross-thread check for this control, so touching
            ' controls from the worker or the task thread does not throw.
            CheckForIllegalCrossThreadCalls = False
            C1DockingTab1.ShowTabs = False
            RibbonTab4.Visible = False
            Panel2.Height = RibbonReport.Height
            ' The display-mode combo is filled from the CalendarView enum, so each index follows
            ' the enum order and a saved index can be selected directly.
            icbVistaDisplayMode.Properties.Items.AddEnum(GetType(CalendarView))
            ' The setting is compared with an empty string, so it is stored as text. An empty
            ' value is replaced with 0 and saved, so the SelectedIndex assignment below gets a
            ' usable index.
            If My.Settings.ReportsCalanderView = "" Then
                My.Settings.ReportsCalanderView = 0
                My.Settings.Save()
            End If
            icbVistaDisplayMode.SelectedIndex = My.Settings.ReportsCalanderView
            ' Both date pickers take the calendar view currently selected in the combo.
            C1DateEdit1.Properties.CalendarView = DirectCast(icbVistaDisplayMode.EditValue, CalendarView)
            C1DateEdit2.Properties.CalendarView = DirectCast(icbVistaDisplayMode.EditValue, CalendarView)
            ' ToShortDateString drops the time, and the implicit conversion back to Date gives
            ' today at midnight.
            C1DateEdit1.DateTime = Date.Today.ToShortDateString
            C1DateEdit2.DateTime = Date.Today.ToShortDateString
            ' LoadGraphs is passed as the argument, so DoWork takes the table-filling branch while
            ' LoadGraphs is True.
            BackgroundWorker1.RunWorkerAsync(LoadGraphs)
            ' CalculateGraphs runs on a thread-pool task alongside the worker. It sets LoadGraphs
            ' False at its end, after which argumentless RunWorkerAsync calls render reports.
            Dim TaskLoadGraph As New Threading.Tasks.Task(AddressOf CalculateGraphs)
            TaskLoadGraph.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Switches the ribbon into filter mode. RibbonTab5 is shown and selected, the other report
    ''' tabs are hidden and the filter page is shown. Each "all" box is checked so no earlier
    ''' selection carries over. Callers make their group boxes visible beforehand.
    ''' </summary>
    Private Sub showonlyFilter()
        RibbonTab5.Visible = True
        RibbonTab5.Selected = True
        TabCustomers.Visible = False
        TabFinancials.Visible = False
        TabDepartments.Visible = False
        TabPricePromo.Visible = False
        RibbonTab1.Visible = False
        TabPLU.Visible = False
        RibbonTab2.Visible = False
        RibbonTab3.Visible = False
        C1DockingTabPageFilter.Visible = True
        chkAllDept.Checked = True
        chkAllDept.Checked = True
        chkAllCustomerCity.Checked = True
        chkCustFilterAll.Checked = True
        chkAllCustomerCounty.Checked = True
        chkAllUsers.Checked = True
        chkAllCat.Checked = True
    End Sub


#Region "Print Preview Methods"


    ''' <summary>
    ''' Runs on the worker thread for both jobs. The argument, or LoadGraphs when none is given,
    ''' chooses between filling the tables the filter panels read and showing the loaded report in
    ''' the preview.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' If() evaluates only the chosen branch, so CBool is applied only to an argument that
            ' is not Nothing. For example, RunWorkerAsync(True) fills the tables, while
            ' RunWorkerAsync() with LoadGraphs False shows the report.
            If If(e.Argument Is Nothing, LoadGraphs, CBool(e.Argument)) = True Then
                ' Each adapter refills its dataset table: departments, customer cities, customers,
                ' categories and users.
                Me.DepartmentNameTableAdapter.Fill(POSDataSet.DepartmentName)
                Me.ReportCustomersCityTableAdapter.Fill(POSDataSet.ReportCustomersCity)
                Me.CustomersTableAdapter.Fill(POSDataSet.Customers)
                Me.CategoryTableAdapter.Fill(POSDataSet.Category)
                Me.UsersTableAdapter.Fill(Me.POSDataSet.Users)
            Else
                ' Invoke runs the ribbon switch on the UI thread and waits for it, so the report
                ' tab is already visible before the preview gets its document.
                Me.Invoke(New Action(Sub()
                                         RibbonTab4.Visible = True
                                         RibbonTab4.Selected = True
                                         TabCustomers.Visible = False
                                         TabFinancials.Visible = False
                                         TabDepartments.Visible = False
                                         TabPricePromo.Visible = False
                                         RibbonTab1.Visible = False
                                         TabPLU.Visible = False
                                         RibbonTab2.Visible = False
                                         RibbonTab3.Visible = False
                                         RibbonTab5.Visible = False
                                         ' Activate the Report.
                                         C1DockingTabPageReport.Show()
                                         rbtnHandTool.Pressed = True
                                     End Sub))
                ' The delegate is called through the preview control's Invoke with C1Report1 as
                ' its one argument, so the document assignment also happens on the UI thread.
                mydelegate = AddressOf showreport1
                C1PrintPreviewControl1.Invoke(mydelegate, {C1Report1})
            End If
        Catch ex As Exception
            ' The waiting form is closed here as well as in RunWorkerCompleted, so it does not
            ' stay open behind the error message.
            mainform.closeWaitingForm()
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ' Shows the Preview when the data is available.
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        ' Called only through Invoke from DoWork, with the report that was just configured.
        C1PrintPreviewControl1.Document = r
    End Sub

#End Region

    ''' <summary>
    ''' Runs on the UI thread after either DoWork branch. It closes the waiting form and sets the
    ''' page counter from the preview; for example, a 12-page preview shows "of 12" with the page
    ''' box set to "1".
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        mainform.closeWaitingForm()
        rlblPageCount.Text = "of " & C1PrintPreviewControl1.PreviewPane.Pages.Count
        rebPageNo.Text = "1"
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles UserControl11.Click
        ' CancelAsync only raises the CancellationPending request on the worker, and control then
        ' returns to the main form.
        BackgroundWorker1.CancelAsync()
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' Runs on the task started in Shown and builds the department, weekly and yearly charts in
    ''' that order. Each RunChartsN flag turns True only after its chart method returns.
    ''' </summary>
    Private Sub CalculateGraphs()
        DepartmentChart()
        RunCharts1 = True
        weeklychart()
        RunCharts2 = True
        YearlyChart()
        RunCharts3 = True
        ' Clearing LoadGraphs last switches later argumentless RunWorkerAsync calls from refilling
        ' tables to rendering reports.
        LoadGraphs = False

    End Sub

End Class
