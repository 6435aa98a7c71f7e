<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDandH_Main
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDandH_Main))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabMain = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGridMain = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.C1DockingTabReceiveOrder = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.DandHOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelSide = New System.Windows.Forms.Panel()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabDate1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DateEdit2 = New C1.Win.C1Input.C1DateEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.C1DateEdit1 = New C1.Win.C1Input.C1DateEdit()
        Me.cmdupdateStatus = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.C1DockingTabDate2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DateEdit3 = New C1.Win.C1Input.C1DateEdit()
        Me.C1DateEdit4 = New C1.Win.C1Input.C1DateEdit()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonTabMain = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup51 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdImportDatafromFTP = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdfilltable = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdNewItem = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdCreateXmlOrder = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdReceive = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabReceive = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ccmdSearchReceive = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdupdateRec = New C1.Win.C1Ribbon.RibbonButton()
        Me.DandHOrderTableAdapter = New CalneLix.POSDataSetTableAdapters.DandHOrderTableAdapter()
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.Panel9.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabMain.SuspendLayout()
        CType(Me.C1TrueDBGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabReceiveOrder.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DandHOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.PanelSide.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.C1DockingTabDate1.SuspendLayout()
        CType(Me.C1DateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabDate2.SuspendLayout()
        CType(Me.C1DateEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1077, 93)
        Me.Panel9.TabIndex = 16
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
        Me.Label49.Location = New System.Drawing.Point(68, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(142, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "D and H"
        Me.Label49.UseMnemonic = False
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabMain)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabReceiveOrder)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 2
        Me.C1DockingTab1.Size = New System.Drawing.Size(1077, 600)
        Me.C1DockingTab1.TabIndex = 17
        Me.C1DockingTab1.VisualStyleBase = CType(11, C1.Win.C1Command.VisualStyle)
        '
        'C1DockingTabMain
        '
        Me.C1DockingTabMain.Controls.Add(Me.C1TrueDBGridMain)
        Me.C1DockingTabMain.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabMain.Name = "C1DockingTabMain"
        Me.C1DockingTabMain.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabMain.Size = New System.Drawing.Size(1075, 575)
        Me.C1DockingTabMain.TabIndex = 0
        Me.C1DockingTabMain.Text = "Main"
        '
        'C1TrueDBGridMain
        '
        Me.C1TrueDBGridMain.AlternatingRows = True
        Me.C1TrueDBGridMain.CaptionHeight = 17
        Me.C1TrueDBGridMain.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.C1TrueDBGridMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGridMain.ExtendRightColumn = True
        Me.C1TrueDBGridMain.FilterBar = True
        Me.C1TrueDBGridMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGridMain.Images.Add(CType(resources.GetObject("C1TrueDBGridMain.Images"), System.Drawing.Image))
        Me.C1TrueDBGridMain.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGridMain.Name = "C1TrueDBGridMain"
        Me.C1TrueDBGridMain.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGridMain.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGridMain.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGridMain.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGridMain.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGridMain.RowHeight = 20
        Me.C1TrueDBGridMain.Size = New System.Drawing.Size(1062, 565)
        Me.C1TrueDBGridMain.TabIndex = 1
        Me.C1TrueDBGridMain.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGridMain.PropBag = resources.GetString("C1TrueDBGridMain.PropBag")
        '
        'C1DockingTabReceiveOrder
        '
        Me.C1DockingTabReceiveOrder.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabReceiveOrder.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabReceiveOrder.Name = "C1DockingTabReceiveOrder"
        Me.C1DockingTabReceiveOrder.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.C1DockingTabReceiveOrder.Size = New System.Drawing.Size(1075, 575)
        Me.C1DockingTabReceiveOrder.TabIndex = 1
        Me.C1DockingTabReceiveOrder.Text = "Receive Order"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.DataSource = Me.DandHOrderBindingSource
        Me.C1TrueDBGrid1.DataView = CType(3, C1.Win.C1TrueDBGrid.DataViewEnum)
        Me.C1TrueDBGrid1.DirectionAfterEnter = C1.Win.C1TrueDBGrid.DirectionAfterEnterEnum.MoveDown
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FetchRowStyles = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1062, 575)
        Me.C1TrueDBGrid1.TabIndex = 1
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'DandHOrderBindingSource
        '
        Me.DandHOrderBindingSource.DataMember = "DandHOrder"
        Me.DandHOrderBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.PanelSide)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1075, 575)
        Me.C1DockingTabPage1.TabIndex = 2
        Me.C1DockingTabPage1.Text = "Page1"
        '
        'PanelSide
        '
        Me.PanelSide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSide.Controls.Add(Me.C1DockingTab2)
        Me.PanelSide.Controls.Add(Me.Panel1)
        Me.PanelSide.Location = New System.Drawing.Point(610, 3)
        Me.PanelSide.Name = "PanelSide"
        Me.PanelSide.Size = New System.Drawing.Size(396, 592)
        Me.PanelSide.TabIndex = 7
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BackColor = System.Drawing.Color.White
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabDate1)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabDate2)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 3
        Me.C1DockingTab2.Size = New System.Drawing.Size(394, 497)
        Me.C1DockingTab2.TabIndex = 11
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab2.VisualStyleBase = CType(11, C1.Win.C1Command.VisualStyle)
        '
        'C1DockingTabDate1
        '
        Me.C1DockingTabDate1.Controls.Add(Me.C1DateEdit2)
        Me.C1DockingTabDate1.Controls.Add(Me.Label2)
        Me.C1DockingTabDate1.Controls.Add(Me.C1DateEdit1)
        Me.C1DockingTabDate1.Controls.Add(Me.cmdupdateStatus)
        Me.C1DockingTabDate1.Controls.Add(Me.MetroLabel1)
        Me.C1DockingTabDate1.Controls.Add(Me.Label3)
        Me.C1DockingTabDate1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabDate1.Name = "C1DockingTabDate1"
        Me.C1DockingTabDate1.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabDate1.TabIndex = 0
        Me.C1DockingTabDate1.Text = "Date1"
        '
        'C1DateEdit2
        '
        Me.C1DateEdit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'C1DateEdit2.Calendar
        '
        Me.C1DateEdit2.Calendar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1DateEdit2.Calendar.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.C1DateEdit2.Calendar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        Me.C1DateEdit2.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit2.EditFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DateEdit2.Location = New System.Drawing.Point(16, 121)
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.Size = New System.Drawing.Size(179, 27)
        Me.C1DateEdit2.TabIndex = 192
        Me.C1DateEdit2.Tag = Nothing
        Me.C1DateEdit2.Value = New Date(2009, 1, 7, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(16, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 21)
        Me.Label2.TabIndex = 191
        Me.Label2.Text = "To"
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'C1DateEdit1.Calendar
        '
        Me.C1DateEdit1.Calendar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1DateEdit1.Calendar.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.C1DateEdit1.Calendar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        Me.C1DateEdit1.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit1.EditFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DateEdit1.Location = New System.Drawing.Point(16, 63)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Size = New System.Drawing.Size(179, 27)
        Me.C1DateEdit1.TabIndex = 190
        Me.C1DateEdit1.Tag = Nothing
        Me.C1DateEdit1.Value = New Date(2009, 1, 7, 0, 0, 0, 0)
        '
        'cmdupdateStatus
        '
        Me.cmdupdateStatus.Highlight = True
        Me.cmdupdateStatus.Location = New System.Drawing.Point(16, 181)
        Me.cmdupdateStatus.Name = "cmdupdateStatus"
        Me.cmdupdateStatus.Size = New System.Drawing.Size(153, 33)
        Me.cmdupdateStatus.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.cmdupdateStatus.AutoSize = True
        Me.cmdupdateStatus.TabIndex = 189
        Me.cmdupdateStatus.Text = "Save"
        Me.cmdupdateStatus.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.CustomBackground = False
        Me.MetroLabel1.CustomForeColor = False
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel1.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel1.Location = New System.Drawing.Point(16, 3)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(116, 25)
        Me.MetroLabel1.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.TabIndex = 188
        Me.MetroLabel1.Text = "Select Dates"
        Me.MetroLabel1.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.MetroLabel1.UseStyleColors = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(16, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 21)
        Me.Label3.TabIndex = 184
        Me.Label3.Text = "From"
        '
        'C1DockingTabDate2
        '
        Me.C1DockingTabDate2.Controls.Add(Me.C1DateEdit3)
        Me.C1DockingTabDate2.Controls.Add(Me.C1DateEdit4)
        Me.C1DockingTabDate2.Controls.Add(Me.MetroButton1)
        Me.C1DockingTabDate2.Controls.Add(Me.MetroLabel2)
        Me.C1DockingTabDate2.Controls.Add(Me.Label4)
        Me.C1DockingTabDate2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabDate2.Name = "C1DockingTabDate2"
        Me.C1DockingTabDate2.Size = New System.Drawing.Size(392, 472)
        Me.C1DockingTabDate2.TabIndex = 1
        Me.C1DockingTabDate2.Text = "Date2"
        '
        'C1DateEdit3
        '
        Me.C1DateEdit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'C1DateEdit3.Calendar
        '
        Me.C1DateEdit3.Calendar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1DateEdit3.Calendar.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.C1DateEdit3.Calendar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        Me.C1DateEdit3.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit3.EditFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DateEdit3.Location = New System.Drawing.Point(16, 124)
        Me.C1DateEdit3.Name = "C1DateEdit3"
        Me.C1DateEdit3.Size = New System.Drawing.Size(179, 27)
        Me.C1DateEdit3.TabIndex = 197
        Me.C1DateEdit3.Tag = Nothing
        Me.C1DateEdit3.Value = New Date(2009, 1, 7, 0, 0, 0, 0)
        '
        'C1DateEdit4
        '
        Me.C1DateEdit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'C1DateEdit4.Calendar
        '
        Me.C1DateEdit4.Calendar.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1DateEdit4.Calendar.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Me.C1DateEdit4.Calendar.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        Me.C1DateEdit4.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit4.EditFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1DateEdit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DateEdit4.Location = New System.Drawing.Point(16, 66)
        Me.C1DateEdit4.Name = "C1DateEdit4"
        Me.C1DateEdit4.Size = New System.Drawing.Size(179, 27)
        Me.C1DateEdit4.TabIndex = 196
        Me.C1DateEdit4.Tag = Nothing
        Me.C1DateEdit4.Value = New Date(2009, 1, 7, 0, 0, 0, 0)
        '
        'MetroButton1
        '
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(16, 184)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(153, 33)
        Me.MetroButton1.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.TabIndex = 195
        Me.MetroButton1.Text = "Save"
        Me.MetroButton1.Theme = CType(1, MetroFramework.MetroThemeStyle)
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.CustomBackground = False
        Me.MetroLabel2.CustomForeColor = False
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.LabelMode = MetroFramework.Controls.MetroLabelMode.[Default]
        Me.MetroLabel2.Location = New System.Drawing.Point(16, 6)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(116, 25)
        Me.MetroLabel2.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.TabIndex = 194
        Me.MetroLabel2.Text = "Select Dates"
        Me.MetroLabel2.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.MetroLabel2.UseStyleColors = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(16, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 21)
        Me.Label4.TabIndex = 193
        Me.Label4.Text = "From"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cmdSignInBack)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(394, 93)
        Me.Panel1.TabIndex = 10
        '
        'cmdSignInBack
        '
        Me.cmdSignInBack.BackColor = System.Drawing.Color.Transparent
        Me.cmdSignInBack.BackgroundImage = CType(resources.GetObject("cmdSignInBack.BackgroundImage"), System.Drawing.Image)
        Me.cmdSignInBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSignInBack.Location = New System.Drawing.Point(17, 23)
        Me.cmdSignInBack.Name = "cmdSignInBack"
        Me.cmdSignInBack.Size = New System.Drawing.Size(45, 45)
        Me.cmdSignInBack.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(68, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 46)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Return"
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1077, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabMain)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabReceive)
        Me.C1Ribbon1.VisualStyle = CType(6, C1.Win.C1Ribbon.VisualStyle)
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Enabled = False
        Me.RibbonApplicationMenu1.LargeImage = CType(resources.GetObject("RibbonApplicationMenu1.LargeImage"), System.Drawing.Image)
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.Visible = False
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'RibbonTabMain
        '
        Me.RibbonTabMain.Groups.Add(Me.RibbonGroup51)
        Me.RibbonTabMain.Name = "RibbonTabMain"
        Me.RibbonTabMain.Text = "Main"
        '
        'RibbonGroup51
        '
        Me.RibbonGroup51.Items.Add(Me.cmdImportDatafromFTP)
        Me.RibbonGroup51.Items.Add(Me.cmdfilltable)
        Me.RibbonGroup51.Items.Add(Me.cmdNewItem)
        Me.RibbonGroup51.Items.Add(Me.cmdCreateXmlOrder)
        Me.RibbonGroup51.Items.Add(Me.cmdReceive)
        Me.RibbonGroup51.Name = "RibbonGroup51"
        Me.RibbonGroup51.Text = "Option"
        '
        'cmdImportDatafromFTP
        '
        Me.cmdImportDatafromFTP.LargeImage = Global.CalneLix.My.Resources.Resources.Data_Import
        Me.cmdImportDatafromFTP.Name = "cmdImportDatafromFTP"
        Me.cmdImportDatafromFTP.SmallImage = CType(resources.GetObject("cmdImportDatafromFTP.SmallImage"), System.Drawing.Image)
        Me.cmdImportDatafromFTP.Text = "Import Data from FTP"
        '
        'cmdfilltable
        '
        Me.cmdfilltable.LargeImage = Global.CalneLix.My.Resources.Resources.Data_Information
        Me.cmdfilltable.Name = "cmdfilltable"
        Me.cmdfilltable.SmallImage = CType(resources.GetObject("cmdfilltable.SmallImage"), System.Drawing.Image)
        Me.cmdfilltable.Text = "Fill Table"
        '
        'cmdNewItem
        '
        Me.cmdNewItem.LargeImage = Global.CalneLix.My.Resources.Resources.Add_New
        Me.cmdNewItem.Name = "cmdNewItem"
        Me.cmdNewItem.SmallImage = CType(resources.GetObject("cmdNewItem.SmallImage"), System.Drawing.Image)
        Me.cmdNewItem.Text = "New Item"
        '
        'cmdCreateXmlOrder
        '
        Me.cmdCreateXmlOrder.LargeImage = Global.CalneLix.My.Resources.Resources.Send
        Me.cmdCreateXmlOrder.Name = "cmdCreateXmlOrder"
        Me.cmdCreateXmlOrder.SmallImage = CType(resources.GetObject("cmdCreateXmlOrder.SmallImage"), System.Drawing.Image)
        Me.cmdCreateXmlOrder.Text = "Create XML Order - Send"
        '
        'cmdReceive
        '
        Me.cmdReceive.LargeImage = Global.CalneLix.My.Resources.Resources.Download
        Me.cmdReceive.Name = "cmdReceive"
        Me.cmdReceive.SmallImage = CType(resources.GetObject("cmdReceive.SmallImage"), System.Drawing.Image)
        Me.cmdReceive.Text = "Receive Order"
        '
        'RibbonTabReceive
        '
        Me.RibbonTabReceive.Groups.Add(Me.RibbonGroup11)
        Me.RibbonTabReceive.Name = "RibbonTabReceive"
        Me.RibbonTabReceive.Text = "Receive Order"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.Add(Me.ccmdSearchReceive)
        Me.RibbonGroup11.Items.Add(Me.cmdupdateRec)
        Me.RibbonGroup11.Name = "RibbonGroup11"
        Me.RibbonGroup11.Text = "Record Selection"
        '
        'ccmdSearchReceive
        '
        Me.ccmdSearchReceive.LargeImage = Global.CalneLix.My.Resources.Resources.Search_Find
        Me.ccmdSearchReceive.Name = "ccmdSearchReceive"
        Me.ccmdSearchReceive.SmallImage = CType(resources.GetObject("ccmdSearchReceive.SmallImage"), System.Drawing.Image)
        Me.ccmdSearchReceive.Text = "Search"
        '
        'cmdupdateRec
        '
        Me.cmdupdateRec.LargeImage = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdupdateRec.Name = "cmdupdateRec"
        Me.cmdupdateRec.SmallImage = CType(resources.GetObject("cmdupdateRec.SmallImage"), System.Drawing.Image)
        Me.cmdupdateRec.Text = "Update"
        '
        'DandHOrderTableAdapter
        '
        Me.DandHOrderTableAdapter.ClearBeforeFill = True
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'ucDandH_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucDandH_Main"
        Me.Size = New System.Drawing.Size(1077, 822)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabMain.ResumeLayout(False)
        CType(Me.C1TrueDBGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabReceiveOrder.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DandHOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.C1DockingTabDate1.ResumeLayout(False)
        Me.C1DockingTabDate1.PerformLayout()
        CType(Me.C1DateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabDate2.ResumeLayout(False)
        Me.C1DockingTabDate2.PerformLayout()
        CType(Me.C1DateEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabMain As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabReceiveOrder As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RibbonTabMain As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup51 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdImportDatafromFTP As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdReceive As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonTabReceive As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup11 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents ccmdSearchReceive As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdupdateRec As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents DandHOrderTableAdapter As CalneLix.POSDataSetTableAdapters.DandHOrderTableAdapter
    Friend WithEvents DandHOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents cmdfilltable As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdNewItem As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdCreateXmlOrder As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1TrueDBGridMain As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents PanelSide As System.Windows.Forms.Panel
    Friend WithEvents C1DockingTab2 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabDate1 As C1.Win.C1Command.C1DockingTabPage
    Private WithEvents cmdupdateStatus As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTabDate2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSignInBack As MetroButtonsMoe.UserControl1
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Public WithEvents C1DateEdit1 As C1.Win.C1Input.C1DateEdit
    Public WithEvents C1DateEdit3 As C1.Win.C1Input.C1DateEdit
    Public WithEvents C1DateEdit4 As C1.Win.C1Input.C1DateEdit
    Private WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents C1DateEdit2 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
