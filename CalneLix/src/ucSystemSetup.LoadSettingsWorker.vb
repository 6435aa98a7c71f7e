' Loads the register's stored configuration into the System Setup control without blocking the
' screen while data loads. The worker's DoWork handler fills the dataset's Settings table on its
' background thread. It then hands one delegate to the UI thread, which copies each saved
' application setting into the matching checkbox, text box or combo on the setup tabs. That
' delegate also fills the printer lists, seeds the terminal combo and refreshes the dual-screen
' options. It closes the shared waiting form on both the success and the error path. Because
' Option Strict is off, any non-string setting written to a Text property is converted implicitly.
Option Strict Off
Option Explicit On
Imports System.Management
Imports Microsoft.PointOfService
Imports System.Data.SqlServerCe
Imports Microsoft.Win32
Imports System.ComponentModel

Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

#Region "BackgroundWorker1_DoWork"
    ''' <summary>
    ''' Runs on a thread-pool thread, so only the table fill happens off the UI thread; every
    ''' control access is routed through Invoke below. Fill sits outside the Try, so if it fails
    ''' DoWork ends before any control is touched, the BackgroundWorker reports the exception
    ''' through RunWorkerCompleted's Error, and the waiting form is not closed here.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        '   ' '''''Start Delay loading'''''''''
        SettingsTableAdapter.Fill(Me.POSDataSet.Settings)
        ' Invoke is synchronous: DoWork waits until the whole delegate has run on the control's
        ' own thread, so RunWorkerCompleted fires only after every control has been populated.
        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
        ' The first assignment that throws skips all later ones in this block; the controls
        ' already set keep their loaded values and the rest keep what they showed before.
        Try
            ' Online-order group: login id and transaction key go into text boxes, and the polling
            ' and popup flags go into checkboxes.
            chkKeepCustScreenAlive.Checked = My.Settings.KeepCustomerInfoVisible
            txtLoginid.Text = My.Settings.OnlineOrderLoginId
            txtTransactionKey.Text = My.Settings.OnlineOrderTransacKey
            chkWeb2Min.Checked = My.Settings.OnlineOrderCheckWeb
            chkShowOrderPopup.Checked = My.Settings.OnlineOrderShowOrderPOP

            ' Each line copies one saved flag straight into a checkbox; the writes are
            ' independent, so their order matters only where a later line reads a control set
            ' earlier.
            chkOPOSEpson.Checked = My.Settings.OPOSEpson
            chkTimeClockServer.Checked = My.Settings.TimeClockServer
            chkMergeInvItem.Checked = My.Settings.MergeInvoiceItems

            chkAllowUpdates.Checked = My.Settings.CheckUpdates
            chkQuickCash.Checked = My.Settings.UseQuickCash

            chkWICPrice.Checked = My.Settings.UseWICPrintAmount
            chkPrinterDrawer.Checked = My.Settings.UsePrinterCashDrawer
            chkUseSmallLCD.Checked = My.Settings.UseSmallDualScreen
            chkStrongLogin.Checked = My.Settings.UseStrongLogin
            chkKB500.Checked = My.Settings.KB500Keyboard
            chklowqty.Checked = My.Settings.ShowLowQtyMsg
            chkShowOrderType.Checked = My.Settings.ShowOrderType
            chkUseSwipeatLogin.Checked = My.Settings.UseSwipeLogin
            chkShowTaskbar.Checked = My.Settings.HideTaskBar

            chkEmbedded5Digit.Checked = My.Settings.Embedded5Digits
            chkBemaTechDrawer.Checked = My.Settings.UseBematech
            chkUseComPortScale.Checked = My.Settings.USECOMPortScale
            ComPortScale.Text = My.Settings.COMPortScale
            chkusepoledisplay.Checked = My.Settings.UsePoleDisplay
            cmboPoleDsiplay.Text = My.Settings.PoleDisplayPort
            chkShiftReport.Checked = My.Settings.UseShiftReportBalancing
            chkPrintItemsOnly.Checked = My.Settings.UsePrintKitchenitems
            chkUseDiscountCode.Checked = My.Settings.UseDiscountCodes
            Chckusecashback.Checked = My.Settings.RegisterSetupGiveCashBack
            '''''''''''''new settings 6162013''''''''''''''''''
            chkUseSounds.Checked = My.Settings.RegisterSetupUseSounds
            ' Register-mode options loaded from the RegisterSetup settings group.
            chkLogonSale.Checked = My.Settings.RegisterSetupLogonForEachSale
            chkKeybord.Checked = My.Settings.RegisterSetupOnScreenKeyboard
            ChkCart.Checked = My.Settings.RegisterSetupUseShoppingCart
            chkUsePCCahrge.Checked = My.Settings.RegisterSetupUsePCCharge
            chkUseMercury.Checked = My.Settings.RegisterSetupUseMercuryPay
            chkAllowZero.Checked = My.Settings.RegisterSetupAllowSalesBelowZero
            chkBiometric.Checked = My.Settings.RegisterSetupUseBioMetric
            chkclassicV2.Checked = My.Settings.RegisterSetup_ClassicV2
            ' ClassicV2 takes precedence over classic mode, so both are never shown checked after
            ' loading. For example, with ClassicV2 = True and ClassicMode = True, chkClassic ends
            ' up False. This line reads chkclassicV2, so that checkbox must already be set, as it
            ' is one line above.
            If chkclassicV2.Checked = True Then chkClassic.Checked = False Else chkClassic.Checked = My.Settings.RegisterSetupClassicMode
            chkTouchServe.Checked = My.Settings.RegisterSetupTouchServeMode
            ChkPOS.Checked = My.Settings.RegisterSetupStartToPOS
            chkBackOffice.Checked = My.Settings.RegisterSetupStartToBackOffice
            txtQuantity.Text = My.Settings.RegisterSetupQTYCharacters
            chkShowBelowZero.Checked = My.Settings.RegisterSetupShowMsgSalesBelowZero
            ChkOnscreenSolid.Checked = My.Settings.RegisterSetupOnScreenKeyboardSolid
            ''''''''''''''newwwww tender setting''''''''''''''''''''''''''''
            PRCash.Checked = My.Settings.TenderSetting_Cash_PrintReceipt
            PRCredit.Checked = My.Settings.TenderSetting_Credit_PrintReceipt
            PRCHECK.Checked = My.Settings.TenderSetting_Check_PrintReceipt
            PRDebit.Checked = My.Settings.TenderSetting_Debit_PrintReceipt
            PRFOODSTAMP.Checked = My.Settings.TenderSetting_FoodStamp_PrintReceipt
            PRGIFTCARD.Checked = My.Settings.TenderSetting_GiftCard_PrintReceipt
            PRHOUSEACCOUNT.Checked = My.Settings.TenderSetting_HouseAccount_PrintReceipt

            ' Open-drawer column of the tender grid, covering the same seven tender types.
            ODCASH.Checked = My.Settings.TenderSetting_Cash_OpenDrawer
            ODCREDIT.Checked = My.Settings.TenderSetting_Credit_OpenDrawer
            ODCHECK.Checked = My.Settings.TenderSetting_Check_OpenDrawer
            ODDEBIT.Checked = My.Settings.TenderSetting_Debit_OpenDrawer
            ODFOODSTAMP.Checked = My.Settings.TenderSetting_FoodStamp_OpenDrawer
            ODGIFTCARD.Checked = My.Settings.TenderSetting_GiftCard_OpenDrawer
            ODHOUSEACCOUNT.Checked = My.Settings.TenderSetting_HouseAccount_OpenDrawer

            ' Use-tender column, which enables each tender type on the register.
            UTCASH.Checked = My.Settings.TenderSetting_Cash_UseTender
            UTCREDIT.Checked = My.Settings.TenderSetting_Credit_UseTender
            UTCHECK.Checked = My.Settings.TenderSetting_Check_UseTender
            UTDEBIT.Checked = My.Settings.TenderSetting_Debit_UseTender
            UTFOODSTAMP.Checked = My.Settings.TenderSetting_FoodStamp_UseTender
            UTGIFTCARD.Checked = My.Settings.TenderSetting_GiftCard_UseTender
            UTHOUSEACCOUNT.Checked = My.Settings.TenderSetting_HouseAccount_UseTender

            ' EBT cash appears only in the use-tender column; it has no receipt, drawer or
            ' over-tender checkbox here.
            UTEBTCASH.Checked = My.Settings.TenderSetting_EBTCash_UseTender

            ' Allow-over-tender applies to only four tenders: cash, check, debit and food stamp.
            AOCASH.Checked = My.Settings.TenderSetting_Cash_AllowOverTendeer
            AOCHECK.Checked = My.Settings.TenderSetting_Check_AllowOverTender
            AODEBIT.Checked = My.Settings.TenderSetting_Debit_AllowOverTender
            AOFOODSTAMP.Checked = My.Settings.TenderSetting_FoodStamp_AlowOverTender
            '''''''''''''''''''''''''''end'''''''''''''''''''''''''''''''''''''''''''''''''''
            PopulateListControlWithPrinters()
            Printer1.Text = My.Settings.PrinterSetupPrinter1
            Printer2.Text = My.Settings.PrinterSetupPrinter2
            Printer3.Text = My.Settings.PrinterSetupPrinter3
            Printer4.Text = My.Settings.PrinterSetupPrinter4
            Printer5.Text = My.Settings.PrinterSetupPrinter5
            Printer6.Text = My.Settings.PrinterSetupPrinter6
            Printer7.Text = My.Settings.PrinterSetupPrinter7
            Printer8.Text = My.Settings.PrinterSetupPrinter8
            Printer9.Text = My.Settings.PrinterSetupPrinter9
            Printer10.Text = My.Settings.PrinterSetupPrinter10
            Printer11.Text = My.Settings.PrinterSetupPrinter11
            Printer12.Text = My.Settings.PrinterSetupPrinter12
            Printer13.Text = My.Settings.PrinterSetupPrinter13
            Printer14.Text = My.Settings.PrinterSetupPrinter14
            Printer15.Text = My.Settings.PrinterSetupPrinter15
            Printer16.Text = My.Settings.PrinterSetupPrinter16
            Printer17.Text = My.Settings.PrinterSetupPrinter17
            Printer18.Text = My.Settings.PrinterSetupPrinter18
            Printer19.Text = My.Settings.PrinterSetupPrinter19

            ' Slot N lines up across the three blocks: PrinterN, txtCopiesN and ChkUseReportN
            ' together describe one receipt or report output.
            txtCopies1.Text = My.Settings.ReceiptSetup_Copies1
            txtCopies2.Text = My.Settings.ReceiptSetup_Copies2
            txtCopies3.Text = My.Settings.ReceiptSetup_Copies3
            txtCopies4.Text = My.Settings.ReceiptSetup_Copies4
            txtCopies5.Text = My.Settings.ReceiptSetup_Copies5
            txtCopies6.Text = My.Settings.ReceiptSetup_Copies6
            txtCopies7.Text = My.Settings.ReceiptSetup_Copies7
            txtCopies8.Text = My.Settings.ReceiptSetup_Copies8
            txtCopies9.Text = My.Settings.ReceiptSetup_Copies9
            txtCopies10.Text = My.Settings.ReceiptSetup_Copies10
            txtCopies11.Text = My.Settings.ReceiptSetup_Copies11
            txtCopies12.Text = My.Settings.ReceiptSetup_Copies12
            txtCopies13.Text = My.Settings.ReceiptSetup_Copies13
            txtCopies14.Text = My.Settings.ReceiptSetup_Copies14
            txtCopies15.Text = My.Settings.ReceiptSetup_Copies15
            txtCopies16.Text = My.Settings.ReceiptSetup_Copies16
            txtCopies17.Text = My.Settings.ReceiptSetup_Copies17
            txtCopies18.Text = My.Settings.ReceiptSetup_Copies18
            txtCopies19.Text = My.Settings.ReceiptSetup_Copies19


            ' The report flags are independent, so report 15 being loaded before report 14 has no
            ' effect on the result.
            ChkUseReport1.Checked = My.Settings.ReceiptSetup_UseReport1
            ChkUseReport2.Checked = My.Settings.ReceiptSetup_UseReport2
            ChkUseReport3.Checked = My.Settings.ReceiptSetup_UseReport3
            ChkUseReport4.Checked = My.Settings.ReceiptSetup_UseReport4
            ChkUseReport5.Checked = My.Settings.ReceiptSetup_UseReport5
            ChkUseReport6.Checked = My.Settings.ReceiptSetup_UseReport6
            ChkUseReport7.Checked = My.Settings.ReceiptSetup_UseReport7
            ChkUseReport8.Checked = My.Settings.ReceiptSetup_UseReport8
            ChkUseReport9.Checked = My.Settings.ReceiptSetup_UseReport9
            ChkUseReport10.Checked = My.Settings.ReceiptSetup_UseReport10
            ChkUseReport11.Checked = My.Settings.ReceiptSetup_UseReport11
            ChkUseReport12.Checked = My.Settings.ReceiptSetup_UseReport12
            ChkUseReport13.Checked = My.Settings.ReceiptSetup_UseReport13
            ChkUseReport15.Checked = My.Settings.ReceiptSetup_UseReport15
            ChkUseReport14.Checked = My.Settings.ReceiptSetup_UseReport14
            ChkUseReport16.Checked = My.Settings.ReceiptSetup_UseReport16
            ChkUseReport17.Checked = My.Settings.ReceiptSetup_UseReport17
            ChkUseReport18.Checked = My.Settings.ReceiptSetup_UseReport18
            ChkUseReport19.Checked = My.Settings.ReceiptSetup_UseReport19
            ' Appends the saved terminal number as an item and selects index 0. On an empty combo
            ' that item becomes index 0 and is selected. If the combo already holds items, index 0
            ' is the earlier item instead.
            cmboTerminalNumber.Items.Add(My.Settings.RegisterSetupTerminalNumber)
            Me.cmboTerminalNumber.SelectedIndex = 0

            txtTerminal.Text = My.Settings.RegisterSetupTerminalDescription
            txtGoal.Text = My.Settings.RegisterSetupDailyGoal

            chkmmf.Checked = My.Settings.UseMMFDrawer
            txtMMFDrawer.TextDetached = True
            txtMMFDrawer.Text = My.Settings.MMFDrawerID
            chklogic.Checked = My.Settings.UseLogicControlDrawer
            cmboPortDrawer2.Text = My.Settings.LogicControlComPort

            ' Invoice-setup group: template text plus the logo, packing-slip and drinks-printer
            ' flags.
            txtTemplate.Text = My.Settings.InvoiceSetupTemplate
            chkUseLogo.Checked = My.Settings.InvoiceSetupUseLogo
            chkUsePackingSlip.Checked = My.Settings.InvoiceSetupUsePackingSlip
            chkUseDrinks.Checked = My.Settings.InvoiceSetupUseDrinksPrinter


            ' The scanner-scale port and enable flag come from the RegisterSetup_ scale settings,
            ' separate from the COM-port scale loaded earlier.
            chkUseCheckFile.Checked = My.Settings.RegisterSetupUseCheckFile
            cmboScalePort.Text = My.Settings.RegisterSetup_ScannerScaleCom
            chkUseScalescanner.Checked = My.Settings.RegisterSetup_UseScannerScale
            chkPause.Checked = My.Settings.RegisterSetup_AllowManageronPause
            '''''new on r8
            chkUseCheckEndorse.Checked = My.Settings.RegisterSetupUseCheckEndorse
            chkUseXreport.Checked = My.Settings.RegisterSetup_UseXReport
            chkToshiba.Checked = My.Settings.RegisterSetup_ClassicV3
            chkUsePause.Checked = My.Settings.RegisterSetup_UsePause
            chkSearchForInvoice.Checked = My.Settings.RegisterSetup_UseSearchForInvoice
            chkLastFour.Checked = My.Settings.RegisterSetup_VerifyLastFourCredit
            chkUsePassonNS.Checked = My.Settings.RegisterSetup_UsePasswordonNoSale
            chkToshibaDrawer.Checked = My.Settings.UseToshibaDrawerOPOS
            txtMaxAmount.Text = My.Settings.RegisterSetupOpenDeptMax
            chkHandHeld.Checked = My.Settings.RegisterSetupUseHandHeld
            ' Order-type flags come first, then the TouchServe Show_ flags that control whether
            ' each order type is shown.
            chkPhone.Checked = My.Settings.PhoneOrder
            chkTakeout.Checked = My.Settings.TakeOut
            chkDinein.Checked = My.Settings.DineIn
            chkDrivethru.Checked = My.Settings.DriveThru
            chkShowPhone.Checked = My.Settings.TouchServer_Show_PhoneOrder
            chkShowTakeout.Checked = My.Settings.TouchServer_Show_TakeOut
            ChkShowDinein.Checked = My.Settings.TouchServer_Show_DineIn
            chkShowDrivethru.Checked = My.Settings.TouchServer_Show_DriveThru
            ' Return-code checkbox follows the UseReasonCodes setting; the OPOS and KDS flags and
            ' the KDS dump folder follow.
            chkUseReturnCode.Checked = My.Settings.UseReasonCodes
            chkOPOS.Checked = My.Settings.UseOPOS
            chkUseKDS.Checked = My.Settings.UseKDS
            txtKDSDumpPath.Text = My.Settings.KDSdumpPath
            Chckusecashback.Checked = My.Settings.RegisterSetupGiveCashBack
            txtCheckOT.Text = My.Settings.CheckOTAmount
            chkOnHoldCloseDay.Checked = My.Settings.CloseDayWithOnHoldInvoices
            chkOPOSPrint.Checked = My.Settings.PrintOPOSDemand
            ' Backup tab 
            txtBackupPath.Text = My.Settings.BackDPPath
            CheckUseBackup.Checked = My.Settings.BackUPEnable
            CheckMon.Checked = My.Settings.BackUPMon
            CheckTues.Checked = My.Settings.BackUPTues
            CheckWed.Checked = My.Settings.BackUPWed
            CheckThurs.Checked = My.Settings.BackUPThur
            CheckFri.Checked = My.Settings.BackUPFri
            CheckSat.Checked = My.Settings.BackUPSat
            CheckSun.Checked = My.Settings.BackUPSun
            ComboHour.Text = My.Settings.BackUPTime
            checkWicEndorse.Checked = My.Settings.WICEndorse
            ChkWICOnly.Checked = My.Settings.WICOnly
            ' The second backup destination has its own enable flag and path, loaded independently
            ' of the first.
            chkusepath2.Checked = My.Settings.UseBackDPPath2
            txtbackuppath2.Text = My.Settings.BackDPPath2
            ' Register prompts, the dual-screen message text and the dual-screen content flags
            ' that LoadDual works with.
            chkWarningTOBlicense.Checked = My.Settings.RegisterSetupShowWarningTOBLicense
            chknoTenderonwalkin.Checked = My.Settings.RegisterSetupDoNotTenderonWalkin
            txtDualMessage.Text = My.Settings.DualScreenComments
            chkdailydeal.Checked = My.Settings.UseDailyDeal
            ChkDualWeather.Checked = My.Settings.Dual_UseWeather
            chkDualSlideShow.Checked = My.Settings.Dual_UseImageSlideShow
            chkDualProductImage.Checked = My.Settings.Dual_UseItemImage
            ' Runs after the dual-screen flags above are set and still on the UI thread, so it can
            ' read those checkboxes and update controls directly.
            LoadDual()
            ' Closes the waiting form only once every setting in the Try has loaded.
            mainform.closeWaitingForm()
        Catch ex As Exception
            ' Only the exception message is shown. The catch then closes the waiting form, so the
            ' form does not stay open after a failed load.
            dialogs.ShowError(ex.Message, "Software Error")
            mainform.closeWaitingForm()
        End Try
        ' Outside the Try but inside the delegate, so it runs after both the success and the error
        ' path, once the waiting form is closed. If it throws, Invoke rethrows the exception into
        ' DoWork, and the worker reports it through RunWorkerCompleted.
        chkUseDriveThru.Checked = My.Settings.UseDriveThruSystem
        End Sub))

    End Sub
#End Region

End Class
