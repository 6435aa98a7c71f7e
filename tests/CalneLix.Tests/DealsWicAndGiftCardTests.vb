Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Joins the class to the "Database" xUnit collection, so each test gets the one shared Database
''' instance through its constructor. The assembly-wide attribute also runs the tests one at a time,
''' which matters because they share rows and static state.
''' </summary>
<Collection("Database")>
Public Class DealsWicAndGiftCardTests
    Implements IDisposable
    Private ReadOnly db As Database

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test and runs Dispose after each one,
    ''' while the Database it passes in lives across all of them.
    ''' </summary>
    Public Sub New(db As Database)
        Me.db = db
    End Sub

    ''' <summary>
    ''' Removes the rows the tests insert and clears the static PIN and check values that the EBT
    ''' and WIC tests set, so each test starts from the same data.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' 'DD9%' matches both vouchers the daily-deal test inserts, DD91 and DD92.
        db.Scalar("DELETE FROM DailyDeal WHERE VoucherID LIKE 'DD9%'")
        db.Scalar("DELETE FROM Invoices WHERE WicSerial = 'WX-L4'")
        ' The underscore matches exactly one character, so '919_' removes card rows for invoice
        ' 9191 from the EBT test but not for a five-character id such as 91910.
        db.Scalar("DELETE FROM CreditCard WHERE InvoiceID LIKE '919_'")
        ' The EBT test inserts a MercuryConfig row without a key to match on, so the whole table
        ' is emptied.
        db.Scalar("DELETE FROM MercuryConfig")
        VER1000XLib.Ver1000X.Pin = ""
        Microsoft.PointOfService.Micr.Check = ""
        ' 4101 and 4201 are the food items inserted by the WIC register test and by the
        ' price-group import test.
        db.Scalar("DELETE FROM WICPriceGroup WHERE FoodItemNbr IN (4101, 4201)")
    End Sub

    <Fact>
    Public Sub ADailyDealVoucherIsRedeemedOncePerNameADay()
        ' Every weekday column is 1 and Sold and Expired are 0, so the row does not depend on
        ' which day the test runs.
        db.Scalar("INSERT INTO DailyDeal (VoucherID, Name, Sold, Expired, Mon, Tues, Wed, Thru, Fri, Sat, Sun, VoucherAmount) VALUES ('DD91', 'Deal Tester', 0, 0, 1, 1, 1, 1, 1, 1, 1, 20)")
        ' Opened as the tender screen opens it for a check tender.
        Using dd As New frmDailyDeal
            dd.invoiceid = "9171"
            dd.Amount = 15
            dd.Show()
            ' Selects the grid's first row before Select is pressed, so the click acts on that
            ' row.
            dd.C1TrueDBGrid4.Row = 0
            dd.cmdSelect.PerformClick()
            Assert.True(dd.accepted)
        End Using
        ' Redemption must mark DD91 as sold against the invoice id set on the form, 9171.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM DailyDeal WHERE VoucherID = 'DD91' AND Sold = 1 AND InvoiceID = '9171'")))
        ' A second voucher of the same name is refused the same day and stays unsold.
        db.Scalar("INSERT INTO DailyDeal (VoucherID, Name, Sold, Expired, Mon, Tues, Wed, Thru, Fri, Sat, Sun, VoucherAmount) VALUES ('DD92', 'Deal Tester', 0, 0, 1, 1, 1, 1, 1, 1, 1, 20)")
        ' DialogCloser collects the text of each dialog shown while the block runs in Shown, which
        ' the assertion below searches.
        Using dd As New frmDailyDeal, closer As New DialogCloser()
            dd.invoiceid = "9172"
            dd.Amount = 15
            dd.Show()
            dd.C1TrueDBGrid4.Row = 0
            dd.cmdSelect.PerformClick()
            Assert.Contains(closer.Shown, Function(m) m.Contains("Voucher has been used today"))
            Assert.False(dd.accepted)
        End Using
        ' DD92 has the same Name as DD91, which was redeemed earlier today, so it must still have
        ' Sold = 0 after being refused.
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM DailyDeal WHERE VoucherID = 'DD92' AND Sold = 1")))
    End Sub

    ''' <summary>Swipes a card into the card screen key by key, as the reader types it.</summary>
    Private Shared Sub Swipe(ByVal frm As frmCreditCardMercury, ByVal stripe As String)
        ' The KeyPress handler is not public, so reflection finds it with NonPublic and Instance
        ' and calls it with the form as sender, as the event would.
        Dim press As Reflection.MethodInfo = GetType(frmCreditCardMercury).GetMethod("frmCreditCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' A carriage return follows the stripe, so the handler receives the same final Enter key a
        ' keyboard-typing reader ends with.
        For Each c As Char In stripe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
    End Sub

    <Fact>
    Public Sub AnEBTFoodBalanceIsShownFromTheBalanceTile()
        ' The same stripe is swiped for the return and for the balance inquiry, so both act on one
        ' card.
        Const Card As String = ";6006491234567890=25121010000000000000?"
        db.Scalar("DELETE FROM MercuryConfig")
        ' Server1 points the card screen at the loopback address.
        db.Scalar("INSERT INTO MercuryConfig (Server1, MerchantID) VALUES ('127.0.0.1', '494901')")
        ' The PIN the customer keys into the pin pad.
        VER1000XLib.Ver1000X.Pin = "1234"
        ' A food-stamp return of 12.50 put on the card as the tender screen does for a negative total.
        Using ret As New frmCreditCardMercury
            ret.txtTicket.Text = "9191"
            ret.txtAmount.Text = "12.50"
            ret.transactionType.Text = "return"
            ' With TranTypeEBTFood set, the "return" transaction type is applied to the food-stamp
            ' side of the card.
            ret.TranTypeEBTFood = True
            ret.Show()
            Swipe(ret, Card)
        End Using
        ' Filled only inside the callback below, so it stays Nothing if no card screen opens.
        Dim shown As String = Nothing
        Using dialogs As New DialogCloser(), f As New frmEBTBalance
            dialogs.OnOpen(Of frmCreditCardMercury)(Function(m)
                                                        Swipe(m, Card)
                                                        shown = m.Status.Text
                                                        Return True
                                                    End Function)
            f.Show()
            f.MetroButton1.PerformClick()
        End Using
        ' The balance must equal the 12.50 returned earlier, which shows the return and the
        ' inquiry reached the same card.
        Assert.EndsWith("Balance: 12.50", shown)
    End Sub

    <Fact>
    Public Sub AGiftCardIsReloadedCheckedVoidedAndDeactivatedThroughPCCharge()
        ' MessageBoxForm is a non-public type nested in WinForms' MessageBox, so it is found by
        ' name. It is passed to OnOpen so that handler only sees message boxes.
        Dim msgBox As Type = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic)
        Dim shown As New List(Of String)
        ' PCCharge is switched on for this test only, and the Finally block turns it back off even
        ' if a step throws.
        CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = True
        Try
            Using dialogs As New DialogCloser()
                dialogs.OnOpen(Of Form)(Function(f)
                                            ' The message text is held in the non-public field
                                            ' msgbox_text, read by reflection and recorded in the
                                            ' order the boxes appear.
                                            shown.Add(CStr(msgBox.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                            Return True
                                        End Function, msgBox)
                ' 15.00 keyed on the amount pad.
                dialogs.OnOpen(Of frmGiftCardAmount)(Function(f)
                                                         ' The digits 1, 5, 0, 0 make 1500, which the pad
                                                         ' reads as 15.00, and OK then closes it.
                                                         For Each key As Button In {f.btn1, f.btn5, f.btn0, f.btn0, f.cmdOK}
                                                             key.PerformClick()
                                                         Next
                                                         Return False
                                                     End Function)
                dialogs.OnOpen(Of frmGiftCard)(Function(f)
                                                   ' Keyed once and processed after this tick, so a later tick closes the result's message box.
                                                   If f.txtCard.Text = "" Then
                                                       f.txtCard.Text = "6035000000001111"
                                                       ' BeginInvoke queues the Process click for after the
                                                       ' handler returns, so the form has finished opening
                                                       ' before the card is processed.
                                                       f.BeginInvoke(New Action(AddressOf f.cmdProcess.PerformClick))
                                                   End If
                                                   Return False
                                               End Function)
                ' Reload, balance, void, deactivate, balance: each from a gift card menu as the register opens it.
                For Each pick As Func(Of frmGiftCardMain, Button) In New Func(Of frmGiftCardMain, Button)() {Function(m) m.C1Button2, Function(m) m.C1Button1, Function(m) m.C1Button3, Function(m) m.C1Button4, Function(m) m.C1Button1}
                    ' A fresh menu is opened for each action and disposed after its click, as the
                    ' register opens one per use.
                    Using menu As New frmGiftCardMain
                        menu.Show()
                        pick(menu).PerformClick()
                    End Using
                Next
            End Using
        Finally
            CalneLix.My.MySettings.Default.RegisterSetupUsePCCharge = False
        End Try
        ' One message box per menu action, five in all, in the order the actions run.
        Assert.Equal(5, shown.Count)
        ' Reload and the balance check both report the 15.00 keyed on the pad.
        Assert.Contains("Gift Card Balance: 15.00", shown(0))
        Assert.Contains("Gift Card Balance: 15.00", shown(1))
        ' The void shows CAPTURED, then deactivation reports 0.00, and the final balance check
        ' finds the card not active.
        Assert.Contains("Result: CAPTURED", shown(2))
        Assert.Contains("Gift Card Balance: 0.00", shown(3))
        Assert.Contains("Card not active", shown(4))
    End Sub

    <Fact>
    Public Sub AWICCheckReadAtTheClassicRegisterSetsItsMaximumFromThePriceGroup()
        ' CurMARDate is ten days back, and FutMAR is 0 with a 1900 date. The register's maximum is
        ' expected to come out as CurMAR, 4.5.
        db.Scalar("INSERT INTO WICPriceGroup (FoodItemNbr, PeerGroup, CurMARDate, CurMAR, FutMARDate, FutMAR, AllowSplitTender) VALUES (4101, 'A', DATEADD(day, -10, GETDATE()), 4.5, '1900-01-01', 0, 1)")
        ' The check in the MICR reader: transit, on-us (the WIC serial) and check number fields.
        Microsoft.PointOfService.Micr.Check = "T122000661T 0001234567O 1001"
        ' The Epson MICR through POS for .NET, at the register as the Register tile opens it (its keys on show).
        Dim serial As String = Nothing
        ' The four named settings are given to SettingsOn for the length of the Using block.
        Using settings As New SettingsOn("UseOPOS", "OPOSEpson", "RegisterSetupClassicMode", "RegisterSetup_ClassicV2")
            Using dialogs As New DialogCloser(), register As New tallebex.frmInvoiceClassic
                register.Show()
                ' Read, dated and given its food item as the cashier does, after this tick.
                dialogs.OnOpen(Of frmWic)(Function(f)
                                              ' The handler runs on later ticks too, so the empty
                                              ' food item box limits it to a single pass.
                                              If f.txtFooditemId.Text = "" Then
                                                  f.txtFooditemId.Text = "4101"
                                                  f.BeginInvoke(New Action(Sub()
                                                                               f.cmdStart.PerformClick()
                                                                               serial = f.txtserial.Text
                                                                               ' The last valid day is five days ahead, typed in
                                                                               ' the MM/dd/yy form the field takes.
                                                                               f.DateLastDay.Text = Today.AddDays(5).ToString("MM/dd/yy")
                                                                               f.cmdselect.PerformClick()
                                                                           End Sub))
                                              End If
                                              Return False
                                          End Function)
                register.cmdWicMode.PerformClick()
                ' The serial is the on-us field of the MICR string, 0001234567.
                Assert.Equal("0001234567", serial)
                ' 4.5 is CurMAR of the row for food item 4101 inserted above.
                Assert.Equal(4.5, register.WicMaxAmount)
                Assert.True(register.AlowWicOT)
                Assert.True(register.lblWICMode.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StartWithTheMICRNotClaimedOrNotFoundShowsItsErrorOnce()
        ' m_Micr is the form's private MICR field, read and overwritten by reflection to put the
        ' form into each failure state.
        Dim micr = GetType(frmWic).GetField("m_Micr", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using settings As New SettingsOn("UseOPOS", "OPOSEpson")
            Using dialogs As New DialogCloser(), f As New frmWic
                f.Show()
                ' The MICR released, as when its claim fails while the form loads.
                CType(micr.GetValue(f), Microsoft.PointOfService.Micr).Release()
                f.cmdStart.PerformClick()
                ' No MICR, as when its lookup fails while the form loads.
                micr.SetValue(f, Nothing)
                f.cmdStart.PerformClick()
                ' Each Start click adds exactly one message: the released device gives the first,
                ' the missing device the second.
                Assert.Equal("The device is not enabled.;The check reader was not found.", String.Join(";", dialogs.Shown))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WICPriceGroupsAreImportedFromAFileAndSaved()
        Dim csv As String = IO.Path.GetTempFileName()
        ' A header plus one row: group B, item 4201, a current maximum of 3.25 and a future
        ' maximum of 3.50.
        IO.File.WriteAllText(csv, "PeerGroup,FoodItemNbr,CurMARDate,CurMAR,FutMARDate,FutMAR" & vbCrLf & "B,4201,01/15/2026,3.25,02/01/2026,3.50" & vbCrLf)
        Dim uc As New ucWICMain With {.mainform = New MainScreen}
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Try
            Using dialogs As New DialogCloser(), frm As New Form
                ' The file is typed into the open-file dialog and opened.
                dialogs.OnOpen(Of Form)(Function(f)
                                            Dim d As OpenFileDialog = uc.OpenFileDialog1
                                            ' fileNameComboBox and OnClickOpenSaveButton are
                                            ' non-public members of WinForms' FileDialog. Setting
                                            ' the box and calling the method opens the file as if
                                            ' typed and confirmed, and this handler acts only on
                                            ' DialogForm windows.
                                            CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(d), ComboBox).Text = csv
                                            GetType(FileDialog).GetMethod("OnClickOpenSaveButton", flags).Invoke(d, {d, EventArgs.Empty})
                                            Return False
                                        End Function, GetType(Form).Assembly.GetType("System.Windows.Forms.DialogForm"))
                uc.Dock = DockStyle.Fill
                frm.Controls.Add(uc)
                frm.Show()
                uc.Shown()
                For Each button As C1.Win.C1Ribbon.RibbonButton In {uc.cmdImport, uc.cmdSaveImport}
                    ' Ribbon buttons raise Click through a non-public OnClick, so Import and then
                    ' Save Import are fired through reflection, in that order.
                    GetType(C1.Win.C1Ribbon.RibbonItem).GetMethod("OnClick", flags).Invoke(button, {EventArgs.Empty})
                Next
                ' Both clicks must finish without any message appearing in Shown.
                Assert.Empty(dialogs.Shown)
            End Using
        Finally
            ' The temporary CSV is deleted even when an assertion or click fails.
            IO.File.Delete(csv)
        End Try
        ' The saved row must carry both values from the file: CurMAR 3.25 and FutMAR 3.5.
        Assert.Equal(3.25, CDbl(db.Scalar("SELECT CurMAR FROM WICPriceGroup WHERE FoodItemNbr = 4201 AND PeerGroup = 'B' AND FutMAR = 3.5")))
    End Sub

    <Fact>
    Public Sub TodaysWICSerialsAreExportedFromTheReportsPanel()
        ' The vendor id appears in the export as the line HV123.
        db.Scalar("UPDATE LocationInfo SET VendorID = 'V123'")
        db.Scalar("INSERT INTO Invoices (OrderDate, WIC, WicSerial) VALUES (GETDATE(), 1, 'WX-L4')")
        ' LicensedVersion is set to 2 for this test and restored from the saved value in the
        ' Finally block.
        Dim saved As Object = CalneLix.My.MySettings.Default.LicensedVersion
        CalneLix.My.MySettings.Default.LicensedVersion = 2
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim uc As New ucReports With {.mainform = New MainScreen}
        Try
            Using dialogs As New DialogCloser(), frm As New Form
                ' Neither viewed in notepad nor sent.
                dialogs.OnOpen(Of Form)(Function(f)
                                            ' Every message box is answered No, so the export is
                                            ' neither viewed nor sent.
                                            f.DialogResult = DialogResult.No
                                            Return False
                                        End Function, GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic))
                frm.Controls.Add(uc)
                frm.Show()
                ' The first click opens the date filter, the second runs it for today.
                Dim click As Reflection.MethodInfo = GetType(C1.Win.C1Ribbon.RibbonItem).GetMethod("OnClick", flags)
                click.Invoke(uc.WIC, {EventArgs.Empty})
                For Each box As String In {"C1DateEdit1", "C1DateEdit2"}
                    ' These are the private fields behind the two date boxes, named with a leading
                    ' underscore. Setting both to today limits the export to today's invoices.
                    CType(GetType(ucReports).GetField("_" & box, flags).GetValue(uc), DevExpress.XtraEditors.DateEdit).DateTime = Today
                Next
                click.Invoke(uc.WIC, {EventArgs.Empty})
            End Using
        Finally
            CalneLix.My.MySettings.Default.LicensedVersion = CInt(saved)
        End Try
        ' Formatting as MM/dd/yyyy and removing the slashes leaves eight digits, month first. The
        ' file is named from-date, "TO", to-date, both today.
        Dim name As String = Today.ToString("MM/dd/yyyy").Replace("/", "")
        Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "DraleVik Corp", "MSA", name & "TO" & name & ".txt"))
        ' The vendor id appears prefixed with H, and the serial WX-L4 inserted above appears
        ' prefixed with D.
        Assert.Equal({"MVWIX", "HV123", "DWX-L4", "T0000001"}, lines)
    End Sub
End Class
