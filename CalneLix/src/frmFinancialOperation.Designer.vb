<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinancialOperation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinancialOperation))
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.btn00 = New DevComponents.DotNetBar.ButtonX()
        Me.btn7 = New DevComponents.DotNetBar.ButtonX()
        Me.btn4 = New DevComponents.DotNetBar.ButtonX()
        Me.btn1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClear = New DevComponents.DotNetBar.ButtonX()
        Me.btn0 = New DevComponents.DotNetBar.ButtonX()
        Me.btn8 = New DevComponents.DotNetBar.ButtonX()
        Me.btn5 = New DevComponents.DotNetBar.ButtonX()
        Me.btn2 = New DevComponents.DotNetBar.ButtonX()
        Me.btn9 = New DevComponents.DotNetBar.ButtonX()
        Me.btn6 = New DevComponents.DotNetBar.ButtonX()
        Me.btn3 = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdPaidOut = New MetroFramework.Controls.MetroButton()
        Me.cmdPaidIn = New MetroFramework.Controls.MetroButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdSafeLoan = New MetroFramework.Controls.MetroButton()
        Me.cmdSafeDrop = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelCash = New System.Windows.Forms.Panel()
        Me.cmdCash = New DevComponents.DotNetBar.ButtonX()
        Me.PanelCredit = New System.Windows.Forms.Panel()
        Me.cmdCreditCard = New DevComponents.DotNetBar.ButtonX()
        Me.PanelCheck = New System.Windows.Forms.Panel()
        Me.cmdCheck = New DevComponents.DotNetBar.ButtonX()
        Me.txtComment = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdExit = New MetroFramework.Controls.MetroButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.PanelCash.SuspendLayout()
        Me.PanelCredit.SuspendLayout()
        Me.PanelCheck.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.Location = New System.Drawing.Point(3, 3)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(324, 62)
        Me.txtAmount.TabIndex = 118
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn00
        '
        Me.btn00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn00.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn00.Location = New System.Drawing.Point(113, 285)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(104, 64)
        Me.btn00.TabIndex = 143
        Me.btn00.Text = "00"
        Me.btn00.TextColor = System.Drawing.Color.White
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn7.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(3, 81)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(104, 64)
        Me.btn7.TabIndex = 142
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(3, 149)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 64)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn4.TabIndex = 132
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(3, 217)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 64)
        Me.btn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btn1.TabIndex = 133
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(223, 285)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(104, 64)
        Me.cmdClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClear.TabIndex = 141
        Me.cmdClear.Text = "CLR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn0.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(3, 285)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(104, 64)
        Me.btn0.TabIndex = 134
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn8.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(113, 81)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 64)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn8.TabIndex = 135
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn5.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(113, 149)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 64)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn5.TabIndex = 136
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(113, 217)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 64)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn2.TabIndex = 137
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn9.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(223, 81)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(104, 64)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn9.TabIndex = 138
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn6.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(223, 149)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(104, 64)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn6.TabIndex = 139
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(223, 217)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 64)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn3.TabIndex = 140
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(645, 404)
        Me.C1DockingTab1.TabIndex = 144
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Black
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage1.Controls.Add(Me.GroupControl2)
        Me.C1DockingTabPage1.Controls.Add(Me.GroupControl1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(643, 379)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Main"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmdCancel)
        Me.GroupControl2.Controls.Add(Me.cmdPaidOut)
        Me.GroupControl2.Controls.Add(Me.cmdPaidIn)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 181)
        Me.GroupControl2.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(629, 183)
        Me.GroupControl2.TabIndex = 108
        Me.GroupControl2.Text = "Transfers"
        '
        'cmdPaidOut
        '
        Me.cmdPaidOut.AutoSize = True
        Me.cmdPaidOut.Highlight = True
        Me.cmdPaidOut.Location = New System.Drawing.Point(167, 102)
        Me.cmdPaidOut.Name = "cmdPaidOut"
        Me.cmdPaidOut.Size = New System.Drawing.Size(230, 46)
        Me.cmdPaidOut.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdPaidOut.TabIndex = 106
        Me.cmdPaidOut.Text = "Paid &Out"
        Me.cmdPaidOut.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdPaidIn
        '
        Me.cmdPaidIn.AutoSize = True
        Me.cmdPaidIn.Highlight = True
        Me.cmdPaidIn.Location = New System.Drawing.Point(167, 35)
        Me.cmdPaidIn.Name = "cmdPaidIn"
        Me.cmdPaidIn.Size = New System.Drawing.Size(230, 46)
        Me.cmdPaidIn.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdPaidIn.TabIndex = 105
        Me.cmdPaidIn.Text = "&Paid In"
        Me.cmdPaidIn.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmdSafeLoan)
        Me.GroupControl1.Controls.Add(Me.cmdSafeDrop)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(637, 165)
        Me.GroupControl1.TabIndex = 107
        Me.GroupControl1.Text = "Safe"
        '
        'cmdSafeLoan
        '
        Me.cmdSafeLoan.AutoSize = True
        Me.cmdSafeLoan.Highlight = True
        Me.cmdSafeLoan.Location = New System.Drawing.Point(167, 99)
        Me.cmdSafeLoan.Name = "cmdSafeLoan"
        Me.cmdSafeLoan.Size = New System.Drawing.Size(230, 46)
        Me.cmdSafeLoan.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSafeLoan.TabIndex = 103
        Me.cmdSafeLoan.Text = "Safe &Loan"
        Me.cmdSafeLoan.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSafeDrop
        '
        Me.cmdSafeDrop.AutoSize = True
        Me.cmdSafeDrop.Highlight = True
        Me.cmdSafeDrop.Location = New System.Drawing.Point(167, 35)
        Me.cmdSafeDrop.Name = "cmdSafeDrop"
        Me.cmdSafeDrop.Size = New System.Drawing.Size(230, 46)
        Me.cmdSafeDrop.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSafeDrop.TabIndex = 102
        Me.cmdSafeDrop.Text = "&Safe Drop"
        Me.cmdSafeDrop.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage2.Controls.Add(Me.FlowLayoutPanel1)
        Me.C1DockingTabPage2.Controls.Add(Me.txtAmount)
        Me.C1DockingTabPage2.Controls.Add(Me.btn00)
        Me.C1DockingTabPage2.Controls.Add(Me.btn7)
        Me.C1DockingTabPage2.Controls.Add(Me.btn3)
        Me.C1DockingTabPage2.Controls.Add(Me.btn4)
        Me.C1DockingTabPage2.Controls.Add(Me.btn6)
        Me.C1DockingTabPage2.Controls.Add(Me.btn1)
        Me.C1DockingTabPage2.Controls.Add(Me.btn9)
        Me.C1DockingTabPage2.Controls.Add(Me.cmdClear)
        Me.C1DockingTabPage2.Controls.Add(Me.btn2)
        Me.C1DockingTabPage2.Controls.Add(Me.btn0)
        Me.C1DockingTabPage2.Controls.Add(Me.btn5)
        Me.C1DockingTabPage2.Controls.Add(Me.btn8)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(643, 379)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Payment"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCash)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCredit)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCheck)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtComment)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdExit)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(346, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(280, 346)
        Me.FlowLayoutPanel1.TabIndex = 144
        '
        'PanelCash
        '
        Me.PanelCash.BackColor = System.Drawing.Color.Transparent
        Me.PanelCash.Controls.Add(Me.cmdCash)
        Me.PanelCash.Location = New System.Drawing.Point(3, 13)
        Me.PanelCash.Name = "PanelCash"
        Me.PanelCash.Size = New System.Drawing.Size(264, 52)
        Me.PanelCash.TabIndex = 0
        '
        'cmdCash
        '
        Me.cmdCash.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCash.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCash.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCash.Location = New System.Drawing.Point(0, 0)
        Me.cmdCash.Name = "cmdCash"
        Me.cmdCash.Size = New System.Drawing.Size(264, 52)
        Me.cmdCash.TabIndex = 25
        Me.cmdCash.Text = "CASH"
        Me.cmdCash.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCash.TextColor = System.Drawing.Color.White
        '
        'PanelCredit
        '
        Me.PanelCredit.BackColor = System.Drawing.Color.Transparent
        Me.PanelCredit.Controls.Add(Me.cmdCreditCard)
        Me.PanelCredit.Location = New System.Drawing.Point(3, 71)
        Me.PanelCredit.Name = "PanelCredit"
        Me.PanelCredit.Size = New System.Drawing.Size(264, 52)
        Me.PanelCredit.TabIndex = 1
        '
        'cmdCreditCard
        '
        Me.cmdCreditCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCreditCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCreditCard.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCreditCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCreditCard.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCreditCard.Location = New System.Drawing.Point(0, 0)
        Me.cmdCreditCard.Name = "cmdCreditCard"
        Me.cmdCreditCard.Size = New System.Drawing.Size(264, 52)
        Me.cmdCreditCard.TabIndex = 25
        Me.cmdCreditCard.Text = "CREDIT CARD"
        Me.cmdCreditCard.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCreditCard.TextColor = System.Drawing.Color.White
        '
        'PanelCheck
        '
        Me.PanelCheck.BackColor = System.Drawing.Color.Transparent
        Me.PanelCheck.Controls.Add(Me.cmdCheck)
        Me.PanelCheck.Location = New System.Drawing.Point(3, 129)
        Me.PanelCheck.Name = "PanelCheck"
        Me.PanelCheck.Size = New System.Drawing.Size(264, 52)
        Me.PanelCheck.TabIndex = 2
        '
        'cmdCheck
        '
        Me.cmdCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCheck.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCheck.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCheck.Location = New System.Drawing.Point(0, 0)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(264, 52)
        Me.cmdCheck.TabIndex = 25
        Me.cmdCheck.Text = "CHECK"
        Me.cmdCheck.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCheck.TextColor = System.Drawing.Color.White
        '
        'txtComment
        '
        Me.txtComment.AutoSelectAll = True
        Me.txtComment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComment.Border.BorderBottomWidth = 2
        Me.txtComment.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtComment.Border.BorderLeftWidth = 2
        Me.txtComment.Border.BorderRightWidth = 2
        Me.txtComment.Border.BorderTopWidth = 2
        Me.txtComment.Border.Class = "TextBoxBorder"
        Me.txtComment.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtComment.FocusHighlightEnabled = True
        Me.txtComment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtComment.ForeColor = System.Drawing.Color.Black
        Me.txtComment.Location = New System.Drawing.Point(3, 187)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(264, 88)
        Me.txtComment.TabIndex = 5
        '
        'cmdExit
        '
        Me.cmdExit.AutoSize = True
        Me.cmdExit.Highlight = True
        Me.cmdExit.Location = New System.Drawing.Point(3, 281)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(264, 46)
        Me.cmdExit.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "&Exit"
        Me.cmdExit.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(645, 93)
        Me.Panel4.TabIndex = 145
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(310, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Financial Operation"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(481, 102)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 107
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmFinancialOperation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(645, 497)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmFinancialOperation"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.C1DockingTabPage2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.PanelCash.ResumeLayout(False)
        Me.PanelCredit.ResumeLayout(False)
        Me.PanelCheck.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Public WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents btn00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelCash As System.Windows.Forms.Panel
    Friend WithEvents cmdCash As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelCredit As System.Windows.Forms.Panel
    Friend WithEvents cmdCreditCard As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelCheck As System.Windows.Forms.Panel
    Friend WithEvents cmdCheck As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtComment As DevComponents.DotNetBar.Controls.TextBoxX
    Public WithEvents cmdExit As MetroFramework.Controls.MetroButton
    Public WithEvents cmdPaidOut As MetroFramework.Controls.MetroButton
    Public WithEvents cmdPaidIn As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSafeLoan As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSafeDrop As MetroFramework.Controls.MetroButton
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
End Class
