<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWICMain
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucWICMain))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.RibbonTabWICPriceGroup = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup51 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdImport = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdSaveImport = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonTabWICSerial = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.ccmdSelectAll = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmddesellect = New C1.Win.C1Ribbon.RibbonButton()
        Me.cmdDelete = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.cmdSend = New C1.Win.C1Ribbon.RibbonButton()
        Me.C1DockingTab = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPagePriceGroup = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.WICPriceGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.C1DockingTabWICSerialEntry = New C1.Win.C1Command.C1DockingTabPage()
        Me.good = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.C1List1 = New C1.Win.C1List.C1List()
        Me.WICFTPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtSerial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WICPriceGroupTableAdapter = New CalneLix.POSDataSetTableAdapters.WICPriceGroupTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.WICFTPTableAdapter = New CalneLix.POSDataSetTableAdapters.WICFTPTableAdapter()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel9.SuspendLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab.SuspendLayout()
        Me.C1DockingTabPagePriceGroup.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WICPriceGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabWICSerialEntry.SuspendLayout()
        Me.good.SuspendLayout()
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WICFTPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        Me.Panel9.Size = New System.Drawing.Size(1025, 93)
        Me.Panel9.TabIndex = 15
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
        Me.Label49.Size = New System.Drawing.Size(82, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "WIC"
        Me.Label49.UseMnemonic = False
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1025, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabWICPriceGroup)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabWICSerial)
        Me.C1Ribbon1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2013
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
        'RibbonTabWICPriceGroup
        '
        Me.RibbonTabWICPriceGroup.Groups.Add(Me.RibbonGroup51)
        Me.RibbonTabWICPriceGroup.Name = "RibbonTabWICPriceGroup"
        Me.RibbonTabWICPriceGroup.Text = "WIC Price Group"
        '
        'RibbonGroup51
        '
        Me.RibbonGroup51.Items.Add(Me.cmdImport)
        Me.RibbonGroup51.Items.Add(Me.cmdSaveImport)
        Me.RibbonGroup51.Name = "RibbonGroup51"
        Me.RibbonGroup51.Text = "Option"
        '
        'cmdImport
        '
        Me.cmdImport.LargeImage = My.Resources.Resources.Data_Import
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.SmallImage = CType(resources.GetObject("cmdImport.SmallImage"), System.Drawing.Image)
        Me.cmdImport.Text = "Import File"
        '
        'cmdSaveImport
        '
        Me.cmdSaveImport.LargeImage = My.Resources.Resources.Save
        Me.cmdSaveImport.Name = "cmdSaveImport"
        Me.cmdSaveImport.SmallImage = CType(resources.GetObject("cmdSaveImport.SmallImage"), System.Drawing.Image)
        Me.cmdSaveImport.Text = "Save Imported File"
        '
        'RibbonTabWICSerial
        '
        Me.RibbonTabWICSerial.Groups.Add(Me.RibbonGroup11)
        Me.RibbonTabWICSerial.Groups.Add(Me.RibbonGroup1)
        Me.RibbonTabWICSerial.Name = "RibbonTabWICSerial"
        Me.RibbonTabWICSerial.Text = "WIC Serial Entry"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.Add(Me.ccmdSelectAll)
        Me.RibbonGroup11.Items.Add(Me.cmddesellect)
        Me.RibbonGroup11.Items.Add(Me.cmdDelete)
        Me.RibbonGroup11.Name = "RibbonGroup11"
        Me.RibbonGroup11.Text = "Record Selection"
        '
        'ccmdSelectAll
        '
        Me.ccmdSelectAll.LargeImage = CType(resources.GetObject("ccmdSelectAll.LargeImage"), System.Drawing.Image)
        Me.ccmdSelectAll.Name = "ccmdSelectAll"
        Me.ccmdSelectAll.SmallImage = CType(resources.GetObject("ccmdSelectAll.SmallImage"), System.Drawing.Image)
        Me.ccmdSelectAll.Text = "Select All"
        '
        'cmddesellect
        '
        Me.cmddesellect.LargeImage = CType(resources.GetObject("cmddesellect.LargeImage"), System.Drawing.Image)
        Me.cmddesellect.Name = "cmddesellect"
        Me.cmddesellect.SmallImage = CType(resources.GetObject("cmddesellect.SmallImage"), System.Drawing.Image)
        Me.cmddesellect.Text = "De-Sellect All"
        '
        'cmdDelete
        '
        Me.cmdDelete.LargeImage = CType(resources.GetObject("cmdDelete.LargeImage"), System.Drawing.Image)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.SmallImage = CType(resources.GetObject("cmdDelete.SmallImage"), System.Drawing.Image)
        Me.cmdDelete.Text = "Delete Selected"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdSend)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Send"
        '
        'cmdSend
        '
        Me.cmdSend.LargeImage = My.Resources.Resources.Send
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.SmallImage = CType(resources.GetObject("cmdSend.SmallImage"), System.Drawing.Image)
        Me.cmdSend.Text = "Send Selected"
        '
        'C1DockingTab
        '
        Me.C1DockingTab.BackColor = System.Drawing.Color.White
        Me.C1DockingTab.Controls.Add(Me.C1DockingTabPagePriceGroup)
        Me.C1DockingTab.Controls.Add(Me.C1DockingTabWICSerialEntry)
        Me.C1DockingTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab.Location = New System.Drawing.Point(0, 222)
        Me.C1DockingTab.Name = "C1DockingTab"
        Me.C1DockingTab.Size = New System.Drawing.Size(1025, 616)
        Me.C1DockingTab.TabIndex = 18
        Me.C1DockingTab.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2013
        '
        'C1DockingTabPagePriceGroup
        '
        Me.C1DockingTabPagePriceGroup.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabPagePriceGroup.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPagePriceGroup.Name = "C1DockingTabPagePriceGroup"
        Me.C1DockingTabPagePriceGroup.Size = New System.Drawing.Size(1023, 591)
        Me.C1DockingTabPagePriceGroup.TabIndex = 0
        Me.C1DockingTabPagePriceGroup.Text = "WIC Price group"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.WICPriceGroupBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid1.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RecordSelectors = False
        Me.C1TrueDBGrid1.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1023, 591)
        Me.C1TrueDBGrid1.TabIndex = 4
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'WICPriceGroupBindingSource
        '
        Me.WICPriceGroupBindingSource.DataMember = "WICPriceGroup"
        Me.WICPriceGroupBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1DockingTabWICSerialEntry
        '
        Me.C1DockingTabWICSerialEntry.Controls.Add(Me.good)
        Me.C1DockingTabWICSerialEntry.Controls.Add(Me.C1List1)
        Me.C1DockingTabWICSerialEntry.Controls.Add(Me.Panel1)
        Me.C1DockingTabWICSerialEntry.Controls.Add(Me.Label4)
        Me.C1DockingTabWICSerialEntry.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabWICSerialEntry.Name = "C1DockingTabWICSerialEntry"
        Me.C1DockingTabWICSerialEntry.Size = New System.Drawing.Size(1023, 591)
        Me.C1DockingTabWICSerialEntry.TabIndex = 1
        Me.C1DockingTabWICSerialEntry.Text = "WIC Serial Entry"
        '
        'good
        '
        Me.good.BackColor = System.Drawing.Color.Lime
        Me.good.Controls.Add(Me.Label3)
        Me.good.Location = New System.Drawing.Point(366, 198)
        Me.good.Name = "good"
        Me.good.Size = New System.Drawing.Size(271, 210)
        Me.good.TabIndex = 65
        Me.good.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(229, 73)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "GOOD"
        '
        'C1List1
        '
        Me.C1List1.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1List1.AlternatingRows = True
        Me.C1List1.Caption = "WIC Serial #'s"
        Me.C1List1.CaptionHeight = 17
        Me.C1List1.ColumnCaptionHeight = 25
        Me.C1List1.ColumnFooterHeight = 17
        Me.C1List1.DataSource = Me.WICFTPBindingSource
        Me.C1List1.DeadAreaBackColor = System.Drawing.Color.White
        Me.C1List1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1List1.ExtendRightColumn = True
        Me.C1List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.C1List1.Images.Add(CType(resources.GetObject("C1List1.Images"), System.Drawing.Image))
        Me.C1List1.ItemHeight = 30
        Me.C1List1.Location = New System.Drawing.Point(0, 117)
        Me.C1List1.MatchEntryTimeout = CType(2000, Long)
        Me.C1List1.Name = "C1List1"
        Me.C1List1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1List1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1List1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1List1.PrintInfo.PageSettings = CType(resources.GetObject("C1List1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1List1.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.C1List1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1List1.SelectionMode = C1.Win.C1List.SelectionModeEnum.CheckBox
        Me.C1List1.ShowHeaderCheckBox = False
        Me.C1List1.Size = New System.Drawing.Size(1023, 474)
        Me.C1List1.TabIndex = 64
        Me.C1List1.TabStop = False
        Me.C1List1.Text = "Serials"
        Me.C1List1.VisualStyle = C1.Win.C1List.VisualStyle.Office2013
        Me.C1List1.PropBag = resources.GetString("C1List1.PropBag")
        '
        'WICFTPBindingSource
        '
        Me.WICFTPBindingSource.DataMember = "WICFTP"
        Me.WICFTPBindingSource.DataSource = Me.POSDataSet
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtSerial)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1023, 52)
        Me.Panel1.TabIndex = 63
        '
        'txtSerial
        '
        Me.txtSerial.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSerial.Border.BorderBottomWidth = 2
        Me.txtSerial.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtSerial.Border.BorderLeftWidth = 2
        Me.txtSerial.Border.BorderRightWidth = 2
        Me.txtSerial.Border.BorderTopWidth = 2
        Me.txtSerial.Border.Class = "TextBoxBorder"
        Me.txtSerial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSerial.FocusHighlightEnabled = True
        Me.txtSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSerial.ForeColor = System.Drawing.Color.Black
        Me.txtSerial.Location = New System.Drawing.Point(92, 7)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(507, 40)
        Me.txtSerial.TabIndex = 194
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(7, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 21)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Serial #"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(369, 65)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "WIC Serial Input"
        '
        'WICPriceGroupTableAdapter
        '
        Me.WICPriceGroupTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'WICFTPTableAdapter
        '
        Me.WICFTPTableAdapter.ClearBeforeFill = True
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM5"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'ucWICMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucWICMain"
        Me.Size = New System.Drawing.Size(1025, 838)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab.ResumeLayout(False)
        Me.C1DockingTabPagePriceGroup.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WICPriceGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabWICSerialEntry.ResumeLayout(False)
        Me.C1DockingTabWICSerialEntry.PerformLayout()
        Me.good.ResumeLayout(False)
        Me.good.PerformLayout()
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WICFTPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RibbonTabWICPriceGroup As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonTabWICSerial As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents C1DockingTab As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPagePriceGroup As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabWICSerialEntry As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents WICPriceGroupTableAdapter As CalneLix.POSDataSetTableAdapters.WICPriceGroupTableAdapter
    Friend WithEvents WICPriceGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RibbonGroup51 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdImport As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdSaveImport As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents WICFTPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WICFTPTableAdapter As CalneLix.POSDataSetTableAdapters.WICFTPTableAdapter
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents good As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents C1List1 As C1.Win.C1List.C1List
    Friend WithEvents txtSerial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RibbonGroup11 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents ccmdSelectAll As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmddesellect As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdDelete As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdSend As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid

End Class
