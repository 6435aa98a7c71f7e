' Runs the list and PLU reports of the reports control. Each menu handler loads a named report
' definition from an XML file under the user's Documents folder, sets up its data source and
' starts BackgroundWorker1 to render it. Most handlers take two passes, chosen by the shared
' FilterOpen flag. The first pass loads the definition, shows the filter groups that report uses
' and marks the filter open. The next call to the same handler reads the selections, builds a
' filter string through BuildFilterString and starts the render. The second pass configures
' whatever C1Report1 currently holds, so no other Load may happen between the two passes.
Option Explicit On
Imports C1.C1Report
Imports C1.Win.C1FlexGrid
Imports LogicNP.CryptoLicensing
Imports FTPClient.ftpClient
Imports DotNetBarExporter
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports System.Environment

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Two-pass handler for the CustomerList definition. With no filter open it loads the
    ''' definition and shows only the customer filter group. When called again with the filter open,
    ''' it applies the chosen company filter and starts the render.
    ''' </summary>
    Private Sub listCustomerlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCustomerlist.Click
        Try
            ' FilterOpen is read and written by almost every handler in this file, so the pass
            ' taken depends on whichever handler last changed it.
            If Not FilterOpen Then

                ' A render may still be running on BackgroundWorker1, and loading a new definition
                ' now would replace the report under it, so the click is refused with a message
                ' instead.
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                ' The path is built from the current user's Documents folder, so the definition
                ' file must exist there for each user. Any exception from Load falls to the Catch
                ' below and is shown as a software error.
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "CustomerList")


                ' Only the customer filter group is turned on for this report before
                ' showonlyFilter is called.
                grpCustfilter.Visible = True
                showonlyFilter()
                ' The flag is set only after Load has succeeded, so a failed Load leaves
                ' FilterOpen False and the next click retries the first pass.
                FilterOpen = True
                ' The clicked item is kept in b, and its trimmed caption titles the filter panel.
                ' For example, a caption of " Customer List " gives "Report Filter - Customer
                ' List".
                b = listCustomerlist
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                ' The flag is cleared before the cancel check, so whether the user cancels or runs
                ' the report, the next click starts again at the first pass.
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                ' Each BuildFilterString call receives the string built so far, and its result
                ' replaces it. Here only the company filter is folded into the empty start value.
                Dim strFilter As String = String.Empty
                strFilter = BuildFilterString(strFilter, FilterCompanyName)

                ' The definition comes from XML, so its connection string is overwritten with the
                ' one from GetConnectionStringreport before every run.
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                ' Filter narrows the rows of the loaded data source and leaves the record source
                ' query text as loaded.
                C1Report1.DataSource.Filter = strFilter
                ' The timeout is set so large that long report queries are not cut off.
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The company selection is copied into the report's Company field.
                C1Report1.Fields("Company").Value = ReportCompanyName
                ' Rendering continues on BackgroundWorker1 and this handler returns at once. If
                ' the worker is still busy, RunWorkerAsync throws and the Catch shows the message.
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for the KitsList definition, filtered by UPC and department and otherwise
    ''' following the same flow as the customer list.
    ''' </summary>
    Private Sub listkitslist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listkitslist.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "KitsList")
                ' Both the UPC and the department filter groups are shown for this report.
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = listkitslist
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                ' On cancel nothing is rendered, but the definition loaded in the first pass stays
                ' in C1Report1.
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' UPC is folded in first and department second, each call extending the string
                ' returned by the one before.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The department and UPC selections are written to the report's Department and PLU
                ' fields.
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for the NonInventory definition in Lists.xml. It uses the same UPC and
    ''' department filtering and field assignments as the kits list.
    ''' </summary>
    Private Sub listNonInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listNonInventory.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "NonInventory")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = listNonInventory
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                ' Cancelling here also leaves FilterOpen False, so the next click reloads the
                ' definition.
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' UPC first, then department, as in the kits list.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for the modifier list, with UPC and department filters.
    ''' </summary>
    Private Sub listModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listModifier.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If

                ' The report name passed to Load must match the definition's name inside Lists.xml
                ' exactly as spelled here, or Load cannot find it.
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "Modifer")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = listModifier
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' The filter string combines the UPC and department selections in that order.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Single-pass handler: the department list has no filter panel, so each click loads
    ''' DepartmentList from DepartmentReports.xml and renders it immediately.
    ''' </summary>
    Private Sub deptlist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deptlist1.Click
        Try

            ' The busy check still matters here, because this handler loads and renders on every
            ' click.
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Return
            End If
            ' FilterOpen is neither read nor changed, so a filter panel left open by another
            ' handler is still treated as open by that handler's next click.
            C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DepartmentList")

            ' Only the connection and timeout are set, and no filter or field values are set, so
            ' the report runs with whatever the definition itself specifies.
            C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Single-pass handler for VendorList in Lists.xml. It loads and renders on every click without
    ''' a filter panel.
    ''' </summary>
    Private Sub ListVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListVendor.Click
        Try

            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Return
            End If
            C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "VendorList")

            ' No Filter is assigned, so the data source keeps the filter stored in the definition,
            ' if any.
            C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for ItemsBySupplier. Besides the main report, it configures the Sub_Vendor2
    ''' and Sub_Vendor3 subreports so that all three read from the same connection with the same
    ''' filter.
    ''' </summary>
    Private Sub ListItembyvendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListItembyvendor.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If

                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "ItemsBySupplier")
                ' The department and UPC groups are shown, as in the other filtered list reports.
                grpDeptFilter.Visible = True
                grpUPCFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = ListItembyvendor
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If
                Dim strFilter As String = String.Empty
                ' Department is folded in before UPC here, the reverse of the order used by the
                ' other list handlers.
                strFilter = BuildFilterString(strFilter, FilterDept)
                strFilter = BuildFilterString(strFilter, FilterUPC)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                ' Each subreport has its own data source, so it needs the connection string set
                ' separately. Without this it would keep the one stored in the definition.
                C1Report1.Fields("Sub_Vendor2").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("Sub_Vendor3").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.DataSource.Filter = strFilter
                ' The same filter string is applied to both subreports, so they are narrowed by
                ' the same department and UPC conditions as the main report.
                C1Report1.Fields("Sub_Vendor2").Subreport.DataSource.Filter = strFilter
                C1Report1.Fields("Sub_Vendor3").Subreport.DataSource.Filter = strFilter

                ' The field assignments come after all data source settings, matching the other
                ' handlers.
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC

                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for PLUList from Lists.xml, with UPC and department filters.
    ''' </summary>
    Private Sub listPLU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listPLU.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "PLUList")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                ' Unlike most handlers here, this one keeps the clicked item in SB rather than b,
                ' and SB's caption titles the panel.
                SB = listPLU
                lblReportName.Text = "Report Filter - " & SB.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' The UPC condition is folded in first, followed by the department condition.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for the MixMatch definition, with UPC and department filters and the same
    ''' field assignments as the other list reports.
    ''' </summary>
    Private Sub listMIxMtach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listMIxMtach.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "MixMatch")

                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                ' The clicked item goes into b, and its trimmed caption names the filter panel.
                b = listMIxMtach
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for the Matrix definition in Lists.xml, with UPC and department filtering.
    ''' </summary>
    Private Sub listMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listMatrix.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "Matrix")

                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = listMatrix
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' The filter string is built from the UPC and department selections in that order.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for the SerializedUNSold definition, with UPC and department filters.
    ''' </summary>
    Private Sub ListSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListSerial.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Lists.xml", "SerializedUNSold")

                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                ' The clicked item is stored in SB, as in listPLU.
                SB = ListSerial
                lblReportName.Text = "Report Filter - " & SB.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for BestSeller in PLUReports.xml, gated by the licence level. Unlike the
    ''' list reports, it injects the filter into the query text of the main report and of the
    ''' Sub_Bestseller subreport instead of setting Filter.
    ''' </summary>
    Private Sub PLUBestSeller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLUBestSeller.Click
        Try
            ' When LicensedVersion is 1, frmVersionRestriction is shown modally with V2 and V3
            ' set, then disposed. No report is loaded, and FilterOpen is left untouched.
            If My.Settings.LicensedVersion = 1 Then
                Dim _Ver As New frmVersionRestriction
                _Ver.V2 = True
                _Ver.V3 = True
                _Ver.ShowDialog()
                _Ver.Dispose()
                _Ver = Nothing
            Else
                If Not FilterOpen Then

                    ' The busy check sits inside the licence branch, so restricted users get the
                    ' version dialog even while a render is running.
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                        Return
                    End If
                    C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "BestSeller")

                    ' This report also shows the date group, because its filter includes the
                    ' invoice date.
                    grpDates.Visible = True
                    grpUPCFilter.Visible = True
                    grpDeptFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True
                    b = PLUBestSeller
                    lblReportName.Text = "Report Filter - " & b.Text.Trim
                Else
                    FilterOpen = False
                    If CancelReport Then
                        Return
                    End If

                    Dim strFilter As String = String.Empty
                    ' The invoice date condition comes first, then UPC, then department.
                    strFilter = BuildFilterString(strFilter, FilterInvoiceDate)
                    strFilter = BuildFilterString(strFilter, FilterUPC)
                    strFilter = BuildFilterString(strFilter, FilterDept)

                    C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                    ' Every "?" in the loaded record source is replaced by the filter string.
                    ' After one replacement the "?" is gone, so a second run without a fresh Load
                    ' from the first pass would reuse the old condition.
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", strFilter)
                    C1Report1.Fields("Sub_Bestseller").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                    ' The Sub_Bestseller subreport gets the same connection string and the same
                    ' "?" substitution in its own record source.
                    C1Report1.Fields("Sub_Bestseller").Subreport.DataSource.RecordSource = C1Report1.Fields("Sub_Bestseller").Subreport.DataSource.RecordSource.Replace("?", strFilter)
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    ' The date selection is written to the DateFrom field, and the department and
                    ' UPC selections go to their fields.
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("Department").Value = ReportDept
                    C1Report1.Fields("PLU").Value = ReportUPC

                    BackgroundWorker1.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for PriceList in PLUReports.xml, with UPC and department filters applied
    ''' through Filter.
    ''' </summary>
    Private Sub PLUPriceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLUPriceList.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PriceList")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                ' The clicked item is kept in SB, and its caption titles the filter panel.
                SB = PLUPriceList
                lblReportName.Text = "Report Filter - " & SB.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' The filter string is built from UPC first, then department.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for ZeroMovement in PLUReports.xml. It shows only the UPC and department
    ''' filters; no date group is shown for this report.
    ''' </summary>
    Private Sub PLUZeroMovement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLUZeroMovement.Click
        Try
            If Not FilterOpen Then

                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "ZeroMovement")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = PLUZeroMovement
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' The filter string combines UPC, then department, with no date condition.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler that loads PLUList from PLUReports.xml, a different file from the one
    ''' listPLU reads its PLUList definition from.
    ''' </summary>
    Private Sub PLUList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLUList.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PLUList")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                ' As in listPLU, the clicked item is stored in SB.
                SB = PLUList
                lblReportName.Text = "Report Filter - " & SB.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Two-pass handler for PLUSalesByInterval. It is the only handler here that adds a category
    ''' filter, and it uses four filter groups in all.
    ''' </summary>
    Private Sub PLUBYInterval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLUBYInterval.Click
        Try
            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Return
                End If
                C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PLUSalesByInterval")
                grpDates.Visible = True
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                ' The category group is shown in addition to the date, UPC and department groups.
                grpCatFilter.Visible = True
                showonlyFilter()
                FilterOpen = True

                SB = PLUBYInterval
                lblReportName.Text = "Report Filter - " & SB.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then
                    Return
                End If

                Dim strFilter As String = String.Empty
                ' Conditions are folded in as UPC, department, invoice date, then category, each
                ' call extending the previous result.
                strFilter = BuildFilterString(strFilter, FilterUPC)
                strFilter = BuildFilterString(strFilter, FilterDept)
                strFilter = BuildFilterString(strFilter, FilterInvoiceDate)
                strFilter = BuildFilterString(strFilter, FilterCat)

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.Filter = strFilter
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' The category selection is not written to any report field, but the date,
                ' department and UPC selections are.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass handler for ReceivedOrder in PLUReports.xml, gated by the licence level. The
    ''' licence check sits outside the Try, so an exception from the restriction dialog is not
    ''' caught by this handler.
    ''' </summary>
    Private Sub MiscRecevieved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscRecevieved.Click

        ' With LicensedVersion 1 the restriction dialog is shown and disposed, and nothing else
        ' happens.
        If My.Settings.LicensedVersion = 1 Then
            Dim _Ver As New frmVersionRestriction
            _Ver.V2 = True
            _Ver.V3 = True
            _Ver.ShowDialog()
            _Ver.Dispose()
            _Ver = Nothing
        Else
            Try

                If Not FilterOpen Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                        Return
                    End If
                    C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "ReceivedOrder")
                    ' The date, UPC and department filter groups are shown for this report.
                    grpDates.Visible = True
                    grpUPCFilter.Visible = True
                    grpDeptFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True

                    b = MiscRecevieved
                    lblReportName.Text = "Report Filter - " & b.Text.Trim

                Else

                    FilterOpen = False
                    If CancelReport Then
                        Return
                    End If

                    Dim strFilter As String = String.Empty
                    ' Conditions are folded in as UPC, department, then invoice date.
                    strFilter = BuildFilterString(strFilter, FilterUPC)
                    strFilter = BuildFilterString(strFilter, FilterDept)
                    strFilter = BuildFilterString(strFilter, FilterInvoiceDate)

                    C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                    C1Report1.DataSource.Filter = strFilter
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("Department").Value = ReportDept
                    C1Report1.Fields("PLU").Value = ReportUPC
                    ' Among the handlers here, only this one assigns C1Report1 to
                    ' C1PrintPreviewControl1 before the background render starts.
                    C1PrintPreviewControl1.Document = C1Report1
                    BackgroundWorker1.RunWorkerAsync()
                End If

            Catch ex As Exception
                ShowError(ex.Message(), "Software Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Two-pass handler for ReceivedNotOrder, gated by the same licence check as ReceivedOrder.
    ''' Here the check is inside the Try, so dialog errors are shown as software errors.
    ''' </summary>
    Private Sub MiscRecevievednot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscRecevievednot.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim _Ver As New frmVersionRestriction
                _Ver.V2 = True
                _Ver.V3 = True
                _Ver.ShowDialog()
                _Ver.Dispose()
                _Ver = Nothing
            Else

                If Not FilterOpen Then
                    If C1Report1.IsBusy Then
                        ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                        Return
                    End If
                    C1Report1.Load(GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "ReceivedNotOrder")
                    grpDates.Visible = True
                    grpUPCFilter.Visible = True
                    grpDeptFilter.Visible = True
                    showonlyFilter()
                    FilterOpen = True

                    ' Me.MiscRecevievednot is the same item the other handlers refer to without
                    ' Me, and it is kept in b.
                    b = Me.MiscRecevievednot
                    lblReportName.Text = "Report Filter - " & b.Text.Trim

                Else

                    FilterOpen = False
                    If CancelReport Then
                        Return
                    End If

                    Dim strFilter As String = String.Empty
                    ' Conditions are folded in as UPC, department, then invoice date, the same
                    ' order as ReceivedOrder.
                    strFilter = BuildFilterString(strFilter, FilterUPC)
                    strFilter = BuildFilterString(strFilter, FilterDept)
                    strFilter = BuildFilterString(strFilter, FilterInvoiceDate)

                    C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                    C1Report1.DataSource.Filter = strFilter
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    ' The date, department and UPC selections are copied into the report fields
                    ' before the worker starts.
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("Department").Value = ReportDept
                    C1Report1.Fields("PLU").Value = ReportUPC
                    BackgroundWorker1.RunWorkerAsync()
                End If

            End If
        Catch ex As Exception
            ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Appends spaces to Str_Renamed until its length reaches num, then returns it. Because the
    ''' argument is ByRef, the caller's variable is padded as well. For example, "AB" with num 5
    ''' becomes "AB   ". A string already num characters or longer comes back unchanged, and a num
    ''' of zero or less never enters the loop.
    ''' </summary>
    Function pad(ByRef Str_Renamed As String, ByRef num As Short)
        'pad the string with spaces
        While Len(Str_Renamed) < num
            ' Adds one space per pass. Len of Nothing is 0, so a Nothing argument comes back as
            ' num spaces.
            Str_Renamed = Str_Renamed & " "
        End While

        ' The padded text is returned through the function name, and it also stays in the caller's
        ' variable.
        pad = Str_Renamed
    End Function

End Class
