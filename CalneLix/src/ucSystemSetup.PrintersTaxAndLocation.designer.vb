Imports DevComponents.DotNetBar

Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSystemSetup))
        Dim Style1 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style2 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style3 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style4 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style5 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style6 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style7 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style8 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 16)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Copies"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(232, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 16)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Use Report"
        '
        'DepartmentDrpDown
        '
        Me.DepartmentDrpDown.AllowColMove = True
        Me.DepartmentDrpDown.AllowColSelect = True
        Me.DepartmentDrpDown.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.DepartmentDrpDown.AlternatingRows = False
        Me.DepartmentDrpDown.CaptionStyle = Style1
        Me.DepartmentDrpDown.ColumnCaptionHeight = 17
        Me.DepartmentDrpDown.ColumnFooterHeight = 17
        Me.DepartmentDrpDown.DataSource = Me.DepartmentNameBindingSource
        Me.DepartmentDrpDown.EvenRowStyle = Style2
        Me.DepartmentDrpDown.ExtendRightColumn = True
        Me.DepartmentDrpDown.FetchRowStyles = False
        Me.DepartmentDrpDown.FooterStyle = Style3
        Me.DepartmentDrpDown.HeadingStyle = Style4
        Me.DepartmentDrpDown.HighLightRowStyle = Style5
        Me.DepartmentDrpDown.Images.Add(CType(resources.GetObject("DepartmentDrpDown.Images"), System.Drawing.Image))
        Me.DepartmentDrpDown.Location = New System.Drawing.Point(5, 276)
        Me.DepartmentDrpDown.Name = "DepartmentDrpDown"
        Me.DepartmentDrpDown.OddRowStyle = Style6
        Me.DepartmentDrpDown.RecordSelectorStyle = Style7
        Me.DepartmentDrpDown.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.DepartmentDrpDown.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.[Single]
        Me.DepartmentDrpDown.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.DepartmentDrpDown.ScrollTips = False
        Me.DepartmentDrpDown.Size = New System.Drawing.Size(189, 152)
        Me.DepartmentDrpDown.Style = Style8
        Me.DepartmentDrpDown.TabIndex = 1
        Me.DepartmentDrpDown.TabStop = False
        Me.DepartmentDrpDown.Text = "C1TrueDBDropdown1"
        Me.DepartmentDrpDown.Visible = False
        Me.DepartmentDrpDown.PropBag = resources.GetString("DepartmentDrpDown.PropBag")
        '
        'DepartmentNameBindingSource
        '
        Me.DepartmentNameBindingSource.DataMember = "DepartmentName"
        Me.DepartmentNameBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Printer15
        '
        Me.Printer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer15.FormattingEnabled = True
        Me.Printer15.Location = New System.Drawing.Point(366, 339)
        Me.Printer15.Name = "Printer15"
        Me.Printer15.Size = New System.Drawing.Size(220, 23)
        Me.Printer15.TabIndex = 36
        '
        'Printer14
        '
        Me.Printer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer14.FormattingEnabled = True
        Me.Printer14.Location = New System.Drawing.Point(366, 316)
        Me.Printer14.Name = "Printer14"
        Me.Printer14.Size = New System.Drawing.Size(220, 23)
        Me.Printer14.TabIndex = 34
        '
        'Printer13
        '
        Me.Printer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer13.FormattingEnabled = True
        Me.Printer13.Location = New System.Drawing.Point(366, 293)
        Me.Printer13.Name = "Printer13"
        Me.Printer13.Size = New System.Drawing.Size(220, 23)
        Me.Printer13.TabIndex = 31
        '
        'Printer12
        '
        Me.Printer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer12.FormattingEnabled = True
        Me.Printer12.Location = New System.Drawing.Point(366, 270)
        Me.Printer12.Name = "Printer12"
        Me.Printer12.Size = New System.Drawing.Size(220, 23)
        Me.Printer12.TabIndex = 29
        '
        'Printer11
        '
        Me.Printer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer11.FormattingEnabled = True
        Me.Printer11.Location = New System.Drawing.Point(366, 247)
        Me.Printer11.Name = "Printer11"
        Me.Printer11.Size = New System.Drawing.Size(220, 23)
        Me.Printer11.TabIndex = 16
        '
        'Printer10
        '
        Me.Printer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer10.FormattingEnabled = True
        Me.Printer10.Location = New System.Drawing.Point(366, 224)
        Me.Printer10.Name = "Printer10"
        Me.Printer10.Size = New System.Drawing.Size(220, 23)
        Me.Printer10.TabIndex = 15
        '
        'Printer9
        '
        Me.Printer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer9.FormattingEnabled = True
        Me.Printer9.Location = New System.Drawing.Point(366, 201)
        Me.Printer9.Name = "Printer9"
        Me.Printer9.Size = New System.Drawing.Size(220, 23)
        Me.Printer9.TabIndex = 14
        '
        'Printer8
        '
        Me.Printer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer8.FormattingEnabled = True
        Me.Printer8.Location = New System.Drawing.Point(366, 178)
        Me.Printer8.Name = "Printer8"
        Me.Printer8.Size = New System.Drawing.Size(220, 23)
        Me.Printer8.TabIndex = 13
        '
        'Printer7
        '
        Me.Printer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer7.FormattingEnabled = True
        Me.Printer7.Location = New System.Drawing.Point(366, 155)
        Me.Printer7.Name = "Printer7"
        Me.Printer7.Size = New System.Drawing.Size(220, 23)
        Me.Printer7.TabIndex = 12
        '
        'Printer6
        '
        Me.Printer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer6.FormattingEnabled = True
        Me.Printer6.Location = New System.Drawing.Point(366, 132)
        Me.Printer6.Name = "Printer6"
        Me.Printer6.Size = New System.Drawing.Size(220, 23)
        Me.Printer6.TabIndex = 11
        '
        'Printer5
        '
        Me.Printer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer5.FormattingEnabled = True
        Me.Printer5.Location = New System.Drawing.Point(366, 109)
        Me.Printer5.Name = "Printer5"
        Me.Printer5.Size = New System.Drawing.Size(220, 23)
        Me.Printer5.TabIndex = 10
        '
        'Printer4
        '
        Me.Printer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer4.FormattingEnabled = True
        Me.Printer4.Location = New System.Drawing.Point(366, 86)
        Me.Printer4.Name = "Printer4"
        Me.Printer4.Size = New System.Drawing.Size(220, 23)
        Me.Printer4.TabIndex = 9
        '
        'Printer3
        '
        Me.Printer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer3.FormattingEnabled = True
        Me.Printer3.Location = New System.Drawing.Point(366, 63)
        Me.Printer3.Name = "Printer3"
        Me.Printer3.Size = New System.Drawing.Size(220, 23)
        Me.Printer3.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(367, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 16)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Selected Printer                                       "
        '
        'Printer2
        '
        Me.Printer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer2.FormattingEnabled = True
        Me.Printer2.Location = New System.Drawing.Point(366, 40)
        Me.Printer2.Name = "Printer2"
        Me.Printer2.Size = New System.Drawing.Size(220, 23)
        Me.Printer2.TabIndex = 6
        '
        'Printer1
        '
        Me.Printer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer1.FormattingEnabled = True
        Me.Printer1.Location = New System.Drawing.Point(366, 17)
        Me.Printer1.Name = "Printer1"
        Me.Printer1.Size = New System.Drawing.Size(220, 23)
        Me.Printer1.TabIndex = 5
        '
        'cboInstalledPrinters
        '
        Me.cboInstalledPrinters.AlternatingRows = True
        Me.cboInstalledPrinters.BackColor = System.Drawing.Color.White
        Me.cboInstalledPrinters.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cboInstalledPrinters.DataSource = Me.ReceiptSetupBindingSource
        Me.cboInstalledPrinters.ExtendRightColumn = True
        Me.cboInstalledPrinters.Images.Add(CType(resources.GetObject("cboInstalledPrinters.Images"), System.Drawing.Image))
        Me.cboInstalledPrinters.Location = New System.Drawing.Point(5, 0)
        Me.cboInstalledPrinters.Name = "cboInstalledPrinters"
        Me.cboInstalledPrinters.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.cboInstalledPrinters.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.cboInstalledPrinters.PreviewInfo.ZoomFactor = 75
        Me.cboInstalledPrinters.PrintInfo.PageSettings = CType(resources.GetObject("cboInstalledPrinters.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.cboInstalledPrinters.RecordSelectors = False
        Me.cboInstalledPrinters.RowHeight = 22
        Me.cboInstalledPrinters.RowSubDividerColor = System.Drawing.Color.White
        Me.cboInstalledPrinters.Size = New System.Drawing.Size(215, 480)
        Me.cboInstalledPrinters.TabIndex = 2
        Me.cboInstalledPrinters.Text = "C1TrueDBGrid3"
        Me.cboInstalledPrinters.PropBag = resources.GetString("cboInstalledPrinters.PropBag")
        '
        'ReceiptSetupBindingSource
        '
        Me.ReceiptSetupBindingSource.DataMember = "ReceiptSetup"
        Me.ReceiptSetupBindingSource.DataSource = Me.POSDataSet
        '
        'txtDualMessage
        '
        Me.txtDualMessage.Location = New System.Drawing.Point(7, 270)
        Me.txtDualMessage.Multiline = True
        Me.txtDualMessage.Name = "txtDualMessage"
        Me.txtDualMessage.Size = New System.Drawing.Size(349, 62)
        Me.txtDualMessage.TabIndex = 21
        '
        'ComboHour
        '
        Me.ComboHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHour.FormattingEnabled = True
        Me.ComboHour.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.ComboHour.Location = New System.Drawing.Point(298, 299)
        Me.ComboHour.Name = "ComboHour"
        Me.ComboHour.Size = New System.Drawing.Size(108, 21)
        Me.ComboHour.TabIndex = 7
        '
        'txtBackupPath
        '
        Me.txtBackupPath.Location = New System.Drawing.Point(51, 52)
        Me.txtBackupPath.Name = "txtBackupPath"
        Me.txtBackupPath.Size = New System.Drawing.Size(281, 20)
        Me.txtBackupPath.TabIndex = 43
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.DataSource = Me.TaxInfoBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(469, 3)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(524, 555)
        Me.C1TrueDBGrid1.TabIndex = 1
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'TaxInfoBindingSource
        '
        Me.TaxInfoBindingSource.DataMember = "TaxInfo"
        Me.TaxInfoBindingSource.DataSource = Me.POSDataSet
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.BorderColor = System.Drawing.Color.Transparent
        Me.C1InputPanel1.DataSource = Me.TaxInfoBindingSource
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrTaxInfo)
        Me.C1InputPanel1.Items.Add(Me.navTaxInfo)
        Me.C1InputPanel1.Items.Add(Me.cmdtaxupdate)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblIDNumber)
        Me.C1InputPanel1.Items.Add(Me.numIDNumber)
        Me.C1InputPanel1.Items.Add(Me.lblTaxName)
        Me.C1InputPanel1.Items.Add(Me.txtTaxName)
        Me.C1InputPanel1.Items.Add(Me.lblValue)
        Me.C1InputPanel1.Items.Add(Me.numValue)
        Me.C1InputPanel1.Items.Add(Me.chkTypePercent)
        Me.C1InputPanel1.Items.Add(Me.chkTypeFixed)
        Me.C1InputPanel1.Location = New System.Drawing.Point(3, 68)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(460, 490)
        Me.C1InputPanel1.SmoothScrolling = True
        Me.C1InputPanel1.TabIndex = 0
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Office2003
        '
        'hdrTaxInfo
        '
        Me.hdrTaxInfo.Name = "hdrTaxInfo"
        Me.hdrTaxInfo.Text = "&TaxInfo"
        '
        'navTaxInfo
        '
        Me.navTaxInfo.AddNewImage = CType(resources.GetObject("navTaxInfo.AddNewImage"), System.Drawing.Image)
        Me.navTaxInfo.AddNewToolTip = "Add New"
        Me.navTaxInfo.ApplyImage = CType(resources.GetObject("navTaxInfo.ApplyImage"), System.Drawing.Image)
        Me.navTaxInfo.ApplyToolTip = "Apply Changes"
        Me.navTaxInfo.Break = C1.Win.C1InputPanel.BreakType.None
        Me.navTaxInfo.CancelImage = CType(resources.GetObject("navTaxInfo.CancelImage"), System.Drawing.Image)
        Me.navTaxInfo.CancelToolTip = "Cancel Changes"
        Me.navTaxInfo.DataSource = Me.TaxInfoBindingSource
        Me.navTaxInfo.DeleteImage = CType(resources.GetObject("navTaxInfo.DeleteImage"), System.Drawing.Image)
        Me.navTaxInfo.DeleteToolTip = "Delete"
        Me.navTaxInfo.MoveFirstImage = CType(resources.GetObject("navTaxInfo.MoveFirstImage"), System.Drawing.Image)
        Me.navTaxInfo.MoveFirstToolTip = "Move First"
        Me.navTaxInfo.MoveLastImage = CType(resources.GetObject("navTaxInfo.MoveLastImage"), System.Drawing.Image)
        Me.navTaxInfo.MoveLastToolTip = "Move Last"
        Me.navTaxInfo.MoveNextImage = CType(resources.GetObject("navTaxInfo.MoveNextImage"), System.Drawing.Image)
        Me.navTaxInfo.MoveNextToolTip = "Move Next"
        Me.navTaxInfo.MovePreviousImage = CType(resources.GetObject("navTaxInfo.MovePreviousImage"), System.Drawing.Image)
        Me.navTaxInfo.MovePreviousToolTip = "Move Previous"
        Me.navTaxInfo.Name = "navTaxInfo"
        Me.navTaxInfo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navTaxInfo.ReloadImage = CType(resources.GetObject("navTaxInfo.ReloadImage"), System.Drawing.Image)
        Me.navTaxInfo.ReloadToolTip = "Reload Data"
        Me.navTaxInfo.SaveImage = CType(resources.GetObject("navTaxInfo.SaveImage"), System.Drawing.Image)
        Me.navTaxInfo.SaveToolTip = "Save Data"
        '
        'cmdtaxupdate
        '
        Me.cmdtaxupdate.Image = CType(resources.GetObject("cmdtaxupdate.Image"), System.Drawing.Image)
        Me.cmdtaxupdate.Name = "cmdtaxupdate"
        Me.cmdtaxupdate.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdtaxupdate.Text = "Save / Update"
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
        Me.lblIDNumber.Width = 57
        '
        'numIDNumber
        '
        Me.numIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TaxInfoBindingSource, "IDNumber", True))
        Me.numIDNumber.Format = "0"
        Me.numIDNumber.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numIDNumber.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numIDNumber.Name = "numIDNumber"
        '
        'lblTaxName
        '
        Me.lblTaxName.Name = "lblTaxName"
        Me.lblTaxName.Text = "Tax &Name:"
        Me.lblTaxName.Width = 57
        '
        'txtTaxName
        '
        Me.txtTaxName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TaxInfoBindingSource, "TaxName", True))
        Me.txtTaxName.Name = "txtTaxName"
        Me.txtTaxName.Width = 200
        '
        'lblValue
        '
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Text = "&Value:"
        Me.lblValue.Width = 57
        '
        'numValue
        '
        Me.numValue.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TaxInfoBindingSource, "Value", True))
        Me.numValue.Format = "N2"
        Me.numValue.Name = "numValue"
        '
        'chkTypePercent
        '
        Me.chkTypePercent.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TaxInfoBindingSource, "TypePercent", True))
        Me.chkTypePercent.Name = "chkTypePercent"
        Me.chkTypePercent.Text = "Type &Percent"
        '
        'chkTypeFixed
        '
        Me.chkTypeFixed.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TaxInfoBindingSource, "TypeFixed", True))
        Me.chkTypeFixed.Name = "chkTypeFixed"
        Me.chkTypeFixed.Text = "Type &Fixed"
        '
        'C1InputPanel2
        '
        Me.C1InputPanel2.BackColor = System.Drawing.Color.White
        Me.C1InputPanel2.BorderColor = System.Drawing.Color.White
        Me.C1InputPanel2.DataSource = Me.LocationInfoBindingSource
        Me.C1InputPanel2.ErrorFrameColor = System.Drawing.Color.DodgerBlue
        Me.C1InputPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel2.Items.Add(Me.hdrLocationInfo)
        Me.C1InputPanel2.Items.Add(Me.cmdLocationUpdate)
        Me.C1InputPanel2.Items.Add(Me.sepLine1)
        Me.C1InputPanel2.Items.Add(Me.lblLocationName)
        Me.C1InputPanel2.Items.Add(Me.txtLocationName)
        Me.C1InputPanel2.Items.Add(Me.lblNumber)
        Me.C1InputPanel2.Items.Add(Me.txtNumber)
        Me.C1InputPanel2.Items.Add(Me.lblAddressOne)
        Me.C1InputPanel2.Items.Add(Me.txtAddressOne)
        Me.C1InputPanel2.Items.Add(Me.lblAddressTwo)
        Me.C1InputPanel2.Items.Add(Me.txtAddressTwo)
        Me.C1InputPanel2.Items.Add(Me.lblCity)
        Me.C1InputPanel2.Items.Add(Me.txtCity)
        Me.C1InputPanel2.Items.Add(Me.lblState)
        Me.C1InputPanel2.Items.Add(Me.txtState)
        Me.C1InputPanel2.Items.Add(Me.lblZipCode)
        Me.C1InputPanel2.Items.Add(Me.txtZipCode)
        Me.C1InputPanel2.Items.Add(Me.lblCountry)
        Me.C1InputPanel2.Items.Add(Me.txtCountry)
        Me.C1InputPanel2.Items.Add(Me.lblPhone)
        Me.C1InputPanel2.Items.Add(Me.txtPhone)
        Me.C1InputPanel2.Items.Add(Me.lblFax)
        Me.C1InputPanel2.Items.Add(Me.txtFax)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader2)
        Me.C1InputPanel2.Items.Add(Me.lblPhoneMSA)
        Me.C1InputPanel2.Items.Add(Me.txtPhoneMSA)
        Me.C1InputPanel2.Items.Add(Me.lblFaxMSA)
        Me.C1InputPanel2.Items.Add(Me.txtFaxMSA)
        Me.C1InputPanel2.Items.Add(Me.lblVendorID)
        Me.C1InputPanel2.Items.Add(Me.txtVendorID)
        Me.C1InputPanel2.Items.Add(Me.lblProjID)
        Me.C1InputPanel2.Items.Add(Me.txtProjID)
        Me.C1InputPanel2.Items.Add(Me.lblContactFirst)
        Me.C1InputPanel2.Items.Add(Me.txtContactFirst)
        Me.C1InputPanel2.Items.Add(Me.lblContactLast)
        Me.C1InputPanel2.Items.Add(Me.txtContactLast)
        Me.C1InputPanel2.Items.Add(Me.lblContactNumber)
        Me.C1InputPanel2.Items.Add(Me.txtContactNumber)
        Me.C1InputPanel2.Items.Add(Me.lblMeasuresPur)
        Me.C1InputPanel2.Items.Add(Me.txtMeasuresPur)
        Me.C1InputPanel2.Items.Add(Me.lblMeasuresBid)
        Me.C1InputPanel2.Items.Add(Me.txtMeasuresBid)
        Me.C1InputPanel2.Items.Add(Me.lblMeasuresSid)
        Me.C1InputPanel2.Items.Add(Me.txtMeasuresSid)
        Me.C1InputPanel2.Items.Add(Me.lblInventoryResubmission)
        Me.C1InputPanel2.Items.Add(Me.txtInventoryResubmission)
        Me.C1InputPanel2.Items.Add(Me.lblMeasureCodeOne)
        Me.C1InputPanel2.Items.Add(Me.txtMeasureCodeOne)
        Me.C1InputPanel2.Items.Add(Me.lblMeasureCodeTwo)
        Me.C1InputPanel2.Items.Add(Me.txtMeasureCodeTwo)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader1)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsOne)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsOne)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsTwo)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsTwo)
        Me.C1InputPanel2.Items.Add(Me.InputLabel4)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsThree)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsFour)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsFour)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader3)
        Me.C1InputPanel2.Items.Add(Me.InputLabel2)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox2)
        Me.C1InputPanel2.Items.Add(Me.InputLabel3)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox3)
        Me.C1InputPanel2.Items.Add(Me.InputLabel6)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox6)
        Me.C1InputPanel2.Items.Add(Me.InputLabel7)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox7)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsThree)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox5)
        Me.C1InputPanel2.Items.Add(Me.InputLabel5)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox8)
        Me.C1InputPanel2.Items.Add(Me.InputLabel8)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox4)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader5)
        Me.C1InputPanel2.Items.Add(Me.InputLabel1)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox1)
        Me.C1InputPanel2.Items.Add(Me.InputLabel9)
        Me.C1InputPanel2.Items.Add(Me.InputTextBox9)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader4)
        Me.C1InputPanel2.Items.Add(Me.InputButton1)
        Me.C1InputPanel2.Items.Add(Me.ItemImage)
        Me.C1InputPanel2.Location = New System.Drawing.Point(3, 68)
        Me.C1InputPanel2.Name = "C1InputPanel2"
        Me.C1InputPanel2.Size = New System.Drawing.Size(766, 594)
        Me.C1InputPanel2.TabIndex = 0
        Me.C1InputPanel2.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Office2003
        '
        'LocationInfoBindingSource
        '
        Me.LocationInfoBindingSource.DataMember = "LocationInfo"
        Me.LocationInfoBindingSource.DataSource = Me.POSDataSet
        '
        'hdrLocationInfo
        '
        Me.hdrLocationInfo.Name = "hdrLocationInfo"
        Me.hdrLocationInfo.Text = "&LocationInfo"
        '
        'cmdLocationUpdate
        '
        Me.cmdLocationUpdate.Height = 34
        Me.cmdLocationUpdate.Image = CType(resources.GetObject("cmdLocationUpdate.Image"), System.Drawing.Image)
        Me.cmdLocationUpdate.Name = "cmdLocationUpdate"
        Me.cmdLocationUpdate.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdLocationUpdate.Text = "Update"
        Me.cmdLocationUpdate.Width = 78
        '
        'sepLine1
        '
        Me.sepLine1.Height = 11
        Me.sepLine1.Name = "sepLine1"
        Me.sepLine1.Width = 350
        '
        'lblLocationName
        '
        Me.lblLocationName.Name = "lblLocationName"
        Me.lblLocationName.Text = "L&ocation Name:"
        Me.lblLocationName.Width = 124
        '
        'txtLocationName
        '
        Me.txtLocationName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "LocationName", True))
        Me.txtLocationName.Name = "txtLocationName"
        Me.txtLocationName.Width = 200
        '
        'lblNumber
        '
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Text = "N&umber:"
        Me.lblNumber.Width = 124
        '
        'txtNumber
        '
        Me.txtNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Number", True))
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Width = 79
        '
        'lblAddressOne
        '
        Me.lblAddressOne.Name = "lblAddressOne"
        Me.lblAddressOne.Text = "&Address One:"
        Me.lblAddressOne.Width = 124
        '
        'txtAddressOne
        '
        Me.txtAddressOne.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "AddressOne", True))
        Me.txtAddressOne.Name = "txtAddressOne"
        Me.txtAddressOne.Width = 200
        '
        'lblAddressTwo
        '
        Me.lblAddressTwo.Name = "lblAddressTwo"
        Me.lblAddressTwo.Text = "A&ddress Two:"
        Me.lblAddressTwo.Width = 124
        '
        'txtAddressTwo
        '
        Me.txtAddressTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "AddressTwo", True))
        Me.txtAddressTwo.Name = "txtAddressTwo"
        Me.txtAddressTwo.Width = 200
        '
        'lblCity
        '
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Text = "&City:"
        Me.lblCity.Width = 124
        '
        'txtCity
        '
        Me.txtCity.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "City", True))
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Width = 200
        '
        'lblState
        '
        Me.lblState.Name = "lblState"
        Me.lblState.Padding = New System.Windows.Forms.Padding(0, 42, 0, 0)
        Me.lblState.Text = "&State:"
        Me.lblState.Width = 124
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "State", True))
        Me.txtState.Name = "txtState"
        Me.txtState.Padding = New System.Windows.Forms.Padding(0, 42, 0, 0)
        Me.txtState.Width = 200
        '
        'lblZipCode
        '
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Text = "&Zip Code:"
        Me.lblZipCode.Width = 124
        '
        'txtZipCode
        '
        Me.txtZipCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ZipCode", True))
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Width = 200
        '
        'lblCountry
        '
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Text = "Count&ry:"
        Me.lblCountry.Width = 124
        '
        'txtCountry
        '
        Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Country", True))
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Width = 200
        '
        'lblPhone
        '
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Text = "P&hone:"
        Me.lblPhone.Width = 124
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Phone", True))
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Width = 200
        '
        'lblFax
        '
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Text = "Fax:"
        Me.lblFax.Width = 124
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Fax", True))
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Width = 200
        '
        'InputGroupHeader2
        '
        Me.InputGroupHeader2.Collapsible = True
        Me.InputGroupHeader2.Name = "InputGroupHeader2"
        Me.InputGroupHeader2.Text = "MSA Reporting Requirements"
        '
        'lblPhoneMSA
        '
        Me.lblPhoneMSA.Name = "lblPhoneMSA"
        Me.lblPhoneMSA.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblPhoneMSA.Text = "Phone &MSA:"
        Me.lblPhoneMSA.Width = 124
        '
        'txtPhoneMSA
        '
        Me.txtPhoneMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "PhoneMSA", True))
        Me.txtPhoneMSA.Name = "txtPhoneMSA"
        Me.txtPhoneMSA.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.txtPhoneMSA.Width = 200
        '
        'lblFaxMSA
        '
        Me.lblFaxMSA.Name = "lblFaxMSA"
        Me.lblFaxMSA.Text = "Fa&x MSA:"
        Me.lblFaxMSA.Width = 124
        '
        'txtFaxMSA
        '
        Me.txtFaxMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "FaxMSA", True))
        Me.txtFaxMSA.Name = "txtFaxMSA"
        Me.txtFaxMSA.Width = 200
        '
        'lblVendorID
        '
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.Text = "V&endor ID:"
        Me.lblVendorID.Width = 124
        '
        'txtVendorID
        '
        Me.txtVendorID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "VendorID", True))
        Me.txtVendorID.Name = "txtVendorID"
        Me.txtVendorID.Width = 200
        '
        'lblProjID
        '
        Me.lblProjID.Name = "lblProjID"
        Me.lblProjID.Text = "Pro&j ID:"
        Me.lblProjID.Width = 124
        '
        'txtProjID
        '
        Me.txtProjID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ProjID", True))
        Me.txtProjID.Name = "txtProjID"
        Me.txtProjID.Width = 200
        '
        'lblContactFirst
        '
        Me.lblContactFirst.Name = "lblContactFirst"
        Me.lblContactFirst.Text = "Contact First:"
        Me.lblContactFirst.Width = 124
        '
        'txtContactFirst
        '
        Me.txtContactFirst.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ContactFirst", True))
        Me.txtContactFirst.Name = "txtContactFirst"
        Me.txtContactFirst.Width = 200
        '
        'lblContactLast
        '
        Me.lblContactLast.Name = "lblContactLast"
        Me.lblContactLast.Text = "Contact Last:"
        Me.lblContactLast.Width = 124
        '
        'txtContactLast
        '
        Me.txtContactLast.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ContactLast", True))
        Me.txtContactLast.Name = "txtContactLast"
        Me.txtContactLast.Width = 200
        '
        'lblContactNumber
        '
        Me.lblContactNumber.Name = "lblContactNumber"
        Me.lblContactNumber.Text = "Contact Num&ber:"
        Me.lblContactNumber.Width = 124
        '
        'txtContactNumber
        '
        Me.txtContactNumber.Break = C1.Win.C1InputPanel.BreakType.Column
        Me.txtContactNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ContactNumber", True))
        Me.txtContactNumber.Name = "txtContactNumber"
        Me.txtContactNumber.Width = 200
        '
        'lblMeasuresPur
        '
        Me.lblMeasuresPur.Name = "lblMeasuresPur"
        Me.lblMeasuresPur.Padding = New System.Windows.Forms.Padding(20, 5, 0, 0)
        Me.lblMeasuresPur.Text = "Measures Pur:"
        Me.lblMeasuresPur.Width = 126
        '
        'txtMeasuresPur
        '
        Me.txtMeasuresPur.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresPur", True))
        Me.txtMeasuresPur.Name = "txtMeasuresPur"
        Me.txtMeasuresPur.Padding = New System.Windows.Forms.Padding(21, 5, 0, 0)
        Me.txtMeasuresPur.Width = 222
        '
        'lblMeasuresBid
        '
        Me.lblMeasuresBid.Name = "lblMeasuresBid"
        Me.lblMeasuresBid.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblMeasuresBid.Text = "Measures Bid:"
        Me.lblMeasuresBid.Width = 126
        '
        'txtMeasuresBid
        '
        Me.txtMeasuresBid.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresBid", True))
        Me.txtMeasuresBid.Name = "txtMeasuresBid"
        Me.txtMeasuresBid.Padding = New System.Windows.Forms.Padding(21, 0, 0, 0)
        Me.txtMeasuresBid.Width = 222
        '
        'lblMeasuresSid
        '
        Me.lblMeasuresSid.Name = "lblMeasuresSid"
        Me.lblMeasuresSid.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblMeasuresSid.Text = "Measures Sid:"
        Me.lblMeasuresSid.Width = 126
        '
        'txtMeasuresSid
        '
        Me.txtMeasuresSid.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresSid", True))
        Me.txtMeasuresSid.Name = "txtMeasuresSid"
        Me.txtMeasuresSid.Padding = New System.Windows.Forms.Padding(21, 0, 0, 0)
        Me.txtMeasuresSid.Width = 222
        '
        'lblInventoryResubmission
        '
        Me.lblInventoryResubmission.Name = "lblInventoryResubmission"
        Me.lblInventoryResubmission.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblInventoryResubmission.Text = "Inventor&y Resubmission:"
        Me.lblInventoryResubmission.Width = 126
        '
        'txtInventoryResubmission
        '
        Me.txtInventoryResubmission.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "InventoryResubmission", True))
        Me.txtInventoryResubmission.Name = "txtInventoryResubmission"
        Me.txtInventoryResubmission.Padding = New System.Windows.Forms.Padding(21, 0, 0, 0)
        Me.txtInventoryResubmission.Width = 222
        '
        'lblMeasureCodeOne
        '
        Me.lblMeasureCodeOne.Name = "lblMeasureCodeOne"
        Me.lblMeasureCodeOne.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblMeasureCodeOne.Text = "Measure Code One:"
        Me.lblMeasureCodeOne.Width = 126
        '
        'txtMeasureCodeOne
        '
        Me.txtMeasureCodeOne.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasureCodeOne", True))
        Me.txtMeasureCodeOne.Name = "txtMeasureCodeOne"
        Me.txtMeasureCodeOne.Padding = New System.Windows.Forms.Padding(21, 0, 0, 0)
        Me.txtMeasureCodeOne.Width = 222
        '
        'lblMeasureCodeTwo
        '
        Me.lblMeasureCodeTwo.Name = "lblMeasureCodeTwo"
        Me.lblMeasureCodeTwo.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblMeasureCodeTwo.Text = "Measure Code T&wo:"
        Me.lblMeasureCodeTwo.Width = 126
        '
        'txtMeasureCodeTwo
        '
        Me.txtMeasureCodeTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasureCodeTwo", True))
        Me.txtMeasureCodeTwo.Name = "txtMeasureCodeTwo"
        Me.txtMeasureCodeTwo.Padding = New System.Windows.Forms.Padding(21, 0, 0, 0)
        Me.txtMeasureCodeTwo.Width = 222
        '
        'InputGroupHeader1
        '
        Me.InputGroupHeader1.Collapsible = True
        Me.InputGroupHeader1.Name = "InputGroupHeader1"
        Me.InputGroupHeader1.Text = "Invoice Comments"
        '
        'lblCommentsOne
        '
        Me.lblCommentsOne.Name = "lblCommentsOne"
        Me.lblCommentsOne.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.lblCommentsOne.Text = "Comments One:"
        Me.lblCommentsOne.Width = 124
        '
        'txtCommentsOne
        '
        Me.txtCommentsOne.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsOne", True))
        Me.txtCommentsOne.MaxLength = 500
        Me.txtCommentsOne.Name = "txtCommentsOne"
        Me.txtCommentsOne.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.txtCommentsOne.Width = 561
        '
        'lblCommentsTwo
        '
        Me.lblCommentsTwo.Name = "lblCommentsTwo"
        Me.lblCommentsTwo.Text = "Comments Two:"
        Me.lblCommentsTwo.Width = 124
        '
        'txtCommentsTwo
        '
        Me.txtCommentsTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsTwo", True))
        Me.txtCommentsTwo.MaxLength = 500
        Me.txtCommentsTwo.Name = "txtCommentsTwo"
        Me.txtCommentsTwo.Width = 561
        '
        'InputLabel4
        '
        Me.InputLabel4.Name = "InputLabel4"
        Me.InputLabel4.Text = "Comments Three:"
        Me.InputLabel4.Width = 124
        '
        'txtCommentsThree
        '
        Me.txtCommentsThree.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsThree", True))
        Me.txtCommentsThree.MaxLength = 500
        Me.txtCommentsThree.Name = "txtCommentsThree"
        Me.txtCommentsThree.Width = 561
        '
        'lblCommentsFour
        '
        Me.lblCommentsFour.Name = "lblCommentsFour"
        Me.lblCommentsFour.Text = "Comments Four:"
        Me.lblCommentsFour.Width = 124
        '
        'txtCommentsFour
        '
        Me.txtCommentsFour.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsFour", True))
        Me.txtCommentsFour.MaxLength = 500
        Me.txtCommentsFour.Name = "txtCommentsFour"
        Me.txtCommentsFour.Width = 561
        '
        'InputGroupHeader3
        '
        Me.InputGroupHeader3.Collapsed = True
        Me.InputGroupHeader3.Collapsible = True
        Me.InputGroupHeader3.Name = "InputGroupHeader3"
        Me.InputGroupHeader3.Text = "Bank Endorsement"
        '
        'InputLabel2
        '
        Me.InputLabel2.Name = "InputLabel2"
        Me.InputLabel2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputLabel2.Text = "Bank 1:"
        Me.InputLabel2.Width = 124
        '
        'InputTextBox2
        '
        Me.InputTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank1", True))
        Me.InputTextBox2.MaxLength = 500
        Me.InputTextBox2.Name = "InputTextBox2"
        Me.InputTextBox2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.InputTextBox2.Width = 561
        '
        'InputLabel3
        '
        Me.InputLabel3.Name = "InputLabel3"
        Me.InputLabel3.Text = "Bank 2:"
        Me.InputLabel3.Width = 124
        '
        'InputTextBox3
        '
        Me.InputTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank2", True))
        Me.InputTextBox3.MaxLength = 500
        Me.InputTextBox3.Name = "InputTextBox3"
        Me.InputTextBox3.Width = 561
        '
        'InputLabel6
        '
        Me.InputLabel6.Name = "InputLabel6"
        Me.InputLabel6.Text = "Bank 3:"
        Me.InputLabel6.Width = 124
        '
        'InputTextBox6
        '
        Me.InputTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank3", True))
        Me.InputTextBox6.MaxLength = 500
        Me.InputTextBox6.Name = "InputTextBox6"
        Me.InputTextBox6.Width = 561
        '
        'InputLabel7
        '
        Me.InputLabel7.Name = "InputLabel7"
        Me.InputLabel7.Text = "Bank 4:"
        Me.InputLabel7.Width = 124
        '
        'InputTextBox7
        '
        Me.InputTextBox7.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank4", True))
        Me.InputTextBox7.MaxLength = 500
        Me.InputTextBox7.Name = "InputTextBox7"
        Me.InputTextBox7.Width = 561
        '
        'lblCommentsThree
        '
        Me.lblCommentsThree.Name = "lblCommentsThree"
        Me.lblCommentsThree.Text = "Bank 5:"
        Me.lblCommentsThree.Width = 124
        '
        'InputTextBox5
        '
        Me.InputTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank5", True))
        Me.InputTextBox5.MaxLength = 500
        Me.InputTextBox5.Name = "InputTextBox5"
        Me.InputTextBox5.Width = 561
        '
        'InputLabel5
        '
        Me.InputLabel5.Name = "InputLabel5"
        Me.InputLabel5.Text = "Bank 6:"
        Me.InputLabel5.Width = 124
        '
        'InputTextBox8
        '
        Me.InputTextBox8.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank6", True))
        Me.InputTextBox8.MaxLength = 500
        Me.InputTextBox8.Name = "InputTextBox8"
        Me.InputTextBox8.Width = 561
        '
        'InputLabel8
        '
        Me.InputLabel8.Name = "InputLabel8"
        Me.InputLabel8.Text = "Bank 7:"
        Me.InputLabel8.Width = 124
        '
        'InputTextBox4
        '
        Me.InputTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank7", True))
        Me.InputTextBox4.MaxLength = 500
        Me.InputTextBox4.Name = "InputTextBox4"
        Me.InputTextBox4.Width = 561
        '
        'InputGroupHeader5
        '
        Me.InputGroupHeader5.Collapsed = True
        Me.InputGroupHeader5.Collapsible = True
        Me.InputGroupHeader5.Name = "InputGroupHeader5"
        Me.InputGroupHeader5.Text = "WIC"
        '
        'InputLabel1
        '
        Me.InputLabel1.Name = "InputLabel1"
        Me.InputLabel1.Text = "FTP User ID:"
        Me.InputLabel1.Width = 124
        '
        'InputTextBox1
        '
        Me.InputTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "WicUserID", True))
        Me.InputTextBox1.MaxLength = 500
        Me.InputTextBox1.Name = "InputTextBox1"
        Me.InputTextBox1.Width = 162
        '
        'InputLabel9
        '
        Me.InputLabel9.Name = "InputLabel9"
        Me.InputLabel9.Text = "FTP Password:"
        Me.InputLabel9.Width = 124
    End Sub
End Class
