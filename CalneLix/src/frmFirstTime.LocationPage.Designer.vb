Partial Class frmFirstTime
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'Panel42
        '
        Me.Panel42.Size = New System.Drawing.Size(362, 20)
        Me.Panel42.TabIndex = 123
        '
        'MetroLabel92
        '
        Me.MetroLabel92.AutoSize = True
        Me.MetroLabel92.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel92.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel92.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel92.Name = "MetroLabel92"
        Me.MetroLabel92.Size = New System.Drawing.Size(148, 19)
        Me.MetroLabel92.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel92.TabIndex = 94
        Me.MetroLabel92.Text = "Allow Software Updates"
        Me.MetroLabel92.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkAllowUpdates
        '
        Me.chkAllowUpdates.AutoSize = True
        Me.chkAllowUpdates.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkAllowUpdates.Location = New System.Drawing.Point(282, 0)
        Me.chkAllowUpdates.Name = "chkAllowUpdates"
        Me.chkAllowUpdates.Size = New System.Drawing.Size(80, 20)
        Me.chkAllowUpdates.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkAllowUpdates.TabIndex = 93
        Me.chkAllowUpdates.Text = "Off"
        Me.chkAllowUpdates.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkAllowUpdates.UseVisualStyleBackColor = True
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.MetroLabel93)
        Me.Panel43.Controls.Add(Me.chkMergeInvItem)
        Me.Panel43.Location = New System.Drawing.Point(371, 263)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(362, 20)
        Me.Panel43.TabIndex = 124
        '
        'MetroLabel93
        '
        Me.MetroLabel93.AutoSize = True
        Me.MetroLabel93.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel93.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel93.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel93.Name = "MetroLabel93"
        Me.MetroLabel93.Size = New System.Drawing.Size(127, 19)
        Me.MetroLabel93.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel93.TabIndex = 94
        Me.MetroLabel93.Text = "Merge Invoice Items"
        Me.MetroLabel93.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkMergeInvItem
        '
        Me.chkMergeInvItem.AutoSize = True
        Me.chkMergeInvItem.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkMergeInvItem.Location = New System.Drawing.Point(282, 0)
        Me.chkMergeInvItem.Name = "chkMergeInvItem"
        Me.chkMergeInvItem.Size = New System.Drawing.Size(80, 20)
        Me.chkMergeInvItem.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkMergeInvItem.TabIndex = 93
        Me.chkMergeInvItem.Text = "Off"
        Me.chkMergeInvItem.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkMergeInvItem.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.MetroLabel94)
        Me.Panel44.Controls.Add(Me.chkTimeClockServer)
        Me.Panel44.Location = New System.Drawing.Point(371, 289)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(362, 20)
        Me.Panel44.TabIndex = 125
        '
        'MetroLabel94
        '
        Me.MetroLabel94.AutoSize = True
        Me.MetroLabel94.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel94.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel94.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel94.Name = "MetroLabel94"
        Me.MetroLabel94.Size = New System.Drawing.Size(116, 19)
        Me.MetroLabel94.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel94.TabIndex = 94
        Me.MetroLabel94.Text = "Time Clock Server"
        Me.MetroLabel94.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkTimeClockServer
        '
        Me.chkTimeClockServer.AutoSize = True
        Me.chkTimeClockServer.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkTimeClockServer.Location = New System.Drawing.Point(282, 0)
        Me.chkTimeClockServer.Name = "chkTimeClockServer"
        Me.chkTimeClockServer.Size = New System.Drawing.Size(80, 20)
        Me.chkTimeClockServer.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkTimeClockServer.TabIndex = 93
        Me.chkTimeClockServer.Text = "Off"
        Me.chkTimeClockServer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTimeClockServer.UseVisualStyleBackColor = True
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.MetroLabel98)
        Me.Panel46.Controls.Add(Me.chkKeepCustScreenAlive)
        Me.Panel46.Location = New System.Drawing.Point(371, 315)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(362, 20)
        Me.Panel46.TabIndex = 126
        '
        'MetroLabel98
        '
        Me.MetroLabel98.AutoSize = True
        Me.MetroLabel98.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel98.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel98.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel98.Name = "MetroLabel98"
        Me.MetroLabel98.Size = New System.Drawing.Size(207, 19)
        Me.MetroLabel98.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel98.TabIndex = 94
        Me.MetroLabel98.Text = "Show customer screen during sale"
        Me.MetroLabel98.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkKeepCustScreenAlive
        '
        Me.chkKeepCustScreenAlive.AutoSize = True
        Me.chkKeepCustScreenAlive.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkKeepCustScreenAlive.Location = New System.Drawing.Point(282, 0)
        Me.chkKeepCustScreenAlive.Name = "chkKeepCustScreenAlive"
        Me.chkKeepCustScreenAlive.Size = New System.Drawing.Size(80, 20)
        Me.chkKeepCustScreenAlive.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkKeepCustScreenAlive.TabIndex = 93
        Me.chkKeepCustScreenAlive.Text = "Off"
        Me.chkKeepCustScreenAlive.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkKeepCustScreenAlive.UseVisualStyleBackColor = True
        '
        'GroupTouch
        '
        Me.GroupTouch.BackColor = System.Drawing.Color.White
        Me.GroupTouch.Controls.Add(Me.chkShowDrivethru)
        Me.GroupTouch.Controls.Add(Me.chkShowPhone)
        Me.GroupTouch.Controls.Add(Me.chkShowTakeout)
        Me.GroupTouch.Controls.Add(Me.ChkShowDinein)
        Me.GroupTouch.Controls.Add(Me.chkDinein)
        Me.GroupTouch.Controls.Add(Me.chkPhone)
        Me.GroupTouch.Controls.Add(Me.chkTakeout)
        Me.GroupTouch.Controls.Add(Me.chkDrivethru)
        Me.GroupTouch.Controls.Add(Me.Label37)
        Me.GroupTouch.Controls.Add(Me.Label36)
        Me.GroupTouch.Location = New System.Drawing.Point(371, 341)
        Me.GroupTouch.Name = "GroupTouch"
        Me.GroupTouch.Size = New System.Drawing.Size(370, 130)
        Me.GroupTouch.TabIndex = 97
        Me.GroupTouch.TabStop = False
        Me.GroupTouch.Text = "Touch Serve"
        Me.GroupTouch.Visible = False
        '
        'chkShowDrivethru
        '
        Me.chkShowDrivethru.AutoSize = True
        Me.chkShowDrivethru.Location = New System.Drawing.Point(285, 73)
        Me.chkShowDrivethru.Name = "chkShowDrivethru"
        Me.chkShowDrivethru.Size = New System.Drawing.Size(78, 15)
        Me.chkShowDrivethru.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkShowDrivethru.TabIndex = 54
        Me.chkShowDrivethru.Text = "Drive Thru"
        Me.chkShowDrivethru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowDrivethru.UseStyleColors = True
        Me.chkShowDrivethru.UseVisualStyleBackColor = True
        '
        'chkShowPhone
        '
        Me.chkShowPhone.AutoSize = True
        Me.chkShowPhone.Location = New System.Drawing.Point(204, 74)
        Me.chkShowPhone.Name = "chkShowPhone"
        Me.chkShowPhone.Size = New System.Drawing.Size(57, 15)
        Me.chkShowPhone.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkShowPhone.TabIndex = 53
        Me.chkShowPhone.Text = "Phone"
        Me.chkShowPhone.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowPhone.UseStyleColors = True
        Me.chkShowPhone.UseVisualStyleBackColor = True
        '
        'chkShowTakeout
        '
        Me.chkShowTakeout.AutoSize = True
        Me.chkShowTakeout.Location = New System.Drawing.Point(109, 74)
        Me.chkShowTakeout.Name = "chkShowTakeout"
        Me.chkShowTakeout.Size = New System.Drawing.Size(71, 15)
        Me.chkShowTakeout.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkShowTakeout.TabIndex = 52
        Me.chkShowTakeout.Text = "Take Out"
        Me.chkShowTakeout.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowTakeout.UseStyleColors = True
        Me.chkShowTakeout.UseVisualStyleBackColor = True
        '
        'ChkShowDinein
        '
        Me.ChkShowDinein.AutoSize = True
        Me.ChkShowDinein.Location = New System.Drawing.Point(26, 73)
        Me.ChkShowDinein.Name = "ChkShowDinein"
        Me.ChkShowDinein.Size = New System.Drawing.Size(60, 15)
        Me.ChkShowDinein.Style = MetroFramework.MetroColorStyle.Blue
        Me.ChkShowDinein.TabIndex = 51
        Me.ChkShowDinein.Text = "Dine In"
        Me.ChkShowDinein.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkShowDinein.UseStyleColors = True
        Me.ChkShowDinein.UseVisualStyleBackColor = True
        '
        'chkDinein
        '
        Me.chkDinein.AutoSize = True
        Me.chkDinein.Location = New System.Drawing.Point(25, 36)
        Me.chkDinein.Name = "chkDinein"
        Me.chkDinein.Size = New System.Drawing.Size(60, 15)
        Me.chkDinein.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkDinein.TabIndex = 50
        Me.chkDinein.TabStop = True
        Me.chkDinein.Text = "Dine In"
        Me.chkDinein.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkDinein.UseStyleColors = True
        Me.chkDinein.UseVisualStyleBackColor = True
        '
        'chkPhone
        '
        Me.chkPhone.AutoSize = True
        Me.chkPhone.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkPhone.Location = New System.Drawing.Point(204, 36)
        Me.chkPhone.Name = "chkPhone"
        Me.chkPhone.Size = New System.Drawing.Size(57, 15)
        Me.chkPhone.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkPhone.TabIndex = 49
        Me.chkPhone.TabStop = True
        Me.chkPhone.Text = "Phone"
        Me.chkPhone.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPhone.UseStyleColors = True
        Me.chkPhone.UseVisualStyleBackColor = True
        '
        'chkTakeout
        '
        Me.chkTakeout.AutoSize = True
        Me.chkTakeout.Location = New System.Drawing.Point(109, 36)
        Me.chkTakeout.Name = "chkTakeout"
        Me.chkTakeout.Size = New System.Drawing.Size(71, 15)
        Me.chkTakeout.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkTakeout.TabIndex = 48
        Me.chkTakeout.TabStop = True
        Me.chkTakeout.Text = "Take Out"
        Me.chkTakeout.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTakeout.UseStyleColors = True
        Me.chkTakeout.UseVisualStyleBackColor = True
        '
        'chkDrivethru
        '
        Me.chkDrivethru.AutoSize = True
        Me.chkDrivethru.Location = New System.Drawing.Point(285, 36)
        Me.chkDrivethru.Name = "chkDrivethru"
        Me.chkDrivethru.Size = New System.Drawing.Size(78, 15)
        Me.chkDrivethru.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkDrivethru.TabIndex = 47
        Me.chkDrivethru.TabStop = True
        Me.chkDrivethru.Text = "Drive Thru"
        Me.chkDrivethru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkDrivethru.UseStyleColors = True
        Me.chkDrivethru.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(23, 55)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 15)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Show on Screen"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(23, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 15)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Default Order"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MetroButton1)
        Me.Panel1.Controls.Add(Me.cmdNext)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 568)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1164, 52)
        Me.Panel1.TabIndex = 0
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(18, 6)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroButton1.TabIndex = 208
        Me.MetroButton1.Text = "Back"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdNext
        '
        Me.cmdNext.AutoSize = True
        Me.cmdNext.Highlight = True
        Me.cmdNext.Location = New System.Drawing.Point(1019, 6)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(125, 40)
        Me.cmdNext.Style = MetroFramework.MetroColorStyle.Green
        Me.cmdNext.TabIndex = 207
        Me.cmdNext.Text = "Next"
        Me.cmdNext.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabLocation
        '
        Me.C1DockingTabLocation.Controls.Add(Me.C1InputPanel2)
        Me.C1DockingTabLocation.Controls.Add(Me.Panel3)
        Me.C1DockingTabLocation.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabLocation.Name = "C1DockingTabLocation"
        Me.C1DockingTabLocation.Size = New System.Drawing.Size(1164, 620)
        Me.C1DockingTabLocation.TabIndex = 2
        Me.C1DockingTabLocation.Text = "Locations Info"
        '
        'C1InputPanel2
        '
        Me.C1InputPanel2.BackColor = System.Drawing.Color.White
        Me.C1InputPanel2.BorderColor = System.Drawing.Color.White
        Me.C1InputPanel2.DataSource = Me.LocationInfoBindingSource
        Me.C1InputPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel2.ErrorFrameColor = System.Drawing.Color.DodgerBlue
        Me.C1InputPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel2.Items.Add(Me.hdrLocationInfo)
        Me.C1InputPanel2.Items.Add(Me.cmdSaveLocation)
        Me.C1InputPanel2.Items.Add(Me.sepLine)
        Me.C1InputPanel2.Items.Add(Me.lblNumber)
        Me.C1InputPanel2.Items.Add(Me.txtNumber)
        Me.C1InputPanel2.Items.Add(Me.lblLocationName)
        Me.C1InputPanel2.Items.Add(Me.txtLocationName)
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
        Me.C1InputPanel2.Items.Add(Me.lblPhoneMSA)
        Me.C1InputPanel2.Items.Add(Me.txtPhoneMSA)
        Me.C1InputPanel2.Items.Add(Me.lblPhone)
        Me.C1InputPanel2.Items.Add(Me.txtPhone)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader1)
        Me.C1InputPanel2.Items.Add(Me.lblFaxMSA)
        Me.C1InputPanel2.Items.Add(Me.txtFaxMSA)
        Me.C1InputPanel2.Items.Add(Me.lblFax)
        Me.C1InputPanel2.Items.Add(Me.txtFax)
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
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader2)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsOne)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsOne)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsTwo)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsTwo)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsThree)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsThree)
        Me.C1InputPanel2.Items.Add(Me.lblCommentsFour)
        Me.C1InputPanel2.Items.Add(Me.txtCommentsFour)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader3)
        Me.C1InputPanel2.Items.Add(Me.lblBank1)
        Me.C1InputPanel2.Items.Add(Me.txtBank1)
        Me.C1InputPanel2.Items.Add(Me.lblBank2)
        Me.C1InputPanel2.Items.Add(Me.txtBank2)
        Me.C1InputPanel2.Items.Add(Me.lblBank3)
        Me.C1InputPanel2.Items.Add(Me.txtBank3)
        Me.C1InputPanel2.Items.Add(Me.lblBank4)
        Me.C1InputPanel2.Items.Add(Me.txtBank4)
        Me.C1InputPanel2.Items.Add(Me.lblBank5)
        Me.C1InputPanel2.Items.Add(Me.txtBank5)
        Me.C1InputPanel2.Items.Add(Me.lblBank6)
        Me.C1InputPanel2.Items.Add(Me.txtBank6)
        Me.C1InputPanel2.Items.Add(Me.lblBank7)
        Me.C1InputPanel2.Items.Add(Me.txtBank7)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader4)
        Me.C1InputPanel2.Items.Add(Me.lblWicUserID)
        Me.C1InputPanel2.Items.Add(Me.txtWicUserID)
        Me.C1InputPanel2.Items.Add(Me.lblWicPassword)
        Me.C1InputPanel2.Items.Add(Me.txtWicPassword)
        Me.C1InputPanel2.Items.Add(Me.InputGroupHeader5)
        Me.C1InputPanel2.Items.Add(Me.cmdImage)
        Me.C1InputPanel2.Items.Add(Me.lblLogo)
        Me.C1InputPanel2.Items.Add(Me.imgLogo)
        Me.C1InputPanel2.Location = New System.Drawing.Point(0, 0)
        Me.C1InputPanel2.Name = "C1InputPanel2"
        Me.C1InputPanel2.Size = New System.Drawing.Size(1164, 568)
        Me.C1InputPanel2.TabIndex = 2
        Me.C1InputPanel2.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Office2007Black
        '
        'LocationInfoBindingSource
        '
        Me.LocationInfoBindingSource.DataMember = "LocationInfo"
        Me.LocationInfoBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrLocationInfo
        '
        Me.hdrLocationInfo.Name = "hdrLocationInfo"
        Me.hdrLocationInfo.Text = "&LocationInfo"
        '
        'cmdSaveLocation
        '
        Me.cmdSaveLocation.Height = 47
        Me.cmdSaveLocation.Image = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdSaveLocation.Name = "cmdSaveLocation"
        Me.cmdSaveLocation.Text = "Save"
        Me.cmdSaveLocation.Width = 92
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblNumber
        '
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Text = "&Number:"
        Me.lblNumber.Width = 124
        '
        'txtNumber
        '
        Me.txtNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Number", True))
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Width = 200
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
        Me.lblAddressTwo.Text = "Address &Two:"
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
        Me.lblCountry.Text = "Co&untry:"
        Me.lblCountry.Width = 124
        '
        'txtCountry
        '
        Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Country", True))
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Width = 200
        '
        'lblPhoneMSA
        '
        Me.lblPhoneMSA.Name = "lblPhoneMSA"
        Me.lblPhoneMSA.Text = "&Phone MSA:"
        Me.lblPhoneMSA.Width = 124
        '
        'txtPhoneMSA
        '
        Me.txtPhoneMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "PhoneMSA", True))
        Me.txtPhoneMSA.Name = "txtPhoneMSA"
        Me.txtPhoneMSA.Width = 200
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
        'InputGroupHeader1
        '
        Me.InputGroupHeader1.Name = "InputGroupHeader1"
        Me.InputGroupHeader1.Text = "MSA Reporting Requirements"
        '
        'lblFaxMSA
        '
        Me.lblFaxMSA.Name = "lblFaxMSA"
        Me.lblFaxMSA.Text = "&Fax MSA:"
        Me.lblFaxMSA.Width = 124
        '
        'txtFaxMSA
        '
        Me.txtFaxMSA.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "FaxMSA", True))
        Me.txtFaxMSA.Name = "txtFaxMSA"
        Me.txtFaxMSA.Width = 200
        '
        'lblFax
        '
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Text = "Fa&x:"
        Me.lblFax.Width = 124
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Fax", True))
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Width = 200
        '
        'lblVendorID
        '
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.Text = "&Vendor ID:"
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
        Me.lblProjID.Text = "Proj &ID:"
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
        Me.lblContactFirst.Text = "Contact Fi&rst:"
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
        Me.lblContactNumber.Text = "Contact Nu&mber:"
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
        Me.lblMeasuresPur.Text = "M&easures Pur:"
        Me.lblMeasuresPur.Width = 124
        '
        'txtMeasuresPur
        '
        Me.txtMeasuresPur.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresPur", True))
        Me.txtMeasuresPur.Name = "txtMeasuresPur"
        Me.txtMeasuresPur.Width = 200
        '
        'lblMeasuresBid
        '
        Me.lblMeasuresBid.Name = "lblMeasuresBid"
        Me.lblMeasuresBid.Text = "Measures &Bid:"
        Me.lblMeasuresBid.Width = 124
        '
        'txtMeasuresBid
        '
        Me.txtMeasuresBid.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresBid", True))
        Me.txtMeasuresBid.Name = "txtMeasuresBid"
        Me.txtMeasuresBid.Width = 200
        '
        'lblMeasuresSid
        '
        Me.lblMeasuresSid.Name = "lblMeasuresSid"
        Me.lblMeasuresSid.Text = "Measures Si&d:"
        Me.lblMeasuresSid.Width = 124
        '
        'txtMeasuresSid
        '
        Me.txtMeasuresSid.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasuresSid", True))
        Me.txtMeasuresSid.Name = "txtMeasuresSid"
        Me.txtMeasuresSid.Width = 200
        '
        'lblInventoryResubmission
        '
        Me.lblInventoryResubmission.Name = "lblInventoryResubmission"
        Me.lblInventoryResubmission.Text = "Inventor&y Resubmission:"
        Me.lblInventoryResubmission.Width = 124
        '
        'txtInventoryResubmission
        '
        Me.txtInventoryResubmission.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "InventoryResubmission", True))
        Me.txtInventoryResubmission.Name = "txtInventoryResubmission"
        Me.txtInventoryResubmission.Width = 200
        '
        'lblMeasureCodeOne
        '
        Me.lblMeasureCodeOne.Name = "lblMeasureCodeOne"
        Me.lblMeasureCodeOne.Text = "Measure Code One:"
        Me.lblMeasureCodeOne.Width = 124
        '
        'txtMeasureCodeOne
        '
        Me.txtMeasureCodeOne.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasureCodeOne", True))
        Me.txtMeasureCodeOne.Name = "txtMeasureCodeOne"
        Me.txtMeasureCodeOne.Width = 200
        '
        'lblMeasureCodeTwo
        '
        Me.lblMeasureCodeTwo.Name = "lblMeasureCodeTwo"
        Me.lblMeasureCodeTwo.Text = "Measure Code T&wo:"
        Me.lblMeasureCodeTwo.Width = 124
        '
        'txtMeasureCodeTwo
        '
        Me.txtMeasureCodeTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "MeasureCodeTwo", True))
        Me.txtMeasureCodeTwo.Name = "txtMeasureCodeTwo"
        Me.txtMeasureCodeTwo.Width = 200
        '
        'InputGroupHeader2
        '
        Me.InputGroupHeader2.Name = "InputGroupHeader2"
        Me.InputGroupHeader2.Text = "Invoice Comments"
        '
        'lblCommentsOne
        '
        Me.lblCommentsOne.Name = "lblCommentsOne"
        Me.lblCommentsOne.Text = "Comments One:"
        Me.lblCommentsOne.Width = 124
        '
        'txtCommentsOne
        '
        Me.txtCommentsOne.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsOne", True))
        Me.txtCommentsOne.Name = "txtCommentsOne"
        Me.txtCommentsOne.Width = 535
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
        Me.txtCommentsTwo.Name = "txtCommentsTwo"
        Me.txtCommentsTwo.Width = 535
        '
        'lblCommentsThree
        '
        Me.lblCommentsThree.Name = "lblCommentsThree"
        Me.lblCommentsThree.Text = "Comments Three:"
        Me.lblCommentsThree.Width = 124
        '
        'txtCommentsThree
        '
        Me.txtCommentsThree.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CommentsThree", True))
        Me.txtCommentsThree.Name = "txtCommentsThree"
        Me.txtCommentsThree.Width = 535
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
        Me.txtCommentsFour.Name = "txtCommentsFour"
        Me.txtCommentsFour.Width = 535
        '
        'InputGroupHeader3
        '
        Me.InputGroupHeader3.Collapsed = True
        Me.InputGroupHeader3.Name = "InputGroupHeader3"
        Me.InputGroupHeader3.Text = "Bank Endorsement"
        '
        'lblBank1
        '
        Me.lblBank1.Name = "lblBank1"
        Me.lblBank1.Text = "Ban&k1:"
        Me.lblBank1.Width = 124
        '
        'txtBank1
        '
        Me.txtBank1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank1", True))
        Me.txtBank1.Name = "txtBank1"
        Me.txtBank1.Width = 531
        '
        'lblBank2
        '
        Me.lblBank2.Name = "lblBank2"
        Me.lblBank2.Text = "Bank2:"
        Me.lblBank2.Width = 124
        '
        'txtBank2
        '
        Me.txtBank2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank2", True))
        Me.txtBank2.Name = "txtBank2"
        Me.txtBank2.Width = 531
        '
        'lblBank3
        '
        Me.lblBank3.Name = "lblBank3"
        Me.lblBank3.Text = "Bank3:"
        Me.lblBank3.Width = 124
        '
        'txtBank3
        '
        Me.txtBank3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank3", True))
        Me.txtBank3.Name = "txtBank3"
        Me.txtBank3.Width = 531
        '
        'lblBank4
        '
        Me.lblBank4.Name = "lblBank4"
        Me.lblBank4.Text = "Bank4:"
        Me.lblBank4.Width = 124
        '
        'txtBank4
        '
        Me.txtBank4.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank4", True))
        Me.txtBank4.Name = "txtBank4"
        Me.txtBank4.Width = 531
        '
        'lblBank5
        '
        Me.lblBank5.Name = "lblBank5"
        Me.lblBank5.Text = "Bank5:"
        Me.lblBank5.Width = 124
        '
        'txtBank5
        '
        Me.txtBank5.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank5", True))
        Me.txtBank5.Name = "txtBank5"
        Me.txtBank5.Width = 531
        '
        'lblBank6
        '
        Me.lblBank6.Name = "lblBank6"
        Me.lblBank6.Text = "Bank6:"
        Me.lblBank6.Width = 124
        '
        'txtBank6
        '
        Me.txtBank6.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank6", True))
        Me.txtBank6.Name = "txtBank6"
        Me.txtBank6.Width = 531
        '
        'lblBank7
        '
        Me.lblBank7.Name = "lblBank7"
        Me.lblBank7.Text = "Bank7:"
        Me.lblBank7.Width = 124
        '
        'txtBank7
        '
        Me.txtBank7.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Bank7", True))
        Me.txtBank7.Name = "txtBank7"
        Me.txtBank7.Width = 531
        '
        'InputGroupHeader4
        '
        Me.InputGroupHeader4.Collapsed = True
        Me.InputGroupHeader4.Name = "InputGroupHeader4"
        Me.InputGroupHeader4.Text = "WIC"
        '
        'lblWicUserID
        '
        Me.lblWicUserID.Name = "lblWicUserID"
        Me.lblWicUserID.Text = "Wic User ID:"
        Me.lblWicUserID.Width = 124
        '
        'txtWicUserID
        '
        Me.txtWicUserID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "WicUserID", True))
        Me.txtWicUserID.Name = "txtWicUserID"
        Me.txtWicUserID.Width = 200
        '
        'lblWicPassword
        '
        Me.lblWicPassword.Name = "lblWicPassword"
        Me.lblWicPassword.Text = "Wic Password:"
        Me.lblWicPassword.Width = 124
        '
        'txtWicPassword
        '
        Me.txtWicPassword.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "WicPassword", True))
        Me.txtWicPassword.Name = "txtWicPassword"
        Me.txtWicPassword.Width = 200
        '
        'InputGroupHeader5
        '
        Me.InputGroupHeader5.Name = "InputGroupHeader5"
        Me.InputGroupHeader5.Text = "Logo"
        '
        'cmdImage
        '
        Me.cmdImage.ImageAlign = CType(5, C1.Win.C1InputPanel.InputImageAlignment)
        Me.cmdImage.Name = "cmdImage"
        Me.cmdImage.Text = "Image"
        Me.cmdImage.Width = 92
        '
        'lblLogo
        '
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Text = "Lo&go:"
        Me.lblLogo.Width = 124
        '
        'imgLogo
        '
        Me.imgLogo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Logo", True))
        Me.imgLogo.Height = 234
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Width = 534
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.MetroButton2)
        Me.Panel3.Controls.Add(Me.MetroButton3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 568)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1164, 52)
        Me.Panel3.TabIndex = 1
        '
        'MetroButton2
        '
        Me.MetroButton2.AutoSize = True
        Me.MetroButton2.Highlight = True
        Me.MetroButton2.Location = New System.Drawing.Point(18, 6)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroButton2.TabIndex = 208
        Me.MetroButton2.Text = "Back"
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton3
        '
        Me.MetroButton3.AutoSize = True
        Me.MetroButton3.Highlight = True
        Me.MetroButton3.Location = New System.Drawing.Point(1019, 6)
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton3.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroButton3.TabIndex = 207
        Me.MetroButton3.Text = "Next"
        Me.MetroButton3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabReceipt
        '
        Me.C1DockingTabReceipt.Controls.Add(Me.PictureBox6)
        Me.C1DockingTabReceipt.Controls.Add(Me.txtTemplate)
        Me.C1DockingTabReceipt.Controls.Add(Me.MetroLabel32)
        Me.C1DockingTabReceipt.Controls.Add(Me.Panel6)
        Me.C1DockingTabReceipt.Controls.Add(Me.Panel4)
        Me.C1DockingTabReceipt.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabReceipt.Name = "C1DockingTabReceipt"
        Me.C1DockingTabReceipt.Size = New System.Drawing.Size(1164, 620)
        Me.C1DockingTabReceipt.TabIndex = 3
        Me.C1DockingTabReceipt.Text = "Receipt Setup"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(608, 61)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(493, 435)
        Me.PictureBox6.TabIndex = 130
        Me.PictureBox6.TabStop = False
        '
        'txtTemplate
        '
        Me.txtTemplate.FormattingEnabled = True
        Me.txtTemplate.ItemHeight = 23
        '
    End Sub


End Class
