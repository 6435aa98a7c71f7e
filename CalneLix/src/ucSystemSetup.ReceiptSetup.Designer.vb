Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
       
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.HorizontalScrollbarBarColor = True
        Me.MetroTabPage3.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage3.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabPage3.TabIndex = 2
        Me.MetroTabPage3.Text = "Receipt Setup"
        Me.MetroTabPage3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage3.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoScroll = True
        Me.FlowLayoutPanel3.AutoSize = True
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel3.Controls.Add(Me.Label28)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel3.TabIndex = 128
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(3, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(362, 65)
        Me.Label28.TabIndex = 128
        Me.Label28.Text = "Receipt settings"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.chkUseKDS)
        Me.Panel1.Controls.Add(Me.ChkUseReport19)
        Me.Panel1.Controls.Add(Me.ChkUseReport18)
        Me.Panel1.Controls.Add(Me.ChkUseReport17)
        Me.Panel1.Controls.Add(Me.ChkUseReport16)
        Me.Panel1.Controls.Add(Me.ChkUseReport15)
        Me.Panel1.Controls.Add(Me.ChkUseReport14)
        Me.Panel1.Controls.Add(Me.ChkUseReport13)
        Me.Panel1.Controls.Add(Me.ChkUseReport12)
        Me.Panel1.Controls.Add(Me.ChkUseReport11)
        Me.Panel1.Controls.Add(Me.ChkUseReport10)
        Me.Panel1.Controls.Add(Me.ChkUseReport9)
        Me.Panel1.Controls.Add(Me.ChkUseReport8)
        Me.Panel1.Controls.Add(Me.ChkUseReport7)
        Me.Panel1.Controls.Add(Me.ChkUseReport6)
        Me.Panel1.Controls.Add(Me.ChkUseReport5)
        Me.Panel1.Controls.Add(Me.ChkUseReport4)
        Me.Panel1.Controls.Add(Me.ChkUseReport3)
        Me.Panel1.Controls.Add(Me.ChkUseReport2)
        Me.Panel1.Controls.Add(Me.ChkUseReport1)
        Me.Panel1.Controls.Add(Me.cmdpathDump)
        Me.Panel1.Controls.Add(Me.txtKDSDumpPath)
        Me.Panel1.Controls.Add(Me.txtCopies19)
        Me.Panel1.Controls.Add(Me.cboInstalledPrinters)
        Me.Panel1.Controls.Add(Me.DepartmentDrpDown)
        Me.Panel1.Controls.Add(Me.Printer19)
        Me.Panel1.Controls.Add(Me.Printer4)
        Me.Panel1.Controls.Add(Me.txtCopies18)
        Me.Panel1.Controls.Add(Me.Printer1)
        Me.Panel1.Controls.Add(Me.Printer2)
        Me.Panel1.Controls.Add(Me.Printer18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtCopies17)
        Me.Panel1.Controls.Add(Me.Printer3)
        Me.Panel1.Controls.Add(Me.Printer5)
        Me.Panel1.Controls.Add(Me.Printer17)
        Me.Panel1.Controls.Add(Me.Printer6)
        Me.Panel1.Controls.Add(Me.txtCopies16)
        Me.Panel1.Controls.Add(Me.Printer7)
        Me.Panel1.Controls.Add(Me.Printer8)
        Me.Panel1.Controls.Add(Me.Printer16)
        Me.Panel1.Controls.Add(Me.Printer9)
        Me.Panel1.Controls.Add(Me.txtCopies15)
        Me.Panel1.Controls.Add(Me.Printer10)
        Me.Panel1.Controls.Add(Me.txtCopies14)
        Me.Panel1.Controls.Add(Me.Printer11)
        Me.Panel1.Controls.Add(Me.txtCopies13)
        Me.Panel1.Controls.Add(Me.Printer12)
        Me.Panel1.Controls.Add(Me.txtCopies12)
        Me.Panel1.Controls.Add(Me.Printer13)
        Me.Panel1.Controls.Add(Me.txtCopies11)
        Me.Panel1.Controls.Add(Me.Printer14)
        Me.Panel1.Controls.Add(Me.txtCopies10)
        Me.Panel1.Controls.Add(Me.Printer15)
        Me.Panel1.Controls.Add(Me.txtCopies9)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txtCopies8)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtCopies7)
        Me.Panel1.Controls.Add(Me.txtCopies6)
        Me.Panel1.Controls.Add(Me.txtCopies5)
        Me.Panel1.Controls.Add(Me.txtCopies4)
        Me.Panel1.Controls.Add(Me.txtCopies3)
        Me.Panel1.Controls.Add(Me.txtCopies2)
        Me.Panel1.Controls.Add(Me.txtCopies1)
        Me.Panel1.Location = New System.Drawing.Point(3, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 494)
        Me.Panel1.TabIndex = 126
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.MetroLabel89)
        Me.Panel2.Controls.Add(Me.chkShowOrderType)
        Me.Panel2.Controls.Add(Me.MetroLabel555)
        Me.Panel2.Controls.Add(Me.chkWICPrice)
        Me.Panel2.Controls.Add(Me.MetroLabel88)
        Me.Panel2.Controls.Add(Me.chkOPOSEpson)
        Me.Panel2.Controls.Add(Me.cmdReceiptSetupUpdate)
        Me.Panel2.Controls.Add(Me.txtTemplate)
        Me.Panel2.Controls.Add(Me.MetroLabel32)
        Me.Panel2.Controls.Add(Me.MetroLabel24)
        Me.Panel2.Controls.Add(Me.chkUseLogo)
        Me.Panel2.Controls.Add(Me.MetroLabel25)
        Me.Panel2.Controls.Add(Me.chkUseCheckEndorse)
        Me.Panel2.Controls.Add(Me.MetroLabel26)
        Me.Panel2.Controls.Add(Me.checkWicEndorse)
        Me.Panel2.Controls.Add(Me.MetroLabel27)
        Me.Panel2.Controls.Add(Me.chkUseDrinks)
        Me.Panel2.Controls.Add(Me.MetroLabel28)
        Me.Panel2.Controls.Add(Me.chkUsePackingSlip)
        Me.Panel2.Controls.Add(Me.MetroLabel29)
        Me.Panel2.Controls.Add(Me.chkPrintItemsOnly)
        Me.Panel2.Controls.Add(Me.MetroLabel30)
        Me.Panel2.Controls.Add(Me.chkOPOSPrint)
        Me.Panel2.Controls.Add(Me.MetroLabel31)
        Me.Panel2.Controls.Add(Me.chkOPOS)
        Me.Panel2.Location = New System.Drawing.Point(609, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(363, 450)
        Me.Panel2.TabIndex = 127
        '
        'MetroLabel89
        '
        Me.MetroLabel89.AutoSize = True
        Me.MetroLabel89.Location = New System.Drawing.Point(3, 250)
        Me.MetroLabel89.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel89.Name = "MetroLabel89"
        Me.MetroLabel89.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel89.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel89.TabIndex = 111
        Me.MetroLabel89.Text = "Show Order Type"
        Me.MetroLabel89.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShowOrderType
        '
        Me.chkShowOrderType.AutoSize = True
        Me.chkShowOrderType.Location = New System.Drawing.Point(266, 250)
        Me.chkShowOrderType.Name = "chkShowOrderType"
        Me.chkShowOrderType.Size = New System.Drawing.Size(80, 17)
        Me.chkShowOrderType.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowOrderType.TabIndex = 110
        Me.chkShowOrderType.Text = "Off"
        Me.chkShowOrderType.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowOrderType.UseVisualStyleBackColor = True
        '
        'MetroLabel555
        '
        Me.MetroLabel555.AutoSize = True
        Me.MetroLabel555.Location = New System.Drawing.Point(3, 80)
        Me.MetroLabel555.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel555.Name = "MetroLabel555"
        Me.MetroLabel555.Size = New System.Drawing.Size(116, 19)
        Me.MetroLabel555.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel555.TabIndex = 109
        Me.MetroLabel555.Text = "Print WIC Amount"
        Me.MetroLabel555.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkWICPrice
        '
        Me.chkWICPrice.AutoSize = True
        Me.chkWICPrice.Location = New System.Drawing.Point(266, 80)
        Me.chkWICPrice.Name = "chkWICPrice"
        Me.chkWICPrice.Size = New System.Drawing.Size(80, 17)
        Me.chkWICPrice.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkWICPrice.TabIndex = 108
        Me.chkWICPrice.Text = "Off"
        Me.chkWICPrice.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkWICPrice.UseVisualStyleBackColor = True
        '
        'MetroLabel88
        '
        Me.MetroLabel88.AutoSize = True
        Me.MetroLabel88.Location = New System.Drawing.Point(3, 31)
        Me.MetroLabel88.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel88.Name = "MetroLabel88"
        Me.MetroLabel88.Size = New System.Drawing.Size(85, 19)
        Me.MetroLabel88.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel88.TabIndex = 107
        Me.MetroLabel88.Text = "Epson OPOS"
        Me.MetroLabel88.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkOPOSEpson
        '
        Me.chkOPOSEpson.AutoSize = True
        Me.chkOPOSEpson.Location = New System.Drawing.Point(266, 31)
        Me.chkOPOSEpson.Name = "chkOPOSEpson"
        Me.chkOPOSEpson.Size = New System.Drawing.Size(80, 17)
        Me.chkOPOSEpson.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkOPOSEpson.TabIndex = 106
        Me.chkOPOSEpson.Text = "Off"
        Me.chkOPOSEpson.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkOPOSEpson.UseVisualStyleBackColor = True
        '
        'cmdReceiptSetupUpdate
        '
        Me.cmdReceiptSetupUpdate.AutoSize = True
        Me.cmdReceiptSetupUpdate.Highlight = True
        Me.cmdReceiptSetupUpdate.Location = New System.Drawing.Point(263, 357)
        Me.cmdReceiptSetupUpdate.Name = "cmdReceiptSetupUpdate"
        Me.cmdReceiptSetupUpdate.Size = New System.Drawing.Size(83, 36)
        Me.cmdReceiptSetupUpdate.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdReceiptSetupUpdate.TabIndex = 105
        Me.cmdReceiptSetupUpdate.Text = "Save Settings"
        Me.cmdReceiptSetupUpdate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtTemplate
        '
        Me.txtTemplate.FormattingEnabled = True
        Me.txtTemplate.ItemHeight = 23
        Me.txtTemplate.Items.AddRange(New Object() {"CashReceipt1", "CashReceipt3", "CashReceipt4", "CashReceipt5", "CashReceipt6", "CashReceipt7", "CashReceipt10", "CashReceipt11", "CashReceipt40_1", "CashReceipt40_2", "CashReceipt40_3", "CashReceipt40_4", "CashReceipt40_5", "CashReceipt40_6", "", "CashReceipt_Metro_1", "CashReceipt_Metro_2", "CashReceipt_Metro_3"})
        Me.txtTemplate.Location = New System.Drawing.Point(3, 322)
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.Size = New System.Drawing.Size(343, 29)
        Me.txtTemplate.Style = MetroFramework.MetroColorStyle.Silver
        Me.txtTemplate.TabIndex = 104
        Me.txtTemplate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(3, 294)
        Me.MetroLabel32.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(106, 19)
        Me.MetroLabel32.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel32.TabIndex = 103
        Me.MetroLabel32.Text = "Invoice Template"
        Me.MetroLabel32.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel32.UseStyleColors = True
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Location = New System.Drawing.Point(3, 225)
        Me.MetroLabel24.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(134, 19)
        Me.MetroLabel24.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel24.TabIndex = 102
        Me.MetroLabel24.Text = "Show logo on invoice"
        Me.MetroLabel24.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseLogo
        '
        Me.chkUseLogo.AutoSize = True
        Me.chkUseLogo.Location = New System.Drawing.Point(266, 225)
        Me.chkUseLogo.Name = "chkUseLogo"
        Me.chkUseLogo.Size = New System.Drawing.Size(80, 17)
        Me.chkUseLogo.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseLogo.TabIndex = 101
        Me.chkUseLogo.Text = "Off"
        Me.chkUseLogo.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseLogo.UseVisualStyleBackColor = True
        '
        'MetroLabel25
        '
        Me.MetroLabel25.AutoSize = True
        Me.MetroLabel25.Location = New System.Drawing.Point(3, 201)
        Me.MetroLabel25.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel25.Name = "MetroLabel25"
        Me.MetroLabel25.Size = New System.Drawing.Size(116, 19)
        Me.MetroLabel25.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel25.TabIndex = 100
        Me.MetroLabel25.Text = "Use CheckEndorse"
        Me.MetroLabel25.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseCheckEndorse
        '
        Me.chkUseCheckEndorse.AutoSize = True
        Me.chkUseCheckEndorse.Location = New System.Drawing.Point(266, 201)
        Me.chkUseCheckEndorse.Name = "chkUseCheckEndorse"
        Me.chkUseCheckEndorse.Size = New System.Drawing.Size(80, 17)
        Me.chkUseCheckEndorse.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseCheckEndorse.TabIndex = 99
        Me.chkUseCheckEndorse.Text = "Off"
        Me.chkUseCheckEndorse.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseCheckEndorse.UseVisualStyleBackColor = True
        '
        'MetroLabel26
        '
        Me.MetroLabel26.AutoSize = True
        Me.MetroLabel26.Location = New System.Drawing.Point(3, 179)
        Me.MetroLabel26.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel26.Name = "MetroLabel26"
        Me.MetroLabel26.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel26.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel26.TabIndex = 98
        Me.MetroLabel26.Text = "Use WIC CheckEndorse"
        Me.MetroLabel26.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'checkWicEndorse
        '
        Me.checkWicEndorse.AutoSize = True
        Me.checkWicEndorse.Location = New System.Drawing.Point(266, 179)
        Me.checkWicEndorse.Name = "checkWicEndorse"
        Me.checkWicEndorse.Size = New System.Drawing.Size(80, 17)
        Me.checkWicEndorse.Style = MetroFramework.MetroColorStyle.Silver
        Me.checkWicEndorse.TabIndex = 97
        Me.checkWicEndorse.Text = "Off"
        Me.checkWicEndorse.Theme = MetroFramework.MetroThemeStyle.Light
        Me.checkWicEndorse.UseVisualStyleBackColor = True
        '
        'MetroLabel27
        '
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.Location = New System.Drawing.Point(3, 155)
        Me.MetroLabel27.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(186, 19)
        Me.MetroLabel27.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel27.TabIndex = 96
        Me.MetroLabel27.Text = "Show Drinks on Kitchen Printer"
        Me.MetroLabel27.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseDrinks
        '
        Me.chkUseDrinks.AutoSize = True
        Me.chkUseDrinks.Location = New System.Drawing.Point(266, 155)
        Me.chkUseDrinks.Name = "chkUseDrinks"
        Me.chkUseDrinks.Size = New System.Drawing.Size(80, 17)
        Me.chkUseDrinks.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseDrinks.TabIndex = 95
        Me.chkUseDrinks.Text = "Off"
        Me.chkUseDrinks.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseDrinks.UseVisualStyleBackColor = True
        '
        'MetroLabel28
        '
        Me.MetroLabel28.AutoSize = True
        Me.MetroLabel28.Location = New System.Drawing.Point(3, 131)
        Me.MetroLabel28.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel28.Name = "MetroLabel28"
        Me.MetroLabel28.Size = New System.Drawing.Size(154, 19)
        Me.MetroLabel28.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel28.TabIndex = 94
        Me.MetroLabel28.Text = "Use Packing Slip on Hold"
        Me.MetroLabel28.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUsePackingSlip
        '
        Me.chkUsePackingSlip.AutoSize = True
        Me.chkUsePackingSlip.Location = New System.Drawing.Point(266, 131)
        Me.chkUsePackingSlip.Name = "chkUsePackingSlip"
        Me.chkUsePackingSlip.Size = New System.Drawing.Size(80, 17)
        Me.chkUsePackingSlip.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUsePackingSlip.TabIndex = 93
        Me.chkUsePackingSlip.Text = "Off"
        Me.chkUsePackingSlip.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUsePackingSlip.UseVisualStyleBackColor = True
        '
        'MetroLabel29
        '
        Me.MetroLabel29.AutoSize = True
        Me.MetroLabel29.Location = New System.Drawing.Point(3, 105)
        Me.MetroLabel29.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel29.Name = "MetroLabel29"
        Me.MetroLabel29.Size = New System.Drawing.Size(169, 19)
        Me.MetroLabel29.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel29.TabIndex = 92
        Me.MetroLabel29.Text = "Use Print Kitchen Items only"
        Me.MetroLabel29.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkPrintItemsOnly
        '
        Me.chkPrintItemsOnly.AutoSize = True
        Me.chkPrintItemsOnly.Location = New System.Drawing.Point(266, 105)
        Me.chkPrintItemsOnly.Name = "chkPrintItemsOnly"
        Me.chkPrintItemsOnly.Size = New System.Drawing.Size(80, 17)
        Me.chkPrintItemsOnly.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPrintItemsOnly.TabIndex = 91
        Me.chkPrintItemsOnly.Text = "Off"
        Me.chkPrintItemsOnly.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPrintItemsOnly.UseVisualStyleBackColor = True
        '
        'MetroLabel30
        '
        Me.MetroLabel30.AutoSize = True
        Me.MetroLabel30.Location = New System.Drawing.Point(3, 56)
        Me.MetroLabel30.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel30.Name = "MetroLabel30"
        Me.MetroLabel30.Size = New System.Drawing.Size(149, 19)
        Me.MetroLabel30.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel30.TabIndex = 90
        Me.MetroLabel30.Text = "Print OPOS on demand"
        Me.MetroLabel30.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkOPOSPrint
        '
        Me.chkOPOSPrint.AutoSize = True
        Me.chkOPOSPrint.Location = New System.Drawing.Point(266, 56)
        Me.chkOPOSPrint.Name = "chkOPOSPrint"
        Me.chkOPOSPrint.Size = New System.Drawing.Size(80, 17)
        Me.chkOPOSPrint.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkOPOSPrint.TabIndex = 89
        Me.chkOPOSPrint.Text = "Off"
        Me.chkOPOSPrint.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkOPOSPrint.UseVisualStyleBackColor = True
        '
        'MetroLabel31
        '
        Me.MetroLabel31.AutoSize = True
        Me.MetroLabel31.Location = New System.Drawing.Point(3, 6)
        Me.MetroLabel31.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel31.Name = "MetroLabel31"
        Me.MetroLabel31.Size = New System.Drawing.Size(71, 19)
        Me.MetroLabel31.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel31.TabIndex = 88
        Me.MetroLabel31.Text = "Use OPOS"
        Me.MetroLabel31.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkOPOS
        '
        Me.chkOPOS.AutoSize = True
        Me.chkOPOS.Location = New System.Drawing.Point(266, 6)
        Me.chkOPOS.Name = "chkOPOS"
        Me.chkOPOS.Size = New System.Drawing.Size(80, 17)
        Me.chkOPOS.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkOPOS.TabIndex = 87
        Me.chkOPOS.Text = "Off"
        Me.chkOPOS.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkOPOS.UseVisualStyleBackColor = True
        '
        'MetroTabPage4
        '
        Me.MetroTabPage4.Controls.Add(Me.FlowLayoutPanel4)
        Me.MetroTabPage4.HorizontalScrollbarBarColor = True
        Me.MetroTabPage4.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage4.Name = "MetroTabPage4"
        Me.MetroTabPage4.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage4.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage4.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabPage4.TabIndex = 3
        Me.MetroTabPage4.Text = "Dual Monitor"
        Me.MetroTabPage4.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage4.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.AutoScroll = True
        Me.FlowLayoutPanel4.AutoSize = True
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel4.Controls.Add(Me.Label32)
        Me.FlowLayoutPanel4.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel4.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel4.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(3, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(307, 65)
        Me.Label32.TabIndex = 129
        Me.Label32.Text = "Dual monitor"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.MetroLabel90)
        Me.Panel3.Controls.Add(Me.chkUseSmallLCD)
        Me.Panel3.Controls.Add(Me.cmboMonitors)
        Me.Panel3.Controls.Add(Me.MetroLabel41)
        Me.Panel3.Controls.Add(Me.MetroLabel40)
        Me.Panel3.Controls.Add(Me.txtDualMessage)
        Me.Panel3.Controls.Add(Me.MetroLabel38)
        Me.Panel3.Controls.Add(Me.chkDualProductImage)
        Me.Panel3.Controls.Add(Me.MetroLabel39)
        Me.Panel3.Controls.Add(Me.chkDualSlideShow)
        Me.Panel3.Controls.Add(Me.MetroLabel37)
        Me.Panel3.Controls.Add(Me.ChkDualWeather)
        Me.Panel3.Controls.Add(Me.MetroLabel36)
        Me.Panel3.Controls.Add(Me.MetroLabel35)
        Me.Panel3.Controls.Add(Me.chkDualMonitor)
        Me.Panel3.Location = New System.Drawing.Point(3, 68)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(373, 351)
        Me.Panel3.TabIndex = 0
        '
        'MetroLabel90
        '
        Me.MetroLabel90.AutoSize = True

    End Sub
End Class
