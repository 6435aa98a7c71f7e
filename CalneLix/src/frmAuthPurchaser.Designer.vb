<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuthPurchaser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuthPurchaser))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.AuthPurchaserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdSelect = New MetroFramework.Controls.MetroButton()
        Me.AuthPurchaserTableAdapter = New CalneLix.POSDataSetTableAdapters.AuthPurchaserTableAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuthPurchaserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.C1TrueDBGrid2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(543, 310)
        Me.Panel2.TabIndex = 2
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGrid2.BackgroundImage = CType(resources.GetObject("C1TrueDBGrid2.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGrid2.CaptionHeight = 20
        Me.C1TrueDBGrid2.DataSource = Me.AuthPurchaserBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.ExtendRightColumn = True
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGrid2.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.RecordSelectors = False
        Me.C1TrueDBGrid2.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGrid2.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGrid2.RowHeight = 35
        Me.C1TrueDBGrid2.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(543, 310)
        Me.C1TrueDBGrid2.TabIndex = 17
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'AuthPurchaserBindingSource
        '
        Me.AuthPurchaserBindingSource.DataMember = "AuthPurchaser"
        Me.AuthPurchaserBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSelect)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 403)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(543, 59)
        Me.Panel3.TabIndex = 3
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
        Me.cmdSelect.Location = New System.Drawing.Point(388, 6)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(143, 46)
        Me.cmdSelect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSelect.TabIndex = 19
        Me.cmdSelect.Text = "&Select"
        Me.cmdSelect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'AuthPurchaserTableAdapter
        '
        Me.AuthPurchaserTableAdapter.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(543, 93)
        Me.Panel4.TabIndex = 20
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(340, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Authorized Purchaser"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'frmAuthPurchaser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(543, 462)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAuthPurchaser"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuthPurchaserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents AuthPurchaserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuthPurchaserTableAdapter As CalneLix.POSDataSetTableAdapters.AuthPurchaserTableAdapter
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSelect As MetroFramework.Controls.MetroButton
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
End Class
