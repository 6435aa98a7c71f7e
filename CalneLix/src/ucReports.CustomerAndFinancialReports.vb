' Builds and runs customer and financial reports from report definitions in the user's Documents
' folder, opening a filter panel first. Each click handler toggles on the shared FilterOpen flag.
' The first click checks that C1Report1 is not rendering, loads a named definition, shows the
' relevant filter groups, calls showonlyFilter and sets FilterOpen. The next click clears the
' flag, stops if CancelReport is set, and otherwise combines the prepared Filter* strings with
' BuildFilterString. It then points the report and any subreports at GetConnectionStringreport(),
' fills header fields from the Report* values and starts BackgroundWorker1 to render.
Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    Private WithEvents icbVistaDisplayMode As DevExpress.XtraEditors.ImageComboBoxEdit

    Private WithEvents labelControl1 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' C1DateEdit1 and C1DateEdit2 hold the start and end of the date range; two of the sales
    ''' handlers join their DateTime values into a "start - end" text.
    ''' </summary>
    Private WithEvents C1DateEdit2 As DevExpress.XtraEditors.DateEdit

    Private WithEvents C1DateEdit1 As DevExpress.XtraEditors.DateEdit
    Public WithEvents grpCatFilter As System.Windows.Forms.GroupBox
    Public WithEvents chkAllCat As System.Windows.Forms.CheckBox
    Public WithEvents cmboCat As C1.Win.C1List.C1Combo

    ''' <summary>
    ''' Joins two filter expressions with " AND ", so handlers can chain several optional filters
    ''' and skip any that are blank. Examples: ("", "A=1") gives "A=1", ("A=1", "B=2") gives "A=1
    ''' AND B=2", and ("A=1", "  ") leaves "A=1".
    ''' </summary>
    Public Function BuildFilterString(ByVal FilterString As String, ByVal FilterToAppend As String) As String
        ' FilterString is trimmed before the length test, so a whitespace-only current filter
        ' counts as empty; it must not be Nothing, because Trim is called on it.
        Dim sbFilterString As New System.Text.StringBuilder(FilterString.Trim())

        If sbFilterString.Length = 0 Then          'no need for " AND " if current string is empty
            ' With nothing so far, FilterToAppend is taken as it is, so an empty argument keeps
            ' the result empty and no leading " AND " can appear.
            sbFilterString.Append(FilterToAppend)
        ElseIf FilterToAppend.Trim().Length <> 0 Then        'make sure there's something 
            sbFilterString.Append(" AND ")
            sbFilterString.Append(FilterToAppend)
        End If

        Return sbFilterString.ToString()
    End Function


    ''' <summary>
    ''' Customer list report, filtered by city only; the same button both opens the filter panel
    ''' and, on its second click, runs the report.
    ''' </summary>
    Private Sub custList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custList.Click
        Try
            'Customer Report Customer list Purposes for Report Menu Filter..............
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' Loading comes after the busy check so the definition is not replaced while
                ' BackgroundWorker1 is still rendering; the second argument selects the custlist
                ' report inside CustomerReport.xml.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custlist")

                ' Only the city group is shown here; its choice reaches this handler as
                ' FilterCustomerCity on the second click.
                grpCustomerCity.Visible = True

                showonlyFilter()
                ' Setting FilterOpen last means the next click on this button takes the Else
                ' branch and runs the report with the chosen filter.
                FilterOpen = True
                b = custList
                lblReportName.Text = "Report Filter - " & b.Text.Trim()

            Else
                ' The flag is cleared before the CancelReport test, so a cancelled filter still
                ' returns the button to its first-click state.
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If

                'Customer City filter
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The city condition is applied as the data source filter, on top of the record
                ' source in the loaded definition.
                C1Report1.DataSource.Filter = FilterCustomerCity

                C1Report1.Fields("Company").Value = ReportCompanyName
                ' Rendering runs on BackgroundWorker1; if it is already running, RunWorkerAsync
                ' throws and the Catch below shows the message.
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Total sales per customer within a date range, using the customer and date filter groups.
    ''' </summary>
    Private Sub custsalesbyCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custsalesbyCustomer.Click
        Dim FilterBuilder As String = String.Empty
        Try
            'Ribbon Customer Report Analytics Filter
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custTotalSalesbyCustomer")

                grpCustfilter.Visible = True
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custsalesbyCustomer
                lblReportName.Text = "Report Filter - " & b.Text.Trim()

            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If

                ' Built from an empty start, so a blank date or company filter drops out; with no
                ' date and a company filter "C", the result is just "C".
                FilterBuilder = BuildFilterString(FilterBuilder, FilterInvoiceDate)
                FilterBuilder = BuildFilterString(FilterBuilder, FilterCompanyName)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' Each "?" in the loaded SQL is replaced with the date condition. Because the
                ' definition is reloaded on every first click, the placeholder is present again on
                ' each run, and the date condition ends up both in the query and in the Filter
                ' below.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = FilterBuilder


                'date Range report parameters
                C1Report1.Fields("DateFrom").Value = C1DateEdit1.DateTime & " - " & C1DateEdit2.DateTime
                ' The header fields show the captions prepared with the filters: ReportInvoiceDate
                ' for the range and ReportCompanyName for the customer.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Company").Value = ReportCompanyName
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Sales totals per department for customers, adding the department group to the customer and
    ''' date filters.
    ''' </summary>
    Private Sub custTotalSalesBYDept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custTotalSalesBYDept.Click
        Dim FilterBuilder As String = String.Empty
        Try
            'Total Of Sales By Department customer
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custTotalSalesbyDepartment")

                grpCustfilter.Visible = True
                grpDates.Visible = True
                ' Three groups are opened, and their results arrive as FilterInvoiceDate,
                ' FilterCompanyName and FilterDept.
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custTotalSalesBYDept

            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If


                ' Blank parts are skipped in order: with date "", company "X" and department "Y",
                ' the steps give "", then "X", then "X AND Y".
                FilterBuilder = BuildFilterString(FilterBuilder, FilterInvoiceDate)
                FilterBuilder = BuildFilterString(FilterBuilder, FilterCompanyName)
                FilterBuilder = BuildFilterString(FilterBuilder, FilterDept)


                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The date condition also replaces the "?" in the record source, as in the
                ' per-customer sales report.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = FilterBuilder

                'date Range report parameters
                C1Report1.Fields("DateFrom").Value = C1DateEdit1.DateTime & " - " & C1DateEdit2.DateTime
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Company").Value = ReportCompanyName
                ' The Department caption goes into the report header next to the date range and
                ' company.
                C1Report1.Fields("Department").Value = ReportDept

                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Points accumulated per customer, filtered by customer only and without a date range.
    ''' </summary>
    Private Sub custPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custPoints.Click
        Dim FilterBuilder As String = String.Empty
        Try
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "custPointsAccum")
                grpCustfilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                ' The clicked button is kept in SB here, while several other handlers use b.
                SB = custPoints
                lblReportName.Text = "Report Filter - " & SB.Text.Trim()

            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If

                ' With a single part, the result is FilterCompanyName itself, or empty when no
                ' customer is chosen.
                FilterBuilder = BuildFilterString(FilterBuilder, FilterCompanyName)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterBuilder
                C1Report1.Fields("Company").Value = ReportCompanyName

                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Tax summary over a date range, taken from FinancialOperation.xml.
    ''' </summary>
    Private Sub finanTaxSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles finanTaxSum.Click
        Dim FilterBuilder As String = String.Empty
        Try
            'Tax Summary Report Filter
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' The TaxSummary definition needs only the date group.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "TaxSummary")
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                SB = finanTaxSum
                lblReportName.Text = "Report Filter - " & SB.Text.Trim()

            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                FilterBuilder = BuildFilterString(FilterBuilder, FilterInvoiceDate)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                ' A subreport has its own data source, so its connection and "?" placeholder must
                ' be set separately; setting only the main report would leave subTaxTotal on the
                ' values in its definition.
                C1Report1.Fields("subTaxTotal").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subTaxTotal").Subreport.DataSource.RecordSource = C1Report1.Fields("subTaxTotal").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = FilterBuilder
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Full financial report whose subreports each query on their own, all limited to the same date
    ''' range.
    ''' </summary>
    Private Sub FinanFinancialReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinanFinancialReport.Click
        Dim FilterBuilder As String = String.Empty
        Dim filter1 As String = String.Empty
        Dim filter2 As String = String.Empty
        Try
            'Ribbon button Financial Report Filter layout
            If FilterOpen = False Then

                'check if busy..
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' FinancialReport is loaded from the same FinancialOperation.xml as the tax
                ' summary and uses only the date group.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "FinancialReport")
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = FinanFinancialReport
                lblReportName.Text = "Report Filter - " & b.Text.Trim()

            Else
                FilterOpen = False
                If CancelReport Then
                    Exit Sub
                End If
                FilterBuilder = BuildFilterString(FilterBuilder, FilterInvoiceDate)

                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The date condition is rewritten for subreports whose date column has another
                ' name. Every occurrence of "OrderDate" is replaced, so "OrderDate >= a AND
                ' OrderDate <= b" becomes "Date >= a AND Date <= b" in filter1 and "DateTime >= a
                ' AND DateTime <= b" in filter3.
                filter1 = FilterInvoiceDate.Replace("OrderDate", "Date")
                filter2 = FilterInvoiceDate.Replace("OrderDate", "OrderDateTime")
                Dim filter3 As String = FilterInvoiceDate.Replace("OrderDate", "DateTime")
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()                     'report's db connection setting
                ' Only the main report's "?" is replaced here; the subreports get their own
                ' replacements below.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate) 'replace '?" with filter value

                ' Each of the fourteen subreports below gets the same connection string; these
                ' names must match the subreport fields in the loaded FinancialReport definition.
                C1Report1.Fields("Sub_Taxsummary").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SubTaxTotal").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("sub_bottlesale").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("sub_Tenders").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subFinancialOperation").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subDrawerTotal").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subdeptsales").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subreceiving").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subusers").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SubDiscount").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subinfovoids").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subinfocanceled").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("subposinformation").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SubBatch").Subreport.DataSource.ConnectionString = GetConnectionStringreport()

                ' Each subreport's "?" takes the date condition that suits its tables. Receiving
                ' and voids use filter1, canceled uses filter2, batch uses filter3, and the rest
                ' use FilterInvoiceDate unchanged.
                C1Report1.Fields("Sub_Taxsummary").Subreport.DataSource.RecordSource = C1Report1.Fields("Sub_Taxsummary").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("SubTaxTotal").Subreport.DataSource.RecordSource = C1Report1.Fields("SubTaxTotal").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("sub_bottlesale").Subreport.DataSource.RecordSource = C1Report1.Fields("sub_bottlesale").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("SubDiscount").Subreport.DataSource.RecordSource = C1Report1.Fields("SubDiscount").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("sub_Tenders").Subreport.DataSource.RecordSource = C1Report1.Fields("sub_Tenders").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("subFinancialOperation").Subreport.DataSource.RecordSource = C1Report1.Fields("subFinancialOperation").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("subDrawerTotal").Subreport.DataSource.RecordSource = C1Report1.Fields("subDrawerTotal").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("subreceiving").Subreport.DataSource.RecordSource = C1Report1.Fields("subreceiving").Subreport.DataSource.RecordSource.Replace("?", filter1)
                C1Report1.Fields("subinfovoids").Subreport.DataSource.RecordSource = C1Report1.Fields("subinfovoids").Subreport.DataSource.RecordSource.Replace("?", filter1)
                C1Report1.Fields("subinfocanceled").Subreport.DataSource.RecordSource = C1Report1.Fields("subinfocanceled").Subreport.DataSource.RecordSource.Replace("?", filter2)
                C1Report1.Fields("subposinformation").Subreport.DataSource.RecordSource = C1Report1.Fields("subposinformation").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("subusers").Subreport.DataSource.RecordSource = C1Report1.Fields("subusers").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("subdeptsales").Subreport.DataSource.RecordSource = C1Report1.Fields("subdeptsales").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.Fields("SubBatch").Subreport.DataSource.RecordSource = C1Report1.Fields("SubBatch").Subreport.DataSource.RecordSource.Replace("?", filter3)
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                ' All data sources are set before the worker starts, so rendering sees every
                ' subreport already filtered to the chosen range.
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

End Class
