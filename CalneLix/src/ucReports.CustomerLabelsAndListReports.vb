Imports CalneLix.GlobalModule
Imports C1.C1Excel
Imports C1.C1Report
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Input
Imports C1.Win.C1InputPanel
Imports C1.Win.C1TrueDBGrid
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevExpress.XtraCharts
Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl
#Region " *******   CustomerReports ******* "
    ''' <summary>
    ''' Works in two passes that share the FilterOpen flag. When no filter is open, it loads a
    ''' report definition and shows the city filter group. When the handler is entered again with
    ''' FilterOpen set, it applies the city filter and starts the background render. The handlers
    ''' for cust5198, cust5260, cust5261, cust5262 and cust5263 follow the same flow and differ only
    ''' in the report name passed to Load and the button stored in b.
    ''' </summary>
    Private Sub cust5197_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5197.Click
        Try
            ' FilterOpen False marks the opening pass. This branch only loads the definition and
            ' prepares the filter UI, so no data is queried until the handler runs a second time.
            If Not FilterOpen Then
                ' The busy check comes only before Load, because Load replaces the definition that
                ' C1Report1 may still be rendering. The second pass does not repeat this check.
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' Load takes an XML file and the name of one report defined inside it. The file
                ' path is built from the current user's Documents folder (SpecialFolder.Personal),
                ' so it differs from user to user, and the report name must match a report in
                ' CustomerReport.xml.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5197")
                ' The city group is the only filter group this report turns on. In the second
                ' pass, FilterCustomerCity becomes the whole record filter.
                grpCustomerCity.Visible = True
                showonlyFilter()
                ' Setting the flag routes the next entry into this handler to the Else branch,
                ' which renders the report.
                FilterOpen = True
                ' b records which button opened the filter, and its trimmed caption builds the
                ' label. For example, a caption of "  City Labels " gives "Report Filter - City
                ' Labels".
                b = cust5197
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                ' The flag is cleared before the cancel check, so a cancelled filter still returns
                ' the handler to its opening state. The next click therefore loads the definition
                ' again instead of rendering.
                FilterOpen = False
                ' When CancelReport is True, nothing on the report is changed and no render
                ' starts.
                If CancelReport Then Exit Sub
                ' Assigning ConnectionString replaces whatever connection the loaded definition
                ' carried, so every render uses the connection returned by
                ' GetConnectionStringreport.
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' A very large command timeout lets long report queries run without being stopped
                ' by the data source's default timeout.
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The city filter string goes straight into Filter without passing through
                ' BuildFilterString, because it is the only criterion for this report.
                C1Report1.DataSource.Filter = FilterCustomerCity
                ' Rendering is handed to BackgroundWorker1, so this handler returns at once.
                ' Calling RunWorkerAsync while the worker is still running raises an exception,
                ' which the Catch below shows like any other error.
                BackgroundWorker1.RunWorkerAsync()

            End If
        Catch ex As Exception
            ' Any exception from either pass is shown with its message and ends the handler.
            ' FilterOpen keeps the value it had when the failure happened; in the second pass it
            ' is already False.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass city-filter flow as cust5197_Click, loading the report named "5198" from
    ''' CustomerReport.xml.
    ''' </summary>
    Private Sub cust5198_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5198.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5198")
                grpCustomerCity.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = cust5198
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterCustomerCity
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass city-filter flow as cust5197_Click, loading the report named "5260".
    ''' </summary>
    Private Sub cust5260_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5260.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5260")
                grpCustomerCity.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = cust5260
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterCustomerCity
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass city-filter flow as cust5197_Click, loading the report named "5261".
    ''' </summary>
    Private Sub cust5261_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5261.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5261")
                grpCustomerCity.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = cust5261
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterCustomerCity
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass city-filter flow as cust5197_Click, loading the report named "5262".
    ''' </summary>
    Private Sub cust5262_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5262.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5262")
                grpCustomerCity.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = cust5262
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterCustomerCity
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass city-filter flow as cust5197_Click, loading the report named "5263".
    ''' </summary>
    Private Sub cust5263_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cust5263.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "5263")
                grpCustomerCity.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = cust5263
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = FilterCustomerCity
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the customer and date filter groups. On the second pass it combines the date and
    ''' company criteria into the record filter, copies the matching display values into the
    ''' report's DateFrom and Company fields, and also puts the date criterion into the query text.
    ''' </summary>
    Private Sub custActivitySumbyTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custActivitySumbyTime.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                ' The name passed here must match a report defined inside CustomerReport.xml, or
                ' no definition is loaded for the second pass to configure.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "custActivitysumbyTime")
                grpCustfilter.Visible = True
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custActivitySumbyTime
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                ' Criteria build up from an empty string. Each BuildFilterString call takes the
                ' running result plus one more filter and returns the new running result, which
                ' the next call consumes.
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterInvoiceDate)
                fCriteria = BuildFilterString(fCriteria, FilterCompanyName)
                ' DateFrom and Company must exist as fields in the report loaded in the first
                ' pass. Their values are set before the render starts, so the rendered output
                ' carries the chosen criteria.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Company").Value = ReportCompanyName
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' String.Replace swaps every "?" in the loaded query text for the date criterion;
                ' if the text has no "?", it is left unchanged. After the swap the placeholder is
                ' gone, and only the first pass reloading the definition restores it for the next
                ' run.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                ' The date criterion therefore limits the data twice: once inside the query text
                ' and once more in the filter applied together with the company criterion.
                C1Report1.DataSource.Filter = fCriteria
                BackgroundWorker1.RunWorkerAsync()

            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the largest filter set in this file. The opening pass shows six groups (customer,
    ''' dates, UPC, user, department and category), and the render pass folds the six matching
    ''' filters into one criteria string.
    ''' </summary>
    Private Sub custsalesbyPLU2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custsalesbyPLU2.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "custSalesbyPLU2")
                grpCustfilter.Visible = True
                grpDates.Visible = True
                grpUPCFilter.Visible = True
                grpUser.Visible = True
                grpDeptFilter.Visible = True
                grpCatFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custsalesbyPLU2
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty

                ' The six filters are folded one after another into fCriteria; a filter left
                ' unused still goes through BuildFilterString.
                fCriteria = BuildFilterString(fCriteria, FilterInvoiceDate)
                fCriteria = BuildFilterString(fCriteria, FilterCompanyName)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterUser)
                fCriteria = BuildFilterString(fCriteria, FilterCat)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' As in custActivitySumbyTime_Click, the date criterion replaces every "?" in the
                ' freshly loaded query text, and the full combined criteria then become the record
                ' filter.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.Fields("DateFrom").Value = (C1DateEdit1.DateTime & " - " & C1DateEdit2.DateTime)

                ' The date, company, department, PLU and user fields receive the Report values
                ' that pair with the filters above. All of them are set before RunWorkerAsync, so
                ' the render sees them.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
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
    ''' A version gate runs before either pass. When the licensed version is 1, a restriction dialog
    ''' is shown and the handler returns without changing FilterOpen, loading a report or starting a
    ''' render.
    ''' </summary>
    Private Sub custF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custF2.Click
        Try
            ' CDbl converts the stored setting text to a number. A value that cannot be converted
            ' raises an exception, which the Catch at the end reports as a software error.
            If CDbl(My.Settings.LicensedVersion) = 1 Then
                ' The V2 and V3 flags are set on the dialog before ShowDialog, so it opens with
                ' them already in place.
                Dim Restriction As New frmVersionRestriction
                Restriction.V2 = True
                Restriction.V3 = True
                Restriction.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here explicitly once the modal call returns.
                Restriction.Dispose()
                Restriction = Nothing
                Exit Sub
            End If

            ' Past the gate, the usual two-pass flow follows. It uses the customer, date and
            ' county filter groups and loads the custScheduleF2 report.
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "custScheduleF2")
                grpCustfilter.Visible = True
                grpDates.Visible = True
                grpCustomerCounty.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custF2
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                ' The date, company and county criteria are combined in that order into a single
                ' filter string.
                fCriteria = BuildFilterString(fCriteria, FilterInvoiceDate)
                fCriteria = BuildFilterString(fCriteria, FilterCompanyName)
                fCriteria = BuildFilterString(fCriteria, FilterCustomerCounty)

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The date criterion fills every "?" in the freshly loaded query, and the combined
                ' criteria become the record filter. This handler sets no report fields.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = fCriteria
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Uses only the customer filter group. The company criterion goes into DataSource.Filter, and
    ''' its display value goes into the report's Company field.
    ''' </summary>
    Private Sub custPointActivity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custPointActivity.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "custPointsActivity")
                grpCustfilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custPointActivity
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                ' With a single BuildFilterString call starting from empty, fCriteria is just the
                ' company criterion, or empty when none applies.
                fCriteria = BuildFilterString(fCriteria, FilterCompanyName)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = fCriteria
                ' Setting the Company field after the filter has no effect on ordering, because
                ' nothing renders until RunWorkerAsync is called on the next line.
                C1Report1.Fields("Company").Value = ReportCompanyName
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other handlers, the company criterion goes into the query text itself rather than
    ''' DataSource.Filter. This handler sets no Filter of its own.
    ''' </summary>
    Private Sub custpointsbytrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles custpointsbytrans.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "CustomerReport.xml", "custPointsbyTransaction")
                grpCustfilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = custpointsbytrans
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterCompanyName)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' A non-empty criterion gets an "AND " prefix so it can follow a condition already
                ' in the query, so a result of C becomes "AND C". An empty criterion stays empty,
                ' and the next line then simply removes the "?".
                If fCriteria <> String.Empty Then fCriteria = "AND " & fCriteria
                ' Every "?" in the freshly loaded query receives the prefixed criterion, or
                ' nothing at all. The query text therefore decides where the company restriction
                ' lands.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", fCriteria)
                C1Report1.Fields("Company").Value = ReportCompanyName
                BackgroundWorker1.RunWorkerAsync()
            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
#End Region


#Region "****** Financial Operation Reports ****** "
    ''' <summary>
    ''' Uses only the date filter group and loads TaxDetail from FinancialOperation.xml. The date
    ''' criterion drives the query placeholder, the record filter and the DateFrom field.
    ''' </summary>
    Private Sub finanTaxDetail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles finanTaxDetail.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "FinancialOperation.xml", "TaxDetail")
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = finanTaxDetail
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                ' Starting from empty, fCriteria ends up as the date criterion alone.
                fCriteria = BuildFilterString(fCriteria, FilterInvoiceDate)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' Every "?" in the freshly loaded query receives the date criterion, and the next
                ' line applies the same criterion again as the record filter.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
                C1Report1.DataSource.Filter = fCriteria
                ' DateFrom receives the date display value, which must match a field in the
                ' TaxDetail report.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
#End Region


#Region "****** Inventory Reports ****** "
    ''' <summary>
    ''' Uses only the department filter and loads StockValueCost2 from InventoryReports.xml. The
    ''' criterion goes into the record filter and the Department field; the query text is left
    ''' unchanged.
    ''' </summary>
    Private Sub inventorystockvaluecost2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles inventorystockvaluecost2.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "InventoryReports.xml", "StockValueCost2")
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = inventorystockvaluecost2
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' Filter is set before the timeout here, unlike the customer reports. The order
                ' does not matter, because the properties take effect only when the render starts.
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region
#Region " ******* Listing Reports ****** "
    ''' <summary>
    ''' Uses the UPC and department filters, with no query substitution. listPLUbyDept_Click,
    ''' ListSerialSold_Click, PLUPriceListDept_Click, PLUListDept_Click and PLUListNoPrice_Click
    ''' follow this same flow and differ only in the XML file, the report name and the button stored
    ''' in b.
    ''' </summary>
    Private Sub ListStandardbyDept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListStandardbyDept.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' StandardSortDept is loaded from Lists.xml, so its fields must include the
                ' Department and PLU fields set in the second pass.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "Lists.xml", "StandardSortDept")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = ListStandardbyDept
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                ' UPC is folded in first and department second. Each call receives the running
                ' result of the one before it.
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The department and PLU display values go into report fields of the same names,
                ' so the output shows which filters produced it.
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same UPC and department flow as ListStandardbyDept_Click, loading PLUListWithCost from
    ''' Lists.xml.
    ''' </summary>
    Private Sub listPLUbyDept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles listPLUbyDept.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "Lists.xml", "PLUListWithCost")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = listPLUbyDept
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same UPC and department flow as ListStandardbyDept_Click, loading SerializedSold from
    ''' Lists.xml.
    ''' </summary>
    Private Sub ListSerialSold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListSerialSold.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "Lists.xml", "SerializedSold")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = ListSerialSold
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region
#Region "****** PLU Reports ******"
    ''' <summary>
    ''' Same UPC and department flow as ListStandardbyDept_Click, loading PriceListbyDept from
    ''' PLUReports.xml.
    ''' </summary>
    Private Sub PLUPriceListDept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLUPriceListDept.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "PLUReports.xml", "PriceListbyDept")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = PLUPriceListDept
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same UPC and department flow as ListStandardbyDept_Click, loading PLUListbyDept from
    ''' PLUReports.xml.
    ''' </summary>
    Private Sub PLUListDept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLUListDept.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "PLUReports.xml", "PLUListbyDept")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = PLUListDept
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same UPC and department flow as ListStandardbyDept_Click, loading PLUListNoPrice from
    ''' PLUReports.xml.
    ''' </summary>
    Private Sub PLUListNoPrice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PLUListNoPrice.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp\Reports\" + "PLUReports.xml", "PLUListNoPrice")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = PLUListNoPrice
                lblReportName.Text = "Report Filter - " + b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim fCriteria As String = String.Empty
                fCriteria = BuildFilterString(fCriteria, FilterUPC)
                fCriteria = BuildFilterString(fCriteria, FilterDept)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' The combined UPC and department criteria become the record filter. This report's
                ' query text is used as loaded, with no placeholder replaced.
                C1Report1.DataSource.Filter = fCriteria
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region

End Class
