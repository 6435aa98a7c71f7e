Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Friend WithEvents rbtnPagePortrait2 As C1.Win.C1Ribbon.RibbonToggleButton
    ''' <summary>
    ''' rbtnPagePortrait2 and rbtnPageLandscape2 sit with rbtnPageSize2, a separator and
    ''' rbtnPageSetup2 in the Page Layout group of the Print Preview tab, and neither toggle starts
    ''' pressed.
    ''' </summary>
    Friend WithEvents rbtnPageLandscape2 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents ribbonSeparator141 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbtnPageSetup2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgZoom As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' The Zoom menu holds Fit to Window, a separator, nine percentage toggles from 10% to 500%,
    ''' One Page, Two Pages and the More Pages submenu; only Fit to Window starts pressed.
    ''' </summary>
    Friend WithEvents rbtnZoom As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnZoomFitToWindow As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents ribbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbtnZoom10 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom25 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom50 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom75 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom100 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom125 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom150 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom200 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom500 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomOnePage As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomTwoPages As C1.Win.C1Ribbon.RibbonToggleButton
    ''' <summary>
    ''' More Pages is nested inside rbtnZoom and holds the Four, Eight and Twelve Pages toggles, so
    ''' those options sit two menu levels deep.
    ''' </summary>
    Friend WithEvents rbtnZoomMorePages As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnZoomFourPages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomEightPages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomTwelvePages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rgNavigation As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents ribbonToolBar3 As C1.Win.C1Ribbon.RibbonToolBar
    Friend WithEvents rbtnFirstPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnPreviousPage As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' rebPageNo sits between Previous and rlblPageCount in ribbonToolBar3, so the page box and the
    ''' count label read together as one page indicator.
    ''' </summary>
    Friend WithEvents rebPageNo As C1.Win.C1Ribbon.RibbonTextBox
    ''' <summary>
    ''' The label starts as "of 0", and its text is set only here, so the count stays "of 0" until
    ''' code rewrites it for a loaded report.
    ''' </summary>
    Friend WithEvents rlblPageCount As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents rbtnNextPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnLastPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents ribbonToolBar4 As C1.Win.C1Ribbon.RibbonToolBar
    Friend WithEvents rgPreviewTools As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' The Hand Tool starts pressed while Select Text does not; both share ribbonToolBar4 with the
    ''' Find button.
    ''' </summary>
    Friend WithEvents rbtnHandTool As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnTextSelectTool As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnPreviewFind As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgExport As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' The PDF split button holds two items, plain PDF and PDF with embedded fonts; the HTML and
    ''' Excel split buttons follow the same pattern.
    ''' </summary>
    Friend WithEvents rbtnExportPdf As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportPdf2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportPdfEmbedFonts As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtml As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportHtml2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtmlPaged As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtmlDrillDown As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportXls As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportXls2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportXlsx As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtf As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportText As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' The More menu gathers TIFF, RTF labels, single-page text and compressed metafile exports,
    ''' after RTF and Text in the Export group.
    ''' </summary>
    Friend WithEvents rmExportMore As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnExportTIFF As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtfLabels As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportToTextSinglePage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportCompressedMetafile As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Close Preview is the last group added to RibbonTab4, the Print Preview tab.
    ''' </summary>
    Friend WithEvents rgClosePreview As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnClosePrintPreview As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' FlowLayoutPanel1 fills the Filter page and scrolls. It holds nine filter group boxes, dates
    ''' first and date-and-time last, and each one starts hidden, so the panel shows only the boxes
    ''' that code later makes visible.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' The typed DataSet holds rows in memory. It shows database changes only after a table adapter
    ''' fills it again.
    ''' </summary>
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    ''' <summary>
    ''' The Report Filter tab is the last tab added to the ribbon, and it is set Visible = False, so
    ''' it stays out of sight until code shows it.
    ''' </summary>
    Friend WithEvents RibbonTab5 As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup10 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rgClosePreview1 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' The Close Filter button is the only item in rgClosePreview1, which sits next to the Filter
    ''' group on the Report Filter tab.
    ''' </summary>
    Friend WithEvents rbtnCloseFilter As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' The button's caption is "Run Report", and it is the only item in RibbonGroup10, the Filter
    ''' group.
    ''' </summary>
    Friend WithEvents rbtnSelectFilter As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' The label is docked to the top of the Filter page and starts with the text "Report Filter".
    ''' </summary>
    Friend WithEvents lblReportName As System.Windows.Forms.Label
    ''' <summary>
    ''' This adapter loads the ReportCustomersCity table of POSDataSet, which reaches cmboCustCity
    ''' through ReportCustomersCityBindingSource and shows its CityBill column.
    ''' </summary>
    Friend WithEvents ReportCustomersCityTableAdapter As CalneLix.POSDataSetTableAdapters.ReportCustomersCityTableAdapter
    Friend WithEvents ReportCustomersCityBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Both cmboCompanyName (CompanyName) and cmboCustCounty (CountyShip) bind to this one source,
    ''' so refilling the Customers table changes both lists at once.
    ''' </summary>
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
    ''' <summary>
    ''' This source feeds the Users table to cmboUser, which shows the Name column.
    ''' </summary>
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As CalneLix.POSDataSetTableAdapters.UsersTableAdapter
    ''' <summary>
    ''' This source feeds the DepartmentName table to cmboDept, which shows the Name column.
    ''' </summary>
    Friend WithEvents DepartmentNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentNameTableAdapter As CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter
    ''' <summary>
    ''' Invoice Report sits in the Sales group of the Financials tab, after Control Report.
    ''' </summary>
    Friend WithEvents InvoiceReport As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Service Leads is the last of the thirteen items in the Sales group.
    ''' </summary>
    Friend WithEvents ServiceDeptLead As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' A Windows Forms Timer ticks on the UI thread, so a Tick handler can update the charts
    ''' directly, but the screen stays unresponsive while the handler runs.
    ''' </summary>
    Friend WithEvents TimerLoadGraphs As System.Windows.Forms.Timer
    ''' <summary>
    ''' This adapter loads the Category table, which cmboCat shows by Name through
    ''' CategoryBindingSource.
    ''' </summary>
    Friend WithEvents CategoryTableAdapter As CalneLix.POSDataSetTableAdapters.CategoryTableAdapter
    ''' <summary>
    ''' PictureBox9 is a 32 by 32 box at (8, 22) in grpCatFilter, the same place each filter group
    ''' uses for its picture.
    ''' </summary>
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Class-level Dim fields are Private. b, SB and RB are shared by every member that assigns
    ''' them, so a value set in one call is still there in the next.
    ''' </summary>
    Dim b As C1.Win.C1Ribbon.RibbonButton
    Dim SB As C1.Win.C1Ribbon.RibbonSplitButton
    Dim RB As C1.Win.C1Ribbon.RibbonTab
    ''' <summary>
    ''' counter is a Public field starting at 0, and any class holding this control can change it.
    ''' </summary>
    Public counter As Integer
    ''' <summary>
    ''' mainform starts as Nothing, so members that use it depend on the owner setting it first.
    ''' </summary>
    Public mainform As MainScreen
    ''' <summary>
    ''' mydelegate starts as Nothing, and invoking it before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim mydelegate As printreport1
    'ReportData Variables
    Dim ReportFilter1 As String

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RibbonReport = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.TabCustomers = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonSplitButton1 = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.cust5095 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5096 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5097 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5160 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5161 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5162 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5163 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5164 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5167 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5196 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5197 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5198 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5260 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5261 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5262 = New C1.Win.C1Ribbon.RibbonButton()
        Me.cust5263 = New C1.Win.C1Ribbon.RibbonButton()
        Me.custList = New C1.Win.C1Ribbon.RibbonButton()
        Me.custList1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.custActivitySum = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.custActivitySumbyTime = New C1.Win.C1Ribbon.RibbonButton()
        Me.custbalances = New C1.Win.C1Ribbon.RibbonButton()
        Me.custsalesbyPLU = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.custsalesbyPLU2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.custsalesbyCustomer = New C1.Win.C1Ribbon.RibbonButton()
        Me.custTotalSalesBYDept = New C1.Win.C1Ribbon.RibbonButton()
        Me.custPoints = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.custPointActivity = New C1.Win.C1Ribbon.RibbonButton()
        Me.custpointsbytrans = New C1.Win.C1Ribbon.RibbonButton()
        Me.custF1 = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.custF2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup14 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.BillingReceived = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup141 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.InvoiceByDate = New C1.Win.C1Ribbon.RibbonButton()
        Me.TabFinancials = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup13 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ShiftReport = New C1.Win.C1Ribbon.RibbonButton()
        Me.CloseDay = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.finanTaxSum = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.finanTaxDetail = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.FinanFinancialReport = New C1.Win.C1Ribbon.RibbonButton()
        Me.FinanSnapshot = New C1.Win.C1Ribbon.RibbonButton()
        Me.FinanOperationPaiddrop = New C1.Win.C1Ribbon.RibbonButton()
        Me.FinanOperationPaiddrop1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.FinanDailybyDay = New C1.Win.C1Ribbon.RibbonButton()
        Me.FinanControlReport = New C1.Win.C1Ribbon.RibbonButton()
        Me.InvoiceReport = New C1.Win.C1Ribbon.RibbonButton()
        Me.InvoiceProfit = New C1.Win.C1Ribbon.RibbonButton()
        Me.DepotInvoices = New C1.Win.C1Ribbon.RibbonButton()
        Me.depotSales = New C1.Win.C1Ribbon.RibbonButton()
        Me.hourlysales = New C1.Win.C1Ribbon.RibbonButton()
        Me.Discount = New C1.Win.C1Ribbon.RibbonButton()
        Me.ServiceDeptLead = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup121 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.Returns = New C1.Win.C1Ribbon.RibbonButton()
        Me.Canceled = New C1.Win.C1Ribbon.RibbonButton()
        Me.Removeditems = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup12 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.CloseDay1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.TabDepartments = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.deptSales = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptSalesDetailed = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptProfitbydept = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptanalysis = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptbyinterval = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptbyweek = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptlist = New C1.Win.C1Ribbon.RibbonButton()
        Me.TabPricePromo = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup6 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.pricePLUByPromotion = New C1.Win.C1Ribbon.RibbonButton()
        Me.PricePLUByPLU = New C1.Win.C1Ribbon.RibbonButton()
        Me.PricePromoAdloss = New C1.Win.C1Ribbon.RibbonButton()
        Me.PricePromoBatch = New C1.Win.C1Ribbon.RibbonButton()
        Me.PriceCHange = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTab1 = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup7 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.inventoryStockCount = New C1.Win.C1Ribbon.RibbonButton()
        Me.inventoryItemsBelowMinimum = New C1.Win.C1Ribbon.RibbonButton()
        Me.inventoryOnHand = New C1.Win.C1Ribbon.RibbonButton()
        Me.inventorystockvaluebydept = New C1.Win.C1Ribbon.RibbonButton()
        Me.inventorystockvalue1 = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.inventorystockvaluecost2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.DiscItems = New C1.Win.C1Ribbon.RibbonButton()
        Me.AlternateUPC = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.inventoryOrderFrom = New C1.Win.C1Ribbon.RibbonButton()
        Me.TabPLU = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup8 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.listStandardinventory = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.ListStandardbyDept = New C1.Win.C1Ribbon.RibbonButton()
        Me.listPLU = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.listPLUbyDept = New C1.Win.C1Ribbon.RibbonButton()
        Me.listBottle = New C1.Win.C1Ribbon.RibbonButton()
        Me.listCashier = New C1.Win.C1Ribbon.RibbonButton()
        Me.listCategories = New C1.Win.C1Ribbon.RibbonButton()
        Me.listCustomerlist = New C1.Win.C1Ribbon.RibbonButton()
        Me.listkitslist = New C1.Win.C1Ribbon.RibbonButton()
        Me.listNonInventory = New C1.Win.C1Ribbon.RibbonButton()
        Me.listModifier = New C1.Win.C1Ribbon.RibbonButton()
        Me.deptlist1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.ListVendor = New C1.Win.C1Ribbon.RibbonButton()
        Me.ListItembyvendor = New C1.Win.C1Ribbon.RibbonButton()
        Me.listMIxMtach = New C1.Win.C1Ribbon.RibbonButton()
        Me.listMatrix = New C1.Win.C1Ribbon.RibbonButton()
        Me.ListSerial = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.ListSerialSold = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTab2 = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup9 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.PLUList = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.PLUListDept = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUListNoPrice = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUListDeptNoPrice = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUListDeptAlphaBarcode = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUPriceList = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.PLUPriceListDept = New C1.Win.C1Ribbon.RibbonButton()
        Me.PriceListLevel1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUBestSeller = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUZeroMovement = New C1.Win.C1Ribbon.RibbonButton()
        Me.PLUBYInterval = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.PLUbyIntervalComparative = New C1.Win.C1Ribbon.RibbonButton()
        Me.RandomWeightSales = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTab3 = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup111 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.MiscRecevieved = New C1.Win.C1Ribbon.RibbonButton()
        Me.MiscRecevievednot = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.InventoryMSA_New = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup112 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.WIC = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTab4 = New C1.Win.C1Ribbon.RibbonTab()
        Me.rgPreviewPrint = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnPreviewPrint = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgPageLayout2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnPageSize2 = New C1.Win.C1Ribbon.RibbonSplitButton()
        Me.rbtnPagePortrait2 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnPageLandscape2 = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.ribbonSeparator141 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.rbtnPageSetup2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgZoom = New C1.Win.C1Ribbon.RibbonGroup()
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
        Me.rbtnZoomOnePage = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomTwoPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomMorePages = New C1.Win.C1Ribbon.RibbonMenu()
        Me.rbtnZoomFourPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomEightPages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rbtnZoomTwelvePages = New C1.Win.C1Ribbon.RibbonToggleButton()
        Me.rgNavigation = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ribbonToolBar3 = New C1.Win.C1Ribbon.RibbonToolBar()
        Me.rbtnFirstPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnPreviousPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rebPageNo = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.rlblPageCount = New C1.Win.C1Ribbon.RibbonLabel()
        Me.rbtnNextPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbtnLastPage = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgPreviewTools = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ribbonToolBar4 = New C1.Win.C1Ribbon.RibbonToolBar()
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
        Me.rbtnClosePrintPreview = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTab5 = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup10 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnSelectFilter = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgClosePreview1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnCloseFilter = New C1.Win.C1Ribbon.RibbonButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPageDashBaord = New C1.Win.C1Command.C1DockingTabPage()
        Me.layoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.ChartDepartment = New DevExpress.XtraCharts.ChartControl()
        Me.ChartWeekly = New DevExpress.XtraCharts.ChartControl()
        Me.ChartMonthly = New DevExpress.XtraCharts.ChartControl()
        Me.C1DockingTabPageReport = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1DockingTabPageFilter = New C1.Win.C1Command.C1DockingTabPage()
        Me.lblReportName = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.grpDates = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmborangedates = New System.Windows.Forms.ComboBox()
        Me.C1DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.C1DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.labelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.icbVistaDisplayMode = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.grpCustomerCity = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkAllCustomerCity = New System.Windows.Forms.CheckBox()
        Me.cmboCustCity = New C1.Win.C1List.C1Combo()
        Me.grpCustfilter = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.chkCustFilterAll = New System.Windows.Forms.CheckBox()
        Me.cmboCompanyName = New C1.Win.C1List.C1Combo()
        Me.grpCustomerCounty = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.chkAllCustomerCounty = New System.Windows.Forms.CheckBox()
        Me.cmboCustCounty = New C1.Win.C1List.C1Combo()
        Me.GrpDateTime = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.C1DateEdit3 = New C1.Win.C1Input.C1DateEdit()
        Me.C1DateEdit4 = New C1.Win.C1Input.C1DateEdit()
        Me.grpUPCFilter = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.chkALLUPC = New System.Windows.Forms.CheckBox()
        Me.cmboUPC = New System.Windows.Forms.TextBox()
        Me.grpDeptFilter = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.chkAllDept = New System.Windows.Forms.CheckBox()
        Me.cmboDept = New C1.Win.C1List.C1Combo()
        Me.grpUser = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.chkAllUsers = New System.Windows.Forms.CheckBox()
        Me.cmboUser = New C1.Win.C1List.C1Combo()
        Me.grpCatFilter = New System.Windows.Forms.GroupBox()
        Me.chkAllCat = New System.Windows.Forms.CheckBox()
        Me.cmboCat = New C1.Win.C1List.C1Combo()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TimerLoadGraphs = New System.Windows.Forms.Timer(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.ReportCustomersCityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepartmentNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportCustomersCityTableAdapter = New CalneLix.POSDataSetTableAdapters.ReportCustomersCityTableAdapter()
        Me.CustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomersTableAdapter()
        Me.UsersTableAdapter = New CalneLix.POSDataSetTableAdapters.UsersTableAdapter()
        Me.DepartmentNameTableAdapter = New CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter()
        Me.CategoryTableAdapter = New CalneLix.POSDataSetTableAdapters.CategoryTableAdapter()
        Me.SuspendLayout()
        '
        'RibbonReport
        '
        Me.cust5095.Text = "Avery 5095"
        Me.cust5096.Text = "Avery 5096"
        Me.cust5097.Text = "Avery 5097"
        Me.cust5160.Text = "Avery 5160"
        Me.cust5161.Text = "Avery 5161"
        Me.cust5162.Text = "Avery 5162"
        Me.cust5163.Text = "Avery 5163"
        Me.cust5164.Text = "Avery 5164"
        Me.cust5167.Text = "Avery 5167"
        Me.cust5196.Text = "Avery 5196"
        Me.cust5197.Text = "Avery 5197"
        Me.cust5198.Text = "Avery 5198"
        Me.cust5260.Text = "Avery 5260"
        Me.cust5261.Text = "Avery 5261"
        Me.cust5262.Text = "Avery 5262"
        Me.cust5263.Text = "Avery 5263"
        Me.RibbonSplitButton1.Text = "Mailing Labels"
        Me.RibbonSplitButton1.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.cust5095, Me.cust5096, Me.cust5097, Me.cust5160, Me.cust5161, Me.cust5162, Me.cust5163, Me.cust5164, Me.cust5167, Me.cust5196, Me.cust5197, Me.cust5198, Me.cust5260, Me.cust5261, Me.cust5262, Me.cust5263})
        Me.custList.Text = "Customer List"
        Me.custList1.Text = "Customer List (Landscape)"
        Me.custActivitySumbyTime.Text = "Activity Summary by Time"
        Me.custActivitySum.Text = "Activity Summary"
        Me.custActivitySum.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.custActivitySumbyTime})
        Me.custbalances.Text = "Customer Balances"
        Me.custsalesbyPLU2.Text = "Sales by PLU (Detail)"
        Me.custsalesbyPLU.Text = "Sales by PLU"
        Me.custsalesbyPLU.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.custsalesbyPLU2})
        Me.custsalesbyCustomer.Text = "Sales by Customer"
        Me.custTotalSalesBYDept.Text = "Sales by Department"
        Me.custPointActivity.Text = "Points Activity"
        Me.custpointsbytrans.Text = "Points by Transaction"
        Me.custPoints.Text = "Points Accumulated"
        Me.custPoints.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.custPointActivity, Me.custpointsbytrans})
        Me.custF2.Text = "Schedule F (Detail)"
        Me.custF1.Text = "Schedule F"
        Me.custF1.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.custF2})
        Me.RibbonGroup1.Text = "Customers"
        Me.RibbonGroup1.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.RibbonSplitButton1, Me.custList, Me.custList1, Me.custActivitySum, Me.custbalances, Me.custsalesbyPLU, Me.custsalesbyCustomer, Me.custTotalSalesBYDept, Me.custPoints, Me.custF1})
        Me.TabCustomers.Groups.Add(Me.RibbonGroup1)
        Me.BillingReceived.Text = "Billing Received"
        Me.RibbonGroup14.Text = "Billing"
        Me.RibbonGroup14.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.BillingReceived})
        Me.TabCustomers.Groups.Add(Me.RibbonGroup14)
        Me.InvoiceByDate.Text = "Invoices by Date"
        Me.RibbonGroup141.Text = "Invoices"
        Me.RibbonGroup141.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.InvoiceByDate})
        Me.TabCustomers.Groups.Add(Me.RibbonGroup141)
        Me.TabCustomers.Text = "Customers"
        Me.ShiftReport.Text = "Shift Report"
        Me.CloseDay.Text = "Day Report"
        Me.RibbonGroup13.Text = "Shift"
        Me.RibbonGroup13.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.ShiftReport, Me.CloseDay})
        Me.TabFinancials.Groups.Add(Me.RibbonGroup13)
        Me.finanTaxDetail.Text = "Tax Detail"
        Me.finanTaxSum.Text = "Tax Summary"
        Me.finanTaxSum.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.finanTaxDetail})
        Me.RibbonGroup3.Text = "Taxes"
        Me.RibbonGroup3.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.finanTaxSum})
        Me.TabFinancials.Groups.Add(Me.RibbonGroup3)
        Me.FinanFinancialReport.Text = "Financial Report"
        Me.FinanSnapshot.Text = "Financial Snapshot"
        Me.FinanOperationPaiddrop.Text = "Paid Out / Safe Drop"
        Me.FinanOperationPaiddrop1.Text = "Paid Out / Safe Drop by User"
        Me.FinanDailybyDay.Text = "Daily Sales by Day"
        Me.FinanControlReport.Text = "Control Report"
        Me.InvoiceReport.Text = "Invoice Report"
        Me.InvoiceProfit.Text = "Invoice Profit"
        Me.DepotInvoices.Text = "Depot Invoices"
        Me.depotSales.Text = "Depot Sales"
        Me.hourlysales.Text = "Hourly Sales"
        Me.Discount.Text = "Discounts"
        Me.ServiceDeptLead.Text = "Service Leads"
        Me.RibbonGroup4.Text = "Sales"
        Me.RibbonGroup4.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.FinanFinancialReport, Me.FinanSnapshot, Me.FinanOperationPaiddrop, Me.FinanOperationPaiddrop1, Me.FinanDailybyDay, Me.FinanControlReport, Me.InvoiceReport, Me.InvoiceProfit, Me.DepotInvoices, Me.depotSales, Me.hourlysales, Me.Discount, Me.ServiceDeptLead})
        Me.TabFinancials.Groups.Add(Me.RibbonGroup4)
        Me.Returns.Text = "Returns"
        Me.Canceled.Text = "Canceled Sales"
        Me.Removeditems.Text = "Removed Items"
        Me.RibbonGroup121.Text = "Voids and Returns"
        Me.RibbonGroup121.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.Returns, Me.Canceled, Me.Removeditems})
        Me.TabFinancials.Groups.Add(Me.RibbonGroup121)
        Me.CloseDay1.Text = "Time Card"
        Me.RibbonGroup12.Text = "Time Card"
        Me.RibbonGroup12.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.CloseDay1})
        Me.TabFinancials.Groups.Add(Me.RibbonGroup12)
        Me.TabFinancials.Text = "Financials"
        Me.deptSales.Text = "Department Sales"
        Me.deptSalesDetailed.Text = "Department Sales (Detail)"
        Me.deptProfitbydept.Text = "Profit by Department"
        Me.deptanalysis.Text = "Department Analysis"
        Me.deptbyinterval.Text = "Department by Interval"
        Me.deptbyweek.Text = "Department by Week"
        Me.deptlist.Text = "Department List"
        Me.RibbonGroup5.Text = "Departments"
        Me.RibbonGroup5.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.deptSales, Me.deptSalesDetailed, Me.deptProfitbydept, Me.deptanalysis, Me.deptbyinterval, Me.deptbyweek, Me.deptlist})
        Me.TabDepartments.Groups.Add(Me.RibbonGroup5)
        Me.TabDepartments.Text = "Departments"
        Me.pricePLUByPromotion.Text = "PLU by Promotion"
        Me.PricePLUByPLU.Text = "Promotion by PLU"
        Me.PricePromoAdloss.Text = "Promotion Ad Loss"
        Me.PricePromoBatch.Text = "Promotion Batch"
        Me.PriceCHange.Text = "Price Change History"
        Me.RibbonGroup6.Text = "Price and Promotions"
        Me.RibbonGroup6.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.pricePLUByPromotion, Me.PricePLUByPLU, Me.PricePromoAdloss, Me.PricePromoBatch, Me.PriceCHange})
        Me.TabPricePromo.Groups.Add(Me.RibbonGroup6)
        Me.TabPricePromo.Text = "Price/Promo"
        Me.inventoryStockCount.Text = "Stock Count"
        Me.inventoryItemsBelowMinimum.Text = "Items Below Minimum"
        Me.inventoryOnHand.Text = "On Hand"
        Me.inventorystockvaluebydept.Text = "Stock Value by Department"
        Me.inventorystockvaluecost2.Text = "Stock Value (Cost 2)"
        Me.inventorystockvalue1.Text = "Stock Value"
        Me.inventorystockvalue1.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.inventorystockvaluecost2})
        Me.DiscItems.Text = "Discontinued Items"
        Me.AlternateUPC.Text = "Alternate UPC"
        Me.RibbonGroup7.Text = "Inventory"
        Me.RibbonGroup7.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.inventoryStockCount, Me.inventoryItemsBelowMinimum, Me.inventoryOnHand, Me.inventorystockvaluebydept, Me.inventorystockvalue1, Me.DiscItems, Me.AlternateUPC})
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup7)
        Me.inventoryOrderFrom.Text = "Order Form"
        Me.RibbonGroup2.Text = "Ordering"
        Me.RibbonGroup2.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.inventoryOrderFrom})
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup2)
        Me.RibbonTab1.Text = "Inventory"
        Me.ListStandardbyDept.Text = "Standard by Department"
        Me.listStandardinventory.Text = "Standard Inventory"
        Me.listStandardinventory.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.ListStandardbyDept})
        Me.listPLUbyDept.Text = "PLU List with Cost"
        Me.listPLU.Text = "PLU List"
        Me.listPLU.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.listPLUbyDept})
        Me.listBottle.Text = "Recycling Deposit"
        Me.listCashier.Text = "Cashier List"
        Me.listCategories.Text = "Categories"
        Me.listCustomerlist.Text = "Customer List"
        Me.listkitslist.Text = "Kits"
        Me.listNonInventory.Text = "Non Inventory"
        Me.listModifier.Text = "Modifiers"
        Me.deptlist1.Text = "Department List"
        Me.ListVendor.Text = "Vendor List"
        Me.ListItembyvendor.Text = "Items by Vendor"
        Me.listMIxMtach.Text = "Mix and Match"
        Me.listMatrix.Text = "Matrix"
        Me.ListSerialSold.Text = "Serialized Sold"
        Me.ListSerial.Text = "Serialized Unsold"
        Me.ListSerial.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.ListSerialSold})
        Me.RibbonGroup8.Text = "Lists"
        Me.RibbonGroup8.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.listStandardinventory, Me.listPLU, Me.listBottle, Me.listCashier, Me.listCategories, Me.listCustomerlist, Me.listkitslist, Me.listNonInventory, Me.listModifier, Me.deptlist1, Me.ListVendor, Me.ListItembyvendor, Me.listMIxMtach, Me.listMatrix, Me.ListSerial})
        Me.TabPLU.Groups.Add(Me.RibbonGroup8)
        Me.TabPLU.Text = "Lists"
        Me.PLUListDept.Text = "PLU List by Department"
        Me.PLUListNoPrice.Text = "PLU List without Price"
        Me.PLUListDeptNoPrice.Text = "PLU by Department without Price"
        Me.PLUListDeptAlphaBarcode.Text = "PLU by Department (Alpha)"
        Me.PLUList.Text = "PLU List"
        Me.PLUList.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.PLUListDept, Me.PLUListNoPrice, Me.PLUListDeptNoPrice, Me.PLUListDeptAlphaBarcode})
        Me.PLUPriceListDept.Text = "Price List by Department"
        Me.PLUPriceList.Text = "Price List"
        Me.PLUPriceList.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.PLUPriceListDept})
        Me.PriceListLevel1.Text = "Price List Level 1"
        Me.PLUBestSeller.Text = "Best Sellers"
        Me.PLUZeroMovement.Text = "Zero Movement"
        Me.PLUbyIntervalComparative.Text = "PLU Sales Comparative"
        Me.PLUBYInterval.Text = "PLU Sales by Interval"
        Me.PLUBYInterval.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.PLUbyIntervalComparative})
        Me.RandomWeightSales.Text = "Random Weight Sales"
        Me.RibbonGroup9.Text = "PLU"
        Me.RibbonGroup9.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.PLUList, Me.PLUPriceList, Me.PriceListLevel1, Me.PLUBestSeller, Me.PLUZeroMovement, Me.PLUBYInterval, Me.RandomWeightSales})
        Me.RibbonTab2.Groups.Add(Me.RibbonGroup9)
        Me.RibbonTab2.Text = "PLU"
        Me.MiscRecevieved.Text = "Received Orders"
        Me.MiscRecevievednot.Text = "Received Not Ordered"
        Me.RibbonGroup111.Text = "Receiving"
        Me.RibbonGroup111.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.MiscRecevieved, Me.MiscRecevievednot})
        Me.RibbonTab3.Groups.Add(Me.RibbonGroup111)
        Me.InventoryMSA_New.Text = "MSA Export"
        Me.RibbonGroup11.Text = "MSA"
        Me.RibbonGroup11.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.InventoryMSA_New})
        Me.RibbonTab3.Groups.Add(Me.RibbonGroup11)
        Me.WIC.Text = "WIC Export"
        Me.RibbonGroup112.Text = "WIC"
        Me.RibbonGroup112.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.WIC})
        Me.RibbonTab3.Groups.Add(Me.RibbonGroup112)
        Me.RibbonTab3.Text = "Miscellaneous"
        Me.rbtnPreviewPrint.Text = "Print"
        Me.rgPreviewPrint.Text = "Print"
        Me.rgPreviewPrint.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnPreviewPrint})
        Me.RibbonTab4.Groups.Add(Me.rgPreviewPrint)
        Me.rbtnPageSize2.Text = "Size"
        Me.rbtnPagePortrait2.Text = "Portrait"
        Me.rbtnPageLandscape2.Text = "Landscape"
        Me.rbtnPageSetup2.Text = "Page Setup"
        Me.rgPageLayout2.Text = "Page Layout"
        Me.rgPageLayout2.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnPageSize2, Me.rbtnPagePortrait2, Me.rbtnPageLandscape2, Me.ribbonSeparator141, Me.rbtnPageSetup2})
        Me.RibbonTab4.Groups.Add(Me.rgPageLayout2)
        Me.rbtnZoomFitToWindow.Text = "Fit to Window"
        Me.rbtnZoom10.Text = "10%"
        Me.rbtnZoom25.Text = "25%"
        Me.rbtnZoom50.Text = "50%"
        Me.rbtnZoom75.Text = "75%"
        Me.rbtnZoom100.Text = "100%"
        Me.rbtnZoom125.Text = "125%"
        Me.rbtnZoom150.Text = "150%"
        Me.rbtnZoom200.Text = "200%"
        Me.rbtnZoom500.Text = "500%"
        Me.rbtnZoomOnePage.Text = "One Page"
        Me.rbtnZoomTwoPages.Text = "Two Pages"
        Me.rbtnZoomFourPages.Text = "Four Pages"
        Me.rbtnZoomEightPages.Text = "Eight Pages"
        Me.rbtnZoomTwelvePages.Text = "Twelve Pages"
        Me.rbtnZoomMorePages.Text = "More Pages"
        Me.rbtnZoomMorePages.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnZoomFourPages, Me.rbtnZoomEightPages, Me.rbtnZoomTwelvePages})
        Me.rbtnZoom.Text = "Zoom"
        Me.rbtnZoom.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnZoomFitToWindow, Me.ribbonSeparator10, Me.rbtnZoom10, Me.rbtnZoom25, Me.rbtnZoom50, Me.rbtnZoom75, Me.rbtnZoom100, Me.rbtnZoom125, Me.rbtnZoom150, Me.rbtnZoom200, Me.rbtnZoom500, Me.rbtnZoomOnePage, Me.rbtnZoomTwoPages, Me.rbtnZoomMorePages})
        Me.rgZoom.Text = "Zoom"
        Me.rgZoom.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnZoom})
        Me.RibbonTab4.Groups.Add(Me.rgZoom)
        Me.rbtnFirstPage.Text = "First"
        Me.rbtnPreviousPage.Text = "Previous"
        Me.rlblPageCount.Text = "of 0"
        Me.rbtnNextPage.Text = "Next"
        Me.rbtnLastPage.Text = "Last"
        Me.ribbonToolBar3.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnFirstPage, Me.rbtnPreviousPage, Me.rebPageNo, Me.rlblPageCount, Me.rbtnNextPage, Me.rbtnLastPage})
        Me.rgNavigation.Text = "Navigation"
        Me.rgNavigation.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.ribbonToolBar3})
        Me.RibbonTab4.Groups.Add(Me.rgNavigation)
        Me.rbtnHandTool.Text = "Hand Tool"
        Me.rbtnTextSelectTool.Text = "Select Text"
        Me.rbtnPreviewFind.Text = "Find"
        Me.ribbonToolBar4.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnHandTool, Me.rbtnTextSelectTool, Me.rbtnPreviewFind})
        Me.rgPreviewTools.Text = "Tools"
        Me.rgPreviewTools.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.ribbonToolBar4})
        Me.RibbonTab4.Groups.Add(Me.rgPreviewTools)
        Me.rbtnExportPdf2.Text = "PDF"
        Me.rbtnExportPdfEmbedFonts.Text = "PDF (Embedded Fonts)"
        Me.rbtnExportPdf.Text = "PDF"
        Me.rbtnExportPdf.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportPdf2, Me.rbtnExportPdfEmbedFonts})
        Me.rbtnExportHtml2.Text = "HTML"
        Me.rbtnExportHtmlPaged.Text = "HTML (Paged)"
        Me.rbtnExportHtmlDrillDown.Text = "HTML (Drill Down)"
        Me.rbtnExportHtml.Text = "HTML"
        Me.rbtnExportHtml.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportHtml2, Me.rbtnExportHtmlPaged, Me.rbtnExportHtmlDrillDown})
        Me.rbtnExportXls2.Text = "Excel"
        Me.rbtnExportXlsx.Text = "Excel 2007"
        Me.rbtnExportXls.Text = "Excel"
        Me.rbtnExportXls.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportXls2, Me.rbtnExportXlsx})
        Me.rbtnExportRtf.Text = "RTF"
        Me.rbtnExportText.Text = "Text"
        Me.rbtnExportTIFF.Text = "TIFF"
        Me.rbtnExportRtfLabels.Text = "RTF (Labels)"
        Me.rbtnExportToTextSinglePage.Text = "Text (Single Page)"
        Me.rbtnExportCompressedMetafile.Text = "Compressed Metafile"
        Me.rmExportMore.Text = "More"
        Me.rmExportMore.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportTIFF, Me.rbtnExportRtfLabels, Me.rbtnExportToTextSinglePage, Me.rbtnExportCompressedMetafile})
        Me.rgExport.Text = "Export"
        Me.rgExport.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportPdf, Me.rbtnExportHtml, Me.rbtnExportXls, Me.rbtnExportRtf, Me.rbtnExportText, Me.rmExportMore})
        Me.RibbonTab4.Groups.Add(Me.rgExport)
        Me.rbtnClosePrintPreview.Text = "Close Preview"
        Me.rgClosePreview.Text = "Close"
        Me.rgClosePreview.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnClosePrintPreview})
        Me.RibbonTab4.Groups.Add(Me.rgClosePreview)
        Me.RibbonTab4.Text = "Print Preview"
        Me.rbtnSelectFilter.Text = "Run Report"
        Me.RibbonGroup10.Text = "Filter"
        Me.RibbonGroup10.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnSelectFilter})
        Me.RibbonTab5.Groups.Add(Me.RibbonGroup10)
        Me.rbtnCloseFilter.Text = "Close Filter"
        Me.rgClosePreview1.Text = "Close"
        Me.rgClosePreview1.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnCloseFilter})
        Me.RibbonTab5.Groups.Add(Me.rgClosePreview1)
        Me.RibbonTab5.Text = "Report Filter"
        Me.rbtnHandTool.Pressed = True
        Me.rbtnZoomFitToWindow.Pressed = True
        Me.RibbonReport.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.RibbonApplicationMenu1.Visible = False
        Me.RibbonReport.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.RibbonReport.QatHolder = Me.RibbonQat1
        Me.RibbonQat1.Visible = False
        Me.RibbonReport.Tabs.Add(Me.TabCustomers)
        Me.RibbonReport.Tabs.Add(Me.TabFinancials)
        Me.RibbonReport.Tabs.Add(Me.TabDepartments)
        Me.RibbonReport.Tabs.Add(Me.TabPricePromo)
        Me.RibbonReport.Tabs.Add(Me.RibbonTab1)
        Me.RibbonReport.Tabs.Add(Me.TabPLU)
        Me.RibbonReport.Tabs.Add(Me.RibbonTab2)
        Me.RibbonReport.Tabs.Add(Me.RibbonTab3)
        Me.RibbonReport.Tabs.Add(Me.RibbonTab4)
        Me.RibbonReport.Tabs.Add(Me.RibbonTab5)
        Me.RibbonTab5.Visible = False
        Me.RibbonReport.Name = "RibbonReport"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RibbonReport)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1129, 129)
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1129, 50)
        Me.UserControl11.Location = New System.Drawing.Point(6, 6)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(38, 38)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.Label49.Location = New System.Drawing.Point(50, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Reports"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPageDashBaord)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPageReport)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPageFilter)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTabPageDashBaord.Controls.Add(Me.ChartWeekly)
        Me.C1DockingTabPageDashBaord.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabPageDashBaord.Controls.Add(Me.layoutControl)
        Me.C1DockingTabPageDashBaord.Name = "C1DockingTabPageDashBaord"
        Me.C1DockingTabPageDashBaord.Text = "Dashboard"
        Me.C1Sizer1.Controls.Add(Me.ChartDepartment)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(376, 500)
        Me.layoutControl.Controls.Add(Me.ChartMonthly)
        Me.layoutControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.layoutControl.Name = "layoutControl"
        Me.layoutControl.Size = New System.Drawing.Size(376, 500)
        Me.ChartDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartDepartment.Name = "ChartDepartment"
        Me.ChartWeekly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartWeekly.Name = "ChartWeekly"
        Me.ChartMonthly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartMonthly.Name = "ChartMonthly"
        Me.C1DockingTabPageReport.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1DockingTabPageReport.Name = "C1DockingTabPageReport"
        Me.C1DockingTabPageReport.Text = "Report"
        Me.C1PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        Me.C1DockingTabPageFilter.Controls.Add(Me.FlowLayoutPanel1)
        Me.C1DockingTabPageFilter.Controls.Add(Me.lblReportName)
        Me.C1DockingTabPageFilter.Name = "C1DockingTabPageFilter"
        Me.C1DockingTabPageFilter.Text = "Filter"
        Me.lblReportName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblReportName.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Size = New System.Drawing.Size(1129, 36)
        Me.lblReportName.Text = "Report Filter"
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.grpDates)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpUser)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpCustfilter)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpCustomerCity)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpCustomerCounty)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpDeptFilter)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpCatFilter)
        Me.FlowLayoutPanel1.Controls.Add(Me.grpUPCFilter)
        Me.FlowLayoutPanel1.Controls.Add(Me.GrpDateTime)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'grpDates
        '
        Me.grpDates.Controls.Add(Me.icbVistaDisplayMode)
        Me.grpDates.Controls.Add(Me.labelControl1)
        Me.grpDates.Controls.Add(Me.C1DateEdit2)
        Me.grpDates.Controls.Add(Me.C1DateEdit1)
        Me.grpDates.Controls.Add(Me.cmborangedates)
        Me.grpDates.Controls.Add(Me.PictureBox1)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(330, 150)
        Me.grpDates.Text = "Dates"
        Me.grpDates.Visible = False
        Me.PictureBox1.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.cmborangedates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmborangedates.Items.AddRange(New Object() {"Today", "Yesterday", "This week", "Last week", "This Month", "Last Month", "This Year", "Last Year"})
        Me.cmborangedates.Location = New System.Drawing.Point(50, 22)
        Me.cmborangedates.Name = "cmborangedates"
        Me.cmborangedates.Size = New System.Drawing.Size(260, 21)
        Me.C1DateEdit1.Location = New System.Drawing.Point(50, 52)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Size = New System.Drawing.Size(125, 20)
        Me.C1DateEdit2.Location = New System.Drawing.Point(185, 52)
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.Size = New System.Drawing.Size(125, 20)
        Me.labelControl1.Location = New System.Drawing.Point(50, 86)
        Me.labelControl1.Name = "labelControl1"
        Me.labelControl1.Size = New System.Drawing.Size(90, 20)
        Me.labelControl1.Text = "Calendar view:"
        Me.icbVistaDisplayMode.Location = New System.Drawing.Point(145, 84)
        Me.icbVistaDisplayMode.Name = "icbVistaDisplayMode"
        Me.icbVistaDisplayMode.Size = New System.Drawing.Size(165, 21)
        '
        'grpCustomerCity
        '
        Me.grpCustomerCity.Controls.Add(Me.cmboCustCity)
        Me.grpCustomerCity.Controls.Add(Me.chkAllCustomerCity)
        Me.grpCustomerCity.Controls.Add(Me.PictureBox2)
        Me.grpCustomerCity.Name = "grpCustomerCity"
        Me.grpCustomerCity.Size = New System.Drawing.Size(330, 90)
        Me.grpCustomerCity.Text = "Customer City"
        Me.grpCustomerCity.Visible = False
        Me.PictureBox2.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.chkAllCustomerCity.Location = New System.Drawing.Point(50, 22)
        Me.chkAllCustomerCity.Name = "chkAllCustomerCity"
        Me.chkAllCustomerCity.Text = "All cities"
        Me.cmboCustCity.DataSource = Me.ReportCustomersCityBindingSource
        Me.cmboCustCity.DisplayMember = "CityBill"
        Me.cmboCustCity.Location = New System.Drawing.Point(50, 52)
        Me.cmboCustCity.Name = "cmboCustCity"
        Me.cmboCustCity.Size = New System.Drawing.Size(260, 21)
        '
        'grpCustfilter
        '
        Me.grpCustfilter.Controls.Add(Me.cmboCompanyName)
        Me.grpCustfilter.Controls.Add(Me.chkCustFilterAll)
        Me.grpCustfilter.Controls.Add(Me.PictureBox3)
        Me.grpCustfilter.Name = "grpCustfilter"
        Me.grpCustfilter.Size = New System.Drawing.Size(330, 90)
        Me.grpCustfilter.Text = "Customer"
        Me.grpCustfilter.Visible = False
        Me.PictureBox3.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.chkCustFilterAll.Location = New System.Drawing.Point(50, 22)
        Me.chkCustFilterAll.Name = "chkCustFilterAll"
        Me.chkCustFilterAll.Text = "All customers"
        Me.cmboCompanyName.DataSource = Me.CustomersBindingSource
        Me.cmboCompanyName.DisplayMember = "CompanyName"
        Me.cmboCompanyName.Location = New System.Drawing.Point(50, 52)
        Me.cmboCompanyName.Name = "cmboCompanyName"
        Me.cmboCompanyName.Size = New System.Drawing.Size(260, 21)
        '
        'grpCustomerCounty
        '
        Me.grpCustomerCounty.Controls.Add(Me.cmboCustCounty)
        Me.grpCustomerCounty.Controls.Add(Me.chkAllCustomerCounty)
        Me.grpCustomerCounty.Controls.Add(Me.PictureBox8)
        Me.grpCustomerCounty.Name = "grpCustomerCounty"
        Me.grpCustomerCounty.Size = New System.Drawing.Size(330, 90)
        Me.grpCustomerCounty.Text = "Customer County"
        Me.grpCustomerCounty.Visible = False
        Me.PictureBox8.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.chkAllCustomerCounty.Location = New System.Drawing.Point(50, 22)
        Me.chkAllCustomerCounty.Name = "chkAllCustomerCounty"
        Me.chkAllCustomerCounty.Text = "All counties"
        Me.cmboCustCounty.DataSource = Me.CustomersBindingSource
        Me.cmboCustCounty.DisplayMember = "CountyShip"
        Me.cmboCustCounty.Location = New System.Drawing.Point(50, 52)
        Me.cmboCustCounty.Name = "cmboCustCounty"
        Me.cmboCustCounty.Size = New System.Drawing.Size(260, 21)
        '
        'GrpDateTime
        '
        Me.GrpDateTime.Controls.Add(Me.C1DateEdit4)
        Me.GrpDateTime.Controls.Add(Me.C1DateEdit3)
        Me.GrpDateTime.Controls.Add(Me.PictureBox7)
        Me.GrpDateTime.Name = "GrpDateTime"
        Me.GrpDateTime.Size = New System.Drawing.Size(330, 90)
        Me.GrpDateTime.Text = "Date and Time"
        Me.GrpDateTime.Visible = False
        Me.PictureBox7.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.C1DateEdit3.Location = New System.Drawing.Point(50, 22)
        Me.C1DateEdit3.Name = "C1DateEdit3"
        Me.C1DateEdit3.Size = New System.Drawing.Size(260, 20)
        Me.C1DateEdit4.Location = New System.Drawing.Point(50, 52)
        Me.C1DateEdit4.Name = "C1DateEdit4"
        Me.C1DateEdit4.Size = New System.Drawing.Size(260, 20)
        '
        'grpUPCFilter
        '
        Me.grpUPCFilter.Controls.Add(Me.cmboUPC)
        Me.grpUPCFilter.Controls.Add(Me.chkALLUPC)
        Me.grpUPCFilter.Controls.Add(Me.PictureBox6)
        Me.grpUPCFilter.Name = "grpUPCFilter"
        Me.grpUPCFilter.Size = New System.Drawing.Size(330, 90)
        Me.grpUPCFilter.Text = "Product (PLU)"
        Me.grpUPCFilter.Visible = False
        Me.PictureBox6.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.chkALLUPC.Checked = True
        Me.chkALLUPC.Location = New System.Drawing.Point(50, 22)
        Me.chkALLUPC.Name = "chkALLUPC"
        Me.chkALLUPC.Text = "All products"
        Me.cmboUPC.Location = New System.Drawing.Point(50, 52)
        Me.cmboUPC.Name = "cmboUPC"
        Me.cmboUPC.Size = New System.Drawing.Size(260, 20)
        '
        'grpDeptFilter
        '
        Me.grpDeptFilter.Controls.Add(Me.cmboDept)
        Me.grpDeptFilter.Controls.Add(Me.chkAllDept)
        Me.grpDeptFilter.Controls.Add(Me.PictureBox5)
        Me.grpDeptFilter.Name = "grpDeptFilter"
        Me.grpDeptFilter.Size = New System.Drawing.Size(330, 90)
        Me.grpDeptFilter.Text = "Department"
        Me.grpDeptFilter.Visible = False
        Me.PictureBox5.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.chkAllDept.Location = New System.Drawing.Point(50, 22)
        Me.chkAllDept.Name = "chkAllDept"
        Me.chkAllDept.Text = "All departments"
        Me.cmboDept.DataSource = Me.DepartmentNameBindingSource
        Me.cmboDept.DisplayMember = "Name"
        Me.cmboDept.Location = New System.Drawing.Point(50, 52)
        Me.cmboDept.Name = "cmboDept"
        Me.cmboDept.Size = New System.Drawing.Size(260, 21)
        '
        'grpUser
        '
        Me.grpUser.Controls.Add(Me.cmboUser)
        Me.grpUser.Controls.Add(Me.chkAllUsers)
        Me.grpUser.Controls.Add(Me.PictureBox4)
        Me.grpUser.Name = "grpUser"
        Me.grpUser.Size = New System.Drawing.Size(330, 90)
        Me.grpUser.Text = "Cashier"
        Me.grpUser.Visible = False
        Me.PictureBox4.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.chkAllUsers.Location = New System.Drawing.Point(50, 22)
        Me.chkAllUsers.Name = "chkAllUsers"
        Me.chkAllUsers.Text = "All cashiers"
        Me.cmboUser.DataSource = Me.UsersBindingSource
        Me.cmboUser.DisplayMember = "Name"
        Me.cmboUser.Location = New System.Drawing.Point(50, 52)
        Me.cmboUser.Name = "cmboUser"
        Me.cmboUser.Size = New System.Drawing.Size(260, 21)
        '
        'grpCatFilter
        '
        Me.grpCatFilter.Controls.Add(Me.cmboCat)
        Me.grpCatFilter.Controls.Add(Me.chkAllCat)
        Me.grpCatFilter.Controls.Add(Me.PictureBox9)
        Me.grpCatFilter.Name = "grpCatFilter"
        Me.grpCatFilter.Size = New System.Drawing.Size(330, 90)
        Me.grpCatFilter.Text = "Category"
        Me.grpCatFilter.Visible = False
        Me.PictureBox9.Location = New System.Drawing.Point(8, 22)
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.chkAllCat.Location = New System.Drawing.Point(50, 22)
        Me.chkAllCat.Name = "chkAllCat"
        Me.chkAllCat.Text = "All categories"
        Me.cmboCat.DataSource = Me.CategoryBindingSource
        Me.cmboCat.DisplayMember = "Name"
        Me.cmboCat.Location = New System.Drawing.Point(50, 52)
        Me.cmboCat.Name = "cmboCat"
        Me.cmboCat.Size = New System.Drawing.Size(260, 21)
        '
        'data
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.ReportCustomersCityBindingSource.DataMember = "ReportCustomersCity"
        Me.ReportCustomersCityBindingSource.DataSource = Me.POSDataSet
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.POSDataSet
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.POSDataSet
        Me.DepartmentNameBindingSource.DataMember = "DepartmentName"
        Me.DepartmentNameBindingSource.DataSource = Me.POSDataSet
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.POSDataSet
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.TimerLoadGraphs.Interval = 500
        '
        'ucReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucReports"
        Me.Size = New System.Drawing.Size(1129, 729)
        Me.ResumeLayout(False)

    End Sub

End Class
