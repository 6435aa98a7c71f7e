Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' Card tenders of the classic register besides the plain credit sale: debit with cash back on the
''' Ingenico pad, a food-stamp sale, keyed and phone authorizations, a return and a void, the pad's
''' signature saved with the invoice, and PC Charge. The processor and pad stand-ins answer what they get.
''' </summary>
<Collection("Database")>
Public Class CardPaymentsTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly saved As New Dictionary(Of String, Object)
    Private ReadOnly openBefore As New List(Of Form)
    Private Const Track2 As String = "4111111111111111=25121010000000000000"

    Public Sub New(db As Database)
        Me.db = db
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        For Each name In {"RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword", "RegisterSetupUseMercuryPay", "RegisterSetupUsePCCharge",
                          "TenderSetting_Credit_UseTender", "TenderSetting_Debit_UseTender", "TenderSetting_FoodStamp_UseTender", "TenderSetting_EBTCash_UseTender", "RegisterSetupGiveCashBack", "MercurySetupUseI6550", "RegisterSetup_UseDigitalSignature"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = True
        CalneLix.My.MySettings.Default.TenderSetting_Credit_UseTender = True
        db.Scalar("DELETE FROM MercuryConfig")
        db.Scalar("INSERT INTO MercuryConfig (Server1, MerchantID) VALUES ('127.0.0.1', '494901')")
        DSICLIENTXLib.DSICLientX.DeclineWith = ""
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Grocery') INSERT INTO Department (Name, AgeVerify) VALUES ('Grocery', 0)")
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = '41') INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('41', 'Batteries', 'Grocery', 12.5, 6, 0, 0, 0, 0, 0)")
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = '42') INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('42', 'Bread', 'Grocery', 4, 2, 0, 0, 0, 1, 0)")
    End Sub

    ''' <summary>Disposes the forms a test left open, removes its card rows and puts the settings back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            frm.Dispose()
        Next
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
        db.Scalar("DELETE FROM CreditCard")
        db.Scalar("DELETE FROM MercuryConfig")
    End Sub

    ''' <summary>
    ''' Rings the PLUs on a classic register (a "-" before one rings it as a return), opens the tender
    ''' screen and presses a tender button there once; the sale's OK closes it. Gives the invoice number.
    ''' </summary>
    Private Shared Function Sale(ByVal dialogs As DialogCloser, ByVal pay As Action(Of frmTender), ByVal ParamArray plus() As String) As Integer
        Dim f As New frmInvoiceClassic
        f.Show()
        Application.DoEvents()
        For Each plu As String In plus
            If plu.StartsWith("-") Then f.cmdTouch_Spare1.PerformClick()
            f.txtItemNumber.Text = plu.TrimStart("-"c)
            f.cmdTouch.PerformClick()
        Next
        Dim invoice As Integer = f.invoice_id
        Dim paid As Boolean = False
        ' A message box would stop the sale: its title is kept for the test's failure text, and it is closed.
        dialogs.OnOpen(Of Form)(Function(m)
                                    dialogs.Shown.Add(m.Text)
                                    Return True
                                End Function, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
        dialogs.OnOpen(Of frmTender)(Function(t)
                                         If t.txtChange.Visible Then
                                             t.cmdOK.PerformClick()
                                             Return True
                                         End If
                                         If Not paid Then
                                             paid = True
                                             ' Pressed once the closer's tick returns, so it answers the card screens too.
                                             t.BeginInvoke(New MethodInvoker(Sub() pay(t)))
                                         End If
                                         Return False
                                     End Function)
        f.cmdTender.PerformClick()
        f.Close()
        Return invoice
    End Function

    ''' <summary>Opens the card screen's manual entry and types a card number with the expiry 1225.</summary>
    Private Shared Sub KeyIn(ByVal frm As frmCreditCardMercury, ByVal account As String)
        frm.cmdManualTran.PerformClick()
        frm.account.Text = account
        frm.expiration.Text = "1225"
    End Sub

    ''' <summary>Swipes the test card into the card screen, key by key, as the reader types it.</summary>
    Private Shared Sub SwipeCard(ByVal frm As frmCreditCardMercury)
        Dim press As Reflection.MethodInfo = GetType(frmCreditCardMercury).GetMethod("frmCreditCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In Swipe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
    End Sub

    ''' <summary>Does act on each card screen once the closer's tick returns, so the closer answers what act opens.</summary>
    Private Shared Sub OnCardScreen(Of T As Form)(ByVal dialogs As DialogCloser, ByVal act As Action(Of T))
        dialogs.OnOpen(Of T)(Function(m)
                                 If m.Tag Is Nothing Then
                                     m.Tag = act
                                     m.BeginInvoke(New MethodInvoker(Sub() act(m)))
                                 End If
                                 Return False
                             End Function)
    End Sub

    ''' <summary>Pays the sale at the tender with its Credit Card key once, then closes the change screen.</summary>
    Private Shared Sub PayByCreditCard(ByVal dialogs As DialogCloser)
        dialogs.OnOpen(Of frmTender)(Function(t)
                                         If t.txtChange.Visible Then
                                             t.cmdOK.PerformClick()
                                             Return True
                                         End If
                                         If t.Tag Is Nothing Then
                                             t.Tag = "paid"
                                             t.BeginInvoke(New MethodInvoker(AddressOf t.cmdCreditCard.PerformClick))
                                         End If
                                         Return False
                                     End Function)
    End Sub

    ''' <summary>Answers the input box Visual Basic shows (a plain form with a text box) with the text given.</summary>
    Private Shared Sub AnswerInputBox(ByVal dialogs As DialogCloser, ByVal answer As Func(Of String))
        dialogs.OnOpen(Of Form)(Function(f)
                                    f.Controls.OfType(Of TextBox)().First().Text = answer()
                                    f.DialogResult = DialogResult.OK
                                    Return False
                                End Function, GetType(Form))
    End Sub

    Private Function Card(ByVal invoice As Integer, ByVal column As String) As Object
        Return db.Scalar("SELECT " & column & " FROM CreditCard WHERE InvoiceID = @ID", New SqlParameter("@ID", invoice.ToString))
    End Function

    Private Function Invoice(ByVal id As Integer, ByVal column As String) As Object
        Return db.Scalar("SELECT " & column & " FROM Invoices WHERE InvoiceID = @ID AND OnHold = 0", New SqlParameter("@ID", id))
    End Function

    <Fact>
    Public Sub ADebitSaleOnThePinPadGivesTheCashBackAskedFor()
        CalneLix.My.MySettings.Default.TenderSetting_Debit_UseTender = True
        CalneLix.My.MySettings.Default.RegisterSetupGiveCashBack = True
        CalneLix.My.MySettings.Default.MercurySetupUseI6550 = True
        INGENICORBAXLib.IngenicoRBAX.Track2 = Track2
        INGENICORBAXLib.IngenicoRBAX.Pin = "1234"
        Dim id As Integer
        Using dialogs As New DialogCloser()
            ' 20.00 cash back keyed on the cash-back pad the card screen opens.
            dialogs.OnOpen(Of frmCashBack)(Function(c)
                                               For Each key As Button In {c.btn2, c.btn0, c.btn0, c.btn0}
                                                   key.PerformClick()
                                               Next
                                               c.cmdSelect.PerformClick()
                                               Return True
                                           End Function)
            id = Sale(dialogs, Sub(t) t.cmdDebit.PerformClick(), "41")
        End Using
        Assert.Equal(12.5D, CDec(Invoice(id, "DebitCard")))
        Assert.Equal(20D, CDec(Invoice(id, "CashBack")))
        Assert.Equal(32.5, CDbl(Card(id, "PurchaseAmount")))
    End Sub

    ''' <summary>With no card processor set up, the Debit key still saves the sale as debit.</summary>
    <Fact>
    Public Sub ADebitSaleWithNoCardProcessorIsSavedAsDebit()
        CalneLix.My.MySettings.Default.TenderSetting_Debit_UseTender = True
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = False
        Dim id As Integer
        Using dialogs As New DialogCloser()
            id = Sale(dialogs, Sub(t) t.cmdDebit.PerformClick(), "41")
        End Using
        Assert.Equal(12.5D, CDec(Invoice(id, "DebitCard")))
    End Sub

    ''' <summary>With no PIN fed, the pin pad shows its keypad; the customer keys the PIN there and the debit sale goes through.</summary>
    <Fact>
    Public Sub ADebitSaleTakesThePinKeyedOnThePinPad()
        CalneLix.My.MySettings.Default.TenderSetting_Debit_UseTender = True
        VER1000XLib.Ver1000X.Pin = ""
        Dim keyed As Boolean = False
        Dim id As Integer
        Using dialogs As New DialogCloser()
            OnCardScreen(Of frmCreditCardMercury)(dialogs, AddressOf SwipeCard)
            dialogs.OnOpen(Of VER1000XLib.PinKeypad)(Function(pad)
                                                         If keyed Then Return False
                                                         keyed = True
                                                         For Each digit In {"1", "2", "3", "4", "Enter"}
                                                             pad.Controls.OfType(Of Button)().Single(Function(b) b.Text = digit).PerformClick()
                                                         Next
                                                         Return False
                                                     End Function)
            id = Sale(dialogs, Sub(t) t.cmdDebit.PerformClick(), "41")
        End Using
        Assert.True(keyed)
        Assert.Equal(12.5D, CDec(Invoice(id, "DebitCard")))
        Assert.Equal("Sale", Card(id, "Response"))
    End Sub

    ''' <summary>The customer cancels on the pin pad, the card is swiped on the reader instead, and the PIN keyed on the pad then goes out as its PIN block.</summary>
    <Fact>
    Public Sub ADebitSaleSwipedAfterThePinPadWasCancelledSendsThePinBlockOfThePinKeyed()
        CalneLix.My.MySettings.Default.TenderSetting_Debit_UseTender = True
        CalneLix.My.MySettings.Default.MercurySetupUseI6550 = True
        INGENICORBAXLib.IngenicoRBAX.Track2 = Track2
        INGENICORBAXLib.IngenicoRBAX.Pin = ""
        Dim asked As Integer = 0
        Dim pin As String = Nothing
        Dim id As Integer
        Using dialogs As New DialogCloser()
            dialogs.OnOpen(Of VER1000XLib.PinKeypad)(Function(pad)
                                                         asked += 1
                                                         For Each digit In If(asked = 1, {"Cancel"}, {"1", "2", "3", "4", "Enter"})
                                                             pad.Controls.OfType(Of Button)().Single(Function(b) b.Text = digit).PerformClick()
                                                         Next
                                                         Return False
                                                     End Function)
            OnCardScreen(Of frmCreditCardMercury)(dialogs, Sub(m)
                                                               SwipeCard(m)
                                                               pin = m.t.tpin
                                                           End Sub)
            id = Sale(dialogs, Sub(t) t.cmdDebit.PerformClick(), "41")
        End Using
        ' PIN 1234 in ISO format 0 with the card's account digits.
        Assert.Equal("041225EEEEEEEEEE", pin)
        Assert.Equal(12.5D, CDec(Invoice(id, "DebitCard")))
    End Sub

    <Fact>
    Public Sub FoodStampsAndEBTCashWithCashBackArePaidFromTheEBTCardWithThePin()
        CalneLix.My.MySettings.Default.TenderSetting_FoodStamp_UseTender = True
        CalneLix.My.MySettings.Default.TenderSetting_EBTCash_UseTender = True
        DSICLIENTXLib.DSICLientX.Balances("4111111111111111") = 50D
        VER1000XLib.Ver1000X.Pin = "1234"
        Dim food, cash, partPaid, twice As Integer
        Using dialogs As New DialogCloser()
            OnCardScreen(Of frmCreditCardMercury)(dialogs, AddressOf SwipeCard)
            food = Sale(dialogs, Sub(t) t.cmdFoodStamp.PerformClick(), "42")
            ' 20.00 keyed on a 12.50 sale: the 7.50 over it is cash back.
            cash = Sale(dialogs, Sub(t)
                                     t.txtAmount.Text = "20.00"
                                     t.cmdEBTCash.PerformClick()
                                 End Sub, "41")
            ' After 5.00 on the credit card, 10.00 keyed is over the 7.50 left: the 2.50 over it is cash back.
            partPaid = Sale(dialogs, Sub(t)
                                        t.txtAmount.Text = "5.00"
                                        t.cmdCreditCard.PerformClick()
                                        t.txtAmount.Text = "10.00"
                                        t.cmdEBTCash.PerformClick()
                                    End Sub, "41")
            ' 8.00 of bread: after 3.00 keyed on the EBT card, the key with no amount pays the 5.00 left; the card pays the rest.
            twice = Sale(dialogs, Sub(t)
                                      t.txtAmount.Text = "3.00"
                                      t.cmdFoodStamp.PerformClick()
                                      t.cmdFoodStamp.PerformClick()
                                      t.cmdCreditCard.PerformClick()
                                  End Sub, "41", "42", "42")
        End Using
        Assert.Equal(8D, CDec(Invoice(twice, "FoodStamp")))
        Assert.Equal(7.5D, CDec(Invoice(partPaid, "EBTCash")))
        Assert.Equal(2.5D, CDec(Invoice(partPaid, "CashBack")))
        Assert.Equal(4D, CDec(Invoice(food, "FoodStamp")))
        Assert.Equal(46.0, CDbl(Card(food, "EBTBalance")))
        Assert.Equal(12.5D, CDec(Invoice(cash, "EBTCash")))
        Assert.Equal(7.5D, CDec(Invoice(cash, "CashBack")))
        Assert.Equal(26.0, CDbl(Card(cash, "EBTBalance")))
    End Sub

    <Fact>
    Public Sub TheEBTBalanceOfACardIsWhatTheCardBalancesFileHoldsForIt()
        VER1000XLib.Ver1000X.Pin = "1234"
        Dim shown As String = Nothing
        Using dialogs As New DialogCloser(), balance As New frmEBTBalance
            ' Food balance, then the sample card of CardBalances.txt swiped on the card screen.
            dialogs.OnOpen(Of frmCreditCardMercury)(Function(m)
                                                        SwipeInto(m, "frmCreditCardMercury_KeyPress", Nothing, "%B5077000000000001^EBT/CARD^2512101000000000?;5077000000000001=25121010000000000000?" & vbCr)
                                                        shown = m.Status.Text
                                                        Return True
                                                    End Function)
            balance.Show()
            balance.MetroButton1.PerformClick()
        End Using
        Assert.Contains("Balance: 100.00", shown)
    End Sub

    <Fact>
    Public Sub AKeyedSaleAndAPhoneAuthorizationAreApproved()
        Using dialogs As New DialogCloser()
            ' Keyed: the manual screen takes the card number and expiry, and the sale is saved with
            ' the brand of the number typed.
            OnCardScreen(Of frmCreditCardMercury)(dialogs, Sub(m)
                                      KeyIn(m, "5454545454545454")
                                      m.Command1.PerformClick()
                                  End Sub)
            Dim keyed As Integer = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "41")
            Assert.Equal("Sale", Card(keyed, "Response"))
            Assert.Equal(12.5D, CDec(Invoice(keyed, "CreditCard")))
            Assert.Equal("MC", Card(keyed, "CardType"))
            ' By phone: the authorization code the issuer gave is asked for.
            OnCardScreen(Of frmCreditCardMercury)(dialogs, Sub(m)
                                      KeyIn(m, "4111111111111111")
                                      m.cmdPhoneAuth.PerformClick()
                                  End Sub)
            AnswerInputBox(dialogs, Function() "PH0NE1")
            Dim phoned As Integer = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "41")
            Assert.Equal("VoiceAuth", Card(phoned, "Response"))
            Assert.Equal(12.5D, CDec(Invoice(phoned, "CreditCard")))
        End Using
        Assert.True(CInt(db.Scalar("SELECT COUNT(*) FROM Audit WHERE Description = 'Manual Transaction Mode'")) >= 2)
    End Sub

    <Fact>
    Public Sub AReturnIsRefundedToTheCardAndASaleIsVoidedByItsReference()
        Using dialogs As New DialogCloser()
            OnCardScreen(Of frmCreditCardMercury)(dialogs, AddressOf SwipeCard)
            Dim sold As Integer = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "41")
            Dim refund As Integer = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "-41")
            Assert.Equal("Return", Card(refund, "Response"))
            Assert.Equal(-12.5D, CDec(Invoice(refund, "CreditCard")))
            ' The next return voids the sale instead: its reference number is asked for. Another
            ' card is swiped first and its prompt left empty, then the sale's card is swiped.
            OnCardScreen(Of frmCreditCardMercury)(dialogs, Sub(m)
                                      m.transactionType.Text = "voidSale"
                                      SwipeInto(m, "frmCreditCardMercury_KeyPress", Nothing, "%B5454545454545454^MC/CARD^2512101000000000?;5454545454545454=25121010000000000000?" & vbCr)
                                      SwipeCard(m)
                                  End Sub)
            Dim asked As Integer = 0
            AnswerInputBox(dialogs, Function()
                                        asked += 1
                                        Return If(asked = 1, "", CStr(Card(sold, "Reference")))
                                    End Function)
            Dim voided As Integer = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "-41")
            Assert.Equal("VoidSale", Card(voided, "Response"))
            Assert.Equal(Card(sold, "CardNumber"), Card(voided, "CardNumber"))
        End Using
    End Sub
    <Fact>
    Public Sub TheSignatureSignedOnThePinPadIsSavedWithTheInvoice()
        CalneLix.My.MySettings.Default.RegisterSetup_UseDigitalSignature = True
        ' The pad sends "|"-separated parts, each opening with a hex pair: a pen-down at (65, 64), two
        ' moves of (8, 9), then a pen-up.
        INGENICORBAXLib.IngenicoRBAX.Signature = "60(((!!!!!!|70"
        Dim id As Integer
        Using dialogs As New DialogCloser()
            OnCardScreen(Of frmCreditCardMercury)(dialogs, AddressOf SwipeCard)
            dialogs.OnOpen(Of frmSignature)(Function(f) True)
            id = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "41")
        End Using
        ' Drawn upside down on a 2048 x 1024 canvas and halved: the stroke passes (36, 475).
        Using ms As New IO.MemoryStream(CType(Invoice(id, "Signature"), Byte())), sig As New Drawing.Bitmap(ms)
            Assert.Equal(1024, sig.Width)
            Assert.True(sig.GetPixel(36, 475).R < 128)
            Assert.True(sig.GetPixel(300, 300).R > 128)
        End Using
    End Sub
    <Fact>
    Public Sub ACreditSaleThroughPCChargeIsCapturedAndSaved()
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = True
        Dim id As Integer
        Using dialogs As New DialogCloser()
            ' The reader types the swipe into the card box; the box takes each key its handler lets through.
            OnCardScreen(Of frmCreditCardScan)(dialogs, Sub(s)
                                                            Dim press As Reflection.MethodInfo = GetType(frmCreditCardScan).GetMethod("txtCard_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                            For Each c As Char In Swipe
                                                                Dim key As New KeyPressEventArgs(c)
                                                                press.Invoke(s, New Object() {s.txtCard, key})
                                                                If Not key.Handled Then s.txtCard.AppendText(c)
                                                            Next
                                                        End Sub)
            id = Sale(dialogs, Sub(t) t.cmdCreditCard.PerformClick(), "41")
        End Using
        Assert.Equal(12.5D, CDec(Invoice(id, "CreditCard")))
        Assert.Equal("CAPTURED", Card(id, "Result"))
    End Sub

    ''' <summary>Types a card's swipe into a screen's handler key by key, as the reader does; keys it lets through land in box.</summary>
    Private Shared Sub SwipeInto(ByVal frm As Form, ByVal handler As String, ByVal box As TextBox, ByVal stripe As String)
        Dim press As Reflection.MethodInfo = frm.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In stripe
            Dim key As New KeyPressEventArgs(c)
            press.Invoke(frm, New Object() {If(box, CObj(frm)), key})
            If box IsNot Nothing AndAlso Not key.Handled Then box.AppendText(c)
        Next
    End Sub

    <Fact>
    Public Sub ValueAddedToAGiftCardIsChargedWithTheSaleAndTheCardIssuedAtTender()
        db.Scalar("UPDATE MercuryConfig SET MerchantID2 = '595901'")
        Const GiftSwipe As String = "%B6035000000004101^GIFT/CARD^2512101000000000?;6035000000004101=25121010000000000000?"
        Dim f As New frmInvoiceClassic
        f.Show()
        f.txtItemNumber.Text = "41"
        f.cmdTouch.PerformClick()
        Dim id As Integer = f.invoice_id
        Using dialogs As New DialogCloser()
            ' Gift Card key, then Add Value: 10.00 keyed on the amount pad.
            OnCardScreen(Of frmGiftCardMain)(dialogs, Sub(m) m.C1Button5.PerformClick())
            dialogs.OnOpen(Of frmGiftCardAmount)(Function(a)
                                                     For Each key As Button In {a.btn1, a.btn0, a.btn0, a.btn0, a.cmdOK}
                                                         key.PerformClick()
                                                     Next
                                                     Return False
                                                 End Function)
            f.cmdGiftCard.PerformClick()
            Assert.Equal("22.50", f.txtTotal.Text)
            ' Paid by credit card; the tender issues the gift card for 10.00, swiped on its Mercury screen.
            OnCardScreen(Of frmCreditCardMercury)(dialogs, AddressOf SwipeCard)
            OnCardScreen(Of frmGiftCardMercury)(dialogs, Sub(m) SwipeInto(m, "frmGiftCardMercury_KeyPress", Nothing, GiftSwipe & vbCr))
            PayByCreditCard(dialogs)
            f.cmdTender.PerformClick()
        End Using
        f.Close()
        Assert.Equal(22.5D, CDec(Invoice(id, "OrderTotal")))
        Assert.Equal(22.5D, CDec(Invoice(id, "CreditCard")))
        Assert.Equal(10D, DSICLIENTXLib.DSICLientX.Balances("6035000000004101"))
    End Sub

    <Fact>
    Public Sub AGiftCardSwipedIntoThePCChargeScreenIsReloaded()
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = True
        Dim msgBox As Type = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic)
        Dim shown As New List(Of String)
        Using dialogs As New DialogCloser(), menu As New frmGiftCardMain
            dialogs.OnOpen(Of Form)(Function(m)
                                        shown.Add(CStr(msgBox.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)))
                                        Return True
                                    End Function, msgBox)
            ' Reload: 15.00 keyed on the amount pad, then the card swiped into the PC Charge screen and processed.
            dialogs.OnOpen(Of frmGiftCardAmount)(Function(a)
                                                     For Each key As Button In {a.btn1, a.btn5, a.btn0, a.btn0, a.cmdOK}
                                                         key.PerformClick()
                                                     Next
                                                     Return False
                                                 End Function)
            OnCardScreen(Of frmGiftCard)(dialogs, Sub(g)
                                                      SwipeInto(g, "txtCard_KeyPress", g.txtCard, "%B6035000000004102^GIFT/CARD^2512101000000000?;6035000000004102=25121010000000000000?")
                                                      g.cmdProcess.PerformClick()
                                                  End Sub)
            menu.Show()
            menu.C1Button2.PerformClick()
        End Using
        Assert.Contains(shown, Function(m) m.Contains("Gift Card Balance: 15.00"))
        Assert.DoesNotContain(shown, Function(m) m.Contains("Object reference"))
    End Sub

    <Fact>
    Public Sub AGiftCardRedeemedThroughPCChargePaysTheSale()
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = True
        Dim load As New PSCharge.Gift With {.Action = "0E", .Card = "6035000000004103", .Amount = "13.00"}
        load.Send()
        Dim f As New frmInvoiceClassic
        f.Show()
        f.txtItemNumber.Text = "41"
        f.cmdTouch.PerformClick()
        Dim id As Integer = f.invoice_id
        Using dialogs As New DialogCloser()
            ' The swipe's note on the gift processor set up is closed.
            dialogs.OnOpen(Of Form)(Function(m) True, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
            OnCardScreen(Of frmGiftCard)(dialogs, Sub(g)
                                                      SwipeInto(g, "txtCard_KeyPress", g.txtCard, "%B6035000000004103^GIFT/CARD^2512101000000000?;6035000000004103=25121010000000000000?")
                                                      g.cmdProcess.PerformClick()
                                                  End Sub)
            ' A sale still due once the card is charged is left, as the cashier would.
            dialogs.PayWith(Function(t) t.cmdGiftCard)
            f.cmdTender.PerformClick()
        End Using
        f.Close()
        Assert.Equal(12.5D, CDec(Invoice(id, "GiftCard")))
    End Sub

    <Fact>
    Public Sub ValueAddedToANewGiftCardThroughPCChargeIsPutOnTheCardAtTender()
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = False
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = True
        Dim f As New frmInvoiceClassic
        f.Show()
        f.txtItemNumber.Text = "41"
        f.cmdTouch.PerformClick()
        Using dialogs As New DialogCloser()
            ' Gift Card key, then Add Value: 10.00 keyed on the amount pad.
            OnCardScreen(Of frmGiftCardMain)(dialogs, Sub(m) m.C1Button5.PerformClick())
            dialogs.OnOpen(Of frmGiftCardAmount)(Function(a)
                                                     For Each key As Button In {a.btn1, a.btn0, a.btn0, a.btn0, a.cmdOK}
                                                         key.PerformClick()
                                                     Next
                                                     Return False
                                                 End Function)
            f.cmdGiftCard.PerformClick()
            ' Paid by credit card; the tender adds the 10.00 to a card PC Charge doesn't hold yet, swiped on its screen
            ' (past its warning about the gift processor).
            dialogs.OnOpen(Of Form)(Function(m) True, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
            OnCardScreen(Of frmCreditCardScan)(dialogs, Sub(s) SwipeInto(s, "txtCard_KeyPress", s.txtCard, Swipe))
            OnCardScreen(Of frmGiftCard)(dialogs, Sub(g)
                                                      SwipeInto(g, "txtCard_KeyPress", g.txtCard, "%B6035000000004104^GIFT/CARD^2512101000000000?;6035000000004104=25121010000000000000?")
                                                      g.cmdProcess.PerformClick()
                                                  End Sub)
            PayByCreditCard(dialogs)
            f.cmdTender.PerformClick()
        End Using
        f.Close()
        Assert.Equal(10D, CDec(db.Scalar("SELECT Balance FROM GiftCardTransactionDetails WHERE CardNumber = '6035000000004104'")))
    End Sub
End Class
