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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(19, 196)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Max Open Department Amount"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.chkTouchServe)
        Me.GroupBox1.Controls.Add(Me.chkClassic)
        Me.GroupBox1.Controls.Add(Me.chkclassicV2)
        Me.GroupBox1.Controls.Add(Me.chkToshiba)
        Me.GroupBox1.Controls.Add(Me.cmdKeyboardsetup)
        Me.GroupBox1.Controls.Add(Me.cmdToshibaSetup)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmboTerminalNumber)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.txtTerminal)
        Me.GroupBox1.Controls.Add(Me.cmdAssign)
        Me.GroupBox1.Controls.Add(Me.cmdUpdate)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 205)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register Type"
        '
        'chkTouchServe
        '
        Me.chkTouchServe.AutoSize = True
        Me.chkTouchServe.Location = New System.Drawing.Point(22, 28)
        Me.chkTouchServe.Name = "chkTouchServe"
        Me.chkTouchServe.Size = New System.Drawing.Size(90, 15)
        Me.chkTouchServe.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkTouchServe.TabIndex = 102
        Me.chkTouchServe.Text = "Touch Serve"
        Me.chkTouchServe.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTouchServe.UseVisualStyleBackColor = True
        '
        'chkClassic
        '
        Me.chkClassic.AutoSize = True
        Me.chkClassic.Location = New System.Drawing.Point(130, 28)
        Me.chkClassic.Name = "chkClassic"
        Me.chkClassic.Size = New System.Drawing.Size(70, 15)
        Me.chkClassic.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkClassic.TabIndex = 103
        Me.chkClassic.Text = "Classic"
        Me.chkClassic.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkClassic.UseVisualStyleBackColor = True
        '
        'chkclassicV2
        '
        Me.chkclassicV2.AutoSize = True
        Me.chkclassicV2.Location = New System.Drawing.Point(230, 28)
        Me.chkclassicV2.Name = "chkclassicV2"
        Me.chkclassicV2.Size = New System.Drawing.Size(80, 15)
        Me.chkclassicV2.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkclassicV2.TabIndex = 104
        Me.chkclassicV2.Text = "Classic V2"
        Me.chkclassicV2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkclassicV2.UseVisualStyleBackColor = True
        '
        'chkToshiba
        '
        Me.chkToshiba.AutoSize = True
        Me.chkToshiba.Location = New System.Drawing.Point(330, 28)
        Me.chkToshiba.Name = "chkToshiba"
        Me.chkToshiba.Size = New System.Drawing.Size(70, 15)
        Me.chkToshiba.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkToshiba.TabIndex = 105
        Me.chkToshiba.Text = "Toshiba"
        Me.chkToshiba.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkToshiba.UseVisualStyleBackColor = True
        '
        'cmdKeyboardsetup
        '
        Me.cmdKeyboardsetup.AutoSize = True
        Me.cmdKeyboardsetup.Highlight = True
        Me.cmdKeyboardsetup.Location = New System.Drawing.Point(22, 60)
        Me.cmdKeyboardsetup.Name = "cmdKeyboardsetup"
        Me.cmdKeyboardsetup.Size = New System.Drawing.Size(120, 34)
        Me.cmdKeyboardsetup.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdKeyboardsetup.TabIndex = 106
        Me.cmdKeyboardsetup.Text = "Keyboard Setup"
        Me.cmdKeyboardsetup.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdToshibaSetup
        '
        Me.cmdToshibaSetup.AutoSize = True
        Me.cmdToshibaSetup.Highlight = True
        Me.cmdToshibaSetup.Location = New System.Drawing.Point(150, 60)
        Me.cmdToshibaSetup.Name = "cmdToshibaSetup"
        Me.cmdToshibaSetup.Size = New System.Drawing.Size(120, 34)
        Me.cmdToshibaSetup.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdToshibaSetup.TabIndex = 107
        Me.cmdToshibaSetup.Text = "Toshiba Keys"
        Me.cmdToshibaSetup.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Terminal Number"
        '
        'cmboTerminalNumber
        '
        Me.cmboTerminalNumber.FormattingEnabled = True
        Me.cmboTerminalNumber.ItemHeight = 23
        Me.cmboTerminalNumber.Location = New System.Drawing.Point(150, 108)
        Me.cmboTerminalNumber.Name = "cmboTerminalNumber"
        Me.cmboTerminalNumber.Size = New System.Drawing.Size(120, 29)
        Me.cmboTerminalNumber.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboTerminalNumber.TabIndex = 109
        Me.cmboTerminalNumber.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(19, 150)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "Terminal Name"
        '
        'txtTerminal
        '
        Me.txtTerminal.Location = New System.Drawing.Point(150, 147)
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.Size = New System.Drawing.Size(200, 20)
        Me.txtTerminal.TabIndex = 111
        '
        'cmdAssign
        '
        Me.cmdAssign.AutoSize = True
        Me.cmdAssign.Highlight = True
        Me.cmdAssign.Location = New System.Drawing.Point(360, 108)
        Me.cmdAssign.Name = "cmdAssign"
        Me.cmdAssign.Size = New System.Drawing.Size(84, 34)
        Me.cmdAssign.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAssign.TabIndex = 112
        Me.cmdAssign.Text = "Assign"
        Me.cmdAssign.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdUpdate
        '
        Me.cmdUpdate.AutoSize = True
        Me.cmdUpdate.Highlight = True
        Me.cmdUpdate.Location = New System.Drawing.Point(409, 160)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(120, 34)
        Me.cmdUpdate.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdUpdate.TabIndex = 113
        Me.cmdUpdate.Text = "Update / Save"
        Me.cmdUpdate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.chkPrinterDrawer)
        Me.GroupBox7.Controls.Add(Me.chkBemaTechDrawer)
        Me.GroupBox7.Controls.Add(Me.chkToshibaDrawer)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 99)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(514, 90)
        Me.GroupBox7.TabIndex = 114
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Cash Drawer"
        '
        'chkPrinterDrawer
        '
        Me.chkPrinterDrawer.AutoSize = True
        Me.chkPrinterDrawer.Location = New System.Drawing.Point(16, 25)
        Me.chkPrinterDrawer.Name = "chkPrinterDrawer"
        Me.chkPrinterDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkPrinterDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPrinterDrawer.TabIndex = 115
        Me.chkPrinterDrawer.Text = "Printer Cash Drawer"
        Me.chkPrinterDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPrinterDrawer.UseVisualStyleBackColor = True
        '
        'chkBemaTechDrawer
        '
        Me.chkBemaTechDrawer.AutoSize = True
        Me.chkBemaTechDrawer.Location = New System.Drawing.Point(16, 47)
        Me.chkBemaTechDrawer.Name = "chkBemaTechDrawer"
        Me.chkBemaTechDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkBemaTechDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkBemaTechDrawer.TabIndex = 116
        Me.chkBemaTechDrawer.Text = "Bematech Drawer"
        Me.chkBemaTechDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkBemaTechDrawer.UseVisualStyleBackColor = True
        '
        'chkToshibaDrawer
        '
        Me.chkToshibaDrawer.AutoSize = True
        Me.chkToshibaDrawer.Location = New System.Drawing.Point(16, 69)
        Me.chkToshibaDrawer.Name = "chkToshibaDrawer"
        Me.chkToshibaDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkToshibaDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkToshibaDrawer.TabIndex = 117
        Me.chkToshibaDrawer.Text = "Toshiba OPOS Drawer"
        Me.chkToshibaDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkToshibaDrawer.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.chkmmf)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.txtMMFDrawer)
        Me.GroupBox11.Controls.Add(Me.MetroButton1)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 195)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(514, 70)
        Me.GroupBox11.TabIndex = 118
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "MMF Drawer"
        '
        'chkmmf
        '
        Me.chkmmf.AutoSize = True
        Me.chkmmf.Location = New System.Drawing.Point(16, 30)
        Me.chkmmf.Name = "chkmmf"
        Me.chkmmf.Size = New System.Drawing.Size(120, 15)
        Me.chkmmf.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkmmf.TabIndex = 119
        Me.chkmmf.Text = "Use MMF Drawer"
        Me.chkmmf.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkmmf.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(170, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 120
        Me.Label22.Text = "Drawer ID"
        '
        'txtMMFDrawer
        '
        Me.txtMMFDrawer.Location = New System.Drawing.Point(240, 27)
        Me.txtMMFDrawer.Name = "txtMMFDrawer"
        Me.txtMMFDrawer.Size = New System.Drawing.Size(100, 20)
        Me.txtMMFDrawer.TabIndex = 121
        Me.txtMMFDrawer.Tag = Nothing
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(400, 20)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 122
        Me.MetroButton1.Text = "Test"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.chklogic)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.cmboPortDrawer2)
        Me.GroupBox8.Controls.Add(Me.MetroButton2)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 271)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(514, 70)
        Me.GroupBox8.TabIndex = 123
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Logic Controls Drawer"
        '
        'chklogic
        '
        Me.chklogic.AutoSize = True
        Me.chklogic.Location = New System.Drawing.Point(16, 30)
        Me.chklogic.Name = "chklogic"
        Me.chklogic.Size = New System.Drawing.Size(160, 15)
        Me.chklogic.Style = MetroFramework.MetroColorStyle.Silver
        Me.chklogic.TabIndex = 124
        Me.chklogic.Text = "Use Logic Controls Drawer"
        Me.chklogic.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chklogic.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(190, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 125
        Me.Label24.Text = "Port"
        '
        'cmboPortDrawer2
        '
        Me.cmboPortDrawer2.FormattingEnabled = True
        Me.cmboPortDrawer2.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboPortDrawer2.ItemHeight = 23
        Me.cmboPortDrawer2.Location = New System.Drawing.Point(240, 22)
        Me.cmboPortDrawer2.Name = "cmboPortDrawer2"
        Me.cmboPortDrawer2.Size = New System.Drawing.Size(100, 29)
        Me.cmboPortDrawer2.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboPortDrawer2.TabIndex = 126
        Me.cmboPortDrawer2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton2
        '
        Me.MetroButton2.AutoSize = True
        Me.MetroButton2.Highlight = True
        Me.MetroButton2.Location = New System.Drawing.Point(400, 20)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton2.TabIndex = 127
        Me.MetroButton2.Text = "Test"
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.chkUseComPortScale)
        Me.GroupBox22.Controls.Add(Me.Label26)
        Me.GroupBox22.Controls.Add(Me.ComPortScale)
        Me.GroupBox22.Location = New System.Drawing.Point(3, 488)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox22.TabIndex = 128
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Com Port Scale"
        '
        'chkUseComPortScale
        '
        Me.chkUseComPortScale.AutoSize = True
        Me.chkUseComPortScale.Location = New System.Drawing.Point(16, 28)
        Me.chkUseComPortScale.Name = "chkUseComPortScale"
        Me.chkUseComPortScale.Size = New System.Drawing.Size(140, 15)
        Me.chkUseComPortScale.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseComPortScale.TabIndex = 129
        Me.chkUseComPortScale.Text = "Use Com Port Scale"
        Me.chkUseComPortScale.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseComPortScale.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(190, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 130
        Me.Label26.Text = "Port"
        '
        'ComPortScale
        '
        Me.ComPortScale.FormattingEnabled = True
        Me.ComPortScale.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.ComPortScale.ItemHeight = 23
        Me.ComPortScale.Location = New System.Drawing.Point(240, 20)
        Me.ComPortScale.Name = "ComPortScale"
        Me.ComPortScale.Size = New System.Drawing.Size(100, 29)
        Me.ComPortScale.Style = MetroFramework.MetroColorStyle.Silver
        Me.ComPortScale.TabIndex = 131
        Me.ComPortScale.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.chkUseScalescanner)
        Me.GroupBox21.Controls.Add(Me.Label33)
        Me.GroupBox21.Controls.Add(Me.cmboScalePort)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 554)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox21.TabIndex = 132
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Scanner Scale"
        '
        'chkUseScalescanner
        '
        Me.chkUseScalescanner.AutoSize = True
        Me.chkUseScalescanner.Location = New System.Drawing.Point(16, 28)
        Me.chkUseScalescanner.Name = "chkUseScalescanner"
        Me.chkUseScalescanner.Size = New System.Drawing.Size(140, 15)
        Me.chkUseScalescanner.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseScalescanner.TabIndex = 133
        Me.chkUseScalescanner.Text = "Use Scanner Scale"
        Me.chkUseScalescanner.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseScalescanner.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(190, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 134
        Me.Label33.Text = "Port"
        '
        'cmboScalePort
        '
        Me.cmboScalePort.FormattingEnabled = True
        Me.cmboScalePort.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboScalePort.ItemHeight = 23
        Me.cmboScalePort.Location = New System.Drawing.Point(240, 20)
        Me.cmboScalePort.Name = "cmboScalePort"
        Me.cmboScalePort.Size = New System.Drawing.Size(100, 29)
        Me.cmboScalePort.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboScalePort.TabIndex = 135
        Me.cmboScalePort.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.chkusepoledisplay)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.cmboPoleDsiplay)
        Me.GroupBox9.Controls.Add(Me.MetroButton3)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 620)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox9.TabIndex = 136
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Pole Display"
        '
        'chkusepoledisplay
        '
        Me.chkusepoledisplay.AutoSize = True
        Me.chkusepoledisplay.Location = New System.Drawing.Point(16, 28)
        Me.chkusepoledisplay.Name = "chkusepoledisplay"
        Me.chkusepoledisplay.Size = New System.Drawing.Size(140, 15)
        Me.chkusepoledisplay.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkusepoledisplay.TabIndex = 137
        Me.chkusepoledisplay.Text = "Use Pole Display"
        Me.chkusepoledisplay.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkusepoledisplay.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(190, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 138
        Me.Label46.Text = "Port"
        '
        'cmboPoleDsiplay
        '
        Me.cmboPoleDsiplay.FormattingEnabled = True
        Me.cmboPoleDsiplay.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboPoleDsiplay.ItemHeight = 23
        Me.cmboPoleDsiplay.Location = New System.Drawing.Point(240, 20)
        Me.cmboPoleDsiplay.Name = "cmboPoleDsiplay"
        Me.cmboPoleDsiplay.Size = New System.Drawing.Size(100, 29)
        Me.cmboPoleDsiplay.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboPoleDsiplay.TabIndex = 139
        Me.cmboPoleDsiplay.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton3
        '
        Me.MetroButton3.AutoSize = True
        Me.MetroButton3.Highlight = True
        Me.MetroButton3.Location = New System.Drawing.Point(400, 15)
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton3.TabIndex = 140
        Me.MetroButton3.Text = "Test"
        Me.MetroButton3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Printer16
        '
        Me.Printer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer16.FormattingEnabled = True
        Me.Printer16.Location = New System.Drawing.Point(366, 362)
        Me.Printer16.Name = "Printer16"
        Me.Printer16.Size = New System.Drawing.Size(220, 23)
        Me.Printer16.TabIndex = 141
        '
        'Printer17
        '
        Me.Printer17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer17.FormattingEnabled = True
        Me.Printer17.Location = New System.Drawing.Point(366, 385)
        Me.Printer17.Name = "Printer17"
        Me.Printer17.Size = New System.Drawing.Size(220, 23)
        Me.Printer17.TabIndex = 142
        '
        'Printer18
        '
        Me.Printer18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer18.FormattingEnabled = True
        Me.Printer18.Location = New System.Drawing.Point(366, 408)
        Me.Printer18.Name = "Printer18"
        Me.Printer18.Size = New System.Drawing.Size(220, 23)
        Me.Printer18.TabIndex = 143
        '
        'Printer19
        '
        Me.Printer19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer19.FormattingEnabled = True
        Me.Printer19.Location = New System.Drawing.Point(366, 431)
        Me.Printer19.Name = "Printer19"
        Me.Printer19.Size = New System.Drawing.Size(220, 23)
        Me.Printer19.TabIndex = 144
        '
        'txtCopies1
        '
        Me.txtCopies1.FormattingEnabled = True
        Me.txtCopies1.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies1.Location = New System.Drawing.Point(592, 17)
        Me.txtCopies1.Name = "txtCopies1"
        Me.txtCopies1.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies1.TabIndex = 145
        '
        'txtCopies2
        '
        Me.txtCopies2.FormattingEnabled = True
        Me.txtCopies2.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies2.Location = New System.Drawing.Point(592, 40)
        Me.txtCopies2.Name = "txtCopies2"
        Me.txtCopies2.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies2.TabIndex = 146
        '
        'txtCopies3
        '
        Me.txtCopies3.FormattingEnabled = True
        Me.txtCopies3.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies3.Location = New System.Drawing.Point(592, 63)
        Me.txtCopies3.Name = "txtCopies3"
        Me.txtCopies3.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies3.TabIndex = 147
        '
        'txtCopies4
        '
        Me.txtCopies4.FormattingEnabled = True
        Me.txtCopies4.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies4.Location = New System.Drawing.Point(592, 86)
        Me.txtCopies4.Name = "txtCopies4"
        Me.txtCopies4.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies4.TabIndex = 148
        '
        'txtCopies5
        '
        Me.txtCopies5.FormattingEnabled = True
        Me.txtCopies5.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies5.Location = New System.Drawing.Point(592, 109)
        Me.txtCopies5.Name = "txtCopies5"
        Me.txtCopies5.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies5.TabIndex = 149
        '
        'txtCopies6
        '
        Me.txtCopies6.FormattingEnabled = True
        Me.txtCopies6.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies6.Location = New System.Drawing.Point(592, 132)
        Me.txtCopies6.Name = "txtCopies6"
        Me.txtCopies6.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies6.TabIndex = 150
        '
        'txtCopies7
        '
        Me.txtCopies7.FormattingEnabled = True
        Me.txtCopies7.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies7.Location = New System.Drawing.Point(592, 155)
        Me.txtCopies7.Name = "txtCopies7"
        Me.txtCopies7.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies7.TabIndex = 151
        '
        'txtCopies8
        '
        Me.txtCopies8.FormattingEnabled = True
        Me.txtCopies8.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies8.Location = New System.Drawing.Point(592, 178)
        Me.txtCopies8.Name = "txtCopies8"
        Me.txtCopies8.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies8.TabIndex = 152
        '
        'txtCopies9
        '
        Me.txtCopies9.FormattingEnabled = True
        Me.txtCopies9.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies9.Location = New System.Drawing.Point(592, 201)
        Me.txtCopies9.Name = "txtCopies9"
        Me.txtCopies9.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies9.TabIndex = 153
        '
        'txtCopies10
        '
        Me.txtCopies10.FormattingEnabled = True
        Me.txtCopies10.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies10.Location = New System.Drawing.Point(592, 224)
        Me.txtCopies10.Name = "txtCopies10"
        Me.txtCopies10.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies10.TabIndex = 154
        '
        'txtCopies11
        '
        Me.txtCopies11.FormattingEnabled = True
        Me.txtCopies11.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies11.Location = New System.Drawing.Point(592, 247)
        Me.txtCopies11.Name = "txtCopies11"
        Me.txtCopies11.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies11.TabIndex = 155
        '
        'txtCopies12
        '
        Me.txtCopies12.FormattingEnabled = True
        Me.txtCopies12.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies12.Location = New System.Drawing.Point(592, 270)
        Me.txtCopies12.Name = "txtCopies12"
        Me.txtCopies12.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies12.TabIndex = 156
        '
        'txtCopies13
        '
        Me.txtCopies13.FormattingEnabled = True
        Me.txtCopies13.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies13.Location = New System.Drawing.Point(592, 293)
        Me.txtCopies13.Name = "txtCopies13"
        Me.txtCopies13.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies13.TabIndex = 157
        '
        'txtCopies14
        '
        Me.txtCopies14.FormattingEnabled = True
        Me.txtCopies14.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies14.Location = New System.Drawing.Point(592, 316)
        Me.txtCopies14.Name = "txtCopies14"
        Me.txtCopies14.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies14.TabIndex = 158
        '
        'txtCopies15
        '
        Me.txtCopies15.FormattingEnabled = True
        Me.txtCopies15.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies15.Location = New System.Drawing.Point(592, 339)
        Me.txtCopies15.Name = "txtCopies15"
        Me.txtCopies15.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies15.TabIndex = 159
        '
        'txtCopies16
        '
        Me.txtCopies16.FormattingEnabled = True
        Me.txtCopies16.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies16.Location = New System.Drawing.Point(592, 362)
        Me.txtCopies16.Name = "txtCopies16"
        Me.txtCopies16.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies16.TabIndex = 160
        '
        'txtCopies17
        '
        Me.txtCopies17.FormattingEnabled = True
        Me.txtCopies17.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies17.Location = New System.Drawing.Point(592, 385)
        Me.txtCopies17.Name = "txtCopies17"
        Me.txtCopies17.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies17.TabIndex = 161
        '
        'txtCopies18
        '
        Me.txtCopies18.FormattingEnabled = True
        Me.txtCopies18.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies18.Location = New System.Drawing.Point(592, 408)
        Me.txtCopies18.Name = "txtCopies18"
        Me.txtCopies18.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies18.TabIndex = 162
        '
        'txtCopies19
        '
        Me.txtCopies19.FormattingEnabled = True
        Me.txtCopies19.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies19.Location = New System.Drawing.Point(592, 431)
        Me.txtCopies19.Name = "txtCopies19"
        Me.txtCopies19.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies19.TabIndex = 163
        '
        'txtKDSDumpPath
        '
        Me.txtKDSDumpPath.Location = New System.Drawing.Point(320, 460)
        Me.txtKDSDumpPath.Name = "txtKDSDumpPath"
        Me.txtKDSDumpPath.Size = New System.Drawing.Size(220, 20)
        Me.txtKDSDumpPath.TabIndex = 164
        '
        'cmdpathDump
        '
        Me.cmdpathDump.Location = New System.Drawing.Point(545, 458)
        Me.cmdpathDump.Name = "cmdpathDump"
        Me.cmdpathDump.Size = New System.Drawing.Size(30, 23)
        Me.cmdpathDump.TabIndex = 165
        Me.cmdpathDump.Text = "..."
        Me.cmdpathDump.UseVisualStyleBackColor = True
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.POSDataSet
        '
        'TendersBindingSource
        '
        Me.TendersBindingSource.DataMember = "Tenders"
        Me.TendersBindingSource.DataSource = Me.POSDataSet
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminal"
        Me.TerminalBindingSource.DataSource = Me.POSDataSet
        '
        'DepartmentNameTableAdapter
        '
        Me.DepartmentNameTableAdapter.ClearBeforeFill = True
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'ReceiptSetupTableAdapter
        '
        Me.ReceiptSetupTableAdapter.ClearBeforeFill = True
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'TaxInfoTableAdapter
        '
        Me.TaxInfoTableAdapter.ClearBeforeFill = True
        '
        'TendersTableAdapter
        '
        Me.TendersTableAdapter.ClearBeforeFill = True
        '
        'TerminalTableAdapter
        '
        Me.TerminalTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
    End Sub

End Class
