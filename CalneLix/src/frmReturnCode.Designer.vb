<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReturnCode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReturnCode))
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.ReturnCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrReturnCode = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navReturnCode = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblID = New C1.Win.C1InputPanel.InputLabel()
        Me.numID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblDescription = New C1.Win.C1InputPanel.InputLabel()
        Me.txtDescription = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblUPCCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtUPCCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.ReturnCodeTableAdapter = New CalneLix.POSDataSetTableAdapters.ReturnCodeTableAdapter()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdSelect = New MetroFramework.Controls.MetroButton()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.ReturnCodeBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1InputPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel1.Items.Add(Me.hdrReturnCode)
        Me.C1InputPanel1.Items.Add(Me.navReturnCode)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblID)
        Me.C1InputPanel1.Items.Add(Me.numID)
        Me.C1InputPanel1.Items.Add(Me.lblDescription)
        Me.C1InputPanel1.Items.Add(Me.txtDescription)
        Me.C1InputPanel1.Items.Add(Me.lblUPCCode)
        Me.C1InputPanel1.Items.Add(Me.txtUPCCode)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 0)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(370, 355)
        Me.C1InputPanel1.TabIndex = 6
        '
        'ReturnCodeBindingSource
        '
        Me.ReturnCodeBindingSource.DataMember = "ReturnCode"
        Me.ReturnCodeBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrReturnCode
        '
        Me.hdrReturnCode.Name = "hdrReturnCode"
        Me.hdrReturnCode.Text = "&ReturnCode"
        '
        'navReturnCode
        '
        Me.navReturnCode.AddNewImage = CType(resources.GetObject("navReturnCode.AddNewImage"), System.Drawing.Image)
        Me.navReturnCode.AddNewToolTip = "Add New"
        Me.navReturnCode.ApplyImage = CType(resources.GetObject("navReturnCode.ApplyImage"), System.Drawing.Image)
        Me.navReturnCode.ApplyToolTip = "Apply Changes"
        Me.navReturnCode.CancelImage = CType(resources.GetObject("navReturnCode.CancelImage"), System.Drawing.Image)
        Me.navReturnCode.CancelToolTip = "Cancel Changes"
        Me.navReturnCode.DataSource = Me.ReturnCodeBindingSource
        Me.navReturnCode.DeleteImage = CType(resources.GetObject("navReturnCode.DeleteImage"), System.Drawing.Image)
        Me.navReturnCode.DeleteToolTip = "Delete"
        Me.navReturnCode.MoveFirstImage = CType(resources.GetObject("navReturnCode.MoveFirstImage"), System.Drawing.Image)
        Me.navReturnCode.MoveFirstToolTip = "Move First"
        Me.navReturnCode.MoveLastImage = CType(resources.GetObject("navReturnCode.MoveLastImage"), System.Drawing.Image)
        Me.navReturnCode.MoveLastToolTip = "Move Last"
        Me.navReturnCode.MoveNextImage = CType(resources.GetObject("navReturnCode.MoveNextImage"), System.Drawing.Image)
        Me.navReturnCode.MoveNextToolTip = "Move Next"
        Me.navReturnCode.MovePreviousImage = CType(resources.GetObject("navReturnCode.MovePreviousImage"), System.Drawing.Image)
        Me.navReturnCode.MovePreviousToolTip = "Move Previous"
        Me.navReturnCode.Name = "navReturnCode"
        Me.navReturnCode.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navReturnCode.ReloadImage = CType(resources.GetObject("navReturnCode.ReloadImage"), System.Drawing.Image)
        Me.navReturnCode.ReloadToolTip = "Reload Data"
        Me.navReturnCode.SaveImage = CType(resources.GetObject("navReturnCode.SaveImage"), System.Drawing.Image)
        Me.navReturnCode.SaveToolTip = "Save Data"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblID
        '
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "&ID:"
        Me.lblID.Width = 68
        '
        'numID
        '
        Me.numID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "ID", True))
        Me.numID.Format = "0"
        Me.numID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID.Name = "numID"
        Me.numID.ReadOnly = True
        '
        'lblDescription
        '
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Text = "&Description:"
        Me.lblDescription.Width = 68
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "Description", True))
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Width = 200
        '
        'lblUPCCode
        '
        Me.lblUPCCode.Name = "lblUPCCode"
        Me.lblUPCCode.Text = "&UPCCode:"
        Me.lblUPCCode.Width = 68
        '
        'txtUPCCode
        '
        Me.txtUPCCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReturnCodeBindingSource, "UPCCode", True))
        Me.txtUPCCode.Name = "txtUPCCode"
        Me.txtUPCCode.Width = 200
        '
        'ReturnCodeTableAdapter
        '
        Me.ReturnCodeTableAdapter.ClearBeforeFill = True
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(851, 380)
        Me.C1DockingTab1.TabIndex = 8
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage1.Controls.Add(Me.C1TrueDBGrid2)
        Me.C1DockingTabPage1.Controls.Add(Me.C1InputPanel1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(849, 355)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Page1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(851, 93)
        Me.Panel4.TabIndex = 21
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(222, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Return Codes"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid2.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 20
        Me.C1TrueDBGrid2.DataSource = Me.ReturnCodeBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.MultipleLines
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(370, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.[Single]
        Me.C1TrueDBGrid2.RowHeight = 35
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(479, 355)
        Me.C1TrueDBGrid2.TabIndex = 18
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSelect)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 473)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(851, 59)
        Me.Panel3.TabIndex = 22
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(12, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "&Close"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSelect
        '
        Me.cmdSelect.AutoSize = True
        Me.cmdSelect.Highlight = True
        Me.cmdSelect.Location = New System.Drawing.Point(696, 6)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(143, 46)
        Me.cmdSelect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSelect.TabIndex = 19
        Me.cmdSelect.Text = "&Select"
        Me.cmdSelect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage2.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(849, 355)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Page2"
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid1.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid1.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid1.CaptionHeight = 20
        Me.C1TrueDBGrid1.DataSource = Me.ReturnCodeBindingSource
        Me.C1TrueDBGrid1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.MultipleLines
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
        Me.C1TrueDBGrid1.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.[Single]
        Me.C1TrueDBGrid1.RowHeight = 35
        Me.C1TrueDBGrid1.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(849, 355)
        Me.C1TrueDBGrid1.TabIndex = 19
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'frmReturnCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(851, 532)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmReturnCode"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.C1DockingTabPage2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents ReturnCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReturnCodeTableAdapter As CalneLix.POSDataSetTableAdapters.ReturnCodeTableAdapter
    Friend WithEvents hdrReturnCode As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents navReturnCode As C1.Win.C1InputPanel.InputDataNavigator
    Friend WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblID As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numID As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblDescription As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtDescription As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblUPCCode As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtUPCCode As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSelect As MetroFramework.Controls.MetroButton
End Class
