<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLotMatrixAdd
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
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.LotMatrixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrLotMatrix = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblLotMatrixID = New C1.Win.C1InputPanel.InputLabel()
        Me.numLotMatrixID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblUPCCode = New C1.Win.C1InputPanel.InputLabel()
        Me.txtUPCCode = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblDescription = New C1.Win.C1InputPanel.InputLabel()
        Me.txtDescription = New C1.Win.C1InputPanel.InputTextBox()
        Me.lblPrice = New C1.Win.C1InputPanel.InputLabel()
        Me.numPrice = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceTwo = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceTwo = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceThree = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceThree = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceFour = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceFour = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceFive = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceFive = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceSix = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceSix = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceSeven = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceSeven = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceEight = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceEight = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceNine = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceNine = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblPriceTen = New C1.Win.C1InputPanel.InputLabel()
        Me.numPriceTen = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblQuantity = New C1.Win.C1InputPanel.InputLabel()
        Me.txtQuantity = New C1.Win.C1InputPanel.InputTextBox()
        Me.LotMatrixTableAdapter = New CalneLix.POSDataSetTableAdapters.LotMatrixTableAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdSave = New MetroFramework.Controls.MetroButton()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LotMatrixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.LotMatrixBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.ForeColor = System.Drawing.Color.Black
        Me.C1InputPanel1.Items.Add(Me.hdrLotMatrix)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblLotMatrixID)
        Me.C1InputPanel1.Items.Add(Me.numLotMatrixID)
        Me.C1InputPanel1.Items.Add(Me.lblUPCCode)
        Me.C1InputPanel1.Items.Add(Me.txtUPCCode)
        Me.C1InputPanel1.Items.Add(Me.lblDescription)
        Me.C1InputPanel1.Items.Add(Me.txtDescription)
        Me.C1InputPanel1.Items.Add(Me.lblPrice)
        Me.C1InputPanel1.Items.Add(Me.numPrice)
        Me.C1InputPanel1.Items.Add(Me.lblPriceTwo)
        Me.C1InputPanel1.Items.Add(Me.numPriceTwo)
        Me.C1InputPanel1.Items.Add(Me.lblPriceThree)
        Me.C1InputPanel1.Items.Add(Me.numPriceThree)
        Me.C1InputPanel1.Items.Add(Me.lblPriceFour)
        Me.C1InputPanel1.Items.Add(Me.numPriceFour)
        Me.C1InputPanel1.Items.Add(Me.lblPriceFive)
        Me.C1InputPanel1.Items.Add(Me.numPriceFive)
        Me.C1InputPanel1.Items.Add(Me.lblPriceSix)
        Me.C1InputPanel1.Items.Add(Me.numPriceSix)
        Me.C1InputPanel1.Items.Add(Me.lblPriceSeven)
        Me.C1InputPanel1.Items.Add(Me.numPriceSeven)
        Me.C1InputPanel1.Items.Add(Me.lblPriceEight)
        Me.C1InputPanel1.Items.Add(Me.numPriceEight)
        Me.C1InputPanel1.Items.Add(Me.lblPriceNine)
        Me.C1InputPanel1.Items.Add(Me.numPriceNine)
        Me.C1InputPanel1.Items.Add(Me.lblPriceTen)
        Me.C1InputPanel1.Items.Add(Me.numPriceTen)
        Me.C1InputPanel1.Items.Add(Me.lblQuantity)
        Me.C1InputPanel1.Items.Add(Me.txtQuantity)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 93)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(556, 417)
        Me.C1InputPanel1.TabIndex = 0
        Me.C1InputPanel1.VisualStyle = C1.Win.C1InputPanel.VisualStyle.Custom
        '
        'LotMatrixBindingSource
        '
        Me.LotMatrixBindingSource.DataMember = "LotMatrix"
        Me.LotMatrixBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrLotMatrix
        '
        Me.hdrLotMatrix.Name = "hdrLotMatrix"
        Me.hdrLotMatrix.Text = "&LotMatrix"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 333
        '
        'lblLotMatrixID
        '
        Me.lblLotMatrixID.ForeColor = System.Drawing.Color.Black
        Me.lblLotMatrixID.Name = "lblLotMatrixID"
        Me.lblLotMatrixID.Text = "Lot &Matrix ID:"
        Me.lblLotMatrixID.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.lblLotMatrixID.Width = 71
        '
        'numLotMatrixID
        '
        Me.numLotMatrixID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "LotMatrixID", True))
        Me.numLotMatrixID.Format = "0"
        Me.numLotMatrixID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numLotMatrixID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numLotMatrixID.Name = "numLotMatrixID"
        Me.numLotMatrixID.ReadOnly = True
        Me.numLotMatrixID.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        '
        'lblUPCCode
        '
        Me.lblUPCCode.ForeColor = System.Drawing.Color.Black
        Me.lblUPCCode.Name = "lblUPCCode"
        Me.lblUPCCode.Text = "&UPCCode:"
        Me.lblUPCCode.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.lblUPCCode.Width = 71
        '
        'txtUPCCode
        '
        Me.txtUPCCode.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "UPCCode", True))
        Me.txtUPCCode.Name = "txtUPCCode"
        Me.txtUPCCode.Visibility = C1.Win.C1InputPanel.Visibility.Hidden
        Me.txtUPCCode.Width = 200
        '
        'lblDescription
        '
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Text = "&Description:"
        Me.lblDescription.Width = 71
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "Description", True))
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Width = 200
        '
        'lblPrice
        '
        Me.lblPrice.ForeColor = System.Drawing.Color.Black
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Text = "&Price:"
        Me.lblPrice.Width = 71
        '
        'numPrice
        '
        Me.numPrice.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "Price", True))
        Me.numPrice.Format = "N2"
        Me.numPrice.Name = "numPrice"
        '
        'lblPriceTwo
        '
        Me.lblPriceTwo.ForeColor = System.Drawing.Color.Black
        Me.lblPriceTwo.Name = "lblPriceTwo"
        Me.lblPriceTwo.Text = "Price &Two:"
        Me.lblPriceTwo.Width = 71
        '
        'numPriceTwo
        '
        Me.numPriceTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceTwo", True))
        Me.numPriceTwo.Format = "N2"
        Me.numPriceTwo.Name = "numPriceTwo"
        '
        'lblPriceThree
        '
        Me.lblPriceThree.ForeColor = System.Drawing.Color.Black
        Me.lblPriceThree.Name = "lblPriceThree"
        Me.lblPriceThree.Text = "P&rice Three:"
        Me.lblPriceThree.Width = 71
        '
        'numPriceThree
        '
        Me.numPriceThree.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceThree", True))
        Me.numPriceThree.Format = "N2"
        Me.numPriceThree.Name = "numPriceThree"
        '
        'lblPriceFour
        '
        Me.lblPriceFour.ForeColor = System.Drawing.Color.Black
        Me.lblPriceFour.Name = "lblPriceFour"
        Me.lblPriceFour.Text = "Price &Four:"
        Me.lblPriceFour.Width = 71
        '
        'numPriceFour
        '
        Me.numPriceFour.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceFour", True))
        Me.numPriceFour.Format = "N2"
        Me.numPriceFour.Name = "numPriceFour"
        '
        'lblPriceFive
        '
        Me.lblPriceFive.ForeColor = System.Drawing.Color.Black
        Me.lblPriceFive.Name = "lblPriceFive"
        Me.lblPriceFive.Text = "Pr&ice Five:"
        Me.lblPriceFive.Width = 71
        '
        'numPriceFive
        '
        Me.numPriceFive.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceFive", True))
        Me.numPriceFive.Format = "N2"
        Me.numPriceFive.Name = "numPriceFive"
        '
        'lblPriceSix
        '
        Me.lblPriceSix.ForeColor = System.Drawing.Color.Black
        Me.lblPriceSix.Name = "lblPriceSix"
        Me.lblPriceSix.Text = "Price &Six:"
        Me.lblPriceSix.Width = 71
        '
        'numPriceSix
        '
        Me.numPriceSix.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceSix", True))
        Me.numPriceSix.Format = "N2"
        Me.numPriceSix.Name = "numPriceSix"
        '
        'lblPriceSeven
        '
        Me.lblPriceSeven.ForeColor = System.Drawing.Color.Black
        Me.lblPriceSeven.Name = "lblPriceSeven"
        Me.lblPriceSeven.Text = "Pri&ce Seven:"
        Me.lblPriceSeven.Width = 71
        '
        'numPriceSeven
        '
        Me.numPriceSeven.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceSeven", True))
        Me.numPriceSeven.Format = "N2"
        Me.numPriceSeven.Name = "numPriceSeven"
        '
        'lblPriceEight
        '
        Me.lblPriceEight.ForeColor = System.Drawing.Color.Black
        Me.lblPriceEight.Name = "lblPriceEight"
        Me.lblPriceEight.Text = "Price &Eight:"
        Me.lblPriceEight.Width = 71
        '
        'numPriceEight
        '
        Me.numPriceEight.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceEight", True))
        Me.numPriceEight.Format = "N2"
        Me.numPriceEight.Name = "numPriceEight"
        '
        'lblPriceNine
        '
        Me.lblPriceNine.ForeColor = System.Drawing.Color.Black
        Me.lblPriceNine.Name = "lblPriceNine"
        Me.lblPriceNine.Text = "Price &Nine:"
        Me.lblPriceNine.Width = 71
        '
        'numPriceNine
        '
        Me.numPriceNine.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceNine", True))
        Me.numPriceNine.Format = "N2"
        Me.numPriceNine.Name = "numPriceNine"
        '
        'lblPriceTen
        '
        Me.lblPriceTen.ForeColor = System.Drawing.Color.Black
        Me.lblPriceTen.Name = "lblPriceTen"
        Me.lblPriceTen.Text = "Price Ten:"
        Me.lblPriceTen.Width = 71
        '
        'numPriceTen
        '
        Me.numPriceTen.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "PriceTen", True))
        Me.numPriceTen.Format = "N2"
        Me.numPriceTen.Name = "numPriceTen"
        '
        'lblQuantity
        '
        Me.lblQuantity.ForeColor = System.Drawing.Color.Black
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Text = "&Quantity:"
        Me.lblQuantity.Width = 71
        '
        'txtQuantity
        '
        Me.txtQuantity.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LotMatrixBindingSource, "Quantity", True))
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Width = 200
        '
        'LotMatrixTableAdapter
        '
        Me.LotMatrixTableAdapter.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(556, 93)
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
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(266, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Lot Matrix Insert"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSave)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 510)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(556, 59)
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
        'cmdSave
        '
        Me.cmdSave.AutoSize = True
        Me.cmdSave.Highlight = True
        Me.cmdSave.Location = New System.Drawing.Point(401, 6)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(143, 46)
        Me.cmdSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSave.TabIndex = 19
        Me.cmdSave.Text = "&Select"
        Me.cmdSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmLotMatrixAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 569)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1InputPanel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmLotMatrixAdd"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LotMatrixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents LotMatrixBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LotMatrixTableAdapter As CalneLix.POSDataSetTableAdapters.LotMatrixTableAdapter
    Friend WithEvents hdrLotMatrix As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblLotMatrixID As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numLotMatrixID As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblUPCCode As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents lblDescription As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtDescription As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblPrice As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPrice As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceTwo As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceTwo As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceThree As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceThree As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceFour As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceFour As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceFive As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceFive As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceSix As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceSix As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceSeven As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceSeven As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceEight As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceEight As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceNine As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceNine As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblPriceTen As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numPriceTen As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblQuantity As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtQuantity As C1.Win.C1InputPanel.InputTextBox
    Public WithEvents txtUPCCode As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSave As MetroFramework.Controls.MetroButton
End Class
