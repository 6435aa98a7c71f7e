Partial Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCustomers))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.TabCusomers = New C1.Win.C1Command.C1DockingTabPage()
        Me.radialMenu1 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialEditCustomer = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialCustHistory = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialYesterday = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisweek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastweek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuLastMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialClose = New DevComponents.DotNetBar.RadialMenuItem()
        Me.GridCustomers = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.TabHistory = New C1.Win.C1Command.C1DockingTabPage()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.CustomerHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabShipping = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.hdrShipPay = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblShipPaymentOne = New C1.Win.C1InputPanel.InputLabel()
        Me.txtShipPaymentOne = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblShipPaymentTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.txtShipPaymentTwo = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblShipPaymentThree = New C1.Win.C1InputPanel.InputLabel()
        Me.txtShipPaymentThree = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblShipPaymentFour = New C1.Win.C1InputPanel.InputLabel()
        Me.txtShipPaymentFour = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblShipPaymentFive = New C1.Win.C1InputPanel.InputLabel()
        Me.txtShipPaymentFive = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader1 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblPaymentOne = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPaymentOne = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPaymentTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPaymentTwo = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPaymentThree = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPaymentThree = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPaymentFour = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPaymentFour = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPaymentFive = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPaymentFive = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation()
        Me.TabReports = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.CustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomersTableAdapter()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonTabCustomer = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdAddCustomer = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdEditCustomer = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnZoom = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbtnZoomFitToWindow = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.ribbonSeparator10 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbtnZoom10 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom25 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom50 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom75 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom100 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom125 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom150 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom200 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoom500 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.RibbonGroup21 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.txtWildCard = New C1.Win.C1Ribbon.RibbonTextBox()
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
        Me.cmdCustHistSearch = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPrintReceipt = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmReturn = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTerms = New C1.Win.C1Ribbon.RibbonTab()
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
        Me.rbtnClosePrintPreview = New C1.Win.C1Ribbon.RibbonButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.CustomerHistoryTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomerHistoryTableAdapter()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.TabCusomers.SuspendLayout()
        CType(Me.GridCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabHistory.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabShipping.SuspendLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabReports.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.TabCusomers)
        Me.C1DockingTab1.Controls.Add(Me.TabHistory)
        Me.C1DockingTab1.Controls.Add(Me.TabShipping)
        Me.C1DockingTab1.Controls.Add(Me.TabReports)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Padding = New System.Drawing.Point(2, 0)
        Me.C1DockingTab1.SelectedIndex = 3
        Me.C1DockingTab1.Size = New System.Drawing.Size(1129, 507)
        Me.C1DockingTab1.TabIndex = 1
        Me.C1DockingTab1.TabsSpacing = 5
        Me.C1DockingTab1.TabStyle = CType(7, C1.Win.C1Command.TabStyleEnum)
        Me.C1DockingTab1.VisualStyleBase = CType(4, C1.Win.C1Command.VisualStyle)
        '
        'TabCusomers
        '
        Me.TabCusomers.CaptionText = "Customers"
        Me.TabCusomers.Controls.Add(Me.radialMenu1)
        Me.TabCusomers.Controls.Add(Me.GridCustomers)
        Me.TabCusomers.Location = New System.Drawing.Point(1, 18)
        Me.TabCusomers.Name = "TabCusomers"
        Me.TabCusomers.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.TabCusomers.Size = New System.Drawing.Size(1127, 488)
        Me.TabCusomers.TabIndex = 0
        Me.TabCusomers.Text = "Customers"
        '
        'radialMenu1
        '
        Me.radialMenu1.Diameter = 220
        Me.radialMenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radialMenu1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialEditCustomer, Me.RadialCustHistory, Me.RadialClose})
        Me.radialMenu1.Location = New System.Drawing.Point(847, 207)
        Me.radialMenu1.Name = "radialMenu1"
        Me.radialMenu1.Size = New System.Drawing.Size(28, 28)
        Me.radialMenu1.Symbol = ChrW(&HF016)
        Me.radialMenu1.TabIndex = 3
        Me.radialMenu1.Text = "Menu"
        Me.radialMenu1.Visible = False
        '
        'RadialEditCustomer
        '
        Me.RadialEditCustomer.Name = "RadialEditCustomer"
        Me.RadialEditCustomer.Symbol = ChrW(&HF040)
        Me.RadialEditCustomer.Text = "Edit Cust."
        '
        'RadialCustHistory
        '
        Me.RadialCustHistory.Checked = True
        Me.RadialCustHistory.Name = "RadialCustHistory"
        Me.RadialCustHistory.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialYesterday, Me.RadialThisweek, Me.RadialLastweek, Me.RadialThisMonth, Me.RadialMenuLastMonth, Me.RadialThisYear, Me.RadialLastYear})
        Me.RadialCustHistory.Symbol = ChrW(&HF00C)
        Me.RadialCustHistory.Text = "Cust History"
        '
        'RadialYesterday
        '
        Me.RadialYesterday.Name = "RadialYesterday"
        Me.RadialYesterday.Text = "Yesterday"
        '
        'RadialThisweek
        '
        Me.RadialThisweek.Name = "RadialThisweek"
        Me.RadialThisweek.Text = "This Week"
        '
        'RadialLastweek
        '
        Me.RadialLastweek.Name = "RadialLastweek"
        Me.RadialLastweek.Text = "Last Week"
        '
        'RadialThisMonth
        '
        Me.RadialThisMonth.Name = "RadialThisMonth"
        Me.RadialThisMonth.Text = "This Month"
        '
        'RadialMenuLastMonth
        '
        Me.RadialMenuLastMonth.Name = "RadialMenuLastMonth"
        Me.RadialMenuLastMonth.Text = "Last Month"
        '
        'RadialThisYear
        '
        Me.RadialThisYear.Name = "RadialThisYear"
        Me.RadialThisYear.Text = "This Year"
        '
        'RadialLastYear
        '
        Me.RadialLastYear.Name = "RadialLastYear"
        Me.RadialLastYear.Text = "Last Year"
        '
        'RadialClose
        '
        Me.RadialClose.Name = "RadialClose"
        Me.RadialClose.Symbol = ChrW(&HF057)
        Me.RadialClose.Text = "Close"
        '
        'GridCustomers
        '
        Me.GridCustomers.AllowUpdate = False
        Me.GridCustomers.BackColor = System.Drawing.Color.White
        Me.GridCustomers.BackgroundImage = CType(resources.GetObject("GridCustomers.BackgroundImage"), System.Drawing.Image)
        Me.GridCustomers.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridCustomers.CaptionHeight = 20
        Me.GridCustomers.DataSource = Me.CustomersBindingSource
        Me.GridCustomers.DataView = CType(3, C1.Win.C1TrueDBGrid.DataViewEnum)
        Me.GridCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCustomers.ExtendRightColumn = True
        Me.GridCustomers.FilterBar = True
        Me.GridCustomers.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCustomers.Images.Add(CType(resources.GetObject("GridCustomers.Images"), System.Drawing.Image))
        Me.GridCustomers.Location = New System.Drawing.Point(0, 0)
        Me.GridCustomers.MarqueeStyle = CType(3, C1.Win.C1TrueDBGrid.MarqueeEnum)
        Me.GridCustomers.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.GridCustomers.Name = "GridCustomers"
        Me.GridCustomers.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridCustomers.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridCustomers.PreviewInfo.ZoomFactor = 75.0R
        Me.GridCustomers.PrintInfo.PageSettings = CType(resources.GetObject("GridCustomers.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridCustomers.RecordSelectors = False
        Me.GridCustomers.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridCustomers.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridCustomers.RowHeight = 35
        Me.GridCustomers.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridCustomers.Size = New System.Drawing.Size(1114, 488)
        Me.GridCustomers.TabIndex = 0
        Me.GridCustomers.Text = "C1TrueDBGrid2"
        Me.GridCustomers.PropBag = resources.GetString("GridCustomers.PropBag")
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.GridHistory)
        Me.TabHistory.Location = New System.Drawing.Point(1, 18)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.TabHistory.Size = New System.Drawing.Size(1127, 488)
        Me.TabHistory.TabIndex = 1
        Me.TabHistory.TabVisible = False
        Me.TabHistory.Text = "History"
        Me.TabHistory.Visible = False
        '
        'GridHistory
        '
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.CustomerHistoryBindingSource
        Me.GridHistory.DataView = CType(3, C1.Win.C1TrueDBGrid.DataViewEnum)
        Me.GridHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHistory.ExtendRightColumn = True
        Me.GridHistory.FilterBar = True
        Me.GridHistory.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridHistory.Images.Add(CType(resources.GetObject("GridHistory.Images"), System.Drawing.Image))
        Me.GridHistory.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.MarqueeStyle = CType(3, C1.Win.C1TrueDBGrid.MarqueeEnum)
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
        Me.GridHistory.Size = New System.Drawing.Size(1114, 488)
        Me.GridHistory.TabIndex = 1
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'CustomerHistoryBindingSource
        '
        Me.CustomerHistoryBindingSource.DataMember = "CustomerHistory"
        Me.CustomerHistoryBindingSource.DataSource = Me.POSDataSet
        '
        'TabShipping
        '
        Me.TabShipping.Controls.Add(Me.C1InputPanel1)
        Me.TabShipping.Controls.Add(Me.MetroNavigation1)
        Me.TabShipping.Location = New System.Drawing.Point(1, 18)
        Me.TabShipping.Name = "TabShipping"
        Me.TabShipping.Size = New System.Drawing.Size(1127, 488)
        Me.TabShipping.TabIndex = 3
        Me.TabShipping.TabStop = False
        Me.TabShipping.TabVisible = False
        Me.TabShipping.Text = "Shipping Payment"
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrShipPay)
        Me.C1InputPanel1.Items.Add(Me.lblShipPaymentOne)
        Me.C1InputPanel1.Items.Add(Me.txtShipPaymentOne)
        Me.C1InputPanel1.Items.Add(Me.lblShipPaymentTwo)
        Me.C1InputPanel1.Items.Add(Me.txtShipPaymentTwo)
        Me.C1InputPanel1.Items.Add(Me.lblShipPaymentThree)
        Me.C1InputPanel1.Items.Add(Me.txtShipPaymentThree)
        Me.C1InputPanel1.Items.Add(Me.lblShipPaymentFour)
        Me.C1InputPanel1.Items.Add(Me.txtShipPaymentFour)
        Me.C1InputPanel1.Items.Add(Me.lblShipPaymentFive)
        Me.C1InputPanel1.Items.Add(Me.txtShipPaymentFive)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader1)
        Me.C1InputPanel1.Items.Add(Me.lblPaymentOne)
        Me.C1InputPanel1.Items.Add(Me.txtPaymentOne)
        Me.C1InputPanel1.Items.Add(Me.lblPaymentTwo)
        Me.C1InputPanel1.Items.Add(Me.txtPaymentTwo)
        Me.C1InputPanel1.Items.Add(Me.lblPaymentThree)
        Me.C1InputPanel1.Items.Add(Me.txtPaymentThree)
        Me.C1InputPanel1.Items.Add(Me.lblPaymentFour)
        Me.C1InputPanel1.Items.Add(Me.txtPaymentFour)
        Me.C1InputPanel1.Items.Add(Me.lblPaymentFive)
        Me.C1InputPanel1.Items.Add(Me.txtPaymentFive)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(1127, 435)
        Me.C1InputPanel1.TabIndex = 0
        '
        'hdrShipPay
        '
        Me.hdrShipPay.Name = "hdrShipPay"
        Me.hdrShipPay.Text = "Shipping Terms"
        '
        'lblShipPaymentOne
        '
        Me.lblShipPaymentOne.Name = "lblShipPaymentOne"
        Me.lblShipPaymentOne.Text = "Shipment Terms 1:"
        Me.lblShipPaymentOne.Width = 105
        '
        'txtShipPaymentOne
        '
        Me.txtShipPaymentOne.Name = "txtShipPaymentOne"
        Me.txtShipPaymentOne.Width = 200
        '
        'lblShipPaymentTwo
        '
        Me.lblShipPaymentTwo.Name = "lblShipPaymentTwo"
        Me.lblShipPaymentTwo.Text = "Shipment Terms 2:"
        Me.lblShipPaymentTwo.Width = 105
        '
        'txtShipPaymentTwo
        '
        Me.txtShipPaymentTwo.Name = "txtShipPaymentTwo"
        Me.txtShipPaymentTwo.Width = 200
        '
        'lblShipPaymentThree
        '
        Me.lblShipPaymentThree.Name = "lblShipPaymentThree"
        Me.lblShipPaymentThree.Text = "Shipment Terms 3:"
        Me.lblShipPaymentThree.Width = 105
        '
        'txtShipPaymentThree
        '
        Me.txtShipPaymentThree.Name = "txtShipPaymentThree"
        Me.txtShipPaymentThree.Width = 200
        '
        'lblShipPaymentFour
        '
        Me.lblShipPaymentFour.Name = "lblShipPaymentFour"
        Me.lblShipPaymentFour.Text = "Shipment Terms 4:"
        Me.lblShipPaymentFour.Width = 105
        '
        'txtShipPaymentFour
        '
        Me.txtShipPaymentFour.Name = "txtShipPaymentFour"
        Me.txtShipPaymentFour.Width = 200
        '
        'lblShipPaymentFive
        '
        Me.lblShipPaymentFive.Name = "lblShipPaymentFive"
        Me.lblShipPaymentFive.Text = "Shipment Terms 5:"
        Me.lblShipPaymentFive.Width = 105
        '
        'txtShipPaymentFive
        '
        Me.txtShipPaymentFive.Name = "txtShipPaymentFive"
        Me.txtShipPaymentFive.Width = 200
        '
        'InputGroupHeader1
        '
        Me.InputGroupHeader1.Name = "InputGroupHeader1"
        Me.InputGroupHeader1.Text = "Payment Terms"
        '
        'lblPaymentOne
        '
        Me.lblPaymentOne.Name = "lblPaymentOne"
        Me.lblPaymentOne.Text = "Payment Terms 1:"
        Me.lblPaymentOne.Width = 105
        '
        'txtPaymentOne
        '
        Me.txtPaymentOne.Name = "txtPaymentOne"
        Me.txtPaymentOne.Width = 200
        '
        'lblPaymentTwo
        '
        Me.lblPaymentTwo.Name = "lblPaymentTwo"
        Me.lblPaymentTwo.Text = "Payment Terms 2:"
        Me.lblPaymentTwo.Width = 105
        '
        'txtPaymentTwo
        '
        Me.txtPaymentTwo.Name = "txtPaymentTwo"
        Me.txtPaymentTwo.Width = 200
        '
        'lblPaymentThree
        '
        Me.lblPaymentThree.Name = "lblPaymentThree"
        Me.lblPaymentThree.Text = "Payment Terms 3:"
        Me.lblPaymentThree.Width = 105
        '
        'txtPaymentThree
        '
        Me.txtPaymentThree.Name = "txtPaymentThree"
        Me.txtPaymentThree.Width = 200
        '
        'lblPaymentFour
        '
        Me.lblPaymentFour.Name = "lblPaymentFour"
        Me.lblPaymentFour.Text = "Payment Terms 4:"
        Me.lblPaymentFour.Width = 105
        '
        'txtPaymentFour
        '
        Me.txtPaymentFour.Name = "txtPaymentFour"
        Me.txtPaymentFour.Width = 200
        '
        'lblPaymentFive
        '
        Me.lblPaymentFive.Name = "lblPaymentFive"
        Me.lblPaymentFive.Text = "Payment Terms 5:"
        Me.lblPaymentFive.Width = 105
        '
        'txtPaymentFive
        '
        Me.txtPaymentFive.Name = "txtPaymentFive"
        Me.txtPaymentFive.Width = 200
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(1127, 53)
        Me.MetroNavigation1.TabIndex = 1
        '
        'TabReports
        '
        Me.TabReports.Controls.Add(Me.C1Sizer1)
        Me.TabReports.Location = New System.Drawing.Point(1, 18)
        Me.TabReports.Name = "TabReports"
        Me.TabReports.Size = New System.Drawing.Size(1127, 488)
        Me.TabReports.TabIndex = 2
        Me.TabReports.TabVisible = False
        Me.TabReports.Text = "Reports"
        Me.TabReports.Visible = False
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "96.1065573770492:False:False;1.4344262295082:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "0.532386867790595:Fa" & _
    "lse:False;97.6042590949423:False:False;0.443655723158829:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1127, 488)
        Me.C1Sizer1.TabIndex = 1
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.AvailablePreviewActions = CType(0, C1.Win.C1Preview.C1PreviewActionFlags)
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(14, 4)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        '
        '
        '
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        '
        '
        '
        Me.C1PrintPreviewControl1.PreviewPane.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.C1PrintPreviewControl1.PreviewPane.Document = Me.C1Report1
        Me.C1PrintPreviewControl1.PreviewPane.ExportOptions.Content = New C1.Win.C1Preview.ExporterOptions() {New C1.Win.C1Preview.ExporterOptions("C1dExportProvider", "C1.C1Preview.Export.C1dOptionsForm", True, False, False)}
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = CType(0, C1.Win.C1Preview.ZoomModeEnum)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(898, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 416)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        '
        '
        '
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 418)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1100, 469)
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
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.DataView = CType(3, C1.Win.C1TrueDBGrid.DataViewEnum)
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(13, 0)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(566, 357)
        Me.C1TrueDBGrid1.TabIndex = 1
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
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
        Me.Panel9.Size = New System.Drawing.Size(1129, 93)
        Me.Panel9.TabIndex = 13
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
        Me.Label49.Size = New System.Drawing.Size(179, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Customers"
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1129, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabCustomer)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabHistory)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTerms)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPreview)
        Me.C1Ribbon1.VisualStyle = CType(6, C1.Win.C1Ribbon.VisualStyle)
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
        'RibbonTabCustomer
        '
        Me.RibbonTabCustomer.Groups.Add(Me.RibbonGroup1)
        Me.RibbonTabCustomer.Groups.Add(Me.RibbonGroup21)
        Me.RibbonTabCustomer.Name = "RibbonTabCustomer"
        Me.RibbonTabCustomer.Text = "Customer"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdAddCustomer)
        Me.RibbonGroup1.Items.Add(Me.cmdEditCustomer)
        Me.RibbonGroup1.Items.Add(Me.rbtnZoom)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Customer Selection"
        '
        'cmdAddCustomer
        '
        Me.cmdAddCustomer.LargeImage = CType(resources.GetObject("cmdAddCustomer.LargeImage"), System.Drawing.Image)
        Me.cmdAddCustomer.Name = "cmdAddCustomer"
        Me.cmdAddCustomer.SmallImage = CType(resources.GetObject("cmdAddCustomer.SmallImage"), System.Drawing.Image)
        Me.cmdAddCustomer.Text = "Add Customer"
        '
        'cmdEditCustomer
        '
        Me.cmdEditCustomer.LargeImage = CType(resources.GetObject("cmdEditCustomer.LargeImage"), System.Drawing.Image)
        Me.cmdEditCustomer.Name = "cmdEditCustomer"
        Me.cmdEditCustomer.SmallImage = CType(resources.GetObject("cmdEditCustomer.SmallImage"), System.Drawing.Image)
        Me.cmdEditCustomer.Text = "Edit Customer"
        '
        'rbtnZoom
        '
        Me.rbtnZoom.Items.Add(Me.rbtnZoomFitToWindow)
        Me.rbtnZoom.Items.Add(Me.ribbonSeparator10)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom10)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom25)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom50)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom75)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom100)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom125)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom150)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom200)
        Me.rbtnZoom.Items.Add(Me.rbtnZoom500)
        Me.rbtnZoom.LargeImage = My.Resources.Resources.Search_Find
        Me.rbtnZoom.Name = "rbtnZoom"
        Me.rbtnZoom.Text = "Zoom"
        '
        'rbtnZoomFitToWindow
        '
        Me.rbtnZoomFitToWindow.Name = "rbtnZoomFitToWindow"
        Me.rbtnZoomFitToWindow.SmallImage = CType(resources.GetObject("rbtnZoomFitToWindow.SmallImage"), System.Drawing.Image)
        Me.rbtnZoomFitToWindow.Text = "Fit to Window"
        Me.rbtnZoomFitToWindow.ToolTip = "Fit to Window"
        '
        'ribbonSeparator10
        '
        Me.ribbonSeparator10.Name = "ribbonSeparator10"
        '
        'rbtnZoom10
        '
        Me.rbtnZoom10.Name = "rbtnZoom10"
        Me.rbtnZoom10.Text = "10%"
        '
        'rbtnZoom25
        '
        Me.rbtnZoom25.Name = "rbtnZoom25"
        Me.rbtnZoom25.Text = "25%"
        '
        'rbtnZoom50
        '
        Me.rbtnZoom50.Name = "rbtnZoom50"
        Me.rbtnZoom50.Text = "50%"
        '
        'rbtnZoom75
        '
        Me.rbtnZoom75.Name = "rbtnZoom75"
        Me.rbtnZoom75.Text = "75%"
        '
        'rbtnZoom100
        '
        Me.rbtnZoom100.Name = "rbtnZoom100"
        Me.rbtnZoom100.SmallImage = CType(resources.GetObject("rbtnZoom100.SmallImage"), System.Drawing.Image)
        Me.rbtnZoom100.Text = "100%"
        '
        'rbtnZoom125
        '
        Me.rbtnZoom125.Name = "rbtnZoom125"
        Me.rbtnZoom125.Text = "125%"
        '
        'rbtnZoom150
        '
        Me.rbtnZoom150.Name = "rbtnZoom150"
        Me.rbtnZoom150.Text = "150%"
        '
        'rbtnZoom200
        '
        Me.rbtnZoom200.Name = "rbtnZoom200"
        Me.rbtnZoom200.Text = "200%"
        '
        'rbtnZoom500
        '
        Me.rbtnZoom500.Name = "rbtnZoom500"
        Me.rbtnZoom500.Text = "500%"
        '
        'RibbonGroup21
        '
        Me.RibbonGroup21.Items.Add(Me.txtWildCard)
        Me.RibbonGroup21.Name = "RibbonGroup21"
        Me.RibbonGroup21.Text = "Wild Card Seach"
        '
        'txtWildCard
        '
        Me.txtWildCard.Font = New System.Drawing.Font("Segoe Condensed", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtWildCard.MaxLength = 500
        Me.txtWildCard.Name = "txtWildCard"
        Me.txtWildCard.TextAreaWidth = 230
        '
        'RibbonTabHistory
        '
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup4)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup3)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup5)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup2)
        Me.RibbonTabHistory.Name = "RibbonTabHistory"
        Me.RibbonTabHistory.Text = "Customer History"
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
        Me.RibbonLabel1.Text = "Customer Info"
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
        Me.RibbonGroup3.Items.Add(Me.cmdCustHistSearch)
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
        'cmdCustHistSearch
        '
        Me.cmdCustHistSearch.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdCustHistSearch.Name = "cmdCustHistSearch"
        Me.cmdCustHistSearch.SmallImage = CType(resources.GetObject("cmdCustHistSearch.SmallImage"), System.Drawing.Image)
        Me.cmdCustHistSearch.Text = "Search"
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
        Me.cmdPrintReceipt.Text = "Print Receipt"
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
        'RibbonTerms
        '
        Me.RibbonTerms.Name = "RibbonTerms"
        Me.RibbonTerms.Text = "Shipping / Payment Terms"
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
        Me.rgClosePreview.Items.Add(Me.rbtnClosePrintPreview)
        Me.rgClosePreview.Name = "rgClosePreview"
        Me.rgClosePreview.Text = "Close Preview"
        '
        'rbtnReturnToSearch
        '
        Me.rbtnReturnToSearch.LargeImage = My.Resources.Resources.nav_left1
        Me.rbtnReturnToSearch.Name = "rbtnReturnToSearch"
        Me.rbtnReturnToSearch.Text = "Return to Search"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
        '
        'rbtnClosePrintPreview
        '
        Me.rbtnClosePrintPreview.LargeImage = My.Resources.Resources.Delete
        Me.rbtnClosePrintPreview.Name = "rbtnClosePrintPreview"
        Me.rbtnClosePrintPreview.Text = "Close Print Preview"
        Me.rbtnClosePrintPreview.ToolTip = "Close Print Preview"
        '
        'CustomerHistoryTableAdapter
        '
        Me.CustomerHistoryTableAdapter.ClearBeforeFill = True
        '
        'ucCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucCustomers"
        Me.Size = New System.Drawing.Size(1129, 729)
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.TabCusomers.ResumeLayout(False)
        CType(Me.GridCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabHistory.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabShipping.ResumeLayout(False)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabReports.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
