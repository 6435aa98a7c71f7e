Imports C1.Win.C1Report
Imports System.ComponentModel

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

#Region "Declarations"

#End Region

#Region "Finance"

    ''' <summary>
    ''' Runs the financial snapshot in two passes controlled by the shared FilterOpen flag. The
    ''' first entry loads the FinancialSnapshot definition, shows the filter panel with only the
    ''' date group, and returns. The next entry, with FilterOpen already True, clears the flag and,
    ''' unless CancelReport is set, points the report at the database and starts rendering on
    ''' BackgroundWorker1.
    ''' </summary>
    Private Sub FinanSnapshot_Click(sender As System.Object, e As System.EventArgs) Handles FinanSnapshot.Click
        Try

            ' While FilterOpen is False, this branch only prepares the filter panel and nothing is
            ' rendered; the report runs on the next entry into the handler.
            If Not FilterOpen Then
                ' Loading a new definition while a render is still in progress would replace the
                ' report under the worker, so the click is refused instead.
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                ' The definition file is read from the user's Documents folder; a missing file or
                ' report name makes Load throw, which the Catch below hands to ShowError.
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "FinancialSnapshot")
                grpDates.Visible = True

                ' showonlyFilter is called after the wanted groups are made visible, so the groups
                ' set just above decide which filter inputs this report offers.
                showonlyFilter()
                FilterOpen = True
                ' b keeps the button that opened the filter, and its trimmed caption becomes the
                ' panel title; for example, a caption of " Snapshot " gives "Report Filter -
                ' Snapshot".
                b = FinanSnapshot
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                ' Returning here leaves FilterOpen True so the following entry takes the render
                ' path below.
                Exit Sub
            End If

            ' The flag is cleared before the cancel check so that, whether the user ran or
            ' cancelled, the next click starts again with a fresh filter panel.
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            ' Load on the first pass brings in whatever connection the definition was saved with,
            ' so it is replaced here with the one from GetConnectionStringreport before the query
            ' runs.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            ' A very large command timeout is set so that slow report queries over wide date
            ' ranges are not cut off while the worker renders.
            C1Report1.DataSource.CommandTimeOut = 99999999
            ' Every "?" in the query text loaded by the first pass is replaced by the invoice date
            ' condition. Load on the first pass restores the stored query with its placeholder, so
            ' the substitution is made once per run. If the query text holds no "?", it is left
            ' unchanged.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
            ' Copies ReportInvoiceDate into the DateFrom field of the loaded definition, which
            ' must contain a field with this name.
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            ' Rendering runs on the background worker so the UI stays responsive; calling
            ' RunWorkerAsync while the worker is still busy raises InvalidOperationException,
            ' which the Catch reports.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ' Any failure in either pass, such as a load error or a failed substitution, is passed
            ' to ShowError with its message, and the worker is not started.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow as the snapshot, on the FinancialOperations definition, with both the
    ''' date and user groups shown so the result can be narrowed by invoice date and by user.
    ''' </summary>
    Private Sub FinanOperationPaiddrop_Click(sender As System.Object, e As System.EventArgs) Handles FinanOperationPaiddrop.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\FinancialOperation.xml", "FinancialOperations")
                grpDates.Visible = True
                ' The user group is shown only for this financial report; the snapshot offers
                ' dates alone.
                grpUser.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = FinanOperationPaiddrop
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            ' The filter is built up from empty: the first call adds the date condition and the
            ' second folds the user condition into what is already there.
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterUser)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            ' Only the date condition goes into the query text; the combined date and user string
            ' is handed to the data source separately on the next line.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate)
            ' The combined conditions are set as the data source's Filter expression, which the
            ' report applies on top of the query, so the user restriction works without changing
            ' the query text.
            C1Report1.DataSource.Filter = FilterString
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region

#Region "Department"

    ''' <summary>
    ''' Department profit report behind a license gate. A LicensedVersion of 1 shows the version
    ''' restriction dialog and stops. Any other value goes through the usual two-pass filter flow
    ''' with the date and department groups.
    ''' </summary>
    Private Sub deptProfitbydept_Click(sender As System.Object, e As System.EventArgs) Handles deptProfitbydept.Click
        Try
            ' frmVersionRestriction is shown modally with V2 and V3 set, then disposed explicitly,
            ' because a form shown with ShowDialog is hidden rather than disposed when it closes.
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                ' Leaving here means no definition is loaded and FilterOpen is untouched, so a
                ' restricted click changes no report state.
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "ProfitByDepartment")
                grpDates.Visible = True
                ' The department group is added to the date group, so both choices are available
                ' before the second pass builds the filter.
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = deptProfitbydept
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            ' CancelReport is read after the flag is reset; when it is set, the definition loaded
            ' on the first pass is left unused and no worker is started.
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            ' The date and department conditions are combined, and unlike the financial operations
            ' report, the whole string replaces the "?" in the query, so both restrictions become
            ' part of the query text.
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            ' Both fields are filled from the shared ReportInvoiceDate and ReportDept values, and
            ' the loaded definition must contain fields with these names.
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Department analysis report. Apart from the DepartmentAnalysis definition name, it follows
    ''' the same license gate, filter groups and query substitution as the profit report.
    ''' </summary>
    Private Sub deptanalysis_Click(sender As System.Object, e As System.EventArgs) Handles deptanalysis.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DepartmentAnalysis")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = deptanalysis
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            ' Because the substitution is plain text replacement, the combined filter string must
            ' already be valid query syntax at the point where "?" sits in the loaded definition.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Department by interval report on the DeptByInterval definition, with the same license check
    ''' and date plus department filter as the other department reports.
    ''' </summary>
    Private Sub deptbyinterval_Click(sender As System.Object, e As System.EventArgs) Handles deptbyinterval.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DeptByInterval")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = deptbyinterval
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Department week-by-day report on the DeptWeekByDay definition, gated by license and filtered
    ''' by date and department in the same way.
    ''' </summary>
    Private Sub deptbyweek_Click(sender As System.Object, e As System.EventArgs) Handles deptbyweek.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DeptWeekByDay")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = deptbyweek
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Department sales report. It has no LicensedVersion check, so it opens for every licensed
    ''' version; otherwise it matches the other department reports.
    ''' </summary>
    Private Sub deptSales_Click(sender As System.Object, e As System.EventArgs) Handles deptSales.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DepartmentSales")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = deptSales
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    'Department
    Private Sub deptlist_Click(sender As System.Object, e As System.EventArgs) Handles deptlist.Click
        ' The department list runs in one pass with no filter panel. It loads, connects and
        ' renders at once, and the Department field takes whatever the shared ReportDept holds at
        ' the time of the click, since nothing in this handler sets it.
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' Each click reloads the definition, so query substitutions or filters made for an
            ' earlier report do not carry over into this list.
            C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DepartmentList")
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region

