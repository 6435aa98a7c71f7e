Partial Class frmFirstTime
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFirstTime))
        Dim Style1 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style2 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style3 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style4 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style5 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style6 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style7 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style8 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        '
        'txtTemplate
        '
        Me.txtTemplate.Items.AddRange(New Object() {"CashReceipt1", "CashReceipt3", "CashReceipt4", "CashReceipt5", "CashReceipt6", "CashReceipt7", "CashReceipt10", "CashReceipt11", "CashReceipt40_1", "CashReceipt40_2", "CashReceipt40_3", "CashReceipt40_4", "CashReceipt40_5", "CashReceipt40_6", "", "CashReceipt_Metro_1", "CashReceipt_Metro_2", "CashReceipt_Metro_3"})
        Me.txtTemplate.Location = New System.Drawing.Point(609, 23)
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.Size = New System.Drawing.Size(493, 29)
        Me.txtTemplate.Style = MetroFramework.MetroColorStyle.Silver
        Me.txtTemplate.TabIndex = 129
        Me.txtTemplate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(609, -5)
        Me.MetroLabel32.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(106, 19)
        Me.MetroLabel32.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel32.TabIndex = 128
        Me.MetroLabel32.Text = "Invoice Template"
        Me.MetroLabel32.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel32.UseStyleColors = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.chkUseKDS)
        Me.Panel6.Controls.Add(Me.ChkUseReport19)
        Me.Panel6.Controls.Add(Me.ChkUseReport18)
        Me.Panel6.Controls.Add(Me.ChkUseReport17)
        Me.Panel6.Controls.Add(Me.ChkUseReport16)
        Me.Panel6.Controls.Add(Me.ChkUseReport15)
        Me.Panel6.Controls.Add(Me.ChkUseReport14)
        Me.Panel6.Controls.Add(Me.ChkUseReport13)
        Me.Panel6.Controls.Add(Me.ChkUseReport12)
        Me.Panel6.Controls.Add(Me.ChkUseReport11)
        Me.Panel6.Controls.Add(Me.ChkUseReport10)
        Me.Panel6.Controls.Add(Me.ChkUseReport9)
        Me.Panel6.Controls.Add(Me.ChkUseReport8)
        Me.Panel6.Controls.Add(Me.ChkUseReport7)
        Me.Panel6.Controls.Add(Me.ChkUseReport6)
        Me.Panel6.Controls.Add(Me.ChkUseReport5)
        Me.Panel6.Controls.Add(Me.ChkUseReport4)
        Me.Panel6.Controls.Add(Me.ChkUseReport3)
        Me.Panel6.Controls.Add(Me.ChkUseReport2)
        Me.Panel6.Controls.Add(Me.ChkUseReport1)
        Me.Panel6.Controls.Add(Me.cmdpathDump)
        Me.Panel6.Controls.Add(Me.txtKDSDumpPath)
        Me.Panel6.Controls.Add(Me.txtCopies19)
        Me.Panel6.Controls.Add(Me.cboInstalledPrinters)
        Me.Panel6.Controls.Add(Me.DepartmentDrpDown)
        Me.Panel6.Controls.Add(Me.Printer19)
        Me.Panel6.Controls.Add(Me.Printer4)
        Me.Panel6.Controls.Add(Me.txtCopies18)
        Me.Panel6.Controls.Add(Me.Printer1)
        Me.Panel6.Controls.Add(Me.Printer2)
        Me.Panel6.Controls.Add(Me.Printer18)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.txtCopies17)
        Me.Panel6.Controls.Add(Me.Printer3)
        Me.Panel6.Controls.Add(Me.Printer5)
        Me.Panel6.Controls.Add(Me.Printer17)
        Me.Panel6.Controls.Add(Me.Printer6)
        Me.Panel6.Controls.Add(Me.txtCopies16)
        Me.Panel6.Controls.Add(Me.Printer7)
        Me.Panel6.Controls.Add(Me.Printer8)
        Me.Panel6.Controls.Add(Me.Printer16)
        Me.Panel6.Controls.Add(Me.Printer9)
        Me.Panel6.Controls.Add(Me.txtCopies15)
        Me.Panel6.Controls.Add(Me.Printer10)
        Me.Panel6.Controls.Add(Me.txtCopies14)
        Me.Panel6.Controls.Add(Me.Printer11)
        Me.Panel6.Controls.Add(Me.txtCopies13)
        Me.Panel6.Controls.Add(Me.Printer12)
        Me.Panel6.Controls.Add(Me.txtCopies12)
        Me.Panel6.Controls.Add(Me.Printer13)
        Me.Panel6.Controls.Add(Me.txtCopies11)
        Me.Panel6.Controls.Add(Me.Printer14)
        Me.Panel6.Controls.Add(Me.txtCopies10)
        Me.Panel6.Controls.Add(Me.Printer15)
        Me.Panel6.Controls.Add(Me.txtCopies9)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.txtCopies8)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.txtCopies7)
        Me.Panel6.Controls.Add(Me.txtCopies6)
        Me.Panel6.Controls.Add(Me.txtCopies5)
        Me.Panel6.Controls.Add(Me.txtCopies4)
        Me.Panel6.Controls.Add(Me.txtCopies3)
        Me.Panel6.Controls.Add(Me.txtCopies2)
        Me.Panel6.Controls.Add(Me.txtCopies1)
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(600, 494)
        Me.Panel6.TabIndex = 127
        '
        'chkUseKDS
        '
        Me.chkUseKDS.AutoSize = True
        Me.chkUseKDS.Location = New System.Drawing.Point(245, 463)
        Me.chkUseKDS.Name = "chkUseKDS"
        Me.chkUseKDS.Size = New System.Drawing.Size(66, 15)
        Me.chkUseKDS.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseKDS.TabIndex = 125
        Me.chkUseKDS.Text = "Use KDS"
        Me.chkUseKDS.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseKDS.UseStyleColors = True
        Me.chkUseKDS.UseVisualStyleBackColor = True
        '
        'ChkUseReport19
        '
        Me.ChkUseReport19.AutoSize = True
        Me.ChkUseReport19.Location = New System.Drawing.Point(226, 437)
        Me.ChkUseReport19.Name = "ChkUseReport19"
        Me.ChkUseReport19.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport19.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport19.TabIndex = 124
        Me.ChkUseReport19.Text = "Off"
        Me.ChkUseReport19.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport19.UseVisualStyleBackColor = True
        '
        'ChkUseReport18
        '
        Me.ChkUseReport18.AutoSize = True
        Me.ChkUseReport18.Location = New System.Drawing.Point(226, 413)
        Me.ChkUseReport18.Name = "ChkUseReport18"
        Me.ChkUseReport18.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport18.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport18.TabIndex = 123
        Me.ChkUseReport18.Text = "Off"
        Me.ChkUseReport18.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport18.UseVisualStyleBackColor = True
        '
        'ChkUseReport17
        '
        Me.ChkUseReport17.AutoSize = True
        Me.ChkUseReport17.Location = New System.Drawing.Point(226, 390)
        Me.ChkUseReport17.Name = "ChkUseReport17"
        Me.ChkUseReport17.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport17.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport17.TabIndex = 122
        Me.ChkUseReport17.Text = "Off"
        Me.ChkUseReport17.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport17.UseVisualStyleBackColor = True
        '
        'ChkUseReport16
        '
        Me.ChkUseReport16.AutoSize = True
        Me.ChkUseReport16.Location = New System.Drawing.Point(226, 368)
        Me.ChkUseReport16.Name = "ChkUseReport16"
        Me.ChkUseReport16.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport16.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport16.TabIndex = 121
        Me.ChkUseReport16.Text = "Off"
        Me.ChkUseReport16.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport16.UseVisualStyleBackColor = True
        '
        'ChkUseReport15
        '
        Me.ChkUseReport15.AutoSize = True
        Me.ChkUseReport15.Location = New System.Drawing.Point(226, 344)
        Me.ChkUseReport15.Name = "ChkUseReport15"
        Me.ChkUseReport15.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport15.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport15.TabIndex = 120
        Me.ChkUseReport15.Text = "Off"
        Me.ChkUseReport15.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport15.UseVisualStyleBackColor = True
        '
        'ChkUseReport14
        '
        Me.ChkUseReport14.AutoSize = True
        Me.ChkUseReport14.Location = New System.Drawing.Point(226, 321)
        Me.ChkUseReport14.Name = "ChkUseReport14"
        Me.ChkUseReport14.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport14.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport14.TabIndex = 119
        Me.ChkUseReport14.Text = "Off"
        Me.ChkUseReport14.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport14.UseVisualStyleBackColor = True
        '
        'ChkUseReport13
        '
        Me.ChkUseReport13.AutoSize = True
        Me.ChkUseReport13.Location = New System.Drawing.Point(226, 298)
        Me.ChkUseReport13.Name = "ChkUseReport13"
        Me.ChkUseReport13.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport13.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport13.TabIndex = 118
        Me.ChkUseReport13.Text = "Off"
        Me.ChkUseReport13.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport13.UseVisualStyleBackColor = True
        '
        'ChkUseReport12
        '
        Me.ChkUseReport12.AutoSize = True
        Me.ChkUseReport12.Location = New System.Drawing.Point(226, 275)
        Me.ChkUseReport12.Name = "ChkUseReport12"
        Me.ChkUseReport12.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport12.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport12.TabIndex = 117
        Me.ChkUseReport12.Text = "Off"
        Me.ChkUseReport12.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport12.UseVisualStyleBackColor = True
        '
        'ChkUseReport11
        '
        Me.ChkUseReport11.AutoSize = True
        Me.ChkUseReport11.Location = New System.Drawing.Point(226, 253)
        Me.ChkUseReport11.Name = "ChkUseReport11"
        Me.ChkUseReport11.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport11.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport11.TabIndex = 116
        Me.ChkUseReport11.Text = "Off"
        Me.ChkUseReport11.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport11.UseVisualStyleBackColor = True
        '
        'ChkUseReport10
        '
        Me.ChkUseReport10.AutoSize = True
        Me.ChkUseReport10.Location = New System.Drawing.Point(226, 229)
        Me.ChkUseReport10.Name = "ChkUseReport10"
        Me.ChkUseReport10.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport10.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport10.TabIndex = 115
        Me.ChkUseReport10.Text = "Off"
        Me.ChkUseReport10.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport10.UseVisualStyleBackColor = True
        '
        'ChkUseReport9
        '
        Me.ChkUseReport9.AutoSize = True
        Me.ChkUseReport9.Location = New System.Drawing.Point(226, 206)
        Me.ChkUseReport9.Name = "ChkUseReport9"
        Me.ChkUseReport9.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport9.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport9.TabIndex = 114
        Me.ChkUseReport9.Text = "Off"
        Me.ChkUseReport9.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport9.UseVisualStyleBackColor = True
        '
        'ChkUseReport8
        '
        Me.ChkUseReport8.AutoSize = True
        Me.ChkUseReport8.Location = New System.Drawing.Point(226, 183)
        Me.ChkUseReport8.Name = "ChkUseReport8"
        Me.ChkUseReport8.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport8.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport8.TabIndex = 113
        Me.ChkUseReport8.Text = "Off"
        Me.ChkUseReport8.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport8.UseVisualStyleBackColor = True
        '
        'ChkUseReport7
        '
        Me.ChkUseReport7.AutoSize = True
        Me.ChkUseReport7.Location = New System.Drawing.Point(226, 160)
        Me.ChkUseReport7.Name = "ChkUseReport7"
        Me.ChkUseReport7.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport7.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport7.TabIndex = 112
        Me.ChkUseReport7.Text = "Off"
        Me.ChkUseReport7.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport7.UseVisualStyleBackColor = True
        '
        'ChkUseReport6
        '
        Me.ChkUseReport6.AutoSize = True
        Me.ChkUseReport6.Location = New System.Drawing.Point(226, 138)
        Me.ChkUseReport6.Name = "ChkUseReport6"
        Me.ChkUseReport6.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport6.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport6.TabIndex = 111
        Me.ChkUseReport6.Text = "Off"
        Me.ChkUseReport6.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport6.UseVisualStyleBackColor = True
        '
        'ChkUseReport5
        '
        Me.ChkUseReport5.AutoSize = True
        Me.ChkUseReport5.Location = New System.Drawing.Point(226, 114)
        Me.ChkUseReport5.Name = "ChkUseReport5"
        Me.ChkUseReport5.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport5.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport5.TabIndex = 110
        Me.ChkUseReport5.Text = "Off"
        Me.ChkUseReport5.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport5.UseVisualStyleBackColor = True
        '
        'ChkUseReport4
        '
        Me.ChkUseReport4.AutoSize = True
        Me.ChkUseReport4.Location = New System.Drawing.Point(226, 91)
        Me.ChkUseReport4.Name = "ChkUseReport4"
        Me.ChkUseReport4.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport4.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport4.TabIndex = 109
        Me.ChkUseReport4.Text = "Off"
        Me.ChkUseReport4.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport4.UseVisualStyleBackColor = True
        '
        'ChkUseReport3
        '
        Me.ChkUseReport3.AutoSize = True
        Me.ChkUseReport3.Location = New System.Drawing.Point(226, 68)
        Me.ChkUseReport3.Name = "ChkUseReport3"
        Me.ChkUseReport3.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport3.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport3.TabIndex = 108
        Me.ChkUseReport3.Text = "Off"
        Me.ChkUseReport3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport3.UseVisualStyleBackColor = True
        '
        'ChkUseReport2
        '
        Me.ChkUseReport2.AutoSize = True
        Me.ChkUseReport2.Location = New System.Drawing.Point(226, 45)
        Me.ChkUseReport2.Name = "ChkUseReport2"
        Me.ChkUseReport2.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport2.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport2.TabIndex = 107
        Me.ChkUseReport2.Text = "Off"
        Me.ChkUseReport2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport2.UseVisualStyleBackColor = True
        '
        'ChkUseReport1
        '
        Me.ChkUseReport1.AutoSize = True
        Me.ChkUseReport1.Location = New System.Drawing.Point(226, 20)
        Me.ChkUseReport1.Name = "ChkUseReport1"
        Me.ChkUseReport1.Size = New System.Drawing.Size(80, 17)
        Me.ChkUseReport1.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkUseReport1.TabIndex = 106
        Me.ChkUseReport1.Text = "Off"
        Me.ChkUseReport1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkUseReport1.UseVisualStyleBackColor = True
        '
        'cmdpathDump
        '
        Me.cmdpathDump.Location = New System.Drawing.Point(560, 459)
        Me.cmdpathDump.Name = "cmdpathDump"
        Me.cmdpathDump.Size = New System.Drawing.Size(25, 20)
        Me.cmdpathDump.TabIndex = 85
        Me.cmdpathDump.Text = ".."
        Me.cmdpathDump.UseVisualStyleBackColor = True
        '
        'txtKDSDumpPath
        '
        Me.txtKDSDumpPath.Location = New System.Drawing.Point(312, 459)
        Me.txtKDSDumpPath.Name = "txtKDSDumpPath"
        Me.txtKDSDumpPath.Size = New System.Drawing.Size(242, 20)
        Me.txtKDSDumpPath.TabIndex = 84
        '
        'txtCopies19
        '
        Me.txtCopies19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies19.FormattingEnabled = True
        Me.txtCopies19.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies19.Location = New System.Drawing.Point(313, 432)
        Me.txtCopies19.Name = "txtCopies19"
        Me.txtCopies19.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies19.TabIndex = 83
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
        Me.cboInstalledPrinters.PreviewInfo.ZoomFactor = 75.0R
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
        'DepartmentDrpDown
        '
        Me.DepartmentDrpDown.AllowColMove = True
        Me.DepartmentDrpDown.AllowColSelect = True
        Me.DepartmentDrpDown.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.DepartmentDrpDown.AlternatingRows = False
        Me.DepartmentDrpDown.CaptionStyle = Style1
        Me.DepartmentDrpDown.ColumnCaptionHeight = 17
        Me.DepartmentDrpDown.ColumnFooterHeight = 17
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
        Me.DepartmentDrpDown.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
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
        'Printer19
        '
        Me.Printer19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer19.FormattingEnabled = True
        Me.Printer19.Location = New System.Drawing.Point(366, 432)
        Me.Printer19.Name = "Printer19"
        Me.Printer19.Size = New System.Drawing.Size(220, 23)
        Me.Printer19.TabIndex = 81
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
        'txtCopies18
        '
        Me.txtCopies18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies18.FormattingEnabled = True
        Me.txtCopies18.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies18.Location = New System.Drawing.Point(313, 408)
        Me.txtCopies18.Name = "txtCopies18"
        Me.txtCopies18.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies18.TabIndex = 80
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
        'Printer2
        '
        Me.Printer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer2.FormattingEnabled = True
        Me.Printer2.Location = New System.Drawing.Point(366, 40)
        Me.Printer2.Name = "Printer2"
        Me.Printer2.Size = New System.Drawing.Size(220, 23)
        Me.Printer2.TabIndex = 6
        '
        'Printer18
        '
        Me.Printer18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer18.FormattingEnabled = True
        Me.Printer18.Location = New System.Drawing.Point(366, 408)
        Me.Printer18.Name = "Printer18"
        Me.Printer18.Size = New System.Drawing.Size(220, 23)
        Me.Printer18.TabIndex = 78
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
        'txtCopies17
        '
        Me.txtCopies17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies17.FormattingEnabled = True
        Me.txtCopies17.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies17.Location = New System.Drawing.Point(313, 385)
        Me.txtCopies17.Name = "txtCopies17"
        Me.txtCopies17.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies17.TabIndex = 77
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
        'Printer5
        '
        Me.Printer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer5.FormattingEnabled = True
        Me.Printer5.Location = New System.Drawing.Point(366, 109)
        Me.Printer5.Name = "Printer5"
        Me.Printer5.Size = New System.Drawing.Size(220, 23)
        Me.Printer5.TabIndex = 10
        '
        'Printer17
        '
        Me.Printer17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer17.FormattingEnabled = True
        Me.Printer17.Location = New System.Drawing.Point(366, 385)
        Me.Printer17.Name = "Printer17"
        Me.Printer17.Size = New System.Drawing.Size(220, 23)
        Me.Printer17.TabIndex = 74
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
        'txtCopies16
        '
        Me.txtCopies16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies16.FormattingEnabled = True
        Me.txtCopies16.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies16.Location = New System.Drawing.Point(313, 362)
        Me.txtCopies16.Name = "txtCopies16"
        Me.txtCopies16.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies16.TabIndex = 73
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
        'Printer8
        '
        Me.Printer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer8.FormattingEnabled = True
        Me.Printer8.Location = New System.Drawing.Point(366, 178)
        Me.Printer8.Name = "Printer8"
        Me.Printer8.Size = New System.Drawing.Size(220, 23)
        Me.Printer8.TabIndex = 13
        '
        'Printer16
        '
        Me.Printer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer16.FormattingEnabled = True
        Me.Printer16.Location = New System.Drawing.Point(366, 362)
        Me.Printer16.Name = "Printer16"
        Me.Printer16.Size = New System.Drawing.Size(220, 23)
        Me.Printer16.TabIndex = 70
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
        'txtCopies15
        '
        Me.txtCopies15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies15.FormattingEnabled = True
        Me.txtCopies15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies15.Location = New System.Drawing.Point(313, 339)
        Me.txtCopies15.Name = "txtCopies15"
        Me.txtCopies15.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies15.TabIndex = 69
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
        'txtCopies14
        '
        Me.txtCopies14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies14.FormattingEnabled = True
        Me.txtCopies14.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies14.Location = New System.Drawing.Point(313, 316)
        Me.txtCopies14.Name = "txtCopies14"
        Me.txtCopies14.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies14.TabIndex = 68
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
        'txtCopies13
        '
        Me.txtCopies13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies13.FormattingEnabled = True
        Me.txtCopies13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies13.Location = New System.Drawing.Point(313, 293)
        Me.txtCopies13.Name = "txtCopies13"
        Me.txtCopies13.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies13.TabIndex = 67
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
        'txtCopies12
        '
        Me.txtCopies12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies12.FormattingEnabled = True
        Me.txtCopies12.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies12.Location = New System.Drawing.Point(313, 270)
        Me.txtCopies12.Name = "txtCopies12"
        Me.txtCopies12.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies12.TabIndex = 66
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
        'txtCopies11
        '
        Me.txtCopies11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies11.FormattingEnabled = True
        Me.txtCopies11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies11.Location = New System.Drawing.Point(313, 247)
        Me.txtCopies11.Name = "txtCopies11"
        Me.txtCopies11.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies11.TabIndex = 65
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
        'txtCopies10
        '
        Me.txtCopies10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies10.FormattingEnabled = True
        Me.txtCopies10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies10.Location = New System.Drawing.Point(313, 224)
        Me.txtCopies10.Name = "txtCopies10"
        Me.txtCopies10.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies10.TabIndex = 64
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
        'txtCopies9
        '
        Me.txtCopies9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies9.FormattingEnabled = True
        Me.txtCopies9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies9.Location = New System.Drawing.Point(313, 201)
        Me.txtCopies9.Name = "txtCopies9"
        Me.txtCopies9.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies9.TabIndex = 63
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
        'txtCopies8
        '
        Me.txtCopies8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies8.FormattingEnabled = True
        Me.txtCopies8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies8.Location = New System.Drawing.Point(313, 178)
        Me.txtCopies8.Name = "txtCopies8"
        Me.txtCopies8.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies8.TabIndex = 62
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(312, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 16)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Copies"
        '
        'txtCopies7
        '
        Me.txtCopies7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies7.FormattingEnabled = True
        Me.txtCopies7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies7.Location = New System.Drawing.Point(313, 155)
        Me.txtCopies7.Name = "txtCopies7"
        Me.txtCopies7.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies7.TabIndex = 61
        '
        'txtCopies6
        '
        Me.txtCopies6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies6.FormattingEnabled = True
        Me.txtCopies6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies6.Location = New System.Drawing.Point(313, 132)
        Me.txtCopies6.Name = "txtCopies6"
        Me.txtCopies6.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies6.TabIndex = 60
        '
        'txtCopies5
        '
        Me.txtCopies5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies5.FormattingEnabled = True
        Me.txtCopies5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies5.Location = New System.Drawing.Point(313, 109)
        Me.txtCopies5.Name = "txtCopies5"
        Me.txtCopies5.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies5.TabIndex = 59
        '
        'txtCopies4
        '
        Me.txtCopies4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies4.FormattingEnabled = True
    End Sub

End Class
