Partial Class ucBilling
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBilling))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabDashBoard = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabupdateStatus = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdupdateStatus = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.lblInvNumber = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbostatus = New System.Windows.Forms.ComboBox()
        Me.C1DockingTabInvComment = New C1.Win.C1Command.C1DockingTabPage()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.cmdSaveComment = New MetroFramework.Controls.MetroButton()
        Me.txtComment = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblInvNumberCmnt = New System.Windows.Forms.Label()
        Me.lblCompanyNameCmnt = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.C1DockingTabAddReminder = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdUpdateComment = New MetroFramework.Controls.MetroButton()
        Me.chksent = New System.Windows.Forms.CheckBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.lblBillingIdReminder = New System.Windows.Forms.Label()
        Me.lblCompanynameReminder = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmboReminder = New System.Windows.Forms.ComboBox()
        Me.C1DockingTabPaymentNote = New C1.Win.C1Command.C1DockingTabPage()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.txtPaymentComment = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.BillDashBoardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.C1FlexGrid4 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.BillingOutstandingAmountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.C1FlexGrid3 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.BillingOldestInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.C1FlexGrid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.BillingRecentInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabCustomers = New C1.Win.C1Command.C1DockingTabPage()
        Me.radialMenu1 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialMenuItemEditCust = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemCustHist = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemYesterday = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemThisWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemLastWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemThisMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemLastMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemThisYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemLastYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemPaymentHistory = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItemClose = New DevComponents.DotNetBar.RadialMenuItem()
        Me.GridCustomers = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.BillingCustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabInvoices = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabInvoicesMain = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabSearchInvoices = New C1.Win.C1Command.C1DockingTabPage()
        Me.GridSearchedInvoices = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.BillingInvoiceSearchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabReminders = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.BillingReminderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdreturntosearch1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdNewReminder = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabReport = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.C1DockingTabPayment = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.C1List1 = New C1.Win.C1List.C1List()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.C1Combo1 = New C1.Win.C1List.C1Combo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtInvoiceTotalShow = New System.Windows.Forms.Label()
        Me.cmdMakePayment = New DevComponents.DotNetBar.ButtonX()
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAmount = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdDebit = New DevComponents.DotNetBar.ButtonX()
        Me.btn2 = New DevComponents.DotNetBar.ButtonX()
        Me.btn3 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCheck = New DevComponents.DotNetBar.ButtonX()
        Me.btn7 = New DevComponents.DotNetBar.ButtonX()
        Me.btn11 = New DevComponents.DotNetBar.ButtonX()
        Me.btn8 = New DevComponents.DotNetBar.ButtonX()
        Me.btn1 = New DevComponents.DotNetBar.ButtonX()
        Me.btn5 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCreditCard = New DevComponents.DotNetBar.ButtonX()
        Me.btn6 = New DevComponents.DotNetBar.ButtonX()
        Me.btn4 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCash = New DevComponents.DotNetBar.ButtonX()
        Me.btn10 = New DevComponents.DotNetBar.ButtonX()
        Me.btn9 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtInvoiceTotal = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdAddPaymentNote = New DevComponents.DotNetBar.ButtonX()
        Me.cmdReturntoSelection = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabPaymentHistory = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGridPayments = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.BillingPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonTabDashBoard = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdsearchInvoice = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdsearchShowall = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdDltPayment = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdupdatepayment = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdviewInvoice = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabCustomers = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup12 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdsearchInvoice1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup121 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment12 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1212 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdHistoryPayments = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabInvoices = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerName = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerID = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmborangedates = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.RibbonButton1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton3 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton4 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton5 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton6 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton7 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton8 = New C1.Win.C1Ribbon.RibbonButton()
        Me.C1DateEdit1 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.C1DateEdit2 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.cmdCustHistSearch = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdshowallInv = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup51 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdReminder = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdComment = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdUpdateStatus1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1211 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment121 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPrintAll = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdPrintReceipt = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmReturn = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabPayment = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup41 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel11 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerName1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerID1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup6 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment11 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup71 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdReturnTodash = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup7 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdshowallInv1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabHistory = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup411 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel111 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerName11 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerID11 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup61 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPostPayment111 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup311 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmborangedates11 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.RibbonButton111 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton211 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton311 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton411 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton511 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton611 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton711 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton811 = New C1.Win.C1Ribbon.RibbonButton()
        Me.C1DateEdit3 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.C1DateEdit4 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.cmdCustHistSearch11 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdshowallInv11 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup52 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPrintReceipt1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabPreview = New C1.Win.C1Ribbon.RibbonTab()
        Me.rgPreviewPrint = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnPreviewPrint = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgPageLayout2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnPageSize2 = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.rbtnPagePortrait2 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnPageLandscape2 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.ribbonSeparator141 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbtnPageSetup2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgZoom = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnZoomOnePage = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomTwoPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomMorePages = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbtnZoomFourPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomEightPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomTwelvePages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom1 = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbtnZoomFitToWindow1 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.ribbonSeparator101 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbtnZoom101 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom251 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom501 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom751 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom1001 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom1251 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom1501 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom2001 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom5001 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rgNavigation = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ribbonToolBar3 = New C1.Win.C1Ribbon.RibbonToolBar()
        Me.rbtnFirstPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnPreviousPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rebPageNo = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.rlblPageCount = New C1.Win.C1Ribbon.RibbonLabel()
        Me.rbtnNextPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnLastPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.ribbonToolBar4 = New C1.Win.C1Ribbon.RibbonToolBar()
        Me.rgPreviewTools = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnHandTool = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnTextSelectTool = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnPreviewFind = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgExport = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnExportPdf = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.rbtnExportPdf2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportPdfEmbedFonts = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportHtml = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.rbtnExportHtml2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportHtmlPaged = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportHtmlDrillDown = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportXls = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.rbtnExportXls2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportXlsx = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportRtf = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportText = New C1.Win.C1Ribbon.RibbonButton()
        Me.rmExportMore = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbtnExportTIFF = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportRtfLabels = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportToTextSinglePage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnExportCompressedMetafile = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgClosePreview = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnReturnToSearch = New C1.Win.C1Ribbon.RibbonButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.BillingRecentInvoicesTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingRecentInvoicesTableAdapter()
        Me.BillingOldestInvoicesTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingOldestInvoicesTableAdapter()
        Me.BillingOutstandingAmountsTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingOutstandingAmountsTableAdapter()
        Me.BillDashBoardTableAdapter = New CalneLix.POSDataSetTableAdapters.BillDashBoardTableAdapter()
        Me.BillingCustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingCustomersTableAdapter()
        Me.BillingInvoiceSearchTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingInvoiceSearchTableAdapter()
        Me.BillingReminderTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingReminderTableAdapter()
        Me.BillingPaymentsTableAdapter = New CalneLix.POSDataSetTableAdapters.BillingPaymentsTableAdapter()
        Me.Panel9.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabDashBoard.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.C1DockingTabupdateStatus.SuspendLayout()
        Me.C1DockingTabInvComment.SuspendLayout()
        Me.C1DockingTabAddReminder.SuspendLayout()
        Me.C1DockingTabPaymentNote.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillDashBoardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingOutstandingAmountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingOldestInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingRecentInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabCustomers.SuspendLayout()
        CType(Me.GridCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingCustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabInvoices.SuspendLayout()
        CType(Me.C1DockingTabInvoicesMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabInvoicesMain.SuspendLayout()
        Me.C1DockingTabSearchInvoices.SuspendLayout()
        CType(Me.GridSearchedInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingInvoiceSearchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabReminders.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingReminderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.C1DockingTabReport.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPayment.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.C1Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.C1DockingTabPaymentHistory.SuspendLayout()
        CType(Me.C1TrueDBGridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1184, 93)
        Me.Panel9.TabIndex = 22
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Billing"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabDashBoard)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabCustomers)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabInvoices)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabReport)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPayment)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPaymentHistory)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 5
        Me.C1DockingTab1.Size = New System.Drawing.Size(1184, 626)
        Me.C1DockingTab1.TabIndex = 23
        '
        'C1DockingTabDashBoard
        '
        Me.C1DockingTabDashBoard.BackColor = System.Drawing.Color.White
        Me.C1DockingTabDashBoard.Controls.Add(Me.PanelSide)
        Me.C1DockingTabDashBoard.Controls.Add(Me.C1FlexGrid1)
        Me.C1DockingTabDashBoard.Controls.Add(Me.Panel3)
        Me.C1DockingTabDashBoard.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabDashBoard.Name = "C1DockingTabDashBoard"
        Me.C1DockingTabDashBoard.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabDashBoard.Size = New System.Drawing.Size(1182, 601)
        Me.C1DockingTabDashBoard.TabIndex = 0
        Me.C1DockingTabDashBoard.Text = "DashBaord"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab2)
        Me.PanelSide.Controls.Add(Me.Panel1)
        Me.PanelSide.Location = New System.Drawing.Point(661, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 592)
        Me.PanelSide.TabIndex = 5
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BackColor = System.Drawing.Color.White
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabupdateStatus)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabInvComment)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabAddReminder)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPaymentNote)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 3
        Me.C1DockingTab2.Size = New System.Drawing.Size(394, 497)
        Me.C1DockingTab2.TabIndex = 11
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabupdateStatus
        '
        Me.C1DockingTabupdateStatus.Controls.Add(Me.cmdupdateStatus)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.MetroLabel1)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.lblInvNumber)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.lblCompanyName)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.Label2)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.Label3)
        Me.C1DockingTabupdateStatus.Controls.Add(Me.cmbostatus)
        Me.C1DockingTabupdateStatus.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabupdateStatus.Name = "C1DockingTabupdateStatus"
        Me.C1DockingTabupdateStatus.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabupdateStatus.TabIndex = 0
        Me.C1DockingTabupdateStatus.Text = "updateStatus"
        '
        'cmdupdateStatus
        '
        Me.cmdupdateStatus.AutoSize = True
        Me.cmdupdateStatus.Highlight = True
        Me.cmdupdateStatus.Location = New System.Drawing.Point(16, 206)
        Me.cmdupdateStatus.Name = "cmdupdateStatus"
        Me.cmdupdateStatus.Size = New System.Drawing.Size(153, 33)
        Me.cmdupdateStatus.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdupdateStatus.TabIndex = 189
        Me.cmdupdateStatus.Text = "Save"
        Me.cmdupdateStatus.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Location = New System.Drawing.Point(16, 3)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(132, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 188
        Me.MetroLabel1.Text = "Invoice Status"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'lblInvNumber
        '
        Me.lblInvNumber.AutoSize = True
        Me.lblInvNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblInvNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvNumber.ForeColor = System.Drawing.Color.Black
        Me.lblInvNumber.Location = New System.Drawing.Point(16, 125)
        Me.lblInvNumber.Name = "lblInvNumber"
        Me.lblInvNumber.Size = New System.Drawing.Size(45, 21)
        Me.lblInvNumber.TabIndex = 187
        Me.lblInvNumber.Text = "Inv #"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(16, 76)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(101, 21)
        Me.lblCompanyName.TabIndex = 186
        Me.lblCompanyName.Text = "Comp Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 21)
        Me.Label2.TabIndex = 185
        Me.Label2.Text = "Invoice #"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(16, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 21)
        Me.Label3.TabIndex = 184
        Me.Label3.Text = "Company Name:"
        '
        'cmbostatus
        '
        Me.cmbostatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbostatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbostatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbostatus.FormattingEnabled = True
        Me.cmbostatus.Items.AddRange(New Object() {"Pending", "Mailed", "Unfinished", "Deleted"})
        Me.cmbostatus.Location = New System.Drawing.Point(16, 163)
        Me.cmbostatus.Name = "cmbostatus"
        Me.cmbostatus.Size = New System.Drawing.Size(302, 28)
        Me.cmbostatus.TabIndex = 6
        Me.cmbostatus.Text = "Pending"
        '
        'C1DockingTabInvComment
        '
        Me.C1DockingTabInvComment.Controls.Add(Me.MetroLabel2)
        Me.C1DockingTabInvComment.Controls.Add(Me.cmdSaveComment)
        Me.C1DockingTabInvComment.Controls.Add(Me.txtComment)
        Me.C1DockingTabInvComment.Controls.Add(Me.lblInvNumberCmnt)
        Me.C1DockingTabInvComment.Controls.Add(Me.lblCompanyNameCmnt)
        Me.C1DockingTabInvComment.Controls.Add(Me.Label6)
        Me.C1DockingTabInvComment.Controls.Add(Me.Label7)
        Me.C1DockingTabInvComment.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabInvComment.Name = "C1DockingTabInvComment"
        Me.C1DockingTabInvComment.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabInvComment.TabIndex = 1
        Me.C1DockingTabInvComment.Text = "InvoiceComment"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Location = New System.Drawing.Point(14, 3)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(161, 25)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel2.TabIndex = 194
        Me.MetroLabel2.Text = "Invoice Comment"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'cmdSaveComment
        '
        Me.cmdSaveComment.AutoSize = True
        Me.cmdSaveComment.Highlight = True
        Me.cmdSaveComment.Location = New System.Drawing.Point(14, 269)
        Me.cmdSaveComment.Name = "cmdSaveComment"
        Me.cmdSaveComment.Size = New System.Drawing.Size(153, 33)
        Me.cmdSaveComment.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSaveComment.TabIndex = 193
        Me.cmdSaveComment.Text = "Save"
        Me.cmdSaveComment.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtComment
        '
        Me.txtComment.BackColor = System.Drawing.Color.White
        Me.txtComment.Border.BorderBottomWidth = 2
        Me.txtComment.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtComment.Border.BorderLeftWidth = 2
        Me.txtComment.Border.BorderRightWidth = 2
        Me.txtComment.Border.BorderTopWidth = 2
        Me.txtComment.Border.Class = "TextBoxBorder"
        Me.txtComment.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtComment.DisabledBackColor = System.Drawing.Color.White
        Me.txtComment.FocusHighlightEnabled = True
        Me.txtComment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtComment.ForeColor = System.Drawing.Color.Black
        Me.txtComment.Location = New System.Drawing.Point(14, 141)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(339, 109)
        Me.txtComment.TabIndex = 192
        '
        'lblInvNumberCmnt
        '
        Me.lblInvNumberCmnt.AutoSize = True
        Me.lblInvNumberCmnt.BackColor = System.Drawing.Color.Transparent
        Me.lblInvNumberCmnt.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvNumberCmnt.ForeColor = System.Drawing.Color.Black
        Me.lblInvNumberCmnt.Location = New System.Drawing.Point(12, 108)
        Me.lblInvNumberCmnt.Name = "lblInvNumberCmnt"
        Me.lblInvNumberCmnt.Size = New System.Drawing.Size(45, 21)
        Me.lblInvNumberCmnt.TabIndex = 191
        Me.lblInvNumberCmnt.Text = "Inv #"
        '
        'lblCompanyNameCmnt
        '
        Me.lblCompanyNameCmnt.AutoSize = True
        Me.lblCompanyNameCmnt.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyNameCmnt.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCompanyNameCmnt.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyNameCmnt.Location = New System.Drawing.Point(12, 59)
        Me.lblCompanyNameCmnt.Name = "lblCompanyNameCmnt"
        Me.lblCompanyNameCmnt.Size = New System.Drawing.Size(101, 21)
        Me.lblCompanyNameCmnt.TabIndex = 190
        Me.lblCompanyNameCmnt.Text = "Comp Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(12, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 21)
        Me.Label6.TabIndex = 189
        Me.Label6.Text = "Billing ID#"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(12, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 21)
        Me.Label7.TabIndex = 188
        Me.Label7.Text = "Company Name:"
        '
        'C1DockingTabAddReminder
        '
        Me.C1DockingTabAddReminder.Controls.Add(Me.cmdUpdateComment)
        Me.C1DockingTabAddReminder.Controls.Add(Me.chksent)
        Me.C1DockingTabAddReminder.Controls.Add(Me.MetroLabel3)
        Me.C1DockingTabAddReminder.Controls.Add(Me.lblBillingIdReminder)
        Me.C1DockingTabAddReminder.Controls.Add(Me.lblCompanynameReminder)
        Me.C1DockingTabAddReminder.Controls.Add(Me.Label8)
        Me.C1DockingTabAddReminder.Controls.Add(Me.Label9)
        Me.C1DockingTabAddReminder.Controls.Add(Me.cmboReminder)
        Me.C1DockingTabAddReminder.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabAddReminder.Name = "C1DockingTabAddReminder"
        Me.C1DockingTabAddReminder.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabAddReminder.TabIndex = 2
        Me.C1DockingTabAddReminder.Text = "Reminder"
        '
        'cmdUpdateComment
        '
        Me.cmdUpdateComment.AutoSize = True
        Me.cmdUpdateComment.Highlight = True
        Me.cmdUpdateComment.Location = New System.Drawing.Point(14, 244)
        Me.cmdUpdateComment.Name = "cmdUpdateComment"
        Me.cmdUpdateComment.Size = New System.Drawing.Size(153, 33)
        Me.cmdUpdateComment.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdUpdateComment.TabIndex = 201
        Me.cmdUpdateComment.Text = "Save"
        Me.cmdUpdateComment.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chksent
        '
        Me.chksent.AutoSize = True
        Me.chksent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksent.Location = New System.Drawing.Point(16, 203)
        Me.chksent.Name = "chksent"
        Me.chksent.Size = New System.Drawing.Size(66, 24)
        Me.chksent.TabIndex = 200
        Me.chksent.Text = "Sent"
        Me.chksent.UseVisualStyleBackColor = True
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Location = New System.Drawing.Point(14, 15)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(161, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 199
        Me.MetroLabel3.Text = "Invoice Comment"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'lblBillingIdReminder
        '
        Me.lblBillingIdReminder.AutoSize = True
        Me.lblBillingIdReminder.BackColor = System.Drawing.Color.Transparent
        Me.lblBillingIdReminder.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBillingIdReminder.ForeColor = System.Drawing.Color.Black
        Me.lblBillingIdReminder.Location = New System.Drawing.Point(12, 120)
        Me.lblBillingIdReminder.Name = "lblBillingIdReminder"
        Me.lblBillingIdReminder.Size = New System.Drawing.Size(45, 21)
        Me.lblBillingIdReminder.TabIndex = 198
        Me.lblBillingIdReminder.Text = "Inv #"
        '
        'lblCompanynameReminder
        '
        Me.lblCompanynameReminder.AutoSize = True
        Me.lblCompanynameReminder.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanynameReminder.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCompanynameReminder.ForeColor = System.Drawing.Color.Black
        Me.lblCompanynameReminder.Location = New System.Drawing.Point(12, 71)
        Me.lblCompanynameReminder.Name = "lblCompanynameReminder"
        Me.lblCompanynameReminder.Size = New System.Drawing.Size(101, 21)
        Me.lblCompanynameReminder.TabIndex = 197
        Me.lblCompanynameReminder.Text = "Comp Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(12, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 21)
        Me.Label8.TabIndex = 196
        Me.Label8.Text = "Billing ID#"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.Location = New System.Drawing.Point(12, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 21)
        Me.Label9.TabIndex = 195
        Me.Label9.Text = "Company Name:"
        '
        'cmboReminder
        '
        Me.cmboReminder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmboReminder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmboReminder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboReminder.FormattingEnabled = True
        Me.cmboReminder.Items.AddRange(New Object() {"Initial Invoice Email", "Second Notice: You have a past due invoice", "Third Notice: You have a past due invoice", "Fourth Notice: You have a delinquent invoice"})
        Me.cmboReminder.Location = New System.Drawing.Point(16, 159)
        Me.cmboReminder.Name = "cmboReminder"
        Me.cmboReminder.Size = New System.Drawing.Size(251, 28)
        Me.cmboReminder.TabIndex = 11
        Me.cmboReminder.Text = "Initial Invoice Email"
        '
        'C1DockingTabPaymentNote
        '
        Me.C1DockingTabPaymentNote.Controls.Add(Me.MetroLabel4)
        Me.C1DockingTabPaymentNote.Controls.Add(Me.MetroButton1)
        Me.C1DockingTabPaymentNote.Controls.Add(Me.txtPaymentComment)
        Me.C1DockingTabPaymentNote.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPaymentNote.Name = "C1DockingTabPaymentNote"
        Me.C1DockingTabPaymentNote.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabPaymentNote.TabIndex = 3
        Me.C1DockingTabPaymentNote.Text = "Payment Note"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel4.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel4.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel4.Location = New System.Drawing.Point(16, 12)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(3)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
