<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCheckFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCheckFile))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdsave = New DevComponents.DotNetBar.ButtonX()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Checks1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Checks1TableAdapter = New CalneLix.POSDataSetTableAdapters.Checks1TableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Checks1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1120, 93)
        Me.Panel9.TabIndex = 14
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
        Me.Label49.Size = New System.Drawing.Size(374, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Check File Maintenance"
        '
        'BackgroundWorker1
        '
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.cmdsave)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 93)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1120, 45)
        Me.Panel10.TabIndex = 15
        '
        'cmdsave
        '
        Me.cmdsave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdsave.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdsave.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsave.Image = Global.CalneLix.My.Resources.Resources.Save
        Me.cmdsave.Location = New System.Drawing.Point(0, 0)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(113, 45)
        Me.cmdsave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.cmdsave.TabIndex = 11
        Me.cmdsave.Text = "Update"
        '
        'GridHistory
        '
        Me.GridHistory.AlternatingRows = True
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.Checks1BindingSource
        Me.GridHistory.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.GridHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHistory.ExtendRightColumn = True
        Me.GridHistory.FilterBar = True
        Me.GridHistory.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridHistory.Images.Add(CType(resources.GetObject("GridHistory.Images"), System.Drawing.Image))
        Me.GridHistory.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.GridHistory.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.GridHistory.Name = "GridHistory"
        Me.GridHistory.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.GridHistory.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.GridHistory.PreviewInfo.ZoomFactor = 75.0R
        Me.GridHistory.PrintInfo.PageSettings = CType(resources.GetObject("GridHistory.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.GridHistory.RecordSelectors = False
        Me.GridHistory.RowDivider.Color = System.Drawing.Color.Maroon
        Me.GridHistory.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.GridHistory.RowHeight = 35
        Me.GridHistory.RowSubDividerColor = System.Drawing.Color.Violet
        Me.GridHistory.Size = New System.Drawing.Size(1107, 579)
        Me.GridHistory.TabIndex = 16
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'Checks1BindingSource
        '
        Me.Checks1BindingSource.DataMember = "Checks1"
        Me.Checks1BindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Checks1TableAdapter
        '
        Me.Checks1TableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GridHistory)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 138)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.Panel1.Size = New System.Drawing.Size(1120, 579)
        Me.Panel1.TabIndex = 17
        '
        'ucCheckFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucCheckFile"
        Me.Size = New System.Drawing.Size(1120, 717)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Checks1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmdsave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GridHistory As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Checks1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents Checks1TableAdapter As CalneLix.POSDataSetTableAdapters.Checks1TableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
