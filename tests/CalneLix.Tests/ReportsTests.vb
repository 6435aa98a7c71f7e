Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The Reports and Dash Board panels as MainScreen opens them: each report button's first click opens
''' the filter, Run Report (rbtnSelectFilter) replays it and the preview shows the rows; the charts and
''' the dashboard show the sales. Needs the report definitions under the documents folder (the start
''' step copies CalneLix/src/Reports there).
''' </summary>
<Collection("Database")>
Public Class ReportsTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly errors As New List(Of String)
    Private ReadOnly host As New Form With {.Size = New Size(1200, 800)}
    Private ReadOnly answer As New Timer With {.Interval = 50}

    ''' <summary>frmError dialogs are answered and their messages kept.</summary>
    Public Sub New(db As Database)
        Me.db = db
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmError)().ToList()
                                        errors.Add(f.message)
                                        f.Result = False
                                        f.Close()
                                    Next
                                End Sub
        answer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answer.Dispose()
        host.Dispose()
    End Sub

    ''' <summary>Shows a panel filling a form, as its dashboard tile does.</summary>
    Private Sub Open(uc As UserControl)
        uc.Dock = DockStyle.Fill
        host.Controls.Add(uc)
        host.Show()
    End Sub

    ''' <summary>Opens the panel as TileReports_ItemClick does and waits for its charts.</summary>
    Private Function OpenReports() As ucReports
        Dim uc As New ucReports With {.mainform = New MainScreen(), .LoadGraphs = True}
        Open(uc)
        uc.Shown()
        WaitFor(uc, Function() uc.LoadGraphs)
        Return uc
    End Function

    ''' <summary>Both passes of a report button (Run Report when its filter opened); returns the text of the rendered report.</summary>
    Private Function Run(uc As ucReports, button As C1.Win.C1Ribbon.RibbonItem, Optional chooseFilter As Action = Nothing) As String
        Click(button)
        chooseFilter?.Invoke()
        If uc.RibbonTab5.Visible Then Click(uc.rbtnSelectFilter)
        WaitFor(uc)
        Dim file = Path.GetTempFileName()
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Return IO.File.ReadAllText(file)
    End Function

    ''' <summary>A card sale today of an item of a department of its own (the charts and the dashboard join Inventory).</summary>
    Private Sub SaleOf(dept As String, total As Double)
        db.Scalar("INSERT INTO Department (Name) VALUES (@d); INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price) VALUES (@d, @d, @d, @t)", New SqlParameter("@d", dept), New SqlParameter("@t", total))
        Dim id = db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, CreditCard, Change, Discount, ReturnAmount, Type, OnHold) VALUES (1, GETDATE(), @t, 0, @t, 0, @t, 0, 0, 0, 'Sale', 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", total))
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice, DeptID) VALUES (@id, @d, 1, @t, @d)", New SqlParameter("@id", id), New SqlParameter("@d", dept), New SqlParameter("@t", total))
    End Sub

    <Fact>
    Public Sub ShiftReportShowsTheCashiersSaleOfTheDay()
        SaleOf("SHIFTDEPT", 10.85)
        ' With a second user the filter shows the first, the manager, without a pick.
        db.Scalar("INSERT INTO Users (Name, Level, Terminated, Locked, AttemptLogin) VALUES ('Shift clerk', '2', 0, 0, 0)")
        Dim uc = OpenReports()
        Dim text = Run(uc, uc.ShiftReport)
        db.Scalar("DELETE FROM Users WHERE Name = 'Shift clerk'")
        Assert.Empty(errors)
        Assert.Contains("Shift Report", text)
        Assert.Contains("User: Manager", text)
        Assert.Contains("10.85", text)
        Assert.Contains("SHIFTDEPT", text)
        Assert.True(uc.C1PrintPreviewControl1.PreviewPane.Pages.Count > 0)
    End Sub

    <Fact>
    Public Sub OneReportOfEachDefinitionFileRendersWithItsFilters()
        CalneLix.My.MySettings.Default.LicensedVersion = 2
        Dim uc = OpenReports()
        Try
            ' Customer Balances renders at once; the split-button report after it still renders its own.
            For Each t In {(uc.custsalesbyCustomer, "custTotalSalesbyCustomer"), (uc.FinanSnapshot, "FinancialSnapshot"),
                           (uc.deptSales, "DepartmentSales"), (uc.PricePromoBatch, "PromoBatch"), (uc.inventoryOnHand, "OnHand"), (uc.ListVendor, "VendorList"),
                           (uc.PLUZeroMovement, "ZeroMovement"), (uc.hourlysales, "HourlySales"), (uc.Canceled, "CanceledItems"), (uc.Removeditems, "Removeditems"),
                           (CType(uc.custbalances, C1.Win.C1Ribbon.RibbonItem), "custBalances"), (uc.finanTaxSum, "TaxSummary")}
                Dim text = Run(uc, t.Item1)
                Assert.True(errors.Count = 0, t.Item1.Text & ": " & String.Join("; ", errors))
                Assert.StartsWith(t.Item2 & vbCrLf, text)
                Assert.Contains("row(s)", text)
                Assert.DoesNotContain("filter not applied", text)
            Next
        Finally
            CalneLix.My.MySettings.Default.LicensedVersion = 1
        End Try
    End Sub

    <Fact>
    Public Sub TheInvoiceAndTaxReportsListTheDaysSaleAndEachLabelSheetShowsItsOwnFilter()
        SaleOf("INVREPDEPT", 12.34)
        CalneLix.My.MySettings.Default.LicensedVersion = 3
        Dim uc = OpenReports()
        Try
            Assert.Contains("12.34", Run(uc, uc.InvoiceReport))
            ' The tax summary's total part runs its own query over the same days.
            Dim tax = Run(uc, uc.finanTaxSum)
            Assert.Contains("Invoices", tax.Substring(tax.IndexOf("-- subTaxTotal --")))
            ' Each label sheet opens its filter first, so the next sheet runs its own report.
            Assert.StartsWith("5162" & vbCrLf, Run(uc, uc.cust5162))
            Assert.StartsWith("5163" & vbCrLf, Run(uc, uc.cust5163))
            Assert.Empty(errors)
        Finally
            CalneLix.My.MySettings.Default.LicensedVersion = 1
        End Try
    End Sub

    <Fact>
    Public Sub TheReportsChartShowsTheDaysSalesByDepartment()
        SaleOf("CHARTDEPT", 12)
        SaleOf("JOE'S DEPT", 5)
        Dim uc = OpenReports()
        Dim chart = CType(uc.Controls.Find("ChartDepartment", True)(0), DevExpress.XtraCharts.ChartControl)
        WaitFor(uc, Function() chart.Series.Count = 0)
        Dim point = chart.Series(0).Points.Cast(Of DevExpress.XtraCharts.SeriesPoint)().Single(Function(p) p.Argument = "CHARTDEPT")
        Assert.Equal(12.0, point.Values(0))
        ' A name with an apostrophe gets its point too.
        Assert.Equal(5.0, chart.Series(0).Points.Cast(Of DevExpress.XtraCharts.SeriesPoint)().Single(Function(p) p.Argument = "JOE'S DEPT").Values(0))
        Assert.Empty(errors)
    End Sub

    ''' <summary>Each chart is drawn again once the panel's timer has given it its series, so none stays blank.</summary>
    <Fact>
    Public Sub TheReportsChartsAreDrawnWithTheirSeriesOnTheFirstOpening()
        Dim uc As New ucReports With {.mainform = New MainScreen(), .LoadGraphs = True}
        Dim drawnWith As New Dictionary(Of String, Integer)
        For Each name In {"ChartDepartment", "ChartWeekly", "ChartMonthly"}
            Dim chart = CType(uc.Controls.Find(name, True)(0), DevExpress.XtraCharts.ChartControl)
            drawnWith(name) = 0
            AddHandler chart.Invalidated, Sub() drawnWith(name) = chart.Series.Count
        Next
        Open(uc)
        uc.Shown()
        WaitFor(uc, Function() uc.TimerLoadGraphs.Enabled)
        Assert.Equal({1, 2, 2}, drawnWith.Values.ToArray())
    End Sub

    <Fact>
    Public Sub TheDashboardShowsThisYearsSalesByDepartment()
        SaleOf("DASHDEPT", 7.5)
        Dim uc As New ucDashBoard With {.mainform = New MainScreen()}
        Open(uc)
        uc.Shown()
        WaitFor(uc)
        Dim grid = CType(uc.Controls.Find("pivotGridControl", True)(0), DataGridView)
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "DASHDEPT")
        Assert.Equal(7.5, CDbl(row.Cells("Grand Total").Value))
        Assert.Empty(errors)
        ' A load that can't reach the database shows its error instead of binding the chart to the old data.
        Dim conn = CalneLix.tallebex.dbConnection.SqlConn
        CalneLix.tallebex.dbConnection.SqlConn = New SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=sa")
        Try
            uc.Chkyr2.Checked = Not uc.Chkyr2.Checked
            WaitFor(uc)
        Finally
            CalneLix.tallebex.dbConnection.SqlConn = conn
        End Try
        Assert.NotEmpty(errors)
        ' Once the database answers again, the next load is shown.
        SaleOf("DASHLATER", 2.5)
        uc.Chkyr2.Checked = Not uc.Chkyr2.Checked
        WaitFor(uc)
        Assert.Contains(grid.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = "DASHLATER")
    End Sub

    <Fact>
    Public Sub TheTimeCardReportShowsThePunchesOfThePeriod()
        ' A period that a day-first culture writes as 10/03/2024 - 20/03/2024.
        Dim march = CalneLix.tallebex.dbConnection.NewReportDates(#3/10/2024#, #3/20/2024#)
        db.Scalar("INSERT INTO TimeClock (IDNumber, date_timein, time_timein, time_timeout) VALUES (1, @d, @d, @o)", New SqlParameter("@d", #3/15/2024 8:00AM#), New SqlParameter("@o", #3/15/2024 4:00PM#))
        Dim period = CalneLix.tallebex.dbConnection.NewReportDates(Date.Today.AddDays(-7), Date.Today.AddDays(7))
        db.Scalar("INSERT INTO TimeClock (IDNumber, date_timein, time_timein, time_timeout) VALUES (1, @d, @d, @o)", New SqlParameter("@d", Date.Today.AddHours(8)), New SqlParameter("@o", Date.Today.AddHours(16)))
        Dim uc As New ucTimeCardMain With {.mainform = New MainScreen()}
        Open(uc)
        uc.Shown()
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage3
        uc.cmboPeriod.SelectedIndex = uc.ReportDatesBindingSource.Find("Id", period)
        uc.MetroTabControl1.SelectedTab = uc.MetroTabPage4
        Application.DoEvents()
        uc.cmdPreviewReport.PerformClick()
        Dim file = Path.GetTempFileName()
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Dim text = IO.File.ReadAllText(file)
        Assert.Empty(errors)
        Assert.Contains("Manager", text)
        Assert.Contains(Date.Today.AddHours(16).ToString("g"), text)
        ' Under a day-first culture (en-GB) the period's punch shows too.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            uc.MetroTabControl1.SelectedTab = uc.MetroTabPage3
            uc.cmboPeriod.SelectedIndex = uc.ReportDatesBindingSource.Find("Id", march)
            uc.MetroTabControl1.SelectedTab = uc.MetroTabPage4
            Application.DoEvents()
            uc.cmdPreviewReport.PerformClick()
            uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
            Assert.Contains(#3/15/2024 4:00PM#.ToString("g"), IO.File.ReadAllText(file))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Empty(errors)
    End Sub
End Class
