Namespace tallebex
Partial Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInvoiceTouch))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.MetroTilePanel1 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuAddCustomer = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.DockButton = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SlidePanel1 = New DevComponents.DotNetBar.Controls.SlidePanel()
        Me.chkEnableBuyDown = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCreditLimit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblZipCodeBill = New System.Windows.Forms.Label()
        Me.cmboSalesRep = New System.Windows.Forms.ComboBox()
        Me.lblTobaccoLicense = New System.Windows.Forms.Label()
        Me.cmdSlide = New System.Windows.Forms.PictureBox()
        Me.cmdCustHistory = New System.Windows.Forms.PictureBox()
        Me.DockSubMenu = New C1.Win.C1Command.C1DockingTabPage()
        Me.panelSubMenu = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdSubMenuLast = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSubDown = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSubFirst = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSub_Up = New DevComponents.DotNetBar.ButtonX()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.DockClassic = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.txtCRVQty = New System.Windows.Forms.TextBox()
        Me.RadialMenu1 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialHere = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialToGo = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialDriveThru = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialPhone = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialOverRideKitchen = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialDone = New DevComponents.DotNetBar.RadialMenuItem()
        Me.txtItemQty = New System.Windows.Forms.TextBox()
        Me.txtTaxRate4 = New System.Windows.Forms.TextBox()
        Me.txtTaxRate3 = New System.Windows.Forms.TextBox()
        Me.txtTaxRate2 = New System.Windows.Forms.TextBox()
        Me.txtTaxRate1 = New System.Windows.Forms.TextBox()
        Me.lblComments = New System.Windows.Forms.Label()
        Me.C1DockingTabNotes = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.KeyboardControl1 = New DevComponents.DotNetBar.Keyboard.KeyboardControl()
        Me.cmdSaveNote = New MetroFramework.Controls.MetroButton()
        Me.txtcomment = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.C1DockingTabOnlineOrder = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdWaitOnline = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdProcessOnline = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.UserControl13 = New MetroButtonsMoe.UserControl1()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSearchInvoice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdClearSearchInv = New System.Windows.Forms.PictureBox()
        Me.lbl111201 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TouchKeyboard1 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        Me.TouchKeyboard2 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        Me.TimerAveryScale = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPortAveryScale = New System.IO.Ports.SerialPort(Me.components)
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdCloseSearchInv = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtQuantity = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdPlus = New System.Windows.Forms.Panel()
        Me.cmdMinus = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtItemNumber = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtOrderNumber = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cmdDriveThru = New MetroFramework.Controls.MetroTile()
        Me.CmdPhone = New MetroFramework.Controls.MetroTile()
        Me.cmdToGo = New MetroFramework.Controls.MetroTile()
        Me.cmdHere = New MetroFramework.Controls.MetroTile()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkOverideKitchen = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmdDone = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGuest = New DevExpress.XtraEditors.SimpleButton()
        Me.C1Sizer3 = New C1.Win.C1Sizer.C1Sizer()
        Me.cmdNote = New DevComponents.DotNetBar.ButtonX()
        Me.cmdGiftCard = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDiscount = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCancel = New DevComponents.DotNetBar.ButtonX()
        Me.cmdMenu = New DevComponents.DotNetBar.ButtonX()
        Me.cmdTender = New DevComponents.DotNetBar.ButtonX()
        Me.cmdHold = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRecall = New DevComponents.DotNetBar.ButtonX()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSubTotal = New C1.Win.C1Input.C1NumericEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTax = New C1.Win.C1Input.C1NumericEdit()
        Me.RadialMenu2 = New DevComponents.DotNetBar.RadialMenu()
        Me.RadialRemoveItem = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialAdjustPrice = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialDiscount = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialClose = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialQty = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialModifier = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadiaModifierPanel = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialPreModifier = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod1 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod2 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod3 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod4 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod5 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialMod6 = New DevComponents.DotNetBar.RadialMenuItem()
        Me.RadialNote = New DevComponents.DotNetBar.RadialMenuItem()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtTotalSplit1 = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSplit1 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxSplit1 = New C1.Win.C1Input.C1NumericEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.S1 = New System.Windows.Forms.Panel()
        Me.Switch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.S2 = New System.Windows.Forms.Panel()
        Me.Switch2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTotalSplit2 = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSplit2 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxSplit2 = New C1.Win.C1Input.C1NumericEdit()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.S3 = New System.Windows.Forms.Panel()
        Me.Switch3 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTotalSplit3 = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSplit3 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxSplit3 = New C1.Win.C1Input.C1NumericEdit()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.S4 = New System.Windows.Forms.Panel()
        Me.Switch4 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtTotalSplit4 = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSplit4 = New C1.Win.C1Input.C1NumericEdit()
        Me.txtTaxSplit4 = New C1.Win.C1Input.C1NumericEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitPanel1 = New DevComponents.DotNetBar.PanelEx()
        Me.FlexSplit1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.FlexSplit2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.FlexSplit3 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.FlexSplit4 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.UserControl12 = New MetroButtonsMoe.UserControl1()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.flexGridInvoice = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.C1DockingTab3 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabMenu = New C1.Win.C1Command.C1DockingTabPage()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.cmdNoSale = New DevExpress.XtraEditors.TileItem()
        Me.cmdPrintLastInv = New DevExpress.XtraEditors.TileItem()
        Me.cmdTimeClock = New DevExpress.XtraEditors.TileItem()
        Me.cmdElectronicJournal = New DevExpress.XtraEditors.TileItem()
        Me.cmdSearchforInv = New DevExpress.XtraEditors.TileItem()
        Me.cmdSplitCheck = New DevExpress.XtraEditors.TileItem()
        Me.TileOnlineOrder = New DevExpress.XtraEditors.TileItem()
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
        Me.cmdExit = New DevExpress.XtraEditors.TileItem()
        Me.C1DockingTabSplitCheck = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.cmdSplitPrintTickets = New MetroFramework.Controls.MetroButton()
        Me.cmdCompleteSplit = New MetroFramework.Controls.MetroButton()
        Me.cmdSplitStartOver = New MetroFramework.Controls.MetroButton()
        Me.cmdSplit = New MetroFramework.Controls.MetroButton()
        Me.PoleDisplay = New System.IO.Ports.SerialPort(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TimerOnlineOrder = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDisplayOrder = New System.Windows.Forms.Timer(Me.components)
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.DockButton.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SlidePanel1.SuspendLayout()
        CType(Me.cmdSlide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdCustHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockSubMenu.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.DockClassic.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.C1DockingTabNotes.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.C1DockingTabOnlineOrder.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.cmdClearSearchInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.cmdCloseSearchInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.chkOverideKitchen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer3.SuspendLayout()
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.txtSubTotalSplit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxSplit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.S1.SuspendLayout()
        CType(Me.Switch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.S2.SuspendLayout()
        CType(Me.Switch2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalSplit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxSplit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.S3.SuspendLayout()
        CType(Me.Switch3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalSplit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxSplit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.S4.SuspendLayout()
        CType(Me.Switch4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalSplit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxSplit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SplitPanel1.SuspendLayout()
        CType(Me.FlexSplit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.FlexSplit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        CType(Me.FlexSplit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        CType(Me.FlexSplit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.flexGridInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab3.SuspendLayout()
        Me.C1DockingTabMain.SuspendLayout()
        Me.C1DockingTabMenu.SuspendLayout()
        Me.C1DockingTabSplitCheck.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(86, 235)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(156, 20)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Visible = False
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.White
        Me.C1FlexGrid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.XpThemes
        Me.C1FlexGrid1.ColumnInfo = resources.GetString("C1FlexGrid1.ColumnInfo")
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.C1FlexGrid1.ForeColor = System.Drawing.Color.Black
        Me.C1FlexGrid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.C1FlexGrid1.Location = New System.Drawing.Point(9, 233)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 5
        Me.C1FlexGrid1.Rows.DefaultSize = 19
        Me.C1FlexGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.RowRange
        Me.C1FlexGrid1.Size = New System.Drawing.Size(405, 110)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 12
        Me.C1FlexGrid1.Visible = False
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel6.Controls.Add(Me.MetroTilePanel1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(0, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1002, 131)
        Me.Panel6.TabIndex = 32
        '
        'MetroTilePanel1
        '
        Me.MetroTilePanel1.BackColor = System.Drawing.Color.White
        Me.MetroTilePanel1.BackgroundStyle.Class = "MetroTileGroupTitle"
        Me.MetroTilePanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel1.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTilePanel1.DragDropSupport = True
        Me.MetroTilePanel1.ForeColor = System.Drawing.Color.Black
        Me.MetroTilePanel1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.MetroTilePanel1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.MetroTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.MetroTilePanel1.Name = "MetroTilePanel1"
        Me.MetroTilePanel1.Size = New System.Drawing.Size(1002, 131)
        Me.MetroTilePanel1.TabIndex = 1
        Me.MetroTilePanel1.Text = "MetroTilePanel1"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.MultiLine = True
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleVisible = False
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'ContextMenuAddCustomer
        '
        Me.ContextMenuAddCustomer.Name = "ContextMenuAddCustomer"
        Me.ContextMenuAddCustomer.Size = New System.Drawing.Size(61, 4)
        Me.ContextMenuAddCustomer.Text = "Add New Customer"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab1.Controls.Add(Me.DockButton)
        Me.C1DockingTab1.Controls.Add(Me.DockSubMenu)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.C1DockingTab1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.C1DockingTab1.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(1002, 667)
        Me.C1DockingTab1.SplitterWidth = 1
        Me.C1DockingTab1.TabIndex = 35
        Me.C1DockingTab1.TabsSpacing = 6
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'DockButton
        '
        Me.DockButton.CaptionText = "DockButton"
        Me.DockButton.Controls.Add(Me.Panel4)
        Me.DockButton.ForeColor = System.Drawing.Color.Black
        Me.DockButton.Location = New System.Drawing.Point(0, 0)
        Me.DockButton.Name = "DockButton"
        Me.DockButton.Size = New System.Drawing.Size(1002, 643)
        Me.DockButton.TabIndex = 0
        Me.DockButton.Text = "DockButton"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.SlidePanel1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1002, 643)
        Me.Panel4.TabIndex = 31
        '
        'SlidePanel1
        '
        Me.SlidePanel1.BackColor = System.Drawing.Color.White
        Me.SlidePanel1.Controls.Add(Me.chkEnableBuyDown)
        Me.SlidePanel1.Controls.Add(Me.Label15)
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
        Me.SlidePanel1.Controls.Add(Me.Label2)
        Me.SlidePanel1.Controls.Add(Me.lblCreditLimit)
        Me.SlidePanel1.Controls.Add(Me.Label6)
        Me.SlidePanel1.Controls.Add(Me.lblZipCodeBill)
        Me.SlidePanel1.Controls.Add(Me.cmboSalesRep)
        Me.SlidePanel1.Controls.Add(Me.lblTobaccoLicense)
        Me.SlidePanel1.Controls.Add(Me.cmdSlide)
        Me.SlidePanel1.Controls.Add(Me.cmdCustHistory)
        Me.SlidePanel1.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.SlidePanel1.ForeColor = System.Drawing.Color.Black
        Me.SlidePanel1.Location = New System.Drawing.Point(0, 301)
        Me.SlidePanel1.Name = "SlidePanel1"
        Me.SlidePanel1.Size = New System.Drawing.Size(389, 339)
        Me.SlidePanel1.TabIndex = 43
        Me.SlidePanel1.Text = "SlidePanel1"
        Me.SlidePanel1.UsesBlockingAnimation = False
        Me.SlidePanel1.Visible = False
        '
        'chkEnableBuyDown
        '
        Me.chkEnableBuyDown.AutoSize = True
        Me.chkEnableBuyDown.BackColor = System.Drawing.Color.White
        Me.chkEnableBuyDown.ForeColor = System.Drawing.Color.Black
        Me.chkEnableBuyDown.Location = New System.Drawing.Point(14, 257)
        Me.chkEnableBuyDown.Name = "chkEnableBuyDown"
        Me.chkEnableBuyDown.Size = New System.Drawing.Size(79, 17)
        Me.chkEnableBuyDown.TabIndex = 97
        Me.chkEnableBuyDown.Text = "Buy Down"
        Me.chkEnableBuyDown.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(11, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Bill to:"
        '
        'lblStreetShip
        '
        Me.lblStreetShip.AutoSize = True
        Me.lblStreetShip.BackColor = System.Drawing.Color.Transparent
        Me.lblStreetShip.ForeColor = System.Drawing.Color.Black
        Me.lblStreetShip.Location = New System.Drawing.Point(11, 171)
        Me.lblStreetShip.Name = "lblStreetShip"
        Me.lblStreetShip.Size = New System.Drawing.Size(60, 13)
        Me.lblStreetShip.TabIndex = 83
        Me.lblStreetShip.Text = "StreetShip"
        '
        'lblCityShip
        '
        Me.lblCityShip.AutoSize = True
        Me.lblCityShip.BackColor = System.Drawing.Color.Transparent
        Me.lblCityShip.ForeColor = System.Drawing.Color.Black
        Me.lblCityShip.Location = New System.Drawing.Point(11, 188)
        Me.lblCityShip.Name = "lblCityShip"
        Me.lblCityShip.Size = New System.Drawing.Size(49, 13)
        Me.lblCityShip.TabIndex = 84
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
        Me.txtPO.Location = New System.Drawing.Point(161, 292)
        Me.txtPO.Name = "txtPO"
        Me.txtPO.Size = New System.Drawing.Size(130, 23)
        Me.txtPO.TabIndex = 96
        Me.txtPO.WordWrap = False
        '
        'lblZipCodeShip
        '
        Me.lblZipCodeShip.AutoSize = True
        Me.lblZipCodeShip.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCodeShip.ForeColor = System.Drawing.Color.Black
        Me.lblZipCodeShip.Location = New System.Drawing.Point(174, 188)
        Me.lblZipCodeShip.Name = "lblZipCodeShip"
        Me.lblZipCodeShip.Size = New System.Drawing.Size(73, 13)
        Me.lblZipCodeShip.TabIndex = 86
        Me.lblZipCodeShip.Text = "ZipCodeShip"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(11, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 13)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Notes................. :"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(11, 25)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(55, 13)
        Me.lblCompanyName.TabIndex = 68
        Me.lblCompanyName.Text = "Company"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(158, 276)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "Purchase Order"
        '
        'lblCompanyName1
        '
        Me.lblCompanyName1.AutoSize = True
        Me.lblCompanyName1.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName1.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName1.Location = New System.Drawing.Point(11, 154)
        Me.lblCompanyName1.Name = "lblCompanyName1"
        Me.lblCompanyName1.Size = New System.Drawing.Size(90, 13)
        Me.lblCompanyName1.TabIndex = 82
        Me.lblCompanyName1.Text = "CompanyName1"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.AutoSize = True
        Me.lblCustomerID.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerID.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerID.Location = New System.Drawing.Point(115, 79)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(97, 13)
        Me.lblCustomerID.TabIndex = 76
        Me.lblCustomerID.Text = "CustomerNumber"
        '
        'lblCityBill
        '
        Me.lblCityBill.AutoSize = True
        Me.lblCityBill.BackColor = System.Drawing.Color.Transparent
        Me.lblCityBill.ForeColor = System.Drawing.Color.Black
        Me.lblCityBill.Location = New System.Drawing.Point(11, 61)
        Me.lblCityBill.Name = "lblCityBill"
        Me.lblCityBill.Size = New System.Drawing.Size(42, 13)
        Me.lblCityBill.TabIndex = 70
        Me.lblCityBill.Text = "CityBill"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(15, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 13)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "Authorized User :"
        '
        'lblStateShip
        '
        Me.lblStateShip.AutoSize = True
        Me.lblStateShip.BackColor = System.Drawing.Color.Transparent
        Me.lblStateShip.ForeColor = System.Drawing.Color.Black
        Me.lblStateShip.Location = New System.Drawing.Point(115, 188)
        Me.lblStateShip.Name = "lblStateShip"
        Me.lblStateShip.Size = New System.Drawing.Size(56, 13)
        Me.lblStateShip.TabIndex = 85
        Me.lblStateShip.Text = "StateShip"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Balance............. :"
        '
        'lblStateBill
        '
        Me.lblStateBill.AutoSize = True
        Me.lblStateBill.BackColor = System.Drawing.Color.Transparent
        Me.lblStateBill.ForeColor = System.Drawing.Color.Black
        Me.lblStateBill.Location = New System.Drawing.Point(115, 61)
        Me.lblStateBill.Name = "lblStateBill"
        Me.lblStateBill.Size = New System.Drawing.Size(49, 13)
        Me.lblStateBill.TabIndex = 71
        Me.lblStateBill.Text = "StateBill"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(11, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 16)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Ship to:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(11, 240)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 13)
        Me.Label19.TabIndex = 87
        Me.Label19.Text = "Credit Limit.......... :"
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.ForeColor = System.Drawing.Color.Black
        Me.lblNote.Location = New System.Drawing.Point(115, 116)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(32, 13)
        Me.lblNote.TabIndex = 79
        Me.lblNote.Text = "Note"
        '
        'lblStreetBill
        '
        Me.lblStreetBill.AutoSize = True
        Me.lblStreetBill.BackColor = System.Drawing.Color.Transparent
        Me.lblStreetBill.ForeColor = System.Drawing.Color.Black
        Me.lblStreetBill.Location = New System.Drawing.Point(11, 43)
        Me.lblStreetBill.Name = "lblStreetBill"
        Me.lblStreetBill.Size = New System.Drawing.Size(53, 13)
        Me.lblStreetBill.TabIndex = 69
        Me.lblStreetBill.Text = "StreetBill"
        '
        'lblCustomerBalance
        '
        Me.lblCustomerBalance.AutoSize = True
        Me.lblCustomerBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerBalance.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerBalance.Location = New System.Drawing.Point(115, 97)
        Me.lblCustomerBalance.Name = "lblCustomerBalance"
        Me.lblCustomerBalance.Size = New System.Drawing.Size(47, 13)
        Me.lblCustomerBalance.TabIndex = 77
        Me.lblCustomerBalance.Text = "Balance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(11, 223)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "Tobacco License :"
        '
        'lblStateLicense
        '
        Me.lblStateLicense.AutoSize = True
        Me.lblStateLicense.BackColor = System.Drawing.Color.Transparent
        Me.lblStateLicense.ForeColor = System.Drawing.Color.Black
        Me.lblStateLicense.Location = New System.Drawing.Point(115, 205)
        Me.lblStateLicense.Name = "lblStateLicense"
        Me.lblStateLicense.Size = New System.Drawing.Size(73, 13)
        Me.lblStateLicense.TabIndex = 92
        Me.lblStateLicense.Text = "State License"
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblLevel.ForeColor = System.Drawing.Color.Black
        Me.lblLevel.Location = New System.Drawing.Point(192, 43)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(32, 13)
        Me.lblLevel.TabIndex = 81
        Me.lblLevel.Text = "Level"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(11, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "CustomerNumber:"
        '
        'lblCreditLimit
        '
        Me.lblCreditLimit.AutoSize = True
        Me.lblCreditLimit.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditLimit.ForeColor = System.Drawing.Color.Black
        Me.lblCreditLimit.Location = New System.Drawing.Point(115, 240)
        Me.lblCreditLimit.Name = "lblCreditLimit"
        Me.lblCreditLimit.Size = New System.Drawing.Size(65, 13)
        Me.lblCreditLimit.TabIndex = 89
        Me.lblCreditLimit.Text = "Credit Limit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(11, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "State License......:"
        '
        'lblZipCodeBill
        '
        Me.lblZipCodeBill.AutoSize = True
        Me.lblZipCodeBill.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCodeBill.ForeColor = System.Drawing.Color.Black
        Me.lblZipCodeBill.Location = New System.Drawing.Point(167, 61)
        Me.lblZipCodeBill.Name = "lblZipCodeBill"
        Me.lblZipCodeBill.Size = New System.Drawing.Size(66, 13)
        Me.lblZipCodeBill.TabIndex = 72
        Me.lblZipCodeBill.Text = "ZipCodeBill"
        '
        'cmboSalesRep
        '
        Me.cmboSalesRep.BackColor = System.Drawing.Color.White
        Me.cmboSalesRep.DisplayMember = "Name"
        Me.cmboSalesRep.ForeColor = System.Drawing.Color.Black
        Me.cmboSalesRep.FormattingEnabled = True
        Me.cmboSalesRep.Location = New System.Drawing.Point(14, 293)
        Me.cmboSalesRep.Name = "cmboSalesRep"
        Me.cmboSalesRep.Size = New System.Drawing.Size(128, 21)
        Me.cmboSalesRep.TabIndex = 80
        Me.cmboSalesRep.ValueMember = "AutoID"
        Me.cmboSalesRep.Visible = False
        '
        'lblTobaccoLicense
        '
        Me.lblTobaccoLicense.AutoSize = True
        Me.lblTobaccoLicense.BackColor = System.Drawing.Color.Transparent
        Me.lblTobaccoLicense.ForeColor = System.Drawing.Color.Black
        Me.lblTobaccoLicense.Location = New System.Drawing.Point(115, 223)
        Me.lblTobaccoLicense.Name = "lblTobaccoLicense"
        Me.lblTobaccoLicense.Size = New System.Drawing.Size(89, 13)
        Me.lblTobaccoLicense.TabIndex = 90
        Me.lblTobaccoLicense.Text = "Tobacco License"
        '
        'cmdSlide
        '
        Me.cmdSlide.BackColor = System.Drawing.Color.Transparent
        Me.cmdSlide.ForeColor = System.Drawing.Color.Black
        Me.cmdSlide.Image = My.Resources.Resources.nav_left
        Me.cmdSlide.Location = New System.Drawing.Point(329, 294)
        Me.cmdSlide.Name = "cmdSlide"
        Me.cmdSlide.Size = New System.Drawing.Size(32, 29)
        Me.cmdSlide.TabIndex = 64
        Me.cmdSlide.TabStop = False
        '
        'cmdCustHistory
        '
        Me.cmdCustHistory.BackColor = System.Drawing.Color.Transparent
        Me.cmdCustHistory.ForeColor = System.Drawing.Color.Black
        Me.cmdCustHistory.Image = My.Resources.Resources.Search_Find
        Me.cmdCustHistory.Location = New System.Drawing.Point(329, 21)
        Me.cmdCustHistory.Name = "cmdCustHistory"
        Me.cmdCustHistory.Size = New System.Drawing.Size(32, 29)
        Me.cmdCustHistory.TabIndex = 66
        Me.cmdCustHistory.TabStop = False
        '
        'DockSubMenu
        '
        Me.DockSubMenu.BackColor = System.Drawing.Color.Silver
        Me.DockSubMenu.CaptionText = "Dock Sub"
        Me.DockSubMenu.Controls.Add(Me.panelSubMenu)
        Me.DockSubMenu.Controls.Add(Me.Panel3)
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.DockSubMenu, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.DockSubMenu.ForeColor = System.Drawing.Color.Black
        Me.DockSubMenu.Location = New System.Drawing.Point(0, 0)
        Me.DockSubMenu.Name = "DockSubMenu"
        Me.DockSubMenu.Size = New System.Drawing.Size(1002, 643)
        Me.DockSubMenu.TabIndex = 1
        Me.DockSubMenu.Text = "Dock Sub"
        '
        'panelSubMenu
        '
        Me.panelSubMenu.BackColor = System.Drawing.Color.White
        Me.panelSubMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.panelSubMenu, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.panelSubMenu.ForeColor = System.Drawing.Color.Black
        Me.panelSubMenu.Location = New System.Drawing.Point(0, 0)
        Me.panelSubMenu.Name = "panelSubMenu"
        Me.panelSubMenu.Size = New System.Drawing.Size(896, 643)
        Me.panelSubMenu.TabIndex = 88
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdSubMenuLast)
        Me.Panel3.Controls.Add(Me.cmdSubDown)
        Me.Panel3.Controls.Add(Me.cmdSubFirst)
        Me.Panel3.Controls.Add(Me.cmdSub_Up)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(896, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(106, 643)
        Me.Panel3.TabIndex = 89
        '
        'cmdSubMenuLast
        '
        Me.cmdSubMenuLast.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSubMenuLast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSubMenuLast.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdSubMenuLast.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdSubMenuLast.FadeEffect = False
        Me.cmdSubMenuLast.FocusCuesEnabled = False
        Me.cmdSubMenuLast.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.cmdSubMenuLast.HoverImage = CType(resources.GetObject("cmdSubMenuLast.HoverImage"), System.Drawing.Image)
        Me.cmdSubMenuLast.Image = CType(resources.GetObject("cmdSubMenuLast.Image"), System.Drawing.Image)
        Me.cmdSubMenuLast.ImageFixedSize = New System.Drawing.Size(52, 52)
        Me.cmdSubMenuLast.Location = New System.Drawing.Point(0, 591)
        Me.cmdSubMenuLast.Name = "cmdSubMenuLast"
        Me.cmdSubMenuLast.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.cmdSubMenuLast.Size = New System.Drawing.Size(106, 52)
        Me.cmdSubMenuLast.TabIndex = 31
        '
        'cmdSubDown
        '
        Me.cmdSubDown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSubDown.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdSubDown.FadeEffect = False
        Me.cmdSubDown.FocusCuesEnabled = False
        Me.cmdSubDown.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.cmdSubDown.HoverImage = CType(resources.GetObject("cmdSubDown.HoverImage"), System.Drawing.Image)
        Me.cmdSubDown.Image = CType(resources.GetObject("cmdSubDown.Image"), System.Drawing.Image)
        Me.cmdSubDown.ImageFixedSize = New System.Drawing.Size(52, 52)
        Me.cmdSubDown.Location = New System.Drawing.Point(0, 330)
        Me.cmdSubDown.Name = "cmdSubDown"
        Me.cmdSubDown.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.cmdSubDown.Size = New System.Drawing.Size(106, 52)
        Me.cmdSubDown.TabIndex = 30
        Me.cmdSubDown.Visible = False
        '
        'cmdSubFirst
        '
        Me.cmdSubFirst.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSubFirst.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdSubFirst.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdSubFirst.FadeEffect = False
        Me.cmdSubFirst.FocusCuesEnabled = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
