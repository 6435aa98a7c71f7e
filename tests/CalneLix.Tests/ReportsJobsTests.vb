Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The cash, time-clock and report jobs of the dashboard panels (and the registers' shift tile),
''' run through the screens' own handlers; dialogs are answered by a DialogCloser, the save-file
''' dialog with a file of the test's own.
''' </summary>
<Collection("Database")>
Public Class ReportsJobsTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly dialogs As New DialogCloser()
    Private ReadOnly saved As New Dictionary(Of String, Object)
    Private ReadOnly amounts As New Queue(Of String)
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "w29-" & Guid.NewGuid().ToString("N"))

    Public Sub New(db As Database)
        Me.db = db
        Directory.CreateDirectory(folder)
        For Each name In {"LicensedVersion", "TimeClockServer", "TimeClockEndDate", "RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        dialogs.No.AddRange({"open the file", "view the current", "send this file"})
        ' Amount dialogs (frmManualPrice) take the next amount; a Yes/No message box is answered as a frmError is.
        dialogs.OnOpen(Of frmManualPrice)(Function(f)
                                              f.txtAmount.Text = amounts.Dequeue()
                                              f.txtComment.Text = "TEST"
                                              f.DialogResult = DialogResult.OK
                                              Return False
                                          End Function)
        Dim box = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic)
        dialogs.OnOpen(Of Form)(Function(f)
                                    Dim text = CStr(box.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                    dialogs.Shown.Add(text)
                                    Return ClickButton(f, If(dialogs.No.Any(Function(n) text.Contains(n)), "No", "Yes"))
                                End Function, box)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function ClickButton(f As Form, text As String) As Boolean
        f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
        Return False
    End Function

    ''' <summary>The save-file dialog that opens next is answered with name in the test's folder, typed and saved.</summary>
    Private Function SaveAs(name As String) As String
        Dim file = Path.Combine(folder, name)
        Dim dialogForm = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic)
        dialogs.OnOpen(Of Form)(Function(f)
                                    Dim dialog = dialogForm.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                    Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                                    CType(field("fileNameComboBox"), ComboBox).Text = file
                                    CType(field("openSaveButton"), Button).PerformClick()
                                    Return False
                                End Function, dialogForm)
        Return file
    End Function

    Private Sub Sale(user As Integer, cash As Double, card As Double)
        db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, CreditCard, Change, Discount, ReturnAmount, Type, OnHold) VALUES (@u, GETDATE(), @t, 0, @t, @c, @k, 0, 0, 0, 'Sale', 0)",
                  New SqlParameter("@u", user), New SqlParameter("@t", cash + card), New SqlParameter("@c", cash), New SqlParameter("@k", card))
    End Sub

    ''' <summary>The reports panel with its report's two passes run (filter, then Run Report).</summary>
    Private Function RunReport(button As Func(Of ucReports, C1.Win.C1Ribbon.RibbonItem)) As ucReports
        Dim uc = Host(New ucReports With {.mainform = New MainScreen()})
        uc.Shown()
        Click(button(uc))
        Click(uc.rbtnSelectFilter)
        Dim worker = CType(GetType(ucReports).GetField("_BackgroundWorker1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uc), System.ComponentModel.BackgroundWorker)
        WaitWhile(Function() worker.IsBusy)
        Return uc
    End Function

    <Fact>
    Public Sub TheCashiersDrawerIsCountedAgainstTheShiftsCash()
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        Sale(1, 25, 0)
        Dim due As String = Nothing, counted As String = Nothing, twenties As Double
        dialogs.OnOpen(Of frmShiftBalance)(Function(f)
                                               due = f.txtTotalDue.Text
                                               f.txt20.Text = "1"
                                               f.txt5.Text = "1"
                                               counted = f.txtReportTotal.Text & If(f.txtReportTotal.BackColor = Color.LimeGreen, " balanced", "")
                                               f.cmdClose.PerformClick()
                                               twenties = f.twentiesT
                                               Return False
                                           End Function)
        Dim register As New CalneLix.tallebex.frmInvoiceClassic
        hosts.Add(register)
        register.Show()
        Application.DoEvents()
        ' The register's Shift Report tile, as a click on it raises it.
        GetType(DevExpress.XtraEditors.TileItem).GetMethod("OnItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(register.cmdShiftReport, {New DevExpress.XtraEditors.TileItemEventArgs(register.cmdShiftReport)})
        Assert.Empty(dialogs.Shown)
        Assert.Equal("25.00", due)
        Assert.Equal("25.00 balanced", counted)
        Assert.Equal(20.0, twenties)
    End Sub

    <Fact>
    Public Sub AClockedInUserGoesToLunchAndBackThenClocksOut()
        Dim uc = Host(New ucTimeCardPunch With {.ReturntoMain = False})
        uc.Shown()
        ' Each punch: the PIN on the keypad, then the button it shows.
        Dim punch = Sub(button As Control, caption As String)
                        For Each digit In "1234"
                            Click(uc.Controls.Find("btn" & digit, True)(0))
                        Next
                        Assert.True(button.Visible)
                        Assert.Equal(caption, button.Text)
                        Click(button)
                    End Sub
        punch(uc.cmdClock, "&Clock In")
        punch(uc.CmdLunch, "&Lunch Out")
        punch(uc.CmdLunch, "&Lunch In")
        punch(uc.cmdClock, "&Clock Out")
        Assert.Empty(dialogs.Shown)
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM TimeClock WHERE IDNumber = 1 AND time_LunchOut IS NOT NULL AND time_LunchIn IS NOT NULL AND time_timeout IS NOT NULL AND RegularHours IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub WhosInListsAnEmployeeUntilHeClocksOut()
        Dim punch = Host(New ucTimeCardPunch With {.ReturntoMain = False})
        punch.Shown()
        Dim clock = Sub()
                        For Each digit In "1234"
                            Click(punch.Controls.Find("btn" & digit, True)(0))
                        Next
                        Click(punch.cmdClock)
                    End Sub
        Dim main = Host(New ucTimeCardMain With {.mainform = New MainScreen()})
        main.Shown()
        ' The list refreshes on the panel's timer.
        Dim whosIn = Function()
                         main.GetType().GetMethod("TimerUpdate_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, {main, EventArgs.Empty})
                         Return main.C1TrueDBGrid2.RowCount
                     End Function
        clock()
        Assert.Equal(1, whosIn())
        clock()
        Assert.Equal(0, whosIn())
        Assert.Empty(dialogs.Shown)
        ' A tick on which the database fails shows its error, and the timer goes on.
        Dim connection = CalneLix.tallebex.dbConnection.SqlConn
        CalneLix.tallebex.dbConnection.SqlConn = New SqlConnection("Data Source=127.0.0.1,1;Connect Timeout=1")
        Try
            GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main.TimerUpdate, {EventArgs.Empty})
        Finally
            CalneLix.tallebex.dbConnection.SqlConn = connection
        End Try
        Assert.Single(dialogs.Shown)
        Assert.True(main.TimerUpdate.Enabled)
    End Sub

    <Fact>
    Public Sub TimeCardsSearchedWithNoPayPeriodStopAtTheMessage()
        Dim uc = Host(New ucTimeCardMain With {.mainform = New MainScreen()})
        uc.Shown()
        uc.cmboPeriod.SelectedIndex = -1
        Click(uc.cmdSearch)
        Assert.Equal({"No Dates Selected"}, dialogs.Shown)
    End Sub

    <Fact>
    Public Sub TheYearToDateTileShowsThisYearsSales()
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        Sale(3, 0, 25)
        Dim total = CDec(db.Scalar("SELECT SUM(OrderTotal) FROM Invoices WHERE Type = 'Sale' AND OnHold = 0"))
        Dim main As New MainScreen()
        ' The program shows the main screen before its worker runs, and the worker hands the tiles to the screen's thread.
        Dim handle = main.Handle
        main.BackgroundWorker1.RunWorkerAsync()
        WaitWhile(Function() main.BackgroundWorker1.IsBusy)
        Assert.Equal("<size=14>" & total.ToString("0.00") & "</size>", main.TileReports.Frames(1).Elements(1).Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub TheDashboardOfTheFirstAndThirdYearsTurnsOnTheSecondAndShowsTheFirstYearsSales()
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, OnHand, DepartmentID) VALUES ('DASH1', 'Lamp oil', 4, 10, 'Hardware')")
        Dim invoice = db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderTotal, Cash, Type, OnHold) VALUES (1, @d, 8, 8, 'Sale', 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@d", New Date(Date.Today.Year - 2, 6, 1)))
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'DASH1', 2, 4)", New SqlParameter("@i", invoice))
        Dim uc = Host(New ucDashBoard With {.mainform = New MainScreen()})
        uc.Shown()
        ' The third year is on when the panel opens; the first is turned on with it while that load still runs.
        uc.Chkyr1.Checked = True
        WaitFor(uc)
        Assert.True(uc.Chkyr2.Checked)
        Dim pivot = CType(uc.Controls.Find("pivotGridControl", True)(0), DevExpress.XtraPivotGrid.PivotGridControl)
        Assert.Contains(CType(pivot.DataSource, DataTable).Rows.Cast(Of DataRow)(), Function(r) CDate(r("OrderDate")).Year = Date.Today.Year - 2)
    End Sub

    <Fact>
    Public Sub ThePayPeriodRollsOverOnTheTimeClockServerOnceItsEndHasPassed()
        CalneLix.My.MySettings.Default.TimeClockServer = True
        CalneLix.My.MySettings.Default.TimeClockEndDate = Date.Today.AddDays(-2)
        Dim main As New MainScreen()
        ' The program shows the main screen before its worker runs, and the worker hands the tiles to the screen's thread.
        Dim handle = main.Handle
        main.BackgroundWorker1.RunWorkerAsync()
        WaitWhile(Function() main.BackgroundWorker1.IsBusy)
        Assert.Equal(Date.Today.AddDays(13), CalneLix.My.MySettings.Default.TimeClockEndDate)
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM ReportDates WHERE StartDate = @s AND EndDate = @e", New SqlParameter("@s", Date.Today.AddDays(-1)), New SqlParameter("@e", Date.Today.AddDays(13)))))
        main.Dispose()
    End Sub
    <Fact>
    Public Sub TheDayReportOfEveryCashierIsPreviewedTurnedToLandscapeAndExported()
        Sale(2, 0, 31.25)
        Sale(3, 0, 12.5)
        Dim uc = RunReport(Function(r) r.CloseDay)
        Assert.True(uc.C1PrintPreviewControl1.PreviewPane.Pages.Count > 0)
        Click(uc.rbtnPageLandscape2)
        Assert.Equal(C1.C1Report.OrientationEnum.Landscape, uc.C1Report1.Layout.Orientation)
        Click(uc.rbtnZoom50)
        Click(uc.rbtnLastPage)
        Assert.Equal(0.5, uc.C1PrintPreviewControl1.PreviewPane.ZoomFactor)
        Assert.Equal(CStr(uc.C1PrintPreviewControl1.PreviewPane.Pages.Count), uc.rebPageNo.Text)
        ' Print and page setup open the print dialog; with no printer installed here it is cancelled.
        Dim printDialogs = 0
        dialogs.OnOpen(Of Form)(Function(f)
                                    printDialogs += 1
                                    Return ClickButton(f, "Cancel")
                                End Function, GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic))
        Click(uc.rbtnPreviewPrint)
        Click(uc.rbtnPageSetup2)
        Assert.Equal(2, printDialogs)
        ' The day's gross sales: both cashiers' sales and those the other tests of this class made.
        Dim gross = CDec(db.Scalar("SELECT SUM(OrderTotal) FROM Invoices")).ToString("0.##")
        For Each export In {(uc.rbtnExportPdf, "day.pdf", "%PDF"), (uc.rbtnExportXlsx, "day.xlsx", gross), (uc.rbtnExportHtml, "day.html", "<html"), (uc.rbtnExportText, "day.txt", "Day Report")}
            Dim file = SaveAs(export.Item2)
            Click(export.Item1)
            If file.EndsWith(".xlsx") Then
                Using xlsx = IO.Compression.ZipFile.OpenRead(file), sheet As New IO.StreamReader(xlsx.GetEntry("xl/worksheets/sheet1.xml").Open())
                    Assert.Contains(export.Item3, sheet.ReadToEnd())
                End Using
                Continue For
            End If
            Assert.Contains(export.Item3, IO.File.ReadAllText(file))
        Next
        Assert.Equal({"Would you like to open the file?"}, dialogs.Shown.Distinct())
    End Sub
    <Fact>
    Public Sub TheMSAFileHoldsTheStoreTheItemsAndTheCustomersPurchasesAndTheWICFileTheSerials()
        CalneLix.My.MySettings.Default.LicensedVersion = 3
        db.Scalar("UPDATE LocationInfo SET VendorID = 'VX77', ContactNumber = '5550100123'")
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, OnHand, MSA) VALUES ('MSA1', 'Cigars', 7.5, 40, 1)")
        Dim customer = db.Scalar("INSERT INTO Customers (CompanyName, MSA) VALUES ('Corner Shop', 1); SELECT SCOPE_IDENTITY()")
        Dim invoice = db.Scalar("INSERT INTO Invoices (UserID, CustomerID, OrderDate, OrderTotal, Cash, Type, OnHold, WIC, WicSerial) VALUES (1, @c, GETDATE(), 15, 0, 'Sale', 0, 1, 'WX1'); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", customer))
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'MSA1', 2, 7.5)", New SqlParameter("@i", invoice))
        RunReport(Function(r) r.InventoryMSA_New)
        Dim msa = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "DraleVik Corp", "MSA")
        Dim lines = IO.File.ReadAllLines(Directory.GetFiles(msa, "*TO*.txt").Single())
        Assert.Equal({"HID", "BID", "SID", "PUR", "TOT"}, lines.Select(Function(l) l.Substring(0, 3)))
        Assert.StartsWith("HIDVX77TOB", lines(0))
        Assert.Contains("Corner Shop", lines(2))
        Assert.EndsWith("00000000002002" & "00000015.00", lines(3))
        ' The WIC file of the same dates takes the same name.
        RunReport(Function(r) r.WIC)
        Assert.Equal({"MVWIX", "HVX77", "DWX1", "T0000001"}, IO.File.ReadAllLines(Directory.GetFiles(msa, "*TO*.txt").Single()))
        Assert.Equal({"Would you like to view the current MSA File...", "Are you Ready to send the file now...", "Would you like to view the current WIC File...", " Would you like to send this file now?"}, dialogs.Shown)
    End Sub
    <Fact>
    Public Sub CashToACashierAPaidOutAndALoanAreRecordedThenDeleted()
        Dim uc = Host(New ucBank With {.mainform = New MainScreen()})
        uc.Shown()
        uc.CmboUser.SelectedIndex = 0
        Dim cashier = New SqlParameter("@c", uc.CmboUser.Columns.Item(0).Text)
        For Each amount In {"40", "12.5", "30"}
            amounts.Enqueue(amount)
        Next
        For Each button In {(uc.cmdCashtocashier, uc.cmdAddCashierto), (uc.cmdPaidOut, uc.cmdAddPaidOut), (uc.cmdCashfromOther, uc.cmdAddCashLoan)}
            Click(button.Item1)
            Click(button.Item2)
        Next
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Bank WHERE CashToCasheir = 40 AND CashierID = @c", cashier)))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Bank WHERE PaidOutAmount = 12.5 AND PaidOutTO = 'TEST'")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Bank WHERE CashLoanFromOther = 30 AND CashLoanFromOtherDescription = 'TEST'")))
        ' Each tab deletes its grid's row once its question is answered Yes.
        For Each button In {(uc.cmdCashtocashier, uc.cmdDelteCashierTo), (uc.cmdPaidOut, uc.cmdDeletePaidOut)}
            Click(button.Item1)
            Click(button.Item2)
        Next
        Assert.Equal(30D, CDec(db.Scalar("SELECT SUM(CashLoanFromOther) FROM Bank WHERE CashToCasheir + PaidOutAmount = 0")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Bank")))
        Assert.Equal({"Are you sure you want to delete this?"}, dialogs.Shown.Distinct())
    End Sub
    <Fact>
    Public Sub F11OpensTheReconciliationPageWhoseRunRecordsTheDayForTheBankReport()
        Dim uc = Host(New ucBank With {.mainform = New MainScreen()})
        uc.Shown()
        ' F11 pressed while one of the panel's controls has the focus.
        Dim key = Message.Create(uc.CmboUser.Handle, &H100, New IntPtr(Keys.F11), IntPtr.Zero)
        uc.CmboUser.PreProcessMessage(key)
        Assert.Same(uc.TabPageManual, uc.C1DockingTab1.SelectedTab)
        Dim before = CInt(db.Scalar("SELECT COUNT(*) FROM Bank_Recon"))
        Click(uc.C1Button1)
        Assert.Equal(before + 1, CInt(db.Scalar("SELECT COUNT(*) FROM Bank_Recon")))
        Dim ending = CDec(db.Scalar("SELECT EndingCash FROM Bank_Recon WHERE ID = (SELECT MAX(ID) FROM Bank_Recon)"))
        Click(uc.cmdReport)
        uc.cmboReconDate.SelectedIndex = uc.cmboReconDate.Items.Count - 1
        Click(uc.cmdPrint)
        Dim file = Path.Combine(folder, "recon.txt")
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Assert.Contains(ending.ToString("0.00"), IO.File.ReadAllText(file))
        Assert.Empty(dialogs.Shown)
        ' The other reconciliation test of this class begins with no reconciliation of its own day.
        db.Scalar("DELETE FROM Bank_Recon")
    End Sub

    <Fact>
    Public Sub TodaysSettledBatchIsFoundAndACardReceiptExported()
        db.Scalar("INSERT INTO MercuryBatch (DateTime, MerchantID, BatchNO, BatchItemCount, NetBatchTotal) VALUES (GETDATE(), 'M1', '17', '3', 55.5)")
        Dim invoice = db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderTotal, CreditCard, Type, OnHold) VALUES (1, GETDATE(), 9.75, 9.75, 'Sale', 0); SELECT SCOPE_IDENTITY()")
        db.Scalar("INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice) VALUES (@i, 'CARDITEM', 1, 9.75); INSERT INTO CreditCard (InvoiceID, CardNumber, PurchaseAmount, OrderDate, BillingInvoice) VALUES (@i, '4321', 9.75, GETDATE(), 0)", New SqlParameter("@i", invoice))
        Dim uc = Host(New ucCreditCardBatch With {.mainform = New MainScreen()})
        uc.Shown()
        uc.RibbonTabBatch.Selected = True
        uc.cmborangedates1.Text = "Today"
        Click(uc.cmdBatchSearch)
        uc.RibbonTabCredit.Selected = True
        Click(uc.cmdcreditSearch)
        Click(uc.cmdPrintReceipt)
        Dim file = SaveAs("receipt.txt")
        Click(uc.rbtnExportText)
        Assert.Contains("CARDITEM", IO.File.ReadAllText(file))
        Assert.Equal({"Would you like to open the file?"}, dialogs.Shown)
    End Sub
    <Fact>
    Public Sub CashAddedToAPreviousDayChangesItsReconciliationAndShowsOnItsBankReport()
        Dim yesterday = New SqlParameter("@d", Date.Today.AddDays(-1))
        db.Scalar("INSERT INTO Bank_Recon (ReconDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime) VALUES (@d, 0, 100, @d, @e)", yesterday, New SqlParameter("@e", Date.Today.AddSeconds(-1)))
        Dim uc = Host(New ucBank With {.mainform = New MainScreen()})
        uc.Shown()
        uc.CmboUser.SelectedIndex = 0
        uc.MonthCalendar1.SetDate(Date.Today.AddDays(-1))
        uc.MonthCalendar2.SetDate(Date.Today.AddDays(-1))
        amounts.Enqueue("60.25")
        amounts.Enqueue("15.5")
        ' Add Previous: cash from the bank, then a paid-out, on the day picked.
        For Each button In {uc.Button4, uc.C1Button3, uc.Button5, uc.C1Button4}
            Click(button)
        Next
        Assert.Equal(144.75D, CDec(db.Scalar("SELECT EndingCash FROM Bank_Recon")))
        Assert.Equal("144.75", uc.txtTodayCashBalance.Text)
        ' The reports page lists the reconciliation; Search previews its bank report.
        Click(uc.cmdReport)
        uc.cmboReconDate.SelectedIndex = 0
        Click(uc.cmdPrint)
        Dim file = Path.Combine(folder, "bank.txt")
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Dim text = IO.File.ReadAllText(file)
        Assert.Contains("60.25", text)
        Assert.Contains("15.5", text)
        Assert.Contains("144.75", text)
        ' On a day-first machine (en-GB) the same goes to the day picked, a 13th, and to its report.
        Dim day = New Date(Date.Today.Year - 1, 1, 13)
        db.Scalar("INSERT INTO Bank_Recon (ReconDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime) VALUES (@d, 0, 100, @d, @e)", New SqlParameter("@d", day), New SqlParameter("@e", day.AddDays(1).AddSeconds(-1)))
        uc.MonthCalendar1.SetDate(day)
        uc.MonthCalendar2.SetDate(day)
        amounts.Enqueue("7.25")
        amounts.Enqueue("3.5")
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            For Each button In {uc.Button4, uc.C1Button3, uc.Button5, uc.C1Button4, uc.cmdReport}
                Click(button)
            Next
            uc.cmboReconDate.SelectedIndex = uc.cmboReconDate.Items.Count - 1
            Click(uc.cmdPrint)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal("103.75", uc.txtTodayCashBalance.Text)
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Assert.Contains("7.25", IO.File.ReadAllText(file))
        Assert.Empty(dialogs.Shown)
    End Sub
    <Fact>
    Public Sub TheReconciliationTakesTheChangeGivenBackOffTheCashTaken()
        ' The last reconciliation ended ten days ago; then a 15.00 sale was paid with 20.00, 5.00 given back.
        Dim ended = Date.Today.AddDays(-10).AddHours(3)
        db.Scalar("INSERT INTO Bank_Recon (ReconDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime) VALUES (@d, 0, 0, @d, @e)", New SqlParameter("@d", ended.Date), New SqlParameter("@e", ended))
        db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, Change, Discount, ReturnAmount, Type, OnHold) VALUES (1, @o, 15, 0, 15, 20, 5, 0, 0, 'Sale', 0)", New SqlParameter("@o", ended.AddMinutes(1)))
        Dim uc = Host(New ucBank With {.mainform = New MainScreen()})
        uc.TabPageManual.Show()
        uc.DateTimePicker1.Value = ended.AddMinutes(10)
        uc.DateTimePicker2.Value = ended.AddMinutes(10)
        Click(uc.C1Button1)
        Dim ending = CDec(db.Scalar("SELECT EndingCash FROM Bank_Recon WHERE ID = (SELECT MAX(ID) FROM Bank_Recon)"))
        db.Scalar("DELETE FROM Bank_Recon; DELETE FROM Invoices WHERE OrderDate = @o", New SqlParameter("@o", ended.AddMinutes(1)))
        Assert.Equal(15D, ending)
        ' On a day-first machine (en-GB) the window holds the same rows: one ended on a 13th, then 40.00 from the bank and the same sale.
        ended = New Date(Date.Today.Year - 1, 1, 13, 3, 0, 0)
        db.Scalar("INSERT INTO Bank_Recon (ReconDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime) VALUES (@d, 0, 0, @d, @e); INSERT INTO Bank (Date, CashFromBank, CashLoanFromOther, PaidOutAmount) VALUES (@o, 40, 0, 0); " &
                  "INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, Change, Discount, ReturnAmount, Type, OnHold) VALUES (1, @o, 15, 0, 15, 20, 5, 0, 0, 'Sale', 0)", New SqlParameter("@d", ended.Date), New SqlParameter("@e", ended), New SqlParameter("@o", ended.AddMinutes(1)))
        uc.DateTimePicker1.Value = ended.AddMinutes(10)
        uc.DateTimePicker2.Value = ended.AddMinutes(10)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Click(uc.C1Button1)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ending = CDec(db.Scalar("SELECT EndingCash FROM Bank_Recon WHERE ID = (SELECT MAX(ID) FROM Bank_Recon)"))
        db.Scalar("DELETE FROM Bank_Recon; DELETE FROM Bank WHERE Date = @o; DELETE FROM Invoices WHERE OrderDate = @o", New SqlParameter("@o", ended.AddMinutes(1)))
        Assert.Equal(55D, ending)
    End Sub
End Class
