' Completes a paid sale on the tender form. cmdSave_Click checks the invoice total and handles any
' gift-card value. It then locks the tender buttons, collects the form's invoice and tender state
' and passes it to dbConnection.SaveInvoice. Only after that save succeeds does it record
' house-account billing, take a signature, update the customer, show the change, open the drawer,
' notify the kitchen display and start printing. Without OPOS, printing is queued to
' PrintAfterTender, which prints the packing list, kitchen, drink, cash and card receipts in a
' fixed order and reports any receipt that was skipped.
Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

#Region "Invoice Variables"
#End Region

#Region "Openers"
#End Region

#Region "Tenders"
#End Region

    ''' <summary>
    ''' Nothing is charged or saved when VerifyInvoiceTotal differs from dTotal. Each later stage
    ''' has its own Try, so a gift-card or button error is shown and the save still runs. An
    ''' exception inside the main block skips every step after the failing one, including the
    ''' drawer, printing and the settings save.
    ''' </summary>
    Private Sub cmdSave_Click()
        If VerifyInvoiceTotal <> dTotal Then
            MessageBox.Show("Critical Error! Call DraleVik 555-010-0100 24 Hours a Day", "Software Error Critical", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Try
            ' A nonzero GiftCardTotal means gift-card value is being sold. With the PCCharge
            ' setting, one add-value dialog covers the whole total; otherwise one Issue dialog is
            ' opened per DTGiftCard entry.
            If GiftCardTotal <> 0 Then
                If My.Settings.RegisterSetupUsePCCharge Then
                    Dim f As New frmGiftCard
                    f.txtAmount.Text = Convert.ToDouble(GiftCardTotal)
                    f.cboTrans.Text = "27  ADD VALUE/INCREMENT"
                    f.ShowDialog()
                Else
                    Dim GiftCardAmount As Double = 0
                    ' Each entry gets its own dialog with its own amount. For example, entries 25
                    ' and 10 open two dialogs that end up showing 25.00 and 10.00.
                    For i = 0 To DTGiftCard.Count - 1
                        GiftCardAmount = Format(DTGiftCard.Item(i), "0.00")
                        Dim f As New frmGiftCardMercury
                        f.txtAmount.Text = Convert.ToDouble(GiftCardTotal)
                        f.transactionType.Text = "Issue"
                        f.txtAmount.Text = Format(GiftCardAmount, "0.00")
                        f.ShowDialog()
                        f.Dispose()
                        f = Nothing
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            ' Disabling the tender buttons stops further tenders from being added to an invoice
            ' that is being saved. Nothing in this method turns them back on, even when the save
            ' below fails.
            cmdCash.Enabled = False
            cmdCheck.Enabled = False
            cmdCreditCard.Enabled = False
            cmdDebit.Enabled = False
            cmdFoodStamp.Enabled = False
            cmdGiftCard.Enabled = False
            cmdHouseAccount.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod().Name & "check area", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            ' The form's invoice state is copied into locals that are then passed positionally to
            ' SaveInvoice.
            Dim OrderID As Integer = InvoiceNumber
            Dim Cash = Tender_Cash
            Dim Credit = Tender_Credit
            Dim Debit = Tender_Debit
            Dim HouseAccount = Tender_HouseAccount
            Dim GiftCard = Tender_GiftCard
            Dim EBTFood = Tender_EBTFood
            Dim Check = Tender_Check
            Dim cashbackEBT = Tender_EBTCash
            Dim hasCashBack = CashBack

            ' The WIC amount is added to the subtotal and total but not to the tax. For example, a
            ' subtotal of 20 with 5 tendered by WIC saves a subtotal of 25.
            Dim subTotal As Double = InvoiceSubTotal + WicTenderedAmount
            Dim TaxTotal As Double = InvoiceTax
            Dim Total As Double = InvoiceTotal + WicTenderedAmount

            Dim InvoiceCRVQTY As Double = Me.InvoiceCRVQTY
            Dim ItemQty As Double = InvoiceItemQTY
            Dim CustomerID As Integer = InvoiceCustomerID
            Dim Discount As Double = InvoiceDiscount

            Dim UserLoginName As String = My.Settings.RegisterSetup_LastUserID
            Dim ReportLocation As String = "/Reports/Invoices.xml"
            Dim ReportTemplate As String = My.Settings.InvoiceSetupTemplate
            Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
            Dim DailyNumber As String = InvoiceDailyNumber
            Dim TaxRate1 As String = InvoiceTaxRate1
            Dim TaxRate2 As String = InvoiceTaxRate2
            Dim TaxRate3 As String = InvoiceTaxRate3
            Dim TaxRate4 As String = InvoiceTaxRate4
            Dim InvoiceType As String = "Sale"
            Dim SalesRep As String = InvoiceSalesRep

            ' Both values are converted implicitly from the displayed text. Text that cannot be
            ' read as a number throws into the outer Catch before anything is saved.
            Dim BalanceDue As Double = txtRemaining.Text
            Dim amountTendered As Double = txtTenderedAmount.Text

            Dim ponumber As String = InvoicePO

            Dim ResaleTax = dTaxResale

            Dim Returned As Integer = InvoiceReturned
            Dim ReturnedAmount As Double = InvoiceReturnedAmount
            Dim ReturnedAmountTax As Double = InvoiceReturnedAmountTax
            Dim InvoicesOrderStatus As String = Me.InvoicesOrderStatus

            ' Each US_ amount receives its tender only when that tender is negative, judged by a
            ' minus sign in its text; otherwise it stays 0. For example, Tender_Cash of -12.5
            ' gives US_Cash -12.5, while 12.5 gives 0.
            Dim US_Cash As Double = 0
            If Tender_Cash.ToString.Contains("-") Then US_Cash = Tender_Cash
            Dim US_Check As Double = 0
            If Tender_Check.ToString.Contains("-") Then US_Check = Tender_Check
            Dim US_Credit As Double = 0
            If Tender_Credit.ToString.Contains("-") Then US_Credit = Tender_Credit
            Dim US_Debit As Double = 0
            If Tender_Debit.ToString.Contains("-") Then US_Debit = Tender_Debit

            Dim US_EBTFood As Double = 0
            If Tender_EBTFood.ToString.Contains("-") Then US_EBTFood = Tender_EBTFood
            Dim US_GiftCard As Double = 0
            If Tender_GiftCard.ToString.Contains("-") Then US_GiftCard = Tender_GiftCard
            Dim US_HouseAccount As Double = 0
            If Tender_HouseAccount.ToString.Contains("-") Then US_HouseAccount = Tender_HouseAccount

            ' The starting time is the server's clock when online and the local clock when
            ' offline. The branches below may replace it.
            Dim DateTimeInvoice As DateTime
            If Not My.Settings.Offline Then
                DateTimeInvoice = dbConnection.GetServerDateTime()
            Else
                DateTimeInvoice = DateTime.Now
            End If
            ' In classic mode, a new invoice always takes the local clock, even when online. A
            ' recalled invoice keeps its original date unless the current date is later and the
            ' user agrees to replace it. Touch mode always uses the current time.
            If UsingTouch = False Then

                If InvoiceSearchInvoice = String.Empty Then
                    DateTimeInvoice = DateTime.Now
                Else
                    If DateTimeInvoice.Date > CDate(InvoiceRecalledInvoiceDate).Date Then
                        If MessageBox.Show("Replace the Order Date with Todays Date?", "DraleVik", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            If Not My.Settings.Offline Then
                                DateTimeInvoice = dbConnection.GetServerDateTime()
                            Else
                                DateTimeInvoice = DateTime.Now
                            End If
                        Else
                            DateTimeInvoice = Convert.ToDateTime(InvoiceRecalledInvoiceDate)
                        End If
                    Else
                        DateTimeInvoice = Convert.ToDateTime(InvoiceRecalledInvoiceDate)
                    End If
                End If
            Else
                If Not My.Settings.Offline Then
                    DateTimeInvoice = dbConnection.GetServerDateTime()
                Else
                    DateTimeInvoice = DateTime.Now
                End If
            End If

            Dim strComments As String = InvoiceComments

            ' The WIC flag is 1 and the WIC amount is passed only when WicTenderedAmount is
            ' positive; otherwise both are 0.
            Dim bIsWICPayment As Integer = 0
            Dim dAmountTenderedWIC As Double = 0
            If WicTenderedAmount > 0 Then
                bIsWICPayment = 1
                dAmountTenderedWIC = WicTenderedAmount
            End If

            Dim ContrlCntr As Integer = 0
            ' Classic mode sends "0" here, while touch mode sends the daily order number.
            Dim ENDTRANSACTIONHEADER1 As String = DailyNumber
            If Not UsingTouch Then
                ENDTRANSACTIONHEADER1 = "0"
            Else
                ENDTRANSACTIONHEADER1 = DailyNumber 'daily order number
            End If
            ' The arguments are positional, so adding or reordering any of them has to follow
            ' SaveInvoice's parameter order exactly.
            Dim sussessfull As Boolean = dbConnection.SaveInvoice(OrderID, DateTimeInvoice, subTotal, TaxTotal, Total,
                                         InvoiceCRVQTY, ItemQty, CustomerID, Cash, Debit,
                                         Credit, HouseAccount, GiftCard,
                                         EBTFood, Check, Discount, UserLoginName, ReportLocation, ReportTemplate,
                                         TerminalNumber, DailyNumber, TaxRate1, TaxRate2, TaxRate3, TaxRate4,
                                         InvoiceType,
                                         SalesRep, Returned, ReturnedAmount, BalanceDue,
                                         amountTendered, 0, 0, 0, 0, ponumber, US_Cash,
                                         US_Credit, US_Debit, US_Check, US_EBTFood, US_HouseAccount, ReturnedAmountTax, US_GiftCard, ResaleTax,
                                         InvoicesOrderStatus, strComments, bIsWICPayment, hasCashBack, dAmountTenderedWIC, cashbackEBT, ContrlCntr, ENDTRANSACTIONHEADER1, FoodStampTaxes)

            ' A failed save returns before billing, signature, change, drawer and printing, and
            ' the tender buttons stay disabled.
            If sussessfull = False Then
                MessageBox.Show("Error Saving Invoice")
                Return
            End If


            Dim PointsSaved = InvoicePoints
            ' House-account billing is written only when online. The order's existing billing rows
            ' are deleted first, so saving the same order again leaves a single billing record,
            ' due one day after now.
            If HouseAccount <> 0 Then
                'If I add to house account billing
                Dim day As String = "1"
                If Not My.Settings.Offline Then
                    dbConnection.DeleteBillingInvoicesByOrderId(OrderID)
                    dbConnection.AddBillingInvoice(CustomerID, OrderID, "", HouseAccount, DateTime.Now, DateTime.Now.AddDays(day), "0", 0, "", "", 0)
                End If
            End If

            ' The signature is requested after the invoice exists, because getsignature stores it
            ' against InvoiceNumber.
            getsignature()
            If Not My.Settings.Offline Then dbConnection.UpdateCustomer(HouseAccount, CustomerID, PointsSaved)
            If Tender_Check <> 0 Then
                cmdCheckEndorse.Visible = True
                cmdPrintCheck.Visible = True
            End If
            C1DockingTabChange.Visible = True
            txtChange.Visible = True

            ' For a refund, the remaining box shows "$0.00" and the tendered amount is negative;
            ' the change is then the tendered amount plus cash back, with the sign removed, so -10
            ' shows 10.00. Otherwise the change is the remaining amount plus cash back, with the
            ' sign removed, so a remaining -3.50 with no cash back shows 3.50.
            If txtRemaining.Text = "$0.00" And txtTenderedAmount.Text < 0 Then
                txtChange.Text = Format((txtTenderedAmount.Text + hasCashBack), "0.00").ToString.Replace("-", "")
            Else
                Dim Change As Double = txtRemaining.Text + CashBack
                Dim sChange As String = Format((Change), "0.00").ToString.Replace("-", "")
                txtChange.Text = sChange
            End If
            cmdOK.Focus()
            ' This has its own Try, so a monitoring failure does not stop the drawer, printing or
            ' settings save. The customer ID passed here is always 1.
            Try
                Dim InvoiceIDCashier As String = OrderID
                Dim customerIDCashier As Integer = 1
                Dim terderedamaountcashier As Decimal = txtTenderedAmount.Text
                Dim changecashier As Decimal = txtChange.Text
                dbConnection.UpdateCashierMonitoring(InvoiceIDCashier, customerIDCashier, terderedamaountcashier, changecashier)
            Catch ex As Exception
                MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The drawer opens at most once, on the first matching case. A credit or debit tender
            ' opens it only when its setting allows; otherwise nonzero change or a nonzero cash
            ' amount opens it.
            If txtCredit.Text <> 0 And My.Settings.TenderSetting_Credit_OpenDrawer Then
                opendrawer()
            ElseIf txtDebit.Text <> 0 And My.Settings.TenderSetting_Debit_OpenDrawer Then
                opendrawer()
            ElseIf txtChange.Text <> 0 Then
                opendrawer()
            ElseIf txtCash.Text <> 0 Then
                opendrawer()
            End If
            ' These last-invoice values are stored on My.Settings and persisted by the
            ' My.Settings.Save call below.
            Dim PrinterString = My.Settings.PrinterSetupPrinter1
            My.Settings.LastInvoiceReport = "\Reports\Invoices.xml"
            My.Settings.LastInvoiceReportName = My.Settings.InvoiceSetupTemplate
            My.Settings.LastInvoicePrinter = PrinterString
            My.Settings.LastInvoiceNumber = InvoiceNumber
            My.Settings.LastDailyNumber = InvoiceDailyNumber
            ' Kitchen-display orders are sent only when the kitchen is not overridden and the
            ' display system is on. A FutureTime that is set marks the order as a future one.
            If OverrideKitchen = False Then
                If My.Settings.UseKDS Then
                    If OverrideKitchen = False Then
                        Dim isFuture As Boolean = False
                        If FutureTime <> Nothing Then
                            isFuture = True
                        End If
                        dbConnection.InsertKDSInvoice(invoice_id, 0, isFuture, FutureTime)
                    End If
                End If

            End If


            ' With OPOS, printing happens here synchronously. Touch mode prints the receipt and,
            ' unless the kitchen is overridden, the kitchen ticket; classic mode prints only the
            ' receipt.
            If My.Settings.UseOPOS Then
                If UsingTouch Then
                    If My.Settings.ReceiptSetup_UseReport1 Then
                        OPOSPrintTouch()
                    End If

                    If OverrideKitchen = True Then
                        Skipped = True
                    Else
                        Skipped = False
                    End If
                    If OverrideKitchen = False Then
                        If My.Settings.ReceiptSetup_UseReport3 Then
                            OPOSPrintTouchKitchen()
                        End If
                    End If
                Else
                    If My.Settings.ReceiptSetup_UseReport1 Then
                        OPOSPrint()
                    End If
                End If
            Else
                ' Without OPOS, printing is queued on the form's thread (it shows messages and
                ' starts the form's timer), so the settings save and the displays below do not
                ' wait for it. PrintAfterTender catches its own errors because nothing waits on
                ' its result.
                Dim c As New MethodInvoker(AddressOf Me.PrintAfterTender)
                Me.BeginInvoke(c)
            End If

            ' The settings are saved after printing has started, so the last-invoice values
            ' persist even though queued printing may not have run yet.
            My.Settings.Save()
            ShowDualScreen()
            If UsingTouch Then
                lblOrder.Text = "Order # " & My.Settings.LastDailyNumber
            End If
            Me.Focus()
            Me.Focus()
            If My.Settings.UseDriveThruSystem Then
                dbConnection.UpdatedrivethruTotalPaid(invoice_id, InvoiceTax, InvoiceTotal)
            End If

            'Pole Display
            If My.Settings.UsePoleDisplay Then
                Dim sToDisplay As String
                ' The pole display port is opened, written and closed on every sale, so it is
                ' never held between sales.
                sToDisplay = Chr(31) & "CHANGE:             " & txtChange.Text
                PoleDisplay.PortName = My.Settings.PoleDisplayPort
                PoleDisplay.Open()
                PoleDisplay.Write(sToDisplay)
                PoleDisplay.Close()
            End If

            If My.Settings.OPOSDualCD Then
                ' The slip handler is called directly with Nothing for both arguments.
                cmdSlip_LinkClicked(Nothing, Nothing)
            End If

            cmdOK.Focus()

            If My.Settings.ReceiptSetup_UseReport19 Then  'Shipping Label
                cmdShippingLabel.Visible = True
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The second screen receives the tendered and change text exactly as the boxes show it.
    ''' </summary>
    Private Sub ShowDualScreen()
        If My.Settings.RegisterSetupUseDualMonitor Then
            DualScreen.Class1.changescreen(Me.txtTenderedAmount.Text, Me.txtChange.Text)
        End If
    End Sub
    ''' <summary>
    ''' On Error Resume Next makes every failing statement continue with the next one, so errors
    ''' here never reach cmdSave_Click. A signature is taken for every invoice when the setting is
    ''' on, or once after a credit flag is set; the flag is cleared so the next sale does not ask
    ''' again. The image is read from the form's sigimage after the capture, stored as bitmap bytes
    ''' in sigArray, shown, then saved against InvoiceNumber. A cancelled capture exits with nothing
    ''' saved.
    ''' </summary>
    Private Sub getsignature()
        On Error Resume Next
        If My.Settings.RegisterSetup_UseDigitalSignatureAllInvoices = True Or GetSignatureCredit = True Then
            GetSignatureCredit = False
            Dim mp As New MPxmlTransaction
            mp.tender = Me
            mp.GetSignature()
            If mp.SignatureCanceled = True Then
                Exit Sub
            End If
            Dim ms As New IO.MemoryStream
            sigimage.Save(ms, Imaging.ImageFormat.Bmp)
            sigArray = ms.ToArray()
            Dim f As New frmSignature()
            f.tender = Me
            f.sigimage = sigimage
            f.ShowDialog()
            dbConnection.SaveInvoiceSignatue(sigArray, InvoiceNumber)

            mp.clear()
            mp = Nothing
            ms.Dispose()
            ms = Nothing
            f.Dispose()
            f = Nothing
            Me.Focus()
            Me.Focus()
            Me.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The printer-drawer options come first and exit once the print succeeds; a
    ''' PosControlException there is shown, and the method moves on to the later options. Each of
    ''' the later drawer types that is enabled is triggered in turn.
    ''' </summary>
    Private Sub opendrawer()
        Try
            'opening POS printer
            If My.Settings.UsePrinterCashDrawer = True Then
                Try
                    Dim escString As String = Chr(27)
                    If UsingTouch Then
                        ' The same bytes are sent through whichever form's printer matches the
                        ' current mode.
                        formTouch.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250) & vbCrLf) 'close with 25 open with 250
                    Else
                        FormClassic.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250) & vbCrLf) 'close with 25 open with 250
                    End If
                    Exit Sub
                Catch ex As Microsoft.PointOfService.PosControlException
                    MessageBox.Show(ex.Message)
                End Try
            End If

            ' This path is taken only when the current user is the one assigned to the second
            ' drawer, and it always prints through the touch form's printer.
            If My.Settings.OPOSDualCD AndAlso My.Settings.DrawerB = My.Settings.RegisterSetup_LastUserID Then
                Try
                    Dim escString As String = Chr(27)
                    formTouch.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250) & vbCrLf) 'close with 25 open with 250
                    Exit Sub
                Catch ex As Microsoft.PointOfService.PosControlException
                    MessageBox.Show(ex.Message)
                End Try
            End If

            If My.Settings.UseMMFDrawer = True Then
                Dim drawer As New CashDrawer
                Dim cashdrawerID As String = My.Settings.MMFDrawerID
                drawer.OpenDrawer(cashdrawerID)
            End If

            If My.Settings.UseLogicControlDrawer = True Then
                Dim drawer As New CashDrawer
                drawer.OpenLogicControlDrawer()
            End If
            If My.Settings.UseToshibaDrawerOPOS = True Then
                Dim objChk As OPOSDRWLib.OPOSDRW
                ' A COM drawer object is created from a fixed class ID, then opened, claimed with
                ' a 1000 ms timeout, enabled, fired and closed on every call.
                Dim uuid As New Guid("38081423-01E0-11D0-9DD7-48543300406B")
                objChk = Activator.CreateInstance(System.Type.GetTypeFromCLSID(uuid))
                objChk.Open("DRWST")
                objChk.Claim(1000)
                objChk.DeviceEnabled = True
                objChk.OpenDrawer()
                objChk.Close()
            End If

            If My.Settings.UseBematech Then
                ' The touch form's shared drawer object goes through the same open, claim, enable,
                ' fire and close sequence.
                formTouch.myCashDrawer.Open()
                formTouch.myCashDrawer.Claim(1000)
                formTouch.myCashDrawer.DeviceEnabled = True
                formTouch.myCashDrawer.OpenDrawer()
                formTouch.myCashDrawer.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Receipts print in a fixed order: the packing list, kitchen 2, kitchen 1, kitchen 3, drinks,
    ''' the cash receipt, the second cash receipt and the card receipt. The kitchen and drink
    ''' tickets are left out when the kitchen is overridden. Errors are caught here because this
    ''' runs through BeginInvoke with no caller.
    ''' </summary>
    Public Sub PrintAfterTender()
        Try
            Dim CheckEndorse As Boolean
            If My.Settings.RegisterSetupUseCheckEndorse And Tender_Check > 0 Then
                CheckEndorse = True
            End If
            If OverrideKitchen = True Then
                Skipped = True
            Else
                Skipped = False
            End If
            PackingList()

            ' A warning appears when the first skip flag is false and the second one is true after
            ' the print routine has run.
            If PackingListSkipped = False And PackingListSkipped2 = True Then
                MsgBox("PackingList Receipt Skipped. Please Verify Printer and reprint Ticket")
            End If

            If OverrideKitchen = False Then
                Kitchen2()
                If Kictchen2Skipped = False And Kictchen2Skipped2 = True Then
                    MsgBox("Kitchen2 Receipt Skipped. Please Verify Printer and reprint Ticket")
                End If
                Kitchen1()
                If Kictchen1Skipped = False And Kictchen1Skipped2 = True Then
                    MsgBox("Kitchen1 Receipt Skipped. Please Verify Printer and reprint Ticket")
                End If
                kitchen3()
                If Kictchen3Skipped = False And Kictchen3Skipped2 = True Then
                    MsgBox("Kitchen3 Receipt Skipped. Please Verify Printer and reprint Ticket")
                End If
                If My.Settings.ReceiptSetup_UseReport15 Then
                    Drinks()
                End If
            End If
            CashReceipt()
            ' CashReceipt clears CashSkipped2, so the check comes after it.
            If CashSkipped = False And CashSkipped2 = True Then
                MsgBox("Cash Receipt Skipped. Please Verify Printer and reprint Ticket")
            End If
            cashreceipt2()
            CREDITCARDRECEIPT()

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
End Namespace
