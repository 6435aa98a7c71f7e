Partial Class frmFirstTime
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFirstTime))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabType = New C1.Win.C1Command.C1DockingTabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkTouchServe = New MetroFramework.Controls.MetroRadioButton()
        Me.chkToshiba = New MetroFramework.Controls.MetroRadioButton()
        Me.chkclassicV2 = New MetroFramework.Controls.MetroRadioButton()
        Me.chkClassic = New MetroFramework.Controls.MetroRadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdNextMain = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabSettings = New C1.Win.C1Command.C1DockingTabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel12 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseSounds = New MetroFramework.Controls.MetroToggle()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.chkLogonSale = New MetroFramework.Controls.MetroToggle()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.chkKeybord = New MetroFramework.Controls.MetroToggle()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.ChkOnscreenSolid = New MetroFramework.Controls.MetroToggle()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.ChkCart = New MetroFramework.Controls.MetroToggle()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.chkWarningTOBlicense = New MetroFramework.Controls.MetroToggle()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.chknoTenderonwalkin = New MetroFramework.Controls.MetroToggle()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.chkAllowZero = New MetroFramework.Controls.MetroToggle()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.chkShowBelowZero = New MetroFramework.Controls.MetroToggle()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.chkShiftReport = New MetroFramework.Controls.MetroToggle()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel()
        Me.chkEmbedded5Digit = New MetroFramework.Controls.MetroToggle()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.chkPause = New MetroFramework.Controls.MetroToggle()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseXreport = New MetroFramework.Controls.MetroToggle()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.chkSearchForInvoice = New MetroFramework.Controls.MetroToggle()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.chkUsePause = New MetroFramework.Controls.MetroToggle()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.chkUsePassonNS = New MetroFramework.Controls.MetroToggle()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.chkHandHeld = New MetroFramework.Controls.MetroToggle()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.chkBiometric = New MetroFramework.Controls.MetroToggle()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseReturnCode = New MetroFramework.Controls.MetroToggle()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.chkOnHoldCloseDay = New MetroFramework.Controls.MetroToggle()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.ChkWICOnly = New MetroFramework.Controls.MetroToggle()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseDriveThru = New MetroFramework.Controls.MetroToggle()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseDiscountCode = New MetroFramework.Controls.MetroToggle()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.MetroLabel84 = New MetroFramework.Controls.MetroLabel()
        Me.chkStrongLogin = New MetroFramework.Controls.MetroToggle()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.MetroLabel85 = New MetroFramework.Controls.MetroLabel()
        Me.chklowqty = New MetroFramework.Controls.MetroToggle()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.MetroLabel86 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseSwipeatLogin = New MetroFramework.Controls.MetroToggle()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.MetroLabel83 = New MetroFramework.Controls.MetroLabel()
        Me.chkShowTaskbar = New MetroFramework.Controls.MetroToggle()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.MetroLabel91 = New MetroFramework.Controls.MetroLabel()
        Me.chkQuickCash = New MetroFramework.Controls.MetroToggle()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.MetroLabel92 = New MetroFramework.Controls.MetroLabel()
        Me.chkAllowUpdates = New MetroFramework.Controls.MetroToggle()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.MetroLabel93 = New MetroFramework.Controls.MetroLabel()
        Me.chkMergeInvItem = New MetroFramework.Controls.MetroToggle()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.MetroLabel94 = New MetroFramework.Controls.MetroLabel()
        Me.chkTimeClockServer = New MetroFramework.Controls.MetroToggle()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.MetroLabel98 = New MetroFramework.Controls.MetroLabel()
        Me.chkKeepCustScreenAlive = New MetroFramework.Controls.MetroToggle()
        Me.GroupTouch = New System.Windows.Forms.GroupBox()
        Me.chkShowDrivethru = New MetroFramework.Controls.MetroCheckBox()
        Me.chkShowPhone = New MetroFramework.Controls.MetroCheckBox()
        Me.chkShowTakeout = New MetroFramework.Controls.MetroCheckBox()
        Me.ChkShowDinein = New MetroFramework.Controls.MetroCheckBox()
        Me.chkDinein = New MetroFramework.Controls.MetroRadioButton()
        Me.chkPhone = New MetroFramework.Controls.MetroRadioButton()
        Me.chkTakeout = New MetroFramework.Controls.MetroRadioButton()
        Me.chkDrivethru = New MetroFramework.Controls.MetroRadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.cmdNext = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabLocation = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1InputPanel2 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.LocationInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrLocationInfo = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.cmdSaveLocation = New C1.Win.C1InputPanel.InputButton()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblNumber = New C1.Win.C1InputPanel.InputLabel()
        Me.txtNumber = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblLocationName = New C1.Win.C1InputPanel.InputLabel()
        Me.txtLocationName = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblAddressOne = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAddressOne = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblAddressTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAddressTwo = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCity = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCity = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblState = New C1.Win.C1InputPanel.InputLabel()
        Me.txtState = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblZipCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtZipCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCountry = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCountry = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPhoneMSA = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPhoneMSA = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPhone = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPhone = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader1 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblFaxMSA = New C1.Win.C1InputPanel.InputLabel()
        Me.txtFaxMSA = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblFax = New C1.Win.C1InputPanel.InputLabel()
        Me.txtFax = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblVendorID = New C1.Win.C1InputPanel.InputLabel()
        Me.txtVendorID = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblProjID = New C1.Win.C1InputPanel.InputLabel()
        Me.txtProjID = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblContactFirst = New C1.Win.C1InputPanel.InputLabel()
        Me.txtContactFirst = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblContactLast = New C1.Win.C1InputPanel.InputLabel()
        Me.txtContactLast = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblContactNumber = New C1.Win.C1InputPanel.InputLabel()
        Me.txtContactNumber = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasuresPur = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasuresPur = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasuresBid = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasuresBid = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasuresSid = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasuresSid = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblInventoryResubmission = New C1.Win.C1InputPanel.InputLabel()
        Me.txtInventoryResubmission = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasureCodeOne = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasureCodeOne = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasureCodeTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasureCodeTwo = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader2 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblCommentsOne = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCommentsOne = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCommentsTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCommentsTwo = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCommentsThree = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCommentsThree = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCommentsFour = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCommentsFour = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader3 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblBank1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank2 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank2 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank3 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank3 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank4 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank4 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank5 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank5 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank6 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank6 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblBank7 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtBank7 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader4 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblWicUserID = New C1.Win.C1InputPanel.InputLabel()
        Me.txtWicUserID = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblWicPassword = New C1.Win.C1InputPanel.InputLabel()
        Me.txtWicPassword = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader5 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.cmdImage = New C1.Win.C1InputPanel.InputButton()
        Me.lblLogo = New C1.Win.C1InputPanel.InputLabel()
        Me.imgLogo = New C1.Win.C1InputPanel.InputImage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MetroButton2 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton3 = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabReceipt = New C1.Win.C1Command.C1DockingTabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.txtTemplate = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chkUseKDS = New MetroFramework.Controls.MetroCheckBox()
        Me.ChkUseReport19 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport18 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport17 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport16 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport15 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport14 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport13 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport12 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport11 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport10 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport9 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport8 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport7 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport6 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport5 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport4 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport3 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport2 = New MetroFramework.Controls.MetroToggle()
        Me.ChkUseReport1 = New MetroFramework.Controls.MetroToggle()
        Me.cmdpathDump = New System.Windows.Forms.Button()
        Me.txtKDSDumpPath = New System.Windows.Forms.TextBox()
        Me.txtCopies19 = New System.Windows.Forms.ComboBox()
        Me.cboInstalledPrinters = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ReceiptSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepartmentDrpDown = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown()
        Me.Printer19 = New System.Windows.Forms.ComboBox()
        Me.Printer4 = New System.Windows.Forms.ComboBox()
        Me.txtCopies18 = New System.Windows.Forms.ComboBox()
        Me.Printer1 = New System.Windows.Forms.ComboBox()
        Me.Printer2 = New System.Windows.Forms.ComboBox()
        Me.Printer18 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCopies17 = New System.Windows.Forms.ComboBox()
        Me.Printer3 = New System.Windows.Forms.ComboBox()
        Me.Printer5 = New System.Windows.Forms.ComboBox()
        Me.Printer17 = New System.Windows.Forms.ComboBox()
        Me.Printer6 = New System.Windows.Forms.ComboBox()
        Me.txtCopies16 = New System.Windows.Forms.ComboBox()
        Me.Printer7 = New System.Windows.Forms.ComboBox()
        Me.Printer8 = New System.Windows.Forms.ComboBox()
        Me.Printer16 = New System.Windows.Forms.ComboBox()
        Me.Printer9 = New System.Windows.Forms.ComboBox()
        Me.txtCopies15 = New System.Windows.Forms.ComboBox()
        Me.Printer10 = New System.Windows.Forms.ComboBox()
        Me.txtCopies14 = New System.Windows.Forms.ComboBox()
        Me.Printer11 = New System.Windows.Forms.ComboBox()
        Me.txtCopies13 = New System.Windows.Forms.ComboBox()
        Me.Printer12 = New System.Windows.Forms.ComboBox()
        Me.txtCopies12 = New System.Windows.Forms.ComboBox()
        Me.Printer13 = New System.Windows.Forms.ComboBox()
        Me.txtCopies11 = New System.Windows.Forms.ComboBox()
        Me.Printer14 = New System.Windows.Forms.ComboBox()
        Me.txtCopies10 = New System.Windows.Forms.ComboBox()
        Me.Printer15 = New System.Windows.Forms.ComboBox()
        Me.txtCopies9 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtCopies8 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtCopies7 = New System.Windows.Forms.ComboBox()
        Me.txtCopies6 = New System.Windows.Forms.ComboBox()
        Me.txtCopies5 = New System.Windows.Forms.ComboBox()
        Me.txtCopies4 = New System.Windows.Forms.ComboBox()
        Me.txtCopies3 = New System.Windows.Forms.ComboBox()
        Me.txtCopies2 = New System.Windows.Forms.ComboBox()
        Me.txtCopies1 = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.MetroButton4 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton5 = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabTender = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.UTHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle()
        Me.ODHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle()
        Me.PRHOUSEACCOUNT = New MetroFramework.Controls.MetroToggle()
        Me.UTGIFTCARD = New MetroFramework.Controls.MetroToggle()
        Me.ODGIFTCARD = New MetroFramework.Controls.MetroToggle()
        Me.PRGIFTCARD = New MetroFramework.Controls.MetroToggle()
        Me.UTEBTCASH = New MetroFramework.Controls.MetroToggle()
        Me.CheckBox2 = New MetroFramework.Controls.MetroToggle()
        Me.CheckBox3 = New MetroFramework.Controls.MetroToggle()
        Me.AOFOODSTAMP = New MetroFramework.Controls.MetroToggle()
        Me.UTFOODSTAMP = New MetroFramework.Controls.MetroToggle()
        Me.ODFOODSTAMP = New MetroFramework.Controls.MetroToggle()
        Me.PRFOODSTAMP = New MetroFramework.Controls.MetroToggle()
        Me.AODEBIT = New MetroFramework.Controls.MetroToggle()
        Me.UTDEBIT = New MetroFramework.Controls.MetroToggle()
        Me.ODDEBIT = New MetroFramework.Controls.MetroToggle()
        Me.PRDebit = New MetroFramework.Controls.MetroToggle()
        Me.AOCHECK = New MetroFramework.Controls.MetroToggle()
        Me.UTCHECK = New MetroFramework.Controls.MetroToggle()
        Me.ODCHECK = New MetroFramework.Controls.MetroToggle()
        Me.PRCHECK = New MetroFramework.Controls.MetroToggle()
        Me.UTCREDIT = New MetroFramework.Controls.MetroToggle()
        Me.ODCREDIT = New MetroFramework.Controls.MetroToggle()
        Me.PRCredit = New MetroFramework.Controls.MetroToggle()
        Me.AOCASH = New MetroFramework.Controls.MetroToggle()
        Me.UTCASH = New MetroFramework.Controls.MetroToggle()
        Me.ODCASH = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel69 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel68 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel67 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel66 = New MetroFramework.Controls.MetroLabel()
        Me.PRCash = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel65 = New MetroFramework.Controls.MetroLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.MetroButton6 = New MetroFramework.Controls.MetroButton()
        Me.MetroButton7 = New MetroFramework.Controls.MetroButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LocationInfoTableAdapter = New CalneLix.POSDataSetTableAdapters.LocationInfoTableAdapter()
        Me.ReceiptSetupTableAdapter = New CalneLix.POSDataSetTableAdapters.ReceiptSetupTableAdapter()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabType.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.C1DockingTabSettings.SuspendLayout()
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
        Me.GroupTouch.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.C1DockingTabLocation.SuspendLayout()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.C1DockingTabReceipt.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.cboInstalledPrinters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentDrpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.C1DockingTabTender.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.lblHeader)
        Me.Panel9.Controls.Add(Me.PictureBox1)
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1166, 93)
        Me.Panel9.TabIndex = 10
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(81, 23)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(332, 46)
        Me.lblHeader.TabIndex = 5
        Me.lblHeader.Text = "Select Interface Type"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(835, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(319, 62)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 45)
        Me.UserControl11.TabIndex = 3
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabType)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabSettings)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabLocation)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabReceipt)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabTender)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(1166, 645)
        Me.C1DockingTab1.TabIndex = 11
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabType
        '
        Me.C1DockingTabType.Controls.Add(Me.PictureBox4)
        Me.C1DockingTabType.Controls.Add(Me.PictureBox5)
        Me.C1DockingTabType.Controls.Add(Me.PictureBox3)
        Me.C1DockingTabType.Controls.Add(Me.PictureBox2)
        Me.C1DockingTabType.Controls.Add(Me.chkTouchServe)
        Me.C1DockingTabType.Controls.Add(Me.chkToshiba)
        Me.C1DockingTabType.Controls.Add(Me.chkclassicV2)
        Me.C1DockingTabType.Controls.Add(Me.chkClassic)
        Me.C1DockingTabType.Controls.Add(Me.Panel2)
        Me.C1DockingTabType.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabType.Name = "C1DockingTabType"
        Me.C1DockingTabType.Size = New System.Drawing.Size(1164, 620)
        Me.C1DockingTabType.TabIndex = 0
        Me.C1DockingTabType.Text = "Terminal Type"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(637, 304)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(411, 260)
        Me.PictureBox4.TabIndex = 54
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(27, 304)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(411, 260)
        Me.PictureBox5.TabIndex = 53
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(637, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(411, 260)
        Me.PictureBox3.TabIndex = 52
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(27, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(411, 260)
        Me.PictureBox2.TabIndex = 51
        Me.PictureBox2.TabStop = False
        '
        'chkTouchServe
        '
        Me.chkTouchServe.AutoSize = True
        Me.chkTouchServe.Location = New System.Drawing.Point(637, 286)
        Me.chkTouchServe.Name = "chkTouchServe"
        Me.chkTouchServe.Size = New System.Drawing.Size(110, 15)
        Me.chkTouchServe.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkTouchServe.TabIndex = 50
        Me.chkTouchServe.TabStop = True
        Me.chkTouchServe.Text = "TouchServe POS"
        Me.chkTouchServe.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTouchServe.UseStyleColors = True
        Me.chkTouchServe.UseVisualStyleBackColor = True
        '
        'chkToshiba
        '
        Me.chkToshiba.AutoSize = True
        Me.chkToshiba.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkToshiba.Enabled = False
        Me.chkToshiba.Location = New System.Drawing.Point(27, 286)
        Me.chkToshiba.Name = "chkToshiba"
        Me.chkToshiba.Size = New System.Drawing.Size(90, 15)
        Me.chkToshiba.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkToshiba.TabIndex = 49
        Me.chkToshiba.TabStop = True
        Me.chkToshiba.Text = "Toshiba POS"
        Me.chkToshiba.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkToshiba.UseStyleColors = True
        Me.chkToshiba.UseVisualStyleBackColor = True
        '
        'chkclassicV2
        '
        Me.chkclassicV2.AutoSize = True
        Me.chkclassicV2.Location = New System.Drawing.Point(637, 2)
        Me.chkclassicV2.Name = "chkclassicV2"
        Me.chkclassicV2.Size = New System.Drawing.Size(84, 15)
        Me.chkclassicV2.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkclassicV2.TabIndex = 48
        Me.chkclassicV2.TabStop = True
        Me.chkclassicV2.Text = "Hybrid POS"
        Me.chkclassicV2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkclassicV2.UseStyleColors = True
        Me.chkclassicV2.UseVisualStyleBackColor = True
        '
        'chkClassic
        '
        Me.chkClassic.AutoSize = True
        Me.chkClassic.Location = New System.Drawing.Point(27, 2)
        Me.chkClassic.Name = "chkClassic"
        Me.chkClassic.Size = New System.Drawing.Size(84, 15)
        Me.chkClassic.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkClassic.TabIndex = 47
        Me.chkClassic.TabStop = True
        Me.chkClassic.Text = "Classic POS"
        Me.chkClassic.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkClassic.UseStyleColors = True
        Me.chkClassic.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdNextMain)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 568)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1164, 52)
        Me.Panel2.TabIndex = 1
        '
        'cmdNextMain
        '
        Me.cmdNextMain.AutoSize = True
        Me.cmdNextMain.Highlight = True
        Me.cmdNextMain.Location = New System.Drawing.Point(1019, 6)
        Me.cmdNextMain.Name = "cmdNextMain"
        Me.cmdNextMain.Size = New System.Drawing.Size(125, 40)
        Me.cmdNextMain.Style = MetroFramework.MetroColorStyle.Green
        Me.cmdNextMain.TabIndex = 207
        Me.cmdNextMain.Text = "Next"
        Me.cmdNextMain.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabSettings
        '
        Me.C1DockingTabSettings.Controls.Add(Me.GroupBox2)
        Me.C1DockingTabSettings.Controls.Add(Me.Panel1)
        Me.C1DockingTabSettings.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSettings.Name = "C1DockingTabSettings"
        Me.C1DockingTabSettings.Size = New System.Drawing.Size(1164, 620)
        Me.C1DockingTabSettings.TabIndex = 1
        Me.C1DockingTabSettings.Text = "POS Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel12)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1164, 568)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "POS Settings"
        '
        'FlowLayoutPanel12
        '
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel13)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel14)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel15)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel16)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel17)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel18)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel19)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel20)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel21)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel22)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel23)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel24)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel25)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel26)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel27)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel28)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel29)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel30)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel31)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel32)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel33)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel34)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel35)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel36)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel37)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel38)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel40)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel41)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel42)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel43)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel44)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel46)
        Me.FlowLayoutPanel12.Controls.Add(Me.GroupTouch)
        Me.FlowLayoutPanel12.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel12.Location = New System.Drawing.Point(7, 16)
        Me.FlowLayoutPanel12.Name = "FlowLayoutPanel12"
        Me.FlowLayoutPanel12.Size = New System.Drawing.Size(759, 497)
        Me.FlowLayoutPanel12.TabIndex = 96
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.MetroLabel2)
        Me.Panel13.Controls.Add(Me.chkUseSounds)
        Me.Panel13.Location = New System.Drawing.Point(3, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(362, 20)
        Me.Panel13.TabIndex = 95
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel2.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Black
        Me.MetroLabel2.TabIndex = 51
        Me.MetroLabel2.Text = "Use Sounds"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseSounds
        '
        Me.chkUseSounds.AutoSize = True
        Me.chkUseSounds.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseSounds.Location = New System.Drawing.Point(282, 0)
        Me.chkUseSounds.Name = "chkUseSounds"
        Me.chkUseSounds.Size = New System.Drawing.Size(80, 20)
        Me.chkUseSounds.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkUseSounds.TabIndex = 46
        Me.chkUseSounds.Text = "Off"
        Me.chkUseSounds.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseSounds.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.MetroLabel1)
        Me.Panel14.Controls.Add(Me.chkLogonSale)
        Me.Panel14.Location = New System.Drawing.Point(3, 29)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(362, 20)
        Me.Panel14.TabIndex = 96
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel1.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(133, 19)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Black
        Me.MetroLabel1.TabIndex = 50
        Me.MetroLabel1.Text = "Log on For Each Sale"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkLogonSale
        '
        Me.chkLogonSale.AutoSize = True
        Me.chkLogonSale.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkLogonSale.Location = New System.Drawing.Point(282, 0)
        Me.chkLogonSale.Name = "chkLogonSale"
        Me.chkLogonSale.Size = New System.Drawing.Size(80, 20)
        Me.chkLogonSale.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkLogonSale.TabIndex = 49
        Me.chkLogonSale.Text = "Off"
        Me.chkLogonSale.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkLogonSale.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.MetroLabel3)
        Me.Panel15.Controls.Add(Me.chkKeybord)
        Me.Panel15.Location = New System.Drawing.Point(3, 55)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(362, 20)
        Me.Panel15.TabIndex = 97
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel3.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(130, 19)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Orange
        Me.MetroLabel3.TabIndex = 52
        Me.MetroLabel3.Text = "On Screen Keyboard"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkKeybord
        '
        Me.chkKeybord.AutoSize = True
        Me.chkKeybord.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkKeybord.Location = New System.Drawing.Point(282, 0)
        Me.chkKeybord.Name = "chkKeybord"
        Me.chkKeybord.Size = New System.Drawing.Size(80, 20)
        Me.chkKeybord.Style = MetroFramework.MetroColorStyle.Orange
        Me.chkKeybord.TabIndex = 51
        Me.chkKeybord.Text = "Off"
        Me.chkKeybord.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkKeybord.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.MetroLabel4)
        Me.Panel16.Controls.Add(Me.ChkOnscreenSolid)
        Me.Panel16.Location = New System.Drawing.Point(3, 81)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(362, 20)
        Me.Panel16.TabIndex = 98
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel4.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(163, 19)
        Me.MetroLabel4.Style = MetroFramework.MetroColorStyle.Orange
        Me.MetroLabel4.TabIndex = 54
        Me.MetroLabel4.Text = "On Screen Keyboard Solid"
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChkOnscreenSolid
        '
        Me.ChkOnscreenSolid.AutoSize = True
        Me.ChkOnscreenSolid.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChkOnscreenSolid.Location = New System.Drawing.Point(282, 0)
        Me.ChkOnscreenSolid.Name = "ChkOnscreenSolid"
        Me.ChkOnscreenSolid.Size = New System.Drawing.Size(80, 20)
        Me.ChkOnscreenSolid.Style = MetroFramework.MetroColorStyle.Orange
        Me.ChkOnscreenSolid.TabIndex = 53
        Me.ChkOnscreenSolid.Text = "Off"
        Me.ChkOnscreenSolid.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkOnscreenSolid.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.MetroLabel5)
        Me.Panel17.Controls.Add(Me.ChkCart)
        Me.Panel17.Location = New System.Drawing.Point(3, 107)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(362, 20)
        Me.Panel17.TabIndex = 99
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel5.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel5.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(146, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Orange
        Me.MetroLabel5.TabIndex = 56
        Me.MetroLabel5.Text = "Shopping Cart Enabled"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChkCart
        '
        Me.ChkCart.AutoSize = True
        Me.ChkCart.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChkCart.Location = New System.Drawing.Point(282, 0)
        Me.ChkCart.Name = "ChkCart"
        Me.ChkCart.Size = New System.Drawing.Size(80, 20)
        Me.ChkCart.Style = MetroFramework.MetroColorStyle.Orange
        Me.ChkCart.TabIndex = 55
        Me.ChkCart.Text = "Off"
        Me.ChkCart.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkCart.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.MetroLabel10)
        Me.Panel18.Controls.Add(Me.chkWarningTOBlicense)
        Me.Panel18.Location = New System.Drawing.Point(3, 133)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(362, 20)
        Me.Panel18.TabIndex = 100
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel10.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel10.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(251, 19)
        Me.MetroLabel10.Style = MetroFramework.MetroColorStyle.Orange
        Me.MetroLabel10.TabIndex = 58
        Me.MetroLabel10.Text = "Show Warning on No TOB License on File"
        Me.MetroLabel10.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkWarningTOBlicense
        '
        Me.chkWarningTOBlicense.AutoSize = True
        Me.chkWarningTOBlicense.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkWarningTOBlicense.Location = New System.Drawing.Point(282, 0)
        Me.chkWarningTOBlicense.Name = "chkWarningTOBlicense"
        Me.chkWarningTOBlicense.Size = New System.Drawing.Size(80, 20)
        Me.chkWarningTOBlicense.Style = MetroFramework.MetroColorStyle.Orange
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
