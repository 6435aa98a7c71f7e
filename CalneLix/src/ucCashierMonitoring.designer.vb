<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCashierMonitoring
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCashierMonitoring))
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.TimerInvoiceIDA = New System.Windows.Forms.Timer(Me.components)
        Me.txtOrderID = New System.Windows.Forms.Label()
        Me.GrpChange = New System.Windows.Forms.Panel()
        Me.C1Sizer3 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.txtTendered = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GridControlA = New DevExpress.XtraGrid.GridControl()
        Me.DualMonitorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.advBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DualMonitorTableAdapter = New CalneLix.POSDataSetTableAdapters.DualMonitorTableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabFilter = New C1.Win.C1Command.C1DockingTabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C1Combo1 = New C1.Win.C1List.C1Combo()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.C1Combo2 = New C1.Win.C1List.C1Combo()
        Me.UsersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1Button1 = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabMonitor = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtUserName = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdReturn = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPauseA = New DevComponents.DotNetBar.ButtonX()
        Me.C1DockingTabA = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTotalA = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtSubTotal = New System.Windows.Forms.TextBox()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.C1DockingChangeA = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GridControlB = New DevExpress.XtraGrid.GridControl()
        Me.DualMonitorBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.C1DockingTabB = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTotalB = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtSubTotalB = New System.Windows.Forms.TextBox()
        Me.txtDiscountB = New System.Windows.Forms.TextBox()
        Me.txtTaxB = New System.Windows.Forms.TextBox()
        Me.txtTotalB = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.C1DockingChangeB = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.C1Sizer4 = New C1.Win.C1Sizer.C1Sizer()
        Me.txtChangeB = New System.Windows.Forms.TextBox()
        Me.txtTenderedb = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtOrderIDB = New System.Windows.Forms.Label()
        Me.txtUserNameb = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdReturnB = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPauseB = New DevComponents.DotNetBar.ButtonX()
        Me.repositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.UsersTableAdapter = New CalneLix.POSDataSetTableAdapters.UsersTableAdapter()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TimerInvoiceIDB = New System.Windows.Forms.Timer(Me.components)
        Me.DualMonitorBTableAdapter = New CalneLix.POSDataSetTableAdapters.DualMonitorBTableAdapter()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpChange.SuspendLayout()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridControlA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DualMonitorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.advBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabFilter.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.C1Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabMonitor.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.C1DockingTabA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabA.SuspendLayout()
        Me.C1DockingTotalA.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.C1DockingChangeA.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.GridControlB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DualMonitorBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTabB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabB.SuspendLayout()
        Me.C1DockingTotalB.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.C1DockingChangeB.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.C1Sizer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.repositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimerInvoiceIDA
        '
        Me.TimerInvoiceIDA.Interval = 150
        '
        'txtOrderID
        '
        Me.txtOrderID.AutoSize = True
        Me.txtOrderID.BackColor = System.Drawing.Color.Transparent
        Me.txtOrderID.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.txtOrderID.ForeColor = System.Drawing.Color.White
        Me.txtOrderID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOrderID.Location = New System.Drawing.Point(402, 19)
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.Size = New System.Drawing.Size(78, 33)
        Me.txtOrderID.TabIndex = 10
        Me.txtOrderID.Text = "Order"
        '
        'GrpChange
        '
        Me.GrpChange.Controls.Add(Me.C1Sizer3)
        Me.GrpChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpChange.Location = New System.Drawing.Point(0, 0)
        Me.GrpChange.Name = "GrpChange"
        Me.GrpChange.Size = New System.Drawing.Size(567, 177)
        Me.GrpChange.TabIndex = 20
        '
        'C1Sizer3
        '
        Me.C1Sizer3.Controls.Add(Me.txtChange)
        Me.C1Sizer3.Controls.Add(Me.txtTendered)
        Me.C1Sizer3.Controls.Add(Me.Label7)
        Me.C1Sizer3.Controls.Add(Me.Label6)
        Me.C1Sizer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer3.GridDefinition = resources.GetString("C1Sizer3.GridDefinition")
        Me.C1Sizer3.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer3.Name = "C1Sizer3"
        Me.C1Sizer3.Size = New System.Drawing.Size(567, 177)
        Me.C1Sizer3.TabIndex = 31
        Me.C1Sizer3.Text = "C1Sizer3"
        '
        'txtChange
        '
        Me.txtChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtChange.Location = New System.Drawing.Point(85, 115)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Size = New System.Drawing.Size(351, 38)
        Me.txtChange.TabIndex = 30
        Me.txtChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTendered
        '
        Me.txtTendered.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTendered.Location = New System.Drawing.Point(85, 38)
        Me.txtTendered.Name = "txtTendered"
        Me.txtTendered.Size = New System.Drawing.Size(351, 38)
        Me.txtTendered.TabIndex = 29
        Me.txtTendered.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(198, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 33)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Change"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(198, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 33)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Tendered"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(4, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 33)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Discount:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(4, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 33)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "SubTotal"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 33)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Tax:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 33)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Total:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GridControlA)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(569, 296)
        Me.Panel1.TabIndex = 27
        '
        'GridControlA
        '
        Me.GridControlA.DataSource = Me.DualMonitorBindingSource
        Me.GridControlA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlA.Location = New System.Drawing.Point(0, 0)
        Me.GridControlA.MainView = Me.advBandedGridView1
        Me.GridControlA.Name = "GridControlA"
        Me.GridControlA.Size = New System.Drawing.Size(569, 296)
        Me.GridControlA.TabIndex = 1
        Me.GridControlA.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.advBandedGridView1})
        '
        'DualMonitorBindingSource
        '
        Me.DualMonitorBindingSource.DataMember = "DualMonitor"
        Me.DualMonitorBindingSource.DataSource = Me.POSDataSet
        '
        'advBandedGridView1
        '
        Me.advBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.gridBand2, Me.gridBand3})
        Me.advBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.bandedGridColumn1, Me.bandedGridColumn2, Me.bandedGridColumn3, Me.bandedGridColumn4})
        Me.advBandedGridView1.GridControl = Me.GridControlA
        Me.advBandedGridView1.Name = "advBandedGridView1"
        Me.advBandedGridView1.OptionsView.ShowColumnHeaders = False
        Me.advBandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "Picture"
        Me.gridBand1.Columns.Add(Me.bandedGridColumn1)
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.VisibleIndex = 0
        Me.gridBand1.Width = 84
        '
        'bandedGridColumn1
        '
        Me.bandedGridColumn1.AutoFillDown = True
        Me.bandedGridColumn1.Caption = "CustomerImage"
        Me.bandedGridColumn1.FieldName = "Image"
        Me.bandedGridColumn1.Name = "bandedGridColumn1"
        Me.bandedGridColumn1.RowCount = 2
        Me.bandedGridColumn1.Visible = True
        Me.bandedGridColumn1.Width = 84
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "Description"
        Me.gridBand2.Columns.Add(Me.bandedGridColumn2)
        Me.gridBand2.Columns.Add(Me.bandedGridColumn4)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 1
        Me.gridBand2.Width = 331
        '
        'bandedGridColumn2
        '
        Me.bandedGridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.bandedGridColumn2.AppearanceCell.Options.UseFont = True
        Me.bandedGridColumn2.Caption = "Description"
        Me.bandedGridColumn2.FieldName = "ItemDescription"
        Me.bandedGridColumn2.Name = "bandedGridColumn2"
        Me.bandedGridColumn2.Visible = True
        Me.bandedGridColumn2.Width = 331
        '
        'bandedGridColumn4
        '
        Me.bandedGridColumn4.AppearanceCell.ForeColor = System.Drawing.Color.Silver
        Me.bandedGridColumn4.AppearanceCell.Options.UseFont = True
        Me.bandedGridColumn4.AppearanceCell.Options.UseForeColor = True
        Me.bandedGridColumn4.Caption = "Quantity"
        Me.bandedGridColumn4.FieldName = "Qty"
        Me.bandedGridColumn4.Name = "bandedGridColumn4"
        Me.bandedGridColumn4.RowIndex = 1
        Me.bandedGridColumn4.Visible = True
        Me.bandedGridColumn4.Width = 331
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Price"
        Me.gridBand3.Columns.Add(Me.bandedGridColumn3)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 2
        Me.gridBand3.Width = 275
        '
        'bandedGridColumn3
        '
        Me.bandedGridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.bandedGridColumn3.AppearanceCell.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.bandedGridColumn3.AppearanceCell.Options.UseFont = True
        Me.bandedGridColumn3.AppearanceCell.Options.UseForeColor = True
        Me.bandedGridColumn3.AutoFillDown = True
        Me.bandedGridColumn3.Caption = "Price"
        Me.bandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bandedGridColumn3.FieldName = "TotalPrice"
        Me.bandedGridColumn3.Name = "bandedGridColumn3"
        Me.bandedGridColumn3.Visible = True
        Me.bandedGridColumn3.Width = 275
        '
        'DualMonitorTableAdapter
        '
        Me.DualMonitorTableAdapter.ClearBeforeFill = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1091, 93)
        Me.Panel9.TabIndex = 31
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
        Me.Label49.Size = New System.Drawing.Size(307, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Cashier Monitoring"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabFilter)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabMonitor)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 1
        Me.C1DockingTab1.Size = New System.Drawing.Size(1091, 636)
        Me.C1DockingTab1.TabIndex = 32
        '
        'C1DockingTabFilter
        '
        Me.C1DockingTabFilter.BackColor = System.Drawing.Color.White
        Me.C1DockingTabFilter.Controls.Add(Me.FlowLayoutPanel1)
        Me.C1DockingTabFilter.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabFilter.Name = "C1DockingTabFilter"
        Me.C1DockingTabFilter.Size = New System.Drawing.Size(1089, 611)
        Me.C1DockingTabFilter.TabIndex = 0
        Me.C1DockingTabFilter.Text = "Filter"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label27)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.C1Combo1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel1.Controls.Add(Me.C1Combo2)
        Me.FlowLayoutPanel1.Controls.Add(Me.C1Button1)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1089, 611)
        Me.FlowLayoutPanel1.TabIndex = 8
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.Label27.Size = New System.Drawing.Size(495, 85)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Select user to monitor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(3, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Select a user A from the List to Continue"
        '
        'C1Combo1
        '
        Me.C1Combo1.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1Combo1.AllowColSelect = True
        Me.C1Combo1.AutoCompletion = True
        Me.C1Combo1.AutoSelect = True
        Me.C1Combo1.Caption = ""
        Me.C1Combo1.CaptionHeight = 20
        Me.C1Combo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.C1Combo1.ColumnCaptionHeight = 17
        Me.C1Combo1.ColumnFooterHeight = 17
        Me.C1Combo1.DataSource = Me.UsersBindingSource
        Me.C1Combo1.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.C1Combo1.DisplayMember = "Name"
        Me.C1Combo1.EditorBackColor = System.Drawing.SystemColors.Window
        Me.C1Combo1.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo1.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.C1Combo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo1.Images.Add(CType(resources.GetObject("C1Combo1.Images"), System.Drawing.Image))
        Me.C1Combo1.ItemHeight = 25
        Me.C1Combo1.Location = New System.Drawing.Point(3, 108)
        Me.C1Combo1.MatchEntryTimeout = CType(2000, Long)
        Me.C1Combo1.MaxDropDownItems = CType(5, Short)
        Me.C1Combo1.MaxLength = 32767
        Me.C1Combo1.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.C1Combo1.Name = "C1Combo1"
        Me.C1Combo1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1Combo1.Size = New System.Drawing.Size(352, 27)
        Me.C1Combo1.TabIndex = 3
        Me.C1Combo1.PropBag = resources.GetString("C1Combo1.PropBag")
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.POSDataSet
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(3, 138)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(336, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Select a user B from the List to Continue"
        '
        'C1Combo2
        '
        Me.C1Combo2.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1Combo2.AllowColSelect = True
        Me.C1Combo2.AutoCompletion = True
        Me.C1Combo2.Caption = ""
        Me.C1Combo2.CaptionHeight = 20
        Me.C1Combo2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.C1Combo2.ColumnCaptionHeight = 17
        Me.C1Combo2.ColumnFooterHeight = 17
        Me.C1Combo2.DataSource = Me.UsersBindingSource1
        Me.C1Combo2.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.C1Combo2.DisplayMember = "Name"
        Me.C1Combo2.EditorBackColor = System.Drawing.SystemColors.Window
        Me.C1Combo2.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo2.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.C1Combo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo2.Images.Add(CType(resources.GetObject("C1Combo2.Images"), System.Drawing.Image))
        Me.C1Combo2.ItemHeight = 25
        Me.C1Combo2.Location = New System.Drawing.Point(3, 161)
        Me.C1Combo2.MatchEntryTimeout = CType(2000, Long)
        Me.C1Combo2.MaxDropDownItems = CType(5, Short)
        Me.C1Combo2.MaxLength = 32767
        Me.C1Combo2.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.C1Combo2.Name = "C1Combo2"
        Me.C1Combo2.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1Combo2.Size = New System.Drawing.Size(352, 27)
        Me.C1Combo2.TabIndex = 5
        Me.C1Combo2.PropBag = resources.GetString("C1Combo2.PropBag")
        '
        'UsersBindingSource1
        '
        Me.UsersBindingSource1.DataMember = "Users"
        Me.UsersBindingSource1.DataSource = Me.POSDataSet
        '
        'C1Button1
        '
        Me.C1Button1.AutoSize = True
        Me.C1Button1.Highlight = True
        Me.C1Button1.Location = New System.Drawing.Point(3, 194)
        Me.C1Button1.Name = "C1Button1"
        Me.C1Button1.Size = New System.Drawing.Size(127, 37)
        Me.C1Button1.Style = MetroFramework.MetroColorStyle.Silver
        Me.C1Button1.TabIndex = 7
        Me.C1Button1.Text = "Monitor"
        Me.C1Button1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabMonitor
        '
        Me.C1DockingTabMonitor.BackColor = System.Drawing.Color.White
        Me.C1DockingTabMonitor.Controls.Add(Me.SplitContainer1)
        Me.C1DockingTabMonitor.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabMonitor.Name = "C1DockingTabMonitor"
        Me.C1DockingTabMonitor.Padding = New System.Windows.Forms.Padding(0, 0, 13, 13)
        Me.C1DockingTabMonitor.Size = New System.Drawing.Size(1089, 611)
        Me.C1DockingTabMonitor.TabIndex = 1
        Me.C1DockingTabMonitor.Text = "Monitor"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.C1DockingTabA)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.C1DockingTabB)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1076, 598)
        Me.SplitContainer1.SplitterDistance = 569
        Me.SplitContainer1.TabIndex = 29
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Panel3.Controls.Add(Me.txtOrderID)
        Me.Panel3.Controls.Add(Me.txtUserName)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(0, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(569, 55)
        Me.Panel3.TabIndex = 32
        '
        'txtUserName
        '
        Me.txtUserName.AutoSize = True
        Me.txtUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtUserName.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.txtUserName.ForeColor = System.Drawing.Color.White
        Me.txtUserName.Location = New System.Drawing.Point(5, 9)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(160, 46)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.Text = "Cashier A"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.cmdReturn)
        Me.Panel10.Controls.Add(Me.cmdPauseA)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(569, 45)
        Me.Panel10.TabIndex = 33
        '
        'cmdReturn
        '
        Me.cmdReturn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdReturn.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.Image = My.Resources.Resources.nav_left1
        Me.cmdReturn.Location = New System.Drawing.Point(113, 0)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(113, 45)
        Me.cmdReturn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdReturn.TabIndex = 12
        Me.cmdReturn.Text = "Return"
        '
        'cmdPauseA
        '
        Me.cmdPauseA.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cmdPauseA.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdPauseA.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPauseA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPauseA.Image = My.Resources.Resources.Media_Pause
        Me.cmdPauseA.Location = New System.Drawing.Point(0, 0)
        Me.cmdPauseA.Name = "cmdPauseA"
        Me.cmdPauseA.Size = New System.Drawing.Size(113, 45)
        Me.cmdPauseA.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPauseA.TabIndex = 0
        Me.cmdPauseA.Text = "Pause"
        '
        'C1DockingTabA
        '
        Me.C1DockingTabA.Controls.Add(Me.C1DockingTotalA)
        Me.C1DockingTabA.Controls.Add(Me.C1DockingChangeA)
        Me.C1DockingTabA.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1DockingTabA.Location = New System.Drawing.Point(0, 396)
        Me.C1DockingTabA.Name = "C1DockingTabA"
        Me.C1DockingTabA.SelectedIndex = 1
        Me.C1DockingTabA.Size = New System.Drawing.Size(569, 202)
        Me.C1DockingTabA.TabIndex = 28
        '
        'C1DockingTotalA
        '
        Me.C1DockingTotalA.Controls.Add(Me.Panel4)
        Me.C1DockingTotalA.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTotalA.Name = "C1DockingTotalA"
        Me.C1DockingTotalA.Size = New System.Drawing.Size(567, 177)
        Me.C1DockingTotalA.TabIndex = 0
        Me.C1DockingTotalA.Text = "Totals"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.C1Sizer1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(567, 177)
        Me.Panel4.TabIndex = 25
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.txtSubTotal)
        Me.C1Sizer1.Controls.Add(Me.txtDiscount)
        Me.C1Sizer1.Controls.Add(Me.txtTax)
        Me.C1Sizer1.Controls.Add(Me.txtTotal)
        Me.C1Sizer1.Controls.Add(Me.Label9)
        Me.C1Sizer1.Controls.Add(Me.Label8)
        Me.C1Sizer1.Controls.Add(Me.Label5)
        Me.C1Sizer1.Controls.Add(Me.Label4)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = resources.GetString("C1Sizer1.GridDefinition")
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(567, 177)
        Me.C1Sizer1.TabIndex = 29
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotal.Location = New System.Drawing.Point(355, 4)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(197, 31)
        Me.txtSubTotal.TabIndex = 28
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscount
        '
        Me.txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtDiscount.Location = New System.Drawing.Point(355, 39)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(197, 31)
        Me.txtDiscount.TabIndex = 27
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTax
        '
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTax.Location = New System.Drawing.Point(355, 78)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(197, 31)
        Me.txtTax.TabIndex = 26
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Location = New System.Drawing.Point(355, 117)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(197, 31)
        Me.txtTotal.TabIndex = 25
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C1DockingChangeA
        '
        Me.C1DockingChangeA.Controls.Add(Me.GrpChange)
        Me.C1DockingChangeA.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingChangeA.Name = "C1DockingChangeA"
        Me.C1DockingChangeA.Size = New System.Drawing.Size(567, 177)
        Me.C1DockingChangeA.TabIndex = 1
        Me.C1DockingChangeA.Text = "Change"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GridControlB)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 100)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(503, 296)
        Me.Panel8.TabIndex = 37
        '
        'GridControlB
        '
        Me.GridControlB.DataSource = Me.DualMonitorBBindingSource
        Me.GridControlB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlB.Location = New System.Drawing.Point(0, 0)
        Me.GridControlB.MainView = Me.AdvBandedGridView2
        Me.GridControlB.Name = "GridControlB"
        Me.GridControlB.Size = New System.Drawing.Size(503, 296)
        Me.GridControlB.TabIndex = 1
        Me.GridControlB.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView2})
        '
        'DualMonitorBBindingSource
        '
        Me.DualMonitorBBindingSource.DataMember = "DualMonitorB"
        Me.DualMonitorBBindingSource.DataSource = Me.POSDataSet
        '
        'AdvBandedGridView2
        '
        Me.AdvBandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand4, Me.GridBand5, Me.GridBand6})
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn8, Me.BandedGridColumn7})
        Me.AdvBandedGridView2.GridControl = Me.GridControlB
        Me.AdvBandedGridView2.Name = "AdvBandedGridView2"
        Me.AdvBandedGridView2.OptionsView.ShowColumnHeaders = False
        Me.AdvBandedGridView2.OptionsView.ShowGroupPanel = False
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "Picture"
        Me.GridBand4.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.VisibleIndex = 0
        Me.GridBand4.Width = 75
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AutoFillDown = True
        Me.BandedGridColumn5.Caption = "CustomerImage"
        Me.BandedGridColumn5.FieldName = "Image"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.RowCount = 2
        Me.BandedGridColumn5.Visible = True
        '
        'GridBand5
        '
        Me.GridBand5.Caption = "Description"
        Me.GridBand5.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.VisibleIndex = 1
        Me.GridBand5.Width = 253
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.BandedGridColumn6.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn6.Caption = "Description"
        Me.BandedGridColumn6.FieldName = "ItemDescription"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 253
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.ForeColor = System.Drawing.Color.Silver
        Me.BandedGridColumn7.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn7.AppearanceCell.Options.UseForeColor = True
        Me.BandedGridColumn7.Caption = "Quantity"
        Me.BandedGridColumn7.FieldName = "Qty"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.RowIndex = 1
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 253
        '
        'GridBand6
        '
        Me.GridBand6.Caption = "Price"
        Me.GridBand6.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.VisibleIndex = 2
        Me.GridBand6.Width = 288
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.BandedGridColumn8.AppearanceCell.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.BandedGridColumn8.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn8.AppearanceCell.Options.UseForeColor = True
        Me.BandedGridColumn8.AutoFillDown = True
        Me.BandedGridColumn8.Caption = "Price"
        Me.BandedGridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn8.FieldName = "TotalPrice"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 288
        '
        'C1DockingTabB
        '
        Me.C1DockingTabB.Controls.Add(Me.C1DockingTotalB)
        Me.C1DockingTabB.Controls.Add(Me.C1DockingChangeB)
        Me.C1DockingTabB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1DockingTabB.Location = New System.Drawing.Point(0, 396)
        Me.C1DockingTabB.Name = "C1DockingTabB"
        Me.C1DockingTabB.SelectedIndex = 1
        Me.C1DockingTabB.Size = New System.Drawing.Size(503, 202)
        Me.C1DockingTabB.TabIndex = 36
        '
        'C1DockingTotalB
        '
        Me.C1DockingTotalB.Controls.Add(Me.Panel6)
        Me.C1DockingTotalB.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTotalB.Name = "C1DockingTotalB"
        Me.C1DockingTotalB.Size = New System.Drawing.Size(501, 177)
        Me.C1DockingTotalB.TabIndex = 0
        Me.C1DockingTotalB.Text = "Totals"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.C1Sizer2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(501, 177)
        Me.Panel6.TabIndex = 25
        '
        'C1Sizer2
        '
        Me.C1Sizer2.Controls.Add(Me.txtSubTotalB)
        Me.C1Sizer2.Controls.Add(Me.txtDiscountB)
        Me.C1Sizer2.Controls.Add(Me.txtTaxB)
        Me.C1Sizer2.Controls.Add(Me.txtTotalB)
        Me.C1Sizer2.Controls.Add(Me.Label11)
        Me.C1Sizer2.Controls.Add(Me.Label12)
        Me.C1Sizer2.Controls.Add(Me.Label13)
        Me.C1Sizer2.Controls.Add(Me.Label14)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = resources.GetString("C1Sizer2.GridDefinition")
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(501, 177)
        Me.C1Sizer2.TabIndex = 30
        Me.C1Sizer2.Text = "C1Sizer2"
        '
        'txtSubTotalB
        '
        Me.txtSubTotalB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotalB.Location = New System.Drawing.Point(314, 4)
        Me.txtSubTotalB.Name = "txtSubTotalB"
        Me.txtSubTotalB.Size = New System.Drawing.Size(173, 31)
        Me.txtSubTotalB.TabIndex = 28
        Me.txtSubTotalB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiscountB
        '
        Me.txtDiscountB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDiscountB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtDiscountB.Location = New System.Drawing.Point(314, 39)
        Me.txtDiscountB.Name = "txtDiscountB"
        Me.txtDiscountB.Size = New System.Drawing.Size(173, 31)
        Me.txtDiscountB.TabIndex = 27
        Me.txtDiscountB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTaxB
        '
        Me.txtTaxB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTaxB.Location = New System.Drawing.Point(314, 78)
        Me.txtTaxB.Name = "txtTaxB"
        Me.txtTaxB.Size = New System.Drawing.Size(173, 31)
        Me.txtTaxB.TabIndex = 26
        Me.txtTaxB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalB
        '
        Me.txtTotalB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalB.Location = New System.Drawing.Point(314, 117)
        Me.txtTotalB.Name = "txtTotalB"
        Me.txtTotalB.Size = New System.Drawing.Size(173, 31)
        Me.txtTotalB.TabIndex = 25
        Me.txtTotalB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 33)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Discount:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 33)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "SubTotal"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(4, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 33)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Tax:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 33)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Total:"
        '
        'C1DockingChangeB
        '
        Me.C1DockingChangeB.Controls.Add(Me.Panel7)
        Me.C1DockingChangeB.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingChangeB.Name = "C1DockingChangeB"
        Me.C1DockingChangeB.Size = New System.Drawing.Size(501, 177)
        Me.C1DockingChangeB.TabIndex = 1
        Me.C1DockingChangeB.Text = "Change"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.C1Sizer4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(501, 177)
        Me.Panel7.TabIndex = 20
        '
        'C1Sizer4
        '
        Me.C1Sizer4.Controls.Add(Me.txtChangeB)
        Me.C1Sizer4.Controls.Add(Me.txtTenderedb)
        Me.C1Sizer4.Controls.Add(Me.Label15)
        Me.C1Sizer4.Controls.Add(Me.Label16)
        Me.C1Sizer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer4.GridDefinition = resources.GetString("C1Sizer4.GridDefinition")
        Me.C1Sizer4.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer4.Name = "C1Sizer4"
        Me.C1Sizer4.Size = New System.Drawing.Size(501, 177)
        Me.C1Sizer4.TabIndex = 31
        Me.C1Sizer4.Text = "C1Sizer4"
        '
        'txtChangeB
        '
        Me.txtChangeB.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtChangeB.Location = New System.Drawing.Point(79, 116)
        Me.txtChangeB.Name = "txtChangeB"
        Me.txtChangeB.Size = New System.Drawing.Size(351, 38)
        Me.txtChangeB.TabIndex = 30
        Me.txtChangeB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTenderedb
        '
        Me.txtTenderedb.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtTenderedb.Location = New System.Drawing.Point(79, 38)
        Me.txtTenderedb.Name = "txtTenderedb"
        Me.txtTenderedb.Size = New System.Drawing.Size(351, 38)
        Me.txtTenderedb.TabIndex = 29
        Me.txtTenderedb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(191, 79)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 33)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Change"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(191, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 33)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Tendered"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Panel5.Controls.Add(Me.txtOrderIDB)
        Me.Panel5.Controls.Add(Me.txtUserNameb)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 45)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(503, 55)
        Me.Panel5.TabIndex = 35
        '
        'txtOrderIDB
        '
        Me.txtOrderIDB.AutoSize = True
        Me.txtOrderIDB.BackColor = System.Drawing.Color.Transparent
        Me.txtOrderIDB.Font = New System.Drawing.Font("Calibri", 20.25!)
        Me.txtOrderIDB.ForeColor = System.Drawing.Color.White
        Me.txtOrderIDB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOrderIDB.Location = New System.Drawing.Point(402, 19)
        Me.txtOrderIDB.Name = "txtOrderIDB"
        Me.txtOrderIDB.Size = New System.Drawing.Size(78, 33)
        Me.txtOrderIDB.TabIndex = 10
        Me.txtOrderIDB.Text = "Order"
        '
        'txtUserNameb
        '
        Me.txtUserNameb.AutoSize = True
        Me.txtUserNameb.BackColor = System.Drawing.Color.Transparent
        Me.txtUserNameb.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.txtUserNameb.ForeColor = System.Drawing.Color.White
        Me.txtUserNameb.Location = New System.Drawing.Point(5, 9)
        Me.txtUserNameb.Name = "txtUserNameb"
        Me.txtUserNameb.Size = New System.Drawing.Size(160, 46)
        Me.txtUserNameb.TabIndex = 2
        Me.txtUserNameb.Text = "Cashier A"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.cmdReturnB)
        Me.Panel2.Controls.Add(Me.cmdPauseB)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(503, 45)
        Me.Panel2.TabIndex = 34
        '
        'cmdReturnB
        '
        Me.cmdReturnB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturnB.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdReturnB.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturnB.Image = My.Resources.Resources.nav_left1
        Me.cmdReturnB.Location = New System.Drawing.Point(113, 0)
        Me.cmdReturnB.Name = "cmdReturnB"
        Me.cmdReturnB.Size = New System.Drawing.Size(113, 45)
        Me.cmdReturnB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdReturnB.TabIndex = 14
        Me.cmdReturnB.Text = "Return"
        '
        'cmdPauseB
        '
        Me.cmdPauseB.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cmdPauseB.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdPauseB.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPauseB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPauseB.Image = My.Resources.Resources.Media_Pause
        Me.cmdPauseB.Location = New System.Drawing.Point(0, 0)
        Me.cmdPauseB.Name = "cmdPauseB"
        Me.cmdPauseB.Size = New System.Drawing.Size(113, 45)
        Me.cmdPauseB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPauseB.TabIndex = 13
        Me.cmdPauseB.Text = "Pause"
        '
        'repositoryItemPictureEdit1
        '
        Me.repositoryItemPictureEdit1.Name = "repositoryItemPictureEdit1"
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'TimerInvoiceIDB
        '
        Me.TimerInvoiceIDB.Interval = 150
        '
        'DualMonitorBTableAdapter
        '
        Me.DualMonitorBTableAdapter.ClearBeforeFill = True
        '
        'ucCashierMonitoring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucCashierMonitoring"
        Me.Size = New System.Drawing.Size(1091, 729)
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpChange.ResumeLayout(False)
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer3.ResumeLayout(False)
        Me.C1Sizer3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridControlA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DualMonitorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.advBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabFilter.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.C1Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabMonitor.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.C1DockingTabA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabA.ResumeLayout(False)
        Me.C1DockingTotalA.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.C1Sizer1.PerformLayout()
        Me.C1DockingChangeA.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.GridControlB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DualMonitorBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTabB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabB.ResumeLayout(False)
        Me.C1DockingTotalB.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.C1Sizer2.PerformLayout()
        Me.C1DockingChangeB.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.C1Sizer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer4.ResumeLayout(False)
        Me.C1Sizer4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.repositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents TimerInvoiceIDA As System.Windows.Forms.Timer
    Public WithEvents txtOrderID As System.Windows.Forms.Label
    Public WithEvents GrpChange As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DualMonitorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DualMonitorTableAdapter As CalneLix.POSDataSetTableAdapters.DualMonitorTableAdapter
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabFilter As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents C1Combo1 As C1.Win.C1List.C1Combo
    Friend WithEvents C1DockingTabMonitor As C1.Win.C1Command.C1DockingTabPage
    Private WithEvents GridControlA As DevExpress.XtraGrid.GridControl
    Private WithEvents advBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private WithEvents bandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents bandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents bandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents bandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents repositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Private WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Private WithEvents RepositoryItemPictureEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtUserName As System.Windows.Forms.Label
    Friend WithEvents C1DockingTabA As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTotalA As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingChangeA As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As CalneLix.POSDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtChange As System.Windows.Forms.TextBox
    Friend WithEvents txtTendered As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C1Combo2 As C1.Win.C1List.C1Combo
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Private WithEvents C1Button1 As MetroFramework.Controls.MetroButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmdReturn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPauseA As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Private WithEvents GridControlB As DevExpress.XtraGrid.GridControl
    Private WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents C1DockingTabB As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTotalB As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents C1DockingChangeB As C1.Win.C1Command.C1DockingTabPage
    Public WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtChangeB As System.Windows.Forms.TextBox
    Friend WithEvents txtTenderedb As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents txtOrderIDB As System.Windows.Forms.Label
    Friend WithEvents txtUserNameb As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UsersBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents cmdReturnB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPauseB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents txtSubTotalB As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscountB As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxB As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalB As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TimerInvoiceIDB As System.Windows.Forms.Timer
    Friend WithEvents DualMonitorBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DualMonitorBTableAdapter As CalneLix.POSDataSetTableAdapters.DualMonitorBTableAdapter
    Friend WithEvents C1Sizer3 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1Sizer4 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand

End Class
