Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer3)
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.C1NavBarInventory, Me.C1NavBarPriceChange, Me.C1NavBarQuickAdd})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.SkinName = "Metropolis"
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 392
        Me.NavBarControl1.Size = New System.Drawing.Size(392, 472)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'C1NavBarInventory
        '
        Me.C1NavBarInventory.Caption = "Inventory"
        Me.C1NavBarInventory.ControlContainer = Me.NavBarGroupControlContainer1
        Me.C1NavBarInventory.GroupClientHeight = 319
        Me.C1NavBarInventory.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.C1NavBarInventory.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1)})
        Me.C1NavBarInventory.Name = "C1NavBarInventory"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.C1FlexGrid1)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.Panel1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(384, 312)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.C1FlexGrid1.AllowEditing = False
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.White
        Me.C1FlexGrid1.ColumnInfo = resources.GetString("C1FlexGrid1.ColumnInfo")
        Me.C1FlexGrid1.DataSource = Me.StockFinderBindingSource
        Me.C1FlexGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.C1FlexGrid1.Location = New System.Drawing.Point(0, 57)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 1
        Me.C1FlexGrid1.Rows.DefaultSize = 21
        Me.C1FlexGrid1.Size = New System.Drawing.Size(384, 255)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 4
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Silver
        '
        'StockFinderBindingSource
        '
        Me.StockFinderBindingSource.DataMember = "StockFinder"
        Me.StockFinderBindingSource.DataSource = Me.POSDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdstockfinder)
        Me.Panel1.Controls.Add(Me.txtStockfinder)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 57)
        Me.Panel1.TabIndex = 3
        '
        'cmdstockfinder
        '
        Me.cmdstockfinder.Location = New System.Drawing.Point(290, 29)
        Me.cmdstockfinder.Name = "cmdstockfinder"
        Me.cmdstockfinder.Size = New System.Drawing.Size(33, 19)
        Me.cmdstockfinder.TabIndex = 2
        Me.cmdstockfinder.Text = "....."
        Me.cmdstockfinder.UseVisualStyleBackColor = True
        '
        'txtStockfinder
        '
        Me.txtStockfinder.Location = New System.Drawing.Point(9, 29)
        Me.txtStockfinder.Name = "txtStockfinder"
        Me.txtStockfinder.Size = New System.Drawing.Size(276, 20)
        Me.txtStockfinder.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter Product UPC Number"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "NavBarItem1"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Controls.Add(Me.PanelEx2)
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(384, 357)
        Me.NavBarGroupControlContainer2.TabIndex = 1
        '
        'PanelEx2
        '
        Me.PanelEx2.AutoScroll = True
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.cmdCancelQPC)
        Me.PanelEx2.Controls.Add(Me.cmdSaveQPC)
        Me.PanelEx2.Controls.Add(Me.txtCostQPC)
        Me.PanelEx2.Controls.Add(Me.Label13)
        Me.PanelEx2.Controls.Add(Me.txtAmountQPC)
        Me.PanelEx2.Controls.Add(Me.Label6)
        Me.PanelEx2.Controls.Add(Me.cmdQPCFind)
        Me.PanelEx2.Controls.Add(Me.txtItemDescriptionQPC)
        Me.PanelEx2.Controls.Add(Me.txtUPCQPC)
        Me.PanelEx2.Controls.Add(Me.cmboDepartmentQPC)
        Me.PanelEx2.Controls.Add(Me.Label4)
        Me.PanelEx2.Controls.Add(Me.Label5)
        Me.PanelEx2.Controls.Add(Me.Label3)
        Me.PanelEx2.Controls.Add(Me.Label2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(384, 357)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 2
        '
        'cmdCancelQPC
        '
        Me.cmdCancelQPC.Location = New System.Drawing.Point(12, 250)
        Me.cmdCancelQPC.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdCancelQPC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCancelQPC.Name = "cmdCancelQPC"
        Me.cmdCancelQPC.Size = New System.Drawing.Size(111, 39)
        Me.cmdCancelQPC.TabIndex = 33
        Me.cmdCancelQPC.Text = "Cancel"
        '
        'cmdSaveQPC
        '
        Me.cmdSaveQPC.Location = New System.Drawing.Point(179, 250)
        Me.cmdSaveQPC.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdSaveQPC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdSaveQPC.Name = "cmdSaveQPC"
        Me.cmdSaveQPC.Size = New System.Drawing.Size(111, 39)
        Me.cmdSaveQPC.TabIndex = 32
        Me.cmdSaveQPC.Text = "Save"
        '
        'txtCostQPC
        '
        Me.txtCostQPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickPriceCahngeBindingSource, "Cost", True))
        Me.txtCostQPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostQPC.Location = New System.Drawing.Point(10, 174)
        Me.txtCostQPC.Name = "txtCostQPC"
        Me.txtCostQPC.Size = New System.Drawing.Size(263, 22)
        Me.txtCostQPC.TabIndex = 31
        Me.txtCostQPC.Text = "0.00"
        Me.txtCostQPC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'QuickPriceCahngeBindingSource
        '
        Me.QuickPriceCahngeBindingSource.DataMember = "QuickPriceCahnge"
        Me.QuickPriceCahngeBindingSource.DataSource = Me.POSDataSet
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(9, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(126, 20)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Price Changed"
        Me.Label13.Visible = False
        '
        'txtAmountQPC
        '
        Me.txtAmountQPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickPriceCahngeBindingSource, "Price", True))
        Me.txtAmountQPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountQPC.Location = New System.Drawing.Point(10, 138)
        Me.txtAmountQPC.Name = "txtAmountQPC"
        Me.txtAmountQPC.Size = New System.Drawing.Size(263, 22)
        Me.txtAmountQPC.TabIndex = 29
        Me.txtAmountQPC.Text = "0.00"
        Me.txtAmountQPC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Cost:"
        '
        'cmdQPCFind
        '
        Me.cmdQPCFind.Location = New System.Drawing.Point(279, 58)
        Me.cmdQPCFind.Name = "cmdQPCFind"
        Me.cmdQPCFind.Size = New System.Drawing.Size(33, 19)
        Me.cmdQPCFind.TabIndex = 27
        Me.cmdQPCFind.Text = "....."
        Me.cmdQPCFind.UseVisualStyleBackColor = True
        '
        'txtItemDescriptionQPC
        '
        Me.txtItemDescriptionQPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickPriceCahngeBindingSource, "ItemDescription", True))
        Me.txtItemDescriptionQPC.Location = New System.Drawing.Point(10, 96)
        Me.txtItemDescriptionQPC.Name = "txtItemDescriptionQPC"
        Me.txtItemDescriptionQPC.Size = New System.Drawing.Size(263, 20)
        Me.txtItemDescriptionQPC.TabIndex = 24
        '
        'txtUPCQPC
        '
        Me.txtUPCQPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickPriceCahngeBindingSource, "UPCCode", True))
        Me.txtUPCQPC.Location = New System.Drawing.Point(10, 57)
        Me.txtUPCQPC.Name = "txtUPCQPC"
        Me.txtUPCQPC.Size = New System.Drawing.Size(263, 20)
        Me.txtUPCQPC.TabIndex = 19
        '
        'cmboDepartmentQPC
        '
        Me.cmboDepartmentQPC.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboDepartmentQPC.AllowColSelect = True
        Me.cmboDepartmentQPC.Caption = ""
        Me.cmboDepartmentQPC.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboDepartmentQPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickPriceCahngeBindingSource, "DepartmentID", True))
        Me.cmboDepartmentQPC.DataSource = Me.DepartmentBindingSource
        Me.cmboDepartmentQPC.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboDepartmentQPC.DisplayMember = "Name"
        Me.cmboDepartmentQPC.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboDepartmentQPC.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDepartmentQPC.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboDepartmentQPC.Images.Add(CType(resources.GetObject("cmboDepartmentQPC.Images"), System.Drawing.Image))
        Me.cmboDepartmentQPC.Location = New System.Drawing.Point(10, 217)
        Me.cmboDepartmentQPC.MatchCol = C1.Win.C1List.MatchColEnum.DisplayMember
        Me.cmboDepartmentQPC.MatchEntryTimeout = CType(2000, Long)
        Me.cmboDepartmentQPC.MaxDropDownItems = CType(5, Short)
        Me.cmboDepartmentQPC.MaxLength = 32767
        Me.cmboDepartmentQPC.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboDepartmentQPC.Name = "cmboDepartmentQPC"
        Me.cmboDepartmentQPC.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.cmboDepartmentQPC.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboDepartmentQPC.Size = New System.Drawing.Size(263, 21)
        Me.cmboDepartmentQPC.TabIndex = 22
        Me.cmboDepartmentQPC.PropBag = resources.GetString("cmboDepartmentQPC.PropBag")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Enter New Department:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Item Description:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Enter New Price:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Enter Product UPC Number:"
        '
        'NavBarGroupControlContainer3
        '
        Me.NavBarGroupControlContainer3.Controls.Add(Me.PanelEx3)
        Me.NavBarGroupControlContainer3.Name = "NavBarGroupControlContainer3"
        Me.NavBarGroupControlContainer3.Size = New System.Drawing.Size(384, 349)
        Me.NavBarGroupControlContainer3.TabIndex = 2
        '
        'PanelEx3
        '
        Me.PanelEx3.AutoScroll = True
        Me.PanelEx3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.C1Button1)
        Me.PanelEx3.Controls.Add(Me.C1Button2)
        Me.PanelEx3.Controls.Add(Me.txtCostQA)
        Me.PanelEx3.Controls.Add(Me.C1CheckBox1)
        Me.PanelEx3.Controls.Add(Me.txtAmountQA)
        Me.PanelEx3.Controls.Add(Me.chkAddQuickitem)
        Me.PanelEx3.Controls.Add(Me.Label11)
        Me.PanelEx3.Controls.Add(Me.cmboCatQA)
        Me.PanelEx3.Controls.Add(Me.Label10)
        Me.PanelEx3.Controls.Add(Me.Label12)
        Me.PanelEx3.Controls.Add(Me.Label9)
        Me.PanelEx3.Controls.Add(Me.Label7)
        Me.PanelEx3.Controls.Add(Me.Label8)
        Me.PanelEx3.Controls.Add(Me.Button1)
        Me.PanelEx3.Controls.Add(Me.cmboDeptQA)
        Me.PanelEx3.Controls.Add(Me.txtUPCQA)
        Me.PanelEx3.Controls.Add(Me.txtDescriptionQA)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(384, 349)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 1
        '
        'C1Button1
        '
        Me.C1Button1.Location = New System.Drawing.Point(12, 307)
        Me.C1Button1.LookAndFeel.SkinName = "Metropolis Dark"
        Me.C1Button1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C1Button1.Name = "C1Button1"
        Me.C1Button1.Size = New System.Drawing.Size(111, 39)
        Me.C1Button1.TabIndex = 35
        Me.C1Button1.Text = "Cancel"
        '
        'C1Button2
        '
        Me.C1Button2.Location = New System.Drawing.Point(179, 307)
        Me.C1Button2.LookAndFeel.SkinName = "Metropolis Dark"
        Me.C1Button2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.C1Button2.Name = "C1Button2"
        Me.C1Button2.Size = New System.Drawing.Size(111, 39)
        Me.C1Button2.TabIndex = 26
        Me.C1Button2.Text = "Save"
        '
        'txtCostQA
        '
        Me.txtCostQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "Cost", True))
        Me.txtCostQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostQA.Location = New System.Drawing.Point(11, 172)
        Me.txtCostQA.Name = "txtCostQA"
        Me.txtCostQA.Size = New System.Drawing.Size(263, 22)
        Me.txtCostQA.TabIndex = 23
        Me.txtCostQA.Text = "0.00"
        Me.txtCostQA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'QuickItemAddBindingSource
        '
        Me.QuickItemAddBindingSource.DataMember = "QuickItemAdd"
        Me.QuickItemAddBindingSource.DataSource = Me.POSDataSet
        '
        'C1CheckBox1
        '
        Me.C1CheckBox1.BackColor = System.Drawing.Color.White
        Me.C1CheckBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.C1CheckBox1.Location = New System.Drawing.Point(277, 133)
        Me.C1CheckBox1.Name = "C1CheckBox1"
        Me.C1CheckBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.C1CheckBox1.Size = New System.Drawing.Size(68, 24)
        Me.C1CheckBox1.TabIndex = 26
        Me.C1CheckBox1.Text = "Taxed"
        Me.C1CheckBox1.UseVisualStyleBackColor = False
        Me.C1CheckBox1.Value = Nothing
        '
        'txtAmountQA
        '
        Me.txtAmountQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "Price", True))
        Me.txtAmountQA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountQA.Location = New System.Drawing.Point(11, 133)
        Me.txtAmountQA.Name = "txtAmountQA"
        Me.txtAmountQA.Size = New System.Drawing.Size(263, 22)
        Me.txtAmountQA.TabIndex = 22
        Me.txtAmountQA.Text = "0.00"
        Me.txtAmountQA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkAddQuickitem
        '
        Me.chkAddQuickitem.AutoSize = True
        Me.chkAddQuickitem.Location = New System.Drawing.Point(11, 8)
        Me.chkAddQuickitem.Name = "chkAddQuickitem"
        Me.chkAddQuickitem.Size = New System.Drawing.Size(140, 17)
        Me.chkAddQuickitem.TabIndex = 17
        Me.chkAddQuickitem.Text = "Add New Inventory Item"
        Me.chkAddQuickitem.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Enter Product UPC Number:"
        '
        'cmboCatQA
        '
        Me.cmboCatQA.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboCatQA.AutoCompletion = True
        Me.cmboCatQA.AutoDropDown = True
        Me.cmboCatQA.Caption = ""
        Me.cmboCatQA.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboCatQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "Category", True))
        Me.cmboCatQA.DataSource = Me.CategoryBindingSource
        Me.cmboCatQA.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboCatQA.DisplayMember = "Name"
        Me.cmboCatQA.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboCatQA.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboCatQA.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboCatQA.Images.Add(CType(resources.GetObject("cmboCatQA.Images"), System.Drawing.Image))
        Me.cmboCatQA.Location = New System.Drawing.Point(11, 257)
        Me.cmboCatQA.MatchEntryTimeout = CType(2000, Long)
        Me.cmboCatQA.MaxDropDownItems = CType(5, Short)
        Me.cmboCatQA.MaxLength = 32767
        Me.cmboCatQA.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboCatQA.Name = "cmboCatQA"
        Me.cmboCatQA.ReadOnly = True
        Me.cmboCatQA.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.cmboCatQA.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboCatQA.Size = New System.Drawing.Size(263, 21)
        Me.cmboCatQA.TabIndex = 25
        Me.cmboCatQA.PropBag = resources.GetString("cmboCatQA.PropBag")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Price:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Enter Category:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Item Description:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Cost:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Enter Department:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(280, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 19)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "....."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmboDeptQA
        '
        Me.cmboDeptQA.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboDeptQA.AllowColSelect = True
        Me.cmboDeptQA.AutoCompletion = True
        Me.cmboDeptQA.AutoDropDown = True
        Me.cmboDeptQA.Caption = ""
        Me.cmboDeptQA.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboDeptQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "DepartmentID", True))
        Me.cmboDeptQA.DataSource = Me.DepartmentBindingSource
        Me.cmboDeptQA.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboDeptQA.DisplayMember = "Name"
        Me.cmboDeptQA.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboDeptQA.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDeptQA.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboDeptQA.Images.Add(CType(resources.GetObject("cmboDeptQA.Images"), System.Drawing.Image))
        Me.cmboDeptQA.Location = New System.Drawing.Point(11, 213)
        Me.cmboDeptQA.MatchEntryTimeout = CType(2000, Long)
        Me.cmboDeptQA.MaxDropDownItems = CType(5, Short)
        Me.cmboDeptQA.MaxLength = 32767
        Me.cmboDeptQA.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboDeptQA.Name = "cmboDeptQA"
        Me.cmboDeptQA.ReadOnly = True
        Me.cmboDeptQA.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.cmboDeptQA.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboDeptQA.Size = New System.Drawing.Size(263, 21)
        Me.cmboDeptQA.TabIndex = 24
        Me.cmboDeptQA.PropBag = resources.GetString("cmboDeptQA.PropBag")
        '
        'txtUPCQA
        '
        Me.txtUPCQA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.txtUPCQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "UPCCode", True))
        Me.txtUPCQA.Location = New System.Drawing.Point(11, 53)
        Me.txtUPCQA.Name = "txtUPCQA"
        Me.txtUPCQA.ReadOnly = True
        Me.txtUPCQA.Size = New System.Drawing.Size(263, 20)
        Me.txtUPCQA.TabIndex = 20
        '
        'txtDescriptionQA
        '
        Me.txtDescriptionQA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QuickItemAddBindingSource, "ItemDescription", True))
        Me.txtDescriptionQA.Location = New System.Drawing.Point(11, 92)
        Me.txtDescriptionQA.Name = "txtDescriptionQA"
        Me.txtDescriptionQA.ReadOnly = True
        Me.txtDescriptionQA.Size = New System.Drawing.Size(263, 20)
        Me.txtDescriptionQA.TabIndex = 21
        '
        'C1NavBarPriceChange
        '
        Me.C1NavBarPriceChange.Caption = "Change Price"
        Me.C1NavBarPriceChange.ControlContainer = Me.NavBarGroupControlContainer2
        Me.C1NavBarPriceChange.GroupClientHeight = 364
        Me.C1NavBarPriceChange.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.C1NavBarPriceChange.Name = "C1NavBarPriceChange"
        '
        'C1NavBarQuickAdd
        '
        Me.C1NavBarQuickAdd.Caption = "Quick Add/Edit item"
        Me.C1NavBarQuickAdd.ControlContainer = Me.NavBarGroupControlContainer3
        Me.C1NavBarQuickAdd.GroupClientHeight = 356
        Me.C1NavBarQuickAdd.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.C1NavBarQuickAdd.Name = "C1NavBarQuickAdd"
        '
        'TabAdjustAmount
        '
        Me.TabAdjustAmount.Controls.Add(Me.GroupBox1)
        Me.TabAdjustAmount.Controls.Add(Me.GroupBox2)
        Me.TabAdjustAmount.Controls.Add(Me.cmdSavePriceChange)
        Me.TabAdjustAmount.Controls.Add(Me.MetroLabel64)
        Me.TabAdjustAmount.Location = New System.Drawing.Point(1, 24)
        Me.TabAdjustAmount.Name = "TabAdjustAmount"
        Me.TabAdjustAmount.Size = New System.Drawing.Size(392, 472)
        Me.TabAdjustAmount.TabIndex = 1
        Me.TabAdjustAmount.Text = "AdjustAmount"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.txtFixed)
        Me.GroupBox1.Controls.Add(Me.txtPercent)
        Me.GroupBox1.Controls.Add(Me.txtPrice)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Location = New System.Drawing.Point(3, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 133)
        Me.GroupBox1.TabIndex = 162
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Increase / Decrease Price"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 67)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(212, 15)
        Me.RadioButton2.Style = MetroFramework.MetroColorStyle.Silver
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.Text = "Increase/Decrease price by percent :"
        Me.RadioButton2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.RadioButton2.UseStyleColors = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 99)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(216, 15)
        Me.RadioButton3.Style = MetroFramework.MetroColorStyle.Silver
        Me.RadioButton3.TabIndex = 14
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Change selected price to fixed price :"
        Me.RadioButton3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.RadioButton3.UseStyleColors = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(213, 15)
        Me.RadioButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.Text = "Increase/Decrease Selected price by:"
        Me.RadioButton1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.RadioButton1.UseStyleColors = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtFixed
        '
        Me.txtFixed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtFixed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFixed.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFixed.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFixed.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFixed.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtFixed.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtFixed.Location = New System.Drawing.Point(250, 98)
        Me.txtFixed.Name = "txtFixed"
        Me.txtFixed.Size = New System.Drawing.Size(115, 20)
        Me.txtFixed.TabIndex = 5
        Me.txtFixed.Tag = Nothing
        Me.txtFixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFixed.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'txtPercent
        '
        Me.txtPercent.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPercent.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPercent.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPercent.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPercent.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Percent
        Me.txtPercent.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtPercent.Enabled = False
        Me.txtPercent.FormatType = C1.Win.C1Input.FormatTypeEnum.Percent
        Me.txtPercent.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtPercent.Location = New System.Drawing.Point(250, 64)
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.Size = New System.Drawing.Size(115, 20)
        Me.txtPercent.TabIndex = 4
        Me.txtPercent.Tag = Nothing
        Me.txtPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPercent.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'txtPrice
        '
        Me.txtPrice.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrice.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPrice.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPrice.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtPrice.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtPrice.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtPrice.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtPrice.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtPrice.Enabled = False
        Me.txtPrice.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtPrice.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtPrice.Location = New System.Drawing.Point(250, 25)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(115, 20)
        Me.txtPrice.TabIndex = 3
        Me.txtPrice.Tag = Nothing
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrice.TrimStart = True
        Me.txtPrice.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.metroLabel10)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(381, 65)
        Me.GroupBox2.TabIndex = 161
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Price Group"
        '
        'metroLabel10
        '
        Me.metroLabel10.AutoSize = True
        Me.metroLabel10.Location = New System.Drawing.Point(14, 30)
        Me.metroLabel10.Margin = New System.Windows.Forms.Padding(3)
        Me.metroLabel10.Name = "metroLabel10"
        Me.metroLabel10.Size = New System.Drawing.Size(117, 19)
        Me.metroLabel10.Style = MetroFramework.MetroColorStyle.Silver
        Me.metroLabel10.TabIndex = 7
        Me.metroLabel10.Text = "Select Price Group"
        Me.metroLabel10.Theme = MetroFramework.MetroThemeStyle.Light
        Me.metroLabel10.UseStyleColors = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 23
        Me.ComboBox1.Items.AddRange(New Object() {"Price Group 1", "Price Group 2", "Price Group 3", "Price Group 4", "Price Group 5", "Price Group 6", "Price Group 7", "Price Group 8", "Price Group 9", "Price Group 10", "Cost 1", "Cost 2"})
        Me.ComboBox1.Location = New System.Drawing.Point(169, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(197, 29)
        Me.ComboBox1.Style = MetroFramework.MetroColorStyle.Silver
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSavePriceChange
        '
        Me.cmdSavePriceChange.AutoSize = True
        Me.cmdSavePriceChange.Highlight = True
        Me.cmdSavePriceChange.Location = New System.Drawing.Point(230, 256)
        Me.cmdSavePriceChange.Name = "cmdSavePriceChange"
        Me.cmdSavePriceChange.Size = New System.Drawing.Size(153, 47)
        Me.cmdSavePriceChange.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSavePriceChange.TabIndex = 160
        Me.cmdSavePriceChange.Text = "Save changes"
        Me.cmdSavePriceChange.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel64
        '
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel64.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel64.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel64.Location = New System.Drawing.Point(3, 8)
        Me.MetroLabel64.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(141, 25)
        Me.MetroLabel64.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel64.TabIndex = 159
        Me.MetroLabel64.Text = "Adjust Amount"
        Me.MetroLabel64.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel64.UseStyleColors = True
        '
        'TabChangeDept
        '
        Me.TabChangeDept.Controls.Add(Me.MetroLabel2)
        Me.TabChangeDept.Controls.Add(Me.GroupBox3)
        Me.TabChangeDept.Controls.Add(Me.cmdSaveDepartmentName)
        Me.TabChangeDept.Location = New System.Drawing.Point(1, 24)
        Me.TabChangeDept.Name = "TabChangeDept"
        Me.TabChangeDept.Size = New System.Drawing.Size(392, 472)
        Me.TabChangeDept.TabIndex = 2
        Me.TabChangeDept.Text = "Change Dept"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Location = New System.Drawing.Point(7, 26)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(184, 25)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel2.TabIndex = 163
        Me.MetroLabel2.Text = "Change Department"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmboDepartmentName)
        Me.GroupBox3.Controls.Add(Me.MetroLabel1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 71)
        Me.GroupBox3.Name = "GroupBox3"
    End Sub

End Class
