Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'MetroLabel16
        '
        Me.MetroLabel16.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkUsePause
        '
        Me.chkUsePause.AutoSize = True
        Me.chkUsePause.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUsePause.Location = New System.Drawing.Point(282, 0)
        Me.chkUsePause.Name = "chkUsePause"
        Me.chkUsePause.Size = New System.Drawing.Size(80, 20)
        Me.chkUsePause.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel15.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkUsePassonNS.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel14.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkHandHeld.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel13.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkBiometric.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel12.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkUseReturnCode.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel11.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkOnHoldCloseDay.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel23.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.ChkWICOnly.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel22.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkUseDriveThru.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel21.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkUseDiscountCode.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel84.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkStrongLogin.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel85.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chklowqty.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel86.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkUseSwipeatLogin.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel83.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkShowTaskbar.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.MetroLabel91.Style = MetroFramework.MetroColorStyle.Blue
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
        Me.chkQuickCash.Style = MetroFramework.MetroColorStyle.Blue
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
        'MetroTabPage8
        '
        Me.MetroTabPage8.Controls.Add(Me.FlowLayoutPanel8)
        Me.MetroTabPage8.HorizontalScrollbarBarColor = True
        Me.MetroTabPage8.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage8.Name = "MetroTabPage8"
        Me.MetroTabPage8.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage8.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage8.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTabPage8.TabIndex = 7
        Me.MetroTabPage8.Text = "Location Info"
        Me.MetroTabPage8.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage8.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.AutoScroll = True
        Me.FlowLayoutPanel8.AutoSize = True
        Me.FlowLayoutPanel8.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel8.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel8.Controls.Add(Me.C1InputPanel2)
        Me.FlowLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel8.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel8.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(303, 65)
        Me.Label18.TabIndex = 136
        Me.Label18.Text = "Location info"
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.FlowLayoutPanel1)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.Location = New System.Drawing.Point(4, 35)
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MetroTabPage2.Size = New System.Drawing.Size(1121, 726)
        Me.MetroTabPage2.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTabPage2.TabIndex = 1
        Me.MetroTabPage2.Text = "Hardware"
        Me.MetroTabPage2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel1.Controls.Add(Me.MetroLabel33)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox7)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox11)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox8)
        Me.FlowLayoutPanel1.Controls.Add(Me.MetroLabel34)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox22)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox21)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox9)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdsavedrawer)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1121, 716)
        Me.FlowLayoutPanel1.TabIndex = 36
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(409, 65)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Hardware settings"
        '
        'MetroLabel33
        '
        Me.MetroLabel33.AutoSize = True
        Me.MetroLabel33.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel33.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel33.Location = New System.Drawing.Point(3, 68)
        Me.MetroLabel33.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel33.Name = "MetroLabel33"
        Me.MetroLabel33.Size = New System.Drawing.Size(118, 25)
        Me.MetroLabel33.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel33.TabIndex = 6
        Me.MetroLabel33.Text = "Cash Drawer"
        Me.MetroLabel33.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel33.UseStyleColors = True
        '
        'MetroLabel34
        '
        Me.MetroLabel34.AutoSize = True
        Me.MetroLabel34.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel34.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel34.Location = New System.Drawing.Point(3, 457)
        Me.MetroLabel34.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel34.Name = "MetroLabel34"
        Me.MetroLabel34.Size = New System.Drawing.Size(196, 25)
        Me.MetroLabel34.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel34.TabIndex = 32
        Me.MetroLabel34.Text = "Scale / Scanner Setup"
        Me.MetroLabel34.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel34.UseStyleColors = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Panel39)
        Me.GroupBox3.Location = New System.Drawing.Point(523, 80)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(514, 50)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Keyboard"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.MetroLabel87)
        Me.Panel39.Controls.Add(Me.chkKB500)
        Me.Panel39.Location = New System.Drawing.Point(6, 19)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(362, 20)
        Me.Panel39.TabIndex = 121
        '
        'MetroLabel87
        '
        Me.MetroLabel87.AutoSize = True
        Me.MetroLabel87.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel87.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel87.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel87.Name = "MetroLabel87"
        Me.MetroLabel87.Size = New System.Drawing.Size(130, 19)
        Me.MetroLabel87.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroLabel87.TabIndex = 94
        Me.MetroLabel87.Text = "Use KB500 Keyboard"
        Me.MetroLabel87.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkKB500
        '
        Me.chkKB500.AutoSize = True
        Me.chkKB500.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkKB500.Location = New System.Drawing.Point(282, 0)
        Me.chkKB500.Name = "chkKB500"
        Me.chkKB500.Size = New System.Drawing.Size(80, 20)
        Me.chkKB500.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkKB500.TabIndex = 93
        Me.chkKB500.Text = "Off"
        Me.chkKB500.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkKB500.UseVisualStyleBackColor = True
        '
        'cmdsavedrawer
        '
        Me.cmdsavedrawer.AutoSize = True
        Me.cmdsavedrawer.Highlight = True
        Me.cmdsavedrawer.Location = New System.Drawing.Point(523, 136)
        Me.cmdsavedrawer.Name = "cmdsavedrawer"
        Me.cmdsavedrawer.Size = New System.Drawing.Size(88, 36)
        Me.cmdsavedrawer.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdsavedrawer.TabIndex = 57
        Me.cmdsavedrawer.Text = "Update / Save"
        Me.cmdsavedrawer.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.FlowLayoutPanel3)
    End Sub

End Class
