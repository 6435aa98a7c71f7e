Partial Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServiceDept))
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Radio", "Google", "Bing", "Yahoo", "Yelp", "Friend", "Another Customer", "Bakersfield Californian", "Newspaper", "Craigslist", "Walkin", "RadioShak", "OfficeMax"})
        Me.ComboBox1.Location = New System.Drawing.Point(3, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(371, 41)
        Me.ComboBox1.TabIndex = 173
        Me.ComboBox1.Text = "Select Item..."
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 4)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(250, 25)
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel1.TabIndex = 172
        Me.MetroLabel1.Text = "How did you hear about us?"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel1.UseStyleColors = True
        '
        'C1DockingTabSlideNewCustomer
        '
        Me.C1DockingTabSlideNewCustomer.BackColor = System.Drawing.Color.White
        Me.C1DockingTabSlideNewCustomer.Controls.Add(Me.PanelEx2)
        Me.C1DockingTabSlideNewCustomer.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabSlideNewCustomer.Name = "C1DockingTabSlideNewCustomer"
        Me.C1DockingTabSlideNewCustomer.Size = New System.Drawing.Size(392, 428)
        Me.C1DockingTabSlideNewCustomer.TabIndex = 2
        Me.C1DockingTabSlideNewCustomer.Text = "Add Customer"
        '
        'PanelEx2
        '
        Me.PanelEx2.AutoScroll = True
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.PanelEx2.Controls.Add(Me.Label39)
        Me.PanelEx2.Controls.Add(Me.txtAddState)
        Me.PanelEx2.Controls.Add(Me.cmdAddSave)
        Me.PanelEx2.Controls.Add(Me.Label37)
        Me.PanelEx2.Controls.Add(Me.Label36)
        Me.PanelEx2.Controls.Add(Me.txtAddAddress)
        Me.PanelEx2.Controls.Add(Me.Label35)
        Me.PanelEx2.Controls.Add(Me.txtAddCity)
        Me.PanelEx2.Controls.Add(Me.txtAddZip)
        Me.PanelEx2.Controls.Add(Me.Label34)
        Me.PanelEx2.Controls.Add(Me.txtAddCompanyName)
        Me.PanelEx2.Controls.Add(Me.Label29)
        Me.PanelEx2.Controls.Add(Me.txtAddLastName)
        Me.PanelEx2.Controls.Add(Me.txtADDPhone)
        Me.PanelEx2.Controls.Add(Me.Label28)
        Me.PanelEx2.Controls.Add(Me.Label33)
        Me.PanelEx2.Controls.Add(Me.txtAddFirstName)
        Me.PanelEx2.Controls.Add(Me.MetroLabel2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(392, 428)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 182
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label39.Location = New System.Drawing.Point(306, 242)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 192
        Me.Label39.Text = "State:"
        '
        'txtAddState
        '
        Me.txtAddState.AutoSelectAll = True
        Me.txtAddState.BackColor = System.Drawing.Color.White
        Me.txtAddState.Border.BorderBottomWidth = 2
        Me.txtAddState.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddState.Border.BorderLeftWidth = 2
        Me.txtAddState.Border.BorderRightWidth = 2
        Me.txtAddState.Border.BorderTopWidth = 2
        Me.txtAddState.Border.Class = "TextBoxBorder"
        Me.txtAddState.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddState.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddState.FocusHighlightEnabled = True
        Me.txtAddState.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddState.ForeColor = System.Drawing.Color.Black
        Me.txtAddState.Location = New System.Drawing.Point(308, 260)
        Me.txtAddState.Name = "txtAddState"
        Me.txtAddState.Size = New System.Drawing.Size(58, 31)
        Me.txtAddState.TabIndex = 190
        '
        'cmdAddSave
        '
        Me.cmdAddSave.AutoSize = True
        Me.cmdAddSave.Highlight = True
        Me.cmdAddSave.Location = New System.Drawing.Point(8, 368)
        Me.cmdAddSave.Name = "cmdAddSave"
        Me.cmdAddSave.Size = New System.Drawing.Size(153, 33)
        Me.cmdAddSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAddSave.TabIndex = 179
        Me.cmdAddSave.Text = "Save"
        Me.cmdAddSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label37.Location = New System.Drawing.Point(5, 302)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 15)
        Me.Label37.TabIndex = 189
        Me.Label37.Text = "Phone #"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label36.Location = New System.Drawing.Point(5, 190)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 15)
        Me.Label36.TabIndex = 188
        Me.Label36.Text = "Address:"
        '
        'txtAddAddress
        '
        Me.txtAddAddress.AutoSelectAll = True
        Me.txtAddAddress.BackColor = System.Drawing.Color.White
        Me.txtAddAddress.Border.BorderBottomWidth = 2
        Me.txtAddAddress.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddAddress.Border.BorderLeftWidth = 2
        Me.txtAddAddress.Border.BorderRightWidth = 2
        Me.txtAddAddress.Border.BorderTopWidth = 2
        Me.txtAddAddress.Border.Class = "TextBoxBorder"
        Me.txtAddAddress.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddAddress.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddAddress.FocusHighlightEnabled = True
        Me.txtAddAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddAddress.ForeColor = System.Drawing.Color.Black
        Me.txtAddAddress.Location = New System.Drawing.Point(5, 208)
        Me.txtAddAddress.Name = "txtAddAddress"
        Me.txtAddAddress.Size = New System.Drawing.Size(364, 31)
        Me.txtAddAddress.TabIndex = 176
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label35.Location = New System.Drawing.Point(108, 243)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 15)
        Me.Label35.TabIndex = 186
        Me.Label35.Text = "City:"
        '
        'txtAddCity
        '
        Me.txtAddCity.AutoSelectAll = True
        Me.txtAddCity.BackColor = System.Drawing.Color.White
        Me.txtAddCity.Border.BorderBottomWidth = 2
        Me.txtAddCity.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddCity.Border.BorderLeftWidth = 2
        Me.txtAddCity.Border.BorderRightWidth = 2
        Me.txtAddCity.Border.BorderTopWidth = 2
        Me.txtAddCity.Border.Class = "TextBoxBorder"
        Me.txtAddCity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddCity.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddCity.FocusHighlightEnabled = True
        Me.txtAddCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddCity.ForeColor = System.Drawing.Color.Black
        Me.txtAddCity.Location = New System.Drawing.Point(106, 261)
        Me.txtAddCity.Name = "txtAddCity"
        Me.txtAddCity.Size = New System.Drawing.Size(196, 31)
        Me.txtAddCity.TabIndex = 180
        '
        'txtAddZip
        '
        Me.txtAddZip.AsciiOnly = True
        Me.txtAddZip.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderBottomWidth = 2
        Me.txtAddZip.BackgroundStyle.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddZip.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderLeftWidth = 2
        Me.txtAddZip.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtAddZip.BackgroundStyle.BorderTopWidth = 2
        Me.txtAddZip.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtAddZip.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddZip.BeepOnError = True
        Me.txtAddZip.ButtonCustom.Image = My.Resources.Resources.clear
        Me.txtAddZip.FocusHighlightEnabled = True
        Me.txtAddZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddZip.Location = New System.Drawing.Point(5, 261)
        Me.txtAddZip.Mask = "00000"
        Me.txtAddZip.Name = "txtAddZip"
        Me.txtAddZip.Size = New System.Drawing.Size(95, 30)
        Me.txtAddZip.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtAddZip.TabIndex = 177
        Me.txtAddZip.Text = ""
        Me.txtAddZip.ValidatingType = GetType(Integer)
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label34.Location = New System.Drawing.Point(5, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 15)
        Me.Label34.TabIndex = 183
        Me.Label34.Text = "Company Name:"
        '
        'txtAddCompanyName
        '
        Me.txtAddCompanyName.AutoSelectAll = True
        Me.txtAddCompanyName.BackColor = System.Drawing.Color.White
        Me.txtAddCompanyName.Border.BorderBottomWidth = 2
        Me.txtAddCompanyName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddCompanyName.Border.BorderLeftWidth = 2
        Me.txtAddCompanyName.Border.BorderRightWidth = 2
        Me.txtAddCompanyName.Border.BorderTopWidth = 2
        Me.txtAddCompanyName.Border.Class = "TextBoxBorder"
        Me.txtAddCompanyName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddCompanyName.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddCompanyName.FocusHighlightEnabled = True
        Me.txtAddCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtAddCompanyName.Location = New System.Drawing.Point(5, 154)
        Me.txtAddCompanyName.Name = "txtAddCompanyName"
        Me.txtAddCompanyName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddCompanyName.TabIndex = 175
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label29.Location = New System.Drawing.Point(5, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 15)
        Me.Label29.TabIndex = 181
        Me.Label29.Text = "Last Name:"
        '
        'txtAddLastName
        '
        Me.txtAddLastName.AutoSelectAll = True
        Me.txtAddLastName.BackColor = System.Drawing.Color.White
        Me.txtAddLastName.Border.BorderBottomWidth = 2
        Me.txtAddLastName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddLastName.Border.BorderLeftWidth = 2
        Me.txtAddLastName.Border.BorderRightWidth = 2
        Me.txtAddLastName.Border.BorderTopWidth = 2
        Me.txtAddLastName.Border.Class = "TextBoxBorder"
        Me.txtAddLastName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddLastName.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddLastName.FocusHighlightEnabled = True
        Me.txtAddLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddLastName.ForeColor = System.Drawing.Color.Black
        Me.txtAddLastName.Location = New System.Drawing.Point(5, 102)
        Me.txtAddLastName.Name = "txtAddLastName"
        Me.txtAddLastName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddLastName.TabIndex = 174
        '
        'txtADDPhone
        '
        Me.txtADDPhone.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderBottomWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtADDPhone.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderLeftWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderRightWidth = 2
        Me.txtADDPhone.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.txtADDPhone.BackgroundStyle.BorderTopWidth = 2
        Me.txtADDPhone.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtADDPhone.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADDPhone.ButtonCustom.Image = My.Resources.Resources.clear
        Me.txtADDPhone.FocusHighlightEnabled = True
        Me.txtADDPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADDPhone.Location = New System.Drawing.Point(5, 321)
        Me.txtADDPhone.Mask = "(999) 000-0000"
        Me.txtADDPhone.Name = "txtADDPhone"
        Me.txtADDPhone.Size = New System.Drawing.Size(361, 30)
        Me.txtADDPhone.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtADDPhone.TabIndex = 178
        Me.txtADDPhone.Text = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label28.Location = New System.Drawing.Point(5, 243)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 15)
        Me.Label28.TabIndex = 178
        Me.Label28.Text = "Zip Code"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label33.Location = New System.Drawing.Point(5, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 15)
        Me.Label33.TabIndex = 174
        Me.Label33.Text = "First Name:"
        '
        'txtAddFirstName
        '
        Me.txtAddFirstName.AutoSelectAll = True
        Me.txtAddFirstName.BackColor = System.Drawing.Color.White
        Me.txtAddFirstName.Border.BorderBottomWidth = 2
        Me.txtAddFirstName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAddFirstName.Border.BorderLeftWidth = 2
        Me.txtAddFirstName.Border.BorderRightWidth = 2
        Me.txtAddFirstName.Border.BorderTopWidth = 2
        Me.txtAddFirstName.Border.Class = "TextBoxBorder"
        Me.txtAddFirstName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAddFirstName.DisabledBackColor = System.Drawing.Color.White
        Me.txtAddFirstName.FocusHighlightEnabled = True
        Me.txtAddFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAddFirstName.ForeColor = System.Drawing.Color.Black
        Me.txtAddFirstName.Location = New System.Drawing.Point(5, 53)
        Me.txtAddFirstName.Name = "txtAddFirstName"
        Me.txtAddFirstName.Size = New System.Drawing.Size(364, 31)
        Me.txtAddFirstName.TabIndex = 173
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Location = New System.Drawing.Point(5, 7)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(133, 25)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel2.TabIndex = 172
        Me.MetroLabel2.Text = "Add Customer"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel2.UseStyleColors = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel18.Controls.Add(Me.cmdSignInBack)
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.ForeColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(394, 93)
        Me.Panel18.TabIndex = 10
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
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(68, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 46)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Return"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Panel15.Controls.Add(Me.UserControl11)
        Me.Panel15.Controls.Add(Me.Label49)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.ForeColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1513, 93)
        Me.Panel15.TabIndex = 15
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
        Me.Label49.Size = New System.Drawing.Size(316, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Service Department"
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1513, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab2)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab4)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab3)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab6)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab7)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab5)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTab8)
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2013
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.Win7Look = True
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
        'RibbonTab1
        '
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup1)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup21)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup2)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup22)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup221)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup2217)
        Me.RibbonTab1.Groups.Add(Me.RibbonGroup22171)
        Me.RibbonTab1.Name = "RibbonTab1"
        Me.RibbonTab1.Text = "Service Dept Main"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdNewServiceTicketMain)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "New Edit"
        '
        'cmdNewServiceTicketMain
        '
        Me.cmdNewServiceTicketMain.LargeImage = My.Resources.Resources.Add_New
        Me.cmdNewServiceTicketMain.Name = "cmdNewServiceTicketMain"
        Me.cmdNewServiceTicketMain.SmallImage = CType(resources.GetObject("cmdNewServiceTicketMain.SmallImage"), System.Drawing.Image)
        Me.cmdNewServiceTicketMain.Text = "Create  New Service Ticket"
        '
        'RibbonGroup21
        '
        Me.RibbonGroup21.Items.Add(Me.cmdVewClosedTickets)
        Me.RibbonGroup21.Name = "RibbonGroup21"
        Me.RibbonGroup21.Text = "Older"
        '
        'cmdVewClosedTickets
        '
        Me.cmdVewClosedTickets.LargeImage = My.Resources.Resources.Item_New
        Me.cmdVewClosedTickets.Name = "cmdVewClosedTickets"
        Me.cmdVewClosedTickets.SmallImage = CType(resources.GetObject("cmdVewClosedTickets.SmallImage"), System.Drawing.Image)
        Me.cmdVewClosedTickets.Text = "View Closed Service Tickets"
        '
        'RibbonGroup2
        '
        Me.RibbonGroup2.Items.Add(Me.cmdNewDiagCode)
        Me.RibbonGroup2.Name = "RibbonGroup2"
        Me.RibbonGroup2.Text = "New Diag Code"
        '
        'cmdNewDiagCode
        '
        Me.cmdNewDiagCode.LargeImage = My.Resources.Resources.gear
        Me.cmdNewDiagCode.Name = "cmdNewDiagCode"
        Me.cmdNewDiagCode.SmallImage = CType(resources.GetObject("cmdNewDiagCode.SmallImage"), System.Drawing.Image)
        Me.cmdNewDiagCode.Text = "New Diagnostic Code"
        '
        'RibbonGroup22
        '
        Me.RibbonGroup22.Items.Add(Me.cmdCloseTicket1)
        Me.RibbonGroup22.Name = "RibbonGroup22"
        Me.RibbonGroup22.Text = "Older"
        '
        'cmdCloseTicket1
        '
        Me.cmdCloseTicket1.LargeImage = My.Resources.Resources.Save
        Me.cmdCloseTicket1.Name = "cmdCloseTicket1"
        Me.cmdCloseTicket1.SmallImage = CType(resources.GetObject("cmdCloseTicket1.SmallImage"), System.Drawing.Image)
        Me.cmdCloseTicket1.Text = "Check Out Close Ticket"
        '
        'RibbonGroup221
        '
        Me.RibbonGroup221.Items.Add(Me.cmdPrint1)
        Me.RibbonGroup221.Name = "RibbonGroup221"
        Me.RibbonGroup221.Text = "Print Service Order"
        '
        'cmdPrint1
        '
        Me.cmdPrint1.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint1.Name = "cmdPrint1"
        Me.cmdPrint1.SmallImage = CType(resources.GetObject("cmdPrint1.SmallImage"), System.Drawing.Image)
        Me.cmdPrint1.Text = "Print Service Order"
        '
        'RibbonGroup2217
        '
        Me.RibbonGroup2217.Items.Add(Me.cmdPrint17)
        Me.RibbonGroup2217.Name = "RibbonGroup2217"
        Me.RibbonGroup2217.Text = "Print Preview"
        '
        'cmdPrint17
        '
        Me.cmdPrint17.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint17.Name = "cmdPrint17"
        Me.cmdPrint17.SmallImage = CType(resources.GetObject("cmdPrint17.SmallImage"), System.Drawing.Image)
        Me.cmdPrint17.Text = "Preview Service Order"
        '
        'RibbonGroup22171
        '
        Me.RibbonGroup22171.Items.Add(Me.cmdcompleteticket)
        Me.RibbonGroup22171.Name = "RibbonGroup22171"
        Me.RibbonGroup22171.Text = "Close Service Order"
        '
        'cmdcompleteticket
        '
        Me.cmdcompleteticket.LargeImage = CType(resources.GetObject("cmdcompleteticket.LargeImage"), System.Drawing.Image)
        Me.cmdcompleteticket.Name = "cmdcompleteticket"
        Me.cmdcompleteticket.SmallImage = CType(resources.GetObject("cmdcompleteticket.SmallImage"), System.Drawing.Image)
        Me.cmdcompleteticket.Text = "Complete Ticket"
        '
        'RibbonTab2
        '
        Me.RibbonTab2.Groups.Add(Me.RibbonGroup3)
        Me.RibbonTab2.Groups.Add(Me.RibbonGroup4)
        Me.RibbonTab2.Groups.Add(Me.RibbonGroup2211)
        Me.RibbonTab2.Name = "RibbonTab2"
        Me.RibbonTab2.Text = "New Service Ticket"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.cmdSaveServiceTicket)
        Me.RibbonGroup3.Name = "RibbonGroup3"
        Me.RibbonGroup3.Text = "Service Tickets"
        '
        'cmdSaveServiceTicket
        '
        Me.cmdSaveServiceTicket.LargeImage = My.Resources.Resources.Save
        Me.cmdSaveServiceTicket.Name = "cmdSaveServiceTicket"
        Me.cmdSaveServiceTicket.SmallImage = CType(resources.GetObject("cmdSaveServiceTicket.SmallImage"), System.Drawing.Image)
        Me.cmdSaveServiceTicket.Text = "Save Service Ticket"
        '
        'RibbonGroup4
        '
        Me.RibbonGroup4.Items.Add(Me.cmdAddNewCustomer)
        Me.RibbonGroup4.Items.Add(Me.cmdSearchCust)
        Me.RibbonGroup4.Name = "RibbonGroup4"
        Me.RibbonGroup4.Text = "Customer"
        '
        'cmdAddNewCustomer
        '
        Me.cmdAddNewCustomer.LargeImage = My.Resources.Resources.Add_New
        Me.cmdAddNewCustomer.Name = "cmdAddNewCustomer"
        Me.cmdAddNewCustomer.SmallImage = CType(resources.GetObject("cmdAddNewCustomer.SmallImage"), System.Drawing.Image)
        Me.cmdAddNewCustomer.Text = "Add New Customer"
        '
        'cmdSearchCust
        '
        Me.cmdSearchCust.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdSearchCust.Name = "cmdSearchCust"
        Me.cmdSearchCust.SmallImage = CType(resources.GetObject("cmdSearchCust.SmallImage"), System.Drawing.Image)
        Me.cmdSearchCust.Text = "Lookup Existing Customer"
        '
        'RibbonGroup2211
        '
        Me.RibbonGroup2211.Items.Add(Me.cmdPrint11)
        Me.RibbonGroup2211.Name = "RibbonGroup2211"
        Me.RibbonGroup2211.Text = "Print Service Order"
        '
        'cmdPrint11
        '
        Me.cmdPrint11.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint11.Name = "cmdPrint11"
        Me.cmdPrint11.SmallImage = CType(resources.GetObject("cmdPrint11.SmallImage"), System.Drawing.Image)
        Me.cmdPrint11.Text = "Print Service Order"
        '
        'RibbonTab4
        '
        Me.RibbonTab4.Groups.Add(Me.RibbonGroup6)
        Me.RibbonTab4.Groups.Add(Me.RibbonGroup2212)
        Me.RibbonTab4.Groups.Add(Me.RibbonGroup61)
        Me.RibbonTab4.Name = "RibbonTab4"
        Me.RibbonTab4.Text = "Diagnosis"
        '
        'RibbonGroup6
        '
        Me.RibbonGroup6.Items.Add(Me.cmdUpdateDiag1)
        Me.RibbonGroup6.Name = "RibbonGroup6"
        Me.RibbonGroup6.Text = "Group"
        '
        'cmdUpdateDiag1
        '
        Me.cmdUpdateDiag1.LargeImage = My.Resources.Resources.gear
        Me.cmdUpdateDiag1.Name = "cmdUpdateDiag1"
        Me.cmdUpdateDiag1.SmallImage = CType(resources.GetObject("cmdUpdateDiag1.SmallImage"), System.Drawing.Image)
        Me.cmdUpdateDiag1.Text = "Update Ticket Diagnosis"
        '
        'RibbonGroup2212
        '
        Me.RibbonGroup2212.Items.Add(Me.cmdPrint12)
        Me.RibbonGroup2212.Name = "RibbonGroup2212"
        Me.RibbonGroup2212.Text = "Print Service Order"
        '
        'cmdPrint12
        '
        Me.cmdPrint12.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint12.Name = "cmdPrint12"
        Me.cmdPrint12.SmallImage = CType(resources.GetObject("cmdPrint12.SmallImage"), System.Drawing.Image)
        Me.cmdPrint12.Text = "Print Service Order"
        '
        'RibbonGroup61
        '
        Me.RibbonGroup61.Items.Add(Me.cmdDeleteDiag)
        Me.RibbonGroup61.Name = "RibbonGroup61"
        Me.RibbonGroup61.Text = "Delete"
        '
        'cmdDeleteDiag
        '
        Me.cmdDeleteDiag.LargeImage = My.Resources.Resources.Delete
        Me.cmdDeleteDiag.Name = "cmdDeleteDiag"
        Me.cmdDeleteDiag.SmallImage = CType(resources.GetObject("cmdDeleteDiag.SmallImage"), System.Drawing.Image)
        Me.cmdDeleteDiag.Text = "Delete Diagnosis"
        '
        'RibbonTab3
        '
        Me.RibbonTab3.Groups.Add(Me.RibbonGroup5)
        Me.RibbonTab3.Groups.Add(Me.RibbonGroup2213)
        Me.RibbonTab3.Name = "RibbonTab3"
        Me.RibbonTab3.Text = "Invoice"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.Add(Me.cmdSaveInvoice1)
        Me.RibbonGroup5.Name = "RibbonGroup5"
        Me.RibbonGroup5.Text = "Invoice"
        '
        'cmdSaveInvoice1
        '
        Me.cmdSaveInvoice1.LargeImage = My.Resources.Resources.Save
        Me.cmdSaveInvoice1.Name = "cmdSaveInvoice1"
        Me.cmdSaveInvoice1.SmallImage = CType(resources.GetObject("cmdSaveInvoice1.SmallImage"), System.Drawing.Image)
        Me.cmdSaveInvoice1.Text = "Save Invoice"
        '
        'RibbonGroup2213
        '
        Me.RibbonGroup2213.Items.Add(Me.cmdPrint13)
        Me.RibbonGroup2213.Name = "RibbonGroup2213"
        Me.RibbonGroup2213.Text = "Print Service Order"
        '
        'cmdPrint13
        '
        Me.cmdPrint13.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint13.Name = "cmdPrint13"
        Me.cmdPrint13.SmallImage = CType(resources.GetObject("cmdPrint13.SmallImage"), System.Drawing.Image)
        Me.cmdPrint13.Text = "Print Service Order"
        '
        'RibbonTab6
        '
        Me.RibbonTab6.Groups.Add(Me.RibbonGroup8)
    End Sub

End Class
