Partial Class ucBank
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBank))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab
        Me.TabPageMain = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.txtTodayCashBalance = New System.Windows.Forms.TextBox
        Me.cmdReport = New C1.Win.C1Input.C1Button
        Me.cmdPaidOut = New C1.Win.C1Input.C1Button
        Me.cmdCashtocashier = New C1.Win.C1Input.C1Button
        Me.LabelTime = New System.Windows.Forms.Label
        Me.cmdCashfromOther = New C1.Win.C1Input.C1Button
        Me.cmdCashfromCashier = New C1.Win.C1Input.C1Button
        Me.cmdCashFromBank = New C1.Win.C1Input.C1Button
        Me.TabPageBank = New C1.Win.C1Command.C1DockingTabPage
        Me.Groupdate = New DevExpress.XtraEditors.GroupControl
        Me.C1Button3 = New C1.Win.C1Input.C1Button
        Me.C1Button2 = New C1.Win.C1Input.C1Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.BankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmdReturn = New DevComponents.DotNetBar.ButtonX
        Me.cmdDeleteBank = New DevComponents.DotNetBar.ButtonX
        Me.Button4 = New DevComponents.DotNetBar.ButtonX
        Me.cmdAddBank = New DevComponents.DotNetBar.ButtonX
        Me.TabPageCashierTo = New C1.Win.C1Command.C1DockingTabPage
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CmboUser = New C1.Win.C1List.C1Combo
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet1 = New CalneLix.POSDataSet
        Me.CmdReturn1 = New DevComponents.DotNetBar.ButtonX
        Me.cmdDelteCashierTo = New DevComponents.DotNetBar.ButtonX
        Me.cmdAddCashierto = New DevComponents.DotNetBar.ButtonX
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage
        Me.TabPagePaidOut = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupDatePaidOut = New DevExpress.XtraEditors.GroupControl
        Me.C1Button4 = New C1.Win.C1Input.C1Button
        Me.C1Button5 = New C1.Win.C1Input.C1Button
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdReturn3 = New DevComponents.DotNetBar.ButtonX
        Me.cmdDeletePaidOut = New DevComponents.DotNetBar.ButtonX
        Me.Button5 = New DevComponents.DotNetBar.ButtonX
        Me.cmdAddPaidOut = New DevComponents.DotNetBar.ButtonX
        Me.TabPageCashLoanFromOther = New C1.Win.C1Command.C1DockingTabPage
        Me.C1TrueDBGrid4 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button1 = New DevComponents.DotNetBar.ButtonX
        Me.cmdDelCashLoan = New DevComponents.DotNetBar.ButtonX
        Me.cmdAddCashLoan = New DevComponents.DotNetBar.ButtonX
        Me.TabPageReports = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmboReconDate = New C1.Win.C1List.C1Combo
        Me.BankReconBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageManual = New C1.Win.C1Command.C1DockingTabPage
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.C1Button1 = New C1.Win.C1Input.C1Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.DateTimeMain = New System.Windows.Forms.DateTimePicker
        Me.TimerDateTime = New System.Windows.Forms.Timer(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.C1Report1 = New C1.C1Report.C1Report
        Me.TimerStartCloseDay = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBank = New System.Windows.Forms.Timer(Me.components)
        Me.POSDataSet2 = New CalneLix.POSDataSet
        Me.BankTableAdapter = New CalneLix.POSDataSetTableAdapters.BankTableAdapter
        Me.UsersTableAdapter = New CalneLix.POSDataSetTableAdapters.UsersTableAdapter
        Me.Bank_ReconTableAdapter = New CalneLix.POSDataSetTableAdapters.Bank_ReconTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UserControl11 = New MetroButtonsMoe.UserControl1
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer
        Me.Button6 = New DevComponents.DotNetBar.ButtonX
        Me.cmdPrint = New DevComponents.DotNetBar.ButtonX
        Me.Button2 = New DevComponents.DotNetBar.ButtonX
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.TabPageMain.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.TabPageBank.SuspendLayout()
        CType(Me.Groupdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Groupdate.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabPageCashierTo.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.CmboUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePaidOut.SuspendLayout()
        CType(Me.GroupDatePaidOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupDatePaidOut.SuspendLayout()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPageCashLoanFromOther.SuspendLayout()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPageReports.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.cmboReconDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankReconBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageManual.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.TabPageMain)
        Me.C1DockingTab1.Controls.Add(Me.TabPageBank)
        Me.C1DockingTab1.Controls.Add(Me.TabPageCashierTo)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab1.Controls.Add(Me.TabPagePaidOut)
        Me.C1DockingTab1.Controls.Add(Me.TabPageCashLoanFromOther)
        Me.C1DockingTab1.Controls.Add(Me.TabPageReports)
        Me.C1DockingTab1.Controls.Add(Me.TabPageManual)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 156)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(926, 562)
        Me.C1DockingTab1.TabIndex = 0
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Black
        '
        'TabPageMain
        '
        Me.TabPageMain.Controls.Add(Me.C1Sizer1)
        Me.TabPageMain.Location = New System.Drawing.Point(1, 24)
        Me.TabPageMain.Name = "TabPageMain"
        Me.TabPageMain.Size = New System.Drawing.Size(924, 537)
        Me.TabPageMain.TabIndex = 0
        Me.TabPageMain.Text = "Main"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.cmdReport)
        Me.C1Sizer1.Controls.Add(Me.cmdPaidOut)
        Me.C1Sizer1.Controls.Add(Me.cmdCashtocashier)
        Me.C1Sizer1.Controls.Add(Me.cmdCashfromOther)
        Me.C1Sizer1.Controls.Add(Me.cmdCashfromCashier)
        Me.C1Sizer1.Controls.Add(Me.cmdCashFromBank)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = resources.GetString("C1Sizer1.GridDefinition")
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(924, 537)
        Me.C1Sizer1.TabIndex = 7
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'txtTodayCashBalance
        '
        Me.txtTodayCashBalance.BackColor = System.Drawing.Color.White
        Me.txtTodayCashBalance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTodayCashBalance.Font = New System.Drawing.Font("Segoe UI Semibold", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTodayCashBalance.Location = New System.Drawing.Point(233, 4)
        Me.txtTodayCashBalance.Name = "txtTodayCashBalance"
        Me.txtTodayCashBalance.ReadOnly = True
        Me.txtTodayCashBalance.Size = New System.Drawing.Size(318, 32)
        Me.txtTodayCashBalance.TabIndex = 6
        Me.txtTodayCashBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdReport
        '
        Me.cmdReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReport.Image = CType(resources.GetObject("cmdReport.Image"), System.Drawing.Image)
        Me.cmdReport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReport.Location = New System.Drawing.Point(332, 293)
        Me.cmdReport.Name = "cmdReport"
        Me.cmdReport.Size = New System.Drawing.Size(220, 90)
        Me.cmdReport.TabIndex = 5
        Me.cmdReport.Text = "Reports"
        Me.cmdReport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdReport.UseVisualStyleBackColor = True
        '
        'cmdPaidOut
        '
        Me.cmdPaidOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPaidOut.Image = CType(resources.GetObject("cmdPaidOut.Image"), System.Drawing.Image)
        Me.cmdPaidOut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPaidOut.Location = New System.Drawing.Point(45, 293)
        Me.cmdPaidOut.Name = "cmdPaidOut"
        Me.cmdPaidOut.Size = New System.Drawing.Size(225, 90)
        Me.cmdPaidOut.TabIndex = 4
        Me.cmdPaidOut.Text = "Paid Out"
        Me.cmdPaidOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPaidOut.UseVisualStyleBackColor = True
        '
        'cmdCashtocashier
        '
        Me.cmdCashtocashier.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCashtocashier.Location = New System.Drawing.Point(332, 117)
        Me.cmdCashtocashier.Name = "cmdCashtocashier"
        Me.cmdCashtocashier.Size = New System.Drawing.Size(220, 90)
        Me.cmdCashtocashier.TabIndex = 3
        Me.cmdCashtocashier.Text = "Cash to Cashier"
        Me.cmdCashtocashier.UseVisualStyleBackColor = True
        '
        'LabelTime
        '
        Me.LabelTime.AutoSize = True
        Me.LabelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime.Location = New System.Drawing.Point(4, 4)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(83, 25)
        Me.LabelTime.TabIndex = 1
        Me.LabelTime.Text = "Label1"
        '
        'cmdCashfromOther
        '
        Me.cmdCashfromOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCashfromOther.Image = CType(resources.GetObject("cmdCashfromOther.Image"), System.Drawing.Image)
        Me.cmdCashfromOther.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCashfromOther.Location = New System.Drawing.Point(606, 293)
        Me.cmdCashfromOther.Name = "cmdCashfromOther"
        Me.cmdCashfromOther.Size = New System.Drawing.Size(220, 90)
        Me.cmdCashfromOther.TabIndex = 2
        Me.cmdCashfromOther.Text = "Cash loan"
        Me.cmdCashfromOther.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCashfromOther.UseVisualStyleBackColor = True
        '
        'cmdCashfromCashier
        '
        Me.cmdCashfromCashier.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCashfromCashier.Location = New System.Drawing.Point(606, 117)
        Me.cmdCashfromCashier.Name = "cmdCashfromCashier"
        Me.cmdCashfromCashier.Size = New System.Drawing.Size(220, 90)
        Me.cmdCashfromCashier.TabIndex = 1
        Me.cmdCashfromCashier.Text = "Cash from Cashier"
        Me.cmdCashfromCashier.UseVisualStyleBackColor = True
        '
        'cmdCashFromBank
        '
        Me.cmdCashFromBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCashFromBank.Image = CType(resources.GetObject("cmdCashFromBank.Image"), System.Drawing.Image)
        Me.cmdCashFromBank.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCashFromBank.Location = New System.Drawing.Point(45, 117)
        Me.cmdCashFromBank.Name = "cmdCashFromBank"
        Me.cmdCashFromBank.Size = New System.Drawing.Size(225, 90)
        Me.cmdCashFromBank.TabIndex = 0
        Me.cmdCashFromBank.Text = "Cash from Bank"
        Me.cmdCashFromBank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCashFromBank.UseVisualStyleBackColor = True
        '
        'TabPageBank
        '
        Me.TabPageBank.Controls.Add(Me.Groupdate)
        Me.TabPageBank.Controls.Add(Me.C1TrueDBGrid1)
        Me.TabPageBank.Controls.Add(Me.Panel10)
        Me.TabPageBank.Location = New System.Drawing.Point(1, 24)
        Me.TabPageBank.Name = "TabPageBank"
        Me.TabPageBank.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.TabPageBank.Size = New System.Drawing.Size(924, 537)
        Me.TabPageBank.TabIndex = 1
        Me.TabPageBank.Text = "Bank"
        '
        'Groupdate
        '
        Me.Groupdate.Controls.Add(Me.C1Button3)
        Me.Groupdate.Controls.Add(Me.C1Button2)
        Me.Groupdate.Controls.Add(Me.MonthCalendar1)
        Me.Groupdate.Location = New System.Drawing.Point(314, 204)
        Me.Groupdate.Name = "Groupdate"
        Me.Groupdate.Size = New System.Drawing.Size(249, 235)
        Me.Groupdate.TabIndex = 6
        Me.Groupdate.Text = "Date"
        Me.Groupdate.Visible = False
        '
        'C1Button3
        '
        Me.C1Button3.Location = New System.Drawing.Point(144, 193)
        Me.C1Button3.Name = "C1Button3"
        Me.C1Button3.Size = New System.Drawing.Size(94, 29)
        Me.C1Button3.TabIndex = 2
        Me.C1Button3.Text = "Add"
        Me.C1Button3.UseVisualStyleBackColor = True
        Me.C1Button3.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Black
        '
        'C1Button2
        '
        Me.C1Button2.Location = New System.Drawing.Point(11, 193)
        Me.C1Button2.Name = "C1Button2"
        Me.C1Button2.Size = New System.Drawing.Size(94, 29)
        Me.C1Button2.TabIndex = 1
        Me.C1Button2.Text = "Cancel"
        Me.C1Button2.UseVisualStyleBackColor = True
        Me.C1Button2.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(11, 19)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.CaptionHeight = 17
        Me.C1TrueDBGrid1.DataSource = Me.BankBindingSource
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RowHeight = 24
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(911, 482)
        Me.C1TrueDBGrid1.TabIndex = 0
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'BankBindingSource
        '
        Me.BankBindingSource.DataMember = "Bank"
        Me.BankBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.cmdReturn)
        Me.Panel10.Controls.Add(Me.cmdDeleteBank)
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.cmdAddBank)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(911, 45)
        Me.Panel10.TabIndex = 16
        '
        'cmdReturn
        '
        Me.cmdReturn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdReturn.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.Image = My.Resources.Resources.nav_left1
        Me.cmdReturn.Location = New System.Drawing.Point(285, 0)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(95, 45)
        Me.cmdReturn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdReturn.TabIndex = 13
        Me.cmdReturn.Text = "Return"
        '
        'cmdDeleteBank
        '
        Me.cmdDeleteBank.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteBank.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDeleteBank.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDeleteBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteBank.Image = My.Resources.Resources.Delete
        Me.cmdDeleteBank.Location = New System.Drawing.Point(190, 0)
        Me.cmdDeleteBank.Name = "cmdDeleteBank"
        Me.cmdDeleteBank.Size = New System.Drawing.Size(95, 45)
        Me.cmdDeleteBank.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdDeleteBank.TabIndex = 12
        Me.cmdDeleteBank.Text = "Delete"
        '
        'Button4
        '
        Me.Button4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources.For_This_Week
        Me.Button4.Location = New System.Drawing.Point(95, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 45)
        Me.Button4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Add Previous"
        '
        'cmdAddBank
        '
        Me.cmdAddBank.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddBank.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddBank.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddBank.Image = My.Resources.Resources.Add_New
        Me.cmdAddBank.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddBank.Name = "cmdAddBank"
        Me.cmdAddBank.Size = New System.Drawing.Size(95, 45)
        Me.cmdAddBank.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdAddBank.TabIndex = 0
        Me.cmdAddBank.Text = "Add"
        '
        'TabPageCashierTo
        '
        Me.TabPageCashierTo.Controls.Add(Me.C1TrueDBGrid2)
        Me.TabPageCashierTo.Controls.Add(Me.Panel2)
        Me.TabPageCashierTo.Location = New System.Drawing.Point(1, 24)
        Me.TabPageCashierTo.Name = "TabPageCashierTo"
        Me.TabPageCashierTo.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.TabPageCashierTo.Size = New System.Drawing.Size(924, 537)
        Me.TabPageCashierTo.TabIndex = 2
        Me.TabPageCashierTo.Text = "Cashier To"
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AllowUpdate = False
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.CaptionHeight = 17
        Me.C1TrueDBGrid2.DataSource = Me.BankBindingSource
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RowHeight = 24
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(911, 482)
        Me.C1TrueDBGrid2.TabIndex = 2
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.CmboUser)
        Me.Panel2.Controls.Add(Me.CmdReturn1)
        Me.Panel2.Controls.Add(Me.cmdDelteCashierTo)
        Me.Panel2.Controls.Add(Me.cmdAddCashierto)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(911, 45)
        Me.Panel2.TabIndex = 17
        '
        'CmboUser
        '
        Me.CmboUser.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.CmboUser.AutoSelect = True
        Me.CmboUser.Caption = ""
        Me.CmboUser.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.CmboUser.DataSource = Me.UsersBindingSource
        Me.CmboUser.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.CmboUser.DisplayMember = "Name"
        Me.CmboUser.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmboUser.EditorBackColor = System.Drawing.SystemColors.Window
        Me.CmboUser.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboUser.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.CmboUser.Images.Add(CType(resources.GetObject("CmboUser.Images"), System.Drawing.Image))
        Me.CmboUser.ItemHeight = 20
        Me.CmboUser.Location = New System.Drawing.Point(285, 0)
        Me.CmboUser.MatchEntryTimeout = CType(2000, Long)
        Me.CmboUser.MaxDropDownItems = CType(5, Short)
        Me.CmboUser.MaxLength = 32767
        Me.CmboUser.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.CmboUser.Name = "CmboUser"
        Me.CmboUser.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.CmboUser.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.CmboUser.Size = New System.Drawing.Size(342, 32)
        Me.CmboUser.TabIndex = 0
        Me.CmboUser.Text = "C1Combo1"
        Me.CmboUser.PropBag = resources.GetString("CmboUser.PropBag")
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.POSDataSet1
        '
        'POSDataSet1
        '
        Me.POSDataSet1.DataSetName = "POSDataSet"
        Me.POSDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CmdReturn1
        '
        Me.CmdReturn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CmdReturn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.CmdReturn1.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdReturn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdReturn1.Image = My.Resources.Resources.nav_left1
        Me.CmdReturn1.Location = New System.Drawing.Point(190, 0)
        Me.CmdReturn1.Name = "CmdReturn1"
        Me.CmdReturn1.Size = New System.Drawing.Size(95, 45)
        Me.CmdReturn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CmdReturn1.TabIndex = 13
        Me.CmdReturn1.Text = "Return"
        '
        'cmdDelteCashierTo
        '
        Me.cmdDelteCashierTo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelteCashierTo.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDelteCashierTo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDelteCashierTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelteCashierTo.Image = My.Resources.Resources.Delete
        Me.cmdDelteCashierTo.Location = New System.Drawing.Point(95, 0)
        Me.cmdDelteCashierTo.Name = "cmdDelteCashierTo"
        Me.cmdDelteCashierTo.Size = New System.Drawing.Size(95, 45)
        Me.cmdDelteCashierTo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdDelteCashierTo.TabIndex = 12
        Me.cmdDelteCashierTo.Text = "Delete"
        '
        'cmdAddCashierto
        '
        Me.cmdAddCashierto.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddCashierto.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddCashierto.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddCashierto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddCashierto.Image = My.Resources.Resources.Add_New
        Me.cmdAddCashierto.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddCashierto.Name = "cmdAddCashierto"
        Me.cmdAddCashierto.Size = New System.Drawing.Size(95, 45)
        Me.cmdAddCashierto.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdAddCashierto.TabIndex = 0
        Me.cmdAddCashierto.Text = "Add"
        '
        'C1DockingTabPage4
        '
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(924, 537)
        Me.C1DockingTabPage4.TabIndex = 3
        Me.C1DockingTabPage4.Text = "Cashier From"
        '
        'TabPagePaidOut
        '
        Me.TabPagePaidOut.Controls.Add(Me.GroupDatePaidOut)
        Me.TabPagePaidOut.Controls.Add(Me.C1TrueDBGrid3)
        Me.TabPagePaidOut.Controls.Add(Me.Panel3)
        Me.TabPagePaidOut.Location = New System.Drawing.Point(1, 24)
        Me.TabPagePaidOut.Name = "TabPagePaidOut"
        Me.TabPagePaidOut.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.TabPagePaidOut.Size = New System.Drawing.Size(924, 537)
        Me.TabPagePaidOut.TabIndex = 4
        Me.TabPagePaidOut.Text = "PaidOut"
        '
        'GroupDatePaidOut
        '
        Me.GroupDatePaidOut.Controls.Add(Me.C1Button4)
        Me.GroupDatePaidOut.Controls.Add(Me.C1Button5)
        Me.GroupDatePaidOut.Controls.Add(Me.MonthCalendar2)
        Me.GroupDatePaidOut.Location = New System.Drawing.Point(285, 178)
        Me.GroupDatePaidOut.Name = "GroupDatePaidOut"
        Me.GroupDatePaidOut.Size = New System.Drawing.Size(249, 235)
        Me.GroupDatePaidOut.TabIndex = 8
        Me.GroupDatePaidOut.Text = "Date"
        Me.GroupDatePaidOut.Visible = False
        '
        'C1Button4
        '
        Me.C1Button4.Location = New System.Drawing.Point(144, 193)
        Me.C1Button4.Name = "C1Button4"
        Me.C1Button4.Size = New System.Drawing.Size(94, 29)
        Me.C1Button4.TabIndex = 2
        Me.C1Button4.Text = "Add"
        Me.C1Button4.UseVisualStyleBackColor = True
        Me.C1Button4.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Black
        '
        'C1Button5
        '
        Me.C1Button5.Location = New System.Drawing.Point(11, 193)
        Me.C1Button5.Name = "C1Button5"
        Me.C1Button5.Size = New System.Drawing.Size(94, 29)
        Me.C1Button5.TabIndex = 1
        Me.C1Button5.Text = "Cancel"
        Me.C1Button5.UseVisualStyleBackColor = True
        Me.C1Button5.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Black
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(11, 19)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 0
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AllowUpdate = False
        Me.C1TrueDBGrid3.AlternatingRows = True
        Me.C1TrueDBGrid3.CaptionHeight = 17
        Me.C1TrueDBGrid3.DataSource = Me.BankBindingSource
        Me.C1TrueDBGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid3.ExtendRightColumn = True
        Me.C1TrueDBGrid3.FilterBar = True
        Me.C1TrueDBGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid3.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.RowHeight = 24
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(911, 482)
        Me.C1TrueDBGrid3.TabIndex = 2
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdReturn3)
        Me.Panel3.Controls.Add(Me.cmdDeletePaidOut)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.cmdAddPaidOut)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(911, 45)
        Me.Panel3.TabIndex = 17
        '
        'cmdReturn3
        '
        Me.cmdReturn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdReturn3.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn3.Image = My.Resources.Resources.nav_left1
        Me.cmdReturn3.Location = New System.Drawing.Point(285, 0)
        Me.cmdReturn3.Name = "cmdReturn3"
        Me.cmdReturn3.Size = New System.Drawing.Size(95, 45)
        Me.cmdReturn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdReturn3.TabIndex = 13
        Me.cmdReturn3.Text = "Return"
        '
        'cmdDeletePaidOut
        '
        Me.cmdDeletePaidOut.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeletePaidOut.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDeletePaidOut.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDeletePaidOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeletePaidOut.Image = My.Resources.Resources.Delete
        Me.cmdDeletePaidOut.Location = New System.Drawing.Point(190, 0)
        Me.cmdDeletePaidOut.Name = "cmdDeletePaidOut"
        Me.cmdDeletePaidOut.Size = New System.Drawing.Size(95, 45)
        Me.cmdDeletePaidOut.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdDeletePaidOut.TabIndex = 12
        Me.cmdDeletePaidOut.Text = "Delete"
        '
        'Button5
        '
        Me.Button5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = My.Resources.Resources.For_This_Week
        Me.Button5.Location = New System.Drawing.Point(95, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 45)
        Me.Button5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Add Previous"
        '
        'cmdAddPaidOut
        '
        Me.cmdAddPaidOut.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddPaidOut.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddPaidOut.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddPaidOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddPaidOut.Image = My.Resources.Resources.Add_New
        Me.cmdAddPaidOut.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddPaidOut.Name = "cmdAddPaidOut"
        Me.cmdAddPaidOut.Size = New System.Drawing.Size(95, 45)
        Me.cmdAddPaidOut.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdAddPaidOut.TabIndex = 0
        Me.cmdAddPaidOut.Text = "Add"
        '
        'TabPageCashLoanFromOther
        '
        Me.TabPageCashLoanFromOther.Controls.Add(Me.C1TrueDBGrid4)
        Me.TabPageCashLoanFromOther.Controls.Add(Me.Panel4)
        Me.TabPageCashLoanFromOther.Location = New System.Drawing.Point(1, 24)
        Me.TabPageCashLoanFromOther.Name = "TabPageCashLoanFromOther"
        Me.TabPageCashLoanFromOther.Size = New System.Drawing.Size(924, 537)
        Me.TabPageCashLoanFromOther.TabIndex = 5
        Me.TabPageCashLoanFromOther.Text = "Cash Loan"
        '
        'C1TrueDBGrid4
        '
        Me.C1TrueDBGrid4.AllowUpdate = False
        Me.C1TrueDBGrid4.AlternatingRows = True
        Me.C1TrueDBGrid4.CaptionHeight = 17
        Me.C1TrueDBGrid4.DataSource = Me.BankBindingSource
        Me.C1TrueDBGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid4.ExtendRightColumn = True
        Me.C1TrueDBGrid4.FilterBar = True
        Me.C1TrueDBGrid4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid4.Images.Add(CType(resources.GetObject("C1TrueDBGrid4.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid4.Location = New System.Drawing.Point(0, 45)
        Me.C1TrueDBGrid4.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid4.Name = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid4.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid4.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid4.RowHeight = 24
        Me.C1TrueDBGrid4.Size = New System.Drawing.Size(924, 492)
        Me.C1TrueDBGrid4.TabIndex = 4
        Me.C1TrueDBGrid4.Text = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PropBag = resources.GetString("C1TrueDBGrid4.PropBag")
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.cmdDelCashLoan)
        Me.Panel4.Controls.Add(Me.cmdAddCashLoan)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(924, 45)
        Me.Panel4.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.nav_left1
        Me.Button1.Location = New System.Drawing.Point(190, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 45)
        Me.Button1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Return"
        '
        'cmdDelCashLoan
        '
        Me.cmdDelCashLoan.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelCashLoan.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDelCashLoan.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdDelCashLoan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelCashLoan.Image = My.Resources.Resources.Delete
        Me.cmdDelCashLoan.Location = New System.Drawing.Point(95, 0)
        Me.cmdDelCashLoan.Name = "cmdDelCashLoan"
        Me.cmdDelCashLoan.Size = New System.Drawing.Size(95, 45)
        Me.cmdDelCashLoan.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdDelCashLoan.TabIndex = 12
        Me.cmdDelCashLoan.Text = "Delete"
        '
        'cmdAddCashLoan
        '
        Me.cmdAddCashLoan.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddCashLoan.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddCashLoan.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddCashLoan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddCashLoan.Image = My.Resources.Resources.Add_New
        Me.cmdAddCashLoan.Location = New System.Drawing.Point(0, 0)
        Me.cmdAddCashLoan.Name = "cmdAddCashLoan"
        Me.cmdAddCashLoan.Size = New System.Drawing.Size(95, 45)
        Me.cmdAddCashLoan.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdAddCashLoan.TabIndex = 0
        Me.cmdAddCashLoan.Text = "Add"
        '
        'TabPageReports
        '
        Me.TabPageReports.Controls.Add(Me.C1PrintPreviewControl1)
        Me.TabPageReports.Controls.Add(Me.Panel8)
        Me.TabPageReports.Location = New System.Drawing.Point(1, 24)
        Me.TabPageReports.Name = "TabPageReports"
        Me.TabPageReports.Size = New System.Drawing.Size(924, 537)
        Me.TabPageReports.TabIndex = 6
        Me.TabPageReports.Text = "Report"
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(0, 55)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.NavigationPanelVisible = False
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(724, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 478)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(924, 482)
        Me.C1PrintPreviewControl1.StatusBarVisible = False
        Me.C1PrintPreviewControl1.TabIndex = 6
        Me.C1PrintPreviewControl1.Text = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Open.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Tag = "C1PreviewActionEnum.FileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.ToolTipText = "Open File"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.PageSetup.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Tag = "C1PreviewActionEnum.PageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.ToolTipText = "Page Setup"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Name = "btnPrint"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ToolTipText = "Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Reflow.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Name = "btnReflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Tag = "C1PreviewActionEnum.Reflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.ToolTipText = "Reflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Save.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Name = "btnFileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Tag = "C1PreviewActionEnum.FileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.ToolTipText = "Save File"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Name = "btnGoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Tag = "C1PreviewActionEnum.GoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ToolTipText = "Go To First Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Name = "btnGoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Tag = "C1PreviewActionEnum.GoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ToolTipText = "Go To Last Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Name = "btnGoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Tag = "C1PreviewActionEnum.GoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ToolTipText = "Go To Next Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Name = "btnGoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Tag = "C1PreviewActionEnum.GoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ToolTipText = "Go To Previous Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Name = "btnHistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Tag = "C1PreviewActionEnum.HistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ToolTipText = "Next View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Name = "btnHistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Tag = "C1PreviewActionEnum.HistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ToolTipText = "Previous View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Name = "lblOfPages"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Size = New System.Drawing.Size(27, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Tag = "C1PreviewActionEnum.GoPageCount"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Text = "of 0"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Name = "lblPage"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Size = New System.Drawing.Size(33, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Tag = "C1PreviewActionEnum.GoPageLabel"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Text = "Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Name = "txtPageNo"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Size = New System.Drawing.Size(34, 25)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Tag = "C1PreviewActionEnum.GoPageNumber"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.PageNo.Text = "1"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.ToolTipPageNo = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Checked = True
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Continuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Name = "btnPageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Tag = "C1PreviewActionEnum.PageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.ToolTipText = "Continuous View"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Facing.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Name = "btnPageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Tag = "C1PreviewActionEnum.PageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.ToolTipText = "Pages Facing View"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Name = "btnPageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Tag = "C1PreviewActionEnum.PageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.ToolTipText = "Pages Facing Continuous View"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Single.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Name = "btnPageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Tag = "C1PreviewActionEnum.PageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.ToolTipText = "Single Page View"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Find.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Name = "btnFind"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Tag = "C1PreviewActionEnum.Find"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.ToolTipText = "Find Text"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Checked = True
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Hand.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Name = "btnHandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Tag = "C1PreviewActionEnum.HandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ToolTipText = "Hand Tool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Tag = "C1PreviewActionEnum.SelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.ToolTipText = "Text Select Tool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Name = "dropZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Size = New System.Drawing.Size(13, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Tag = "C1PreviewActionEnum.ZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomIn = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomOut = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomFactor = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomIn = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomOut = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomTool = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Name = "txtZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Size = New System.Drawing.Size(34, 25)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Name = "btnZoomIn"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Name = "itemZoomInTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Name = "btnZoomOut"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Name = "itemZoomOutTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool, Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool})
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(16, 22)
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.cmdPrint)
        Me.Panel8.Controls.Add(Me.cmboReconDate)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(924, 55)
        Me.Panel8.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(211, 35)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Report Date"
        '
        'cmboReconDate
        '
        Me.cmboReconDate.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.cmboReconDate.AutoSelect = True
        Me.cmboReconDate.Caption = ""
        Me.cmboReconDate.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmboReconDate.ColumnWidth = 100
        Me.cmboReconDate.DataSource = Me.BankReconBindingSource
        Me.cmboReconDate.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.cmboReconDate.DisplayMember = "ReconDate"
        Me.cmboReconDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmboReconDate.EditorBackColor = System.Drawing.SystemColors.Window
        Me.cmboReconDate.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboReconDate.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.cmboReconDate.Images.Add(CType(resources.GetObject("cmboReconDate.Images"), System.Drawing.Image))
        Me.cmboReconDate.ItemHeight = 20
        Me.cmboReconDate.Location = New System.Drawing.Point(211, 0)
        Me.cmboReconDate.MatchEntryTimeout = CType(2000, Long)
        Me.cmboReconDate.MaxDropDownItems = CType(5, Short)
        Me.cmboReconDate.MaxLength = 32767
        Me.cmboReconDate.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.cmboReconDate.Name = "cmboReconDate"
        Me.cmboReconDate.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.cmboReconDate.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.cmboReconDate.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.cmboReconDate.Size = New System.Drawing.Size(342, 32)
        Me.cmboReconDate.TabIndex = 0
        Me.cmboReconDate.Text = "C1Combo1"
        Me.cmboReconDate.PropBag = resources.GetString("cmboReconDate.PropBag")
        '
        'BankReconBindingSource
        '
        Me.BankReconBindingSource.DataMember = "Bank_Recon"
        Me.BankReconBindingSource.DataSource = Me.POSDataSet
        '
        'TabPageManual
        '
        Me.TabPageManual.Controls.Add(Me.DateTimePicker2)
        Me.TabPageManual.Controls.Add(Me.DateTimePicker1)
        Me.TabPageManual.Controls.Add(Me.C1Button1)
        Me.TabPageManual.Controls.Add(Me.Panel9)
        Me.TabPageManual.Location = New System.Drawing.Point(1, 24)
        Me.TabPageManual.Name = "TabPageManual"
        Me.TabPageManual.Size = New System.Drawing.Size(924, 537)
        Me.TabPageManual.TabIndex = 7
        Me.TabPageManual.Text = "Manual"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(451, 101)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(124, 20)
        Me.DateTimePicker2.TabIndex = 8
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(321, 101)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(124, 20)
        Me.DateTimePicker1.TabIndex = 7
        '
        'C1Button1
        '
        Me.C1Button1.Location = New System.Drawing.Point(321, 166)
        Me.C1Button1.Name = "C1Button1"
        Me.C1Button1.Size = New System.Drawing.Size(254, 84)
        Me.C1Button1.TabIndex = 6
        Me.C1Button1.Text = "Run"
        Me.C1Button1.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Button3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 473)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(924, 64)
        Me.Panel9.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(702, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(193, 49)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Return"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DateTimeMain
        '
        Me.DateTimeMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeMain.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimeMain.Location = New System.Drawing.Point(638, 4)
        Me.DateTimeMain.Name = "DateTimeMain"
        Me.DateTimeMain.Size = New System.Drawing.Size(194, 31)
        Me.DateTimeMain.TabIndex = 3
        '
        'TimerDateTime
        '
        Me.TimerDateTime.Interval = 1000
        '
        'C1Report1
        '
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'TimerStartCloseDay
        '
        Me.TimerStartCloseDay.Interval = 1000
        '
        'TimerBank
        '
        Me.TimerBank.Interval = 2700000
        Me.TimerBank.Tag = "Every 45 Minutes 2700000"
        '
        'POSDataSet2
        '
        Me.POSDataSet2.DataSetName = "POSDataSet"
        Me.POSDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BankTableAdapter
        '
        Me.BankTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'Bank_ReconTableAdapter
        '
        Me.Bank_ReconTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Panel1.Controls.Add(Me.UserControl11)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(926, 93)
        Me.Panel1.TabIndex = 15
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        Me.Label49.Size = New System.Drawing.Size(309, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Cash Reconciliation"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.C1Sizer2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 93)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(926, 63)
        Me.Panel5.TabIndex = 17
        '
        'C1Sizer2
        '
        Me.C1Sizer2.Controls.Add(Me.Button6)
        Me.C1Sizer2.Controls.Add(Me.txtTodayCashBalance)
        Me.C1Sizer2.Controls.Add(Me.DateTimeMain)
        Me.C1Sizer2.Controls.Add(Me.LabelTime)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = resources.GetString("C1Sizer2.GridDefinition")
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(926, 63)
        Me.C1Sizer2.TabIndex = 7
        Me.C1Sizer2.Text = "C1Sizer2"
        '
        'Button6
        '
        Me.Button6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = My.Resources.Resources._Date
        Me.Button6.Location = New System.Drawing.Point(836, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 36)
        Me.Button6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Button6.TabIndex = 7
        '
        'cmdPrint
        '
        Me.cmdPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Image = My.Resources.Resources.Search_Find
        Me.cmdPrint.Location = New System.Drawing.Point(553, 0)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(95, 55)
        Me.cmdPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdPrint.TabIndex = 15
        Me.cmdPrint.Text = "Search"
        '
        'Button2
        '
        Me.Button2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.nav_left1
        Me.Button2.Location = New System.Drawing.Point(648, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 55)
        Me.Button2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Return"
        '
        'ucBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucBank"
        Me.Size = New System.Drawing.Size(926, 718)
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.TabPageMain.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.TabPageBank.ResumeLayout(False)
        CType(Me.Groupdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Groupdate.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.TabPageCashierTo.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.CmboUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePaidOut.ResumeLayout(False)
        CType(Me.GroupDatePaidOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupDatePaidOut.ResumeLayout(False)
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.TabPageCashLoanFromOther.ResumeLayout(False)
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.TabPageReports.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.cmboReconDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankReconBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageManual.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.C1Sizer2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
