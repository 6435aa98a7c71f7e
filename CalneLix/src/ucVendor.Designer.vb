Partial Class ucVendor
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucVendor))
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonTabVendor = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdAddCustomer = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdEditCustomer = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabHistory = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.lblCustomerName = New C1.Win.C1Ribbon.RibbonLabel()
        Me.LabelAddress = New C1.Win.C1Ribbon.RibbonLabel()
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
        Me.cmdHistSearch = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPrintReceipt = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmReturn = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSalesRep = New C1.Win.C1Ribbon.RibbonTab()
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
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabVendor = New C1.Win.C1Command.C1DockingTabPage()
        Me.radialMenu1 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialMenuEdit = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuHistory = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialYesterday = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuClose = New DevComponents.DotNetBar.RadialMenuItem()
        Me.GridVendor = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabHistory = New C1.Win.C1Command.C1DockingTabPage()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabSalesRep = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel2 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.hdrSalesReps = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblAutoID = New C1.Win.C1InputPanel.InputLabel()
        Me.numAutoID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblAddress = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAddress = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCity1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCity1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblState1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtState1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblZip = New C1.Win.C1InputPanel.InputLabel()
        Me.txtZip = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPhone1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPhone1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblFixedAmountCommision = New C1.Win.C1InputPanel.InputLabel()
        Me.numFixedAmountCommision = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblMaximumCommision = New C1.Win.C1InputPanel.InputLabel()
        Me.numMaximumCommision = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblProfitPercent = New C1.Win.C1InputPanel.InputLabel()
        Me.numProfitPercent = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblSalePercent = New C1.Win.C1InputPanel.InputLabel()
        Me.numSalePercent = New C1.Win.C1InputPanel.InputNumericBox()
        Me.MetroNavigation2 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPreview = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.C1DockingTab4 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabSlideSearch = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.C1TrueDBGrid10 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.C1DockingTabSlideLead = New C1.Win.C1Command.C1DockingTabPage()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.C1DockingTabSlideNewCustomer = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtAddState = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdAddSave = New MetroFramework.Controls.MetroButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtAddAddress = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtAddCity = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAddZip = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtAddCompanyName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAddLastName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtADDPhone = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtAddFirstName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.C1DockingTabAddVendor = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation()
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.VendorHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesRepsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorHistoryTableAdapter = New CalneLix.POSDataSetTableAdapters.VendorHistoryTableAdapter()
        Me.SalesRepsTableAdapter = New CalneLix.POSDataSetTableAdapters.SalesRepsTableAdapter()
        Me.VendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorsTableAdapter = New CalneLix.POSDataSetTableAdapters.VendorsTableAdapter()
        Me.hdrVendors = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navVendors = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblVendorID = New C1.Win.C1InputPanel.InputLabel()
        Me.numVendorID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblStreet = New C1.Win.C1InputPanel.InputLabel()
        Me.txtStreet = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCity = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCity = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblState = New C1.Win.C1InputPanel.InputLabel()
        Me.txtState = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblZipCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtZipCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCountry = New C1.Win.C1InputPanel.InputLabel()
        Me.txtCountry = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPhone = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPhone = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblFax = New C1.Win.C1InputPanel.InputLabel()
        Me.txtFax = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblEmail = New C1.Win.C1InputPanel.InputLabel()
        Me.txtEmail = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblSendMethod = New C1.Win.C1InputPanel.InputLabel()
        Me.txtSendMethod = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblNumber = New C1.Win.C1InputPanel.InputLabel()
        Me.txtNumber = New C1.Win.C1InputPanel.InputTextBox()
        Me.RibbonGroup21 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmReturn1 = New C1.Win.C1Ribbon.RibbonButton()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabVendor.SuspendLayout()
        CType(Me.GridVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabHistory.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabSalesRep.SuspendLayout()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPreview.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab4.SuspendLayout()
        Me.C1DockingTabSlideSearch.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabSlideLead.SuspendLayout()
        Me.C1DockingTabSlideNewCustomer.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.C1DockingTabAddVendor.SuspendLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesRepsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1215, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabVendor)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabHistory)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonSalesRep)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPreview)
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2010Silver
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Enabled = False
        Me.RibbonApplicationMenu1.LargeImage = CType(resources.GetObject("RibbonApplicationMenu1.LargeImage"), System.Drawing.Image)
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.Visible = False
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'RibbonTabVendor
        '
        Me.RibbonTabVendor.Groups.Add(Me.RibbonGroup1)
        Me.RibbonTabVendor.Groups.Add(Me.RibbonGroup21)
        Me.RibbonTabVendor.Name = "RibbonTabVendor"
        Me.RibbonTabVendor.Text = "Vendors"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdAddCustomer)
        Me.RibbonGroup1.Items.Add(Me.cmdEditCustomer)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Vendor Selection"
        '
        'cmdAddCustomer
        '
        Me.cmdAddCustomer.LargeImage = My.Resources.Resources.Add_New
        Me.cmdAddCustomer.Name = "cmdAddCustomer"
        Me.cmdAddCustomer.SmallImage = CType(resources.GetObject("cmdAddCustomer.SmallImage"), System.Drawing.Image)
        Me.cmdAddCustomer.Text = "Add Vendor"
        '
        'cmdEditCustomer
        '
        Me.cmdEditCustomer.LargeImage = My.Resources.Resources.Data_Edit
        Me.cmdEditCustomer.Name = "cmdEditCustomer"
        Me.cmdEditCustomer.SmallImage = CType(resources.GetObject("cmdEditCustomer.SmallImage"), System.Drawing.Image)
        Me.cmdEditCustomer.Text = "Edit Vendor"
        '
        'RibbonTabHistory
        '
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup4)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup3)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup5)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup2)
        Me.RibbonTabHistory.Name = "RibbonTabHistory"
        Me.RibbonTabHistory.Text = "Vendor History"
        '
        'RibbonGroup4
        '
        Me.RibbonGroup4.Items.Add(Me.RibbonLabel1)
        Me.RibbonGroup4.Items.Add(Me.lblCustomerName)
        Me.RibbonGroup4.Items.Add(Me.LabelAddress)
        Me.RibbonGroup4.Name = "RibbonGroup4"
        Me.RibbonGroup4.Text = "Customer Info"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonLabel1.ForeColorInner = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.Text = "Vendor Info"
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Text = "Customer:"
        '
        'LabelAddress
        '
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Text = "Address"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.cmborangedates)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit1)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit2)
        Me.RibbonGroup3.Items.Add(Me.cmdHistSearch)
        Me.RibbonGroup3.Name = "RibbonGroup3"
        Me.RibbonGroup3.Text = "Filter"
        '
        'cmborangedates
        '
        Me.cmborangedates.Items.Add(Me.RibbonButton1)
        Me.cmborangedates.Items.Add(Me.RibbonButton2)
        Me.cmborangedates.Items.Add(Me.RibbonButton3)
        Me.cmborangedates.Items.Add(Me.RibbonButton4)
        Me.cmborangedates.Items.Add(Me.RibbonButton5)
        Me.cmborangedates.Items.Add(Me.RibbonButton6)
        Me.cmborangedates.Items.Add(Me.RibbonButton7)
        Me.cmborangedates.Items.Add(Me.RibbonButton8)
        Me.cmborangedates.Label = "Date Range"
        Me.cmborangedates.LabelWidth = 60
        Me.cmborangedates.Name = "cmborangedates"
        Me.cmborangedates.Text = "Select Date Range..."
        Me.cmborangedates.TextAreaWidth = 150
        '
        'RibbonButton1
        '
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.RibbonButton1.Text = "Today"
        '
        'RibbonButton2
        '
        Me.RibbonButton2.Name = "RibbonButton2"
        Me.RibbonButton2.Text = "Yesterday"
        '
        'RibbonButton3
        '
        Me.RibbonButton3.Name = "RibbonButton3"
        Me.RibbonButton3.Text = "This week"
        '
        'RibbonButton4
        '
        Me.RibbonButton4.Name = "RibbonButton4"
        Me.RibbonButton4.Text = "Last week"
        '
        'RibbonButton5
        '
        Me.RibbonButton5.Name = "RibbonButton5"
        Me.RibbonButton5.Text = "This Month"
        '
        'RibbonButton6
        '
        Me.RibbonButton6.Name = "RibbonButton6"
        Me.RibbonButton6.Text = "Last Month"
        '
        'RibbonButton7
        '
        Me.RibbonButton7.Name = "RibbonButton7"
        Me.RibbonButton7.Text = "This Year"
        '
        'RibbonButton8
        '
        Me.RibbonButton8.Name = "RibbonButton8"
        Me.RibbonButton8.Text = "Last Year"
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.Label = "Start Date: "
        Me.C1DateEdit1.LabelWidth = 60
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.TextAreaWidth = 80
        '
        'C1DateEdit2
        '
        Me.C1DateEdit2.Label = "End Date:  "
        Me.C1DateEdit2.LabelWidth = 60
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.TextAreaWidth = 80
        '
        'cmdHistSearch
        '
        Me.cmdHistSearch.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdHistSearch.Name = "cmdHistSearch"
        Me.cmdHistSearch.SmallImage = CType(resources.GetObject("cmdHistSearch.SmallImage"), System.Drawing.Image)
        Me.cmdHistSearch.Text = "Search"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.Add(Me.cmdPrintReceipt)
        Me.RibbonGroup5.Name = "RibbonGroup5"
        Me.RibbonGroup5.Text = "Print"
        '
        'cmdPrintReceipt
        '
        Me.cmdPrintReceipt.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrintReceipt.Name = "cmdPrintReceipt"
        Me.cmdPrintReceipt.SmallImage = CType(resources.GetObject("cmdPrintReceipt.SmallImage"), System.Drawing.Image)
        Me.cmdPrintReceipt.Text = "View Receipt"
        '
        'RibbonGroup2
        '
        Me.RibbonGroup2.Items.Add(Me.cmReturn)
        Me.RibbonGroup2.Name = "RibbonGroup2"
        Me.RibbonGroup2.Text = "Return"
        '
        'cmReturn
        '
        Me.cmReturn.LargeImage = My.Resources.Resources.nav_left1
        Me.cmReturn.Name = "cmReturn"
        Me.cmReturn.SmallImage = CType(resources.GetObject("cmReturn.SmallImage"), System.Drawing.Image)
        Me.cmReturn.Text = "Return"
        '
        'RibbonSalesRep
        '
        Me.RibbonSalesRep.Name = "RibbonSalesRep"
        Me.RibbonSalesRep.Text = "Sales Rep"
        '
        'RibbonTabPreview
        '
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewPrint)
        Me.RibbonTabPreview.Groups.Add(Me.rgPageLayout2)
        Me.RibbonTabPreview.Groups.Add(Me.rgZoom)
        Me.RibbonTabPreview.Groups.Add(Me.rgNavigation)
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewTools)
        Me.RibbonTabPreview.Groups.Add(Me.rgExport)
        Me.RibbonTabPreview.Groups.Add(Me.rgClosePreview)
        Me.RibbonTabPreview.Name = "RibbonTabPreview"
        Me.RibbonTabPreview.Text = "Preview"
        '
        'rgPreviewPrint
        '
        Me.rgPreviewPrint.Items.Add(Me.rbtnPreviewPrint)
        Me.rgPreviewPrint.Name = "rgPreviewPrint"
        Me.rgPreviewPrint.Text = "Print"
        '
        'rbtnPreviewPrint
        '
        Me.rbtnPreviewPrint.LargeImage = My.Resources.Resources.Printer
        Me.rbtnPreviewPrint.Name = "rbtnPreviewPrint"
        Me.rbtnPreviewPrint.Text = "Print"
        Me.rbtnPreviewPrint.ToolTip = "Print (Ctrl+P)"
        '
        'rgPageLayout2
        '
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSize2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPagePortrait2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageLandscape2)
        Me.rgPageLayout2.Items.Add(Me.ribbonSeparator141)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSetup2)
        Me.rgPageLayout2.Name = "rgPageLayout2"
        Me.rgPageLayout2.Text = "Page Layout"
        '
        'rbtnPageSize2
        '
        Me.rbtnPageSize2.LargeImage = CType(resources.GetObject("rbtnPageSize2.LargeImage"), System.Drawing.Image)
        Me.rbtnPageSize2.Name = "rbtnPageSize2"
        Me.rbtnPageSize2.Text = "Size"
        Me.rbtnPageSize2.ToolTip = "Page Size"
        Me.rbtnPageSize2.Visible = False
        '
        'rbtnPagePortrait2
        '
        Me.rbtnPagePortrait2.LargeImage = My.Resources.Resources.Portrait
        Me.rbtnPagePortrait2.Name = "rbtnPagePortrait2"
        Me.rbtnPagePortrait2.Text = "Portrait"
        Me.rbtnPagePortrait2.ToolTip = "Portrait"
        '
        'rbtnPageLandscape2
        '
        Me.rbtnPageLandscape2.LargeImage = My.Resources.Resources.Landscape
        Me.rbtnPageLandscape2.Name = "rbtnPageLandscape2"
        Me.rbtnPageLandscape2.Text = "Landscape"
        Me.rbtnPageLandscape2.ToolTip = "Landscape"
        '
        'ribbonSeparator141
        '
        Me.ribbonSeparator141.Name = "ribbonSeparator141"
        '
        'rbtnPageSetup2
        '
        Me.rbtnPageSetup2.LargeImage = My.Resources.Resources.Page_Layout
        Me.rbtnPageSetup2.Name = "rbtnPageSetup2"
        Me.rbtnPageSetup2.Text = "Page Setup"
        Me.rbtnPageSetup2.ToolTip = "Page Setup"
        '
        'rgZoom
        '
        Me.rgZoom.Items.Add(Me.rbtnZoomOnePage)
        Me.rgZoom.Items.Add(Me.rbtnZoomTwoPages)
        Me.rgZoom.Items.Add(Me.rbtnZoomMorePages)
        Me.rgZoom.Items.Add(Me.rbtnZoom1)
        Me.rgZoom.Name = "rgZoom"
        Me.rgZoom.Text = "Zoom"
        '
        'rbtnZoomOnePage
        '
        Me.rbtnZoomOnePage.LargeImage = My.Resources.Resources.Item_New
        Me.rbtnZoomOnePage.Name = "rbtnZoomOnePage"
        Me.rbtnZoomOnePage.Text = "One page"
        Me.rbtnZoomOnePage.ToolTip = "One page"
        '
        'rbtnZoomTwoPages
        '
        Me.rbtnZoomTwoPages.LargeImage = My.Resources.Resources.twopage
        Me.rbtnZoomTwoPages.Name = "rbtnZoomTwoPages"
        Me.rbtnZoomTwoPages.Text = "Two pages"
        Me.rbtnZoomTwoPages.ToolTip = "Two pages"
        '
        'rbtnZoomMorePages
        '
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomFourPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomEightPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomTwelvePages)
        Me.rbtnZoomMorePages.LargeImage = My.Resources.Resources.Multi_Page
        Me.rbtnZoomMorePages.Name = "rbtnZoomMorePages"
        Me.rbtnZoomMorePages.Text = "More Pages"
        Me.rbtnZoomMorePages.ToolTip = "More Pages"
        '
        'rbtnZoomFourPages
        '
        Me.rbtnZoomFourPages.Name = "rbtnZoomFourPages"
        Me.rbtnZoomFourPages.Text = "Four pages"
        '
        'rbtnZoomEightPages
        '
        Me.rbtnZoomEightPages.Name = "rbtnZoomEightPages"
        Me.rbtnZoomEightPages.Text = "Eight pages"
        '
        'rbtnZoomTwelvePages
        '
        Me.rbtnZoomTwelvePages.Name = "rbtnZoomTwelvePages"
        Me.rbtnZoomTwelvePages.Text = "Twelve Pages"
        '
        'rbtnZoom1
        '
        Me.rbtnZoom1.Items.Add(Me.rbtnZoomFitToWindow1)
        Me.rbtnZoom1.Items.Add(Me.ribbonSeparator101)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom101)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom251)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom501)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom751)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1001)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1251)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1501)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom2001)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom5001)
        Me.rbtnZoom1.LargeImage = My.Resources.Resources.Search_Find
        Me.rbtnZoom1.Name = "rbtnZoom1"
        Me.rbtnZoom1.Text = "Zoom"
        '
        'rbtnZoomFitToWindow1
        '
        Me.rbtnZoomFitToWindow1.Name = "rbtnZoomFitToWindow1"
        Me.rbtnZoomFitToWindow1.SmallImage = CType(resources.GetObject("rbtnZoomFitToWindow1.SmallImage"), System.Drawing.Image)
        Me.rbtnZoomFitToWindow1.Text = "Fit to Window"
        Me.rbtnZoomFitToWindow1.ToolTip = "Fit to Window"
        '
        'ribbonSeparator101
        '
        Me.ribbonSeparator101.Name = "ribbonSeparator101"
        '
        'rbtnZoom101
        '
        Me.rbtnZoom101.Name = "rbtnZoom101"
        Me.rbtnZoom101.Text = "10%"
        '
        'rbtnZoom251
        '
        Me.rbtnZoom251.Name = "rbtnZoom251"
        Me.rbtnZoom251.Text = "25%"
        '
        'rbtnZoom501
        '
        Me.rbtnZoom501.Name = "rbtnZoom501"
        Me.rbtnZoom501.Text = "50%"
        '
        'rbtnZoom751
        '
        Me.rbtnZoom751.Name = "rbtnZoom751"
        Me.rbtnZoom751.Text = "75%"
        '
        'rbtnZoom1001
        '
        Me.rbtnZoom1001.Name = "rbtnZoom1001"
        Me.rbtnZoom1001.SmallImage = CType(resources.GetObject("rbtnZoom1001.SmallImage"), System.Drawing.Image)
        Me.rbtnZoom1001.Text = "100%"
        '
        'rbtnZoom1251
        '
        Me.rbtnZoom1251.Name = "rbtnZoom1251"
        Me.rbtnZoom1251.Text = "125%"
        '
        'rbtnZoom1501
        '
        Me.rbtnZoom1501.Name = "rbtnZoom1501"
        Me.rbtnZoom1501.Text = "150%"
        '
        'rbtnZoom2001
        '
        Me.rbtnZoom2001.Name = "rbtnZoom2001"
        Me.rbtnZoom2001.Text = "200%"
        '
        'rbtnZoom5001
        '
        Me.rbtnZoom5001.Name = "rbtnZoom5001"
        Me.rbtnZoom5001.Text = "500%"
        '
        'rgNavigation
        '
        Me.rgNavigation.Items.Add(Me.ribbonToolBar3)
        Me.rgNavigation.Items.Add(Me.ribbonToolBar4)
        Me.rgNavigation.Name = "rgNavigation"
        Me.rgNavigation.Text = "Navigation"
        '
        'ribbonToolBar3
        '
        Me.ribbonToolBar3.Items.Add(Me.rbtnFirstPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnPreviousPage)
        Me.ribbonToolBar3.Items.Add(Me.rebPageNo)
        Me.ribbonToolBar3.Items.Add(Me.rlblPageCount)
        Me.ribbonToolBar3.Items.Add(Me.rbtnNextPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnLastPage)
        Me.ribbonToolBar3.Name = "ribbonToolBar3"
        '
        'rbtnFirstPage
        '
        Me.rbtnFirstPage.Name = "rbtnFirstPage"
        Me.rbtnFirstPage.SmallImage = CType(resources.GetObject("rbtnFirstPage.SmallImage"), System.Drawing.Image)
        Me.rbtnFirstPage.ToolTip = "Go To First Page"
        '
        'rbtnPreviousPage
        '
        Me.rbtnPreviousPage.Name = "rbtnPreviousPage"
        Me.rbtnPreviousPage.SmallImage = CType(resources.GetObject("rbtnPreviousPage.SmallImage"), System.Drawing.Image)
        Me.rbtnPreviousPage.ToolTip = "Go To Previous Page"
        '
        'rebPageNo
        '
        Me.rebPageNo.Label = "Page"
        Me.rebPageNo.Name = "rebPageNo"
        Me.rebPageNo.TextAreaWidth = 40
        '
        'rlblPageCount
        '
        Me.rlblPageCount.Name = "rlblPageCount"
        Me.rlblPageCount.Text = "of 1"
        '
        'rbtnNextPage
        '
        Me.rbtnNextPage.Name = "rbtnNextPage"
        Me.rbtnNextPage.SmallImage = CType(resources.GetObject("rbtnNextPage.SmallImage"), System.Drawing.Image)
        Me.rbtnNextPage.ToolTip = "Go To Next Page"
        '
        'rbtnLastPage
        '
        Me.rbtnLastPage.Name = "rbtnLastPage"
        Me.rbtnLastPage.SmallImage = CType(resources.GetObject("rbtnLastPage.SmallImage"), System.Drawing.Image)
        Me.rbtnLastPage.ToolTip = "Go To Last Page"
        '
        'ribbonToolBar4
        '
        Me.ribbonToolBar4.Name = "ribbonToolBar4"
        '
        'rgPreviewTools
        '
        Me.rgPreviewTools.Items.Add(Me.rbtnHandTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnTextSelectTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnPreviewFind)
        Me.rgPreviewTools.Name = "rgPreviewTools"
        Me.rgPreviewTools.Text = "Tools"
        '
        'rbtnHandTool
        '
        Me.rbtnHandTool.Name = "rbtnHandTool"
        Me.rbtnHandTool.SmallImage = My.Resources.Resources.HandTool16
        Me.rbtnHandTool.Text = "Hand Tool"
        Me.rbtnHandTool.ToolTip = "Hand Tool"
        '
        'rbtnTextSelectTool
        '
        Me.rbtnTextSelectTool.Name = "rbtnTextSelectTool"
        Me.rbtnTextSelectTool.SmallImage = My.Resources.Resources.Selection_Modes16
        Me.rbtnTextSelectTool.Text = "Text Select Tool"
        Me.rbtnTextSelectTool.ToolTip = "Text Select Tool"
        '
        'rbtnPreviewFind
        '
        Me.rbtnPreviewFind.Name = "rbtnPreviewFind"
        Me.rbtnPreviewFind.SmallImage = My.Resources.Resources.Document_Find_16
        Me.rbtnPreviewFind.Text = "Find"
        Me.rbtnPreviewFind.ToolTip = "Find (Ctrl+F)"
        '
        'rgExport
        '
        Me.rgExport.Items.Add(Me.rbtnExportPdf)
        Me.rgExport.Items.Add(Me.rbtnExportHtml)
        Me.rgExport.Items.Add(Me.rbtnExportXls)
        Me.rgExport.Items.Add(Me.rbtnExportRtf)
        Me.rgExport.Items.Add(Me.rbtnExportText)
        Me.rgExport.Items.Add(Me.rmExportMore)
        Me.rgExport.Name = "rgExport"
        Me.rgExport.Text = "Export"
        '
        'rbtnExportPdf
        '
        Me.rbtnExportPdf.Items.Add(Me.rbtnExportPdf2)
        Me.rbtnExportPdf.Items.Add(Me.rbtnExportPdfEmbedFonts)
        Me.rbtnExportPdf.LargeImage = My.Resources.Resources.Adobe_Acrobat
        Me.rbtnExportPdf.Name = "rbtnExportPdf"
        Me.rbtnExportPdf.Text = "Pdf"
        Me.rbtnExportPdf.ToolTip = "Export to PDF (embedded fonts)"
        '
        'rbtnExportPdf2
        '
        Me.rbtnExportPdf2.Name = "rbtnExportPdf2"
        Me.rbtnExportPdf2.Text = "PDF (system fonts)"
        Me.rbtnExportPdf2.ToolTip = "Export to PDF (system fonts)"
        '
        'rbtnExportPdfEmbedFonts
        '
        Me.rbtnExportPdfEmbedFonts.Name = "rbtnExportPdfEmbedFonts"
        Me.rbtnExportPdfEmbedFonts.Text = "PDF (embedded fonts)"
        Me.rbtnExportPdfEmbedFonts.ToolTip = "Export to PDF (embedded fonts)"
        '
        'rbtnExportHtml
        '
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtml2)
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtmlPaged)
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtmlDrillDown)
        Me.rbtnExportHtml.LargeImage = My.Resources.Resources.Internet_Explorer
        Me.rbtnExportHtml.Name = "rbtnExportHtml"
        Me.rbtnExportHtml.Text = "Html"
        Me.rbtnExportHtml.ToolTip = "Export to Plain HTML"
        '
        'rbtnExportHtml2
        '
        Me.rbtnExportHtml2.Name = "rbtnExportHtml2"
        Me.rbtnExportHtml2.Text = "Plain HTML"
        Me.rbtnExportHtml2.ToolTip = "Export to Plain HTML"
        '
        'rbtnExportHtmlPaged
        '
        Me.rbtnExportHtmlPaged.Name = "rbtnExportHtmlPaged"
        Me.rbtnExportHtmlPaged.Text = "Paged HTML"
        Me.rbtnExportHtmlPaged.ToolTip = "Export to Paged HTML"
        '
        'rbtnExportHtmlDrillDown
        '
        Me.rbtnExportHtmlDrillDown.Name = "rbtnExportHtmlDrillDown"
        Me.rbtnExportHtmlDrillDown.Text = "Drilldown HTML"
        Me.rbtnExportHtmlDrillDown.ToolTip = "Export to Drilldown HTML"
        '
        'rbtnExportXls
        '
        Me.rbtnExportXls.Items.Add(Me.rbtnExportXls2)
        Me.rbtnExportXls.Items.Add(Me.rbtnExportXlsx)
        Me.rbtnExportXls.LargeImage = My.Resources.Resources.excel_metropng_3232
        Me.rbtnExportXls.Name = "rbtnExportXls"
        Me.rbtnExportXls.Text = "Excel"
        Me.rbtnExportXls.ToolTip = "Export to Microsoft Excel 97"
        '
        'rbtnExportXls2
        '
        Me.rbtnExportXls2.Name = "rbtnExportXls2"
        Me.rbtnExportXls2.Text = "Microsoft Excel 97"
        Me.rbtnExportXls2.ToolTip = "Export to Microsoft Excel 97"
        '
        'rbtnExportXlsx
        '
        Me.rbtnExportXlsx.Name = "rbtnExportXlsx"
        Me.rbtnExportXlsx.Text = "Microsoft Excel 2007 - OpenXml"
        Me.rbtnExportXlsx.ToolTip = "Export to Microsoft Excel 2007 - OpenXml"
        '
        'rbtnExportRtf
        '
        Me.rbtnExportRtf.Name = "rbtnExportRtf"
        Me.rbtnExportRtf.SmallImage = My.Resources.Resources.Export_Word16
        Me.rbtnExportRtf.Text = "Rtf"
        Me.rbtnExportRtf.ToolTip = "Export to Rich Text Format"
        '
        'rbtnExportText
        '
        Me.rbtnExportText.Name = "rbtnExportText"
        Me.rbtnExportText.SmallImage = My.Resources.Resources.Align_Justify
        Me.rbtnExportText.Text = "Text"
        Me.rbtnExportText.ToolTip = "Export to Text"
        '
        'rmExportMore
        '
        Me.rmExportMore.Items.Add(Me.rbtnExportTIFF)
        Me.rmExportMore.Items.Add(Me.rbtnExportRtfLabels)
        Me.rmExportMore.Items.Add(Me.rbtnExportToTextSinglePage)
        Me.rmExportMore.Items.Add(Me.rbtnExportCompressedMetafile)
        Me.rmExportMore.Name = "rmExportMore"
        Me.rmExportMore.SmallImage = My.Resources.Resources.Export
        Me.rmExportMore.Text = "More"
        Me.rmExportMore.ToolTip = "More"
        '
        'rbtnExportTIFF
        '
        Me.rbtnExportTIFF.Name = "rbtnExportTIFF"
        Me.rbtnExportTIFF.Text = "Tag Image File Format"
        Me.rbtnExportTIFF.ToolTip = "Export to Tag Image File Format"
        '
        'rbtnExportRtfLabels
        '
        Me.rbtnExportRtfLabels.Name = "rbtnExportRtfLabels"
        Me.rbtnExportRtfLabels.Text = "RTF (fixed positioning)"
        Me.rbtnExportRtfLabels.ToolTip = "Export to RTF (fixed positioning)"
        '
        'rbtnExportToTextSinglePage
        '
        Me.rbtnExportToTextSinglePage.Name = "rbtnExportToTextSinglePage"
        Me.rbtnExportToTextSinglePage.Text = "Single Page Text"
        Me.rbtnExportToTextSinglePage.ToolTip = "Export to Single Page Text"
        '
        'rbtnExportCompressedMetafile
        '
        Me.rbtnExportCompressedMetafile.Name = "rbtnExportCompressedMetafile"
        Me.rbtnExportCompressedMetafile.Text = "Compressed Metafile"
        Me.rbtnExportCompressedMetafile.ToolTip = "Export to Compressed Metafile"
        '
        'rgClosePreview
        '
        Me.rgClosePreview.Items.Add(Me.rbtnReturnToSearch)
        Me.rgClosePreview.Name = "rgClosePreview"
        Me.rgClosePreview.Text = "Close Preview"
        '
        'rbtnReturnToSearch
        '
        Me.rbtnReturnToSearch.LargeImage = My.Resources.Resources.nav_left1
        Me.rbtnReturnToSearch.Name = "rbtnReturnToSearch"
        Me.rbtnReturnToSearch.Text = "Return"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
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
        Me.Panel9.Size = New System.Drawing.Size(1215, 93)
        Me.Panel9.TabIndex = 15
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
        Me.Label49.Size = New System.Drawing.Size(304, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Vendor - Sales Rep"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabVendor)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabHistory)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabSalesRep)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPreview)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabAddVendor)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 5
        Me.C1DockingTab1.Size = New System.Drawing.Size(1215, 579)
        Me.C1DockingTab1.TabIndex = 16
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabVendor
        '
        Me.C1DockingTabVendor.Controls.Add(Me.radialMenu1)
        Me.C1DockingTabVendor.Controls.Add(Me.GridVendor)
        Me.C1DockingTabVendor.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabVendor.Name = "C1DockingTabVendor"
        Me.C1DockingTabVendor.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabVendor.TabIndex = 0
        Me.C1DockingTabVendor.Text = "Vendor"
        '
        'radialMenu1
        '
        Me.radialMenu1.Diameter = 220
        Me.radialMenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radialMenu1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialMenuEdit, Me.RadialMenuHistory, Me.RadialMenuClose})
        Me.radialMenu1.Location = New System.Drawing.Point(885, 172)
        Me.radialMenu1.Name = "radialMenu1"
        Me.radialMenu1.Size = New System.Drawing.Size(28, 28)
        Me.radialMenu1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61462)
        Me.radialMenu1.TabIndex = 4
        Me.radialMenu1.Text = "Menu"
        Me.radialMenu1.Visible = False
        '
        'RadialMenuEdit
        '
        Me.RadialMenuEdit.Name = "RadialMenuEdit"
        Me.RadialMenuEdit.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61504)
        Me.RadialMenuEdit.Text = "Edit Item"
        '
        'RadialMenuHistory
        '
        Me.RadialMenuHistory.AutoCollapseOnClick = False
        Me.RadialMenuHistory.Name = "RadialMenuHistory"
        Me.RadialMenuHistory.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialYesterday, Me.RadialThisWeek, Me.RadialLastWeek, Me.RadialThisMonth, Me.RadialLastMonth, Me.RadialThisYear, Me.RadialLastYear})
        Me.RadialMenuHistory.Text = "Rec. History"
        '
        'RadialYesterday
        '
        Me.RadialYesterday.Name = "RadialYesterday"
        Me.RadialYesterday.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialYesterday.Text = "Yesterday"
        '
        'RadialThisWeek
        '
        Me.RadialThisWeek.Name = "RadialThisWeek"
        Me.RadialThisWeek.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialThisWeek.Text = "This Week"
        '
        'RadialLastWeek
        '
        Me.RadialLastWeek.Name = "RadialLastWeek"
        Me.RadialLastWeek.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialLastWeek.Text = "Last Week"
        '
        'RadialThisMonth
        '
        Me.RadialThisMonth.Name = "RadialThisMonth"
        Me.RadialThisMonth.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialThisMonth.Text = "This Month"
        '
        'RadialLastMonth
        '
        Me.RadialLastMonth.Name = "RadialLastMonth"
        Me.RadialLastMonth.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialLastMonth.Text = "LastMonth"
        '
        'RadialThisYear
        '
        Me.RadialThisYear.Name = "RadialThisYear"
        Me.RadialThisYear.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialThisYear.Text = "This Year"
        '
        'RadialLastYear
        '
        Me.RadialLastYear.Name = "RadialLastYear"
        Me.RadialLastYear.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61555)
        Me.RadialLastYear.Text = "Last Year"
        '
        'RadialMenuClose
        '
        Me.RadialMenuClose.Name = "RadialMenuClose"
        Me.RadialMenuClose.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61527)
        Me.RadialMenuClose.Text = "Close"
        '
        'GridVendor
        '
        Me.GridVendor.AllowUpdate = False
        Me.GridVendor.AlternatingRows = True
        Me.GridVendor.BackColor = System.Drawing.Color.White
        Me.GridVendor.BackgroundImage = CType(resources.GetObject("GridVendor.BackgroundImage"), System.Drawing.Image)
        Me.GridVendor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridVendor.CaptionHeight = 20
        Me.GridVendor.DataSource = Me.VendorsBindingSource
        Me.GridVendor.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.GridVendor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridVendor.ExtendRightColumn = True
        Me.GridVendor.FilterBar = True
        Me.GridVendor.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridVendor.Images.Add(CType(resources.GetObject("GridVendor.Images"), System.Drawing.Image))
        Me.GridVendor.Location = New System.Drawing.Point(0, 0)
        Me.GridVendor.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.GridVendor.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.GridVendor.Name = "GridVendor"
        Me.GridVendor.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridVendor.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridVendor.PreviewInfo.ZoomFactor = 75.0R
        Me.GridVendor.PrintInfo.PageSettings = CType(resources.GetObject("GridVendor.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridVendor.RecordSelectors = False
        Me.GridVendor.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridVendor.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridVendor.RowHeight = 35
        Me.GridVendor.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridVendor.Size = New System.Drawing.Size(1213, 554)
        Me.GridVendor.TabIndex = 2
        Me.GridVendor.Text = "C1TrueDBGrid2"
        Me.GridVendor.PropBag = resources.GetString("GridVendor.PropBag")
        '
        'C1DockingTabHistory
        '
        Me.C1DockingTabHistory.Controls.Add(Me.GridHistory)
        Me.C1DockingTabHistory.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabHistory.Name = "C1DockingTabHistory"
        Me.C1DockingTabHistory.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabHistory.TabIndex = 1
        Me.C1DockingTabHistory.Text = "History"
        '
        'GridHistory
        '
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.AlternatingRows = True
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.VendorHistoryBindingSource
        Me.GridHistory.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.GridHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHistory.ExtendRightColumn = True
        Me.GridHistory.FilterBar = True
        Me.GridHistory.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridHistory.Images.Add(CType(resources.GetObject("GridHistory.Images"), System.Drawing.Image))
        Me.GridHistory.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.GridHistory.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.GridHistory.Name = "GridHistory"
        Me.GridHistory.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridHistory.PreviewInfo.ZoomFactor = 75.0R
        Me.GridHistory.PrintInfo.PageSettings = CType(resources.GetObject("GridHistory.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridHistory.RecordSelectors = False
        Me.GridHistory.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridHistory.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridHistory.RowHeight = 35
        Me.GridHistory.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridHistory.Size = New System.Drawing.Size(1213, 554)
        Me.GridHistory.TabIndex = 3
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'C1DockingTabSalesRep
        '
        Me.C1DockingTabSalesRep.Controls.Add(Me.SplitContainerControl6)
        Me.C1DockingTabSalesRep.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSalesRep.Name = "C1DockingTabSalesRep"
        Me.C1DockingTabSalesRep.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabSalesRep.TabIndex = 2
        Me.C1DockingTabSalesRep.Text = "Sales Rep"
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.C1InputPanel2)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.MetroNavigation2)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.C1TrueDBGrid3)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1213, 554)
        Me.SplitContainerControl6.SplitterPosition = 490
        Me.SplitContainerControl6.TabIndex = 3
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'C1InputPanel2
        '
        Me.C1InputPanel2.BackgroundImage = My.Resources.Resources.background_only
        Me.C1InputPanel2.DataSource = Me.SalesRepsBindingSource
        Me.C1InputPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel2.Items.Add(Me.hdrSalesReps)
        Me.C1InputPanel2.Items.Add(Me.lblAutoID)
        Me.C1InputPanel2.Items.Add(Me.numAutoID)
        Me.C1InputPanel2.Items.Add(Me.lblName1)
        Me.C1InputPanel2.Items.Add(Me.txtName1)
        Me.C1InputPanel2.Items.Add(Me.lblAddress)
        Me.C1InputPanel2.Items.Add(Me.txtAddress)
        Me.C1InputPanel2.Items.Add(Me.lblCity1)
        Me.C1InputPanel2.Items.Add(Me.txtCity1)
        Me.C1InputPanel2.Items.Add(Me.lblState1)
        Me.C1InputPanel2.Items.Add(Me.txtState1)
        Me.C1InputPanel2.Items.Add(Me.lblZip)
        Me.C1InputPanel2.Items.Add(Me.txtZip)
        Me.C1InputPanel2.Items.Add(Me.lblPhone1)
        Me.C1InputPanel2.Items.Add(Me.txtPhone1)
        Me.C1InputPanel2.Items.Add(Me.lblFixedAmountCommision)
        Me.C1InputPanel2.Items.Add(Me.numFixedAmountCommision)
        Me.C1InputPanel2.Items.Add(Me.lblMaximumCommision)
        Me.C1InputPanel2.Items.Add(Me.numMaximumCommision)
        Me.C1InputPanel2.Items.Add(Me.lblProfitPercent)
        Me.C1InputPanel2.Items.Add(Me.numProfitPercent)
        Me.C1InputPanel2.Items.Add(Me.lblSalePercent)
        Me.C1InputPanel2.Items.Add(Me.numSalePercent)
        Me.C1InputPanel2.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel2.Name = "C1InputPanel2"
        Me.C1InputPanel2.Size = New System.Drawing.Size(490, 501)
        Me.C1InputPanel2.TabIndex = 0
        '
        'hdrSalesReps
        '
        Me.hdrSalesReps.Name = "hdrSalesReps"
        Me.hdrSalesReps.Text = "Sales&Reps"
        '
        'lblAutoID
        '
        Me.lblAutoID.Name = "lblAutoID"
        Me.lblAutoID.Text = "&Auto ID:"
        Me.lblAutoID.Width = 128
        '
        'numAutoID
        '
        Me.numAutoID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "AutoID", True))
        Me.numAutoID.Format = "0"
        Me.numAutoID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numAutoID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numAutoID.Name = "numAutoID"
        Me.numAutoID.ReadOnly = True
        '
        'lblName1
        '
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Text = "Name:"
        Me.lblName1.Width = 128
        '
        'txtName1
        '
        Me.txtName1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "Name", True))
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Width = 200
        '
        'lblAddress
        '
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Text = "A&ddress:"
        Me.lblAddress.Width = 128
        '
        'txtAddress
        '
        Me.txtAddress.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "Address", True))
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Width = 200
        '
        'lblCity1
        '
        Me.lblCity1.Name = "lblCity1"
        Me.lblCity1.Text = "Cit&y:"
        Me.lblCity1.Width = 128
        '
        'txtCity1
        '
        Me.txtCity1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "City", True))
        Me.txtCity1.Name = "txtCity1"
        Me.txtCity1.Width = 200
        '
        'lblState1
        '
        Me.lblState1.Name = "lblState1"
        Me.lblState1.Text = "State:"
        Me.lblState1.Width = 128
        '
        'txtState1
        '
        Me.txtState1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "State", True))
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Width = 200
        '
        'lblZip
        '
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Text = "Zip:"
        Me.lblZip.Width = 128
        '
        'txtZip
        '
        Me.txtZip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "Zip", True))
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Width = 200
        '
        'lblPhone1
        '
        Me.lblPhone1.Name = "lblPhone1"
        Me.lblPhone1.Text = "P&hone:"
        Me.lblPhone1.Width = 128
        '
        'txtPhone1
        '
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "Phone", True))
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Width = 200
        '
        'lblFixedAmountCommision
        '
        Me.lblFixedAmountCommision.Name = "lblFixedAmountCommision"
        Me.lblFixedAmountCommision.Text = "Fi&xed Amount Commision:"
        Me.lblFixedAmountCommision.Width = 128
        '
        'numFixedAmountCommision
        '
        Me.numFixedAmountCommision.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "FixedAmountCommision", True))
        Me.numFixedAmountCommision.Format = "N2"
        Me.numFixedAmountCommision.Name = "numFixedAmountCommision"
        '
        'lblMaximumCommision
        '
        Me.lblMaximumCommision.Name = "lblMaximumCommision"
        Me.lblMaximumCommision.Text = "Maximum Commision:"
        Me.lblMaximumCommision.Width = 128
        '
        'numMaximumCommision
        '
        Me.numMaximumCommision.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "MaximumCommision", True))
        Me.numMaximumCommision.Format = "N2"
        Me.numMaximumCommision.Name = "numMaximumCommision"
        '
        'lblProfitPercent
        '
        Me.lblProfitPercent.Name = "lblProfitPercent"
        Me.lblProfitPercent.Text = "Profit Percent:"
        Me.lblProfitPercent.Width = 128
        '
        'numProfitPercent
        '
        Me.numProfitPercent.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "ProfitPercent", True))
        Me.numProfitPercent.Format = "N2"
        Me.numProfitPercent.Name = "numProfitPercent"
        '
        'lblSalePercent
        '
        Me.lblSalePercent.Name = "lblSalePercent"
        Me.lblSalePercent.Text = "Sa&le Percent:"
        Me.lblSalePercent.Width = 128
        '
        'numSalePercent
        '
        Me.numSalePercent.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SalesRepsBindingSource, "SalePercent", True))
        Me.numSalePercent.Format = "N2"
        Me.numSalePercent.Name = "numSalePercent"
        '
        'MetroNavigation2
        '
        Me.MetroNavigation2.BackColor = System.Drawing.Color.White
        Me.MetroNavigation2.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation2.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation2.Name = "MetroNavigation2"
        Me.MetroNavigation2.Size = New System.Drawing.Size(490, 53)
        Me.MetroNavigation2.TabIndex = 3
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AlternatingRows = True
        Me.C1TrueDBGrid3.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid3.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid3.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid3.CaptionHeight = 20
        Me.C1TrueDBGrid3.DataSource = Me.SalesRepsBindingSource
        Me.C1TrueDBGrid3.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.ExtendRightColumn = True
        Me.C1TrueDBGrid3.FilterBar = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RecordSelectors = False
        Me.C1TrueDBGrid3.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid3.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid3.RowHeight = 35
        Me.C1TrueDBGrid3.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(718, 554)
        Me.C1TrueDBGrid3.TabIndex = 5
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'C1DockingTabPreview
        '
        Me.C1DockingTabPreview.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabPreview.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPreview.Name = "C1DockingTabPreview"
        Me.C1DockingTabPreview.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabPreview.TabIndex = 3
        Me.C1DockingTabPreview.Text = "Preview"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "96.3898916967509:False:False;1.44404332129964:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "0.494641384995878:False:False;97.7741137675185:False:False;0.412201154163232:F" & _
    "alse:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1213, 554)
        Me.C1Sizer1.TabIndex = 2
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.AvailablePreviewActions = C1.Win.C1Preview.C1PreviewActionFlags.None
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(14, 4)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        '
        'C1PrintPreviewControl1.PreviewOutlineView
        '
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        '
        'C1PrintPreviewControl1.PreviewPane
        '
        Me.C1PrintPreviewControl1.PreviewPane.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.C1PrintPreviewControl1.PreviewPane.Document = Me.C1Report1
        Me.C1PrintPreviewControl1.PreviewPane.ExportOptions.Content = New C1.Win.C1Preview.ExporterOptions() {New C1.Win.C1Preview.ExporterOptions("C1dExportProvider", "C1.C1Preview.Export.C1dOptionsForm", True, False, False)}
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
        '
        'C1PrintPreviewControl1.PreviewTextSearchPanel
        '
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(898, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 416)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        '
        'C1PrintPreviewControl1.PreviewThumbnailView
        '
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 483)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1186, 534)
        Me.C1PrintPreviewControl1.StatusBarVisible = False
        Me.C1PrintPreviewControl1.TabIndex = 5
        Me.C1PrintPreviewControl1.Text = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Size = New System.Drawing.Size(16, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Name = "btnPrint"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ToolTipText = "Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Name = "btnReflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Name = "btnFileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipFileOpen = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipFileSave = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipPageSetup = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipReflow = ""
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Name = "btnGoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Tag = "C1PreviewActionEnum.GoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ToolTipText = "Go To First Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Name = "btnGoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Tag = "C1PreviewActionEnum.GoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ToolTipText = "Go To Last Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Name = "btnGoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Tag = "C1PreviewActionEnum.GoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ToolTipText = "Go To Next Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Name = "btnGoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Tag = "C1PreviewActionEnum.GoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ToolTipText = "Go To Previous Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Name = "btnHistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Tag = "C1PreviewActionEnum.HistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ToolTipText = "Next View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Name = "btnHistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Tag = "C1PreviewActionEnum.HistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ToolTipText = "Previous View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Name = "lblOfPages"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Size = New System.Drawing.Size(0, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Name = "lblPage"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Size = New System.Drawing.Size(0, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Name = "txtPageNo"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Size = New System.Drawing.Size(34, 25)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.ToolTipPageNo = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Name = "btnPageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Name = "btnPageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Name = "btnPageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Name = "btnPageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewContinuous = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewFacing = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewFacingContinuous = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewSinglePage = ""
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Name = "btnFind"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Checked = True
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Hand.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Name = "btnHandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Tag = "C1PreviewActionEnum.HandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ToolTipText = "Hand Tool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.ToolTipFind = ""
        Me.C1PrintPreviewControl1.ToolBars.Text.ToolTipToolTextSelect = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Name = "dropZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Size = New System.Drawing.Size(13, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomIn = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomOut = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomFactor = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomIn = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomOut = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomTool = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Name = "txtZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Size = New System.Drawing.Size(48, 25)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Name = "btnZoomIn"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Name = "itemZoomInTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Name = "btnZoomOut"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Name = "itemZoomOutTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool, Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool})
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(16, 22)
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabPage1.TabIndex = 4
        Me.C1DockingTabPage1.Text = "Side Panel"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab4)
        Me.PanelSide.Controls.Add(Me.Panel18)
        Me.PanelSide.Location = New System.Drawing.Point(600, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 650)
        Me.PanelSide.TabIndex = 15
        '
        'C1DockingTab4
        '
        Me.C1DockingTab4.BackColor = System.Drawing.Color.White
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideSearch)
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideLead)
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideNewCustomer)
        Me.C1DockingTab4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab4.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab4.Name = "C1DockingTab4"
        Me.C1DockingTab4.SelectedIndex = 2
        Me.C1DockingTab4.Size = New System.Drawing.Size(394, 555)
        Me.C1DockingTab4.TabIndex = 11
        Me.C1DockingTab4.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabSlideSearch
        '
        Me.C1DockingTabSlideSearch.Controls.Add(Me.PanelEx1)
        Me.C1DockingTabSlideSearch.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideSearch.Name = "C1DockingTabSlideSearch"
        Me.C1DockingTabSlideSearch.Size = New System.Drawing.Size(392, 530)
        Me.C1DockingTabSlideSearch.TabIndex = 0
        Me.C1DockingTabSlideSearch.Text = "Search"
        '
        'PanelEx1
        '
        Me.PanelEx1.AutoScroll = True
        Me.PanelEx1.AutoSize = True
        Me.PanelEx1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.C1TrueDBGrid10)
        Me.PanelEx1.Controls.Add(Me.MetroLabel3)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(392, 530)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 183
        '
        'C1TrueDBGrid10
        '
        Me.C1TrueDBGrid10.AllowUpdate = False
        Me.C1TrueDBGrid10.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid10.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid10.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid10.CaptionHeight = 20
        Me.C1TrueDBGrid10.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid10.ExtendRightColumn = True
        Me.C1TrueDBGrid10.FilterBar = True
        Me.C1TrueDBGrid10.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid10.Images.Add(CType(resources.GetObject("C1TrueDBGrid10.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid10.Location = New System.Drawing.Point(0, 25)
        Me.C1TrueDBGrid10.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid10.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid10.Name = "C1TrueDBGrid10"
        Me.C1TrueDBGrid10.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid10.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid10.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid10.RecordSelectors = False
        Me.C1TrueDBGrid10.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid10.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid10.RowHeight = 35
        Me.C1TrueDBGrid10.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid10.Size = New System.Drawing.Size(392, 505)
        Me.C1TrueDBGrid10.TabIndex = 166
        Me.C1TrueDBGrid10.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid10.PropBag = resources.GetString("C1TrueDBGrid10.PropBag")
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(355, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 165
        Me.MetroLabel3.Text = "Search Customers-Double Click to Select"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'C1DockingTabSlideLead
        '
        Me.C1DockingTabSlideLead.Controls.Add(Me.MetroButton1)
        Me.C1DockingTabSlideLead.Controls.Add(Me.ComboBox1)
        Me.C1DockingTabSlideLead.Controls.Add(Me.MetroLabel1)
        Me.C1DockingTabSlideLead.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideLead.Name = "C1DockingTabSlideLead"
        Me.C1DockingTabSlideLead.Size = New System.Drawing.Size(392, 530)
        Me.C1DockingTabSlideLead.TabIndex = 1
        Me.C1DockingTabSlideLead.Text = "Lead"
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(3, 98)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(153, 33)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 174
        Me.MetroButton1.Text = "Save"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Radio", "Google", "Bing", "Yahoo", "Yelp", "Friend", "Another Customer", "Bakersfield Californian", "Newspaper", "Craigslist", "Walkin", "RadioShak", "OfficeMax"})
        Me.ComboBox1.Location = New System.Drawing.Point(3, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(371, 41)
        Me.ComboBox1.TabIndex = 173
        Me.ComboBox1.Text = "Select Item..."
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 4)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(250, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 172
        Me.MetroLabel1.Text = "How did you hear about us?"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'C1DockingTabSlideNewCustomer
        '
        Me.C1DockingTabSlideNewCustomer.BackColor = System.Drawing.Color.White
        Me.C1DockingTabSlideNewCustomer.Controls.Add(Me.PanelEx2)
        Me.C1DockingTabSlideNewCustomer.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideNewCustomer.Name = "C1DockingTabSlideNewCustomer"
        Me.C1DockingTabSlideNewCustomer.Size = New System.Drawing.Size(392, 530)
        Me.C1DockingTabSlideNewCustomer.TabIndex = 2
        Me.C1DockingTabSlideNewCustomer.Text = "Add Customer"
        '
        'PanelEx2
        '
        Me.PanelEx2.AutoScroll = True
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.Label39)
        Me.PanelEx2.Controls.Add(Me.txtAddState)
        Me.PanelEx2.Controls.Add(Me.cmdAddSave)
        Me.PanelEx2.Controls.Add(Me.Label37)
        Me.PanelEx2.Controls.Add(Me.Label36)
        Me.PanelEx2.Controls.Add(Me.txtAddAddress)
        Me.PanelEx2.Controls.Add(Me.Label35)
        Me.PanelEx2.Controls.Add(Me.txtAddCity)
        Me.PanelEx2.Controls.Add(Me.txtAddZip)
        Me.PanelEx2.Controls.Add(Me.Label34)
        Me.PanelEx2.Controls.Add(Me.txtAddCompanyName)
        Me.PanelEx2.Controls.Add(Me.Label29)
        Me.PanelEx2.Controls.Add(Me.txtAddLastName)
        Me.PanelEx2.Controls.Add(Me.txtADDPhone)
        Me.PanelEx2.Controls.Add(Me.Label28)
        Me.PanelEx2.Controls.Add(Me.Label33)
        Me.PanelEx2.Controls.Add(Me.txtAddFirstName)
        Me.PanelEx2.Controls.Add(Me.MetroLabel2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(392, 530)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 182
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label39.Location = New System.Drawing.Point(306, 188)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 192
        Me.Label39.Text = "State:"
        '
        'txtAddState
        '
        Me.txtAddState.AutoSelectAll = True
        Me.txtAddState.BackColor = System.Drawing.Color.White
        Me.txtAddState.Border.BorderBottomWidth = 2
        Me.txtAddState.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddState.Border.BorderLeftWidth = 2
        Me.txtAddState.Border.BorderRightWidth = 2
        Me.txtAddState.Border.BorderTopWidth = 2
        Me.txtAddState.Border.Class = "TextBoxBorder"
        Me.txtAddState.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddState.FocusHighlightEnabled = True
        Me.txtAddState.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddState.ForeColor = System.Drawing.Color.Black
        Me.txtAddState.Location = New System.Drawing.Point(308, 206)
        Me.txtAddState.Name = "txtAddState"
        Me.txtAddState.Size = New System.Drawing.Size(58, 31)
        Me.txtAddState.TabIndex = 178
        '
        'cmdAddSave
        '
        Me.cmdAddSave.AutoSize = True
        Me.cmdAddSave.Highlight = True
        Me.cmdAddSave.Location = New System.Drawing.Point(8, 361)
        Me.cmdAddSave.Name = "cmdAddSave"
        Me.cmdAddSave.Size = New System.Drawing.Size(153, 33)
        Me.cmdAddSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAddSave.TabIndex = 191
        Me.cmdAddSave.Text = "Save"
        Me.cmdAddSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label37.Location = New System.Drawing.Point(5, 295)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 15)
        Me.Label37.TabIndex = 189
        Me.Label37.Text = "Phone #"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label36.Location = New System.Drawing.Point(5, 243)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 15)
        Me.Label36.TabIndex = 188
        Me.Label36.Text = "Address:"
        '
        'txtAddAddress
        '
        Me.txtAddAddress.AutoSelectAll = True
        Me.txtAddAddress.BackColor = System.Drawing.Color.White
        Me.txtAddAddress.Border.BorderBottomWidth = 2
        Me.txtAddAddress.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddAddress.Border.BorderLeftWidth = 2
        Me.txtAddAddress.Border.BorderRightWidth = 2
        Me.txtAddAddress.Border.BorderTopWidth = 2
        Me.txtAddAddress.Border.Class = "TextBoxBorder"
        Me.txtAddAddress.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddAddress.FocusHighlightEnabled = True
        Me.txtAddAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddAddress.ForeColor = System.Drawing.Color.Black
        Me.txtAddAddress.Location = New System.Drawing.Point(5, 261)
        Me.txtAddAddress.Name = "txtAddAddress"
        Me.txtAddAddress.Size = New System.Drawing.Size(364, 31)
        Me.txtAddAddress.TabIndex = 179
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label35.Location = New System.Drawing.Point(108, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 15)
        Me.Label35.TabIndex = 186
        Me.Label35.Text = "City:"
        '
        'txtAddCity
        '
        Me.txtAddCity.AutoSelectAll = True
        Me.txtAddCity.BackColor = System.Drawing.Color.White
        Me.txtAddCity.Border.BorderBottomWidth = 2
        Me.txtAddCity.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddCity.Border.BorderLeftWidth = 2
        Me.txtAddCity.Border.BorderRightWidth = 2
        Me.txtAddCity.Border.BorderTopWidth = 2
        Me.txtAddCity.Border.Class = "TextBoxBorder"
        Me.txtAddCity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddCity.FocusHighlightEnabled = True
        Me.txtAddCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddCity.ForeColor = System.Drawing.Color.Black
        Me.txtAddCity.Location = New System.Drawing.Point(106, 207)
        Me.txtAddCity.Name = "txtAddCity"
        Me.txtAddCity.Size = New System.Drawing.Size(196, 31)
        Me.txtAddCity.TabIndex = 177
        '
        'txtAddZip
        '
        Me.txtAddZip.AsciiOnly = True
        Me.txtAddZip.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderBottomWidth = 2
        Me.txtAddZip.BackgroundStyle.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddZip.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderLeftWidth = 2
        Me.txtAddZip.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderTopWidth = 2
        Me.txtAddZip.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtAddZip.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddZip.BeepOnError = True
        Me.txtAddZip.ButtonCustom.Image = My.Resources.Resources.clear
        Me.txtAddZip.FocusHighlightEnabled = True
        Me.txtAddZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddZip.Location = New System.Drawing.Point(5, 207)
        Me.txtAddZip.Mask = "00000"
        Me.txtAddZip.Name = "txtAddZip"
        Me.txtAddZip.Size = New System.Drawing.Size(95, 30)
        Me.txtAddZip.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtAddZip.TabIndex = 176
        Me.txtAddZip.Text = ""
        Me.txtAddZip.ValidatingType = GetType(Integer)
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label34.Location = New System.Drawing.Point(5, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 15)
        Me.Label34.TabIndex = 183
        Me.Label34.Text = "Company Name:"
        '
        'txtAddCompanyName
        '
        Me.txtAddCompanyName.AutoSelectAll = True
        Me.txtAddCompanyName.BackColor = System.Drawing.Color.White
        Me.txtAddCompanyName.Border.BorderBottomWidth = 2
        Me.txtAddCompanyName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddCompanyName.Border.BorderLeftWidth = 2
        Me.txtAddCompanyName.Border.BorderRightWidth = 2
        Me.txtAddCompanyName.Border.BorderTopWidth = 2
        Me.txtAddCompanyName.Border.Class = "TextBoxBorder"
        Me.txtAddCompanyName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddCompanyName.FocusHighlightEnabled = True
        Me.txtAddCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtAddCompanyName.Location = New System.Drawing.Point(5, 154)
        Me.txtAddCompanyName.Name = "txtAddCompanyName"
        Me.txtAddCompanyName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddCompanyName.TabIndex = 175
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label29.Location = New System.Drawing.Point(5, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 15)
        Me.Label29.TabIndex = 181
        Me.Label29.Text = "Last Name:"
        '
        'txtAddLastName
        '
        Me.txtAddLastName.AutoSelectAll = True
        Me.txtAddLastName.BackColor = System.Drawing.Color.White
        Me.txtAddLastName.Border.BorderBottomWidth = 2
        Me.txtAddLastName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddLastName.Border.BorderLeftWidth = 2
        Me.txtAddLastName.Border.BorderRightWidth = 2
        Me.txtAddLastName.Border.BorderTopWidth = 2
        Me.txtAddLastName.Border.Class = "TextBoxBorder"
        Me.txtAddLastName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddLastName.FocusHighlightEnabled = True
        Me.txtAddLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddLastName.ForeColor = System.Drawing.Color.Black
        Me.txtAddLastName.Location = New System.Drawing.Point(5, 102)
        Me.txtAddLastName.Name = "txtAddLastName"
        Me.txtAddLastName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddLastName.TabIndex = 174
        '
        'txtADDPhone
        '
        Me.txtADDPhone.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderBottomWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtADDPhone.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderLeftWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderRightWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderTopWidth = 2
        Me.txtADDPhone.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtADDPhone.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADDPhone.ButtonCustom.Image = My.Resources.Resources.clear
        Me.txtADDPhone.FocusHighlightEnabled = True
        Me.txtADDPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADDPhone.Location = New System.Drawing.Point(5, 314)
        Me.txtADDPhone.Mask = "(999) 000-0000"
        Me.txtADDPhone.Name = "txtADDPhone"
        Me.txtADDPhone.Size = New System.Drawing.Size(361, 30)
        Me.txtADDPhone.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtADDPhone.TabIndex = 180
        Me.txtADDPhone.Text = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label28.Location = New System.Drawing.Point(5, 189)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 15)
        Me.Label28.TabIndex = 178
        Me.Label28.Text = "Zip Code"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label33.Location = New System.Drawing.Point(5, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 15)
        Me.Label33.TabIndex = 174
        Me.Label33.Text = "First Name:"
        '
        'txtAddFirstName
        '
        Me.txtAddFirstName.AutoSelectAll = True
        Me.txtAddFirstName.BackColor = System.Drawing.Color.White
        Me.txtAddFirstName.Border.BorderBottomWidth = 2
        Me.txtAddFirstName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddFirstName.Border.BorderLeftWidth = 2
        Me.txtAddFirstName.Border.BorderRightWidth = 2
        Me.txtAddFirstName.Border.BorderTopWidth = 2
        Me.txtAddFirstName.Border.Class = "TextBoxBorder"
        Me.txtAddFirstName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddFirstName.FocusHighlightEnabled = True
        Me.txtAddFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddFirstName.ForeColor = System.Drawing.Color.Black
        Me.txtAddFirstName.Location = New System.Drawing.Point(5, 53)
        Me.txtAddFirstName.Name = "txtAddFirstName"
        Me.txtAddFirstName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddFirstName.TabIndex = 173
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Location = New System.Drawing.Point(5, 7)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(133, 25)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel2.TabIndex = 172
        Me.MetroLabel2.Text = "Add Customer"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel18.Controls.Add(Me.cmdSignInBack)
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.ForeColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(394, 93)
        Me.Panel18.TabIndex = 10
        '
        'cmdSignInBack
        '
        Me.cmdSignInBack.BackColor = System.Drawing.Color.Transparent
        Me.cmdSignInBack.BackgroundImage = CType(resources.GetObject("cmdSignInBack.BackgroundImage"), System.Drawing.Image)
        Me.cmdSignInBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSignInBack.Location = New System.Drawing.Point(17, 23)
        Me.cmdSignInBack.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSignInBack.Name = "cmdSignInBack"
        Me.cmdSignInBack.Size = New System.Drawing.Size(45, 41)
        Me.cmdSignInBack.TabIndex = 3
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(68, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 46)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Return"
        '
        'C1DockingTabAddVendor
        '
        Me.C1DockingTabAddVendor.Controls.Add(Me.C1InputPanel1)
        Me.C1DockingTabAddVendor.Controls.Add(Me.MetroNavigation1)
        Me.C1DockingTabAddVendor.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabAddVendor.Name = "C1DockingTabAddVendor"
        Me.C1DockingTabAddVendor.Size = New System.Drawing.Size(1213, 554)
        Me.C1DockingTabAddVendor.TabIndex = 5
        Me.C1DockingTabAddVendor.Text = "Add edit Vendor"
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.BorderColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.VendorsBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel1.Items.Add(Me.hdrVendors)
        Me.C1InputPanel1.Items.Add(Me.navVendors)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblVendorID)
        Me.C1InputPanel1.Items.Add(Me.numVendorID)
        Me.C1InputPanel1.Items.Add(Me.lblName)
        Me.C1InputPanel1.Items.Add(Me.txtName)
        Me.C1InputPanel1.Items.Add(Me.lblStreet)
        Me.C1InputPanel1.Items.Add(Me.txtStreet)
        Me.C1InputPanel1.Items.Add(Me.lblCity)
        Me.C1InputPanel1.Items.Add(Me.txtCity)
        Me.C1InputPanel1.Items.Add(Me.lblState)
        Me.C1InputPanel1.Items.Add(Me.txtState)
        Me.C1InputPanel1.Items.Add(Me.lblZipCode)
        Me.C1InputPanel1.Items.Add(Me.txtZipCode)
        Me.C1InputPanel1.Items.Add(Me.lblCountry)
        Me.C1InputPanel1.Items.Add(Me.txtCountry)
        Me.C1InputPanel1.Items.Add(Me.lblPhone)
        Me.C1InputPanel1.Items.Add(Me.txtPhone)
        Me.C1InputPanel1.Items.Add(Me.lblFax)
        Me.C1InputPanel1.Items.Add(Me.txtFax)
        Me.C1InputPanel1.Items.Add(Me.lblEmail)
        Me.C1InputPanel1.Items.Add(Me.txtEmail)
        Me.C1InputPanel1.Items.Add(Me.lblSendMethod)
        Me.C1InputPanel1.Items.Add(Me.txtSendMethod)
        Me.C1InputPanel1.Items.Add(Me.lblNumber)
        Me.C1InputPanel1.Items.Add(Me.txtNumber)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(1213, 501)
        Me.C1InputPanel1.TabIndex = 1
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Custom
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(1213, 53)
        Me.MetroNavigation1.TabIndex = 2
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorHistoryBindingSource
        '
        Me.VendorHistoryBindingSource.DataMember = "VendorHistory"
        Me.VendorHistoryBindingSource.DataSource = Me.POSDataSet
        '
        'SalesRepsBindingSource
        '
        Me.SalesRepsBindingSource.DataMember = "SalesReps"
        Me.SalesRepsBindingSource.DataSource = Me.POSDataSet
        '
        'VendorHistoryTableAdapter
        '
        Me.VendorHistoryTableAdapter.ClearBeforeFill = True
        '
        'SalesRepsTableAdapter
        '
        Me.SalesRepsTableAdapter.ClearBeforeFill = True
        '
        'VendorsBindingSource
        '
        Me.VendorsBindingSource.DataMember = "Vendors"
        Me.VendorsBindingSource.DataSource = Me.POSDataSet
        '
        'VendorsTableAdapter
        '
        Me.VendorsTableAdapter.ClearBeforeFill = True
        '
        'hdrVendors
        '
        Me.hdrVendors.Name = "hdrVendors"
        Me.hdrVendors.Text = "&Vendors"
        '
        'navVendors
        '
        Me.navVendors.AddNewImage = CType(resources.GetObject("navVendors.AddNewImage"), System.Drawing.Image)
        Me.navVendors.AddNewToolTip = "Add New"
        Me.navVendors.ApplyImage = CType(resources.GetObject("navVendors.ApplyImage"), System.Drawing.Image)
        Me.navVendors.ApplyToolTip = "Apply Changes"
        Me.navVendors.CancelImage = CType(resources.GetObject("navVendors.CancelImage"), System.Drawing.Image)
        Me.navVendors.CancelToolTip = "Cancel Changes"
        Me.navVendors.DataSource = Me.VendorsBindingSource
        Me.navVendors.DeleteImage = CType(resources.GetObject("navVendors.DeleteImage"), System.Drawing.Image)
        Me.navVendors.DeleteToolTip = "Delete"
        Me.navVendors.EditImage = CType(resources.GetObject("navVendors.EditImage"), System.Drawing.Image)
        Me.navVendors.EditToolTip = "Edit"
        Me.navVendors.MoveFirstImage = CType(resources.GetObject("navVendors.MoveFirstImage"), System.Drawing.Image)
        Me.navVendors.MoveFirstToolTip = "Move First"
        Me.navVendors.MoveLastImage = CType(resources.GetObject("navVendors.MoveLastImage"), System.Drawing.Image)
        Me.navVendors.MoveLastToolTip = "Move Last"
        Me.navVendors.MoveNextImage = CType(resources.GetObject("navVendors.MoveNextImage"), System.Drawing.Image)
        Me.navVendors.MoveNextToolTip = "Move Next"
        Me.navVendors.MovePreviousImage = CType(resources.GetObject("navVendors.MovePreviousImage"), System.Drawing.Image)
        Me.navVendors.MovePreviousToolTip = "Move Previous"
        Me.navVendors.Name = "navVendors"
        Me.navVendors.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navVendors.ReloadImage = CType(resources.GetObject("navVendors.ReloadImage"), System.Drawing.Image)
        Me.navVendors.ReloadToolTip = "Reload Data"
        Me.navVendors.SaveImage = CType(resources.GetObject("navVendors.SaveImage"), System.Drawing.Image)
        Me.navVendors.SaveToolTip = "Save Data"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblVendorID
        '
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.Text = "Vendor &ID:"
        Me.lblVendorID.Width = 79
        '
        'numVendorID
        '
        Me.numVendorID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "VendorID", True))
        Me.numVendorID.Format = "0"
        Me.numVendorID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numVendorID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numVendorID.Name = "numVendorID"
        Me.numVendorID.ReadOnly = True
        '
        'lblName
        '
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "&Name:"
        Me.lblName.Width = 79
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Name", True))
        Me.txtName.Name = "txtName"
        Me.txtName.Width = 200
        '
        'lblStreet
        '
        Me.lblStreet.Name = "lblStreet"
        Me.lblStreet.Text = "&Street:"
        Me.lblStreet.Width = 79
        '
        'txtStreet
        '
        Me.txtStreet.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Street", True))
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Width = 200
        '
        'lblCity
        '
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Text = "&City:"
        Me.lblCity.Width = 79
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "City", True))
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Width = 200
        '
        'lblState
        '
        Me.lblState.Name = "lblState"
        Me.lblState.Text = "S&tate:"
        Me.lblState.Width = 79
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "State", True))
        Me.txtState.Name = "txtState"
        Me.txtState.Width = 200
        '
        'lblZipCode
        '
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Text = "&Zip Code:"
        Me.lblZipCode.Width = 79
        '
        'txtZipCode
        '
        Me.txtZipCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "ZipCode", True))
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Width = 200
        '
        'lblCountry
        '
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Text = "C&ountry:"
        Me.lblCountry.Width = 79
        '
        'txtCountry
        '
        Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Country", True))
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Width = 200
        '
        'lblPhone
        '
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Text = "&Phone:"
        Me.lblPhone.Width = 79
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Phone", True))
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Width = 200
        '
        'lblFax
        '
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Text = "&Fax:"
        Me.lblFax.Width = 79
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Fax", True))
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Width = 200
        '
        'lblEmail
        '
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Text = "&Email:"
        Me.lblEmail.Width = 79
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Email", True))
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Width = 200
        '
        'lblSendMethod
        '
        Me.lblSendMethod.Name = "lblSendMethod"
        Me.lblSendMethod.Text = "Send &Method:"
        Me.lblSendMethod.Width = 79
        '
        'txtSendMethod
        '
        Me.txtSendMethod.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "SendMethod", True))
        Me.txtSendMethod.Name = "txtSendMethod"
        Me.txtSendMethod.Width = 200
        '
        'lblNumber
        '
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Text = "N&umber:"
        Me.lblNumber.Width = 79
        '
        'txtNumber
        '
        Me.txtNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.VendorsBindingSource, "Number", True))
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Width = 200
        '
        'RibbonGroup21
        '
        Me.RibbonGroup21.Items.Add(Me.cmReturn1)
        Me.RibbonGroup21.Name = "RibbonGroup21"
        Me.RibbonGroup21.Text = "Return"
        '
        'cmReturn1
        '
        Me.cmReturn1.LargeImage = CType(resources.GetObject("cmReturn1.LargeImage"), System.Drawing.Image)
        Me.cmReturn1.Name = "cmReturn1"
        Me.cmReturn1.SmallImage = CType(resources.GetObject("cmReturn1.SmallImage"), System.Drawing.Image)
        Me.cmReturn1.Text = "Return"
        '
        'ucVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucVendor"
        Me.Size = New System.Drawing.Size(1215, 801)
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabVendor.ResumeLayout(False)
        CType(Me.GridVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabHistory.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabSalesRep.ResumeLayout(False)
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPreview.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab4.ResumeLayout(False)
        Me.C1DockingTabSlideSearch.ResumeLayout(False)
        Me.C1DockingTabSlideSearch.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabSlideLead.ResumeLayout(False)
        Me.C1DockingTabSlideLead.PerformLayout()
        Me.C1DockingTabSlideNewCustomer.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.C1DockingTabAddVendor.ResumeLayout(False)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesRepsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
