' Fills three DevExpress sales charts and handles the customer-label report buttons of the
' ucReports control. Each chart routine asks dbConnection for a sales table over a date window
' written as SQL text. It then sums the TOTAL column per department, day or month with
' DataTable.Compute and adds one SeriesPoint per bucket, styling the chart only when data was
' found. The label handlers share the FilterOpen, b and CancelReport state with the rest of the
' class: a first call prepares a layout from CustomerReport.xml and opens the city filter, and a
' second call, with FilterOpen already True, applies the connection and FilterCustomerCity to
' C1Report1 and renders it on BackgroundWorker1. Chart errors appear in a plain message box, and
' handler errors appear in the modal frmError dialog.
Imports System.Windows
Imports C1.Win.C1Report.C1Report
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Management
Imports DevExpress.XtraCharts
Imports CalneLix.tallebex


Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds one doughnut slice per department that has positive sales in the window, using the
    ''' department Name as the argument. If the department list is empty, no points are added but
    ''' the chart is still styled and titled. If the sales table is empty, a single zero "No Data to
    ''' show" point is added and styling is skipped.
    ''' </summary>
    Private Sub DepartmentChart()
        Dim Itemname As Object
        Dim value As Object
        Try
            Dim DeptTable As DataTable
            DeptTable = dbConnection.GetDeptList
            '*** Getting All Department names


            Dim Where As String = "Invoices.OrderDate >= '" & (Today.Date.AddDays(-1)) & " 12:00:00 AM' And Invoices.OrderDate <= '" & Now() & "'"
            '*** Setting SQL statement for where clause to get total amount for that item from PurchasedItems table

            Dim mytable As DataTable
            ' The window starts at midnight at the start of yesterday and ends now, so a run at 3
            ' PM covers 39 hours. All of it lands in one table, which the department loop below
            ' filters in memory.
            mytable = dbConnection.Saleschart(Where)
            If DeptTable.Rows.Count > 0 Then
                Dim i As Integer = 0
                If mytable.Rows.Count > 0 Then
                    For i = 0 To DeptTable.Rows.Count - 1
                        Itemname = DeptTable.Rows(i)(("Name"))
                        ' Each department's Name is matched against DepartmentID in the sales
                        ' rows, an apostrophe in it doubled for the filter. A department with no
                        ' rows gives DBNull and gets no point.
                        value = mytable.Compute("Sum(TOTAL)", "DepartmentID='" & Itemname.ToString.Replace("'", "''") & "'")
                        '*** Calculating the sum(total) for the particular items from purchasedItems Table
                        If Not IsDBNull(value) Then
                            ' Zero or negative totals are left out, so a department whose sales
                            ' net to nothing or less gets no slice. The comparison works through
                            ' late binding because value is an Object.
                            If value > 0 Then
                                ' Format turns the sum into text with two decimals, so 1234.5
                                ' becomes "1234.50", and that text is the point's value.
                                series1.Points.Add(New SeriesPoint((Itemname), Format(value, "0.00")))
                                '*** Adding data to series1 which is passed on to Doughnut3D control
                            End If
                        End If
                    Next
                Else
                    ' Exit Sub here skips the label, title, legend and dock setup below, so the
                    ' placeholder shows on an unstyled chart.
                    series1.Points.Add(New SeriesPoint(("No Data to show"), "0.00"))
                    Exit Sub
                End If
            End If
            ' Reached after points were added, or when the department list was empty. Labels show
            ' both argument and value, so each slice reads as name plus amount.
            CType(Me.series1.Label, Doughnut3DSeriesLabel).Visible = True '*** Making Labels visible for series1 
            CType(Me.series1.Label, Doughnut3DSeriesLabel).ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.Default
            series1.PointOptions.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
            Dim Title As New DevExpress.XtraCharts.ChartTitle()
            ' Titles.Add appends, so each call to this routine adds another title to
            ' ChartDepartment.
            Title.Text = "Last 24 Hours"
            Me.ChartDepartment.Titles.Add(Title)
            Me.ChartDepartment.Legend.Visible = True
            Me.ChartDepartment.Dock = DockStyle.Fill
        Catch ex As Exception
            ' Any failure, including a database error, shows the raw message with caption "1",
            ' which identifies the routine that failed.
            MessageBox.Show(ex.Message, "1")
        End Try

    End Sub


    ''' <summary>
    ''' Compares this week with last week: series3 gets the seven days ending today and series4 the
    ''' seven days before them, one point per day labelled with the weekday. Both series are filled
    ''' in the same day order, so their points line up by position.
    ''' </summary>
    Private Sub weeklychart()
        Dim value As Object
        Try
            ' Today.Date.AddDays(-6) through now spans seven calendar days including today. The
            ' midnight date converts to text without a time part, so the literal midnight time is
            ' appended.
            Dim Where As String = "Invoices.OrderDate >= '" & (Today.Date.AddDays(-6)) & " 12:00:00 AM' And Invoices.OrderDate <= '" & Now() & "'"
            '*** Setting SQL statement for where clause to get total amount for that item from PurchasedItems table
            Dim mytable As DataTable
            mytable = dbConnection.Saleschart(Where)
            Dim s As Date = Today.Date.AddDays(-6)
            Dim e As String = (Today.Date.AddDays(-6)).DayOfWeek.ToString
            Dim f As Date = Today.Date.AddDays(-6)
            Dim i As Integer = 0
            If mytable.Rows.Count > 0 Then
                ' Walks day offsets 0 to 6 from the window start. If today is Wednesday, s is last
                ' Thursday and the points run Thursday through Wednesday.
                For i = 0 To 6
                    f = s.AddDays(i)

                    ' The filter compares InvoiceDate with the text form of the date, so it relies
                    ' on the sales table holding InvoiceDate per calendar day in a matching form.
                    ' A day with no sales gives DBNull.
                    value = mytable.Compute("Sum(TOTAL)", "InvoiceDate='" & f & "'")
                    '*** Calculating the sum(total) for the particular Day from purchasedItems Table
                    If Not IsDBNull(value) Then
                        series3.Points.Add(New SeriesPoint((f.DayOfWeek.ToString), Format(value, "0.00")))
                    Else
                        ' Days without sales still get a zero point, which keeps seven points per
                        ' series so the two weeks stay aligned.
                        series3.Points.Add(New SeriesPoint((f.DayOfWeek), "0.00"))
                    End If
                Next

            Else
                ' An empty first table ends the routine here, so series4 is never filled and the
                ' colors, legend and dock below are not set.
                series3.Points.Add(New SeriesPoint(("No Data to show"), "0.00"))
                Exit Sub
            End If
            value = 0
            ' The earlier week runs from midnight thirteen days ago to 11:59 PM seven days ago,
            ' ending where the first window begins.
            Where = "Invoices.OrderDate >= '" & (Today.Date.AddDays(-13)) & " 12:00:00 AM' And Invoices.OrderDate <= '" & (Today.AddDays(-7)) & " 11:59:00 PM'"
            '*** Setting SQL statement for where clause to get total amount for that item from PurchasedItems table
            mytable = dbConnection.Saleschart(Where)
            s = Today.Date.AddDays(-13)
            e = (Today.Date.AddDays(-13)).DayOfWeek.ToString
            f = Today.Date.AddDays(-13)
            i = 0
            ' Same per-day loop over the earlier week. With today a Wednesday, these points also
            ' run Thursday through Wednesday, one week earlier.
            If mytable.Rows.Count > 0 Then
                For i = 0 To 6
                    f = s.AddDays(i)

                    value = mytable.Compute("Sum(TOTAL)", "InvoiceDate='" & f & "'")
                    '*** Calculating the sum(total) for the particular Day from purchasedItems Table
                    If Not IsDBNull(value) Then
                        series4.Points.Add(New SeriesPoint((f.DayOfWeek.ToString), Format(value, "0.00")))
                    Else
                        series4.Points.Add(New SeriesPoint((f.DayOfWeek), "0.00"))
                    End If
                Next

            Else
                ' If the earlier week has no rows, series3 keeps its real points, series4 gets the
                ' placeholder, and styling is skipped.
                series4.Points.Add(New SeriesPoint(("No Data to show"), "0.00"))
                Exit Sub
            End If

            ' Blue marks the recent week and red the earlier one; the yearly chart uses the same
            ' pairing.
            Me.series3.View.Color = Color.Blue
            Me.series4.View.Color = Color.Red
            Me.ChartWeekly.Legend.Visible = True
            Me.ChartWeekly.Dock = DockStyle.Fill
        Catch ex As Exception
            ' Caption "2" tells this routine's errors apart from the department chart's.
            MessageBox.Show(ex.Message, "2")
        End Try

    End Sub
    ''' <summary>
    ''' Compares the last twelve months with the twelve a year earlier on ChartMonthly. series5 and
    ''' series6 each get one point per month, labelled with the full month name and filled in the
    ''' same month order.
    ''' </summary>
    Private Sub YearlyChart()

        Dim value As Object


        Try
            ' The window starts on today's day of the month eleven months back, not on the first.
            ' Run on the 15th, the oldest month is counted only from its 15th.
            Dim Where As String = "Invoices.OrderDate >= '" & (Today.Date.AddMonths(-11)) & " 12:00:00 AM' And Invoices.OrderDate <= '" & Now() & "'"
            '*** Setting SQL statement for where clause to get total amount for that item from PurchasedItems table
            Dim mytable As DataTable
            ' SaleschartYear is used here, and the Compute filters below treat its InvoiceDate
            ' column as a month number, so this table's rows are keyed by month rather than by
            ' day.
            mytable = dbConnection.SaleschartYear(Where)

            Dim s As Date = Today.Date.AddMonths(-11)
            Dim m As Integer
            Dim d As String
            Dim ymd As Date = Today.Date.AddMonths(-11)
            Dim i As Integer = 0
            If mytable.Rows.Count > 0 Then
                ' Twelve month offsets from s. Run in March, the labels go April through March,
                ' and because each month number occurs once in the window, matching on the month
                ' alone does not mix years.
                For i = 0 To 11
                    ymd = s.AddMonths(i)
                    m = ymd.Month
                    ' MMMM gives the full month name in the current culture, and that name becomes
                    ' the point's argument.
                    d = ymd.ToString("MMMM")
                    ' Sums TOTAL for rows whose InvoiceDate equals the month number, for example 4
                    ' for April. A month without sales gives DBNull and gets a zero point.
                    value = mytable.Compute("Sum(TOTAL)", "InvoiceDate='" & m & "'")
                    If Not IsDBNull(value) Then
                        series5.Points.Add(New SeriesPoint((d), Format(value, "0.00")))
                    Else
                        series5.Points.Add(New SeriesPoint((d), "0.00"))
                    End If
                Next

            Else
                series5.Points.Add(New SeriesPoint(("No Data to show"), "0.00"))
                Exit Sub
            End If

            value = 0
            ' Run on the 15th of a March, this window starts on the 15th of April two years back
            ' and ends at 11:59 PM on the 14th of March a year back. That matches the first
            ' window's months one year earlier.
            Where = "Invoices.OrderDate >= '" & (Today.Date.AddYears(-2).AddMonths(1)) & " 12:00:00 AM' And Invoices.OrderDate <= '" & (Today.AddYears(-1).AddDays(-1)) & " 11:59:00 PM'"
            '*** Setting SQL statement for where clause to get total amount for that item from PurchasedItems table
            mytable = dbConnection.SaleschartYear(Where)

            ' Starts at the same month as the first series, so series5 and series6 points line up
            ' month by month.
            s = Today.Date.AddYears(-2).AddMonths(1)
            Dim m1 As Integer
            Dim d1 As String
            ymd = Today.Date.AddYears(-2).AddMonths(1)
            i = 0
            If mytable.Rows.Count > 0 Then
                For i = 0 To 11
                    ymd = s.AddMonths(i)
                    m1 = ymd.Month
                    d1 = ymd.ToString("MMMM")
                    ' Same month-number match as above, now against the earlier year's table.
                    value = mytable.Compute("Sum(TOTAL)", "InvoiceDate='" & m1 & "'")
                    If Not IsDBNull(value) Then
                        series6.Points.Add(New SeriesPoint((d1), Format(value, "0.00")))
                    Else
                        series6.Points.Add(New SeriesPoint((d1), "0.00"))
                    End If
                Next

            Else
                ' An empty earlier year leaves series5 filled, puts the placeholder in series6,
                ' and skips the styling below.
                series6.Points.Add(New SeriesPoint(("No Data to show"), "0.00"))
                Exit Sub
            End If
            ' Blue is the recent twelve months and red the year before, as in the weekly chart.
            Me.series5.View.Color = Color.Blue
            Me.series6.View.Color = Color.Red
            Me.ChartMonthly.Legend.Visible = True
            Me.ChartMonthly.Dock = DockStyle.Fill
        Catch ex As Exception
            ' No caption is given here, unlike the other two chart routines.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a message in the modal frmError form. ShowDialog blocks until the user closes it, so
    ''' Dispose runs only after the dialog is gone.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim frm As New frmError
        frm.message = ErrorMessage
        frm.Header = header
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
    End Sub


    ''' <summary>
    ''' Two-pass handler for the 5095 layout. The first pass, with FilterOpen False, loads the
    ''' layout and opens the city filter; the next pass, with FilterOpen True, clears the flag and
    ''' renders unless CancelReport is set. It does not change the command timeout that the loaded
    ''' layout carries.
    ''' </summary>
    Private Sub cust5095_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5095.Click
        Try
            If FilterOpen = False Then

                ' The busy check runs only on the first pass, before a new layout is loaded over a
                ' report that may still be rendering.
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' Loads the report named 5095 from CustomerReport.xml in the user's Documents
                ' folder. The second pass configures this loaded definition, so the load has to
                ' happen first.
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5095")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                ' b keeps the button that opened the filter, and its trimmed caption becomes the
                ' filter panel's title.
                b = cust5095
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            ' The flag is cleared before the cancel check, so after a cancelled filter the next
            ' click starts again at the first pass.
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            ' Connection string and city filter go onto the loaded layout just before rendering
            ' starts on BackgroundWorker1, off the UI thread.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ' RunWorkerAsync throws if the worker is still running a previous report. That error
            ' ends up here, along with load and connection failures.
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5096 layout, except that the layout is loaded on the second pass,
    ''' after the filter closes, rather than on the first.
    ''' </summary>
    Private Sub cust5096_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5096.Click
        Try


            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                ' Nothing is loaded on this pass, so C1Report1 still holds whatever layout it had
                ' while the filter is open.
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5096
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            ' Load comes before the DataSource settings, which then act on the freshly loaded 5096
            ' definition.
            C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5096")
            ' A very large command timeout keeps a slow report query from being cut off.
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two-pass flow for the 5097 layout, loaded on the first pass as in 5095, with the long
    ''' command timeout added on the second pass.
    ''' </summary>
    Private Sub cust5097_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5097.Click
        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5097")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5097
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If
            ' These settings act on the layout loaded by the first pass; nothing here reloads it.
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5160 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5160.Click

        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5160")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5160
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            ' Timeout, connection string and city filter are set in this order, all before the
            ' worker starts rendering.
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5161 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5161.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5161")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5161
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If
            ' As in 5160, the data source is configured on the second pass only, after the user
            ' has confirmed the filter.
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5162 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5162.Click
        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5162")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5162
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If
            ' The connection string is set before the timeout here, the reverse of 5160, and both
            ' are set before rendering starts.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5163 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5163.Click
        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5163")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5163
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If
            ' The city filter from FilterCustomerCity is read only now, so it reflects whatever
            ' the filter panel left there before this second pass.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = FilterCustomerCity
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5164 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5164.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5164")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5164
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = FilterCustomerCity

            ' Rendering runs on BackgroundWorker1, so this handler returns right away while the
            ' report builds.
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5167 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5167.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5167")
                Me.grpCustomerCity.Visible = True
                Me.showonlyFilter()
                FilterOpen = True
                b = cust5167
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            ' Clearing FilterOpen here means a later click on any label button starts a fresh
            ' first pass.
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If


            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = FilterCustomerCity

            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception

            ShowError(ex.Message, "Software Error")

        End Try


    End Sub

    ''' <summary>
    ''' Same two-pass flow for the 5196 layout, loaded on the first pass.
    ''' </summary>
    Private Sub cust5196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cust5196.Click
        Try

            If FilterOpen = False Then
                If C1Report1.IsBusy = True Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\CustomerReport.xml", "5196")
                Me.grpCustomerCity.Visible = True

                Me.showonlyFilter()
                FilterOpen = True
                b = cust5196
                Me.lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            End If
            FilterOpen = False
            If CancelReport Then
                Exit Sub
            End If

            ' Connection, timeout and city filter are applied to the 5196 definition loaded
            ' earlier, then the worker renders it.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999
            C1Report1.DataSource.Filter = FilterCustomerCity

            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try
    End Sub

End Class
