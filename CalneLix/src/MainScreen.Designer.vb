<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainScreen
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainScreen))
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame3 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame4 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame5 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement22 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement25 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement26 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement27 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement28 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement29 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement30 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement31 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement32 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement33 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement34 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement35 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement36 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement37 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement38 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement39 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement40 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement41 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.lblDate = New DevComponents.DotNetBar.LabelItem()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.lblTime = New DevComponents.DotNetBar.LabelItem()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.lblVersion = New DevComponents.DotNetBar.LabelItem()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.TileRegister = New DevExpress.XtraEditors.TileItem()
        Me.TileReports = New DevExpress.XtraEditors.TileItem()
        Me.TileCustomer = New DevExpress.XtraEditors.TileItem()
        Me.TileElecJournal = New DevExpress.XtraEditors.TileItem()
        Me.TileDashBoard = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.TileProducts = New DevExpress.XtraEditors.TileItem()
        Me.TileChangePrices = New DevExpress.XtraEditors.TileItem()
        Me.TileOpenInventory = New DevExpress.XtraEditors.TileItem()
        Me.TileReceiving = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup4 = New DevExpress.XtraEditors.TileGroup()
        Me.TileCashierMonitoring = New DevExpress.XtraEditors.TileItem()
        Me.TileBilling = New DevExpress.XtraEditors.TileItem()
        Me.TileCreditCards = New DevExpress.XtraEditors.TileItem()
        Me.TileWIC = New DevExpress.XtraEditors.TileItem()
        Me.TileCheckFile = New DevExpress.XtraEditors.TileItem()
        Me.TileMessaging = New DevExpress.XtraEditors.TileItem()
        Me.TileShelfLabels = New DevExpress.XtraEditors.TileItem()
        Me.TileWorkOrder = New DevExpress.XtraEditors.TileItem()
        Me.TilePurchaseOrder = New DevExpress.XtraEditors.TileItem()
        Me.TileCalendar = New DevExpress.XtraEditors.TileItem()
        Me.TileTotes = New DevExpress.XtraEditors.TileItem()
        Me.TileItemDandH = New DevExpress.XtraEditors.TileItem()
        Me.TileCalculator = New DevExpress.XtraEditors.TileItem()
        Me.TileItemBank = New DevExpress.XtraEditors.TileItem()
        Me.TileService = New DevExpress.XtraEditors.TileItem()
        Me.TileVendor = New DevExpress.XtraEditors.TileItem()
        Me.TileTimeClock = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup5 = New DevExpress.XtraEditors.TileGroup()
        Me.TileSettings = New DevExpress.XtraEditors.TileItem()
        Me.TileSecLevel = New DevExpress.XtraEditors.TileItem()
        Me.TileUsers = New DevExpress.XtraEditors.TileItem()
        Me.TileTouchSetup = New DevExpress.XtraEditors.TileItem()
        Me.TileReasonCode = New DevExpress.XtraEditors.TileItem()
        Me.TileDiscCode = New DevExpress.XtraEditors.TileItem()
        Me.TileLogOut = New DevExpress.XtraEditors.TileItem()
        Me.TileSysInfo = New DevExpress.XtraEditors.TileItem()
        Me.MetroShell1 = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem()
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDBBackup = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(WaitForm1), True, True)
        Me.SuspendLayout()
        '
        'MetroStatusBar1
        '
        Me.MetroStatusBar1.BackColor = System.Drawing.Color.White
        Me.MetroStatusBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroStatusBar1.ContainerControlProcessDialogKey = True
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroStatusBar1.DragDropSupport = True
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.ForeColor = System.Drawing.Color.Black
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblDate, Me.LabelItem1, Me.lblTime, Me.LabelItem2, Me.lblVersion})
        Me.MetroStatusBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.MetroStatusBar1.Location = New System.Drawing.Point(0, 675)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.Size = New System.Drawing.Size(1185, 22)
        Me.MetroStatusBar1.TabIndex = 1
        Me.MetroStatusBar1.Text = "MetroStatusBar1"
        '
        'lblDate
        '
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Text = "12/3/2013"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "|"
        '
        'lblTime
        '
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Text = "12:00AM"
        '
        'LabelItem2
        '
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "|"
        '
        'lblVersion
        '
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Text = "12:00AM"
        '
        'TileControl1
        '
        Me.TileControl1.AllowDrag = False
        Me.TileControl1.AllowGroupHighlighting = True
        Me.TileControl1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileControl1.AllowItemHover = True
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.Gray
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileControl1.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TileControl1.BackColor = System.Drawing.Color.Transparent
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.Groups.Add(Me.TileGroup4)
        Me.TileControl1.Groups.Add(Me.TileGroup5)
        Me.TileControl1.Location = New System.Drawing.Point(0, 28)
        Me.TileControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TileControl1.MaxId = 39
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(1185, 647)
        Me.TileControl1.TabIndex = 3
        Me.TileControl1.Text = "DraleVik Dashboard"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.TileRegister)
        Me.TileGroup2.Items.Add(Me.TileReports)
        Me.TileGroup2.Items.Add(Me.TileCustomer)
        Me.TileGroup2.Items.Add(Me.TileElecJournal)
        Me.TileGroup2.Items.Add(Me.TileDashBoard)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "POS & Reporting"
        '
        'TileRegister
        '
        Me.TileRegister.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.Transparent
        Me.TileRegister.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.TileRegister.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TileRegister.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Transparent
        Me.TileRegister.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileRegister.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.TileRegister.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Transparent
        Me.TileRegister.AppearanceItem.Selected.Options.UseBorderColor = True
        TileItemElement1.Image = CType(resources.GetObject("TileItemElement1.Image"), System.Drawing.Image)
        TileItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement1.Text = "<size=12> <b>Register</size>"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileRegister.Elements.Add(TileItemElement1)
        Me.TileRegister.Id = 0
        Me.TileRegister.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileRegister.Name = "TileRegister"
        '
        'TileReports
        '
        Me.TileReports.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.TileReports.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileReports.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.TileReports.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileReports.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Black
        Me.TileReports.AppearanceItem.Selected.Options.UseBorderColor = True
        TileItemElement2.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TileItemElement2.Appearance.Normal.Options.UseBackColor = True
        TileItemElement2.Image = CType(resources.GetObject("TileItemElement2.Image"), System.Drawing.Image)
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Text = "<size=12> <b>Reports</size>"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileReports.Elements.Add(TileItemElement2)
        TileItemElement3.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TileItemElement3.Appearance.Normal.Options.UseBackColor = True
        TileItemElement3.Image = CType(resources.GetObject("TileItemElement3.Image"), System.Drawing.Image)
        TileItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement3.Text = "<size=12> <b>Reports</size>"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame1.Elements.Add(TileItemElement3)
        TileItemFrame1.Image = CType(resources.GetObject("TileItemFrame1.Image"), System.Drawing.Image)
        TileItemElement4.Text = "YTD Sales"
        TileItemElement5.Text = "element1"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame2.Elements.Add(TileItemElement4)
        TileItemFrame2.Elements.Add(TileItemElement5)
        TileItemElement6.Text = "Todays Sales"
        TileItemElement7.Text = "element1"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame3.Elements.Add(TileItemElement6)
        TileItemFrame3.Elements.Add(TileItemElement7)
        Me.TileReports.Frames.Add(TileItemFrame1)
        Me.TileReports.Frames.Add(TileItemFrame2)
        Me.TileReports.Frames.Add(TileItemFrame3)
        Me.TileReports.Id = 1
        Me.TileReports.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileReports.Name = "TileReports"
        '
        'TileCustomer
        '
        Me.TileCustomer.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.TileCustomer.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileCustomer.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.TileCustomer.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement8.Image = CType(resources.GetObject("TileItemElement8.Image"), System.Drawing.Image)
        TileItemElement8.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement8.Text = "<size=12> <b>Customers</size>"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCustomer.Elements.Add(TileItemElement8)
        Me.TileCustomer.Id = 2
        Me.TileCustomer.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileCustomer.Name = "TileCustomer"
        '
        'TileElecJournal
        '
        Me.TileElecJournal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileElecJournal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileElecJournal.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileElecJournal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileElecJournal.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileElecJournal.AppearanceItem.Selected.Options.UseBackColor = True
        TileItemElement9.Image = CType(resources.GetObject("TileItemElement9.Image"), System.Drawing.Image)
        TileItemElement9.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement9.Text = "<size=12> <b>Electronic Journal"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileElecJournal.Elements.Add(TileItemElement9)
        Me.TileElecJournal.Id = 4
        Me.TileElecJournal.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileElecJournal.Name = "TileElecJournal"
        '
        'TileDashBoard
        '
        Me.TileDashBoard.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.TileDashBoard.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileDashBoard.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.TileDashBoard.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement10.Image = CType(resources.GetObject("TileItemElement10.Image"), System.Drawing.Image)
        TileItemElement10.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement10.Text = "<size=12> <b>Dash Board"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileDashBoard.Elements.Add(TileItemElement10)
        Me.TileDashBoard.Id = 32
        Me.TileDashBoard.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileDashBoard.Name = "TileDashBoard"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.TileProducts)
        Me.TileGroup3.Items.Add(Me.TileChangePrices)
        Me.TileGroup3.Items.Add(Me.TileOpenInventory)
        Me.TileGroup3.Items.Add(Me.TileReceiving)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = "Inventory"
        '
        'TileProducts
        '
        TileItemElement11.Image = CType(resources.GetObject("TileItemElement11.Image"), System.Drawing.Image)
        TileItemElement11.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement11.Text = "<size=15>Product</size>"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileProducts.Elements.Add(TileItemElement11)
        TileItemElement12.Image = CType(resources.GetObject("TileItemElement12.Image"), System.Drawing.Image)
        TileItemElement12.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement12.Text = "<size=15>Product</size>"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame4.Elements.Add(TileItemElement12)
        TileItemFrame4.Image = CType(resources.GetObject("TileItemFrame4.Image"), System.Drawing.Image)
        TileItemElement13.Image = CType(resources.GetObject("TileItemElement13.Image"), System.Drawing.Image)
        TileItemElement13.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement13.Text = "<size=15>Department</size>"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame5.Elements.Add(TileItemElement13)
        TileItemFrame5.Image = CType(resources.GetObject("TileItemFrame5.Image"), System.Drawing.Image)
        Me.TileProducts.Frames.Add(TileItemFrame4)
        Me.TileProducts.Frames.Add(TileItemFrame5)
        Me.TileProducts.Id = 3
        Me.TileProducts.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileProducts.Name = "TileProducts"
        '
        'TileChangePrices
        '
        Me.TileChangePrices.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileChangePrices.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileChangePrices.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileChangePrices.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement14.Appearance.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        TileItemElement14.Appearance.Hovered.Options.UseBackColor = True
        TileItemElement14.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        TileItemElement14.Appearance.Normal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        TileItemElement14.Appearance.Normal.Options.UseBackColor = True
        TileItemElement14.Appearance.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer))
        TileItemElement14.Appearance.Selected.Options.UseBackColor = True
        TileItemElement14.Image = CType(resources.GetObject("TileItemElement14.Image"), System.Drawing.Image)
        TileItemElement14.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement14.Text = "<size=10><b>Change Prices</size>"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileChangePrices.Elements.Add(TileItemElement14)
        Me.TileChangePrices.Id = 5
        Me.TileChangePrices.Name = "TileChangePrices"
        '
        'TileOpenInventory
        '
        TileItemElement15.Image = CType(resources.GetObject("TileItemElement15.Image"), System.Drawing.Image)
        TileItemElement15.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement15.Text = "<size=10><b>Take Inventory</size>"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileOpenInventory.Elements.Add(TileItemElement15)
        Me.TileOpenInventory.Id = 6
        Me.TileOpenInventory.Name = "TileOpenInventory"
        '
        'TileReceiving
        '
        Me.TileReceiving.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.TileReceiving.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileReceiving.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.TileReceiving.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement16.Image = CType(resources.GetObject("TileItemElement16.Image"), System.Drawing.Image)
        TileItemElement16.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement16.Text = "<size=15>Receiving</size>"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileReceiving.Elements.Add(TileItemElement16)
        Me.TileReceiving.Id = 7
        Me.TileReceiving.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileReceiving.Name = "TileReceiving"
        '
        'TileGroup4
        '
        Me.TileGroup4.Items.Add(Me.TileCashierMonitoring)
        Me.TileGroup4.Items.Add(Me.TileBilling)
        Me.TileGroup4.Items.Add(Me.TileCreditCards)
        Me.TileGroup4.Items.Add(Me.TileWIC)
        Me.TileGroup4.Items.Add(Me.TileCheckFile)
        Me.TileGroup4.Items.Add(Me.TileMessaging)
        Me.TileGroup4.Items.Add(Me.TileShelfLabels)
        Me.TileGroup4.Items.Add(Me.TileWorkOrder)
        Me.TileGroup4.Items.Add(Me.TilePurchaseOrder)
        Me.TileGroup4.Items.Add(Me.TileCalendar)
        Me.TileGroup4.Items.Add(Me.TileTotes)
        Me.TileGroup4.Items.Add(Me.TileItemDandH)
        Me.TileGroup4.Items.Add(Me.TileCalculator)
        Me.TileGroup4.Items.Add(Me.TileItemBank)
        Me.TileGroup4.Items.Add(Me.TileService)
        Me.TileGroup4.Items.Add(Me.TileVendor)
        Me.TileGroup4.Items.Add(Me.TileTimeClock)
        Me.TileGroup4.Name = "TileGroup4"
        Me.TileGroup4.Text = "Back Office"
        '
        'TileCashierMonitoring
        '
        Me.TileCashierMonitoring.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.TileCashierMonitoring.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileCashierMonitoring.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.TileCashierMonitoring.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement17.Image = CType(resources.GetObject("TileItemElement17.Image"), System.Drawing.Image)
        TileItemElement17.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement17.Text = "<size=12><b>Cashier Monitoring</size>"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCashierMonitoring.Elements.Add(TileItemElement17)
        Me.TileCashierMonitoring.Id = 10
        Me.TileCashierMonitoring.Name = "TileCashierMonitoring"
        '
        'TileBilling
        '
        Me.TileBilling.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBilling.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileBilling.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBilling.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement18.Image = CType(resources.GetObject("TileItemElement18.Image"), System.Drawing.Image)
        TileItemElement18.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement18.Text = "<size=12><b>Billing</size>"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBilling.Elements.Add(TileItemElement18)
        Me.TileBilling.Id = 11
        Me.TileBilling.Name = "TileBilling"
        '
        'TileCreditCards
        '
        Me.TileCreditCards.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.TileCreditCards.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileCreditCards.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.TileCreditCards.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement19.Image = CType(resources.GetObject("TileItemElement19.Image"), System.Drawing.Image)
        TileItemElement19.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement19.Text = "<size=12><b>Credit Card & Batches</size>"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCreditCards.Elements.Add(TileItemElement19)
        Me.TileCreditCards.Id = 12
        Me.TileCreditCards.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileCreditCards.Name = "TileCreditCards"
        '
        'TileWIC
        '
        TileItemElement20.Text = "<size=12><b>WIC</size>"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileWIC.Elements.Add(TileItemElement20)
        Me.TileWIC.Id = 13
        Me.TileWIC.Name = "TileWIC"
        '
        'TileCheckFile
        '
        Me.TileCheckFile.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileCheckFile.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileCheckFile.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileCheckFile.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement21.Image = CType(resources.GetObject("TileItemElement21.Image"), System.Drawing.Image)
        TileItemElement21.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement21.Text = "<size=12><b>Check File</size>"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCheckFile.Elements.Add(TileItemElement21)
        Me.TileCheckFile.Id = 14
        Me.TileCheckFile.Name = "TileCheckFile"
        '
        'TileMessaging
        '
        TileItemElement22.Image = CType(resources.GetObject("TileItemElement22.Image"), System.Drawing.Image)
        TileItemElement22.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement22.Text = "<size=12><b>Messaging</size>"
        TileItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileMessaging.Elements.Add(TileItemElement22)
        Me.TileMessaging.Id = 15
        Me.TileMessaging.Name = "TileMessaging"
        '
        'TileShelfLabels
        '
        Me.TileShelfLabels.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileShelfLabels.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileShelfLabels.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileShelfLabels.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement23.Image = CType(resources.GetObject("TileItemElement23.Image"), System.Drawing.Image)
        TileItemElement23.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement23.Text = "<size=12><b>Labels</size>"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileShelfLabels.Elements.Add(TileItemElement23)
        Me.TileShelfLabels.Id = 16
        Me.TileShelfLabels.Name = "TileShelfLabels"
        '
        'TileWorkOrder
        '
        TileItemElement24.Text = "<size=12><b>Work Order Quote"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileWorkOrder.Elements.Add(TileItemElement24)
        Me.TileWorkOrder.Id = 17
        Me.TileWorkOrder.Name = "TileWorkOrder"
        '
        'TilePurchaseOrder
        '
        Me.TilePurchaseOrder.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TilePurchaseOrder.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TilePurchaseOrder.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TilePurchaseOrder.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement25.Text = "<size=12><b>Purchase Order"
        TileItemElement25.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TilePurchaseOrder.Elements.Add(TileItemElement25)
        Me.TilePurchaseOrder.Id = 18
        Me.TilePurchaseOrder.Name = "TilePurchaseOrder"
        '
        'TileCalendar
        '
        Me.TileCalendar.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.TileCalendar.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileCalendar.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.TileCalendar.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement26.Image = CType(resources.GetObject("TileItemElement26.Image"), System.Drawing.Image)
        TileItemElement26.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement26.Text = "<size=12><b>Calendar Scheduler</size>"
        TileItemElement26.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCalendar.Elements.Add(TileItemElement26)
        Me.TileCalendar.Id = 19
        Me.TileCalendar.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileCalendar.Name = "TileCalendar"
        '
        'TileTotes
        '
        TileItemElement27.Image = CType(resources.GetObject("TileItemElement27.Image"), System.Drawing.Image)
        TileItemElement27.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement27.Text = "<size=10><b>Tote Manager</size>"
        TileItemElement27.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileTotes.Elements.Add(TileItemElement27)
        Me.TileTotes.Id = 20
        Me.TileTotes.Name = "TileTotes"
        '
        'TileItemDandH
        '
        TileItemElement28.Text = "<size=12><b>D & H</size>"
        TileItemElement28.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItemDandH.Elements.Add(TileItemElement28)
        Me.TileItemDandH.Id = 21
        Me.TileItemDandH.Name = "TileItemDandH"
        '
        'TileCalculator
        '
        TileItemElement29.Image = CType(resources.GetObject("TileItemElement29.Image"), System.Drawing.Image)
        TileItemElement29.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement29.Text = "<size=12><b>Calculator</size>"
        TileItemElement29.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileCalculator.Elements.Add(TileItemElement29)
        Me.TileCalculator.Id = 34
        Me.TileCalculator.Name = "TileCalculator"
        '
        'TileItemBank
        '
        TileItemElement30.Image = CType(resources.GetObject("TileItemElement30.Image"), System.Drawing.Image)
        TileItemElement30.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement30.Text = "<size=10><b>Cash Reconciliation</size>"
        TileItemElement30.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItemBank.Elements.Add(TileItemElement30)
        Me.TileItemBank.Id = 35
        Me.TileItemBank.Name = "TileItemBank"
        '
        'TileService
        '
        TileItemElement31.Text = "<size=12><b>Service</size>"
        TileItemElement31.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileService.Elements.Add(TileItemElement31)
        Me.TileService.Id = 36
        Me.TileService.Name = "TileService"
        '
        'TileVendor
        '
        TileItemElement32.Text = "<size=12><b>Vendor- Sales Rep</size>"
        TileItemElement32.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileVendor.Elements.Add(TileItemElement32)
        Me.TileVendor.Id = 37
        Me.TileVendor.Name = "TileVendor"
        '
        'TileTimeClock
        '
        TileItemElement33.Text = "<size=12><b>Time Clock</size>"
        TileItemElement33.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileTimeClock.Elements.Add(TileItemElement33)
        Me.TileTimeClock.Id = 38
        Me.TileTimeClock.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileTimeClock.Name = "TileTimeClock"
        '
        'TileGroup5
        '
        Me.TileGroup5.Items.Add(Me.TileSettings)
        Me.TileGroup5.Items.Add(Me.TileSecLevel)
        Me.TileGroup5.Items.Add(Me.TileUsers)
        Me.TileGroup5.Items.Add(Me.TileTouchSetup)
        Me.TileGroup5.Items.Add(Me.TileReasonCode)
        Me.TileGroup5.Items.Add(Me.TileDiscCode)
        Me.TileGroup5.Items.Add(Me.TileLogOut)
        Me.TileGroup5.Items.Add(Me.TileSysInfo)
        Me.TileGroup5.Name = "TileGroup5"
        Me.TileGroup5.Text = "POS Settings"
        '
        'TileSettings
        '
        Me.TileSettings.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TileSettings.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileSettings.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TileSettings.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileSettings.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TileSettings.AppearanceItem.Selected.BackColor2 = System.Drawing.Color.Black
        Me.TileSettings.AppearanceItem.Selected.Options.UseBackColor = True
        TileItemElement34.Image = CType(resources.GetObject("TileItemElement34.Image"), System.Drawing.Image)
        TileItemElement34.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement34.Text = "<size=12> <b>Settings</size>"
        TileItemElement34.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileSettings.Elements.Add(TileItemElement34)
        Me.TileSettings.Id = 22
        Me.TileSettings.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileSettings.Name = "TileSettings"
        '
        'TileSecLevel
        '
        Me.TileSecLevel.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TileSecLevel.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileSecLevel.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TileSecLevel.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement35.Image = CType(resources.GetObject("TileItemElement35.Image"), System.Drawing.Image)
        TileItemElement35.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement35.Text = "<size=12><b>Security Level</size>"
        TileItemElement35.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileSecLevel.Elements.Add(TileItemElement35)
        Me.TileSecLevel.Id = 25
        Me.TileSecLevel.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileSecLevel.Name = "TileSecLevel"
        '
        'TileUsers
        '
        TileItemElement36.Image = CType(resources.GetObject("TileItemElement36.Image"), System.Drawing.Image)
        TileItemElement36.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement36.Text = "<size=12><b>Users</size>"
        TileItemElement36.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileUsers.Elements.Add(TileItemElement36)
        Me.TileUsers.Id = 26
        Me.TileUsers.Name = "TileUsers"
        '
        'TileTouchSetup
        '
        Me.TileTouchSetup.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.TileTouchSetup.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileTouchSetup.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.TileTouchSetup.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement37.Text = "<size=12><b>Touch Setup"
        TileItemElement37.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileTouchSetup.Elements.Add(TileItemElement37)
        Me.TileTouchSetup.Id = 27
        Me.TileTouchSetup.Name = "TileTouchSetup"
        '
        'TileReasonCode
        '
        TileItemElement38.Text = "<size=12><b>Reason Codes</size>"
        TileItemElement38.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileReasonCode.Elements.Add(TileItemElement38)
        Me.TileReasonCode.Id = 28
        Me.TileReasonCode.Name = "TileReasonCode"
        '
        'TileDiscCode
        '
        TileItemElement39.Text = "<size=12><b>Discount Codes</size>"
        TileItemElement39.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileDiscCode.Elements.Add(TileItemElement39)
        Me.TileDiscCode.Id = 29
        Me.TileDiscCode.Name = "TileDiscCode"
        '
        'TileLogOut
        '
        Me.TileLogOut.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.TileLogOut.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileLogOut.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.TileLogOut.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement40.Image = CType(resources.GetObject("TileItemElement40.Image"), System.Drawing.Image)
        TileItemElement40.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement40.Text = "<size=12><b>Log out</size>"
        TileItemElement40.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileLogOut.Elements.Add(TileItemElement40)
        Me.TileLogOut.Id = 30
        Me.TileLogOut.Name = "TileLogOut"
        '
        'TileSysInfo
        '
        TileItemElement41.Image = CType(resources.GetObject("TileItemElement41.Image"), System.Drawing.Image)
        TileItemElement41.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement41.Text = "<size=12>System info</size>"
        TileItemElement41.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileSysInfo.Elements.Add(TileItemElement41)
        Me.TileSysInfo.Id = 31
        Me.TileSysInfo.Name = "TileSysInfo"
        Me.TileSysInfo.Visible = False
        '
        'MetroShell1
        '
        Me.MetroShell1.BackColor = System.Drawing.Color.White
        Me.MetroShell1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroShell1.CaptionVisible = True
        Me.MetroShell1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroShell1.ForeColor = System.Drawing.Color.Black
        Me.MetroShell1.HelpButtonText = Nothing
        Me.MetroShell1.HelpButtonVisible = False
        Me.MetroShell1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.MetroShell1.Location = New System.Drawing.Point(0, 1)
        Me.MetroShell1.Name = "MetroShell1"
        Me.MetroShell1.SettingsButtonVisible = False
        Me.MetroShell1.Size = New System.Drawing.Size(1185, 27)
        Me.MetroShell1.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.MetroShell1.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.MetroShell1.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.MetroShell1.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.MetroShell1.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.MetroShell1.SystemText.QatDialogAddButton = "&Add >>"
        Me.MetroShell1.SystemText.QatDialogCancelButton = "Cancel"
        Me.MetroShell1.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.MetroShell1.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.MetroShell1.SystemText.QatDialogOkButton = "OK"
        Me.MetroShell1.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.MetroShell1.SystemText.QatDialogRemoveButton = "&Remove"
        Me.MetroShell1.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.MetroShell1.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.MetroShell1.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.MetroShell1.TabIndex = 0
        Me.MetroShell1.TabStripFont = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroShell1.Text = "Test"
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.BeginGroup = True
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'TimerDBBackup
        '
        Me.TimerDBBackup.Interval = 2700000
        Me.TimerDBBackup.Tag = "Every 45 Minutes 2700000"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        Me.Timer1.Tag = "15 min =900000"
        '
        'MainScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderColor = New DevComponents.DotNetBar.Metro.BorderColors(System.Drawing.Color.Empty, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer)), System.Drawing.Color.Empty, System.Drawing.Color.Empty)
        Me.BorderThickness = New DevComponents.DotNetBar.Metro.Thickness(0.0R, 10.0R, 0.0R, 0.0R)
        Me.ClientSize = New System.Drawing.Size(1186, 698)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.MetroShell1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "MainScreen"
        Me.Text = "DraleVik Corp"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileRegister As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileReports As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCustomer As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileElecJournal As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileProducts As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileChangePrices As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileOpenInventory As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileReceiving As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup4 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileCashierMonitoring As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileBilling As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCreditCards As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileWIC As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCheckFile As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileMessaging As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileShelfLabels As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileWorkOrder As DevExpress.XtraEditors.TileItem
    Friend WithEvents TilePurchaseOrder As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCalendar As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileTotes As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup5 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileSettings As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileSecLevel As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileUsers As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileTouchSetup As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileReasonCode As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileDiscCode As DevExpress.XtraEditors.TileItem
    Friend WithEvents MetroShell1 As DevComponents.DotNetBar.Metro.MetroShell
    Friend WithEvents QatCustomizeItem1 As DevComponents.DotNetBar.QatCustomizeItem
    Friend WithEvents TimerClock As System.Windows.Forms.Timer
    Friend WithEvents TimerDBBackup As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TileLogOut As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileSysInfo As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileDashBoard As DevExpress.XtraEditors.TileItem
    Private WithEvents TileItemDandH As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileCalculator As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItemBank As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileService As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileVendor As DevExpress.XtraEditors.TileItem
    Public WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient
    Friend WithEvents TileTimeClock As DevExpress.XtraEditors.TileItem
    Friend WithEvents lblDate As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lblTime As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lblVersion As DevComponents.DotNetBar.LabelItem
    Public WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
