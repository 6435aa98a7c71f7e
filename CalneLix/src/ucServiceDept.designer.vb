Partial Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServiceDept))
        Me.C1Report1 = New C1.C1Report.C1Report
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lblCustPhone = New System.Windows.Forms.Label
        Me.lblServiceID = New System.Windows.Forms.Label
        Me.lblCustomerName = New System.Windows.Forms.Label
        Me.lblCustID = New System.Windows.Forms.Label
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.C1PrintPreviewDialog1 = New C1.Win.C1Preview.C1PrintPreviewDialog
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab
        Me.DockPending = New C1.Win.C1Command.C1DockingTabPage
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ServiceDeptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New POSDataSet
        Me.Label27 = New System.Windows.Forms.Label
        Me.C1DockingTabPage10 = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdUnSave = New MetroFramework.Controls.MetroButton
        Me.C1TrueDBGrid8 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Label24 = New System.Windows.Forms.Label
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage
        Me.txtCustPhone = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtSerivceNotes = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtSerial = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtCustName = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtCustID = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ObjectDataEdit = New System.Windows.Forms.TextBox
        Me.txtPickupDate = New System.Windows.Forms.MonthCalendar
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.chkBackup = New System.Windows.Forms.CheckBox
        Me.chkConflicts = New System.Windows.Forms.CheckBox
        Me.chkDeleteAll = New System.Windows.Forms.CheckBox
        Me.chkOperational = New System.Windows.Forms.CheckBox
        Me.chkCustWorkedon = New System.Windows.Forms.CheckBox
        Me.chkAntiVirus = New System.Windows.Forms.CheckBox
        Me.chkPower = New System.Windows.Forms.CheckBox
        Me.chkSoftwareError = New System.Windows.Forms.CheckBox
        Me.chkWarranty = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtModel = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtMake = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtPass2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtPass1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BrowseBtn = New System.Windows.Forms.Button
        Me.FileNameEdit = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PrintLabelBtn = New System.Windows.Forms.Button
        Me.TrayCmb = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelWriterCmb = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ObjectNameCmb = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ServiceDeptDiagnosticBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.cmboDiagCode = New C1.Win.C1List.C1Combo
        Me.ServiceDeptDiagCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ServiceDeptInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.listItems = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown
        Me.gridInvoiceEntry = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.C1DockingTabPage6 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid9 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid6 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.C1TrueDBGrid5 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid4 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.C1DockingTabPage7 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel
        Me.ServiceDeptCheckListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrServiceDeptCheckList = New C1.Win.C1InputPanel.InputGroupHeader
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator
        Me.lblID = New C1.Win.C1InputPanel.InputLabel
        Me.numID = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblServiceID1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtServiceID = New C1.Win.C1InputPanel.InputTextBox
        Me.chkDriversINstalled = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkWindowsActivated = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkINstalledUpdates = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkAccessInternet = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkDisksRemoved = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkPartsWithComp = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkCustomerSigned = New C1.Win.C1InputPanel.InputCheckBox
        Me.chkStapleAllTogether = New C1.Win.C1InputPanel.InputCheckBox
        Me.C1DockingTabPage5 = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.C1TrueDBGrid7 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ServiceDeptClosedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.C1DockingTabPage8 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1DockingTab3 = New C1.Win.C1Command.C1DockingTab
        Me.DockLogOpen = New C1.Win.C1Command.C1DockingTabPage
        Me.C1List1 = New C1.Win.C1List.C1List
        Me.DockLogComplete = New C1.Win.C1Command.C1DockingTabPage
        Me.C1List2 = New C1.Win.C1List.C1List
        Me.C1DockingTabPage9 = New C1.Win.C1Command.C1DockingTabPage
        Me.PanelSide = New System.Windows.Forms.Panel
        Me.C1DockingTab4 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabSlideSearch = New C1.Win.C1Command.C1DockingTabPage
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.C1TrueDBGrid10 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.txtWildCard = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel
        Me.C1DockingTabSlideLead = New C1.Win.C1Command.C1DockingTabPage
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel
        Me.C1DockingTabSlideNewCustomer = New C1.Win.C1Command.C1DockingTabPage
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtAddState = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdAddSave = New MetroFramework.Controls.MetroButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtAddAddress = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtAddCity = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtAddZip = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAddCompanyName = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtAddLastName = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtADDPhone = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtAddFirstName = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1
        Me.Label38 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.UserControl11 = New MetroButtonsMoe.UserControl1
        Me.Label49 = New System.Windows.Forms.Label
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat
        Me.RibbonTab1 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdNewServiceTicketMain = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup21 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdVewClosedTickets = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdNewDiagCode = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup22 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdCloseTicket1 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup221 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint1 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2217 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint17 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup22171 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdcompleteticket = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab2 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup3 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdSaveServiceTicket = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdAddNewCustomer = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdSearchCust = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2211 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint11 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab4 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup6 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdUpdateDiag1 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2212 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint12 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup61 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdDeleteDiag = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab3 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdSaveInvoice1 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2213 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint13 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab6 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup8 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdRefreshticket = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2215 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint15 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab7 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup9 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdCreateChecklst = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdSaveCheckList = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdCancelCheckList = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2216 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint16 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab5 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup41 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdSearchCust1 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup2214 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdPrint14 = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonTab8 = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup7 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdNewServiceTicketMain1 = New C1.Win.C1Ribbon.RibbonButton
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.POSDataSet1 = New POSDataSet
        Me.ServiceDeptDiagCodesTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptDiagCodesTableAdapter
        Me.ServiceDeptCheckListTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptCheckListTableAdapter
        Me.ServiceDeptDiagnosticTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptDiagnosticTableAdapter
        Me.ServiceDeptClosedTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptClosedTableAdapter
        Me.ServiceDeptTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptTableAdapter
        Me.ServiceDeptInvoicesTableAdapter = New CalneLix.POSDataSetTableAdapters.ServiceDeptInvoicesTableAdapter
        Me.CustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.C1PrintPreviewDialog1.PrintPreviewControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewDialog1.PrintPreviewControl.SuspendLayout()
        Me.C1PrintPreviewDialog1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.DockPending.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage10.SuspendLayout()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.C1DockingTabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptDiagnosticBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.cmboDiagCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptDiagCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.listItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInvoiceEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage6.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.C1TrueDBGrid9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.C1DockingTabPage7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptCheckListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage5.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceDeptClosedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.C1DockingTabPage8.SuspendLayout()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab3.SuspendLayout()
        Me.DockLogOpen.SuspendLayout()
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockLogComplete.SuspendLayout()
        CType(Me.C1List2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage9.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab4.SuspendLayout()
        Me.C1DockingTabSlideSearch.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.C1DockingTabSlideLead.SuspendLayout()
        Me.C1DockingTabSlideNewCustomer.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.lblCustPhone)
        Me.Panel7.Controls.Add(Me.lblServiceID)
        Me.Panel7.Controls.Add(Me.lblCustomerName)
        Me.Panel7.Controls.Add(Me.lblCustID)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 222)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1513, 27)
        Me.Panel7.TabIndex = 3
        '
        'lblCustPhone
        '
        Me.lblCustPhone.AutoSize = True
        Me.lblCustPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustPhone.ForeColor = System.Drawing.Color.Black
        Me.lblCustPhone.Location = New System.Drawing.Point(827, 4)
        Me.lblCustPhone.Name = "lblCustPhone"
        Me.lblCustPhone.Size = New System.Drawing.Size(142, 20)
        Me.lblCustPhone.TabIndex = 32
        Me.lblCustPhone.Text = "Customer Phone"
        '
        'lblServiceID
        '
        Me.lblServiceID.AutoSize = True
        Me.lblServiceID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServiceID.ForeColor = System.Drawing.Color.Black
        Me.lblServiceID.Location = New System.Drawing.Point(13, 4)
        Me.lblServiceID.Name = "lblServiceID"
        Me.lblServiceID.Size = New System.Drawing.Size(87, 20)
        Me.lblServiceID.TabIndex = 0
        Me.lblServiceID.Text = "ServiceID"
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerName.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerName.Location = New System.Drawing.Point(479, 4)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(137, 20)
        Me.lblCustomerName.TabIndex = 31
        Me.lblCustomerName.Text = "Customer Name"
        '
        'lblCustID
        '
        Me.lblCustID.AutoSize = True
        Me.lblCustID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustID.ForeColor = System.Drawing.Color.Black
        Me.lblCustID.Location = New System.Drawing.Point(240, 4)
        Me.lblCustID.Name = "lblCustID"
        Me.lblCustID.Size = New System.Drawing.Size(65, 20)
        Me.lblCustID.TabIndex = 1
        Me.lblCustID.Text = "CustID"
        '
        'openFileDialog1
        '
        Me.openFileDialog1.DefaultExt = "lwl"
        Me.openFileDialog1.Filter = "DYMO Label File (*.lwl)|*.lwl"
        Me.openFileDialog1.Title = "Open DYMO Label File"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me.C1PrintPreviewDialog1, True)
        '
        'C1PrintPreviewDialog1
        '
        Me.C1PrintPreviewDialog1.ClientSize = New System.Drawing.Size(1680, 987)
        Me.C1PrintPreviewDialog1.Icon = CType(resources.GetObject("C1PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.C1PrintPreviewDialog1.Name = "C1PrintPreviewDialog"
        '
        'C1PrintPreviewDialog1.PrintPreviewControl
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.LineColor = System.Drawing.Color.Empty
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.Size = New System.Drawing.Size(162, 527)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewOutlineView.TabIndex = 0
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.Location = New System.Drawing.Point(516, 0)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 496)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewTextSearchPanel.Visible = False
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.Size = New System.Drawing.Size(165, 464)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewDialog1.PrintPreviewControl.Text = "c1PrintPreviewControl1"
        '
        'C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.Tag = "C1PreviewActionEnum.FileOpen"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Open.ToolTipText = "Open File"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.Tag = "C1PreviewActionEnum.PageSetup"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.PageSetup.ToolTipText = "Page Setup"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.Name = "btnPrint"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Print.ToolTipText = "Print"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.Name = "btnReflow"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.Tag = "C1PreviewActionEnum.Reflow"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Reflow.ToolTipText = "Reflow"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.Name = "btnFileSave"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.Tag = "C1PreviewActionEnum.FileSave"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.File.Save.ToolTipText = "Save File"
        '
        'C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.Name = "btnGoFirst"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.Tag = "C1PreviewActionEnum.GoFirst"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoFirst.ToolTipText = "Go To First Page"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.Name = "btnGoLast"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.Tag = "C1PreviewActionEnum.GoLast"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoLast.ToolTipText = "Go To Last Page"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.Name = "btnGoNext"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.Tag = "C1PreviewActionEnum.GoNext"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoNext.ToolTipText = "Go To Next Page"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.Name = "btnGoPrev"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.Tag = "C1PreviewActionEnum.GoPrev"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.GoPrev.ToolTipText = "Go To Previous Page"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Name = "btnHistoryNext"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Tag = "C1PreviewActionEnum.HistoryNext"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryNext.ToolTipText = "Next View"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Name = "btnHistoryPrev"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Tag = "C1PreviewActionEnum.HistoryPrev"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.ToolTipText = "Previous View"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblOfPages.Name = "lblOfPages"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblOfPages.Size = New System.Drawing.Size(27, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblOfPages.Tag = "C1PreviewActionEnum.GoPageCount"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblOfPages.Text = "of 0"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblPage.Name = "lblPage"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblPage.Size = New System.Drawing.Size(33, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblPage.Tag = "C1PreviewActionEnum.GoPageLabel"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.LblPage.Text = "Page"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.PageNo.Name = "txtPageNo"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.PageNo.Size = New System.Drawing.Size(34, 25)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.PageNo.Tag = "C1PreviewActionEnum.GoPageNumber"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.PageNo.Text = "1"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Navigation.ToolTipPageNo = Nothing
        '
        'C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Checked = True
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Name = "btnPageContinuous"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.Tag = "C1PreviewActionEnum.PageContinuous"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Continuous.ToolTipText = "Continuous View"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.Name = "btnPageFacing"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.Tag = "C1PreviewActionEnum.PageFacing"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Facing.ToolTipText = "Pages Facing View"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.Name = "btnPageFacingContinuous"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.Tag = "C1PreviewActionEnum.PageFacingContinuous"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.FacingContinuous.ToolTipText = "Pages Facing Continuous View"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.Name = "btnPageSingle"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.Tag = "C1PreviewActionEnum.PageSingle"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Page.Single.ToolTipText = "Single Page View"
        '
        'C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.Name = "btnFind"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.Tag = "C1PreviewActionEnum.Find"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Find.ToolTipText = "Find Text"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Checked = True
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Image = CType(resources.GetObject("C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Image"), System.Drawing.Image)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Name = "btnHandTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.Tag = "C1PreviewActionEnum.HandTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.Hand.ToolTipText = "Hand Tool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.SelectText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.SelectText.Tag = "C1PreviewActionEnum.SelectTextTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Text.SelectText.ToolTipText = "Text Select Tool"
        '
        'C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom
        '
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.DropZoomFactor.Name = "dropZoomFactor"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.DropZoomFactor.Size = New System.Drawing.Size(13, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.DropZoomFactor.Tag = "C1PreviewActionEnum.ZoomFactor"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipToolZoomIn = Nothing
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipToolZoomOut = Nothing
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipZoomFactor = Nothing
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipZoomIn = ""
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipZoomOut = ""
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ToolTipZoomTool = ""
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomFactor.Name = "txtZoomFactor"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomFactor.Size = New System.Drawing.Size(34, 25)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomIn.Name = "btnZoomIn"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomInTool.Name = "itemZoomInTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomInTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomOut.Name = "btnZoomOut"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomOutTool.Name = "itemZoomOutTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomOutTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomInTool, Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomOutTool})
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(16, 22)
        Me.C1PrintPreviewDialog1.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Auto
        Me.C1PrintPreviewDialog1.Text = "C1PrintPreviewDialog1"
        Me.C1PrintPreviewDialog1.WindowState = System.Windows.Forms.FormWindowState.Maximized
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage6)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage7)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage5)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage8)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage9)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Indent = 0
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 249)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Padding = New System.Drawing.Point(11, 1)
        Me.C1DockingTab1.SelectedIndex = 8
        Me.C1DockingTab1.Size = New System.Drawing.Size(1513, 570)
        Me.C1DockingTab1.TabAreaSpacing = 0
        Me.C1DockingTab1.TabIndex = 5
        Me.C1DockingTab1.TabsSpacing = 8
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.VisualStudio
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Black
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.C1DockingTab2)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "ServiceDeptMain"
        Me.C1DockingTabPage1.Visible = False
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.Controls.Add(Me.DockPending)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage10)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 1
        Me.C1DockingTab2.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTab2.TabIndex = 3
        Me.C1DockingTab2.TabsSpacing = 5
        Me.C1DockingTab2.TabStyle = C1.Win.C1Command.TabStyleEnum.VisualStudio
        Me.C1DockingTab2.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Black
        '
        'DockPending
        '
        Me.DockPending.Controls.Add(Me.C1TrueDBGrid1)
        Me.DockPending.Controls.Add(Me.Label27)
        Me.DockPending.Location = New System.Drawing.Point(1, 24)
        Me.DockPending.Name = "DockPending"
        Me.DockPending.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.DockPending.Size = New System.Drawing.Size(1509, 526)
        Me.DockPending.TabIndex = 0
        Me.DockPending.Text = "Pending Service Tickets"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.ServiceDeptBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 65)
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
