Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        Me.SplitContainerControl4.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl4.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.C1InputPanel1)
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.MetroNavigation1)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.C1TrueDBGrid2)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl4.SplitterPosition = 510
        Me.SplitContainerControl4.TabIndex = 8
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackgroundImage = My.Resources.Resources.background_only
        Me.C1InputPanel1.DataSource = Me.DepartmentBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrDepartment)
        Me.C1InputPanel1.Items.Add(Me.lblIDNumber)
        Me.C1InputPanel1.Items.Add(Me.numIDNumber)
        Me.C1InputPanel1.Items.Add(Me.lblName)
        Me.C1InputPanel1.Items.Add(Me.txtName)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader1)
        Me.C1InputPanel1.Items.Add(Me.chkAgeVerify)
        Me.C1InputPanel1.Items.Add(Me.lblAge)
        Me.C1InputPanel1.Items.Add(Me.txtAge)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader2)
        Me.C1InputPanel1.Items.Add(Me.lblTax_Rate1)
        Me.C1InputPanel1.Items.Add(Me.txtTax_Rate11)
        Me.C1InputPanel1.Items.Add(Me.lblTax_Rate2)
        Me.C1InputPanel1.Items.Add(Me.txtTax_Rate21)
        Me.C1InputPanel1.Items.Add(Me.lblTax_Rate3)
        Me.C1InputPanel1.Items.Add(Me.txtTax_Rate31)
        Me.C1InputPanel1.Items.Add(Me.lblTax_Rate4)
        Me.C1InputPanel1.Items.Add(Me.txtTax_Rate41)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader3)
        Me.C1InputPanel1.Items.Add(Me.lblTenderLimit_Low)
        Me.C1InputPanel1.Items.Add(Me.numTenderLimit_Low)
        Me.C1InputPanel1.Items.Add(Me.lblTenderLimit_High)
        Me.C1InputPanel1.Items.Add(Me.numTenderLimit_High)
        Me.C1InputPanel1.Items.Add(Me.chkUseTimeRestrict)
        Me.C1InputPanel1.Items.Add(Me.lblTimeRestrict_Start)
        Me.C1InputPanel1.Items.Add(Me.txtTimeRestrict_Start)
        Me.C1InputPanel1.Items.Add(Me.lblTimeRestrict_Stop)
        Me.C1InputPanel1.Items.Add(Me.txtTimeRestrict_Stop)
        Me.C1InputPanel1.Items.Add(Me.InputGroupHeader4)
        Me.C1InputPanel1.Items.Add(Me.chkDeposit)
        Me.C1InputPanel1.Items.Add(Me.chkShowONSite)
        Me.C1InputPanel1.Items.Add(Me.chkMerchandisingDept)
        Me.C1InputPanel1.Items.Add(Me.chkTaxed)
        Me.C1InputPanel1.Items.Add(Me.chkManualPrice)
        Me.C1InputPanel1.Items.Add(Me.chkFoodStamp)
        Me.C1InputPanel1.Items.Add(Me.chkScale)
        Me.C1InputPanel1.Items.Add(Me.chkPriceEmbedded)
        Me.C1InputPanel1.Items.Add(Me.chkMSA)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(510, 530)
        Me.C1InputPanel1.TabIndex = 2
        '
        'hdrDepartment
        '
        Me.hdrDepartment.Name = "hdrDepartment"
        Me.hdrDepartment.Text = "&Department"
        '
        'lblIDNumber
        '
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Text = "&IDNumber:"
        Me.lblIDNumber.Width = 98
        '
        'numIDNumber
        '
        Me.numIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "IDNumber", True))
        Me.numIDNumber.Format = "0"
        Me.numIDNumber.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDNumber.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDNumber.Name = "numIDNumber"
        Me.numIDNumber.ReadOnly = True
        '
        'lblName
        '
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "&Name:"
        Me.lblName.Width = 98
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Name", True))
        Me.txtName.Name = "txtName"
        Me.txtName.Width = 200
        '
        'InputGroupHeader1
        '
        Me.InputGroupHeader1.Name = "InputGroupHeader1"
        Me.InputGroupHeader1.Text = "Age Restricted Sales"
        '
        'chkAgeVerify
        '
        Me.chkAgeVerify.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chkAgeVerify.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkAgeVerify.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "AgeVerify", True))
        Me.chkAgeVerify.Name = "chkAgeVerify"
        Me.chkAgeVerify.Padding = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.chkAgeVerify.Text = "&Age Verify                "
        Me.chkAgeVerify.Width = 117
        '
        'lblAge
        '
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Text = "A&ge:"
        Me.lblAge.Width = 98
        '
        'txtAge
        '
        Me.txtAge.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Age", True))
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Width = 200
        '
        'InputGroupHeader2
        '
        Me.InputGroupHeader2.Name = "InputGroupHeader2"
        Me.InputGroupHeader2.Text = "Tax Rate"
        '
        'lblTax_Rate1
        '
        Me.lblTax_Rate1.Name = "lblTax_Rate1"
        Me.lblTax_Rate1.Text = "&Tax Rate1:"
        Me.lblTax_Rate1.Width = 98
        '
        'txtTax_Rate11
        '
        Me.txtTax_Rate11.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Tax Rate1", True))
        Me.txtTax_Rate11.Name = "txtTax_Rate11"
        Me.txtTax_Rate11.Width = 200
        '
        'lblTax_Rate2
        '
        Me.lblTax_Rate2.Name = "lblTax_Rate2"
        Me.lblTax_Rate2.Text = "Tax &Rate2:"
        Me.lblTax_Rate2.Width = 98
        '
        'txtTax_Rate21
        '
        Me.txtTax_Rate21.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Tax Rate2", True))
        Me.txtTax_Rate21.Name = "txtTax_Rate21"
        Me.txtTax_Rate21.Width = 200
        '
        'lblTax_Rate3
        '
        Me.lblTax_Rate3.Name = "lblTax_Rate3"
        Me.lblTax_Rate3.Text = "Ta&x Rate3:"
        Me.lblTax_Rate3.Width = 98
        '
        'txtTax_Rate31
        '
        Me.txtTax_Rate31.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Tax Rate3", True))
        Me.txtTax_Rate31.Name = "txtTax_Rate31"
        Me.txtTax_Rate31.Width = 200
        '
        'lblTax_Rate4
        '
        Me.lblTax_Rate4.Name = "lblTax_Rate4"
        Me.lblTax_Rate4.Text = "Tax Rat&e4:"
        Me.lblTax_Rate4.Width = 98
        '
        'txtTax_Rate41
        '
        Me.txtTax_Rate41.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Tax Rate4", True))
        Me.txtTax_Rate41.Name = "txtTax_Rate41"
        Me.txtTax_Rate41.Width = 200
        '
        'InputGroupHeader3
        '
        Me.InputGroupHeader3.Name = "InputGroupHeader3"
        Me.InputGroupHeader3.Text = "Tender Limits"
        '
        'lblTenderLimit_Low
        '
        Me.lblTenderLimit_Low.Name = "lblTenderLimit_Low"
        Me.lblTenderLimit_Low.Text = "Tender &Limit Low:"
        Me.lblTenderLimit_Low.Width = 98
        '
        'numTenderLimit_Low
        '
        Me.numTenderLimit_Low.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "TenderLimit_Low", True))
        Me.numTenderLimit_Low.Format = "N2"
        Me.numTenderLimit_Low.Name = "numTenderLimit_Low"
        '
        'lblTenderLimit_High
        '
        Me.lblTenderLimit_High.Name = "lblTenderLimit_High"
        Me.lblTenderLimit_High.Text = "Tender Limit &High:"
        Me.lblTenderLimit_High.Width = 98
        '
        'numTenderLimit_High
        '
        Me.numTenderLimit_High.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "TenderLimit_High", True))
        Me.numTenderLimit_High.Format = "N2"
        Me.numTenderLimit_High.Name = "numTenderLimit_High"
        '
        'chkUseTimeRestrict
        '
        Me.chkUseTimeRestrict.CheckAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chkUseTimeRestrict.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "UseTimeRestrict", True))
        Me.chkUseTimeRestrict.Name = "chkUseTimeRestrict"
        Me.chkUseTimeRestrict.Text = "Use Ti&me Restrict    "
        Me.chkUseTimeRestrict.Width = 117
        '
        'lblTimeRestrict_Start
        '
        Me.lblTimeRestrict_Start.Name = "lblTimeRestrict_Start"
        Me.lblTimeRestrict_Start.Text = "Time Restrict Start:"
        Me.lblTimeRestrict_Start.Width = 98
        '
        'txtTimeRestrict_Start
        '
        Me.txtTimeRestrict_Start.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "TimeRestrict_Start", True))
        Me.txtTimeRestrict_Start.Name = "txtTimeRestrict_Start"
        Me.txtTimeRestrict_Start.Width = 200
        '
        'lblTimeRestrict_Stop
        '
        Me.lblTimeRestrict_Stop.Name = "lblTimeRestrict_Stop"
        Me.lblTimeRestrict_Stop.Text = "Time Restrict St&op:"
        Me.lblTimeRestrict_Stop.Width = 98
        '
        'txtTimeRestrict_Stop
        '
        Me.txtTimeRestrict_Stop.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "TimeRestrict_Stop", True))
        Me.txtTimeRestrict_Stop.Name = "txtTimeRestrict_Stop"
        Me.txtTimeRestrict_Stop.Width = 200
        '
        'InputGroupHeader4
        '
        Me.InputGroupHeader4.Name = "InputGroupHeader4"
        Me.InputGroupHeader4.Text = "Default Department Settings"
        '
        'chkDeposit
        '
        Me.chkDeposit.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Deposit", True))
        Me.chkDeposit.Name = "chkDeposit"
        Me.chkDeposit.Text = "Deposit"
        Me.chkDeposit.Width = 97
        '
        'chkShowONSite
        '
        Me.chkShowONSite.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "ShowONSite", True))
        Me.chkShowONSite.Name = "chkShowONSite"
        Me.chkShowONSite.Text = "Sho&w ONSite"
        '
        'chkMerchandisingDept
        '
        Me.chkMerchandisingDept.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "MerchandisingDept", True))
        Me.chkMerchandisingDept.Name = "chkMerchandisingDept"
        Me.chkMerchandisingDept.Text = "Merchandising Dept"
        '
        'chkTaxed
        '
        Me.chkTaxed.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Taxed", True))
        Me.chkTaxed.Name = "chkTaxed"
        Me.chkTaxed.Text = "Taxed"
        '
        'chkManualPrice
        '
        Me.chkManualPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "ManualPrice", True))
        Me.chkManualPrice.Name = "chkManualPrice"
        Me.chkManualPrice.Text = "Manual Price"
        '
        'chkFoodStamp
        '
        Me.chkFoodStamp.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "FoodStamp", True))
        Me.chkFoodStamp.Name = "chkFoodStamp"
        Me.chkFoodStamp.Text = "&Food Stamp"
        '
        'chkScale
        '
        Me.chkScale.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "Scale", True))
        Me.chkScale.Name = "chkScale"
        Me.chkScale.Text = "Scale"
        '
        'chkPriceEmbedded
        '
        Me.chkPriceEmbedded.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "PriceEmbedded", True))
        Me.chkPriceEmbedded.Name = "chkPriceEmbedded"
        Me.chkPriceEmbedded.Text = "Price Embedded"
        '
        'chkMSA
        '
        Me.chkMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.DepartmentBindingSource, "MSA", True))
        Me.chkMSA.Name = "chkMSA"
        Me.chkMSA.Text = "MSA"
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(510, 53)
        Me.MetroNavigation1.TabIndex = 6
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid2.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 20
        Me.C1TrueDBGrid2.DataSource = Me.DepartmentBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid2.RowHeight = 35
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(869, 583)
        Me.C1TrueDBGrid2.TabIndex = 5
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'C1DockingTabPage3
        '
        Me.C1DockingTabPage3.Controls.Add(Me.SplitContainerControl6)
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage3.TabIndex = 2
        Me.C1DockingTabPage3.Text = "Item Messages"
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl6.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl6.ContentImageAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.C1InputPanel2)
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.MetroNavigation2)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.C1TrueDBGrid3)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl6.SplitterPosition = 458
        Me.SplitContainerControl6.TabIndex = 2
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'C1InputPanel2
        '
        Me.C1InputPanel2.BackgroundImage = My.Resources.Resources.background_only
        Me.C1InputPanel2.DataSource = Me.ItemMessagesBindingSource
        Me.C1InputPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel2.Items.Add(Me.hdrItemMessages)
        Me.C1InputPanel2.Items.Add(Me.navItemMessages)
        Me.C1InputPanel2.Items.Add(Me.sepLine1)
        Me.C1InputPanel2.Items.Add(Me.lblIDNumber1)
        Me.C1InputPanel2.Items.Add(Me.numIDNumber1)
        Me.C1InputPanel2.Items.Add(Me.lblName1)
        Me.C1InputPanel2.Items.Add(Me.txtName1)
        Me.C1InputPanel2.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel2.Name = "C1InputPanel2"
        Me.C1InputPanel2.Size = New System.Drawing.Size(458, 530)
        Me.C1InputPanel2.TabIndex = 0
        '
        'ItemMessagesBindingSource
        '
        Me.ItemMessagesBindingSource.DataMember = "ItemMessages"
        Me.ItemMessagesBindingSource.DataSource = Me.POSDataSet
        '
        'hdrItemMessages
        '
        Me.hdrItemMessages.Name = "hdrItemMessages"
        Me.hdrItemMessages.Text = "ItemMessages"
        '
        'navItemMessages
        '
        Me.navItemMessages.AddNewImage = CType(resources.GetObject("navItemMessages.AddNewImage"), System.Drawing.Image)
        Me.navItemMessages.AddNewToolTip = "Add New"
        Me.navItemMessages.ApplyImage = CType(resources.GetObject("navItemMessages.ApplyImage"), System.Drawing.Image)
        Me.navItemMessages.ApplyToolTip = "Apply Changes"
        Me.navItemMessages.CancelImage = CType(resources.GetObject("navItemMessages.CancelImage"), System.Drawing.Image)
        Me.navItemMessages.CancelToolTip = "Cancel Changes"
        Me.navItemMessages.DataSource = Me.ItemMessagesBindingSource
        Me.navItemMessages.DeleteImage = CType(resources.GetObject("navItemMessages.DeleteImage"), System.Drawing.Image)
        Me.navItemMessages.DeleteToolTip = "Delete"
        Me.navItemMessages.Height = 40
        Me.navItemMessages.MoveFirstImage = CType(resources.GetObject("navItemMessages.MoveFirstImage"), System.Drawing.Image)
        Me.navItemMessages.MoveFirstToolTip = "Move First"
        Me.navItemMessages.MoveLastImage = CType(resources.GetObject("navItemMessages.MoveLastImage"), System.Drawing.Image)
        Me.navItemMessages.MoveLastToolTip = "Move Last"
        Me.navItemMessages.MoveNextImage = CType(resources.GetObject("navItemMessages.MoveNextImage"), System.Drawing.Image)
        Me.navItemMessages.MoveNextToolTip = "Move Next"
        Me.navItemMessages.MovePreviousImage = CType(resources.GetObject("navItemMessages.MovePreviousImage"), System.Drawing.Image)
        Me.navItemMessages.MovePreviousToolTip = "Move Previous"
        Me.navItemMessages.Name = "navItemMessages"
        Me.navItemMessages.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        '
        'sepLine1
        '
        Me.sepLine1.Height = 11
        Me.sepLine1.Name = "sepLine1"
        Me.sepLine1.Width = 350
        '
        'lblIDNumber1
        '
        Me.lblIDNumber1.Name = "lblIDNumber1"
        Me.lblIDNumber1.Text = "IDN&umber:"
        Me.lblIDNumber1.Width = 57
        '
        'numIDNumber1
        '
        Me.numIDNumber1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ItemMessagesBindingSource, "IDNumber", True))
        Me.numIDNumber1.Format = "0"
        Me.numIDNumber1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDNumber1.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDNumber1.Name = "numIDNumber1"
        Me.numIDNumber1.ReadOnly = True
        '
        'lblName1
        '
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Text = "Name:"
        Me.lblName1.Width = 57
        '
        'txtName1
        '
        Me.txtName1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ItemMessagesBindingSource, "Name", True))
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Width = 200
        '
        'MetroNavigation2
        '
        Me.MetroNavigation2.BackColor = System.Drawing.Color.White
        Me.MetroNavigation2.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation2.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation2.Name = "MetroNavigation2"
        Me.MetroNavigation2.Size = New System.Drawing.Size(458, 53)
        Me.MetroNavigation2.TabIndex = 7
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AlternatingRows = True
        Me.C1TrueDBGrid3.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid3.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid3.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid3.CaptionHeight = 20
        Me.C1TrueDBGrid3.DataSource = Me.ItemMessagesBindingSource
        Me.C1TrueDBGrid3.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.ExtendRightColumn = True
        Me.C1TrueDBGrid3.FilterBar = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RecordSelectors = False
        Me.C1TrueDBGrid3.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid3.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid3.RowHeight = 35
        Me.C1TrueDBGrid3.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(921, 583)
        Me.C1TrueDBGrid3.TabIndex = 5
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'C1DockingTabPage4
        '
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage4.TabIndex = 3
        Me.C1DockingTabPage4.Text = "Price Changes"
        '
        'C1DockingTabPage5
        '
        Me.C1DockingTabPage5.Controls.Add(Me.SplitContainerControl5)
        Me.C1DockingTabPage5.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage5.Name = "C1DockingTabPage5"
        Me.C1DockingTabPage5.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage5.TabIndex = 4
        Me.C1DockingTabPage5.Text = "Price Group"
        '
        'SplitContainerControl5
        '
        Me.SplitContainerControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl5.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl5.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        '
        'SplitContainerControl5.Panel1
        '
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.C1InputPanel3)
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.MetroNavigation3)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.C1TrueDBGrid4)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl5.SplitterPosition = 477
        Me.SplitContainerControl5.TabIndex = 2
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        '
        'C1InputPanel3
        '
        Me.C1InputPanel3.BackgroundImage = My.Resources.Resources.background_only
        Me.C1InputPanel3.DataSource = Me.PriceGroupBindingSource
        Me.C1InputPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel3.Items.Add(Me.hdrPriceGroup)
        Me.C1InputPanel3.Items.Add(Me.navPriceGroup)
        Me.C1InputPanel3.Items.Add(Me.sepLine3)
        Me.C1InputPanel3.Items.Add(Me.lblIDNumber2)
        Me.C1InputPanel3.Items.Add(Me.numIDNumber2)
        Me.C1InputPanel3.Items.Add(Me.lblName2)
        Me.C1InputPanel3.Items.Add(Me.txtName2)
        Me.C1InputPanel3.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel3.Name = "C1InputPanel3"
        Me.C1InputPanel3.Size = New System.Drawing.Size(477, 530)
        Me.C1InputPanel3.TabIndex = 0
        '
        'PriceGroupBindingSource
        '
        Me.PriceGroupBindingSource.DataMember = "PriceGroup"
        Me.PriceGroupBindingSource.DataSource = Me.POSDataSet
        '
        'hdrPriceGroup
        '
        Me.hdrPriceGroup.Name = "hdrPriceGroup"
        Me.hdrPriceGroup.Text = "Pri&ceGroup"
        '
        'navPriceGroup
        '
        Me.navPriceGroup.AddNewImage = CType(resources.GetObject("navPriceGroup.AddNewImage"), System.Drawing.Image)
        Me.navPriceGroup.AddNewToolTip = "Add New"
        Me.navPriceGroup.ApplyImage = CType(resources.GetObject("navPriceGroup.ApplyImage"), System.Drawing.Image)
        Me.navPriceGroup.ApplyToolTip = "Apply Changes"
        Me.navPriceGroup.CancelImage = CType(resources.GetObject("navPriceGroup.CancelImage"), System.Drawing.Image)
        Me.navPriceGroup.CancelToolTip = "Cancel Changes"
        Me.navPriceGroup.DataSource = Me.PriceGroupBindingSource
        Me.navPriceGroup.DeleteImage = CType(resources.GetObject("navPriceGroup.DeleteImage"), System.Drawing.Image)
        Me.navPriceGroup.DeleteToolTip = "Delete"
        Me.navPriceGroup.MoveFirstImage = CType(resources.GetObject("navPriceGroup.MoveFirstImage"), System.Drawing.Image)
        Me.navPriceGroup.MoveFirstToolTip = "Move First"
        Me.navPriceGroup.MoveLastImage = CType(resources.GetObject("navPriceGroup.MoveLastImage"), System.Drawing.Image)
        Me.navPriceGroup.MoveLastToolTip = "Move Last"
        Me.navPriceGroup.MoveNextImage = CType(resources.GetObject("navPriceGroup.MoveNextImage"), System.Drawing.Image)
        Me.navPriceGroup.MoveNextToolTip = "Move Next"
        Me.navPriceGroup.MovePreviousImage = CType(resources.GetObject("navPriceGroup.MovePreviousImage"), System.Drawing.Image)
        Me.navPriceGroup.MovePreviousToolTip = "Move Previous"
        Me.navPriceGroup.Name = "navPriceGroup"
        Me.navPriceGroup.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navPriceGroup.ReloadImage = CType(resources.GetObject("navPriceGroup.ReloadImage"), System.Drawing.Image)
        Me.navPriceGroup.ReloadToolTip = "Reload Data"
        Me.navPriceGroup.SaveImage = CType(resources.GetObject("navPriceGroup.SaveImage"), System.Drawing.Image)
        Me.navPriceGroup.SaveToolTip = "Save Data"
        '
        'sepLine3
        '
        Me.sepLine3.Height = 11
        Me.sepLine3.Name = "sepLine3"
        Me.sepLine3.Width = 333
        '
        'lblIDNumber2
        '
        Me.lblIDNumber2.Name = "lblIDNumber2"
        Me.lblIDNumber2.Text = "IDNum&ber:"
        Me.lblIDNumber2.Width = 57
        '
        'numIDNumber2
        '
        Me.numIDNumber2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.PriceGroupBindingSource, "IDNumber", True))
        Me.numIDNumber2.Format = "0"
        Me.numIDNumber2.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDNumber2.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDNumber2.Name = "numIDNumber2"
        Me.numIDNumber2.ReadOnly = True
        '
        'lblName2
        '
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Text = "Name:"
        Me.lblName2.Width = 57
        '
        'txtName2
        '
        Me.txtName2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.PriceGroupBindingSource, "Name", True))
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Width = 200
        '
        'MetroNavigation3
        '
        Me.MetroNavigation3.BackColor = System.Drawing.Color.White
        Me.MetroNavigation3.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation3.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation3.Name = "MetroNavigation3"
        Me.MetroNavigation3.Size = New System.Drawing.Size(477, 53)
        Me.MetroNavigation3.TabIndex = 8
        '
        'C1TrueDBGrid4
        '
        Me.C1TrueDBGrid4.AlternatingRows = True
        Me.C1TrueDBGrid4.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid4.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid4.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid4.CaptionHeight = 20
        Me.C1TrueDBGrid4.DataSource = Me.PriceGroupBindingSource
        Me.C1TrueDBGrid4.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid4.ExtendRightColumn = True
        Me.C1TrueDBGrid4.FilterBar = True
        Me.C1TrueDBGrid4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid4.Images.Add(CType(resources.GetObject("C1TrueDBGrid4.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid4.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid4.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid4.Name = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid4.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid4.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid4.RecordSelectors = False
        Me.C1TrueDBGrid4.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid4.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid4.RowHeight = 35
        Me.C1TrueDBGrid4.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid4.Size = New System.Drawing.Size(902, 583)
        Me.C1TrueDBGrid4.TabIndex = 5
        Me.C1TrueDBGrid4.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid4.PropBag = resources.GetString("C1TrueDBGrid4.PropBag")
        '
        'C1DockingTabPage6
        '
        Me.C1DockingTabPage6.Controls.Add(Me.SplitContainerControl8)
        Me.C1DockingTabPage6.Location = New System.Drawing.Point(1, 28)
        Me.C1DockingTabPage6.Name = "C1DockingTabPage6"
        Me.C1DockingTabPage6.Size = New System.Drawing.Size(1391, 583)
        Me.C1DockingTabPage6.TabIndex = 5
        Me.C1DockingTabPage6.Text = "MixAnd Match"
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Appearance.BackColor = System.Drawing.Color.White
        Me.SplitContainerControl8.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl8.LookAndFeel.SkinName = "Metropolis"
        Me.SplitContainerControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.C1InputPanel4)
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.MetroNavigation4)
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.C1TrueDBGrid6)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(1391, 583)
        Me.SplitContainerControl8.SplitterPosition = 511
        Me.SplitContainerControl8.TabIndex = 6
        Me.SplitContainerControl8.Text = "SplitContainerControl8"
        '
        'C1InputPanel4
        '
        Me.C1InputPanel4.BackgroundImage = My.Resources.Resources.background_only
        Me.C1InputPanel4.DataSource = Me.MixandMatchBindingSource
        Me.C1InputPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel4.Items.Add(Me.hdrMixandMatch)
        Me.C1InputPanel4.Items.Add(Me.navMixandMatch)
        Me.C1InputPanel4.Items.Add(Me.sepLine)
        Me.C1InputPanel4.Items.Add(Me.lblId)
        Me.C1InputPanel4.Items.Add(Me.numId)
        Me.C1InputPanel4.Items.Add(Me.lblDescription)
        Me.C1InputPanel4.Items.Add(Me.txtDescription)
        Me.C1InputPanel4.Items.Add(Me.lblPrice)
        Me.C1InputPanel4.Items.Add(Me.numPrice)
        Me.C1InputPanel4.Items.Add(Me.lblQty)
        Me.C1InputPanel4.Items.Add(Me.txtQty)
        Me.C1InputPanel4.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel4.Name = "C1InputPanel4"
        Me.C1InputPanel4.Size = New System.Drawing.Size(511, 530)
        Me.C1InputPanel4.TabIndex = 2
        '
        'MixandMatchBindingSource
        '
        Me.MixandMatchBindingSource.DataMember = "MixandMatch"
        Me.MixandMatchBindingSource.DataSource = Me.POSDataSet
        '
        'hdrMixandMatch
        '
        Me.hdrMixandMatch.Name = "hdrMixandMatch"
        Me.hdrMixandMatch.Text = "MixandMatch"
        '
        'navMixandMatch
        '
        Me.navMixandMatch.AddNewImage = CType(resources.GetObject("navMixandMatch.AddNewImage"), System.Drawing.Image)
        Me.navMixandMatch.AddNewToolTip = "Add New"
        Me.navMixandMatch.ApplyImage = CType(resources.GetObject("navMixandMatch.ApplyImage"), System.Drawing.Image)
        Me.navMixandMatch.ApplyToolTip = "Apply Changes"
        Me.navMixandMatch.CancelImage = CType(resources.GetObject("navMixandMatch.CancelImage"), System.Drawing.Image)
        Me.navMixandMatch.CancelToolTip = "Cancel Changes"
        Me.navMixandMatch.DataSource = Me.MixandMatchBindingSource
        Me.navMixandMatch.DeleteImage = CType(resources.GetObject("navMixandMatch.DeleteImage"), System.Drawing.Image)
        Me.navMixandMatch.DeleteToolTip = "Delete"
        Me.navMixandMatch.EditImage = CType(resources.GetObject("navMixandMatch.EditImage"), System.Drawing.Image)
        Me.navMixandMatch.EditToolTip = "Edit"
        Me.navMixandMatch.MoveFirstImage = CType(resources.GetObject("navMixandMatch.MoveFirstImage"), System.Drawing.Image)
        Me.navMixandMatch.MoveFirstToolTip = "Move First"
        Me.navMixandMatch.MoveLastImage = CType(resources.GetObject("navMixandMatch.MoveLastImage"), System.Drawing.Image)
        Me.navMixandMatch.MoveLastToolTip = "Move Last"
        Me.navMixandMatch.MoveNextImage = CType(resources.GetObject("navMixandMatch.MoveNextImage"), System.Drawing.Image)
        Me.navMixandMatch.MoveNextToolTip = "Move Next"
        Me.navMixandMatch.MovePreviousImage = CType(resources.GetObject("navMixandMatch.MovePreviousImage"), System.Drawing.Image)
        Me.navMixandMatch.MovePreviousToolTip = "Move Previous"
        Me.navMixandMatch.Name = "navMixandMatch"
        Me.navMixandMatch.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navMixandMatch.ReloadImage = CType(resources.GetObject("navMixandMatch.ReloadImage"), System.Drawing.Image)
        Me.navMixandMatch.ReloadToolTip = "Reload Data"
        Me.navMixandMatch.SaveImage = CType(resources.GetObject("navMixandMatch.SaveImage"), System.Drawing.Image)
        Me.navMixandMatch.SaveToolTip = "Save Data"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblId
        '
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "Id:"
        Me.lblId.Width = 68
        '
        'numId
        '
        Me.numId.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.MixandMatchBindingSource, "Id", True))
        Me.numId.Format = "0"
        Me.numId.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numId.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numId.Name = "numId"
        Me.numId.ReadOnly = True
        '
        'lblDescription
        '
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Text = "Descri&ption:"
        Me.lblDescription.Width = 68
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.MixandMatchBindingSource, "Description", True))
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Width = 200
        '
        'lblPrice
        '
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Text = "Price:"
        Me.lblPrice.Width = 68
        '
        'numPrice
        '
        Me.numPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.MixandMatchBindingSource, "Price", True))
        Me.numPrice.Format = "N2"
        Me.numPrice.Name = "numPrice"
        '
        'lblQty
        '
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Text = "&Qty:"
        Me.lblQty.Width = 68
        '
        'txtQty
        '
        Me.txtQty.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.MixandMatchBindingSource, "Qty", True))
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Width = 200
        '
        'MetroNavigation4
        '
        Me.MetroNavigation4.BackColor = System.Drawing.Color.White
        Me.MetroNavigation4.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation4.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation4.Name = "MetroNavigation4"
        Me.MetroNavigation4.Size = New System.Drawing.Size(511, 53)
        Me.MetroNavigation4.TabIndex = 9
        '
        'C1TrueDBGrid6
        '
        Me.C1TrueDBGrid6.AlternatingRows = True
        Me.C1TrueDBGrid6.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid6.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid6.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid6.CaptionHeight = 20
        Me.C1TrueDBGrid6.DataSource = Me.MixandMatchBindingSource
        Me.C1TrueDBGrid6.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid6.ExtendRightColumn = True
        Me.C1TrueDBGrid6.FilterBar = True
        Me.C1TrueDBGrid6.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid6.Images.Add(CType(resources.GetObject("C1TrueDBGrid6.Images"), System.Drawing.Image))
    End Sub

End Class
