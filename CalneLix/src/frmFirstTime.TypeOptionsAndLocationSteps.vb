' Runs a first-run setup wizard whose steps are tabs of a docking tab control with the tab strip
' hidden, so each handler moves forward by calling Show on the next tab and updating lblHeader.
' Load fills the receipt and location tables and starts a background worker. The type step writes
' register-mode flags into My.Settings, and the options step copies checkbox states into settings
' and saves them. The location step pushes bound edits to the database before opening receipt
' setup.
Partial Public Class frmFirstTime
    Inherits System.Windows.Forms.Form

    Private WithEvents MetroLabel32 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel69 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel68 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel67 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel66 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel65 As MetroFramework.Controls.MetroLabel

    ''' <summary>
    ''' Closing asks for confirmation first, and declining leaves the wizard open on its current
    ''' step.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        If dialogs.Confirm("Are you sure you want to close this setup?", "QualaTiaPOS") = True Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Both tables are filled first so the bound controls on the location and receipt tabs have
    ''' rows to show.
    ''' </summary>
    Private Sub frmFirstTime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReceiptSetupTableAdapter.Fill(Me.POSDataSet.ReceiptSetup)
        Me.LocationInfoTableAdapter.Fill(Me.POSDataSet.LocationInfo)
        ' With tabs hidden, the only way between steps is through the button handlers below.
        Me.C1DockingTab1.ShowTabs = False
        CheckForIllegalCrossThreadCalls = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' The four checks are separate Ifs, not exclusive, and each block sets all four flags, so the
    ''' last checked box wins. For example, with chkClassic and chkToshiba both checked the result
    ''' is ClassicMode True and ClassicV3 True. With none checked the flags keep their previous
    ''' values. ClassicV2 and Toshiba also set ClassicMode True, so that flag is on for every
    ''' classic variant.
    ''' </summary>
    Private Sub cmdNextMain_Click(sender As System.Object, e As System.EventArgs) Handles cmdNextMain.Click
        If chkClassic.Checked = True Then
            My.Settings.RegisterSetupClassicMode = True
            My.Settings.RegisterSetup_ClassicV2 = False
            My.Settings.RegisterSetupTouchServeMode = False
            My.Settings.RegisterSetup_ClassicV3 = False
        End If
        If chkTouchServe.Checked = True Then
            ' GroupTouch is shown only for the touch mode and is not hidden again here, even if
            ' the user goes back and picks another mode.
            GroupTouch.Visible = True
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

        lblHeader.Text = "Select POS Settings"
        C1DockingTabSettings.Show()
    End Sub

    ''' <summary>
    ''' Returns to the type-selection tab without undoing any flags already written.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click
        C1DockingTabType.Show()
    End Sub

    ''' <summary>
    ''' The tab switch sits inside the Try, so any exception, including one from Save, shows its
    ''' message and keeps the user on the options step.
    ''' </summary>
    Private Sub cmdNext_Click(sender As System.Object, e As System.EventArgs) Handles cmdNext.Click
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
            My.Settings.UseShiftReportBalancing = chkShiftReport.Checked
            My.Settings.UseDriveThruSystem = chkUseDriveThru.Checked
            My.Settings.UseDiscountCodes = chkUseDiscountCode.Checked
            My.Settings.WICOnly = ChkWICOnly.Checked
            My.Settings.RegisterSetup_AllowManageronPause = chkPause.Checked
            My.Settings.RegisterSetup_UseXReport = chkUseXreport.Checked
            My.Settings.RegisterSetupUseSounds = chkUseSounds.Checked
            My.Settings.RegisterSetupLogonForEachSale = chkLogonSale.Checked
            My.Settings.RegisterSetupOnScreenKeyboard = chkKeybord.Checked
            My.Settings.RegisterSetupUseShoppingCart = ChkCart.Checked
            My.Settings.RegisterSetupAllowSalesBelowZero = chkAllowZero.Checked
            My.Settings.RegisterSetupUseBioMetric = chkBiometric.Checked
            My.Settings.RegisterSetupShowMsgSalesBelowZero = chkShowBelowZero.Checked
            My.Settings.RegisterSetupShowWarningTOBLicense = chkWarningTOBlicense.Checked
            My.Settings.RegisterSetupDoNotTenderonWalkin = chknoTenderonwalkin.Checked
            My.Settings.RegisterSetupOnScreenKeyboardSolid = ChkOnscreenSolid.Checked
            My.Settings.RegisterSetup_UsePause = chkUsePause.Checked
            My.Settings.RegisterSetup_UseSearchForInvoice = chkSearchForInvoice.Checked
            My.Settings.RegisterSetup_UsePasswordonNoSale = chkUsePassonNS.Checked
            My.Settings.RegisterSetupUseHandHeld = chkHandHeld.Checked

            ' These four settings hold which order types are enabled, while the TouchServer_Show
            ' group below separately holds which ones are shown.
            My.Settings.PhoneOrder = chkPhone.Checked
            My.Settings.TakeOut = chkTakeout.Checked
            My.Settings.DineIn = chkDinein.Checked
            My.Settings.DriveThru = chkDrivethru.Checked

            My.Settings.TouchServer_Show_PhoneOrder = chkShowPhone.Checked
            My.Settings.TouchServer_Show_TakeOut = chkShowTakeout.Checked
            My.Settings.TouchServer_Show_DineIn = ChkShowDinein.Checked
            My.Settings.TouchServer_Show_DriveThru = chkShowDrivethru.Checked

            My.Settings.UseReasonCodes = chkUseReturnCode.Checked

            My.Settings.CloseDayWithOnHoldInvoices = chkOnHoldCloseDay.Checked
            ' This Save also persists the register-mode flags set in cmdNextMain_Click, which that
            ' handler only assigned.
            My.Settings.Save()

            dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)

            lblHeader.Text = "Enter Location Information"
            C1DockingTabLocation.Show()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "QualaTiaPOS")
        End Try
    End Sub
    Private Sub cmdImage_Click(sender As System.Object, e As System.EventArgs) Handles cmdImage.Click
        Dim strFilename As String = String.Empty
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = Me.OpenFileDialog1.FileName
            Dim oldImage As Image = imgLogo.Image
            ' Copying into a new Bitmap inside Using lets the file be released once loading ends,
            ' since the displayed image no longer depends on it.
            Using loaded As Image = Image.FromFile(strFilename)
                imgLogo.Image = New Bitmap(loaded)
            End Using
            ' The old image is disposed only after the new one is assigned, so the picture box
            ' never points at a disposed image. Cancelling the dialog leaves the logo unchanged.
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If

    End Sub

    Private Sub cmdSaveLocation_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveLocation.Click
        ' EndEdit commits pending edits from the bound controls into the row, so Update writes
        ' them to the database.
        LocationInfoBindingSource.EndEdit()
        LocationInfoTableAdapter.Update(Me.POSDataSet.LocationInfo)
        dialogs.ShowToast("Record Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)

        ' CancelEdit and a fresh Fill reload the table from the database, so the form shows the
        ' stored values after saving.
        LocationInfoBindingSource.CancelEdit()
        LocationInfoTableAdapter.Fill(Me.POSDataSet.LocationInfo)
    End Sub

    Private Sub MetroButton3_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton3.Click
        ' The save handler ignores sender and e, so Nothing is passed. The location is saved
        ' before the receipt tab opens.
        cmdSaveLocation_Click(Nothing, Nothing)
        C1DockingTabReceipt.Show()
        lblHeader.Text = "Receipt Setup"
    End Sub
End Class
