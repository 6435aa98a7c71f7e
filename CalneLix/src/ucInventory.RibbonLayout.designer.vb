Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        Me.GroupBox3.Size = New System.Drawing.Size(381, 100)
        Me.GroupBox3.TabIndex = 162
        Me.GroupBox3.TabStop = False
        Me.cmboDepartmentName.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboDepartmentName.AlternatingRows = True
        Me.cmboDepartmentName.AutoCompletion = True
        Me.cmboDepartmentName.AutoDropDown = True
        Me.cmboDepartmentName.AutoSelect = True
        Me.cmboDepartmentName.Caption = ""
        Me.cmboDepartmentName.CaptionHeight = 17
        Me.cmboDepartmentName.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboDepartmentName.ColumnCaptionHeight = 17
        Me.cmboDepartmentName.ColumnFooterHeight = 17
        Me.cmboDepartmentName.ColumnWidth = 100
        Me.cmboDepartmentName.DataSource = Me.DepartmentBindingSource
        Me.cmboDepartmentName.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboDepartmentName.DisplayMember = "Name"
        Me.cmboDepartmentName.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboDepartmentName.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDepartmentName.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboDepartmentName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDepartmentName.Images.Add(CType(resources.GetObject("cmboDepartmentName.Images"), System.Drawing.Image))
        Me.cmboDepartmentName.ItemHeight = 20
        Me.cmboDepartmentName.Location = New System.Drawing.Point(23, 46)
        Me.cmboDepartmentName.MatchEntryTimeout = CType(2000, Long)
        Me.cmboDepartmentName.MaxDropDownItems = CType(5, Short)
        Me.cmboDepartmentName.MaxLength = 32767
        Me.cmboDepartmentName.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboDepartmentName.Name = "cmboDepartmentName"
        Me.cmboDepartmentName.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboDepartmentName.Size = New System.Drawing.Size(352, 25)
        Me.cmboDepartmentName.TabIndex = 8
        Me.cmboDepartmentName.PropBag = resources.GetString("cmboDepartmentName.PropBag")
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(14, 21)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(118, 19)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 7
        Me.MetroLabel1.Text = "Select Department"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'cmdSaveDepartmentName
        '
        Me.cmdSaveDepartmentName.AutoSize = True
        Me.cmdSaveDepartmentName.Highlight = True
        Me.cmdSaveDepartmentName.Location = New System.Drawing.Point(234, 196)
        Me.cmdSaveDepartmentName.Name = "cmdSaveDepartmentName"
        Me.cmdSaveDepartmentName.Size = New System.Drawing.Size(153, 47)
        Me.cmdSaveDepartmentName.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSaveDepartmentName.TabIndex = 161
        Me.cmdSaveDepartmentName.Text = "Save changes"
        Me.cmdSaveDepartmentName.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'TabChangePriceGroup
        '
        Me.TabChangePriceGroup.Controls.Add(Me.MetroLabel4)
        Me.TabChangePriceGroup.Controls.Add(Me.GroupBox4)
        Me.TabChangePriceGroup.Controls.Add(Me.cmdChangePriceGroup1)
        Me.TabChangePriceGroup.Location = New System.Drawing.Point(1, 24)
        Me.TabChangePriceGroup.Name = "TabChangePriceGroup"
        Me.TabChangePriceGroup.Size = New System.Drawing.Size(392, 472)
        Me.TabChangePriceGroup.TabIndex = 3
        Me.TabChangePriceGroup.Text = "Price Group"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel4.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel4.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel4.Location = New System.Drawing.Point(7, 13)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(181, 25)
        Me.MetroLabel4.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel4.TabIndex = 166
        Me.MetroLabel4.Text = "Change Price Group"
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel4.UseStyleColors = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmboChangePriceGroup)
        Me.GroupBox4.Controls.Add(Me.MetroLabel5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 58)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(381, 100)
        Me.GroupBox4.TabIndex = 165
        Me.GroupBox4.TabStop = False
        '
        'cmboChangePriceGroup
        '
        Me.cmboChangePriceGroup.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboChangePriceGroup.AlternatingRows = True
        Me.cmboChangePriceGroup.AutoCompletion = True
        Me.cmboChangePriceGroup.AutoDropDown = True
        Me.cmboChangePriceGroup.AutoSelect = True
        Me.cmboChangePriceGroup.Caption = ""
        Me.cmboChangePriceGroup.CaptionHeight = 17
        Me.cmboChangePriceGroup.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboChangePriceGroup.ColumnCaptionHeight = 17
        Me.cmboChangePriceGroup.ColumnFooterHeight = 17
        Me.cmboChangePriceGroup.ColumnWidth = 100
        Me.cmboChangePriceGroup.DataSource = Me.PriceGroupBindingSource
        Me.cmboChangePriceGroup.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboChangePriceGroup.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboChangePriceGroup.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboChangePriceGroup.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboChangePriceGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboChangePriceGroup.Images.Add(CType(resources.GetObject("cmboChangePriceGroup.Images"), System.Drawing.Image))
        Me.cmboChangePriceGroup.ItemHeight = 20
        Me.cmboChangePriceGroup.Location = New System.Drawing.Point(23, 46)
        Me.cmboChangePriceGroup.MatchEntryTimeout = CType(2000, Long)
        Me.cmboChangePriceGroup.MaxDropDownItems = CType(5, Short)
        Me.cmboChangePriceGroup.MaxLength = 32767
        Me.cmboChangePriceGroup.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboChangePriceGroup.Name = "cmboChangePriceGroup"
        Me.cmboChangePriceGroup.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboChangePriceGroup.Size = New System.Drawing.Size(352, 25)
        Me.cmboChangePriceGroup.TabIndex = 8
        Me.cmboChangePriceGroup.PropBag = resources.GetString("cmboChangePriceGroup.PropBag")
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(14, 21)
        Me.MetroLabel5.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(117, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel5.TabIndex = 7
        Me.MetroLabel5.Text = "Select Price Group"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel5.UseStyleColors = True
        '
        'cmdChangePriceGroup1
        '
        Me.cmdChangePriceGroup1.AutoSize = True
        Me.cmdChangePriceGroup1.Highlight = True
        Me.cmdChangePriceGroup1.Location = New System.Drawing.Point(234, 183)
        Me.cmdChangePriceGroup1.Name = "cmdChangePriceGroup1"
        Me.cmdChangePriceGroup1.Size = New System.Drawing.Size(153, 47)
        Me.cmdChangePriceGroup1.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdChangePriceGroup1.TabIndex = 164
        Me.cmdChangePriceGroup1.Text = "Save changes"
        Me.cmdChangePriceGroup1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'TabInventoryOptions
        '
        Me.TabInventoryOptions.Controls.Add(Me.cmdSaveInvOptions)
        Me.TabInventoryOptions.Controls.Add(Me.GroupBox5)
        Me.TabInventoryOptions.Controls.Add(Me.MetroLabel6)
        Me.TabInventoryOptions.Location = New System.Drawing.Point(1, 24)
        Me.TabInventoryOptions.Name = "TabInventoryOptions"
        Me.TabInventoryOptions.Size = New System.Drawing.Size(392, 472)
        Me.TabInventoryOptions.TabIndex = 4
        Me.TabInventoryOptions.Text = "Inv Options"
        '
        'cmdSaveInvOptions
        '
        Me.cmdSaveInvOptions.AutoSize = True
        Me.cmdSaveInvOptions.Highlight = True
        Me.cmdSaveInvOptions.Location = New System.Drawing.Point(228, 157)
        Me.cmdSaveInvOptions.Name = "cmdSaveInvOptions"
        Me.cmdSaveInvOptions.Size = New System.Drawing.Size(153, 47)
        Me.cmdSaveInvOptions.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSaveInvOptions.TabIndex = 166
        Me.cmdSaveInvOptions.Text = "Save changes"
        Me.cmdSaveInvOptions.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdfolder)
        Me.GroupBox5.Controls.Add(Me.txtExportPath)
        Me.GroupBox5.Controls.Add(Me.chkShowAll)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(370, 102)
        Me.GroupBox5.TabIndex = 165
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Data"
        '
        'cmdfolder
        '
        Me.cmdfolder.Location = New System.Drawing.Point(319, 78)
        Me.cmdfolder.Name = "cmdfolder"
        Me.cmdfolder.Size = New System.Drawing.Size(34, 20)
        Me.cmdfolder.TabIndex = 3
        Me.cmdfolder.Text = "...."
        Me.cmdfolder.UseVisualStyleBackColor = True
        '
        'txtExportPath
        '
        Me.txtExportPath.Location = New System.Drawing.Point(16, 78)
        Me.txtExportPath.Name = "txtExportPath"
        Me.txtExportPath.Size = New System.Drawing.Size(297, 20)
        Me.txtExportPath.TabIndex = 2
        '
        'chkShowAll
        '
        Me.chkShowAll.AutoSize = True
        Me.chkShowAll.Location = New System.Drawing.Point(19, 20)
        Me.chkShowAll.Name = "chkShowAll"
        Me.chkShowAll.Size = New System.Drawing.Size(133, 17)
        Me.chkShowAll.TabIndex = 1
        Me.chkShowAll.Text = "Show All data on Load"
        Me.chkShowAll.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Default Export Path:"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel6.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel6.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel6.Location = New System.Drawing.Point(11, 9)
        Me.MetroLabel6.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(168, 25)
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel6.TabIndex = 164
        Me.MetroLabel6.Text = "Inventory Options"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel6.UseStyleColors = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel3.Controls.Add(Me.cmdSignInBack)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(394, 93)
        Me.Panel3.TabIndex = 10
        '
        'cmdSignInBack
        '
        Me.cmdSignInBack.BackColor = System.Drawing.Color.Transparent
        Me.cmdSignInBack.BackgroundImage = CType(resources.GetObject("cmdSignInBack.BackgroundImage"), System.Drawing.Image)
        Me.cmdSignInBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSignInBack.Location = New System.Drawing.Point(17, 23)
        Me.cmdSignInBack.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSignInBack.Name = "cmdSignInBack"
        Me.cmdSignInBack.Size = New System.Drawing.Size(45, 41)
        Me.cmdSignInBack.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(68, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 46)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Return"
        '
        'txtTax_Rate4
        '
        Me.txtTax_Rate4.Name = "txtTax_Rate4"
        Me.txtTax_Rate4.Width = 200
        '
        'txtTax_Rate3
        '
        Me.txtTax_Rate3.Name = "txtTax_Rate3"
        Me.txtTax_Rate3.Width = 200
        '
        'txtTax_Rate2
        '
        Me.txtTax_Rate2.Name = "txtTax_Rate2"
        Me.txtTax_Rate2.Width = 200
        '
        'txtTax_Rate1
        '
        Me.txtTax_Rate1.Name = "txtTax_Rate1"
        Me.txtTax_Rate1.Width = 200
        '
        'InputLabel1
        '
        Me.InputLabel1.Name = "InputLabel1"
        Me.InputLabel1.Text = "Time Restrict Start:"
        Me.InputLabel1.Width = 98
        '
        'InputLabel2
        '
        Me.InputLabel2.Name = "InputLabel2"
        Me.InputLabel2.Text = "Time Restrict Start:"
        Me.InputLabel2.Width = 98
        '
        'c1CommandMenu1
        '
        Me.c1CommandMenu1.Name = "c1CommandMenu1"
        Me.c1CommandMenu1.ShortcutText = ""
        Me.c1CommandMenu1.Text = "&File"
        '
        'cmdChangeDepartmentMenu
        '
        Me.cmdChangeDepartmentMenu.Image = CType(resources.GetObject("cmdChangeDepartmentMenu.Image"), System.Drawing.Image)
        Me.cmdChangeDepartmentMenu.Name = "cmdChangeDepartmentMenu"
        Me.cmdChangeDepartmentMenu.ShortcutText = ""
        Me.cmdChangeDepartmentMenu.Text = "Change Department"
        '
        'changePriceGroup
        '
        Me.changePriceGroup.Image = CType(resources.GetObject("changePriceGroup.Image"), System.Drawing.Image)
        Me.changePriceGroup.Name = "changePriceGroup"
        Me.changePriceGroup.ShortcutText = ""
        Me.changePriceGroup.Text = "Cahnge Price Group"
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.c1CommandMenu1)
        Me.C1CommandHolder1.Commands.Add(Me.AdjustAmountFormLoad)
        Me.C1CommandHolder1.Commands.Add(Me.cmdChangeDepartmentMenu)
        Me.C1CommandHolder1.Commands.Add(Me.changePriceGroup)
        Me.C1CommandHolder1.Owner = Me
        Me.C1CommandHolder1.VisualStyle = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'AdjustAmountFormLoad
        '
        Me.AdjustAmountFormLoad.Image = CType(resources.GetObject("AdjustAmountFormLoad.Image"), System.Drawing.Image)
        Me.AdjustAmountFormLoad.Name = "AdjustAmountFormLoad"
        Me.AdjustAmountFormLoad.ShortcutText = ""
        Me.AdjustAmountFormLoad.Text = "New Command"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1393, 93)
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
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(161, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Inventory"
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1393, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonProducts)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonPriceChanges)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonDepartments)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonCategory1)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonMessages)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonCategory)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonMixandMatch)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonSalesHistory)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPreview)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonDiscontinued)
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2010Blue
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.RightPaneItems.Add(Me.RibbonListItem1)
        Me.RibbonApplicationMenu1.RightPaneItems.Add(Me.RibbonListItem2)
        Me.RibbonApplicationMenu1.Win7Look = True
        '
        'RibbonListItem1
        '
        Me.RibbonListItem1.Items.Add(Me.cmdOptions)
        Me.RibbonListItem1.Name = "RibbonListItem1"
        '
        'cmdOptions
        '
        Me.cmdOptions.Name = "cmdOptions"
        Me.cmdOptions.SmallImage = CType(resources.GetObject("cmdOptions.SmallImage"), System.Drawing.Image)
        Me.cmdOptions.Text = "Options"
        '
        'RibbonListItem2
        '
        Me.RibbonListItem2.Items.Add(Me.cmdClose)
        Me.RibbonListItem2.Name = "RibbonListItem2"
        '
        'cmdClose
        '
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.SmallImage = CType(resources.GetObject("cmdClose.SmallImage"), System.Drawing.Image)
        Me.cmdClose.Text = "Close"
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'RibbonProducts
        '
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup11)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup112)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup111)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup1)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup14)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup141)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup1411)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup15)
        Me.RibbonProducts.Groups.Add(Me.RibbonGroup2)
        Me.RibbonProducts.Name = "RibbonProducts"
        Me.RibbonProducts.Text = "Products"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.Add(Me.cmdAddItem)
        Me.RibbonGroup11.Items.Add(Me.cmdEditItem)
        Me.RibbonGroup11.Items.Add(Me.cmdUpdateGrid)
        Me.RibbonGroup11.Name = "RibbonGroup11"
        Me.RibbonGroup11.Text = "Product Selection"
        '
        'cmdAddItem
        '
        Me.cmdAddItem.LargeImage = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.SmallImage = CType(resources.GetObject("cmdAddItem.SmallImage"), System.Drawing.Image)
        Me.cmdAddItem.Text = "Add Item"
        '
        'cmdEditItem
        '
        Me.cmdEditItem.LargeImage = Global.CalneLix.My.Resources.Resources.Data_Edit
        Me.cmdEditItem.Name = "cmdEditItem"
        Me.cmdEditItem.SmallImage = CType(resources.GetObject("cmdEditItem.SmallImage"), System.Drawing.Image)
        Me.cmdEditItem.Text = "Edit Item"
        '
        'cmdUpdateGrid
        '
        Me.cmdUpdateGrid.LargeImage = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdUpdateGrid.Name = "cmdUpdateGrid"
        Me.cmdUpdateGrid.SmallImage = CType(resources.GetObject("cmdUpdateGrid.SmallImage"), System.Drawing.Image)
        Me.cmdUpdateGrid.Text = "Update Grid"
        '
        'RibbonGroup112
        '
        Me.RibbonGroup112.Items.Add(Me.cmdInvSC)
        Me.RibbonGroup112.Items.Add(Me.cmdEditItem1)
        Me.RibbonGroup112.Name = "RibbonGroup112"
        Me.RibbonGroup112.Text = "Shortcuts"
        '
        'cmdInvSC
        '
        Me.cmdInvSC.LargeImage = CType(resources.GetObject("cmdInvSC.LargeImage"), System.Drawing.Image)
        Me.cmdInvSC.Name = "cmdInvSC"
        Me.cmdInvSC.SmallImage = CType(resources.GetObject("cmdInvSC.SmallImage"), System.Drawing.Image)
        Me.cmdInvSC.Text = "Inventory"
        '
        'cmdEditItem1
        '
        Me.cmdEditItem1.LargeImage = CType(resources.GetObject("cmdEditItem1.LargeImage"), System.Drawing.Image)
        Me.cmdEditItem1.Name = "cmdEditItem1"
        Me.cmdEditItem1.SmallImage = CType(resources.GetObject("cmdEditItem1.SmallImage"), System.Drawing.Image)
        Me.cmdEditItem1.Text = "Quick Price Change"
        '
        'RibbonGroup111
        '
        Me.RibbonGroup111.Items.Add(Me.cmdshowall)
        Me.RibbonGroup111.Name = "RibbonGroup111"
        Me.RibbonGroup111.Text = "Record Selection"
        '
        'cmdshowall
        '
        Me.cmdshowall.LargeImage = CType(resources.GetObject("cmdshowall.LargeImage"), System.Drawing.Image)
        Me.cmdshowall.Name = "cmdshowall"
        Me.cmdshowall.SmallImage = CType(resources.GetObject("cmdshowall.SmallImage"), System.Drawing.Image)
        Me.cmdshowall.Text = "Show all Records"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdExportExcel)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Export grid"
        '
        'cmdExportExcel
        '
        Me.cmdExportExcel.LargeImage = CType(resources.GetObject("cmdExportExcel.LargeImage"), System.Drawing.Image)
        Me.cmdExportExcel.Name = "cmdExportExcel"
        Me.cmdExportExcel.SmallImage = CType(resources.GetObject("cmdExportExcel.SmallImage"), System.Drawing.Image)
        Me.cmdExportExcel.Text = "Export Grid to Excel"
        '
        'RibbonGroup14
        '
        Me.RibbonGroup14.Items.Add(Me.cmdDisItems)
        Me.RibbonGroup14.Name = "RibbonGroup14"
        Me.RibbonGroup14.Text = "Disc Items"
        '
        'cmdDisItems
        '
        Me.cmdDisItems.LargeImage = CType(resources.GetObject("cmdDisItems.LargeImage"), System.Drawing.Image)
        Me.cmdDisItems.Name = "cmdDisItems"
        Me.cmdDisItems.SmallImage = CType(resources.GetObject("cmdDisItems.SmallImage"), System.Drawing.Image)
        Me.cmdDisItems.Text = "Discontinued Items"
        '
        'RibbonGroup141
        '
        Me.RibbonGroup141.Items.Add(Me.cmdCrv)
        Me.RibbonGroup141.Name = "RibbonGroup141"
        Me.RibbonGroup141.Text = "Return Code Setup"
        '
        'cmdCrv
        '
        Me.cmdCrv.LargeImage = CType(resources.GetObject("cmdCrv.LargeImage"), System.Drawing.Image)
        Me.cmdCrv.Name = "cmdCrv"
        Me.cmdCrv.SmallImage = CType(resources.GetObject("cmdCrv.SmallImage"), System.Drawing.Image)
        Me.cmdCrv.Text = "Return Codes - CRV"
        '
        'RibbonGroup1411
        '
        Me.RibbonGroup1411.Items.Add(Me.cmdEnableFilter)
        Me.RibbonGroup1411.Name = "RibbonGroup1411"
        Me.RibbonGroup1411.Text = "Filtering"
        '
        'cmdEnableFilter
        '
        Me.cmdEnableFilter.LargeImage = CType(resources.GetObject("cmdEnableFilter.LargeImage"), System.Drawing.Image)
        Me.cmdEnableFilter.Name = "cmdEnableFilter"
        Me.cmdEnableFilter.SmallImage = CType(resources.GetObject("cmdEnableFilter.SmallImage"), System.Drawing.Image)
        Me.cmdEnableFilter.Text = "Disable Filter Bar"
        '
        'RibbonGroup15
        '
        Me.RibbonGroup15.Items.Add(Me.cmdShortcut)
        Me.RibbonGroup15.Name = "RibbonGroup15"
        Me.RibbonGroup15.Text = "Shortcuts"
        '
        'cmdShortcut
        '
        Me.cmdShortcut.LargeImage = CType(resources.GetObject("cmdShortcut.LargeImage"), System.Drawing.Image)
        Me.cmdShortcut.Name = "cmdShortcut"
        Me.cmdShortcut.SmallImage = CType(resources.GetObject("cmdShortcut.SmallImage"), System.Drawing.Image)
        Me.cmdShortcut.Text = " Show Shortcuts"
        '
        'RibbonGroup2
        '
        Me.RibbonGroup2.Items.Add(Me.txtWildCard)
        Me.RibbonGroup2.Name = "RibbonGroup2"
        Me.RibbonGroup2.Text = "Wild Card Seach"
        '
        'txtWildCard
        '
        Me.txtWildCard.Font = New System.Drawing.Font("Segoe Condensed", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWildCard.MaxLength = 500
        Me.txtWildCard.Name = "txtWildCard"
        Me.txtWildCard.TextAreaWidth = 230
        '
        'RibbonPriceChanges
        '
        Me.RibbonPriceChanges.Name = "RibbonPriceChanges"
        Me.RibbonPriceChanges.Text = "Price Changes"
        Me.RibbonPriceChanges.Visible = False
        '
        'RibbonDepartments
        '
        Me.RibbonDepartments.Name = "RibbonDepartments"
        Me.RibbonDepartments.Text = "Departments"
        '
        'RibbonCategory1
        '
        Me.RibbonCategory1.Name = "RibbonCategory1"
        Me.RibbonCategory1.Text = "Category"
        '
        'RibbonMessages
        '
        Me.RibbonMessages.Name = "RibbonMessages"
        Me.RibbonMessages.Text = "Item Messages"
        '
        'RibbonCategory
        '
        Me.RibbonCategory.Name = "RibbonCategory"
        Me.RibbonCategory.Text = "Price Group"
        '
        'RibbonMixandMatch
        '
        Me.RibbonMixandMatch.Name = "RibbonMixandMatch"
        Me.RibbonMixandMatch.Text = "Mix And Match"
        '
        'RibbonSalesHistory
        '
        Me.RibbonSalesHistory.Groups.Add(Me.RibbonGroup4)
        Me.RibbonSalesHistory.Groups.Add(Me.RibbonGroup3)
        Me.RibbonSalesHistory.Groups.Add(Me.RibbonGroup5)
        Me.RibbonSalesHistory.Groups.Add(Me.RibbonGroup21)
        Me.RibbonSalesHistory.Name = "RibbonSalesHistory"
        Me.RibbonSalesHistory.Text = "Sales History"
        '
        'RibbonGroup4
        '
        Me.RibbonGroup4.Items.Add(Me.RibbonLabel1)
        Me.RibbonGroup4.Items.Add(Me.lblCustomerName)
        Me.RibbonGroup4.Items.Add(Me.LabelAddress)
        Me.RibbonGroup4.Name = "RibbonGroup4"
        Me.RibbonGroup4.Text = "Product Info"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.RibbonLabel1.ForeColorInner = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.Text = "Product Info"
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Text = "Item:"
        '
        'LabelAddress
        '
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Text = "UPC Code"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.cmborangedates)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit1)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit2)
        Me.RibbonGroup3.Items.Add(Me.cmdCustHistSearch)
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
        'C1DateEdit1
        '
        Me.C1DateEdit1.Label = "Start Date: "
        Me.C1DateEdit1.LabelWidth = 60
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.TextAreaWidth = 80
        '
        'C1DateEdit2
        '
        Me.C1DateEdit2.Label = "End Date:  "
        Me.C1DateEdit2.LabelWidth = 60
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.TextAreaWidth = 80
        '
        'cmdCustHistSearch
        '
        Me.cmdCustHistSearch.LargeImage = Global.CalneLix.My.Resources.Resources.Search_Find
        Me.cmdCustHistSearch.Name = "cmdCustHistSearch"
        Me.cmdCustHistSearch.SmallImage = CType(resources.GetObject("cmdCustHistSearch.SmallImage"), System.Drawing.Image)
        Me.cmdCustHistSearch.Text = "Search"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.Add(Me.cmdPrintReceipt)
        Me.RibbonGroup5.Name = "RibbonGroup5"
        Me.RibbonGroup5.Text = "Print"
        '
        'cmdPrintReceipt
        '
        Me.cmdPrintReceipt.LargeImage = Global.CalneLix.My.Resources.Resources.Printer
        Me.cmdPrintReceipt.Name = "cmdPrintReceipt"
        Me.cmdPrintReceipt.SmallImage = CType(resources.GetObject("cmdPrintReceipt.SmallImage"), System.Drawing.Image)
        Me.cmdPrintReceipt.Text = "View Receipt"
        '
        'RibbonGroup21
        '
        Me.RibbonGroup21.Items.Add(Me.cmReturn)
        Me.RibbonGroup21.Name = "RibbonGroup21"
        Me.RibbonGroup21.Text = "Return"
        '
        'cmReturn
        '
        Me.cmReturn.LargeImage = CType(resources.GetObject("cmReturn.LargeImage"), System.Drawing.Image)
        Me.cmReturn.Name = "cmReturn"
        Me.cmReturn.SmallImage = CType(resources.GetObject("cmReturn.SmallImage"), System.Drawing.Image)
        Me.cmReturn.Text = "Return"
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
        Me.rbtnPreviewPrint.LargeImage = Global.CalneLix.My.Resources.Resources.Printer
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
        Me.rbtnPagePortrait2.LargeImage = Global.CalneLix.My.Resources.Resources.Portrait
        Me.rbtnPagePortrait2.Name = "rbtnPagePortrait2"
        Me.rbtnPagePortrait2.Text = "Portrait"
        Me.rbtnPagePortrait2.ToolTip = "Portrait"
        '
        'rbtnPageLandscape2
        '
        Me.rbtnPageLandscape2.LargeImage = Global.CalneLix.My.Resources.Resources.Landscape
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
        Me.rbtnPageSetup2.LargeImage = Global.CalneLix.My.Resources.Resources.Page_Layout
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
        Me.rbtnZoomOnePage.LargeImage = Global.CalneLix.My.Resources.Resources.Item_New
        Me.rbtnZoomOnePage.Name = "rbtnZoomOnePage"
        Me.rbtnZoomOnePage.Text = "One page"
        Me.rbtnZoomOnePage.ToolTip = "One page"
        '
        'rbtnZoomTwoPages
        '
        Me.rbtnZoomTwoPages.LargeImage = Global.CalneLix.My.Resources.Resources.twopage
        Me.rbtnZoomTwoPages.Name = "rbtnZoomTwoPages"
        Me.rbtnZoomTwoPages.Text = "Two pages"
        Me.rbtnZoomTwoPages.ToolTip = "Two pages"
        '
        'rbtnZoomMorePages
        '
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomFourPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomEightPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomTwelvePages)
        Me.rbtnZoomMorePages.LargeImage = Global.CalneLix.My.Resources.Resources.Multi_Page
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
        Me.rbtnZoom1.LargeImage = Global.CalneLix.My.Resources.Resources.Search_Find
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
        Me.rbtnHandTool.SmallImage = Global.CalneLix.My.Resources.Resources.HandTool16
        Me.rbtnHandTool.Text = "Hand Tool"
        Me.rbtnHandTool.ToolTip = "Hand Tool"
        '
        'rbtnTextSelectTool
        '
        Me.rbtnTextSelectTool.Name = "rbtnTextSelectTool"
        Me.rbtnTextSelectTool.SmallImage = Global.CalneLix.My.Resources.Resources.Selection_Modes16
        Me.rbtnTextSelectTool.Text = "Text Select Tool"
        Me.rbtnTextSelectTool.ToolTip = "Text Select Tool"
        '
        'rbtnPreviewFind
        '
        Me.rbtnPreviewFind.Name = "rbtnPreviewFind"
        Me.rbtnPreviewFind.SmallImage = Global.CalneLix.My.Resources.Resources.Document_Find_16
        Me.rbtnPreviewFind.Text = "Find"
        Me.rbtnPreviewFind.ToolTip = "Find (Ctrl+F)"
    End Sub
End Class
