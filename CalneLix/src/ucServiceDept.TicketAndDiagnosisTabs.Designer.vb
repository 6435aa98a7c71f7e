Partial Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServiceDept))
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1496, 451)
        Me.C1TrueDBGrid1.TabIndex = 61
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        Me.ServiceDeptBindingSource.DataMember = "ServiceDept"
        Me.ServiceDeptBindingSource.DataSource = Me.POSDataSet
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(463, 65)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Open Service Orders"
        Me.C1DockingTabPage10.Controls.Add(Me.cmdUnSave)
        Me.C1DockingTabPage10.Controls.Add(Me.C1TrueDBGrid8)
        Me.C1DockingTabPage10.Controls.Add(Me.Label24)
        Me.C1DockingTabPage10.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage10.Name = "C1DockingTabPage10"
        Me.C1DockingTabPage10.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabPage10.Size = New System.Drawing.Size(1509, 526)
        Me.C1DockingTabPage10.TabIndex = 1
        Me.C1DockingTabPage10.Text = "Completed Service Tickets"
        Me.cmdUnSave.AutoSize = True
        Me.cmdUnSave.Highlight = True
        Me.cmdUnSave.Location = New System.Drawing.Point(682, 16)
        Me.cmdUnSave.Name = "cmdUnSave"
        Me.cmdUnSave.Size = New System.Drawing.Size(153, 33)
        Me.cmdUnSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdUnSave.TabIndex = 175
        Me.cmdUnSave.Text = "Return to Pending"
        Me.cmdUnSave.Theme = MetroFramework.MetroThemeStyle.Light
        Me.C1TrueDBGrid8.AllowUpdate = False
        Me.C1TrueDBGrid8.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid8.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid8.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid8.CaptionHeight = 20
        Me.C1TrueDBGrid8.DataSource = Me.ServiceDeptBindingSource
        Me.C1TrueDBGrid8.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid8.ExtendRightColumn = True
        Me.C1TrueDBGrid8.FilterBar = True
        Me.C1TrueDBGrid8.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid8.Images.Add(CType(resources.GetObject("C1TrueDBGrid8.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid8.Location = New System.Drawing.Point(0, 65)
        Me.C1TrueDBGrid8.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid8.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid8.Name = "C1TrueDBGrid8"
        Me.C1TrueDBGrid8.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid8.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid8.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid8.RecordSelectors = False
        Me.C1TrueDBGrid8.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid8.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid8.RowHeight = 35
        Me.C1TrueDBGrid8.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid8.Size = New System.Drawing.Size(1496, 451)
        Me.C1TrueDBGrid8.TabIndex = 62
        Me.C1TrueDBGrid8.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid8.PropBag = resources.GetString("C1TrueDBGrid8.PropBag")
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(580, 65)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "Completed Service Orders"
        Me.C1DockingTabPage2.Controls.Add(Me.txtCustPhone)
        Me.C1DockingTabPage2.Controls.Add(Me.txtSerivceNotes)
        Me.C1DockingTabPage2.Controls.Add(Me.txtSerial)
        Me.C1DockingTabPage2.Controls.Add(Me.txtCustName)
        Me.C1DockingTabPage2.Controls.Add(Me.txtCustID)
        Me.C1DockingTabPage2.Controls.Add(Me.Label25)
        Me.C1DockingTabPage2.Controls.Add(Me.Label9)
        Me.C1DockingTabPage2.Controls.Add(Me.ObjectDataEdit)
        Me.C1DockingTabPage2.Controls.Add(Me.txtPickupDate)
        Me.C1DockingTabPage2.Controls.Add(Me.Panel17)
        Me.C1DockingTabPage2.Controls.Add(Me.Label22)
        Me.C1DockingTabPage2.Controls.Add(Me.txtModel)
        Me.C1DockingTabPage2.Controls.Add(Me.txtMake)
        Me.C1DockingTabPage2.Controls.Add(Me.txtPass2)
        Me.C1DockingTabPage2.Controls.Add(Me.txtPass1)
        Me.C1DockingTabPage2.Controls.Add(Me.GroupBox2)
        Me.C1DockingTabPage2.Controls.Add(Me.Label11)
        Me.C1DockingTabPage2.Controls.Add(Me.Label1)
        Me.C1DockingTabPage2.Controls.Add(Me.Label10)
        Me.C1DockingTabPage2.Controls.Add(Me.Label8)
        Me.C1DockingTabPage2.Controls.Add(Me.Label7)
        Me.C1DockingTabPage2.Controls.Add(Me.Label6)
        Me.C1DockingTabPage2.Controls.Add(Me.Label5)
        Me.C1DockingTabPage2.Controls.Add(Me.Label4)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "New Service Ticket"
        Me.C1DockingTabPage2.Visible = False
        Me.txtCustPhone.AutoSelectAll = True
        Me.txtCustPhone.BackColor = System.Drawing.Color.White
        Me.txtCustPhone.Border.BorderBottomWidth = 2
        Me.txtCustPhone.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtCustPhone.Border.BorderLeftWidth = 2
        Me.txtCustPhone.Border.BorderRightWidth = 2
        Me.txtCustPhone.Border.BorderTopWidth = 2
        Me.txtCustPhone.Border.Class = "TextBoxBorder"
        Me.txtCustPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCustPhone.DisabledBackColor = System.Drawing.Color.White
        Me.txtCustPhone.FocusHighlightEnabled = True
        Me.txtCustPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtCustPhone.ForeColor = System.Drawing.Color.Black
        Me.txtCustPhone.Location = New System.Drawing.Point(24, 73)
        Me.txtCustPhone.Name = "txtCustPhone"
        Me.txtCustPhone.Size = New System.Drawing.Size(328, 31)
        Me.txtCustPhone.TabIndex = 169
        Me.txtSerivceNotes.AutoSelectAll = True
        Me.txtSerivceNotes.BackColor = System.Drawing.Color.White
        Me.txtSerivceNotes.Border.BorderBottomWidth = 2
        Me.txtSerivceNotes.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtSerivceNotes.Border.BorderLeftWidth = 2
        Me.txtSerivceNotes.Border.BorderRightWidth = 2
        Me.txtSerivceNotes.Border.BorderTopWidth = 2
        Me.txtSerivceNotes.Border.Class = "TextBoxBorder"
        Me.txtSerivceNotes.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSerivceNotes.DisabledBackColor = System.Drawing.Color.White
        Me.txtSerivceNotes.FocusHighlightEnabled = True
        Me.txtSerivceNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSerivceNotes.ForeColor = System.Drawing.Color.Black
        Me.txtSerivceNotes.Location = New System.Drawing.Point(371, 311)
        Me.txtSerivceNotes.Multiline = True
        Me.txtSerivceNotes.Name = "txtSerivceNotes"
        Me.txtSerivceNotes.Size = New System.Drawing.Size(485, 79)
        Me.txtSerivceNotes.TabIndex = 185
        Me.txtSerial.AutoSelectAll = True
        Me.txtSerial.BackColor = System.Drawing.Color.White
        Me.txtSerial.Border.BorderBottomWidth = 2
        Me.txtSerial.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtSerial.Border.BorderLeftWidth = 2
        Me.txtSerial.Border.BorderRightWidth = 2
        Me.txtSerial.Border.BorderTopWidth = 2
        Me.txtSerial.Border.Class = "TextBoxBorder"
        Me.txtSerial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSerial.DisabledBackColor = System.Drawing.Color.White
        Me.txtSerial.FocusHighlightEnabled = True
        Me.txtSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSerial.ForeColor = System.Drawing.Color.Black
        Me.txtSerial.Location = New System.Drawing.Point(24, 165)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(328, 31)
        Me.txtSerial.TabIndex = 171
        Me.txtCustName.AutoSelectAll = True
        Me.txtCustName.BackColor = System.Drawing.Color.White
        Me.txtCustName.Border.BorderBottomWidth = 2
        Me.txtCustName.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtCustName.Border.BorderLeftWidth = 2
        Me.txtCustName.Border.BorderRightWidth = 2
        Me.txtCustName.Border.BorderTopWidth = 2
        Me.txtCustName.Border.Class = "TextBoxBorder"
        Me.txtCustName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCustName.DisabledBackColor = System.Drawing.Color.White
        Me.txtCustName.FocusHighlightEnabled = True
        Me.txtCustName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtCustName.ForeColor = System.Drawing.Color.Black
        Me.txtCustName.Location = New System.Drawing.Point(24, 121)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Size = New System.Drawing.Size(328, 31)
        Me.txtCustName.TabIndex = 170
        Me.txtCustID.AutoSelectAll = True
        Me.txtCustID.BackColor = System.Drawing.Color.White
        Me.txtCustID.Border.BorderBottomWidth = 2
        Me.txtCustID.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtCustID.Border.BorderLeftWidth = 2
        Me.txtCustID.Border.BorderRightWidth = 2
        Me.txtCustID.Border.BorderTopWidth = 2
        Me.txtCustID.Border.Class = "TextBoxBorder"
        Me.txtCustID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCustID.DisabledBackColor = System.Drawing.Color.White
        Me.txtCustID.FocusHighlightEnabled = True
        Me.txtCustID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtCustID.ForeColor = System.Drawing.Color.Black
        Me.txtCustID.Location = New System.Drawing.Point(24, 25)
        Me.txtCustID.Name = "txtCustID"
        Me.txtCustID.Size = New System.Drawing.Size(181, 31)
        Me.txtCustID.TabIndex = 168
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label25.Location = New System.Drawing.Point(626, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 15)
        Me.Label25.TabIndex = 182
        Me.Label25.Text = "Pickup Date"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.Location = New System.Drawing.Point(626, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 15)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "Printer Label"
        Me.ObjectDataEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObjectDataEdit.Location = New System.Drawing.Point(629, 25)
        Me.ObjectDataEdit.Multiline = True
        Me.ObjectDataEdit.Name = "ObjectDataEdit"
        Me.ObjectDataEdit.Size = New System.Drawing.Size(227, 84)
        Me.ObjectDataEdit.TabIndex = 3
        Me.txtPickupDate.ForeColor = System.Drawing.Color.Black
        Me.txtPickupDate.Location = New System.Drawing.Point(629, 130)
        Me.txtPickupDate.Name = "txtPickupDate"
        Me.txtPickupDate.TabIndex = 186
        Me.Panel17.Controls.Add(Me.chkBackup)
        Me.Panel17.Controls.Add(Me.chkConflicts)
        Me.Panel17.Controls.Add(Me.chkDeleteAll)
        Me.Panel17.Controls.Add(Me.chkOperational)
        Me.Panel17.Controls.Add(Me.chkCustWorkedon)
        Me.Panel17.Controls.Add(Me.chkAntiVirus)
        Me.Panel17.Controls.Add(Me.chkPower)
        Me.Panel17.Controls.Add(Me.chkSoftwareError)
        Me.Panel17.Controls.Add(Me.chkWarranty)
        Me.Panel17.Location = New System.Drawing.Point(370, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(255, 292)
        Me.Panel17.TabIndex = 180
        Me.chkBackup.AutoSize = True
        Me.chkBackup.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkBackup.ForeColor = System.Drawing.Color.Black
        Me.chkBackup.Location = New System.Drawing.Point(9, 138)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Size = New System.Drawing.Size(238, 19)
        Me.chkBackup.TabIndex = 180
        Me.chkBackup.Text = "Customer Did a Backup Prior to Service?"
        Me.chkBackup.UseVisualStyleBackColor = True
        Me.chkConflicts.AutoSize = True
        Me.chkConflicts.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkConflicts.ForeColor = System.Drawing.Color.Black
        Me.chkConflicts.Location = New System.Drawing.Point(9, 45)
        Me.chkConflicts.Name = "chkConflicts"
        Me.chkConflicts.Size = New System.Drawing.Size(141, 19)
        Me.chkConflicts.TabIndex = 177
        Me.chkConflicts.Text = "Any Known Conflicts?"
        Me.chkConflicts.UseVisualStyleBackColor = True
        Me.chkDeleteAll.AutoSize = True
        Me.chkDeleteAll.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkDeleteAll.ForeColor = System.Drawing.Color.Black
        Me.chkDeleteAll.Location = New System.Drawing.Point(9, 262)
        Me.chkDeleteAll.Name = "chkDeleteAll"
        Me.chkDeleteAll.Size = New System.Drawing.Size(103, 19)
        Me.chkDeleteAll.TabIndex = 184
        Me.chkDeleteAll.Text = "Delete All Files"
        Me.chkDeleteAll.UseVisualStyleBackColor = True
        Me.chkOperational.AutoSize = True
        Me.chkOperational.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkOperational.ForeColor = System.Drawing.Color.Black
        Me.chkOperational.Location = New System.Drawing.Point(9, 200)
        Me.chkOperational.Name = "chkOperational"
        Me.chkOperational.Size = New System.Drawing.Size(204, 19)
        Me.chkOperational.TabIndex = 182
        Me.chkOperational.Text = "System Operational Upon Arrival?"
        Me.chkOperational.UseVisualStyleBackColor = True
        Me.chkCustWorkedon.AutoSize = True
        Me.chkCustWorkedon.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkCustWorkedon.ForeColor = System.Drawing.Color.Black
        Me.chkCustWorkedon.Location = New System.Drawing.Point(9, 169)
        Me.chkCustWorkedon.Name = "chkCustWorkedon"
        Me.chkCustWorkedon.Size = New System.Drawing.Size(214, 19)
        Me.chkCustWorkedon.TabIndex = 181
        Me.chkCustWorkedon.Text = "Customer Worked on Own System?"
        Me.chkCustWorkedon.UseVisualStyleBackColor = True
        Me.chkAntiVirus.AutoSize = True
        Me.chkAntiVirus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkAntiVirus.ForeColor = System.Drawing.Color.Black
        Me.chkAntiVirus.Location = New System.Drawing.Point(9, 76)
        Me.chkAntiVirus.Name = "chkAntiVirus"
        Me.chkAntiVirus.Size = New System.Drawing.Size(126, 19)
        Me.chkAntiVirus.TabIndex = 178
        Me.chkAntiVirus.Text = "Antivirus Installed?"
        Me.chkAntiVirus.UseVisualStyleBackColor = True
        Me.chkPower.AutoSize = True
        Me.chkPower.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkPower.ForeColor = System.Drawing.Color.Black
        Me.chkPower.Location = New System.Drawing.Point(9, 14)
        Me.chkPower.Name = "chkPower"
        Me.chkPower.Size = New System.Drawing.Size(186, 19)
        Me.chkPower.TabIndex = 176
        Me.chkPower.Text = "Power Supply with Computer?"
        Me.chkPower.UseVisualStyleBackColor = True
        Me.chkSoftwareError.AutoSize = True
        Me.chkSoftwareError.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkSoftwareError.ForeColor = System.Drawing.Color.Black
        Me.chkSoftwareError.Location = New System.Drawing.Point(9, 231)
        Me.chkSoftwareError.Name = "chkSoftwareError"
        Me.chkSoftwareError.Size = New System.Drawing.Size(175, 19)
        Me.chkSoftwareError.TabIndex = 183
        Me.chkSoftwareError.Text = "Any Known Software Errors?"
        Me.chkSoftwareError.UseVisualStyleBackColor = True
        Me.chkWarranty.AutoSize = True
        Me.chkWarranty.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkWarranty.ForeColor = System.Drawing.Color.Black
        Me.chkWarranty.Location = New System.Drawing.Point(9, 107)
        Me.chkWarranty.Name = "chkWarranty"
        Me.chkWarranty.Size = New System.Drawing.Size(111, 19)
        Me.chkWarranty.TabIndex = 179
        Me.chkWarranty.Text = "Active Warranty"
        Me.chkWarranty.UseVisualStyleBackColor = True
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label22.Location = New System.Drawing.Point(372, 295)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 15)
        Me.Label22.TabIndex = 177
        Me.Label22.Text = "Service Ticket Notes"
        Me.txtModel.AutoSelectAll = True
        Me.txtModel.BackColor = System.Drawing.Color.White
        Me.txtModel.Border.BorderBottomWidth = 2
        Me.txtModel.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtModel.Border.BorderLeftWidth = 2
        Me.txtModel.Border.BorderRightWidth = 2
        Me.txtModel.Border.BorderTopWidth = 2
        Me.txtModel.Border.Class = "TextBoxBorder"
        Me.txtModel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtModel.DisabledBackColor = System.Drawing.Color.White
        Me.txtModel.FocusHighlightEnabled = True
        Me.txtModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtModel.ForeColor = System.Drawing.Color.Black
        Me.txtModel.Location = New System.Drawing.Point(24, 359)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(328, 31)
        Me.txtModel.TabIndex = 175
        Me.txtMake.AutoSelectAll = True
        Me.txtMake.BackColor = System.Drawing.Color.White
        Me.txtMake.Border.BorderBottomWidth = 2
        Me.txtMake.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtMake.Border.BorderLeftWidth = 2
        Me.txtMake.Border.BorderRightWidth = 2
        Me.txtMake.Border.BorderTopWidth = 2
        Me.txtMake.Border.Class = "TextBoxBorder"
        Me.txtMake.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMake.DisabledBackColor = System.Drawing.Color.White
        Me.txtMake.FocusHighlightEnabled = True
        Me.txtMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMake.ForeColor = System.Drawing.Color.Black
        Me.txtMake.Location = New System.Drawing.Point(24, 311)
        Me.txtMake.Name = "txtMake"
        Me.txtMake.Size = New System.Drawing.Size(328, 31)
        Me.txtMake.TabIndex = 174
        Me.txtPass2.AutoSelectAll = True
        Me.txtPass2.BackColor = System.Drawing.Color.White
        Me.txtPass2.Border.BorderBottomWidth = 2
        Me.txtPass2.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPass2.Border.BorderLeftWidth = 2
        Me.txtPass2.Border.BorderRightWidth = 2
        Me.txtPass2.Border.BorderTopWidth = 2
        Me.txtPass2.Border.Class = "TextBoxBorder"
        Me.txtPass2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPass2.DisabledBackColor = System.Drawing.Color.White
        Me.txtPass2.FocusHighlightEnabled = True
        Me.txtPass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPass2.ForeColor = System.Drawing.Color.Black
        Me.txtPass2.Location = New System.Drawing.Point(24, 263)
        Me.txtPass2.Name = "txtPass2"
        Me.txtPass2.Size = New System.Drawing.Size(328, 31)
        Me.txtPass2.TabIndex = 173
        Me.txtPass1.AutoSelectAll = True
        Me.txtPass1.BackColor = System.Drawing.Color.White
        Me.txtPass1.Border.BorderBottomWidth = 2
        Me.txtPass1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtPass1.Border.BorderLeftWidth = 2
        Me.txtPass1.Border.BorderRightWidth = 2
        Me.txtPass1.Border.BorderTopWidth = 2
        Me.txtPass1.Border.Class = "TextBoxBorder"
        Me.txtPass1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPass1.DisabledBackColor = System.Drawing.Color.White
        Me.txtPass1.FocusHighlightEnabled = True
        Me.txtPass1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPass1.ForeColor = System.Drawing.Color.Black
        Me.txtPass1.Location = New System.Drawing.Point(24, 215)
        Me.txtPass1.Name = "txtPass1"
        Me.txtPass1.Size = New System.Drawing.Size(328, 31)
        Me.txtPass1.TabIndex = 172
        Me.GroupBox2.Controls.Add(Me.BrowseBtn)
        Me.GroupBox2.Controls.Add(Me.FileNameEdit)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 410)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(79, 45)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.Visible = False
        Me.BrowseBtn.Location = New System.Drawing.Point(453, 150)
        Me.BrowseBtn.Name = "BrowseBtn"
        Me.BrowseBtn.Size = New System.Drawing.Size(75, 23)
        Me.BrowseBtn.TabIndex = 13
        Me.BrowseBtn.Text = "Browse..."
        Me.FileNameEdit.Location = New System.Drawing.Point(21, 150)
        Me.FileNameEdit.Name = "FileNameEdit"
        Me.FileNameEdit.ReadOnly = True
        Me.FileNameEdit.Size = New System.Drawing.Size(424, 20)
        Me.FileNameEdit.TabIndex = 12
        Me.GroupBox3.Controls.Add(Me.PrintLabelBtn)
        Me.GroupBox3.Controls.Add(Me.TrayCmb)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.LabelWriterCmb)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 327)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(508, 156)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "LabelWriter Selection"
        Me.PrintLabelBtn.Location = New System.Drawing.Point(8, 96)
        Me.PrintLabelBtn.Name = "PrintLabelBtn"
        Me.PrintLabelBtn.Size = New System.Drawing.Size(84, 23)
        Me.PrintLabelBtn.TabIndex = 4
        Me.PrintLabelBtn.Text = "Print Label"
        Me.TrayCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TrayCmb.Items.AddRange(New Object() {"Left Tray", "Right Tray", "Auto Switch"})
        Me.TrayCmb.Location = New System.Drawing.Point(312, 64)
        Me.TrayCmb.Name = "TrayCmb"
        Me.TrayCmb.Size = New System.Drawing.Size(128, 21)
        Me.TrayCmb.TabIndex = 3
        Me.Label12.Location = New System.Drawing.Point(308, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(188, 32)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Set tray selection (available only with LabelWriter TWIN TURBO)"
        Me.LabelWriterCmb.Location = New System.Drawing.Point(8, 64)
        Me.LabelWriterCmb.Name = "LabelWriterCmb"
        Me.LabelWriterCmb.Size = New System.Drawing.Size(280, 21)
        Me.LabelWriterCmb.TabIndex = 1
        Me.Label13.Location = New System.Drawing.Point(16, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Select a LabelWriter here:"
        Me.Label14.Location = New System.Drawing.Point(21, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(316, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Select a label file here: (click Browse... to browse to the file)"
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ObjectNameCmb)
        Me.GroupBox4.Location = New System.Drawing.Point(25, 186)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(508, 148)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Label Object"
        Me.Label15.Location = New System.Drawing.Point(208, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(188, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Set label object data here:"
        Me.Label16.Location = New System.Drawing.Point(16, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(172, 16)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Select a label object here:"
        Me.ObjectNameCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ObjectNameCmb.Location = New System.Drawing.Point(16, 48)
        Me.ObjectNameCmb.Name = "ObjectNameCmb"
        Me.ObjectNameCmb.Size = New System.Drawing.Size(172, 21)
        Me.ObjectNameCmb.TabIndex = 0
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.Location = New System.Drawing.Point(24, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 15)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Customer Name"
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(24, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "CustID"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(24, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 15)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Customer Phone"
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(24, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 15)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Computer Serial or Tag#"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(24, 343)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 15)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Computer Model"
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(24, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 15)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Computer Make"
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(24, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Password2"
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(24, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Password1"
        Me.C1DockingTabPage3.Controls.Add(Me.Panel2)
        Me.C1DockingTabPage3.Controls.Add(Me.Panel1)
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage3.TabIndex = 2
        Me.C1DockingTabPage3.Text = "Diagnosis"
        Me.C1DockingTabPage3.Visible = False
        Me.Panel2.Controls.Add(Me.C1TrueDBGrid2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 221)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1498, 330)
        Me.Panel2.TabIndex = 1
        Me.C1TrueDBGrid2.AllowUpdate = False
        Me.C1TrueDBGrid2.CaptionHeight = 17
        Me.C1TrueDBGrid2.DataSource = Me.ServiceDeptDiagnosticBindingSource
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RowHeight = 25
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(1498, 330)
        Me.C1TrueDBGrid2.TabIndex = 0
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        Me.ServiceDeptDiagnosticBindingSource.DataMember = "ServiceDeptDiagnostic"
        Me.ServiceDeptDiagnosticBindingSource.DataSource = Me.POSDataSet
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtOther)
        Me.Panel1.Controls.Add(Me.cmboDiagCode)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1498, 221)
        Me.Panel1.TabIndex = 0
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(10, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(141, 20)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Diagnostic Code"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(10, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Other"
        Me.txtOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.txtOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOther.Location = New System.Drawing.Point(10, 118)
        Me.txtOther.Multiline = True
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(1012, 97)
        Me.txtOther.TabIndex = 3
        Me.cmboDiagCode.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboDiagCode.AlternatingRows = True
        Me.cmboDiagCode.AutoCompletion = True
        Me.cmboDiagCode.AutoSelect = True
        Me.cmboDiagCode.Caption = ""
        Me.cmboDiagCode.CaptionHeight = 17
        Me.cmboDiagCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboDiagCode.ColumnCaptionHeight = 17
        Me.cmboDiagCode.ColumnFooterHeight = 17
        Me.cmboDiagCode.DataSource = Me.ServiceDeptDiagCodesBindingSource
        Me.cmboDiagCode.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboDiagCode.DisplayMember = "Diagnostic"
        Me.cmboDiagCode.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboDiagCode.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDiagCode.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboDiagCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboDiagCode.Images.Add(CType(resources.GetObject("cmboDiagCode.Images"), System.Drawing.Image))
        Me.cmboDiagCode.ItemHeight = 25
        Me.cmboDiagCode.LimitToList = True
        Me.cmboDiagCode.Location = New System.Drawing.Point(10, 42)
        Me.cmboDiagCode.MatchEntryTimeout = CType(2000, Long)
        Me.cmboDiagCode.MaxDropDownItems = CType(5, Short)
        Me.cmboDiagCode.MaxLength = 32767
        Me.cmboDiagCode.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboDiagCode.Name = "cmboDiagCode"
        Me.cmboDiagCode.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.cmboDiagCode.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboDiagCode.Size = New System.Drawing.Size(382, 30)
        Me.cmboDiagCode.TabIndex = 0
        Me.cmboDiagCode.Text = "C1Combo1"
        Me.cmboDiagCode.PropBag = resources.GetString("cmboDiagCode.PropBag")
        Me.ServiceDeptDiagCodesBindingSource.DataMember = "ServiceDeptDiagCodes"
        Me.ServiceDeptDiagCodesBindingSource.DataSource = Me.POSDataSet
        Me.C1DockingTabPage4.Controls.Add(Me.Panel5)
        Me.C1DockingTabPage4.Controls.Add(Me.Panel6)
        Me.C1DockingTabPage4.Controls.Add(Me.Panel4)
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(1, 18)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(1511, 551)
        Me.C1DockingTabPage4.TabIndex = 3
        Me.C1DockingTabPage4.Text = "Invoice"
        Me.C1DockingTabPage4.Visible = False
        Me.Panel5.Controls.Add(Me.GridHistory)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 228)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1511, 323)
        Me.Panel5.TabIndex = 2
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.ServiceDeptInvoicesBindingSource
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
        Me.GridHistory.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.GridHistory.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridHistory.PreviewInfo.ZoomFactor = 75.0R
        Me.GridHistory.PrintInfo.PageSettings = CType(resources.GetObject("GridHistory.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridHistory.RecordSelectors = False
        Me.GridHistory.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridHistory.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridHistory.RowHeight = 35
        Me.GridHistory.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridHistory.Size = New System.Drawing.Size(1511, 323)
    End Sub

End Class
