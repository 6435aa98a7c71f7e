' Collects the receipt and tender steps of a first-run setup form and stores the choices. The
' receipt save button commits the bound ReceiptSetup edits to the database, copies the printer,
' copy-count, report, invoice template and KDS fields into My.Settings, saves them and shows the
' tender tab. A background worker fills the printer boxes, passing the work back to the form's
' thread. The tender save button writes per-tender flags, clears FirstTimeScreen, saves and closes
' the form. Other buttons and images only switch tabs or tick an option.
Imports C1.Win.C1Command
Imports C1.Win.C1Ribbon
Imports System.Windows.Forms
Imports SubSystem

Partial Public Class frmFirstTime
    Inherits System.Windows.Forms.Form

    'Save Setting Screen
    Private Sub MetroButton5_Click(sender As Object, e As EventArgs) Handles MetroButton5.Click
        ' If anything below throws, the rest of the Try block is skipped, including
        ' My.Settings.Save. The two lines after End Try still show the tender tab, so the form
        ' moves on whether or not the save worked.
        Try
            '------------------- Begin - Save Printer Setup Information -------------------'
            Me.ReceiptSetupBindingSource.EndEdit()
            ' Update sends the inserted, changed and deleted ReceiptSetup rows to the database. A
            ' failure here throws before any setting below is assigned.
            Me.ReceiptSetupTableAdapter.Update(Me.POSDataSet.ReceiptSetup)

            ' Slot N uses PrinterN, txtCopiesN and ChkUseReportN with settings that carry the same
            ' N. Adding or renumbering a slot means changing all three groups, the settings and
            ' PopulateListControlWithPrinters together. A box with nothing chosen stores its empty
            ' text.
            My.Settings.PrinterSetupPrinter1 = Printer1.Text
            My.Settings.PrinterSetupPrinter2 = Printer2.Text
            My.Settings.PrinterSetupPrinter3 = Printer3.Text
            My.Settings.PrinterSetupPrinter4 = Printer4.Text
            My.Settings.PrinterSetupPrinter5 = Printer5.Text
            My.Settings.PrinterSetupPrinter6 = Printer6.Text
            My.Settings.PrinterSetupPrinter7 = Printer7.Text
            My.Settings.PrinterSetupPrinter8 = Printer8.Text
            My.Settings.PrinterSetupPrinter9 = Printer9.Text
            My.Settings.PrinterSetupPrinter10 = Printer10.Text
            My.Settings.PrinterSetupPrinter11 = Printer11.Text
            My.Settings.PrinterSetupPrinter12 = Printer12.Text
            My.Settings.PrinterSetupPrinter13 = Printer13.Text
            My.Settings.PrinterSetupPrinter14 = Printer14.Text
            My.Settings.PrinterSetupPrinter15 = Printer15.Text
            My.Settings.PrinterSetupPrinter16 = Printer16.Text
            My.Settings.PrinterSetupPrinter17 = Printer17.Text
            My.Settings.PrinterSetupPrinter18 = Printer18.Text
            My.Settings.PrinterSetupPrinter19 = Printer19.Text

            ' Each copy count is taken from the text box exactly as typed, with no range or number
            ' check in this handler.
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

            My.Settings.InvoiceSetupTemplate = txtTemplate.Text

            My.Settings.UseKDS = chkUseKDS.Checked
            My.Settings.KDSdumpPath = txtKDSDumpPath.Text

            ' Every assignment above stays in memory until this call writes all of them to disk
            ' together.
            My.Settings.Save()

            C1DockingTabTender.Show()
            lblHeader.Text = "Tender Setup"
        Catch ex As Exception
            ' Only the message text is shown. The exception is not rethrown, so the handler goes
            ' on to the tab switch below.
            dialogs.ShowError(ex.Message, "QualaTiaPOS")
        End Try
        C1DockingTabTender.Show()
        lblHeader.Text = "Tender Setup"
    End Sub
    ''' <summary>
    ''' Like the two handlers after it, this only brings a docked tab forward. Nothing is saved, so
    ''' edits made on the current step stay unsaved until that step's save button runs.
    ''' </summary>
    Private Sub MetroButton6_Click(sender As Object, e As EventArgs) Handles MetroButton6.Click
        C1DockingTabReceipt.Show()
    End Sub
    Private Sub MetroButton4_Click(sender As Object, e As EventArgs) Handles MetroButton4.Click
        C1DockingTabLocation.Show()
    End Sub
    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        C1DockingTabSettings.Show()
    End Sub
    ''' <summary>
    ''' Returns nothing. Every installed printer name is added to all nineteen boxes in the same
    ''' order, so a name sits at the same index in each box. Items are only added, never cleared, so
    ''' a second call lists every printer twice. The boxes are controls, so this must run on the
    ''' form's thread.
    ''' </summary>
    Function PopulateListControlWithPrinters()
        Dim strPrinterName As String
        ' With no printers installed, the loop does not run and every box stays empty.
        For Each strPrinterName In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Printer1.Items.Add(strPrinterName)
            Printer2.Items.Add(strPrinterName)
            Printer3.Items.Add(strPrinterName)
            Printer4.Items.Add(strPrinterName)
            Printer5.Items.Add(strPrinterName)
            Printer6.Items.Add(strPrinterName)
            Printer7.Items.Add(strPrinterName)
            Printer8.Items.Add(strPrinterName)
            Printer9.Items.Add(strPrinterName)
            Printer10.Items.Add(strPrinterName)
            Printer11.Items.Add(strPrinterName)
            Printer12.Items.Add(strPrinterName)
            Printer13.Items.Add(strPrinterName)
            Printer14.Items.Add(strPrinterName)
            Printer15.Items.Add(strPrinterName)
            Printer16.Items.Add(strPrinterName)
            Printer17.Items.Add(strPrinterName)
            Printer18.Items.Add(strPrinterName)
            Printer19.Items.Add(strPrinterName)
        Next
    End Function
    ''' <summary>
    ''' Invoke waits until the boxes are filled, so the worker does not finish before the lists are
    ''' complete.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' DoWork runs on the worker's thread, so the boxes are filled on the form's thread.
        Me.Invoke(New MethodInvoker(AddressOf PopulateListControlWithPrinters))
    End Sub
    ''' <summary>
    ''' This handler has no Try block, so an exception from any assignment or from Save leaves the
    ''' handler, and Close is never reached.
    ''' </summary>
    Private Sub MetroButton7_Click(sender As Object, e As EventArgs) Handles MetroButton7.Click

        '------------------- Begin - Save Global Setup Information -------------------'
        My.Settings.TenderSetting_Cash_PrintReceipt = PRCash.Checked
        My.Settings.TenderSetting_Credit_PrintReceipt = PRCredit.Checked
        My.Settings.TenderSetting_Check_PrintReceipt = PRCHECK.Checked
        My.Settings.TenderSetting_Debit_PrintReceipt = PRDebit.Checked
        My.Settings.TenderSetting_FoodStamp_PrintReceipt = PRFOODSTAMP.Checked
        My.Settings.TenderSetting_GiftCard_PrintReceipt = PRGIFTCARD.Checked
        My.Settings.TenderSetting_HouseAccount_PrintReceipt = PRHOUSEACCOUNT.Checked

        My.Settings.TenderSetting_Cash_OpenDrawer = ODCASH.Checked
        My.Settings.TenderSetting_Credit_OpenDrawer = ODCREDIT.Checked
        My.Settings.TenderSetting_Check_OpenDrawer = ODCHECK.Checked
        My.Settings.TenderSetting_Debit_OpenDrawer = ODDEBIT.Checked
        My.Settings.TenderSetting_FoodStamp_OpenDrawer = ODFOODSTAMP.Checked
        My.Settings.TenderSetting_GiftCard_OpenDrawer = ODGIFTCARD.Checked
        My.Settings.TenderSetting_HouseAccount_OpenDrawer = ODHOUSEACCOUNT.Checked

        My.Settings.TenderSetting_Cash_UseTender = UTCASH.Checked
        My.Settings.TenderSetting_Credit_UseTender = UTCREDIT.Checked
        My.Settings.TenderSetting_Check_UseTender = UTCHECK.Checked
        My.Settings.TenderSetting_Debit_UseTender = UTDEBIT.Checked
        My.Settings.TenderSetting_FoodStamp_UseTender = UTFOODSTAMP.Checked
        ' EBT cash only has a use-tender flag. It gets no print-receipt, open-drawer or
        ' over-tender setting here.
        My.Settings.TenderSetting_EBTCash_UseTender = UTEBTCASH.Checked
        My.Settings.TenderSetting_GiftCard_UseTender = UTGIFTCARD.Checked
        My.Settings.TenderSetting_HouseAccount_UseTender = UTHOUSEACCOUNT.Checked

        ' Only cash, check, debit and food stamp get an over-tender flag. The setting names on
        ' these lines must stay spelled exactly as they are defined, including their unusual
        ' spellings, or the code will not build.
        My.Settings.TenderSetting_Cash_AllowOverTendeer = AOCASH.Checked
        My.Settings.TenderSetting_Check_AllowOverTender = AOCHECK.Checked
        My.Settings.TenderSetting_Debit_AllowOverTender = AODEBIT.Checked
        My.Settings.TenderSetting_FoodStamp_AlowOverTender = AOFOODSTAMP.Checked


        ' FirstTimeScreen is set to False before Save, so it is written to disk together with the
        ' tender flags. Close runs only after Save returns.
        My.Settings.FirstTimeScreen = False
        My.Settings.Save()
        Me.Close()
        '------------------- End - Save Global Setup Information -------------------'
    End Sub
    ''' <summary>
    ''' Clicking each picture ticks its matching option box, so the picture works like a label for
    ''' that option.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        chkClassic.Checked = True
    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        chkToshiba.Checked = True
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        chkclassicV2.Checked = True
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        chkTouchServe.Checked = True
    End Sub
End Class
