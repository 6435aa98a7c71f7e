Partial Class frmInventoryInput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventoryInput))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.lblUPCCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtUPCCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblItemDescription = New C1.Win.C1InputPanel.InputLabel()
        Me.txtItemDescription = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblDepartmentID = New C1.Win.C1InputPanel.InputLabel()
        Me.cmboDepartment = New C1.Win.C1InputPanel.InputComboBox()
        Me.DepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputLabel17 = New C1.Win.C1InputPanel.InputLabel()
        Me.CmboCategory = New C1.Win.C1InputPanel.InputComboBox()
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputLabel2 = New C1.Win.C1InputPanel.InputLabel()
        Me.ItemType = New C1.Win.C1InputPanel.InputComboBox()
        Me.ItemTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputLabel26 = New C1.Win.C1InputPanel.InputLabel()
        Me.inputqnty = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPrice = New C1.Win.C1InputPanel.InputLabel()
        Me.numPrice = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel35 = New C1.Win.C1InputPanel.InputLabel()
        Me.DiscountAmount = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblSellAmount = New C1.Win.C1InputPanel.InputLabel()
        Me.InputLabel33 = New C1.Win.C1InputPanel.InputLabel()
        Me.numCost = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblCost = New C1.Win.C1InputPanel.InputLabel()
        Me.AvgCost = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel16 = New C1.Win.C1InputPanel.InputLabel()
        Me.numOnHand = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblOnHand = New C1.Win.C1InputPanel.InputLabel()
        Me.numPercent = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel25 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtSize = New C1.Win.C1InputPanel.InputTextBox()
        Me.chkTaxed = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkPmtByWIC = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkManualPrice = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkFoodStamp = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox1 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox2 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox3 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkPrintKitchen = New C1.Win.C1InputPanel.InputCheckBox()
        Me.GrouAddItemInfo = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputLabel20 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputLabel19 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox3 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputLabel18 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox2 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader7 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.chkSubMenu1 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel24 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox7 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel23 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox6 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel22 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox5 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel37 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox12 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel38 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox13 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel21 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox4 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputGroupHeader1 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblPriceTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceTwo = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceThree = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceThree = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceFour = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceFour = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceFive = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceFive = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceSix = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceSix = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceSeven = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceSeven = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceEight = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceEight = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceNine = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceNine = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceTen = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceTen = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblCost2 = New C1.Win.C1InputPanel.InputLabel()
        Me.numCost2 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.MixnMatch = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.CheckUsePromo = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel3 = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPromoPrice = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel4 = New C1.Win.C1InputPanel.InputLabel()
        Me.PromoStartDate = New C1.Win.C1InputPanel.InputDatePicker()
        Me.InputLabel5 = New C1.Win.C1InputPanel.InputLabel()
        Me.PromoStartTime = New C1.Win.C1InputPanel.InputTimePicker()
        Me.InputLabel6 = New C1.Win.C1InputPanel.InputLabel()
        Me.PromoEndDate = New C1.Win.C1InputPanel.InputDatePicker()
        Me.InputLabel7 = New C1.Win.C1InputPanel.InputLabel()
        Me.PromoEndTime = New C1.Win.C1InputPanel.InputTimePicker()
        Me.CheckUseMixnMatch = New C1.Win.C1InputPanel.InputCheckBox()
        Me.zzzzzzzzzzzzzzzzzzzz = New C1.Win.C1InputPanel.InputLabel()
        Me.cmboMixnMatch = New C1.Win.C1InputPanel.InputComboBox()
        Me.MixandMatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrInventory = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputLabel8 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputNumericBox1 = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputGroupHeader2 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblIDCategory = New C1.Win.C1InputPanel.InputLabel()
        Me.CmbIDCategory = New C1.Win.C1InputPanel.InputComboBox()
        Me.PriceGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMessageID = New C1.Win.C1InputPanel.InputLabel()
        Me.CmboMessageID = New C1.Win.C1InputPanel.InputComboBox()
        Me.ItemMessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMinimumQty = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMinimumQty = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblReturnCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtReturnCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputButton2 = New C1.Win.C1InputPanel.InputButton()
        Me.lblNotes = New C1.Win.C1InputPanel.InputLabel()
        Me.txtNotes = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblImagePath = New C1.Win.C1InputPanel.InputLabel()
        Me.txtImagePath = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton()
        Me.ItemImage = New C1.Win.C1InputPanel.InputImage()
        Me.InputGroupHeader3 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.lblPromDescrip = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPromDescrip = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblUnits = New C1.Win.C1InputPanel.InputLabel()
        Me.txtUnits = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPromotion = New C1.Win.C1InputPanel.InputLabel()
        Me.cmboPromotion = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputOption1 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption2 = New C1.Win.C1InputPanel.InputOption()
        Me.lblDistributerShip = New C1.Win.C1InputPanel.InputLabel()
        Me.cmboDistributerShip = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputOption3 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption4 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption5 = New C1.Win.C1InputPanel.InputOption()
        Me.InputLabel1 = New C1.Win.C1InputPanel.InputLabel()
        Me.lblMPC = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMPC = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMeasureCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMeasureCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblSKU = New C1.Win.C1InputPanel.InputLabel()
        Me.txtSKU = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblMSACatCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtMSACatCode = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputOption6 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption7 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption8 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption9 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption10 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption11 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption19 = New C1.Win.C1InputPanel.InputOption()
        Me.chkMSA = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkMSA2 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputGroupHeader4 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputRadioButton1 = New C1.Win.C1InputPanel.InputRadioButton()
        Me.InputRadioButton2 = New C1.Win.C1InputPanel.InputRadioButton()
        Me.InputRadioButton3 = New C1.Win.C1InputPanel.InputRadioButton()
        Me.InputSeparator1 = New C1.Win.C1InputPanel.InputSeparator()
        Me.InputGroupHeader5 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputLabel9 = New C1.Win.C1InputPanel.InputLabel()
        Me.FixedAmountCommission = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel10 = New C1.Win.C1InputPanel.InputLabel()
        Me.MaximumCommisionAmount = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel11 = New C1.Win.C1InputPanel.InputLabel()
        Me.ProfitPercentCommission = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel12 = New C1.Win.C1InputPanel.InputLabel()
        Me.SalePercentCommission = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputGroupHeader6 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputLabel13 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox1 = New C1.Win.C1InputPanel.InputComboBox()
        Me.VendorName1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputLabel14 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox2 = New C1.Win.C1InputPanel.InputComboBox()
        Me.VendorName2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputLabel15 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox3 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputDatePicker1 = New C1.Win.C1InputPanel.InputDatePicker()
        Me.InputGroupHeader8 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputLabel27 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputCheckBox4 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel28 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox8 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel29 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox9 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel30 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox4 = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputGroupHeader9 = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputCheckBox5 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel31 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTimePicker1 = New C1.Win.C1InputPanel.InputTimePicker()
        Me.InputLabel32 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTimePicker2 = New C1.Win.C1InputPanel.InputTimePicker()
        Me.InputCheckBox6 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox7 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox8 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox9 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox10 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox11 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputCheckBox12 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel34 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox10 = New C1.Win.C1InputPanel.InputComboBox()
        Me.InputLabel36 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputComboBox11 = New C1.Win.C1InputPanel.InputComboBox()
        Me.LotMatrixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KitDisplayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupAlternate = New DevExpress.XtraEditors.GroupControl()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtAltUpc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AlternateSKUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupCase = New DevExpress.XtraEditors.GroupControl()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCaseUPCCode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CaseSkuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.InputOption12 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption13 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption14 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption15 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption16 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption17 = New C1.Win.C1InputPanel.InputOption()
        Me.InputOption18 = New C1.Win.C1InputPanel.InputOption()
        Me.SubMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New CalneLix.POSDataSetTableAdapters.InventoryTableAdapter()
        Me.ItemMessagesTableAdapter = New CalneLix.POSDataSetTableAdapters.ItemMessagesTableAdapter()
        Me.DepartmentTableAdapter = New CalneLix.POSDataSetTableAdapters.DepartmentTableAdapter()
        Me.MixandMatchTableAdapter = New CalneLix.POSDataSetTableAdapters.MixandMatchTableAdapter()
        Me.ItemTypeTableAdapter = New CalneLix.POSDataSetTableAdapters.ItemTypeTableAdapter()
        Me.LotMatrixTableAdapter = New CalneLix.POSDataSetTableAdapters.LotMatrixTableAdapter()
        Me.SerialTableAdapter = New CalneLix.POSDataSetTableAdapters.SerialTableAdapter()
        Me.PriceGroupTableAdapter = New CalneLix.POSDataSetTableAdapters.PriceGroupTableAdapter()
        Me.CategoryTableAdapter = New CalneLix.POSDataSetTableAdapters.CategoryTableAdapter()
        Me.KitDisplayTableAdapter = New CalneLix.POSDataSetTableAdapters.KitDisplayTableAdapter()
        Me.AlternateSKUTableAdapter = New CalneLix.POSDataSetTableAdapters.AlternateSKUTableAdapter()
        Me.SubMenuTableAdapter = New CalneLix.POSDataSetTableAdapters.SubMenuTableAdapter()
        Me.VendorName1TableAdapter = New CalneLix.POSDataSetTableAdapters.VendorName1TableAdapter()
        Me.VendorName2TableAdapter = New CalneLix.POSDataSetTableAdapters.VendorName2TableAdapter()
        Me.CaseSkuTableAdapter = New CalneLix.POSDataSetTableAdapters.CaseSkuTableAdapter()
        Me.C1TrueDBGrid8 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdUpdateSerial = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddSerial = New DevComponents.DotNetBar.ButtonX()
        Me.C1TrueDBGrid5 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.C1TrueDBGrid6 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdDelAltSKU = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSkuupdate = New DevComponents.DotNetBar.ButtonX()
        Me.C1TrueDBGrid7 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmdCaseAdd = New DevComponents.DotNetBar.ButtonX()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.TabInventoryInput = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation()
        Me.TabLotMatrix = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdupdateMatrix = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddLotMatrix = New DevComponents.DotNetBar.ButtonX()
        Me.TabSerial = New C1.Win.C1Command.C1DockingTabPage()
        Me.TabKit = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.TabKitMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.TabKitAddItem = New C1.Win.C1Command.C1DockingTabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cmdReturnKit = New DevComponents.DotNetBar.ButtonX()
        Me.cmdKitAdd = New DevComponents.DotNetBar.ButtonX()
        Me.grpserial = New System.Windows.Forms.GroupBox()
        Me.cmboSerial = New System.Windows.Forms.ComboBox()
        Me.txtAddKit = New C1.Win.C1Input.C1TextBox()
        Me.TabAltSku = New C1.Win.C1Command.C1DockingTabPage()
        Me.TabCaseSku = New C1.Win.C1Command.C1DockingTabPage()
        Me.TabVendor = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblVendor = New MetroFramework.Controls.MetroLabel()
        Me.lblCaseSKU = New MetroFramework.Controls.MetroLabel()
        Me.lblAltSKU = New MetroFramework.Controls.MetroLabel()
        Me.lblKit = New MetroFramework.Controls.MetroLabel()
        Me.lblSerial = New MetroFramework.Controls.MetroLabel()
        Me.lblLotMatrix = New MetroFramework.Controls.MetroLabel()
        Me.lblInventory = New MetroFramework.Controls.MetroLabel()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MixandMatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemMessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorName1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorName2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotMatrixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitDisplayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupAlternate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupAlternate.SuspendLayout()
        CType(Me.AlternateSKUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupCase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupCase.SuspendLayout()
        CType(Me.CaseSkuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.TabInventoryInput.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabLotMatrix.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabSerial.SuspendLayout()
        Me.TabKit.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.TabKitMain.SuspendLayout()
        Me.TabKitAddItem.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.grpserial.SuspendLayout()
        CType(Me.txtAddKit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAltSku.SuspendLayout()
        Me.TabCaseSku.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        Me.FolderBrowserDialog1.Tag = ""
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1InputPanel1.BorderColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.InventoryBindingSource
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.lblUPCCode)
        Me.C1InputPanel1.Items.Add(Me.txtUPCCode)
        Me.C1InputPanel1.Items.Add(Me.lblItemDescription)
        Me.C1InputPanel1.Items.Add(Me.txtItemDescription)
        Me.C1InputPanel1.Items.Add(Me.lblDepartmentID)
        Me.C1InputPanel1.Items.Add(Me.cmboDepartment)
        Me.C1InputPanel1.Items.Add(Me.InputLabel17)
        Me.C1InputPanel1.Items.Add(Me.CmboCategory)
        Me.C1InputPanel1.Items.Add(Me.InputLabel2)
        Me.C1InputPanel1.Items.Add(Me.ItemType)
        Me.C1InputPanel1.Items.Add(Me.InputLabel26)
        Me.C1InputPanel1.Items.Add(Me.inputqnty)
        Me.C1InputPanel1.Items.Add(Me.lblPrice)
        Me.C1InputPanel1.Items.Add(Me.numPrice)
        Me.C1InputPanel1.Items.Add(Me.InputLabel35)
        Me.C1InputPanel1.Items.Add(Me.DiscountAmount)
        Me.C1InputPanel1.Items.Add(Me.lblSellAmount)
        Me.C1InputPanel1.Items.Add(Me.InputLabel33)
        Me.C1InputPanel1.Items.Add(Me.numCost)
        Me.C1InputPanel1.Items.Add(Me.lblCost)
        Me.C1InputPanel1.Items.Add(Me.AvgCost)
        Me.C1InputPanel1.Items.Add(Me.InputLabel16)
        Me.C1InputPanel1.Items.Add(Me.numOnHand)
        Me.C1InputPanel1.Items.Add(Me.lblOnHand)
        Me.C1InputPanel1.Items.Add(Me.numPercent)
        Me.C1InputPanel1.Items.Add(Me.InputLabel25)
        Me.C1InputPanel1.Items.Add(Me.txtSize)
        Me.C1InputPanel1.Items.Add(Me.chkTaxed)
        Me.C1InputPanel1.Items.Add(Me.chkPmtByWIC)
        Me.C1InputPanel1.Items.Add(Me.chkManualPrice)
        Me.C1InputPanel1.Items.Add(Me.chkFoodStamp)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox1)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox2)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox3)
        Me.C1InputPanel1.Items.Add(Me.chkPrintKitchen)
        Me.C1InputPanel1.Items.Add(Me.GrouAddItemInfo)
        Me.C1InputPanel1.Items.Add(Me.InputLabel20)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox1)
        Me.C1InputPanel1.Items.Add(Me.InputLabel19)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox3)
        Me.C1InputPanel1.Items.Add(Me.InputLabel18)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox2)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader7)
        Me.C1InputPanel1.Items.Add(Me.chkSubMenu1)
        Me.C1InputPanel1.Items.Add(Me.InputLabel24)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox7)
        Me.C1InputPanel1.Items.Add(Me.InputLabel23)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox6)
        Me.C1InputPanel1.Items.Add(Me.InputLabel22)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox5)
        Me.C1InputPanel1.Items.Add(Me.InputLabel37)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox12)
        Me.C1InputPanel1.Items.Add(Me.InputLabel38)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox13)
        Me.C1InputPanel1.Items.Add(Me.InputLabel21)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox4)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader1)
        Me.C1InputPanel1.Items.Add(Me.lblPriceTwo)
        Me.C1InputPanel1.Items.Add(Me.numPriceTwo)
        Me.C1InputPanel1.Items.Add(Me.lblPriceThree)
        Me.C1InputPanel1.Items.Add(Me.numPriceThree)
        Me.C1InputPanel1.Items.Add(Me.lblPriceFour)
        Me.C1InputPanel1.Items.Add(Me.numPriceFour)
        Me.C1InputPanel1.Items.Add(Me.lblPriceFive)
        Me.C1InputPanel1.Items.Add(Me.numPriceFive)
        Me.C1InputPanel1.Items.Add(Me.lblPriceSix)
        Me.C1InputPanel1.Items.Add(Me.numPriceSix)
        Me.C1InputPanel1.Items.Add(Me.lblPriceSeven)
        Me.C1InputPanel1.Items.Add(Me.numPriceSeven)
        Me.C1InputPanel1.Items.Add(Me.lblPriceEight)
        Me.C1InputPanel1.Items.Add(Me.numPriceEight)
        Me.C1InputPanel1.Items.Add(Me.lblPriceNine)
        Me.C1InputPanel1.Items.Add(Me.numPriceNine)
        Me.C1InputPanel1.Items.Add(Me.lblPriceTen)
        Me.C1InputPanel1.Items.Add(Me.numPriceTen)
        Me.C1InputPanel1.Items.Add(Me.lblCost2)
        Me.C1InputPanel1.Items.Add(Me.numCost2)
        Me.C1InputPanel1.Items.Add(Me.MixnMatch)
        Me.C1InputPanel1.Items.Add(Me.CheckUsePromo)
        Me.C1InputPanel1.Items.Add(Me.InputLabel3)
        Me.C1InputPanel1.Items.Add(Me.txtPromoPrice)
        Me.C1InputPanel1.Items.Add(Me.InputLabel4)
        Me.C1InputPanel1.Items.Add(Me.PromoStartDate)
        Me.C1InputPanel1.Items.Add(Me.InputLabel5)
        Me.C1InputPanel1.Items.Add(Me.PromoStartTime)
        Me.C1InputPanel1.Items.Add(Me.InputLabel6)
        Me.C1InputPanel1.Items.Add(Me.PromoEndDate)
        Me.C1InputPanel1.Items.Add(Me.InputLabel7)
        Me.C1InputPanel1.Items.Add(Me.PromoEndTime)
        Me.C1InputPanel1.Items.Add(Me.CheckUseMixnMatch)
        Me.C1InputPanel1.Items.Add(Me.zzzzzzzzzzzzzzzzzzzz)
        Me.C1InputPanel1.Items.Add(Me.cmboMixnMatch)
        Me.C1InputPanel1.Items.Add(Me.hdrInventory)
        Me.C1InputPanel1.Items.Add(Me.InputLabel8)
        Me.C1InputPanel1.Items.Add(Me.InputNumericBox1)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader2)
        Me.C1InputPanel1.Items.Add(Me.lblIDCategory)
        Me.C1InputPanel1.Items.Add(Me.CmbIDCategory)
        Me.C1InputPanel1.Items.Add(Me.lblMessageID)
        Me.C1InputPanel1.Items.Add(Me.CmboMessageID)
        Me.C1InputPanel1.Items.Add(Me.lblMinimumQty)
        Me.C1InputPanel1.Items.Add(Me.txtMinimumQty)
        Me.C1InputPanel1.Items.Add(Me.lblReturnCode)
        Me.C1InputPanel1.Items.Add(Me.txtReturnCode)
        Me.C1InputPanel1.Items.Add(Me.InputButton2)
        Me.C1InputPanel1.Items.Add(Me.lblNotes)
        Me.C1InputPanel1.Items.Add(Me.txtNotes)
        Me.C1InputPanel1.Items.Add(Me.lblImagePath)
        Me.C1InputPanel1.Items.Add(Me.txtImagePath)
        Me.C1InputPanel1.Items.Add(Me.InputButton1)
        Me.C1InputPanel1.Items.Add(Me.ItemImage)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader3)
        Me.C1InputPanel1.Items.Add(Me.lblPromDescrip)
        Me.C1InputPanel1.Items.Add(Me.txtPromDescrip)
        Me.C1InputPanel1.Items.Add(Me.lblUnits)
        Me.C1InputPanel1.Items.Add(Me.txtUnits)
        Me.C1InputPanel1.Items.Add(Me.lblPromotion)
        Me.C1InputPanel1.Items.Add(Me.cmboPromotion)
        Me.C1InputPanel1.Items.Add(Me.lblDistributerShip)
        Me.C1InputPanel1.Items.Add(Me.cmboDistributerShip)
        Me.C1InputPanel1.Items.Add(Me.InputLabel1)
        Me.C1InputPanel1.Items.Add(Me.lblMPC)
        Me.C1InputPanel1.Items.Add(Me.txtMPC)
        Me.C1InputPanel1.Items.Add(Me.lblMeasureCode)
        Me.C1InputPanel1.Items.Add(Me.txtMeasureCode)
        Me.C1InputPanel1.Items.Add(Me.lblSKU)
        Me.C1InputPanel1.Items.Add(Me.txtSKU)
        Me.C1InputPanel1.Items.Add(Me.lblMSACatCode)
        Me.C1InputPanel1.Items.Add(Me.txtMSACatCode)
        Me.C1InputPanel1.Items.Add(Me.chkMSA)
        Me.C1InputPanel1.Items.Add(Me.chkMSA2)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader4)
        Me.C1InputPanel1.Items.Add(Me.InputRadioButton1)
        Me.C1InputPanel1.Items.Add(Me.InputRadioButton2)
        Me.C1InputPanel1.Items.Add(Me.InputRadioButton3)
        Me.C1InputPanel1.Items.Add(Me.InputSeparator1)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader5)
        Me.C1InputPanel1.Items.Add(Me.InputLabel9)
        Me.C1InputPanel1.Items.Add(Me.FixedAmountCommission)
        Me.C1InputPanel1.Items.Add(Me.InputLabel10)
        Me.C1InputPanel1.Items.Add(Me.MaximumCommisionAmount)
        Me.C1InputPanel1.Items.Add(Me.InputLabel11)
        Me.C1InputPanel1.Items.Add(Me.ProfitPercentCommission)
        Me.C1InputPanel1.Items.Add(Me.InputLabel12)
        Me.C1InputPanel1.Items.Add(Me.SalePercentCommission)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader6)
        Me.C1InputPanel1.Items.Add(Me.InputLabel13)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox1)
        Me.C1InputPanel1.Items.Add(Me.InputLabel14)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox2)
        Me.C1InputPanel1.Items.Add(Me.InputLabel15)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox3)
        Me.C1InputPanel1.Items.Add(Me.InputDatePicker1)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader8)
        Me.C1InputPanel1.Items.Add(Me.InputLabel27)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox4)
        Me.C1InputPanel1.Items.Add(Me.InputLabel28)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox8)
        Me.C1InputPanel1.Items.Add(Me.InputLabel29)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox9)
        Me.C1InputPanel1.Items.Add(Me.InputLabel30)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox4)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader9)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox5)
        Me.C1InputPanel1.Items.Add(Me.InputLabel31)
        Me.C1InputPanel1.Items.Add(Me.InputTimePicker1)
        Me.C1InputPanel1.Items.Add(Me.InputLabel32)
        Me.C1InputPanel1.Items.Add(Me.InputTimePicker2)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox6)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox7)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox8)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox9)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox10)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox11)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox12)
        Me.C1InputPanel1.Items.Add(Me.InputLabel34)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox10)
        Me.C1InputPanel1.Items.Add(Me.InputLabel36)
        Me.C1InputPanel1.Items.Add(Me.InputComboBox11)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 54)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(845, 567)
        Me.C1InputPanel1.TabIndex = 0
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Custom
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblUPCCode
        '
        Me.lblUPCCode.Name = "lblUPCCode"
        Me.lblUPCCode.Text = "&UPCCode:"
        Me.lblUPCCode.Width = 87
        '
        'txtUPCCode
        '
        Me.txtUPCCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "UPCCode", True))
        Me.txtUPCCode.Name = "txtUPCCode"
        Me.txtUPCCode.Width = 200
        '
        'lblItemDescription
        '
        Me.lblItemDescription.Name = "lblItemDescription"
        Me.lblItemDescription.Text = "Item &Description:"
        Me.lblItemDescription.Width = 87
        '
        'txtItemDescription
        '
        Me.txtItemDescription.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "ItemDescription", True))
        Me.txtItemDescription.Name = "txtItemDescription"
        Me.txtItemDescription.Width = 200
        '
        'lblDepartmentID
        '
        Me.lblDepartmentID.Name = "lblDepartmentID"
        Me.lblDepartmentID.Text = "D&epartment ID:"
        Me.lblDepartmentID.Width = 87
        '
        'cmboDepartment
        '
        Me.cmboDepartment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "DepartmentID", True))
        Me.cmboDepartment.DataSource = Me.DepartmentBindingSource
        Me.cmboDepartment.DisplayMember = "Name"
        Me.cmboDepartment.Name = "cmboDepartment"
        Me.cmboDepartment.Width = 200
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "Department"
        Me.DepartmentBindingSource.DataSource = Me.POSDataSet
        '
        'InputLabel17
        '
        Me.InputLabel17.Name = "InputLabel17"
        Me.InputLabel17.Text = "Category:"
        Me.InputLabel17.Width = 87
        '
        'CmboCategory
        '
        Me.CmboCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Category", True))
        Me.CmboCategory.DataSource = Me.CategoryBindingSource
        Me.CmboCategory.DisplayMember = "Name"
        Me.CmboCategory.Name = "CmboCategory"
        Me.CmboCategory.Width = 200
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.POSDataSet
        '
        'InputLabel2
        '
        Me.InputLabel2.Name = "InputLabel2"
        Me.InputLabel2.Text = "Item Type"
        Me.InputLabel2.Width = 87
        '
        'ItemType
        '
        Me.ItemType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemType", True))
        Me.ItemType.DataSource = Me.ItemTypeBindingSource
        Me.ItemType.DisplayMember = "Type"
        Me.ItemType.Name = "ItemType"
        Me.ItemType.Text = "Standard"
        Me.ItemType.Width = 200
        '
        'ItemTypeBindingSource
        '
        Me.ItemTypeBindingSource.DataMember = "ItemType"
        Me.ItemTypeBindingSource.DataSource = Me.POSDataSet
        '
        'InputLabel26
        '
        Me.InputLabel26.Name = "InputLabel26"
        Me.InputLabel26.Text = "&Quantity Price:"
        Me.InputLabel26.Width = 87
        '
        'inputqnty
        '
        Me.inputqnty.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceQty", True))
        Me.inputqnty.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.inputqnty.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.inputqnty.Name = "inputqnty"
        Me.inputqnty.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblPrice
        '
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Text = "&Price:"
        Me.lblPrice.Width = 87
        '
        'numPrice
        '
        Me.numPrice.Break = C1.Win.C1InputPanel.BreakType.None
        Me.numPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Price", True))
        Me.numPrice.Format = "N2"
        Me.numPrice.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPrice.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.numPrice.Name = "numPrice"
        Me.numPrice.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InputLabel35
        '
        Me.InputLabel35.Name = "InputLabel35"
        Me.InputLabel35.Text = "Discount %"
        Me.InputLabel35.Width = 75
        '
        'DiscountAmount
        '
        Me.DiscountAmount.Break = C1.Win.C1InputPanel.BreakType.None
        Me.DiscountAmount.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Discount", True))
        Me.DiscountAmount.Format = "p"
        Me.DiscountAmount.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.DiscountAmount.Name = "DiscountAmount"
        Me.DiscountAmount.SpinButtonPressInterval = 5
        '
        'lblSellAmount
        '
        Me.lblSellAmount.Break = C1.Win.C1InputPanel.BreakType.Row
        Me.lblSellAmount.Name = "lblSellAmount"
        Me.lblSellAmount.Text = "$"
        Me.lblSellAmount.Width = 75
        '
        'InputLabel33
        '
        Me.InputLabel33.Name = "InputLabel33"
        Me.InputLabel33.Text = "Cost:"
        Me.InputLabel33.Width = 87
        '
        'numCost
        '
        Me.numCost.Break = C1.Win.C1InputPanel.BreakType.None
        Me.numCost.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Cost", True))
        Me.numCost.Format = "N2"
        Me.numCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numCost.Name = "numCost"
        Me.numCost.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblCost
        '
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Text = "Average Cost:"
        Me.lblCost.Width = 75
        '
        'AvgCost
        '
        Me.AvgCost.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "AVGCost", True))
        Me.AvgCost.Enabled = False
        Me.AvgCost.ForeColor = System.Drawing.Color.Red
        Me.AvgCost.Format = "N2"
        Me.AvgCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.AvgCost.Name = "AvgCost"
        Me.AvgCost.ShowSpinButtons = False
        Me.AvgCost.TabStop = False
        Me.AvgCost.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InputLabel16
        '
        Me.InputLabel16.Name = "InputLabel16"
        Me.InputLabel16.Text = "On &Hand:"
        Me.InputLabel16.Width = 87
        '
        'numOnHand
        '
        Me.numOnHand.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "OnHand", True))
        Me.numOnHand.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numOnHand.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numOnHand.Name = "numOnHand"
        '
        'lblOnHand
        '
        Me.lblOnHand.Name = "lblOnHand"
        Me.lblOnHand.Text = "%"
        Me.lblOnHand.Width = 87
        '
        'numPercent
        '
        Me.numPercent.Format = "p"
        Me.numPercent.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPercent.Name = "numPercent"
        '
        'InputLabel25
        '
        Me.InputLabel25.Name = "InputLabel25"
        Me.InputLabel25.Text = "Pack Size"
        Me.InputLabel25.Width = 87
        '
        'txtSize
        '
        Me.txtSize.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.txtSize.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PackSize", True))
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Width = 98
        '
        'chkTaxed
        '
        Me.chkTaxed.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Taxed", True))
        Me.chkTaxed.Height = 40
        Me.chkTaxed.Name = "chkTaxed"
        Me.chkTaxed.Padding = New System.Windows.Forms.Padding(0, 25, 0, 0)
        Me.chkTaxed.Text = "T&axed"
        '
        'chkPmtByWIC
        '
        Me.chkPmtByWIC.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PmtByWIC", True))
        Me.chkPmtByWIC.DisableOnNoData = False
        Me.chkPmtByWIC.Name = "chkPmtByWIC"
        Me.chkPmtByWIC.Padding = New System.Windows.Forms.Padding(0)
        Me.chkPmtByWIC.Text = "Pmt &By WIC"
        '
        'chkManualPrice
        '
        Me.chkManualPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "ManualPrice", True))
        Me.chkManualPrice.DisableOnNoData = False
        Me.chkManualPrice.Name = "chkManualPrice"
        Me.chkManualPrice.Padding = New System.Windows.Forms.Padding(0)
        Me.chkManualPrice.Text = "&Manual Price"
        '
        'chkFoodStamp
        '
        Me.chkFoodStamp.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "FoodStamp", True))
        Me.chkFoodStamp.DisableOnNoData = False
        Me.chkFoodStamp.Name = "chkFoodStamp"
        Me.chkFoodStamp.Padding = New System.Windows.Forms.Padding(0)
        Me.chkFoodStamp.Text = "Food Stamp"
        '
        'InputCheckBox1
        '
        Me.InputCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceEmbedded", True))
        Me.InputCheckBox1.DisableOnNoData = False
        Me.InputCheckBox1.Name = "InputCheckBox1"
        Me.InputCheckBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.InputCheckBox1.Text = "Price Embedded"
        '
        'InputCheckBox2
        '
        Me.InputCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Scale", True))
        Me.InputCheckBox2.DisableOnNoData = False
        Me.InputCheckBox2.Name = "InputCheckBox2"
        Me.InputCheckBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.InputCheckBox2.Text = "Sca&le"
        '
        'InputCheckBox3
        '
        Me.InputCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "TX", True))
        Me.InputCheckBox3.DisableOnNoData = False
        Me.InputCheckBox3.Name = "InputCheckBox3"
        Me.InputCheckBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.InputCheckBox3.Text = "Co&upon"
        '
        'chkPrintKitchen
        '
        Me.chkPrintKitchen.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PrintKitchen", True))
        Me.chkPrintKitchen.DisableOnNoData = False
        Me.chkPrintKitchen.Name = "chkPrintKitchen"
        Me.chkPrintKitchen.Padding = New System.Windows.Forms.Padding(0)
        Me.chkPrintKitchen.Text = "Print Kitchen"
        '
        'GrouAddItemInfo
        '
        Me.GrouAddItemInfo.Collapsed = True
        Me.GrouAddItemInfo.Collapsible = True
        Me.GrouAddItemInfo.Name = "GrouAddItemInfo"
        Me.GrouAddItemInfo.Text = "Additional Item Info"
        '
        'InputLabel20
        '
        Me.InputLabel20.Name = "InputLabel20"
        Me.InputLabel20.Text = "Long Description"
        Me.InputLabel20.Width = 115
        '
        'InputTextBox1
        '
        Me.InputTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "LongDescription", True))
        Me.InputTextBox1.Height = 87
        Me.InputTextBox1.Multiline = True
        Me.InputTextBox1.Name = "InputTextBox1"
        Me.InputTextBox1.VerticalAlign = C1.Win.C1InputPanel.InputContentAlignment.Spread
        Me.InputTextBox1.Width = 332
        '
        'InputLabel19
        '
        Me.InputLabel19.Name = "InputLabel19"
        Me.InputLabel19.Text = "Item Number ""Ordering"""
        '
        'InputTextBox3
        '
        Me.InputTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "OrderItemNumber", True))
        Me.InputTextBox3.Name = "InputTextBox3"
        Me.InputTextBox3.Width = 181
        '
        'InputLabel18
        '
        Me.InputLabel18.Name = "InputLabel18"
        Me.InputLabel18.Text = "Mfr. Item Number"
        Me.InputLabel18.Width = 115
        '
        'InputTextBox2
        '
        Me.InputTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MfrItemNumber", True))
        Me.InputTextBox2.Name = "InputTextBox2"
        Me.InputTextBox2.Width = 181
        '
        'InputGroupHeader7
        '
        Me.InputGroupHeader7.Collapsed = True
        Me.InputGroupHeader7.Collapsible = True
        Me.InputGroupHeader7.Name = "InputGroupHeader7"
        Me.InputGroupHeader7.Text = "Sub Menu Setup"
        '
        'chkSubMenu1
        '
        Me.chkSubMenu1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "SubMenu1", True))
        Me.chkSubMenu1.DisableOnNoData = False
        Me.chkSubMenu1.Name = "chkSubMenu1"
        Me.chkSubMenu1.Padding = New System.Windows.Forms.Padding(90, 0, 0, 0)
        Me.chkSubMenu1.Text = "User Sub Menu "
        Me.chkSubMenu1.Width = 262
        '
        'InputLabel24
        '
        Me.InputLabel24.Name = "InputLabel24"
        Me.InputLabel24.Text = "Sub Menu 1"
        Me.InputLabel24.Width = 87
        '
        'InputComboBox7
        '
        Me.InputComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage1", True))
        Me.InputComboBox7.DisplayMember = "SubId"
        Me.InputComboBox7.Name = "InputComboBox7"
        Me.InputComboBox7.Width = 200
        '
        'InputLabel23
        '
        Me.InputLabel23.Name = "InputLabel23"
        Me.InputLabel23.Text = "Sub Menu 2"
        Me.InputLabel23.Width = 87
        '
        'InputComboBox6
        '
        Me.InputComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage2", True))
        Me.InputComboBox6.DisplayMember = "SubId"
        Me.InputComboBox6.Name = "InputComboBox6"
        Me.InputComboBox6.Width = 200
        '
        'InputLabel22
        '
        Me.InputLabel22.Name = "InputLabel22"
        Me.InputLabel22.Text = "Sub Menu 3"
        Me.InputLabel22.Width = 87
        '
        'InputComboBox5
        '
        Me.InputComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage3", True))
        Me.InputComboBox5.DisplayMember = "SubId"
        Me.InputComboBox5.Name = "InputComboBox5"
        Me.InputComboBox5.Width = 200
        '
        'InputLabel37
        '
        Me.InputLabel37.Name = "InputLabel37"
        Me.InputLabel37.Text = "Sub Menu 4"
        Me.InputLabel37.Width = 87
        '
        'InputComboBox12
        '
        Me.InputComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage4", True))
        Me.InputComboBox12.DisplayMember = "SubId"
        Me.InputComboBox12.Name = "InputComboBox12"
        Me.InputComboBox12.Width = 200
        '
        'InputLabel38
        '
        Me.InputLabel38.Name = "InputLabel38"
        Me.InputLabel38.Text = "Sub Menu 5"
        Me.InputLabel38.Width = 87
        '
        'InputComboBox13
        '
        Me.InputComboBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage5", True))
        Me.InputComboBox13.DisplayMember = "SubId"
        Me.InputComboBox13.Name = "InputComboBox13"
        Me.InputComboBox13.Width = 200
        '
        'InputLabel21
        '
        Me.InputLabel21.Name = "InputLabel21"
        Me.InputLabel21.Text = "Sub Menu 6"
        Me.InputLabel21.Width = 87
        '
        'InputComboBox4
        '
        Me.InputComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage6", True))
        Me.InputComboBox4.DisplayMember = "SubId"
        Me.InputComboBox4.Name = "InputComboBox4"
        Me.InputComboBox4.Width = 200
        '
        'InputGroupHeader1
        '
        Me.InputGroupHeader1.Collapsed = True
        Me.InputGroupHeader1.Collapsible = True
        Me.InputGroupHeader1.Name = "InputGroupHeader1"
        Me.InputGroupHeader1.Text = "Pricing and Cost"
        '
        'lblPriceTwo
        '
        Me.lblPriceTwo.Name = "lblPriceTwo"
        Me.lblPriceTwo.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.lblPriceTwo.Text = "Price &Two:"
        Me.lblPriceTwo.Width = 87
        '
        'numPriceTwo
        '
        Me.numPriceTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceTwo", True))
        Me.numPriceTwo.Format = "N2"
        Me.numPriceTwo.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceTwo.Name = "numPriceTwo"
        Me.numPriceTwo.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.numPriceTwo.Width = 143
        '
        'lblPriceThree
        '
        Me.lblPriceThree.Name = "lblPriceThree"
        Me.lblPriceThree.Text = "P&rice Three:"
        Me.lblPriceThree.Width = 87
        '
        'numPriceThree
        '
        Me.numPriceThree.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceThree", True))
        Me.numPriceThree.Format = "N2"
        Me.numPriceThree.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceThree.Name = "numPriceThree"
        Me.numPriceThree.Width = 143
        '
        'lblPriceFour
        '
        Me.lblPriceFour.Name = "lblPriceFour"
        Me.lblPriceFour.Text = "Price &Four:"
        Me.lblPriceFour.Width = 87
        '
        'numPriceFour
        '
        Me.numPriceFour.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceFour", True))
        Me.numPriceFour.Format = "N2"
        Me.numPriceFour.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceFour.Name = "numPriceFour"
        Me.numPriceFour.Width = 143
        '
        'lblPriceFive
        '
        Me.lblPriceFive.Name = "lblPriceFive"
        Me.lblPriceFive.Text = "Pri&ce Five:"
        Me.lblPriceFive.Width = 87
        '
        'numPriceFive
        '
        Me.numPriceFive.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceFive", True))
        Me.numPriceFive.Format = "N2"
        Me.numPriceFive.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceFive.Name = "numPriceFive"
        Me.numPriceFive.Width = 143
        '
        'lblPriceSix
        '
        Me.lblPriceSix.Name = "lblPriceSix"
        Me.lblPriceSix.Text = "Price &Six:"
        Me.lblPriceSix.Width = 87
        '
        'numPriceSix
        '
        Me.numPriceSix.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.numPriceSix.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceSix", True))
        Me.numPriceSix.Format = "N2"
        Me.numPriceSix.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceSix.Name = "numPriceSix"
        Me.numPriceSix.Width = 143
        '
        'lblPriceSeven
        '
        Me.lblPriceSeven.Name = "lblPriceSeven"
        Me.lblPriceSeven.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.lblPriceSeven.Text = "Price Se&ven:"
        Me.lblPriceSeven.Width = 87
        '
        'numPriceSeven
        '
        Me.numPriceSeven.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceSeven", True))
        Me.numPriceSeven.Format = "N2"
        Me.numPriceSeven.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceSeven.Name = "numPriceSeven"
        Me.numPriceSeven.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.numPriceSeven.Width = 140
        '
        'lblPriceEight
        '
        Me.lblPriceEight.Name = "lblPriceEight"
        Me.lblPriceEight.Text = "Price Ei&ght:"
        Me.lblPriceEight.Width = 87
        '
        'numPriceEight
        '
        Me.numPriceEight.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceEight", True))
        Me.numPriceEight.Format = "N2"
        Me.numPriceEight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceEight.Name = "numPriceEight"
        Me.numPriceEight.Width = 140
        '
        'lblPriceNine
        '
        Me.lblPriceNine.Name = "lblPriceNine"
        Me.lblPriceNine.Text = "Price &Nine:"
        Me.lblPriceNine.Width = 87
        '
        'numPriceNine
        '
        Me.numPriceNine.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceNine", True))
        Me.numPriceNine.Format = "N2"
        Me.numPriceNine.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceNine.Name = "numPriceNine"
        Me.numPriceNine.Width = 140
        '
        'lblPriceTen
        '
        Me.lblPriceTen.Name = "lblPriceTen"
        Me.lblPriceTen.Text = "Price Ten:"
        Me.lblPriceTen.Width = 87
        '
        'numPriceTen
        '
        Me.numPriceTen.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PriceTen", True))
        Me.numPriceTen.Format = "N2"
        Me.numPriceTen.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numPriceTen.Name = "numPriceTen"
        Me.numPriceTen.Width = 140
        '
        'lblCost2
        '
        Me.lblCost2.Name = "lblCost2"
        Me.lblCost2.Text = "Cost2:"
        Me.lblCost2.Width = 87
        '
        'numCost2
        '
        Me.numCost2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Cost2", True))
        Me.numCost2.Format = "N2"
        Me.numCost2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numCost2.Name = "numCost2"
        Me.numCost2.Width = 140
        '
        'MixnMatch
        '
        Me.MixnMatch.Collapsed = True
        Me.MixnMatch.Collapsible = True
        Me.MixnMatch.Name = "MixnMatch"
        Me.MixnMatch.Text = "Mix and Match - Promo"
        '
        'CheckUsePromo
        '
        Me.CheckUsePromo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "UsePromo", True))
        Me.CheckUsePromo.Name = "CheckUsePromo"
        Me.CheckUsePromo.Padding = New System.Windows.Forms.Padding(2, 10, 2, 2)
        Me.CheckUsePromo.Text = "UsePromo"
        Me.CheckUsePromo.Width = 195
        '
        'InputLabel3
        '
        Me.InputLabel3.Name = "InputLabel3"
        Me.InputLabel3.Text = "Promo Price"
        Me.InputLabel3.Width = 89
        '
        'txtPromoPrice
        '
        Me.txtPromoPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromoPrice", True))
        Me.txtPromoPrice.Format = "N2"
        Me.txtPromoPrice.Name = "txtPromoPrice"
        Me.txtPromoPrice.Width = 138
        '
        'InputLabel4
        '
        Me.InputLabel4.Name = "InputLabel4"
        Me.InputLabel4.Text = "Promo Start Date"
        Me.InputLabel4.Width = 89
        '
        'PromoStartDate
        '
        Me.PromoStartDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromoStartDate", True))
        Me.PromoStartDate.Name = "PromoStartDate"
        Me.PromoStartDate.Width = 138
        '
        'InputLabel5
        '
        Me.InputLabel5.Name = "InputLabel5"
        Me.InputLabel5.Text = "Promo StartTime"
        Me.InputLabel5.Width = 89
        '
        'PromoStartTime
        '
        Me.PromoStartTime.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromoStartTime", True))
        Me.PromoStartTime.Name = "PromoStartTime"
        Me.PromoStartTime.Width = 138
        '
        'InputLabel6
        '
        Me.InputLabel6.Name = "InputLabel6"
        Me.InputLabel6.Text = "Promo End Date"
        Me.InputLabel6.Width = 89
        '
        'PromoEndDate
        '
        Me.PromoEndDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromoEndDate", True))
        Me.PromoEndDate.Name = "PromoEndDate"
        Me.PromoEndDate.Width = 138
        '
        'InputLabel7
        '
        Me.InputLabel7.Name = "InputLabel7"
        Me.InputLabel7.Text = "Promo End Time"
        Me.InputLabel7.Width = 89
        '
        'PromoEndTime
        '
        Me.PromoEndTime.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.PromoEndTime.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromoEndTime", True))
        Me.PromoEndTime.Name = "PromoEndTime"
        Me.PromoEndTime.Width = 138
        '
        'CheckUseMixnMatch
        '
        Me.CheckUseMixnMatch.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "UseMixandMatch", True))
        Me.CheckUseMixnMatch.Name = "CheckUseMixnMatch"
        Me.CheckUseMixnMatch.Padding = New System.Windows.Forms.Padding(2, 10, 2, 2)
        Me.CheckUseMixnMatch.Text = "UseMixnMatch"
        Me.CheckUseMixnMatch.Width = 195
        '
        'zzzzzzzzzzzzzzzzzzzz
        '
        Me.zzzzzzzzzzzzzzzzzzzz.Name = "zzzzzzzzzzzzzzzzzzzz"
        Me.zzzzzzzzzzzzzzzzzzzz.Text = "Mix and Match ID"
        Me.zzzzzzzzzzzzzzzzzzzz.Width = 96
        '
        'cmboMixnMatch
        '
        Me.cmboMixnMatch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MixandMatchID", True))
        Me.cmboMixnMatch.DataSource = Me.MixandMatchBindingSource
        Me.cmboMixnMatch.DisplayMember = "Id"
        Me.cmboMixnMatch.Name = "cmboMixnMatch"
        Me.cmboMixnMatch.Width = 134
        '
        'MixandMatchBindingSource
        '
        Me.MixandMatchBindingSource.DataMember = "MixandMatch"
        Me.MixandMatchBindingSource.DataSource = Me.POSDataSet
        '
        'hdrInventory
        '
        Me.hdrInventory.Collapsed = True
        Me.hdrInventory.Collapsible = True
        Me.hdrInventory.Name = "hdrInventory"
        Me.hdrInventory.Text = "&Inventory"
        '
        'InputLabel8
        '
        Me.InputLabel8.Name = "InputLabel8"
        Me.InputLabel8.Text = "Points"
        Me.InputLabel8.Width = 89
        '
        'InputNumericBox1
        '
        Me.InputNumericBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Points", True))
        Me.InputNumericBox1.Name = "InputNumericBox1"
        Me.InputNumericBox1.Width = 134
        '
        'InputGroupHeader2
        '
        Me.InputGroupHeader2.Collapsed = True
        Me.InputGroupHeader2.Collapsible = True
        Me.InputGroupHeader2.Name = "InputGroupHeader2"
        Me.InputGroupHeader2.Text = "Misc Settings"
        '
        'lblIDCategory
        '
        Me.lblIDCategory.Name = "lblIDCategory"
        Me.lblIDCategory.Text = "Price Group:"
        Me.lblIDCategory.Width = 90
        '
        'CmbIDCategory
        '
        Me.CmbIDCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "PriceGroup", True))
        Me.CmbIDCategory.DataSource = Me.PriceGroupBindingSource
        Me.CmbIDCategory.DisplayMember = "Name"
        Me.CmbIDCategory.Name = "CmbIDCategory"
        Me.CmbIDCategory.Width = 143
        '
        'PriceGroupBindingSource
        '
        Me.PriceGroupBindingSource.DataMember = "PriceGroup"
        Me.PriceGroupBindingSource.DataSource = Me.POSDataSetBindingSource
        '
        'POSDataSetBindingSource
        '
        Me.POSDataSetBindingSource.DataSource = Me.POSDataSet
        Me.POSDataSetBindingSource.Position = 0
        '
        'lblMessageID
        '
        Me.lblMessageID.Name = "lblMessageID"
        Me.lblMessageID.Text = "Message ID:"
        Me.lblMessageID.Width = 90
        '
        'CmboMessageID
        '
        Me.CmboMessageID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MessageID", True))
        Me.CmboMessageID.DataSource = Me.ItemMessagesBindingSource
        Me.CmboMessageID.DisplayMember = "IDNumber"
        Me.CmboMessageID.Name = "CmboMessageID"
        Me.CmboMessageID.Width = 143
        '
        'ItemMessagesBindingSource
        '
        Me.ItemMessagesBindingSource.DataMember = "ItemMessages"
        Me.ItemMessagesBindingSource.DataSource = Me.POSDataSet
        '
        'lblMinimumQty
        '
        Me.lblMinimumQty.Name = "lblMinimumQty"
        Me.lblMinimumQty.Text = "Minimum &Qty:"
        Me.lblMinimumQty.Width = 90
        '
        'txtMinimumQty
        '
        Me.txtMinimumQty.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MinimumQty", True))
        Me.txtMinimumQty.Name = "txtMinimumQty"
        Me.txtMinimumQty.Width = 143
        '
        'lblReturnCode
        '
        Me.lblReturnCode.Name = "lblReturnCode"
        Me.lblReturnCode.Text = "Return C&ode CRV:"
        Me.lblReturnCode.Width = 90
        '
        'txtReturnCode
        '
        Me.txtReturnCode.Break = C1.Win.C1InputPanel.BreakType.None
        Me.txtReturnCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "ReturnCode", True))
        Me.txtReturnCode.Name = "txtReturnCode"
        Me.txtReturnCode.Width = 143
        '
        'InputButton2
        '
        Me.InputButton2.Height = 20
        Me.InputButton2.Name = "InputButton2"
        Me.InputButton2.Text = "Browse"
        Me.InputButton2.Width = 59
        '
        'lblNotes
        '
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Text = "Notes:"
        Me.lblNotes.Width = 90
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Notes", True))
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Width = 143
        '
        'lblImagePath
        '
        Me.lblImagePath.Name = "lblImagePath"
        Me.lblImagePath.Text = "Image Path:"
        Me.lblImagePath.Width = 90
        '
        'txtImagePath
        '
        Me.txtImagePath.Break = C1.Win.C1InputPanel.BreakType.None
        Me.txtImagePath.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "ImagePath", True))
        Me.txtImagePath.Name = "txtImagePath"
        Me.txtImagePath.Width = 143
        '
        'InputButton1
        '
        Me.InputButton1.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.InputButton1.Height = 20
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Text = "Browse"
        Me.InputButton1.Width = 59
        '
        'ItemImage
        '
        Me.ItemImage.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.ItemImage.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.InventoryBindingSource, "Image", True))
        Me.ItemImage.Height = 161
        Me.ItemImage.Image = CType(resources.GetObject("ItemImage.Image"), System.Drawing.Image)
        Me.ItemImage.ImageScaling = C1.Win.C1InputPanel.InputImageScaling.Scale
        Me.ItemImage.Name = "ItemImage"
        Me.ItemImage.Width = 173
        '
        'InputGroupHeader3
        '
        Me.InputGroupHeader3.Collapsed = True
        Me.InputGroupHeader3.Collapsible = True
        Me.InputGroupHeader3.Name = "InputGroupHeader3"
        Me.InputGroupHeader3.Text = "MSA"
        '
        'lblPromDescrip
        '
        Me.lblPromDescrip.Name = "lblPromDescrip"
        Me.lblPromDescrip.Text = "Prom Descrip:"
        Me.lblPromDescrip.Width = 87
        '
        'txtPromDescrip
        '
        Me.txtPromDescrip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PromDescrip", True))
        Me.txtPromDescrip.Name = "txtPromDescrip"
        Me.txtPromDescrip.ToolTipText = "Manufacture Promotion Code"
        Me.txtPromDescrip.Width = 200
        '
        'lblUnits
        '
        Me.lblUnits.Name = "lblUnits"
        Me.lblUnits.Text = "Units:"
        Me.lblUnits.Width = 87
        '
        'txtUnits
        '
        Me.txtUnits.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Units", True))
        Me.txtUnits.Name = "txtUnits"
        Me.txtUnits.ToolTipText = "Selling Units Per Carton IE 200"
        Me.txtUnits.Width = 200
        '
        'lblPromotion
        '
        Me.lblPromotion.Name = "lblPromotion"
        Me.lblPromotion.Text = "Promotion:"
        Me.lblPromotion.Width = 87
        '
        'cmboPromotion
        '
        Me.cmboPromotion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Promotion", True))
        Me.cmboPromotion.Items.Add(Me.InputOption1)
        Me.cmboPromotion.Items.Add(Me.InputOption2)
        Me.cmboPromotion.Name = "cmboPromotion"
        Me.cmboPromotion.ToolTipText = "Select Y for Yes and N for No if this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "item is a promotional Product."
        '
        'InputOption1
        '
        Me.InputOption1.Name = "InputOption1"
        Me.InputOption1.Text = "Y"
        '
        'InputOption2
        '
        Me.InputOption2.Name = "InputOption2"
        Me.InputOption2.Text = "N"
        '
        'lblDistributerShip
        '
        Me.lblDistributerShip.Name = "lblDistributerShip"
        Me.lblDistributerShip.Text = "Shipper:"
        Me.lblDistributerShip.Width = 87
        '
        'cmboDistributerShip
        '
        Me.cmboDistributerShip.Items.Add(Me.InputOption3)
        Me.cmboDistributerShip.Items.Add(Me.InputOption4)
        Me.cmboDistributerShip.Items.Add(Me.InputOption5)
        Me.cmboDistributerShip.Name = "cmboDistributerShip"
        Me.cmboDistributerShip.ToolTipText = "Blank= Not a Shipper  S= Shipper  C = Component of Shipper"
        '
        'InputOption3
        '
        Me.InputOption3.Name = "InputOption3"
        '
        'InputOption4
        '
        Me.InputOption4.Name = "InputOption4"
        Me.InputOption4.Text = "S"
        '
        'InputOption5
        '
        Me.InputOption5.Name = "InputOption5"
        Me.InputOption5.Text = "C"
        '
        'InputLabel1
        '
        Me.InputLabel1.Break = C1.Win.C1InputPanel.BreakType.Row
        Me.InputLabel1.Name = "InputLabel1"
        Me.InputLabel1.Text = "Blank= Not a Shipper  S= Shipper  C = Component of Shipper"
        Me.InputLabel1.Width = 296
        '
        'lblMPC
        '
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Text = "MPC:"
        Me.lblMPC.Width = 87
        '
        'txtMPC
        '
        Me.txtMPC.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.txtMPC.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MPC", True))
        Me.txtMPC.Name = "txtMPC"
        Me.txtMPC.ToolTipText = "Manufacture Promotion Code"
        Me.txtMPC.Width = 200
        '
        'lblMeasureCode
        '
        Me.lblMeasureCode.Name = "lblMeasureCode"
        Me.lblMeasureCode.Text = "Measure Code:"
        Me.lblMeasureCode.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.lblMeasureCode.Width = 87
        '
        'txtMeasureCode
        '
        Me.txtMeasureCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MeasureCode", True))
        Me.txtMeasureCode.Name = "txtMeasureCode"
        Me.txtMeasureCode.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.txtMeasureCode.Width = 200
        '
        'lblSKU
        '
        Me.lblSKU.Name = "lblSKU"
        Me.lblSKU.Text = "S&KU:"
        Me.lblSKU.Width = 87
        '
        'txtSKU
        '
        Me.txtSKU.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "SKU", True))
        Me.txtSKU.Name = "txtSKU"
        Me.txtSKU.ToolTipText = "Item UPC or SKU Provided to MSA"
        Me.txtSKU.Width = 200
        '
        'lblMSACatCode
        '
        Me.lblMSACatCode.Name = "lblMSACatCode"
        Me.lblMSACatCode.Text = "MSACat Code:"
        Me.lblMSACatCode.Width = 87
        '
        'txtMSACatCode
        '
        Me.txtMSACatCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "MSACatCode", True))
        Me.txtMSACatCode.Items.Add(Me.InputOption6)
        Me.txtMSACatCode.Items.Add(Me.InputOption7)
        Me.txtMSACatCode.Items.Add(Me.InputOption8)
        Me.txtMSACatCode.Items.Add(Me.InputOption9)
        Me.txtMSACatCode.Items.Add(Me.InputOption10)
        Me.txtMSACatCode.Items.Add(Me.InputOption11)
        Me.txtMSACatCode.Items.Add(Me.InputOption19)
        Me.txtMSACatCode.Name = "txtMSACatCode"
        Me.txtMSACatCode.Width = 201
        '
        'InputOption6
        '
        Me.InputOption6.Name = "InputOption6"
        Me.InputOption6.Text = "003211"
        Me.InputOption6.ToolTipText = "Moist Snuff/Spit Free Tobacco/ Hard Snuff"
        '
        'InputOption7
        '
        Me.InputOption7.Name = "InputOption7"
        Me.InputOption7.Text = "003251"
        Me.InputOption7.ToolTipText = "Cigars (includes Little & Premium Hand Rolled Cigars)"
        '
        'InputOption8
        '
        Me.InputOption8.Name = "InputOption8"
        Me.InputOption8.Text = "003231"
        Me.InputOption8.ToolTipText = "Cigarettes"
        '
        'InputOption9
        '
        Me.InputOption9.Name = "InputOption9"
        Me.InputOption9.Text = "003213"
        Me.InputOption9.ToolTipText = "Dry Snuff (Nasal)"
        '
        'InputOption10
        '
        Me.InputOption10.Name = "InputOption10"
        Me.InputOption10.Text = "003212"
        Me.InputOption10.ToolTipText = "Loose Leaf - Chewing"
        '
        'InputOption11
        '
        Me.InputOption11.Name = "InputOption11"
        Me.InputOption11.Text = "003221"
        Me.InputOption11.ToolTipText = "RYO Tobacco"
        '
        'InputOption19
        '
        Me.InputOption19.Name = "InputOption19"
        Me.InputOption19.Text = "003292"
        Me.InputOption19.ToolTipText = "E-Cigarettes"
        '
        'chkMSA
        '
        Me.chkMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MSA", True))
        Me.chkMSA.Height = 20
        Me.chkMSA.Name = "chkMSA"
        Me.chkMSA.Padding = New System.Windows.Forms.Padding(90, 0, 0, 0)
        Me.chkMSA.Text = "MSA"
        '
        'chkMSA2
        '
        Me.chkMSA2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MSA2", True))
        Me.chkMSA2.Name = "chkMSA2"
        Me.chkMSA2.Padding = New System.Windows.Forms.Padding(90, 0, 0, 0)
        Me.chkMSA2.Text = "MSA2"
        Me.chkMSA2.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        '
        'InputGroupHeader4
        '
        Me.InputGroupHeader4.Collapsed = True
        Me.InputGroupHeader4.Collapsible = True
        Me.InputGroupHeader4.Name = "InputGroupHeader4"
        Me.InputGroupHeader4.Text = "Commission"
        '
        'InputRadioButton1
        '
        Me.InputRadioButton1.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.InputRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "PresetCommission", True))
        Me.InputRadioButton1.Name = "InputRadioButton1"
        Me.InputRadioButton1.Text = "Standard Commision"
        '
        'InputRadioButton2
        '
        Me.InputRadioButton2.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.InputRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "NoCommission", True))
        Me.InputRadioButton2.Name = "InputRadioButton2"
        Me.InputRadioButton2.Text = "No Commission"
        '
        'InputRadioButton3
        '
        Me.InputRadioButton3.Break = C1.Win.C1InputPanel.BreakType.Group
        Me.InputRadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "DifferentCommision", True))
        Me.InputRadioButton3.Name = "InputRadioButton3"
        Me.InputRadioButton3.Text = "Change Commision"
        '
        'InputSeparator1
        '
        Me.InputSeparator1.Name = "InputSeparator1"
        Me.InputSeparator1.Width = 733
        '
        'InputGroupHeader5
        '
        Me.InputGroupHeader5.Collapsed = True
        Me.InputGroupHeader5.Collapsible = True
        Me.InputGroupHeader5.Name = "InputGroupHeader5"
        Me.InputGroupHeader5.Text = "Change Commision"
        '
        'InputLabel9
        '
        Me.InputLabel9.Name = "InputLabel9"
        Me.InputLabel9.Text = "Fixed Amount Commission"
        Me.InputLabel9.Width = 140
        '
        'FixedAmountCommission
        '
        Me.FixedAmountCommission.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "FixedAmountCommission", True))
        Me.FixedAmountCommission.Name = "FixedAmountCommission"
        '
        'InputLabel10
        '
        Me.InputLabel10.Name = "InputLabel10"
        Me.InputLabel10.Text = "Maximum Commision Allowed"
        Me.InputLabel10.Width = 140
        '
        'MaximumCommisionAmount
        '
        Me.MaximumCommisionAmount.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "MaximumCommisionAmount", True))
        Me.MaximumCommisionAmount.Name = "MaximumCommisionAmount"
        '
        'InputLabel11
        '
        Me.InputLabel11.Name = "InputLabel11"
        Me.InputLabel11.Text = "Profit % Commission"
        Me.InputLabel11.Width = 140
        '
        'ProfitPercentCommission
        '
        Me.ProfitPercentCommission.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "ProfitPercentCommission", True))
        Me.ProfitPercentCommission.Name = "ProfitPercentCommission"
        '
        'InputLabel12
        '
        Me.InputLabel12.Name = "InputLabel12"
        Me.InputLabel12.Text = "Sale % Commission"
        Me.InputLabel12.Width = 140
        '
        'SalePercentCommission
        '
        Me.SalePercentCommission.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "SalePercentCommission", True))
        Me.SalePercentCommission.Name = "SalePercentCommission"
        '
        'InputGroupHeader6
        '
        Me.InputGroupHeader6.Collapsed = True
        Me.InputGroupHeader6.Collapsible = True
        Me.InputGroupHeader6.Name = "InputGroupHeader6"
        Me.InputGroupHeader6.Text = "Vender Info"
        '
        'InputLabel13
        '
        Me.InputLabel13.Name = "InputLabel13"
        Me.InputLabel13.Text = "Vender 1"
        Me.InputLabel13.Width = 87
        '
        'InputComboBox1
        '
        Me.InputComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Vendor1", True))
        Me.InputComboBox1.DataSource = Me.VendorName1BindingSource
        Me.InputComboBox1.DisplayMember = "Name"
        Me.InputComboBox1.Name = "InputComboBox1"
        Me.InputComboBox1.Width = 200
        '
        'VendorName1BindingSource
        '
        Me.VendorName1BindingSource.DataMember = "VendorName1"
        Me.VendorName1BindingSource.DataSource = Me.POSDataSet
        '
        'InputLabel14
        '
        Me.InputLabel14.Name = "InputLabel14"
        Me.InputLabel14.Text = "Vender 2"
        Me.InputLabel14.Width = 87
        '
        'InputComboBox2
        '
        Me.InputComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Vendor2", True))
        Me.InputComboBox2.DataSource = Me.VendorName2BindingSource
        Me.InputComboBox2.DisplayMember = "Name"
        Me.InputComboBox2.Name = "InputComboBox2"
        Me.InputComboBox2.Width = 200
        '
        'VendorName2BindingSource
        '
        Me.VendorName2BindingSource.DataMember = "VendorName2"
        Me.VendorName2BindingSource.DataSource = Me.POSDataSet
        '
        'InputLabel15
        '
        Me.InputLabel15.Name = "InputLabel15"
        Me.InputLabel15.Text = "Vender 3"
        Me.InputLabel15.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.InputLabel15.Width = 87
        '
        'InputComboBox3
        '
        Me.InputComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Vendor3", True))
        Me.InputComboBox3.Name = "InputComboBox3"
        Me.InputComboBox3.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.InputComboBox3.Width = 200
        '
        'InputDatePicker1
        '
        Me.InputDatePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InventoryBindingSource, "DateAdded", True))
        Me.InputDatePicker1.Name = "InputDatePicker1"
        '
        'InputGroupHeader8
        '
        Me.InputGroupHeader8.Collapsed = True
        Me.InputGroupHeader8.Collapsible = True
        Me.InputGroupHeader8.Name = "InputGroupHeader8"
        Me.InputGroupHeader8.Text = "Kitchen Display System"
        '
        'InputLabel27
        '
        Me.InputLabel27.Name = "InputLabel27"
        Me.InputLabel27.Text = "Display on KDS"
        Me.InputLabel27.Width = 90
        '
        'InputCheckBox4
        '
        Me.InputCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "KDSShow", True))
        Me.InputCheckBox4.Name = "InputCheckBox4"
        '
        'InputLabel28
        '
        Me.InputLabel28.Name = "InputLabel28"
        Me.InputLabel28.Text = "KDSCategory"
        Me.InputLabel28.Width = 90
        '
        'InputComboBox8
        '
        Me.InputComboBox8.AutoCompleteMode = C1.Win.C1InputPanel.InputAutoCompleteMode.Suggest
        Me.InputComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "KDSCategory", True))
        Me.InputComboBox8.DataSource = New System.Windows.Forms.BindingSource(Me.POSDataSet, "Inventory")
        Me.InputComboBox8.DisplayMember = "KDSCategory"
        Me.InputComboBox8.Name = "InputComboBox8"
        Me.InputComboBox8.Width = 198
        '
        'InputLabel29
        '
        Me.InputLabel29.Name = "InputLabel29"
        Me.InputLabel29.Text = "KDSMonitor"
        Me.InputLabel29.Width = 90
        '
        'InputComboBox9
        '
        Me.InputComboBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "KDSMonitor", True))
        Me.InputComboBox9.DataSource = New System.Windows.Forms.BindingSource(Me.POSDataSet, "Inventory")
        Me.InputComboBox9.DisplayMember = "KDSMonitor"
        Me.InputComboBox9.Name = "InputComboBox9"
        Me.InputComboBox9.Width = 198
        '
        'InputLabel30
        '
        Me.InputLabel30.Name = "InputLabel30"
        Me.InputLabel30.Text = "KDSDescription"
        Me.InputLabel30.Width = 90
        '
        'InputTextBox4
        '
        Me.InputTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "KDSDescription", True))
        Me.InputTextBox4.Name = "InputTextBox4"
        Me.InputTextBox4.Width = 326
        '
        'InputGroupHeader9
        '
        Me.InputGroupHeader9.Collapsed = True
        Me.InputGroupHeader9.Collapsible = True
        Me.InputGroupHeader9.Name = "InputGroupHeader9"
        Me.InputGroupHeader9.Text = "Happy Hour Sales"
        '
        'InputCheckBox5
        '
        Me.InputCheckBox5.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "UseHappyHour", True))
        Me.InputCheckBox5.Name = "InputCheckBox5"
        Me.InputCheckBox5.Text = "Use Happy Hour Sales"
        Me.InputCheckBox5.Width = 128
        '
        'InputLabel31
        '
        Me.InputLabel31.Name = "InputLabel31"
        Me.InputLabel31.Text = "Start Time"
        Me.InputLabel31.Width = 90
        '
        'InputTimePicker1
        '
        Me.InputTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "HappyHourStartTime1", True))
        Me.InputTimePicker1.Name = "InputTimePicker1"
        '
        'InputLabel32
        '
        Me.InputLabel32.Name = "InputLabel32"
        Me.InputLabel32.Text = "End Time"
        Me.InputLabel32.Width = 90
        '
        'InputTimePicker2
        '
        Me.InputTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "HappyHourEndTime1", True))
        Me.InputTimePicker2.Name = "InputTimePicker2"
        '
        'InputCheckBox6
        '
        Me.InputCheckBox6.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Monday", True))
        Me.InputCheckBox6.Name = "InputCheckBox6"
        Me.InputCheckBox6.Text = "Monday"
        Me.InputCheckBox6.Width = 107
        '
        'InputCheckBox7
        '
        Me.InputCheckBox7.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Tuesday", True))
        Me.InputCheckBox7.Name = "InputCheckBox7"
        Me.InputCheckBox7.Text = "Tuesday"
        Me.InputCheckBox7.Width = 107
        '
        'InputCheckBox8
        '
        Me.InputCheckBox8.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Wednesday", True))
        Me.InputCheckBox8.Name = "InputCheckBox8"
        Me.InputCheckBox8.Text = "Wednesday"
        Me.InputCheckBox8.Width = 107
        '
        'InputCheckBox9
        '
        Me.InputCheckBox9.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Thursday", True))
        Me.InputCheckBox9.Name = "InputCheckBox9"
        Me.InputCheckBox9.Text = "Thursday"
        Me.InputCheckBox9.Width = 107
        '
        'InputCheckBox10
        '
        Me.InputCheckBox10.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Friday", True))
        Me.InputCheckBox10.Name = "InputCheckBox10"
        Me.InputCheckBox10.Text = "Friday"
        Me.InputCheckBox10.Width = 107
        '
        'InputCheckBox11
        '
        Me.InputCheckBox11.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Saturday", True))
        Me.InputCheckBox11.Name = "InputCheckBox11"
        Me.InputCheckBox11.Text = "Saturday"
        Me.InputCheckBox11.Width = 107
        '
        'InputCheckBox12
        '
        Me.InputCheckBox12.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InputCheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.InventoryBindingSource, "Sunday", True))
        Me.InputCheckBox12.Name = "InputCheckBox12"
        Me.InputCheckBox12.Text = "Sunday"
        Me.InputCheckBox12.Width = 107
        '
        'InputLabel34
        '
        Me.InputLabel34.Name = "InputLabel34"
        Me.InputLabel34.Text = "Sub Menu 3"
        Me.InputLabel34.Width = 87
        '
        'InputComboBox10
        '
        Me.InputComboBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage3", True))
        Me.InputComboBox10.DisplayMember = "SubId"
        Me.InputComboBox10.Name = "InputComboBox10"
        Me.InputComboBox10.Width = 200
        '
        'InputLabel36
        '
        Me.InputLabel36.Name = "InputLabel36"
        Me.InputLabel36.Text = "Sub Menu 4"
        Me.InputLabel36.Width = 87
        '
        'InputComboBox11
        '
        Me.InputComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "SubMenuPage4", True))
        Me.InputComboBox11.DisplayMember = "SubId"
        Me.InputComboBox11.Name = "InputComboBox11"
        Me.InputComboBox11.Width = 200
        '
        'LotMatrixBindingSource
        '
        Me.LotMatrixBindingSource.DataMember = "LotMatrix"
        Me.LotMatrixBindingSource.DataSource = Me.POSDataSet
        '
        'SerialBindingSource
        '
        Me.SerialBindingSource.DataMember = "Serial"
        Me.SerialBindingSource.DataSource = Me.POSDataSet
        '
        'KitDisplayBindingSource
        '
        Me.KitDisplayBindingSource.DataMember = "KitDisplay"
        Me.KitDisplayBindingSource.DataSource = Me.POSDataSet
        '
        'GroupAlternate
        '
        Me.GroupAlternate.Controls.Add(Me.Button3)
        Me.GroupAlternate.Controls.Add(Me.Button4)
        Me.GroupAlternate.Controls.Add(Me.txtAltUpc)
        Me.GroupAlternate.Controls.Add(Me.Label6)
        Me.GroupAlternate.Location = New System.Drawing.Point(190, 216)
        Me.GroupAlternate.Name = "GroupAlternate"
        Me.GroupAlternate.Size = New System.Drawing.Size(272, 131)
        Me.GroupAlternate.TabIndex = 8
        Me.GroupAlternate.Text = "Add Alternate UPC Code"
        Me.GroupAlternate.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(22, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 26)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(168, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(87, 26)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtAltUpc
        '
        Me.txtAltUpc.Location = New System.Drawing.Point(22, 48)
        Me.txtAltUpc.Name = "txtAltUpc"
        Me.txtAltUpc.Size = New System.Drawing.Size(233, 20)
        Me.txtAltUpc.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "UPC Code"
        '
        'AlternateSKUBindingSource
        '
        Me.AlternateSKUBindingSource.DataMember = "AlternateSKU"
        Me.AlternateSKUBindingSource.DataSource = Me.POSDataSet
        '
        'GroupCase
        '
        Me.GroupCase.Controls.Add(Me.Button2)
        Me.GroupCase.Controls.Add(Me.Button1)
        Me.GroupCase.Controls.Add(Me.txtQty)
        Me.GroupCase.Controls.Add(Me.Label5)
        Me.GroupCase.Controls.Add(Me.txtCaseUPCCode)
        Me.GroupCase.Controls.Add(Me.Label3)
        Me.GroupCase.Location = New System.Drawing.Point(159, 154)
        Me.GroupCase.Name = "GroupCase"
        Me.GroupCase.Size = New System.Drawing.Size(272, 195)
        Me.GroupCase.TabIndex = 7
        Me.GroupCase.Text = "Add Case UPC"
        Me.GroupCase.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(22, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 26)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(168, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 26)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(22, 110)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(233, 20)
        Me.txtQty.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Qty"
        '
        'txtCaseUPCCode
        '
        Me.txtCaseUPCCode.Location = New System.Drawing.Point(22, 48)
        Me.txtCaseUPCCode.Name = "txtCaseUPCCode"
        Me.txtCaseUPCCode.Size = New System.Drawing.Size(233, 20)
        Me.txtCaseUPCCode.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "UPC Code"
        '
        'CaseSkuBindingSource
        '
        Me.CaseSkuBindingSource.DataMember = "CaseSku"
        Me.CaseSkuBindingSource.DataSource = Me.POSDataSet
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'InputOption12
        '
        Me.InputOption12.Name = "InputOption12"
        Me.InputOption12.Text = "Monitor1"
        '
        'InputOption13
        '
        Me.InputOption13.Name = "InputOption13"
        Me.InputOption13.Text = "Monitor2"
        '
        'InputOption14
        '
        Me.InputOption14.Name = "InputOption14"
        Me.InputOption14.Text = "Monitor3"
        '
        'InputOption15
        '
        Me.InputOption15.Name = "InputOption15"
        Me.InputOption15.Text = "Monitor4"
        '
        'InputOption16
        '
        Me.InputOption16.Name = "InputOption16"
        Me.InputOption16.Text = "Monitor5"
        '
        'InputOption17
        '
        Me.InputOption17.Name = "InputOption17"
        Me.InputOption17.Text = "Monitor6"
        '
        'InputOption18
        '
        Me.InputOption18.Name = "InputOption18"
        Me.InputOption18.Text = "Monitor7"
        '
        'SubMenuBindingSource
        '
        Me.SubMenuBindingSource.DataMember = "SubMenu"
        Me.SubMenuBindingSource.DataSource = Me.POSDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'ItemMessagesTableAdapter
        '
        Me.ItemMessagesTableAdapter.ClearBeforeFill = True
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'MixandMatchTableAdapter
        '
        Me.MixandMatchTableAdapter.ClearBeforeFill = True
        '
        'ItemTypeTableAdapter
        '
        Me.ItemTypeTableAdapter.ClearBeforeFill = True
        '
        'LotMatrixTableAdapter
        '
        Me.LotMatrixTableAdapter.ClearBeforeFill = True
        '
        'SerialTableAdapter
        '
        Me.SerialTableAdapter.ClearBeforeFill = True
        '
        'PriceGroupTableAdapter
        '
        Me.PriceGroupTableAdapter.ClearBeforeFill = True
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'KitDisplayTableAdapter
        '
        Me.KitDisplayTableAdapter.ClearBeforeFill = True
        '
        'AlternateSKUTableAdapter
        '
        Me.AlternateSKUTableAdapter.ClearBeforeFill = True
        '
        'SubMenuTableAdapter
        '
        Me.SubMenuTableAdapter.ClearBeforeFill = True
        '
        'VendorName1TableAdapter
        '
        Me.VendorName1TableAdapter.ClearBeforeFill = True
        '
        'VendorName2TableAdapter
        '
        Me.VendorName2TableAdapter.ClearBeforeFill = True
        '
        'CaseSkuTableAdapter
        '
        Me.CaseSkuTableAdapter.ClearBeforeFill = True
        '
        'C1TrueDBGrid8
        '
        Me.C1TrueDBGrid8.AlternatingRows = True
        Me.C1TrueDBGrid8.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid8.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid8.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid8.CaptionHeight = 20
        Me.C1TrueDBGrid8.DataSource = Me.LotMatrixBindingSource
        Me.C1TrueDBGrid8.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid8.ExtendRightColumn = True
        Me.C1TrueDBGrid8.FilterBar = True
        Me.C1TrueDBGrid8.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid8.Images.Add(CType(resources.GetObject("C1TrueDBGrid8.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid8.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid8.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid8.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid8.Name = "C1TrueDBGrid8"
        Me.C1TrueDBGrid8.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid8.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid8.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid8.RecordSelectors = False
        Me.C1TrueDBGrid8.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid8.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid8.RowHeight = 35
        Me.C1TrueDBGrid8.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid8.Size = New System.Drawing.Size(845, 522)
        Me.C1TrueDBGrid8.TabIndex = 18
        Me.C1TrueDBGrid8.Text = "C1TrueDBGrid8"
        Me.C1TrueDBGrid8.PropBag = resources.GetString("C1TrueDBGrid8.PropBag")
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowDelete = True
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.SerialBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RecordSelectors = False
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(845, 522)
        Me.C1TrueDBGrid1.TabIndex = 19
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.cmdUpdateSerial)
        Me.Panel2.Controls.Add(Me.cmdAddSerial)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(845, 45)
        Me.Panel2.TabIndex = 20
        '
        'cmdUpdateSerial
        '
        Me.cmdUpdateSerial.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdUpdateSerial.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdUpdateSerial.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdUpdateSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateSerial.Image = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdUpdateSerial.Location = New System.Drawing.Point(113, 0)
        Me.cmdUpdateSerial.Name = "cmdUpdateSerial"
        Me.cmdUpdateSerial.Size = New System.Drawing.Size(113, 45)
        Me.cmdUpdateSerial.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdUpdateSerial.TabIndex = 12
        Me.cmdUpdateSerial.Text = "Update Table"
        '
        'cmdAddSerial
        '
        Me.cmdAddSerial.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddSerial.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdAddSerial.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddSerial.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdAddSerial.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddSerial.Name = "cmdAddSerial"
        Me.cmdAddSerial.Size = New System.Drawing.Size(113, 45)
        Me.cmdAddSerial.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdAddSerial.TabIndex = 11
        Me.cmdAddSerial.Text = "Add"
        '
        'C1TrueDBGrid5
        '
        Me.C1TrueDBGrid5.AllowAddNew = True
        Me.C1TrueDBGrid5.AllowDelete = True
        Me.C1TrueDBGrid5.AlternatingRows = True
        Me.C1TrueDBGrid5.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid5.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid5.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid5.CaptionHeight = 20
        Me.C1TrueDBGrid5.DataSource = Me.KitDisplayBindingSource
        Me.C1TrueDBGrid5.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid5.ExtendRightColumn = True
        Me.C1TrueDBGrid5.FilterBar = True
        Me.C1TrueDBGrid5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid5.Images.Add(CType(resources.GetObject("C1TrueDBGrid5.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid5.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid5.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid5.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid5.Name = "C1TrueDBGrid5"
        Me.C1TrueDBGrid5.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid5.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid5.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid5.RecordSelectors = False
        Me.C1TrueDBGrid5.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid5.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid5.RowHeight = 35
        Me.C1TrueDBGrid5.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid5.Size = New System.Drawing.Size(839, 493)
        Me.C1TrueDBGrid5.TabIndex = 20
        Me.C1TrueDBGrid5.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid5.PropBag = resources.GetString("C1TrueDBGrid5.PropBag")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.ButtonX1)
        Me.Panel3.Controls.Add(Me.ButtonX2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(839, 45)
        Me.Panel3.TabIndex = 21
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = Global.CalneLix.My.Resources.Resources.Save
        Me.ButtonX1.Location = New System.Drawing.Point(113, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(113, 45)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 12
        Me.ButtonX1.Text = "Update Table"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(113, 45)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX2.TabIndex = 11
        Me.ButtonX2.Text = "Add"
        '
        'C1TrueDBGrid6
        '
        Me.C1TrueDBGrid6.AllowAddNew = True
        Me.C1TrueDBGrid6.AllowDelete = True
        Me.C1TrueDBGrid6.AlternatingRows = True
        Me.C1TrueDBGrid6.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid6.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid6.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid6.CaptionHeight = 20
        Me.C1TrueDBGrid6.DataSource = Me.AlternateSKUBindingSource
        Me.C1TrueDBGrid6.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid6.ExtendRightColumn = True
        Me.C1TrueDBGrid6.FilterBar = True
        Me.C1TrueDBGrid6.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid6.Images.Add(CType(resources.GetObject("C1TrueDBGrid6.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid6.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid6.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid6.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid6.Name = "C1TrueDBGrid6"
        Me.C1TrueDBGrid6.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid6.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid6.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid6.RecordSelectors = False
        Me.C1TrueDBGrid6.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid6.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid6.RowHeight = 35
        Me.C1TrueDBGrid6.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid6.Size = New System.Drawing.Size(845, 522)
        Me.C1TrueDBGrid6.TabIndex = 21
        Me.C1TrueDBGrid6.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid6.PropBag = resources.GetString("C1TrueDBGrid6.PropBag")
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.cmdDelAltSKU)
        Me.Panel4.Controls.Add(Me.cmdSkuupdate)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(845, 45)
        Me.Panel4.TabIndex = 22
        '
        'cmdDelAltSKU
        '
        Me.cmdDelAltSKU.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelAltSKU.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdDelAltSKU.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDelAltSKU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelAltSKU.Image = Global.CalneLix.My.Resources.Resources.Delete
        Me.cmdDelAltSKU.Location = New System.Drawing.Point(113, 0)
        Me.cmdDelAltSKU.Name = "cmdDelAltSKU"
        Me.cmdDelAltSKU.Size = New System.Drawing.Size(113, 45)
        Me.cmdDelAltSKU.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdDelAltSKU.TabIndex = 12
        Me.cmdDelAltSKU.Text = "Delete Item"
        '
        'cmdSkuupdate
        '
        Me.cmdSkuupdate.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSkuupdate.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdSkuupdate.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSkuupdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSkuupdate.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdSkuupdate.Location = New System.Drawing.Point(0, 0)
        Me.cmdSkuupdate.Name = "cmdSkuupdate"
        Me.cmdSkuupdate.Size = New System.Drawing.Size(113, 45)
        Me.cmdSkuupdate.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdSkuupdate.TabIndex = 11
        Me.cmdSkuupdate.Text = "Add"
        '
        'C1TrueDBGrid7
        '
        Me.C1TrueDBGrid7.AllowAddNew = True
        Me.C1TrueDBGrid7.AllowDelete = True
        Me.C1TrueDBGrid7.AlternatingRows = True
        Me.C1TrueDBGrid7.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid7.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid7.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid7.CaptionHeight = 20
        Me.C1TrueDBGrid7.DataSource = Me.CaseSkuBindingSource
        Me.C1TrueDBGrid7.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid7.ExtendRightColumn = True
        Me.C1TrueDBGrid7.FilterBar = True
        Me.C1TrueDBGrid7.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid7.Images.Add(CType(resources.GetObject("C1TrueDBGrid7.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid7.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid7.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid7.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid7.Name = "C1TrueDBGrid7"
        Me.C1TrueDBGrid7.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid7.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid7.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid7.RecordSelectors = False
        Me.C1TrueDBGrid7.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid7.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid7.RowHeight = 35
        Me.C1TrueDBGrid7.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid7.Size = New System.Drawing.Size(845, 522)
        Me.C1TrueDBGrid7.TabIndex = 22
        Me.C1TrueDBGrid7.Text = "C1TrueDBGrid4"
        Me.C1TrueDBGrid7.PropBag = resources.GetString("C1TrueDBGrid7.PropBag")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.cmdCaseAdd)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(845, 45)
        Me.Panel5.TabIndex = 23
        '
        'cmdCaseAdd
        '
        Me.cmdCaseAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCaseAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCaseAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdCaseAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCaseAdd.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdCaseAdd.Location = New System.Drawing.Point(0, 0)
        Me.cmdCaseAdd.Name = "cmdCaseAdd"
        Me.cmdCaseAdd.Size = New System.Drawing.Size(113, 45)
        Me.cmdCaseAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdCaseAdd.TabIndex = 11
        Me.cmdCaseAdd.Text = "Add"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel12.Controls.Add(Me.lblHeader)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(851, 93)
        Me.Panel12.TabIndex = 21
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(22, 28)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(249, 46)
        Me.lblHeader.TabIndex = 2
        Me.lblHeader.Text = "Inventory Input"
        Me.lblHeader.UseMnemonic = False
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.TabInventoryInput)
        Me.C1DockingTab1.Controls.Add(Me.TabLotMatrix)
        Me.C1DockingTab1.Controls.Add(Me.TabSerial)
        Me.C1DockingTab1.Controls.Add(Me.TabKit)
        Me.C1DockingTab1.Controls.Add(Me.TabAltSku)
        Me.C1DockingTab1.Controls.Add(Me.TabCaseSku)
        Me.C1DockingTab1.Controls.Add(Me.TabVendor)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 123)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(851, 596)
        Me.C1DockingTab1.TabIndex = 22
        Me.C1DockingTab1.TabLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1DockingTab1.TabsCanFocus = False
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.Classic
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.System
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.System
        '
        'TabInventoryInput
        '
        Me.TabInventoryInput.BackColor = System.Drawing.Color.White
        Me.TabInventoryInput.Controls.Add(Me.Panel8)
        Me.TabInventoryInput.Controls.Add(Me.C1InputPanel1)
        Me.TabInventoryInput.Location = New System.Drawing.Point(2, 25)
        Me.TabInventoryInput.Name = "TabInventoryInput"
        Me.TabInventoryInput.Size = New System.Drawing.Size(845, 567)
        Me.TabInventoryInput.TabIndex = 0
        Me.TabInventoryInput.Text = "Inventory Input"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.MetroNavigation1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(845, 56)
        Me.Panel8.TabIndex = 1
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(845, 53)
        Me.MetroNavigation1.TabIndex = 0
        '
        'TabLotMatrix
        '
        Me.TabLotMatrix.Controls.Add(Me.C1TrueDBGrid8)
        Me.TabLotMatrix.Controls.Add(Me.Panel1)
        Me.TabLotMatrix.Location = New System.Drawing.Point(2, 25)
        Me.TabLotMatrix.Name = "TabLotMatrix"
        Me.TabLotMatrix.Size = New System.Drawing.Size(845, 567)
        Me.TabLotMatrix.TabIndex = 1
        Me.TabLotMatrix.Text = "Lot Matrix"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdupdateMatrix)
        Me.Panel1.Controls.Add(Me.cmdAddLotMatrix)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(845, 45)
        Me.Panel1.TabIndex = 19
        '
        'cmdupdateMatrix
        '
        Me.cmdupdateMatrix.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdupdateMatrix.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdupdateMatrix.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdupdateMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdupdateMatrix.Image = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdupdateMatrix.Location = New System.Drawing.Point(113, 0)
        Me.cmdupdateMatrix.Name = "cmdupdateMatrix"
        Me.cmdupdateMatrix.Size = New System.Drawing.Size(113, 45)
        Me.cmdupdateMatrix.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdupdateMatrix.TabIndex = 12
        Me.cmdupdateMatrix.Text = "Update Table"
        '
        'cmdAddLotMatrix
        '
        Me.cmdAddLotMatrix.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddLotMatrix.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdAddLotMatrix.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddLotMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddLotMatrix.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdAddLotMatrix.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddLotMatrix.Name = "cmdAddLotMatrix"
        Me.cmdAddLotMatrix.Size = New System.Drawing.Size(113, 45)
        Me.cmdAddLotMatrix.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdAddLotMatrix.TabIndex = 11
        Me.cmdAddLotMatrix.Text = "Add"
        '
        'TabSerial
        '
        Me.TabSerial.Controls.Add(Me.C1TrueDBGrid1)
        Me.TabSerial.Controls.Add(Me.Panel2)
        Me.TabSerial.Location = New System.Drawing.Point(2, 25)
        Me.TabSerial.Name = "TabSerial"
        Me.TabSerial.Size = New System.Drawing.Size(845, 567)
        Me.TabSerial.TabIndex = 2
        Me.TabSerial.Text = "Serial Number"
        '
        'TabKit
        '
        Me.TabKit.Controls.Add(Me.C1DockingTab2)
        Me.TabKit.Location = New System.Drawing.Point(2, 25)
        Me.TabKit.Name = "TabKit"
        Me.TabKit.Size = New System.Drawing.Size(845, 567)
        Me.TabKit.TabIndex = 3
        Me.TabKit.Text = "Kit's"
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.Controls.Add(Me.TabKitMain)
        Me.C1DockingTab2.Controls.Add(Me.TabKitAddItem)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.Size = New System.Drawing.Size(845, 567)
        Me.C1DockingTab2.TabIndex = 22
        Me.C1DockingTab2.TabStyle = C1.Win.C1Command.TabStyleEnum.Classic
        Me.C1DockingTab2.VisualStyleBase = C1.Win.C1Command.VisualStyle.System
        '
        'TabKitMain
        '
        Me.TabKitMain.Controls.Add(Me.C1TrueDBGrid5)
        Me.TabKitMain.Controls.Add(Me.Panel3)
        Me.TabKitMain.Location = New System.Drawing.Point(2, 25)
        Me.TabKitMain.Name = "TabKitMain"
        Me.TabKitMain.Size = New System.Drawing.Size(839, 538)
        Me.TabKitMain.TabIndex = 0
        Me.TabKitMain.Text = "Kit Main"
        '
        'TabKitAddItem
        '
        Me.TabKitAddItem.BackColor = System.Drawing.Color.White
        Me.TabKitAddItem.Controls.Add(Me.Label2)
        Me.TabKitAddItem.Controls.Add(Me.Panel7)
        Me.TabKitAddItem.Controls.Add(Me.grpserial)
        Me.TabKitAddItem.Controls.Add(Me.txtAddKit)
        Me.TabKitAddItem.Location = New System.Drawing.Point(2, 25)
        Me.TabKitAddItem.Name = "TabKitAddItem"
        Me.TabKitAddItem.Size = New System.Drawing.Size(839, 538)
        Me.TabKitAddItem.TabIndex = 1
        Me.TabKitAddItem.Text = "Kit Add Item"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(25, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 19)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Enter Quantity for this item"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.cmdReturnKit)
        Me.Panel7.Controls.Add(Me.cmdKitAdd)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(839, 45)
        Me.Panel7.TabIndex = 22
        '
        'cmdReturnKit
        '
        Me.cmdReturnKit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturnKit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdReturnKit.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturnKit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturnKit.Image = Global.CalneLix.My.Resources.Resources.nav_left1
        Me.cmdReturnKit.Location = New System.Drawing.Point(113, 0)
        Me.cmdReturnKit.Name = "cmdReturnKit"
        Me.cmdReturnKit.Size = New System.Drawing.Size(113, 45)
        Me.cmdReturnKit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdReturnKit.TabIndex = 12
        Me.cmdReturnKit.Text = "Return"
        '
        'cmdKitAdd
        '
        Me.cmdKitAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdKitAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdKitAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdKitAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKitAdd.Image = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdKitAdd.Location = New System.Drawing.Point(0, 0)
        Me.cmdKitAdd.Name = "cmdKitAdd"
        Me.cmdKitAdd.Size = New System.Drawing.Size(113, 45)
        Me.cmdKitAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdKitAdd.TabIndex = 11
        Me.cmdKitAdd.Text = "Add"
        '
        'grpserial
        '
        Me.grpserial.Controls.Add(Me.cmboSerial)
        Me.grpserial.Location = New System.Drawing.Point(26, 135)
        Me.grpserial.Name = "grpserial"
        Me.grpserial.Size = New System.Drawing.Size(360, 57)
        Me.grpserial.TabIndex = 9
        Me.grpserial.TabStop = False
        Me.grpserial.Text = "Serial"
        Me.grpserial.Visible = False
        '
        'cmboSerial
        '
        Me.cmboSerial.DataSource = Me.SerialBindingSource
        Me.cmboSerial.DisplayMember = "SerialID"
        Me.cmboSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboSerial.FormattingEnabled = True
        Me.cmboSerial.Location = New System.Drawing.Point(6, 14)
        Me.cmboSerial.Name = "cmboSerial"
        Me.cmboSerial.Size = New System.Drawing.Size(348, 37)
        Me.cmboSerial.TabIndex = 2
        '
        'txtAddKit
        '
        Me.txtAddKit.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddKit.Location = New System.Drawing.Point(26, 80)
        Me.txtAddKit.Name = "txtAddKit"
        Me.txtAddKit.Size = New System.Drawing.Size(351, 49)
        Me.txtAddKit.TabIndex = 5
        Me.txtAddKit.Tag = Nothing
        '
        'TabAltSku
        '
        Me.TabAltSku.Controls.Add(Me.GroupAlternate)
        Me.TabAltSku.Controls.Add(Me.C1TrueDBGrid6)
        Me.TabAltSku.Controls.Add(Me.Panel4)
        Me.TabAltSku.Location = New System.Drawing.Point(2, 25)
        Me.TabAltSku.Name = "TabAltSku"
        Me.TabAltSku.Size = New System.Drawing.Size(845, 567)
        Me.TabAltSku.TabIndex = 4
        Me.TabAltSku.Text = "Alternate SKU"
        '
        'TabCaseSku
        '
        Me.TabCaseSku.Controls.Add(Me.GroupCase)
        Me.TabCaseSku.Controls.Add(Me.C1TrueDBGrid7)
        Me.TabCaseSku.Controls.Add(Me.Panel5)
        Me.TabCaseSku.Location = New System.Drawing.Point(2, 25)
        Me.TabCaseSku.Name = "TabCaseSku"
        Me.TabCaseSku.Size = New System.Drawing.Size(845, 567)
        Me.TabCaseSku.TabIndex = 5
        Me.TabCaseSku.Text = "Case SKU"
        '
        'TabVendor
        '
        Me.TabVendor.Location = New System.Drawing.Point(2, 25)
        Me.TabVendor.Name = "TabVendor"
        Me.TabVendor.Size = New System.Drawing.Size(845, 567)
        Me.TabVendor.TabIndex = 6
        Me.TabVendor.Text = "Vendor"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblVendor)
        Me.Panel6.Controls.Add(Me.lblCaseSKU)
        Me.Panel6.Controls.Add(Me.lblAltSKU)
        Me.Panel6.Controls.Add(Me.lblKit)
        Me.Panel6.Controls.Add(Me.lblSerial)
        Me.Panel6.Controls.Add(Me.lblLotMatrix)
        Me.Panel6.Controls.Add(Me.lblInventory)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 93)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(851, 30)
        Me.Panel6.TabIndex = 23
        '
        'lblVendor
        '
        Me.lblVendor.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblVendor.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblVendor.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblVendor.Location = New System.Drawing.Point(688, 0)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(90, 30)
        Me.lblVendor.Style = MetroFramework.MetroColorStyle.White
        Me.lblVendor.TabIndex = 6
        Me.lblVendor.Text = "Vendor"
        Me.lblVendor.UseMnemonic = False
        Me.lblVendor.UseStyleColors = True
        '
        'lblCaseSKU
        '
        Me.lblCaseSKU.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblCaseSKU.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblCaseSKU.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblCaseSKU.Location = New System.Drawing.Point(589, 0)
        Me.lblCaseSKU.Name = "lblCaseSKU"
        Me.lblCaseSKU.Size = New System.Drawing.Size(99, 30)
        Me.lblCaseSKU.Style = MetroFramework.MetroColorStyle.White
        Me.lblCaseSKU.TabIndex = 5
        Me.lblCaseSKU.Text = "Case Sku"
        Me.lblCaseSKU.UseMnemonic = False
        Me.lblCaseSKU.UseStyleColors = True
        '
        'lblAltSKU
        '
        Me.lblAltSKU.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblAltSKU.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblAltSKU.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblAltSKU.Location = New System.Drawing.Point(449, 0)
        Me.lblAltSKU.Name = "lblAltSKU"
        Me.lblAltSKU.Size = New System.Drawing.Size(140, 30)
        Me.lblAltSKU.Style = MetroFramework.MetroColorStyle.White
        Me.lblAltSKU.TabIndex = 4
        Me.lblAltSKU.Text = "Alternate SKU"
        Me.lblAltSKU.UseMnemonic = False
        Me.lblAltSKU.UseStyleColors = True
        '
        'lblKit
        '
        Me.lblKit.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblKit.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblKit.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblKit.Location = New System.Drawing.Point(394, 0)
        Me.lblKit.Name = "lblKit"
        Me.lblKit.Size = New System.Drawing.Size(55, 30)
        Me.lblKit.Style = MetroFramework.MetroColorStyle.White
        Me.lblKit.TabIndex = 3
        Me.lblKit.Text = "Kit's"
        Me.lblKit.UseMnemonic = False
        Me.lblKit.UseStyleColors = True
        '
        'lblSerial
        '
        Me.lblSerial.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblSerial.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblSerial.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblSerial.Location = New System.Drawing.Point(255, 0)
        Me.lblSerial.Name = "lblSerial"
        Me.lblSerial.Size = New System.Drawing.Size(139, 30)
        Me.lblSerial.Style = MetroFramework.MetroColorStyle.White
        Me.lblSerial.TabIndex = 2
        Me.lblSerial.Text = "Serial Number"
        Me.lblSerial.UseMnemonic = False
        Me.lblSerial.UseStyleColors = True
        '
        'lblLotMatrix
        '
        Me.lblLotMatrix.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLotMatrix.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblLotMatrix.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblLotMatrix.Location = New System.Drawing.Point(154, 0)
        Me.lblLotMatrix.Name = "lblLotMatrix"
        Me.lblLotMatrix.Size = New System.Drawing.Size(101, 30)
        Me.lblLotMatrix.Style = MetroFramework.MetroColorStyle.White
        Me.lblLotMatrix.TabIndex = 1
        Me.lblLotMatrix.Text = "Lot Matrix"
        Me.lblLotMatrix.UseMnemonic = False
        Me.lblLotMatrix.UseStyleColors = True
        '
        'lblInventory
        '
        Me.lblInventory.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblInventory.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblInventory.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.lblInventory.Location = New System.Drawing.Point(0, 0)
        Me.lblInventory.Name = "lblInventory"
        Me.lblInventory.Size = New System.Drawing.Size(154, 30)
        Me.lblInventory.Style = MetroFramework.MetroColorStyle.Silver
        Me.lblInventory.TabIndex = 0
        Me.lblInventory.Text = "Inventory Input"
        Me.lblInventory.UseMnemonic = False
        Me.lblInventory.UseStyleColors = True
        '
        'frmInventoryInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(851, 719)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel12)
        Me.KeyPreview = True
        Me.Name = "frmInventoryInput"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MixandMatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorName1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorName2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotMatrixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitDisplayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupAlternate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupAlternate.ResumeLayout(False)
        Me.GroupAlternate.PerformLayout()
        CType(Me.AlternateSKUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupCase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupCase.ResumeLayout(False)
        Me.GroupCase.PerformLayout()
        CType(Me.CaseSkuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.TabInventoryInput.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabLotMatrix.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabSerial.ResumeLayout(False)
        Me.TabKit.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.TabKitMain.ResumeLayout(False)
        Me.TabKitAddItem.ResumeLayout(False)
        Me.TabKitAddItem.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.grpserial.ResumeLayout(False)
        CType(Me.txtAddKit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAltSku.ResumeLayout(False)
        Me.TabCaseSku.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
