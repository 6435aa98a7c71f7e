' Click handlers for a setup control that copy the state of its checkboxes and text boxes into
' application settings and save them, or push edits from bound grids back to the database. Four
' handlers each fill one group of settings, call My.Settings.Save and then show a toast. Two
' handlers commit the binding edit, send the changed rows through their table adapter, then refill
' the table from the database. The terminal handlers load the terminal list into a combo box, copy
' the selected terminal's name into a text box, and register this machine's first IP address for
' that terminal before saving the number and description locally.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.ApplicationBlocks.Data
Imports DevComponents.DotNetBar

Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Writes the general register options. The whole body sits in one Try, so if any assignment or
    ''' Save throws, the message is shown and Save is skipped. Values assigned before the failure
    ''' stay changed in memory until some later Save persists them.
    ''' </summary>
    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        Try

            My.Settings.KeepCustomerInfoVisible = chkKeepCustScreenAlive.Checked
            My.Settings.TimeClockServer = chkTimeClockServer.Checked
            My.Settings.MergeInvoiceItems = chkMergeInvItem.Checked
            My.Settings.CheckUpdates = chkAllowUpdates.Checked
            My.Settings.UseQuickCash = chkQuickCash.Checked
            My.Settings.UseStrongLogin = chkStrongLogin.Checked
            My.Settings.ShowLowQtyMsg = chklowqty.Checked
            My.Settings.UseSwipeLogin = chkUseSwipeatLogin.Checked
            My.Settings.HideTaskBar = chkShowTaskbar.Checked
            My.Settings.Embedded5Digits = chkEmbedded5Digit.Checked
            My.Settings.UseShiftReportBalancing = chkShiftReport.Checked 'Register all tender balanced on day change
            My.Settings.UseDriveThruSystem = chkUseDriveThru.Checked
            My.Settings.UseDiscountCodes = chkUseDiscountCode.Checked
            My.Settings.WICOnly = ChkWICOnly.Checked

            My.Settings.RegisterSetup_AllowManageronPause = chkPause.Checked
            My.Settings.RegisterSetup_UseXReport = chkUseXreport.Checked 'Use X report Print
            My.Settings.RegisterSetupUseSounds = chkUseSounds.Checked   'Use Sound
            My.Settings.RegisterSetupLogonForEachSale = chkLogonSale.Checked    'Allow salesperson sign in for each sale
            My.Settings.RegisterSetupOnScreenKeyboard = chkKeybord.Checked  'Use OnScreen Keyboard
            My.Settings.RegisterSetupUseShoppingCart = ChkCart.Checked    'Auto open shoppping cart for new invoices
            My.Settings.RegisterSetupAllowSalesBelowZero = chkAllowZero.Checked  'Allow negative Sales
            My.Settings.RegisterSetupUseBioMetric = chkBiometric.Checked    'Use BioMetric Finger Print Scanner

            ' Exactly one register layout is chosen by setting all four mode flags together. The
            ' blocks run in order, so when several boxes are checked the last one wins: Toshiba
            ' over classic V2, over TouchServe, over Classic. If none is checked, the flags keep
            ' their previous values. Example: chkClassic and chkToshiba both checked gives
            ' ClassicMode True, ClassicV3 True, ClassicV2 False, TouchServeMode False. Both
            ' classic variants also set ClassicMode True, so code that only tests ClassicMode
            ' treats them as classic.
            If chkClassic.Checked = True Then
                My.Settings.RegisterSetupClassicMode = True
                My.Settings.RegisterSetup_ClassicV2 = False
                My.Settings.RegisterSetupTouchServeMode = False
                My.Settings.RegisterSetup_ClassicV3 = False
            End If

            If chkTouchServe.Checked = True Then
                My.Settings.RegisterSetupClassicMode = False
                My.Settings.RegisterSetup_ClassicV2 = False
                My.Settings.RegisterSetupTouchServeMode = True
                My.Settings.RegisterSetup_ClassicV3 = False
            End If

            If chkclassicV2.Checked = True Then
                My.Settings.RegisterSetupClassicMode = True
                My.Settings.RegisterSetup_ClassicV2 = True
                My.Settings.RegisterSetupTouchServeMode = False
                My.Settings.RegisterSetup_ClassicV3 = False
            End If

            If chkToshiba.Checked = True Then
                My.Settings.RegisterSetupClassicMode = True
                My.Settings.RegisterSetup_ClassicV2 = False
                My.Settings.RegisterSetupTouchServeMode = False
                My.Settings.RegisterSetup_ClassicV3 = True
            End If

            My.Settings.RegisterSetupStartToPOS = ChkPOS.Checked   'Auto start to POS screen
            My.Settings.RegisterSetupStartToBackOffice = chkBackOffice.Checked   'Auto start to BackOffice Screen
            My.Settings.RegisterSetupShowMsgSalesBelowZero = chkShowBelowZero.Checked   'Show Message when Sales below zero
            ' Text boxes are assigned as they stand. Any conversion to the setting's type happens
            ' here, and a failure goes to the Catch below before Save runs.
            My.Settings.RegisterSetupDailyGoal = txtGoal.Text  'Register Daily Goal
            My.Settings.RegisterSetupQTYCharacters = txtQuantity.Text  'total characters for Quantity
            My.Settings.RegisterSetupShowWarningTOBLicense = chkWarningTOBlicense.Checked  'Show Warning for TOB License
            My.Settings.RegisterSetupDoNotTenderonWalkin = chknoTenderonwalkin.Checked  'Surpress Tendering for walkin customers
            My.Settings.RegisterSetupGiveCashBack = Chckusecashback.Checked  'Allow give cash back
            My.Settings.RegisterSetupOnScreenKeyboardSolid = ChkOnscreenSolid.Checked  'On screen Keyboard solid
            My.Settings.RegisterSetup_UsePause = chkUsePause.Checked
            My.Settings.RegisterSetup_UseSearchForInvoice = chkSearchForInvoice.Checked  'Show search option in store customer
            My.Settings.RegisterSetup_UsePasswordonNoSale = chkUsePassonNS.Checked

            My.Settings.UseToshibaDrawerOPOS = chkToshibaDrawer.Checked
            'code to set max amount allowedd for Open Department
            My.Settings.RegisterSetupOpenDeptMax = txtMaxAmount.Text  'Max Open Department Amount
            My.Settings.RegisterSetupUseHandHeld = chkHandHeld.Checked  'Usign hand held pocket PC scanner to scan
            My.Settings.PhoneOrder = chkPhone.Checked  'Show when it is Phone Order
            My.Settings.TakeOut = chkTakeout.Checked
            My.Settings.DineIn = chkDinein.Checked
            My.Settings.DriveThru = chkDrivethru.Checked

            ' These display flags are separate settings from the PhoneOrder, TakeOut, DineIn and
            ' DriveThru flags set just above. Both groups are copied from their own checkboxes.
            My.Settings.TouchServer_Show_PhoneOrder = chkShowPhone.Checked
            My.Settings.TouchServer_Show_TakeOut = chkShowTakeout.Checked
            My.Settings.TouchServer_Show_DineIn = ChkShowDinein.Checked
            My.Settings.TouchServer_Show_DriveThru = chkShowDrivethru.Checked


            My.Settings.UseReasonCodes = chkUseReturnCode.Checked
            My.Settings.CloseDayWithOnHoldInvoices = chkOnHoldCloseDay.Checked
            ' This single Save persists every assignment above. It is reached only when none of
            ' them threw.
            My.Settings.Save()

            dialogs.ShowToast("Register Settings Updated", Me, eToastPosition.MiddleCenter)

        Catch exp As Exception
            dialogs.ShowError(exp.Message, "QualaTiaPOS")
        End Try

    End Sub
    ''' <summary>
    ''' Same commit-then-reload pattern as the location handler below. EndEdit pushes the pending
    ''' control edit into the current TaxInfo row so that Update sees it as changed. Update then
    ''' writes the changed rows to the database. There is no Try, so a database failure propagates
    ''' out of the handler before the toast is shown.
    ''' </summary>
    Private Sub cmdupdate1_Click(sender As Object, e As EventArgs) Handles cmdtaxupdate.Click

        TaxInfoBindingSource.EndEdit()
        Me.TaxInfoTableAdapter.Update(POSDataSet.TaxInfo)

        dialogs.ShowToast("Record Updated", Me, eToastPosition.MiddleCenter)

        ' After the update, any pending edit is dropped and Fill reloads TaxInfo, so the bound
        ' controls show what is now stored rather than local row state.
        TaxInfoBindingSource.CancelEdit()
        Me.TaxInfoTableAdapter.Fill(Me.POSDataSet.TaxInfo)

    End Sub

    ''' <summary>
    ''' Commits the bound LocationInfo edit, writes it through the adapter, then cancels and refills
    ''' the table so the form reflects the database. The steps are in the same order as the tax
    ''' handler, also without error handling.
    ''' </summary>
    Private Sub cmdLocationUpdate_Click(sender As Object, e As EventArgs) Handles cmdLocationUpdate.Click

        LocationInfoBindingSource.EndEdit()
        Me.LocationInfoTableAdapter.Update(POSDataSet.LocationInfo)
        dialogs.ShowToast("Record Settings Updated", Me, eToastPosition.MiddleCenter)
        LocationInfoBindingSource.CancelEdit()
        Me.LocationInfoTableAdapter.Fill(Me.POSDataSet.LocationInfo)

    End Sub

    ''' <summary>
    ''' Saves per-tender behaviour in four groups: print receipt, open drawer, use tender and allow
    ''' overtender. Not every tender has every flag. EBT cash appears only under use tender, and
    ''' overtender covers only cash, check, debit and food stamp. With no Try here, an exception
    ''' from any assignment or from Save leaves the handler without saving or showing the toast.
    ''' </summary>
    Private Sub cmdTenderUpdate_Click(sender As Object, e As EventArgs) Handles cmdTenderUpdate.Click
        My.Settings.TenderSetting_Cash_PrintReceipt = PRCash.Checked    'Print Receipt for Cash Transactions

        My.Settings.TenderSetting_Credit_PrintReceipt = PRCredit.Checked     'Print Receipt for Credit Transactions
        My.Settings.TenderSetting_Check_PrintReceipt = PRCHECK.Checked      'Print Receipt for Check Transactions
        My.Settings.TenderSetting_Debit_PrintReceipt = PRDebit.Checked      'Print Receipt for Debit Transactions
        My.Settings.TenderSetting_FoodStamp_PrintReceipt = PRFOODSTAMP.Checked  'Print Receipt for Foodstamp Transactions
        My.Settings.TenderSetting_GiftCard_PrintReceipt = PRGIFTCARD.Checked  'Print Receipt for GiftCard Transactions
        My.Settings.TenderSetting_HouseAccount_PrintReceipt = PRHOUSEACCOUNT.Checked  'Print Receipt for House Transactions

        'Open Drawer Settings
        My.Settings.TenderSetting_Cash_OpenDrawer = ODCASH.Checked  'Open Drawer for Cash Transactions
        My.Settings.TenderSetting_Credit_OpenDrawer = ODCREDIT.Checked   'Open Drawer for Credit Transactions
        My.Settings.TenderSetting_Check_OpenDrawer = ODCHECK.Checked   'Open Drawer for Check Transactions
        My.Settings.TenderSetting_Debit_OpenDrawer = ODDEBIT.Checked   'Open Drawer for Debit Transactions
        My.Settings.TenderSetting_FoodStamp_OpenDrawer = ODFOODSTAMP.Checked   'Open Drawer for Food Stamp Transactions
        My.Settings.TenderSetting_GiftCard_OpenDrawer = ODGIFTCARD.Checked   'Open Drawer for Gift Card Transactions
        My.Settings.TenderSetting_HouseAccount_OpenDrawer = ODHOUSEACCOUNT.Checked   'Open Drawer for House Account Transactions

        'Use Tender Settings
        My.Settings.TenderSetting_Cash_UseTender = UTCASH.Checked
        My.Settings.TenderSetting_Credit_UseTender = UTCREDIT.Checked
        My.Settings.TenderSetting_Check_UseTender = UTCHECK.Checked
        My.Settings.TenderSetting_Debit_UseTender = UTDEBIT.Checked
        My.Settings.TenderSetting_FoodStamp_UseTender = UTFOODSTAMP.Checked
        My.Settings.TenderSetting_EBTCash_UseTender = UTEBTCASH.Checked
        My.Settings.TenderSetting_GiftCard_UseTender = UTGIFTCARD.Checked
        My.Settings.TenderSetting_HouseAccount_UseTender = UTHOUSEACCOUNT.Checked

        'Allow Overtendering Tenders
        My.Settings.TenderSetting_Cash_AllowOverTendeer = AOCASH.Checked
        My.Settings.TenderSetting_Check_AllowOverTender = AOCHECK.Checked
        My.Settings.TenderSetting_Debit_AllowOverTender = AODEBIT.Checked
        My.Settings.TenderSetting_FoodStamp_AlowOverTender = AOFOODSTAMP.Checked


        'Use Check Files
        My.Settings.RegisterSetupUseCheckFile = chkUseCheckFile.Checked
        My.Settings.CheckOTAmount = txtCheckOT.Text
        ' This passes the CheckState enum rather than the Checked Boolean. The stored value
        ' therefore comes from converting Unchecked 0, Checked 1 or Indeterminate 2 to the
        ' setting's type.
        My.Settings.UseDailyDeal = chkdailydeal.CheckState


        My.Settings.Save()

        dialogs.ShowToast("Register Settings Updated", Me, eToastPosition.MiddleCenter)

    End Sub

    ''' <summary>
    ''' Mixes settings writes with a database update and saves in two stages. The ReceiptSetup table
    ''' is updated before any printer setting is assigned, so a database exception, with no Try
    ''' here, stops the handler before the printers are touched.
    ''' </summary>
    Private Sub cmdReceiptSetupUpdate_Click(sender As Object, e As EventArgs) Handles cmdReceiptSetupUpdate.Click

        My.Settings.UseWICPrintAmount = chkWICPrice.Checked

        My.Settings.ShowOrderType = chkShowOrderType.Checked
        My.Settings.OPOSEpson = chkOPOSEpson.Checked

        ' EndEdit must come before Update so that edits still held in bound controls are part of
        ' the changed rows that get written.
        ReceiptSetupBindingSource.EndEdit()
        Me.ReceiptSetupTableAdapter.Update(POSDataSet.ReceiptSetup)


        My.Settings.UsePrintKitchenitems = chkPrintItemsOnly.Checked

        'Receipt Printer Setup
        My.Settings.PrinterSetupPrinter1 = Printer1.Text  'Receipt Printer
        My.Settings.PrinterSetupPrinter2 = Printer2.Text  'KitchenPrinter 1
        My.Settings.PrinterSetupPrinter3 = Printer3.Text  'KitchenPrinter 2
        My.Settings.PrinterSetupPrinter4 = Printer4.Text  'KitchenPrinter 3
        My.Settings.PrinterSetupPrinter5 = Printer5.Text  'KitchenPrinter 4
        My.Settings.PrinterSetupPrinter6 = Printer6.Text  'Drinks Station
        My.Settings.PrinterSetupPrinter7 = Printer7.Text  'Check Printer
        My.Settings.PrinterSetupPrinter8 = Printer8.Text  'Invoice Printer
        My.Settings.PrinterSetupPrinter9 = Printer9.Text  'Invoice Printer
        My.Settings.PrinterSetupPrinter10 = Printer10.Text  'Invoice Printer 2
        My.Settings.PrinterSetupPrinter11 = Printer11.Text  'Invoice Printer 2
        My.Settings.PrinterSetupPrinter12 = Printer12.Text  'Invoice Printer 3
        My.Settings.PrinterSetupPrinter13 = Printer13.Text  'Invoice Printer 3
        My.Settings.PrinterSetupPrinter14 = Printer14.Text  'Invoice Printer 4
        My.Settings.PrinterSetupPrinter15 = Printer15.Text  'Invoice Printer 4
        My.Settings.PrinterSetupPrinter16 = Printer16.Text  'Report Printer 1
        My.Settings.PrinterSetupPrinter17 = Printer17.Text  'Report Printer 2
        My.Settings.PrinterSetupPrinter18 = Printer18.Text  'Report Printer 2
        My.Settings.PrinterSetupPrinter19 = Printer19.Text  'Report Printer 2

        ' Copy counts are taken straight from the text boxes, with no range check in this handler.
        My.Settings.ReceiptSetup_Copies1 = txtCopies1.Text
        My.Settings.ReceiptSetup_Copies2 = txtCopies2.Text
        My.Settings.ReceiptSetup_Copies3 = txtCopies3.Text
        My.Settings.ReceiptSetup_Copies4 = txtCopies4.Text
        My.Settings.ReceiptSetup_Copies5 = txtCopies5.Text
        My.Settings.ReceiptSetup_Copies6 = txtCopies6.Text
        My.Settings.ReceiptSetup_Copies7 = txtCopies7.Text
        My.Settings.ReceiptSetup_Copies8 = txtCopies8.Text
        My.Settings.ReceiptSetup_Copies9 = txtCopies9.Text
        My.Settings.ReceiptSetup_Copies10 = txtCopies10.Text
        My.Settings.ReceiptSetup_Copies11 = txtCopies11.Text
        My.Settings.ReceiptSetup_Copies12 = txtCopies12.Text
        My.Settings.ReceiptSetup_Copies13 = txtCopies13.Text
        My.Settings.ReceiptSetup_Copies14 = txtCopies14.Text
        My.Settings.ReceiptSetup_Copies15 = txtCopies15.Text
        My.Settings.ReceiptSetup_Copies16 = txtCopies16.Text
        My.Settings.ReceiptSetup_Copies17 = txtCopies17.Text
        My.Settings.ReceiptSetup_Copies18 = txtCopies18.Text
        My.Settings.ReceiptSetup_Copies19 = txtCopies19.Text

        My.Settings.ReceiptSetup_UseReport1 = ChkUseReport1.Checked
        My.Settings.ReceiptSetup_UseReport2 = ChkUseReport2.Checked
        My.Settings.ReceiptSetup_UseReport3 = ChkUseReport3.Checked
        My.Settings.ReceiptSetup_UseReport4 = ChkUseReport4.Checked
        My.Settings.ReceiptSetup_UseReport5 = ChkUseReport5.Checked
        My.Settings.ReceiptSetup_UseReport6 = ChkUseReport6.Checked
        My.Settings.ReceiptSetup_UseReport7 = ChkUseReport7.Checked
        My.Settings.ReceiptSetup_UseReport8 = ChkUseReport8.Checked
        My.Settings.ReceiptSetup_UseReport9 = ChkUseReport9.Checked
        My.Settings.ReceiptSetup_UseReport10 = ChkUseReport10.Checked
        My.Settings.ReceiptSetup_UseReport11 = ChkUseReport11.Checked
        My.Settings.ReceiptSetup_UseReport12 = ChkUseReport12.Checked
        My.Settings.ReceiptSetup_UseReport13 = ChkUseReport13.Checked
        My.Settings.ReceiptSetup_UseReport14 = ChkUseReport14.Checked
        My.Settings.ReceiptSetup_UseReport15 = ChkUseReport15.Checked
        My.Settings.ReceiptSetup_UseReport16 = ChkUseReport16.Checked
        My.Settings.ReceiptSetup_UseReport17 = ChkUseReport17.Checked
        My.Settings.ReceiptSetup_UseReport18 = ChkUseReport18.Checked
        My.Settings.ReceiptSetup_UseReport19 = ChkUseReport19.Checked

        'Endorse for Checks
        My.Settings.RegisterSetupUseCheckEndorse = chkUseCheckEndorse.Checked
        My.Settings.UseOPOS = chkOPOS.Checked
        ' The first Save persists everything assigned so far: the receipt flags, printers, copies,
        ' report flags, check endorse and OPOS. The invoice and KDS settings below are persisted
        ' only by the second Save.
        My.Settings.Save()

        'invoice Setings
        My.Settings.InvoiceSetupUseLogo = chkUseLogo.Checked 'Show Logo
        My.Settings.InvoiceSetupUsePackingSlip = chkUsePackingSlip.Checked 'Use Packing Slip
        My.Settings.InvoiceSetupUseDrinksPrinter = chkUseDrinks.Checked 'Use Drinks Printer
        My.Settings.InvoiceSetupTemplate = txtTemplate.Text  'InVoice Template

        'Use KDS
        My.Settings.UseKDS = chkUseKDS.Checked
        My.Settings.KDSdumpPath = txtKDSDumpPath.Text

        My.Settings.PrintOPOSDemand = chkOPOSPrint.Checked
        My.Settings.WICEndorse = checkWicEndorse.Checked

        ' The second Save writes the invoice template, KDS and endorse settings assigned after the
        ' first Save.
        My.Settings.Save()

        dialogs.ShowToast("Register Settings Updated", Me, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Reloads the terminal list from the database on every click of the combo box. Each row shows
    ''' TerminalId, while SelectedValue returns TerminalName, which the selection handler copies
    ''' into txtTerminal.
    ''' </summary>
    Private Sub cmboTerminalNumber_Click(sender As Object, e As EventArgs) Handles cmboTerminalNumber.Click

        Dim dvCustomerDataView As New DataView(tallebex.dbConnection.GetTerminals)

        cmboTerminalNumber.DataSource = dvCustomerDataView
        cmboTerminalNumber.DisplayMember = "TerminalId"
        cmboTerminalNumber.ValueMember = "TerminalName"
        ' The text box is cleared after the binding is set up, so a name written by selection
        ' events during rebinding is wiped until the user picks a row.
        txtTerminal.Text = String.Empty

    End Sub

    Private Sub cmboTerminalNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmboTerminalNumber.SelectedIndexChanged
        ' VB's And evaluates both sides, which is harmless here. The Nothing test is what protects
        ' the ToString call. It also skips the moment during rebinding when there is no selected
        ' row or value.
        If Not cmboTerminalNumber.SelectedValue Is Nothing And cmboTerminalNumber.SelectedIndex > -1 Then
            txtTerminal.Text = cmboTerminalNumber.SelectedValue.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Registers this machine against the selected terminal in the database, then stores the
    ''' terminal number and description in local settings.
    ''' </summary>
    Private Sub cmdAssign_Click(sender As Object, e As EventArgs) Handles cmdAssign.Click

        ' The host lookups run outside both Try blocks. A DNS failure, or an empty address list at
        ' addr(0), ends the handler before anything is written. When the host has several
        ' addresses, only the first one returned is recorded.
        Dim sHostName As String = System.Net.Dns.GetHostName()

        Dim ipEntry As System.Net.IPHostEntry = _
        System.Net.Dns.GetHostByName(sHostName)

        Dim addr As System.Net.IPAddress() = ipEntry.AddressList

        Dim ip As String = addr(0).ToString
        Try

            Dim oDRV As DataRowView = cmboTerminalNumber.SelectedItem

            ' The combo box text is the displayed TerminalId, and assigning it to an Integer
            ' converts it implicitly. For example "3" becomes 3, while non-numeric text throws and
            ' is reported by the Catch below.
            Dim TID As Integer = cmboTerminalNumber.Text
            ' Single quotes are doubled so the name can sit inside a SQL string literal. For
            ' example, O'Neil becomes O''Neil. Only this copy goes to the database.
            Dim TerminalName As String = txtTerminal.Text.Replace("'", "''")
            tallebex.dbConnection.UpdateTerminalWithIP(TID, ip, 1, TerminalName)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

        ' This second Try runs even when the database update above failed, so the local settings
        ' are saved either way. They store the raw txtTerminal text, not the quote-doubled form.
        Try

            My.Settings.RegisterSetupTerminalDescription = txtTerminal.Text
            My.Settings.RegisterSetupTerminalNumber = cmboTerminalNumber.Text
            My.Settings.Save()
            dialogs.ShowToast("Register Settings Updated", Me, eToastPosition.MiddleCenter)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub

End Class
