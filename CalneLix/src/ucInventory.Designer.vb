Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Style1 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style2 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style3 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style4 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style5 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        Dim Style6 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style7 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style8 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style9 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style10 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style11 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style12 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style13 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style14 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style15 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style16 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.radialMenu1 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialEditItem = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMulitpleEdit = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialDepartment = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialCategory = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialPrice = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialSalesHistory = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialYesterday = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastWeek = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastMonth = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialThisYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialLastYear = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialClose = New DevComponents.DotNetBar.RadialMenuItem()
        Me.C1TrueDBDropdown2 = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown()
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.C1TrueDBDropdown1 = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown()
        Me.DepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.hdrDepartment = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblIDNumber = New C1.Win.C1InputPanel.InputLabel()
        Me.numIDNumber = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader1 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.chkAgeVerify = New C1.Win.C1InputPanel.InputCheckBox()
        Me.lblAge = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAge = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader2 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblTax_Rate1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTax_Rate11 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblTax_Rate2 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTax_Rate21 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblTax_Rate3 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTax_Rate31 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblTax_Rate4 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTax_Rate41 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader3 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblTenderLimit_Low = New C1.Win.C1InputPanel.InputLabel()
        Me.numTenderLimit_Low = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblTenderLimit_High = New C1.Win.C1InputPanel.InputLabel()
        Me.numTenderLimit_High = New C1.Win.C1InputPanel.InputNumericBox()
        Me.chkUseTimeRestrict = New C1.Win.C1InputPanel.InputCheckBox()
        Me.lblTimeRestrict_Start = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTimeRestrict_Start = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblTimeRestrict_Stop = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTimeRestrict_Stop = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader4 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.chkDeposit = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkShowONSite = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkMerchandisingDept = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkTaxed = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkManualPrice = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkFoodStamp = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkScale = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkPriceEmbedded = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkMSA = New C1.Win.C1InputPanel.InputCheckBox()
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel2 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.ItemMessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrItemMessages = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navItemMessages = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine1 = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblIDNumber1 = New C1.Win.C1InputPanel.InputLabel()
        Me.numIDNumber1 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation2 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabPage5 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel3 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.PriceGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrPriceGroup = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navPriceGroup = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine3 = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblIDNumber2 = New C1.Win.C1InputPanel.InputLabel()
        Me.numIDNumber2 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName2 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName2 = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation3 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid4 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPage6 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl8 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel4 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.MixandMatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrMixandMatch = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navMixandMatch = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblId = New C1.Win.C1InputPanel.InputLabel()
        Me.numId = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblDescription = New C1.Win.C1InputPanel.InputLabel()
        Me.txtDescription = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPrice = New C1.Win.C1InputPanel.InputLabel()
        Me.numPrice = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblQty = New C1.Win.C1InputPanel.InputLabel()
        Me.txtQty = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation4 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid6 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPage7 = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel5 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.hdrCategory = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblIDnumber3 = New C1.Win.C1InputPanel.InputLabel()
        Me.numIDnumber3 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblName3 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName3 = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation5 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid5 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabSalesHistory = New C1.Win.C1Command.C1DockingTabPage()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ProductSalesHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabPreview = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.C1DockingTabDiscontinueditems = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid7 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.DiscontinuedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabReasonCodes = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainerControl9 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.C1InputPanel6 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.ReturnCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrReturnCode = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navReturnCode = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton()
        Me.sepLine5 = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblID1 = New C1.Win.C1InputPanel.InputLabel()
        Me.numID1 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblDescription1 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtDescription1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblUPCCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtUPCCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.MetroNavigation6 = New MetroButtonsMoe.MetroNavigation()
        Me.C1TrueDBGrid8 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabPage8 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.TabMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.C1NavBarInventory = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.StockFinderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdstockfinder = New System.Windows.Forms.Button()
        Me.txtStockfinder = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.cmdCancelQPC = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSaveQPC = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCostQPC = New System.Windows.Forms.TextBox()
        Me.QuickPriceCahngeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAmountQPC = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdQPCFind = New System.Windows.Forms.Button()
        Me.txtItemDescriptionQPC = New System.Windows.Forms.TextBox()
        Me.txtUPCQPC = New System.Windows.Forms.TextBox()
        Me.cmboDepartmentQPC = New C1.Win.C1List.C1Combo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NavBarGroupControlContainer3 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.C1Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.C1Button2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCostQA = New System.Windows.Forms.TextBox()
        Me.QuickItemAddBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1CheckBox1 = New C1.Win.C1Input.C1CheckBox()
        Me.txtAmountQA = New System.Windows.Forms.TextBox()
        Me.chkAddQuickitem = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmboCatQA = New C1.Win.C1List.C1Combo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmboDeptQA = New C1.Win.C1List.C1Combo()
        Me.txtUPCQA = New System.Windows.Forms.TextBox()
        Me.txtDescriptionQA = New System.Windows.Forms.TextBox()
        Me.C1NavBarPriceChange = New DevExpress.XtraNavBar.NavBarGroup()
        Me.C1NavBarQuickAdd = New DevExpress.XtraNavBar.NavBarGroup()
        Me.TabAdjustAmount = New C1.Win.C1Command.C1DockingTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New MetroFramework.Controls.MetroRadioButton()
        Me.RadioButton3 = New MetroFramework.Controls.MetroRadioButton()
        Me.RadioButton1 = New MetroFramework.Controls.MetroRadioButton()
        Me.txtFixed = New C1.Win.C1Input.C1NumericEdit()
        Me.txtPercent = New C1.Win.C1Input.C1NumericEdit()
        Me.txtPrice = New C1.Win.C1Input.C1NumericEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.metroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.ComboBox1 = New MetroFramework.Controls.MetroComboBox()
        Me.cmdSavePriceChange = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel()
        Me.TabChangeDept = New C1.Win.C1Command.C1DockingTabPage()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmboDepartmentName = New C1.Win.C1List.C1Combo()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.cmdSaveDepartmentName = New MetroFramework.Controls.MetroButton()
        Me.TabChangePriceGroup = New C1.Win.C1Command.C1DockingTabPage()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmboChangePriceGroup = New C1.Win.C1List.C1Combo()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.cmdChangePriceGroup1 = New MetroFramework.Controls.MetroButton()
        Me.TabInventoryOptions = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdSaveInvOptions = New MetroFramework.Controls.MetroButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdfolder = New System.Windows.Forms.Button()
        Me.txtExportPath = New System.Windows.Forms.TextBox()
        Me.chkShowAll = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTax_Rate4 = New C1.Win.C1InputPanel.InputTextBox()
        Me.txtTax_Rate3 = New C1.Win.C1InputPanel.InputTextBox()
        Me.txtTax_Rate2 = New C1.Win.C1InputPanel.InputTextBox()
        Me.txtTax_Rate1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputLabel1 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputLabel2 = New C1.Win.C1InputPanel.InputLabel()
        Me.c1CommandMenu1 = New C1.Win.C1Command.C1CommandMenu()
        Me.cmdChangeDepartmentMenu = New C1.Win.C1Command.C1Command()
        Me.changePriceGroup = New C1.Win.C1Command.C1Command()
        Me.C1CommandHolder1 = New C1.Win.C1Command.C1CommandHolder()
        Me.AdjustAmountFormLoad = New C1.Win.C1Command.C1Command()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonListItem1 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.cmdOptions = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonListItem2 = New C1.Win.C1Ribbon.RibbonListItem()
        Me.cmdClose = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonProducts = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdAddItem = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdEditItem = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdUpdateGrid = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup112 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdInvSC = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdEditItem1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup111 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdshowall = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdExportExcel = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup14 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdDisItems = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup141 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdCrv = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1411 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdEnableFilter = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup15 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdShortcut = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.txtWildCard = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.RibbonPriceChanges = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonDepartments = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonCategory1 = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonMessages = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonCategory = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonMixandMatch = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonSalesHistory = New C1.Win.C1Ribbon.RibbonTab()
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
        Me.RibbonGroup21 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmReturn = New C1.Win.C1Ribbon.RibbonButton()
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
        Me.RibbonDiscontinued = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup113 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmddltDiscItem = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdSaveDiscItems = New C1.Win.C1Ribbon.RibbonButton()
        Me.rgClosePreview1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbtnReturnToSearch1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.RadialMenuItem6 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItem7 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMenuItem8 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.ItemMessagesTableAdapter = New CalneLix.POSDataSetTableAdapters.ItemMessagesTableAdapter()
        Me.InventoryTableAdapter = New CalneLix.POSDataSetTableAdapters.InventoryTableAdapter()
        Me.PriceGroupTableAdapter = New CalneLix.POSDataSetTableAdapters.PriceGroupTableAdapter()
        Me.CategoryTableAdapter = New CalneLix.POSDataSetTableAdapters.CategoryTableAdapter()
        Me.DepartmentTableAdapter = New CalneLix.POSDataSetTableAdapters.DepartmentTableAdapter()
        Me.DiscontinuedTableAdapter = New CalneLix.POSDataSetTableAdapters.DiscontinuedTableAdapter()
        Me.ReturnCodeTableAdapter = New CalneLix.POSDataSetTableAdapters.ReturnCodeTableAdapter()
        Me.ProductSalesHistoryTableAdapter = New CalneLix.POSDataSetTableAdapters.ProductSalesHistoryTableAdapter()
        Me.MixandMatchTableAdapter = New CalneLix.POSDataSetTableAdapters.MixandMatchTableAdapter()
        Me.StockFinderTableAdapter = New CalneLix.POSDataSetTableAdapters.StockFinderTableAdapter()
        Me.QuickPriceCahngeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuickPriceCahngeTableAdapter = New CalneLix.POSDataSetTableAdapters.QuickPriceCahngeTableAdapter()
        Me.QuickItemAddTableAdapter = New CalneLix.POSDataSetTableAdapters.QuickItemAddTableAdapter()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.C1TrueDBDropdown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBDropdown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage3.SuspendLayout()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage5.SuspendLayout()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.SuspendLayout()
        CType(Me.C1InputPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage6.SuspendLayout()
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.SuspendLayout()
        CType(Me.C1InputPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MixandMatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage7.SuspendLayout()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.SuspendLayout()
        CType(Me.C1InputPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabSalesHistory.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductSalesHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPreview.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabDiscontinueditems.SuspendLayout()
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscontinuedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabReasonCodes.SuspendLayout()
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl9.SuspendLayout()
        CType(Me.C1InputPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage8.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl1.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockFinderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.NavBarGroupControlContainer2.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.QuickPriceCahngeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmboDepartmentQPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarGroupControlContainer3.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        CType(Me.QuickItemAddBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmboCatQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmboDeptQA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAdjustAmount.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtFixed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabChangeDept.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.cmboDepartmentName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabChangePriceGroup.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.cmboChangePriceGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabInventoryOptions.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuickPriceCahngeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage5)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage6)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage7)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabSalesHistory)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPreview)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabDiscontinueditems)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabReasonCodes)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage8)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Indent = 8
        Me.C1DockingTab1.ItemSize = New System.Drawing.Size(100, 20)
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Padding = New System.Drawing.Point(4, 11)
        Me.C1DockingTab1.SelectedIndex = 11
        Me.C1DockingTab1.Size = New System.Drawing.Size(1393, 612)
        Me.C1DockingTab1.TabAreaSpacing = 7
        Me.C1DockingTab1.TabIndex = 1
        Me.C1DockingTab1.TabLayout = C1.Win.C1Command.ButtonLayoutEnum.ScrollNearButtons
        Me.C1DockingTab1.TabsSpacing = 5
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.VS2010
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Office2010Black
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Black
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Inventory"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.radialMenu1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.C1TrueDBDropdown2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.C1TrueDBDropdown1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.C1TrueDBGrid1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel2
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1378, 583)
        Me.SplitContainerControl1.SplitterPosition = 345
        Me.SplitContainerControl1.TabIndex = 2
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'radialMenu1
        '
        Me.radialMenu1.CenterButtonDiameter = 36
        Me.radialMenu1.Diameter = 220
        Me.radialMenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radialMenu1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialEditItem, Me.RadialMulitpleEdit, Me.RadialSalesHistory, Me.RadialClose})
        Me.radialMenu1.Location = New System.Drawing.Point(916, 257)
        Me.radialMenu1.MaxItemPieAngle = 120
        Me.radialMenu1.Name = "radialMenu1"
        Me.radialMenu1.Size = New System.Drawing.Size(28, 28)
        Me.radialMenu1.Symbol = ChrW(&HF016)
        Me.radialMenu1.TabIndex = 6
        Me.radialMenu1.TabStop = False
        Me.radialMenu1.Text = "Menu"
        Me.radialMenu1.Visible = False
        '
        'RadialEditItem
        '
        Me.RadialEditItem.Name = "RadialEditItem"
        Me.RadialEditItem.Symbol = ChrW(&HF040)
        Me.RadialEditItem.Text = "Edit Item"
        '
        'RadialMulitpleEdit
        '
        Me.RadialMulitpleEdit.AutoCollapseOnClick = False
        Me.RadialMulitpleEdit.Name = "RadialMulitpleEdit"
        Me.RadialMulitpleEdit.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialDepartment, Me.RadialCategory, Me.RadialPrice})
        Me.RadialMulitpleEdit.Symbol = ChrW(&HF009)
        Me.RadialMulitpleEdit.Text = "Edit Multiple"
        '
        'RadialDepartment
        '
        Me.RadialDepartment.Name = "RadialDepartment"
        Me.RadialDepartment.Text = "Department"
        '
        'RadialCategory
        '
        Me.RadialCategory.Name = "RadialCategory"
        Me.RadialCategory.Text = "Category"
        '
        'RadialPrice
        '
        Me.RadialPrice.Name = "RadialPrice"
        Me.RadialPrice.Symbol = "$"
        Me.RadialPrice.Text = "Price"
        '
        'RadialSalesHistory
        '
        Me.RadialSalesHistory.Name = "RadialSalesHistory"
        Me.RadialSalesHistory.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialYesterday, Me.RadialThisWeek, Me.RadialLastWeek, Me.RadialThisMonth, Me.RadialLastMonth, Me.RadialThisYear, Me.RadialLastYear})
        Me.RadialSalesHistory.Symbol = ChrW(&HF02A)
        Me.RadialSalesHistory.Text = "Sales History"
        '
        'RadialYesterday
        '
        Me.RadialYesterday.Name = "RadialYesterday"
        Me.RadialYesterday.Symbol = ChrW(&HF073)
        Me.RadialYesterday.Text = "Yesterday"
        '
        'RadialThisWeek
        '
        Me.RadialThisWeek.Name = "RadialThisWeek"
        Me.RadialThisWeek.Symbol = ChrW(&HF073)
        Me.RadialThisWeek.Text = "This Week"
        '
        'RadialLastWeek
        '
        Me.RadialLastWeek.Name = "RadialLastWeek"
        Me.RadialLastWeek.Symbol = ChrW(&HF073)
        Me.RadialLastWeek.Text = "Last Week"
        '
        'RadialThisMonth
        '
        Me.RadialThisMonth.Name = "RadialThisMonth"
        Me.RadialThisMonth.Symbol = ChrW(&HF073)
        Me.RadialThisMonth.Text = "This Month"
        '
        'RadialLastMonth
        '
        Me.RadialLastMonth.Name = "RadialLastMonth"
        Me.RadialLastMonth.Symbol = ChrW(&HF073)
        Me.RadialLastMonth.Text = "Last Month"
        '
        'RadialThisYear
        '
        Me.RadialThisYear.Name = "RadialThisYear"
        Me.RadialThisYear.Symbol = ChrW(&HF073)
        Me.RadialThisYear.Text = "This Year"
        '
        'RadialLastYear
        '
        Me.RadialLastYear.Name = "RadialLastYear"
        Me.RadialLastYear.Symbol = ChrW(&HF073)
        Me.RadialLastYear.Text = "Last Year"
        '
        'RadialClose
        '
        Me.RadialClose.Name = "RadialClose"
        Me.RadialClose.Symbol = ChrW(&HF057)
        Me.RadialClose.Text = "Close"
        '
        'C1TrueDBDropdown2
        '
        Me.C1TrueDBDropdown2.AllowColMove = True
        Me.C1TrueDBDropdown2.AllowColSelect = True
        Me.C1TrueDBDropdown2.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.IndividualRows
        Me.C1TrueDBDropdown2.AlternatingRows = True
        Me.C1TrueDBDropdown2.CaptionHeight = 17
        Me.C1TrueDBDropdown2.CaptionStyle = Style1
        Me.C1TrueDBDropdown2.ColumnCaptionHeight = 17
        Me.C1TrueDBDropdown2.ColumnFooterHeight = 17
        Me.C1TrueDBDropdown2.DataSource = Me.CategoryBindingSource
        Me.C1TrueDBDropdown2.DisplayMember = "Name"
        Me.C1TrueDBDropdown2.EvenRowStyle = Style2
        Me.C1TrueDBDropdown2.FetchRowStyles = False
        Me.C1TrueDBDropdown2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold)
        Me.C1TrueDBDropdown2.FooterStyle = Style3
        Me.C1TrueDBDropdown2.HeadingStyle = Style4
        Me.C1TrueDBDropdown2.HighLightRowStyle = Style5
        Me.C1TrueDBDropdown2.Images.Add(CType(resources.GetObject("C1TrueDBDropdown2.Images"), System.Drawing.Image))
        Me.C1TrueDBDropdown2.Location = New System.Drawing.Point(367, 146)
        Me.C1TrueDBDropdown2.Name = "C1TrueDBDropdown2"
        Me.C1TrueDBDropdown2.OddRowStyle = Style6
        Me.C1TrueDBDropdown2.RecordSelectorStyle = Style7
        Me.C1TrueDBDropdown2.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.C1TrueDBDropdown2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.C1TrueDBDropdown2.RowHeight = 35
        Me.C1TrueDBDropdown2.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1TrueDBDropdown2.ScrollTips = False
        Me.C1TrueDBDropdown2.Size = New System.Drawing.Size(351, 275)
        Me.C1TrueDBDropdown2.Style = Style8
        Me.C1TrueDBDropdown2.TabIndex = 2
        Me.C1TrueDBDropdown2.TabStop = False
        Me.C1TrueDBDropdown2.Text = "C1TrueDBDropdown2"
        Me.C1TrueDBDropdown2.Visible = False
        Me.C1TrueDBDropdown2.PropBag = resources.GetString("C1TrueDBDropdown2.PropBag")
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1TrueDBDropdown1
        '
        Me.C1TrueDBDropdown1.AllowColMove = True
        Me.C1TrueDBDropdown1.AllowColSelect = True
        Me.C1TrueDBDropdown1.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.IndividualRows
        Me.C1TrueDBDropdown1.AlternatingRows = True
        Me.C1TrueDBDropdown1.CaptionHeight = 17
        Me.C1TrueDBDropdown1.CaptionStyle = Style9
        Me.C1TrueDBDropdown1.ColumnCaptionHeight = 17
        Me.C1TrueDBDropdown1.ColumnFooterHeight = 17
        Me.C1TrueDBDropdown1.DataSource = Me.DepartmentBindingSource
        Me.C1TrueDBDropdown1.DisplayMember = "Name"
        Me.C1TrueDBDropdown1.EvenRowStyle = Style10
        Me.C1TrueDBDropdown1.FetchRowStyles = False
        Me.C1TrueDBDropdown1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold)
        Me.C1TrueDBDropdown1.FooterStyle = Style11
        Me.C1TrueDBDropdown1.HeadingStyle = Style12
        Me.C1TrueDBDropdown1.HighLightRowStyle = Style13
        Me.C1TrueDBDropdown1.Images.Add(CType(resources.GetObject("C1TrueDBDropdown1.Images"), System.Drawing.Image))
        Me.C1TrueDBDropdown1.Location = New System.Drawing.Point(1, 146)
        Me.C1TrueDBDropdown1.Name = "C1TrueDBDropdown1"
        Me.C1TrueDBDropdown1.OddRowStyle = Style14
        Me.C1TrueDBDropdown1.RecordSelectorStyle = Style15
        Me.C1TrueDBDropdown1.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.C1TrueDBDropdown1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.C1TrueDBDropdown1.RowHeight = 35
        Me.C1TrueDBDropdown1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1TrueDBDropdown1.ScrollTips = False
        Me.C1TrueDBDropdown1.Size = New System.Drawing.Size(344, 278)
        Me.C1TrueDBDropdown1.Style = Style16
        Me.C1TrueDBDropdown1.TabIndex = 1
        Me.C1TrueDBDropdown1.TabStop = False
        Me.C1TrueDBDropdown1.Text = "C1TrueDBDropdown1"
        Me.C1TrueDBDropdown1.Visible = False
        Me.C1TrueDBDropdown1.PropBag = resources.GetString("C1TrueDBDropdown1.PropBag")
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "Department"
        Me.DepartmentBindingSource.DataSource = Me.POSDataSet
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.InventoryBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1378, 583)
        Me.C1TrueDBGrid1.TabIndex = 3
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.POSDataSet
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage2.Controls.Add(Me.SplitContainerControl4)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Departments"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
