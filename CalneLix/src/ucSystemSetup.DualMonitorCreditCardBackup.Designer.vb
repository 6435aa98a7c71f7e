Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.MetroLabel90.Location = New System.Drawing.Point(7, 66)
        Me.MetroLabel90.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel90.Name = "MetroLabel90"
        Me.MetroLabel90.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel90.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel90.TabIndex = 68
        Me.MetroLabel90.Text = "Use Small LCD 800*600"
        Me.MetroLabel90.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkUseSmallLCD
        '
        Me.chkUseSmallLCD.AutoSize = True
        Me.chkUseSmallLCD.Location = New System.Drawing.Point(276, 68)
        Me.chkUseSmallLCD.Name = "chkUseSmallLCD"
        Me.chkUseSmallLCD.Size = New System.Drawing.Size(80, 17)
        Me.chkUseSmallLCD.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkUseSmallLCD.TabIndex = 67
        Me.chkUseSmallLCD.Text = "Off"
        Me.chkUseSmallLCD.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkUseSmallLCD.UseVisualStyleBackColor = True
        '
        'cmboMonitors
        '
        Me.cmboMonitors.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboMonitors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboMonitors.FormattingEnabled = True
        Me.cmboMonitors.Location = New System.Drawing.Point(7, 207)
        Me.cmboMonitors.Name = "cmboMonitors"
        Me.cmboMonitors.Size = New System.Drawing.Size(349, 32)
        Me.cmboMonitors.TabIndex = 66
        '
        'MetroLabel41
        '
        Me.MetroLabel41.AutoSize = True
        Me.MetroLabel41.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel41.Location = New System.Drawing.Point(3, 3)
        Me.MetroLabel41.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel41.Name = "MetroLabel41"
        Me.MetroLabel41.Size = New System.Drawing.Size(158, 25)
        Me.MetroLabel41.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel41.TabIndex = 65
        Me.MetroLabel41.Text = "Dual monitor setup"
        Me.MetroLabel41.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel40
        '
        Me.MetroLabel40.AutoSize = True
        Me.MetroLabel40.Location = New System.Drawing.Point(7, 245)
        Me.MetroLabel40.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel40.Name = "MetroLabel40"
        Me.MetroLabel40.Size = New System.Drawing.Size(124, 19)
        Me.MetroLabel40.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel40.TabIndex = 64
        Me.MetroLabel40.Text = "Customer message:"
        Me.MetroLabel40.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel38
        '
        Me.MetroLabel38.AutoSize = True
        Me.MetroLabel38.Location = New System.Drawing.Point(7, 141)
        Me.MetroLabel38.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel38.Name = "MetroLabel38"
        Me.MetroLabel38.Size = New System.Drawing.Size(131, 19)
        Me.MetroLabel38.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel38.TabIndex = 63
        Me.MetroLabel38.Text = "Show product image"
        Me.MetroLabel38.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkDualProductImage
        '
        Me.chkDualProductImage.AutoSize = True
        Me.chkDualProductImage.Location = New System.Drawing.Point(276, 143)
        Me.chkDualProductImage.Name = "chkDualProductImage"
        Me.chkDualProductImage.Size = New System.Drawing.Size(80, 17)
        Me.chkDualProductImage.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkDualProductImage.TabIndex = 62
        Me.chkDualProductImage.Text = "Off"
        Me.chkDualProductImage.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkDualProductImage.UseVisualStyleBackColor = True
        '
        'MetroLabel39
        '
        Me.MetroLabel39.AutoSize = True
        Me.MetroLabel39.Location = New System.Drawing.Point(7, 116)
        Me.MetroLabel39.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel39.Name = "MetroLabel39"
        Me.MetroLabel39.Size = New System.Drawing.Size(149, 19)
        Me.MetroLabel39.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel39.TabIndex = 61
        Me.MetroLabel39.Text = "Show slide show images"
        Me.MetroLabel39.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkDualSlideShow
        '
        Me.chkDualSlideShow.AutoSize = True
        Me.chkDualSlideShow.Location = New System.Drawing.Point(276, 118)
        Me.chkDualSlideShow.Name = "chkDualSlideShow"
        Me.chkDualSlideShow.Size = New System.Drawing.Size(80, 17)
        Me.chkDualSlideShow.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkDualSlideShow.TabIndex = 60
        Me.chkDualSlideShow.Text = "Off"
        Me.chkDualSlideShow.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkDualSlideShow.UseVisualStyleBackColor = True
        '
        'MetroLabel37
        '
        Me.MetroLabel37.AutoSize = True
        Me.MetroLabel37.Location = New System.Drawing.Point(7, 91)
        Me.MetroLabel37.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel37.Name = "MetroLabel37"
        Me.MetroLabel37.Size = New System.Drawing.Size(133, 19)
        Me.MetroLabel37.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel37.TabIndex = 59
        Me.MetroLabel37.Text = "Show weather forcast"
        Me.MetroLabel37.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'ChkDualWeather
        '
        Me.ChkDualWeather.AutoSize = True
        Me.ChkDualWeather.Location = New System.Drawing.Point(276, 93)
        Me.ChkDualWeather.Name = "ChkDualWeather"
        Me.ChkDualWeather.Size = New System.Drawing.Size(80, 17)
        Me.ChkDualWeather.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.ChkDualWeather.TabIndex = 58
        Me.ChkDualWeather.Text = "Off"
        Me.ChkDualWeather.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.ChkDualWeather.UseVisualStyleBackColor = True
        '
        'MetroLabel36
        '
        Me.MetroLabel36.AutoSize = True
        Me.MetroLabel36.Location = New System.Drawing.Point(7, 177)
        Me.MetroLabel36.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel36.Name = "MetroLabel36"
        Me.MetroLabel36.Size = New System.Drawing.Size(121, 19)
        Me.MetroLabel36.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel36.TabIndex = 57
        Me.MetroLabel36.Text = "Available monitors:"
        Me.MetroLabel36.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel35
        '
        Me.MetroLabel35.AutoSize = True
        Me.MetroLabel35.Location = New System.Drawing.Point(7, 41)
        Me.MetroLabel35.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel35.Name = "MetroLabel35"
        Me.MetroLabel35.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel35.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel35.TabIndex = 56
        Me.MetroLabel35.Text = "Use Dual Monitor"
        Me.MetroLabel35.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkDualMonitor
        '
        Me.chkDualMonitor.AutoSize = True
        Me.chkDualMonitor.Location = New System.Drawing.Point(276, 43)
        Me.chkDualMonitor.Name = "chkDualMonitor"
        Me.chkDualMonitor.Size = New System.Drawing.Size(80, 17)
        Me.chkDualMonitor.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkDualMonitor.TabIndex = 55
        Me.chkDualMonitor.Text = "Off"
        Me.chkDualMonitor.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkDualMonitor.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmdUpdateMonitor)
        Me.Panel4.Controls.Add(Me.MetroButton5)
        Me.Panel4.Controls.Add(Me.MetroLabel43)
        Me.Panel4.Controls.Add(Me.MetroLabel42)
        Me.Panel4.Location = New System.Drawing.Point(3, 425)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(373, 153)
        Me.Panel4.TabIndex = 130
        '
        'cmdUpdateMonitor
        '
        Me.cmdUpdateMonitor.AutoSize = True
        Me.cmdUpdateMonitor.Highlight = True
        Me.cmdUpdateMonitor.Location = New System.Drawing.Point(280, 114)
        Me.cmdUpdateMonitor.Name = "cmdUpdateMonitor"
        Me.cmdUpdateMonitor.Size = New System.Drawing.Size(76, 36)
        Me.cmdUpdateMonitor.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.cmdUpdateMonitor.TabIndex = 69
        Me.cmdUpdateMonitor.Text = "Save all"
        Me.cmdUpdateMonitor.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroButton5
        '
        Me.MetroButton5.AutoSize = True
        Me.MetroButton5.Highlight = True
        Me.MetroButton5.Location = New System.Drawing.Point(280, 27)
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.Size = New System.Drawing.Size(76, 36)
        Me.MetroButton5.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroButton5.TabIndex = 68
        Me.MetroButton5.Text = "Images"
        Me.MetroButton5.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel43
        '
        Me.MetroLabel43.AutoSize = True
        Me.MetroLabel43.Location = New System.Drawing.Point(17, 44)
        Me.MetroLabel43.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel43.Name = "MetroLabel43"
        Me.MetroLabel43.Size = New System.Drawing.Size(140, 19)
        Me.MetroLabel43.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel43.TabIndex = 67
        Me.MetroLabel43.Text = "Image size : 5.5"" x 5.5"""
        Me.MetroLabel43.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel42
        '
        Me.MetroLabel42.AutoSize = True
        Me.MetroLabel42.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel42.Location = New System.Drawing.Point(3, 13)
        Me.MetroLabel42.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel42.Name = "MetroLabel42"
        Me.MetroLabel42.Size = New System.Drawing.Size(199, 25)
        Me.MetroLabel42.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel42.TabIndex = 66
        Me.MetroLabel42.Text = "Dual Monitor Slide Show"
        Me.MetroLabel42.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroTabPage5
        '
        Me.MetroTabPage5.Controls.Add(Me.FlowLayoutPanel5)
        Me.MetroTabPage5.HorizontalScrollbarBarColor = True
        Me.MetroTabPage5.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage5.Name = "MetroTabPage5"
        Me.MetroTabPage5.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage5.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage5.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroTabPage5.TabIndex = 4
        Me.MetroTabPage5.Text = "Credit Card Setup"
        Me.MetroTabPage5.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.MetroTabPage5.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoScroll = True
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel5.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel5.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel5.TabIndex = 34
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(389, 65)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "Credit card setup"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.CmdManager)
        Me.Panel5.Controls.Add(Me.cmdsaveCreditCard)
        Me.Panel5.Controls.Add(Me.cmdPcCharge)
        Me.Panel5.Controls.Add(Me.MetroLabel48)
        Me.Panel5.Controls.Add(Me.chkLastFour)
        Me.Panel5.Controls.Add(Me.MetroLabel47)
        Me.Panel5.Controls.Add(Me.Chckusecashback)
        Me.Panel5.Controls.Add(Me.MetroLabel46)
        Me.Panel5.Controls.Add(Me.chkUseMercury)
        Me.Panel5.Controls.Add(Me.MetroLabel44)
        Me.Panel5.Controls.Add(Me.MetroLabel45)
        Me.Panel5.Controls.Add(Me.chkUsePCCahrge)
        Me.Panel5.Location = New System.Drawing.Point(3, 68)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(449, 297)
        Me.Panel5.TabIndex = 0
        '
        'CmdManager
        '
        Me.CmdManager.AutoSize = True
        Me.CmdManager.Highlight = True
        Me.CmdManager.Location = New System.Drawing.Point(212, 131)
        Me.CmdManager.Name = "CmdManager"
        Me.CmdManager.Size = New System.Drawing.Size(76, 36)
        Me.CmdManager.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.CmdManager.TabIndex = 141
        Me.CmdManager.Text = "Mercury"
        Me.CmdManager.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'cmdsaveCreditCard
        '
        Me.cmdsaveCreditCard.AutoSize = True
        Me.cmdsaveCreditCard.Highlight = True
        Me.cmdsaveCreditCard.Location = New System.Drawing.Point(212, 232)
        Me.cmdsaveCreditCard.Name = "cmdsaveCreditCard"
        Me.cmdsaveCreditCard.Size = New System.Drawing.Size(76, 36)
        Me.cmdsaveCreditCard.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.cmdsaveCreditCard.TabIndex = 140
        Me.cmdsaveCreditCard.Text = "Save all"
        Me.cmdsaveCreditCard.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'cmdPcCharge
        '
        Me.cmdPcCharge.AutoSize = True
        Me.cmdPcCharge.Highlight = True
        Me.cmdPcCharge.Location = New System.Drawing.Point(212, 66)
        Me.cmdPcCharge.Name = "cmdPcCharge"
        Me.cmdPcCharge.Size = New System.Drawing.Size(76, 36)
        Me.cmdPcCharge.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.cmdPcCharge.TabIndex = 139
        Me.cmdPcCharge.Text = "PC Charge"
        Me.cmdPcCharge.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel48
        '
        Me.MetroLabel48.AutoSize = True
        Me.MetroLabel48.Location = New System.Drawing.Point(11, 196)
        Me.MetroLabel48.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel48.Name = "MetroLabel48"
        Me.MetroLabel48.Size = New System.Drawing.Size(151, 19)
        Me.MetroLabel48.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel48.TabIndex = 138
        Me.MetroLabel48.Text = "Verify Last 4 Digits of CC"
        Me.MetroLabel48.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkLastFour
        '
        Me.chkLastFour.AutoSize = True
        Me.chkLastFour.Location = New System.Drawing.Point(208, 198)
        Me.chkLastFour.Name = "chkLastFour"
        Me.chkLastFour.Size = New System.Drawing.Size(80, 17)
        Me.chkLastFour.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkLastFour.TabIndex = 137
        Me.chkLastFour.Text = "Off"
        Me.chkLastFour.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkLastFour.UseVisualStyleBackColor = True
        '
        'MetroLabel47
        '
        Me.MetroLabel47.AutoSize = True
        Me.MetroLabel47.Location = New System.Drawing.Point(11, 171)
        Me.MetroLabel47.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel47.Name = "MetroLabel47"
        Me.MetroLabel47.Size = New System.Drawing.Size(89, 19)
        Me.MetroLabel47.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel47.TabIndex = 136
        Me.MetroLabel47.Text = "Use CashBack"
        Me.MetroLabel47.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'Chckusecashback
        '
        Me.Chckusecashback.AutoSize = True
        Me.Chckusecashback.Location = New System.Drawing.Point(208, 173)
        Me.Chckusecashback.Name = "Chckusecashback"
        Me.Chckusecashback.Size = New System.Drawing.Size(80, 17)
        Me.Chckusecashback.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.Chckusecashback.TabIndex = 135
        Me.Chckusecashback.Text = "Off"
        Me.Chckusecashback.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.Chckusecashback.UseVisualStyleBackColor = True
        '
        'MetroLabel46
        '
        Me.MetroLabel46.AutoSize = True
        Me.MetroLabel46.Location = New System.Drawing.Point(11, 106)
        Me.MetroLabel46.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel46.Name = "MetroLabel46"
        Me.MetroLabel46.Size = New System.Drawing.Size(109, 19)
        Me.MetroLabel46.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel46.TabIndex = 134
        Me.MetroLabel46.Text = "USE Mercury Pay"
        Me.MetroLabel46.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkUseMercury
        '
        Me.chkUseMercury.AutoSize = True
        Me.chkUseMercury.Location = New System.Drawing.Point(208, 108)
        Me.chkUseMercury.Name = "chkUseMercury"
        Me.chkUseMercury.Size = New System.Drawing.Size(80, 17)
        Me.chkUseMercury.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkUseMercury.TabIndex = 133
        Me.chkUseMercury.Text = "Off"
        Me.chkUseMercury.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkUseMercury.UseVisualStyleBackColor = True
        '
        'MetroLabel44
        '
        Me.MetroLabel44.AutoSize = True
        Me.MetroLabel44.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel44.Location = New System.Drawing.Point(3, 3)
        Me.MetroLabel44.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel44.Name = "MetroLabel44"
        Me.MetroLabel44.Size = New System.Drawing.Size(141, 25)
        Me.MetroLabel44.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel44.TabIndex = 132
        Me.MetroLabel44.Text = "Credit card setup"
        Me.MetroLabel44.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel45
        '
        Me.MetroLabel45.AutoSize = True
        Me.MetroLabel45.Location = New System.Drawing.Point(11, 41)
        Me.MetroLabel45.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel45.Name = "MetroLabel45"
        Me.MetroLabel45.Size = New System.Drawing.Size(102, 19)
        Me.MetroLabel45.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel45.TabIndex = 131
        Me.MetroLabel45.Text = "USE PC-Charge"
        Me.MetroLabel45.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkUsePCCahrge
        '
        Me.chkUsePCCahrge.AutoSize = True
        Me.chkUsePCCahrge.Location = New System.Drawing.Point(208, 43)
        Me.chkUsePCCahrge.Name = "chkUsePCCahrge"
        Me.chkUsePCCahrge.Size = New System.Drawing.Size(80, 17)
        Me.chkUsePCCahrge.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkUsePCCahrge.TabIndex = 130
        Me.chkUsePCCahrge.Text = "Off"
        Me.chkUsePCCahrge.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkUsePCCahrge.UseVisualStyleBackColor = True
        '
        'MetroTabPage6
        '
        Me.MetroTabPage6.Controls.Add(Me.FlowLayoutPanel6)
        Me.MetroTabPage6.HorizontalScrollbarBarColor = True
        Me.MetroTabPage6.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage6.Name = "MetroTabPage6"
        Me.MetroTabPage6.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage6.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage6.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroTabPage6.TabIndex = 5
        Me.MetroTabPage6.Text = "Database Utility"
        Me.MetroTabPage6.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.MetroTabPage6.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.AutoScroll = True
        Me.FlowLayoutPanel6.AutoSize = True
        Me.FlowLayoutPanel6.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel6.Controls.Add(Me.Label29)
        Me.FlowLayoutPanel6.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel6.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel6.TabIndex = 46
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(3, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(365, 65)
        Me.Label29.TabIndex = 134
        Me.Label29.Text = "Databse backup"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.MetroButton8)
        Me.Panel6.Controls.Add(Me.MetroLabel52)
        Me.Panel6.Controls.Add(Me.txtbackuppath2)
        Me.Panel6.Controls.Add(Me.MetroLabel51)
        Me.Panel6.Controls.Add(Me.chkusepath2)
        Me.Panel6.Controls.Add(Me.MetroButton7)
        Me.Panel6.Controls.Add(Me.dbBackup)
        Me.Panel6.Controls.Add(Me.MetroLabel49)
        Me.Panel6.Controls.Add(Me.MetroLabel50)
        Me.Panel6.Controls.Add(Me.txtBackupPath)
        Me.Panel6.Location = New System.Drawing.Point(3, 68)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(446, 227)
        Me.Panel6.TabIndex = 0
        '
        'MetroButton8
        '
        Me.MetroButton8.AutoSize = True
        Me.MetroButton8.Highlight = True
        Me.MetroButton8.Location = New System.Drawing.Point(338, 117)
        Me.MetroButton8.Name = "MetroButton8"
        Me.MetroButton8.Size = New System.Drawing.Size(76, 23)
        Me.MetroButton8.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroButton8.TabIndex = 151
        Me.MetroButton8.Text = "..."
        Me.MetroButton8.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel52
        '
        Me.MetroLabel52.AutoSize = True
        Me.MetroLabel52.Location = New System.Drawing.Point(11, 117)
        Me.MetroLabel52.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel52.Name = "MetroLabel52"
        Me.MetroLabel52.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel52.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel52.TabIndex = 150
        Me.MetroLabel52.Text = "Path"
        Me.MetroLabel52.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'txtbackuppath2
        '
        Me.txtbackuppath2.Location = New System.Drawing.Point(51, 117)
        Me.txtbackuppath2.Name = "txtbackuppath2"
        Me.txtbackuppath2.Size = New System.Drawing.Size(281, 20)
        Me.txtbackuppath2.TabIndex = 149
        '
        'MetroLabel51
        '
        Me.MetroLabel51.AutoSize = True
        Me.MetroLabel51.Location = New System.Drawing.Point(11, 88)
        Me.MetroLabel51.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel51.Name = "MetroLabel51"
        Me.MetroLabel51.Size = New System.Drawing.Size(256, 19)
        Me.MetroLabel51.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel51.TabIndex = 148
        Me.MetroLabel51.Text = "Move File "" External Drive for FTP location"
        Me.MetroLabel51.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'chkusepath2
        '
        Me.chkusepath2.AutoSize = True
        Me.chkusepath2.Location = New System.Drawing.Point(334, 90)
        Me.chkusepath2.Name = "chkusepath2"
        Me.chkusepath2.Size = New System.Drawing.Size(80, 17)
        Me.chkusepath2.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.chkusepath2.TabIndex = 147
        Me.chkusepath2.Text = "Off"
        Me.chkusepath2.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.chkusepath2.UseVisualStyleBackColor = True
        '
        'MetroButton7
        '
        Me.MetroButton7.AutoSize = True
        Me.MetroButton7.Highlight = True
        Me.MetroButton7.Location = New System.Drawing.Point(338, 52)
        Me.MetroButton7.Name = "MetroButton7"
        Me.MetroButton7.Size = New System.Drawing.Size(76, 23)
        Me.MetroButton7.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroButton7.TabIndex = 146
        Me.MetroButton7.Text = "..."
        Me.MetroButton7.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'dbBackup
        '
        Me.dbBackup.AutoSize = True
        Me.dbBackup.Highlight = True
        Me.dbBackup.Location = New System.Drawing.Point(338, 159)
        Me.dbBackup.Name = "dbBackup"
        Me.dbBackup.Size = New System.Drawing.Size(76, 36)
        Me.dbBackup.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.dbBackup.TabIndex = 144
        Me.dbBackup.Text = "BackUp DB"
        Me.dbBackup.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel49
        '
        Me.MetroLabel49.AutoSize = True
        Me.MetroLabel49.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel49.Location = New System.Drawing.Point(3, 3)
        Me.MetroLabel49.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel49.Name = "MetroLabel49"
        Me.MetroLabel49.Size = New System.Drawing.Size(180, 25)
        Me.MetroLabel49.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel49.TabIndex = 143
        Me.MetroLabel49.Text = "DataBase Backup Path"
        Me.MetroLabel49.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.MetroLabel49.UseStyleColors = True
        '
        'MetroLabel50
        '
        Me.MetroLabel50.AutoSize = True
        Me.MetroLabel50.Location = New System.Drawing.Point(11, 52)
        Me.MetroLabel50.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel50.Name = "MetroLabel50"
        Me.MetroLabel50.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel50.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel50.TabIndex = 142
        Me.MetroLabel50.Text = "Path"
        Me.MetroLabel50.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.MetroLabel60)
        Me.Panel7.Controls.Add(Me.MetroLabel61)
        Me.Panel7.Controls.Add(Me.CheckSun)
        Me.Panel7.Controls.Add(Me.MetroButton4)
        Me.Panel7.Controls.Add(Me.ComboHour)
        Me.Panel7.Controls.Add(Me.MetroLabel62)
        Me.Panel7.Controls.Add(Me.CheckSat)
        Me.Panel7.Controls.Add(Me.MetroLabel63)
        Me.Panel7.Controls.Add(Me.CheckFri)
        Me.Panel7.Controls.Add(Me.MetroLabel58)
        Me.Panel7.Controls.Add(Me.CheckThurs)
        Me.Panel7.Controls.Add(Me.MetroLabel59)
        Me.Panel7.Controls.Add(Me.CheckWed)
        Me.Panel7.Controls.Add(Me.MetroLabel57)
        Me.Panel7.Controls.Add(Me.CheckTues)
        Me.Panel7.Controls.Add(Me.MetroLabel56)
        Me.Panel7.Controls.Add(Me.CheckMon)
        Me.Panel7.Controls.Add(Me.MetroLabel55)
        Me.Panel7.Controls.Add(Me.MetroLabel54)
        Me.Panel7.Controls.Add(Me.CheckUseBackup)
        Me.Panel7.Controls.Add(Me.MetroLabel53)
        Me.Panel7.Location = New System.Drawing.Point(455, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(465, 427)
        Me.Panel7.TabIndex = 135
        '
        'MetroLabel60
        '
        Me.MetroLabel60.AutoSize = True
        Me.MetroLabel60.Location = New System.Drawing.Point(3, 301)
        Me.MetroLabel60.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel60.Name = "MetroLabel60"
        Me.MetroLabel60.Size = New System.Drawing.Size(120, 19)
        Me.MetroLabel60.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel60.TabIndex = 166
        Me.MetroLabel60.Text = "Select backup hour"
        Me.MetroLabel60.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel61
        '
        Me.MetroLabel61.AutoSize = True
        Me.MetroLabel61.Location = New System.Drawing.Point(3, 274)
        Me.MetroLabel61.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel61.Name = "MetroLabel61"
        Me.MetroLabel61.Size = New System.Drawing.Size(51, 19)
        Me.MetroLabel61.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel61.TabIndex = 165
        Me.MetroLabel61.Text = "Sunday"
        Me.MetroLabel61.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'CheckSun
        '
        Me.CheckSun.AutoSize = True
        Me.CheckSun.Location = New System.Drawing.Point(326, 276)
        Me.CheckSun.Name = "CheckSun"
        Me.CheckSun.Size = New System.Drawing.Size(80, 17)
        Me.CheckSun.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.CheckSun.TabIndex = 164
        Me.CheckSun.Text = "Off"
        Me.CheckSun.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.CheckSun.UseVisualStyleBackColor = True
        '
        'MetroButton4
        '
        Me.MetroButton4.AutoSize = True
        Me.MetroButton4.Highlight = True
        Me.MetroButton4.Location = New System.Drawing.Point(326, 352)
        Me.MetroButton4.Name = "MetroButton4"
        Me.MetroButton4.Size = New System.Drawing.Size(76, 36)
        Me.MetroButton4.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroButton4.TabIndex = 145
        Me.MetroButton4.Text = "Save all"
        Me.MetroButton4.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel62
        '
        Me.MetroLabel62.AutoSize = True
        Me.MetroLabel62.Location = New System.Drawing.Point(3, 249)
        Me.MetroLabel62.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel62.Name = "MetroLabel62"
        Me.MetroLabel62.Size = New System.Drawing.Size(60, 19)
        Me.MetroLabel62.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel62.TabIndex = 163
        Me.MetroLabel62.Text = "Saturday"
        Me.MetroLabel62.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'CheckSat
        '
        Me.CheckSat.AutoSize = True
        Me.CheckSat.Location = New System.Drawing.Point(326, 251)
        Me.CheckSat.Name = "CheckSat"
        Me.CheckSat.Size = New System.Drawing.Size(80, 17)
        Me.CheckSat.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.CheckSat.TabIndex = 162
        Me.CheckSat.Text = "Off"
        Me.CheckSat.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.CheckSat.UseVisualStyleBackColor = True
        '
        'MetroLabel63
        '
        Me.MetroLabel63.AutoSize = True
        Me.MetroLabel63.Location = New System.Drawing.Point(3, 224)
        Me.MetroLabel63.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel63.Name = "MetroLabel63"
        Me.MetroLabel63.Size = New System.Drawing.Size(45, 19)
        Me.MetroLabel63.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel63.TabIndex = 161
        Me.MetroLabel63.Text = "Friday"
        Me.MetroLabel63.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'CheckFri
        '
        Me.CheckFri.AutoSize = True
        Me.CheckFri.Location = New System.Drawing.Point(326, 226)
        Me.CheckFri.Name = "CheckFri"
        Me.CheckFri.Size = New System.Drawing.Size(80, 17)
        Me.CheckFri.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.CheckFri.TabIndex = 160
        Me.CheckFri.Text = "Off"
        Me.CheckFri.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.CheckFri.UseVisualStyleBackColor = True
        '
        'MetroLabel58
        '
        Me.MetroLabel58.AutoSize = True
        Me.MetroLabel58.Location = New System.Drawing.Point(3, 199)
        Me.MetroLabel58.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel58.Name = "MetroLabel58"
        Me.MetroLabel58.Size = New System.Drawing.Size(61, 19)
        Me.MetroLabel58.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel58.TabIndex = 159
        Me.MetroLabel58.Text = "Thursday"
        Me.MetroLabel58.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'CheckThurs
        '
        Me.CheckThurs.AutoSize = True
        Me.CheckThurs.Location = New System.Drawing.Point(326, 201)
        Me.CheckThurs.Name = "CheckThurs"
        Me.CheckThurs.Size = New System.Drawing.Size(80, 17)
        Me.CheckThurs.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.CheckThurs.TabIndex = 158
        Me.CheckThurs.Text = "Off"
        Me.CheckThurs.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.CheckThurs.UseVisualStyleBackColor = True
        '
        'MetroLabel59
        '
        Me.MetroLabel59.AutoSize = True
        Me.MetroLabel59.Location = New System.Drawing.Point(3, 174)
        Me.MetroLabel59.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel59.Name = "MetroLabel59"
        Me.MetroLabel59.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel59.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel59.TabIndex = 157
        Me.MetroLabel59.Text = "Wednesday"
        Me.MetroLabel59.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'CheckWed
        '
        Me.CheckWed.AutoSize = True
        Me.CheckWed.Location = New System.Drawing.Point(326, 176)
        Me.CheckWed.Name = "CheckWed"
        Me.CheckWed.Size = New System.Drawing.Size(80, 17)
    End Sub

End Class