#Region "Price Reports"

    ''' <summary>
    ''' Promotion report by PLU on the PromoByPLU definition. It is license-gated and shows only the
    ''' date group.
    ''' </summary>
    Private Sub PricePLUByPLU_Click(sender As System.Object, e As System.EventArgs) Handles PricePLUByPLU.Click

        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PricePromoReports.xml", "PromoByPLU")
                grpDates.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = PricePLUByPLU
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            ' With a single call from an empty start, the filter is the date condition alone, and
            ' that is what replaces "?" in the query.
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Promotion ad loss report on the PromoAdLoss definition. It is license-gated and filtered by
    ''' date and department through query substitution.
    ''' </summary>
    Private Sub PricePromoAdloss_Click(sender As System.Object, e As System.EventArgs) Handles PricePromoAdloss.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PricePromoReports.xml", "PromoAdLoss")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = PricePromoAdloss
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            ' Date first, then department, matching the order used by the department reports, so
            ' the combined text has the same shape in each.
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Promotion batch report on the PromoBatch definition, with the same license gate and date
    ''' plus department filter as the ad loss report.
    ''' </summary>
    Private Sub PricePromoBatch_Click(sender As System.Object, e As System.EventArgs) Handles PricePromoBatch.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim Version As Form = New frmVersionRestriction
                CType(Version, frmVersionRestriction).V2 = True
                CType(Version, frmVersionRestriction).V3 = True
                Version.ShowDialog()
                Version.Dispose()
                Version = Nothing
                Exit Sub
            End If

            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PricePromoReports.xml", "PromoBatch")
                grpDates.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = PricePromoBatch
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterInvoiceDate)
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#End Region

#Region "Inventory"

    ''' <summary>
    ''' Stock count report from the inventory definitions. Only the department group is shown,
    ''' because these reports take no date range and set no DateFrom field.
    ''' </summary>
    Private Sub inventoryStockCount_Click(sender As System.Object, e As System.EventArgs) Handles inventoryStockCount.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\InventoryReports.xml", "StockCount")
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = inventoryStockCount
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            ' The filter is the department condition alone, and it is handed to the data source's
            ' Filter rather than substituted into the query, so the stored query text runs
            ' unchanged.
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.Filter = FilterString
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Items below minimum report on the ItemsBelowMin definition. It uses the same
    ''' department-only, Filter-based flow as the stock count.
    ''' </summary>
    Private Sub inventoryItemsBelowMinimum_Click(sender As System.Object, e As System.EventArgs) Handles inventoryItemsBelowMinimum.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\InventoryReports.xml", "ItemsBelowMin")
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = inventoryItemsBelowMinimum
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.Filter = FilterString
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' On-hand inventory report on the OnHand definition. It has a department filter only, applied
    ''' through the data source Filter.
    ''' </summary>
    Private Sub inventoryOnHand_Click(sender As System.Object, e As System.EventArgs) Handles inventoryOnHand.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\InventoryReports.xml", "OnHand")
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = inventoryOnHand
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.Filter = FilterString
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Stock value by department report on the StockValuebydept definition. It follows the same
    ''' department-only two-pass flow as the other inventory reports.
    ''' </summary>
    Private Sub inventorystockvaluebydept_Click(sender As System.Object, e As System.EventArgs) Handles inventorystockvaluebydept.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\InventoryReports.xml", "StockValuebydept")
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = inventorystockvaluebydept
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.Filter = FilterString
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
#End Region

#Region "Lists"
    ''' <summary>
    ''' Recycling deposit list from the lists file. Unlike the other lists, it goes through the
    ''' filter panel with the department group and applies the choice as a data source Filter.
    ''' </summary>
    Private Sub listBottle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listBottle.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "RecyclingDeposit")
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = listBottle
                lblReportName.Text = "Report Filter - " & b.Text.Trim

                Exit Sub
            End If

            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            Dim FilterString As String = String.Empty
            FilterString = BuildFilterString(FilterString, FilterDept)

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.Filter = FilterString
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("Department").Value = ReportDept
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    ''' <summary>
    ''' The cashier list runs at once with no filter pass; the User field takes the current value of
    ''' the shared ReportUser, which this handler does not set.
    ''' </summary>
    Private Sub listCashier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCashier.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' Reloading the definition on every click discards any Filter or query change left
            ' over from a previously run report.
            C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "CashierList")
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.Fields("User").Value = ReportUser
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' The categories list runs in one pass and sets no report fields, so only the loaded
    ''' definition and the connection decide its content.
    ''' </summary>
    Private Sub listCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCategories.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "Categories")
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
#End Region

#Region "Designer"
#End Region
End Class
