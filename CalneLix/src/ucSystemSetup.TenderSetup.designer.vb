Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'CheckWed
        '
        Me.CheckWed.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckWed.TabIndex = 156
        Me.CheckWed.Text = "Off"
        Me.CheckWed.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckWed.UseVisualStyleBackColor = True
        '
        'MetroLabel57
        '
        Me.MetroLabel57.AutoSize = True
        Me.MetroLabel57.Location = New System.Drawing.Point(3, 149)
        Me.MetroLabel57.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel57.Name = "MetroLabel57"
        Me.MetroLabel57.Size = New System.Drawing.Size(54, 19)
        Me.MetroLabel57.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel57.TabIndex = 155
        Me.MetroLabel57.Text = "Tuesday"
        Me.MetroLabel57.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'CheckTues
        '
        Me.CheckTues.AutoSize = True
        Me.CheckTues.Location = New System.Drawing.Point(326, 151)
        Me.CheckTues.Name = "CheckTues"
        Me.CheckTues.Size = New System.Drawing.Size(80, 17)
        Me.CheckTues.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckTues.TabIndex = 154
        Me.CheckTues.Text = "Off"
        Me.CheckTues.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckTues.UseVisualStyleBackColor = True
        '
        'MetroLabel56
        '
        Me.MetroLabel56.AutoSize = True
        Me.MetroLabel56.Location = New System.Drawing.Point(3, 124)
        Me.MetroLabel56.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel56.Name = "MetroLabel56"
        Me.MetroLabel56.Size = New System.Drawing.Size(57, 19)
        Me.MetroLabel56.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel56.TabIndex = 153
        Me.MetroLabel56.Text = "Monday"
        Me.MetroLabel56.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'CheckMon
        '
        Me.CheckMon.AutoSize = True
        Me.CheckMon.Location = New System.Drawing.Point(326, 126)
        Me.CheckMon.Name = "CheckMon"
        Me.CheckMon.Size = New System.Drawing.Size(80, 17)
        Me.CheckMon.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckMon.TabIndex = 152
        Me.CheckMon.Text = "Off"
        Me.CheckMon.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckMon.UseVisualStyleBackColor = True
        '
        'MetroLabel55
        '
        Me.MetroLabel55.AutoSize = True
        Me.MetroLabel55.Location = New System.Drawing.Point(3, 99)
        Me.MetroLabel55.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel55.Name = "MetroLabel55"
        Me.MetroLabel55.Size = New System.Drawing.Size(210, 19)
        Me.MetroLabel55.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel55.TabIndex = 151
        Me.MetroLabel55.Text = "Select the days to run auto backup"
        Me.MetroLabel55.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel55.UseStyleColors = True
        '
        'MetroLabel54
        '
        Me.MetroLabel54.AutoSize = True
        Me.MetroLabel54.Location = New System.Drawing.Point(3, 43)
        Me.MetroLabel54.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel54.Name = "MetroLabel54"
        Me.MetroLabel54.Size = New System.Drawing.Size(126, 19)
        Me.MetroLabel54.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel54.TabIndex = 150
        Me.MetroLabel54.Text = "Enable Auto Backup"
        Me.MetroLabel54.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'CheckUseBackup
        '
        Me.CheckUseBackup.AutoSize = True
        Me.CheckUseBackup.Location = New System.Drawing.Point(326, 45)
        Me.CheckUseBackup.Name = "CheckUseBackup"
        Me.CheckUseBackup.Size = New System.Drawing.Size(80, 17)
        Me.CheckUseBackup.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckUseBackup.TabIndex = 149
        Me.CheckUseBackup.Text = "Off"
        Me.CheckUseBackup.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckUseBackup.UseVisualStyleBackColor = True
        '
        'MetroLabel53
        '
        Me.MetroLabel53.AutoSize = True
        Me.MetroLabel53.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel53.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel53.Location = New System.Drawing.Point(3, 3)
        Me.MetroLabel53.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel53.Name = "MetroLabel53"
        Me.MetroLabel53.Size = New System.Drawing.Size(151, 25)
        Me.MetroLabel53.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel53.TabIndex = 144
        Me.MetroLabel53.Text = "Scheduled Backup"
        Me.MetroLabel53.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel53.UseStyleColors = True
        '
        'MetroTabPage7
        '
        Me.MetroTabPage7.Controls.Add(Me.FlowLayoutPanel7)
        Me.MetroTabPage7.HorizontalScrollbarBarColor = True
        Me.MetroTabPage7.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage7.Name = "MetroTabPage7"
        Me.MetroTabPage7.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage7.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage7.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabPage7.TabIndex = 6
        Me.MetroTabPage7.Text = "Tax Setup"
        Me.MetroTabPage7.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage7.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.AutoScroll = True
        Me.FlowLayoutPanel7.AutoSize = True
        Me.FlowLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel7.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel7.Controls.Add(Me.C1InputPanel1)
        Me.FlowLayoutPanel7.Controls.Add(Me.C1TrueDBGrid1)
        Me.FlowLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel7.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel7.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 65)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "Tax setup"
        '
        'MetroTabPage9
        '
        Me.MetroTabPage9.Controls.Add(Me.FlowLayoutPanel9)
        Me.MetroTabPage9.HorizontalScrollbarBarColor = True
        Me.MetroTabPage9.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage9.Name = "MetroTabPage9"
        Me.MetroTabPage9.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage9.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage9.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabPage9.TabIndex = 8
        Me.MetroTabPage9.Text = "Tender Setup"
        Me.MetroTabPage9.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage9.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel9
        '
        Me.FlowLayoutPanel9.AutoScroll = True
        Me.FlowLayoutPanel9.AutoSize = True
        Me.FlowLayoutPanel9.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel9.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel9.Controls.Add(Me.Panel8)
        Me.FlowLayoutPanel9.Controls.Add(Me.Panel10)
        Me.FlowLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel9.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel9.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel9.Name = "FlowLayoutPanel9"
        Me.FlowLayoutPanel9.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel9.TabIndex = 156
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 65)
        Me.Label20.TabIndex = 151
        Me.Label20.Text = "Tender setup"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.UTHOUSEACCOUNT)
        Me.Panel8.Controls.Add(Me.ODHOUSEACCOUNT)
        Me.Panel8.Controls.Add(Me.PRHOUSEACCOUNT)
        Me.Panel8.Controls.Add(Me.UTGIFTCARD)
        Me.Panel8.Controls.Add(Me.ODGIFTCARD)
        Me.Panel8.Controls.Add(Me.PRGIFTCARD)
        Me.Panel8.Controls.Add(Me.UTEBTCASH)
        Me.Panel8.Controls.Add(Me.CheckBox2)
        Me.Panel8.Controls.Add(Me.CheckBox3)
        Me.Panel8.Controls.Add(Me.AOFOODSTAMP)
        Me.Panel8.Controls.Add(Me.UTFOODSTAMP)
        Me.Panel8.Controls.Add(Me.ODFOODSTAMP)
        Me.Panel8.Controls.Add(Me.PRFOODSTAMP)
        Me.Panel8.Controls.Add(Me.AODEBIT)
        Me.Panel8.Controls.Add(Me.UTDEBIT)
        Me.Panel8.Controls.Add(Me.ODDEBIT)
        Me.Panel8.Controls.Add(Me.PRDebit)
        Me.Panel8.Controls.Add(Me.AOCHECK)
        Me.Panel8.Controls.Add(Me.UTCHECK)
        Me.Panel8.Controls.Add(Me.ODCHECK)
        Me.Panel8.Controls.Add(Me.PRCHECK)
        Me.Panel8.Controls.Add(Me.UTCREDIT)
        Me.Panel8.Controls.Add(Me.ODCREDIT)
        Me.Panel8.Controls.Add(Me.PRCredit)
        Me.Panel8.Controls.Add(Me.AOCASH)
        Me.Panel8.Controls.Add(Me.UTCASH)
        Me.Panel8.Controls.Add(Me.ODCASH)
        Me.Panel8.Controls.Add(Me.MetroLabel69)
        Me.Panel8.Controls.Add(Me.MetroLabel68)
        Me.Panel8.Controls.Add(Me.MetroLabel67)
        Me.Panel8.Controls.Add(Me.MetroLabel66)
        Me.Panel8.Controls.Add(Me.PRCash)
        Me.Panel8.Controls.Add(Me.MetroLabel65)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Location = New System.Drawing.Point(3, 68)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(649, 345)
        Me.Panel8.TabIndex = 155
        '
        'UTHOUSEACCOUNT
        '
        Me.UTHOUSEACCOUNT.AutoSize = True
        Me.UTHOUSEACCOUNT.Location = New System.Drawing.Point(386, 308)
        Me.UTHOUSEACCOUNT.Name = "UTHOUSEACCOUNT"
        Me.UTHOUSEACCOUNT.Size = New System.Drawing.Size(80, 17)
        Me.UTHOUSEACCOUNT.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTHOUSEACCOUNT.TabIndex = 185
        Me.UTHOUSEACCOUNT.Text = "Off"
        Me.UTHOUSEACCOUNT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTHOUSEACCOUNT.UseVisualStyleBackColor = True
        '
        'ODHOUSEACCOUNT
        '
        Me.ODHOUSEACCOUNT.AutoSize = True
        Me.ODHOUSEACCOUNT.Location = New System.Drawing.Point(267, 308)
        Me.ODHOUSEACCOUNT.Name = "ODHOUSEACCOUNT"
        Me.ODHOUSEACCOUNT.Size = New System.Drawing.Size(80, 17)
        Me.ODHOUSEACCOUNT.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODHOUSEACCOUNT.TabIndex = 184
        Me.ODHOUSEACCOUNT.Text = "Off"
        Me.ODHOUSEACCOUNT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODHOUSEACCOUNT.UseVisualStyleBackColor = True
        '
        'PRHOUSEACCOUNT
        '
        Me.PRHOUSEACCOUNT.AutoSize = True
        Me.PRHOUSEACCOUNT.Location = New System.Drawing.Point(149, 308)
        Me.PRHOUSEACCOUNT.Name = "PRHOUSEACCOUNT"
        Me.PRHOUSEACCOUNT.Size = New System.Drawing.Size(80, 17)
        Me.PRHOUSEACCOUNT.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRHOUSEACCOUNT.TabIndex = 183
        Me.PRHOUSEACCOUNT.Text = "Off"
        Me.PRHOUSEACCOUNT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRHOUSEACCOUNT.UseVisualStyleBackColor = True
        '
        'UTGIFTCARD
        '
        Me.UTGIFTCARD.AutoSize = True
        Me.UTGIFTCARD.Location = New System.Drawing.Point(386, 273)
        Me.UTGIFTCARD.Name = "UTGIFTCARD"
        Me.UTGIFTCARD.Size = New System.Drawing.Size(80, 17)
        Me.UTGIFTCARD.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTGIFTCARD.TabIndex = 182
        Me.UTGIFTCARD.Text = "Off"
        Me.UTGIFTCARD.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTGIFTCARD.UseVisualStyleBackColor = True
        '
        'ODGIFTCARD
        '
        Me.ODGIFTCARD.AutoSize = True
        Me.ODGIFTCARD.Location = New System.Drawing.Point(267, 273)
        Me.ODGIFTCARD.Name = "ODGIFTCARD"
        Me.ODGIFTCARD.Size = New System.Drawing.Size(80, 17)
        Me.ODGIFTCARD.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODGIFTCARD.TabIndex = 181
        Me.ODGIFTCARD.Text = "Off"
        Me.ODGIFTCARD.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODGIFTCARD.UseVisualStyleBackColor = True
        '
        'PRGIFTCARD
        '
        Me.PRGIFTCARD.AutoSize = True
        Me.PRGIFTCARD.Location = New System.Drawing.Point(149, 273)
        Me.PRGIFTCARD.Name = "PRGIFTCARD"
        Me.PRGIFTCARD.Size = New System.Drawing.Size(80, 17)
        Me.PRGIFTCARD.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRGIFTCARD.TabIndex = 180
        Me.PRGIFTCARD.Text = "Off"
        Me.PRGIFTCARD.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRGIFTCARD.UseVisualStyleBackColor = True
        '
        'UTEBTCASH
        '
        Me.UTEBTCASH.AutoSize = True
        Me.UTEBTCASH.Location = New System.Drawing.Point(386, 239)
        Me.UTEBTCASH.Name = "UTEBTCASH"
        Me.UTEBTCASH.Size = New System.Drawing.Size(80, 17)
        Me.UTEBTCASH.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTEBTCASH.TabIndex = 179
        Me.UTEBTCASH.Text = "Off"
        Me.UTEBTCASH.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTEBTCASH.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(267, 239)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox2.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckBox2.TabIndex = 178
        Me.CheckBox2.Text = "Off"
        Me.CheckBox2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(149, 239)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox3.Style = MetroFramework.MetroColorStyle.Silver
        Me.CheckBox3.TabIndex = 177
        Me.CheckBox3.Text = "Off"
        Me.CheckBox3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'AOFOODSTAMP
        '
        Me.AOFOODSTAMP.AutoSize = True
        Me.AOFOODSTAMP.Location = New System.Drawing.Point(502, 203)
        Me.AOFOODSTAMP.Name = "AOFOODSTAMP"
        Me.AOFOODSTAMP.Size = New System.Drawing.Size(80, 17)
        Me.AOFOODSTAMP.Style = MetroFramework.MetroColorStyle.Silver
        Me.AOFOODSTAMP.TabIndex = 176
        Me.AOFOODSTAMP.Text = "Off"
        Me.AOFOODSTAMP.Theme = MetroFramework.MetroThemeStyle.Light
        Me.AOFOODSTAMP.UseVisualStyleBackColor = True
        '
        'UTFOODSTAMP
        '
        Me.UTFOODSTAMP.AutoSize = True
        Me.UTFOODSTAMP.Location = New System.Drawing.Point(386, 203)
        Me.UTFOODSTAMP.Name = "UTFOODSTAMP"
        Me.UTFOODSTAMP.Size = New System.Drawing.Size(80, 17)
        Me.UTFOODSTAMP.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTFOODSTAMP.TabIndex = 175
        Me.UTFOODSTAMP.Text = "Off"
        Me.UTFOODSTAMP.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTFOODSTAMP.UseVisualStyleBackColor = True
        '
        'ODFOODSTAMP
        '
        Me.ODFOODSTAMP.AutoSize = True
        Me.ODFOODSTAMP.Location = New System.Drawing.Point(267, 203)
        Me.ODFOODSTAMP.Name = "ODFOODSTAMP"
        Me.ODFOODSTAMP.Size = New System.Drawing.Size(80, 17)
        Me.ODFOODSTAMP.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODFOODSTAMP.TabIndex = 174
        Me.ODFOODSTAMP.Text = "Off"
        Me.ODFOODSTAMP.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODFOODSTAMP.UseVisualStyleBackColor = True
        '
        'PRFOODSTAMP
        '
        Me.PRFOODSTAMP.AutoSize = True
        Me.PRFOODSTAMP.Location = New System.Drawing.Point(149, 203)
        Me.PRFOODSTAMP.Name = "PRFOODSTAMP"
        Me.PRFOODSTAMP.Size = New System.Drawing.Size(80, 17)
        Me.PRFOODSTAMP.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRFOODSTAMP.TabIndex = 173
        Me.PRFOODSTAMP.Text = "Off"
        Me.PRFOODSTAMP.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRFOODSTAMP.UseVisualStyleBackColor = True
        '
        'AODEBIT
        '
        Me.AODEBIT.AutoSize = True
        Me.AODEBIT.Location = New System.Drawing.Point(502, 169)
        Me.AODEBIT.Name = "AODEBIT"
        Me.AODEBIT.Size = New System.Drawing.Size(80, 17)
        Me.AODEBIT.Style = MetroFramework.MetroColorStyle.Silver
        Me.AODEBIT.TabIndex = 172
        Me.AODEBIT.Text = "Off"
        Me.AODEBIT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.AODEBIT.UseVisualStyleBackColor = True
        '
        'UTDEBIT
        '
        Me.UTDEBIT.AutoSize = True
        Me.UTDEBIT.Location = New System.Drawing.Point(386, 169)
        Me.UTDEBIT.Name = "UTDEBIT"
        Me.UTDEBIT.Size = New System.Drawing.Size(80, 17)
        Me.UTDEBIT.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTDEBIT.TabIndex = 171
        Me.UTDEBIT.Text = "Off"
        Me.UTDEBIT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTDEBIT.UseVisualStyleBackColor = True
        '
        'ODDEBIT
        '
        Me.ODDEBIT.AutoSize = True
        Me.ODDEBIT.Location = New System.Drawing.Point(267, 169)
        Me.ODDEBIT.Name = "ODDEBIT"
        Me.ODDEBIT.Size = New System.Drawing.Size(80, 17)
        Me.ODDEBIT.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODDEBIT.TabIndex = 170
        Me.ODDEBIT.Text = "Off"
        Me.ODDEBIT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODDEBIT.UseVisualStyleBackColor = True
        '
        'PRDebit
        '
        Me.PRDebit.AutoSize = True
        Me.PRDebit.Location = New System.Drawing.Point(149, 169)
        Me.PRDebit.Name = "PRDebit"
        Me.PRDebit.Size = New System.Drawing.Size(80, 17)
        Me.PRDebit.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRDebit.TabIndex = 169
        Me.PRDebit.Text = "Off"
        Me.PRDebit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRDebit.UseVisualStyleBackColor = True
        '
        'AOCHECK
        '
        Me.AOCHECK.AutoSize = True
        Me.AOCHECK.Location = New System.Drawing.Point(502, 133)
        Me.AOCHECK.Name = "AOCHECK"
        Me.AOCHECK.Size = New System.Drawing.Size(80, 17)
        Me.AOCHECK.Style = MetroFramework.MetroColorStyle.Silver
        Me.AOCHECK.TabIndex = 168
        Me.AOCHECK.Text = "Off"
        Me.AOCHECK.Theme = MetroFramework.MetroThemeStyle.Light
        Me.AOCHECK.UseVisualStyleBackColor = True
        '
        'UTCHECK
        '
        Me.UTCHECK.AutoSize = True
        Me.UTCHECK.Location = New System.Drawing.Point(386, 133)
        Me.UTCHECK.Name = "UTCHECK"
        Me.UTCHECK.Size = New System.Drawing.Size(80, 17)
        Me.UTCHECK.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTCHECK.TabIndex = 167
        Me.UTCHECK.Text = "Off"
        Me.UTCHECK.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTCHECK.UseVisualStyleBackColor = True
        '
        'ODCHECK
        '
        Me.ODCHECK.AutoSize = True
        Me.ODCHECK.Location = New System.Drawing.Point(267, 133)
        Me.ODCHECK.Name = "ODCHECK"
        Me.ODCHECK.Size = New System.Drawing.Size(80, 17)
        Me.ODCHECK.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODCHECK.TabIndex = 166
        Me.ODCHECK.Text = "Off"
        Me.ODCHECK.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODCHECK.UseVisualStyleBackColor = True
        '
        'PRCHECK
        '
        Me.PRCHECK.AutoSize = True
        Me.PRCHECK.Location = New System.Drawing.Point(149, 133)
        Me.PRCHECK.Name = "PRCHECK"
        Me.PRCHECK.Size = New System.Drawing.Size(80, 17)
        Me.PRCHECK.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRCHECK.TabIndex = 165
        Me.PRCHECK.Text = "Off"
        Me.PRCHECK.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRCHECK.UseVisualStyleBackColor = True
        '
        'UTCREDIT
        '
        Me.UTCREDIT.AutoSize = True
        Me.UTCREDIT.Location = New System.Drawing.Point(386, 98)
        Me.UTCREDIT.Name = "UTCREDIT"
        Me.UTCREDIT.Size = New System.Drawing.Size(80, 17)
        Me.UTCREDIT.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTCREDIT.TabIndex = 164
        Me.UTCREDIT.Text = "Off"
        Me.UTCREDIT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTCREDIT.UseVisualStyleBackColor = True
        '
        'ODCREDIT
        '
        Me.ODCREDIT.AutoSize = True
        Me.ODCREDIT.Location = New System.Drawing.Point(267, 98)
        Me.ODCREDIT.Name = "ODCREDIT"
        Me.ODCREDIT.Size = New System.Drawing.Size(80, 17)
        Me.ODCREDIT.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODCREDIT.TabIndex = 163
        Me.ODCREDIT.Text = "Off"
        Me.ODCREDIT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODCREDIT.UseVisualStyleBackColor = True
        '
        'PRCredit
        '
        Me.PRCredit.AutoSize = True
        Me.PRCredit.Location = New System.Drawing.Point(149, 98)
        Me.PRCredit.Name = "PRCredit"
        Me.PRCredit.Size = New System.Drawing.Size(80, 17)
        Me.PRCredit.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRCredit.TabIndex = 162
        Me.PRCredit.Text = "Off"
        Me.PRCredit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRCredit.UseVisualStyleBackColor = True
        '
        'AOCASH
        '
        Me.AOCASH.AutoSize = True
        Me.AOCASH.Location = New System.Drawing.Point(502, 67)
        Me.AOCASH.Name = "AOCASH"
        Me.AOCASH.Size = New System.Drawing.Size(80, 17)
        Me.AOCASH.Style = MetroFramework.MetroColorStyle.Silver
        Me.AOCASH.TabIndex = 161
        Me.AOCASH.Text = "Off"
        Me.AOCASH.Theme = MetroFramework.MetroThemeStyle.Light
        Me.AOCASH.UseVisualStyleBackColor = True
        '
        'UTCASH
        '
        Me.UTCASH.AutoSize = True
        Me.UTCASH.Location = New System.Drawing.Point(386, 67)
        Me.UTCASH.Name = "UTCASH"
        Me.UTCASH.Size = New System.Drawing.Size(80, 17)
        Me.UTCASH.Style = MetroFramework.MetroColorStyle.Silver
        Me.UTCASH.TabIndex = 160
        Me.UTCASH.Text = "Off"
        Me.UTCASH.Theme = MetroFramework.MetroThemeStyle.Light
        Me.UTCASH.UseVisualStyleBackColor = True
        '
        'ODCASH
        '
        Me.ODCASH.AutoSize = True
        Me.ODCASH.Location = New System.Drawing.Point(267, 67)
        Me.ODCASH.Name = "ODCASH"
        Me.ODCASH.Size = New System.Drawing.Size(80, 17)
        Me.ODCASH.Style = MetroFramework.MetroColorStyle.Silver
        Me.ODCASH.TabIndex = 159
        Me.ODCASH.Text = "Off"
        Me.ODCASH.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ODCASH.UseVisualStyleBackColor = True
        '
        'MetroLabel69
        '
        Me.MetroLabel69.AutoSize = True
        Me.MetroLabel69.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel69.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel69.Location = New System.Drawing.Point(490, 34)
        Me.MetroLabel69.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel69.Name = "MetroLabel69"
        Me.MetroLabel69.Size = New System.Drawing.Size(145, 25)
        Me.MetroLabel69.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel69.TabIndex = 158
        Me.MetroLabel69.Text = "Allow over tender"
        Me.MetroLabel69.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel69.UseStyleColors = True
        '
        'MetroLabel68
        '
        Me.MetroLabel68.AutoSize = True
        Me.MetroLabel68.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel68.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel68.Location = New System.Drawing.Point(383, 34)
        Me.MetroLabel68.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel68.Name = "MetroLabel68"
        Me.MetroLabel68.Size = New System.Drawing.Size(94, 25)
        Me.MetroLabel68.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel68.TabIndex = 157
        Me.MetroLabel68.Text = "Use tender"
        Me.MetroLabel68.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel68.UseStyleColors = True
        '
        'MetroLabel67
        '
        Me.MetroLabel67.AutoSize = True
        Me.MetroLabel67.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel67.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel67.Location = New System.Drawing.Point(261, 34)
        Me.MetroLabel67.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel67.Name = "MetroLabel67"
        Me.MetroLabel67.Size = New System.Drawing.Size(112, 25)
        Me.MetroLabel67.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel67.TabIndex = 156
        Me.MetroLabel67.Text = "Open drawer"
        Me.MetroLabel67.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel67.UseStyleColors = True
        '
        'MetroLabel66
        '
        Me.MetroLabel66.AutoSize = True
        Me.MetroLabel66.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel66.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel66.Location = New System.Drawing.Point(143, 34)
        Me.MetroLabel66.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel66.Name = "MetroLabel66"
        Me.MetroLabel66.Size = New System.Drawing.Size(103, 25)
        Me.MetroLabel66.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel66.TabIndex = 155
        Me.MetroLabel66.Text = "Print receipt"
        Me.MetroLabel66.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel66.UseStyleColors = True
        '
        'PRCash
        '
        Me.PRCash.AutoSize = True
        Me.PRCash.Location = New System.Drawing.Point(149, 67)
        Me.PRCash.Name = "PRCash"
        Me.PRCash.Size = New System.Drawing.Size(80, 17)
        Me.PRCash.Style = MetroFramework.MetroColorStyle.Silver
        Me.PRCash.TabIndex = 153
        Me.PRCash.Text = "Off"
        Me.PRCash.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PRCash.UseVisualStyleBackColor = True
        '
        'MetroLabel65
        '
        Me.MetroLabel65.AutoSize = True
        Me.MetroLabel65.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel65.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel65.Location = New System.Drawing.Point(3, 34)
        Me.MetroLabel65.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel65.Name = "MetroLabel65"
        Me.MetroLabel65.Size = New System.Drawing.Size(62, 25)
        Me.MetroLabel65.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel65.TabIndex = 152
        Me.MetroLabel65.Text = "Tender"
        Me.MetroLabel65.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel65.UseStyleColors = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.MetroLabel73)
        Me.Panel10.Controls.Add(Me.txtCheckOT)
        Me.Panel10.Controls.Add(Me.MetroLabel72)
        Me.Panel10.Controls.Add(Me.MetroLabel71)
        Me.Panel10.Controls.Add(Me.chkdailydeal)
        Me.Panel10.Controls.Add(Me.cmdTenderUpdate)
        Me.Panel10.Controls.Add(Me.MetroLabel70)
        Me.Panel10.Controls.Add(Me.chkUseCheckFile)
        Me.Panel10.Controls.Add(Me.MetroLabel64)
        Me.Panel10.Location = New System.Drawing.Point(3, 419)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(395, 272)
        Me.Panel10.TabIndex = 156
        '
        'MetroLabel73
        '
        Me.MetroLabel73.AutoSize = True
        Me.MetroLabel73.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel73.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel73.Location = New System.Drawing.Point(3, 124)
        Me.MetroLabel73.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel73.Name = "MetroLabel73"
        Me.MetroLabel73.Size = New System.Drawing.Size(93, 25)
        Me.MetroLabel73.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel73.TabIndex = 161
        Me.MetroLabel73.Text = "Daily deals"
        Me.MetroLabel73.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel73.UseStyleColors = True
        '
        'txtCheckOT
        '
        Me.txtCheckOT.Location = New System.Drawing.Point(199, 157)
        Me.txtCheckOT.Name = "txtCheckOT"
        Me.txtCheckOT.Size = New System.Drawing.Size(171, 22)
        Me.txtCheckOT.Style = MetroFramework.MetroColorStyle.Silver
        Me.txtCheckOT.TabIndex = 160
        Me.txtCheckOT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtCheckOT.UseStyleColors = True
        '
        'MetroLabel72
        '
        Me.MetroLabel72.AutoSize = True
        Me.MetroLabel72.Location = New System.Drawing.Point(3, 160)
        Me.MetroLabel72.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel72.Name = "MetroLabel72"
        Me.MetroLabel72.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel72.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel72.TabIndex = 159
        Me.MetroLabel72.Text = "Use daily deal vouchers"
        Me.MetroLabel72.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel71
        '
        Me.MetroLabel71.AutoSize = True
        Me.MetroLabel71.Location = New System.Drawing.Point(3, 88)
        Me.MetroLabel71.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel71.Name = "MetroLabel71"
        Me.MetroLabel71.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel71.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel71.TabIndex = 158
        Me.MetroLabel71.Text = "Use daily deal vouchers"
        Me.MetroLabel71.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkdailydeal
        '
        Me.chkdailydeal.AutoSize = True
        Me.chkdailydeal.Location = New System.Drawing.Point(290, 90)
        Me.chkdailydeal.Name = "chkdailydeal"
        Me.chkdailydeal.Size = New System.Drawing.Size(80, 17)
        Me.chkdailydeal.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkdailydeal.TabIndex = 157
        Me.chkdailydeal.Text = "Off"
        Me.chkdailydeal.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkdailydeal.UseVisualStyleBackColor = True
        '
        'cmdTenderUpdate
        '
        Me.cmdTenderUpdate.AutoSize = True
        Me.cmdTenderUpdate.Highlight = True
        Me.cmdTenderUpdate.Location = New System.Drawing.Point(294, 215)
        Me.cmdTenderUpdate.Name = "cmdTenderUpdate"
        Me.cmdTenderUpdate.Size = New System.Drawing.Size(76, 36)
        Me.cmdTenderUpdate.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdTenderUpdate.TabIndex = 154
        Me.cmdTenderUpdate.Text = "Save all"
        Me.cmdTenderUpdate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel70
        '
        Me.MetroLabel70.AutoSize = True
        Me.MetroLabel70.Location = New System.Drawing.Point(3, 63)
        Me.MetroLabel70.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel70.Name = "MetroLabel70"
        Me.MetroLabel70.Size = New System.Drawing.Size(114, 19)
        Me.MetroLabel70.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel70.TabIndex = 156
        Me.MetroLabel70.Text = "Use bad check file"
        Me.MetroLabel70.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseCheckFile
        '
        Me.chkUseCheckFile.AutoSize = True
        Me.chkUseCheckFile.Location = New System.Drawing.Point(290, 65)
        Me.chkUseCheckFile.Name = "chkUseCheckFile"
        Me.chkUseCheckFile.Size = New System.Drawing.Size(80, 17)
        Me.chkUseCheckFile.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseCheckFile.TabIndex = 155
        Me.chkUseCheckFile.Text = "Off"
        Me.chkUseCheckFile.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseCheckFile.UseVisualStyleBackColor = True
        '
        'MetroLabel64
        '
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel64.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel64.Location = New System.Drawing.Point(3, 3)
        Me.MetroLabel64.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(162, 25)
        Me.MetroLabel64.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel64.TabIndex = 153
    End Sub

End Class
