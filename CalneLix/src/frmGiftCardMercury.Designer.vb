<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiftCardMercury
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
        Me.txtTicket = New System.Windows.Forms.TextBox()
        Me.override = New System.Windows.Forms.CheckBox()
        Me.Status = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.account = New System.Windows.Forms.TextBox()
        Me.expiration = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.transactionType = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdManualTran = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Button1 = New MetroFramework.Controls.MetroButton()
        Me.Command1 = New MetroFramework.Controls.MetroButton()
        Me.Button3 = New MetroFramework.Controls.MetroButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTicket
        '
        Me.txtTicket.AcceptsReturn = True
        Me.txtTicket.BackColor = System.Drawing.Color.White
        Me.txtTicket.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTicket.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTicket.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTicket.Location = New System.Drawing.Point(60, 57)
        Me.txtTicket.MaxLength = 0
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTicket.Size = New System.Drawing.Size(46, 19)
        Me.txtTicket.TabIndex = 24
        '
        'override
        '
        Me.override.BackColor = System.Drawing.SystemColors.Control
        Me.override.Cursor = System.Windows.Forms.Cursors.Default
        Me.override.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.override.ForeColor = System.Drawing.SystemColors.ControlText
        Me.override.Location = New System.Drawing.Point(3, 37)
        Me.override.Name = "override"
        Me.override.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.override.Size = New System.Drawing.Size(156, 21)
        Me.override.TabIndex = 19
        Me.override.Text = "Override Dup"
        Me.override.UseVisualStyleBackColor = False
        '
        'Status
        '
        Me.Status.BackColor = System.Drawing.SystemColors.Control
        Me.Status.Cursor = System.Windows.Forms.Cursors.Default
        Me.Status.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Status.Location = New System.Drawing.Point(14, 2)
        Me.Status.Name = "Status"
        Me.Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Status.Size = New System.Drawing.Size(547, 115)
        Me.Status.TabIndex = 5
        Me.Status.Text = "Swipe the Card"
        Me.Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(3, 118)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(156, 32)
        Me.txtAmount.TabIndex = 23
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(3, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(156, 26)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "Override Dup"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'account
        '
        Me.account.AcceptsReturn = True
        Me.account.BackColor = System.Drawing.SystemColors.Window
        Me.account.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.account.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.account.ForeColor = System.Drawing.SystemColors.WindowText
        Me.account.Location = New System.Drawing.Point(152, 9)
        Me.account.MaxLength = 0
        Me.account.Name = "account"
        Me.account.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.account.Size = New System.Drawing.Size(401, 32)
        Me.account.TabIndex = 9
        '
        'expiration
        '
        Me.expiration.AcceptsReturn = True
        Me.expiration.BackColor = System.Drawing.SystemColors.Window
        Me.expiration.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.expiration.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.expiration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.expiration.Location = New System.Drawing.Point(3, 80)
        Me.expiration.MaxLength = 0
        Me.expiration.Name = "expiration"
        Me.expiration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.expiration.Size = New System.Drawing.Size(153, 32)
        Me.expiration.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(23, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(123, 24)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "account"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(3, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(131, 33)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "expiration"
        '
        'transactionType
        '
        Me.transactionType.BackColor = System.Drawing.SystemColors.Window
        Me.transactionType.Cursor = System.Windows.Forms.Cursors.Default
        Me.transactionType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transactionType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.transactionType.Location = New System.Drawing.Point(3, 50)
        Me.transactionType.Name = "transactionType"
        Me.transactionType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.transactionType.Size = New System.Drawing.Size(51, 26)
        Me.transactionType.TabIndex = 18
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(478, 84)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(76, 30)
        Me.CheckBox2.TabIndex = 16
        Me.CheckBox2.Text = "Reload"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.expiration)
        Me.Panel1.Controls.Add(Me.txtTicket)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.override)
        Me.Panel1.Controls.Add(Me.transactionType)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(31, 308)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 65)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(573, 93)
        Me.Panel4.TabIndex = 28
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
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 213)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(573, 143)
        Me.C1DockingTab1.TabIndex = 29
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.cmdCancel)
        Me.C1DockingTabPage1.Controls.Add(Me.cmdManualTran)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(571, 118)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Swipe"
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(368, 18)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(180, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdManualTran
        '
        Me.cmdManualTran.AutoSize = True
        Me.cmdManualTran.Highlight = True
        Me.cmdManualTran.Location = New System.Drawing.Point(19, 18)
        Me.cmdManualTran.Name = "cmdManualTran"
        Me.cmdManualTran.Size = New System.Drawing.Size(180, 46)
        Me.cmdManualTran.Style = MetroFramework.MetroColorStyle.Pink
        Me.cmdManualTran.TabIndex = 19
        Me.cmdManualTran.Text = "&Manual Transaction"
        Me.cmdManualTran.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.Button1)
        Me.C1DockingTabPage2.Controls.Add(Me.Command1)
        Me.C1DockingTabPage2.Controls.Add(Me.Button3)
        Me.C1DockingTabPage2.Controls.Add(Me.account)
        Me.C1DockingTabPage2.Controls.Add(Me.Label4)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(571, 118)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Manual"
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Highlight = True
        Me.Button1.Location = New System.Drawing.Point(30, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 46)
        Me.Button1.Style = MetroFramework.MetroColorStyle.Pink
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "&Swiped Transaction"
        Me.Button1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Command1
        '
        Me.Command1.AutoSize = True
        Me.Command1.Highlight = True
        Me.Command1.Location = New System.Drawing.Point(214, 56)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(134, 46)
        Me.Command1.Style = MetroFramework.MetroColorStyle.Silver
        Me.Command1.TabIndex = 25
        Me.Command1.Text = "&Process Transaction"
        Me.Command1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Highlight = True
        Me.Button3.Location = New System.Drawing.Point(419, 56)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 46)
        Me.Button3.Style = MetroFramework.MetroColorStyle.Purple
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "&Cancel"
        Me.Button3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.Status)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(573, 120)
        Me.Panel2.TabIndex = 30
        '
        'frmGiftCardMercury
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(573, 356)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "frmGiftCardMercury"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.C1DockingTabPage1.PerformLayout()
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.C1DockingTabPage2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents txtTicket As System.Windows.Forms.TextBox
    Public WithEvents override As System.Windows.Forms.CheckBox
    Public WithEvents Status As System.Windows.Forms.Label
    Public WithEvents txtAmount As System.Windows.Forms.TextBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents account As System.Windows.Forms.TextBox
    Public WithEvents expiration As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents transactionType As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdManualTran As MetroFramework.Controls.MetroButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents Button1 As MetroFramework.Controls.MetroButton
    Public WithEvents Command1 As MetroFramework.Controls.MetroButton
    Public WithEvents Button3 As MetroFramework.Controls.MetroButton
End Class
