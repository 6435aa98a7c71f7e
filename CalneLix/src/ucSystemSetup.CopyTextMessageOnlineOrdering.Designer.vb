Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'MetroLabel64
        '
        Me.MetroLabel64.Text = "Misc tender settings"
        Me.MetroLabel64.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel64.UseStyleColors = True
        '
        'MetroTabPage10
        '
        Me.MetroTabPage10.Controls.Add(Me.FlowLayoutPanel10)
        Me.MetroTabPage10.HorizontalScrollbarBarColor = True
        Me.MetroTabPage10.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage10.Name = "MetroTabPage10"
        Me.MetroTabPage10.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage10.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage10.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTabPage10.TabIndex = 9
        Me.MetroTabPage10.Text = "Copy Settings"
        Me.MetroTabPage10.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage10.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel10
        '
        Me.FlowLayoutPanel10.AutoScroll = True
        Me.FlowLayoutPanel10.AutoSize = True
        Me.FlowLayoutPanel10.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel10.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel10.Controls.Add(Me.Panel11)
        Me.FlowLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel10.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel10.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel10.Name = "FlowLayoutPanel10"
        Me.FlowLayoutPanel10.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel10.TabIndex = 37
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(486, 65)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Copy/backup settings"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.cmdCopyfromServer)
        Me.Panel11.Controls.Add(Me.cmdCopytoServer)
        Me.Panel11.Controls.Add(Me.MetroLabel75)
        Me.Panel11.Controls.Add(Me.MetroLabel74)
        Me.Panel11.Controls.Add(Me.cmboTermNumber)
        Me.Panel11.Location = New System.Drawing.Point(3, 68)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(451, 371)
        Me.Panel11.TabIndex = 153
        '
        'cmdCopyfromServer
        '
        Me.cmdCopyfromServer.AutoSize = True
        Me.cmdCopyfromServer.Highlight = True
        Me.cmdCopyfromServer.Location = New System.Drawing.Point(357, 121)
        Me.cmdCopyfromServer.Name = "cmdCopyfromServer"
        Me.cmdCopyfromServer.Size = New System.Drawing.Size(76, 36)
        Me.cmdCopyfromServer.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdCopyfromServer.TabIndex = 157
        Me.cmdCopyfromServer.Text = "Copy"
        Me.cmdCopyfromServer.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdCopytoServer
        '
        Me.cmdCopytoServer.AutoSize = True
        Me.cmdCopytoServer.Highlight = True
        Me.cmdCopytoServer.Location = New System.Drawing.Point(357, 8)
        Me.cmdCopytoServer.Name = "cmdCopytoServer"
        Me.cmdCopytoServer.Size = New System.Drawing.Size(76, 36)
        Me.cmdCopytoServer.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdCopytoServer.TabIndex = 156
        Me.cmdCopytoServer.Text = "Save"
        Me.cmdCopytoServer.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel75
        '
        Me.MetroLabel75.AutoSize = True
        Me.MetroLabel75.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel75.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel75.Location = New System.Drawing.Point(11, 105)
        Me.MetroLabel75.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel75.Name = "MetroLabel75"
        Me.MetroLabel75.Size = New System.Drawing.Size(272, 25)
        Me.MetroLabel75.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel75.TabIndex = 155
        Me.MetroLabel75.Text = "Copy terminal settings from server"
        Me.MetroLabel75.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel75.UseStyleColors = True
        '
        'MetroLabel74
        '
        Me.MetroLabel74.AutoSize = True
        Me.MetroLabel74.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel74.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel74.Location = New System.Drawing.Point(11, 8)
        Me.MetroLabel74.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel74.Name = "MetroLabel74"
        Me.MetroLabel74.Size = New System.Drawing.Size(247, 25)
        Me.MetroLabel74.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel74.TabIndex = 154
        Me.MetroLabel74.Text = "Save terminal settings to server"
        Me.MetroLabel74.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel74.UseStyleColors = True
        '
        'MetroTabPage11
        '
        Me.MetroTabPage11.Controls.Add(Me.FlowLayoutPanel11)
        Me.MetroTabPage11.HorizontalScrollbarBarColor = True
        Me.MetroTabPage11.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage11.Name = "MetroTabPage11"
        Me.MetroTabPage11.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage11.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage11.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTabPage11.TabIndex = 10
        Me.MetroTabPage11.Text = "Text Message Setup"
        Me.MetroTabPage11.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage11.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel11
        '
        Me.FlowLayoutPanel11.AutoScroll = True
        Me.FlowLayoutPanel11.AutoSize = True
        Me.FlowLayoutPanel11.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel11.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel11.Controls.Add(Me.Panel12)
        Me.FlowLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel11.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel11.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel11.Name = "FlowLayoutPanel11"
        Me.FlowLayoutPanel11.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel11.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(350, 65)
        Me.Label6.TabIndex = 157
        Me.Label6.Text = "TXT MSG setup"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.cmdSndTxt)
        Me.Panel12.Controls.Add(Me.cmdSaveTxt)
        Me.Panel12.Controls.Add(Me.MetroLabel82)
        Me.Panel12.Controls.Add(Me.MetroLabel81)
        Me.Panel12.Controls.Add(Me.txtSubject)
        Me.Panel12.Controls.Add(Me.txtMessage)
        Me.Panel12.Controls.Add(Me.MetroLabel80)
        Me.Panel12.Controls.Add(Me.txtSender)
        Me.Panel12.Controls.Add(Me.MetroLabel79)
        Me.Panel12.Controls.Add(Me.MetroLabel78)
        Me.Panel12.Controls.Add(Me.MetroLabel77)
        Me.Panel12.Controls.Add(Me.cboCarrier)
        Me.Panel12.Controls.Add(Me.MetroLabel76)
        Me.Panel12.Controls.Add(Me.txtPhoneNumber)
        Me.Panel12.Location = New System.Drawing.Point(3, 68)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(487, 392)
        Me.Panel12.TabIndex = 158
        '
        'cmdSndTxt
        '
        Me.cmdSndTxt.AutoSize = True
        Me.cmdSndTxt.Highlight = True
        Me.cmdSndTxt.Location = New System.Drawing.Point(324, 324)
        Me.cmdSndTxt.Name = "cmdSndTxt"
        Me.cmdSndTxt.Size = New System.Drawing.Size(76, 36)
        Me.cmdSndTxt.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdSndTxt.TabIndex = 165
        Me.cmdSndTxt.Text = "Send Txt"
        Me.cmdSndTxt.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSaveTxt
        '
        Me.cmdSaveTxt.AutoSize = True
        Me.cmdSaveTxt.Highlight = True
        Me.cmdSaveTxt.Location = New System.Drawing.Point(406, 324)
        Me.cmdSaveTxt.Name = "cmdSaveTxt"
        Me.cmdSaveTxt.Size = New System.Drawing.Size(76, 36)
        Me.cmdSaveTxt.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdSaveTxt.TabIndex = 159
        Me.cmdSaveTxt.Text = "Save"
        Me.cmdSaveTxt.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel82
        '
        Me.MetroLabel82.AutoSize = True
        Me.MetroLabel82.Location = New System.Drawing.Point(5, 221)
        Me.MetroLabel82.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel82.Name = "MetroLabel82"
        Me.MetroLabel82.Size = New System.Drawing.Size(63, 19)
        Me.MetroLabel82.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel82.TabIndex = 164
        Me.MetroLabel82.Text = "Message:"
        Me.MetroLabel82.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel81
        '
        Me.MetroLabel81.AutoSize = True
        Me.MetroLabel81.Location = New System.Drawing.Point(5, 170)
        Me.MetroLabel81.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel81.Name = "MetroLabel81"
        Me.MetroLabel81.Size = New System.Drawing.Size(54, 19)
        Me.MetroLabel81.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel81.TabIndex = 163
        Me.MetroLabel81.Text = "Subject:"
        Me.MetroLabel81.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel80
        '
        Me.MetroLabel80.AutoSize = True
        Me.MetroLabel80.Location = New System.Drawing.Point(5, 145)
        Me.MetroLabel80.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel80.Name = "MetroLabel80"
        Me.MetroLabel80.Size = New System.Drawing.Size(140, 19)
        Me.MetroLabel80.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel80.TabIndex = 162
        Me.MetroLabel80.Text = "Sender Email Address:"
        Me.MetroLabel80.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel79
        '
        Me.MetroLabel79.AutoSize = True
        Me.MetroLabel79.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel79.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel79.Location = New System.Drawing.Point(5, 107)
        Me.MetroLabel79.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel79.Name = "MetroLabel79"
        Me.MetroLabel79.Size = New System.Drawing.Size(158, 25)
        Me.MetroLabel79.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel79.TabIndex = 161
        Me.MetroLabel79.Text = "Sender Information"
        Me.MetroLabel79.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel79.UseStyleColors = True
        '
        'MetroLabel78
        '
        Me.MetroLabel78.AutoSize = True
        Me.MetroLabel78.Location = New System.Drawing.Point(5, 67)
        Me.MetroLabel78.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel78.Name = "MetroLabel78"
        Me.MetroLabel78.Size = New System.Drawing.Size(166, 19)
        Me.MetroLabel78.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel78.TabIndex = 160
        Me.MetroLabel78.Text = "Recipient's Cellular Carrier:"
        Me.MetroLabel78.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel77
        '
        Me.MetroLabel77.AutoSize = True
        Me.MetroLabel77.Location = New System.Drawing.Point(5, 42)
        Me.MetroLabel77.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel77.Name = "MetroLabel77"
        Me.MetroLabel77.Size = New System.Drawing.Size(216, 19)
        Me.MetroLabel77.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel77.TabIndex = 159
        Me.MetroLabel77.Text = "Recipient's ten digit phone number:"
        Me.MetroLabel77.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel76
        '
        Me.MetroLabel76.AutoSize = True
        Me.MetroLabel76.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel76.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel76.Location = New System.Drawing.Point(5, 4)
        Me.MetroLabel76.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel76.Name = "MetroLabel76"
        Me.MetroLabel76.Size = New System.Drawing.Size(174, 25)
        Me.MetroLabel76.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel76.TabIndex = 158
        Me.MetroLabel76.Text = "Recipient Information"
        Me.MetroLabel76.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel76.UseStyleColors = True
        '
        'MetroTabPage12
        '
        Me.MetroTabPage12.Controls.Add(Me.FlowLayoutPanel13)
        Me.MetroTabPage12.HorizontalScrollbarBarColor = True
        Me.MetroTabPage12.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage12.Name = "MetroTabPage12"
        Me.MetroTabPage12.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage12.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage12.TabIndex = 11
        Me.MetroTabPage12.Text = "Online Ordering"
        Me.MetroTabPage12.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel13
        '
        Me.FlowLayoutPanel13.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel13.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel13.Controls.Add(Me.Panel45)
        Me.FlowLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel13.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel13.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel13.Name = "FlowLayoutPanel13"
        Me.FlowLayoutPanel13.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel13.TabIndex = 61
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(370, 65)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Online Ordering"
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.cmdSaveOnlineOrder)
        Me.Panel45.Controls.Add(Me.MetroLabel96)
        Me.Panel45.Controls.Add(Me.txtTransactionKey)
        Me.Panel45.Controls.Add(Me.MetroLabel95)
        Me.Panel45.Controls.Add(Me.chkShowOrderPopup)
        Me.Panel45.Controls.Add(Me.MetroLabel97)
        Me.Panel45.Controls.Add(Me.txtLoginid)
        Me.Panel45.Controls.Add(Me.MetroLabel102)
        Me.Panel45.Controls.Add(Me.chkWeb2Min)
        Me.Panel45.Location = New System.Drawing.Point(3, 68)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(373, 351)
        Me.Panel45.TabIndex = 61
        '
        'cmdSaveOnlineOrder
        '
        Me.cmdSaveOnlineOrder.AutoSize = True
        Me.cmdSaveOnlineOrder.Highlight = True
        Me.cmdSaveOnlineOrder.Location = New System.Drawing.Point(284, 205)
        Me.cmdSaveOnlineOrder.Name = "cmdSaveOnlineOrder"
        Me.cmdSaveOnlineOrder.Size = New System.Drawing.Size(76, 36)
        Me.cmdSaveOnlineOrder.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdSaveOnlineOrder.TabIndex = 160
        Me.cmdSaveOnlineOrder.Text = "Save"
        Me.cmdSaveOnlineOrder.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel96
        '
        Me.MetroLabel96.AutoSize = True
        Me.MetroLabel96.Location = New System.Drawing.Point(11, 142)
        Me.MetroLabel96.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel96.Name = "MetroLabel96"
        Me.MetroLabel96.Size = New System.Drawing.Size(100, 19)
        Me.MetroLabel96.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel96.TabIndex = 70
        Me.MetroLabel96.Text = "Transaction Key:"
        Me.MetroLabel96.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtTransactionKey
        '
        Me.txtTransactionKey.Location = New System.Drawing.Point(11, 167)
        Me.txtTransactionKey.Name = "txtTransactionKey"
        Me.txtTransactionKey.Size = New System.Drawing.Size(349, 20)
        Me.txtTransactionKey.TabIndex = 69
        '
        'MetroLabel95
        '
        Me.MetroLabel95.AutoSize = True
        Me.MetroLabel95.Location = New System.Drawing.Point(7, 66)
        Me.MetroLabel95.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel95.Name = "MetroLabel95"
        Me.MetroLabel95.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel95.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel95.TabIndex = 68
        Me.MetroLabel95.Text = "Show online order popup"
        Me.MetroLabel95.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShowOrderPopup
        '
        Me.chkShowOrderPopup.AutoSize = True
        Me.chkShowOrderPopup.Location = New System.Drawing.Point(276, 68)
        Me.chkShowOrderPopup.Name = "chkShowOrderPopup"
        Me.chkShowOrderPopup.Size = New System.Drawing.Size(80, 17)
        Me.chkShowOrderPopup.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkShowOrderPopup.TabIndex = 67
        Me.chkShowOrderPopup.Text = "Off"
        Me.chkShowOrderPopup.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowOrderPopup.UseVisualStyleBackColor = True
        '
        'MetroLabel97
        '
        Me.MetroLabel97.AutoSize = True
        Me.MetroLabel97.Location = New System.Drawing.Point(7, 91)
        Me.MetroLabel97.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel97.Name = "MetroLabel97"
        Me.MetroLabel97.Size = New System.Drawing.Size(59, 19)
        Me.MetroLabel97.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel97.TabIndex = 64
        Me.MetroLabel97.Text = "Login Id:"
        Me.MetroLabel97.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtLoginid
        '
        Me.txtLoginid.Location = New System.Drawing.Point(7, 116)
        Me.txtLoginid.Name = "txtLoginid"
        Me.txtLoginid.Size = New System.Drawing.Size(349, 20)
        Me.txtLoginid.TabIndex = 21
        '
        'MetroLabel102
        '
        Me.MetroLabel102.AutoSize = True
        Me.MetroLabel102.Location = New System.Drawing.Point(7, 41)
        Me.MetroLabel102.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel102.Name = "MetroLabel102"
        Me.MetroLabel102.Size = New System.Drawing.Size(190, 19)
        Me.MetroLabel102.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel102.TabIndex = 56
        Me.MetroLabel102.Text = "Check the web every 2 minutes"
        Me.MetroLabel102.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkWeb2Min
        '
        Me.chkWeb2Min.AutoSize = True
        Me.chkWeb2Min.Location = New System.Drawing.Point(276, 43)
        Me.chkWeb2Min.Name = "chkWeb2Min"
        Me.chkWeb2Min.Size = New System.Drawing.Size(80, 17)
        Me.chkWeb2Min.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkWeb2Min.TabIndex = 55
        Me.chkWeb2Min.Text = "Off"
        Me.chkWeb2Min.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkWeb2Min.UseVisualStyleBackColor = True
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminal"
        Me.TerminalBindingSource.DataSource = Me.POSDataSet
        '
        'TendersBindingSource
        '
        Me.TendersBindingSource.DataMember = "Tenders"
        Me.TendersBindingSource.DataSource = Me.POSDataSet
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'TendersTableAdapter
        '
        Me.TendersTableAdapter.ClearBeforeFill = True
        '
        'DepartmentNameTableAdapter
        '
        Me.DepartmentNameTableAdapter.ClearBeforeFill = True
        '
        'ReceiptSetupTableAdapter
        '
        Me.ReceiptSetupTableAdapter.ClearBeforeFill = True
        '
        'TerminalTableAdapter
        '
        Me.TerminalTableAdapter.ClearBeforeFill = True
        '
        'TaxInfoTableAdapter
        '
        Me.TaxInfoTableAdapter.ClearBeforeFill = True
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'ucSystemSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucSystemSetup"
        Me.Size = New System.Drawing.Size(1129, 858)
        Me.GroupTouch.ResumeLayout(False)
        Me.GroupTouch.PerformLayout()
        Me.grp.ResumeLayout(False)
        Me.grp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.txtMMFDrawer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DepartmentDrpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInstalledPrinters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmboTermNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.MetroTabControl1.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        Me.MetroTabPage1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.MetroTabPage8.ResumeLayout(False)
        Me.MetroTabPage8.PerformLayout()
        Me.FlowLayoutPanel8.ResumeLayout(False)
        Me.FlowLayoutPanel8.PerformLayout()
        Me.MetroTabPage2.ResumeLayout(False)
        Me.MetroTabPage2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.MetroTabPage3.ResumeLayout(False)
        Me.MetroTabPage3.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MetroTabPage4.ResumeLayout(False)
        Me.MetroTabPage4.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MetroTabPage5.ResumeLayout(False)
        Me.MetroTabPage5.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.MetroTabPage6.ResumeLayout(False)
        Me.MetroTabPage6.PerformLayout()
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel6.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.MetroTabPage7.ResumeLayout(False)
        Me.MetroTabPage7.PerformLayout()
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.FlowLayoutPanel7.PerformLayout()
        Me.MetroTabPage9.ResumeLayout(False)
        Me.MetroTabPage9.PerformLayout()
        Me.FlowLayoutPanel9.ResumeLayout(False)
        Me.FlowLayoutPanel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.MetroTabPage10.ResumeLayout(False)
        Me.MetroTabPage10.PerformLayout()
        Me.FlowLayoutPanel10.ResumeLayout(False)
        Me.FlowLayoutPanel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.MetroTabPage11.ResumeLayout(False)
        Me.MetroTabPage11.PerformLayout()
        Me.FlowLayoutPanel11.ResumeLayout(False)
        Me.FlowLayoutPanel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.MetroTabPage12.ResumeLayout(False)
        Me.FlowLayoutPanel13.ResumeLayout(False)
        Me.FlowLayoutPanel13.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TendersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
