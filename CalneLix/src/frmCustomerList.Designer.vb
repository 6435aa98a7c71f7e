<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerList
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerList))
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdselect = New MetroFramework.Controls.MetroButton()
        Me.cmdclose = New MetroFramework.Controls.MetroButton()
        Me.cmdAddCust = New MetroFramework.Controls.MetroButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(CalneLix.WaitForm1), True, True)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtWildCard = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomersTableAdapter = New CalneLix.POSDataSetTableAdapters.CustomersTableAdapter()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdselect)
        Me.Panel1.Controls.Add(Me.cmdclose)
        Me.Panel1.Controls.Add(Me.cmdAddCust)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 591)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 64)
        Me.Panel1.TabIndex = 1
        '
        'cmdselect
        '
        Me.cmdselect.AutoSize = True
        Me.cmdselect.Highlight = True
        Me.cmdselect.Location = New System.Drawing.Point(713, 10)
        Me.cmdselect.Name = "cmdselect"
        Me.cmdselect.Size = New System.Drawing.Size(143, 46)
        Me.cmdselect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdselect.TabIndex = 22
        Me.cmdselect.Text = "&Select"
        Me.cmdselect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdclose
        '
        Me.cmdclose.AutoSize = True
        Me.cmdclose.Highlight = True
        Me.cmdclose.Location = New System.Drawing.Point(370, 10)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(143, 46)
        Me.cmdclose.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdclose.TabIndex = 21
        Me.cmdclose.Text = "&Close"
        Me.cmdclose.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdAddCust
        '
        Me.cmdAddCust.AutoSize = True
        Me.cmdAddCust.Highlight = True
        Me.cmdAddCust.Location = New System.Drawing.Point(39, 10)
        Me.cmdAddCust.Name = "cmdAddCust"
        Me.cmdAddCust.Size = New System.Drawing.Size(143, 46)
        Me.cmdAddCust.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdAddCust.TabIndex = 20
        Me.cmdAddCust.Text = "&Add New Customer"
        Me.cmdAddCust.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(903, 93)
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
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(264, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Select Customer"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.CustomersBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.FilterBar = True
        Me.C1TrueDBGrid1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 158)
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
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(903, 433)
        Me.C1TrueDBGrid1.TabIndex = 23
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.POSDataSet
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.txtWildCard)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(903, 65)
        Me.Panel2.TabIndex = 24
        '
        'txtWildCard
        '
        Me.txtWildCard.AutoSelectAll = True
        Me.txtWildCard.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtWildCard.Border.BorderBottomWidth = 2
        Me.txtWildCard.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtWildCard.Border.BorderLeftWidth = 2
        Me.txtWildCard.Border.BorderRightWidth = 2
        Me.txtWildCard.Border.BorderTopWidth = 2
        Me.txtWildCard.Border.Class = "TextBoxBorder"
        Me.txtWildCard.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWildCard.DisabledBackColor = System.Drawing.Color.White
        Me.txtWildCard.FocusHighlightEnabled = True
        Me.txtWildCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWildCard.ForeColor = System.Drawing.Color.Black
        Me.txtWildCard.Location = New System.Drawing.Point(148, 15)
        Me.txtWildCard.Name = "txtWildCard"
        Me.txtWildCard.Size = New System.Drawing.Size(708, 37)
        Me.txtWildCard.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 19)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Wild Card Search"
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'frmCustomerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 655)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1TrueDBGrid1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "frmCustomerList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Public WithEvents cmdselect As MetroFramework.Controls.MetroButton
    Public WithEvents cmdclose As MetroFramework.Controls.MetroButton
    Public WithEvents cmdAddCust As MetroFramework.Controls.MetroButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtWildCard As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
