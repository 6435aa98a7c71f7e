<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VirtualKeyboardColorTable1 As DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable = New DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable()
        Dim FlatStyleRenderer1 As DevComponents.DotNetBar.Keyboard.FlatStyleRenderer = New DevComponents.DotNetBar.Keyboard.FlatStyleRenderer()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.txtDataSize = New System.Windows.Forms.TextBox()
        Me.PicCheckDate = New System.Windows.Forms.PictureBox()
        Me.PicFoodItemNumber = New System.Windows.Forms.PictureBox()
        Me.txtFooditemId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmdselect = New MetroFramework.Controls.MetroButton()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtserial = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateLastDay = New System.Windows.Forms.MaskedTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdStart = New MetroFramework.Controls.MetroButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.virtualKeyboard1 = New DevComponents.DotNetBar.Keyboard.KeyboardControl()
        Me.TimerOPOS = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.panelopos = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCheckDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFoodItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbImage
        '
        Me.pbImage.Location = New System.Drawing.Point(9, 0)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(21, 26)
        Me.pbImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbImage.TabIndex = 2
        Me.pbImage.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "RawData"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "DataSize"
        '
        'txtData
        '
        Me.txtData.BackColor = System.Drawing.SystemColors.Window
        Me.txtData.Location = New System.Drawing.Point(62, 84)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(59, 20)
        Me.txtData.TabIndex = 5
        '
        'txtDataSize
        '
        Me.txtDataSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtDataSize.Location = New System.Drawing.Point(62, 58)
        Me.txtDataSize.Name = "txtDataSize"
        Me.txtDataSize.Size = New System.Drawing.Size(59, 20)
        Me.txtDataSize.TabIndex = 6
        '
        'PicCheckDate
        '
        Me.PicCheckDate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicCheckDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicCheckDate.Location = New System.Drawing.Point(314, 56)
        Me.PicCheckDate.Name = "PicCheckDate"
        Me.PicCheckDate.Size = New System.Drawing.Size(109, 21)
        Me.PicCheckDate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicCheckDate.TabIndex = 43
        Me.PicCheckDate.TabStop = False
        '
        'PicFoodItemNumber
        '
        Me.PicFoodItemNumber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicFoodItemNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFoodItemNumber.Location = New System.Drawing.Point(314, 83)
        Me.PicFoodItemNumber.Name = "PicFoodItemNumber"
        Me.PicFoodItemNumber.Size = New System.Drawing.Size(89, 21)
        Me.PicFoodItemNumber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicFoodItemNumber.TabIndex = 44
        Me.PicFoodItemNumber.TabStop = False
        '
        'txtFooditemId
        '
        Me.txtFooditemId.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFooditemId.Location = New System.Drawing.Point(108, 123)
        Me.txtFooditemId.Name = "txtFooditemId"
        Me.txtFooditemId.Size = New System.Drawing.Size(200, 38)
        Me.txtFooditemId.TabIndex = 1
        Me.txtFooditemId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Food Item Number:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.cmdselect)
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 417)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(601, 59)
        Me.Panel3.TabIndex = 46
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.PicFoodItemNumber)
        Me.Panel6.Controls.Add(Me.PicCheckDate)
        Me.Panel6.Controls.Add(Me.txtDataSize)
        Me.Panel6.Controls.Add(Me.txtData)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.pbImage)
        Me.Panel6.Location = New System.Drawing.Point(214, 18)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(48, 29)
        Me.Panel6.TabIndex = 45
        Me.Panel6.Visible = False
        '
        'cmdselect
        '
        Me.cmdselect.AutoSize = True
        Me.cmdselect.Highlight = True
        Me.cmdselect.Location = New System.Drawing.Point(444, 6)
        Me.cmdselect.Name = "cmdselect"
        Me.cmdselect.Size = New System.Drawing.Size(143, 46)
        Me.cmdselect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdselect.TabIndex = 57
        Me.cmdselect.Text = "&Process"
        Me.cmdselect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(16, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 58
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Last Day To Use"
        '
        'txtserial
        '
        Me.txtserial.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtserial.Location = New System.Drawing.Point(108, 173)
        Me.txtserial.Name = "txtserial"
        Me.txtserial.Size = New System.Drawing.Size(200, 38)
        Me.txtserial.TabIndex = 3
        Me.txtserial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Serial Number:"
        '
        'DateLastDay
        '
        Me.DateLastDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLastDay.Location = New System.Drawing.Point(108, 76)
        Me.DateLastDay.Mask = "00/00/00"
        Me.DateLastDay.Name = "DateLastDay"
        Me.DateLastDay.Size = New System.Drawing.Size(200, 38)
        Me.DateLastDay.TabIndex = 0
        Me.DateLastDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.panelopos)
        Me.Panel4.Controls.Add(Me.cmdStart)
        Me.Panel4.Controls.Add(Me.DateLastDay)
        Me.Panel4.Controls.Add(Me.txtserial)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txtFooditemId)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Location = New System.Drawing.Point(0, 61)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(587, 352)
        Me.Panel4.TabIndex = 55
        '
        'cmdStart
        '
        Me.cmdStart.AutoSize = True
        Me.cmdStart.Highlight = True
        Me.cmdStart.Location = New System.Drawing.Point(108, 226)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(200, 46)
        Me.cmdStart.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdStart.TabIndex = 58
        Me.cmdStart.Text = "&Start Scanner"
        Me.cmdStart.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.virtualKeyboard1)
        Me.Panel5.Location = New System.Drawing.Point(314, 33)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(266, 309)
        Me.Panel5.TabIndex = 54
        Me.Panel5.Visible = False
        '
        'virtualKeyboard1
        '
        Me.virtualKeyboard1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VirtualKeyboardColorTable1.BackgroundColor = System.Drawing.Color.Black
        VirtualKeyboardColorTable1.DarkKeysColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer))
        VirtualKeyboardColorTable1.DownKeysColor = System.Drawing.Color.White
        VirtualKeyboardColorTable1.DownTextColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        VirtualKeyboardColorTable1.KeysColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(55, Byte), Integer))
        VirtualKeyboardColorTable1.LightKeysColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(76, Byte), Integer))
        VirtualKeyboardColorTable1.PressedKeysColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(81, Byte), Integer))
        VirtualKeyboardColorTable1.TextColor = System.Drawing.Color.White
        VirtualKeyboardColorTable1.ToggleTextColor = System.Drawing.Color.Green
        VirtualKeyboardColorTable1.TopBarTextColor = System.Drawing.Color.White
        Me.virtualKeyboard1.ColorTable = VirtualKeyboardColorTable1
        Me.virtualKeyboard1.IsTopBarVisible = False
        Me.virtualKeyboard1.Location = New System.Drawing.Point(3, 3)
        Me.virtualKeyboard1.Name = "virtualKeyboard1"
        FlatStyleRenderer1.ColorTable = VirtualKeyboardColorTable1
        FlatStyleRenderer1.ForceAntiAlias = False
        Me.virtualKeyboard1.Renderer = FlatStyleRenderer1
        Me.virtualKeyboard1.Size = New System.Drawing.Size(267, 303)
        Me.virtualKeyboard1.TabIndex = 55
        Me.virtualKeyboard1.Text = "virtualKeyboard1"
        '
        'TimerOPOS
        '
        Me.TimerOPOS.Interval = 6000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(601, 93)
        Me.Panel1.TabIndex = 56
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(351, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "WIC Check Processing"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'panelopos
        '
        Me.panelopos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.panelopos.Appearance.Options.UseBackColor = True
        Me.panelopos.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.panelopos.AppearanceCaption.Options.UseFont = True
        Me.panelopos.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.panelopos.AppearanceDescription.Options.UseFont = True
        Me.panelopos.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.panelopos.Caption = "Insert Check"
        Me.panelopos.Description = "Insert Check Into Printer ..."
        Me.panelopos.Location = New System.Drawing.Point(221, 119)
        Me.panelopos.LookAndFeel.SkinName = "Metropolis"
        Me.panelopos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panelopos.Name = "panelopos"
        Me.panelopos.Size = New System.Drawing.Size(280, 95)
        Me.panelopos.TabIndex = 59
        Me.panelopos.Text = "Insert Check"
        '
        'frmWic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(601, 476)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWic"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCheckDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFoodItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbImage As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtData As System.Windows.Forms.TextBox
    Friend WithEvents txtDataSize As System.Windows.Forms.TextBox
    Friend WithEvents PicCheckDate As System.Windows.Forms.PictureBox
    Friend WithEvents PicFoodItemNumber As System.Windows.Forms.PictureBox
    Friend WithEvents txtFooditemId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents DateLastDay As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtserial As System.Windows.Forms.TextBox
    Friend WithEvents TimerOPOS As System.Windows.Forms.Timer
    Private WithEvents virtualKeyboard1 As DevComponents.DotNetBar.Keyboard.KeyboardControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel

    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdselect As MetroFramework.Controls.MetroButton
    Public WithEvents cmdStart As MetroFramework.Controls.MetroButton
    Friend WithEvents panelopos As DevExpress.XtraWaitForm.ProgressPanel
End Class
