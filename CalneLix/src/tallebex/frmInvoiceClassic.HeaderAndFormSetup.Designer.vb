Namespace tallebex
Partial Class frmInvoiceClassic
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceClassic))
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.cmdToshiba_11.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_11.TabIndex = 10
        Me.cmdToshiba_11.UseVisualStyleBackColor = False
        Me.cmdToshiba_10.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_10.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_10.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_10.Location = New System.Drawing.Point(13, 57)
        Me.cmdToshiba_10.Name = "cmdToshiba_10"
        Me.cmdToshiba_10.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_10.TabIndex = 9
        Me.cmdToshiba_10.UseVisualStyleBackColor = False
        Me.cmdToshiba_9.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_9.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_9.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_9.Location = New System.Drawing.Point(13, 3)
        Me.cmdToshiba_9.Name = "cmdToshiba_9"
        Me.cmdToshiba_9.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_9.TabIndex = 8
        Me.cmdToshiba_9.UseVisualStyleBackColor = False
        Me.DockToshiba3.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_24)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_23)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_22)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_21)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_20)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_19)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_18)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_17)
        Me.DockToshiba3.ForeColor = System.Drawing.Color.Black
        Me.DockToshiba3.Location = New System.Drawing.Point(0, 0)
        Me.DockToshiba3.Name = "DockToshiba3"
        Me.DockToshiba3.Size = New System.Drawing.Size(219, 481)
        Me.DockToshiba3.TabIndex = 2
        Me.DockToshiba3.Text = "page3"
        Me.cmdToshiba_24.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_24.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_24.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_24.Location = New System.Drawing.Point(13, 373)
        Me.cmdToshiba_24.Name = "cmdToshiba_24"
        Me.cmdToshiba_24.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_24.TabIndex = 15
        Me.cmdToshiba_24.UseVisualStyleBackColor = False
        Me.cmdToshiba_23.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_23.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_23.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_23.Location = New System.Drawing.Point(13, 320)
        Me.cmdToshiba_23.Name = "cmdToshiba_23"
        Me.cmdToshiba_23.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_23.TabIndex = 14
        Me.cmdToshiba_23.UseVisualStyleBackColor = False
        Me.cmdToshiba_22.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_22.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_22.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_22.Location = New System.Drawing.Point(13, 268)
        Me.cmdToshiba_22.Name = "cmdToshiba_22"
        Me.cmdToshiba_22.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_22.TabIndex = 13
        Me.cmdToshiba_22.UseVisualStyleBackColor = False
        Me.cmdToshiba_21.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_21.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_21.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_21.Location = New System.Drawing.Point(13, 214)
        Me.cmdToshiba_21.Name = "cmdToshiba_21"
        Me.cmdToshiba_21.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_21.TabIndex = 12
        Me.cmdToshiba_21.UseVisualStyleBackColor = False
        Me.cmdToshiba_20.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_20.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_20.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_20.Location = New System.Drawing.Point(13, 161)
        Me.cmdToshiba_20.Name = "cmdToshiba_20"
        Me.cmdToshiba_20.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_20.TabIndex = 11
        Me.cmdToshiba_20.UseVisualStyleBackColor = False
        Me.cmdToshiba_19.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_19.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_19.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_19.Location = New System.Drawing.Point(13, 108)
        Me.cmdToshiba_19.Name = "cmdToshiba_19"
        Me.cmdToshiba_19.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_19.TabIndex = 10
        Me.cmdToshiba_19.UseVisualStyleBackColor = False
        Me.cmdToshiba_18.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_18.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_18.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_18.Location = New System.Drawing.Point(13, 55)
        Me.cmdToshiba_18.Name = "cmdToshiba_18"
        Me.cmdToshiba_18.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_18.TabIndex = 9
        Me.cmdToshiba_18.UseVisualStyleBackColor = False
        Me.cmdToshiba_17.BackColor = System.Drawing.Color.White
        Me.cmdToshiba_17.Font = New System.Drawing.Font("Segoe UI", 7.984406!)
        Me.cmdToshiba_17.ForeColor = System.Drawing.Color.Black
        Me.cmdToshiba_17.Location = New System.Drawing.Point(13, 3)
        Me.cmdToshiba_17.Name = "cmdToshiba_17"
        Me.cmdToshiba_17.Size = New System.Drawing.Size(185, 49)
        Me.cmdToshiba_17.TabIndex = 8
        Me.cmdToshiba_17.UseVisualStyleBackColor = False
        Me.PanelTopToshiba.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.PanelTopToshiba.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.PanelTopToshiba.Controls.Add(Me.PictureBox6)
        Me.PanelTopToshiba.Controls.Add(Me.Label22)
        Me.PanelTopToshiba.Controls.Add(Me.TextBoxX3)
        Me.PanelTopToshiba.Controls.Add(Me.TextBoxX2)
        Me.PanelTopToshiba.Controls.Add(Me.Label21)
        Me.PanelTopToshiba.Controls.Add(Me.TextBoxX1)
        Me.PanelTopToshiba.Controls.Add(Me.PictureBox4)
        Me.PanelTopToshiba.Controls.Add(Me.PictureBox5)
        Me.PanelTopToshiba.Controls.Add(Me.Label4)
        Me.PanelTopToshiba.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTopToshiba.ForeColor = System.Drawing.Color.Black
        Me.PanelTopToshiba.Location = New System.Drawing.Point(0, 0)
        Me.PanelTopToshiba.Name = "PanelTopToshiba"
        Me.PanelTopToshiba.Size = New System.Drawing.Size(1128, 68)
        Me.PanelTopToshiba.TabIndex = 32
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Font = New System.Drawing.Font("Segoe UI", 8.134615!)
        Me.PictureBox6.ForeColor = System.Drawing.Color.Black
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(752, 26)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(31, 31)
        Me.PictureBox6.TabIndex = 43
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.613636!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(583, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(169, 16)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Search Invoice Number"
        Me.TextBoxX3.AutoSelectAll = True
        Me.TextBoxX3.BackColor = System.Drawing.Color.White
        Me.TextBoxX3.Border.BorderBottomWidth = 2
        Me.TextBoxX3.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.TextBoxX3.Border.BorderLeftWidth = 2
        Me.TextBoxX3.Border.BorderRightWidth = 2
        Me.TextBoxX3.Border.BorderTopWidth = 2
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX3.Enabled = False
        Me.TextBoxX3.FocusHighlightEnabled = True
        Me.TextBoxX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0507!, System.Drawing.FontStyle.Bold)
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3.Location = New System.Drawing.Point(583, 26)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(163, 31)
        Me.TextBoxX3.TabIndex = 44
        Me.TextBoxX2.AutoSelectAll = True
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        Me.TextBoxX2.Border.BorderBottomWidth = 2
        Me.TextBoxX2.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.TextBoxX2.Border.BorderLeftWidth = 2
        Me.TextBoxX2.Border.BorderRightWidth = 2
        Me.TextBoxX2.Border.BorderTopWidth = 2
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX2.FocusHighlightEnabled = True
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0507!, System.Drawing.FontStyle.Bold)
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(393, 26)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(163, 31)
        Me.TextBoxX2.TabIndex = 41
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.613636!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(393, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Enter Quantity"
        Me.TextBoxX1.AutoSelectAll = True
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        Me.TextBoxX1.Border.BorderBottomWidth = 2
        Me.TextBoxX1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.TextBoxX1.Border.BorderLeftWidth = 2
        Me.TextBoxX1.Border.BorderRightWidth = 2
        Me.TextBoxX1.Border.BorderTopWidth = 2
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.FocusHighlightColor = System.Drawing.Color.White
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0507!, System.Drawing.FontStyle.Bold)
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(5, 26)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(285, 31)
        Me.TextBoxX1.TabIndex = 36
        Me.TextBoxX1.WatermarkText = "Scan or Enter Item Number"
        Me.TextBoxX1.WordWrap = False
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Font = New System.Drawing.Font("Segoe UI", 8.134615!)
        Me.PictureBox4.ForeColor = System.Drawing.Color.Black
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(330, 26)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(39, 31)
        Me.PictureBox4.TabIndex = 39
        Me.PictureBox4.TabStop = False
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Font = New System.Drawing.Font("Segoe UI", 8.134615!)
        Me.PictureBox5.ForeColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(292, 26)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(34, 31)
        Me.PictureBox5.TabIndex = 38
        Me.PictureBox5.TabStop = False
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.613636!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(320, 16)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Scan or Enter Item Number Followed by Enter"
        Me.txtInvoiceNumber.AutoSize = True
        Me.txtInvoiceNumber.BackColor = System.Drawing.Color.Transparent
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.txtInvoiceNumber.ForeColor = System.Drawing.Color.White
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(989, 34)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(56, 28)
        Me.txtInvoiceNumber.TabIndex = 43
        Me.txtInvoiceNumber.Text = "1111"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(873, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 28)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Invoice No."
        Me.lblWICMode.AutoSize = True
        Me.lblWICMode.BackColor = System.Drawing.Color.Transparent
        Me.lblWICMode.Font = New System.Drawing.Font("Segoe UI", 24.65035!)
        Me.lblWICMode.ForeColor = System.Drawing.Color.White
        Me.lblWICMode.Location = New System.Drawing.Point(531, 24)
        Me.lblWICMode.Name = "lblWICMode"
        Me.lblWICMode.Size = New System.Drawing.Size(184, 45)
        Me.lblWICMode.TabIndex = 46
        Me.lblWICMode.Text = "WIC MODE"
        Me.lblWICMode.Visible = False
        Me.ContextEditgrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextEditItem})
        Me.ContextEditgrid.Name = "ContextEditgrid"
        Me.ContextEditgrid.Size = New System.Drawing.Size(163, 26)
        Me.contextEditItem.Name = "contextEditItem"
        Me.contextEditItem.Size = New System.Drawing.Size(162, 22)
        Me.contextEditItem.Text = "Edit Invoice Item"
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'TimerOPOS
        '
        Me.TimerOPOS.Interval = 6000
        '
        'SerialPortAveryScale
        '
        Me.SerialPortAveryScale.PortName = "COM5"
        '
        'TimerAveryScale
        '
        Me.TimerAveryScale.Interval = 220
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblWICMode)
        Me.Panel1.Controls.Add(Me.lblDateTime)
        Me.Panel1.Controls.Add(Me.txtInvoiceNumber)
        Me.Panel1.Controls.Add(Me.lblUserName)
        Me.Panel1.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1128, 93)
        Me.Panel1.TabIndex = 14
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblDateTime, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblDateTime.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(873, 64)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(194, 28)
        Me.lblDateTime.TabIndex = 11
        Me.lblDateTime.Text = "12/20/2013 9:15 AM"
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblUserName, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblUserName.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(873, 4)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(108, 28)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "User Name"
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblHeaderCustomer, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 24.65035!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(22, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(277, 45)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Walk In Customer"
        Me.lblHeaderCustomer.UseMnemonic = False
        Me.txtTaxRate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate1.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxRate1.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate1.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtTaxRate1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxRate1.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxRate1.Location = New System.Drawing.Point(978, 354)
        Me.txtTaxRate1.Name = "txtTaxRate1"
        Me.txtTaxRate1.Size = New System.Drawing.Size(70, 23)
        Me.txtTaxRate1.TabIndex = 40
        Me.txtTaxRate1.TabStop = False
        Me.txtTaxRate1.Tag = Nothing
        Me.txtTaxRate1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtOrderNumber.BackColor = System.Drawing.Color.White
        Me.txtOrderNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOrderNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.85757!, System.Drawing.FontStyle.Bold)
        Me.txtOrderNumber.Location = New System.Drawing.Point(978, 329)
        Me.txtOrderNumber.Name = "txtOrderNumber"
        Me.txtOrderNumber.Size = New System.Drawing.Size(70, 21)
        Me.txtOrderNumber.TabIndex = 44
        Me.txtOrderNumber.TabStop = False
        Me.txtOrderNumber.Tag = Nothing
        Me.txtOrderNumber.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtTaxRate4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate4.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxRate4.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate4.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtTaxRate4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxRate4.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxRate4.Location = New System.Drawing.Point(862, 328)
        Me.txtTaxRate4.Name = "txtTaxRate4"
        Me.txtTaxRate4.Size = New System.Drawing.Size(70, 23)
        Me.txtTaxRate4.TabIndex = 42
        Me.txtTaxRate4.TabStop = False
        Me.txtTaxRate4.Tag = Nothing
        Me.txtTaxRate4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxRate2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate2.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxRate2.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate2.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtTaxRate2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxRate2.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxRate2.Location = New System.Drawing.Point(862, 302)
        Me.txtTaxRate2.Name = "txtTaxRate2"
        Me.txtTaxRate2.Size = New System.Drawing.Size(70, 23)
        Me.txtTaxRate2.TabIndex = 41
        Me.txtTaxRate2.TabStop = False
        Me.txtTaxRate2.Tag = Nothing
        Me.txtTaxRate2.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtTaxRate3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate3.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTaxRate3.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate3.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtTaxRate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtTaxRate3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtTaxRate3.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtTaxRate3.Location = New System.Drawing.Point(978, 379)
        Me.txtTaxRate3.Name = "txtTaxRate3"
        Me.txtTaxRate3.Size = New System.Drawing.Size(70, 23)
        Me.txtTaxRate3.TabIndex = 43
        Me.txtTaxRate3.TabStop = False
        Me.txtTaxRate3.Tag = Nothing
        Me.txtTaxRate3.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtFoodStampExempt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFoodStampExempt.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFoodStampExempt.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFoodStampExempt.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFoodStampExempt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtFoodStampExempt.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtFoodStampExempt.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtFoodStampExempt.Location = New System.Drawing.Point(862, 380)
        Me.txtFoodStampExempt.Name = "txtFoodStampExempt"
        Me.txtFoodStampExempt.Size = New System.Drawing.Size(109, 23)
        Me.txtFoodStampExempt.TabIndex = 46
        Me.txtFoodStampExempt.TabStop = False
        Me.txtFoodStampExempt.Tag = Nothing
        Me.txtFoodStampExempt.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtFoodStampAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFoodStampAmount.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFoodStampAmount.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFoodStampAmount.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Silver
        Me.txtFoodStampAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.66954!, System.Drawing.FontStyle.Bold)
        Me.txtFoodStampAmount.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.txtFoodStampAmount.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.txtFoodStampAmount.Location = New System.Drawing.Point(862, 356)
        Me.txtFoodStampAmount.Name = "txtFoodStampAmount"
        Me.txtFoodStampAmount.Size = New System.Drawing.Size(109, 23)
        Me.txtFoodStampAmount.TabIndex = 45
        Me.txtFoodStampAmount.TabStop = False
        Me.txtFoodStampAmount.Tag = Nothing
        Me.txtFoodStampAmount.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.cmdTender.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdTender.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdTender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdTender.Image = CType(resources.GetObject("cmdTender.Image"), System.Drawing.Image)
        Me.cmdTender.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdTender.Location = New System.Drawing.Point(5, 3)
        Me.cmdTender.Name = "cmdTender"
        Me.cmdTender.Size = New System.Drawing.Size(87, 58)
        Me.cmdTender.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdTender.TabIndex = 10
        Me.cmdTender.Text = "Tender F1"
        Me.cmdTender.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.C1Sizer1.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.C1Sizer1.Controls.Add(Me.cmdExit)
        Me.C1Sizer1.Controls.Add(Me.cmdGiftCard)
        Me.C1Sizer1.Controls.Add(Me.cmdPause)
        Me.C1Sizer1.Controls.Add(Me.cmdDiscount)
        Me.C1Sizer1.Controls.Add(Me.cmdRecall)
        Me.C1Sizer1.Controls.Add(Me.cmdHold)
        Me.C1Sizer1.Controls.Add(Me.cmdPriceCheck)
        Me.C1Sizer1.Controls.Add(Me.cmdCancel)
        Me.C1Sizer1.Controls.Add(Me.cmdRemove)
        Me.C1Sizer1.Controls.Add(Me.cmdMenu)
        Me.C1Sizer1.Controls.Add(Me.cmdTender)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1Sizer1.ForeColor = System.Drawing.Color.Black
        Me.C1Sizer1.GridDefinition = "87.8787878787879:False:False;" & vbTab & "99.290780141844:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 681)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1128, 66)
        Me.C1Sizer1.TabIndex = 47
        Me.C1Sizer1.Text = "C1Sizer1"
        Me.cmdExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdExit.Location = New System.Drawing.Point(1031, 3)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(87, 58)
        Me.cmdExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdExit.TabIndex = 20
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdGiftCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdGiftCard.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdGiftCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdGiftCard.Image = CType(resources.GetObject("cmdGiftCard.Image"), System.Drawing.Image)
        Me.cmdGiftCard.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdGiftCard.Location = New System.Drawing.Point(928, 3)
        Me.cmdGiftCard.Name = "cmdGiftCard"
        Me.cmdGiftCard.Size = New System.Drawing.Size(87, 58)
        Me.cmdGiftCard.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdGiftCard.TabIndex = 19
        Me.cmdGiftCard.Text = "Gift Card"
        Me.cmdGiftCard.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdPause.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPause.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdPause.Location = New System.Drawing.Point(826, 3)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(87, 58)
        Me.cmdPause.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPause.TabIndex = 18
        Me.cmdPause.Text = "Pause F9"
        Me.cmdPause.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdDiscount.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDiscount.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdDiscount.Image = CType(resources.GetObject("cmdDiscount.Image"), System.Drawing.Image)
        Me.cmdDiscount.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdDiscount.Location = New System.Drawing.Point(723, 3)
        Me.cmdDiscount.Name = "cmdDiscount"
        Me.cmdDiscount.Size = New System.Drawing.Size(87, 58)
        Me.cmdDiscount.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDiscount.TabIndex = 17
        Me.cmdDiscount.Text = "Discount F8"
        Me.cmdDiscount.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdRecall.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRecall.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdRecall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdRecall.Image = CType(resources.GetObject("cmdRecall.Image"), System.Drawing.Image)
        Me.cmdRecall.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdRecall.Location = New System.Drawing.Point(621, 3)
        Me.cmdRecall.Name = "cmdRecall"
        Me.cmdRecall.Size = New System.Drawing.Size(87, 58)
        Me.cmdRecall.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRecall.TabIndex = 16
        Me.cmdRecall.Text = "Recall F8"
        Me.cmdRecall.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdHold.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdHold.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdHold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdHold.Image = CType(resources.GetObject("cmdHold.Image"), System.Drawing.Image)
        Me.cmdHold.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdHold.Location = New System.Drawing.Point(518, 3)
        Me.cmdHold.Name = "cmdHold"
        Me.cmdHold.Size = New System.Drawing.Size(87, 58)
        Me.cmdHold.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdHold.TabIndex = 15
        Me.cmdHold.Text = "Hold F7"
        Me.cmdHold.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdPriceCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPriceCheck.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdPriceCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdPriceCheck.Image = CType(resources.GetObject("cmdPriceCheck.Image"), System.Drawing.Image)
        Me.cmdPriceCheck.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdPriceCheck.Location = New System.Drawing.Point(416, 3)
        Me.cmdPriceCheck.Name = "cmdPriceCheck"
        Me.cmdPriceCheck.Size = New System.Drawing.Size(87, 58)
        Me.cmdPriceCheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPriceCheck.TabIndex = 14
        Me.cmdPriceCheck.Text = "Price Check F6"
        Me.cmdPriceCheck.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdCancel.Location = New System.Drawing.Point(313, 3)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(87, 58)
        Me.cmdCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdCancel.TabIndex = 13
        Me.cmdCancel.Text = "Cancel F5"
        Me.cmdCancel.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdRemove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRemove.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdRemove.Image = CType(resources.GetObject("cmdRemove.Image"), System.Drawing.Image)
        Me.cmdRemove.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdRemove.Location = New System.Drawing.Point(211, 3)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(87, 58)
        Me.cmdRemove.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRemove.TabIndex = 12
        Me.cmdRemove.Text = "Remove F3"
        Me.cmdRemove.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.cmdMenu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdMenu.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.134615!)
        Me.cmdMenu.Image = CType(resources.GetObject("cmdMenu.Image"), System.Drawing.Image)
        Me.cmdMenu.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdMenu.Location = New System.Drawing.Point(108, 3)
        Me.cmdMenu.Name = "cmdMenu"
        Me.cmdMenu.Size = New System.Drawing.Size(87, 58)
        Me.cmdMenu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdMenu.TabIndex = 11
        Me.cmdMenu.Text = "Menu F2"
        Me.cmdMenu.TextColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(193, Byte), Integer))
        TileItemElement11.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement11.Text = "<size=15>Shift Report"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem2.Elements.Add(TileItemElement11)
        TileItemElement12.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement12.Text = "<size=15>Product</size>"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame1.Elements.Add(TileItemElement12)
        TileItemElement13.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement13.Text = "<size=15>Department</size>"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame2.Elements.Add(TileItemElement13)
        Me.TileItem2.Frames.Add(TileItemFrame1)
        Me.TileItem2.Frames.Add(TileItemFrame2)
        Me.TileItem2.Id = 3
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        '
        'WICEndorseTableAdapter
        '
        Me.WICEndorseTableAdapter.ClearBeforeFill = True
        '
        'BindingSourceWIC
        '
        Me.BindingSourceWIC.DataMember = "WICEndorse"
        Me.BindingSourceWIC.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesRepsTableAdapter
        '
        Me.SalesRepsTableAdapter.ClearBeforeFill = True
        '
        'SalesRepsBindingSource
        '
        Me.SalesRepsBindingSource.DataMember = "SalesReps"
        Me.SalesRepsBindingSource.DataSource = Me.POSDataSet
        Me.TileItem1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.TileItem1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement14.Text = "<size=15>Log Off"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem1.Elements.Add(TileItemElement14)
        Me.TileItem1.Id = 45
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1129, 748)
        Me.ContextMenuStrip = Me.ContextEditgrid
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.txtTaxRate1)
        Me.Controls.Add(Me.txtTaxRate4)
        Me.Controls.Add(Me.txtOrderNumber)
        Me.Controls.Add(Me.txtTaxRate2)
        Me.Controls.Add(Me.txtTaxRate3)
        Me.Controls.Add(Me.txtFoodStampAmount)
        Me.Controls.Add(Me.txtFoodStampExempt)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmInvoiceClassic"
        Me.ShowIcon = False
        Me.Sizable = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.DockClassic.ResumeLayout(False)
        Me.panelInvoiceClassic.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flexGridInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTotals.ResumeLayout(False)
        Me.PanelTotals.PerformLayout()
        CType(Me.txtItemQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCRVQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PanelCash.ResumeLayout(False)
        Me.SlidePanel1.ResumeLayout(False)
        Me.SlidePanel1.PerformLayout()
        CType(Me.cmdSlide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCustHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockButton.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.DockMenu.ResumeLayout(False)
        Me.C1DockingTabHybrid.ResumeLayout(False)
        Me.PanelGridHybrid.ResumeLayout(False)
        Me.PanelKeys.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.C1Sizer2.PerformLayout()
        Me.PanelTopHybrid.ResumeLayout(False)
        Me.PanelTopHybrid.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabToshiba.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.DockToshiba1.ResumeLayout(False)
        Me.DockToshiba2.ResumeLayout(False)
        Me.DockToshiba3.ResumeLayout(False)
        Me.PanelTopToshiba.ResumeLayout(False)
        Me.PanelTopToshiba.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextEditgrid.ResumeLayout(False)
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtTaxRate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxRate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodStampExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodStampAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceWIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesRepsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
