Namespace tallebex
Partial Class frmInvoiceClassic
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceClassic))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        '
        'lblCompanyName1
        '
        Me.lblCompanyName1.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName1.Location = New System.Drawing.Point(17, 162)
        Me.lblCompanyName1.Name = "lblCompanyName1"
        Me.lblCompanyName1.Size = New System.Drawing.Size(90, 13)
        Me.lblCompanyName1.TabIndex = 49
        Me.lblCompanyName1.Text = "CompanyName1"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.AutoSize = True
        Me.lblCustomerID.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerID.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerID.Location = New System.Drawing.Point(121, 87)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(97, 13)
        Me.lblCustomerID.TabIndex = 42
        Me.lblCustomerID.Text = "CustomerNumber"
        '
        'lblCityBill
        '
        Me.lblCityBill.AutoSize = True
        Me.lblCityBill.BackColor = System.Drawing.Color.Transparent
        Me.lblCityBill.ForeColor = System.Drawing.Color.Black
        Me.lblCityBill.Location = New System.Drawing.Point(17, 69)
        Me.lblCityBill.Name = "lblCityBill"
        Me.lblCityBill.Size = New System.Drawing.Size(42, 13)
        Me.lblCityBill.TabIndex = 36
        Me.lblCityBill.Text = "CityBill"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(21, 285)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 13)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "Authorized User :"
        '
        'lblStateShip
        '
        Me.lblStateShip.AutoSize = True
        Me.lblStateShip.BackColor = System.Drawing.Color.Transparent
        Me.lblStateShip.ForeColor = System.Drawing.Color.Black
        Me.lblStateShip.Location = New System.Drawing.Point(121, 196)
        Me.lblStateShip.Name = "lblStateShip"
        Me.lblStateShip.Size = New System.Drawing.Size(56, 13)
        Me.lblStateShip.TabIndex = 52
        Me.lblStateShip.Text = "StateShip"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(17, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Balance............. :"
        '
        'lblStateBill
        '
        Me.lblStateBill.AutoSize = True
        Me.lblStateBill.BackColor = System.Drawing.Color.Transparent
        Me.lblStateBill.ForeColor = System.Drawing.Color.Black
        Me.lblStateBill.Location = New System.Drawing.Point(121, 69)
        Me.lblStateBill.Name = "lblStateBill"
        Me.lblStateBill.Size = New System.Drawing.Size(49, 13)
        Me.lblStateBill.TabIndex = 37
        Me.lblStateBill.Text = "StateBill"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(17, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 16)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Ship to:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(17, 248)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 13)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Credit Limit.......... :"
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.ForeColor = System.Drawing.Color.Black
        Me.lblNote.Location = New System.Drawing.Point(121, 124)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(32, 13)
        Me.lblNote.TabIndex = 44
        Me.lblNote.Text = "Note"
        '
        'lblStreetBill
        '
        Me.lblStreetBill.AutoSize = True
        Me.lblStreetBill.BackColor = System.Drawing.Color.Transparent
        Me.lblStreetBill.ForeColor = System.Drawing.Color.Black
        Me.lblStreetBill.Location = New System.Drawing.Point(17, 51)
        Me.lblStreetBill.Name = "lblStreetBill"
        Me.lblStreetBill.Size = New System.Drawing.Size(53, 13)
        Me.lblStreetBill.TabIndex = 35
        Me.lblStreetBill.Text = "StreetBill"
        '
        'lblCustomerBalance
        '
        Me.lblCustomerBalance.AutoSize = True
        Me.lblCustomerBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerBalance.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerBalance.Location = New System.Drawing.Point(121, 105)
        Me.lblCustomerBalance.Name = "lblCustomerBalance"
        Me.lblCustomerBalance.Size = New System.Drawing.Size(47, 13)
        Me.lblCustomerBalance.TabIndex = 43
        Me.lblCustomerBalance.Text = "Balance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(17, 231)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Tobacco License :"
        '
        'lblStateLicense
        '
        Me.lblStateLicense.AutoSize = True
        Me.lblStateLicense.BackColor = System.Drawing.Color.Transparent
        Me.lblStateLicense.ForeColor = System.Drawing.Color.Black
        Me.lblStateLicense.Location = New System.Drawing.Point(121, 213)
        Me.lblStateLicense.Name = "lblStateLicense"
        Me.lblStateLicense.Size = New System.Drawing.Size(73, 13)
        Me.lblStateLicense.TabIndex = 59
        Me.lblStateLicense.Text = "State License"
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblLevel.ForeColor = System.Drawing.Color.Black
        Me.lblLevel.Location = New System.Drawing.Point(198, 51)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(32, 13)
        Me.lblLevel.TabIndex = 46
        Me.lblLevel.Text = "Level"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(17, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "CustomerNumber:"
        '
        'lblCreditLimit
        '
        Me.lblCreditLimit.AutoSize = True
        Me.lblCreditLimit.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditLimit.ForeColor = System.Drawing.Color.Black
        Me.lblCreditLimit.Location = New System.Drawing.Point(121, 248)
        Me.lblCreditLimit.Name = "lblCreditLimit"
        Me.lblCreditLimit.Size = New System.Drawing.Size(65, 13)
        Me.lblCreditLimit.TabIndex = 56
        Me.lblCreditLimit.Text = "Credit Limit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "State License......:"
        '
        'lblZipCodeBill
        '
        Me.lblZipCodeBill.AutoSize = True
        Me.lblZipCodeBill.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCodeBill.ForeColor = System.Drawing.Color.Black
        Me.lblZipCodeBill.Location = New System.Drawing.Point(173, 69)
        Me.lblZipCodeBill.Name = "lblZipCodeBill"
        Me.lblZipCodeBill.Size = New System.Drawing.Size(66, 13)
        Me.lblZipCodeBill.TabIndex = 38
        Me.lblZipCodeBill.Text = "ZipCodeBill"
        '
        'cmboSalesRep
        '
        Me.cmboSalesRep.BackColor = System.Drawing.Color.White
        Me.cmboSalesRep.DisplayMember = "Name"
        Me.cmboSalesRep.ForeColor = System.Drawing.Color.Black
        Me.cmboSalesRep.FormattingEnabled = True
        Me.cmboSalesRep.Location = New System.Drawing.Point(20, 301)
        Me.cmboSalesRep.Name = "cmboSalesRep"
        Me.cmboSalesRep.Size = New System.Drawing.Size(128, 21)
        Me.cmboSalesRep.TabIndex = 45
        Me.cmboSalesRep.ValueMember = "AutoID"
        Me.cmboSalesRep.Visible = False
        '
        'lblTobaccoLicense
        '
        Me.lblTobaccoLicense.AutoSize = True
        Me.lblTobaccoLicense.BackColor = System.Drawing.Color.Transparent
        Me.lblTobaccoLicense.ForeColor = System.Drawing.Color.Black
        Me.lblTobaccoLicense.Location = New System.Drawing.Point(121, 231)
        Me.lblTobaccoLicense.Name = "lblTobaccoLicense"
        Me.lblTobaccoLicense.Size = New System.Drawing.Size(89, 13)
        Me.lblTobaccoLicense.TabIndex = 57
        Me.lblTobaccoLicense.Text = "Tobacco License"
        '
        'cmd20
        '
        Me.cmd20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmd20.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmd20.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmd20.Location = New System.Drawing.Point(23, 419)
        Me.cmd20.Name = "cmd20"
        Me.cmd20.Size = New System.Drawing.Size(164, 65)
        Me.cmd20.TabIndex = 25
        Me.cmd20.Text = "CASH $20"
        Me.cmd20.TextColor = System.Drawing.Color.White
        '
        'cmd50
        '
        Me.cmd50.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmd50.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmd50.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmd50.Location = New System.Drawing.Point(193, 419)
        Me.cmd50.Name = "cmd50"
        Me.cmd50.Size = New System.Drawing.Size(164, 65)
        Me.cmd50.TabIndex = 26
        Me.cmd50.Text = "CASH $50"
        Me.cmd50.TextColor = System.Drawing.Color.White
        '
        'cmdIncreased
        '
        Me.cmdIncreased.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdIncreased.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdIncreased.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdIncreased.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmdIncreased.Location = New System.Drawing.Point(23, 490)
        Me.cmdIncreased.Name = "cmdIncreased"
        Me.cmdIncreased.Size = New System.Drawing.Size(164, 65)
        Me.cmdIncreased.TabIndex = 66
        Me.cmdIncreased.Text = "0.00"
        Me.cmdIncreased.TextColor = System.Drawing.Color.White
        '
        'cmdCash
        '
        Me.cmdCash.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCash.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCash.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.cmdCash.Location = New System.Drawing.Point(193, 490)
        Me.cmdCash.Name = "cmdCash"
        Me.cmdCash.Size = New System.Drawing.Size(164, 65)
        Me.cmdCash.TabIndex = 67
        Me.cmdCash.Text = "CASH"
        Me.cmdCash.TextColor = System.Drawing.Color.White
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.PanelEx1)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.txtItemNumber)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.lbl111201)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.txtSearchInvoice)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(389, 218)
        Me.Panel3.TabIndex = 111
        '
        'PanelEx1
        '
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.txtQuantity)
        Me.PanelEx1.Controls.Add(Me.cmdPlus)
        Me.PanelEx1.Controls.Add(Me.cmdMinus)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(12, 111)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(164, 32)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.DeepSkyBlue
        Me.PanelEx1.Style.BorderWidth = 2
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 110
        '
        'txtQuantity
        '
        Me.txtQuantity.AutoSelectAll = True
        Me.txtQuantity.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtQuantity.Border.BorderColor = System.Drawing.Color.White
        Me.txtQuantity.Border.BorderColor2 = System.Drawing.Color.White
        Me.txtQuantity.Border.Class = "TextBoxBorder"
        Me.txtQuantity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtQuantity.DisabledBackColor = System.Drawing.Color.White
        Me.txtQuantity.FocusHighlightEnabled = True
        Me.txtQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtQuantity.ForeColor = System.Drawing.Color.Black
        Me.txtQuantity.Location = New System.Drawing.Point(27, 2)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(108, 28)
        Me.txtQuantity.TabIndex = 45
        Me.txtQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdPlus
        '
        Me.cmdPlus.BackgroundImage = CType(resources.GetObject("cmdPlus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPlus.ForeColor = System.Drawing.Color.Black
        Me.cmdPlus.Location = New System.Drawing.Point(131, 3)
        Me.cmdPlus.Name = "cmdPlus"
        Me.cmdPlus.Size = New System.Drawing.Size(31, 26)
        Me.cmdPlus.TabIndex = 47
        '
        'cmdMinus
        '
        Me.cmdMinus.BackgroundImage = CType(resources.GetObject("cmdMinus.BackgroundImage"), System.Drawing.Image)
        Me.cmdMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdMinus.ForeColor = System.Drawing.Color.Black
        Me.cmdMinus.Location = New System.Drawing.Point(2, 3)
        Me.cmdMinus.Name = "cmdMinus"
        Me.cmdMinus.Size = New System.Drawing.Size(26, 26)
        Me.cmdMinus.TabIndex = 46
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 8.134615!)
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(222, 182)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(18, 22)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.TabStop = False
        Me.TextBox1.Visible = False
        '
        'txtItemNumber
        '
        Me.txtItemNumber.AutoSelectAll = True
        Me.txtItemNumber.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtItemNumber.Border.BorderBottomWidth = 2
        Me.txtItemNumber.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtItemNumber.Border.BorderLeftWidth = 2
        Me.txtItemNumber.Border.BorderRightWidth = 2
        Me.txtItemNumber.Border.BorderTopWidth = 2
        Me.txtItemNumber.Border.Class = "TextBoxBorder"
        Me.txtItemNumber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtItemNumber.DisabledBackColor = System.Drawing.Color.White
        Me.txtItemNumber.FocusHighlightColor = System.Drawing.Color.White
        Me.txtItemNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtItemNumber.ForeColor = System.Drawing.Color.Black
        Me.txtItemNumber.Location = New System.Drawing.Point(13, 48)
        Me.txtItemNumber.Name = "txtItemNumber"
        Me.txtItemNumber.Size = New System.Drawing.Size(290, 30)
        Me.txtItemNumber.TabIndex = 1
        Me.txtItemNumber.WatermarkText = "Scan or Enter Item Number"
        Me.txtItemNumber.WordWrap = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(183, 182)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(342, 48)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 29)
        Me.PictureBox3.TabIndex = 35
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(304, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 29)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Scan or Enter Item Number Followed by Enter"
        '
        'lbl111201
        '
        Me.lbl111201.AutoSize = True
        Me.lbl111201.BackColor = System.Drawing.Color.Transparent
        Me.lbl111201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.lbl111201.ForeColor = System.Drawing.Color.Black
        Me.lbl111201.Location = New System.Drawing.Point(12, 164)
        Me.lbl111201.Name = "lbl111201"
        Me.lbl111201.Size = New System.Drawing.Size(169, 16)
        Me.lbl111201.TabIndex = 8
        Me.lbl111201.Text = "Search Invoice Number"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Enter Quantity"
        '
        'txtSearchInvoice
        '
        Me.txtSearchInvoice.AutoSelectAll = True
        Me.txtSearchInvoice.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSearchInvoice.Border.BorderBottomWidth = 2
        Me.txtSearchInvoice.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtSearchInvoice.Border.BorderLeftWidth = 2
        Me.txtSearchInvoice.Border.BorderRightWidth = 2
        Me.txtSearchInvoice.Border.BorderTopWidth = 2
        Me.txtSearchInvoice.Border.Class = "TextBoxBorder"
        Me.txtSearchInvoice.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSearchInvoice.DisabledBackColor = System.Drawing.Color.White
        Me.txtSearchInvoice.Enabled = False
        Me.txtSearchInvoice.FocusHighlightEnabled = True
        Me.txtSearchInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtSearchInvoice.ForeColor = System.Drawing.Color.Black
        Me.txtSearchInvoice.Location = New System.Drawing.Point(12, 182)
        Me.txtSearchInvoice.Name = "txtSearchInvoice"
        Me.txtSearchInvoice.Size = New System.Drawing.Size(166, 30)
        Me.txtSearchInvoice.TabIndex = 41
        '
        'DockButton
        '
        Me.DockButton.Controls.Add(Me.Panel4)
        Me.DockButton.Controls.Add(Me.Panel11)
        Me.DockButton.Controls.Add(Me.Panel7)
        Me.DockButton.ForeColor = System.Drawing.Color.Black
        Me.DockButton.Location = New System.Drawing.Point(0, 0)
        Me.DockButton.Name = "DockButton"
        Me.DockButton.Size = New System.Drawing.Size(1128, 567)
        Me.DockButton.TabBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.DockButton.TabBackColorSelected = System.Drawing.SystemColors.ActiveBorder
        Me.DockButton.TabIndex = 1
        Me.DockButton.Text = "Dock Buttons"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1128, 389)
        Me.Panel4.TabIndex = 45
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(0, 389)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1128, 24)
        Me.Panel11.TabIndex = 44
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.613636!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(419, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(359, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Select Category Button from Below to change Menu"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Panel6)
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.ForeColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(0, 413)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1128, 154)
        Me.Panel7.TabIndex = 43
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(957, 154)
        Me.Panel6.TabIndex = 40
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(957, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(171, 154)
        Me.Panel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(36, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 81)
        Me.Button1.TabIndex = 121
        Me.Button1.Text = "Return"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DockMenu
        '
        Me.DockMenu.BackColor = System.Drawing.Color.White
        Me.DockMenu.Controls.Add(Me.TileControl1)
        Me.DockMenu.ForeColor = System.Drawing.Color.Black
        Me.DockMenu.Location = New System.Drawing.Point(0, 0)
        Me.DockMenu.Name = "DockMenu"
        Me.DockMenu.Size = New System.Drawing.Size(1128, 567)
        Me.DockMenu.TabBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DockMenu.TabBackColorSelected = System.Drawing.SystemColors.ActiveBorder
        Me.DockMenu.TabIndex = 2
        Me.DockMenu.Text = "Menu"
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowGroupHighlighting = True
        Me.TileControl1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.Gray
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TileControl1.BackColor = System.Drawing.Color.Transparent
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.Groups.Add(Me.TileGroup4)
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TileControl1.MaxId = 47
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(1128, 567)
        Me.TileControl1.TabIndex = 4
        Me.TileControl1.Text = "POS Main Menu"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.cmdNoSale)
        Me.TileGroup2.Items.Add(Me.cmdPrintLastInv)
        Me.TileGroup2.Items.Add(Me.cmdTimeClock)
        Me.TileGroup2.Items.Add(Me.cmdElectronicJournal)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "POS Items"
        '
        'cmdNoSale
        '
        Me.cmdNoSale.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdNoSale.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdNoSale.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdNoSale.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement1.Text = "<size=15> Open Drawer</size>"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdNoSale.Elements.Add(TileItemElement1)
        Me.cmdNoSale.Id = 2
        Me.cmdNoSale.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdNoSale.Name = "cmdNoSale"
        '
        'cmdPrintLastInv
        '
        Me.cmdPrintLastInv.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdPrintLastInv.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdPrintLastInv.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdPrintLastInv.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement2.Text = "<size=15> Print Last Invoice"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdPrintLastInv.Elements.Add(TileItemElement2)
        Me.cmdPrintLastInv.Id = 4
        Me.cmdPrintLastInv.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdPrintLastInv.Name = "cmdPrintLastInv"
        '
        'cmdTimeClock
        '
        Me.cmdTimeClock.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdTimeClock.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdTimeClock.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdTimeClock.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement3.Text = "<size=15>Time Clock"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdTimeClock.Elements.Add(TileItemElement3)
        Me.cmdTimeClock.Id = 32
        Me.cmdTimeClock.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdTimeClock.Name = "cmdTimeClock"
        '
        'cmdElectronicJournal
        '
        Me.cmdElectronicJournal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdElectronicJournal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdElectronicJournal.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdElectronicJournal.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement4.Text = "<size=15>Electronic Journal"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdElectronicJournal.Elements.Add(TileItemElement4)
        Me.cmdElectronicJournal.Id = 43
        Me.cmdElectronicJournal.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdElectronicJournal.Name = "cmdElectronicJournal"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.cmdShiftReport)
        Me.TileGroup3.Items.Add(Me.cmdCloseDay)
        Me.TileGroup3.Items.Add(Me.cmdFinancials)
        Me.TileGroup3.Items.Add(Me.cmdWorkOrder)
        Me.TileGroup3.Items.Add(Me.cmdBalance)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = "Financials"
        '
        'cmdShiftReport
        '
        Me.cmdShiftReport.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdShiftReport.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdShiftReport.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdShiftReport.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement5.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement5.Text = "<size=15>Shift Report"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdShiftReport.Elements.Add(TileItemElement5)
        Me.cmdShiftReport.Id = 3
        Me.cmdShiftReport.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdShiftReport.Name = "cmdShiftReport"
        '
        'cmdCloseDay
        '
        Me.cmdCloseDay.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdCloseDay.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdCloseDay.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdCloseDay.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement6.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement6.Text = "<size=15>Close Day"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdCloseDay.Elements.Add(TileItemElement6)
        Me.cmdCloseDay.Id = 7
        Me.cmdCloseDay.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdCloseDay.Name = "cmdCloseDay"
        '
        'cmdFinancials
        '
        Me.cmdFinancials.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdFinancials.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdFinancials.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdFinancials.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement7.Text = "<size=15>Financial Operations"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdFinancials.Elements.Add(TileItemElement7)
        Me.cmdFinancials.Id = 41
        Me.cmdFinancials.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdFinancials.Name = "cmdFinancials"
        '
        'cmdWorkOrder
        '
        Me.cmdWorkOrder.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdWorkOrder.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdWorkOrder.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdWorkOrder.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement8.Text = "<size=15>Work Order<br>Quote"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdWorkOrder.Elements.Add(TileItemElement8)
        Me.cmdWorkOrder.Id = 42
        Me.cmdWorkOrder.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdWorkOrder.Name = "cmdWorkOrder"
        '
        'cmdBalance
        '
        Me.cmdBalance.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdBalance.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdBalance.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdBalance.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement9.Text = "<size=15>EBT Balance"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdBalance.Elements.Add(TileItemElement9)
        Me.cmdBalance.Id = 44
        Me.cmdBalance.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdBalance.Name = "cmdBalance"
        '
        'TileGroup4
        '
        Me.TileGroup4.Items.Add(Me.cmdInitDevice)
        Me.TileGroup4.Items.Add(Me.cmdOPOS)
        Me.TileGroup4.Items.Add(Me.cmdReturnToMenu)
        Me.TileGroup4.Items.Add(Me.cmdLogOut)
        Me.TileGroup4.Name = "TileGroup4"
        Me.TileGroup4.Text = "POS Settings"
        '
        'cmdInitDevice
        '
        Me.cmdInitDevice.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdInitDevice.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdInitDevice.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdInitDevice.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement10.Text = "<size=15>Init Device"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdInitDevice.Elements.Add(TileItemElement10)
        Me.cmdInitDevice.Id = 38
        Me.cmdInitDevice.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdInitDevice.Name = "cmdInitDevice"
        '
        'cmdOPOS
        '
        Me.cmdOPOS.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdOPOS.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdOPOS.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdOPOS.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement11.Text = "<size=15>OPOS"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdOPOS.Elements.Add(TileItemElement11)
        Me.cmdOPOS.Id = 39
        Me.cmdOPOS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdOPOS.Name = "cmdOPOS"
        '
        'cmdReturnToMenu
        '
        Me.cmdReturnToMenu.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdReturnToMenu.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdReturnToMenu.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdReturnToMenu.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement12.Text = "<size=15> Return to Menu"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdReturnToMenu.Elements.Add(TileItemElement12)
        Me.cmdReturnToMenu.Id = 40
        Me.cmdReturnToMenu.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdReturnToMenu.Name = "cmdReturnToMenu"
        '
        'cmdLogOut
        '
        Me.cmdLogOut.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdLogOut.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdLogOut.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdLogOut.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement13.Text = "<size=15>Log Off"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdLogOut.Elements.Add(TileItemElement13)
        Me.cmdLogOut.Id = 45
        Me.cmdLogOut.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdLogOut.Name = "cmdLogOut"
        '
        'C1DockingTabHybrid
        '
        Me.C1DockingTabHybrid.BackColor = System.Drawing.Color.White
        Me.C1DockingTabHybrid.Controls.Add(Me.PanelGridHybrid)
        Me.C1DockingTabHybrid.Controls.Add(Me.PanelKeys)
        Me.C1DockingTabHybrid.Controls.Add(Me.PanelTopHybrid)
        Me.C1DockingTabHybrid.Controls.Add(Me.PanelTotalHybrid)
        Me.C1DockingTabHybrid.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabHybrid.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTabHybrid.Name = "C1DockingTabHybrid"
        Me.C1DockingTabHybrid.Size = New System.Drawing.Size(1128, 567)
        Me.C1DockingTabHybrid.TabIndex = 3
        Me.C1DockingTabHybrid.Text = "Hybrid"
        '
        'PanelGridHybrid
        '
        Me.PanelGridHybrid.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.PanelGridHybrid.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.PanelGridHybrid.Controls.Add(Me.panelopos)
        Me.PanelGridHybrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelGridHybrid.ForeColor = System.Drawing.Color.Black
        Me.PanelGridHybrid.Location = New System.Drawing.Point(0, 68)
        Me.PanelGridHybrid.Name = "PanelGridHybrid"
        Me.PanelGridHybrid.Size = New System.Drawing.Size(701, 448)
        Me.PanelGridHybrid.TabIndex = 37
        '
        'panelopos
        '
        Me.panelopos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.panelopos.Appearance.ForeColor = System.Drawing.Color.Black
        Me.panelopos.Appearance.Options.UseBackColor = True
        Me.panelopos.Appearance.Options.UseForeColor = True
        Me.panelopos.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.panelopos.AppearanceCaption.Options.UseFont = True
        Me.panelopos.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.panelopos.AppearanceDescription.Options.UseFont = True
        Me.panelopos.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.panelopos.Caption = "Insert Check"
        Me.panelopos.Description = "Insert Check Into Printer ..."
        Me.panelopos.Location = New System.Drawing.Point(281, 119)
        Me.panelopos.LookAndFeel.SkinName = "Metropolis"
        Me.panelopos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panelopos.Name = "panelopos"
        Me.panelopos.Size = New System.Drawing.Size(280, 95)
        Me.panelopos.TabIndex = 60
        Me.panelopos.Text = "Insert Check"
        Me.panelopos.Visible = False
        '
        'PanelKeys
        '
        Me.PanelKeys.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.PanelKeys.Controls.Add(Me.C1Sizer2)
        Me.PanelKeys.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelKeys.ForeColor = System.Drawing.Color.Black
        Me.PanelKeys.Location = New System.Drawing.Point(701, 68)
        Me.PanelKeys.Name = "PanelKeys"
        Me.PanelKeys.Size = New System.Drawing.Size(427, 448)
        Me.PanelKeys.TabIndex = 34
        '
        'C1Sizer2
        '
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_21)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_19)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_13)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_20)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_14)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_18)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_17)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_16)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_15)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_22)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_23)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_24)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_7)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_1)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_8)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_2)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_Spare1)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_6)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_Spare2)
        Me.C1Sizer2.Controls.Add(Me.cmdWicMode)
        Me.C1Sizer2.Controls.Add(Me.btn3)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_Enter)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch)
        Me.C1Sizer2.Controls.Add(Me.btn6)
        Me.C1Sizer2.Controls.Add(Me.btn00)
        Me.C1Sizer2.Controls.Add(Me.btn9)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_9)
        Me.C1Sizer2.Controls.Add(Me.btn2)
        Me.C1Sizer2.Controls.Add(Me.btn7)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_5)
        Me.C1Sizer2.Controls.Add(Me.btn5)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_4)
        Me.C1Sizer2.Controls.Add(Me.btn8)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_3)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_10)
        Me.C1Sizer2.Controls.Add(Me.btn4)
        Me.C1Sizer2.Controls.Add(Me.btn0)
        Me.C1Sizer2.Controls.Add(Me.cmdClear)
        Me.C1Sizer2.Controls.Add(Me.btn1)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_11)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_12)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.ForeColor = System.Drawing.Color.Black
        Me.C1Sizer2.GridDefinition = resources.GetString("C1Sizer2.GridDefinition")
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer2.Name = "C1Sizer2"
    End Sub

End Class

End Namespace
