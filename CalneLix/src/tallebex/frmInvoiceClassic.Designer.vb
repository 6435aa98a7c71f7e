Namespace tallebex
Partial Class frmInvoiceClassic : Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceClassic))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.DockClassic = New C1.Win.C1Command.C1DockingTabPage()
        Me.panelInvoiceClassic = New System.Windows.Forms.Panel()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.flexGridInvoice = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.PanelTotals = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtItemQty = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCRVQty = New C1.Win.C1Input.C1NumericEdit()
        Me.txtSubTotal = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTax = New C1.Win.C1Input.C1NumericEdit()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PanelCash = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmd5 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd10 = New DevComponents.DotNetBar.ButtonX()
        Me.SlidePanel1 = New DevComponents.DotNetBar.Controls.SlidePanel()
        Me.chkEnableBuyDown = New System.Windows.Forms.CheckBox()
        Me.cmdSlide = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmdCustHistory = New System.Windows.Forms.PictureBox()
        Me.lblStreetShip = New System.Windows.Forms.Label()
        Me.lblCityShip = New System.Windows.Forms.Label()
        Me.txtPO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblZipCodeShip = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblCompanyName1 = New System.Windows.Forms.Label()
        Me.lblCustomerID = New System.Windows.Forms.Label()
        Me.lblCityBill = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblStateShip = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblStateBill = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblStreetBill = New System.Windows.Forms.Label()
        Me.lblCustomerBalance = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblStateLicense = New System.Windows.Forms.Label()
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblCreditLimit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblZipCodeBill = New System.Windows.Forms.Label()
        Me.cmboSalesRep = New System.Windows.Forms.ComboBox()
        Me.lblTobaccoLicense = New System.Windows.Forms.Label()
        Me.cmd20 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd50 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdIncreased = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCash = New DevComponents.DotNetBar.ButtonX()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtQuantity = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdPlus = New System.Windows.Forms.Panel()
        Me.cmdMinus = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtItemNumber = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl111201 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearchInvoice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DockButton = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DockMenu = New C1.Win.C1Command.C1DockingTabPage()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.cmdNoSale = New DevExpress.XtraEditors.TileItem()
        Me.cmdPrintLastInv = New DevExpress.XtraEditors.TileItem()
        Me.cmdTimeClock = New DevExpress.XtraEditors.TileItem()
        Me.cmdElectronicJournal = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.cmdShiftReport = New DevExpress.XtraEditors.TileItem()
        Me.cmdCloseDay = New DevExpress.XtraEditors.TileItem()
        Me.cmdFinancials = New DevExpress.XtraEditors.TileItem()
        Me.cmdWorkOrder = New DevExpress.XtraEditors.TileItem()
        Me.cmdBalance = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup4 = New DevExpress.XtraEditors.TileGroup()
        Me.cmdInitDevice = New DevExpress.XtraEditors.TileItem()
        Me.cmdOPOS = New DevExpress.XtraEditors.TileItem()
        Me.cmdReturnToMenu = New DevExpress.XtraEditors.TileItem()
        Me.cmdLogOut = New DevExpress.XtraEditors.TileItem()
        Me.C1DockingTabHybrid = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelGridHybrid = New System.Windows.Forms.Panel()
        Me.panelopos = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.PanelKeys = New System.Windows.Forms.Panel()
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        Me.cmdTouch_21 = New System.Windows.Forms.Button()
        Me.cmdTouch_19 = New System.Windows.Forms.Button()
        Me.cmdTouch_13 = New System.Windows.Forms.Button()
        Me.cmdTouch_20 = New System.Windows.Forms.Button()
        Me.cmdTouch_14 = New System.Windows.Forms.Button()
        Me.cmdTouch_18 = New System.Windows.Forms.Button()
        Me.cmdTouch_17 = New System.Windows.Forms.Button()
        Me.cmdTouch_16 = New System.Windows.Forms.Button()
        Me.cmdTouch_15 = New System.Windows.Forms.Button()
        Me.cmdTouch_22 = New System.Windows.Forms.Button()
        Me.cmdTouch_23 = New System.Windows.Forms.Button()
        Me.cmdTouch_24 = New System.Windows.Forms.Button()
        Me.cmdTouch_7 = New System.Windows.Forms.Button()
        Me.cmdTouch_1 = New System.Windows.Forms.Button()
        Me.cmdTouch_8 = New System.Windows.Forms.Button()
        Me.cmdTouch_2 = New System.Windows.Forms.Button()
        Me.cmdTouch_Spare1 = New MetroFramework.Controls.MetroButton()
        Me.cmdTouch_6 = New System.Windows.Forms.Button()
        Me.cmdTouch_Spare2 = New MetroFramework.Controls.MetroButton()
        Me.cmdWicMode = New MetroFramework.Controls.MetroButton()
        Me.btn3 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_Enter = New MetroFramework.Controls.MetroButton()
        Me.cmdTouch = New MetroFramework.Controls.MetroButton()
        Me.btn6 = New DevComponents.DotNetBar.ButtonX()
        Me.btn00 = New DevComponents.DotNetBar.ButtonX()
        Me.btn9 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_9 = New System.Windows.Forms.Button()
        Me.btn2 = New DevComponents.DotNetBar.ButtonX()
        Me.btn7 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_5 = New System.Windows.Forms.Button()
        Me.btn5 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_4 = New System.Windows.Forms.Button()
        Me.btn8 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_3 = New System.Windows.Forms.Button()
        Me.cmdTouch_10 = New System.Windows.Forms.Button()
        Me.btn4 = New DevComponents.DotNetBar.ButtonX()
        Me.btn0 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClear = New DevComponents.DotNetBar.ButtonX()
        Me.btn1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTouch_11 = New System.Windows.Forms.Button()
        Me.cmdTouch_12 = New System.Windows.Forms.Button()
        Me.PanelTopHybrid = New System.Windows.Forms.Panel()
        Me.txtScreenKeyboard = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PanelTotalHybrid = New System.Windows.Forms.Panel()
        Me.C1DockingTabToshiba = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelGridToshuba = New System.Windows.Forms.Panel()
        Me.PanelTotalsToshiba = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.DockToshiba1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_8 = New System.Windows.Forms.Button()
        Me.cmdToshiba_7 = New System.Windows.Forms.Button()
        Me.cmdToshiba_6 = New System.Windows.Forms.Button()
        Me.cmdToshiba_5 = New System.Windows.Forms.Button()
        Me.cmdToshiba_4 = New System.Windows.Forms.Button()
        Me.cmdToshiba_3 = New System.Windows.Forms.Button()
        Me.cmdToshiba_2 = New System.Windows.Forms.Button()
        Me.cmdToshiba_1 = New System.Windows.Forms.Button()
        Me.DockToshiba2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_16 = New System.Windows.Forms.Button()
        Me.cmdToshiba_15 = New System.Windows.Forms.Button()
        Me.cmdToshiba_14 = New System.Windows.Forms.Button()
        Me.cmdToshiba_13 = New System.Windows.Forms.Button()
        Me.cmdToshiba_12 = New System.Windows.Forms.Button()
        Me.cmdToshiba_11 = New System.Windows.Forms.Button()
        Me.cmdToshiba_10 = New System.Windows.Forms.Button()
        Me.cmdToshiba_9 = New System.Windows.Forms.Button()
        Me.DockToshiba3 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_24 = New System.Windows.Forms.Button()
        Me.cmdToshiba_23 = New System.Windows.Forms.Button()
        Me.cmdToshiba_22 = New System.Windows.Forms.Button()
        Me.cmdToshiba_21 = New System.Windows.Forms.Button()
        Me.cmdToshiba_20 = New System.Windows.Forms.Button()
        Me.cmdToshiba_19 = New System.Windows.Forms.Button()
        Me.cmdToshiba_18 = New System.Windows.Forms.Button()
        Me.cmdToshiba_17 = New System.Windows.Forms.Button()
        Me.PanelTopToshiba = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblWICMode = New System.Windows.Forms.Label()
        Me.ContextEditgrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextEditItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerOPOS = New System.Windows.Forms.Timer(Me.components)
        Me.PoleDisplay = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPortAveryScale = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerAveryScale = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.txtTaxRate1 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtOrderNumber = New C1.Win.C1Input.C1TextBox()
        Me.txtTaxRate4 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxRate2 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxRate3 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtFoodStampExempt = New C1.Win.C1Input.C1NumericEdit()
        Me.txtFoodStampAmount = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdTender = New DevComponents.DotNetBar.ButtonX()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.cmdExit = New DevComponents.DotNetBar.ButtonX()
        Me.cmdGiftCard = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPause = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDiscount = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRecall = New DevComponents.DotNetBar.ButtonX()
        Me.cmdHold = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPriceCheck = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCancel = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRemove = New DevComponents.DotNetBar.ButtonX()
        Me.cmdMenu = New DevComponents.DotNetBar.ButtonX()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.WICEndorseTableAdapter = New CalneLix.POSDataSetTableAdapters.WICEndorseTableAdapter()
        Me.BindingSourceWIC = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.SalesRepsTableAdapter = New CalneLix.POSDataSetTableAdapters.SalesRepsTableAdapter()
        Me.SalesRepsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.DockClassic.SuspendLayout()
        Me.panelInvoiceClassic.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flexGridInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTotals.SuspendLayout()
        CType(Me.txtItemQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCRVQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelCash.SuspendLayout()
        Me.SlidePanel1.SuspendLayout()
        CType(Me.cmdSlide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdCustHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockButton.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.DockMenu.SuspendLayout()
        Me.C1DockingTabHybrid.SuspendLayout()
        Me.PanelGridHybrid.SuspendLayout()
        Me.PanelKeys.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.PanelTopHybrid.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabToshiba.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.DockToshiba1.SuspendLayout()
        Me.DockToshiba2.SuspendLayout()
        Me.DockToshiba3.SuspendLayout()
        Me.PanelTopToshiba.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextEditgrid.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtTaxRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxRate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodStampExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodStampAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceWIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesRepsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab1.Controls.Add(Me.DockClassic)
        Me.C1DockingTab1.Controls.Add(Me.DockButton)
        Me.C1DockingTab1.Controls.Add(Me.DockMenu)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabHybrid)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabToshiba)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTab1.Indent = 4
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 94)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Padding = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.Size = New System.Drawing.Size(1128, 587)
        Me.C1DockingTab1.TabIndex = 0
        Me.C1DockingTab1.TabsSpacing = 5
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2010
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Black
        '
        'DockClassic
        '
        Me.DockClassic.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.DockClassic.Controls.Add(Me.panelInvoiceClassic)
        Me.DockClassic.Controls.Add(Me.Panel5)
        Me.DockClassic.ForeColor = System.Drawing.Color.Black
        Me.DockClassic.Location = New System.Drawing.Point(0, 0)
        Me.DockClassic.Name = "DockClassic"
        Me.DockClassic.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.DockClassic.Size = New System.Drawing.Size(1128, 567)
        Me.DockClassic.TabBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.DockClassic.TabBackColorSelected = System.Drawing.SystemColors.ActiveBorder
        Me.DockClassic.TabIndex = 0
        Me.DockClassic.TabStop = False
        Me.DockClassic.Text = "Dock Classic"
        '
        'panelInvoiceClassic
        '
        Me.panelInvoiceClassic.BackColor = System.Drawing.Color.Transparent
        Me.panelInvoiceClassic.Controls.Add(Me.C1FlexGrid1)
        Me.panelInvoiceClassic.Controls.Add(Me.flexGridInvoice)
        Me.panelInvoiceClassic.Controls.Add(Me.PanelTotals)
        Me.panelInvoiceClassic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelInvoiceClassic.ForeColor = System.Drawing.Color.Black
        Me.panelInvoiceClassic.Location = New System.Drawing.Point(389, 0)
        Me.panelInvoiceClassic.Name = "panelInvoiceClassic"
        Me.panelInvoiceClassic.Size = New System.Drawing.Size(734, 567)
        Me.panelInvoiceClassic.TabIndex = 5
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
        Me.C1FlexGrid1.Location = New System.Drawing.Point(119, 74)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 2
        Me.C1FlexGrid1.Rows.DefaultSize = 21
        Me.C1FlexGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.RowRange
        Me.C1FlexGrid1.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.Auto
        Me.C1FlexGrid1.Size = New System.Drawing.Size(367, 138)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 12
        Me.C1FlexGrid1.TabStop = False
        Me.C1FlexGrid1.Visible = False
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'flexGridInvoice
        '
        Me.flexGridInvoice.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.flexGridInvoice.AllowEditing = False
        Me.flexGridInvoice.AutoClipboard = True
        Me.flexGridInvoice.BackColor = System.Drawing.Color.Transparent
        Me.flexGridInvoice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.flexGridInvoice.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.[None]
        Me.flexGridInvoice.ColumnInfo = resources.GetString("flexGridInvoice.ColumnInfo")
        Me.flexGridInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flexGridInvoice.ExtendLastCol = True
        Me.flexGridInvoice.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Me.flexGridInvoice.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.flexGridInvoice.ForeColor = System.Drawing.Color.Black
        Me.flexGridInvoice.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.flexGridInvoice.Location = New System.Drawing.Point(0, 0)
        Me.flexGridInvoice.Name = "flexGridInvoice"
        Me.flexGridInvoice.Rows.Count = 10
        Me.flexGridInvoice.Rows.DefaultSize = 28
        Me.flexGridInvoice.Rows.MaxSize = 35
        Me.flexGridInvoice.Rows.MinSize = 35
        Me.flexGridInvoice.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.flexGridInvoice.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.flexGridInvoice.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.flexGridInvoice.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.WhenFocused
        Me.flexGridInvoice.ShowCursor = True
        Me.flexGridInvoice.ShowThemedHeaders = C1.Win.C1FlexGrid.ShowThemedHeadersEnum.All
        Me.flexGridInvoice.Size = New System.Drawing.Size(734, 516)
        Me.flexGridInvoice.StyleInfo = resources.GetString("flexGridInvoice.StyleInfo")
        Me.flexGridInvoice.SubtotalPosition = C1.Win.C1FlexGrid.SubtotalPositionEnum.BelowData
        Me.flexGridInvoice.TabIndex = 13
        Me.flexGridInvoice.TabStop = False
        Me.flexGridInvoice.Tree.LineColor = System.Drawing.Color.Transparent
        Me.flexGridInvoice.Tree.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.flexGridInvoice.Tree.Style = C1.Win.C1FlexGrid.TreeStyleFlags.None
        Me.flexGridInvoice.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'PanelTotals
        '
        Me.PanelTotals.BackColor = System.Drawing.Color.White
        Me.PanelTotals.Controls.Add(Me.Label13)
        Me.PanelTotals.Controls.Add(Me.Label8)
        Me.PanelTotals.Controls.Add(Me.Label7)
        Me.PanelTotals.Controls.Add(Me.Label5)
        Me.PanelTotals.Controls.Add(Me.txtItemQty)
        Me.PanelTotals.Controls.Add(Me.txtTotal)
        Me.PanelTotals.Controls.Add(Me.Label9)
        Me.PanelTotals.Controls.Add(Me.txtCRVQty)
        Me.PanelTotals.Controls.Add(Me.txtSubTotal)
        Me.PanelTotals.Controls.Add(Me.txtTax)
        Me.PanelTotals.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.PanelTotals, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.PanelTotals.ForeColor = System.Drawing.Color.Black
        Me.PanelTotals.Location = New System.Drawing.Point(0, 516)
        Me.PanelTotals.Name = "PanelTotals"
        Me.PanelTotals.Size = New System.Drawing.Size(734, 51)
        Me.PanelTotals.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(552, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "TOTAL:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(387, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "SUB TOTAL:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(275, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "TAX:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(147, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 16)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "QTY:"
        '
        'txtItemQty
        '
        Me.txtItemQty.BackColor = System.Drawing.Color.Transparent
        Me.txtItemQty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtItemQty.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtItemQty.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtItemQty.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.txtItemQty, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.txtItemQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.744!, System.Drawing.FontStyle.Bold)
        Me.txtItemQty.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedInput
        Me.txtItemQty.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtItemQty.Location = New System.Drawing.Point(185, 25)
        Me.txtItemQty.Name = "txtItemQty"
        Me.txtItemQty.ReadOnly = True
        Me.txtItemQty.Size = New System.Drawing.Size(84, 18)
        Me.txtItemQty.TabIndex = 20
        Me.txtItemQty.TabStop = False
        Me.txtItemQty.Tag = Nothing
        Me.txtItemQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtItemQty.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtItemQty.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.txtTotal, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.44533!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Black
        Me.txtTotal.Location = New System.Drawing.Point(604, 4)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(130, 39)
        Me.txtTotal.TabIndex = 18
        Me.txtTotal.TabStop = False
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(2, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 16)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "CRV QTY:"
        '
        'txtCRVQty
        '
        Me.txtCRVQty.BackColor = System.Drawing.Color.Transparent
        Me.txtCRVQty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRVQty.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCRVQty.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtCRVQty.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.txtCRVQty, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.txtCRVQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.744!, System.Drawing.FontStyle.Bold)
        Me.txtCRVQty.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedInput
        Me.txtCRVQty.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtCRVQty.Location = New System.Drawing.Point(63, 25)
        Me.txtCRVQty.Name = "txtCRVQty"
        Me.txtCRVQty.ReadOnly = True
        Me.txtCRVQty.Size = New System.Drawing.Size(79, 18)
        Me.txtCRVQty.TabIndex = 19
        Me.txtCRVQty.TabStop = False
        Me.txtCRVQty.Tag = Nothing
        Me.txtCRVQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCRVQty.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtCRVQty.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotal.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSubTotal.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtSubTotal.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.txtSubTotal, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.744!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotal.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedInput
        Me.txtSubTotal.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtSubTotal.Location = New System.Drawing.Point(471, 25)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(75, 18)
        Me.txtSubTotal.TabIndex = 15
        Me.txtSubTotal.TabStop = False
        Me.txtSubTotal.Tag = Nothing
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSubTotal.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtSubTotal.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.Color.Transparent
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTax.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTax.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtTax.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.txtTax, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.744!, System.Drawing.FontStyle.Bold)
        Me.txtTax.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedInput
        Me.txtTax.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTax.Location = New System.Drawing.Point(310, 25)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(71, 18)
        Me.txtTax.TabIndex = 16
        Me.txtTax.TabStop = False
        Me.txtTax.Tag = Nothing
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTax.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTax.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel5.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(389, 567)
        Me.Panel5.TabIndex = 31
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.PanelCash)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.ForeColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(0, 218)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(389, 349)
        Me.Panel8.TabIndex = 112
        '
        'PanelCash
        '
        Me.PanelCash.BackColor = System.Drawing.Color.Transparent
        Me.PanelCash.Controls.Add(Me.cmd5)
        Me.PanelCash.Controls.Add(Me.cmd10)
        Me.PanelCash.Controls.Add(Me.SlidePanel1)
        Me.PanelCash.Controls.Add(Me.cmd20)
        Me.PanelCash.Controls.Add(Me.cmd50)
        Me.PanelCash.Controls.Add(Me.cmdIncreased)
        Me.PanelCash.Controls.Add(Me.cmdCash)
        Me.PanelCash.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelCash.ForeColor = System.Drawing.Color.Black
        Me.PanelCash.Location = New System.Drawing.Point(0, 84)
        Me.PanelCash.Name = "PanelCash"
        Me.PanelCash.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.PanelCash.Size = New System.Drawing.Size(389, 265)
        Me.PanelCash.TabIndex = 44
        '
        'cmd5
        '
        Me.cmd5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmd5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmd5.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmd5.Location = New System.Drawing.Point(23, 3)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(164, 65)
        Me.cmd5.TabIndex = 23
        Me.cmd5.Text = "CASH $5"
        Me.cmd5.TextColor = System.Drawing.Color.White
        '
        'cmd10
        '
        Me.cmd10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmd10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmd10.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmd10.Location = New System.Drawing.Point(193, 3)
        Me.cmd10.Name = "cmd10"
        Me.cmd10.Size = New System.Drawing.Size(164, 65)
        Me.cmd10.TabIndex = 24
        Me.cmd10.Text = "CASH $10"
        Me.cmd10.TextColor = System.Drawing.Color.White
        '
        'SlidePanel1
        '
        Me.SlidePanel1.BackColor = System.Drawing.Color.White
        Me.SlidePanel1.Controls.Add(Me.chkEnableBuyDown)
        Me.SlidePanel1.Controls.Add(Me.cmdSlide)
        Me.SlidePanel1.Controls.Add(Me.Label15)
        Me.SlidePanel1.Controls.Add(Me.cmdCustHistory)
        Me.SlidePanel1.Controls.Add(Me.lblStreetShip)
        Me.SlidePanel1.Controls.Add(Me.lblCityShip)
        Me.SlidePanel1.Controls.Add(Me.txtPO)
        Me.SlidePanel1.Controls.Add(Me.lblZipCodeShip)
        Me.SlidePanel1.Controls.Add(Me.Label12)
        Me.SlidePanel1.Controls.Add(Me.lblCompanyName)
        Me.SlidePanel1.Controls.Add(Me.Label20)
        Me.SlidePanel1.Controls.Add(Me.lblCompanyName1)
        Me.SlidePanel1.Controls.Add(Me.lblCustomerID)
        Me.SlidePanel1.Controls.Add(Me.lblCityBill)
        Me.SlidePanel1.Controls.Add(Me.Label17)
        Me.SlidePanel1.Controls.Add(Me.lblStateShip)
        Me.SlidePanel1.Controls.Add(Me.Label11)
        Me.SlidePanel1.Controls.Add(Me.lblStateBill)
        Me.SlidePanel1.Controls.Add(Me.Label16)
        Me.SlidePanel1.Controls.Add(Me.Label19)
        Me.SlidePanel1.Controls.Add(Me.lblNote)
        Me.SlidePanel1.Controls.Add(Me.lblStreetBill)
        Me.SlidePanel1.Controls.Add(Me.lblCustomerBalance)
        Me.SlidePanel1.Controls.Add(Me.Label18)
        Me.SlidePanel1.Controls.Add(Me.lblStateLicense)
        Me.SlidePanel1.Controls.Add(Me.lblLevel)
        Me.SlidePanel1.Controls.Add(Me.Label10)
        Me.SlidePanel1.Controls.Add(Me.lblCreditLimit)
        Me.SlidePanel1.Controls.Add(Me.Label6)
        Me.SlidePanel1.Controls.Add(Me.lblZipCodeBill)
        Me.SlidePanel1.Controls.Add(Me.cmboSalesRep)
        Me.SlidePanel1.Controls.Add(Me.lblTobaccoLicense)
        Me.SlidePanel1.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.SlidePanel1.ForeColor = System.Drawing.Color.Black
        Me.SlidePanel1.Location = New System.Drawing.Point(23, 74)
        Me.SlidePanel1.Name = "SlidePanel1"
        Me.SlidePanel1.Size = New System.Drawing.Size(389, 339)
        Me.SlidePanel1.TabIndex = 42
        Me.SlidePanel1.Text = "SlidePanel1"
        Me.SlidePanel1.UsesBlockingAnimation = False
        Me.SlidePanel1.Visible = False
        '
        'chkEnableBuyDown
        '
        Me.chkEnableBuyDown.AutoSize = True
        Me.chkEnableBuyDown.BackColor = System.Drawing.Color.White
        Me.chkEnableBuyDown.ForeColor = System.Drawing.Color.Black
        Me.chkEnableBuyDown.Location = New System.Drawing.Point(20, 265)
        Me.chkEnableBuyDown.Name = "chkEnableBuyDown"
        Me.chkEnableBuyDown.Size = New System.Drawing.Size(79, 17)
        Me.chkEnableBuyDown.TabIndex = 67
        Me.chkEnableBuyDown.Text = "Buy Down"
        Me.chkEnableBuyDown.UseVisualStyleBackColor = False
        '
        'cmdSlide
        '
        Me.cmdSlide.BackColor = System.Drawing.Color.Transparent
        Me.cmdSlide.ForeColor = System.Drawing.Color.Black
        Me.cmdSlide.Image = Global.CalneLix.My.Resources.Resources.nav_left
        Me.cmdSlide.Location = New System.Drawing.Point(329, 294)
        Me.cmdSlide.Name = "cmdSlide"
        Me.cmdSlide.Size = New System.Drawing.Size(32, 33)
        Me.cmdSlide.TabIndex = 64
        Me.cmdSlide.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(17, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Bill to:"
        '
        'cmdCustHistory
        '
        Me.cmdCustHistory.BackColor = System.Drawing.Color.Transparent
        Me.cmdCustHistory.ForeColor = System.Drawing.Color.Black
        Me.cmdCustHistory.Image = Global.CalneLix.My.Resources.Resources.Search_Find
        Me.cmdCustHistory.Location = New System.Drawing.Point(329, 21)
        Me.cmdCustHistory.Name = "cmdCustHistory"
        Me.cmdCustHistory.Size = New System.Drawing.Size(32, 33)
        Me.cmdCustHistory.TabIndex = 66
        Me.cmdCustHistory.TabStop = False
        '
        'lblStreetShip
        '
        Me.lblStreetShip.AutoSize = True
        Me.lblStreetShip.BackColor = System.Drawing.Color.Transparent
        Me.lblStreetShip.ForeColor = System.Drawing.Color.Black
        Me.lblStreetShip.Location = New System.Drawing.Point(17, 179)
        Me.lblStreetShip.Name = "lblStreetShip"
        Me.lblStreetShip.Size = New System.Drawing.Size(60, 13)
        Me.lblStreetShip.TabIndex = 50
        Me.lblStreetShip.Text = "StreetShip"
        '
        'lblCityShip
        '
        Me.lblCityShip.AutoSize = True
        Me.lblCityShip.BackColor = System.Drawing.Color.Transparent
        Me.lblCityShip.ForeColor = System.Drawing.Color.Black
        Me.lblCityShip.Location = New System.Drawing.Point(17, 196)
        Me.lblCityShip.Name = "lblCityShip"
        Me.lblCityShip.Size = New System.Drawing.Size(49, 13)
        Me.lblCityShip.TabIndex = 51
        Me.lblCityShip.Text = "CityShip"
        '
        'txtPO
        '
        Me.txtPO.AutoSelectAll = True
        Me.txtPO.BackColor = System.Drawing.Color.White
        Me.txtPO.Border.BorderBottomWidth = 2
        Me.txtPO.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPO.Border.BorderLeftWidth = 2
        Me.txtPO.Border.BorderRightWidth = 2
        Me.txtPO.Border.BorderTopWidth = 2
        Me.txtPO.Border.Class = "TextBoxBorder"
        Me.txtPO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPO.DisabledBackColor = System.Drawing.Color.White
        Me.txtPO.FocusHighlightEnabled = True
        Me.txtPO.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.txtPO.ForeColor = System.Drawing.Color.Black
        Me.txtPO.Location = New System.Drawing.Point(167, 300)
        Me.txtPO.Name = "txtPO"
        Me.txtPO.Size = New System.Drawing.Size(130, 23)
        Me.txtPO.TabIndex = 65
        Me.txtPO.WordWrap = False
        '
        'lblZipCodeShip
        '
        Me.lblZipCodeShip.AutoSize = True
        Me.lblZipCodeShip.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCodeShip.ForeColor = System.Drawing.Color.Black
        Me.lblZipCodeShip.Location = New System.Drawing.Point(180, 196)
        Me.lblZipCodeShip.Name = "lblZipCodeShip"
        Me.lblZipCodeShip.Size = New System.Drawing.Size(73, 13)
        Me.lblZipCodeShip.TabIndex = 53
        Me.lblZipCodeShip.Text = "ZipCodeShip"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(17, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Notes................. :"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(17, 33)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(55, 13)
        Me.lblCompanyName.TabIndex = 34
        Me.lblCompanyName.Text = "Company"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(164, 284)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Purchase Order"
        '
        'lblCompanyName1
        '
        Me.lblCompanyName1.AutoSize = True
        Me.lblCompanyName1.BackColor = System.Drawing.Color.Transparent
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
End Namespace
