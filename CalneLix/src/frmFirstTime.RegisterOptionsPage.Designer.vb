Partial Class frmFirstTime
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart2()
        Me.chkWarningTOBlicense.TabIndex = 57
        Me.chkWarningTOBlicense.Text = "Off"
        Me.chkWarningTOBlicense.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkWarningTOBlicense.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.MetroLabel9)
        Me.Panel19.Controls.Add(Me.chknoTenderonwalkin)
        Me.Panel19.Location = New System.Drawing.Point(3, 159)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(362, 20)
        Me.Panel19.TabIndex = 101
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel9.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel9.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel9.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel9.TabIndex = 60
        Me.MetroLabel9.Text = "Do not Tender on Walkin"
        Me.MetroLabel9.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chknoTenderonwalkin
        '
        Me.chknoTenderonwalkin.AutoSize = True
        Me.chknoTenderonwalkin.Dock = System.Windows.Forms.DockStyle.Right
        Me.chknoTenderonwalkin.Location = New System.Drawing.Point(282, 0)
        Me.chknoTenderonwalkin.Name = "chknoTenderonwalkin"
        Me.chknoTenderonwalkin.Size = New System.Drawing.Size(80, 20)
        Me.chknoTenderonwalkin.Style = MetroFramework.MetroColorStyle.Silver
        Me.chknoTenderonwalkin.TabIndex = 59
        Me.chknoTenderonwalkin.Text = "Off"
        Me.chknoTenderonwalkin.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chknoTenderonwalkin.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.MetroLabel8)
        Me.Panel20.Controls.Add(Me.chkAllowZero)
        Me.Panel20.Location = New System.Drawing.Point(3, 185)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(362, 20)
        Me.Panel20.TabIndex = 102
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel8.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel8.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(145, 19)
        Me.MetroLabel8.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel8.TabIndex = 62
        Me.MetroLabel8.Text = "Allow Sales Below Zero"
        Me.MetroLabel8.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkAllowZero
        '
        Me.chkAllowZero.AutoSize = True
        Me.chkAllowZero.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkAllowZero.Location = New System.Drawing.Point(282, 0)
        Me.chkAllowZero.Name = "chkAllowZero"
        Me.chkAllowZero.Size = New System.Drawing.Size(80, 20)
        Me.chkAllowZero.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkAllowZero.TabIndex = 61
        Me.chkAllowZero.Text = "Off"
        Me.chkAllowZero.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkAllowZero.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.MetroLabel7)
        Me.Panel21.Controls.Add(Me.chkShowBelowZero)
        Me.Panel21.Location = New System.Drawing.Point(3, 211)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(362, 20)
        Me.Panel21.TabIndex = 103
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel7.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel7.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(166, 19)
        Me.MetroLabel7.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel7.TabIndex = 64
        Me.MetroLabel7.Text = "Show Below Zero Message"
        Me.MetroLabel7.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShowBelowZero
        '
        Me.chkShowBelowZero.AutoSize = True
        Me.chkShowBelowZero.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShowBelowZero.Location = New System.Drawing.Point(282, 0)
        Me.chkShowBelowZero.Name = "chkShowBelowZero"
        Me.chkShowBelowZero.Size = New System.Drawing.Size(80, 20)
        Me.chkShowBelowZero.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowBelowZero.TabIndex = 63
        Me.chkShowBelowZero.Text = "Off"
        Me.chkShowBelowZero.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowBelowZero.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.MetroLabel6)
        Me.Panel22.Controls.Add(Me.chkShiftReport)
        Me.Panel22.Location = New System.Drawing.Point(3, 237)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(362, 20)
        Me.Panel22.TabIndex = 104
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel6.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel6.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(144, 19)
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel6.TabIndex = 66
        Me.MetroLabel6.Text = "Use Shift Balance Form"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShiftReport
        '
        Me.chkShiftReport.AutoSize = True
        Me.chkShiftReport.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShiftReport.Location = New System.Drawing.Point(282, 0)
        Me.chkShiftReport.Name = "chkShiftReport"
        Me.chkShiftReport.Size = New System.Drawing.Size(80, 20)
        Me.chkShiftReport.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShiftReport.TabIndex = 65
        Me.chkShiftReport.Text = "Off"
        Me.chkShiftReport.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShiftReport.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.MetroLabel20)
        Me.Panel23.Controls.Add(Me.chkEmbedded5Digit)
        Me.Panel23.Location = New System.Drawing.Point(3, 263)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(362, 20)
        Me.Panel23.TabIndex = 105
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel20.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel20.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(165, 19)
        Me.MetroLabel20.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel20.TabIndex = 68
        Me.MetroLabel20.Text = "Deli Labels 5 Digits ###.##"
        Me.MetroLabel20.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkEmbedded5Digit
        '
        Me.chkEmbedded5Digit.AutoSize = True
        Me.chkEmbedded5Digit.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkEmbedded5Digit.Location = New System.Drawing.Point(282, 0)
        Me.chkEmbedded5Digit.Name = "chkEmbedded5Digit"
        Me.chkEmbedded5Digit.Size = New System.Drawing.Size(80, 20)
        Me.chkEmbedded5Digit.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkEmbedded5Digit.TabIndex = 67
        Me.chkEmbedded5Digit.Text = "Off"
        Me.chkEmbedded5Digit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkEmbedded5Digit.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.MetroLabel19)
        Me.Panel24.Controls.Add(Me.chkPause)
        Me.Panel24.Location = New System.Drawing.Point(3, 289)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(362, 20)
        Me.Panel24.TabIndex = 106
        '
        'MetroLabel19
        '
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel19.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel19.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(198, 19)
        Me.MetroLabel19.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel19.TabIndex = 70
        Me.MetroLabel19.Text = "Allow Manager on Station Pause"
        Me.MetroLabel19.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkPause
        '
        Me.chkPause.AutoSize = True
        Me.chkPause.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkPause.Location = New System.Drawing.Point(282, 0)
        Me.chkPause.Name = "chkPause"
        Me.chkPause.Size = New System.Drawing.Size(80, 20)
        Me.chkPause.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPause.TabIndex = 69
        Me.chkPause.Text = "Off"
        Me.chkPause.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPause.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.MetroLabel18)
        Me.Panel25.Controls.Add(Me.chkUseXreport)
        Me.Panel25.Location = New System.Drawing.Point(3, 315)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(362, 20)
        Me.Panel25.TabIndex = 107
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel18.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel18.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel18.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel18.TabIndex = 72
        Me.MetroLabel18.Text = "Use X Report"
        Me.MetroLabel18.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseXreport
        '
        Me.chkUseXreport.AutoSize = True
        Me.chkUseXreport.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseXreport.Location = New System.Drawing.Point(282, 0)
        Me.chkUseXreport.Name = "chkUseXreport"
        Me.chkUseXreport.Size = New System.Drawing.Size(80, 20)
        Me.chkUseXreport.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseXreport.TabIndex = 71
        Me.chkUseXreport.Text = "Off"
        Me.chkUseXreport.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseXreport.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.MetroLabel17)
        Me.Panel26.Controls.Add(Me.chkSearchForInvoice)
        Me.Panel26.Location = New System.Drawing.Point(3, 341)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(362, 20)
        Me.Panel26.TabIndex = 108
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel17.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel17.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(138, 19)
        Me.MetroLabel17.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel17.TabIndex = 74
        Me.MetroLabel17.Text = "Use Search for Invoice"
        Me.MetroLabel17.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkSearchForInvoice
        '
        Me.chkSearchForInvoice.AutoSize = True
        Me.chkSearchForInvoice.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkSearchForInvoice.Location = New System.Drawing.Point(282, 0)
        Me.chkSearchForInvoice.Name = "chkSearchForInvoice"
        Me.chkSearchForInvoice.Size = New System.Drawing.Size(80, 20)
        Me.chkSearchForInvoice.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkSearchForInvoice.TabIndex = 73
        Me.chkSearchForInvoice.Text = "Off"
        Me.chkSearchForInvoice.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkSearchForInvoice.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.MetroLabel16)
        Me.Panel27.Controls.Add(Me.chkUsePause)
        Me.Panel27.Location = New System.Drawing.Point(3, 367)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(362, 20)
        Me.Panel27.TabIndex = 109
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel16.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel16.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(130, 19)
        Me.MetroLabel16.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel16.TabIndex = 76
        Me.MetroLabel16.Text = "Pause Station on Idle"
        Me.MetroLabel16.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUsePause
        '
        Me.chkUsePause.AutoSize = True
        Me.chkUsePause.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUsePause.Location = New System.Drawing.Point(282, 0)
        Me.chkUsePause.Name = "chkUsePause"
        Me.chkUsePause.Size = New System.Drawing.Size(80, 20)
        Me.chkUsePause.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUsePause.TabIndex = 75
        Me.chkUsePause.Text = "Off"
        Me.chkUsePause.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUsePause.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.MetroLabel15)
        Me.Panel28.Controls.Add(Me.chkUsePassonNS)
        Me.Panel28.Location = New System.Drawing.Point(3, 393)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(362, 20)
        Me.Panel28.TabIndex = 110
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel15.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel15.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(157, 19)
        Me.MetroLabel15.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel15.TabIndex = 78
        Me.MetroLabel15.Text = "Use Password on No Sale"
        Me.MetroLabel15.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUsePassonNS
        '
        Me.chkUsePassonNS.AutoSize = True
        Me.chkUsePassonNS.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUsePassonNS.Location = New System.Drawing.Point(282, 0)
        Me.chkUsePassonNS.Name = "chkUsePassonNS"
        Me.chkUsePassonNS.Size = New System.Drawing.Size(80, 20)
        Me.chkUsePassonNS.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUsePassonNS.TabIndex = 77
        Me.chkUsePassonNS.Text = "Off"
        Me.chkUsePassonNS.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUsePassonNS.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.MetroLabel14)
        Me.Panel29.Controls.Add(Me.chkHandHeld)
        Me.Panel29.Location = New System.Drawing.Point(3, 419)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(362, 20)
        Me.Panel29.TabIndex = 111
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel14.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel14.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(92, 19)
        Me.MetroLabel14.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel14.TabIndex = 80
        Me.MetroLabel14.Text = "Use HandHeld"
        Me.MetroLabel14.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkHandHeld
        '
        Me.chkHandHeld.AutoSize = True
        Me.chkHandHeld.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkHandHeld.Location = New System.Drawing.Point(282, 0)
        Me.chkHandHeld.Name = "chkHandHeld"
        Me.chkHandHeld.Size = New System.Drawing.Size(80, 20)
        Me.chkHandHeld.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkHandHeld.TabIndex = 79
        Me.chkHandHeld.Text = "Off"
        Me.chkHandHeld.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkHandHeld.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.MetroLabel13)
        Me.Panel30.Controls.Add(Me.chkBiometric)
        Me.Panel30.Location = New System.Drawing.Point(3, 445)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(362, 20)
        Me.Panel30.TabIndex = 112
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel13.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel13.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(95, 19)
        Me.MetroLabel13.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel13.TabIndex = 82
        Me.MetroLabel13.Text = "Use Biometrics"
        Me.MetroLabel13.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkBiometric
        '
        Me.chkBiometric.AutoSize = True
        Me.chkBiometric.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkBiometric.Location = New System.Drawing.Point(282, 0)
        Me.chkBiometric.Name = "chkBiometric"
        Me.chkBiometric.Size = New System.Drawing.Size(80, 20)
        Me.chkBiometric.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkBiometric.TabIndex = 81
        Me.chkBiometric.Text = "Off"
        Me.chkBiometric.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkBiometric.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.MetroLabel12)
        Me.Panel31.Controls.Add(Me.chkUseReturnCode)
        Me.Panel31.Location = New System.Drawing.Point(3, 471)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(362, 20)
        Me.Panel31.TabIndex = 113
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel12.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel12.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel12.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel12.TabIndex = 84
        Me.MetroLabel12.Text = "Use Return Reason Codes"
        Me.MetroLabel12.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseReturnCode
        '
        Me.chkUseReturnCode.AutoSize = True
        Me.chkUseReturnCode.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseReturnCode.Location = New System.Drawing.Point(282, 0)
        Me.chkUseReturnCode.Name = "chkUseReturnCode"
        Me.chkUseReturnCode.Size = New System.Drawing.Size(80, 20)
        Me.chkUseReturnCode.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseReturnCode.TabIndex = 83
        Me.chkUseReturnCode.Text = "Off"
        Me.chkUseReturnCode.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseReturnCode.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.MetroLabel11)
        Me.Panel32.Controls.Add(Me.chkOnHoldCloseDay)
        Me.Panel32.Location = New System.Drawing.Point(371, 3)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(362, 20)
        Me.Panel32.TabIndex = 114
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel11.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel11.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(188, 19)
        Me.MetroLabel11.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel11.TabIndex = 86
        Me.MetroLabel11.Text = "Closeday with OnHold Invoices"
        Me.MetroLabel11.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkOnHoldCloseDay
        '
        Me.chkOnHoldCloseDay.AutoSize = True
        Me.chkOnHoldCloseDay.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkOnHoldCloseDay.Location = New System.Drawing.Point(282, 0)
        Me.chkOnHoldCloseDay.Name = "chkOnHoldCloseDay"
        Me.chkOnHoldCloseDay.Size = New System.Drawing.Size(80, 20)
        Me.chkOnHoldCloseDay.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkOnHoldCloseDay.TabIndex = 85
        Me.chkOnHoldCloseDay.Text = "Off"
        Me.chkOnHoldCloseDay.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkOnHoldCloseDay.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.MetroLabel23)
        Me.Panel33.Controls.Add(Me.ChkWICOnly)
        Me.Panel33.Location = New System.Drawing.Point(371, 29)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(362, 20)
        Me.Panel33.TabIndex = 115
        '
        'MetroLabel23
        '
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel23.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel23.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(152, 19)
        Me.MetroLabel23.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel23.TabIndex = 88
        Me.MetroLabel23.Text = "Display WIC after tender"
        Me.MetroLabel23.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChkWICOnly
        '
        Me.ChkWICOnly.AutoSize = True
        Me.ChkWICOnly.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChkWICOnly.Location = New System.Drawing.Point(282, 0)
        Me.ChkWICOnly.Name = "ChkWICOnly"
        Me.ChkWICOnly.Size = New System.Drawing.Size(80, 20)
        Me.ChkWICOnly.Style = MetroFramework.MetroColorStyle.Silver
        Me.ChkWICOnly.TabIndex = 87
        Me.ChkWICOnly.Text = "Off"
        Me.ChkWICOnly.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ChkWICOnly.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.MetroLabel22)
        Me.Panel34.Controls.Add(Me.chkUseDriveThru)
        Me.Panel34.Location = New System.Drawing.Point(371, 55)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(362, 20)
        Me.Panel34.TabIndex = 116
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel22.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel22.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(139, 19)
        Me.MetroLabel22.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel22.TabIndex = 90
        Me.MetroLabel22.Text = "Use Drive Thru System"
        Me.MetroLabel22.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseDriveThru
        '
        Me.chkUseDriveThru.AutoSize = True
        Me.chkUseDriveThru.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseDriveThru.Location = New System.Drawing.Point(282, 0)
        Me.chkUseDriveThru.Name = "chkUseDriveThru"
        Me.chkUseDriveThru.Size = New System.Drawing.Size(80, 20)
        Me.chkUseDriveThru.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseDriveThru.TabIndex = 89
        Me.chkUseDriveThru.Text = "Off"
        Me.chkUseDriveThru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseDriveThru.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.MetroLabel21)
        Me.Panel35.Controls.Add(Me.chkUseDiscountCode)
        Me.Panel35.Location = New System.Drawing.Point(371, 81)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(362, 20)
        Me.Panel35.TabIndex = 117
        '
        'MetroLabel21
        '
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel21.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel21.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(124, 19)
        Me.MetroLabel21.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel21.TabIndex = 92
        Me.MetroLabel21.Text = "Use Discount Codes"
        Me.MetroLabel21.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseDiscountCode
        '
        Me.chkUseDiscountCode.AutoSize = True
        Me.chkUseDiscountCode.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseDiscountCode.Location = New System.Drawing.Point(282, 0)
        Me.chkUseDiscountCode.Name = "chkUseDiscountCode"
        Me.chkUseDiscountCode.Size = New System.Drawing.Size(80, 20)
        Me.chkUseDiscountCode.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseDiscountCode.TabIndex = 91
        Me.chkUseDiscountCode.Text = "Off"
        Me.chkUseDiscountCode.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseDiscountCode.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.MetroLabel84)
        Me.Panel36.Controls.Add(Me.chkStrongLogin)
        Me.Panel36.Location = New System.Drawing.Point(371, 107)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(362, 20)
        Me.Panel36.TabIndex = 118
        '
        'MetroLabel84
        '
        Me.MetroLabel84.AutoSize = True
        Me.MetroLabel84.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel84.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel84.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel84.Name = "MetroLabel84"
        Me.MetroLabel84.Size = New System.Drawing.Size(136, 19)
        Me.MetroLabel84.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel84.TabIndex = 94
        Me.MetroLabel84.Text = "Use Strong Passwords"
        Me.MetroLabel84.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkStrongLogin
        '
        Me.chkStrongLogin.AutoSize = True
        Me.chkStrongLogin.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkStrongLogin.Location = New System.Drawing.Point(282, 0)
        Me.chkStrongLogin.Name = "chkStrongLogin"
        Me.chkStrongLogin.Size = New System.Drawing.Size(80, 20)
        Me.chkStrongLogin.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkStrongLogin.TabIndex = 93
        Me.chkStrongLogin.Text = "Off"
        Me.chkStrongLogin.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkStrongLogin.UseVisualStyleBackColor = True
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.MetroLabel85)
        Me.Panel37.Controls.Add(Me.chklowqty)
        Me.Panel37.Location = New System.Drawing.Point(371, 133)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(362, 20)
        Me.Panel37.TabIndex = 119
        '
        'MetroLabel85
        '
        Me.MetroLabel85.AutoSize = True
        Me.MetroLabel85.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel85.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel85.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel85.Name = "MetroLabel85"
        Me.MetroLabel85.Size = New System.Drawing.Size(128, 19)
        Me.MetroLabel85.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel85.TabIndex = 94
        Me.MetroLabel85.Text = "Show Low QTY Msg."
        Me.MetroLabel85.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chklowqty
        '
        Me.chklowqty.AutoSize = True
        Me.chklowqty.Dock = System.Windows.Forms.DockStyle.Right
        Me.chklowqty.Location = New System.Drawing.Point(282, 0)
        Me.chklowqty.Name = "chklowqty"
        Me.chklowqty.Size = New System.Drawing.Size(80, 20)
        Me.chklowqty.Style = MetroFramework.MetroColorStyle.Silver
        Me.chklowqty.TabIndex = 93
        Me.chklowqty.Text = "Off"
        Me.chklowqty.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chklowqty.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.MetroLabel86)
        Me.Panel38.Controls.Add(Me.chkUseSwipeatLogin)
        Me.Panel38.Location = New System.Drawing.Point(371, 159)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(362, 20)
        Me.Panel38.TabIndex = 120
        '
        'MetroLabel86
        '
        Me.MetroLabel86.AutoSize = True
        Me.MetroLabel86.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel86.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel86.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel86.Name = "MetroLabel86"
        Me.MetroLabel86.Size = New System.Drawing.Size(156, 19)
        Me.MetroLabel86.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel86.TabIndex = 94
        Me.MetroLabel86.Text = "Use Card Swipe on Login"
        Me.MetroLabel86.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUseSwipeatLogin
        '
        Me.chkUseSwipeatLogin.AutoSize = True
        Me.chkUseSwipeatLogin.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseSwipeatLogin.Location = New System.Drawing.Point(282, 0)
        Me.chkUseSwipeatLogin.Name = "chkUseSwipeatLogin"
        Me.chkUseSwipeatLogin.Size = New System.Drawing.Size(80, 20)
        Me.chkUseSwipeatLogin.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseSwipeatLogin.TabIndex = 93
        Me.chkUseSwipeatLogin.Text = "Off"
        Me.chkUseSwipeatLogin.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseSwipeatLogin.UseVisualStyleBackColor = True
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.MetroLabel83)
        Me.Panel40.Controls.Add(Me.chkShowTaskbar)
        Me.Panel40.Location = New System.Drawing.Point(371, 185)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(362, 20)
        Me.Panel40.TabIndex = 121
        '
        'MetroLabel83
        '
        Me.MetroLabel83.AutoSize = True
        Me.MetroLabel83.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel83.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel83.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel83.Name = "MetroLabel83"
        Me.MetroLabel83.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel83.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel83.TabIndex = 94
        Me.MetroLabel83.Text = "Show Task Bar"
        Me.MetroLabel83.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkShowTaskbar
        '
        Me.chkShowTaskbar.AutoSize = True
        Me.chkShowTaskbar.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShowTaskbar.Location = New System.Drawing.Point(282, 0)
        Me.chkShowTaskbar.Name = "chkShowTaskbar"
        Me.chkShowTaskbar.Size = New System.Drawing.Size(80, 20)
        Me.chkShowTaskbar.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkShowTaskbar.TabIndex = 93
        Me.chkShowTaskbar.Text = "Off"
        Me.chkShowTaskbar.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkShowTaskbar.UseVisualStyleBackColor = True
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.MetroLabel91)
        Me.Panel41.Controls.Add(Me.chkQuickCash)
        Me.Panel41.Location = New System.Drawing.Point(371, 211)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(362, 20)
        Me.Panel41.TabIndex = 122
        '
        'MetroLabel91
        '
        Me.MetroLabel91.AutoSize = True
        Me.MetroLabel91.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel91.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel91.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel91.Name = "MetroLabel91"
        Me.MetroLabel91.Size = New System.Drawing.Size(195, 19)
        Me.MetroLabel91.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel91.TabIndex = 94
        Me.MetroLabel91.Text = "Show Quick Cash Invoice Classic"
        Me.MetroLabel91.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkQuickCash
        '
        Me.chkQuickCash.AutoSize = True
        Me.chkQuickCash.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkQuickCash.Location = New System.Drawing.Point(282, 0)
        Me.chkQuickCash.Name = "chkQuickCash"
        Me.chkQuickCash.Size = New System.Drawing.Size(80, 20)
        Me.chkQuickCash.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkQuickCash.TabIndex = 93
        Me.chkQuickCash.Text = "Off"
        Me.chkQuickCash.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkQuickCash.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.MetroLabel92)
        Me.Panel42.Controls.Add(Me.chkAllowUpdates)
        Me.Panel42.Location = New System.Drawing.Point(371, 237)
        Me.Panel42.Name = "Panel42"
    End Sub

End Class
