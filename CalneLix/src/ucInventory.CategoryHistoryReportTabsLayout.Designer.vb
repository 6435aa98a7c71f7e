Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        Me.C1TrueDBGrid6.Location = New System.Drawing.Point(0, 0)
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
        Me.C1TrueDBGrid6.Size = New System.Drawing.Size(868, 583)
        Me.C1TrueDBGrid6.TabIndex = 5
        Me.C1TrueDBGrid6.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid6.PropBag = resources.GetString("C1TrueDBGrid6.PropBag")
        '
        'C1DockingTabPage7
        '
        Me.C1DockingTabPage7.Controls.Add(Me.SplitContainerControl7)
        Me.C1DockingTabPage7.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage7.Name = "C1DockingTabPage7"
        Me.C1DockingTabPage7.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage7.TabIndex = 6
        Me.C1DockingTabPage7.Text = "Category"
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl7.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl7.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.C1InputPanel5)
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.MetroNavigation5)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.C1TrueDBGrid5)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl7.SplitterPosition = 506
        Me.SplitContainerControl7.TabIndex = 3
        Me.SplitContainerControl7.Text = "SplitContainerControl7"
        '
        'C1InputPanel5
        '
        Me.C1InputPanel5.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1InputPanel5.DataSource = Me.CategoryBindingSource
        Me.C1InputPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel5.Items.Add(Me.hdrCategory)
        Me.C1InputPanel5.Items.Add(Me.lblIDnumber3)
        Me.C1InputPanel5.Items.Add(Me.numIDnumber3)
        Me.C1InputPanel5.Items.Add(Me.lblName3)
        Me.C1InputPanel5.Items.Add(Me.txtName3)
        Me.C1InputPanel5.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel5.Name = "C1InputPanel5"
        Me.C1InputPanel5.Size = New System.Drawing.Size(506, 530)
        Me.C1InputPanel5.TabIndex = 0
        '
        'hdrCategory
        '
        Me.hdrCategory.Name = "hdrCategory"
        Me.hdrCategory.Text = "Categor&y"
        '
        'lblIDnumber3
        '
        Me.lblIDnumber3.Name = "lblIDnumber3"
        Me.lblIDnumber3.Text = "IDnumber:"
        Me.lblIDnumber3.Width = 56
        '
        'numIDnumber3
        '
        Me.numIDnumber3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CategoryBindingSource, "IDnumber", True))
        Me.numIDnumber3.Format = "0"
        Me.numIDnumber3.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDnumber3.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDnumber3.Name = "numIDnumber3"
        Me.numIDnumber3.ReadOnly = True
        '
        'lblName3
        '
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Text = "Name:"
        Me.lblName3.Width = 56
        '
        'txtName3
        '
        Me.txtName3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CategoryBindingSource, "Name", True))
        Me.txtName3.Name = "txtName3"
        Me.txtName3.Width = 200
        '
        'MetroNavigation5
        '
        Me.MetroNavigation5.BackColor = System.Drawing.Color.White
        Me.MetroNavigation5.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation5.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation5.Name = "MetroNavigation5"
        Me.MetroNavigation5.Size = New System.Drawing.Size(506, 53)
        Me.MetroNavigation5.TabIndex = 10
        '
        'C1TrueDBGrid5
        '
        Me.C1TrueDBGrid5.AlternatingRows = True
        Me.C1TrueDBGrid5.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid5.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid5.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid5.CaptionHeight = 20
        Me.C1TrueDBGrid5.DataSource = Me.CategoryBindingSource
        Me.C1TrueDBGrid5.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid5.ExtendRightColumn = True
        Me.C1TrueDBGrid5.FilterBar = True
        Me.C1TrueDBGrid5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid5.Images.Add(CType(resources.GetObject("C1TrueDBGrid5.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid5.Location = New System.Drawing.Point(0, 0)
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
        Me.C1TrueDBGrid5.Size = New System.Drawing.Size(873, 583)
        Me.C1TrueDBGrid5.TabIndex = 5
        Me.C1TrueDBGrid5.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid5.PropBag = resources.GetString("C1TrueDBGrid5.PropBag")
        '
        'C1DockingTabSalesHistory
        '
        Me.C1DockingTabSalesHistory.Controls.Add(Me.GridHistory)
        Me.C1DockingTabSalesHistory.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabSalesHistory.Name = "C1DockingTabSalesHistory"
        Me.C1DockingTabSalesHistory.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabSalesHistory.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabSalesHistory.TabIndex = 7
        Me.C1DockingTabSalesHistory.Text = "Sales History"
        '
        'GridHistory
        '
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.AlternatingRows = True
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.ProductSalesHistoryBindingSource
        Me.GridHistory.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.GridHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHistory.ExtendRightColumn = True
        Me.GridHistory.FilterBar = True
        Me.GridHistory.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridHistory.Images.Add(CType(resources.GetObject("GridHistory.Images"), System.Drawing.Image))
        Me.GridHistory.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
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
        Me.GridHistory.Size = New System.Drawing.Size(1378, 583)
        Me.GridHistory.TabIndex = 2
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'ProductSalesHistoryBindingSource
        '
        Me.ProductSalesHistoryBindingSource.DataMember = "ProductSalesHistory"
        Me.ProductSalesHistoryBindingSource.DataSource = Me.POSDataSet
        '
        'C1DockingTabPreview
        '
        Me.C1DockingTabPreview.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabPreview.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPreview.Name = "C1DockingTabPreview"
        Me.C1DockingTabPreview.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPreview.TabIndex = 8
        Me.C1DockingTabPreview.Text = "Report"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "96.5694682675815:False:False;1.37221269296741:False:False;" & vbTab & "0.718907260963336:False:Fa" & _
            "lse;97.6994967649173:False:False;0.431344356578001:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1391, 583)
        Me.C1Sizer1.TabIndex = 2
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.AvailablePreviewActions = CType(0, C1.Win.C1Preview.C1PreviewActionFlags)
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(18, 4)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        '
        'C1PrintPreviewControl1.PreviewPane
        '
        Me.C1PrintPreviewControl1.PreviewPane.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.C1PrintPreviewControl1.PreviewPane.Document = Me.C1Report1
        Me.C1PrintPreviewControl1.PreviewPane.ExportOptions.Content = New C1.Win.C1Preview.ExporterOptions() {New C1.Win.C1Preview.ExporterOptions("C1dExportProvider", "C1.C1Preview.Export.C1dOptionsForm", True, False, False)}
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
        '
        'C1PrintPreviewControl1.PreviewTextSearchPanel
        '
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(898, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 416)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        '
        'C1PrintPreviewControl1.PreviewThumbnailView
        '
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 512)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1359, 563)
        Me.C1PrintPreviewControl1.StatusBarVisible = False
        Me.C1PrintPreviewControl1.TabIndex = 5
        Me.C1PrintPreviewControl1.Text = "C1PrintPreviewControl1"
        '
        'C1PrintPreviewControl1.ToolBars
        '
        '
        'C1PrintPreviewControl1.ToolBars.File
        '
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Size = New System.Drawing.Size(16, 22)
        '
        'C1PrintPreviewControl1.ToolBars.File.PageSetup
        '
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        '
        'C1PrintPreviewControl1.ToolBars.File.Print
        '
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Name = "btnPrint"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ToolTipText = "Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Visible = False
        '
        'C1PrintPreviewControl1.ToolBars.File.Reflow
        '
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Name = "btnReflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Size = New System.Drawing.Size(23, 22)
        '
        'C1PrintPreviewControl1.ToolBars.File.Save
        '
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Name = "btnFileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipFileOpen = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipFileSave = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipPageSetup = ""
        Me.C1PrintPreviewControl1.ToolBars.File.ToolTipReflow = ""
        '
        'C1PrintPreviewControl1.ToolBars.Navigation
        '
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
        '
        'C1PrintPreviewControl1.ToolBars.Page
        '
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Name = "btnPageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Name = "btnPageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Name = "btnPageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.[Single].Name = "btnPageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.[Single].Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewContinuous = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewFacing = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewFacingContinuous = ""
        Me.C1PrintPreviewControl1.ToolBars.Page.ToolTipViewSinglePage = ""
        '
        'C1PrintPreviewControl1.ToolBars.Text
        '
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
        '
        'C1PrintPreviewControl1.ToolBars.Zoom
        '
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
        'C1DockingTabDiscontinueditems
        '
        Me.C1DockingTabDiscontinueditems.Controls.Add(Me.C1TrueDBGrid7)
        Me.C1DockingTabDiscontinueditems.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabDiscontinueditems.Name = "C1DockingTabDiscontinueditems"
        Me.C1DockingTabDiscontinueditems.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabDiscontinueditems.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabDiscontinueditems.TabIndex = 9
        Me.C1DockingTabDiscontinueditems.Text = "DiscountCodes"
        '
        'C1TrueDBGrid7
        '
        Me.C1TrueDBGrid7.AlternatingRows = True
        Me.C1TrueDBGrid7.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid7.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid7.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid7.CaptionHeight = 20
        Me.C1TrueDBGrid7.DataSource = Me.DiscontinuedBindingSource
        Me.C1TrueDBGrid7.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid7.ExtendRightColumn = True
        Me.C1TrueDBGrid7.FilterBar = True
        Me.C1TrueDBGrid7.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid7.Images.Add(CType(resources.GetObject("C1TrueDBGrid7.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid7.Location = New System.Drawing.Point(0, 0)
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
        Me.C1TrueDBGrid7.Size = New System.Drawing.Size(1378, 583)
        Me.C1TrueDBGrid7.TabIndex = 3
        Me.C1TrueDBGrid7.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid7.PropBag = resources.GetString("C1TrueDBGrid7.PropBag")
        '
        'DiscontinuedBindingSource
        '
        Me.DiscontinuedBindingSource.DataMember = "Discontinued"
        Me.DiscontinuedBindingSource.DataSource = Me.POSDataSet
        '
        'C1DockingTabReasonCodes
        '
        Me.C1DockingTabReasonCodes.Controls.Add(Me.SplitContainerControl9)
        Me.C1DockingTabReasonCodes.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabReasonCodes.Name = "C1DockingTabReasonCodes"
        Me.C1DockingTabReasonCodes.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabReasonCodes.TabIndex = 10
        Me.C1DockingTabReasonCodes.Text = "ReturnCodes"
        '
        'SplitContainerControl9
        '
        Me.SplitContainerControl9.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl9.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl9.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl9.Name = "SplitContainerControl9"
        '
        'SplitContainerControl9.Panel1
        '
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.C1InputPanel6)
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.MetroNavigation6)
        Me.SplitContainerControl9.Panel1.Text = "Panel1"
        '
        'SplitContainerControl9.Panel2
        '
        Me.SplitContainerControl9.Panel2.Controls.Add(Me.C1TrueDBGrid8)
        Me.SplitContainerControl9.Panel2.Text = "Panel2"
        Me.SplitContainerControl9.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl9.SplitterPosition = 484
        Me.SplitContainerControl9.TabIndex = 18
        Me.SplitContainerControl9.Text = "SplitContainerControl9"
        '
        'C1InputPanel6
        '
        Me.C1InputPanel6.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1InputPanel6.DataSource = Me.ReturnCodeBindingSource
        Me.C1InputPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel6.Items.Add(Me.hdrReturnCode)
        Me.C1InputPanel6.Items.Add(Me.navReturnCode)
        Me.C1InputPanel6.Items.Add(Me.InputButton1)
        Me.C1InputPanel6.Items.Add(Me.sepLine5)
        Me.C1InputPanel6.Items.Add(Me.lblID1)
        Me.C1InputPanel6.Items.Add(Me.numID1)
        Me.C1InputPanel6.Items.Add(Me.lblDescription1)
        Me.C1InputPanel6.Items.Add(Me.txtDescription1)
        Me.C1InputPanel6.Items.Add(Me.lblUPCCode)
        Me.C1InputPanel6.Items.Add(Me.txtUPCCode)
        Me.C1InputPanel6.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel6.Name = "C1InputPanel6"
        Me.C1InputPanel6.Size = New System.Drawing.Size(484, 530)
        Me.C1InputPanel6.TabIndex = 17
        '
        'ReturnCodeBindingSource
        '
        Me.ReturnCodeBindingSource.DataMember = "ReturnCode"
        Me.ReturnCodeBindingSource.DataSource = Me.POSDataSet
        '
        'hdrReturnCode
        '
        Me.hdrReturnCode.Name = "hdrReturnCode"
        Me.hdrReturnCode.Text = "ReturnCode"
        '
        'navReturnCode
        '
        Me.navReturnCode.AddNewImage = CType(resources.GetObject("navReturnCode.AddNewImage"), System.Drawing.Image)
        Me.navReturnCode.AddNewToolTip = "Add New"
        Me.navReturnCode.ApplyImage = CType(resources.GetObject("navReturnCode.ApplyImage"), System.Drawing.Image)
        Me.navReturnCode.ApplyToolTip = "Apply Changes"
        Me.navReturnCode.Break = C1.Win.C1InputPanel.BreakType.None
        Me.navReturnCode.CancelImage = CType(resources.GetObject("navReturnCode.CancelImage"), System.Drawing.Image)
        Me.navReturnCode.CancelToolTip = "Cancel Changes"
        Me.navReturnCode.DataSource = Me.ReturnCodeBindingSource
        Me.navReturnCode.DeleteImage = CType(resources.GetObject("navReturnCode.DeleteImage"), System.Drawing.Image)
        Me.navReturnCode.DeleteToolTip = "Delete"
        Me.navReturnCode.EditImage = CType(resources.GetObject("navReturnCode.EditImage"), System.Drawing.Image)
        Me.navReturnCode.EditToolTip = "Edit"
        Me.navReturnCode.MoveFirstImage = CType(resources.GetObject("navReturnCode.MoveFirstImage"), System.Drawing.Image)
        Me.navReturnCode.MoveFirstToolTip = "Move First"
        Me.navReturnCode.MoveLastImage = CType(resources.GetObject("navReturnCode.MoveLastImage"), System.Drawing.Image)
        Me.navReturnCode.MoveLastToolTip = "Move Last"
        Me.navReturnCode.MoveNextImage = CType(resources.GetObject("navReturnCode.MoveNextImage"), System.Drawing.Image)
        Me.navReturnCode.MoveNextToolTip = "Move Next"
        Me.navReturnCode.MovePreviousImage = CType(resources.GetObject("navReturnCode.MovePreviousImage"), System.Drawing.Image)
        Me.navReturnCode.MovePreviousToolTip = "Move Previous"
        Me.navReturnCode.Name = "navReturnCode"
        Me.navReturnCode.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navReturnCode.ReloadImage = CType(resources.GetObject("navReturnCode.ReloadImage"), System.Drawing.Image)
        Me.navReturnCode.ReloadToolTip = "Reload Data"
        Me.navReturnCode.SaveImage = CType(resources.GetObject("navReturnCode.SaveImage"), System.Drawing.Image)
        Me.navReturnCode.SaveToolTip = "Save Data"
        '
        'InputButton1
        '
        Me.InputButton1.Height = 31
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Text = "Return to Inventory"
        Me.InputButton1.Width = 143
        '
        'sepLine5
        '
        Me.sepLine5.Height = 11
        Me.sepLine5.Name = "sepLine5"
        Me.sepLine5.Width = 333
        '
        'lblID1
        '
        Me.lblID1.Name = "lblID1"
        Me.lblID1.Text = "ID:"
        Me.lblID1.Width = 68
        '
        'numID1
        '
        Me.numID1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "ID", True))
        Me.numID1.Format = "0"
        Me.numID1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID1.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID1.Name = "numID1"
        Me.numID1.ReadOnly = True
        '
        'lblDescription1
        '
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Text = "Description:"
        Me.lblDescription1.Width = 68
        '
        'txtDescription1
        '
        Me.txtDescription1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "Description", True))
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Width = 200
        '
        'lblUPCCode
        '
        Me.lblUPCCode.Name = "lblUPCCode"
        Me.lblUPCCode.Text = "UPCCode:"
        Me.lblUPCCode.Width = 68
        '
        'txtUPCCode
        '
        Me.txtUPCCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "UPCCode", True))
        Me.txtUPCCode.Name = "txtUPCCode"
        Me.txtUPCCode.Width = 200
        '
        'MetroNavigation6
        '
        Me.MetroNavigation6.BackColor = System.Drawing.Color.White
        Me.MetroNavigation6.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation6.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation6.Name = "MetroNavigation6"
        Me.MetroNavigation6.Size = New System.Drawing.Size(484, 53)
        Me.MetroNavigation6.TabIndex = 18
        '
        'C1TrueDBGrid8
        '
        Me.C1TrueDBGrid8.AlternatingRows = True
        Me.C1TrueDBGrid8.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid8.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid8.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid8.CaptionHeight = 20
        Me.C1TrueDBGrid8.DataSource = Me.ReturnCodeBindingSource
        Me.C1TrueDBGrid8.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid8.ExtendRightColumn = True
        Me.C1TrueDBGrid8.FilterBar = True
        Me.C1TrueDBGrid8.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid8.Images.Add(CType(resources.GetObject("C1TrueDBGrid8.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid8.Location = New System.Drawing.Point(0, 0)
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
        Me.C1TrueDBGrid8.Size = New System.Drawing.Size(895, 583)
        Me.C1TrueDBGrid8.TabIndex = 4
        Me.C1TrueDBGrid8.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid8.PropBag = resources.GetString("C1TrueDBGrid8.PropBag")
        '
        'C1DockingTabPage8
        '
        Me.C1DockingTabPage8.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage8.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage8.Name = "C1DockingTabPage8"
        Me.C1DockingTabPage8.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage8.TabIndex = 11
        Me.C1DockingTabPage8.Text = "Page8"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab2)
        Me.PanelSide.Controls.Add(Me.Panel3)
        Me.PanelSide.Location = New System.Drawing.Point(541, -5)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 592)
        Me.PanelSide.TabIndex = 100
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BackColor = System.Drawing.Color.White
        Me.C1DockingTab2.Controls.Add(Me.TabMain)
        Me.C1DockingTab2.Controls.Add(Me.TabAdjustAmount)
        Me.C1DockingTab2.Controls.Add(Me.TabChangeDept)
        Me.C1DockingTab2.Controls.Add(Me.TabChangePriceGroup)
        Me.C1DockingTab2.Controls.Add(Me.TabInventoryOptions)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 5
        Me.C1DockingTab2.Size = New System.Drawing.Size(394, 497)
        Me.C1DockingTab2.TabIndex = 11
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.PanelEx1)
        Me.TabMain.Location = New System.Drawing.Point(1, 24)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(392, 472)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        '
        'PanelEx1
        '
        Me.PanelEx1.AutoScroll = True
        Me.PanelEx1.AutoSize = True
        Me.PanelEx1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.NavBarControl1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(392, 472)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 183
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.C1NavBarInventory
    End Sub

End Class
