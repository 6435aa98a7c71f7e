Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSystemSetup))
        Me.GroupTouch = New System.Windows.Forms.GroupBox
        Me.chkShowDrivethru = New MetroFramework.Controls.MetroCheckBox
        Me.chkShowPhone = New MetroFramework.Controls.MetroCheckBox
        Me.chkShowTakeout = New MetroFramework.Controls.MetroCheckBox
        Me.ChkShowDinein = New MetroFramework.Controls.MetroCheckBox
        Me.chkDinein = New MetroFramework.Controls.MetroRadioButton
        Me.chkPhone = New MetroFramework.Controls.MetroRadioButton
        Me.chkTakeout = New MetroFramework.Controls.MetroRadioButton
        Me.chkDrivethru = New MetroFramework.Controls.MetroRadioButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.grp = New System.Windows.Forms.GroupBox
        Me.txtMaxAmount = New System.Windows.Forms.TextBox
        Me.txtQuantity = New System.Windows.Forms.TextBox
        Me.cmdSQL = New MetroFramework.Controls.MetroButton
        Me.txtGoal = New System.Windows.Forms.TextBox
        Me.chkBackOffice = New MetroFramework.Controls.MetroRadioButton
        Me.ChkPOS = New MetroFramework.Controls.MetroRadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.chkUseSounds = New MetroFramework.Controls.MetroToggle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdUpdate = New MetroFramework.Controls.MetroButton
        Me.cmdAssign = New MetroFramework.Controls.MetroButton
        Me.cmboTerminalNumber = New MetroFramework.Controls.MetroComboBox
        Me.chkTouchServe = New MetroFramework.Controls.MetroRadioButton
        Me.chkToshiba = New MetroFramework.Controls.MetroRadioButton
        Me.chkclassicV2 = New MetroFramework.Controls.MetroRadioButton
        Me.chkClassic = New MetroFramework.Controls.MetroRadioButton
        Me.cmdToshibaSetup = New MetroFramework.Controls.MetroButton
        Me.cmdKeyboardsetup = New MetroFramework.Controls.MetroButton
        Me.txtTerminal = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ComPortScale = New MetroFramework.Controls.MetroComboBox
        Me.chkUseComPortScale = New MetroFramework.Controls.MetroCheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.cmboPoleDsiplay = New MetroFramework.Controls.MetroComboBox
        Me.chkusepoledisplay = New MetroFramework.Controls.MetroCheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.cmboScalePort = New MetroFramework.Controls.MetroComboBox
        Me.chkUseScalescanner = New MetroFramework.Controls.MetroCheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.MetroButton3 = New MetroFramework.Controls.MetroButton
        Me.chkToshibaDrawer = New MetroFramework.Controls.MetroCheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton
        Me.chkmmf = New MetroFramework.Controls.MetroCheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtMMFDrawer = New C1.Win.C1Input.C1TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkPrinterDrawer = New MetroFramework.Controls.MetroCheckBox
        Me.cmboPortDrawer2 = New MetroFramework.Controls.MetroComboBox
        Me.MetroButton2 = New MetroFramework.Controls.MetroButton
        Me.chkBemaTechDrawer = New MetroFramework.Controls.MetroCheckBox
        Me.chklogic = New MetroFramework.Controls.MetroCheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmdpathDump = New System.Windows.Forms.Button
        Me.txtKDSDumpPath = New System.Windows.Forms.TextBox
        Me.txtCopies19 = New System.Windows.Forms.ComboBox
        Me.Printer19 = New System.Windows.Forms.ComboBox
        Me.txtCopies18 = New System.Windows.Forms.ComboBox
        Me.Printer18 = New System.Windows.Forms.ComboBox
        Me.txtCopies17 = New System.Windows.Forms.ComboBox
        Me.Printer17 = New System.Windows.Forms.ComboBox
        Me.txtCopies16 = New System.Windows.Forms.ComboBox
        Me.Printer16 = New System.Windows.Forms.ComboBox
        Me.txtCopies15 = New System.Windows.Forms.ComboBox
        Me.txtCopies14 = New System.Windows.Forms.ComboBox
        Me.txtCopies13 = New System.Windows.Forms.ComboBox
        Me.txtCopies12 = New System.Windows.Forms.ComboBox
        Me.txtCopies11 = New System.Windows.Forms.ComboBox
        Me.txtCopies10 = New System.Windows.Forms.ComboBox
        Me.txtCopies9 = New System.Windows.Forms.ComboBox
        Me.txtCopies8 = New System.Windows.Forms.ComboBox
        Me.txtCopies7 = New System.Windows.Forms.ComboBox
        Me.txtCopies6 = New System.Windows.Forms.ComboBox
        Me.txtCopies5 = New System.Windows.Forms.ComboBox
        Me.txtCopies4 = New System.Windows.Forms.ComboBox
        Me.txtCopies3 = New System.Windows.Forms.ComboBox
        Me.txtCopies2 = New System.Windows.Forms.ComboBox
        Me.txtCopies1 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.DepartmentDrpDown = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown
        Me.DepartmentNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Printer15 = New System.Windows.Forms.ComboBox
        Me.Printer14 = New System.Windows.Forms.ComboBox
        Me.Printer13 = New System.Windows.Forms.ComboBox
        Me.Printer12 = New System.Windows.Forms.ComboBox
        Me.Printer11 = New System.Windows.Forms.ComboBox
        Me.Printer10 = New System.Windows.Forms.ComboBox
        Me.Printer9 = New System.Windows.Forms.ComboBox
        Me.Printer8 = New System.Windows.Forms.ComboBox
        Me.Printer7 = New System.Windows.Forms.ComboBox
        Me.Printer6 = New System.Windows.Forms.ComboBox
        Me.Printer5 = New System.Windows.Forms.ComboBox
        Me.Printer4 = New System.Windows.Forms.ComboBox
        Me.Printer3 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Printer2 = New System.Windows.Forms.ComboBox
        Me.Printer1 = New System.Windows.Forms.ComboBox
        Me.cboInstalledPrinters = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ReceiptSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDualMessage = New System.Windows.Forms.TextBox
        Me.ComboHour = New System.Windows.Forms.ComboBox
        Me.txtBackupPath = New System.Windows.Forms.TextBox
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.TaxInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel
        Me.hdrTaxInfo = New C1.Win.C1InputPanel.InputGroupHeader
        Me.navTaxInfo = New C1.Win.C1InputPanel.InputDataNavigator
        Me.cmdtaxupdate = New C1.Win.C1InputPanel.InputButton
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator
        Me.lblIDNumber = New C1.Win.C1InputPanel.InputLabel
        Me.numIDNumber = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblTaxName = New C1.Win.C1InputPanel.InputLabel
        Me.txtTaxName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblValue = New C1.Win.C1InputPanel.InputLabel
        Me.numValue = New C1.Win.C1InputPanel.InputNumericBox
        Me.chkTypePercent = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkTypeFixed = New C1.Win.C1InputPanel.InputCheckBox
        Me.C1InputPanel2 = New C1.Win.C1InputPanel.C1InputPanel
        Me.LocationInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrLocationInfo = New C1.Win.C1InputPanel.InputGroupHeader
        Me.cmdLocationUpdate = New C1.Win.C1InputPanel.InputButton
        Me.sepLine1 = New C1.Win.C1InputPanel.InputSeparator
        Me.lblLocationName = New C1.Win.C1InputPanel.InputLabel
        Me.txtLocationName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblAddressOne = New C1.Win.C1InputPanel.InputLabel
        Me.txtAddressOne = New C1.Win.C1InputPanel.InputTextBox
        Me.lblAddressTwo = New C1.Win.C1InputPanel.InputLabel
        Me.txtAddressTwo = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCity = New C1.Win.C1InputPanel.InputLabel
        Me.txtCity = New C1.Win.C1InputPanel.InputTextBox
        Me.lblState = New C1.Win.C1InputPanel.InputLabel
        Me.txtState = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCode = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCode = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCountry = New C1.Win.C1InputPanel.InputLabel
        Me.txtCountry = New C1.Win.C1InputPanel.InputTextBox
        Me.lblPhone = New C1.Win.C1InputPanel.InputLabel
        Me.txtPhone = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFax = New C1.Win.C1InputPanel.InputLabel
        Me.txtFax = New C1.Win.C1InputPanel.InputTextBox
        Me.InputGroupHeader2 = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblPhoneMSA = New C1.Win.C1InputPanel.InputLabel
        Me.txtPhoneMSA = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFaxMSA = New C1.Win.C1InputPanel.InputLabel
        Me.txtFaxMSA = New C1.Win.C1InputPanel.InputTextBox
        Me.lblVendorID = New C1.Win.C1InputPanel.InputLabel
        Me.txtVendorID = New C1.Win.C1InputPanel.InputTextBox
        Me.lblProjID = New C1.Win.C1InputPanel.InputLabel
        Me.txtProjID = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactFirst = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactFirst = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactLast = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactLast = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMeasuresPur = New C1.Win.C1InputPanel.InputLabel
        Me.txtMeasuresPur = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMeasuresBid = New C1.Win.C1InputPanel.InputLabel
        Me.txtMeasuresBid = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMeasuresSid = New C1.Win.C1InputPanel.InputLabel
        Me.txtMeasuresSid = New C1.Win.C1InputPanel.InputTextBox
        Me.lblInventoryResubmission = New C1.Win.C1InputPanel.InputLabel
        Me.txtInventoryResubmission = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMeasureCodeOne = New C1.Win.C1InputPanel.InputLabel
        Me.txtMeasureCodeOne = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMeasureCodeTwo = New C1.Win.C1InputPanel.InputLabel
        Me.txtMeasureCodeTwo = New C1.Win.C1InputPanel.InputTextBox
        Me.InputGroupHeader1 = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblCommentsOne = New C1.Win.C1InputPanel.InputLabel
        Me.txtCommentsOne = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCommentsTwo = New C1.Win.C1InputPanel.InputLabel
        Me.txtCommentsTwo = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel4 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCommentsThree = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCommentsFour = New C1.Win.C1InputPanel.InputLabel
        Me.txtCommentsFour = New C1.Win.C1InputPanel.InputTextBox
        Me.InputGroupHeader3 = New C1.Win.C1InputPanel.InputGroupHeader
        Me.InputLabel2 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox2 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel3 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox3 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel6 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox6 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel7 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox7 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCommentsThree = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox5 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel5 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox8 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel8 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox4 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputGroupHeader5 = New C1.Win.C1InputPanel.InputGroupHeader
        Me.InputLabel1 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox1 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel9 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox9 = New C1.Win.C1InputPanel.InputTextBox
        Me.InputGroupHeader4 = New C1.Win.C1InputPanel.InputGroupHeader
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton
        Me.ItemImage = New C1.Win.C1InputPanel.InputImage
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmboTermNumber = New C1.Win.C1List.C1Combo
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.txtSender = New System.Windows.Forms.TextBox
        Me.cboCarrier = New System.Windows.Forms.ComboBox
        Me.txtPhoneNumber = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.InputImage1 = New C1.Win.C1InputPanel.InputImage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.UserControl11 = New MetroButtonsMoe.UserControl1
        Me.Label49 = New System.Windows.Forms.Label
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel12 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel
        Me.chkLogonSale = New MetroFramework.Controls.MetroToggle
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel
        Me.chkKeybord = New MetroFramework.Controls.MetroToggle
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel
        Me.ChkOnscreenSolid = New MetroFramework.Controls.MetroToggle
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel
        Me.ChkCart = New MetroFramework.Controls.MetroToggle
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel
        Me.chkWarningTOBlicense = New MetroFramework.Controls.MetroToggle
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel
        Me.chknoTenderonwalkin = New MetroFramework.Controls.MetroToggle
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel
        Me.chkAllowZero = New MetroFramework.Controls.MetroToggle
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel
        Me.chkShowBelowZero = New MetroFramework.Controls.MetroToggle
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel
        Me.chkShiftReport = New MetroFramework.Controls.MetroToggle
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel
        Me.chkEmbedded5Digit = New MetroFramework.Controls.MetroToggle
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel
        Me.chkPause = New MetroFramework.Controls.MetroToggle
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel
        Me.chkUseXreport = New MetroFramework.Controls.MetroToggle
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel
        Me.chkSearchForInvoice = New MetroFramework.Controls.MetroToggle
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel
        Me.chkUsePause = New MetroFramework.Controls.MetroToggle
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel
        Me.chkUsePassonNS = New MetroFramework.Controls.MetroToggle
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel
        Me.chkHandHeld = New MetroFramework.Controls.MetroToggle
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel
        Me.chkBiometric = New MetroFramework.Controls.MetroToggle
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel
        Me.chkUseReturnCode = New MetroFramework.Controls.MetroToggle
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel
        Me.chkOnHoldCloseDay = New MetroFramework.Controls.MetroToggle
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel
        Me.ChkWICOnly = New MetroFramework.Controls.MetroToggle
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel
        Me.chkUseDriveThru = New MetroFramework.Controls.MetroToggle
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel
        Me.chkUseDiscountCode = New MetroFramework.Controls.MetroToggle
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.MetroLabel84 = New MetroFramework.Controls.MetroLabel
        Me.chkStrongLogin = New MetroFramework.Controls.MetroToggle
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.MetroLabel85 = New MetroFramework.Controls.MetroLabel
        Me.chklowqty = New MetroFramework.Controls.MetroToggle
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.MetroLabel86 = New MetroFramework.Controls.MetroLabel
        Me.chkUseSwipeatLogin = New MetroFramework.Controls.MetroToggle
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.MetroLabel83 = New MetroFramework.Controls.MetroLabel
        Me.chkShowTaskbar = New MetroFramework.Controls.MetroToggle
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.MetroLabel91 = New MetroFramework.Controls.MetroLabel
        Me.chkQuickCash = New MetroFramework.Controls.MetroToggle
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.MetroLabel92 = New MetroFramework.Controls.MetroLabel
        Me.chkAllowUpdates = New MetroFramework.Controls.MetroToggle
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.MetroLabel93 = New MetroFramework.Controls.MetroLabel
        Me.chkMergeInvItem = New MetroFramework.Controls.MetroToggle
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.MetroLabel94 = New MetroFramework.Controls.MetroLabel
        Me.chkTimeClockServer = New MetroFramework.Controls.MetroToggle
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.MetroLabel98 = New MetroFramework.Controls.MetroLabel
        Me.chkKeepCustScreenAlive = New MetroFramework.Controls.MetroToggle
        Me.MetroTabPage8 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel8 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label18 = New System.Windows.Forms.Label
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label23 = New System.Windows.Forms.Label
        Me.MetroLabel33 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel34 = New MetroFramework.Controls.MetroLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.MetroLabel87 = New MetroFramework.Controls.MetroLabel
        Me.chkKB500 = New MetroFramework.Controls.MetroToggle
        Me.cmdsavedrawer = New MetroFramework.Controls.MetroButton
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkUseKDS = New MetroFramework.Controls.MetroCheckBox
        Me.ChkUseReport19 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport18 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport17 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport16 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport15 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport14 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport13 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport12 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport11 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport10 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport9 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport8 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport7 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport6 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport5 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport4 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport3 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport2 = New MetroFramework.Controls.MetroToggle
        Me.ChkUseReport1 = New MetroFramework.Controls.MetroToggle
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.MetroLabel89 = New MetroFramework.Controls.MetroLabel
        Me.chkShowOrderType = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel555 = New MetroFramework.Controls.MetroLabel
        Me.chkWICPrice = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel88 = New MetroFramework.Controls.MetroLabel
        Me.chkOPOSEpson = New MetroFramework.Controls.MetroToggle
        Me.cmdReceiptSetupUpdate = New MetroFramework.Controls.MetroButton
        Me.txtTemplate = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel
        Me.chkUseLogo = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel25 = New MetroFramework.Controls.MetroLabel
        Me.chkUseCheckEndorse = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel26 = New MetroFramework.Controls.MetroLabel
        Me.checkWicEndorse = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel27 = New MetroFramework.Controls.MetroLabel
        Me.chkUseDrinks = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel28 = New MetroFramework.Controls.MetroLabel
        Me.chkUsePackingSlip = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel29 = New MetroFramework.Controls.MetroLabel
        Me.chkPrintItemsOnly = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel30 = New MetroFramework.Controls.MetroLabel
        Me.chkOPOSPrint = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel31 = New MetroFramework.Controls.MetroLabel
        Me.chkOPOS = New MetroFramework.Controls.MetroToggle
        Me.MetroTabPage4 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MetroLabel90 = New MetroFramework.Controls.MetroLabel
        Me.chkUseSmallLCD = New MetroFramework.Controls.MetroToggle
        Me.cmboMonitors = New System.Windows.Forms.ComboBox
        Me.MetroLabel41 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel40 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel38 = New MetroFramework.Controls.MetroLabel
        Me.chkDualProductImage = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel
        Me.chkDualSlideShow = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel37 = New MetroFramework.Controls.MetroLabel
        Me.ChkDualWeather = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel36 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel35 = New MetroFramework.Controls.MetroLabel
        Me.chkDualMonitor = New MetroFramework.Controls.MetroToggle
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmdUpdateMonitor = New MetroFramework.Controls.MetroButton
        Me.MetroButton5 = New MetroFramework.Controls.MetroButton
        Me.MetroLabel43 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel42 = New MetroFramework.Controls.MetroLabel
        Me.MetroTabPage5 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.CmdManager = New MetroFramework.Controls.MetroButton
        Me.cmdsaveCreditCard = New MetroFramework.Controls.MetroButton
        Me.cmdPcCharge = New MetroFramework.Controls.MetroButton
        Me.MetroLabel48 = New MetroFramework.Controls.MetroLabel
        Me.chkLastFour = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel47 = New MetroFramework.Controls.MetroLabel
        Me.Chckusecashback = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel46 = New MetroFramework.Controls.MetroLabel
        Me.chkUseMercury = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel44 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel45 = New MetroFramework.Controls.MetroLabel
        Me.chkUsePCCahrge = New MetroFramework.Controls.MetroToggle
        Me.MetroTabPage6 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.MetroButton8 = New MetroFramework.Controls.MetroButton
        Me.MetroLabel52 = New MetroFramework.Controls.MetroLabel
        Me.txtbackuppath2 = New System.Windows.Forms.TextBox
        Me.MetroLabel51 = New MetroFramework.Controls.MetroLabel
        Me.chkusepath2 = New MetroFramework.Controls.MetroToggle
        Me.MetroButton7 = New MetroFramework.Controls.MetroButton
        Me.dbBackup = New MetroFramework.Controls.MetroButton
        Me.MetroLabel49 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel50 = New MetroFramework.Controls.MetroLabel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.MetroLabel60 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel61 = New MetroFramework.Controls.MetroLabel
        Me.CheckSun = New MetroFramework.Controls.MetroToggle
        Me.MetroButton4 = New MetroFramework.Controls.MetroButton
        Me.MetroLabel62 = New MetroFramework.Controls.MetroLabel
        Me.CheckSat = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel63 = New MetroFramework.Controls.MetroLabel
        Me.CheckFri = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel58 = New MetroFramework.Controls.MetroLabel
        Me.CheckThurs = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel59 = New MetroFramework.Controls.MetroLabel
        Me.CheckWed = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel57 = New MetroFramework.Controls.MetroLabel
        Me.CheckTues = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel56 = New MetroFramework.Controls.MetroLabel
        Me.CheckMon = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel55 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel54 = New MetroFramework.Controls.MetroLabel
        Me.CheckUseBackup = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel53 = New MetroFramework.Controls.MetroLabel
        Me.MetroTabPage7 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.MetroTabPage9 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel9 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.UTHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle
        Me.ODHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle
        Me.PRHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle
        Me.UTGIFTCARD = New MetroFramework.Controls.MetroToggle
        Me.ODGIFTCARD = New MetroFramework.Controls.MetroToggle
        Me.PRGIFTCARD = New MetroFramework.Controls.MetroToggle
        Me.UTEBTCASH = New MetroFramework.Controls.MetroToggle
        Me.CheckBox2 = New MetroFramework.Controls.MetroToggle
        Me.CheckBox3 = New MetroFramework.Controls.MetroToggle
        Me.AOFOODSTAMP = New MetroFramework.Controls.MetroToggle
        Me.UTFOODSTAMP = New MetroFramework.Controls.MetroToggle
        Me.ODFOODSTAMP = New MetroFramework.Controls.MetroToggle
        Me.PRFOODSTAMP = New MetroFramework.Controls.MetroToggle
        Me.AODEBIT = New MetroFramework.Controls.MetroToggle
        Me.UTDEBIT = New MetroFramework.Controls.MetroToggle
        Me.ODDEBIT = New MetroFramework.Controls.MetroToggle
        Me.PRDebit = New MetroFramework.Controls.MetroToggle
        Me.AOCHECK = New MetroFramework.Controls.MetroToggle
        Me.UTCHECK = New MetroFramework.Controls.MetroToggle
        Me.ODCHECK = New MetroFramework.Controls.MetroToggle
        Me.PRCHECK = New MetroFramework.Controls.MetroToggle
        Me.UTCREDIT = New MetroFramework.Controls.MetroToggle
        Me.ODCREDIT = New MetroFramework.Controls.MetroToggle
        Me.PRCredit = New MetroFramework.Controls.MetroToggle
        Me.AOCASH = New MetroFramework.Controls.MetroToggle
        Me.UTCASH = New MetroFramework.Controls.MetroToggle
        Me.ODCASH = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel69 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel68 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel67 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel66 = New MetroFramework.Controls.MetroLabel
        Me.PRCash = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel65 = New MetroFramework.Controls.MetroLabel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.MetroLabel73 = New MetroFramework.Controls.MetroLabel
        Me.txtCheckOT = New MetroFramework.Controls.MetroTextBox
        Me.MetroLabel72 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel71 = New MetroFramework.Controls.MetroLabel
        Me.chkdailydeal = New MetroFramework.Controls.MetroToggle
        Me.cmdTenderUpdate = New MetroFramework.Controls.MetroButton
        Me.MetroLabel70 = New MetroFramework.Controls.MetroLabel
        Me.chkUseCheckFile = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel
        Me.MetroTabPage10 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel10 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.cmdCopyfromServer = New MetroFramework.Controls.MetroButton
        Me.cmdCopytoServer = New MetroFramework.Controls.MetroButton
        Me.MetroLabel75 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel74 = New MetroFramework.Controls.MetroLabel
        Me.MetroTabPage11 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel11 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.cmdSndTxt = New MetroFramework.Controls.MetroButton
        Me.cmdSaveTxt = New MetroFramework.Controls.MetroButton
        Me.MetroLabel82 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel81 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel80 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel79 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel78 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel77 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel76 = New MetroFramework.Controls.MetroLabel
        Me.MetroTabPage12 = New MetroFramework.Controls.MetroTabPage
        Me.FlowLayoutPanel13 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.cmdSaveOnlineOrder = New MetroFramework.Controls.MetroButton
        Me.MetroLabel96 = New MetroFramework.Controls.MetroLabel
        Me.txtTransactionKey = New System.Windows.Forms.TextBox
        Me.MetroLabel95 = New MetroFramework.Controls.MetroLabel
        Me.chkShowOrderPopup = New MetroFramework.Controls.MetroToggle
        Me.MetroLabel97 = New MetroFramework.Controls.MetroLabel
        Me.txtLoginid = New System.Windows.Forms.TextBox
        Me.MetroLabel102 = New MetroFramework.Controls.MetroLabel
        Me.chkWeb2Min = New MetroFramework.Controls.MetroToggle
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TendersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationInfoTableAdapter = New CalneLix.POSDataSetTableAdapters.LocationInfoTableAdapter
        Me.TendersTableAdapter = New CalneLix.POSDataSetTableAdapters.TendersTableAdapter
        Me.DepartmentNameTableAdapter = New CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter
        Me.ReceiptSetupTableAdapter = New CalneLix.POSDataSetTableAdapters.ReceiptSetupTableAdapter
        Me.TerminalTableAdapter = New CalneLix.POSDataSetTableAdapters.TerminalTableAdapter
        Me.TaxInfoTableAdapter = New CalneLix.POSDataSetTableAdapters.TaxInfoTableAdapter
        Me.SettingsTableAdapter = New CalneLix.POSDataSetTableAdapters.SettingsTableAdapter
        Me.GroupTouch.SuspendLayout()
        Me.grp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.txtMMFDrawer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DepartmentDrpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInstalledPrinters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmboTermNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.MetroTabPage8.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.MetroTabPage3.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MetroTabPage4.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.MetroTabPage5.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.MetroTabPage6.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.MetroTabPage7.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.MetroTabPage9.SuspendLayout()
        Me.FlowLayoutPanel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.MetroTabPage10.SuspendLayout()
        Me.FlowLayoutPanel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.MetroTabPage11.SuspendLayout()
        Me.FlowLayoutPanel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.MetroTabPage12.SuspendLayout()
        Me.FlowLayoutPanel13.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TendersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupTouch
        '
        Me.GroupTouch.BackColor = System.Drawing.Color.White
        Me.GroupTouch.Controls.Add(Me.chkShowDrivethru)
        Me.GroupTouch.Controls.Add(Me.chkShowPhone)
        Me.GroupTouch.Controls.Add(Me.chkShowTakeout)
        Me.GroupTouch.Controls.Add(Me.ChkShowDinein)
        Me.GroupTouch.Controls.Add(Me.chkDinein)
        Me.GroupTouch.Controls.Add(Me.chkPhone)
        Me.GroupTouch.Controls.Add(Me.chkTakeout)
        Me.GroupTouch.Controls.Add(Me.chkDrivethru)
        Me.GroupTouch.Controls.Add(Me.Label37)
        Me.GroupTouch.Controls.Add(Me.Label36)
        Me.GroupTouch.Location = New System.Drawing.Point(3, 522)
        Me.GroupTouch.Name = "GroupTouch"
        Me.GroupTouch.Size = New System.Drawing.Size(544, 130)
        Me.GroupTouch.TabIndex = 35
        Me.GroupTouch.TabStop = False
        Me.GroupTouch.Text = "Touch Serve"
        '
        'chkShowDrivethru
        '
        Me.chkShowDrivethru.AutoSize = True
        Me.chkShowDrivethru.Location = New System.Drawing.Point(285, 73)
        Me.chkShowDrivethru.Name = "chkShowDrivethru"
        Me.chkShowDrivethru.Size = New System.Drawing.Size(78, 15)
        Me.chkShowDrivethru.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowDrivethru.TabIndex = 54
        Me.chkShowDrivethru.Text = "Drive Thru"
        Me.chkShowDrivethru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowDrivethru.UseStyleColors = True
        Me.chkShowDrivethru.UseVisualStyleBackColor = True
        '
        'chkShowPhone
        '
        Me.chkShowPhone.AutoSize = True
        Me.chkShowPhone.Location = New System.Drawing.Point(204, 74)
        Me.chkShowPhone.Name = "chkShowPhone"
        Me.chkShowPhone.Size = New System.Drawing.Size(57, 15)
        Me.chkShowPhone.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowPhone.TabIndex = 53
        Me.chkShowPhone.Text = "Phone"
        Me.chkShowPhone.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowPhone.UseStyleColors = True
        Me.chkShowPhone.UseVisualStyleBackColor = True
        '
        'chkShowTakeout
        '
        Me.chkShowTakeout.AutoSize = True
        Me.chkShowTakeout.Location = New System.Drawing.Point(109, 74)
        Me.chkShowTakeout.Name = "chkShowTakeout"
        Me.chkShowTakeout.Size = New System.Drawing.Size(71, 15)
        Me.chkShowTakeout.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowTakeout.TabIndex = 52
        Me.chkShowTakeout.Text = "Take Out"
        Me.chkShowTakeout.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowTakeout.UseStyleColors = True
        Me.chkShowTakeout.UseVisualStyleBackColor = True
        '
        'ChkShowDinein
        '
        Me.ChkShowDinein.AutoSize = True
        Me.ChkShowDinein.Location = New System.Drawing.Point(26, 73)
        Me.ChkShowDinein.Name = "ChkShowDinein"
        Me.ChkShowDinein.Size = New System.Drawing.Size(60, 15)
        Me.ChkShowDinein.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkShowDinein.TabIndex = 51
        Me.ChkShowDinein.Text = "Dine In"
        Me.ChkShowDinein.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkShowDinein.UseStyleColors = True
        Me.ChkShowDinein.UseVisualStyleBackColor = True
        '
        'chkDinein
        '
        Me.chkDinein.AutoSize = True
        Me.chkDinein.Location = New System.Drawing.Point(25, 36)
        Me.chkDinein.Name = "chkDinein"
        Me.chkDinein.Size = New System.Drawing.Size(60, 15)
        Me.chkDinein.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkDinein.TabIndex = 50
        Me.chkDinein.TabStop = True
        Me.chkDinein.Text = "Dine In"
        Me.chkDinein.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkDinein.UseStyleColors = True
        Me.chkDinein.UseVisualStyleBackColor = True
        '
        'chkPhone
        '
        Me.chkPhone.AutoSize = True
        Me.chkPhone.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkPhone.Location = New System.Drawing.Point(204, 36)
        Me.chkPhone.Name = "chkPhone"
        Me.chkPhone.Size = New System.Drawing.Size(57, 15)
        Me.chkPhone.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPhone.TabIndex = 49
        Me.chkPhone.TabStop = True
        Me.chkPhone.Text = "Phone"
        Me.chkPhone.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPhone.UseStyleColors = True
        Me.chkPhone.UseVisualStyleBackColor = True
        '
        'chkTakeout
        '
        Me.chkTakeout.AutoSize = True
        Me.chkTakeout.Location = New System.Drawing.Point(109, 36)
        Me.chkTakeout.Name = "chkTakeout"
        Me.chkTakeout.Size = New System.Drawing.Size(71, 15)
        Me.chkTakeout.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkTakeout.TabIndex = 48
        Me.chkTakeout.TabStop = True
        Me.chkTakeout.Text = "Take Out"
        Me.chkTakeout.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTakeout.UseStyleColors = True
        Me.chkTakeout.UseVisualStyleBackColor = True
        '
        'chkDrivethru
        '
        Me.chkDrivethru.AutoSize = True
        Me.chkDrivethru.Location = New System.Drawing.Point(285, 36)
        Me.chkDrivethru.Name = "chkDrivethru"
        Me.chkDrivethru.Size = New System.Drawing.Size(78, 15)
        Me.chkDrivethru.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkDrivethru.TabIndex = 47
        Me.chkDrivethru.TabStop = True
        Me.chkDrivethru.Text = "Drive Thru"
        Me.chkDrivethru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkDrivethru.UseStyleColors = True
        Me.chkDrivethru.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(23, 55)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 15)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Show on Screen"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(23, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 15)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Default Order"
        '
        'grp
        '
        Me.grp.BackColor = System.Drawing.Color.Transparent
        Me.grp.Controls.Add(Me.txtMaxAmount)
        Me.grp.Controls.Add(Me.txtQuantity)
        Me.grp.Controls.Add(Me.cmdSQL)
        Me.grp.Controls.Add(Me.txtGoal)
        Me.grp.Controls.Add(Me.chkBackOffice)
        Me.grp.Controls.Add(Me.ChkPOS)
        Me.grp.Controls.Add(Me.Label3)
        Me.grp.Controls.Add(Me.Label2)
        Me.grp.Controls.Add(Me.Label21)
        Me.grp.Controls.Add(Me.Label35)
        Me.grp.Location = New System.Drawing.Point(3, 276)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(544, 240)
        Me.grp.TabIndex = 3
        Me.grp.TabStop = False
        Me.grp.Text = "Station Configuration"
        '
        'txtMaxAmount
        '
        Me.txtMaxAmount.Location = New System.Drawing.Point(322, 196)
        Me.txtMaxAmount.Name = "txtMaxAmount"
        Me.txtMaxAmount.Size = New System.Drawing.Size(146, 20)
        Me.txtMaxAmount.TabIndex = 39
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(322, 171)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(146, 20)
        Me.txtQuantity.TabIndex = 38
        '
        'cmdSQL
        '
        Me.cmdSQL.AutoSize = True
        Me.cmdSQL.Highlight = True
        Me.cmdSQL.Location = New System.Drawing.Point(409, 32)
        Me.cmdSQL.Name = "cmdSQL"
        Me.cmdSQL.Size = New System.Drawing.Size(84, 34)
        Me.cmdSQL.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSQL.TabIndex = 49
        Me.cmdSQL.Text = "SQL Path"
        Me.cmdSQL.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtGoal
        '
        Me.txtGoal.Location = New System.Drawing.Point(322, 148)
        Me.txtGoal.Name = "txtGoal"
        Me.txtGoal.Size = New System.Drawing.Size(146, 20)
        Me.txtGoal.TabIndex = 37
        '
        'chkBackOffice
        '
        Me.chkBackOffice.AutoSize = True
        Me.chkBackOffice.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkBackOffice.Location = New System.Drawing.Point(122, 105)
        Me.chkBackOffice.Name = "chkBackOffice"
        Me.chkBackOffice.Size = New System.Drawing.Size(83, 15)
        Me.chkBackOffice.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkBackOffice.TabIndex = 47
        Me.chkBackOffice.TabStop = True
        Me.chkBackOffice.Text = "Back Office"
        Me.chkBackOffice.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkBackOffice.UseStyleColors = True
        Me.chkBackOffice.UseVisualStyleBackColor = True
        '
        'ChkPOS
        '
        Me.ChkPOS.AutoSize = True
        Me.ChkPOS.Location = New System.Drawing.Point(22, 105)
        Me.ChkPOS.Name = "ChkPOS"
        Me.ChkPOS.Size = New System.Drawing.Size(45, 15)
        Me.ChkPOS.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkPOS.TabIndex = 46
        Me.ChkPOS.TabStop = True
        Me.ChkPOS.Text = "POS"
        Me.ChkPOS.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkPOS.UseStyleColors = True
        Me.ChkPOS.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Quantity Characters"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 65)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(19, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 13)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Daily Goal"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
