Partial Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMenuSetup))
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabGridSetup = New C1.Win.C1Command.C1DockingTabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.txtPageColumn = New C1.Win.C1Input.C1NumericEdit()
        Me.txtPageRow = New C1.Win.C1Input.C1NumericEdit()
        Me.txtMenuColumn = New C1.Win.C1Input.C1NumericEdit()
        Me.txtMenuRow = New C1.Win.C1Input.C1NumericEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdMenuSetup = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSubSetup = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabMenu = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MetroTilePanel1 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdReturn = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabSubMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.SubMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdSelectSubMenu = New DevComponents.DotNetBar.ButtonX()
        Me.cmdUpdateSubMenu = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabSubMewnuSetup = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabAddApt = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GroupSubeMenu = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSub4 = New C1.Win.C1Input.C1TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSub3 = New C1.Win.C1Input.C1TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSub2 = New C1.Win.C1Input.C1TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSub1 = New C1.Win.C1Input.C1TextBox()
        Me.ChkSub = New System.Windows.Forms.CheckBox()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MetroTilePanel2 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.btnSample = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.cmboTileColor = New System.Windows.Forms.ComboBox()
        Me.cmdText = New MetroFramework.Controls.MetroButton()
        Me.cmdImage = New MetroFramework.Controls.MetroButton()
        Me.ColorPickerButton2 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPickerButton1 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbNoImage = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDescription = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtUPC = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.menuPageEdit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.pageCopyDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.pagePasteDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuButtonSettings = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubMenuTableAdapter = New CalneLix.POSDataSetTableAdapters.SubMenuTableAdapter()
        Me.menuButtonSubSettings = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Panel11.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabGridSetup.SuspendLayout()
        CType(Me.txtPageColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMenuColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMenuRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.C1DockingTabMenu.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.C1DockingTabSubMain.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.C1DockingTabSubMewnuSetup.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.C1DockingTabAddApt.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupSubeMenu.SuspendLayout()
        CType(Me.txtSub4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSub3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSub2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSub1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.menuPageEdit.SuspendLayout()
        Me.menuButtonSettings.SuspendLayout()
        Me.menuButtonSubSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.Panel11.Controls.Add(Me.UserControl11)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1228, 93)
        Me.Panel11.TabIndex = 17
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
        Me.Label49.Size = New System.Drawing.Size(203, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Menu Setup"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabGridSetup)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabMenu)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabSubMain)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabSubMewnuSetup)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(1228, 683)
        Me.C1DockingTab1.TabIndex = 18
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabGridSetup
        '
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label4)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label5)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label6)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label7)
        Me.C1DockingTabGridSetup.Controls.Add(Me.MetroLabel1)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label2)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label3)
        Me.C1DockingTabGridSetup.Controls.Add(Me.MetroLabel3)
        Me.C1DockingTabGridSetup.Controls.Add(Me.txtPageColumn)
        Me.C1DockingTabGridSetup.Controls.Add(Me.txtPageRow)
        Me.C1DockingTabGridSetup.Controls.Add(Me.txtMenuColumn)
        Me.C1DockingTabGridSetup.Controls.Add(Me.txtMenuRow)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label1)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label23)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Label27)
        Me.C1DockingTabGridSetup.Controls.Add(Me.Panel10)
        Me.C1DockingTabGridSetup.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabGridSetup.Name = "C1DockingTabGridSetup"
        Me.C1DockingTabGridSetup.Size = New System.Drawing.Size(1226, 658)
        Me.C1DockingTabGridSetup.TabIndex = 0
        Me.C1DockingTabGridSetup.Text = "Grid Setup"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(258, 314)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 15)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "*Max: 10"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(258, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 15)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "*Max: 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(258, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 15)
        Me.Label6.TabIndex = 179
        Me.Label6.Text = "*Max: 10"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(258, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 15)
        Me.Label7.TabIndex = 178
        Me.Label7.Text = "*Max: 10"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Location = New System.Drawing.Point(111, 241)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(90, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 177
        Me.MetroLabel1.Text = "Category"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(22, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 176
        Me.Label2.Text = "Page Column"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(22, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 15)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "Page Row"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Location = New System.Drawing.Point(111, 123)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(61, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 174
        Me.MetroLabel3.Text = "Menu"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'txtPageColumn
        '
        Me.txtPageColumn.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtPageColumn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPageColumn.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPageColumn.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtPageColumn.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtPageColumn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.txtPageColumn.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtPageColumn.Location = New System.Drawing.Point(111, 305)
        Me.txtPageColumn.MaxLength = 2
        Me.txtPageColumn.Name = "txtPageColumn"
        Me.txtPageColumn.Size = New System.Drawing.Size(141, 27)
        Me.txtPageColumn.TabIndex = 173
        Me.txtPageColumn.Tag = Nothing
        Me.txtPageColumn.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'txtPageRow
        '
        Me.txtPageRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtPageRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPageRow.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtPageRow.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtPageRow.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtPageRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.txtPageRow.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtPageRow.Location = New System.Drawing.Point(111, 272)
        Me.txtPageRow.MaxLength = 2
        Me.txtPageRow.Name = "txtPageRow"
        Me.txtPageRow.Size = New System.Drawing.Size(141, 27)
        Me.txtPageRow.TabIndex = 172
        Me.txtPageRow.Tag = Nothing
        Me.txtPageRow.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'txtMenuColumn
        '
        Me.txtMenuColumn.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtMenuColumn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMenuColumn.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMenuColumn.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtMenuColumn.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtMenuColumn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.txtMenuColumn.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtMenuColumn.Location = New System.Drawing.Point(111, 193)
        Me.txtMenuColumn.MaxLength = 2
        Me.txtMenuColumn.Name = "txtMenuColumn"
        Me.txtMenuColumn.Size = New System.Drawing.Size(141, 27)
        Me.txtMenuColumn.TabIndex = 171
        Me.txtMenuColumn.Tag = Nothing
        Me.txtMenuColumn.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'txtMenuRow
        '
        Me.txtMenuRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtMenuRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMenuRow.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMenuRow.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtMenuRow.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        Me.txtMenuRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.txtMenuRow.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtMenuRow.Location = New System.Drawing.Point(111, 159)
        Me.txtMenuRow.MaxLength = 2
        Me.txtMenuRow.Name = "txtMenuRow"
        Me.txtMenuRow.Size = New System.Drawing.Size(141, 27)
        Me.txtMenuRow.TabIndex = 170
        Me.txtMenuRow.Tag = Nothing
        Me.txtMenuRow.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(22, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 15)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Menu Column"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label23.Location = New System.Drawing.Point(22, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 15)
        Me.Label23.TabIndex = 168
        Me.Label23.Text = "Menu Row"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(2, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(388, 65)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Menu Grid Setup"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.cmdMenuSetup)
        Me.Panel10.Controls.Add(Me.cmdSubSetup)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1226, 45)
        Me.Panel10.TabIndex = 8
        '
        'cmdMenuSetup
        '
        Me.cmdMenuSetup.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdMenuSetup.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdMenuSetup.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdMenuSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMenuSetup.Image = My.Resources.Resources.Data_Edit
        Me.cmdMenuSetup.Location = New System.Drawing.Point(129, 0)
        Me.cmdMenuSetup.Name = "cmdMenuSetup"
        Me.cmdMenuSetup.Size = New System.Drawing.Size(123, 45)
        Me.cmdMenuSetup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdMenuSetup.TabIndex = 11
        Me.cmdMenuSetup.Text = "Menu Setup"
        '
        'cmdSubSetup
        '
        Me.cmdSubSetup.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSubSetup.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSubSetup.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSubSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubSetup.Image = My.Resources.Resources.Add_New
        Me.cmdSubSetup.Location = New System.Drawing.Point(0, 0)
        Me.cmdSubSetup.Name = "cmdSubSetup"
        Me.cmdSubSetup.Size = New System.Drawing.Size(129, 45)
        Me.cmdSubSetup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdSubSetup.TabIndex = 0
        Me.cmdSubSetup.Text = "Sub Menu"
        '
        'C1DockingTabMenu
        '
        Me.C1DockingTabMenu.Controls.Add(Me.Panel1)
        Me.C1DockingTabMenu.Controls.Add(Me.Panel8)
        Me.C1DockingTabMenu.Controls.Add(Me.Panel2)
        Me.C1DockingTabMenu.Controls.Add(Me.Panel4)
        Me.C1DockingTabMenu.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabMenu.Name = "C1DockingTabMenu"
        Me.C1DockingTabMenu.Size = New System.Drawing.Size(1226, 658)
        Me.C1DockingTabMenu.TabIndex = 1
        Me.C1DockingTabMenu.Text = "Menu"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1226, 422)
        Me.Panel1.TabIndex = 21
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 461)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1226, 20)
        Me.Panel8.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(434, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(359, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Select Category Button from Below to change Menu"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MetroTilePanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 481)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1226, 177)
        Me.Panel2.TabIndex = 22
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
        Me.MetroTilePanel1.Size = New System.Drawing.Size(1226, 177)
        Me.MetroTilePanel1.TabIndex = 2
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
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.cmdReturn)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1226, 39)
        Me.Panel4.TabIndex = 23
        '
        'cmdReturn
        '
        Me.cmdReturn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdReturn.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.Image = My.Resources.Resources.nav_left1
        Me.cmdReturn.Location = New System.Drawing.Point(0, 0)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(123, 39)
        Me.cmdReturn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdReturn.TabIndex = 12
        Me.cmdReturn.Text = "Return"
        '
        'C1DockingTabSubMain
        '
        Me.C1DockingTabSubMain.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabSubMain.Controls.Add(Me.Panel3)
        Me.C1DockingTabSubMain.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSubMain.Name = "C1DockingTabSubMain"
        Me.C1DockingTabSubMain.Size = New System.Drawing.Size(1226, 658)
        Me.C1DockingTabSubMain.TabIndex = 2
        Me.C1DockingTabSubMain.Text = "Sub Menu Main"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowAddNew = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.SubMenuBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 45)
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
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1226, 613)
        Me.C1TrueDBGrid1.TabIndex = 10
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'SubMenuBindingSource
        '
        Me.SubMenuBindingSource.DataMember = "SubMenu"
        Me.SubMenuBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdSelectSubMenu)
        Me.Panel3.Controls.Add(Me.cmdUpdateSubMenu)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1226, 45)
        Me.Panel3.TabIndex = 9
        '
        'cmdSelectSubMenu
        '
        Me.cmdSelectSubMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSelectSubMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSelectSubMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSelectSubMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectSubMenu.Image = My.Resources.Resources.Data_Edit
        Me.cmdSelectSubMenu.Location = New System.Drawing.Point(129, 0)
        Me.cmdSelectSubMenu.Name = "cmdSelectSubMenu"
        Me.cmdSelectSubMenu.Size = New System.Drawing.Size(123, 45)
        Me.cmdSelectSubMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdSelectSubMenu.TabIndex = 11
        Me.cmdSelectSubMenu.Text = "Select Sub"
        '
        'cmdUpdateSubMenu
        '
        Me.cmdUpdateSubMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdUpdateSubMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdUpdateSubMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdUpdateSubMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateSubMenu.Image = My.Resources.Resources.Add_New
        Me.cmdUpdateSubMenu.Location = New System.Drawing.Point(0, 0)
        Me.cmdUpdateSubMenu.Name = "cmdUpdateSubMenu"
        Me.cmdUpdateSubMenu.Size = New System.Drawing.Size(129, 45)
        Me.cmdUpdateSubMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdUpdateSubMenu.TabIndex = 0
        Me.cmdUpdateSubMenu.Text = "Update Grid"
        '
        'C1DockingTabSubMewnuSetup
        '
        Me.C1DockingTabSubMewnuSetup.Controls.Add(Me.Panel13)
        Me.C1DockingTabSubMewnuSetup.Controls.Add(Me.Panel12)
        Me.C1DockingTabSubMewnuSetup.Controls.Add(Me.Panel9)
        Me.C1DockingTabSubMewnuSetup.Controls.Add(Me.Panel6)
        Me.C1DockingTabSubMewnuSetup.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSubMewnuSetup.Name = "C1DockingTabSubMewnuSetup"
        Me.C1DockingTabSubMewnuSetup.Size = New System.Drawing.Size(1226, 658)
        Me.C1DockingTabSubMewnuSetup.TabIndex = 3
        Me.C1DockingTabSubMewnuSetup.Text = "Sub Menu Setup"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel7)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(329, 45)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(568, 613)
        Me.Panel13.TabIndex = 45
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(568, 613)
        Me.Panel7.TabIndex = 42
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(897, 45)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(329, 613)
        Me.Panel12.TabIndex = 44
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 45)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(329, 613)
        Me.Panel9.TabIndex = 43
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.ButtonX1)
        Me.Panel6.Controls.Add(Me.ButtonX2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1226, 45)
        Me.Panel6.TabIndex = 41
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Image = My.Resources.Resources.nav_left1
        Me.ButtonX1.Location = New System.Drawing.Point(123, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(123, 45)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 13
        Me.ButtonX1.Text = "Return"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.Image = My.Resources.Resources.nav_left1
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(123, 45)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX2.TabIndex = 12
        Me.ButtonX2.Text = "Return to main"
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1226, 658)
        Me.C1DockingTabPage1.TabIndex = 4
        Me.C1DockingTabPage1.Text = "Slide"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab2)
        Me.PanelSide.Controls.Add(Me.Panel5)
        Me.PanelSide.Location = New System.Drawing.Point(689, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 664)
        Me.PanelSide.TabIndex = 100
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BackColor = System.Drawing.Color.White
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabAddApt)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.Size = New System.Drawing.Size(394, 569)
        Me.C1DockingTab2.TabIndex = 11
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabAddApt
        '
        Me.C1DockingTabAddApt.Controls.Add(Me.PanelEx1)
        Me.C1DockingTabAddApt.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabAddApt.Name = "C1DockingTabAddApt"
        Me.C1DockingTabAddApt.Size = New System.Drawing.Size(392, 544)
        Me.C1DockingTabAddApt.TabIndex = 0
        Me.C1DockingTabAddApt.Text = "RecvInput"
        '
        'PanelEx1
        '
        Me.PanelEx1.AutoScroll = True
        Me.PanelEx1.AutoSize = True
        Me.PanelEx1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx1.Controls.Add(Me.C1FlexGrid1)
        Me.PanelEx1.Controls.Add(Me.GroupSubeMenu)
        Me.PanelEx1.Controls.Add(Me.MetroButton1)
        Me.PanelEx1.Controls.Add(Me.GroupBox1)
        Me.PanelEx1.Controls.Add(Me.Label10)
        Me.PanelEx1.Controls.Add(Me.txtDescription)
        Me.PanelEx1.Controls.Add(Me.Label11)
        Me.PanelEx1.Controls.Add(Me.txtUPC)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(392, 544)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 183
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.AllowEditing = False
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.Snow
        Me.C1FlexGrid1.ColumnInfo = resources.GetString("C1FlexGrid1.ColumnInfo")
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.C1FlexGrid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.C1FlexGrid1.Location = New System.Drawing.Point(3, 57)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 2
        Me.C1FlexGrid1.Rows.DefaultSize = 19
        Me.C1FlexGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C1FlexGrid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.C1FlexGrid1.Size = New System.Drawing.Size(366, 86)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 207
        Me.C1FlexGrid1.Visible = False
        Me.C1FlexGrid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.System
        '
        'GroupSubeMenu
        '
        Me.GroupSubeMenu.Controls.Add(Me.Label12)
        Me.GroupSubeMenu.Controls.Add(Me.txtSub4)
        Me.GroupSubeMenu.Controls.Add(Me.Label13)
        Me.GroupSubeMenu.Controls.Add(Me.txtSub3)
        Me.GroupSubeMenu.Controls.Add(Me.Label14)
        Me.GroupSubeMenu.Controls.Add(Me.txtSub2)
        Me.GroupSubeMenu.Controls.Add(Me.Label15)
        Me.GroupSubeMenu.Controls.Add(Me.txtSub1)
        Me.GroupSubeMenu.Controls.Add(Me.ChkSub)
        Me.GroupSubeMenu.Location = New System.Drawing.Point(5, 295)
        Me.GroupSubeMenu.Name = "GroupSubeMenu"
        Me.GroupSubeMenu.Size = New System.Drawing.Size(361, 116)
        Me.GroupSubeMenu.TabIndex = 206
        Me.GroupSubeMenu.TabStop = False
        Me.GroupSubeMenu.Text = "Sub Menu Button"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label12.Location = New System.Drawing.Point(189, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 15)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Sub 4"
        '
        'txtSub4
        '
        Me.txtSub4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtSub4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSub4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub4.Location = New System.Drawing.Point(260, 76)
        Me.txtSub4.Name = "txtSub4"
        Me.txtSub4.Size = New System.Drawing.Size(86, 24)
        Me.txtSub4.TabIndex = 40
        Me.txtSub4.Tag = Nothing
        Me.txtSub4.Value = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.Location = New System.Drawing.Point(189, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 15)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Sub 3"
        '
        'txtSub3
        '
        Me.txtSub3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtSub3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSub3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub3.Location = New System.Drawing.Point(260, 47)
        Me.txtSub3.Name = "txtSub3"
        Me.txtSub3.Size = New System.Drawing.Size(86, 24)
        Me.txtSub3.TabIndex = 38
        Me.txtSub3.Tag = Nothing
        Me.txtSub3.Value = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label14.Location = New System.Drawing.Point(14, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 15)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Sub 2"
        '
        'txtSub2
        '
        Me.txtSub2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtSub2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSub2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub2.Location = New System.Drawing.Point(85, 76)
        Me.txtSub2.Name = "txtSub2"
        Me.txtSub2.Size = New System.Drawing.Size(86, 24)
        Me.txtSub2.TabIndex = 36
        Me.txtSub2.Tag = Nothing
        Me.txtSub2.Value = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label15.Location = New System.Drawing.Point(14, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 15)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Sub 1"
        '
        'txtSub1
        '
        Me.txtSub1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtSub1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSub1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub1.Location = New System.Drawing.Point(85, 47)
        Me.txtSub1.Name = "txtSub1"
        Me.txtSub1.Size = New System.Drawing.Size(86, 24)
        Me.txtSub1.TabIndex = 34
        Me.txtSub1.Tag = Nothing
        Me.txtSub1.Value = "0"
        '
        'ChkSub
        '
        Me.ChkSub.AutoSize = True
        Me.ChkSub.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ChkSub.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.ChkSub.Location = New System.Drawing.Point(11, 19)
        Me.ChkSub.Name = "ChkSub"
        Me.ChkSub.Size = New System.Drawing.Size(142, 19)
        Me.ChkSub.TabIndex = 26
        Me.ChkSub.Text = "Use Sub Menu Button"
        Me.ChkSub.UseVisualStyleBackColor = True
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(5, 448)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(153, 33)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 206
        Me.MetroButton1.Text = "Save"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MetroTilePanel2)
        Me.GroupBox1.Controls.Add(Me.cmboTileColor)
        Me.GroupBox1.Controls.Add(Me.cmdText)
        Me.GroupBox1.Controls.Add(Me.cmdImage)
        Me.GroupBox1.Controls.Add(Me.ColorPickerButton2)
        Me.GroupBox1.Controls.Add(Me.ColorPickerButton1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.cbNoImage)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 170)
        Me.GroupBox1.TabIndex = 205
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Button Setup"
        '
        'MetroTilePanel2
        '
        Me.MetroTilePanel2.BackgroundStyle.Class = "MetroTileGroupTitle"
        Me.MetroTilePanel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel2.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel2.DragDropSupport = True
        Me.MetroTilePanel2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnSample})
        Me.MetroTilePanel2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.MetroTilePanel2.Location = New System.Drawing.Point(10, 48)
        Me.MetroTilePanel2.Name = "MetroTilePanel2"
        Me.MetroTilePanel2.Size = New System.Drawing.Size(184, 92)
        Me.MetroTilePanel2.TabIndex = 214
        Me.MetroTilePanel2.Text = "MetroTilePanel2"
        '
        'btnSample
        '
        Me.btnSample.Name = "btnSample"
        Me.btnSample.SymbolColor = System.Drawing.Color.Empty
        Me.btnSample.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Default
        Me.btnSample.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'cmboTileColor
        '
        Me.cmboTileColor.FormattingEnabled = True
        Me.cmboTileColor.Items.AddRange(New Object() {"Use Color"})
        Me.cmboTileColor.Location = New System.Drawing.Point(10, 21)
        Me.cmboTileColor.Name = "cmboTileColor"
        Me.cmboTileColor.Size = New System.Drawing.Size(181, 21)
        Me.cmboTileColor.TabIndex = 213
        '
        'cmdText
        '
        Me.cmdText.AutoSize = True
        Me.cmdText.Highlight = True
        Me.cmdText.Location = New System.Drawing.Point(203, 107)
        Me.cmdText.Name = "cmdText"
        Me.cmdText.Size = New System.Drawing.Size(114, 23)
        Me.cmdText.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdText.TabIndex = 212
        Me.cmdText.Text = "Text"
        Me.cmdText.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdImage
        '
        Me.cmdImage.AutoSize = True
        Me.cmdImage.Highlight = True
        Me.cmdImage.Location = New System.Drawing.Point(203, 143)
        Me.cmdImage.Name = "cmdImage"
        Me.cmdImage.Size = New System.Drawing.Size(114, 23)
        Me.cmdImage.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdImage.TabIndex = 211
        Me.cmdImage.Text = "Image"
        Me.cmdImage.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ColorPickerButton2
        '
        Me.ColorPickerButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ColorPickerButton2.Image = CType(resources.GetObject("ColorPickerButton2.Image"), System.Drawing.Image)
        Me.ColorPickerButton2.Location = New System.Drawing.Point(203, 72)
        Me.ColorPickerButton2.Name = "ColorPickerButton2"
        Me.ColorPickerButton2.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton2.Size = New System.Drawing.Size(114, 24)
        Me.ColorPickerButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ColorPickerButton2.TabIndex = 210
        '
        'ColorPickerButton1
        '
        Me.ColorPickerButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton1.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ColorPickerButton1.Image = CType(resources.GetObject("ColorPickerButton1.Image"), System.Drawing.Image)
        Me.ColorPickerButton1.Location = New System.Drawing.Point(203, 30)
        Me.ColorPickerButton1.Name = "ColorPickerButton1"
        Me.ColorPickerButton1.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton1.Size = New System.Drawing.Size(114, 24)
        Me.ColorPickerButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ColorPickerButton1.TabIndex = 102
        Me.ColorPickerButton1.TextColor = System.Drawing.Color.White
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.Location = New System.Drawing.Point(123, 151)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 15)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "Graphic"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label19.Location = New System.Drawing.Point(200, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 15)
        Me.Label19.TabIndex = 207
        Me.Label19.Text = "Text Color"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label20.Location = New System.Drawing.Point(200, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 15)
        Me.Label20.TabIndex = 206
        Me.Label20.Text = "BackGround Color"
        '
        'cbNoImage
        '
        Me.cbNoImage.AutoSize = True
        Me.cbNoImage.Location = New System.Drawing.Point(11, 149)
        Me.cbNoImage.Name = "cbNoImage"
        Me.cbNoImage.Size = New System.Drawing.Size(98, 17)
        Me.cbNoImage.TabIndex = 205
        Me.cbNoImage.Text = "Remove Image"
        Me.cbNoImage.UseVisualStyleBackColor = True
        Me.cbNoImage.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(5, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 15)
        Me.Label10.TabIndex = 203
        Me.Label10.Text = "Button Description"
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.Border.BorderBottomWidth = 2
        Me.txtDescription.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtDescription.Border.BorderLeftWidth = 2
        Me.txtDescription.Border.BorderRightWidth = 2
        Me.txtDescription.Border.BorderTopWidth = 2
        Me.txtDescription.Border.Class = "TextBoxBorder"
        Me.txtDescription.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescription.DisabledBackColor = System.Drawing.Color.White
        Me.txtDescription.FocusHighlightEnabled = True
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDescription.ForeColor = System.Drawing.Color.Black
        Me.txtDescription.Location = New System.Drawing.Point(3, 80)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(364, 31)
        Me.txtDescription.TabIndex = 202
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.Location = New System.Drawing.Point(5, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 15)
        Me.Label11.TabIndex = 201
        Me.Label11.Text = "UPC"
        '
        'txtUPC
        '
        Me.txtUPC.BackColor = System.Drawing.Color.White
        Me.txtUPC.Border.BorderBottomWidth = 2
        Me.txtUPC.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtUPC.Border.BorderLeftWidth = 2
        Me.txtUPC.Border.BorderRightWidth = 2
        Me.txtUPC.Border.BorderTopWidth = 2
        Me.txtUPC.Border.Class = "TextBoxBorder"
        Me.txtUPC.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUPC.DisabledBackColor = System.Drawing.Color.White
        Me.txtUPC.FocusHighlightEnabled = True
        Me.txtUPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtUPC.ForeColor = System.Drawing.Color.Black
        Me.txtUPC.Location = New System.Drawing.Point(3, 23)
        Me.txtUPC.Name = "txtUPC"
        Me.txtUPC.Size = New System.Drawing.Size(364, 31)
        Me.txtUPC.TabIndex = 200
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(392, 544)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Page2"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel5.Controls.Add(Me.cmdSignInBack)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(394, 93)
        Me.Panel5.TabIndex = 10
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
        'menuPageEdit
        '
        Me.menuPageEdit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pageCopyDetails, Me.pagePasteDetails})
        Me.menuPageEdit.Name = "menuButtonSettings"
        Me.menuPageEdit.Size = New System.Drawing.Size(141, 48)
        '
        'pageCopyDetails
        '
        Me.pageCopyDetails.Name = "pageCopyDetails"
        Me.pageCopyDetails.Size = New System.Drawing.Size(140, 22)
        Me.pageCopyDetails.Text = "Copy Details"
        '
        'pagePasteDetails
        '
        Me.pagePasteDetails.Enabled = False
        Me.pagePasteDetails.Name = "pagePasteDetails"
        Me.pagePasteDetails.Size = New System.Drawing.Size(140, 22)
        Me.pagePasteDetails.Text = "Paste"
        '
        'menuButtonSettings
        '
        Me.menuButtonSettings.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyDetailsToolStripMenuItem, Me.PasteDetailsToolStripMenuItem, Me.ClearButtonToolStripMenuItem})
        Me.menuButtonSettings.Name = "menuButtonSettings"
        Me.menuButtonSettings.Size = New System.Drawing.Size(141, 70)
        '
        'CopyDetailsToolStripMenuItem
        '
        Me.CopyDetailsToolStripMenuItem.Name = "CopyDetailsToolStripMenuItem"
        Me.CopyDetailsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CopyDetailsToolStripMenuItem.Text = "Copy details"
        '
        'PasteDetailsToolStripMenuItem
        '
        Me.PasteDetailsToolStripMenuItem.Enabled = False
        Me.PasteDetailsToolStripMenuItem.Name = "PasteDetailsToolStripMenuItem"
        Me.PasteDetailsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PasteDetailsToolStripMenuItem.Text = "Paste details"
        '
        'ClearButtonToolStripMenuItem
        '
        Me.ClearButtonToolStripMenuItem.Name = "ClearButtonToolStripMenuItem"
        Me.ClearButtonToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ClearButtonToolStripMenuItem.Text = "Clear Button"
        '
        'SubMenuTableAdapter
        '
        Me.SubMenuTableAdapter.ClearBeforeFill = True
        '
        'menuButtonSubSettings
        '
        Me.menuButtonSubSettings.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ClearToolStripMenuItem})
        Me.menuButtonSubSettings.Name = "menuButtonSettings"
        Me.menuButtonSubSettings.Size = New System.Drawing.Size(140, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem1.Text = "Copy details"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem2.Text = "Paste details"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Image Files|*.jpg|All files|*.*"
        '
        'ucMenuSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel11)
        Me.Name = "ucMenuSetup"
        Me.Size = New System.Drawing.Size(1228, 776)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabGridSetup.ResumeLayout(False)
        Me.C1DockingTabGridSetup.PerformLayout()
        CType(Me.txtPageColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageRow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMenuColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMenuRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.C1DockingTabMenu.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.C1DockingTabSubMain.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.C1DockingTabSubMewnuSetup.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.C1DockingTabAddApt.ResumeLayout(False)
        Me.C1DockingTabAddApt.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupSubeMenu.ResumeLayout(False)
        Me.GroupSubeMenu.PerformLayout()
        CType(Me.txtSub4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSub3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSub2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSub1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.menuPageEdit.ResumeLayout(False)
        Me.menuButtonSettings.ResumeLayout(False)
        Me.menuButtonSubSettings.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
