Partial Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(19, 196)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Max Open Department Amount"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.chkTouchServe)
        Me.GroupBox1.Controls.Add(Me.chkClassic)
        Me.GroupBox1.Controls.Add(Me.chkclassicV2)
        Me.GroupBox1.Controls.Add(Me.chkToshiba)
        Me.GroupBox1.Controls.Add(Me.cmdKeyboardsetup)
        Me.GroupBox1.Controls.Add(Me.cmdToshibaSetup)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmboTerminalNumber)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.txtTerminal)
        Me.GroupBox1.Controls.Add(Me.cmdAssign)
        Me.GroupBox1.Controls.Add(Me.cmdUpdate)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 205)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Register Type"
        '
        'chkTouchServe
        '
        Me.chkTouchServe.AutoSize = True
        Me.chkTouchServe.Location = New System.Drawing.Point(22, 28)
        Me.chkTouchServe.Name = "chkTouchServe"
        Me.chkTouchServe.Size = New System.Drawing.Size(90, 15)
        Me.chkTouchServe.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkTouchServe.TabIndex = 102
        Me.chkTouchServe.Text = "Touch Serve"
        Me.chkTouchServe.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkTouchServe.UseVisualStyleBackColor = True
        '
        'chkClassic
        '
        Me.chkClassic.AutoSize = True
        Me.chkClassic.Location = New System.Drawing.Point(130, 28)
        Me.chkClassic.Name = "chkClassic"
        Me.chkClassic.Size = New System.Drawing.Size(70, 15)
        Me.chkClassic.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkClassic.TabIndex = 103
        Me.chkClassic.Text = "Classic"
        Me.chkClassic.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkClassic.UseVisualStyleBackColor = True
        '
        'chkclassicV2
        '
        Me.chkclassicV2.AutoSize = True
        Me.chkclassicV2.Location = New System.Drawing.Point(230, 28)
        Me.chkclassicV2.Name = "chkclassicV2"
        Me.chkclassicV2.Size = New System.Drawing.Size(80, 15)
        Me.chkclassicV2.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkclassicV2.TabIndex = 104
        Me.chkclassicV2.Text = "Classic V2"
        Me.chkclassicV2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkclassicV2.UseVisualStyleBackColor = True
        '
        'chkToshiba
        '
        Me.chkToshiba.AutoSize = True
        Me.chkToshiba.Location = New System.Drawing.Point(330, 28)
        Me.chkToshiba.Name = "chkToshiba"
        Me.chkToshiba.Size = New System.Drawing.Size(70, 15)
        Me.chkToshiba.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkToshiba.TabIndex = 105
        Me.chkToshiba.Text = "Toshiba"
        Me.chkToshiba.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkToshiba.UseVisualStyleBackColor = True
        '
        'cmdKeyboardsetup
        '
        Me.cmdKeyboardsetup.AutoSize = True
        Me.cmdKeyboardsetup.Highlight = True
        Me.cmdKeyboardsetup.Location = New System.Drawing.Point(22, 60)
        Me.cmdKeyboardsetup.Name = "cmdKeyboardsetup"
        Me.cmdKeyboardsetup.Size = New System.Drawing.Size(120, 34)
        Me.cmdKeyboardsetup.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdKeyboardsetup.TabIndex = 106
        Me.cmdKeyboardsetup.Text = "Keyboard Setup"
        Me.cmdKeyboardsetup.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdToshibaSetup
        '
        Me.cmdToshibaSetup.AutoSize = True
        Me.cmdToshibaSetup.Highlight = True
        Me.cmdToshibaSetup.Location = New System.Drawing.Point(150, 60)
        Me.cmdToshibaSetup.Name = "cmdToshibaSetup"
        Me.cmdToshibaSetup.Size = New System.Drawing.Size(120, 34)
        Me.cmdToshibaSetup.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdToshibaSetup.TabIndex = 107
        Me.cmdToshibaSetup.Text = "Toshiba Keys"
        Me.cmdToshibaSetup.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Terminal Number"
        '
        'cmboTerminalNumber
        '
        Me.cmboTerminalNumber.FormattingEnabled = True
        Me.cmboTerminalNumber.ItemHeight = 23
        Me.cmboTerminalNumber.Location = New System.Drawing.Point(150, 108)
        Me.cmboTerminalNumber.Name = "cmboTerminalNumber"
        Me.cmboTerminalNumber.Size = New System.Drawing.Size(120, 29)
        Me.cmboTerminalNumber.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboTerminalNumber.TabIndex = 109
        Me.cmboTerminalNumber.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(19, 150)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "Terminal Name"
        '
        'txtTerminal
        '
        Me.txtTerminal.Location = New System.Drawing.Point(150, 147)
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.Size = New System.Drawing.Size(200, 20)
        Me.txtTerminal.TabIndex = 111
        '
        'cmdAssign
        '
        Me.cmdAssign.AutoSize = True
        Me.cmdAssign.Highlight = True
        Me.cmdAssign.Location = New System.Drawing.Point(360, 108)
        Me.cmdAssign.Name = "cmdAssign"
        Me.cmdAssign.Size = New System.Drawing.Size(84, 34)
        Me.cmdAssign.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAssign.TabIndex = 112
        Me.cmdAssign.Text = "Assign"
        Me.cmdAssign.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdUpdate
        '
        Me.cmdUpdate.AutoSize = True
        Me.cmdUpdate.Highlight = True
        Me.cmdUpdate.Location = New System.Drawing.Point(409, 160)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(120, 34)
        Me.cmdUpdate.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdUpdate.TabIndex = 113
        Me.cmdUpdate.Text = "Update / Save"
        Me.cmdUpdate.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.chkPrinterDrawer)
        Me.GroupBox7.Controls.Add(Me.chkBemaTechDrawer)
        Me.GroupBox7.Controls.Add(Me.chkToshibaDrawer)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 99)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(514, 90)
        Me.GroupBox7.TabIndex = 114
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Cash Drawer"
        '
        'chkPrinterDrawer
        '
        Me.chkPrinterDrawer.AutoSize = True
        Me.chkPrinterDrawer.Location = New System.Drawing.Point(16, 25)
        Me.chkPrinterDrawer.Name = "chkPrinterDrawer"
        Me.chkPrinterDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkPrinterDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkPrinterDrawer.TabIndex = 115
        Me.chkPrinterDrawer.Text = "Printer Cash Drawer"
        Me.chkPrinterDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkPrinterDrawer.UseVisualStyleBackColor = True
        '
        'chkBemaTechDrawer
        '
        Me.chkBemaTechDrawer.AutoSize = True
        Me.chkBemaTechDrawer.Location = New System.Drawing.Point(16, 47)
        Me.chkBemaTechDrawer.Name = "chkBemaTechDrawer"
        Me.chkBemaTechDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkBemaTechDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkBemaTechDrawer.TabIndex = 116
        Me.chkBemaTechDrawer.Text = "Bematech Drawer"
        Me.chkBemaTechDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkBemaTechDrawer.UseVisualStyleBackColor = True
        '
        'chkToshibaDrawer
        '
        Me.chkToshibaDrawer.AutoSize = True
        Me.chkToshibaDrawer.Location = New System.Drawing.Point(16, 69)
        Me.chkToshibaDrawer.Name = "chkToshibaDrawer"
        Me.chkToshibaDrawer.Size = New System.Drawing.Size(140, 15)
        Me.chkToshibaDrawer.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkToshibaDrawer.TabIndex = 117
        Me.chkToshibaDrawer.Text = "Toshiba OPOS Drawer"
        Me.chkToshibaDrawer.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkToshibaDrawer.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.chkmmf)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.txtMMFDrawer)
        Me.GroupBox11.Controls.Add(Me.MetroButton1)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 195)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(514, 70)
        Me.GroupBox11.TabIndex = 118
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "MMF Drawer"
        '
        'chkmmf
        '
        Me.chkmmf.AutoSize = True
        Me.chkmmf.Location = New System.Drawing.Point(16, 30)
        Me.chkmmf.Name = "chkmmf"
        Me.chkmmf.Size = New System.Drawing.Size(120, 15)
        Me.chkmmf.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkmmf.TabIndex = 119
        Me.chkmmf.Text = "Use MMF Drawer"
        Me.chkmmf.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkmmf.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(170, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 120
        Me.Label22.Text = "Drawer ID"
        '
        'txtMMFDrawer
        '
        Me.txtMMFDrawer.Location = New System.Drawing.Point(240, 27)
        Me.txtMMFDrawer.Name = "txtMMFDrawer"
        Me.txtMMFDrawer.Size = New System.Drawing.Size(100, 20)
        Me.txtMMFDrawer.TabIndex = 121
        Me.txtMMFDrawer.Tag = Nothing
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(400, 20)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton1.TabIndex = 122
        Me.MetroButton1.Text = "Test"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.chklogic)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.cmboPortDrawer2)
        Me.GroupBox8.Controls.Add(Me.MetroButton2)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 271)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(514, 70)
        Me.GroupBox8.TabIndex = 123
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Logic Controls Drawer"
        '
        'chklogic
        '
        Me.chklogic.AutoSize = True
        Me.chklogic.Location = New System.Drawing.Point(16, 30)
        Me.chklogic.Name = "chklogic"
        Me.chklogic.Size = New System.Drawing.Size(160, 15)
        Me.chklogic.Style = MetroFramework.MetroColorStyle.Silver
        Me.chklogic.TabIndex = 124
        Me.chklogic.Text = "Use Logic Controls Drawer"
        Me.chklogic.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chklogic.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(190, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 125
        Me.Label24.Text = "Port"
        '
        'cmboPortDrawer2
        '
        Me.cmboPortDrawer2.FormattingEnabled = True
        Me.cmboPortDrawer2.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboPortDrawer2.ItemHeight = 23
        Me.cmboPortDrawer2.Location = New System.Drawing.Point(240, 22)
        Me.cmboPortDrawer2.Name = "cmboPortDrawer2"
        Me.cmboPortDrawer2.Size = New System.Drawing.Size(100, 29)
        Me.cmboPortDrawer2.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboPortDrawer2.TabIndex = 126
        Me.cmboPortDrawer2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton2
        '
        Me.MetroButton2.AutoSize = True
        Me.MetroButton2.Highlight = True
        Me.MetroButton2.Location = New System.Drawing.Point(400, 20)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton2.TabIndex = 127
        Me.MetroButton2.Text = "Test"
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.chkUseComPortScale)
        Me.GroupBox22.Controls.Add(Me.Label26)
        Me.GroupBox22.Controls.Add(Me.ComPortScale)
        Me.GroupBox22.Location = New System.Drawing.Point(3, 488)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox22.TabIndex = 128
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Com Port Scale"
        '
        'chkUseComPortScale
        '
        Me.chkUseComPortScale.AutoSize = True
        Me.chkUseComPortScale.Location = New System.Drawing.Point(16, 28)
        Me.chkUseComPortScale.Name = "chkUseComPortScale"
        Me.chkUseComPortScale.Size = New System.Drawing.Size(140, 15)
        Me.chkUseComPortScale.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseComPortScale.TabIndex = 129
        Me.chkUseComPortScale.Text = "Use Com Port Scale"
        Me.chkUseComPortScale.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseComPortScale.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(190, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 130
        Me.Label26.Text = "Port"
        '
        'ComPortScale
        '
        Me.ComPortScale.FormattingEnabled = True
        Me.ComPortScale.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.ComPortScale.ItemHeight = 23
        Me.ComPortScale.Location = New System.Drawing.Point(240, 20)
        Me.ComPortScale.Name = "ComPortScale"
        Me.ComPortScale.Size = New System.Drawing.Size(100, 29)
        Me.ComPortScale.Style = MetroFramework.MetroColorStyle.Silver
        Me.ComPortScale.TabIndex = 131
        Me.ComPortScale.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.chkUseScalescanner)
        Me.GroupBox21.Controls.Add(Me.Label33)
        Me.GroupBox21.Controls.Add(Me.cmboScalePort)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 554)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox21.TabIndex = 132
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Scanner Scale"
        '
        'chkUseScalescanner
        '
        Me.chkUseScalescanner.AutoSize = True
        Me.chkUseScalescanner.Location = New System.Drawing.Point(16, 28)
        Me.chkUseScalescanner.Name = "chkUseScalescanner"
        Me.chkUseScalescanner.Size = New System.Drawing.Size(140, 15)
        Me.chkUseScalescanner.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkUseScalescanner.TabIndex = 133
        Me.chkUseScalescanner.Text = "Use Scanner Scale"
        Me.chkUseScalescanner.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkUseScalescanner.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(190, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 134
        Me.Label33.Text = "Port"
        '
        'cmboScalePort
        '
        Me.cmboScalePort.FormattingEnabled = True
        Me.cmboScalePort.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboScalePort.ItemHeight = 23
        Me.cmboScalePort.Location = New System.Drawing.Point(240, 20)
        Me.cmboScalePort.Name = "cmboScalePort"
        Me.cmboScalePort.Size = New System.Drawing.Size(100, 29)
        Me.cmboScalePort.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboScalePort.TabIndex = 135
        Me.cmboScalePort.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.chkusepoledisplay)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.cmboPoleDsiplay)
        Me.GroupBox9.Controls.Add(Me.MetroButton3)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 620)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(514, 60)
        Me.GroupBox9.TabIndex = 136
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Pole Display"
        '
        'chkusepoledisplay
        '
        Me.chkusepoledisplay.AutoSize = True
        Me.chkusepoledisplay.Location = New System.Drawing.Point(16, 28)
        Me.chkusepoledisplay.Name = "chkusepoledisplay"
        Me.chkusepoledisplay.Size = New System.Drawing.Size(140, 15)
        Me.chkusepoledisplay.Style = MetroFramework.MetroColorStyle.Silver
        Me.chkusepoledisplay.TabIndex = 137
        Me.chkusepoledisplay.Text = "Use Pole Display"
        Me.chkusepoledisplay.Theme = MetroFramework.MetroThemeStyle.Light
        Me.chkusepoledisplay.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(190, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 138
        Me.Label46.Text = "Port"
        '
        'cmboPoleDsiplay
        '
        Me.cmboPoleDsiplay.FormattingEnabled = True
        Me.cmboPoleDsiplay.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8"})
        Me.cmboPoleDsiplay.ItemHeight = 23
        Me.cmboPoleDsiplay.Location = New System.Drawing.Point(240, 20)
        Me.cmboPoleDsiplay.Name = "cmboPoleDsiplay"
        Me.cmboPoleDsiplay.Size = New System.Drawing.Size(100, 29)
        Me.cmboPoleDsiplay.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmboPoleDsiplay.TabIndex = 139
        Me.cmboPoleDsiplay.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton3
        '
        Me.MetroButton3.AutoSize = True
        Me.MetroButton3.Highlight = True
        Me.MetroButton3.Location = New System.Drawing.Point(400, 15)
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.Size = New System.Drawing.Size(84, 34)
        Me.MetroButton3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroButton3.TabIndex = 140
        Me.MetroButton3.Text = "Test"
        Me.MetroButton3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Printer16
        '
        Me.Printer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer16.FormattingEnabled = True
        Me.Printer16.Location = New System.Drawing.Point(366, 362)
        Me.Printer16.Name = "Printer16"
        Me.Printer16.Size = New System.Drawing.Size(220, 23)
        Me.Printer16.TabIndex = 141
        '
        'Printer17
        '
        Me.Printer17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer17.FormattingEnabled = True
        Me.Printer17.Location = New System.Drawing.Point(366, 385)
        Me.Printer17.Name = "Printer17"
        Me.Printer17.Size = New System.Drawing.Size(220, 23)
        Me.Printer17.TabIndex = 142
        '
        'Printer18
        '
        Me.Printer18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer18.FormattingEnabled = True
        Me.Printer18.Location = New System.Drawing.Point(366, 408)
        Me.Printer18.Name = "Printer18"
        Me.Printer18.Size = New System.Drawing.Size(220, 23)
        Me.Printer18.TabIndex = 143
        '
        'Printer19
        '
        Me.Printer19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer19.FormattingEnabled = True
        Me.Printer19.Location = New System.Drawing.Point(366, 431)
        Me.Printer19.Name = "Printer19"
        Me.Printer19.Size = New System.Drawing.Size(220, 23)
        Me.Printer19.TabIndex = 144
        '
        'txtCopies1
        '
        Me.txtCopies1.FormattingEnabled = True
        Me.txtCopies1.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies1.Location = New System.Drawing.Point(592, 17)
        Me.txtCopies1.Name = "txtCopies1"
        Me.txtCopies1.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies1.TabIndex = 145
        '
        'txtCopies2
        '
        Me.txtCopies2.FormattingEnabled = True
        Me.txtCopies2.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies2.Location = New System.Drawing.Point(592, 40)
        Me.txtCopies2.Name = "txtCopies2"
        Me.txtCopies2.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies2.TabIndex = 146
        '
        'txtCopies3
        '
        Me.txtCopies3.FormattingEnabled = True
        Me.txtCopies3.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies3.Location = New System.Drawing.Point(592, 63)
        Me.txtCopies3.Name = "txtCopies3"
        Me.txtCopies3.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies3.TabIndex = 147
        '
        'txtCopies4
        '
        Me.txtCopies4.FormattingEnabled = True
        Me.txtCopies4.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies4.Location = New System.Drawing.Point(592, 86)
        Me.txtCopies4.Name = "txtCopies4"
        Me.txtCopies4.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies4.TabIndex = 148
        '
        'txtCopies5
        '
        Me.txtCopies5.FormattingEnabled = True
        Me.txtCopies5.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies5.Location = New System.Drawing.Point(592, 109)
        Me.txtCopies5.Name = "txtCopies5"
        Me.txtCopies5.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies5.TabIndex = 149
        '
        'txtCopies6
        '
        Me.txtCopies6.FormattingEnabled = True
        Me.txtCopies6.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies6.Location = New System.Drawing.Point(592, 132)
        Me.txtCopies6.Name = "txtCopies6"
        Me.txtCopies6.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies6.TabIndex = 150
        '
        'txtCopies7
        '
        Me.txtCopies7.FormattingEnabled = True
        Me.txtCopies7.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies7.Location = New System.Drawing.Point(592, 155)
        Me.txtCopies7.Name = "txtCopies7"
        Me.txtCopies7.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies7.TabIndex = 151
        '
        'txtCopies8
        '
        Me.txtCopies8.FormattingEnabled = True
        Me.txtCopies8.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies8.Location = New System.Drawing.Point(592, 178)
        Me.txtCopies8.Name = "txtCopies8"
        Me.txtCopies8.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies8.TabIndex = 152
        '
        'txtCopies9
        '
        Me.txtCopies9.FormattingEnabled = True
        Me.txtCopies9.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies9.Location = New System.Drawing.Point(592, 201)
        Me.txtCopies9.Name = "txtCopies9"
        Me.txtCopies9.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies9.TabIndex = 153
        '
        'txtCopies10
        '
        Me.txtCopies10.FormattingEnabled = True
        Me.txtCopies10.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies10.Location = New System.Drawing.Point(592, 224)
        Me.txtCopies10.Name = "txtCopies10"
        Me.txtCopies10.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies10.TabIndex = 154
        '
        'txtCopies11
        '
        Me.txtCopies11.FormattingEnabled = True
        Me.txtCopies11.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies11.Location = New System.Drawing.Point(592, 247)
        Me.txtCopies11.Name = "txtCopies11"
        Me.txtCopies11.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies11.TabIndex = 155
        '
        'txtCopies12
        '
        Me.txtCopies12.FormattingEnabled = True
        Me.txtCopies12.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies12.Location = New System.Drawing.Point(592, 270)
        Me.txtCopies12.Name = "txtCopies12"
        Me.txtCopies12.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies12.TabIndex = 156
        '
        'txtCopies13
        '
        Me.txtCopies13.FormattingEnabled = True
        Me.txtCopies13.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies13.Location = New System.Drawing.Point(592, 293)
        Me.txtCopies13.Name = "txtCopies13"
        Me.txtCopies13.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies13.TabIndex = 157
        '
        'txtCopies14
        '
        Me.txtCopies14.FormattingEnabled = True
        Me.txtCopies14.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies14.Location = New System.Drawing.Point(592, 316)
        Me.txtCopies14.Name = "txtCopies14"
        Me.txtCopies14.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies14.TabIndex = 158
        '
        'txtCopies15
        '
        Me.txtCopies15.FormattingEnabled = True
        Me.txtCopies15.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies15.Location = New System.Drawing.Point(592, 339)
        Me.txtCopies15.Name = "txtCopies15"
        Me.txtCopies15.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies15.TabIndex = 159
        '
        'txtCopies16
        '
        Me.txtCopies16.FormattingEnabled = True
        Me.txtCopies16.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies16.Location = New System.Drawing.Point(592, 362)
        Me.txtCopies16.Name = "txtCopies16"
        Me.txtCopies16.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies16.TabIndex = 160
        '
        'txtCopies17
        '
        Me.txtCopies17.FormattingEnabled = True
        Me.txtCopies17.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies17.Location = New System.Drawing.Point(592, 385)
        Me.txtCopies17.Name = "txtCopies17"
        Me.txtCopies17.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies17.TabIndex = 161
        '
        'txtCopies18
        '
        Me.txtCopies18.FormattingEnabled = True
        Me.txtCopies18.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies18.Location = New System.Drawing.Point(592, 408)
        Me.txtCopies18.Name = "txtCopies18"
        Me.txtCopies18.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies18.TabIndex = 162
        '
        'txtCopies19
        '
        Me.txtCopies19.FormattingEnabled = True
        Me.txtCopies19.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.txtCopies19.Location = New System.Drawing.Point(592, 431)
        Me.txtCopies19.Name = "txtCopies19"
        Me.txtCopies19.Size = New System.Drawing.Size(45, 21)
        Me.txtCopies19.TabIndex = 163
        '
        'txtKDSDumpPath
        '
        Me.txtKDSDumpPath.Location = New System.Drawing.Point(320, 460)
        Me.txtKDSDumpPath.Name = "txtKDSDumpPath"
        Me.txtKDSDumpPath.Size = New System.Drawing.Size(220, 20)
        Me.txtKDSDumpPath.TabIndex = 164
        '
        'cmdpathDump
        '
        Me.cmdpathDump.Location = New System.Drawing.Point(545, 458)
        Me.cmdpathDump.Name = "cmdpathDump"
        Me.cmdpathDump.Size = New System.Drawing.Size(30, 23)
        Me.cmdpathDump.TabIndex = 165
        Me.cmdpathDump.Text = "..."
        Me.cmdpathDump.UseVisualStyleBackColor = True
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.POSDataSet
        '
        'TendersBindingSource
        '
        Me.TendersBindingSource.DataMember = "Tenders"
        Me.TendersBindingSource.DataSource = Me.POSDataSet
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminal"
        Me.TerminalBindingSource.DataSource = Me.POSDataSet
        '
        'DepartmentNameTableAdapter
        '
        Me.DepartmentNameTableAdapter.ClearBeforeFill = True
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'ReceiptSetupTableAdapter
        '
        Me.ReceiptSetupTableAdapter.ClearBeforeFill = True
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'TaxInfoTableAdapter
        '
        Me.TaxInfoTableAdapter.ClearBeforeFill = True
        '
        'TendersTableAdapter
        '
        Me.TendersTableAdapter.ClearBeforeFill = True
        '
        'TerminalTableAdapter
        '
        Me.TerminalTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
    End Sub

End Class
