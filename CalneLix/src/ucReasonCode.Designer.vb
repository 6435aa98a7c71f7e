<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReasonCode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReasonCode))
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel()
        Me.ReasonCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.hdrReasonCodes = New C1.Win.C1InputPanel.InputGroupHeader()
        Me.navReasonCodes = New C1.Win.C1InputPanel.InputDataNavigator()
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator()
        Me.lblID = New C1.Win.C1InputPanel.InputLabel()
        Me.numID = New C1.Win.C1InputPanel.InputNumericBox()
        Me.lblReason = New C1.Win.C1InputPanel.InputLabel()
        Me.txtReason = New C1.Win.C1InputPanel.InputTextBox()
        Me.ReasonCodesTableAdapter = New CalneLix.POSDataSetTableAdapters.ReasonCodesTableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GridHistory = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.BackColor = System.Drawing.Color.White
        Me.C1InputPanel1.BorderColor = System.Drawing.Color.White
        Me.C1InputPanel1.DataSource = Me.ReasonCodesBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.C1InputPanel1.Items.Add(Me.hdrReasonCodes)
        Me.C1InputPanel1.Items.Add(Me.navReasonCodes)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblID)
        Me.C1InputPanel1.Items.Add(Me.numID)
        Me.C1InputPanel1.Items.Add(Me.lblReason)
        Me.C1InputPanel1.Items.Add(Me.txtReason)
        Me.C1InputPanel1.Location = New System.Drawing.Point(0, 0)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(423, 594)
        Me.C1InputPanel1.TabIndex = 16
        '
        'ReasonCodesBindingSource
        '
        Me.ReasonCodesBindingSource.DataMember = "ReasonCodes"
        Me.ReasonCodesBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'hdrReasonCodes
        '
        Me.hdrReasonCodes.Name = "hdrReasonCodes"
        Me.hdrReasonCodes.Text = "&ReasonCodes"
        '
        'navReasonCodes
        '
        Me.navReasonCodes.AddNewImage = CType(resources.GetObject("navReasonCodes.AddNewImage"), System.Drawing.Image)
        Me.navReasonCodes.AddNewToolTip = "Add New"
        Me.navReasonCodes.ApplyImage = CType(resources.GetObject("navReasonCodes.ApplyImage"), System.Drawing.Image)
        Me.navReasonCodes.ApplyToolTip = "Apply Changes"
        Me.navReasonCodes.CancelImage = CType(resources.GetObject("navReasonCodes.CancelImage"), System.Drawing.Image)
        Me.navReasonCodes.CancelToolTip = "Cancel Changes"
        Me.navReasonCodes.DataSource = Me.ReasonCodesBindingSource
        Me.navReasonCodes.DeleteImage = CType(resources.GetObject("navReasonCodes.DeleteImage"), System.Drawing.Image)
        Me.navReasonCodes.DeleteToolTip = "Delete"
        Me.navReasonCodes.MoveFirstImage = CType(resources.GetObject("navReasonCodes.MoveFirstImage"), System.Drawing.Image)
        Me.navReasonCodes.MoveFirstToolTip = "Move First"
        Me.navReasonCodes.MoveLastImage = CType(resources.GetObject("navReasonCodes.MoveLastImage"), System.Drawing.Image)
        Me.navReasonCodes.MoveLastToolTip = "Move Last"
        Me.navReasonCodes.MoveNextImage = CType(resources.GetObject("navReasonCodes.MoveNextImage"), System.Drawing.Image)
        Me.navReasonCodes.MoveNextToolTip = "Move Next"
        Me.navReasonCodes.MovePreviousImage = CType(resources.GetObject("navReasonCodes.MovePreviousImage"), System.Drawing.Image)
        Me.navReasonCodes.MovePreviousToolTip = "Move Previous"
        Me.navReasonCodes.Name = "navReasonCodes"
        Me.navReasonCodes.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.navReasonCodes.ReloadImage = CType(resources.GetObject("navReasonCodes.ReloadImage"), System.Drawing.Image)
        Me.navReasonCodes.ReloadToolTip = "Reload Data"
        Me.navReasonCodes.SaveImage = CType(resources.GetObject("navReasonCodes.SaveImage"), System.Drawing.Image)
        Me.navReasonCodes.SaveToolTip = "Save Data"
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
        Me.lblID.Width = 46
        '
        'numID
        '
        Me.numID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReasonCodesBindingSource, "ID", True))
        Me.numID.Format = "0"
        Me.numID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID.Name = "numID"
        Me.numID.ReadOnly = True
        '
        'lblReason
        '
        Me.lblReason.Name = "lblReason"
        Me.lblReason.Text = "R&eason:"
        Me.lblReason.Width = 46
        '
        'txtReason
        '
        Me.txtReason.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.ReasonCodesBindingSource, "Reason", True))
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Width = 200
        '
        'ReasonCodesTableAdapter
        '
        Me.ReasonCodesTableAdapter.ClearBeforeFill = True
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
        Me.Panel9.Size = New System.Drawing.Size(1067, 93)
        Me.Panel9.TabIndex = 17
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
        Me.Label49.Size = New System.Drawing.Size(230, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Reason Codes"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 93)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.C1InputPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GridHistory)
        Me.SplitContainer1.Size = New System.Drawing.Size(1067, 594)
        Me.SplitContainer1.SplitterDistance = 423
        Me.SplitContainer1.TabIndex = 19
        '
        'GridHistory
        '
        Me.GridHistory.AllowUpdate = False
        Me.GridHistory.BackColor = System.Drawing.Color.White
        Me.GridHistory.BackgroundImage = CType(resources.GetObject("GridHistory.BackgroundImage"), System.Drawing.Image)
        Me.GridHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridHistory.CaptionHeight = 20
        Me.GridHistory.DataSource = Me.ReasonCodesBindingSource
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
        Me.GridHistory.Size = New System.Drawing.Size(640, 594)
        Me.GridHistory.TabIndex = 17
        Me.GridHistory.Text = "C1TrueDBGrid2"
        Me.GridHistory.PropBag = resources.GetString("GridHistory.PropBag")
        '
        'ucReasonCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucReasonCode"
        Me.Size = New System.Drawing.Size(1067, 687)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents ReasonCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReasonCodesTableAdapter As CalneLix.POSDataSetTableAdapters.ReasonCodesTableAdapter
    Friend WithEvents hdrReasonCodes As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents navReasonCodes As C1.Win.C1InputPanel.InputDataNavigator
    Friend WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblID As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numID As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblReason As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtReason As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GridHistory As C1.Win.C1TrueDBGrid.C1TrueDBGrid
End Class
