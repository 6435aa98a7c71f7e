<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDualScreen
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDualScreen))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.PicLogo = New C1.Win.C1Input.C1PictureBox()
        Me.LocationInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New DualScreen.DataSet1()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.DualMonitorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Time1 = New System.Windows.Forms.Label()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.txtOrderID = New System.Windows.Forms.Label()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage()
        Me.ImageBox = New C1.Win.C1Input.C1PictureBox()
        Me.SlideShowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1DockingTabPage5 = New C1.Win.C1Command.C1DockingTabPage()
        Me.ImageShow = New System.Windows.Forms.PictureBox()
        Me.C1DockingTabPage6 = New C1.Win.C1Command.C1DockingTabPage()
        Me.PanelChange = New System.Windows.Forms.Panel()
        Me.C1Sizer3 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.txtTendered = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.C1DockingTabPage7 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1PictureBox1 = New C1.Win.C1Input.C1PictureBox()
        Me.txtTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabSmallFormClosed = New C1.Win.C1Command.C1DockingTabPage()
        Me.PicClosed_Small = New System.Windows.Forms.PictureBox()
        Me.TabSmallDual = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTab3 = New C1.Win.C1Command.C1DockingTab()
        Me.TabSmall = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblTotalSmall = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabTendSmall = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.C1Sizer5 = New C1.Win.C1Sizer.C1Sizer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.SlideShowTableAdapter = New DualScreen.DataSet1TableAdapters.SlideShowTableAdapter()
        Me.TimerSlideShow = New System.Windows.Forms.Timer(Me.components)
        Me.Timerstartaftertender = New System.Windows.Forms.Timer(Me.components)
        Me.DualMonitorTableAdapter = New DualScreen.DataSet1TableAdapters.DualMonitorTableAdapter()
        Me.LocationInfoTableAdapter = New DualScreen.DataSet1TableAdapters.LocationInfoTableAdapter()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DualMonitorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.C1DockingTabPage4.SuspendLayout()
        CType(Me.ImageBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideShowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage5.SuspendLayout()
        CType(Me.ImageShow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage6.SuspendLayout()
        Me.PanelChange.SuspendLayout()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer3.SuspendLayout()
        Me.C1DockingTabPage7.SuspendLayout()
        CType(Me.C1PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.tabSmallFormClosed.SuspendLayout()
        CType(Me.PicClosed_Small, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSmallDual.SuspendLayout()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab3.SuspendLayout()
        Me.TabSmall.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabTendSmall.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1Sizer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer5.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Controls.Add(Me.tabSmallFormClosed)
        Me.C1DockingTab1.Controls.Add(Me.TabSmallDual)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 3
        Me.C1DockingTab1.Size = New System.Drawing.Size(1145, 764)
        Me.C1DockingTab1.TabIndex = 0
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1DockingTabPage1.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1143, 739)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Main"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.BackgroundImage = CType(resources.GetObject("C1Sizer1.BackgroundImage"), System.Drawing.Image)
        Me.C1Sizer1.Controls.Add(Me.txtMessage)
        Me.C1Sizer1.Controls.Add(Me.PicLogo)
        Me.C1Sizer1.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1Sizer1.Controls.Add(Me.Panel4)
        Me.C1Sizer1.Controls.Add(Me.C1DockingTab2)
        Me.C1Sizer1.Controls.Add(Me.txtTotal)
        Me.C1Sizer1.Controls.Add(Me.Label4)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = resources.GetString("C1Sizer1.GridDefinition")
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1143, 739)
        Me.C1Sizer1.TabIndex = 67
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'txtMessage
        '
        Me.txtMessage.AutoSize = True
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.txtMessage.ForeColor = System.Drawing.Color.Black
        Me.txtMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMessage.Location = New System.Drawing.Point(645, 675)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(112, 33)
        Me.txtMessage.TabIndex = 72
        Me.txtMessage.Text = "Message"
        '
        'PicLogo
        '
        Me.PicLogo.BackColor = System.Drawing.Color.White
        Me.PicLogo.BackgroundImage = CType(resources.GetObject("PicLogo.BackgroundImage"), System.Drawing.Image)
        Me.PicLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicLogo.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LocationInfoBindingSource, "Logo", True))
        Me.PicLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicLogo.Location = New System.Drawing.Point(645, 89)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(487, 146)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicLogo.TabIndex = 58
        Me.PicLogo.TabStop = False
        '
        'LocationInfoBindingSource
        '
        Me.LocationInfoBindingSource.DataMember = "LocationInfo"
        Me.LocationInfoBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.DualMonitorBindingSource
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(4, 89)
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
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(637, 565)
        Me.C1TrueDBGrid1.TabIndex = 71
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'DualMonitorBindingSource
        '
        Me.DualMonitorBindingSource.DataMember = "DualMonitor"
        Me.DualMonitorBindingSource.DataSource = Me.DataSet1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Time1)
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Controls.Add(Me.txtOrderID)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1143, 81)
        Me.Panel4.TabIndex = 70
        '
        'Time1
        '
        Me.Time1.AutoSize = True
        Me.Time1.BackColor = System.Drawing.Color.Transparent
        Me.Time1.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Time1.ForeColor = System.Drawing.Color.White
        Me.Time1.Location = New System.Drawing.Point(900, 52)
        Me.Time1.Name = "Time1"
        Me.Time1.Size = New System.Drawing.Size(194, 28)
        Me.Time1.TabIndex = 11
        Me.Time1.Text = "12/20/2013 9:15 AM"
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationInfoBindingSource, "LocationName", True))
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(260, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Company Name"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'txtOrderID
        '
        Me.txtOrderID.AutoSize = True
        Me.txtOrderID.BackColor = System.Drawing.Color.Transparent
        Me.txtOrderID.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.txtOrderID.ForeColor = System.Drawing.Color.White
        Me.txtOrderID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOrderID.Location = New System.Drawing.Point(899, 14)
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.Size = New System.Drawing.Size(78, 33)
        Me.txtOrderID.TabIndex = 65
        Me.txtOrderID.Text = "Order"
        Me.txtOrderID.Visible = False
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab2.CanCloseTabs = True
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage5)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage6)
        Me.C1DockingTab2.Controls.Add(Me.C1DockingTabPage7)
        Me.C1DockingTab2.Location = New System.Drawing.Point(645, 239)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 4
        Me.C1DockingTab2.Size = New System.Drawing.Size(487, 432)
        Me.C1DockingTab2.TabIndex = 67
        '
        'C1DockingTabPage4
        '
        Me.C1DockingTabPage4.Controls.Add(Me.ImageBox)
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(487, 408)
        Me.C1DockingTabPage4.TabIndex = 1
        Me.C1DockingTabPage4.Text = "slideshow"
        '
        'ImageBox
        '
        Me.ImageBox.BackColor = System.Drawing.Color.White
        Me.ImageBox.BackgroundImage = CType(resources.GetObject("ImageBox.BackgroundImage"), System.Drawing.Image)
        Me.ImageBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ImageBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SlideShowBindingSource, "image", True))
        Me.ImageBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImageBox.Location = New System.Drawing.Point(0, 0)
        Me.ImageBox.Name = "ImageBox"
        Me.ImageBox.Size = New System.Drawing.Size(487, 408)
        Me.ImageBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageBox.TabIndex = 56
        Me.ImageBox.TabStop = False
        '
        'SlideShowBindingSource
        '
        Me.SlideShowBindingSource.DataMember = "SlideShow"
        Me.SlideShowBindingSource.DataSource = Me.DataSet1
        '
        'C1DockingTabPage5
        '
        Me.C1DockingTabPage5.Controls.Add(Me.ImageShow)
        Me.C1DockingTabPage5.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage5.Name = "C1DockingTabPage5"
        Me.C1DockingTabPage5.Size = New System.Drawing.Size(487, 408)
        Me.C1DockingTabPage5.TabIndex = 2
        Me.C1DockingTabPage5.Text = "prod image"
        '
        'ImageShow
        '
        Me.ImageShow.BackgroundImage = CType(resources.GetObject("ImageShow.BackgroundImage"), System.Drawing.Image)
        Me.ImageShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImageShow.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.DualMonitorBindingSource, "Image", True))
        Me.ImageShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageShow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImageShow.Location = New System.Drawing.Point(0, 0)
        Me.ImageShow.Name = "ImageShow"
        Me.ImageShow.Size = New System.Drawing.Size(487, 408)
        Me.ImageShow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageShow.TabIndex = 57
        Me.ImageShow.TabStop = False
        '
        'C1DockingTabPage6
        '
        Me.C1DockingTabPage6.Controls.Add(Me.PanelChange)
        Me.C1DockingTabPage6.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage6.Name = "C1DockingTabPage6"
        Me.C1DockingTabPage6.Size = New System.Drawing.Size(487, 408)
        Me.C1DockingTabPage6.TabIndex = 3
        Me.C1DockingTabPage6.Text = "tendered"
        '
        'PanelChange
        '
        Me.PanelChange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelChange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelChange.Controls.Add(Me.C1Sizer3)
        Me.PanelChange.Controls.Add(Me.Label5)
        Me.PanelChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelChange.Location = New System.Drawing.Point(0, 0)
        Me.PanelChange.Name = "PanelChange"
        Me.PanelChange.Size = New System.Drawing.Size(487, 408)
        Me.PanelChange.TabIndex = 54
        '
        'C1Sizer3
        '
        Me.C1Sizer3.BackgroundImage = CType(resources.GetObject("C1Sizer3.BackgroundImage"), System.Drawing.Image)
        Me.C1Sizer3.Controls.Add(Me.txtChange)
        Me.C1Sizer3.Controls.Add(Me.txtTendered)
        Me.C1Sizer3.Controls.Add(Me.Label6)
        Me.C1Sizer3.Controls.Add(Me.Label3)
        Me.C1Sizer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer3.GridDefinition = resources.GetString("C1Sizer3.GridDefinition")
        Me.C1Sizer3.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer3.Name = "C1Sizer3"
        Me.C1Sizer3.Size = New System.Drawing.Size(487, 408)
        Me.C1Sizer3.TabIndex = 36
        Me.C1Sizer3.Text = "C1Sizer3"
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtChange.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtChange.ForeColor = System.Drawing.Color.Black
        Me.txtChange.Location = New System.Drawing.Point(22, 231)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Size = New System.Drawing.Size(441, 55)
        Me.txtChange.TabIndex = 39
        Me.txtChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTendered
        '
        Me.txtTendered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTendered.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTendered.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtTendered.Location = New System.Drawing.Point(22, 105)
        Me.txtTendered.Name = "txtTendered"
        Me.txtTendered.Size = New System.Drawing.Size(441, 55)
        Me.txtTendered.TabIndex = 38
        Me.txtTendered.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(164, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 42)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Change"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(149, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 42)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Tendered"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gray
        Me.Label5.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(535, 507)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 33)
        Me.Label5.TabIndex = 13
        '
        'C1DockingTabPage7
        '
        Me.C1DockingTabPage7.Controls.Add(Me.C1PictureBox1)
        Me.C1DockingTabPage7.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabPage7.Name = "C1DockingTabPage7"
        Me.C1DockingTabPage7.Size = New System.Drawing.Size(487, 408)
        Me.C1DockingTabPage7.TabIndex = 4
        Me.C1DockingTabPage7.Text = "blank load"
        '
        'C1PictureBox1
        '
        Me.C1PictureBox1.BackColor = System.Drawing.Color.White
        Me.C1PictureBox1.BackgroundImage = CType(resources.GetObject("C1PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.C1PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox1.Name = "C1PictureBox1"
        Me.C1PictureBox1.Size = New System.Drawing.Size(487, 408)
        Me.C1PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.C1PictureBox1.TabIndex = 57
        Me.C1PictureBox1.TabStop = False
        '
        'txtTotal
        '
        Me.txtTotal.AutoSize = True
        Me.txtTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtTotal.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.txtTotal.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.txtTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTotal.Location = New System.Drawing.Point(546, 675)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(99, 46)
        Me.txtTotal.TabIndex = 61
        Me.txtTotal.Text = "$0.00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(23, 675)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(172, 46)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Total Sale:"
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.C1DockingTabPage2.Controls.Add(Me.Label1)
        Me.C1DockingTabPage2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1143, 739)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Closed"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(335, 324)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 86)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Terminal Closed"
        Me.Label1.UseMnemonic = False
        '
        'tabSmallFormClosed
        '
        Me.tabSmallFormClosed.Controls.Add(Me.PicClosed_Small)
        Me.tabSmallFormClosed.Location = New System.Drawing.Point(1, 24)
        Me.tabSmallFormClosed.Name = "tabSmallFormClosed"
        Me.tabSmallFormClosed.Size = New System.Drawing.Size(1143, 739)
        Me.tabSmallFormClosed.TabIndex = 2
        Me.tabSmallFormClosed.Text = "Small Form Closed"
        '
        'PicClosed_Small
        '
        Me.PicClosed_Small.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicClosed_Small.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicClosed_Small.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicClosed_Small.Location = New System.Drawing.Point(0, 0)
        Me.PicClosed_Small.Name = "PicClosed_Small"
        Me.PicClosed_Small.Size = New System.Drawing.Size(1143, 739)
        Me.PicClosed_Small.TabIndex = 3
        Me.PicClosed_Small.TabStop = False
        '
        'TabSmallDual
        '
        Me.TabSmallDual.Controls.Add(Me.C1DockingTab3)
        Me.TabSmallDual.Location = New System.Drawing.Point(1, 24)
        Me.TabSmallDual.Name = "TabSmallDual"
        Me.TabSmallDual.Size = New System.Drawing.Size(1143, 739)
        Me.TabSmallDual.TabIndex = 3
        Me.TabSmallDual.Text = "Small Dual"
        '
        'C1DockingTab3
        '
        Me.C1DockingTab3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab3.CanCloseTabs = True
        Me.C1DockingTab3.Controls.Add(Me.TabSmall)
        Me.C1DockingTab3.Controls.Add(Me.TabTendSmall)
        Me.C1DockingTab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab3.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab3.Name = "C1DockingTab3"
        Me.C1DockingTab3.Size = New System.Drawing.Size(1143, 739)
        Me.C1DockingTab3.TabIndex = 68
        '
        'TabSmall
        '
        Me.TabSmall.Controls.Add(Me.C1TrueDBGrid2)
        Me.TabSmall.Controls.Add(Me.Panel2)
        Me.TabSmall.Location = New System.Drawing.Point(0, 24)
        Me.TabSmall.Name = "TabSmall"
        Me.TabSmall.Size = New System.Drawing.Size(1143, 715)
        Me.TabSmall.TabIndex = 4
        Me.TabSmall.Text = "Small Tab"
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 17
        Me.C1TrueDBGrid2.DataSource = Me.DualMonitorBindingSource
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Black
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.C1TrueDBGrid2.RowHeight = 23
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.ScrollTrack = False
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(1143, 644)
        Me.C1TrueDBGrid2.TabIndex = 62
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblTotalSmall)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 644)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1143, 71)
        Me.Panel2.TabIndex = 65
        '
        'lblTotalSmall
        '
        Me.lblTotalSmall.AutoSize = True
        Me.lblTotalSmall.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalSmall.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblTotalSmall.ForeColor = System.Drawing.Color.Black
        Me.lblTotalSmall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotalSmall.Location = New System.Drawing.Point(553, 12)
        Me.lblTotalSmall.Name = "lblTotalSmall"
        Me.lblTotalSmall.Size = New System.Drawing.Size(117, 42)
        Me.lblTotalSmall.TabIndex = 64
        Me.lblTotalSmall.Text = "$0.00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(7, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 42)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Total Sale "
        '
        'TabTendSmall
        '
        Me.TabTendSmall.Controls.Add(Me.Panel3)
        Me.TabTendSmall.Location = New System.Drawing.Point(0, 24)
        Me.TabTendSmall.Name = "TabTendSmall"
        Me.TabTendSmall.Size = New System.Drawing.Size(1143, 715)
        Me.TabTendSmall.TabIndex = 3
        Me.TabTendSmall.Text = "tendered"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.C1Sizer5)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1143, 715)
        Me.Panel3.TabIndex = 54
        '
        'C1Sizer5
        '
        Me.C1Sizer5.BackColor = System.Drawing.Color.White
        Me.C1Sizer5.Controls.Add(Me.TextBox1)
        Me.C1Sizer5.Controls.Add(Me.TextBox2)
        Me.C1Sizer5.Controls.Add(Me.Label21)
        Me.C1Sizer5.Controls.Add(Me.Label22)
        Me.C1Sizer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer5.GridDefinition = resources.GetString("C1Sizer5.GridDefinition")
        Me.C1Sizer5.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer5.Name = "C1Sizer5"
        Me.C1Sizer5.Size = New System.Drawing.Size(1143, 715)
        Me.C1Sizer5.TabIndex = 36
        Me.C1Sizer5.Text = "C1Sizer5"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox1.Location = New System.Drawing.Point(75, 371)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(989, 55)
        Me.TextBox1.TabIndex = 39
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(75, 159)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(989, 55)
        Me.TextBox2.TabIndex = 38
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(419, 288)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(156, 42)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "Change"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(401, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(187, 42)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Tendered"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Gray
        Me.Label23.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(535, 507)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 33)
        Me.Label23.TabIndex = 13
        '
        'TimerClock
        '
        '
        'SlideShowTableAdapter
        '
        Me.SlideShowTableAdapter.ClearBeforeFill = True
        '
        'TimerSlideShow
        '
        Me.TimerSlideShow.Interval = 12000
        '
        'Timerstartaftertender
        '
        Me.Timerstartaftertender.Interval = 35000
        '
        'DualMonitorTableAdapter
        '
        Me.DualMonitorTableAdapter.ClearBeforeFill = True
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'frmDualScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1145, 764)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDualScreen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.C1Sizer1.PerformLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DualMonitorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.C1DockingTabPage4.ResumeLayout(False)
        CType(Me.ImageBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideShowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage5.ResumeLayout(False)
        CType(Me.ImageShow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage6.ResumeLayout(False)
        Me.PanelChange.ResumeLayout(False)
        Me.PanelChange.PerformLayout()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer3.ResumeLayout(False)
        Me.C1Sizer3.PerformLayout()
        Me.C1DockingTabPage7.ResumeLayout(False)
        CType(Me.C1PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.C1DockingTabPage2.PerformLayout()
        Me.tabSmallFormClosed.ResumeLayout(False)
        CType(Me.PicClosed_Small, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSmallDual.ResumeLayout(False)
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab3.ResumeLayout(False)
        Me.TabSmall.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabTendSmall.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.C1Sizer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer5.ResumeLayout(False)
        Me.C1Sizer5.PerformLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Public WithEvents PanelChange As System.Windows.Forms.Panel
    Friend WithEvents C1Sizer3 As C1.Win.C1Sizer.C1Sizer
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtOrderID As System.Windows.Forms.Label
    Public WithEvents txtTotal As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PicLogo As C1.Win.C1Input.C1PictureBox
    Friend WithEvents ImageShow As System.Windows.Forms.PictureBox
    Friend WithEvents ImageBox As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents TimerClock As System.Windows.Forms.Timer
    Friend WithEvents C1DockingTab2 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage4 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage5 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage6 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents DataSet1 As DualScreen.DataSet1
    Friend WithEvents C1DockingTabPage7 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents SlideShowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlideShowTableAdapter As DualScreen.DataSet1TableAdapters.SlideShowTableAdapter
    Friend WithEvents TimerSlideShow As System.Windows.Forms.Timer
    Friend WithEvents Timerstartaftertender As System.Windows.Forms.Timer
    Friend WithEvents txtChange As System.Windows.Forms.TextBox
    Friend WithEvents txtTendered As System.Windows.Forms.TextBox
    Friend WithEvents DualMonitorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DualMonitorTableAdapter As DualScreen.DataSet1TableAdapters.DualMonitorTableAdapter
    Friend WithEvents LocationInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocationInfoTableAdapter As DualScreen.DataSet1TableAdapters.LocationInfoTableAdapter
    Friend WithEvents tabSmallFormClosed As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents PicClosed_Small As System.Windows.Forms.PictureBox
    Friend WithEvents TabSmallDual As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTab3 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents TabTendSmall As C1.Win.C1Command.C1DockingTabPage
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents C1Sizer5 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents lblTotalSmall As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents TabSmall As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Time1 As System.Windows.Forms.Label
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Public WithEvents txtMessage As System.Windows.Forms.Label
    Friend WithEvents C1PictureBox1 As C1.Win.C1Input.C1PictureBox
End Class
