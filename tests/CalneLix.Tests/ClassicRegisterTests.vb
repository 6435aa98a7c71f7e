Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' The classic register as the Register tile opens it (RegisterSetupClassicMode on), driven through
''' its keys; its modal dialogs are answered by a timer, as a cashier would.
''' </summary>
<Collection("Database")>
Public Class ClassicRegisterTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly saved As New Dictionary(Of String, Object)
    Private ReadOnly timers As New List(Of Timer)
    Private ReadOnly openBefore As New List(Of Form)

    Public Sub New(db As Database)
        Me.db = db
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        For Each name In {"RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword", "UseReasonCodes"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        db.Scalar("IF NOT EXISTS (SELECT * FROM TaxInfo WHERE IDNumber = 1) INSERT INTO TaxInfo (IDNumber, TaxName, Value, TypePercent) VALUES (1, 'State', 8.25, 1)")
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Grocery') INSERT INTO Department (Name, AgeVerify, [Tax Rate1]) VALUES ('Grocery', 0, '1')")
        db.Scalar("IF NOT EXISTS (SELECT * FROM MixAndMatch WHERE Id = 1) INSERT INTO MixAndMatch (Description, Qty, Price) VALUES ('2 for 3.00', 2, 3)")
        db.Scalar("IF NOT EXISTS (SELECT * FROM ReasonCodes) INSERT INTO ReasonCodes (Reason) VALUES ('Damaged')")
        AddItem("12", "Soda", 1.99, True, False)
        AddItem("31", "Chips A", 2.5, False, True)
        AddItem("32", "Chips B", 2.5, False, True)
    End Sub

    ''' <summary>Stops the answering timers, disposes the forms a test left open and puts the settings back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each tm In timers
            tm.Dispose()
        Next
        For Each frm In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            frm.Dispose()
        Next
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
    End Sub

    Private Sub AddItem(upc As String, name As String, price As Double, taxed As Boolean, mix As Boolean)
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = @UPC) INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, MixandMatchID, FoodStamp, Scale) VALUES (@UPC, @Name, 'Grocery', @Price, 1, @Taxed, 0, @Mix, @MixID, 0, 0)",
                  New SqlParameter("@UPC", upc), New SqlParameter("@Name", name), New SqlParameter("@Price", price), New SqlParameter("@Taxed", taxed), New SqlParameter("@Mix", mix), New SqlParameter("@MixID", If(mix, "1", "")))
    End Sub

    ''' <summary>Opens the register the way MainScreen's Register tile does (shown, so it loads).</summary>
    Private Function OpenRegister() As frmInvoiceClassic
        Dim f As New frmInvoiceClassic
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Answers the modal dialog of type T once act returns True, while the code waits on it.</summary>
    Private Sub Answer(Of T As Form)(act As Func(Of T, Boolean))
        Dim tm As New Timer With {.Interval = 300}
        timers.Add(tm)
        AddHandler tm.Tick, Sub()
                                For Each frm As Form In Application.OpenForms
                                    If TypeOf frm Is T AndAlso frm.Visible AndAlso act(CType(frm, T)) Then
                                        tm.Stop()
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    Private Function Key(f As frmInvoiceClassic, text As String) As frmInvoiceClassic
        Dim pad() As Button = {f.btn0, f.btn1, f.btn2, f.btn3, f.btn4, f.btn5, f.btn6, f.btn7, f.btn8, f.btn9}
        For Each c As Char In text
            pad(AscW(c) - AscW("0"c)).PerformClick()
        Next
        f.cmdTouch.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub NumberPadItemsAndQuickCashTwentySaveTheSaleWithTaxAndChange()
        Dim f = OpenRegister()
        f.txtQuantity.Text = "2"
        Key(f, "12")
        Key(f, "31")
        Assert.Equal("6.48", f.txtSubTotal.Text)
        Dim change As String = Nothing
        Answer(Of frmTender)(Function(t)
                                 If Not t.txtChange.Visible Then Return False
                                 change = t.txtChange.Text
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        Dim invoice As Integer = f.invoice_id
        ' The quick-cash keys are on the Classic page.
        f.C1DockingTab1.SelectedTab = f.DockClassic
        f.cmd20.PerformClick()
        f.Close()

        ' 2 x 1.99 taxed at 8.25% (0.33) and 2.50 untaxed: 6.81, paid with a 20.
        Assert.Equal(6.81D, CDec(db.Scalar("SELECT OrderTotal FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(0.33D, CDec(db.Scalar("SELECT OrderTax FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(20D, CDec(db.Scalar("SELECT Cash FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.False(CBool(db.Scalar("SELECT OnHold FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(2, CInt(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(2.0, CDbl(db.Scalar("SELECT Qty FROM InvoiceDetails WHERE OrderID = @ID AND ProductID = '12'", New SqlParameter("@ID", invoice))))
        Assert.Equal("13.19", change)
    End Sub

    <Fact>
    Public Sub TheCashKeySettlesTheSaleOnceInExactCash()
        Dim f = OpenRegister()
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        Answer(Of frmTender)(Function(t)
                                 If Not t.txtChange.Visible Then Return False
                                 t.cmdOK.PerformClick()
                                 Return True
                             End Function)
        f.C1DockingTab1.SelectedTab = f.DockClassic
        f.cmdCash.PerformClick()
        f.Close()
        Assert.Equal(2.15D, CDec(db.Scalar("SELECT Cash FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        ' Saved once: a second save would record the sale to the cashier (and the customer) twice.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM CashierMonitoring WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
    End Sub

    <Fact>
    Public Sub AReturnRungAfterPickingAReasonIsSavedNegativeWithItsCode()
        CalneLix.My.MySettings.Default.UseReasonCodes = True
        Dim f = OpenRegister()
        Answer(Of frmReasonCodeSelect)(Function(r)
                                           r.cmdSelect.PerformClick()
                                           Return True
                                       End Function)
        f.cmdTouch_Spare1.PerformClick()
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        Dim reason = db.Scalar("SELECT MIN(ID) FROM ReasonCodes").ToString
        Assert.Equal(-1.0, CDbl(db.Scalar("SELECT Qty FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.True(CBool(db.Scalar("SELECT ReturnItem FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal(reason, db.Scalar("SELECT ReasonCode FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice)).ToString)
        Assert.Equal("-2.15", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoItemsOfAMixAndMatchGroupArePricedAtTheGroupPrice()
        Dim f = OpenRegister()
        Key(f, "31")
        Key(f, "32")
        Dim invoice As Integer = f.invoice_id
        Assert.Equal("3.00", f.txtSubTotal.Text)
        Assert.Equal(1.5D, CDec(db.Scalar("SELECT MAX(UnitPrice) FROM InvoiceDetails WHERE OrderID = @ID", New SqlParameter("@ID", invoice))))
        f.Close()
    End Sub

    <Fact>
    Public Sub AHeldSaleIsRecalledWithItsLines()
        Dim f = OpenRegister()
        Key(f, "12")
        Dim invoice As Integer = f.invoice_id
        f.cmdHold.PerformClick()
        Assert.True(CBool(db.Scalar("SELECT OnHold FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))))
        Assert.Equal("0.00", f.txtTotal.Text)
        f.RecallInvoice(invoice.ToString)
        Assert.Equal(invoice, f.invoice_id)
        Assert.Equal("2.15", f.txtTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ACardCannotBeChargedMoreThanIsDue()
        Dim t As New frmTender
        t.InvoiceTotal = 10
        t.Show()
        t.txtAmount.Text = "15.00"
        Answer(Of Form)(Function(m)
                            If m.Text <> "Credit Card" Then Return False
                            m.Close()
                            Return True
                        End Function)
        t.cmdCreditCard.PerformClick()
        Assert.Equal(0.0, t.Tender_Credit)
        Assert.Equal(1, t.C1FlexGrid1.Rows.Count)
        t.Close()
    End Sub

    <Fact>
    Public Sub TheCustomerDisplayShowsTheLinesAndTotalAsTheyAreRungWithNoStoreLogo()
        db.Scalar("UPDATE LocationInfo SET Logo = NULL")
        Dim faults As New List(Of Exception)
        Dim record As New Threading.ThreadExceptionEventHandler(Sub(s, e) faults.Add(e.Exception))
        AddHandler Application.ThreadException, record
        CalneLix.My.MySettings.Default.RegisterSetupUseDualMonitor = True
        Try
            ' Opened as MainScreen opens it at sign-in and shows it on the Register tile.
            DualScreen.Class1.SaveConnection(CalneLix.My.MySettings.Default.POSConnectionString)
            DualScreen.Class1.DualScreenOpen("Welcome", "1", False, False, False, "93304", 0, False)
            DualScreen.Class1.Open()
            Dim f = OpenRegister()
            Key(f, "12")
            Key(f, "31")
            Dim display As Form = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Name = "frmDualScreen")
            Dim grid = CType(display.Controls.Find("C1TrueDBGrid1", True)(0), DataGridView)
            Dim shown = grid.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) CStr(If(c.Value, "").ToString)).ToList()
            Assert.Contains("Soda", shown)
            Assert.Contains("Chips A", shown)
            Assert.Equal("$" & f.txtTotal.Text, display.Controls.Find("txtTotal", True)(0).Text)
            f.Close()
        Finally
            CalneLix.My.MySettings.Default.RegisterSetupUseDualMonitor = False
            RemoveHandler Application.ThreadException, record
            DualScreen.Class1.exitall()
        End Try
        Assert.Empty(faults)
    End Sub

    <Fact>
    Public Sub AWICCheckPaysUpToItsMaximumAndItsSerialIsSavedWithTheSale()
        db.Scalar("DELETE FROM WICPriceGroup WHERE FoodItemNbr = 4102")
        db.Scalar("INSERT INTO WICPriceGroup (FoodItemNbr, PeerGroup, CurMARDate, CurMAR, FutMARDate, FutMAR, AllowSplitTender) VALUES (4102, 'A', DATEADD(day, -10, GETDATE()), 4.5, '1900-01-01', 0, 1)")
        ' The check in the Epson MICR (POS for .NET): its on-us field is the WIC serial.
        Microsoft.PointOfService.Micr.Check = "T122000661T 0004102001O 1001"
        Dim names As String() = {"UseOPOS", "OPOSEpson"}
        Dim before As Object() = names.Select(Function(n) CalneLix.My.MySettings.Default(n)).ToArray()
        For Each n As String In names
            CalneLix.My.MySettings.Default(n) = True
        Next
        Try
            Dim f = OpenRegister()
            f.txtQuantity.Text = "2"
            Key(f, "12")
            Key(f, "31")
            Dim invoice As Integer = f.invoice_id
            ' Read, dated and given its food item as the cashier does.
            Answer(Of frmWic)(Function(w)
                                  w.txtFooditemId.Text = "4102"
                                  w.cmdStart.PerformClick()
                                  w.DateLastDay.Text = Today.AddDays(5).ToString("MM/dd/yy")
                                  w.cmdselect.PerformClick()
                                  Return True
                              End Function)
            f.cmdWicMode.PerformClick()
            Answer(Of frmTender)(Function(t)
                                     If Not t.txtChange.Visible Then Return False
                                     t.cmdOK.PerformClick()
                                     Return True
                                 End Function)
            f.C1DockingTab1.SelectedTab = f.DockClassic
            f.cmdCash.PerformClick()
            f.Close()
            ' 6.81 due: the check pays its 4.50 maximum (its price group allows the rest to be tendered), cash the 2.31 left.
            Dim saved = Function(column As String) db.Scalar("SELECT " & column & " FROM Invoices WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice))
            Assert.Equal(6.81D, CDec(saved("OrderTotal")))
            Assert.Equal(4.5D, CDec(saved("WICAmount")))
            Assert.Equal(2.31D, CDec(saved("Cash")))
            Assert.True(CBool(saved("WIC")))
            Assert.Equal("0004102001", saved("WicSerial").ToString)
        Finally
            For i As Integer = 0 To names.Length - 1
                CalneLix.My.MySettings.Default(names(i)) = before(i)
            Next
            Microsoft.PointOfService.Micr.Check = ""
            db.Scalar("DELETE FROM WICPriceGroup WHERE FoodItemNbr = 4102")
        End Try
    End Sub
End Class
