Partial Class frmCustomerInput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerInput))
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet
        Me.hdrCustomers = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblCustomerID = New C1.Win.C1InputPanel.InputLabel
        Me.numCustomerID = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblCustomerNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtCustomerNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCompanyName = New C1.Win.C1InputPanel.InputLabel
        Me.txtCompanyName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFirstName = New C1.Win.C1InputPanel.InputLabel
        Me.txtFirstName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMiddleName = New C1.Win.C1InputPanel.InputLabel
        Me.txtMiddleName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblLastName = New C1.Win.C1InputPanel.InputLabel
        Me.txtLastName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblNote = New C1.Win.C1InputPanel.InputLabel
        Me.txtNote = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContact = New C1.Win.C1InputPanel.InputLabel
        Me.txtCONTACT = New C1.Win.C1InputPanel.InputTextBox
        Me.lblPhone = New C1.Win.C1InputPanel.InputLabel
        Me.txtpHONE = New C1.Win.C1InputPanel.InputMaskedTextBox
        Me.lblWorkphone = New C1.Win.C1InputPanel.InputLabel
        Me.txtWorkphone = New C1.Win.C1InputPanel.InputMaskedTextBox
        Me.lblFax = New C1.Win.C1InputPanel.InputLabel
        Me.TXTFAX = New C1.Win.C1InputPanel.InputMaskedTextBox
        Me.InputLabel5 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox2 = New C1.Win.C1InputPanel.InputTextBox
        Me.chkBuyDown = New C1.Win.C1InputPanel.InputCheckBox
        Me.InputLabel4 = New C1.Win.C1InputPanel.InputLabel
        Me.InputLabel6 = New C1.Win.C1InputPanel.InputLabel
        Me.InputTextBox1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblEmail = New C1.Win.C1InputPanel.InputLabel
        Me.txtEmail = New C1.Win.C1InputPanel.InputTextBox
        Me.chkTALLEBEX = New C1.Win.C1InputPanel.InputCheckBox
        Me.grpBillingShipping = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblStreetBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtStreetBill = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCityBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtCityBill = New C1.Win.C1InputPanel.InputTextBox
        Me.lblStateBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtStateBill = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCodeBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCodeBill = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCountyBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtCountyBill = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCountryBill = New C1.Win.C1InputPanel.InputLabel
        Me.txtCountryBill = New C1.Win.C1InputPanel.InputTextBox
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton
        Me.lblNameShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtNameShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblStreetShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtStreetShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCityShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtCityShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblStateShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtStateShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCodeShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCodeShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCountyShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtCountyShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCountryShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtCountryShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblAttentionShip = New C1.Win.C1InputPanel.InputLabel
        Me.txtAttentionShip = New C1.Win.C1InputPanel.InputTextBox
        Me.lblshiptonumber = New C1.Win.C1InputPanel.InputLabel
        Me.numshiptonumber = New C1.Win.C1InputPanel.InputNumericBox
        Me.GRPFinancial = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblPriceLevel = New C1.Win.C1InputPanel.InputLabel
        Me.txtPriceLevel = New C1.Win.C1InputPanel.InputComboBox
        Me.InputOption1 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption2 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption3 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption4 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption5 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption6 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption7 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption8 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption9 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption10 = New C1.Win.C1InputPanel.InputOption
        Me.lblCreditLimit = New C1.Win.C1InputPanel.InputLabel
        Me.numCreditLimit = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblStateLicense = New C1.Win.C1InputPanel.InputLabel
        Me.txtStateLicense = New C1.Win.C1InputPanel.InputTextBox
        Me.lblTobaccoLicense = New C1.Win.C1InputPanel.InputLabel
        Me.txtTobaccoLicense = New C1.Win.C1InputPanel.InputTextBox
        Me.lblShip = New C1.Win.C1InputPanel.InputLabel
        Me.cmboShip = New C1.Win.C1InputPanel.InputComboBox
        Me.InputOption11 = New C1.Win.C1InputPanel.InputOption
        Me.ShipPayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InputOption12 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption13 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption14 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption15 = New C1.Win.C1InputPanel.InputOption
        Me.InputLabel3 = New C1.Win.C1InputPanel.InputLabel
        Me.InputDatePicker1 = New C1.Win.C1InputPanel.InputDatePicker
        Me.lblPayment = New C1.Win.C1InputPanel.InputLabel
        Me.cmboPayment = New C1.Win.C1InputPanel.InputComboBox
        Me.InputOption16 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption17 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption18 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption19 = New C1.Win.C1InputPanel.InputOption
        Me.InputOption20 = New C1.Win.C1InputPanel.InputOption
        Me.chkTaxable = New C1.Win.C1InputPanel.InputCheckBox
        Me.lblLastStatementDate = New C1.Win.C1InputPanel.InputLabel
        Me.dtpLastStatementDate = New C1.Win.C1InputPanel.InputDatePicker
        Me.lblLastStatementBalance = New C1.Win.C1InputPanel.InputLabel
        Me.numLastStatementBalance = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblCustomerBalance = New C1.Win.C1InputPanel.InputLabel
        Me.numCustomerBalance = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblBalance = New C1.Win.C1InputPanel.InputLabel
        Me.numBalance = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblLastPaymentAmount = New C1.Win.C1InputPanel.InputLabel
        Me.numLastPaymentAmount = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblLastPaymentDate = New C1.Win.C1InputPanel.InputLabel
        Me.dtpLastPaymentDate = New C1.Win.C1InputPanel.InputDatePicker
        Me.InputLabel2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtPoints = New C1.Win.C1InputPanel.InputTextBox
        Me.GRPCreditCard = New C1.Win.C1InputPanel.InputGroupHeader
        Me.lblCreditCardNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtCreditCardNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblExpirationDate = New C1.Win.C1InputPanel.InputLabel
        Me.dtpExpirationDate = New C1.Win.C1InputPanel.InputDatePicker
        Me.lblCardType = New C1.Win.C1InputPanel.InputLabel
        Me.txtCardType = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCardNo = New C1.Win.C1InputPanel.InputLabel
        Me.txtCardNo = New C1.Win.C1InputPanel.InputTextBox
        Me.InputLabel1 = New C1.Win.C1InputPanel.InputLabel
        Me.dtpExpirationDateTwo = New C1.Win.C1InputPanel.InputDatePicker
        Me.lblFirstNameOnCard = New C1.Win.C1InputPanel.InputLabel
        Me.txtFirstNameOnCard = New C1.Win.C1InputPanel.InputTextBox
        Me.lblLastNameOnCard = New C1.Win.C1InputPanel.InputLabel
        Me.txtLastNameOnCard = New C1.Win.C1InputPanel.InputTextBox
        Me.lblStreetNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtStreetNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCodeOnCard = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCodeOnCard = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCVVTwo = New C1.Win.C1InputPanel.InputLabel
        Me.txtCVVTwo = New C1.Win.C1InputPanel.InputTextBox
        Me.GRPMSA = New C1.Win.C1InputPanel.InputGroupHeader
        Me.chkMSA = New C1.Win.C1InputPanel.InputCheckBox
        Me.InputAcceptPromo = New C1.Win.C1InputPanel.InputLabel
        Me.cmbAcceptPromo = New C1.Win.C1InputPanel.InputComboBox
        Me.Y = New C1.Win.C1InputPanel.InputOption
        Me.N = New C1.Win.C1InputPanel.InputOption
        Me.InputClass = New C1.Win.C1InputPanel.InputLabel
        Me.cmbClassofTrade = New C1.Win.C1InputPanel.InputComboBox
        Me.RETAIL = New C1.Win.C1InputPanel.InputOption
        Me.DISTRIBUTOR = New C1.Win.C1InputPanel.InputOption
        Me.OTHER = New C1.Win.C1InputPanel.InputOption
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAuthPurchaser = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtAuthNotes = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.InputButton2 = New C1.Win.C1InputPanel.InputButton
        Me.InputButton3 = New C1.Win.C1InputPanel.InputButton
        Me.InputButton4 = New C1.Win.C1InputPanel.InputButton
        Me.InputCheckBox1 = New C1.Win.C1InputPanel.InputCheckBox
        Me.InputCheckBox2 = New C1.Win.C1InputPanel.InputCheckBox
        Me.InputCheckBox3 = New C1.Win.C1InputPanel.InputCheckBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.lblHeader = New System.Windows.Forms.Label
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl
        Me.C1DockingCustInput = New MetroFramework.Controls.MetroTabPage
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation
        Me.C1DockingPO = New MetroFramework.Controls.MetroTabPage
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.PONumbersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPOAmount = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPONumber = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtPONotes = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdUpdatePO = New DevComponents.DotNetBar.ButtonX
        Me.cmdSavePO = New DevComponents.DotNetBar.ButtonX
        Me.C1DockingAuthPur = New MetroFramework.Controls.MetroTabPage
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.AuthPurchaserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdupdateAuth = New DevComponents.DotNetBar.ButtonX
        Me.cmdenrollpurchaser = New DevComponents.DotNetBar.ButtonX
        Me.TabBuyDown = New MetroFramework.Controls.MetroTabPage
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.BuyDownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton
        Me.txtItemDescription_BuyDown = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.txtDate_BuyDown = New DevExpress.XtraEditors.DateEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmdAddItem = New MetroFramework.Controls.MetroButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAmount_BuyDown = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtUPC_BuyDown = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmdRemove_BuyDown = New DevComponents.DotNetBar.ButtonX
        Me.CustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
        Me.ShipPayTableAdapter = New CalneLix.POSDataSetTableAdapters.ShipPayTableAdapter
        Me.AuthPurchaserTableAdapter = New CalneLix.POSDataSetTableAdapters.AuthPurchaserTableAdapter
        Me.PONumbersTableAdapter = New CalneLix.POSDataSetTableAdapters.PONumbersTableAdapter
        Me.BuyDownTableAdapter = New CalneLix.POSDataSetTableAdapters.BuyDownTableAdapter
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipPayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.C1DockingCustInput.SuspendLayout()
        Me.C1DockingPO.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PONumbersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.C1DockingAuthPur.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuthPurchaserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabBuyDown.SuspendLayout()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuyDownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate_BuyDown.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate_BuyDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.C1InputPanel1.DataSource = Me.CustomersBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrCustomers)
        Me.C1InputPanel1.Items.Add(Me.lblCustomerID)
        Me.C1InputPanel1.Items.Add(Me.numCustomerID)
        Me.C1InputPanel1.Items.Add(Me.lblCustomerNumber)
        Me.C1InputPanel1.Items.Add(Me.txtCustomerNumber)
        Me.C1InputPanel1.Items.Add(Me.lblCompanyName)
        Me.C1InputPanel1.Items.Add(Me.txtCompanyName)
        Me.C1InputPanel1.Items.Add(Me.InputButton4)
        Me.C1InputPanel1.Items.Add(Me.lblFirstName)
        Me.C1InputPanel1.Items.Add(Me.txtFirstName)
        Me.C1InputPanel1.Items.Add(Me.lblMiddleName)
        Me.C1InputPanel1.Items.Add(Me.txtMiddleName)
        Me.C1InputPanel1.Items.Add(Me.lblLastName)
        Me.C1InputPanel1.Items.Add(Me.txtLastName)
        Me.C1InputPanel1.Items.Add(Me.lblNote)
        Me.C1InputPanel1.Items.Add(Me.txtNote)
        Me.C1InputPanel1.Items.Add(Me.lblContact)
        Me.C1InputPanel1.Items.Add(Me.txtCONTACT)
        Me.C1InputPanel1.Items.Add(Me.lblPhone)
        Me.C1InputPanel1.Items.Add(Me.txtpHONE)
        Me.C1InputPanel1.Items.Add(Me.lblWorkphone)
        Me.C1InputPanel1.Items.Add(Me.txtWorkphone)
        Me.C1InputPanel1.Items.Add(Me.lblFax)
        Me.C1InputPanel1.Items.Add(Me.TXTFAX)
        Me.C1InputPanel1.Items.Add(Me.InputLabel5)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox2)
        Me.C1InputPanel1.Items.Add(Me.chkBuyDown)
        Me.C1InputPanel1.Items.Add(Me.InputLabel4)
        Me.C1InputPanel1.Items.Add(Me.InputLabel6)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox1)
        Me.C1InputPanel1.Items.Add(Me.lblEmail)
        Me.C1InputPanel1.Items.Add(Me.txtEmail)
        Me.C1InputPanel1.Items.Add(Me.chkTALLEBEX)
        Me.C1InputPanel1.Items.Add(Me.grpBillingShipping)
        Me.C1InputPanel1.Items.Add(Me.lblStreetBill)
        Me.C1InputPanel1.Items.Add(Me.txtStreetBill)
        Me.C1InputPanel1.Items.Add(Me.lblCityBill)
        Me.C1InputPanel1.Items.Add(Me.txtCityBill)
        Me.C1InputPanel1.Items.Add(Me.lblStateBill)
        Me.C1InputPanel1.Items.Add(Me.txtStateBill)
        Me.C1InputPanel1.Items.Add(Me.lblZipCodeBill)
        Me.C1InputPanel1.Items.Add(Me.txtZipCodeBill)
        Me.C1InputPanel1.Items.Add(Me.lblCountyBill)
        Me.C1InputPanel1.Items.Add(Me.txtCountyBill)
        Me.C1InputPanel1.Items.Add(Me.lblCountryBill)
        Me.C1InputPanel1.Items.Add(Me.txtCountryBill)
        Me.C1InputPanel1.Items.Add(Me.InputButton1)
        Me.C1InputPanel1.Items.Add(Me.lblNameShip)
        Me.C1InputPanel1.Items.Add(Me.txtNameShip)
        Me.C1InputPanel1.Items.Add(Me.lblStreetShip)
        Me.C1InputPanel1.Items.Add(Me.txtStreetShip)
        Me.C1InputPanel1.Items.Add(Me.lblCityShip)
        Me.C1InputPanel1.Items.Add(Me.txtCityShip)
        Me.C1InputPanel1.Items.Add(Me.lblStateShip)
        Me.C1InputPanel1.Items.Add(Me.txtStateShip)
        Me.C1InputPanel1.Items.Add(Me.lblZipCodeShip)
        Me.C1InputPanel1.Items.Add(Me.txtZipCodeShip)
        Me.C1InputPanel1.Items.Add(Me.lblCountyShip)
        Me.C1InputPanel1.Items.Add(Me.txtCountyShip)
        Me.C1InputPanel1.Items.Add(Me.lblCountryShip)
        Me.C1InputPanel1.Items.Add(Me.txtCountryShip)
        Me.C1InputPanel1.Items.Add(Me.lblAttentionShip)
        Me.C1InputPanel1.Items.Add(Me.txtAttentionShip)
        Me.C1InputPanel1.Items.Add(Me.lblshiptonumber)
        Me.C1InputPanel1.Items.Add(Me.numshiptonumber)
        Me.C1InputPanel1.Items.Add(Me.GRPFinancial)
        Me.C1InputPanel1.Items.Add(Me.lblPriceLevel)
        Me.C1InputPanel1.Items.Add(Me.txtPriceLevel)
        Me.C1InputPanel1.Items.Add(Me.lblCreditLimit)
        Me.C1InputPanel1.Items.Add(Me.numCreditLimit)
        Me.C1InputPanel1.Items.Add(Me.lblStateLicense)
        Me.C1InputPanel1.Items.Add(Me.txtStateLicense)
        Me.C1InputPanel1.Items.Add(Me.lblTobaccoLicense)
        Me.C1InputPanel1.Items.Add(Me.txtTobaccoLicense)
        Me.C1InputPanel1.Items.Add(Me.lblShip)
        Me.C1InputPanel1.Items.Add(Me.cmboShip)
        Me.C1InputPanel1.Items.Add(Me.InputLabel3)
        Me.C1InputPanel1.Items.Add(Me.InputDatePicker1)
        Me.C1InputPanel1.Items.Add(Me.lblPayment)
        Me.C1InputPanel1.Items.Add(Me.cmboPayment)
        Me.C1InputPanel1.Items.Add(Me.chkTaxable)
        Me.C1InputPanel1.Items.Add(Me.lblLastStatementDate)
        Me.C1InputPanel1.Items.Add(Me.dtpLastStatementDate)
        Me.C1InputPanel1.Items.Add(Me.lblLastStatementBalance)
        Me.C1InputPanel1.Items.Add(Me.numLastStatementBalance)
        Me.C1InputPanel1.Items.Add(Me.lblCustomerBalance)
        Me.C1InputPanel1.Items.Add(Me.numCustomerBalance)
        Me.C1InputPanel1.Items.Add(Me.lblBalance)
        Me.C1InputPanel1.Items.Add(Me.numBalance)
        Me.C1InputPanel1.Items.Add(Me.lblLastPaymentAmount)
        Me.C1InputPanel1.Items.Add(Me.numLastPaymentAmount)
        Me.C1InputPanel1.Items.Add(Me.lblLastPaymentDate)
        Me.C1InputPanel1.Items.Add(Me.dtpLastPaymentDate)
        Me.C1InputPanel1.Items.Add(Me.InputLabel2)
        Me.C1InputPanel1.Items.Add(Me.txtPoints)
        Me.C1InputPanel1.Items.Add(Me.GRPCreditCard)
        Me.C1InputPanel1.Items.Add(Me.lblCreditCardNumber)
        Me.C1InputPanel1.Items.Add(Me.txtCreditCardNumber)
        Me.C1InputPanel1.Items.Add(Me.lblExpirationDate)
        Me.C1InputPanel1.Items.Add(Me.dtpExpirationDate)
        Me.C1InputPanel1.Items.Add(Me.lblCardType)
        Me.C1InputPanel1.Items.Add(Me.txtCardType)
        Me.C1InputPanel1.Items.Add(Me.lblCardNo)
        Me.C1InputPanel1.Items.Add(Me.txtCardNo)
        Me.C1InputPanel1.Items.Add(Me.InputLabel1)
        Me.C1InputPanel1.Items.Add(Me.dtpExpirationDateTwo)
        Me.C1InputPanel1.Items.Add(Me.lblFirstNameOnCard)
        Me.C1InputPanel1.Items.Add(Me.txtFirstNameOnCard)
        Me.C1InputPanel1.Items.Add(Me.lblLastNameOnCard)
        Me.C1InputPanel1.Items.Add(Me.txtLastNameOnCard)
        Me.C1InputPanel1.Items.Add(Me.lblStreetNumber)
        Me.C1InputPanel1.Items.Add(Me.txtStreetNumber)
        Me.C1InputPanel1.Items.Add(Me.lblZipCodeOnCard)
        Me.C1InputPanel1.Items.Add(Me.txtZipCodeOnCard)
        Me.C1InputPanel1.Items.Add(Me.lblCVVTwo)
        Me.C1InputPanel1.Items.Add(Me.txtCVVTwo)
        Me.C1InputPanel1.Items.Add(Me.GRPMSA)
        Me.C1InputPanel1.Items.Add(Me.chkMSA)
        Me.C1InputPanel1.Items.Add(Me.InputAcceptPromo)
        Me.C1InputPanel1.Items.Add(Me.cmbAcceptPromo)
        Me.C1InputPanel1.Items.Add(Me.InputClass)
        Me.C1InputPanel1.Items.Add(Me.cmbClassofTrade)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 63)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(864, 450)
        Me.C1InputPanel1.TabIndex = 0
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Custom
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.POSDataSet
        Me.CustomersBindingSource.Filter = ""
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrCustomers
        '
        Me.hdrCustomers.Collapsible = True
        Me.hdrCustomers.Name = "hdrCustomers"
        Me.hdrCustomers.Text = "&Customers"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Text = "Customer &ID:"
        Me.lblCustomerID.Width = 122
        '
        'numCustomerID
        '
        Me.numCustomerID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CustomerID", True))
        Me.numCustomerID.Format = "0"
        Me.numCustomerID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numCustomerID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numCustomerID.Name = "numCustomerID"
        Me.numCustomerID.ReadOnly = True
        '
        'lblCustomerNumber
        '
        Me.lblCustomerNumber.Name = "lblCustomerNumber"
        Me.lblCustomerNumber.Text = "Customer &Number:"
        Me.lblCustomerNumber.Width = 122
        '
        'txtCustomerNumber
        '
        Me.txtCustomerNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CustomerNumber", True))
        Me.txtCustomerNumber.Name = "txtCustomerNumber"
        Me.txtCustomerNumber.Width = 200
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Text = "C&ompany Name:"
        Me.lblCompanyName.Width = 122
        '
        'txtCompanyName
        '
        Me.txtCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CompanyName", True))
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Width = 200
        '
        'lblFirstName
        '
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Text = "&First Name:"
        Me.lblFirstName.Width = 122
        '
        'txtFirstName
        '
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "FirstName", True))
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Width = 200
        '
        'lblMiddleName
        '
        Me.lblMiddleName.Name = "lblMiddleName"
        Me.lblMiddleName.Text = "&Middle Name:"
        Me.lblMiddleName.Width = 122
        '
        'txtMiddleName
        '
        Me.txtMiddleName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "MiddleName", True))
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Width = 200
        '
        'lblLastName
        '
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Text = "&Last Name:"
        Me.lblLastName.Width = 122
        '
        'txtLastName
        '
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastName", True))
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Width = 200
        '
        'lblNote
        '
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Text = "Note:"
        Me.lblNote.Width = 122
        '
        'txtNote
        '
        Me.txtNote.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.txtNote.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Note", True))
        Me.txtNote.Height = 49
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.VerticalAlign = C1.Win.C1InputPanel.InputContentAlignment.Far
        Me.txtNote.Width = 199
        '
        'lblContact
        '
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Text = "Con&tact:"
        Me.lblContact.Width = 122
        '
        'txtCONTACT
        '
        Me.txtCONTACT.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Contact", True))
        Me.txtCONTACT.Name = "txtCONTACT"
        Me.txtCONTACT.Width = 200
        '
        'lblPhone
        '
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Text = "&Phone:"
        Me.lblPhone.Width = 122
        '
        'txtpHONE
        '
        Me.txtpHONE.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Phone", True))
        Me.txtpHONE.Mask = "(999) 000-0000"
        Me.txtpHONE.Name = "txtpHONE"
        Me.txtpHONE.Text = "(   )    -"
        Me.txtpHONE.Width = 199
        '
        'lblWorkphone
        '
        Me.lblWorkphone.Name = "lblWorkphone"
        Me.lblWorkphone.Text = "&Workphone:"
        Me.lblWorkphone.Width = 122
        '
        'txtWorkphone
        '
        Me.txtWorkphone.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Workphone", True))
        Me.txtWorkphone.Mask = "(999) 000-0000"
        Me.txtWorkphone.Name = "txtWorkphone"
        Me.txtWorkphone.Text = "(   )    -"
        Me.txtWorkphone.Width = 199
        '
        'lblFax
        '
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Text = "F&ax:"
        Me.lblFax.Width = 122
        '
        'TXTFAX
        '
        Me.TXTFAX.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Fax", True))
        Me.TXTFAX.Mask = "(999) 000-0000"
        Me.TXTFAX.Name = "TXTFAX"
        Me.TXTFAX.Text = "(   )    -"
        Me.TXTFAX.Width = 199
        '
        'InputLabel5
        '
        Me.InputLabel5.Name = "InputLabel5"
        Me.InputLabel5.Text = "&Email:"
        Me.InputLabel5.Width = 122
        '
        'InputTextBox2
        '
        Me.InputTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Email", True))
        Me.InputTextBox2.Name = "InputTextBox2"
        Me.InputTextBox2.Width = 200
        '
        'chkBuyDown
        '
        Me.chkBuyDown.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "BuyDown", True))
        Me.chkBuyDown.Name = "chkBuyDown"
        Me.chkBuyDown.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chkBuyDown.Text = "Allow BuyDown"
        Me.chkBuyDown.Width = 125
        '
        'InputLabel4
        '
        Me.InputLabel4.Break = C1.Win.C1InputPanel.BreakType.Row
        Me.InputLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputLabel4.HorizontalAlign = C1.Win.C1InputPanel.InputContentAlignment.Center
        Me.InputLabel4.Name = "InputLabel4"
        Me.InputLabel4.Text = "WEB SITE ACCESS"
        Me.InputLabel4.VerticalAlign = C1.Win.C1InputPanel.InputContentAlignment.Center
        Me.InputLabel4.Width = 324
        '
        'InputLabel6
        '
        Me.InputLabel6.Name = "InputLabel6"
        Me.InputLabel6.Text = "&User Name:"
        Me.InputLabel6.Width = 122
        '
        'InputTextBox1
        '
        Me.InputTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "UserName", True))
        Me.InputTextBox1.Name = "InputTextBox1"
        Me.InputTextBox1.Width = 200
        '
        'lblEmail
        '
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Text = "&Password:"
        Me.lblEmail.Width = 122
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Password", True))
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Width = 200
        '
        'chkTALLEBEX
        '
        Me.chkTALLEBEX.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "TALLEBEX", True))
        Me.chkTALLEBEX.Name = "chkTALLEBEX"
        Me.chkTALLEBEX.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chkTALLEBEX.Text = "Support"
        Me.chkTALLEBEX.Width = 106
        '
        'grpBillingShipping
        '
        Me.grpBillingShipping.Collapsible = True
        Me.grpBillingShipping.Name = "grpBillingShipping"
        Me.grpBillingShipping.Text = "Billing and Shipping Info"
        '
        'lblStreetBill
        '
        Me.lblStreetBill.Name = "lblStreetBill"
        Me.lblStreetBill.Text = "Street Bill:"
        Me.lblStreetBill.Width = 122
        '
        'txtStreetBill
        '
        Me.txtStreetBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StreetBill", True))
        Me.txtStreetBill.Name = "txtStreetBill"
        Me.txtStreetBill.Width = 200
        '
        'lblCityBill
        '
        Me.lblCityBill.Name = "lblCityBill"
        Me.lblCityBill.Text = "City Bill:"
        Me.lblCityBill.Width = 122
        '
        'txtCityBill
        '
        Me.txtCityBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CityBill", True))
        Me.txtCityBill.Name = "txtCityBill"
        Me.txtCityBill.Width = 200
        '
        'lblStateBill
        '
        Me.lblStateBill.Name = "lblStateBill"
        Me.lblStateBill.Text = "State Bill:"
        Me.lblStateBill.Width = 122
        '
        'txtStateBill
        '
        Me.txtStateBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StateBill", True))
        Me.txtStateBill.Name = "txtStateBill"
        Me.txtStateBill.Width = 200
        '
        'lblZipCodeBill
        '
        Me.lblZipCodeBill.Name = "lblZipCodeBill"
        Me.lblZipCodeBill.Text = "Zip Code Bill:"
        Me.lblZipCodeBill.Width = 122
        '
        'txtZipCodeBill
        '
        Me.txtZipCodeBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "ZipCodeBill", True))
        Me.txtZipCodeBill.Name = "txtZipCodeBill"
        Me.txtZipCodeBill.Width = 200
        '
        'lblCountyBill
        '
        Me.lblCountyBill.Name = "lblCountyBill"
        Me.lblCountyBill.Text = "County Bill:"
        Me.lblCountyBill.Width = 122
        '
        'txtCountyBill
        '
        Me.txtCountyBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CountyBill", True))
        Me.txtCountyBill.Name = "txtCountyBill"
        Me.txtCountyBill.Width = 200
        '
        'lblCountryBill
        '
        Me.lblCountryBill.Name = "lblCountryBill"
        Me.lblCountryBill.Text = "Country Bill:"
        Me.lblCountryBill.Width = 122
        '
        'txtCountryBill
        '
        Me.txtCountryBill.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CountryBill", True))
        Me.txtCountryBill.Name = "txtCountryBill"
        Me.txtCountryBill.Width = 200
        '
        'InputButton1
        '
        Me.InputButton1.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.InputButton1.Height = 62
        Me.InputButton1.Image = CType(resources.GetObject("InputButton1.Image"), System.Drawing.Image)
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Padding = New System.Windows.Forms.Padding(125, 0, 0, 0)
        Me.InputButton1.Text = "Same as Billing"
        Me.InputButton1.Width = 326
        '
        'lblNameShip
        '
        Me.lblNameShip.Name = "lblNameShip"
        Me.lblNameShip.Text = "Name S&hip:"
        Me.lblNameShip.Width = 122
        '
        'txtNameShip
        '
        Me.txtNameShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "NameShip", True))
        Me.txtNameShip.Name = "txtNameShip"
        Me.txtNameShip.Width = 200
        '
        'lblStreetShip
        '
        Me.lblStreetShip.Name = "lblStreetShip"
        Me.lblStreetShip.Text = "Street Ship:"
        Me.lblStreetShip.Width = 122
        '
        'txtStreetShip
        '
        Me.txtStreetShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StreetShip", True))
        Me.txtStreetShip.Name = "txtStreetShip"
        Me.txtStreetShip.Width = 200
        '
        'lblCityShip
        '
        Me.lblCityShip.Name = "lblCityShip"
        Me.lblCityShip.Text = "City Ship:"
        Me.lblCityShip.Width = 122
        '
        'txtCityShip
        '
        Me.txtCityShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CityShip", True))
        Me.txtCityShip.Name = "txtCityShip"
        Me.txtCityShip.Width = 200
        '
        'lblStateShip
        '
        Me.lblStateShip.Name = "lblStateShip"
        Me.lblStateShip.Text = "State Ship:"
        Me.lblStateShip.Width = 122
        '
        'txtStateShip
        '
        Me.txtStateShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StateShip", True))
        Me.txtStateShip.Name = "txtStateShip"
        Me.txtStateShip.Width = 200
        '
        'lblZipCodeShip
        '
        Me.lblZipCodeShip.Name = "lblZipCodeShip"
        Me.lblZipCodeShip.Text = "Zip Code Ship:"
        Me.lblZipCodeShip.Width = 122
        '
        'txtZipCodeShip
        '
        Me.txtZipCodeShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "ZipCodeShip", True))
        Me.txtZipCodeShip.Name = "txtZipCodeShip"
        Me.txtZipCodeShip.Width = 200
        '
        'lblCountyShip
        '
        Me.lblCountyShip.Name = "lblCountyShip"
        Me.lblCountyShip.Text = "County Ship:"
        Me.lblCountyShip.Width = 122
        '
        'txtCountyShip
        '
        Me.txtCountyShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CountyShip", True))
        Me.txtCountyShip.Name = "txtCountyShip"
        Me.txtCountyShip.Width = 200
        '
        'lblCountryShip
        '
        Me.lblCountryShip.Name = "lblCountryShip"
        Me.lblCountryShip.Text = "Country Ship:"
        Me.lblCountryShip.Width = 122
        '
        'txtCountryShip
        '
        Me.txtCountryShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CountryShip", True))
        Me.txtCountryShip.Name = "txtCountryShip"
        Me.txtCountryShip.Width = 200
        '
        'lblAttentionShip
        '
        Me.lblAttentionShip.Name = "lblAttentionShip"
        Me.lblAttentionShip.Text = "Attention Ship:"
        Me.lblAttentionShip.Width = 122
        '
        'txtAttentionShip
        '
        Me.txtAttentionShip.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "AttentionShip", True))
        Me.txtAttentionShip.Name = "txtAttentionShip"
        Me.txtAttentionShip.Width = 200
        '
        'lblshiptonumber
        '
        Me.lblshiptonumber.Name = "lblshiptonumber"
        Me.lblshiptonumber.Text = "shiptonumber:"
        Me.lblshiptonumber.Width = 122
        '
        'numshiptonumber
        '
        Me.numshiptonumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "shiptonumber", True))
        Me.numshiptonumber.Format = "0"
        Me.numshiptonumber.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numshiptonumber.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numshiptonumber.Name = "numshiptonumber"
        Me.numshiptonumber.Width = 200
        '
        'GRPFinancial
        '
        Me.GRPFinancial.Collapsible = True
        Me.GRPFinancial.Name = "GRPFinancial"
        Me.GRPFinancial.Text = "Financial Information"
        '
        'lblPriceLevel
        '
        Me.lblPriceLevel.Name = "lblPriceLevel"
        Me.lblPriceLevel.Text = "Price Level:"
        Me.lblPriceLevel.Width = 122
        '
        'txtPriceLevel
        '
        Me.txtPriceLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PriceLevel", True))
        Me.txtPriceLevel.Items.Add(Me.InputOption1)
        Me.txtPriceLevel.Items.Add(Me.InputOption2)
        Me.txtPriceLevel.Items.Add(Me.InputOption3)
        Me.txtPriceLevel.Items.Add(Me.InputOption4)
        Me.txtPriceLevel.Items.Add(Me.InputOption5)
        Me.txtPriceLevel.Items.Add(Me.InputOption6)
        Me.txtPriceLevel.Items.Add(Me.InputOption7)
        Me.txtPriceLevel.Items.Add(Me.InputOption8)
        Me.txtPriceLevel.Items.Add(Me.InputOption9)
        Me.txtPriceLevel.Items.Add(Me.InputOption10)
        Me.txtPriceLevel.Name = "txtPriceLevel"
        Me.txtPriceLevel.Text = "1"
        '
        'InputOption1
        '
        Me.InputOption1.Name = "InputOption1"
        Me.InputOption1.Text = "1"
        '
        'InputOption2
        '
        Me.InputOption2.Name = "InputOption2"
        Me.InputOption2.Text = "2"
        '
        'InputOption3
        '
        Me.InputOption3.Name = "InputOption3"
        Me.InputOption3.Text = "3"
        '
        'InputOption4
        '
        Me.InputOption4.Name = "InputOption4"
        Me.InputOption4.Text = "4"
        '
        'InputOption5
        '
        Me.InputOption5.Name = "InputOption5"
        Me.InputOption5.Text = "5"
        '
        'InputOption6
        '
        Me.InputOption6.Name = "InputOption6"
        Me.InputOption6.Text = "6"
        '
        'InputOption7
        '
        Me.InputOption7.Name = "InputOption7"
        Me.InputOption7.Text = "7"
        '
        'InputOption8
        '
        Me.InputOption8.Name = "InputOption8"
        Me.InputOption8.Text = "8"
        '
        'InputOption9
        '
        Me.InputOption9.Name = "InputOption9"
        Me.InputOption9.Text = "9"
        '
        'InputOption10
        '
        Me.InputOption10.Name = "InputOption10"
        Me.InputOption10.Text = "10"
        '
        'lblCreditLimit
        '
        Me.lblCreditLimit.Name = "lblCreditLimit"
        Me.lblCreditLimit.Text = "C&redit Limit:"
        Me.lblCreditLimit.Width = 122
        '
        'numCreditLimit
        '
        Me.numCreditLimit.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CreditLimit", True))
        Me.numCreditLimit.Format = "N2"
        Me.numCreditLimit.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.numCreditLimit.Name = "numCreditLimit"
        '
        'lblStateLicense
        '
        Me.lblStateLicense.Name = "lblStateLicense"
        Me.lblStateLicense.Text = "State License:"
        Me.lblStateLicense.Width = 122
        '
        'txtStateLicense
        '
        Me.txtStateLicense.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StateLicense", True))
        Me.txtStateLicense.Name = "txtStateLicense"
        Me.txtStateLicense.Width = 200
        '
        'lblTobaccoLicense
        '
        Me.lblTobaccoLicense.Name = "lblTobaccoLicense"
        Me.lblTobaccoLicense.Text = "Tobacco License:"
        Me.lblTobaccoLicense.Width = 122
        '
        'txtTobaccoLicense
        '
        Me.txtTobaccoLicense.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "TobaccoLicense", True))
        Me.txtTobaccoLicense.Name = "txtTobaccoLicense"
        Me.txtTobaccoLicense.Width = 200
        '
        'lblShip
        '
        Me.lblShip.Name = "lblShip"
        Me.lblShip.Text = "Ship:"
        Me.lblShip.Width = 122
        '
        'cmboShip
        '
        Me.cmboShip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Ship", True))
        Me.cmboShip.Items.Add(Me.InputOption11)
        Me.cmboShip.Items.Add(Me.InputOption12)
        Me.cmboShip.Items.Add(Me.InputOption13)
        Me.cmboShip.Items.Add(Me.InputOption14)
        Me.cmboShip.Items.Add(Me.InputOption15)
        Me.cmboShip.Name = "cmboShip"
        Me.cmboShip.Width = 200
        '
        'InputOption11
        '
        Me.InputOption11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "ShipPaymentOne", True))
        Me.InputOption11.Name = "InputOption11"
        Me.InputOption11.Text = "Option"
        '
        'ShipPayBindingSource
        '
        Me.ShipPayBindingSource.DataMember = "ShipPay"
        Me.ShipPayBindingSource.DataSource = Me.POSDataSet
        '
        'InputOption12
        '
        Me.InputOption12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "ShipPaymentTwo", True))
        Me.InputOption12.Name = "InputOption12"
        Me.InputOption12.Text = "Option"
        '
        'InputOption13
        '
        Me.InputOption13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "ShipPaymentThree", True))
        Me.InputOption13.Name = "InputOption13"
        Me.InputOption13.Text = "Option"
        '
        'InputOption14
        '
        Me.InputOption14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "ShipPaymentFour", True))
        Me.InputOption14.Name = "InputOption14"
        Me.InputOption14.Text = "Option"
        '
        'InputOption15
        '
        Me.InputOption15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "ShipPaymentFive", True))
        Me.InputOption15.Name = "InputOption15"
        Me.InputOption15.Text = "Option"
        '
        'InputLabel3
        '
        Me.InputLabel3.Name = "InputLabel3"
        Me.InputLabel3.Text = "License Expiration"
        Me.InputLabel3.Width = 122
        '
        'InputDatePicker1
        '
        Me.InputDatePicker1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LicenseExpiration", True))
        Me.InputDatePicker1.Name = "InputDatePicker1"
        Me.InputDatePicker1.Width = 200
        '
        'lblPayment
        '
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Text = "Payment:"
        Me.lblPayment.Width = 122
        '
        'cmboPayment
        '
        Me.cmboPayment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Payment", True))
        Me.cmboPayment.Items.Add(Me.InputOption16)
        Me.cmboPayment.Items.Add(Me.InputOption17)
        Me.cmboPayment.Items.Add(Me.InputOption18)
        Me.cmboPayment.Items.Add(Me.InputOption19)
        Me.cmboPayment.Items.Add(Me.InputOption20)
        Me.cmboPayment.Name = "cmboPayment"
        Me.cmboPayment.Width = 200
        '
        'InputOption16
        '
        Me.InputOption16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "PaymentOne", True))
        Me.InputOption16.Name = "InputOption16"
        Me.InputOption16.Text = "Option"
        '
        'InputOption17
        '
        Me.InputOption17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "PaymentTwo", True))
        Me.InputOption17.Name = "InputOption17"
        Me.InputOption17.Text = "Option"
        '
        'InputOption18
        '
        Me.InputOption18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "PaymentThree", True))
        Me.InputOption18.Name = "InputOption18"
        Me.InputOption18.Text = "Option"
        '
        'InputOption19
        '
        Me.InputOption19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "PaymentFour", True))
        Me.InputOption19.Name = "InputOption19"
        Me.InputOption19.Text = "Option"
        '
        'InputOption20
        '
        Me.InputOption20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipPayBindingSource, "PaymentFive", True))
        Me.InputOption20.Name = "InputOption20"
        Me.InputOption20.Text = "Option"
        '
        'chkTaxable
        '
        Me.chkTaxable.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.chkTaxable.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Taxable", True))
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Padding = New System.Windows.Forms.Padding(125, 0, 0, 0)
        Me.chkTaxable.Text = "Taxable"
        Me.chkTaxable.Width = 288
        '
        'lblLastStatementDate
        '
        Me.lblLastStatementDate.Name = "lblLastStatementDate"
        Me.lblLastStatementDate.Text = "Last Statement Date:"
        Me.lblLastStatementDate.Width = 122
        '
        'dtpLastStatementDate
        '
        Me.dtpLastStatementDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastStatementDate", True))
        Me.dtpLastStatementDate.Name = "dtpLastStatementDate"
        '
        'lblLastStatementBalance
        '
        Me.lblLastStatementBalance.Name = "lblLastStatementBalance"
        Me.lblLastStatementBalance.Text = "Last Statement &Balance:"
        Me.lblLastStatementBalance.Width = 122
        '
        'numLastStatementBalance
        '
        Me.numLastStatementBalance.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastStatementBalance", True))
        Me.numLastStatementBalance.Format = "N2"
        Me.numLastStatementBalance.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numLastStatementBalance.Name = "numLastStatementBalance"
        '
        'lblCustomerBalance
        '
        Me.lblCustomerBalance.Name = "lblCustomerBalance"
        Me.lblCustomerBalance.Text = "Customer Balance:"
        Me.lblCustomerBalance.Width = 122
        '
        'numCustomerBalance
        '
        Me.numCustomerBalance.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CustomerBalance", True))
        Me.numCustomerBalance.Format = "N2"
        Me.numCustomerBalance.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.numCustomerBalance.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.numCustomerBalance.Name = "numCustomerBalance"
        '
        'lblBalance
        '
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Text = "Balance:"
        Me.lblBalance.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.lblBalance.Width = 122
        '
        'numBalance
        '
        Me.numBalance.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "Balance", True))
        Me.numBalance.Format = "N2"
        Me.numBalance.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.numBalance.Name = "numBalance"
        Me.numBalance.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        '
        'lblLastPaymentAmount
        '
        Me.lblLastPaymentAmount.Name = "lblLastPaymentAmount"
        Me.lblLastPaymentAmount.Text = "Last Payment Amount:"
        Me.lblLastPaymentAmount.Width = 122
        '
        'numLastPaymentAmount
        '
        Me.numLastPaymentAmount.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastPaymentAmount", True))
        Me.numLastPaymentAmount.Format = "N2"
        Me.numLastPaymentAmount.Name = "numLastPaymentAmount"
        '
        'lblLastPaymentDate
        '
        Me.lblLastPaymentDate.Name = "lblLastPaymentDate"
        Me.lblLastPaymentDate.Text = "Last Payment Date:"
        Me.lblLastPaymentDate.Width = 122
        '
        'dtpLastPaymentDate
        '
        Me.dtpLastPaymentDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastPaymentDate", True))
        Me.dtpLastPaymentDate.Name = "dtpLastPaymentDate"
        '
        'InputLabel2
        '
        Me.InputLabel2.Name = "InputLabel2"
        Me.InputLabel2.Text = "Points Earned"
        Me.InputLabel2.Width = 122
        '
        'txtPoints
        '
        Me.txtPoints.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "PointsEarned", True))
        Me.txtPoints.Name = "txtPoints"
        '
        'GRPCreditCard
        '
        Me.GRPCreditCard.Collapsed = True
        Me.GRPCreditCard.Collapsible = True
        Me.GRPCreditCard.Name = "GRPCreditCard"
        Me.GRPCreditCard.Text = "CreditCard"
        '
        'lblCreditCardNumber
        '
        Me.lblCreditCardNumber.Name = "lblCreditCardNumber"
        Me.lblCreditCardNumber.Text = "Cre&dit Card Number:"
        Me.lblCreditCardNumber.Width = 122
        '
        'txtCreditCardNumber
        '
        Me.txtCreditCardNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CreditCardNumber", True))
        Me.txtCreditCardNumber.Name = "txtCreditCardNumber"
        Me.txtCreditCardNumber.Width = 200
        '
        'lblExpirationDate
        '
        Me.lblExpirationDate.Name = "lblExpirationDate"
        Me.lblExpirationDate.Text = "E&xpiration Date:"
        Me.lblExpirationDate.Width = 122
        '
        'dtpExpirationDate
        '
        Me.dtpExpirationDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "ExpirationDate", True))
        Me.dtpExpirationDate.Name = "dtpExpirationDate"
        '
        'lblCardType
        '
        Me.lblCardType.Name = "lblCardType"
        Me.lblCardType.Text = "Card T&ype:"
        Me.lblCardType.Width = 122
        '
        'txtCardType
        '
        Me.txtCardType.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CardType", True))
        Me.txtCardType.Name = "txtCardType"
        Me.txtCardType.Width = 200
        '
        'lblCardNo
        '
        Me.lblCardNo.Name = "lblCardNo"
        Me.lblCardNo.Text = "Card No:"
        Me.lblCardNo.Width = 122
        '
        'txtCardNo
        '
        Me.txtCardNo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CardNo", True))
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Width = 200
        '
        'InputLabel1
        '
        Me.InputLabel1.Name = "InputLabel1"
        Me.InputLabel1.Text = "Expiration Date Two:"
        Me.InputLabel1.Width = 122
        '
        'dtpExpirationDateTwo
        '
        Me.dtpExpirationDateTwo.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.dtpExpirationDateTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "ExpirationDateTwo", True))
        Me.dtpExpirationDateTwo.Name = "dtpExpirationDateTwo"
        '
        'lblFirstNameOnCard
        '
        Me.lblFirstNameOnCard.Name = "lblFirstNameOnCard"
        Me.lblFirstNameOnCard.Text = "Fir&st Name On Card:"
        Me.lblFirstNameOnCard.Width = 122
        '
        'txtFirstNameOnCard
        '
        Me.txtFirstNameOnCard.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "FirstNameOnCard", True))
        Me.txtFirstNameOnCard.Name = "txtFirstNameOnCard"
        Me.txtFirstNameOnCard.Width = 200
        '
        'lblLastNameOnCard
        '
        Me.lblLastNameOnCard.Name = "lblLastNameOnCard"
        Me.lblLastNameOnCard.Text = "Last Name On Card:"
        Me.lblLastNameOnCard.Width = 122
        '
        'txtLastNameOnCard
        '
        Me.txtLastNameOnCard.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "LastNameOnCard", True))
        Me.txtLastNameOnCard.Name = "txtLastNameOnCard"
        Me.txtLastNameOnCard.Width = 200
        '
        'lblStreetNumber
        '
        Me.lblStreetNumber.Name = "lblStreetNumber"
        Me.lblStreetNumber.Text = "Street N&umber:"
        Me.lblStreetNumber.Width = 122
        '
        'txtStreetNumber
        '
        Me.txtStreetNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "StreetNumber", True))
        Me.txtStreetNumber.Name = "txtStreetNumber"
        Me.txtStreetNumber.Width = 200
        '
        'lblZipCodeOnCard
        '
        Me.lblZipCodeOnCard.Name = "lblZipCodeOnCard"
        Me.lblZipCodeOnCard.Text = "&Zip Code On Card:"
        Me.lblZipCodeOnCard.Width = 122
        '
        'txtZipCodeOnCard
        '
        Me.txtZipCodeOnCard.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "ZipCodeOnCard", True))
        Me.txtZipCodeOnCard.Name = "txtZipCodeOnCard"
        Me.txtZipCodeOnCard.Width = 200
        '
        'lblCVVTwo
        '
        Me.lblCVVTwo.Name = "lblCVVTwo"
        Me.lblCVVTwo.Text = "C&VVTwo:"
        Me.lblCVVTwo.Width = 122
        '
        'txtCVVTwo
        '
        Me.txtCVVTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "CVVTwo", True))
        Me.txtCVVTwo.Name = "txtCVVTwo"
        Me.txtCVVTwo.Width = 200
        '
        'GRPMSA
        '
        Me.GRPMSA.Collapsible = True
        Me.GRPMSA.Name = "GRPMSA"
        Me.GRPMSA.Text = "MSA Reporting"
        '
        'chkMSA
        '
        Me.chkMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "MSA", True))
        Me.chkMSA.Name = "chkMSA"
        Me.chkMSA.Text = "MSA"
        '
        'InputAcceptPromo
        '
        Me.InputAcceptPromo.Name = "InputAcceptPromo"
        Me.InputAcceptPromo.Text = "Accept Promotion"
        '
        'cmbAcceptPromo
        '
        Me.cmbAcceptPromo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AcceptPromo", True))
        Me.cmbAcceptPromo.Items.Add(Me.Y)
        Me.cmbAcceptPromo.Items.Add(Me.N)
        Me.cmbAcceptPromo.Name = "cmbAcceptPromo"
        Me.cmbAcceptPromo.Width = 181
        '
        'Y
        '
        Me.Y.Name = "Y"
        Me.Y.Text = "Y"
        '
        'N
        '
        Me.N.Name = "N"
        Me.N.Text = "N"
        '
        'InputClass
        '
        Me.InputClass.Name = "InputClass"
        Me.InputClass.Text = "Class of Trade"
        Me.InputClass.Width = 84
        '
        'cmbClassofTrade
        '
        Me.cmbClassofTrade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ClassofTrade", True))
        Me.cmbClassofTrade.Items.Add(Me.RETAIL)
        Me.cmbClassofTrade.Items.Add(Me.DISTRIBUTOR)
        Me.cmbClassofTrade.Items.Add(Me.OTHER)
        Me.cmbClassofTrade.Name = "cmbClassofTrade"
        Me.cmbClassofTrade.Width = 181
        '
        'RETAIL
        '
        Me.RETAIL.Name = "RETAIL"
        Me.RETAIL.Text = "RETAIL"
        '
        'DISTRIBUTOR
        '
        Me.DISTRIBUTOR.Name = "DISTRIBUTOR"
        Me.DISTRIBUTOR.Text = "DISTRIBUTOR"
        '
        'OTHER
        '
        Me.OTHER.Name = "OTHER"
        Me.OTHER.Text = "OTHER"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.Label1)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.txtAuthPurchaser)
        Me.Panel10.Controls.Add(Me.txtAuthNotes)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 55)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(864, 190)
        Me.Panel10.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(164, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 19)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Notes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(67, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 19)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Authorized Purchaser"
        '
        'txtAuthPurchaser
        '
        Me.txtAuthPurchaser.AutoSelectAll = True
        Me.txtAuthPurchaser.BackColor = System.Drawing.Color.White
        Me.txtAuthPurchaser.Border.BorderBottomWidth = 2
        Me.txtAuthPurchaser.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAuthPurchaser.Border.BorderLeftWidth = 2
        Me.txtAuthPurchaser.Border.BorderRightWidth = 2
        Me.txtAuthPurchaser.Border.BorderTopWidth = 2
        Me.txtAuthPurchaser.Border.Class = "TextBoxBorder"
        Me.txtAuthPurchaser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAuthPurchaser.DisabledBackColor = System.Drawing.Color.White
        Me.txtAuthPurchaser.FocusHighlightEnabled = True
        Me.txtAuthPurchaser.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAuthPurchaser.ForeColor = System.Drawing.Color.Black
        Me.txtAuthPurchaser.Location = New System.Drawing.Point(218, 24)
        Me.txtAuthPurchaser.Name = "txtAuthPurchaser"
        Me.txtAuthPurchaser.Size = New System.Drawing.Size(310, 31)
        Me.txtAuthPurchaser.TabIndex = 4
        '
        'txtAuthNotes
        '
        Me.txtAuthNotes.AutoSelectAll = True
        Me.txtAuthNotes.BackColor = System.Drawing.Color.White
        Me.txtAuthNotes.Border.BorderBottomWidth = 2
        Me.txtAuthNotes.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAuthNotes.Border.BorderLeftWidth = 2
        Me.txtAuthNotes.Border.BorderRightWidth = 2
        Me.txtAuthNotes.Border.BorderTopWidth = 2
        Me.txtAuthNotes.Border.Class = "TextBoxBorder"
        Me.txtAuthNotes.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAuthNotes.DisabledBackColor = System.Drawing.Color.White
        Me.txtAuthNotes.FocusHighlightEnabled = True
        Me.txtAuthNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAuthNotes.ForeColor = System.Drawing.Color.Black
        Me.txtAuthNotes.Location = New System.Drawing.Point(218, 66)
        Me.txtAuthNotes.Multiline = True
        Me.txtAuthNotes.Name = "txtAuthNotes"
        Me.txtAuthNotes.Size = New System.Drawing.Size(310, 101)
        Me.txtAuthNotes.TabIndex = 5
        '
        'InputButton2
        '
        Me.InputButton2.Image = CType(resources.GetObject("InputButton2.Image"), System.Drawing.Image)
        Me.InputButton2.Name = "InputButton2"
        Me.InputButton2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputButton2.Text = "Update"
        Me.InputButton2.Width = 85
        '
        'InputButton3
        '
        Me.InputButton3.Image = CType(resources.GetObject("InputButton3.Image"), System.Drawing.Image)
        Me.InputButton3.Name = "InputButton3"
        Me.InputButton3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputButton3.Text = "Update"
        Me.InputButton3.Width = 85
        '
        'InputButton4
        '
        Me.InputButton4.Name = "InputButton4"
        Me.InputButton4.Text = "Scan ID"
        '
        'InputCheckBox1
        '
        Me.InputCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "MSA", True))
        Me.InputCheckBox1.Name = "InputCheckBox1"
        Me.InputCheckBox1.Text = "MSA"
        '
        'InputCheckBox2
        '
        Me.InputCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "MSA", True))
        Me.InputCheckBox2.Name = "InputCheckBox2"
        Me.InputCheckBox2.Text = "MSA"
        '
        'InputCheckBox3
        '
        Me.InputCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CustomersBindingSource, "MSA", True))
        Me.InputCheckBox3.Name = "InputCheckBox3"
        Me.InputCheckBox3.Text = "MSA"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel12.Controls.Add(Me.lblHeader)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(872, 93)
        Me.Panel12.TabIndex = 20
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(22, 28)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(253, 46)
        Me.lblHeader.TabIndex = 2
        Me.lblHeader.Text = "Customer Input"
        Me.lblHeader.UseMnemonic = False
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.C1DockingCustInput)
        Me.MetroTabControl1.Controls.Add(Me.TabBuyDown)
        Me.MetroTabControl1.Controls.Add(Me.C1DockingPO)
        Me.MetroTabControl1.Controls.Add(Me.C1DockingAuthPur)
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 93)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.Size = New System.Drawing.Size(872, 552)
        Me.MetroTabControl1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabControl1.TabIndex = 21
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingCustInput
        '
        Me.C1DockingCustInput.BackColor = System.Drawing.Color.White
        Me.C1DockingCustInput.Controls.Add(Me.C1InputPanel1)
        Me.C1DockingCustInput.Controls.Add(Me.MetroNavigation1)
        Me.C1DockingCustInput.HorizontalScrollbarBarColor = True
        Me.C1DockingCustInput.Location = New System.Drawing.Point(4, 35)
        Me.C1DockingCustInput.Name = "C1DockingCustInput"
        Me.C1DockingCustInput.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.C1DockingCustInput.Size = New System.Drawing.Size(864, 513)
        Me.C1DockingCustInput.Style = MetroFramework.MetroColorStyle.Silver
        Me.C1DockingCustInput.TabIndex = 0
        Me.C1DockingCustInput.Text = "Customer Input"
        Me.C1DockingCustInput.Theme = MetroFramework.MetroThemeStyle.Light
        Me.C1DockingCustInput.VerticalScrollbarBarColor = True
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 10)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(864, 53)
        Me.MetroNavigation1.TabIndex = 2
        '
        'C1DockingPO
        '
        Me.C1DockingPO.Controls.Add(Me.C1TrueDBGrid2)
        Me.C1DockingPO.Controls.Add(Me.Panel7)
        Me.C1DockingPO.Controls.Add(Me.Panel2)
        Me.C1DockingPO.HorizontalScrollbarBarColor = True
        Me.C1DockingPO.Location = New System.Drawing.Point(4, 35)
        Me.C1DockingPO.Name = "C1DockingPO"
        Me.C1DockingPO.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.C1DockingPO.Size = New System.Drawing.Size(864, 513)
        Me.C1DockingPO.Style = MetroFramework.MetroColorStyle.Silver
        Me.C1DockingPO.TabIndex = 2
        Me.C1DockingPO.Text = "Purchase Orders"
        Me.C1DockingPO.Theme = MetroFramework.MetroThemeStyle.Light
        Me.C1DockingPO.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid2.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 20
        Me.C1TrueDBGrid2.DataSource = Me.PONumbersBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 265)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid2.RowHeight = 35
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(864, 248)
        Me.C1TrueDBGrid2.TabIndex = 18
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'PONumbersBindingSource
        '
        Me.PONumbersBindingSource.DataMember = "PONumbers"
        Me.PONumbersBindingSource.DataSource = Me.POSDataSet
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.txtPOAmount)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.txtPONumber)
        Me.Panel7.Controls.Add(Me.txtPONotes)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 55)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(864, 210)
        Me.Panel7.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(71, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 19)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "PO Amount"
        '
        'txtPOAmount
        '
        Me.txtPOAmount.AutoSelectAll = True
        Me.txtPOAmount.BackColor = System.Drawing.Color.White
        Me.txtPOAmount.Border.BorderBottomWidth = 2
        Me.txtPOAmount.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPOAmount.Border.BorderLeftWidth = 2
        Me.txtPOAmount.Border.BorderRightWidth = 2
        Me.txtPOAmount.Border.BorderTopWidth = 2
        Me.txtPOAmount.Border.Class = "TextBoxBorder"
        Me.txtPOAmount.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPOAmount.DisabledBackColor = System.Drawing.Color.White
        Me.txtPOAmount.FocusHighlightEnabled = True
        Me.txtPOAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPOAmount.ForeColor = System.Drawing.Color.Black
        Me.txtPOAmount.Location = New System.Drawing.Point(161, 43)
        Me.txtPOAmount.Name = "txtPOAmount"
        Me.txtPOAmount.Size = New System.Drawing.Size(310, 31)
        Me.txtPOAmount.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(107, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 19)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Notes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(36, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 19)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Purchase Order #"
        '
        'txtPONumber
        '
        Me.txtPONumber.AutoSelectAll = True
        Me.txtPONumber.BackColor = System.Drawing.Color.White
        Me.txtPONumber.Border.BorderBottomWidth = 2
        Me.txtPONumber.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPONumber.Border.BorderLeftWidth = 2
        Me.txtPONumber.Border.BorderRightWidth = 2
        Me.txtPONumber.Border.BorderTopWidth = 2
        Me.txtPONumber.Border.Class = "TextBoxBorder"
        Me.txtPONumber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPONumber.DisabledBackColor = System.Drawing.Color.White
        Me.txtPONumber.FocusHighlightEnabled = True
        Me.txtPONumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPONumber.ForeColor = System.Drawing.Color.Black
        Me.txtPONumber.Location = New System.Drawing.Point(161, 7)
        Me.txtPONumber.Name = "txtPONumber"
        Me.txtPONumber.Size = New System.Drawing.Size(310, 31)
        Me.txtPONumber.TabIndex = 20
        '
        'txtPONotes
        '
        Me.txtPONotes.AutoSelectAll = True
        Me.txtPONotes.BackColor = System.Drawing.Color.White
        Me.txtPONotes.Border.BorderBottomWidth = 2
        Me.txtPONotes.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPONotes.Border.BorderLeftWidth = 2
        Me.txtPONotes.Border.BorderRightWidth = 2
        Me.txtPONotes.Border.BorderTopWidth = 2
        Me.txtPONotes.Border.Class = "TextBoxBorder"
        Me.txtPONotes.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPONotes.DisabledBackColor = System.Drawing.Color.White
        Me.txtPONotes.FocusHighlightEnabled = True
        Me.txtPONotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPONotes.ForeColor = System.Drawing.Color.Black
        Me.txtPONotes.Location = New System.Drawing.Point(161, 80)
        Me.txtPONotes.Multiline = True
        Me.txtPONotes.Name = "txtPONotes"
        Me.txtPONotes.Size = New System.Drawing.Size(310, 101)
        Me.txtPONotes.TabIndex = 22
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.cmdUpdatePO)
        Me.Panel2.Controls.Add(Me.cmdSavePO)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(864, 45)
        Me.Panel2.TabIndex = 17
        '
        'cmdUpdatePO
        '
        Me.cmdUpdatePO.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdUpdatePO.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdUpdatePO.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdUpdatePO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdatePO.Image = My.Resources.Resources.Save
        Me.cmdUpdatePO.Location = New System.Drawing.Point(113, 0)
        Me.cmdUpdatePO.Name = "cmdUpdatePO"
        Me.cmdUpdatePO.Size = New System.Drawing.Size(113, 45)
        Me.cmdUpdatePO.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdUpdatePO.TabIndex = 13
        Me.cmdUpdatePO.Text = "Update Table"
        '
        'cmdSavePO
        '
        Me.cmdSavePO.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSavePO.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdSavePO.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSavePO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSavePO.Image = My.Resources.Resources.Add_New
        Me.cmdSavePO.Location = New System.Drawing.Point(0, 0)
        Me.cmdSavePO.Name = "cmdSavePO"
        Me.cmdSavePO.Size = New System.Drawing.Size(113, 45)
        Me.cmdSavePO.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSavePO.TabIndex = 11
        Me.cmdSavePO.Text = "Save"
        '
        'C1DockingAuthPur
        '
        Me.C1DockingAuthPur.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingAuthPur.Controls.Add(Me.Panel10)
        Me.C1DockingAuthPur.Controls.Add(Me.Panel1)
        Me.C1DockingAuthPur.HorizontalScrollbarBarColor = True
        Me.C1DockingAuthPur.Location = New System.Drawing.Point(4, 35)
        Me.C1DockingAuthPur.Name = "C1DockingAuthPur"
        Me.C1DockingAuthPur.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.C1DockingAuthPur.Size = New System.Drawing.Size(864, 513)
        Me.C1DockingAuthPur.Style = MetroFramework.MetroColorStyle.Silver
        Me.C1DockingAuthPur.TabIndex = 1
        Me.C1DockingAuthPur.Text = "Authorized Purchaser"
        Me.C1DockingAuthPur.Theme = MetroFramework.MetroThemeStyle.Light
        Me.C1DockingAuthPur.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.AuthPurchaserBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 245)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RecordSelectors = False
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(864, 268)
        Me.C1TrueDBGrid1.TabIndex = 18
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'AuthPurchaserBindingSource
        '
        Me.AuthPurchaserBindingSource.DataMember = "AuthPurchaser"
        Me.AuthPurchaserBindingSource.DataSource = Me.POSDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdupdateAuth)
        Me.Panel1.Controls.Add(Me.cmdenrollpurchaser)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(864, 45)
        Me.Panel1.TabIndex = 16
        '
        'cmdupdateAuth
        '
        Me.cmdupdateAuth.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdupdateAuth.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdupdateAuth.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdupdateAuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdupdateAuth.Image = My.Resources.Resources.Save
        Me.cmdupdateAuth.Location = New System.Drawing.Point(113, 0)
        Me.cmdupdateAuth.Name = "cmdupdateAuth"
        Me.cmdupdateAuth.Size = New System.Drawing.Size(113, 45)
        Me.cmdupdateAuth.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdupdateAuth.TabIndex = 12
        Me.cmdupdateAuth.Text = "Update Table"
        '
        'cmdenrollpurchaser
        '
        Me.cmdenrollpurchaser.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdenrollpurchaser.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdenrollpurchaser.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdenrollpurchaser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdenrollpurchaser.Image = My.Resources.Resources.Add_New
        Me.cmdenrollpurchaser.Location = New System.Drawing.Point(0, 0)
        Me.cmdenrollpurchaser.Name = "cmdenrollpurchaser"
        Me.cmdenrollpurchaser.Size = New System.Drawing.Size(113, 45)
        Me.cmdenrollpurchaser.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdenrollpurchaser.TabIndex = 11
        Me.cmdenrollpurchaser.Text = "Save"
        '
        'TabBuyDown
        '
        Me.TabBuyDown.Controls.Add(Me.C1TrueDBGrid3)
        Me.TabBuyDown.Controls.Add(Me.Panel3)
        Me.TabBuyDown.Controls.Add(Me.Panel4)
        Me.TabBuyDown.HorizontalScrollbarBarColor = True
        Me.TabBuyDown.Location = New System.Drawing.Point(4, 35)
        Me.TabBuyDown.Name = "TabBuyDown"
        Me.TabBuyDown.Padding = New System.Windows.Forms.Padding(0, 15, 0, 0)
        Me.TabBuyDown.Size = New System.Drawing.Size(864, 513)
        Me.TabBuyDown.TabIndex = 3
        Me.TabBuyDown.Text = "BuyDown"
        Me.TabBuyDown.VerticalScrollbarBarColor = True
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AlternatingRows = True
        Me.C1TrueDBGrid3.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid3.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid3.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid3.CaptionHeight = 20
        Me.C1TrueDBGrid3.DataSource = Me.BuyDownBindingSource
        Me.C1TrueDBGrid3.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.ExtendRightColumn = True
        Me.C1TrueDBGrid3.FilterBar = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 270)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RecordSelectors = False
        Me.C1TrueDBGrid3.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid3.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid3.RowHeight = 35
        Me.C1TrueDBGrid3.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(864, 243)
        Me.C1TrueDBGrid3.TabIndex = 21
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'BuyDownBindingSource
        '
        Me.BuyDownBindingSource.DataMember = "BuyDown"
        Me.BuyDownBindingSource.DataSource = Me.POSDataSet
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.MetroButton1)
        Me.Panel3.Controls.Add(Me.txtItemDescription_BuyDown)
        Me.Panel3.Controls.Add(Me.C1FlexGrid1)
        Me.Panel3.Controls.Add(Me.txtDate_BuyDown)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.cmdAddItem)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtAmount_BuyDown)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.txtUPC_BuyDown)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 60)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(864, 210)
        Me.Panel3.TabIndex = 19
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(132, 168)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(98, 29)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 32
        Me.MetroButton1.Text = "&Form"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtItemDescription_BuyDown
        '
        Me.txtItemDescription_BuyDown.AcceptsReturn = True
        Me.txtItemDescription_BuyDown.AutoSelectAll = True
        Me.txtItemDescription_BuyDown.BackColor = System.Drawing.Color.White
        Me.txtItemDescription_BuyDown.Border.BorderBottomWidth = 2
        Me.txtItemDescription_BuyDown.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtItemDescription_BuyDown.Border.BorderLeftWidth = 2
        Me.txtItemDescription_BuyDown.Border.BorderRightWidth = 2
        Me.txtItemDescription_BuyDown.Border.BorderTopWidth = 2
        Me.txtItemDescription_BuyDown.Border.Class = "TextBoxBorder"
        Me.txtItemDescription_BuyDown.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtItemDescription_BuyDown.DisabledBackColor = System.Drawing.Color.White
        Me.txtItemDescription_BuyDown.FocusHighlightEnabled = True
        Me.txtItemDescription_BuyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtItemDescription_BuyDown.ForeColor = System.Drawing.Color.Black
        Me.txtItemDescription_BuyDown.Location = New System.Drawing.Point(132, 84)
        Me.txtItemDescription_BuyDown.Name = "txtItemDescription_BuyDown"
        Me.txtItemDescription_BuyDown.Size = New System.Drawing.Size(310, 31)
        Me.txtItemDescription_BuyDown.TabIndex = 22
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.AllowEditing = False
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.Transparent
        Me.C1FlexGrid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.Light3D
        Me.C1FlexGrid1.ColumnInfo = resources.GetString("C1FlexGrid1.ColumnInfo")
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Segoe UI", 8.00188!)
        Me.C1FlexGrid1.ForeColor = System.Drawing.Color.Black
        Me.C1FlexGrid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.C1FlexGrid1.Location = New System.Drawing.Point(453, 11)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 2
        Me.C1FlexGrid1.Rows.DefaultSize = 21
        Me.C1FlexGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.RowRange
        Me.C1FlexGrid1.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Columns
        Me.C1FlexGrid1.Size = New System.Drawing.Size(403, 154)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 31
        Me.C1FlexGrid1.TabStop = False
        Me.C1FlexGrid1.Visible = False
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'txtDate_BuyDown
        '
        Me.txtDate_BuyDown.EditValue = New Date(2005, 5, 30, 0, 0, 0, 0)
        Me.txtDate_BuyDown.Location = New System.Drawing.Point(132, 124)
        Me.txtDate_BuyDown.Name = "txtDate_BuyDown"
        Me.txtDate_BuyDown.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDate_BuyDown.Properties.Appearance.Options.UseFont = True
        Me.txtDate_BuyDown.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDate_BuyDown.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDate_BuyDown.Size = New System.Drawing.Size(310, 30)
        Me.txtDate_BuyDown.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.Location = New System.Drawing.Point(42, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Expire Date"
        '
        'cmdAddItem
        '
        Me.cmdAddItem.AutoSize = True
        Me.cmdAddItem.Highlight = True
        Me.cmdAddItem.Location = New System.Drawing.Point(344, 168)
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.Size = New System.Drawing.Size(98, 29)
        Me.cmdAddItem.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAddItem.TabIndex = 24
        Me.cmdAddItem.Text = "&Add Item"
        Me.cmdAddItem.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(63, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 19)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Amount"
        '
        'txtAmount_BuyDown
        '
        Me.txtAmount_BuyDown.AutoSelectAll = True
        Me.txtAmount_BuyDown.BackColor = System.Drawing.Color.White
        Me.txtAmount_BuyDown.Border.BorderBottomWidth = 2
        Me.txtAmount_BuyDown.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAmount_BuyDown.Border.BorderLeftWidth = 2
        Me.txtAmount_BuyDown.Border.BorderRightWidth = 2
        Me.txtAmount_BuyDown.Border.BorderTopWidth = 2
        Me.txtAmount_BuyDown.Border.Class = "TextBoxBorder"
        Me.txtAmount_BuyDown.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAmount_BuyDown.DisabledBackColor = System.Drawing.Color.White
        Me.txtAmount_BuyDown.FocusHighlightEnabled = True
        Me.txtAmount_BuyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAmount_BuyDown.ForeColor = System.Drawing.Color.Black
        Me.txtAmount_BuyDown.Location = New System.Drawing.Point(132, 47)
        Me.txtAmount_BuyDown.Name = "txtAmount_BuyDown"
        Me.txtAmount_BuyDown.Size = New System.Drawing.Size(310, 31)
        Me.txtAmount_BuyDown.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(42, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 19)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Description"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(54, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 19)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "UPCCode"
        '
        'txtUPC_BuyDown
        '
        Me.txtUPC_BuyDown.AcceptsReturn = True
        Me.txtUPC_BuyDown.AutoSelectAll = True
        Me.txtUPC_BuyDown.BackColor = System.Drawing.Color.White
        Me.txtUPC_BuyDown.Border.BorderBottomWidth = 2
        Me.txtUPC_BuyDown.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtUPC_BuyDown.Border.BorderLeftWidth = 2
        Me.txtUPC_BuyDown.Border.BorderRightWidth = 2
        Me.txtUPC_BuyDown.Border.BorderTopWidth = 2
        Me.txtUPC_BuyDown.Border.Class = "TextBoxBorder"
        Me.txtUPC_BuyDown.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUPC_BuyDown.DisabledBackColor = System.Drawing.Color.White
        Me.txtUPC_BuyDown.FocusHighlightEnabled = True
        Me.txtUPC_BuyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtUPC_BuyDown.ForeColor = System.Drawing.Color.Black
        Me.txtUPC_BuyDown.Location = New System.Drawing.Point(132, 11)
        Me.txtUPC_BuyDown.Name = "txtUPC_BuyDown"
        Me.txtUPC_BuyDown.Size = New System.Drawing.Size(310, 31)
        Me.txtUPC_BuyDown.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.cmdRemove_BuyDown)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(864, 45)
        Me.Panel4.TabIndex = 20
        '
        'cmdRemove_BuyDown
        '
        Me.cmdRemove_BuyDown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRemove_BuyDown.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdRemove_BuyDown.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRemove_BuyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove_BuyDown.Image = My.Resources.Resources.Minus
        Me.cmdRemove_BuyDown.Location = New System.Drawing.Point(0, 0)
        Me.cmdRemove_BuyDown.Name = "cmdRemove_BuyDown"
        Me.cmdRemove_BuyDown.Size = New System.Drawing.Size(113, 45)
        Me.cmdRemove_BuyDown.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRemove_BuyDown.TabIndex = 14
        Me.cmdRemove_BuyDown.Text = "Remove Item"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ShipPayTableAdapter
        '
        Me.ShipPayTableAdapter.ClearBeforeFill = True
        '
        'AuthPurchaserTableAdapter
        '
        Me.AuthPurchaserTableAdapter.ClearBeforeFill = True
        '
        'PONumbersTableAdapter
        '
        Me.PONumbersTableAdapter.ClearBeforeFill = True
        '
        'BuyDownTableAdapter
        '
        Me.BuyDownTableAdapter.ClearBeforeFill = True
        '
        'frmCustomerInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(872, 645)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Panel12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmCustomerInput"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipPayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.MetroTabControl1.ResumeLayout(False)
        Me.C1DockingCustInput.ResumeLayout(False)
        Me.C1DockingPO.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PONumbersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.C1DockingAuthPur.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuthPurchaserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabBuyDown.ResumeLayout(False)
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuyDownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate_BuyDown.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate_BuyDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
