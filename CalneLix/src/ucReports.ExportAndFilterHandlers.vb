' Exports the report held in C1Report1 to a file in one of several formats, fills the date editors
' from named ranges, and runs a two-step report flow. On the first click a report button opens its
' filter panel, records itself in b and sets FilterOpen. When the filter is applied,
' ViewReportFilter turns the controls into condition strings and caption values kept in shared
' fields, then raises that button's Click again through reflection. On that second pass the
' handler splices the conditions into the loaded definition's record source or filter and starts
' BackgroundWorker1. Closing the filter hides the panels, restores the ribbon tabs and clears the
' condition strings, and a timer adds chart series one chart per tick.
Imports DevComponents.DotNetBar.Schedule
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Util
Imports DevExpress.XtraEditors
Imports C1.Win.C1Command
Imports C1.Win.C1Schedule
Imports System.Drawing.Drawing2D
Imports C1.Win.C1TrueDBGrid
Imports C1.C1Report
Imports System.IO
Imports C1.Win.C1Report
Imports DevExpress.XtraPrinting
Imports DevComponents.DotNetBar
Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Saves the current report as paged HTML. The SaveFileDialog result is not read; a cancelled
    ''' dialog leaves FileName empty, and that is what sends control to the Exit Sub branch. The
    ''' other export handlers below follow this same pattern and differ only in filter text, default
    ''' extension and render format.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "HTML Files |*.html"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        ' A name that already contains a dot anywhere is used exactly as typed; otherwise the
        ' default extension is appended, so "Sales" becomes "Sales.html" while "Sales.htm" is kept
        ' as it is.
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".html"
            End If
            ' Rendering runs on the UI thread, and the open-file prompt appears only after
            ' RenderToFile returns. An exception from the render is not caught here.
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.HTMLPaged)
            Dim frmOpen As New frmError
            With frmOpen
                ' Result is preset to True before the dialog is shown, so the file is opened
                ' whenever the dialog leaves it True on closing; only an explicit change to False
                ' skips the open.
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    ' Process.Start with a document path opens the file in whatever application
                    ' the system associates with its extension, so the exported file must have an
                    ' extension the shell recognises.
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report as an Excel workbook in the older binary format, defaulting to the .xls
    ''' extension when the typed name has no dot.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Excel Files |*.xls"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".xls"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.Excel)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"
                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same export as rbtnExportXls_Click (binary Excel, default .xls) but wired to the
    ''' rbtnExportXls2 button, so changes to one handler have to be repeated in the other.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Excel Files |*.xls"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".xls"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.Excel)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report as an OpenXml workbook, defaulting to .xlsx. The format comes from the
    ''' FileFormatEnum value, not from the extension, so a typed name such as "Book.xls" still
    ''' receives OpenXml content.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Excel Files |*.xlsx"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".xlsx"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.OpenXml)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report as a rich text document, defaulting to .rtf.
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "RTF Files |*.rtf"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".rtf"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.RTF)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Saves the report as paged plain text, defaulting to .txt. The single-page variant is
    ''' rbtnExportToTextSinglePage_Click.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Text Files |*.txt"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".txt"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.Text)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report as a TIFF image, defaulting to .tif.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Tag Image File Format |*.tif"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".tif"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.TIFF)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report with the RTFLabels render format, defaulting to .rtf, the same extension
    ''' that rbtnExportRtf_Click uses.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "RTF (Labels) File Format |*.rtf"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".rtf"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.RTFLabels)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"

                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Saves the report as text through TextOnePage, defaulting to .txt; the extension alone does
    ''' not tell this output apart from rbtnExportText_Click's.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Single Page Text |*.txt"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".txt"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.TextOnePage)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"
                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the report as a compressed metafile, defaulting to .zip, and offers to open it like
    ''' the other exports.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim svFile As New SaveFileDialog
        Dim ReportResult As String = Nothing
        svFile.Filter = "Compressed Metafile |*.zip"
        svFile.Title = "Save File"
        svFile.ShowDialog()
        If svFile.FileName <> "" Then
            If svFile.FileName.Contains(".") Then
                ReportResult = svFile.FileName.ToString
            Else
                ReportResult = svFile.FileName.ToString & ".zip"
            End If
            C1Report1.RenderToFile(ReportResult, FileFormatEnum.CompressedMetafile)
            Dim frmOpen As New frmError
            With frmOpen
                .Result = True
                .message = "Would you like to open the file?"
                .Header = "Open file"
                .ShowDialog()
                If .Result = False Then
                    .Dispose()
                    frmOpen = Nothing
                    Exit Sub
                Else
                    .Dispose()
                    frmOpen = Nothing
                    System.Diagnostics.Process.Start(ReportResult)
                End If

            End With
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets both date editors from the preset named in cmborangedates. The match is on exact
    ''' case-sensitive text, so any other entry leaves the editors unchanged.
    ''' </summary>
    Private Sub cmborangedates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged
        Try

            Select Case cmborangedates.Text
                Case "Today"
                    ' Today and Yesterday set the start and end to the same day; the
                    ' ViewReportFilter later widens that day from 00:00AM to 11:59PM.
                    C1DateEdit1.Text = Date.Today
                    C1DateEdit2.Text = Date.Today
                Case "Yesterday"
                    C1DateEdit1.Text = Date.Today.AddDays(-1)
                    C1DateEdit2.Text = Date.Today.AddDays(-1)
                Case "This week"
                    ' DayOfWeek counts from Sunday as 0. On a Wednesday (3) the start moves back
                    ' three days to Sunday, and the end is seven days after that, the following
                    ' Sunday.
                    C1DateEdit1.DateTime = Date.Today.AddDays(0 - Date.Today.DayOfWeek)
                    C1DateEdit2.DateTime = C1DateEdit1.DateTime.AddDays(7)
                Case "Last week"
                    ' Same shape as "This week", moved seven days earlier. Date.Now is used here
                    ' rather than Date.Today, so the start keeps the current time of day.
                    C1DateEdit1.DateTime = Date.Now.AddDays(0 - Date.Now.DayOfWeek).AddDays(-7)
                    C1DateEdit2.DateTime = C1DateEdit1.DateTime.AddDays(7)
                Case "This Month"
                    C1DateEdit1.DateTime = New DateTime(Date.Now.Year, Date.Now.Month, 1)
                    ' DaysInMonth gives the last day, for example 29 for February in a leap year
                    ' and 30 for April.
                    C1DateEdit2.DateTime = New DateTime(Date.Now.Year, Date.Now.Month, System.DateTime.DaysInMonth(Date.Now.Year, Date.Now.Month))
                Case "Last Month"
                    ' AddMonths(-1) rolls the year back when needed, so in January lastMonth falls
                    ' in December of the previous year.
                    Dim lastMonth As Date = Date.Now.AddMonths(-1)
                    C1DateEdit1.DateTime = New DateTime(lastMonth.Year, lastMonth.Month, 1)
                    C1DateEdit2.DateTime = New DateTime(lastMonth.Year, lastMonth.Month, System.DateTime.DaysInMonth(lastMonth.Year, lastMonth.Month))
                Case "This Year"
                    C1DateEdit1.DateTime = New DateTime(Date.Now.Year, 1, 1)
                    C1DateEdit2.DateTime = New DateTime(Date.Now.Year, 12, 31)
                Case "Last Year"
                    C1DateEdit1.DateTime = New DateTime(Date.Now.Year - 1, 1, 1)
                    C1DateEdit2.DateTime = New DateTime(Date.Now.Year - 1, 12, 31)
            End Select

        Catch ex As Exception
            ' A failure in any preset is shown to the user instead of being rethrown from the
            ' event.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Leaves filter mode. It hides the filter panels, sets C1Report1.Cancel, swaps the report tab
    ''' page back to the dashboard page, restores the normal ribbon tabs while hiding RibbonTab4 and
    ''' RibbonTab5, and clears every condition string.
    ''' </summary>
    Private Sub rbtnCloseFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnCloseFilter.Click
        grpDates.Visible = False
        grpCustomerCity.Visible = False
        grpCustfilter.Visible = False
        grpCustomerCounty.Visible = False
        GrpDateTime.Visible = False
        grpUPCFilter.Visible = False
        grpDeptFilter.Visible = False
        grpUser.Visible = False
        ' With FilterOpen False, the next click on a report button opens its filter panel again
        ' instead of running the report.
        FilterOpen = False
        C1Report1.Cancel = True
        C1DockingTabPageDashBaord.Visible = True
        C1DockingTabPageReport.Visible = False
        RibbonTab4.Visible = False
        TabCustomers.Visible = True
        TabFinancials.Visible = True
        TabDepartments.Visible = True
        TabPricePromo.Visible = True
        RibbonTab1.Visible = True
        TabPLU.Visible = True
        RibbonTab2.Visible = True
        RibbonTab3.Visible = True
        RibbonTab5.Visible = False
        resetfilter()
    End Sub

    ''' <summary>
    ''' Only the Filter* condition strings and ReportFilter1 are cleared. The Report* captions and
    ''' FilterUserID keep their last values until ViewReportFilter rewrites them.
    ''' </summary>
    Private Sub resetfilter()
        FilterCustomerCity = String.Empty
        FilterInvoiceDate = String.Empty
        FilterDateFrom = String.Empty
        FilterDateTo = String.Empty
        ReportFilter1 = String.Empty
        FilterCompanyName = String.Empty
        FilterUPC = String.Empty
        FilterDept = String.Empty
        FilterUser = String.Empty
        FilterCustomerCounty = String.Empty
        FilterInvoiceDateTime = String.Empty
        FilterInvoiceDateTimeOnly = String.Empty
        FilterCat = String.Empty
    End Sub

    ''' <summary>
    ''' Runs the customer balances report straight away, with no filter step. It uses whatever
    ''' FilterCompanyName and ReportCompanyName were left by the most recent ViewReportFilter, which
    ''' is empty or "&lt;ALL&gt;" when nothing has been applied.
    ''' </summary>
    Private Sub custbalances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custbalances.Click
        Try
            ' A LicensedVersion setting of 1 shows the version restriction dialog with V2 and V3
            ' set and stops before any report is loaded.
            If My.Settings.LicensedVersion = 1 Then
                Dim chk As New frmVersionRestriction
                chk.V2 = True
                chk.V3 = True
                chk.ShowDialog()
                chk.Dispose()
                chk = Nothing
                Exit Sub
            End If

            ' The check is on C1Report1.IsBusy. If BackgroundWorker1 is still running,
            ' RunWorkerAsync below throws InvalidOperationException, which reaches the Catch and
            ' is shown as an error.
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' The definition named custBalances is loaded from CustomerReport.xml under the user's
            ' Documents folder. A missing file raises an error that the Catch reports.
            C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\Reports\CustomerReport.xml", "custBalances")

            FilterOpen = False
            If CancelReport = True Then Exit Sub
            Dim ReportFilterCustBal As String = String.Empty

            ' BuildFilterString receives an empty starting string and the company condition; the
            ' result becomes the DataSource.Filter below.
            ReportFilterCustBal = BuildFilterString(ReportFilterCustBal, FilterCompanyName)
            ' The Company field shows the caption chosen in the filter, "<ALL>" when the
            ' all-customers box was ticked.
            C1Report1.Fields("Company").Value = ReportCompanyName
            C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = ReportFilterCustBal
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Turns the filter controls into condition strings and caption values, then fires the Click of
    ''' the button that opened the filter so that its run step executes. On Error Resume Next skips
    ''' any failing statement and carries on with the next, so a failure in one control leaves that
    ''' field at its previous value.
    ''' </summary>
    Private Sub ViewReportFilter()
        On Error Resume Next
        If chkAllCustomerCity.Checked = True Then
            FilterCustomerCity = String.Empty
            ReportCustomerCity = "<ALL>"
        Else
            ' Quotes in the chosen value are doubled, so O'Neil becomes CityBill='O''Neil'. The
            ' same escaping is applied to every text condition below.
            FilterCustomerCity = "CityBill='" + cmboCustCity.Text.Trim.Replace("'", "''") + "'"
            ReportCustomerCity = cmboCustCity.Text
        End If

        ' With from text F and to text T, this gives OrderDate >= 'F 00:00AM' And OrderDate <= 'T
        ' 11:59PM'. The comparison relies on the editors' text being a date string that the data
        ' source can read.
        FilterInvoiceDate = "OrderDate >= '" + C1DateEdit1.Text + " 00:00AM' And OrderDate <= '" + C1DateEdit2.Text + " 11:59PM'"
        ReportInvoiceDate = C1DateEdit1.Text + " - " + C1DateEdit2.Text
        FilterDateFrom = C1DateEdit1.Text + " 00:00AM"
        FilterDateTo = C1DateEdit2.Text + " 11:59PM"

        ' ReportFilter1 holds the same date condition as FilterInvoiceDate. ServiceDeptLead_Click
        ' renames its column before using it.
        ReportFilter1 = "OrderDate >= '" + C1DateEdit1.Text + " 00:00AM' And OrderDate <= '" + C1DateEdit2.Text + " 11:59PM'"

        If chkCustFilterAll.Checked = True Then
            FilterCompanyName = String.Empty
            ReportCompanyName = "<ALL>"
        Else
            FilterCompanyName = "CompanyName='" + cmboCompanyName.Text.Trim.Replace("'", "''") + "'"
            ReportCompanyName = cmboCompanyName.Text
        End If

        If chkALLUPC.Checked = True Then
            FilterUPC = String.Empty
            ReportUPC = "<ALL>"
        Else
            FilterUPC = "UPCCode='" + cmboUPC.Text.Trim.Replace("'", "''") + "'"
            ReportUPC = cmboUPC.Text.Trim
        End If

        If chkAllDept.Checked = True Then
            FilterDept = String.Empty
            ReportDept = "<ALL>"
        Else
            FilterDept = "DepartmentID='" + cmboDept.Text.Trim.Replace("'", "''") + "'"
            ReportDept = cmboDept.Text.Trim
        End If

        If chkAllUsers.Checked = True Then
            FilterUser = String.Empty
            ReportUser = "<ALL>"
        Else
            FilterUser = "Name='" + cmboUser.Text.Trim.Replace("'", "''") + "'"
            ' FilterUserID takes the first column of the selected user row and is set only when a
            ' specific user is chosen.
            FilterUserID = cmboUser.Columns(0).Text
            ReportUser = cmboUser.Text.Trim
        End If
        If chkAllCustomerCounty.Checked = True Then
            FilterCustomerCounty = String.Empty
            ReportCustomerCounty = "<ALL>"
        Else
            FilterCustomerCounty = "CountyShip='" + cmboCustCounty.Text.Trim.Replace("'", "''") + "'"
            ReportCustomerCounty = cmboCustCounty.Text
        End If

        If chkAllCat.Checked = True Then
            FilterCat = String.Empty
            ReportCat = "<ALL>"
        Else
            FilterCat = "Category='" + cmboCat.Text.Trim.Replace("'", "''") + "'"
            ReportCat = cmboCat.Text.Trim
        End If

        ' This uses the second pair of editors with their full text, with no added times, and
        ' appends the first column of the selected user row as a numeric UserID comparison.
        FilterInvoiceDateTime = "OrderDate >= '" + C1DateEdit3.Text + "'" + " And OrderDate <= '" + C1DateEdit4.Text + "'" + " AND UserID=" & cmboUser.Columns(0).Value

        FilterInvoiceDateTimeOnly = "OrderDate >= '" + C1DateEdit3.Text + "' And OrderDate <= '" + C1DateEdit4.Text + "'"

        ' Clearing CancelReport lets the run step of the re-clicked handler go ahead.
        CancelReport = False
        ' b holds the ribbon button that opened the filter, as in InvoiceReport_Click. Calling its
        ' non-public OnClick raises its Click event, and because FilterOpen is True the handler
        ' takes its run branch. b is cleared afterwards so the same button is not fired twice.
        Dim hh As System.Reflection.MethodInfo = b.GetType().GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        If hh IsNot Nothing Then
            hh.Invoke(b, New Object() {EventArgs.Empty})
            b = Nothing
            Exit Sub
        End If

        ' SB is tried in the same way only when the b path did not run. When b is Nothing, GetType
        ' fails, the error is skipped, hh stays Nothing and control arrives here.
        Dim h As System.Reflection.MethodInfo = SB.GetType().GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        If h IsNot Nothing Then
            h.Invoke(SB, New Object() {EventArgs.Empty})

            SB = Nothing
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Hides the filter panels, including grpCatFilter, and applies the filter. The ribbon tabs and
    ''' FilterOpen are left for the re-clicked report handler to handle.
    ''' </summary>
    Private Sub rbtnSelectFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnSelectFilter.Click
        grpDates.Visible = False
        grpCustomerCity.Visible = False
        grpCustfilter.Visible = False
        grpCustomerCounty.Visible = False
        GrpDateTime.Visible = False
        grpUPCFilter.Visible = False
        grpDeptFilter.Visible = False
        grpUser.Visible = False
        grpCatFilter.Visible = False
        ViewReportFilter()

    End Sub

    ''' <summary>
    ''' The chosen calendar view is saved to user settings, so it persists between sessions, and it
    ''' is applied to the first pair of date editors only.
    ''' </summary>
    Private Sub icbVistaDisplayMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icbVistaDisplayMode.SelectedIndexChanged
        My.Settings.ReportsCalanderView = icbVistaDisplayMode.EditValue
        My.Settings.Save()
        C1DateEdit1.Properties.CalendarView = icbVistaDisplayMode.EditValue
        C1DateEdit2.Properties.CalendarView = icbVistaDisplayMode.EditValue
    End Sub


    ''' <summary>
    ''' Typing or picking a city unticks the all-cities box, so the next ViewReportFilter builds a
    ''' CityBill condition instead of an empty one. The handlers below do the same for their own
    ''' controls.
    ''' </summary>
    Private Sub cmboCustCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboCustCity.TextChanged
        chkAllCustomerCity.Checked = False
    End Sub

    Private Sub cmboCompanyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboCompanyName.TextChanged
        chkCustFilterAll.Checked = False
    End Sub

    Private Sub cmboCustCounty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboCustCounty.TextChanged
        chkAllCustomerCounty.Checked = False
    End Sub

    ''' <summary>
    ''' Department reacts to SelectedValueChanged instead of TextChanged, so the all-departments box
    ''' is unticked only when a selection changes.
    ''' </summary>
    Private Sub cmboDept_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboDept.SelectedValueChanged
        chkAllDept.Checked = False
    End Sub

    Private Sub cmboUser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboUser.TextChanged
        chkAllUsers.Checked = False
    End Sub

    ''' <summary>
    ''' Two-step handler. The first click shows the date filter and records this button in b. The
    ''' second click, raised by ViewReportFilter, loads the InvoiceReport definition and fills its
    ''' queries.
    ''' </summary>
    Private Sub InvoiceReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceReport.Click
        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                grpUser.Visible = False
                ' chkAllUsers is unticked while grpUser is hidden, so ViewReportFilter still
                ' builds a Name condition from whatever cmboUser holds; this report reads only the
                ' date condition.
                chkAllUsers.Checked = False
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = InvoiceReport
                lblReportName.Text = "Report Filter - " + b.Text.Trim
            Else
                FilterOpen = False
                ' CancelReport set elsewhere stops the run step, although FilterOpen has already
                ' been cleared so the next click reopens the filter.
                If CancelReport = True Then Exit Sub
                Dim ReportFilterInvDate As String = String.Empty

                ReportFilterInvDate = BuildFilterString(ReportFilterInvDate, FilterInvoiceDate)
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\Reports\FinancialOperation.xml", "InvoiceReport")
                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                ' String.Replace substitutes every "?" in the record source. The column is
                ' qualified, giving for example Invoices.OrderDate >= 'F 00:00AM' And
                ' Invoices.OrderDate <= 'T 11:59PM'.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", FilterInvoiceDate.ToString.Replace("OrderDate", "Invoices.OrderDate"))
                C1Report1.Fields("subcan").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                ' The subcan subreport gets the same date range against OrderDateTime, so the main
                ' report and the subreport cover the same days.
                C1Report1.Fields("subcan").Subreport.DataSource.RecordSource = C1Report1.Fields("subcan").Subreport.DataSource.RecordSource.Replace("?", FilterInvoiceDate.Replace("OrderDate", "OrderDateTime"))
                ' DateFrom displays the range as "F - T", built from the two editors' text in
                ' ViewReportFilter.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.DataSource.CommandTimeOut = 99999999
                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Lead report, limited by licence like custbalances and run in the same two steps as
    ''' InvoiceReport_Click, loading the Lead definition from FinancialOperation.xml.
    ''' </summary>
    Private Sub ServiceDeptLead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceDeptLead.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim chk As New frmVersionRestriction
                chk.V2 = True
                chk.V3 = True
                chk.ShowDialog()
                chk.Dispose()
                chk = Nothing
                Exit Sub
            End If
            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                grpUser.Visible = False
                chkAllUsers.Checked = False
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = ServiceDeptLead
                lblReportName.Text = "Report Filter - " + b.Text.Trim
            Else
                FilterOpen = False
                If CancelReport = True Then Exit Sub
                Dim ReportFilterInvDate As String = String.Empty

                ' The date condition is moved onto CreatedDate, so OrderDate >= 'F 00:00AM'
                ' becomes CreatedDate >= 'F 00:00AM'.
                ReportFilterInvDate = ReportFilter1.ToString.Replace("OrderDate", "CreatedDate")

                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\Reports\FinancialOperation.xml", "Lead")

                C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.DataSource.CommandTimeOut = 99999999

                ' The same condition both fills every "?" in the record source and is set as
                ' DataSource.Filter, so rows are limited by date in both places.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", ReportFilterInvDate)
                C1Report1.DataSource.Filter = ReportFilterInvDate

                BackgroundWorker1.RunWorkerAsync()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Each ribbon tab's Select handler stores that tab in RB.
    ''' </summary>
    Private Sub TabFinancials_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabFinancials.Select
        RB = TabFinancials
    End Sub

    Private Sub TabDepartments_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabDepartments.Select
        RB = TabDepartments
    End Sub

    Private Sub TabPricePromo_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPricePromo.Select
        RB = TabPricePromo
    End Sub

    Private Sub RibbonTab1_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab1.Select
        RB = RibbonTab1
    End Sub

    Private Sub TabPLU_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPLU.Select
        RB = TabPLU
    End Sub

    Private Sub RibbonTab2_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab2.Select
        RB = RibbonTab2
    End Sub

    Private Sub RibbonTab3_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab3.Select
        RB = RibbonTab3
    End Sub

    ''' <summary>
    ''' PreviewClosed works as a one-shot flag. When it is set, this selection only clears it and RB
    ''' keeps its previous tab; the next selection records TabCustomers.
    ''' </summary>
    Private Sub TabCustomers_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabCustomers.Select
        If PreviewClosed = True Then
            PreviewClosed = False
            Exit Sub
        End If
        RB = TabCustomers
    End Sub

    ''' <summary>
    ''' Each tick adds series to at most one chart, because of the ElseIf chain: the department
    ''' chart first, then the weekly chart, then the monthly chart. Clearing RunCharts1 and
    ''' RunCharts2 moves the next tick on to the next chart, and the timer stops after the monthly
    ''' series are added. When none of the flags is set, a tick does nothing and the timer keeps
    ''' running.
    ''' </summary>
    Private Sub TimerLoadGraphs_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLoadGraphs.Tick
        Try
            If RunCharts1 = True Then
                ChartDepartment.Series.Add(series1)
                RunCharts1 = False
            ElseIf RunCharts2 = True Then
                ChartWeekly.Series.Add(series3)
                ChartWeekly.Series.Add(series4)
                RunCharts2 = False
            ElseIf RunCharts3 = True Then
                ChartMonthly.Series.Add(series5)
                ChartMonthly.Series.Add(series6)
                TimerLoadGraphs.Stop()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Entering the ribbon area with the mouse clears LoadGraphs.
    ''' </summary>
    Private Sub RibbonReport_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonReport.MouseEnter
        LoadGraphs = False
    End Sub

End Class
