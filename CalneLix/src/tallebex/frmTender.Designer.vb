Namespace tallebex
Partial Class frmTender
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTender))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabTender = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdclose = New DevComponents.DotNetBar.ButtonX()
        Me.cmd100 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd50 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd20 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd10 = New DevComponents.DotNetBar.ButtonX()
        Me.cmd5 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdIncreased = New DevComponents.DotNetBar.ButtonX()
        Me.btn0 = New DevComponents.DotNetBar.ButtonX()
        Me.btn00 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClear = New DevComponents.DotNetBar.ButtonX()
        Me.btn7 = New DevComponents.DotNetBar.ButtonX()
        Me.btn4 = New DevComponents.DotNetBar.ButtonX()
        Me.btn1 = New DevComponents.DotNetBar.ButtonX()
        Me.btn8 = New DevComponents.DotNetBar.ButtonX()
        Me.btn5 = New DevComponents.DotNetBar.ButtonX()
        Me.btn2 = New DevComponents.DotNetBar.ButtonX()
        Me.btn9 = New DevComponents.DotNetBar.ButtonX()
        Me.btn6 = New DevComponents.DotNetBar.ButtonX()
        Me.btn3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtAmount = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFoodStampTotal = New System.Windows.Forms.Label()
        Me.txtTenderedAmount = New System.Windows.Forms.Label()
        Me.txtRemaining = New System.Windows.Forms.Label()
        Me.txtInvoiceTotal = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelCash = New System.Windows.Forms.Panel()
        Me.txtCash = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdCash = New DevComponents.DotNetBar.ButtonX()
        Me.PanelCredit = New System.Windows.Forms.Panel()
        Me.txtCredit = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdCreditCard = New DevComponents.DotNetBar.ButtonX()
        Me.PanelCheck = New System.Windows.Forms.Panel()
        Me.txtCheck = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdCheck = New DevComponents.DotNetBar.ButtonX()
        Me.PanelDebit = New System.Windows.Forms.Panel()
        Me.txtDebit = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdDebit = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEBTFood = New System.Windows.Forms.Panel()
        Me.txtFoodStamp = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdFoodStamp = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEBTCash = New System.Windows.Forms.Panel()
        Me.txtEBTCash = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdEBTCash = New DevComponents.DotNetBar.ButtonX()
        Me.PanelGiftCard = New System.Windows.Forms.Panel()
        Me.txtGiftCard = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdGiftCard = New DevComponents.DotNetBar.ButtonX()
        Me.PanelHouseAccount = New System.Windows.Forms.Panel()
        Me.txtHouseAccount = New C1.Win.C1Input.C1NumericEdit()
        Me.cmdHouseAccount = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C1DockingTabChange = New C1.Win.C1Command.C1DockingTabPage()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.panelopos = New System.Windows.Forms.Panel()
        Me.lblOrder = New System.Windows.Forms.TextBox()
        Me.cmdOK = New DevComponents.DotNetBar.ButtonX()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.cmdPrintLast = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdprintreceipt13 = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdPackingList = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdKitchen1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdSlip = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdKitchen3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdCheckEndorse = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdPrintCheck = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdShippingLabel = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.cmdDrawer = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdPDF = New DevExpress.XtraNavBar.NavBarItem()
        Me.CmdExcel = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdWord = New DevExpress.XtraNavBar.NavBarItem()
        Me.txtDiscount = New C1.Win.C1Input.C1NumericEdit()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.C1Report1 = New C1.C1Report.C1Report()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TimerOPOS = New System.Windows.Forms.Timer(Me.components)
        Me.PoleDisplay = New System.IO.Ports.SerialPort(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TimerDelayReceipt = New System.Windows.Forms.Timer(Me.components)
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabTender.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.PanelCash.SuspendLayout()
        CType(Me.txtCash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCredit.SuspendLayout()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCheck.SuspendLayout()
        CType(Me.txtCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDebit.SuspendLayout()
        CType(Me.txtDebit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEBTFood.SuspendLayout()
        CType(Me.txtFoodStamp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEBTCash.SuspendLayout()
        CType(Me.txtEBTCash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGiftCard.SuspendLayout()
        CType(Me.txtGiftCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHouseAccount.SuspendLayout()
        CType(Me.txtHouseAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabChange.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabTender)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabChange)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(805, 580)
        Me.C1DockingTab1.TabIndex = 0
        '
        'C1DockingTabTender
        '
        Me.C1DockingTabTender.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.C1DockingTabTender.Controls.Add(Me.cmdclose)
        Me.C1DockingTabTender.Controls.Add(Me.cmd100)
        Me.C1DockingTabTender.Controls.Add(Me.cmd50)
        Me.C1DockingTabTender.Controls.Add(Me.cmd20)
        Me.C1DockingTabTender.Controls.Add(Me.cmd10)
        Me.C1DockingTabTender.Controls.Add(Me.cmd5)
        Me.C1DockingTabTender.Controls.Add(Me.cmdIncreased)
        Me.C1DockingTabTender.Controls.Add(Me.btn0)
        Me.C1DockingTabTender.Controls.Add(Me.btn00)
        Me.C1DockingTabTender.Controls.Add(Me.cmdClear)
        Me.C1DockingTabTender.Controls.Add(Me.btn7)
        Me.C1DockingTabTender.Controls.Add(Me.btn4)
        Me.C1DockingTabTender.Controls.Add(Me.btn1)
        Me.C1DockingTabTender.Controls.Add(Me.btn8)
        Me.C1DockingTabTender.Controls.Add(Me.btn5)
        Me.C1DockingTabTender.Controls.Add(Me.btn2)
        Me.C1DockingTabTender.Controls.Add(Me.btn9)
        Me.C1DockingTabTender.Controls.Add(Me.btn6)
        Me.C1DockingTabTender.Controls.Add(Me.btn3)
        Me.C1DockingTabTender.Controls.Add(Me.txtAmount)
        Me.C1DockingTabTender.Controls.Add(Me.txtFoodStampTotal)
        Me.C1DockingTabTender.Controls.Add(Me.txtTenderedAmount)
        Me.C1DockingTabTender.Controls.Add(Me.txtRemaining)
        Me.C1DockingTabTender.Controls.Add(Me.txtInvoiceTotal)
        Me.C1DockingTabTender.Controls.Add(Me.FlowLayoutPanel1)
        Me.C1DockingTabTender.Controls.Add(Me.Label2)
        Me.C1DockingTabTender.Controls.Add(Me.Label4)
        Me.C1DockingTabTender.Controls.Add(Me.Label3)
        Me.C1DockingTabTender.Controls.Add(Me.Label1)
        Me.C1DockingTabTender.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabTender.Name = "C1DockingTabTender"
        Me.C1DockingTabTender.Size = New System.Drawing.Size(803, 555)
        Me.C1DockingTabTender.TabIndex = 0
        Me.C1DockingTabTender.Text = "Tender Screen"
        '
        'cmdclose
        '
        Me.cmdclose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdclose.BackColor = System.Drawing.Color.Transparent
        Me.cmdclose.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.Image = Global.CalneLix.My.Resources.Resources.Delete
        Me.cmdclose.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.cmdclose.Location = New System.Drawing.Point(713, 504)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(81, 51)
        Me.cmdclose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdclose.TabIndex = 150
        Me.cmdclose.TextColor = System.Drawing.Color.Black
        '
        'cmd100
        '
        Me.cmd100.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd100.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmd100.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmd100.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmd100.Location = New System.Drawing.Point(608, 506)
        Me.cmd100.Name = "cmd100"
        Me.cmd100.Size = New System.Drawing.Size(101, 48)
        Me.cmd100.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmd100.TabIndex = 149
        Me.cmd100.Text = "$100"
        Me.cmd100.TextColor = System.Drawing.Color.White
        '
        'cmd50
        '
        Me.cmd50.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd50.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmd50.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmd50.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmd50.Location = New System.Drawing.Point(501, 506)
        Me.cmd50.Name = "cmd50"
        Me.cmd50.Size = New System.Drawing.Size(101, 48)
        Me.cmd50.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmd50.TabIndex = 148
        Me.cmd50.Text = "$50"
        Me.cmd50.TextColor = System.Drawing.Color.White
        '
        'cmd20
        '
        Me.cmd20.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd20.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmd20.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmd20.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmd20.Location = New System.Drawing.Point(394, 506)
        Me.cmd20.Name = "cmd20"
        Me.cmd20.Size = New System.Drawing.Size(101, 48)
        Me.cmd20.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmd20.TabIndex = 147
        Me.cmd20.Text = "$20"
        Me.cmd20.TextColor = System.Drawing.Color.White
        '
        'cmd10
        '
        Me.cmd10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmd10.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmd10.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmd10.Location = New System.Drawing.Point(287, 506)
        Me.cmd10.Name = "cmd10"
        Me.cmd10.Size = New System.Drawing.Size(101, 48)
        Me.cmd10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmd10.TabIndex = 146
        Me.cmd10.Text = "$10"
        Me.cmd10.TextColor = System.Drawing.Color.White
        '
        'cmd5
        '
        Me.cmd5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmd5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmd5.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmd5.Location = New System.Drawing.Point(180, 506)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(101, 48)
        Me.cmd5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmd5.TabIndex = 145
        Me.cmd5.Text = "$5"
        Me.cmd5.TextColor = System.Drawing.Color.White
        '
        'cmdIncreased
        '
        Me.cmdIncreased.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdIncreased.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.cmdIncreased.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdIncreased.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.cmdIncreased.Location = New System.Drawing.Point(16, 506)
        Me.cmdIncreased.Name = "cmdIncreased"
        Me.cmdIncreased.Size = New System.Drawing.Size(158, 48)
        Me.cmdIncreased.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cmdIncreased.TabIndex = 144
        Me.cmdIncreased.Text = "0.00"
        Me.cmdIncreased.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn0.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(16, 433)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(97, 65)
        Me.btn0.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btn0.TabIndex = 141
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn00
        '
        Me.btn00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn00.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn00.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn00.Location = New System.Drawing.Point(119, 433)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(97, 65)
        Me.btn00.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn00.TabIndex = 142
        Me.btn00.Text = "00"
        Me.btn00.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.cmdClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(222, 433)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(97, 65)
        Me.cmdClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClear.TabIndex = 143
        Me.cmdClear.Text = "CLR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(16, 221)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(97, 65)
        Me.btn7.TabIndex = 140
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(15, 292)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(97, 65)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn4.TabIndex = 132
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(16, 363)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(97, 65)
        Me.btn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btn1.TabIndex = 133
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(119, 221)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(97, 65)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn8.TabIndex = 134
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(119, 292)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(97, 65)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn5.TabIndex = 135
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(119, 363)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(97, 65)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn2.TabIndex = 136
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(222, 221)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(97, 65)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn9.TabIndex = 137
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(222, 292)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(97, 65)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn6.TabIndex = 138
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.btn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(222, 363)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(97, 65)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn3.TabIndex = 139
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'txtAmount
        '
        Me.txtAmount.AutoSelectAll = True
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Border.BorderBottomWidth = 2
        Me.txtAmount.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAmount.Border.BorderLeftWidth = 2
        Me.txtAmount.Border.BorderRightWidth = 2
        Me.txtAmount.Border.BorderTopWidth = 2
        Me.txtAmount.Border.Class = "TextBoxBorder"
        Me.txtAmount.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAmount.DisabledBackColor = System.Drawing.Color.White
        Me.txtAmount.FocusHighlightEnabled = True
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.Location = New System.Drawing.Point(16, 165)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(303, 37)
        Me.txtAmount.TabIndex = 131
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFoodStampTotal
        '
        Me.txtFoodStampTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFoodStampTotal.AutoSize = True
        Me.txtFoodStampTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtFoodStampTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoodStampTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFoodStampTotal.Location = New System.Drawing.Point(257, 120)
        Me.txtFoodStampTotal.Name = "txtFoodStampTotal"
        Me.txtFoodStampTotal.Size = New System.Drawing.Size(62, 29)
        Me.txtFoodStampTotal.TabIndex = 130
        Me.txtFoodStampTotal.Text = "0.00"
        Me.txtFoodStampTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenderedAmount
        '
        Me.txtTenderedAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTenderedAmount.AutoSize = True
        Me.txtTenderedAmount.BackColor = System.Drawing.Color.Transparent
        Me.txtTenderedAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenderedAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTenderedAmount.Location = New System.Drawing.Point(257, 69)
        Me.txtTenderedAmount.Name = "txtTenderedAmount"
        Me.txtTenderedAmount.Size = New System.Drawing.Size(62, 29)
        Me.txtTenderedAmount.TabIndex = 129
        Me.txtTenderedAmount.Text = "0.00"
        Me.txtTenderedAmount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRemaining
        '
        Me.txtRemaining.AutoSize = True
        Me.txtRemaining.BackColor = System.Drawing.Color.Transparent
        Me.txtRemaining.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemaining.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRemaining.Location = New System.Drawing.Point(715, 1)
        Me.txtRemaining.Name = "txtRemaining"
        Me.txtRemaining.Size = New System.Drawing.Size(62, 29)
        Me.txtRemaining.TabIndex = 128
        Me.txtRemaining.Text = "0.00"
        Me.txtRemaining.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceTotal.AutoSize = True
        Me.txtInvoiceTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtInvoiceTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtInvoiceTotal.Location = New System.Drawing.Point(257, 22)
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.Size = New System.Drawing.Size(62, 29)
        Me.txtInvoiceTotal.TabIndex = 127
        Me.txtInvoiceTotal.Text = "0.00"
        Me.txtInvoiceTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackgroundImage = Global.CalneLix.My.Resources.Resources.background_only
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCash)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCredit)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelCheck)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelDebit)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEBTFood)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelEBTCash)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelGiftCard)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelHouseAccount)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(339, 39)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(459, 464)
        Me.FlowLayoutPanel1.TabIndex = 126
        '
        'PanelCash
        '
        Me.PanelCash.BackColor = System.Drawing.Color.Transparent
        Me.PanelCash.Controls.Add(Me.txtCash)
        Me.PanelCash.Controls.Add(Me.cmdCash)
        Me.PanelCash.Location = New System.Drawing.Point(3, 3)
        Me.PanelCash.Name = "PanelCash"
        Me.PanelCash.Size = New System.Drawing.Size(450, 52)
        Me.PanelCash.TabIndex = 0
        '
        'txtCash
        '
        Me.txtCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtCash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCash.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCash.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtCash.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtCash.DisabledForeColor = System.Drawing.Color.White
        Me.txtCash.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCash.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCash.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCash.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCash.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtCash.ForeColor = System.Drawing.Color.White
        Me.txtCash.HideSelection = False
        Me.txtCash.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtCash.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCash.Location = New System.Drawing.Point(236, 4)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Size = New System.Drawing.Size(198, 32)
        Me.txtCash.TabIndex = 127
        Me.txtCash.TabStop = False
        Me.txtCash.Tag = Nothing
        Me.txtCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCash.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtCash.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdCash
        '
        Me.cmdCash.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCash.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCash.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCash.Location = New System.Drawing.Point(0, 0)
        Me.cmdCash.Name = "cmdCash"
        Me.cmdCash.Size = New System.Drawing.Size(450, 52)
        Me.cmdCash.TabIndex = 25
        Me.cmdCash.Text = "CASH"
        Me.cmdCash.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCash.TextColor = System.Drawing.Color.White
        '
        'PanelCredit
        '
        Me.PanelCredit.BackColor = System.Drawing.Color.Transparent
        Me.PanelCredit.Controls.Add(Me.txtCredit)
        Me.PanelCredit.Controls.Add(Me.cmdCreditCard)
        Me.PanelCredit.Location = New System.Drawing.Point(3, 61)
        Me.PanelCredit.Name = "PanelCredit"
        Me.PanelCredit.Size = New System.Drawing.Size(450, 52)
        Me.PanelCredit.TabIndex = 1
        '
        'txtCredit
        '
        Me.txtCredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCredit.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCredit.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtCredit.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtCredit.DisabledForeColor = System.Drawing.Color.White
        Me.txtCredit.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCredit.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCredit.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCredit.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCredit.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtCredit.ForeColor = System.Drawing.Color.White
        Me.txtCredit.HideSelection = False
        Me.txtCredit.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtCredit.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCredit.Location = New System.Drawing.Point(236, 4)
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.Size = New System.Drawing.Size(198, 32)
        Me.txtCredit.TabIndex = 127
        Me.txtCredit.TabStop = False
        Me.txtCredit.Tag = Nothing
        Me.txtCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCredit.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtCredit.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdCreditCard
        '
        Me.cmdCreditCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCreditCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCreditCard.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCreditCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCreditCard.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCreditCard.Location = New System.Drawing.Point(0, 0)
        Me.cmdCreditCard.Name = "cmdCreditCard"
        Me.cmdCreditCard.Size = New System.Drawing.Size(450, 52)
        Me.cmdCreditCard.TabIndex = 25
        Me.cmdCreditCard.Text = "CREDIT CARD"
        Me.cmdCreditCard.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCreditCard.TextColor = System.Drawing.Color.White
        '
        'PanelCheck
        '
        Me.PanelCheck.BackColor = System.Drawing.Color.Transparent
        Me.PanelCheck.Controls.Add(Me.txtCheck)
        Me.PanelCheck.Controls.Add(Me.cmdCheck)
        Me.PanelCheck.Location = New System.Drawing.Point(3, 119)
        Me.PanelCheck.Name = "PanelCheck"
        Me.PanelCheck.Size = New System.Drawing.Size(450, 52)
        Me.PanelCheck.TabIndex = 2
        '
        'txtCheck
        '
        Me.txtCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtCheck.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCheck.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCheck.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtCheck.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtCheck.DisabledForeColor = System.Drawing.Color.White
        Me.txtCheck.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCheck.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCheck.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtCheck.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtCheck.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtCheck.ForeColor = System.Drawing.Color.White
        Me.txtCheck.HideSelection = False
        Me.txtCheck.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtCheck.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCheck.Location = New System.Drawing.Point(236, 4)
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.Size = New System.Drawing.Size(198, 32)
        Me.txtCheck.TabIndex = 127
        Me.txtCheck.TabStop = False
        Me.txtCheck.Tag = Nothing
        Me.txtCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCheck.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtCheck.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdCheck
        '
        Me.cmdCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdCheck.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCheck.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCheck.Location = New System.Drawing.Point(0, 0)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(450, 52)
        Me.cmdCheck.TabIndex = 25
        Me.cmdCheck.Text = "CHECK"
        Me.cmdCheck.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdCheck.TextColor = System.Drawing.Color.White
        '
        'PanelDebit
        '
        Me.PanelDebit.BackColor = System.Drawing.Color.Transparent
        Me.PanelDebit.Controls.Add(Me.txtDebit)
        Me.PanelDebit.Controls.Add(Me.cmdDebit)
        Me.PanelDebit.Location = New System.Drawing.Point(3, 177)
        Me.PanelDebit.Name = "PanelDebit"
        Me.PanelDebit.Size = New System.Drawing.Size(450, 52)
        Me.PanelDebit.TabIndex = 6
        '
        'txtDebit
        '
        Me.txtDebit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtDebit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDebit.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtDebit.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtDebit.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtDebit.DisabledForeColor = System.Drawing.Color.White
        Me.txtDebit.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtDebit.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtDebit.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtDebit.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtDebit.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtDebit.ForeColor = System.Drawing.Color.White
        Me.txtDebit.HideSelection = False
        Me.txtDebit.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtDebit.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDebit.Location = New System.Drawing.Point(236, 4)
        Me.txtDebit.Name = "txtDebit"
        Me.txtDebit.Size = New System.Drawing.Size(198, 32)
        Me.txtDebit.TabIndex = 127
        Me.txtDebit.TabStop = False
        Me.txtDebit.Tag = Nothing
        Me.txtDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDebit.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtDebit.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdDebit
        '
        Me.cmdDebit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDebit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdDebit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDebit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdDebit.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdDebit.Location = New System.Drawing.Point(0, 0)
        Me.cmdDebit.Name = "cmdDebit"
        Me.cmdDebit.Size = New System.Drawing.Size(450, 52)
        Me.cmdDebit.TabIndex = 25
        Me.cmdDebit.Text = "DEBIT"
        Me.cmdDebit.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdDebit.TextColor = System.Drawing.Color.White
        '
        'PanelEBTFood
        '
        Me.PanelEBTFood.BackColor = System.Drawing.Color.Transparent
        Me.PanelEBTFood.Controls.Add(Me.txtFoodStamp)
        Me.PanelEBTFood.Controls.Add(Me.cmdFoodStamp)
        Me.PanelEBTFood.Location = New System.Drawing.Point(3, 235)
        Me.PanelEBTFood.Name = "PanelEBTFood"
        Me.PanelEBTFood.Size = New System.Drawing.Size(450, 52)
        Me.PanelEBTFood.TabIndex = 3
        '
        'txtFoodStamp
        '
        Me.txtFoodStamp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtFoodStamp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFoodStamp.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtFoodStamp.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtFoodStamp.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtFoodStamp.DisabledForeColor = System.Drawing.Color.White
        Me.txtFoodStamp.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtFoodStamp.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtFoodStamp.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtFoodStamp.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtFoodStamp.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtFoodStamp.ForeColor = System.Drawing.Color.White
        Me.txtFoodStamp.HideSelection = False
        Me.txtFoodStamp.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtFoodStamp.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFoodStamp.Location = New System.Drawing.Point(236, 4)
        Me.txtFoodStamp.Name = "txtFoodStamp"
        Me.txtFoodStamp.Size = New System.Drawing.Size(198, 32)
        Me.txtFoodStamp.TabIndex = 127
        Me.txtFoodStamp.TabStop = False
        Me.txtFoodStamp.Tag = Nothing
        Me.txtFoodStamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFoodStamp.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtFoodStamp.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdFoodStamp
        '
        Me.cmdFoodStamp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdFoodStamp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdFoodStamp.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdFoodStamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdFoodStamp.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdFoodStamp.Location = New System.Drawing.Point(0, 0)
        Me.cmdFoodStamp.Name = "cmdFoodStamp"
        Me.cmdFoodStamp.Size = New System.Drawing.Size(450, 52)
        Me.cmdFoodStamp.TabIndex = 25
        Me.cmdFoodStamp.Text = "EBT FOOD"
        Me.cmdFoodStamp.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdFoodStamp.TextColor = System.Drawing.Color.White
        '
        'PanelEBTCash
        '
        Me.PanelEBTCash.BackColor = System.Drawing.Color.Transparent
        Me.PanelEBTCash.Controls.Add(Me.txtEBTCash)
        Me.PanelEBTCash.Controls.Add(Me.cmdEBTCash)
        Me.PanelEBTCash.Location = New System.Drawing.Point(3, 293)
        Me.PanelEBTCash.Name = "PanelEBTCash"
        Me.PanelEBTCash.Size = New System.Drawing.Size(450, 52)
        Me.PanelEBTCash.TabIndex = 4
        '
        'txtEBTCash
        '
        Me.txtEBTCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtEBTCash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEBTCash.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtEBTCash.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtEBTCash.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtEBTCash.DisabledForeColor = System.Drawing.Color.White
        Me.txtEBTCash.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtEBTCash.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtEBTCash.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtEBTCash.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtEBTCash.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtEBTCash.ForeColor = System.Drawing.Color.White
        Me.txtEBTCash.HideSelection = False
        Me.txtEBTCash.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtEBTCash.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEBTCash.Location = New System.Drawing.Point(236, 4)
        Me.txtEBTCash.Name = "txtEBTCash"
        Me.txtEBTCash.Size = New System.Drawing.Size(198, 32)
        Me.txtEBTCash.TabIndex = 127
        Me.txtEBTCash.TabStop = False
        Me.txtEBTCash.Tag = Nothing
        Me.txtEBTCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEBTCash.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtEBTCash.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdEBTCash
        '
        Me.cmdEBTCash.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdEBTCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdEBTCash.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdEBTCash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdEBTCash.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdEBTCash.Location = New System.Drawing.Point(0, 0)
        Me.cmdEBTCash.Name = "cmdEBTCash"
        Me.cmdEBTCash.Size = New System.Drawing.Size(450, 52)
        Me.cmdEBTCash.TabIndex = 25
        Me.cmdEBTCash.Text = "EBT CASH"
        Me.cmdEBTCash.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdEBTCash.TextColor = System.Drawing.Color.White
        '
        'PanelGiftCard
        '
        Me.PanelGiftCard.BackColor = System.Drawing.Color.Transparent
        Me.PanelGiftCard.Controls.Add(Me.txtGiftCard)
        Me.PanelGiftCard.Controls.Add(Me.cmdGiftCard)
        Me.PanelGiftCard.Location = New System.Drawing.Point(3, 351)
        Me.PanelGiftCard.Name = "PanelGiftCard"
        Me.PanelGiftCard.Size = New System.Drawing.Size(450, 52)
        Me.PanelGiftCard.TabIndex = 5
        '
        'txtGiftCard
        '
        Me.txtGiftCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtGiftCard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGiftCard.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtGiftCard.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtGiftCard.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtGiftCard.DisabledForeColor = System.Drawing.Color.White
        Me.txtGiftCard.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtGiftCard.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtGiftCard.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtGiftCard.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtGiftCard.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtGiftCard.ForeColor = System.Drawing.Color.White
        Me.txtGiftCard.HideSelection = False
        Me.txtGiftCard.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtGiftCard.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGiftCard.Location = New System.Drawing.Point(236, 4)
        Me.txtGiftCard.Name = "txtGiftCard"
        Me.txtGiftCard.Size = New System.Drawing.Size(198, 32)
        Me.txtGiftCard.TabIndex = 127
        Me.txtGiftCard.TabStop = False
        Me.txtGiftCard.Tag = Nothing
        Me.txtGiftCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGiftCard.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtGiftCard.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdGiftCard
        '
        Me.cmdGiftCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdGiftCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdGiftCard.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdGiftCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdGiftCard.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdGiftCard.Location = New System.Drawing.Point(0, 0)
        Me.cmdGiftCard.Name = "cmdGiftCard"
        Me.cmdGiftCard.Size = New System.Drawing.Size(450, 52)
        Me.cmdGiftCard.TabIndex = 25
        Me.cmdGiftCard.Text = "GIFT CARD"
        Me.cmdGiftCard.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdGiftCard.TextColor = System.Drawing.Color.White
        '
        'PanelHouseAccount
        '
        Me.PanelHouseAccount.BackColor = System.Drawing.Color.Transparent
        Me.PanelHouseAccount.Controls.Add(Me.txtHouseAccount)
        Me.PanelHouseAccount.Controls.Add(Me.cmdHouseAccount)
        Me.PanelHouseAccount.Location = New System.Drawing.Point(3, 409)
        Me.PanelHouseAccount.Name = "PanelHouseAccount"
        Me.PanelHouseAccount.Size = New System.Drawing.Size(450, 52)
        Me.PanelHouseAccount.TabIndex = 7
        '
        'txtHouseAccount
        '
        Me.txtHouseAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtHouseAccount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHouseAccount.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHouseAccount.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtHouseAccount.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtHouseAccount.DisabledForeColor = System.Drawing.Color.White
        Me.txtHouseAccount.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtHouseAccount.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtHouseAccount.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtHouseAccount.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtHouseAccount.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtHouseAccount.ForeColor = System.Drawing.Color.White
        Me.txtHouseAccount.HideSelection = False
        Me.txtHouseAccount.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtHouseAccount.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHouseAccount.Location = New System.Drawing.Point(236, 4)
        Me.txtHouseAccount.Name = "txtHouseAccount"
        Me.txtHouseAccount.Size = New System.Drawing.Size(198, 32)
        Me.txtHouseAccount.TabIndex = 127
        Me.txtHouseAccount.TabStop = False
        Me.txtHouseAccount.Tag = Nothing
        Me.txtHouseAccount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHouseAccount.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.txtHouseAccount.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'cmdHouseAccount
        '
        Me.cmdHouseAccount.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdHouseAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdHouseAccount.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdHouseAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdHouseAccount.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.cmdHouseAccount.Location = New System.Drawing.Point(0, 0)
        Me.cmdHouseAccount.Name = "cmdHouseAccount"
        Me.cmdHouseAccount.Size = New System.Drawing.Size(450, 52)
        Me.cmdHouseAccount.TabIndex = 25
        Me.cmdHouseAccount.Text = "HOUSE ACCOUNT"
        Me.cmdHouseAccount.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.cmdHouseAccount.TextColor = System.Drawing.Color.White
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(336, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Remaining"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(11, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 20)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Food Stamp Total:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(11, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 20)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Tendered Amount"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Invoice Total"
        '
        'C1DockingTabChange
        '
        Me.C1DockingTabChange.BackColor = System.Drawing.Color.White
        Me.C1DockingTabChange.Controls.Add(Me.txtChange)
        Me.C1DockingTabChange.Controls.Add(Me.panelopos)
        Me.C1DockingTabChange.Controls.Add(Me.lblOrder)
        Me.C1DockingTabChange.Controls.Add(Me.cmdOK)
        Me.C1DockingTabChange.Controls.Add(Me.NavBarControl1)
        Me.C1DockingTabChange.Controls.Add(Me.txtDiscount)
        Me.C1DockingTabChange.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabChange.Name = "C1DockingTabChange"
        Me.C1DockingTabChange.Size = New System.Drawing.Size(803, 555)
        Me.C1DockingTabChange.TabIndex = 1
        Me.C1DockingTabChange.Text = "Change Screen"
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.White
        Me.txtChange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold)
        Me.txtChange.ForeColor = System.Drawing.Color.Black
        Me.txtChange.Location = New System.Drawing.Point(244, 205)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Size = New System.Drawing.Size(515, 73)
        Me.txtChange.TabIndex = 27
        Me.txtChange.TabStop = False
        Me.txtChange.Text = "0.00"
        Me.txtChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'panelopos
        '
        Me.panelopos.BackColor = System.Drawing.Color.Red
        Me.panelopos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.panelopos.Location = New System.Drawing.Point(343, 369)
        Me.panelopos.Name = "panelopos"
        Me.panelopos.Size = New System.Drawing.Size(333, 43)
        Me.panelopos.TabIndex = 98
        Me.panelopos.Visible = False
        '
        'lblOrder
        '
        Me.lblOrder.BackColor = System.Drawing.Color.White
        Me.lblOrder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.lblOrder.Location = New System.Drawing.Point(252, 96)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(515, 42)
        Me.lblOrder.TabIndex = 28
        Me.lblOrder.TabStop = False
        Me.lblOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdOK
        '
        Me.cmdOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdOK.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.cmdOK.Location = New System.Drawing.Point(343, 302)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(333, 61)
        Me.cmdOK.TabIndex = 26
        Me.cmdOK.Text = "CONTINUE"
        Me.cmdOK.TextColor = System.Drawing.Color.White
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2, Me.NavBarGroup3})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.cmdPrintLast, Me.cmdprintreceipt13, Me.cmdPackingList, Me.cmdKitchen1, Me.cmdSlip, Me.cmdKitchen3, Me.cmdCheckEndorse, Me.cmdPrintCheck, Me.cmdShippingLabel, Me.cmdDrawer, Me.NavBarItem5, Me.cmdPDF, Me.CmdExcel, Me.cmdWord})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.SkinName = "Metropolis"
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 229
        Me.NavBarControl1.Size = New System.Drawing.Size(229, 555)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Re-Print "
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPrintLast), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdprintreceipt13), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPackingList), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdKitchen1), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdSlip), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdKitchen3), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdCheckEndorse), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPrintCheck), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdShippingLabel)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'cmdPrintLast
        '
        Me.cmdPrintLast.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdPrintLast.Appearance.Options.UseFont = True
        Me.cmdPrintLast.Caption = "LAST INVOICE"
        Me.cmdPrintLast.Name = "cmdPrintLast"
        Me.cmdPrintLast.SmallImage = Global.CalneLix.My.Resources.Resources.invoice
        '
        'cmdprintreceipt13
        '
        Me.cmdprintreceipt13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdprintreceipt13.Appearance.Options.UseFont = True
        Me.cmdprintreceipt13.Caption = "INVOICE #2"
        Me.cmdprintreceipt13.Name = "cmdprintreceipt13"
        Me.cmdprintreceipt13.SmallImage = Global.CalneLix.My.Resources.Resources.invoice
        '
        'cmdPackingList
        '
        Me.cmdPackingList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdPackingList.Appearance.Options.UseFont = True
        Me.cmdPackingList.Caption = "PACKING LIST"
        Me.cmdPackingList.Name = "cmdPackingList"
        '
        'cmdKitchen1
        '
        Me.cmdKitchen1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdKitchen1.Appearance.Options.UseFont = True
        Me.cmdKitchen1.Caption = "KITCHEN 1"
        Me.cmdKitchen1.Name = "cmdKitchen1"
        '
        'cmdSlip
        '
        Me.cmdSlip.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdSlip.Appearance.Options.UseFont = True
        Me.cmdSlip.Caption = "SLIP"
        Me.cmdSlip.Name = "cmdSlip"
        '
        'cmdKitchen3
        '
        Me.cmdKitchen3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdKitchen3.Appearance.Options.UseFont = True
        Me.cmdKitchen3.Caption = "KITCHEN 3"
        Me.cmdKitchen3.Name = "cmdKitchen3"
        '
        'cmdCheckEndorse
        '
        Me.cmdCheckEndorse.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdCheckEndorse.Appearance.Options.UseFont = True
        Me.cmdCheckEndorse.Caption = "ENDORSE"
        Me.cmdCheckEndorse.Name = "cmdCheckEndorse"
        '
        'cmdPrintCheck
        '
        Me.cmdPrintCheck.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdPrintCheck.Appearance.Options.UseFont = True
        Me.cmdPrintCheck.Caption = "PRINT CHECK"
        Me.cmdPrintCheck.Name = "cmdPrintCheck"
        '
        'cmdShippingLabel
        '
        Me.cmdShippingLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdShippingLabel.Appearance.Options.UseFont = True
        Me.cmdShippingLabel.Caption = "SHIPPING LABEL"
        Me.cmdShippingLabel.Name = "cmdShippingLabel"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "OPEN DRAWER"
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdDrawer)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'cmdDrawer
        '
        Me.cmdDrawer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdDrawer.Appearance.Options.UseFont = True
        Me.cmdDrawer.Caption = "OPEN DRAWER"
        Me.cmdDrawer.Name = "cmdDrawer"
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "EXPORT"
        Me.NavBarGroup3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPDF), New DevExpress.XtraNavBar.NavBarItemLink(Me.CmdExcel), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdWord)})
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.NavBarItem5.Appearance.Options.UseFont = True
        Me.NavBarItem5.Caption = "EMAIL"
        Me.NavBarItem5.Name = "NavBarItem5"
        Me.NavBarItem5.SmallImage = Global.CalneLix.My.Resources.Resources.Message_Mail
        '
        'cmdPDF
        '
        Me.cmdPDF.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdPDF.Appearance.Options.UseFont = True
        Me.cmdPDF.Caption = "PDF"
        Me.cmdPDF.Name = "cmdPDF"
        Me.cmdPDF.SmallImage = Global.CalneLix.My.Resources.Resources.excel_metropng_3232
        '
        'CmdExcel
        '
        Me.CmdExcel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.CmdExcel.Appearance.Options.UseFont = True
        Me.CmdExcel.Caption = "EXCEL"
        Me.CmdExcel.Name = "CmdExcel"
        Me.CmdExcel.SmallImage = Global.CalneLix.My.Resources.Resources.excel_metropng_3232
        '
        'cmdWord
        '
        Me.cmdWord.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.cmdWord.Appearance.Options.UseFont = True
        Me.cmdWord.Caption = "WORD"
        Me.cmdWord.Name = "cmdWord"
        Me.cmdWord.SmallImage = Global.CalneLix.My.Resources.Resources.excel_metropng_3232
        '
        'txtDiscount
        '
        Me.txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiscount.Calculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtDiscount.Calculator.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.txtDiscount.Calculator.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.txtDiscount.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtDiscount.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtDiscount.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.txtDiscount.EditFormat.Inherit = CType(156, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDiscount.HideSelection = False
        Me.txtDiscount.ImagePadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.txtDiscount.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDiscount.Location = New System.Drawing.Point(11, 368)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(133, 27)
        Me.txtDiscount.TabIndex = 99
        Me.txtDiscount.TabStop = False
        Me.txtDiscount.Tag = Nothing
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiscount.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.White
        Me.C1FlexGrid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.C1FlexGrid1.ColumnInfo = "4,1,0,0,0,115,Columns:0{Width:27;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:230;Name:""Tender"";Caption:""Tender"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Name:""Auth"";Captio" & _
            "n:""Authorization"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:150;Name:""Amount"";Caption:""Amount"";Style:""Format:""""C2"""";"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.C1FlexGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1FlexGrid1.ExtendLastCol = True
        Me.C1FlexGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.C1FlexGrid1.Location = New System.Drawing.Point(0, 580)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 1
        Me.C1FlexGrid1.Rows.DefaultSize = 25
        Me.C1FlexGrid1.Size = New System.Drawing.Size(805, 85)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 1
        '
        'NavBarItem2
        '
        Me.NavBarItem2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NavBarItem2.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarItem2.Appearance.Options.UseFont = True
        Me.NavBarItem2.Caption = "LAST INVOICE"
        Me.NavBarItem2.LargeImage = Global.CalneLix.My.Resources.Resources.Printer
        Me.NavBarItem2.Name = "NavBarItem2"
        Me.NavBarItem2.SmallImage = Global.CalneLix.My.Resources.Resources.Printer
        '
        'NavBarItem3
        '
        Me.NavBarItem3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.NavBarItem3.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarItem3.Appearance.Options.UseFont = True
        Me.NavBarItem3.Caption = "LAST INVOICE"
        Me.NavBarItem3.LargeImage = Global.CalneLix.My.Resources.Resources.Printer
        Me.NavBarItem3.Name = "NavBarItem3"
        Me.NavBarItem3.SmallImage = Global.CalneLix.My.Resources.Resources.Printer
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.NavBarItem1.Appearance.Options.UseFont = True
        Me.NavBarItem1.Caption = "PACKING LIST"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold)
        Me.NavBarItem4.Appearance.Options.UseFont = True
        Me.NavBarItem4.Caption = "PACKING LIST"
        Me.NavBarItem4.Name = "NavBarItem4"
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'TimerOPOS
        '
        Me.TimerOPOS.Interval = 6000
        '
        'TimerDelayReceipt
        '
        Me.TimerDelayReceipt.Interval = 5000
        '
        'frmTender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 665)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1FlexGrid1)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmTender"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabTender.ResumeLayout(False)
        Me.C1DockingTabTender.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.PanelCash.ResumeLayout(False)
        CType(Me.txtCash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCredit.ResumeLayout(False)
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCheck.ResumeLayout(False)
        CType(Me.txtCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDebit.ResumeLayout(False)
        CType(Me.txtDebit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEBTFood.ResumeLayout(False)
        CType(Me.txtFoodStamp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEBTCash.ResumeLayout(False)
        CType(Me.txtEBTCash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGiftCard.ResumeLayout(False)
        CType(Me.txtGiftCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHouseAccount.ResumeLayout(False)
        CType(Me.txtHouseAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabChange.ResumeLayout(False)
        Me.C1DockingTabChange.PerformLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
