<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCreditCardMercury
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.override = New System.Windows.Forms.CheckBox()
        Me.transactionType = New System.Windows.Forms.ComboBox()
        Me.Status = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.grpmanual = New System.Windows.Forms.GroupBox()
        Me.cmdcashback1 = New MetroFramework.Controls.MetroButton()
        Me.cmdPhoneAuth = New MetroFramework.Controls.MetroButton()
        Me.Button1 = New MetroFramework.Controls.MetroButton()
        Me.Command1 = New MetroFramework.Controls.MetroButton()
        Me.Button3 = New MetroFramework.Controls.MetroButton()
        Me.expiration = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.account = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.txtTicket = New System.Windows.Forms.TextBox()
        Me.grpswiped = New System.Windows.Forms.GroupBox()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdCashBack = New MetroFramework.Controls.MetroButton()
        Me.cmdManualTran = New MetroFramework.Controls.MetroButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.grpmanual.SuspendLayout()
        Me.grpswiped.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'override
        '
        Me.override.BackColor = System.Drawing.SystemColors.Control
        Me.override.Cursor = System.Windows.Forms.Cursors.Default
        Me.override.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.override.ForeColor = System.Drawing.SystemColors.ControlText
        Me.override.Location = New System.Drawing.Point(17, 43)
        Me.override.Name = "override"
        Me.override.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.override.Size = New System.Drawing.Size(113, 19)
        Me.override.TabIndex = 9
        Me.override.Text = "Override Dup"
        Me.override.UseVisualStyleBackColor = False
        '
        'transactionType
        '
        Me.transactionType.BackColor = System.Drawing.SystemColors.Window
        Me.transactionType.Cursor = System.Windows.Forms.Cursors.Default
        Me.transactionType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transactionType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.transactionType.Items.AddRange(New Object() {"sale", "return", "voidSale", "voice", "preauth", "preauthcapture", "adjust", "Balance"})
        Me.transactionType.Location = New System.Drawing.Point(16, 97)
        Me.transactionType.Name = "transactionType"
        Me.transactionType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.transactionType.Size = New System.Drawing.Size(156, 26)
        Me.transactionType.TabIndex = 6
        Me.transactionType.Text = "sale"
        '
        'Status
        '
        Me.Status.BackColor = System.Drawing.SystemColors.Control
        Me.Status.Cursor = System.Windows.Forms.Cursors.Default
        Me.Status.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Status.Location = New System.Drawing.Point(11, 16)
        Me.Status.Name = "Status"
        Me.Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Status.Size = New System.Drawing.Size(547, 91)
        Me.Status.TabIndex = 5
        Me.Status.Text = "Swipe the Card"
        Me.Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(16, 68)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(325, 19)
        Me.TextBox1.TabIndex = 11
        '
        'grpmanual
        '
        Me.grpmanual.BackColor = System.Drawing.Color.White
        Me.grpmanual.Controls.Add(Me.cmdcashback1)
        Me.grpmanual.Controls.Add(Me.cmdPhoneAuth)
        Me.grpmanual.Controls.Add(Me.Button1)
        Me.grpmanual.Controls.Add(Me.Command1)
        Me.grpmanual.Controls.Add(Me.Button3)
        Me.grpmanual.Controls.Add(Me.expiration)
        Me.grpmanual.Controls.Add(Me.account)
        Me.grpmanual.Controls.Add(Me.Label4)
        Me.grpmanual.Controls.Add(Me.Label5)
        Me.grpmanual.Controls.Add(Me.Label1)
        Me.grpmanual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpmanual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpmanual.Location = New System.Drawing.Point(0, 0)
        Me.grpmanual.Name = "grpmanual"
        Me.grpmanual.Size = New System.Drawing.Size(575, 327)
        Me.grpmanual.TabIndex = 12
        Me.grpmanual.TabStop = False
        Me.grpmanual.Visible = False
        '
        'cmdcashback1
        '
        Me.cmdcashback1.AutoSize = True
        Me.cmdcashback1.Highlight = True
        Me.cmdcashback1.Location = New System.Drawing.Point(412, 178)
        Me.cmdcashback1.Name = "cmdcashback1"
        Me.cmdcashback1.Size = New System.Drawing.Size(128, 46)
        Me.cmdcashback1.Style = MetroFramework.MetroColorStyle.Green
        Me.cmdcashback1.TabIndex = 25
        Me.cmdcashback1.Text = "&Cash Back"
        Me.cmdcashback1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdPhoneAuth
        '
        Me.cmdPhoneAuth.AutoSize = True
        Me.cmdPhoneAuth.Highlight = True
        Me.cmdPhoneAuth.Location = New System.Drawing.Point(8, 258)
        Me.cmdPhoneAuth.Name = "cmdPhoneAuth"
        Me.cmdPhoneAuth.Size = New System.Drawing.Size(113, 46)
        Me.cmdPhoneAuth.Style = MetroFramework.MetroColorStyle.Brown
        Me.cmdPhoneAuth.TabIndex = 24
        Me.cmdPhoneAuth.Text = "&Phone Auth"
        Me.cmdPhoneAuth.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Highlight = True
        Me.Button1.Location = New System.Drawing.Point(127, 258)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 46)
        Me.Button1.Style = MetroFramework.MetroColorStyle.Magenta
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "&Swiped Transaction"
        Me.Button1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Command1
        '
        Me.Command1.AutoSize = True
        Me.Command1.Highlight = True
        Me.Command1.Location = New System.Drawing.Point(267, 258)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(134, 46)
        Me.Command1.Style = MetroFramework.MetroColorStyle.Blue
        Me.Command1.TabIndex = 22
        Me.Command1.Text = "&Process Transaction"
        Me.Command1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Highlight = True
        Me.Button3.Location = New System.Drawing.Point(406, 258)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 46)
        Me.Button3.Style = MetroFramework.MetroColorStyle.Red
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "&Cancel"
        Me.Button3.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'expiration
        '
        Me.expiration.AutoSelectAll = True
        Me.expiration.BackColor = System.Drawing.Color.White
        Me.expiration.Border.BorderBottomWidth = 2
        Me.expiration.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.expiration.Border.BorderLeftWidth = 2
        Me.expiration.Border.BorderRightWidth = 2
        Me.expiration.Border.BorderTopWidth = 2
        Me.expiration.Border.Class = "TextBoxBorder"
        Me.expiration.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.expiration.FocusHighlightEnabled = True
        Me.expiration.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.expiration.ForeColor = System.Drawing.Color.Black
        Me.expiration.Location = New System.Drawing.Point(140, 193)
        Me.expiration.Name = "expiration"
        Me.expiration.Size = New System.Drawing.Size(148, 31)
        Me.expiration.TabIndex = 20
        '
        'account
        '
        Me.account.AutoSelectAll = True
        Me.account.BackColor = System.Drawing.Color.White
        Me.account.Border.BorderBottomWidth = 2
        Me.account.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.account.Border.BorderLeftWidth = 2
        Me.account.Border.BorderRightWidth = 2
        Me.account.Border.BorderTopWidth = 2
        Me.account.Border.Class = "TextBoxBorder"
        Me.account.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.account.FocusHighlightEnabled = True
        Me.account.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.account.ForeColor = System.Drawing.Color.Black
        Me.account.Location = New System.Drawing.Point(140, 145)
        Me.account.Name = "account"
        Me.account.Size = New System.Drawing.Size(400, 31)
        Me.account.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(11, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(123, 21)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "account"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(11, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(123, 21)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "expiration"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(545, 111)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Type Card Information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(223, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(118, 21)
        Me.CheckBox1.TabIndex = 17
        Me.CheckBox1.Text = "Override Dup"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(14, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(121, 25)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Transaction Type"
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(178, 91)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(97, 32)
        Me.txtAmount.TabIndex = 13
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTicket
        '
        Me.txtTicket.AcceptsReturn = True
        Me.txtTicket.BackColor = System.Drawing.Color.White
        Me.txtTicket.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTicket.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTicket.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTicket.Location = New System.Drawing.Point(136, 43)
        Me.txtTicket.MaxLength = 0
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTicket.Size = New System.Drawing.Size(81, 19)
        Me.txtTicket.TabIndex = 15
        '
        'grpswiped
        '
        Me.grpswiped.BackColor = System.Drawing.Color.White
        Me.grpswiped.Controls.Add(Me.cmdCancel)
        Me.grpswiped.Controls.Add(Me.cmdCashBack)
        Me.grpswiped.Controls.Add(Me.cmdManualTran)
        Me.grpswiped.Controls.Add(Me.Status)
        Me.grpswiped.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpswiped.Location = New System.Drawing.Point(0, 0)
        Me.grpswiped.Name = "grpswiped"
        Me.grpswiped.Size = New System.Drawing.Size(575, 327)
        Me.grpswiped.TabIndex = 16
        Me.grpswiped.TabStop = False
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(378, 135)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(180, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdCashBack
        '
        Me.cmdCashBack.AutoSize = True
        Me.cmdCashBack.Highlight = True
        Me.cmdCashBack.Location = New System.Drawing.Point(192, 135)
        Me.cmdCashBack.Name = "cmdCashBack"
        Me.cmdCashBack.Size = New System.Drawing.Size(180, 46)
        Me.cmdCashBack.Style = MetroFramework.MetroColorStyle.Green
        Me.cmdCashBack.TabIndex = 17
        Me.cmdCashBack.Text = "Cash &Back"
        Me.cmdCashBack.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdManualTran
        '
        Me.cmdManualTran.AutoSize = True
        Me.cmdManualTran.Highlight = True
        Me.cmdManualTran.Location = New System.Drawing.Point(6, 135)
        Me.cmdManualTran.Name = "cmdManualTran"
        Me.cmdManualTran.Size = New System.Drawing.Size(180, 46)
        Me.cmdManualTran.Style = MetroFramework.MetroColorStyle.Magenta
        Me.cmdManualTran.TabIndex = 16
        Me.cmdManualTran.Text = "&Manual Transaction"
        Me.cmdManualTran.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTicket)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.override)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.transactionType)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(93, 318)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(71, 14)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(575, 351)
        Me.C1DockingTab1.TabIndex = 21
        Me.C1DockingTab1.VisualStyleBase = CType(11, C1.Win.C1Command.VisualStyle)
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.grpswiped)
        Me.C1DockingTabPage1.Controls.Add(Me.GroupBox1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(575, 327)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Swipe"
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.grpmanual)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(575, 327)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Manual Entry"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(575, 93)
        Me.Panel4.TabIndex = 22
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(356, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Electronic Processing..."
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'frmCreditCardMercury
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel4)
        Me.KeyPreview = True
        Me.Name = "frmCreditCardMercury"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpmanual.ResumeLayout(False)
        Me.grpmanual.PerformLayout()
        Me.grpswiped.ResumeLayout(False)
        Me.grpswiped.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents override As System.Windows.Forms.CheckBox
    Public WithEvents transactionType As System.Windows.Forms.ComboBox
    Public WithEvents Status As System.Windows.Forms.Label
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents grpmanual As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtAmount As System.Windows.Forms.TextBox
    Public WithEvents txtTicket As System.Windows.Forms.TextBox
    Friend WithEvents grpswiped As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdCashBack As MetroFramework.Controls.MetroButton
    Public WithEvents cmdManualTran As MetroFramework.Controls.MetroButton
    Friend WithEvents expiration As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents account As DevComponents.DotNetBar.Controls.TextBoxX
    Public WithEvents cmdcashback1 As MetroFramework.Controls.MetroButton
    Public WithEvents cmdPhoneAuth As MetroFramework.Controls.MetroButton
    Public WithEvents Button1 As MetroFramework.Controls.MetroButton
    Public WithEvents Command1 As MetroFramework.Controls.MetroButton
    Public WithEvents Button3 As MetroFramework.Controls.MetroButton
End Class
