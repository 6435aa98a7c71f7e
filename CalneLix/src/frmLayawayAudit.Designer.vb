<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayawayAudit
    Inherits C1.Win.C1Ribbon.C1RibbonForm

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLayawayAudit))
        Me.C1FlexGrid2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.LayawayPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet1 = New CalneLix.POSDataSet
        Me.C1FlexGrid3 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.LayawayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayawayTableAdapter = New CalneLix.POSDataSetTableAdapters.LayawayTableAdapter
        Me.LayawayPaymentsTableAdapter = New CalneLix.POSDataSetTableAdapters.LayawayPaymentsTableAdapter
        Me.cmdupdate = New C1.Win.C1Input.C1Button
        Me.LayawayDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayawayDetailsTableAdapter = New CalneLix.POSDataSetTableAdapters.LayawayDetailsTableAdapter
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayawayPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayawayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayawayDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1FlexGrid2
        '
        Me.C1FlexGrid2.ColumnInfo = resources.GetString("C1FlexGrid2.ColumnInfo")
        Me.C1FlexGrid2.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1FlexGrid2.DataSource = Me.LayawayPaymentsBindingSource
        Me.C1FlexGrid2.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Automatic
        Me.C1FlexGrid2.Location = New System.Drawing.Point(-4, 395)
        Me.C1FlexGrid2.Name = "C1FlexGrid2"
        Me.C1FlexGrid2.Rows.Count = 1
        Me.C1FlexGrid2.Rows.DefaultSize = 17
        Me.C1FlexGrid2.Size = New System.Drawing.Size(1026, 158)
        Me.C1FlexGrid2.TabIndex = 0
        '
        'LayawayPaymentsBindingSource
        '
        Me.LayawayPaymentsBindingSource.DataMember = "LayawayPayments"
        Me.LayawayPaymentsBindingSource.DataSource = Me.POSDataSet1
        '
        'POSDataSet1
        '
        Me.POSDataSet1.DataSetName = "POSDataSet"
        Me.POSDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1FlexGrid3
        '
        Me.C1FlexGrid3.AllowDelete = True
        Me.C1FlexGrid3.AllowEditing = False
        Me.C1FlexGrid3.ColumnInfo = resources.GetString("C1FlexGrid3.ColumnInfo")
        Me.C1FlexGrid3.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1FlexGrid3.DataSource = Me.LayawayDetailsBindingSource
        Me.C1FlexGrid3.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Automatic
        Me.C1FlexGrid3.Location = New System.Drawing.Point(-4, 195)
        Me.C1FlexGrid3.Name = "C1FlexGrid3"
        Me.C1FlexGrid3.Rows.Count = 1
        Me.C1FlexGrid3.Rows.DefaultSize = 17
        Me.C1FlexGrid3.Size = New System.Drawing.Size(1026, 196)
        Me.C1FlexGrid3.TabIndex = 1
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.DataSource = Me.LayawayBindingSource
        Me.C1TrueDBGrid1.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(-4, -5)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1018, 194)
        Me.C1TrueDBGrid1.TabIndex = 2
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'LayawayBindingSource
        '
        Me.LayawayBindingSource.DataMember = "Layaway"
        Me.LayawayBindingSource.DataSource = Me.POSDataSet1
        '
        'LayawayTableAdapter
        '
        Me.LayawayTableAdapter.ClearBeforeFill = True
        '
        'LayawayPaymentsTableAdapter
        '
        Me.LayawayPaymentsTableAdapter.ClearBeforeFill = True
        '
        'cmdupdate
        '
        Me.cmdupdate.Location = New System.Drawing.Point(874, 569)
        Me.cmdupdate.Name = "cmdupdate"
        Me.cmdupdate.Size = New System.Drawing.Size(94, 41)
        Me.cmdupdate.TabIndex = 4
        Me.cmdupdate.Text = "Update"
        Me.cmdupdate.UseVisualStyleBackColor = True
        '
        'LayawayDetailsBindingSource
        '
        Me.LayawayDetailsBindingSource.DataMember = "LayawayDetails"
        Me.LayawayDetailsBindingSource.DataSource = Me.POSDataSet1
        '
        'LayawayDetailsTableAdapter
        '
        Me.LayawayDetailsTableAdapter.ClearBeforeFill = True
        '
        'frmLayawayAudit
        '
        Me.ClientSize = New System.Drawing.Size(1019, 654)
        Me.Controls.Add(Me.cmdupdate)
        Me.Controls.Add(Me.C1TrueDBGrid1)
        Me.Controls.Add(Me.C1FlexGrid3)
        Me.Controls.Add(Me.C1FlexGrid2)
        Me.Name = "frmLayawayAudit"
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayawayPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayawayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayawayDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents C1FlexGrid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1FlexGrid3 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents POSDataSet1 As CalneLix.POSDataSet
    Friend WithEvents LayawayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayawayTableAdapter As CalneLix.POSDataSetTableAdapters.LayawayTableAdapter
    Friend WithEvents LayawayPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayawayPaymentsTableAdapter As CalneLix.POSDataSetTableAdapters.LayawayPaymentsTableAdapter
    Friend WithEvents cmdupdate As C1.Win.C1Input.C1Button
    Friend WithEvents LayawayDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayawayDetailsTableAdapter As CalneLix.POSDataSetTableAdapters.LayawayDetailsTableAdapter
End Class
