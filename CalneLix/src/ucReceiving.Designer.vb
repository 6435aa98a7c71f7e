Partial Class ucReceiving
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmdSave = New DevComponents.DotNetBar.ButtonX()
        Me.cmdImport = New DevComponents.DotNetBar.ButtonX()
        Me.txtTotalCost2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTotalCost1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTotalPrice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtQty11 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQty1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtNewCost1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtNewPrice1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBolDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtCarrier = New C1.Win.C1Input.C1TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.C1FlexGrid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.RecevingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecevingTableAdapter = New CalneLix.POSDataSetTableAdapters.RecevingTableAdapter()
        Me.ReceivingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceivingTableAdapter = New CalneLix.POSDataSetTableAdapters.ReceivingTableAdapter()
        Me.cmsaveAppointment = New DevExpress.XtraEditors.SimpleButton()
        Me.Label24 = New System.Windows.Forms.Label()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdDelete = New DevComponents.DotNetBar.ButtonX()
        Me.cmdReceive = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRemove = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddItem = New MetroFramework.Controls.MetroButton()
        Me.txtBOL = New C1.Win.C1Input.C1TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.txtPO = New C1.Win.C1Input.C1TextBox()
        Me.txtIDReceived = New C1.Win.C1Input.C1TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.C1DateEdit1 = New C1.Win.C1Input.C1DateEdit()
        Me.cmboVendor = New C1.Win.C1List.C1Combo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCost1 = New System.Windows.Forms.TextBox()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.VendorNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorNameTableAdapter = New CalneLix.POSDataSetTableAdapters.VendorNameTableAdapter()
        Me.txtCost2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.C1PrintPreviewDialog1 = New C1.Win.C1Preview.C1PrintPreviewDialog()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabDockMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabDockImport = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmdReturn = New C1.Win.C1Input.C1Button()
        Me.cmdFile = New C1.Win.C1Input.C1Button()
        Me._tab = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me._flex = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._book = New C1.C1Excel.C1XLBook()
        Me.cmdInsertImport = New C1.Win.C1Input.C1Button()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.txtItemNumber = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAvgCost = New System.Windows.Forms.TextBox()
        Me.C1DockingTabFilter = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdNew = New DevComponents.DotNetBar.ButtonX()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.cmdreport = New DevComponents.DotNetBar.ButtonX()
        Me.cmdedit = New DevComponents.DotNetBar.ButtonX()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.C1DockingTabReport = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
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
        Me.Panel11.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabFilter.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.C1DockingTabDockMain.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.C1DockingTabReport.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel11.Controls.Add(Me.UserControl11)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1259, 93)
        Me.Panel11.TabIndex = 16
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 3
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(251, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Purchase Order"
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabFilter)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabDockMain)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabReport)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(1259, 696)
        Me.C1DockingTab1.TabIndex = 17
        Me.C1DockingTabFilter.CaptionText = "Filter"
        Me.C1DockingTabFilter.Controls.Add(Me.Panel8)
        Me.C1DockingTabFilter.Controls.Add(Me.Panel10)
        Me.C1DockingTabFilter.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabFilter.Name = "C1DockingTabFilter"
        Me.C1DockingTabFilter.Size = New System.Drawing.Size(1257, 671)
        Me.C1DockingTabFilter.TabIndex = 2
        Me.C1DockingTabFilter.Text = "Main"
        Me.Panel8.Controls.Add(Me.C1TrueDBGrid1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 45)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1257, 626)
        Me.Panel8.TabIndex = 4
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.RecordSelectors = False
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1257, 626)
        Me.C1TrueDBGrid1.TabIndex = 2
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.cmdreport)
        Me.Panel10.Controls.Add(Me.cmdedit)
        Me.Panel10.Controls.Add(Me.cmdNew)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1257, 45)
        Me.Panel10.TabIndex = 7
        Me.cmdreport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdreport.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdreport.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdreport.Location = New System.Drawing.Point(504, 0)
        Me.cmdreport.Name = "cmdreport"
        Me.cmdreport.Size = New System.Drawing.Size(113, 45)
        Me.cmdreport.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdreport.TabIndex = 12
        Me.cmdreport.Text = "Report"
        Me.cmdedit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdedit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdedit.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdedit.Location = New System.Drawing.Point(129, 0)
        Me.cmdedit.Name = "cmdedit"
        Me.cmdedit.Size = New System.Drawing.Size(123, 45)
        Me.cmdedit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdedit.TabIndex = 11
        Me.cmdedit.Text = "Edit Order"
        Me.cmdNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdNew.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdNew.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(0, 0)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(129, 45)
        Me.cmdNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdNew.TabIndex = 0
        Me.cmdNew.Text = "New Work Order"
        Me.C1DockingTabDockMain.BackColor = System.Drawing.Color.White
        Me.C1DockingTabDockMain.Controls.Add(Me.Panel5)
        Me.C1DockingTabDockMain.Controls.Add(Me.Panel4)
        Me.C1DockingTabDockMain.Controls.Add(Me.Panel1)
        Me.C1DockingTabDockMain.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabDockMain.Name = "C1DockingTabDockMain"
        Me.C1DockingTabDockMain.Padding = New System.Windows.Forms.Padding(0, 0, 13, 13)
        Me.C1DockingTabDockMain.Size = New System.Drawing.Size(1257, 671)
        Me.C1DockingTabDockMain.TabIndex = 0
        Me.C1DockingTabDockMain.Text = "Receiving"
        Me.Panel5.Controls.Add(Me.C1FlexGrid1)
        Me.Panel5.Controls.Add(Me.C1FlexGrid2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 45)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1244, 547)
        Me.Panel5.TabIndex = 3
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.White
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.C1FlexGrid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.C1FlexGrid1.Location = New System.Drawing.Point(14, 175)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 5
        Me.C1FlexGrid1.Rows.DefaultSize = 19
        Me.C1FlexGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.RowRange
        Me.C1FlexGrid1.Size = New System.Drawing.Size(528, 137)
        Me.C1FlexGrid1.TabIndex = 17
        Me.C1FlexGrid1.Visible = False
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        Me.C1FlexGrid2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.C1FlexGrid2.AllowEditing = False
        Me.C1FlexGrid2.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.C1FlexGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1FlexGrid2.ExtendLastCol = True
        Me.C1FlexGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.C1FlexGrid2.Location = New System.Drawing.Point(0, 176)
        Me.C1FlexGrid2.Name = "C1FlexGrid2"
        Me.C1FlexGrid2.Rows.Count = 1
        Me.C1FlexGrid2.Rows.DefaultSize = 25
        Me.C1FlexGrid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid2.Size = New System.Drawing.Size(1244, 371)
        Me.C1FlexGrid2.TabIndex = 16
        Me.C1DateEdit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1DateEdit1.Calendar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1DateEdit1.Calendar.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        Me.C1DateEdit1.Calendar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Blue
        Me.C1DateEdit1.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.C1DateEdit1.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.C1DateEdit1.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.C1DateEdit1.Location = New System.Drawing.Point(399, 31)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Size = New System.Drawing.Size(211, 27)
        Me.C1DateEdit1.TabIndex = 171
        Me.C1DateEdit1.Tag = Nothing
        Me.Panel4.Controls.Add(Me.txtTotalPrice)
        Me.Panel4.Controls.Add(Me.txtTotalCost1)
        Me.Panel4.Controls.Add(Me.txtQty11)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 592)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1244, 66)
        Me.Panel4.TabIndex = 4
        Me.txtTotalPrice.BackColor = System.Drawing.Color.White
        Me.txtTotalPrice.Border.BorderBottomWidth = 2
        Me.txtTotalPrice.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtTotalPrice.Border.BorderLeftWidth = 2
        Me.txtTotalPrice.Border.BorderRightWidth = 2
        Me.txtTotalPrice.Border.BorderTopWidth = 2
        Me.txtTotalPrice.Border.Class = "TextBoxBorder"
        Me.txtTotalPrice.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTotalPrice.DisabledBackColor = System.Drawing.Color.White
        Me.txtTotalPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalPrice.ForeColor = System.Drawing.Color.Black
        Me.txtTotalPrice.Location = New System.Drawing.Point(627, 23)
        Me.txtTotalPrice.Name = "txtTotalPrice"
        Me.txtTotalPrice.Size = New System.Drawing.Size(196, 40)
        Me.txtTotalPrice.TabIndex = 104
        Me.txtTotalCost1.BackColor = System.Drawing.Color.White
        Me.txtTotalCost1.Border.BorderBottomWidth = 2
        Me.txtTotalCost1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtTotalCost1.Border.BorderLeftWidth = 2
        Me.txtTotalCost1.Border.BorderRightWidth = 2
        Me.txtTotalCost1.Border.BorderTopWidth = 2
        Me.txtTotalCost1.Border.Class = "TextBoxBorder"
        Me.txtTotalCost1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTotalCost1.DisabledBackColor = System.Drawing.Color.White
        Me.txtTotalCost1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalCost1.ForeColor = System.Drawing.Color.Black
        Me.txtTotalCost1.Location = New System.Drawing.Point(212, 23)
        Me.txtTotalCost1.Name = "txtTotalCost1"
        Me.txtTotalCost1.Size = New System.Drawing.Size(196, 40)
        Me.txtTotalCost1.TabIndex = 100
        Me.txtQty11.BackColor = System.Drawing.Color.White
        Me.txtQty11.Border.BorderBottomWidth = 2
        Me.txtQty11.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtQty11.Border.BorderLeftWidth = 2
        Me.txtQty11.Border.BorderRightWidth = 2
        Me.txtQty11.Border.BorderTopWidth = 2
        Me.txtQty11.Border.Class = "TextBoxBorder"
        Me.txtQty11.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtQty11.DisabledBackColor = System.Drawing.Color.White
        Me.txtQty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtQty11.ForeColor = System.Drawing.Color.Black
        Me.txtQty11.Location = New System.Drawing.Point(10, 23)
        Me.txtQty11.Name = "txtQty11"
        Me.txtQty11.Size = New System.Drawing.Size(196, 40)
        Me.txtQty11.TabIndex = 99
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 20)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "QTY"
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdDelete)
        Me.Panel1.Controls.Add(Me.cmdRemove)
        Me.Panel1.Controls.Add(Me.cmdSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1244, 45)
        Me.Panel1.TabIndex = 8
        Me.cmdDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdDelete.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(339, 0)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(113, 45)
        Me.cmdDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDelete.TabIndex = 16
        Me.cmdDelete.Text = "Delete Order"
        Me.cmdRemove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRemove.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdRemove.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove.Location = New System.Drawing.Point(113, 0)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(113, 45)
        Me.cmdRemove.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRemove.TabIndex = 12
        Me.cmdRemove.Text = "Remove Item"
        Me.cmdSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(0, 0)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(113, 45)
        Me.cmdSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSave.TabIndex = 11
        Me.cmdSave.Text = "Save"
        Me.C1DockingTabReport.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabReport.Controls.Add(Me.C1Ribbon1)
        Me.C1DockingTabReport.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabReport.Name = "C1DockingTabReport"
        Me.C1DockingTabReport.Size = New System.Drawing.Size(1257, 671)
        Me.C1DockingTabReport.TabIndex = 3
        Me.C1DockingTabReport.Text = "Report"
        Me.C1Sizer1.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "96.309963099631:False:False;1.4760147601476:False:False;" & vbTab & "0.715990453460621:False:Fals" & "e;97.5338106603023:False:False;0.477326968973747:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 129)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1257, 542)
        Me.C1Sizer1.TabIndex = 2
        Me.C1Sizer1.Text = "C1Sizer1"
        Me.C1PrintPreviewControl1.AvailablePreviewActions = C1.Win.C1Preview.C1PreviewActionFlags.None
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(17, 4)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.C1PrintPreviewControl1.PreviewPane.Document = Me.C1Report1
        Me.C1PrintPreviewControl1.PreviewPane.ExportOptions.Content = New C1.Win.C1Preview.ExporterOptions() {New C1.Win.C1Preview.ExporterOptions("C1dExportProvider", "C1.C1Preview.Export.C1dOptionsForm", True, False, False)}
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(898, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 416)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 471)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1226, 522)
        Me.C1PrintPreviewControl1.StatusBarVisible = False
        Me.C1PrintPreviewControl1.TabIndex = 5
        Me.C1PrintPreviewControl1.Text = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Size = New System.Drawing.Size(16, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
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
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Name = "btnGoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Tag = "C1PreviewActionEnum.GoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ToolTipText = "Go To First Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Name = "btnGoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Tag = "C1PreviewActionEnum.GoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ToolTipText = "Go To Last Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Name = "btnGoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Tag = "C1PreviewActionEnum.GoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ToolTipText = "Go To Next Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Name = "btnGoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Tag = "C1PreviewActionEnum.GoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ToolTipText = "Go To Previous Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Name = "btnHistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Tag = "C1PreviewActionEnum.HistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ToolTipText = "Next View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Visible = False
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
        Me.C1Report1.ReportName = "C1Report1"
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1257, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPreview)
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2010Black
        Me.RibbonApplicationMenu1.Enabled = False
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.Visible = False
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewPrint)
        Me.RibbonTabPreview.Groups.Add(Me.rgPageLayout2)
        Me.RibbonTabPreview.Groups.Add(Me.rgZoom)
        Me.RibbonTabPreview.Groups.Add(Me.rgNavigation)
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewTools)
        Me.RibbonTabPreview.Groups.Add(Me.rgExport)
        Me.RibbonTabPreview.Groups.Add(Me.rgClosePreview)
        Me.RibbonTabPreview.Name = "RibbonTabPreview"
        Me.RibbonTabPreview.Text = "Preview"
        Me.rgPreviewPrint.Items.Add(Me.rbtnPreviewPrint)
        Me.rgPreviewPrint.Name = "rgPreviewPrint"
        Me.rgPreviewPrint.Text = "Print"
        Me.rbtnPreviewPrint.Name = "rbtnPreviewPrint"
        Me.rbtnPreviewPrint.Text = "Print"
        Me.rbtnPreviewPrint.ToolTip = "Print (Ctrl+P)"
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSize2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPagePortrait2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageLandscape2)
        Me.rgPageLayout2.Items.Add(Me.ribbonSeparator141)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSetup2)
        Me.rgPageLayout2.Name = "rgPageLayout2"
        Me.rgPageLayout2.Text = "Page Layout"
        Me.rbtnPageSize2.Name = "rbtnPageSize2"
        Me.rbtnPageSize2.Text = "Size"
        Me.rbtnPageSize2.ToolTip = "Page Size"
        Me.rbtnPageSize2.Visible = False
        Me.rbtnPagePortrait2.Name = "rbtnPagePortrait2"
        Me.rbtnPagePortrait2.Text = "Portrait"
        Me.rbtnPagePortrait2.ToolTip = "Portrait"
        Me.rbtnPageLandscape2.Name = "rbtnPageLandscape2"
        Me.rbtnPageLandscape2.Text = "Landscape"
        Me.rbtnPageLandscape2.ToolTip = "Landscape"
        Me.ribbonSeparator141.Name = "ribbonSeparator141"
        Me.rbtnPageSetup2.Name = "rbtnPageSetup2"
        Me.rbtnPageSetup2.Text = "Page Setup"
        Me.rbtnPageSetup2.ToolTip = "Page Setup"
        Me.rgZoom.Items.Add(Me.rbtnZoomOnePage)
        Me.rgZoom.Items.Add(Me.rbtnZoomTwoPages)
        Me.rgZoom.Items.Add(Me.rbtnZoomMorePages)
        Me.rgZoom.Items.Add(Me.rbtnZoom1)
        Me.rgZoom.Name = "rgZoom"
        Me.rgZoom.Text = "Zoom"
        Me.rbtnZoomOnePage.Name = "rbtnZoomOnePage"
        Me.rbtnZoomOnePage.Text = "One page"
        Me.rbtnZoomOnePage.ToolTip = "One page"
        Me.rbtnZoomTwoPages.Name = "rbtnZoomTwoPages"
        Me.rbtnZoomTwoPages.Text = "Two pages"
        Me.rbtnZoomTwoPages.ToolTip = "Two pages"
        Me.rbtnZoomMorePages.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnZoomFourPages, Me.rbtnZoomEightPages, Me.rbtnZoomTwelvePages})
        Me.rbtnZoomMorePages.Name = "rbtnZoomMorePages"
        Me.rbtnZoomMorePages.Text = "More Pages"
        Me.rbtnZoomMorePages.ToolTip = "More Pages"
        Me.rbtnZoomFourPages.Name = "rbtnZoomFourPages"
        Me.rbtnZoomFourPages.Text = "Four pages"
        Me.rbtnZoomEightPages.Name = "rbtnZoomEightPages"
        Me.rbtnZoomEightPages.Text = "Eight pages"
        Me.rbtnZoomTwelvePages.Name = "rbtnZoomTwelvePages"
        Me.rbtnZoomTwelvePages.Text = "Twelve Pages"
        Me.rbtnZoom1.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnZoomFitToWindow1, Me.ribbonSeparator101, Me.rbtnZoom101, Me.rbtnZoom251, Me.rbtnZoom501, Me.rbtnZoom751, Me.rbtnZoom1001, Me.rbtnZoom1251, Me.rbtnZoom1501, Me.rbtnZoom2001, Me.rbtnZoom5001})
        Me.rbtnZoom1.Name = "rbtnZoom1"
        Me.rbtnZoom1.Text = "Zoom"
        Me.rbtnZoomFitToWindow1.Name = "rbtnZoomFitToWindow1"
        Me.rbtnZoomFitToWindow1.Text = "Fit to Window"
        Me.rbtnZoomFitToWindow1.ToolTip = "Fit to Window"
        Me.ribbonSeparator101.Name = "ribbonSeparator101"
        Me.rbtnZoom101.Name = "rbtnZoom101"
        Me.rbtnZoom101.Text = "10%"
        Me.rbtnZoom251.Name = "rbtnZoom251"
        Me.rbtnZoom251.Text = "25%"
        Me.rbtnZoom501.Name = "rbtnZoom501"
        Me.rbtnZoom501.Text = "50%"
        Me.rbtnZoom751.Name = "rbtnZoom751"
        Me.rbtnZoom751.Text = "75%"
        Me.rbtnZoom1001.Name = "rbtnZoom1001"
        Me.rbtnZoom1001.Text = "100%"
        Me.rbtnZoom1251.Name = "rbtnZoom1251"
        Me.rbtnZoom1251.Text = "125%"
        Me.rbtnZoom1501.Name = "rbtnZoom1501"
        Me.rbtnZoom1501.Text = "150%"
        Me.rbtnZoom2001.Name = "rbtnZoom2001"
        Me.rbtnZoom2001.Text = "200%"
        Me.rbtnZoom5001.Name = "rbtnZoom5001"
        Me.rbtnZoom5001.Text = "500%"
        Me.rgNavigation.Items.Add(Me.ribbonToolBar3)
        Me.rgNavigation.Items.Add(Me.ribbonToolBar4)
        Me.rgNavigation.Name = "rgNavigation"
        Me.rgNavigation.Text = "Navigation"
        Me.ribbonToolBar3.Items.Add(Me.rbtnFirstPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnPreviousPage)
        Me.ribbonToolBar3.Items.Add(Me.rebPageNo)
        Me.ribbonToolBar3.Items.Add(Me.rlblPageCount)
        Me.ribbonToolBar3.Items.Add(Me.rbtnNextPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnLastPage)
        Me.ribbonToolBar3.Name = "ribbonToolBar3"
        Me.rbtnFirstPage.Name = "rbtnFirstPage"
        Me.rbtnFirstPage.ToolTip = "Go To First Page"
        Me.rbtnPreviousPage.Name = "rbtnPreviousPage"
        Me.rbtnPreviousPage.ToolTip = "Go To Previous Page"
        Me.rebPageNo.Label = "Page"
        Me.rebPageNo.Name = "rebPageNo"
        Me.rebPageNo.TextAreaWidth = 40
        Me.rlblPageCount.Name = "rlblPageCount"
        Me.rlblPageCount.Text = "of 1"
        Me.rbtnNextPage.Name = "rbtnNextPage"
        Me.rbtnNextPage.ToolTip = "Go To Next Page"
        Me.rbtnLastPage.Name = "rbtnLastPage"
        Me.rbtnLastPage.ToolTip = "Go To Last Page"
        Me.ribbonToolBar4.Name = "ribbonToolBar4"
        Me.rgPreviewTools.Items.Add(Me.rbtnHandTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnTextSelectTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnPreviewFind)
        Me.rgPreviewTools.Name = "rgPreviewTools"
        Me.rgPreviewTools.Text = "Tools"
        Me.rbtnHandTool.Name = "rbtnHandTool"
        Me.rbtnHandTool.Text = "Hand Tool"
        Me.rbtnHandTool.ToolTip = "Hand Tool"
        Me.rbtnTextSelectTool.Name = "rbtnTextSelectTool"
        Me.rbtnTextSelectTool.Text = "Text Select Tool"
        Me.rbtnTextSelectTool.ToolTip = "Text Select Tool"
        Me.rbtnPreviewFind.Name = "rbtnPreviewFind"
        Me.rbtnPreviewFind.Text = "Find"
        Me.rbtnPreviewFind.ToolTip = "Find (Ctrl+F)"
        Me.rgExport.Items.Add(Me.rbtnExportPdf)
        Me.rgExport.Items.Add(Me.rbtnExportHtml)
        Me.rgExport.Items.Add(Me.rbtnExportXls)
        Me.rgExport.Items.Add(Me.rbtnExportRtf)
        Me.rgExport.Items.Add(Me.rbtnExportText)
        Me.rgExport.Items.Add(Me.rmExportMore)
        Me.rgExport.Name = "rgExport"
        Me.rgExport.Text = "Export"
        Me.rbtnExportPdf.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportPdf2, Me.rbtnExportPdfEmbedFonts})
        Me.rbtnExportPdf.Name = "rbtnExportPdf"
        Me.rbtnExportPdf.Text = "Pdf"
        Me.rbtnExportPdf.ToolTip = "Export to PDF (embedded fonts)"
        Me.rbtnExportPdf2.Name = "rbtnExportPdf2"
        Me.rbtnExportPdf2.Text = "PDF (system fonts)"
        Me.rbtnExportPdf2.ToolTip = "Export to PDF (system fonts)"
        Me.rbtnExportPdfEmbedFonts.Name = "rbtnExportPdfEmbedFonts"
        Me.rbtnExportPdfEmbedFonts.Text = "PDF (embedded fonts)"
        Me.rbtnExportPdfEmbedFonts.ToolTip = "Export to PDF (embedded fonts)"
        Me.rbtnExportHtml.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportHtml2, Me.rbtnExportHtmlPaged, Me.rbtnExportHtmlDrillDown})
        Me.rbtnExportHtml.Name = "rbtnExportHtml"
        Me.rbtnExportHtml.Text = "Html"
        Me.rbtnExportHtml.ToolTip = "Export to Plain HTML"
        Me.rbtnExportHtml2.Name = "rbtnExportHtml2"
        Me.rbtnExportHtml2.Text = "Plain HTML"
        Me.rbtnExportHtml2.ToolTip = "Export to Plain HTML"
        Me.rbtnExportHtmlPaged.Name = "rbtnExportHtmlPaged"
        Me.rbtnExportHtmlPaged.Text = "Paged HTML"
        Me.rbtnExportHtmlPaged.ToolTip = "Export to Paged HTML"
        Me.rbtnExportHtmlDrillDown.Name = "rbtnExportHtmlDrillDown"
        Me.rbtnExportHtmlDrillDown.Text = "Drilldown HTML"
        Me.rbtnExportHtmlDrillDown.ToolTip = "Export to Drilldown HTML"
        Me.rbtnExportXls.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportXls2, Me.rbtnExportXlsx})
        Me.rbtnExportXls.Name = "rbtnExportXls"
        Me.rbtnExportXls.Text = "Excel"
        Me.rbtnExportXls.ToolTip = "Export to Microsoft Excel 97"
        Me.rbtnExportXls2.Name = "rbtnExportXls2"
        Me.rbtnExportXls2.Text = "Microsoft Excel 97"
        Me.rbtnExportXls2.ToolTip = "Export to Microsoft Excel 97"
        Me.rbtnExportXlsx.Name = "rbtnExportXlsx"
        Me.rbtnExportXlsx.Text = "Microsoft Excel 2007 - OpenXml"
        Me.rbtnExportXlsx.ToolTip = "Export to Microsoft Excel 2007 - OpenXml"
        Me.rbtnExportRtf.Name = "rbtnExportRtf"
        Me.rbtnExportRtf.Text = "Rtf"
        Me.rbtnExportRtf.ToolTip = "Export to Rich Text Format"
        Me.rbtnExportText.Name = "rbtnExportText"
        Me.rbtnExportText.Text = "Text"
        Me.rbtnExportText.ToolTip = "Export to Text"
        Me.rmExportMore.DropDownItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.rbtnExportTIFF, Me.rbtnExportRtfLabels, Me.rbtnExportToTextSinglePage, Me.rbtnExportCompressedMetafile})
        Me.rmExportMore.Name = "rmExportMore"
        Me.rmExportMore.Text = "More"
        Me.rmExportMore.ToolTip = "More"
        Me.rbtnExportTIFF.Name = "rbtnExportTIFF"
        Me.rbtnExportTIFF.Text = "Tag Image File Format"
        Me.rbtnExportTIFF.ToolTip = "Export to Tag Image File Format"
        Me.rbtnExportRtfLabels.Name = "rbtnExportRtfLabels"
        Me.rbtnExportRtfLabels.Text = "RTF (fixed positioning)"
        Me.rbtnExportRtfLabels.ToolTip = "Export to RTF (fixed positioning)"
        Me.rbtnExportToTextSinglePage.Name = "rbtnExportToTextSinglePage"
        Me.rbtnExportToTextSinglePage.Text = "Single Page Text"
        Me.rbtnExportToTextSinglePage.ToolTip = "Export to Single Page Text"
        Me.rbtnExportCompressedMetafile.Name = "rbtnExportCompressedMetafile"
        Me.rbtnExportCompressedMetafile.Text = "Compressed Metafile"
        Me.rbtnExportCompressedMetafile.ToolTip = "Export to Compressed Metafile"
        Me.rgClosePreview.Items.Add(Me.rbtnReturnToSearch)
        Me.rgClosePreview.Name = "rgClosePreview"
        Me.rgClosePreview.Text = "Close Preview"
        Me.rbtnReturnToSearch.Name = "rbtnReturnToSearch"
        Me.rbtnReturnToSearch.Text = "Return to Main"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
        Me.C1DockingTabPage1.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1257, 671)
        Me.C1DockingTabPage1.TabIndex = 4
        Me.C1DockingTabPage1.Text = "Slide"
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.Panel3)
        Me.PanelSide.Location = New System.Drawing.Point(664, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 592)
        Me.PanelSide.TabIndex = 99
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel3.Controls.Add(Me.cmdSignInBack)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(394, 93)
        Me.Panel3.TabIndex = 10
        Me.cmdSignInBack.BackColor = System.Drawing.Color.Transparent
        Me.cmdSignInBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSignInBack.Location = New System.Drawing.Point(17, 23)
        Me.cmdSignInBack.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSignInBack.Name = "cmdSignInBack"
        Me.cmdSignInBack.Size = New System.Drawing.Size(45, 41)
        Me.cmdSignInBack.TabIndex = 3
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(68, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 46)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Return"
        Me.TimerSignInFormClose.Interval = 30
        Me.TimerSignInForm.Interval = 30
        Me.Label49.Text = "Receiving"
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabDockImport)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1244, 176)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.C1FlexGrid1.BringToFront()
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.cmboVendor)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.C1DateEdit1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtPO)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtIDReceived)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtBOL)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.txtBolDate)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.txtCarrier)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtItemNumber)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtDescription)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.txtQty)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtPrice)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txtCost1)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtCost2)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.txtAvgCost)
        Me.Panel2.Controls.Add(Me.cmdAddItem)
        Me.Panel2.Controls.Add(Me.cmdImport)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Vendor"
        Me.cmboVendor.Location = New System.Drawing.Point(14, 26)
        Me.cmboVendor.Name = "cmboVendor"
        Me.cmboVendor.Size = New System.Drawing.Size(220, 24)
        Me.cmboVendor.DataSource = Me.VendorNameBindingSource
        Me.cmboVendor.DisplayMember = "Name"
        Me.cmboVendor.ValueMember = "VendorID"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(244, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Date"
        Me.C1DateEdit1.Location = New System.Drawing.Point(244, 26)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Size = New System.Drawing.Size(120, 24)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(374, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "PO #"
        Me.txtPO.Location = New System.Drawing.Point(374, 26)
        Me.txtPO.Name = "txtPO"
        Me.txtPO.Size = New System.Drawing.Size(100, 24)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(484, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Receiving #"
        Me.txtIDReceived.Location = New System.Drawing.Point(484, 26)
        Me.txtIDReceived.Name = "txtIDReceived"
        Me.txtIDReceived.Size = New System.Drawing.Size(100, 24)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(594, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "BOL"
        Me.txtBOL.Location = New System.Drawing.Point(594, 26)
        Me.txtBOL.Name = "txtBOL"
        Me.txtBOL.Size = New System.Drawing.Size(120, 24)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(724, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "BOL Date"
        Me.txtBolDate.Location = New System.Drawing.Point(724, 26)
        Me.txtBolDate.Name = "txtBolDate"
        Me.txtBolDate.Size = New System.Drawing.Size(100, 24)
        Me.txtBolDate.Mask = "00/00/0000"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(834, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Carrier"
        Me.txtCarrier.Location = New System.Drawing.Point(834, 26)
        Me.txtCarrier.Name = "txtCarrier"
        Me.txtCarrier.Size = New System.Drawing.Size(160, 24)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Item #"
        Me.txtItemNumber.Location = New System.Drawing.Point(14, 88)
        Me.txtItemNumber.Name = "txtItemNumber"
        Me.txtItemNumber.Size = New System.Drawing.Size(150, 24)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(174, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Description"
        Me.txtDescription.Location = New System.Drawing.Point(174, 88)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(260, 24)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(444, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "QTY"
        Me.txtQty.Location = New System.Drawing.Point(444, 88)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(70, 24)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(524, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Price"
        Me.txtPrice.Location = New System.Drawing.Point(524, 88)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(80, 24)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(614, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Cost"
        Me.txtCost1.Location = New System.Drawing.Point(614, 88)
        Me.txtCost1.Name = "txtCost1"
        Me.txtCost1.Size = New System.Drawing.Size(80, 24)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(704, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Cost 2"
        Me.txtCost2.Location = New System.Drawing.Point(704, 88)
        Me.txtCost2.Name = "txtCost2"
        Me.txtCost2.Size = New System.Drawing.Size(80, 24)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(794, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Avg Cost"
        Me.txtAvgCost.Location = New System.Drawing.Point(794, 88)
        Me.txtAvgCost.Name = "txtAvgCost"
        Me.txtAvgCost.Size = New System.Drawing.Size(80, 24)
        Me.cmdAddItem.Location = New System.Drawing.Point(884, 84)
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.Size = New System.Drawing.Size(100, 30)
        Me.cmdAddItem.Text = "Add Item"
        Me.cmdImport.Location = New System.Drawing.Point(994, 84)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(100, 30)
        Me.cmdImport.Text = "Import"
        Me.txtDescription.ReadOnly = True
        Me.C1FlexGrid1.Location = New System.Drawing.Point(14, 114)
        Me.C1FlexGrid1.ColumnInfo = "5,1,0,0,0,95,Columns:0{Width:22;}" & vbTab & "1{Name:""UPCCode"";Caption:""UPC"";}" & vbTab & "2{Name:""Description"";Caption:""Description"";Width:220;}" & vbTab & "3{Name:""Price"";Caption:""Price"";}" & vbTab & "4{Name:""Department"";Caption:""Department"";}" & vbTab
        Me.C1FlexGrid2.DataSource = Me.RecevingBindingSource
        Me.RecevingBindingSource.DataMember = "Receving"
        Me.RecevingBindingSource.DataSource = Me.POSDataSet
        Me.ReceivingBindingSource.DataMember = "Receiving"
        Me.ReceivingBindingSource.DataSource = Me.POSDataSet
        Me.VendorNameBindingSource.DataMember = "VendorName"
        Me.VendorNameBindingSource.DataSource = Me.POSDataSet
        Me.C1TrueDBGrid1.DataSource = Me.ReceivingBindingSource
        Me.RecevingTableAdapter.ClearBeforeFill = True
        Me.ReceivingTableAdapter.ClearBeforeFill = True
        Me.VendorNameTableAdapter.ClearBeforeFill = True
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.txtTotalCost2)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Total QTY"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(160, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Total Price"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(310, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Total Cost"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(460, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Total Cost 2"
        Me.txtTotalCost2.Location = New System.Drawing.Point(460, 20)
        Me.txtTotalCost2.Name = "txtTotalCost2"
        Me.txtTotalCost2.Size = New System.Drawing.Size(140, 24)
        Me.Panel1.Controls.Add(Me.cmdReceive)
        Me.cmdReceive.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReceive.Name = "cmdReceive"
        Me.cmdReceive.Size = New System.Drawing.Size(160, 45)
        Me.cmdReceive.Text = "Receive"
        Me.cmdSave.Text = "Save"
        Me.cmdNew.Text = "New Receiving"
        Me.C1DockingTabDockImport.Name = "C1DockingTabDockImport"
        Me.C1DockingTabDockImport.Text = "Import"
        Me.C1DockingTabDockImport.Controls.Add(Me.Panel7)
        Me.C1DockingTabDockImport.Controls.Add(Me.Panel6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Size = New System.Drawing.Size(1257, 50)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Controls.Add(Me.cmdReturn)
        Me.Panel6.Controls.Add(Me.cmdFile)
        Me.Panel6.Controls.Add(Me.cmdInsertImport)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.cmdReturn.Location = New System.Drawing.Point(8, 8)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(100, 32)
        Me.cmdReturn.Text = "Return"
        Me.cmdFile.Location = New System.Drawing.Point(116, 8)
        Me.cmdFile.Name = "cmdFile"
        Me.cmdFile.Size = New System.Drawing.Size(120, 32)
        Me.cmdFile.Text = "Open File"
        Me.cmdInsertImport.Location = New System.Drawing.Point(244, 8)
        Me.cmdInsertImport.Name = "cmdInsertImport"
        Me.cmdInsertImport.Size = New System.Drawing.Size(140, 32)
        Me.cmdInsertImport.Text = "Insert Items"
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(400, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Import receiving lines from a spreadsheet"
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Controls.Add(Me._tab)
        Me._tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me._tab.TabPages.Add(Me.tabPage1)
        Me.tabPage1.Controls.Add(Me._flex)
        Me.tabPage1.Text = "Sheet1"
        Me._flex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTabPage1.Controls.Add(Me.PanelSide)
        Me.PanelSide.Controls.Add(Me.Panel3)
        Me.PanelSide.Controls.Add(Me.Label23)
        Me.PanelSide.Controls.Add(Me.txtDescription1)
        Me.PanelSide.Controls.Add(Me.Label1)
        Me.PanelSide.Controls.Add(Me.txtQty1)
        Me.PanelSide.Controls.Add(Me.Label18)
        Me.PanelSide.Controls.Add(Me.txtNewPrice1)
        Me.PanelSide.Controls.Add(Me.Label19)
        Me.PanelSide.Controls.Add(Me.txtNewCost1)
        Me.PanelSide.Controls.Add(Me.Label24)
        Me.PanelSide.Controls.Add(Me.cmsaveAppointment)
        Me.PanelSide.BackColor = System.Drawing.Color.White
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Description"
        Me.txtDescription1.Location = New System.Drawing.Point(9, 128)
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(370, 24)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "QTY"
        Me.txtQty1.Location = New System.Drawing.Point(9, 188)
        Me.txtQty1.Name = "txtQty1"
        Me.txtQty1.Size = New System.Drawing.Size(148, 24)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 230)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "New Price"
        Me.txtNewPrice1.Location = New System.Drawing.Point(9, 248)
        Me.txtNewPrice1.Name = "txtNewPrice1"
        Me.txtNewPrice1.Size = New System.Drawing.Size(148, 24)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 290)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "New Cost"
        Me.txtNewCost1.Location = New System.Drawing.Point(9, 308)
        Me.txtNewCost1.Name = "txtNewCost1"
        Me.txtNewCost1.Size = New System.Drawing.Size(148, 24)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 350)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Change the line and save it"
        Me.cmsaveAppointment.Location = New System.Drawing.Point(9, 372)
        Me.cmsaveAppointment.Name = "cmsaveAppointment"
        Me.cmsaveAppointment.Size = New System.Drawing.Size(148, 40)
        Me.cmsaveAppointment.Text = "Save"
        Me.Label29.Text = "Edit Item"
        Me.Panel1.Controls.Add(Me.ButtonX1)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(95, 45)
        Me.ButtonX1.Text = "Return"
        Me.TimerSignInForm.Interval = 1
        Me.TimerSignInFormClose.Interval = 1
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel11)
        Me.Name = "ucReceiving"
        Me.Size = New System.Drawing.Size(1259, 789)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabFilter.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.C1DockingTabDockMain.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.C1DockingTabReport.ResumeLayout(False)
        Me.C1DockingTabReport.PerformLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents txtPO As C1.Win.C1Input.C1TextBox
    Public WithEvents txtIDReceived As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents C1DateEdit1 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cmboVendor As C1.Win.C1List.C1Combo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtCost1 As System.Windows.Forms.TextBox
    Public WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents VendorNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorNameTableAdapter As CalneLix.POSDataSetTableAdapters.VendorNameTableAdapter
    Public WithEvents txtCost2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Friend WithEvents C1PrintPreviewDialog1 As C1.Win.C1Preview.C1PrintPreviewDialog
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabDockMain As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabDockImport As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmdReturn As C1.Win.C1Input.C1Button
    Friend WithEvents cmdFile As C1.Win.C1Input.C1Button
    Private WithEvents _tab As System.Windows.Forms.TabControl
    Private WithEvents tabPage1 As System.Windows.Forms.TabPage
    Private WithEvents _flex As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents _book As C1.C1Excel.C1XLBook
    Friend WithEvents cmdInsertImport As C1.Win.C1Input.C1Button
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents txtItemNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents txtAvgCost As System.Windows.Forms.TextBox
    Friend WithEvents C1DockingTabFilter As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmdNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents cmdreport As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdedit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents C1DockingTabReport As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RibbonTabPreview As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents rgPreviewPrint As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnPreviewPrint As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgPageLayout2 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnPageSize2 As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnPagePortrait2 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnPageLandscape2 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents ribbonSeparator141 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbtnPageSetup2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgZoom As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnZoomOnePage As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomTwoPages As C1.Win.C1Ribbon.RibbonToggleButton
End Class
