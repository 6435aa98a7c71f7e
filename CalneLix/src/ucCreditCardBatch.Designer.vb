Partial Class ucCreditCardBatch
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCreditCardBatch))
        Me.C1DockingTabMain = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabcredit = New C1.Win.C1Command.C1DockingTabPage()
        Me.GridCredit = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.CreditCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.C1DockingTabBatch = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.MercuryBatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet1 = New CalneLix.POSDataSet()
        Me.C1DockingTabReport = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.MercuryBatchTableAdapter = New CalneLix.POSDataSetTableAdapters.MercuryBatchTableAdapter()
        Me.CreditCardTableAdapter = New CalneLix.POSDataSetTableAdapters.CreditCardTableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.C1DateEdit1 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.RibbonTabCredit = New C1.Win.C1Ribbon.RibbonTab()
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
        Me.C1DateEdit2 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.cmdcreditSearch = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdPrintReceipt = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabBatch = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup31 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmborangedates1 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.RibbonButton11 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton21 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton31 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton41 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton51 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton61 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton71 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton81 = New C1.Win.C1Ribbon.RibbonButton()
        Me.C1DateEdit3 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.C1DateEdit4 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.cmdBatchSearch = New C1.Win.C1Ribbon.RibbonButton()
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
        CType(Me.C1DockingTabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabMain.SuspendLayout()
        Me.C1DockingTabcredit.SuspendLayout()
        CType(Me.GridCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabBatch.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MercuryBatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabReport.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTabMain
        '
        Me.C1DockingTabMain.Controls.Add(Me.C1DockingTabcredit)
        Me.C1DockingTabMain.Controls.Add(Me.C1DockingTabBatch)
        Me.C1DockingTabMain.Controls.Add(Me.C1DockingTabReport)
        Me.C1DockingTabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTabMain.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTabMain.Name = "C1DockingTabMain"
        Me.C1DockingTabMain.SelectedIndex = 2
        Me.C1DockingTabMain.Size = New System.Drawing.Size(1102, 565)
        Me.C1DockingTabMain.TabIndex = 0
        Me.C1DockingTabMain.TabsSpacing = 5
        Me.C1DockingTabMain.TabStyle = CType(7, C1.Win.C1Command.TabStyleEnum)
        Me.C1DockingTabMain.VisualStyle = CType(4, C1.Win.C1Command.VisualStyle)
        Me.C1DockingTabMain.VisualStyleBase = CType(4, C1.Win.C1Command.VisualStyle)
        '
        'C1DockingTabcredit
        '
        Me.C1DockingTabcredit.Controls.Add(Me.GridCredit)
        Me.C1DockingTabcredit.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabcredit.Name = "C1DockingTabcredit"
        Me.C1DockingTabcredit.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabcredit.Size = New System.Drawing.Size(1100, 540)
        Me.C1DockingTabcredit.TabIndex = 0
        Me.C1DockingTabcredit.Text = "Credit Card Transactions"
        '
        'GridCredit
        '
        Me.GridCredit.AllowUpdate = False
        Me.GridCredit.BackColor = System.Drawing.Color.White
        Me.GridCredit.BackgroundImage = CType(resources.GetObject("GridCredit.BackgroundImage"), System.Drawing.Image)
        Me.GridCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridCredit.CaptionHeight = 20
        Me.GridCredit.DataSource = Me.CreditCardBindingSource
        Me.GridCredit.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.GridCredit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCredit.ExtendRightColumn = True
        Me.GridCredit.FilterBar = True
        Me.GridCredit.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCredit.Images.Add(CType(resources.GetObject("GridCredit.Images"), System.Drawing.Image))
        Me.GridCredit.Location = New System.Drawing.Point(0, 0)
        Me.GridCredit.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.GridCredit.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.GridCredit.Name = "GridCredit"
        Me.GridCredit.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridCredit.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridCredit.PreviewInfo.ZoomFactor = 75.0R
        Me.GridCredit.PrintInfo.PageSettings = CType(resources.GetObject("GridCredit.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridCredit.RecordSelectors = False
        Me.GridCredit.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridCredit.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridCredit.RowHeight = 35
        Me.GridCredit.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridCredit.Size = New System.Drawing.Size(1087, 530)
        Me.GridCredit.TabIndex = 2
        Me.GridCredit.Text = "C1TrueDBGrid2"
        Me.GridCredit.PropBag = resources.GetString("GridCredit.PropBag")
        '
        'CreditCardBindingSource
        '
        Me.CreditCardBindingSource.DataMember = "CreditCard"
        Me.CreditCardBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1DockingTabBatch
        '
        Me.C1DockingTabBatch.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabBatch.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabBatch.Name = "C1DockingTabBatch"
        Me.C1DockingTabBatch.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabBatch.Size = New System.Drawing.Size(1100, 540)
        Me.C1DockingTabBatch.TabIndex = 1
        Me.C1DockingTabBatch.Text = "Batch Close"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.MercuryBatchBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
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
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1087, 530)
        Me.C1TrueDBGrid1.TabIndex = 3
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'MercuryBatchBindingSource
        '
        Me.MercuryBatchBindingSource.DataMember = "MercuryBatch"
        Me.MercuryBatchBindingSource.DataSource = Me.POSDataSet1
        '
        'POSDataSet1
        '
        Me.POSDataSet1.DataSetName = "POSDataSet"
        Me.POSDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1DockingTabReport
        '
        Me.C1DockingTabReport.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabReport.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabReport.Name = "C1DockingTabReport"
        Me.C1DockingTabReport.Size = New System.Drawing.Size(1100, 540)
        Me.C1DockingTabReport.TabIndex = 2
        Me.C1DockingTabReport.Text = "Report"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "96.2962962962963:False:False;1.48148148148148:False:False;" & vbTab & "0.727272727272727:False:False;97.3636363636364:False:False;0.454545454545455:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1100, 540)
        Me.C1Sizer1.TabIndex = 2
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.AvailablePreviewActions = C1.Win.C1Preview.C1PreviewActionFlags.None
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(16, 4)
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
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = CType(0, C1.Win.C1Preview.ZoomModeEnum)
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
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 469)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1071, 520)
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
        'MercuryBatchTableAdapter
        '
        Me.MercuryBatchTableAdapter.ClearBeforeFill = True
        '
        'CreditCardTableAdapter
        '
        Me.CreditCardTableAdapter.ClearBeforeFill = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1102, 93)
        Me.Panel9.TabIndex = 14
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
        Me.Label49.Location = New System.Drawing.Point(68, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(364, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Credit Cards & Batches"
        Me.Label49.UseMnemonic = False
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1102, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabCredit)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabBatch)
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
        Me.RibbonQat1.ItemLinks.Add(Me.C1DateEdit1)
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.Label = "Start Date: "
        Me.C1DateEdit1.LabelWidth = 60
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.TextAreaWidth = 80
        '
        'RibbonTabCredit
        '
        Me.RibbonTabCredit.Groups.Add(Me.RibbonGroup3)
        Me.RibbonTabCredit.Groups.Add(Me.RibbonGroup5)
        Me.RibbonTabCredit.Name = "RibbonTabCredit"
        Me.RibbonTabCredit.Text = "Credit Credit Trans"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.cmborangedates)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit1)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit2)
        Me.RibbonGroup3.Items.Add(Me.cmdcreditSearch)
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
        'C1DateEdit2
        '
        Me.C1DateEdit2.Label = "End Date:  "
        Me.C1DateEdit2.LabelWidth = 60
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.TextAreaWidth = 80
        '
        'cmdcreditSearch
        '
        Me.cmdcreditSearch.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdcreditSearch.Name = "cmdcreditSearch"
        Me.cmdcreditSearch.SmallImage = CType(resources.GetObject("cmdcreditSearch.SmallImage"), System.Drawing.Image)
        Me.cmdcreditSearch.Text = "Search"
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
        Me.cmdPrintReceipt.Text = "Print Preview"
        '
        'RibbonTabBatch
        '
        Me.RibbonTabBatch.Groups.Add(Me.RibbonGroup31)
        Me.RibbonTabBatch.Name = "RibbonTabBatch"
        Me.RibbonTabBatch.Text = "Settled Batches"
        '
        'RibbonGroup31
        '
        Me.RibbonGroup31.Items.Add(Me.cmborangedates1)
        Me.RibbonGroup31.Items.Add(Me.C1DateEdit3)
        Me.RibbonGroup31.Items.Add(Me.C1DateEdit4)
        Me.RibbonGroup31.Items.Add(Me.cmdBatchSearch)
        Me.RibbonGroup31.Name = "RibbonGroup31"
        Me.RibbonGroup31.Text = "Filter"
        '
        'cmborangedates1
        '
        Me.cmborangedates1.Items.Add(Me.RibbonButton11)
        Me.cmborangedates1.Items.Add(Me.RibbonButton21)
        Me.cmborangedates1.Items.Add(Me.RibbonButton31)
        Me.cmborangedates1.Items.Add(Me.RibbonButton41)
        Me.cmborangedates1.Items.Add(Me.RibbonButton51)
        Me.cmborangedates1.Items.Add(Me.RibbonButton61)
        Me.cmborangedates1.Items.Add(Me.RibbonButton71)
        Me.cmborangedates1.Items.Add(Me.RibbonButton81)
        Me.cmborangedates1.Label = "Date Range"
        Me.cmborangedates1.LabelWidth = 60
        Me.cmborangedates1.Name = "cmborangedates1"
        Me.cmborangedates1.Text = "Select Date Range..."
        Me.cmborangedates1.TextAreaWidth = 150
        '
        'RibbonButton11
        '
        Me.RibbonButton11.Name = "RibbonButton11"
        Me.RibbonButton11.Text = "Today"
        '
        'RibbonButton21
        '
        Me.RibbonButton21.Name = "RibbonButton21"
        Me.RibbonButton21.Text = "Yesterday"
        '
        'RibbonButton31
        '
        Me.RibbonButton31.Name = "RibbonButton31"
        Me.RibbonButton31.Text = "This week"
        '
        'RibbonButton41
        '
        Me.RibbonButton41.Name = "RibbonButton41"
        Me.RibbonButton41.Text = "Last week"
        '
        'RibbonButton51
        '
        Me.RibbonButton51.Name = "RibbonButton51"
        Me.RibbonButton51.Text = "This Month"
        '
        'RibbonButton61
        '
        Me.RibbonButton61.Name = "RibbonButton61"
        Me.RibbonButton61.Text = "Last Month"
        '
        'RibbonButton71
        '
        Me.RibbonButton71.Name = "RibbonButton71"
        Me.RibbonButton71.Text = "This Year"
        '
        'RibbonButton81
        '
        Me.RibbonButton81.Name = "RibbonButton81"
        Me.RibbonButton81.Text = "Last Year"
        '
        'C1DateEdit3
        '
        Me.C1DateEdit3.Label = "Start Date: "
        Me.C1DateEdit3.LabelWidth = 60
        Me.C1DateEdit3.Name = "C1DateEdit3"
        Me.C1DateEdit3.TextAreaWidth = 80
        '
        'C1DateEdit4
        '
        Me.C1DateEdit4.Label = "End Date:  "
        Me.C1DateEdit4.LabelWidth = 60
        Me.C1DateEdit4.Name = "C1DateEdit4"
        Me.C1DateEdit4.TextAreaWidth = 80
        '
        'cmdBatchSearch
        '
        Me.cmdBatchSearch.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdBatchSearch.Name = "cmdBatchSearch"
        Me.cmdBatchSearch.SmallImage = CType(resources.GetObject("cmdBatchSearch.SmallImage"), System.Drawing.Image)
        Me.cmdBatchSearch.Text = "Search"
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
        Me.rbtnReturnToSearch.Text = "Return to Search"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
        '
        'ucCreditCardBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.C1DockingTabMain)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucCreditCardBatch"
        Me.Size = New System.Drawing.Size(1102, 787)
        CType(Me.C1DockingTabMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabMain.ResumeLayout(False)
        Me.C1DockingTabcredit.ResumeLayout(False)
        CType(Me.GridCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabBatch.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MercuryBatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabReport.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
