Partial Class frmFirstTime
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtCopies4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies4.Location = New System.Drawing.Point(313, 86)
        Me.txtCopies4.Name = "txtCopies4"
        Me.txtCopies4.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies4.TabIndex = 58
        Me.txtCopies3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies3.FormattingEnabled = True
        Me.txtCopies3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies3.Location = New System.Drawing.Point(313, 63)
        Me.txtCopies3.Name = "txtCopies3"
        Me.txtCopies3.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies3.TabIndex = 57
        Me.txtCopies2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies2.FormattingEnabled = True
        Me.txtCopies2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies2.Location = New System.Drawing.Point(313, 40)
        Me.txtCopies2.Name = "txtCopies2"
        Me.txtCopies2.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies2.TabIndex = 56
        Me.txtCopies1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopies1.FormattingEnabled = True
        Me.txtCopies1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtCopies1.Location = New System.Drawing.Point(313, 17)
        Me.txtCopies1.Name = "txtCopies1"
        Me.txtCopies1.Size = New System.Drawing.Size(52, 23)
        Me.txtCopies1.TabIndex = 55
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.MetroButton4)
        Me.Panel4.Controls.Add(Me.MetroButton5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 568)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1164, 52)
        Me.Panel4.TabIndex = 2
        '
        'MetroButton4
        '
        Me.MetroButton4.AutoSize = True
        Me.MetroButton4.Highlight = True
        Me.MetroButton4.Location = New System.Drawing.Point(18, 6)
        Me.MetroButton4.Name = "MetroButton4"
        Me.MetroButton4.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton4.Style = MetroFramework.MetroColorStyle.Purple
        Me.MetroButton4.TabIndex = 208
        Me.MetroButton4.Text = "Back"
        Me.MetroButton4.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton5
        '
        Me.MetroButton5.AutoSize = True
        Me.MetroButton5.Highlight = True
        Me.MetroButton5.Location = New System.Drawing.Point(1019, 6)
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton5.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroButton5.TabIndex = 207
        Me.MetroButton5.Text = "Next"
        Me.MetroButton5.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabTender
        '
        Me.C1DockingTabTender.Controls.Add(Me.Panel8)
        Me.C1DockingTabTender.Controls.Add(Me.Panel5)
        Me.C1DockingTabTender.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabTender.Name = "C1DockingTabTender"
        Me.C1DockingTabTender.Size = New System.Drawing.Size(1164, 620)
        Me.C1DockingTabTender.TabIndex = 4
        Me.C1DockingTabTender.Text = "Tender Setup"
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
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(649, 345)
        Me.Panel8.TabIndex = 156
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Cash"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 236)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 20)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "EBT Cash"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Credit Card"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 20)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Check"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Debit"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 20)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Food Stamp"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 20)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Gift Card"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 305)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 20)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "House Account"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.MetroButton6)
        Me.Panel5.Controls.Add(Me.MetroButton7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 568)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1164, 52)
        Me.Panel5.TabIndex = 3
        '
        'MetroButton6
        '
        Me.MetroButton6.AutoSize = True
        Me.MetroButton6.Highlight = True
        Me.MetroButton6.Location = New System.Drawing.Point(18, 6)
        Me.MetroButton6.Name = "MetroButton6"
        Me.MetroButton6.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton6.Style = MetroFramework.MetroColorStyle.Purple
        Me.MetroButton6.TabIndex = 208
        Me.MetroButton6.Text = "Back"
        Me.MetroButton6.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton7
        '
        Me.MetroButton7.AutoSize = True
        Me.MetroButton7.Highlight = True
        Me.MetroButton7.Location = New System.Drawing.Point(1019, 6)
        Me.MetroButton7.Name = "MetroButton7"
        Me.MetroButton7.Size = New System.Drawing.Size(125, 40)
        Me.MetroButton7.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroButton7.TabIndex = 207
        Me.MetroButton7.Text = "Next"
        Me.MetroButton7.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'ReceiptSetupTableAdapter
        '
        Me.ReceiptSetupTableAdapter.ClearBeforeFill = True
        '
        'frmFirstTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1166, 738)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "frmFirstTime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabType.ResumeLayout(False)
        Me.C1DockingTabType.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.C1DockingTabSettings.ResumeLayout(False)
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
        Me.GroupTouch.ResumeLayout(False)
        Me.GroupTouch.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.C1DockingTabLocation.ResumeLayout(False)
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.C1DockingTabReceipt.ResumeLayout(False)
        Me.C1DockingTabReceipt.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.cboInstalledPrinters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentDrpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.C1DockingTabTender.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
