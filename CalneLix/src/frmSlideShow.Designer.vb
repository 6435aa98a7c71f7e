<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSlideShow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSlideShow))
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.SlideShowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrSlideShow = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navSlideShow = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblID = New C1.Win.C1InputPanel.InputLabel()
        Me.numID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblDescription = New C1.Win.C1InputPanel.InputLabel()
        Me.txtDescription = New C1.Win.C1InputPanel.InputTextBox()
        Me.InputButton1 = New C1.Win.C1InputPanel.InputButton()
        Me.lblimage = New C1.Win.C1InputPanel.InputLabel()
        Me.imgimage = New C1.Win.C1InputPanel.InputImage()
        Me.SlideShowTableAdapter = New CalneLix.POSDataSetTableAdapters.SlideShowTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideShowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.SlideShowBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel1.Items.Add(Me.hdrSlideShow)
        Me.C1InputPanel1.Items.Add(Me.navSlideShow)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblID)
        Me.C1InputPanel1.Items.Add(Me.numID)
        Me.C1InputPanel1.Items.Add(Me.lblDescription)
        Me.C1InputPanel1.Items.Add(Me.txtDescription)
        Me.C1InputPanel1.Items.Add(Me.InputButton1)
        Me.C1InputPanel1.Items.Add(Me.lblimage)
        Me.C1InputPanel1.Items.Add(Me.imgimage)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 93)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(764, 387)
        Me.C1InputPanel1.TabIndex = 0
        '
        'SlideShowBindingSource
        '
        Me.SlideShowBindingSource.DataMember = "SlideShow"
        Me.SlideShowBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrSlideShow
        '
        Me.hdrSlideShow.Name = "hdrSlideShow"
        Me.hdrSlideShow.Text = "&SlideShow"
        '
        'navSlideShow
        '
        Me.navSlideShow.AddNewImage = CType(resources.GetObject("navSlideShow.AddNewImage"), System.Drawing.Image)
        Me.navSlideShow.AddNewToolTip = "Add New"
        Me.navSlideShow.ApplyImage = CType(resources.GetObject("navSlideShow.ApplyImage"), System.Drawing.Image)
        Me.navSlideShow.ApplyToolTip = "Apply Changes"
        Me.navSlideShow.CancelImage = CType(resources.GetObject("navSlideShow.CancelImage"), System.Drawing.Image)
        Me.navSlideShow.CancelToolTip = "Cancel Changes"
        Me.navSlideShow.DataSource = Me.SlideShowBindingSource
        Me.navSlideShow.DeleteImage = CType(resources.GetObject("navSlideShow.DeleteImage"), System.Drawing.Image)
        Me.navSlideShow.DeleteToolTip = "Delete"
        Me.navSlideShow.MoveFirstImage = CType(resources.GetObject("navSlideShow.MoveFirstImage"), System.Drawing.Image)
        Me.navSlideShow.MoveFirstToolTip = "Move First"
        Me.navSlideShow.MoveLastImage = CType(resources.GetObject("navSlideShow.MoveLastImage"), System.Drawing.Image)
        Me.navSlideShow.MoveLastToolTip = "Move Last"
        Me.navSlideShow.MoveNextImage = CType(resources.GetObject("navSlideShow.MoveNextImage"), System.Drawing.Image)
        Me.navSlideShow.MoveNextToolTip = "Move Next"
        Me.navSlideShow.MovePreviousImage = CType(resources.GetObject("navSlideShow.MovePreviousImage"), System.Drawing.Image)
        Me.navSlideShow.MovePreviousToolTip = "Move Previous"
        Me.navSlideShow.Name = "navSlideShow"
        Me.navSlideShow.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navSlideShow.ReloadImage = CType(resources.GetObject("navSlideShow.ReloadImage"), System.Drawing.Image)
        Me.navSlideShow.ReloadToolTip = "Reload Data"
        Me.navSlideShow.SaveImage = CType(resources.GetObject("navSlideShow.SaveImage"), System.Drawing.Image)
        Me.navSlideShow.SaveToolTip = "Save Data"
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
        Me.numID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SlideShowBindingSource, "ID", True))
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
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.SlideShowBindingSource, "Description", True))
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Width = 200
        '
        'InputButton1
        '
        Me.InputButton1.Name = "InputButton1"
        Me.InputButton1.Text = "Image..."
        Me.InputButton1.Width = 94
        '
        'lblimage
        '
        Me.lblimage.Name = "lblimage"
        Me.lblimage.Text = "Image:"
        Me.lblimage.Width = 68
        '
        'imgimage
        '
        Me.imgimage.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SlideShowBindingSource, "image", True))
        Me.imgimage.Height = 228
        Me.imgimage.Name = "imgimage"
        Me.imgimage.Width = 649
        '
        'SlideShowTableAdapter
        '
        Me.SlideShowTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(764, 93)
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
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(441, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Dual Screen Image Slidshow"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 480)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(764, 59)
        Me.Panel3.TabIndex = 111
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(609, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "&Close"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmSlideShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(764, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.C1InputPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmSlideShow"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideShowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents SlideShowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlideShowTableAdapter As CalneLix.POSDataSetTableAdapters.SlideShowTableAdapter
    Friend WithEvents hdrSlideShow As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents navSlideShow As C1.Win.C1InputPanel.InputDataNavigator
    Friend WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblID As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numID As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblDescription As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtDescription As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents InputButton1 As C1.Win.C1InputPanel.InputButton
    Friend WithEvents lblimage As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents imgimage As C1.Win.C1InputPanel.InputImage
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
End Class
