Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The Reports panel as MainScreen opens it: each report button's first click opens the filter,
''' Run Report (rbtnSelectFilter) replays it and the preview shows the rows. Needs the report
''' definitions under the documents folder (the start step copies 003_CalneLix/src/Reports there).
''' </summary>
<Collection("Database")>
Public Class ReportsTests
    Private ReadOnly db As Database
    Private ReadOnly errors As New List(Of String)

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    ''' <summary>Opens the panel as TileReports_ItemClick does; frmError dialogs are answered and their messages kept.</summary>
    Private Function OpenReports() As ucReports
        Dim host As New Form With {.Size = New Size(1200, 800)}
        Dim uc As New ucReports With {.Dock = DockStyle.Fill, .mainform = New MainScreen(), .LoadGraphs = True}
        host.Controls.Add(uc)
        host.Show()
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of frmError)().ToList()
                                        errors.Add(f.message)
                                        f.Result = False
                                        f.Close()
                                    Next
                                End Sub
        answer.Start()
        uc.Shown()
        Dim until = Date.Now.AddSeconds(30)
        Do While uc.LoadGraphs AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        WaitFor(uc)
        Return uc
    End Function

    Private Shared Sub WaitFor(uc As ucReports)
        Dim until = Date.Now.AddSeconds(30)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop While uc.BackgroundWorker1.IsBusy AndAlso Date.Now < until
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a ribbon button the way the filter replay does (its OnClick).</summary>
    Private Shared Sub Click(item As C1.Win.C1Ribbon.RibbonItem)
        item.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Both passes of a report button; returns the text of the rendered report.</summary>
    Private Function Run(uc As ucReports, button As C1.Win.C1Ribbon.RibbonItem, Optional chooseFilter As Action = Nothing) As String
        Click(button)
        chooseFilter?.Invoke()
        Click(uc.rbtnSelectFilter)
        WaitFor(uc)
        Dim file = Path.GetTempFileName()
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Return IO.File.ReadAllText(file)
    End Function

    <Fact>
    Public Sub ShiftReportShowsTheCashiersSaleOfTheDay()
        Dim id = db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, Discount, ReturnAmount, Type, OnHold) VALUES (1, GETDATE(), 10, 0.85, 10.85, 10.85, 0, 0, 'Sale', 0); SELECT SCOPE_IDENTITY()")
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice, DeptID) VALUES (@id, 'TESTPLU', 2, 5, 'GROCERY')", New SqlParameter("@id", id))
        Dim uc = OpenReports()
        Dim text = Run(uc, uc.ShiftReport, Sub() uc.cmboUser.SelectedIndex = uc.UsersBindingSource.Find("IDNumber", 1))
        Assert.Empty(errors)
        Assert.Contains("Shift Report", text)
        Assert.Contains("10.85", text)
        Assert.Contains("GROCERY", text)
        Assert.True(uc.C1PrintPreviewControl1.PreviewPane.Pages.Count > 0)
    End Sub

    <Fact>
    Public Sub OneReportOfEachDefinitionFileRendersWithItsFilters()
        CalneLix.My.MySettings.Default.LicensedVersion = 2
        Dim uc = OpenReports()
        Try
        For Each button In New C1.Win.C1Ribbon.RibbonItem() {uc.custsalesbyCustomer, uc.FinanSnapshot, uc.CloseDay, uc.deptSales, uc.PricePromoBatch,
                                                             uc.inventoryOnHand, uc.ListVendor, uc.PLUZeroMovement, uc.hourlysales, uc.Canceled}
            Dim text = Run(uc, button)
            Assert.True(errors.Count = 0, button.Text & ": " & String.Join("; ", errors))
            Assert.Contains("row(s)", text)
            Assert.DoesNotContain("filter not applied", text)
        Next
        Finally
            CalneLix.My.MySettings.Default.LicensedVersion = 1
        End Try
    End Sub
End Class
