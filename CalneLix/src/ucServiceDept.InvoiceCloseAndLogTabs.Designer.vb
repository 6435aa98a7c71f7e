Partial Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServiceDept))
        Dim Style13 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style14 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style15 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style16 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style17 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style18 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style19 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style20 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        '
        'GridHistory
        '
        Me.GridHistory.TabIndex = 2
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'ServiceDeptInvoicesBindingSource
        '
        Me.ServiceDeptInvoicesBindingSource.DataMember = "ServiceDeptInvoices"
        Me.ServiceDeptInvoicesBindingSource.DataSource = Me.POSDataSet
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtInvoiceNumber)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 193)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1511, 35)
        Me.Panel6.TabIndex = 3
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(1081, 6)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(121, 20)
        Me.txtInvoiceNumber.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(378, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(306, 25)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Previously Created Invoices"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.listItems)
        Me.Panel4.Controls.Add(Me.gridInvoiceEntry)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1511, 193)
        Me.Panel4.TabIndex = 1
        '
        'listItems
        '
        Me.listItems.AllowColMove = True
        Me.listItems.AllowColSelect = True
        Me.listItems.AllowDrop = True
        Me.listItems.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.listItems.AlternatingRows = True
        Me.listItems.CaptionStyle = Style13
        Me.listItems.ColumnCaptionHeight = 17
        Me.listItems.ColumnFooterHeight = 17
        Me.listItems.EmptyRows = True
        Me.listItems.EvenRowStyle = Style14
        Me.listItems.FetchRowStyles = False
        Me.listItems.FooterStyle = Style15
        Me.listItems.HeadingStyle = Style16
        Me.listItems.HighLightRowStyle = Style17
        Me.listItems.Images.Add(CType(resources.GetObject("listItems.Images"), System.Drawing.Image))
        Me.listItems.Location = New System.Drawing.Point(694, 91)
        Me.listItems.Name = "listItems"
        Me.listItems.OddRowStyle = Style18
        Me.listItems.RecordSelectorStyle = Style19
        Me.listItems.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.listItems.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.[Single]
        Me.listItems.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.listItems.ScrollTips = False
        Me.listItems.Size = New System.Drawing.Size(284, 99)
        Me.listItems.Style = Style20
        Me.listItems.TabIndex = 16
        Me.listItems.TabStop = False
        Me.listItems.Text = "C1TrueDBDropdown1"
        Me.listItems.Visible = False
        Me.listItems.PropBag = resources.GetString("listItems.PropBag")
        '
        'gridInvoiceEntry
        '
        Me.gridInvoiceEntry.AllowAddNew = True
        Me.gridInvoiceEntry.AllowDelete = True
        Me.gridInvoiceEntry.AlternatingRows = True
        Me.gridInvoiceEntry.CaptionHeight = 17
        Me.gridInvoiceEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridInvoiceEntry.ExtendRightColumn = True
        Me.gridInvoiceEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridInvoiceEntry.Images.Add(CType(resources.GetObject("gridInvoiceEntry.Images"), System.Drawing.Image))
        Me.gridInvoiceEntry.Location = New System.Drawing.Point(0, 0)
        Me.gridInvoiceEntry.Name = "gridInvoiceEntry"
        Me.gridInvoiceEntry.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.gridInvoiceEntry.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.gridInvoiceEntry.PreviewInfo.ZoomFactor = 75.0R
        Me.gridInvoiceEntry.PrintInfo.PageSettings = CType(resources.GetObject("gridInvoiceEntry.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.gridInvoiceEntry.RowHeight = 20
        Me.gridInvoiceEntry.Size = New System.Drawing.Size(1511, 193)
        Me.gridInvoiceEntry.TabIndex = 15
        Me.gridInvoiceEntry.Text = "C1TrueDBGrid3"
        Me.gridInvoiceEntry.PropBag = resources.GetString("gridInvoiceEntry.PropBag")
        '
        'C1DockingTabPage6
        '
        Me.C1DockingTabPage6.Controls.Add(Me.Panel14)
        Me.C1DockingTabPage6.Controls.Add(Me.Panel11)
        Me.C1DockingTabPage6.Controls.Add(Me.Panel13)
        Me.C1DockingTabPage6.Controls.Add(Me.Panel10)
        Me.C1DockingTabPage6.Controls.Add(Me.Panel12)
        Me.C1DockingTabPage6.Controls.Add(Me.Panel9)
        Me.C1DockingTabPage6.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage6.Name = "C1DockingTabPage6"
        Me.C1DockingTabPage6.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabPage6.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage6.TabIndex = 5
        Me.C1DockingTabPage6.Text = "Ticket Summary"
        Me.C1DockingTabPage6.Visible = False
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.C1TrueDBGrid9)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 483)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1498, 58)
        Me.Panel14.TabIndex = 3
        '
        'C1TrueDBGrid9
        '
        Me.C1TrueDBGrid9.AllowUpdate = False
        Me.C1TrueDBGrid9.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid9.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid9.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid9.CaptionHeight = 20
        Me.C1TrueDBGrid9.DataSource = Me.ServiceDeptInvoicesBindingSource
        Me.C1TrueDBGrid9.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid9.ExtendRightColumn = True
        Me.C1TrueDBGrid9.FilterBar = True
        Me.C1TrueDBGrid9.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid9.Images.Add(CType(resources.GetObject("C1TrueDBGrid9.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid9.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid9.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid9.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid9.Name = "C1TrueDBGrid9"
        Me.C1TrueDBGrid9.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1TrueDBGrid9.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid9.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid9.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid9.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid9.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid9.RecordSelectors = False
        Me.C1TrueDBGrid9.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid9.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid9.RowHeight = 35
        Me.C1TrueDBGrid9.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid9.Size = New System.Drawing.Size(1498, 58)
        Me.C1TrueDBGrid9.TabIndex = 3
        Me.C1TrueDBGrid9.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid9.PropBag = resources.GetString("C1TrueDBGrid9.PropBag")
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 456)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1498, 27)
        Me.Panel11.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(404, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(189, 25)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Created Invoices"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.C1TrueDBGrid6)
        Me.Panel13.Controls.Add(Me.C1TrueDBGrid5)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 333)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1498, 123)
        Me.Panel13.TabIndex = 1
        '
        'C1TrueDBGrid6
        '
        Me.C1TrueDBGrid6.AllowUpdate = False
        Me.C1TrueDBGrid6.AlternatingRows = True
        Me.C1TrueDBGrid6.CaptionHeight = 17
        Me.C1TrueDBGrid6.DataSource = Me.ServiceDeptDiagnosticBindingSource
        Me.C1TrueDBGrid6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid6.ExtendRightColumn = True
        Me.C1TrueDBGrid6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid6.Images.Add(CType(resources.GetObject("C1TrueDBGrid6.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid6.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid6.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid6.Name = "C1TrueDBGrid6"
        Me.C1TrueDBGrid6.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid6.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid6.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid6.RowHeight = 20
        Me.C1TrueDBGrid6.Size = New System.Drawing.Size(1498, 123)
        Me.C1TrueDBGrid6.TabIndex = 1
        Me.C1TrueDBGrid6.Text = "C1TrueDBGrid6"
        Me.C1TrueDBGrid6.PropBag = resources.GetString("C1TrueDBGrid6.PropBag")
        '
        'C1TrueDBGrid5
        '
        Me.C1TrueDBGrid5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid5.Images.Add(CType(resources.GetObject("C1TrueDBGrid5.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid5.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid5.Name = "C1TrueDBGrid5"
        Me.C1TrueDBGrid5.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid5.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid5.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid5.Size = New System.Drawing.Size(1498, 123)
        Me.C1TrueDBGrid5.TabIndex = 0
        Me.C1TrueDBGrid5.Text = "C1TrueDBGrid5"
        Me.C1TrueDBGrid5.PropBag = resources.GetString("C1TrueDBGrid5.PropBag")
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 306)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1498, 27)
        Me.Panel10.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(403, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(191, 25)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Diagnostic Notes"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.C1TrueDBGrid4)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 27)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1498, 279)
        Me.Panel12.TabIndex = 2
        '
        'C1TrueDBGrid4
        '
        Me.C1TrueDBGrid4.AllowUpdate = False
        Me.C1TrueDBGrid4.AlternatingRows = True
        Me.C1TrueDBGrid4.CaptionHeight = 17
        Me.C1TrueDBGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid4.FilterBar = True
        Me.C1TrueDBGrid4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid4.Images.Add(CType(resources.GetObject("C1TrueDBGrid4.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid4.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid4.Name = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid4.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid4.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid4.RowHeight = 20
        Me.C1TrueDBGrid4.Size = New System.Drawing.Size(1498, 279)
        Me.C1TrueDBGrid4.TabIndex = 0
        Me.C1TrueDBGrid4.Text = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PropBag = resources.GetString("C1TrueDBGrid4.PropBag")
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1498, 27)
        Me.Panel9.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(380, 1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(237, 25)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Open Service Tickets"
        '
        'C1DockingTabPage7
        '
        Me.C1DockingTabPage7.Controls.Add(Me.Panel3)
        Me.C1DockingTabPage7.Controls.Add(Me.Panel8)
        Me.C1DockingTabPage7.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage7.Name = "C1DockingTabPage7"
        Me.C1DockingTabPage7.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage7.TabIndex = 6
        Me.C1DockingTabPage7.Text = "Close Ticket"
        Me.C1DockingTabPage7.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.C1TrueDBGrid3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1511, 238)
        Me.Panel3.TabIndex = 3
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AllowUpdate = False
        Me.C1TrueDBGrid3.AlternatingRows = True
        Me.C1TrueDBGrid3.CaptionHeight = 17
        Me.C1TrueDBGrid3.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.FilterBar = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RowHeight = 20
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(1511, 238)
        Me.C1TrueDBGrid3.TabIndex = 2
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.C1InputPanel1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 238)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1511, 313)
        Me.Panel8.TabIndex = 4
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.DataSource = Me.ServiceDeptCheckListBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel1.Items.Add(Me.hdrServiceDeptCheckList)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblID)
        Me.C1InputPanel1.Items.Add(Me.numID)
        Me.C1InputPanel1.Items.Add(Me.lblServiceID1)
        Me.C1InputPanel1.Items.Add(Me.txtServiceID)
        Me.C1InputPanel1.Items.Add(Me.chkDriversINstalled)
        Me.C1InputPanel1.Items.Add(Me.chkWindowsActivated)
        Me.C1InputPanel1.Items.Add(Me.chkINstalledUpdates)
        Me.C1InputPanel1.Items.Add(Me.chkAccessInternet)
        Me.C1InputPanel1.Items.Add(Me.chkDisksRemoved)
        Me.C1InputPanel1.Items.Add(Me.chkPartsWithComp)
        Me.C1InputPanel1.Items.Add(Me.chkCustomerSigned)
        Me.C1InputPanel1.Items.Add(Me.chkStapleAllTogether)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 0)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(1511, 313)
        Me.C1InputPanel1.TabIndex = 0
        '
        'ServiceDeptCheckListBindingSource
        '
        Me.ServiceDeptCheckListBindingSource.DataMember = "ServiceDeptCheckList"
        Me.ServiceDeptCheckListBindingSource.DataSource = Me.POSDataSet
        '
        'hdrServiceDeptCheckList
        '
        Me.hdrServiceDeptCheckList.Name = "hdrServiceDeptCheckList"
        Me.hdrServiceDeptCheckList.Text = "&ServiceDeptCheckList"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblID
        '
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "&ID:"
        Me.lblID.Width = 59
        '
        'numID
        '
        Me.numID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "ID", True))
        Me.numID.Format = "0"
        Me.numID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID.Name = "numID"
        Me.numID.ReadOnly = True
        '
        'lblServiceID1
        '
        Me.lblServiceID1.Name = "lblServiceID1"
        Me.lblServiceID1.Text = "Service I&D:"
        Me.lblServiceID1.Width = 59
        '
        'txtServiceID
        '
        Me.txtServiceID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "ServiceID", True))
        Me.txtServiceID.Name = "txtServiceID"
        Me.txtServiceID.Width = 200
        '
        'chkDriversINstalled
        '
        Me.chkDriversINstalled.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "DriversINstalled", True))
        Me.chkDriversINstalled.Name = "chkDriversINstalled"
        Me.chkDriversINstalled.Text = "All Drivers Installed"
        '
        'chkWindowsActivated
        '
        Me.chkWindowsActivated.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "WindowsActivated", True))
        Me.chkWindowsActivated.Name = "chkWindowsActivated"
        Me.chkWindowsActivated.Text = "&Windows Activated"
        '
        'chkINstalledUpdates
        '
        Me.chkINstalledUpdates.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "INstalledUpdates", True))
        Me.chkINstalledUpdates.Name = "chkINstalledUpdates"
        Me.chkINstalledUpdates.Text = "Installed all Windows Updates"
        '
        'chkAccessInternet
        '
        Me.chkAccessInternet.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "AccessInternet", True))
        Me.chkAccessInternet.Name = "chkAccessInternet"
        Me.chkAccessInternet.Text = "&Access Internet"
        '
        'chkDisksRemoved
        '
        Me.chkDisksRemoved.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "DisksRemoved", True))
        Me.chkDisksRemoved.Name = "chkDisksRemoved"
        Me.chkDisksRemoved.Text = "Disks &Removed"
        '
        'chkPartsWithComp
        '
        Me.chkPartsWithComp.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "PartsWithComp", True))
        Me.chkPartsWithComp.Name = "chkPartsWithComp"
        Me.chkPartsWithComp.Text = "&Parts With Comp"
        '
        'chkCustomerSigned
        '
        Me.chkCustomerSigned.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "CustomerSigned", True))
        Me.chkCustomerSigned.Name = "chkCustomerSigned"
        Me.chkCustomerSigned.Text = "&Customer Signed"
        '
        'chkStapleAllTogether
        '
        Me.chkStapleAllTogether.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ServiceDeptCheckListBindingSource, "StapleAllTogether", True))
        Me.chkStapleAllTogether.Name = "chkStapleAllTogether"
        Me.chkStapleAllTogether.Text = "Staple All  Paperwork Together"
        '
        'C1DockingTabPage5
        '
        Me.C1DockingTabPage5.Controls.Add(Me.Panel16)
        Me.C1DockingTabPage5.Controls.Add(Me.Panel19)
        Me.C1DockingTabPage5.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage5.Name = "C1DockingTabPage5"
        Me.C1DockingTabPage5.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabPage5.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage5.TabIndex = 4
        Me.C1DockingTabPage5.Text = "Closed Service Ticket"
        Me.C1DockingTabPage5.Visible = False
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.C1TrueDBGrid7)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 27)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1498, 524)
        Me.Panel16.TabIndex = 8
        '
        'C1TrueDBGrid7
        '
        Me.C1TrueDBGrid7.DataSource = Me.ServiceDeptClosedBindingSource
        Me.C1TrueDBGrid7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid7.Images.Add(CType(resources.GetObject("C1TrueDBGrid7.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid7.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid7.Name = "C1TrueDBGrid7"
        Me.C1TrueDBGrid7.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid7.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid7.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid7.Size = New System.Drawing.Size(1498, 524)
        Me.C1TrueDBGrid7.TabIndex = 0
        Me.C1TrueDBGrid7.Text = "C1TrueDBGrid7"
        Me.C1TrueDBGrid7.PropBag = resources.GetString("C1TrueDBGrid7.PropBag")
        '
        'ServiceDeptClosedBindingSource
        '
        Me.ServiceDeptClosedBindingSource.DataMember = "ServiceDeptClosed"
        Me.ServiceDeptClosedBindingSource.DataSource = Me.POSDataSet
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label23)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1498, 27)
        Me.Panel19.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(380, 1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(254, 25)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Closed Service Tickets"
        '
        'C1DockingTabPage8
        '
        Me.C1DockingTabPage8.Controls.Add(Me.C1DockingTab3)
        Me.C1DockingTabPage8.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage8.Name = "C1DockingTabPage8"
        Me.C1DockingTabPage8.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabPage8.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage8.TabIndex = 7
        Me.C1DockingTabPage8.Text = "Daily Logs"
        '
        'C1DockingTab3
        '
        Me.C1DockingTab3.Controls.Add(Me.DockLogOpen)
        Me.C1DockingTab3.Controls.Add(Me.DockLogComplete)
        Me.C1DockingTab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab3.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab3.Name = "C1DockingTab3"
        Me.C1DockingTab3.SelectedIndex = 1
        Me.C1DockingTab3.Size = New System.Drawing.Size(1498, 551)
        Me.C1DockingTab3.TabIndex = 3
        Me.C1DockingTab3.TabsSpacing = 5
        Me.C1DockingTab3.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        Me.C1DockingTab3.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Black
        '
        'DockLogOpen
        '
        Me.DockLogOpen.Controls.Add(Me.C1List1)
        Me.DockLogOpen.Location = New System.Drawing.Point(1, 24)
        Me.DockLogOpen.Name = "DockLogOpen"
        Me.DockLogOpen.Size = New System.Drawing.Size(1496, 526)
        Me.DockLogOpen.TabIndex = 0
        Me.DockLogOpen.Text = "Open Tickets"
        '
        'C1List1
        '
        Me.C1List1.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1List1.ColumnWidth = 100
        Me.C1List1.DataSource = Me.ServiceDeptBindingSource
        Me.C1List1.DeadAreaBackColor = System.Drawing.Color.White
        Me.C1List1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1List1.Images.Add(CType(resources.GetObject("C1List1.Images"), System.Drawing.Image))
        Me.C1List1.Location = New System.Drawing.Point(0, 0)
        Me.C1List1.MatchEntryTimeout = CType(2000, Long)
        Me.C1List1.Name = "C1List1"
        Me.C1List1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1List1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1List1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1List1.PrintInfo.PageSettings = CType(resources.GetObject("C1List1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1List1.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.C1List1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1List1.SelectionMode = C1.Win.C1List.SelectionModeEnum.CheckBox
        Me.C1List1.ShowHeaderCheckBox = False
        Me.C1List1.Size = New System.Drawing.Size(1496, 526)
        Me.C1List1.TabIndex = 1
        Me.C1List1.Text = "C1List1"
        Me.C1List1.PropBag = resources.GetString("C1List1.PropBag")
        '
        'DockLogComplete
        '
        Me.DockLogComplete.Controls.Add(Me.C1List2)
        Me.DockLogComplete.Location = New System.Drawing.Point(1, 24)
        Me.DockLogComplete.Name = "DockLogComplete"
        Me.DockLogComplete.Size = New System.Drawing.Size(1496, 526)
        Me.DockLogComplete.TabIndex = 1
        Me.DockLogComplete.Text = "Completed Tickets"
        '
        'C1List2
        '
        Me.C1List2.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1List2.ColumnWidth = 100
        Me.C1List2.DataSource = Me.ServiceDeptBindingSource
        Me.C1List2.DeadAreaBackColor = System.Drawing.SystemColors.ControlDark
        Me.C1List2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1List2.Images.Add(CType(resources.GetObject("C1List2.Images"), System.Drawing.Image))
        Me.C1List2.Location = New System.Drawing.Point(0, 0)
        Me.C1List2.MatchEntryTimeout = CType(2000, Long)
        Me.C1List2.Name = "C1List2"
        Me.C1List2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1List2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1List2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1List2.PrintInfo.PageSettings = CType(resources.GetObject("C1List2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1List2.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.C1List2.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1List2.SelectionMode = C1.Win.C1List.SelectionModeEnum.CheckBox
        Me.C1List2.ShowHeaderCheckBox = False
        Me.C1List2.Size = New System.Drawing.Size(1496, 526)
        Me.C1List2.TabIndex = 2
        Me.C1List2.Text = "C1List2"
        Me.C1List2.PropBag = resources.GetString("C1List2.PropBag")
        '
        'C1DockingTabPage9
        '
        Me.C1DockingTabPage9.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage9.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage9.Name = "C1DockingTabPage9"
        Me.C1DockingTabPage9.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage9.TabIndex = 8
        Me.C1DockingTabPage9.Text = "Side Panel"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab4)
        Me.PanelSide.Controls.Add(Me.Panel18)
        Me.PanelSide.Location = New System.Drawing.Point(806, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 548)
        Me.PanelSide.TabIndex = 14
        '
        'C1DockingTab4
        '
        Me.C1DockingTab4.BackColor = System.Drawing.Color.White
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideSearch)
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideLead)
        Me.C1DockingTab4.Controls.Add(Me.C1DockingTabSlideNewCustomer)
        Me.C1DockingTab4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab4.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab4.Name = "C1DockingTab4"
        Me.C1DockingTab4.SelectedIndex = 2
        Me.C1DockingTab4.Size = New System.Drawing.Size(394, 453)
        Me.C1DockingTab4.TabIndex = 11
        Me.C1DockingTab4.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabSlideSearch
        '
        Me.C1DockingTabSlideSearch.Controls.Add(Me.PanelEx1)
        Me.C1DockingTabSlideSearch.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideSearch.Name = "C1DockingTabSlideSearch"
        Me.C1DockingTabSlideSearch.Size = New System.Drawing.Size(392, 428)
        Me.C1DockingTabSlideSearch.TabIndex = 0
        Me.C1DockingTabSlideSearch.Text = "Search"
        '
        'PanelEx1
        '
        Me.PanelEx1.AutoScroll = True
        Me.PanelEx1.AutoSize = True
        Me.PanelEx1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.C1TrueDBGrid10)
        Me.PanelEx1.Controls.Add(Me.Panel20)
        Me.PanelEx1.Controls.Add(Me.MetroLabel3)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.PanelEx1.Size = New System.Drawing.Size(392, 428)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 183
        '
        'C1TrueDBGrid10
        '
        Me.C1TrueDBGrid10.AllowUpdate = False
        Me.C1TrueDBGrid10.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid10.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid10.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid10.CaptionHeight = 20
        Me.C1TrueDBGrid10.DataSource = Me.CustomersBindingSource
        Me.C1TrueDBGrid10.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid10.ExtendRightColumn = True
        Me.C1TrueDBGrid10.FilterBar = True
        Me.C1TrueDBGrid10.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid10.Images.Add(CType(resources.GetObject("C1TrueDBGrid10.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid10.Location = New System.Drawing.Point(0, 90)
        Me.C1TrueDBGrid10.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid10.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid10.Name = "C1TrueDBGrid10"
        Me.C1TrueDBGrid10.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid10.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid10.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid10.RecordSelectors = False
        Me.C1TrueDBGrid10.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid10.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid10.RowHeight = 35
        Me.C1TrueDBGrid10.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid10.Size = New System.Drawing.Size(392, 318)
        Me.C1TrueDBGrid10.TabIndex = 166
        Me.C1TrueDBGrid10.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid10.PropBag = resources.GetString("C1TrueDBGrid10.PropBag")
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.POSDataSet
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Controls.Add(Me.txtWildCard)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 25)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(392, 65)
        Me.Panel20.TabIndex = 167
        '
        'txtWildCard
        '
        Me.txtWildCard.AutoSelectAll = True
        Me.txtWildCard.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtWildCard.Border.BorderBottomWidth = 2
        Me.txtWildCard.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtWildCard.Border.BorderLeftWidth = 2
        Me.txtWildCard.Border.BorderRightWidth = 2
        Me.txtWildCard.Border.BorderTopWidth = 2
        Me.txtWildCard.Border.Class = "TextBoxBorder"
        Me.txtWildCard.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWildCard.DisabledBackColor = System.Drawing.Color.White
        Me.txtWildCard.FocusHighlightEnabled = True
        Me.txtWildCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWildCard.ForeColor = System.Drawing.Color.Black
        Me.txtWildCard.Location = New System.Drawing.Point(7, 9)
        Me.txtWildCard.Name = "txtWildCard"
        Me.txtWildCard.Size = New System.Drawing.Size(374, 37)
        Me.txtWildCard.TabIndex = 18
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(355, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 165
        Me.MetroLabel3.Text = "Search Customers-Double Click to Select"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'C1DockingTabSlideLead
        '
        Me.C1DockingTabSlideLead.Controls.Add(Me.MetroButton1)
        Me.C1DockingTabSlideLead.Controls.Add(Me.ComboBox1)
        Me.C1DockingTabSlideLead.Controls.Add(Me.MetroLabel1)
        Me.C1DockingTabSlideLead.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideLead.Name = "C1DockingTabSlideLead"
        Me.C1DockingTabSlideLead.Size = New System.Drawing.Size(392, 428)
        Me.C1DockingTabSlideLead.TabIndex = 1
        Me.C1DockingTabSlideLead.Text = "Lead"
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(3, 98)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(153, 33)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 174
        Me.MetroButton1.Text = "Save"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
    End Sub
End Class
