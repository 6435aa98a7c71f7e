Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSystemSetup))
        '
        'InputTextBox9
        '
        Me.InputTextBox9.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "WicPassword", True))
        Me.InputTextBox9.MaxLength = 500
        Me.InputTextBox9.Name = "InputTextBox9"
        Me.InputTextBox9.Width = 162
        '
        'InputGroupHeader4
        '
        Me.InputGroupHeader4.Name = "InputGroupHeader4"
        Me.InputGroupHeader4.Text = "Logo"
        '
        'InputButton1
        '
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Text = "Image"
        Me.InputButton1.Width = 78
        '
        'ItemImage
        '
        Me.ItemImage.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LocationInfoBindingSource, "Logo", True))
        Me.ItemImage.Height = 234
        Me.ItemImage.Image = CType(resources.GetObject("ItemImage.Image"), System.Drawing.Image)
        Me.ItemImage.Name = "ItemImage"
        Me.ItemImage.Width = 411
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 236)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 20)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "EBT Cash"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 305)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 20)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "House Account"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 20)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Gift Card"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 20)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Food Stamp"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Debit"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 20)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Check"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Credit Card"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Cash"
        '
        'cmboTermNumber
        '
        Me.cmboTermNumber.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboTermNumber.AlternatingRows = True
        Me.cmboTermNumber.AutoCompletion = True
        Me.cmboTermNumber.AutoSelect = True
        Me.cmboTermNumber.Caption = ""
        Me.cmboTermNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboTermNumber.ColumnWidth = 100
        Me.cmboTermNumber.DataSource = Me.SettingsBindingSource
        Me.cmboTermNumber.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboTermNumber.DisplayMember = "POSNumber"
        Me.cmboTermNumber.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboTermNumber.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboTermNumber.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboTermNumber.Images.Add(CType(resources.GetObject("cmboTermNumber.Images"), System.Drawing.Image))
        Me.cmboTermNumber.Location = New System.Drawing.Point(25, 136)
        Me.cmboTermNumber.MatchEntryTimeout = CType(2000, Long)
        Me.cmboTermNumber.MaxDropDownItems = CType(5, Short)
        Me.cmboTermNumber.MaxLength = 32767
        Me.cmboTermNumber.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboTermNumber.Name = "cmboTermNumber"
        Me.cmboTermNumber.RowDivider.Style = C1.Win.C1List.LineStyleEnum.[None]
        Me.cmboTermNumber.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboTermNumber.Size = New System.Drawing.Size(279, 21)
        Me.cmboTermNumber.TabIndex = 11
        Me.cmboTermNumber.Text = "C1Combo1"
        Me.cmboTermNumber.PropBag = resources.GetString("cmboTermNumber.PropBag")
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.POSDataSet
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(3, 246)
        Me.txtMessage.MaxLength = 140
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(479, 61)
        Me.txtMessage.TabIndex = 10
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(5, 195)
        Me.txtSubject.MaxLength = 20
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(479, 20)
        Me.txtSubject.TabIndex = 9
        '
        'txtSender
        '
        Me.txtSender.Location = New System.Drawing.Point(268, 144)
        Me.txtSender.MaxLength = 50
        Me.txtSender.Name = "txtSender"
        Me.txtSender.Size = New System.Drawing.Size(216, 20)
        Me.txtSender.TabIndex = 5
        '
        'cboCarrier
        '
        Me.cboCarrier.FormattingEnabled = True
        Me.cboCarrier.Location = New System.Drawing.Point(268, 68)
        Me.cboCarrier.Name = "cboCarrier"
        Me.cboCarrier.Size = New System.Drawing.Size(216, 21)
        Me.cboCarrier.TabIndex = 3
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.Location = New System.Drawing.Point(268, 41)
        Me.txtPhoneNumber.MaxLength = 10
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Size = New System.Drawing.Size(216, 20)
        Me.txtPhoneNumber.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'InputImage1
        '
        Me.InputImage1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LocationInfoBindingSource, "Logo", True))
        Me.InputImage1.Height = 197
        Me.InputImage1.Image = CType(resources.GetObject("InputImage1.Image"), System.Drawing.Image)
        Me.InputImage1.Name = "InputImage1"
        Me.InputImage1.Width = 215
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1129, 93)
        Me.Panel9.TabIndex = 9
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 45)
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
        Me.Label49.Size = New System.Drawing.Size(223, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "System Setup"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage8)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage2)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage3)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage4)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage5)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage6)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage7)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage9)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage10)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage11)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage12)
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 93)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.Size = New System.Drawing.Size(1129, 765)
        Me.MetroTabControl1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabControl1.TabIndex = 0
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.FlowLayoutPanel2)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage1.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "Register Setup"
        Me.MetroTabPage1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Controls.Add(Me.Label27)
        Me.FlowLayoutPanel2.Controls.Add(Me.GroupBox1)
        Me.FlowLayoutPanel2.Controls.Add(Me.grp)
        Me.FlowLayoutPanel2.Controls.Add(Me.GroupTouch)
        Me.FlowLayoutPanel2.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel2.TabIndex = 37
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(377, 65)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Register settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel12)
        Me.GroupBox2.Location = New System.Drawing.Point(553, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(980, 521)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "POS Settings"
        '
        'FlowLayoutPanel12
        '
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel13)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel14)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel15)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel16)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel17)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel18)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel19)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel20)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel21)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel22)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel23)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel24)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel25)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel26)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel27)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel28)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel29)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel30)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel31)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel32)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel33)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel34)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel35)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel36)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel37)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel38)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel40)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel41)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel42)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel43)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel44)
        Me.FlowLayoutPanel12.Controls.Add(Me.Panel46)
        Me.FlowLayoutPanel12.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel12.Location = New System.Drawing.Point(7, 16)
        Me.FlowLayoutPanel12.Name = "FlowLayoutPanel12"
        Me.FlowLayoutPanel12.Size = New System.Drawing.Size(759, 497)
        Me.FlowLayoutPanel12.TabIndex = 96
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.MetroLabel2)
        Me.Panel13.Controls.Add(Me.chkUseSounds)
        Me.Panel13.Location = New System.Drawing.Point(3, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(362, 20)
        Me.Panel13.TabIndex = 95
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel2.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.[Default]
        Me.MetroLabel2.TabIndex = 51
        Me.MetroLabel2.Text = "Use Sounds"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.MetroLabel1)
        Me.Panel14.Controls.Add(Me.chkLogonSale)
        Me.Panel14.Location = New System.Drawing.Point(3, 29)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(362, 20)
        Me.Panel14.TabIndex = 96
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel1.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(133, 19)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.[Default]
        Me.MetroLabel1.TabIndex = 50
        Me.MetroLabel1.Text = "Log on For Each Sale"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkLogonSale
        '
        Me.chkLogonSale.AutoSize = True
        Me.chkLogonSale.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkLogonSale.Location = New System.Drawing.Point(282, 0)
        Me.chkLogonSale.Name = "chkLogonSale"
        Me.chkLogonSale.Size = New System.Drawing.Size(80, 20)
        Me.chkLogonSale.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkLogonSale.TabIndex = 49
        Me.chkLogonSale.Text = "Off"
        Me.chkLogonSale.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkLogonSale.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.MetroLabel3)
        Me.Panel15.Controls.Add(Me.chkKeybord)
        Me.Panel15.Location = New System.Drawing.Point(3, 55)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(362, 20)
        Me.Panel15.TabIndex = 97
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel3.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(130, 19)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 52
        Me.MetroLabel3.Text = "On Screen Keyboard"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkKeybord
        '
        Me.chkKeybord.AutoSize = True
        Me.chkKeybord.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkKeybord.Location = New System.Drawing.Point(282, 0)
        Me.chkKeybord.Name = "chkKeybord"
        Me.chkKeybord.Size = New System.Drawing.Size(80, 20)
        Me.chkKeybord.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkKeybord.TabIndex = 51
        Me.chkKeybord.Text = "Off"
        Me.chkKeybord.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkKeybord.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.MetroLabel4)
        Me.Panel16.Controls.Add(Me.ChkOnscreenSolid)
        Me.Panel16.Location = New System.Drawing.Point(3, 81)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(362, 20)
        Me.Panel16.TabIndex = 98
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel4.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(163, 19)
        Me.MetroLabel4.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel4.TabIndex = 54
        Me.MetroLabel4.Text = "On Screen Keyboard Solid"
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChkOnscreenSolid
        '
        Me.ChkOnscreenSolid.AutoSize = True
        Me.ChkOnscreenSolid.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChkOnscreenSolid.Location = New System.Drawing.Point(282, 0)
        Me.ChkOnscreenSolid.Name = "ChkOnscreenSolid"
        Me.ChkOnscreenSolid.Size = New System.Drawing.Size(80, 20)
        Me.ChkOnscreenSolid.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkOnscreenSolid.TabIndex = 53
        Me.ChkOnscreenSolid.Text = "Off"
        Me.ChkOnscreenSolid.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkOnscreenSolid.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.MetroLabel5)
        Me.Panel17.Controls.Add(Me.ChkCart)
        Me.Panel17.Location = New System.Drawing.Point(3, 107)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(362, 20)
        Me.Panel17.TabIndex = 99
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel5.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel5.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(146, 19)
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel5.TabIndex = 56
        Me.MetroLabel5.Text = "Shopping Cart Enabled"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChkCart
        '
        Me.ChkCart.AutoSize = True
        Me.ChkCart.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChkCart.Location = New System.Drawing.Point(282, 0)
        Me.ChkCart.Name = "ChkCart"
        Me.ChkCart.Size = New System.Drawing.Size(80, 20)
        Me.ChkCart.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkCart.TabIndex = 55
        Me.ChkCart.Text = "Off"
        Me.ChkCart.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkCart.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.MetroLabel10)
        Me.Panel18.Controls.Add(Me.chkWarningTOBlicense)
        Me.Panel18.Location = New System.Drawing.Point(3, 133)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(362, 20)
        Me.Panel18.TabIndex = 100
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel10.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel10.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(251, 19)
        Me.MetroLabel10.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel10.TabIndex = 58
        Me.MetroLabel10.Text = "Show Warning on No TOB License on File"
        Me.MetroLabel10.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkWarningTOBlicense
        '
        Me.chkWarningTOBlicense.AutoSize = True
        Me.chkWarningTOBlicense.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkWarningTOBlicense.Location = New System.Drawing.Point(282, 0)
        Me.chkWarningTOBlicense.Name = "chkWarningTOBlicense"
        Me.chkWarningTOBlicense.Size = New System.Drawing.Size(80, 20)
        Me.chkWarningTOBlicense.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkWarningTOBlicense.TabIndex = 57
        Me.chkWarningTOBlicense.Text = "Off"
        Me.chkWarningTOBlicense.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkWarningTOBlicense.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.MetroLabel9)
        Me.Panel19.Controls.Add(Me.chknoTenderonwalkin)
        Me.Panel19.Location = New System.Drawing.Point(3, 159)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(362, 20)
        Me.Panel19.TabIndex = 101
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel9.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel9.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel9.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel9.TabIndex = 60
        Me.MetroLabel9.Text = "Do not Tender on Walkin"
        Me.MetroLabel9.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chknoTenderonwalkin
        '
        Me.chknoTenderonwalkin.AutoSize = True
        Me.chknoTenderonwalkin.Dock = System.Windows.Forms.DockStyle.Right
        Me.chknoTenderonwalkin.Location = New System.Drawing.Point(282, 0)
        Me.chknoTenderonwalkin.Name = "chknoTenderonwalkin"
        Me.chknoTenderonwalkin.Size = New System.Drawing.Size(80, 20)
        Me.chknoTenderonwalkin.Style = MetroFramework.MetroColorStyle.Silver
        Me.chknoTenderonwalkin.TabIndex = 59
        Me.chknoTenderonwalkin.Text = "Off"
        Me.chknoTenderonwalkin.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chknoTenderonwalkin.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.MetroLabel8)
        Me.Panel20.Controls.Add(Me.chkAllowZero)
        Me.Panel20.Location = New System.Drawing.Point(3, 185)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(362, 20)
        Me.Panel20.TabIndex = 102
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel8.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel8.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel8.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel8.TabIndex = 62
        Me.MetroLabel8.Text = "Allow Sales Below Zero"
        Me.MetroLabel8.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkAllowZero
        '
        Me.chkAllowZero.AutoSize = True
        Me.chkAllowZero.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkAllowZero.Location = New System.Drawing.Point(282, 0)
        Me.chkAllowZero.Name = "chkAllowZero"
        Me.chkAllowZero.Size = New System.Drawing.Size(80, 20)
        Me.chkAllowZero.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkAllowZero.TabIndex = 61
        Me.chkAllowZero.Text = "Off"
        Me.chkAllowZero.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkAllowZero.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.MetroLabel7)
        Me.Panel21.Controls.Add(Me.chkShowBelowZero)
        Me.Panel21.Location = New System.Drawing.Point(3, 211)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(362, 20)
        Me.Panel21.TabIndex = 103
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel7.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel7.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(166, 19)
        Me.MetroLabel7.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel7.TabIndex = 64
        Me.MetroLabel7.Text = "Show Below Zero Message"
        Me.MetroLabel7.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShowBelowZero
        '
        Me.chkShowBelowZero.AutoSize = True
        Me.chkShowBelowZero.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShowBelowZero.Location = New System.Drawing.Point(282, 0)
        Me.chkShowBelowZero.Name = "chkShowBelowZero"
        Me.chkShowBelowZero.Size = New System.Drawing.Size(80, 20)
        Me.chkShowBelowZero.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowBelowZero.TabIndex = 63
        Me.chkShowBelowZero.Text = "Off"
        Me.chkShowBelowZero.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowBelowZero.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.MetroLabel6)
        Me.Panel22.Controls.Add(Me.chkShiftReport)
        Me.Panel22.Location = New System.Drawing.Point(3, 237)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(362, 20)
        Me.Panel22.TabIndex = 104
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel6.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel6.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(144, 19)
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel6.TabIndex = 66
        Me.MetroLabel6.Text = "Use Shift Balance Form"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShiftReport
        '
        Me.chkShiftReport.AutoSize = True
        Me.chkShiftReport.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShiftReport.Location = New System.Drawing.Point(282, 0)
        Me.chkShiftReport.Name = "chkShiftReport"
        Me.chkShiftReport.Size = New System.Drawing.Size(80, 20)
        Me.chkShiftReport.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShiftReport.TabIndex = 65
        Me.chkShiftReport.Text = "Off"
        Me.chkShiftReport.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShiftReport.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.MetroLabel20)
        Me.Panel23.Controls.Add(Me.chkEmbedded5Digit)
        Me.Panel23.Location = New System.Drawing.Point(3, 263)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(362, 20)
        Me.Panel23.TabIndex = 105
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel20.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel20.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(165, 19)
        Me.MetroLabel20.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel20.TabIndex = 68
        Me.MetroLabel20.Text = "Deli Labels 5 Digits ###.##"
        Me.MetroLabel20.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkEmbedded5Digit
        '
        Me.chkEmbedded5Digit.AutoSize = True
        Me.chkEmbedded5Digit.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkEmbedded5Digit.Location = New System.Drawing.Point(282, 0)
        Me.chkEmbedded5Digit.Name = "chkEmbedded5Digit"
        Me.chkEmbedded5Digit.Size = New System.Drawing.Size(80, 20)
        Me.chkEmbedded5Digit.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkEmbedded5Digit.TabIndex = 67
        Me.chkEmbedded5Digit.Text = "Off"
        Me.chkEmbedded5Digit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkEmbedded5Digit.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.MetroLabel19)
        Me.Panel24.Controls.Add(Me.chkPause)
        Me.Panel24.Location = New System.Drawing.Point(3, 289)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(362, 20)
        Me.Panel24.TabIndex = 106
        '
        'MetroLabel19
        '
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel19.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel19.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(198, 19)
        Me.MetroLabel19.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel19.TabIndex = 70
        Me.MetroLabel19.Text = "Allow Manager on Station Pause"
        Me.MetroLabel19.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkPause
        '
        Me.chkPause.AutoSize = True
        Me.chkPause.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkPause.Location = New System.Drawing.Point(282, 0)
        Me.chkPause.Name = "chkPause"
        Me.chkPause.Size = New System.Drawing.Size(80, 20)
        Me.chkPause.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPause.TabIndex = 69
        Me.chkPause.Text = "Off"
        Me.chkPause.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPause.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.MetroLabel18)
        Me.Panel25.Controls.Add(Me.chkUseXreport)
        Me.Panel25.Location = New System.Drawing.Point(3, 315)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(362, 20)
        Me.Panel25.TabIndex = 107
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel18.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel18.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel18.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel18.TabIndex = 72
        Me.MetroLabel18.Text = "Use X Report"
        Me.MetroLabel18.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseXreport
        '
        Me.chkUseXreport.AutoSize = True
        Me.chkUseXreport.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseXreport.Location = New System.Drawing.Point(282, 0)
        Me.chkUseXreport.Name = "chkUseXreport"
        Me.chkUseXreport.Size = New System.Drawing.Size(80, 20)
        Me.chkUseXreport.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseXreport.TabIndex = 71
        Me.chkUseXreport.Text = "Off"
        Me.chkUseXreport.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseXreport.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.MetroLabel17)
        Me.Panel26.Controls.Add(Me.chkSearchForInvoice)
        Me.Panel26.Location = New System.Drawing.Point(3, 341)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(362, 20)
        Me.Panel26.TabIndex = 108
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel17.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel17.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(138, 19)
        Me.MetroLabel17.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel17.TabIndex = 74
        Me.MetroLabel17.Text = "Use Search for Invoice"
        Me.MetroLabel17.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkSearchForInvoice
        '
        Me.chkSearchForInvoice.AutoSize = True
        Me.chkSearchForInvoice.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkSearchForInvoice.Location = New System.Drawing.Point(282, 0)
        Me.chkSearchForInvoice.Name = "chkSearchForInvoice"
        Me.chkSearchForInvoice.Size = New System.Drawing.Size(80, 20)
        Me.chkSearchForInvoice.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkSearchForInvoice.TabIndex = 73
        Me.chkSearchForInvoice.Text = "Off"
        Me.chkSearchForInvoice.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkSearchForInvoice.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.MetroLabel16)
        Me.Panel27.Controls.Add(Me.chkUsePause)
        Me.Panel27.Location = New System.Drawing.Point(3, 367)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(362, 20)
        Me.Panel27.TabIndex = 109
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel16.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel16.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(130, 19)
        Me.MetroLabel16.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel16.TabIndex = 76
        Me.MetroLabel16.Text = "Pause Station on Idle"
    End Sub

End Class
