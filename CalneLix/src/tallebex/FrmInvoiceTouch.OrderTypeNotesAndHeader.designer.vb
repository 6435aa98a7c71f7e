Imports CalneLix.Data
Imports CalneLix.CLS
Imports CalneLix.SysSetting
Imports MetroFramework
Imports C1.Win.C1FlexGrid
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports CalneLix.Data.ConnectionClass
Namespace tallebex
Partial Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInvoiceTouch))
        Dim VirtualKeyboardColorTable3 As DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable = New DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable()
        Dim FlatStyleRenderer1 As DevComponents.DotNetBar.Keyboard.FlatStyleRenderer = New DevComponents.DotNetBar.Keyboard.FlatStyleRenderer()
        '
        'cmdSubFirst
        '
        Me.cmdSubFirst.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.cmdSubFirst.HoverImage = CType(resources.GetObject("cmdSubFirst.HoverImage"), System.Drawing.Image)
        Me.cmdSubFirst.Image = CType(resources.GetObject("cmdSubFirst.Image"), System.Drawing.Image)
        Me.cmdSubFirst.ImageFixedSize = New System.Drawing.Size(52, 52)
        Me.cmdSubFirst.Location = New System.Drawing.Point(0, 0)
        Me.cmdSubFirst.Name = "cmdSubFirst"
        Me.cmdSubFirst.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.cmdSubFirst.Size = New System.Drawing.Size(106, 57)
        Me.cmdSubFirst.TabIndex = 28
        '
        'cmdSub_Up
        '
        Me.cmdSub_Up.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSub_Up.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdSub_Up.FadeEffect = False
        Me.cmdSub_Up.FocusCuesEnabled = False
        Me.cmdSub_Up.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.cmdSub_Up.HoverImage = CType(resources.GetObject("cmdSub_Up.HoverImage"), System.Drawing.Image)
        Me.cmdSub_Up.Image = CType(resources.GetObject("cmdSub_Up.Image"), System.Drawing.Image)
        Me.cmdSub_Up.ImageFixedSize = New System.Drawing.Size(52, 52)
        Me.cmdSub_Up.Location = New System.Drawing.Point(0, 256)
        Me.cmdSub_Up.Name = "cmdSub_Up"
        Me.cmdSub_Up.Shape = New DevComponents.DotNetBar.EllipticalShapeDescriptor()
        Me.cmdSub_Up.Size = New System.Drawing.Size(106, 52)
        Me.cmdSub_Up.TabIndex = 29
        Me.cmdSub_Up.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel11, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1002, 24)
        Me.Panel11.TabIndex = 38
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(1002, 24)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Select category to change menu"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel10.Controls.Add(Me.C1DockingTab2)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(474, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1002, 846)
        Me.Panel10.TabIndex = 36
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab2.Controls.Add(Me.DockClassic)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabNotes)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabOnlineOrder)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.Size = New System.Drawing.Size(1002, 846)
        Me.C1DockingTab2.TabIndex = 39
        Me.C1DockingTab2.TabsSpacing = 5
        Me.C1DockingTab2.TabStyle = C1.Win.C1Command.TabStyleEnum.VisualStudio2008
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab2.VisualStyleBase = C1.Win.C1Command.VisualStyle.System
        '
        'DockClassic
        '
        Me.DockClassic.Controls.Add(Me.C1DockingTab1)
        Me.DockClassic.Controls.Add(Me.Panel13)
        Me.DockClassic.ForeColor = System.Drawing.Color.Black
        Me.DockClassic.Location = New System.Drawing.Point(0, 24)
        Me.DockClassic.Name = "DockClassic"
        Me.DockClassic.Size = New System.Drawing.Size(1002, 822)
        Me.DockClassic.TabIndex = 0
        Me.DockClassic.Text = "Buttons"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel13.Controls.Add(Me.Panel6)
        Me.Panel13.Controls.Add(Me.Panel11)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.ForeColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(0, 667)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1002, 155)
        Me.Panel13.TabIndex = 38
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.txtCRVQty)
        Me.C1DockingTabPage1.Controls.Add(Me.RadialMenu1)
        Me.C1DockingTabPage1.Controls.Add(Me.txtItemQty)
        Me.C1DockingTabPage1.Controls.Add(Me.txtTaxRate4)
        Me.C1DockingTabPage1.Controls.Add(Me.txtTaxRate3)
        Me.C1DockingTabPage1.Controls.Add(Me.txtTaxRate2)
        Me.C1DockingTabPage1.Controls.Add(Me.txtTaxRate1)
        Me.C1DockingTabPage1.Controls.Add(Me.lblComments)
        Me.C1DockingTabPage1.Controls.Add(Me.TextBox1)
        Me.C1DockingTabPage1.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1002, 822)
        Me.C1DockingTabPage1.TabIndex = 4
        Me.C1DockingTabPage1.Text = "Extras"
        '
        'txtCRVQty
        '
        Me.txtCRVQty.BackColor = System.Drawing.Color.White
        Me.txtCRVQty.ForeColor = System.Drawing.Color.Black
        Me.txtCRVQty.Location = New System.Drawing.Point(86, 209)
        Me.txtCRVQty.Name = "txtCRVQty"
        Me.txtCRVQty.Size = New System.Drawing.Size(156, 20)
        Me.txtCRVQty.TabIndex = 109
        '
        'RadialMenu1
        '
        Me.RadialMenu1.BackColor = System.Drawing.Color.White
        Me.RadialMenu1.Diameter = 250
        Me.RadialMenu1.ForeColor = System.Drawing.Color.Black
        Me.RadialMenu1.Image = CType(resources.GetObject("RadialMenu1.Image"), System.Drawing.Image)
        Me.RadialMenu1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialHere, Me.RadialToGo, Me.RadialDriveThru, Me.RadialPhone, Me.RadialOverRideKitchen, Me.RadialDone})
        Me.RadialMenu1.Location = New System.Drawing.Point(68, 562)
        Me.RadialMenu1.MenuType = DevComponents.DotNetBar.eRadialMenuType.Circular
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.Size = New System.Drawing.Size(40, 40)
        Me.RadialMenu1.SubMenuEdgeItemSpacing = 10
        Me.RadialMenu1.SymbolSize = 13.0!
        Me.RadialMenu1.TabIndex = 105
        Me.RadialMenu1.Text = "RadialMenu1"
        '
        'RadialHere
        '
        Me.RadialHere.CircularBackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.RadialHere.CircularMenuDiameter = 42
        Me.RadialHere.Image = My.Resources.Resources.here
        Me.RadialHere.Name = "RadialHere"
        Me.RadialHere.Text = "Here"
        '
        'RadialToGo
        '
        Me.RadialToGo.CircularBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.RadialToGo.CircularMenuDiameter = 42
        Me.RadialToGo.Image = My.Resources.Resources.Go
        Me.RadialToGo.Name = "RadialToGo"
        Me.RadialToGo.Text = "ToGo"
        '
        'RadialDriveThru
        '
        Me.RadialDriveThru.CircularBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.RadialDriveThru.CircularMenuDiameter = 42
        Me.RadialDriveThru.Image = My.Resources.Resources.DriveThru
        Me.RadialDriveThru.Name = "RadialDriveThru"
        Me.RadialDriveThru.Text = "Drive Thru"
        '
        'RadialPhone
        '
        Me.RadialPhone.CircularBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.RadialPhone.CircularMenuDiameter = 42
        Me.RadialPhone.Image = My.Resources.Resources.phone
        Me.RadialPhone.Name = "RadialPhone"
        Me.RadialPhone.Text = "Phone"
        '
        'RadialOverRideKitchen
        '
        Me.RadialOverRideKitchen.CircularBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadialOverRideKitchen.CircularMenuDiameter = 42
        Me.RadialOverRideKitchen.Image = My.Resources.Resources.printer_offline
        Me.RadialOverRideKitchen.Name = "RadialOverRideKitchen"
        Me.RadialOverRideKitchen.Text = "OverRideKitchen"
        '
        'RadialDone
        '
        Me.RadialDone.CircularMenuDiameter = 42
        Me.RadialDone.Name = "RadialDone"
        Me.RadialDone.Symbol = ChrW(&HF00C)
        Me.RadialDone.Text = "Done"
        '
        'txtItemQty
        '
        Me.txtItemQty.BackColor = System.Drawing.Color.White
        Me.txtItemQty.ForeColor = System.Drawing.Color.Black
        Me.txtItemQty.Location = New System.Drawing.Point(86, 183)
        Me.txtItemQty.Name = "txtItemQty"
        Me.txtItemQty.Size = New System.Drawing.Size(156, 20)
        Me.txtItemQty.TabIndex = 108
        '
        'txtTaxRate4
        '
        Me.txtTaxRate4.BackColor = System.Drawing.Color.White
        Me.txtTaxRate4.ForeColor = System.Drawing.Color.Black
        Me.txtTaxRate4.Location = New System.Drawing.Point(86, 155)
        Me.txtTaxRate4.Name = "txtTaxRate4"
        Me.txtTaxRate4.Size = New System.Drawing.Size(156, 20)
        Me.txtTaxRate4.TabIndex = 107
        '
        'txtTaxRate3
        '
        Me.txtTaxRate3.BackColor = System.Drawing.Color.White
        Me.txtTaxRate3.ForeColor = System.Drawing.Color.Black
        Me.txtTaxRate3.Location = New System.Drawing.Point(86, 129)
        Me.txtTaxRate3.Name = "txtTaxRate3"
        Me.txtTaxRate3.Size = New System.Drawing.Size(156, 20)
        Me.txtTaxRate3.TabIndex = 106
        '
        'txtTaxRate2
        '
        Me.txtTaxRate2.BackColor = System.Drawing.Color.White
        Me.txtTaxRate2.ForeColor = System.Drawing.Color.Black
        Me.txtTaxRate2.Location = New System.Drawing.Point(86, 103)
        Me.txtTaxRate2.Name = "txtTaxRate2"
        Me.txtTaxRate2.Size = New System.Drawing.Size(156, 20)
        Me.txtTaxRate2.TabIndex = 105
        '
        'txtTaxRate1
        '
        Me.txtTaxRate1.BackColor = System.Drawing.Color.White
        Me.txtTaxRate1.ForeColor = System.Drawing.Color.Black
        Me.txtTaxRate1.Location = New System.Drawing.Point(86, 77)
        Me.txtTaxRate1.Name = "txtTaxRate1"
        Me.txtTaxRate1.Size = New System.Drawing.Size(156, 20)
        Me.txtTaxRate1.TabIndex = 104
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.BackColor = System.Drawing.Color.Transparent
        Me.lblComments.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.lblComments.ForeColor = System.Drawing.Color.Black
        Me.lblComments.Location = New System.Drawing.Point(81, 50)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(106, 28)
        Me.lblComments.TabIndex = 103
        Me.lblComments.Text = "Comments"
        '
        'C1DockingTabNotes
        '
        Me.C1DockingTabNotes.BackColor = System.Drawing.Color.White
        Me.C1DockingTabNotes.Controls.Add(Me.Panel9)
        Me.C1DockingTabNotes.Controls.Add(Me.KeyboardControl1)
        Me.C1DockingTabNotes.Controls.Add(Me.cmdSaveNote)
        Me.C1DockingTabNotes.Controls.Add(Me.txtcomment)
        Me.C1DockingTabNotes.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabNotes.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabNotes.Name = "C1DockingTabNotes"
        Me.C1DockingTabNotes.Size = New System.Drawing.Size(1002, 822)
        Me.C1DockingTabNotes.TabBackColor = System.Drawing.Color.White
        Me.C1DockingTabNotes.TabIndex = 5
        Me.C1DockingTabNotes.Text = "Notes"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel9, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1002, 102)
        Me.Panel9.TabIndex = 11
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.ForeColor = System.Drawing.Color.Black
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(224, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Invoice Notes"
        '
        'KeyboardControl1
        '
        Me.KeyboardControl1.BackColor = System.Drawing.Color.White
        VirtualKeyboardColorTable3.BackgroundColor = System.Drawing.Color.Black
        VirtualKeyboardColorTable3.DarkKeysColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer))
        VirtualKeyboardColorTable3.DownKeysColor = System.Drawing.Color.White
        VirtualKeyboardColorTable3.DownTextColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        VirtualKeyboardColorTable3.KeysColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(55, Byte), Integer))
        VirtualKeyboardColorTable3.LightKeysColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(76, Byte), Integer))
        VirtualKeyboardColorTable3.PressedKeysColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(81, Byte), Integer))
        VirtualKeyboardColorTable3.TextColor = System.Drawing.Color.White
        VirtualKeyboardColorTable3.ToggleTextColor = System.Drawing.Color.Green
        VirtualKeyboardColorTable3.TopBarTextColor = System.Drawing.Color.White
        Me.KeyboardControl1.ColorTable = VirtualKeyboardColorTable3
        Me.KeyboardControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KeyboardControl1.ForeColor = System.Drawing.Color.Black
        Me.KeyboardControl1.IsTopBarVisible = False
        Me.KeyboardControl1.Location = New System.Drawing.Point(0, 406)
        Me.KeyboardControl1.Name = "KeyboardControl1"
        FlatStyleRenderer1.ColorTable = VirtualKeyboardColorTable3
        FlatStyleRenderer1.ForceAntiAlias = False
        Me.KeyboardControl1.Renderer = FlatStyleRenderer1
        Me.KeyboardControl1.Size = New System.Drawing.Size(1002, 370)
        Me.KeyboardControl1.TabIndex = 9
        Me.KeyboardControl1.Text = "KeyboardControl1"
        '
        'cmdSaveNote
        '
        Me.cmdSaveNote.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdSaveNote.Highlight = True
        Me.cmdSaveNote.Location = New System.Drawing.Point(0, 776)
        Me.cmdSaveNote.Name = "cmdSaveNote"
        Me.cmdSaveNote.Size = New System.Drawing.Size(1002, 46)
        Me.cmdSaveNote.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSaveNote.TabIndex = 10
        Me.cmdSaveNote.Text = "&Save"
        Me.cmdSaveNote.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtcomment
        '
        Me.txtcomment.AutoSelectAll = True
        Me.txtcomment.BackColor = System.Drawing.Color.White
        Me.txtcomment.Border.BorderBottomWidth = 2
        Me.txtcomment.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtcomment.Border.BorderLeftWidth = 2
        Me.txtcomment.Border.BorderRightWidth = 2
        Me.txtcomment.Border.BorderTopWidth = 2
        Me.txtcomment.Border.Class = "TextBoxBorder"
        Me.txtcomment.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtcomment.DisabledBackColor = System.Drawing.Color.White
        Me.txtcomment.FocusHighlightEnabled = True
        Me.txtcomment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtcomment.ForeColor = System.Drawing.Color.Black
        Me.txtcomment.Location = New System.Drawing.Point(0, 99)
        Me.txtcomment.Multiline = True
        Me.txtcomment.Name = "txtcomment"
        Me.txtcomment.Size = New System.Drawing.Size(999, 92)
        Me.txtcomment.TabIndex = 8
        '
        'C1DockingTabOnlineOrder
        '
        Me.C1DockingTabOnlineOrder.BackColor = System.Drawing.Color.White
        Me.C1DockingTabOnlineOrder.Controls.Add(Me.cmdWaitOnline)
        Me.C1DockingTabOnlineOrder.Controls.Add(Me.cmdProcessOnline)
        Me.C1DockingTabOnlineOrder.Controls.Add(Me.Panel20)
        Me.C1DockingTabOnlineOrder.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabOnlineOrder.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabOnlineOrder.Name = "C1DockingTabOnlineOrder"
        Me.C1DockingTabOnlineOrder.Size = New System.Drawing.Size(1002, 822)
        Me.C1DockingTabOnlineOrder.TabBackColor = System.Drawing.Color.White
        Me.C1DockingTabOnlineOrder.TabIndex = 6
        Me.C1DockingTabOnlineOrder.Text = "Online Order"
        '
        'cmdWaitOnline
        '
        Me.cmdWaitOnline.Appearance.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdWaitOnline.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmdWaitOnline.Appearance.Options.UseFont = True
        Me.cmdWaitOnline.Appearance.Options.UseForeColor = True
        Me.cmdWaitOnline.Location = New System.Drawing.Point(668, 328)
        Me.cmdWaitOnline.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdWaitOnline.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdWaitOnline.Name = "cmdWaitOnline"
        Me.cmdWaitOnline.Size = New System.Drawing.Size(266, 107)
        Me.cmdWaitOnline.TabIndex = 109
        Me.cmdWaitOnline.Text = "Wait"
        '
        'cmdProcessOnline
        '
        Me.cmdProcessOnline.Appearance.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdProcessOnline.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmdProcessOnline.Appearance.Options.UseFont = True
        Me.cmdProcessOnline.Appearance.Options.UseForeColor = True
        Me.cmdProcessOnline.Location = New System.Drawing.Point(52, 328)
        Me.cmdProcessOnline.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdProcessOnline.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdProcessOnline.Name = "cmdProcessOnline"
        Me.cmdProcessOnline.Size = New System.Drawing.Size(266, 107)
        Me.cmdProcessOnline.TabIndex = 108
        Me.cmdProcessOnline.Text = "Process"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Panel20.Controls.Add(Me.UserControl13)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel20, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel20.ForeColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1002, 102)
        Me.Panel20.TabIndex = 12
        '
        'UserControl13
        '
        Me.UserControl13.BackColor = System.Drawing.Color.Transparent
        Me.UserControl13.BackgroundImage = CType(resources.GetObject("UserControl13.BackgroundImage"), System.Drawing.Image)
        Me.UserControl13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl13.ForeColor = System.Drawing.Color.Black
        Me.UserControl13.Location = New System.Drawing.Point(17, 23)
        Me.UserControl13.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl13.Name = "UserControl13"
        Me.UserControl13.Size = New System.Drawing.Size(45, 41)
        Me.UserControl13.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(68, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(215, 46)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Online Order"
        '
        'txtSearchInvoice
        '
        Me.txtSearchInvoice.AutoSelectAll = True
        Me.txtSearchInvoice.BackColor = System.Drawing.Color.White
        Me.txtSearchInvoice.Border.BorderBottomWidth = 2
        Me.txtSearchInvoice.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtSearchInvoice.Border.BorderLeftWidth = 2
        Me.txtSearchInvoice.Border.BorderRightWidth = 2
        Me.txtSearchInvoice.Border.BorderTopWidth = 2
        Me.txtSearchInvoice.Border.Class = "TextBoxBorder"
        Me.txtSearchInvoice.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSearchInvoice.DisabledBackColor = System.Drawing.Color.White
        Me.txtSearchInvoice.Enabled = False
        Me.txtSearchInvoice.FocusHighlightEnabled = True
        Me.txtSearchInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtSearchInvoice.ForeColor = System.Drawing.Color.Black
        Me.txtSearchInvoice.Location = New System.Drawing.Point(9, 86)
        Me.txtSearchInvoice.Name = "txtSearchInvoice"
        Me.txtSearchInvoice.Size = New System.Drawing.Size(352, 30)
        Me.txtSearchInvoice.TabIndex = 46
        '
        'cmdClearSearchInv
        '
        Me.cmdClearSearchInv.BackColor = System.Drawing.Color.Transparent
        Me.cmdClearSearchInv.Font = New System.Drawing.Font("Segoe UI", 7.878169!)
        Me.cmdClearSearchInv.ForeColor = System.Drawing.Color.Black
        Me.cmdClearSearchInv.Image = CType(resources.GetObject("cmdClearSearchInv.Image"), System.Drawing.Image)
        Me.cmdClearSearchInv.Location = New System.Drawing.Point(380, 86)
        Me.cmdClearSearchInv.Name = "cmdClearSearchInv"
        Me.cmdClearSearchInv.Size = New System.Drawing.Size(32, 32)
        Me.cmdClearSearchInv.TabIndex = 44
        Me.cmdClearSearchInv.TabStop = False
        Me.cmdClearSearchInv.Visible = False
        '
        'lbl111201
        '
        Me.lbl111201.AutoSize = True
        Me.lbl111201.BackColor = System.Drawing.Color.Transparent
        Me.lbl111201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.lbl111201.ForeColor = System.Drawing.Color.Black
        Me.lbl111201.Location = New System.Drawing.Point(9, 68)
        Me.lbl111201.Name = "lbl111201"
        Me.lbl111201.Size = New System.Drawing.Size(169, 16)
        Me.lbl111201.TabIndex = 43
        Me.lbl111201.Text = "Search Invoice Number"
        '
        'TouchKeyboard1
        '
        Me.TouchKeyboard1.FloatingLocation = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.FloatingSize = New System.Drawing.Size(312, 363)
        Me.TouchKeyboard1.Location = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.Size = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Text = ""
        '
        'TouchKeyboard2
        '
        Me.TouchKeyboard2.FloatingLocation = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard2.FloatingSize = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard2.Location = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard2.Size = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard2.Text = ""
        '
        'TimerAveryScale
        '
        Me.TimerAveryScale.Interval = 220
        '
        'SerialPortAveryScale
        '
        Me.SerialPortAveryScale.PortName = "COM5"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.cmdCloseSearchInv)
        Me.Panel2.Controls.Add(Me.PanelEx1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtSearchInvoice)
        Me.Panel2.Controls.Add(Me.txtItemNumber)
        Me.Panel2.Controls.Add(Me.cmdClearSearchInv)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lbl111201)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel2, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(0, 102)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(474, 130)
        Me.Panel2.TabIndex = 32
        '
        'cmdCloseSearchInv
        '
        Me.cmdCloseSearchInv.BackColor = System.Drawing.Color.Transparent
        Me.cmdCloseSearchInv.ForeColor = System.Drawing.Color.Black
        Me.cmdCloseSearchInv.Image = My.Resources.Resources.nav_left
        Me.cmdCloseSearchInv.Location = New System.Drawing.Point(427, 86)
        Me.cmdCloseSearchInv.Name = "cmdCloseSearchInv"
        Me.cmdCloseSearchInv.Size = New System.Drawing.Size(32, 33)
        Me.cmdCloseSearchInv.TabIndex = 108
        Me.cmdCloseSearchInv.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.txtQuantity)
        Me.PanelEx1.Controls.Add(Me.cmdPlus)
        Me.PanelEx1.Controls.Add(Me.cmdMinus)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(331, 22)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(133, 32)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.DeepSkyBlue
        Me.PanelEx1.Style.BorderWidth = 2
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 107
        '
        'txtQuantity
        '
        Me.txtQuantity.AutoSelectAll = True
        Me.txtQuantity.BackColor = System.Drawing.Color.White
        Me.txtQuantity.Border.BorderColor = System.Drawing.Color.White
        Me.txtQuantity.Border.BorderColor2 = System.Drawing.Color.White
        Me.txtQuantity.Border.Class = "TextBoxBorder"
        Me.txtQuantity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtQuantity.DisabledBackColor = System.Drawing.Color.White
        Me.txtQuantity.FocusHighlightEnabled = True
        Me.txtQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtQuantity.ForeColor = System.Drawing.Color.Black
        Me.txtQuantity.Location = New System.Drawing.Point(27, 2)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(72, 28)
        Me.txtQuantity.TabIndex = 45
        Me.txtQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdPlus
        '
        Me.cmdPlus.BackgroundImage = CType(resources.GetObject("cmdPlus.BackgroundImage"), System.Drawing.Image)
        Me.cmdPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPlus.Location = New System.Drawing.Point(102, 3)
        Me.cmdPlus.Name = "cmdPlus"
        Me.cmdPlus.Size = New System.Drawing.Size(26, 26)
        Me.cmdPlus.TabIndex = 47
        '
        'cmdMinus
        '
        Me.cmdMinus.BackgroundImage = CType(resources.GetObject("cmdMinus.BackgroundImage"), System.Drawing.Image)
        Me.cmdMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdMinus.Location = New System.Drawing.Point(2, 3)
        Me.cmdMinus.Name = "cmdMinus"
        Me.cmdMinus.Size = New System.Drawing.Size(26, 26)
        Me.cmdMinus.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Item Number"
        '
        'txtItemNumber
        '
        Me.txtItemNumber.AutoSelectAll = True
        Me.txtItemNumber.BackColor = System.Drawing.Color.White
        Me.txtItemNumber.Border.BorderBottomWidth = 2
        Me.txtItemNumber.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtItemNumber.Border.BorderLeftWidth = 2
        Me.txtItemNumber.Border.BorderRightWidth = 2
        Me.txtItemNumber.Border.BorderTopWidth = 2
        Me.txtItemNumber.Border.Class = "TextBoxBorder"
        Me.txtItemNumber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtItemNumber.DisabledBackColor = System.Drawing.Color.White
        Me.txtItemNumber.FocusHighlightColor = System.Drawing.Color.White
        Me.txtItemNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.60775!, System.Drawing.FontStyle.Bold)
        Me.txtItemNumber.ForeColor = System.Drawing.Color.Black
        Me.txtItemNumber.Location = New System.Drawing.Point(11, 24)
        Me.txtItemNumber.Name = "txtItemNumber"
        Me.txtItemNumber.Size = New System.Drawing.Size(242, 30)
        Me.txtItemNumber.TabIndex = 2
        Me.txtItemNumber.WatermarkText = "Scan or Enter Item Number"
        Me.txtItemNumber.WordWrap = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.310563!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(330, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Enter Quantity"
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.panel1.Controls.Add(Me.Label3)
        Me.panel1.Controls.Add(Me.txtOrderNumber)
        Me.panel1.Controls.Add(Me.lblDateTime)
        Me.panel1.Controls.Add(Me.txtInvoiceNumber)
        Me.panel1.Controls.Add(Me.lblUserName)
        Me.panel1.Controls.Add(Me.Label5)
        Me.panel1.Controls.Add(Me.lblHeaderCustomer)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.panel1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.panel1.ForeColor = System.Drawing.Color.Black
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(474, 102)
        Me.panel1.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(281, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 28)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Order   No."
        '
        'txtOrderNumber
        '
        Me.txtOrderNumber.AutoSize = True
        Me.txtOrderNumber.BackColor = System.Drawing.Color.Transparent
        Me.txtOrderNumber.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.txtOrderNumber.ForeColor = System.Drawing.Color.White
        Me.txtOrderNumber.Location = New System.Drawing.Point(412, 38)
        Me.txtOrderNumber.Name = "txtOrderNumber"
        Me.txtOrderNumber.Size = New System.Drawing.Size(0, 28)
        Me.txtOrderNumber.TabIndex = 48
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(281, 69)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(194, 28)
        Me.lblDateTime.TabIndex = 47
        Me.lblDateTime.Text = "12/20/2013 9:15 AM"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.AutoSize = True
        Me.txtInvoiceNumber.BackColor = System.Drawing.Color.Transparent
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.txtInvoiceNumber.ForeColor = System.Drawing.Color.White
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(122, 69)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(0, 28)
        Me.txtInvoiceNumber.TabIndex = 46
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(281, 10)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(108, 28)
        Me.lblUserName.TabIndex = 44
        Me.lblUserName.Text = "User Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 14.79021!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 28)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Invoice No."
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 24.65035!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(3, 0)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(277, 45)
        Me.lblHeaderCustomer.TabIndex = 3
        Me.lblHeaderCustomer.Text = "Walk In Customer"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.chkOverideKitchen)
        Me.Panel5.Controls.Add(Me.cmdDone)
        Me.Panel5.Controls.Add(Me.cmdGuest)
        Me.Panel5.Controls.Add(Me.C1Sizer3)
        Me.Panel5.Controls.Add(Me.txtTotal)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.txtSubTotal)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.txtTax)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Panel5, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 604)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(474, 242)
        Me.Panel5.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label7, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.542!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(201, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 16)
        Me.Label7.TabIndex = 223
        Me.Label7.Text = "SUB TOTAL:"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.cmdDriveThru)
        Me.Panel8.Controls.Add(Me.CmdPhone)
        Me.Panel8.Controls.Add(Me.cmdToGo)
        Me.Panel8.Controls.Add(Me.cmdHere)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(474, 31)
        Me.Panel8.TabIndex = 222
        '
        'cmdDriveThru
        '
        Me.cmdDriveThru.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDriveThru.Location = New System.Drawing.Point(354, 0)
        Me.cmdDriveThru.Name = "cmdDriveThru"
        Me.cmdDriveThru.Size = New System.Drawing.Size(118, 31)
        Me.cmdDriveThru.Style = MetroFramework.MetroColorStyle.White
        Me.cmdDriveThru.TabIndex = 223
        Me.cmdDriveThru.Text = "Drive Thru"
        Me.cmdDriveThru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdDriveThru.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdDriveThru.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'CmdPhone
        '
        Me.CmdPhone.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdPhone.Location = New System.Drawing.Point(236, 0)
        Me.CmdPhone.Name = "CmdPhone"
        Me.CmdPhone.Size = New System.Drawing.Size(118, 31)
        Me.CmdPhone.Style = MetroFramework.MetroColorStyle.White
        Me.CmdPhone.TabIndex = 224
        Me.CmdPhone.Text = "Phone"
        Me.CmdPhone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CmdPhone.Theme = MetroFramework.MetroThemeStyle.Light
        Me.CmdPhone.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'cmdToGo
        '
        Me.cmdToGo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdToGo.Location = New System.Drawing.Point(118, 0)
        Me.cmdToGo.Name = "cmdToGo"
        Me.cmdToGo.Size = New System.Drawing.Size(118, 31)
        Me.cmdToGo.Style = MetroFramework.MetroColorStyle.White
        Me.cmdToGo.TabIndex = 222
        Me.cmdToGo.Text = "To Go"
        Me.cmdToGo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdToGo.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdToGo.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'cmdHere
        '
        Me.cmdHere.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdHere.Location = New System.Drawing.Point(0, 0)
        Me.cmdHere.Name = "cmdHere"
        Me.cmdHere.Size = New System.Drawing.Size(118, 31)
        Me.cmdHere.Style = MetroFramework.MetroColorStyle.White
        Me.cmdHere.TabIndex = 221
        Me.cmdHere.Text = "Here"
        Me.cmdHere.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdHere.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdHere.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label23.Location = New System.Drawing.Point(9, 130)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 15)
        Me.Label23.TabIndex = 210
        Me.Label23.Text = "Printer"
        '
        'chkOverideKitchen
        '
        Me.chkOverideKitchen.EditValue = True
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.chkOverideKitchen, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.chkOverideKitchen.Location = New System.Drawing.Point(8, 148)
        Me.chkOverideKitchen.Name = "chkOverideKitchen"
        Me.chkOverideKitchen.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.chkOverideKitchen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkOverideKitchen.Properties.OffText = "Off"
        Me.chkOverideKitchen.Properties.OnText = "On"
        Me.chkOverideKitchen.Size = New System.Drawing.Size(95, 24)
        Me.chkOverideKitchen.TabIndex = 107
    End Sub
End Class
End Namespace
