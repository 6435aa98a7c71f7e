<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUsers
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUsers))
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrUsers = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.InputButton3 = New C1.Win.C1InputPanel.InputButton()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblIDNumber = New C1.Win.C1InputPanel.InputLabel()
        Me.numIDNumber = New C1.Win.C1InputPanel.InputNumericBox()
        Me.InputLabel2 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox2 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblName = New C1.Win.C1InputPanel.InputLabel()
        Me.txtName = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPassword = New C1.Win.C1InputPanel.InputLabel()
        Me.txtPassword = New C1.Win.C1InputPanel.InputTextBox()
        Me.chkUpdatePassword = New C1.Win.C1InputPanel.InputCheckBox()
        Me.InputLabel3 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox3 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblLevel = New C1.Win.C1InputPanel.InputLabel()
        Me.txtLevel = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputLabel4 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox4 = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblAdress = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAdress = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblTelephone_Number = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTelephone_Number = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblDate_of_Birth = New C1.Win.C1InputPanel.InputLabel()
        Me.dtpDate_of_Birth = New C1.Win.C1InputPanel.InputDatePicker()
        Me.lblDate_Hired = New C1.Win.C1InputPanel.InputLabel()
        Me.dtpDate_Hired = New C1.Win.C1InputPanel.InputDatePicker()
        Me.lblRemarks = New C1.Win.C1InputPanel.InputLabel()
        Me.txtRemarks = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblCloseShiftDate = New C1.Win.C1InputPanel.InputLabel()
        Me.dtpCloseShiftDate = New C1.Win.C1InputPanel.InputDatePicker()
        Me.lblPaswordDate = New C1.Win.C1InputPanel.InputLabel()
        Me.dtpPaswordDate = New C1.Win.C1InputPanel.InputDatePicker()
        Me.lblAttemptLogin = New C1.Win.C1InputPanel.InputLabel()
        Me.txtAttemptLogin = New C1.Win.C1InputPanel.InputTextBox()
        Me.chkLocked = New C1.Win.C1InputPanel.InputCheckBox()
        Me.lbllockedDateTime = New C1.Win.C1InputPanel.InputLabel()
        Me.dtplockedDateTime = New C1.Win.C1InputPanel.InputDatePicker()
        Me.InputCheckBox1 = New C1.Win.C1InputPanel.InputCheckBox()
        Me.chkLoggedIn = New C1.Win.C1InputPanel.InputCheckBox()
        Me.lblTerminal = New C1.Win.C1InputPanel.InputLabel()
        Me.txtTerminal = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputLabel1 = New C1.Win.C1InputPanel.InputLabel()
        Me.InputTextBox1 = New C1.Win.C1InputPanel.InputTextBox()
        Me.cmdupdate = New C1.Win.C1InputPanel.InputButton()
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton()
        Me.InputButton2 = New C1.Win.C1InputPanel.InputButton()
        Me.UsersTableAdapter = New CalneLix.POSDataSetTableAdapters.UsersTableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MetroNavigation1 = New MetroButtonsMoe.MetroNavigation()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.UsersBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrUsers)
        Me.C1InputPanel1.Items.Add(Me.InputButton3)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblIDNumber)
        Me.C1InputPanel1.Items.Add(Me.numIDNumber)
        Me.C1InputPanel1.Items.Add(Me.InputLabel2)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox2)
        Me.C1InputPanel1.Items.Add(Me.lblName)
        Me.C1InputPanel1.Items.Add(Me.txtName)
        Me.C1InputPanel1.Items.Add(Me.lblPassword)
        Me.C1InputPanel1.Items.Add(Me.txtPassword)
        Me.C1InputPanel1.Items.Add(Me.chkUpdatePassword)
        Me.C1InputPanel1.Items.Add(Me.InputLabel3)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox3)
        Me.C1InputPanel1.Items.Add(Me.lblLevel)
        Me.C1InputPanel1.Items.Add(Me.txtLevel)
        Me.C1InputPanel1.Items.Add(Me.InputLabel4)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox4)
        Me.C1InputPanel1.Items.Add(Me.lblAdress)
        Me.C1InputPanel1.Items.Add(Me.txtAdress)
        Me.C1InputPanel1.Items.Add(Me.lblTelephone_Number)
        Me.C1InputPanel1.Items.Add(Me.txtTelephone_Number)
        Me.C1InputPanel1.Items.Add(Me.lblDate_of_Birth)
        Me.C1InputPanel1.Items.Add(Me.dtpDate_of_Birth)
        Me.C1InputPanel1.Items.Add(Me.lblDate_Hired)
        Me.C1InputPanel1.Items.Add(Me.dtpDate_Hired)
        Me.C1InputPanel1.Items.Add(Me.lblRemarks)
        Me.C1InputPanel1.Items.Add(Me.txtRemarks)
        Me.C1InputPanel1.Items.Add(Me.lblCloseShiftDate)
        Me.C1InputPanel1.Items.Add(Me.dtpCloseShiftDate)
        Me.C1InputPanel1.Items.Add(Me.lblPaswordDate)
        Me.C1InputPanel1.Items.Add(Me.dtpPaswordDate)
        Me.C1InputPanel1.Items.Add(Me.lblAttemptLogin)
        Me.C1InputPanel1.Items.Add(Me.txtAttemptLogin)
        Me.C1InputPanel1.Items.Add(Me.chkLocked)
        Me.C1InputPanel1.Items.Add(Me.lbllockedDateTime)
        Me.C1InputPanel1.Items.Add(Me.dtplockedDateTime)
        Me.C1InputPanel1.Items.Add(Me.InputCheckBox1)
        Me.C1InputPanel1.Items.Add(Me.chkLoggedIn)
        Me.C1InputPanel1.Items.Add(Me.lblTerminal)
        Me.C1InputPanel1.Items.Add(Me.txtTerminal)
        Me.C1InputPanel1.Items.Add(Me.InputLabel1)
        Me.C1InputPanel1.Items.Add(Me.InputTextBox1)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 53)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(594, 607)
        Me.C1InputPanel1.TabIndex = 2
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Office2010Silver
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrUsers
        '
        Me.hdrUsers.Name = "hdrUsers"
        Me.hdrUsers.Text = "&Users"
        '
        'InputButton3
        '
        Me.InputButton3.Height = 30
        Me.InputButton3.Name = "InputButton3"
        Me.InputButton3.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputButton3.Text = "Unlock"
        Me.InputButton3.Width = 88
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblIDNumber
        '
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Text = "&IDNumber:"
        Me.lblIDNumber.Width = 99
        '
        'numIDNumber
        '
        Me.numIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "IDNumber", True))
        Me.numIDNumber.Format = "0"
        Me.numIDNumber.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDNumber.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDNumber.Name = "numIDNumber"
        Me.numIDNumber.ReadOnly = True
        '
        'InputLabel2
        '
        Me.InputLabel2.Name = "InputLabel2"
        Me.InputLabel2.Text = "&Name:"
        Me.InputLabel2.Width = 99
        '
        'InputTextBox2
        '
        Me.InputTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Name", True))
        Me.InputTextBox2.Name = "InputTextBox2"
        Me.InputTextBox2.Width = 200
        '
        'lblName
        '
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "&Last Name:"
        Me.lblName.Width = 99
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "LastName", True))
        Me.txtName.Name = "txtName"
        Me.txtName.Width = 200
        '
        'lblPassword
        '
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Text = "&Password:"
        Me.lblPassword.Width = 99
        '
        'txtPassword
        '
        Me.txtPassword.Break = C1.Win.C1InputPanel.BreakType.None
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Password", True))
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Width = 200
        '
        'chkUpdatePassword
        '
        Me.chkUpdatePassword.Name = "chkUpdatePassword"
        Me.chkUpdatePassword.Text = " Change Password"
        '
        'InputLabel3
        '
        Me.InputLabel3.Name = "InputLabel3"
        Me.InputLabel3.Text = "&Pin:"
        Me.InputLabel3.Width = 99
        '
        'InputTextBox3
        '
        Me.InputTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "PIN", True))
        Me.InputTextBox3.Name = "InputTextBox3"
        Me.InputTextBox3.Width = 200
        '
        'lblLevel
        '
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Text = "&Level:"
        Me.lblLevel.Width = 99
        '
        'txtLevel
        '
        Me.txtLevel.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Level", True))
        Me.txtLevel.Name = "txtLevel"
        Me.txtLevel.Width = 47
        '
        'InputLabel4
        '
        Me.InputLabel4.Name = "InputLabel4"
        Me.InputLabel4.Text = "&Pay Rate:"
        Me.InputLabel4.Width = 99
        '
        'InputTextBox4
        '
        Me.InputTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "PayRate", True))
        Me.InputTextBox4.Name = "InputTextBox4"
        Me.InputTextBox4.Width = 200
        '
        'lblAdress
        '
        Me.lblAdress.Name = "lblAdress"
        Me.lblAdress.Text = "&Address:"
        Me.lblAdress.Width = 99
        '
        'txtAdress
        '
        Me.txtAdress.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Adress", True))
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Width = 200
        '
        'lblTelephone_Number
        '
        Me.lblTelephone_Number.Name = "lblTelephone_Number"
        Me.lblTelephone_Number.Text = "&Telephone Number:"
        Me.lblTelephone_Number.Width = 99
        '
        'txtTelephone_Number
        '
        Me.txtTelephone_Number.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Telephone Number", True))
        Me.txtTelephone_Number.Name = "txtTelephone_Number"
        Me.txtTelephone_Number.Width = 200
        '
        'lblDate_of_Birth
        '
        Me.lblDate_of_Birth.Name = "lblDate_of_Birth"
        Me.lblDate_of_Birth.Text = "&Date of Birth:"
        Me.lblDate_of_Birth.Width = 99
        '
        'dtpDate_of_Birth
        '
        Me.dtpDate_of_Birth.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Date of Birth", True))
        Me.dtpDate_of_Birth.Name = "dtpDate_of_Birth"
        '
        'lblDate_Hired
        '
        Me.lblDate_Hired.Name = "lblDate_Hired"
        Me.lblDate_Hired.Text = "Date &Hired:"
        Me.lblDate_Hired.Width = 99
        '
        'dtpDate_Hired
        '
        Me.dtpDate_Hired.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Date Hired", True))
        Me.dtpDate_Hired.Name = "dtpDate_Hired"
        '
        'lblRemarks
        '
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Text = "&Remarks:"
        Me.lblRemarks.Width = 99
        '
        'txtRemarks
        '
        Me.txtRemarks.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Remarks", True))
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Width = 200
        '
        'lblCloseShiftDate
        '
        Me.lblCloseShiftDate.Name = "lblCloseShiftDate"
        Me.lblCloseShiftDate.Text = "&Close Shift Date:"
        Me.lblCloseShiftDate.Width = 99
        '
        'dtpCloseShiftDate
        '
        Me.dtpCloseShiftDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "CloseShiftDate", True))
        Me.dtpCloseShiftDate.Name = "dtpCloseShiftDate"
        '
        'lblPaswordDate
        '
        Me.lblPaswordDate.Name = "lblPaswordDate"
        Me.lblPaswordDate.Text = "Pa&sword Date:"
        Me.lblPaswordDate.Width = 99
        '
        'dtpPaswordDate
        '
        Me.dtpPaswordDate.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "PaswordDate", True))
        Me.dtpPaswordDate.Name = "dtpPaswordDate"
        '
        'lblAttemptLogin
        '
        Me.lblAttemptLogin.Name = "lblAttemptLogin"
        Me.lblAttemptLogin.Text = "Att&empt Login:"
        Me.lblAttemptLogin.Width = 99
        '
        'txtAttemptLogin
        '
        Me.txtAttemptLogin.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "AttemptLogin", True))
        Me.txtAttemptLogin.Name = "txtAttemptLogin"
        Me.txtAttemptLogin.Width = 200
        '
        'chkLocked
        '
        Me.chkLocked.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Locked", True))
        Me.chkLocked.Name = "chkLocked"
        Me.chkLocked.Text = "L&ocked"
        '
        'lbllockedDateTime
        '
        Me.lbllockedDateTime.Name = "lbllockedDateTime"
        Me.lbllockedDateTime.Text = "loc&ked Date Time:"
        Me.lbllockedDateTime.Width = 99
        '
        'dtplockedDateTime
        '
        Me.dtplockedDateTime.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "lockedDateTime", True))
        Me.dtplockedDateTime.Name = "dtplockedDateTime"
        '
        'InputCheckBox1
        '
        Me.InputCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Terminated", True))
        Me.InputCheckBox1.Name = "InputCheckBox1"
        Me.InputCheckBox1.Text = "Terminated"
        '
        'chkLoggedIn
        '
        Me.chkLoggedIn.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "LoggedIn", True))
        Me.chkLoggedIn.Name = "chkLoggedIn"
        Me.chkLoggedIn.Text = "Lo&gged In"
        '
        'lblTerminal
        '
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Text = "Ter&minal:"
        Me.lblTerminal.Width = 99
        '
        'txtTerminal
        '
        Me.txtTerminal.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "Terminal", True))
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.Width = 200
        '
        'InputLabel1
        '
        Me.InputLabel1.Name = "InputLabel1"
        Me.InputLabel1.Text = "Manager Card:"
        Me.InputLabel1.Width = 99
        '
        'InputTextBox1
        '
        Me.InputTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.UsersBindingSource, "ManagerCard", True))
        Me.InputTextBox1.Name = "InputTextBox1"
        Me.InputTextBox1.Width = 200
        '
        'cmdupdate
        '
        Me.cmdupdate.Break = C1.Win.C1InputPanel.BreakType.None
        Me.cmdupdate.Image = CType(resources.GetObject("cmdupdate.Image"), System.Drawing.Image)
        Me.cmdupdate.Name = "cmdupdate"
        Me.cmdupdate.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdupdate.Text = "Update"
        Me.cmdupdate.Width = 81
        '
        'InputButton1
        '
        Me.InputButton1.Break = C1.Win.C1InputPanel.BreakType.None
        Me.InputButton1.Image = CType(resources.GetObject("InputButton1.Image"), System.Drawing.Image)
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputButton1.Text = "Update"
        Me.InputButton1.Width = 81
        '
        'InputButton2
        '
        Me.InputButton2.Break = C1.Win.C1InputPanel.BreakType.None
        Me.InputButton2.Image = CType(resources.GetObject("InputButton2.Image"), System.Drawing.Image)
        Me.InputButton2.Name = "InputButton2"
        Me.InputButton2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputButton2.Text = "Update"
        Me.InputButton2.Width = 81
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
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
        Me.Panel9.Size = New System.Drawing.Size(1193, 93)
        Me.Panel9.TabIndex = 15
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
        Me.Label49.Size = New System.Drawing.Size(101, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Users"
        '
        'GridHistory
        '
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.UsersBindingSource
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
        Me.GridHistory.Size = New System.Drawing.Size(595, 660)
        Me.GridHistory.TabIndex = 16
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 93)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.C1InputPanel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MetroNavigation1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GridHistory)
        Me.SplitContainer1.Size = New System.Drawing.Size(1193, 660)
        Me.SplitContainer1.SplitterDistance = 594
        Me.SplitContainer1.TabIndex = 17
        '
        'MetroNavigation1
        '
        Me.MetroNavigation1.BackColor = System.Drawing.Color.White
        Me.MetroNavigation1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroNavigation1.Location = New System.Drawing.Point(0, 0)
        Me.MetroNavigation1.Name = "MetroNavigation1"
        Me.MetroNavigation1.Size = New System.Drawing.Size(594, 53)
        Me.MetroNavigation1.TabIndex = 3
        '
        'ucUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucUsers"
        Me.Size = New System.Drawing.Size(1193, 753)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents cmdupdate As C1.Win.C1InputPanel.InputButton
    Friend WithEvents InputButton1 As C1.Win.C1InputPanel.InputButton
    Friend WithEvents InputButton2 As C1.Win.C1InputPanel.InputButton
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As CalneLix.POSDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents hdrUsers As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblIDNumber As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numIDNumber As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblPassword As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtPassword As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblLevel As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtLevel As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblAdress As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtAdress As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblTelephone_Number As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTelephone_Number As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblDate_of_Birth As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpDate_of_Birth As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblDate_Hired As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpDate_Hired As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblRemarks As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtRemarks As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCloseShiftDate As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpCloseShiftDate As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblPaswordDate As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpPaswordDate As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblAttemptLogin As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtAttemptLogin As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents chkLocked As C1.Win.C1InputPanel.InputCheckBox
    Friend WithEvents lbllockedDateTime As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtplockedDateTime As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents chkLoggedIn As C1.Win.C1InputPanel.InputCheckBox
    Friend WithEvents lblTerminal As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTerminal As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents chkUpdatePassword As C1.Win.C1InputPanel.InputCheckBox
    Friend WithEvents InputButton3 As C1.Win.C1InputPanel.InputButton
    Friend WithEvents InputLabel1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputTextBox1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents InputCheckBox1 As C1.Win.C1InputPanel.InputCheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents GridHistory As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents InputLabel2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputTextBox2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents InputLabel3 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputTextBox3 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents InputLabel4 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputTextBox4 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents MetroNavigation1 As MetroButtonsMoe.MetroNavigation

End Class
