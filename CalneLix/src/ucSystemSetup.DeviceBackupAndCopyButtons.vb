Imports System.Configuration
Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The first tick hands the settings load to BackgroundWorker1, whose DoWork handler fills the
    ''' Settings table on the worker thread and then, through Invoke, copies every saved My.Settings
    ''' value onto this screen's controls.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first keeps the timer from ticking again, since RunWorkerAsync throws while the
        ' worker is still busy.
        Timer1.Stop()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub cmdToshibaSetup_Click(sender As System.Object, e As System.EventArgs) Handles cmdToshibaSetup.Click
        Dim zFrm As New frmToshibaKeys
        zFrm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        zFrm.Dispose()
        zFrm = Nothing
    End Sub

    ''' <summary>
    ''' Uploads this register's whole user.config text to the database, so that cmdCopyfromServer
    ''' can bring it down on a terminal that picks this register.
    ''' </summary>
    Private Sub cmdCopytoServer_Click(sender As System.Object, e As System.EventArgs) Handles cmdCopytoServer.Click
        Try
            ' UserConfigPath is the user.config file where My.Settings persists, so copying its full
            ' text moves every user setting at once.
            Dim xcommonconfig As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            Dim fs As IO.StreamReader
            ' UserConfigPath returns Mono's user settings file when that provider is present, and
            ' otherwise the file at the configuration's FilePath.
            Dim mypa As String = UserConfigPath(xcommonconfig)
            fs = New IO.StreamReader(mypa)
            Dim copysettgins As String = ""
            copysettgins = fs.ReadToEnd
            ' The text is stored under this register's own terminal number, while the copy back
            ' reads whichever terminal is picked in cmboTermNumber.
            tallebex.dbConnection.InsertSettings(My.Settings.RegisterSetupTerminalNumber, copysettgins)
            fs.Close()
            dialogs.ShowToast("User settings saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' The user.config file My.Settings persists to. Mono's settings keep it in a folder of their own, which
    ''' its settings provider holds, rather than at the configuration's FilePath.
    ''' </summary>
    Private Shared Function UserConfigPath(ByVal config As Configuration) As String
        ' Type.GetType returns Nothing instead of throwing when the type cannot be loaded, so on a
        ' runtime without this provider the configuration's own FilePath is used.
        Dim provider As Type = Type.GetType("System.Configuration.CustomizableFileSettingsProvider, System")
        If provider Is Nothing Then Return config.FilePath
        ' Reads a private static string field of the provider by name. If the field does not
        ' exist, GetField returns Nothing and GetValue throws, and the Catch in the calling button
        ' handler shows that error.
        Dim field = Function(name As String) CStr(provider.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
        ' The provider's folder and file name are joined, and a separator is added between them
        ' only when the folder lacks one.
        Return IO.Path.Combine(field("userLocalPath"), field("userLocalName"))
    End Function

    ''' <summary>
    ''' After the user confirms, downloads the settings text stored for the terminal picked in
    ''' cmboTermNumber and writes it over this register's user.config.
    ''' </summary>
    Private Sub cmdCopyfromServer_Click(sender As System.Object, e As System.EventArgs) Handles cmdCopyfromServer.Click
        Try
            ' Declining leaves both the file and the database untouched.
            If Not dialogs.Confirm("Are you sure you want to copy over settings?", "Copy Settings") Then Exit Sub
            Dim xcommonconfig As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            Dim mypa As String = UserConfigPath(xcommonconfig)

            Dim results, fileloc As String
            fileloc = mypa
            results = tallebex.dbConnection.getSettings(cmboTermNumber.Text)
            ' Only a non-null result replaces the whole user.config file.
            If Not IsDBNull(results) Then
                ' A StreamWriter opened on a path alone truncates the existing file, so the
                ' fetched text replaces the whole user.config instead of merging with it.
                Dim fs As New System.IO.StreamWriter(fileloc)
                fs.Write(results)
                fs.Close()
            End If
            dialogs.ShowToast("User settings saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdKeyboardsetup_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdKeyboardsetup.Click
        Dim zFrm As New frmKeyboardSetup
        zFrm.ShowDialog()
        zFrm.Dispose()
        zFrm = Nothing
    End Sub


    Private Sub MetroTabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MetroTabControl1.SelectedIndexChanged
        ' Tabs 4 and 5 are closed to licence version 1. Resetting to tab 0 raises this event
        ' again, but index 0 passes straight through.
        If (MetroTabControl1.SelectedIndex = 4) Or (MetroTabControl1.SelectedIndex = 5) Then
            If My.Settings.LicensedVersion = 1 Then

                Dim zFrm As New frmVersionRestriction
                zFrm.V2 = True
                zFrm.V3 = True
                zFrm.ShowDialog()
                zFrm.Dispose()
                zFrm = Nothing
                MetroTabControl1.SelectedIndex = 0

            End If
        End If
    End Sub

    Private Sub cmdSaveOnlineOrder_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveOnlineOrder.Click
        ' BackgroundWorker1_DoWork reads each value saved here back onto the same control, so
        ' these four settings round-trip through this screen.
        My.Settings.OnlineOrderLoginId = txtLoginid.Text
        My.Settings.OnlineOrderTransacKey = txtTransactionKey.Text
        My.Settings.OnlineOrderCheckWeb = chkWeb2Min.Checked
        My.Settings.OnlineOrderShowOrderPOP = chkShowOrderPopup.Checked
        ' This writes to the same user.config file that the copy buttons transfer.
        My.Settings.Save()
        dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' Persists the drawer, scale, pole display and keyboard choices. The port boxes are stored as
    ''' their displayed text, so a typed port name is saved exactly as entered.
    ''' </summary>
    Private Sub cmdsavedrawer_Click(sender As System.Object, e As System.EventArgs) Handles cmdsavedrawer.Click
        My.Settings.UsePrinterCashDrawer = chkPrinterDrawer.Checked
        My.Settings.UseBematech = chkBemaTechDrawer.Checked
        My.Settings.UseToshibaDrawerOPOS = chkToshibaDrawer.Checked
        My.Settings.UseMMFDrawer = chkmmf.Checked
        My.Settings.MMFDrawerID = txtMMFDrawer.Text
        My.Settings.UseLogicControlDrawer = chklogic.Checked
        My.Settings.LogicControlComPort = cmboPortDrawer2.Text
        My.Settings.USECOMPortScale = chkUseComPortScale.Checked
        My.Settings.COMPortScale = ComPortScale.Text
        My.Settings.RegisterSetup_UseScannerScale = chkUseScalescanner.Checked
        My.Settings.RegisterSetup_ScannerScaleCom = cmboScalePort.Text
        My.Settings.UsePoleDisplay = chkusepoledisplay.Checked
        My.Settings.PoleDisplayPort = cmboPoleDsiplay.Text
        My.Settings.KB500Keyboard = chkKB500.Checked
        My.Settings.Save()
        dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click
        Try
            objDrawer = New CashDrawer
            ' The drawer is opened with the ID as currently typed, so it can be tested before the
            ' ID is saved.
            objDrawer.OpenDrawer(txtMMFDrawer.Text)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub MetroButton2_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton2.Click
        Try
            ' OpenLogicControlDrawer is called without a port, so the typed port goes into
            ' My.Settings first. It stays in memory only until a later My.Settings.Save on this
            ' screen writes it to disk.
            My.Settings.LogicControlComPort = cmboPortDrawer2.Text
            objDrawer = New CashDrawer
            objDrawer.OpenLogicControlDrawer()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub MetroButton3_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton3.Click
        Try
            ' The port uses SerialPort's defaults of 9600 baud, 8 data bits, no parity and one
            ' stop bit, and the saved terminal description serves as the test text. The Using
            ' block releases the port even when Open or Write throws.
            Using PoleDisplay As New IO.Ports.SerialPort(cmboPoleDsiplay.Text)
                PoleDisplay.Open()
                PoleDisplay.Write(My.Settings.RegisterSetupTerminalDescription)
                PoleDisplay.Close()
            End Using
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the payment processor, cash-back and last-four choices, which DoWork loads back onto
    ''' these same boxes.
    ''' </summary>
    Private Sub cmdsaveCreditCard_Click(sender As System.Object, e As System.EventArgs) Handles cmdsaveCreditCard.Click
        My.Settings.RegisterSetupUsePCCharge = chkUsePCCahrge.Checked
        My.Settings.RegisterSetupUseMercuryPay = chkUseMercury.Checked
        My.Settings.RegisterSetupGiveCashBack = Chckusecashback.Checked
        My.Settings.RegisterSetup_VerifyLastFourCredit = chkLastFour.Checked
        My.Settings.Save()
        dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

    Private Sub CmdManager_Click(sender As System.Object, e As System.EventArgs) Handles CmdManager.Click
        Dim zFrm As New frmMercurySetup
        zFrm.ShowDialog()
        zFrm.Dispose()
    End Sub

    Private Sub cmdPcCharge_Click(sender As System.Object, e As System.EventArgs) Handles cmdPcCharge.Click
        Dim zFrm As New frmCreditCardConfig
        zFrm.ShowDialog()
        zFrm.Dispose()
    End Sub

    Private Sub cmdUpdateMonitor_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateMonitor.Click
        My.Settings.RegisterSetupUseDualMonitor = chkDualMonitor.Checked
        ' With no monitor picked, SelectedIndex is -1, and the previously saved monitor number is
        ' kept rather than overwritten.
        If cmboMonitors.SelectedIndex > -1 Then My.Settings.RegisterSetupDualMonitorNumber = cmboMonitors.SelectedIndex
        My.Settings.DualScreenComments = txtDualMessage.Text
        My.Settings.Dual_UseWeather = ChkDualWeather.Checked
        My.Settings.Dual_UseImageSlideShow = chkDualSlideShow.Checked
        My.Settings.Dual_UseItemImage = chkDualProductImage.Checked
        My.Settings.UseSmallDualScreen = chkUseSmallLCD.Checked
        My.Settings.Save()
        dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

    Private Sub MetroButton5_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton5.Click
        Dim zFrm As New frmSlideShow
        zFrm.ShowDialog()
        zFrm.Dispose()
    End Sub

    Private Sub MetroButton4_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton4.Click
        ' These are the same path boxes the folder picker fills, so a picked folder is persisted
        ' only when this button runs.
        My.Settings.BackDPPath = txtBackupPath.Text
        My.Settings.UseBackDPPath2 = chkusepath2.Checked
        My.Settings.BackDPPath2 = txtbackuppath2.Text
        My.Settings.BackUPEnable = CheckUseBackup.Checked
        My.Settings.BackUPMon = CheckMon.Checked
        My.Settings.BackUPTues = CheckTues.Checked
        My.Settings.BackUPWed = CheckWed.Checked
        My.Settings.BackUPThur = CheckThurs.Checked
        My.Settings.BackUPFri = CheckFri.Checked
        My.Settings.BackUPSat = CheckSat.Checked
        My.Settings.BackUPSun = CheckSun.Checked
        ' The backup time is stored as the combo's displayed text, which is the same form DoWork
        ' puts back into ComboHour.
        My.Settings.BackUPTime = ComboHour.Text
        My.Settings.Save()
        dialogs.ShowToast("Register Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' The two backup paths and the KDS dump path are picked the same way; each ends with a
    ''' separator, as the backup file name is appended to it.
    ''' </summary>
    Private Sub MetroButton7_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton7.Click, MetroButton8.Click, cmdpathDump.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Path As String = FolderBrowserDialog1.SelectedPath
        ' A separator is added only when it is missing: C:\Backups becomes C:\Backups\, while a
        ' drive root such as D:\ is left as it is.
        If Not Path.EndsWith("\") Then Path = Path & "\"
        If sender Is MetroButton7 Then
            txtBackupPath.Text = Path
        ElseIf sender Is MetroButton8 Then
            txtbackuppath2.Text = Path
        Else
            ' Only three buttons are wired to this handler, so a sender that is neither backup
            ' button is cmdpathDump.
            txtKDSDumpPath.Text = Path
        End If
    End Sub

    Private Sub dbBackup_Click(sender As System.Object, e As System.EventArgs) Handles dbBackup.Click
        ' The typed path goes into My.Settings without Save, so a path not yet saved is already in
        ' the settings when frmDatabaseBackup opens.
        My.Settings.BackDPPath = txtBackupPath.Text
        Dim zFrm As New frmDatabaseBackup
        zFrm.ShowDialog()
        zFrm.Dispose()
    End Sub

    Private Sub cmdSQL_Click(sender As System.Object, e As System.EventArgs) Handles cmdSQL.Click
        Dim frm As New SQLServerConnectionDialog
        frm.ShowDialog()
        ' The connection string is kept only when the dialog was not cancelled, and it is saved to
        ' disk at once.
        If frm.Cancel = False Then
            My.Settings.SQLPath = frm.ConnectionString
            My.Settings.Save()
        End If
        frm.Dispose()
    End Sub

    Private Sub InputButton1_Click(sender As System.Object, e As System.EventArgs) Handles InputButton1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Using loaded As Image = Image.FromFile(OpenFileDialog1.FileName)
            ' Image.FromFile keeps the file locked while that image exists. A Bitmap copy is shown
            ' instead and the loaded image is disposed, which releases the file.
            ItemImage.Image = New Bitmap(loaded)
        End Using
    End Sub

    ''' <summary>
    ''' An order type chosen as the default is also shown on the touch screen.
    ''' </summary>
    Private Sub chkDinein_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDinein.CheckedChanged, chkPhone.CheckedChanged, chkTakeout.CheckedChanged
        ' Checking a default only turns its show box on, and unchecking changes nothing. During
        ' DoWork the order-type boxes are loaded before the show boxes, so the saved show values
        ' win. For example, with PhoneOrder True and TouchServer_Show_PhoneOrder False, this
        ' handler checks chkShowPhone, and then DoWork clears it again.
        If chkDinein.Checked Then ChkShowDinein.Checked = True
        If chkPhone.Checked Then chkShowPhone.Checked = True
        If chkTakeout.Checked Then chkShowTakeout.Checked = True
    End Sub

End Class
